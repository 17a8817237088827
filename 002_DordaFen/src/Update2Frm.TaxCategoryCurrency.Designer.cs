using System;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    [DesignerGenerated()]
    public partial class Update2Frm : System.Windows.Forms.Form
    {
        internal virtual DordaFenDBDataSet DordaFenDBDataSet { get; set; }

        internal virtual System.Windows.Forms.BindingSource TaxCategoryHeadBindingSource { get; set; }

        internal virtual DordaFenDBDataSetTableAdapters.TaxCategoryHeadTableAdapter TaxCategoryHeadTableAdapter { get; set; }

        internal virtual System.Windows.Forms.DataGridView TaxCategoryHeadDataGridView { get; set; }
        internal virtual System.Windows.Forms.TextBox TAXCatShorNameTextBox { get; set; }

        internal virtual System.Windows.Forms.BindingSource CurrencyHeadBindingSource { get; set; }

        internal virtual DordaFenDBDataSetTableAdapters.CurrencyHeadTableAdapter CurrencyHeadTableAdapter { get; set; }

        internal virtual System.Windows.Forms.DataGridView CurrencyHeadDataGridView { get; set; }
        internal virtual System.Windows.Forms.TextBox CurrencyTextBox { get; set; }

        private void TaxCategBtn_Click(object sender, EventArgs e)
        {
            // Standard Rated Sales
            TaxCategoryHeadBindingSource.Filter = "TAXCatShorName = 'Standard Rated Sales'";
            if ((TAXCatShorNameTextBox.Text ?? "") == "")
            {
                TaxCategoryHeadBindingSource.AddNew();
                TaxCategoryHeadDataGridView.CurrentRow.Cells[1].Value = "Standard Rated Sales";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[2].Value = "Standard Rated Sales";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[3].Value = "OUTPUT";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[4].Value = "Bahrain";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[5].Value = "1";

                Validate();
                TaxCategoryHeadBindingSource.EndEdit();
                TaxCategoryHeadTableAdapter.Update(this.DordaFenDBDataSet);
            }

            // Sales to Registered Tax Payers in Other GCC States
            TaxCategoryHeadBindingSource.Filter = "TAXCatShorName = 'Sales To Registered Tax Payers In Other GCC States'";
            if ((TAXCatShorNameTextBox.Text ?? "") == "")
            {
                TaxCategoryHeadBindingSource.AddNew();
                TaxCategoryHeadDataGridView.CurrentRow.Cells[1].Value = "Sales To Registered Tax Payers In Other GCC States";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[2].Value = "Sales To Registered Tax Payers In Other GCC States";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[3].Value = "OUTPUT";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[4].Value = "Bahrain";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[5].Value = "2";

                Validate();
                TaxCategoryHeadBindingSource.EndEdit();
                TaxCategoryHeadTableAdapter.Update(this.DordaFenDBDataSet);
            }

            // Sales Subject to Domestic Reverse Charge Mechanism
            TaxCategoryHeadBindingSource.Filter = "TAXCatShorName = 'Sales Subject To Domestic Reverse Charge Mechanism'";
            if ((TAXCatShorNameTextBox.Text ?? "") == "")
            {
                TaxCategoryHeadBindingSource.AddNew();
                TaxCategoryHeadDataGridView.CurrentRow.Cells[1].Value = "Sales Subject To Domestic Reverse Charge Mechanism";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[2].Value = "Sales Subject To Domestic Reverse Charge Mechanism";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[3].Value = "OUTPUT";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[4].Value = "Bahrain";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[5].Value = "3";

                Validate();
                TaxCategoryHeadBindingSource.EndEdit();
                TaxCategoryHeadTableAdapter.Update(this.DordaFenDBDataSet);
            }

            // Zero Rated Domestic Sales
            TaxCategoryHeadBindingSource.Filter = "TAXCatShorName = 'Zero Rated Domestic Sales'";
            if ((TAXCatShorNameTextBox.Text ?? "") == "")
            {
                TaxCategoryHeadBindingSource.AddNew();
                TaxCategoryHeadDataGridView.CurrentRow.Cells[1].Value = "Zero Rated Domestic Sales";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[2].Value = "Zero Rated Domestic Sales";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[3].Value = "OUTPUT";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[4].Value = "Bahrain";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[5].Value = "4";

                Validate();
                TaxCategoryHeadBindingSource.EndEdit();
                TaxCategoryHeadTableAdapter.Update(this.DordaFenDBDataSet);
            }

            // Exports
            TaxCategoryHeadBindingSource.Filter = "TAXCatShorName = 'Exports'";
            if ((TAXCatShorNameTextBox.Text ?? "") == "")
            {
                TaxCategoryHeadBindingSource.AddNew();
                TaxCategoryHeadDataGridView.CurrentRow.Cells[1].Value = "Exports";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[2].Value = "Exports";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[3].Value = "OUTPUT";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[4].Value = "Bahrain";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[5].Value = "5";

                Validate();
                TaxCategoryHeadBindingSource.EndEdit();
                TaxCategoryHeadTableAdapter.Update(this.DordaFenDBDataSet);
            }

            // Exempt Sales
            TaxCategoryHeadBindingSource.Filter = "TAXCatShorName = 'Exempt Sales'";
            if ((TAXCatShorNameTextBox.Text ?? "") == "")
            {
                TaxCategoryHeadBindingSource.AddNew();
                TaxCategoryHeadDataGridView.CurrentRow.Cells[1].Value = "Exempt Sales";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[2].Value = "Exempt Sales";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[3].Value = "OUTPUT";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[4].Value = "Bahrain";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[5].Value = "6";

                Validate();
                TaxCategoryHeadBindingSource.EndEdit();
                TaxCategoryHeadTableAdapter.Update(this.DordaFenDBDataSet);
            }

            // Standard Rated Domestic Purchases
            TaxCategoryHeadBindingSource.Filter = "TAXCatShorName = 'Standard Rated Domestic Purchases'";
            if ((TAXCatShorNameTextBox.Text ?? "") == "")
            {
                TaxCategoryHeadBindingSource.AddNew();
                TaxCategoryHeadDataGridView.CurrentRow.Cells[1].Value = "Standard Rated Domestic Purchases";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[2].Value = "Standard Rated Domestic Purchases";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[3].Value = "INPUT";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[4].Value = "Bahrain";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[5].Value = "7";

                Validate();
                TaxCategoryHeadBindingSource.EndEdit();
                TaxCategoryHeadTableAdapter.Update(this.DordaFenDBDataSet);
            }

            // Imports Subject to VAT Either Paid at Customs or Deferred
            TaxCategoryHeadBindingSource.Filter = "TAXCatShorName = 'Imports Subject To VAT Either Paid At Customs Or Deferred'";
            if ((TAXCatShorNameTextBox.Text ?? "") == "")
            {
                TaxCategoryHeadBindingSource.AddNew();
                TaxCategoryHeadDataGridView.CurrentRow.Cells[1].Value = "Imports Subject To VAT Either Paid At Customs Or Deferred";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[2].Value = "Imports Subject To VAT Either Paid At Customs Or Deferred";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[3].Value = "INPUT";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[4].Value = "Bahrain";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[5].Value = "8";

                Validate();
                TaxCategoryHeadBindingSource.EndEdit();
                TaxCategoryHeadTableAdapter.Update(this.DordaFenDBDataSet);
            }

            // Imports Subject to VAT Accounted for Through Reverse Charge Mechanism
            TaxCategoryHeadBindingSource.Filter = "TAXCatShorName = 'Imports Subject To VAT Accounted For Through Reverse Charge Mechanism'";
            if ((TAXCatShorNameTextBox.Text ?? "") == "")
            {
                TaxCategoryHeadBindingSource.AddNew();
                TaxCategoryHeadDataGridView.CurrentRow.Cells[1].Value = "Imports Subject To VAT Accounted For Through Reverse Charge Mechanism";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[2].Value = "Imports Subject To VAT Accounted For Through Reverse Charge Mechanism";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[3].Value = "INPUT";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[4].Value = "Bahrain";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[5].Value = "9";

                Validate();
                TaxCategoryHeadBindingSource.EndEdit();
                TaxCategoryHeadTableAdapter.Update(this.DordaFenDBDataSet);
            }

            // Purchases Subject To Domestic Reverse Charge Mechanism
            TaxCategoryHeadBindingSource.Filter = "TAXCatShorName = 'Purchases Subject To Domestic Reverse Charge Mechanism'";
            if ((TAXCatShorNameTextBox.Text ?? "") == "")
            {
                TaxCategoryHeadBindingSource.AddNew();
                TaxCategoryHeadDataGridView.CurrentRow.Cells[1].Value = "Purchases Subject To Domestic Reverse Charge Mechanism";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[2].Value = "Purchases Subject To Domestic Reverse Charge Mechanism";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[3].Value = "INPUT";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[4].Value = "Bahrain";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[5].Value = "10";

                Validate();
                TaxCategoryHeadBindingSource.EndEdit();
                TaxCategoryHeadTableAdapter.Update(this.DordaFenDBDataSet);
            }

            // Zero Rated Purchases
            TaxCategoryHeadBindingSource.Filter = "TAXCatShorName = 'Zero Rated Purchases'";
            if ((TAXCatShorNameTextBox.Text ?? "") == "")
            {
                TaxCategoryHeadBindingSource.AddNew();
                TaxCategoryHeadDataGridView.CurrentRow.Cells[1].Value = "Zero Rated Purchases";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[2].Value = "Zero Rated Purchases";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[3].Value = "INPUT";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[4].Value = "Bahrain";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[5].Value = "12";

                Validate();
                TaxCategoryHeadBindingSource.EndEdit();
                TaxCategoryHeadTableAdapter.Update(this.DordaFenDBDataSet);
            }

            // Exempt Purchases
            TaxCategoryHeadBindingSource.Filter = "TAXCatShorName = 'Exempt Purchases'";
            if ((TAXCatShorNameTextBox.Text ?? "") == "")
            {
                TaxCategoryHeadBindingSource.AddNew();
                TaxCategoryHeadDataGridView.CurrentRow.Cells[1].Value = "Exempt Purchases";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[2].Value = "Exempt Purchases";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[3].Value = "INPUT";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[4].Value = "Bahrain";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[5].Value = "13";

                Validate();
                TaxCategoryHeadBindingSource.EndEdit();
                TaxCategoryHeadTableAdapter.Update(this.DordaFenDBDataSet);
            }

            // Purchases from Non Registered Supplier
            TaxCategoryHeadBindingSource.Filter = "TAXCatShorName = 'Purchases From Non Registered Supplier'";
            if ((TAXCatShorNameTextBox.Text ?? "") == "")
            {
                TaxCategoryHeadBindingSource.AddNew();
                TaxCategoryHeadDataGridView.CurrentRow.Cells[1].Value = "Purchases From Non Registered Supplier";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[2].Value = "Purchases From Non Registered Supplier";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[3].Value = "INPUT";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[4].Value = "Bahrain";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[5].Value = "14";

                Validate();
                TaxCategoryHeadBindingSource.EndEdit();
                TaxCategoryHeadTableAdapter.Update(this.DordaFenDBDataSet);
            }

            // Out of Scope
            TaxCategoryHeadBindingSource.Filter = "TAXCatShorName = 'Out Of Scope'";
            if ((TAXCatShorNameTextBox.Text ?? "") == "")
            {
                TaxCategoryHeadBindingSource.AddNew();
                TaxCategoryHeadDataGridView.CurrentRow.Cells[1].Value = "Out of Scope";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[2].Value = "Out of Scope";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[3].Value = "Payment";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[4].Value = "Bahrain";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[5].Value = "15";

                Validate();
                TaxCategoryHeadBindingSource.EndEdit();
                TaxCategoryHeadTableAdapter.Update(this.DordaFenDBDataSet);
            }

            // Standard Rated Domestic
            TaxCategoryHeadBindingSource.Filter = "TAXCatShorName = 'Standard Rated Domestic'";
            if ((TAXCatShorNameTextBox.Text ?? "") == "")
            {
                TaxCategoryHeadBindingSource.AddNew();
                TaxCategoryHeadDataGridView.CurrentRow.Cells[1].Value = "Standard Rated Domestic";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[2].Value = "Standard Rated Domestic";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[3].Value = "Payment";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[4].Value = "Bahrain";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[5].Value = "16";

                Validate();
                TaxCategoryHeadBindingSource.EndEdit();
                TaxCategoryHeadTableAdapter.Update(this.DordaFenDBDataSet);
            }

            // Standard Rated Import
            TaxCategoryHeadBindingSource.Filter = "TAXCatShorName = 'Standard Rated Import'";
            if ((TAXCatShorNameTextBox.Text ?? "") == "")
            {
                TaxCategoryHeadBindingSource.AddNew();
                TaxCategoryHeadDataGridView.CurrentRow.Cells[1].Value = "Standard Rated Import";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[2].Value = "Standard Rated Import";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[3].Value = "Payment";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[4].Value = "Bahrain";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[5].Value = "17";

                Validate();
                TaxCategoryHeadBindingSource.EndEdit();
                TaxCategoryHeadTableAdapter.Update(this.DordaFenDBDataSet);
            }

            // Zero Rated Demestic
            TaxCategoryHeadBindingSource.Filter = "TAXCatShorName = 'Zero Rated Demestic'";
            if ((TAXCatShorNameTextBox.Text ?? "") == "")
            {
                TaxCategoryHeadBindingSource.AddNew();
                TaxCategoryHeadDataGridView.CurrentRow.Cells[1].Value = "Zero Rated Demestic";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[2].Value = "Zero Rated Demestic";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[3].Value = "Payment";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[4].Value = "Bahrain";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[5].Value = "18";

                Validate();
                TaxCategoryHeadBindingSource.EndEdit();
                TaxCategoryHeadTableAdapter.Update(this.DordaFenDBDataSet);
            }

            // Zero Rated Import
            TaxCategoryHeadBindingSource.Filter = "TAXCatShorName = 'Zero Rated Import'";
            if ((TAXCatShorNameTextBox.Text ?? "") == "")
            {
                TaxCategoryHeadBindingSource.AddNew();
                TaxCategoryHeadDataGridView.CurrentRow.Cells[1].Value = "Zero Rated Import";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[2].Value = "Zero Rated Import";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[3].Value = "Payment";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[4].Value = "Bahrain";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[5].Value = "19";

                Validate();
                TaxCategoryHeadBindingSource.EndEdit();
                TaxCategoryHeadTableAdapter.Update(this.DordaFenDBDataSet);
            }

            // Exempted
            TaxCategoryHeadBindingSource.Filter = "TAXCatShorName = 'Exempted'";
            if ((TAXCatShorNameTextBox.Text ?? "") == "")
            {
                TaxCategoryHeadBindingSource.AddNew();
                TaxCategoryHeadDataGridView.CurrentRow.Cells[1].Value = "Exempted";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[2].Value = "Exempted";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[3].Value = "Payment";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[4].Value = "Bahrain";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[5].Value = "20";

                Validate();
                TaxCategoryHeadBindingSource.EndEdit();
                TaxCategoryHeadTableAdapter.Update(this.DordaFenDBDataSet);
            }

            // Total VAT Due for Current Period
            TaxCategoryHeadBindingSource.Filter = "TAXCatShorName = 'Total VAT Due For Current Period'";
            if ((TAXCatShorNameTextBox.Text ?? "") == "")
            {
                TaxCategoryHeadBindingSource.AddNew();
                TaxCategoryHeadDataGridView.CurrentRow.Cells[1].Value = "Total VAT Due For Current Period";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[2].Value = "Total VAT Due For Current Period";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[3].Value = "Total";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[4].Value = "Bahrain";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[5].Value = "21";

                Validate();
                TaxCategoryHeadBindingSource.EndEdit();
                TaxCategoryHeadTableAdapter.Update(this.DordaFenDBDataSet);
            }

            // Corrections from Previous Period
            TaxCategoryHeadBindingSource.Filter = "TAXCatShorName = 'Corrections From Previous Period'";
            if ((TAXCatShorNameTextBox.Text ?? "") == "")
            {
                TaxCategoryHeadBindingSource.AddNew();
                TaxCategoryHeadDataGridView.CurrentRow.Cells[1].Value = "Corrections From Previous Period";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[2].Value = "Corrections From Previous Period";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[3].Value = "Total";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[4].Value = "Bahrain";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[5].Value = "22";

                Validate();
                TaxCategoryHeadBindingSource.EndEdit();
                TaxCategoryHeadTableAdapter.Update(this.DordaFenDBDataSet);
            }

            // VAT Credit Carried Forward From Previous Periods
            TaxCategoryHeadBindingSource.Filter = "TAXCatShorName = 'VAT Credit Carried Forward From Previous Periods'";
            if ((TAXCatShorNameTextBox.Text ?? "") == "")
            {
                TaxCategoryHeadBindingSource.AddNew();
                TaxCategoryHeadDataGridView.CurrentRow.Cells[1].Value = "VAT Credit Carried Forward From Previous Periods";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[2].Value = "VAT Credit Carried Forward From Previous Periods";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[3].Value = "Total";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[4].Value = "Bahrain";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[5].Value = "23";

                Validate();
                TaxCategoryHeadBindingSource.EndEdit();
                TaxCategoryHeadTableAdapter.Update(this.DordaFenDBDataSet);
            }

            // Net VAT Due or Reclaimed
            TaxCategoryHeadBindingSource.Filter = "TAXCatShorName = 'Net VAT Due Or Reclaimed'";
            if ((TAXCatShorNameTextBox.Text ?? "") == "")
            {
                TaxCategoryHeadBindingSource.AddNew();
                TaxCategoryHeadDataGridView.CurrentRow.Cells[1].Value = "Net VAT Due Or Reclaimed";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[2].Value = "Net VAT Due Or Reclaimed";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[3].Value = "Total";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[4].Value = "Bahrain";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[5].Value = "24";

                Validate();
                TaxCategoryHeadBindingSource.EndEdit();
                TaxCategoryHeadTableAdapter.Update(this.DordaFenDBDataSet);
            }

            // Profit Margin Scheme
            TaxCategoryHeadBindingSource.Filter = "TAXCatShorName = 'Profit Margin Scheme'";
            if ((TAXCatShorNameTextBox.Text ?? "") == "")
            {
                TaxCategoryHeadBindingSource.AddNew();
                TaxCategoryHeadDataGridView.CurrentRow.Cells[1].Value = "Profit Margin Scheme";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[2].Value = "Profit Margin Scheme";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[3].Value = "OUTPUT";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[4].Value = "Bahrain";
                TaxCategoryHeadDataGridView.CurrentRow.Cells[5].Value = "25";

                Validate();
                TaxCategoryHeadBindingSource.EndEdit();
                TaxCategoryHeadTableAdapter.Update(this.DordaFenDBDataSet);
            }

            CurrencyBTN_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }


        private void CurrencyBTN_Click(object sender, EventArgs e)
        {
            // AED Emirati Dirham
            CurrencyHeadBindingSource.Filter = "Currency = 'AED-Emirati Dirham'";
            if ((CurrencyTextBox.Text ?? "") == "")
            {
                CurrencyHeadBindingSource.AddNew();
                CurrencyHeadDataGridView.CurrentRow.Cells[1].Value = "AED-Emirati Dirham";
                CurrencyHeadDataGridView.CurrentRow.Cells[2].Value = "0";

                Validate();
                CurrencyHeadBindingSource.EndEdit();
                CurrencyHeadTableAdapter.Update(this.DordaFenDBDataSet);
            }

            // USD US Dollar
            CurrencyHeadBindingSource.Filter = "Currency = 'USD-US Dollar'";
            if ((CurrencyTextBox.Text ?? "") == "")
            {
                CurrencyHeadBindingSource.AddNew();
                CurrencyHeadDataGridView.CurrentRow.Cells[1].Value = "USD-US Dollar";
                CurrencyHeadDataGridView.CurrentRow.Cells[2].Value = "0";

                Validate();
                CurrencyHeadBindingSource.EndEdit();
                CurrencyHeadTableAdapter.Update(this.DordaFenDBDataSet);
            }

            // SAR Saudi Arabian Riyal
            CurrencyHeadBindingSource.Filter = "Currency = 'SAR-Saudi Arabian Riyal'";
            if ((CurrencyTextBox.Text ?? "") == "")
            {
                CurrencyHeadBindingSource.AddNew();
                CurrencyHeadDataGridView.CurrentRow.Cells[1].Value = "SAR-Saudi Arabian Riyal";
                CurrencyHeadDataGridView.CurrentRow.Cells[2].Value = "0";

                Validate();
                CurrencyHeadBindingSource.EndEdit();
                CurrencyHeadTableAdapter.Update(this.DordaFenDBDataSet);
            }

            // QAR Qatari Riyal
            CurrencyHeadBindingSource.Filter = "Currency = 'QAR-Qatari Riyal'";
            if ((CurrencyTextBox.Text ?? "") == "")
            {
                CurrencyHeadBindingSource.AddNew();
                CurrencyHeadDataGridView.CurrentRow.Cells[1].Value = "QAR-Qatari Riyal";
                CurrencyHeadDataGridView.CurrentRow.Cells[2].Value = "0";

                Validate();
                CurrencyHeadBindingSource.EndEdit();
                CurrencyHeadTableAdapter.Update(this.DordaFenDBDataSet);
            }

            // OMR Omani Rial
            CurrencyHeadBindingSource.Filter = "Currency = 'OMR-Omani Rial'";
            if ((CurrencyTextBox.Text ?? "") == "")
            {
                CurrencyHeadBindingSource.AddNew();
                CurrencyHeadDataGridView.CurrentRow.Cells[1].Value = "OMR-Omani Rial";
                CurrencyHeadDataGridView.CurrentRow.Cells[2].Value = "0";

                Validate();
                CurrencyHeadBindingSource.EndEdit();
                CurrencyHeadTableAdapter.Update(this.DordaFenDBDataSet);
            }

            // BHD Bahraini Dinar
            CurrencyHeadBindingSource.Filter = "Currency = 'BHD-Bahraini Dinar'";
            if ((CurrencyTextBox.Text ?? "") == "")
            {
                CurrencyHeadBindingSource.AddNew();
                CurrencyHeadDataGridView.CurrentRow.Cells[1].Value = "BHD-Bahraini Dinar";
                CurrencyHeadDataGridView.CurrentRow.Cells[2].Value = "0";

                Validate();
                CurrencyHeadBindingSource.EndEdit();
                CurrencyHeadTableAdapter.Update(this.DordaFenDBDataSet);
            }

            // KWD Kuwaiti Dinar
            CurrencyHeadBindingSource.Filter = "Currency = 'KWD-Kuwaiti Dinar'";
            if ((CurrencyTextBox.Text ?? "") == "")
            {
                CurrencyHeadBindingSource.AddNew();
                CurrencyHeadDataGridView.CurrentRow.Cells[1].Value = "KWD-Kuwaiti Dinar";
                CurrencyHeadDataGridView.CurrentRow.Cells[2].Value = "0";

                Validate();
                CurrencyHeadBindingSource.EndEdit();
                CurrencyHeadTableAdapter.Update(this.DordaFenDBDataSet);
            }

            // EUR Euro
            CurrencyHeadBindingSource.Filter = "Currency = 'EUR-Euro'";
            if ((CurrencyTextBox.Text ?? "") == "")
            {
                CurrencyHeadBindingSource.AddNew();
                CurrencyHeadDataGridView.CurrentRow.Cells[1].Value = "EUR-Euro";
                CurrencyHeadDataGridView.CurrentRow.Cells[2].Value = "0";

                Validate();
                CurrencyHeadBindingSource.EndEdit();
                CurrencyHeadTableAdapter.Update(this.DordaFenDBDataSet);
            }

            // Home Currency
            CurrencyHeadBindingSource.Filter = "Currency = 'Home Currency'";
            if ((CurrencyTextBox.Text ?? "") == "")
            {
                CurrencyHeadBindingSource.AddNew();
                CurrencyHeadDataGridView.CurrentRow.Cells[1].Value = "Home Currency";
                CurrencyHeadDataGridView.CurrentRow.Cells[2].Value = "1";

                Validate();
                CurrencyHeadBindingSource.EndEdit();
                CurrencyHeadTableAdapter.Update(this.DordaFenDBDataSet);
            }

            AccGroupBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }

    }
}

/*
 * Holds the instance state of a Windows Forms window. It declares a typed dataset with table
 * adapters and binding sources for the company, item head, barcode image, batch head and unit
 * conversion tables, plus the grids and text boxes that show their values, print size and template
 * controls, a report viewer, a timer, and three plain fields named drag, mousex and mousey. In the
 * ADO.NET pattern these types follow, a table adapter fills a dataset table, a binding source
 * tracks that table's current row, and grids, text boxes and the navigator read and move through
 * the binding source. Edits stay in the dataset until an adapter's Update or the manager's
 * UpdateAll writes them back. Because the class is partial, every part of it shares these fields,
 * and any field not yet assigned is null, so touching a component before it is created throws
 * NullReferenceException.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System.Data.SqlClient;
using System.Threading;
using System.Windows.Forms;
using Microsoft.Reporting.WinForms;
using System.Drawing.Imaging;
using System.IO.Compression;

namespace DordaFen
{
    [Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class BarcodeConversion : System.Windows.Forms.Form
    {
        // Required by the Windows Form Designer
        private System.ComponentModel.IContainer components;

        /// <summary>
        /// In-memory copy of the typed dataset's tables. Rows filled into it by the adapters below
        /// are what the binding sources and grids read. Additions, edits and deletions are only
        /// recorded in its row states until an update sends them to SQL Server.
        /// </summary>
        private DordaFenDBDataSet _DordaFenDBDataSet;

        /// <summary>
        /// Sits between the company table and its grid and navigator. Its Position is the shared
        /// current row, so moving it in one control moves the selection in the others.
        /// </summary>
        private System.Windows.Forms.BindingSource _CompanyTBLBindingSource;

        /// <summary>
        /// Generated adapter for the company table. When its connection is closed, a Fill or Update
        /// call opens it only for the duration of that call and closes it again.
        /// </summary>
        private DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter _CompanyTBLTableAdapter;

        /// <summary>
        /// UpdateAll saves pending changes of every adapter assigned to it in an order that
        /// respects the dataset relations: parent inserts before child inserts, and child deletes
        /// before parent deletes. An adapter left unassigned is not saved by it.
        /// </summary>
        private DordaFenDBDataSetTableAdapters.TableAdapterManager _TableAdapterManager;

        /// <summary>
        /// Its built-in items act on the binding source it is given. Add, delete and move buttons
        /// are enabled or disabled from that source's position and count.
        /// </summary>
        private System.Windows.Forms.BindingNavigator _CompanyTBLBindingNavigator;

        /// <summary>
        /// Calls AddNew on the binding source. The new row exists only in the dataset until a save
        /// reaches the database.
        /// </summary>
        private System.Windows.Forms.ToolStripButton _BindingNavigatorAddNewItem;

        /// <summary>
        /// Shows the row count through CountItemFormat. With the default "of {0}" and 12 rows it
        /// reads "of 12".
        /// </summary>
        private System.Windows.Forms.ToolStripLabel _BindingNavigatorCountItem;

        /// <summary>
        /// Removes the current row from the binding source at once, without a prompt. The database
        /// row goes away only when the change is saved.
        /// </summary>
        private System.Windows.Forms.ToolStripButton _BindingNavigatorDeleteItem;

        private System.Windows.Forms.ToolStripButton _BindingNavigatorMoveFirstItem;

        private System.Windows.Forms.ToolStripButton _BindingNavigatorMovePreviousItem;

        private System.Windows.Forms.ToolStripSeparator _BindingNavigatorSeparator;

        /// <summary>
        /// Shows the 1-based position of the current row. Typing 3 and confirming sets the binding
        /// source's Position to 2.
        /// </summary>
        private System.Windows.Forms.ToolStripTextBox _BindingNavigatorPositionItem;

        private System.Windows.Forms.ToolStripSeparator _BindingNavigatorSeparator1;

        private System.Windows.Forms.ToolStripButton _BindingNavigatorMoveNextItem;

        private System.Windows.Forms.ToolStripButton _BindingNavigatorMoveLastItem;

        private System.Windows.Forms.ToolStripSeparator _BindingNavigatorSeparator2;

        /// <summary>
        /// The navigator attaches no built-in action to this button, unlike the add, delete and
        /// move items.
        /// </summary>
        private System.Windows.Forms.ToolStripButton _CompanyTBLBindingNavigatorSaveItem;

        /// <summary>
        /// Grid for company rows. Its columns are the text columns 1 to 22 and one image column.
        /// </summary>
        private System.Windows.Forms.DataGridView _CompanyTBLDataGridView;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn1;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn2;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn3;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn4;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn5;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn6;

        /// <summary>
        /// An image column can show a byte array value, converting it to an image for display, as
        /// well as an Image object.
        /// </summary>
        private System.Windows.Forms.DataGridViewImageColumn _DataGridViewImageColumn1;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn7;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn8;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn9;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn10;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn11;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn12;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn13;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn14;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn15;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn16;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn17;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn18;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn19;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn20;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn21;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn22;

        /// <summary>
        /// Fills the item head table of the dataset with the same open-for-the-call connection
        /// handling as the company adapter.
        /// </summary>
        private DordaFen.DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter _ItemHeadTblTableAdapter;

        /// <summary>
        /// Tracks the current item head row for the grid and text boxes bound through it.
        /// </summary>
        private System.Windows.Forms.BindingSource _ItemHeadTblBindingSource;

        /// <summary>
        /// Adapter for the barcode image table, whose grid below has one text column and one image
        /// column.
        /// </summary>
        private DordaFen.DordaFenDBDataSetTableAdapters.BarcodeImageTblTableAdapter _BarcodeImageTblTableAdapter;

        private System.Windows.Forms.DataGridView _ItemHeadTblDataGridView;

        private System.Windows.Forms.BindingSource _BarcodeImageTblBindingSource;

        /// <summary>
        /// Grid for barcode image rows. The image column renders stored image bytes.
        /// </summary>
        private System.Windows.Forms.DataGridView _BarcodeImageTblDataGridView;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn71;

        private System.Windows.Forms.DataGridViewImageColumn _DataGridViewImageColumn3;

        /// <summary>
        /// A TextBox value is always a string, so empty text reaches any lookup as an empty string,
        /// not null.
        /// </summary>
        private System.Windows.Forms.TextBox _ItemCodeTxt;

        private System.Windows.Forms.Label _Label8;

        private System.Windows.Forms.Label _Label7;

        /// <summary>
        /// Print height and width arrive as text. Converting them to numbers needs a parse that
        /// copes with empty or non-numeric input, because a plain parse throws on either.
        /// </summary>
        private System.Windows.Forms.TextBox _PrintHeightTextBox;

        private System.Windows.Forms.TextBox _PrintWidthTextBox;

        private System.Windows.Forms.ComboBox _ComboBox2;

        private System.Windows.Forms.LinkLabel _MoreTemplate;

        private System.Windows.Forms.Button _Button3;

        /// <summary>
        /// Adapter for the batch head table, shown through the binding source and grid that follow,
        /// with text columns 72 to 86.
        /// </summary>
        private DordaFen.DordaFenDBDataSetTableAdapters.BatchHeadTableAdapter _BatchHeadTableAdapter;

        private System.Windows.Forms.BindingSource _BatchHeadBindingSource;

        private System.Windows.Forms.DataGridView _BatchHeadDataGridView;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn72;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn73;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn74;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn75;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn76;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn77;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn78;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn79;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn80;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn81;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn82;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn83;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn84;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn85;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn86;

        /// <summary>
        /// A local report needs a report definition and its data sources set before RefreshReport
        /// renders anything.
        /// </summary>
        private Microsoft.Reporting.WinForms.ReportViewer _ReportViewer3;

        private System.Windows.Forms.Button _ViewReport;

        /// <summary>
        /// The six menu items declared after it are template actions: redesign, copy, delete,
        /// refresh, download and import.
        /// </summary>
        private System.Windows.Forms.ContextMenuStrip _ContextMenuStrip1;

        private System.Windows.Forms.ToolStripMenuItem _ReDesignTemplateToolStripMenuItem;

        private System.Windows.Forms.ToolStripMenuItem _CopyTemplateToolStripMenuItem;

        private System.Windows.Forms.ToolStripMenuItem _DeleteTemplateToolStripMenuItem;

        private System.Windows.Forms.ToolStripMenuItem _RefreshTemplateToolStripMenuItem;

        private System.Windows.Forms.ToolStripMenuItem _DownloadTemplatesToolStripMenuItem;

        private System.Windows.Forms.ToolStripMenuItem _ImportTemplateToolStripMenuItem;

        private System.Windows.Forms.Label _Label6;

        /// <summary>
        /// Selection list for a page size template. Its SelectedItem is null while nothing is
        /// chosen.
        /// </summary>
        private System.Windows.Forms.ComboBox _PageSizeTemplateComboBox;

        private System.Windows.Forms.Button _Button4;

        private System.Windows.Forms.Label _MoveLbl;

        /// <summary>
        /// A PowerPacks shape is not a control; it is drawn only while it belongs to a
        /// ShapeContainer such as the one below.
        /// </summary>
        private Microsoft.VisualBasic.PowerPacks.RectangleShape _RectangleShape2;

        /// <summary>
        /// Control that hosts and paints line and shape objects on its parent.
        /// </summary>
        private Microsoft.VisualBasic.PowerPacks.ShapeContainer _ShapeContainer1;

        private System.Windows.Forms.Panel _Panel1;

        private System.Windows.Forms.CheckBox _PrintTools;

        /// <summary>
        /// A Windows Forms timer raises Tick on the UI thread, and only while Enabled. Its Interval
        /// is in milliseconds, and the default of 100 gives about ten ticks a second.
        /// </summary>
        private System.Windows.Forms.Timer _Timer1;

        private System.Windows.Forms.Label _Label1;

        private System.Windows.Forms.Label _Label3;

        private System.Windows.Forms.Label _Label2;

        /// <summary>
        /// Text columns 23 to 70, together with image column 2 and the retail-plus-tax column, make
        /// up another grid's column set.
        /// </summary>
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn23;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn24;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn25;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn26;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn27;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn28;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn29;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn30;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn31;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn32;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn33;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn34;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn35;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn36;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn37;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn38;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn39;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn40;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn41;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn42;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn43;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn44;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn45;

        private System.Windows.Forms.DataGridViewImageColumn _DataGridViewImageColumn2;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn46;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn47;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn48;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn49;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn50;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn51;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn52;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn53;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn54;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn55;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn56;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn57;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn58;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn59;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn60;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn61;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn62;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn63;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn64;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn65;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn66;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn67;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn68;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn69;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn70;

        /// <summary>
        /// Grid column for the retail price including tax, separate from the text box of the same
        /// name below.
        /// </summary>
        private System.Windows.Forms.DataGridViewTextBoxColumn _ItemRetailPlusTax;

        /// <summary>
        /// Sale rate, VAT and GST percentages and retail-plus-tax are held as text. Any arithmetic
        /// on them needs parsing, and a culture-aware parse treats the decimal separator by the
        /// current culture.
        /// </summary>
        private System.Windows.Forms.TextBox _ItemSaleRateTextBox;

        private System.Windows.Forms.TextBox _ItemSalesVatPerTextBox;

        private System.Windows.Forms.TextBox _ItemSGSTPerTextBox;

        private System.Windows.Forms.TextBox _ItemCGSTPerTextBox;

        private System.Windows.Forms.TextBox _ItemRetailPlusTaxTextBox;

        /// <summary>
        /// Binding source and adapter for the unit conversion table, shown in the grid with text
        /// columns 87 to 97.
        /// </summary>
        private System.Windows.Forms.BindingSource _UnitConvertionHeadBindingSource;

        private DordaFen.DordaFenDBDataSetTableAdapters.UnitConvertionHeadTableAdapter _UnitConvertionHeadTableAdapter;

        private System.Windows.Forms.DataGridView _UnitConvertionHeadDataGridView;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn87;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn88;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn89;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn90;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn91;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn92;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn93;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn94;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn95;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn96;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn97;

        /// <summary>
        /// Holds a barcode value as text for conversion. Leading zeros are kept because the value
        /// is a string, not a number.
        /// </summary>
        private System.Windows.Forms.TextBox _ConversionBarcodeTXT;

        /// <summary>
        /// Instance fields, so each open window keeps its own flag and coordinates. They start as
        /// false and 0.
        /// </summary>
        private bool drag = false;
        private int mousex = 0;
        private int mousey = 0;
    }
}

Namespace Global.DordaFen
Partial Class QuickNewItemFrm
    Inherits System.Windows.Forms.Form

    Friend WithEvents MinMaxStatusCmb As System.Windows.Forms.ComboBox
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents MaxRateTxt As System.Windows.Forms.TextBox
    Friend WithEvents MinRateTxt As System.Windows.Forms.TextBox
    Friend WithEvents NewImportImg As System.Windows.Forms.TextBox
    Friend WithEvents ExpiryCmb As System.Windows.Forms.ComboBox
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents DescriptionTxt As System.Windows.Forms.TextBox
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents DiscountPerTxt As System.Windows.Forms.TextBox
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents ReOrderLevelTxt As System.Windows.Forms.TextBox
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents TaxClassCmb As System.Windows.Forms.ComboBox
    Friend WithEvents MRPTxt As System.Windows.Forms.TextBox
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents WholeSaleRateTxt As System.Windows.Forms.TextBox
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents SalesRateTxt As System.Windows.Forms.TextBox
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents CostRateTxt As System.Windows.Forms.TextBox
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents RackCmb As System.Windows.Forms.ComboBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents ManufactCmb As System.Windows.Forms.ComboBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents CategoryCmb As System.Windows.Forms.ComboBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents UnitCmb As System.Windows.Forms.ComboBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents ItemModeCmb As System.Windows.Forms.ComboBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents BarCodeTxt As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ItemCodeTxt As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ItemNameDefLangTxt As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ItemNameTxt As System.Windows.Forms.TextBox
    Friend WithEvents SaveBtn2 As System.Windows.Forms.Button
    Friend WithEvents DordaFenDBDataSet As DordaFen.DordaFenDBDataSet
    Friend WithEvents CategoryHeadBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CategoryHeadTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.CategoryHeadTableAdapter
    Friend WithEvents UnitTblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UnitTblTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.UnitTblTableAdapter
    Friend WithEvents ManufacturerTblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ManufacturerTblTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.ManufacturerTblTableAdapter
    Friend WithEvents RackHeadTblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RackHeadTblTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.RackHeadTblTableAdapter
    Friend WithEvents TaxHeadTblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TaxHeadTblTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.TaxHeadTblTableAdapter
    Friend WithEvents TableAdapterManager As DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager
End Class
End Namespace

Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CLTraItmRptDataTable
        Inherits Global.System.Data.TypedTableBase(Of CLTraItmRptRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iMOPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniMOP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iItemNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniItemName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iItemOthLangColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniItemOthLang
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iItemCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniItemCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iBarcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniBarcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iModeOfItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniModeOfItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniUnit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iCategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniCategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iManufacturerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniManufacturer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iRackColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniRack
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iSectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniSection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iCountryOfOriginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniCountryOfOrigin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iBatchCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniBatchCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iExpiryDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniExpiryDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iTaxClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniTaxClass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iTaxPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniTaxPer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iDiscountPerPerItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniDiscountPerPerItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iDiscountAmtPerItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniDiscountAmtPerItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iTaxableRatePerItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniTaxableRatePerItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iTaxRatePerItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniTaxRatePerItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iTaxableRateWithTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniTaxableRateWithTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iSGSTPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniSGSTPer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iSGSTAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniSGSTAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iCGSTPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniCGSTPer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iCGSTAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniCGSTAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iIGSTPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniIGSTPer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iIGSTAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniIGSTAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iCessPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniCessPer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iCessAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniCessAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iGrandTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniGrandTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iDiscountTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniDiscountTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iTaxableTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniTaxableTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iTaxTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniTaxTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iNetTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniNetTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iLineDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniLineDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iImportingStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniImportingStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iCostRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniCostRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iProfitPerqtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniProfitPerqty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iProfitTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniProfitTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iProfitPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniProfitPer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iFreeQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniFreeQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iFreeAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniFreeAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iNonTaxableAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniNonTaxableAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iStockInHandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniStockInHand
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CLTraItmRptRow
            Get
                Return CType(Me.Rows(index),CLTraItmRptRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event CLTraItmRptRowChanging As CLTraItmRptRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event CLTraItmRptRowChanged As CLTraItmRptRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event CLTraItmRptRowDeleting As CLTraItmRptRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event CLTraItmRptRowDeleted As CLTraItmRptRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Sub AddCLTraItmRptRow(ByVal row As CLTraItmRptRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Function AddCLTraItmRptRow( _
                    ByVal iDate As String,  _
                    ByVal iBranch As String,  _
                    ByVal iVoucher As String,  _
                    ByVal iVoucherType As String,  _
                    ByVal iInvNo As String,  _
                    ByVal iParty As String,  _
                    ByVal iTaxNo As String,  _
                    ByVal iReference As String,  _
                    ByVal iPriceList As String,  _
                    ByVal iEmployee As String,  _
                    ByVal iMOP As String,  _
                    ByVal iUser As String,  _
                    ByVal iItemName As String,  _
                    ByVal iItemOthLang As String,  _
                    ByVal iItemCode As String,  _
                    ByVal iBarcode As String,  _
                    ByVal iModeOfItem As String,  _
                    ByVal iUnit As String,  _
                    ByVal iCategory As String,  _
                    ByVal iManufacturer As String,  _
                    ByVal iRack As String,  _
                    ByVal iSection As String,  _
                    ByVal iCountryOfOrigin As String,  _
                    ByVal iBatchCode As String,  _
                    ByVal iExpiryDate As String,  _
                    ByVal iTaxClass As String,  _
                    ByVal iTaxPer As String,  _
                    ByVal iQty As String,  _
                    ByVal iRate As String,  _
                    ByVal iDiscountPerPerItem As String,  _
                    ByVal iDiscountAmtPerItem As String,  _
                    ByVal iTaxableRatePerItem As String,  _
                    ByVal iTaxRatePerItem As String,  _
                    ByVal iTaxableRateWithTax As String,  _
                    ByVal iSGSTPer As String,  _
                    ByVal iSGSTAmt As String,  _
                    ByVal iCGSTPer As String,  _
                    ByVal iCGSTAmt As String,  _
                    ByVal iIGSTPer As String,  _
                    ByVal iIGSTAmt As String,  _
                    ByVal iCessPer As String,  _
                    ByVal iCessAmt As String,  _
                    ByVal iGrandTotal As String,  _
                    ByVal iDiscountTotal As String,  _
                    ByVal iTaxableTotal As String,  _
                    ByVal iTaxTotal As String,  _
                    ByVal iNetTotal As String,  _
                    ByVal iLineDescription As String,  _
                    ByVal iImportingStatus As String,  _
                    ByVal iCostRate As String,  _
                    ByVal iProfitPerqty As String,  _
                    ByVal iProfitTotal As String,  _
                    ByVal iProfitPer As String,  _
                    ByVal iFreeQty As String,  _
                    ByVal iFreeAmt As String,  _
                    ByVal iNonTaxableAmt As String,  _
                    ByVal iStockInHand As String) As CLTraItmRptRow
            Dim rowCLTraItmRptRow As CLTraItmRptRow = CType(Me.NewRow,CLTraItmRptRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, iDate, iBranch, iVoucher, iVoucherType, iInvNo, iParty, iTaxNo, iReference, iPriceList, iEmployee, iMOP, iUser, iItemName, iItemOthLang, iItemCode, iBarcode, iModeOfItem, iUnit, iCategory, iManufacturer, iRack, iSection, iCountryOfOrigin, iBatchCode, iExpiryDate, iTaxClass, iTaxPer, iQty, iRate, iDiscountPerPerItem, iDiscountAmtPerItem, iTaxableRatePerItem, iTaxRatePerItem, iTaxableRateWithTax, iSGSTPer, iSGSTAmt, iCGSTPer, iCGSTAmt, iIGSTPer, iIGSTAmt, iCessPer, iCessAmt, iGrandTotal, iDiscountTotal, iTaxableTotal, iTaxTotal, iNetTotal, iLineDescription, iImportingStatus, iCostRate, iProfitPerqty, iProfitTotal, iProfitPer, iFreeQty, iFreeAmt, iNonTaxableAmt, iStockInHand}
            rowCLTraItmRptRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCLTraItmRptRow)
            Return rowCLTraItmRptRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function FindByCLTID(ByVal CLTID As Integer) As CLTraItmRptRow
            Return CType(Me.Rows.Find(New Object() {CLTID}),CLTraItmRptRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CLTraItmRptDataTable = CType(MyBase.Clone,CLTraItmRptDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CLTraItmRptDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCLTID = MyBase.Columns("CLTID")
            Me.columniDate = MyBase.Columns("iDate")
            Me.columniBranch = MyBase.Columns("iBranch")
            Me.columniVoucher = MyBase.Columns("iVoucher")
            Me.columniVoucherType = MyBase.Columns("iVoucherType")
            Me.columniInvNo = MyBase.Columns("iInvNo")
            Me.columniParty = MyBase.Columns("iParty")
            Me.columniTaxNo = MyBase.Columns("iTaxNo")
            Me.columniReference = MyBase.Columns("iReference")
            Me.columniPriceList = MyBase.Columns("iPriceList")
            Me.columniEmployee = MyBase.Columns("iEmployee")
            Me.columniMOP = MyBase.Columns("iMOP")
            Me.columniUser = MyBase.Columns("iUser")
            Me.columniItemName = MyBase.Columns("iItemName")
            Me.columniItemOthLang = MyBase.Columns("iItemOthLang")
            Me.columniItemCode = MyBase.Columns("iItemCode")
            Me.columniBarcode = MyBase.Columns("iBarcode")
            Me.columniModeOfItem = MyBase.Columns("iModeOfItem")
            Me.columniUnit = MyBase.Columns("iUnit")
            Me.columniCategory = MyBase.Columns("iCategory")
            Me.columniManufacturer = MyBase.Columns("iManufacturer")
            Me.columniRack = MyBase.Columns("iRack")
            Me.columniSection = MyBase.Columns("iSection")
            Me.columniCountryOfOrigin = MyBase.Columns("iCountryOfOrigin")
            Me.columniBatchCode = MyBase.Columns("iBatchCode")
            Me.columniExpiryDate = MyBase.Columns("iExpiryDate")
            Me.columniTaxClass = MyBase.Columns("iTaxClass")
            Me.columniTaxPer = MyBase.Columns("iTaxPer")
            Me.columniQty = MyBase.Columns("iQty")
            Me.columniRate = MyBase.Columns("iRate")
            Me.columniDiscountPerPerItem = MyBase.Columns("iDiscountPerPerItem")
            Me.columniDiscountAmtPerItem = MyBase.Columns("iDiscountAmtPerItem")
            Me.columniTaxableRatePerItem = MyBase.Columns("iTaxableRatePerItem")
            Me.columniTaxRatePerItem = MyBase.Columns("iTaxRatePerItem")
            Me.columniTaxableRateWithTax = MyBase.Columns("iTaxableRateWithTax")
            Me.columniSGSTPer = MyBase.Columns("iSGSTPer")
            Me.columniSGSTAmt = MyBase.Columns("iSGSTAmt")
            Me.columniCGSTPer = MyBase.Columns("iCGSTPer")
            Me.columniCGSTAmt = MyBase.Columns("iCGSTAmt")
            Me.columniIGSTPer = MyBase.Columns("iIGSTPer")
            Me.columniIGSTAmt = MyBase.Columns("iIGSTAmt")
            Me.columniCessPer = MyBase.Columns("iCessPer")
            Me.columniCessAmt = MyBase.Columns("iCessAmt")
            Me.columniGrandTotal = MyBase.Columns("iGrandTotal")
            Me.columniDiscountTotal = MyBase.Columns("iDiscountTotal")
            Me.columniTaxableTotal = MyBase.Columns("iTaxableTotal")
            Me.columniTaxTotal = MyBase.Columns("iTaxTotal")
            Me.columniNetTotal = MyBase.Columns("iNetTotal")
            Me.columniLineDescription = MyBase.Columns("iLineDescription")
            Me.columniImportingStatus = MyBase.Columns("iImportingStatus")
            Me.columniCostRate = MyBase.Columns("iCostRate")
            Me.columniProfitPerqty = MyBase.Columns("iProfitPerqty")
            Me.columniProfitTotal = MyBase.Columns("iProfitTotal")
            Me.columniProfitPer = MyBase.Columns("iProfitPer")
            Me.columniFreeQty = MyBase.Columns("iFreeQty")
            Me.columniFreeAmt = MyBase.Columns("iFreeAmt")
            Me.columniNonTaxableAmt = MyBase.Columns("iNonTaxableAmt")
            Me.columniStockInHand = MyBase.Columns("iStockInHand")
        End Sub
        
    End Class
    
End Class

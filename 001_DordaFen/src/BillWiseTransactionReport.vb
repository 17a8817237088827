' Declares the fields for the BillWiseTransactionReport form's DataGridView text-box columns and
' its single ToExcel button, on a class that inherits Windows Forms Form. Each field is Friend
' WithEvents, so code in the same assembly can reach it, and any method of the class can handle
' its events with a Handles clause. The declarations only reserve storage: each field stays
' Nothing until a column or button instance is assigned to it.
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class BillWiseTransactionReport
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Friend WithEvents MSCgstTotal As DataGridViewTextBoxColumn
    Friend WithEvents MSIgstTotal As DataGridViewTextBoxColumn
    Friend WithEvents MSCessTotal As DataGridViewTextBoxColumn
    Friend WithEvents MSPartyState As DataGridViewTextBoxColumn
    Friend WithEvents MSPartyStateCode As DataGridViewTextBoxColumn
    Friend WithEvents MSGSTTransactonType As DataGridViewTextBoxColumn
    Friend WithEvents MSGSTBusinessType As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Fields with numbered names work the same way as the descriptively named ones. Renaming any
    ''' of them means updating every reference to it, because Handles clauses refer to WithEvents
    ''' fields by name.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn40 As DataGridViewTextBoxColumn
    Friend WithEvents MSProfitPer As DataGridViewTextBoxColumn
    Friend WithEvents MSFreeQty As DataGridViewTextBoxColumn
    Friend WithEvents MSFreeAmt As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn50 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn51 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn53 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn54 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn55 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn56 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn57 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn59 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn60 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn61 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn62 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn63 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn64 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn65 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn66 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn67 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn68 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn69 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn70 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn71 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn72 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn75 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn76 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn77 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn78 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn79 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn80 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn87 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn88 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn89 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn90 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn91 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn92 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn93 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn94 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn95 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn96 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' These iS columns share the ProfitPer, FreeQty and FreeAmt suffixes with the MS columns
    ''' above, but each is a separate field holding its own column object. A DataGridView column can
    ''' belong to only one grid at a time, so the two sets cannot share instances.
    ''' </summary>
    Friend WithEvents iSProfitPer As DataGridViewTextBoxColumn
    Friend WithEvents iSFreeQty As DataGridViewTextBoxColumn
    Friend WithEvents iSFreeAmt As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Assigning a new Button to this WithEvents field moves any Handles ToExcel.Click handler from
    ''' the old instance to the new one. While the field is Nothing, no handler is attached.
    ''' </summary>
    Friend WithEvents ToExcel As Button

End Class

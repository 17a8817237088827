' Declares part of a Windows Forms dashboard form: a set of buttons exposed to the rest of the
' assembly through WithEvents, so Handles clauses can bind their events, plus two SQL Server
' connection and command pairs created with each form instance.
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class TransactionsDashboard
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend plus WithEvents lets any code in the same assembly reach these buttons, and assigning
    ''' a new control to a field moves any Handles-based event wiring to that control automatically.
    ''' </summary>
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents SalesBankValue As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents BankRtnAmt As System.Windows.Forms.Button
    Friend WithEvents SrtnBtn As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents bankpuramt As System.Windows.Forms.Button
    Friend WithEvents prtnbtn As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents bankprtn As System.Windows.Forms.Button
    Friend WithEvents ContraBtn As System.Windows.Forms.Button
    Friend WithEvents JournalBtn As System.Windows.Forms.Button
    Friend WithEvents JournalAdv As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents qotpartiallyimpcount As Button
    Friend WithEvents Button45 As Button
    Friend WithEvents dnpartiallyimp As Button
    Friend WithEvents Button53 As Button
    Friend WithEvents partiallyimprn As Button
    Friend WithEvents Button60 As Button
    Friend WithEvents popartial As Button
    Friend WithEvents Button110 As Button
    Friend WithEvents sopartimp As Button
    Friend WithEvents Button174 As Button
    Friend WithEvents jcpat As Button
    Friend WithEvents qotbtn As Button
    Friend WithEvents dnbtn As Button
    Friend WithEvents rnbtn As Button
    Friend WithEvents pobtn As Button
    Friend WithEvents sobtn As Button
    Friend WithEvents jobcardbtn As Button
    Friend WithEvents stkinbt As Button
    Friend WithEvents productionbtn As Button

    ''' <summary>
    ''' Dim at class level makes these fields Private to the form.
    ''' </summary>
    Dim con As New SqlConnection
    ''' <summary>
    ''' Each New here runs once per form instance before the constructor body, so every dashboard
    ''' owns its own unopened connection and command; a connection string must be set before Open.
    ''' </summary>
    Dim cmd As New SqlCommand
    ''' <summary>
    ''' Because cndcon and cndcmd are separate objects, they can run a query while con holds an open
    ''' data reader, which a single SqlConnection without MARS would refuse.
    ''' </summary>
    Dim cndcon As New SqlConnection
    Dim cndcmd As New SqlCommand
End Class

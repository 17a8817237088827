Imports System.Data.SqlClient
Imports DordaFen.DordaFenDBDataSetTableAdapters
Imports System.ComponentModel
Imports System.Drawing.Imaging
Imports System.Drawing.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class SalesProcessDashboard
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

End Class

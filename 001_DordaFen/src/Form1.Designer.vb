<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Private con342 As SqlClient.SqlConnection
    Private cmd342 As SqlClient.SqlCommand
    Private con729 As SqlClient.SqlConnection
    Private cmd729 As SqlClient.SqlCommand
    Private con70 As SqlClient.SqlConnection
    Private cmd70 As SqlClient.SqlCommand

    Private cs As String
    Private osb As String
    Private dbname As String
    Private noPassword As Boolean
    Private goodCon As Boolean

    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel2 As Panel
    Friend WithEvents LinkLabel2 As LinkLabel
    Friend WithEvents CloseBtn As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents LoginBtn As Button
    Friend WithEvents DTConText As TextBox
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents chkUseWindowsSecurity As CheckBox
    Friend WithEvents chkBlankPassAllowed As CheckBox
    Friend WithEvents RectangleShape2 As PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As PowerPacks.ShapeContainer
    Friend WithEvents LoadDllBtn As Button
    Friend WithEvents LinkLabel3 As LinkLabel
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents LinkLabel5 As LinkLabel
    Friend WithEvents Button1 As Button
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents txtPassword As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents txtUserName As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents RestartBtn As Button
    Friend WithEvents ConTypeText As TextBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Button3 As Button
    Friend WithEvents DataPath As TextBox
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    Friend WithEvents Button5 As Button
    Friend WithEvents SqlServerDBRadio As RadioButton
    Friend WithEvents LocalDBRadio As RadioButton
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label4 As Label
    Friend WithEvents LinkLabel6 As LinkLabel
    Friend WithEvents Button6 As Button
    Friend WithEvents DordaFenDBDataSet As DordaFenDBDataSet
    Friend WithEvents DBverTBLBindingSource As BindingSource
    Friend WithEvents DBverTBLTableAdapter As DordaFenDBDataSetTableAdapters.DBverTBLTableAdapter
    Friend WithEvents TableAdapterManager As DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents DBverTBLBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents DBverTBLBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents DBVerLabel1 As Label
    Friend WithEvents serveronbtn As Button
    Friend WithEvents LinkLabel7 As LinkLabel
    Friend WithEvents LinkLabel8 As LinkLabel
    Friend WithEvents SoftNameLbl As Label
    Friend WithEvents UpdStatBtn As Button
    Friend WithEvents Cloud1 As RadioButton
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Button7 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents Panel6 As Panel
    Friend WithEvents Label6 As Label
    Friend WithEvents Cloud2 As RadioButton
    Friend WithEvents Cloud3 As RadioButton
    Friend WithEvents Label7 As Label
    Friend WithEvents Cloud4 As RadioButton
    Friend WithEvents Label11 As Label
    Friend WithEvents cloud4pass As Label
    Friend WithEvents cloud4login As Label
    Friend WithEvents cloud4ip As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents cloud3pass As Label
    Friend WithEvents cloud3login As Label
    Friend WithEvents cloud3ip As Label
    Friend WithEvents cloud2pass As Label
    Friend WithEvents cloud2login As Label
    Friend WithEvents cloud2ip As Label
    Friend WithEvents cloudpass As Label
    Friend WithEvents cloudlogin As Label
    Friend WithEvents cloudip As Label
    Friend WithEvents Cloud5 As RadioButton
    Friend WithEvents Label13 As Label
    Friend WithEvents DbNameTxt As TextBox
    Friend WithEvents cloud5ip As Label
    Friend WithEvents SourceTxt As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents cloud5pass As Label
    Friend WithEvents cloud5login As Label
    Friend WithEvents ReconnectCloudBtn As Button
End Class

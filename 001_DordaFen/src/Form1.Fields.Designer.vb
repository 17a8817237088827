Partial Class Form1
    Inherits System.Windows.Forms.Form

    Private WithEvents cmbDatabases As ComboBox
    Private WithEvents btnTestConnection As Button
    Private WithEvents groupBox3 As GroupBox
    Private WithEvents btnFindDatabases As Button
    Private WithEvents btnFinish As Button
    Private WithEvents groupBox2 As GroupBox
    Private WithEvents cmbServers As ComboBox
    Private WithEvents btnFindServers As Button
    Private WithEvents Button4 As Button
    Private WithEvents Button2 As Button
End Class

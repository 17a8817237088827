Partial Class MainTransaction2
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private ActiveControlBox As Control = Nothing

    Dim con As New SqlClient.SqlConnection
    Dim cmd As New SqlClient.SqlCommand

    '-------------Profit Margin Calculation-------------------
    Dim connectionPMargin As New SqlClient.SqlConnection
    Dim cmdPMargin As New SqlClient.SqlCommand

    Dim con5 As New SqlClient.SqlConnection
    Dim cmd5 As New SqlClient.SqlCommand
    Dim con6 As New SqlClient.SqlConnection
    Dim cmd6 As New SqlClient.SqlCommand

    Dim connection As New SqlClient.SqlConnection(MdiMainFrm.DTConText.Text + ";Persist Security Info=True")

    Dim connection2 As New SqlClient.SqlConnection(MdiMainFrm.DTConText.Text + ";Persist Security Info=True")

    Dim connection3 As New SqlClient.SqlConnection(MdiMainFrm.DTConText.Text + ";Persist Security Info=True")

    Dim connection4 As New SqlClient.SqlConnection(MdiMainFrm.DTConText.Text + ";Persist Security Info=True")

    Dim connection5 As New SqlClient.SqlConnection(MdiMainFrm.DTConText.Text + ";Persist Security Info=True")

    Dim connection6 As New SqlClient.SqlConnection(MdiMainFrm.DTConText.Text + ";Persist Security Info=True")

    Dim connection7 As New SqlClient.SqlConnection(MdiMainFrm.DTConText.Text + ";Persist Security Info=True")

    Dim connection8 As New SqlClient.SqlConnection(MdiMainFrm.DTConText.Text + ";Persist Security Info=True")

    Dim connectionRoundA As New SqlClient.SqlConnection(MdiMainFrm.DTConText.Text + ";Persist Security Info=True")

    Dim connectionRoundB As New SqlClient.SqlConnection(MdiMainFrm.DTConText.Text + ";Persist Security Info=True")

    Dim ConnectExraAccMain As New SqlClient.SqlConnection(MdiMainFrm.DTConText.Text + ";Persist Security Info=True")
    Dim ConnectExraAccA As New SqlClient.SqlConnection(MdiMainFrm.DTConText.Text + ";Persist Security Info=True")
    Dim ConnectExraAccB As New SqlClient.SqlConnection(MdiMainFrm.DTConText.Text + ";Persist Security Info=True")

    Dim connectionAM As New SqlClient.SqlConnection(MdiMainFrm.DTConText.Text + ";Persist Security Info=True")

    Private conload As New SqlClient.SqlConnection
    Private cmdload As New SqlClient.SqlCommand

    Private conloads As New SqlClient.SqlConnection
    Private cmdloads As New SqlClient.SqlCommand


    Dim con7 As New SqlClient.SqlConnection
    Dim cmd7 As New SqlClient.SqlCommand
    Dim con25 As New SqlClient.SqlConnection
    Dim cmd25 As New SqlClient.SqlCommand
    Dim con27 As New SqlClient.SqlConnection
    Dim cmd27 As New SqlClient.SqlCommand

    Dim con8 As New SqlClient.SqlConnection
    Dim cmd8 As New SqlClient.SqlCommand
    Dim con9 As New SqlClient.SqlConnection
    Dim cmd9 As New SqlClient.SqlCommand
    Dim con10 As New SqlClient.SqlConnection
    Dim cmd10 As New SqlClient.SqlCommand
    Dim avgcon As New SqlClient.SqlConnection
    Dim avgcmd As New SqlClient.SqlCommand

    Dim con11 As New SqlClient.SqlConnection
    Dim cmd11 As New SqlClient.SqlCommand
    Dim con44 As New SqlClient.SqlConnection
    Dim cmd44 As New SqlClient.SqlCommand

    Dim con15 As New SqlClient.SqlConnection
    Dim cmd15 As New SqlClient.SqlCommand

    Dim con16 As New SqlClient.SqlConnection
    Dim cmd16 As New SqlClient.SqlCommand

    Dim conbv As New SqlClient.SqlConnection
    Dim cmdbv As New SqlClient.SqlCommand

    Dim con100 As New SqlClient.SqlConnection
    Dim cmd100 As New SqlClient.SqlCommand

    Dim con128 As New SqlClient.SqlConnection
    Dim cmd128 As New SqlClient.SqlCommand
    Dim conpro As New SqlClient.SqlConnection
    Dim cmdpro As New SqlClient.SqlCommand
    Dim delrawassigcon As New SqlClient.SqlConnection
    Dim delrawassigcmd As New SqlClient.SqlCommand

    Dim con18 As New SqlClient.SqlConnection
    Dim cmd18 As New SqlClient.SqlCommand
    Dim con19 As New SqlClient.SqlConnection
    Dim cmd19 As New SqlClient.SqlCommand
    Dim con20 As New SqlClient.SqlConnection
    Dim cmd20 As New SqlClient.SqlCommand
    Dim con21 As New SqlClient.SqlConnection
    Dim cmd21 As New SqlClient.SqlCommand
    Dim con38 As New SqlClient.SqlConnection
    Dim cmd38 As New SqlClient.SqlCommand
    Dim conassignraw As New SqlClient.SqlConnection
    Dim cmdassignraw As New SqlClient.SqlCommand
    Dim cndcon As New SqlClient.SqlConnection
    Dim cndcmd As New SqlClient.SqlCommand
    Dim con258 As New SqlClient.SqlConnection
    Dim cmd258 As New SqlClient.SqlCommand

End Class

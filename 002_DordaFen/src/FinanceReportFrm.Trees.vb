Namespace Global.DordaFen
' The statements walk TreeView1 to TreeView8 node by node and pick the nodes of their own titles;
' each tree holds the chart of accounts as ChartOfAccounts builds it.
Partial Public Class FinanceReportFrm

    ' What the statements read from a node's Tag: its level in the chart, 1 for a title.
    Public Class ChartNode
        Public TypeCode As Integer
    End Class

    Private Sub LoadTrees()
        TreeView1.Nodes.Clear()
        Dim nodes As New Dictionary(Of Decimal, TreeNode)
        Using con As New System.Data.SqlClient.SqlConnection(Form1.DTConText.Text)
            con.Open()
            Using dr As System.Data.SqlClient.SqlDataReader = New System.Data.SqlClient.SqlCommand("SELECT COASerial, COAParantSerial, COAAccount FROM ChartOfAccounts ORDER BY COASerial", con).ExecuteReader()
                While dr.Read()
                    Dim node As New TreeNode(dr("COAAccount").ToString())
                    nodes.Add(Convert.ToDecimal(dr("COASerial")), node)
                    Dim parentId As Decimal = Convert.ToDecimal(dr("COAParantSerial"))
                    If parentId = 0 Then
                        node.Tag = New ChartNode With {.TypeCode = 1}
                        TreeView1.Nodes.Add(node)
                    ElseIf nodes.ContainsKey(parentId) Then
                        node.Tag = New ChartNode With {.TypeCode = nodes(parentId).Tag.TypeCode + 1}
                        nodes(parentId).Nodes.Add(node)
                    End If
                End While
            End Using
        End Using
        For Each tree In {TreeView2, TreeView3, TreeView4, TreeView5, TreeView6, TreeView7, TreeView8}
            tree.Nodes.Clear()
            For Each node As TreeNode In TreeView1.Nodes
                tree.Nodes.Add(CType(node.Clone(), TreeNode))
            Next
        Next
    End Sub

End Class
End Namespace

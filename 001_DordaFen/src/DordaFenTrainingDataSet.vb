Partial Class DordaFenTrainingDataSet
    Partial Public Class Trainin_TBLDataTable
    End Class
End Class

Partial Class dsCh1110BalanceComprobacionD

    Partial Public Class Con11DataTable

    End Class

End Class

Partial Class DsClt12r
    Partial Public Class DsClt12r1DataTable

    End Class

End Class

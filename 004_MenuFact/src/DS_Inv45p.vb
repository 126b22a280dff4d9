Partial Public Class DS_Inv45p

End Class

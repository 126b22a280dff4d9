Partial Public Class dsIN4332GFactura
End Class

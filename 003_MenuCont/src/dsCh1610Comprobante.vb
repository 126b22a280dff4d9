Partial Class dsCh1610Comprobante


End Class

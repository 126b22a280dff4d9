Partial Class DsGes19a


End Class

Partial Class dsCh1110BalanceComprobacion

End Class

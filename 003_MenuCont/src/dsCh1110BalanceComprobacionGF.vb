Partial Class dsCh1110BalanceComprobacionG

End Class

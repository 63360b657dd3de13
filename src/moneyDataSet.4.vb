Partial Class moneyDataSet
End Class

Partial Class ScalesLogDataSet
End Class

Partial Class ExcelClientsDataSet

End Class

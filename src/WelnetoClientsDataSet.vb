Partial Public Class WelnetoClientsDataSet
End Class

Partial Public Class SchaalIdentificationDataSet

End Class

Partial Class SoortIdentificationDataSet

    Partial Class SynoniemDataTable

    End Class

    Partial Class SoortDataTable

    End Class

End Class

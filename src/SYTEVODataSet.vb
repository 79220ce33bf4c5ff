Partial Public Class SYTEVODataSet


    Partial Public Class Hozjain2DataTable

    End Class

    Partial Public Class NeGolosDataTable

    End Class

End Class

Partial Class DSSODetail
    Partial Public Class RPT_UserLogDataTable

    End Class

End Class

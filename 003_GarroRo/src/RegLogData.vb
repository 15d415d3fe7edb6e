Partial Class RegLogData

    Partial Class RegLogDataTable

    End Class

End Class

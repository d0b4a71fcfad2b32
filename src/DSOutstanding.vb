Partial Class DSOutstanding
    Partial Class QryOutstandingDataTable

    End Class

End Class

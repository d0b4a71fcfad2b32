Partial Public Class DSLetter
    Partial Public Class QryCompanyDataTable

    End Class
End Class

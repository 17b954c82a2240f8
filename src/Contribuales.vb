Partial Class Contribuales
    Partial Class ContribuablesDataTable

    End Class


End Class

Partial Class DataSet1
    Partial Class CustomerDataTable

    End Class

End Class

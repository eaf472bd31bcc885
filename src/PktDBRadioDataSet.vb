Partial Class PktDBRadioDataSet
    Partial Class TabAreaDataTable

    End Class

End Class

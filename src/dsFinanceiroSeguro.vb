Partial Class dsFinanceiroSeguro

    Partial Class com_parcelasDataTable

    End Class

    Partial Class com_cabecDataTable

    End Class

End Class

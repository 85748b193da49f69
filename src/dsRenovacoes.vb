Partial Class dsRenovacoes
    Partial Public Class clientesDataTable

    End Class

End Class

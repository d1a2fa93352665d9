Partial Class DS_Auxiliar
    Partial Class PAISESDataTable
    End Class

End Class

Public Class PaginasTest
    Private ReadOnly Cliente As New HttpClient With {.BaseAddress = New Uri("http://localhost:8080/")}

    <Fact>
    Public Sub GestionaIndicesMuestraSuRuta()
        Assert.Contains("Registro de Indices de Documentos", Cliente.GetStringAsync("GestionaIndices.aspx").Result)
    End Sub

End Class

''' <summary>
''' Runs against a site already serving on localhost port 8080, checking page text in plain GET
''' responses and after a form postback.
''' </summary>
Public Class PaginasTest
    Private ReadOnly Cliente As New HttpClient With {.BaseAddress = New Uri("http://localhost:8080/")}

    <Fact>
    Public Sub GestionaIndicesMuestraSuRuta()
        Assert.Contains("Registro de Indices de Documentos", Cliente.GetStringAsync("GestionaIndices.aspx").Result)
    End Sub

    <Fact>
    Public Sub ConsultasBuscaPorArea()
        ' Reposting every hidden field keeps the page's postback state; the pattern only matches
        ' inputs whose attributes run type, name, id, value.
        Dim campos = Regex.Matches(Cliente.GetStringAsync("Consultas.aspx").Result, "hidden"" name=""(\w+)"" id=""\w+"" value=""([^""]*)").
            ToDictionary(Function(m) m.Groups(1).Value, Function(m) m.Groups(2).Value)
        campos("ctl00$MainContent$DropDownList1") = "Jurídico"
        campos("ctl00$MainContent$Button1") = "Buscar"
        Dim html = Cliente.PostAsync("Consultas.aspx", New FormUrlEncodedContent(campos)).Result.Content.ReadAsStringAsync().Result
        Assert.Contains("Consultas > Módulo de Consultas de Documentos", html)
        Assert.Contains("C-001", html)
        ' Picking the area should filter results, so one document code must appear and another
        ' must not.
        Assert.DoesNotContain("F-100", html)
    End Sub
End Class

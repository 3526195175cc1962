Imports System.Web.Profile

Partial Public Class GestionaIndices
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Set on every load, including postbacks; this text has no section prefix.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Le indicamos al master de la ruta en que nos ubicamos
        Master.SetMapPath("Registro de Indices de Documentos")
    End Sub

End Class

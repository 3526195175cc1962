Imports System.Web.Profile

Partial Public Class Consultas
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Runs on every request, postbacks included, so the breadcrumb is always set.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Le indicamos al master de la ruta en que nos ubicamos
        Master.SetMapPath("Consultas > Módulo de Consultas de Documentos")
    End Sub

End Class

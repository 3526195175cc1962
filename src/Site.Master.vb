Partial Public Class Site
    Inherits System.Web.UI.MasterPage

    Protected WithEvents MapPathLabel As Global.System.Web.UI.WebControls.Label

    ''' <summary>
    ''' Shows where the user is, above the page.
    ''' </summary>
    Public Sub SetMapPath(ByVal path As String)
        MapPathLabel.Text = path
    End Sub

End Class

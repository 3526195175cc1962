Option Strict On
Option Explicit On


Partial Public Class GestionaIndices
    Protected WithEvents Label10 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Nombretextbox As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents Label2 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents usuariotextbox As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents Label3 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents passwordtextbox As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents Label4 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents emailtextbox As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents Label5 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents areacomboBox As Global.System.Web.UI.WebControls.DropDownList
    Protected WithEvents Label6 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents perfiltextbox As Global.System.Web.UI.WebControls.DropDownList
    Protected WithEvents Label7 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents TextBox1 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents Label8 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents TextBox2 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents Label9 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents TextBox3 As Global.System.Web.UI.WebControls.TextBox
    Public Shadows ReadOnly Property Master() As Site
        Get
            Return CType(MyBase.Master, Site)
        End Get
    End Property
End Class

Namespace EnsinoBasico
    Public Class SignIn
        Inherits System.Web.UI.Page

        'The Visual WebGUI component that hosts this page opens it as SignIn.aspx?ID=<its ID>.
        Protected ReadOnly Property PageContext() As Object
            Get
                Return New Gizmox.WebGUI.Forms.RegisteredComponent With {.ID = CLng(Me.Request.QueryString("ID"))}
            End Get
        End Property
    End Class
End Namespace

' Page constructor that gives each new page instance its own empty ArrayList, before any page
' event runs.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Partial Class passwords_shared_addpassword
    Inherits System.Web.UI.Page

    Public Sub New()
        badPasswordsArray = New ArrayList()
    End Sub

End Class

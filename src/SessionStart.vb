Imports System.Configuration
Imports System.Web

''' <summary>
''' Stands in for the product's sign-in and list opening, which this program doesn't hold: when a
''' session starts it loads the system settings, the user named by the SignedInUser setting, and the
''' password list named by the PasswordListID query value (else the first list) into the session,
''' each column under its own name; later, a request that is not a postback and names a
''' PasswordListID loads that list in its place.
''' </summary>
Public Class SessionStart
    Implements IHttpModule

    Public Sub Init(ByVal context As HttpApplication) Implements IHttpModule.Init
        AddHandler context.PostAcquireRequestState, AddressOf Session_Start
    End Sub

    Private Sub Session_Start(ByVal sender As Object, ByVal e As EventArgs)
        Dim context As HttpContext = HttpContext.Current
        If context.Session Is Nothing Then Return
        Dim listID As String = context.Request.QueryString("PasswordListID")
        If context.Session.IsNewSession Then
            LoadRow(context, Passwordstate.Common.QueryDataTable("SELECT * FROM [SystemSettings]"))
            LoadRow(context, Passwordstate.Common.QueryDataTable("SELECT UserID, UserCultureInfo, PasswordVisibility FROM [Users] WHERE UserName = @UserName", "@UserName", ConfigurationManager.AppSettings("SignedInUser")))
        ElseIf listID Is Nothing OrElse context.Request.HttpMethod = "POST" Then
            Return
        End If
        LoadRow(context, Passwordstate.Common.QueryDataTable("SELECT * FROM [PasswordLists] WHERE PasswordListID = @PasswordListID OR (@PasswordListID IS NULL AND PasswordListID = (SELECT MIN(PasswordListID) FROM [PasswordLists]))", "@PasswordListID", listID))
    End Sub

    Private Shared Sub LoadRow(ByVal context As HttpContext, ByVal dt As DataTable)
        If dt.Rows.Count = 0 Then Return
        For Each column As DataColumn In dt.Columns
            context.Session(column.ColumnName) = dt.Rows(0)(column)
        Next
    End Sub

    Public Sub Dispose() Implements IHttpModule.Dispose
    End Sub
End Class

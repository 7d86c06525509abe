Imports System.Configuration
Imports System.Data.SqlClient
Imports System.Web

Namespace Passwordstate

    ''' <summary>Session checks, styling, time, text and logging shared by the screens.</summary>
    Public Class Common

        ''' <summary>Runs a query with parameters (name, value pairs) and returns its rows.</summary>
        Friend Shared Function QueryDataTable(ByVal sqlQuery As String, ByVal ParamArray parameters() As Object) As DataTable
            Dim dt As New DataTable
            Using sqlConnection1 As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                sqlConnection1.Open()
                Using cmd As SqlCommand = NewCommand(sqlQuery, sqlConnection1, parameters)
                    Using reader As SqlDataReader = cmd.ExecuteReader()
                        dt.Load(reader)
                    End Using
                End Using
            End Using
            Return dt
        End Function

        ''' <summary>Runs a statement with parameters (name, value pairs).</summary>
        Friend Shared Sub ExecuteNonQuery(ByVal sqlQuery As String, ByVal ParamArray parameters() As Object)
            Using sqlConnection1 As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                sqlConnection1.Open()
                Using cmd As SqlCommand = NewCommand(sqlQuery, sqlConnection1, parameters)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End Sub

        Private Shared Function NewCommand(ByVal sqlQuery As String, ByVal sqlConnection1 As SqlConnection, ByVal parameters() As Object) As SqlCommand
            Dim cmd As New SqlCommand(sqlQuery, sqlConnection1)
            For i As Integer = 0 To parameters.Length - 2 Step 2
                cmd.Parameters.AddWithValue(CStr(parameters(i)), If(parameters(i + 1), DBNull.Value))
            Next
            Return cmd
        End Function

        ''' <summary>
        ''' The screens' guard: the session is signed in when it holds a UserID of an existing user.
        ''' Otherwise the request ends with HTTP 403.
        ''' </summary>
        Public Shared Sub QuerySessionStatus(ByVal PagePath As String)
            Dim context As HttpContext = HttpContext.Current
            Dim userID As Object = context.Session("UserID")
            If userID IsNot Nothing AndAlso QueryDataTable("SELECT UserID FROM [Users] WHERE UserID = @UserID", "@UserID", userID).Rows.Count > 0 Then
                Return
            End If
            context.Response.Clear()
            context.Response.StatusCode = 403
            context.Response.Write("Access denied: no signed-in session for " & HttpUtility.HtmlEncode(PagePath))
            context.Response.End()
        End Sub

        ''' <summary>The head's styling markup, from the styling values in the system settings.</summary>
        Public Shared Function ReturnCSSStyling() As String
            Dim dt As DataTable = QueryDataTable("SELECT FontFamily, FontSize, BackgroundColour FROM [SystemSettings]")
            If dt.Rows.Count = 0 Then Return ""
            Dim row As DataRow = dt.Rows(0)
            Return "<style type=""text/css"">body { font-family: " & row("FontFamily").ToString() & "; font-size: " & row("FontSize").ToString() & "; background-color: " & row("BackgroundColour").ToString() & "; }</style>"
        End Function

        Public Shared Function GetCurrentDateTime() As DateTime
            Return DateTime.Now
        End Function

        ''' <summary>The text between the first StartText and the next EndText; "" when either is missing.</summary>
        Public Shared Function GetStringBetween(ByVal Text As String, ByVal StartText As String, ByVal EndText As String) As String
            Dim startAt As Integer = Text.IndexOf(StartText)
            If startAt < 0 Then Return ""
            startAt += StartText.Length
            Dim endAt As Integer = Text.IndexOf(EndText, startAt)
            If endAt < 0 Then Return ""
            Return Text.Substring(startAt, endAt - startAt)
        End Function

        ''' <summary>Adds a row to the debug log.</summary>
        Public Shared Sub AddDebugInfoData(ByVal Category As String, ByVal Details As String, ByVal Level As String)
            ExecuteNonQuery("INSERT INTO [DebugInfo] (DateTime, Category, Details, Level) VALUES (@DateTime, @Category, @Details, @Level)",
                            "@DateTime", GetCurrentDateTime(), "@Category", Category, "@Details", Details, "@Level", Level)
        End Sub

    End Class

End Namespace

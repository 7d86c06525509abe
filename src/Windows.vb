' Three session-aware pages build their output in code. SpellOutPassword and RecordNotFound write
' the whole HTML document in Render from Session values that other pages set beforehand, and
' HTML-encode them before output. OTPManual builds a form during OnInit, and a Save postback
' stores the trimmed URI text in Session("OTPUri").
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace Windows

    ''' <summary>The window SpellButton opens: the password and its spelt-out form.</summary>
    Public Class SpellOutPassword
        Inherits Page
        Implements System.Web.SessionState.IRequiresSessionState

        Protected Overrides Sub Render(ByVal writer As HtmlTextWriter)
            ' The password and its spelt-out form come from "tmpPassword" and "tmpSpeltOut", which
            ' the add-password page's SaveButton2 handler clears.
            writer.Write("<html><head><title>Spell Out Password</title></head><body><p class=""password"">" & HttpUtility.HtmlEncode(Session("tmpPassword")) &
                         "</p><p class=""speltout"">" & HttpUtility.HtmlEncode(Session("tmpSpeltOut")) & "</p></body></html>")
        End Sub
    End Class

    ''' <summary>Where the page sends the browser when a record it needs is missing.</summary>
    Public Class RecordNotFound
        Inherits Page
        Implements System.Web.SessionState.IRequiresSessionState

        Protected Overrides Sub Render(ByVal writer As HtmlTextWriter)
            writer.Write("<html><head><title>Record Not Found</title></head><body><p>The record you requested was not found.</p><p class=""functioncall"">" &
                         HttpUtility.HtmlEncode(Session("FunctionCall")) & "</p></body></html>")
        End Sub
    End Class

    ''' <summary>The manual one-time-password details: an otpauth:// URI kept for the page in Session("OTPUri").</summary>
    Public Class OTPManual
        Inherits Page
        Implements System.Web.SessionState.IRequiresSessionState
        Private ReadOnly OTPUri As New TextBox With {.ID = "OTPUri", .Width = New Unit(400)}
        ''' <summary>
        ''' WithEvents is what lets the Handles clause on SaveButton_Click wire up the Click event.
        ''' </summary>
        Private WithEvents SaveButton As New Button With {.ID = "SaveButton", .Text = "Save"}
        Private ReadOnly Message As New Literal

        ''' <summary>
        ''' The controls are added here, before MyBase.OnInit, so they exist when posted data loads.
        ''' The text box then keeps its value and the button's Click can fire.
        ''' </summary>
        Protected Overrides Sub OnInit(ByVal e As EventArgs)
            Dim form As New HtmlForm With {.ID = "form1"}
            form.Controls.Add(New LiteralControl("<p>otpauth:// URI: "))
            form.Controls.Add(OTPUri)
            form.Controls.Add(SaveButton)
            form.Controls.Add(New LiteralControl("</p>"))
            form.Controls.Add(Message)
            ' Literal controls wrap the form to make up the full HTML document around it.
            Controls.Add(New LiteralControl("<html><head><title>One-Time Password Details</title></head><body>"))
            Controls.Add(form)
            Controls.Add(New LiteralControl("</body></html>"))
            MyBase.OnInit(e)
        End Sub

        Private Sub SaveButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveButton.Click
            ' Surrounding whitespace is stripped, and an empty box stores an empty string.
            Session("OTPUri") = OTPUri.Text.Trim()
            Message.Text = "<p>Saved. Close this window and start the timer on the record.</p>"
        End Sub
    End Class

End Namespace

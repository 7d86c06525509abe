' Builds part of a page's control tree: two hidden input fields, a link button, three buttons
' hidden with inline style, and whitespace literal controls between them. Each builder creates one
' control and stores it in the matching page field so page code can reach it. It then sets the
' control's ID and settings, passes it with an array to __PageInspector_SetTraceData, and returns
' it to its caller. The literal builders add no behaviour and only keep the line breaks and
' indentation of the rendered markup.
Namespace ASP
Partial Public Class passwords_shared_addpassword_aspx
    Inherits Global.passwords_shared_addpassword

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhiddenPasswordField() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        ' The field is set before any other setup, so the page's own code sees this exact instance
        ' through hiddenPasswordField.
        hiddenPasswordField = __ctrl
        __ctrl.ID = "hiddenPasswordField"
        ' The type attribute is written as a raw attribute through IAttributeAccessor rather than
        ' through a typed property.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' In this file, the last array element is False for each real control and True for each
        ' literal text control; the numbers are passed through unchanged.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 181620, 63, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control945() As System.Web.UI.LiteralControl
        ' The text is a CRLF followed by eight spaces, so the next control starts on its own
        ' indented line in the HTML output.
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 181683, 10, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhidingClass() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        ' hidingClass is a page field, so page code reads and writes this hidden value through it
        ' across postbacks.
        hidingClass = __ctrl
        __ctrl.ID = "hidingClass"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 181693, 55, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control946() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(" " & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 181748, 11, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAddAuditLink() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As System.Web.UI.WebControls.LinkButton = New System.Web.UI.WebControls.LinkButton()
        AddAuditLink = __ctrl
        ' The page's stylesheet skin is applied before ID and CausesValidation are set, so these
        ' explicit settings take precedence over skin values.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AddAuditLink"
        ' With CausesValidation False, clicking this link posts back without running the page's
        ' validators first.
        __ctrl.CausesValidation = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 181759, 91, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control947() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 181850, 10, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSaveButton2() As System.Web.UI.WebControls.Button
        Dim __ctrl As System.Web.UI.WebControls.Button = New System.Web.UI.WebControls.Button()
        SaveButton2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SaveButton2"
        __ctrl.CausesValidation = False
        ' display: none keeps the button in the markup while hiding it from view, so its postback
        ' can still be raised without a visible control.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 181860, 105, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control948() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 181965, 10, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSaveAddButton2() As System.Web.UI.WebControls.Button
        Dim __ctrl As System.Web.UI.WebControls.Button = New System.Web.UI.WebControls.Button()
        SaveAddButton2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SaveAddButton2"
        ' Like SaveButton2, it skips validation and is hidden, so the two differ here only in ID
        ' and field.
        __ctrl.CausesValidation = False
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 181975, 108, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control949() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 182083, 10, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlStartTimerButton() As System.Web.UI.WebControls.Button
        Dim __ctrl As System.Web.UI.WebControls.Button = New System.Web.UI.WebControls.Button()
        StartTimerButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "StartTimerButton"
        __ctrl.CausesValidation = False
        ' The empty Text gives the button no caption, which fits that it is also hidden.
        __ctrl.Text = ""
        ' The attribute name is written as "Style"; HTML attribute names are case-insensitive, so
        ' browsers still read it as the style attribute.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 182093, 107, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control950() As System.Web.UI.LiteralControl
        ' This literal ends with four spaces instead of eight, so the markup after it sits one
        ' indentation level out.
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("  " & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 182200, 8, True})
        Return __ctrl
    End Function
End Class
End Namespace

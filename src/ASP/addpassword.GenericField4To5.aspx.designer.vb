Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class passwords_shared_addpassword_aspx
    Inherits Global.passwords_shared_addpassword

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField4Div() As HtmlGenericControl
        Dim control As New HtmlGenericControl("div")
        GenericField4Div = control
        control.ID = "GenericField4Div"
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "padding-bottom: 5px;")
        Dim firstLiteral As LiteralControl = __BuildControl__control332()
        Dim parser As IParserAccessor = control
        parser.AddParsedSubObject(firstLiteral)
        parser.AddParsedSubObject(__BuildControlGenericField4Label())
        parser.AddParsedSubObject(__BuildControlGenericField4_Required())
        parser.AddParsedSubObject(__BuildControl__control334())
        parser.AddParsedSubObject(__BuildControlGenericField4TextDiv())
        parser.AddParsedSubObject(__BuildControl__control337())
        parser.AddParsedSubObject(__BuildControlGenericField4FreeTextDiv())
        parser.AddParsedSubObject(__BuildControl__control340())
        parser.AddParsedSubObject(__BuildControlGenericField4PasswordDiv())
        parser.AddParsedSubObject(__BuildControl__control346())
        parser.AddParsedSubObject(__BuildControlGenericField4SelectDiv())
        parser.AddParsedSubObject(__BuildControl__control349())
        parser.AddParsedSubObject(__BuildControlGenericField4RadioDiv())
        parser.AddParsedSubObject(__BuildControl__control352())
        parser.AddParsedSubObject(__BuildControlGenericField4DateDiv())
        parser.AddParsedSubObject(__BuildControl__control356())
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 86043, 5099, False})
        Return control
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control357() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 91142, 16, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control358() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing=""0"" border=""0"" width=""645px"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top; width: 140px;"">" & vbCrLf & "                            <div style=""width: 140px;"">" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 91229, 272, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField5Label() As Label
        Dim label As New Label()
        GenericField5Label = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "GenericField5Label"
        label.Text = "Generic Field 5"
        Me.__PageInspector_SetTraceData(New Object() {label, Nothing, 91501, 85, False})
        Return label
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control359() As LiteralControl
        Dim literal As New LiteralControl("*")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 91657, 1, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField5_Required() As HtmlGenericControl
        Dim control As New HtmlGenericControl("span")
        GenericField5_Required = control
        control.ID = "GenericField5_Required"
        DirectCast(control, IAttributeAccessor).SetAttribute("class", "requiredField")
        Dim literal As LiteralControl = __BuildControl__control359()
        Dim parser As IParserAccessor = control
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 91586, 79, False})
        Return control
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control360() As LiteralControl
        Dim literal As New LiteralControl("</div>" & vbCrLf & "                        </td>" & vbCrLf & "                        <td style=""vertical-align: top;"">" & vbCrLf & "                            <!-- Text Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 91665, 175, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control361() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 91886, 34, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField5() As TextBox
        Dim textBox As New TextBox()
        GenericField5 = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "GenericField5"
        textBox.Width = New Unit(410.0, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 91920, 75, False})
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control362() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 91995, 30, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField5TextDiv() As HtmlGenericControl
        Dim control As New HtmlGenericControl("div")
        GenericField5TextDiv = control
        control.ID = "GenericField5TextDiv"
        Dim firstLiteral As LiteralControl = __BuildControl__control361()
        Dim parser As IParserAccessor = control
        parser.AddParsedSubObject(firstLiteral)
        parser.AddParsedSubObject(__BuildControlGenericField5())
        parser.AddParsedSubObject(__BuildControl__control362())
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 91840, 191, False})
        Return control
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control363() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Free Text Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 92031, 86, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control364() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 92167, 34, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField5FreeText() As TextBox
        Dim textBox As New TextBox()
        GenericField5FreeText = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "GenericField5FreeText"
        textBox.Width = New Unit(408.0, UnitType.Pixel)
        textBox.Height = New Unit(75.0, UnitType.Pixel)
        textBox.TextMode = TextBoxMode.MultiLine
        textBox.Rows = 5
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 92201, 127, False})
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control365() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 92328, 30, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField5FreeTextDiv() As HtmlGenericControl
        Dim control As New HtmlGenericControl("div")
        GenericField5FreeTextDiv = control
        control.ID = "GenericField5FreeTextDiv"
        Dim firstLiteral As LiteralControl = __BuildControl__control364()
        Dim parser As IParserAccessor = control
        parser.AddParsedSubObject(firstLiteral)
        parser.AddParsedSubObject(__BuildControlGenericField5FreeText())
        parser.AddParsedSubObject(__BuildControl__control365())
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 92117, 247, False})
        Return control
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control366() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Password Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 92364, 85, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control367() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td style=""width: 290px;"">" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 92499, 240, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField5Password() As TextBox
        Dim textBox As New TextBox()
        GenericField5Password = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "GenericField5Password"
        textBox.Width = New Unit(410.0, UnitType.Pixel)
        textBox.TextMode = TextBoxMode.Password
        textBox.CssClass = "floatLeft"
        textBox.AutoCompleteType = AutoCompleteType.Disabled
        DirectCast(textBox, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 92739, 171, False})
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control368() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td>" & vbCrLf & "                                            <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                                <tr>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 92910, 372, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlCopyClipboard7() As HtmlGenericControl
        Dim control As New HtmlGenericControl("div")
        CopyClipboard7 = control
        DirectCast(control, IAttributeAccessor).SetAttribute("class", "multiple")
        control.ID = "CopyClipboard7"
        DirectCast(control, IAttributeAccessor).SetAttribute("passwordvalue", "")
        DirectCast(control, IAttributeAccessor).SetAttribute("title", "Copy to clipboard")
        DirectCast(control, IAttributeAccessor).SetAttribute("clipValue", "")
        DirectCast(control, IAttributeAccessor).SetAttribute("commandargument", "GenericField5Password¿Filler_So_Split_Works_In_Clipboard.min.js")
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "margin-left: 4px; margin-top: 2px;")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 93282, 244, False})
        Return control
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control369() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 93526, 188, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField5VisibilityButton() As ImageButton
        Dim button As New ImageButton()
        GenericField5VisibilityButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "GenericField5VisibilityButton"
        button.ImageUrl = "~/images/zoomin.png"
        button.ToolTip = "Click to toggle password visibility"
        button.TabIndex = 101S
        button.CausesValidation = False
        DirectCast(button, IAttributeAccessor).SetAttribute("Style", "margin-top: 2px; margin-left: 4px;")
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 93714, 229, False})
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control370() As LiteralControl
        Dim literal As New LiteralControl("&nbsp;</td>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 93943, 140, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField5GeneratePasswordButton() As ImageButton
        Dim button As New ImageButton()
        GenericField5GeneratePasswordButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "GenericField5GeneratePasswordButton"
        button.ImageUrl = "~/images/generatepassword.png"
        button.ToolTip = "Click to generate a new password"
        button.TabIndex = 101S
        button.CausesValidation = False
        DirectCast(button, IAttributeAccessor).SetAttribute("Style", "margin-left: 5px;")
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 94083, 225, False})
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control371() As LiteralControl
        Dim literal As New LiteralControl("&nbsp;</td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                            </table>" & vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </table>" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 94308, 282, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField5PasswordDiv() As HtmlGenericControl
        Dim control As New HtmlGenericControl("div")
        GenericField5PasswordDiv = control
        control.ID = "GenericField5PasswordDiv"
        Dim firstLiteral As LiteralControl = __BuildControl__control367()
        Dim parser As IParserAccessor = control
        parser.AddParsedSubObject(firstLiteral)
        parser.AddParsedSubObject(__BuildControlGenericField5Password())
        parser.AddParsedSubObject(__BuildControl__control368())
        parser.AddParsedSubObject(__BuildControlCopyClipboard7())
        parser.AddParsedSubObject(__BuildControl__control369())
        parser.AddParsedSubObject(__BuildControlGenericField5VisibilityButton())
        parser.AddParsedSubObject(__BuildControl__control370())
        parser.AddParsedSubObject(__BuildControlGenericField5GeneratePasswordButton())
        parser.AddParsedSubObject(__BuildControl__control371())
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 92449, 2147, False})
        Return control
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control372() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Select List Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 94596, 88, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control373() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 94732, 34, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField5Select() As Telerik.Web.UI.RadComboBox
        Dim comboBox As New Telerik.Web.UI.RadComboBox()
        GenericField5Select = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "GenericField5Select"
        comboBox.Skin = "Metro"
        comboBox.CausesValidation = False
        comboBox.Width = New Unit(414.0, UnitType.Pixel)
        comboBox.MaxHeight = New Unit(220.0, UnitType.Pixel)
        comboBox.Filter = Telerik.Web.UI.RadComboBoxFilter.Contains
        comboBox.AllowCustomText = False
        comboBox.MarkFirstMatch = False
        comboBox.OnClientFocus = "OnClientFocus"
        comboBox.OnClientItemsRequested = "onItemsRequested"
        comboBox.OnClientDropDownClosing = "onDropDownClosing"
        Me.__PageInspector_SetTraceData(New Object() {comboBox, Nothing, 94766, 455, False})
        Return comboBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control374() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 95221, 30, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField5SelectDiv() As HtmlGenericControl
        Dim control As New HtmlGenericControl("div")
        GenericField5SelectDiv = control
        control.ID = "GenericField5SelectDiv"
        Dim firstLiteral As LiteralControl = __BuildControl__control373()
        Dim parser As IParserAccessor = control
        parser.AddParsedSubObject(firstLiteral)
        parser.AddParsedSubObject(__BuildControlGenericField5Select())
        parser.AddParsedSubObject(__BuildControl__control374())
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 94684, 573, False})
        Return control
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control375() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Radio Buttons Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 95257, 90, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control376() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 95394, 34, True})
        Return literal
    End Function

End Class
End Namespace

Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_shared_addpassword_aspx
    Inherits Global.passwords_shared_addpassword
















    <DebuggerNonUserCode>
    Private Function __BuildControlDescription_Required() As HtmlGenericControl
        Dim control As New HtmlGenericControl("span")
        Description_Required = control
        control.ID = "Description_Required"
        DirectCast(control, IAttributeAccessor).SetAttribute("class", "requiredField")
        Dim literal As LiteralControl = __BuildControl__control250()
        Dim parser As IParserAccessor = control
        parser.AddParsedSubObject(literal)
        Dim traceData As Object() = {control, Nothing, 70400, 77, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control251() As LiteralControl
        Dim literal As New LiteralControl("</div>" & vbCrLf & "                <div style=""float: left;"">")
        Dim traceData As Object() = {literal, Nothing, 70477, 50, True}
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlDescription() As TextBox
        Dim textBox As New TextBox()
        Description = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "Description"
        textBox.Width = New Unit(410.0, UnitType.Pixel)
        textBox.MaxLength = 255
        Dim traceData As Object() = {textBox, Nothing, 70527, 89, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control252() As LiteralControl
        Dim literal As New LiteralControl("</div>" & vbCrLf & "            ")
        Dim traceData As Object() = {literal, Nothing, 70616, 20, True}
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlDescriptionDiv() As HtmlGenericControl
        Dim control As New HtmlGenericControl("div")
        DescriptionDiv = control
        control.ID = "DescriptionDiv"
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "height: 30px;")
        Dim openingLiteral As LiteralControl = __BuildControl__control249()
        Dim parser As IParserAccessor = control
        parser.AddParsedSubObject(openingLiteral)
        Dim label As Label = __BuildControlLabel10()
        parser.AddParsedSubObject(label)
        Dim requiredSpan As HtmlGenericControl = __BuildControlDescription_Required()
        parser.AddParsedSubObject(requiredSpan)
        Dim middleLiteral As LiteralControl = __BuildControl__control251()
        parser.AddParsedSubObject(middleLiteral)
        Dim textBox As TextBox = __BuildControlDescription()
        parser.AddParsedSubObject(textBox)
        Dim closingLiteral As LiteralControl = __BuildControl__control252()
        parser.AddParsedSubObject(closingLiteral)
        Dim traceData As Object() = {control, Nothing, 70210, 432, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control253() As LiteralControl
        Dim literal As New LiteralControl("    " & vbCrLf & "                        " & vbCrLf & "            ")
        Dim traceData As Object() = {literal, Nothing, 70642, 44, True}
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control254() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing=""0"" border=""0"" width=""645px"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top; width: 140px;"">" & vbCrLf & "                            <div style=""width: 140px;"">" & vbCrLf & "                                ")
        Dim traceData As Object() = {literal, Nothing, 70757, 272, True}
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField1Label() As Label
        Dim label As New Label()
        GenericField1Label = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "GenericField1Label"
        label.Text = "Generic Field 1"
        Dim traceData As Object() = {label, Nothing, 71029, 85, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return label
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control255() As LiteralControl
        Dim literal As New LiteralControl("*")
        Dim traceData As Object() = {literal, Nothing, 71185, 1, True}
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField1_Required() As HtmlGenericControl
        Dim control As New HtmlGenericControl("span")
        GenericField1_Required = control
        control.ID = "GenericField1_Required"
        DirectCast(control, IAttributeAccessor).SetAttribute("class", "requiredField")
        Dim literal As LiteralControl = __BuildControl__control255()
        Dim parser As IParserAccessor = control
        parser.AddParsedSubObject(literal)
        Dim traceData As Object() = {control, Nothing, 71114, 79, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control256() As LiteralControl
        Dim literal As New LiteralControl("</div>" & vbCrLf & "                        </td>" & vbCrLf & "                        <td style=""vertical-align: top;"">" & vbCrLf & "                            <!-- Text Field -->" & vbCrLf & "                            ")
        Dim traceData As Object() = {literal, Nothing, 71193, 175, True}
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control257() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                ")
        Dim traceData As Object() = {literal, Nothing, 71414, 34, True}
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField1() As TextBox
        Dim textBox As New TextBox()
        GenericField1 = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "GenericField1"
        textBox.Width = New Unit(410.0, UnitType.Pixel)
        Dim traceData As Object() = {textBox, Nothing, 71448, 75, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control258() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                            ")
        Dim traceData As Object() = {literal, Nothing, 71523, 30, True}
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField1TextDiv() As HtmlGenericControl
        Dim control As New HtmlGenericControl("div")
        GenericField1TextDiv = control
        control.ID = "GenericField1TextDiv"
        Dim openingLiteral As LiteralControl = __BuildControl__control257()
        Dim parser As IParserAccessor = control
        parser.AddParsedSubObject(openingLiteral)
        Dim textBox As TextBox = __BuildControlGenericField1()
        parser.AddParsedSubObject(textBox)
        Dim closingLiteral As LiteralControl = __BuildControl__control258()
        parser.AddParsedSubObject(closingLiteral)
        Dim traceData As Object() = {control, Nothing, 71368, 191, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control259() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Free Text Field -->" & vbCrLf & "                            ")
        Dim traceData As Object() = {literal, Nothing, 71559, 86, True}
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control260() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                ")
        Dim traceData As Object() = {literal, Nothing, 71695, 34, True}
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField1FreeText() As TextBox
        Dim textBox As New TextBox()
        GenericField1FreeText = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "GenericField1FreeText"
        textBox.Width = New Unit(408.0, UnitType.Pixel)
        textBox.Height = New Unit(75.0, UnitType.Pixel)
        textBox.TextMode = TextBoxMode.MultiLine
        textBox.Rows = 5
        Dim traceData As Object() = {textBox, Nothing, 71729, 127, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control261() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                            ")
        Dim traceData As Object() = {literal, Nothing, 71856, 30, True}
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField1FreeTextDiv() As HtmlGenericControl
        Dim control As New HtmlGenericControl("div")
        GenericField1FreeTextDiv = control
        control.ID = "GenericField1FreeTextDiv"
        Dim openingLiteral As LiteralControl = __BuildControl__control260()
        Dim parser As IParserAccessor = control
        parser.AddParsedSubObject(openingLiteral)
        Dim textBox As TextBox = __BuildControlGenericField1FreeText()
        parser.AddParsedSubObject(textBox)
        Dim closingLiteral As LiteralControl = __BuildControl__control261()
        parser.AddParsedSubObject(closingLiteral)
        Dim traceData As Object() = {control, Nothing, 71645, 247, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control262() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Password Field -->" & vbCrLf & "                            ")
        Dim traceData As Object() = {literal, Nothing, 71892, 85, True}
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control263() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td style=""width: 290px;"">" & vbCrLf & "                                            ")
        Dim traceData As Object() = {literal, Nothing, 72027, 240, True}
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField1Password() As TextBox
        Dim textBox As New TextBox()
        GenericField1Password = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "GenericField1Password"
        textBox.Width = New Unit(410.0, UnitType.Pixel)
        textBox.TextMode = TextBoxMode.Password
        textBox.CssClass = "floatLeft"
        textBox.AutoCompleteType = AutoCompleteType.Disabled
        DirectCast(textBox, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Dim traceData As Object() = {textBox, Nothing, 72267, 171, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control264() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td>" & vbCrLf & "                                            <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                                <tr>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")
        Dim traceData As Object() = {literal, Nothing, 72438, 372, True}
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlCopyClipboard3() As HtmlGenericControl
        Dim control As New HtmlGenericControl("div")
        CopyClipboard3 = control
        DirectCast(control, IAttributeAccessor).SetAttribute("class", "multiple")
        control.ID = "CopyClipboard3"
        DirectCast(control, IAttributeAccessor).SetAttribute("passwordvalue", "")
        DirectCast(control, IAttributeAccessor).SetAttribute("title", "Copy to clipboard")
        DirectCast(control, IAttributeAccessor).SetAttribute("clipValue", "")
        DirectCast(control, IAttributeAccessor).SetAttribute("commandargument", "GenericField1Password¿Filler_So_Split_Works_In_Clipboard.min.js")
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "margin-left: 4px; margin-top: 2px;")
        Dim traceData As Object() = {control, Nothing, 72810, 244, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control265() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")
        Dim traceData As Object() = {literal, Nothing, 73054, 188, True}
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField1VisibilityButton() As ImageButton
        Dim button As New ImageButton()
        GenericField1VisibilityButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "GenericField1VisibilityButton"
        button.ImageUrl = "~/images/zoomin.png"
        button.ToolTip = "Click to toggle password visibility"
        button.TabIndex = 101S
        button.CausesValidation = False
        DirectCast(button, IAttributeAccessor).SetAttribute("Style", "margin-top: 2px; margin-left: 4px;")
        Dim traceData As Object() = {button, Nothing, 73242, 229, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control266() As LiteralControl
        Dim literal As New LiteralControl("&nbsp;</td>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")
        Dim traceData As Object() = {literal, Nothing, 73471, 140, True}
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField1GeneratePasswordButton() As ImageButton
        Dim button As New ImageButton()
        GenericField1GeneratePasswordButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "GenericField1GeneratePasswordButton"
        button.ImageUrl = "~/images/generatepassword.png"
        button.ToolTip = "Click to generate a new password"
        button.TabIndex = 101S
        button.CausesValidation = False
        DirectCast(button, IAttributeAccessor).SetAttribute("Style", "margin-left: 5px;")
        Dim traceData As Object() = {button, Nothing, 73611, 225, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control267() As LiteralControl
        Dim literal As New LiteralControl("&nbsp;</td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                            </table>" & vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </table>" & vbCrLf & "                            ")
        Dim traceData As Object() = {literal, Nothing, 73836, 282, True}
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField1PasswordDiv() As HtmlGenericControl
        Dim control As New HtmlGenericControl("div")
        GenericField1PasswordDiv = control
        control.ID = "GenericField1PasswordDiv"
        Dim tableStartLiteral As LiteralControl = __BuildControl__control263()
        Dim parser As IParserAccessor = control
        parser.AddParsedSubObject(tableStartLiteral)
        Dim passwordBox As TextBox = __BuildControlGenericField1Password()
        parser.AddParsedSubObject(passwordBox)
        Dim innerTableLiteral As LiteralControl = __BuildControl__control264()
        parser.AddParsedSubObject(innerTableLiteral)
        Dim copyClipboard As HtmlGenericControl = __BuildControlCopyClipboard3()
        parser.AddParsedSubObject(copyClipboard)
        Dim visibilityCellLiteral As LiteralControl = __BuildControl__control265()
        parser.AddParsedSubObject(visibilityCellLiteral)
        Dim visibilityButton As ImageButton = __BuildControlGenericField1VisibilityButton()
        parser.AddParsedSubObject(visibilityButton)
        Dim generateCellLiteral As LiteralControl = __BuildControl__control266()
        parser.AddParsedSubObject(generateCellLiteral)
        Dim generateButton As ImageButton = __BuildControlGenericField1GeneratePasswordButton()
        parser.AddParsedSubObject(generateButton)
        Dim tableEndLiteral As LiteralControl = __BuildControl__control267()
        parser.AddParsedSubObject(tableEndLiteral)
        Dim traceData As Object() = {control, Nothing, 71977, 2147, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control268() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Select List Field -->" & vbCrLf & "                            ")
        Dim traceData As Object() = {literal, Nothing, 74124, 88, True}
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control269() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                ")
        Dim traceData As Object() = {literal, Nothing, 74260, 34, True}
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField1Select() As RadComboBox
        Dim comboBox As New RadComboBox()
        GenericField1Select = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "GenericField1Select"
        comboBox.Skin = "Metro"
        comboBox.CausesValidation = False
        comboBox.Width = New Unit(414.0, UnitType.Pixel)
        comboBox.MaxHeight = New Unit(220.0, UnitType.Pixel)
        comboBox.Filter = RadComboBoxFilter.Contains
        comboBox.AllowCustomText = False
        comboBox.MarkFirstMatch = False
        comboBox.OnClientFocus = "OnClientFocus"
        comboBox.OnClientItemsRequested = "onItemsRequested"
        comboBox.OnClientDropDownClosing = "onDropDownClosing"
        Dim traceData As Object() = {comboBox, Nothing, 74294, 455, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return comboBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control270() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                            ")
        Dim traceData As Object() = {literal, Nothing, 74749, 30, True}
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField1SelectDiv() As HtmlGenericControl
        Dim control As New HtmlGenericControl("div")
        GenericField1SelectDiv = control
        control.ID = "GenericField1SelectDiv"
        Dim openingLiteral As LiteralControl = __BuildControl__control269()
        Dim parser As IParserAccessor = control
        parser.AddParsedSubObject(openingLiteral)
        Dim comboBox As RadComboBox = __BuildControlGenericField1Select()
        parser.AddParsedSubObject(comboBox)
        Dim closingLiteral As LiteralControl = __BuildControl__control270()
        parser.AddParsedSubObject(closingLiteral)
        Dim traceData As Object() = {control, Nothing, 74212, 573, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return control
    End Function

End Class
End Namespace

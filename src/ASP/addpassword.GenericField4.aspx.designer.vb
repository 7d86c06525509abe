Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class passwords_shared_addpassword_aspx
    Inherits Global.passwords_shared_addpassword

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField4() As TextBox
        Dim textBox As New TextBox()
        GenericField4 = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "GenericField4"
        textBox.Width = New Unit(410.0, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 86805, 75, False})
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control336() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 86880, 30, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField4TextDiv() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        GenericField4TextDiv = div
        div.ID = "GenericField4TextDiv"
        Dim openingLiteral As LiteralControl = __BuildControl__control335()
        Dim fieldTextBox As TextBox
        Dim closingLiteral As LiteralControl
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(openingLiteral)
        fieldTextBox = __BuildControlGenericField4()
        parser.AddParsedSubObject(fieldTextBox)
        closingLiteral = __BuildControl__control336()
        parser.AddParsedSubObject(closingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 86725, 191, False})
        Return div
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control337() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Free Text Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 86916, 86, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control338() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 87052, 34, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField4FreeText() As TextBox
        Dim textBox As New TextBox()
        GenericField4FreeText = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "GenericField4FreeText"
        textBox.Width = New Unit(408.0, UnitType.Pixel)
        textBox.Height = New Unit(75.0, UnitType.Pixel)
        textBox.TextMode = TextBoxMode.MultiLine
        textBox.Rows = 5
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 87086, 127, False})
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control339() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 87213, 30, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField4FreeTextDiv() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        GenericField4FreeTextDiv = div
        div.ID = "GenericField4FreeTextDiv"
        Dim openingLiteral As LiteralControl = __BuildControl__control338()
        Dim freeTextBox As TextBox
        Dim closingLiteral As LiteralControl
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(openingLiteral)
        freeTextBox = __BuildControlGenericField4FreeText()
        parser.AddParsedSubObject(freeTextBox)
        closingLiteral = __BuildControl__control339()
        parser.AddParsedSubObject(closingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 87002, 247, False})
        Return div
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control340() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Password Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 87249, 85, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control341() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td style=""width: 290px;"">" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 87384, 240, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField4Password() As TextBox
        Dim textBox As New TextBox()
        GenericField4Password = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "GenericField4Password"
        textBox.Width = New Unit(410.0, UnitType.Pixel)
        textBox.TextMode = TextBoxMode.Password
        textBox.CssClass = "floatLeft"
        textBox.AutoCompleteType = AutoCompleteType.Disabled
        DirectCast(textBox, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 87624, 171, False})
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control342() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td>" & vbCrLf & "                                            <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                                <tr>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 87795, 372, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlCopyClipboard6() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        CopyClipboard6 = div
        DirectCast(div, IAttributeAccessor).SetAttribute("class", "multiple")
        div.ID = "CopyClipboard6"
        DirectCast(div, IAttributeAccessor).SetAttribute("passwordvalue", "")
        DirectCast(div, IAttributeAccessor).SetAttribute("title", "Copy to clipboard")
        DirectCast(div, IAttributeAccessor).SetAttribute("clipValue", "")
        DirectCast(div, IAttributeAccessor).SetAttribute("commandargument", "GenericField4Password¿Filler_So_Split_Works_In_Clipboard.min.js")
        DirectCast(div, IAttributeAccessor).SetAttribute("style", "margin-left: 4px; margin-top: 2px;")
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 88167, 244, False})
        Return div
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control343() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 88411, 188, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField4VisibilityButton() As ImageButton
        Dim button As New ImageButton()
        GenericField4VisibilityButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "GenericField4VisibilityButton"
        button.ImageUrl = "~/images/zoomin.png"
        button.ToolTip = "Click to toggle password visibility"
        button.TabIndex = 101S
        button.CausesValidation = False
        DirectCast(button, IAttributeAccessor).SetAttribute("Style", "margin-top: 2px; margin-left: 4px;")
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 88599, 229, False})
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control344() As LiteralControl
        Dim literal As New LiteralControl("&nbsp;</td>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 88828, 140, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField4GeneratePasswordButton() As ImageButton
        Dim button As New ImageButton()
        GenericField4GeneratePasswordButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "GenericField4GeneratePasswordButton"
        button.ImageUrl = "~/images/generatepassword.png"
        button.ToolTip = "Click to generate a new password"
        button.TabIndex = 101S
        button.CausesValidation = False
        DirectCast(button, IAttributeAccessor).SetAttribute("Style", "margin-left: 5px;")
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 88968, 225, False})
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control345() As LiteralControl
        Dim literal As New LiteralControl("&nbsp;</td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                            </table>" & vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </table>" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 89193, 282, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField4PasswordDiv() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        GenericField4PasswordDiv = div
        div.ID = "GenericField4PasswordDiv"
        Dim tableStartLiteral As LiteralControl = __BuildControl__control341()
        Dim passwordTextBox As TextBox
        Dim clipboardCellLiteral As LiteralControl
        Dim copyClipboardDiv As HtmlGenericControl
        Dim visibilityCellLiteral As LiteralControl
        Dim visibilityButton As ImageButton
        Dim generateCellLiteral As LiteralControl
        Dim generateButton As ImageButton
        Dim tableEndLiteral As LiteralControl
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(tableStartLiteral)
        passwordTextBox = __BuildControlGenericField4Password()
        parser.AddParsedSubObject(passwordTextBox)
        clipboardCellLiteral = __BuildControl__control342()
        parser.AddParsedSubObject(clipboardCellLiteral)
        copyClipboardDiv = __BuildControlCopyClipboard6()
        parser.AddParsedSubObject(copyClipboardDiv)
        visibilityCellLiteral = __BuildControl__control343()
        parser.AddParsedSubObject(visibilityCellLiteral)
        visibilityButton = __BuildControlGenericField4VisibilityButton()
        parser.AddParsedSubObject(visibilityButton)
        generateCellLiteral = __BuildControl__control344()
        parser.AddParsedSubObject(generateCellLiteral)
        generateButton = __BuildControlGenericField4GeneratePasswordButton()
        parser.AddParsedSubObject(generateButton)
        tableEndLiteral = __BuildControl__control345()
        parser.AddParsedSubObject(tableEndLiteral)
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 87334, 2147, False})
        Return div
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control346() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Select List Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 89481, 88, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control347() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 89617, 34, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField4Select() As Telerik.Web.UI.RadComboBox
        Dim comboBox As New Telerik.Web.UI.RadComboBox()
        GenericField4Select = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "GenericField4Select"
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
        Me.__PageInspector_SetTraceData(New Object() {comboBox, Nothing, 89651, 455, False})
        Return comboBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control348() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 90106, 30, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField4SelectDiv() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        GenericField4SelectDiv = div
        div.ID = "GenericField4SelectDiv"
        Dim openingLiteral As LiteralControl = __BuildControl__control347()
        Dim selectComboBox As Telerik.Web.UI.RadComboBox
        Dim closingLiteral As LiteralControl
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(openingLiteral)
        selectComboBox = __BuildControlGenericField4Select()
        parser.AddParsedSubObject(selectComboBox)
        closingLiteral = __BuildControl__control348()
        parser.AddParsedSubObject(closingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 89569, 573, False})
        Return div
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control349() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Radio Buttons Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 90142, 90, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control350() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 90279, 34, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField4Radio() As RadioButtonList
        Dim radioList As New RadioButtonList()
        GenericField4Radio = radioList
        radioList.ApplyStyleSheetSkin(Me)
        radioList.ID = "GenericField4Radio"
        radioList.RepeatDirection = RepeatDirection.Horizontal
        radioList.RepeatLayout = RepeatLayout.Flow
        radioList.Width = New Unit(410.0, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 90313, 177, False})
        Return radioList
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control351() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 90490, 30, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField4RadioDiv() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        GenericField4RadioDiv = div
        div.ID = "GenericField4RadioDiv"
        Dim openingLiteral As LiteralControl = __BuildControl__control350()
        Dim radioList As RadioButtonList
        Dim closingLiteral As LiteralControl
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(openingLiteral)
        radioList = __BuildControlGenericField4Radio()
        parser.AddParsedSubObject(radioList)
        closingLiteral = __BuildControl__control351()
        parser.AddParsedSubObject(closingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 90232, 294, False})
        Return div
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control352() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Date Picker Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 90526, 88, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control353() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 90682, 34, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control354(ByVal dateInput As Telerik.Web.UI.RadDateInput)
        dateInput.ID = "GenericField4DateDateInput"
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField4Date() As Telerik.Web.UI.RadDatePicker
        Dim datePicker As New Telerik.Web.UI.RadDatePicker()
        GenericField4Date = datePicker
        datePicker.ApplyStyleSheetSkin(Me)
        datePicker.ID = "GenericField4Date"
        DirectCast(datePicker, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        datePicker.Width = New Unit(440.0, UnitType.Pixel)
        datePicker.Skin = "Metro"
        __BuildControl__control354(datePicker.DateInput)
        Me.__PageInspector_SetTraceData(New Object() {datePicker, Nothing, 90716, 286, False})
        Return datePicker
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control355() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 91002, 30, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField4DateDiv() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        GenericField4DateDiv = div
        div.ID = "GenericField4DateDiv"
        DirectCast(div, IAttributeAccessor).SetAttribute("style", "width: 440px;")
        Dim openingLiteral As LiteralControl = __BuildControl__control353()
        Dim datePicker As Telerik.Web.UI.RadDatePicker
        Dim closingLiteral As LiteralControl
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(openingLiteral)
        datePicker = __BuildControlGenericField4Date()
        parser.AddParsedSubObject(datePicker)
        closingLiteral = __BuildControl__control355()
        parser.AddParsedSubObject(closingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 90614, 424, False})
        Return div
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control356() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 91038, 98, True})
        Return literal
    End Function

End Class
End Namespace

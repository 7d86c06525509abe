Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class passwords_shared_addpassword_aspx
    Inherits Global.passwords_shared_addpassword

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField8Div() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        GenericField8Div = ctrl
        ctrl.ID = "GenericField8Div"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-bottom: 5px;")
        Dim literal436 As LiteralControl = __BuildControl__control436()
        Dim literal450 As LiteralControl
        Dim selectDiv As HtmlGenericControl
        Dim literal453 As LiteralControl
        Dim radioDiv As HtmlGenericControl
        Dim literal456 As LiteralControl
        Dim dateDiv As HtmlGenericControl
        Dim literal460 As LiteralControl
        Dim fieldLabel As Label
        Dim required As HtmlGenericControl
        Dim literal438 As LiteralControl
        Dim textDiv As HtmlGenericControl
        Dim literal441 As LiteralControl
        Dim freeTextDiv As HtmlGenericControl
        Dim literal444 As LiteralControl
        Dim passwordDiv As HtmlGenericControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literal436)
        fieldLabel = __BuildControlGenericField8Label()
        parser.AddParsedSubObject(fieldLabel)
        required = __BuildControlGenericField8_Required()
        parser.AddParsedSubObject(required)
        literal438 = __BuildControl__control438()
        parser.AddParsedSubObject(literal438)
        textDiv = __BuildControlGenericField8TextDiv()
        parser.AddParsedSubObject(textDiv)
        literal441 = __BuildControl__control441()
        parser.AddParsedSubObject(literal441)
        freeTextDiv = __BuildControlGenericField8FreeTextDiv()
        parser.AddParsedSubObject(freeTextDiv)
        literal444 = __BuildControl__control444()
        parser.AddParsedSubObject(literal444)
        passwordDiv = __BuildControlGenericField8PasswordDiv()
        parser.AddParsedSubObject(passwordDiv)
        literal450 = __BuildControl__control450()
        parser.AddParsedSubObject(literal450)
        selectDiv = __BuildControlGenericField8SelectDiv()
        parser.AddParsedSubObject(selectDiv)
        literal453 = __BuildControl__control453()
        parser.AddParsedSubObject(literal453)
        radioDiv = __BuildControlGenericField8RadioDiv()
        parser.AddParsedSubObject(radioDiv)
        literal456 = __BuildControl__control456()
        parser.AddParsedSubObject(literal456)
        dateDiv = __BuildControlGenericField8DateDiv()
        parser.AddParsedSubObject(dateDiv)
        literal460 = __BuildControl__control460()
        parser.AddParsedSubObject(literal460)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 106503, 5100, False})
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control461() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 111603, 16, True})
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control462() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing=""0"" border=""0"" width=""645px"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top; width: 140px;"">" & vbCrLf & "                            <div style=""width: 140px;"">" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 111690, 272, True})
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField9Label() As Label
        Dim result As Label
        Dim ctrl As New Label()
        GenericField9Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9Label"
        ctrl.Text = "Generic Field 9"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 111962, 85, False})
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control463() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As New LiteralControl("*")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 112118, 1, True})
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField9_Required() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("span")
        GenericField9_Required = ctrl
        ctrl.ID = "GenericField9_Required"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "requiredField")
        Dim literal As LiteralControl = __BuildControl__control463()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 112047, 79, False})
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control464() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As New LiteralControl("</div>" & vbCrLf & "                        </td>" & vbCrLf & "                        <td style=""vertical-align: top;"">" & vbCrLf & "                            <!-- Text Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 112126, 175, True})
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control465() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 112347, 34, True})
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField9() As TextBox
        Dim result As TextBox
        Dim ctrl As New TextBox()
        GenericField9 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9"
        ctrl.Width = New Unit(410.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 112381, 75, False})
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control466() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 112456, 30, True})
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField9TextDiv() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        GenericField9TextDiv = ctrl
        ctrl.ID = "GenericField9TextDiv"
        Dim literalBefore As LiteralControl = __BuildControl__control465()
        Dim textBox As TextBox
        Dim literalAfter As LiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literalBefore)
        textBox = __BuildControlGenericField9()
        parser.AddParsedSubObject(textBox)
        literalAfter = __BuildControl__control466()
        parser.AddParsedSubObject(literalAfter)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 112301, 191, False})
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control467() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Free Text Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 112492, 86, True})
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control468() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 112628, 34, True})
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField9FreeText() As TextBox
        Dim result As TextBox
        Dim ctrl As New TextBox()
        GenericField9FreeText = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9FreeText"
        ctrl.Width = New Unit(408.0R, UnitType.Pixel)
        ctrl.Height = New Unit(75.0R, UnitType.Pixel)
        ctrl.TextMode = TextBoxMode.MultiLine
        ctrl.Rows = 5
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 112662, 127, False})
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control469() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 112789, 30, True})
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField9FreeTextDiv() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        GenericField9FreeTextDiv = ctrl
        ctrl.ID = "GenericField9FreeTextDiv"
        Dim literalBefore As LiteralControl = __BuildControl__control468()
        Dim textBox As TextBox
        Dim literalAfter As LiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literalBefore)
        textBox = __BuildControlGenericField9FreeText()
        parser.AddParsedSubObject(textBox)
        literalAfter = __BuildControl__control469()
        parser.AddParsedSubObject(literalAfter)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 112578, 247, False})
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control470() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Password Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 112825, 85, True})
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control471() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td style=""width: 290px;"">" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 112960, 240, True})
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField9Password() As TextBox
        Dim result As TextBox
        Dim ctrl As New TextBox()
        GenericField9Password = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9Password"
        ctrl.Width = New Unit(410.0R, UnitType.Pixel)
        ctrl.TextMode = TextBoxMode.Password
        ctrl.CssClass = "floatLeft"
        ctrl.AutoCompleteType = AutoCompleteType.Disabled
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 113200, 171, False})
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control472() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td>" & vbCrLf & "                                            <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                                <tr>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 113371, 372, True})
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlCopyClipboard11() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        CopyClipboard11 = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "multiple")
        ctrl.ID = "CopyClipboard11"
        CType(ctrl, IAttributeAccessor).SetAttribute("passwordvalue", "")
        CType(ctrl, IAttributeAccessor).SetAttribute("title", "Copy to clipboard")
        CType(ctrl, IAttributeAccessor).SetAttribute("clipValue", "")
        CType(ctrl, IAttributeAccessor).SetAttribute("commandargument", "GenericField9Password¿Filler_So_Split_Works_In_Clipboard.min.js")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left: 4px; margin-top: 2px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 113743, 245, False})
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control473() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 113988, 188, True})
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField9VisibilityButton() As ImageButton
        Dim result As ImageButton
        Dim ctrl As New ImageButton()
        GenericField9VisibilityButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9VisibilityButton"
        ctrl.ImageUrl = "~/images/zoomin.png"
        ctrl.ToolTip = "Click to toggle password visibility"
        ctrl.TabIndex = CShort(101)
        ctrl.CausesValidation = False
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "margin-top: 2px; margin-left: 4px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 114176, 229, False})
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control474() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As New LiteralControl("&nbsp;</td>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 114405, 140, True})
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField9GeneratePasswordButton() As ImageButton
        Dim result As ImageButton
        Dim ctrl As New ImageButton()
        GenericField9GeneratePasswordButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9GeneratePasswordButton"
        ctrl.ImageUrl = "~/images/generatepassword.png"
        ctrl.ToolTip = "Click to generate a new password"
        ctrl.TabIndex = CShort(101)
        ctrl.CausesValidation = False
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "margin-left: 5px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 114545, 225, False})
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control475() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As New LiteralControl("&nbsp;</td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                            </table>" & vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </table>" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 114770, 282, True})
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField9PasswordDiv() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        GenericField9PasswordDiv = ctrl
        ctrl.ID = "GenericField9PasswordDiv"
        Dim literal471 As LiteralControl = __BuildControl__control471()
        Dim passwordBox As TextBox
        Dim literal472 As LiteralControl
        Dim copyClipboard As HtmlGenericControl
        Dim literal473 As LiteralControl
        Dim visibilityButton As ImageButton
        Dim literal474 As LiteralControl
        Dim generateButton As ImageButton
        Dim literal475 As LiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literal471)
        passwordBox = __BuildControlGenericField9Password()
        parser.AddParsedSubObject(passwordBox)
        literal472 = __BuildControl__control472()
        parser.AddParsedSubObject(literal472)
        copyClipboard = __BuildControlCopyClipboard11()
        parser.AddParsedSubObject(copyClipboard)
        literal473 = __BuildControl__control473()
        parser.AddParsedSubObject(literal473)
        visibilityButton = __BuildControlGenericField9VisibilityButton()
        parser.AddParsedSubObject(visibilityButton)
        literal474 = __BuildControl__control474()
        parser.AddParsedSubObject(literal474)
        generateButton = __BuildControlGenericField9GeneratePasswordButton()
        parser.AddParsedSubObject(generateButton)
        literal475 = __BuildControl__control475()
        parser.AddParsedSubObject(literal475)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 112910, 2148, False})
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control476() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Select List Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 115058, 88, True})
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control477() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 115194, 34, True})
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField9Select() As Global.Telerik.Web.UI.RadComboBox
        Dim result As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBox()
        GenericField9Select = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9Select"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Unit(414.0R, UnitType.Pixel)
        ctrl.MaxHeight = New Unit(220.0R, UnitType.Pixel)
        ctrl.Filter = Global.Telerik.Web.UI.RadComboBoxFilter.Contains
        ctrl.AllowCustomText = False
        ctrl.MarkFirstMatch = False
        ctrl.OnClientFocus = "OnClientFocus"
        ctrl.OnClientItemsRequested = "onItemsRequested"
        ctrl.OnClientDropDownClosing = "onDropDownClosing"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 115228, 455, False})
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control478() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 115683, 30, True})
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGenericField9SelectDiv() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        GenericField9SelectDiv = ctrl
        ctrl.ID = "GenericField9SelectDiv"
        Dim literalBefore As LiteralControl = __BuildControl__control477()
        Dim comboBox As Global.Telerik.Web.UI.RadComboBox
        Dim literalAfter As LiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literalBefore)
        comboBox = __BuildControlGenericField9Select()
        parser.AddParsedSubObject(comboBox)
        literalAfter = __BuildControl__control478()
        parser.AddParsedSubObject(literalAfter)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 115146, 573, False})
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control479() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Radio Buttons Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 115719, 90, True})
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control480() As LiteralControl
        Dim result As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 115856, 34, True})
        result = ctrl
        Return result
    End Function

End Class
End Namespace

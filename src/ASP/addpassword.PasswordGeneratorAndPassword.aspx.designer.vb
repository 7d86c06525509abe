Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP

    Partial Public Class passwords_shared_addpassword_aspx
        Inherits Global.passwords_shared_addpassword

        <DebuggerNonUserCode()>
        Private Function __BuildControlExpiryDateDiv() As HtmlGenericControl
            Dim control As New HtmlGenericControl("div")
            ExpiryDateDiv = control
            control.ID = "ExpiryDateDiv"
            DirectCast(control, IAttributeAccessor).SetAttribute("style", "height: 30px;")
            Dim literal As LiteralControl = __BuildControl__control519()
            Dim parser As IParserAccessor = control
            parser.AddParsedSubObject(literal)
            parser.AddParsedSubObject(__BuildControlLabel18())
            parser.AddParsedSubObject(__BuildControlExpiryDate_Required())
            parser.AddParsedSubObject(__BuildControl__control521())
            parser.AddParsedSubObject(__BuildControlRaddatepicker1())
            parser.AddParsedSubObject(__BuildControl__control523())
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 122280, 634, False})
            Return control
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control524() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 122914, 16, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlline1() As HtmlGenericControl
            Dim control As New HtmlGenericControl("div")
            line1 = control
            control.ID = "line1"
            DirectCast(control, IAttributeAccessor).SetAttribute("class", "line")
            DirectCast(control, IAttributeAccessor).SetAttribute("style", "width: 610px; position: relative; margin-top: 5px; margin-bottom: 5px;")
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 122930, 129, False})
            Return control
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control525() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 123059, 16, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control526() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "             ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 123131, 17, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control527() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                <div style=""float: left; width: 140px;"">")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 123216, 58, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel9() As Label
            Dim control As New Label()
            Label9 = control
            control.ApplyStyleSheetSkin(Me)
            control.ID = "Label9"
            control.Text = "Password Generator"
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 123274, 76, False})
            Return control
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control528() As LiteralControl
            Dim literal As New LiteralControl("</div>" & vbCrLf & "                <div style=""float: left;"">" & vbCrLf & "                    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 123350, 72, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPasswordGeneratorComboBox() As Global.Telerik.Web.UI.RadComboBox
            Dim control As New Global.Telerik.Web.UI.RadComboBox()
            PasswordGeneratorComboBox = control
            control.ApplyStyleSheetSkin(Me)
            control.ID = "PasswordGeneratorComboBox"
            control.Skin = "Metro"
            control.Width = New Unit(414.0R, UnitType.Pixel)
            control.AutoPostBack = True
            control.CausesValidation = False
            control.MaxHeight = New Unit(220.0R, UnitType.Pixel)
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 123422, 266, False})
            Return control
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control529() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                </div>" & vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 123688, 38, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPasswordGeneratorDiv() As HtmlGenericControl
            Dim control As New HtmlGenericControl("div")
            PasswordGeneratorDiv = control
            control.ID = "PasswordGeneratorDiv"
            DirectCast(control, IAttributeAccessor).SetAttribute("style", "height: 27px;")
            Dim literal As LiteralControl = __BuildControl__control527()
            Dim parser As IParserAccessor = control
            parser.AddParsedSubObject(literal)
            parser.AddParsedSubObject(__BuildControlLabel9())
            parser.AddParsedSubObject(__BuildControl__control528())
            parser.AddParsedSubObject(__BuildControlPasswordGeneratorComboBox())
            parser.AddParsedSubObject(__BuildControl__control529())
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 123148, 584, False})
            Return control
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control530() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 123732, 16, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control531() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing=""0"" border=""0"" width=""695px"">" & vbCrLf & "                    <tr>" & vbCrLf & "                    <td style=""width: 140px;"">" & vbCrLf & "                        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 123807, 182, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel17() As Label
            Dim control As New Label()
            Label17 = control
            control.ApplyStyleSheetSkin(Me)
            control.ID = "Label17"
            control.Text = "Password"
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 123989, 67, False})
            Return control
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control532() As LiteralControl
            Dim literal As New LiteralControl("*")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 124122, 1, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPassword_Required() As HtmlGenericControl
            Dim control As New HtmlGenericControl("span")
            Password_Required = control
            control.ID = "Password_Required"
            DirectCast(control, IAttributeAccessor).SetAttribute("class", "requiredField")
            Dim literal As LiteralControl = __BuildControl__control532()
            Dim parser As IParserAccessor = control
            parser.AddParsedSubObject(literal)
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 124056, 74, False})
            Return control
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control533() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td style=""width: 410px;"">" & vbCrLf & "                        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 124130, 101, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPassword() As TextBox
            Dim control As New TextBox()
            Password = control
            control.ApplyStyleSheetSkin(Me)
            control.ID = "Password"
            control.Width = New Unit(410.0R, UnitType.Pixel)
            control.TextMode = TextBoxMode.SingleLine
            control.CssClass = "floatLeft"
            control.AutoCompleteType = AutoCompleteType.Disabled
            DirectCast(control, IAttributeAccessor).SetAttribute("autocomplete", "off")
            DirectCast(control, IAttributeAccessor).SetAttribute("onkeyup", "BeginPasswordCheckCompliance();")
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 124231, 202, False})
            Return control
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control534() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td>" & vbCrLf & "                        <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td>")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 124433, 193, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCopyClipboard() As HtmlGenericControl
            Dim control As New HtmlGenericControl("div")
            CopyClipboard = control
            DirectCast(control, IAttributeAccessor).SetAttribute("class", "multiple")
            control.ID = "CopyClipboard"
            DirectCast(control, IAttributeAccessor).SetAttribute("passwordvalue", "")
            DirectCast(control, IAttributeAccessor).SetAttribute("title", "Copy to clipboard")
            DirectCast(control, IAttributeAccessor).SetAttribute("clipValue", "")
            DirectCast(control, IAttributeAccessor).SetAttribute("commandargument", "Password¿Filler_So_Split_Works_In_Clipboard.min.js")
            DirectCast(control, IAttributeAccessor).SetAttribute("style", "margin-left: 2px; margin-top: 3px;")
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 124626, 230, False})
            Return control
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control535() As LiteralControl
            Dim literal As New LiteralControl("</td>" & vbCrLf & "                            <td>")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 124856, 39, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlVisibilityButton() As ImageButton
            Dim control As New ImageButton()
            VisibilityButton = control
            control.ApplyStyleSheetSkin(Me)
            control.ID = "VisibilityButton"
            control.ImageUrl = "~/images/zoomin.png"
            control.ToolTip = "Click to toggle password visibility"
            control.AlternateText = ""
            DirectCast(control, IAttributeAccessor).SetAttribute("value", "")
            control.TabIndex = 101S
            control.CausesValidation = False
            DirectCast(control, IAttributeAccessor).SetAttribute("style", "margin-top: 3px; margin-left: 5px;")
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 124895, 242, False})
            Return control
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control536() As LiteralControl
            Dim literal As New LiteralControl("&nbsp;</td>" & vbCrLf & "                            <td>")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 125137, 45, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGeneratePasswordButton() As ImageButton
            Dim control As New ImageButton()
            GeneratePasswordButton = control
            control.ApplyStyleSheetSkin(Me)
            control.ID = "GeneratePasswordButton"
            control.ImageUrl = "~/images/generatepassword.png"
            control.AlternateText = ""
            DirectCast(control, IAttributeAccessor).SetAttribute("value", "")
            control.ToolTip = "Click to generate a new password"
            control.TabIndex = 101S
            control.CausesValidation = False
            DirectCast(control, IAttributeAccessor).SetAttribute("style", "margin-top: 2px; margin-left: 4px;")
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 125182, 255, False})
            Return control
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control537() As LiteralControl
            Dim literal As New LiteralControl("&nbsp;</td>" & vbCrLf & "                            <td>")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 125437, 45, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSpellButton() As ImageButton
            Dim control As New ImageButton()
            SpellButton = control
            control.ApplyStyleSheetSkin(Me)
            control.ID = "SpellButton"
            control.ImageUrl = "~/images/spell.png"
            control.ToolTip = "Click to spell out the password"
            control.TabIndex = 101S
            control.AlternateText = ""
            DirectCast(control, IAttributeAccessor).SetAttribute("value", "")
            control.CausesValidation = False
            DirectCast(control, IAttributeAccessor).SetAttribute("style", "margin-top: 2px; margin-left: 4px;")
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 125482, 232, False})
            Return control
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control538() As LiteralControl
            Dim literal As New LiteralControl("&nbsp;</td>" & vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 125714, 41, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckPwnedButton() As ImageButton
            Dim control As New ImageButton()
            CheckPwnedButton = control
            control.ApplyStyleSheetSkin(Me)
            control.ID = "CheckPwnedButton"
            control.ImageUrl = "~/images/pwned.png"
            control.ToolTip = "Confirm Have I Been Pwned Status"
            control.AlternateText = ""
            DirectCast(control, IAttributeAccessor).SetAttribute("value", "")
            control.TabIndex = 101S
            control.CausesValidation = False
            control.OnClientClick = "checkHaveIBeenPwned();"
            DirectCast(control, IAttributeAccessor).SetAttribute("style", "margin-left: 4px;")
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 125802, 260, False})
            Return control
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control539() As LiteralControl
            Dim literal As New LiteralControl("&nbsp;")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 126062, 6, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPwnedTD() As HtmlTableCell
            Dim control As New HtmlTableCell("td")
            PwnedTD = control
            control.ID = "PwnedTD"
            control.Visible = True
            Dim button As ImageButton = __BuildControlCheckPwnedButton()
            Dim parser As IParserAccessor = control
            parser.AddParsedSubObject(button)
            parser.AddParsedSubObject(__BuildControl__control539())
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 125755, 318, False})
            Return control
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control540() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                            <td>")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 126073, 34, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckPasswordButton() As ImageButton
            Dim control As New ImageButton()
            CheckPasswordButton = control
            control.ApplyStyleSheetSkin(Me)
            control.ID = "CheckPasswordButton"
            control.ImageUrl = "~/images/red-heartbeat-16.png"
            control.ToolTip = "Validate the password matches"
            control.AlternateText = ""
            DirectCast(control, IAttributeAccessor).SetAttribute("value", "")
            control.TabIndex = 101S
            control.CausesValidation = False
            control.OnClientClick = "ShowHeartbeatAnimation();"
            DirectCast(control, IAttributeAccessor).SetAttribute("style", "margin-left: 4px;")
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 126107, 274, False})
            Return control
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control541() As LiteralControl
            Dim literal As New LiteralControl("&nbsp;</td>                            " & vbCrLf & "                       </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                    </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 126381, 197, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPasswordDiv() As HtmlGenericControl
            Dim control As New HtmlGenericControl("div")
            PasswordDiv = control
            control.ID = "PasswordDiv"
            DirectCast(control, IAttributeAccessor).SetAttribute("style", "height: 30px;")
            Dim literal As LiteralControl = __BuildControl__control531()
            Dim parser As IParserAccessor = control
            parser.AddParsedSubObject(literal)
            parser.AddParsedSubObject(__BuildControlLabel17())
            parser.AddParsedSubObject(__BuildControlPassword_Required())
            parser.AddParsedSubObject(__BuildControl__control533())
            parser.AddParsedSubObject(__BuildControlPassword())
            parser.AddParsedSubObject(__BuildControl__control534())
            parser.AddParsedSubObject(__BuildControlCopyClipboard())
            parser.AddParsedSubObject(__BuildControl__control535())
            parser.AddParsedSubObject(__BuildControlVisibilityButton())
            parser.AddParsedSubObject(__BuildControl__control536())
            parser.AddParsedSubObject(__BuildControlGeneratePasswordButton())
            parser.AddParsedSubObject(__BuildControl__control537())
            parser.AddParsedSubObject(__BuildControlSpellButton())
            parser.AddParsedSubObject(__BuildControl__control538())
            parser.AddParsedSubObject(__BuildControlPwnedTD())
            parser.AddParsedSubObject(__BuildControl__control540())
            parser.AddParsedSubObject(__BuildControlCheckPasswordButton())
            parser.AddParsedSubObject(__BuildControl__control541())
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 123748, 2836, False})
            Return control
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control542() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 126584, 16, True})
            Return literal
        End Function

    End Class

End Namespace

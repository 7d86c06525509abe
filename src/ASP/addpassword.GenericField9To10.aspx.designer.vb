Imports System.Web


Namespace ASP
Partial Public Class passwords_shared_addpassword_aspx
    Inherits Global.passwords_shared_addpassword

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9Radio() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        ctrl = New Global.System.Web.UI.WebControls.RadioButtonList
        Me.GenericField9Radio = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "GenericField9Radio"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ctrl.RepeatLayout = Global.System.Web.UI.WebControls.RepeatLayout.Flow
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(410.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 115890, 177, False)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control481() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 116067, 30, True)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9RadioDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField9RadioDiv = ctrl
        ctrl.ID = "GenericField9RadioDiv"

        Dim __ctrl As System.Web.UI.Control

        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl, System.Web.UI.IParserAccessor)

        __ctrl = __BuildControl__control480()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlGenericField9Radio()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control481()
        __parser.AddParsedSubObject(__ctrl)

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 115809, 294, False)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control482() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- Date Picker Field -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 116103, 88, True)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control483() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 116259, 34, True)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control484(ByVal __ctrl As Global.Telerik.Web.UI.RadDateInput)
        __ctrl.ID = "GenericField9DateDateInput"
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9Date() As Global.Telerik.Web.UI.RadDatePicker
        Dim ctrl As Global.Telerik.Web.UI.RadDatePicker
        ctrl = New Global.Telerik.Web.UI.RadDatePicker
        Me.GenericField9Date = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "GenericField9Date"
        ctrl.Attributes("Style") = "vertical-align: middle;"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(440.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Skin = "Metro"
        __BuildControl__control484(ctrl.DateInput)
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 116293, 286, False)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control485() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 116579, 30, True)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9DateDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField9DateDiv = ctrl
        ctrl.ID = "GenericField9DateDiv"
        ctrl.Attributes("style") = "width: 440px;"

        Dim __ctrl As System.Web.UI.Control

        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl, System.Web.UI.IParserAccessor)

        __ctrl = Me.__BuildControl__control483()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlGenericField9Date()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control485()
        __parser.AddParsedSubObject(__ctrl)

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 116191, 424, False)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control486() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 116615, 98, True)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9Div() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField9Div = ctrl
        ctrl.ID = "GenericField9Div"
        ctrl.Attributes("style") = "padding-bottom: 5px;"

        Dim __ctrl As System.Web.UI.Control

        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl, System.Web.UI.IParserAccessor)

        __ctrl = Me.__BuildControl__control462()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlGenericField9Label()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlGenericField9_Required()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control464()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlGenericField9TextDiv()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control467()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlGenericField9FreeTextDiv()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control470()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlGenericField9PasswordDiv()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control476()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlGenericField9SelectDiv()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control479()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlGenericField9RadioDiv()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control482()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlGenericField9DateDiv()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control486()
        __parser.AddParsedSubObject(__ctrl)

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 111619, 5100, False)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control487() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 116719, 16, True)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control488() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing=""0"" border=""0"" width=""645px"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <td style=""vertical-align: top; width: 140px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <div style=""width: 140px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 116807, 272, True)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10Label() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ctrl = New Global.System.Web.UI.WebControls.Label
        Me.GenericField10Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "GenericField10Label"
        ctrl.Text = "Generic Field 10"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 117079, 87, False)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control489() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("*")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 117238, 1, True)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10_Required() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")
        Me.GenericField10_Required = ctrl
        ctrl.ID = "GenericField10_Required"
        ctrl.Attributes("class") = "requiredField"

        Dim __ctrl As System.Web.UI.Control

        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl, System.Web.UI.IParserAccessor)

        __ctrl = Me.__BuildControl__control489()
        __parser.AddParsedSubObject(__ctrl)

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 117166, 80, False)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control490() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("</div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <td style=""vertical-align: top;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <!-- Text Field -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 117246, 175, True)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control491() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 117468, 34, True)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField10 = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "GenericField10"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(410.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 117502, 76, False)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control492() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 117578, 30, True)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10TextDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField10TextDiv = ctrl
        ctrl.ID = "GenericField10TextDiv"

        Dim __ctrl As System.Web.UI.Control

        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl, System.Web.UI.IParserAccessor)

        __ctrl = Me.__BuildControl__control491()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlGenericField10()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control492()
        __parser.AddParsedSubObject(__ctrl)

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 117421, 193, False)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control493() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- Free Text Field -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 117614, 86, True)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control494() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 117751, 34, True)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10FreeText() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField10FreeText = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "GenericField10FreeText"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(408.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Height = New Global.System.Web.UI.WebControls.Unit(75.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        ctrl.Rows = 5
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 117785, 128, False)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control495() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 117913, 30, True)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10FreeTextDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField10FreeTextDiv = ctrl
        ctrl.ID = "GenericField10FreeTextDiv"

        Dim __ctrl As System.Web.UI.Control

        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl, System.Web.UI.IParserAccessor)

        __ctrl = Me.__BuildControl__control494()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControlGenericField10FreeText()
        __parser.AddParsedSubObject(__ctrl)

        __ctrl = Me.__BuildControl__control495()
        __parser.AddParsedSubObject(__ctrl)

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 117700, 249, False)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control496() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- Password Field -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 117949, 85, True)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control497() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <td style=""width: 290px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 118085, 240, True)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10Password() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField10Password = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "GenericField10Password"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(410.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password
        ctrl.CssClass = "floatLeft"
        ctrl.AutoCompleteType = Global.System.Web.UI.WebControls.AutoCompleteType.Disabled
        ctrl.Attributes("autocomplete") = "off"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 118325, 172, False)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control498() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td valign=""top"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 118497, 372, True)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCopyClipboard12() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.CopyClipboard12 = ctrl
        ctrl.Attributes("class") = "multiple"
        ctrl.ID = "CopyClipboard12"
        ctrl.Attributes("passwordvalue") = ""
        ctrl.Attributes("title") = "Copy to clipboard"
        ctrl.Attributes("clipValue") = ""
        ctrl.Attributes("commandargument") = "GenericField10Password" & Global.Microsoft.VisualBasic.ChrW(191) & "Filler_So_Split_Works_In_Clipboard.min.js"
        ctrl.Attributes("style") = "margin-left: 4px; margin-top: 2px;"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 118869, 246, False)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control499() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td valign=""top"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 119115, 188, True)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10VisibilityButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim ctrl As Global.System.Web.UI.WebControls.ImageButton
        ctrl = New Global.System.Web.UI.WebControls.ImageButton
        Me.GenericField10VisibilityButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "GenericField10VisibilityButton"
        ctrl.ImageUrl = "~/images/zoomin.png"
        ctrl.ToolTip = "Click to toggle password visibility"
        ctrl.TabIndex = CType(101, Short)
        ctrl.CausesValidation = False
        ctrl.Attributes("Style") = "margin-top: 2px; margin-left: 4px;"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 119303, 230, False)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control500() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td valign=""top"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 119533, 140, True)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10GeneratePasswordButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim ctrl As Global.System.Web.UI.WebControls.ImageButton
        ctrl = New Global.System.Web.UI.WebControls.ImageButton
        Me.GenericField10GeneratePasswordButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "GenericField10GeneratePasswordButton"
        ctrl.ImageUrl = "~/images/generatepassword.png"
        ctrl.ToolTip = "Click to generate a new password"
        ctrl.TabIndex = CType(101, Short)
        ctrl.CausesValidation = False
        ctrl.Attributes("Style") = "margin-left: 5px;"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 119673, 226, False)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control501() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 119899, 282, True)
        Return ctrl
    End Function


End Class
End Namespace

Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_addpassword_aspx
    Inherits Global.passwords_shared_addpassword

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlStrengthStatusDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As Global.System.Web.UI.IParserAccessor
        Dim __ctrl1 As Global.System.Web.UI.WebControls.Label
        Dim __ctrl2 As Global.System.Web.UI.WebControls.Label
        Dim __ctrl3 As Global.System.Web.UI.WebControls.Label
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.StrengthStatusDiv = __ctrl
        __parser = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        __ctrl.ID = "StrengthStatusDiv"
        CType(__ctrl,Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "color: #f08500; float: left; position: relative; width: 630px;")
        __parser.AddParsedSubObject(Me.__BuildControl__control561)
        __ctrl1 = Me.__BuildControlStrengthStatus
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(Me.__BuildControl__control562)
        __ctrl2 = Me.__BuildControlStrengthHelpLabel
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(Me.__BuildControl__control563)
        __ctrl3 = Me.__BuildControlBadPasswordLabel
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(Me.__BuildControl__control564)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 129156, 427, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control565() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 129583, 16, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPasswordPanel() As Global.Telerik.Web.UI.RadAjaxPanel

        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxPanel
        Dim __parser As Global.System.Web.UI.IParserAccessor
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl10 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl12 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl13 As Global.System.Web.UI.LiteralControl
        Dim __ctrl14 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl15 As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.Telerik.Web.UI.RadAjaxPanel
        Me.PasswordPanel = __ctrl
        __parser = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordPanel"
        __parser.AddParsedSubObject(Me.__BuildControl__control526)
        __ctrl4 = Me.__BuildControlPasswordGeneratorDiv
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(Me.__BuildControl__control530)
        __ctrl6 = Me.__BuildControlPasswordDiv
        __parser.AddParsedSubObject(__ctrl6)
        __parser.AddParsedSubObject(Me.__BuildControl__control542)
        __ctrl8 = Me.__BuildControlConfirmPasswordDiv
        __parser.AddParsedSubObject(__ctrl8)
        __parser.AddParsedSubObject(Me.__BuildControl__control547)
        __ctrl10 = Me.__BuildControlBadPasswordDiv
        __parser.AddParsedSubObject(__ctrl10)
        __parser.AddParsedSubObject(Me.__BuildControl__control551)
        __ctrl2 = Me.__BuildControlPasswordStrengthDiv
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl1 = Me.__BuildControl__control556
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl14 = Me.__BuildControlPasswordComplianceStrengthDiv
        __parser.AddParsedSubObject(__ctrl14)
        __ctrl15 = Me.__BuildControl__control560
        __parser.AddParsedSubObject(__ctrl15)
        __ctrl12 = Me.__BuildControlStrengthStatusDiv
        __parser.AddParsedSubObject(__ctrl12)
        __ctrl13 = Me.__BuildControl__control565
        __parser.AddParsedSubObject(__ctrl13)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 123075, 6547, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control566() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 129622, 16, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlline2() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.line2 = __ctrl
        __ctrl.ID = "line2"
        CType(__ctrl,Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "line")
        CType(__ctrl,Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left; width: 610px; position: relative; margin-top: 15px; margin-bottom: 15px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 129638, 144, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control567() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 129782, 16, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control568() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                <fieldset style="+"""height: 100%; width: 635px;"""+">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    <legend class="+"""title"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 129842, 125, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage6() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image
        Me.Image6 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image6"
        __ctrl.ImageUrl = "~/images/onetimepasswords.png"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 129967, 81, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control569() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 130048, 6, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control570() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("One-Time Password Authenticator")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 130110, 31, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabel22() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label
        Dim __parser As Global.System.Web.UI.IParserAccessor
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.WebControls.Label
        Me.Label22 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label22"
        __ctrl.Font.Size = New Global.System.Web.UI.WebControls.FontUnit(New Global.System.Web.UI.WebControls.Unit(16, Global.System.Web.UI.WebControls.UnitType.Pixel))
        __ctrl1 = Me.__BuildControl__control570
        __parser = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 130054, 99, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control571() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("</legend>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                <table cellpadding="+"""0"" cellspacing="+"""0"" border="+"""0"" style="+"""width: 635px;"""+">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    <tr>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        <td style="+"""width: 140px; height: 30px;"""+">  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 130153, 225, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control572() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("Issuer")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 130431, 6, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabel19() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label
        Dim __parser As Global.System.Web.UI.IParserAccessor
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.WebControls.Label
        Me.Label19 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label19"
        __ctrl.Text = "Issuer"
        __ctrl1 = Me.__BuildControl__control572
        __parser = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 130378, 71, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control573() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        </td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        <td style="+"""width: 410px;"""+">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 130449, 113, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlOTPIssuer() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.OTPIssuer = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "OTPIssuer"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(410, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CssClass = "floatLeft"
        __ctrl.AutoCompleteType = Global.System.Web.UI.WebControls.AutoCompleteType.Disabled
        CType(__ctrl,Global.System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
        __ctrl.Enabled = false
        CType(__ctrl,Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "opacity: 0.70; color: black;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 130562, 192, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control574() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("                            "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        </td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        <td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 130754, 119, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlOTPManualButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim __ctrl As Global.System.Web.UI.WebControls.ImageButton
        __ctrl = New Global.System.Web.UI.WebControls.ImageButton
        Me.OTPManualButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "OTPManualButton"
        __ctrl.ImageUrl = "~/images/black-note-16.png"
        __ctrl.ToolTip = "Click to specify OTP Details manually"
        __ctrl.TabIndex = CType(101,Short)
        __ctrl.CausesValidation = false
        __ctrl.OnClientClick = "OpenManualOTPWindow();"
        CType(__ctrl,Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: 3px; margin-left: 5px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 130873, 263, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control575() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 131136, 30, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlScanQRImageButton1() As Global.System.Web.UI.WebControls.ImageButton
        Dim __ctrl As Global.System.Web.UI.WebControls.ImageButton
        __ctrl = New Global.System.Web.UI.WebControls.ImageButton
        Me.ScanQRImageButton1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ScanQRImageButton1"
        __ctrl.ImageUrl = "~/images/black-qrcode-16.png"
        __ctrl.ToolTip = "Click to upload/scan QR Code"
        __ctrl.TabIndex = CType(101,Short)
        __ctrl.CausesValidation = false
        __ctrl.OnClientClick = "OpenQRScanWindow();"
        CType(__ctrl,Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: 3px; margin-left: 3px; width: 16px; height: 16px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 131166, 283, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control576() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        </td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    </tr>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    <tr>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        <td style="+"""width: 140px; height: 30px;"""+">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 131449, 186, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control577() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("One Time Password")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 131688, 17, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabel21() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label
        Dim __parser As Global.System.Web.UI.IParserAccessor
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.WebControls.Label
        Me.Label21 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label21"
        __ctrl.Text = "Issuer"
        __ctrl1 = Me.__BuildControl__control577
        __parser = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 131635, 82, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control578() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                              </td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        <td style="+"""width: 410px;"""+">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 131717, 119, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlOTPPassword() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.OTPPassword = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "OTPPassword"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(410, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CssClass = "floatLeft"
        __ctrl.AutoCompleteType = Global.System.Web.UI.WebControls.AutoCompleteType.Disabled
        CType(__ctrl,Global.System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 131836, 141, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control579() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        </td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        <td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            <table cellpadding="+"""0"" cellspacing="+"""0"" border="+"""0"">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                <tr>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    <td style="+"""vertical-align: top;"""+">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 131977, 292, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control580() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        CType(__ctrl,Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "copyotp")
        CType(__ctrl,Global.System.Web.UI.IAttributeAccessor).SetAttribute("title", "Copy to clipboard")
        CType(__ctrl,Global.System.Web.UI.IAttributeAccessor).SetAttribute("clipvalue", "")
        CType(__ctrl,Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-left: 5px; margin-top: 3px; float: left; width:13px; height:13px; cursor: pointer;background-image: url(/images/clipboard.png);")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 132269, 224, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control581() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    </td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                </tr>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            </table>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        </td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    </tr>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    <tr>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        <td style="+"""width: 140px; height: 30px; vertical-align: top;"""+"></td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        <td style="+"""height: 30px; vertical-align: top;"""+">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            <div id="+"""progressBar"" style="+"""width: 412px;"""+"></div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        </td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        <td style="+"""height: 30px; vertical-align: top;"""+">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 132493, 583, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlTimeRemainingLabel() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")
        Me.TimeRemainingLabel = __ctrl
        __ctrl.ID = "TimeRemainingLabel"
        CType(__ctrl,Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "TimeRemainingLabel")
        CType(__ctrl,Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-left: 5px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 133076, 106, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control582() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        </td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    </tr>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                </table>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                </fieldset>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 <br />"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 133182, 154, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlOneTimePasswordDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As Global.System.Web.UI.IParserAccessor
        Dim __ctrl2 As Global.System.Web.UI.WebControls.ImageButton
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        Dim __ctrl4 As Global.System.Web.UI.WebControls.ImageButton
        Dim __ctrl5 As Global.System.Web.UI.LiteralControl
        Dim __ctrl6 As Global.System.Web.UI.WebControls.Label
        Dim __ctrl7 As Global.System.Web.UI.LiteralControl
        Dim __ctrl8 As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl9 As Global.System.Web.UI.LiteralControl
        Dim __ctrl10 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl11 As Global.System.Web.UI.LiteralControl
        Dim __ctrl12 As Global.System.Web.UI.WebControls.Image
        Dim __ctrl13 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl14 As Global.System.Web.UI.LiteralControl
        Dim __ctrl15 As Global.System.Web.UI.LiteralControl
        Dim __ctrl16 As Global.System.Web.UI.WebControls.Label
        Dim __ctrl17 As Global.System.Web.UI.LiteralControl
        Dim __ctrl18 As Global.System.Web.UI.WebControls.Label
        Dim __ctrl19 As Global.System.Web.UI.LiteralControl
        Dim __ctrl20 As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl21 As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.OneTimePasswordDiv = __ctrl
        __parser = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        __ctrl.ID = "OneTimePasswordDiv"
        __parser.AddParsedSubObject(Me.__BuildControl__control568)
        __ctrl12 = Me.__BuildControlImage6
        __parser.AddParsedSubObject(__ctrl12)
        __ctrl15 = Me.__BuildControl__control569
        __parser.AddParsedSubObject(__ctrl15)
        __ctrl16 = Me.__BuildControlLabel22
        __parser.AddParsedSubObject(__ctrl16)
        __ctrl17 = Me.__BuildControl__control571
        __parser.AddParsedSubObject(__ctrl17)
        __ctrl18 = Me.__BuildControlLabel19
        __parser.AddParsedSubObject(__ctrl18)
        __ctrl19 = Me.__BuildControl__control573
        __parser.AddParsedSubObject(__ctrl19)
        __ctrl20 = Me.__BuildControlOTPIssuer
        __parser.AddParsedSubObject(__ctrl20)
        __ctrl21 = Me.__BuildControl__control574
        __parser.AddParsedSubObject(__ctrl21)
        __ctrl2 = Me.__BuildControlOTPManualButton
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control575
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl4 = Me.__BuildControlScanQRImageButton1
        __parser.AddParsedSubObject(__ctrl4)
        __ctrl5 = Me.__BuildControl__control576
        __parser.AddParsedSubObject(__ctrl5)
        __ctrl6 = Me.__BuildControlLabel21
        __parser.AddParsedSubObject(__ctrl6)
        __ctrl7 = Me.__BuildControl__control578
        __parser.AddParsedSubObject(__ctrl7)
        __ctrl8 = Me.__BuildControlOTPPassword
        __parser.AddParsedSubObject(__ctrl8)
        __ctrl9 = Me.__BuildControl__control579
        __parser.AddParsedSubObject(__ctrl9)
        __ctrl10 = Me.__BuildControl__control580
        __parser.AddParsedSubObject(__ctrl10)
        __ctrl11 = Me.__BuildControl__control581
        __parser.AddParsedSubObject(__ctrl11)
        __ctrl13 = Me.__BuildControlTimeRemainingLabel
        __parser.AddParsedSubObject(__ctrl13)
        __ctrl14 = Me.__BuildControl__control582
        __parser.AddParsedSubObject(__ctrl14)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 129798, 3544, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control583() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 133342, 16, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control584() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                <div style="+"""float: left; padding-left: 130px;"""+">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 133441, 87, True})
        Return __ctrl
    End Function

End Class
End Namespace

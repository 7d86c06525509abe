Namespace ASP
Partial Public Class passwords_shared_addpassword_aspx
    Inherits Global.passwords_shared_addpassword

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlVal_MinuteRadComboBox() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.Val_MinuteRadComboBox = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "Val_MinuteRadComboBox"
        __ctrl.Skin = "Metro"
        __ctrl.Width() = New Global.System.Web.UI.WebControls.Unit(45.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.DropDownWidth() = New Global.System.Web.UI.WebControls.Unit(280.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.DropDownCssClass = "multipleRowsColumns"
        Me.__BuildControl__control779(__ctrl.Items)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 160990, 6201, False)

        __BuildControlVal_MinuteRadComboBox = __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control840() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                &nbsp;Minute" & vbCrLf & "                            </div>" & vbCrLf & "                        ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 167191, 108, True)

        __BuildControl__control840 = __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlValidationScriptDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.ValidationScriptDiv = __ctrl

        __ctrl.ID = "ValidationScriptDiv"

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control748

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlValidationScripts
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control751
        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.System.Web.UI.WebControls.CheckBox = Me.__BuildControlValidatewithPrivAccount
        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control752
        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlVal_HourRadComboBox
        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control778
        __parser.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlVal_MinuteRadComboBox
        __parser.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control840
        __parser.AddParsedSubObject(__ctrl9)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 157268, 10037, False)

        __BuildControlValidationScriptDiv = __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control841() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                   </div>" & vbCrLf & "                </fieldset>" & vbCrLf & "            </div>" & vbCrLf & "        ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 167305, 86, True)

        __BuildControl__control841 = __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordValidationTab() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView

        __ctrl = New Global.Telerik.Web.UI.RadPageView

        Me.PasswordValidationTab = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "PasswordValidationTab"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "position: absolute; background-color: White; z-index: 100;")

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control747

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlValidationScriptDiv
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control841
        __parser.AddParsedSubObject(__ctrl3)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 156621, 10792, False)

        __BuildControlPasswordValidationTab = __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control842() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        <!-- End of Validation Schedule Tab --> " & vbCrLf & vbCrLf & "          <!-- Beginning of Browser Form Fields Tab (need background White and style settings so ajaxToolkit:PasswordStrength doesn't show cross tab. Also setting height above in javascript)-->" & vbCrLf & "        ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 167413, 257, True)

        __BuildControl__control842 = __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control843() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "            <div id=""BrowserOuterDiv"" style=""padding: 10px; float: left;"">" & vbCrLf & "                The Browser Extension for Passwordstate stores the 'names' of the HTML Login elements for a web site. If <br />you need to manually change these for any reason, you can do so by modifying the values below." & vbCrLf & "                <br /><br />" & vbCrLf & "                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                    <tr>" & vbCrLf & "                    <td style=""width: 150px; height: 28px;"">" & vbCrLf & "                        <div style=""float: left;"">")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 167790, 537, True)

        __BuildControl__control843 = __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel6() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label

        Me.Label6 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "Label6"
        __ctrl.Text = "UserName Field ID:"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 168327, 76, False)

        __BuildControlLabel6 = __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control844() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                    <td>" & vbCrLf & "                        <div style=""float: left; width: 275px;"">")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 168403, 125, True)

        __BuildControl__control844 = __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlWebUser_ID() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.WebUser_ID = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "WebUser_ID"
        __ctrl.Width() = New Global.System.Web.UI.WebControls.Unit(410.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxLength = 200
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 168528, 88, False)

        __BuildControlWebUser_ID = __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control845() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                    <td style=""width: 150px; height: 28px;"">" & vbCrLf & "                        <div style=""float: left;"">")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 168616, 200, True)

        __BuildControl__control845 = __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel8() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label

        Me.Label8 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "Label8"
        __ctrl.Text = "Password Field ID:"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 168816, 76, False)

        __BuildControlLabel8 = __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control846() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                    <td>" & vbCrLf & "                        <div style=""float: left; width: 275px;"">")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 168892, 125, True)

        __BuildControl__control846 = __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlWebPassword_ID() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.WebPassword_ID = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "WebPassword_ID"
        __ctrl.Width() = New Global.System.Web.UI.WebControls.Unit(410.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxLength = 200
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 169017, 92, False)

        __BuildControlWebPassword_ID = __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control847() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            </div>" & vbCrLf & "        ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 169109, 116, True)

        __BuildControl__control847 = __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlBrowserPage() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView

        __ctrl = New Global.Telerik.Web.UI.RadPageView

        Me.BrowserPage = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "BrowserPage"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "position: absolute; background-color: White; z-index: 100;")

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control843

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.Label = Me.__BuildControlLabel6
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control844
        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlWebUser_ID
        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control845
        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As Global.System.Web.UI.WebControls.Label = Me.__BuildControlLabel8
        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control846
        __parser.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlWebPassword_ID
        __parser.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control847
        __parser.AddParsedSubObject(__ctrl9)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 167670, 1577, False)

        __BuildControlBrowserPage = __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control848() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "        <!-- End of Browser Form Fields Tab -->  " & vbCrLf & "        ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 169247, 63, True)

        __BuildControl__control848 = __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPage1() As Global.Telerik.Web.UI.RadMultiPage
        Dim __ctrl As Global.Telerik.Web.UI.RadMultiPage

        __ctrl = New Global.Telerik.Web.UI.RadMultiPage

        Me.RadMultiPage1 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "RadMultiPage1"
        __ctrl.SelectedIndex = 0
        __ctrl.Width() = New Global.System.Web.UI.WebControls.Unit(714.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CssClass = "multiPage"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left;")

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control216

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlPasswordDetailsPage
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control591
        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlNotesPage
        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control600
        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlSecurityPage
        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control645
        __parser.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlPasswordResetOptionsTab
        __parser.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control746
        __parser.AddParsedSubObject(__ctrl9)

        Dim __ctrl10 As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlPasswordValidationTab
        __parser.AddParsedSubObject(__ctrl10)

        Dim __ctrl11 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control842
        __parser.AddParsedSubObject(__ctrl11)

        Dim __ctrl12 As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlBrowserPage
        __parser.AddParsedSubObject(__ctrl12)

        Dim __ctrl13 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control848
        __parser.AddParsedSubObject(__ctrl13)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 65152, 104181, False)

        __BuildControlRadMultiPage1 = __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control849() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("    " & vbCrLf & "        ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 169333, 14, True)

        __BuildControl__control849 = __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlwrapper() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.wrapper = __ctrl

        __ctrl.ID = "wrapper"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%; text-align: left;")

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control207

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadTabStrip = Me.__BuildControlRadTabStrip1
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control215
        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadMultiPage = Me.__BuildControlRadMultiPage1
        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control849
        __parser.AddParsedSubObject(__ctrl5)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 64206, 105147, False)

        __BuildControlwrapper = __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control850() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "           " & vbCrLf & "       ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 169353, 22, True)

        __BuildControl__control850 = __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxPanel1() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxPanel

        __ctrl = New Global.Telerik.Web.UI.RadAjaxPanel

        Me.RadAjaxPanel1 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "RadAjaxPanel1"

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control206

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlwrapper
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control850
        __parser.AddParsedSubObject(__ctrl3)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 64140, 105258, False)

        __BuildControlRadAjaxPanel1 = __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control851() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "     </div>" & vbCrLf & "            ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 169398, 27, True)

        __BuildControl__control851 = __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlinnerPageContainer() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.innerPageContainer = __ctrl

        __ctrl.ID = "innerPageContainer"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "innerPageContainer")

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control203

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage2
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control204
        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadCodeBlock = Me.__BuildControlRadCodeBlock2
        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control205
        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As Global.Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlRadAjaxPanel1
        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control851
        __parser.AddParsedSubObject(__ctrl7)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 63432, 105999, False)

        __BuildControlinnerPageContainer = __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control852() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "     <div id=""popupFooter"" class=""popupFooter"">" & vbCrLf & "          ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 169431, 63, True)

        __BuildControl__control852 = __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control853() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "            ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 169593, 14, True)

        __BuildControl__control853 = __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage3() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image3 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "Image3"
        __ctrl.ImageUrl = "~/images/red-info-16.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 169607, 99, False)

        __BuildControlImage3 = __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control854() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "            &nbsp;Password Sync tasks will be queued if Password updated." & vbCrLf & "        ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 169706, 85, True)

        __BuildControl__control854 = __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSyncNotification() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.SyncNotification = __ctrl

        __ctrl.ID = "SyncNotification"
        __ctrl.Visible = False
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-left: 20px; float: left;")

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control853

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage3
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control854
        __parser.AddParsedSubObject(__ctrl3)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 169494, 303, False)

        __BuildControlSyncNotification = __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control855() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 169797, 10, True)

        __BuildControl__control855 = __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSaveProgressImage() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.SaveProgressImage = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "SaveProgressImage"
        __ctrl.ImageUrl = "~/images/spacer.gif"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsMiddle
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 169807, 105, False)

        __BuildControlSaveProgressImage = __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control856() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 169912, 10, True)

        __BuildControl__control856 = __ctrl
    End Function

End Class
End Namespace

Namespace ASP
Partial Public Class passwords_shared_addpassword_aspx
    Inherits Global.passwords_shared_addpassword

    '''<summary>
    '''__BuildControl__control640 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control640() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "45"

        __ctrl.Value = "45"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 141635, 48, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control641 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control641() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "50"

        __ctrl.Value = "50"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 141737, 48, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control642 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control642() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "55"

        __ctrl.Value = "55"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 141839, 48, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control630 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control630(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl1 = Me.__BuildControl__control631()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl2 = Me.__BuildControl__control632()
        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl3 = Me.__BuildControl__control633()
        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl4 = Me.__BuildControl__control634()
        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl5 = Me.__BuildControl__control635()
        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl6 = Me.__BuildControl__control636()
        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl7 = Me.__BuildControl__control637()
        __ctrl.Add(__ctrl7)

        Dim __ctrl8 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl8 = Me.__BuildControl__control638()
        __ctrl.Add(__ctrl8)

        Dim __ctrl9 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl9 = Me.__BuildControl__control639()
        __ctrl.Add(__ctrl9)

        Dim __ctrl10 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl10 = Me.__BuildControl__control640()
        __ctrl.Add(__ctrl10)

        Dim __ctrl11 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl11 = Me.__BuildControl__control641()
        __ctrl.Add(__ctrl11)

        Dim __ctrl12 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl12 = Me.__BuildControl__control642()
        __ctrl.Add(__ctrl12)

    End Sub

    'Build Control 
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlCheckInMin() As Global.Telerik.Web.UI.RadComboBox

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox
        Me.CheckInMin = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "CheckInMin"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(45.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.DropDownWidth = New Global.System.Web.UI.WebControls.Unit(280.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.DropDownCssClass = "multipleRowsColumns"
        Me.__BuildControl__control630(__ctrl.Items)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 140451, 1562, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control643 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control643() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl( _
                                    ControlChars.NewLine + _
                                    "                                    &nbsp;Minute(s)" + _
                                    ControlChars.NewLine + _
                                    "                                 <br />" + _
                                    ControlChars.NewLine + _
                                    "                                 Setting to 00:00 will disable automatic check-in." + _
                                    ControlChars.NewLine + _
                                    "                             </td>" + _
                                    ControlChars.NewLine + _
                                    "                         </tr>" + _
                                    ControlChars.NewLine + _
                                    "                         <tr>" + _
                                    ControlChars.NewLine + _
                                    "                             <td style=""height: 25px;"">Password Export</td>" + _
                                    ControlChars.NewLine + _
                                    "                             <td style=""height: 25px;"">&nbsp;&nbsp;</td>" + _
                                    ControlChars.NewLine + _
                                    "                             <td style=""height: 25px;"">")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 142013, 485, True)

        Return __ctrl
    End Function

    'Build Control 
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlAllowExport() As Global.System.Web.UI.WebControls.CheckBox

        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        __ctrl = New Global.System.Web.UI.WebControls.CheckBox
        Me.AllowExport = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AllowExport"
        __ctrl.Checked = True

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 142498, 63, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control644 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control644() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(" Allow this Password to be Exported</td>" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                         </tr>" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                     </table>" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                    </div>" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                </fieldset>" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                 " + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "            </div>" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "        ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 142561, 211, True)

        Return __ctrl
    End Function

    'Build Control 
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlSecurityPage() As Global.Telerik.Web.UI.RadPageView

        Dim __ctrl As Global.Telerik.Web.UI.RadPageView

        __ctrl = New Global.Telerik.Web.UI.RadPageView
        Me.SecurityPage = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SecurityPage"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "position: absolute; background-color: White; z-index: 100;")

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control601()

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.CheckBox
        __ctrl2 = Me.__BuildControlRequiresCheckOut()
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control602()
        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.System.Web.UI.WebControls.CheckBox
        __ctrl4 = Me.__BuildControlChangeOnCheckin()
        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control603()
        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As Global.Telerik.Web.UI.RadComboBox
        __ctrl6 = Me.__BuildControlCheckInHour()
        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As Global.System.Web.UI.LiteralControl
        __ctrl7 = Me.__BuildControl__control629()
        __parser.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As Global.Telerik.Web.UI.RadComboBox
        __ctrl8 = Me.__BuildControlCheckInMin()
        __parser.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As Global.System.Web.UI.LiteralControl
        __ctrl9 = Me.__BuildControl__control643()
        __parser.AddParsedSubObject(__ctrl9)

        Dim __ctrl10 As Global.System.Web.UI.WebControls.CheckBox
        __ctrl10 = Me.__BuildControlAllowExport()
        __parser.AddParsedSubObject(__ctrl10)

        Dim __ctrl11 As Global.System.Web.UI.LiteralControl
        __ctrl11 = Me.__BuildControl__control644()
        __parser.AddParsedSubObject(__ctrl11)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 136210, 6584, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control645 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control645() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "        <!-- End of Security Tab -->  " + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "        <!-- Beginning of Reset Options Tab -->" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "        ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 142794, 103, True)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control646 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control646() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl( _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "            <div id=""PasswordResetOptionsDiv"" style=""padding-left: 12px; padding-right: 7px; padding-top: 5px;"">" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                <fieldset style=""width: 645px;"">" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                    <legend>Password Reset Script and Privileged Account Credentials</legend>" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                    <div style=""padding: 5px;"">" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                        Please select the appropriate Password Reset Script, and Privileged Account Credential, in order to p" + _
                "erform the password reset." + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                        <br /><br />" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                         <table>" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                            <tr>" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                                <td style=""height: 25px; width: 150px;"">")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 143029, 643, True)

        Return __ctrl
    End Function

    'Build Control 
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlLabel4() As Global.System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label
        Me.Label4 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label4"
        __ctrl.Text = "Password Reset Script"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 143672, 79, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control647 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control647() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                                </td>" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                                <td style=""height: 25px;"">" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                                    ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 143751, 137, True)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control649 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control649() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "-- Select Password Reset Script --"

        __ctrl.Font.Italic = True

        __ctrl.Value = "0"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 144245, 98, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control648 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control648(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl1 = Me.__BuildControl__control649()
        __ctrl.Add(__ctrl1)

    End Sub

    'Build Control 
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlScripts() As Global.Telerik.Web.UI.RadComboBox

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox
        Me.Scripts = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Scripts"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(415.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBack = True
        __ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CausesValidation = False
        __ctrl.DropDownWidth = New Global.System.Web.UI.WebControls.Unit(415.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.NoWrap = True
        __ctrl.Filter = Global.Telerik.Web.UI.RadComboBoxFilter.Contains
        __ctrl.AllowCustomText = False
        __ctrl.MarkFirstMatch = False
        __ctrl.DataTextField = "Description"
        Me.__BuildControl__control648(__ctrl.Items)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 143888, 565, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control650 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control650() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                                </td>" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                            </tr>" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                             <tr>" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                                <td style=""height: 25px; width: 150px;"">")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 144453, 183, True)

        Return __ctrl
    End Function

    'Build Control 
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlLabel11() As Global.System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label
        Me.Label11 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label11"
        __ctrl.Text = "Privileged Account"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 144636, 77, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control651 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control651() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                                </td>" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                                <td style=""height: 25px;"">" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                                    ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 144713, 137, True)

        Return __ctrl
    End Function

    'Build Control 
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlPrivilegedAccounts() As Global.Telerik.Web.UI.RadComboBox

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox
        Me.PrivilegedAccounts = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PrivilegedAccounts"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(415.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.DropDownWidth = New Global.System.Web.UI.WebControls.Unit(415.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.NoWrap = True

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 144850, 195, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control652 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control652() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                                </td>" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                            </tr>" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                        </table>" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                        " + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                        <br />" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                        <div class=""roundbox"">              " + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                            <div class=""boxcontenttext"">" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                                <table style=""border: 0px; padding: 6px 10px 6px 10px;"">" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                                    <tr>" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                                        <td style=""vertical-align: top;"">")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 145045, 493, True)

        Return __ctrl
    End Function

    'Build Control 
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlAlertImage() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image
        Me.AlertImage = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AlertImage"
        __ctrl.ImageUrl = "~/images/red-info-16.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 145538, 103, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control653 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control653() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("</td>" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                                        <td style=""vertical-align: top;width: 5px;"">&nbsp;-&nbsp;</td>" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                                        <td style=""vertical-align: top; color: #000000;"">" + _
                "Not all Reset Scri" + _
                "pts require a " + _
                "Privileged Account. See KB Article in menu Help -> User Manual.</td>" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                                    </tr>" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                                    <tr>" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                                        <td style=""vertical-align: top;""></td>" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                                        <td style=""vertical-align: top;width: 5px;"">&nbsp;-&nbsp;</td>" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                                        <td style=""vertical-a" + _
                "lign: top; color: #000000;"">Active Directory Accounts do not require you to select " + _
                "a Reset Script.</td>" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                                    </tr>" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                                </table>" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                            </div>" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                        </div>  " + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                    </div>" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                </fieldset>" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                                 " + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                <fieldset style=""width: 645px; margin-top: 10px;"">" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                    <legend>Password Reset Schedule</legend>" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                    <div style=""padding: 5px;"">" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                        ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 145641, 1185, True)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control654 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control654() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                            ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 146882, 30, True)

        Return __ctrl
    End Function

    'Build Control 
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlEnablePasswordResetSchedule() As Global.System.Web.UI.WebControls.CheckBox

        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        __ctrl = New Global.System.Web.UI.WebControls.CheckBox
        Me.EnablePasswordResetSchedule = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "EnablePasswordResetSchedule"
        __ctrl.AutoPostBack = False
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "float: left;")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 146912, 106, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control655 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control655() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;When this Password expires, Auto-Generate a new one and perform any reset tas" + _
                "ks at the time of:" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                        <div>" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                            <div style=""padding-left: 27px; padding-top: 3px;"">" + _
                "" + _
                Global.Microsoft.VisualBasic.ChrW(13) + _
                Global.Microsoft.VisualBasic.ChrW(10) + _
                "                                ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 147018, 247, True)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control657 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control657() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "00"

        __ctrl.Value = "00"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 147499, 48, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control658 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control658() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "01"

        __ctrl.Value = "01"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 147589, 48, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control659 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control659() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "02"

        __ctrl.Value = "02"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 147679, 48, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control660 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control660() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "03"

        __ctrl.Value = "03"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 147769, 48, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control661 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control661() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "04"

        __ctrl.Value = "04"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 147859, 48, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control662 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control662() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "05"

        __ctrl.Value = "05"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 147949, 48, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control663 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control663() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "06"

        __ctrl.Value = "06"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 148039, 48, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control664 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control664() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "07"

        __ctrl.Value = "07"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 148129, 48, False)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control665 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control665() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "08"

        __ctrl.Value = "08"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 148219, 48, False)

        Return __ctrl
    End Function

End Class
End Namespace

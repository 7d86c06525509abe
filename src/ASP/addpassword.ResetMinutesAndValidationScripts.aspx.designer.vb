Namespace ASP
Partial Public Class passwords_shared_addpassword_aspx
    Inherits Global.passwords_shared_addpassword

    '''<summary>
    '''__BuildControl__control682 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control682(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control683
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control684
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control685
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control686
        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control687
        __ctrl.Add(__ctrl5)
        Dim __ctrl6 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control688
        __ctrl.Add(__ctrl6)
        Dim __ctrl7 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control689
        __ctrl.Add(__ctrl7)
        Dim __ctrl8 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control690
        __ctrl.Add(__ctrl8)
        Dim __ctrl9 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control691
        __ctrl.Add(__ctrl9)
        Dim __ctrl10 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control692
        __ctrl.Add(__ctrl10)
        Dim __ctrl11 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control693
        __ctrl.Add(__ctrl11)
        Dim __ctrl12 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control694
        __ctrl.Add(__ctrl12)
        Dim __ctrl13 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control695
        __ctrl.Add(__ctrl13)
        Dim __ctrl14 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control696
        __ctrl.Add(__ctrl14)
        Dim __ctrl15 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control697
        __ctrl.Add(__ctrl15)
        Dim __ctrl16 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control698
        __ctrl.Add(__ctrl16)
        Dim __ctrl17 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control699
        __ctrl.Add(__ctrl17)
        Dim __ctrl18 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control700
        __ctrl.Add(__ctrl18)
        Dim __ctrl19 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control701
        __ctrl.Add(__ctrl19)
        Dim __ctrl20 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control702
        __ctrl.Add(__ctrl20)
        Dim __ctrl21 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control703
        __ctrl.Add(__ctrl21)
        Dim __ctrl22 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control704
        __ctrl.Add(__ctrl22)
        Dim __ctrl23 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control705
        __ctrl.Add(__ctrl23)
        Dim __ctrl24 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control706
        __ctrl.Add(__ctrl24)
        Dim __ctrl25 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control707
        __ctrl.Add(__ctrl25)
        Dim __ctrl26 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control708
        __ctrl.Add(__ctrl26)
        Dim __ctrl27 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control709
        __ctrl.Add(__ctrl27)
        Dim __ctrl28 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control710
        __ctrl.Add(__ctrl28)
        Dim __ctrl29 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control711
        __ctrl.Add(__ctrl29)
        Dim __ctrl30 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control712
        __ctrl.Add(__ctrl30)
        Dim __ctrl31 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control713
        __ctrl.Add(__ctrl31)
        Dim __ctrl32 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control714
        __ctrl.Add(__ctrl32)
        Dim __ctrl33 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control715
        __ctrl.Add(__ctrl33)
        Dim __ctrl34 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control716
        __ctrl.Add(__ctrl34)
        Dim __ctrl35 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control717
        __ctrl.Add(__ctrl35)
        Dim __ctrl36 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control718
        __ctrl.Add(__ctrl36)
        Dim __ctrl37 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control719
        __ctrl.Add(__ctrl37)
        Dim __ctrl38 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control720
        __ctrl.Add(__ctrl38)
        Dim __ctrl39 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control721
        __ctrl.Add(__ctrl39)
        Dim __ctrl40 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control722
        __ctrl.Add(__ctrl40)
        Dim __ctrl41 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control723
        __ctrl.Add(__ctrl41)
        Dim __ctrl42 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control724
        __ctrl.Add(__ctrl42)
        Dim __ctrl43 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control725
        __ctrl.Add(__ctrl43)
        Dim __ctrl44 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control726
        __ctrl.Add(__ctrl44)
        Dim __ctrl45 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control727
        __ctrl.Add(__ctrl45)
        Dim __ctrl46 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control728
        __ctrl.Add(__ctrl46)
        Dim __ctrl47 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control729
        __ctrl.Add(__ctrl47)
        Dim __ctrl48 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control730
        __ctrl.Add(__ctrl48)
        Dim __ctrl49 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control731
        __ctrl.Add(__ctrl49)
        Dim __ctrl50 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control732
        __ctrl.Add(__ctrl50)
        Dim __ctrl51 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control733
        __ctrl.Add(__ctrl51)
        Dim __ctrl52 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control734
        __ctrl.Add(__ctrl52)
        Dim __ctrl53 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control735
        __ctrl.Add(__ctrl53)
        Dim __ctrl54 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control736
        __ctrl.Add(__ctrl54)
        Dim __ctrl55 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control737
        __ctrl.Add(__ctrl55)
        Dim __ctrl56 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control738
        __ctrl.Add(__ctrl56)
        Dim __ctrl57 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control739
        __ctrl.Add(__ctrl57)
        Dim __ctrl58 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control740
        __ctrl.Add(__ctrl58)
        Dim __ctrl59 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control741
        __ctrl.Add(__ctrl59)
        Dim __ctrl60 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control742
        __ctrl.Add(__ctrl60)
    End Sub

    '''<summary>
    '''__BuildControlAG_MinuteRadComboBox builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAG_MinuteRadComboBox() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.AG_MinuteRadComboBox = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AG_MinuteRadComboBox"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(45.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.DropDownWidth = New System.Web.UI.WebControls.Unit(280.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.DropDownCssClass = "multipleRowsColumns"
        Me.__BuildControl__control682(__ctrl.Items)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 149811, 6200, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control743 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control743() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl
        __ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                &nbsp;Minute, and add" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 156011, 89, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlAddDaysToExpiryDate builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAddDaysToExpiryDate() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.AddDaysToExpiryDate = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AddDaysToExpiryDate"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(30.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxLength = 255
        __ctrl.Text = "90"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 156100, 106, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control744 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control744() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl
        __ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                Days to the Expiry Date" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                           " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 156206, 180, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlDiv1 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDiv1() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.Div1 = __ctrl
        __ctrl.ID = "Div1"
        __ctrl.Attributes.Add("style", "padding-top: 5px;")

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control654
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.CheckBox = Me.__BuildControlEnablePasswordResetSchedule
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control655
        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlAG_HourRadComboBox
        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control681
        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlAG_MinuteRadComboBox
        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control743
        __parser.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlAddDaysToExpiryDate
        __parser.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control744
        __parser.AddParsedSubObject(__ctrl9)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 146826, 9566, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control745 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control745() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl
        __ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                </fieldset>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 156392, 87, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlPasswordResetOptionsTab builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPasswordResetOptionsTab() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView

        __ctrl = New Global.Telerik.Web.UI.RadPageView

        Me.PasswordResetOptionsTab = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordResetOptionsTab"
        __ctrl.Attributes.Add("style", "position: absolute; background-color: White; z-index: 100;")

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control646
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.Label = Me.__BuildControlLabel4
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control647
        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlScripts
        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control650
        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As Global.System.Web.UI.WebControls.Label = Me.__BuildControlLabel11
        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control651
        __parser.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlPrivilegedAccounts
        __parser.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control652
        __parser.AddParsedSubObject(__ctrl9)

        Dim __ctrl10 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlAlertImage
        __parser.AddParsedSubObject(__ctrl10)

        Dim __ctrl11 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control653
        __parser.AddParsedSubObject(__ctrl11)

        Dim __ctrl12 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlDiv1
        __parser.AddParsedSubObject(__ctrl12)

        Dim __ctrl13 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control745
        __parser.AddParsedSubObject(__ctrl13)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 142897, 13604, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control746 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control746() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl
        __ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        <!-- End of Reset Options Tab -->  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        <!-- Beginning of Validation Schedule Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 156501, 120, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control747 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control747() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl
        __ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            <div id=""PasswordValidationDiv"" style=""padding-left: 12px; padding-right: 7px; padding-top: 5px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                 <fieldset style=""width: 645px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <legend>Heartbeat Validation Options</legend>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <div style=""padding: 5px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        Select the <strong>Password Validation Script</strong> to use for the Heartbeat verification, and what schedule you would like to use to validate the password is correct:<br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 156751, 517, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control748 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control748() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl
        __ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 157313, 30, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control750 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control750() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "-- Select Validation Script --"
        __ctrl.Font.Italic = True
        __ctrl.Value = "0"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 157662, 94, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control749 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control749(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control750
        __ctrl.Add(__ctrl1)
    End Sub

    '''<summary>
    '''__BuildControlValidationScripts builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlValidationScripts() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.ValidationScripts = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ValidationScripts"
        __ctrl.Enabled = False
        __ctrl.Skin = "Metro"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(414.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBack = True
        __ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(220.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.NoWrap = True
        __ctrl.CausesValidation = False
        __ctrl.Filter = Global.Telerik.Web.UI.RadComboBoxFilter.Contains
        __ctrl.AllowCustomText = False
        __ctrl.MarkFirstMatch = False
        Me.__BuildControl__control749(__ctrl.Items)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 157343, 507, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control751 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control751() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl
        __ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                           " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 157850, 101, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlValidatewithPrivAccount builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlValidatewithPrivAccount() As Global.System.Web.UI.WebControls.CheckBox
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        __ctrl = New Global.System.Web.UI.WebControls.CheckBox

        Me.ValidatewithPrivAccount = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ValidatewithPrivAccount"
        __ctrl.AutoPostBack = False
        __ctrl.Attributes.Add("Style", "float: left;")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 157951, 102, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control752 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control752() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl
        __ctrl.Text = "&nbsp;Use the Privileged Account Credential selected on the 'Reset Options' tab to perform the authentication for this validation (only used for Linux accounts if required):" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <strong>Validate Password every day at:</strong>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <div style=""padding-top: 3px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 158053, 390, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control754 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control754() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "00"
        __ctrl.Value = "00"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 158678, 48, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control755 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control755() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "01"
        __ctrl.Value = "01"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 158768, 48, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control756 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control756() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "02"
        __ctrl.Value = "02"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 158858, 48, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control757 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control757() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "03"
        __ctrl.Value = "03"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 158948, 48, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control758 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control758() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "04"
        __ctrl.Value = "04"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 159038, 48, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control759 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control759() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "05"
        __ctrl.Value = "05"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 159128, 48, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control760 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control760() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "06"
        __ctrl.Value = "06"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 159218, 48, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control761 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control761() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "07"
        __ctrl.Value = "07"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 159308, 48, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control762 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control762() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "08"
        __ctrl.Value = "08"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 159398, 48, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control763 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control763() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "09"
        __ctrl.Value = "09"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 159488, 48, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control764 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control764() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "10"
        __ctrl.Value = "10"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 159578, 48, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control765 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control765() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "11"
        __ctrl.Value = "11"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 159668, 48, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control766 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control766() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "12"
        __ctrl.Value = "12"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 159758, 48, False)
        Return __ctrl
    End Function

End Class
End Namespace

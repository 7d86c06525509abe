Namespace ASP
Partial Public Class passwords_shared_addpassword_aspx
    Inherits Global.passwords_shared_addpassword

    '''<summary>
    '''Control GenericField7Password.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7Password() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField7Password = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField7Password"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(410, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password
        ctrl.CssClass = "floatLeft"
        ctrl.AutoCompleteType = Global.System.Web.UI.WebControls.AutoCompleteType.Disabled
        ctrl.Attributes.Add("autocomplete", "off")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 102969, 171, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control420.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control420() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td>" & vbCrLf & "                                            <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                                <tr>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 103140, 372, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control CopyClipboard9.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCopyClipboard9() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.CopyClipboard9 = ctrl
        ctrl.Attributes.Add("class", "multiple")
        ctrl.ID = "CopyClipboard9"
        ctrl.Attributes.Add("passwordvalue", "")
        ctrl.Attributes.Add("title", "Copy to clipboard")
        ctrl.Attributes.Add("clipValue", "")
        ctrl.Attributes.Add("commandargument", "GenericField7Password¿Filler_So_Split_Works_In_Clipboard.min.js")
        ctrl.Attributes.Add("style", "margin-left: 4px; margin-top: 2px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 103512, 244, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control421.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control421() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 103756, 188, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control GenericField7VisibilityButton.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7VisibilityButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim ctrl As Global.System.Web.UI.WebControls.ImageButton
        ctrl = New Global.System.Web.UI.WebControls.ImageButton
        Me.GenericField7VisibilityButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField7VisibilityButton"
        ctrl.ImageUrl = "~/images/zoomin.png"
        ctrl.ToolTip = "Click to toggle password visibility"
        ctrl.TabIndex = CType(101, Short)
        ctrl.CausesValidation = False
        ctrl.Attributes.Add("Style", "margin-top: 2px; margin-left: 4px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 103944, 229, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control422.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control422() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;</td>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104173, 140, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control GenericField7GeneratePasswordButton.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7GeneratePasswordButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim ctrl As Global.System.Web.UI.WebControls.ImageButton
        ctrl = New Global.System.Web.UI.WebControls.ImageButton
        Me.GenericField7GeneratePasswordButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField7GeneratePasswordButton"
        ctrl.ImageUrl = "~/images/generatepassword.png"
        ctrl.ToolTip = "Click to generate a new password"
        ctrl.TabIndex = CType(101, Short)
        ctrl.CausesValidation = False
        ctrl.Attributes.Add("Style", "margin-left: 5px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104313, 225, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control423.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control423() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;</td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                            </table>" & vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </table>" & vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104538, 282, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control GenericField7PasswordDiv.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7PasswordDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField7PasswordDiv = ctrl
        ctrl.ID = "GenericField7PasswordDiv"
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(Me.__BuildControl__control419)
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(Me.__BuildControlGenericField7Password)
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(Me.__BuildControl__control420)
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(Me.__BuildControlCopyClipboard9)
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(Me.__BuildControl__control421)
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(Me.__BuildControlGenericField7VisibilityButton)
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(Me.__BuildControl__control422)
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(Me.__BuildControlGenericField7GeneratePasswordButton)
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(Me.__BuildControl__control423)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 102679, 2147, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control424.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control424() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- Select List Field -->" & vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104826, 88, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control425.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control425() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104962, 34, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control GenericField7Select.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7Select() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox
        ctrl = New Global.Telerik.Web.UI.RadComboBox
        Me.GenericField7Select = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField7Select"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(414, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Filter = Global.Telerik.Web.UI.RadComboBoxFilter.Contains
        ctrl.AllowCustomText = False
        ctrl.MarkFirstMatch = False
        ctrl.OnClientFocus = "OnClientFocus"
        ctrl.OnClientItemsRequested = "onItemsRequested"
        ctrl.OnClientDropDownClosing = "onDropDownClosing"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104996, 455, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control426.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control426() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 105451, 30, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control GenericField7SelectDiv.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7SelectDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField7SelectDiv = ctrl
        ctrl.ID = "GenericField7SelectDiv"
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(Me.__BuildControl__control425)
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(Me.__BuildControlGenericField7Select)
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(Me.__BuildControl__control426)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104914, 573, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control427.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control427() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- Radio Buttons Field -->" & vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 105487, 90, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control428.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control428() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 105624, 34, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control GenericField7Radio.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7Radio() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        ctrl = New Global.System.Web.UI.WebControls.RadioButtonList
        Me.GenericField7Radio = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField7Radio"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ctrl.RepeatLayout = Global.System.Web.UI.WebControls.RepeatLayout.Flow
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(410, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 105658, 177, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control429.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control429() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 105835, 30, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control GenericField7RadioDiv.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7RadioDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField7RadioDiv = ctrl
        ctrl.ID = "GenericField7RadioDiv"
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(Me.__BuildControl__control428)
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(Me.__BuildControlGenericField7Radio)
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(Me.__BuildControl__control429)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 105577, 294, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control430.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control430() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- Date Picker Field -->" & vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 105871, 88, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control431.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control431() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 106027, 34, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control GenericField7DateDateInput.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control432(ByVal __ctrl As Global.Telerik.Web.UI.RadDateInput)
        __ctrl.ID = "GenericField7DateDateInput"
    End Sub

    '''<summary>
    '''Control GenericField7Date.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7Date() As Global.Telerik.Web.UI.RadDatePicker
        Dim ctrl As Global.Telerik.Web.UI.RadDatePicker
        ctrl = New Global.Telerik.Web.UI.RadDatePicker
        Me.GenericField7Date = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField7Date"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(440, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Skin = "Metro"
        __BuildControl__control432(ctrl.DateInput)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 106061, 286, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control433.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control433() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 106347, 30, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control GenericField7DateDiv.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7DateDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField7DateDiv = ctrl
        ctrl.ID = "GenericField7DateDiv"
        ctrl.Attributes.Add("style", "width: 440px;")
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(Me.__BuildControl__control431)
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(Me.__BuildControlGenericField7Date)
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(Me.__BuildControl__control433)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 105959, 424, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control434.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control434() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 106383, 98, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control GenericField7Div.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7Div() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField7Div = ctrl
        ctrl.ID = "GenericField7Div"
        ctrl.Attributes.Add("style", "padding-bottom: 5px;")
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(Me.__BuildControl__control410)
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(Me.__BuildControlGenericField7Label)
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(Me.__BuildControlGenericField7_Required)
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(Me.__BuildControl__control412)
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(Me.__BuildControlGenericField7TextDiv)
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(Me.__BuildControl__control415)
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(Me.__BuildControlGenericField7FreeTextDiv)
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(Me.__BuildControl__control418)
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(Me.__BuildControlGenericField7PasswordDiv)
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(Me.__BuildControl__control424)
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(Me.__BuildControlGenericField7SelectDiv)
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(Me.__BuildControl__control427)
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(Me.__BuildControlGenericField7RadioDiv)
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(Me.__BuildControl__control430)
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(Me.__BuildControlGenericField7DateDiv)
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(Me.__BuildControl__control434)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 101388, 5099, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control435.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control435() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "            ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 106487, 16, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control436.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control436() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing=""0"" border=""0"" width=""645px"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top; width: 140px;"">" & vbCrLf & "                            <div style=""width: 140px;"">" & vbCrLf & "                                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 106574, 272, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control GenericField8Label.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8Label() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ctrl = New Global.System.Web.UI.WebControls.Label
        Me.GenericField8Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField8Label"
        ctrl.Text = "Generic Field 8"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 106846, 85, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control437.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control437() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("*")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 107002, 1, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control GenericField8_Required.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8_Required() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")
        Me.GenericField8_Required = ctrl
        ctrl.ID = "GenericField8_Required"
        ctrl.Attributes.Add("class", "requiredField")
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(Me.__BuildControl__control437)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 106931, 79, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control438.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control438() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                        </td>" & vbCrLf & "                        <td style=""vertical-align: top;"">" & vbCrLf & "                            <!-- Text Field -->" & vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 107010, 175, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control439.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control439() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 107231, 34, True})
        Return ctrl
    End Function

End Class
End Namespace

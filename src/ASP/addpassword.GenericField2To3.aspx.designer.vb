Namespace ASP
Partial Public Class passwords_shared_addpassword_aspx
    Inherits Global.passwords_shared_addpassword

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control293() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("&nbsp;</td>
                                                </tr>
                                            </table>
                                        </td>
                                    </tr>
                                </table>
                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 78963, 282, True})
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2PasswordDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.GenericField2PasswordDiv = __ctrl

        __ctrl.ID = "GenericField2PasswordDiv"

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control289)
        __parser.AddParsedSubObject(Me.__BuildControlGenericField2Password)
        __parser.AddParsedSubObject(Me.__BuildControl__control290)
        __parser.AddParsedSubObject(Me.__BuildControlCopyClipboard4)
        __parser.AddParsedSubObject(Me.__BuildControl__control291)
        __parser.AddParsedSubObject(Me.__BuildControlGenericField2VisibilityButton)
        __parser.AddParsedSubObject(Me.__BuildControl__control292)
        __parser.AddParsedSubObject(Me.__BuildControlGenericField2GeneratePasswordButton)
        __parser.AddParsedSubObject(Me.__BuildControl__control293)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 77104, 2147, False})
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control294() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("

                            <!-- Select List Field -->
                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 79251, 88, True})
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control295() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("
                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 79387, 34, True})
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2Select() As Global.Telerik.Web.UI.RadComboBox

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.GenericField2Select = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "GenericField2Select"

        __ctrl.Skin = "Metro"

        __ctrl.CausesValidation = False

        __ctrl.Width = New System.Web.UI.WebControls.Unit(414, System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(220, System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Filter = Telerik.Web.UI.RadComboBoxFilter.Contains

        __ctrl.AllowCustomText = False

        __ctrl.MarkFirstMatch = False

        __ctrl.OnClientFocus = "OnClientFocus"

        __ctrl.OnClientItemsRequested = "onItemsRequested"

        __ctrl.OnClientDropDownClosing = "onDropDownClosing"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 79421, 455, False})
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control296() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("
                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 79876, 30, True})
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2SelectDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.GenericField2SelectDiv = __ctrl

        __ctrl.ID = "GenericField2SelectDiv"

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control295)
        __parser.AddParsedSubObject(Me.__BuildControlGenericField2Select)
        __parser.AddParsedSubObject(Me.__BuildControl__control296)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 79339, 573, False})
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control297() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("

                            <!-- Radio Buttons Field -->
                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 79912, 90, True})
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control298() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("
                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 80049, 34, True})
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2Radio() As Global.System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        Me.GenericField2Radio = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "GenericField2Radio"

        __ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal

        __ctrl.RepeatLayout = System.Web.UI.WebControls.RepeatLayout.Flow

        __ctrl.Width = New System.Web.UI.WebControls.Unit(410, System.Web.UI.WebControls.UnitType.Pixel)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 80083, 177, False})
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control299() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("
                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 80260, 30, True})
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2RadioDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.GenericField2RadioDiv = __ctrl

        __ctrl.ID = "GenericField2RadioDiv"

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control298)
        __parser.AddParsedSubObject(Me.__BuildControlGenericField2Radio)
        __parser.AddParsedSubObject(Me.__BuildControl__control299)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 80002, 294, False})
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control300() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("

                            <!-- Date Picker Field -->
                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 80296, 88, True})
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control301() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("
                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 80452, 34, True})
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control302(ByVal __ctrl As Global.Telerik.Web.UI.RadDateInput)

        __ctrl.ID = "GenericField2DateDateInput"

    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2Date() As Global.Telerik.Web.UI.RadDatePicker

        Dim __ctrl As Global.Telerik.Web.UI.RadDatePicker

        __ctrl = New Global.Telerik.Web.UI.RadDatePicker

        Me.GenericField2Date = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "GenericField2Date"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")

        __ctrl.Width = New System.Web.UI.WebControls.Unit(440, System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Skin = "Metro"

        Me.__BuildControl__control302(__ctrl.DateInput)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 80486, 286, False})
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control303() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("
                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 80772, 30, True})
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2DateDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.GenericField2DateDiv = __ctrl

        __ctrl.ID = "GenericField2DateDiv"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 440px;")

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control301)
        __parser.AddParsedSubObject(Me.__BuildControlGenericField2Date)
        __parser.AddParsedSubObject(Me.__BuildControl__control303)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 80384, 424, False})
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control304() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("
                        </td>
                    </tr>
                </table>
            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 80808, 98, True})
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2Div() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.GenericField2Div = __ctrl

        __ctrl.ID = "GenericField2Div"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-bottom: 5px;")

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control280)
        __parser.AddParsedSubObject(Me.__BuildControlGenericField2Label)
        __parser.AddParsedSubObject(Me.__BuildControlGenericField2_Required)
        __parser.AddParsedSubObject(Me.__BuildControl__control282)
        __parser.AddParsedSubObject(Me.__BuildControlGenericField2TextDiv)
        __parser.AddParsedSubObject(Me.__BuildControl__control285)
        __parser.AddParsedSubObject(Me.__BuildControlGenericField2FreeTextDiv)
        __parser.AddParsedSubObject(Me.__BuildControl__control288)
        __parser.AddParsedSubObject(Me.__BuildControlGenericField2PasswordDiv)
        __parser.AddParsedSubObject(Me.__BuildControl__control294)
        __parser.AddParsedSubObject(Me.__BuildControlGenericField2SelectDiv)
        __parser.AddParsedSubObject(Me.__BuildControl__control297)
        __parser.AddParsedSubObject(Me.__BuildControlGenericField2RadioDiv)
        __parser.AddParsedSubObject(Me.__BuildControl__control300)
        __parser.AddParsedSubObject(Me.__BuildControlGenericField2DateDiv)
        __parser.AddParsedSubObject(Me.__BuildControl__control304)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 75813, 5099, False})
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control305() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("

            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 80912, 16, True})
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control306() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("
                <table cellpadding=""0"" cellspacing=""0"" border=""0"" width=""645px"">
                    <tr>
                        <td style=""vertical-align: top; width: 140px;"">
                            <div style=""width: 140px;"">
                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 80999, 272, True})
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3Label() As Global.System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label

        Me.GenericField3Label = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "GenericField3Label"

        __ctrl.Text = "Generic Field 3"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 81271, 85, False})
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control307() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("*")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 81427, 1, True})
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3_Required() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")

        Me.GenericField3_Required = __ctrl

        __ctrl.ID = "GenericField3_Required"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "requiredField")

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control307)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 81356, 79, False})
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control308() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("</div>
                        </td>
                        <td style=""vertical-align: top;"">
                            <!-- Text Field -->
                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 81435, 175, True})
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control309() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("
                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 81656, 34, True})
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.GenericField3 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "GenericField3"

        __ctrl.Width = New System.Web.UI.WebControls.Unit(410, System.Web.UI.WebControls.UnitType.Pixel)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 81690, 75, False})
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control310() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("
                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 81765, 30, True})
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3TextDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.GenericField3TextDiv = __ctrl

        __ctrl.ID = "GenericField3TextDiv"

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control309)
        __parser.AddParsedSubObject(Me.__BuildControlGenericField3)
        __parser.AddParsedSubObject(Me.__BuildControl__control310)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 81610, 191, False})
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control311() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("

                            <!-- Free Text Field -->
                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 81801, 86, True})
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control312() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("
                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 81937, 34, True})
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3FreeText() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.GenericField3FreeText = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "GenericField3FreeText"

        __ctrl.Width = New System.Web.UI.WebControls.Unit(408, System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Height = New System.Web.UI.WebControls.Unit(75, System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.MultiLine

        __ctrl.Rows = 5

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 81971, 127, False})
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control313() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("
                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 82098, 30, True})
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3FreeTextDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.GenericField3FreeTextDiv = __ctrl

        __ctrl.ID = "GenericField3FreeTextDiv"

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control312)
        __parser.AddParsedSubObject(Me.__BuildControlGenericField3FreeText)
        __parser.AddParsedSubObject(Me.__BuildControl__control313)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 81887, 247, False})
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control314() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("

                            <!-- Password Field -->
                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 82134, 85, True})
        Return __ctrl

    End Function

End Class
End Namespace

' Builds part of the add-password page's control tree in code: the password, select-list, radio
' and date inputs of the third generic field, the outer container that gathers all of that field's
' inputs, and the start of the fourth field's label cell. Each builder creates one control, stores
' it in the page field of the same name, sets its properties and passes it to
' __PageInspector_SetTraceData before returning it. Container builders call the smaller builders
' and append the results with AddParsedSubObject, so the order of those calls is the render order.
' Literal controls carry raw HTML fragments whose opening and closing table tags are split across
' siblings, so the sequence must stay intact.
Imports Microsoft.VisualBasic
Imports System.Collections.Generic
Imports System
Imports System.Data.SqlClient
Imports System.Web
Imports System.Web.Security
Imports System.Web.UI
Imports System.Web.UI.WebControls

Imports System.Linq
Imports System.Web.UI.WebControls.WebParts
Imports System.Web.UI.HtmlControls

Imports System.Web.HttpServerUtility
Imports AjaxControlToolkit
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_shared_addpassword_aspx
    Inherits passwords_shared_addpassword


    <DebuggerNonUserCode()>
    Private Function __BuildControl__control315() As LiteralControl
        ' The fragment opens a table, a row and a 290-pixel cell and leaves them open;
        ' __BuildControl__control316 and __BuildControl__control319 supply the matching closing
        ' tags, so these three must stay in the order GenericField3PasswordDiv adds them.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td style=""width: 290px;"">" & vbCrLf & "                                            ")
        ' Every builder passes the new control plus four fixed values to
        ' __PageInspector_SetTraceData; the last value is True for the literal controls and False
        ' for the server controls.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 82269, 240, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3Password() As TextBox
        Dim ctrl As TextBox = New TextBox()
        ' The field is assigned before any configuration, so page code holds a reference to this
        ' exact instance; calling the builder again would leave the field pointing at the newer
        ' control.
        GenericField3Password = ctrl
        ' The skin is applied first, so every property set after it overrides the theme's value
        ' for that property.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3Password"
        ctrl.Width = New Unit(410, UnitType.Pixel)
        ' In password mode the text box does not write its Text into the rendered HTML, so a value
        ' typed before a postback is not shown again after it.
        ctrl.TextMode = TextBoxMode.Password
        ctrl.CssClass = "floatLeft"
        ctrl.AutoCompleteType = AutoCompleteType.Disabled
        ' The raw attribute is written in addition to AutoCompleteType, so the rendered input
        ' explicitly carries autocomplete="off" and browsers are asked not to prefill or remember
        ' the value.
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 82509, 171, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control316() As LiteralControl
        ' Closes the 290-pixel cell opened by __BuildControl__control315 and opens a second cell
        ' holding a nested table, whose first top-aligned cell receives the copy-to-clipboard div.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td>" & vbCrLf & "                                            <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                                <tr>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 82680, 372, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCopyClipboard5() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        CopyClipboard5 = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "multiple")
        ctrl.ID = "CopyClipboard5"
        ' Both passwordvalue and clipValue are rendered as empty attributes when the div is built.
        CType(ctrl, IAttributeAccessor).SetAttribute("passwordvalue", "")
        CType(ctrl, IAttributeAccessor).SetAttribute("title", "Copy to clipboard")
        CType(ctrl, IAttributeAccessor).SetAttribute("clipValue", "")
        ' The value is the password text box ID, a ¿ separator and then a second segment.
        ' Splitting it on ¿ gives two parts, with index 0 equal to "GenericField3Password", so
        ' renaming that text box also requires changing this string.
        CType(ctrl, IAttributeAccessor).SetAttribute("commandargument", "GenericField3Password¿Filler_So_Split_Works_In_Clipboard.min.js")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left: 4px; margin-top: 2px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 83052, 244, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control317() As LiteralControl
        ' Closes the clipboard cell and opens the next top-aligned cell, which receives the
        ' visibility toggle button.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 83296, 188, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3VisibilityButton() As ImageButton
        Dim ctrl As ImageButton = New ImageButton()
        GenericField3VisibilityButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3VisibilityButton"
        ctrl.ImageUrl = "~/images/zoomin.png"
        ctrl.ToolTip = "Click to toggle password visibility"
        ' Both image buttons use TabIndex 101. When indexes are equal, the browser tabs between
        ' them in document order, so the visibility button is reached before the generate button.
        ctrl.TabIndex = 101
        ' With CausesValidation False, clicking posts back without running the page's validators,
        ' so the toggle works even while required fields are still empty.
        ctrl.CausesValidation = False
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "margin-top: 2px; margin-left: 4px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 83484, 229, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control318() As LiteralControl
        ' A non-breaking space follows the visibility button before its cell closes. The next cell
        ' then opens for the generate button.
        Dim ctrl As LiteralControl = New LiteralControl("&nbsp;</td>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 83713, 140, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3GeneratePasswordButton() As ImageButton
        Dim ctrl As ImageButton = New ImageButton()
        GenericField3GeneratePasswordButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3GeneratePasswordButton"
        ctrl.ImageUrl = "~/images/generatepassword.png"
        ctrl.ToolTip = "Click to generate a new password"
        ctrl.TabIndex = 101
        ' Generating a password skips validation in the same way as the visibility toggle.
        ctrl.CausesValidation = False
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "margin-left: 5px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 83853, 225, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control319() As LiteralControl
        ' Closes, in order, the generate button's cell, the nested row and table, the outer cell,
        ' row and table. Together these balance every tag opened by __BuildControl__control315 and
        ' __BuildControl__control316.
        Dim ctrl As LiteralControl = New LiteralControl("&nbsp;</td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                            </table>" & vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </table>" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 84078, 282, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3PasswordDiv() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        GenericField3PasswordDiv = ctrl
        ctrl.ID = "GenericField3PasswordDiv"
        ' AddParsedSubObject appends children in call order, which is their render order. The nine
        ' children alternate between HTML literals and server controls, starting and ending with a
        ' literal.
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.__BuildControl__control315())
        parser.AddParsedSubObject(Me.__BuildControlGenericField3Password())
        parser.AddParsedSubObject(Me.__BuildControl__control316())
        parser.AddParsedSubObject(Me.__BuildControlCopyClipboard5())
        parser.AddParsedSubObject(Me.__BuildControl__control317())
        parser.AddParsedSubObject(Me.__BuildControlGenericField3VisibilityButton())
        parser.AddParsedSubObject(Me.__BuildControl__control318())
        parser.AddParsedSubObject(Me.__BuildControlGenericField3GeneratePasswordButton())
        parser.AddParsedSubObject(Me.__BuildControl__control319())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 82219, 2147, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control320() As LiteralControl
        ' The HTML comment is rendered into the page output just before the select-list container,
        ' so it is visible in the page source.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Select List Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 84366, 88, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control321() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 84502, 34, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3Select() As RadComboBox
        Dim ctrl As RadComboBox = New RadComboBox()
        GenericField3Select = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3Select"
        ' The Telerik "Metro" skin is set after ApplyStyleSheetSkin, so it wins over any skin
        ' value from the theme.
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Unit(414, UnitType.Pixel)
        ' The drop-down is capped at 220 pixels tall, and longer item lists scroll inside it.
        ctrl.MaxHeight = New Unit(220, UnitType.Pixel)
        ' Contains filtering matches typed text anywhere in an item: typing "ank" keeps an item
        ' "Bank". With AllowCustomText False the box must end on an existing item, and
        ' MarkFirstMatch False stops the first match from being highlighted automatically.
        ctrl.Filter = RadComboBoxFilter.Contains
        ctrl.AllowCustomText = False
        ctrl.MarkFirstMatch = False
        ' These three strings name client-side JavaScript functions that the combo box calls on
        ' focus, after items are requested and while the drop-down is closing. They must be
        ' defined on the page under exactly these names.
        ctrl.OnClientFocus = "OnClientFocus"
        ctrl.OnClientItemsRequested = "onItemsRequested"
        ctrl.OnClientDropDownClosing = "onDropDownClosing"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 84536, 455, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control322() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 84991, 30, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3SelectDiv() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        GenericField3SelectDiv = ctrl
        ctrl.ID = "GenericField3SelectDiv"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.__BuildControl__control321())
        ' The combo box sits between two whitespace literals and is the container's only server
        ' control.
        parser.AddParsedSubObject(Me.__BuildControlGenericField3Select())
        parser.AddParsedSubObject(Me.__BuildControl__control322())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 84454, 573, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control323() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Radio Buttons Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 85027, 90, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control324() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 85164, 34, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3Radio() As RadioButtonList
        Dim ctrl As RadioButtonList = New RadioButtonList()
        GenericField3Radio = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3Radio"
        ' Horizontal direction with Flow layout renders the options one after another in inline
        ' elements instead of a table, so the 410-pixel width decides where they wrap.
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ctrl.RepeatLayout = RepeatLayout.Flow
        ctrl.Width = New Unit(410, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 85198, 177, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control325() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 85375, 30, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3RadioDiv() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        GenericField3RadioDiv = ctrl
        ctrl.ID = "GenericField3RadioDiv"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.__BuildControl__control324())
        parser.AddParsedSubObject(Me.__BuildControlGenericField3Radio())
        parser.AddParsedSubObject(Me.__BuildControl__control325())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 85117, 294, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control326() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Date Picker Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 85411, 88, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control327() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 85567, 34, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control328(ByVal dateInput As RadDateInput)
        ' The picker already owns its DateInput child, so this method only sets the ID on that
        ' existing instance, giving the text input a stable ID.
        dateInput.ID = "GenericField3DateDateInput"
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3Date() As RadDatePicker
        Dim ctrl As RadDatePicker = New RadDatePicker()
        GenericField3Date = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3Date"
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        ctrl.Width = New Unit(440, UnitType.Pixel)
        ctrl.Skin = "Metro"
        ' Runs after the picker's own properties are set and receives ctrl.DateInput, so the ID
        ' lands on the instance the picker renders.
        Me.__BuildControl__control328(ctrl.DateInput)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 85601, 286, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control329() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 85887, 30, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3DateDiv() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        GenericField3DateDiv = ctrl
        ctrl.ID = "GenericField3DateDiv"
        ' The 440-pixel container width matches the picker's Width of 440 pixels, so the picker
        ' fits exactly.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 440px;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.__BuildControl__control327())
        parser.AddParsedSubObject(Me.__BuildControlGenericField3Date())
        parser.AddParsedSubObject(Me.__BuildControl__control329())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 85499, 424, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control330() As LiteralControl
        ' Closes a cell, row and table opened by an earlier literal in GenericField3Div's
        ' sequence, ending the third field's layout.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 85923, 98, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3Div() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        GenericField3Div = ctrl
        ctrl.ID = "GenericField3Div"
        ' The bottom padding separates the third field's block from whatever follows it.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-bottom: 5px;")
        ' The label, the required marker and every input container for the field (text, free text,
        ' password, select, radio and date) are appended unconditionally, each preceded by a
        ' literal. The final literal closes the layout table, so it must stay the last child.
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.__BuildControl__control306())
        parser.AddParsedSubObject(Me.__BuildControlGenericField3Label())
        parser.AddParsedSubObject(Me.__BuildControlGenericField3_Required())
        parser.AddParsedSubObject(Me.__BuildControl__control308())
        parser.AddParsedSubObject(Me.__BuildControlGenericField3TextDiv())
        parser.AddParsedSubObject(Me.__BuildControl__control311())
        parser.AddParsedSubObject(Me.__BuildControlGenericField3FreeTextDiv())
        parser.AddParsedSubObject(Me.__BuildControl__control314())
        parser.AddParsedSubObject(Me.__BuildControlGenericField3PasswordDiv())
        parser.AddParsedSubObject(Me.__BuildControl__control320())
        parser.AddParsedSubObject(Me.__BuildControlGenericField3SelectDiv())
        parser.AddParsedSubObject(Me.__BuildControl__control323())
        parser.AddParsedSubObject(Me.__BuildControlGenericField3RadioDiv())
        parser.AddParsedSubObject(Me.__BuildControl__control326())
        parser.AddParsedSubObject(Me.__BuildControlGenericField3DateDiv())
        parser.AddParsedSubObject(Me.__BuildControl__control330())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 80928, 5099, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control331() As LiteralControl
        ' Whitespace separating the third field's block from the fourth field's markup.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 86027, 16, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control332() As LiteralControl
        ' Opens a 645-pixel table, a row, a 140-pixel top-aligned label cell and a div. They stay
        ' open so the label and required marker land inside them, and __BuildControl__control334
        ' later closes the div and the cell.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing=""0"" border=""0"" width=""645px"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top; width: 140px;"">" & vbCrLf & "                            <div style=""width: 140px;"">" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 86114, 272, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4Label() As Label
        Dim ctrl As Label = New Label()
        GenericField4Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField4Label"
        ' The label starts with fixed text, and page code can change it through the
        ' GenericField4Label field.
        ctrl.Text = "Generic Field 4"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 86386, 85, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control333() As LiteralControl
        ' The asterisk is the only child of the required-marker span.
        Dim ctrl As LiteralControl = New LiteralControl("*")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 86542, 1, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4_Required() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("span")
        GenericField4_Required = ctrl
        ctrl.ID = "GenericField4_Required"
        ' The requiredField class is written as a plain attribute, and together with the span's ID
        ' it lets stylesheets and page code find the marker.
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "requiredField")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.__BuildControl__control333())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 86471, 79, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control334() As LiteralControl
        ' Closes the label div and cell, then opens a top-aligned cell for the fourth field's
        ' inputs. It also emits an HTML comment that marks where the text input follows.
        Dim ctrl As LiteralControl = New LiteralControl("</div>" & vbCrLf & "                        </td>" & vbCrLf & "                        <td style=""vertical-align: top;"">" & vbCrLf & "                            <!-- Text Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 86550, 175, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control335() As LiteralControl
        ' Whitespace literal placed ahead of the fourth field's text input markup.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 86771, 34, True})
        Return ctrl
    End Function
End Class
End Namespace

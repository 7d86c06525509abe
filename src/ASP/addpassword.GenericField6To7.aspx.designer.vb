Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_shared_addpassword_aspx
    Inherits Global.passwords_shared_addpassword

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6PasswordDiv() As HtmlGenericControl
        Dim __ctrl As New HtmlGenericControl("div")
        Me.GenericField6PasswordDiv = __ctrl
        __ctrl.ID = "GenericField6PasswordDiv"
        Dim __ctrl1 As LiteralControl = Me.__BuildControl__control393()
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As TextBox = Me.__BuildControlGenericField6Password()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As LiteralControl = Me.__BuildControl__control394()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As HtmlGenericControl = Me.__BuildControlCopyClipboard8()
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As LiteralControl = Me.__BuildControl__control395()
        __parser.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 As ImageButton = Me.__BuildControlGenericField6VisibilityButton()
        __parser.AddParsedSubObject(__ctrl6)
        Dim __ctrl7 As LiteralControl = Me.__BuildControl__control396()
        __parser.AddParsedSubObject(__ctrl7)
        Dim __ctrl8 As ImageButton = Me.__BuildControlGenericField6GeneratePasswordButton()
        __parser.AddParsedSubObject(__ctrl8)
        Dim __ctrl9 As LiteralControl = Me.__BuildControl__control397()
        __parser.AddParsedSubObject(__ctrl9)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 97564, 2147, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control398() As LiteralControl
        Dim __ctrl As New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Select List Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 99711, 88, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control399() As LiteralControl
        Dim __ctrl As New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 99847, 34, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6Select() As RadComboBox
        Dim __ctrl As New RadComboBox()
        Me.GenericField6Select = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField6Select"
        __ctrl.Skin = "Metro"
        __ctrl.CausesValidation = False
        __ctrl.Width = New Unit(414, UnitType.Pixel)
        __ctrl.MaxHeight = New Unit(220, UnitType.Pixel)
        __ctrl.Filter = RadComboBoxFilter.Contains
        __ctrl.AllowCustomText = False
        __ctrl.MarkFirstMatch = False
        __ctrl.OnClientFocus = "OnClientFocus"
        __ctrl.OnClientItemsRequested = "onItemsRequested"
        __ctrl.OnClientDropDownClosing = "onDropDownClosing"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 99881, 455, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control400() As LiteralControl
        Dim __ctrl As New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 100336, 30, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6SelectDiv() As HtmlGenericControl
        Dim __ctrl As New HtmlGenericControl("div")
        Me.GenericField6SelectDiv = __ctrl
        __ctrl.ID = "GenericField6SelectDiv"
        Dim __ctrl1 As LiteralControl = Me.__BuildControl__control399()
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As RadComboBox = Me.__BuildControlGenericField6Select()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As LiteralControl = Me.__BuildControl__control400()
        __parser.AddParsedSubObject(__ctrl3)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 99799, 573, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control401() As LiteralControl
        Dim __ctrl As New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Radio Buttons Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 100372, 90, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control402() As LiteralControl
        Dim __ctrl As New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 100509, 34, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6Radio() As RadioButtonList
        Dim __ctrl As New RadioButtonList()
        Me.GenericField6Radio = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField6Radio"
        __ctrl.RepeatDirection = RepeatDirection.Horizontal
        __ctrl.RepeatLayout = RepeatLayout.Flow
        __ctrl.Width = New Unit(410, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 100543, 177, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control403() As LiteralControl
        Dim __ctrl As New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 100720, 30, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6RadioDiv() As HtmlGenericControl
        Dim __ctrl As New HtmlGenericControl("div")
        Me.GenericField6RadioDiv = __ctrl
        __ctrl.ID = "GenericField6RadioDiv"
        Dim __ctrl1 As LiteralControl = Me.__BuildControl__control402()
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As RadioButtonList = Me.__BuildControlGenericField6Radio()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As LiteralControl = Me.__BuildControl__control403()
        __parser.AddParsedSubObject(__ctrl3)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 100462, 294, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control404() As LiteralControl
        Dim __ctrl As New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Date Picker Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 100756, 88, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control405() As LiteralControl
        Dim __ctrl As New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 100912, 34, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control406(ByVal __ctrl As RadDateInput)
        __ctrl.ID = "GenericField6DateDateInput"
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6Date() As RadDatePicker
        Dim __ctrl As New RadDatePicker()
        Me.GenericField6Date = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField6Date"
        CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        __ctrl.Width = New Unit(440, UnitType.Pixel)
        __ctrl.Skin = "Metro"
        Me.__BuildControl__control406(__ctrl.DateInput)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 100946, 286, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control407() As LiteralControl
        Dim __ctrl As New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 101232, 30, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6DateDiv() As HtmlGenericControl
        Dim __ctrl As New HtmlGenericControl("div")
        Me.GenericField6DateDiv = __ctrl
        __ctrl.ID = "GenericField6DateDiv"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 440px;")
        Dim __ctrl1 As LiteralControl = Me.__BuildControl__control405()
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As RadDatePicker = Me.__BuildControlGenericField6Date()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As LiteralControl = Me.__BuildControl__control407()
        __parser.AddParsedSubObject(__ctrl3)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 100844, 424, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control408() As LiteralControl
        Dim __ctrl As New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 101268, 98, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6Div() As HtmlGenericControl
        Dim __ctrl As New HtmlGenericControl("div")
        Me.GenericField6Div = __ctrl
        __ctrl.ID = "GenericField6Div"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "padding-bottom: 5px;")
        Dim __ctrl1 As LiteralControl = Me.__BuildControl__control384()
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As Label = Me.__BuildControlGenericField6Label()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As HtmlGenericControl = Me.__BuildControlGenericField6_Required()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As LiteralControl = Me.__BuildControl__control386()
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As HtmlGenericControl = Me.__BuildControlGenericField6TextDiv()
        __parser.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 As LiteralControl = Me.__BuildControl__control389()
        __parser.AddParsedSubObject(__ctrl6)
        Dim __ctrl7 As HtmlGenericControl = Me.__BuildControlGenericField6FreeTextDiv()
        __parser.AddParsedSubObject(__ctrl7)
        Dim __ctrl8 As LiteralControl = Me.__BuildControl__control392()
        __parser.AddParsedSubObject(__ctrl8)
        Dim __ctrl9 As HtmlGenericControl = Me.__BuildControlGenericField6PasswordDiv()
        __parser.AddParsedSubObject(__ctrl9)
        Dim __ctrl10 As LiteralControl = Me.__BuildControl__control398()
        __parser.AddParsedSubObject(__ctrl10)
        Dim __ctrl11 As HtmlGenericControl = Me.__BuildControlGenericField6SelectDiv()
        __parser.AddParsedSubObject(__ctrl11)
        Dim __ctrl12 As LiteralControl = Me.__BuildControl__control401()
        __parser.AddParsedSubObject(__ctrl12)
        Dim __ctrl13 As HtmlGenericControl = Me.__BuildControlGenericField6RadioDiv()
        __parser.AddParsedSubObject(__ctrl13)
        Dim __ctrl14 As LiteralControl = Me.__BuildControl__control404()
        __parser.AddParsedSubObject(__ctrl14)
        Dim __ctrl15 As HtmlGenericControl = Me.__BuildControlGenericField6DateDiv()
        __parser.AddParsedSubObject(__ctrl15)
        Dim __ctrl16 As LiteralControl = Me.__BuildControl__control408()
        __parser.AddParsedSubObject(__ctrl16)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 96273, 5099, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control409() As LiteralControl
        Dim __ctrl As New LiteralControl(vbCrLf & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 101372, 16, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control410() As LiteralControl
        Dim __ctrl As New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing=""0"" border=""0"" width=""645px"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top; width: 140px;"">" & vbCrLf & "                            <div style=""width: 140px;"">" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 101459, 272, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7Label() As Label
        Dim __ctrl As New Label()
        Me.GenericField7Label = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField7Label"
        __ctrl.Text = "Generic Field 7"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 101731, 85, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control411() As LiteralControl
        Dim __ctrl As New LiteralControl("*")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 101887, 1, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7_Required() As HtmlGenericControl
        Dim __ctrl As New HtmlGenericControl("span")
        Me.GenericField7_Required = __ctrl
        __ctrl.ID = "GenericField7_Required"
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "requiredField")
        Dim __ctrl1 As LiteralControl = Me.__BuildControl__control411()
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 101816, 79, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control412() As LiteralControl
        Dim __ctrl As New LiteralControl("</div>" & vbCrLf & "                        </td>" & vbCrLf & "                        <td style=""vertical-align: top;"">" & vbCrLf & "                            <!-- Text Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 101895, 175, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control413() As LiteralControl
        Dim __ctrl As New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 102116, 34, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7() As TextBox
        Dim __ctrl As New TextBox()
        Me.GenericField7 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField7"
        __ctrl.Width = New Unit(410, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 102150, 75, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control414() As LiteralControl
        Dim __ctrl As New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 102225, 30, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7TextDiv() As HtmlGenericControl
        Dim __ctrl As New HtmlGenericControl("div")
        Me.GenericField7TextDiv = __ctrl
        __ctrl.ID = "GenericField7TextDiv"
        Dim __ctrl1 As LiteralControl = Me.__BuildControl__control413()
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As TextBox = Me.__BuildControlGenericField7()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As LiteralControl = Me.__BuildControl__control414()
        __parser.AddParsedSubObject(__ctrl3)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 102070, 191, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control415() As LiteralControl
        Dim __ctrl As New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Free Text Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 102261, 86, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control416() As LiteralControl
        Dim __ctrl As New LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 102397, 34, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7FreeText() As TextBox
        Dim __ctrl As New TextBox()
        Me.GenericField7FreeText = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField7FreeText"
        __ctrl.Width = New Unit(408, UnitType.Pixel)
        __ctrl.Height = New Unit(75, UnitType.Pixel)
        __ctrl.TextMode = TextBoxMode.MultiLine
        __ctrl.Rows = 5
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 102431, 127, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control417() As LiteralControl
        Dim __ctrl As New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 102558, 30, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7FreeTextDiv() As HtmlGenericControl
        Dim __ctrl As New HtmlGenericControl("div")
        Me.GenericField7FreeTextDiv = __ctrl
        __ctrl.ID = "GenericField7FreeTextDiv"
        Dim __ctrl1 As LiteralControl = Me.__BuildControl__control416()
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As TextBox = Me.__BuildControlGenericField7FreeText()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As LiteralControl = Me.__BuildControl__control417()
        __parser.AddParsedSubObject(__ctrl3)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 102347, 247, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control418() As LiteralControl
        Dim __ctrl As New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Password Field -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 102594, 85, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control419() As LiteralControl
        Dim __ctrl As New LiteralControl(vbCrLf & "                                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td style=""width: 290px;"">" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 102729, 240, True})
        Return __ctrl
    End Function

End Class
End Namespace

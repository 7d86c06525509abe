Namespace ASP
Partial Public Class passwords_shared_addpassword_aspx
    Inherits Global.passwords_shared_addpassword

    '''<summary>
    '''__BuildControl__control271 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control271() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ControlChars.NewLine & ControlChars.NewLine & "                            <!-- Radio Buttons Field -->" & ControlChars.NewLine & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 74785, 90, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control272 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control272() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ControlChars.NewLine & "                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 74922, 34, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlGenericField1Radio control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1Radio() As System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As System.Web.UI.WebControls.RadioButtonList

        __ctrl = New System.Web.UI.WebControls.RadioButtonList()
        Me.GenericField1Radio = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField1Radio"
        __ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        __ctrl.RepeatLayout = System.Web.UI.WebControls.RepeatLayout.Flow
        __ctrl.Width = New System.Web.UI.WebControls.Unit(410.0R, System.Web.UI.WebControls.UnitType.Pixel)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 74956, 177, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control273 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control273() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ControlChars.NewLine & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 75133, 30, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlGenericField1RadioDiv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1RadioDiv() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField1RadioDiv = __ctrl
        __ctrl.ID = "GenericField1RadioDiv"

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control272

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.RadioButtonList
        __ctrl2 = Me.__BuildControlGenericField1Radio

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control273

        __parser.AddParsedSubObject(__ctrl3)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 74875, 294, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control274 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control274() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ControlChars.NewLine & ControlChars.NewLine & "                            <!-- Date Picker Field -->" & ControlChars.NewLine & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 75169, 88, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control275 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control275() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ControlChars.NewLine & "                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 75325, 34, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control276 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control276(ByVal __ctrl As Telerik.Web.UI.RadDateInput)

        __ctrl.ID = "GenericField1DateDateInput"

    End Sub

    '''<summary>
    '''__BuildControlGenericField1Date control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1Date() As Telerik.Web.UI.RadDatePicker

        Dim __ctrl As Telerik.Web.UI.RadDatePicker

        __ctrl = New Telerik.Web.UI.RadDatePicker()
        Me.GenericField1Date = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField1Date"
        __ctrl.Attributes("Style") = "vertical-align: middle;"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(440.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Skin = "Metro"
        Me.__BuildControl__control276(__ctrl.DateInput)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 75359, 286, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control277 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control277() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ControlChars.NewLine & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 75645, 30, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlGenericField1DateDiv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1DateDiv() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField1DateDiv = __ctrl
        __ctrl.ID = "GenericField1DateDiv"
        __ctrl.Attributes("style") = "width: 440px;"

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control275

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Telerik.Web.UI.RadDatePicker
        __ctrl2 = Me.__BuildControlGenericField1Date

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control277

        __parser.AddParsedSubObject(__ctrl3)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 75257, 424, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control278 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control278() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ControlChars.NewLine & "                        </td>" & ControlChars.NewLine & "                    </tr>" & ControlChars.NewLine & "                </table>" & ControlChars.NewLine & "            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 75681, 98, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlGenericField1Div control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1Div() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField1Div = __ctrl
        __ctrl.ID = "GenericField1Div"
        __ctrl.Attributes("style") = "padding-bottom: 5px;"

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control254

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.Label
        __ctrl2 = Me.__BuildControlGenericField1Label

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl3 = Me.__BuildControlGenericField1_Required

        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As System.Web.UI.LiteralControl
        __ctrl4 = Me.__BuildControl__control256

        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl5 = Me.__BuildControlGenericField1TextDiv

        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As System.Web.UI.LiteralControl
        __ctrl6 = Me.__BuildControl__control259

        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl7 = Me.__BuildControlGenericField1FreeTextDiv

        __parser.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As System.Web.UI.LiteralControl
        __ctrl8 = Me.__BuildControl__control262

        __parser.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl9 = Me.__BuildControlGenericField1PasswordDiv

        __parser.AddParsedSubObject(__ctrl9)

        Dim __ctrl10 As System.Web.UI.LiteralControl
        __ctrl10 = Me.__BuildControl__control268

        __parser.AddParsedSubObject(__ctrl10)

        Dim __ctrl11 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl11 = Me.__BuildControlGenericField1SelectDiv

        __parser.AddParsedSubObject(__ctrl11)

        Dim __ctrl12 As System.Web.UI.LiteralControl
        __ctrl12 = Me.__BuildControl__control271

        __parser.AddParsedSubObject(__ctrl12)

        Dim __ctrl13 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl13 = Me.__BuildControlGenericField1RadioDiv

        __parser.AddParsedSubObject(__ctrl13)

        Dim __ctrl14 As System.Web.UI.LiteralControl
        __ctrl14 = Me.__BuildControl__control274

        __parser.AddParsedSubObject(__ctrl14)

        Dim __ctrl15 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl15 = Me.__BuildControlGenericField1DateDiv

        __parser.AddParsedSubObject(__ctrl15)

        Dim __ctrl16 As System.Web.UI.LiteralControl
        __ctrl16 = Me.__BuildControl__control278

        __parser.AddParsedSubObject(__ctrl16)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 70686, 5099, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control279 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control279() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ControlChars.NewLine & "            " & ControlChars.NewLine & "            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 75785, 28, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control280 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control280() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ControlChars.NewLine & "                <table cellpadding=""0"" cellspacing=""0"" border=""0"" width=""645px"">" & ControlChars.NewLine & "                    <tr>" & ControlChars.NewLine & "                        <td style=""vertical-align: top; width: 140px;"">" & ControlChars.NewLine & "                            <div style=""width: 140px;"">" & ControlChars.NewLine & "                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 75884, 272, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlGenericField2Label control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField2Label() As System.Web.UI.WebControls.Label

        Dim __ctrl As System.Web.UI.WebControls.Label

        __ctrl = New System.Web.UI.WebControls.Label()
        Me.GenericField2Label = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField2Label"
        __ctrl.Text = "Generic Field 2"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 76156, 85, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control281 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control281() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("*")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 76312, 1, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlGenericField2_Required control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField2_Required() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("span")
        Me.GenericField2_Required = __ctrl
        __ctrl.ID = "GenericField2_Required"
        __ctrl.Attributes("class") = "requiredField"

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control281

        __parser.AddParsedSubObject(__ctrl1)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 76241, 79, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control282 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control282() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("</div>" & ControlChars.NewLine & "                        </td>" & ControlChars.NewLine & "                        <td style=""vertical-align: top;"">" & ControlChars.NewLine & "                            <!-- Text Field -->" & ControlChars.NewLine & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 76320, 175, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control283 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control283() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ControlChars.NewLine & "                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 76541, 34, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlGenericField2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField2() As System.Web.UI.WebControls.TextBox

        Dim __ctrl As System.Web.UI.WebControls.TextBox

        __ctrl = New System.Web.UI.WebControls.TextBox()
        Me.GenericField2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField2"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(410.0R, System.Web.UI.WebControls.UnitType.Pixel)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 76575, 75, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control284 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control284() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ControlChars.NewLine & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 76650, 30, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlGenericField2TextDiv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField2TextDiv() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField2TextDiv = __ctrl
        __ctrl.ID = "GenericField2TextDiv"

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control283

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.TextBox
        __ctrl2 = Me.__BuildControlGenericField2

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control284

        __parser.AddParsedSubObject(__ctrl3)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 76495, 191, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control285 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control285() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ControlChars.NewLine & ControlChars.NewLine & "                            <!-- Free Text Field -->" & ControlChars.NewLine & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 76686, 86, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control286 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control286() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ControlChars.NewLine & "                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 76822, 34, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlGenericField2FreeText control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField2FreeText() As System.Web.UI.WebControls.TextBox

        Dim __ctrl As System.Web.UI.WebControls.TextBox

        __ctrl = New System.Web.UI.WebControls.TextBox()
        Me.GenericField2FreeText = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField2FreeText"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(408.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(75.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.MultiLine
        __ctrl.Rows = 5

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 76856, 127, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control287 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control287() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ControlChars.NewLine & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 76983, 30, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlGenericField2FreeTextDiv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField2FreeTextDiv() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField2FreeTextDiv = __ctrl
        __ctrl.ID = "GenericField2FreeTextDiv"

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control286

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.TextBox
        __ctrl2 = Me.__BuildControlGenericField2FreeText

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control287

        __parser.AddParsedSubObject(__ctrl3)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 76772, 247, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control288 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control288() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ControlChars.NewLine & ControlChars.NewLine & "                            <!-- Password Field -->" & ControlChars.NewLine & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 77019, 85, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control289 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control289() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ControlChars.NewLine & "                                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & ControlChars.NewLine & "                                    <tr>" & ControlChars.NewLine & "                                        <td style=""width: 290px;"">" & ControlChars.NewLine & "                                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 77154, 240, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlGenericField2Password control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField2Password() As System.Web.UI.WebControls.TextBox

        Dim __ctrl As System.Web.UI.WebControls.TextBox

        __ctrl = New System.Web.UI.WebControls.TextBox()
        Me.GenericField2Password = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField2Password"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(410.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.Password
        __ctrl.CssClass = "floatLeft"
        __ctrl.AutoCompleteType = System.Web.UI.WebControls.AutoCompleteType.Disabled
        __ctrl.Attributes("autocomplete") = "off"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 77394, 171, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control290 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control290() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ControlChars.NewLine & "                                        </td>" & ControlChars.NewLine & "                                        <td>" & ControlChars.NewLine & "                                            <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & ControlChars.NewLine & "                                                <tr>" & ControlChars.NewLine & "                                                    <td valign=""top"">" & ControlChars.NewLine & "                                                        ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 77565, 372, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlCopyClipboard4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCopyClipboard4() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.CopyClipboard4 = __ctrl
        __ctrl.Attributes("class") = "multiple"
        __ctrl.ID = "CopyClipboard4"
        __ctrl.Attributes("passwordvalue") = ""
        __ctrl.Attributes("title") = "Copy to clipboard"
        __ctrl.Attributes("clipValue") = ""
        __ctrl.Attributes("commandargument") = "GenericField2Password¿Filler_So_Split_Works_In_Clipboard.min.js"
        __ctrl.Attributes("style") = "margin-left: 4px; margin-top: 2px;"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 77937, 244, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control291 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control291() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(ControlChars.NewLine & "                                                    </td>" & ControlChars.NewLine & "                                                    <td valign=""top"">" & ControlChars.NewLine & "                                                        ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 78181, 188, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlGenericField2VisibilityButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField2VisibilityButton() As System.Web.UI.WebControls.ImageButton

        Dim __ctrl As System.Web.UI.WebControls.ImageButton

        __ctrl = New System.Web.UI.WebControls.ImageButton()
        Me.GenericField2VisibilityButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField2VisibilityButton"
        __ctrl.ImageUrl = "~/images/zoomin.png"
        __ctrl.ToolTip = "Click to toggle password visibility"
        __ctrl.TabIndex = CType(101, Short)
        __ctrl.CausesValidation = False
        __ctrl.Attributes("Style") = "margin-top: 2px; margin-left: 4px;"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 78369, 229, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control292 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control292() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("&nbsp;</td>" & ControlChars.NewLine & "                                                    <td valign=""top"">" & ControlChars.NewLine & "                                                        ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 78598, 140, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlGenericField2GeneratePasswordButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField2GeneratePasswordButton() As System.Web.UI.WebControls.ImageButton

        Dim __ctrl As System.Web.UI.WebControls.ImageButton

        __ctrl = New System.Web.UI.WebControls.ImageButton()
        Me.GenericField2GeneratePasswordButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField2GeneratePasswordButton"
        __ctrl.ImageUrl = "~/images/generatepassword.png"
        __ctrl.ToolTip = "Click to generate a new password"
        __ctrl.TabIndex = CType(101, Short)
        __ctrl.CausesValidation = False
        __ctrl.Attributes("Style") = "margin-left: 5px;"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 78738, 225, False})
        Return __ctrl
    End Function

End Class
End Namespace

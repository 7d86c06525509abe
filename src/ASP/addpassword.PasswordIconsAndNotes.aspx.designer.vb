Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class passwords_shared_addpassword_aspx
    Inherits Global.passwords_shared_addpassword










    <DebuggerNonUserCode()> _
    Private Function __BuildControlComplianceMandatoryImage() As Image
        Dim ctrl As Image = New Image()
        Me.ComplianceMandatoryImage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ComplianceMandatoryImage"
        ctrl.ImageUrl = "~/images/enabled.png"
        ctrl.ImageAlign = ImageAlign.AbsMiddle
        CType(ctrl, IAttributeAccessor).SetAttribute("CausesValidation", "false")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: -5px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 133528, 164, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control585() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 133692, 22, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlLabel13() As Label
        Dim ctrl As Label = New Label()
        Me.Label13 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label13"
        ctrl.Text = "Compliance Mandatory"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 133714, 79, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control586() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 133793, 24, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlPreventBadPasswordUseImage() As Image
        Dim ctrl As Image = New Image()
        Me.PreventBadPasswordUseImage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PreventBadPasswordUseImage"
        ctrl.ImageUrl = "~/images/enabled.png"
        ctrl.ImageAlign = ImageAlign.AbsMiddle
        CType(ctrl, IAttributeAccessor).SetAttribute("CausesValidation", "false")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-left: 30px; margin-top: -5px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 133817, 186, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control587() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 134003, 22, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlLabel3() As Label
        Dim ctrl As Label = New Label()
        Me.Label3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label3"
        ctrl.Text = "Prevent Bad Password Usage"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 134025, 84, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control588() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                </div>         " & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 134109, 47, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlPasswordIconsDiv() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.PasswordIconsDiv = ctrl
        ctrl.ID = "PasswordIconsDiv"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "float: left; position: relative;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.__BuildControl__control584())
        parser.AddParsedSubObject(Me.__BuildControlComplianceMandatoryImage())
        parser.AddParsedSubObject(Me.__BuildControl__control585())
        parser.AddParsedSubObject(Me.__BuildControlLabel13())
        parser.AddParsedSubObject(Me.__BuildControl__control586())
        parser.AddParsedSubObject(Me.__BuildControlPreventBadPasswordUseImage())
        parser.AddParsedSubObject(Me.__BuildControl__control587())
        parser.AddParsedSubObject(Me.__BuildControlLabel3())
        parser.AddParsedSubObject(Me.__BuildControl__control588())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 133358, 804, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control589() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        </div>" & vbCrLf & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 134162, 28, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlbottomPositionDiv() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.bottomPositionDiv = ctrl
        ctrl.ID = "bottomPositionDiv"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "height: 1px; float: left; width: 510px; position: relative; margin-top: 10px; margin-bottom: 5px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 134190, 155, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control590() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 134345, 10, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlPasswordDetailsPage() As Telerik.Web.UI.RadPageView
        Dim ctrl As Telerik.Web.UI.RadPageView = New Telerik.Web.UI.RadPageView()
        Me.PasswordDetailsPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordDetailsPage"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.__BuildControl__control217())
        parser.AddParsedSubObject(Me.__BuildControlTitleDiv())
        parser.AddParsedSubObject(Me.__BuildControl__control221())
        parser.AddParsedSubObject(Me.__BuildControlPasswordResetDiv())
        parser.AddParsedSubObject(Me.__BuildControl__control226())
        parser.AddParsedSubObject(Me.__BuildControlAccountTypeDiv())
        parser.AddParsedSubObject(Me.__BuildControl__control232())
        parser.AddParsedSubObject(Me.__BuildControlDomainHostDiv())
        parser.AddParsedSubObject(Me.__BuildControl__control242())
        parser.AddParsedSubObject(Me.__BuildControlUserNameDiv())
        parser.AddParsedSubObject(Me.__BuildControl__control248())
        parser.AddParsedSubObject(Me.__BuildControlDescriptionDiv())
        parser.AddParsedSubObject(Me.__BuildControl__control253())
        parser.AddParsedSubObject(Me.__BuildControlGenericField1Div())
        parser.AddParsedSubObject(Me.__BuildControl__control279())
        parser.AddParsedSubObject(Me.__BuildControlGenericField2Div())
        parser.AddParsedSubObject(Me.__BuildControl__control305())
        parser.AddParsedSubObject(Me.__BuildControlGenericField3Div())
        parser.AddParsedSubObject(Me.__BuildControl__control331())
        parser.AddParsedSubObject(Me.__BuildControlGenericField4Div())
        parser.AddParsedSubObject(Me.__BuildControl__control357())
        parser.AddParsedSubObject(Me.__BuildControlGenericField5Div())
        parser.AddParsedSubObject(Me.__BuildControl__control383())
        parser.AddParsedSubObject(Me.__BuildControlGenericField6Div())
        parser.AddParsedSubObject(Me.__BuildControl__control409())
        parser.AddParsedSubObject(Me.__BuildControlGenericField7Div())
        parser.AddParsedSubObject(Me.__BuildControl__control435())
        parser.AddParsedSubObject(Me.__BuildControlGenericField8Div())
        parser.AddParsedSubObject(Me.__BuildControl__control461())
        parser.AddParsedSubObject(Me.__BuildControlGenericField9Div())
        parser.AddParsedSubObject(Me.__BuildControl__control487())
        parser.AddParsedSubObject(Me.__BuildControlGenericField10Div())
        parser.AddParsedSubObject(Me.__BuildControl__control513())
        parser.AddParsedSubObject(Me.__BuildControlURLDiv())
        parser.AddParsedSubObject(Me.__BuildControl__control518())
        parser.AddParsedSubObject(Me.__BuildControlExpiryDateDiv())
        parser.AddParsedSubObject(Me.__BuildControl__control524())
        parser.AddParsedSubObject(Me.__BuildControlline1())
        parser.AddParsedSubObject(Me.__BuildControl__control525())
        parser.AddParsedSubObject(Me.__BuildControlPasswordPanel())
        parser.AddParsedSubObject(Me.__BuildControl__control566())
        parser.AddParsedSubObject(Me.__BuildControlline2())
        parser.AddParsedSubObject(Me.__BuildControl__control567())
        parser.AddParsedSubObject(Me.__BuildControlOneTimePasswordDiv())
        parser.AddParsedSubObject(Me.__BuildControl__control583())
        parser.AddParsedSubObject(Me.__BuildControlPasswordIconsDiv())
        parser.AddParsedSubObject(Me.__BuildControl__control589())
        parser.AddParsedSubObject(Me.__BuildControlbottomPositionDiv())
        parser.AddParsedSubObject(Me.__BuildControl__control590())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 65428, 68949, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control591() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "        <!-- End of Password Details Tab -->" & vbCrLf & vbCrLf & "        <!-- Beginning of Notes Tab (need background White and style settings so ajaxToolkit:PasswordStrength doesn't show cross tab. Also setting height above in javascript)-->" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 134377, 239, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control592() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                <div id=""NotesOuterDiv"" style=""padding-left: 12px; padding-right: 7px; float: left;"">" & vbCrLf & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 134734, 125, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control593() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 134919, 26, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control595() As Telerik.Web.UI.EditorCssFile
        Dim ctrl As Telerik.Web.UI.EditorCssFile = New Telerik.Web.UI.EditorCssFile()
        ctrl.Value = "~/App_Themes/EditorContentArea.css"
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control594(ByVal __ctrl As Telerik.Web.UI.EditorCssFileCollection)
        Dim cssFile As Telerik.Web.UI.EditorCssFile = Me.__BuildControl__control595()
        __ctrl.Add(cssFile)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControlRadEditor1() As Telerik.Web.UI.RadEditor
        Dim ctrl As Telerik.Web.UI.RadEditor = New Telerik.Web.UI.RadEditor()
        Me.RadEditor1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadEditor1"
        ctrl.Skin = "Metro"
        ctrl.ToolsFile = "~/App_Data/RadEditorToolbarSmall.xml"
        ctrl.ToolbarMode = Telerik.Web.UI.EditorToolbarMode.Floating
        ctrl.EditModes = Telerik.Web.UI.EditModes.Design
        ctrl.EnableResize = False
        ctrl.Width = New Unit(670.0R, UnitType.Pixel)
        ctrl.Height = New Unit(1.0R, UnitType.Pixel)
        ctrl.NewLineMode = Telerik.Web.UI.EditorNewLineModes.P
        ctrl.StripFormattingOnPaste = Telerik.Web.UI.EditorStripFormattingOptions.AllExceptNewLines
        ctrl.ContentFilters = CType(System.Enum.ToObject(GetType(Telerik.Web.UI.EditorFilters), 98947), Telerik.Web.UI.EditorFilters)
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "position: absolute;")
        Me.__BuildControl__control594(ctrl.CssFiles)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 134945, 678, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control596() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                    <div style=""float: left; width: 225px;"">(Maximum length of 8000 characters)</div>" & vbCrLf & "                    <div style=""float: left;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 135623, 153, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control597() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("* Required Field")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 135839, 16, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlNotes_Required() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("span")
        Me.Notes_Required = ctrl
        ctrl.ID = "Notes_Required"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "requiredField")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.__BuildControl__control597())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 135776, 86, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control598() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("</div>" & vbCrLf & "                    " & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 135862, 46, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlNotesDiv() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.NotesDiv = ctrl
        ctrl.ID = "NotesDiv"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-top: 7px;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.__BuildControl__control593())
        parser.AddParsedSubObject(Me.__BuildControlRadEditor1())
        parser.AddParsedSubObject(Me.__BuildControl__control596())
        parser.AddParsedSubObject(Me.__BuildControlNotes_Required())
        parser.AddParsedSubObject(Me.__BuildControl__control598())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 134859, 1055, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control599() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "            </div>" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 135914, 30, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlNotesPage() As Telerik.Web.UI.RadPageView
        Dim ctrl As Telerik.Web.UI.RadPageView = New Telerik.Web.UI.RadPageView()
        Me.NotesPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "NotesPage"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "position: absolute; background-color: White; z-index: 100;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.__BuildControl__control592())
        parser.AddParsedSubObject(Me.__BuildControlNotesDiv())
        parser.AddParsedSubObject(Me.__BuildControl__control599())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 134616, 1350, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control600() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "        <!-- End of Notes Tab -->  " & vbCrLf & "          " & vbCrLf & "         <!-- Beginning of Security Tab (need background White and style settings so ajaxToolkit:PasswordStrength doesn't show cross tab. Also setting height above in javascript)-->" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 135966, 244, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control601() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "             <div id=""SecurityDiv"" style=""padding-left: 12px; padding-right: 7px; padding-top: 5px;"">" & vbCrLf & vbCrLf & "                <fieldset style=""width: 645px;"">" & vbCrLf & "                    <legend>Password Security Settings</legend>" & vbCrLf & "                    <div style=""padding: 5px;"">" & vbCrLf & "                        <table style=""border: 0px; padding: 0px;"">" & vbCrLf & "                         <tr>" & vbCrLf & "                             <td style=""height: 25px;"">Password Requires Check Out</td>" & vbCrLf & "                             <td style=""height: 25px;"">&nbsp;&nbsp;</td>" & vbCrLf & "                             <td style=""height: 25px;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 136331, 588, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlRequiresCheckOut() As CheckBox
        Dim ctrl As CheckBox = New CheckBox()
        Me.RequiresCheckOut = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiresCheckOut"
        ctrl.AutoPostBack = False
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "float: left;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 136919, 95, False})
        Return ctrl
    End Function

End Class
End Namespace

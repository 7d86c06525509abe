Namespace ASP
Partial Public Class passwords_shared_addpassword_aspx
    Inherits Global.passwords_shared_addpassword

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control230() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                    ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 66941, 22, True})

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImageComboBox() As Global.Telerik.Web.UI.RadComboBox

        Dim ctrl As Global.Telerik.Web.UI.RadComboBox

        ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.ImageComboBox = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ImageComboBox"
        ctrl.Skin = "Metro"
        ctrl.Width = New System.Web.UI.WebControls.Unit(414.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.AutoPostBack = True
        ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(220.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.CausesValidation = False
        ctrl.Filter = Global.Telerik.Web.UI.RadComboBoxFilter.Contains
        ctrl.AllowCustomText = False
        ctrl.MarkFirstMatch = False
        ctrl.OnClientFocus = "OnClientFocus"
        ctrl.OnClientItemsRequested = "onItemsRequested"
        ctrl.OnClientDropDownClosing = "onDropDownClosing"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 66963, 344, False})

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control231() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                 </div>" & vbCrLf & "            ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 67307, 39, True})

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlAccountTypeDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.AccountTypeDiv = ctrl

        ctrl.ID = "AccountTypeDiv"
        ctrl.Attributes.Add("style", "height: 30px;")

        Dim __ctrl As System.Web.UI.Control

        __ctrl = Me.__BuildControl__control227

        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl)

        Dim Label14 As Global.System.Web.UI.WebControls.Label
        Label14 = Me.__BuildControlLabel14

        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(Label14)

        Dim AccountType_Required As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        AccountType_Required = Me.__BuildControlAccountType_Required

        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(AccountType_Required)

        __ctrl = Me.__BuildControl__control229

        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl)

        Dim NodeImage As Global.System.Web.UI.WebControls.Image
        NodeImage = Me.__BuildControlNodeImage

        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(NodeImage)

        __ctrl = Me.__BuildControl__control230

        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl)

        Dim ImageComboBox As Global.Telerik.Web.UI.RadComboBox
        ImageComboBox = Me.__BuildControlImageComboBox

        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ImageComboBox)

        __ctrl = Me.__BuildControl__control231

        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 66519, 833, False})

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control232() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "            " & vbCrLf & "            ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 67352, 28, True})

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control233() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                    <tr>" & vbCrLf & "                    <td style=""width: 140px; vertical-align: text-top;"">" & vbCrLf & "                        <div style=""float: left; width: 140px;"">")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 67441, 234, True})

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlDomainHostLabel() As Global.System.Web.UI.WebControls.Label

        Dim ctrl As Global.System.Web.UI.WebControls.Label

        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.DomainHostLabel = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DomainHostLabel"
        ctrl.Text = "Domain or Host"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 67675, 81, False})

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control234() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("*")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 67832, 1, True})

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlDomainHostRequiredIndicator() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")

        Me.DomainHostRequiredIndicator = ctrl

        ctrl.ID = "DomainHostRequiredIndicator"
        ctrl.Attributes.Add("class", "requiredField")

        Dim __ctrl As System.Web.UI.Control

        __ctrl = Me.__BuildControl__control234

        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 67756, 84, False})

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control235() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                    <td style=""width: 418px;"">" & vbCrLf & "                        ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 67840, 107, True})

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control237() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                 ")

        ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 68343, 35, True})

        Return ctrl

    End Function

    '''<summary>
    '''DomainHostImage control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control238() As Global.System.Web.UI.WebControls.Image

        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image

        ctrl.TemplateControl = Me

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DomainHostImage"
        ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
        ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.ImageUrl = "~/images/black-hosts-12.png"
        ctrl.Attributes.Add("style", "width: 12px; height: 12px; margin-bottom: -3px;")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 68378, 179, False})

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control239() As Global.System.Web.UI.DataBoundLiteralControl

        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)

        ctrl.TemplateControl = Me

        ctrl.SetStaticString(0, "&nbsp;" & vbCrLf & "                                 ")
        ctrl.SetStaticString(1, vbCrLf & "                             ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control239

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 68557, 122, False})

        Return ctrl

    End Function

    Public Sub __DataBind__control239(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As Global.Telerik.Web.UI.AutoCompleteBox.DropDownItem
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl
        ctrl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Container = CType(ctrl.BindingContainer, Global.Telerik.Web.UI.AutoCompleteBox.DropDownItem)
        ctrl.SetDataBoundString(0, Global.System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "DomainOrHost")), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control236(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.LiteralControl

        __ctrl1 = Me.__BuildControl__control237

        __parser.AddParsedSubObject(__ctrl1)

        Dim DomainHostImage As Global.System.Web.UI.WebControls.Image

        DomainHostImage = Me.__BuildControl__control238

        __parser.AddParsedSubObject(DomainHostImage)

        Dim __ctrl2 As System.Web.UI.DataBoundLiteralControl

        __ctrl2 = Me.__BuildControl__control239

        __parser.AddParsedSubObject(__ctrl2)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlDomainOrHost() As Global.Telerik.Web.UI.RadAutoCompleteBox

        Dim ctrl As Global.Telerik.Web.UI.RadAutoCompleteBox

        ctrl = New Global.Telerik.Web.UI.RadAutoCompleteBox

        Me.DomainOrHost = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.DropDownItemTemplate = New System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control236)
        ctrl.ID = "DomainOrHost"
        ctrl.Width = New System.Web.UI.WebControls.Unit(414.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.DropDownWidth = New System.Web.UI.WebControls.Unit(414.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Skin = "Metro"
        ctrl.MaxResultCount = 50
        ctrl.ShowLoadingIcon = False
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("DropDownSettings-CssClass", "SearchWordWrap")
        ctrl.DataTextField = "DomainOrHost"
        ctrl.DataValueField = "ID"
        ctrl.AllowCustomEntry = False
        ctrl.InputType = Global.Telerik.Web.UI.RadAutoCompleteInputType.Token
        ctrl.TextSettings.SelectionMode = Global.Telerik.Web.UI.RadAutoCompleteSelectionMode.Single
        ctrl.OnClientLoad = "onLoad"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 67947, 841, False})

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control240() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 68788, 28, True})

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlSearchButtonIcon() As Global.System.Web.UI.WebControls.Image

        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image

        Me.SearchButtonIcon = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SearchButtonIcon"
        ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
        ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.ImageUrl = "~/images/grey-search-16.png"
        ctrl.Attributes.Add("style", "float: right; position: relative; top: -21px; right: 7px;")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 68816, 190, False})

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control241() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(" " & vbCrLf & "                    </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 69006, 95, True})

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlDomainHostDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.DomainHostDiv = ctrl

        ctrl.ID = "DomainHostDiv"
        ctrl.Attributes.Add("style", "height: 30px;")

        Dim __ctrl As System.Web.UI.Control

        __ctrl = Me.__BuildControl__control233

        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl)

        Dim DomainHostLabel As Global.System.Web.UI.WebControls.Label
        DomainHostLabel = Me.__BuildControlDomainHostLabel

        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(DomainHostLabel)

        Dim DomainHostRequiredIndicator As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        DomainHostRequiredIndicator = Me.__BuildControlDomainHostRequiredIndicator

        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(DomainHostRequiredIndicator)

        __ctrl = Me.__BuildControl__control235

        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl)

        Dim DomainOrHost As Global.Telerik.Web.UI.RadAutoCompleteBox
        DomainOrHost = Me.__BuildControlDomainOrHost

        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(DomainOrHost)

        __ctrl = Me.__BuildControl__control240

        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl)

        Dim SearchButtonIcon As Global.System.Web.UI.WebControls.Image
        SearchButtonIcon = Me.__BuildControlSearchButtonIcon

        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(SearchButtonIcon)

        __ctrl = Me.__BuildControl__control241

        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 67380, 1727, False})

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control242() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "            ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 69107, 16, True})

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control243() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                    <tr>" & vbCrLf & "                    <td style=""width: 140px;"">" & vbCrLf & "                        <div style=""float: left; width: 140px;"">")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 69182, 208, True})

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlUserNameLabel() As Global.System.Web.UI.WebControls.Label

        Dim ctrl As Global.System.Web.UI.WebControls.Label

        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.UserNameLabel = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UserNameLabel"
        ctrl.Text = "UserName"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 69390, 73, False})

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control244() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("*")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 69529, 1, True})

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlUserName_Required() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")

        Me.UserName_Required = ctrl

        ctrl.ID = "UserName_Required"
        ctrl.Attributes.Add("class", "requiredField")

        Dim __ctrl As System.Web.UI.Control

        __ctrl = Me.__BuildControl__control244

        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 69463, 74, False})

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control245() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                    <td style=""width: 418px;"">" & vbCrLf & "                        <div style=""float: left;"">")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 69537, 133, True})

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlUserName() As Global.System.Web.UI.WebControls.TextBox

        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.UserName = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UserName"
        ctrl.Width = New System.Web.UI.WebControls.Unit(410.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxLength = 255
        ctrl.AutoPostBack = False

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 69670, 107, False})

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control246() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                    <td>" & vbCrLf & "    " & vbTab & vbTab & vbTab & vbTab & vbTab)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 69777, 70, True})

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlCopyClipboard2() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.CopyClipboard2 = ctrl

        ctrl.Attributes.Add("class", "multiple")
        ctrl.Attributes.Add("style", "margin-left: 1px; margin-top: 2px;")
        ctrl.ID = "CopyClipboard2"
        ctrl.Attributes.Add("title", "Copy UserName to clipboard")
        ctrl.Attributes.Add("clipValue", "")
        ctrl.Attributes.Add("commandargument", "UserName¿Filler_So_Split_Works_In_Clipboard.min.js")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 69847, 223, False})

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control247() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbTab & "                </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 70070, 91, True})

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlUserNameDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.UserNameDiv = ctrl

        ctrl.ID = "UserNameDiv"
        ctrl.Attributes.Add("style", "height: 30px;")

        Dim __ctrl As System.Web.UI.Control

        __ctrl = Me.__BuildControl__control243

        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl)

        Dim UserNameLabel As Global.System.Web.UI.WebControls.Label
        UserNameLabel = Me.__BuildControlUserNameLabel

        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(UserNameLabel)

        Dim UserName_Required As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        UserName_Required = Me.__BuildControlUserName_Required

        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(UserName_Required)

        __ctrl = Me.__BuildControl__control245

        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl)

        Dim UserName As Global.System.Web.UI.WebControls.TextBox
        UserName = Me.__BuildControlUserName

        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(UserName)

        __ctrl = Me.__BuildControl__control246

        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl)

        Dim CopyClipboard2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        CopyClipboard2 = Me.__BuildControlCopyClipboard2

        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(CopyClipboard2)

        __ctrl = Me.__BuildControl__control247

        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 69123, 1044, False})

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control248() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("    " & vbCrLf & "                       " & vbCrLf & "            ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 70167, 43, True})

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control249() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                <div style=""float: left; width: 140px;"">")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 70272, 58, True})

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabel10() As Global.System.Web.UI.WebControls.Label

        Dim ctrl As Global.System.Web.UI.WebControls.Label

        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.Label10 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label10"
        ctrl.Text = "Description"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 70330, 70, False})

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control250() As Global.System.Web.UI.LiteralControl

        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("*")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 70469, 1, True})

        Return ctrl

    End Function

End Class
End Namespace

' Builds the first part of the add-password page's control tree: a title block that names the
' current password list, a tab strip with six tabs, and the first rows of the details form (title
' field, managed-account checkboxes and the account-type row). Each builder creates one control,
' stores it in the matching page field, applies the skin and fixed properties, and returns it.
' Container builders call their child builders in markup order and add each result through
' IParserAccessor.AddParsedSubObject, so the order of those calls is the render order. The title
' block does not render its children normally but goes through a render delegate that writes fixed
' HTML around the HTML-encoded Session("PasswordList") value and then renders the block's single
' child.
Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class passwords_shared_addpassword_aspx
    Inherits Global.passwords_shared_addpassword












    ''' <summary>
    ''' Static markup that ends the page heading text with a closing div and then emits a 200px-wide
    ''' divider line; because the literal starts with a closing tag, it only yields balanced HTML
    ''' when added right after the markup that opens that div.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control204() As LiteralControl
        Dim literal As New LiteralControl("&nbsp;Add New Password</div> " & vbCrLf & "    <div class=""line"" style=""width: 200px;""></div>  " & vbCrLf & vbCrLf & "        ")
        ' Every builder passes its new control to __PageInspector_SetTraceData together with two
        ' numbers and a flag; these values are fixed per control and nothing in this class reads
        ' them back.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 63688, 95, True})
        Return literal
    End Function

    ''' <summary>
    ''' Creates the TreePath label with blank text and keeps it in the TreePath field, which is the
    ''' handle for giving it text before rendering; it appears on screen only where
    ''' __RenderRadCodeBlock2 renders it inside the title sentence.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlTreePath() As Global.System.Web.UI.WebControls.Label
        Dim label As New Global.System.Web.UI.WebControls.Label()
        TreePath = label
        ' ApplyStyleSheetSkin(Me) applies the page's stylesheet-theme skin first, so the ID and
        ' Text assigned afterwards override any skin values.
        label.ApplyStyleSheetSkin(Me)
        label.ID = "TreePath"
        label.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {label, Nothing, 64002, 60, False})
        Return label
    End Function

    ''' <summary>
    ''' Wraps the TreePath label in a Telerik RadCodeBlock; the label is added as the block's only
    ''' child, so it sits at Controls(0), which is exactly the index __RenderRadCodeBlock2 renders,
    ''' and inserting another child before it would put a different control into the title.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock2() As Global.Telerik.Web.UI.RadCodeBlock
        Dim codeBlock As New Global.Telerik.Web.UI.RadCodeBlock()
        RadCodeBlock2 = codeBlock
        codeBlock.ID = "RadCodeBlock2"
        Dim label As Global.System.Web.UI.WebControls.Label = __BuildControlTreePath()
        Dim parser As IParserAccessor = codeBlock
        parser.AddParsedSubObject(label)
        ' SetRenderMethodDelegate replaces the block's default child rendering, so its whole
        ' output comes from __RenderRadCodeBlock2, which receives the block itself as
        ' parameterContainer.
        codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock2))
        Me.__PageInspector_SetTraceData(New Object() {codeBlock, Nothing, 63783, 345, False})
        Return codeBlock
    End Function

    ''' <summary>
    ''' Writes the title sentence in pieces: opening markup, the list name, fixed closing text, the
    ''' TreePath label, then a full stop and the closing div; with Session("PasswordList") =
    ''' "Servers" and an empty TreePath the visible text reads Add new password to 'Servers'
    ''' Password List followed by a non-breaking space and a full stop.
    ''' </summary>
    Private Sub __RenderRadCodeBlock2(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 63839, 81, True})
        __w.Write(vbCrLf & "            <div id=""titleText"">" & vbCrLf & "                Add new password to <strong>'")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 63920, 52, False})
        ' The session value is HTML-encoded before writing, so angle brackets or ampersands in a
        ' list name show as text instead of becoming markup; if the session key is missing the
        ' value is Nothing and nothing is written, leaving the quotes empty.
        __w.Write(Global.System.Web.HttpUtility.HtmlEncode(Session("PasswordList")))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 63972, 30, True})
        __w.Write("'</strong> Password List&nbsp;")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        ' Renders the container's first child, the TreePath label placed by
        ' __BuildControlRadCodeBlock2; this index access throws if the block has no children.
        parameterContainer.Controls(0).RenderControl(__w)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 64062, 43, True})
        __w.Write(".<br /><br />" & vbCrLf & "            </div>" & vbCrLf & "        ")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
    End Sub

    ''' <summary>
    ''' Whitespace-only literals like this one keep the line breaks and indentation between controls
    ''' in the rendered HTML and carry no content.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control205() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 64128, 12, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control206() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 64196, 10, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control207() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "         ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 64278, 13, True})
        Return literal
    End Function

    ''' <summary>
    ''' Password Details ends up at index 0 in the tab collection, which is the tab shown first
    ''' because __BuildControlRadTabStrip1 sets SelectedIndex = 0.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control209() As Global.Telerik.Web.UI.RadTab
        Dim tab As New Global.Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Password Details"
        Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 64521, 57, False})
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control210() As Global.Telerik.Web.UI.RadTab
        Dim tab As New Global.Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Notes"
        Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 64596, 46, False})
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control211() As Global.Telerik.Web.UI.RadTab
        Dim tab As New Global.Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Security"
        Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 64660, 49, False})
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control212() As Global.Telerik.Web.UI.RadTab
        Dim tab As New Global.Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Reset Options"
        ' Visible = False hides the Reset Options tab but keeps it in the collection, so it still
        ' occupies index 3 and the tabs after it keep their indices.
        tab.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 64727, 70, False})
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control213() As Global.Telerik.Web.UI.RadTab
        Dim tab As New Global.Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Heartbeat Options"
        ' Heartbeat Options likewise starts hidden at index 4.
        tab.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 64815, 74, False})
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control214() As Global.Telerik.Web.UI.RadTab
        Dim tab As New Global.Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Browser Form Fields"
        ' Browser Form Fields starts hidden at index 5, the last position.
        tab.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 64907, 76, False})
        Return tab
    End Function

    ''' <summary>
    ''' Adds the six tabs in fixed order: Password Details 0, Notes 1, Security 2, Reset Options 3,
    ''' Heartbeat Options 4, Browser Form Fields 5; with MultiPageID set, each tab's index selects
    ''' the page view at the same index, so reordering these calls would show the wrong panel under
    ''' each tab.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control208(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
        Dim detailsTab As Global.Telerik.Web.UI.RadTab = __BuildControl__control209()
        __ctrl.Add(detailsTab)
        Dim notesTab As Global.Telerik.Web.UI.RadTab = __BuildControl__control210()
        __ctrl.Add(notesTab)
        Dim securityTab As Global.Telerik.Web.UI.RadTab = __BuildControl__control211()
        __ctrl.Add(securityTab)
        Dim resetTab As Global.Telerik.Web.UI.RadTab = __BuildControl__control212()
        __ctrl.Add(resetTab)
        Dim heartbeatTab As Global.Telerik.Web.UI.RadTab = __BuildControl__control213()
        __ctrl.Add(heartbeatTab)
        Dim browserTab As Global.Telerik.Web.UI.RadTab = __BuildControl__control214()
        __ctrl.Add(browserTab)
    End Sub

    ''' <summary>
    ''' Configures the tab strip and fills its Tabs collection; the strip is 716px wide and takes
    ''' 100% of its container's height.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStrip1() As Global.Telerik.Web.UI.RadTabStrip
        Dim tabStrip As New Global.Telerik.Web.UI.RadTabStrip()
        RadTabStrip1 = tabStrip
        tabStrip.ApplyStyleSheetSkin(Me)
        tabStrip.ID = "RadTabStrip1"
        tabStrip.Orientation = Global.Telerik.Web.UI.TabStripOrientation.HorizontalTop
        tabStrip.Width = New Unit(716.0R, UnitType.Pixel)
        tabStrip.Height = New Unit(100.0R, UnitType.Percentage)
        tabStrip.SelectedIndex = 0
        ' Links the strip by ID to the multipage with ID RadMultiPage1, which must resolve from
        ' this strip for tab clicks to switch panels.
        tabStrip.MultiPageID = "RadMultiPage1"
        tabStrip.Skin = "Metro"
        ' CausesValidation = False means a tab switch that posts back does not run the page's
        ' validators, so users can move between tabs while required fields are still empty.
        tabStrip.CausesValidation = False
        __BuildControl__control208(tabStrip.Tabs)
        Me.__PageInspector_SetTraceData(New Object() {tabStrip, Nothing, 64291, 745, False})
        Return tabStrip
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control215() As LiteralControl
        ' The HTML comments inside these literals are sent to the browser as part of the page;
        ' they are not server-side comments.
        Dim literal As New LiteralControl(vbCrLf & "        <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 65036, 116, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control216() As LiteralControl
        Dim literal As New LiteralControl(" <!--Float left is required here so the Multipage is of correct height -->" & vbCrLf & vbCrLf & "        <!-- Beginning of Password Details Tab -->" & vbCrLf & "        " & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 65280, 148, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control217() As LiteralControl
        ' Opens the padded container that holds the Password Details form rows built below.
        Dim literal As New LiteralControl(vbCrLf & "            <div style=""padding-left: 15px; padding-right: 15px; padding-top: 15px; padding-bottom: 0px;"">" & vbCrLf & "                " & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 65489, 140, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control218() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                <div style=""float: left; width: 140px;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 65685, 58, True})
        Return literal
    End Function

    ''' <summary>
    ''' Caption for the Title row, shown in the 140px label column opened by
    ''' __BuildControl__control218.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel7() As Global.System.Web.UI.WebControls.Label
        Dim label As New Global.System.Web.UI.WebControls.Label()
        Label7 = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "Label7"
        label.Text = "Title"
        Me.__PageInspector_SetTraceData(New Object() {label, Nothing, 65743, 63, False})
        Return label
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control219() As LiteralControl
        ' Adds the red-style required asterisk, closes the label column and opens the left-floated
        ' column that holds the title text box.
        Dim literal As New LiteralControl("<span class=""requiredField"">*</span></div>" & vbCrLf & "                <div style=""float: left;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 65806, 86, True})
        Return literal
    End Function

    ''' <summary>
    ''' Single-line text box for the password title, 410px wide.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlTitle_Field() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        Title_Field = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "Title_Field"
        textBox.Width = New Unit(410.0R, UnitType.Pixel)
        ' MaxLength = 255 is rendered as the input's maxlength attribute, which limits what can be
        ' typed in the browser; the TextBox control itself does not shorten longer posted values.
        textBox.MaxLength = 255
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 65892, 89, False})
        Return textBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control220() As LiteralControl
        Dim literal As New LiteralControl("</div>" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 65981, 20, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the 30px-high Title row from two floated columns: the 140px label column with its
    ''' asterisk, then the text box; the literals hold unbalanced opening and closing tags that pair
    ''' up only in the order the children are added here.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlTitleDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim div As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        TitleDiv = div
        div.ID = "TitleDiv"
        ' The style is set through IAttributeAccessor because HtmlGenericControl exposes
        ' attributes this way; it is written out as the row's raw style attribute.
        DirectCast(div, IAttributeAccessor).SetAttribute("style", "height: 30px;")
        Dim openLiteral As LiteralControl = __BuildControl__control218()
        Dim titleLabel As Global.System.Web.UI.WebControls.Label
        Dim requiredLiteral As LiteralControl
        Dim titleBox As Global.System.Web.UI.WebControls.TextBox
        Dim closeLiteral As LiteralControl
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(openLiteral)
        titleLabel = __BuildControlLabel7()
        parser.AddParsedSubObject(titleLabel)
        requiredLiteral = __BuildControl__control219()
        parser.AddParsedSubObject(requiredLiteral)
        titleBox = __BuildControlTitle_Field()
        parser.AddParsedSubObject(titleBox)
        closeLiteral = __BuildControl__control220()
        parser.AddParsedSubObject(closeLiteral)
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 65629, 378, False})
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control221() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 66007, 16, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control222() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                <div style=""float: left; width: 140px;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 66087, 58, True})
        Return literal
    End Function

    ''' <summary>
    ''' Caption for the Managed Account row, placed in its 140px label column.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel5() As Global.System.Web.UI.WebControls.Label
        Dim label As New Global.System.Web.UI.WebControls.Label()
        Label5 = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "Label5"
        label.Text = "Managed Account"
        Me.__PageInspector_SetTraceData(New Object() {label, Nothing, 66145, 73, False})
        Return label
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control223() As LiteralControl
        Dim literal As New LiteralControl("</div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 66218, 24, True})
        Return literal
    End Function

    ''' <summary>
    ''' Checkbox captioned Enabled for Resets; it starts unchecked.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordResetEnabled() As Global.System.Web.UI.WebControls.CheckBox
        Dim checkBox As New Global.System.Web.UI.WebControls.CheckBox()
        PasswordResetEnabled = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "PasswordResetEnabled"
        ' AutoPostBack = True makes each tick or untick post the page back at once, so the server
        ' sees the change before the form is submitted.
        checkBox.AutoPostBack = True
        checkBox.Checked = False
        Me.__PageInspector_SetTraceData(New Object() {checkBox, Nothing, 66242, 93, False})
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control224() As LiteralControl
        Dim literal As New LiteralControl(" Enabled for Resets&nbsp;&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 66335, 31, True})
        Return literal
    End Function

    ''' <summary>
    ''' Checkbox captioned Enabled for Heartbeat, also unchecked at first and posting back on every
    ''' change.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlHeartbeatEnabled() As Global.System.Web.UI.WebControls.CheckBox
        Dim checkBox As New Global.System.Web.UI.WebControls.CheckBox()
        HeartbeatEnabled = checkBox
        checkBox.ApplyStyleSheetSkin(Me)
        checkBox.ID = "HeartbeatEnabled"
        checkBox.AutoPostBack = True
        checkBox.Checked = False
        Me.__PageInspector_SetTraceData(New Object() {checkBox, Nothing, 66366, 89, False})
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control225() As LiteralControl
        Dim literal As New LiteralControl(" Enabled for Heartbeat&nbsp;" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 66455, 42, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the 30px-high Managed Account row: the label column opened by
    ''' __BuildControl__control222 is closed by __BuildControl__control223, after which the two
    ''' checkboxes and their caption literals follow directly in the row without a column div of
    ''' their own.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordResetDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim div As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        PasswordResetDiv = div
        div.ID = "PasswordResetDiv"
        ' Same fixed row height as TitleDiv, so the rows line up at 30px intervals whatever their
        ' content.
        DirectCast(div, IAttributeAccessor).SetAttribute("style", "height: 30px;")
        Dim openLiteral As LiteralControl = __BuildControl__control222()
        Dim managedLabel As Global.System.Web.UI.WebControls.Label
        Dim labelCloseLiteral As LiteralControl
        Dim resetCheckBox As Global.System.Web.UI.WebControls.CheckBox
        Dim resetLiteral As LiteralControl
        Dim heartbeatCheckBox As Global.System.Web.UI.WebControls.CheckBox
        Dim heartbeatLiteral As LiteralControl
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(openLiteral)
        managedLabel = __BuildControlLabel5()
        parser.AddParsedSubObject(managedLabel)
        labelCloseLiteral = __BuildControl__control223()
        parser.AddParsedSubObject(labelCloseLiteral)
        resetCheckBox = __BuildControlPasswordResetEnabled()
        parser.AddParsedSubObject(resetCheckBox)
        resetLiteral = __BuildControl__control224()
        parser.AddParsedSubObject(resetLiteral)
        heartbeatCheckBox = __BuildControlHeartbeatEnabled()
        parser.AddParsedSubObject(heartbeatCheckBox)
        heartbeatLiteral = __BuildControl__control225()
        parser.AddParsedSubObject(heartbeatLiteral)
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 66023, 480, False})
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control226() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 66503, 16, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control227() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                <div style=""float: left; width: 140px;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 66581, 58, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel14() As Global.System.Web.UI.WebControls.Label
        Dim label As New Global.System.Web.UI.WebControls.Label()
        Label14 = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "Label14"
        label.Text = "Account Type"
        Me.__PageInspector_SetTraceData(New Object() {label, Nothing, 66639, 71, False})
        Return label
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control228() As LiteralControl
        ' The asterisk text placed inside the AccountType_Required span.
        Dim literal As New LiteralControl("*")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 66779, 1, True})
        Return literal
    End Function

    ''' <summary>
    ''' Unlike the plain asterisk markup in the Title row, the Account Type asterisk is a
    ''' server-side span with its own ID and field, so its Visible property can be switched from
    ''' page code; it renders with class requiredField.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlAccountType_Required() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim span As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")
        AccountType_Required = span
        span.ID = "AccountType_Required"
        DirectCast(span, IAttributeAccessor).SetAttribute("class", "requiredField")
        Dim literal As LiteralControl = __BuildControl__control228()
        Dim parser As IParserAccessor = span
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {span, Nothing, 66710, 77, False})
        Return span
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control229() As LiteralControl
        ' Closes the Account Type label column and opens the left-floated column whose first child
        ' is NodeImage.
        Dim literal As New LiteralControl("</div>" & vbCrLf & "                <div style=""float: left;"">" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 66787, 72, True})
        Return literal
    End Function

    ''' <summary>
    ''' Image for the Account Type row; with Visible = False it renders no markup at all until it is
    ''' made visible, and AbsMiddle aligns it with the middle of the surrounding text line.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlNodeImage() As Global.System.Web.UI.WebControls.Image
        Dim image As New Global.System.Web.UI.WebControls.Image()
        NodeImage = image
        image.ApplyStyleSheetSkin(Me)
        image.ID = "NodeImage"
        image.ImageAlign = ImageAlign.AbsMiddle
        image.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {image, Nothing, 66859, 82, False})
        Return image
    End Function
End Class
End Namespace

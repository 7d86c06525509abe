' Stand-in for the Telerik.Web.UI control suite (a commercial library no registry here serves).
' Written from the page's own calls: only the types and members the page uses. The controls render
' plain HTML under their ClientID/UniqueID, take part in full postbacks and keep their items and
' state in view state; there is no client-side AJAX and no skinning.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Globalization
Imports System.Web

Namespace Telerik.Web
    ''' <summary>
    ''' Each control works on the ASP.NET page life cycle. The list controls keep items in an
    ''' ItemList, which records itself as each item's owner so that selecting one item clears the
    ''' others in the same list. The input controls implement IPostBackDataHandler, read the value
    ''' posted under their UniqueID in LoadPostData, and keep their state either in ViewState
    ''' entries or as a Pair of the base state and their own array. The tab strip posts a tab's
    ''' index to RaisePostBackEvent and passes the new index to the multi-page named by MultiPageID,
    ''' which hides the other views as it renders. SkinRegistrar only passes its call on to
    ''' ClientScript.GetWebResourceUrl.
    ''' </summary>
    Public Class SkinRegistrar
        Public Shared Function GetWebResourceUrl(page As Page, type As Type, name As String) As String
            Return page.ClientScript.GetWebResourceUrl(type, name)
        End Function
    End Class
End Namespace

Namespace Telerik.Web.UI

    Public Enum RadComboBoxFilter
        None
        Contains
        StartsWith
    End Enum
    Public Enum RadComboBoxSort
        None
        Ascending
        Descending
    End Enum
    Public Enum RadAutoCompleteFilter
        Contains
        StartsWith
    End Enum
    Public Enum RadAutoCompleteInputType
        Token
        Text
    End Enum
    Public Enum RadAutoCompleteSelectionMode
        [Single]
        Multiple
    End Enum
    Public Enum TabStripOrientation
        HorizontalTop
        HorizontalBottom
        VerticalLeft
        VerticalRight
    End Enum
    Public Enum EditModes
        Design = 1
        Html = 2
        Preview = 4
        All = 7
    End Enum
    <Flags>
    Public Enum EditorFilters
        None = 0
    End Enum
    Public Enum EditorNewLineModes
        P
        Br
        Div
    End Enum
    Public Enum EditorStripFormattingOptions
        None
        AllExceptNewLines
        All
    End Enum
    Public Enum EditorToolbarMode
        [Default]
        Floating
    End Enum

    ''' <summary>Base of the data-bound controls: skin name and width.</summary>
    Public MustInherit Class RadDataBoundControl
        Inherits WebControl
        Public Property Skin As String
    End Class

    ''' <summary>Base of tabs and combo items; the page holds a tab as one to hide it.</summary>
    Public Class ControlItem
        Inherits Control
        Public Property Text As String = ""
        Public Property Value As String = ""
        Public Property ToolTip As String = ""
        Public Property Enabled As Boolean = True
        Friend Owner As IList
        Private _selected As Boolean
        Public Property Selected As Boolean
            Get
                Return _selected
            End Get
            Set(value As Boolean)
                ' One selected item per list: selecting this one clears the others.
                If value AndAlso Owner IsNot Nothing Then
                    For Each other As ControlItem In Owner
                        other._selected = False
                    Next
                End If
                _selected = value
            End Set
        End Property
    End Class

    Public Class ItemList(Of T As ControlItem)
        Inherits System.Collections.ObjectModel.Collection(Of T)
        Protected Overrides Sub InsertItem(index As Integer, item As T)
            item.Owner = Me
            Dim wasSelected = item.Selected
            MyBase.InsertItem(index, item)
            If wasSelected Then item.Selected = True
        End Sub
        Protected Overrides Sub SetItem(index As Integer, item As T)
            item.Owner = Me
            MyBase.SetItem(index, item)
        End Sub
    End Class

    Public Class RadComboBoxItem
        Inherits ControlItem
        Public Property ImageUrl As String = ""
        Private ReadOnly _style As New Style()
        Public ReadOnly Property Font As FontInfo
            Get
                Return _style.Font
            End Get
        End Property
        Public Sub New()
        End Sub
        Public Sub New(text As String, value As String)
            Me.Text = text
            Me.Value = value
        End Sub
    End Class

    Public Class RadComboBoxItemCollection
        Inherits ItemList(Of RadComboBoxItem)
        Private _kept As String

        ''' <summary>A list that is cleared and filled again keeps its choice where the chosen value comes back.</summary>
        Protected Overrides Sub ClearItems()
            Dim chosen = Me.FirstOrDefault(Function(i) i.Selected)
            _kept = If(chosen Is Nothing, Nothing, chosen.Value)
            MyBase.ClearItems()
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As RadComboBoxItem)
            MyBase.InsertItem(index, item)
            If _kept IsNot Nothing AndAlso item.Value = _kept AndAlso Not Me.Any(Function(i) i.Selected) Then item.Selected = True
        End Sub
        Public Function FindItemByText(text As String) As RadComboBoxItem
            Return Me.FirstOrDefault(Function(i) i.Text = text)
        End Function
        Public Function FindItemByValue(value As String) As RadComboBoxItem
            Return Me.FirstOrDefault(Function(i) i.Value = value)
        End Function
    End Class

    Public Class RadComboBoxSelectedIndexChangedEventArgs
        Inherits EventArgs
        Public Property Text As String
        Public Property Value As String
        Public Property OldText As String
        Public Property OldValue As String
    End Class
    Public Delegate Sub RadComboBoxSelectedIndexChangedEventHandler(sender As Object, e As RadComboBoxSelectedIndexChangedEventArgs)

    ''' <summary>A drop-down list: renders a select and posts the chosen item's value back.</summary>
    <ValidationProperty("SelectedValue")>
    Public Class RadComboBox
        Inherits RadDataBoundControl
        Implements IPostBackDataHandler

        Public ReadOnly Property Items As New RadComboBoxItemCollection()
        Public Property AutoPostBack As Boolean
        Public Property CausesValidation As Boolean = True
        ''' <summary>
        ''' Filter, MarkFirstMatch, the height, width and wrapping settings, MaxLength and the
        ''' OnClient script names are stored but never read or rendered. The real control's
        ''' filtering as the user types, its drop-down sizing and its client-side events therefore
        ''' do not happen here.
        ''' </summary>
        Public Property Filter As RadComboBoxFilter
        Public Property AllowCustomText As Boolean
        Public Property MarkFirstMatch As Boolean
        Public Property MaxHeight As Unit
        Public Property DropDownWidth As Unit
        Public Property DropDownCssClass As String
        Public Property NoWrap As Boolean
        Public Property MaxLength As Integer
        ''' <summary>
        ''' These are only held: nothing here builds items from a data source, unlike the real
        ''' control's data binding, so items come only from code or from view state.
        ''' </summary>
        Public Property DataTextField As String
        Public Property DataValueField As String
        Public Property OnClientFocus As String
        Public Property OnClientItemsRequested As String
        Public Property OnClientDropDownClosing As String
        Public Property Text As String = ""
        Public Property Sort As RadComboBoxSort

        Public Event SelectedIndexChanged As RadComboBoxSelectedIndexChangedEventHandler
        Private _changeArgs As RadComboBoxSelectedIndexChangedEventArgs

        ''' <summary>The first selected item; with none, a plain list shows (and posts) its first item, as a select does.</summary>
        Public Property SelectedIndex As Integer
            Get
                For i = 0 To Items.Count - 1
                    If Items(i).Selected Then Return i
                Next
                Return If(Items.Count > 0 AndAlso Not AllowCustomText, 0, -1)
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < Items.Count Then
                    Items(value).Selected = True
                Else
                    ClearSelection()
                End If
            End Set
        End Property
        Public ReadOnly Property SelectedItem As RadComboBoxItem
            Get
                Dim i = SelectedIndex
                Return If(i < 0, Nothing, Items(i))
            End Get
        End Property
        Public Property SelectedValue As String
            Get
                Dim item = SelectedItem
                Return If(item Is Nothing, "", item.Value)
            End Get
            Set(value As String)
                Dim item = Items.FindItemByValue(value)
                If item Is Nothing Then ClearSelection() Else item.Selected = True
            End Set
        End Property
        Public Function FindItemByText(text As String) As RadComboBoxItem
            Return Items.FindItemByText(text)
        End Function
        Public Function FindItemByValue(value As String) As RadComboBoxItem
            Return Items.FindItemByValue(value)
        End Function
        Public Sub ClearSelection()
            For Each item In Items
                item.Selected = False
            Next
        End Sub
        Public Sub SortItems()
            If Sort = RadComboBoxSort.None Then Return
            Dim selected = SelectedItem
            Dim sorted = Items.OrderBy(Function(i) i.Text, StringComparer.CurrentCultureIgnoreCase).ToList()
            If Sort = RadComboBoxSort.Descending Then sorted.Reverse()
            Items.Clear()
            For Each item In sorted
                Items.Add(item)
            Next
        End Sub

        Protected Overrides Function SaveViewState() As Object
            Dim list = Items.Select(Function(i) New Object() {i.Text, i.Value, i.ToolTip, i.ImageUrl, i.Enabled, i.Selected, i.Font.Italic}).ToArray()
            Return New Pair(MyBase.SaveViewState(), New Object() {list, Enabled, Width, Text, ToolTip})
        End Function
        Protected Overrides Sub LoadViewState(savedState As Object)
            Dim p = CType(savedState, Pair)
            MyBase.LoadViewState(p.First)
            Dim state = CType(p.Second, Object())
            Items.Clear()
            For Each o As Object() In CType(state(0), Object())
                Dim item As New RadComboBoxItem(o(0), o(1)) With {.ToolTip = o(2), .ImageUrl = o(3), .Enabled = o(4)}
                item.Font.Italic = o(6)
                Items.Add(item)
                If o(5) Then item.Selected = True
            Next
            Enabled = state(1) : Width = state(2) : Text = state(3) : ToolTip = state(4)
        End Sub

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Select
            End Get
        End Property
        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            If AutoPostBack AndAlso Page IsNot Nothing Then
                writer.AddAttribute(HtmlTextWriterAttribute.Onchange, Page.ClientScript.GetPostBackEventReference(Me, ""))
            End If
            MyBase.AddAttributesToRender(writer)
        End Sub
        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Dim selected = SelectedIndex
            For i = 0 To Items.Count - 1
                Dim item = Items(i)
                writer.Write("<option value=""" & HttpUtility.HtmlAttributeEncode(item.Value) & """" & If(i = selected, " selected=""selected""", "") &
                             If(item.Enabled, "", " disabled=""disabled""") & If(item.ToolTip <> "", " title=""" & HttpUtility.HtmlAttributeEncode(item.ToolTip) & """", "") &
                             ">" & HttpUtility.HtmlEncode(item.Text) & "</option>")
            Next
        End Sub

        Public Function LoadPostData(postDataKey As String, postCollection As Specialized.NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim posted = postCollection(postDataKey)
            If posted Is Nothing Then Return False
            Dim before = SelectedItem
            Dim item = Items.FindItemByValue(posted)
            ' A posted value that matches no item is dropped and the selection stays as it was.
            ' Even with AllowCustomText no typed text can be entered, since a select offers only
            ' its listed values, unlike the real combo box, which accepts free text when
            ' AllowCustomText is set.
            If item Is Nothing OrElse item Is before Then
                If item IsNot Nothing Then item.Selected = True
                Return False
            End If
            _changeArgs = New RadComboBoxSelectedIndexChangedEventArgs With {.Text = item.Text, .Value = item.Value,
                .OldText = If(before Is Nothing, "", before.Text), .OldValue = If(before Is Nothing, "", before.Value)}
            item.Selected = True
            Text = item.Text
            Return AutoPostBack
        End Function
        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
            RaiseEvent SelectedIndexChanged(Me, _changeArgs)
        End Sub
    End Class

    ''' <summary>The text box of a date picker.</summary>
    Public Class RadDateInput
        Inherits WebControl
    End Class

    ''' <summary>A date picker: a text box holding the date in its culture's short format.</summary>
    <ValidationProperty("SelectedDate")>
    Public Class RadDatePicker
        Inherits WebControl
        Implements IPostBackDataHandler
        Public Property Skin As String
        ''' <summary>
        ''' This is never rendered or added to Controls, so it shows nowhere and has no format
        ''' settings. The date is always shown with Culture's short date pattern "d".
        ''' </summary>
        Public ReadOnly Property DateInput As New RadDateInput()

        Public Property Culture As CultureInfo
            Get
                Return CultureInfo.GetCultureInfo(If(CStr(ViewState("Culture")), CultureInfo.CurrentCulture.Name))
            End Get
            Set(value As CultureInfo)
                ViewState("Culture") = value.Name
            End Set
        End Property
        Public Property SelectedDate As Date?
            Get
                Return CType(ViewState("SelectedDate"), Date?)
            End Get
            Set(value As Date?)
                ViewState("SelectedDate") = value
            End Set
        End Property
        ''' <summary>The date as an Object: a Date, or Nothing for none; Nothing or "" clears it.</summary>
        Public Property DbSelectedDate As Object
            Get
                If SelectedDate.HasValue Then Return SelectedDate.Value
                Return Nothing
            End Get
            Set(value As Object)
                If value Is Nothing OrElse TypeOf value Is DBNull OrElse (TypeOf value Is String AndAlso CStr(value) = "") Then
                    SelectedDate = Nothing
                Else
                    SelectedDate = Convert.ToDateTime(value, Culture)
                End If
            End Set
        End Property

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Input
            End Get
        End Property
        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Type, "text")
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            writer.AddAttribute(HtmlTextWriterAttribute.Value, If(SelectedDate.HasValue, SelectedDate.Value.ToString("d", Culture), ""))
            MyBase.AddAttributesToRender(writer)
        End Sub
        Public Function LoadPostData(postDataKey As String, postCollection As Specialized.NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim posted = postCollection(postDataKey)
            If posted Is Nothing Then Return False
            Dim d As Date
            If posted.Trim() = "" Then
                SelectedDate = Nothing
            ElseIf Date.TryParse(posted, Culture, DateTimeStyles.None, d) Then
                SelectedDate = d
            End If
            ' Always returns False, so no change event is raised, unlike the real picker's
            ' SelectedDateChanged. Text that does not parse in Culture is ignored, and the earlier
            ' date is kept.
            Return False
        End Function
        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub
    End Class

    Public Class AutoCompleteBoxEntry
        Public Property Text As String
        Public Property Value As String
        Public Sub New(text As String, value As String)
            Me.Text = text
            Me.Value = value
        End Sub
    End Class
    Public Class AutoCompleteBoxEntryCollection
        Inherits List(Of AutoCompleteBoxEntry)
    End Class
    Public Class AutoCompleteTextSettings
        Public Property SelectionMode As RadAutoCompleteSelectionMode
    End Class

    ''' <summary>
    ''' A search box: the text the user posts is matched (whole text, any case) against the data
    ''' source's DataTextField, and each match becomes an entry whose Value is its DataValueField.
    ''' </summary>
    Public Class RadAutoCompleteBox
        Inherits WebControl
        Implements IPostBackDataHandler
        Public Property Skin As String
        Public Property DataSource As Object
        Public Property DataTextField As String
        Public Property DataValueField As String
        Public Property Filter As RadAutoCompleteFilter
        Public Property DropDownWidth As Unit
        ''' <summary>
        ''' Filter, MaxResultCount, ShowLoadingIcon, InputType, TextSettings and
        ''' DropDownItemTemplate are stored but never read. The browser's list offers every text in
        ''' the data source and matches it by the browser's own rules, and the template is never
        ''' instantiated.
        ''' </summary>
        Public Property MaxResultCount As Integer
        Public Property ShowLoadingIcon As Boolean
        Public Property AllowCustomEntry As Boolean
        Public Property InputType As RadAutoCompleteInputType
        Public Property OnClientLoad As String
        Public ReadOnly Property TextSettings As New AutoCompleteTextSettings()
        <TemplateContainer(GetType(AutoCompleteBox.DropDownItem))>
        Public Property DropDownItemTemplate As ITemplate
        Public ReadOnly Property Entries As New AutoCompleteBoxEntryCollection()
        Private _posted As String

        Public Function LoadPostData(postDataKey As String, postCollection As Specialized.NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            _posted = postCollection(postDataKey)
            Return False
        End Function
        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub

        ' The page sets the data source in its own Load, which runs before this one.
        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            If _posted Is Nothing Then Return
            Entries.Clear()
            For Each token In _posted.Split(";"c).Select(Function(t) t.Trim()).Where(Function(t) t <> "")
                Dim match = FindInDataSource(token)
                If match IsNot Nothing Then Entries.Add(match)
            Next
            _posted = Nothing
        End Sub
        Private Function FindInDataSource(text As String) As AutoCompleteBoxEntry
            Dim table = TryCast(DataSource, DataTable)
            If table IsNot Nothing Then
                For Each row As DataRow In table.Rows
                    If String.Equals(row(DataTextField).ToString(), text, StringComparison.OrdinalIgnoreCase) Then
                        Return New AutoCompleteBoxEntry(row(DataTextField).ToString(), row(DataValueField).ToString())
                    End If
                Next
            ElseIf TypeOf DataSource Is IEnumerable(Of String) Then
                Dim found = CType(DataSource, IEnumerable(Of String)).FirstOrDefault(Function(s) String.Equals(s, text, StringComparison.OrdinalIgnoreCase))
                If found IsNot Nothing Then Return New AutoCompleteBoxEntry(found, found)
            End If
            If AllowCustomEntry Then Return New AutoCompleteBoxEntry(text, text)
            Return Nothing
        End Function

        Protected Overrides Function SaveViewState() As Object
            Return New Pair(MyBase.SaveViewState(), Entries.Select(Function(x) New String() {x.Text, x.Value}).ToArray())
        End Function
        Protected Overrides Sub LoadViewState(savedState As Object)
            Dim p = CType(savedState, Pair)
            MyBase.LoadViewState(p.First)
            Entries.Clear()
            For Each x As String() In CType(p.Second, Object())
                Entries.Add(New AutoCompleteBoxEntry(x(0), x(1)))
            Next
        End Sub
        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Input
            End Get
        End Property
        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Type, "text")
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            writer.AddAttribute(HtmlTextWriterAttribute.Value, String.Join("; ", Entries.Select(Function(x) x.Text)))
            writer.AddAttribute("list", ClientID & "_list")
            MyBase.AddAttributesToRender(writer)
        End Sub
        ''' <summary>The lookup list: the data source's texts, offered by the browser as the user types.</summary>
        Public Overrides Sub RenderEndTag(writer As HtmlTextWriter)
            MyBase.RenderEndTag(writer)
            Dim texts As IEnumerable(Of String) = If(TryCast(DataSource, IEnumerable(Of String)), New String() {})
            If TypeOf DataSource Is DataTable Then texts = CType(DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) r(DataTextField).ToString())
            writer.Write("<datalist id=""" & ClientID & "_list"">" & String.Concat(texts.Select(Function(t) "<option value=""" & HttpUtility.HtmlAttributeEncode(t) & """></option>")) & "</datalist>")
        End Sub
    End Class

    Public Class EditorCssFile
        Public Property Value As String
    End Class
    Public Class EditorCssFileCollection
        Inherits List(Of EditorCssFile)
    End Class

    ''' <summary>An HTML editor reduced to a text area: Content round-trips as HTML text.</summary>
    <ValidationProperty("Content")>
    Public Class RadEditor
        Inherits WebControl
        Implements IPostBackDataHandler
        Public Property Skin As String
        ''' <summary>
        ''' ToolsFile, ToolbarMode, EditModes, EnableResize, NewLineMode, StripFormattingOnPaste,
        ''' ContentFilters and CssFiles are stored but never read. Content is therefore kept exactly
        ''' as posted, without the real editor's content filters, toolbar or formatting stripping.
        ''' </summary>
        Public Property ToolsFile As String
        Public Property ToolbarMode As EditorToolbarMode
        Public Property EditModes As EditModes
        Public Property EnableResize As Boolean
        Public Property NewLineMode As EditorNewLineModes
        Public Property StripFormattingOnPaste As EditorStripFormattingOptions
        Public Property ContentFilters As EditorFilters
        Public ReadOnly Property CssFiles As New EditorCssFileCollection()
        Public Property Content As String
            Get
                Return If(CStr(ViewState("Content")), "")
            End Get
            Set(value As String)
                ViewState("Content") = value
            End Set
        End Property
        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Textarea
            End Get
        End Property
        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            MyBase.AddAttributesToRender(writer)
        End Sub
        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            writer.WriteEncodedText(Content)
        End Sub
        Public Function LoadPostData(postDataKey As String, postCollection As Specialized.NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim posted = postCollection(postDataKey)
            If posted IsNot Nothing Then Content = posted
            Return False
        End Function
        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub
    End Class

    Public Class RadTab
        Inherits ControlItem
    End Class
    Public Class RadTabCollection
        Inherits ItemList(Of RadTab)
    End Class

    ''' <summary>Tabs as postback links; choosing one selects its page view in the multi-page.</summary>
    Public Class RadTabStrip
        Inherits WebControl
        Implements IPostBackEventHandler
        Public Property Skin As String
        Public Property Orientation As TabStripOrientation
        Public Property MultiPageID As String
        Public Property CausesValidation As Boolean = True
        Public ReadOnly Property Tabs As New RadTabCollection()
        Public Property SelectedIndex As Integer
            Get
                Return Tabs.ToList().FindIndex(Function(t) t.Selected)
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < Tabs.Count Then Tabs(value).Selected = True
            End Set
        End Property
        Public Function FindTabByText(text As String) As RadTab
            Return Tabs.FirstOrDefault(Function(t) t.Text = text)
        End Function
        Protected Overrides Function SaveViewState() As Object
            Return New Pair(MyBase.SaveViewState(), Tabs.Select(Function(t) New Boolean() {t.Visible, t.Selected}).ToArray())
        End Function
        Protected Overrides Sub LoadViewState(savedState As Object)
            Dim p = CType(savedState, Pair)
            MyBase.LoadViewState(p.First)
            Dim states = CType(p.Second, Object())
            For i = 0 To Math.Min(states.Length, Tabs.Count) - 1
                Dim s = CType(states(i), Boolean())
                Tabs(i).Visible = s(0)
                If s(1) Then Tabs(i).Selected = True
            Next
        End Sub
        ''' <summary>
        ''' Does not validate the page even when CausesValidation is True, and raises no tab-click
        ''' event; the real tab strip does both.
        ''' </summary>
        Public Sub RaisePostBackEvent(eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent
            SelectedIndex = CInt(eventArgument)
            Dim multiPage = TryCast(NamingContainer.FindControl(MultiPageID), RadMultiPage)
            If multiPage IsNot Nothing Then multiPage.SelectedIndex = SelectedIndex
        End Sub
        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Div
            End Get
        End Property
        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            For i = 0 To Tabs.Count - 1
                If Not Tabs(i).Visible Then Continue For
                writer.AddAttribute(HtmlTextWriterAttribute.Href, "javascript:" & Page.ClientScript.GetPostBackEventReference(Me, i.ToString()))
                If Tabs(i).Selected Then writer.AddAttribute(HtmlTextWriterAttribute.Class, "selected")
                writer.RenderBeginTag(HtmlTextWriterTag.A)
                writer.WriteEncodedText(Tabs(i).Text)
                writer.RenderEndTag()
                writer.Write(" ")
            Next
        End Sub
    End Class

    ''' <summary>Holds page views; all are rendered so their inputs post back, and only the selected one is shown.</summary>
    Public Class RadMultiPage
        Inherits WebControl
        Public Property SelectedIndex As Integer
            Get
                Return If(ViewState("SelectedIndex"), 0)
            End Get
            Set(value As Integer)
                ViewState("SelectedIndex") = value
            End Set
        End Property
        ''' <summary>Hides the other views while rendering, after view state is saved, so each postback starts from the markup's styles.</summary>
        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Dim views = Controls.OfType(Of RadPageView)().ToList()
            For i = 0 To views.Count - 1
                If i <> SelectedIndex Then views(i).Style("display") = "none"
            Next
            MyBase.RenderContents(writer)
        End Sub
        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Div
            End Get
        End Property
    End Class
    Public Class RadPageView
        Inherits WebControl
        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Div
            End Get
        End Property
    End Class

    ''' <summary>A container; its updates come by full postback here.</summary>
    Public Class RadAjaxPanel
        Inherits Panel
    End Class

    Public Class RadCodeBlock
        Inherits Control
    End Class

    Public Class RadScriptManager
        Inherits ScriptManager
    End Class

    ''' <summary>
    ''' Adds nothing to WebControl, so it renders as an empty span with no columns, rows, paging or
    ''' sorting.
    ''' </summary>
    Public Class RadGrid
        Inherits WebControl
    End Class

    Public Class AjaxUpdatedControl
        Public Property ControlID As String
        Public Property UpdatePanelRenderMode As UpdatePanelRenderMode
    End Class
    Public Class AjaxUpdatedControlsCollection
        Inherits List(Of AjaxUpdatedControl)
    End Class
    Public Class AjaxSetting
        Public Property AjaxControlID As String
        Public ReadOnly Property UpdatedControls As New AjaxUpdatedControlsCollection()
    End Class
    Public Class AjaxSettingsCollection
        Inherits List(Of AjaxSetting)
    End Class

    ''' <summary>Holds the AJAX settings (unused with full postbacks) and shows alerts.</summary>
    Public Class RadAjaxManager
        Inherits WebControl
        Public ReadOnly Property AjaxSettings As New AjaxSettingsCollection()
        Protected Overrides Sub Render(writer As HtmlTextWriter)
        End Sub
        Private _alerts As Integer
        ''' <summary>Shows the text to the user when the response loads, put into the script as its callers wrote it for a script string.</summary>
        Public Sub Alert(text As String)
            _alerts += 1
            ScriptManager.RegisterStartupScript(Page, GetType(RadAjaxManager), "RadAjaxManagerAlert" & _alerts, "alert(""" & text & """);", True)
        End Sub
    End Class

End Namespace

Namespace Telerik.Web.UI.AutoCompleteBox
    Public Class DropDownItem
        Inherits Control
        Implements INamingContainer, IDataItemContainer
        Public Property DataItem As Object Implements IDataItemContainer.DataItem
        Public ReadOnly Property DataItemIndex As Integer Implements IDataItemContainer.DataItemIndex
        Public ReadOnly Property DisplayIndex As Integer Implements IDataItemContainer.DisplayIndex
    End Class
End Namespace

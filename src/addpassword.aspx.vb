' Declares the server-side fields of an ASP.NET page class: a header, Telerik script and AJAX
' managers with a timer, a tab strip, and form inputs for a title, two check boxes, a combo box,
' an auto-complete box, user name and description text boxes, and a repeated block of generic
' fields. Each field is WithEvents, so handlers elsewhere in the partial class can attach with
' Handles clauses, and ASP.NET assigns each field the control with the matching ID when the page
' builds its control tree. Implementing IRequiresSessionState gives the page read and write access
' to session state on each request. Generic blocks one to six share one layout, while block seven
' stops after its text box here.
Partial Public Class passwords_shared_addpassword
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    ''' <summary>
    ''' A Literal renders its Text with no wrapping element, so whatever is assigned here reaches
    ''' the page head as written unless its Mode is changed.
    ''' </summary>
    Protected WithEvents litHead As Global.System.Web.UI.WebControls.Literal
    ''' <summary>
    ''' RadCodeBlock lets inline server code blocks sit in markup whose control collections Telerik
    ''' AJAX updates, which would otherwise raise an error when controls are added at run time.
    ''' </summary>
    Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock
    ''' <summary>
    ''' Because the head is a server control, Page.Header and Page.Title can be set from code during
    ''' the request.
    ''' </summary>
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    ''' <summary>
    ''' A page may hold only one script manager, and both the Timer and RadAjaxManager need it to be
    ''' present before they render.
    ''' </summary>
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    ''' <summary>
    ''' The Timer posts back on its interval and raises Tick, so any Tick handler runs repeatedly
    ''' for as long as the page stays open and the timer is enabled.
    ''' </summary>
    Protected WithEvents Timer1 As Global.System.Web.UI.Timer
    ''' <summary>
    ''' RadAjaxManager turns postbacks from the controls configured on it into partial AJAX updates;
    ''' only one instance is allowed per page.
    ''' </summary>
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents TreePath As Global.System.Web.UI.WebControls.Label
    Protected WithEvents RadCodeBlock2 As Global.Telerik.Web.UI.RadCodeBlock
    ''' <summary>
    ''' The selected tab index is posted back with the form, so code can read which tab was active
    ''' when the request was sent.
    ''' </summary>
    Protected WithEvents RadTabStrip1 As Global.Telerik.Web.UI.RadTabStrip
    Protected WithEvents Label7 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Title_Field As Global.System.Web.UI.WebControls.TextBox
    ''' <summary>
    ''' Setting Visible to False on a wrapper such as this removes the whole row, label and input
    ''' together, from the rendered output.
    ''' </summary>
    Protected WithEvents TitleDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents Label5 As Global.System.Web.UI.WebControls.Label
    ''' <summary>
    ''' A CheckBox keeps its Checked state across postbacks through the posted form value.
    ''' </summary>
    Protected WithEvents PasswordResetEnabled As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents HeartbeatEnabled As Global.System.Web.UI.WebControls.CheckBox
    ''' <summary>
    ''' Wraps the two check boxes above, so hiding it hides both options at once.
    ''' </summary>
    Protected WithEvents PasswordResetDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents Label14 As Global.System.Web.UI.WebControls.Label
    ''' <summary>
    ''' A required marker; each group below pairs its input with one of these so code can show or
    ''' hide the indicator per field.
    ''' </summary>
    Protected WithEvents AccountType_Required As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents NodeImage As Global.System.Web.UI.WebControls.Image
    ''' <summary>
    ''' SelectedValue reads back the chosen item; with no selection it is an empty string rather
    ''' than Nothing.
    ''' </summary>
    Protected WithEvents ImageComboBox As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents AccountTypeDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents DomainHostLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents DomainHostRequiredIndicator As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    ''' <summary>
    ''' RadAutoCompleteBox holds its chosen items in the Entries collection, which may contain none,
    ''' one or several entries.
    ''' </summary>
    Protected WithEvents DomainOrHost As Global.Telerik.Web.UI.RadAutoCompleteBox
    Protected WithEvents SearchButtonIcon As Global.System.Web.UI.WebControls.Image
    Protected WithEvents DomainHostDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents UserNameLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents UserName_Required As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents UserName As Global.System.Web.UI.WebControls.TextBox
    ''' <summary>
    ''' The CopyClipboard controls are numbered two to eight, one beside the user name and one
    ''' beside each generic password box from one to six.
    ''' </summary>
    Protected WithEvents CopyClipboard2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents UserNameDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents Label10 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Description_Required As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents Description As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents DescriptionDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField1Label As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField1_Required As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    ''' <summary>
    ''' Each numbered generic block offers several input kinds for one field, plain text, free text,
    ''' password, select, radio list and date, each in its own wrapper, so code can show just the
    ''' wrapper for the kind a field needs.
    ''' </summary>
    Protected WithEvents GenericField1 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField1TextDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    ''' <summary>
    ''' Free text has its own wrapper, so it can be shown or hidden separately from the plain text
    ''' input above.
    ''' </summary>
    Protected WithEvents GenericField1FreeText As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField1FreeTextDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    ''' <summary>
    ''' If its TextMode is Password, ASP.NET does not write its Text back into the rendered page, so
    ''' after a postback the value must be held elsewhere or it will appear empty.
    ''' </summary>
    Protected WithEvents GenericField1Password As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents CopyClipboard3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    ''' <summary>
    ''' An ImageButton posts back and raises Click with the click coordinates, so the visibility
    ''' toggle costs a round trip unless it is handled in client script.
    ''' </summary>
    Protected WithEvents GenericField1VisibilityButton As Global.System.Web.UI.WebControls.ImageButton
    ''' <summary>
    ''' The generate button sits in the same wrapper as the password box and its copy marker, so
    ''' hiding that wrapper hides all three.
    ''' </summary>
    Protected WithEvents GenericField1GeneratePasswordButton As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents GenericField1PasswordDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    ''' <summary>
    ''' A per-field RadComboBox; its items can differ between generic blocks.
    ''' </summary>
    Protected WithEvents GenericField1Select As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents GenericField1SelectDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    ''' <summary>
    ''' RadioButtonList exposes SelectedValue, which is an empty string when no option is chosen.
    ''' </summary>
    Protected WithEvents GenericField1Radio As Global.System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents GenericField1RadioDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    ''' <summary>
    ''' RadDatePicker returns its value through SelectedDate, a nullable date that is Nothing when
    ''' the picker is empty, so code must check HasValue before using it.
    ''' </summary>
    Protected WithEvents GenericField1Date As Global.Telerik.Web.UI.RadDatePicker
    Protected WithEvents GenericField1DateDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    ''' <summary>
    ''' Outer wrapper for the whole first generic block; hiding it removes the label, required
    ''' marker and every input kind for that field.
    ''' </summary>
    Protected WithEvents GenericField1Div As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    ''' <summary>
    ''' The second block repeats the first one control for control, so a change to one block's
    ''' layout or handling usually has to be made in each block.
    ''' </summary>
    Protected WithEvents GenericField2Label As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField2_Required As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField2 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField2TextDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField2FreeText As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField2FreeTextDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField2Password As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents CopyClipboard4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField2VisibilityButton As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents GenericField2GeneratePasswordButton As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents GenericField2PasswordDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField2Select As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents GenericField2SelectDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField2Radio As Global.System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents GenericField2RadioDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField2Date As Global.Telerik.Web.UI.RadDatePicker
    Protected WithEvents GenericField2DateDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField2Div As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    ''' <summary>
    ''' The third block follows the same pattern, with CopyClipboard5 beside its password box.
    ''' </summary>
    Protected WithEvents GenericField3Label As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField3_Required As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField3 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField3TextDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField3FreeText As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField3FreeTextDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField3Password As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents CopyClipboard5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField3VisibilityButton As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents GenericField3GeneratePasswordButton As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents GenericField3PasswordDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField3Select As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents GenericField3SelectDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField3Radio As Global.System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents GenericField3RadioDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField3Date As Global.Telerik.Web.UI.RadDatePicker
    Protected WithEvents GenericField3DateDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField3Div As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    ''' <summary>
    ''' The fourth block follows the same pattern, with CopyClipboard6 beside its password box.
    ''' </summary>
    Protected WithEvents GenericField4Label As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField4_Required As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField4 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField4TextDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField4FreeText As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField4FreeTextDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField4Password As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents CopyClipboard6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField4VisibilityButton As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents GenericField4GeneratePasswordButton As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents GenericField4PasswordDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField4Select As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents GenericField4SelectDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField4Radio As Global.System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents GenericField4RadioDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField4Date As Global.Telerik.Web.UI.RadDatePicker
    Protected WithEvents GenericField4DateDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField4Div As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    ''' <summary>
    ''' The fifth block follows the same pattern, with CopyClipboard7 beside its password box.
    ''' </summary>
    Protected WithEvents GenericField5Label As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField5_Required As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField5 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField5TextDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField5FreeText As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField5FreeTextDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField5Password As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents CopyClipboard7 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField5VisibilityButton As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents GenericField5GeneratePasswordButton As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents GenericField5PasswordDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField5Select As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents GenericField5SelectDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField5Radio As Global.System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents GenericField5RadioDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField5Date As Global.Telerik.Web.UI.RadDatePicker
    Protected WithEvents GenericField5DateDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField5Div As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    ''' <summary>
    ''' The sixth block follows the same pattern, with CopyClipboard8 beside its password box.
    ''' </summary>
    Protected WithEvents GenericField6Label As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField6_Required As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField6 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField6TextDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField6FreeText As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GenericField6FreeTextDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField6Password As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents CopyClipboard8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField6VisibilityButton As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents GenericField6GeneratePasswordButton As Global.System.Web.UI.WebControls.ImageButton
    Protected WithEvents GenericField6PasswordDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField6Select As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents GenericField6SelectDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField6Radio As Global.System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents GenericField6RadioDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField6Date As Global.Telerik.Web.UI.RadDatePicker
    Protected WithEvents GenericField6DateDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField6Div As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GenericField7Label As Global.System.Web.UI.WebControls.Label
    Protected WithEvents GenericField7_Required As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    ''' <summary>
    ''' For block seven, only the label, required marker and text box are declared in this part of
    ''' the class.
    ''' </summary>
    Protected WithEvents GenericField7 As Global.System.Web.UI.WebControls.TextBox

    ''' <summary>
    ''' Private and unassigned here, so it is Nothing until code sets it, and because the page
    ''' object lasts only one request, its contents do not carry over to the next postback.
    ''' </summary>
    Private badPasswordsArray As ArrayList

End Class

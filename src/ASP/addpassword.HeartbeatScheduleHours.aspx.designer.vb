Namespace ASP
Partial Public Class passwords_shared_addpassword_aspx
    Inherits Global.passwords_shared_addpassword

    '''<summary>
    '''__BuildControl__control767 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control767() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "13"

        __ctrl.Value = "13"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 159848, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control768 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control768() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "14"

        __ctrl.Value = "14"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 159938, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control769 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control769() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "15"

        __ctrl.Value = "15"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 160028, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control770 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control770() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "16"

        __ctrl.Value = "16"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 160118, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control771 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control771() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "17"

        __ctrl.Value = "17"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 160208, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control772 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control772() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "18"

        __ctrl.Value = "18"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 160298, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control773 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control773() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "19"

        __ctrl.Value = "19"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 160388, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control774 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control774() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "20"

        __ctrl.Value = "20"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 160478, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control775 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control775() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "21"

        __ctrl.Value = "21"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 160568, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control776 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control776() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "22"

        __ctrl.Value = "22"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 160658, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control777 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control777() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "23"

        __ctrl.Value = "23"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 160748, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control753 item collection.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control753(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control754()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control755()
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control756()
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control757()
        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control758()
        __ctrl.Add(__ctrl5)
        Dim __ctrl6 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control759()
        __ctrl.Add(__ctrl6)
        Dim __ctrl7 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control760()
        __ctrl.Add(__ctrl7)
        Dim __ctrl8 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control761()
        __ctrl.Add(__ctrl8)
        Dim __ctrl9 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control762()
        __ctrl.Add(__ctrl9)
        Dim __ctrl10 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control763()
        __ctrl.Add(__ctrl10)
        Dim __ctrl11 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control764()
        __ctrl.Add(__ctrl11)
        Dim __ctrl12 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control765()
        __ctrl.Add(__ctrl12)
        Dim __ctrl13 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control766()
        __ctrl.Add(__ctrl13)
        Dim __ctrl14 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control767()
        __ctrl.Add(__ctrl14)
        Dim __ctrl15 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control768()
        __ctrl.Add(__ctrl15)
        Dim __ctrl16 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control769()
        __ctrl.Add(__ctrl16)
        Dim __ctrl17 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control770()
        __ctrl.Add(__ctrl17)
        Dim __ctrl18 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control771()
        __ctrl.Add(__ctrl18)
        Dim __ctrl19 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control772()
        __ctrl.Add(__ctrl19)
        Dim __ctrl20 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control773()
        __ctrl.Add(__ctrl20)
        Dim __ctrl21 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control774()
        __ctrl.Add(__ctrl21)
        Dim __ctrl22 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control775()
        __ctrl.Add(__ctrl22)
        Dim __ctrl23 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control776()
        __ctrl.Add(__ctrl23)
        Dim __ctrl24 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control777()
        __ctrl.Add(__ctrl24)
    End Sub

    '''<summary>
    '''Val_HourRadComboBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlVal_HourRadComboBox() As Global.Telerik.Web.UI.RadComboBox

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox()
        Me.Val_HourRadComboBox = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Val_HourRadComboBox"

        __ctrl.Skin = "Metro"

        __ctrl.Width = New System.Web.UI.WebControls.Unit(45.0R, System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.DropDownWidth = New System.Web.UI.WebControls.Unit(280.0R, System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.DropDownCssClass = "multipleRowsColumns"

        Me.__BuildControl__control753(__ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 158443, 2455, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control778 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control778() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                &nbsp;Hour&nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 160898, 92, True})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control780 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control780() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "00"

        __ctrl.Value = "00"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 161243, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control781 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control781() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "01"

        __ctrl.Value = "01"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 161341, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control782 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control782() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "02"

        __ctrl.Value = "02"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 161439, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control783 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control783() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "03"

        __ctrl.Value = "03"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 161537, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control784 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control784() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "04"

        __ctrl.Value = "04"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 161635, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control785 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control785() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "05"

        __ctrl.Value = "05"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 161733, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control786 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control786() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "06"

        __ctrl.Value = "06"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 161831, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control787 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control787() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "07"

        __ctrl.Value = "07"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 161929, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control788 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control788() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "08"

        __ctrl.Value = "08"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 162027, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control789 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control789() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "09"

        __ctrl.Value = "09"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 162125, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control790 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control790() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "10"

        __ctrl.Value = "10"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 162223, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control791 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control791() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "11"

        __ctrl.Value = "11"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 162321, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control792 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control792() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "12"

        __ctrl.Value = "12"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 162419, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control793 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control793() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "13"

        __ctrl.Value = "13"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 162517, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control794 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control794() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "14"

        __ctrl.Value = "14"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 162615, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control795 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control795() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "15"

        __ctrl.Value = "15"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 162713, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control796 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control796() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "16"

        __ctrl.Value = "16"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 162811, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control797 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control797() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "17"

        __ctrl.Value = "17"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 162909, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control798 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control798() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "18"

        __ctrl.Value = "18"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 163007, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control799 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control799() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "19"

        __ctrl.Value = "19"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 163105, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control800 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control800() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "20"

        __ctrl.Value = "20"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 163203, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control801 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control801() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "21"

        __ctrl.Value = "21"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 163301, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control802 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control802() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "22"

        __ctrl.Value = "22"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 163399, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control803 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control803() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "23"

        __ctrl.Value = "23"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 163497, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control804 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control804() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "24"

        __ctrl.Value = "24"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 163595, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control805 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control805() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "25"

        __ctrl.Value = "25"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 163693, 48, False})

        Return __ctrl
    End Function

End Class
End Namespace

Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_addpassword_aspx
    Inherits Global.passwords_shared_addpassword

    '''<summary>
    '''__BuildControl__control666 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control666() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "09"
        ctrl.Value = "09"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 148309, 48, false})
        __BuildControl__control666 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control667 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control667() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "10"
        ctrl.Value = "10"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 148399, 48, false})
        __BuildControl__control667 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control668 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control668() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "11"
        ctrl.Value = "11"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 148489, 48, false})
        __BuildControl__control668 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control669 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control669() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "12"
        ctrl.Value = "12"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 148579, 48, false})
        __BuildControl__control669 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control670 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control670() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "13"
        ctrl.Value = "13"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 148669, 48, false})
        __BuildControl__control670 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control671 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control671() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "14"
        ctrl.Value = "14"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 148759, 48, false})
        __BuildControl__control671 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control672 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control672() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "15"
        ctrl.Value = "15"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 148849, 48, false})
        __BuildControl__control672 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control673 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control673() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "16"
        ctrl.Value = "16"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 148939, 48, false})
        __BuildControl__control673 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control674 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control674() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "17"
        ctrl.Value = "17"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 149029, 48, false})
        __BuildControl__control674 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control675 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control675() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "18"
        ctrl.Value = "18"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 149119, 48, false})
        __BuildControl__control675 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control676 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control676() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "19"
        ctrl.Value = "19"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 149209, 48, false})
        __BuildControl__control676 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control677 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control677() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "20"
        ctrl.Value = "20"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 149299, 48, false})
        __BuildControl__control677 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control678 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control678() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "21"
        ctrl.Value = "21"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 149389, 48, false})
        __BuildControl__control678 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control679 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control679() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "22"
        ctrl.Value = "22"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 149479, 48, false})
        __BuildControl__control679 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control680 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control680() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "23"
        ctrl.Value = "23"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 149569, 48, false})
        __BuildControl__control680 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control656 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control656(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = Me.__BuildControl__control657
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control658
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control659
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control660
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control661
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control662
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control663
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control664
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control665
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control666
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control667
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control668
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control669
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control670
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control671
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control672
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control673
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control674
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control675
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control676
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control677
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control678
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control679
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control680
        __ctrl.Add(ctrl)
    End Sub

    '''<summary>
    '''__BuildControlAG_HourRadComboBox builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlAG_HourRadComboBox() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox
        ctrl = New Global.Telerik.Web.UI.RadComboBox
        Me.AG_HourRadComboBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AG_HourRadComboBox"
        ctrl.Skin = "Metro"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(45.0!, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.DropDownWidth = New Global.System.Web.UI.WebControls.Unit(280.0!, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.DropDownCssClass = "multipleRowsColumns"
        Me.__BuildControl__control656(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 147265, 2454, false})
        __BuildControlAG_HourRadComboBox = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control681 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control681() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                &nbsp;Hour&nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 149719, 92, true})
        __BuildControl__control681 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control683 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control683() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "00"
        ctrl.Value = "00"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 150063, 48, false})
        __BuildControl__control683 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control684 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control684() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "01"
        ctrl.Value = "01"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 150161, 48, false})
        __BuildControl__control684 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control685 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control685() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "02"
        ctrl.Value = "02"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 150259, 48, false})
        __BuildControl__control685 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control686 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control686() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "03"
        ctrl.Value = "03"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 150357, 48, false})
        __BuildControl__control686 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control687 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control687() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "04"
        ctrl.Value = "04"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 150455, 48, false})
        __BuildControl__control687 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control688 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control688() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "05"
        ctrl.Value = "05"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 150553, 48, false})
        __BuildControl__control688 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control689 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control689() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "06"
        ctrl.Value = "06"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 150651, 48, false})
        __BuildControl__control689 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control690 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control690() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "07"
        ctrl.Value = "07"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 150749, 48, false})
        __BuildControl__control690 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control691 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control691() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "08"
        ctrl.Value = "08"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 150847, 48, false})
        __BuildControl__control691 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control692 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control692() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "09"
        ctrl.Value = "09"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 150945, 48, false})
        __BuildControl__control692 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control693 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control693() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "10"
        ctrl.Value = "10"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 151043, 48, false})
        __BuildControl__control693 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control694 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control694() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "11"
        ctrl.Value = "11"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 151141, 48, false})
        __BuildControl__control694 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control695 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control695() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "12"
        ctrl.Value = "12"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 151239, 48, false})
        __BuildControl__control695 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control696 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control696() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "13"
        ctrl.Value = "13"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 151337, 48, false})
        __BuildControl__control696 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control697 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control697() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "14"
        ctrl.Value = "14"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 151435, 48, false})
        __BuildControl__control697 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control698 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control698() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "15"
        ctrl.Value = "15"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 151533, 48, false})
        __BuildControl__control698 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control699 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control699() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "16"
        ctrl.Value = "16"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 151631, 48, false})
        __BuildControl__control699 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control700 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control700() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "17"
        ctrl.Value = "17"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 151729, 48, false})
        __BuildControl__control700 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control701 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control701() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "18"
        ctrl.Value = "18"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 151827, 48, false})
        __BuildControl__control701 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control702 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control702() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "19"
        ctrl.Value = "19"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 151925, 48, false})
        __BuildControl__control702 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control703 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control703() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "20"
        ctrl.Value = "20"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 152023, 48, false})
        __BuildControl__control703 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control704 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control704() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "21"
        ctrl.Value = "21"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 152121, 48, false})
        __BuildControl__control704 = ctrl
    End Function

End Class
End Namespace

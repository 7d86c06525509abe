Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_addpassword_aspx
    Inherits Global.passwords_shared_addpassword

    '''<summary>
    '''__BuildControl__control806 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control806() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "26"
        ctrl.Value = "26"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 163791, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control807 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control807() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "27"
        ctrl.Value = "27"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 163889, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control808 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control808() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "28"
        ctrl.Value = "28"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 163987, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control809 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control809() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "29"
        ctrl.Value = "29"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 164085, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control810 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control810() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "30"
        ctrl.Value = "30"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 164183, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control811 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control811() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "31"
        ctrl.Value = "31"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 164281, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control812 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control812() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "32"
        ctrl.Value = "32"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 164379, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control813 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control813() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "33"
        ctrl.Value = "33"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 164477, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control814 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control814() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "34"
        ctrl.Value = "34"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 164575, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control815 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control815() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "35"
        ctrl.Value = "35"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 164673, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control816 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control816() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "36"
        ctrl.Value = "36"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 164771, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control817 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control817() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "37"
        ctrl.Value = "37"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 164869, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control818 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control818() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "38"
        ctrl.Value = "38"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 164967, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control819 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control819() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "39"
        ctrl.Value = "39"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 165065, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control820 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control820() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "40"
        ctrl.Value = "40"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 165163, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control821 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control821() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "41"
        ctrl.Value = "41"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 165261, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control822 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control822() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "42"
        ctrl.Value = "42"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 165359, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control823 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control823() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "43"
        ctrl.Value = "43"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 165457, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control824 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control824() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "44"
        ctrl.Value = "44"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 165555, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control825 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control825() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "45"
        ctrl.Value = "45"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 165653, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control826 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control826() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "46"
        ctrl.Value = "46"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 165751, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control827 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control827() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "47"
        ctrl.Value = "47"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 165849, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control828 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control828() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "48"
        ctrl.Value = "48"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 165947, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control829 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control829() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "49"
        ctrl.Value = "49"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 166045, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control830 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control830() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "50"
        ctrl.Value = "50"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 166143, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control831 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control831() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "51"
        ctrl.Value = "51"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 166241, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control832 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control832() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "52"
        ctrl.Value = "52"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 166339, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control833 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control833() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "53"
        ctrl.Value = "53"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 166437, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control834 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control834() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "54"
        ctrl.Value = "54"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 166535, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control835 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control835() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "55"
        ctrl.Value = "55"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 166633, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control836 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control836() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "56"
        ctrl.Value = "56"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 166731, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control837 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control837() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "57"
        ctrl.Value = "57"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 166829, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control838 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control838() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "58"
        ctrl.Value = "58"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 166927, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control839 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control839() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "59"
        ctrl.Value = "59"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 167025, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control779 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control779(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim items As Global.Telerik.Web.UI.RadComboBoxItemCollection

        items = __ctrl
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem

        item = Me.__BuildControl__control780
        items.Add(item)
        item = Me.__BuildControl__control781
        items.Add(item)
        item = Me.__BuildControl__control782
        items.Add(item)
        item = Me.__BuildControl__control783
        items.Add(item)
        item = Me.__BuildControl__control784
        items.Add(item)
        item = Me.__BuildControl__control785
        items.Add(item)
        item = Me.__BuildControl__control786
        items.Add(item)
        item = Me.__BuildControl__control787
        items.Add(item)
        item = Me.__BuildControl__control788
        items.Add(item)
        item = Me.__BuildControl__control789
        items.Add(item)
        item = Me.__BuildControl__control790
        items.Add(item)
        item = Me.__BuildControl__control791
        items.Add(item)
        item = Me.__BuildControl__control792
        items.Add(item)
        item = Me.__BuildControl__control793
        items.Add(item)
        item = Me.__BuildControl__control794
        items.Add(item)
        item = Me.__BuildControl__control795
        items.Add(item)
        item = Me.__BuildControl__control796
        items.Add(item)
        item = Me.__BuildControl__control797
        items.Add(item)
        item = Me.__BuildControl__control798
        items.Add(item)
        item = Me.__BuildControl__control799
        items.Add(item)
        item = Me.__BuildControl__control800
        items.Add(item)
        item = Me.__BuildControl__control801
        items.Add(item)
        item = Me.__BuildControl__control802
        items.Add(item)
        item = Me.__BuildControl__control803
        items.Add(item)
        item = Me.__BuildControl__control804
        items.Add(item)
        item = Me.__BuildControl__control805
        items.Add(item)
        item = Me.__BuildControl__control806
        items.Add(item)
        item = Me.__BuildControl__control807
        items.Add(item)
        item = Me.__BuildControl__control808
        items.Add(item)
        item = Me.__BuildControl__control809
        items.Add(item)
        item = Me.__BuildControl__control810
        items.Add(item)
        item = Me.__BuildControl__control811
        items.Add(item)
        item = Me.__BuildControl__control812
        items.Add(item)
        item = Me.__BuildControl__control813
        items.Add(item)
        item = Me.__BuildControl__control814
        items.Add(item)
        item = Me.__BuildControl__control815
        items.Add(item)
        item = Me.__BuildControl__control816
        items.Add(item)
        item = Me.__BuildControl__control817
        items.Add(item)
        item = Me.__BuildControl__control818
        items.Add(item)
        item = Me.__BuildControl__control819
        items.Add(item)
        item = Me.__BuildControl__control820
        items.Add(item)
        item = Me.__BuildControl__control821
        items.Add(item)
        item = Me.__BuildControl__control822
        items.Add(item)
        item = Me.__BuildControl__control823
        items.Add(item)
        item = Me.__BuildControl__control824
        items.Add(item)
        item = Me.__BuildControl__control825
        items.Add(item)
        item = Me.__BuildControl__control826
        items.Add(item)
        item = Me.__BuildControl__control827
        items.Add(item)
        item = Me.__BuildControl__control828
        items.Add(item)
        item = Me.__BuildControl__control829
        items.Add(item)
        item = Me.__BuildControl__control830
        items.Add(item)
        item = Me.__BuildControl__control831
        items.Add(item)
        item = Me.__BuildControl__control832
        items.Add(item)
        item = Me.__BuildControl__control833
        items.Add(item)
        item = Me.__BuildControl__control834
        items.Add(item)
        item = Me.__BuildControl__control835
        items.Add(item)
        item = Me.__BuildControl__control836
        items.Add(item)
        item = Me.__BuildControl__control837
        items.Add(item)
        item = Me.__BuildControl__control838
        items.Add(item)
        item = Me.__BuildControl__control839
        items.Add(item)
    End Sub
End Class
End Namespace

Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_addpassword_aspx
    Inherits Global.passwords_shared_addpassword
























    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlPG_PrefixAppendWords() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.PG_PrefixAppendWords = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_PrefixAppendWords"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(250.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 171936, 96, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control879() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 172032, 10, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlPG_SeparateWordsWith() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.PG_SeparateWordsWith = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_SeparateWordsWith"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(250.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 172042, 96, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control880() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 172138, 10, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlPG_ExcludeChars() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.PG_ExcludeChars = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_ExcludeChars"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(250.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 172148, 91, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control881() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 172239, 10, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlPG_GeneratePattern() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As New Global.System.Web.UI.WebControls.CheckBox()
        Me.PG_GeneratePattern = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_GeneratePattern"
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 172249, 71, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control882() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 172320, 10, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlPG_Pattern() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.PG_Pattern = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_Pattern"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(250.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 172330, 86, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control883() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 172416, 10, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlBadPasswords() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.BadPasswords = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "BadPasswords"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(250.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 172426, 95, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control884() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 172521, 10, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlBadPasswordFound() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.BadPasswordFound = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "BadPasswordFound"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(250.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 172531, 99, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control885() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 172630, 10, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlPasswordVisible() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.PasswordVisible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordVisible"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(250.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 172640, 98, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control886() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 172738, 10, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlUserNameVisible() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.UserNameVisible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UserNameVisible"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(250.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 172748, 98, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control887() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(" " & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 172846, 11, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlPasswordStrengthVisible() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.PasswordStrengthVisible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordStrengthVisible"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(250.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 172857, 106, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control888() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 172963, 10, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlGenericField1_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField1_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField1_Visible"
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 172973, 74, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control889() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 173047, 10, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlGenericField2_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField2_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField2_Visible"
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 173057, 74, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control890() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 173131, 10, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlGenericField3_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField3_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3_Visible"
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 173141, 74, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control891() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 173215, 10, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlGenericField4_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField4_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField4_Visible"
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 173225, 74, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control892() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 173299, 10, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlGenericField5_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField5_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField5_Visible"
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 173309, 74, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control893() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 173383, 10, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlGenericField6_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField6_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField6_Visible"
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 173393, 74, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control894() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 173467, 10, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlGenericField7_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField7_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField7_Visible"
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 173477, 74, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control895() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 173551, 10, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlGenericField8_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField8_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField8_Visible"
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 173561, 74, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control896() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 173635, 10, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlGenericField9_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField9_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9_Visible"
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 173645, 74, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control897() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 173719, 10, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlGenericField10_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As New Global.System.Web.UI.WebControls.CheckBox()
        Me.GenericField10_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10_Visible"
        ctrl.Visible = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 173729, 75, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control898() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 173804, 10, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlGenericField1FieldType() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField1FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField1FieldType"
        ctrl.Visible = False
        ctrl.Text = "1"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 173814, 95, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control899() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 173909, 10, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlGenericField2FieldType() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField2FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField2FieldType"
        ctrl.Visible = False
        ctrl.Text = "1"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 173919, 95, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control900() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 174014, 10, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlGenericField3FieldType() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField3FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3FieldType"
        ctrl.Visible = False
        ctrl.Text = "1"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 174024, 95, False})
        Return ctrl
    End Function
End Class
End Namespace

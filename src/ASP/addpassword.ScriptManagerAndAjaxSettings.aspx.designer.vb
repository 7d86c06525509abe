Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_addpassword_aspx
    Inherits Global.passwords_shared_addpassword


    <DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
        Dim tracePage As passwords_shared_addpassword_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 44630
        traceData(3) = 14
        traceData(4) = True
        tracePage.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")
        Dim tracePage As passwords_shared_addpassword_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 44676
        traceData(3) = 6
        traceData(4) = True
        tracePage.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As Global.Telerik.Web.UI.RadScriptManager
        Dim result As Global.Telerik.Web.UI.RadScriptManager
        Dim ctrl As Global.Telerik.Web.UI.RadScriptManager = New Global.Telerik.Web.UI.RadScriptManager()
        RadScriptManager1 = ctrl
        ctrl.ID = "RadScriptManager1"
        ctrl.AsyncPostBackTimeout = 3600
        Dim tracePage As passwords_shared_addpassword_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 44682
        traceData(3) = 119
        traceData(4) = False
        tracePage.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")
        Dim tracePage As passwords_shared_addpassword_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 44801
        traceData(3) = 6
        traceData(4) = True
        tracePage.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTimer1() As Global.System.Web.UI.Timer
        Dim result As Global.System.Web.UI.Timer
        Dim ctrl As Global.System.Web.UI.Timer = New Global.System.Web.UI.Timer()
        Timer1 = ctrl
        ctrl.ID = "Timer1"
        ctrl.Interval = 1000
        ctrl.Enabled = False
        Dim tracePage As passwords_shared_addpassword_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 44807
        traceData(3) = 72
        traceData(4) = False
        tracePage.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")
        Dim tracePage As passwords_shared_addpassword_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 44879
        traceData(3) = 6
        traceData(4) = True
        tracePage.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "OTPIssuer"
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control18() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "OTPPassword"
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "TimeRemainingLabel"
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control20() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "progressBar"
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control16(ByVal updatedControls As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control17()
        updatedControls.Add(first)
        Dim second As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control18()
        updatedControls.Add(second)
        Dim third As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control19()
        updatedControls.Add(third)
        Dim fourth As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control20()
        updatedControls.Add(fourth)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As Global.Telerik.Web.UI.AjaxSetting
        Dim result As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As Global.Telerik.Web.UI.AjaxSetting = New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "StartTimerButton"
        __BuildControl__control16(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control23() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "OTPIssuer"
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control24() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "OTPPassword"
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control25() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "TimeRemainingLabel"
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control26() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "progressBar"
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control22(ByVal updatedControls As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control23()
        updatedControls.Add(first)
        Dim second As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control24()
        updatedControls.Add(second)
        Dim third As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control25()
        updatedControls.Add(third)
        Dim fourth As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control26()
        updatedControls.Add(fourth)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control21() As Global.Telerik.Web.UI.AjaxSetting
        Dim result As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As Global.Telerik.Web.UI.AjaxSetting = New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "Timer1"
        __BuildControl__control22(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control29() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField1VisibilityButton"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control30() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField1Password"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control28(ByVal updatedControls As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control29()
        updatedControls.Add(first)
        Dim second As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control30()
        updatedControls.Add(second)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control27() As Global.Telerik.Web.UI.AjaxSetting
        Dim result As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As Global.Telerik.Web.UI.AjaxSetting = New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "GenericField1VisibilityButton"
        __BuildControl__control28(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control33() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField1GeneratePasswordButton"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control34() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField1Password"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control32(ByVal updatedControls As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control33()
        updatedControls.Add(first)
        Dim second As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control34()
        updatedControls.Add(second)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control31() As Global.Telerik.Web.UI.AjaxSetting
        Dim result As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As Global.Telerik.Web.UI.AjaxSetting = New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "GenericField1GeneratePasswordButton"
        __BuildControl__control32(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control37() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField2VisibilityButton"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control38() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField2Password"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control36(ByVal updatedControls As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control37()
        updatedControls.Add(first)
        Dim second As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control38()
        updatedControls.Add(second)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control35() As Global.Telerik.Web.UI.AjaxSetting
        Dim result As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As Global.Telerik.Web.UI.AjaxSetting = New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "GenericField2VisibilityButton"
        __BuildControl__control36(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control41() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField2GeneratePasswordButton"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control42() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField2Password"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control40(ByVal updatedControls As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control41()
        updatedControls.Add(first)
        Dim second As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control42()
        updatedControls.Add(second)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control39() As Global.Telerik.Web.UI.AjaxSetting
        Dim result As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As Global.Telerik.Web.UI.AjaxSetting = New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "GenericField2GeneratePasswordButton"
        __BuildControl__control40(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control45() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField3VisibilityButton"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control46() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField3Password"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control44(ByVal updatedControls As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control45()
        updatedControls.Add(first)
        Dim second As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control46()
        updatedControls.Add(second)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control43() As Global.Telerik.Web.UI.AjaxSetting
        Dim result As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As Global.Telerik.Web.UI.AjaxSetting = New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "GenericField3VisibilityButton"
        __BuildControl__control44(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control49() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField3GeneratePasswordButton"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control50() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField3Password"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control48(ByVal updatedControls As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control49()
        updatedControls.Add(first)
        Dim second As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control50()
        updatedControls.Add(second)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control47() As Global.Telerik.Web.UI.AjaxSetting
        Dim result As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As Global.Telerik.Web.UI.AjaxSetting = New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "GenericField3GeneratePasswordButton"
        __BuildControl__control48(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control53() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField4VisibilityButton"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control54() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField4Password"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control52(ByVal updatedControls As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control53()
        updatedControls.Add(first)
        Dim second As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control54()
        updatedControls.Add(second)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control51() As Global.Telerik.Web.UI.AjaxSetting
        Dim result As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As Global.Telerik.Web.UI.AjaxSetting = New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "GenericField4VisibilityButton"
        __BuildControl__control52(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control57() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField4GeneratePasswordButton"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control58() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField4Password"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control56(ByVal updatedControls As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control57()
        updatedControls.Add(first)
        Dim second As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control58()
        updatedControls.Add(second)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control55() As Global.Telerik.Web.UI.AjaxSetting
        Dim result As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As Global.Telerik.Web.UI.AjaxSetting = New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "GenericField4GeneratePasswordButton"
        __BuildControl__control56(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control61() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField5VisibilityButton"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control62() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField5Password"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control60(ByVal updatedControls As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control61()
        updatedControls.Add(first)
        Dim second As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control62()
        updatedControls.Add(second)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control59() As Global.Telerik.Web.UI.AjaxSetting
        Dim result As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As Global.Telerik.Web.UI.AjaxSetting = New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "GenericField5VisibilityButton"
        __BuildControl__control60(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control65() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField5GeneratePasswordButton"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control66() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField5Password"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control64(ByVal updatedControls As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control65()
        updatedControls.Add(first)
        Dim second As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control66()
        updatedControls.Add(second)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control63() As Global.Telerik.Web.UI.AjaxSetting
        Dim result As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As Global.Telerik.Web.UI.AjaxSetting = New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "GenericField5GeneratePasswordButton"
        __BuildControl__control64(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control69() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField6VisibilityButton"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control70() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField6Password"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control68(ByVal updatedControls As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control69()
        updatedControls.Add(first)
        Dim second As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control70()
        updatedControls.Add(second)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control67() As Global.Telerik.Web.UI.AjaxSetting
        Dim result As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As Global.Telerik.Web.UI.AjaxSetting = New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "GenericField6VisibilityButton"
        __BuildControl__control68(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control73() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField6GeneratePasswordButton"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control74() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField6Password"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control72(ByVal updatedControls As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control73()
        updatedControls.Add(first)
        Dim second As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control74()
        updatedControls.Add(second)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control71() As Global.Telerik.Web.UI.AjaxSetting
        Dim result As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As Global.Telerik.Web.UI.AjaxSetting = New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "GenericField6GeneratePasswordButton"
        __BuildControl__control72(setting.UpdatedControls)
        result = setting
        Return result
    End Function
End Class
End Namespace

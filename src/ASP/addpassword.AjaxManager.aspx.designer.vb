Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_addpassword_aspx
    Inherits Global.passwords_shared_addpassword


    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control146(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control147()
        __ctrl.Add(first)
        Dim second As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control148()
        __ctrl.Add(second)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control145() As Global.Telerik.Web.UI.AjaxSetting
        Dim result As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "CopyClipboard10"
        Me.__BuildControl__control146(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control151() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "AddAuditLink"
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control152() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "hiddenPasswordField"
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control150(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control151()
        __ctrl.Add(first)
        Dim second As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control152()
        __ctrl.Add(second)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control149() As Global.Telerik.Web.UI.AjaxSetting
        Dim result As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "CopyClipboard11"
        Me.__BuildControl__control150(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control155() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "AddAuditLink"
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control156() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "hiddenPasswordField"
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control154(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control155()
        __ctrl.Add(first)
        Dim second As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control156()
        __ctrl.Add(second)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control153() As Global.Telerik.Web.UI.AjaxSetting
        Dim result As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "CopyClipboard12"
        Me.__BuildControl__control154(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control159() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "SaveButton"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control160() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "SaveProgressImage"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control158(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control159()
        __ctrl.Add(first)
        Dim second As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control160()
        __ctrl.Add(second)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control157() As Global.Telerik.Web.UI.AjaxSetting
        Dim result As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "SaveButton"
        Me.__BuildControl__control158(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control163() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "SaveButton2"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control164() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "SaveProgressImage"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control162(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control163()
        __ctrl.Add(first)
        Dim second As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control164()
        __ctrl.Add(second)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control161() As Global.Telerik.Web.UI.AjaxSetting
        Dim result As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "SaveButton2"
        Me.__BuildControl__control162(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control167() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "innerPageContainer"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control168() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "SaveProgressImage"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control166(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control167()
        __ctrl.Add(first)
        Dim second As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control168()
        __ctrl.Add(second)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control165() As Global.Telerik.Web.UI.AjaxSetting
        Dim result As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "SaveAddButton2"
        Me.__BuildControl__control166(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control171() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "LinkADAccountsButton"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control170(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control171()
        __ctrl.Add(first)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control169() As Global.Telerik.Web.UI.AjaxSetting
        Dim result As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "LinkADAccountsButton"
        Me.__BuildControl__control170(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control174() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "CheckADAccountExistsButton"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control173(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control174()
        __ctrl.Add(first)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control172() As Global.Telerik.Web.UI.AjaxSetting
        Dim result As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "CheckADAccountExistsButton"
        Me.__BuildControl__control173(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control177() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "ScanQRImageButton1"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control176(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control177()
        __ctrl.Add(first)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control175() As Global.Telerik.Web.UI.AjaxSetting
        Dim result As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "ScanQRImageButton1"
        Me.__BuildControl__control176(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control180() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "OTPManualButton"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control179(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control180()
        __ctrl.Add(first)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control178() As Global.Telerik.Web.UI.AjaxSetting
        Dim result As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "OTPManualButton"
        Me.__BuildControl__control179(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control183() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "ConfirmPassword"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control184() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "BadPasswordImage"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control185() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "StrengthStatus"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control182(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control183()
        __ctrl.Add(first)
        Dim second As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control184()
        __ctrl.Add(second)
        Dim third As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control185()
        __ctrl.Add(third)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control181() As Global.Telerik.Web.UI.AjaxSetting
        Dim result As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "Password"
        Me.__BuildControl__control182(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control188() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "bottomPositionDivx"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control187(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control188()
        __ctrl.Add(first)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control186() As Global.Telerik.Web.UI.AjaxSetting
        Dim result As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "ImageComboBox"
        Me.__BuildControl__control187(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control191() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "ValidationScripts"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control192() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "Val_HourRadComboBox"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control193() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "Val_MinuteRadComboBox"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control190(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control191()
        __ctrl.Add(first)
        Dim second As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control192()
        __ctrl.Add(second)
        Dim third As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control193()
        __ctrl.Add(third)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control189() As Global.Telerik.Web.UI.AjaxSetting
        Dim result As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "ValidationScripts"
        Me.__BuildControl__control190(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control196() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "Scripts"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control195(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control196()
        __ctrl.Add(first)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control194() As Global.Telerik.Web.UI.AjaxSetting
        Dim result As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "Scripts"
        Me.__BuildControl__control195(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control199() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "ResetNotification"
        updated.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control198(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control199()
        __ctrl.Add(first)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control197() As Global.Telerik.Web.UI.AjaxSetting
        Dim result As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "PasswordResetEnabled"
        Me.__BuildControl__control198(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control14(ByVal __ctrl As Global.Telerik.Web.UI.AjaxSettingsCollection)
        Dim setting As Global.Telerik.Web.UI.AjaxSetting
        setting = Me.__BuildControl__control15()
        __ctrl.Add(setting)
        setting = Me.__BuildControl__control21()
        __ctrl.Add(setting)
        setting = Me.__BuildControl__control27()
        __ctrl.Add(setting)
        setting = Me.__BuildControl__control31()
        __ctrl.Add(setting)
        setting = Me.__BuildControl__control35()
        __ctrl.Add(setting)
        setting = Me.__BuildControl__control39()
        __ctrl.Add(setting)
        setting = Me.__BuildControl__control43()
        __ctrl.Add(setting)
        setting = Me.__BuildControl__control47()
        __ctrl.Add(setting)
        setting = Me.__BuildControl__control51()
        __ctrl.Add(setting)
        setting = Me.__BuildControl__control55()
        __ctrl.Add(setting)
        setting = Me.__BuildControl__control59()
        __ctrl.Add(setting)
        setting = Me.__BuildControl__control63()
        __ctrl.Add(setting)
        setting = Me.__BuildControl__control67()
        __ctrl.Add(setting)
        setting = Me.__BuildControl__control71()
        __ctrl.Add(setting)
        setting = Me.__BuildControl__control75()
        __ctrl.Add(setting)
        setting = Me.__BuildControl__control79()
        __ctrl.Add(setting)
        setting = Me.__BuildControl__control83()
        __ctrl.Add(setting)
        setting = Me.__BuildControl__control87()
        __ctrl.Add(setting)
        setting = Me.__BuildControl__control91()
        __ctrl.Add(setting)
        setting = Me.__BuildControl__control95()
        __ctrl.Add(setting)
        setting = Me.__BuildControl__control99()
        __ctrl.Add(setting)
        setting = Me.__BuildControl__control103()
        __ctrl.Add(setting)
        setting = Me.__BuildControl__control107()
        __ctrl.Add(setting)
        setting = Me.__BuildControl__control110()
        __ctrl.Add(setting)
        setting = Me.__BuildControl__control113()
        __ctrl.Add(setting)
        setting = Me.__BuildControl__control117()
        __ctrl.Add(setting)
        setting = Me.__BuildControl__control121()
        __ctrl.Add(setting)
        setting = Me.__BuildControl__control125()
        __ctrl.Add(setting)
        setting = Me.__BuildControl__control129()
        __ctrl.Add(setting)
        setting = Me.__BuildControl__control133()
        __ctrl.Add(setting)
        setting = Me.__BuildControl__control137()
        __ctrl.Add(setting)
        setting = Me.__BuildControl__control141()
        __ctrl.Add(setting)
        setting = Me.__BuildControl__control145()
        __ctrl.Add(setting)
        setting = Me.__BuildControl__control149()
        __ctrl.Add(setting)
        setting = Me.__BuildControl__control153()
        __ctrl.Add(setting)
        setting = Me.__BuildControl__control157()
        __ctrl.Add(setting)
        setting = Me.__BuildControl__control161()
        __ctrl.Add(setting)
        setting = Me.__BuildControl__control165()
        __ctrl.Add(setting)
        setting = Me.__BuildControl__control169()
        __ctrl.Add(setting)
        setting = Me.__BuildControl__control172()
        __ctrl.Add(setting)
        setting = Me.__BuildControl__control175()
        __ctrl.Add(setting)
        setting = Me.__BuildControl__control178()
        __ctrl.Add(setting)
        setting = Me.__BuildControl__control181()
        __ctrl.Add(setting)
        setting = Me.__BuildControl__control186()
        __ctrl.Add(setting)
        setting = Me.__BuildControl__control189()
        __ctrl.Add(setting)
        setting = Me.__BuildControl__control194()
        __ctrl.Add(setting)
        setting = Me.__BuildControl__control197()
        __ctrl.Add(setting)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManager
        Dim result As Global.Telerik.Web.UI.RadAjaxManager
        Dim manager As New Global.Telerik.Web.UI.RadAjaxManager()
        Me.RadAjaxManager1 = manager
        manager.ApplyStyleSheetSkin(Me)
        manager.ID = "RadAjaxManager1"
        CType(manager, Global.System.Web.UI.IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        Me.__BuildControl__control14(manager.AjaxSettings)
        Dim traceData(4) As Object
        traceData(0) = manager
        traceData(1) = Nothing
        traceData(2) = 44885
        traceData(3) = 18314
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = manager
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control200() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "   ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 63199
        traceData(3) = 7
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control201() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 63312
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control202() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 63422
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control203() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "            <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "    <div class=""title"">")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 63503
        traceData(3) = 91
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage2() As Global.System.Web.UI.WebControls.Image
        Dim result As Global.System.Web.UI.WebControls.Image
        Dim img As New Global.System.Web.UI.WebControls.Image()
        Me.Image2 = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "Image2"
        img.ImageUrl = "~/images/nav-osc.png"
        img.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Baseline
        Dim traceData(4) As Object
        traceData(0) = img
        traceData(1) = Nothing
        traceData(2) = 63594
        traceData(3) = 94
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        result = img
        Return result
    End Function
End Class
End Namespace

Namespace ASP
Partial Public Class passwords_shared_addpassword_aspx
    Inherits Global.passwords_shared_addpassword

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control924() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        ctrl.Text = vbCrLf & "        "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 176996, 10, True})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDescription_RequiredFieldValidator() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator
        ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator

        Me.Description_RequiredFieldValidator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Description_RequiredFieldValidator"
        ctrl.ControlToValidate = "Description"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Description is a required field"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 177006, 206, False})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control925() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        ctrl.Text = vbCrLf & "        "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 177212, 10, True})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1_RequiredFieldValidator() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator
        ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator

        Me.GenericField1_RequiredFieldValidator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField1_RequiredFieldValidator"
        ctrl.ControlToValidate = "GenericField1"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Generic Field 1 is a required field"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 177222, 214, False})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control926() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        ctrl.Text = vbCrLf & "        "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 177436, 10, True})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField2_RequiredFieldValidator() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator
        ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator

        Me.GenericField2_RequiredFieldValidator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField2_RequiredFieldValidator"
        ctrl.ControlToValidate = "GenericField2"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Generic Field 2 is a required field"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 177446, 214, False})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control927() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        ctrl.Text = vbCrLf & "        "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 177660, 10, True})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField3_RequiredFieldValidator() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator
        ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator

        Me.GenericField3_RequiredFieldValidator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3_RequiredFieldValidator"
        ctrl.ControlToValidate = "GenericField3"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Generic Field 3 is a required field"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 177670, 214, False})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control928() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        ctrl.Text = vbCrLf & "        "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 177884, 10, True})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField4_RequiredFieldValidator() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator
        ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator

        Me.GenericField4_RequiredFieldValidator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField4_RequiredFieldValidator"
        ctrl.ControlToValidate = "GenericField4"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Generic Field 4 is a required field"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 177894, 214, False})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control929() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        ctrl.Text = vbCrLf & "        "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 178108, 10, True})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5_RequiredFieldValidator() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator
        ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator

        Me.GenericField5_RequiredFieldValidator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField5_RequiredFieldValidator"
        ctrl.ControlToValidate = "GenericField5"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Generic Field 5 is a required field"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 178118, 214, False})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control930() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        ctrl.Text = vbCrLf & "        "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 178332, 10, True})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField6_RequiredFieldValidator() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator
        ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator

        Me.GenericField6_RequiredFieldValidator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField6_RequiredFieldValidator"
        ctrl.ControlToValidate = "GenericField6"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Generic Field 6 is a required field"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 178342, 214, False})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control931() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        ctrl.Text = vbCrLf & "        "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 178556, 10, True})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField7_RequiredFieldValidator() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator
        ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator

        Me.GenericField7_RequiredFieldValidator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField7_RequiredFieldValidator"
        ctrl.ControlToValidate = "GenericField7"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Generic Field 7 is a required field"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 178566, 214, False})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control932() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        ctrl.Text = vbCrLf & "        "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 178780, 10, True})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField8_RequiredFieldValidator() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator
        ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator

        Me.GenericField8_RequiredFieldValidator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField8_RequiredFieldValidator"
        ctrl.ControlToValidate = "GenericField8"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Generic Field 8 is a required field"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 178790, 214, False})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control933() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        ctrl.Text = vbCrLf & "        "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 179004, 10, True})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField9_RequiredFieldValidator() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator
        ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator

        Me.GenericField9_RequiredFieldValidator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9_RequiredFieldValidator"
        ctrl.ControlToValidate = "GenericField9"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Generic Field 9 is a required field"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 179014, 214, False})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control934() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        ctrl.Text = vbCrLf & "        "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 179228, 10, True})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField10_RequiredFieldValidator() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator
        ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator

        Me.GenericField10_RequiredFieldValidator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10_RequiredFieldValidator"
        ctrl.ControlToValidate = "GenericField10"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Generic Field 10 is a required field"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 179238, 217, False})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control935() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        ctrl.Text = vbCrLf & "        "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 179455, 10, True})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAccountType_RequiredFieldValidator() As Global.System.Web.UI.WebControls.CustomValidator
        Dim ctrl As Global.System.Web.UI.WebControls.CustomValidator
        ctrl = New Global.System.Web.UI.WebControls.CustomValidator

        Me.AccountType_RequiredFieldValidator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AccountType_RequiredFieldValidator"
        ctrl.ClientValidationFunction = "validateCombo"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Account Type is a required field"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 179465, 202, False})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control936() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        ctrl.Text = vbCrLf & "        "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 179667, 10, True})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlURL_RequiredFieldValidator() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator
        ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator

        Me.URL_RequiredFieldValidator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "URL_RequiredFieldValidator"
        ctrl.ControlToValidate = "URL"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "URL is a required field"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 179677, 182, False})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control937() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        ctrl.Text = vbCrLf & "        "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 179859, 10, True})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPassword_RequiredFieldValidator() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator
        ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator

        Me.Password_RequiredFieldValidator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Password_RequiredFieldValidator"
        ctrl.ControlToValidate = "Password"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Password is a required field"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 179869, 197, False})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control938() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        ctrl.Text = vbCrLf & "        "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 180066, 10, True})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlConfirmPassword_RequiredFieldValidator() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator
        ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator

        Me.ConfirmPassword_RequiredFieldValidator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ConfirmPassword_RequiredFieldValidator"
        ctrl.ControlToValidate = "ConfirmPassword"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Confirm Password is a required field"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 180076, 219, False})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control939() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        ctrl.Text = vbCrLf & "        "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 180295, 10, True})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlExpiryDate_RequiredFieldValidator() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator
        ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator

        Me.ExpiryDate_RequiredFieldValidator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ExpiryDate_RequiredFieldValidator"
        ctrl.ControlToValidate = "Raddatepicker1"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Expiry Date is a required field"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 180305, 208, False})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control940() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        ctrl.Text = vbCrLf & "        "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 180513, 10, True})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlNotes_RequiredFieldValidator() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator
        ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator

        Me.Notes_RequiredFieldValidator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Notes_RequiredFieldValidator"
        ctrl.ControlToValidate = "RadEditor1"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Notes is a required field"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 180523, 193, False})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control941() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        ctrl.Text = vbCrLf & "        "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 180716, 10, True})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCompareValidator1() As Global.System.Web.UI.WebControls.CompareValidator
        Dim ctrl As Global.System.Web.UI.WebControls.CompareValidator
        ctrl = New Global.System.Web.UI.WebControls.CompareValidator

        Me.CompareValidator1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CompareValidator1"
        ctrl.ControlToValidate = "ConfirmPassword"
        ctrl.ControlToCompare = "Password"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "The Password and Confirm Password fields must match."

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 180726, 230, False})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control942() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        ctrl.Text = " " & vbCrLf & "       "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 180956, 10, True})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRegularExpressionValidator1() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator
        ctrl = New Global.System.Web.UI.WebControls.RegularExpressionValidator

        Me.RegularExpressionValidator1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator1"
        ctrl.ControlToValidate = "AddDaysToExpiryDate"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Add Days to Expiry Date field - on the Reset Option" & _
        "s tab"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 180966, 331, False})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control943() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        ctrl.Text = vbCrLf & "        "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 181297, 10, True})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlValidationSummary1() As Global.System.Web.UI.WebControls.ValidationSummary
        Dim ctrl As Global.System.Web.UI.WebControls.ValidationSummary
        ctrl = New Global.System.Web.UI.WebControls.ValidationSummary

        Me.ValidationSummary1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ValidationSummary1"
        ctrl.ShowMessageBox = True
        ctrl.ShowSummary = False

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 181307, 106, False})

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control944() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl()
        ctrl.Text = vbCrLf & vbCrLf & "         <!-- AddAuditLink, in this instance, is only used to help display the po" & _
        "pup message as we don't need to add an audit record to the database for copying a" & _
        " password to the clipboard. -->" & vbCrLf & "        "

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 181413, 207, True})

        Return ctrl
    End Function

End Class
End Namespace

Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class passwords_shared_addpassword_aspx
    Inherits Global.passwords_shared_addpassword

    <DebuggerNonUserCode>
    Private Function __BuildControl__control857() As LiteralControl
        Dim literal As New LiteralControl("Save")
        Dim traceData As Object() = {literal, Nothing, 170058, 4, True}
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlSaveButton() As LinkButton
        Dim button As New LinkButton()
        SaveButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "SaveButton"
        button.CssClass = "stLink2"
        button.CausesValidation = False
        button.OnClientClick = "processSave(); return false;"
        Dim literal As LiteralControl = __BuildControl__control857()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Dim traceData As Object() = {button, Nothing, 169922, 157, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control858() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData As Object() = {literal, Nothing, 170079, 10, True}
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control859() As LiteralControl
        Dim literal As New LiteralControl("Save & Add Another")
        Dim traceData As Object() = {literal, Nothing, 170238, 18, True}
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlSaveAddButton() As LinkButton
        Dim button As New LinkButton()
        SaveAddButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "SaveAddButton"
        button.CssClass = "stLink2"
        button.CausesValidation = False
        button.OnClientClick = "processSaveAddAnother(); return false;"
        Dim literal As LiteralControl = __BuildControl__control859()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Dim traceData As Object() = {button, Nothing, 170089, 184, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control860() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData As Object() = {literal, Nothing, 170273, 10, True}
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control861() As LiteralControl
        Dim literal As New LiteralControl("Cancel")
        Dim traceData As Object() = {literal, Nothing, 170436, 6, True}
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlCancelButton() As LinkButton
        Dim button As New LinkButton()
        CancelButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "CancelButton"
        button.CssClass = "stLink2"
        button.CausesValidation = False
        button.OnClientClick = "Close_Window();"
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "margin-right: 30px;")
        Dim literal As LiteralControl = __BuildControl__control861()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Dim traceData As Object() = {button, Nothing, 170283, 176, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control862() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "     ")
        Dim traceData As Object() = {literal, Nothing, 170459, 19, True}
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlMainPanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim panel As New Global.Telerik.Web.UI.RadAjaxPanel()
        MainPanel = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "MainPanel"
        panel.Width = New Unit(100.0R, UnitType.Percentage)
        panel.Height = New Unit(100.0R, UnitType.Percentage)
        panel.CssClass = "mainPanel"
        Dim parser As IParserAccessor = panel
        parser.AddParsedSubObject(__BuildControl__control202())
        parser.AddParsedSubObject(__BuildControlinnerPageContainer())
        parser.AddParsedSubObject(__BuildControl__control852())
        parser.AddParsedSubObject(__BuildControlSyncNotification())
        parser.AddParsedSubObject(__BuildControl__control855())
        parser.AddParsedSubObject(__BuildControlSaveProgressImage())
        parser.AddParsedSubObject(__BuildControl__control856())
        parser.AddParsedSubObject(__BuildControlSaveButton())
        parser.AddParsedSubObject(__BuildControl__control858())
        parser.AddParsedSubObject(__BuildControlSaveAddButton())
        parser.AddParsedSubObject(__BuildControl__control860())
        parser.AddParsedSubObject(__BuildControlCancelButton())
        parser.AddParsedSubObject(__BuildControl__control862())
        Dim traceData As Object() = {panel, Nothing, 63322, 107179, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return panel
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control863() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "     <!-- Beginning Hidden Fields -->" & vbCrLf & "        ")
        Dim traceData As Object() = {literal, Nothing, 170501, 49, True}
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlPG_IncludeAlphaSpecial() As CheckBox
        Dim box As New CheckBox()
        PG_IncludeAlphaSpecial = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "PG_IncludeAlphaSpecial"
        box.Text = ""
        box.Visible = False
        Dim traceData As Object() = {box, Nothing, 170550, 83, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return box
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control864() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData As Object() = {literal, Nothing, 170633, 10, True}
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlPG_IncludeWordPhrases() As CheckBox
        Dim box As New CheckBox()
        PG_IncludeWordPhrases = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "PG_IncludeWordPhrases"
        box.Text = ""
        box.Visible = False
        Dim traceData As Object() = {box, Nothing, 170643, 82, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return box
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control865() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData As Object() = {literal, Nothing, 170725, 10, True}
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlMinLength() As TextBox
        Dim box As New TextBox()
        MinLength = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "MinLength"
        box.Width = New Unit(50.0R, UnitType.Pixel)
        box.Visible = False
        Dim traceData As Object() = {box, Nothing, 170735, 84, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return box
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control866() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData As Object() = {literal, Nothing, 170819, 10, True}
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlMaxLength() As TextBox
        Dim box As New TextBox()
        MaxLength = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "MaxLength"
        box.Width = New Unit(50.0R, UnitType.Pixel)
        box.Visible = False
        Dim traceData As Object() = {box, Nothing, 170829, 84, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return box
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control867() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData As Object() = {literal, Nothing, 170913, 10, True}
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlLowerCaseChars() As CheckBox
        Dim box As New CheckBox()
        LowerCaseChars = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "LowerCaseChars"
        box.Text = "Lower-case"
        box.Visible = False
        Dim traceData As Object() = {box, Nothing, 170923, 85, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return box
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control868() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData As Object() = {literal, Nothing, 171008, 10, True}
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlUpperCaseChars() As CheckBox
        Dim box As New CheckBox()
        UpperCaseChars = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "UpperCaseChars"
        box.Text = "Upper-case"
        box.Visible = False
        Dim traceData As Object() = {box, Nothing, 171018, 85, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return box
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control869() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData As Object() = {literal, Nothing, 171103, 10, True}
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlNumberChars() As CheckBox
        Dim box As New CheckBox()
        NumberChars = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "NumberChars"
        box.Text = "Numbers"
        box.Visible = False
        Dim traceData As Object() = {box, Nothing, 171113, 79, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return box
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control870() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData As Object() = {literal, Nothing, 171192, 10, True}
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlIncludeHigherAlphaRatio() As CheckBox
        Dim box As New CheckBox()
        IncludeHigherAlphaRatio = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "IncludeHigherAlphaRatio"
        box.Visible = False
        Dim traceData As Object() = {box, Nothing, 171202, 76, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return box
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control871() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData As Object() = {literal, Nothing, 171278, 10, True}
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlIncludeAmbiguousChars() As CheckBox
        Dim box As New CheckBox()
        IncludeAmbiguousChars = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "IncludeAmbiguousChars"
        box.Visible = False
        Dim traceData As Object() = {box, Nothing, 171288, 74, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return box
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control872() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData As Object() = {literal, Nothing, 171362, 10, True}
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlIncludeSpecialChars() As CheckBox
        Dim box As New CheckBox()
        IncludeSpecialChars = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "IncludeSpecialChars"
        box.Visible = False
        Dim traceData As Object() = {box, Nothing, 171372, 72, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return box
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control873() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData As Object() = {literal, Nothing, 171444, 10, True}
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlSpecialChars() As TextBox
        Dim box As New TextBox()
        SpecialChars = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "SpecialChars"
        box.Width = New Unit(250.0R, UnitType.Pixel)
        box.Visible = False
        Dim traceData As Object() = {box, Nothing, 171454, 88, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return box
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control874() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData As Object() = {literal, Nothing, 171542, 10, True}
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlIncludeBrackets() As CheckBox
        Dim box As New CheckBox()
        IncludeBrackets = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "IncludeBrackets"
        box.Visible = False
        Dim traceData As Object() = {box, Nothing, 171552, 68, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return box
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control875() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData As Object() = {literal, Nothing, 171620, 10, True}
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlBracketChars() As TextBox
        Dim box As New TextBox()
        BracketChars = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "BracketChars"
        box.Width = New Unit(250.0R, UnitType.Pixel)
        box.Visible = False
        Dim traceData As Object() = {box, Nothing, 171630, 88, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return box
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control876() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData As Object() = {literal, Nothing, 171718, 10, True}
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlPG_NumberOfWords() As TextBox
        Dim box As New TextBox()
        PG_NumberOfWords = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "PG_NumberOfWords"
        box.Width = New Unit(250.0R, UnitType.Pixel)
        box.Visible = False
        Dim traceData As Object() = {box, Nothing, 171728, 92, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return box
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control877() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData As Object() = {literal, Nothing, 171820, 10, True}
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlPG_MaximumWordLength() As TextBox
        Dim box As New TextBox()
        PG_MaximumWordLength = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "PG_MaximumWordLength"
        box.Width = New Unit(250.0R, UnitType.Pixel)
        box.Visible = False
        Dim traceData As Object() = {box, Nothing, 171830, 96, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return box
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control878() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData As Object() = {literal, Nothing, 171926, 10, True}
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function
End Class
End Namespace

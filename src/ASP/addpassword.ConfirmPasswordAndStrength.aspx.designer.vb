Namespace ASP
Partial Public Class passwords_shared_addpassword_aspx
    Inherits Global.passwords_shared_addpassword

















    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control543() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                <div style=""float: left; width: 140px;"">")
        Dim owner As passwords_shared_addpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 126666
        traceData(3) = 58
        traceData(4) = True
        owner.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlLabel20() As Global.System.Web.UI.WebControls.Label
        Dim result As Global.System.Web.UI.WebControls.Label
        Dim control As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Label20 = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "Label20"
        control.Text = "Confirm Password"
        Dim owner As passwords_shared_addpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 126724
        traceData(3) = 75
        traceData(4) = False
        owner.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control544() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("*")
        Dim owner As passwords_shared_addpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 126872
        traceData(3) = 1
        traceData(4) = True
        owner.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlConfirmPassword_Required() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim result As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim control As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")
        ConfirmPassword_Required = control
        control.ID = "ConfirmPassword_Required"
        CType(control, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "requiredField")
        Dim literal As Global.System.Web.UI.LiteralControl = __BuildControl__control544()
        Dim parser As Global.System.Web.UI.IParserAccessor = control
        parser.AddParsedSubObject(literal)
        Dim owner As passwords_shared_addpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 126799
        traceData(3) = 81
        traceData(4) = False
        owner.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control545() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                <div style=""float: left;"">")
        Dim owner As passwords_shared_addpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 126880
        traceData(3) = 50
        traceData(4) = True
        owner.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlConfirmPassword() As Global.System.Web.UI.WebControls.TextBox
        Dim result As Global.System.Web.UI.WebControls.TextBox
        Dim control As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        ConfirmPassword = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "ConfirmPassword"
        Dim box As Global.System.Web.UI.WebControls.TextBox = control
        Dim size As Global.System.Web.UI.WebControls.Unit = New Global.System.Web.UI.WebControls.Unit(410.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        box.Width = size
        control.AutoCompleteType = Global.System.Web.UI.WebControls.AutoCompleteType.Disabled
        CType(control, Global.System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
        Dim owner As passwords_shared_addpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 126930
        traceData(3) = 124
        traceData(4) = False
        owner.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control546() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "            ")
        Dim owner As passwords_shared_addpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 127054
        traceData(3) = 20
        traceData(4) = True
        owner.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlConfirmPasswordDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim result As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim control As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ConfirmPasswordDiv = control
        control.ID = "ConfirmPasswordDiv"
        CType(control, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 30px;")
        Dim openingLiteral As Global.System.Web.UI.LiteralControl = __BuildControl__control543()
        Dim label As Global.System.Web.UI.WebControls.Label
        Dim requiredMarker As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim middleLiteral As Global.System.Web.UI.LiteralControl
        Dim textBox As Global.System.Web.UI.WebControls.TextBox
        Dim closingLiteral As Global.System.Web.UI.LiteralControl
        Dim parser As Global.System.Web.UI.IParserAccessor = control
        parser.AddParsedSubObject(openingLiteral)
        label = __BuildControlLabel20()
        parser.AddParsedSubObject(label)
        requiredMarker = __BuildControlConfirmPassword_Required()
        parser.AddParsedSubObject(requiredMarker)
        middleLiteral = __BuildControl__control545()
        parser.AddParsedSubObject(middleLiteral)
        textBox = __BuildControlConfirmPassword()
        parser.AddParsedSubObject(textBox)
        closingLiteral = __BuildControl__control546()
        parser.AddParsedSubObject(closingLiteral)
        Dim owner As passwords_shared_addpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 126600
        traceData(3) = 480
        traceData(4) = False
        owner.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control547() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "            ")
        Dim owner As passwords_shared_addpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 127080
        traceData(3) = 16
        traceData(4) = True
        owner.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control548() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                <div style=""float: left; width: 140px; height: 27px;"">")
        Dim owner As passwords_shared_addpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 127200
        traceData(3) = 72
        traceData(4) = True
        owner.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlLabel2() As Global.System.Web.UI.WebControls.Label
        Dim result As Global.System.Web.UI.WebControls.Label
        Dim control As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Label2 = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "Label2"
        control.Text = "Password Strength"
        Dim styled As Global.System.Web.UI.WebControls.Label = control
        Dim size As Global.System.Web.UI.WebControls.Unit = New Global.System.Web.UI.WebControls.Unit(27.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        styled.Height = size
        Dim owner As passwords_shared_addpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 127272
        traceData(3) = 87
        traceData(4) = False
        owner.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control549() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                ")
        Dim owner As passwords_shared_addpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 127359
        traceData(3) = 24
        traceData(4) = True
        owner.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlBadPasswordImage() As Global.System.Web.UI.WebControls.Image
        Dim result As Global.System.Web.UI.WebControls.Image
        Dim control As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image()
        BadPasswordImage = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "BadPasswordImage"
        control.ImageUrl = "/images/spacer.gif"
        control.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsMiddle
        CType(control, Global.System.Web.UI.IAttributeAccessor).SetAttribute("CausesValidation", "false")
        Dim owner As passwords_shared_addpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 127383
        traceData(3) = 128
        traceData(4) = False
        owner.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control550() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "            ")
        Dim owner As passwords_shared_addpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 127511
        traceData(3) = 14
        traceData(4) = True
        owner.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlBadPasswordDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim result As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim control As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        BadPasswordDiv = control
        control.ID = "BadPasswordDiv"
        CType(control, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 27px; width: 270px; display: none; float: left;")
        Dim openingLiteral As Global.System.Web.UI.LiteralControl = __BuildControl__control548()
        Dim label As Global.System.Web.UI.WebControls.Label
        Dim middleLiteral As Global.System.Web.UI.LiteralControl
        Dim image As Global.System.Web.UI.WebControls.Image
        Dim closingLiteral As Global.System.Web.UI.LiteralControl
        Dim parser As Global.System.Web.UI.IParserAccessor = control
        parser.AddParsedSubObject(openingLiteral)
        label = __BuildControlLabel2()
        parser.AddParsedSubObject(label)
        middleLiteral = __BuildControl__control549()
        parser.AddParsedSubObject(middleLiteral)
        image = __BuildControlBadPasswordImage()
        parser.AddParsedSubObject(image)
        closingLiteral = __BuildControl__control550()
        parser.AddParsedSubObject(closingLiteral)
        Dim owner As passwords_shared_addpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 127096
        traceData(3) = 435
        traceData(4) = False
        owner.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control551() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "            " & vbCrLf & "            ")
        Dim owner As passwords_shared_addpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 127531
        traceData(3) = 28
        traceData(4) = True
        owner.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control552() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                <div style=""float: left; width: 140px; height: 27px;"">")
        Dim owner As passwords_shared_addpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 127666
        traceData(3) = 72
        traceData(4) = True
        owner.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlLabel1() As Global.System.Web.UI.WebControls.Label
        Dim result As Global.System.Web.UI.WebControls.Label
        Dim control As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Label1 = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "Label1"
        control.Text = "Password Strength"
        Dim styled As Global.System.Web.UI.WebControls.Label = control
        Dim size As Global.System.Web.UI.WebControls.Unit = New Global.System.Web.UI.WebControls.Unit(27.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        styled.Height = size
        Dim owner As passwords_shared_addpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 127738
        traceData(3) = 87
        traceData(4) = False
        owner.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control553() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                ")
        Dim owner As passwords_shared_addpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 127825
        traceData(3) = 24
        traceData(4) = True
        owner.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlMainPasswordStrengthImage() As Global.System.Web.UI.WebControls.Image
        Dim result As Global.System.Web.UI.WebControls.Image
        Dim control As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image()
        MainPasswordStrengthImage = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "MainPasswordStrengthImage"
        control.ImageUrl = "~/images/pstrength0_l.png"
        control.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsMiddle
        CType(control, Global.System.Web.UI.IAttributeAccessor).SetAttribute("CausesValidation", "false")
        Dim owner As passwords_shared_addpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 127849
        traceData(3) = 143
        traceData(4) = False
        owner.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control554() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                ")
        Dim owner As passwords_shared_addpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 127992
        traceData(3) = 18
        traceData(4) = True
        owner.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlPasswordStrength() As Global.AjaxControlToolkit.PasswordStrength
        Dim result As Global.AjaxControlToolkit.PasswordStrength
        Dim control As Global.AjaxControlToolkit.PasswordStrength = New Global.AjaxControlToolkit.PasswordStrength()
        PasswordStrength = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "PasswordStrength"
        control.BehaviorID = "myPSBID"
        control.DisplayPosition = Global.AjaxControlToolkit.DisplayPosition.AboveRight
        control.StrengthIndicatorType = Global.AjaxControlToolkit.StrengthIndicatorTypes.Text
        control.HelpStatusLabelID = "StrengthHelpLabel"
        control.PrefixText = New String(ChrW(160), 23)
        control.TargetControlID = "Password"
        control.TextStrengthDescriptionStyles = "passwordStrength1;passwordStrength2;passwordStrength3;passwordStrength4;passwordStrength5"
        control.TextStrengthDescriptions = ";;;;"
        Dim owner As passwords_shared_addpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 128010
        traceData(3) = 547
        traceData(4) = False
        owner.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control555() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "            ")
        Dim owner As passwords_shared_addpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 128557
        traceData(3) = 14
        traceData(4) = True
        owner.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlPasswordStrengthDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim result As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim control As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        PasswordStrengthDiv = control
        control.ID = "PasswordStrengthDiv"
        CType(control, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 27px; width: 270px; z-index: 10; float: left;")
        Dim openingLiteral As Global.System.Web.UI.LiteralControl = __BuildControl__control552()
        Dim label As Global.System.Web.UI.WebControls.Label
        Dim middleLiteral As Global.System.Web.UI.LiteralControl
        Dim image As Global.System.Web.UI.WebControls.Image
        Dim spacerLiteral As Global.System.Web.UI.LiteralControl
        Dim strengthExtender As Global.AjaxControlToolkit.PasswordStrength
        Dim closingLiteral As Global.System.Web.UI.LiteralControl
        Dim parser As Global.System.Web.UI.IParserAccessor = control
        parser.AddParsedSubObject(openingLiteral)
        label = __BuildControlLabel1()
        parser.AddParsedSubObject(label)
        middleLiteral = __BuildControl__control553()
        parser.AddParsedSubObject(middleLiteral)
        image = __BuildControlMainPasswordStrengthImage()
        parser.AddParsedSubObject(image)
        spacerLiteral = __BuildControl__control554()
        parser.AddParsedSubObject(spacerLiteral)
        strengthExtender = __BuildControlPasswordStrength()
        parser.AddParsedSubObject(strengthExtender)
        closingLiteral = __BuildControl__control555()
        parser.AddParsedSubObject(closingLiteral)
        Dim owner As passwords_shared_addpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 127559
        traceData(3) = 1018
        traceData(4) = False
        owner.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control556() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("            " & vbCrLf & vbCrLf & "            ")
        Dim owner As passwords_shared_addpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 128577
        traceData(3) = 28
        traceData(4) = True
        owner.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control557() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                <div style=""float: left; width: 130px; height: 27px;"">")
        Dim owner As passwords_shared_addpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 128716
        traceData(3) = 72
        traceData(4) = True
        owner.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlLabel12() As Global.System.Web.UI.WebControls.Label
        Dim result As Global.System.Web.UI.WebControls.Label
        Dim control As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Label12 = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "Label12"
        control.Text = "Compliance Strength"
        Dim styled As Global.System.Web.UI.WebControls.Label = control
        Dim size As Global.System.Web.UI.WebControls.Unit = New Global.System.Web.UI.WebControls.Unit(27.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        styled.Height = size
        Dim owner As passwords_shared_addpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 128788
        traceData(3) = 90
        traceData(4) = False
        owner.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control558() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                ")
        Dim owner As passwords_shared_addpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 128878
        traceData(3) = 24
        traceData(4) = True
        owner.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlPasswordComplianceStrengthImage() As Global.System.Web.UI.WebControls.Image
        Dim result As Global.System.Web.UI.WebControls.Image
        Dim control As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image()
        PasswordComplianceStrengthImage = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "PasswordComplianceStrengthImage"
        control.ImageUrl = "~/images/pstrength3_l.png"
        control.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsMiddle
        CType(control, Global.System.Web.UI.IAttributeAccessor).SetAttribute("CausesValidation", "false")
        CType(control, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left;")
        Dim owner As passwords_shared_addpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 128902
        traceData(3) = 171
        traceData(4) = False
        owner.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control559() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("                         " & vbCrLf & "            ")
        Dim owner As passwords_shared_addpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 129073
        traceData(3) = 39
        traceData(4) = True
        owner.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlPasswordComplianceStrengthDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim result As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim control As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        PasswordComplianceStrengthDiv = control
        control.ID = "PasswordComplianceStrengthDiv"
        CType(control, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 27px; float: left; padding-right: 20px;")
        Dim openingLiteral As Global.System.Web.UI.LiteralControl = __BuildControl__control557()
        Dim label As Global.System.Web.UI.WebControls.Label
        Dim middleLiteral As Global.System.Web.UI.LiteralControl
        Dim image As Global.System.Web.UI.WebControls.Image
        Dim closingLiteral As Global.System.Web.UI.LiteralControl
        Dim parser As Global.System.Web.UI.IParserAccessor = control
        parser.AddParsedSubObject(openingLiteral)
        label = __BuildControlLabel12()
        parser.AddParsedSubObject(label)
        middleLiteral = __BuildControl__control558()
        parser.AddParsedSubObject(middleLiteral)
        image = __BuildControlPasswordComplianceStrengthImage()
        parser.AddParsedSubObject(image)
        closingLiteral = __BuildControl__control559()
        parser.AddParsedSubObject(closingLiteral)
        Dim owner As passwords_shared_addpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 128605
        traceData(3) = 513
        traceData(4) = False
        owner.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control560() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("   " & vbCrLf & "                   " & vbCrLf & "            ")
        Dim owner As passwords_shared_addpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 129118
        traceData(3) = 38
        traceData(4) = True
        owner.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control561() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                <div style=""color: #f08500; float: left;"">")
        Dim owner As passwords_shared_addpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 129270
        traceData(3) = 60
        traceData(4) = True
        owner.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlStrengthStatus() As Global.System.Web.UI.WebControls.Label
        Dim result As Global.System.Web.UI.WebControls.Label
        Dim control As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        StrengthStatus = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "StrengthStatus"
        control.Text = "Strength Status:" & ChrW(160)
        Dim owner As passwords_shared_addpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 129330
        traceData(3) = 88
        traceData(4) = False
        owner.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control562() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("</div>")
        Dim owner As passwords_shared_addpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 129418
        traceData(3) = 6
        traceData(4) = True
        owner.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlStrengthHelpLabel() As Global.System.Web.UI.WebControls.Label
        Dim result As Global.System.Web.UI.WebControls.Label
        Dim control As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        StrengthHelpLabel = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "StrengthHelpLabel"
        Dim owner As passwords_shared_addpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 129424
        traceData(3) = 61
        traceData(4) = False
        owner.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control563() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                ")
        Dim owner As passwords_shared_addpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 129485
        traceData(3) = 18
        traceData(4) = True
        owner.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlBadPasswordLabel() As Global.System.Web.UI.WebControls.Label
        Dim result As Global.System.Web.UI.WebControls.Label
        Dim control As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        BadPasswordLabel = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "BadPasswordLabel"
        Dim owner As passwords_shared_addpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 129503
        traceData(3) = 60
        traceData(4) = False
        owner.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control564() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "            ")
        Dim owner As passwords_shared_addpassword_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 129563
        traceData(3) = 14
        traceData(4) = True
        owner.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

End Class
End Namespace

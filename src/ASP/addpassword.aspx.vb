' Renders the head of the add-password page and the client script inside one of its code blocks.
' __BuildControlHead1 assembles the head control tree in a fixed order. __RenderRadCodeBlock1
' produces script markup by streaming long fixed text from a UTF-8 resource, with short inline
' literals, control client IDs and Session settings spliced between them. Every write is wrapped
' in a begin and end tracing call that carries the page path and the source span it covers, so
' these calls must stay paired on every branch. Password-policy and bad-password settings reach
' client script only through these Session writes.
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
    Partial Public Class passwords_shared_addpassword_aspx
        Inherits Global.passwords_shared_addpassword

        ''' <summary>
        ''' Writes one script block in source order by switching between three kinds of output: a
        ''' slice of the page's UTF-8 resource, an inline string literal, or a runtime value such as
        ''' a control ClientID or a Session entry. Output goes straight to the writer in statement
        ''' order. The literals around each runtime value open and close JavaScript syntax, such as
        ''' quotes and call parentheses, so moving or dropping any single write breaks the script
        ''' text that the browser receives.
        ''' </summary>
        Private Sub __RenderRadCodeBlock1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            ' The third and fourth tracing arguments form an unbroken chain of start and length.
            ' For example, 3514 plus 1434 gives 4948, which is where the next span begins. Every
            ' later begin call follows the same rule, and the chain ends at 43541 plus 1054, which
            ' is 44595.
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 3514, 1434, True})
            ' Resource reads form their own chain of offset and length. Offset 789 plus length
            ' 1434 ends at 2223, where the next resource read starts. Inline __w.Write literals
            ' consume no resource text, so the resource offset advances only on calls to
            ' WriteUTF8ResourceString.
            Me.WriteUTF8ResourceString(__w, 789, 1434, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 4948, 30, False})
            ' ClientID is written rather than the server ID because the rendered element ID can
            ' carry naming-container prefixes, and client script must look the element up by its
            ' rendered ID.
            __w.Write(Raddatepicker1.ClientID)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 4978, 2848, True})
            Me.WriteUTF8ResourceString(__w, 2223, 2848, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 7826, 29, False})
            ' The literal that follows begins with a closing quote and parenthesis, so this
            ' multipage ID ends up as the string argument of a client-side lookup call opened by
            ' the preceding resource text.
            __w.Write(RadMultiPage1.ClientID)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 7855, 188, True})
            ' Closes that lookup call and pins the page view's height to its current offsetHeight
            ' in pixels. It then opens a $get call whose quoted argument is the editor ID written
            ' next.
            __w.Write(""");" & vbCrLf & "                var radPageHeight = pageView.get_element().offsetHeight;" & vbCrLf & "                pageView.get_element().style.height = parseInt(radPageHeight) + 'px';" & vbCrLf & "                $get(""")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 8043, 24, False})
            __w.Write(RadEditor1.ClientID)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 8067, 607, True})
            Me.WriteUTF8ResourceString(__w, 5071, 607, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 8674, 34, False})
            ' Session values go through Write(Object), so whatever the entry holds is emitted in
            ' its text form, and an absent entry writes nothing. The neighbouring resource text
            ' decides how client script interprets the value.
            __w.Write(Session("PasswordVisibility"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 8708, 418, True})
            Me.WriteUTF8ResourceString(__w, 5678, 418, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 9126, 29, False})
            __w.Write(RadMultiPage1.ClientID)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 9155, 235, True})
            ' Pins the height the same way as the earlier fragment, but inside an if (pageView)
            ' guard. When no page view is found, the resize is skipped instead of failing on the
            ' call to get_element().
            __w.Write(""");" & vbCrLf & vbCrLf & "                if (pageView) {" & vbCrLf & "                    var radPageHeight = pageView.get_element().offsetHeight;" & vbCrLf & "                    pageView.get_element().style.height = parseInt(radPageHeight) + 'px';" & vbCrLf & "                    $get(""")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 9390, 24, False})
            __w.Write(RadEditor1.ClientID)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 9414, 6582, True})
            Me.WriteUTF8ResourceString(__w, 6096, 6583, False)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 15996, 26, False})
            ' PwnedCheck is also emitted in two later script sections. Each of the three reads the
            ' same Session entry during this render, so all three always agree.
            __w.Write(Session("PwnedCheck"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 16022, 481, True})
            Me.WriteUTF8ResourceString(__w, 12679, 481, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 16503, 46, False})
            __w.Write(Session("BadPasswordStrengthIndicator"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 16549, 7662, True})
            Me.WriteUTF8ResourceString(__w, 13160, 7663, False)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 24211, 60, False})
            ' The 503-unit resource slice is emitted only when the Session flag compares equal to
            ' True. Later reads use fixed offsets; for example, the next read starts at 21326,
            ' which is 20823 plus 503. Skipping this slice therefore never shifts the text that
            ' follows.
            If Session("UseRegExMatchingBadPasswords") = True Then
                ' Inside the branch, the span opened before the If is closed and a new one is
                ' opened for the text that ends the block. Whichever way the branch goes, exactly
                ' one span is open when End If is reached, so the close after it always has a
                ' matching begin.
                Me.__PageInspector_EndRenderTracing(New Object() {__w})
                Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 24271, 503, True})
                Me.WriteUTF8ResourceString(__w, 20823, 503, True)
                Me.__PageInspector_EndRenderTracing(New Object() {__w})
                Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 24774, 12, False})
            End If
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 24786, 515, True})
            Me.WriteUTF8ResourceString(__w, 21326, 515, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 25301, 37, False})
            __w.Write(Session("CalculationWeightings"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 25338, 47, True})
            ' Each policy value sits between a single quote left by the previous literal and the
            ' "';" that starts the next literal, so client script receives it as a string. For
            ' example, a PreferredPasswordLength of 12 renders as var PreferredPasswordLength =
            ' '12';, and an absent entry renders as ''.
            __w.Write("';" & vbCrLf & "            var PreferredPasswordLength = '")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 25385, 39, False})
            __w.Write(Session("PreferredPasswordLength"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 25424, 50, True})
            __w.Write("';" & vbCrLf & "            var MinimumLowerCaseCharacters = '")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 25474, 42, False})
            __w.Write(Session("MinimumLowerCaseCharacters"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 25516, 48, True})
            __w.Write("';" & vbCrLf & "            var MinimumNumericCharacters = '")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 25564, 40, False})
            __w.Write(Session("MinimumNumericCharacters"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 25604, 47, True})
            __w.Write("';" & vbCrLf & "            var MinimumSymbolCharacters = '")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 25651, 39, False})
            __w.Write(Session("MinimumSymbolCharacters"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 25690, 50, True})
            __w.Write("';" & vbCrLf & "            var MinimumUpperCaseCharacters = '")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 25740, 42, False})
            __w.Write(Session("MinimumUpperCaseCharacters"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 25782, 49, True})
            __w.Write("';" & vbCrLf & "            var RequiresUpperAndLowerCase = '")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 25831, 41, False})
            ' RequiresUpperAndLowerCase is the last value in this run of policy variables. The
            ' large resource slice that follows supplies the closing quote and the script that
            ' reads these variables.
            __w.Write(Session("RequiresUpperAndLowerCase"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 25872, 5268, True})
            Me.WriteUTF8ResourceString(__w, 21841, 5268, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 31140, 29, False})
            ' The combo box's ClientID is inserted into the resource text around it so that the
            ' script can reach the rendered control.
            __w.Write(ImageComboBox.ClientID)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 31169, 1297, True})
            Me.WriteUTF8ResourceString(__w, 27109, 1297, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 32466, 26, False})
            __w.Write(Session("PwnedCheck"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 32492, 954, True})
            Me.WriteUTF8ResourceString(__w, 28406, 954, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 33446, 37, False})
            ' PreventBadPasswordUse and BadPasswordStrengthIndicator are written as a pair into
            ' consecutive var declarations. The next section repeats the pair with identical
            ' inline literals, so both sections see the same values.
            __w.Write(Session("PreventBadPasswordUse"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 33483, 60, True})
            __w.Write("';" & vbCrLf & "                    var BadPasswordStrengthIndicator = '")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 33543, 46, False})
            __w.Write(Session("BadPasswordStrengthIndicator"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            ' This resource slice is 2507 long and runs from offset 29360 to 31867, where the next
            ' resource read starts after the second PwnedCheck write.
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 33589, 2507, True})
            Me.WriteUTF8ResourceString(__w, 29360, 2507, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 36096, 26, False})
            __w.Write(Session("PwnedCheck"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 36122, 954, True})
            Me.WriteUTF8ResourceString(__w, 31867, 954, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 37076, 37, False})
            __w.Write(Session("PreventBadPasswordUse"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 37113, 60, True})
            __w.Write("';" & vbCrLf & "                    var BadPasswordStrengthIndicator = '")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 37173, 46, False})
            __w.Write(Session("BadPasswordStrengthIndicator"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 37219, 2645, True})
            Me.WriteUTF8ResourceString(__w, 32821, 2645, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 39864, 37, False})
            ' This third PreventBadPasswordUse write has no BadPasswordStrengthIndicator beside
            ' it. The 3610-unit slice after it carries the script up to the timer button
            ' reference.
            __w.Write(Session("PreventBadPasswordUse"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 39901, 3610, True})
            Me.WriteUTF8ResourceString(__w, 35466, 3610, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 43511, 30, False})
            ' StartTimerButton is referenced by its client ID, so the script that follows can find
            ' the rendered button.
            __w.Write(StartTimerButton.ClientID)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/addpassword.aspx", 43541, 1054, True})
            ' Final resource slice, 1054 long from offset 39076, which ends the code block's
            ' output. No Session value or client ID follows it.
            Me.WriteUTF8ResourceString(__w, 39076, 1054, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
        End Sub

        ''' <summary>
        ''' Builds the head element, stores it in the page's Head1 field, and fills it with nine
        ''' child controls, each created by its own builder method. The function returns the same
        ''' instance that Head1 refers to. Because the debugger attribute marks this as non-user
        ''' code, the debugger steps over this method.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlHead1() As HtmlHead
            Dim __ctrl As HtmlHead = New HtmlHead("head")
            ' Head1 is assigned before any children are added, so the page field refers to the
            ' head object even while its child controls are still being attached.
            Me.Head1 = __ctrl
            __ctrl.ID = "Head1"
            ' The first link is built before the parser accessor is obtained, but it is still the
            ' first child added, so the order of children is unaffected.
            Dim __link1 As HtmlLink = Me.__BuildControl__control3()
            Dim __link2 As HtmlLink
            Dim __link3 As HtmlLink
            Dim __literal1 As LiteralControl
            Dim __title As HtmlTitle
            Dim __litHead As Literal
            Dim __codeBlock1 As RadCodeBlock
            Dim __literal2 As LiteralControl
            Dim __codeBlock2 As RadCodeBlock
            ' The head is treated through IParserAccessor, and AddParsedSubObject appends each
            ' child in turn. The add order below is therefore the render order: three links, a
            ' literal, the title, litHead, a code block, another literal, then RadCodeBlock1.
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(__link1)
            __link2 = Me.__BuildControl__control4()
            __parser.AddParsedSubObject(__link2)
            __link3 = Me.__BuildControl__control5()
            __parser.AddParsedSubObject(__link3)
            __literal1 = Me.__BuildControl__control6()
            __parser.AddParsedSubObject(__literal1)
            __title = Me.__BuildControl__control7()
            __parser.AddParsedSubObject(__title)
            __litHead = Me.__BuildControllitHead()
            __parser.AddParsedSubObject(__litHead)
            __codeBlock1 = Me.__BuildControl__control8()
            __parser.AddParsedSubObject(__codeBlock1)
            __literal2 = Me.__BuildControl__control9()
            __parser.AddParsedSubObject(__literal2)
            __codeBlock2 = Me.__BuildControlRadCodeBlock1()
            __parser.AddParsedSubObject(__codeBlock2)
            ' The trace span starts at 408 with length 44222, so it ends at 44630. That range
            ' encloses every span traced in __RenderRadCodeBlock1, from 3514 to 44595.
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 408, 44222, False})
            Return __ctrl
        End Function

    End Class
End Namespace

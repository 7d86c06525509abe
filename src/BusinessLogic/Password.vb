' Works on single password records: it scores strength from weighted character-class ratios,
' spells a password out, finds the same directory account in other lists, inserts a record and
' runs a heartbeat check. Database access goes through Common's parameterised helpers, which bind
' Nothing as DBNull. Heartbeat failures are written to the debug log and returned as False rather
' than thrown. AddPassword reads the OTP URI from the current session, so it needs a live request.
' The heartbeat reads its checker command from the application settings.
Imports System.Web

Namespace Passwordstate

    ''' <summary>Password records: strength, duplicates, saving, spelling out and heartbeats.</summary>
    Public Class Password

        ''' <summary>
        ''' The strength level 0 (Very Poor) to 4 (Excellent). Length, numerals, casing and symbols
        ''' each score the share of their target that the password meets (length against the
        ''' preferred length, each kind of character against its minimum, at least one), weighted by
        ''' the four semicolon-separated CalculationWeightings (which add up to 100). Casing counts
        ''' lower and upper case separately when both are required, else any letter meets it.
        ''' </summary>
        Public Shared Function getPasswordStrength(ByVal MyPassword As String, ByVal CalculationWeightings As String, ByVal PreferredPasswordLength As Integer,
                                                   ByVal MinimumLowerCaseCharacters As Integer, ByVal MinimumNumericCharacters As Integer, ByVal MinimumSymbolCharacters As Integer,
                                                   ByVal MinimumUpperCaseCharacters As Integer, ByVal RequiresUpperAndLowerCase As Boolean) As Integer
            ' CalculationWeightings needs at least four parts, read in order as length, numerals,
            ' casing and symbols. Extra parts are ignored, and a non-numeric part makes CDbl
            ' throw.
            Dim weights() As Double = CalculationWeightings.Split(";"c).Select(Function(w) CDbl(w)).ToArray()
            Dim lower As Integer = MyPassword.Count(Function(c) Char.IsLower(c))
            Dim upper As Integer = MyPassword.Count(Function(c) Char.IsUpper(c))
            Dim numeric As Integer = MyPassword.Count(Function(c) Char.IsDigit(c))
            ' Symbols are whatever is left over, so spaces and any character that is neither upper
            ' case, lower case nor a digit count as symbols.
            Dim symbols As Integer = MyPassword.Length - lower - upper - numeric
            Dim casing As Double
            If RequiresUpperAndLowerCase Then
                ' Example: minimums of 2 and 2, with 2 lower and 1 upper, give (1 + 0.5) / 2 =
                ' 0.75.
                casing = (Ratio(lower, MinimumLowerCaseCharacters) + Ratio(upper, MinimumUpperCaseCharacters)) / 2
            Else
                ' The target is fixed at 1, so a single letter of either case meets it in full.
                casing = Ratio(lower + upper, 1)
            End If
            ' Each ratio is 0..1 and the weights add up to 100, so the score runs 0..100. Example
            ' with weights 25;25;25;25, preferred length 12, numeric minimum 2, symbol minimum 1
            ' and no both-cases rule: "abc12345" scores 8/12·25 + 25 + 25 + 0 ≈ 66.7.
            Dim score As Double = Ratio(MyPassword.Length, PreferredPasswordLength) * weights(0) + Ratio(numeric, MinimumNumericCharacters) * weights(1) +
                                  casing * weights(2) + Ratio(symbols, MinimumSymbolCharacters) * weights(3)
            ' Each band of 20 is one level, so 66.7 / 20 floors to 3. Only a perfect 100 would
            ' give 5, which Min caps at 4. An empty password scores 0.
            Return CInt(Math.Min(4, Math.Floor(score / 20)))
        End Function

        Private Shared Function Ratio(ByVal count As Integer, ByVal target As Integer) As Double
            ' Dividing Integers with / yields a Double. A target of zero or below is treated as 1,
            ' so even a minimum of 0 needs one character for full marks. Counts beyond the target
            ' are capped at 1.0.
            Return Math.Min(1.0, count / Math.Max(target, 1))
        End Function

        ''' <summary>Other reset-enabled lists of the site that hold this directory account in this domain.</summary>
        Public Shared Function QueryExistingADAccounts(ByVal UserName As String, ByVal PasswordListID As Object, ByVal ADDomainID As Object, ByVal SiteID As Object) As DataTable
            ' The list passed in is excluded, so only other lists in the same site with resets
            ' enabled are returned. There is one row per matching password, so a list can appear
            ' more than once.
            Return Common.QueryDataTable("SELECT pl.TreePath, pl.PasswordList FROM [Passwords] p INNER JOIN [PasswordLists] pl ON pl.PasswordListID = p.PasswordListID" &
                                         " WHERE p.UserName = @UserName AND p.ADDomainID = @ADDomainID AND p.PasswordListID <> @PasswordListID AND pl.SiteID = @SiteID AND pl.PasswordListEnabledForReset = 1",
                                         "@UserName", UserName, "@ADDomainID", ADDomainID, "@PasswordListID", PasswordListID, "@SiteID", SiteID)
        End Function

        ''' <summary>Stores one password record in the list, with the one-time-password URI the session holds for it.</summary>
        Public Shared Sub AddPassword(ByVal Title As String, ByVal UserName As String, ByVal Description As String,
                                      ByVal GenericField1 As Object, ByVal GenericField2 As Object, ByVal GenericField3 As Object, ByVal GenericField4 As Object, ByVal GenericField5 As Object,
                                      ByVal GenericField6 As Object, ByVal GenericField7 As Object, ByVal GenericField8 As Object, ByVal GenericField9 As Object, ByVal GenericField10 As Object,
                                      ByVal AccountTypeID As Integer, ByVal Notes As String, ByVal URL As String, ByVal Password As String, ByVal ExpiryDate As Object,
                                      ByVal AllowExport As Boolean, ByVal PasswordList As String, ByVal PasswordListID As Integer, ByVal AddAuditRecord As Boolean, ByVal PrivilegedAccountID As String,
                                      ByVal EnablePasswordResetSchedule As Boolean, ByVal PasswordResetSchedule As String, ByVal AddDaysToExpiryDate As String, ByVal PasswordResetEnabled As Boolean,
                                      ByVal WebUser_ID As String, ByVal WebPassword_ID As String, ByVal ValidationScriptID As String, ByVal HeartbeatSchedule As String,
                                      ByVal RequiresCheckOut As Boolean, ByVal ChangeOnCheckin As Boolean, ByVal CheckInTime As String, ByVal ScriptID As String,
                                      ByVal HostID As String, ByVal ADDomainID As String, ByVal HeartbeatEnabled As Boolean, ByVal ValidateWithPrivAccount As Boolean)
            ' An ExpiryDate of "" becomes Nothing, which is bound as DBNull, so an empty date
            ' field stores NULL. A session without OTPUri also stores NULL.
            Dim values As Object() = {Title, UserName, Description, GenericField1, GenericField2, GenericField3, GenericField4, GenericField5, GenericField6, GenericField7,
                                      GenericField8, GenericField9, GenericField10, AccountTypeID, Notes, URL, Password, If(ExpiryDate Is Nothing OrElse ExpiryDate.ToString() = "", Nothing, ExpiryDate),
                                      AllowExport, PasswordListID, PrivilegedAccountID, EnablePasswordResetSchedule, PasswordResetSchedule, AddDaysToExpiryDate, PasswordResetEnabled,
                                      WebUser_ID, WebPassword_ID, ValidationScriptID, HeartbeatSchedule, RequiresCheckOut, ChangeOnCheckin, CheckInTime, ScriptID, HostID, ADDomainID,
                                      HeartbeatEnabled, ValidateWithPrivAccount, HttpContext.Current.Session("OTPUri")}
            ' This array must match values in order and length. Each entry is the table column
            ' and, with @ in front, the parameter name.
            Dim columns As String() = {"Title", "UserName", "Description", "GenericField1", "GenericField2", "GenericField3", "GenericField4", "GenericField5", "GenericField6", "GenericField7",
                                       "GenericField8", "GenericField9", "GenericField10", "AccountTypeID", "Notes", "URL", "Password", "ExpiryDate",
                                       "AllowExport", "PasswordListID", "PrivilegedAccountID", "EnablePasswordResetSchedule", "PasswordResetSchedule", "AddDaysToExpiryDate", "PasswordResetEnabled",
                                       "WebUser_ID", "WebPassword_ID", "ValidationScriptID", "HeartbeatSchedule", "RequiresCheckOut", "ChangeOnCheckin", "CheckInTime", "ScriptID", "HostID", "ADDomainID",
                                       "HeartbeatEnabled", "ValidateWithPrivAccount", "OTPUri"}
            Dim parameters As New List(Of Object)
            For i As Integer = 0 To columns.Length - 1
                parameters.AddRange({"@" & columns(i), values(i)})
            Next
            ' The SQL is built only from column names, e.g. "(Title, UserName, ...) VALUES
            ' (@Title, @UserName, ...)", and every value goes in as a parameter.
            Common.ExecuteNonQuery("INSERT INTO [Passwords] (" & String.Join(", ", columns) & ") VALUES (@" & String.Join(", @", columns) & ")", parameters.ToArray())
        End Sub

        ''' <summary>The password spelt out character by character, e.g. "upper case A, number 7, hash".</summary>
        Public Shared Function SpeltOutPassword(ByVal MyPassword As String) As String
            ' Only space and ASCII punctuation have names here. Letters and digits are handled
            ' before this lookup.
            Dim names As New Dictionary(Of Char, String) From {
                {" "c, "space"}, {"!"c, "exclamation mark"}, {""""c, "double quote"}, {"#"c, "hash"}, {"$"c, "dollar"}, {"%"c, "percent"}, {"&"c, "ampersand"},
                {"'"c, "single quote"}, {"("c, "open parenthesis"}, {")"c, "close parenthesis"}, {"*"c, "asterisk"}, {"+"c, "plus"}, {","c, "comma"}, {"-"c, "hyphen"},
                {"."c, "full stop"}, {"/"c, "forward slash"}, {":"c, "colon"}, {";"c, "semicolon"}, {"<"c, "less than"}, {"="c, "equals"}, {">"c, "greater than"},
                {"?"c, "question mark"}, {"@"c, "at"}, {"["c, "open bracket"}, {"\"c, "backslash"}, {"]"c, "close bracket"}, {"^"c, "caret"}, {"_"c, "underscore"},
                {"`"c, "backtick"}, {"{"c, "open brace"}, {"|"c, "vertical bar"}, {"}"c, "close brace"}, {"~"c, "tilde"}}
            Dim words As New List(Of String)
            For Each c As Char In MyPassword
                ' Case is tested before digits and names, so "Ab7#" gives "upper case A, lower
                ' case b, number 7, hash".
                If Char.IsUpper(c) Then
                    words.Add("upper case " & c)
                ElseIf Char.IsLower(c) Then
                    words.Add("lower case " & c)
                ElseIf Char.IsDigit(c) Then
                    words.Add("number " & c)
                ElseIf names.ContainsKey(c) Then
                    words.Add(names(c))
                Else
                    ' A character that no rule covers is added as itself. An empty password gives
                    ' "".
                    words.Add(c)
                End If
            Next
            Return String.Join(", ", words)
        End Function

        ''' <summary>
        ''' Checks the account's credentials on its host or domain (or, for cloud account types, its
        ''' account type) by running the validation script's checker, a separate process named in the
        ''' HeartbeatValidator setting, given the script, the target and the user names on its command
        ''' line and the passwords on its standard input. True only when it exits with 0.
        ''' </summary>
        Public Shared Function ProcessAccountHeartbeatFromEditAddScreen(ByVal PasswordID As String, ByVal PasswordListID As Object, ByVal HostID As String, ByVal ADDomainID As String,
                                                                        ByVal AccountType As String, ByVal UserName As String, ByVal Password As String, ByVal ValidationScriptID As String,
                                                                        ByVal PrivilegedAccountID As String, ByVal Title As String, ByVal URL As String) As Boolean
            Try
                Dim scripts As DataTable = Common.QueryDataTable("SELECT ScriptName FROM [ValidationScripts] WHERE ScriptID = @ScriptID", "@ScriptID", ValidationScriptID)
                Dim target As DataTable
                ' Target order: an AD domain ID comes first, then a host ID other than "" or "0".
                ' Otherwise the account type name is put in a one-row table, so that branch always
                ' has a row.
                If ADDomainID <> "" Then
                    target = Common.QueryDataTable("SELECT FQDN FROM [ADDomains] WHERE ADDomainID = @ID", "@ID", ADDomainID)
                ElseIf HostID <> "" AndAlso HostID <> "0" Then
                    target = Common.QueryDataTable("SELECT HostName FROM [Hosts] WHERE HostID = @ID", "@ID", HostID)
                Else
                    target = New DataTable
                    target.Columns.Add("AccountType")
                    target.Rows.Add(AccountType)
                End If
                ' A missing script or target is logged and returns False before any process
                ' starts.
                If scripts.Rows.Count = 0 OrElse target.Rows.Count = 0 Then
                    Common.AddDebugInfoData("Heartbeat", "Heartbeat for '" & UserName & "' not run: validation script or domain/host not found", "Error")
                    Return False
                End If
                ' The checker receives its arguments in this order: script name, target, account
                ' user name, then the privileged user name when one is used.
                Dim arguments As String = Quote(scripts.Rows(0)(0).ToString()) & " " & Quote(target.Rows(0)(0).ToString()) & " " & Quote(UserName)
                Dim passwords As String = Password
                ' Passwords stay off the command line. The account's password, then the privileged
                ' password on the next line, go to standard input.
                If PrivilegedAccountID <> "" AndAlso PrivilegedAccountID <> "0" Then
                    Dim privileged As DataTable = Common.QueryDataTable("SELECT UserName, Password FROM [PrivilegedAccounts] WHERE PrivilegedAccountID = @ID", "@ID", PrivilegedAccountID)
                    If privileged.Rows.Count = 0 Then
                        Common.AddDebugInfoData("Heartbeat", "Heartbeat for '" & UserName & "' not run: privileged account not found", "Error")
                        Return False
                    End If
                    arguments &= " " & Quote(privileged.Rows(0)("UserName").ToString())
                    passwords &= vbLf & privileged.Rows(0)("Password").ToString()
                End If
                Dim command As String = System.Configuration.ConfigurationManager.AppSettings("HeartbeatValidator")
                ' Appending a space makes sure IndexOf finds one. "checker.exe --quiet" splits
                ' into the file "checker.exe" and the prefix "--quiet ", while "checker.exe" alone
                ' gives an empty prefix. A missing setting makes Substring throw, and the Catch
                ' turns that into a logged False.
                Dim split As Integer = (command & " ").IndexOf(" "c)
                Dim info As New ProcessStartInfo(command.Substring(0, split), (command & " ").Substring(split + 1) & arguments) With {
                    .UseShellExecute = False, .RedirectStandardInput = True}
                Using checker As Process = Process.Start(info)
                    ' WriteLine ends with a newline, and Close signals end of input, so a checker
                    ' that reads to EOF does not wait forever. WaitForExit must run before
                    ' ExitCode, which can only be read once the process has ended.
                    checker.StandardInput.WriteLine(passwords)
                    checker.StandardInput.Close()
                    checker.WaitForExit()
                    If checker.ExitCode = 0 Then Return True
                    Common.AddDebugInfoData("Heartbeat", "Heartbeat failed for '" & UserName & "' on '" & target.Rows(0)(0).ToString() & "' (exit code " & checker.ExitCode & ")", "Warning")
                    Return False
                End Using
            Catch ex As Exception
                ' Any exception from the queries or from starting the process is logged with its
                ' stack trace and reported as False.
                Common.AddDebugInfoData("Heartbeat", "Error Code = " & ex.Message & ", StackTrace = " & ex.StackTrace, "Error")
                Return False
            End Try
        End Function

        Private Shared Function Quote(ByVal value As String) As String
            ' Backslashes are doubled before quotes are escaped; the other order would double the
            ' backslash just added. Example: a"b\c becomes "a\"b\\c".
            Return """" & value.Replace("\", "\\").Replace("""", "\""") & """"
        End Function

    End Class

End Namespace

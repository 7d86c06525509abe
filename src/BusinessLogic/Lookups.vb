' Read-only lookups that return DataTables of hosts, directory domains, reset and validation
' scripts, password generators and their options, privileged accounts, account types and list
' column settings. Every query goes through Common.QueryDataTable, which opens a connection for
' each call and binds name/value pairs as parameters. The only state the classes share is Host's
' random generator. Filter strings are wrapped in % for a contains match. Boolean switches are
' bound as parameters that turn one WHERE condition on or off, so the SQL text stays fixed.
Namespace Passwordstate

    ''' <summary>Hosts that accounts can be reset or checked on.</summary>
    Public Class Host
        ''' <summary>
        ''' Shared by all callers. Random instances are not thread-safe, so each use locks on this
        ''' instance.
        ''' </summary>
        Private Shared ReadOnly Random As New Random()

        Public Shared Function QueryHostsForPasswordScreens() As DataTable
            ' Aliases the columns to DomainOrHost and ID, the names the domain query also uses, so
            ' either result has the same shape.
            Return Common.QueryDataTable("SELECT HostName AS DomainOrHost, HostID AS ID FROM [Hosts] ORDER BY HostName")
        End Function

        ''' <summary>A random time of day for a heartbeat, as "H:M" (unpadded).</summary>
        Public Shared Function GenerateRandomHeartbeatTime(ByVal HostName As String) As String
            SyncLock Random
                ' The upper bound of Next is exclusive, so the hour is 0–23 and the minute is
                ' 0–59. For example, hour 7 and minute 5 give "7:5".
                Return Random.Next(0, 24).ToString() & ":" & Random.Next(0, 60).ToString()
            End SyncLock
        End Function
    End Class

    ''' <summary>Active Directory domains.</summary>
    Public Class ActiveDirectory
        Public Shared Function QueryADDomainsForPasswordScreens() As DataTable
            Return Common.QueryDataTable("SELECT NetBIOSName AS DomainOrHost, ADDomainID AS ID FROM [ADDomains] ORDER BY NetBIOSName")
        End Function
    End Class

    ''' <summary>Password reset scripts and heartbeat validation scripts.</summary>
    Public Class Script
        Public Shared Function QueryScripts(ByVal Filter As String, ByVal EnabledOnly As Boolean, ByVal CustomOnly As Boolean, ByVal IncludeBuiltIn As Boolean) As DataTable
            Return QueryScriptTable("ResetScripts", Filter, EnabledOnly, CustomOnly, IncludeBuiltIn)
        End Function

        Public Shared Function QueryValidationScripts(ByVal Filter As String, ByVal EnabledOnly As Boolean, ByVal CustomOnly As Boolean, ByVal IncludeBuiltIn As Boolean) As DataTable
            Return QueryScriptTable("ValidationScripts", Filter, EnabledOnly, CustomOnly, IncludeBuiltIn)
        End Function

        ''' <summary>
        ''' TableName is concatenated into the SQL and is only passed the two table names above. An
        ''' empty Filter becomes "%%", which matches every non-null name. A flag bound as 0 makes
        ''' its condition always true. CustomOnly = True or IncludeBuiltIn = False each drop
        ''' built-in rows, so built-ins appear only when CustomOnly is False and IncludeBuiltIn is
        ''' True.
        ''' </summary>
        Private Shared Function QueryScriptTable(ByVal TableName As String, ByVal Filter As String, ByVal EnabledOnly As Boolean, ByVal CustomOnly As Boolean, ByVal IncludeBuiltIn As Boolean) As DataTable
            Return Common.QueryDataTable("SELECT ScriptName, ScriptID, ScriptDescription FROM [" & TableName & "] WHERE ScriptName LIKE @Filter" &
                                         " AND (@EnabledOnly = 0 OR Enabled = 1) AND (@CustomOnly = 0 OR BuiltIn = 0) AND (@IncludeBuiltIn = 1 OR BuiltIn = 0) ORDER BY ScriptName",
                                         "@Filter", "%" & Filter & "%", "@EnabledOnly", EnabledOnly, "@CustomOnly", CustomOnly, "@IncludeBuiltIn", IncludeBuiltIn)
        End Function
    End Class

    ''' <summary>Password generators and their options.</summary>
    Public Class PasswordGenerator
        ''' <summary>
        ''' One column list serves both the generator table and the Users table, so options from
        ''' either source come back with the same columns.
        ''' </summary>
        Private Const OptionColumns As String = "PG_IncludeAlphaSpecial, PG_IncludeWordPhrases, PG_MinLength, PG_MaxLength, PG_LowerCaseChars, PG_UpperCaseChars, PG_NumericChars, PG_HigherAlphaRatio, PG_AmbiguousChars, PG_SpecialChars, PG_SpecialCharsText, PG_BracketChars, PG_BracketCharsText, PG_GeneratePattern, PG_Pattern, PG_NumberOfWords, PG_MaximumWordLength, PG_PrefixAppendWords, PG_SeparateWordsWith, PG_ExcludeChars"

        ''' <summary>The generators whose names contain every non-empty filter.</summary>
        Public Shared Function QueryPasswordGenerators(ByVal OtherFilters() As String) As DataTable
            ' WHERE 1 = 1 lets each filter be appended with AND. With no non-empty filters, every
            ' generator is returned.
            Dim sqlQuery As String = "SELECT GeneratorName, PasswordGeneratorID, GeneratorDescription FROM [PasswordGenerators] WHERE 1 = 1"
            Dim parameters As New List(Of Object)
            For i As Integer = 0 To OtherFilters.Length - 1
                ' VB compares Nothing as equal to "", so null entries are skipped as well.
                If OtherFilters(i) <> "" Then
                    ' Parameter names use the array index, so skipped entries leave gaps: {"a",
                    ' "", "b"} binds @Filter0 and @Filter2, and the names stay unique.
                    sqlQuery &= " AND GeneratorName LIKE @Filter" & i
                    parameters.AddRange({"@Filter" & i, "%" & OtherFilters(i) & "%"})
                End If
            Next
            Return Common.QueryDataTable(sqlQuery & " ORDER BY GeneratorName", parameters.ToArray())
        End Function

        ''' <summary>A generator's options; ID 0 is the signed-in user's personal options.</summary>
        Public Shared Function QueryPasswordGeneratorOptions(ByVal PasswordGeneratorID As Integer) As DataTable
            If PasswordGeneratorID = 0 Then
                ' This reads the session user's own Users row. With no UserID in the session, the
                ' parameter becomes DBNull, no row matches and the table is empty.
                Return Common.QueryDataTable("SELECT " & OptionColumns & " FROM [Users] WHERE UserID = @UserID", "@UserID", System.Web.HttpContext.Current.Session("UserID"))
            End If
            Return Common.QueryDataTable("SELECT " & OptionColumns & " FROM [PasswordGenerators] WHERE PasswordGeneratorID = @PasswordGeneratorID", "@PasswordGeneratorID", PasswordGeneratorID)
        End Function
    End Class

    ''' <summary>Privileged account credentials used for resets and heartbeats.</summary>
    Public Class PrivilegedAccount
        ''' <summary>The accounts (the "0" none row only when asked), each with whether the user may use it.</summary>
        Public Shared Function QueryUserAccessToPrivilegedAccounts(ByVal UserID As Object, ByVal EnabledOnly As Boolean, ByVal IncludeNoneOption As Boolean) As DataTable
            ' The permission flag is the text 'True' or 'False', not a bit. IncludeNoneOption = 0
            ' removes the row with ID 0, and EnabledOnly = 1 keeps only enabled accounts.
            Return Common.QueryDataTable("SELECT pa.SiteID, pa.PrivilegedAccountID, pa.Description, pa.UserName," &
                                         " CASE WHEN EXISTS (SELECT 1 FROM [PrivilegedAccountPermissions] pp WHERE pp.PrivilegedAccountID = pa.PrivilegedAccountID AND pp.UserID = @UserID) THEN 'True' ELSE 'False' END AS UserHasPermissions" &
                                         " FROM [PrivilegedAccounts] pa WHERE (@EnabledOnly = 0 OR pa.Enabled = 1) AND (@IncludeNoneOption = 1 OR pa.PrivilegedAccountID <> 0) ORDER BY pa.Description",
                                         "@UserID", UserID, "@EnabledOnly", EnabledOnly, "@IncludeNoneOption", IncludeNoneOption)
        End Function
    End Class

    ''' <summary>Account types (Windows, Linux, Active Directory, ...).</summary>
    Public Class AccountType
        Public Shared Function QueryAccountTypes(ByVal Filter As String, ByVal ResetsAndHeartbeatsOnly As Boolean) As DataTable
            ' ResetsAndHeartbeatsOnly is bound as @ResetsOnly and tests only SupportsResets.
            Return Common.QueryDataTable("SELECT AccountType, AccountTypeID, ImageFileName FROM [AccountTypes] WHERE AccountType LIKE @Filter AND (@ResetsOnly = 0 OR SupportsResets = 1) ORDER BY AccountType",
                                         "@Filter", "%" & Filter & "%", "@ResetsOnly", ResetsAndHeartbeatsOnly)
        End Function
    End Class

    ''' <summary>Password list settings.</summary>
    Public Class PasswordList
        ''' <summary>The list's column settings row; no row means the default layout.</summary>
        Public Shared Function QueryPasswordListColumnSettings(ByVal PasswordListID As Object) As DataTable
            ' SELECT * passes the table's columns through unchanged, so a column added to that
            ' table reaches callers without a change here.
            Return Common.QueryDataTable("SELECT * FROM [PasswordListColumnSettings] WHERE PasswordListID = @PasswordListID", "@PasswordListID", PasswordListID)
        End Function
    End Class

End Namespace

' Sets up the add-password page's reset and heartbeat controls and fills its account type combo
' box. EnabledDisablePasswordResetControls works from the session values
' PasswordListEnabledForReset and SiteID, the PasswordResetEnabled and HeartbeatEnabled checkboxes
' and the selected account type. When either checkbox is ticked, ImageComboBox must have a
' selected item. QueryAccountTypes rebuilds ImageComboBox from the account type query, and the
' same two checkboxes choose the query's flag. Load errors are written to session and the debug
' log instead of being thrown.
Imports Telerik.Web.UI
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web
Imports System.Security.Cryptography
Imports System.Web.UI.HtmlControls

Partial Class passwords_shared_addpassword
    Inherits Page
    Implements System.Web.SessionState.IRequiresSessionState

    Sub EnabledDisablePasswordResetControls()

        If Session("PasswordListEnabledForReset") = True Then
            PasswordResetEnabled.Enabled = True
            RadTabStrip1.FindTabByText("Reset Options").Visible = True
            RadTabStrip1.FindTabByText("Heartbeat Options").Visible = True
            PrivilegedAccounts.Enabled = True
            ValidationScripts.Enabled = True
        Else
            PasswordResetDiv.Visible = False
            DomainHostDiv.Visible = False
            RadTabStrip1.FindTabByText("Reset Options").Visible = False
            RadTabStrip1.FindTabByText("Heartbeat Options").Visible = False
            PrivilegedAccounts.Enabled = False
            RegularExpressionValidator1.Enabled = False
        End If

        ' This runs after the branch above, so a user without this permission loses
        ' PrivilegedAccounts even when the list allows resets.
        If UserHasPermissionsToPrivilegedAccountCredential.Text = "False" Then
            PrivilegedAccounts.Enabled = False
        End If

        If PasswordResetEnabled.Checked = True Or HeartbeatEnabled.Checked = True Then
            DomainHostRequiredIndicator.Visible = True
            ' Office 365 and Azure Active Directory types never show the domain/host required
            ' marker, even with reset or heartbeat on.
            If ImageComboBox.SelectedItem.Text = "Office 365" Or ImageComboBox.SelectedItem.Text = "Azure Active Directory" Then
                DomainHostRequiredIndicator.Visible = False
            End If
        Else
            DomainHostRequiredIndicator.Visible = False
            CheckPasswordButton.Visible = False
        End If

        ' The check button needs three things: the list allows resets, reset or heartbeat is
        ' ticked, and SiteID is "0". For example, SiteID "2" hides it.
        If Session("PasswordListEnabledForReset") = True Then
            If PasswordResetEnabled.Checked = True Or HeartbeatEnabled.Checked = True Then
                If Session("SiteID") = "0" Then
                    CheckPasswordButton.Visible = True
                Else
                    CheckPasswordButton.Visible = False
                End If
            Else
                CheckPasswordButton.Visible = False
            End If
        End If
    End Sub

    Protected Sub QueryAccountTypes()
        Dim objItem As RadComboBoxItem
        Dim i As Integer
        Dim dt As DataTable
        Dim ObjectDescriptionFilter As String = ""
        dt = New DataTable
        i = 1

        ImageComboBox.Items.Clear()

        objItem = New RadComboBoxItem
        objItem.Text = "- Select Account Type -"
        objItem.Value = "-"
        objItem.Font.Italic = True
        ' The placeholder sits at index 0, so the loop inserts rows from index 1 in query order.
        ImageComboBox.Items.Insert(0, objItem)

        Try
            ' The second argument is True when reset or heartbeat is ticked, so the account type
            ' list follows those checkboxes.
            If PasswordResetEnabled.Checked = True Or HeartbeatEnabled.Checked = True Then
                dt = Passwordstate.AccountType.QueryAccountTypes("", True)
            Else
                dt = Passwordstate.AccountType.QueryAccountTypes("", False)
            End If

            Dim rowItem As RadComboBoxItem
            For Each row As DataRow In dt.Rows
                rowItem = New RadComboBoxItem
                rowItem.Text = CType(row("AccountType"), String)
                rowItem.Value = CType(row("AccountTypeID"), String)
                rowItem.ImageUrl = "/images/LookupImages/" + row("ImageFileName").ToString

                ImageComboBox.Items.Insert(i, rowItem)
                i += 1
            Next

            dt.Clear()
            dt.Dispose()
            dt = Nothing

        Catch Ex As Exception
            ' If a row fails partway, the combo keeps the placeholder and any rows already
            ' inserted.
            HttpContext.Current.Session("ErrorCode") = [Ex].Message.ToString()
            HttpContext.Current.Session("stacktrace") = [Ex].StackTrace.ToString()
            Passwordstate.Common.AddDebugInfoData("General Error", "Error Code = " & [Ex].Message.ToString() & ", StackTrace = " & [Ex].StackTrace.ToString(), "Error")
        End Try

    End Sub

End Class

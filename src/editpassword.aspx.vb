' The code-behind of Passwords/Shared/EditPassword.aspx: creates and edits one stored password entry.
Partial Public Class passwords_Shared_editpassword
    Inherits System.Web.UI.Page

    Protected form1 As HtmlForm
    Protected RadScriptManager1 As RadScriptManager
    Protected RadAjaxManager1 As RadAjaxManager
    Protected MainPanel As RadAjaxPanel
    Protected WithEvents Timer1 As System.Web.UI.Timer
    Protected WithEvents SaveButton, CancelButton, AddAuditLink As LinkButton
    Protected WithEvents SaveButton2, StartTimerButton As Button
    Protected WithEvents AccountType_RequiredFieldValidator As CustomValidator
    Protected ResetNotification, ViewPermissionsDiv As HtmlGenericControl
    Protected bottomPositionDivx, hiddenPasswordField, hidingClass As HtmlInputHidden
    Protected SaveProgressImage As Image
    Protected Message As Label
    Protected AccountType As DropDownList
    Protected Shadows Title As TextBox
    Protected UserName, Description, URL, Password, ConfirmPassword, ExpiryDate, Notes, GenericField1, GenericField2,
        GenericField3, GenericField4, GenericField5, GenericField6, GenericField7, GenericField8, GenericField9, GenericField10,
        MinLength, MaxLength, SpecialChars, BracketChars, PG_NumberOfWords, PG_MaximumWordLength, PG_PrefixAppendWords,
        PG_SeparateWordsWith, PG_ExcludeChars, PG_Pattern, ResetTaskCount, OriginalTitle, OriginalUserName,
        OriginalDescription, OriginalAccountTypeID, OriginalNotes, OriginalURL, OriginalPassword, OriginalExpiryDate,
        OriginalGenericField1, OriginalGenericField2, OriginalGenericField3, OriginalGenericField4, OriginalGenericField5,
        OriginalGenericField6, OriginalGenericField7, OriginalGenericField8, OriginalGenericField9, OriginalGenericField10,
        BadPasswords, BadPasswordFound, LinkID, PasswordVisible, UserNameVisible, PasswordStrengthVisible,
        GenericField1FieldType, GenericField2FieldType, GenericField3FieldType, GenericField4FieldType, GenericField5FieldType,
        GenericField6FieldType, GenericField7FieldType, GenericField8FieldType, GenericField9FieldType, GenericField10FieldType,
        GenericField1PasswordGeneratorID, GenericField2PasswordGeneratorID, GenericField3PasswordGeneratorID,
        GenericField4PasswordGeneratorID, GenericField5PasswordGeneratorID, GenericField6PasswordGeneratorID,
        GenericField7PasswordGeneratorID, GenericField8PasswordGeneratorID, GenericField9PasswordGeneratorID,
        GenericField10PasswordGeneratorID, OriginalWebUser_ID, OriginalWebPassword_ID, PrivilegedAccountID,
        UserHasPermissionsToPrivilegedAccountCredential, Permalink, IE11PasswordFieldFix As TextBox
    Protected AllowExport, PasswordResetEnabled, PG_IncludeAlphaSpecial, PG_IncludeWordPhrases, LowerCaseChars,
        UpperCaseChars, NumberChars, IncludeHigherAlphaRatio, IncludeAmbiguousChars, IncludeSpecialChars, IncludeBrackets,
        PG_GeneratePattern, OriginalAllowExport, OriginalPasswordResetEnabled, GenericField1_Visible, GenericField2_Visible,
        GenericField3_Visible, GenericField4_Visible, GenericField5_Visible, GenericField6_Visible, GenericField7_Visible,
        GenericField8_Visible, GenericField9_Visible, GenericField10_Visible As CheckBox
    Protected Title_RequiredFieldValidator, UserName_RequiredFieldValidator, Description_RequiredFieldValidator,
        GenericField1_RequiredFieldValidator, GenericField2_RequiredFieldValidator, GenericField3_RequiredFieldValidator,
        GenericField4_RequiredFieldValidator, GenericField5_RequiredFieldValidator, GenericField6_RequiredFieldValidator,
        GenericField7_RequiredFieldValidator, GenericField8_RequiredFieldValidator, GenericField9_RequiredFieldValidator,
        GenericField10_RequiredFieldValidator, URL_RequiredFieldValidator, Password_RequiredFieldValidator,
        ConfirmPassword_RequiredFieldValidator, ExpiryDate_RequiredFieldValidator, Notes_RequiredFieldValidator As RequiredFieldValidator
    Protected CompareValidator1 As CompareValidator
    Protected RegularExpressionValidator1 As RegularExpressionValidator
    Protected ValidationSummary1 As ValidationSummary

    ''' <summary>
    ''' The page object lives for one request, so the store is loaded at most once per request, and
    ''' only when first used.
    ''' </summary>
    Private storeOfRequest As PasswordStore

    Private ReadOnly Property Store As PasswordStore
        Get
            If storeOfRequest Is Nothing Then storeOfRequest = New PasswordStore(Server.MapPath("~/App_Data/Passwords.xml"))
            Return storeOfRequest
        End Get
    End Property

    ' Mono indents a multi-line TextBox's text with tabs, which a browser posts back as part of the Notes.
    Protected Overrides Function CreateHtmlTextWriter(tw As TextWriter) As HtmlTextWriter
        Return New HtmlTextWriter(tw, String.Empty)
    End Function

    Protected Sub Page_Load(sender As Object, e As EventArgs)
        ' On a postback the list items and field values come back from view state and the posted
        ' form, so nothing is reloaded and the user's edits stay.
        If IsPostBack Then Return
        ' A first item whose value is empty, so a new entry starts with no type and the account
        ' type validator rejects it until one is chosen.
        AccountType.Items.Add(New ListItem("", ""))
        For Each type As DataRow In Store.Table("AccountTypes").Rows
            AccountType.Items.Add(New ListItem(CStr(type("Name")), CStr(type("ID"))))
        Next
        Dim id = Request.QueryString("PasswordID")
        ' Without PasswordID the form stays blank and OriginalWebPassword_ID stays "", which makes
        ' the next save add a new row.
        If id Is Nothing Then Return
        If Store.Find(id) Is Nothing Then
            Message.Text = "No password entry is stored under ID " & Server.HtmlEncode(id) & "."
        Else
            ShowEntry(Store.Find(id))
        End If
    End Sub

    ' Fills the fields and their Original* copies from a stored entry.
    Private Sub ShowEntry(entry As DataRow)
        For Each name In PasswordStore.TextFields
            ' A new row's text columns default to "", so each box gets text and never a missing
            ' value.
            CType(FindControl(name), TextBox).Text = entry(name)
            CType(FindControl("Original" & name), TextBox).Text = entry(name)
        Next
        For Each name In PasswordStore.Flags
            CType(FindControl(name), CheckBox).Checked = entry(name)
            CType(FindControl("Original" & name), CheckBox).Checked = entry(name)
        Next
        ' The value attributes make both password boxes render the stored password, so an
        ' unchanged form posts the same value back in each.
        Password.Attributes("value") = Password.Text
        ConfirmPassword.Attributes("value") = Password.Text
        ' The list values are the AccountTypes IDs as text, so the stored integer selects its
        ' item.
        AccountType.SelectedValue = entry("AccountTypeID")
        OriginalAccountTypeID.Text = entry("AccountTypeID")
        ' WebUser_ID is set once, when the row is created, from CurrentUser.
        OriginalWebUser_ID.Text = entry("WebUser_ID")
        ' The postback handlers find the row through this ID; "" means the form has not been saved
        ' yet.
        OriginalWebPassword_ID.Text = entry("ID")
        ShowResetTasks()
    End Sub

    Private Function CurrentUser() As String
        ' Falls back to the client address when the request carries no user name.
        If User IsNot Nothing AndAlso User.Identity.Name <> "" Then Return User.Identity.Name
        Return Request.UserHostAddress
    End Function

    Protected Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click, SaveButton2.Click
        ' On failed validation nothing is written, so an invalid form leaves the store as it was.
        If Not IsValid Then Return
        ' "" from an unsaved form, or an ID whose row is gone, makes Find return Nothing and a new
        ' row is created.
        Dim entry = Store.Find(OriginalWebPassword_ID.Text)
        If entry Is Nothing Then
            ' Rows.Add() with no values takes the column defaults and the next auto-increment ID.
            entry = Store.Table("Passwords").Rows.Add()
            entry("WebUser_ID") = CurrentUser()
        End If
        For Each name In PasswordStore.TextFields
            entry(name) = CType(FindControl(name), TextBox).Text
        Next
        For Each name In PasswordStore.Flags
            entry(name) = CType(FindControl(name), CheckBox).Checked
        Next
        ' The selected value is text; the DataRow converts it into the Integer column, and the
        ' validator has already rejected "".
        entry("AccountTypeID") = AccountType.SelectedValue
        ' The entry is written first, so its ID is already in the file when a reset task for it is
        ' queued.
        Store.Write()
        ' OriginalPassword holds the password as last loaded. For a new entry it is "", so with
        ' resets enabled a first save queues one task, and a later change queues a second.
        If PasswordResetEnabled.Checked AndAlso Password.Text <> OriginalPassword.Text Then Store.QueueResetTask(entry("ID"))
        ' Refreshing the Original* copies makes the next save compare against what was just
        ' stored, so saving again without a password change queues nothing.
        ShowEntry(entry)
        Message.Text = "The password entry is saved."
    End Sub

    Protected Sub CancelButton_Click(sender As Object, e As EventArgs) Handles CancelButton.Click
        ' The redirect is followed by a GET, so Page_Load reloads the stored entry, or a blank
        ' form, and the posted edits are dropped.
        Response.Redirect(Request.Path & If(OriginalWebPassword_ID.Text = "", "", "?PasswordID=" & OriginalWebPassword_ID.Text))
    End Sub

    Protected Sub AddAuditLink_Click(sender As Object, e As EventArgs) Handles AddAuditLink.Click
        If Store.Find(OriginalWebPassword_ID.Text) Is Nothing Then
            Message.Text = "Save the entry before adding an audit entry."
            Return
        End If
        ' Find has just succeeded, so the text is a number and converts to the Integer parameter.
        Store.AddAudit(OriginalWebPassword_ID.Text, CurrentUser(), "Audit entry added")
        Message.Text = "An audit entry is added."
    End Sub

    Protected Sub StartTimerButton_Click(sender As Object, e As EventArgs) Handles StartTimerButton.Click
        Timer1.Enabled = True
    End Sub

    ' Each tick shows the entry's pending reset tasks; the timer stops when none is left.
    Protected Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Each tick reloads the store, so tasks that the agent has marked done meanwhile are no
        ' longer counted.
        Timer1.Enabled = ShowResetTasks() > 0
    End Sub

    Private Function ShowResetTasks() As Integer
        ' Val("") is 0, and no entry has ID 0 because IDs start at 1, so an unsaved form counts no
        ' tasks.
        Dim pending = Store.PendingResetTasks(Val(OriginalWebPassword_ID.Text))
        ResetTaskCount.Text = pending
        ResetNotification.Visible = pending > 0
        Return pending
    End Function

    Protected Sub AccountType_RequiredFieldValidator_ServerValidate(source As Object, args As ServerValidateEventArgs) Handles AccountType_RequiredFieldValidator.ServerValidate
        ' Fails on an empty value, which is what the list's blank first item carries.
        args.IsValid = args.Value <> ""
    End Sub
End Class

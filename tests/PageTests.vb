' Tests each job through the page as it is served: a copy of the site, started by the host, driven as a browser does.
<TestFixture>
Public Class PageTests
    Private Const PagePath = "/Passwords/Shared/EditPassword.aspx"
    Private site As String, server As Process, client As HttpClient

    <OneTimeSetUp>
    Public Sub StartSite()
        ' A fresh folder for each run, so the store file does not exist yet and the first page
        ' request creates it.
        site = Path.Combine(Path.GetTempPath(), "editpassword-" & Guid.NewGuid().ToString("N"))
        ' Climbs from the test output directory to the built site.
        Dim built = Path.GetFullPath(Path.Combine(TestContext.CurrentContext.TestDirectory, "../../../../site"))
        Directory.CreateDirectory(Path.Combine(site, "bin"))
        ' Only web.config and bin are copied; App_Data is created by the store itself.
        File.Copy(Path.Combine(built, "web.config"), Path.Combine(site, "web.config"))
        For Each file In Directory.GetFiles(Path.Combine(built, "bin"))
            IO.File.Copy(file, Path.Combine(site, "bin", Path.GetFileName(file)))
        Next
        ' Binding to port 0 lets the system choose a free port, which is released so that the host
        ' can bind it.
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        listener.Start()
        Dim port = CType(listener.LocalEndpoint, Net.IPEndPoint).Port
        listener.Stop()
        server = Process.Start(New ProcessStartInfo("mono", "bin/Xsp4Host.exe --address 127.0.0.1 --port " & port & " --root .") With {
            .WorkingDirectory = site, .UseShellExecute = False})
        client = New HttpClient() With {.BaseAddress = New Uri("http://127.0.0.1:" & port)}
        ' Polls up to 100 times, 200 ms apart, about 20 seconds, until the page answers; Wait
        ' wraps a refused connection or an error status in an AggregateException.
        For attempt = 1 To 100
            Try
                client.GetStringAsync(PagePath).Wait()
                Return
            Catch ex As AggregateException
                Threading.Thread.Sleep(200)
            End Try
        Next
    End Sub

    <OneTimeTearDown>
    Public Sub StopSite()
        ' Kills the host before deleting the folder it is serving.
        server.Kill()
        Directory.Delete(site, True)
    End Sub

    Private Function GetPage(Optional query As String = "") As String
        Return client.GetStringAsync(PagePath & query).Result
    End Function

    ' Posts the form back as a browser does: its fields as they stand, with the changes, from the control named.
    Private Function Post(page As String, control As String, changes As Dictionary(Of String, String)) As String
        Dim fields As New Dictionary(Of String, String)
        For Each input As Match In Regex.Matches(page, "<input ([^>]*)>")
            Dim name = Attribute(input.Value, "name"), type = Attribute(input.Value, "type")
            ' Browsers send no submit button except the one clicked and no unchecked checkbox, so
            ' these are left out here as well.
            If name Is Nothing OrElse type = "submit" OrElse (type = "checkbox" AndAlso Not input.Value.Contains("checked")) Then Continue For
            ' A checked box posts "on"; an input without a value attribute posts "".
            fields(name) = If(type = "checkbox", "on", If(Attribute(input.Value, "value"), ""))
        Next
        For Each area As Match In Regex.Matches(page, "<textarea [^>]*name=""(\w+)""[^>]*>([^<]*)</textarea>")
            ' The page puts a line break right after the textarea's opening tag, which a browser
            ' drops, so "\r\nrack 4" posts as "rack 4".
            fields(area.Groups(1).Value) = Net.WebUtility.HtmlDecode(area.Groups(2).Value).TrimStart(vbCr, vbLf)
        Next
        For Each list As Match In Regex.Matches(page, "<select name=""(\w+)""[^>]*>(.*?)</select>", RegexOptions.Singleline)
            ' The pattern expects selected before value, as ASP.NET renders options; with no
            ' selected option the failed match gives "", so the list posts an empty value.
            Dim chosen = Regex.Match(list.Groups(2).Value, "selected=""selected"" value=""([^""]*)""")
            fields(list.Groups(1).Value) = chosen.Groups(1).Value
        Next
        ' A Button renders as an input with a value and is posted by name, as a click does; a
        ' LinkButton or the Timer is raised through __EVENTTARGET, as __doPostBack does.
        If page.Contains("name=""" & control & """ value=") Then fields(control) = "x" Else fields("__EVENTTARGET") = control
        For Each change In changes
            ' A change of Nothing drops the field, for example to uncheck a box.
            If change.Value Is Nothing Then fields.Remove(change.Key) Else fields(change.Key) = change.Value
        Next
        ' Only the query of the form's action is kept, so a postback to an action ending in
        ' "?PasswordID=5" goes to PagePath & "?PasswordID=5", with &amp; decoded.
        Dim response = client.PostAsync(PagePath & Regex.Match(page, "action=""[^""?]*([^""]*)""").Groups(1).Value.Replace("&amp;", "&"),
                                        New FormUrlEncodedContent(fields)).Result
        Return response.Content.ReadAsStringAsync().Result
    End Function

    Private Shared Function Attribute(tag As String, name As String) As String
        ' The word boundary keeps the name from matching the end of a longer attribute name.
        Dim found = Regex.Match(tag, "\b" & name & "=""([^""]*)""")
        Return If(found.Success, Net.WebUtility.HtmlDecode(found.Groups(1).Value), Nothing)
    End Function

    Private Shared Function Value(page As String, id As String) As String
        ' Takes the first input with that id; a missing input or one without a value gives "".
        Dim tag = Regex.Match(page, "<input [^>]*id=""" & id & """[^>]*>").Value
        Return If(Attribute(tag, "value"), "")
    End Function

    ''' <summary>
    ''' A valid entry by default; the pairs alternate name and value and override fields, so
    ''' Entry("Title", "") blanks the title.
    ''' </summary>
    Private Shared Function Entry(ParamArray pairs As String()) As Dictionary(Of String, String)
        Dim fields As New Dictionary(Of String, String) From {
            {"Title", "Mail server"}, {"UserName", "admin"}, {"AccountType", "1"}, {"URL", "https://mail.example"},
            {"Password", "s3cret"}, {"ConfirmPassword", "s3cret"}, {"Notes", "rack 4"}}
        For i = 0 To pairs.Length - 1 Step 2
            fields(pairs(i)) = pairs(i + 1)
        Next
        Return fields
    End Function

    ' Saves a new entry and returns the page that shows it.
    Private Function NewEntry(ParamArray pairs As String()) As String
        ' A freshly fetched blank form has an empty OriginalWebPassword_ID, so the save adds a
        ' row.
        Return Post(GetPage(), "SaveButton", Entry(pairs))
    End Function

    Private ReadOnly Property StoreFile As String
        Get
            Return Path.Combine(site, "App_Data", "Passwords.xml")
        End Get
    End Property

    ''' <summary>
    ''' Reads the file directly, as the agent would, apart from the page and its store.
    ''' </summary>
    Private Function StoreRows(table As String) As IEnumerable(Of Data.DataRow)
        Dim data As New Data.DataSet()
        data.ReadXml(StoreFile, System.Data.XmlReadMode.ReadSchema)
        Return data.Tables(table).Rows.Cast(Of Data.DataRow)()
    End Function

    <Test>
    Public Sub OpenRendersTheFullForm()
        Dim page = GetPage()
        For Each id In {"Title", "UserName", "Description", "AccountType", "URL", "Password", "ConfirmPassword", "ExpiryDate",
                        "Notes", "GenericField10", "AllowExport", "PasswordResetEnabled", "SaveButton", "SaveButton2",
                        "CancelButton", "AddAuditLink", "StartTimerButton", "ValidationSummary1", "OriginalWebPassword_ID"}
            StringAssert.Contains("id=""" & id & """", page)
        Next
    End Sub

    <Test>
    Public Sub NewEntryIsBlankListsTypesAndSaves()
        Dim page = GetPage()
        Assert.That(Value(page, "Title"), [Is].Empty)
        StringAssert.Contains(">Database</option>", page)
        Dim saved = NewEntry("Title", "New entry")
        Dim id = Value(saved, "OriginalWebPassword_ID")
        Assert.That(id, [Is].Not.Empty)
        Dim shown = GetPage("?PasswordID=" & id)
        Assert.That(Value(shown, "Title"), [Is].EqualTo("New entry"))
        ' The rendered textarea starts with a line break before the stored Notes.
        StringAssert.Contains(">" & vbCrLf & "rack 4</textarea>", shown)
    End Sub

    <Test>
    Public Sub EditFillsOriginalsAndBothSaveButtonsUpdate()
        Dim id = Value(NewEntry("Title", "Before"), "OriginalWebPassword_ID")
        Dim page = GetPage("?PasswordID=" & id)
        Assert.That(Value(page, "OriginalTitle"), [Is].EqualTo("Before"))
        Assert.That(Value(page, "OriginalPassword"), [Is].EqualTo("s3cret"))
        Assert.That(Value(page, "OriginalAccountTypeID"), [Is].EqualTo("1"))
        Post(page, "SaveButton2", New Dictionary(Of String, String) From {{"Title", "After"}})
        Assert.That(Value(GetPage("?PasswordID=" & id), "Title"), [Is].EqualTo("After"))
        ' A single row with that ID shows that the edit updated the row rather than adding one.
        Assert.That(StoreRows("Passwords").Count(Function(row) CStr(row("ID")) = id), [Is].EqualTo(1))
    End Sub

    <Test>
    Public Sub UnknownPasswordIDIsSaid()
        StringAssert.Contains("No password entry is stored under ID 999", GetPage("?PasswordID=999"))
    End Sub

    <Test>
    Public Sub InvalidEntryShowsMessagesAndStoresNothing()
        Dim page = Post(GetPage(), "SaveButton", Entry("Title", "", "ConfirmPassword", "other", "URL", "not a url", "AccountType", ""))
        For Each message In {"Enter a title.", "The passwords do not match.", "Enter a URL that starts with", "Choose an account type."}
            StringAssert.Contains(message, page)
        Next
        ' An ID stays empty only when the handler returned before saving.
        Assert.That(Value(page, "OriginalWebPassword_ID"), [Is].Empty)
        Assert.That(StoreRows("Passwords").Any(Function(row) CStr(row("URL")) = "not a url"), [Is].False)
    End Sub

    <Test>
    Public Sub CancelDropsTheEdits()
        Dim id = Value(NewEntry("Title", "Kept"), "OriginalWebPassword_ID")
        ' HttpClient follows the redirect, so the returned page is the GET that reloads the stored
        ' entry.
        Dim page = Post(GetPage("?PasswordID=" & id), "CancelButton", New Dictionary(Of String, String) From {{"Title", "Dropped"}})
        Assert.That(Value(page, "Title"), [Is].EqualTo("Kept"))
    End Sub

    <Test>
    Public Sub AddAuditRecordsARow()
        Dim id = Value(NewEntry(), "OriginalWebPassword_ID")
        StringAssert.Contains("An audit entry is added.", Post(GetPage("?PasswordID=" & id), "AddAuditLink", New Dictionary(Of String, String)))
        Assert.That(StoreRows("Audit").Count(Function(row) CStr(row("PasswordID")) = id), [Is].EqualTo(1))
    End Sub

    <Test>
    Public Sub ChangedPasswordQueuesResetTaskThatTheTimerCounts()
        Dim page = NewEntry("PasswordResetEnabled", "on")
        Dim id = Value(page, "OriginalWebPassword_ID")
        page = Post(GetPage("?PasswordID=" & id), "SaveButton",
                    New Dictionary(Of String, String) From {{"Password", "n3w"}, {"ConfirmPassword", "n3w"}})
        Dim pending = StoreRows("ResetTasks").Count(Function(row) CStr(row("PasswordID")) = id)
        ' One task from creating the entry, whose OriginalPassword was "", and one from changing
        ' the password.
        Assert.That(pending, [Is].EqualTo(2))
        page = Post(page, "StartTimerButton", New Dictionary(Of String, String))
        ' The Timer's rendered client script carries its enabled state.
        StringAssert.Contains("""enabled"":true", page)
        ' Posting with __EVENTTARGET set to Timer1 raises its Tick on the server.
        page = Post(page, "Timer1", New Dictionary(Of String, String))
        Assert.That(Value(page, "ResetTaskCount"), [Is].EqualTo(CStr(pending)))
        StringAssert.Contains("id=""ResetNotification""", page)
        StringAssert.Contains("""enabled"":true", page)
        Post(GetPage("?PasswordID=" & id), "SaveButton", New Dictionary(Of String, String) From {{"Title", "Renamed"}})
        ' The rename left the password unchanged, so no task was added.
        Assert.That(StoreRows("ResetTasks").Count(Function(row) CStr(row("PasswordID")) = id), [Is].EqualTo(pending))
        ' The agent on the remote machines marks the tasks done; the next tick hides the notification and stops the timer.
        Dim tasks = StoreRows("ResetTasks")
        For Each task In tasks
            task("Status") = "Done"
        Next
        ' Written the way the agent would write it; the next request's store reads this file anew.
        tasks.First().Table.DataSet.WriteXml(StoreFile, System.Data.XmlWriteMode.WriteSchema)
        page = Post(page, "Timer1", New Dictionary(Of String, String))
        Assert.That(Value(page, "ResetTaskCount"), [Is].EqualTo("0"))
        ' A control with Visible set to False is not rendered at all, so its ID is missing from
        ' the page.
        StringAssert.DoesNotContain("id=""ResetNotification""", page)
        StringAssert.Contains("""enabled"":false", page)
    End Sub
End Class

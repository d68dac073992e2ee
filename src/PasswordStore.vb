' The store of the password entries: one DataSet kept as an XML file under the site's App_Data, read anew on each
' request so that the agent that carries out password resets on remote machines can mark its tasks done in it.
Public Class PasswordStore
    ''' <summary>
    ''' Each name here is both a string column of Passwords, defaulting to "", and the ID of a
    ''' TextBox on the edit page, which also expects a TextBox named "Original" plus the name;
    ''' renaming one means renaming all three.
    ''' </summary>
    Public Shared ReadOnly TextFields As String() = Split("Title UserName Description URL Password ExpiryDate Notes " &
        "GenericField1 GenericField2 GenericField3 GenericField4 GenericField5 GenericField6 GenericField7 GenericField8 GenericField9 GenericField10")
    Public Shared ReadOnly Flags As String() = {"AllowExport", "PasswordResetEnabled"}
    ''' <summary>
    ''' Shared by every instance, so within one application domain a read or write of the file never
    ''' overlaps another; changes to the in-memory rows are not covered by it.
    ''' </summary>
    Private Shared ReadOnly Gate As New Object()
    Public ReadOnly Data As New DataSet("PasswordStore")
    Private ReadOnly path As String

    ''' <summary>
    ''' Each instance loads the whole file again, so a request sees rows written by others since the
    ''' last one, including reset tasks the agent has marked.
    ''' </summary>
    Public Sub New(path As String)
        Me.path = path
        SyncLock Gate
            If File.Exists(path) Then
                ' ReadSchema restores the typed columns, the auto-increment IDs and the primary
                ' keys, which Rows.Find and the row-adding methods below depend on.
                Data.ReadXml(path, XmlReadMode.ReadSchema)
                Return
            End If
            Dim passwords = AddTable("Passwords", "WebUser_ID")
            For Each name In TextFields
                passwords.Columns.Add(name).DefaultValue = ""
            Next
            passwords.Columns.Add("AccountTypeID", GetType(Integer))
            For Each name In Flags
                passwords.Columns.Add(name, GetType(Boolean)).DefaultValue = False
            Next
            Dim types = AddTable("AccountTypes", "Name")
            For Each name In {"Website", "Windows account", "Database", "Network device"}
                ' Nothing in the ID slot lets auto-increment number the rows from the seed of 1:
                ' Website 1, Windows account 2, Database 3, Network device 4.
                types.Rows.Add(Nothing, name)
            Next
            AddTable("Audit", "PasswordID", "UserName", "Action").Columns.Add("Date", GetType(DateTime))
            AddTable("ResetTasks", "PasswordID", "Status").Columns.Add("Queued", GetType(DateTime))
            ' App_Data may not exist yet, and WriteXml would fail without it.
            Directory.CreateDirectory(IO.Path.GetDirectoryName(path))
            Data.WriteXml(path, XmlWriteMode.WriteSchema)
        End SyncLock
    End Sub

    ''' <summary>
    ''' The values given to Rows.Add rely on this order: ID first, then the named columns as untyped
    ''' string columns.
    ''' </summary>
    Private Function AddTable(name As String, ParamArray columns As String()) As DataTable
        Dim table = Data.Tables.Add(name)
        Dim id = table.Columns.Add("ID", GetType(Integer))
        id.AutoIncrement = True
        id.AutoIncrementSeed = 1
        table.PrimaryKey = {id}
        For Each column In columns
            table.Columns.Add(column)
        Next
        Return table
    End Function

    Public Function Table(name As String) As DataTable
        Return Data.Tables(name)
    End Function

    ' The entry stored under id, or Nothing.
    Public Function Find(id As String) As DataRow
        Dim number As Integer
        ' An empty or non-numeric ID, such as the "" of a form not saved yet, gives Nothing, which
        ' callers read as "no such entry".
        If Not Integer.TryParse(id, number) Then Return Nothing
        Return Table("Passwords").Rows.Find(number)
    End Function

    Public Sub AddAudit(passwordID As Integer, userName As String, action As String)
        Table("Audit").Rows.Add(Nothing, passwordID, userName, action, DateTime.Now)
        Write()
    End Sub

    Public Sub QueueResetTask(passwordID As Integer)
        Table("ResetTasks").Rows.Add(Nothing, passwordID, "Pending", DateTime.Now)
        Write()
    End Sub

    Public Function PendingResetTasks(passwordID As Integer) As Integer
        ' PasswordID is a string column, so both sides compare as text: task "3" matches
        ' passwordID 3.
        Return Table("ResetTasks").Rows.Cast(Of DataRow)().Count(
            Function(task) CStr(task("PasswordID")) = CStr(passwordID) AndAlso CStr(task("Status")) = "Pending")
    End Function

    ''' <summary>
    ''' Replaces the file with this instance's whole DataSet, not only the rows it changed.
    ''' </summary>
    Public Sub Write()
        SyncLock Gate
            Data.WriteXml(path, XmlWriteMode.WriteSchema)
        End SyncLock
    End Sub
End Class

''' <summary>
''' Drives ProductLog through the main window as a user would, then checks what was stored. Each
''' test makes its own temporary folder and points the local data folders there, so it starts with
''' no databases. Showing MainForm runs CreateDB; customers are added through ComboBox1 and its add
''' button, and reports through the text boxes and the save button. The BMSLog.mdf file is then read
''' directly with SQLite, not through ProductLog.
''' </summary>
Public Class ProductLogTests

    ' Points the user's app data and local data folders (where the stand-in keeps its master file)
    ' at a new folder, and starts the main window, whose load runs CreateDB.
    Private Shared Function StartMainForm(ByVal folder As String) As MainForm
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", folder)
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", folder)
        fMainForm = New MainForm()
        ' Only Show raises Load, which runs CreateDB, so the variables above must already be set
        ' by then.
        fMainForm.Show()
        Return fMainForm
    End Function

    Private Shared Function NewFolder() As String
        Return Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
    End Function

    Private Shared Sub AddCustomer(ByVal form As MainForm, ByVal name As String)
        form.ComboBox1.Text = name
        form.Button_addCustomer.PerformClick()
    End Sub

    ' Each row of a query on the BMSLog.mdf file under the folder, read with SQLite itself.
    Private Shared Function Rows(ByVal folder As String, ByVal sql As String) As List(Of Object())
        ' Single fails the test unless exactly one such file exists under the folder.
        Dim file As String = Directory.GetFiles(folder, "BMSLog.mdf", SearchOption.AllDirectories).Single()
        Dim result As New List(Of Object())
        Using conn As New SqliteConnection("Data Source=" & file)
            conn.Open()
            Using reader = New SqliteCommand(sql, conn).ExecuteReader()
                While reader.Read()
                    ' A VB array bound is its last index, so FieldCount - 1 gives one slot per
                    ' column.
                    Dim row(reader.FieldCount - 1) As Object
                    reader.GetValues(row)
                    result.Add(row)
                End While
            End Using
        End Using
        Return result
    End Function

    <Fact>
    Public Sub LoadCreatesTheDatabaseOnceAndKeepsWhatIsStored()
        Dim folder As String = NewFolder()
        Dim form As MainForm = StartMainForm(folder)
        Dim tables = Rows(folder, "SELECT name FROM sqlite_master WHERE type = 'table' ORDER BY name;")
        Assert.Equal({"customer", "myTable"}, tables.Select(Function(r) CStr(r(0))))
        AddCustomer(form, "Acme")
        form.Close()

        ' The second start reuses the same folder, so CreateDB must find the existing database
        ' rather than replace it, or Acme would be lost.
        StartMainForm(folder).Close()
        Assert.Equal("Acme", CStr(Rows(folder, "SELECT name FROM customer;").Single()(0)))
    End Sub

    <Fact>
    Public Sub AddCustomerGivesNewNamesTheNextID()
        Dim folder As String = NewFolder()
        Dim form As MainForm = StartMainForm(folder)
        AddCustomer(form, "Acme")
        AddCustomer(form, "Globex")
        form.Close()
        Dim customers = Rows(folder, "SELECT CustomerID, name FROM customer ORDER BY CustomerID;")
        Assert.Equal({"1 Acme", "2 Globex"}, customers.Select(Function(r) r(0) & " " & r(1)))
    End Sub

    <Fact>
    Public Sub SaveReportStoresTheReportUnderItsCustomer()
        Dim folder As String = NewFolder()
        Dim form As MainForm = StartMainForm(folder)
        AddCustomer(form, "Acme")
        AddCustomer(form, "Globex")
        form.TextBox_version.Text = "v1.2.3"
        form.TextBox_serial.Text = "SN-1"
        form.TextBox_model.Text = "M-100"
        form.TextBox_comment.Text = "first"
        ' ComboBox1 still holds Globex from the last AddCustomer, so this report gets CustomerID
        ' 2.
        form.Button_saveReport.PerformClick()
        form.ComboBox1.Text = "Acme"
        form.TextBox_version.Text = "2.0"
        form.TextBox_serial.Text = "SN-2"
        form.Button_saveReport.PerformClick()
        form.Close()

        Dim reports = Rows(folder, "SELECT ReportID, CustomerID, Version, Serial, Model, Comment, Date FROM myTable ORDER BY ReportID;")
        Assert.Equal(2, reports.Count)
        ' The version "v1.2.3" is expected back as "1.2.3", without its leading v.
        Assert.Equal({"1", "2", "1.2.3", "SN-1", "M-100", "first"}, reports(0).Take(6).Select(Function(v) CStr(v)))
        Assert.Equal({"2", "1", "2.0", "SN-2"}, reports(1).Take(4).Select(Function(v) CStr(v)))
        ' Only the day is compared, since the stored time of saving can't be known in advance.
        Assert.Equal(DateTime.Today, CDate(reports(1)(6)).Date)
    End Sub

End Class

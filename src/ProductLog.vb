' Keeps a local SQL Server Express database of product reports and their customers, stored as
' BMSLog.mdf in a per-user application data folder. CreateDB creates the database and its two
' tables on first run, and on every call it assigns the shared conn field that getResults later
' reuses, so CreateDB must run before getResults. addCustomer inserts the name from
' fMainForm.ComboBox1 unless it is already present. getResults looks up that same name to tag each
' new report row with its CustomerID. Both inserts compute their next ID as the current highest ID
' plus one.
Imports System.Data.Sql
Imports System.IO
Public Class ProductLog
    Inherits System.Windows.Forms.Form
    Private cmd As SqlClient.SqlCommand
    Private myReader As SqlClient.SqlDataReader
    Private results As String
    Private sql As String = Nothing
    Public Success As String
    ''' <summary>
    ''' Assigned only in CreateDB; getResults only switches its connection string, so it needs
    ''' CreateDB to have run first or this is still Nothing.
    ''' </summary>
    Public conn As SqlClient.SqlConnection
    Dim reader As SqlClient.SqlDataReader = Nothing
    ''' <summary>
    ''' Per-user roaming application data folder named after the product, ending in a backslash so
    ''' file names can be appended directly.
    ''' </summary>
    Private appData As String = System.Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\" + System.Windows.Forms.Application.ProductName + "\"
    Private reportID As String
    Private version As String
    Private Serial As String
    Private Model As String
    Private comment As String
    Private name As String

    Sub CreateDB() 'This function creates the database and is used only once
        ' Set before the existence check, so the field is assigned even when the database file
        ' already exists.
        conn = New SqlClient.SqlConnection("Server=.\SQLEXPRESS;Integrated security=SSPI;database=master;")
        If Not System.IO.File.Exists(appData + "BMSLog.mdf") Then
            System.IO.Directory.CreateDirectory(appData)
            Dim str As String
            str = "CREATE DATABASE BMSLOG ON PRIMARY " &
            "(NAME =BMSLog, " &
            "FILENAME='" + appData + "BMSLog.mdf'," &
            "SIZE=3MB, MAXSIZE=300MB, FILEGROWTH=10%);"
            Dim connectionStr As String = "Server=.\SQLEXPRESS;Integrated security=SSPI;database=master"

            ' This local conn shadows the field and is disposed right after CREATE DATABASE, which
            ' has to run against master.
            Using conn As New SqlClient.SqlConnection(connectionStr)
                Dim cmd As New SqlClient.SqlCommand(str, conn)
                cmd.Connection.Open()
                cmd.ExecuteNonQuery()
            End Using
            ' Back to the field, which was never opened, so its connection string can still be
            ' changed to point at the new database.
            conn.ConnectionString = "Server=.\SQLEXPRESS;Integrated security=SSPI;database=BMSLog"
            conn.Open()
            str = "CREATE TABLE myTable(ReportID INTEGER CONSTRAINT PKeyReportID PRIMARY KEY," & "Version VARCHAR(50), Serial VARCHAR(50), Model VARCHAR(255), Comment VARCHAR(255), Date DATETIME, CustomerID INTEGER);"
            cmd = New SqlClient.SqlCommand(str, conn)
            cmd.ExecuteNonQuery()
            str = "CREATE TABLE customer(CustomerID INTEGER CONSTRAINT PKeyCustomerID PRIMARY KEY," & "name VARCHAR(255));"

            cmd = New SqlClient.SqlCommand(str, conn)
            cmd.ExecuteNonQuery()
            conn.Close()
        End If
    End Sub
    Sub getResults(versionins As String, serialins As String, modelins As String, commentins As String) 'This function handles the report data and stores it in the database
        If System.IO.File.Exists(appData + "BMSLog.mdf") Then
            conn.ConnectionString = "Server=.\SQLEXPRESS;Integrated security=SSPI;database=BMSLog"
            conn.Open()
            Try
                Dim ans As String
                Dim lastIdSql As String = "SELECT TOP 1 ReportID FROM myTable ORDER BY ReportID DESC;"
                cmd = New SqlClient.SqlCommand(lastIdSql, conn)
                ' On an empty table ExecuteScalar gives Nothing and Convert.ToInt32 turns it into
                ' 0, so the first report gets ID 1; if the highest ID is 7, the next is 8.
                ans = CStr(Convert.ToInt32(cmd.ExecuteScalar())) 'Changed value to string so we can use it for the unique ID
                If CType(ans, Double) <= 0 Then 'if there are no previous entries then we start with 1, if there are then we increase by 1 from the previous entry
                    reportID = "1"
                Else
                    reportID = CStr(CType(ans, Double) + 1)
                End If
                Dim identity As Integer
                Dim customerSql As String = "SELECT CustomerID FROM customer Where name = @name;"
                cmd = New SqlClient.SqlCommand(customerSql, conn)
                cmd.Parameters.AddWithValue("@name", fMainForm.ComboBox1.Text)
                ' When no customer has this name, the scalar is Nothing, so the report is stored
                ' with CustomerID 0.
                identity = Convert.ToInt32(cmd.ExecuteScalar())
                sql = "INSERT INTO myTable(ReportID, Version, Serial, Model, Comment, Date, CustomerID) VALUES(" + reportID + ",@version,@Serial,@Model,@comment,@date,@CustomerID );"
                cmd = New SqlClient.SqlCommand(sql, conn)
                ' Every character but digits and dots is removed, so "v1.2.3" is stored as "1.2.3".
                cmd.Parameters.AddWithValue("@version", System.Text.RegularExpressions.Regex.Replace(versionins, "[^\d.]", ""))
                cmd.Parameters.AddWithValue("@Serial", serialins)
                cmd.Parameters.AddWithValue("@Model", modelins)
                cmd.Parameters.AddWithValue("@comment", commentins)
                cmd.Parameters.AddWithValue("@date", DateTime.Now)
                cmd.Parameters.AddWithValue("@CustomerID", identity)
                cmd.ExecuteNonQuery()
            Finally
                ' Runs even when a query throws, so the shared connection is left closed for the
                ' next call.
                If conn.State = ConnectionState.Open Then
                    conn.Close()
                End If
            End Try
        End If
    End Sub

    Sub addCustomer()
        If System.IO.File.Exists(appData + "BMSLog.mdf") Then
            Dim id As String
            Dim existing As String
            ' Uses its own connection rather than the shared field, so it does not depend on
            ' CreateDB having assigned conn.
            Dim conn As New SqlClient.SqlConnection("Server=.\SQLEXPRESS;Integrated security=SSPI;database=BMSLog")
            conn.Open()
            sql = "SELECT TOP 1 customer.name FROM customer WHERE customer.name = @name ;"
            cmd = New SqlClient.SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@name", fMainForm.ComboBox1.Text)
            existing = CStr(cmd.ExecuteScalar())

            ' CStr of a missing row gives Nothing; Visual Basic string comparison also treats an
            ' empty string as equal to Nothing here.
            If existing = Nothing Then
                Dim lastIdSql As String = "SELECT TOP 1 CustomerID FROM customer ORDER BY CustomerID DESC;"
                cmd = New SqlClient.SqlCommand(lastIdSql, conn)
                ' Same next-ID rule as getResults: an empty table gives 1, and a highest ID of 3
                ' gives 4.
                existing = CStr(Convert.ToInt32(cmd.ExecuteScalar()))
                If CType(existing, Double) <= 0 Then
                    id = "1"
                Else
                    id = CStr(CType(existing, Double) + 1)
                End If
                sql = "INSERT INTO customer(CustomerID, name) VALUES(" + id + ",@name );"
                cmd = New SqlClient.SqlCommand(sql, conn)
                cmd.Parameters.AddWithValue("@name", fMainForm.ComboBox1.Text)
                cmd.ExecuteNonQuery()
                ' After Dispose the state is Closed, so the check below closes the connection only
                ' on the duplicate-name path.
                conn.Dispose()
            Else
                MsgBox("This customer already exists", MsgBoxStyle.OkOnly, Nothing)
            End If
            If conn.State = ConnectionState.Open Then
                conn.Close()
            End If
        End If
    End Sub

End Class

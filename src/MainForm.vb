Public Class MainForm

    ' One ProductLog for the window: getResults reuses the connection that CreateDB assigns.
    Friend Log As ProductLog

    Private Sub MainForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Log = New ProductLog()
        Log.CreateDB()
    End Sub

    ' A new dialog each time, since its Load expects fresh controls.
    Private Sub Button_fields_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_fields.Click
        Dim fields As New EntryFields()
        fields.ShowDialog()
    End Sub

    Private Sub Button_addCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_addCustomer.Click
        Log.addCustomer()
    End Sub

    Private Sub Button_saveReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_saveReport.Click
        Log.getResults(TextBox_version.Text, TextBox_serial.Text, TextBox_model.Text, TextBox_comment.Text)
    End Sub

End Class

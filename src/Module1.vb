Module Module1

    ' The main window, through which the dialogs reach its grid and customer box.
    Public fMainForm As MainForm

    ' The Data-Entry fields IC_NOTES_1..5: whether each was added, its title, its data and
    ' whether that data is kept as its default.
    Public Notes1_added As Boolean
    Public Notes1_title As String
    Public Notes1_default As Boolean
    Public Notes1_data As String
    Public Notes2_added As Boolean
    Public Notes2_title As String
    Public Notes2_default As Boolean
    Public Notes2_data As String
    Public Notes3_added As Boolean
    Public Notes3_title As String
    Public Notes3_default As Boolean
    Public Notes3_data As String
    Public Notes4_added As Boolean
    Public Notes4_title As String
    Public Notes4_default As Boolean
    Public Notes4_data As String
    Public Notes5_added As Boolean
    Public Notes5_title As String
    Public Notes5_default As Boolean
    Public Notes5_data As String

    Sub Main()
        fMainForm = New MainForm()
        Application.Run(fMainForm)
    End Sub

End Module

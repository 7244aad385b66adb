' The dialogs and the database share the module's values and fMainForm, so no two tests run at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class EntryFieldsTests

    ' Fields 1 and 2 belong to this test, 3 to 5 to the next, since the module's values outlive a test.
    <Fact>
    Public Sub SaveAddsTickedFieldsAsWritableColumnsOfTheMainGrid()
        fMainForm = New MainForm()
        Dim fields As New EntryFields()
        fields.Show()
        fields.TextBox_title1.Text = "Batch"
        fields.CheckBox1.Checked = True
        fields.TextBox_title2.Text = "Operator"
        fields.CheckBox2.Checked = True
        fields.Button_Save.PerformClick()

        Dim grid As DataGridView = fMainForm.DataGridView2
        Assert.Equal("Batch", grid.Columns("IC_NOTES_1").HeaderText)
        Assert.Equal("Operator", grid.Columns("IC_NOTES_2").HeaderText)
        Assert.False(grid.Columns("IC_NOTES_1").ReadOnly)
        Assert.False(grid.Columns("IC_NOTES_2").ReadOnly)
    End Sub

    <Fact>
    Public Sub DialogKeepsTitlesDefaultsAndDataAndCancelKeepsAll()
        fMainForm = New MainForm()
        Dim fields As New EntryFields()
        fields.Show()
        fields.TextBox_title3.Text = "Lot"
        fields.CheckBox3.Checked = True
        fields.TextBox_title4.Text = "Shift"
        fields.CheckBox4.Checked = True
        fields.Button_Save.PerformClick()

        ' Added fields show their titles with "Default?"; an untouched one still offers to be added.
        fields = New EntryFields()
        fields.Show()
        Assert.Equal("Default?", fields.Label_def3.Text)
        Assert.Equal("Lot", fields.TextBox_title3.Text)
        Assert.Equal("Shift", fields.TextBox_title4.Text)
        Assert.Equal("Add Field?", fields.Label_def5.Text)
        fields.TextBox_data3.Text = "L-9"
        fields.CheckBox3.Checked = True
        fields.TextBox_data4.Text = "night"
        fields.Button_Save.PerformClick()

        ' Only the field ticked as default brings its data back.
        fields = New EntryFields()
        fields.Show()
        Assert.True(fields.CheckBox3.Checked)
        Assert.Equal("L-9", fields.TextBox_data3.Text)
        Assert.False(fields.CheckBox4.Checked)
        Assert.Equal("", fields.TextBox_data4.Text)

        fields.TextBox_data3.Text = "changed"
        fields.CheckBox3.Checked = False
        fields.TextBox_title5.Text = "Extra"
        fields.CheckBox5.Checked = True
        fields.Button_Cancel.PerformClick()
        Assert.Equal("Lot", Notes3_title)
        Assert.Equal("L-9", Notes3_data)
        Assert.True(Notes3_default)
        Assert.False(Notes5_added)
        Assert.False(fMainForm.DataGridView2.Columns.Contains("IC_NOTES_5"))
    End Sub

End Class

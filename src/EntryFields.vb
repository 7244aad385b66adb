''' <summary>
''' Lets the user switch on up to five extra note fields, name them and enter their values.
''' Everything is kept in shared Notes1–Notes5 variables that outlive the dialog. Load fills the
''' controls from those variables. Save writes the variables back and adds or renames the matching
''' IC_NOTES_n column in fMainForm.DataGridView2. While a slot is not yet added, its checkbox asks
''' whether to add it; once added, the checkbox sets the default flag that decides whether the
''' stored value is shown again.
''' </summary>
Public Class EntryFields

    ''' <summary>
    ''' The five blocks differ only in their index. A slot is added at most once, and its title is
    ''' read from TextBox_titleN only on that first save, so later edits to the title box are not
    ''' stored.
    ''' </summary>
    Private Sub Button_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Save.Click

        ' Example: the first save with CheckBox1 checked sets Notes1_added True and Notes1_default
        ' False. The next Load then shows the title but leaves TextBox_data1 blank. Checking the
        ' box and saving again sets Notes1_default True, and from then on Load restores
        ' Notes1_data.
        If Not Notes1_added Then
            If CheckBox1.Checked Then
                Notes1_added = True
                Notes1_title = TextBox_title1.Text
                Notes1_default = False

                ' Checking Contains first means a column already present under this name is not
                ' added a second time; it only gets its header text changed. ReadOnly False lets
                ' the user edit the new cells.
                If Not fMainForm.DataGridView2.Columns.Contains("IC_NOTES_1") Then
                    fMainForm.DataGridView2.Columns.Add("IC_NOTES_1", Notes1_title)
                    fMainForm.DataGridView2.Columns("IC_NOTES_1").ReadOnly = False
                Else
                    fMainForm.DataGridView2.Columns("IC_NOTES_1").HeaderText = Notes1_title
                End If
            Else
                ' Chekbox não marcada
            End If
        Else
            ' For an added slot the checkbox no longer adds anything. It only records whether the
            ' value should be prefilled on the next Load, and unchecking it turns that off.
            Notes1_default = CheckBox1.Checked
        End If

        '-------------------------------------------------
        If Not Notes2_added Then
            If CheckBox2.Checked Then
                Notes2_added = True
                Notes2_title = TextBox_title2.Text
                Notes2_default = False

                If Not fMainForm.DataGridView2.Columns.Contains("IC_NOTES_2") Then
                    fMainForm.DataGridView2.Columns.Add("IC_NOTES_2", Notes2_title)
                    fMainForm.DataGridView2.Columns("IC_NOTES_2").ReadOnly = False
                Else
                    fMainForm.DataGridView2.Columns("IC_NOTES_2").HeaderText = Notes2_title
                End If
            Else
                ' Chekbox não marcada
            End If
        Else
            Notes2_default = CheckBox2.Checked
        End If

        '-------------------------------------------------

        If Not Notes3_added Then
            If CheckBox3.Checked Then
                Notes3_added = True
                Notes3_title = TextBox_title3.Text
                Notes3_default = False

                If Not fMainForm.DataGridView2.Columns.Contains("IC_NOTES_3") Then
                    fMainForm.DataGridView2.Columns.Add("IC_NOTES_3", Notes3_title)
                    fMainForm.DataGridView2.Columns("IC_NOTES_3").ReadOnly = False
                Else
                    fMainForm.DataGridView2.Columns("IC_NOTES_3").HeaderText = Notes3_title
                End If
            Else
                ' Chekbox não marcada

            End If
        Else
            Notes3_default = CheckBox3.Checked
        End If

        '-------------------------------------------------

        If Not Notes4_added Then
            If CheckBox4.Checked Then
                Notes4_added = True
                Notes4_title = TextBox_title4.Text
                Notes4_default = False

                If Not fMainForm.DataGridView2.Columns.Contains("IC_NOTES_4") Then
                    fMainForm.DataGridView2.Columns.Add("IC_NOTES_4", Notes4_title)
                    fMainForm.DataGridView2.Columns("IC_NOTES_4").ReadOnly = False
                Else
                    fMainForm.DataGridView2.Columns("IC_NOTES_4").HeaderText = Notes4_title
                End If
            Else
                ' Chekbox não marcada
            End If
        Else
            Notes4_default = CheckBox4.Checked
        End If

        '-------------------------------------------------

        If Not Notes5_added Then
            If CheckBox5.Checked Then
                Notes5_added = True
                Notes5_title = TextBox_title5.Text
                Notes5_default = False

                If Not fMainForm.DataGridView2.Columns.Contains("IC_NOTES_5") Then
                    fMainForm.DataGridView2.Columns.Add("IC_NOTES_5", Notes5_title)
                    fMainForm.DataGridView2.Columns("IC_NOTES_5").ReadOnly = False
                Else
                    fMainForm.DataGridView2.Columns("IC_NOTES_5").HeaderText = Notes5_title
                End If
            Else
                ' Chekbox não marcada
            End If
        Else
            Notes5_default = CheckBox5.Checked
        End If

        '-------------------------------------------------
        If Notes1_added Then Notes1_data = TextBox_data1.Text
        ' Values are stored for every added slot, including slots added earlier in this same
        ' click, whether or not their default flag is set. Slots that are not added keep whatever
        ' data they held.
        If Notes2_added Then Notes2_data = TextBox_data2.Text
        If Notes3_added Then Notes3_data = TextBox_data3.Text
        If Notes4_added Then Notes4_data = TextBox_data4.Text
        If Notes5_added Then Notes5_data = TextBox_data5.Text

        ' The DialogResult lets a ShowDialog caller tell Save from Cancel. Cancel changes no
        ' shared variable and no grid column.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Button_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Cancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub EntryFields_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Notes1_added = False Then
            Label_def1.Text = "Add Field?"
        Else
            TextBox_title1.Text = Notes1_title
        End If
        If Notes2_added = False Then
            Label_def2.Text = "Add Field?"
        Else
            TextBox_title2.Text = Notes2_title
        End If
        If Notes3_added = False Then
            Label_def3.Text = "Add Field?"
        Else
            TextBox_title3.Text = Notes3_title
        End If
        If Notes4_added = False Then
            Label_def4.Text = "Add Field?"
        Else
            TextBox_title4.Text = Notes4_title
        End If
        If Notes5_added = False Then
            Label_def5.Text = "Add Field?"
        Else
            TextBox_title5.Text = Notes5_title
        End If

        ' A checkbox is only ever set True here, never cleared, so with the flag off it keeps the
        ' state it already had. The data box is emptied, so a value appears only for defaulted
        ' slots.
        If Notes1_default = True Then
            CheckBox1.Checked = True
            TextBox_data1.Text = Notes1_data
        Else
            TextBox_data1.Text = ""
        End If
        If Notes2_default = True Then
            CheckBox2.Checked = True
            TextBox_data2.Text = Notes2_data
        Else
            TextBox_data2.Text = ""
        End If
        If Notes3_default = True Then
            CheckBox3.Checked = True
            TextBox_data3.Text = Notes3_data
        Else
            TextBox_data3.Text = ""
        End If
        If Notes4_default = True Then
            CheckBox4.Checked = True
            TextBox_data4.Text = Notes4_data
        Else
            TextBox_data4.Text = ""
        End If
        If Notes5_default = True Then
            CheckBox5.Checked = True
            TextBox_data5.Text = Notes5_data
        Else
            TextBox_data5.Text = ""
        End If

    End Sub

End Class

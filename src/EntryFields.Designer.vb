<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EntryFields
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label_def1 = New System.Windows.Forms.Label()
        Me.TextBox_title1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox_data1 = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TextBox_data2 = New System.Windows.Forms.TextBox()
        Me.TextBox_title2 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label_def2 = New System.Windows.Forms.Label()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.TextBox_data3 = New System.Windows.Forms.TextBox()
        Me.TextBox_title3 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label_def3 = New System.Windows.Forms.Label()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.TextBox_data4 = New System.Windows.Forms.TextBox()
        Me.TextBox_title4 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label_def4 = New System.Windows.Forms.Label()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.TextBox_data5 = New System.Windows.Forms.TextBox()
        Me.TextBox_title5 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label_def5 = New System.Windows.Forms.Label()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.Button_Save = New System.Windows.Forms.Button()
        Me.Button_Cancel = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(20, 37)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label_def1
        '
        Me.Label_def1.AutoSize = True
        Me.Label_def1.Location = New System.Drawing.Point(6, 18)
        Me.Label_def1.Name = "Label_def1"
        Me.Label_def1.Size = New System.Drawing.Size(47, 13)
        Me.Label_def1.TabIndex = 0
        Me.Label_def1.Text = "Default?"
        '
        'TextBox_title1
        '
        Me.TextBox_title1.Location = New System.Drawing.Point(110, 11)
        Me.TextBox_title1.Name = "TextBox_title1"
        Me.TextBox_title1.Size = New System.Drawing.Size(309, 20)
        Me.TextBox_title1.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(74, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(30, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Title:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(74, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Data:"
        '
        'TextBox_data1
        '
        Me.TextBox_data1.Location = New System.Drawing.Point(110, 37)
        Me.TextBox_data1.Name = "TextBox_data1"
        Me.TextBox_data1.Size = New System.Drawing.Size(309, 20)
        Me.TextBox_data1.TabIndex = 2
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TextBox_data1)
        Me.Panel1.Controls.Add(Me.TextBox_title1)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label_def1)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Location = New System.Drawing.Point(4, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(429, 81)
        Me.Panel1.TabIndex = 3
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.TextBox_data2)
        Me.Panel2.Controls.Add(Me.TextBox_title2)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label_def2)
        Me.Panel2.Controls.Add(Me.CheckBox2)
        Me.Panel2.Location = New System.Drawing.Point(4, 91)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(429, 81)
        Me.Panel2.TabIndex = 4
        '
        'TextBox_data2
        '
        Me.TextBox_data2.Location = New System.Drawing.Point(110, 37)
        Me.TextBox_data2.Name = "TextBox_data2"
        Me.TextBox_data2.Size = New System.Drawing.Size(309, 20)
        Me.TextBox_data2.TabIndex = 4
        '
        'TextBox_title2
        '
        Me.TextBox_title2.Location = New System.Drawing.Point(110, 11)
        Me.TextBox_title2.Name = "TextBox_title2"
        Me.TextBox_title2.Size = New System.Drawing.Size(309, 20)
        Me.TextBox_title2.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(74, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(33, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Data:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(74, 14)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(30, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Title:"
        '
        'Label_def2
        '
        Me.Label_def2.AutoSize = True
        Me.Label_def2.Location = New System.Drawing.Point(6, 18)
        Me.Label_def2.Name = "Label_def2"
        Me.Label_def2.Size = New System.Drawing.Size(47, 13)
        Me.Label_def2.TabIndex = 0
        Me.Label_def2.Text = "Default?"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(20, 37)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox2.TabIndex = 0
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.TextBox_data3)
        Me.Panel3.Controls.Add(Me.TextBox_title3)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.Label_def3)
        Me.Panel3.Controls.Add(Me.CheckBox3)
        Me.Panel3.Location = New System.Drawing.Point(4, 178)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(429, 81)
        Me.Panel3.TabIndex = 4
        '
        'TextBox_data3
        '
        Me.TextBox_data3.Location = New System.Drawing.Point(110, 37)
        Me.TextBox_data3.Name = "TextBox_data3"
        Me.TextBox_data3.Size = New System.Drawing.Size(309, 20)
        Me.TextBox_data3.TabIndex = 6
        '
        'TextBox_title3
        '
        Me.TextBox_title3.Location = New System.Drawing.Point(110, 11)
        Me.TextBox_title3.Name = "TextBox_title3"
        Me.TextBox_title3.Size = New System.Drawing.Size(309, 20)
        Me.TextBox_title3.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(74, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(33, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Data:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(74, 14)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(30, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Title:"
        '
        'Label_def3
        '
        Me.Label_def3.AutoSize = True
        Me.Label_def3.Location = New System.Drawing.Point(6, 18)
        Me.Label_def3.Name = "Label_def3"
        Me.Label_def3.Size = New System.Drawing.Size(47, 13)
        Me.Label_def3.TabIndex = 0
        Me.Label_def3.Text = "Default?"
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(20, 37)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox3.TabIndex = 0
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.TextBox_data4)
        Me.Panel4.Controls.Add(Me.TextBox_title4)
        Me.Panel4.Controls.Add(Me.Label10)
        Me.Panel4.Controls.Add(Me.Label11)
        Me.Panel4.Controls.Add(Me.Label_def4)
        Me.Panel4.Controls.Add(Me.CheckBox4)
        Me.Panel4.Location = New System.Drawing.Point(4, 265)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(429, 81)
        Me.Panel4.TabIndex = 4
        '
        'TextBox_data4
        '
        Me.TextBox_data4.Location = New System.Drawing.Point(110, 37)
        Me.TextBox_data4.Name = "TextBox_data4"
        Me.TextBox_data4.Size = New System.Drawing.Size(309, 20)
        Me.TextBox_data4.TabIndex = 8
        '
        'TextBox_title4
        '
        Me.TextBox_title4.Location = New System.Drawing.Point(110, 11)
        Me.TextBox_title4.Name = "TextBox_title4"
        Me.TextBox_title4.Size = New System.Drawing.Size(309, 20)
        Me.TextBox_title4.TabIndex = 7
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(74, 40)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(33, 13)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Data:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(74, 14)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(30, 13)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Title:"
        '
        'Label_def4
        '
        Me.Label_def4.AutoSize = True
        Me.Label_def4.Location = New System.Drawing.Point(6, 18)
        Me.Label_def4.Name = "Label_def4"
        Me.Label_def4.Size = New System.Drawing.Size(47, 13)
        Me.Label_def4.TabIndex = 0
        Me.Label_def4.Text = "Default?"
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(20, 37)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox4.TabIndex = 0
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.TextBox_data5)
        Me.Panel5.Controls.Add(Me.TextBox_title5)
        Me.Panel5.Controls.Add(Me.Label13)
        Me.Panel5.Controls.Add(Me.Label14)
        Me.Panel5.Controls.Add(Me.Label_def5)
        Me.Panel5.Controls.Add(Me.CheckBox5)
        Me.Panel5.Location = New System.Drawing.Point(4, 352)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(429, 81)
        Me.Panel5.TabIndex = 4
        '
        'TextBox_data5
        '
        Me.TextBox_data5.Location = New System.Drawing.Point(110, 37)
        Me.TextBox_data5.Name = "TextBox_data5"
        Me.TextBox_data5.Size = New System.Drawing.Size(309, 20)
        Me.TextBox_data5.TabIndex = 10
        '
        'TextBox_title5
        '
        Me.TextBox_title5.Location = New System.Drawing.Point(110, 11)
        Me.TextBox_title5.Name = "TextBox_title5"
        Me.TextBox_title5.Size = New System.Drawing.Size(309, 20)
        Me.TextBox_title5.TabIndex = 9
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(74, 40)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(33, 13)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Data:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(74, 14)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(30, 13)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Title:"
        '
        'Label_def5
        '
        Me.Label_def5.AutoSize = True
        Me.Label_def5.Location = New System.Drawing.Point(6, 18)
        Me.Label_def5.Name = "Label_def5"
        Me.Label_def5.Size = New System.Drawing.Size(47, 13)
        Me.Label_def5.TabIndex = 0
        Me.Label_def5.Text = "Default?"
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(20, 37)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox5.TabIndex = 0
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'Button_Save
        '
        Me.Button_Save.BackColor = System.Drawing.Color.RoyalBlue
        Me.Button_Save.ForeColor = System.Drawing.Color.White
        Me.Button_Save.Location = New System.Drawing.Point(262, 450)
        Me.Button_Save.Name = "Button_Save"
        Me.Button_Save.Size = New System.Drawing.Size(75, 23)
        Me.Button_Save.TabIndex = 11
        Me.Button_Save.Text = "Save"
        Me.Button_Save.UseVisualStyleBackColor = False
        '
        'Button_Cancel
        '
        Me.Button_Cancel.BackColor = System.Drawing.Color.RoyalBlue
        Me.Button_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button_Cancel.ForeColor = System.Drawing.Color.White
        Me.Button_Cancel.Location = New System.Drawing.Point(349, 449)
        Me.Button_Cancel.Name = "Button_Cancel"
        Me.Button_Cancel.Size = New System.Drawing.Size(75, 23)
        Me.Button_Cancel.TabIndex = 12
        Me.Button_Cancel.Text = "Cancel"
        Me.Button_Cancel.UseVisualStyleBackColor = False
        '
        'EntryFields
        '
        Me.AcceptButton = Me.Button_Save
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.Button_Cancel
        Me.ClientSize = New System.Drawing.Size(437, 479)
        Me.Controls.Add(Me.Button_Cancel)
        Me.Controls.Add(Me.Button_Save)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "EntryFields"
        Me.Text = "Data-Entry"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label_def1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_title1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox_data1 As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_data2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_title2 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label_def2 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_data3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_title3 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label_def3 As System.Windows.Forms.Label
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_data4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_title4 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label_def4 As System.Windows.Forms.Label
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_data5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_title5 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label_def5 As System.Windows.Forms.Label
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents Button_Save As System.Windows.Forms.Button
    Friend WithEvents Button_Cancel As System.Windows.Forms.Button

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Button_addCustomer = New System.Windows.Forms.Button()
        Me.Button_fields = New System.Windows.Forms.Button()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox_version = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox_serial = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox_model = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox_comment = New System.Windows.Forms.TextBox()
        Me.Button_saveReport = New System.Windows.Forms.Button()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Customer:"
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(80, 12)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(260, 21)
        Me.ComboBox1.TabIndex = 0
        '
        'Button_addCustomer
        '
        Me.Button_addCustomer.Location = New System.Drawing.Point(350, 10)
        Me.Button_addCustomer.Name = "Button_addCustomer"
        Me.Button_addCustomer.Size = New System.Drawing.Size(100, 23)
        Me.Button_addCustomer.TabIndex = 1
        Me.Button_addCustomer.Text = "Add Customer"
        '
        'Button_fields
        '
        Me.Button_fields.Location = New System.Drawing.Point(512, 10)
        Me.Button_fields.Name = "Button_fields"
        Me.Button_fields.Size = New System.Drawing.Size(100, 23)
        Me.Button_fields.TabIndex = 2
        Me.Button_fields.Text = "Data-Entry..."
        '
        'DataGridView2
        '
        Me.DataGridView2.Location = New System.Drawing.Point(12, 45)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(600, 200)
        Me.DataGridView2.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 263)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Version:"
        '
        'TextBox_version
        '
        Me.TextBox_version.Location = New System.Drawing.Point(80, 260)
        Me.TextBox_version.Name = "TextBox_version"
        Me.TextBox_version.Size = New System.Drawing.Size(260, 20)
        Me.TextBox_version.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 289)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Serial:"
        '
        'TextBox_serial
        '
        Me.TextBox_serial.Location = New System.Drawing.Point(80, 286)
        Me.TextBox_serial.Name = "TextBox_serial"
        Me.TextBox_serial.Size = New System.Drawing.Size(260, 20)
        Me.TextBox_serial.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 315)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Model:"
        '
        'TextBox_model
        '
        Me.TextBox_model.Location = New System.Drawing.Point(80, 312)
        Me.TextBox_model.Name = "TextBox_model"
        Me.TextBox_model.Size = New System.Drawing.Size(260, 20)
        Me.TextBox_model.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 341)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Comment:"
        '
        'TextBox_comment
        '
        Me.TextBox_comment.Location = New System.Drawing.Point(80, 338)
        Me.TextBox_comment.Name = "TextBox_comment"
        Me.TextBox_comment.Size = New System.Drawing.Size(260, 20)
        Me.TextBox_comment.TabIndex = 7
        '
        'Button_saveReport
        '
        Me.Button_saveReport.Location = New System.Drawing.Point(350, 336)
        Me.Button_saveReport.Name = "Button_saveReport"
        Me.Button_saveReport.Size = New System.Drawing.Size(100, 23)
        Me.Button_saveReport.TabIndex = 8
        Me.Button_saveReport.Text = "Save Report"
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 372)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Button_addCustomer)
        Me.Controls.Add(Me.Button_fields)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox_version)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox_serial)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox_model)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBox_comment)
        Me.Controls.Add(Me.Button_saveReport)
        Me.Name = "MainForm"
        Me.Text = "PCFEA"
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button_addCustomer As System.Windows.Forms.Button
    Friend WithEvents Button_fields As System.Windows.Forms.Button
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox_version As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox_serial As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox_model As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox_comment As System.Windows.Forms.TextBox
    Friend WithEvents Button_saveReport As System.Windows.Forms.Button

End Class

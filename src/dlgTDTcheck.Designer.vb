<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgTDTcheck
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
        Me.Button1 = New System.Windows.Forms.Button
        Me.tb_pid = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cb_tot = New System.Windows.Forms.CheckBox
        Me.cb_tdt = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.tb_end = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.tb_start = New System.Windows.Forms.TextBox
        Me.cb_preamble = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(215, 245)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'tb_pid
        '
        Me.tb_pid.Location = New System.Drawing.Point(136, 15)
        Me.tb_pid.MaxLength = 32
        Me.tb_pid.Name = "tb_pid"
        Me.tb_pid.Size = New System.Drawing.Size(100, 20)
        Me.tb_pid.TabIndex = 0
        Me.tb_pid.Text = "20"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cb_tot)
        Me.GroupBox1.Controls.Add(Me.cb_tdt)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.tb_pid)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 98)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(278, 90)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "TS filter"
        '
        'cb_tot
        '
        Me.cb_tot.AutoSize = True
        Me.cb_tot.Checked = True
        Me.cb_tot.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cb_tot.Location = New System.Drawing.Point(136, 64)
        Me.cb_tot.Name = "cb_tot"
        Me.cb_tot.Size = New System.Drawing.Size(91, 17)
        Me.cb_tot.TabIndex = 2
        Me.cb_tot.Text = "TOT (id 0x73)"
        Me.cb_tot.UseVisualStyleBackColor = True
        '
        'cb_tdt
        '
        Me.cb_tdt.AutoSize = True
        Me.cb_tdt.Checked = True
        Me.cb_tdt.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cb_tdt.Location = New System.Drawing.Point(136, 41)
        Me.cb_tdt.Name = "cb_tdt"
        Me.cb_tdt.Size = New System.Drawing.Size(91, 17)
        Me.cb_tdt.TabIndex = 1
        Me.cb_tdt.Text = "TDT (id 0x70)"
        Me.cb_tdt.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(53, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "TDT/TOT PID"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.tb_end)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.tb_start)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(279, 80)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Range"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(68, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "End packet"
        '
        'tb_end
        '
        Me.tb_end.Location = New System.Drawing.Point(136, 45)
        Me.tb_end.MaxLength = 32
        Me.tb_end.Name = "tb_end"
        Me.tb_end.Size = New System.Drawing.Size(100, 20)
        Me.tb_end.TabIndex = 1
        Me.tb_end.Text = "1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(65, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Start packet"
        '
        'tb_start
        '
        Me.tb_start.Location = New System.Drawing.Point(136, 19)
        Me.tb_start.MaxLength = 32
        Me.tb_start.Name = "tb_start"
        Me.tb_start.Size = New System.Drawing.Size(100, 20)
        Me.tb_start.TabIndex = 0
        Me.tb_start.Text = "1"
        '
        'cb_preamble
        '
        Me.cb_preamble.AutoSize = True
        Me.cb_preamble.Location = New System.Drawing.Point(10, 19)
        Me.cb_preamble.Name = "cb_preamble"
        Me.cb_preamble.Size = New System.Drawing.Size(225, 17)
        Me.cb_preamble.TabIndex = 0
        Me.cb_preamble.Text = "include additional info preamble in CSV file"
        Me.cb_preamble.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.cb_preamble)
        Me.GroupBox3.Location = New System.Drawing.Point(13, 194)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(278, 45)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Options"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(133, 245)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Cancel"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'dlgTDTcheck
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(302, 277)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "dlgTDTcheck"
        Me.Text = "Export TDT/TOT"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents tb_pid As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tb_end As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tb_start As System.Windows.Forms.TextBox
    Friend WithEvents cb_preamble As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents cb_tot As System.Windows.Forms.CheckBox
    Friend WithEvents cb_tdt As System.Windows.Forms.CheckBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class

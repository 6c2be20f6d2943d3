<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Base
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Base))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PB_staty = New System.Windows.Forms.PictureBox()
        Me.PB_priroda = New System.Windows.Forms.PictureBox()
        Me.PB_konf = New System.Windows.Forms.PictureBox()
        Me.PB_hosp = New System.Windows.Forms.PictureBox()
        Me.PB_obyv = New System.Windows.Forms.PictureBox()
        Me.PB_help = New System.Windows.Forms.PictureBox()
        Me.PB_test = New System.Windows.Forms.PictureBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer6 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.PB_staty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_priroda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_konf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_hosp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_obyv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_help, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_test, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(1037, 540)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(150, 46)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Zpět"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'PB_staty
        '
        Me.PB_staty.Image = My.Resources.Resource1.Button_staty
        Me.PB_staty.Location = New System.Drawing.Point(10, 374)
        Me.PB_staty.Name = "PB_staty"
        Me.PB_staty.Size = New System.Drawing.Size(193, 212)
        Me.PB_staty.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PB_staty.TabIndex = 1
        Me.PB_staty.TabStop = False
        '
        'PB_priroda
        '
        Me.PB_priroda.Image = My.Resources.Resource1.Button_priroda
        Me.PB_priroda.Location = New System.Drawing.Point(213, 374)
        Me.PB_priroda.Name = "PB_priroda"
        Me.PB_priroda.Size = New System.Drawing.Size(193, 212)
        Me.PB_priroda.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PB_priroda.TabIndex = 2
        Me.PB_priroda.TabStop = False
        '
        'PB_konf
        '
        Me.PB_konf.Image = My.Resources.Resource1.Button_konflikty
        Me.PB_konf.Location = New System.Drawing.Point(416, 374)
        Me.PB_konf.Name = "PB_konf"
        Me.PB_konf.Size = New System.Drawing.Size(193, 212)
        Me.PB_konf.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PB_konf.TabIndex = 3
        Me.PB_konf.TabStop = False
        '
        'PB_hosp
        '
        Me.PB_hosp.Image = My.Resources.Resource1.Button_hospodarstvi
        Me.PB_hosp.Location = New System.Drawing.Point(619, 374)
        Me.PB_hosp.Name = "PB_hosp"
        Me.PB_hosp.Size = New System.Drawing.Size(193, 212)
        Me.PB_hosp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PB_hosp.TabIndex = 4
        Me.PB_hosp.TabStop = False
        '
        'PB_obyv
        '
        Me.PB_obyv.Image = My.Resources.Resource1.Button_obyvatelstvo
        Me.PB_obyv.Location = New System.Drawing.Point(822, 374)
        Me.PB_obyv.Name = "PB_obyv"
        Me.PB_obyv.Size = New System.Drawing.Size(193, 212)
        Me.PB_obyv.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PB_obyv.TabIndex = 5
        Me.PB_obyv.TabStop = False
        '
        'PB_help
        '
        Me.PB_help.Image = My.Resources.Resource1.Button_help
        Me.PB_help.Location = New System.Drawing.Point(958, 0)
        Me.PB_help.Name = "PB_help"
        Me.PB_help.Size = New System.Drawing.Size(66, 65)
        Me.PB_help.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PB_help.TabIndex = 6
        Me.PB_help.TabStop = False
        '
        'PB_test
        '
        Me.PB_test.Image = My.Resources.Resource1.Button_test
        Me.PB_test.Location = New System.Drawing.Point(24, 0)
        Me.PB_test.Name = "PB_test"
        Me.PB_test.Size = New System.Drawing.Size(191, 324)
        Me.PB_test.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PB_test.TabIndex = 7
        Me.PB_test.TabStop = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(1037, 488)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(150, 46)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "Použité zdroje"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 200
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 200
        '
        'Timer3
        '
        Me.Timer3.Enabled = True
        Me.Timer3.Interval = 200
        '
        'Timer4
        '
        Me.Timer4.Enabled = True
        Me.Timer4.Interval = 200
        '
        'Timer5
        '
        Me.Timer5.Enabled = True
        Me.Timer5.Interval = 200
        '
        'Timer6
        '
        Me.Timer6.Enabled = True
        Me.Timer6.Interval = 200
        '
        'Base
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resource1.Base_design_back
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(1156, 598)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.PB_test)
        Me.Controls.Add(Me.PB_help)
        Me.Controls.Add(Me.PB_obyv)
        Me.Controls.Add(Me.PB_hosp)
        Me.Controls.Add(Me.PB_konf)
        Me.Controls.Add(Me.PB_priroda)
        Me.Controls.Add(Me.PB_staty)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Base"
        Me.Text = "Blízký východ"
        CType(Me.PB_staty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_priroda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_konf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_hosp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_obyv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_help, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_test, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PB_staty As System.Windows.Forms.PictureBox
    Friend WithEvents PB_priroda As System.Windows.Forms.PictureBox
    Friend WithEvents PB_konf As System.Windows.Forms.PictureBox
    Friend WithEvents PB_hosp As System.Windows.Forms.PictureBox
    Friend WithEvents PB_obyv As System.Windows.Forms.PictureBox
    Friend WithEvents PB_help As System.Windows.Forms.PictureBox
    Friend WithEvents PB_test As System.Windows.Forms.PictureBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents Timer6 As System.Windows.Forms.Timer

End Class

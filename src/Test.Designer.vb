<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Test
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Test))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.L_sec = New System.Windows.Forms.Label()
        Me.L_min = New System.Windows.Forms.Label()
        Me.Dash = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.L_spravne = New System.Windows.Forms.Label()
        Me.L_spatne = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Ans1 = New System.Windows.Forms.Button()
        Me.Ans2 = New System.Windows.Forms.Button()
        Me.Ans3 = New System.Windows.Forms.Button()
        Me.PB1 = New System.Windows.Forms.PictureBox()
        CType(Me.PB1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(485, 400)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 37)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Konec"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'L_sec
        '
        Me.L_sec.AutoSize = True
        Me.L_sec.BackColor = System.Drawing.Color.Transparent
        Me.L_sec.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.L_sec.Location = New System.Drawing.Point(73, 9)
        Me.L_sec.Name = "L_sec"
        Me.L_sec.Size = New System.Drawing.Size(46, 31)
        Me.L_sec.TabIndex = 1
        Me.L_sec.Text = "00"
        '
        'L_min
        '
        Me.L_min.AutoSize = True
        Me.L_min.BackColor = System.Drawing.Color.Transparent
        Me.L_min.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.L_min.Location = New System.Drawing.Point(4, 9)
        Me.L_min.Name = "L_min"
        Me.L_min.Size = New System.Drawing.Size(46, 31)
        Me.L_min.TabIndex = 2
        Me.L_min.Text = "00"
        '
        'Dash
        '
        Me.Dash.AutoSize = True
        Me.Dash.BackColor = System.Drawing.Color.Transparent
        Me.Dash.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Dash.Location = New System.Drawing.Point(50, 9)
        Me.Dash.Name = "Dash"
        Me.Dash.Size = New System.Drawing.Size(23, 31)
        Me.Dash.TabIndex = 3
        Me.Dash.Text = ":"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(12, 400)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 24)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Správně:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(169, 400)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(81, 24)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Špatně:"
        '
        'L_spravne
        '
        Me.L_spravne.AutoSize = True
        Me.L_spravne.BackColor = System.Drawing.Color.Transparent
        Me.L_spravne.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.L_spravne.ForeColor = System.Drawing.Color.Black
        Me.L_spravne.Location = New System.Drawing.Point(112, 400)
        Me.L_spravne.Name = "L_spravne"
        Me.L_spravne.Size = New System.Drawing.Size(21, 24)
        Me.L_spravne.TabIndex = 6
        Me.L_spravne.Text = "0"
        '
        'L_spatne
        '
        Me.L_spatne.AutoSize = True
        Me.L_spatne.BackColor = System.Drawing.Color.Transparent
        Me.L_spatne.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.L_spatne.ForeColor = System.Drawing.Color.Black
        Me.L_spatne.Location = New System.Drawing.Point(257, 400)
        Me.L_spatne.Name = "L_spatne"
        Me.L_spatne.Size = New System.Drawing.Size(21, 24)
        Me.L_spatne.TabIndex = 7
        Me.L_spatne.Text = "0"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(379, 400)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 37)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "Start"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.Color.Beige
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(10, 92)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(291, 247)
        Me.RichTextBox1.TabIndex = 9
        Me.RichTextBox1.Text = ""
        '
        'Ans1
        '
        Me.Ans1.Location = New System.Drawing.Point(10, 345)
        Me.Ans1.Name = "Ans1"
        Me.Ans1.Size = New System.Drawing.Size(170, 40)
        Me.Ans1.TabIndex = 10
        Me.Ans1.Text = "X"
        Me.Ans1.UseVisualStyleBackColor = True
        '
        'Ans2
        '
        Me.Ans2.Location = New System.Drawing.Point(212, 345)
        Me.Ans2.Name = "Ans2"
        Me.Ans2.Size = New System.Drawing.Size(170, 40)
        Me.Ans2.TabIndex = 11
        Me.Ans2.Text = "X"
        Me.Ans2.UseVisualStyleBackColor = True
        '
        'Ans3
        '
        Me.Ans3.Location = New System.Drawing.Point(414, 345)
        Me.Ans3.Name = "Ans3"
        Me.Ans3.Size = New System.Drawing.Size(170, 40)
        Me.Ans3.TabIndex = 12
        Me.Ans3.Text = "X"
        Me.Ans3.UseVisualStyleBackColor = True
        '
        'PB1
        '
        Me.PB1.BackColor = System.Drawing.Color.Transparent
        Me.PB1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB1.Location = New System.Drawing.Point(307, 92)
        Me.PB1.Name = "PB1"
        Me.PB1.Size = New System.Drawing.Size(277, 247)
        Me.PB1.TabIndex = 13
        Me.PB1.TabStop = False
        '
        'Test
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resource1.FormTest
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(597, 449)
        Me.Controls.Add(Me.PB1)
        Me.Controls.Add(Me.Ans3)
        Me.Controls.Add(Me.Ans2)
        Me.Controls.Add(Me.Ans1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.L_spatne)
        Me.Controls.Add(Me.L_spravne)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Dash)
        Me.Controls.Add(Me.L_min)
        Me.Controls.Add(Me.L_sec)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Test"
        Me.Text = "Blízký východ - test"
        CType(Me.PB1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents L_sec As System.Windows.Forms.Label
    Friend WithEvents L_min As System.Windows.Forms.Label
    Friend WithEvents Dash As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents L_spravne As System.Windows.Forms.Label
    Friend WithEvents L_spatne As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Ans1 As System.Windows.Forms.Button
    Friend WithEvents Ans2 As System.Windows.Forms.Button
    Friend WithEvents Ans3 As System.Windows.Forms.Button
    Friend WithEvents PB1 As System.Windows.Forms.PictureBox
End Class

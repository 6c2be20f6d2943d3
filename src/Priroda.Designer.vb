<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Priroda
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Priroda))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.B_prev = New System.Windows.Forms.Button()
        Me.B_next = New System.Windows.Forms.Button()
        Me.RTB1 = New System.Windows.Forms.RichTextBox()
        Me.PB1 = New System.Windows.Forms.PictureBox()
        Me.RB_Akaba = New System.Windows.Forms.RadioButton()
        Me.RB_ropa_Kirkuk = New System.Windows.Forms.RadioButton()
        Me.RB_ropa_Majnoon = New System.Windows.Forms.RadioButton()
        Me.RB_ropa_Ghawar = New System.Windows.Forms.RadioButton()
        Me.RB_ropa_Marun = New System.Windows.Forms.RadioButton()
        Me.RB_more = New System.Windows.Forms.RadioButton()
        Me.RB_golan = New System.Windows.Forms.RadioButton()
        Me.RB_pamu = New System.Windows.Forms.RadioButton()
        Me.RB_Katrina = New System.Windows.Forms.RadioButton()
        Me.RB_katt = New System.Windows.Forms.RadioButton()
        Me.RB_jubail = New System.Windows.Forms.RadioButton()
        Me.RB_Rabigh = New System.Windows.Forms.RadioButton()
        CType(Me.PB1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(881, 540)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(130, 46)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Zpět do menu"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'B_prev
        '
        Me.B_prev.Location = New System.Drawing.Point(745, 488)
        Me.B_prev.Name = "B_prev"
        Me.B_prev.Size = New System.Drawing.Size(130, 46)
        Me.B_prev.TabIndex = 1
        Me.B_prev.Text = "<"
        Me.B_prev.UseVisualStyleBackColor = True
        '
        'B_next
        '
        Me.B_next.Location = New System.Drawing.Point(881, 488)
        Me.B_next.Name = "B_next"
        Me.B_next.Size = New System.Drawing.Size(130, 46)
        Me.B_next.TabIndex = 2
        Me.B_next.Text = ">"
        Me.B_next.UseVisualStyleBackColor = True
        '
        'RTB1
        '
        Me.RTB1.BackColor = System.Drawing.Color.Beige
        Me.RTB1.Location = New System.Drawing.Point(12, 83)
        Me.RTB1.Name = "RTB1"
        Me.RTB1.Size = New System.Drawing.Size(709, 503)
        Me.RTB1.TabIndex = 3
        Me.RTB1.Text = ""
        '
        'PB1
        '
        Me.PB1.BackColor = System.Drawing.Color.Transparent
        Me.PB1.BackgroundImage = My.Resources.Resource1.Saudi_Arabia_Topo
        Me.PB1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB1.Location = New System.Drawing.Point(745, 60)
        Me.PB1.Name = "PB1"
        Me.PB1.Size = New System.Drawing.Size(266, 422)
        Me.PB1.TabIndex = 4
        Me.PB1.TabStop = False
        '
        'RB_Akaba
        '
        Me.RB_Akaba.AutoSize = True
        Me.RB_Akaba.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.RB_Akaba.Location = New System.Drawing.Point(767, 60)
        Me.RB_Akaba.Name = "RB_Akaba"
        Me.RB_Akaba.Size = New System.Drawing.Size(14, 13)
        Me.RB_Akaba.TabIndex = 5
        Me.RB_Akaba.TabStop = True
        Me.RB_Akaba.UseVisualStyleBackColor = False
        Me.RB_Akaba.Visible = False
        '
        'RB_ropa_Kirkuk
        '
        Me.RB_ropa_Kirkuk.AutoSize = True
        Me.RB_ropa_Kirkuk.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.RB_ropa_Kirkuk.Location = New System.Drawing.Point(811, 60)
        Me.RB_ropa_Kirkuk.Name = "RB_ropa_Kirkuk"
        Me.RB_ropa_Kirkuk.Size = New System.Drawing.Size(14, 13)
        Me.RB_ropa_Kirkuk.TabIndex = 6
        Me.RB_ropa_Kirkuk.TabStop = True
        Me.RB_ropa_Kirkuk.UseVisualStyleBackColor = False
        Me.RB_ropa_Kirkuk.Visible = False
        '
        'RB_ropa_Majnoon
        '
        Me.RB_ropa_Majnoon.AutoSize = True
        Me.RB_ropa_Majnoon.BackColor = System.Drawing.Color.White
        Me.RB_ropa_Majnoon.Location = New System.Drawing.Point(831, 60)
        Me.RB_ropa_Majnoon.Name = "RB_ropa_Majnoon"
        Me.RB_ropa_Majnoon.Size = New System.Drawing.Size(14, 13)
        Me.RB_ropa_Majnoon.TabIndex = 7
        Me.RB_ropa_Majnoon.TabStop = True
        Me.RB_ropa_Majnoon.UseVisualStyleBackColor = False
        Me.RB_ropa_Majnoon.Visible = False
        '
        'RB_ropa_Ghawar
        '
        Me.RB_ropa_Ghawar.AutoSize = True
        Me.RB_ropa_Ghawar.BackColor = System.Drawing.Color.White
        Me.RB_ropa_Ghawar.Location = New System.Drawing.Point(871, 60)
        Me.RB_ropa_Ghawar.Name = "RB_ropa_Ghawar"
        Me.RB_ropa_Ghawar.Size = New System.Drawing.Size(14, 13)
        Me.RB_ropa_Ghawar.TabIndex = 8
        Me.RB_ropa_Ghawar.TabStop = True
        Me.RB_ropa_Ghawar.UseVisualStyleBackColor = False
        Me.RB_ropa_Ghawar.Visible = False
        '
        'RB_ropa_Marun
        '
        Me.RB_ropa_Marun.AutoSize = True
        Me.RB_ropa_Marun.BackColor = System.Drawing.Color.LightSalmon
        Me.RB_ropa_Marun.Location = New System.Drawing.Point(851, 60)
        Me.RB_ropa_Marun.Name = "RB_ropa_Marun"
        Me.RB_ropa_Marun.Size = New System.Drawing.Size(14, 13)
        Me.RB_ropa_Marun.TabIndex = 9
        Me.RB_ropa_Marun.TabStop = True
        Me.RB_ropa_Marun.UseVisualStyleBackColor = False
        Me.RB_ropa_Marun.Visible = False
        '
        'RB_more
        '
        Me.RB_more.AutoSize = True
        Me.RB_more.BackColor = System.Drawing.Color.PaleTurquoise
        Me.RB_more.Location = New System.Drawing.Point(745, 60)
        Me.RB_more.Name = "RB_more"
        Me.RB_more.Size = New System.Drawing.Size(14, 13)
        Me.RB_more.TabIndex = 10
        Me.RB_more.TabStop = True
        Me.RB_more.UseVisualStyleBackColor = False
        Me.RB_more.Visible = False
        '
        'RB_golan
        '
        Me.RB_golan.AutoSize = True
        Me.RB_golan.BackColor = System.Drawing.Color.PaleTurquoise
        Me.RB_golan.Location = New System.Drawing.Point(745, 79)
        Me.RB_golan.Name = "RB_golan"
        Me.RB_golan.Size = New System.Drawing.Size(14, 13)
        Me.RB_golan.TabIndex = 11
        Me.RB_golan.TabStop = True
        Me.RB_golan.UseVisualStyleBackColor = False
        Me.RB_golan.Visible = False
        '
        'RB_pamu
        '
        Me.RB_pamu.AutoSize = True
        Me.RB_pamu.BackColor = System.Drawing.Color.LightSteelBlue
        Me.RB_pamu.Location = New System.Drawing.Point(904, 60)
        Me.RB_pamu.Name = "RB_pamu"
        Me.RB_pamu.Size = New System.Drawing.Size(14, 13)
        Me.RB_pamu.TabIndex = 12
        Me.RB_pamu.TabStop = True
        Me.RB_pamu.UseVisualStyleBackColor = False
        Me.RB_pamu.Visible = False
        '
        'RB_Katrina
        '
        Me.RB_Katrina.AutoSize = True
        Me.RB_Katrina.BackColor = System.Drawing.Color.Peru
        Me.RB_Katrina.Location = New System.Drawing.Point(924, 83)
        Me.RB_Katrina.Name = "RB_Katrina"
        Me.RB_Katrina.Size = New System.Drawing.Size(14, 13)
        Me.RB_Katrina.TabIndex = 13
        Me.RB_Katrina.TabStop = True
        Me.RB_Katrina.UseVisualStyleBackColor = False
        Me.RB_Katrina.Visible = False
        '
        'RB_katt
        '
        Me.RB_katt.AutoSize = True
        Me.RB_katt.BackColor = System.Drawing.Color.LemonChiffon
        Me.RB_katt.Location = New System.Drawing.Point(924, 60)
        Me.RB_katt.Name = "RB_katt"
        Me.RB_katt.Size = New System.Drawing.Size(14, 13)
        Me.RB_katt.TabIndex = 14
        Me.RB_katt.TabStop = True
        Me.RB_katt.UseVisualStyleBackColor = False
        Me.RB_katt.Visible = False
        '
        'RB_jubail
        '
        Me.RB_jubail.AutoSize = True
        Me.RB_jubail.BackColor = System.Drawing.Color.Peru
        Me.RB_jubail.Location = New System.Drawing.Point(906, 206)
        Me.RB_jubail.Name = "RB_jubail"
        Me.RB_jubail.Size = New System.Drawing.Size(14, 13)
        Me.RB_jubail.TabIndex = 15
        Me.RB_jubail.TabStop = True
        Me.RB_jubail.UseVisualStyleBackColor = False
        Me.RB_jubail.Visible = False
        '
        'RB_Rabigh
        '
        Me.RB_Rabigh.AutoSize = True
        Me.RB_Rabigh.BackColor = System.Drawing.Color.Peru
        Me.RB_Rabigh.Location = New System.Drawing.Point(793, 267)
        Me.RB_Rabigh.Name = "RB_Rabigh"
        Me.RB_Rabigh.Size = New System.Drawing.Size(14, 13)
        Me.RB_Rabigh.TabIndex = 16
        Me.RB_Rabigh.TabStop = True
        Me.RB_Rabigh.UseVisualStyleBackColor = False
        Me.RB_Rabigh.Visible = False
        '
        'Priroda
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resource1.Priroda_design
        Me.ClientSize = New System.Drawing.Size(1023, 598)
        Me.Controls.Add(Me.RB_Rabigh)
        Me.Controls.Add(Me.RB_jubail)
        Me.Controls.Add(Me.RB_katt)
        Me.Controls.Add(Me.RB_Katrina)
        Me.Controls.Add(Me.RB_pamu)
        Me.Controls.Add(Me.RB_golan)
        Me.Controls.Add(Me.RB_more)
        Me.Controls.Add(Me.RB_ropa_Marun)
        Me.Controls.Add(Me.RB_ropa_Ghawar)
        Me.Controls.Add(Me.RB_ropa_Majnoon)
        Me.Controls.Add(Me.RB_ropa_Kirkuk)
        Me.Controls.Add(Me.RB_Akaba)
        Me.Controls.Add(Me.PB1)
        Me.Controls.Add(Me.RTB1)
        Me.Controls.Add(Me.B_next)
        Me.Controls.Add(Me.B_prev)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Priroda"
        Me.Text = "Blízký východ - přírodní poměry"
        CType(Me.PB1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents B_prev As System.Windows.Forms.Button
    Friend WithEvents B_next As System.Windows.Forms.Button
    Friend WithEvents RTB1 As System.Windows.Forms.RichTextBox
    Friend WithEvents PB1 As System.Windows.Forms.PictureBox
    Friend WithEvents RB_Akaba As System.Windows.Forms.RadioButton
    Friend WithEvents RB_ropa_Kirkuk As System.Windows.Forms.RadioButton
    Friend WithEvents RB_ropa_Majnoon As System.Windows.Forms.RadioButton
    Friend WithEvents RB_ropa_Ghawar As System.Windows.Forms.RadioButton
    Friend WithEvents RB_ropa_Marun As System.Windows.Forms.RadioButton
    Friend WithEvents RB_more As System.Windows.Forms.RadioButton
    Friend WithEvents RB_golan As System.Windows.Forms.RadioButton
    Friend WithEvents RB_pamu As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Katrina As System.Windows.Forms.RadioButton
    Friend WithEvents RB_katt As System.Windows.Forms.RadioButton
    Friend WithEvents RB_jubail As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Rabigh As System.Windows.Forms.RadioButton
End Class

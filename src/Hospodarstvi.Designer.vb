<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Hospodarstvi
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Hospodarstvi))
        Me.PB1 = New System.Windows.Forms.PictureBox()
        Me.RTB1 = New System.Windows.Forms.RichTextBox()
        Me.B_next = New System.Windows.Forms.Button()
        Me.B_prev = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.RB_opium = New System.Windows.Forms.RadioButton()
        Me.RB_negev = New System.Windows.Forms.RadioButton()
        CType(Me.PB1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PB1
        '
        Me.PB1.BackColor = System.Drawing.Color.Transparent
        Me.PB1.BackgroundImage = My.Resources.Resource1.Mrtve_more_01
        Me.PB1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB1.Location = New System.Drawing.Point(745, 60)
        Me.PB1.Name = "PB1"
        Me.PB1.Size = New System.Drawing.Size(266, 422)
        Me.PB1.TabIndex = 9
        Me.PB1.TabStop = False
        '
        'RTB1
        '
        Me.RTB1.BackColor = System.Drawing.Color.Beige
        Me.RTB1.Location = New System.Drawing.Point(12, 83)
        Me.RTB1.Name = "RTB1"
        Me.RTB1.Size = New System.Drawing.Size(709, 503)
        Me.RTB1.TabIndex = 8
        Me.RTB1.Text = ""
        '
        'B_next
        '
        Me.B_next.Location = New System.Drawing.Point(881, 488)
        Me.B_next.Name = "B_next"
        Me.B_next.Size = New System.Drawing.Size(130, 46)
        Me.B_next.TabIndex = 7
        Me.B_next.Text = ">"
        Me.B_next.UseVisualStyleBackColor = True
        '
        'B_prev
        '
        Me.B_prev.Location = New System.Drawing.Point(745, 488)
        Me.B_prev.Name = "B_prev"
        Me.B_prev.Size = New System.Drawing.Size(130, 46)
        Me.B_prev.TabIndex = 6
        Me.B_prev.Text = "<"
        Me.B_prev.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(881, 540)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(130, 46)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Zpět do menu"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'RB_opium
        '
        Me.RB_opium.AutoSize = True
        Me.RB_opium.BackColor = System.Drawing.Color.PeachPuff
        Me.RB_opium.Location = New System.Drawing.Point(745, 60)
        Me.RB_opium.Name = "RB_opium"
        Me.RB_opium.Size = New System.Drawing.Size(14, 13)
        Me.RB_opium.TabIndex = 10
        Me.RB_opium.TabStop = True
        Me.RB_opium.UseVisualStyleBackColor = False
        Me.RB_opium.Visible = False
        '
        'RB_negev
        '
        Me.RB_negev.AutoSize = True
        Me.RB_negev.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RB_negev.Location = New System.Drawing.Point(865, 404)
        Me.RB_negev.Name = "RB_negev"
        Me.RB_negev.Size = New System.Drawing.Size(14, 13)
        Me.RB_negev.TabIndex = 11
        Me.RB_negev.TabStop = True
        Me.RB_negev.UseVisualStyleBackColor = False
        Me.RB_negev.Visible = False
        '
        'Hospodarstvi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resource1.Priroda_design
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(1023, 598)
        Me.Controls.Add(Me.RB_negev)
        Me.Controls.Add(Me.RB_opium)
        Me.Controls.Add(Me.PB1)
        Me.Controls.Add(Me.RTB1)
        Me.Controls.Add(Me.B_next)
        Me.Controls.Add(Me.B_prev)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Hospodarstvi"
        Me.Text = "Blízký východ - hospodářství"
        CType(Me.PB1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PB1 As System.Windows.Forms.PictureBox
    Friend WithEvents RTB1 As System.Windows.Forms.RichTextBox
    Friend WithEvents B_next As System.Windows.Forms.Button
    Friend WithEvents B_prev As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents RB_opium As System.Windows.Forms.RadioButton
    Friend WithEvents RB_negev As System.Windows.Forms.RadioButton
End Class

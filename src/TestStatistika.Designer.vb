<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TestStatistika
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TestStatistika))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.L_pocet = New System.Windows.Forms.Label()
        Me.L_spravne = New System.Windows.Forms.Label()
        Me.L_spatne = New System.Windows.Forms.Label()
        Me.L_uspech = New System.Windows.Forms.Label()
        Me.L_hodnoceni = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(28, 65)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(156, 25)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Počet otázek:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(78, 104)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(106, 25)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Správně:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(91, 143)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(93, 25)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Špatně:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(54, 182)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(130, 25)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Úspěšnost:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(53, 221)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(131, 25)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Hodnocení:"
        '
        'L_pocet
        '
        Me.L_pocet.AutoSize = True
        Me.L_pocet.BackColor = System.Drawing.Color.Transparent
        Me.L_pocet.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.L_pocet.Location = New System.Drawing.Point(211, 65)
        Me.L_pocet.Name = "L_pocet"
        Me.L_pocet.Size = New System.Drawing.Size(36, 25)
        Me.L_pocet.TabIndex = 5
        Me.L_pocet.Text = "00"
        '
        'L_spravne
        '
        Me.L_spravne.AutoSize = True
        Me.L_spravne.BackColor = System.Drawing.Color.Transparent
        Me.L_spravne.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.L_spravne.Location = New System.Drawing.Point(211, 104)
        Me.L_spravne.Name = "L_spravne"
        Me.L_spravne.Size = New System.Drawing.Size(36, 25)
        Me.L_spravne.TabIndex = 6
        Me.L_spravne.Text = "00"
        '
        'L_spatne
        '
        Me.L_spatne.AutoSize = True
        Me.L_spatne.BackColor = System.Drawing.Color.Transparent
        Me.L_spatne.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.L_spatne.Location = New System.Drawing.Point(211, 143)
        Me.L_spatne.Name = "L_spatne"
        Me.L_spatne.Size = New System.Drawing.Size(36, 25)
        Me.L_spatne.TabIndex = 7
        Me.L_spatne.Text = "00"
        '
        'L_uspech
        '
        Me.L_uspech.AutoSize = True
        Me.L_uspech.BackColor = System.Drawing.Color.Transparent
        Me.L_uspech.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.L_uspech.Location = New System.Drawing.Point(211, 182)
        Me.L_uspech.Name = "L_uspech"
        Me.L_uspech.Size = New System.Drawing.Size(49, 25)
        Me.L_uspech.TabIndex = 8
        Me.L_uspech.Text = "0 %"
        '
        'L_hodnoceni
        '
        Me.L_hodnoceni.AutoSize = True
        Me.L_hodnoceni.BackColor = System.Drawing.Color.Transparent
        Me.L_hodnoceni.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.L_hodnoceni.Location = New System.Drawing.Point(211, 221)
        Me.L_hodnoceni.Name = "L_hodnoceni"
        Me.L_hodnoceni.Size = New System.Drawing.Size(71, 25)
        Me.L_hodnoceni.TabIndex = 9
        Me.L_hodnoceni.Text = "žádné"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(308, 248)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TestStatistika
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(400, 287)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.L_hodnoceni)
        Me.Controls.Add(Me.L_uspech)
        Me.Controls.Add(Me.L_spatne)
        Me.Controls.Add(Me.L_spravne)
        Me.Controls.Add(Me.L_pocet)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "TestStatistika"
        Me.Text = "Statistika testu"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents L_pocet As System.Windows.Forms.Label
    Friend WithEvents L_spravne As System.Windows.Forms.Label
    Friend WithEvents L_spatne As System.Windows.Forms.Label
    Friend WithEvents L_uspech As System.Windows.Forms.Label
    Friend WithEvents L_hodnoceni As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class

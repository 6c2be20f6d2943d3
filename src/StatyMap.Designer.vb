<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StatyMap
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StatyMap))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.RTB1 = New System.Windows.Forms.RichTextBox()
        Me.RB_Sahara = New System.Windows.Forms.RadioButton()
        Me.RB_Maroko = New System.Windows.Forms.RadioButton()
        Me.RB_Mauritanie = New System.Windows.Forms.RadioButton()
        Me.RB_Alzirsko = New System.Windows.Forms.RadioButton()
        Me.RB_Tunisko = New System.Windows.Forms.RadioButton()
        Me.RB_Libye = New System.Windows.Forms.RadioButton()
        Me.RB_Egypt = New System.Windows.Forms.RadioButton()
        Me.RB_Sudan = New System.Windows.Forms.RadioButton()
        Me.RB_JizniSudan = New System.Windows.Forms.RadioButton()
        Me.RB_Jemen = New System.Windows.Forms.RadioButton()
        Me.RB_SA = New System.Windows.Forms.RadioButton()
        Me.RB_SAE = New System.Windows.Forms.RadioButton()
        Me.RB_Katar = New System.Windows.Forms.RadioButton()
        Me.RB_Bahrajn = New System.Windows.Forms.RadioButton()
        Me.RB_Kuvajt = New System.Windows.Forms.RadioButton()
        Me.RB_Izrael = New System.Windows.Forms.RadioButton()
        Me.RB_Libanon = New System.Windows.Forms.RadioButton()
        Me.RB_Jordansko = New System.Windows.Forms.RadioButton()
        Me.RB_Syrie = New System.Windows.Forms.RadioButton()
        Me.RB_Irak = New System.Windows.Forms.RadioButton()
        Me.RB_Turecko = New System.Windows.Forms.RadioButton()
        Me.RB_Iran = New System.Windows.Forms.RadioButton()
        Me.RB_Afghanistan = New System.Windows.Forms.RadioButton()
        Me.RB_Kypr = New System.Windows.Forms.RadioButton()
        Me.RB_Oman = New System.Windows.Forms.RadioButton()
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
        'RTB1
        '
        Me.RTB1.BackColor = System.Drawing.Color.Beige
        Me.RTB1.Location = New System.Drawing.Point(745, 60)
        Me.RTB1.Name = "RTB1"
        Me.RTB1.Size = New System.Drawing.Size(266, 474)
        Me.RTB1.TabIndex = 1
        Me.RTB1.Text = ""
        '
        'RB_Sahara
        '
        Me.RB_Sahara.AutoSize = True
        Me.RB_Sahara.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.RB_Sahara.Location = New System.Drawing.Point(40, 279)
        Me.RB_Sahara.Name = "RB_Sahara"
        Me.RB_Sahara.Size = New System.Drawing.Size(104, 17)
        Me.RB_Sahara.TabIndex = 2
        Me.RB_Sahara.TabStop = True
        Me.RB_Sahara.Text = "Západní Sahara"
        Me.RB_Sahara.UseVisualStyleBackColor = False
        '
        'RB_Maroko
        '
        Me.RB_Maroko.AutoSize = True
        Me.RB_Maroko.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.RB_Maroko.Location = New System.Drawing.Point(100, 174)
        Me.RB_Maroko.Name = "RB_Maroko"
        Me.RB_Maroko.Size = New System.Drawing.Size(56, 17)
        Me.RB_Maroko.TabIndex = 3
        Me.RB_Maroko.TabStop = True
        Me.RB_Maroko.Text = "Maroko"
        Me.RB_Maroko.UseVisualStyleBackColor = False
        '
        'RB_Mauritanie
        '
        Me.RB_Mauritanie.AutoSize = True
        Me.RB_Mauritanie.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.RB_Mauritanie.Location = New System.Drawing.Point(60, 342)
        Me.RB_Mauritanie.Name = "RB_Mauritanie"
        Me.RB_Mauritanie.Size = New System.Drawing.Size(80, 17)
        Me.RB_Mauritanie.TabIndex = 4
        Me.RB_Mauritanie.TabStop = True
        Me.RB_Mauritanie.Text = "Mauritánie"
        Me.RB_Mauritanie.UseVisualStyleBackColor = False
        '
        'RB_Alzirsko
        '
        Me.RB_Alzirsko.AutoSize = True
        Me.RB_Alzirsko.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.RB_Alzirsko.Location = New System.Drawing.Point(168, 230)
        Me.RB_Alzirsko.Name = "RB_Alzirsko"
        Me.RB_Alzirsko.Size = New System.Drawing.Size(68, 17)
        Me.RB_Alzirsko.TabIndex = 5
        Me.RB_Alzirsko.TabStop = True
        Me.RB_Alzirsko.Text = "Alžírsko"
        Me.RB_Alzirsko.UseVisualStyleBackColor = False
        '
        'RB_Tunisko
        '
        Me.RB_Tunisko.AutoSize = True
        Me.RB_Tunisko.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.RB_Tunisko.Location = New System.Drawing.Point(215, 146)
        Me.RB_Tunisko.Name = "RB_Tunisko"
        Me.RB_Tunisko.Size = New System.Drawing.Size(62, 17)
        Me.RB_Tunisko.TabIndex = 6
        Me.RB_Tunisko.TabStop = True
        Me.RB_Tunisko.Text = "Tunisko"
        Me.RB_Tunisko.UseVisualStyleBackColor = False
        '
        'RB_Libye
        '
        Me.RB_Libye.AutoSize = True
        Me.RB_Libye.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.RB_Libye.Location = New System.Drawing.Point(272, 244)
        Me.RB_Libye.Name = "RB_Libye"
        Me.RB_Libye.Size = New System.Drawing.Size(50, 17)
        Me.RB_Libye.TabIndex = 7
        Me.RB_Libye.TabStop = True
        Me.RB_Libye.Text = "Libye"
        Me.RB_Libye.UseVisualStyleBackColor = False
        '
        'RB_Egypt
        '
        Me.RB_Egypt.AutoSize = True
        Me.RB_Egypt.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.RB_Egypt.Location = New System.Drawing.Point(360, 251)
        Me.RB_Egypt.Name = "RB_Egypt"
        Me.RB_Egypt.Size = New System.Drawing.Size(50, 17)
        Me.RB_Egypt.TabIndex = 8
        Me.RB_Egypt.TabStop = True
        Me.RB_Egypt.Text = "Egypt"
        Me.RB_Egypt.UseVisualStyleBackColor = False
        '
        'RB_Sudan
        '
        Me.RB_Sudan.AutoSize = True
        Me.RB_Sudan.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.RB_Sudan.Location = New System.Drawing.Point(360, 405)
        Me.RB_Sudan.Name = "RB_Sudan"
        Me.RB_Sudan.Size = New System.Drawing.Size(50, 17)
        Me.RB_Sudan.TabIndex = 9
        Me.RB_Sudan.TabStop = True
        Me.RB_Sudan.Text = "Súdán"
        Me.RB_Sudan.UseVisualStyleBackColor = False
        '
        'RB_JizniSudan
        '
        Me.RB_JizniSudan.AutoSize = True
        Me.RB_JizniSudan.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.RB_JizniSudan.Location = New System.Drawing.Point(360, 517)
        Me.RB_JizniSudan.Name = "RB_JizniSudan"
        Me.RB_JizniSudan.Size = New System.Drawing.Size(86, 17)
        Me.RB_JizniSudan.TabIndex = 10
        Me.RB_JizniSudan.TabStop = True
        Me.RB_JizniSudan.Text = "Jižní Súdán"
        Me.RB_JizniSudan.UseVisualStyleBackColor = False
        '
        'RB_Jemen
        '
        Me.RB_Jemen.AutoSize = True
        Me.RB_Jemen.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.RB_Jemen.Location = New System.Drawing.Point(492, 405)
        Me.RB_Jemen.Name = "RB_Jemen"
        Me.RB_Jemen.Size = New System.Drawing.Size(50, 17)
        Me.RB_Jemen.TabIndex = 11
        Me.RB_Jemen.TabStop = True
        Me.RB_Jemen.Text = "Jemen"
        Me.RB_Jemen.UseVisualStyleBackColor = False
        '
        'RB_SA
        '
        Me.RB_SA.AutoSize = True
        Me.RB_SA.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.RB_SA.Location = New System.Drawing.Point(440, 300)
        Me.RB_SA.Name = "RB_SA"
        Me.RB_SA.Size = New System.Drawing.Size(104, 17)
        Me.RB_SA.TabIndex = 12
        Me.RB_SA.TabStop = True
        Me.RB_SA.Text = "Saúdská Arábie"
        Me.RB_SA.UseVisualStyleBackColor = False
        '
        'RB_SAE
        '
        Me.RB_SAE.AutoSize = True
        Me.RB_SAE.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.RB_SAE.Location = New System.Drawing.Point(545, 292)
        Me.RB_SAE.Name = "RB_SAE"
        Me.RB_SAE.Size = New System.Drawing.Size(158, 17)
        Me.RB_SAE.TabIndex = 13
        Me.RB_SAE.TabStop = True
        Me.RB_SAE.Text = "Spojené arabské emiráty"
        Me.RB_SAE.UseVisualStyleBackColor = False
        '
        'RB_Katar
        '
        Me.RB_Katar.AutoSize = True
        Me.RB_Katar.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.RB_Katar.Location = New System.Drawing.Point(522, 264)
        Me.RB_Katar.Name = "RB_Katar"
        Me.RB_Katar.Size = New System.Drawing.Size(50, 17)
        Me.RB_Katar.TabIndex = 14
        Me.RB_Katar.TabStop = True
        Me.RB_Katar.Text = "Katar"
        Me.RB_Katar.UseVisualStyleBackColor = False
        '
        'RB_Bahrajn
        '
        Me.RB_Bahrajn.AutoSize = True
        Me.RB_Bahrajn.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.RB_Bahrajn.Location = New System.Drawing.Point(512, 240)
        Me.RB_Bahrajn.Name = "RB_Bahrajn"
        Me.RB_Bahrajn.Size = New System.Drawing.Size(62, 17)
        Me.RB_Bahrajn.TabIndex = 15
        Me.RB_Bahrajn.TabStop = True
        Me.RB_Bahrajn.Text = "Bahrajn"
        Me.RB_Bahrajn.UseVisualStyleBackColor = False
        '
        'RB_Kuvajt
        '
        Me.RB_Kuvajt.AutoSize = True
        Me.RB_Kuvajt.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.RB_Kuvajt.Location = New System.Drawing.Point(500, 214)
        Me.RB_Kuvajt.Name = "RB_Kuvajt"
        Me.RB_Kuvajt.Size = New System.Drawing.Size(56, 17)
        Me.RB_Kuvajt.TabIndex = 16
        Me.RB_Kuvajt.TabStop = True
        Me.RB_Kuvajt.Text = "Kuvajt"
        Me.RB_Kuvajt.UseVisualStyleBackColor = False
        '
        'RB_Izrael
        '
        Me.RB_Izrael.AutoSize = True
        Me.RB_Izrael.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.RB_Izrael.Location = New System.Drawing.Point(385, 182)
        Me.RB_Izrael.Name = "RB_Izrael"
        Me.RB_Izrael.Size = New System.Drawing.Size(56, 17)
        Me.RB_Izrael.TabIndex = 17
        Me.RB_Izrael.TabStop = True
        Me.RB_Izrael.Text = "Izrael"
        Me.RB_Izrael.UseVisualStyleBackColor = False
        '
        'RB_Libanon
        '
        Me.RB_Libanon.AutoSize = True
        Me.RB_Libanon.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.RB_Libanon.Location = New System.Drawing.Point(400, 152)
        Me.RB_Libanon.Name = "RB_Libanon"
        Me.RB_Libanon.Size = New System.Drawing.Size(62, 17)
        Me.RB_Libanon.TabIndex = 18
        Me.RB_Libanon.TabStop = True
        Me.RB_Libanon.Text = "Libanon"
        Me.RB_Libanon.UseVisualStyleBackColor = False
        '
        'RB_Jordansko
        '
        Me.RB_Jordansko.AutoSize = True
        Me.RB_Jordansko.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.RB_Jordansko.Location = New System.Drawing.Point(410, 206)
        Me.RB_Jordansko.Name = "RB_Jordansko"
        Me.RB_Jordansko.Size = New System.Drawing.Size(74, 17)
        Me.RB_Jordansko.TabIndex = 19
        Me.RB_Jordansko.TabStop = True
        Me.RB_Jordansko.Text = "Jordánsko"
        Me.RB_Jordansko.UseVisualStyleBackColor = False
        '
        'RB_Syrie
        '
        Me.RB_Syrie.AutoSize = True
        Me.RB_Syrie.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.RB_Syrie.Location = New System.Drawing.Point(440, 120)
        Me.RB_Syrie.Name = "RB_Syrie"
        Me.RB_Syrie.Size = New System.Drawing.Size(50, 17)
        Me.RB_Syrie.TabIndex = 20
        Me.RB_Syrie.TabStop = True
        Me.RB_Syrie.Text = "Sýrie"
        Me.RB_Syrie.UseVisualStyleBackColor = False
        '
        'RB_Irak
        '
        Me.RB_Irak.AutoSize = True
        Me.RB_Irak.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.RB_Irak.Location = New System.Drawing.Point(485, 168)
        Me.RB_Irak.Name = "RB_Irak"
        Me.RB_Irak.Size = New System.Drawing.Size(44, 17)
        Me.RB_Irak.TabIndex = 21
        Me.RB_Irak.TabStop = True
        Me.RB_Irak.Text = "Irák"
        Me.RB_Irak.UseVisualStyleBackColor = False
        '
        'RB_Turecko
        '
        Me.RB_Turecko.AutoSize = True
        Me.RB_Turecko.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.RB_Turecko.Location = New System.Drawing.Point(402, 76)
        Me.RB_Turecko.Name = "RB_Turecko"
        Me.RB_Turecko.Size = New System.Drawing.Size(62, 17)
        Me.RB_Turecko.TabIndex = 22
        Me.RB_Turecko.TabStop = True
        Me.RB_Turecko.Text = "Turecko"
        Me.RB_Turecko.UseVisualStyleBackColor = False
        '
        'RB_Iran
        '
        Me.RB_Iran.AutoSize = True
        Me.RB_Iran.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.RB_Iran.Location = New System.Drawing.Point(560, 168)
        Me.RB_Iran.Name = "RB_Iran"
        Me.RB_Iran.Size = New System.Drawing.Size(44, 17)
        Me.RB_Iran.TabIndex = 23
        Me.RB_Iran.TabStop = True
        Me.RB_Iran.Text = "Írán"
        Me.RB_Iran.UseVisualStyleBackColor = False
        '
        'RB_Afghanistan
        '
        Me.RB_Afghanistan.AutoSize = True
        Me.RB_Afghanistan.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.RB_Afghanistan.Location = New System.Drawing.Point(626, 146)
        Me.RB_Afghanistan.Name = "RB_Afghanistan"
        Me.RB_Afghanistan.Size = New System.Drawing.Size(86, 17)
        Me.RB_Afghanistan.TabIndex = 24
        Me.RB_Afghanistan.TabStop = True
        Me.RB_Afghanistan.Text = "Afghánistán"
        Me.RB_Afghanistan.UseVisualStyleBackColor = False
        '
        'RB_Kypr
        '
        Me.RB_Kypr.AutoSize = True
        Me.RB_Kypr.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.RB_Kypr.Location = New System.Drawing.Point(340, 124)
        Me.RB_Kypr.Name = "RB_Kypr"
        Me.RB_Kypr.Size = New System.Drawing.Size(44, 17)
        Me.RB_Kypr.TabIndex = 25
        Me.RB_Kypr.TabStop = True
        Me.RB_Kypr.Text = "Kypr"
        Me.RB_Kypr.UseVisualStyleBackColor = False
        '
        'RB_Oman
        '
        Me.RB_Oman.AutoSize = True
        Me.RB_Oman.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.RB_Oman.Location = New System.Drawing.Point(590, 342)
        Me.RB_Oman.Name = "RB_Oman"
        Me.RB_Oman.Size = New System.Drawing.Size(44, 17)
        Me.RB_Oman.TabIndex = 26
        Me.RB_Oman.TabStop = True
        Me.RB_Oman.Text = "Omán"
        Me.RB_Oman.UseVisualStyleBackColor = False
        '
        'StatyMap
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resource1.FormStatyMap_design
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(1023, 598)
        Me.Controls.Add(Me.RB_Oman)
        Me.Controls.Add(Me.RB_Kypr)
        Me.Controls.Add(Me.RB_Afghanistan)
        Me.Controls.Add(Me.RB_Iran)
        Me.Controls.Add(Me.RB_Turecko)
        Me.Controls.Add(Me.RB_Irak)
        Me.Controls.Add(Me.RB_Syrie)
        Me.Controls.Add(Me.RB_Jordansko)
        Me.Controls.Add(Me.RB_Libanon)
        Me.Controls.Add(Me.RB_Izrael)
        Me.Controls.Add(Me.RB_Kuvajt)
        Me.Controls.Add(Me.RB_Bahrajn)
        Me.Controls.Add(Me.RB_Katar)
        Me.Controls.Add(Me.RB_SAE)
        Me.Controls.Add(Me.RB_SA)
        Me.Controls.Add(Me.RB_Jemen)
        Me.Controls.Add(Me.RB_JizniSudan)
        Me.Controls.Add(Me.RB_Sudan)
        Me.Controls.Add(Me.RB_Egypt)
        Me.Controls.Add(Me.RB_Libye)
        Me.Controls.Add(Me.RB_Tunisko)
        Me.Controls.Add(Me.RB_Alzirsko)
        Me.Controls.Add(Me.RB_Mauritanie)
        Me.Controls.Add(Me.RB_Maroko)
        Me.Controls.Add(Me.RB_Sahara)
        Me.Controls.Add(Me.RTB1)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "StatyMap"
        Me.Text = "Blízký východ - státy"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents RTB1 As System.Windows.Forms.RichTextBox
    Friend WithEvents RB_Sahara As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Maroko As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Mauritanie As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Alzirsko As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Tunisko As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Libye As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Egypt As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Sudan As System.Windows.Forms.RadioButton
    Friend WithEvents RB_JizniSudan As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Jemen As System.Windows.Forms.RadioButton
    Friend WithEvents RB_SA As System.Windows.Forms.RadioButton
    Friend WithEvents RB_SAE As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Katar As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Bahrajn As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Kuvajt As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Izrael As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Libanon As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Jordansko As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Syrie As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Irak As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Turecko As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Iran As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Afghanistan As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Kypr As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Oman As System.Windows.Forms.RadioButton
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Zdroje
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Zdroje))
        Me.RTB_zdroje = New System.Windows.Forms.RichTextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'RTB_zdroje
        '
        Me.RTB_zdroje.Location = New System.Drawing.Point(12, 118)
        Me.RTB_zdroje.Name = "RTB_zdroje"
        Me.RTB_zdroje.Size = New System.Drawing.Size(999, 416)
        Me.RTB_zdroje.TabIndex = 0
        Me.RTB_zdroje.Text = ""
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(861, 540)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(150, 46)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Zpět"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Zdroje
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resource1.FormZdroje_design
        Me.ClientSize = New System.Drawing.Size(1023, 598)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.RTB_zdroje)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Zdroje"
        Me.Text = "Blízký východ - použité zdroje"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RTB_zdroje As System.Windows.Forms.RichTextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class

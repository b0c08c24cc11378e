<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_main
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.BitdefenderForm1 = New MyLittleExeTimer.BitdefenderForm()
        Me.txt_url = New System.Windows.Forms.TextBox()
        Me.UsrCtrl_imacros1 = New MyLittleExeTimer.UsrCtrl_imacros()
        Me.UsrCtrl_xtra1 = New MyLittleExeTimer.UsrCtrl_xtra()
        Me.BitdefenderButton_settings = New MyLittleExeTimer.BitdefenderButton()
        Me.BitdefenderForm1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BitdefenderForm1
        '
        Me.BitdefenderForm1.BackColor = System.Drawing.Color.Fuchsia
        Me.BitdefenderForm1.Controls.Add(Me.txt_url)
        Me.BitdefenderForm1.Controls.Add(Me.UsrCtrl_imacros1)
        Me.BitdefenderForm1.Controls.Add(Me.UsrCtrl_xtra1)
        Me.BitdefenderForm1.Controls.Add(Me.BitdefenderButton_settings)
        Me.BitdefenderForm1.DisableControlboxClose = False
        Me.BitdefenderForm1.DisableControlboxMax = True
        Me.BitdefenderForm1.DisableControlboxMin = False
        Me.BitdefenderForm1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BitdefenderForm1.Location = New System.Drawing.Point(0, 0)
        Me.BitdefenderForm1.Name = "BitdefenderForm1"
        Me.BitdefenderForm1.Size = New System.Drawing.Size(770, 220)
        Me.BitdefenderForm1.TabIndex = 0
        Me.BitdefenderForm1.Text = "MyLittleExeTimer"
        '
        'txt_url
        '
        Me.txt_url.Location = New System.Drawing.Point(18, 39)
        Me.txt_url.Name = "txt_url"
        Me.txt_url.Size = New System.Drawing.Size(572, 20)
        Me.txt_url.TabIndex = 1
        '
        'UsrCtrl_imacros1
        '
        Me.UsrCtrl_imacros1.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.UsrCtrl_imacros1.Location = New System.Drawing.Point(18, 68)
        Me.UsrCtrl_imacros1.Name = "UsrCtrl_imacros1"
        Me.UsrCtrl_imacros1.Size = New System.Drawing.Size(572, 60)
        Me.UsrCtrl_imacros1.TabIndex = 2
        '
        'UsrCtrl_xtra1
        '
        Me.UsrCtrl_xtra1.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.UsrCtrl_xtra1.Location = New System.Drawing.Point(18, 134)
        Me.UsrCtrl_xtra1.Name = "UsrCtrl_xtra1"
        Me.UsrCtrl_xtra1.Size = New System.Drawing.Size(572, 69)
        Me.UsrCtrl_xtra1.TabIndex = 3
        '
        'BitdefenderButton_settings
        '
        Me.BitdefenderButton_settings.BackColor = System.Drawing.Color.Transparent
        Me.BitdefenderButton_settings.Location = New System.Drawing.Point(596, 39)
        Me.BitdefenderButton_settings.Name = "BitdefenderButton_settings"
        Me.BitdefenderButton_settings.Size = New System.Drawing.Size(159, 53)
        Me.BitdefenderButton_settings.TabIndex = 4
        Me.BitdefenderButton_settings.Text = "Einstellungen"
        '
        'frm_main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(770, 220)
        Me.Controls.Add(Me.BitdefenderForm1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frm_main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MyLittleExeTimer"
        Me.TransparencyKey = System.Drawing.Color.Fuchsia
        Me.BitdefenderForm1.ResumeLayout(False)
        Me.BitdefenderForm1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BitdefenderForm1 As BitdefenderForm
    Friend WithEvents txt_url As System.Windows.Forms.TextBox
    Friend WithEvents UsrCtrl_imacros1 As UsrCtrl_imacros
    Friend WithEvents UsrCtrl_xtra1 As UsrCtrl_xtra
    Friend WithEvents BitdefenderButton_settings As BitdefenderButton
End Class

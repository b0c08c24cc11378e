<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_settings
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
        Me.CheckBox_start_with_windows = New System.Windows.Forms.CheckBox()
        Me.GroupBox_einstellungen_Mail_empfaenger = New System.Windows.Forms.GroupBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TextBox_E_Mail_message = New System.Windows.Forms.TextBox()
        Me.txt_mail_adress = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.GroupBox_E_Mail_Konfig = New System.Windows.Forms.GroupBox()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.SmtpServer_ssl = New DevExpress.XtraEditors.CheckEdit()
        Me.ComboBox_mail_provider = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.SmtpServer_mail_address = New System.Windows.Forms.TextBox()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.SmtpServer_user = New System.Windows.Forms.TextBox()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.SmtpServer_displayname = New System.Windows.Forms.TextBox()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.SmtpServer_Host = New System.Windows.Forms.TextBox()
        Me.SmtpServer_Port = New System.Windows.Forms.TextBox()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.SmtpServer_password = New System.Windows.Forms.TextBox()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.BitdefenderButton_product_page = New MyLittleExeTimer.BitdefenderButton()
        Me.Button_save = New MyLittleExeTimer.BitdefenderButton()
        Me.LizenzFürPROVersionAktivieren = New MyLittleExeTimer.BitdefenderButton()
        Me.BitdefenderForm1 = New MyLittleExeTimer.BitdefenderForm()
        Me.Label_Programm_Lizenz = New System.Windows.Forms.Label()
        Me.GroupBox_einstellungen_Mail_empfaenger.SuspendLayout()
        Me.GroupBox_E_Mail_Konfig.SuspendLayout()
        CType(Me.SmtpServer_ssl.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBox_mail_provider.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BitdefenderForm1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CheckBox_start_with_windows
        '
        Me.CheckBox_start_with_windows.AutoSize = True
        Me.CheckBox_start_with_windows.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.CheckBox_start_with_windows.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CheckBox_start_with_windows.Location = New System.Drawing.Point(18, 39)
        Me.CheckBox_start_with_windows.Name = "CheckBox_start_with_windows"
        Me.CheckBox_start_with_windows.Size = New System.Drawing.Size(181, 17)
        Me.CheckBox_start_with_windows.TabIndex = 5
        Me.CheckBox_start_with_windows.Text = "mit Windows automatisch starten"
        Me.CheckBox_start_with_windows.UseVisualStyleBackColor = False
        '
        'GroupBox_einstellungen_Mail_empfaenger
        '
        Me.GroupBox_einstellungen_Mail_empfaenger.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.GroupBox_einstellungen_Mail_empfaenger.Controls.Add(Me.Label27)
        Me.GroupBox_einstellungen_Mail_empfaenger.Controls.Add(Me.TextBox_E_Mail_message)
        Me.GroupBox_einstellungen_Mail_empfaenger.Controls.Add(Me.txt_mail_adress)
        Me.GroupBox_einstellungen_Mail_empfaenger.Controls.Add(Me.Label32)
        Me.GroupBox_einstellungen_Mail_empfaenger.ForeColor = System.Drawing.Color.White
        Me.GroupBox_einstellungen_Mail_empfaenger.Location = New System.Drawing.Point(18, 62)
        Me.GroupBox_einstellungen_Mail_empfaenger.Name = "GroupBox_einstellungen_Mail_empfaenger"
        Me.GroupBox_einstellungen_Mail_empfaenger.Size = New System.Drawing.Size(529, 111)
        Me.GroupBox_einstellungen_Mail_empfaenger.TabIndex = 78
        Me.GroupBox_einstellungen_Mail_empfaenger.TabStop = False
        Me.GroupBox_einstellungen_Mail_empfaenger.Text = "E-Mail Kontakt Person bei Benachrichtigung (nur in PRO Version nutzbar)"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(9, 48)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(117, 13)
        Me.Label27.TabIndex = 75
        Me.Label27.Text = "Mitteilungstext in E-Mail"
        '
        'TextBox_E_Mail_message
        '
        Me.TextBox_E_Mail_message.Location = New System.Drawing.Point(145, 45)
        Me.TextBox_E_Mail_message.Multiline = True
        Me.TextBox_E_Mail_message.Name = "TextBox_E_Mail_message"
        Me.TextBox_E_Mail_message.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox_E_Mail_message.Size = New System.Drawing.Size(378, 54)
        Me.TextBox_E_Mail_message.TabIndex = 83
        '
        'txt_mail_adress
        '
        Me.txt_mail_adress.Location = New System.Drawing.Point(145, 19)
        Me.txt_mail_adress.Name = "txt_mail_adress"
        Me.txt_mail_adress.Size = New System.Drawing.Size(378, 20)
        Me.txt_mail_adress.TabIndex = 82
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(9, 22)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(80, 13)
        Me.Label32.TabIndex = 66
        Me.Label32.Text = "E-Mail Adresse:"
        '
        'GroupBox_E_Mail_Konfig
        '
        Me.GroupBox_E_Mail_Konfig.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.GroupBox_E_Mail_Konfig.Controls.Add(Me.LabelControl15)
        Me.GroupBox_E_Mail_Konfig.Controls.Add(Me.SmtpServer_ssl)
        Me.GroupBox_E_Mail_Konfig.Controls.Add(Me.ComboBox_mail_provider)
        Me.GroupBox_E_Mail_Konfig.Controls.Add(Me.LabelControl13)
        Me.GroupBox_E_Mail_Konfig.Controls.Add(Me.SmtpServer_mail_address)
        Me.GroupBox_E_Mail_Konfig.Controls.Add(Me.LabelControl8)
        Me.GroupBox_E_Mail_Konfig.Controls.Add(Me.SmtpServer_user)
        Me.GroupBox_E_Mail_Konfig.Controls.Add(Me.LabelControl9)
        Me.GroupBox_E_Mail_Konfig.Controls.Add(Me.SmtpServer_displayname)
        Me.GroupBox_E_Mail_Konfig.Controls.Add(Me.LabelControl10)
        Me.GroupBox_E_Mail_Konfig.Controls.Add(Me.SmtpServer_Host)
        Me.GroupBox_E_Mail_Konfig.Controls.Add(Me.SmtpServer_Port)
        Me.GroupBox_E_Mail_Konfig.Controls.Add(Me.LabelControl11)
        Me.GroupBox_E_Mail_Konfig.Controls.Add(Me.SmtpServer_password)
        Me.GroupBox_E_Mail_Konfig.Controls.Add(Me.LabelControl12)
        Me.GroupBox_E_Mail_Konfig.ForeColor = System.Drawing.Color.White
        Me.GroupBox_E_Mail_Konfig.Location = New System.Drawing.Point(18, 179)
        Me.GroupBox_E_Mail_Konfig.Name = "GroupBox_E_Mail_Konfig"
        Me.GroupBox_E_Mail_Konfig.Size = New System.Drawing.Size(529, 230)
        Me.GroupBox_E_Mail_Konfig.TabIndex = 80
        Me.GroupBox_E_Mail_Konfig.TabStop = False
        Me.GroupBox_E_Mail_Konfig.Text = "E-Mail Konfiguration (nur in PRO Version nutzbar)"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LabelControl15.Location = New System.Drawing.Point(63, 19)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(132, 13)
        Me.LabelControl15.TabIndex = 55
        Me.LabelControl15.Text = "Beispiele für E-Mail Provider"
        '
        'SmtpServer_ssl
        '
        Me.SmtpServer_ssl.Location = New System.Drawing.Point(269, 128)
        Me.SmtpServer_ssl.Name = "SmtpServer_ssl"
        Me.SmtpServer_ssl.Properties.Caption = "SSL Verbindung verwenden"
        Me.SmtpServer_ssl.Size = New System.Drawing.Size(152, 19)
        Me.SmtpServer_ssl.TabIndex = 53
        '
        'ComboBox_mail_provider
        '
        Me.ComboBox_mail_provider.EditValue = "Bitte wählen..."
        Me.ComboBox_mail_provider.Location = New System.Drawing.Point(211, 16)
        Me.ComboBox_mail_provider.Name = "ComboBox_mail_provider"
        Me.ComboBox_mail_provider.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBox_mail_provider.Properties.Items.AddRange(New Object() {"google", "1und1"})
        Me.ComboBox_mail_provider.Size = New System.Drawing.Size(210, 20)
        Me.ComboBox_mail_provider.TabIndex = 52
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LabelControl13.Location = New System.Drawing.Point(62, 54)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl13.TabIndex = 51
        Me.LabelControl13.Text = "E-Mail Adresse"
        '
        'SmtpServer_mail_address
        '
        Me.SmtpServer_mail_address.Location = New System.Drawing.Point(211, 54)
        Me.SmtpServer_mail_address.Name = "SmtpServer_mail_address"
        Me.SmtpServer_mail_address.Size = New System.Drawing.Size(209, 20)
        Me.SmtpServer_mail_address.TabIndex = 50
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LabelControl8.Location = New System.Drawing.Point(62, 157)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(76, 13)
        Me.LabelControl8.TabIndex = 48
        Me.LabelControl8.Text = "Absender Name"
        '
        'SmtpServer_user
        '
        Me.SmtpServer_user.Location = New System.Drawing.Point(212, 184)
        Me.SmtpServer_user.Name = "SmtpServer_user"
        Me.SmtpServer_user.Size = New System.Drawing.Size(209, 20)
        Me.SmtpServer_user.TabIndex = 43
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LabelControl9.Location = New System.Drawing.Point(62, 128)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(20, 13)
        Me.LabelControl9.TabIndex = 42
        Me.LabelControl9.Text = "Port"
        '
        'SmtpServer_displayname
        '
        Me.SmtpServer_displayname.Location = New System.Drawing.Point(211, 157)
        Me.SmtpServer_displayname.Name = "SmtpServer_displayname"
        Me.SmtpServer_displayname.Size = New System.Drawing.Size(209, 20)
        Me.SmtpServer_displayname.TabIndex = 47
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LabelControl10.Location = New System.Drawing.Point(63, 184)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(84, 13)
        Me.LabelControl10.TabIndex = 44
        Me.LabelControl10.Text = "Benutzerkennung"
        '
        'SmtpServer_Host
        '
        Me.SmtpServer_Host.Location = New System.Drawing.Point(211, 106)
        Me.SmtpServer_Host.Name = "SmtpServer_Host"
        Me.SmtpServer_Host.Size = New System.Drawing.Size(209, 20)
        Me.SmtpServer_Host.TabIndex = 39
        '
        'SmtpServer_Port
        '
        Me.SmtpServer_Port.Location = New System.Drawing.Point(212, 128)
        Me.SmtpServer_Port.Name = "SmtpServer_Port"
        Me.SmtpServer_Port.Size = New System.Drawing.Size(45, 20)
        Me.SmtpServer_Port.TabIndex = 41
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LabelControl11.Location = New System.Drawing.Point(63, 211)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl11.TabIndex = 46
        Me.LabelControl11.Text = "Passwort"
        '
        'SmtpServer_password
        '
        Me.SmtpServer_password.Location = New System.Drawing.Point(212, 211)
        Me.SmtpServer_password.Name = "SmtpServer_password"
        Me.SmtpServer_password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.SmtpServer_password.Size = New System.Drawing.Size(209, 20)
        Me.SmtpServer_password.TabIndex = 45
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LabelControl12.Location = New System.Drawing.Point(62, 106)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(98, 13)
        Me.LabelControl12.TabIndex = 40
        Me.LabelControl12.Text = "Postausgangsserver"
        '
        'BitdefenderButton_product_page
        '
        Me.BitdefenderButton_product_page.BackColor = System.Drawing.Color.Transparent
        Me.BitdefenderButton_product_page.Location = New System.Drawing.Point(585, 62)
        Me.BitdefenderButton_product_page.Name = "BitdefenderButton_product_page"
        Me.BitdefenderButton_product_page.Size = New System.Drawing.Size(159, 53)
        Me.BitdefenderButton_product_page.TabIndex = 81
        Me.BitdefenderButton_product_page.Text = "Produkt Seite"
        '
        'Button_save
        '
        Me.Button_save.BackColor = System.Drawing.Color.Transparent
        Me.Button_save.Location = New System.Drawing.Point(585, 350)
        Me.Button_save.Name = "Button_save"
        Me.Button_save.Size = New System.Drawing.Size(159, 53)
        Me.Button_save.TabIndex = 82
        Me.Button_save.Text = "Speichern"
        '
        'LizenzFürPROVersionAktivieren
        '
        Me.LizenzFürPROVersionAktivieren.BackColor = System.Drawing.Color.Transparent
        Me.LizenzFürPROVersionAktivieren.Location = New System.Drawing.Point(585, 110)
        Me.LizenzFürPROVersionAktivieren.Name = "LizenzFürPROVersionAktivieren"
        Me.LizenzFürPROVersionAktivieren.Size = New System.Drawing.Size(159, 53)
        Me.LizenzFürPROVersionAktivieren.TabIndex = 83
        Me.LizenzFürPROVersionAktivieren.Text = "Lizenzschlüssel eingeben"
        '
        'BitdefenderForm1
        '
        Me.BitdefenderForm1.BackColor = System.Drawing.Color.Fuchsia
        Me.BitdefenderForm1.Controls.Add(Me.Label_Programm_Lizenz)
        Me.BitdefenderForm1.Controls.Add(Me.CheckBox_start_with_windows)
        Me.BitdefenderForm1.Controls.Add(Me.Button_save)
        Me.BitdefenderForm1.Controls.Add(Me.LizenzFürPROVersionAktivieren)
        Me.BitdefenderForm1.Controls.Add(Me.GroupBox_einstellungen_Mail_empfaenger)
        Me.BitdefenderForm1.Controls.Add(Me.GroupBox_E_Mail_Konfig)
        Me.BitdefenderForm1.Controls.Add(Me.BitdefenderButton_product_page)
        Me.BitdefenderForm1.DisableControlboxClose = False
        Me.BitdefenderForm1.DisableControlboxMax = False
        Me.BitdefenderForm1.DisableControlboxMin = False
        Me.BitdefenderForm1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BitdefenderForm1.Location = New System.Drawing.Point(0, 0)
        Me.BitdefenderForm1.Name = "BitdefenderForm1"
        Me.BitdefenderForm1.Size = New System.Drawing.Size(791, 430)
        Me.BitdefenderForm1.TabIndex = 84
        Me.BitdefenderForm1.Text = "Einstellungen"
        '
        'Label_Programm_Lizenz
        '
        Me.Label_Programm_Lizenz.AutoSize = True
        Me.Label_Programm_Lizenz.Location = New System.Drawing.Point(650, 43)
        Me.Label_Programm_Lizenz.Name = "Label_Programm_Lizenz"
        Me.Label_Programm_Lizenz.Size = New System.Drawing.Size(115, 13)
        Me.Label_Programm_Lizenz.TabIndex = 85
        Me.Label_Programm_Lizenz.Text = "Nutzungsart: kostenlos"
        Me.Label_Programm_Lizenz.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frm_settings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(791, 430)
        Me.Controls.Add(Me.BitdefenderForm1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frm_settings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Einstellungen"
        Me.TopMost = True
        Me.TransparencyKey = System.Drawing.Color.Fuchsia
        Me.GroupBox_einstellungen_Mail_empfaenger.ResumeLayout(False)
        Me.GroupBox_einstellungen_Mail_empfaenger.PerformLayout()
        Me.GroupBox_E_Mail_Konfig.ResumeLayout(False)
        Me.GroupBox_E_Mail_Konfig.PerformLayout()
        CType(Me.SmtpServer_ssl.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBox_mail_provider.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BitdefenderForm1.ResumeLayout(False)
        Me.BitdefenderForm1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CheckBox_start_with_windows As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox_einstellungen_Mail_empfaenger As System.Windows.Forms.GroupBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TextBox_E_Mail_message As System.Windows.Forms.TextBox
    Friend WithEvents txt_mail_adress As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents GroupBox_E_Mail_Konfig As System.Windows.Forms.GroupBox
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SmtpServer_ssl As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ComboBox_mail_provider As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SmtpServer_mail_address As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SmtpServer_user As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SmtpServer_displayname As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SmtpServer_Host As System.Windows.Forms.TextBox
    Friend WithEvents SmtpServer_Port As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SmtpServer_password As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BitdefenderButton_product_page As BitdefenderButton
    Friend WithEvents Button_save As BitdefenderButton
    Friend WithEvents LizenzFürPROVersionAktivieren As BitdefenderButton
    Friend WithEvents BitdefenderForm1 As BitdefenderForm
    Friend WithEvents Label_Programm_Lizenz As System.Windows.Forms.Label
End Class

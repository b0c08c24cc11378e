''' <summary>
''' Settings window that copies stored user settings into its controls when it loads, and writes
''' them back to My.Settings when Save is pressed, then closes. Mail and SMTP fields are read and
''' written only when frm_main.App_Licence equals "PRO"; for other licences their group boxes are
''' disabled. The start-with-Windows choice is passed to Start_app_at_WinStartup.LoadOnStartup on
''' every toggle and again on save. Choosing a mail provider fills in the host, port and SSL fields.
''' </summary>
Public Class frm_settings
    Private Sub frm_settings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        load_settings()
    End Sub

    Private Sub load_settings()

        'Start mit Windows
        If My.Settings.CheckBox_start_with_windows = True Then
            ' Changing Checked here raises CheckedChanged when the stored value differs from the
            ' current state, so loading can itself call LoadOnStartup.
            CheckBox_start_with_windows.Checked = True
        Else
            CheckBox_start_with_windows.Checked = False
        End If

        'Bei Free-Version ausgrauen
        If Not frm_main.App_Licence = "PRO" Then
            GroupBox_einstellungen_Mail_empfaenger.Enabled = False
            GroupBox_E_Mail_Konfig.Enabled = False
            ' Free users leave here, so the mail fields stay empty; save_settings then leaves the
            ' stored mail settings as they are.
            Exit Sub
        End If

        'Ab hier nur Pro-Version
        LizenzFürPROVersionAktivieren.Text = "Lizenzschlüssel ändern"
        ' These texts are set only for PRO, so other licences keep the designer texts.
        Label_Programm_Lizenz.Text = "Nutzungsart: PRO Version"

        'E-Mail Einstellungen
        txt_mail_adress.Text = My.Settings.mail_adress
        TextBox_E_Mail_message.Text = My.Settings.E_Mail_message


        SmtpServer_mail_address.Text = My.Settings.SmtpServer_mail_address
        SmtpServer_Host.Text = My.Settings.SmtpServer_Host
        SmtpServer_Port.Text = My.Settings.SmtpServer_Port
        SmtpServer_ssl.EditValue = My.Settings.SmtpServer_ssl
        SmtpServer_displayname.Text = My.Settings.SmtpServer_displayname
        SmtpServer_user.Text = My.Settings.SmtpServer_user
        SmtpServer_password.Text = My.Settings.SmtpServer_password


    End Sub

    Private Sub save_settings()

        'Start Programm mit Windows
        My.Settings.CheckBox_start_with_windows = CheckBox_start_with_windows.Checked

        'E-Mail Einstellungen
        If frm_main.App_Licence = "PRO" Then
            ' This uses the same exact, case-sensitive "PRO" test as load_settings, so mail
            ' settings are written only when they were also loaded.
            My.Settings.mail_adress = txt_mail_adress.Text
            My.Settings.E_Mail_message = TextBox_E_Mail_message.Text


            My.Settings.SmtpServer_mail_address = SmtpServer_mail_address.Text
            My.Settings.SmtpServer_Host = SmtpServer_Host.Text
            My.Settings.SmtpServer_Port = SmtpServer_Port.Text
            ' EditValue is an Object, so CBool turns it back into the Boolean that load_settings
            ' put there.
            My.Settings.SmtpServer_ssl = CBool(SmtpServer_ssl.EditValue)
            My.Settings.SmtpServer_displayname = SmtpServer_displayname.Text
            My.Settings.SmtpServer_user = SmtpServer_user.Text
            My.Settings.SmtpServer_password = SmtpServer_password.Text
        End If

        'Flag für Start mit Windows setzen
        If CheckBox_start_with_windows.Checked = True Then
            ' This repeats what the CheckedChanged handler already did, so the saved checkbox
            ' state decides the final startup entry.
            Start_app_at_WinStartup.LoadOnStartup(True)
        Else
            Start_app_at_WinStartup.LoadOnStartup(False)

        End If

    End Sub
    Private Sub Button_save_Click_1(sender As Object, e As EventArgs) Handles Button_save.Click
        save_settings()

        Close()
    End Sub

    Private Sub ComboBox_mail_provider_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_mail_provider.SelectedIndexChanged
        'Daten von Google einsetzen
        If ComboBox_mail_provider.Text = "google" Then
            SmtpServer_Host.Text = "smtp.gmail.com"
            SmtpServer_Port.Text = "587"
            SmtpServer_ssl.EditValue = True

        End If
        'Daten von 1und1 einsetzen
        If ComboBox_mail_provider.Text = "1und1" Then
            SmtpServer_Host.Text = "smtp.1und1.de"
            SmtpServer_Port.Text = "25"
            SmtpServer_ssl.EditValue = True

        End If
    End Sub

    Private Sub CheckBox_start_with_windows_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_start_with_windows.CheckedChanged
        'Flag für Start mit Windows setzen
        If CheckBox_start_with_windows.Checked = True Then
            Start_app_at_WinStartup.LoadOnStartup(True)
        Else
            Start_app_at_WinStartup.LoadOnStartup(False)

        End If

    End Sub

    Private Sub BitdefenderButton_product_page_Click(sender As Object, e As EventArgs) Handles BitdefenderButton_product_page.Click
        open_browser_URL("Product_page")
    End Sub

    Private Sub LizenzFürPROVersionAktivieren_Click(sender As Object, e As EventArgs) Handles LizenzFürPROVersionAktivieren.Click
        ' The licence window opens modeless, so this form's licence texts change only when
        ' load_settings runs again.
        Licence_Manager.Show()
    End Sub

    Private Sub BitdefenderForm1_Click(sender As Object, e As EventArgs) Handles BitdefenderForm1.Click

    End Sub
End Class

Imports Microsoft.Win32
Imports MyLittleExeTimer.My

Public Class SettingsTests

    ''' <summary>
    ''' Opens the settings window through the main window's button and runs act in it; returns
    ''' once the window has closed.
    ''' </summary>
    Private Sub WithSettings(main As frm_main, act As Action(Of frm_settings))
        ' The handler is armed before the click because ShowDialog blocks until the dialog closes.
        ' act runs inside the dialog's message loop, and the window is then closed if act left it
        ' open, so PerformClick returns.
        OnDialog(Sub(dialog)
                     act(CType(dialog, frm_settings))
                     If dialog.Visible Then dialog.Close()
                 End Sub)
        main.BitdefenderButton_settings.PerformClick()
    End Sub

    <Fact>
    Public Sub SettingsShowTheFreeLicenceWithTheMailGroupsGreyed()
        WithSettings(StartMain(), Sub(settings)
                                      ' With App_Licence left at "FREE", both mail group boxes
                                      ' must come up disabled.
                                      Assert.Equal("Nutzungsart: kostenlos", settings.Label_Programm_Lizenz.Text)
                                      Assert.False(settings.GroupBox_einstellungen_Mail_empfaenger.Enabled)
                                      Assert.False(settings.GroupBox_E_Mail_Konfig.Enabled)
                                  End Sub)
    End Sub

    <Fact>
    Public Sub StartWithWindowsWritesAndRemovesTheRunValue()
        WithSettings(StartMain(), Sub(settings)
                                      ' Each change of the box is checked against the registry at
                                      ' once, before any save. Registry.GetValue returns Nothing
                                      ' once the value is gone.
                                      Dim run As String = "HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Run"
                                      settings.CheckBox_start_with_windows.Checked = True
                                      Assert.Equal(System.Windows.Forms.Application.ExecutablePath, Registry.GetValue(run, "MyLittleExeTimer", Nothing))
                                      settings.CheckBox_start_with_windows.Checked = False
                                      Assert.Null(Registry.GetValue(run, "MyLittleExeTimer", Nothing))
                                  End Sub)
    End Sub

    <Fact>
    Public Sub MailProviderFillsHostPortAndSslOnly()
        Dim main As frm_main = StartMain()
        ' PRO is set before the settings open, unlike the free case, where the mail groups come up
        ' disabled.
        main.App_Licence = "PRO"
        WithSettings(main, Sub(settings)
                               settings.SmtpServer_user.Text = "max"
                               settings.ComboBox_mail_provider.SelectedItem = "google"
                               ' Picking a provider must fill the host and port but leave the user
                               ' name typed before untouched.
                               Assert.Equal({"smtp.gmail.com", "587", "max"}, {settings.SmtpServer_Host.Text, settings.SmtpServer_Port.Text, settings.SmtpServer_user.Text})
                               Assert.True(CBool(settings.SmtpServer_ssl.EditValue))
                               ' SSL is switched off by hand first, so the next check shows that
                               ' choosing 1und1 turns it back on rather than keeping the last
                               ' value.
                               settings.SmtpServer_ssl.EditValue = False
                               settings.ComboBox_mail_provider.SelectedItem = "1und1"
                               Assert.Equal({"smtp.1und1.de", "25"}, {settings.SmtpServer_Host.Text, settings.SmtpServer_Port.Text})
                               Assert.True(CBool(settings.SmtpServer_ssl.EditValue))
                           End Sub)
    End Sub

    <Fact>
    Public Sub SaveWritesTheSettingsAndShowsThemAgain()
        Dim main As frm_main = StartMain()
        main.App_Licence = "PRO"
        WithSettings(main, Sub(settings)
                               settings.txt_mail_adress.Text = "kunde@example.com"
                               settings.SmtpServer_Port.Text = "2525"
                               settings.SmtpServer_ssl.EditValue = True
                               settings.Button_save.PerformClick()
                           End Sub)
        Assert.Equal("kunde@example.com", MySettings.Default.mail_adress)
        Assert.True(main.Enabled)
        ' The program saves on shutdown; a restarted program reads the settings anew.
        GetType(ApplicationServices.WindowsFormsApplicationBase).GetMethod("OnShutdown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(MyProject.Application, Nothing)
        Assert.Equal("kunde@example.com", New MySettings().mail_adress)
        ' The reopened window must show the PRO label and the saved values, including port 2525
        ' and SSL.
        WithSettings(main, Sub(settings)
                               Assert.Equal("Nutzungsart: PRO Version", settings.Label_Programm_Lizenz.Text)
                               Assert.Equal("kunde@example.com", settings.txt_mail_adress.Text)
                               Assert.Equal("2525", settings.SmtpServer_Port.Text)
                               Assert.True(CBool(settings.SmtpServer_ssl.EditValue))
                           End Sub)
    End Sub

    <Fact>
    Public Sub SaveAsFreeUserKeepsTheStoredMailSettings()
        ' These values stand for mail settings stored earlier. Saving as a free user must keep
        ' them while still storing the start-with-Windows choice.
        MySettings.Default.mail_adress = "kunde@example.com"
        MySettings.Default.SmtpServer_Host = "smtp.example.com"
        WithSettings(StartMain(), Sub(settings)
                                      settings.CheckBox_start_with_windows.Checked = True
                                      settings.Button_save.PerformClick()
                                  End Sub)
        Assert.True(MySettings.Default.CheckBox_start_with_windows)
        Assert.Equal("kunde@example.com", MySettings.Default.mail_adress)
        Assert.Equal("smtp.example.com", MySettings.Default.SmtpServer_Host)
    End Sub

    <Fact>
    Public Sub CloseBoxClosesWithoutSaving()
        MySettings.Default.SmtpServer_Host = "smtp.example.com"
        Dim main As frm_main = StartMain()
        main.App_Licence = "PRO"
        Dim closed_by_box As Boolean
        WithSettings(main, Sub(settings)
                               settings.SmtpServer_Host.Text = "smtp.changed.com"
                               ' A point 15 pixels in from the right at Y 15 lies in slot 0 of the
                               ' control box, which is the close box while it is enabled. For
                               ' Width 300 that is X 285, inside 270 to 296.
                               MouseDown(settings.BitdefenderForm1, settings.BitdefenderForm1.Width - 15, 15)
                               ' Visible is read here because WithSettings closes any window still
                               ' open after act.
                               closed_by_box = Not settings.Visible
                           End Sub)
        Assert.True(closed_by_box)
        ' The edited host must not reach MySettings, so closing by the box saves nothing.
        Assert.Equal("smtp.example.com", MySettings.Default.SmtpServer_Host)
    End Sub

    <Fact>
    Public Sub ProductPageOpensItsAddress()
        WithSettings(StartMain(), Sub(settings)
                                      ' The only message open_browser_URL shows is the one for a
                                      ' failed Process.Start, so the answered box is taken to be
                                      ' that one and must name the address.
                                      Answer("OK")
                                      settings.BitdefenderButton_product_page.PerformClick()
                                  End Sub)
        Assert.Contains(MySettings.Default.Product_page, LastMessage)
    End Sub

    <Fact>
    Public Sub LicenceServerRefusesTheKeyAndTheVersionStaysFree()
        Dim main As frm_main = StartMain()
        WithSettings(main, Sub(settings)
                               settings.LizenzFürPROVersionAktivieren.PerformClick()
                               ' Licence_Manager is read through its default instance, the one the
                               ' click showed.
                               Dim manager As Licence_Manager = MyProject.Forms.Licence_Manager
                               Assert.True(manager.Visible)
                               manager.TextBox_licence_key.Text = "ABCD-1234-EFGH"
                               Answer("OK")
                               ' The stub LicenceServer refuses every key, so the refusal box is
                               ' answered and App_Licence must stay "FREE".
                               manager.Button_activate.PerformClick()
                               manager.Close()
                           End Sub)
        Assert.Contains("nicht akzeptiert", LastMessage)
        Assert.Equal("FREE", main.App_Licence)
    End Sub

    <Fact>
    Public Sub LockWorkStationCallsUser32()
        ' user32.dll is found here, but holds no LockWorkStation outside Windows.
        Assert.Throws(Of EntryPointNotFoundException)(Sub() lock_workstation.LockWorkStation())
    End Sub
End Class

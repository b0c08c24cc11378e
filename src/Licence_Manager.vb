''' <summary>
''' Passes the typed key to LicenceServer.Activate; when accepted, it sets frm_main.App_Licence to
''' "PRO", tells the user and closes, otherwise it reports the refusal and stays open.
''' </summary>
Public Class Licence_Manager
    Private Sub Button_activate_Click(sender As Object, e As EventArgs) Handles Button_activate.Click
        'Schlüssel beim Lizenzserver freischalten
        If LicenceServer.Activate(TextBox_licence_key.Text) Then
            frm_main.App_Licence = "PRO"
            MsgBox("Die PRO Version ist freigeschaltet.", vbInformation, "")
            Close()
        Else
            MsgBox("Der Lizenzschlüssel wurde nicht akzeptiert.", vbExclamation, "")
        End If
    End Sub
End Class

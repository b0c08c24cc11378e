Public Class frm_main
    ''' <summary>
    ''' "PRO" once Licence_Manager has activated a key; any other value is the free version.
    ''' </summary>
    Public App_Licence As String = "FREE"

    Private Sub BitdefenderButton_settings_Click(sender As Object, e As EventArgs) Handles BitdefenderButton_settings.Click
        Using settings As New frm_settings
            settings.ShowDialog(Me)
        End Using
    End Sub
End Class

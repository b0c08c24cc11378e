Module Start_app_at_WinStartup
    ''' <summary>
    ''' True writes the program's path as value MyLittleExeTimer under the user's Run key, so that
    ''' Windows starts it; False removes that value.
    ''' </summary>
    Public Sub LoadOnStartup(ByVal start_with_windows As Boolean)
        Using run_key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Run")
            If start_with_windows Then
                run_key.SetValue("MyLittleExeTimer", Application.ExecutablePath)
            Else
                run_key.DeleteValue("MyLittleExeTimer", False)
            End If
        End Using
    End Sub
End Module

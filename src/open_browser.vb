Module open_browser
    ''' <summary>
    ''' Opens in the browser the address that the program keeps under url_name in My.Settings,
    ''' such as "Product_page".
    ''' </summary>
    Public Sub open_browser_URL(ByVal url_name As String)
        Dim url As String = CStr(My.Settings(url_name))
        Try
            Process.Start(url)
        Catch ex As Exception
            MsgBox("Die Seite " & url & " konnte nicht geöffnet werden: " & ex.Message, vbExclamation, "")
        End Try
    End Sub
End Module

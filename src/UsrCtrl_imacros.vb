''' <summary>
''' Lists the files of a macro folder under the user's Documents in a combo box and writes a run
''' address built from the selected file name into frm_main's URL text box. refresh_imacros_url is
''' the shared reload: it checks the folder, refills the list and selects either a given name or the
''' first entry. The load event runs it first, and a missing folder blanks imacros_path, which
''' change_iMacros_profile then treats as a reason to refuse. The new, duplicate, delete and rename
''' handlers act on the file named by the combo box text and then refresh, so the list and address
''' follow the disk.
''' </summary>
Public Class UsrCtrl_imacros
    ''' <summary>
    ''' Ends in a backslash so bare file names can be appended directly; it is set to empty when the
    ''' folder is missing.
    ''' </summary>
    Dim imacros_path As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\iMacros\Macros\"

    Private Sub refresh_imacros_url(Optional ByVal Combo_Text As String = "")
        Try
            'iMacros laufwerk suchen
            If Not IO.Directory.Exists(imacros_path) Or imacros_path = "" Then
                imacros_path = ""
                Dim msg As MsgBoxResult = MsgBox("Verzeichnis für iMacros (Firefox Plugin) existiert nicht. GGf. muss das Plugin zuerst installiert werden, um dessen Funktionen zu nutzen. Weitere Infos zum Plugin auf http://imacros.net/" & vbCr & vbCr & "Wollen Sie die Seite des Plugin Anbieter jetzt besuchen?", MsgBoxStyle.YesNo)
                If msg = MsgBoxResult.Yes Then
                    System.Diagnostics.Process.Start("http://imacros.net/")
                End If
                ' Returns before the list is touched, so the combo box and address keep whatever
                ' they held.
                Exit Sub
            Else
                GroupBox_imacros_options.Visible = True
            End If


            'Bei iMacros Suche wurde das Verzeichnis gefunden. Die ComboBox wird mit den Files aufgefüllt.

            Dim myDirectory As String = imacros_path
            ' Drops the trailing backslash except on a drive root of length 3 such as "C:\"; for
            ' example "...\Macros\" becomes "...\Macros".
            If myDirectory.EndsWith("\") And myDirectory.Length > 3 Then
                myDirectory = myDirectory.Substring(0, myDirectory.Length - 1)
            End If

            Dim myDir As New IO.DirectoryInfo(myDirectory)
            Dim myFiles() As IO.FileInfo
            ' With no search pattern, every file in the folder is listed, whatever its extension;
            ' subfolders are not.
            myFiles = myDir.GetFiles()

            ' Cleared before refilling so deleted or renamed files vanish; entries are bare names
            ' that the handlers append to imacros_path.
            ComboBox_list_imacros_profiles.Items.Clear()
            Dim myFile As IO.FileInfo
            For Each myFile In myFiles
                ComboBox_list_imacros_profiles.Items.Add(myFile.Name)
            Next

            'Zuletzt benutzter Eintrag wird wieder automatisch ausgewählt.
            If Combo_Text <> "" Then
                ' Selecting the item fires SelectedIndexChanged, which already writes the address
                ' from the combo text.
                ComboBox_list_imacros_profiles.SelectedItem = Combo_Text
                frm_main.txt_url.Text = "imacros://run/?m=" & Combo_Text
            Else
                ' On an empty folder the address is emptied, this throws and the Catch ends the
                ' refresh.
                frm_main.txt_url.Text = ""
                ComboBox_list_imacros_profiles.SelectedIndex = 0
                frm_main.txt_url.Text = "imacros://run/?m=" & ComboBox_list_imacros_profiles.Text
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Dispatches on "NEW", "DUPLICATE" or "DELETE"; any other action string does nothing.
    ''' </summary>
    Private Function change_iMacros_profile(ByVal action As String)
        ' Read before any dialog or refresh changes the combo box, so each branch acts on the file
        ' selected when the call began.
        Dim prev_combobox_text As String = ComboBox_list_imacros_profiles.Text
        'Neue Datei erstellen
        If imacros_path = "" Then
            MsgBox("iMacros Plugin für Firefox muss erst installiert sein und der Pfad für iMacro Dateien in Documents\iMacros\Macros\ existieren, um diese Funktion nutzen zu können.", vbOKOnly Or vbInformation, "")
            Exit Function
        End If

        'In der ComboBox muss etwas als Profilname ausgewählt sein.
        If action = "DUPLICATE" And prev_combobox_text = "" Then
            Exit Function
        End If


        If action = "NEW" Then
            Dim newfilename As String = InputBox("Bitte neuen Dateinamen angeben.", "Neues Profil erstellen", "NEUES_Profil")
            ' InputBox returns "" on cancel, which the check below catches; for example "Mein
            ' Profil" becomes "Mein_Profil.iim".
            newfilename = newfilename.Replace(" ", "_")
            If newfilename = "" Then
                Exit Function
            End If

            ' InStr matches ".iim" anywhere in the name, so "a.iim.txt" gets no suffix added.
            If InStr(newfilename, ".iim") = 0 Then
                newfilename = newfilename & ".iim"
            End If

            Dim string_data As String = ""

            Dim aWriter As IO.StreamWriter
            Dim encoding As System.Text.Encoding = System.Text.Encoding.GetEncoding("UTF-8")

            ' Append mode: an existing file of that name keeps its content and gets an empty line.
            ' A name that cannot be a file in the folder is refused with a message.
            Try
                aWriter = New IO.StreamWriter(imacros_path & newfilename, True, encoding)
                aWriter.WriteLine(string_data)
                aWriter.Close()

                ' Passing the new name makes the refresh select it and write its address.
                refresh_imacros_url(newfilename)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If

        'Datei wird dupliziert
        If action = "DUPLICATE" Then

            ' Unlike NEW, the typed name is used as is, with no space replacement or added suffix.
            Dim newfilename As String = InputBox("Um das aktuelle Profil zu duplizieren, bitte neuen Dateinamen angeben.", "Neues Profil erstellen", "Kopie_" & prev_combobox_text)
            If newfilename = "" Then
                Exit Function
            End If
            Try
                ' Fails if the target exists; the error is shown and the list is not refreshed.
                IO.File.Copy(imacros_path & prev_combobox_text, imacros_path & newfilename)
                refresh_imacros_url(newfilename)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

        If action = "DELETE" Then

            Try
                Dim delete_sicher As MsgBoxResult = MsgBox("Datei " & imacros_path & prev_combobox_text & " wirklich löschen???", MsgBoxStyle.YesNo, "Löschen des aktuellen iMacro Profils")
                If delete_sicher = MsgBoxResult.No Then
                    Exit Function
                Else
                    ' Refreshing without a name selects the first remaining file; with none left,
                    ' the refresh ends in its Catch.
                    System.IO.File.Delete(imacros_path & prev_combobox_text)
                    refresh_imacros_url()
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If

    End Function

    ''' <summary>
    ''' Runs the DUPLICATE branch, copying the selected file under a new name.
    ''' </summary>
    Private Sub Button_create_new_imacros_profile_Click(sender As Object, e As EventArgs) Handles Button_create_new_imacros_profile.Click
        change_iMacros_profile("DUPLICATE")
    End Sub

    ''' <summary>
    ''' Fires both on user choice and on selection made during a refresh, keeping the URL box in
    ''' step with the combo text.
    ''' </summary>
    Private Sub ComboBox_list_imacros_profiles_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_list_imacros_profiles.SelectedIndexChanged
        Try
            frm_main.txt_url.Text = "imacros://run/?m=" & ComboBox_list_imacros_profiles.Text
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button_imacro_edit_profile_Click(sender As Object, e As EventArgs) Handles Button_imacro_edit_profile.Click
        Try
            ' The path is quoted so spaces stay one argument; if this editor cannot start, the
            ' Catch shows a notice and opens Windows Notepad instead.
            Process.Start("notepad++", """" & imacros_path & ComboBox_list_imacros_profiles.Text & """")
        Catch ex As Exception
            MsgBox("Beim editieren wird die optimale Ansicht mit dem Notepad++ Editor erreicht. Der wurde nicht gefunden. Bitte ggf. noch installieren. Bis dahin wird Notepad von Windows verwendet.", vbInformation, "")
            Process.Start("notepad.exe", """" & imacros_path & ComboBox_list_imacros_profiles.Text & """")
        End Try

    End Sub

    ''' <summary>
    ''' Renames the selected file within the folder; RenameFile takes a bare new name, and the
    ''' refresh then selects the first file, not the renamed one.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        Dim iMacros_prev_name As String = ComboBox_list_imacros_profiles.Text
        Dim newfilename As String = InputBox("Um den Dateinamen des aktuellen Profils zu umzubenennen, bitte neuen Dateinamen angeben.", "Profil umbenennen", "Kopie_" & iMacros_prev_name)
        If newfilename = "" Then
            Exit Sub
        End If
        Try
            My.Computer.FileSystem.RenameFile(imacros_path & iMacros_prev_name, newfilename)
            refresh_imacros_url()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        change_iMacros_profile("NEW")
    End Sub

    Private Sub Button_delete_imacro_profile_Click(sender As Object, e As EventArgs) Handles Button_delete_imacro_profile.Click
        change_iMacros_profile("DELETE")
    End Sub

    ''' <summary>
    ''' First refresh when the control loads, so the missing-folder prompt appears here.
    ''' </summary>
    Private Sub UsrCtrl_imacros_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        refresh_imacros_url()
    End Sub
End Class

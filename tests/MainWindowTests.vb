Imports System.IO

''' <summary>
''' Each test starts a fresh main window over a rebuilt macro folder. Any dialog that a click opens
''' must be armed with Answer before the click, because the click blocks in that dialog's loop until
''' the timer answers it.
''' </summary>
Public Class MainWindowTests

    <Fact>
    Public Sub StartShowsTheMainWindowWithItsParts()
        Dim main As frm_main = StartMain("a.iim")
        Assert.True(main.txt_url.Visible)
        Assert.True(main.UsrCtrl_imacros1.Visible)
        Assert.Equal("BitdefenderButton1", main.UsrCtrl_xtra1.BitdefenderButton1.Text)
        Assert.Equal("Einstellungen", main.BitdefenderButton_settings.Text)
        Assert.Equal("FREE", main.App_Licence)
    End Sub

    <Fact>
    Public Sub LoadListsTheMacrosAndPicksTheFirst()
        Dim main As frm_main = StartMain("a.iim", "b.iim")
        Dim list As ComboBox = main.UsrCtrl_imacros1.ComboBox_list_imacros_profiles
        ' The items are sorted before comparing, so the order in which the files are listed does
        ' not matter. The URL check uses whichever item came up first.
        Assert.Equal({"a.iim", "b.iim"}, list.Items.Cast(Of String)().OrderBy(Function(s) s))
        Assert.Equal("imacros://run/?m=" & list.Text, main.txt_url.Text)
        Assert.True(main.UsrCtrl_imacros1.GroupBox_imacros_options.Visible)

        list.SelectedItem = "b.iim"
        Assert.Equal("imacros://run/?m=b.iim", main.txt_url.Text)
    End Sub

    <Fact>
    Public Sub WithoutMacroFolderTellsOfThePluginAndHidesTheOptions()
        Directory.Delete(Macros, True)
        ' The folder that StartMain made is deleted, so loading shows a message box. It is
        ' answered with Yes, and its text must carry the plugin's address.
        Answer("Yes")
        Dim main As frm_main = ShowMain()
        Assert.Contains("http://imacros.net/", LastMessage)
        Assert.False(main.UsrCtrl_imacros1.GroupBox_imacros_options.Visible)
        Assert.Equal("", main.txt_url.Text)
    End Sub

    <Fact>
    Public Sub NewMacroIsMadeListedAndSelected_CancelChangesNothing()
        Dim main As frm_main = StartMain("a.iim", "b.iim")
        Dim list As ComboBox = main.UsrCtrl_imacros1.ComboBox_list_imacros_profiles

        ' The expected name Mein_Test.iim shows the typed space turned into an underscore and the
        ' .iim ending added.
        Answer("OK", "Mein Test")
        main.UsrCtrl_imacros1.Button2.PerformClick()
        Assert.True(File.Exists(Path.Combine(Macros, "Mein_Test.iim")))
        Assert.Equal("Mein_Test.iim", list.Text)
        Assert.Equal("imacros://run/?m=Mein_Test.iim", main.txt_url.Text)

        ' Cancelling must create nothing: the folder still holds only a.iim, b.iim and
        ' Mein_Test.iim.
        Answer("Cancel")
        main.UsrCtrl_imacros1.Button2.PerformClick()
        Assert.Equal(3, Directory.GetFiles(Macros).Length)
        Assert.Equal("Mein_Test.iim", list.Text)

        ' A name with a slash is refused. then_answer arms the message box that follows the input
        ' box, and that box's text must name the folder part.
        Answer("OK", "Ordner/Test", then_answer:="OK")
        main.UsrCtrl_imacros1.Button2.PerformClick()
        Assert.Contains("Ordner", LastMessage)
        Assert.Equal(3, Directory.GetFiles(Macros).Length)
    End Sub

    <Fact>
    Public Sub DuplicateCopiesTheSelectedMacroAndSelectsTheCopy()
        Dim main As frm_main = StartMain("a.iim", "b.iim")
        Dim list As ComboBox = main.UsrCtrl_imacros1.ComboBox_list_imacros_profiles
        list.SelectedItem = "b.iim"

        Answer("OK")
        main.UsrCtrl_imacros1.Button_create_new_imacros_profile.PerformClick()
        ' The copy gets the prefix Kopie_ and the content of the selected macro, which StartMain
        ' wrote as "content of b.iim".
        Assert.Equal("content of b.iim", File.ReadAllText(Path.Combine(Macros, "Kopie_b.iim")))
        Assert.Equal("Kopie_b.iim", list.Text)
        Assert.Equal("imacros://run/?m=Kopie_b.iim", main.txt_url.Text)

        ' Naming the copy after an existing file must leave a.iim with its own content and report
        ' the name in a message box.
        Answer("OK", "a.iim", then_answer:="OK")
        main.UsrCtrl_imacros1.Button_create_new_imacros_profile.PerformClick()
        Assert.Equal("content of a.iim", File.ReadAllText(Path.Combine(Macros, "a.iim")))
        Assert.Contains("a.iim", LastMessage)
    End Sub

    <Fact>
    Public Sub RenameRenamesTheSelectedMacroInItsFolder()
        Dim main As frm_main = StartMain("a.iim", "b.iim")
        main.UsrCtrl_imacros1.ComboBox_list_imacros_profiles.SelectedItem = "b.iim"

        Answer("OK", "c.iim")
        main.UsrCtrl_imacros1.Button1.PerformClick()
        Assert.False(File.Exists(Path.Combine(Macros, "b.iim")))
        Assert.Equal("content of b.iim", File.ReadAllText(Path.Combine(Macros, "c.iim")))
        Assert.Contains("c.iim", main.UsrCtrl_imacros1.ComboBox_list_imacros_profiles.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub DeleteAsksAndDeletesOnlyOnYes()
        Dim main As frm_main = StartMain("a.iim", "b.iim")
        Dim list As ComboBox = main.UsrCtrl_imacros1.ComboBox_list_imacros_profiles
        list.SelectedItem = "b.iim"

        ' Answering No leaves the file in place. Only Yes deletes it, after which the list falls
        ' back to a.iim and the URL follows.
        Answer("No")
        main.UsrCtrl_imacros1.Button_delete_imacro_profile.PerformClick()
        Assert.True(File.Exists(Path.Combine(Macros, "b.iim")))

        Answer("Yes")
        main.UsrCtrl_imacros1.Button_delete_imacro_profile.PerformClick()
        Assert.False(File.Exists(Path.Combine(Macros, "b.iim")))
        Assert.Equal("a.iim", list.Text)
        Assert.Equal("imacros://run/?m=a.iim", main.txt_url.Text)
    End Sub

    <Fact>
    Public Sub EditStartsNotepadPlusPlus_ElseSaysSoAndStartsNotepad()
        Dim main As frm_main = StartMain("a.iim")
        ' Recorder puts a script named notepad++ first on PATH that logs its arguments, so the
        ' click must start it with the macro's full path.
        Dim notepad_plus_plus As String = Recorder("notepad++")
        main.UsrCtrl_imacros1.Button_imacro_edit_profile.PerformClick()
        Assert.EndsWith("iMacros\Macros\a.iim", Recorded(notepad_plus_plus))

        ' With the script gone, starting Notepad++ fails. A message box naming it must appear and
        ' be answered with OK, and Notepad then gets the same file.
        RemoveRecorder("notepad++")
        Dim notepad As String = Recorder("notepad.exe")
        Answer("OK")
        main.UsrCtrl_imacros1.Button_imacro_edit_profile.PerformClick()
        Assert.Contains("Notepad++", LastMessage)
        Assert.EndsWith("iMacros\Macros\a.iim", Recorded(notepad))
    End Sub
End Class

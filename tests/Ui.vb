Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's windows as a user would. A modal dialog is answered from a timer that
''' fires inside its own message loop; a failed assertion there ends the test.
''' </summary>
Module Ui
    Public ReadOnly Macros As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "iMacros", "Macros")
    Private ReadOnly recorders As String = Path.Combine(Path.GetTempPath(), "recorders")

    ''' <summary>The text of the last MsgBox that Answer answered.</summary>
    Public LastMessage As String

    ''' <summary>
    ''' Opens the main window as the program does, over a macro folder holding these files.
    ''' </summary>
    Public Function StartMain(ParamArray files() As String) As frm_main
        If Directory.Exists(Macros) Then Directory.Delete(Macros, True)
        Directory.CreateDirectory(Macros)
        For Each name As String In files
            File.WriteAllText(Path.Combine(Macros, name), "content of " & name)
        Next
        Return ShowMain()
    End Function

    Public Function ShowMain() As frm_main
        Application.SetUnhandledExceptionMode(UnhandledExceptionMode.ThrowException)
        LastMessage = Nothing
        MyLittleExeTimer.My.MyProject.Forms.frm_main = Nothing
        Dim main As frm_main = MyLittleExeTimer.My.MyProject.Forms.frm_main
        main.Show()
        Return main
    End Function

    Public Sub OnDialog(act As Action(Of Form))
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim dialog As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal)
                                   If dialog Is Nothing Then Return
                                   timer.Dispose()
                                   act(dialog)
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>
    ''' Answers the next MsgBox or InputBox with that button, typing text into its box first;
    ''' then_answer answers the MsgBox that follows it.
    ''' </summary>
    Public Sub Answer(button As String, Optional text As String = Nothing, Optional then_answer As String = Nothing)
        OnDialog(Sub(dialog)
                     Dim message As FieldInfo = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                     If message IsNot Nothing Then LastMessage = CStr(message.GetValue(dialog))
                     If text IsNot Nothing Then dialog.Controls.OfType(Of TextBox)().Single().Text = text
                     If then_answer IsNot Nothing Then Answer(then_answer)
                     dialog.Controls.OfType(Of Button)().Single(Function(b) b.Text = button).PerformClick()
                 End Sub)
    End Sub

    ''' <summary>
    ''' Puts on PATH a program of that name that writes its arguments to the file returned.
    ''' </summary>
    Public Function Recorder(name As String) As String
        Directory.CreateDirectory(recorders)
        Dim program As String = Path.Combine(recorders, name)
        File.WriteAllText(program, "#!/bin/sh" & vbLf & "printf '%s' ""$*"" > """ & program & ".log""" & vbLf)
        Process.Start("chmod", "+x " & program).WaitForExit()
        File.Delete(program & ".log")
        Dim path_now As String = Environment.GetEnvironmentVariable("PATH")
        If Not path_now.StartsWith(recorders) Then Environment.SetEnvironmentVariable("PATH", recorders & ":" & path_now)
        Return program & ".log"
    End Function

    ''' <summary>What a recorder was given, once it has run.</summary>
    Public Function Recorded(log As String) As String
        For i As Integer = 1 To 100
            If File.Exists(log) AndAlso File.ReadAllText(log) <> "" Then Return File.ReadAllText(log).Trim()
            Threading.Thread.Sleep(50)
        Next
        Return Nothing
    End Function

    Public Sub RemoveRecorder(name As String)
        File.Delete(Path.Combine(recorders, name))
    End Sub

    Public Sub MouseDown(control As Control, x As Integer, y As Integer)
        GetType(Control).GetMethod("OnMouseDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)})
    End Sub
End Module

''' <summary>
''' Imports LockWorkStation from user32.dll, which locks the current Windows desktop session.
''' </summary>
Module lock_workstation
    Declare Sub LockWorkStation Lib "user32.dll" ()
End Module

''' <summary>
''' Declares a user control class that adds no members of its own.
''' </summary>
Public Class UsrCtrl_xtra

End Class

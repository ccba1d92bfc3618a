''' <summary>
''' The help window that the main window's Button1 opens; this body declares no members.
''' </summary>
Public Class helpfrm

End Class

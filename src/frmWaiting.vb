''' <summary>
''' Declares the frmWaiting class with an empty body, adding no members or behaviour.
''' </summary>
Public Class frmWaiting

End Class

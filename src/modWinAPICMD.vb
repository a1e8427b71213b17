''' <summary>
''' Imports user32 GetQueueStatus, reporting message types queued for the calling thread.
''' </summary>
Module modWinAPICMD
#Region " API Declarations "
    Public Declare Function GetQueueStatus Lib "user32" (ByVal qsFlags As Integer) As Integer
#End Region
End Module

' Stands in for Microsoft.VisualBasic.Compatibility.VB6.Support.CopyArray (Microsoft.VisualBasic.Compatibility.dll),
' called as Microsoft.VisualBasic.Compatibility.VB6.CopyArray by modMaths. Only that member.
Namespace Global.Microsoft.VisualBasic.Compatibility.VB6

    Public Module Support

        ''' <summary>Returns a (shallow) copy of the array it is given.</summary>
        Public Function CopyArray(ByVal SourceArray As Array) As Array
            Return DirectCast(SourceArray.Clone(), Array)
        End Function

    End Module

End Namespace

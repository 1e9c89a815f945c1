' Stand-in for Visual Basic's ChDrive, which Mono's run-time library refuses for any path here
' ("Argument 'Drive' is not a valid value"): a Linux path has one root and no drive letter, so
' there is no drive to change to. Compiled into Project1, where it stands before the import.

Module VisualBasicStandIns
    Public Sub ChDrive(ByVal Drive As String)
    End Sub
End Module

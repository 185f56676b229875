'#######################################################################################
' STAND-IN (stubs/): ChDrive of Visual Basic's run-time library.
' Under Mono, Microsoft.VisualBasic.FileSystem.ChDrive throws "Argument 'Drive' is not a
' valid value." for a path with no drive letter, as every path on Linux is. This module is
' compiled into the program and stands in front of the library for its unqualified
' ChDrive calls: a path with a drive letter goes on to the library's ChDrive, any other
' path leaves the drive as it is.
'#######################################################################################
Option Strict Off
Option Explicit On

Module mdl_stub_ChDrive

    Sub ChDrive(ByVal Drive As String)
        If Mid(Drive, 2, 1) = ":" Then
            Microsoft.VisualBasic.FileSystem.ChDrive(Drive)
        End If
    End Sub

End Module

' Replacement for z0lib's z0api, which is not in this repository: starts programs.
Public Class z0api

    Private lvstr_lastError As String = ""

    ''' <summary>
    ''' Starts the program with the arguments and hands back its process id; where wait is True,
    ''' returns when the program has ended. False where it can't be started.
    ''' </summary>
    Public Function APIcreateProcess(ByVal vpstr_program As String, ByVal vpstr_args As String, _
                                     ByVal vpbln_wait As Boolean, ByRef rpint_pid As Integer) As Boolean
        Try
            ' As on Windows, a program in the current folder is found before those on the PATH.
            If IO.File.Exists(vpstr_program) Then vpstr_program = IO.Path.GetFullPath(vpstr_program)
            Using lvobj_process As Process = Process.Start(New ProcessStartInfo(vpstr_program, vpstr_args) With {.UseShellExecute = False})
                rpint_pid = lvobj_process.Id
                If vpbln_wait Then lvobj_process.WaitForExit()
            End Using
        Catch ex As Exception
            lvstr_lastError = vpstr_program & ": " & ex.Message
            Return False
        End Try
        Return True
    End Function

    ''' <summary>Why the last APIcreateProcess failed.</summary>
    Public Function APIgetLastError() As String
        Return lvstr_lastError
    End Function

End Class

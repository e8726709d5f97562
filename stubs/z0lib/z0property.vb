' Replacement for z0lib's z0property, which is not in this repository: reads the program's settings.
Imports System.IO
Imports System.Reflection
Imports System.Runtime.CompilerServices

Public Class z0property

    ' The settings file is named after the program that uses this object, in the current folder.
    Private lvstr_file As String

    <MethodImpl(MethodImplOptions.NoInlining)>
    Public Sub New()
        Me.New(Assembly.GetCallingAssembly())
    End Sub

    Friend Sub New(ByVal vpobj_program As Assembly)
        lvstr_file = vpobj_program.GetName().Name & ".ini"
    End Sub

    ''' <summary>
    ''' Reads key in [section] of the settings file. Where the key is missing, the value gets the
    ''' default, and the result is False when the key is required.
    ''' </summary>
    Public Function getString(ByVal vpstr_section As String, ByVal vpstr_key As String, ByRef rpstr_value As String, _
                              ByVal vpstr_default As String, ByVal vpbln_required As Boolean) As Boolean
        Dim lvstr_section As String = ""

        If File.Exists(lvstr_file) Then
            For Each lvstr_line As String In File.ReadAllLines(lvstr_file)
                lvstr_line = lvstr_line.Trim()
                If lvstr_line.StartsWith("[") AndAlso lvstr_line.EndsWith("]") Then
                    lvstr_section = lvstr_line.Substring(1, lvstr_line.Length - 2).Trim()
                ElseIf String.Equals(lvstr_section, vpstr_section, StringComparison.OrdinalIgnoreCase) _
                       AndAlso lvstr_line.Contains("=") AndAlso Not lvstr_line.StartsWith(";") Then
                    If String.Equals(lvstr_line.Substring(0, lvstr_line.IndexOf("=")).Trim(), vpstr_key, StringComparison.OrdinalIgnoreCase) Then
                        rpstr_value = lvstr_line.Substring(lvstr_line.IndexOf("=") + 1).Trim()
                        Return True
                    End If
                End If
            Next
        End If
        rpstr_value = vpstr_default
        Return Not vpbln_required
    End Function

End Class

' Replacement for z0lib's z0dispMessage, which is not in this repository: shows messages.
Public Class z0dispMessage

    ''' <summary>Shows the message in an error message box whose title names the source.</summary>
    Public Sub dispError(ByVal vpstr_message As String, ByVal vpstr_source As String, ByVal vpint_code As Integer)
        MessageBox.Show(vpstr_message, vpstr_source, MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

End Class

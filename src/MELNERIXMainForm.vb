' Bridges this form to MELNERIXMain.gvcls_thisApp: init lazily creates one z0form and hands it to
' initFormMain, and dispatch forwards exec or end requests with that same z0form. Call init before
' dispatch, since dispatch passes lvcls_form as it stands.
Option Strict Off
Option Explicit On

Imports z0lib
Imports za.KSP.MELNERIX

Partial Friend Class MELNERIXMainForm
    Inherits System.Windows.Forms.Form

    Private lvcls_form As z0form

    '   初期処理
    Function init() As Boolean
        init = False
        ' Only the first call creates and registers the z0form; later calls go straight to
        ' lvcls_form.init().
        If lvcls_form Is Nothing Then
            lvcls_form = New z0form
            If MELNERIXMain.gvcls_thisApp.initFormMain(lvcls_form) = False Then
                Exit Function
            End If
            lvcls_form.thisObject = Me
        End If
        Call lvcls_form.init()
        init = True
    End Function

    '   parameter from server
    '   vpstr_mode : exec / end
    '   rpstr_retvalue : return value when mode <> end
    '   vpstr_params : parameter for server
    Function dispatch(ByVal vpstr_mode As String, _
                        ByRef rpstr_retvalue As String, _
                        ByRef rpstr_errormessage As String, _
                        ByRef vpstr_params() As String _
                        ) As Boolean
        dispatch = False
        rpstr_retvalue = ""
        rpstr_errormessage = ""
        ' The mode is matched case-insensitively, and any other mode does nothing but still
        ' returns True with empty outputs.
        Select Case LCase(vpstr_mode)
            Case "exec"
                If MELNERIXMain.gvcls_thisApp.doActionExec(lvcls_form, vpstr_params, rpstr_retvalue, rpstr_errormessage) = False Then
                    Exit Function
                End If

            Case "end"
                If MELNERIXMain.gvcls_thisApp.doActionEnd(lvcls_form, vpstr_params, rpstr_retvalue, rpstr_errormessage) = False Then
                    Exit Function
                End If

        End Select
        dispatch = True
    End Function

    '   終了処理
    Private Sub Form_Terminate_Renamed()
        ' Releases the z0form and clears the field so that a later init builds and registers a new
        ' one.
        Call lvcls_form.free()
        lvcls_form = Nothing
    End Sub

    Private Sub GroupBox3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox3.Enter

    End Sub

    Private Sub cmd_0050g_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_0050g.Click

    End Sub
End Class

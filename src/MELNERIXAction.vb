' Holds the application's actions. startup reads report-cleanup settings from the "config"
' section, and openFormMain runs the main form. The doAction handlers serve requests that come
' with a z0form. doActionExec takes a program name and an optional argument string from its
' parameter array and hands them to lexecFunction, which launches the process while the form is
' minimized. Each method reports success as a Boolean, and reaching Exit Function leaves the
' default False.
Option Explicit On
Imports z0lib

Friend Class MELNERIXAction

    Private lvcls_disp As New z0dispMessage
    Private lvcls_prop As New z0property

    ''' <summary>
    ''' The form is minimized before the process is created and restored afterwards, whether or not
    ''' creation succeeds. On failure the API's last error is shown and the default False is
    ''' returned.
    ''' </summary>
    Private Function lexecFunction(ByRef rpcls_form As z0form, _
                                   ByVal vpstr_function As String, ByVal vpstr_args As String) _
    As Boolean
        Dim lvcls_api As New z0api
        Dim lvint_pid As Integer

        ' Execute
        Call rpcls_form.doMinimized()

        If lvcls_api.APIcreateProcess(vpstr_function, vpstr_args, True, lvint_pid) = False Then
            Call lvcls_disp.dispError(lvcls_api.APIgetLastError(), "lexecFunction", 0)
        Else
            lexecFunction = True
        End If

        Call rpcls_form.doNormalize()

        Return lexecFunction
    End Function

    ''' <summary>
    ''' Every path returns True, so a missing setting never stops Main from opening the form.
    ''' </summary>
    Public Function startup() As Boolean
        Dim lvstr_delfilesprg As String
        Dim lvstr_delfilesprgarg1 As String
        Dim lvstr_delfilesprgarg2 As String
        Dim lvstr_rptWorkPath As String
        Dim lvstr_rptpath As String
        Dim lvstr_delfilescmd As String

        ' Obtem o programa para apagar os arquivos temporarios de report
        If lvcls_prop.getString("config", "delfilesprg", lvstr_delfilesprg, "", True) = False Then Return True
        If lvcls_prop.getString("config", "delfilesprgarg1", lvstr_delfilesprgarg1, "", True) = False Then Return True
        If lvcls_prop.getString("config", "delfilesprgarg2", lvstr_delfilesprgarg2, "", True) = False Then Return True
        If lvcls_prop.getString("config", "rptpath", lvstr_rptpath, "", True) = False Then Return True
        lvstr_delfilescmd = lvstr_delfilesprg & " " & lvstr_rptpath & " " & lvstr_delfilesprgarg1 & " " & lvstr_delfilesprgarg2

        ' Obtem o diretorio de trabalho dos formularios de report
        If lvcls_prop.getString("config", "rptworkpath", lvstr_rptWorkPath, "", True) = False Then Return True
        lvstr_delfilescmd = lvstr_delfilesprg & " " & lvstr_rptWorkPath & " " & lvstr_delfilesprgarg1 & " " & lvstr_delfilesprgarg2

        Return True
    End Function

    Public Function openFormMain() As Boolean
        Dim lvobj_form As Object

        ' Instancia o formulario
        lvobj_form = MELNERIXMainForm
        ' Prepara objeto
        If Not lvobj_form.init() Then Exit Function
        ' Executa a aplicacao
        Call Application.Run(lvobj_form)
        Return True
    End Function

    Public Function initFormMain(ByRef rpcls_form As z0form) As Boolean
        Return True
    End Function

    Public Function doActionEnd(ByRef rpcls_form As z0form, ByRef vpstr_params() As String, _
                                ByRef rpstr_retvalue As String, ByRef rpstr_errormessage As String) _
    As Boolean
        ' True is returned whatever term does.
        Call rpcls_form.term()
        Return True
    End Function

    Public Function doActionExec(ByRef rpcls_form As z0form, ByRef vpstr_params() As String, _
                                 ByRef rpstr_retvalue As String, ByRef rpstr_errormessage As String) _
    As Boolean
        Dim lvstr_function As String
        Dim lvstr_args As String

        ' An empty array raises an index exception here.
        lvstr_function = vpstr_params(0)
        lvstr_args = ""
        ' Arguments are used only when there are exactly two elements, so any further elements are
        ' ignored.
        If vpstr_params.Length = 2 Then lvstr_args = vpstr_params(1)
        If lexecFunction(rpcls_form, lvstr_function, lvstr_args) = False Then Exit Function
        Return True
    End Function

End Class

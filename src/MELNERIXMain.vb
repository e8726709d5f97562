Option Explicit On
Module MELNERIXMain

    '--------------------------------------------------------------------------------
    '  Variaveis de ambiente
    '--------------------------------------------------------------------------------
    ' Descritor do objeto principal da aplicacao
    Public gvcls_thisApp As New MELNERIXAction

    Public Sub Main()
        ' Makes relative paths resolve against the program's folder, not the folder it was started
        ' from.
        System.IO.Directory.SetCurrentDirectory(System.IO.Path.GetDirectoryName( _
                                         System.Reflection.Assembly.GetExecutingAssembly.Location))

        ' Start up da aplicacao
        If (gvcls_thisApp.startup() = False) Then End

        ' Starta aplicacao
        If gvcls_thisApp.openFormMain() = False Then End

        Exit Sub
    End Sub

End Module

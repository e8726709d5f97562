' Replacement for z0lib's z0form, which is not in this repository: serves a form, binding its
' buttons to the form's own dispatch.
Imports System.Linq

Public Class z0form

    ''' <summary>The form served; its dispatch(mode, retvalue, errormessage, params) handles the bound buttons.</summary>
    Public thisObject As Object

    ' The entry of each bound button: mode,program,arguments.
    Private lvdic_entries As New Dictionary(Of Object, String)

    ''' <summary>Binds each button that has an entry in the settings section named after the form.</summary>
    Public Sub init()
        bindButtons(thisObject, New z0property(thisObject.GetType().Assembly))
    End Sub

    Private Sub bindButtons(ByVal vpobj_parent As Control, ByVal vpcls_prop As z0property)
        Dim lvstr_entry As String = ""

        For Each lvobj_control As Control In vpobj_parent.Controls
            If TypeOf lvobj_control Is Button AndAlso vpcls_prop.getString(thisObject.Name, lvobj_control.Name, lvstr_entry, "", True) Then
                ' Removing first keeps a second init from binding a button twice.
                RemoveHandler lvobj_control.Click, AddressOf onClick
                AddHandler lvobj_control.Click, AddressOf onClick
                lvdic_entries(lvobj_control) = lvstr_entry
            End If
            bindButtons(lvobj_control, vpcls_prop)
        Next
    End Sub

    ' An entry splits into at most three parts: the mode, then the params (program and arguments).
    Private Sub onClick(ByVal sender As Object, ByVal e As EventArgs)
        Dim lvstr_parts() As String = lvdic_entries(sender).Split(New Char() {","c}, 3)
        Dim lvstr_params() As String = lvstr_parts.Skip(1).ToArray()
        Dim lvstr_retvalue As String = ""
        Dim lvstr_errormessage As String = ""

        thisObject.dispatch(lvstr_parts(0), lvstr_retvalue, lvstr_errormessage, lvstr_params)
    End Sub

    ''' <summary>Closes the form.</summary>
    Public Sub term()
        thisObject.Close()
    End Sub

    ''' <summary>Lets go of the form.</summary>
    Public Sub free()
        lvdic_entries.Clear()
        thisObject = Nothing
    End Sub

    ''' <summary>Minimizes the form's window; the change is shown before the caller goes on.</summary>
    Public Sub doMinimized()
        thisObject.WindowState = FormWindowState.Minimized
        Application.DoEvents()
    End Sub

    Public Sub doNormalize()
        thisObject.WindowState = FormWindowState.Normal
    End Sub

End Class

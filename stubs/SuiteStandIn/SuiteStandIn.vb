' Stand-in for the suite's screens and reports, which are other programs not in this repository:
' shows a window naming the entry it was started for (its arguments) and ends when it is closed.
Module SuiteStandIn

    Sub Main(ByVal vpstr_args() As String)
        Dim lvobj_form As New Form With {.Text = String.Join(" ", vpstr_args), .ClientSize = New Size(400, 120)}

        lvobj_form.Controls.Add(New Label With {.Text = lvobj_form.Text, .Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter})
        Application.Run(lvobj_form)
    End Sub

End Module

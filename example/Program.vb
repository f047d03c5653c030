''' <summary>
''' Builds a window with two spinners 30 pixels apart, one left at its defaults and one capped at 99
''' and set to 12, then runs it.
''' </summary>
Module Program

    <STAThread>
    Sub Main()
        Dim form As New Form With {.Text = "Spinner example"}
        Dim days As New Spinner.rbSpinner With {.Location = New Point(10, 10)}
        Dim copies As New Spinner.rbSpinner With {.Location = New Point(10, 40)}
        copies.Maximum = 99
        copies.Value = 12
        form.Controls.Add(days)
        form.Controls.Add(copies)
        Application.Run(form)
    End Sub

End Module

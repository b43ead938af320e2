''' <summary>A form with one BriroRa.Button; each click counts in the label.</summary>
Module Example
    Sub Main()
        Application.EnableVisualStyles()
        Dim form As New Form With {.Text = "BriroRa.Button", .ClientSize = New Size(300, 120)}
        Dim label As New Label With {.Text = "0", .Location = New Point(20, 20), .AutoSize = True}
        Dim button As New BriroRa.Button With {.Text = "&Click", .Location = New Point(20, 60), .Size = New Size(120, 34)}
        ' Each click parses the label's current number and writes it back one higher. The label
        ' starts at 0, so after three clicks it reads 3.
        AddHandler button.Click, Sub() label.Text = (CInt(label.Text) + 1).ToString()
        form.Controls.Add(label)
        form.Controls.Add(button)
        Application.Run(form)
    End Sub
End Module

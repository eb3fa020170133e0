''' <summary>
''' Builds a window of radio buttons in group boxes plus one rich text box, and binds each control
''' to the My.Settings property of the same name. Stored values therefore show when the form opens,
''' and each change is written back to the settings at once.
''' </summary>
Public Class Form1
    Inherits Form

    ' The radio buttons' groups, in order: each holds one button whose setting defaults to True.
    Private ReadOnly groupSizes() As Integer = {3, 4, 3, 4, 2, 2, 3, 3, 3, 3, 2}

    Public Sub New()
        Dim number As Integer = 0
        For group As Integer = 0 To groupSizes.Length - 1
            ' Six boxes go in each row, so group 7 lands in column 7 Mod 6 = 1 and row 7 \ 6 = 1,
            ' at (142, 142).
            Dim box As New GroupBox With {.Location = New Point(12 + (group Mod 6) * 130, 12 + (group \ 6) * 130), .Size = New Size(120, 120)}
            For row As Integer = 0 To groupSizes(group) - 1
                ' Numbering runs on across groups, so the second group starts at RadioButton4, and
                ' each name doubles as the setting key the binding reads.
                number += 1
                Dim name As String = "RadioButton" & number
                Dim button As New RadioButton With {.Name = name, .Text = name, .Location = New Point(10, 20 + row * 24), .Size = New Size(105, 22)}
                button.DataBindings.Add(New Binding("Checked", My.MySettings.Default, name, True, DataSourceUpdateMode.OnPropertyChanged))
                box.Controls.Add(button)
            Next
            Controls.Add(box)
        Next
        Dim textBox As New RichTextBox With {.Name = "RichTextBox1", .Location = New Point(12, 272), .Size = New Size(770, 150)}
        textBox.DataBindings.Add(New Binding("Text", My.MySettings.Default, "RichTextBox1", True, DataSourceUpdateMode.OnPropertyChanged))
        Controls.Add(textBox)
        ClientSize = New Size(794, 434)
        Text = "Form1"
    End Sub
End Class

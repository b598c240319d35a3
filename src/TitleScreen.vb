Public Class TitleScreen

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Hidden rather than closed: this is the main form, and closing it ends the program.
        Me.Hide()
        Instructions.Show()

    End Sub
End Class

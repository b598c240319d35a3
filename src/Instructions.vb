''' <summary>
''' Hides this form and shows TitleScreen when Button1 is clicked; the Load handler does nothing.
''' </summary>
Public Class Instructions

    Private Sub Instructions_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Hide()
        TitleScreen.Show()

    End Sub
End Class

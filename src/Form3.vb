Public Class Form3

    Private Sub Btnpp_Click(sender As Object, e As EventArgs) Handles Btnpp.Click
        Me.Close()
    End Sub

    Private Sub Button88_Click(sender As Object, e As EventArgs) Handles Button88.Click
        My.Forms.FormMenu.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' This button is captioned No and opens Form2; the Si-captioned Button88 opens the menu.
    ''' </summary>
    Private Sub Si_Click(sender As Object, e As EventArgs) Handles Si.Click
        My.Forms.Form2.Show()
        Me.Close()
    End Sub
End Class

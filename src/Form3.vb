''' <summary>
''' A small choice window with three buttons: Si shows the default FormMenu instance, No shows the
''' default Form2 instance, and Cerrar only closes this form.
''' </summary>
Public Class Form3

    Private Sub Cerrar_Click(sender As Object, e As EventArgs) Handles Cerrar.Click
        Me.Close()
    End Sub

    Private Sub Si_Click(sender As Object, e As EventArgs) Handles Si.Click
        My.Forms.FormMenu.Show()
        Me.Close()
    End Sub

    Private Sub No_Click(sender As Object, e As EventArgs) Handles No.Click
        My.Forms.Form2.Show()
        Me.Close()
    End Sub
End Class

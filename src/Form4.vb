Public Class Form4

    ''' <summary>
    ''' Each stored serial has its own If, not ElseIf, so input matching several settings repeats
    ''' the activation. Equals compares exactly, with case and spaces counted, and no match shows
    ''' nothing.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If TextBox1.Text.Equals(My.Settings.Serial) Then
            MsgBox("Producto activado correctamente")
            ' This is 365 days from now, so across a February 29 the expiry lands one day before
            ' the same calendar date.
            My.Settings.Caducidad = DateTime.Now.AddDays(365) ' Asigna la fecha actual más 365 días
            My.Settings.Registrado = True ' Para volverlo true despues de aceptar el mensaje
            ' Save comes before the menu opens, because ShowDialog blocks here until the menu is
            ' closed.
            My.Settings.Save()
            Me.Close()
            My.Forms.FormMenu.ShowDialog()
            Me.Hide()
        End If
        If TextBox1.Text.Equals(My.Settings.Serial1) Then
            MsgBox("Producto activado correctamente")
            My.Settings.Caducidad = DateTime.Now.AddDays(365) ' Asigna la fecha actual más 365 días
            My.Settings.Registrado = True ' Para volverlo true despues de aceptar el mensaje
            My.Settings.Save()
            Me.Close()
            My.Forms.FormMenu.ShowDialog()
            Me.Hide()
        End If
        If TextBox1.Text.Equals(My.Settings.Serial2) Then
            MsgBox("Producto activado correctamente")
            My.Settings.Caducidad = DateTime.Now.AddDays(365) ' Asigna la fecha actual más 365 días
            My.Settings.Registrado = True ' Para volverlo true despues de aceptar el mensaje
            My.Settings.Save()
            Me.Close()
            My.Forms.FormMenu.ShowDialog()
            Me.Hide()
        End If
        If TextBox1.Text.Equals(My.Settings.Serial3) Then
            MsgBox("Producto activado correctamente")
            My.Settings.Caducidad = DateTime.Now.AddDays(365) ' Asigna la fecha actual más 365 días
            My.Settings.Registrado = True ' Para volverlo true despues de aceptar el mensaje
            My.Settings.Save()
            Me.Close()
            My.Forms.FormMenu.ShowDialog()
            Me.Hide()
        End If
        If TextBox1.Text.Equals(My.Settings.Serial4) Then
            MsgBox("Producto activado correctamente")
            My.Settings.Caducidad = DateTime.Now.AddDays(365) ' Asigna la fecha actual más 365 días
            My.Settings.Registrado = True ' Para volverlo true despues de aceptar el mensaje
            My.Settings.Save()
            Me.Close()
            My.Forms.FormMenu.ShowDialog()
            Me.Hide()
        End If

    End Sub

End Class

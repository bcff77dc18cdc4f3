''' <summary>
''' Menu form that opens other forms and enforces a trial period stored in application settings.
''' Load sets or reads the saved expiry date Caducidad and starts Timer1. Each tick shows the
''' current time and, once that date has passed, hides the menu and shows Form4.
''' </summary>
Public Class FormMenu
    Private Sub indicadores_Click(sender As Object, e As EventArgs) Handles indicadores.Click
        Formindicadoresvb.Show()
        Me.Close()
    End Sub

    Private Sub puestos_Click(sender As Object, e As EventArgs) Handles puestos.Click
        Form2.Show()
        Me.Close()
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        Me.Close()
    End Sub


    Private Sub FormMenu_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If My.Settings.Registrado = True Then
            If My.Settings.Ingresado = True Then
                Timer1.Start()
                Label2.Text = My.Settings.Caducidad
            End If

        End If

        If My.Settings.Registrado = False Then
            If My.Settings.Ingresado = False Then
                Timer1.Start()
                ' The expiry is fixed once, 30 days after the first load: a menu first opened on
                ' the 1st expires at that same time on the 31st.
                My.Settings.Caducidad = DateTime.Now.AddDays(30)
                My.Settings.Ingresado = True
                Label2.Text = My.Settings.Caducidad
                ' Without saving, the next run would see Ingresado as false again and restart the
                ' 30 days.
                My.Settings.Save()


            Else
                Timer1.Start()
                Label2.Text = My.Settings.Caducidad
            End If

        End If


    End Sub


    Private Sub actualizarTiempo()
        Label3.Text = DateTime.Now
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        actualizarTiempo()
        If DateTime.Now > My.Settings.Caducidad Then
            Me.Hide()
            Form4.Show()
            ' Stopping the timer keeps Form4 from being shown again on every later tick.
            Timer1.Stop()

        End If


    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        riesgos.Show()
        Me.Close()
    End Sub
End Class

''' <summary>
''' Checks FormMenu's trial and activation flow and where its buttons lead, each test starting from
''' settings that FormsTest resets to unregistered, not entered and with no expiry. A first start
''' stamps an expiry thirty days ahead and starts a clock label. Once the expiry has passed, the
''' menu hides and Form4 opens. There only the serial stored in settings registers the product, for
''' 365 days.
''' </summary>
Public Class MenuTests
    Inherits FormsTest

    <Fact>
    Sub FirstStartSetsTheTrialExpiryThirtyDaysAheadAndRunsTheClock()
        Dim before = DateTime.Now
        Dim menu As New FormMenu
        menu.Show()
        Assert.True(Settings.Ingresado)
        ' The expiry is bracketed by times taken before construction and after Show, because the
        ' exact instant is unknown.
        Assert.InRange(Settings.Caducidad, before.AddDays(30), DateTime.Now.AddDays(30))
        Assert.Equal(CStr(Settings.Caducidad), menu.Label2.Text)
        ' A timer fills the clock label, so Pump runs events until text appears. The lower bound
        ' allows one second, because a time shown without fractions can read just below before.
        Pump(Function() menu.Label3.Text <> "")
        Assert.InRange(CDate(menu.Label3.Text), before.AddSeconds(-1), DateTime.Now)
    End Sub

    <Fact>
    Sub PastTheExpiryTheMenuHidesAndTheActivationOpens()
        Settings.Ingresado = True
        Settings.Caducidad = DateTime.Now.AddMinutes(-1)
        Dim menu As New FormMenu
        menu.Show()
        ' Form4 appears on a later event, not during Show, so the test waits for it.
        Pump(Function() Application.OpenForms.OfType(Of Form4).Any())
        Assert.False(menu.Visible)
        Assert.True(Open(Of Form4).Visible)
    End Sub

    <Fact>
    Sub ActivationTakesOnlyAStoredSerial()
        Dim expiry = Settings.Caducidad
        Dim activation As New Form4
        activation.Show()
        Using answers As New Answers
            For Each refused In {"", "serial-de-prueba"}
                activation.TextBox1.Text = refused
                activation.Button1.PerformClick()
            Next
            Assert.Empty(answers.Seen)
            Assert.False(Settings.Registrado)
            Assert.Equal(expiry, Settings.Caducidad)

            ' The valid serial is whatever Settings("Serial") holds, so storing the refused text
            ' turns that same input into an accepted one.
            Settings("Serial") = "serial-de-prueba"
            Dim before = DateTime.Now
            activation.Button1.PerformClick()
            ' After the success message, FormMenu is recorded as a modal window.
            Assert.Equal({"Producto activado correctamente", "FormMenu"}, answers.Seen)
            Assert.True(Settings.Registrado)
            Assert.InRange(Settings.Caducidad, before.AddDays(365), DateTime.Now.AddDays(365))
        End Using
    End Sub

    <Fact>
    Sub MenuButtonsOpenTheirScreensAndClose()
        Dim menu As New FormMenu
        menu.Show()
        menu.indicadores.PerformClick()
        Assert.True(menu.IsDisposed)
        Assert.Equal("Matriz de indicadores", Open(Of Formindicadoresvb).Text)

        menu = New FormMenu
        menu.Show()
        menu.Button1.PerformClick()
        Assert.True(menu.IsDisposed)
        Assert.Equal("Matriz de riesgos por COVID-19", Open(Of riesgos).Text)

        menu = New FormMenu
        menu.Show()
        Raise(menu.PictureBox2, "OnClick", EventArgs.Empty)
        Assert.True(menu.IsDisposed)
    End Sub
End Class

Imports System.Reflection
Imports Falcon.My

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Each test starts from reset settings and closes every form it leaves open.</summary>
Public MustInherit Class FormsTest
    Implements IDisposable

    Friend ReadOnly Settings As MySettings = MySettings.Default

    Protected Sub New()
        Settings.Reload()
        Settings.Registrado = False
        Settings.Ingresado = False
        Settings.Caducidad = Nothing
        Settings.Save()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form In Application.OpenForms.Cast(Of Form).ToList()
            form.Dispose()
        Next
    End Sub

    Protected Shared Function Open(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T).Single()
    End Function

    ''' <summary>Lets the forms' timers run until the condition holds or five seconds pass.</summary>
    Protected Shared Sub Pump(condition As Func(Of Boolean))
        Dim limit = DateTime.Now.AddSeconds(5)
        While Not condition() AndAlso DateTime.Now < limit
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>Calls a control's protected event method, as a click or a mouse move by the user does.</summary>
    Protected Shared Sub Raise(control As Control, method As String, e As EventArgs)
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {e})
    End Sub
End Class

''' <summary>
''' Answers the modal windows that the code opens while it is alive: it notes a message box's text
''' or another form's name and closes it, and answers a file dialog with FileName (Nothing cancels).
''' </summary>
Public NotInheritable Class Answers
    Implements IDisposable

    Public ReadOnly Seen As New List(Of String)
    Private ReadOnly timer As New Timer With {.Interval = 50}

    Public Sub New(Optional fileName As String = Nothing)
        AddHandler timer.Tick,
            Sub()
                For Each form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList()
                    Dim message = form.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    If message IsNot Nothing Then
                        Seen.Add(message.GetValue(form))
                        form.Close()
                    ElseIf form.AcceptButton IsNot Nothing AndAlso form.CancelButton IsNot Nothing Then
                        Seen.Add(form.Text)
                        If fileName Is Nothing Then
                            form.CancelButton.PerformClick()
                        Else
                            FileNameBox(form).Text = fileName
                            form.AcceptButton.PerformClick()
                        End If
                    Else
                        Seen.Add(form.Name)
                        form.Close()
                    End If
                Next
            End Sub
        timer.Start()
    End Sub

    Private Shared Function FileNameBox(parent As Control) As ComboBox
        Return parent.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub
End Class

Imports System.IO
Imports System.Reflection
Imports System.Text

''' <summary>
''' Each test opens the ficha from the menu and judges Form2 by what its Excel workbook holds
''' afterwards: private fields read by reflection and the text of the exported PDF.
''' </summary>
Public Class FichaTests
    Inherits FormsTest

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own empty folder under the
    ''' temp path. One test relies on this when it asserts the folder is still empty.
    ''' </summary>
    Private ReadOnly folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName

    ''' <summary>Opens the ficha as the user does, from the menu's "Matriz de puestos de trabajo".</summary>
    Private Shared Function OpenFicha() As Form2
        Dim menu As New FormMenu
        menu.Show()
        menu.puestos.PerformClick()
        ' Open uses Single, so this fails unless the click left exactly one Form2 open.
        Return Open(Of Form2)()
    End Function

    Private Shared Function Field(ficha As Form2, name As String) As Object
        ' A misspelt field name makes GetField return Nothing, and GetValue then throws. The
        ' Object returned is used late-bound (Sheets(1), Cells, Workbooks.Count), which requires
        ' Option Strict Off.
        Return GetType(Form2).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(ficha)
    End Function

    Private Shared Sub Fill(ficha As Form2, activity As String)
        ficha.TextBox3.Text = activity
        ficha.ComboBox1.Text = "Ruido"
        ficha.ComboBox2.Text = "2 (M)"
        ficha.ComboBox3.Text = "3 (ED)"
    End Sub

    Private Function Save(ficha As Form2) As String
        Dim pdf = Path.Combine(folder, "ficha.pdf")
        ' While Guardar runs, Answers accepts the save dialog with this path. The result is read
        ' as ISO-8859-1 because the exported PDF is encoded that way.
        Using New Answers(pdf)
            ficha.Guardar.PerformClick()
        End Using
        Return File.ReadAllText(pdf, Encoding.GetEncoding("ISO-8859-1"))
    End Function

    <Fact>
    Sub AgregarWritesTheNextRowCountsAndClearsTheInputs()
        Dim ficha = OpenFicha()
        For Each n In {1, 2}
            Fill(ficha, "Soldar " & n)
            ficha.Agregar.PerformClick()
            Dim sheet = Field(ficha, "Libro").Sheets(1)
            ' The expected row is 10 + n, so the first activity lands in row 11 and the second in
            ' row 12. Columns 3, 4, 5 and 8 hold the activity and the three combo texts.
            Assert.Equal("Soldar " & n & "|Ruido|2 (M)|3 (ED)", String.Join("|", {sheet.Cells(10 + n, 3), sheet.Cells(10 + n, 4), sheet.Cells(10 + n, 5), sheet.Cells(10 + n, 8)}))
            Assert.Equal(CStr(n), ficha.Contador.Text)
            ' Concatenating the four inputs checks in one assert that all of them were cleared.
            Assert.Equal("", ficha.TextBox3.Text & ficha.ComboBox1.Text & ficha.ComboBox2.Text & ficha.ComboBox3.Text)
        Next
    End Sub

    <Fact>
    Sub TheTenthActivityIsTheLast()
        Dim ficha = OpenFicha()
        Using answers As New Answers
            For n = 1 To 10
                ' No message may appear before the tenth add.
                Assert.Empty(answers.Seen)
                Fill(ficha, "Tarea " & n)
                ficha.Agregar.PerformClick()
            Next
            ' The limit message appears as soon as the tenth row is added, not on a later attempt.
            Assert.Equal({"Numero Maximo de actividades ingresadas"}, answers.Seen)
            Assert.Equal("10", ficha.Contador.Text)

            Fill(ficha, "Tarea 11")
            ficha.Agregar.PerformClick()
            ' The eleventh click shows a second message, whose text is not checked.
            Assert.Equal(2, answers.Seen.Count)
            Dim sheet = Field(ficha, "Libro").Sheets(1)
            ' 10 + 10 = 20 is the last row written. Row 21 stays Nothing, because an unwritten
            ' cell reads as Nothing.
            Assert.Equal("Tarea 10", sheet.Cells(20, 3))
            Assert.Null(sheet.Cells(21, 3))
        End Using
    End Sub

    <Fact>
    Sub GuardarExportsTheHeaderAsPdfUnlessCancelled()
        Dim ficha = OpenFicha()
        ficha.TextBox1.Text = "Jefe de obra"
        ficha.TextBox2.Text = "4"
        ficha.TextBox4.Text = "Usar protección auditiva"
        ficha.TextBox5.Text = "Ninguna"
        ficha.TextBox6.Text = "01/01/2027"
        ficha.TextBox7.Text = "15/12/2026"
        ' The working directory is set to the empty test folder. If a file were written under a
        ' relative name after cancelling, the empty-folder check below would catch it.
        Environment.CurrentDirectory = folder
        Using answers As New Answers
            ficha.Guardar.PerformClick()
            ' Answers has no file name, so it cancels the dialog; the dialog's title is the only
            ' window recorded.
            Assert.Equal({"Save As"}, answers.Seen)
        End Using
        Assert.Empty(Directory.GetFiles(folder))

        Dim text = Save(ficha)
        Assert.StartsWith("%PDF-", text)
        ' The export's first line names the opened workbook, so the workbook's file name must
        ' contain editable.xlsx.
        Assert.Contains("editable.xlsx", text)
        ' Each header field is expected at a fixed row and column. The two dates are written with
        ' a label in front, in column 14.
        For Each cell In {"fila 6, columna 4: Jefe de obra", "fila 6, columna 16: 4", "fila 11, columna 14: Usar protección auditiva",
                          "fila 22, columna 8: Ninguna", "fila 2, columna 14: Fecha de vigencia: 01/01/2027",
                          "fila 3, columna 14: Fecha de ultima revisión: 15/12/2026"}
            Assert.Contains("Hoja 1, " & cell, text)
        Next
    End Sub

    <Fact>
    Sub InsertarLogoAddsTheChosenPicture()
        Dim ficha = OpenFicha()
        Dim logo = Path.Combine(folder, "logo.png")
        ' One byte is enough, because the workbook records only the picture's path and never reads
        ' the file.
        File.WriteAllBytes(logo, {0})
        Using New Answers(logo)
            ficha.Insertar.PerformClick()
        End Using
        ' This expects the logo at position 20, 20 with size 260 x 75, in the format AddPicture
        ' records.
        Assert.Contains("Hoja 1, imagen: " & logo & " en 20, 20, 260 x 75", Save(ficha))
    End Sub

    <Fact>
    Sub RegresarQuitsExcelAndAsksNoForANewFichaSiForTheMenuOrClose()
        Dim ficha = OpenFicha()
        Fill(ficha, "Soldar")
        ficha.Agregar.PerformClick()
        ' The application is kept here because returning clears the form's field to Nothing.
        Dim excel = Field(ficha, "ExcelApp")
        ficha.Regresar.PerformClick()
        Assert.True(ficha.IsDisposed)
        Assert.Null(Field(ficha, "ExcelApp"))
        ' Quit drops only unchanged workbooks, and a row has been added. A count of 0 therefore
        ' means the ficha closed its workbook itself before quitting.
        Assert.Equal(0, excel.Workbooks.Count)
        Dim ask = Open(Of Form3)()
        Assert.Equal("No", ask.No.Text)
        ' Answering No opens a fresh ficha, which the NotSame check confirms.
        ask.No.PerformClick()
        Assert.True(ask.IsDisposed)
        Dim again = Open(Of Form2)()
        Assert.NotSame(ficha, again)

        again.Regresar.PerformClick()
        ask = Open(Of Form3)()
        Assert.Equal("Si", ask.Si.Text)
        ' Answering Si returns to a visible menu instead.
        ask.Si.PerformClick()
        Assert.True(ask.IsDisposed)
        Assert.True(Open(Of FormMenu).Visible)

        ask = New Form3
        ask.Show()
        ' Cerrar is clicked through its protected OnClick and must dispose Form3.
        Raise(ask.Cerrar, "OnClick", EventArgs.Empty)
        Assert.True(ask.IsDisposed)
    End Sub

    <Fact>
    Sub TitleBarMovesAndCloses()
        Dim ficha = OpenFicha()
        Dim start = ficha.Location
        ' The expected shift is the pointer's change between the two moves: 30 - 10 = 20 across
        ' and 25 - 10 = 15 down. The first move, made with no button pressed, must set the
        ' reference point.
        Raise(ficha.Panel1, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 10, 10, 0))
        Raise(ficha.Panel1, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 30, 25, 0))
        Assert.Equal(New Drawing.Point(start.X + 20, start.Y + 15), ficha.Location)

        Fill(ficha, "Soldar")
        ficha.Agregar.PerformClick()
        Dim excel = Field(ficha, "ExcelApp")
        ' PictureBox1 must clean up exactly as Regresar does: it disposes the form, clears
        ' ExcelApp and leaves no workbook open.
        Raise(ficha.PictureBox1, "OnClick", EventArgs.Empty)
        Assert.True(ficha.IsDisposed)
        Assert.Null(Field(ficha, "ExcelApp"))
        Assert.Equal(0, excel.Workbooks.Count)
    End Sub
End Class

' Fills an Excel template workbook, opened from the application folder when the form is created,
' and exports it as a PDF. Activities go into sheet rows one at a time, tracked by the shared row
' field. Header fields are written on save. Pictures can be added to the sheet. Closing or going
' back discards the workbook changes and releases Excel. Dragging the panel moves the window.
Imports Microsoft.Office.Interop.Excel
Imports Microsoft.Office.Core


Public Class Form2
    ''' <summary>
    ''' Turning AutoSize off lets the set heights apply. The widths and heights are in pixels.
    ''' </summary>
    Private Sub CustomizeTextBox()
        TextBox3.AutoSize = False
        TextBox3.Size = New Size(730, 50)

        TextBox4.AutoSize = False
        TextBox4.Size = New Size(730, 100)

        TextBox5.AutoSize = False
        TextBox5.Size = New Size(730, 40)
    End Sub
    ''' <summary>
    ''' Field initializers run before the constructor body, so every New starts Excel and opens the
    ''' workbook. If the file is missing, construction fails.
    ''' </summary>
    Dim ExcelApp = New Microsoft.Office.Interop.Excel.Application
    Dim Libro = ExcelApp.Workbooks.Open(System.AppDomain.CurrentDomain.BaseDirectory & "\editable.xlsx")
    Public Sub New()
        InitializeComponent()
        CustomizeTextBox()
    End Sub
    ''' <summary>
    ''' Holds the last sheet row written. The value 10 means nothing has been added yet, so the
    ''' first activity lands on row 11.
    ''' </summary>
    Dim fila As Integer = 10
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' Close the changed workbook without saving, or Quit meets a hidden save prompt, and collect
        ' the dropped references, or the Excel instance keeps running.
        Libro.Close(False)
        ExcelApp.Quit()
        Libro = Nothing
        ExcelApp = Nothing
        GC.Collect()
        GC.WaitForPendingFinalizers()
        Me.Close()
    End Sub
    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
    Private Sub Guardar_Click(sender As Object, e As EventArgs) Handles Guardar.Click
        Dim Nombre As String = TextBox1.Text
        Dim Personas As String = TextBox2.Text
        Dim Recomendacion As String = TextBox4.Text
        Dim Observacion As String = TextBox5.Text
        Dim Vigencia As String = "Fecha de vigencia: " + TextBox6.Text
        Dim Actualizacion As String = "Fecha de ultima revisión: " + TextBox7.Text
        '---------------------------------------------------------------------------------------------------------------------
        Libro.Sheets(1).Cells(6, 4) = Nombre ' Pagina 1
        Libro.Sheets(1).Cells(6, 16) = Personas ' Pagina 1
        Libro.Sheets(1).Cells(11, 14) = Recomendacion ' esto es para la Pagina 1
        Libro.Sheets(1).Cells(22, 8) = Observacion ' este imprime en el lugar de la Pagina 2
        Libro.Sheets(1).Cells(2, 14) = Vigencia ' esto imprime la vigencia de hoy 
        Libro.Sheets(1).Cells(3, 14) = Actualizacion ' imprime la fecha futura
        'Guardar el archivo excel como un pdf
        SaveFileDialog1.DefaultExt = "*.pdf"
        SaveFileDialog1.FileName = Nombre
        SaveFileDialog1.Filter = "PDF(*.pdf)|*.pdf"
        If SaveFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If
        ' Guardar archivo
        ' Exports the whole workbook. The fourth argument, True, is IncludeDocProperties.
        Libro.ExportAsFixedFormat(Microsoft.Office.Interop.Excel.XlFixedFormatType.xlTypePDF, SaveFileDialog1.FileName, Microsoft.Office.Interop.Excel.XlFixedFormatQuality.xlQualityStandard, True)
    End Sub
    Private Sub Agregar_Click(sender As Object, e As EventArgs) Handles Agregar.Click
        Dim Actividad As String
        Dim Riesgo As String
        Dim Probabilidad As String
        Dim Severidad As String
        'AGREGAR ACTIVIDAD A UNA LISTA 
        If fila < 20 Then
            fila += 1
            Contador.Text = fila - 10 ' CONTADOR
        Else
            MsgBox("Numero Maximo de actividades ingresadas")
            Exit Sub
        End If
        If Contador.Text = 11 Then
            Contador.Text -= 1
        End If
        Actividad = TextBox3.Text
        Riesgo = ComboBox1.Text
        Probabilidad = ComboBox2.Text
        Severidad = ComboBox3.Text
        ' ---------------------------------------------------------------
        If fila = 20 Then
            MsgBox("Numero Maximo de actividades ingresadas")
        End If
        ' ---------------------------------------------------------------
        Libro.Sheets(1).Cells(fila, 3) = Actividad
        Libro.Sheets(1).Cells(fila, 4) = Riesgo
        Libro.Sheets(1).Cells(fila, 5) = Probabilidad
        Libro.Sheets(1).Cells(fila, 8) = Severidad
        TextBox3.Text = String.Empty
        ComboBox1.Text = String.Empty
        ComboBox2.Text = String.Empty
        ComboBox3.Text = String.Empty
    End Sub
    Private Sub Regresar_Click(sender As Object, e As EventArgs) Handles Regresar.Click
        ' Releases Excel the same way as the close button, then shows Form3 before this form
        ' closes.
        Libro.Close(False)
        ExcelApp.Quit()
        Libro = Nothing
        ExcelApp = Nothing
        GC.Collect()
        GC.WaitForPendingFinalizers()
        Form3.Show()
        Me.Close()
    End Sub
    Private Sub Insertar_Click(sender As Object, e As EventArgs) Handles Insertar.Click
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim filePath As String = OpenFileDialog1.FileName
            ' The picture is embedded rather than linked, at left 20 and top 20, sized 260 by 75
            ' points. Each click adds another picture at the same spot.
            Libro.Sheets(1).Shapes.AddPicture(filePath, MsoTriState.msoFalse, MsoTriState.msoCTrue, 20, 20, 260, 75)
        End If
    End Sub
    Dim posX As Double
    Dim posY As Double
    Private Sub Panel1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseMove
        ' While the left button is up, the cursor position inside the panel is stored as an
        ' anchor. While it is held, the form shifts by the offset from that anchor. For example,
        ' anchor (5,5) and cursor (15,8) move the form 10 right and 3 down.
        If e.Button <> System.Windows.Forms.MouseButtons.Left Then
            posX = e.X
            posY = e.Y
        Else : Me.Left = Me.Left + (e.X - posX)
            Me.Top = Me.Top + (e.Y - posY)
        End If
    End Sub
End Class

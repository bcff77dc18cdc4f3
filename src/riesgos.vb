''' <summary>
''' Declares no members; the menu's Button1 opens this form, titled "Matriz de riesgos por
''' COVID-19".
''' </summary>
Public Class riesgos

End Class

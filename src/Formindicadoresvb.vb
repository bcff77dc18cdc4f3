''' <summary>
''' Declares no members; the menu's indicadores button opens this form, titled "Matriz de
''' indicadores".
''' </summary>
Public Class Formindicadoresvb

End Class

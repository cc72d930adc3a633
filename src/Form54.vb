''' <summary>
''' The class body is empty, so this form has no event handlers or members here.
''' </summary>
Public Class Form54

End Class

''' <summary>
''' The class body is empty, so this form adds no behaviour of its own.
''' </summary>
Public Class Form53

End Class

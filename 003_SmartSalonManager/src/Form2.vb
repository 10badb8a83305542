''' <summary>
''' Declares the Form2 class, whose body here adds no members or behaviour.
''' </summary>
Public Class Form2

End Class

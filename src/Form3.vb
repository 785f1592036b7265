''' <summary>
''' Declares another form class with no members or behavior here.
''' </summary>
Public Class Form3

End Class

''' <summary>
''' Declares an empty class with no fields, methods or shared state.
''' </summary>
Public Class Tutorial

End Class

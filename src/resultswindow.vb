''' <summary>
''' Declares a public class with an empty body, holding no fields or methods.
''' </summary>
Public Class resultswindow

End Class

''' <summary>
''' Declares a public class that adds no fields, methods or behavior.
''' </summary>
Public Class FSXESplash

End Class

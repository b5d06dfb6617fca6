''' <summary>
''' Declares a public class; this body contributes no fields, methods or handlers.
''' </summary>
Public Class Form3

End Class

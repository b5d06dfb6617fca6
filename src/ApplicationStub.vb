''' <summary>
''' Declares an empty class that is visible only within its own assembly.
''' </summary>
Friend Class ApplicationStub
End Class

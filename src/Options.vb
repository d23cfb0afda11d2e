''' <summary>
''' Declares a class that, as written, has no fields, properties or methods.
''' </summary>
Public Class Options

End Class

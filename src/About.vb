''' <summary>
''' Empty class body that declares no fields, methods or handlers of its own.
''' </summary>
Public Class About

End Class

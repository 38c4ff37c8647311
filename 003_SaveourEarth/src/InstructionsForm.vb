''' <summary>
''' Declares a class with no members, fields, methods or behavior of its own.
''' </summary>
Public Class InstructionsForm

End Class

''' <summary>
''' Declares the validation class with no members of its own.
''' </summary>
Public Class validation

End Class

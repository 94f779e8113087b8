''' <summary>
''' Declares the class siph; this part adds no members or behavior.
''' </summary>
Public Class siph

End Class

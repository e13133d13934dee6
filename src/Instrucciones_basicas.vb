''' <summary>
''' Declares no members or event handlers in this part of the class.
''' </summary>
Public Class Instrucciones_basicas

End Class

''' <summary>
''' Declares the NuevoTec class, which has no members in this declaration.
''' </summary>
Public Class NuevoTec

End Class

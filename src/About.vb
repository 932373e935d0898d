''' <summary>
''' Declares a sealed class whose shown body adds no members.
''' </summary>
Public NotInheritable Class About

End Class

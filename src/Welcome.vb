''' <summary>
''' Declares no members here, and no class can inherit from it.
''' </summary>
Public NotInheritable Class Welcome

End Class

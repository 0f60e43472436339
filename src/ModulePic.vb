''' <summary>
''' Holds two project-wide public strings with no initializer, so both are Nothing until some code
''' assigns them.
''' </summary>
Module ModulePic
    Public ENtipVeze As String
    Public ENoznakaVeze As String
End Module

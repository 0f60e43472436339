''' <summary>
''' Holds project-wide public state: two integers, several Decimal values, three strings and a
''' Boolean flag, all zero, Nothing or False until assigned.
''' </summary>
Module ModuleSloj
    Public SlojSelected As Integer
    Public SlojBroj As Integer
    Public SlojDebljina As Decimal
    Public SlojOpis As String
    Public Opis2 As String
    Public SlojRo As Decimal
    Public SlojCe, SlojMi, SlojLa, SlojR, Xr, Xm As Decimal
    Public SlojHeterogen As Boolean
    Public SlojKorekcija As Decimal
    Public SlojLaKor As Decimal
    Public SlojRc As Decimal
    Public SlojDisplayMat As String
End Module

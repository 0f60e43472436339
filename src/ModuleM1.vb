Partial Module ModuleM1

    'Jezik: 1=srpski
    Public Jezik As Integer = 1

#Region "Definicija promenljivih"

    ''' <summary>
    ''' Module fields are shared by every form, so they hold one selected material at a time, and
    ''' writing any of them changes it everywhere.
    ''' </summary>
    Public MatGroupID As String                             ' ID grupe
    Public MatGroupOpis As String                           ' Opis grupe
    Public MatAB As String                                  ' Alphabetic code
    Public MatID As String                                  ' Identifikacioni broj
    ''' <summary>
    ''' Decimal, unlike the Double properties, so the thickness keeps its decimal digits exactly.
    ''' </summary>
    Public MatDeb As Decimal                                ' Debljina sloja
    Public MatIDen As String                                ' ID naziv
    Public MatOpis As String                                ' Opis
    Public MatOpisCir As String                             ' ćirilični opis
    Public MatOpisC As String                               ' srpski opis
    Public MatOpisE As String                               ' engleski opis
    ''' <summary>
    ''' Only the web links start as empty strings; the other text fields stay Nothing until
    ''' assigned.
    ''' </summary>
    Public MatWWW As String = ""                            ' engleski www
    Public MatWWWal As String = ""                          ' albanski www
    Public MatRo As Double                                  ' Gustina
    Public MatCe As Double                                  ' Spec. toplota
    Public MatLa As Double                                  ' Koef. provodjenja toplote
    Public MatMi As Double                                  ' Koef. difuzije vodene pare
    Public MatXr As Double                                  ' Koef. magn suceptibiliteta
    Public MatXm As Double                                  ' Koef. mag. permeabilnosti
    Public MatCol1 As Integer                               ' Tip grupe materijala
    Public MatCol2 As Integer                               ' Tip grupe materijala
    Public MatHatch As Integer                              ' Sifra sare materijala
    Public MatKorekcija As Decimal                          ' Korekcija
    Public boja1 As Color = Color.Black                     ' Boja
    ''' <summary>
    ''' Until assigned this is Color.Empty, not black like boja1.
    ''' </summary>
    Public MatColor1 As Color                               ' Boja materijala

#End Region

End Module

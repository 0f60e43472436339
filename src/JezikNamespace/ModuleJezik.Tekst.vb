Namespace JezikNamespace
Partial Public Module ModuleJezik

    ''' <summary>
    ''' The module's shared constructor fills every table before the first read.
    ''' </summary>
    Sub New()
        TekstoviAdoK()
        TekstoviLdoZ()
    End Sub

    ''' <summary>
    ''' One table read by language: index 0 (before SubVerzija sets FormIntro.Jezik) and 1 srpski (latinica),
    ''' 2 српски (ћирилица), 3 English, 4 makedonski (latinica), 5 македонски (кирилица),
    ''' 6 English (Macedonian edition), 7 Shqip, 8 Română.
    ''' </summary>
    Private Sub T(ByRef a() As String, sr As String, srCyr As String, en As String, mk As String, mkCyr As String, sq As String, ro As String)
        a = New String() {sr, sr, srCyr, en, mk, mkCyr, en, sq, ro}
    End Sub

End Module
End Namespace

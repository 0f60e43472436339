Option Strict Off
Option Explicit On

''' <summary>
''' Legend of the energy passport: for each index a term (leg1), its symbol with unit (leg2) and
''' its explanation (leg3). Index 0 is the common description of fields without an entry of their
''' own; 1 to 18 are the legend rows printed on the last passport page and shown by
''' FormEnPasos.SubOpis and FormText.
''' </summary>
Module ModuleLegenda

    Public leg1(18) As String
    Public leg2(18) As String
    Public leg3(18) As String

    ''' <summary>
    ''' Fills the three legend arrays. pismo 0 gives Latin script; any other value gives Cyrillic
    ''' (terms and explanations only, the symbols stay as they are).
    ''' </summary>
    Public Sub SubLegenda(ByVal pismo As Integer)
        Dim i As Integer

        leg1(0) = "Energetski pasoš"
        leg2(0) = "-"
        leg3(0) = "podatak se unosi ili se preuzima iz proračuna energetske efikasnosti zgrade"

        leg1(1) = "Neto površina grejanog dela zgrade"
        leg2(1) = "Af [m²]"
        leg3(1) = "zbir neto površina podova svih grejanih prostorija zgrade"

        leg1(2) = "Zapremina grejanog dela zgrade"
        leg2(2) = "Ve [m³]"
        leg3(2) = "bruto zapremina grejanog dela zgrade, obuhvaćena termičkim omotačem"

        leg1(3) = "Faktor oblika zgrade"
        leg2(3) = "fo [1/m]"
        leg3(3) = "odnos površine termičkog omotača i zapremine grejanog dela zgrade"

        leg1(4) = "Koeficijent transmisionog toplotnog gubitka"
        leg2(4) = "H'T [W/m²K]"
        leg3(4) = "transmisioni toplotni gubitak zgrade po jedinici površine termičkog omotača"

        leg1(5) = "Broj stepen dana grejanja"
        leg2(5) = "HDD [Kdan]"
        leg3(5) = "zbir razlika unutrašnje i srednje dnevne spoljne temperature za dane grejne sezone"

        leg1(6) = "Unutrašnja projektna temperatura"
        leg2(6) = "θi [°C]"
        leg3(6) = "temperatura grejanih prostorija u zimskom periodu"

        leg1(7) = "Srednja temperatura grejnog perioda"
        leg2(7) = "θH,mn [°C]"
        leg3(7) = "srednja spoljna temperatura vazduha u toku grejne sezone"

        leg1(8) = "Godišnja potrebna toplota za grejanje"
        leg2(8) = "QH,nd [kWh/a]"
        leg3(8) = "toplota koju sistem grejanja treba da preda zgradi tokom jedne godine"

        leg1(9) = "Godišnja potrebna toplota za pripremu STV"
        leg2(9) = "QW [kWh/a]"
        leg3(9) = "toplota potrebna za pripremu sanitarne tople vode tokom jedne godine"

        leg1(10) = "Koeficijent prolaza toplote"
        leg2(10) = "U [W/m²K]"
        leg3(10) = "toplotni protok kroz 1 m² pozicije pri razlici temperatura od 1 K"

        leg1(11) = "Specifična godišnja potrebna toplota za grejanje"
        leg2(11) = "QH,nd [kWh/m²a]"
        leg3(11) = "godišnja potrebna toplota za grejanje po m² neto površine grejanog dela zgrade"

        leg1(12) = "Relativna godišnja potrebna toplota za grejanje"
        leg2(12) = "QH,nd,rel [%]"
        leg3(12) = "odnos stvarne i dozvoljene specifične potrebne toplote; određuje energetski razred"

        leg1(13) = "Godišnja potrebna toplotna energija"
        leg2(13) = "Q [kWh/a]"
        leg3(13) = "zbir toplote za grejanje i STV i toplotnih gubitaka sistema grejanja i STV"

        leg1(14) = "Godišnji toplotni gubici sistema za grejanje"
        leg2(14) = "QH,ls [kWh/a]"
        leg3(14) = "gubici proizvodnje, razvoda, predaje toplote i regulacije sistema grejanja"

        leg1(15) = "Godišnji toplotni gubici sistema STV"
        leg2(15) = "QW,ls [kWh/a]"
        leg3(15) = "gubici pripreme, skladištenja i razvoda sanitarne tople vode"

        leg1(16) = "Godišnja isporučena energija"
        leg2(16) = "Edel [kWh/a]"
        leg3(16) = "energija isporučena zgradi iz svih energenata za pokrivanje potrebne energije"

        leg1(17) = "Godišnja primarna energija"
        leg2(17) = "Eprim [kWh/a]"
        leg3(17) = "isporučena energija pomnožena faktorima primarne energije energenata"

        leg1(18) = "Godišnja emisija CO2"
        leg2(18) = "CO2 [kg/a]"
        leg3(18) = "emisija ugljen-dioksida koja nastaje korišćenjem isporučene energije"

        If pismo <> 0 Then
            For i = 0 To 18
                leg1(i) = FunLatinicaUcirilicu(leg1(i))
                leg3(i) = FunLatinicaUcirilicu(leg3(i))
            Next
        End If

    End Sub

    ''' <summary>
    ''' Serbian Latin to Cyrillic, letter by letter (lj, nj and dž are one letter each). Digits,
    ''' punctuation and the symbol "CO2" are kept as they are.
    ''' </summary>
    Private Function FunLatinicaUcirilicu(ByVal s As String) As String
        Dim lat() As String = {"dž", "lj", "nj", "a", "b", "c", "č", "ć", "d", "đ", "e", "f", "g", "h", "i", "j", "k", "l", "m", "n", "o", "p", "r", "s", "š", "t", "u", "v", "z", "ž"}
        Dim cir() As String = {"џ", "љ", "њ", "а", "б", "ц", "ч", "ћ", "д", "ђ", "е", "ф", "г", "х", "и", "ј", "к", "л", "м", "н", "о", "п", "р", "с", "ш", "т", "у", "в", "з", "ж"}
        Dim r As String = ""
        Dim p As Integer = 1
        Dim k As Integer
        Dim nasao As Boolean
        Dim deo As String
        Dim veliko As Boolean

        If s Is Nothing Then Return ""
        While p <= Len(s)
            nasao = False
            ' "CO2" is a symbol, not a word, and stays in Latin.
            If Mid(s, p, 3) = "CO2" Then
                r = r & "CO2"
                p = p + 3
                Continue While
            End If
            For k = 0 To UBound(lat)
                deo = Mid(s, p, Len(lat(k)))
                If LCase(deo) = lat(k) Then
                    veliko = (deo <> LCase(deo))
                    If veliko Then
                        r = r & UCase(cir(k))
                    Else
                        r = r & cir(k)
                    End If
                    p = p + Len(lat(k))
                    nasao = True
                    Exit For
                End If
            Next
            If Not nasao Then
                r = r & Mid(s, p, 1)
                p = p + 1
            End If
        End While
        Return r
    End Function

End Module

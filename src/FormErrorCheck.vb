' Builds a five-section validation report from data entered on other forms and shows it in
' RichTextBox1. Loading the form attaches it to MDIParent1, fixes its size and position, and runs
' SubErrorCheck once, so the report reflects the data at that moment. SubErrorCheck reads the
' FormL1 combo boxes, the geometry totals in MDIParent1.PodaciAll.PodaciE3, and the assembly grid
' and values on FormE5. Each section is its numbered heading followed either by indented problem
' lines or by the localized satisfied text. All wording comes from language tables indexed by
' FormIntro.Jezik.
Imports EvdaRen.JezikNamespace

Public Class FormErrorCheck
    Public ErrorSklopovi As String = ""
    Public ErrorText As String = ""

    Private Sub FormErrorCheck_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.MdiParent = MDIParent1
        Me.Width = 600 : Me.Height = 500 : Me.Top = 100 : Me.Left = 200
        Call SubErrorCheck()
    End Sub
    ''' <summary>
    ''' Rebuilds ErrorText from scratch on every call, so calling it again refreshes the report. The
    ''' public field keeps the last report after the method returns.
    ''' </summary>
    Public Sub SubErrorCheck()
        ErrorText = ""
        Dim TextBas As String
        Dim J As Integer
        Dim Tstr1 As String
        Dim Podnaslov, Competenice, GubiciSistema As String
        Dim TypeKlasa As String
        Dim TypeKlasaBroj As Integer
        Dim A, U, Umax As Decimal
        Dim Fx, FxE, FxS, FxW, FxN, G, AlfaFactor As Decimal
        Dim ID As String
        Dim Ndif, NLetnje As Integer
        Dim ErrorTextPasos As String
        Dim Trans As String
        Dim Vent As String
        Dim I, L, Ll As Integer
        '
        TextBas = "1. " & Tipologija(FormIntro.Jezik) & ""
        ' Section 1: each empty FormL1 combo adds one line carrying that combo's label text.
        ' Chr(13) serves as the line separator until the final replacement.
        ErrorTextPasos = ""
        '
        If FormL1.ComboBoxZgradaPostojecaNova.Text = "" Then
            ErrorTextPasos = ErrorTextPasos & "   - " & FormL1.LabTipZgrade.Text & Chr(13)
        End If
        '
        If FormL1.ComboBoxNamenaZgrade.Text = "" Then
            ErrorTextPasos = ErrorTextPasos & "   - " & FormL1.LabNamenaZgrade.Text & Chr(13)
        End If
        '
        If FormL1.ComboBoxNamenaZgradeZaEnergetskiRazred.Text = "" Then
            ErrorTextPasos = ErrorTextPasos & "   - " & FormL1.LabVrstaZgrade.Text & Chr(13)
        End If
        '
        If ErrorTextPasos <> "" Then
            ErrorTextPasos = TextBas & Chr(13) & ErrorTextPasos
        Else
            ErrorTextPasos = TextBas & " " & ZadovoljavaVelikaSlova(FormIntro.Jezik) & Chr(13)
        End If
        '
        'GEOMETRIJA
        Tstr1 = "2. " & Geometrija(FormIntro.Jezik)
        Podnaslov = ""
        ' Section 2 flags any of the three values at or below 1, then flags a wrong ordering. The
        ' code expects Af < V.netto < V.bruto, e.g. Af = 120 with V.netto = 100 adds the Af >=
        ' V.netto line. Rezerva1DecimalMatrix(1, 1) is the value these messages label V.bruto.
        If MDIParent1.PodaciAll.PodaciE3.AgrejanoKorisno <= 1 Then Podnaslov = Podnaslov & "   - " & ModuleJezik.KorisnaGrejanaPovrsinaPoda(FormIntro.Jezik) & "  Af <=1 " & Chr(13)
        If MDIParent1.PodaciAll.PodaciE3.ZapreminaGrejanogProstora <= 1 Then Podnaslov = Podnaslov & "   - " & ModuleJezik.ZapreminaGrejanogProstora(FormIntro.Jezik) & "  V.netto <=1 " & Chr(13)
        If MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(1, 1) <= 1 Then Podnaslov = Podnaslov & "   - " & ModuleJezik.ZapreminaOmotaca(FormIntro.Jezik) & "  V.bruto <=1 " & Chr(13)
        '
        If MDIParent1.PodaciAll.PodaciE3.AgrejanoKorisno >= MDIParent1.PodaciAll.PodaciE3.ZapreminaGrejanogProstora Then
            Podnaslov = Podnaslov & "   - " & ModuleJezik.KorisnaGrejanaPovrsinaPoda(FormIntro.Jezik) & "  >=  " & ModuleJezik.ZapreminaGrejanogProstora(FormIntro.Jezik) & " ( Af >= V.netto )" & Chr(13)
        End If
        '
        If MDIParent1.PodaciAll.PodaciE3.AgrejanoKorisno >= MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(1, 1) Then
            Podnaslov = Podnaslov & "   - " & ModuleJezik.KorisnaGrejanaPovrsinaPoda(FormIntro.Jezik) & "  >=  " & ModuleJezik.ZapreminaOmotaca(FormIntro.Jezik) & " ( Af >= V.bruto )" & Chr(13)
        End If
        If MDIParent1.PodaciAll.PodaciE3.ZapreminaGrejanogProstora >= MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(1, 1) Then
            Podnaslov = Podnaslov & "   - " & ModuleJezik.ZapreminaGrejanogProstora(FormIntro.Jezik) & "  >=  " & ModuleJezik.ZapreminaOmotaca(FormIntro.Jezik) & " ( V.netto >= V.bruto )" & Chr(13)
        End If
        '
        If MDIParent1.PodaciAll.PodaciE3.PovrsinaOmotaca <= 0 Then
            Podnaslov = Podnaslov & "   - " & ModuleJezik.PovrsinaOmotacaAutoInput(FormIntro.Jezik) & "  <=  0 " & Chr(13)
        End If
        '
        If Podnaslov <> "" Then
            Podnaslov = Tstr1 & Chr(13) & Podnaslov
        Else
            Podnaslov = Tstr1 & " " & ZadovoljavaVelikaSlova(FormIntro.Jezik) & Chr(13)
        End If
        'MATRICA - SKLOPOVI
        ID = ""
        L = 0
        Competenice = ""
        TypeKlasa = "3. " & Sklopovi(FormIntro.Jezik) & Chr(13)
        ' Section 3 walks the grid rows in order and stops at the first row with an empty ID. An
        ' empty first row reports no assemblies, an empty second row reports only one, and an
        ' empty row further down ends the list with no message. An empty grid leaves only the
        ' heading.
        For J = 0 To FormE5.DataGridView2.RowCount - 1
            TypeKlasaBroj = Val(FormE5.DataGridView2.Item("ColTip", J).Value)
            ' A cell value of Nothing converts to a Nothing string, which VB string comparison
            ' treats as equal to "", so that row counts as empty.
            ID = FormE5.DataGridView2.Item("ColID", J).Value
            L = 0
            If ID = "" Then
                If J = 0 Then Competenice = Competenice & "   - " & NemaDefinisanihSklopova(FormIntro.Jezik) & Chr(13)
                If J = 1 Then Competenice = Competenice & "   - " & SamoJedanDefinisanSklop(FormIntro.Jezik) & Chr(13)
                Exit For
            Else
                ' Val reads text up to the first character it cannot parse and accepts only a
                ' period as the decimal point. For example, the text "0,35" gives 0 and is then
                ' reported as <=0.
                U = Val(FormE5.DataGridView2.Item("ColU", J).Value)
                Umax = Val(FormE5.DataGridView2.Item("ColUmax", J).Value)
                A = Val(FormE5.DataGridView2.Item("ColA", J).Value)
                FxE = Val(FormE5.DataGridView2.Item("ColAeast", J).Value)
                FxS = Val(FormE5.DataGridView2.Item("ColAsouth", J).Value)
                FxW = Val(FormE5.DataGridView2.Item("ColAwest", J).Value)
                FxN = Val(FormE5.DataGridView2.Item("ColAnorth", J).Value)
                Fx = Val(FormE5.DataGridView2.Item("ColFx", J).Value)
                G = Val(FormE5.DataGridView2.Item("ColG", J).Value)
                AlfaFactor = Val(FormE5.DataGridView2.Item("ColFactorAlfa", J).Value)
                Ndif = Val(FormE5.DataGridView2.Item("ColumnDifuzija", J).Value)
                NLetnje = Val(FormE5.DataGridView2.Item("ColumnLetnjaStabilnost", J).Value)
                Competenice = Competenice & "         Pos." & J + 1 & " ( " & ID & " )"
                ' L counts this row's faults. In a single-line If, the statements after the colon
                ' also depend on the condition, so L grows only when a check fails. All faults are
                ' appended to the same line as the row label.
                If U > Umax Then Competenice = Competenice & "  :  " & ProlazToploteNeZadovoljava(FormIntro.Jezik) & "  (U>Umax) " : L = L + 1
                '
                If U <= 0 Then Competenice = Competenice & "   ;  " & "U<=0 " : L = L + 1
                If Umax <= 0 Then Competenice = Competenice & "   ;  " & "Umax<=0 " : L = L + 1
                If A <= 0 Then Competenice = Competenice & "   ;  " & "A<=0 " : L = L + 1
                If Fx <= 0 Then Competenice = Competenice & "   ;  " & "Fx<=0 " : L = L + 1
                '
                If TypeKlasaBroj = 1 Or TypeKlasaBroj = 10 Or TypeKlasaBroj = 14 Or TypeKlasaBroj = 23 Or TypeKlasaBroj = 24 Then
                    If FxE <= 0 And FxS <= 0 And FxW <= 0 And FxN <= 0 Then Competenice = Competenice & "   ;  " & "A (East/South/West/North) <=0 -  " & SolarniDobiciSeNeMoguSracunati(FormIntro.Jezik) : L = L + 1
                End If
                If TypeKlasaBroj = 10 Or TypeKlasaBroj = 12 Or TypeKlasaBroj = 14 Or TypeKlasaBroj = 23 Then
                    If G <= 0 Then Competenice = Competenice & "   ;  " & "Gglass <=0 -  " & SolarniDobiciSeNeMoguSracunati(FormIntro.Jezik) : L = L + 1
                End If
                If TypeKlasaBroj = 1 Or TypeKlasaBroj = 5 Or TypeKlasaBroj = 6 Or TypeKlasaBroj = 7 Or TypeKlasaBroj = 8 Or TypeKlasaBroj = 24 Then
                    If AlfaFactor <= 0 Then Competenice = Competenice & "   ; " & ApsorpcionFaktorAlfa(FormIntro.Jezik) & " <=0  -  " & SolarniDobiciSeNeMoguSracunati(FormIntro.Jezik) : L = L + 1
                End If
                '
                Select Case Ndif
                    Case 0
                    Case 1
                    Case 2
                        Competenice = Competenice & "   ; " & ModuleJezik.Difuzija(FormIntro.Jezik) & " " & NeZadovoljavaVelikaSlova(FormIntro.Jezik) : L = L + 1
                End Select
                Select Case NLetnje
                    Case 0
                    Case 1
                    Case 2
                        Competenice = Competenice & "   ; " & ModuleJezik.LetnjaStabilnost(FormIntro.Jezik) & " " & NeZadovoljavaVelikaSlova(FormIntro.Jezik) : L = L + 1
                End Select
                ' A row with no faults gets the satisfied text instead, so every listed row ends
                ' with exactly one Chr(13).
                If L > 0 Then
                    Competenice = Competenice & Chr(13)
                Else
                    Competenice = Competenice & " " & ZadovoljavaVelikaSlova(FormIntro.Jezik) & Chr(13)
                End If
            End If
        Next
        '
        Competenice = TypeKlasa & Competenice
        '
        GubiciSistema = ""
        Trans = "4. " & TransmisioniGubici(FormIntro.Jezik)
        ' Section 4 fails first on a non-positive SumaAUF. Otherwise, when the warning label on
        ' FormE5 is visible, its text is copied in as the message, so that wording comes from
        ' FormE5.
        If MDIParent1.PodaciAll.PodaciE3.SumaAUF <= 0 Then
            GubiciSistema = Trans & Chr(13)
            GubiciSistema = GubiciSistema & "   - " & "Ht = 0 "
        Else
            If FormE5.LabelTransmisioniUpozorenje.Visible Then
                GubiciSistema = Trans & Chr(13)
                GubiciSistema = GubiciSistema & "   - " & FormE5.LabelTransmisioniUpozorenje.Text
            Else
                GubiciSistema = Trans & " " & ZadovoljavaVelikaSlova(FormIntro.Jezik) & Chr(13)
            End If
        End If
        '
        Dim vEr As String
        vEr = ""
        Vent = "5. " & VentilacioniGubici(FormIntro.Jezik)
        ' Section 5 checks only that FormE5.Qv is positive.
        If FormE5.Qv <= 0 Then
            vEr = Vent & Chr(13)
            vEr = vEr & "   - " & "Hv = 0 "
        Else
            vEr = Vent & " " & ZadovoljavaVelikaSlova(FormIntro.Jezik) & Chr(13)
        End If
        '
        ErrorText = ErrorTextPasos & Chr(13)
        ErrorText = ErrorText & Podnaslov & Chr(13)
        ErrorText = ErrorText & Competenice & Chr(13)
        ErrorText = ErrorText & GubiciSistema & Chr(13)
        ErrorText = ErrorText & vEr & Chr(13)
        ' Every Chr(13) is widened to CR LF before the report is displayed.
        RichTextBox1.Text = ErrorText.Replace(Chr(13), vbCrLf)
    End Sub
End Class

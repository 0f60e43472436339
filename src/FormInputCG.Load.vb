' Loads the central-heating input form: it makes the form an MDI child, gives each DataGridView
' its row count and localized row names, then restores every grid and text box from row 13 of
' MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix. Each code string from that row is normalized
' to the current DecSeparator, written back to the matrix, shown in its text box and passed to
' SubReadGridCode. Grids are sized and labelled before any code is read into them. The dependent
' calculations and the zone import run only after their inputs are loaded, and OnLoadBoolean
' brackets the whole sequence.
Option Strict Off
Option Explicit On

Imports EvdaRen.JezikNamespace
Partial Public Class FormInputCG
    Inherits System.Windows.Forms.Form
#Region "Form load"
    Private Sub FormInputCG_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Stays True while every grid and text box below is filled and is reset only as the last
        ' step, so anything that reads it during these assignments sees the form as still loading.
        OnLoadBoolean = True

        ' Makes this form a child window of MDIParent1 before any of its controls are filled.
        MdiParent = MDIParent1

        Dim i As Integer
        Dim n As String
        Dim MyString As String
        ' X is declared As Object and Option Strict is Off, so X.RowCount, X.item and the
        ' lowercase X.rowcount are late-bound and resolved at run time on whichever grid X
        ' currently holds.
        Dim X As Object

        MyString = ""

        ''======================================================================================================================
        ''Centralno grijanje okvirni inpuy - Datagridview
        ''======================================================================================================================

        X = DataGridViewEnergijaCG       'podesavanje vrsta preko kojih se definise potrosnja toplotne energije - broj vrsta i naziv vrste            
        X = DataGridViewOpstiPodaciZoneCG

        ' Only the grid assigned last, DataGridViewOpstiPodaciZoneCG, receives this single row.
        X.RowCount = 1

        ''======================================================================================================================
        '' podesavanje visine vrsta grida i punjenje naziva
        ''======================================================================================================================
        X = DataGridViewEnergijaCG

        n = "ColumnNaziv"

        ' Nine rows are created first, because the item assignments below address rows 0 to 8 by
        ' the name column and need those rows to exist.
        X.RowCount = 9

        ' Every label comes from a language function indexed by FormIntro.Jezik, so the row names
        ' follow the language chosen on the intro form.
        X.item(n, 0).value = LozUlje(FormIntro.Jezik)

        X.item(n, 1).value = Mazut(FormIntro.Jezik)

        X.item(n, 2).value = TNG(FormIntro.Jezik)

        X.item(n, 3).value = Ugalj(FormIntro.Jezik)

        X.item(n, 4).value = Drvo(FormIntro.Jezik)

        X.item(n, 5).value = ToplotnaPumpa(FormIntro.Jezik)

        ' Rows 6 to 8 are built from two localized words, with the second one in parentheses, to
        ' tell apart sources that share the first word.
        X.item(n, 6).value = ElektricnaEnergija(FormIntro.Jezik) & " (" & DirektnaUpotreba(FormIntro.Jezik) & ")"

        X.item(n, 7).value = DaljinskoGrijanje(FormIntro.Jezik) & " (" & Kogeneracija(FormIntro.Jezik) & ")"

        X.item(n, 8).value = DaljinskoGrijanje(FormIntro.Jezik) & " (" & Toplana(FormIntro.Jezik) & ")"

        X = DataGridViewOIEcg

        X.RowCount = 5

        n = "ColumnOIEnaziv"

        X.item(n, 0).value = SolarnaTermalna(FormIntro.Jezik)

        X.item(n, 1).value = Biomasa(FormIntro.Jezik)

        X.item(n, 2).value = Geotermalna(FormIntro.Jezik)

        X.item(n, 3).value = Vjetar(FormIntro.Jezik)

        ' The last renewable row joins two localized words with a space instead of using a single
        ' label.
        X.item(n, 4).value = Fotonaponski(FormIntro.Jezik) & " " & Sistemi(FormIntro.Jezik)

        X = DataGridViewPasivnaCG

        X.RowCount = 1

        n = "ColumnPasivnaNaziv"

        X.item(n, 0).value = ZastitaOdSunca(FormIntro.Jezik)

        X = DataGridViewGeneratorEnergijeCG

        ' The Ventilacija label is used twice, on row 1 after heating and on row 3 after cooling,
        ' so the row index, not the name, separates the two entries.
        X.rowcount = 5

        n = "ColumnGeneratorEnergijeNaziv"

        X.item(n, 0).value = Grijanje(FormIntro.Jezik)

        X.item(n, 1).value = Ventilacija(FormIntro.Jezik)

        X.item(n, 2).value = Hladjenje(FormIntro.Jezik)

        X.item(n, 3).value = Ventilacija(FormIntro.Jezik)

        X.item(n, 4).value = STV(FormIntro.Jezik)

        X = DataGridViewRazvodRegulacijaCG

        ' The ten rows form five pairs: each system has a Tip row followed by an Efikasnost row.
        ' The name is written only on the first row of each pair, and the second row gets an empty
        ' name. For example, rows 0 and 1 both belong to Grijanje.
        X.rowcount = 10

        n = "ColumnRazvodRegulacijaNaziv"

        X.item(n, 0).value = Grijanje(FormIntro.Jezik)

        X.item(n, 1).value = ""

        X.item(n, 2).value = MasVentilacija(FormIntro.Jezik)

        X.item(n, 3).value = ""

        X.item(n, 4).value = Hladjenje(FormIntro.Jezik)

        X.item(n, 5).value = ""

        X.item(n, 6).value = MasVentilacija(FormIntro.Jezik)

        X.item(n, 7).value = ""

        X.item(n, 8).value = STV(FormIntro.Jezik)

        X.item(n, 9).value = ""

        ' Even rows are labelled Tip and odd rows Efikasnost, which matches the pairing set in the
        ' name column above.
        n = "ColumnRazvodRegulacijaTipEfikasnost"

        X.item(n, 0).value = Tip(FormIntro.Jezik)

        X.item(n, 1).value = Efikasnost(FormIntro.Jezik)

        X.item(n, 2).value = Tip(FormIntro.Jezik)

        X.item(n, 3).value = Efikasnost(FormIntro.Jezik)

        X.item(n, 4).value = Tip(FormIntro.Jezik)

        X.item(n, 5).value = Efikasnost(FormIntro.Jezik)

        X.item(n, 6).value = Tip(FormIntro.Jezik)

        X.item(n, 7).value = Efikasnost(FormIntro.Jezik)

        X.item(n, 8).value = Tip(FormIntro.Jezik)

        X.item(n, 9).value = Efikasnost(FormIntro.Jezik)

        X = DataGridViewVentilacijaInfiltracijaCG

        X.rowcount = 1

        X = DataGridViewRezimRadaCG

        ' The row order is the same as in the energy generator grid, but without the last STV row.
        X.rowcount = 4

        n = "ColumnRezimRadaNaziv"

        X.item(n, 0).value = Grijanje(FormIntro.Jezik)

        X.item(n, 1).value = Ventilacija(FormIntro.Jezik)

        X.item(n, 2).value = Hladjenje(FormIntro.Jezik)

        X.item(n, 3).value = Ventilacija(FormIntro.Jezik)

        X = DataGridViewSistemRasvjeteCG

        X.rowcount = 2

        n = "ColumnSistemRasvjeteNaziv"

        X.item(n, 0).value = Unutrasnja(FormIntro.Jezik)

        X.item(n, 1).value = Spoljna(FormIntro.Jezik)

        X = DataGridViewOpremaUredjajiCG

        X.rowcount = 2

        n = "ColumnOpremaUredjajiNaziv"

        X.item(n, 0).value = OpremaUredjaji(FormIntro.Jezik)

        X.item(n, 1).value = PumpeVentilatoriOstalo(FormIntro.Jezik)

        X = DataGridViewGtotCG

        X.rowcount = 30

        ' This loop runs only to RowCount - 1 and writes i into row i - 1, so the 30 rows are
        ' numbered 1 to 29 and row index 29 keeps an empty first column.
        For i = 1 To X.rowcount - 1

            X.item(0, i - 1).value = i

        Next

        X = DataGridViewInfiltracijaCG

        X.rowcount = 50

        ' Unlike the Gtot grid, all 50 rows are numbered here: row 0 gets 1 and row 49 gets 50.
        For i = 1 To 50

            X.item(0, i - 1).value = i

        Next

        X = DataGridViewBrojIzmjenaVazduhaCG

        X.rowcount = 50

        For i = 1 To 50

            X.item(0, i - 1).value = i

        Next

        ' Row 13 of the shared matrix holds this form's data. Odd columns 3 to 23 hold grid codes,
        ' and each even column after them holds the matching description. Columns 25, 28, 30 and
        ' 33 to 35 are read further down.
        EnergijaCGcode = MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 3)

        ' Only the decimal separator is changed. With DecSeparator "." the string "12,5" becomes
        ' "12.5", and with "," it goes the other way. For any other separator the string is left
        ' unchanged.
        If DecSeparator = "." Then EnergijaCGcode = Replace(EnergijaCGcode, ",", DecSeparator)
        If DecSeparator = "," Then EnergijaCGcode = Replace(EnergijaCGcode, ".", DecSeparator)

        ' The normalized string is written back, so the stored copy and the text box stay in the
        ' same number format.
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 3) = EnergijaCGcode

        TextBoxEnergijaCGcode.Text = EnergijaCGcode

        ' This runs after the grid's rows and names are set above, so the code is read into a grid
        ' that is already labelled.
        SubReadGridCode(1, EnergijaCGcode, DataGridViewEnergijaCG, True, 0)

        ' Description strings are only copied to their text boxes; they are not normalized.
        EnergijaCGopis = MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 4)

        TextBoxEnergijaCGopis.Text = EnergijaCGopis

        OIEcgCode = MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 5)

        If DecSeparator = "." Then OIEcgCode = Replace(OIEcgCode, ",", DecSeparator)
        If DecSeparator = "," Then OIEcgCode = Replace(OIEcgCode, ".", DecSeparator)

        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 5) = OIEcgCode

        TextBoxOIEcgCode.Text = OIEcgCode

        SubReadGridCode(1, OIEcgCode, DataGridViewOIEcg, True, 0)

        OIEcgOpis = MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 6)

        TextBoxOIEcgOpis.Text = OIEcgOpis

        PasivnaCgCode = MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 7)

        If DecSeparator = "." Then PasivnaCgCode = Replace(PasivnaCgCode, ",", DecSeparator)
        If DecSeparator = "," Then PasivnaCgCode = Replace(PasivnaCgCode, ".", DecSeparator)

        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 7) = PasivnaCgCode

        TextBoxPasivnaCgCode.Text = PasivnaCgCode

        SubReadGridCode(1, PasivnaCgCode, DataGridViewPasivnaCG, True, 0)

        PasivnaCgOpis = MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 8)

        TextBoxPasivnaCgOpis.Text = PasivnaCgOpis

        GeneratorEnergijeCGcode = MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 9)

        If DecSeparator = "." Then GeneratorEnergijeCGcode = Replace(GeneratorEnergijeCGcode, ",", DecSeparator)
        If DecSeparator = "," Then GeneratorEnergijeCGcode = Replace(GeneratorEnergijeCGcode, ".", DecSeparator)

        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 9) = GeneratorEnergijeCGcode

        TextBoxGeneratorEnergijeCgCode.Text = GeneratorEnergijeCGcode

        SubReadGridCode(1, GeneratorEnergijeCGcode, DataGridViewGeneratorEnergijeCG, True, 0)

        GeneratorEnergijeCGopis = MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 10)

        TextBoxGeneratorEnergijeCgOpis.Text = GeneratorEnergijeCGopis

        RazvodRegulacijaCGcode = MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 11)

        If DecSeparator = "." Then RazvodRegulacijaCGcode = Replace(RazvodRegulacijaCGcode, ",", DecSeparator)
        If DecSeparator = "," Then RazvodRegulacijaCGcode = Replace(RazvodRegulacijaCGcode, ".", DecSeparator)

        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 11) = RazvodRegulacijaCGcode

        TextBoxRazvodRegulacijaCgCode.Text = RazvodRegulacijaCGcode

        SubReadGridCode(1, RazvodRegulacijaCGcode, DataGridViewRazvodRegulacijaCG, True, 0)

        RazvodRegulacijaCGopis = MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 12)

        TextBoxRazvodRegulacijaCgOpis.Text = RazvodRegulacijaCGopis

        VentilacijaInfiltracijaCGcode = MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 13)

        If DecSeparator = "." Then VentilacijaInfiltracijaCGcode = Replace(VentilacijaInfiltracijaCGcode, ",", DecSeparator)
        If DecSeparator = "," Then VentilacijaInfiltracijaCGcode = Replace(VentilacijaInfiltracijaCGcode, ".", DecSeparator)

        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 13) = VentilacijaInfiltracijaCGcode

        TextBoxVentilacijaInfiltracijaCgCode.Text = VentilacijaInfiltracijaCGcode

        SubReadGridCode(1, VentilacijaInfiltracijaCGcode, DataGridViewVentilacijaInfiltracijaCG, True, 0)

        VentilacijaInfiltracijaCGopis = MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 14)

        TextBoxVentilacijaInfiltracijaCgOpis.Text = VentilacijaInfiltracijaCGopis

        RezimRadaCGcode = MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 15)

        If DecSeparator = "." Then RezimRadaCGcode = Replace(RezimRadaCGcode, ",", DecSeparator)
        If DecSeparator = "," Then RezimRadaCGcode = Replace(RezimRadaCGcode, ".", DecSeparator)

        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 15) = RezimRadaCGcode

        TextBoxRezimRadaCgCode.Text = RezimRadaCGcode

        SubReadGridCode(1, RezimRadaCGcode, DataGridViewRezimRadaCG, True, 0)

        RezimRadaCGopis = MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 16)

        TextBoxRezimRadaCgOpis.Text = RezimRadaCGopis

        SistemRasvjeteCGcode = MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 17)

        If DecSeparator = "." Then SistemRasvjeteCGcode = Replace(SistemRasvjeteCGcode, ",", DecSeparator)
        If DecSeparator = "," Then SistemRasvjeteCGcode = Replace(SistemRasvjeteCGcode, ".", DecSeparator)

        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 17) = SistemRasvjeteCGcode

        TextBoxSistemRasvjeteCgCode.Text = SistemRasvjeteCGcode

        SubReadGridCode(1, SistemRasvjeteCGcode, DataGridViewSistemRasvjeteCG, True, 0)

        SistemRasvjeteCGopis = MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 18)

        TextBoxSistemRasvjeteCgOpis.Text = SistemRasvjeteCGopis

        OpremaUredjajiCGcode = MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 19)

        If DecSeparator = "." Then OpremaUredjajiCGcode = Replace(OpremaUredjajiCGcode, ",", DecSeparator)
        If DecSeparator = "," Then OpremaUredjajiCGcode = Replace(OpremaUredjajiCGcode, ".", DecSeparator)

        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 19) = OpremaUredjajiCGcode

        TextBoxOpremaUredjajiCgCode.Text = OpremaUredjajiCGcode

        SubReadGridCode(1, OpremaUredjajiCGcode, DataGridViewOpremaUredjajiCG, True, 0)

        OpremaUredjajiCGopis = MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 20)

        TextBoxOpremaUredjajiCgOpis.Text = OpremaUredjajiCGopis

        OpstiPodaciZoneCGcode = MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 21)

        If DecSeparator = "." Then OpstiPodaciZoneCGcode = Replace(OpstiPodaciZoneCGcode, ",", DecSeparator)
        If DecSeparator = "," Then OpstiPodaciZoneCGcode = Replace(OpstiPodaciZoneCGcode, ".", DecSeparator)

        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 21) = OpstiPodaciZoneCGcode

        TextBoxOpstiPodaciZoneCGcode.Text = OpstiPodaciZoneCGcode

        SubReadGridCode(1, OpstiPodaciZoneCGcode, DataGridViewOpstiPodaciZoneCG, True, 0)

        ' The description for the general zone data sits in column 22 and is shown in the envelope
        ' description box.
        OmotacCGopis = MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 22)

        TextBoxOmotacCgOpis.Text = OmotacCGopis

        InfiltracijaCGcode = MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 23)

        If DecSeparator = "." Then InfiltracijaCGcode = Replace(InfiltracijaCGcode, ",", DecSeparator)
        If DecSeparator = "," Then InfiltracijaCGcode = Replace(InfiltracijaCGcode, ".", DecSeparator)

        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 23) = InfiltracijaCGcode

        TextBoxInfiltracijaCGcode.Text = InfiltracijaCGcode

        SubReadGridCode(1, InfiltracijaCGcode, DataGridViewInfiltracijaCG, True, 0)

        InfiltracijaCGopis = MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 24)

        TextBoxInfiltracijaCgOpis.Text = InfiltracijaCGopis

        ' The air-change block uses columns 33 to 35 instead of continuing the odd/even sequence,
        ' and adds a third value for the room.
        BrojIzmjenaVazduhaCGcode = MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 33)

        If DecSeparator = "." Then BrojIzmjenaVazduhaCGcode = Replace(BrojIzmjenaVazduhaCGcode, ",", DecSeparator)
        If DecSeparator = "," Then BrojIzmjenaVazduhaCGcode = Replace(BrojIzmjenaVazduhaCGcode, ".", DecSeparator)

        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 33) = BrojIzmjenaVazduhaCGcode

        TextBoxBrojIzmjenaVazduhaCGcode.Text = BrojIzmjenaVazduhaCGcode

        SubReadGridCode(1, BrojIzmjenaVazduhaCGcode, DataGridViewBrojIzmjenaVazduhaCG, True, 0)

        BrojIzmjenaVazduhaCGopis = MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 34)

        TextBoxBrojIzmjenaVazduhaCgOpis.Text = BrojIzmjenaVazduhaCGopis

        BrojIzmjenaVazduhaCGprostorija = MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 35)

        TextBoxProstorija.Text = BrojIzmjenaVazduhaCGprostorija

        ' Called only after both the air-change grid and the room text box are filled, since both
        ' were set just before.
        SubCalcBrojIzmjenaVazduha()

        KoefTransmisionihGubitakaCgOpis = MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 28)

        TextBoxKoefTransmisionihGubitakaCgOpis.Text = KoefTransmisionihGubitakaCgOpis

        ' Builds the label text from the glazing factor fw held on FormE5 and then picks the g.tot
        ' requirement from fw and the climate zone.
        MyString = JezikNamespace.ModuleJezik.FaktorZastakljenja(FormIntro.Jezik) & "  fw = " & FormE5.FaktorZastakljenja

        ' An fw of exactly 0.4 goes to the Else branch. For example, fw = 0.3 in zone 2 gives
        ' "g.tot * fw < 0.25", while fw = 0.5 in zone 1 gives "g.tot ≤ 0.5".
        If FormE5.FaktorZastakljenja < 0.4 Then

            MyString = MyString & " < 0.4 "

            ' Zone 1 gets the stricter limit; any other CGzona value falls to the second limit.
            If FormL1.CGzona = 1 Then GtotZahtjevCG = "g.tot * fw < 0.20" Else GtotZahtjevCG = "g.tot * fw < 0.25"

        Else

            MyString = MyString & " ≥ 0.4 "

            If FormL1.CGzona = 1 Then GtotZahtjevCG = "g.tot ≤ 0.5" Else GtotZahtjevCG = "g.tot ≤ 0.6"

        End If

        LabelFaktorZastakljenja.Text = MyString

        ' The localized word for requirement is put in front of the rule chosen above before it is
        ' shown.
        GtotZahtjevCG = Zahtjev(FormIntro.Jezik) & ": " & GtotZahtjevCG

        LabelGtotZahtjev.Text = GtotZahtjevCG

        GtotCGcode = MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 25)

        If DecSeparator = "." Then GtotCGcode = Replace(GtotCGcode, ",", DecSeparator)
        If DecSeparator = "," Then GtotCGcode = Replace(GtotCGcode, ".", DecSeparator)

        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 25) = GtotCGcode

        TextBoxGtotCGcode.Text = GtotCGcode

        SubReadGridCode(1, GtotCGcode, DataGridViewGtotCG, True, 0)

        ' Runs after the Gtot grid has been filled from its code, so it works on the loaded
        ' values.
        SubCalculateGtot()

        ' Shows the climate zone number from FormL1, the same value used above to choose the g.tot
        ' limit.
        LabelKlimatskaZonaCG.Text = JezikNamespace.ModuleJezik.KlimatskaZona(FormIntro.Jezik) & " " & FormL1.CGzona

        ZahtjeviZaZastituOdSuncaCgOpis = MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 30)

        TextBoxZahtjeviZaZastituOdSuncaCgOpis.Text = ZahtjeviZaZastituOdSuncaCgOpis

        ' The property grid edits the PodaciOpstiPodaciZoneCG object of PodaciNew directly. The
        ' grid codes above, by contrast, come from PodaciAll.
        PropertyGridOpstiPodaciZone.SelectedObject = MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG

        ' Runs after DataGridViewOpstiPodaciZoneCG has been filled from the code in column 21.
        SubReadFromDataGridViewOpstiPodaciZoneCG()

        SubImportOmotac()

        ' Cleared only after the zone import, so the flag is still True during every load step.
        OnLoadBoolean = False


    End Sub
#End Region
End Class

Option Strict Off
Option Explicit On

Imports System.Drawing.Printing

''' <summary>
''' Energy certificate of the Macedonian rules (FormIntro.PropisiSelected = 1). The general data
''' grid (rows 0..29), the assembly table copied from FormE5.DataGridView2, three balance tables and
''' the proposed measures are printed by SubDrawPasosMakStr1OLD, SubDrawPasosMakStr2,
''' SubDrawPasosMakStr3 and SubPrintPrelogMera.
''' The user's entries are kept in row 8 of Rezerva1StringMatrix: column 1 the general data grid,
''' 2 to 4 the balance tables, 5 the proposed measures.
''' </summary>
Partial Public Class FormMakPasos
    Inherits System.Windows.Forms.Form

    ' Rows of DataGridViewOpstiPodaci. Row 0 holds the vertical title of page 1, rows 1 to 22 are
    ' printed as the general data table and the rows after them in the signature block.
    Public RowVlasnik As Integer = 1
    Public RowLokacija As Integer = 2
    Public RowKatastarskiBroj As Integer = 3
    Public RowKategorija As Integer = 4
    Public RowNovaRekonstrukcija As Integer = 5
    Public RowKlimatskaZona As Integer = 6
    Public RowGodinaZavrsetkaIzgradnje As Integer = 7
    Public RowGodinaZavrsetkaTehnickihSistema As Integer = 8
    Public RowGodinaEnergetskeObnove As Integer = 9
    Public RowImeIzvodjacaRadova As Integer = 10
    Public RowBrojKorisnika As Integer = 11
    Public RowBrojSpratova As Integer = 12
    Public RowBrojStanova As Integer = 13
    Public RowUkupnaPovrsinaPodaUzgradi As Integer = 14
    Public RowNetoKorisnaPovrsinaPoda As Integer = 15
    Public RowZagrevanVolumenZgrade As Integer = 16
    Public RowNetoGrejanVolumen As Integer = 17
    Public RowNacinGrejanja As Integer = 18
    Public RowNacinHladjenja As Integer = 19
    Public RowNacinVentilacije As Integer = 20
    Public RowNacinKoriscenjaOIE As Integer = 21
    Public RowRegBroj As Integer = 23
    Public RowIzdavacSertifikata As Integer = 24
    Public RowDatumIzdavanjaVazenja As Integer = 25
    Public RowImeIzvrsitelja As Integer = 26

    ''' <summary>
    ''' Colour of the printed side band and heading box: 0 gray, 1 green.
    ''' </summary>
    Public ColorMode As Integer = 0

    ' Page state of the certificate preview (pages 1 to 4).
    Private StranaMak As Integer = 1

    Private Sub FormMakPasos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MdiParent = MDIParent1
        FormE5.MakPasosBoolean = True

        ComboBoxColorMode.SelectedIndex = ColorMode

        SubOpstiPodaci()
        SubSklopovi()
        SubBilans()

        TextBoxPredlogMera.Text = MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(8, 5)
    End Sub

    ''' <summary>
    ''' Writes the row captions, reads back the saved entries and puts the project's current
    ''' location, climate zone, area and volumes in their rows.
    ''' </summary>
    Public Sub SubOpstiPodaci()
        Dim J As Integer = FormIntro.Jezik
        Dim i As Integer

        With DataGridViewOpstiPodaci
            .RowCount = 30
            For i = 1 To 22
                .Item("ColumnBr", i).Value = i
            Next
            .Item("ColumnOpis", 0).Value = JezikNamespace.ModuleJezik.PodaciZaZgradu(J)
            .Item("ColumnOpis", RowVlasnik).Value = JezikNamespace.ModuleJezik.Vlasnik(J)
            .Item("ColumnOpis", RowLokacija).Value = JezikNamespace.ModuleJezik.Lokacija(J)
            .Item("ColumnOpis", RowKatastarskiBroj).Value = JezikNamespace.ModuleJezik.KatastarskiBroj(J)
            .Item("ColumnOpis", RowKategorija).Value = JezikNamespace.ModuleJezik.Kategorija(J)
            .Item("ColumnOpis", RowNovaRekonstrukcija).Value = JezikNamespace.ModuleJezik.Nova(J) & " / " & JezikNamespace.ModuleJezik.Rekonstrukcija(J)
            .Item("ColumnOpis", RowKlimatskaZona).Value = JezikNamespace.ModuleJezik.KlimatskaZona(J)
            .Item("ColumnOpis", RowGodinaZavrsetkaIzgradnje).Value = JezikNamespace.ModuleJezik.GodinaZavrsetkaIzgradnje(J)
            .Item("ColumnOpis", RowGodinaZavrsetkaTehnickihSistema).Value = JezikNamespace.ModuleJezik.GodinaZavrsetkaTehnickihSistema(J)
            .Item("ColumnOpis", RowGodinaEnergetskeObnove).Value = JezikNamespace.ModuleJezik.GodinaEnergetskeObnove(J)
            .Item("ColumnOpis", RowImeIzvodjacaRadova).Value = JezikNamespace.ModuleJezik.ImeIzvodjacaRadova(J)
            .Item("ColumnOpis", RowBrojKorisnika).Value = JezikNamespace.ModuleJezik.BrojKorisnika(J)
            .Item("ColumnOpis", RowBrojSpratova).Value = JezikNamespace.ModuleJezik.BrojSpratova(J)
            .Item("ColumnOpis", RowBrojStanova).Value = JezikNamespace.ModuleJezik.BrojStanova(J)
            .Item("ColumnOpis", RowUkupnaPovrsinaPodaUzgradi).Value = JezikNamespace.ModuleJezik.UkupnaPovrsinaPodaUzgradi(J)
            .Item("ColumnOpis", RowNetoKorisnaPovrsinaPoda).Value = JezikNamespace.ModuleJezik.NetoKorisnaPovrsinaPoda(J)
            .Item("ColumnOpis", RowZagrevanVolumenZgrade).Value = JezikNamespace.ModuleJezik.ZagrevanVolumenZgrade(J)
            .Item("ColumnOpis", RowNetoGrejanVolumen).Value = JezikNamespace.ModuleJezik.NetoGrejanVolumen(J)
            .Item("ColumnOpis", RowNacinGrejanja).Value = JezikNamespace.ModuleJezik.NacinGrejanja(J)
            .Item("ColumnOpis", RowNacinHladjenja).Value = JezikNamespace.ModuleJezik.NacinHladjenja(J)
            .Item("ColumnOpis", RowNacinVentilacije).Value = JezikNamespace.ModuleJezik.NacinVentilacije(J)
            .Item("ColumnOpis", RowNacinKoriscenjaOIE).Value = JezikNamespace.ModuleJezik.NacinKoriscenjaOIE(J)
            .Item("ColumnOpis", RowRegBroj).Value = JezikNamespace.ModuleJezik.RegistarskiBroj(J)
            .Item("ColumnOpis", RowIzdavacSertifikata).Value = JezikNamespace.ModuleJezik.IzdavacSertifikata(J)
            .Item("ColumnOpis", RowDatumIzdavanjaVazenja).Value = JezikNamespace.ModuleJezik.DatumIzdavanjaVazenja(J)
            .Item("ColumnOpis", RowImeIzvrsitelja).Value = JezikNamespace.ModuleJezik.ImeIzvrsitelja(J)
        End With

        ' Saved entries first, then the values the project holds now.
        ModuleFunkcije.SubReadGridCode(2, MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(8, 1), DataGridViewOpstiPodaci, False, 2)

        With DataGridViewOpstiPodaci
            .Item("ColumnVrednost", 0).Value = MDIParent1.PodaciAll.PodaciL1.Objekat
            If .Item("ColumnVrednost", RowVlasnik).Value = "" Then .Item("ColumnVrednost", RowVlasnik).Value = MDIParent1.PodaciAll.PodaciL1.Investitor
            .Item("ColumnVrednost", RowLokacija).Value = MDIParent1.PodaciAll.PodaciL1.Adresa
            .Item("ColumnVrednost", RowKlimatskaZona).Value = FormL1.ComboBoxLokacija.Text
            .Item("ColumnVrednost", RowNetoKorisnaPovrsinaPoda).Value = MDIParent1.PodaciAll.PodaciE3.AgrejanoKorisno
            .Item("ColumnVrednost", RowZagrevanVolumenZgrade).Value = MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(1, 1)
            .Item("ColumnVrednost", RowNetoGrejanVolumen).Value = MDIParent1.PodaciAll.PodaciE3.ZapreminaGrejanogProstora
        End With

        SubWriteCodeStr1()
    End Sub

    ''' <summary>
    ''' Keeps the values column of the general data grid in the project (row 8, column 1).
    ''' </summary>
    Public Sub SubWriteCodeStr1()
        ModuleFunkcije.SubWriteGridCodeNew(DataGridViewOpstiPodaci)
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(8, 1) = ModuleFunkcije.MyGridCode
    End Sub

    ''' <summary>
    ''' Copies the assembly table of FormE5 (the same column names) row by row.
    ''' </summary>
    Public Sub SubSklopovi()
        Dim i As Integer
        Dim c As DataGridViewColumn

        DataGridViewSklopovi.RowCount = FormE5.DataGridView2.RowCount
        For i = 0 To FormE5.DataGridView2.RowCount - 1
            For Each c In DataGridViewSklopovi.Columns
                DataGridViewSklopovi.Item(c.Name, i).Value = FormE5.DataGridView2.Item(c.Name, i).Value
            Next
        Next
    End Sub

    ''' <summary>
    ''' Fills the Auto columns of the three balance tables from FormE5's energy figures (heating,
    ''' hot water and their sum), keeping the Manual columns the user entered.
    ''' </summary>
    Public Sub SubBilans()
        Dim J As Integer = FormIntro.Jezik
        Dim A As Decimal = MDIParent1.PodaciAll.PodaciE3.AgrejanoKorisno
        Dim Oznaka() As String = {"Qh", "Qw", "Q"}
        Dim Opis() As String = {JezikNamespace.ModuleJezik.Grejanje(J), JezikNamespace.ModuleJezik.STV(J), JezikNamespace.ModuleJezik.Suma(J)}
        Dim Efin() As Decimal = {FormE5.QhFin, FormE5.QwFin, FormE5.EnergyFin}
        Dim Eprim() As Decimal = {FormE5.QhPrimarna, FormE5.QwPrimarna, FormE5.EnergyPrimar}
        Dim CO2() As Decimal = {FormE5.CO2h, FormE5.CO2w, FormE5.EnergyCO2}
        Dim Energent() As String = {FormE5.ComboBoxEnergent.Text, FormE5.ComboBoxEnergentSTV.Text, ""}
        Dim i As Integer

        LabelBilans1.Text = JezikNamespace.ModuleJezik.FinalnaEnergija(J)
        LabelBilans2.Text = JezikNamespace.ModuleJezik.PrimarnaEnergija(J) & ", " & JezikNamespace.ModuleJezik.EmisijaCO2(J)
        LabelBilans3.Text = JezikNamespace.ModuleJezik.SpecificnaPotrosnjaPrimarneEnergije(J) & ", " & JezikNamespace.ModuleJezik.SpecificnaEmisijaCO2(J)

        DataGridViewBilans1.RowCount = 3
        DataGridViewBilans2.RowCount = 3
        DataGridViewBilans3.RowCount = 3

        ModuleFunkcije.SubReadGridCode(2, MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(8, 2), DataGridViewBilans1, True, 0)
        ModuleFunkcije.SubReadGridCode(2, MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(8, 3), DataGridViewBilans2, True, 0)
        ModuleFunkcije.SubReadGridCode(2, MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(8, 4), DataGridViewBilans3, True, 0)

        For i = 0 To 2
            DataGridViewBilans1.Item("ColumnBilans1Oznaka", i).Value = Oznaka(i)
            DataGridViewBilans1.Item("ColumnBilans1Opis", i).Value = Opis(i)
            DataGridViewBilans1.Item("ColumnBilans1AutoEfin", i).Value = Format(Efin(i), "0.00")
            DataGridViewBilans1.Item("ColumnBilans1AutoEnergenti", i).Value = Energent(i)

            DataGridViewBilans2.Item("ColumnBilans2Oznaka", i).Value = Oznaka(i)
            DataGridViewBilans2.Item("ColumnBilans2Opis", i).Value = Opis(i)
            DataGridViewBilans2.Item("ColumnBilans2AutoEPrim", i).Value = Format(Eprim(i), "0.00")
            DataGridViewBilans2.Item("ColumnBilans2AutoCO2", i).Value = Format(CO2(i), "0.00")

            DataGridViewBilans3.Item("ColumnBilans3Oznaka", i).Value = Oznaka(i)
            DataGridViewBilans3.Item("ColumnBilans3Opis", i).Value = Opis(i)
            If A > 0 Then
                DataGridViewBilans3.Item("ColumnBilans3AutoSpecEprim", i).Value = Format(Eprim(i) / A, "0.00")
                DataGridViewBilans3.Item("ColumnBilans3AutoSpecCO2", i).Value = Format(CO2(i) / A, "0.00")
            Else
                DataGridViewBilans3.Item("ColumnBilans3AutoSpecEprim", i).Value = ""
                DataGridViewBilans3.Item("ColumnBilans3AutoSpecCO2", i).Value = ""
            End If
        Next
    End Sub

    Private Sub DataGridViewOpstiPodaci_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewOpstiPodaci.CellEndEdit
        SubWriteCodeStr1()
    End Sub

    Private Sub DataGridViewBilans_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewBilans1.CellEndEdit, DataGridViewBilans2.CellEndEdit, DataGridViewBilans3.CellEndEdit
        ModuleFunkcije.SubWriteGridCodeNew(DataGridViewBilans1)
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(8, 2) = ModuleFunkcije.MyGridCode
        ModuleFunkcije.SubWriteGridCodeNew(DataGridViewBilans2)
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(8, 3) = ModuleFunkcije.MyGridCode
        ModuleFunkcije.SubWriteGridCodeNew(DataGridViewBilans3)
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(8, 4) = ModuleFunkcije.MyGridCode
    End Sub

    Private Sub TextBoxPredlogMera_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxPredlogMera.TextChanged
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(8, 5) = TextBoxPredlogMera.Text
    End Sub

    Private Sub ComboBoxColorMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxColorMode.SelectedIndexChanged
        If ComboBoxColorMode.SelectedIndex >= 0 Then ColorMode = ComboBoxColorMode.SelectedIndex
    End Sub

    Private Sub ButtonPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrint.Click
        Try
            PrintPreviewDialog1.Document = PrintDocument1
            PrintPreviewDialog1.ShowDialog()
        Catch ex As Exception
            MsgBox("An error occurred while trying to load the document for Print Preview. Make sure you currently have access to a printer. A printer must be connected and accessible for Print Preview to work.", , Text)
        End Try
    End Sub

    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        StranaMak = 1
    End Sub

    ''' <summary>
    ''' One certificate page per call: 1 general data and energy class, 2 assemblies, 3 balance,
    ''' 4 proposed measures.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim printValue1 As Integer = IIf(CheckBoxManualEfin.Checked, 1, 0)
        Dim PrintEnergenti1 As Integer = IIf(CheckBoxManualEnergenti.Checked, 1, 0)
        Dim printValue2 As Integer = IIf(CheckBoxManualEprim.Checked, 1, 0)
        Dim printValue3 As Integer = IIf(CheckBoxManualCO2.Checked, 1, 0)

        Select Case StranaMak
            Case 1
                Call SubDrawPasosMakStr1OLD(sender, e, 100, 50, 20)
            Case 2
                Call SubDrawPasosMakStr2(sender, e, 100, 50, 22)
            Case 3
                Call SubDrawPasosMakStr3(sender, e, 100, 50, 22, printValue1, PrintEnergenti1, printValue2, printValue3)
            Case 4
                Call SubPrintPrelogMera(sender, e, TextBoxPredlogMera.Text)
        End Select

        If StranaMak < 4 Then
            StranaMak = StranaMak + 1
            e.HasMorePages = True
        Else
            StranaMak = 1
            e.HasMorePages = False
        End If
    End Sub

End Class

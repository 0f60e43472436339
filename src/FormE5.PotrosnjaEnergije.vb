' Computes and displays the energy results on FormE5: transmission and ventilation heat, system
' losses, final and primary energy, CO2, and per-area and total figures. It also works out the
' joint-corrected U value of a selected assembly and fills preset internal-gain values.
' SubPotrosnjaUkupneEnergije drives the energy chain: it picks the ventilation figure, records the
' loss and gain terms, calls the transfer, loss and sum routines, and ends in
' SubPotrosnjaPrimarneEnergije, which SubSelectEnergentSTV also calls after changing the hot-water
' factors. Selecting a row of DataGridView2 goes through SubFindSelectedID, which reads the
' assembly, runs SubSelectLV to sum its linear joints and then points the other forms at it. All
' routines share class-level fields and the project data under MDIParent1.PodaciAll, so the order
' of calls decides which values each one sees.
Imports System.Drawing.Drawing2D
Imports EvdaRen.JezikNamespace

Partial Public Class FormE5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Chooses a hot-water factor pair for cases 1 to 7. SelKoefSTV becomes FcW, which turns QwFin
    ''' into QwPrimarna, and SelCO2STV becomes Fco2w, which turns QwPrimarna into CO2w. For case 2
    ''' and QwFin = 1000, QwPrimarna is 1100 and CO2w is 220. Any other i leaves both Sel fields as
    ''' they were, so the previous factors are applied again. The recalculation at the end makes the
    ''' totals follow the new choice at once.
    ''' </summary>
    Sub SubSelectEnergentSTV(ByVal i As Integer)
        Select Case i
            Case 1
                SelKoefSTV = 1.2
                SelCO2STV = 0.28
            Case 2
                SelKoefSTV = 1.1
                SelCO2STV = 0.2
            Case 3
                SelKoefSTV = 1.3
                SelCO2STV = 0.33
            Case 4
                SelKoefSTV = 0.1
                SelCO2STV = 0.3
            Case 5
                SelKoefSTV = 2.5
                SelCO2STV = 0.53
            Case 6
                SelKoefSTV = 1.8
                SelCO2STV = 0.33
            Case 7
                SelKoefSTV = 1
                SelCO2STV = 0.33
        End Select
        FcW = SelKoefSTV
        Fco2w = SelCO2STV
        SubPotrosnjaPrimarneEnergije()
    End Sub

    ''' <summary>
    ''' Heating and hot water each get primary energy as final energy times a primary factor, and
    ''' CO2 as primary energy times a CO2 factor. The combined needed, system, final and primary
    ''' energies and CO2 are then summed. FcH and Fco2h are read as they stand, so heating keeps
    ''' whatever factors were last set. QhFin and QwFin must already be current, which
    ''' SubPotrosnjaUkupneEnergije ensures by calling this last.
    ''' </summary>
    Sub SubPotrosnjaPrimarneEnergije()
        QhPrimarna = QhFin * FcH
        CO2h = QhPrimarna * Fco2h
        QwPrimarna = QwFin * FcW
        CO2w = QwPrimarna * Fco2w
        EnergyNd = QhNd + QwNd
        EnergySys = QhSys + QwSys
        EnergyFin = QhFin + QwFin
        EnergyPrimar = QhPrimarna + QwPrimarna
        EnergyCO2 = CO2h + CO2w
        ' The Macedonian certificate's energy rows: per m² of heated area and in MWh, the reference being
        ' the Qh,nd the class is rated on; CO2 in kg, printed in t.
        Dim povrsina As Decimal = MDIParent1.PodaciAll.PodaciE3.AgrejanoKorisno
        ' A zero or negative area gives 0 instead of dividing. For example, EnergyPrimar = 12000
        ' with an area of 100 gives 120 per m², while the total further down is 12.
        SpecificnaGodisnjaPotrebnaReferentnaEnergija = If(povrsina > 0, QhNd / povrsina, 0)
        SpecificnaGodisnjaPotrebnaKorisnaEnergija = If(povrsina > 0, EnergyNd / povrsina, 0)
        SpecificnaGodisnjaPotrebnaFinalnaEnergija = If(povrsina > 0, EnergyFin / povrsina, 0)
        SpecificnaGodisnjaPrimarnaEnergija = If(povrsina > 0, EnergyPrimar / povrsina, 0)
        ' Totals do not depend on the area, so they are filled even when the per-area values fall
        ' back to 0.
        UkupnaGodisnjaPotrebnaReferentnaEnergija = QhNd / 1000
        UkupnaGodisnjaPotrebnaKorisnaEnergija = EnergyNd / 1000
        UkupnaGodisnjaPotrebnaFinalnaEnergija = EnergyFin / 1000
        UkupnaGodisnjaPrimarnaEnergija = EnergyPrimar / 1000
        EmisijaCO2 = EnergyCO2
        LabelPrimarnaOld.Text = Format(EnergyPrimar, "0.00") & " kWh"
        LabelCO2old.Text = Format(EnergyCO2, "0.00") & " kg CO2"

        ' The grids and pictures are refreshed so they redraw from the values just stored; without
        ' this they keep showing the previous results.
        PropertyGridPrimarnaEnergijaGrejanje.Refresh()
        PropertyGridPrimarnaEnergijaSTV.Refresh()
        PropertyGridPrimarnaEnergijaSuma.Refresh()

        PictureBoxPrimarnaEnergijaGrejanje.Refresh()
        PictureBoxPrimarnaEnergijaSTV.Refresh()
        PictureBoxPrimarnaEnergijaSuma.Refresh()
    End Sub

    ''' <summary>
    ''' Runs the heating chain. Transmission plus the chosen ventilation figure gives QhL, and the
    ''' loss and gain terms are recorded and shown. The transfer, loss, sum and primary routines
    ''' then run in that order. PanelEnergetskiRazred is shown only when the heated area is
    ''' positive.
    ''' </summary>
    Sub SubPotrosnjaUkupneEnergije()
        Dim povrsinaEnergetskiRazred As Decimal
        Dim EnergetskiRazredPodaci As Boolean
        Dim EnergetskiRazredPoruka As String
        Dim porukaGreska As Boolean
        EnergetskiRazredPoruka = ""
        LabelEnergijaTransmisije.Text = "Qt = " & Format(EnergijaTransmisije, "0.000") & " kWh"

        ' Index 0 uses Qv and index 1 uses EnergijaVentilacijaZona; any other index, such as -1
        ' with nothing selected, keeps the previous QhV.
        Select Case ComboBoxNacinProracunaZapremina.SelectedIndex
            Case 0
                QhV = Qv
            Case 1
                QhV = EnergijaVentilacijaZona
        End Select

        LabelEnergijaVentilacije.Text = "Qv = " & Format(QhV, "0.000") & " kWh"
        QhL = EnergijaTransmisije + QhV

        ' Row 7, columns 5 to 9 of Rezerva1DecimalMatrix hold the same values the labels below
        ' show, in the order Qt, Qv, Qsol, Qp, Qel.
        MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(7, 5) = EnergijaTransmisije
        MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(7, 6) = QhV
        MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(7, 7) = EnergijaOdSolarnihDobitaka
        MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(7, 8) = EnergijaOdLjudskihDobitaka
        MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(7, 9) = EnergijaOdElektricnihUredjaja

        LabelQtQv.Text = "Qt+Qv = " & Format(QhL, "0.000") & " kWh"

        CheckBoxUseSolarniDobici.Text = "Qsol= " & Format(EnergijaOdSolarnihDobitaka, "0.000") & " kWh"
        CheckBoxUseDobiciOdLjudi.Text = "Qp = " & Format(EnergijaOdLjudskihDobitaka, "0.000") & " kWh"
        CheckBoxUseDobiciOdElektricnihUredjaja.Text = "Qel = " & Format(EnergijaOdElektricnihUredjaja, "0.000") & " kWh"
        FormSistemi.SubAutoTransfer(TretmanQhZaEnergetskiRazred)
        ' Qh,sys and Qh,fin follow the Qh,nd just transferred, not only when LabelEnergijaUkupna repaints.
        SubGubiciSistemZaGrejanje()

        ' Runs after the transfer and loss calls, and primary energy follows it, so the primary
        ' and CO2 figures are built from values these calls have just updated.
        SubZbirEnergija()
        SubPotrosnjaPrimarneEnergije()
        EnergetskiRazredPoruka = UnetiPovrsinuPodaGrejanogProstora(FormIntro.Jezik)
        povrsinaEnergetskiRazred = MDIParent1.PodaciAll.PodaciE3.AgrejanoKorisno
        ' A heated area above zero is what SubPotrosnjaPrimarneEnergije divides by; with none,
        ' PanelEnergetskiRazred is hidden instead of showing figures of 0.
        If povrsinaEnergetskiRazred > 0 Then
            EnergetskiRazredPodaci = True
            EnergetskiRazredPoruka = ""
            porukaGreska = False
        Else
            EnergetskiRazredPodaci = False
            porukaGreska = True
        End If

        PanelEnergetskiRazred.Visible = EnergetskiRazredPodaci
        PropertyGridEnergijaZaGrejanje.Refresh()
        PictureBoxEnergijaZaGrejanje.Refresh()
    End Sub

    ''' <summary>
    ''' SelRow is 1-based, so each grid read uses SelRow - 1. Val turns a blank or non-numeric U or
    ''' A cell into 0. SubSelectLV runs only after the ID label, type and number are set, because it
    ''' reads LabelSelectedSklopID and uses the type and number as matrix indices. After that,
    ''' FormLV, FormL1 and FormS1 are pointed at the same assembly.
    ''' </summary>
    Sub SubFindSelectedID(ByVal SelRow As Integer)
        Me.Cursor = Cursors.WaitCursor

        SelectedSklopID = DataGridView2.Item("ColID", SelRow - 1).Value
        LabelSelectedSklopID.Text = SelectedSklopID
        SelectedSklopU = Val(DataGridView2.Item("ColU", SelRow - 1).Value)
        LabelSelectedSklopU.Text = "U = " & SelectedSklopU & " W/m²K"
        SelectedSklopA = Val(DataGridView2.Item("ColA", SelRow - 1).Value)
        LabelSelectedSklopA.Text = "A = " & SelectedSklopA & " m²"
        ' Cleared here so SubSelectLV writes fresh Uc(ψ) and dU values; if it exits early on an
        ' empty ID they stay blank.
        LabelSelectedSklopUekv.Text = ""
        LabelSelectedSklopUprirast.Text = ""

        Dim SelRowTip As Integer
        Dim SelRowNum As Integer

        SelRowTip = Val(DataGridView2.Item("ColTip", SelRow - 1).Value)
        SelRowNum = Val(DataGridView2.Item("ColNum", SelRow - 1).Value)
        SelectedSklopTip = SelRowTip
        SelectedSklopNum = SelRowNum
        SubSelectLV(SelRowTip, SelRowNum)

        Dim SelRowLV As Integer
        FormLV.LabelSelRow.Text = CStr(FormLV.SelRow)

        FormPic.ButtonTransfer.Text = "Transfer to num." & CStr(FormLV.SelRow)
        FormLV.SubSelectLV(SelRowLV)
        FormL1.SubSelectTipKonstrukcije(SelRowTip, "")
        FormS1.SubSelectedSklop(SelRowTip, SelRowNum)
        MDIParent1.PodaciAll.PodaciE3.SelRow = SelRowNum
        FormS1.LabelSelRow.Text = CStr(SelRowNum)
        ' A number of 0 would address row -1 of DataGridViewSklopovi, so the grid selection and
        ' SubGridSelectNew run only for a positive number.
        If SelRowNum > 0 Then
            FormS1.DataGridViewSklopovi(1, SelRowNum - 1).Selected = True
            MDIParent1.PodaciAll.PodaciE3.SubGridSelectNew(SelRowTip, SelRowNum)
        End If
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub DataGridView2_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellEnter
    End Sub

    ''' <summary>
    ''' Lists every linear joint in FormLV.DataGridView1 that touches the selected assembly and adds
    ''' up length times psi, weighted by the assembly's share of each joint. That sum, spread over
    ''' the assembly area, is added to its U value. Any excess of Rezerva4DecimalMatrix over that U
    ''' is added on top, and the result goes to Rezerva6DecimalMatrix at (tip, num).
    ''' </summary>
    Sub SubSelectLV(ByVal tip As Integer, ByVal num As Integer)
        Dim RbrLVstep1 As Integer
        Dim IDsklop1 As String = ""
        Dim IDsklop2 As String = ""
        Dim IDsel As String
        Dim LvPsi As Decimal
        Dim OtvoreniSpojUkupno As Decimal
        Dim ucescenjaSkori As Decimal = 0.5
        Dim Ucsp As Decimal
        Dim UcespPsi As Decimal
        Dim UcespPsiLitle As Decimal
        Dim Urk As Decimal
        Dim Urs As Decimal = 0
        Dim uk1 As String = ""
        Dim uk2 As String = ""
        Dim i As Integer

        OtvoreniSpojUkupno = 0.0#
        RbrLVstep1 = 0

        ' All 100 rows are blanked first so rows from a previous selection don't remain when fewer
        ' joints match, including when the method exits just below.
        DataGridViewLV.RowCount = 100
        For j = 1 To 100
            DataGridViewLV.Item("ColLVnum", j - 1).Value = ""
            DataGridViewLV.Item("ColLVid", j - 1).Value = ""
            DataGridViewLV.Item("ColIDsklop1", j - 1).Value = ""
            DataGridViewLV.Item("ColIDsklop2", j - 1).Value = ""
            DataGridViewLV.Item("ColLputaPsi", j - 1).Value = ""
            DataGridViewLV.Item("ColUcesce", j - 1).Value = ""
        Next
        If LabelSelectedSklopID.Text = "" Then
            Exit Sub
        End If

        ' Row i - 1 of FormLV.DataGridView1 is paired with index i of the PodaciLinijskeVeze
        ' arrays, so both must keep the same order. Only 100 joints are scanned, which is why at
        ' most 100 rows can be filled.
        For i = 1 To 100
            uk1 = FormLV.DataGridView1.Item("ColumnIDsklop1", i - 1).Value
            uk2 = FormLV.DataGridView1.Item("ColumnIDsklop2", i - 1).Value

            If LabelSelectedSklopID.Text = uk1 _
            Or LabelSelectedSklopID.Text = uk2 Then

                IDsel = MDIParent1.PodaciNew.PodaciLinijskeVeze.ID(i)
                IDsklop1 = uk1
                IDsklop2 = uk2
                ' A joint between two different assemblies counts half for each. When both sides
                ' name the same assembly, or the second side is empty, it counts fully. For L·ψ =
                ' 4.0 shared with another assembly, 2.0 W/K is added.
                ucescenjaSkori = 0.5
                If IDsklop1 = IDsklop2 Then ucescenjaSkori = 1.0#
                If IDsklop2 = "" Then ucescenjaSkori = 1.0#
                'SELEKTOVAN RADIO BUTON PSI
                Select Case FormLV.MereUsv
                    ' MereUsv picks which length and psi pair is used; any value other than 0, 1
                    ' or 2 leaves LvPsi at the previous joint's value, or 0 for the first.
                    Case 0
                        LvPsi = MDIParent1.PodaciNew.PodaciLinijskeVeze.Le(i) * MDIParent1.PodaciNew.PodaciLinijskeVeze.PsiE(i)
                    Case 1
                        LvPsi = MDIParent1.PodaciNew.PodaciLinijskeVeze.Loi(i) * MDIParent1.PodaciNew.PodaciLinijskeVeze.PsiOI(i)
                    Case 2
                        LvPsi = MDIParent1.PodaciNew.PodaciLinijskeVeze.Li(i) * MDIParent1.PodaciNew.PodaciLinijskeVeze.PsiI(i)
                End Select

                RbrLVstep1 = RbrLVstep1 + 1

                DataGridViewLV.Item("ColLVnum", RbrLVstep1 - 1).Value = RbrLVstep1
                DataGridViewLV.Item("ColLVid", RbrLVstep1 - 1).Value = IDsel
                DataGridViewLV.Item("ColIDsklop1", RbrLVstep1 - 1).Value = IDsklop1
                DataGridViewLV.Item("ColIDsklop2", RbrLVstep1 - 1).Value = IDsklop2
                DataGridViewLV.Item("ColLputaPsi", RbrLVstep1 - 1).Value = LvPsi
                DataGridViewLV.Item("ColUcesce", RbrLVstep1 - 1).Value = ucescenjaSkori

                OtvoreniSpojUkupno = OtvoreniSpojUkupno + LvPsi * ucescenjaSkori


            End If
        Next


        LabelSumaLputaPsi.Text = "Σ =" & Format(OtvoreniSpojUkupno, "0.000") & "W/K"

        Urk = MDIParent1.PodaciAll.PodaciE3.AMatrix(tip, num)
        Urs = MDIParent1.PodaciAll.PodaciE3.UMatrix(tip, num)
        Ucsp = MDIParent1.PodaciAll.PodaciE3.Rezerva4DecimalMatrix(tip, num)

        ' Urk is the area from AMatrix; with none, the spread term is skipped and UcespPsi stays
        ' 0. For example, Urs = 0.30, a sum of 2.4 W/K and Urk = 30 give 0.30 + 0.08 = 0.38.
        If Urk > 0 Then
            UcespPsi = Urs + OtvoreniSpojUkupno / Urk
        End If
        LabelSelectedSklopUekv.Text = "Uc(ψ)=" & Format(UcespPsi, "0.000") & "W/m²K"


        ' Only an excess of Ucsp over Urs is added. With Ucsp = 0.35 and the 0.38 above, the
        ' stored value is 0.05 + 0.38 = 0.43; an Ucsp at or below Urs adds nothing.
        If Ucsp > Urs Then
            UcespPsiLitle = (Ucsp - Urs) + UcespPsi
        Else
            UcespPsiLitle = UcespPsi
        End If

        MDIParent1.PodaciAll.PodaciE3.Rezerva6DecimalMatrix(tip, num) = UcespPsiLitle
        ' Refreshed so the property grid shows the value just stored.
        FormStructureProperties.PropertyGrid1.Refresh()

        ' The increase is measured against Urs. For example, 0.38 / 0.30 gives 26.67 %. When
        ' Urs is 0, the label shows the previous percentage.
        If Urs > 0 Then
            SelectedSklopUprirastProcenata = (100 * UcespPsiLitle / Urs) - 100
        End If
        LabelSelectedSklopUprirast.Text = "dU =" & Format(SelectedSklopUprirastProcenata, "0.00") & "%"

    End Sub

    ''' <summary>
    ''' Unlike SubFindSelectedID, this uses e.RowIndex as is, since it is already 0-based. The
    ''' ColTip cell must convert to an integer for CInt to succeed. The sender is the grid, and its
    ''' Text is handed on as the type text.
    ''' </summary>
    Private Sub DataGridView2_RowHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView2.RowHeaderMouseClick
        Dim SelRowTip As Integer
        Dim tipText As String
        SelRowTip = CInt(DataGridView2.Item("ColTip", e.RowIndex).Value)
        tipText = sender.Text
        FormL1.SubSelectTipKonstrukcije(SelRowTip, tipText)

    End Sub

    ''' <summary>
    ''' Fills the internal-gain fields and DataGridViewInterniDobici from one of 12 preset sets of
    ''' ten values, with x(1) to x(10) going to rows 0 to 9 in order. Any i outside 1 to 12 leaves x
    ''' all zero, so every field and row becomes 0.
    ''' </summary>
    Sub SubDobiciLjudiOprema(ByVal i As Integer)
        Dim x(20) As Decimal
        Select Case i
            Case 1
                x(1) = 20
                x(2) = 26
                x(3) = 60
                x(4) = 70
                x(5) = 1.2
                x(6) = 12
                x(7) = 20
                x(8) = 0.7
                x(9) = 42
                x(10) = 10
            Case 2
                x(1) = 20
                x(2) = 26
                x(3) = 40
                x(4) = 70
                x(5) = 1.8
                x(6) = 12
                x(7) = 30
                x(8) = 0.7
                x(9) = 28
                x(10) = 20
            Case 3
                x(1) = 20
                x(2) = 26
                x(3) = 20
                x(4) = 80
                x(5) = 4
                x(6) = 6
                x(7) = 20
                x(8) = 0.7
                x(9) = 14
                x(10) = 10
            Case 4
                x(1) = 20
                x(2) = 26
                x(3) = 10
                x(4) = 70
                x(5) = 7
                x(6) = 4
                x(7) = 10
                x(8) = 0.7
                x(9) = 7
                x(10) = 10
            Case 5
                x(1) = 22
                x(2) = 26
                x(3) = 30
                x(4) = 80
                x(5) = 2.7
                x(6) = 16
                x(7) = 30
                x(8) = 1
                x(9) = 30
                x(10) = 30
            Case 6
                x(1) = 20
                x(2) = 26
                x(3) = 5
                x(4) = 100
                x(5) = 20
                x(6) = 3
                x(7) = 30
                x(8) = 1.2
                x(9) = 6
                x(10) = 60
            Case 7
                x(1) = 20
                x(2) = 26
                x(3) = 10
                x(4) = 90
                x(5) = 9
                x(6) = 4
                x(7) = 30
                x(8) = 0.7
                x(9) = 7
                x(10) = 10
            Case 8
                x(1) = 18
                x(2) = 26
                x(3) = 20
                x(4) = 100
                x(5) = 5
                x(6) = 6
                x(7) = 10
                x(8) = 0.7
                x(9) = 14
                x(10) = 80
            Case 9
                x(1) = 20
                x(2) = 26
                x(3) = 50
                x(4) = 80
                x(5) = 16
                x(6) = 3
                x(7) = 20
                x(8) = 1
                x(9) = 5
                x(10) = 10
            Case 10
                x(1) = 18
                x(2) = 26
                x(3) = 20
                x(4) = 100
                x(5) = 5
                x(6) = 6
                x(7) = 20
                x(8) = 0.7
                x(9) = 10
                x(10) = 10
            Case 11
                x(1) = 18
                x(2) = 26
                x(3) = 100
                x(4) = 100
                x(5) = 1
                x(6) = 6
                x(7) = 6
                x(8) = 0.3
                x(9) = 30
                x(10) = 1.4
            Case 12
                x(1) = 28
                x(2) = 28
                x(3) = 20
                x(4) = 60
                x(5) = 3
                x(6) = 4
                x(7) = 60
                x(8) = 0.7
                x(9) = 14
                x(10) = 80
        End Select
        ' Convert.ToInt32 rounds to the nearest integer, with halves going to the even one. The
        ' preset values for these fields are all whole numbers, so nothing is lost, but a
        ' fractional value added here would be rounded.
        DobiciUnutrasnjaProjektnaTemperaturaZaZimskiPeriod = Convert.ToInt32(x(1))
        DobiciUnutrasnjaProjektnaTemperaturaZaLetnjiPeriod = Convert.ToInt32(x(2))
        DobiciPovrsinaPoOsobi = Convert.ToInt32(x(3))
        DobiciOdavanjeToplotePoOsobi = Convert.ToInt32(x(4))
        DobiciOdavanjeToploteLjudiPoJediniciPovrsine = x(5)
        DobiciPrisutnostTokomDana = x(6)
        DobiciGodisnjaPotrosnjaElEnegrijePoJediniciPovrsine = Convert.ToInt32(x(7))
        DobiciProtokSvezegVazduhaPoJediniciPovrsine = x(8)
        DobiciProtokSvezegVazduhaPoOsobi = Convert.ToInt32(x(9))
        ToplotaPotrebnaZaPripremuSTVpoJediniciPovrsine = x(10)

        DataGridViewInterniDobici.Item("ColumnVrednost", 0).Value = DobiciUnutrasnjaProjektnaTemperaturaZaZimskiPeriod
        DataGridViewInterniDobici.Item("ColumnVrednost", 1).Value = DobiciUnutrasnjaProjektnaTemperaturaZaLetnjiPeriod
        DataGridViewInterniDobici.Item("ColumnVrednost", 2).Value = DobiciPovrsinaPoOsobi
        DataGridViewInterniDobici.Item("ColumnVrednost", 3).Value = DobiciOdavanjeToplotePoOsobi
        DataGridViewInterniDobici.Item("ColumnVrednost", 4).Value = DobiciOdavanjeToploteLjudiPoJediniciPovrsine
        DataGridViewInterniDobici.Item("ColumnVrednost", 5).Value = DobiciPrisutnostTokomDana
        DataGridViewInterniDobici.Item("ColumnVrednost", 6).Value = DobiciGodisnjaPotrosnjaElEnegrijePoJediniciPovrsine
        DataGridViewInterniDobici.Item("ColumnVrednost", 7).Value = DobiciProtokSvezegVazduhaPoJediniciPovrsine
        DataGridViewInterniDobici.Item("ColumnVrednost", 8).Value = DobiciProtokSvezegVazduhaPoOsobi
        DataGridViewInterniDobici.Item("ColumnVrednost", 9).Value = ToplotaPotrebnaZaPripremuSTVpoJediniciPovrsine

        ' The units follow rows 0 to 9 in the same order as the values above, so the two lists
        ' must change together.
        DataGridViewInterniDobici.Item("ColumnJedinica", 0).Value = "C"
        DataGridViewInterniDobici.Item("ColumnJedinica", 1).Value = "C"
        DataGridViewInterniDobici.Item("ColumnJedinica", 2).Value = "m²/per"
        DataGridViewInterniDobici.Item("ColumnJedinica", 3).Value = "W/per"
        DataGridViewInterniDobici.Item("ColumnJedinica", 4).Value = "W/m²"
        DataGridViewInterniDobici.Item("ColumnJedinica", 5).Value = "h"
        DataGridViewInterniDobici.Item("ColumnJedinica", 6).Value = "kWh/m²"
        DataGridViewInterniDobici.Item("ColumnJedinica", 7).Value = "m³/(h*m²)"
        DataGridViewInterniDobici.Item("ColumnJedinica", 8).Value = "m³/(h*per)"
        DataGridViewInterniDobici.Item("ColumnJedinica", 9).Value = "kWh/m²"
    End Sub

End Class

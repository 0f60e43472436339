' Computes the building's solar heat gains for each month of the heating season, broken into eight
' envelope groups, and writes them into the E5 solar-gains grid, its totals and its summary label.
' One pass over the 49 columns of the shared PodaciE3 envelope matrices builds the inputs. Glazed
' rows are summed into one effective area per orientation. Opaque rows are kept per column. A
' monthly loop then multiplies these by the monthly irradiance held on FormSuncevoZracenjeOpste
' and weights them by FormL1's monthly heating coefficients. The per-group and overall seasonal
' results are stored in class fields, and the total is published to FormE5 after the greenhouse
' supplement runs.
Option Strict Off
Option Explicit On

Partial Public Class ClassE3

    ''' <summary>
    ''' Reads the PodaciE3 matrices, FormSuncevoZracenjeOpste irradiance and FormL1 monthly arrays,
    ''' so those must already hold current data. Every array is a fresh local that starts at zero,
    ''' so nothing carries over between calls; only the FormE5 grid, FormE5.SumaSol and the class
    ''' fields are overwritten.
    ''' </summary>
    Public Sub SubSolarniDobitak()
        Dim index As Integer
        Dim Factorshade As Decimal
        Dim FactorNeupravnozastakljeno As Decimal
        Dim Factorzastite As Decimal
        Dim Faktor As Decimal
        Dim Q As Decimal

        ' Holds the eight row labels for grid column 0, indexed 1 to 8. Entries 9 to 12 stay
        ' Nothing, which leaves those rows blank until they are relabelled further down.
        Dim MonthShort(12) As String
        Dim Solar_Gains_WindowMatrix(12) As Decimal
        Dim AktivnoI As Decimal
        Dim AktivnoJ As Decimal
        Dim AktivnoZ As Decimal
        Dim AktivnoS As Decimal

        Dim StoreRoofAktivnoI As Decimal
        Dim StoreRoofAktivnoJ As Decimal
        Dim StoreRoofAktivnoZ As Decimal
        Dim StoreRoofAktivnoS As Decimal

        Dim StakleniKrovAktivnoI As Decimal
        Dim StakleniKrovAktivnoJ As Decimal
        Dim StakleniKrovAktivnoZ As Decimal
        Dim StakleniKrovAktivnoS As Decimal
        Dim StakleniKrovAktivnoH As Decimal

        Dim ZidZavesaAktivnoI As Decimal
        Dim ZidZavesaAktivnoJ As Decimal
        Dim ZidZavesAktivnoZapad As Decimal
        Dim ZidZavesaAktivnoS As Decimal


        ' Arrays sized (12) are indexed by month 1 to 12. Arrays sized (49) are indexed by
        ' envelope column 1 to 49. Index 0 is never used in either case.
        Dim SumaSolarnihDobitakaMesecno(12) As Decimal
        Dim SumaSolarnihDobitakaIzlogMesecno(12) As Decimal
        Dim Solar_Gains_WindowMatrixPreHorizontalno(12) As Decimal
        Dim SolarnedobiciIzMatriceZasencenoFasada(12) As Decimal
        Dim SumaSolarnihDobitakaKosKrovMesecno(12) As Decimal
        Dim SumaSolarnihDobitakaZasencenoZidZavesaNetransparent(12) As Decimal
        Dim SumaSolarnihDobitakaStoreRoofMesecno(12) As Decimal
        Dim SumSol(12) As Decimal

        ' Per-column opaque gains per unit irradiance. Each name's suffix does not always match
        ' its orientation: the pairing with a direction is fixed by position, and the monthly sums
        ' below multiply them in that same order.
        Dim SolarnedobiciIzMatriceZasencenoFasadaMesecno(49) As Decimal
        Dim SolarnedobiciIzMatriceZasencenoFasadaMesecno2(49) As Decimal
        Dim SolarnedobiciIzMatriceZasencenoZidZavesaTransparent(49) As Decimal
        Dim Solar_Gains_WindowMatrixPre(49) As Decimal

        Dim SumaSolarnihDobitakaMesecnoPre(49) As Decimal
        Dim SumaSolarnihDobitakaMesecnoPreS(49) As Decimal
        Dim SumaSolarnihDobitakaMesecnoPreJ(49) As Decimal
        Dim SumaSolarnihDobitakaMesecnoPreW(49) As Decimal
        Dim SumaSolarnihDobitakaMesecnoPreHorizontalno(49) As Decimal

        Dim ZidZavesaPanelIstok(49) As Decimal
        Dim ZidZavesaPanelJug(49) As Decimal
        Dim ZidZavesaPanelZapad(49) As Decimal
        Dim ZidZavesaPanelSever(49) As Decimal

        Dim SumaSolarniDobiciMatrixWindow As Decimal
        Dim SumaSolarniDobiciMatrixIzlog As Decimal
        Dim SumaSolarniDobiciMatrixStoreRoof As Decimal
        Dim SumaSolarniDobiciMatrixFasada As Decimal
        Dim SumaSolarniDobiciMatrixRavKrov As Decimal
        Dim SumaSolarniDobiciMatrixKosKrov As Decimal
        ' Declared As Object, so the additions below are late-bound. Option Strict Off allows this
        ' and still yields a numeric total for Format.
        Dim SumaSolarniDobiciMatrixZidZavesaNetransparent As Object = 0
        Dim SumaSolarniDobiciMatrixZidZavesaTransparent As Object = 0

        Dim Monthmatrix1() As Decimal
        Dim Mfatsum2() As Decimal

        ReDim Monthmatrix1(12)
        ReDim Mfatsum2(13)

        Dim SumHD_ As Decimal
        Dim SumFsol_ As Decimal
        Dim SumGrej_ As Decimal
        Dim SumaSol1 As Decimal


        ' The three user factors are combined once. Glazed elements get the full product, while
        ' opaque elements below are scaled by Factorshade alone.
        Factorshade = MDIParent1.PodaciAll.PodaciE3.FactorShade
        FactorNeupravnozastakljeno = MDIParent1.PodaciAll.PodaciE3.FactorNeupravno
        Factorzastite = MDIParent1.PodaciAll.PodaciE3.FactorZastite

        ' For example, 0.9 × 1 × 1 gives Faktor = 0.9.
        Faktor = Factorshade * FactorNeupravnozastakljeno * Factorzastite
        Q = 0.6

        index = 1
        MonthShort(1) = JezikNamespace.ModuleJezik.Prozori(FormIntro.Jezik)  'prozori
        MonthShort(2) = JezikNamespace.ModuleJezik.Izlozi(FormIntro.Jezik)  'izlozi
        MonthShort(3) = JezikNamespace.ModuleJezik.StakKrov(FormIntro.Jezik)   '"Staklo-krov"
        MonthShort(4) = JezikNamespace.ModuleJezik.Zidovi(FormIntro.Jezik) '"Zidovi"
        MonthShort(5) = JezikNamespace.ModuleJezik.RavanKrov(FormIntro.Jezik) '"Ravan-krov"
        MonthShort(6) = JezikNamespace.ModuleJezik.KosKrov(FormIntro.Jezik) '"kos-krov"
        MonthShort(7) = "ZZ-prozor"
        MonthShort(8) = "ZZ-panel"

        Dim j As Integer
        ' A single pass over the columns handles every envelope row. A column counts only where
        ' its OmotacBooleanMatrix flag is set, so unflagged columns add nothing and their
        ' per-column slots stay 0.
        For j = 1 To 49
            index = 10 'prozori
            If MDIParent1.PodaciAll.PodaciE3.OmotacBooleanMatrix(index, j) Then
                ' Effective glazed area for one orientation is (area − shaded area) × g × (1 −
                ' frame fraction) × Faktor. For example, area 10, shade 2, g 0.5, frame 0.3 and
                ' Faktor 0.9 give 8 × 0.5 × 0.7 × 0.9 = 2.52, which is added to the east total.
                AktivnoI = AktivnoI + (MDIParent1.PodaciAll.PodaciE3.AMatrix_E(index, j) - MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_E(index, j)) * MDIParent1.PodaciAll.PodaciE3.FaktorGMatrix(index, j) * (1 - MDIParent1.PodaciAll.PodaciE3.FaktorFrameMatrix(index, j)) * Faktor
                AktivnoJ = AktivnoJ + (MDIParent1.PodaciAll.PodaciE3.AMatrix_S(index, j) - MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_S(index, j)) * MDIParent1.PodaciAll.PodaciE3.FaktorGMatrix(index, j) * (1 - MDIParent1.PodaciAll.PodaciE3.FaktorFrameMatrix(index, j)) * Faktor
                AktivnoZ = AktivnoZ + (MDIParent1.PodaciAll.PodaciE3.AMatrix_W(index, j) - MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_W(index, j)) * MDIParent1.PodaciAll.PodaciE3.FaktorGMatrix(index, j) * (1 - MDIParent1.PodaciAll.PodaciE3.FaktorFrameMatrix(index, j)) * Faktor
                AktivnoS = AktivnoS + (MDIParent1.PodaciAll.PodaciE3.AMatrix_N(index, j) - MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_N(index, j)) * MDIParent1.PodaciAll.PodaciE3.FaktorGMatrix(index, j) * (1 - MDIParent1.PodaciAll.PodaciE3.FaktorFrameMatrix(index, j)) * Faktor
            End If
            ' Same formula as the glazed row above. Its four totals feed the second grid row.
            index = 14 'izlozi
            If MDIParent1.PodaciAll.PodaciE3.OmotacBooleanMatrix(index, j) Then
                StoreRoofAktivnoI = StoreRoofAktivnoI + (MDIParent1.PodaciAll.PodaciE3.AMatrix_E(index, j) - MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_E(index, j)) * MDIParent1.PodaciAll.PodaciE3.FaktorGMatrix(index, j) * (1 - MDIParent1.PodaciAll.PodaciE3.FaktorFrameMatrix(index, j)) * Faktor
                StoreRoofAktivnoJ = StoreRoofAktivnoJ + (MDIParent1.PodaciAll.PodaciE3.AMatrix_S(index, j) - MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_S(index, j)) * MDIParent1.PodaciAll.PodaciE3.FaktorGMatrix(index, j) * (1 - MDIParent1.PodaciAll.PodaciE3.FaktorFrameMatrix(index, j)) * Faktor
                StoreRoofAktivnoZ = StoreRoofAktivnoZ + (MDIParent1.PodaciAll.PodaciE3.AMatrix_W(index, j) - MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_W(index, j)) * MDIParent1.PodaciAll.PodaciE3.FaktorGMatrix(index, j) * (1 - MDIParent1.PodaciAll.PodaciE3.FaktorFrameMatrix(index, j)) * Faktor
                StoreRoofAktivnoS = StoreRoofAktivnoS + (MDIParent1.PodaciAll.PodaciE3.AMatrix_N(index, j) - MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_N(index, j)) * MDIParent1.PodaciAll.PodaciE3.FaktorGMatrix(index, j) * (1 - MDIParent1.PodaciAll.PodaciE3.FaktorFrameMatrix(index, j)) * Faktor
            End If

            ' Same four orientation sums, feeding the third grid row and the seasonal sum named
            ' StoreRoof.
            index = 12 'staklo krov
            If MDIParent1.PodaciAll.PodaciE3.OmotacBooleanMatrix(index, j) Then
                StakleniKrovAktivnoI = StakleniKrovAktivnoI + (MDIParent1.PodaciAll.PodaciE3.AMatrix_E(index, j) - MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_E(index, j)) * MDIParent1.PodaciAll.PodaciE3.FaktorGMatrix(index, j) * (1 - MDIParent1.PodaciAll.PodaciE3.FaktorFrameMatrix(index, j)) * Faktor
                StakleniKrovAktivnoJ = StakleniKrovAktivnoJ + (MDIParent1.PodaciAll.PodaciE3.AMatrix_S(index, j) - MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_S(index, j)) * MDIParent1.PodaciAll.PodaciE3.FaktorGMatrix(index, j) * (1 - MDIParent1.PodaciAll.PodaciE3.FaktorFrameMatrix(index, j)) * Faktor
                StakleniKrovAktivnoZ = StakleniKrovAktivnoZ + (MDIParent1.PodaciAll.PodaciE3.AMatrix_W(index, j) - MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_W(index, j)) * MDIParent1.PodaciAll.PodaciE3.FaktorGMatrix(index, j) * (1 - MDIParent1.PodaciAll.PodaciE3.FaktorFrameMatrix(index, j)) * Faktor
                StakleniKrovAktivnoS = StakleniKrovAktivnoS + (MDIParent1.PodaciAll.PodaciE3.AMatrix_N(index, j) - MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_N(index, j)) * MDIParent1.PodaciAll.PodaciE3.FaktorGMatrix(index, j) * (1 - MDIParent1.PodaciAll.PodaciE3.FaktorFrameMatrix(index, j)) * Faktor
                ' The horizontal part uses Rezerva7DecimalMatrix as its area and subtracts no
                ' shaded area. It is later multiplied by the horizontal irradiance.
                StakleniKrovAktivnoH = StakleniKrovAktivnoH + MDIParent1.PodaciAll.PodaciE3.Rezerva7DecimalMatrix(index, j) * MDIParent1.PodaciAll.PodaciE3.FaktorGMatrix(index, j) * (1 - MDIParent1.PodaciAll.PodaciE3.FaktorFrameMatrix(index, j)) * Faktor
            End If

            ' These totals feed SumaSolarnihDobitakaStoreRoofMesecno, so that array carries this
            ' row despite its name. That array appears as grid row 6.
            index = 23 'staklo zidzavesa
            If MDIParent1.PodaciAll.PodaciE3.OmotacBooleanMatrix(index, j) Then
                ZidZavesaAktivnoI = ZidZavesaAktivnoI + (MDIParent1.PodaciAll.PodaciE3.AMatrix_E(index, j) - MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_E(index, j)) * MDIParent1.PodaciAll.PodaciE3.FaktorGMatrix(index, j) * (1 - MDIParent1.PodaciAll.PodaciE3.FaktorFrameMatrix(index, j)) * Faktor
                ZidZavesaAktivnoJ = ZidZavesaAktivnoJ + (MDIParent1.PodaciAll.PodaciE3.AMatrix_S(index, j) - MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_S(index, j)) * MDIParent1.PodaciAll.PodaciE3.FaktorGMatrix(index, j) * (1 - MDIParent1.PodaciAll.PodaciE3.FaktorFrameMatrix(index, j)) * Faktor
                ZidZavesAktivnoZapad = ZidZavesAktivnoZapad + (MDIParent1.PodaciAll.PodaciE3.AMatrix_W(index, j) - MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_W(index, j)) * MDIParent1.PodaciAll.PodaciE3.FaktorGMatrix(index, j) * (1 - MDIParent1.PodaciAll.PodaciE3.FaktorFrameMatrix(index, j)) * Faktor
                ZidZavesaAktivnoS = ZidZavesaAktivnoS + (MDIParent1.PodaciAll.PodaciE3.AMatrix_N(index, j) - MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_N(index, j)) * MDIParent1.PodaciAll.PodaciE3.FaktorGMatrix(index, j) * (1 - MDIParent1.PodaciAll.PodaciE3.FaktorFrameMatrix(index, j)) * Faktor
            End If

            ' Opaque rows are stored per column rather than summed, and are combined in the
            ' monthly loop. Each value is absorptance × (area − shaded area) × U × 0.04. For
            ' example, 0.6 × 20 × 0.5 × 0.04 = 0.24.
            index = 1
            If MDIParent1.PodaciAll.PodaciE3.OmotacBooleanMatrix(index, j) Then
                SolarnedobiciIzMatriceZasencenoFasadaMesecno(j) = MDIParent1.PodaciAll.PodaciE3.FaktorAlfaMatrix(index, j) * (MDIParent1.PodaciAll.PodaciE3.AMatrix_E(index, j) - MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_E(index, j)) * MDIParent1.PodaciAll.PodaciE3.UMatrix(index, j) * 0.04
                SolarnedobiciIzMatriceZasencenoFasadaMesecno2(j) = MDIParent1.PodaciAll.PodaciE3.FaktorAlfaMatrix(index, j) * (MDIParent1.PodaciAll.PodaciE3.AMatrix_S(index, j) - MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_S(index, j)) * MDIParent1.PodaciAll.PodaciE3.UMatrix(index, j) * 0.04
                ' The west value of this row goes into the array named ZidZavesaTransparent and
                ' the north value into Solar_Gains_WindowMatrixPre. Both are used only for the
                ' facade total.
                SolarnedobiciIzMatriceZasencenoZidZavesaTransparent(j) = MDIParent1.PodaciAll.PodaciE3.FaktorAlfaMatrix(index, j) * (MDIParent1.PodaciAll.PodaciE3.AMatrix_W(index, j) - MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_W(index, j)) * MDIParent1.PodaciAll.PodaciE3.UMatrix(index, j) * 0.04
                Solar_Gains_WindowMatrixPre(j) = MDIParent1.PodaciAll.PodaciE3.FaktorAlfaMatrix(index, j) * (MDIParent1.PodaciAll.PodaciE3.AMatrix_N(index, j) - MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_N(index, j)) * MDIParent1.PodaciAll.PodaciE3.UMatrix(index, j) * 0.04
            End If
            ' These per-column values feed grid row 7 and the non-transparent seasonal sum.
            index = 24
            If MDIParent1.PodaciAll.PodaciE3.OmotacBooleanMatrix(index, j) Then
                ZidZavesaPanelIstok(j) = MDIParent1.PodaciAll.PodaciE3.FaktorAlfaMatrix(index, j) * (MDIParent1.PodaciAll.PodaciE3.AMatrix_E(index, j) - MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_E(index, j)) * MDIParent1.PodaciAll.PodaciE3.UMatrix(index, j) * 0.04
                ZidZavesaPanelJug(j) = MDIParent1.PodaciAll.PodaciE3.FaktorAlfaMatrix(index, j) * (MDIParent1.PodaciAll.PodaciE3.AMatrix_S(index, j) - MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_S(index, j)) * MDIParent1.PodaciAll.PodaciE3.UMatrix(index, j) * 0.04
                ZidZavesaPanelZapad(j) = MDIParent1.PodaciAll.PodaciE3.FaktorAlfaMatrix(index, j) * (MDIParent1.PodaciAll.PodaciE3.AMatrix_W(index, j) - MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_W(index, j)) * MDIParent1.PodaciAll.PodaciE3.UMatrix(index, j) * 0.04
                ZidZavesaPanelSever(j) = MDIParent1.PodaciAll.PodaciE3.FaktorAlfaMatrix(index, j) * (MDIParent1.PodaciAll.PodaciE3.AMatrix_N(index, j) - MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_N(index, j)) * MDIParent1.PodaciAll.PodaciE3.UMatrix(index, j) * 0.04
            End If
            ' In this row PreS holds south, PreJ holds west and PreW holds north. The result goes
            ' to grid row 5.
            index = 7
            If MDIParent1.PodaciAll.PodaciE3.OmotacBooleanMatrix(index, j) Then
                SumaSolarnihDobitakaMesecnoPre(j) = MDIParent1.PodaciAll.PodaciE3.FaktorAlfaMatrix(index, j) * (MDIParent1.PodaciAll.PodaciE3.AMatrix_E(index, j) - MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_E(index, j)) * MDIParent1.PodaciAll.PodaciE3.UMatrix(index, j) * 0.04
                SumaSolarnihDobitakaMesecnoPreS(j) = MDIParent1.PodaciAll.PodaciE3.FaktorAlfaMatrix(index, j) * (MDIParent1.PodaciAll.PodaciE3.AMatrix_S(index, j) - MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_S(index, j)) * MDIParent1.PodaciAll.PodaciE3.UMatrix(index, j) * 0.04
                SumaSolarnihDobitakaMesecnoPreJ(j) = MDIParent1.PodaciAll.PodaciE3.FaktorAlfaMatrix(index, j) * (MDIParent1.PodaciAll.PodaciE3.AMatrix_W(index, j) - MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_W(index, j)) * MDIParent1.PodaciAll.PodaciE3.UMatrix(index, j) * 0.04
                SumaSolarnihDobitakaMesecnoPreW(j) = MDIParent1.PodaciAll.PodaciE3.FaktorAlfaMatrix(index, j) * (MDIParent1.PodaciAll.PodaciE3.AMatrix_N(index, j) - MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_N(index, j)) * MDIParent1.PodaciAll.PodaciE3.UMatrix(index, j) * 0.04
            End If
            ' The horizontal row uses the full AMatrix with no shaded area subtracted. It feeds
            ' grid row 4 together with the horizontal irradiance.
            index = 5
            If MDIParent1.PodaciAll.PodaciE3.OmotacBooleanMatrix(index, j) Then
                SumaSolarnihDobitakaMesecnoPreHorizontalno(j) = MDIParent1.PodaciAll.PodaciE3.FaktorAlfaMatrix(index, j) * (MDIParent1.PodaciAll.PodaciE3.AMatrix(index, j)) * MDIParent1.PodaciAll.PodaciE3.UMatrix(index, j) * 0.04
            End If
        Next
        Dim i As Integer
        ' Each month i turns the stored areas into gains using that month's irradiance. It also
        ' adds the month's gain, weighted by GrejanjePoMesecimaMatrix(i), into each group's
        ' seasonal sum.
        For i = 1 To 12
            ' For example, with 2.52 east area and an east irradiance of 50, this month's window
            ' gain is 126.0 when the other orientations are zero.
            Solar_Gains_WindowMatrix(i) = (AktivnoI * FormSuncevoZracenjeOpste.SuncevoZracenjeIstok(i) + AktivnoJ * FormSuncevoZracenjeOpste.SuncevoZracenjeJug(i) + AktivnoZ * FormSuncevoZracenjeOpste.SuncevoZracenjeZapad(i) + AktivnoS * FormSuncevoZracenjeOpste.SuncevoZracenjeSever(i))
            ' Format returns a string, which Option Strict Off converts back to Decimal. The net
            ' effect rounds the gain to one decimal (126.04 becomes 126.0) before it is weighted
            ' and summed.
            Solar_Gains_WindowMatrix(i) = Format(Solar_Gains_WindowMatrix(i), "0.0")
            ' The seasonal sum adds each month's gain times the heating coefficient. For example,
            ' 126.0 × 0.8 adds 100.8.
            SumaSolarniDobiciMatrixWindow = SumaSolarniDobiciMatrixWindow + Solar_Gains_WindowMatrix(i) * FormL1.GrejanjePoMesecimaMatrix(i)

            ' These are the shop-window areas. Same steps as the window group: irradiance product,
            ' rounding, then weighted seasonal sum.
            SumaSolarnihDobitakaIzlogMesecno(i) = (StoreRoofAktivnoI * FormSuncevoZracenjeOpste.SuncevoZracenjeIstok(i) + StoreRoofAktivnoJ * FormSuncevoZracenjeOpste.SuncevoZracenjeJug(i) + StoreRoofAktivnoZ * FormSuncevoZracenjeOpste.SuncevoZracenjeZapad(i) + StoreRoofAktivnoS * FormSuncevoZracenjeOpste.SuncevoZracenjeSever(i))
            SumaSolarnihDobitakaIzlogMesecno(i) = Format(SumaSolarnihDobitakaIzlogMesecno(i), "0.0")
            SumaSolarniDobiciMatrixIzlog = SumaSolarniDobiciMatrixIzlog + SumaSolarnihDobitakaIzlogMesecno(i) * FormL1.GrejanjePoMesecimaMatrix(i)

            ' The glass roof adds its horizontal area times horizontal irradiance to the four wall
            ' orientations.
            SumaSolarnihDobitakaMesecno(i) = ((StakleniKrovAktivnoI * FormSuncevoZracenjeOpste.SuncevoZracenjeIstok(i) + StakleniKrovAktivnoJ * FormSuncevoZracenjeOpste.SuncevoZracenjeJug(i) + StakleniKrovAktivnoZ * FormSuncevoZracenjeOpste.SuncevoZracenjeZapad(i) + StakleniKrovAktivnoS * FormSuncevoZracenjeOpste.SuncevoZracenjeSever(i)) + StakleniKrovAktivnoH * FormSuncevoZracenjeOpste.SuncevoZracenjeHorizontalno(i))
            SumaSolarnihDobitakaMesecno(i) = Format(SumaSolarnihDobitakaMesecno(i), "0.0")
            SumaSolarniDobiciMatrixStoreRoof = SumaSolarniDobiciMatrixStoreRoof + SumaSolarnihDobitakaMesecno(i) * FormL1.GrejanjePoMesecimaMatrix(i)

            ' The transparent curtain-wall areas go into the array named StoreRoof and the
            ' seasonal sum named ZidZavesaTransparent.
            SumaSolarnihDobitakaStoreRoofMesecno(i) = (ZidZavesaAktivnoI * FormSuncevoZracenjeOpste.SuncevoZracenjeIstok(i) + ZidZavesaAktivnoJ * FormSuncevoZracenjeOpste.SuncevoZracenjeJug(i) + ZidZavesAktivnoZapad * FormSuncevoZracenjeOpste.SuncevoZracenjeZapad(i) + ZidZavesaAktivnoS * FormSuncevoZracenjeOpste.SuncevoZracenjeSever(i))
            SumaSolarnihDobitakaStoreRoofMesecno(i) = Format(SumaSolarnihDobitakaStoreRoofMesecno(i), "0.0")
            SumaSolarniDobiciMatrixZidZavesaTransparent = SumaSolarniDobiciMatrixZidZavesaTransparent + SumaSolarnihDobitakaStoreRoofMesecno(i) * FormL1.GrejanjePoMesecimaMatrix(i)

            ' Sums every column's opaque facade values times this month's irradiance, scaled by
            ' Factorshade. For example, 0.24 × 0.9 × 50 = 10.8 for one column facing east.
            For j = 1 To 49
                SolarnedobiciIzMatriceZasencenoFasada(i) = SolarnedobiciIzMatriceZasencenoFasada(i) + Factorshade * (SolarnedobiciIzMatriceZasencenoFasadaMesecno(j) * FormSuncevoZracenjeOpste.SuncevoZracenjeIstok(i) + SolarnedobiciIzMatriceZasencenoFasadaMesecno2(j) * FormSuncevoZracenjeOpste.SuncevoZracenjeJug(i) + SolarnedobiciIzMatriceZasencenoZidZavesaTransparent(j) * FormSuncevoZracenjeOpste.SuncevoZracenjeZapad(i) + Solar_Gains_WindowMatrixPre(j) * FormSuncevoZracenjeOpste.SuncevoZracenjeSever(i))
            Next
            SolarnedobiciIzMatriceZasencenoFasada(i) = Format(SolarnedobiciIzMatriceZasencenoFasada(i), "0.0")
            SumaSolarniDobiciMatrixFasada = SumaSolarniDobiciMatrixFasada + SolarnedobiciIzMatriceZasencenoFasada(i) * FormL1.GrejanjePoMesecimaMatrix(i)

            ' Same column sum for the non-transparent curtain-wall panels.
            For j = 1 To 49
                SumaSolarnihDobitakaZasencenoZidZavesaNetransparent(i) = SumaSolarnihDobitakaZasencenoZidZavesaNetransparent(i) + Factorshade * (ZidZavesaPanelIstok(j) * FormSuncevoZracenjeOpste.SuncevoZracenjeIstok(i) + ZidZavesaPanelJug(j) * FormSuncevoZracenjeOpste.SuncevoZracenjeJug(i) + ZidZavesaPanelZapad(j) * FormSuncevoZracenjeOpste.SuncevoZracenjeZapad(i) + ZidZavesaPanelSever(j) * FormSuncevoZracenjeOpste.SuncevoZracenjeSever(i))
            Next
            SumaSolarnihDobitakaZasencenoZidZavesaNetransparent(i) = Format(SumaSolarnihDobitakaZasencenoZidZavesaNetransparent(i), "0.0")
            SumaSolarniDobiciMatrixZidZavesaNetransparent = SumaSolarniDobiciMatrixZidZavesaNetransparent + SumaSolarnihDobitakaZasencenoZidZavesaNetransparent(i) * FormL1.GrejanjePoMesecimaMatrix(i)

            ' Same column sum for the row-7 values.
            For j = 1 To 49
                SumaSolarnihDobitakaKosKrovMesecno(i) = SumaSolarnihDobitakaKosKrovMesecno(i) + Factorshade * (SumaSolarnihDobitakaMesecnoPre(j) * FormSuncevoZracenjeOpste.SuncevoZracenjeIstok(i) + SumaSolarnihDobitakaMesecnoPreS(j) * FormSuncevoZracenjeOpste.SuncevoZracenjeJug(i) + SumaSolarnihDobitakaMesecnoPreJ(j) * FormSuncevoZracenjeOpste.SuncevoZracenjeZapad(i) + SumaSolarnihDobitakaMesecnoPreW(j) * FormSuncevoZracenjeOpste.SuncevoZracenjeSever(i))
            Next
            SumaSolarnihDobitakaKosKrovMesecno(i) = Format(SumaSolarnihDobitakaKosKrovMesecno(i), "0.0")
            SumaSolarniDobiciMatrixKosKrov = SumaSolarniDobiciMatrixKosKrov + SumaSolarnihDobitakaKosKrovMesecno(i) * FormL1.GrejanjePoMesecimaMatrix(i)

            ' Only horizontal irradiance applies here. The array is named like a window array but
            ' holds the row-5 gains shown in grid row 4.
            For j = 1 To 49
                Solar_Gains_WindowMatrixPreHorizontalno(i) = Solar_Gains_WindowMatrixPreHorizontalno(i) + Factorshade * (SumaSolarnihDobitakaMesecnoPreHorizontalno(j) * FormSuncevoZracenjeOpste.SuncevoZracenjeHorizontalno(i))
            Next
            Solar_Gains_WindowMatrixPreHorizontalno(i) = Format(Solar_Gains_WindowMatrixPreHorizontalno(i), "0.0")
            SumaSolarniDobiciMatrixRavKrov = SumaSolarniDobiciMatrixRavKrov + Solar_Gains_WindowMatrixPreHorizontalno(i) * FormL1.GrejanjePoMesecimaMatrix(i)

            ' The flags run after the seasonal sums, so a disabled group still has its full
            ' seasonal total in column 13. Only its monthly cells, Σ1 and Σ2 become zero. The same
            ' flags gate the overall total further down.
            If MDIParent1.PodaciAll.PodaciE3.UseEnergijaOdSolarnihDobitakaStaklo = False Then Solar_Gains_WindowMatrix(i) = 0
            If MDIParent1.PodaciAll.PodaciE3.UseEnergijaOdSolarnihDobitakaIzlog = False Then SumaSolarnihDobitakaIzlogMesecno(i) = 0
            If MDIParent1.PodaciAll.PodaciE3.UseEnergijaOdSolarnihDobitakaStakleniKrov = False Then SumaSolarnihDobitakaMesecno(i) = 0
            If MDIParent1.PodaciAll.PodaciE3.UseEnergijaOdSolarnihDobitakaFasada = False Then SolarnedobiciIzMatriceZasencenoFasada(i) = 0
            If MDIParent1.PodaciAll.PodaciE3.UseEnergijaOdSolarnihDobitakaKosKrov = False Then SumaSolarnihDobitakaKosKrovMesecno(i) = 0
            If MDIParent1.PodaciAll.PodaciE3.UseEnergijaOdSolarnihDobitakaRavanKrov = False Then Solar_Gains_WindowMatrixPreHorizontalno(i) = 0
            If MDIParent1.PodaciAll.PodaciE3.UseEnergijaOdSolarnihDobitakaZidZavesaTransparentni = False Then SumaSolarnihDobitakaStoreRoofMesecno(i) = 0
            If MDIParent1.PodaciAll.PodaciE3.UseEnergijaOdSolarnihDobitakaZidZavesaNetransparentni = False Then SumaSolarnihDobitakaZasencenoZidZavesaNetransparent(i) = 0


            ' Σ2 for month i is the sum of the eight flagged monthly gains times the month's
            ' heating coefficient.
            FormE5.SumaSol(i) = (Solar_Gains_WindowMatrix(i) + SumaSolarnihDobitakaIzlogMesecno(i) + SumaSolarnihDobitakaMesecno(i) + SolarnedobiciIzMatriceZasencenoFasada(i) + SumaSolarnihDobitakaKosKrovMesecno(i) + Solar_Gains_WindowMatrixPreHorizontalno(i) + SumaSolarnihDobitakaStoreRoofMesecno(i) + SumaSolarnihDobitakaZasencenoZidZavesaNetransparent(i)) * FormL1.GrejanjePoMesecimaMatrix(i)
        Next

        ' Twenty rows cover the eight group rows, the Σ1, HD, HD coef and Σ2 rows at 8 to 11, and
        ' the Σ3 label at row 13.
        FormE5.DataGridViewSolarniDobiciNew.RowCount = 20

        ' Row i − 1 takes label i, so the eight group labels fill rows 0 to 7.
        For i = 1 To 12
            FormE5.DataGridViewSolarniDobiciNew(0, i - 1).Value = MonthShort(i)
        Next

        ' Column j is month j. Rows 0 to 7 follow the label order: windows, shop windows, glass
        ' roof, facade, flat roof, pitched roof, curtain-wall glazing, curtain-wall panel. Each
        ' cell holds the flagged, rounded gain before weighting.
        For j = 1 To 12
            i = 0
            FormE5.DataGridViewSolarniDobiciNew(j, i).Value = Solar_Gains_WindowMatrix(j)
            i = i + 1
            FormE5.DataGridViewSolarniDobiciNew(j, i).Value = SumaSolarnihDobitakaIzlogMesecno(j)
            i = i + 1
            FormE5.DataGridViewSolarniDobiciNew(j, i).Value = SumaSolarnihDobitakaMesecno(j)
            i = i + 1
            FormE5.DataGridViewSolarniDobiciNew(j, i).Value = SolarnedobiciIzMatriceZasencenoFasada(j)
            i = i + 1
            FormE5.DataGridViewSolarniDobiciNew(j, i).Value = Solar_Gains_WindowMatrixPreHorizontalno(j)
            i = i + 1
            FormE5.DataGridViewSolarniDobiciNew(j, i).Value = SumaSolarnihDobitakaKosKrovMesecno(j)
            i = i + 1
            FormE5.DataGridViewSolarniDobiciNew(j, i).Value = SumaSolarnihDobitakaStoreRoofMesecno(j)
            i = i + 1
            FormE5.DataGridViewSolarniDobiciNew(j, i).Value = SumaSolarnihDobitakaZasencenoZidZavesaNetransparent(j)
            i = i + 1
        Next
        ' Column 13 holds the weighted seasonal totals in the same row order. Because they were
        ' summed before the flags, they are unaffected by them.
        j = 13

        i = 0
        FormE5.DataGridViewSolarniDobiciNew(j, i).Value = Format(SumaSolarniDobiciMatrixWindow, "0.0")
        i = i + 1
        FormE5.DataGridViewSolarniDobiciNew(j, i).Value = Format(SumaSolarniDobiciMatrixIzlog, "0.0")
        i = i + 1
        FormE5.DataGridViewSolarniDobiciNew(j, i).Value = Format(SumaSolarniDobiciMatrixStoreRoof, "0.0")
        i = i + 1
        FormE5.DataGridViewSolarniDobiciNew(j, i).Value = Format(SumaSolarniDobiciMatrixFasada, "0.0")
        i = i + 1
        FormE5.DataGridViewSolarniDobiciNew(j, i).Value = Format(SumaSolarniDobiciMatrixRavKrov, "0.0")
        i = i + 1
        FormE5.DataGridViewSolarniDobiciNew(j, i).Value = Format(SumaSolarniDobiciMatrixKosKrov, "0.0")
        i = i + 1
        FormE5.DataGridViewSolarniDobiciNew(j, i).Value = Format(SumaSolarniDobiciMatrixZidZavesaTransparent, "0.0")
        i = i + 1
        FormE5.DataGridViewSolarniDobiciNew(j, i).Value = Format(SumaSolarniDobiciMatrixZidZavesaNetransparent, "0.0")


        ' Σ1 is recomputed by reading back grid rows 0 to 7 of each month column. It relies on
        ' those cells having just been filled with numeric values, and the result is the flagged,
        ' unweighted monthly total.
        For j = 1 To 12
            Dim suma6 As Decimal
            suma6 = 0
            For i = 1 To 8
                suma6 = suma6 + FormE5.DataGridViewSolarniDobiciNew(j, i - 1).Value
            Next
            Monthmatrix1(j) = suma6
        Next
        ' These labels overwrite the blank column-0 cells left for rows 8 to 11, plus row 13.
        FormE5.DataGridViewSolarniDobiciNew(0, 8).Value = "Σ1"
        FormE5.DataGridViewSolarniDobiciNew(0, 9).Value = "HD"
        FormE5.DataGridViewSolarniDobiciNew(0, 10).Value = "HD coef"
        FormE5.DataGridViewSolarniDobiciNew(0, 11).Value = "Σ2"
        FormE5.DataGridViewSolarniDobiciNew(0, 13).Value = "Σ3"


        ' Fills rows 8 to 11 for each month and accumulates their seasonal sums for column 13. The
        ' single variable SUMHDcoef is reused for all four values.
        For j = 1 To 12
            Dim SUMHDcoef As Decimal
            SUMHDcoef = Monthmatrix1(j)
            FormE5.DataGridViewSolarniDobiciNew(j, 8).Value = Format(SUMHDcoef, "0.0")
            SumGrej_ = SumGrej_ + SUMHDcoef

            ' HD values are copied from FormL1 for display and summed only for the total cell.
            SUMHDcoef = FormL1.HDMatrix(j)
            FormE5.DataGridViewSolarniDobiciNew(j, 9).Value = Format(SUMHDcoef, "0.0")
            SumHD_ = SumHD_ + SUMHDcoef

            SUMHDcoef = FormL1.GrejanjePoMesecimaMatrix(j)
            FormE5.DataGridViewSolarniDobiciNew(j, 10).Value = Format(SUMHDcoef, "0.0")
            SumFsol_ = SumFsol_ + SUMHDcoef

            ' Σ2 reads back the FormE5.SumaSol values set in the monthly loop.
            SUMHDcoef = FormE5.SumaSol(j)
            FormE5.DataGridViewSolarniDobiciNew(j, 11).Value = Format(SUMHDcoef, "0.0")
            SumaSol1 = SumaSol1 + SUMHDcoef
        Next

        FormE5.DataGridViewSolarniDobiciNew(13, 8).Value = Format(SumGrej_, "0.0")
        FormE5.DataGridViewSolarniDobiciNew(13, 9).Value = Format(SumHD_, "0.0")
        ' The coefficient total is shown to three decimals, the other totals to one.
        FormE5.DataGridViewSolarniDobiciNew(13, 10).Value = Format(SumFsol_, "0.000")
        FormE5.DataGridViewSolarniDobiciNew(13, 11).Value = Format(SumaSol1, "0.0")

        ' The per-group seasonal sums are stored in class fields for later use. These are
        ' unflagged, matching column 13.
        SolarniDobiciPrekoStaklaZaGrejnuSezonu = SumaSolarniDobiciMatrixWindow
        SolarniDobiciPrekoIzlogaZaGrejnuSezonu = SumaSolarniDobiciMatrixIzlog
        SolarniDobiciPrekoStaklenogKrovaZaGrejnuSezonu = SumaSolarniDobiciMatrixStoreRoof
        SolarniDobiciPrekoFasadeZaGrejnuSezonu = SumaSolarniDobiciMatrixFasada
        SolarniDobiciPrekoRavnogKrovaZaGrejnuSezonu = SumaSolarniDobiciMatrixRavKrov
        SolarniDobiciPrekoKosogKrovaZaGrejnuSezonu = SumaSolarniDobiciMatrixKosKrov
        SolarniDobiciPrekoZidZaveseTransparentniZaGrejnuSezonu = SumaSolarniDobiciMatrixZidZavesaTransparent
        SolarniDobiciPrekoZidZaveseNetransparentniZaGrejnuSezonu = SumaSolarniDobiciMatrixZidZavesaNetransparent

        ' The overall total starts from zero each call and adds only the groups whose Use flag is
        ' set. The greenhouse field is not computed in this method, so its current value is the
        ' one added.
        SolarniDobiciZaGrejnuSezonu = 0
        If MDIParent1.PodaciAll.PodaciE3.UseEnergijaOdSolarnihDobitakaStaklo Then SolarniDobiciZaGrejnuSezonu = SolarniDobiciZaGrejnuSezonu + SolarniDobiciPrekoStaklaZaGrejnuSezonu
        If MDIParent1.PodaciAll.PodaciE3.UseEnergijaOdSolarnihDobitakaIzlog Then SolarniDobiciZaGrejnuSezonu = SolarniDobiciZaGrejnuSezonu + SolarniDobiciPrekoIzlogaZaGrejnuSezonu
        If MDIParent1.PodaciAll.PodaciE3.UseEnergijaOdSolarnihDobitakaStakleniKrov Then SolarniDobiciZaGrejnuSezonu = SolarniDobiciZaGrejnuSezonu + SolarniDobiciPrekoStaklenogKrovaZaGrejnuSezonu
        If MDIParent1.PodaciAll.PodaciE3.UseEnergijaOdSolarnihDobitakaFasada Then SolarniDobiciZaGrejnuSezonu = SolarniDobiciZaGrejnuSezonu + SolarniDobiciPrekoFasadeZaGrejnuSezonu
        If MDIParent1.PodaciAll.PodaciE3.UseEnergijaOdSolarnihDobitakaRavanKrov Then SolarniDobiciZaGrejnuSezonu = SolarniDobiciZaGrejnuSezonu + SolarniDobiciPrekoRavnogKrovaZaGrejnuSezonu
        If MDIParent1.PodaciAll.PodaciE3.UseEnergijaOdSolarnihDobitakaKosKrov Then SolarniDobiciZaGrejnuSezonu = SolarniDobiciZaGrejnuSezonu + SolarniDobiciPrekoKosogKrovaZaGrejnuSezonu
        If MDIParent1.PodaciAll.PodaciE3.UseEnergijaOdSolarnihDobitakaZidZavesaTransparentni Then SolarniDobiciZaGrejnuSezonu = SolarniDobiciZaGrejnuSezonu + SolarniDobiciPrekoZidZaveseTransparentniZaGrejnuSezonu
        If MDIParent1.PodaciAll.PodaciE3.UseEnergijaOdSolarnihDobitakaZidZavesaNetransparentni Then SolarniDobiciZaGrejnuSezonu = SolarniDobiciZaGrejnuSezonu + SolarniDobiciPrekoZidZaveseNetransparentniZaGrejnuSezonu
        If MDIParent1.PodaciAll.PodaciE3.UseEnergijaOdSolarnihDobitakaStaklenik Then SolarniDobiciZaGrejnuSezonu = SolarniDobiciZaGrejnuSezonu + SolarniDobiciPrekoStaklenikaZaGrejnuSezonu

        ' Runs after the total is built and before it is published, so whatever this call leaves
        ' in SolarniDobiciZaGrejnuSezonu is what FormE5 receives.
        SubDopunaSolarnihDobitakaOdStaklenika()


        ' Publishes the final seasonal total, which other E5 code reads from this property.
        FormE5.EnergijaOdSolarnihDobitaka = SolarniDobiciZaGrejnuSezonu

        Dim Naslov As String
        Naslov = JezikNamespace.ModuleJezik.UkupniSolarniDobiciZaGrejnuSezonu(FormIntro.Jezik) & " Qsol= "
        ' The label shows the language-specific title, the total rounded to one decimal, and kWh.
        FormE5.LabelUkupniSolarniDobiciZaGrejnuSezonu.Text = Naslov & Format(SolarniDobiciZaGrejnuSezonu, "0.0") & " kWh"

    End Sub

End Class

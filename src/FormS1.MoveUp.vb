' Moves the selected row of the current construction type up one place by swapping it with the row
' directly above it, across every per-row matrix held in MDIParent1.PodaciAll.PodaciE3. Each
' matrix is indexed by construction type first and row second, and the method works only on the
' type and row stored in PodaciE3.TipKonstrukcije and PodaciE3.SelRow. The swap is done in three
' passes over the same list of matrices: save the upper row into locals, copy the selected row up
' over it, then write the saved values down into the selected row. After the data has moved, the
' property grid of FormStructureProperties is refreshed, FormL1 is told to reselect the same type,
' and SubNext is called last.
Partial Public Class FormS1
    Inherits System.Windows.Forms.Form

    Public Sub SubMoveUp()

        ' The locals declared down to U_max together hold one saved copy of the upper row, one
        ' local per matrix. Their types follow the values as read, and a few differ from what is
        ' written back in pass three, where CType converts them.
        Dim i_h_g_max As Decimal
        Dim i_poz_otvori_max As String
        Dim i_alfa_T_g, El, U_W_m2K, A, Rsi, Rse, TiDif, TeDif, NiMin, EtaMin, Ti, Te, VlaznostIn As Decimal
        Dim Zid_ID, SlikaPath, SlikaPath_E, SlikaPath_N, SlikaPath_S, SlikaPath_W As String
        Dim tip_Konstrukcije, SelRow As Integer
        ' Declared As Object, RowToMove holds the Integer result of SelRow - 1 and is only ever
        ' used as the second index into the matrices, so it is converted implicitly wherever it
        ' indexes.
        Dim RowToMove As Object

        ' These locals hold the upper row's values from AMatrix_E, _N, _S, _W and AshadowMatrix_E,
        ' _N, _S, _W, one local per matrix, so the four suffixed variants of each family move
        ' together with the row.
        Dim AE, AN, [AS], AW, AshadowE, AshadowN, AshadowS, AshadowW As Decimal


        ' There are twelve Integer locals, four for each of the three correction-factor matrix
        ' families (E, N, S and W variants). Each is widened back to Decimal with CType when it is
        ' written to SelRow.
        Dim KorekcioniFaktorOsencenostiOkolniObjekti_FhorE As Integer
        Dim KorekcioniFaktorOsencenostiOkolniObjekti_FhorN As Integer
        Dim KorekcioniFaktorOsencenostiOkolniObjekti_FhorS As Integer
        Dim KorekcioniFaktorOsencenostiOkolniObjekti_FhorW As Integer

        Dim KorekcioniFaktorOsencenostiNastresnice_FovE As Integer
        Dim KorekcioniFaktorOsencenostiNastresnice_FovN As Integer
        Dim KorekcioniFaktorOsencenostiNastresnice_FovS As Integer
        Dim KorekcioniFaktorOsencenostiNastresnice_FovW As Integer

        Dim KorekcioniFaktorOsencenostiVertikalniIspusti_FfinE As Integer
        Dim KorekcioniFaktorOsencenostiVertikalniIspusti_FfinN As Integer
        Dim KorekcioniFaktorOsencenostiVertikalniIspusti_FfinS As Integer
        Dim KorekcioniFaktorOsencenostiVertikalniIspusti_FfinW As Integer

        ' The two Boolean flags come from OmotacBooleanMatrix and VentBooleanMatrix. Like every
        ' other field, they travel with their row rather than staying at a fixed position.
        Dim Omotac_boolean, Vent_boolean As Boolean

        Dim Opis, Code As String
        Dim Orijentacija As Integer


        Dim U_max As Decimal

        ' The construction type selects which slice of every matrix is touched. Rows belonging to
        ' other construction types keep their order, because every read and write below uses this
        ' same first index.
        tip_Konstrukcije = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        ' SelRow is read from PodaciE3 but never assigned here. After the swap it therefore still
        ' holds the same index, which by then contains the record that used to sit one row higher.
        SelRow = MDIParent1.PodaciAll.PodaciE3.SelRow
        ' This is the row directly above the selection; for example, SelRow = 3 gives RowToMove =
        ' 2.
        RowToMove = SelRow - 1

        ' Row 1 has nothing above it, so the method returns at once without reading, writing or
        ' refreshing anything. The check comes before any matrix access, so no row below 1 is ever
        ' indexed.
        If SelRow = 1 Then Exit Sub
        '############################################################################################
        '############################################################################################
        '############################################################################################

        Zid_ID = MDIParent1.PodaciAll.PodaciE3.IDMatrix(tip_Konstrukcije, RowToMove) ' MULTI_LAYER 

        ' Together with the IDMatrix read above, this starts pass one, which saves every field of
        ' the upper row into locals. Pass one must finish before pass two overwrites RowToMove;
        ' reading the upper row any later would return the selected row's values, so the record
        ' would be duplicated instead of swapped.
        A = MDIParent1.PodaciAll.PodaciE3.AMatrix(tip_Konstrukcije, RowToMove)

        ' Every matrix read in this pass uses the same (tip_Konstrukcije, RowToMove) pair. The
        ' three passes must name the same matrices so that each field is saved, overwritten and
        ' restored exactly once.
        Omotac_boolean = MDIParent1.PodaciAll.PodaciE3.OmotacBooleanMatrix(tip_Konstrukcije, RowToMove)

        Vent_boolean = MDIParent1.PodaciAll.PodaciE3.VentBooleanMatrix(tip_Konstrukcije, RowToMove)
        U_W_m2K = MDIParent1.PodaciAll.PodaciE3.UMatrix(tip_Konstrukcije, RowToMove)

        U_max = MDIParent1.PodaciAll.PodaciE3.UmaxMatrix(tip_Konstrukcije, RowToMove)

        El = MDIParent1.PodaciAll.PodaciE3.FxMatrix(tip_Konstrukcije, RowToMove)

        i_h_g_max = MDIParent1.PodaciAll.PodaciE3.FaktorGMatrix(tip_Konstrukcije, RowToMove)
        ' Whatever FaktorFrameMatrix holds is stored here in a String local and turned back into a
        ' Decimal by CType when it is written to SelRow in pass three. That conversion throws if
        ' the string does not parse as a number.
        i_poz_otvori_max = MDIParent1.PodaciAll.PodaciE3.FaktorFrameMatrix(tip_Konstrukcije, RowToMove)
        i_alfa_T_g = MDIParent1.PodaciAll.PodaciE3.FaktorAlfaMatrix(tip_Konstrukcije, RowToMove)

        Rsi = MDIParent1.PodaciAll.PodaciE3.RsiMatrix(tip_Konstrukcije, RowToMove)

        Rse = MDIParent1.PodaciAll.PodaciE3.RseMatrix(tip_Konstrukcije, RowToMove)

        ' NiMin and EtaMin are saved as Decimal locals and converted with CType to Integer when
        ' they are written back in pass three.
        NiMin = MDIParent1.PodaciAll.PodaciE3.NiMinMatrix(tip_Konstrukcije, RowToMove)
        EtaMin = MDIParent1.PodaciAll.PodaciE3.EtaMinMatrix(tip_Konstrukcije, RowToMove)


        ' The Ti, Te, TiDif and TeDif values and the interior humidity value are plain Decimal
        ' copies, written back unchanged in pass three.
        Ti = MDIParent1.PodaciAll.PodaciE3.TiMatrix(tip_Konstrukcije, RowToMove)
        Te = MDIParent1.PodaciAll.PodaciE3.TeMatrix(tip_Konstrukcije, RowToMove)

        TiDif = MDIParent1.PodaciAll.PodaciE3.TiDifMatrix(tip_Konstrukcije, RowToMove)
        TeDif = MDIParent1.PodaciAll.PodaciE3.TeDifMatrix(tip_Konstrukcije, RowToMove)

        VlaznostIn = MDIParent1.PodaciAll.PodaciE3.VlaznostVazduhaInternaMatrix(tip_Konstrukcije, RowToMove)

        ' The five image path strings, one general and four with E, N, S and W suffixes, are
        ' swapped along with the row like any other field.
        SlikaPath = MDIParent1.PodaciAll.PodaciE3.SlikaMatrix(tip_Konstrukcije, RowToMove)
        SlikaPath_E = MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_E(tip_Konstrukcije, RowToMove)
        SlikaPath_N = MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_N(tip_Konstrukcije, RowToMove)
        SlikaPath_S = MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_S(tip_Konstrukcije, RowToMove)
        SlikaPath_W = MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_W(tip_Konstrukcije, RowToMove)

        ' The suffixed A and Ashadow values are read per direction, so each of the four variants
        ' keeps its own saved value.
        AE = MDIParent1.PodaciAll.PodaciE3.AMatrix_E(tip_Konstrukcije, RowToMove)
        AN = MDIParent1.PodaciAll.PodaciE3.AMatrix_N(tip_Konstrukcije, RowToMove)
        [AS] = MDIParent1.PodaciAll.PodaciE3.AMatrix_S(tip_Konstrukcije, RowToMove)
        AW = MDIParent1.PodaciAll.PodaciE3.AMatrix_W(tip_Konstrukcije, RowToMove)

        AshadowE = MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_E(tip_Konstrukcije, RowToMove)
        AshadowN = MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_N(tip_Konstrukcije, RowToMove)
        AshadowS = MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_S(tip_Konstrukcije, RowToMove)
        AshadowW = MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_W(tip_Konstrukcije, RowToMove)
        ' The correction factors are saved into the Integer locals declared above and converted
        ' back to Decimal when written in pass three.
        KorekcioniFaktorOsencenostiOkolniObjekti_FhorE = MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrix_E(tip_Konstrukcije, RowToMove)
        KorekcioniFaktorOsencenostiOkolniObjekti_FhorN = MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrix_N(tip_Konstrukcije, RowToMove)
        KorekcioniFaktorOsencenostiOkolniObjekti_FhorS = MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrix_S(tip_Konstrukcije, RowToMove)
        KorekcioniFaktorOsencenostiOkolniObjekti_FhorW = MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrix_W(tip_Konstrukcije, RowToMove)


        KorekcioniFaktorOsencenostiNastresnice_FovE = MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiNastresnice_FovMatrix_E(tip_Konstrukcije, RowToMove)
        KorekcioniFaktorOsencenostiNastresnice_FovN = MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiNastresnice_FovMatrix_N(tip_Konstrukcije, RowToMove)
        KorekcioniFaktorOsencenostiNastresnice_FovS = MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiNastresnice_FovMatrix_S(tip_Konstrukcije, RowToMove)
        KorekcioniFaktorOsencenostiNastresnice_FovW = MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiNastresnice_FovMatrix_W(tip_Konstrukcije, RowToMove)

        KorekcioniFaktorOsencenostiVertikalniIspusti_FfinE = MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrix_E(tip_Konstrukcije, RowToMove)
        KorekcioniFaktorOsencenostiVertikalniIspusti_FfinN = MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrix_N(tip_Konstrukcije, RowToMove)
        KorekcioniFaktorOsencenostiVertikalniIspusti_FfinS = MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrix_S(tip_Konstrukcije, RowToMove)
        KorekcioniFaktorOsencenostiVertikalniIspusti_FfinW = MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrix_W(tip_Konstrukcije, RowToMove)

        ' Description, code and orientation are the last fields of the row. The order of matrices
        ' here is the same in all three passes, which makes it easy to check side by side that
        ' none has been missed.
        Opis = MDIParent1.PodaciAll.PodaciE3.OpisMatrix(tip_Konstrukcije, RowToMove)
        Code = MDIParent1.PodaciAll.PodaciE3.CodeMatrix(tip_Konstrukcije, RowToMove)
        Orijentacija = MDIParent1.PodaciAll.PodaciE3.OrijentacijaMatrix(tip_Konstrukcije, RowToMove)


        ' MULTI_LAYER 
        MDIParent1.PodaciAll.PodaciE3.IDMatrix(tip_Konstrukcije, RowToMove) = MDIParent1.PodaciAll.PodaciE3.IDMatrix(tip_Konstrukcije, SelRow)

        ' Together with the IDMatrix copy above, this starts pass two, which overwrites the upper
        ' row with every field of the selected row. Between this pass and pass three, both rows
        ' hold the selected record; only the locals still hold the upper one.
        MDIParent1.PodaciAll.PodaciE3.AMatrix(tip_Konstrukcije, RowToMove) = MDIParent1.PodaciAll.PodaciE3.AMatrix(tip_Konstrukcije, SelRow)

        MDIParent1.PodaciAll.PodaciE3.OmotacBooleanMatrix(tip_Konstrukcije, RowToMove) = MDIParent1.PodaciAll.PodaciE3.OmotacBooleanMatrix(tip_Konstrukcije, SelRow)

        MDIParent1.PodaciAll.PodaciE3.VentBooleanMatrix(tip_Konstrukcije, RowToMove) = MDIParent1.PodaciAll.PodaciE3.VentBooleanMatrix(tip_Konstrukcije, SelRow)
        ' Each line copies straight from SelRow to RowToMove within the same matrix, so no
        ' conversion happens in this pass, unlike pass three.
        MDIParent1.PodaciAll.PodaciE3.UMatrix(tip_Konstrukcije, RowToMove) = MDIParent1.PodaciAll.PodaciE3.UMatrix(tip_Konstrukcije, SelRow)

        MDIParent1.PodaciAll.PodaciE3.UmaxMatrix(tip_Konstrukcije, RowToMove) = MDIParent1.PodaciAll.PodaciE3.UmaxMatrix(tip_Konstrukcije, SelRow)

        MDIParent1.PodaciAll.PodaciE3.FxMatrix(tip_Konstrukcije, RowToMove) = MDIParent1.PodaciAll.PodaciE3.FxMatrix(tip_Konstrukcije, SelRow)

        MDIParent1.PodaciAll.PodaciE3.FaktorGMatrix(tip_Konstrukcije, RowToMove) = MDIParent1.PodaciAll.PodaciE3.FaktorGMatrix(tip_Konstrukcije, SelRow)
        MDIParent1.PodaciAll.PodaciE3.FaktorFrameMatrix(tip_Konstrukcije, RowToMove) = MDIParent1.PodaciAll.PodaciE3.FaktorFrameMatrix(tip_Konstrukcije, SelRow)
        MDIParent1.PodaciAll.PodaciE3.FaktorAlfaMatrix(tip_Konstrukcije, RowToMove) = MDIParent1.PodaciAll.PodaciE3.FaktorAlfaMatrix(tip_Konstrukcije, SelRow)


        MDIParent1.PodaciAll.PodaciE3.RsiMatrix(tip_Konstrukcije, RowToMove) = MDIParent1.PodaciAll.PodaciE3.RsiMatrix(tip_Konstrukcije, SelRow)
        MDIParent1.PodaciAll.PodaciE3.RseMatrix(tip_Konstrukcije, RowToMove) = MDIParent1.PodaciAll.PodaciE3.RseMatrix(tip_Konstrukcije, SelRow)
        MDIParent1.PodaciAll.PodaciE3.NiMinMatrix(tip_Konstrukcije, RowToMove) = MDIParent1.PodaciAll.PodaciE3.NiMinMatrix(tip_Konstrukcije, SelRow)
        MDIParent1.PodaciAll.PodaciE3.EtaMinMatrix(tip_Konstrukcije, RowToMove) = MDIParent1.PodaciAll.PodaciE3.EtaMinMatrix(tip_Konstrukcije, SelRow)

        MDIParent1.PodaciAll.PodaciE3.TiMatrix(tip_Konstrukcije, RowToMove) = MDIParent1.PodaciAll.PodaciE3.TiMatrix(tip_Konstrukcije, SelRow)
        MDIParent1.PodaciAll.PodaciE3.TeMatrix(tip_Konstrukcije, RowToMove) = MDIParent1.PodaciAll.PodaciE3.TeMatrix(tip_Konstrukcije, SelRow)

        MDIParent1.PodaciAll.PodaciE3.TiDifMatrix(tip_Konstrukcije, RowToMove) = MDIParent1.PodaciAll.PodaciE3.TiDifMatrix(tip_Konstrukcije, SelRow)
        MDIParent1.PodaciAll.PodaciE3.TeDifMatrix(tip_Konstrukcije, RowToMove) = MDIParent1.PodaciAll.PodaciE3.TeDifMatrix(tip_Konstrukcije, SelRow)

        MDIParent1.PodaciAll.PodaciE3.VlaznostVazduhaInternaMatrix(tip_Konstrukcije, RowToMove) = MDIParent1.PodaciAll.PodaciE3.VlaznostVazduhaInternaMatrix(tip_Konstrukcije, SelRow)

        ' The image paths and the suffixed A, Ashadow and correction-factor matrices are copied
        ' upward in the same E, N, S, W order used in the other two passes.
        MDIParent1.PodaciAll.PodaciE3.SlikaMatrix(tip_Konstrukcije, RowToMove) = MDIParent1.PodaciAll.PodaciE3.SlikaMatrix(tip_Konstrukcije, SelRow)
        MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_E(tip_Konstrukcije, RowToMove) = MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_E(tip_Konstrukcije, SelRow)
        MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_N(tip_Konstrukcije, RowToMove) = MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_N(tip_Konstrukcije, SelRow)
        MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_S(tip_Konstrukcije, RowToMove) = MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_S(tip_Konstrukcije, SelRow)
        MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_W(tip_Konstrukcije, RowToMove) = MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_W(tip_Konstrukcije, SelRow)

        MDIParent1.PodaciAll.PodaciE3.AMatrix_E(tip_Konstrukcije, RowToMove) = MDIParent1.PodaciAll.PodaciE3.AMatrix_E(tip_Konstrukcije, SelRow)
        MDIParent1.PodaciAll.PodaciE3.AMatrix_N(tip_Konstrukcije, RowToMove) = MDIParent1.PodaciAll.PodaciE3.AMatrix_N(tip_Konstrukcije, SelRow)
        MDIParent1.PodaciAll.PodaciE3.AMatrix_S(tip_Konstrukcije, RowToMove) = MDIParent1.PodaciAll.PodaciE3.AMatrix_S(tip_Konstrukcije, SelRow)
        MDIParent1.PodaciAll.PodaciE3.AMatrix_W(tip_Konstrukcije, RowToMove) = MDIParent1.PodaciAll.PodaciE3.AMatrix_W(tip_Konstrukcije, SelRow)

        MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_E(tip_Konstrukcije, RowToMove) = MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_E(tip_Konstrukcije, SelRow)
        MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_N(tip_Konstrukcije, RowToMove) = MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_N(tip_Konstrukcije, SelRow)
        MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_S(tip_Konstrukcije, RowToMove) = MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_S(tip_Konstrukcije, SelRow)
        MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_W(tip_Konstrukcije, RowToMove) = MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_W(tip_Konstrukcije, SelRow)

        MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrix_E(tip_Konstrukcije, RowToMove) = MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrix_E(tip_Konstrukcije, SelRow)
        MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrix_N(tip_Konstrukcije, RowToMove) = MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrix_N(tip_Konstrukcije, SelRow)
        MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrix_S(tip_Konstrukcije, RowToMove) = MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrix_S(tip_Konstrukcije, SelRow)
        MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrix_W(tip_Konstrukcije, RowToMove) = MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrix_W(tip_Konstrukcije, SelRow)

        MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiNastresnice_FovMatrix_E(tip_Konstrukcije, RowToMove) = MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiNastresnice_FovMatrix_E(tip_Konstrukcije, SelRow)
        MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiNastresnice_FovMatrix_N(tip_Konstrukcije, RowToMove) = MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiNastresnice_FovMatrix_N(tip_Konstrukcije, SelRow)
        MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiNastresnice_FovMatrix_S(tip_Konstrukcije, RowToMove) = MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiNastresnice_FovMatrix_S(tip_Konstrukcije, SelRow)
        MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiNastresnice_FovMatrix_W(tip_Konstrukcije, RowToMove) = MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiNastresnice_FovMatrix_W(tip_Konstrukcije, SelRow)

        MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrix_E(tip_Konstrukcije, RowToMove) = MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrix_E(tip_Konstrukcije, SelRow)
        MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrix_N(tip_Konstrukcije, RowToMove) = MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrix_N(tip_Konstrukcije, SelRow)
        MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrix_S(tip_Konstrukcije, RowToMove) = MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrix_S(tip_Konstrukcije, SelRow)
        MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrix_W(tip_Konstrukcije, RowToMove) = MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrix_W(tip_Konstrukcije, SelRow)

        ' This is the last copy of pass two. Any per-row matrix added to PodaciE3 must also be
        ' handled in all three passes; if it is left out of one pass, it either stays at its old
        ' position or ends up duplicated in both rows.
        MDIParent1.PodaciAll.PodaciE3.OpisMatrix(tip_Konstrukcije, RowToMove) = MDIParent1.PodaciAll.PodaciE3.OpisMatrix(tip_Konstrukcije, SelRow)
        MDIParent1.PodaciAll.PodaciE3.CodeMatrix(tip_Konstrukcije, RowToMove) = MDIParent1.PodaciAll.PodaciE3.CodeMatrix(tip_Konstrukcije, SelRow)
        MDIParent1.PodaciAll.PodaciE3.OrijentacijaMatrix(tip_Konstrukcije, RowToMove) = MDIParent1.PodaciAll.PodaciE3.OrijentacijaMatrix(tip_Konstrukcije, SelRow)
        ' ********************************* 

        MDIParent1.PodaciAll.PodaciE3.IDMatrix(tip_Konstrukcije, SelRow) = Zid_ID ' MULTI_LAYER 

        ' Together with the IDMatrix write above, this starts pass three, which writes the saved
        ' upper-row values into SelRow to complete the swap. With SelRow = 3, the record from row
        ' 2 now sits at row 3 and the former row 3 record sits at row 2.
        MDIParent1.PodaciAll.PodaciE3.AMatrix(tip_Konstrukcije, SelRow) = A

        MDIParent1.PodaciAll.PodaciE3.OmotacBooleanMatrix(tip_Konstrukcije, SelRow) = Omotac_boolean

        MDIParent1.PodaciAll.PodaciE3.VentBooleanMatrix(tip_Konstrukcije, SelRow) = Vent_boolean

        MDIParent1.PodaciAll.PodaciE3.UMatrix(tip_Konstrukcije, SelRow) = U_W_m2K

        MDIParent1.PodaciAll.PodaciE3.UmaxMatrix(tip_Konstrukcije, SelRow) = U_max

        MDIParent1.PodaciAll.PodaciE3.FxMatrix(tip_Konstrukcije, SelRow) = El


        MDIParent1.PodaciAll.PodaciE3.FaktorGMatrix(tip_Konstrukcije, SelRow) = i_h_g_max
        ' The saved String is converted back to Decimal here; this is the only point where the
        ' method can fail on the content of a field rather than on its indexes.
        MDIParent1.PodaciAll.PodaciE3.FaktorFrameMatrix(tip_Konstrukcije, SelRow) = CType(i_poz_otvori_max, Decimal)
        MDIParent1.PodaciAll.PodaciE3.FaktorAlfaMatrix(tip_Konstrukcije, SelRow) = i_alfa_T_g

        MDIParent1.PodaciAll.PodaciE3.RsiMatrix(tip_Konstrukcije, SelRow) = Rsi

        MDIParent1.PodaciAll.PodaciE3.RseMatrix(tip_Konstrukcije, SelRow) = Rse

        ' CType converts the Decimal locals to Integer on write, using Visual Basic's rounding to
        ' the nearest whole number, and throws OverflowException if a value is outside the Integer
        ' range.
        MDIParent1.PodaciAll.PodaciE3.NiMinMatrix(tip_Konstrukcije, SelRow) = CType(NiMin, Integer)
        MDIParent1.PodaciAll.PodaciE3.EtaMinMatrix(tip_Konstrukcije, SelRow) = CType(EtaMin, Integer)

        ' The temperatures and humidity go back exactly as they were read, since the locals share
        ' the Decimal type used when saving them.
        MDIParent1.PodaciAll.PodaciE3.TiMatrix(tip_Konstrukcije, SelRow) = Ti

        MDIParent1.PodaciAll.PodaciE3.TeMatrix(tip_Konstrukcije, SelRow) = Te


        MDIParent1.PodaciAll.PodaciE3.TiDifMatrix(tip_Konstrukcije, SelRow) = TiDif

        MDIParent1.PodaciAll.PodaciE3.TeDifMatrix(tip_Konstrukcije, SelRow) = TeDif


        MDIParent1.PodaciAll.PodaciE3.VlaznostVazduhaInternaMatrix(tip_Konstrukcije, SelRow) = VlaznostIn

        ' Image paths are written back to SelRow as the same strings that were read from RowToMove
        ' in pass one.
        MDIParent1.PodaciAll.PodaciE3.SlikaMatrix(tip_Konstrukcije, SelRow) = SlikaPath
        MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_E(tip_Konstrukcije, SelRow) = SlikaPath_E
        MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_N(tip_Konstrukcije, SelRow) = SlikaPath_N
        MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_S(tip_Konstrukcije, SelRow) = SlikaPath_S
        MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_W(tip_Konstrukcije, SelRow) = SlikaPath_W

        ' The saved A and Ashadow values return to SelRow under the same suffix they were read
        ' from, so no direction is mixed with another.
        MDIParent1.PodaciAll.PodaciE3.AMatrix_E(tip_Konstrukcije, SelRow) = AE
        MDIParent1.PodaciAll.PodaciE3.AMatrix_N(tip_Konstrukcije, SelRow) = AN
        MDIParent1.PodaciAll.PodaciE3.AMatrix_S(tip_Konstrukcije, SelRow) = [AS]
        MDIParent1.PodaciAll.PodaciE3.AMatrix_W(tip_Konstrukcije, SelRow) = AW


        MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_E(tip_Konstrukcije, SelRow) = AshadowE
        MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_N(tip_Konstrukcije, SelRow) = AshadowN
        MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_S(tip_Konstrukcije, SelRow) = AshadowS
        MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_W(tip_Konstrukcije, SelRow) = AshadowW

        ' The Integer locals are widened back to Decimal for each of the twelve correction-factor
        ' matrices; widening from Integer to Decimal is exact.
        MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrix_E(tip_Konstrukcije, SelRow) = CType(KorekcioniFaktorOsencenostiOkolniObjekti_FhorE, Decimal)
        MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrix_N(tip_Konstrukcije, SelRow) = CType(KorekcioniFaktorOsencenostiOkolniObjekti_FhorN, Decimal)
        MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrix_S(tip_Konstrukcije, SelRow) = CType(KorekcioniFaktorOsencenostiOkolniObjekti_FhorS, Decimal)
        MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrix_W(tip_Konstrukcije, SelRow) = CType(KorekcioniFaktorOsencenostiOkolniObjekti_FhorW, Decimal)

        MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiNastresnice_FovMatrix_E(tip_Konstrukcije, SelRow) = CType(KorekcioniFaktorOsencenostiNastresnice_FovE, Decimal)
        MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiNastresnice_FovMatrix_N(tip_Konstrukcije, SelRow) = CType(KorekcioniFaktorOsencenostiNastresnice_FovN, Decimal)
        MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiNastresnice_FovMatrix_S(tip_Konstrukcije, SelRow) = CType(KorekcioniFaktorOsencenostiNastresnice_FovS, Decimal)
        MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiNastresnice_FovMatrix_W(tip_Konstrukcije, SelRow) = CType(KorekcioniFaktorOsencenostiNastresnice_FovW, Decimal)

        MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrix_E(tip_Konstrukcije, SelRow) = CType(KorekcioniFaktorOsencenostiVertikalniIspusti_FfinE, Decimal)
        MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrix_N(tip_Konstrukcije, SelRow) = CType(KorekcioniFaktorOsencenostiVertikalniIspusti_FfinN, Decimal)
        MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrix_S(tip_Konstrukcije, SelRow) = CType(KorekcioniFaktorOsencenostiVertikalniIspusti_FfinS, Decimal)
        MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrix_W(tip_Konstrukcije, SelRow) = CType(KorekcioniFaktorOsencenostiVertikalniIspusti_FfinW, Decimal)

        ' These three writes finish the swap; after them, every matrix listed in the three passes
        ' has exchanged its two rows.
        MDIParent1.PodaciAll.PodaciE3.OpisMatrix(tip_Konstrukcije, SelRow) = Opis
        MDIParent1.PodaciAll.PodaciE3.CodeMatrix(tip_Konstrukcije, SelRow) = Code
        MDIParent1.PodaciAll.PodaciE3.OrijentacijaMatrix(tip_Konstrukcije, SelRow) = Orijentacija

        ' The property grid is refreshed only after all three passes, so it never redraws while
        ' both rows hold the same record.
        FormStructureProperties.PropertyGrid1.Refresh()
        ' FormL1 is passed the same construction type that was just reordered, so it works from
        ' the swapped matrices of that type.
        FormL1.SubSelectTipKonstrukcije(tip_Konstrukcije, "")

        ' SubNext runs last, after both forms have been updated. At this point PodaciE3.SelRow
        ' still holds the old index, which now names the row that received the upper record.
        SubNext()


    End Sub


End Class

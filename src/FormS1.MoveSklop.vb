Partial Public Class FormS1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Swaps the selected element with the row next to it inside one construction type by
    ''' exchanging the same index in every parallel matrix of PodaciE3. Each matrix must appear in
    ''' all three blocks below: read into a local, copied from the selected row, and written back
    ''' from the local. A matrix left out of any block stays tied to the row position, so that
    ''' property would no longer follow its element.
    ''' </summary>
    Public Sub SubMoveSklop(ByVal NaGoreBoolean As Boolean)
        ' Both indices are read once at the start and stay fixed for the whole swap, so every
        ' matrix is exchanged between the same two rows. Only the TipKonstrukcije slice of each
        ' matrix is touched, so elements of other construction types keep their positions.
        Dim TipKonstrukcije As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        ' This method never writes SelRow back. After the swap, the index still points at the
        ' position the element left, which now holds the neighbour.
        Dim StruktureRow As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
        ' The target index always differs from the selected index by exactly one, so a single call
        ' only exchanges two adjacent rows. Moving an element by several positions takes that many
        ' calls. For example, selected row 5 gives target 4 when moving up and 6 when moving down.
        Dim StruktureRowAfterMove As Integer
        ' When NaGoreBoolean is True, the move is toward the smaller index. When it is False, the
        ' move is toward the larger one. No other value of the parameter changes the outcome.
        If NaGoreBoolean = True Then
            ' Moving up subtracts one. For example, a selected row of 4 gives a target of 3, and
            ' the rows at indices 3 and 4 of the current construction type are exchanged.
            StruktureRowAfterMove = StruktureRow - 1
            ' Row 1 is treated as the top row, so moving it up returns before any matrix is read
            ' or written. The target index is computed first but is not used on this path.
            If StruktureRow = 1 Then
                ' This early exit also skips the property grid refresh, the list rebuild and
                ' SubNext. None of the form's views are touched when row 1 is asked to move up.
                Exit Sub
            End If
        Else
            ' Moving down adds one, with no comparison against a row count on this branch. If
            ' reading the target index fails, the failure happens in the snapshot reads below,
            ' before the first write, so no matrix is left half changed.
            StruktureRowAfterMove = StruktureRow + 1
        End If


        ' The neighbour row is saved into locals before anything is written, because the next
        ' block overwrites it with the selected row. Without this snapshot the neighbour's values
        ' would be lost and both rows would end up identical. For example, moving row 3 up gives a
        ' target of 2: row 2 is saved here, row 3 is copied into row 2, and then the saved values
        ' go into row 3.
        Dim TempIDMatrix As String = MDIParent1.PodaciAll.PodaciE3.IDMatrix(TipKonstrukcije, StruktureRowAfterMove)
        ' Each snapshot local is declared with the same type as the matrix it reads. The Decimal
        ' values here are copied as values, so later writes to AMatrix cannot change what the
        ' local holds. For example, with A at row 2 = 8.0 and at row 3 = 12.5, moving row 3 up
        ' stores 8.0 here.
        Dim TempADecimal As Decimal = MDIParent1.PodaciAll.PodaciE3.AMatrix(TipKonstrukcije, StruktureRowAfterMove)
        ' Boolean flags are value types, so the snapshot keeps the neighbour's flag even after the
        ' copy block overwrites that slot with the selected row's flag.
        Dim TempOmotacBoolean As Boolean = MDIParent1.PodaciAll.PodaciE3.OmotacBooleanMatrix(TipKonstrukcije, StruktureRowAfterMove)
        Dim TempVentBoolean As Boolean = MDIParent1.PodaciAll.PodaciE3.VentBooleanMatrix(TipKonstrukcije, StruktureRowAfterMove)
        Dim TempUDecimal As Decimal = MDIParent1.PodaciAll.PodaciE3.UMatrix(TipKonstrukcije, StruktureRowAfterMove)
        Dim TempUmaxDecimal As Decimal = MDIParent1.PodaciAll.PodaciE3.UmaxMatrix(TipKonstrukcije, StruktureRowAfterMove)
        Dim TempFxDecimal As Decimal = MDIParent1.PodaciAll.PodaciE3.FxMatrix(TipKonstrukcije, StruktureRowAfterMove)
        Dim TempFaktorGDecimal As Decimal = MDIParent1.PodaciAll.PodaciE3.FaktorGMatrix(TipKonstrukcije, StruktureRowAfterMove)
        ' FaktorFrameMatrix is read into a String local, unlike the Decimal locals around it. The
        ' restore block writes this same String local back into FaktorFrameMatrix, so the two
        ' types stay matched.
        Dim TempFaktorFrameString As String = MDIParent1.PodaciAll.PodaciE3.FaktorFrameMatrix(TipKonstrukcije, StruktureRowAfterMove)
        Dim TempFaktorAlfaDecimal As Decimal = MDIParent1.PodaciAll.PodaciE3.FaktorAlfaMatrix(TipKonstrukcije, StruktureRowAfterMove)
        Dim TempRsiDecimal As Decimal = MDIParent1.PodaciAll.PodaciE3.RsiMatrix(TipKonstrukcije, StruktureRowAfterMove)
        Dim TempRseDecimal As Decimal = MDIParent1.PodaciAll.PodaciE3.RseMatrix(TipKonstrukcije, StruktureRowAfterMove)
        Dim TempNiMininDecimal As Decimal = MDIParent1.PodaciAll.PodaciE3.NiMinMatrix(TipKonstrukcije, StruktureRowAfterMove)
        Dim TempEtaMin_Decimal As Decimal = MDIParent1.PodaciAll.PodaciE3.EtaMinMatrix(TipKonstrukcije, StruktureRowAfterMove)
        ' The four temperature matrices, Ti, Te, TiDif and TeDif, are snapshotted as four separate
        ' locals. Each one is restored only to its own matrix below, so values never cross between
        ' them.
        Dim TempTiDecimal As Decimal = MDIParent1.PodaciAll.PodaciE3.TiMatrix(TipKonstrukcije, StruktureRowAfterMove)
        Dim TempTeDecimal As Decimal = MDIParent1.PodaciAll.PodaciE3.TeMatrix(TipKonstrukcije, StruktureRowAfterMove)
        Dim TempTiDifDecimal As Decimal = MDIParent1.PodaciAll.PodaciE3.TiDifMatrix(TipKonstrukcije, StruktureRowAfterMove)
        Dim TempTeDifDecimal As Decimal = MDIParent1.PodaciAll.PodaciE3.TeDifMatrix(TipKonstrukcije, StruktureRowAfterMove)
        Dim TempVlaznostVazduhaInternaDecimal As Decimal = MDIParent1.PodaciAll.PodaciE3.VlaznostVazduhaInternaMatrix(TipKonstrukcije, StruktureRowAfterMove)
        ' A String local holds a reference to an immutable .NET string. Assigning a new value to
        ' the matrix slot later does not alter the string this local refers to, so the neighbour's
        ' text survives the copy.
        Dim TempSlikaString As String = MDIParent1.PodaciAll.PodaciE3.SlikaMatrix(TipKonstrukcije, StruktureRowAfterMove)
        ' The _E, _N, _S and _W suffixes appear on six matrix families: Slika, A, Ashadow and the
        ' three correction factor groups. Each family is handled as four independent matrices, so
        ' each suffix needs its own local here, its own copy line and its own restore line.
        Dim TempSlikaStringE As String = MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_E(TipKonstrukcije, StruktureRowAfterMove)
        Dim TempSlikaStringN As String = MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_N(TipKonstrukcije, StruktureRowAfterMove)
        Dim TempSlikaStringS As String = MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_S(TipKonstrukcije, StruktureRowAfterMove)
        Dim TempSlikaStringW As String = MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_W(TipKonstrukcije, StruktureRowAfterMove)
        ' The four A matrices with suffixes are separate from AMatrix read above. All five are
        ' swapped, so the plain value and each suffixed value move with the element independently
        ' of one another.
        Dim TempADecimalE As Decimal = MDIParent1.PodaciAll.PodaciE3.AMatrix_E(TipKonstrukcije, StruktureRowAfterMove)
        Dim TempADecimalN As Decimal = MDIParent1.PodaciAll.PodaciE3.AMatrix_N(TipKonstrukcije, StruktureRowAfterMove)
        Dim TempADecimalS As Decimal = MDIParent1.PodaciAll.PodaciE3.AMatrix_S(TipKonstrukcije, StruktureRowAfterMove)
        Dim TempADecimalW As Decimal = MDIParent1.PodaciAll.PodaciE3.AMatrix_W(TipKonstrukcije, StruktureRowAfterMove)
        ' These locals begin with ATemp rather than Temp, but each is still paired with the
        ' Ashadow matrix of the same suffix in the restore block. When editing, match them by
        ' suffix, not by name prefix.
        Dim ATempShadowMatrixDecimalE As Decimal = MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_E(TipKonstrukcije, StruktureRowAfterMove)
        Dim ATempShadowMatrixDecimalN As Decimal = MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_N(TipKonstrukcije, StruktureRowAfterMove)
        Dim ATempShadowMatrixDecimalS As Decimal = MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_S(TipKonstrukcije, StruktureRowAfterMove)
        Dim ATempShadowMatrixDecimalW As Decimal = MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_W(TipKonstrukcije, StruktureRowAfterMove)
        ' Each shading correction factor is held in an Integer local. If the element type of one
        ' of these matrices changes, the type of its local here has to change with it.
        Dim TemKorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrixE As Integer =
            MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrix_E(TipKonstrukcije, StruktureRowAfterMove)
        ' The correction factor locals follow the same E, N, S, W order in all three blocks. That
        ' lets each group of four be checked side by side against its copy and restore lines.
        Dim TemKorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrixN As Integer =
            MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrix_N(TipKonstrukcije, StruktureRowAfterMove)
        Dim TemKorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrixS As Integer =
            MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrix_S(TipKonstrukcije, StruktureRowAfterMove)
        Dim TemKorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrixW As Integer =
            MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrix_W(TipKonstrukcije, StruktureRowAfterMove)
        ' The second group of four correction factor matrices is handled exactly like the first: a
        ' snapshot of the neighbour here, a copy from the selected row, then a write of this local
        ' back to the selected row.
        Dim TemKorekcioniFaktorOsencenostiNastresnice_FovMatrixE As Integer =
            MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiNastresnice_FovMatrix_E(TipKonstrukcije, StruktureRowAfterMove)
        Dim TemKorekcioniFaktorOsencenostiNastresnice_FovMatrixN As Integer =
            MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiNastresnice_FovMatrix_N(TipKonstrukcije, StruktureRowAfterMove)
        Dim TemKorekcioniFaktorOsencenostiNastresnice_FovMatrixS As Integer =
            MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiNastresnice_FovMatrix_S(TipKonstrukcije, StruktureRowAfterMove)
        Dim TemKorekcioniFaktorOsencenostiNastresnice_FovMatrixW As Integer =
            MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiNastresnice_FovMatrix_W(TipKonstrukcije, StruktureRowAfterMove)
        ' The third correction factor group completes the twelve suffixed factor matrices. All
        ' twelve are read into Integer locals, as noted above.
        Dim TemKorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrixE As Integer =
            MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrix_E(TipKonstrukcije, StruktureRowAfterMove)
        Dim TemKorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrixN As Integer =
            MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrix_N(TipKonstrukcije, StruktureRowAfterMove)
        Dim TemKorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrixS As Integer =
            MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrix_S(TipKonstrukcije, StruktureRowAfterMove)
        Dim TemKorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrixW As Integer =
            MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrix_W(TipKonstrukcije, StruktureRowAfterMove)
        ' Opis and Code are String matrices, and their locals keep the neighbour's text. Both
        ' strings travel with the element, so any lookup by these values finds the element at its
        ' new index after the swap.
        Dim TempOpisString As String = MDIParent1.PodaciAll.PodaciE3.OpisMatrix(TipKonstrukcije, StruktureRowAfterMove)
        Dim TempCodeString As String = MDIParent1.PodaciAll.PodaciE3.CodeMatrix(TipKonstrukcije, StruktureRowAfterMove)
        ' OrijentacijaMatrix is stored per row like every other matrix. It moves with its element,
        ' independently of the suffixed matrices, which are swapped whatever this orientation
        ' value is.
        Dim TempOrijentacijaInteger As Integer = MDIParent1.PodaciAll.PodaciE3.OrijentacijaMatrix(TipKonstrukcije, StruktureRowAfterMove)
        ' Despite its name, this local holds a single Decimal taken from one cell of
        ' PovrsinskaMasaMatrix, not a matrix.
        Dim TempPovrsinskaMasaMatrix As Decimal = MDIParent1.PodaciAll.PodaciE3.PovrsinskaMasaMatrix(TipKonstrukcije, StruktureRowAfterMove)
        ' The Rezerva matrices are swapped like all the others, so whatever is stored in them
        ' moves with its element.
        Dim TempRezerva2StringMatrix As String = MDIParent1.PodaciAll.PodaciE3.Rezerva2StringMatrix(TipKonstrukcije, StruktureRowAfterMove)
        ' Across the three blocks, the same 57 matrices appear in the same order. There are 32
        ' from IDMatrix through the Ashadow group, 12 correction factors, Opis, Code, Orijentacija
        ' and PovrsinskaMasa, and these 9 Rezerva matrices. Keeping that order makes the blocks
        ' easy to compare row by row.
        Dim TempRezerva3StringMatrix As String = MDIParent1.PodaciAll.PodaciE3.Rezerva3StringMatrix(TipKonstrukcije, StruktureRowAfterMove)
        Dim TempRezerva2DecimalMatrix As Decimal = MDIParent1.PodaciAll.PodaciE3.Rezerva2DecimalMatrix(TipKonstrukcije, StruktureRowAfterMove)
        Dim TempRezerva4DecimalMatrix As Decimal = MDIParent1.PodaciAll.PodaciE3.Rezerva4DecimalMatrix(TipKonstrukcije, StruktureRowAfterMove)
        Dim TempRezerva5DecimalMatrix As Decimal = MDIParent1.PodaciAll.PodaciE3.Rezerva5DecimalMatrix(TipKonstrukcije, StruktureRowAfterMove)
        ' The Rezerva Boolean locals are value copies, like the other flags, so the restore block
        ' writes back exactly the neighbour's flags.
        Dim TempRezerva2BooleanMatrix As Boolean = MDIParent1.PodaciAll.PodaciE3.Rezerva2BooleanMatrix(TipKonstrukcije, StruktureRowAfterMove)
        Dim TempRezerva3BooleanMatrix As Boolean = MDIParent1.PodaciAll.PodaciE3.Rezerva3BooleanMatrix(TipKonstrukcije, StruktureRowAfterMove)
        Dim TempRezerva4BooleanMatrix As Boolean = MDIParent1.PodaciAll.PodaciE3.Rezerva4BooleanMatrix(TipKonstrukcije, StruktureRowAfterMove)
        ' This is the last read of the snapshot. From here on, every read of the neighbour's old
        ' values comes from locals, never from the matrices, because the next block overwrites
        ' those slots.
        Dim TempRezerva5BooleanMatrix As Boolean = MDIParent1.PodaciAll.PodaciE3.Rezerva5BooleanMatrix(TipKonstrukcije, StruktureRowAfterMove)

        ' The selected row is copied into the neighbour's index. This block must run after the
        ' snapshot above and before the restore below; any other order loses one row's values.
        MDIParent1.PodaciAll.PodaciE3.IDMatrix(TipKonstrukcije, StruktureRowAfterMove) = MDIParent1.PodaciAll.PodaciE3.IDMatrix(TipKonstrukcije, StruktureRow)
        ' In this block, each right-hand side reads StruktureRow, and no line here writes to
        ' StruktureRow. So every read sees the selected element's original value, whatever order
        ' these assignments run in. Continuing the example, AMatrix at row 2 becomes 12.5.
        MDIParent1.PodaciAll.PodaciE3.AMatrix(TipKonstrukcije, StruktureRowAfterMove) = MDIParent1.PodaciAll.PodaciE3.AMatrix(TipKonstrukcije, StruktureRow)
        ' After each line of this block, both indices hold the selected element's value for that
        ' matrix. The neighbour's value now exists only in its local until the restore block runs.
        MDIParent1.PodaciAll.PodaciE3.OmotacBooleanMatrix(TipKonstrukcije, StruktureRowAfterMove) = MDIParent1.PodaciAll.PodaciE3.OmotacBooleanMatrix(TipKonstrukcije, StruktureRow)
        MDIParent1.PodaciAll.PodaciE3.VentBooleanMatrix(TipKonstrukcije, StruktureRowAfterMove) = MDIParent1.PodaciAll.PodaciE3.VentBooleanMatrix(TipKonstrukcije, StruktureRow)
        MDIParent1.PodaciAll.PodaciE3.UMatrix(TipKonstrukcije, StruktureRowAfterMove) = MDIParent1.PodaciAll.PodaciE3.UMatrix(TipKonstrukcije, StruktureRow)
        MDIParent1.PodaciAll.PodaciE3.UmaxMatrix(TipKonstrukcije, StruktureRowAfterMove) = MDIParent1.PodaciAll.PodaciE3.UmaxMatrix(TipKonstrukcije, StruktureRow)
        MDIParent1.PodaciAll.PodaciE3.FxMatrix(TipKonstrukcije, StruktureRowAfterMove) = MDIParent1.PodaciAll.PodaciE3.FxMatrix(TipKonstrukcije, StruktureRow)
        MDIParent1.PodaciAll.PodaciE3.FaktorGMatrix(TipKonstrukcije, StruktureRowAfterMove) = MDIParent1.PodaciAll.PodaciE3.FaktorGMatrix(TipKonstrukcije, StruktureRow)
        ' Assigning a string copies the reference. For a moment, both rows point to the same
        ' FaktorFrame text. That is harmless because the restore block replaces the selected row's
        ' slot with the saved neighbour string.
        MDIParent1.PodaciAll.PodaciE3.FaktorFrameMatrix(TipKonstrukcije, StruktureRowAfterMove) = MDIParent1.PodaciAll.PodaciE3.FaktorFrameMatrix(TipKonstrukcije, StruktureRow)
        MDIParent1.PodaciAll.PodaciE3.FaktorAlfaMatrix(TipKonstrukcije, StruktureRowAfterMove) = MDIParent1.PodaciAll.PodaciE3.FaktorAlfaMatrix(TipKonstrukcije, StruktureRow)
        MDIParent1.PodaciAll.PodaciE3.RsiMatrix(TipKonstrukcije, StruktureRowAfterMove) = MDIParent1.PodaciAll.PodaciE3.RsiMatrix(TipKonstrukcije, StruktureRow)
        MDIParent1.PodaciAll.PodaciE3.RseMatrix(TipKonstrukcije, StruktureRowAfterMove) = MDIParent1.PodaciAll.PodaciE3.RseMatrix(TipKonstrukcije, StruktureRow)
        MDIParent1.PodaciAll.PodaciE3.NiMinMatrix(TipKonstrukcije, StruktureRowAfterMove) = MDIParent1.PodaciAll.PodaciE3.NiMinMatrix(TipKonstrukcije, StruktureRow)
        MDIParent1.PodaciAll.PodaciE3.EtaMinMatrix(TipKonstrukcije, StruktureRowAfterMove) = MDIParent1.PodaciAll.PodaciE3.EtaMinMatrix(TipKonstrukcije, StruktureRow)
        MDIParent1.PodaciAll.PodaciE3.TiMatrix(TipKonstrukcije, StruktureRowAfterMove) = MDIParent1.PodaciAll.PodaciE3.TiMatrix(TipKonstrukcije, StruktureRow)
        MDIParent1.PodaciAll.PodaciE3.TeMatrix(TipKonstrukcije, StruktureRowAfterMove) = MDIParent1.PodaciAll.PodaciE3.TeMatrix(TipKonstrukcije, StruktureRow)
        MDIParent1.PodaciAll.PodaciE3.TiDifMatrix(TipKonstrukcije, StruktureRowAfterMove) = MDIParent1.PodaciAll.PodaciE3.TiDifMatrix(TipKonstrukcije, StruktureRow)
        MDIParent1.PodaciAll.PodaciE3.TeDifMatrix(TipKonstrukcije, StruktureRowAfterMove) = MDIParent1.PodaciAll.PodaciE3.TeDifMatrix(TipKonstrukcije, StruktureRow)
        MDIParent1.PodaciAll.PodaciE3.VlaznostVazduhaInternaMatrix(TipKonstrukcije, StruktureRowAfterMove) = MDIParent1.PodaciAll.PodaciE3.VlaznostVazduhaInternaMatrix(TipKonstrukcije, StruktureRow)
        ' The image path strings, plain and suffixed, are copied the same way as the other
        ' strings. The selected element's images move to the target index together with its
        ' numeric data.
        MDIParent1.PodaciAll.PodaciE3.SlikaMatrix(TipKonstrukcije, StruktureRowAfterMove) = MDIParent1.PodaciAll.PodaciE3.SlikaMatrix(TipKonstrukcije, StruktureRow)
        MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_E(TipKonstrukcije, StruktureRowAfterMove) = MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_E(TipKonstrukcije, StruktureRow)
        MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_N(TipKonstrukcije, StruktureRowAfterMove) = MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_N(TipKonstrukcije, StruktureRow)
        MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_S(TipKonstrukcije, StruktureRowAfterMove) = MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_S(TipKonstrukcije, StruktureRow)
        MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_W(TipKonstrukcije, StruktureRowAfterMove) = MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_W(TipKonstrukcije, StruktureRow)
        MDIParent1.PodaciAll.PodaciE3.AMatrix_E(TipKonstrukcije, StruktureRowAfterMove) = MDIParent1.PodaciAll.PodaciE3.AMatrix_E(TipKonstrukcije, StruktureRow)
        MDIParent1.PodaciAll.PodaciE3.AMatrix_N(TipKonstrukcije, StruktureRowAfterMove) = MDIParent1.PodaciAll.PodaciE3.AMatrix_N(TipKonstrukcije, StruktureRow)
        MDIParent1.PodaciAll.PodaciE3.AMatrix_S(TipKonstrukcije, StruktureRowAfterMove) = MDIParent1.PodaciAll.PodaciE3.AMatrix_S(TipKonstrukcije, StruktureRow)
        MDIParent1.PodaciAll.PodaciE3.AMatrix_W(TipKonstrukcije, StruktureRowAfterMove) = MDIParent1.PodaciAll.PodaciE3.AMatrix_W(TipKonstrukcije, StruktureRow)
        MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_E(TipKonstrukcije, StruktureRowAfterMove) = MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_E(TipKonstrukcije, StruktureRow)
        MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_N(TipKonstrukcije, StruktureRowAfterMove) = MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_N(TipKonstrukcije, StruktureRow)
        MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_S(TipKonstrukcije, StruktureRowAfterMove) = MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_S(TipKonstrukcije, StruktureRow)
        MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_W(TipKonstrukcije, StruktureRowAfterMove) = MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_W(TipKonstrukcije, StruktureRow)
        ' Each correction factor assignment spans two lines through implicit line continuation
        ' after the equals sign, but it is still one assignment from StruktureRow to
        ' StruktureRowAfterMove.
        MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrix_E(TipKonstrukcije, StruktureRowAfterMove) =
            MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrix_E(TipKonstrukcije, StruktureRow)
        MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrix_N(TipKonstrukcije, StruktureRowAfterMove) =
            MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrix_N(TipKonstrukcije, StruktureRow)
        MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrix_S(TipKonstrukcije, StruktureRowAfterMove) =
            MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrix_S(TipKonstrukcije, StruktureRow)
        MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrix_W(TipKonstrukcije, StruktureRowAfterMove) =
            MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrix_W(TipKonstrukcije, StruktureRow)
        MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiNastresnice_FovMatrix_E(TipKonstrukcije, StruktureRowAfterMove) =
            MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiNastresnice_FovMatrix_E(TipKonstrukcije, StruktureRow)
        MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiNastresnice_FovMatrix_N(TipKonstrukcije, StruktureRowAfterMove) =
            MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiNastresnice_FovMatrix_N(TipKonstrukcije, StruktureRow)
        MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiNastresnice_FovMatrix_S(TipKonstrukcije, StruktureRowAfterMove) =
            MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiNastresnice_FovMatrix_S(TipKonstrukcije, StruktureRow)
        MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiNastresnice_FovMatrix_W(TipKonstrukcije, StruktureRowAfterMove) =
            MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiNastresnice_FovMatrix_W(TipKonstrukcije, StruktureRow)
        ' The third correction factor group is copied last among the suffixed matrices, matching
        ' its position in the snapshot and restore blocks.
        MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrix_E(TipKonstrukcije, StruktureRowAfterMove) =
            MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrix_E(TipKonstrukcije, StruktureRow)
        MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrix_N(TipKonstrukcije, StruktureRowAfterMove) =
            MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrix_N(TipKonstrukcije, StruktureRow)
        MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrix_S(TipKonstrukcije, StruktureRowAfterMove) =
            MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrix_S(TipKonstrukcije, StruktureRow)
        MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrix_W(TipKonstrukcije, StruktureRowAfterMove) =
            MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrix_W(TipKonstrukcije, StruktureRow)
        ' Description and code strings are copied after all the numeric and suffixed matrices, in
        ' the same position they hold in the other two blocks.
        MDIParent1.PodaciAll.PodaciE3.OpisMatrix(TipKonstrukcije, StruktureRowAfterMove) = MDIParent1.PodaciAll.PodaciE3.OpisMatrix(TipKonstrukcije, StruktureRow)
        MDIParent1.PodaciAll.PodaciE3.CodeMatrix(TipKonstrukcije, StruktureRowAfterMove) = MDIParent1.PodaciAll.PodaciE3.CodeMatrix(TipKonstrukcije, StruktureRow)
        ' The orientation value is copied like any other field. Nothing here recomputes the
        ' suffixed matrices from it, so they move exactly as stored.
        MDIParent1.PodaciAll.PodaciE3.OrijentacijaMatrix(TipKonstrukcije, StruktureRowAfterMove) = MDIParent1.PodaciAll.PodaciE3.OrijentacijaMatrix(TipKonstrukcije, StruktureRow)
        MDIParent1.PodaciAll.PodaciE3.PovrsinskaMasaMatrix(TipKonstrukcije, StruktureRowAfterMove) = MDIParent1.PodaciAll.PodaciE3.PovrsinskaMasaMatrix(TipKonstrukcije, StruktureRow)
        ' The Rezerva copies close the block. A new matrix added to PodaciE3 should be inserted at
        ' the matching position here and in both other blocks, so the three lists stay aligned.
        MDIParent1.PodaciAll.PodaciE3.Rezerva2StringMatrix(TipKonstrukcije, StruktureRowAfterMove) = MDIParent1.PodaciAll.PodaciE3.Rezerva2StringMatrix(TipKonstrukcije, StruktureRow)
        MDIParent1.PodaciAll.PodaciE3.Rezerva3StringMatrix(TipKonstrukcije, StruktureRowAfterMove) = MDIParent1.PodaciAll.PodaciE3.Rezerva3StringMatrix(TipKonstrukcije, StruktureRow)
        MDIParent1.PodaciAll.PodaciE3.Rezerva2DecimalMatrix(TipKonstrukcije, StruktureRowAfterMove) = MDIParent1.PodaciAll.PodaciE3.Rezerva2DecimalMatrix(TipKonstrukcije, StruktureRow)
        MDIParent1.PodaciAll.PodaciE3.Rezerva4DecimalMatrix(TipKonstrukcije, StruktureRowAfterMove) = MDIParent1.PodaciAll.PodaciE3.Rezerva4DecimalMatrix(TipKonstrukcije, StruktureRow)
        MDIParent1.PodaciAll.PodaciE3.Rezerva5DecimalMatrix(TipKonstrukcije, StruktureRowAfterMove) = MDIParent1.PodaciAll.PodaciE3.Rezerva5DecimalMatrix(TipKonstrukcije, StruktureRow)
        MDIParent1.PodaciAll.PodaciE3.Rezerva2BooleanMatrix(TipKonstrukcije, StruktureRowAfterMove) = MDIParent1.PodaciAll.PodaciE3.Rezerva2BooleanMatrix(TipKonstrukcije, StruktureRow)
        MDIParent1.PodaciAll.PodaciE3.Rezerva3BooleanMatrix(TipKonstrukcije, StruktureRowAfterMove) = MDIParent1.PodaciAll.PodaciE3.Rezerva3BooleanMatrix(TipKonstrukcije, StruktureRow)
        MDIParent1.PodaciAll.PodaciE3.Rezerva4BooleanMatrix(TipKonstrukcije, StruktureRowAfterMove) = MDIParent1.PodaciAll.PodaciE3.Rezerva4BooleanMatrix(TipKonstrukcije, StruktureRow)
        ' Once this line runs, the target index fully holds the selected element, and the selected
        ' index still holds its own original values. That row becomes correct only after the
        ' restore block.
        MDIParent1.PodaciAll.PodaciE3.Rezerva5BooleanMatrix(TipKonstrukcije, StruktureRowAfterMove) = MDIParent1.PodaciAll.PodaciE3.Rezerva5BooleanMatrix(TipKonstrukcije, StruktureRow)

        ' The saved neighbour values are written into the selected row's index, which completes
        ' the swap. Each local must be paired with the same matrix it was read from, or properties
        ' would cross between the two rows.
        MDIParent1.PodaciAll.PodaciE3.IDMatrix(TipKonstrukcije, StruktureRow) = TempIDMatrix
        ' Continuing the example, AMatrix at row 3 receives the saved 8.0. Row 2 now has 12.5 and
        ' row 3 has 8.0, which is the exchange the method promises.
        MDIParent1.PodaciAll.PodaciE3.AMatrix(TipKonstrukcije, StruktureRow) = TempADecimal
        MDIParent1.PodaciAll.PodaciE3.OmotacBooleanMatrix(TipKonstrukcije, StruktureRow) = TempOmotacBoolean
        MDIParent1.PodaciAll.PodaciE3.VentBooleanMatrix(TipKonstrukcije, StruktureRow) = TempVentBoolean
        MDIParent1.PodaciAll.PodaciE3.UMatrix(TipKonstrukcije, StruktureRow) = TempUDecimal
        MDIParent1.PodaciAll.PodaciE3.UmaxMatrix(TipKonstrukcije, StruktureRow) = TempUmaxDecimal
        MDIParent1.PodaciAll.PodaciE3.FxMatrix(TipKonstrukcije, StruktureRow) = TempFxDecimal
        MDIParent1.PodaciAll.PodaciE3.FaktorGMatrix(TipKonstrukcije, StruktureRow) = TempFaktorGDecimal
        ' The String local saved from FaktorFrameMatrix goes back into FaktorFrameMatrix. It must
        ' not be paired with the Decimal FaktorAlfa or FaktorG locals next to it.
        MDIParent1.PodaciAll.PodaciE3.FaktorFrameMatrix(TipKonstrukcije, StruktureRow) = TempFaktorFrameString
        MDIParent1.PodaciAll.PodaciE3.FaktorAlfaMatrix(TipKonstrukcije, StruktureRow) = TempFaktorAlfaDecimal
        MDIParent1.PodaciAll.PodaciE3.RsiMatrix(TipKonstrukcije, StruktureRow) = TempRsiDecimal
        MDIParent1.PodaciAll.PodaciE3.RseMatrix(TipKonstrukcije, StruktureRow) = TempRseDecimal
        ' The local is spelled NiMinin, but it was read from NiMinMatrix and is written back only
        ' to NiMinMatrix.
        MDIParent1.PodaciAll.PodaciE3.NiMinMatrix(TipKonstrukcije, StruktureRow) = TempNiMininDecimal
        ' The local with the underscore in its name, EtaMin_, belongs to EtaMinMatrix. The pairing
        ' is by the matrix it was read from, not by similar spelling.
        MDIParent1.PodaciAll.PodaciE3.EtaMinMatrix(TipKonstrukcije, StruktureRow) = TempEtaMin_Decimal
        MDIParent1.PodaciAll.PodaciE3.TiMatrix(TipKonstrukcije, StruktureRow) = TempTiDecimal
        MDIParent1.PodaciAll.PodaciE3.TeMatrix(TipKonstrukcije, StruktureRow) = TempTeDecimal
        MDIParent1.PodaciAll.PodaciE3.TiDifMatrix(TipKonstrukcije, StruktureRow) = TempTiDifDecimal
        MDIParent1.PodaciAll.PodaciE3.TeDifMatrix(TipKonstrukcije, StruktureRow) = TempTeDifDecimal
        MDIParent1.PodaciAll.PodaciE3.VlaznostVazduhaInternaMatrix(TipKonstrukcije, StruktureRow) = TempVlaznostVazduhaInternaDecimal
        ' The image strings are restored to the selected index, so the neighbour's pictures appear
        ' at the position the selected element left.
        MDIParent1.PodaciAll.PodaciE3.SlikaMatrix(TipKonstrukcije, StruktureRow) = TempSlikaString
        MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_E(TipKonstrukcije, StruktureRow) = TempSlikaStringE
        MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_N(TipKonstrukcije, StruktureRow) = TempSlikaStringN
        MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_S(TipKonstrukcije, StruktureRow) = TempSlikaStringS
        MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_W(TipKonstrukcije, StruktureRow) = TempSlikaStringW
        MDIParent1.PodaciAll.PodaciE3.AMatrix_E(TipKonstrukcije, StruktureRow) = TempADecimalE
        MDIParent1.PodaciAll.PodaciE3.AMatrix_N(TipKonstrukcije, StruktureRow) = TempADecimalN
        MDIParent1.PodaciAll.PodaciE3.AMatrix_S(TipKonstrukcije, StruktureRow) = TempADecimalS
        MDIParent1.PodaciAll.PodaciE3.AMatrix_W(TipKonstrukcije, StruktureRow) = TempADecimalW
        ' Each ATempShadow local returns to the Ashadow matrix with the same suffix it was read
        ' from: E to E, N to N, S to S and W to W.
        MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_E(TipKonstrukcije, StruktureRow) = ATempShadowMatrixDecimalE
        MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_N(TipKonstrukcije, StruktureRow) = ATempShadowMatrixDecimalN
        MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_S(TipKonstrukcije, StruktureRow) = ATempShadowMatrixDecimalS
        MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_W(TipKonstrukcije, StruktureRow) = ATempShadowMatrixDecimalW
        ' The Integer locals are written back into the correction factor matrices they came from,
        ' again in E, N, S, W order for each of the three groups.
        MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrix_E(TipKonstrukcije, StruktureRow) = TemKorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrixE
        MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrix_N(TipKonstrukcije, StruktureRow) = TemKorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrixN
        MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrix_S(TipKonstrukcije, StruktureRow) = TemKorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrixS
        MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrix_W(TipKonstrukcije, StruktureRow) = TemKorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrixW
        MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiNastresnice_FovMatrix_E(TipKonstrukcije, StruktureRow) = TemKorekcioniFaktorOsencenostiNastresnice_FovMatrixE
        MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiNastresnice_FovMatrix_N(TipKonstrukcije, StruktureRow) = TemKorekcioniFaktorOsencenostiNastresnice_FovMatrixN
        MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiNastresnice_FovMatrix_S(TipKonstrukcije, StruktureRow) = TemKorekcioniFaktorOsencenostiNastresnice_FovMatrixS
        MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiNastresnice_FovMatrix_W(TipKonstrukcije, StruktureRow) = TemKorekcioniFaktorOsencenostiNastresnice_FovMatrixW
        MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrix_E(TipKonstrukcije, StruktureRow) = TemKorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrixE
        MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrix_N(TipKonstrukcije, StruktureRow) = TemKorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrixN
        MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrix_S(TipKonstrukcije, StruktureRow) = TemKorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrixS
        MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrix_W(TipKonstrukcije, StruktureRow) = TemKorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrixW
        ' After the description and code are restored, each of these two strings sits at the index
        ' next to where it started. That is the position change the list rebuild below will show.
        MDIParent1.PodaciAll.PodaciE3.OpisMatrix(TipKonstrukcije, StruktureRow) = TempOpisString
        MDIParent1.PodaciAll.PodaciE3.CodeMatrix(TipKonstrukcije, StruktureRow) = TempCodeString
        ' The orientation value read from the neighbour is restored here, so that element keeps
        ' its own orientation at its new index.
        MDIParent1.PodaciAll.PodaciE3.OrijentacijaMatrix(TipKonstrukcije, StruktureRow) = TempOrijentacijaInteger
        MDIParent1.PodaciAll.PodaciE3.PovrsinskaMasaMatrix(TipKonstrukcije, StruktureRow) = TempPovrsinskaMasaMatrix
        MDIParent1.PodaciAll.PodaciE3.Rezerva2StringMatrix(TipKonstrukcije, StruktureRow) = TempRezerva2StringMatrix
        MDIParent1.PodaciAll.PodaciE3.Rezerva3StringMatrix(TipKonstrukcije, StruktureRow) = TempRezerva3StringMatrix
        MDIParent1.PodaciAll.PodaciE3.Rezerva2DecimalMatrix(TipKonstrukcije, StruktureRow) = TempRezerva2DecimalMatrix
        MDIParent1.PodaciAll.PodaciE3.Rezerva4DecimalMatrix(TipKonstrukcije, StruktureRow) = TempRezerva4DecimalMatrix
        MDIParent1.PodaciAll.PodaciE3.Rezerva5DecimalMatrix(TipKonstrukcije, StruktureRow) = TempRezerva5DecimalMatrix
        MDIParent1.PodaciAll.PodaciE3.Rezerva2BooleanMatrix(TipKonstrukcije, StruktureRow) = TempRezerva2BooleanMatrix
        MDIParent1.PodaciAll.PodaciE3.Rezerva3BooleanMatrix(TipKonstrukcije, StruktureRow) = TempRezerva3BooleanMatrix
        MDIParent1.PodaciAll.PodaciE3.Rezerva4BooleanMatrix(TipKonstrukcije, StruktureRow) = TempRezerva4BooleanMatrix
        ' After this final write, every one of the 57 matrices holds the selected element's former
        ' values at the target index and the neighbour's former values at the selected index. No
        ' other index of this construction type has changed.
        MDIParent1.PodaciAll.PodaciE3.Rezerva5BooleanMatrix(TipKonstrukcije, StruktureRow) = TempRezerva5BooleanMatrix

        ' The property grid shows the selected index, whose contents have just changed. It is
        ' refreshed only after all three blocks finish, so it never shows a half-swapped row.
        FormStructureProperties.PropertyGrid1.Refresh()
        ' The list for this construction type is rebuilt from the swapped matrices so its order
        ' matches the new row order.
        FormL1.SubSelectTipKonstrukcije(TipKonstrukcije, "")
        ' This is called last, once the data and both views reflect the swap.
        SubNext()
    End Sub

End Class

' Edits the form's per-layer material arrays, where each layer is one index shared by a
' first-material set, a second-material set and the SMatDeb, SMatDraw and SHet arrays, and totals
' a resistance column into a stored value. Move-up and move-down swap one layer with its
' neighbour, using the Pom array slot at the moving index as temporary storage. The same Pom
' arrays act as the copy buffer: ButtonCopy_Click records the source index in SslojSelectedPom and
' fills Pom at that index, and SubPasteSloj later reads from that index, so a copy must come
' before a paste. SumaRrumunija adds surface values from shared project data to the grid's column
' total and writes the result back.
Partial Public Class FormS1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Swaps layer i with layer i - 1 in the first-material arrays and in SMatDeb, SMatDraw and
    ''' SHet; the second-material arrays need a separate SubMoveSlojMat2Up call. i must be at least
    ''' 1, since i - 1 is indexed. For i = 4: Pom(4) takes row 3, row 3 takes row 4, then row 4
    ''' takes Pom(4). Writing Pom(i) replaces anything SubCopySloj stored there, so a copied layer
    ''' held at index i is lost.
    ''' </summary>
    Sub SubMoveSlojMat1Up(ByVal i As Integer)
        SMat1IDpom(i) = SMat1ID(i - 1)
        SMat1OpisPom(i) = SMat1Opis(i - 1)

        SMat1IDpom(i) = SMat1ID(i - 1)
        SMat1RoPom(i) = SMat1Ro(i - 1)
        SMat1CePom(i) = SMat1Ce(i - 1)
        SMat1MiPom(i) = SMat1Mi(i - 1)
        SMat1LaPom(i) = SMat1La(i - 1)
        SMat1XrPom(i) = SMat1Xr(i - 1)
        SMat1XmPom(i) = SMat1Xm(i - 1)
        SMat1Col1Pom(i) = SMat1Col1(i - 1)
        SMat1Col2Pom(i) = SMat1Col2(i - 1)
        SMat1Color1Pom(i) = SMat1Color1(i - 1)
        SMat1HatchPom(i) = SMat1Hatch(i - 1)
        SMat1SirPom(i) = SMat1Sir(i - 1)

        SMatDebPom(i) = SMatDeb(i - 1)
        SMatDrawPom(i) = SMatDraw(i - 1)
        SHetPom(i) = SHet(i - 1)


        ' Row i - 1 may be overwritten only after it has been saved in Pom(i); running these
        ' blocks in another order would put row i into both slots.
        SMat1ID(i - 1) = SMat1ID(i)
        SMat1Opis(i - 1) = SMat1Opis(i)

        SMat1ID(i - 1) = SMat1ID(i)
        SMat1Ro(i - 1) = SMat1Ro(i)
        SMat1Ce(i - 1) = SMat1Ce(i)
        SMat1Mi(i - 1) = SMat1Mi(i)
        SMat1La(i - 1) = SMat1La(i)
        SMat1Xr(i - 1) = SMat1Xr(i)
        SMat1Xm(i - 1) = SMat1Xm(i)
        SMat1Col1(i - 1) = SMat1Col1(i)
        SMat1Col2(i - 1) = SMat1Col2(i)
        SMat1Color1(i - 1) = SMat1Color1(i)
        SMat1Hatch(i - 1) = SMat1Hatch(i)
        SMat1Sir(i - 1) = SMat1Sir(i)

        SMatDeb(i - 1) = SMatDeb(i)
        SMatDraw(i - 1) = SMatDraw(i)
        SHet(i - 1) = SHet(i)


        SMat1ID(i) = SMat1IDpom(i)
        SMat1Opis(i) = SMat1OpisPom(i)

        SMat1ID(i) = SMat1IDpom(i)
        SMat1Ro(i) = SMat1RoPom(i)
        SMat1Ce(i) = SMat1CePom(i)
        SMat1Mi(i) = SMat1MiPom(i)
        SMat1La(i) = SMat1LaPom(i)
        SMat1Xr(i) = SMat1XrPom(i)
        SMat1Xm(i) = SMat1XmPom(i)
        SMat1Col1(i) = SMat1Col1Pom(i)
        SMat1Col2(i) = SMat1Col2Pom(i)
        SMat1Color1(i) = SMat1Color1Pom(i)
        SMat1Hatch(i) = SMat1HatchPom(i)
        SMat1Sir(i) = SMat1SirPom(i)

        SMatDeb(i) = SMatDebPom(i)
        SMatDraw(i) = SMatDrawPom(i)
        SHet(i) = SHetPom(i)
    End Sub
    ''' <summary>
    ''' Same three-step swap as SubMoveSlojMat1Up, but for the second-material arrays only; SMatDeb,
    ''' SMatDraw and SHet are not touched here, so they move only with the first-material call.
    ''' </summary>
    Sub SubMoveSlojMat2Up(ByVal i As Integer)
        SMat2IDpom(i) = SMat2ID(i - 1)
        SMat2OpisPom(i) = SMat2Opis(i - 1)

        SMat2RoPom(i) = SMat2Ro(i - 1)
        SMat2CePom(i) = SMat2Ce(i - 1)
        SMat2MiPom(i) = SMat2Mi(i - 1)
        SMat2LaPom(i) = SMat2La(i - 1)
        SMat2XrPom(i) = SMat2Xr(i - 1)
        SMat2XmPom(i) = SMat2Xm(i - 1)
        SMat2Col1Pom(i) = SMat2Col1(i - 1)
        SMat2Col2Pom(i) = SMat2Col2(i - 1)
        SMat2Color1Pom(i) = SMat2Color1(i - 1)
        SMat2HatchPom(i) = SMat2Hatch(i - 1)
        SMat2SirPom(i) = SMat2Sir(i - 1)

        SMat2ID(i - 1) = SMat2ID(i)
        SMat2Opis(i - 1) = SMat2Opis(i)

        SMat2Ro(i - 1) = SMat2Ro(i)
        SMat2Ce(i - 1) = SMat2Ce(i)
        SMat2Mi(i - 1) = SMat2Mi(i)
        SMat2La(i - 1) = SMat2La(i)
        SMat2Xr(i - 1) = SMat2Xr(i)
        SMat2Xm(i - 1) = SMat2Xm(i)
        SMat2Col1(i - 1) = SMat2Col1(i)
        SMat2Col2(i - 1) = SMat2Col2(i)
        SMat2Color1(i - 1) = SMat2Color1(i)
        SMat2Hatch(i - 1) = SMat2Hatch(i)
        SMat2Sir(i - 1) = SMat2Sir(i)

        SMat2ID(i) = SMat2IDpom(i)
        SMat2Opis(i) = SMat2OpisPom(i)

        SMat2Ro(i) = SMat2RoPom(i)
        SMat2Ce(i) = SMat2CePom(i)
        SMat2Mi(i) = SMat2MiPom(i)
        SMat2La(i) = SMat2LaPom(i)
        SMat2Xr(i) = SMat2XrPom(i)
        SMat2Xm(i) = SMat2XmPom(i)
        SMat2Col1(i) = SMat2Col1Pom(i)
        SMat2Col2(i) = SMat2Col2Pom(i)
        SMat2Color1(i) = SMat2Color1Pom(i)
        SMat2Hatch(i) = SMat2HatchPom(i)
        SMat2Sir(i) = SMat2SirPom(i)
    End Sub
    ''' <summary>
    ''' Swaps layer i with layer i + 1, so i + 1 must be within the arrays' bounds. Here Pom(i)
    ''' holds the neighbour below rather than row i itself: for i = 2, Pom(2) takes row 3, row 3
    ''' takes row 2, then row 2 takes Pom(2).
    ''' </summary>
    Sub SubMoveSlojMat1Down(ByVal i As Integer)
        SMat1IDpom(i) = SMat1ID(i + 1)
        SMat1OpisPom(i) = SMat1Opis(i + 1)

        SMat1RoPom(i) = SMat1Ro(i + 1)
        SMat1CePom(i) = SMat1Ce(i + 1)
        SMat1MiPom(i) = SMat1Mi(i + 1)
        SMat1LaPom(i) = SMat1La(i + 1)
        SMat1XrPom(i) = SMat1Xr(i + 1)
        SMat1XmPom(i) = SMat1Xm(i + 1)
        SMat1Col1Pom(i) = SMat1Col1(i + 1)
        SMat1Col2Pom(i) = SMat1Col2(i + 1)
        SMat1Color1Pom(i) = SMat1Color1(i + 1)
        SMat1HatchPom(i) = SMat1Hatch(i + 1)
        SMat1SirPom(i) = SMat1Sir(i + 1)

        SMatDebPom(i) = SMatDeb(i + 1)
        SMatDrawPom(i) = SMatDraw(i + 1)
        SHetPom(i) = SHet(i + 1)

        SMat1ID(i + 1) = SMat1ID(i)
        SMat1Opis(i + 1) = SMat1Opis(i)

        SMat1Ro(i + 1) = SMat1Ro(i)
        SMat1Ce(i + 1) = SMat1Ce(i)
        SMat1Mi(i + 1) = SMat1Mi(i)
        SMat1La(i + 1) = SMat1La(i)
        SMat1Xr(i + 1) = SMat1Xr(i)
        SMat1Xm(i + 1) = SMat1Xm(i)
        SMat1Col1(i + 1) = SMat1Col1(i)
        SMat1Col2(i + 1) = SMat1Col2(i)
        SMat1Color1(i + 1) = SMat1Color1(i)
        SMat1Hatch(i + 1) = SMat1Hatch(i)
        SMat1Sir(i + 1) = SMat1Sir(i)

        SMatDeb(i + 1) = SMatDeb(i)
        SMatDraw(i + 1) = SMatDraw(i)
        SHet(i + 1) = SHet(i)

        SMat1ID(i) = SMat1IDpom(i)
        SMat1Opis(i) = SMat1OpisPom(i)

        SMat1Ro(i) = SMat1RoPom(i)
        SMat1Ce(i) = SMat1CePom(i)
        SMat1Mi(i) = SMat1MiPom(i)
        SMat1La(i) = SMat1LaPom(i)
        SMat1Xr(i) = SMat1XrPom(i)
        SMat1Xm(i) = SMat1XmPom(i)
        SMat1Col1(i) = SMat1Col1Pom(i)
        SMat1Col2(i) = SMat1Col2Pom(i)
        SMat1Color1(i) = SMat1Color1Pom(i)
        SMat1Hatch(i) = SMat1HatchPom(i)
        SMat1Sir(i) = SMat1SirPom(i)

        SMatDeb(i) = SMatDebPom(i)
        SMatDraw(i) = SMatDrawPom(i)
        SHet(i) = SHetPom(i)
    End Sub
    ''' <summary>
    ''' Second-material counterpart of SubMoveSlojMat1Down, with the same temporary slot Pom(i)
    ''' holding row i + 1.
    ''' </summary>
    Sub SubMoveSlojMat2Down(ByVal i As Integer)
        SMat2IDpom(i) = SMat2ID(i + 1)
        SMat2OpisPom(i) = SMat2Opis(i + 1)

        SMat2RoPom(i) = SMat2Ro(i + 1)
        SMat2CePom(i) = SMat2Ce(i + 1)
        SMat2MiPom(i) = SMat2Mi(i + 1)
        SMat2LaPom(i) = SMat2La(i + 1)
        SMat2XrPom(i) = SMat2Xr(i + 1)
        SMat2XmPom(i) = SMat2Xm(i + 1)
        SMat2Col1Pom(i) = SMat2Col1(i + 1)
        SMat2Col2Pom(i) = SMat2Col2(i + 1)
        SMat2Color1Pom(i) = SMat2Color1(i + 1)
        SMat2HatchPom(i) = SMat2Hatch(i + 1)
        SMat2SirPom(i) = SMat2Sir(i + 1)

        SMat2ID(i + 1) = SMat2ID(i)
        SMat2Opis(i + 1) = SMat2Opis(i)

        SMat2Ro(i + 1) = SMat2Ro(i)
        SMat2Ce(i + 1) = SMat2Ce(i)
        SMat2Mi(i + 1) = SMat2Mi(i)
        SMat2La(i + 1) = SMat2La(i)
        SMat2Xr(i + 1) = SMat2Xr(i)
        SMat2Xm(i + 1) = SMat2Xm(i)
        SMat2Col1(i + 1) = SMat2Col1(i)
        SMat2Col2(i + 1) = SMat2Col2(i)
        SMat2Color1(i + 1) = SMat2Color1(i)
        SMat2Hatch(i + 1) = SMat2Hatch(i)
        SMat2Sir(i + 1) = SMat2Sir(i)

        SMat2ID(i) = SMat2IDpom(i)
        SMat2Opis(i) = SMat2OpisPom(i)

        SMat2Ro(i) = SMat2RoPom(i)
        SMat2Ce(i) = SMat2CePom(i)
        SMat2Mi(i) = SMat2MiPom(i)
        SMat2La(i) = SMat2LaPom(i)
        SMat2Xr(i) = SMat2XrPom(i)
        SMat2Xm(i) = SMat2XmPom(i)
        SMat2Col1(i) = SMat2Col1Pom(i)
        SMat2Col2(i) = SMat2Col2Pom(i)
        SMat2Color1(i) = SMat2Color1Pom(i)
        SMat2Hatch(i) = SMat2HatchPom(i)
        SMat2Sir(i) = SMat2SirPom(i)
    End Sub

    ''' <summary>
    ''' Blanks layer i in both material sets plus SMatDeb, SMatDraw and SHet: strings become empty,
    ''' numbers zero, colours white and SHet False. Later layers are not shifted up, so the emptied
    ''' index stays in place as a gap.
    ''' </summary>
    Private Sub SubDeleteSloj(ByVal i As Integer)
        SMat1ID(i) = ""
        SMat1Opis(i) = ""

        SMat1Ro(i) = 0
        SMat1Ce(i) = 0
        SMat1Mi(i) = 0
        SMat1La(i) = 0
        SMat1Xr(i) = 0
        SMat1Xm(i) = 0
        SMat1Col1(i) = 0
        SMat1Col2(i) = 0
        SMat1Color1(i) = Color.White
        SMat1Hatch(i) = 0
        SMat1Sir(i) = 0

        SMatDeb(i) = 0
        SMatDraw(i) = ""
        SHet(i) = False


        SMat2ID(i) = ""
        SMat2Opis(i) = ""

        SMat2Ro(i) = 0
        SMat2Ce(i) = 0
        SMat2Mi(i) = 0
        SMat2La(i) = 0
        SMat2Xr(i) = 0
        SMat2Xm(i) = 0
        SMat2Col1(i) = 0
        SMat2Col2(i) = 0
        SMat2Color1(i) = Color.White
        SMat2Hatch(i) = 0
        SMat2Sir(i) = 0
    End Sub
    ''' <summary>
    ''' The selected layer is cleared first so the refresh routines that follow work from the
    ''' updated arrays. Code is regenerated only when AutoCodeWrite is True, and the picture box is
    ''' repainted last.
    ''' </summary>
    Private Sub ButtonDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelete.Click
        SubDeleteSloj(SslojSelected)
        SubOpis()
        SubClearGridNull()
        SubFindAllSlojevi()
        If AutoCodeWrite = True Then
            SubCodeWrite()
        End If
        PictureBoxSklop.Refresh()
    End Sub

    Private Sub ButtonCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCopy.Click
        ' An empty SMatID entry marks an empty layer. Copying stops there with a message in the
        ' language chosen by FormIntro.Jezik, and the previous buffer and SslojSelectedPom stay
        ' unchanged.
        If SMatID(SslojSelected) = "" Then
            MsgBox(JezikNamespace.PrazanSlojSeNeMozeKopirati(FormIntro.Jezik))
            Return
        End If
        ' SubPasteSloj reads the buffer at this index, so it has to be set together with the
        ' SubCopySloj call below.
        SslojSelectedPom = SslojSelected
        SubCopySloj(SslojSelected)
    End Sub

    ''' <summary>
    ''' Snapshots layer i of both material sets and of SMatDeb, SMatDraw and SHet into the Pom
    ''' arrays at the same index i. Later edits to layer i do not reach the snapshot until the next
    ''' copy.
    ''' </summary>
    Private Sub SubCopySloj(ByVal i As Integer)
        SMat1IDpom(i) = SMat1ID(i)
        SMat1OpisPom(i) = SMat1Opis(i)

        SMat1RoPom(i) = SMat1Ro(i)
        SMat1CePom(i) = SMat1Ce(i)
        SMat1MiPom(i) = SMat1Mi(i)
        SMat1LaPom(i) = SMat1La(i)
        SMat1XrPom(i) = SMat1Xr(i)
        SMat1XmPom(i) = SMat1Xm(i)
        SMat1Col1Pom(i) = SMat1Col1(i)
        SMat1Col2Pom(i) = SMat1Col2(i)
        SMat1Color1Pom(i) = SMat1Color1(i)
        SMat1HatchPom(i) = SMat1Hatch(i)
        SMat1SirPom(i) = SMat1Sir(i)

        SMatDebPom(i) = SMatDeb(i)
        SMatDrawPom(i) = SMatDraw(i)
        SHetPom(i) = SHet(i)

        SMat2IDpom(i) = SMat2ID(i)
        SMat2OpisPom(i) = SMat2Opis(i)

        SMat2RoPom(i) = SMat2Ro(i)
        SMat2CePom(i) = SMat2Ce(i)
        SMat2MiPom(i) = SMat2Mi(i)
        SMat2LaPom(i) = SMat2La(i)
        SMat2XrPom(i) = SMat2Xr(i)
        SMat2XmPom(i) = SMat2Xm(i)
        SMat2Col1Pom(i) = SMat2Col1(i)
        SMat2Col2Pom(i) = SMat2Col2(i)
        SMat2Color1Pom(i) = SMat2Color1(i)
        SMat2HatchPom(i) = SMat2Hatch(i)
        SMat2SirPom(i) = SMat2Sir(i)
    End Sub
    ''' <summary>
    ''' Writes the snapshot held at index SslojSelectedPom into layer i, overwriting everything
    ''' there. For a copy from layer 2 pasted into layer 5, k = 2 and row 5 receives Pom(2). If a
    ''' move has since used slot k as temporary storage, the pasted values are whatever that move
    ''' left there.
    ''' </summary>
    Private Sub SubPasteSloj(ByVal i As Integer)
        Dim k As Integer
        k = SslojSelectedPom
        SMat1ID(i) = SMat1IDpom(k)
        SMat1Opis(i) = SMat1OpisPom(k)

        SMat1Ro(i) = SMat1RoPom(k)
        SMat1Ce(i) = SMat1CePom(k)
        SMat1Mi(i) = SMat1MiPom(k)
        SMat1La(i) = SMat1LaPom(k)
        SMat1Xr(i) = SMat1XrPom(k)
        SMat1Xm(i) = SMat1XmPom(k)
        SMat1Col1(i) = SMat1Col1Pom(k)
        SMat1Col2(i) = SMat1Col2Pom(k)
        SMat1Color1(i) = SMat1Color1Pom(k)
        SMat1Hatch(i) = SMat1HatchPom(k)
        SMat1Sir(i) = SMat1SirPom(k)

        SMatDeb(i) = SMatDebPom(k)
        SMatDraw(i) = SMatDrawPom(k)
        SHet(i) = SHetPom(k)


        SMat2ID(i) = SMat2IDpom(k)
        SMat2Opis(i) = SMat2OpisPom(k)

        SMat2Ro(i) = SMat2RoPom(k)
        SMat2Ce(i) = SMat2CePom(k)
        SMat2Mi(i) = SMat2MiPom(k)
        SMat2La(i) = SMat2LaPom(k)
        SMat2Xr(i) = SMat2XrPom(k)
        SMat2Xm(i) = SMat2XmPom(k)
        SMat2Col1(i) = SMat2Col1Pom(k)
        SMat2Col2(i) = SMat2Col2Pom(k)
        SMat2Color1(i) = SMat2Color1Pom(k)
        SMat2Hatch(i) = SMat2HatchPom(k)
        SMat2Sir(i) = SMat2SirPom(k)
    End Sub

    ''' <summary>
    ''' Totals the corrected resistances in the grid's first 14 rows and adds the inner and outer
    ''' surface values for the current construction type and selected row. It then shows both
    ''' numbers and stores the total.
    ''' </summary>
    Public Sub SumaRrumunija()
        Dim p As Integer
        Dim SelR As Integer
        Dim sumaR As Decimal
        Dim Rsi As Decimal
        Dim Rse As Decimal
        Dim sumaRos As Decimal
        Dim oo As Integer
        ' No labels or stored values change while OnLoadForm is True.
        If OnLoadForm = True Then
            Exit Sub
        End If

        p = 0
        ' The loop runs for p = 0 through 13, so the grid must have at least 14 rows. Val reads
        ' each cell's text up to the first character it cannot parse, with a period as decimal
        ' separator, and gives 0 for empty text or text with no leading number.
        Do
            sumaR += Val(DataGridView1.Rows(p).Cells("ColumnRkor").Value())

            p += 1
        Loop While p <= 13
        ' TipKonstrukcije and SelRow select the cell of RsiMatrix, RseMatrix and RprimMMatrix used
        ' here, so both reads and the later write refer to the same entry.
        oo = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije

        SelR = MDIParent1.PodaciAll.PodaciE3.SelRow
        Rsi = MDIParent1.PodaciAll.PodaciE3.RsiMatrix(oo, SelR)
        Rse = MDIParent1.PodaciAll.PodaciE3.RseMatrix(oo, SelR)

        ' Example: Rsi 0.13, a grid total of 2.500 and Rse 0.04 give 2.670, shown as ΣRc=2.670.
        sumaRos = Rsi + sumaR + Rse
        LabelRm.Text = "Rm.c=" + Format(sumaR, "0.000")
        LabelRprimM.Text = "ΣRc=" + Format(sumaRos, "0.000")
        ' A total of zero or less is displayed but not stored, so the matrix keeps its previous
        ' value. The property grid is refreshed only after a write.
        If sumaRos > 0 Then
            MDIParent1.PodaciAll.PodaciE3.RprimMMatrix(oo, SelR) = sumaRos
            FormStructureProperties.PropertyGrid1.Refresh()
        End If
    End Sub


End Class

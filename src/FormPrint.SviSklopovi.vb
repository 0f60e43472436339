' Lists every assembly whose U value is above zero and prints each one on its own page.
' SubSklopovi scans the project data and fills the printable flags, the 0-based print-order
' arrays, the Sklop list and four grids. SubPrviSviSklopovi then selects entry 0 of that order.
' Each PrintPage pass through SubPrepareForSveSklopovePrint draws the selected assembly, then
' moves to the next one with SubNextSviSklopovi. Once the counter passes the list length it ends
' the job and resets the selection. TipForSelection, NumForSelection, BrojacCurrentSklop and
' KrajPrintSveSklopoveBoolean carry the position from one page call to the next.
Option Strict Off
Option Explicit On

Imports System.Drawing.Printing

Partial Public Class FormPrint
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws the page for the current selection and sets e.HasMorePages; strana indexes the
    ''' BooleanStrana page slots.
    ''' </summary>
    Public Sub SubPrepareForSveSklopovePrint(ByVal sender As Object, ByVal e As Printing.PrintPageEventArgs, ByVal tip As Integer, ByVal red As Integer, ByVal strana As Integer)

        ' Passed to the KT-style drawing: True for types below 20, so type 16 gives True and type
        ' 21 gives False.
        Dim KTstyle1 As Boolean

        ' An unflagged selection draws nothing here, but the page-advance logic below still runs.
        If PrintSklopMatrixBoolean(TipForSelection, NumForSelection) = False Then
        Else

            'Podnaslov

            If TipForSelection > 9 And TipForSelection < 15 Then

                Call ModulePrint.SubDrawPodnaslov(sender, e, 100, 70, True)
                Call ModulePrint.SubDrawIlustracije(sender, e, TipForSelection, NumForSelection, False, 400, 140, 200, 200)

                Call ModulePrint.SubDrawObvivelHeader(sender, e)
                Call ModulePrint.SubDrawPageNumber(sender, e)

                If PrintFooterBoolean = True Then Call ModulePrint.SubDrawFooter2(sender, e)

            Else

                ' For other types, a value of 2 picks the illustrated layout plus
                ' SubDrawViaGround; any other value picks the KT-style page.
                Select Case MDIParent1.PodaciAll.PodaciE3.Rezerva2DecimalMatrix(TipForSelection, NumForSelection)
                    Case 2
                        'Nema dijagrama
                        Call ModulePrint.SubDrawPodnaslov(sender, e, 100, 70, True)
                        Call ModulePrint.SubDrawIlustracije(sender, e, TipForSelection, NumForSelection, False, 400, 140, 200, 200)

                        Call ModulePrint.SubDrawViaGround(sender, e, TipForSelection)

                        Call ModulePrint.SubDrawObvivelHeader(sender, e)
                        Call ModulePrint.SubDrawPageNumber(sender, e)

                        If PrintFooterBoolean = True Then Call ModulePrint.SubDrawFooter2(sender, e)

                    Case Else

                        KTstyle1 = False
                        If TipForSelection < 20 Then KTstyle1 = True

                        Call ModulePrint.SubDrawKTstyleStrana1(sender, e, TipForSelection, NumForSelection, KTstyle1)

                        Call ModulePrint.SubDrawObvivelHeader(sender, e)
                        Call ModulePrint.SubDrawPageNumber(sender, e)

                        If PrintFooterBoolean = True Then Call ModulePrint.SubDrawFooter2(sender, e)

                End Select
            End If
        End If

        Dim Temp1 As String

        Temp1 = ""

        'Stampanje svih sklopova

        If KrajPrintSveSklopoveBoolean = True Then

            ' Reached when the end flag is already set on entry, as SubPrviSviSklopovi does for an
            ' empty list; the next page slot is switched off and the job stops.
            BooleanStrana(strana + 1) = False
            e.HasMorePages = False
        Else

            ' More pages is the default; only the end-of-list branch below turns it off.
            e.HasMorePages = True

            If PrintSklopMatrixBoolean(TipForSelection, NumForSelection) = True Then

                ' Loads the next entry and makes FormL1 and the row selection follow it, so the
                ' next PrintPage call draws that assembly.
                Call SubNextSviSklopovi()
                Temp1 = ModuleFunkcije.TipSklopaMatrix(TipForSelection, FormIntro.Jezik)
                Call FormL1.SubSelectTipKonstrukcije(TipForSelection, Temp1)
                Call SubSelectRed(TipForSelection, NumForSelection)

                ' With 3 entries (0 to 2), page 1 draws entry 0 and loads entry 1 (counter 2),
                ' page 2 loads entry 2 (counter 3), and page 3 makes the counter 4 = 3 + 1, so
                ' printing stops after three pages.
                If BrojacCurrentSklop = BrojacSklopovaZaPrint + 1 Then
                    KrajPrintSveSklopoveBoolean = True
                    e.HasMorePages = False
                    ' Returns the selection to type 1, number 1 and the counter to 1 after the
                    ' last page.
                    TipForSelection = 1
                    NumForSelection = 1
                    BrojacCurrentSklop = 1
                    Temp1 = ModuleFunkcije.TipSklopaMatrix(TipForSelection, FormIntro.Jezik)
                    Call FormL1.SubSelectTipKonstrukcije(TipForSelection, Temp1)
                    Call SubSelectRed(1, 1)
                Else
                    KrajPrintSveSklopoveBoolean = False
                    e.HasMorePages = True
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Starts the all-assemblies pages at the first listed assembly (entry 0 of the print order),
    ''' selected as the following pages select theirs, so page 1 draws it and not the selected one.
    ''' With none listed, the first page ends that part instead of asking for pages forever.
    ''' </summary>
    Public Sub SubPrviSviSklopovi()
        TipForSelection = PrintTipSklopaMatrixPoRedu(0)
        NumForSelection = PrintNumSklopaMatrixPoRedu(0)
        BrojacCurrentSklop = 1
        KrajPrintSveSklopoveBoolean = (BrojacSklopovaZaPrint = 0)
        If KrajPrintSveSklopoveBoolean Then Exit Sub
        Call FormL1.SubSelectTipKonstrukcije(TipForSelection, ModuleFunkcije.TipSklopaMatrix(TipForSelection, FormIntro.Jezik))
        Call SubSelectRed(TipForSelection, NumForSelection)
    End Sub

    ''' <summary>
    ''' Reads the entry at index BrojacCurrentSklop and then increments it, so the counter is always
    ''' one more than the 0-based index of the loaded entry.
    ''' </summary>
    Public Sub SubNextSviSklopovi()

        TipForSelection = PrintTipSklopaMatrixPoRedu(BrojacCurrentSklop)
        NumForSelection = PrintNumSklopaMatrixPoRedu(BrojacCurrentSklop)
        BrojacCurrentSklop = BrojacCurrentSklop + 1

    End Sub

    ''' <summary>
    ''' The dialog is bound to PrintDocument1, so settings chosen in it are applied to that
    ''' document's printer settings.
    ''' </summary>
    Private Sub ButtonPrinterSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrinterSetup.Click
        Dim PrintDialog1 As New PrintDialog
        PrintDialog1.Document = PrintDocument1
        Dim DialogResult1 As DialogResult
        DialogResult1 = PrintDialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Rebuilds the print list from the project data: flags, print order, Sklop strings, the full
    ''' grid and three category grids with chapter numbers.
    ''' </summary>
    Public Sub SubSklopovi()

        Dim Sklopovi As String = ""
        Dim TemP2 As String
        Dim TemP3 As Decimal
        Dim TemP4 As String = ""

        Dim i As Integer

        Dim PoglavljeTemp1 As Integer
        Dim PodPoglavljeTemp1 As Integer

        Dim TipTemp1 As Integer
        Dim NumTemp1 As Integer

        Dim PoglavljeTemp2 As Integer
        Dim PodPoglavljeTemp2 As Integer

        Dim PoglavljeTemp3 As Integer
        Dim PodPoglavljeTemp3 As Integer

        Dim TemB1 As Boolean
        Dim TemP11 As Object

        Dim LineTemp1 As String

        Dim TemR1 As Integer
        Dim TemR2 As Integer
        Dim TemR3 As Integer

        PoglavljeTemp1 = 1
        PodPoglavljeTemp1 = 1

        PoglavljeTemp2 = 1
        PodPoglavljeTemp2 = 1

        PoglavljeTemp3 = 1
        PodPoglavljeTemp3 = 1

        ' Each counter also serves as the next free row index in its grid, so all of them must
        ' start at zero.
        BrojacSklopovaZaPrint = 0
        BrojacNetransparentnihSklopovaKontaktSaVazduhomZaPrint = 0
        BrojacNetransparentnihSklopovaKontaktSaTlomZaPrint = 0
        BrojacTransparentnihSklopovaZaPrint = 0

        ' Only indices 1 to 100 are cleared; index 0 is overwritten by the first printable
        ' assembly.
        For i = 1 To 100

            PrintTipSklopaMatrixPoRedu(i) = 0
            PrintNumSklopaMatrixPoRedu(i) = 0

            Sklop(i) = ""

        Next i

        ' An assembly counts as printable only when its U value is strictly positive.
        For TipTemp1 = 1 To 25
            For NumTemp1 = 1 To 50

                If MDIParent1.PodaciAll.PodaciE3.UMatrix(TipTemp1, NumTemp1) > 0 Then
                    TemB1 = True
                Else
                    TemB1 = False
                End If
                PrintSklopMatrixBoolean(TipTemp1, NumTemp1) = TemB1

            Next NumTemp1
        Next TipTemp1

        LineTemp1 = ""
        'Clear Grids
        ModuleFunkcije.SubGridClear(DataGridViewPrint)
        ModuleFunkcije.SubGridClear(DataGridViewNetransparentniKontaktSaVazduhom)
        ModuleFunkcije.SubGridClear(DataGridViewNetransparentniKontaktSaTlom)
        ModuleFunkcije.SubGridClear(DataGridViewTransparentni)

        'Grid za pojedinacne sklopove 
        TemR1 = 0
        TemR2 = 0
        TemR3 = 0

        ' The loops walk type first and then number, which fixes the print order and the grid row
        ' order.
        For TipTemp1 = 1 To 24

            For NumTemp1 = 1 To 50

                TemP2 = MDIParent1.PodaciAll.PodaciE3.IDMatrix(TipTemp1, NumTemp1)
                TemP3 = MDIParent1.PodaciAll.PodaciE3.UMatrix(TipTemp1, NumTemp1)

                LineTemp1 = ""
                If PrintSklopMatrixBoolean(TipTemp1, NumTemp1) = True Then

                    TemP4 = CStr(TipTemp1) + ";" + CStr(NumTemp1)

                    ' The text line is numbered from 1 and appended to Sklopovi.
                    LineTemp1 = CStr(BrojacSklopovaZaPrint + 1) + ": " + TemP2 + " , U=" + CStr(TemP3) + vbCr

                    ' Sklop is 1-based while the order arrays below are 0-based, so Sklop(n) and
                    ' entry n-1 describe the same assembly.
                    Sklop(BrojacSklopovaZaPrint + 1) = CStr(TipTemp1) + ";" + CStr(NumTemp1)

                    Sklopovi = Sklopovi + LineTemp1

                    TemR1 = BrojacSklopovaZaPrint
                    Me.DataGridViewPrint.Item("ColumnBr", TemR1).Value = TemR1 + 1
                    Me.DataGridViewPrint.Item("ColumnTip", TemR1).Value = TipTemp1
                    Me.DataGridViewPrint.Item("ColumnNum", TemR1).Value = NumTemp1
                    Me.DataGridViewPrint.Item("ColumnID", TemR1).Value = TemP2

                    PrintTipSklopaMatrixPoRedu(BrojacSklopovaZaPrint) = TipTemp1
                    PrintNumSklopaMatrixPoRedu(BrojacSklopovaZaPrint) = NumTemp1

                    BrojacSklopovaZaPrint = BrojacSklopovaZaPrint + 1

                    ' Types 1 to 9 and 16 to 19 go to this grid, 20 to 22 to the ground grid, and
                    ' 10 to 15 and 23 to 24 to the transparent grid, so each type goes to exactly
                    ' one of them.
                    If TipTemp1 < 10 Or TipTemp1 = 16 Or TipTemp1 = 17 Or TipTemp1 = 18 Or TipTemp1 = 19 Then

                        TemR1 = BrojacNetransparentnihSklopovaKontaktSaVazduhomZaPrint

                        ' TemP11 is declared Object, so these Item calls are late-bound and depend
                        ' on Option Strict Off.
                        TemP11 = Me.DataGridViewNetransparentniKontaktSaVazduhom
                        TemP11.Item("ColumnBr1", TemR1).Value = TemR1 + 1
                        TemP11.Item("ColumnTip1", TemR1).Value = TipTemp1
                        TemP11.Item("ColumnNum1", TemR1).Value = NumTemp1
                        TemP11.Item("ColumnID1", TemR1).Value = TemP2

                        ' A chapter number counts type changes, not type values: rows of types 1,
                        ' 1, 3 get (1,1), (1,2), (2,1).
                        If TemR1 > 0 Then

                            'Podpoglavlje

                            If TipTemp1 <> (TemP11.Item("ColumnTip1", TemR1 - 1).Value) Then
                                PoglavljeTemp1 = PoglavljeTemp1 + 1
                                PodPoglavljeTemp1 = 1
                            Else
                                PodPoglavljeTemp1 = PodPoglavljeTemp1 + 1
                            End If

                        End If

                        TemP11.Item("ColumnSubChapter1", TemR1).Value = PoglavljeTemp1
                        TemP11.Item("ColumnSubSubChapter1", TemR1).Value = PodPoglavljeTemp1

                        ' After the loop these two hold the chapter pair of the last assembly
                        ' listed in any grid.
                        PodPoglavlje = PoglavljeTemp1
                        PodPodPoglavlje = PodPoglavljeTemp1

                        BrojacNetransparentnihSklopovaKontaktSaVazduhomZaPrint = _
                            BrojacNetransparentnihSklopovaKontaktSaVazduhomZaPrint + 1

                    End If

                    If TipTemp1 >= 20 And TipTemp1 < 23 Then

                        ' Same numbering scheme as the first grid, with its own counters starting
                        ' at 1.
                        TemR1 = BrojacNetransparentnihSklopovaKontaktSaTlomZaPrint

                        TemP11 = Me.DataGridViewNetransparentniKontaktSaTlom
                        TemP11.Item("ColumnBr2", TemR1).Value = TemR1 + 1
                        TemP11.Item("ColumnTip2", TemR1).Value = TipTemp1
                        TemP11.Item("ColumnNum2", TemR1).Value = NumTemp1
                        TemP11.Item("ColumnID2", TemR1).Value = TemP2

                        If TemR1 > 0 Then

                            'Podpoglavlje

                            If TipTemp1 <> (TemP11.Item("ColumnTip2", TemR1 - 1).Value) Then
                                PoglavljeTemp2 = PoglavljeTemp2 + 1
                                PodPoglavljeTemp2 = 1
                            Else
                                PodPoglavljeTemp2 = PodPoglavljeTemp2 + 1
                            End If

                        End If
                        TemP11.Item("ColumnSubChapter2", TemR1).Value = PoglavljeTemp2
                        TemP11.Item("ColumnSubSubChapter2", TemR1).Value = PodPoglavljeTemp2

                        PodPoglavlje = PoglavljeTemp2
                        PodPodPoglavlje = PodPoglavljeTemp2

                        BrojacNetransparentnihSklopovaKontaktSaTlomZaPrint = _
                            BrojacNetransparentnihSklopovaKontaktSaTlomZaPrint + 1

                    End If

                    If (TipTemp1 >= 10 And TipTemp1 < 16) Or (TipTemp1 >= 23 And TipTemp1 < 25) Then

                        ' Same numbering scheme again, kept separately for the transparent grid.
                        TemR1 = BrojacTransparentnihSklopovaZaPrint

                        TemP11 = Me.DataGridViewTransparentni
                        TemP11.Item("ColumnBr3", TemR1).Value = TemR1 + 1
                        TemP11.Item("ColumnTip3", TemR1).Value = TipTemp1
                        TemP11.Item("ColumnNum3", TemR1).Value = NumTemp1
                        TemP11.Item("ColumnID3", TemR1).Value = TemP2

                        If TemR1 > 0 Then

                            'Podpoglavlje

                            If TipTemp1 <> (TemP11.Item("ColumnTip3", TemR1 - 1).Value) Then
                                PoglavljeTemp3 = PoglavljeTemp3 + 1
                                PodPoglavljeTemp3 = 1
                            Else
                                PodPoglavljeTemp3 = PodPoglavljeTemp3 + 1
                            End If

                        End If
                        TemP11.Item("ColumnSubChapter3", TemR1).Value = PoglavljeTemp3
                        TemP11.Item("ColumnSubSubChapter3", TemR1).Value = PodPoglavljeTemp3

                        PodPoglavlje = PoglavljeTemp3
                        PodPodPoglavlje = PodPoglavljeTemp3

                        BrojacTransparentnihSklopovaZaPrint = _
                            BrojacTransparentnihSklopovaZaPrint + 1
                    End If
                End If

            Next NumTemp1

        Next TipTemp1

        ' Row counts are set to the final counters so each grid shows exactly the rows written
        ' above.
        DataGridViewPrint.RowCount = BrojacSklopovaZaPrint
        DataGridViewNetransparentniKontaktSaVazduhom.RowCount = BrojacNetransparentnihSklopovaKontaktSaVazduhomZaPrint
        DataGridViewNetransparentniKontaktSaTlom.RowCount = BrojacNetransparentnihSklopovaKontaktSaTlomZaPrint
        DataGridViewTransparentni.RowCount = BrojacTransparentnihSklopovaZaPrint

        DataGridViewTransparentni.Refresh()

    End Sub
End Class

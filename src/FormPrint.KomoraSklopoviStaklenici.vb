Imports System.Drawing.Printing

Partial Public Class FormPrint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' All assemblies in Komora style: the assemblies of the three category grids, grid after grid
    ''' (each under its own chapter heading), each printed with the same page routines as the
    ''' selected-assemblies report (PrintDocument8).
    ''' </summary>
    Private Sub SubPrintSveSklopoveKomora(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument9.PrintPage

        ' BeginPrint marks the first page; the job starts at the first grid that lists assemblies.
        If BooleanStrana(1) = True Then
            BooleanStrana(1) = False
            GridNum = 0
            KomoraBrojac = 0
            If FunSledeciGridKomora() = False Then
                e.HasMorePages = False
                KrajPrintSveSklopoveBoolean = True
                Exit Sub
            End If
        End If

        Call SubPrintSelektovanSklopKomora(sender, e)

        ' The page routines end a grid's list with HasMorePages False and KomoraBrojac 0. The next
        ' grid that lists assemblies, if any, follows on the next page.
        If e.HasMorePages = False Then
            If FunSledeciGridKomora() = True Then
                e.HasMorePages = True
            Else
                KrajPrintSveSklopoveBoolean = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Moves GridNum to the next category grid (after the current one) that has rows and lists all
    ''' its assemblies in KomoraPrintTip/KomoraPrintNum from index 0, ready for page 1 of the first.
    ''' Returns False when no grid is left.
    ''' </summary>
    Private Function FunSledeciGridKomora() As Boolean
        Dim grid As Object
        Dim g, rowCnt, i As Integer

        For g = GridNum + 1 To 3
            Select Case g
                Case 1
                    grid = DataGridViewNetransparentniKontaktSaVazduhom
                Case 2
                    grid = DataGridViewNetransparentniKontaktSaTlom
                Case Else
                    grid = DataGridViewTransparentni
            End Select
            GridNum = g

            For rowCnt = 0 To 99
                KomoraPrintTip(rowCnt) = 0
                KomoraPrintNum(rowCnt) = 0
            Next
            i = 0
            For rowCnt = 0 To grid.RowCount - 1
                KomoraPrintTip(i) = Val(grid("ColumnTip" & g, rowCnt).Value)
                KomoraPrintNum(i) = Val(grid("ColumnNum" & g, rowCnt).Value)
                i += 1
            Next
            KomoraBrojSklopovaZaPrint = i

            If i > 0 Then
                KomoraBrojac = 0
                Call SubResetKomoraStrana()
                KomoraStranaZaSklop(0, 1) = True
                SelectedTip = KomoraPrintTip(0)
                SelectedNum = KomoraPrintNum(0)
                Return True
            End If
        Next

        Return False
    End Function

    ''' <summary>
    ''' Greenhouses in Komora style: one page per greenhouse ticked in DataGridViewStaklenici, in
    ''' the order of the list SubKomoraBrojanjeSelektovanihStaklenika made at BeginPrint.
    ''' </summary>
    Private Sub SubPrintStakleniciKomora(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument10.PrintPage
        Dim Chapter As String = ""

        If BrojStaklenikaZaPrint = 0 Then
            KomoraBrojac = 0
            e.HasMorePages = False
            Exit Sub
        End If

        If KomoraStranaZaStaklenik(KomoraBrojac, 1) = True Then

            If Poglavlje > 0 Then Chapter = Poglavlje & "." & (KomoraBrojac + 1)
            Call SubDrawKomoraStaklenik(sender, e, 100, 100, Chapter, StakleniciZaPrint(KomoraBrojac))
            Call SubDrawObvivelHeader(sender, e)
            Call SubDrawPageNumber(sender, e)
            KomoraStranaZaStaklenik(KomoraBrojac, 1) = False

            ' On the last greenhouse the counter goes back to 0 for the next job.
            If KomoraBrojac + 1 >= BrojStaklenikaZaPrint Then
                e.HasMorePages = False
                KomoraBrojac = 0
            Else
                KomoraBrojac = KomoraBrojac + 1
                KomoraStranaZaStaklenik(KomoraBrojac, 1) = True
                e.HasMorePages = True
            End If
        End If

    End Sub

End Class

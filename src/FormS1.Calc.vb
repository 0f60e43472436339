' Fills FormS2's grid from the rows entered in this form's grid. SubCalc clears both grids and
' lets SubCalcPovrsinskaMasa fill SlojR, SlojDeb and PoslednjiSloj. It then copies the row data
' with an offset, adds SlojDifR, labels, SSumaR and the temperatures from the PodaciE3 matrices.
' Both methods return at once while OnLoadForm is True.
Partial Public Class FormS1
    Inherits System.Windows.Forms.Form

    Sub SubCalc()

        If OnLoadForm = True Then Return
        Dim DifR As Single
        Dim TekstRsi, TekstRse, TekstSuma As String
        Dim TipKonstrukcije, SelRow As Integer
        TipKonstrukcije = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        SelRow = MDIParent1.PodaciAll.PodaciE3.SelRow

        SubClearData()
        FormS2.SubGridClear()

        PoslednjiSloj = 0

        SubCalcPovrsinskaMasa()

        FormS2.SlojR(0) = MDIParent1.PodaciAll.PodaciE3.RsiKonstrukcije
        ' SubCalcPovrsinskaMasa leaves PoslednjiSloj between 2 and 16, so this index is 1 to 15;
        ' without that call it would be -1.
        FormS2.SlojR(PoslednjiSloj - 1) = MDIParent1.PodaciAll.PodaciE3.RseKonstrukcije

        FormS2.DataGridView1.RowCount = 20
        FormS2.DataGridView1.ColumnCount = 20

        ' Columns 0 to 7 of input row i go to FormS2 row i + 2, and column 8 takes SlojR(i) at row
        ' i + 1, so SlojR(p), built from input row p - 1, sits on that row's line. The empty check
        ' only applies to column 0.
        For j As Integer = 0 To 8
            For i As Integer = 0 To DataGridView1.RowCount - 1
                If j = 0 Then
                    If DataGridView1.Item(j + 1, i).Value = "" Then
                        Continue For
                    End If
                End If
                If j = 8 Then
                    Dim TextR As String
                    If FormS2.SlojR(i) = 0 Then
                        TextR = ""
                    Else
                        TextR = FormS2.SlojR(i).ToString
                    End If
                    FormS2.DataGridView1.Item(j, i + 1).Value = TextR
                    Continue For
                End If
                FormS2.DataGridView1.Item(j, i + 2).Value = DataGridView1.Item(j, i).Value
            Next
        Next

        ' Each value is SMatDeb * SMatMi / 100, e.g. 20 * 10 / 100 = 2.000, placed at row p + 1
        ' like SlojR. Rows whose SMatMi is not positive get Nothing, which converts to 0, so their
        ' cell is left blank.
        For p As Integer = 1 To 14
            If SMatMi(p) > 0 Then
                FormS2.SlojDifR(p) = SMatDeb(p) * SMatMi(p) / 100
            Else
                FormS2.SlojDifR(p) = Nothing
            End If
            DifR = Convert.ToSingle(FormS2.SlojDifR(p))
            If DifR > 0 Then
                FormS2.DataGridView1.Item("ColumnDifR", p + 1).Value = Format(DifR, "0.000")
            End If
        Next

        SubCalcLetnjiRezim()

        TekstRsi = JezikNamespace.ModuleJezik.Unutra(FormIntro.Jezik)
        TekstRse = JezikNamespace.ModuleJezik.Prelaz(FormIntro.Jezik)
        TekstSuma = JezikNamespace.ModuleJezik.Spolja(FormIntro.Jezik)
        Dim TekstRu As String = JezikNamespace.ModuleJezik.Ukupno(FormIntro.Jezik)

        ' Labels fill the top two rows and the three rows starting at PoslednjiSloj, and the last
        ' of those also gets SSumaR.
        FormS2.DataGridView1.Item("ColumnOpis", 0).Value = TekstRsi
        FormS2.DataGridView1.Item("ColumnOpis", 1).Value = TekstRse
        FormS2.DataGridView1.Item("ColumnOpis", PoslednjiSloj).Value = TekstRse
        FormS2.DataGridView1.Item("ColumnOpis", PoslednjiSloj + 1).Value = TekstSuma
        FormS2.DataGridView1.Item("ColumnOpis", PoslednjiSloj + 2).Value = TekstRu

        FormS2.SumaR = SSumaR
        FormS2.DataGridView1.Item("ColumnR", PoslednjiSloj + 2).Value = Format(FormS2.SumaR, "0.000")

        FormS2.Ti = MDIParent1.PodaciAll.PodaciE3.TiMatrix(MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije, MDIParent1.PodaciAll.PodaciE3.SelRow)
        FormS2.DataGridView1.Item("ColumnT", 0).Value = FormS2.Ti
        FormS2.Te = MDIParent1.PodaciAll.PodaciE3.TeMatrix(MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije, MDIParent1.PodaciAll.PodaciE3.SelRow)
        FormS2.DataGridView1.Item("ColumnT", PoslednjiSloj + 1).Value = FormS2.Te

        FormS2.TiDif = MDIParent1.PodaciAll.PodaciE3.TiDifMatrix(MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije, MDIParent1.PodaciAll.PodaciE3.SelRow)
        FormS2.DataGridView1.Item("ColumnTdif", 0).Value = FormS2.TiDif
        FormS2.TeDif = MDIParent1.PodaciAll.PodaciE3.TeDifMatrix(TipKonstrukcije, SelRow)
        FormS2.DataGridView1.Item("ColumnTdif", PoslednjiSloj + 1).Value = FormS2.TeDif

        ' Both differences are the inside value minus the outside value, e.g. 20 and -5 give 25.
        FormS2.SumaT = MDIParent1.PodaciAll.PodaciE3.TiMatrix(MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije, MDIParent1.PodaciAll.PodaciE3.SelRow) - MDIParent1.PodaciAll.PodaciE3.TeMatrix(MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije, MDIParent1.PodaciAll.PodaciE3.SelRow)
        FormS2.SumaTdif = MDIParent1.PodaciAll.PodaciE3.TiDifMatrix(MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije, MDIParent1.PodaciAll.PodaciE3.SelRow) - MDIParent1.PodaciAll.PodaciE3.TeDifMatrix(MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije, MDIParent1.PodaciAll.PodaciE3.SelRow)

    End Sub

    ''' <summary>
    ''' Stops at the first row p whose description in grid row p - 1 is empty, after adding that
    ''' row's own values.
    ''' </summary>
    Sub SubCalcPovrsinskaMasa()

        If OnLoadForm = True Then Return
        Dim InputR1, Povrsinskamasa As Decimal
        InputR1 = 0
        Povrsinskamasa = 0
        ' With all fourteen rows filled the list ends as if row 14 were empty (p = 15).
        PoslednjiSloj = 15 + 1
        FormS2.nSlojeva = 15 - 1

        For p As Integer = 1 To 14
            InputR1 = 0
            If SMatLa(p) > 0 Then
                ' Rounds to three decimals through a culture-dependent string, e.g. 20 / (100 *
                ' 0.5) gives 0.400. The same row adds SMatRo * SMatDeb / 100 to the sum.
                InputR1 = CDec(Format(SMatDeb(p) / (100 * SMatLa(p)), "0.000"))
                FormS2.SlojR(p) = InputR1
                FormS2.SlojDeb(p) = SMatDeb(p)
                Povrsinskamasa = Povrsinskamasa + SMatRo(p) * SMatDeb(p) / 100
            End If

            ' An empty description at p = 4 gives PoslednjiSloj 5 and nSlojeva 3.
            If DataGridView1.Item("ColumnOpis", p - 1).Value = "" Then
                PoslednjiSloj = p + 1
                FormS2.nSlojeva = p - 1
                Exit For
            End If
        Next
        ' The sum is stored under the current construction type and selected row before FormL1's
        ' routines run.
        MDIParent1.PodaciAll.PodaciE3.PovrsinskaMasaMatrix(MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije, MDIParent1.PodaciAll.PodaciE3.SelRow) = Povrsinskamasa
        FormL1.SubUmaxDrzava(FormIntro.PropisiSelected, MDIParent1.PodaciAll.PodaciL1.TipObjekta, FormL1.TipKonstrukcije, FormL1.TipVentilisanosti, FormL1.PanelnoGrejanje, 0, 0, 0, FormL1.IzmedjuStanova)
        FormL1.SubOK()

    End Sub

End Class

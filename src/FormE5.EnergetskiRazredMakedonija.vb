' Fills per-table Qh limits for eight energy classes, shows them in the class grid, places a
' computed Qh among them and shows the resulting class letter and colour.
' SubEnergetskiRazredDataMakedonija has to run before SubEnergetskiRazred and
' SubCalcEnergetskiRazred, because both read QhNoveMatrix and QhPostojeceMatrix.
' SubCalcEnergetskiRazred also parses the limit text that SubEnergetskiRazred writes into the
' grid. SubCalcEnergetskiRazred picks a row and hands it to SubColor, which writes the class
' letter to a form label, to the shared PodaciE3 data, to EnRazred or EnRazredInterm and to the
' parent menu item. The two combo-box handlers store the user's choice in PodaciE3 and rerun the
' dependent calculations.
Partial Public Class FormE5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Class letter from the last final-mode SubColor call (Nacin 0), without the language suffix;
    ''' it is empty when no class applies.
    ''' </summary>
    Public EnRazred As String
    ''' <summary>
    ''' Holds the same letter as EnRazred, but for intermediate mode (Nacin 1).
    ''' </summary>
    Public EnRazredInterm As String

    '------------------------------------------------------------------------------------------------------------------------------
    Public Sub SubEnergetskiRazredDataMakedonija()
        ' Fills QhNoveMatrix and QhPostojeceMatrix, indexed (table, class row 1 to 8), with the
        ' upper Qh limit of each class. Razmena_toplina is the number of tables that get the
        ' default limits. A MakUsePublicBuildingsQxMatrix value other than 0, 1 or 2 leaves it at
        ' 0, so the loop writes nothing.
        Dim Razmena_toplina, j As Integer
        Select Case MakUsePublicBuildingsQxMatrix
            Case 0
                Razmena_toplina = 8
            Case 1
                Razmena_toplina = 2
            Case 2
                Razmena_toplina = 2
        End Select

        ' Default limits are the same for new and existing buildings: 15, 25, 50, 100, 150, 200,
        ' 250, then 250 again in row 8. The row search picks row 7 for any Qh up to 250, so row 8
        ' is reached only when Qh exceeds every limit.
        For j = 1 To Razmena_toplina
            QhNoveMatrix(j, 1) = 3750 / 250
            QhNoveMatrix(j, 2) = 6250 / 250
            QhNoveMatrix(j, 3) = 12500 / 250
            QhNoveMatrix(j, 4) = 25000 / 250
            QhNoveMatrix(j, 5) = 37500 / 250
            QhNoveMatrix(j, 6) = 50000 / 250
            QhNoveMatrix(j, 7) = 62500 / 250
            QhNoveMatrix(j, 8) = 62500 / 250
            QhPostojeceMatrix(j, 1) = 3750 / 250
            QhPostojeceMatrix(j, 2) = 6250 / 250
            QhPostojeceMatrix(j, 3) = 12500 / 250
            QhPostojeceMatrix(j, 4) = 25000 / 250
            QhPostojeceMatrix(j, 5) = 37500 / 250
            QhPostojeceMatrix(j, 6) = 50000 / 250
            QhPostojeceMatrix(j, 7) = 62500 / 250
            QhPostojeceMatrix(j, 8) = 62500 / 250
        Next

        'MMM
        If MakUsePublicBuildingsQxMatrix = 2 Then
            ' When the For loop ends, j is one past its last value, which is 3 here. This block
            ' therefore fills only table 3, with limits 1.5 times the defaults (22.5, 37.5, 75, …
            ' 375).
            QhNoveMatrix(j, 1) = 5625 / 250
            QhNoveMatrix(j, 2) = 9375 / 250
            QhNoveMatrix(j, 3) = 18750 / 250
            QhNoveMatrix(j, 4) = 37500 / 250
            QhNoveMatrix(j, 5) = 56250 / 250
            QhNoveMatrix(j, 6) = 75000 / 250
            QhNoveMatrix(j, 7) = 93750 / 250
            QhNoveMatrix(j, 8) = 93750 / 250
            QhPostojeceMatrix(j, 1) = 5625 / 250
            QhPostojeceMatrix(j, 2) = 9375 / 250
            QhPostojeceMatrix(j, 3) = 18750 / 250
            QhPostojeceMatrix(j, 4) = 37500 / 250
            QhPostojeceMatrix(j, 5) = 56250 / 250
            QhPostojeceMatrix(j, 6) = 75000 / 250
            QhPostojeceMatrix(j, 7) = 93750 / 250
            QhPostojeceMatrix(j, 8) = 93750 / 250
        End If

        'MDD
        If MakUsePublicBuildingsQxMatrix = 1 Then


            ' Tables 3 to 8 get explicit limits. In every table and row the existing-building
            ' limit is higher than the new-building one. Table 5 keeps the default limits for new
            ' buildings only.
            j = 3
            QhNoveMatrix(j, 1) = 8
            QhNoveMatrix(j, 2) = 14
            QhNoveMatrix(j, 3) = 28
            QhNoveMatrix(j, 4) = 55
            QhNoveMatrix(j, 5) = 83
            QhNoveMatrix(j, 6) = 110
            QhNoveMatrix(j, 7) = 138
            QhNoveMatrix(j, 8) = 138
            QhPostojeceMatrix(j, 1) = 10
            QhPostojeceMatrix(j, 2) = 17
            QhPostojeceMatrix(j, 3) = 33
            QhPostojeceMatrix(j, 4) = 65
            QhPostojeceMatrix(j, 5) = 98
            QhPostojeceMatrix(j, 6) = 130
            QhPostojeceMatrix(j, 7) = 163
            QhPostojeceMatrix(j, 8) = 163


            j = 4
            QhNoveMatrix(j, 1) = 10
            QhNoveMatrix(j, 2) = 17
            QhNoveMatrix(j, 3) = 33
            QhNoveMatrix(j, 4) = 65
            QhNoveMatrix(j, 5) = 98
            QhNoveMatrix(j, 6) = 130
            QhNoveMatrix(j, 7) = 163
            QhNoveMatrix(j, 8) = 163
            QhPostojeceMatrix(j, 1) = 12
            QhPostojeceMatrix(j, 2) = 20
            QhPostojeceMatrix(j, 3) = 38
            QhPostojeceMatrix(j, 4) = 75
            QhPostojeceMatrix(j, 5) = 113
            QhPostojeceMatrix(j, 6) = 150
            QhPostojeceMatrix(j, 7) = 188
            QhPostojeceMatrix(j, 8) = 188

            j = 5
            QhNoveMatrix(j, 1) = 3750 / 250
            QhNoveMatrix(j, 2) = 6250 / 250
            QhNoveMatrix(j, 3) = 12500 / 250
            QhNoveMatrix(j, 4) = 25000 / 250
            QhNoveMatrix(j, 5) = 37500 / 250
            QhNoveMatrix(j, 6) = 50000 / 250
            QhNoveMatrix(j, 7) = 62500 / 250
            QhNoveMatrix(j, 8) = 62500 / 250

            QhPostojeceMatrix(j, 1) = 18
            QhPostojeceMatrix(j, 2) = 30
            QhPostojeceMatrix(j, 3) = 60
            QhPostojeceMatrix(j, 4) = 120
            QhPostojeceMatrix(j, 5) = 180
            QhPostojeceMatrix(j, 6) = 240
            QhPostojeceMatrix(j, 7) = 300
            QhPostojeceMatrix(j, 8) = 300


            j = 6
            QhNoveMatrix(j, 1) = 14
            QhNoveMatrix(j, 2) = 23
            QhNoveMatrix(j, 3) = 45
            QhNoveMatrix(j, 4) = 90
            QhNoveMatrix(j, 5) = 135
            QhNoveMatrix(j, 6) = 180
            QhNoveMatrix(j, 7) = 225
            QhNoveMatrix(j, 8) = 225

            QhPostojeceMatrix(j, 1) = 15
            QhPostojeceMatrix(j, 2) = 25
            QhPostojeceMatrix(j, 3) = 50
            QhPostojeceMatrix(j, 4) = 100
            QhPostojeceMatrix(j, 5) = 150
            QhPostojeceMatrix(j, 6) = 200
            QhPostojeceMatrix(j, 7) = 250
            QhPostojeceMatrix(j, 8) = 250


            j = 7
            QhNoveMatrix(j, 1) = 12
            QhNoveMatrix(j, 2) = 20
            QhNoveMatrix(j, 3) = 40
            QhNoveMatrix(j, 4) = 80
            QhNoveMatrix(j, 5) = 120
            QhNoveMatrix(j, 6) = 160
            QhNoveMatrix(j, 7) = 200
            QhNoveMatrix(j, 8) = 200

            QhPostojeceMatrix(j, 1) = 14
            QhPostojeceMatrix(j, 2) = 23
            QhPostojeceMatrix(j, 3) = 45
            QhPostojeceMatrix(j, 4) = 90
            QhPostojeceMatrix(j, 5) = 135
            QhPostojeceMatrix(j, 6) = 180
            QhPostojeceMatrix(j, 7) = 225
            QhPostojeceMatrix(j, 8) = 225

            j = 8
            QhNoveMatrix(j, 1) = 10
            QhNoveMatrix(j, 2) = 18
            QhNoveMatrix(j, 3) = 35
            QhNoveMatrix(j, 4) = 70
            QhNoveMatrix(j, 5) = 105
            QhNoveMatrix(j, 6) = 140
            QhNoveMatrix(j, 7) = 175
            QhNoveMatrix(j, 8) = 175
            QhPostojeceMatrix(j, 1) = 12
            QhPostojeceMatrix(j, 2) = 20
            QhPostojeceMatrix(j, 3) = 40
            QhPostojeceMatrix(j, 4) = 80
            QhPostojeceMatrix(j, 5) = 120
            QhPostojeceMatrix(j, 6) = 160
            QhPostojeceMatrix(j, 7) = 200
            QhPostojeceMatrix(j, 8) = 200

        End If
    End Sub

    '------------------------------------------------------------------------------------------------------------------------------
    Public Sub SubEnergetskiRazred(ByVal i As Integer)
        Dim j As Integer

        ' Eight rows, one per class from A+ to G; grid row index is the class row minus 1.
        DataGridViewEnergetskiRazred.RowCount = 8

        ' Each cell holds the operator prefix from OperQhMatrix followed by the limit.
        ' SubCalcEnergetskiRazred later strips that prefix to read the number back.
        For j = 1 To 8
            DataGridViewEnergetskiRazred.Item("ColumnQhNove", j - 1).Value = OperQhMatrix(j) & CStr(QhNoveMatrix(i, j))
            DataGridViewEnergetskiRazred.Item("ColumnQhPostojece", j - 1).Value = OperQhMatrix(j) & CStr(QhPostojeceMatrix(i, j))
        Next

        ' Only the column for the building type is shown. TipObjekta 1 shows the new-building
        ' limits; any other value shows the existing-building limits.
        If MDIParent1.PodaciAll.PodaciL1.TipObjekta = 1 Then
            DataGridViewEnergetskiRazred.Columns("ColumnQhNove").Visible = True
            DataGridViewEnergetskiRazred.Columns("ColumnQhPostojece").Visible = False
        Else
            DataGridViewEnergetskiRazred.Columns("ColumnQhNove").Visible = False
            DataGridViewEnergetskiRazred.Columns("ColumnQhPostojece").Visible = True
        End If
    End Sub

    '------------------------------------------------------------------------------------------------------------------------------
    Public Sub SubCalcEnergetskiRazred(ByVal tabela As Integer, ByVal postojece_novo As Integer, ByVal Qh As Decimal, ByVal Nacin As Integer)
        ' Nacin: 0=Final, 1=Intermediate
        ' Postojece_novo: 0=postojece, 1=novo_grade
        'Kolona = 2 Znacenje
        'Kolona = 4 Qh' - postojece; = Qh - nov

        On Error GoTo ErrorSubCalcEnergetskiRazred

        ' Finds the class row for Qh in table tabela, highlights that row, shows a scaled value in
        ' LabelQh_nd_rel and sets the class through SubColor. It relies on the limit matrices
        ' being filled and on the grid text written by SubEnergetskiRazred.
        Dim Qh_tabela As String
        Dim Qh_lokal, Qh_tabela_broj As Decimal
        Dim Kolona, j, k, row, row_max As Integer
        Dim Qh_nd_rel, Qh_nd_rel_tabela As Decimal
        Dim Znacenje_tabela As String

        Qh_lokal = Qh


        DataGridViewEnergetskiRazred.RowCount = 8

        ' Clears any earlier highlight in columns 0 to 4 of all rows before a new row is selected.
        For k = 1 To 8
            For j = 0 To 4
                DataGridViewEnergetskiRazred(j, k - 1).Selected = False
            Next
        Next


        If Qh_lokal > 0 Then

            ' Takes the first row whose limit is at or above Qh. Each failing row sets row_max to
            ' 8, so 8 survives only when every limit is exceeded. Example with the defaults: Qh =
            ' 40 fails 15 and 25 and stops at 50, giving row 3 (class B); Qh = 300 gives row 8
            ' (G).
            For row = 1 To 8
                If postojece_novo = 0 Then
                    If Qh_lokal <= QhPostojeceMatrix(tabela, row) Then
                        row_max = row
                        Exit For
                    Else
                        row_max = 8
                    End If
                Else
                    If Qh_lokal <= QhNoveMatrix(tabela, row) Then
                        row_max = row
                        Exit For
                    Else
                        row_max = 8
                    End If
                End If
            Next

            For j = 0 To 4
                DataGridViewEnergetskiRazred(j, row_max - 1).Selected = True
            Next
            Call SubMarker(row_max - 1)

            ' Column 4 is read for existing buildings and column 3 for new ones, following
            ' postojece_novo.
            If postojece_novo = 0 Then
                Kolona = 4
            Else
                Kolona = 3
            End If
            Znacenje_tabela = CStr(DataGridViewEnergetskiRazred(2, row_max - 1).Value)
            Qh_tabela = CStr(DataGridViewEnergetskiRazred(Kolona, row_max - 1).Value)

            ' When the meaning cell is empty, LabelQh_nd_rel keeps whatever text it had before.
            If Znacenje_tabela <> "" Then

                ' Text starting with ">" is treated as having a one-character prefix; any other
                ' text is treated as having a two-character prefix. If the rest is not numeric,
                ' CDec throws and control jumps to the error handler. The row stays highlighted,
                ' but SubColor is not called.
                If Mid(Znacenje_tabela, 1, 1) = ">" Then
                    Qh_nd_rel_tabela = CDec(Mid(Znacenje_tabela, 2, Len(Znacenje_tabela) - 1))
                    Qh_tabela_broj = CDec(Mid(Qh_tabela, 2, Len(Qh_tabela) - 1))
                Else
                    Qh_nd_rel_tabela = CDec(Mid(Znacenje_tabela, 3, Len(Znacenje_tabela) - 2))
                    Qh_tabela_broj = CDec(Mid(Qh_tabela, 3, Len(Qh_tabela) - 2))
                End If


                ' Scales Qh by the ratio of the two numbers in the row. For example, a meaning
                ' value of 100, a limit of 50 and Qh = 40 give 100 × 40 / 50 = 80.0. A limit of
                ' zero or less blanks the label instead of dividing.
                If Qh_tabela_broj > 0 Then
                    Qh_nd_rel = (Qh_nd_rel_tabela * Qh_lokal) / Qh_tabela_broj
                    LabelQh_nd_rel.Text = Format(Qh_nd_rel, "0.0")
                Else
                    LabelQh_nd_rel.Text = ""
                End If

            End If
            Call SubColor(row_max, Nacin)
        Else
            ' Zero or negative Qh goes straight to the first row and class A+ without a search.
            For j = 0 To 4
                DataGridViewEnergetskiRazred(j, 0).Selected = True
            Next
            Call SubMarker(0)
            Call SubColor(1, Nacin)
        End If
        Exit Sub
' Any runtime error above lands here, which shows only the error number and skips the remaining
' steps.
ErrorSubCalcEnergetskiRazred:
        MsgBox("ErrorSubCalcEnergetskiRazred   " & CStr(Err.Number))
    End Sub

    ''' <summary>
    ''' Maps row r (1 to 8) to the letters A+ to G, with colours running from dark green to
    ''' orange-red. An r outside 1 to 8 gives an empty letter on white but keeps the suffix Y.
    ''' </summary>
    Public Sub SubColor(r As Integer, Nacin As Integer)
        Dim X As String = ""
        Dim boja As Color = Color.White

        Dim Y As String = " " & JezikNamespace.ModuleJezik.EnergetskiRazredMalaSlova(FormIntro.Jezik)

        ' With regulation choice 0 and a class table number above 8, no class is shown: letter,
        ' suffix and colour are all blanked.
        If FormIntro.PropisiSelected = 0 And FormL1.EnergetskiRazredTabela > 8 Then
            X = ""
            boja = Color.White
            Y = ""
        Else
            Select Case r
                Case 1
                    X = "A+"
                    boja = Color.DarkGreen
                Case 2
                    X = "A"
                    boja = Color.LimeGreen
                Case 3
                    X = "B"
                    boja = Color.PaleGreen
                Case 4
                    X = "C"
                    boja = Color.GreenYellow
                Case 5
                    X = "D"
                    boja = Color.Yellow
                Case 6
                    X = "E"
                    boja = Color.Gold
                Case 7
                    X = "F"
                    boja = Color.Orange
                Case 8
                    X = "G"
                    boja = Color.OrangeRed
            End Select

        End If
        Dim Z As String = X & Y

        ' Nacin 0 and 1 each have their own label, PodaciE3 slot (row 14, column 1 or 2) and
        ' field. Any other Nacin updates only the menu item.
        If Nacin = 0 Then
            LabelEnergetskiRazred.Text = Z
            LabelEnergetskiRazred.BackColor = boja
            MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(14, 1) = X
            EnRazred = X
        End If
        If Nacin = 1 Then
            LabelEnergetskiRazredInterm.Text = Z
            LabelEnergetskiRazredInterm.BackColor = boja
            MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(14, 2) = X
            EnRazredInterm = X
        End If

        ' The parent menu item always shows the result of the most recent call, whichever mode it
        ' was.
        MDIParent1.RazredToolStripMenuItem.Text = Z
        MDIParent1.RazredToolStripMenuItem.BackColor = boja
    End Sub

    '--------------------------------------------------------------------------------------------

    Public Sub SubWriteZaptivenostProzora()

        ' Lists up to three entries for the current language and stops at the first empty one. The
        ' shown text then comes from the stored selection index.
        ComboBoxZaptivenostProzora.Items.Clear()
        Dim i As Integer

        For i = 1 To 3
            If MDIParent1.PodaciAll.PodaciE3.ZaptivenostProzoraMatrix(i, FormIntro.Jezik) = "" Then
                Exit For
            End If
            ComboBoxZaptivenostProzora.Items.Add(MDIParent1.PodaciAll.PodaciE3.ZaptivenostProzoraMatrix(i, FormIntro.Jezik))
        Next
        ComboBoxZaptivenostProzora.Text = MDIParent1.PodaciAll.PodaciE3.ZaptivenostProzoraMatrix(MDIParent1.PodaciAll.PodaciE3.SelectedZaptivenostProzora, FormIntro.Jezik)
    End Sub

    '--------------------------------------------------------------------------
    Public Sub SubGridClear()
        Dim row, col As Integer

        ' Column 0 is left untouched; every other cell is set to empty text.
        For col = 1 To DataGridView2.ColumnCount - 1
            For row = 0 To DataGridView2.RowCount - 1
                DataGridView2(col, row).Value = ""
            Next
        Next
    End Sub

    ''' <summary>
    ''' Stores the chosen period as a 1-based Vreme, so index 0 becomes 1 and a cleared selection
    ''' (index −1) gives 0. It then reruns transmission, FormLV, the ventilation loss coefficient
    ''' and primary energy, and redraws the chart on FormE2 if that form is open.
    ''' </summary>
    Private Sub ComboBoxGrafikon_SelectedIndexChanged(sender As Object, e As EventArgs) _
        Handles ComboBoxPotrosnja.SelectedIndexChanged
        '------------------------------------------------------------------------------
        'Opis: SelectedIndexChanged ComboBoxGrafikon
        '------------------------------------------------------------------------------
        MDIParent1.PodaciAll.PodaciE3.Vreme = ComboBoxPotrosnja.SelectedIndex + 1
        MDIParent1.PodaciAll.PodaciE3.SubTransmisija()
        FormLV.SubCalc()
        SubKoeficijenatVentilacionogGubitka()
        SubPotrosnjaPrimarneEnergije()
        If FormE2.Visible = True Then
            With FormE2
                .PictureBox1.Refresh()
            End With
        End If
    End Sub

    ''' <summary>
    ''' Applies the linear-loss correction chosen in the combo box; when PropisiSelected is 1 the
    ''' handler returns without changing anything.
    ''' </summary>
    Private Sub ComboBoxKorekcijaLinijskihGubitaka_SelectedIndexChanged(sender As Object, e As EventArgs) _
        Handles ComboBoxKorekcijaLinijskihGubitaka.SelectedIndexChanged
        '------------------------------------------------------------------------------
        'Opis: SelectedIndexChanged ComboBoxKorekcijaLinijskihGubitaka
        '------------------------------------------------------------------------------
        Dim korekcija_linijskih_gubitaka As Integer

        If FormIntro.PropisiSelected = 1 Then
            Exit Sub
        End If

        ' Index n maps to n × 5, so indexes 0 to 10 give 0 to 50. Any other index, including −1
        ' for no selection, leaves the correction at 0.
        Select Case ComboBoxKorekcijaLinijskihGubitaka.SelectedIndex
            Case 0
                korekcija_linijskih_gubitaka = 0
            Case 1
                korekcija_linijskih_gubitaka = 5
            Case 2
                korekcija_linijskih_gubitaka = 10
            Case 3
                korekcija_linijskih_gubitaka = 15
            Case 4
                korekcija_linijskih_gubitaka = 20
            Case 5
                korekcija_linijskih_gubitaka = 25
            Case 6
                korekcija_linijskih_gubitaka = 30
            Case 7
                korekcija_linijskih_gubitaka = 35
            Case 8
                korekcija_linijskih_gubitaka = 40
            Case 9
                korekcija_linijskih_gubitaka = 45
            Case 10
                korekcija_linijskih_gubitaka = 50
        End Select

        If FormIntro.PropisiSelected = 1 Then
            ComboBoxKorekcijaLinijskihGubitakaMK.SelectedIndex = ComboBoxKorekcijaLinijskihGubitaka.SelectedIndex
        End If
        ' Both the raw index and the derived value are stored in PodaciE3 before SubTransmisija
        ' and SubCalcEnergijaAll run.
        MDIParent1.PodaciAll.PodaciE3.PrirastObracunaLinijskihGubitaka = ComboBoxKorekcijaLinijskihGubitaka.SelectedIndex

        MDIParent1.PodaciAll.PodaciE3.KorekcijaLinijskihGubitaka = korekcija_linijskih_gubitaka
        MDIParent1.PodaciAll.PodaciE3.SubTransmisija()
        SubCalcEnergijaAll()
        If FormE2.Visible = True Then
            With FormE2
                .PictureBox1.Refresh()
            End With
        End If
        ' Brings this form back to the front after FormE2 may have been redrawn.
        Me.BringToFront()

    End Sub

End Class

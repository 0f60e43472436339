' Runs the print-options panel of FormPrint and paginates the seven-page technical zone
' description. Radio buttons and check boxes copy their state into form-level print flags, and
' SubPrintStyle enables controls and resizes the form for the chosen print style. The counting
' routines gather the ticked rows of the greenhouse and assembly grids into fixed 100-slot index
' arrays. GridNum records which assembly grid was last touched; PrintDocument9 saves it before a
' job and restores it afterwards. PrintDocument12 pages through TehnickiOpisZoneCGStranaBoolean:
' BeginPrint raises page 1, and each PrintPage draws the page whose flag is set and then moves the
' flag on through SubKrajDokumentaCGtehnickiOpis.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing

Partial Public Class FormPrint
    Inherits System.Windows.Forms.Form

    Sub SubStaklenici()
        ' The greenhouse report can only be chosen when FormIntro.LicencaType is 0; any other
        ' licence value disables it.
        If FormIntro.LicencaType = 0 Then
            RadioButtonStaklenici.Enabled = True
        Else
            RadioButtonStaklenici.Enabled = False
        End If
        SubGridClear(DataGridViewStaklenici)
        ' Copies the first two columns of FormStaklenik1's grid cell by cell.
        ' DataGridViewStaklenici must already have at least as many rows as the source grid, or
        ' Item throws.
        For s1 = 0 To 1
            For r2 = 0 To FormStaklenik1.DataGridView1.RowCount - 1
                DataGridViewStaklenici.Item(s1, r2).Value = FormStaklenik1.DataGridView1.Item(s1, r2).Value
            Next
        Next
    End Sub

    Sub SubSelectRed(ByVal tip As Integer, ByVal red As Integer)
        ' Any runtime error in the steps below jumps to L0. There a message shows the error
        ' number, and the remaining steps are skipped.
        On Error GoTo L0
        MDIParent1.PodaciAll.PodaciE3.SelRow = red
        FormS1.LabelSelRow.Text = MDIParent1.PodaciAll.PodaciE3.SelRow

        ' red counts rows from 1, so grid row red - 1 is selected. For red = 0 no grid row is
        ' touched, but SelRow still becomes 0.
        If red > 0 Then FormS1.DataGridViewSklopovi.Item(1, red - 1).Selected = True
        MDIParent1.PodaciAll.PodaciE3.SubGridSelect()

        FormS1.SubJezik()
        FormS1.SubVidljivostPanela()
        FormTlo.BringToFront()
        Dim s As String

        ' tip 20 loads the ZT code into FormTlo and tip 21 loads the PT code. Any other tip only
        ' selects the row and brings FormTlo to the front.
        If tip = 20 Then
            s = MDIParent1.PodaciAll.PodaciE3.Rezerva3StringMatrix(tip, red)
            FormTlo.TextBoxZTcode.Text = s
            FormTlo.SubReadZTcode(0)
        End If
        If tip = 21 Then
            s = MDIParent1.PodaciAll.PodaciE3.Rezerva3StringMatrix(tip, red)
            FormTlo.TextBoxPTcode.Text = s
            ' After the PT code is read, both property grids are refreshed and SubRacunica runs,
            ' so the form shows values recalculated from the new code.
            FormTlo.SubReadPTcode(0)
            FormTlo.PropertyGridPodNaTlu.Refresh()
            FormTlo.PropertyGridPodnaIzolacija.Refresh()
            FormTlo.SubRacunica()
        End If
        Exit Sub
L0:
        MsgBox("ErrorSubSelectRed  " & Err.Number)

    End Sub

    Private Sub RadioButtonPrintOprojektu_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButtonPrintOprojektu.CheckedChanged
        ' CheckedChanged fires both when the button is checked and when it is unchecked, so the
        ' flag always follows its own button. Choosing this report also clears page numbering and
        ' locks it off.
        PrintProjekatBoolean = RadioButtonPrintOprojektu.Checked
        Dim p1 As Boolean = False
        CheckBoxPageNumber.Checked = p1
        CheckBoxPageNumber.Enabled = p1
        PrintPageNumberBoolean = p1
    End Sub

    Private Sub RadioButtonSelektovanSklop_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButtonSelektovanSklop.CheckedChanged
        PrintSelektovanSklopBoolean = RadioButtonSelektovanSklop.Checked
        Dim p1 As Boolean = False
        CheckBoxPageNumber.Checked = p1
        CheckBoxPageNumber.Enabled = p1
        PrintPageNumberBoolean = p1
    End Sub

    Private Sub RadioButtonGrupaSklopova_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButtonGrupaSklopova.CheckedChanged
        PrintGrupaBoolean = RadioButtonGrupaSklopova.Checked
        Dim p1 As Boolean = False
        CheckBoxPageNumber.Checked = p1
        CheckBoxPageNumber.Enabled = p1
        PrintPageNumberBoolean = p1
        ' Every report choice except the project and selected-assembly ones restores the form to
        ' FormSirina1. This undoes the 700 width that SubPrintStyle or the zone-description button
        ' may have set.
        Width = FormSirina1
    End Sub

    Private Sub RadioButtonSveSklopove_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButtonSveSklopove.CheckedChanged
        PrintSveSklopoveBoolean = RadioButtonSveSklopove.Checked
        Dim p1 As Boolean = False
        CheckBoxPageNumber.Checked = p1
        CheckBoxPageNumber.Enabled = p1
        PrintPageNumberBoolean = p1
        Width = FormSirina1

    End Sub

    Private Sub RadioButtonBilans_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButtonBilans.CheckedChanged
        PrintBilansBoolean = RadioButtonBilans.Checked
        Dim p1 As Boolean = False
        CheckBoxPageNumber.Checked = p1
        CheckBoxPageNumber.Enabled = p1
        PrintPageNumberBoolean = p1
        Width = FormSirina1

    End Sub

    Private Sub RadioButtonElaborat_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButtonElaborat.CheckedChanged
        PrintElaboratBoolean = RadioButtonElaborat.Checked
        ' Only the elaborat report re-enables page numbering. The check box is left unticked,
        ' because the previous report choice cleared it, so the user must tick it again.
        CheckBoxPageNumber.Enabled = True
        Width = FormSirina1
    End Sub

    Private Sub CheckBoxPageNumber_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxPageNumber.CheckedChanged
        ' This is the only handler that can set PrintPageNumberBoolean to True. Every other report
        ' choice forces it back to False.
        PrintPageNumberBoolean = CheckBoxPageNumber.Checked
    End Sub

    Private Sub RadioButtonLinijskeVeze_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButtonLinijskeVeze.CheckedChanged
        PrintLinijskeVezeBoolean = RadioButtonLinijskeVeze.Checked
        Dim p1 As Boolean = False
        CheckBoxPageNumber.Checked = p1
        CheckBoxPageNumber.Enabled = p1
        PrintPageNumberBoolean = p1
        Width = FormSirina1

    End Sub

    Private Sub RichTextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TabControl1_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBoxStyle_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxStyle.SelectedIndexChanged
        ' SelectedIndex 0, 1 or 2 selects the standard print, the openings-and-partitions print or
        ' the opening-group print, as listed in SubPrintStyle.
        PrintStyle = ComboBoxStyle.SelectedIndex

        SubPrintStyle()
    End Sub

    Sub SubPrintStyle()
        ' p2 collects the form width and p1 the visibility of the assembly tab control. Both are
        ' applied once after the Select. A PrintStyle outside 0–2 leaves them at 0 and False.
        LabelPrintStyle.Text = PrintStyle
        Dim p1 As Boolean
        Dim p2 As Integer
        '                   0=Standardan Print, 1=print Otvora i Pregrada, 2=Print Grupa Otvora
        Select Case PrintStyle
            Case 0 'Standard Print ili Print
                GroupBoxStaklenici.Visible = True
                p2 = 210
                RadioButtonElaborat.Enabled = True
                RadioButtonPrintOprojektu.Enabled = True
                RadioButtonSelektovanSklop.Enabled = True
                RadioButtonGrupaSklopova.Enabled = True
                RadioButtonSveSklopove.Enabled = True
                GroupBoxPrintSetup.Visible = False
                ' Only version "S" disables the line-connection report. Every other version
                ' string, including unknown ones, enables it.
                Select Case FormIntro.Verzija
                    Case "S"
                        RadioButtonLinijskeVeze.Enabled = False
                    Case "M"
                        RadioButtonLinijskeVeze.Enabled = True
                    Case "CG"
                        RadioButtonLinijskeVeze.Enabled = True
                    Case Else
                        RadioButtonLinijskeVeze.Enabled = True
                End Select

                RadioButtonBilans.Enabled = True
                p1 = False
                CheckBoxFooter.Enabled = True
            Case 1 'Print Otvora i Pregrada
                GroupBoxStaklenici.Visible = False
                p2 = 700
                RadioButtonElaborat.Enabled = False
                RadioButtonPrintOprojektu.Enabled = True
                RadioButtonSelektovanSklop.Enabled = True
                RadioButtonGrupaSklopova.Enabled = False
                RadioButtonSveSklopove.Enabled = False
                GroupBoxPrintSetup.Visible = True
                Select Case FormIntro.Verzija
                    Case "S"
                        RadioButtonLinijskeVeze.Enabled = False
                    Case "M"
                        RadioButtonLinijskeVeze.Enabled = True
                    Case "CG"
                        RadioButtonLinijskeVeze.Enabled = True
                    Case Else
                        RadioButtonLinijskeVeze.Enabled = True
                End Select

                RadioButtonBilans.Enabled = True
                p1 = True
                ' Checking this button fires its CheckedChanged handler, which sets
                ' PrintSelektovanSklopBoolean and clears page numbering.
                RadioButtonSelektovanSklop.Checked = True
                CheckBoxFooter.Enabled = False
            Case 2 'Print Grupa Otvora
                ' Style 2 leaves the visibility of GroupBoxStaklenici unchanged, so that group box
                ' keeps whatever state the previous style set.
                p2 = 700
                RadioButtonElaborat.Enabled = False
                RadioButtonPrintOprojektu.Enabled = True
                RadioButtonSelektovanSklop.Enabled = True
                RadioButtonGrupaSklopova.Enabled = False
                RadioButtonSveSklopove.Enabled = False
                RadioButtonLinijskeVeze.Enabled = True
                RadioButtonBilans.Enabled = False
                p1 = True
                CheckBoxFooter.Enabled = False
                GroupBoxPrintSetup.Visible = True
        End Select
        Me.Width = p2
        ' Every style hides DataGridViewPrint. Rows are picked from the three tabbed grids
        ' instead, and the tab control is shown only for styles 1 and 2.
        DataGridViewPrint.Visible = False
        TabControlKomoraSklopovi.Visible = p1
        Me.BringToFront()
    End Sub

    ''' <summary>
    ''' Lists the greenhouses ticked in DataGridViewStaklenici, by row of FormStaklenik1's grid, from
    ''' index 0. BrojStaklenikaZaPrint ends up as their count.
    ''' </summary>
    Sub SubKomoraBrojanjeSelektovanihStaklenika()
        Dim rowCnt As Integer
        Dim i As Integer = 0
        ' The fixed 0–99 loop clears the whole array, so stale entries from an earlier count never
        ' survive past the new count.
        For rowCnt = 0 To 99
            StakleniciZaPrint(rowCnt) = 0
        Next
        For rowCnt = 0 To DataGridViewStaklenici.RowCount - 1
            ' Example: if rows 1 and 4 are ticked, StakleniciZaPrint starts with 1, 4 and
            ' BrojStaklenikaZaPrint is 2.
            If DataGridViewStaklenici.Item("StakleniciColumnPrint", rowCnt).Value = True Then
                StakleniciZaPrint(i) = rowCnt
                i += 1
            End If
        Next
        BrojStaklenikaZaPrint = i
    End Sub


    ''' <summary>
    ''' Collects the type and number of each ticked row of one grid into KomoraPrintTip and
    ''' KomoraPrintNum. The count goes into KomoraBrojSklopovaZaPrint.
    ''' </summary>
    Sub SubKomoraBrojanjeSelektovanihSklopova(ByVal GridNum As Integer)
        Dim i As Integer
        Dim grid As Object
        Dim ColumnPrint As String = ""
        Dim ColumnTip As String = ""
        Dim ColumnNum As String = ""
        Dim rowCnt As Integer
        KomoraBrojSklopovaZaPrint = 0
        grid = DataGridViewPrint
        For rowCnt = 0 To 99
            KomoraPrintTip(rowCnt) = 0
            KomoraPrintNum(rowCnt) = 0
        Next
        ' GridNum 0 reads DataGridViewPrint, whose column names have no suffix. Grids 1 to 3 use
        ' column names ending in their own number, the same numbering that the click handlers and
        ' SubSelectKomoraAllSklopovi use.
        Select Case GridNum
            Case 0
                grid = DataGridViewPrint
                ColumnPrint = "ColumnPrint"
                ColumnTip = "ColumnTip"
                ColumnNum = "ColumnNum"
            Case 1
                grid = DataGridViewNetransparentniKontaktSaVazduhom
                ColumnPrint = "ColumnPrint1"
                ColumnTip = "ColumnTip1"
                ColumnNum = "ColumnNum1"

            Case 2
                grid = DataGridViewNetransparentniKontaktSaTlom
                ColumnPrint = "ColumnPrint2"
                ColumnTip = "ColumnTip2"
                ColumnNum = "ColumnNum2"

            Case 3
                grid = DataGridViewTransparentni
                ColumnPrint = "ColumnPrint3"
                ColumnTip = "ColumnTip3"
                ColumnNum = "ColumnNum3"

        End Select
        i = 0
        For rowCnt = 0 To grid.RowCount - 1
            If grid(ColumnPrint, rowCnt).Value = True Then
                ' Val reads the leading number of the cell text and yields 0 for text that does
                ' not start with a number. A non-numeric type or number is therefore stored as 0.
                KomoraPrintTip(i) = Val(grid(ColumnTip, rowCnt).Value)
                KomoraPrintNum(i) = Val(grid(ColumnNum, rowCnt).Value)
                i += 1
            End If
        Next
        KomoraBrojSklopovaZaPrint = i
        ' Example: if ticked rows hold type 3 with number 7 and type 4 with number 1, the arrays
        ' start {3,4} and {7,1}, the count is 2, and SelectedTip and SelectedNum become 3 and 7.
        ' If nothing is ticked, both become 0 from the cleared arrays.
        SelectedTip = KomoraPrintTip(0)
        SelectedNum = KomoraPrintNum(0)
    End Sub

    Private Sub PrintDocument9_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument9.BeginPrint
        ' Raises the first-page flag so the job starts on page 1. GridNum is saved here and
        ' restored in EndPrint.
        BooleanStrana(1) = True
        GridNumPrePrinta = GridNum

    End Sub

    Private Sub PrintDocument9_EndPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument9.EndPrint
        ' The flag is cleared at the end of every PrintDocument9 job, whether or not the last page
        ' set it.
        KrajPrintSveSklopoveBoolean = False
        ' The report walked the three grids; the user's grid choice comes back.
        GridNum = GridNumPrePrinta
    End Sub


    Private Sub DataGridViewTransparentni_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs)
        GridNum = 3
        LabelGridNum.Text = GridNum
    End Sub

    Private Sub DataGridViewNetransparentniKontaktSaVazduhom_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridViewNetransparentniKontaktSaVazduhom.CellMouseClick
        ' Grid numbering is 1 for opaque elements in contact with air, 2 for elements in contact
        ' with ground and 3 for transparent elements. The counting and select-all routines use the
        ' same numbering, and LabelGridNum shows the current value.
        GridNum = 1
        LabelGridNum.Text = GridNum
    End Sub

    Private Sub DataGridViewNetransparentniKontaktSaTlom_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridViewNetransparentniKontaktSaTlom.CellMouseClick
        GridNum = 2
        LabelGridNum.Text = GridNum
    End Sub

    Private Sub CheckBoxAllSklopovi1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxAllSklopovi1.CheckedChanged
        GridNum = 1
        ' sender is late-bound, so the check box's Checked value is read at run time and written
        ' into every print cell of grid 1.
        SubSelectKomoraAllSklopovi(GridNum, sender.checked)
        LabelGridNum.Text = GridNum
    End Sub

    Sub SubSelectKomoraAllSklopovi(ByVal i As Integer, ByVal b As Boolean)
        Dim ColumnPrint As String
        Dim grid As Object
        Dim rowCnt As Integer = 1
        ' The grid defaults to the air-contact grid, so a value of i outside 1–3 still writes into
        ' that grid.
        grid = DataGridViewNetransparentniKontaktSaVazduhom
        ColumnPrint = "ColumnPrint"
        Select Case i
            Case 1
                grid = DataGridViewNetransparentniKontaktSaVazduhom
            Case 2
                grid = DataGridViewNetransparentniKontaktSaTlom
            Case 3
                grid = DataGridViewTransparentni
        End Select
        For rowCnt = 0 To grid.rowcount - 1
            ' The column name is built as "ColumnPrint" plus i. For i = 2 this gives
            ' "ColumnPrint2", the column that SubKomoraBrojanjeSelektovanihSklopova reads for grid
            ' 2.
            grid.item(ColumnPrint & i, rowCnt).value = b
        Next
    End Sub

    Private Sub CheckBoxAllSklopovi2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxAllSklopovi2.CheckedChanged
        GridNum = 2
        SubSelectKomoraAllSklopovi(GridNum, sender.checked)
        LabelGridNum.Text = GridNum
    End Sub

    Private Sub CheckBoxAllSklopovi3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxAllSklopovi3.CheckedChanged
        GridNum = 3
        SubSelectKomoraAllSklopovi(GridNum, sender.checked)
        LabelGridNum.Text = GridNum
    End Sub

    Private Sub ComboBoxPoglavlje_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxPoglavlje.SelectedIndexChanged
        ' The chapter name is taken from the combo box text, not from the selected index.
        Poglavlje = sender.text

    End Sub

    Private Sub TabControlKomoraSklopovi_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabControlKomoraSklopovi.MouseClick
        ' SelectedIndex counts tabs from 0. Tab order must therefore match the grid numbering 1–3:
        ' the first tab gives GridNum 1.
        GridNum = sender.SelectedIndex + 1
        LabelGridNum.Text = GridNum

    End Sub

    Private Sub DataGridViewTransparentni_CellMouseClick1(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridViewTransparentni.CellMouseClick
        GridNum = 3
        LabelGridNum.Text = GridNum
    End Sub

    Private Sub CheckBoxPrintChapterNumber_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxPrintChapterNumber.CheckedChanged
        PrintChapterNumberBoolean = CheckBoxPrintChapterNumber.Checked
    End Sub

    Private Sub ComboBoxFont_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxFont.SelectedIndexChanged
        CurrentFont = sender.text
    End Sub

    Private Sub RadioButtonStaklenici_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButtonStaklenici.CheckedChanged
        PrintStakleniciBoolean = RadioButtonStaklenici.Checked
        Dim p1 As Boolean = False
        CheckBoxPageNumber.Checked = p1
        CheckBoxPageNumber.Enabled = p1
        PrintPageNumberBoolean = p1
        ' Places the greenhouse group box 10 pixels to the right of GroupBox1. It is shown only
        ' while this report is chosen.
        GroupBoxStaklenici.Left = GroupBox1.Width + 10
        GroupBoxStaklenici.Visible = PrintStakleniciBoolean
    End Sub

    Private Sub RadioButtonPrintTehnickiOpisZoneCG_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButtonPrintTehnickiOpisZoneCG.CheckedChanged
        PrintTehnickiOpisZoneCGboolean = RadioButtonPrintTehnickiOpisZoneCG.Checked
        Dim p1 As Boolean = False
        CheckBoxPageNumber.Checked = p1
        CheckBoxPageNumber.Enabled = p1
        PrintPageNumberBoolean = p1
        ' The zone description uses the fixed 700 width instead of FormSirina1.
        Me.Width = 700
    End Sub

    Sub SubKrajDokumentaCGtehnickiOpis(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal NextPageNumber As Integer, ByVal MaxNumberOfPages As Integer)
        Dim p1, p2 As Boolean
        Dim rowCnt As Integer
        ' Pages remain while NextPageNumber does not exceed MaxNumberOfPages. Example: (3, 7) sets
        ' HasMorePages True, and (8, 7) ends the job and sets the end flag.
        If NextPageNumber <= MaxNumberOfPages Then
            p1 = False
            p2 = True
        Else
            p1 = True
            p2 = False
        End If
        KrajPrintTehnickiOpisZoneCGboolean = p1
        e.HasMorePages = p2
        ' Flags are numbered from 1, so index 0 is never used. After the loop only the flag for
        ' NextPageNumber is set. When NextPageNumber exceeds MaxNumberOfPages, flags 1 to
        ' MaxNumberOfPages are all cleared, so the next job relies on BeginPrint to raise page 1
        ' again.
        For rowCnt = 1 To MaxNumberOfPages
            If rowCnt = NextPageNumber Then
                p1 = True
            Else
                p1 = False
            End If
            TehnickiOpisZoneCGStranaBoolean(rowCnt) = p1
        Next

    End Sub

    Private Sub PrintDocument12_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument12.BeginPrint
        ' The last page clears every page flag, so without this line a new job's PrintPage would
        ' find no flag set and draw nothing.
        TehnickiOpisZoneCGStranaBoolean(1) = True
    End Sub


    Sub SubPrintCGTehnickiOpisZone(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument12.PrintPage
        ' p1 is passed as the page limit. With 7, the call made after page 7 (NextPageNumber 8)
        ' ends the job.
        Dim p1 As Integer = 7 ' broj stranica ukupno
        Dim NextPageNumber As Integer = 2
        Dim rowCnt As Integer = 1


        ' The ElseIf chain draws only the lowest-numbered page whose flag is set. Each page draws
        ' its tables at x 100 and fixed y offsets, then hands the next page number on.
        If TehnickiOpisZoneCGStranaBoolean(1) = True Then

            SubDrawCGPodaciZaZonu(sender, e, 100, 100, 16)
            SubDrawCGVrstaEnergijeZaZonu(sender, e, 100, 630, 16)
            NextPageNumber = 2
            SubKrajDokumentaCGtehnickiOpis(sender, e, NextPageNumber, p1)
        ElseIf TehnickiOpisZoneCGStranaBoolean(2) = True Then

            SubDrawCGoieZaZonu(sender, e, 100, 100, 16)
            SubDrawCGpasivnaArhitekturaZaZonu(sender, e, 100, 430, 16)
            SubDrawCGGeneratorEnergijeZaZonu(sender, e, 100, 660, 16)
            NextPageNumber = 3
            SubKrajDokumentaCGtehnickiOpis(sender, e, NextPageNumber, p1)
        ElseIf TehnickiOpisZoneCGStranaBoolean(3) = True Then

            SubDrawCGRazvodRegulacijaZaZonu(sender, e, 100, 100, 16)
            SubDrawCGventilacijaInfiltracijaZaZonu(sender, e, 100, 600, 16)
            NextPageNumber = 4
            SubKrajDokumentaCGtehnickiOpis(sender, e, NextPageNumber, p1)

        ElseIf TehnickiOpisZoneCGStranaBoolean(4) = True Then

            SubDrawCGrezimRadaZaZonu(sender, e, 100, 100, 16)
            SubDrawCGsistemRasvjeteZaZonu(sender, e, 100, 400, 16)
            SubDrawCGopremaUredjajiZaZonu(sender, e, 100, 700, 16)
            NextPageNumber = 5
            SubKrajDokumentaCGtehnickiOpis(sender, e, NextPageNumber, p1)

        ElseIf TehnickiOpisZoneCGStranaBoolean(5) = True Then

            SubDrawCGOmotacZaZonu(sender, e, 100, 100, 16)
            NextPageNumber = 6
            SubKrajDokumentaCGtehnickiOpis(sender, e, NextPageNumber, p1)

        ElseIf TehnickiOpisZoneCGStranaBoolean(6) = True Then

            SubDrawCGkoefTransmisionihGubitakaZaZonu(sender, e, 100, 100, 16)
            SubDrawCGZahtjeviZaZastituOdSuncaZaZonu(sender, e, 100, 350, 16)
            ' BrojZapisa is read right after this routine runs on the infiltration grid. With
            ' fewer than 10 records, the infiltration table fits at y 650 on page 6.
            SubProveraKolikoZapisaIma(FormInputCG.DataGridViewInfiltracijaCG)
            If BrojZapisa < 10 Then
                SubDrawCGInfiltracijaZaZonu(sender, e, 100, 650, 16)
                PrintInfiltracijaCGboolean = False
                NextPageNumber = 7
                ' NextPageNumber and p1 are both 7 here, so both branches pass the same limit.
                ' Page 7 follows in either case.
                SubKrajDokumentaCGtehnickiOpis(sender, e, NextPageNumber, NextPageNumber)
            Else
                ' With 10 or more records, the infiltration table moves to the top of page 7.
                ' PrintInfiltracijaCGboolean carries this choice over to that page.
                PrintInfiltracijaCGboolean = True
                NextPageNumber = 7
                SubKrajDokumentaCGtehnickiOpis(sender, e, NextPageNumber, p1)

            End If

        ElseIf TehnickiOpisZoneCGStranaBoolean(7) = True Then
            ' Page 7 prints either the reference-room air-change table or the deferred
            ' infiltration table. In the second case the air-change table is not printed.
            If PrintInfiltracijaCGboolean = False Then
                SubDrawCGBrojIzmjeneVazduhaReferentneProstorije(sender, e, 100, 100, 16)
            Else
                SubDrawCGInfiltracijaZaZonu(sender, e, 100, 100, 16)
            End If
            NextPageNumber = 8
            SubKrajDokumentaCGtehnickiOpis(sender, e, NextPageNumber, p1)

        End If
    End Sub

    Private Sub CheckBoxGridCG_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxGridCG.CheckedChanged
        ' Copies the grid-drawing option into the flag read by the zone drawing routines.
        DrawGridCGboolean = CheckBoxGridCG.Checked
    End Sub

    Private Sub CheckBoxFooter_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxFooter.CheckedChanged
        ' sender is late-bound here. CheckBoxFooter is disabled for styles 1 and 2, so the footer
        ' flag keeps its last value there.
        PrintFooterBoolean = sender.Checked
    End Sub

End Class

' This partial form keeps one greenhouse record, row Num - 1 of DataGridView1, in step with text
' boxes holding inclination angles and radiation coefficients. Each handler parses its box into a
' form field and, when OnLoadBoolean is False, writes the value into the matching column of that
' row. SubUkupniDobiciUgrejnojSezoni adds the monthly gain columns over every greenhouse row and
' writes the monthly and season totals into this form's grid and FormE5's grid. It then stores the
' season total in the shared PodaciE3 data object. Other members copy, paste and delete a record
' through the CopyType array, switch records through ComboBoxNum, load pictures, and draw monthly
' bars from DataGridViewFi scaled by TrackBarScale.
Imports EvdaRen.JezikNamespace

Partial Public Class FormStaklenik1
    Inherits System.Windows.Forms.Form

    Public UgaoFo As Integer    'Ugao osncanosti toplotnih flukseva na spoljasnju povrsinu : 0 veritikalno, 90 horizontalno
    Public UgaoFf As Integer    'Ugao osncanosti toplotnih flukseva na spoljasnju povrsinu duzi stranici: 0 veritikalno
    Public UgaoFfR As Integer    'Ugao osncanosti toplotnih flukseva na spoljasnju povrsinu kraci stranici: 0 veritikalno
    Public UgaoFh As Integer    'Ugao osncanosti toplotnih flukseva na spoljasnju povrsinu : 0 veritikalno, 90 horizontalno
    Public Fo As Decimal    'koeficijent relativne efikasne provodnosti zracenja spoljasnje povrsine staklenika
    Public FfR As Decimal    'koeficijent relativne efikasne provodnosti zracenja spoljasnje povrsine staklenika zapadna, paralela sa slemenom
    Public Fh As Decimal    'koeficijent relativne efikasne provodnosti zracenja spoljasnje povrsine staklenika 
    ''' <summary>
    ''' Holds the season total from the last run of SubUkupniDobiciUgrejnojSezoni, which also copies
    ''' it into PodaciE3.
    ''' </summary>
    Public SumaDobitakaOdStaklenikaUgrejnojSezoni As Decimal

    Private Sub TextBoxUgaoFo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxUgaoFo.TextChanged
        ' Only an empty box or a single space gives 0. Other text goes through CDec and then CInt,
        ' which rounds half to even, so "12.6" gives 13 and "12.5" gives 12.
        If sender.text = "" _
        Or sender.text = " " Then
            UgaoFo = 0
        Else
            UgaoFo = CInt(CDec(sender.text))
        End If

        ' The grid is written only outside loading. The row is Num - 1 because Num is the 1-based
        ' record number taken from ComboBoxNum.
        If OnLoadBoolean = False Then
            DataGridView1.Item("ColumnUgaoFo", Num - 1).Value = UgaoFo
        End If

    End Sub

    Private Sub TextBoxUgaoFf_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxUgaoFf.TextChanged
        If sender.text = "" _
        Or sender.text = " " Then
            UgaoFf = 0
        Else
            UgaoFf = CInt(CDec(sender.text))
        End If

        If OnLoadBoolean = False Then
            DataGridView1.Item("ColumnUgaoFf", Num - 1).Value = UgaoFf
        End If

    End Sub

    Private Sub TextBoxUgaoFh_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxUgaoFh.TextChanged
        If sender.text = "" _
        Or sender.text = " " Then
            UgaoFh = 0
        Else
            UgaoFh = CInt(CDec(sender.text))
        End If

        If OnLoadBoolean = False Then
            DataGridView1.Item("ColumnUgaoFh", Num - 1).Value = UgaoFh
        End If

    End Sub

    Private Sub TextBoxFo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxFo.TextChanged
        If sender.text = "" _
        Or sender.text = " " Then
            Fo = 0
        Else
            ' Unlike the angle boxes, the text is converted implicitly to Decimal with no
            ' rounding, so "0.85" stays 0.85.
            Fo = sender.text
        End If

        If OnLoadBoolean = False Then
            DataGridView1.Item("ColumnFo", Num - 1).Value = Fo
        End If

    End Sub

    Private Sub TextBoxFf_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxFf.TextChanged
        If sender.text = "" _
        Or sender.text = " " Then
            Ff = 0
        Else
            ' Same parsing as the other coefficient boxes; the value lands in column ColumnFf of
            ' the current record.
            Ff = sender.text
        End If

        If OnLoadBoolean = False Then
            DataGridView1.Item("ColumnFf", Num - 1).Value = Ff
        End If

    End Sub

    Private Sub TextBoxFh_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxFh.TextChanged
        If sender.text = "" _
        Or sender.text = " " Then
            Fh = 0
        Else
            Fh = sender.text
        End If

        If OnLoadBoolean = False Then
            DataGridView1.Item("ColumnFh", Num - 1).Value = Fh
        End If

    End Sub

    Private Sub DataGridViewFi_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewFi.CellContentClick

    End Sub

    Private Sub TextBoxBrojKomada_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBoxFfR_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxFfR.TextChanged
        If sender.text = "" _
        Or sender.text = " " Then
            FfR = 0
        Else
            ' Implicit Decimal conversion as for Fo; the value goes to column ColumnFfR.
            FfR = sender.text
        End If

        If OnLoadBoolean = False Then
            DataGridView1.Item("ColumnFfR", Num - 1).Value = FfR
        End If

    End Sub

    Private Sub TextBoxUgaoFfR_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxUgaoFfR.TextChanged
        If sender.text = "" _
        Or sender.text = " " Then
            UgaoFfR = 0
        Else
            UgaoFfR = CInt(CDec(sender.text))
        End If

        If OnLoadBoolean = False Then
            DataGridView1.Item("ColumnUgaoFfR", Num - 1).Value = UgaoFfR
        End If

    End Sub

    Private Sub TextBoxOznaka_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The text is stored as it is, without the blank check that the numeric boxes use.
        Oznaka = sender.text

        If OnLoadBoolean = False Then
            DataGridView1.Item("ColumnOznaka", Num - 1).Value = Oznaka
        End If
    End Sub

    Private Sub DataGridViewFi_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridViewFi.CellMouseClick
        ' Rows 0 to 11 map to months 1 to 12, so clicking row 2 sets Mesec to 3. Header clicks
        ' (RowIndex -1) and rows from 12 up are ignored.
        If e.RowIndex >= 12 Or e.RowIndex < 0 Then
        Else
            Mesec = e.RowIndex + 1
            ComboBoxMesec.Text = Mesec
        End If
    End Sub


    ''' <summary>
    ''' Builds the heating-season gains by adding column "ColumnDobici" &amp; month over all
    ''' greenhouse rows. The result is published to both forms and to PodaciE3, and FormE5's heading
    ''' label is updated.
    ''' </summary>
    Public Sub SubUkupniDobiciUgrejnojSezoni()
        Dim NazivColumnaDobici As String = "ColumnDobici" 'naziv kolone kada se spajanjem u for ostvaruje naziv nove kolone
        Dim NazivColumna As String
        Dim SumaZaPojedinacanStaklenik As Decimal
        Dim j As Integer
        Dim NazivColumnaIj As String = ""
        NazivColumna = "Column"
        Dim NazivColumnaI As String = ""
        Dim Grid As Object
        Dim Naslov As String
        Dim StaklenikCooling As Decimal 'letnji dobici qcool
        Dim SumaSvihDobitaka As Decimal
        Dim MyColumnUgrejnaSezona As Integer = 12
        SumaSvihDobitaka = 0
        StaklenikCooling = 0
        Grid = DataGridView1
        Dim SumaDobici As Decimal

        ' Clears indices 0 to 12. Index 0 is never refilled below, so it stays 0.
        For i As Integer = 0 To 12          'kolone u gridview solarni dobici new (kolona 0 je Mesec)
            UkupniDobici(i) = 0
        Next

        For i As Integer = 1 To 12        'kolone u gridview stalneci(kolona 0 je Mesec)
            SumaDobici = 0
            For j = 0 To DataGridView1.RowCount - 1   'vrste u gridview stalnenici
                SumaZaPojedinacanStaklenik = 0
                NazivColumnaIj = NazivColumnaDobici & i 'naziv kolone u gridview stakleniki u kojima se smestaju dobici za kolone j za mesec i
                ' SubConvertStringToDecimal returns its result through ReturnDecimal, so that
                ' value has to be read right after this call. For example, rows holding 10.5 and 4
                ' in ColumnDobici3 give UkupniDobici(3) = 14.5.
                SubConvertStringToDecimal(Grid.Item(NazivColumnaIj, j).Value)
                SumaZaPojedinacanStaklenik = ReturnDecimal       'SumaDobici staklenika sa kolonama za pojedini mesec i vrstama staklenika
                SumaDobici = SumaDobici + SumaZaPojedinacanStaklenik
            Next j

            UkupniDobici(i) = SumaDobici
            NazivColumnaI = NazivColumna & i 'naziv kolone u gridview solarni dobici za mesec i
            ' The month total goes to row 0 of this form's grid. In FormE5 it goes to row 12
            ' (MyColumnUgrejnaSezona is used as a row index), under column "Column" & i.
            DataGridViewSolarniDobiciNew.Item(NazivColumnaI, 0).Value = UkupniDobici(i)
            FormE5.DataGridViewSolarniDobiciNew.Item(NazivColumnaI, MyColumnUgrejnaSezona).Value = UkupniDobici(i)
            SumaSvihDobitaka = SumaSvihDobitaka + UkupniDobici(i)         'SumaDobici za sve staklenike i mesece

        Next
        ' Column13 holds the sum over all twelve months, in both grids.
        DataGridViewSolarniDobiciNew.Item("Column13", 0).Value = SumaSvihDobitaka
        FormE5.DataGridViewSolarniDobiciNew.Item("Column13", MyColumnUgrejnaSezona).Value = SumaSvihDobitaka
        SumaDobitakaOdStaklenikaUgrejnojSezoni = SumaSvihDobitaka

        MDIParent1.PodaciAll.PodaciE3.SolarniDobiciPrekoStaklenikaZaGrejnuSezonu = SumaDobitakaOdStaklenikaUgrejnojSezoni
        FormE5.DataGridViewSolarniDobiciNew.Item("ColumnOpis", MyColumnUgrejnaSezona).Value = "staklenik"

        ' The value in FormE5's row 11, Column13 is taken as the summer gain. It is added only to
        ' the label text below, not to the stored season total.
        StaklenikCooling = FormE5.DataGridViewSolarniDobiciNew.Item("Column13", 11).Value

        ' Called only after the new season total has been assigned to PodaciE3.
        MDIParent1.PodaciAll.PodaciE3.SubDopunaSolarnihDobitakaOdStaklenika()

        Naslov = UkupniSolarniDobiciZaGrejnuSezonu(FormIntro.Jezik) & " Qsol= "
        ' Shows the season sum plus the cooling value with one decimal. For example, 1234.56 + 10
        ' is shown as "1244.6 kWh".
        FormE5.LabelUkupniSolarniDobiciZaGrejnuSezonu.Text = Naslov & Format(SumaSvihDobitaka + StaklenikCooling, "0.0") & " kWh"

    End Sub

    ''' <summary>
    ''' The folder is MDIParent1.FilePath when UseFileFolderBoolean is True and PodaciL1.Putanja
    ''' otherwise. It is joined to the file name without adding a separator.
    ''' </summary>
    Public Sub SubSlike() 'ucitavanje slike za mase F40
        Dim TrebaDapostojiSlika As Boolean
        Dim PutanjaSlike As String
        Dim ImeSlike As String = Slika
        If MDIParent1.PodaciAll.PodaciL1.UseFileFolderBoolean = True Then
            PutanjaSlike = MDIParent1.FilePath
        Else
            PutanjaSlike = MDIParent1.PodaciAll.PodaciL1.Putanja
        End If

        If ImeSlike <> "" Then
            SubSlikaLoad(PutanjaSlike & ImeSlike)
            TrebaDapostojiSlika = True
        Else
            TrebaDapostojiSlika = False        'ako slika nema treba da se ovo vidi
            Me.Text = Staklenici(FormIntro.Jezik)
        End If
        ' The picture box is hidden when no image name is set.
        PictureBoxSlika.Visible = TrebaDapostojiSlika
    End Sub

    Public Sub SubSlikaLoad(ByVal s As String)
        ' Any failure while loading, such as a missing file or an unreadable image, jumps to err_.
        ' That clears the picture and shows the path in the title bar.
        On Error GoTo err_
        Dim ImeSlike As String = s
        Dim NewImage As Image = Image.FromFile(ImeSlike)
        ' The old image is disposed only after the new one is assigned, so the box never holds a
        ' disposed image. If FromFile fails, the old image is simply replaced with Nothing at
        ' err_.
        Dim OldImage As Image = PictureBoxSlika.Image
        PictureBoxSlika.Image = NewImage          'ucitavanje slike
        If OldImage IsNot Nothing Then OldImage.Dispose()
        Text = Staklenik(FormIntro.Jezik) & "Image = " & s
        Exit Sub
err_:
        PictureBoxSlika.Image = Nothing               'slika ne postoji obrisi prosle slike
        Text = "File Error   " & ImeSlike
    End Sub

    Private Sub PictureBoxSlika_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxSlika.Click
        FormSlika.Show()
        FormSlika.BringToFront()
        Dim Putanja As String
        Dim ImeSlike As String = Slika
        If MDIParent1.PodaciAll.PodaciL1.UseFileFolderBoolean = True Then
            Putanja = MDIParent1.FilePath
        Else
            Putanja = MDIParent1.PodaciAll.PodaciL1.Putanja
        End If

        FormSlika.Top = 0
        FormSlika.Left = 0
        FormSlika.Width = FormL1.Width
        ' The viewer is half of the parent height minus 100. For example, a height of 900 gives
        ' (900 - 100) / 2 = 400.
        FormSlika.Height = (MDIParent1.Height - 100) / 2
        FormSlika.SubSlikaLoad(Putanja & ImeSlike)

        ' The same file is loaded into both the viewer and this form's picture box.
        SubSlikaLoad(Putanja & ImeSlike)
    End Sub

    Private Sub ButtonCopy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCopy.Click
        SubCopyType()
    End Sub

    ''' <summary>
    ''' Copies columns 1 to ColumnCount - 1 of the current record into CopyType. Column 0 is left
    ''' out.
    ''' </summary>
    Sub SubCopyType()
        For i As Integer = 1 To DataGridView1.ColumnCount - 1
            CopyType(i) = DataGridView1.Item(i, Num - 1).Value
        Next

    End Sub

    Private Sub ButtonPaste_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPaste.Click
        SubPasteType()
    End Sub

    Sub SubPasteType()
        For i As Integer = 1 To DataGridView1.ColumnCount - 1
            DataGridView1.Item(i, Num - 1).Value = CopyType(i)
        Next
        ' After pasting, the fields are reread from the grid first so that the factor, FiSd, FiSi
        ' and season-gain steps that follow use the pasted values for the current month.
        SubReadFromGrid1()
        PropertyGridStaklenik1.Refresh()
        SubFaktor1()
        SubFaktor2()
        SubCalculateFiSd(Mesec, True)
        SubCalculateFiSi(Mesec, True)
        SubCalculateSolarniDobiciZaGrejnuSezonu()
    End Sub

    Private Sub ButtonDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonDelete.Click
        Dim Msg As String = ""
        Dim Msg1 As String = ""

        Select Case FormIntro.Jezik
            Case 1
                Msg = "Da li želite da obrišete ovaj zapis?"
                Msg1 = "Brisanje"
            Case 2
                Msg = "Да ли желите да обришете овај запис?"
                Msg1 = "Брисање"
            Case 3
                Msg = "Do you want to delete this record?"
                Msg1 = "Delete"
            Case 4
                Msg = "Dali sakate da go izbrišete zapisot?"
                Msg1 = "Brisanje"
            Case 5
                Msg = "Дали сакате да го избришете записот?"
                Msg1 = "Брисање"
            Case Else
                Msg = "Do you want to delete this record?"
                Msg1 = "Delete"
        End Select

        ' DefaultButton2 makes No the default answer, so pressing Enter does not delete the
        ' record.
        Dim Bsve As MsgBoxStyle = MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2
        Dim Btn As MsgBoxResult = MsgBox(Msg, Bsve, Msg1)

        If Btn = MsgBoxResult.Yes Then
            ' Removes row Num - 1. The fields are then reread and the season gains recalculated
            ' without that greenhouse.
            SubDeleteGridSelectedRow(DataGridView1, Num - 1)
            SubReadFromGrid1()
            SubCalculateSolarniDobiciZaGrejnuSezonu()
        Else
        End If

    End Sub

    Sub SubDeleteType()
        ' Unlike copy and paste, this clears every column, including column 0.
        For i As Integer = 0 To DataGridView1.ColumnCount - 1
            DataGridView1.Item(i, Num - 1).Value = Nothing
        Next
        SubReadFromGrid1()
    End Sub

    Private Sub TextBoxFiSd_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxFiSd.TextChanged

    End Sub

    Private Sub ButtonCopyOnClipboard_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCopyOnClipboard.Click
        ' storing the copied selection in the clipboard
        Dim sadrzaj As DataObject = DataGridView2.GetClipboardContent()
        ' GetClipboardContent gives Nothing when no cells are selected, and then the clipboard is
        ' left as it was.
        If sadrzaj IsNot Nothing Then Clipboard.SetDataObject(sadrzaj)
    End Sub

    Private Sub ButtonCopyOnClipboardRTF_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCopyOnClipboardRTF.Click
        ' RichText text copy
        If RTBstaklenik.SelectedText <> "" Then
            ' The selected text is used if there is any. Otherwise the whole text is copied, and
            ' nothing happens when the box is empty.
            Clipboard.SetText(RTBstaklenik.SelectedText)
        ElseIf RTBstaklenik.Text <> "" Then
            Clipboard.SetText(RTBstaklenik.Text)
        End If
    End Sub

    Private Sub ComboBoxNum_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxNum.SelectedIndexChanged
        ' Selection changes made while the form loads are ignored.
        If OnLoadBoolean = True Then
            Exit Sub
        End If
        SubChangeComboBoxNum(True)

    End Sub

    ''' <summary>
    ''' When akcija is True, Num is read from the combo and only column 0 of that row is left
    ''' selected. When it is False, Num is written back into the combo instead.
    ''' </summary>
    Sub SubChangeComboBoxNum(ByVal akcija As Boolean)
        If akcija = True Then
            ' The combo text is converted implicitly to the integer record number.
            Num = ComboBoxNum.Text
            For row As Integer = 0 To DataGridView1.RowCount - 1
                DataGridView1(0, row).Selected = False
            Next
            DataGridView1(0, Num - 1).Selected = True
            If OnLoadBoolean = False Then
                SubReadFromGrid1()
            End If
            PropertyGridStaklenik1.Refresh()
        Else
            ComboBoxNum.Text = Num       'ako je akcija false ide vraca posle upisa u gervi
        End If
    End Sub

    Private Sub ButtonSiri_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonSiri.Click
        SubProsiri()

    End Sub

    Sub SubProsiri()
        ' The grid grows to the form width minus one button width and 100 pixels, and the button
        ' group stays 15 pixels to its right.
        DataGridView1.Width = Me.Width - ButtonCopy.Width - 100
        GroupBoxButtons.Left = DataGridView1.Left + DataGridView1.Width + 15
    End Sub

    Sub SubSkupi()
        ' Restores a fixed grid width of 194 pixels and moves the button group back beside the
        ' grid.
        DataGridView1.Width = 194
        GroupBoxButtons.Left = DataGridView1.Left + DataGridView1.Width + 15
    End Sub

    Private Sub ButtonSkupi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonSkupi.Click
        SubSkupi()
    End Sub

    Private Sub PictureBoxGrafDobiciZaSelektovaniStaklenik_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxGrafDobiciZaSelektovaniStaklenik.Paint
        SubDrawChart(sender, e)

    End Sub

    Private Sub PictureBoxGrafDobiciZaSelektovaniStaklenik_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxGrafDobiciZaSelektovaniStaklenik.Click
    End Sub

    ''' <summary>
    ''' For each month it draws two bars, 8 pixels high. The blue bar comes from DataGridViewFi
    ''' column 1 and the orange bar from column 2, both multiplied by TrackBarScale / 100.
    ''' </summary>
    Public Sub SubDrawChart(ByVal sender As Object, ByVal e As PaintEventArgs)
        Dim g As Graphics = e.Graphics

        Dim talasna As Integer = 1

        Dim h As Integer = 50

        Dim WidthPageText As Integer = 8
        Dim WidthPageSection As Integer
        Dim WidthPage As Integer
        Dim StartSK As Integer = 0
        Dim MarginStep As Integer = -19

        ' Only indices 1 to 12 are used, one for each month. Index 0 stays empty.
        Dim rect As Rectangle() = New Rectangle(12) {}
        Dim rect1 As Rectangle() = New Rectangle(12) {}
        Const Margin As Decimal = 22
        Dim k As Decimal
        Dim ScalaK As Decimal = TrackBarScale.Value
        k = ScalaK / 100

        talasna += 1

        For row As Integer = 1 To 12
            rect(row).X = StartSK
            rect1(row).X = rect(row).X

            ' Bars are spaced 22 pixels apart from -19, so month 1 is at y = 3 and month 12 at y =
            ' 245. The orange bar sits 8 pixels below the blue one.
            rect(row).Y = Convert.ToInt32(MarginStep + Margin * row)
            rect1(row).Y = rect(row).Y + WidthPageText
            ' With a scale of 50 and a cell value of 150, the bar is 75 pixels wide.
            ' Convert.ToInt32 rounds half to even, so 12.5 gives 12.
            WidthPageSection = Convert.ToInt32(CDec(DataGridViewFi.Item(1, row - 1).Value) * k)
            WidthPage = Convert.ToInt32(CDec(DataGridViewFi.Item(2, row - 1).Value) * k)
            rect(row).Width = WidthPageSection
            rect1(row).Width = WidthPage
            rect(row).Height = WidthPageText
            rect1(row).Height = rect(row).Height

            g.DrawRectangle(Pens.Blue, rect(row))
            g.DrawRectangle(Pens.Orange, rect1(row))

        Next

    End Sub


End Class

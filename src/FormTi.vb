' Offers a table of thirteen building uses, each with an indoor heating temperature, daily heating
' hours and weekly heating days, so one row can be copied into the FormL1 inputs. On load, the
' arrays are filled first, then written into the grid rows, and then the column headers are
' labelled in the current language. A row click stores the 1-based case number. SubTransfer reads
' that case from the arrays, recomputes the heating degree-days, updates FormL1 and closes the
' form.
Imports EvdaRen.JezikNamespace.ModuleJezik

Public Class FormTi

    ''' <summary>
    ''' These parallel arrays are sized 0 to 20, but only indices 1 to 13 are filled. Index 0 and
    ''' indices 14 to 20 keep their defaults: Nothing for String and 0 for Decimal.
    ''' </summary>
    Public CgNamena(20) As String
    Public CgGrejanjeTi(20) As Decimal
    Public CgSatiGrejanjaDnevno(20) As Decimal
    Public CgDanaGrejanjaNedeljno(20) As Decimal

    Public CgCaseSelected As Integer = 1 '1 to 13; the first row, shown selected, until another is clicked

    Private Sub FormTi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIParent1
        Me.Top = 0
        Me.Left = FormL1.Width
        ' Fifteen rows leave two blank rows below the thirteen cases. Grid row i-1 holds case i.
        DataGridView1.RowCount = 15
        ' The arrays must be filled before the grid is populated, or the grid would show empty and
        ' zero values.
        SubWriteCgTiMatrix()
        SubGrid1PopulateCg()
        SubJezik()
    End Sub


    Public Sub SubJezik()
        DataGridView1.Columns("ColumnNamena").HeaderText = Namena(FormIntro.Jezik)
        DataGridView1.Columns("ColumnGrejanjeTi").HeaderText = Grejanje(FormIntro.Jezik) & "  Ti [C]"
        DataGridView1.Columns("ColumnSatiGrejanjaDnevno").HeaderText = CasovaGrejanjaDnevno(FormIntro.Jezik) & "  [h]"
        DataGridView1.Columns("ColumnDanaGrejanjaNedeljno").HeaderText = DanaGrejanjaSedmicno(FormIntro.Jezik) & "  [-]"
    End Sub


    Public Sub SubWriteCgTiMatrix()
        Dim i As Integer = 1
        ' Names are taken in the language set when this runs. SubJezik relabels only the headers,
        ' so after a language change the rows need this call and SubGrid1PopulateCg again.
        CgNamena(i) = PorodicneKuce(FormIntro.Jezik)
        CgGrejanjeTi(i) = 19
        CgSatiGrejanjaDnevno(i) = 16
        CgDanaGrejanjaNedeljno(i) = 7
        i = 2
        CgNamena(i) = StambeneZgrade(FormIntro.Jezik)
        CgGrejanjeTi(i) = 19
        CgSatiGrejanjaDnevno(i) = 16
        CgDanaGrejanjaNedeljno(i) = 7
        i = 3
        CgNamena(i) = DjecijiVrtici(FormIntro.Jezik)
        CgGrejanjeTi(i) = 20
        CgSatiGrejanjaDnevno(i) = 12
        CgDanaGrejanjaNedeljno(i) = 5
        i = 4
        CgNamena(i) = PoslovneZgrade(FormIntro.Jezik)
        CgGrejanjeTi(i) = 19
        CgSatiGrejanjaDnevno(i) = 12
        CgDanaGrejanjaNedeljno(i) = 5
        i = 5
        CgNamena(i) = Skole(FormIntro.Jezik)
        CgGrejanjeTi(i) = 19
        CgSatiGrejanjaDnevno(i) = 16
        CgDanaGrejanjaNedeljno(i) = 5
        i = 6
        CgNamena(i) = Univerziteti(FormIntro.Jezik)
        CgGrejanjeTi(i) = 19
        CgSatiGrejanjaDnevno(i) = 13
        CgDanaGrejanjaNedeljno(i) = 6
        i = 7
        CgNamena(i) = Bolnice(FormIntro.Jezik)
        CgGrejanjeTi(i) = 21
        CgSatiGrejanjaDnevno(i) = 24
        CgDanaGrejanjaNedeljno(i) = 7
        i = 8
        CgNamena(i) = Hoteli(FormIntro.Jezik)
        CgGrejanjeTi(i) = 20
        CgSatiGrejanjaDnevno(i) = 16
        CgDanaGrejanjaNedeljno(i) = 7
        i = 9
        CgNamena(i) = RekreativniObjekti(FormIntro.Jezik)
        CgGrejanjeTi(i) = 19
        CgSatiGrejanjaDnevno(i) = 12
        CgDanaGrejanjaNedeljno(i) = 5
        i = 10
        CgNamena(i) = KomercijalniObjekti(FormIntro.Jezik)
        CgGrejanjeTi(i) = 20
        CgSatiGrejanjaDnevno(i) = 12
        CgDanaGrejanjaNedeljno(i) = 6
        i = 11
        CgNamena(i) = ObjektiKulture(FormIntro.Jezik)
        CgGrejanjeTi(i) = 20
        CgSatiGrejanjaDnevno(i) = 11
        CgDanaGrejanjaNedeljno(i) = 6
        i = 12
        CgNamena(i) = Skladista(FormIntro.Jezik)
        CgGrejanjeTi(i) = 15
        CgSatiGrejanjaDnevno(i) = 10
        CgDanaGrejanjaNedeljno(i) = 6
        i = 13
        CgNamena(i) = LakaIndustrija(FormIntro.Jezik)
        CgGrejanjeTi(i) = 18
        CgSatiGrejanjaDnevno(i) = 9
        CgDanaGrejanjaNedeljno(i) = 5
    End Sub

    Public Sub SubGrid1PopulateCg()
        ' The loop is 1-based over the arrays and 0-based over the grid rows.
        For i = 1 To 13
            DataGridView1.Item("ColumnNamena", i - 1).Value = CgNamena(i)
            DataGridView1.Item("ColumnGrejanjeTi", i - 1).Value = CgGrejanjeTi(i)
            DataGridView1.Item("ColumnSatiGrejanjaDnevno", i - 1).Value = CgSatiGrejanjaDnevno(i)
            DataGridView1.Item("ColumnDanaGrejanjaNedeljno", i - 1).Value = CgDanaGrejanjaNedeljno(i)
        Next
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_CellMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        ' A column-header click (RowIndex -1) and the empty rows past the thirteenth keep the selection.
        If e.RowIndex < 0 Or e.RowIndex > 12 Then Exit Sub
        ' Clicking the third row (RowIndex 2) selects case 3, which gives Ti 20, 12 hours and 5
        ' days.
        CgCaseSelected = e.RowIndex + 1
        LabelIndex.Text = CgCaseSelected
    End Sub


    ''' <summary>
    ''' If no row was clicked, the first entry is copied.
    ''' </summary>
    Public Sub SubTransfer()
        ' The values are read from the arrays, not from the grid cells, so editing a cell does not
        ' change what is transferred.
        MDIParent1.PodaciAll.PodaciL1.TProjektnaUnutrasnja = CgGrejanjeTi(CgCaseSelected)
        ' Degree-days are (indoor temperature minus the heating-period average) times the heating
        ' days. For example, with Ti 19, an average of 5 and 180 days, this gives 14 * 180 = 2520.
        MDIParent1.PodaciAll.PodaciL1.BrojStepenDanaGrejanja = (MDIParent1.PodaciAll.PodaciL1.TProjektnaUnutrasnja - MDIParent1.PodaciAll.PodaciL1.TprosecnaGrejnogPerioda) * MDIParent1.PodaciAll.PodaciL1.BrojDanaGrejanja
        ' Refreshing makes the property grid show the new temperature and degree-day values.
        FormL1.PropertyGrid1.Refresh()
        ' The Decimal values are set as combo box text, so they reach FormL1 as strings.
        FormL1.ComboBoxBrojSatiGrejanjaDnevno.Text = CgSatiGrejanjaDnevno(CgCaseSelected) 'ovakvi problemi sa celijama se uvek delaju ovako
        FormL1.ComboBoxBrojaDanaGrejanjaNedeljno.Text = CgDanaGrejanjaNedeljno(CgCaseSelected)
        Me.Close()
    End Sub


    Private Sub ButtonTransfer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTransfer.Click
        SubTransfer()
    End Sub

End Class

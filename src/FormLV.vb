Option Strict Off
Option Explicit On

''' <summary>
''' Linear thermal bridges (EN ISO 14683). One bridge per grid row; the data is
''' MDIParent1.PodaciNew.PodaciLinijskeVeze, indexed by SelRow (1-based), while the grid row is
''' SelRow - 1. The saved copy of the bridges is MDIParent1.PodaciAll.PodaciLV (ClassLV, bounds
''' 0..50): SubWriteCodeLV writes it and SubReadCodeLV reads it back after a project is opened.
''' </summary>
Partial Public Class FormLV
    Inherits System.Windows.Forms.Form

    ''' <summary>Selected bridge, 1..100. It indexes the PodaciLinijskeVeze arrays.</summary>
    Public SelRow As Integer = 1

    ''' <summary>Length basis of Htb: 0 = L.e·ψ,e, 1 = L.oi·ψ,oi, 2 = L.i·ψ,i.</summary>
    Public MereUsv As Integer = 0

    ''' <summary>Σ L·ψ of all bridges for the MereUsv basis, in W/K. ClassE3 takes it as Htb (method 3).</summary>
    Public SumaLPsiUsv As Decimal = 0

    Const BrojVeza As Integer = 100

    ''' <summary>True while the form is being built; the radio buttons then do not recalculate.</summary>
    Private OnLoadBoolean As Boolean = True

    Public Sub New()
        InitializeComponent()
        ' The grid always has 100 rows, so other forms can read and write rows 0..99 before this
        ' form is shown.
        DataGridView1.RowCount = BrojVeza
        OnLoadBoolean = False
    End Sub

    Private Sub FormLV_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIParent1
        SubReadCodeLV()
    End Sub

    ''' <summary>
    ''' Fills the PodaciLinijskeVeze arrays from the saved MDIParent1.PodaciAll.PodaciLV (indices
    ''' 0..50; 51..100 are cleared), writes them to the grid and sums them. Called on load and after
    ''' a project is opened.
    ''' </summary>
    Public Sub SubReadCodeLV()
        Dim i As Integer
        If MDIParent1.PodaciAll.PodaciLV Is Nothing Then MDIParent1.PodaciAll.PodaciLV = New ClassLV
        Dim lv As ClassLV = MDIParent1.PodaciAll.PodaciLV
        With MDIParent1.PodaciNew.PodaciLinijskeVeze
            For i = 0 To BrojVeza
                If i <= UBound(lv.ID) Then
                    .ID(i) = lv.ID(i)
                    .ENcase(i) = lv.ENcase(i)
                    .Image1(i) = lv.Image1(i)
                    .Image2(i) = lv.Image2(i)
                    .IDSklop1(i) = lv.IDSklop1(i)
                    .IDSklop2(i) = lv.IDSklop2(i)
                    .Li(i) = lv.Li(i)
                    .Le(i) = lv.Le(i)
                    .Loi(i) = lv.Loi(i)
                    .PsiI(i) = lv.PsiI(i)
                    .PsiE(i) = lv.PsiE(i)
                    .PsiOI(i) = lv.PsiOI(i)
                    .L2d(i) = lv.L2d(i)
                Else
                    .ID(i) = Nothing
                    .ENcase(i) = Nothing
                    .Image1(i) = Nothing
                    .Image2(i) = Nothing
                    .IDSklop1(i) = Nothing
                    .IDSklop2(i) = Nothing
                    .Li(i) = 0
                    .Le(i) = 0
                    .Loi(i) = 0
                    .PsiI(i) = 0
                    .PsiE(i) = 0
                    .PsiOI(i) = 0
                    .L2d(i) = 0
                End If
            Next
        End With
        For i = 1 To BrojVeza
            SubWriteRow(i)
        Next
        PropertyGridLV.SelectedObject = MDIParent1.PodaciNew.PodaciLinijskeVeze
        SubCalcSuma()
    End Sub

    ''' <summary>
    ''' Copies the bridges into the saved container MDIParent1.PodaciAll.PodaciLV. Only indices
    ''' 0..50 fit there (ClassLV), so bridges 51..100 are not saved with the project.
    ''' </summary>
    Public Sub SubWriteCodeLV()
        Dim i As Integer
        If MDIParent1.PodaciAll.PodaciLV Is Nothing Then MDIParent1.PodaciAll.PodaciLV = New ClassLV
        Dim lv As ClassLV = MDIParent1.PodaciAll.PodaciLV
        With MDIParent1.PodaciNew.PodaciLinijskeVeze
            For i = 0 To UBound(lv.ID)
                lv.ID(i) = .ID(i)
                lv.ENcase(i) = .ENcase(i)
                lv.Image1(i) = .Image1(i)
                lv.Image2(i) = .Image2(i)
                lv.IDSklop1(i) = .IDSklop1(i)
                lv.IDSklop2(i) = .IDSklop2(i)
                lv.Li(i) = .Li(i)
                lv.Le(i) = .Le(i)
                lv.Loi(i) = .Loi(i)
                lv.PsiI(i) = .PsiI(i)
                lv.PsiE(i) = .PsiE(i)
                lv.PsiOI(i) = .PsiOI(i)
                lv.L2d(i) = .L2d(i)
            Next
        End With
    End Sub

    ''' <summary>Writes bridge i (1-based) into grid row i - 1.</summary>
    Private Sub SubWriteRow(ByVal i As Integer)
        With MDIParent1.PodaciNew.PodaciLinijskeVeze
            DataGridView1("ColumnID", i - 1).Value = .ID(i)
            DataGridView1("ColumnENcase", i - 1).Value = .ENcase(i)
            DataGridView1("ColumnImage1", i - 1).Value = .Image1(i)
            DataGridView1("ColumnImage2", i - 1).Value = .Image2(i)
            DataGridView1("ColumnIDsklop1", i - 1).Value = .IDSklop1(i)
            DataGridView1("ColumnIDsklop2", i - 1).Value = .IDSklop2(i)
            DataGridView1("ColumnLi", i - 1).Value = .Li(i)
            DataGridView1("ColumnLe", i - 1).Value = .Le(i)
            DataGridView1("ColumnLoi", i - 1).Value = .Loi(i)
            DataGridView1("ColumnPsiI", i - 1).Value = .PsiI(i)
            DataGridView1("ColumnPsiE", i - 1).Value = .PsiE(i)
            DataGridView1("ColumnPsiOI", i - 1).Value = .PsiOI(i)
            DataGridView1("ColumnL2D", i - 1).Value = .L2d(i)
        End With
    End Sub

    ''' <summary>
    ''' Products L·ψ of every bridge into the grid and their sum for the MereUsv basis into
    ''' SumaLPsiUsv. Example: L.e 10 m, ψ,e 0.1 W/mK and L.e 5 m, ψ,e 0.2 W/mK give 2.0 W/K.
    ''' </summary>
    Private Sub SubCalcSuma()
        Dim i As Integer
        Dim LePsiE, LoiPsiOI, LiPsiI As Decimal
        Dim Suma As Decimal = 0
        With MDIParent1.PodaciNew.PodaciLinijskeVeze
            For i = 1 To BrojVeza
                LePsiE = .Le(i) * .PsiE(i)
                LoiPsiOI = .Loi(i) * .PsiOI(i)
                LiPsiI = .Li(i) * .PsiI(i)
                DataGridView1("ColumnLe_PsiE", i - 1).Value = LePsiE
                DataGridView1("ColumnLoi_PsiOI", i - 1).Value = LoiPsiOI
                DataGridView1("ColumnLi_psiI", i - 1).Value = LiPsiI
                Select Case MereUsv
                    Case 0
                        Suma = Suma + LePsiE
                    Case 1
                        Suma = Suma + LoiPsiOI
                    Case 2
                        Suma = Suma + LiPsiI
                End Select
            Next
        End With
        SumaLPsiUsv = Suma
        LabelSumaLPsiUsv.Text = "Σ L·ψ = Htb = " & Format(SumaLPsiUsv, "0.000") & " W/K"
    End Sub

    ''' <summary>
    ''' Sums the bridges. When Htb is taken from this form (NacinObracunaLinijskihGubitaka 3) and
    ''' the sum differs from the Htb FormE5 holds, transmission and the energy need are recomputed,
    ''' so the new Htb reaches Ht and the energy.
    ''' </summary>
    Public Sub SubCalc()
        SubCalcSuma()
        If MDIParent1.PodaciAll.PodaciE3.NacinObracunaLinijskihGubitaka = 3 AndAlso FormE5.Htb <> SumaLPsiUsv Then
            MDIParent1.PodaciAll.PodaciE3.SubTransmisija()
            SubCalcEnergijaAll()
        End If
    End Sub

    ''' <summary>
    ''' Shows bridge i: row, label, property grid and its EN ISO 14683 picture in FormPic. An i
    ''' outside 1..100 (FormE5 passes 0) keeps the current SelRow.
    ''' </summary>
    Public Sub SubSelectLV(ByVal i As Integer)
        If i >= 1 And i <= BrojVeza Then SelRow = i
        DataGridView1.Rows(SelRow - 1).Selected = True
        LabelSelRow.Text = CStr(SelRow)
        FormPic.ButtonTransfer.Text = "Transfer to num." & CStr(SelRow)
        FormPic.PictureBox1.Image = FunLoadENslike(MDIParent1.PodaciNew.PodaciLinijskeVeze.ENcase(SelRow))
        PropertyGridLV.Refresh()
    End Sub

    ''' <summary>
    ''' An assembly got a new ID: every bridge joined to oldID now refers to newID. An empty oldID
    ''' refers to no assembly, so nothing is replaced.
    ''' </summary>
    Public Sub SubReplaceSklopID(ByVal oldID As String, ByVal newID As String)
        Dim i As Integer
        If oldID = "" Then Exit Sub
        With MDIParent1.PodaciNew.PodaciLinijskeVeze
            For i = 1 To BrojVeza
                If .IDSklop1(i) = oldID Then
                    .IDSklop1(i) = newID
                    DataGridView1("ColumnIDsklop1", i - 1).Value = newID
                End If
                If .IDSklop2(i) = oldID Then
                    .IDSklop2(i) = newID
                    DataGridView1("ColumnIDsklop2", i - 1).Value = newID
                End If
            Next
        End With
        PropertyGridLV.Refresh()
    End Sub

    ''' <summary>
    ''' The EN ISO 14683 picture of a case (B1..B4, C1..C8, F1..F8, GF1..GF16, IW1..IW6, P1..P4,
    ''' R1..R12, W1..W18) from the resources. An empty or unknown case gives a blank image.
    ''' </summary>
    Public Function FunLoadENslike(ByVal ENcase As String) As Image
        Dim slika As Image = Nothing
        If ENcase <> "" Then
            slika = TryCast(My.Resources.ResourceManager.GetObject(ENcase, My.Resources.Culture), Image)
        End If
        If slika Is Nothing Then slika = New Bitmap(80, 80)
        Return slika
    End Function

    Private Sub DataGridView1_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEnter
        SelRow = e.RowIndex + 1
        LabelSelRow.Text = CStr(SelRow)
        FormPic.ButtonTransfer.Text = "Transfer to num." & CStr(SelRow)
        FormPic.PictureBox1.Image = FunLoadENslike(MDIParent1.PodaciNew.PodaciLinijskeVeze.ENcase(SelRow))
        PropertyGridLV.Refresh()
    End Sub

    ''' <summary>
    ''' A value typed into the grid goes into the bridge data: ID, images and lengths through the
    ''' PodaciLinijskeVeze properties (which also recalculate), ψ and L2D straight into the arrays.
    ''' </summary>
    Private Sub DataGridView1_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        Dim Tekst As String = CStr(DataGridView1(e.ColumnIndex, e.RowIndex).Value)
        SelRow = e.RowIndex + 1
        With MDIParent1.PodaciNew.PodaciLinijskeVeze
            Select Case DataGridView1.Columns(e.ColumnIndex).Name
                Case "ColumnID"
                    .PropIDVeze = Tekst
                Case "ColumnImage1"
                    .PropImage1 = Tekst
                Case "ColumnImage2"
                    .PropImage2 = Tekst
                Case "ColumnLi"
                    SubConvertStringToDecimal(Tekst)
                    .PropLi = ReturnDecimal
                Case "ColumnLe"
                    SubConvertStringToDecimal(Tekst)
                    .PropLe = ReturnDecimal
                Case "ColumnLoi"
                    SubConvertStringToDecimal(Tekst)
                    .PropLoi = ReturnDecimal
                Case "ColumnPsiI", "ColumnPsiE", "ColumnPsiOI", "ColumnL2D"
                    SubConvertStringToDecimal(Tekst)
                    Select Case DataGridView1.Columns(e.ColumnIndex).Name
                        Case "ColumnPsiI"
                            .PsiI(SelRow) = ReturnDecimal
                        Case "ColumnPsiE"
                            .PsiE(SelRow) = ReturnDecimal
                        Case "ColumnPsiOI"
                            .PsiOI(SelRow) = ReturnDecimal
                        Case "ColumnL2D"
                            .L2d(SelRow) = ReturnDecimal
                    End Select
                    DataGridView1(e.ColumnIndex, e.RowIndex).Value = ReturnDecimal
                    Me.Cursor = Cursors.WaitCursor
                    SubWriteCodeLV()
                    SubCalc()
                    FormE5.SubSelectLV(FormE5.SelectedSklopTip, FormE5.SelectedSklopNum)
                    Me.Cursor = Cursors.Arrow
            End Select
        End With
        PropertyGridLV.Refresh()
    End Sub

    Private Sub RadioButtonMere_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles RadioButtonLe.CheckedChanged, RadioButtonLoi.CheckedChanged, RadioButtonLi.CheckedChanged
        If OnLoadBoolean Or sender.Checked = False Then Exit Sub
        If RadioButtonLe.Checked Then MereUsv = 0
        If RadioButtonLoi.Checked Then MereUsv = 1
        If RadioButtonLi.Checked Then MereUsv = 2
        SubCalc()
        FormE5.SubSelectLV(FormE5.SelectedSklopTip, FormE5.SelectedSklopNum)
    End Sub

    ''' <summary>
    ''' Opens FormListaSklopova with every assembly ID of the project; its OK writes the chosen ID
    ''' as assembly 1 or 2 (SklopNum) of the selected bridge.
    ''' </summary>
    Private Sub ButtonSklop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSklop1.Click, ButtonSklop2.Click
        Dim tip, num, red As Integer
        If sender Is ButtonSklop1 Then FormListaSklopova.SklopNum = 1 Else FormListaSklopova.SklopNum = 2
        FormListaSklopova.DataGridViewSklopovi.RowCount = 200
        For red = 0 To 199
            FormListaSklopova.DataGridViewSklopovi("ColumnSklopID", red).Value = ""
        Next
        red = 0
        For tip = 1 To UBound(MDIParent1.PodaciAll.PodaciE3.IDMatrix, 1)
            For num = 1 To UBound(MDIParent1.PodaciAll.PodaciE3.IDMatrix, 2)
                If MDIParent1.PodaciAll.PodaciE3.IDMatrix(tip, num) <> "" And red < 200 Then
                    FormListaSklopova.DataGridViewSklopovi("ColumnSklopID", red).Value = MDIParent1.PodaciAll.PodaciE3.IDMatrix(tip, num)
                    red = red + 1
                End If
            Next
        Next
        FormListaSklopova.Show()
        FormListaSklopova.BringToFront()
    End Sub

End Class

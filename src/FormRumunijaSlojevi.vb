''' <summary>
''' A Windows form that lists the layers of the construction selected in the shared data
''' (TipKonstrukcije, SelRow) in a 15-row grid and computes its thermal resistance and
''' transmittance. On load it reads the limit Umax, the surface resistances Rsi/Rse, the
''' linear-bridge sum and the area from PodaciE3 matrices. It then derives each layer's resistance,
''' sums them in SubCalcR, adds the tie correction ΔUf and Σ(ψ*l)/A in SubCalcUprim, and writes a
''' text report in SubPopulateRTB. The public Decimal fields carry results between these steps, so
''' SubCalcR must run before SubCalcUprim, and SubCalcUprim before SubPopulateRTB. Edits are encoded
''' back into string matrices at the same (type, row) position by SubWriteCode4, SubUpdate and
''' SubWriteData.
''' </summary>
Public Class FormRumunijaSlojevi
    ''' <summary>
    ''' Zero-based grid row index, even though it starts at 1. Labels and SlojBroj show it plus one.
    ''' </summary>
    Public SlojSelected As Integer = 1
    ''' <summary>
    ''' R values are in m²K/W and U values in W/m²K. They are not reset between runs, so each 1/x
    ''' guarded by "&gt; 0" keeps its previous value when the divisor is zero.
    ''' </summary>
    Public Rsi, Rse, Rmin, Rbasic, Rcor, Rprim, Umax, Ubasic, DeltaUf, Ucor, Uprim As Decimal
    ''' <summary>
    ''' Encoded linear-bridge grid read from RumunijaCodeLinMatrix. SubPsi decodes it into
    ''' FormRumunijaLin.
    ''' </summary>
    Public CodeRumunijaLin As String
    ''' <summary>
    ''' SumaPsiL is in W/K and SumaA in m². SumaA is the divisor for the ψ term, so a zero area
    ''' drops that term from U'.
    ''' </summary>
    Public SumaPsiL, SumaA As Decimal
    ''' <summary>
    ''' Tie code filled by SubReadCodeSpone, parsed by SubRumunijaSpone and stored back by
    ''' SubWriteCodeSpone.
    ''' </summary>
    Public CodeRumunijaSpone As String

    ''' <summary>
    ''' Closing this form also closes its helper windows. The sketch window is closed only when
    ''' MDIParent1 reports it as shown.
    ''' </summary>
    Private Sub FormRumunijaSlojevi_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        FormProp.Close()
        FormSpone.Close()
        If MDIParent1.PicSklopShow Then FormPicSklop.Close()
    End Sub

    Private Sub FormRumunijaSlojevi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The parent is set before sizing because SubSize measures against MDIParent1.
        Me.MdiParent = MDIParent1
        SubSize()
        SubLoadData()
    End Sub

    ''' <summary>
    ''' Fixes the top at 250 px and moves the form right by the navigator's width when the navigator
    ''' is visible. The height fills the rest of the parent minus its dY offset.
    ''' </summary>
    Public Sub SubSize()
        Dim dX As Integer
        Dim Top = 250

        If FormNavigatorNew.Visible Then dX = FormNavigatorNew.Width
        Me.Top = Top
        Me.Left = dX
        Me.Height = MDIParent1.Height - MDIParent1.dY - Top
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.SizableToolWindow
    End Sub 'SubSize

    Public Sub SubLoadData()
        Dim J, I, iBroj, SponePozicija As Integer
        Dim Dsloj, LaSloj, Udeo As Decimal
        Dim Tip As Integer
        Dim IDSklopa As String
        ' Runs first so that Umax is set before SubCalcUprim colours the labels and SubPopulateRTB
        ' compares against it.
        SubKonstrukcija()
        Tip = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        SponePozicija = MDIParent1.PodaciAll.PodaciE3.SelRow
        ' Setting RowCount keeps any existing rows and only adds or removes rows to reach 15. The
        ' loop then renumbers them 1 to 15.
        Me.DataGridView1.RowCount = 15
        For I = 0 To 14
            DataGridView1("ColumnNum", I).Value = I + 1
        Next
        ' Per-layer resistance is thickness × 0.01 / conductivity. For example, D = 25 and La =
        ' 0.5 give 25 × 0.01 / 0.5 = 0.500.
        For I = 0 To DataGridView1.RowCount - 1
            Dsloj = DataGridView1("ColumnD", I).Value
            LaSloj = Val(DataGridView1("ColumnLa", I).Value)
            ' Val returns 0 for empty or non-numeric text, so such rows get zero resistance
            ' instead of a division error.
            If LaSloj > 0 Then
                Udeo = Dsloj * 0.01 / LaSloj
            Else
                Udeo = 0
            End If
            DataGridView1("ColumnRbasic", I).Value = Format(Udeo, "0.000")
            ' The correction factor is reset to 1 and the corrected columns are copied from the
            ' basic ones. Any earlier correction in the grid is therefore overwritten on load.
            DataGridView1("ColumnKorekcija", I).Value = 1
            DataGridView1("ColumnLaKor", I).Value = Format(LaSloj, "0.000")
            DataGridView1("ColumnRkor", I).Value = Format(Udeo, "0.000")
        Next
        ' Rsi and Rse must be loaded before SubCalcR, because it adds them to both resistance
        ' sums.
        Rsi = MDIParent1.PodaciAll.PodaciE3.RsiMatrix(Tip, SponePozicija)
        Rse = MDIParent1.PodaciAll.PodaciE3.RseMatrix(Tip, SponePozicija)
        LabelRsi.Text = "Rsi = " & Rsi & " m" & ChrW(178) & "K/W"
        LabelRse.Text = "Rse = " & Rse & " m" & ChrW(178) & "K/W"
        DataGridView1.Columns("ColumnOpis").HeaderText = JezikNamespace.ModuleJezik.Opis(FormIntro.Jezik)
        SubCalcR()

        ' The bridge code, Σ(ψ*l) and area are read after SubCalcR but before SubCalcUprim, which
        ' needs SumaPsiL and SumaA.
        CodeRumunijaLin = MDIParent1.PodaciAll.PodaciE3.RumunijaCodeLinMatrix(Tip, SponePozicija)
        SumaPsiL = MDIParent1.PodaciAll.PodaciE3.RumunijaSumaPsiLMatrix(Tip, SponePozicija)
        LabelSumaPsiL.Text = "Σ(ψ*l)=" & SumaPsiL & " W/K"

        SumaA = MDIParent1.PodaciAll.PodaciE3.AMatrix(Tip, SponePozicija)

        SubCalcUprim()

        SubPopulateRTB()
    End Sub 'SubLoadData

    ''' <summary>
    ''' Cuts the grid down to the first row whose thickness cell is empty, starting the check at
    ''' index 1. Row 0 is never tested, so at least one row always stays. Example: rows 0–3 filled
    ''' and row 4 empty gives RowCount = 4.
    ''' </summary>
    Public Sub SubBrojRedova()
        Dim Str As String = ""
        Dim j As Integer
        For j = 1 To Me.DataGridView1.RowCount - 1
            Str = DataGridView1("ColumnD", j).Value
            If Str = "" Then
                DataGridView1.RowCount = j
                Exit Sub
            End If
        Next j
    End Sub 'SubBrojRedova

    ''' <summary>
    ''' U' = Uc + ΔUf + Σ(ψ*l)/A. Example: Uc 0.400, ΔUf 0.010, Σ(ψ*l) 2 and A 20 give 0.510, and R'
    ''' = 1/0.510 = 1.961. Ucor comes from SubCalcR and DeltaUf from SubRumunijaSpone, so both must
    ''' be current first.
    ''' </summary>
    Public Sub SubCalcUprim()
        If SumaA > 0 Then
            Uprim = Ucor + DeltaUf + SumaPsiL / SumaA
        End If
        LabelUprim.Text = "U' = " & Format(Uprim, "0.000") & " W/m" & ChrW(178) & "K"

        If Uprim > 0 Then
            Rprim = 1 / Uprim
        End If
        LabelRprim.Text = "R' = " & Format(Rprim, "0.000") & " m" & ChrW(178) & "K/W"

        Dim Color As Color
        ' The labels turn red only when U' is strictly above Umax. This matches the pass test in
        ' SubPopulateRTB, where equality passes.
        If Uprim > Umax Then
            Color = Drawing.Color.Red
        Else
            Color = Drawing.Color.Black
        End If
        LabelUprim.ForeColor = Color
        LabelRprim.ForeColor = Color
    End Sub 'SubCalcUprim

    ''' <summary>
    ''' Sums the already-formatted text of the per-layer columns through Val, so each layer is
    ''' rounded to three decimals before summing. Example: layers 0.500 and 1.200 with Rsi 0.13 and
    ''' Rse 0.04 give R = 1.870 and Ub = 0.535.
    ''' </summary>
    Public Sub SubCalcR()
        Dim SumRbasic, SumRcor As Decimal
        Dim i As Integer
        For i = 0 To DataGridView1.RowCount - 1
            SumRbasic = SumRbasic + Val(DataGridView1("ColumnRbasic", i).Value)
            SumRcor = SumRcor + Val(DataGridView1("ColumnRkor", i).Value)
        Next
        Rbasic = SumRbasic + Rsi + Rse
        LabelR.Text = "R = " & Format(Rbasic, "0.000") & " m" & ChrW(178) & "K/W"
        Rcor = SumRcor + Rsi + Rse
        LabelRcor.Text = "Rc = " & Format(Rcor, "0.000") & " m" & ChrW(178) & "K/W"

        If Rbasic > 0 Then
            Ubasic = 1 / Rbasic
        End If
        LabelUbasic.Text = "Ub = " & Format(Ubasic, "0.000") & " W/m" & ChrW(178) & "K"

        If Rcor > 0 Then
            Ucor = 1 / Rcor
        End If
        LabelUcor.Text = "Uc = " & Format(Ucor, "0.000") & " W/m" & ChrW(178) & "K"

    End Sub 'SubCalcR

    ''' <summary>
    ''' Loads the stored layer code for the current construction. When a code exists, it shows the
    ''' editing controls, decodes the code into the grid and recalculates. When the code is empty,
    ''' it hides the grid, tabs, OK button and group box. DeltaUf is not recalculated here; it keeps
    ''' its last value.
    ''' </summary>
    Public Sub SubReadCode()
        Dim Tip As Integer '1-opeka1 2-opeka2 3-lak 4-sendvic5-sendvic6
        Dim SponePozicija As Integer
        Dim Grid As Object
        Dim Code5 As String
        Tip = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        SponePozicija = MDIParent1.PodaciAll.PodaciE3.SelRow
        Code5 = MDIParent1.PodaciAll.PodaciE3.Rezerva5StringMatrix(Tip, SponePozicija)
        Grid = DataGridView1
        If Code5 <> "" Then
            Grid.visible = True
            TabControl1.Visible = True
            ButtonOK.Visible = True
            GroupBox1.Visible = True
            SubReadGridCode5(2, Code5, Grid, True, 15, 0)
            SubCalcR()
            SubCalcUprim()
            SubPopulateRTB()
        Else
            Grid.Visible = False
            TabControl1.Visible = False
            ButtonOK.Visible = False
            GroupBox1.Visible = False

        End If
    End Sub 'SubReadCode

    Private Sub ButtonReadCode5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReadCode5.Click
        SubReadCode()
    End Sub

    ''' <summary>
    ''' Shows the construction ID and type label, then loads the allowed maximum U. Rmin = 1/Umax is
    ''' set only for a positive Umax; otherwise Rmin keeps its previous value.
    ''' </summary>
    Public Sub SubKonstrukcija()
        Dim Tip As Integer '1-opeka1 2-opeka2 3-lak 4-sendvic5-sendvic6
        Dim SifraSklopa, Pozicija As Integer
        Dim IDSklopa, LabelText As String
        Tip = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        Pozicija = MDIParent1.PodaciAll.PodaciE3.SelRow
        IDSklopa = MDIParent1.PodaciAll.PodaciE3.IDMatrix(Tip, Pozicija)
        LabelText = TipSklopaMatrix(Tip, ModuleM1.Jezik)
        LabelKonstrukcija.Text = IDSklopa & " - " & LabelText

        Umax = MDIParent1.PodaciAll.PodaciE3.UmaxMatrix(Tip, Pozicija)
        LabelUmax.Text = "Umax = " & Format(Umax, "0.000") & " W/m" & ChrW(178) & "K"
        If Umax > 0 Then
            Rmin = 1 / Umax
        Else
        End If
        LabelRmin.Text = "Rmin = " & Format(Rmin, "0.000") & " m" & ChrW(178) & "K/W"
    End Sub 'SubKonstrukcija

    Private Sub ButtonProp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonProp.Click
        SubLayerProperties()
    End Sub

    ''' <summary>
    ''' Shows the layer property window and positions it relative to this form by passing this
    ''' form's name.
    ''' </summary>
    Public Sub SubLayerProperties()
        FormProp.Show()
        FormProp.SubPosition(Me.Name)
        FormProp.BringToFront()
    End Sub

    ''' <summary>
    ''' Layout 1 puts the form under FormRumunijaListaSklopova at FormL1's width. Layout 2 puts it
    ''' at the top, right of FormL1, leaving 270 px (250 + 20) at the right edge. Any other value
    ''' leaves x, w and y at zero, so the width becomes 0.
    ''' </summary>
    Public Sub SubPosition(ByVal i As Integer)
        Dim dX As Integer
        If FormNavigatorNew.Visible Then dX = FormNavigatorNew.Width
        Dim x, w, y As Integer
        Select Case i
            Case Is = 1
                x = 0
                w = FormL1.Width
                y = FormRumunijaListaSklopova.Height
            Case Is = 2
                x = FormL1.Width
                w = MDIParent1.Width - dX - FormL1.Width - 250 - 20
                y = 0
        End Select

        Me.Top = y
        Me.Left = dX + x
        Me.Height = MDIParent1.Height - 110 - y
        Me.Width = w
    End Sub 'SubPosition

    ''' <summary>
    ''' Shows a wait cursor while the structure list looks up the layers, then applies layout 1.
    ''' </summary>
    Public Sub SubStructureDetails()
        Me.Cursor = Cursors.WaitCursor
        FormRumunijaListaSklopova.SubFindSlojevi()
        SubPosition(1)
        Me.Cursor = Cursors.Arrow
    End Sub 'SubStructureDetails

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Excludes the header row (index −1). The new selection is then copied to ModuleSloj and
        ' the materials combo box, which must hold an item at this index.
        If e.RowIndex >= 0 And e.RowIndex < DataGridView1.RowCount Then
            SlojSelected = e.RowIndex
            ModuleSloj.SlojSelected = SlojSelected
            LabelSlojSelected.Text = "Selected Layer num. " & SlojSelected + 1
            FormM1.ComboBoxSloj.SelectedIndex = SlojSelected
            ' Layer data is loaded into the shared property object before the property window is
            ' shown, so it opens with this row's values.
            SubReadSlojProp(e.RowIndex)
            SubLayerProperties()
        End If
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub 'DataGridView1_CellContentClick

    ''' <summary>
    ''' Copies one grid row into the module-level Sloj* variables and into PodaciSloj for the
    ''' property grid. SlojBroj is taken from SlojSelected rather than red; the two match when
    ''' called from CellClick.
    ''' </summary>
    Public Sub SubReadSlojProp(ByVal red As Integer)
        Dim DrawMatInt As Integer
        'da se ispuni podacima u propgrid
        'redna broj sloja je indeks grida
        'ovo se poziva iz clicka farm rumunija slojevi i clicka sa navigatora
        SlojBroj = SlojSelected + 1
        MDIParent1.PodaciNew.PodaciSloj.SlojBroj = SlojBroj
        SlojDebljina = DataGridView1("ColumnD", red).Value
        MDIParent1.PodaciNew.PodaciSloj.SlojDebljina = SlojDebljina
        SlojOpis = DataGridView1("ColumnOpis", red).Value
        MDIParent1.PodaciNew.PodaciSloj.SlojOpis = SlojOpis
        SlojRo = DataGridView1("ColumnRo", red).Value
        MDIParent1.PodaciNew.PodaciSloj.SlojRo = SlojRo
        SlojCe = DataGridView1("ColumnCe", red).Value
        MDIParent1.PodaciNew.PodaciSloj.SlojCe = SlojCe
        SlojMi = DataGridView1("ColumnMi", red).Value
        MDIParent1.PodaciNew.PodaciSloj.SlojMi = SlojMi
        SlojLa = DataGridView1("ColumnLa", red).Value
        MDIParent1.PodaciNew.PodaciSloj.SlojLa = SlojLa

        SlojKorekcija = Val(DataGridView1("ColumnKorekcija", red).Value)
        ' A missing or non-positive correction (Val gives 0 for empty text) is reset to 1. The
        ' corrected conductivity and resistance are then rebuilt from the basic values, using the
        ' same thickness × 0.01 / conductivity rule as the load.
        If SlojKorekcija <= 0 Then
            SlojKorekcija = 1
            DataGridView1("ColumnKorekcija", red).Value = SlojKorekcija
            SlojLaKor = SlojLa
            DataGridView1("ColumnLaKor", red).Value = Format(SlojLaKor, "0.000")
            If SlojLaKor > 0 Then
                SlojRc = SlojDebljina * 0.01 / SlojLaKor
            Else
                SlojRc = 0
            End If
            DataGridView1("ColumnRkor", red).Value = Format(SlojRc, "0.000")
        End If
        MDIParent1.PodaciNew.PodaciSloj.SlojKorekcija = SlojKorekcija
        ' Reads the corrected conductivity back from the cell, so it also picks up the value just
        ' written in the reset branch.
        SlojLaKor = Val(DataGridView1("ColumnLaKor", red).Value)
        MDIParent1.PodaciNew.PodaciSloj.SlojLaKor = SlojLaKor
        SlojDisplayMat = DataGridView1("ColumnDraw", red).Value
        ' Maps draw letters A/B/C to 0/1/2. Any other value leaves DrawMatInt at its default of 0,
        ' the same as "A".
        Select Case SlojDisplayMat
            Case Is = "A"
                DrawMatInt = 0
            Case Is = "B"
                DrawMatInt = 1
            Case Is = "C"
                DrawMatInt = 2
        End Select
        MDIParent1.PodaciNew.PodaciSloj.SlojDisplayMat = CStr(DrawMatInt)
        FormProp.PropertyGrid1.Refresh()
    End Sub 'SubReadSlojProp

    Private Sub ButtonWriteCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWriteCode.Click
        SubWriteCode4()
    End Sub

    ''' <summary>
    ''' Encodes every grid row into the shared MyGridCode, shows it, and stores it in
    ''' Rezerva5StringMatrix, which is the same slot SubReadCode decodes.
    ''' </summary>
    Public Sub SubWriteCode4()
        SubWriteGridCodeNew2(DataGridView1, 0, DataGridView1.RowCount - 1)
        TextBoxCode4.Text = MyGridCode
        Dim Tip As Integer '1-opeka1 2-opeka2 3-lak 4-sendvic5-sendvic6
        Dim Pozicija As Integer
        Tip = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        Pozicija = MDIParent1.PodaciAll.PodaciE3.SelRow
        MDIParent1.PodaciAll.PodaciE3.Rezerva5StringMatrix(Tip, Pozicija) = MyGridCode
        FormStructureProperties.PropertyGrid1.Refresh()
    End Sub 'SubWriteCode4

    ''' <summary>
    ''' Stores CodeRumunijaSpone as it currently stands. It does not rebuild the code;
    ''' SubRumunijaSpone asks PodaciKorekcijeSpone to do that.
    ''' </summary>
    Public Sub SubWriteCodeSpone()
        Dim Tip As Integer '1-opeka1 2-opeka2 3-lak 4-sendvic5-sendvic6
        Dim Pozicija As Integer
        Tip = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        Pozicija = MDIParent1.PodaciAll.PodaciE3.SelRow
        MDIParent1.PodaciAll.PodaciE3.RumunijaCodeSponeMatrix(Tip, Pozicija) = CodeRumunijaSpone
        FormStructureProperties.PropertyGrid1.Refresh()
    End Sub 'SubWriteCodeSpone

    Public Sub SubReadCodeSpone()
        Dim Tip As Integer '1-opeka1 2-opeka2 3-lak 4-sendvic5-sendvic6
        Dim Pozicija As Integer
        Tip = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        Pozicija = MDIParent1.PodaciAll.PodaciE3.SelRow
        CodeRumunijaSpone = MDIParent1.PodaciAll.PodaciE3.RumunijaCodeSponeMatrix(Tip, Pozicija)
    End Sub 'SubReadCodeSpone

    ''' <summary>
    ''' Uses the same storage as SubWriteCode4, but calls the encoder with a first argument of 1. It
    ''' also saves Ucor and Uprim as three-decimal text.
    ''' </summary>
    Public Sub SubWriteData()
        Dim Tip As Integer '1-opeka1 2-opeka2 3-lak 4-sendvic5-sendvic6
        Dim Pozicija As Integer
        Tip = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        Pozicija = MDIParent1.PodaciAll.PodaciE3.SelRow
        SubWriteGridCodeNew2(DataGridView1, 1, DataGridView1.RowCount - 1)
        TextBoxCode4.Text = MyGridCode
        MDIParent1.PodaciAll.PodaciE3.Rezerva5StringMatrix(Tip, Pozicija) = MyGridCode
        MDIParent1.PodaciAll.PodaciE3.RumunijaUcorMatrix(Tip, Pozicija) = Format(Ucor, "0.000")
        MDIParent1.PodaciAll.PodaciE3.RumunijaUprimMatrix(Tip, Pozicija) = Format(Uprim, "0.000")
    End Sub 'SubWriteData

    Private Sub ButtonUf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUf.Click
        SubSpone()
    End Sub


    ''' <summary>
    ''' The stored tie code must be read before SubRumunijaSpone, which parses CodeRumunijaSpone.
    ''' </summary>
    Public Sub SubSpone()
        FormSpone.Show()
        SubReadCodeSpone()
        SubRumunijaSpone()
        FormSpone.SubPosition()
        FormSpone.BringToFront()

    End Sub 'SubSpone

    Private Sub ButtonLin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLin.Click
        SubPsi()
    End Sub 'ButtonLin_Click

    ''' <summary>
    ''' Shows the linear-bridge form with the raw code. A non-empty code is decoded into that form's
    ''' grid and summed there. This form's SumaPsiL is not changed by this call.
    ''' </summary>
    Public Sub SubPsi()
        FormRumunijaLin.Show()
        FormRumunijaLin.BringToFront()

        FormRumunijaLin.TextBoxCode.Text = CodeRumunijaLin
        If CodeRumunijaLin <> "" Then
            SubReadGridCode6(Me.Name, 2, CodeRumunijaLin, FormRumunijaLin.DataGridView1, True, 2, 0) 'procitati proracune iz code
            FormRumunijaLin.SubSumaPsiL()
        End If


        FormRumunijaLinProp.Show()
        FormRumunijaLinProp.SubPosition()
        FormRumunijaLinProp.BringToFront()

    End Sub 'SubPsi

    ''' <summary>
    ''' Builds the calculation report as lines separated by carriage returns. The ratio and U'
    ''' breakdown lines appear only when the area is positive, so a zero area cannot cause a
    ''' division error.
    ''' </summary>
    Public Sub SubPopulateRTB()
        Dim Str As String
        Str = ""
        Str = Str & "Umax = " & Format(Umax, "0.000") & " W/m" & ChrW(178) & "K" & Chr(13)
        Str = Str & "Ub = " & Format(Ubasic, "0.000") & " W/m" & ChrW(178) & "K" & Chr(13)
        Str = Str & "Uc = " & Format(Ucor, "0.000") & " W/m" & ChrW(178) & "K" & Chr(13)
        Str = Str & ChrW(8710) & "Uf = " & Format(DeltaUf, "0.000") & " W/m" & ChrW(178) & "K" & Chr(13)
        Str = Str & ChrW(931) & "(" & ChrW(968) & "*l) = " & SumaPsiL & " W/K" & Chr(13)
        Str = Str & ChrW(931) & "A = " & SumaA & " m" & ChrW(178) & Chr(13)
        If SumaA > 0 Then
            Str = Str & "(" & ChrW(931) & "(" & ChrW(968) & "*l)/A) = " & Format(SumaPsiL / SumaA, "0.000") & " W/m" & ChrW(178) & "K" & Chr(13) & Chr(13)
            Str = Str & "U' = Uc + " & ChrW(8710) & "Uf + (" & ChrW(931) & "(" & ChrW(968) & "*l)/A) W/m" & ChrW(178) & "K" & Chr(13)
            Str = Str & "U' = " & Format(Ucor, "0.000") & " + " & Format(DeltaUf, "0.000") & " + " & Format(SumaPsiL / SumaA, "0.000") & " W/m" & ChrW(178) & "K" & Chr(13)
            Str = Str & "U' = " & Format(Uprim, "0.000") & " W/m" & ChrW(178) & "K" & Chr(13) & Chr(13)
        End If

        ' U' equal to Umax counts as a pass. The verdict text comes from the language tables for
        ' the current language.
        If Uprim <= Umax Then
            Str = Str & "U' <= Umax " & Chr(13)
            Str = Str & Format(Uprim, "0.000") & " <= " & Format(Umax, "0.000") & Chr(13)

            Str = Str & JezikNamespace.ZadovoljavaVelikaSlova(FormIntro.Jezik) & Chr(13)
        Else
            Str = Str & "U' > Umax " & Chr(13)
            Str = Str & Format(Uprim, "0.000") & " > " & Format(Umax, "0.000") & Chr(13)
            Str = Str & JezikNamespace.NeZadovoljavaVelikaSlova(FormIntro.Jezik) & Chr(13)
        End If
        Str = Str & ""
        RichTextBox1.Text = Str
    End Sub 'SubPopulateRTB

    Private Sub LabelSumaPsiL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelSumaPsiL.Click

    End Sub 'LabelSumaPsiL_Click

    Private Sub LabelRcor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelRcor.Click

    End Sub 'LabelRcor_Click

    ''' <summary>
    ''' Opens the materials window to the right of this form, at the width of FormS1. It records
    ''' this form's name as the source so the materials window knows where to send its choice.
    ''' </summary>
    Private Sub ButtonMaterijali_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMaterijali.Click
        FormM1.Show()
        Dim dX As Integer
        If FormNavigatorNew.Visible Then dX = FormNavigatorNew.Width
        FormM1.Left = dX + Me.Width
        FormM1.Width = FormS1.Width
        FormM1.BringToFront()
        FormM1.SourceForm = Me.Name
    End Sub 'ButtonMaterijali_Click

    ''' <summary>
    ''' Deletes the selected row by shifting every later row up one cell at a time, then dropping
    ''' the last row and renumbering. Example: with 5 rows and row 1 selected, rows 2–4 are copied
    ''' into 1–3 and RowCount becomes 4. Totals are then recalculated.
    ''' </summary>
    Public Sub SubDeleteSelected()
        Dim Br, i, rwCount, ColCount As Integer
        Dim I2, ColCount2 As Integer
        rwCount = DataGridView1.RowCount
        ' A lone row is never deleted. An index equal to the row count points past the last row,
        ' so the method exits.
        If rwCount <= 1 Then
            Exit Sub
        End If
        If SlojSelected = rwCount Then
            Exit Sub
        End If
        If SlojSelected = 0 And DataGridView1.Columns.Count < 1 Then
            Exit Sub
        End If
        'Pravi prazan sloj
        For Br = 0 To DataGridView1.Columns.Count - 1
            DataGridView1(Br, SlojSelected).Value = ""
        Next Br
        'Razmena vrednosti slojeva
        For i = SlojSelected To DataGridView1.RowCount - 2
            For Br = 0 To DataGridView1.Columns.Count - 1
                DataGridView1(Br, i).Value = DataGridView1(Br, i + 1).Value
            Next Br
        Next i
        DataGridView1.RowCount = rwCount - 1
        For I2 = 0 To DataGridView1.RowCount - 1
            DataGridView1("ColumnNum", I2).Value = I2 + 1
        Next
        SubCalcR()
        SubCalcUprim()
        SubPopulateRTB()
    End Sub 'SubDeleteSelected

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        SubUpdate()
    End Sub

    ''' <summary>
    ''' Saves the grid code and tie code, then stores ΔUf, Uc and U' as three-decimal text at the
    ''' current type and row. Finally it refreshes the structure property view.
    ''' </summary>
    Public Sub SubUpdate()
        SubWriteCode4()
        SubWriteCodeSpone()
        Dim Tip As Integer '1-opeka1 2-opeka2 3-lak 4-sendvic5-sendvic6
        Dim Pozicija As Integer
        Tip = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        Pozicija = MDIParent1.PodaciAll.PodaciE3.SelRow
        MDIParent1.PodaciAll.PodaciE3.RumunijaDeltaUfMatrix(Tip, Pozicija) = Format(DeltaUf, "0.000")
        MDIParent1.PodaciAll.PodaciE3.RumunijaUcorMatrix(Tip, Pozicija) = Format(Ucor, "0.000")
        MDIParent1.PodaciAll.PodaciE3.RumunijaUprimMatrix(Tip, Pozicija) = Format(Uprim, "0.000")
        FormStructureProperties.PropertyGrid1.Refresh()
    End Sub 'SubUpdate

    Private Sub ButtonDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelete.Click

        SubDeleteSelected()
    End Sub

    Private Sub TextBoxCode4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxCode4.TextChanged

    End Sub

    Private Sub ButtonMoveUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMoveUp.Click
        SubMoveUp()
    End Sub 'ButtonMoveUP_Click

    ''' <summary>
    ''' Swaps every cell of the selected row with the row above through two 31-slot buffers, so at
    ''' most 31 columns are handled. SlojSelected is not moved, so afterwards it points at the row
    ''' that went down.
    ''' </summary>
    Public Sub SubMoveUp()
        Dim i As Integer
        Dim S1(30), S2(30) As String
        If SlojSelected = 0 Then
            Exit Sub
        Else
            For i = 0 To DataGridView1.ColumnCount - 1
                S1(i) = DataGridView1(i, SlojSelected - 1).Value
                S2(i) = DataGridView1(i, SlojSelected).Value
            Next i

            For i = 0 To DataGridView1.ColumnCount - 1
                DataGridView1(i, SlojSelected - 1).Value = S2(i)
                DataGridView1(i, SlojSelected).Value = S1(i)
            Next i
        End If
    End Sub 'SubMoveUp

    Private Sub ButtonMoveDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMoveDown.Click
        SubMoveDown()
    End Sub 'ButtonMoveDown_Click

    Public Sub SubMoveDown()
        Dim i As Integer
        Dim S1(30), S2(30) As String
        ' The last row cannot move down. Otherwise the selected row and the next one swap, using
        ' the same buffers and with the same unchanged selection as SubMoveUp.
        If SlojSelected >= DataGridView1.RowCount - 1 Then
            Exit Sub
        Else
            For i = 0 To DataGridView1.ColumnCount - 1
                S1(i) = DataGridView1(i, SlojSelected).Value
                S2(i) = DataGridView1(i, SlojSelected + 1).Value
            Next i

            For i = 0 To DataGridView1.ColumnCount - 1
                DataGridView1(i, SlojSelected).Value = S2(i)
                DataGridView1(i, SlojSelected + 1).Value = S1(i)
            Next i
        End If
    End Sub 'SubMoveDown

    Private Sub ButtonIlustration_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonIlustration.Click
        SubDrawSklop()
    End Sub

    ''' <summary>
    ''' Opens the sketch window beside this form at the same top, with FormL1's height and a fixed
    ''' width of 250. The picture is then refreshed so it redraws the current layers.
    ''' </summary>
    Public Sub SubDrawSklop()
        FormPicSklop.Show()
        Dim dX As Integer
        If FormNavigatorNew.Visible Then dX = FormNavigatorNew.Width Else dX = 0
        FormPicSklop.Top = Me.Top
        FormPicSklop.Left = Me.Left + Me.Width
        FormPicSklop.Height = FormL1.Height
        FormPicSklop.Width = 250
        FormPicSklop.FormBorderStyle = Windows.Forms.FormBorderStyle.SizableToolWindow
        FormPicSklop.BringToFront()
        FormPicSklop.PictureBox1.Refresh()
    End Sub

    ''' <summary>
    ''' Parses the first row of the tie code: column 0 is the position, column 1 the material index,
    ''' column 2 ties per m² and column 3 the diameter. These set PodaciKorekcijeSpone, whose
    ''' SubCalcUf produces the ΔUf copied into DeltaUf. An empty code instead loads defaults with
    ''' zero ties and sets ΔUf to 0.
    ''' </summary>
    Public Sub SubRumunijaSpone()
        Dim Code As String
        Dim Delta, SponeLambda As Decimal
        Dim Str As String
        Code = CodeRumunijaSpone
        If Code <> "" Then
            FormSpone.Show()
            FormSpone.SubPosition()
            FormSpone.BringToFront()

            SubReadGridCode(2, Code, FormSpone.DataGridView1, True, 1)

            Str = FormSpone.DataGridView1.Item(0, 0).Value
            FormSpone.SponePozicija = Val(Str)
            ' Position 0 gives an alfa of 5; any other position gives 6.
            If FormSpone.SponePozicija = 0 Then
                Delta = 5
            Else
                Delta = 6
            End If
            MDIParent1.PodaciNew.PodaciKorekcijeSpone.SponeAlfa = Delta

            Str = FormSpone.DataGridView1.Item(1, 0).Value
            FormSpone.SponeMaterialLambda = Val(Str)
            MDIParent1.PodaciNew.PodaciKorekcijeSpone.SponeMaterialLambda = Val(Str)

            ' Replaces the material index with a conductivity: 0 → 58.5, 1 → 12, 2 → 2.3. This
            ' value overwrites the raw index stored two lines earlier.
            Select Case FormSpone.SponeMaterialLambda
                Case 0
                    Delta = 58.5
                Case 1
                    Delta = 12
                Case 2
                    Delta = 2.3
            End Select
            MDIParent1.PodaciNew.PodaciKorekcijeSpone.SponeMaterialLambda = Delta

            Str = FormSpone.DataGridView1.Item(2, 0).Value
            FormSpone.SponeBrojKomadaPoM2 = Val(Str)
            MDIParent1.PodaciNew.PodaciKorekcijeSpone.SponeBrojKomadaPoM2 = Val(Str)

            Str = FormSpone.DataGridView1.Item(3, 0).Value
            FormSpone.SponeDiameter = Val(Str)
            ' The tie cross-section is derived from the diameter before SubCalcUf uses it.
            MDIParent1.PodaciNew.PodaciKorekcijeSpone.SubPovrsinaSpone(FormSpone.SponeDiameter)

            MDIParent1.PodaciNew.PodaciKorekcijeSpone.SubCalcUf()
            FormSpone.PropertyGrid1.Refresh()

            MDIParent1.PodaciNew.PodaciKorekcijeSpone.SubWriteCodeSpone()
            DeltaUf = MDIParent1.PodaciNew.PodaciKorekcijeSpone.SponeUf
        Else
            MDIParent1.PodaciNew.PodaciKorekcijeSpone.SponePozicija = 0
            MDIParent1.PodaciNew.PodaciKorekcijeSpone.SponeAlfa = 5
            MDIParent1.PodaciNew.PodaciKorekcijeSpone.SponeMaterial = 0 'Celik
            MDIParent1.PodaciNew.PodaciKorekcijeSpone.SponeMaterialLambda = 58.5
            FormSpone.DataGridView1.Item(2, 0).Value = 0 'broj spona
            FormSpone.SponeBrojKomadaPoM2 = 0
            MDIParent1.PodaciNew.PodaciKorekcijeSpone.SponeBrojKomadaPoM2 = 0
            FormSpone.DataGridView1.Item(3, 0).Value = 0 'precnik spone
            FormSpone.SponeDiameter = 0
            MDIParent1.PodaciNew.PodaciKorekcijeSpone.SubPovrsinaSpone(FormSpone.SponeDiameter)
            MDIParent1.PodaciNew.PodaciKorekcijeSpone.SubCalcUf()
            DeltaUf = 0
            FormSpone.PropertyGrid1.Refresh()

        End If
        ' After either branch, the button shows the new ΔUf, and U' and the report are
        ' recalculated so they include it.
        ButtonUf.Text = ChrW(8710) & "Uf = " & Format(DeltaUf, "0.000") & " W/m" & ChrW(178) & "K"
        SubCalcUprim()
        SubPopulateRTB()
    End Sub 'SubRumunijaSpone

    Private Sub LabelKonstrukcija_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelKonstrukcija.Click

    End Sub

    Private Sub ButtonMore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMore.Click
        ' Switches FormS1 to its second tab and widens it to 22 px short of the parent's right
        ' edge before expanding it.
        FormS1.TabControl2.SelectedIndex = 1
        FormS1.Width = MDIParent1.Width - FormS1.Left - 22
        FormS1.SubExpand()
        FormS1.BringToFront()
    End Sub 'ButtonMore_Click

    Private Sub ButtonStructureProperties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStructureProperties.Click
        FormStructureProperties.Show()
        FormStructureProperties.Height = MDIParent1.Height - 110
        FormStructureProperties.BringToFront()

    End Sub 'ButtonStructureProperties_Click

    Private Sub ButtonPsi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPsi.Click
        SubPsi()
    End Sub

    Private Sub ButtonF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonF.Click
        SubSpone()
    End Sub
End Class

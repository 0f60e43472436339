' Fills lookup tables of language-dependent text and, when a structure row is selected, refreshes
' the forms that show that row. SubGridSelect and SubGridSelectNew run a fixed chain: set the
' diffusion display by construction type, reload the assembly in FormS1, check U against Umax,
' show or hide the ground form, redraw, then recompute envelope area and transmission. Most
' routines read the current type and row from MDIParent1.PodaciAll.PodaciE3 (TipKonstrukcije,
' SelRow), so they share state through that object rather than through parameters. SubOmotac sums
' a 25x25 area matrix into per-row and total envelope areas that the later calls use.
Imports System.Drawing.Drawing2D
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Drawing.Imaging
Imports System.Drawing.Text
Imports System.Math

Partial Public Class ClassE3

    '---------------------------------------------------------------------------------------------------------------
    ' ================== MAIN MATRIX OF THE CALCULATION =========================
    '---------------------------------------------------------------------------------------------------------------
    '-----------------------------------------------------------------------------------------------------------------
    Public Sub SubZaptivenostProzora()

        Dim r As Integer = 1
        ' Fills rows 1 to 3 with entries 1 to 8 of the ModuleJezik arrays Losa, Srednja and Dobra,
        ' so each source array must have at least eight elements.
        For r = 1 To 8
            ZaptivenostProzoraMatrix(1, r) = JezikNamespace.ModuleJezik.Losa(r)
            ZaptivenostProzoraMatrix(2, r) = JezikNamespace.ModuleJezik.Srednja(r)
            ZaptivenostProzoraMatrix(3, r) = JezikNamespace.ModuleJezik.Dobra(r)
        Next
    End Sub

    ''' <summary>
    ''' Sorts potreba into bands 1 to 6 and stores that band's text for the language column
    ''' MDIParent1.Jezik. For example, potreba 80 falls in (60, 100] and gives band 3. The text is
    ''' read from the PodaciE3 instance, so SubOcenaOmotacaMatrix must already have filled that
    ''' object.
    ''' </summary>
    Public Sub SubOcenaOmotaca(ByVal potreba As Double, ByVal postojece As Boolean)

        Dim vr As Integer
        ' The ranges do not overlap and each upper bound is inclusive, so 150 gives band 4 and
        ' 150.01 gives band 5. Values of 20 or below, including negative ones, give band 1.
        If potreba <= 20.0 Then vr = 1
        If ((potreba > 20.0) And (potreba <= 60)) Then vr = 2
        If ((potreba > 60) And (potreba <= 100)) Then vr = 3
        If ((potreba > 100) And (potreba <= 150)) Then vr = 4
        If ((potreba > 150) And (potreba <= 250)) Then vr = 5
        If ((potreba > 250)) Then vr = 6

        ' The same band lookup serves both the existing state and the new state; only the target
        ' field differs.
        If postojece Then    ' TEKST OCENE OMOTACA- POSTOJECE STANJE
            OcenaOmotacaOld = MDIParent1.PodaciAll.PodaciE3.OcenaOmotacaMatrix(vr, MDIParent1.Jezik)
        Else                 ' TEKST OCENE OMOTACA- NOVO STANJE
            OcenaOmotacaNew = MDIParent1.PodaciAll.PodaciE3.OcenaOmotacaMatrix(vr, MDIParent1.Jezik)
        End If

    End Sub

    ''' <summary>
    ''' Row index is the band from SubOcenaOmotaca, rising from lowest to highest. Column index is
    ''' the language number used as MDIParent1.Jezik.
    ''' </summary>
    Public Sub SubOcenaOmotacaMatrix()

        OcenaOmotacaMatrix(1, 1) = "Ekstremno niska"
        OcenaOmotacaMatrix(1, 2) = "Екстремно ниска"
        OcenaOmotacaMatrix(1, 3) = "Еxtreme low"

        OcenaOmotacaMatrix(2, 1) = "Vrlo niska"
        OcenaOmotacaMatrix(2, 2) = "Врло ниска"
        OcenaOmotacaMatrix(2, 3) = "Very low"

        OcenaOmotacaMatrix(3, 1) = "Niska"
        OcenaOmotacaMatrix(3, 2) = "Ниска"
        OcenaOmotacaMatrix(3, 3) = "Low"

        OcenaOmotacaMatrix(4, 1) = "Srednja"
        OcenaOmotacaMatrix(4, 2) = "Средња"
        OcenaOmotacaMatrix(4, 3) = "Midle"

        OcenaOmotacaMatrix(5, 1) = "Visoka"
        OcenaOmotacaMatrix(5, 2) = "Висока"
        OcenaOmotacaMatrix(5, 3) = "High"

        OcenaOmotacaMatrix(6, 1) = "Vrlo visoka"
        OcenaOmotacaMatrix(6, 2) = "Врло висока"
        OcenaOmotacaMatrix(6, 3) = "Very high"

    End Sub

    ''' <summary>
    ''' Takes type and row from the stored selection; SubGridSelectNew runs the same chain with them
    ''' passed in.
    ''' </summary>
    Public Sub SubGridSelect()

        Dim tip As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        Dim num As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
        FormStructureProperties.PropertyGrid1.Refresh()

        ' Types above 19 turn the diffusion display off and types up to 19 turn it on, so type 20
        ' gives False. The flag and the checkbox are set together so they stay in step.
        If MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije > 19 Then
            FormS1.PrikazDif = False
            FormS1.CheckBoxPrikazDif.Checked = False
        Else
            FormS1.PrikazDif = True
            FormS1.CheckBoxPrikazDif.Checked = True
        End If

        ' LoadSklop stays True only while SubKorekcijaCodeRead runs, and it is reset right after.
        FormS1.LoadSklop = True
        Call FormS1.SubKorekcijaCodeRead()

        FormS1.LoadSklop = False                         ' povratak u normalan rezim koriscenja formS1


        ' Order matters here. The U check and ground form come first, then drawing, then the
        ' envelope and transmission. SubTransmisijaButton calls SubOmotac again itself, so the
        ' area is always fresh before transmission is computed.
        Call MDIParent1.PodaciAll.PodaciE3.SubProveraU()

        Call SubPopulateViaGround(tip, num)

        Call MDIParent1.PodaciAll.PodaciE3.SubButtonDraw2()       ' podesava vidljivost picture box1 za prikaz difuzije

        Call MDIParent1.PodaciAll.PodaciE3.SubButtonOmotac()

        Call MDIParent1.PodaciAll.PodaciE3.SubTransmisijaButton()

        Call FormS1.SubMaleSlike()

    End Sub

    ''' <summary>
    ''' Only the diffusion choice and SubPopulateViaGround use tip and num. SubProveraU and
    ''' SubButtonDraw2 still read TipKonstrukcije and SelRow from PodaciE3, so those should match
    ''' the arguments.
    ''' </summary>
    Public Sub SubGridSelectNew(ByVal tip As Integer, ByVal num As Integer)
        FormStructureProperties.PropertyGrid1.Refresh()

        If tip > 19 Then
            FormS1.PrikazDif = False
            FormS1.CheckBoxPrikazDif.Checked = False
        Else
            FormS1.PrikazDif = True
            FormS1.CheckBoxPrikazDif.Checked = True
        End If

        FormS1.LoadSklop = True
        Call FormS1.SubKorekcijaCodeRead()

        FormS1.LoadSklop = False                       'geometrija formS1 prelazi u normalan rezim 

        Call MDIParent1.PodaciAll.PodaciE3.SubProveraU()

        Call SubPopulateViaGround(tip, num)

        Call MDIParent1.PodaciAll.PodaciE3.SubButtonDraw2()        ' podesava vidljivost picture box1 za prikaz difuzije

        Call MDIParent1.PodaciAll.PodaciE3.SubButtonOmotac()

        Call MDIParent1.PodaciAll.PodaciE3.SubTransmisijaButton()


        Call FormS1.SubMaleSlike()
    End Sub

    Public Sub SubProveraU()

        ' Takes the row for the selected type. When the Rezerva4BooleanMatrix flag is set, it
        ' checks the Kc value instead of the plain U.
        Dim tip As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        Dim num As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
        Dim ZA As New Decimal
        Dim ZB As New Decimal

        ZA = MDIParent1.PodaciAll.PodaciE3.UMatrix(tip, num)
        ZB = MDIParent1.PodaciAll.PodaciE3.Rezerva4DecimalMatrix(tip, num)  ' Kc

        Dim Kon As Boolean = MDIParent1.PodaciAll.PodaciE3.Rezerva4BooleanMatrix(tip, num)

        'provera U sklopa
        Dim Ut As New Decimal
        Dim Us As New Decimal
        Ut = MDIParent1.PodaciAll.PodaciE3.UmaxMatrix(tip, num)   'Umax
        Dim Ukor As String
        Ukor = ""

        ' Ukor adds "c" to the label, so the message reads "Uc > Umax" when the Kc value is the
        ' one being checked.
        If Kon Then
            Us = ZB
            Ukor = "c"
        Else
            Us = ZA
            Ukor = ""
        End If

        'proveriti da Us  Umax
        Dim tekstcon(3) As String

        ' Languages 4 and 5 reuse the texts of 1 and 2. Any other FormIntro.Jezik value leaves all
        ' three texts as Nothing.
        Select Case FormIntro.Jezik
            Case 1
                tekstcon(1) = "U" & Ukor & " > Umax!!!   Sklop NE zadovoljava, poboljšati izolaciju"
                tekstcon(2) = "U" & Ukor & " <= Umax, Sklop zadovoljava"
                tekstcon(3) = "Nije definisan U"
            Case 2
                tekstcon(1) = "U" & Ukor & " > Umax!!!  Склоп НЕ задовољава, побољшати изолацију"
                tekstcon(2) = "U" & Ukor & " <= Umax, Склоп задовољава"
                tekstcon(3) = "Није дефинисан U"
            Case 3
                tekstcon(1) = "U" & Ukor & " > Umax!!!  Аssembly does NOT satisfies, improve insulation"
                tekstcon(2) = "U" & Ukor & " <= Umax, Аssembly satisfies"
                tekstcon(3) = "U value is not declared"
            Case 4
                tekstcon(1) = "U" & Ukor & " > Umax!!!   Sklop NE zadovoljava, poboljšati izolaciju"
                tekstcon(2) = "U" & Ukor & " <= Umax, Sklop zadovoljava"
                tekstcon(3) = "Nije definisan U"
            Case 5
                tekstcon(1) = "U" & Ukor & " > Umax!!!  Склоп НЕ задовољава, побољшати изолацију"
                tekstcon(2) = "U" & Ukor & " <= Umax, Склоп задовољава"
                tekstcon(3) = "Није дефинисан U"
        End Select

        Dim tekst As String
        Dim boja As Color

        ' Example: Us 0.45 against Ut 0.40 gives the red failing text and the Stop.ico tab image.
        ' If Us equals Ut, the check passes.
        If Us > Ut Then
            tekst = tekstcon(1)
            boja = Color.Red
            FormS1.TabPageSlojevi.ImageKey = "Stop.ico"
        Else
            tekst = tekstcon(2)
            boja = Color.Black
            FormS1.TabPageSlojevi.ImageKey = Nothing
        End If

        ' This is tested after the comparison, so a zero U always shows the "not defined" text in
        ' black, whatever Umax is.
        If Us = 0 Then
            tekst = tekstcon(3)
            boja = Color.Black
            FormS1.TabPageSlojevi.ImageKey = ""
        End If

        ' The tab is refreshed so the image change shows at once, and then the status label is
        ' updated.
        FormS1.TabPageSlojevi.Refresh()
        FormS1.ToolStripStatusLabelSklopovi.ForeColor = boja
        FormS1.ToolStripStatusLabelSklopovi.Text = tekst

        Call MDIParent1.PodaciAll.PodaciE3.SubVidljivostButtona(True)

    End Sub

    Public Sub SubPopulateViaGround(ByVal tip As Integer, ByVal num As Integer)

        ' Convert.ToInt32 rounds a Decimal to the nearest integer, with halves going to even. So
        ' 1.6 or 2.5 becomes 2 and shows FormTlo, while 2.6 becomes 3 and hides it.
        Select Case Convert.ToInt32(MDIParent1.PodaciAll.PodaciE3.Rezerva2DecimalMatrix(tip, num))
            Case 2
                FormTlo.Show()
            Case Else
                FormTlo.Hide()
        End Select
    End Sub


    Public Sub SubButtonDraw()


        Dim tip As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        Dim num As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow

        ' Copies the row's code into the shared code field that the drawing routines read.
        MDIParent1.PodaciAll.PodaciE3.code = MDIParent1.PodaciAll.PodaciE3.CodeMatrix(tip, num)


        If MDIParent1.PodaciAll.PodaciE3.code <> "" Then
            ' Draws the grid and then copies OrijentacijaSklopa into both the FormS1 field and its
            ' combo box.
            Call MDIParent1.PodaciAll.PodaciE3.SubDrawGrid2()
            FormS1.Orijentacija = OrijentacijaSklopa
            FormS1.ComboBoxOrijentacija.Text = OrijentacijaSklopa
        Else
            ' Drawing through CreateGraphics is not kept, so the next paint of the control can
            ' replace this clearing.
            Dim g As Drawing.Graphics = FormS1.PictureBoxSklop.CreateGraphics
            g.Clear(System.Drawing.Color.Transparent)
            g.Dispose()
        End If

    End Sub

    Public Sub SubButtonDraw2()


        Dim tip As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        Dim num As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow

        MDIParent1.PodaciAll.PodaciE3.code = MDIParent1.PodaciAll.PodaciE3.CodeMatrix(tip, num)

        Dim vis As Boolean = True

        ' A non-empty code always leads to SubDrawGrid2 and a visible PictureBox1. An empty code
        ' hides it and clears three boxes.
        If MDIParent1.PodaciAll.PodaciE3.code <> "" Then

            If MDIParent1.PodaciAll.PodaciE3.Rezerva2DecimalMatrix(tip, num) = 0 Then
                Call MDIParent1.PodaciAll.PodaciE3.SubDrawGrid2()
                vis = True
            Else
                If MDIParent1.PodaciAll.PodaciE3.CodeMatrix(tip, num) <> "" Then
                    Call MDIParent1.PodaciAll.PodaciE3.SubDrawGrid2()
                    vis = True
                Else
                    vis = False
                End If
            End If

            FormS1.PictureBox1.Visible = vis
            FormS1.PictureBox1.Refresh()


        Else
            FormS1.PictureBox1.Visible = False

            ' PictureBox1 is cleared to Transparent, while PictureBoxTemp and PictureBoxDif are
            ' cleared to the form's BackColor.
            Dim g As Drawing.Graphics = FormS1.PictureBox1.CreateGraphics
            g.Clear(System.Drawing.Color.Transparent)
            g.Dispose()

            Dim g1 As Drawing.Graphics = FormS1.PictureBoxTemp.CreateGraphics
            g1.Clear(FormS1.BackColor)
            g1.Dispose()

            Dim g2 As Drawing.Graphics = FormS1.PictureBoxDif.CreateGraphics
            g2.Clear(FormS1.BackColor)
            g2.Dispose()

        End If

    End Sub

    ''' <summary>
    ''' Recomputes envelope areas before repainting FormE2.PictureBox1, so the picture uses current
    ''' values.
    ''' </summary>
    Public Sub SubButtonOmotac()

        Call MDIParent1.PodaciAll.PodaciE3.SubOmotac()

        FormE2.Show()
        FormE2.PictureBox1.Refresh()

    End Sub

    Public Sub SubTransmisijaButton()

        ' SubOmotac runs first to refresh the areas, then SubAUF2 runs for the current type, and
        ' SubTransmisija runs last on those results.
        Call MDIParent1.PodaciAll.PodaciE3.SubOmotac()

        Call MDIParent1.PodaciAll.PodaciE3.SubAUF2(MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije)

        Call MDIParent1.PodaciAll.PodaciE3.SubTransmisija()

        FormE2.Show()
        FormE2.PictureBox2.Refresh()

    End Sub


    Public Sub SubOmotac()

        ' Any runtime error jumps to L0, which shows a message box with the error number; the
        ' assignments not yet reached are skipped.
        On Error GoTo L0

        Dim Izvor As Decimal = 0
        Dim PU As Decimal = 0
        Dim Uk As Decimal = 0

        ' Both loops run from 1 to 25 inclusive, so AMatrix and OmotacBooleanMatrix need those
        ' bounds in each dimension.
        For i = 1 To 25
            ' PU is reset for each row so that AomotacaMatrix(i) holds only that row's flagged
            ' area. For example, flagged cells of 10 and 5.5 give 15.5.
            PU = 0

            For j = 1 To 25
                Izvor = Izvor + AMatrix(i, j)

                If OmotacBooleanMatrix(i, j) Then
                    PU = PU + AMatrix(i, j)
                End If

            Next

            AomotacaMatrix(i) = PU   'povrsina omotaca
            Uk = Uk + PU

        Next

        ' This is set before SubUdeoProzora and SubFaktorOblika so that they see the new total.
        PovrsinaOmotaca = Uk      'ukupna povrsina omotaca vertikalno 

        Call MDIParent1.PodaciAll.PodaciE3.SubUdeoProzora()

        ' postavlja u formi FormE5.ComboBoxFaktorOblika NamenaZgrade 
        Call FormE5.SubFaktorOblika(MDIParent1.PodaciAll.PodaciL1.NamenaZgrade)

        ' Set again after those calls, so the value left behind is always this loop's total,
        ' whatever the calls wrote.
        PovrsinaOmotaca = Uk      'ukupna povrsina omotaca vertikalno 
        FormE2.PropertyGridGeometrija.Refresh()

        ' Exit Sub stops the normal path from running into the error handler.
        Exit Sub
L0:
        MsgBox("ErrorSubOmotac  " & Err.Number)

    End Sub

End Class

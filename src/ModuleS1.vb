' Keeps the per-layer material data of a layered build-up in module-wide arrays, reads a bracketed
' layer code into them, and paints the build-up with its temperature and pressure profiles during
' a control's Paint event. SubDraw drives a paint. SubDebljinaSklopa totals the thickness and sets
' nSlojeva, and the scale is fitted. FunDrawCaseOrijentacija then sets the start y and the
' direction, and SubDrawSklop, SubDrawDijagram and SubDrawOprema draw the bands, the profiles and
' the markers in that order. The routines pass state through module fields (dy, ori_znak,
' ori_prirast, gore, dole, the edge table zn and MyBrush), so each must run after the one that
' sets what it reads. SubCalcDifuzija and the SubUpozorenje routines turn the results into status
' text, tab icons and a per-type status code stored in the project data.
Imports EvdaRen.JezikNamespace

Module ModuleS1
    ''' <summary>
    ''' Output of SubNumeric, which stores its parsed value here instead of returning it.
    ''' </summary>
    Public Numeric As Decimal
    ''' <summary>
    ''' Each array has slots 0 to 15. The layer routines use slots from 1, and SubDebljinaSklopa
    ''' reads 1 to 14. SHet marks a slot whose layer is two materials side by side; those two
    ''' materials are described by the SMat1 and SMat2 sets below.
    ''' </summary>
    Public SMatGroupID(15) As String, SMatGroupOpis(15) As String, SHet(15) As Boolean, SHetPom(15) As Boolean
    ''' <summary>
    ''' The SMat set holds the values used for a whole layer. For a two-material layer, SubOpisBibl
    ''' fills it from SMat1 and SMat2, averaged by width.
    ''' </summary>
    Public SMatID(15) As String, SMatIDjus(15) As String, SMatIDen(15) As String, SMatOpis(15) As String, SMatOpisCir(15) As String
    ''' <summary>
    ''' The Col1 values here and in the SMat1 and SMat2 sets are colour codes that SubColorDecoder
    ''' turns into MyBrush just before a fill.
    ''' </summary>
    Public SMatRo(15), SMatCe(15), SMatLa(15), SMatMi(15) As Double, SMatXr(15), SMatXm(15) As Double, SMatCol1(15) As Integer, SMatCol2(15) As Integer
    ''' <summary>
    ''' SMatDeb is the layer thickness and is printed with "cm" in the labels. SMatDraw is a
    ''' one-letter draw mode: "C" draws strips of both materials, "B" draws a band in the second
    ''' material's colour, and anything else draws a band in the first material's colour.
    ''' </summary>
    Public SMatHatch(15) As Integer, SMatColor1(15) As System.Drawing.Color, SMatDeb(15), SMatSir(15) As Double, SMatDraw(15) As String
    Public SMat1ID(15) As String, SMat1IDjus(15) As String, SMat1IDen(15) As String, SMat1Opis(15) As String, SMat1OpisCir(15) As String
    Public SMat1Ro(15), SMat1Ce(15), SMat1La(15), SMat1Mi(15) As Double, SMat1Xr(15), SMat1Xm(15) As Double, SMat1Col1(15) As Integer, SMat1Col2(15) As Integer
    ''' <summary>
    ''' SMat1Sir and SMat2Sir are the strip widths of the two materials. They use the same unit as
    ''' SMatDeb, since the drawing multiplies both by the same skala. A positive SMat1Sir together
    ''' with SHet is what makes the sketch treat a slot as striped.
    ''' </summary>
    Public SMat1Hatch(15) As Integer, SMat1Color1(15) As System.Drawing.Color, SMat1Sir(15) As Double
    Public SMat2ID(15) As String, SMat2IDjus(15) As String, SMat2IDen(15) As String, SMat2Opis(15) As String, SMat2OpisCir(15) As String
    Public SMat2Ro(15), SMat2Ce(15), SMat2La(15), SMat2Mi(15) As Double, SMat2Xr(15), SMat2Xm(15) As Double, SMat2Col1(15) As Integer, SMat2Col2(15) As Integer
    Public SMat2Hatch(15) As Integer, SMat2Color1(15) As System.Drawing.Color, SMat2Sir(15) As Double
    ''' <summary>
    ''' The Pom sets repeat the names and array shapes of the sets above, one for one.
    ''' </summary>
    Public SMatIDpom(15) As String, SMatIDjusPom(15) As String, SMatIDenPom(15) As String, SMatOpisPom(15) As String, SMatOpisCirPom(15) As String
    Public SMatRoPom(15), SMatCePom(15), SMatLaPom(15), SMatMiPom(15) As Double, SMatXrPom(15), SMatXmPom(15) As Double, SMatCol1Pom(15) As Integer, SMatCol2Pom(15) As Integer
    Public SMatHatchPom(15) As Integer, SMatColor1Pom(15) As System.Drawing.Color, SMatDebPom(15), SMatSirPom(15) As Double, SMatDrawPom(15) As String
    Public SMat1IDpom(15) As String, SMat1IDjusPom(15) As String, SMat1IDenPom(15) As String, SMat1OpisPom(15) As String, SMat1OpisCirPom(15) As String
    Public SMat1RoPom(15), SMat1CePom(15), SMat1LaPom(15), SMat1MiPom(15) As Double, SMat1XrPom(15), SMat1XmPom(15) As Double, SMat1Col1Pom(15) As Integer, SMat1Col2Pom(15) As Integer
    Public SMat1HatchPom(15) As Integer, SMat1Color1Pom(15) As System.Drawing.Color, SMat1SirPom(15) As Double
    Public SMat2IDpom(15) As String, SMat2IDjusPom(15) As String, SMat2IDenPom(15) As String, SMat2OpisPom(15) As String, SMat2OpisCirPom(15) As String
    Public SMat2RoPom(15), SMat2CePom(15), SMat2LaPom(15), SMat2MiPom(15) As Double, SMat2XrPom(15), SMat2XmPom(15) As Double, SMat2Col1Pom(15) As Integer, SMat2Col2Pom(15) As Integer
    Public SMat2HatchPom(15) As Integer, SMat2Color1Pom(15) As System.Drawing.Color, SMat2SirPom(15) As Double
    Public SMatSumaR As Double, SSumaR As Double, SUval As Double, SMatSumaRc As Double, SSumaRc As Double, SUc As Double
    ''' <summary>
    ''' Layers at or above MaxDebljinaSlojaZaCrtanje are left out of the thickness totals, and
    ''' without Difuzija SubDrawSklop stops at the first layer above it. Inside FunOrijentacija and
    ''' FunOrijentacijaVer, the parameter named sc hides this field.
    ''' </summary>
    Public MaxDebljinaSlojaZaCrtanje As Decimal = 120, sc As Double = 3
    Public BojaBoolean As Boolean = True
    ''' <summary>
    ''' nSlojeva is set in two ways. SubCodeRead sets it to the number of layers read, while
    ''' SubDebljinaSklopa sets it to the index of the first empty slot, which is one more than the
    ''' layer count. AnteneBoolean switches the layer markers and ButtonSloj1 to ButtonSloj9 on and
    ''' off in SubDrawOprema.
    ''' </summary>
    Public nSlojeva As Integer, HighlightSelected As Boolean = False, OpisSlojeviBoolaen As Boolean = False, AnteneBoolean As Boolean = True
    ''' <summary>
    ''' orijentacijaHor chooses between horizontal bands stacked in y (True) and vertical columns
    ''' stacked in x. SubDraw2 sets it from OrijentacijaSklopa, where values below 5 mean
    ''' horizontal.
    ''' </summary>
    Public Orijentacija As Integer = 1, orijentacijaHor As Boolean = True
    ''' <summary>
    ''' SslojSelected is the 1-based layer that gets the magenta frame and label. The code readers
    ''' leave it at the last layer parsed, and SubOpisBibl combines that slot.
    ''' </summary>
    Public SslojSelected As Integer = 1, SslojSelectedPom As Integer = 1
    ''' <summary>
    ''' Each array has 21 slots. zn holds the y of each layer edge: SubDrawSklop fills it for the
    ''' sketch, SubDrawDijagram rebuilds it for the profiles, and rec and pt copy it as float and
    ''' integer points. The ptT, ptPprim and ptPie arrays and their rec pairs hold the profile
    ''' points, one per layer boundary.
    ''' </summary>
    Public zn(20) As Decimal, pt(20) As Point, ptT(20) As Point, ptPie(20) As Point, ptPprim(20) As Point, rec(20) As RectangleF, recT(20) As RectangleF, recPie(20) As RectangleF, recPprim(20) As RectangleF
    ''' <summary>
    ''' FunDrawCaseOrijentacija sets these. ori_znak is the direction dy moves per layer (+1 down,
    ''' -1 up), and ori_prirast (0 or 1) shifts which slot's thickness that step uses. gore and dole
    ''' are the y of the inside and outside labels, and dy is the running top edge of the current
    ''' layer. MyBrush is the fill brush from SubColorDecoder.
    ''' </summary>
    Public ori_znak As Integer, ori_prirast As Integer, MyBrush As System.Drawing.Brush, gore As Integer, dole As Integer, dy As Double
    ''' <summary>
    ''' SubDebljinaSklopa computes the two totals, one in thickness units and one in SlojDifR units.
    ''' OrijentacijaSklopa is set by SubOrijentacija and is the orientation SubDrawDijagram and
    ''' SubDraw2 use.
    ''' </summary>
    Public debljinaSklopa As Decimal, debljinaSklopaDif As Decimal, OrijentacijaSklopa As Integer
    ''' <summary>
    ''' KondezacijaBoolean(i) marks boundary i where SubCalcDifuzija found SlojPprim below SlojPie.
    ''' KondezacijaStatus is 1 when any boundary was marked and 0 when none was.
    ''' </summary>
    Public KondezacijaBoolean(15) As Boolean, KondezacijaStatus As Integer = 0
    'Intro
    Public oriX As Single, oriX1 As Single, oriX2 As Single, oriX3 As Single, oriX4 As Single, oriXstart As Single
    ''' <summary>
    ''' FunOrijentacija sets these anchors. oriXin/oriYin and oriXout/oriYout place the inside and
    ''' outside labels, oriYup is the label row, oriY2 and oriX2 are the current layer's size in
    ''' pixels, and oriY3 is where the leader lines start.
    ''' </summary>
    Public oriXin As Single, oriXout As Single, oriXup As Single
    Public oriY As Single, oriY1 As Single, oriY2 As Single, oriY3 As Single, oriY4 As Single, oriYStart As Single
    Public oriYin As Single, oriYout As Single, oriYup As Single
    ''' <summary>
    ''' Loop range for SubDraw2, from oriA to oriB step oriSt: 1 to 13 by 1 for orientations 1, 3
    ''' and 5, and 13 down to 1 for orientations 2 and 4.
    ''' </summary>
    Public oriA As Integer, oriB As Integer, oriSt As Integer

    ''' <summary>
    ''' Maps a construction type to OrijentacijaSklopa. Types 5 to 8 and 18 give 2; every other
    ''' value gives 1, including values that have no case.
    ''' </summary>
    Public Sub SubOrijentacija(tip As Integer)
        Select Case tip
            Case 1
                OrijentacijaSklopa = 1
            Case 2
                OrijentacijaSklopa = 1
            Case 3
                OrijentacijaSklopa = 1
            Case 4
                OrijentacijaSklopa = 1
            Case 5
                OrijentacijaSklopa = 2
            Case 6
                OrijentacijaSklopa = 2
            Case 7
                OrijentacijaSklopa = 2
            Case 8
                OrijentacijaSklopa = 2
            Case 9
                OrijentacijaSklopa = 1
            Case 18
                OrijentacijaSklopa = 2
            Case 21
                OrijentacijaSklopa = 1
            Case Else
                OrijentacijaSklopa = 1
        End Select
    End Sub

    ''' <summary>
    ''' Paint entry point. If KonstantnaRazmera is True, skala is kept as given; otherwise it is
    ''' refitted to the control height. Difuzija sizes layers and the profile by SlojDifR instead of
    ''' thickness. When oprema is False, only the bands are drawn, because the profiles, markers and
    ''' notice text all come after the early exit.
    ''' </summary>
    Public Sub SubDraw(sender As Object, e As System.Windows.Forms.PaintEventArgs, oprema As Boolean, skala As Double, KonstantnaRazmera As Boolean, boja As Boolean, Ystart As Integer, Temperature As Boolean, X1 As Integer, X2 As Integer, Difuzija As Boolean, orijentacija As Integer, OpisSlojeva As Boolean, izvor As Integer, mesec As Integer)
        ' Must run first: it sets debljinaSklopa, debljinaSklopaDif and nSlojeva, which the scale
        ' fit, FunDrawCaseOrijentacija and every draw loop below read.
        SubDebljinaSklopa()
        If KonstantnaRazmera = False Then
            If Difuzija Then
                ' Fits the build-up to a sixth of the control height times the given skala.
                ' Example: height 600, skala 3, thickness 30 give 600·3 / (6·30) = 10 px per unit,
                ' so the build-up is drawn 300 px tall. With no diffusion thickness (an empty
                ' build-up) the given skala stays, as in the thickness branch below.
                If debljinaSklopaDif > 0 Then
                    skala = (sender.height * skala) / (6 * debljinaSklopaDif)
                End If
            Else
                If debljinaSklopa > 0 Then
                    skala = (sender.height * skala) / (6 * debljinaSklopa)
                End If
            End If
        End If
        ' Rounds skala to three decimals by formatting it as text and converting it back, so
        ' 10.12345 becomes 10.123.
        skala = Format(skala, "0.000")
        Dim g As System.Drawing.Graphics = e.Graphics
        oriY1 = 0
        oriX1 = 0
        Dim rectF1 As New Rectangle
        rectF1.X = oriXstart
        rectF1.Y = Ystart
        ' Both running positions are reset on every paint because SubDrawOprema adds 20 to oriX
        ' per marker. Starting from 50, the first marker lands at x 70 and the second at x 90.
        oriX = 50
        oriY = 30
        ' oriY1 starts at Ystart, and each FunOrijentacija call from SubDrawOprema adds one slot's
        ' thickness to it.
        oriY1 = rectF1.Y
        ' Writes dy, ori_znak, ori_prirast, gore and dole into the module fields, which are then
        ' passed by value. Each draw routine moves only its own copy of dy, so the module dy stays
        ' on the first layer's top edge.
        FunDrawCaseOrijentacija(sender, e, orijentacija, skala, Temperature, Difuzija, debljinaSklopa, debljinaSklopaDif)
        ' Clears the edge table so that no y from an earlier paint with more layers remains;
        ' SubDrawSklop then refills the slots it draws.
        For i As Integer = 0 To 19
            zn(i) = 0
        Next i
        SubDrawSklop(sender, e, oprema, skala, KonstantnaRazmera, boja, Ystart, Temperature, X1, X2, Difuzija, orijentacija, OpisSlojeva, dy, ori_prirast, ori_znak, gore, dole)
        If Not oprema Then Exit Sub
        ' Passes OrijentacijaSklopa rather than the orijentacija argument. The profiles therefore
        ' follow the orientation SubOrijentacija chose for the construction type, even when the
        ' bands were drawn with a different one.
        If Temperature Or Difuzija Then SubDrawDijagram(sender, e, oprema, skala, KonstantnaRazmera, boja, Ystart, Temperature, X1, X2, Difuzija, OrijentacijaSklopa, OpisSlojeva, dy, ori_prirast, ori_znak, gore, dole, izvor, mesec)
        ' A second call so that SubDrawOprema receives dy and the label rows for the same top edge
        ' the bands were drawn from.
        FunDrawCaseOrijentacija(sender, e, orijentacija, skala, Temperature, Difuzija, debljinaSklopa, debljinaSklopaDif)
        SubDrawOprema(sender, e, oprema, skala, KonstantnaRazmera, boja, Ystart, Temperature, X1, X2, Difuzija, orijentacija, OpisSlojeva, dy, ori_prirast, ori_znak, gore, dole)
        Dim licStr As String = ""
        ' Draws a gray notice across the middle of the sketch, with a font size of a sixteenth of
        ' the control height (37.5 on a 600 px control). LicencaType 2 adds a larger word at an
        ' eighth of the height; types 1, 3 and 4 add nothing.
        If MDIParent1.PodaciAll.PodaciL1.LimitedBoolean Then
            licStr = "EvdaRen Pro - limited"
            g.DrawString(licStr, New Font(FormOptions.FontDraw, sender.height / 16), Brushes.Gray, 10, sender.height / 2)
        End If
        Select Case FormIntro.LicencaType
            Case 1
            Case 2
                licStr = "alnofen"
                g.DrawString(licStr, New Font(FormOptions.FontDraw, sender.height / 8), Brushes.Gray, 15, sender.height / 2 - sender.height / 16)
            Case 3
            Case 4

        End Select

    End Sub

    ''' <summary>
    ''' Totals the build-up for scaling and sets nSlojeva. Slots 1 to 14 are read in order. A slot
    ''' at or above MaxDebljinaSlojaZaCrtanje adds nothing and does not stop the scan. The first
    ''' slot with thickness 0 sets nSlojeva to its index and ends the scan, but only after its
    ''' SlojDifR has been added. Example: thicknesses 10, 20, 5, 0 give debljinaSklopa 35 and
    ''' nSlojeva 4. If no slot is 0, nSlojeva keeps its previous value.
    ''' </summary>
    Public Sub SubDebljinaSklopa()
        debljinaSklopa = 0
        debljinaSklopaDif = 0
        For i As Integer = 1 To 14
            If SMatDeb(i) < MaxDebljinaSlojaZaCrtanje Then
                debljinaSklopa = debljinaSklopa + SMatDeb(i)
                debljinaSklopaDif += FormS2.SlojDifR(i)
                If SMatDeb(i) = 0 Then
                    nSlojeva = i
                    Exit For
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Places the build-up vertically and sets the stepping direction in module fields; it returns
    ''' no value. Orientation 1 stacks layers downward and centres them: height 600, thickness 30
    ''' and skala 10 give dy = (600 − 300) / 2 = 150, so the layers span 150 to 450. Orientation 2
    ''' stacks upward with layer 1 at the bottom of the same band: with a first layer of 5, dy =
    ''' (600 + 300) / 2 − 50 = 400, the top of layer 1. Any other value leaves every field as
    ''' before.
    ''' </summary>
    Public Function FunDrawCaseOrijentacija(sender As Object, e As System.Windows.Forms.PaintEventArgs, Orijentacija As Integer, skala As Double, Temperature As Boolean, Difuzija As Boolean, debljinaSklopa As Decimal, debljinaSklopaDif As Decimal)
        Select Case Orijentacija
            Case 1
                ori_znak = +1
                ori_prirast = 0
                gore = 10
                ' In orientation 1 the inside label sits near the top and the outside label 30 px
                ' above the bottom; orientation 2 swaps them.
                dole = sender.height - 30
                If Difuzija Then
                    If debljinaSklopaDif > 0 Then
                        dy = (sender.height - (debljinaSklopaDif * skala)) / 2
                    Else
                        ' An empty build-up starts a third of the way down, or two thirds of the
                        ' way down in orientation 2.
                        dy = (sender.height) / 3
                    End If
                Else
                    If debljinaSklopa > 0 Then
                        dy = (sender.height - (debljinaSklopa * skala)) / 2
                    Else
                        dy = (sender.height) / 3
                    End If
                End If
            Case 2
                ori_znak = -1
                ' With ori_prirast 1, each upward step uses the next slot's thickness, because dy
                ' is a top edge. Moving from the top of layer 1 to the top of layer 2 means
                ' subtracting layer 2's height: 400 − 20 × 10 = 200 for a 20-thick layer 2.
                ori_prirast = 1
                dole = 10
                gore = sender.height - 30
                If Difuzija Then
                    If debljinaSklopaDif > 0 Then
                        dy = (sender.height + (debljinaSklopaDif * skala)) / 2 - (FormS2.SlojDifR(1) * skala)
                    Else
                        dy = (sender.height * 2) / 3
                    End If
                Else
                    If debljinaSklopa > 0 Then
                        dy = (sender.height + (debljinaSklopa * skala)) / 2 - (FormS2.SlojDeb(1) * skala)
                    Else
                        dy = (sender.height * 2) / 3
                    End If
                End If
        End Select

    End Function

    ''' <summary>
    ''' Draws the temperature and/or pressure profiles over the sketch, one point per layer
    ''' boundary, against the same y edges as the bands. It first rebuilds zn from dy, stepping
    ''' through the slots the way SubDrawSklop does, and then places each value at x = X1 + value ×
    ''' stepT. Izvor 0 reads the pressures from FormS2, and Izvor 1 reads them from FormEN13788 for
    ''' month mesec.
    ''' </summary>
    Public Sub SubDrawDijagram(sender As Object, e As System.Windows.Forms.PaintEventArgs, oprema As Boolean, skala As Double, KonstantnaRazmera As Boolean, boja As Boolean, Ystart As Integer, Temperature As Boolean, X1 As Integer, X2 As Integer, Difuzija As Boolean, orijentacija As Integer, OpisSlojeva As Boolean, dy As Double, ori_prirast As Integer, ori_znak As Integer, gore As Double, dole As Double, Izvor As Integer, mesec As Integer)
        Dim g As System.Drawing.Graphics = e.Graphics
        Dim xi As Double = 0
        Dim xStart As Double = 0, xEnd As Double = 0
        Dim rectF1 As New Rectangle
        Dim rectF2 As New Rectangle
        Dim i As Integer
        Dim dySloj As Decimal = 0
        Dim PPi As Decimal
        Dim deltaPie As Decimal
        Dim stepT As Decimal
        Dim r As Integer = 4

        ' When SumaT is zero or less, FormS1.SubButtonCalc runs first, since SumaT divides the
        ' plot width just below.
        If FormS2.SumaT <= 0 Then FormS1.SubButtonCalc()
        ' X2 arrives as a right margin and becomes the right edge: width 500 and margin 60 give
        ' 440. With X1 40 and SumaT 20, the scale is 400 / 20 = 20 px per unit, so a value of 5
        ' lands at x 140 and negative values fall left of X1.
        X2 = sender.width - X2
        If Temperature Then
            stepT = (X2 - X1) / FormS2.SumaT
        End If
        If Difuzija Then
            Select Case Izvor
                Case 0
                    PPi = FormS2.PinternoPrim + FormS2.PexternoPrim
                Case 1
                    PPi = FormEN13788.Pint(1) + FormEN13788.Pext(1)
            End Select
            ' With Difuzija the scale becomes pixels per pressure unit over PPi and replaces the
            ' temperature scale. If both flags are set, the temperature curve is drawn on the
            ' pressure scale. An Izvor other than 0 or 1, or no humidity data (a new project, or a
            ' location with no FiE table), leaves PPi at 0 and stepT as it was.
            If PPi <> 0 Then stepT = (X2 - X1) / PPi
        End If
        ' In orientation 2, dy arrives as the top of layer 1. Adding its height moves dy to the
        ' bottom edge of layer 1, which is where an upward stack starts its edge table.
        If orijentacija = 2 Then
            Dim slojStart As Decimal
            If Difuzija Then
                slojStart = FormS2.SlojDifR(1)
            Else
                slojStart = SMatDeb(1)
            End If
            dy += slojStart * skala
        End If
        ' Rebuilds zn for slots 0 to 14. Orientation 1 stores each slot's top before stepping
        ' down; orientation 2 stores top plus height, which is the lower edge. When slot 0 has
        ' zero thickness, zn(1) equals zn(0), so the value for boundary i, read below at zn(i +
        ' 1), sits on the edge after i layers.
        For i = 0 To 14
            Dim deltaPs As Decimal
            If Difuzija Then
                deltaPs = FormS2.SlojDifR(i)
            Else
                deltaPs = SMatDeb(i)
            End If
            ' The height used for orientation 2 comes from SlojDifR in diffusion mode and from
            ' SMatDeb otherwise, matching how the bands were sized.
            dySloj = deltaPs * skala
            If orijentacija = 1 Then
                zn(i) = dy
            End If
            If orijentacija = 2 Then
                zn(i) = dy + dySloj
            End If
            ' The step uses SlojDifR from the source that Izvor selects. With any other Izvor in
            ' diffusion mode, dy does not move from slot to slot.
            If Difuzija Then
                Select Case Izvor
                    Case 0
                        dy += FormS2.SlojDifR(i + ori_prirast) * skala * ori_znak
                    Case 1
                        dy += FormEN13788.SlojDifR(i + ori_prirast) * skala * ori_znak
                End Select
            Else
                dy += SMatDeb(i + ori_prirast) * skala * ori_znak
            End If

            ' rec and pt take the same edge as a float and as a rounded integer; their X is not
            ' set here.
            rec(i).Y = CSng(zn(i))
            pt(i).Y = CInt(zn(i))
        Next i
        Dim PPtrenutno As Decimal
        ' Places one point per boundary from 0 to FormS2.nSlojeva + 1, each at the y of edge i +
        ' 1, so rec is read up to index nSlojeva + 2.
        For i = 0 To FormS2.nSlojeva + 1
            recT(i).X = X1 + (FormS2.SlojT(i) * stepT)
            recT(i).Y = rec(i + 1).Y

            ' An Izvor other than 0 or 1 keeps PPtrenutno and deltaPie from the previous boundary,
            ' and both start at 0.
            Select Case Izvor
                Case 0
                    PPtrenutno = FormS2.SlojPprim(i)
                    deltaPie = FormS2.SlojPie(i)
                Case 1
                    PPtrenutno = FormEN13788.SlojPsat(mesec, i)
                    deltaPie = FormEN13788.SlojPie(mesec, i)
            End Select

            ' The pressure points share the temperature scale stepT. When Difuzija reset stepT,
            ' both pressure curves span from X1 toward X2 in proportion to PPi.
            recPprim(i).X = X1 + (PPtrenutno * stepT)
            recPprim(i).Y = rec(i + 1).Y

            recPie(i).X = X1 + (deltaPie * stepT)
            recPie(i).Y = rec(i + 1).Y

            ptT(i).X = CInt(recT(i).X)
            ptT(i).Y = pt(i + 1).Y

            ptPprim(i).X = CInt(recPprim(i).X)
            ptPprim(i).Y = pt(i + 1).Y

            ptPie(i).X = CInt(recPie(i).X)
            ptPie(i).Y = pt(i + 1).Y
        Next i

        ' The inside-air point sits off the first edge by the surface drop converted to pixels. Ti
        ' 20, SlojT(0) 17 and stepT 20 put it 60 px above rec(1) when ori_znak is +1, and 60 px
        ' below when it is −1.
        rectF2.X = X1 + FormS2.Ti * stepT
        rectF2.Y = CInt(rec(1).Y - ((FormS2.Ti - FormS2.SlojT(0)) * stepT * ori_znak))

        ' After the loop, i equals FormS2.nSlojeva + 2, so the outside-air point shares its y with
        ' the last boundary point, recT(nSlojeva + 1).
        rectF1.X = X1 + (FormS2.Te * stepT)
        rectF1.Y = CInt(rec(i).Y)

        Dim p1 As New Pen(Brushes.Blue)
        Dim p2 As New Pen(Brushes.Red)
        p1.Width = 3
        p2.Width = 3
        Dim pt1 As New Point
        Dim pt2 As New Point
        pt1.X = pt(0).X
        pt2.X = pt(i).X
        Select Case orijentacija
            Case 1
                pt2.Y = sender.height - 30
                pt1.Y = 30
            Case 2
                pt2.Y = 30
                pt1.Y = sender.height - 30
        End Select



        If Temperature Then

            ' Each air circle is moved a further 10 px outward along ori_znak so it does not cover
            ' the surface point next to it.
            g.DrawEllipse(Pens.Magenta, rectF2.X - r, rectF2.Y - r - (ori_znak * 10), 2 * r, 2 * r)

            g.DrawString(Format(FormS2.Ti, "0.00"), New Font(FormOptions.FontDraw, 6), Brushes.Blue, New PointF(rectF2.X - 30, rectF2.Y - (20 * ori_znak)))

            ' Draws FormS2.nSlojeva + 1 circles. The Exit For on the last one means lines join
            ' only neighbouring drawn points, so there are nSlojeva lines.
            For i = 0 To FormS2.nSlojeva
                g.DrawEllipse(Pens.Magenta, recT(i).X - r, recT(i).Y - r, 2 * r, 2 * r)
                ' Labels are placed 20 px left of the point when ori_znak is +1 and 20 px right
                ' when it is −1.
                g.DrawString(Format(FormS2.SlojT(i), "0.00"), New Font(FormOptions.FontDraw, 6), Brushes.Blue, New PointF(recT(i).X - (20 * ori_znak), recT(i).Y - 10))
                If i = FormS2.nSlojeva Then Exit For
                g.DrawLine(p1, ptT(i), ptT(i + 1))
            Next

            g.DrawEllipse(Pens.Magenta, rectF1.X - r, rectF1.Y - r + (ori_znak * 10), 2 * r, 2 * r)
            g.DrawString(Format(FormS2.Te, "0.00"), New Font(FormOptions.FontDraw, 6), Brushes.Blue, New PointF(rectF1.X - 25, rectF1.Y + (20 * ori_znak)))
        End If

        Dim tt As String = ""
        ' Each boundary gets a magenta circle for the SlojPprim or SlojPsat value and a green
        ' circle for SlojPie, joined by a blue and a red line. For Izvor 0, a boundary where the
        ' blue value lies left of the red one is the case SubCalcDifuzija marks as condensation.
        If Difuzija Then
            For i = 0 To FormS2.nSlojeva
                g.DrawEllipse(Pens.Magenta, recPprim(i).X - r, recPprim(i).Y - r, 2 * r, 2 * r)
                g.DrawEllipse(Pens.Green, recPie(i).X - r, recPie(i).Y - r, 2 * r, 2 * r)
                Select Case Izvor
                    Case 0
                        tt = Format(FormS2.SlojPie(i), "0.00")
                    Case 1
                        ' Values from FormEN13788 are printed with three decimals, and values from
                        ' FormS2 with two.
                        tt = Format(FormEN13788.SlojPie(mesec, i), "0.000")
                End Select

                g.DrawString(tt, New Font(FormOptions.FontDraw, 6), Brushes.Green, New PointF(recPie(i).X - 35, recPie(i).Y - 10))
                Select Case Izvor
                    Case 0
                        tt = Format(FormS2.SlojPprim(i), "0.00")
                    Case 1
                        tt = Format(FormEN13788.SlojPsat(mesec, i), "0.000")
                End Select


                g.DrawString(tt, New Font(FormOptions.FontDraw, 6), Brushes.Blue, New PointF(recPprim(i).X + 10, recPprim(i).Y - 10))
                If i = FormS2.nSlojeva Then Exit For
                g.DrawLine(p2, ptPie(i), ptPie(i + 1))
                g.DrawLine(p1, ptPprim(i), ptPprim(i + 1))
            Next
        End If
        ' Only these two pens are created here; the stock Pens and Brushes used above are shared
        ' objects and are not disposed.
        p1.Dispose()
        p2.Dispose()
    End Sub

    ''' <summary>
    ''' Marks condensation per boundary and shows the result. Boundary i is flagged when
    ''' FormS2.SlojPprim(i) is below FormS2.SlojPie(i), for example 800 against 950. When
    ''' prikazDifuzije is False, the flags are still set, but the message comes from
    ''' NePostavljajuSeUsloviZaKondezaciju and both drying comments are cleared. Otherwise the
    ''' message comes from NemaKondezacije in black, or from KondezacijaUSloju followed by the
    ''' flagged indices in red.
    ''' </summary>
    Public Sub SubCalcDifuzija(Difuzija As Boolean, prikazDifuzije As Boolean)
        Dim upozorenje As String
        Dim kondezacija As String = ""
        ' All 15 flags are cleared first, so a shorter build-up keeps no flag from an earlier run.
        For i As Integer = 0 To 14
            KondezacijaBoolean(i) = False
        Next
        If Difuzija Then
            For i As Integer = 0 To FormS2.nSlojeva
                If FormS2.SlojPprim(i) < FormS2.SlojPie(i) Then
                    KondezacijaBoolean(i) = True
                End If
            Next

        End If
        upozorenje = ""
        Dim boja As System.Drawing.Color
        ' KondezacijaStatus is left unchanged on this path and keeps its last value.
        If prikazDifuzije = False Then
            upozorenje = NePostavljajuSeUsloviZaKondezaciju(FormIntro.Jezik)
            kondezacija = ""
            FormS1.KomentarDanaIsusenja = ""
            FormS1.KomentarIsusenja = ""
            boja = Color.Black
        Else
            For i As Integer = 0 To FormS2.nSlojeva
                If KondezacijaBoolean(i) = True Then
                    kondezacija += i & ","
                End If
            Next
            ' The list is built as each index followed by a comma, so flags at 1 and 3 give "1,3,"
            ' and the trailing comma stays in the message.
            If kondezacija = "" Then
                upozorenje = NemaKondezacije(FormIntro.Jezik)
                KondezacijaStatus = 0
                boja = Color.Black
            Else
                upozorenje = KondezacijaUSloju(FormIntro.Jezik)
                upozorenje += kondezacija
                KondezacijaStatus = 1
                boja = Color.Red
            End If
        End If
        ' The message is stored before SubUpozorenjeKondez runs, because that routine builds the
        ' status text from FormS1.KomentarKondez.
        FormS1.KomentarKondez = upozorenje
        SubUpozorenjeKondez(True, boja)
    End Sub

    ''' <summary>
    ''' Shows the condensation message in the status label and records a status code for the current
    ''' construction. The label joins KomentarKondez, KomentarDanaIsusenja and KomentarIsusenja with
    ''' "  ;  ". Red puts Stop.ico on the diffusion tab and stores 2. Any other colour stores 1 for
    ''' construction types 1, 2, 5 to 9 and 17 to 19, and 0 for the rest.
    ''' </summary>
    Public Sub SubUpozorenjeKondez(vidljivo As Boolean, c As Color)
        FormS1.ToolStripStatusLabelDif.ForeColor = c
        Dim tip As Integer, row As Integer, status As Integer
        FormS1.ToolStripStatusLabelDif.Text = FormS1.KomentarKondez & "  ;  " & FormS1.KomentarDanaIsusenja & "  ;  " & FormS1.KomentarIsusenja
        FormS1.ToolStripStatusLabelDif.Visible = True
        If c = Color.Red Then
            FormS1.TabPageDifuzija.ImageKey = "Stop.ico"
        Else
            FormS1.TabPageDifuzija.ImageKey = ""
        End If
        tip = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        row = MDIParent1.PodaciAll.PodaciE3.SelRow
        If c = Color.Red Then
            status = 2
        Else
            Select Case tip
                Case 1, 2, 5, 6, 7, 8, 9, 17, 18, 19
                    status = 1
                Case Else
                    status = 0
            End Select
        End If
        ' The code is written to Rezerva8DecimalMatrix at the current type and selected row, and
        ' the property grid is refreshed so it shows the new value.
        MDIParent1.PodaciAll.PodaciE3.Rezerva8DecimalMatrix(tip, row) = status
        FormStructureProperties.PropertyGrid1.Refresh()
    End Sub
    ''' <summary>
    ''' Same pattern for a second status stored in Rezerva9DecimalMatrix: if either colour is red it
    ''' stores 2; otherwise types 1 and 5 to 8 store 1 and the rest store 0.
    ''' </summary>
    Public Sub SubUpozorenjeLetnjiRezim(vidljivo As Boolean, c1 As Color, c2 As Color)
        Dim tip As Integer, row As Integer, status As Integer
        ' In VB, And binds tighter than Or, so this reads (vidljivo And c1 is red) Or c2 is red. A
        ' red c2 sets the icon even when vidljivo is False.
        If vidljivo And c1 = Color.Red Or c2 = Color.Red Then
            FormS1.TabPageLetnjiRezim.ImageKey = "Stop.ico"
        Else
            FormS1.TabPageLetnjiRezim.ImageKey = ""
        End If
        tip = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        row = MDIParent1.PodaciAll.PodaciE3.SelRow
        If c1 = Color.Red Or c2 = Color.Red Then
            status = 2
        Else
            Select Case tip
                Case 1, 5, 6, 7, 8
                    status = 1
                Case Else
                    status = 0
            End Select
        End If
        MDIParent1.PodaciAll.PodaciE3.Rezerva9DecimalMatrix(tip, row) = status
        FormStructureProperties.PropertyGrid1.Refresh()
    End Sub
    ''' <summary>
    ''' Puts Stop.ico on the layers tab when c1 is red and clears it otherwise.
    ''' </summary>
    Public Sub SubUpozorenjeU(vidljivo As Boolean, c1 As Color)
        If c1 = Color.Red Then
            FormS1.TabPageSlojevi.ImageKey = "Stop.ico"
        Else
            FormS1.TabPageSlojevi.ImageKey = ""
        End If

    End Sub

    ''' <summary>
    ''' Draws the same profiles as SubDrawDijagram from FormS2 data only. Instead of rebuilding the
    ''' edge table from dy, it shifts the zn values already present, so its result depends on what
    ''' the sketch left there in the same paint. Extra points before the first edge and after the
    ''' last are placed one temperature or pressure step away, in pixels along ori_znak.
    ''' </summary>
    Public Sub SubDrawDijagramOld(sender As Object, e As System.Windows.Forms.PaintEventArgs, oprema As Boolean, skala As Double, KonstantnaRazmera As Boolean, boja As Boolean, Ystart As Integer, Temperature As Boolean, X1 As Integer, X2 As Integer, Difuzija As Boolean, orijentacija As Integer, OpisSlojeva As Boolean, dy As Double, ori_prirast As Integer, ori_znak As Integer, gore As Double, dole As Double)
        Dim g As System.Drawing.Graphics = e.Graphics
        Dim xi As Double = 0
        Dim xStart As Double = 0, xEnd As Double = 0
        Dim rectF1 As New Rectangle
        Dim rectF2 As New Rectangle
        Dim i As Integer
        Dim dySloj As Decimal = 0
        Dim ts As New Rectangle
        Dim celzijusi As Decimal
        Dim tp As Decimal, t1 As Decimal, t2 As Decimal
        Dim stepT As Decimal
        Dim r As Integer = 4
        ts.Width = r
        ts.Height = r

        ' As in SubDrawDijagram, X2 turns from a right margin into the right edge. With Difuzija,
        ' the sum of PinternoPrim and PexternoPrim replaces the temperature scale.
        X2 = sender.width - X2
        If Temperature Then
            stepT = (X2 - X1) / FormS2.SumaT
        End If
        If Difuzija Then
            stepT = (X2 - X1) / (FormS2.PinternoPrim + FormS2.PexternoPrim)
        End If
        For i = 0 To FormS2.nSlojeva + 2
            ' ss is declared inside the loop without an initializer, so VB keeps its value between
            ' passes. It therefore accumulates the differences added at the end of each pass.
            Dim ss As Decimal
            If i > 0 Then
                If Temperature Then
                    ' Assigning a formatted value to a Decimal rounds it to two decimals through
                    ' text.
                    celzijusi = Format(FormS2.SlojT(i - 1), "0.00")
                    If orijentacija = 2 Then
                        dySloj = FormS2.SlojDeb(i)
                    Else
                        dySloj = 0
                    End If
                End If
                If Difuzija Then
                    celzijusi = Format(FormS2.SlojPprim(i - 1), "0.00")
                    Dim ss2 As Decimal = Format(FormS2.SlojPie(i - 1), "0.00")
                    If orijentacija = 2 Then
                        dySloj = FormS2.SlojDifR(i)
                    Else
                        dySloj = 0
                    End If

                End If
            End If
            If i = 1 Then
                If Temperature Then
                    tp = Format(FormS2.Ti, "0.00")
                    t1 = Format(FormS2.SlojT(0), "0.00")
                    t2 = Format(FormS2.SlojdT(0), "0.00")
                    If orijentacija = 2 Then
                        dySloj = FormS2.SlojDeb(1)
                    Else
                        dySloj = 0
                    End If
                End If
                If Difuzija Then
                    tp = Format(FormS2.PinternoPrim, "0.00")
                    t2 = Format(FormS2.SlojdPprim(0), "0.00")
                    If orijentacija = 2 Then
                        dySloj = FormS2.SlojDifR(1)
                    Else
                        dySloj = 0
                    End If
                End If
                rectF2.X = X1 - (t2 * stepT)
                ' The point before the first edge sits the first drop t2, converted to pixels,
                ' back from zn(1) along ori_znak, plus the orientation-2 thickness shift.
                zn(0) = zn(1) - t2 * stepT * ori_znak + (dySloj * skala)
                rectF2.Y = zn(0)
                rec(0).X = rectF2.X
                rec(0).Y = rectF2.Y
                pt(0).X = rectF2.X
                pt(0).Y = rectF2.Y
                rectF2.Y = dy
            End If

            If i = FormS2.nSlojeva + 1 Then
                If Temperature Then
                    tp = Format(FormS2.Te, "0.00")
                    celzijusi = Format(FormS2.SlojdT(i), "0.00")
                    If orijentacija = 2 Then
                        dySloj = FormS2.SlojDeb(i)
                    Else
                        dySloj = 0
                    End If
                End If
                If Difuzija Then
                    tp = Format(FormS2.PexternoPrim, "0.00")
                    celzijusi = Format(FormS2.SlojPprim(i), "0.00")
                    If orijentacija = 2 Then
                        dySloj = FormS2.SlojDifR(i)
                    Else
                        dySloj = 0
                    End If
                End If
                ss += celzijusi 'debljina
                rectF2.X = X1 + (ss * stepT)
                ' The edge after the last boundary is placed one celzijusi step further along
                ' ori_znak: SlojdT of that index for temperature, or the SlojPprim value for
                ' pressure.
                zn(i + 1) = zn(i) + (celzijusi * ori_znak * stepT) + (dySloj * skala)

                rectF2.Y = zn(i + 1)
                rec(i + 1).X = rectF2.X
                rec(i + 1).Y = rectF2.Y
                pt(i + 1).X = rectF2.X
                pt(i + 1).Y = rectF2.Y
            End If
            rectF2.X = X1 + (ss * stepT)
            ' Adds the thickness shift to the stored edge in place, so zn changes each time this
            ' loop runs.
            zn(i) = zn(i) + (dySloj * skala)
            rectF2.Y = zn(i)
            rec(i).X = rectF2.X
            rec(i).Y = rectF2.Y
            pt(i).X = rectF2.X
            pt(i).Y = rectF2.Y
            rectF2.Width = r
            rectF2.Height = r
            If Temperature Then
                ss += Format(FormS2.SlojdT(i), "0.00")
            End If
            If Difuzija Then
                ss += FormS2.SlojdPprim(i)
            End If

        Next i
        ' The profile x positions come straight from SlojT, SlojPprim and SlojPie; only the y
        ' values come from the edge table adjusted above.
        For i = 0 To FormS2.nSlojeva + 1
            recT(i).X = X1 + (FormS2.SlojT(i) * stepT)
            recT(i).Y = rec(i + 1).Y
            recPprim(i).X = X1 + (FormS2.SlojPprim(i) * stepT)
            recPprim(i).Y = rec(i + 1).Y
            recPie(i).X = X1 + (FormS2.SlojPie(i) * stepT)
            recPie(i).Y = rec(i + 1).Y
            ptT(i).X = CInt(recT(i).X)
            ptT(i).Y = pt(i + 1).Y
            ptPprim(i).X = CInt(recPprim(i).X)
            ptPprim(i).Y = pt(i + 1).Y
            ptPie(i).X = CInt(recPie(i).X)
            ptPie(i).Y = pt(i + 1).Y
        Next i

        rectF2.X = X1 + FormS2.Ti * stepT
        rectF2.Y = CInt(rec(1).Y - ((FormS2.Ti - FormS2.SlojT(0)) * stepT * ori_znak))

        rectF1.X = X1 + FormS2.Te * stepT
        rectF1.Y = CInt(rec(i).Y)

        Dim p1 As New Pen(Brushes.Blue)
        Dim p2 As New Pen(Brushes.Red)
        p1.Width = 3
        p2.Width = 3
        Dim pt1 As New Point
        Dim pt2 As New Point
        pt1.X = pt(0).X
        pt2.X = pt(i).X
        Select Case orijentacija
            Case 1
                pt2.Y = sender.height - 30
                pt1.Y = 30
            Case 2
                pt2.Y = 30
                pt1.Y = sender.height - 30
        End Select


        If Temperature Then
            g.DrawEllipse(Pens.Magenta, rectF2.X - r, rectF2.Y - r - (ori_znak * 10), 2 * r, 2 * r)
            g.DrawString(FormS2.Ti, New Font(FormOptions.FontDraw, 6), Brushes.Blue, New PointF(rectF2.X - 25, rectF2.Y - 20))

            For i = 0 To FormS2.nSlojeva
                g.DrawEllipse(Pens.Magenta, recT(i).X - r, recT(i).Y - r, 2 * r, 2 * r)
                g.DrawString(Format(FormS2.SlojT(i), "0.00"), New Font(FormOptions.FontDraw, 6), Brushes.Blue, New PointF(recT(i).X - 25, recT(i).Y - 10))
                If i = FormS2.nSlojeva Then Exit For
                g.DrawLine(p1, ptT(i), ptT(i + 1))
            Next

            g.DrawEllipse(Pens.Magenta, rectF1.X - r, rectF1.Y - r + (ori_znak * 10), 2 * r, 2 * r)
            g.DrawString(FormS2.Te, New Font(FormOptions.FontDraw, 6), Brushes.Blue, New PointF(rectF1.X - 25, rectF1.Y + 10))
        End If

        If Difuzija Then
            For i = 0 To FormS2.nSlojeva
                g.DrawEllipse(Pens.Magenta, recPprim(i).X - r, recPprim(i).Y - r, 2 * r, 2 * r)
                g.DrawEllipse(Pens.Green, recPie(i).X - r, recPie(i).Y - r, 2 * r, 2 * r)

                g.DrawString(Format(FormS2.SlojPie(i), "0.00"), New Font(FormOptions.FontDraw, 6), Brushes.Green, New PointF(recPie(i).X - 20, recPie(i).Y - 10))
                g.DrawString(Format(FormS2.SlojPprim(i), "0.00"), New Font(FormOptions.FontDraw, 6), Brushes.Blue, New PointF(recPprim(i).X + 10, recPprim(i).Y - 10))
                If i = FormS2.nSlojeva Then Exit For
                g.DrawLine(p2, ptPie(i), ptPie(i + 1))
                g.DrawLine(p1, ptPprim(i), ptPprim(i + 1))
            Next
        End If
        p1.Dispose()
        p2.Dispose()

    End Sub


    ''' <summary>
    ''' Draws one band per slot from 1 to nSlojeva, stepping dy by each slot's thickness × skala ×
    ''' ori_znak, and records the band edges in zn. A two-material slot in draw mode "C" is drawn as
    ''' alternating strips of both materials; any other slot is a single full-width band. Without
    ''' Difuzija, drawing ends at the first slot thicker than MaxDebljinaSlojaZaCrtanje, so that
    ''' slot and all later slots stay undrawn.
    ''' </summary>
    Public Sub SubDrawSklop(sender As Object, e As System.Windows.Forms.PaintEventArgs, oprema As Boolean, skala As Double, KonstantnaRazmera As Boolean, boja As Boolean, Ystart As Integer, Temperature As Boolean, X1 As Integer, X2 As Integer, Difuzija As Boolean, orijentacija As Integer, OpisSlojeva As Boolean, dy As Double, ori_prirast As Integer, ori_znak As Integer, gore As Double, dole As Double)
        Dim g As System.Drawing.Graphics = e.Graphics
        Dim xi As Double = 0
        Dim xStart As Double = 0, xEnd As Double = 0, yEnd As Double = 0
        Dim rectF1 As New Rectangle
        Dim rectF2 As New Rectangle
        Dim rectF4 As New Rectangle
        Dim rectF5 As New Rectangle
        Dim r As Integer = 0
        Dim stepT As Decimal
        For i As Integer = 1 To nSlojeva
            If Not Difuzija Then
                If SMatDeb(i) > MaxDebljinaSlojaZaCrtanje Then Exit Sub
            End If
            If SMat1Sir(i) > 0 And SHet(i) Then
                If SMatDraw(i) <> "C" Then
                    GoTo 10
                End If
                If orijentacijaHor Then
                    ' Called for its side effects on the ori* anchors; inside the strip loop, the
                    ' y it returns is replaced by dy.
                    rectF1.Y = FunOrijentacija(sender, orijentacija, rectF1.Y, i, skala)
                Else
                    rectF1.X = FunOrijentacija(sender, orijentacija, rectF1.X, i, skala)
                End If

                xi = 0
                ' Draws 41 strip pairs from oriXstart, each (SMat1Sir + SMat2Sir) × skala wide.
                ' Widths 5 and 45 at skala 3 give 150 px per pair and 6150 px in all, and anything
                ' past the control edge is clipped.
                For ii As Integer = 0 To 40
                    If orijentacijaHor Then
                        xStart = oriXstart + ((SMat1Sir(i) + SMat2Sir(i)) * ii * skala)

                        rectF1.X = CInt(xStart)
                        rectF1.Y = CInt(dy)
                        ' The fill rectangles start 1 px right of and below the outline and are 1
                        ' px smaller, so the fill stays inside the black outline.
                        rectF4.X = CInt(xStart + 1)
                        rectF4.Y = CInt(dy + 1)
                        rectF1.Width = CInt(SMat1Sir(i) * skala)
                        rectF4.Width = CInt(rectF1.Width - 1)
                        rectF1.Height = CInt(SMatDeb(i) * skala)
                        rectF4.Height = CInt(rectF1.Height - 1)
                        xEnd = xStart + rectF1.Width
                        rectF2.X = CInt(xEnd)
                        rectF2.Y = rectF1.Y
                        rectF5.X = CInt(xEnd + 1)
                        rectF5.Y = rectF4.Y
                        rectF2.Width = CInt(SMat2Sir(i) * skala)
                        rectF5.Width = CInt(rectF2.Width - 1)
                        rectF2.Height = rectF1.Height
                        rectF5.Height = rectF4.Height
                    Else
                        yStart = 30 + ((SMat1Sir(i) + SMat2Sir(i)) * ii * skala)
                        rectF1.Y = CInt(yStart)
                        rectF4.X = rectF1.X + 1
                        rectF4.Y = CInt(yStart + 1)
                        rectF1.Height = CInt(SMat1Sir(i) * skala)
                        rectF4.Height = CInt(rectF1.Height - 1)
                        rectF1.Width = CInt(SMatDeb(i) * skala)
                        rectF4.Width = CInt(rectF1.Width - 1)
                        yEnd = yStart + rectF1.Height
                        rectF2.Y = CInt(yEnd)
                        rectF2.X = rectF1.X
                        rectF5.Y = CInt(yEnd + 1)
                        rectF5.X = rectF2.X + 1
                        rectF2.Height = CInt(SMat2Sir(i) * skala)
                        rectF5.Height = CInt(rectF2.Height - 1)
                        rectF2.Width = rectF1.Width
                        rectF5.Width = CInt(rectF2.Width - 1)
                    End If
                    ' MyBrush is shared, so the colour is decoded right before each fill. When
                    ' boja is False, only the outlines are drawn.
                    SubColorDecoder(SMat1Col1(i))
                    g.DrawRectangle(Pens.Black, rectF1)
                    If boja Then g.FillRectangle(MyBrush, rectF4)
                    SubColorDecoder(SMat2Col1(i))
                    g.DrawRectangle(Pens.Black, rectF2)
                    If boja Then g.FillRectangle(MyBrush, rectF5)
                Next ii
                rectF1.Height = CInt(SMatDeb(i) * skala)
                rectF1.Y = CInt(dy)
                If orijentacija = 1 Then
                    zn(i) = rectF1.Y
                End If
                If orijentacija = 2 Then
                    zn(i) = rectF1.Y + rectF1.Height
                End If

                ' The striped path sizes its strips and steps dy by SMatDeb in both modes.
                dy += SMatDeb(i + ori_prirast) * skala * ori_znak
                Continue For
            End If
10:         If orijentacijaHor Then
                rectF1.X = CInt(oriXstart)
                rectF4.X = rectF1.X + 1
                rectF1.Y = CInt(dy)
                rectF4.Y = rectF1.Y + 1
                ' The band spans the control width from oriXstart. In diffusion mode its height is
                ' SlojDifR × skala, for example 0.5 × 40 = 20 px.
                rectF1.Width = sender.Width
                If Difuzija Then
                    rectF1.Height = FormS2.SlojDifR(i) * skala
                Else
                    rectF1.Height = CInt(SMatDeb(i) * skala)
                End If
                rectF4.Width = rectF1.Width - 1
                rectF4.Height = rectF1.Height - 1

                If orijentacija = 1 Then
                    zn(i) = rectF1.Y
                End If
                If orijentacija = 2 Then
                    zn(i) = rectF1.Y + rectF1.Height
                End If

                If Difuzija Then
                    dy += FormS2.SlojDifR(i + ori_prirast) * skala * ori_znak
                Else
                    dy += SMatDeb(i + ori_prirast) * skala * ori_znak
                End If
            End If

            ' Mode "B" paints the band in the second material's colour; every other mode uses the
            ' first material's colour.
            If SMatDraw(i) = "B" Then
                SubColorDecoder(SMat2Col1(i))
            Else
                SubColorDecoder(SMat1Col1(i))
            End If

            g.DrawRectangle(Pens.Black, rectF1)
            If boja Then g.FillRectangle(MyBrush, rectF4)

            ' Replaces the orientation-dependent edge stored above with the band's top, so for
            ' bands drawn on this path zn(i) ends as the top edge in both orientations.
            zn(i) = CInt(rectF1.Y)
        Next
    End Sub

    ''' <summary>
    ''' Same band and strip drawing as SubDrawSklop, but every slot is sized by SMatDeb, with no
    ''' Difuzija sizing and no stop at thick layers. Slots that are not striped are always drawn as
    ''' horizontal bands.
    ''' </summary>
    Public Sub SubDrawSklopBibl(sender As Object, e As System.Windows.Forms.PaintEventArgs, oprema As Boolean, skala As Double, KonstantnaRazmera As Boolean, boja As Boolean, Ystart As Integer, Temperature As Boolean, X1 As Integer, X2 As Integer, Difuzija As Boolean, orijentacija As Integer, OpisSlojeva As Boolean, dy As Double, ori_prirast As Integer, ori_znak As Integer, gore As Double, dole As Double)
        Dim g As System.Drawing.Graphics = e.Graphics
        Dim xi As Double = 0
        Dim xStart As Double = 0, xEnd As Double = 0, yEnd As Double = 0
        Dim rectF1 As New Rectangle
        Dim rectF2 As New Rectangle
        Dim rectF4 As New Rectangle
        Dim rectF5 As New Rectangle
        Dim r As Integer = 0
        Dim stepT As Decimal
        For i As Integer = 1 To nSlojeva
            If SMat1Sir(i) > 0 And SHet(i) Then
                If SMatDraw(i) <> "C" Then
                    GoTo 10
                End If
                rectF1.Y = FunOrijentacija(sender, orijentacija, rectF1.Y, i, skala)

                xi = 0
                For ii As Integer = 0 To 40
                    If orijentacijaHor Then
                        xStart = oriXstart + ((SMat1Sir(i) + SMat2Sir(i)) * ii * skala)

                        rectF1.X = CInt(xStart)
                        rectF1.Y = CInt(dy)
                        rectF4.X = CInt(xStart + 1)
                        rectF4.Y = CInt(dy + 1)
                        rectF1.Width = CInt(SMat1Sir(i) * skala)
                        rectF4.Width = CInt(rectF1.Width - 1)
                        rectF1.Height = CInt(SMatDeb(i) * skala)
                        rectF4.Height = CInt(rectF1.Height - 1)
                        xEnd = xStart + rectF1.Width
                        rectF2.X = CInt(xEnd)
                        rectF2.Y = rectF1.Y
                        rectF5.X = CInt(xEnd + 1)
                        rectF5.Y = rectF4.Y
                        rectF2.Width = CInt(SMat2Sir(i) * skala)
                        rectF5.Width = CInt(rectF2.Width - 1)
                        rectF2.Height = rectF1.Height
                        rectF5.Height = rectF4.Height
                    Else
                        yStart = 30 + ((SMat1Sir(i) + SMat2Sir(i)) * ii * skala)
                        rectF1.Y = CInt(yStart)
                        rectF4.X = rectF1.X + 1
                        rectF4.Y = CInt(yStart + 1)
                        rectF1.Height = CInt(SMat1Sir(i) * skala)
                        rectF4.Height = CInt(rectF1.Height - 1)
                        rectF1.Width = CInt(SMatDeb(i) * skala)
                        rectF4.Width = CInt(rectF1.Width - 1)
                        yEnd = yStart + rectF1.Height
                        rectF2.Y = CInt(yEnd)
                        rectF2.X = rectF1.X
                        rectF5.Y = CInt(yEnd + 1)
                        rectF5.X = rectF2.X + 1
                        rectF2.Height = CInt(SMat2Sir(i) * skala)
                        rectF5.Height = CInt(rectF2.Height - 1)
                        rectF2.Width = rectF1.Width
                        rectF5.Width = CInt(rectF2.Width - 1)
                    End If
                    SubColorDecoder(SMat1Col1(i))
                    g.DrawRectangle(Pens.Black, rectF1)
                    If boja Then g.FillRectangle(MyBrush, rectF4)
                    SubColorDecoder(SMat2Col1(i))
                    g.DrawRectangle(Pens.Black, rectF2)
                    If boja Then g.FillRectangle(MyBrush, rectF5)
                Next ii
                rectF1.Height = CInt(SMatDeb(i) * skala)
                rectF1.Y = CInt(dy)
                If orijentacija = 1 Then
                    zn(i) = rectF1.Y
                End If
                If orijentacija = 2 Then
                    zn(i) = rectF1.Y + rectF1.Height
                End If

                dy += SMatDeb(i + ori_prirast) * skala * ori_znak
                Continue For
            End If
10:         rectF1.X = CInt(oriXstart)
            rectF4.X = rectF1.X + 1
            rectF1.Y = CInt(dy)
            rectF4.Y = rectF1.Y + 1
            rectF1.Width = sender.Width
            rectF1.Height = CInt(SMatDeb(i) * skala)
            rectF4.Width = rectF1.Width - 1
            rectF4.Height = rectF1.Height - 1
            If orijentacija = 1 Then
                zn(i) = rectF1.Y
            End If
            If orijentacija = 2 Then
                zn(i) = rectF1.Y + rectF1.Height
            End If

            dy += SMatDeb(i + ori_prirast) * skala * ori_znak

            If SMatDraw(i) = "B" Then
                SubColorDecoder(SMat2Col1(i))
            Else
                SubColorDecoder(SMat1Col1(i))
            End If

            g.DrawRectangle(Pens.Black, rectF1)
            If boja Then g.FillRectangle(MyBrush, rectF4)

            zn(i) = CInt(rectF1.Y)
        Next i
    End Sub

    ''' <summary>
    ''' Draws the selection highlight, layer markers, layer buttons and labels. Only the buttons of
    ''' layers not drawn are hidden: a change of a button's visibility repaints the sketch.
    ''' </summary>
    Public Sub SubDrawOprema(sender As Object, e As System.Windows.Forms.PaintEventArgs, oprema As Boolean, skala As Double, KonstantnaRazmera As Boolean, boja As Boolean, Ystart As Integer, Temperature As Boolean, X1 As Integer, X2 As Integer, Difuzija As Boolean, orijentacija As Integer, OpisSlojeva As Boolean, dy As Double, ori_prirast As Integer, ori_znak As Integer, gore As Double, dole As Double)
        Dim g As System.Drawing.Graphics = e.Graphics
        Dim rectF1 As New Rectangle
        Dim rectF3 As New RectangleF
        Dim ddy As Integer = 0
        Dim s As String, s0 As String
        Dim b As Button
        ' Buttons for slots 1 to 9 are hidden when markers are off or when the slot is at or past
        ' nSlojeva, and the loop shows the rest again. With nSlojeva 4 from SubDebljinaSklopa,
        ' buttons 1 to 3 stay and buttons 4 to 9 are hidden.
        If Not AnteneBoolean Or nSlojeva <= 1 Then FormS1.ButtonSloj1.Visible = False
        If Not AnteneBoolean Or nSlojeva <= 2 Then FormS1.ButtonSloj2.Visible = False
        If Not AnteneBoolean Or nSlojeva <= 3 Then FormS1.ButtonSloj3.Visible = False
        If Not AnteneBoolean Or nSlojeva <= 4 Then FormS1.ButtonSloj4.Visible = False
        If Not AnteneBoolean Or nSlojeva <= 5 Then FormS1.ButtonSloj5.Visible = False
        If Not AnteneBoolean Or nSlojeva <= 6 Then FormS1.ButtonSloj6.Visible = False
        If Not AnteneBoolean Or nSlojeva <= 7 Then FormS1.ButtonSloj7.Visible = False
        If Not AnteneBoolean Or nSlojeva <= 8 Then FormS1.ButtonSloj8.Visible = False
        If Not AnteneBoolean Or nSlojeva <= 9 Then FormS1.ButtonSloj9.Visible = False
        ' Covers only the real layers, since at this point nSlojeva is the first empty slot.
        For i As Integer = 1 To nSlojeva - 1
            ' The highlight frame is the layer's full-width band at dy. It is built for every
            ' layer but drawn only for SslojSelected.
            If HighlightSelected Then
                If orijentacijaHor Then
                    rectF1.X = oriXstart
                    rectF1.Y = CInt(dy)
                    rectF1.Width = sender.Width
                    Dim slojDeb As Decimal = SMatDeb(i)
                    If Temperature Then
                        slojDeb = SMatDeb(i)
                    End If
                    If Difuzija Then
                        slojDeb = FormS2.SlojDifR(i)
                    End If
                    rectF1.Height = CInt(slojDeb * skala)
                End If
                If i = SslojSelected Then
                    Dim p As New Pen(Brushes.Magenta)
                    p.Width = 3
                    g.DrawRectangle(p, rectF1)
                End If
            End If

            ' Without markers only the dy step at the end of the loop is taken, so the highlight
            ' frame of the next layer starts below this one.
            If Not AnteneBoolean Then
                dy += If(Difuzija, FormS2.SlojDifR(i + ori_prirast), SMatDeb(i + ori_prirast)) * skala * ori_znak
                Continue For
            End If
            If orijentacijaHor Then
                ' Markers step 20 px right per layer from oriX. Each marker's y is dy plus half
                ' the layer's height in pixels, so it sits in the middle of the band.
                rectF3.X = oriX + 20
                If Difuzija Then
                    rectF3.Y = dy + (FormS2.SlojDifR(i) * skala / 2)
                Else : rectF3.Y = dy + (FormS2.SlojDeb(i) * skala / 2)
                End If
                oriX += 20
            End If
            rectF3.Width = 4
            rectF3.Height = 4
            g.FillRectangle(Brushes.Black, rectF3)
            ' Only slots 1 to 9 have a form button. For higher slots, b remains the Button created
            ' here, which is not added to any form, so moving it shows nothing.
            b = New Button
            Select Case i
                Case 1
                    b = FormS1.ButtonSloj1
                Case 2
                    b = FormS1.ButtonSloj2
                Case 3
                    b = FormS1.ButtonSloj3
                Case 4
                    b = FormS1.ButtonSloj4
                Case 5
                    b = FormS1.ButtonSloj5
                Case 6
                    b = FormS1.ButtonSloj6
                Case 7
                    b = FormS1.ButtonSloj7
                Case 8
                    b = FormS1.ButtonSloj8
                Case 9
                    b = FormS1.ButtonSloj9
            End Select


            ' Places the button's top-left corner on the marker square.
            b.Left = rectF3.X
            b.Top = rectF3.Y
            b.Visible = True

            ' With OpisSlojeva, each layer gets a line of text, stacked 10 px apart from oriYup,
            ' and a leader line from under its text down to its marker. The selected layer's text
            ' is magenta when highlighting is on; otherwise the text is black on a white control
            ' and lime on any other background.
            If OpisSlojeva Then
                Dim p1 As New Pen(Brushes.Black)
                If orijentacijaHor Then
                    oriY1 = FunOrijentacija(sender, orijentacija, oriY1, i, skala)
                    If i = SslojSelected And HighlightSelected Then
                        p1.Brush = Brushes.Magenta
                    Else

                        If sender.backcolor = Color.White Then
                            p1.Brush = Brushes.Black
                        Else
                            p1.Brush = Brushes.Lime
                        End If
                    End If
                    ' For example, the line for layer 2 is "2: ", then SMatOpis(2), then " d=12
                    ' cm", and in diffusion mode " , r=0.5 m" is appended.
                    s = " d=" & CStr(SMatDeb(i)) & " cm"
                    If Difuzija Then s = s & " , r=" & CStr(FormS2.SlojDifR(i)) & " m"
                    g.DrawString(i.ToString & ": " & SMatOpis(i) & s, New Font(FormOptions.FontDraw, 6), p1.Brush, New PointF(rectF3.X - 3, oriYup + ddy))
                    g.DrawLine(Pens.Black, rectF3.X + rectF3.Width / 2, oriYup + ddy + 8, rectF3.X + rectF3.Width / 2, rectF3.Y)
                    ddy += 10
                End If
            Else
                If orijentacijaHor Then
                    oriY1 = FunOrijentacija(sender, orijentacija, oriY1, i, skala)
                    ' Without descriptions, only the number is printed at oriYup, with a line from
                    ' oriY3 down to the marker.
                    g.DrawString(i.ToString, New Font(FormOptions.FontDraw, 8), Brushes.Black, New PointF(rectF3.X - 3, oriYup))
                    g.DrawLine(Pens.Black, rectF3.X + rectF3.Width / 2, oriY3, rectF3.X + rectF3.Width / 2, rectF3.Y)
                End If
            End If

            ' dy steps by the same rule as the bands, so each marker stays level with its layer.
            If Difuzija Then
                dy += FormS2.SlojDifR(i + ori_prirast) * skala * ori_znak
            Else
                dy += SMatDeb(i + ori_prirast) * skala * ori_znak
            End If

        Next

        s = ""
        s0 = ""
        ' With markers on, the inside and outside labels come from Unutra and Spolja in the
        ' current language; otherwise they are the letters i and e. They are drawn at gore and
        ' dole, which FunDrawCaseOrijentacija set.
        If AnteneBoolean Then
            s = Unutra(FormIntro.Jezik)
            s0 = Spolja(FormIntro.Jezik)
        Else
            s = "i"
            s0 = "e"
        End If
        If orijentacijaHor Then
            g.DrawString(s, New Font(FormOptions.FontDraw, 9), Brushes.Red, New PointF(24, gore))
            g.DrawString(s0, New Font(FormOptions.FontDraw, 9), Brushes.Blue, New PointF(24, dole))
        End If
    End Sub
    ''' <summary>
    ''' Draws the marker and label pass for every slot from 1 to nSlojeva, without buttons or
    ''' highlight frames. The inside and outside labels are drawn in every orientation.
    ''' </summary>
    Public Sub SubDrawOpremaBibl(sender As Object, e As System.Windows.Forms.PaintEventArgs, oprema As Boolean, skala As Double, KonstantnaRazmera As Boolean, boja As Boolean, Ystart As Integer, Temperature As Boolean, X1 As Integer, X2 As Integer, Difuzija As Boolean, orijentacija As Integer, OpisSlojeva As Boolean, dy As Double, ori_prirast As Integer, ori_znak As Integer, gore As Double, dole As Double)
        Dim g As System.Drawing.Graphics = e.Graphics
        Dim rectF3 As New RectangleF
        Dim ddy As Integer = 0
        Dim s As String, s0 As String
        For i As Integer = 1 To nSlojeva

            rectF3.X = oriX + 20
            ' The marker's y is dy plus half the raw SMatDeb value, not multiplied by skala, while
            ' dy itself steps by thickness × skala.
            rectF3.Y = dy + (SMatDeb(i) / 2)
            oriX += 20
            rectF3.Width = 4
            rectF3.Height = 4
            g.FillRectangle(Brushes.Black, rectF3)


            If OpisSlojeva Then
                Dim p1 As New Pen(Brushes.Black)
                If orijentacijaHor Then
                    oriY1 = FunOrijentacija(sender, orijentacija, oriY1, i, skala)
                    If i = SslojSelected And HighlightSelected Then
                        p1.Brush = Brushes.Magenta
                    Else

                        If sender.backcolor = Color.White Then
                            p1.Brush = Brushes.Black
                        Else
                            p1.Brush = Brushes.Lime
                        End If
                    End If
                    s = " d=" & CStr(SMatDeb(i)) & " cm"
                    If Difuzija Then s = s & " , r=" & CStr(FormS2.SlojDifR(i)) & " m"
                    g.DrawString(i.ToString & ": " & SMatOpis(i) & s, New Font(FormOptions.FontDraw, 7), p1.Brush, New PointF(rectF3.X - 3, oriYup + ddy))
                    g.DrawLine(Pens.Black, rectF3.X + rectF3.Width / 2, oriYup + ddy + 8, rectF3.X + rectF3.Width / 2, rectF3.Y)
                    ddy += 10
                End If
            Else
                oriY1 = FunOrijentacija(sender, orijentacija, oriY1, i, skala)
                g.DrawString(i.ToString, New Font(FormOptions.FontDraw, 10), Brushes.Black, New PointF(rectF3.X - 3, oriYup))
                g.DrawLine(Pens.Black, rectF3.X + rectF3.Width / 2, oriY3, rectF3.X + rectF3.Width / 2, rectF3.Y)
            End If

            dy += SMatDeb(i + ori_prirast) * skala * ori_znak

        Next

        s = ""
        s0 = ""
        If AnteneBoolean Then
            s = Unutra(FormIntro.Jezik)
            s0 = Spolja(FormIntro.Jezik)
        Else
            s = "i"
            s0 = "e"
        End If

        ' Unlike SubDrawOprema, the inside and outside labels are drawn whatever orijentacijaHor
        ' is.
        g.DrawString(s, New Font(FormOptions.FontDraw, 10), Brushes.Red, New PointF(24, gore))
        g.DrawString(s0, New Font(FormOptions.FontDraw, 10), Brushes.Blue, New PointF(24, dole))

    End Sub

    ''' <summary>
    ''' Self-contained painter driven by OrijentacijaSklopa. It clears the control to white and lets
    ''' FunOrijentacija set the slot order and the anchors. It then draws bands or columns at
    ''' positions that FunOrijentacija accumulates, followed by markers and labels when oprema is
    ''' True. Fills are always drawn, because there is no boja switch.
    ''' </summary>
    Public Sub SubDraw2(sender As Object, e As System.Windows.Forms.PaintEventArgs, oprema As Boolean, skala As Double)
        Dim g As System.Drawing.Graphics = e.Graphics
        g.Clear(Color.White)
        Dim xi As Double = 0
        Dim xStart As Double = 0, yStart As Double = 0, xEnd As Double = 0, yEnd As Double = 0
        Dim rectF1 As New Rectangle
        Dim rectF2 As New Rectangle
        Dim rectF3 As New RectangleF
        Dim rectF4 As New RectangleF
        Dim i As Integer
        oriY1 = 0
        oriX1 = 0
        ' Called with i 1 and scale 0 only to set oriA, oriB, oriSt, oriXstart, oriYStart and the
        ' label anchors; its return value is dropped.
        FunOrijentacija(sender, OrijentacijaSklopa, 0, 1, 0)
        rectF1.X = oriXstart
        rectF1.Y = oriYStart
        oriX = 50
        oriY = 30
        oriY1 = rectF1.Y

        ' An empty slot ends the loop for orientations 1, 3 and 5, and is skipped for orientation
        ' 4. Orientation 2 walks from 13 down to 1, so the empty top slots come first; those
        ' passes go on to the drawing code at zero thickness without passing the branch that sets
        ' orijentacijaHor, which keeps its last value.
        For i = oriA To oriB Step oriSt
            If OrijentacijaSklopa = 1 And SMatDeb(i) <= 0 Then Exit For
            If OrijentacijaSklopa = 2 And SMatDeb(i) <= 0 Then
            ElseIf OrijentacijaSklopa = 3 And SMatDeb(i) <= 0 Then
                Exit For
            ElseIf OrijentacijaSklopa = 4 And SMatDeb(i) <= 0 Then
                GoTo 101
            ElseIf OrijentacijaSklopa = 5 And SMatDeb(i) <= 0 Then
                Exit For
            ElseIf OrijentacijaSklopa < 5 Then
                orijentacijaHor = True
            Else
                orijentacijaHor = False
            End If

            If SMat1Sir(i) > 0 And SHet(i) Then
                If orijentacijaHor Then
                    ' rectF1.Y accumulates, because FunOrijentacija adds a neighbouring slot's
                    ' thickness to it on each call: for example 30 + 10 × 3 = 60 for a 10-thick
                    ' slot at scale 3 in orientation 1.
                    rectF1.Y = FunOrijentacija(sender, OrijentacijaSklopa, rectF1.Y, i, skala)
                Else
                    rectF1.X = FunOrijentacija(sender, OrijentacijaSklopa, rectF1.X, i, skala)
                End If
                xi = 0
                For ii As Integer = 0 To 40
                    If orijentacijaHor Then
                        xStart = oriXstart + ((SMat1Sir(i) + SMat2Sir(i)) * ii * skala)

                        rectF1.X = CInt(xStart)
                        rectF3.X = xStart + 1
                        rectF3.Y = rectF1.Y + 1
                        rectF1.Width = CInt(SMat1Sir(i) * skala)
                        rectF3.Width = rectF1.Width - 1
                        rectF1.Height = CInt(SMatDeb(i) * skala)
                        rectF3.Height = rectF1.Height - 1
                        xEnd = xStart + rectF1.Width
                        rectF2.X = CInt(xEnd)
                        rectF2.Y = rectF1.Y
                        rectF4.X = xEnd + 1
                        rectF4.Y = rectF2.Y + 1
                        rectF2.Width = CInt(SMat2Sir(i) * skala)
                        rectF4.Width = rectF2.Width - 1
                        rectF2.Height = rectF1.Height
                        rectF4.Height = rectF2.Height - 1
                    Else
                        yStart = 30 + ((SMat1Sir(i) + SMat2Sir(i)) * ii * skala)
                        rectF1.Y = CInt(yStart)
                        rectF3.X = rectF1.X + 1
                        rectF3.Y = yStart + 1
                        rectF1.Height = CInt(SMat1Sir(i) * skala)
                        rectF3.Height = rectF1.Height - 1
                        rectF1.Width = CInt(SMatDeb(i) * skala)
                        rectF3.Width = rectF1.Width - 1
                        yEnd = yStart + rectF1.Height
                        rectF2.Y = CInt(yEnd)
                        rectF2.X = rectF1.X
                        rectF4.Y = yEnd + 1
                        rectF4.X = rectF2.X + 1
                        rectF2.Height = CInt(SMat2Sir(i) * skala)
                        rectF4.Height = rectF2.Height - 1
                        rectF2.Width = rectF1.Width
                        rectF4.Width = rectF2.Width - 1
                    End If
                    SubColorDecoder(SMat1Col1(i))
                    g.DrawRectangle(Pens.Black, rectF1)
                    g.FillRectangle(MyBrush, rectF3)
                    SubColorDecoder(SMat2Col1(i))
                    g.DrawRectangle(Pens.Black, rectF2)
                    g.FillRectangle(MyBrush, rectF4)
                Next ii
            Else
                If orijentacijaHor Then
                    rectF1.X = CInt(oriXstart)
                    rectF3.X = rectF1.X + 1
                    rectF1.Y = FunOrijentacija(sender, OrijentacijaSklopa, rectF1.Y, i, skala)
                    rectF3.Y = rectF1.Y + 1
                    rectF1.Width = sender.width
                    rectF1.Height = CInt(SMatDeb(i) * skala)
                    rectF3.Width = rectF1.Width - 1
                    rectF3.Height = rectF1.Height - 1
                Else
                    ' Vertical columns start at y 30 and span the control height, while x
                    ' accumulates the same way y does for bands.
                    rectF1.Y = 30
                    rectF1.X = FunOrijentacija(sender, OrijentacijaSklopa, rectF1.X, i, skala)
                    rectF1.Height = sender.Height
                    rectF1.Width = CInt(SMatDeb(i) * skala)
                    rectF3.Y = rectF1.Y + 1
                    rectF3.X = rectF1.X + 1
                    rectF3.Height = rectF1.Height - 1
                    rectF3.Width = rectF1.Width - 1
                End If
                SubColorDecoder(SMat1Col1(i))
                g.DrawRectangle(Pens.Black, rectF1)
                g.FillRectangle(MyBrush, rectF3)
            End If
101:    Next

        ' The marker pass repeats the same stopping rules and restarts from oriXstart and
        ' oriYStart once FunOrijentacija has reset the anchors.
        If Not oprema Then Exit Sub
        Dim ori_znak As Integer, deltaY As Double
        ' i is wherever the band loop stopped; this call only resets the anchors, and its return
        ' value is dropped.
        FunOrijentacija(sender, OrijentacijaSklopa, 0, i, skala)
        rectF1.X = oriXstart
        rectF1.Y = oriYStart
        For i = oriA To oriB Step oriSt
            If OrijentacijaSklopa = 1 And SMatDeb(i) <= 0 Then Exit For
            If OrijentacijaSklopa = 2 And SMatDeb(i) <= 0 Then
            ElseIf OrijentacijaSklopa = 3 And SMatDeb(i) <= 0 Then
                Exit For
            ElseIf OrijentacijaSklopa = 4 And SMatDeb(i) <= 0 Then
                ' The jump goes straight to the end labels, so for orientation 4 the first empty
                ' slot ends the markers, whereas the band loop only skipped it.
                GoTo 102
            ElseIf OrijentacijaSklopa = 5 And SMatDeb(i) <= 0 Then
                Exit For
            End If
            If HighlightSelected Then
                If orijentacijaHor Then
                    rectF1.X = oriXstart
                    rectF1.Y = FunOrijentacija(sender, OrijentacijaSklopa, rectF1.Y, i, skala)
                    rectF1.Width = sender.width
                    rectF1.Height = CInt(SMatDeb(i) * skala)
                Else
                    rectF1.Y = 30
                    rectF1.X = FunOrijentacija(sender, OrijentacijaSklopa, rectF1.X, i, skala)
                    rectF1.Height = sender.Height
                    rectF1.Width = CInt(SMatDeb(i) * skala)
                End If
                If i = SslojSelected Then
                    Dim p As New Pen(Brushes.Magenta)
                    p.Width = 3
                    g.DrawRectangle(p, rectF1)
                End If
            End If
            ' Horizontal layout: the number goes above at oriYup, with a line from oriY3 to the
            ' middle of the band at oriY1 + oriY2 / 2. Vertical layout: the number goes left of
            ' the columns, with a line across to the middle of the column.
            If orijentacijaHor Then
                oriY1 = FunOrijentacija(sender, OrijentacijaSklopa, oriY1, i, skala)
                g.DrawString(i.ToString, New Font(FormOptions.FontDraw, 10), Brushes.Black, New PointF(oriX + 4, oriYup))
                g.DrawLine(Pens.Black, oriX + 10, oriY3, oriX + 10, oriY1 + oriY2 / 2)
            Else
                oriX1 = FunOrijentacija(sender, OrijentacijaSklopa, oriX1, i, skala)
                g.DrawString(i.ToString, New Font(FormOptions.FontDraw, 10), Brushes.Black, New PointF(oriXstart - 40, oriY + 4))
                g.DrawLine(Pens.Black, oriXstart - 20, oriY + 12, oriXstart + (oriX1 + oriX2 / 2), oriY + 12)

            End If

            If orijentacijaHor Then

                ' Markers step 20 px right per layer, or 20 px down for columns. In the column
                ' case oriXout is also moved past the current column, so the outside label follows
                ' the last column.
                rectF3.X = oriX + 8
                rectF3.Y = oriY1 + oriY2 / 2 - 2
                oriX += 20
            Else

                rectF3.Y = oriY + 10
                rectF3.X = oriXstart + (oriX1 + oriX2 / 2) - 2
                oriY += 20
                oriXout = oriXstart + (oriX1 + oriX2) + 10
            End If
            rectF3.Width = 4
            rectF3.Height = 4
            g.FillRectangle(Brushes.Black, rectF3)

        Next
102:    Dim s As String, s0 As String
        ' The inside and outside labels go where FunOrijentacija last put oriXin, oriYin, oriXout
        ' and oriYout.
        s = EvdaRen.JezikNamespace.ModuleJezik.Unutra(FormIntro.Jezik)
        s0 = EvdaRen.JezikNamespace.ModuleJezik.Spolja(FormIntro.Jezik)

        If orijentacijaHor Then
            g.DrawString(s, New Font(FormOptions.FontDraw, 10), Brushes.Red, New PointF(oriXin, oriYin))
            g.DrawString(s0, New Font(FormOptions.FontDraw, 10), Brushes.Blue, New PointF(oriXout, oriYout))
        Else

            g.DrawString(s, New Font(FormOptions.FontDraw, 10), Brushes.Red, New PointF(oriXin, oriYin))
            g.DrawString(s0, New Font(FormOptions.FontDraw, 10), Brushes.Blue, New PointF(oriXout, oriYout))
        End If


    End Sub

    ''' <summary>
    ''' Sets the anchors for one orientation and returns rectY moved by one slot's thickness × sc.
    ''' Orientations 1 and 5 add slot i − 1. Orientation 2, which walks down from 13, adds slot i +
    ''' 1. Orientations 3 and 4 subtract slot i and stack upward from oriYStart = height − 50.
    ''' Example for orientation 1: rectY 30, SMatDeb(1) 10, sc 3 and i 2 return 60. Any other
    ''' orientation changes nothing and returns rectY as given.
    ''' </summary>
    Public Function FunOrijentacija(sender As Object, orijentacija As Integer, rectY As Double, i As Integer, sc As Double)
        Dim naziv As Object = sender.name
        Select Case orijentacija
            Case 1
                oriA = 1
                oriB = 13
                oriSt = 1
                oriXstart = 0
                ' With i 1 this reads slot 0, so where the first layer starts depends on
                ' SMatDeb(0).
                rectY = rectY + SMatDeb(i - 1) * sc
                oriY2 = SMatDeb(i) * sc
                oriY3 = 20
                oriY4 = oriY1 + oriY2 + 10
                oriYStart = 30
                oriYup = 5
                oriXin = sender.Width - 60
                oriYin = oriYup
                oriXout = oriXin
                ' The outside label sits 120 px below the inside label; orientation 2 swaps them.
                oriYout = oriYup + 120
            Case 2
                oriA = 13
                oriB = 1
                oriSt = -1
                oriXstart = 0
                rectY = rectY + SMatDeb(i + 1) * sc
                oriY2 = SMatDeb(i) * sc
                oriY3 = 20
                oriY4 = oriY1 + oriY2 + 10
                oriYStart = 30
                oriYup = 5
                oriXin = sender.Width - 60
                oriYin = oriYup + 120
                oriXout = oriXin
                oriYout = oriYup
            Case 3
                oriA = 1
                oriB = 13
                oriSt = 1
                oriXstart = 0
                rectY = rectY - SMatDeb(i) * sc
                oriY2 = SMatDeb(i) * sc
                ' Orientations 3 and 4 build from the bottom: the leader lines start 30 px above
                ' the bottom edge and the first band starts 50 px above it.
                oriY3 = sender.Height - 30
                oriY4 = oriY1 - oriY2 - 15
                oriYStart = sender.Height - 50
                oriYup = sender.Height - 30
                oriXin = sender.Width - 60
                oriYin = oriYup
                oriXout = oriXin
                ' The outside label is placed relative to oriY4 and scales with sc, so sc 3 puts
                ' it 30 px above oriY4.
                oriYout = oriY4 - 10 * sc
            Case 4
                oriA = 13
                oriB = 1
                oriSt = -1
                oriXstart = 0
                rectY = rectY - SMatDeb(i) * sc
                oriY2 = SMatDeb(i) * sc
                oriY3 = sender.Height - 30
                oriY4 = oriY1 - oriY2 - 15
                oriYStart = sender.Height - 50
                oriYup = sender.Height - 30
                oriXin = sender.Width - 60
                oriYin = oriY4 - 15 * sc
                oriXout = oriXin
                oriYout = oriYup
            Case 5
                oriA = 1
                oriB = 13
                oriSt = 1
                ' Orientation 5 lays out columns from x 50, measuring along x with oriX2 and
                ' oriX4, and puts both labels 30 px above the bottom.
                oriXstart = 50
                rectY = rectY + SMatDeb(i - 1) * sc
                oriX2 = SMatDeb(i) * sc
                oriX3 = 20
                oriX4 = oriX1 + oriX2 + 20
                oriYStart = 30
                oriXup = 5
                oriXin = 10
                oriYin = sender.Height - 30
                oriXout = oriX4
                oriYout = oriYin
        End Select
        Return rectY
    End Function
    ''' <summary>
    ''' Applies only the orientation 5 settings of FunOrijentacija, taking the height from
    ''' FormS1.PictureBoxSklop instead of a sender. Any other orientation sets nothing and returns
    ''' rectX unchanged.
    ''' </summary>
    Public Function FunOrijentacijaVer(orijentacija As Integer, rectX As Double, i As Integer, sc As Double)

        Select Case orijentacija
            Case 5
                oriA = 1
                oriB = 13
                oriSt = 1
                oriXstart = 50
                rectX = rectX + SMatDeb(i - 1) * sc
                oriX2 = SMatDeb(i) * sc
                oriX3 = 20
                oriX4 = oriX1 + oriX2 + 20
                oriYStart = 30
                oriXup = 5
                oriXin = 10
                oriYin = FormS1.PictureBoxSklop.Height - 30
                oriXout = oriX4
                oriYout = oriYin
        End Select
        Return rectX
    End Function


    ''' <summary>
    ''' Sets the shared MyBrush, and ModuleM1.MatColor1 to its colour, from a colour code, so it must
    ''' be called right before each fill that uses MyBrush. Codes without a case (for example 9, 28, 42, 86, 118, or anything above 156)
    ''' leave MyBrush as the previous call left it, so such a layer is filled in the previous
    ''' colour. Before any call sets it, MyBrush is Nothing. Several codes give the same brush; 0, 8
    ''' and 153 are all white. These are stock Brushes objects and must not be disposed.
    ''' </summary>
    Public Sub SubColorDecoder(c As Integer)

        Select Case c
            Case 0
                MyBrush = Brushes.White
            Case 1
                MyBrush = Brushes.Black
            Case 2
                MyBrush = Brushes.Red
            Case 3
                MyBrush = Brushes.Lime
            Case 4
                MyBrush = Brushes.Yellow
            Case 5
                MyBrush = Brushes.Blue
            Case 6
                MyBrush = Brushes.Magenta
            Case 7
                MyBrush = Brushes.Cyan
            Case 8
                MyBrush = Brushes.White
            ' From 10 upward, the codes follow the named colours in alphabetical order, with some
            ' numbers left out.
            Case 10
                MyBrush = Brushes.AliceBlue
            Case 11
                MyBrush = Brushes.AntiqueWhite
            Case 12
                MyBrush = Brushes.Aqua
            Case 13
                MyBrush = Brushes.Aquamarine
            Case 14
                MyBrush = Brushes.Azure
            Case 15
                MyBrush = Brushes.Beige
            Case 16
                MyBrush = Brushes.Bisque
            Case 17
                ' Codes 17, 19, 31, 91, 94, 129 and 155 repeat the brushes of codes 1, 5, 7, 3, 6,
                ' 2 and 4, so either number gives the same fill.
                MyBrush = Brushes.Black
            Case 18
                MyBrush = Brushes.BlanchedAlmond
            Case 19
                MyBrush = Brushes.Blue
            Case 20
                MyBrush = Brushes.BlueViolet
            Case 21
                MyBrush = Brushes.Brown
            Case 22
                MyBrush = Brushes.BurlyWood
            Case 23
                MyBrush = Brushes.CadetBlue
            Case 24
                MyBrush = Brushes.Chartreuse
            Case 25
                MyBrush = Brushes.Chocolate
            Case 26
                MyBrush = Brushes.Coral
            Case 27
                MyBrush = Brushes.CornflowerBlue
            Case 29
                MyBrush = Brushes.Cornsilk
            Case 30
                MyBrush = Brushes.Crimson
            Case 31
                MyBrush = Brushes.Cyan
            Case 32
                MyBrush = Brushes.DarkBlue
            Case 33
                MyBrush = Brushes.DarkCyan
            Case 34
                MyBrush = Brushes.DarkGray
            Case 35
                MyBrush = Brushes.DarkGreen
            Case 36
                MyBrush = Brushes.DarkKhaki
            Case 37
                MyBrush = Brushes.DarkMagenta()
            Case 38
                MyBrush = Brushes.DarkOliveGreen
            Case 39
                MyBrush = Brushes.DarkOrange()
            Case 40
                MyBrush = Brushes.DarkOrchid
            Case 41
                MyBrush = Brushes.DarkRed
            Case 43
                MyBrush = Brushes.DarkSalmon
            Case 45
                MyBrush = Brushes.DarkSeaGreen
            Case 47
                MyBrush = Brushes.DarkSlateBlue
            Case 48
                MyBrush = Brushes.DarkSlateGray
            Case 49
                MyBrush = Brushes.DarkTurquoise
            Case 50
                MyBrush = Brushes.DarkViolet
            Case 51
                MyBrush = Brushes.DeepPink
            Case 52
                MyBrush = Brushes.DeepSkyBlue
            Case 53
                MyBrush = Brushes.DimGray
            Case 54
                MyBrush = Brushes.DodgerBlue
            Case 55
                MyBrush = Brushes.Firebrick
            Case 56
                MyBrush = Brushes.FloralWhite
            Case 57
                MyBrush = Brushes.ForestGreen
            Case 58
                MyBrush = Brushes.Fuchsia
            Case 60
                MyBrush = Brushes.Gainsboro
            Case 61
                MyBrush = Brushes.GhostWhite
            Case 62
                MyBrush = Brushes.Gold
            Case 63
                MyBrush = Brushes.Goldenrod
            Case 64
                MyBrush = Brushes.Gray
            Case 65
                MyBrush = Brushes.Green
            Case 66
                MyBrush = Brushes.GreenYellow
            Case 67
                MyBrush = Brushes.Honeydew
            Case 68
                MyBrush = Brushes.HotPink
            Case 69
                MyBrush = Brushes.IndianRed
            Case 70
                MyBrush = Brushes.Indigo
            Case 71
                MyBrush = Brushes.Ivory
            Case 72
                MyBrush = Brushes.Khaki
            Case 73
                MyBrush = Brushes.Lavender
            Case 74
                MyBrush = Brushes.LavenderBlush()
            Case 75
                MyBrush = Brushes.LawnGreen
            Case 76
                MyBrush = Brushes.LemonChiffon
            Case 77
                MyBrush = Brushes.LightBlue
            Case 78
                MyBrush = Brushes.LightCoral
            Case 79
                MyBrush = Brushes.LightCyan
            Case 80
                MyBrush = Brushes.LightGoldenrodYellow
            Case 81
                MyBrush = Brushes.LightGray
            Case 82
                MyBrush = Brushes.LightGreen
            Case 83
                MyBrush = Brushes.LightPink
            Case 84
                MyBrush = Brushes.LightSalmon
            Case 85
                MyBrush = Brushes.LightSeaGreen
            Case 87
                MyBrush = Brushes.LightSkyBlue
            Case 88
                MyBrush = Brushes.LightSlateGray
            Case 89
                MyBrush = Brushes.LightSteelBlue
            Case 90
                MyBrush = Brushes.LightYellow
            Case 91
                MyBrush = Brushes.Lime
            Case 92
                MyBrush = Brushes.LimeGreen
            Case 93
                MyBrush = Brushes.Linen
            Case 94
                MyBrush = Brushes.Magenta
            Case 95
                MyBrush = Brushes.Maroon
            Case 96
                MyBrush = Brushes.MediumAquamarine
            Case 97
                MyBrush = Brushes.MediumBlue
            Case 98
                MyBrush = Brushes.MediumOrchid
            Case 99
                MyBrush = Brushes.MediumPurple
            Case 100
                MyBrush = Brushes.MediumSeaGreen
            Case 101
                MyBrush = Brushes.MediumSlateBlue
            Case 102
                MyBrush = Brushes.MediumSpringGreen
            Case 103
                MyBrush = Brushes.MediumTurquoise
            Case 104
                MyBrush = Brushes.MediumVioletRed
            Case 105
                MyBrush = Brushes.MidnightBlue
            Case 106
                MyBrush = Brushes.MintCream
            Case 107
                MyBrush = Brushes.MistyRose
            Case 108
                MyBrush = Brushes.Moccasin
            Case 109
                MyBrush = Brushes.NavajoWhite()
            Case 110
                MyBrush = Brushes.Navy
            Case 111
                MyBrush = Brushes.OldLace
            Case 112
                MyBrush = Brushes.Olive
            Case 113
                MyBrush = Brushes.OliveDrab
            Case 114
                MyBrush = Brushes.Orange
            Case 115
                MyBrush = Brushes.OrangeRed
            Case 116
                MyBrush = Brushes.Orchid
            Case 117
                MyBrush = Brushes.PaleGoldenrod
            Case 119
                MyBrush = Brushes.PaleGreen
            Case 120
                MyBrush = Brushes.PaleTurquoise
            Case 121
                MyBrush = Brushes.PaleVioletRed
            Case 122
                MyBrush = Brushes.PapayaWhip
            Case 123
                MyBrush = Brushes.PeachPuff
            Case 124
                MyBrush = Brushes.Peru
            Case 125
                MyBrush = Brushes.Pink
            Case 126
                MyBrush = Brushes.Plum
            Case 127
                MyBrush = Brushes.PowderBlue
            Case 128
                MyBrush = Brushes.Purple
            Case 129
                MyBrush = Brushes.Red
            Case 130
                MyBrush = Brushes.RosyBrown
            Case 131
                MyBrush = Brushes.RoyalBlue
            Case 132
                MyBrush = Brushes.SaddleBrown
            Case 133
                MyBrush = Brushes.Salmon
            Case 134
                MyBrush = Brushes.SandyBrown
            Case 135
                MyBrush = Brushes.SeaGreen
            Case 136
                MyBrush = Brushes.SeaShell
            Case 137
                MyBrush = Brushes.Sienna
            Case 138
                MyBrush = Brushes.Silver
            Case 139
                MyBrush = Brushes.SkyBlue
            Case 140
                MyBrush = Brushes.SlateBlue
            Case 141
                MyBrush = Brushes.SlateGray
            Case 142
                MyBrush = Brushes.Snow
            Case 143
                MyBrush = Brushes.SpringGreen
            Case 144
                MyBrush = Brushes.SteelBlue
            Case 145
                MyBrush = Brushes.Tan
            Case 146
                MyBrush = Brushes.Teal
            Case 147
                MyBrush = Brushes.Thistle
            Case 148
                MyBrush = Brushes.Tomato
            Case 149
                ' Code 149 fills with a fully transparent colour, so only the black outline shows
                ' and MatColor1 also becomes transparent.
                MyBrush = Brushes.Transparent
            Case 150
                MyBrush = Brushes.Turquoise
            Case 151
                MyBrush = Brushes.Violet
            Case 152
                MyBrush = Brushes.Wheat
            Case 153
                MyBrush = Brushes.White
            Case 154
                MyBrush = Brushes.WhiteSmoke
            Case 155
                MyBrush = Brushes.Yellow
            Case 156
                MyBrush = Brushes.YellowGreen


        End Select
        ' The material colour follows the brush, so FormM1 shows the colour of the code it decodes.
        If TypeOf MyBrush Is SolidBrush Then MatColor1 = CType(MyBrush, SolidBrush).Color

    End Sub

    ''' <summary>
    ''' Parses a number that may use either "," or "." as the decimal mark and stores it in Numeric.
    ''' A first pass uses CDec, or gives 0 when Val reads zero or less. The first separator that has
    ''' digits after it then overrides that result: "2,5" gives 2 + 5/10 = 2.5, and "0,5" gives 0.5
    ''' even though the first pass gave 0. A trailing separator, as in "5,", leaves the first pass's
    ''' result.
    ''' </summary>
    Public Sub SubNumeric(s As String)
        Dim s1 As String, s2 As String
        Dim broj As Decimal
        If Val(s) <= 0 Then
            broj = 0
        Else
            broj = CDec(s)
        End If
        For i As Integer = 1 To Len(s)
            If Mid(s, i, 1) = "," Or Mid(s, i, 1) = "." Then
                s1 = Mid(s, 1, i - 1)
                s2 = Mid(s, i + 1, Len(s) - i)
                If s2 <> "" Then
                    Dim c As Decimal
                    ' The divisor is 10 raised to the number of characters after the separator, so
                    ' "1.05" gives 1 + 5/100 = 1.05.
                    c = CDbl(s1) + (CDbl(s2) / (10 ^ (Len(s) - i)))
                    broj = c
                    Exit For
                End If
            End If
        Next
        Numeric = broj
    End Sub
    ''' <summary>
    ''' Reads a layer code into the layer arrays and the material form. Each pass of the outer loop
    ''' handles one layer when the cursor i is on "[", storing it in the slot numbered by the pass.
    ''' A pass with the cursor on any other character does nothing, and since the cursor then stays
    ''' put, reading stops there. nSlojeva ends as the number of layers read. Each material ID is
    ''' two characters, looked up with FunData and handed to FormM1 with SslojSelected set to the
    ''' slot.
    ''' </summary>
    Public Sub SubCodeRead(s As String)
        Dim txt0 As String
        txt0 = ""
        Dim i = 1
        nSlojeva = 0
        For slojevii As Integer = 1 To Len(s)

            Dim sTemp As String
            Select Case Mid(s, i, 1)
                Case "["
                    nSlojeva = nSlojeva + 1
                    ' Skips "[", the layer number and one more character: three characters in all
                    ' for slots below 10 and four from 10 upward, so the number is expected to
                    ' have one digit, then two.
                    If slojevii < 10 Then
                        i = i + 3
                    Else
                        i = i + 4
                    End If
                    sTemp = Mid(s, i, 1)
                    ' A "$" marks a two-material layer. It is read as an ID, one skipped
                    ' character, a width up to ")"; then a second ID and width read the same way;
                    ' then the thickness up to "]"; and finally an optional draw-mode letter.
                    If sTemp = "$" Then 'Slojevi Hetero
                        SHet(slojevii) = True
                        i += 1
                        SMat1ID(slojevii) = Mid(s, i, 2)
                        FunData(SMat1ID(slojevii))
                        FormM1.SubMatFind()
                        FormM1.SubVisible(True)
                        SslojSelected = slojevii
                        FormM1.SubTransferSloj("A", False, True)
                        i += 2
                        Dim void As Integer
                        ' Finds ")" within the next 20 characters. The cursor then skips one
                        ' character, and void becomes the width's length. Example: with the cursor
                        ' on "(" of "(12)", ")" is found at void 3, so i moves onto "1" and void
                        ' becomes 2, reading "12". If no ")" is found, void is 21 and the cursor
                        ' stays put, so 21 characters from the cursor are read.
                        For void = 1 To 20
                            If Mid(s, i + void, 1) = ")" Then
                                i = i + 1
                                void = void - 1
                                Exit For
                            End If
                        Next
                        sTemp = Mid(s, i, void)
                        ' FormNumeric converts the text and leaves the result in NumberFromString,
                        ' which the next line reads.
                        FormNumeric.SubConvertStringToNumber(sTemp)
                        SMat1Sir(slojevii) = FormNumeric.NumberFromString
                        i = i + void + 1
                        SMat2ID(slojevii) = Mid(s, i, 2)
                        FunData(SMat2ID(slojevii))
                        FormM1.SubMatFind()
                        FormM1.SubVisible(True)
                        SslojSelected = slojevii
                        FormM1.SubTransferSloj("B", False, True)
                        i += 2
                        For void = 1 To 20
                            If Mid(s, i + void, 1) = ")" Then
                                i = i + 1
                                void = void - 1
                                Exit For
                            End If
                        Next
                        sTemp = Mid(s, i, void)
                        FormNumeric.SubConvertStringToNumber(sTemp)
                        SMat2Sir(slojevii) = FormNumeric.NumberFromString
                        i = i + void + 1
                        For void = 1 To 20
                            If Mid(s, i + void, 1) = "]" Then
                                i = i + 1
                                void = void - 1
                                Exit For
                            End If
                        Next
                        sTemp = Mid(s, i, void)
                        FormNumeric.SubConvertStringToNumber(sTemp)
                        SMatDeb(slojevii) = FormNumeric.NumberFromString

                        ' The character after "]" decides the draw mode. If it is "[", no mode was
                        ' given, so the mode becomes "C" and the cursor stops on that "[" for the
                        ' next pass; any other character becomes the mode and is skipped.
                        Dim st As String = Mid((s), i + void + 1, 1).ToString
                        Dim boolC As Integer = 0
                        If st = "[" Then
                            st = "C"
                            boolC = 1
                        Else
                            boolC = 0
                        End If
                        SMatDraw(slojevii) = st
                        i = i + void + 2 - boolC
                    Else
                        ' Single-material layer: a two-character ID, one skipped character, then
                        ' the thickness up to "]". The cursor ends on the character after "]",
                        ' which is the next layer's "[".
                        SHet(slojevii) = False
                        i = i + 1
                        SMat1ID(slojevii) = Mid(s, i, 2)
                        SMatID(slojevii) = SMat1ID(slojevii)
                        i = i + 2
                        Dim void As Integer
                        For void = 1 To 20
                            If Mid((s), i + void, 1) = "]" Then
                                i = i + 1
                                void = void - 1
                                Exit For
                            End If
                        Next
                        sTemp = Mid((s), i, void)
                        FormNumeric.SubConvertStringToNumber(sTemp)
                        SMatDeb(slojevii) = FormNumeric.NumberFromString
                        i = i + void + 1
                        ' The lookup and transfer run after the thickness is stored, whereas the
                        ' two-material branch transfers each material before reading its width.
                        FunData(SMat1ID(slojevii))
                        FormM1.SubMatFind()
                        FormM1.SubVisible(True)
                        SslojSelected = slojevii
                        FormM1.SubTransferSloj("A", False, True)
                    End If

            End Select

        Next

    End Sub
    ''' <summary>
    ''' Same parser as SubCodeRead, but it passes False as the third SubTransferSloj argument and
    ''' calls SubOpisBibl after every pass, so the combined values of slot SslojSelected are
    ''' refreshed as each layer is read.
    ''' </summary>
    Public Sub SubCodeReadBibl(s As String)
        Dim txt0 As String
        txt0 = ""
        Dim i = 1
        nSlojeva = 0
        For slojevii As Integer = 1 To Len(s)

            Dim sTemp As String
            Select Case Mid(s, i, 1)
                Case "["
                    nSlojeva = nSlojeva + 1
                    If slojevii < 10 Then
                        i = i + 3
                    Else
                        i = i + 4
                    End If
                    sTemp = Mid(s, i, 1)
                    If sTemp = "$" Then 'Slojevi Hetero
                        SHet(slojevii) = True
                        i += 1
                        SMat1ID(slojevii) = Mid(s, i, 2)
                        FunData(SMat1ID(slojevii))
                        FormM1.SubMatFind()
                        FormM1.SubVisible(True)
                        SslojSelected = slojevii
                        FormM1.SubTransferSloj("A", False, False)
                        i += 2
                        Dim void As Integer
                        For void = 1 To 20
                            If Mid(s, i + void, 1) = ")" Then
                                i = i + 1
                                void = void - 1
                                Exit For
                            End If
                        Next
                        sTemp = Mid(s, i, void)
                        FormNumeric.SubConvertStringToNumber(sTemp)
                        SMat1Sir(slojevii) = FormNumeric.NumberFromString
                        i = i + void + 1
                        SMat2ID(slojevii) = Mid(s, i, 2)
                        FunData(SMat2ID(slojevii))
                        FormM1.SubMatFind()
                        FormM1.SubVisible(True)
                        SslojSelected = slojevii
                        FormM1.SubTransferSloj("B", False, False)
                        i += 2
                        For void = 1 To 20
                            If Mid(s, i + void, 1) = ")" Then
                                i = i + 1
                                void = void - 1
                                Exit For
                            End If
                        Next
                        sTemp = Mid(s, i, void)
                        FormNumeric.SubConvertStringToNumber(sTemp)
                        SMat2Sir(slojevii) = FormNumeric.NumberFromString
                        i = i + void + 1
                        For void = 1 To 20
                            If Mid(s, i + void, 1) = "]" Then
                                i = i + 1
                                void = void - 1
                                Exit For
                            End If
                        Next
                        sTemp = Mid(s, i, void)
                        FormNumeric.SubConvertStringToNumber(sTemp)
                        SMatDeb(slojevii) = FormNumeric.NumberFromString

                        Dim st As String = Mid((s), i + void + 1, 1).ToString
                        Dim boolC As Integer = 0
                        If st = "[" Then
                            st = "C"
                            boolC = 1
                        Else
                            boolC = 0
                        End If
                        SMatDraw(slojevii) = st
                        i = i + void + 2 - boolC
                    Else
                        SHet(slojevii) = False
                        i = i + 1
                        SMat1ID(slojevii) = Mid(s, i, 2)
                        SMatID(slojevii) = SMat1ID(slojevii)
                        i = i + 2
                        Dim void As Integer
                        For void = 1 To 20
                            If Mid((s), i + void, 1) = "]" Then
                                i = i + 1
                                void = void - 1
                                Exit For
                            End If
                        Next
                        sTemp = Mid((s), i, void)
                        FormNumeric.SubConvertStringToNumber(sTemp)
                        SMatDeb(slojevii) = FormNumeric.NumberFromString
                        i = i + void + 1
                        FunData(SMat1ID(slojevii))
                        FormM1.SubMatFind()
                        FormM1.SubVisible(True)
                        SslojSelected = slojevii
                        FormM1.SubTransferSloj("A", False, False)

                    End If
            End Select
            ' Runs on every pass, including passes that read nothing, and then recomputes the last
            ' slot that was read.
            SubOpisBibl()
        Next

    End Sub
    ''' <summary>
    ''' Fills the whole-layer ID, description and material values of slot SslojSelected. When both
    ''' materials have a positive width, the values are averaged by width: SMat1Ro 1800 and SMat2Ro
    ''' 30 over widths 5 and 45 give (9000 + 1350) / 50 = 207. The ID becomes each material ID
    ''' followed by its width in parentheses. Otherwise the first material's values are copied.
    ''' </summary>
    Public Sub SubOpisBibl()
        Dim i As Integer
        i = SslojSelected

        If SHet(SslojSelected) And SMat1Sir(i) > 0 And SMat2Sir(i) > 0 Then
            SMatID(i) = SMat1ID(i) & "(" & SMat1Sir(i) & ")" & SMat2ID(i) & "(" & SMat2Sir(i) & ")"
            SMatOpis(i) = SMat1Opis(i) & "(" & SMat1Sir(i) & "cm)" & "+" & SMat2Opis(i) & "(" & SMat2Sir(i) & "cm)"
            SMatRo(i) = (SMat1Ro(i) * SMat1Sir(i) + SMat2Ro(i) * SMat2Sir(i)) / (SMat1Sir(i) + SMat2Sir(i))
            SMatCe(i) = (SMat1Ce(i) * SMat1Sir(i) + SMat2Ce(i) * SMat2Sir(i)) / (SMat1Sir(i) + SMat2Sir(i))
            SMatLa(i) = (SMat1La(i) * SMat1Sir(i) + SMat2La(i) * SMat2Sir(i)) / (SMat1Sir(i) + SMat2Sir(i))
            SMatMi(i) = (SMat1Mi(i) * SMat1Sir(i) + SMat2Mi(i) * SMat2Sir(i)) / (SMat1Sir(i) + SMat2Sir(i))
        Else
            SMatID(i) = SMat1ID(i)
            SMatOpis(i) = SMat1Opis(i)
            SMatRo(i) = SMat1Ro(i)
            SMatCe(i) = SMat1Ce(i)
            SMatLa(i) = SMat1La(i)
            SMatMi(i) = SMat1Mi(i)
        End If
    End Sub

End Module

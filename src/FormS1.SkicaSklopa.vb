' Draws a sketch of a layered assembly onto a picture box, one stripe per layer sized from SMatDeb
' times the scale, with optional labels, leader lines and a highlight on the selected layer. The
' position of each layer comes from FunOrijentacija, which also sets the shared ori* fields (loop
' bounds, start points, caption positions) that both drawing passes read. The event handlers open
' material details, pick a layer's draw mode, and write the U value and code back into the
' PodaciE3 matrices. They also run the calculation chain through FormS2 and copy its result grid
' into this form.
Option Strict Off
Option Explicit On

Partial Public Class FormS1
    Inherits System.Windows.Forms.Form

    '================================================================================================================================
    '                        SERIJSKO NUMERISANJE SLOJEVA SA OPCIJAMA I GRAFICKO PRIKAZIVANjE
    '================================================================================================================================
    Public Sub SubDrawG(ByVal pb As Integer, ByVal oprema As Boolean, ByVal skala As Double, ByVal Selektovan As Boolean)

        ' Rect and HRect1 hold Integer coordinates, so the Double products assigned to them are
        ' rounded to whole pixels under Option Strict Off. The RectangleF values keep fractions
        ' and serve as the fills inset by one pixel.
        Dim Rect, HRect1 As Rectangle
        Dim Rect2, HRect2, kvad As RectangleF
        Dim Xpoc, Xkraj, Ypoc, Ykraj As Double
        Dim g As Graphics
        Dim IIsloj, j, A As Integer
        Dim InSS As String = ""
        Dim OutSS As String = ""
        ' o is a late-bound Object, so CreateGraphics, Width and Height are resolved at run time
        ' on whichever control is picked. A pb of 2 selects nothing and leaves PictureBoxSklop.
        Dim o As Object = PictureBoxSklop

        If pb = 1 Then o = PictureBoxSklop
        If pb = 2 Then

        End If
        If pb = 3 Then o = FormPic.PictureBox1
        ' The Graphics is created before Try, and the Finally block below releases it whatever
        ' happens while drawing.
        g = o.CreateGraphics
        Try
        g.Clear(Color.White)

        ' The flag is kept in a shared field, and the labelling pass reads it from there.
        HighlightSelected = Selektovan
        Xpoc = 0
        Xkraj = 0
        Ypoc = 0
        Ykraj = 0
        j = 0
        ' oriY1 and oriX1 are reset here because the labelling pass feeds them back into
        ' FunOrijentacija one layer at a time.
        oriY1 = 0
        oriX1 = 0

        ' Called at layer 1 before the loop because the loop bounds oriA, oriB, oriSt and
        ' oriXstart are read right after it.
        Call FunOrijentacija(o, OrijentacijaSklopa, 0, 1, 0)

        Rect.X = oriXstart
        Rect.Y = 60
        oriX = 10
        oriY = 30
        oriY1 = Rect.Y

        ' oriSt may step in either direction. For orientations 1, 3 and 5, a layer with SMatDeb <=
        ' 0 ends the drawing; for 2 and 4 it is only skipped. With thicknesses 5, 0, 10,
        ' orientation 1 draws one layer, while orientation 2 draws the first and third.
        For IIsloj = oriA To oriB Step oriSt
            If OrijentacijaSklopa = 1 And SMatDeb(IIsloj) <= 0 Then Exit For
            If OrijentacijaSklopa = 2 And SMatDeb(IIsloj) <= 0 Then GoTo dole
            If OrijentacijaSklopa = 3 And SMatDeb(IIsloj) <= 0 Then Exit For
            If OrijentacijaSklopa = 4 And SMatDeb(IIsloj) <= 0 Then GoTo dole
            If OrijentacijaSklopa = 5 And SMatDeb(IIsloj) <= 0 Then Exit For
            'POSTAVLjA ORIJENTACIJU
            If OrijentacijaSklopa < 5 Then orijentacijaHor = True Else orijentacijaHor = False
            'INDEKS SA SRAFIRANjEM
            If SMat1Sir(IIsloj) > 0 And SHet(IIsloj) = True Then
                ' A heterogeneous layer is drawn as alternating blocks only in draw mode "C". Any
                ' other mode jumps into the Else branch and is drawn as a plain stripe.
                If SMatDraw(IIsloj) = "C" Then Else GoTo dalje

                ' FunOrijentacija returns this layer's coordinate along the stacking axis, working
                ' from the previous value.
                If orijentacijaHor = True Then
                    Rect.Y = FunOrijentacija(o, OrijentacijaSklopa, Rect.Y, IIsloj, skala)
                Else
                    Rect.X = FunOrijentacija(o, OrijentacijaSklopa, Rect.X, IIsloj, skala)
                End If
                'RISUjE HETEROGENI SLOJ
                For A = 0 To 40
                    If orijentacijaHor = True Then

                        Xpoc = oriXstart + (SMat1Sir(IIsloj) + SMat2Sir(IIsloj)) * A * skala
                        Rect.X = Xpoc
                        kvad.X = Xpoc + 1
                        kvad.Y = (Rect.Y + 1)
                        Rect.Width = SMat1Sir(IIsloj) * skala
                        kvad.Width = Rect.Width - 1
                        Rect.Height = SMatDeb(IIsloj) * skala
                        kvad.Height = Rect.Height - 1

                        Xkraj = Xpoc + Rect.Width
                        HRect1.X = Xkraj
                        HRect1.Y = Rect.Y
                        HRect2.X = Xkraj + 1
                        HRect2.Y = HRect1.Y + 1
                        HRect1.Width = SMat2Sir(IIsloj) * skala
                        HRect2.Width = HRect1.Width - 1
                        HRect1.Height = Rect.Height
                        HRect2.Height = HRect1.Height - 1

                    Else
                        ' In the vertical case the blocks start at a fixed 30 pixels, not at
                        ' oriXstart.
                        Ypoc = 30 + (SMat1Sir(IIsloj) + SMat2Sir(IIsloj)) * A * skala
                        Rect.Y = Ypoc
                        kvad.X = (Rect.X + 1)
                        kvad.Y = Ypoc + 1
                        Rect.Height = SMat1Sir(IIsloj) * skala
                        kvad.Height = Rect.Height - 1
                        Rect.Width = SMatDeb(IIsloj) * skala
                        kvad.Width = Rect.Width - 1
                        Ykraj = Ypoc + Rect.Height
                        HRect1.Y = Ykraj
                        HRect1.X = Rect.X
                        HRect2.Y = Ykraj + 1
                        HRect2.X = HRect1.X + 1
                        HRect1.Height = SMat2Sir(IIsloj) * skala
                        HRect2.Height = HRect1.Height - 1
                        HRect1.Width = Rect.Width
                        HRect2.Width = HRect1.Width - 1
                    End If

                    ' SubColorDecoder sets MyBrush, so it must run before each fill. The black
                    ' outline is drawn first, and the fill is one pixel smaller so the outline
                    ' stays visible.
                    SubColorDecoder(SMat1Col1(IIsloj))
                    g.DrawRectangle(Pens.Black, Rect)
                    g.FillRectangle(MyBrush, kvad)
                    SubColorDecoder(SMat2Col1(IIsloj))
                    g.DrawRectangle(Pens.Black, HRect1)
                    g.FillRectangle(MyBrush, HRect2)
                Next A
            Else
' A homogeneous layer, or any layer not in mode "C", spans the full width or height of the
' control.
dalje:
                If orijentacijaHor = True Then
                    Rect.X = oriXstart
                    kvad.X = Rect.X + 1
                    Rect.Y = FunOrijentacija(o, OrijentacijaSklopa, Rect.Y, IIsloj, skala)
                    kvad.Y = Rect.Y + 1
                    Rect.Width = o.Width
                    Rect.Height = SMatDeb(IIsloj) * skala
                    kvad.Width = Rect.Width - 1
                    kvad.Height = Rect.Height - 1
                Else
                    Rect.Y = 30 'VISINA CRTANJA- 30 PIXELS FAKTIČKI
                    Rect.X = FunOrijentacija(o, OrijentacijaSklopa, Rect.X, IIsloj, skala)
                    Rect.Height = o.Height
                    Rect.Width = SMatDeb(IIsloj) * skala
                    kvad.Y = Rect.Y + 1
                    kvad.X = Rect.X + 1
                    kvad.Height = Rect.Height - 1
                    kvad.Width = Rect.Width - 1
                End If

                ' Draw mode "B" fills with the second material's colour; every other mode uses the
                ' first material's colour.
                If SMatDraw(IIsloj) = "B" Then SubColorDecoder(SMat2Col1(IIsloj)) Else SubColorDecoder(SMat1Col1(IIsloj))

                g.DrawRectangle(Pens.Black, Rect)   ' iscrtavanje pravougaonika
                g.FillRectangle(MyBrush, kvad)
            End If
dole:
        Next IIsloj
        ' The labelling pass repeats the same stop and skip rules as the drawing pass, so labels
        ' line up with the stripes actually drawn.
        If oprema Then
            FunOrijentacija(o, OrijentacijaSklopa, 0, IIsloj, skala)
            Rect.X = oriXstart
            Rect.Y = oriYStart
            A = 0
            For IIsloj = oriA To oriB Step oriSt
                If OrijentacijaSklopa = 1 And SMatDeb(IIsloj) <= 0 Then Exit For
                If OrijentacijaSklopa = 2 And SMatDeb(IIsloj) <= 0 Then GoTo strelica
                If OrijentacijaSklopa = 3 And SMatDeb(IIsloj) <= 0 Then Exit For
                If OrijentacijaSklopa = 4 And SMatDeb(IIsloj) <= 0 Then GoTo strelica
                If OrijentacijaSklopa = 5 And SMatDeb(IIsloj) <= 0 Then Exit For

                'OBELEŽAVANjE ZA STRUKTURU
                If HighlightSelected Then
                    If orijentacijaHor = True Then
                        Rect.X = oriXstart
                        Rect.Y = FunOrijentacija(o, OrijentacijaSklopa, Rect.Y, IIsloj, skala)
                        Rect.Width = o.Width * skala
                        Rect.Height = SMatDeb(IIsloj) * skala
                    Else
                        Rect.Y = oriYStart
                        Rect.X = FunOrijentacija(o, OrijentacijaSklopa, Rect.X, IIsloj, skala)
                        Rect.Height = o.Height * skala
                        Rect.Width = SMatDeb(IIsloj) * skala
                    End If
                    If IIsloj = SslojSelected Then
                        Using RozaPen As New Pen(Brushes.Magenta)
                            RozaPen.Width = 3
                            g.DrawRectangle(RozaPen, Rect)
                        End Using
                    End If
                End If

                ' In horizontal layout each label reads "index: SMatOpis d=thickness cm" and sits
                ' A pixels below oriYup. A grows by 10 per label, so the third label lands at
                ' oriYup+20. Its leader line runs down to the middle of the layer at oriY1 +
                ' oriY2/2.
                If orijentacijaHor = True Then
                    oriY1 = FunOrijentacija(o, OrijentacijaSklopa, oriY1, IIsloj, skala)
                    Using fontLabel As New Font("Arial", 6)
                        g.DrawString(IIsloj.ToString + ": " + SMatOpis(IIsloj) + " d=" + CStr(SMatDeb(IIsloj)) + " cm", fontLabel, Brushes.Black, New PointF(oriX + 3, oriYup + A))
                    End Using
                    g.DrawLine(Pens.Black, oriX + 10, oriYup + A, oriX + 10, oriY1 + oriY2 / 2)
                    A += 10
                Else

                    ' In vertical layout the layer index is written to the left of oriXstart, and
                    ' a horizontal leader line runs to the centre of that layer's column.
                    oriX1 = FunOrijentacija(o, OrijentacijaSklopa, oriX1, IIsloj, skala)
                    Using fontLabel As New Font("Arial", 10)
                        g.DrawString(IIsloj.ToString, fontLabel, Brushes.Black, New PointF(oriXstart - 40, oriY + 4))
                    End Using
                    g.DrawLine(Pens.Black, oriXstart - 20, oriY + 12, oriXstart + (oriX1 + oriX2 / 2), oriY + 12)
                End If
                ' A 4x4 black dot marks the end of each leader line. Successive labels move 20
                ' pixels along X or along Y, and in vertical layout oriXout is placed 10 pixels
                ' past the current column for the outside caption.
                If orijentacijaHor = True Then
                    Rect2.X = (oriX + 8) * skala
                    Rect2.Y = oriY1 + oriY2 / 2 - 2
                    oriX = oriX + 20
                Else
                    Rect2.Y = oriY + 10
                    Rect2.X = oriXstart + (oriX1 + oriX2 / 2) - 2
                    oriY = oriY + 20
                    oriXout = oriXstart + (oriX1 + oriX2) + 10
                End If
                Rect2.Width = 4
                Rect2.Height = 4
                g.FillRectangle(Brushes.Black, Rect2)
strelica:
            Next IIsloj
            ' The inside and outside captions are read in the language chosen in FormIntro and
            ' drawn in red and blue at the oriXin/oriYin and oriXout/oriYout positions.
            InSS = JezikNamespace.Unutra(FormIntro.Jezik)
            OutSS = JezikNamespace.Spolja(FormIntro.Jezik)

            'Horizontala i Vertikala
            If orijentacijaHor Then
                g.DrawString(InSS, New Font("Arial", 7 * skala), Brushes.Red, New PointF(oriXin, oriYin))
                g.DrawString(OutSS, New Font("Arial", 7 * skala), Brushes.Blue, New PointF(oriXout, oriYout))
            Else
                g.DrawString(InSS, New Font("Arial", 7 * skala), Brushes.Red, New PointF(oriXin, oriYin))
                g.DrawString(OutSS, New Font("Arial", 7 * skala), Brushes.Blue, New PointF(oriXout, oriYout))
            End If
        End If
        Finally
            g.Dispose()
        End Try
    End Sub


    '===============================================================================
    '                      AKO JE OBELEZEN SLOj
    '===============================================================================

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' A pb of 2 leaves the target at PictureBoxSklop, so this redraws the main sketch with
        ' labels, scale 1 and the selection highlight.
        Call SubDrawG(2, True, 1, True)
    End Sub

    Private Sub ButtonMat1Opis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMat1Opis.Click

        ' FunData loads by the ID typed in the text box, and FormM1 then finds and shows that
        ' material. The form is placed just right of the navigator when the navigator is visible,
        ' and given FormL1's width.
        Call FunData(TextBoxMat1ID.Text)
        FormM1.SubMatFind()
        FormM1.SubVisible(True)
        FormM1.Visible = True

        Dim NavigatorWidth As Integer
        If FormNavigatorNew.Visible Then NavigatorWidth = FormNavigatorNew.Width Else NavigatorWidth = 0

        FormM1.Top = 0
        FormM1.Left = NavigatorWidth + 0
        FormM1.Width = FormL1.Width
        FormM1.BringToFront()

    End Sub

    ''' <summary>
    ''' Same lookup for the second material, except FormM1 is not repositioned or resized.
    ''' </summary>
    Private Sub ButtonMat2Opis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMat2Opis.Click
        Call FunData(TextBoxMat2ID.Text)
        FormM1.SubMatFind()
        FormM1.SubVisible(True)
        FormM1.BringToFront()
    End Sub

    '================================================================================
    '                                OK
    '================================================================================

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        SubButtonOK()
    End Sub

    ''' <summary>
    ''' Stores the results first, then, only when PropisiSelected is 4, recalculates R for all
    ''' layers before the checks, the property grid, the envelope and transmission buttons, and the
    ''' energy totals are refreshed.
    ''' </summary>
    Public Sub SubButtonOK()

        Dim TipKon, SelRow As Integer
        TipKon = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        SelRow = MDIParent1.PodaciAll.PodaciE3.SelRow
        Call SubOK()
        If FormIntro.PropisiSelected = 4 Then
            Call SubCalcRsvihSlojeva()
        End If
        MDIParent1.PodaciAll.PodaciE3.SubProveraU()
        FormStructureProperties.PropertyGrid1.Refresh()
        MDIParent1.PodaciAll.PodaciE3.SubButtonOmotac()
        MDIParent1.PodaciAll.PodaciE3.SubTransmisijaButton()
        SubCalcEnergijaAll()
    End Sub

    Public Sub SubOK()
        Dim TipKon, SelRow As Integer

        TipKon = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        SelRow = MDIParent1.PodaciAll.PodaciE3.SelRow
        ' The U value and code are written only while Rezerva2DecimalMatrix for that cell is 0;
        ' otherwise the existing entries stay. SUval 0.2456 is stored as "0.246".
        If MDIParent1.PodaciAll.PodaciE3.Rezerva2DecimalMatrix(TipKon, SelRow) = 0 Then
            MDIParent1.PodaciAll.PodaciE3.UMatrix(TipKon, SelRow) = Format(SUval, "0.000")
            MDIParent1.PodaciAll.PodaciE3.CodeMatrix(TipKon, SelRow) = TextBoxCode.Text
        End If

    End Sub

    Private Sub TextBoxDraw_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxDraw.TextChanged
        ' Stores the draw mode for the selected layer and, when AutoCodeWrite is set, regenerates
        ' the code. Refresh then repaints the sketch box.
        SMatDraw(SslojSelected) = TextBoxDraw.Text
        If AutoCodeWrite Then SubCodeWrite()
        PictureBoxSklop.Refresh()
    End Sub

    Private Sub ComboBoxDraw_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxDraw.SelectedIndexChanged
        ' The OnLoadForm guard keeps index changes made while the form loads from overwriting the
        ' selected layer's mode.
        If OnLoadForm Then Exit Sub
        Dim slovo As String = ""
        Select Case ComboBoxDraw.SelectedIndex
            Case 0
                slovo = "A"
            Case 1
                slovo = "B"
            Case 2
                slovo = "C"

        End Select
        ' Indexes 0 to 2 map to "A", "B" and "C"; any other index, such as -1, writes an empty
        ' string. When the letter changes, setting Text raises TextChanged itself, so the explicit
        ' call runs the handler a second time.
        TextBoxDraw.Text = slovo
        Call TextBoxDraw_TextChanged(sender, e)
    End Sub
    '================================================================================================================================
    '                                             KALCULACIJA
    '================================================================================================================================
    Public Sub ButtonCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCalc.Click
        SubButtonCalc()
    End Sub

    Public Sub SubButtonCalc()

        ' The order matters: layer thicknesses are calculated first, FormS2 calculates from them
        ' with PrikazDif, and only then is its grid copied and the two picture boxes repainted.
        Call SubCalc()          'OBRAČUN DEBLJINA
        FormS2.BringToFront()
        FormS2.SubButtonCalc(PrikazDif)
        Call SubCopyTable()
        PictureBoxTemp.Refresh()
        PictureBoxDif.Refresh()
    End Sub

    Public Sub SubClearData()
        Dim igr As Integer
        ' Zeroes entries 0 through 14 of each FormS2 per-layer array, 15 layers in all.
        For igr = 0 To 14
            FormS2.SlojDeb(igr) = 0
            FormS2.SlojDifR(igr) = 0
            FormS2.SlojdT(igr) = 0
            FormS2.SlojdTdif(igr) = 0
            FormS2.SlojR(igr) = 0
            FormS2.SlojT(igr) = 0
            FormS2.SlojTdif(igr) = 0
        Next igr

    End Sub

    Public Sub SubCopyTable()
        Dim j, i As Integer
        ' The row count is matched before copying. Columns 0 to 19 are then copied cell by cell,
        ' so both grids need at least 20 columns or the indexer throws.
        DataGridView2.RowCount = FormS2.DataGridView1.RowCount
        For j = 0 To 19
            For i = 0 To FormS2.DataGridView1.RowCount - 1
                DataGridView2(j, i).Value = FormS2.DataGridView1(j, i).Value
            Next i
        Next j
    End Sub

End Class

' Draws the printed picture of a layered assembly and the graph that goes with it, all onto the
' page's Graphics. SubDrawSklop stacks one rectangle per layer and SubDrawGrafTemperaturaIdifuzije
' plots per-layer values from FormS2. Both record each layer's vertical page position in the
' shared zn array. SubDrawZnackeAntene then reads zn to place numbered markers, so it must run
' after one of them. The shared ori_znak and ori_prirast values set the drawing direction:
' top-down when OrijentacijaSklopa is 1, bottom-up when it is 2.
Option Strict Off
Option Explicit On

Imports System.Drawing.Printing
Imports EvdaRen.JezikNamespace

Partial Module ModulePrint

    ''' <summary>
    ''' Layer data come from the code matrix entry for (tip, num), read through SubCodeRead. Each
    ''' layer is drawn at dy, and dy then moves by that layer's scaled thickness. A layer is drawn
    ''' either as a repeating pair of blocks (heterogeneous) or as one full-width band.
    ''' </summary>
    Sub SubDrawSklop(ByVal sender As Object, _
                 ByVal e As PrintPageEventArgs, _
                 ByVal tip As Integer, _
                 ByVal num As Integer, _
                 ByVal Xstart As Integer, _
                 ByVal Ystart As Integer, _
                 ByVal Sirina As Integer, _
                 ByVal Skala As Decimal, _
                 ByVal boja As Boolean, _
                 ByVal Difuzija As Boolean, _
                 ByVal VisinaSlike As Integer, _
                 ByVal OrijentacijaSklopa As Integer)
        Dim i, k As Integer
        Dim dx As Double
        Dim a As Integer
        Dim rec1, rec2, rec1fill, rec2fill, rec3 As Rectangle
        Dim g As System.Drawing.Graphics
        Dim x1 As Double
        Dim x2 As Integer
        Dim y2 As Integer = 50
        Dim code As String
        Dim DebljinaSlojaOsnova As Decimal
        Dim dy As Integer

        If FormPrint.PrintElaboratBoolean Or FormPrint.PrintSveSklopoveBoolean Then
        End If

        k = 0                                ' brojac slojeva
        rec1.X = 100
        g = e.Graphics

        x2 = 0
        rec3.X = 100
        rec3.Width = 3
        rec3.Height = 3

        ' Top-down: dy starts at the top edge, and each step adds the current layer's thickness
        ' (ori_prirast 0, ori_znak +1).
        If OrijentacijaSklopa = 1 Then
            dy = Ystart
            ori_znak = 1
            ori_prirast = 0
        End If

        ' Bottom-up: Rectangle.Y is a top edge, so each step subtracts the next layer's thickness
        ' (ori_prirast 1, ori_znak -1) rather than the current one.
        If OrijentacijaSklopa = 2 Then
            dy = Ystart + VisinaSlike
            ori_znak = -1
            ori_prirast = 1
        End If

        ' The first bottom-up layer must sit one thickness above the bottom. For example, with
        ' Ystart 100, VisinaSlike 200, Skala 2 and a first thickness of 10, dy = 300 - 20 = 280,
        ' so layer 1 spans 280..300. Assigning the Decimal result to the Integer dy rounds it.
        If OrijentacijaSklopa = 2 Then
            Dim StartPrim As Decimal

            StartPrim = Ystart + VisinaSlike
            If Difuzija Then
                DebljinaSlojaOsnova = FormS2.SlojDifR(1)
                dy = StartPrim - DebljinaSlojaOsnova * Skala
            Else
                DebljinaSlojaOsnova = SMatDeb(1)
                dy = dy - DebljinaSlojaOsnova * Skala
            End If
        End If
        dx = 0
        x1 = 0

        code = MDIParent1.PodaciAll.PodaciE3.CodeMatrix(tip, num)
        Call SubCodeRead(code)

        For i = 1 To nSlojeva

            ' The block pattern is used only for a layer with positive first width, the SHet flag
            ' set and SMatDraw "C", outside diffusion mode. Every other layer jumps to the band
            ' drawing at difu.
            If (SMat1Sir(i) > 0) And SHet(i) Then
                If Difuzija Then
                    GoTo difu
                End If
                If SMatDraw(i) = "C" Then
                Else
                    GoTo difu
                End If
                ' Draws at most 21 pairs with a period of (SMat1Sir + SMat2Sir) * Skala. Take
                ' Xstart 100, Sirina 300, widths 20 and 10, and Skala 2. The period is 60, and at
                ' a=5 the first block would end at 440, past 400. So 5 pairs are drawn.
                For a = 0 To 20
                    If orijentacijaHor = True Then
                        x2 = (Xstart + (SMat1Sir(i) + SMat2Sir(i)) * a * Skala)

                        If (x2 > (Xstart + Sirina)) Then
                            Exit For
                        End If
                        rec1.X = x2
                        rec1.Y = dy
                        ' Fill rectangles are inset by one pixel on the left and top so the black
                        ' outline stays visible around the colour.
                        rec1fill.X = x2 + 1
                        rec1fill.Y = dy + 1

                        rec1.Width = SMat1Sir(i) * Skala
                        rec1fill.Width = rec1.Width - 1
                        rec1.Height = SMatDeb(i) * Skala
                        rec1fill.Height = rec1.Height - 1

                        x1 = (x2 + rec1.Width)
                        If x1 > (Xstart + Sirina) Then
                            Exit For
                        End If

                        rec2.X = x1
                        rec2.Y = rec1.Y
                        rec2fill.X = x1 + 1
                        rec2fill.Y = rec1fill.Y

                        rec2.Width = (SMat2Sir(i) * Skala)
                        rec2fill.Width = rec2.Width - 1
                        rec2.Height = rec1.Height
                        rec2fill.Height = rec1fill.Height
                    Else

                    End If
                    ' MAT 1
                    Call SubColorDecoder(SMat1Col1(i))
                    g.DrawRectangle(System.Drawing.Pens.Black, rec1)
                    If (boja) Then
                        g.FillRectangle(MyBrush, rec1fill)
                    End If
                    ' MAT 2
                    Call SubColorDecoder(SMat2Col1(i))
                    g.DrawRectangle(System.Drawing.Pens.Black, rec2)
                    If (boja) Then
                        g.FillRectangle(MyBrush, rec2fill)
                    End If
                Next a

                ' zn(i) keeps the top edge or the bottom edge, depending on the shared
                ' Orijentacija value rather than on OrijentacijaSklopa.
                rec1.Height = SMatDeb(i) * Skala
                rec1.Y = dy
                If Orijentacija = 1 Then
                    zn(i) = rec1.Y
                End If
                If Orijentacija = 2 Then
                    zn(i) = rec1.Y + rec1.Height
                End If
                dy = dy + SMatDeb(i + ori_prirast) * Skala * ori_znak
            Else
                ' KONSTRUKTIVNI SLOJEVI
difu:
                ' In diffusion mode the band height is the layer's SlojDifR value instead of its
                ' material thickness, so the bands scale with those values.
                If orijentacijaHor = True Then
                    rec1.X = Xstart
                    rec1fill.X = rec1.X + 1
                    rec1.Y = dy
                    rec1fill.Y = rec1.Y + 1
                    rec1.Width = Sirina
                    If Difuzija Then
                        rec1.Height = FormS2.SlojDifR(i) * Skala
                    Else
                        rec1.Height = SMatDeb(i) * Skala
                    End If

                    rec1fill.Width = rec1.Width - 1
                    rec1fill.Height = rec1.Height - 1
                    ' zn(i) becomes the mid-line of the band. Bottom-up, a band at Y 280 with
                    ' height 20 gives 280 + 20 - 10 = 290. Top-down it gives 280 + 10 = 290 as
                    ' well.
                    If OrijentacijaSklopa = 1 Then
                        If Not Difuzija Then
                            zn(i) = rec1.Y + SMatDeb(i) * Skala * ori_znak / 2
                        End If
                        If Difuzija Then
                            zn(i) = rec1.Y + FormS2.SlojDifR(i) * Skala * ori_znak / 2
                        End If
                    End If
                    If OrijentacijaSklopa = 2 Then
                        If Not Difuzija Then
                            zn(i) = rec1.Y + rec1.Height + SMatDeb(i) * Skala * ori_znak / 2
                        End If
                        If Difuzija Then
                            zn(i) = rec1.Y + rec1.Height + FormS2.SlojDifR(i) * Skala * ori_znak / 2
                        End If
                    End If
                    ' This advances dy in the same way as the block branch, but uses the diffusion
                    ' thickness when Difuzija is set.
                    If Difuzija Then
                        dy = dy + FormS2.SlojDifR(i + ori_prirast) * Skala * ori_znak
                    Else
                        dy = dy + SMatDeb(i + ori_prirast) * Skala * ori_znak
                    End If
                    rec3.Y = zn(i)
                Else
                    ' u slucaju vertikalne matrice 
                End If

                ' Layers marked "B" are coloured with their second material's colour code; all
                ' others use the first.
                If SMatDraw(i) = "B" Then
                    Call SubColorDecoder(SMat2Col1(i))
                Else
                    Call SubColorDecoder(SMat1Col1(i))
                End If
                g.DrawRectangle(System.Drawing.Pens.Black, rec1)
                If (boja) Then
                    g.FillRectangle(MyBrush, rec1fill)
                End If
            End If
        Next i
    End Sub

    ''' <summary>
    ''' For each layer, draws a filled square of side Dimenzija centred on zn(i), a grey leader from
    ''' the square up or down to Ystart, and the layer number 2*Fsize above Ystart. Each square is
    ''' shifted PomeranjeX further right: with Xstart 50 and PomeranjeX 15, the squares start at 65,
    ''' 80, 95, and so on. zn must already hold positions for this same tip and num.
    ''' </summary>
    Sub SubDrawZnackeAntene(ByVal sender As Object, _
     ByVal e As PrintPageEventArgs, _
     ByVal tip As Integer, _
     ByVal num As Integer, _
     ByVal Xstart As Integer, _
     ByVal Ystart As Integer, _
     ByVal Sirina As Integer, _
     ByVal Skala As Integer, _
     ByVal PomeranjeX As Integer, _
     ByVal Dimenzija As Single, _
     ByVal Fsize As Integer)
        Dim i As Integer
        Dim DrawArea As System.Drawing.Graphics = e.Graphics
        Dim rec1 As Rectangle
        Dim MyPen As New System.Drawing.Pen(System.Drawing.Brushes.Gray)
        Dim code As String

        rec1.Width = Dimenzija
        rec1.Height = Dimenzija
        MyPen.Width = 0.5
        rec1.X = Xstart
        code = MDIParent1.PodaciAll.PodaciE3.CodeMatrix(tip, num)
        Call SubCodeRead(code)
        Call SubFont()
        Dim FontZnak As New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular)
        For i = 1 To nSlojeva
            rec1.X = rec1.X + PomeranjeX
            rec1.Y = zn(i) - (Dimenzija) / 2
            DrawArea.FillRectangle(Brushes.Black, rec1)
            DrawArea.DrawLine(MyPen, rec1.X + (Dimenzija) / 2, rec1.Y, rec1.X + (Dimenzija) / 2, Ystart)
            DrawArea.DrawString(i.ToString(), _
                     FontZnak, _
                     Brushes.Black, _
                     New PointF(rec1.X - Dimenzija, _
                     Ystart - Fsize * 2))

        Next i
        FontZnak.Dispose()
        MyPen.Dispose()
    End Sub

    ''' <summary>
    ''' Plots per-layer values against layer positions. In temperature mode it plots SlojT between
    ''' Ti and Te. In diffusion mode it plots SlojPprim and SlojPie. A point's X is Xend + value *
    ''' XTstart; its Y comes from the zn positions computed here.
    ''' </summary>
    Sub SubDrawGrafTemperaturaIdifuzije(ByVal sender As Object, _
    ByVal e As PrintPageEventArgs, _
    ByVal Xstart As Integer, _
    ByVal Ystart As Integer, _
    ByVal Sirina As Integer, _
    ByVal Skala As Decimal, _
    ByVal Fsize As Integer, _
    ByVal VisinaSlike As Integer, _
    ByVal Temperature As Boolean, _
    ByVal Difuzija As Boolean, _
    ByVal OrijentacijaSklopa As Integer)
        Dim i As Integer
        Dim XTstart As Decimal
        Dim g As System.Drawing.Graphics
        Dim Ax As Decimal
        Dim d As Integer
        Dim FC0, bb1 As Pen
        Dim Naslov, Naslov2 As String
        Dim ptTi_, ptTe_ As Point
        Dim recTi, recTe As Rectangle
        Dim Xend As Integer
        Dim NewLine As String = vbCr


        Call SubFont()

        g = e.Graphics
        Ax = 0
        d = 4
        Naslov = ""

        Naslov2 = ""
        If OrijentacijaSklopa = 1 Then
            ModuleS1.dy = Ystart
            ori_znak = 1
            ori_prirast = 0
        End If

        If OrijentacijaSklopa = 2 Then
            ModuleS1.dy = Ystart + VisinaSlike
            ori_znak = -1
            ori_prirast = 1
        End If
        ' Temperature uses 6 page units per degree. With PrintStyle 0 the baseline is the constant
        ' 225 (375*6/10) whatever Xstart is. Any other PrintStyle leaves Xend at 0.
        If Temperature Then
            Select Case FormPrint.PrintStyle
                Case 0
                    Xend = 375 * 6 / 10
                Case 1
                    Xend = Xstart + 200
                Case 2
                    Xend = Xstart + 200
            End Select
            XTstart = 6
            Naslov = GrafikonTemperatura(FormIntro.Jezik)
        End If
        ' Checked after temperature, so diffusion settings win when both flags are set. The scale
        ' makes the two pressures' sum span twice (Sirina - Xstart). For example, 400 * 2 / 1600 =
        ' 0.5 units per step. A zero sum makes the Decimal division throw.
        If Difuzija Then
            Select Case FormPrint.PrintStyle
                Case 0
                    Xend = Xstart + Sirina
                Case 1
                    Xend = Xstart
                Case 2
                    Xend = Xstart
            End Select
            XTstart = (Sirina - Xstart) * 2 / (FormS2.PinternoPrim + FormS2.PexternoPrim)
            Naslov = GrafikonDifuzije(FormIntro.Jezik)
            Naslov2 = DebljinaSlojevaJeSrazmernaSaDifuznimOtporomSlojeva(FormIntro.Jezik)
        End If

        g.DrawString(Naslov, _
            New Font(CurrentFont, CurrentFontSize2, FontStyle.Regular), _
            System.Drawing.Brushes.Black, _
            Xstart, _
            Ystart - 70)
        g.DrawString(Naslov2, _
            New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), _
            System.Drawing.Brushes.Black, _
            Xstart, _
            Ystart - 55)

        Dim SlojDeb As Decimal
        Dim StartPrim As Integer
        Dim DebljinaSlojaOsnova As Decimal
        ' dy restarts at 0. Diffusion top-down then starts from Ystart, giving absolute positions.
        ' Temperature keeps relative offsets, to which StartPrim is added only when temperature
        ' items are drawn.
        ModuleS1.dy = 0
        StartPrim = Ystart + 50

        If OrijentacijaSklopa = 1 Then
            If Difuzija Then
                ModuleS1.dy = Ystart
            End If
            If Temperature Then
                ModuleS1.dy = ModuleS1.dy
            End If
            StartPrim = Ystart
        End If
        If OrijentacijaSklopa = 2 Then
            StartPrim = Ystart + VisinaSlike
            If Difuzija Then
                DebljinaSlojaOsnova = FormS2.SlojDifR(1)
                ModuleS1.dy = StartPrim
            Else
                DebljinaSlojaOsnova = SMatDeb(1)
                ModuleS1.dy = ModuleS1.dy
            End If
        End If

        ' Positions are computed for the fixed range 0..14 rather than for nSlojeva. Bottom-up,
        ' zn(i) is the layer's lower edge (dy + Ax). The step reads index i + ori_prirast, so it
        ' can reach 15.
        For i = 0 To 14
            If Difuzija Then
                SlojDeb = FormS2.SlojDifR(i)
            Else
                SlojDeb = SMatDeb(i)
            End If
            Ax = SlojDeb * Skala

            If OrijentacijaSklopa = 1 Then
                zn(i) = ModuleS1.dy
            End If
            If OrijentacijaSklopa = 2 Then
                zn(i) = ModuleS1.dy + Ax
            End If

            If Difuzija Then
                ModuleS1.dy = ModuleS1.dy + FormS2.SlojDifR(i + ori_prirast) * Skala * ori_znak
            Else
                ModuleS1.dy = ModuleS1.dy + SMatDeb(i + ori_prirast) * Skala * ori_znak
            End If
            rec(i).Y = zn(i)
            pt(i).Y = zn(i)
        Next i
        Dim recT(20) As RectangleF

        ' Boundary i is placed at the stored position of layer i+1. The loop runs to nSlojeva + 1,
        ' so recT, recPprim, recPie and the point arrays need at least nSlojeva + 2 entries.
        For i = 0 To FormS2.nSlojeva + 1
            recT(i).X = Xend + (FormS2.SlojT(i) * XTstart)
            recT(i).Y = rec(i + 1).Y
            recPprim(i).X = Xend + (FormS2.SlojPprim(i) * XTstart)
            recPprim(i).Y = rec(i + 1).Y
            recPie(i).X = Xend + (FormS2.SlojPie(i) * XTstart)
            recPie(i).Y = rec(i + 1).Y
            ptT(i).X = recT(i).X
            ptT(i).Y = pt(i + 1).Y + StartPrim

            ptPprim(i).X = recPprim(i).X
            ptPprim(i).Y = pt(i + 1).Y

            ptPie(i).X = recPie(i).X
            ptPie(i).Y = pt(i + 1).Y
        Next i
        ' Ti is drawn offset from the first boundary by its difference from SlojT(0), scaled like
        ' X. The sign flips with orientation, so Ti lands outside the assembly.
        recTi.X = Xend + (FormS2.Ti * XTstart)
        recTi.Y = rec(1).Y - ((FormS2.Ti - FormS2.SlojT(0)) * XTstart) * ori_znak
        recTe.X = Xend + (FormS2.Te * XTstart)
        ' After the For loop finishes, i equals nSlojeva + 2; with 3 layers that is rec(5).
        recTe.Y = rec(i).Y

        FC0 = New Pen(System.Drawing.Brushes.Blue)
        bb1 = New Pen(System.Drawing.Brushes.Red)
        FC0.Width = 3
        bb1.Width = 3
        ptTi_.X = pt(0).X
        ptTe_.X = pt(i).X
        Select Case OrijentacijaSklopa
            Case 1
                ptTe_.Y = Ystart
                ptTi_.Y = Ystart
            Case 2
                ptTe_.Y = Ystart
                ptTi_.Y = Ystart
        End Select
        If Temperature Then

            ' The Ti circle is pushed 10 units further outward, and its label sits 30 units to the
            ' left.
            g.DrawEllipse(System.Drawing.Pens.Magenta, recTi.X - d, recTi.Y - d - ori_znak * 10 + StartPrim, 2 * d, 2 * d)
            g.DrawString(Format(FormS2.Ti, "0.00"), _
                    New Font(CurrentFont, 6, FontStyle.Regular), _
                    Brushes.Blue, _
                    New PointF(recTi.X - 30, _
                    recTi.Y - 20 * ori_znak + StartPrim))

            Dim FontT As New Font(CurrentFont, 6, FontStyle.Regular)
            ' Each boundary gets a circle and a value label. A blue line joins it to the next
            ' boundary; the last boundary has no next point, so the loop exits before drawing.
            For i = 0 To FormS2.nSlojeva
                g.DrawEllipse(System.Drawing.Pens.Magenta, recT(i).X - d, recT(i).Y - d + StartPrim, 2 * d, 2 * d)
                g.DrawString(Format(FormS2.SlojT(i), "0.00"), _
                    FontT, _
                    Brushes.Blue, _
                    New PointF(recT(i).X - 20 * ori_znak, _
                    recT(i).Y - 10 + StartPrim))
                If i = FormS2.nSlojeva Then
                    Exit For
                Else
                    g.DrawLine(FC0, ptT(i), ptT(i + 1))
                End If
            Next i
            FontT.Dispose()
            ' The Te circle is shifted 10 units outward on the opposite side from Ti.
            g.DrawEllipse(System.Drawing.Pens.Magenta, recTe.X - d, recTe.Y - d + ori_znak * 10 + StartPrim, 2 * d, 2 * d)
            g.DrawString(Format(FormS2.Te, "0.00") + NewLine, _
                    New Font(CurrentFont, 6, FontStyle.Regular), _
                    Brushes.Blue, _
                    New PointF(recTe.X - 25, _
                    recTe.Y + 20 * ori_znak + StartPrim))
        End If
        ' Each boundary shows both series. SlojPie has a green circle and a label to the left,
        ' joined by red lines. SlojPprim has a magenta circle and a blue label to the right,
        ' joined by blue lines.
        If Difuzija Then
            Dim FontP As New Font(CurrentFont, 6, FontStyle.Regular)
            For i = 0 To FormS2.nSlojeva
                g.DrawEllipse(System.Drawing.Pens.Magenta, recPprim(i).X - d, recPprim(i).Y - d, 2 * d, 2 * d)
                g.DrawEllipse(System.Drawing.Pens.Green, recPie(i).X - d, recPie(i).Y - d, 2 * d, 2 * d)

                g.DrawString(Format(FormS2.SlojPie(i), "0.00") & NewLine, _
                      FontP, _
                      Brushes.Green, _
                      New PointF(recPie(i).X - 35, _
                      recPie(i).Y - 10))
                g.DrawString(Format(FormS2.SlojPprim(i), "0.00") & NewLine, _
                    FontP, _
                    Brushes.Blue, _
                    New PointF(recPprim(i).X + 10, _
                    recPprim(i).Y - 10))

                If i = FormS2.nSlojeva Then Exit For
                g.DrawLine(bb1, ptPie(i), ptPie(i + 1))
                g.DrawLine(FC0, ptPprim(i), ptPprim(i + 1))

            Next i
            FontP.Dispose()
        End If
        FC0.Dispose()
        bb1.Dispose()
    End Sub
End Module

''' <summary>
''' Holds shared window dimensions and results used by three routines that must run in order.
''' SubDraw lays the panes out in a grid inside the frame and records each pane's size and the total
''' glass area. SubPovrsina turns those values into total, glass and frame areas and the total glass
''' edge length. SubRacunica combines them into one area-weighted value.
''' </summary>
Module ModuleW3
    Public Ug As Double
    Public Uf As Double
    Public Sirina, Visina, Povrsina As Double
    Public SirinaOkvira, PovrsinaOkvira As Double
    Public SirinaStakla As Double
    Public VisinaStakla As Double
    Public PovrsinaStakla As Double
    Public AgUg, AfUf As Double
    Public Aglass As Double = 0
    Public BrojKrila As Integer = 1
    Public BrojKrilaVert As Integer = 1
    Public Lg As Double
    Public PsiG As Double
    Public Uprosek As Double

    Public Sub SubPovrsina(ByVal n As Integer)

        Povrsina = Sirina * Visina
        PovrsinaStakla = Aglass
        PovrsinaOkvira = (Povrsina) - PovrsinaStakla
        ' Each pane has the same size, so the edge length is one pane perimeter times the number
        ' of panes.
        Lg = (SirinaStakla + VisinaStakla) * 2 * BrojKrila * BrojKrilaVert

    End Sub
    Public Sub SubDraw(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs, ByVal oprema As Boolean, ByVal skala As Double)
        ' Each unit of size becomes 50 pixels times the given scale.
        skala = skala * 50
        Dim g As Graphics = e.Graphics
        Dim ra As New Rectangle
        Dim ra1 As New Rectangle
        Dim rai As New RectangleF
        ra.X = 10
        ra.Y = 10
        ra.Width = Sirina * skala
        ra.Height = Visina * skala
        g.DrawRectangle(Pens.Black, ra)
        Dim x1, y1 As Double

        x1 = 0 : y1 = 0
        Dim W, H As Double
        W = 0 : H = 0
        Aglass = 0
        For n = 1 To BrojKrilaVert
            For m = 1 To BrojKrila
                ra1.X = (ra.X + (SirinaOkvira * skala)) + x1
                ra1.Y = (ra.Y + (SirinaOkvira * skala)) + y1

                ' Frame bars sit at both outer edges and between panes, so there are BrojKrila+1
                ' of them; for example Sirina 1.2, SirinaOkvira 0.1 and 2 panes give (1.2-0.3)/2 =
                ' 0.45.
                W = (Sirina - (SirinaOkvira * (BrojKrila + 1))) / BrojKrila
                SirinaStakla = W
                ra1.Width = W * skala

                H = (Visina - (SirinaOkvira * (BrojKrilaVert + 1))) / BrojKrilaVert
                VisinaStakla = H

                ra1.Height = H * skala
                Aglass = Aglass + (W * H)

                x1 = x1 + ra1.Width + ((SirinaOkvira * skala))
                g.DrawRectangle(Pens.Black, ra1)

                ' The fill is drawn 1 pixel inside the outline so the outline stays visible.
                rai.X = ra1.X + 1
                rai.Y = ra1.Y + 1
                rai.Width = ra1.Width - 2
                rai.Height = ra1.Height - 2
                g.FillRectangle(Brushes.Aquamarine, rai)
            Next
            x1 = 0
            y1 = y1 + ra1.Height + ((SirinaOkvira * skala))
        Next

    End Sub
    Public Sub SubRacunica()
        AgUg = PovrsinaStakla * Ug
        AfUf = PovrsinaOkvira * Uf
        ' Uprosek is left unchanged unless both products are positive.
        If AgUg > 0 And AfUf > 0 Then Uprosek = ((AgUg + AfUf + (Lg * PsiG)) / Povrsina)
    End Sub

End Module

' Prints the first page of the energy passport onto the print page's Graphics. It draws a building
' picture, a frame of boxes and a vertically written title, then writes label and value pairs read
' from FormEnPasos text boxes into the frame. Eight energy class bands come from the rows of
' DataGridViewEnergetskiRazred. Results shown for the heating calculation come from FormE5 labels.
' Layout depends on the shared row height f, the running row counter iStr and the fixed column
' offsets in SirinaKorona, so moving one block shifts everything drawn after it.
Partial Module ModulePrint
    ''' <summary>
    ''' The f argument is ignored because it is set to 20 on the next line, and sender is not used;
    ''' Xstart and Ystart anchor the frame and the text rows.
    ''' </summary>
    Public Sub SubDrawPasosStr1(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal f As Integer)
        ' Any statement that throws is skipped and drawing carries on with the next one, so a
        ' failed step can leave parts of the page blank.
        On Error Resume Next
        f = 20
        Dim font As System.Drawing.Font = New System.Drawing.Font("Arial narrow", 11, FontStyle.Regular)
        Dim MyFontBold As System.Drawing.Font = New System.Drawing.Font("Arial narrow", 11, FontStyle.Bold)
        Dim myFontBigBold As System.Drawing.Font = New System.Drawing.Font("Arial narrow", 13, FontStyle.Bold)
        ' Only indices 0 to 3 are set; they are the x positions of four text columns (100, 250,
        ' 490, 670), with labels at index 1 and values at index 2.
        Dim SirinaKorona(5) As Integer
        SirinaKorona(0) = 100
        SirinaKorona(1) = 250
        SirinaKorona(2) = 490
        SirinaKorona(3) = 670

        Dim iStr, j, LI, red, xni As Integer
        Dim X As Integer

        Dim MyRect As New System.Drawing.Rectangle
        Dim g As Graphics
        Dim c, i, k As Integer
        Dim ImageHeight As Integer
        Dim ms As String = Chr(13)
        Dim ColorImage As Image
        Dim Path As String
        Dim Text As String

        Dim faktori As Decimal
        '***************************************************************************************************************************
        ' Energetksi razred
        Dim YstartBox As Integer
        Dim Hbox As Integer
        Dim width2 As Integer

        ' The energy class box is placed at an absolute y of 370, not relative to Ystart, so it
        ' only lines up with the text rows for the Ystart the caller uses.
        YstartBox = 370
        ' With f = 20 the class box is 300 high, spanning y 370 to 670.
        Hbox = f * 15
        width2 = 140
        X = 100
        iStr = 0
        '*************************************Drawing**********************************************************************************************

        iStr = iStr + 2

        ' ******************** Slika*********************************

        If MDIParent1.PodaciAll.PodaciL1.UsePutanjaBoolean = True Then
            ' When the stored path flag is on, the folder from FormL1 is joined in front of the
            ' picture name with no separator added.
            Path = FormL1.TextBoxPutanja.Text & FormEnPasos.TextBoxSlika1.Text
        Else
            Path = FormEnPasos.TextBoxSlika1.Text
        End If
        ColorImage = System.Drawing.Image.FromFile(Path)

        k = ColorImage.Width
        ImageHeight = ColorImage.Height
        If k >= ImageHeight Then
            ' faktori is width divided by height in both branches, so the picture is always drawn
            ' 140 wide with its aspect ratio kept: a 400 by 300 image gives faktori 1.333 and a
            ' height of about 105.
            faktori = k / ImageHeight
        Else
            faktori = k / ImageHeight
        End If

        e.Graphics.DrawImage(ColorImage, X, Ystart + 100, width2, width2 / faktori)
        ' The picture file stays locked while the image is loaded, so it is released as soon as it
        ' has been drawn.
        ColorImage.Dispose()

        '**********************************************Marker*******************************************************
        g = e.Graphics
        MyRect.X = Xstart
        ' The outlined rectangle covers y from Ystart+40 to Ystart+260, which is exactly the
        ' height of the eleven rows drawn in the loop below.
        MyRect.Y = Ystart + f * 2
        MyRect.Width = 140
        MyRect.Height = f * 11
        g.DrawRectangle(System.Drawing.Pens.Black, MyRect)
        g.FillRectangle(Brushes.LightGray, Xstart + 140, Ystart + f * 2, 500, f * 1)

        ' A gray band 140 wide and 760 high (f*38) starting at y 310 sits behind the vertical
        ' title.
        g.FillRectangle(Brushes.LightGray, Xstart, 310, 140, f * 38)
        g.DrawRectangle(System.Drawing.Pens.Black, Xstart, 310, 140, f * 38)
        For j = 1 To 11
            ' Row j has its top at Ystart + 20 + 20j, so j = 1 starts at Ystart+40 and j = 11 ends
            ' at Ystart+260.
            g.DrawRectangle(System.Drawing.Pens.Black, Xstart + 140, Ystart + f + f * j, 500, f)
        Next

        ' After the loop j is 12, so this three-row box starts at Ystart+260, directly under the
        ' last single row.
        g.DrawRectangle(System.Drawing.Pens.Black, Xstart + 140, Ystart + f + f * j, 500, f * 3)

        g.DrawRectangle(System.Drawing.Pens.Black, Xstart + 140, YstartBox, 500, Hbox)
        ' With Hbox = 300 the stacked boxes below start at y 670, 710, 870, 1030 and 1050, heights
        ' 40, 160, 160, 20 and 20.
        g.DrawRectangle(System.Drawing.Pens.Black, Xstart + 140, YstartBox + Hbox, 500, f * 2)
        g.DrawRectangle(System.Drawing.Pens.Black, Xstart + 140, YstartBox + Hbox + f * 2, 500, f * 8)

        g.DrawRectangle(System.Drawing.Pens.Black, Xstart + 140, YstartBox + Hbox + f * 10, 500, f * 8)
        g.DrawRectangle(System.Drawing.Pens.Black, Xstart + 140, YstartBox + Hbox + f * 18, 500, f * 1)
        g.DrawRectangle(System.Drawing.Pens.Black, Xstart + 140, YstartBox + Hbox + f * 19, 500, f * 1)
        '************************************************************************************************************************************************
        ' smer slova
        Dim sft As New StringFormat()
        ' DirectionVertical turns the title text sideways so it runs down the gray band, starting
        ' at x = Xstart+70 and y = 380.
        sft.FormatFlags = StringFormatFlags.DirectionVertical
        e.Graphics.DrawString(FormEnPasos.TextBoxNaslov.Text, myFontBigBold, System.Drawing.Brushes.Black, Xstart + 70, 380, sft)
        '*****************************************************************************************************************************
        iStr = 0

        e.Graphics.DrawString(FormEnPasos.TextBoxEnergetskiPasos.Text, MyFontBold, System.Drawing.Brushes.Black, SirinaKorona(1), Ystart + f * iStr)
        iStr = iStr + 2

        ' Građevina
        e.Graphics.DrawString(FormEnPasos.TextBoxZgrada.Text, MyFontBold, System.Drawing.Brushes.Black, SirinaKorona(1), Ystart + f * iStr)
        e.Graphics.DrawString(FormEnPasos.TextBoxValZgrada.Text, font, System.Drawing.Brushes.Black, SirinaKorona(2), Ystart + f * iStr)
        iStr = iStr + 1
        ' Namena objekta
        e.Graphics.DrawString(FormEnPasos.TextBoxNamenaZgrade.Text, font, System.Drawing.Brushes.Black, SirinaKorona(1), Ystart + f * iStr)
        e.Graphics.DrawString(FormEnPasos.TextBoxValNamenaZgrade.Text, font, System.Drawing.Brushes.Black, SirinaKorona(2), Ystart + f * iStr)
        iStr = iStr + 1
        ' Kategorija objekta
        e.Graphics.DrawString(FormEnPasos.TextBoxKategorijaZgrade.Text, font, System.Drawing.Brushes.Black, SirinaKorona(1), Ystart + f * iStr)
        e.Graphics.DrawString(FormEnPasos.TextBoxValKategorijaZgrade.Text, font, System.Drawing.Brushes.Black, SirinaKorona(2), Ystart + f * iStr)
        iStr = iStr + 1
        ' Mesto i adresa objekta
        e.Graphics.DrawString(FormEnPasos.TextBoxMestoAdresa.Text, font, System.Drawing.Brushes.Black, SirinaKorona(1), Ystart + f * iStr)
        e.Graphics.DrawString(FormEnPasos.TextBoxValMestoAdresa.Text, font, System.Drawing.Brushes.Black, SirinaKorona(2), Ystart + f * iStr)
        iStr = iStr + 1

        ' Katastarska parcela
        e.Graphics.DrawString(FormEnPasos.TextBoxKatastarskaParcela.Text, font, System.Drawing.Brushes.Black, SirinaKorona(1), Ystart + f * iStr)
        e.Graphics.DrawString(FormEnPasos.TextBoxValKatastarskaParcela.Text, font, System.Drawing.Brushes.Black, SirinaKorona(2), Ystart + f * iStr)
        iStr = iStr + 1

        ' Vlasnik investitor
        e.Graphics.DrawString(FormEnPasos.TextBoxVlasnikInvestitor.Text, font, System.Drawing.Brushes.Black, SirinaKorona(1), Ystart + f * iStr)
        e.Graphics.DrawString(FormEnPasos.TextBoxValVlasnikInvestitor.Text, font, System.Drawing.Brushes.Black, SirinaKorona(2), Ystart + f * iStr)
        iStr = iStr + 1
        ' Izvodjac
        e.Graphics.DrawString(FormEnPasos.TextBoxIzvodjac.Text, font, System.Drawing.Brushes.Black, SirinaKorona(1), Ystart + f * iStr)
        e.Graphics.DrawString(FormEnPasos.TextBoxValIzvodjac.Text, font, System.Drawing.Brushes.Black, SirinaKorona(2), Ystart + f * iStr)
        iStr = iStr + 1
        ' Godina izgradnje
        e.Graphics.DrawString(FormEnPasos.TextBoxGodinaIzgradnje.Text, font, System.Drawing.Brushes.Black, SirinaKorona(1), Ystart + f * iStr)
        e.Graphics.DrawString(FormEnPasos.TextBoxValGodinaIzgradnje.Text, font, System.Drawing.Brushes.Black, SirinaKorona(2), Ystart + f * iStr)
        iStr = iStr + 1
        ' Godina Rekonstrukcije
        e.Graphics.DrawString(FormEnPasos.TextBoxGodinaRekonstrukcije.Text, font, System.Drawing.Brushes.Black, SirinaKorona(1), Ystart + f * iStr)
        e.Graphics.DrawString(FormEnPasos.TextBoxValGodinaRekonstrukcije.Text, font, System.Drawing.Brushes.Black, SirinaKorona(2), Ystart + f * iStr)
        iStr = iStr + 1

        ' Neto povrsina
        e.Graphics.DrawString(FormEnPasos.TextBoxNetoPovrsina.Text, font, System.Drawing.Brushes.Black, SirinaKorona(1), Ystart + f * iStr)
        e.Graphics.DrawString(FormEnPasos.TextBoxValNetoPovrsina.Text, font, System.Drawing.Brushes.Black, SirinaKorona(2), Ystart + f * iStr)

        ' Both branches end with iStr at 15 (11 + 4, or 11 + 2 + 1 + 1), so the blocks that follow
        ' land on the same rows whichever branch runs; type 3 only leaves the calculation rows
        ' empty.
        If FormL1.PasosType = 3 Then
            iStr = iStr + 4
        Else
            iStr = iStr + 2
            ' Proracun
            e.Graphics.DrawString(FormEnPasos.TextBoxProracun.Text, font, System.Drawing.Brushes.Black, SirinaKorona(1), Ystart + f * iStr)
            ' The two result columns sit at x 490 and 560, the same x positions used for the class
            ' values in the loop below.
            e.Graphics.DrawString("Qh.nd.rel", font, System.Drawing.Brushes.Black, SirinaKorona(2), Ystart + f * iStr)
            e.Graphics.DrawString("Qh.nd", font, System.Drawing.Brushes.Black, SirinaKorona(2) + 70, Ystart + f * iStr)

            iStr = iStr + 1
            e.Graphics.DrawString("[%]", font, System.Drawing.Brushes.Black, SirinaKorona(2), Ystart + f * iStr)
            e.Graphics.DrawString("[kWh/m2a]", font, System.Drawing.Brushes.Black, SirinaKorona(2) + 70, Ystart + f * iStr)
            iStr = iStr + 1
            ' The calculated values come from FormE5 labels, so they show whatever that form last
            ' displayed.
            e.Graphics.DrawString(FormE5.LabelQh_nd_rel.Text, MyFontBold, System.Drawing.Brushes.Black, SirinaKorona(2), Ystart + f * iStr)
            e.Graphics.DrawString(FormE5.LabelQHnd.Text, MyFontBold, System.Drawing.Brushes.Black, SirinaKorona(2) + 70, Ystart + f * iStr)

        End If
        '****************************************************************************************************
        LI = 30
        For j = 1 To 8
            ' The grid cells hold images, used as color bands 250 wide at x 250; the grid is read
            ' by row index, so its first eight rows define the printed classes in order.
            ColorImage = FormEnPasos.DataGridViewEnergetskiRazred.Rows(j - 1).Cells("ColumnColor").Value
            e.Graphics.DrawImage(ColorImage, SirinaKorona(1), YstartBox + LI * j, 250, LI)

            Text = CStr(FormEnPasos.DataGridViewEnergetskiRazred.Rows(j - 1).Cells("ColumnQh").Value)
            e.Graphics.DrawString(Text, font, System.Drawing.Brushes.Black, SirinaKorona(2), YstartBox + LI * j)


            ' TipObjekta selects which limit column is printed: 0 takes ColumnQhPostojece, any
            ' other value takes ColumnQhNove.
            If MDIParent1.PodaciAll.PodaciL1.TipObjekta = 0 Then
                Text = CStr(FormEnPasos.DataGridViewEnergetskiRazred.Rows(j - 1).Cells("ColumnQhPostojece").Value)
            Else
                Text = CStr(FormEnPasos.DataGridViewEnergetskiRazred.Rows(j - 1).Cells("ColumnQhNove").Value)
            End If
            e.Graphics.DrawString(Text, font, System.Drawing.Brushes.Black, SirinaKorona(2) + 70, YstartBox + LI * j)

            ColorImage = FormEnPasos.DataGridViewEnergetskiRazred.Rows(j - 1).Cells("ColumnMarker").Value

            ' The marker image is drawn at x 620, 80 wide, on the same row as its class band, so a
            ' marker shows next to whichever row's cell holds one.
            e.Graphics.DrawImage(ColorImage, SirinaKorona(2) + 130, YstartBox + LI * j, 80, LI)
        Next
        '****************************************************************************************************
        iStr = iStr + 16
        e.Graphics.DrawString(FormEnPasos.TextBoxPodaciOlicu.Text, MyFontBold, System.Drawing.Brushes.Black, SirinaKorona(1), Ystart + f * iStr)
        iStr = iStr + 2
        ' Ovlascena organizacija
        e.Graphics.DrawString(FormEnPasos.TextBoxOvlascenaOrganizacija.Text, font, System.Drawing.Brushes.Black, SirinaKorona(1), Ystart + f * iStr)
        e.Graphics.DrawString(FormEnPasos.TextBoxValOvlascenaOrganizacija.Text, font, System.Drawing.Brushes.Black, SirinaKorona(2), Ystart + f * iStr)
        iStr = iStr + 2

        ' Potpis odgovornog lica 
        e.Graphics.DrawString(FormEnPasos.TextBoxPotpisOdgovornogLica.Text, font, System.Drawing.Brushes.Black, SirinaKorona(1), Ystart + f * iStr)
        ' The signature line is drawn four rows below the current label, from x 280 to 500, so it
        ' falls on the same row as the signature caption printed after iStr advances by 3 and 1.
        e.Graphics.DrawLine(System.Drawing.Pens.Black, SirinaKorona(1) + 30, Ystart + f * (iStr + 4), SirinaKorona(1) + 250, Ystart + f * (iStr + 4))
        iStr = iStr + 3
        ' TextBoxMP is printed at the right column (x 670), one row above the signature caption.
        e.Graphics.DrawString(FormEnPasos.TextBoxMP.Text, font, System.Drawing.Brushes.Black, SirinaKorona(3), Ystart + f * iStr)
        iStr = iStr + 1
        e.Graphics.DrawString(FormEnPasos.TextBoxPotpis.Text, font, System.Drawing.Brushes.Black, SirinaKorona(1) + 100, Ystart + f * iStr)
        iStr = iStr + 2
        ' Odgovorni inzenjer
        e.Graphics.DrawString(FormEnPasos.TextBoxOdgovorniInzenjer.Text, font, System.Drawing.Brushes.Black, SirinaKorona(1), Ystart + f * iStr)
        e.Graphics.DrawString(FormEnPasos.TextBoxValOdgovorniInzenjer.Text, font, System.Drawing.Brushes.Black, SirinaKorona(2), Ystart + f * iStr)
        iStr = iStr + 2
        ' Potpis odgovornog inzenjera
        e.Graphics.DrawString(FormEnPasos.TextBoxPotpisOdgovornogInzenjera.Text, font, System.Drawing.Brushes.Black, SirinaKorona(1), Ystart + f * iStr)
        ' Same layout as the first signature block: label at row 43, line at row 47, MP text at
        ' 46, caption at 47.
        e.Graphics.DrawLine(System.Drawing.Pens.Black, SirinaKorona(1) + 30, Ystart + f * (iStr + 4), SirinaKorona(1) + 250, Ystart + f * (iStr + 4))
        iStr = iStr + 3
        e.Graphics.DrawString(FormEnPasos.TextBoxMP.Text, font, System.Drawing.Brushes.Black, SirinaKorona(3), Ystart + f * iStr)
        iStr = iStr + 1
        e.Graphics.DrawString(FormEnPasos.TextBoxPotpis.Text, font, System.Drawing.Brushes.Black, SirinaKorona(1) + 100, Ystart + f * iStr)

        ' Broj pasosa
        iStr = iStr + 2
        e.Graphics.DrawString(FormEnPasos.TextBoxBrojPasoša.Text, font, System.Drawing.Brushes.Black, SirinaKorona(1), Ystart + f * iStr)
        e.Graphics.DrawString(FormEnPasos.TextBoxValBrojPasoša.Text, font, System.Drawing.Brushes.Black, SirinaKorona(2), Ystart + f * iStr)
        iStr = iStr + 1
        ' Datum izdavanja
        e.Graphics.DrawString(FormEnPasos.TextBoxDatumIzdavanja.Text, font, System.Drawing.Brushes.Black, SirinaKorona(1), Ystart + f * iStr)
        e.Graphics.DrawString(FormEnPasos.TextBoxValDatumIzdavanja.Text, font, System.Drawing.Brushes.Black, SirinaKorona(2), Ystart + f * iStr)
        ' Važi do
        e.Graphics.DrawString(FormEnPasos.TextBoxValRokVazenja.Text, font, System.Drawing.Brushes.Black, SirinaKorona(3), Ystart + f * iStr)

        ' The three fonts were created in this routine, so they are released here once all text is
        ' drawn.
        font.Dispose()
        MyFontBold.Dispose()
        myFontBigBold.Dispose()

        Exit Sub

ErrorSubDrawPasosStr1:
        MsgBox("ErrorSubDrawPasosStr1" & "  " & Err.Number)

    End Sub

End Module

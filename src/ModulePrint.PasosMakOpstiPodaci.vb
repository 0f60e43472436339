' Draws one printed page of an energy passport onto the graphics of a PrintPageEventArgs. The page
' has a coloured vertical title band, a table of general data, an energy class scale and a block
' of energy figures and certificate details. Every value comes from shared form state: the grids
' and properties of FormMakPasos and FormE5, the language in FormIntro.Jezik and the object type
' in MDIParent1.PodaciAll, so those must be filled before the page prints. The table's rows follow
' Ystart, but most later sections use fixed page coordinates, and their boxes sit at Xstart + 90
' with a width of 550. Fonts and the string format are released through a ParamArray helper both
' when drawing finishes and when an error is caught.
Partial Module ModulePrint
    ''' <summary>
    ''' Xstart and Ystart place the left band and the first table row. f is reassigned inside the
    ''' method, so its incoming value has no effect on the layout.
    ''' </summary>
    Public Sub SubDrawPasosMakStr1OLD(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal f As Integer)
        Dim rect As New Rectangle
        ' Any runtime error while drawing jumps to L0, for example DrawImage receiving a grid cell
        ' that holds no image. The message box shows only Err.Number, and whatever was not drawn
        ' before the error stays missing from the page.
        On Error GoTo L0
        f = 20
        Dim gr As Graphics
        Dim ColorBrush As Brush
        Dim FontCharAvg As System.Drawing.Font
        Dim Mm As Decimal
        Dim MyFont As System.Drawing.Font
        Dim CRLF As String = vbCr


        Dim FontCharLitle As System.Drawing.Font
        ' Fonts are created on every call (9, 11, 13, 15 and 32 point Arial narrow), and each one
        ' is handed to the dispose helper on both exit paths.
        FontCharLitle = New System.Drawing.Font("Arial narrow", 9, FontStyle.Regular)

        Dim FontCharBold1 As System.Drawing.Font
        Dim FontCharBold2 As System.Drawing.Font
        Dim FontCharBold3 As System.Drawing.Font

        FontCharAvg = New System.Drawing.Font("Arial narrow", 11, FontStyle.Regular)
        FontCharBold1 = New System.Drawing.Font("Arial narrow", 11, FontStyle.Bold)
        FontCharBold2 = New System.Drawing.Font("Arial narrow", 13, FontStyle.Bold)
        FontCharBold3 = New System.Drawing.Font("Arial narrow", 15, FontStyle.Bold)
        Dim FontCharBold4 As System.Drawing.Font


        FontCharBold4 = New System.Drawing.Font("Arial narrow", 32, FontStyle.Bold)

        Dim Str1 As String
        Dim Str2 As String
        Dim Str3 As String

        Dim img As Image
        Dim vStringFormat As StringFormat
        Dim MyStrArrayValues() As String

        Dim i1 As Integer
        Dim MC As Integer


        ' These are fixed page x positions for text columns and do not follow Xstart. Only indexes
        ' 0 to 3 are assigned, and indexes 4 and 5 stay 0.
        Dim HoriLine(5) As Integer

        HoriLine(0) = 100
        HoriLine(1) = 200
        HoriLine(2) = 450

        HoriLine(3) = 620

        ' Counts the table rows drawn so far; multiplied by the row pitch f, it gives each row's
        ' text y offset from Ystart.
        Dim ColLine As Integer = 0

        Dim VertLine As Integer
        Dim VertStart As Integer = 470
        Dim VertStep As Integer = f * 15
        Dim TempY As Integer

        MC = 140
        gr = e.Graphics

        rect.X = Xstart
        rect.Y = Ystart
        rect.Width = 54
        rect.Height = 970

        ' ColorMode 0 gives gray and 1 gives green; any other value keeps the LightGray default
        ' set here.
        ColorBrush = Brushes.LightGray
        Select Case FormMakPasos.ColorMode
            Case 0 'black and whites
                ColorBrush = Brushes.LightGray
            Case 1
                ColorBrush = Brushes.LightGreen
        End Select
        gr.DrawRectangle(Pens.Black, rect)
        ' The fill is inset by one pixel on every side so the black outline drawn just before it
        ' stays visible.
        gr.FillRectangle(ColorBrush, Xstart + 1, Ystart + 1, rect.Width - 2, rect.Height - 2)


        ' The vertical format makes the text run top to bottom. It is used for the title, the grid
        ' cell beside the band and the class heading.
        vStringFormat = New StringFormat
        vStringFormat.FormatFlags = StringFormatFlags.DirectionVertical

        Str1 = JezikNamespace.ModuleJezik.EnergetskiPasosVELIKAslova(FormIntro.Jezik)
        ' The title's y is fixed at 400, so it does not move with Ystart.
        e.Graphics.DrawString(Str1, FontCharBold4, Brushes.Black, Xstart, 400, vStringFormat)


        ' Reads the cell at column 1, row 0 of the general data grid; the default indexer takes
        ' the column first and the row second.
        Str1 = FormMakPasos.DataGridViewOpstiPodaci(1, 0).Value
        e.Graphics.DrawString(Str1, FontCharBold1, Brushes.Black, Xstart + 60, Ystart, vStringFormat)


        rect.X = Xstart + 90
        rect.Y = Ystart
        rect.Width = 550
        rect.Height = 15
        ReDim MyStrArrayValues(3)
        ' The 15 pixel pitch equals rect.Height, so text and boxes line up. For i1 = 3, ColLine is
        ' 2 and the text sits at Ystart + 30, while rect.Y = Ystart + 15 * 2 is also Ystart + 30.
        f = 15

        ' Reads grid rows 1 to 22, so the grid needs at least 23 rows; fewer rows raise an error
        ' that lands in L0.
        For i1 = 1 To 22
            MyStrArrayValues(0) = FormMakPasos.DataGridViewOpstiPodaci(0, i1).Value
            MyStrArrayValues(1) = FormMakPasos.DataGridViewOpstiPodaci(1, i1).Value
            MyStrArrayValues(2) = FormMakPasos.DataGridViewOpstiPodaci(2, i1).Value

            e.Graphics.DrawString(MyStrArrayValues(1), FontCharLitle, Brushes.Black, HoriLine(1), Ystart + f * ColLine)
            e.Graphics.DrawString(MyStrArrayValues(2), FontCharLitle, Brushes.Black, HoriLine(2), Ystart + f * ColLine)

            ' rect.Height doubles as the row pitch here, so changing the box height also moves the
            ' boxes.
            rect.Y = Ystart + rect.Height * (i1 - 1)
            gr.DrawRectangle(Pens.Black, rect)
            ColLine += 1
        Next i1

        ' From here on, y positions are absolute page values, so these sections stay put when
        ' Ystart changes.
        VertLine = 440

        rect.X = Xstart + 90
        ' The box starts 6 pixels above the text. With VertLine at 440 it spans 434 to 464.
        rect.Y = VertLine - 6
        rect.Width = 550
        rect.Height = 30
        gr.DrawRectangle(Pens.Black, rect)
        gr.FillRectangle(ColorBrush, rect.X + 1, rect.Y + 1, rect.Width - 2, rect.Height - 2)
        Str1 = JezikNamespace.ModuleJezik.RacunFinalnaEnergijaZaGrejanje(FormIntro.Jezik)
        e.Graphics.DrawString(Str1, FontCharBold1, Brushes.Black, HoriLine(1), VertLine)
        Str1 = "Qh.nd [KWh/m2]"
        e.Graphics.DrawString(Str1, FontCharBold1, Brushes.Black, HoriLine(3), VertLine)


        ' 440 + 24 = 464 is exactly the bottom of the header box, so this 20 pixel row touches it
        ' without a gap.
        VertLine = VertLine + 24
        rect.X = Xstart + 90
        rect.Y = VertLine
        rect.Width = 550
        rect.Height = 20
        gr.DrawRectangle(Pens.Black, rect)


        Str1 = "Qh.nd.dop [KWh/m2]"
        e.Graphics.DrawString(Str1, FontCharAvg, Brushes.Black, HoriLine(1), VertLine)

        Str1 = "Qh.nd.rel [%]"
        e.Graphics.DrawString(Str1, FontCharAvg, Brushes.Black, HoriLine(2) - 50, VertLine)

        ' Prints the Qh.nd value as the label already holds it, with no reformatting.
        Str1 = FormE5.LabelQHnd.Text
        e.Graphics.DrawString(Str1, FontCharAvg, Brushes.Black, HoriLine(3), VertLine)


        ' 464 + 20 = 484 is the bottom of the previous row. The class frame drawn next covers 484
        ' to 754.
        VertLine = VertLine + 20
        Str1 = JezikNamespace.ModuleJezik.RazredPremaEnergetskimPotrebamaVELIKAslova(FormIntro.Jezik)
        e.Graphics.DrawString(Str1, FontCharBold1, Brushes.Black, Xstart + 60, VertLine, vStringFormat)

        ' TempY is the height of each class row and also the step between rows.
        TempY = 30
        rect.X = Xstart + 90
        rect.Y = VertLine
        rect.Width = 550
        rect.Height = 270
        gr.DrawRectangle(Pens.Black, rect)

        ' Eight classes are taken from grid rows 0 to 7. Row y is VertStart + 30 * i1, so the
        ' first row sits at 500 and the last at 710, ending at 740 inside the 484 to 754 frame.
        For i1 = 1 To 8
            ' The cell value is converted to Image; a cell holding anything else raises an error
            ' that goes to L0.
            img = FormE5.DataGridViewEnergetskiRazred.Item("ColumnColor", i1 - 1).Value
            e.Graphics.DrawImage(img, HoriLine(1), VertStart + TempY * i1, 250, TempY)
            Str2 = FormE5.DataGridViewEnergetskiRazred.Item("ColumnQh", i1 - 1).Value
            e.Graphics.DrawString(Str2, FontCharAvg, Brushes.Black, HoriLine(2), VertStart + TempY * i1)
            ' TipObjekta 0 selects the ColumnQhPostojece thresholds, and any other value selects
            ' ColumnQhNove.
            If MDIParent1.PodaciAll.PodaciL1.TipObjekta = 0 Then
                Str3 = FormE5.DataGridViewEnergetskiRazred.Item("ColumnQhPostojece", i1 - 1).Value
            Else
                Str3 = FormE5.DataGridViewEnergetskiRazred.Item("ColumnQhNove", i1 - 1).Value
            End If
            e.Graphics.DrawString(Str3, FontCharAvg, Brushes.Black, HoriLine(2) + 70, VertStart + TempY * i1)

            img = FormE5.DataGridViewEnergetskiRazred.Item("ColumnMarker", i1 - 1).Value
            ' The marker image is drawn 80 wide at HoriLine(2) + 130 = 580, on the same row as its
            ' class.
            e.Graphics.DrawImage(img, HoriLine(2) + 130, VertStart + TempY * i1, 80, TempY)

        Next i1




        ' Mm is a Decimal, and each FormE5 figure is printed through Format with "0.00", which
        ' rounds to two decimals.
        Mm = 0
        MyFont = FontCharLitle
        Dim XstartLoc As Integer = 200
        ' The box for this header sits at 758, just 4 below the class frame's bottom at 754.
        VertLine = 764

        Str1 = JezikNamespace.ModuleJezik.ProjektneEnergetske(FormIntro.Jezik)
        e.Graphics.DrawString(Str1, MyFont, Brushes.Black, XstartLoc, VertLine + 10)
        Str1 = JezikNamespace.ModuleJezik.Karakteristike(FormIntro.Jezik)
        e.Graphics.DrawString(Str1, MyFont, Brushes.Black, XstartLoc, VertLine + 24)

        Str1 = JezikNamespace.ModuleJezik.PotrebnaEnergija(FormIntro.Jezik)
        e.Graphics.DrawString(Str1, MyFont, Brushes.Black, XstartLoc + 250, VertLine)
        Str1 = JezikNamespace.ModuleJezik.PrimarnaEnergija(FormIntro.Jezik)
        e.Graphics.DrawString(Str1, MyFont, Brushes.Black, XstartLoc + 440, VertLine)

        Str1 = JezikNamespace.ModuleJezik.ReferentnaVELIKAslova(FormIntro.Jezik)
        ' With XstartLoc at 200, these headers fall at 350, 450, 550 and 680, the same x values
        ' used below for the number columns.
        e.Graphics.DrawString(Str1, MyFont, Brushes.Black, XstartLoc + 150, VertLine + 18)
        Str1 = JezikNamespace.ModuleJezik.KorisnaVELIKAslova(FormIntro.Jezik)
        e.Graphics.DrawString(Str1, MyFont, Brushes.Black, XstartLoc + 250, VertLine + 18)
        Str1 = JezikNamespace.ModuleJezik.FinalnaVELIKAslova(FormIntro.Jezik)
        e.Graphics.DrawString(Str1, MyFont, Brushes.Black, XstartLoc + 350, VertLine + 18)
        Str1 = JezikNamespace.ModuleJezik.Aktuelna(FormIntro.Jezik)
        e.Graphics.DrawString(Str1, MyFont, Brushes.Black, XstartLoc + 480, VertLine + 18)

        Str1 = "Eref"
        e.Graphics.DrawString(Str1, MyFont, Brushes.Black, XstartLoc + 150, VertLine + 30)
        Str1 = "Enet"
        e.Graphics.DrawString(Str1, MyFont, Brushes.Black, XstartLoc + 250, VertLine + 30)
        Str1 = "Edel"
        e.Graphics.DrawString(Str1, MyFont, Brushes.Black, XstartLoc + 350, VertLine + 30)


        rect.X = Xstart + 90
        rect.Y = VertLine - 6
        rect.Width = 550
        rect.Height = 50
        gr.DrawRectangle(Pens.Black, rect)

        ' 764 + 50 = 814, so this box spans 808 to 858 and touches the header box above, which
        ' ends at 808.
        VertLine = VertLine + 50
        Str1 = JezikNamespace.ModuleJezik.SpecificnaGodisnja(FormIntro.Jezik)
        e.Graphics.DrawString(Str1, MyFont, Brushes.Black, XstartLoc, VertLine)
        Str1 = JezikNamespace.ModuleJezik.Potrosnja(FormIntro.Jezik)
        e.Graphics.DrawString(Str1, MyFont, Brushes.Black, XstartLoc, VertLine + 14)
        Str1 = JezikNamespace.ModuleJezik.Energije(FormIntro.Jezik) & " E [KWh/m2]"
        e.Graphics.DrawString(Str1, MyFont, Brushes.Black, XstartLoc, VertLine + 28)


        ' The four specific values share one text row at VertLine + 14, in the reference, net,
        ' final and primary columns.
        XstartLoc = 350 'god pot ref
        Mm = FormE5.SpecificnaGodisnjaPotrebnaReferentnaEnergija
        e.Graphics.DrawString(Format(Mm, "0.00"), MyFont, Brushes.Black, XstartLoc, VertLine + 14)

        XstartLoc = 450 'god pot kor
        Mm = FormE5.SpecificnaGodisnjaPotrebnaKorisnaEnergija
        e.Graphics.DrawString(Format(Mm, "0.00"), MyFont, Brushes.Black, XstartLoc, VertLine + 14)

        XstartLoc = 550 'god pot fin
        Mm = FormE5.SpecificnaGodisnjaPotrebnaFinalnaEnergija
        e.Graphics.DrawString(Format(Mm, "0.00"), MyFont, Brushes.Black, XstartLoc, VertLine + 14)

        XstartLoc = 680 'god pot pri
        Mm = FormE5.SpecificnaGodisnjaPrimarnaEnergija
        e.Graphics.DrawString(Format(Mm, "0.00"), MyFont, Brushes.Black, XstartLoc, VertLine + 14)

        rect.X = Xstart + 90
        rect.Y = VertLine - 6
        rect.Width = 550
        rect.Height = 50
        gr.DrawRectangle(Pens.Black, rect)

        ' 864 gives a box from 858 to 908. The total values are drawn before their labels, which
        ' is harmless because the outline is not filled.
        VertLine = VertLine + 50
        XstartLoc = 350 'god pot ref
        Mm = FormE5.UkupnaGodisnjaPotrebnaReferentnaEnergija
        e.Graphics.DrawString(Format(Mm, "0.00"), MyFont, Brushes.Black, XstartLoc, VertLine + 14)

        XstartLoc = 450 'god pot kor
        Mm = FormE5.UkupnaGodisnjaPotrebnaKorisnaEnergija
        e.Graphics.DrawString(Format(Mm, "0.00"), MyFont, Brushes.Black, XstartLoc, VertLine + 14)

        XstartLoc = 550 'god pot fin
        Mm = FormE5.UkupnaGodisnjaPotrebnaFinalnaEnergija
        e.Graphics.DrawString(Format(Mm, "0.00"), MyFont, Brushes.Black, XstartLoc, VertLine + 14)

        XstartLoc = 680 'god pot pri
        Mm = FormE5.UkupnaGodisnjaPrimarnaEnergija
        e.Graphics.DrawString(Format(Mm, "0.00"), MyFont, Brushes.Black, XstartLoc, VertLine + 14)


        rect.X = Xstart + 90
        rect.Y = VertLine - 6
        rect.Width = 550
        rect.Height = 50
        gr.DrawRectangle(Pens.Black, rect)

        XstartLoc = 200
        Str1 = JezikNamespace.ModuleJezik.UkupnaGodisnja(FormIntro.Jezik)
        e.Graphics.DrawString(Str1, MyFont, Brushes.Black, XstartLoc, VertLine)
        Str1 = JezikNamespace.ModuleJezik.Potrosnja(FormIntro.Jezik)
        e.Graphics.DrawString(Str1, MyFont, Brushes.Black, XstartLoc, VertLine + 14)


        Str1 = JezikNamespace.ModuleJezik.Energije(FormIntro.Jezik) & " E [MWh)]"
        e.Graphics.DrawString(Str1, MyFont, Brushes.Black, XstartLoc, VertLine + 28)

        XstartLoc = 200

        VertLine = VertLine + 50
        Str1 = JezikNamespace.ModuleJezik.EnergijaOdObnovljivihIzvora(FormIntro.Jezik) & " [MWh/a]"
        e.Graphics.DrawString(Str1, MyFont, Brushes.Black, XstartLoc, VertLine)
        Str1 = JezikNamespace.ModuleJezik.UdeoObnovljivihIzvoraEnerije(FormIntro.Jezik) & " [%]"
        e.Graphics.DrawString(Str1, MyFont, Brushes.Black, XstartLoc, VertLine + 14)

        XstartLoc = 680
        Mm = FormE5.EnergijaOdObnovljivihIzvora
        e.Graphics.DrawString(Format(Mm, "0.00"), MyFont, Brushes.Black, XstartLoc, VertLine)
        Mm = FormE5.UdeoEnergijeOdObnovljivihIzvora
        e.Graphics.DrawString(Format(Mm, "0.00"), MyFont, Brushes.Black, XstartLoc, VertLine + 14)

        rect.X = Xstart + 90
        rect.Y = VertLine - 6
        rect.Width = 550
        rect.Height = 40
        gr.DrawRectangle(Pens.Black, rect)

        XstartLoc = 200
        ' 948 + 6 = 954, so the CO2 row's box starts at 948, right under the renewable energy box.
        VertLine = VertLine + 40
        Str1 = JezikNamespace.ModuleJezik.EmisijaCO2(FormIntro.Jezik) & "    ekv [t/a]"
        e.Graphics.DrawString(Str1, MyFont, Brushes.Black, XstartLoc, VertLine)

        XstartLoc = 680
        ' The stored value is divided by 1000 to match the t/a label, so a stored 2500 prints as
        ' 2.50.
        Mm = FormE5.EmisijaCO2 / 1000
        e.Graphics.DrawString(Format(Mm, "0.00"), MyFont, Brushes.Black, XstartLoc, VertLine)

        rect.X = Xstart + 90
        rect.Y = VertLine - 6
        rect.Width = 550
        rect.Height = 20
        gr.DrawRectangle(Pens.Black, rect)

        XstartLoc = 200
        ' Each remaining row steps down 20, and its box spans VertLine - 6 to VertLine + 14, so
        ' the rows at 974, 994, 1014, 1034 and 1054 stack without gaps.
        VertLine = VertLine + 20
        Str1 = JezikNamespace.ModuleJezik.RegistarskiBroj(FormIntro.Jezik)
        e.Graphics.DrawString(Str1, MyFont, Brushes.Black, XstartLoc, VertLine)

        rect.X = Xstart + 90
        rect.Y = VertLine - 6
        rect.Width = 550
        rect.Height = 20
        gr.DrawRectangle(Pens.Black, rect)

        XstartLoc = 450
        ' The certificate rows read column 2 at row indexes held on FormMakPasos rather than at
        ' fixed positions.
        Str1 = FormMakPasos.DataGridViewOpstiPodaci(2, FormMakPasos.RowRegBroj).Value
        e.Graphics.DrawString(Str1, MyFont, Brushes.Black, XstartLoc, VertLine)


        XstartLoc = 200
        VertLine = VertLine + 20
        Str1 = JezikNamespace.ModuleJezik.IzdavacSertifikata(FormIntro.Jezik)
        e.Graphics.DrawString(Str1, MyFont, Brushes.Black, XstartLoc, VertLine)

        rect.X = Xstart + 90
        rect.Y = VertLine - 6
        rect.Width = 550
        rect.Height = 20
        gr.DrawRectangle(Pens.Black, rect)

        XstartLoc = 450
        Str1 = FormMakPasos.DataGridViewOpstiPodaci(2, FormMakPasos.RowIzdavacSertifikata).Value
        e.Graphics.DrawString(Str1, MyFont, Brushes.Black, XstartLoc, VertLine)


        XstartLoc = 200
        VertLine = VertLine + 20
        Str1 = JezikNamespace.ModuleJezik.DatumIzdavanjaVazenja(FormIntro.Jezik)
        e.Graphics.DrawString(Str1, MyFont, Brushes.Black, XstartLoc, VertLine)

        rect.X = Xstart + 90
        rect.Y = VertLine - 6
        rect.Width = 550
        rect.Height = 20
        gr.DrawRectangle(Pens.Black, rect)

        XstartLoc = 450
        Str1 = FormMakPasos.DataGridViewOpstiPodaci(2, FormMakPasos.RowDatumIzdavanjaVazenja).Value
        e.Graphics.DrawString(Str1, MyFont, Brushes.Black, XstartLoc, VertLine)


        XstartLoc = 200
        VertLine = VertLine + 20
        Str1 = JezikNamespace.ModuleJezik.ImeIzvrsitelja(FormIntro.Jezik)
        e.Graphics.DrawString(Str1, MyFont, Brushes.Black, XstartLoc, VertLine)

        rect.X = Xstart + 90
        rect.Y = VertLine - 6
        rect.Width = 550
        rect.Height = 20
        gr.DrawRectangle(Pens.Black, rect)

        XstartLoc = 450
        Str1 = FormMakPasos.DataGridViewOpstiPodaci(2, FormMakPasos.RowImeIzvrsitelja).Value
        e.Graphics.DrawString(Str1, MyFont, Brushes.Black, XstartLoc, VertLine)

        XstartLoc = 200
        VertLine = VertLine + 20
        Str1 = JezikNamespace.ModuleJezik.Potpis(FormIntro.Jezik)
        e.Graphics.DrawString(Str1, MyFont, Brushes.Black, XstartLoc, VertLine)
        rect.X = Xstart + 90
        rect.Y = VertLine - 6
        rect.Width = 550
        rect.Height = 20
        gr.DrawRectangle(Pens.Black, rect)

        ' Disposes everything, then exits before L0 so that the error handler does not run on
        ' success.
        SubDisposePasosStr1OLD(FontCharLitle, FontCharAvg, FontCharBold1, FontCharBold2, FontCharBold3, FontCharBold4, vStringFormat)
        Exit Sub
' Error path; it is reached only through On Error.
L0:
        MsgBox("ErrorSubDrawPasosMakStr1  " & Err.Number)
        ' vStringFormat is still Nothing if the error came before it was created, which is why the
        ' helper checks each item.
        SubDisposePasosStr1OLD(FontCharLitle, FontCharAvg, FontCharBold1, FontCharBold2, FontCharBold3, FontCharBold4, vStringFormat)
    End Sub

    ''' <summary>
    ''' Disposes each argument in the order given and skips any entry that is Nothing, so callers
    ''' can pass objects that were never created.
    ''' </summary>
    Private Sub SubDisposePasosStr1OLD(ByVal ParamArray items() As IDisposable)
        For Each item As IDisposable In items
            If item IsNot Nothing Then item.Dispose()
        Next
    End Sub

End Module

' Draws the energy balance section of the report and the page furniture (footer logo, footer rule
' with caption, header logo, page number) onto a print page through the PrintPageEventArgs
' graphics. SubDrawBilans does no calculation of its own: it reads values and label texts already
' shown on FormE5 and FormL1 and places them row by row. Each row sits at Ystart + f * j, where j
' is a running row counter, and column X positions come from the aXpoc array. The header, footer
' and page-number routines use fixed page coordinates. SubDrawPageNumber draws and then increments
' a counter kept on FormPrint, so the printed numbers only advance when it is called once per
' page.
Imports EvdaRen.JezikNamespace

Partial Module ModulePrint

    ''' <summary>
    ''' Draws the heat-loss and heat-gain lines, then the heating-interruption block and the
    ''' energy-class table when they apply, then the energy-source lines in style 0. Row positions
    ''' are Ystart + f * j; j starts at the Integer default 0, so the first headline lands exactly
    ''' at Ystart.
    ''' </summary>
    Public Sub SubDrawBilans(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal f As Integer)
        ' Ystart je startna Y vrednost za crtanje
        ' f je pokazni broj redovi
        On Error GoTo err2
        Call SubFont()

        ' deklaracija varijabli koje se koriste u obradi
        Dim i, j, k As Integer
        Dim TP() As String
        Dim n1 As Integer
        Dim Headline As String
        Dim y2 As Integer
        Dim txtPom As String
        Dim s1, s2 As String
        Dim FontCaption As Integer
        Dim FontBilans As Integer
        Dim FontBoldData As Integer
        Dim FontRegData As Integer
        Dim sor As String = vbCr   'pomocna varijabla za razmak redova
        Dim j2 As Integer
        ' Column X positions: index 0 is the label column, 1 is the column for the "(used)/(not
        ' used)" notes and the energy-source values, and 2 is the value column, which is set below
        ' by print style.
        Dim aXpoc(5) As Integer
        aXpoc(0) = 100
        aXpoc(1) = 370
        aXpoc(3) = 670
        Dim TxtBetween As String
        TxtBetween = ""
        ReDim TP(5)
        Dim LRazred As String

        'naslov i sadrzaj za Bilans
        If FormPrint.PrintChapterNumberBoolean = True Then
            ' Chapter prefixes for numbered styles. When the heating-interruption block is printed
            ' it takes subsection .3, so the energy class becomes .4; otherwise the class is .3.
            ' Example: Poglavlje = 2 gives "5.2", then "5.4" or "5.3" for the class, and "5.3" for
            ' the interruption heading.
            If FormE5.TretmanQhZaEnergetskiRazred = 1 Then
                j2 = 4
            Else
                j2 = 3
            End If
            TP(1) = CStr(FormPrint.Poglavlje + 3) + ".2   "
            TP(2) = CStr(FormPrint.Poglavlje + 3) + "." + CStr(j2) + "   "
            TP(3) = CStr(FormPrint.Poglavlje + 3) + ".3    "
        Else
            TP(1) = ""
            TP(2) = ""
            TP(3) = ""
        End If


        ' Style 0 uses upper-case headlines with no chapter numbers and puts values at x = 600;
        ' other styles add the TP prefixes and move the value column to 560.
        If FormPrint.PrintStyle = 0 Then
            aXpoc(2) = 600
            FontCaption = 10
            FontBilans = 10
            FontBoldData = 8
            FontRegData = 10
            Headline = EnergijaPotrebnaZaGrejanjeVELIKAslova(FormIntro.Jezik)
            LRazred = EnergetskiRazred(FormIntro.Jezik)
        Else
            aXpoc(2) = 560
            FontCaption = 11
            FontBilans = 11
            FontBoldData = 8
            FontRegData = 10
            Headline = TP(1) + EnergijaPotrebnaZaGrejanje(FormIntro.Jezik)
            LRazred = TP(2) + EnergetskiRazred(FormIntro.Jezik)
        End If

        FormL1.TabControl1.SelectedIndex = 6

        e.Graphics.DrawString(Headline, New Font(CurrentFont, FontBilans, FontStyle.Bold), Brushes.Black, (Xstart), (Ystart))
        ' Skipping two rows leaves a blank line under the section headline.
        j = j + 2
        Headline = TransmisioniGubiciVELIKAslova(FormIntro.Jezik)
        e.Graphics.DrawString(Headline, New Font(CurrentFont, FontCaption, FontStyle.Regular), Brushes.Black, (aXpoc(0)), (Ystart + f * j))
        e.Graphics.DrawString("Qt = " + Format((FormE5.EnergijaTransmisije), "0.00") + " " + "kWh", New Font(CurrentFont, FontCaption, FontStyle.Bold), Brushes.Black, (aXpoc(2)), (Ystart + f * j))
        j = j + 1
        Headline = VentilacioniGubiciVELIKAslova(FormIntro.Jezik)
        e.Graphics.DrawString(Headline, New Font(CurrentFont, FontCaption, FontStyle.Regular), Brushes.Black, (aXpoc(0)), (Ystart + f * j))

        Dim PrintQvolumen As Decimal
        ' Index 0 takes the whole-building value and index 1 takes the per-zone value. Any other
        ' index leaves PrintQvolumen at the Decimal default of 0, which prints as "0.00".
        Select Case (FormE5.ComboBoxNacinProracunaZapremina.SelectedIndex)
            Case 0
                ' ukupni podaci za objekat
                PrintQvolumen = FormE5.Qv
            Case 1
                'po zonama u slucaju da se npr. radi o zgradi sa vise stanova, pa svaki stan ima posebno vode organizovano grualje i hlagjenje 
                PrintQvolumen = FormE5.EnergijaVentilacijaZona
        End Select
        e.Graphics.DrawString("Qv = " + Format((PrintQvolumen), "0.00") + " " + "kWh" + sor, New Font(CurrentFont, FontCaption, FontStyle.Bold), Brushes.Black, (aXpoc(2)), (Ystart + f * j))
        j = j + 1

        Headline = SolarniDobiciVELIKAslova(FormIntro.Jezik)
        e.Graphics.DrawString(Headline, New Font(CurrentFont, FontCaption, FontStyle.Regular), Brushes.Black, (aXpoc(0)), (Ystart + f * j))
        ' Solar gains are formatted with one decimal, while the other energies use two.
        e.Graphics.DrawString("Qsol = " + Format(MDIParent1.PodaciAll.PodaciE3.SolarniDobiciZaGrejnuSezonu, "0.0") + " " + "kWh", New Font(CurrentFont, FontCaption, FontStyle.Bold), Brushes.Black, (aXpoc(2)), (Ystart + f * j))
        ' The gain value is printed whether or not it is used; only the bracketed note in column 1
        ' shows whether the checkbox includes it.
        If FormE5.CheckBoxUseSolarniDobici.Checked = True Then
            Headline = "(" + KoristiSe(FormIntro.Jezik) + ")"
        Else
            Headline = "(" + NeKoristiSe(FormIntro.Jezik) + ")"
        End If
        e.Graphics.DrawString(Headline, New Font(CurrentFont, FontCaption, FontStyle.Regular), Brushes.Black, (aXpoc(1)), (Ystart + f * j))
        j = j + 1

        Headline = DobiciOdLjudiVELIKAslova(FormIntro.Jezik)
        e.Graphics.DrawString(Headline, New Font(CurrentFont, FontCaption, FontStyle.Regular), Brushes.Black, (aXpoc(0)), (Ystart + f * j))
        e.Graphics.DrawString("Qp = " + Format(FormE5.EnergijaOdLjudskihDobitaka, "0.00") + " " + "kWh", New Font(CurrentFont, FontCaption, FontStyle.Bold), Brushes.Black, (aXpoc(2)), (Ystart + f * j))
        If FormE5.CheckBoxUseDobiciOdLjudi.Checked = True Then
            Headline = "(" + KoristiSe(FormIntro.Jezik) + ")"
        Else
            Headline = "(" + NeKoristiSe(FormIntro.Jezik) + ")"
        End If
        e.Graphics.DrawString(Headline, New Font(CurrentFont, FontCaption, FontStyle.Regular), Brushes.Black, (aXpoc(1)), (Ystart + f * j))
        j = j + 1


        Headline = DobiciOdElUredjajaVELIKAslova(FormIntro.Jezik)
        e.Graphics.DrawString(Headline, New Font(CurrentFont, FontCaption, FontStyle.Regular), Brushes.Black, (aXpoc(0)), (Ystart + f * j))
        e.Graphics.DrawString("Qel = " + Format((FormE5.EnergijaOdElektricnihUredjaja), "0.00") + " " + "kWh" + sor, New Font(CurrentFont, FontCaption, FontStyle.Bold), Brushes.Black, (aXpoc(2)), (Ystart + f * j))
        If FormE5.CheckBoxUseDobiciOdElektricnihUredjaja.Checked = True Then
            Headline = "(" + KoristiSe(FormIntro.Jezik) + ")"
        Else
            Headline = "(" + NeKoristiSe(FormIntro.Jezik) + ")"
        End If
        e.Graphics.DrawString(Headline, New Font(CurrentFont, FontCaption, FontStyle.Regular), Brushes.Black, (aXpoc(1)), (Ystart + f * j))
        j = j + 2

        Headline = EnergijaPotrebnaZaGrejanjeVELIKAslova(FormIntro.Jezik)
        e.Graphics.DrawString(Headline, New Font(CurrentFont, FontCaption, FontStyle.Regular), Brushes.Black, (aXpoc(0)), (Ystart + f * j))
        j = j + 1
        Headline = "(" + RazlikaIzmedjuGubitakaIDobitaka(FormIntro.Jezik) + ")"
        e.Graphics.DrawString(Headline, New Font(CurrentFont, FontCaption, FontStyle.Regular), Brushes.Black, (aXpoc(0)), (Ystart + f * j))
        ' The total and per-m² results are copied from the FormE5 label texts, so their number
        ' format and units follow those labels.
        e.Graphics.DrawString(FormE5.LabelEnergijaUkupna.Text + sor, New Font(CurrentFont, FontCaption, FontStyle.Bold), Brushes.Black, (aXpoc(2)), (Ystart + f * j))

        j = j + 2
        Headline = EnergijaPotrebnaZaGrejanjePoM2(FormIntro.Jezik)
        e.Graphics.DrawString(Headline, New Font(CurrentFont, FontCaption, FontStyle.Regular), Brushes.Black, (aXpoc(0)), (Ystart + f * j))
        e.Graphics.DrawString(FormE5.LabelEnergijaUkupnaPoM2.Text + sor, New Font(CurrentFont, FontCaption, FontStyle.Bold), Brushes.Black, (aXpoc(2)), (Ystart + f * j))

        Dim txtPrekidGrejanja1 As String = ""

        Dim txtPrekidGrejanja2 As String = ""

        ' Treatment 1 inserts the heating-interruption block. The rich-text content is drawn as
        ' one multi-line string, so j is then advanced by a fixed count to step past it. Example:
        ' in style 0 with formula index 0, the heading sits at j0+2, the text at j0+3 and
        ' LabelQhInterm at j0+24. In another style with index 1, the text is at j0+4 and the label
        ' at j0+4+28-5 = j0+27.
        If FormE5.TretmanQhZaEnergetskiRazred = 1 Then
            j = j + 2
            If FormPrint.PrintStyle = 0 Then
                Headline = PrekidiGrejanjaVELIKAslova(FormIntro.Jezik)
            Else
                Headline = TP(3) + PrekidiGrejanja(FormIntro.Jezik)
            End If
            e.Graphics.DrawString(Headline, New Font(CurrentFont, FontBilans, FontStyle.Bold), Brushes.Black, (aXpoc(0)), (Ystart + f * j))
            If FormPrint.PrintStyle = 0 Then
                j = j + 1
            Else
                j = j + 2
            End If
            FormL1.TabControlPrekidiGrejanja.SelectedIndex = 1
            e.Graphics.DrawString(FormL1.RTBprekidGrejanja.Text, New Font(CurrentFont, FontRegData, FontStyle.Regular), Brushes.Black, (aXpoc(0)), (Ystart + f * j))
            If FormL1.ComboBoxFormulaTauH0krozTau.SelectedIndex = 0 Then
                j = j + 21
            Else
                j = j + 28
            End If

            If FormPrint.PrintStyle = 0 Then
            Else
                j = j - 5
            End If
            e.Graphics.DrawString(FormE5.LabelQhInterm.Text, New Font(CurrentFont, FontCaption, FontStyle.Bold), Brushes.Black, (aXpoc(2)), (Ystart + f * j))

            j = j + 2
            e.Graphics.DrawString(FormE5.LabelQhIntermSpec.Text, New Font(CurrentFont, FontCaption, FontStyle.Bold), Brushes.Black, (aXpoc(2)), (Ystart + f * j))
            ' These Qh and Qh.rel texts are used later in the heading row of the energy-class
            ' table.
            txtPrekidGrejanja1 = "Qh = " + FormE5.LabelQHnd.Text + " " + "kWh/m²"
            txtPrekidGrejanja2 = "Qh.rel = " + FormE5.LabelQh_nd_rel.Text + " %"
        Else
            txtPrekidGrejanja1 = "Qh = " + FormE5.LabelQHnd.Text + " " + "kWh/m²"
            txtPrekidGrejanja2 = "Qh.rel = " + FormE5.LabelQh_nd_rel.Text + " %"
        End If


        ' When PropisiSelected is 2, the whole energy-class part is skipped; execution continues
        ' at end_this.
        If FormIntro.PropisiSelected = 2 Then
            GoTo end_this
        End If

        j = j + 2
        e.Graphics.DrawString(LRazred, New Font(CurrentFont, FontBilans, FontStyle.Bold), Brushes.Black, (Xstart), (Ystart + f * j))
        j = j + 2
        s1 = FormE5.LabelZaUsvajanjeRazreda.Text
        s2 = FormE5.ComboBoxTretmanZaEnergetskiRazred.Text
        ' The adoption label is wrapped by hand at 94 characters. Example: a 120-character text
        ' prints characters 1–94 on one row, then the remaining 26 characters followed by two
        ' spaces and the chosen treatment on the next row.
        n1 = 94
        e.Graphics.DrawString(Mid(s1, 1, n1), New Font(CurrentFont, FontCaption, FontStyle.Regular), Brushes.Black, (aXpoc(0)), (Ystart + f * j))
        j = j + 1
        e.Graphics.DrawString(Mid(s1, n1 + 1, Len(s1) - n1) + "  " + s2, New Font(CurrentFont, FontCaption, FontStyle.Regular), Brushes.Black, (aXpoc(0)), (Ystart + f * j))
        j = j + 1

        ' n1 is reused as the table column width, 90. The heading row puts the class caption at
        ' Xstart, Qh.rel at Xstart+135 and Qh at Xstart+270.
        n1 = 90
        Headline = EnRazred(FormIntro.Jezik)

        e.Graphics.DrawString(Headline, New Font(CurrentFont, FontCaption, FontStyle.Regular), Brushes.Black, (Xstart + n1 * 0), (Ystart + f * j))
        e.Graphics.DrawString(txtPrekidGrejanja2, New Font(CurrentFont, FontCaption, FontStyle.Regular), Brushes.Black, (Xstart + n1 * 1.5), (Ystart + f * j))
        e.Graphics.DrawString(txtPrekidGrejanja1, New Font(CurrentFont, FontCaption, FontStyle.Regular), Brushes.Black, (Xstart + n1 * 3), (Ystart + f * j))
        j = j + 1

        ' Walks the grid as Item(column, row): columns 0–4 and rows 0–7, with row k drawn at j+k.
        ' Column 1 holds images, drawn 100×16 at Xstart+30. Object type 1 skips column 4. Any
        ' other type skips column 3 and sets y2 = 1; because columns are visited in order, column
        ' 4 is then drawn shifted left into position 3 (Xstart+270). The selected cell is drawn
        ' bold to mark the object's class.
        For i = 0 To 4
            For k = 0 To 7
                If i = 1 Then
                    e.Graphics.DrawImage(FormE5.DataGridViewEnergetskiRazred(i, k).Value, Xstart + 30, (Ystart + f * (j + k)), 100, 16)
                Else
                    If MDIParent1.PodaciAll.PodaciL1.TipObjekta = 1 Then
                        If i = 4 Then
                            y2 = 0
                            GoTo end_the_row
                        End If
                    Else
                        If i = 3 Then
                            y2 = 1
                            GoTo end_the_row
                        End If
                    End If
                    txtPom = FormE5.DataGridViewEnergetskiRazred(i, k).Value.ToString()
                    If FormE5.DataGridViewEnergetskiRazred(i, k).Selected = True Then
                        e.Graphics.DrawString(txtPom, New Font(CurrentFont, FontCaption, FontStyle.Bold), Brushes.Black, (Xstart + n1 * (i - y2)), (Ystart + f * (j + k)))
                    Else
                        e.Graphics.DrawString(txtPom, New Font(CurrentFont, FontCaption, FontStyle.Regular), Brushes.Black, (Xstart + n1 * (i - y2)), (Ystart + f * (j + k)))
                    End If
                End If
end_the_row:
            Next
        Next

        txtPom = ""
        ' Treatment 0 prints the standard class label, and any other treatment prints the
        ' intermediate one, matching the Qh block chosen above.
        If FormE5.TretmanQhZaEnergetskiRazred = 0 Then
            txtPom = FormE5.LabelEnergetskiRazred.Text
        Else
            txtPom = FormE5.LabelEnergetskiRazredInterm.Text
        End If
        ' The table used rows j to j+7, so adding 9 leaves one blank row before the conclusion
        ' line.
        j = j + 9
        Headline = NaOsnovuEnergijeZaGrejanjePoM2ObjekatSpada(FormIntro.Jezik)
        e.Graphics.DrawString(Headline + txtPom, New Font(CurrentFont, FontCaption, FontStyle.Bold), Brushes.Black, (aXpoc(0)), (Ystart + f * j))
' This label is reached both after the class section and by the skip above. The energy-source
' lines below are therefore printed for style 0 even when the class section was omitted.
end_this:

    'sve za posebno stampanje dela za EnrgentIneficiency
    If FormPrint.PrintStyle = 0 Then
        ' Style 0 only: energy source, conversion factor, primary energy and CO2 emission. Each
        ' caption is drawn in column 0 and its bold value in column 1 (x = 370), all on
        ' consecutive rows.
        j = j + 2
        e.Graphics.DrawString(FormE5.LabEnergent.Text, New Font(CurrentFont, FontCaption, FontStyle.Regular), Brushes.Black, (aXpoc(0)), (Ystart + f * j))
        e.Graphics.DrawString(FormE5.ComboBoxEnergent.Text, New Font(CurrentFont, FontCaption, FontStyle.Bold), Brushes.Black, (aXpoc(1)), (Ystart + f * j))
        j = j + 1
        e.Graphics.DrawString(FormE5.LabFaktorPretvaranja.Text, New Font(CurrentFont, FontCaption, FontStyle.Regular), Brushes.Black, (aXpoc(0)), (Ystart + f * j))
        e.Graphics.DrawString(FormE5.LabelKoef.Text, New Font(CurrentFont, FontCaption, FontStyle.Bold), Brushes.Black, (aXpoc(1)), (Ystart + f * j))
        j = j + 1
        e.Graphics.DrawString(FormE5.LabPrimarnaEnergija.Text, New Font(CurrentFont, FontCaption, FontStyle.Regular), Brushes.Black, (aXpoc(0)), (Ystart + f * j))
        e.Graphics.DrawString(FormE5.LabelPrimarnaOld.Text, New Font(CurrentFont, FontCaption, FontStyle.Bold), Brushes.Black, (aXpoc(1)), (Ystart + f * j))
        j = j + 1
        e.Graphics.DrawString(FormE5.LabEmisijaCO2.Text, New Font(CurrentFont, FontCaption, FontStyle.Regular), Brushes.Black, (aXpoc(0)), (Ystart + f * j))
        e.Graphics.DrawString(FormE5.LabelCO2old.Text, New Font(CurrentFont, FontCaption, FontStyle.Bold), Brushes.Black, (aXpoc(1)), (Ystart + f * j))
    End If

    ' Leaves the routine before the error handler, so a normal run never shows the error message.
    Return

err2:
    MsgBox("ErrorSubDrawBilans   " + CStr(Err.Number))

End Sub

''' <summary>
''' Draws the footer logo at (100, 1100), 140 units wide, with the height scaled to keep the image's
''' aspect ratio. Example: a 400×200 image gives a ratio of 2, so it is drawn at 140×70. Licence
''' types 1 and 2 do the same; type 3 and any other value draw nothing.
''' </summary>
Public Sub SubDrawFooter(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
    ' subprogram za ispis podnosja
    '===========[ Draw footer ]==================================================================
    Dim img As Image
    Dim h_img, w_img As Integer
    Dim h, xy_nik, Ypom As Integer
    Dim slika_odnos As Decimal
    Dim CaptionFont, BoldFont As System.Drawing.Font

    h = 320
    CaptionFont = New Font("Arial narrow", 10, FontStyle.Regular)
    BoldFont = New Font("Arial narrow", 10, FontStyle.Bold)
    xy_nik = 100
    Ypom = 1100

    Select Case FormIntro.LicencaType

        Case Is = 1
            img = FormIntro.PictureBoxEvdaRen.Image
            w_img = img.Width
            h_img = img.Height
            slika_odnos = w_img / h_img
            h = 140
            e.Graphics.DrawImage(img, xy_nik, Ypom, h, h / slika_odnos)

        Case Is = 2
            img = FormIntro.PictureBoxEvdaRen.Image
            w_img = img.Width
            h_img = img.Height
            slika_odnos = w_img / h_img
            h = 140
            e.Graphics.DrawImage(img, xy_nik, Ypom, h, h / slika_odnos)

        Case Is = 3
    End Select
    Return

End Sub
''' <summary>
''' Draws a horizontal rule from x = 100 to 800 at y = 1120. Two units below it, an 8-point caption
''' is written: the report title, six spaces, then the object address from PodaciL1.
''' </summary>
Public Sub SubDrawFooter2(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
    ' subprogram za ispis podnosja
    'nacrta i ispise liniju dole na pocetku podnozja
    '===========[ Draw footer ]==================================================================
    Dim h_line_start As Integer
    Dim CaptionPrintToPDFFont As System.Drawing.Font
    Dim grf As Graphics
    Dim text As String
    h_line_start = 1120
    CaptionPrintToPDFFont = New Font("Arial narrow", 8, FontStyle.Regular)
    grf = e.Graphics
    grf.DrawLine(Pens.Black, 100, h_line_start, 800, h_line_start)
    text = ""
    text = ElaboratEnergetskeEfikasnostiZgradeVELIKAslova(FormIntro.Jezik) + "      " + MDIParent1.PodaciAll.PodaciL1.Adresa
    grf.DrawString(text, CaptionPrintToPDFFont, Brushes.Black, 100, h_line_start + 2)

End Sub
''' <summary>
''' Draws the header logo at (660, 25), 140 units wide and aspect-scaled, with two tiny sky-blue
''' lines on top of it: the FormIntro caption and "Regul. of" plus the country for the selected
''' regulation. Nothing is drawn when the licence type is 0 or the logo option is off.
''' </summary>
Public Sub SubDrawObvivelHeader(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
    ' subprogram iscrtava zaglavlje
    Dim InputString As String

    If FormIntro.LicencaType = 0 Then
        Return
    End If
    If FormIntro.LogoBoolean = False Then
        Return
    End If
    Dim Pom_X As Integer
    Dim CaptionFont, BoldFont, CaptionFont_small, CaptionFont_very_small As System.Drawing.Font
    Dim Xpom As Integer
    Dim Ypom As Integer

    Pom_X = 320
    CaptionFont = New Font("Arial narrow", 10, FontStyle.Regular)
    BoldFont = New Font("Arial narrow", 10, FontStyle.Bold)
    CaptionFont_small = New Font("Arial narrow", 5, FontStyle.Italic)
    CaptionFont_very_small = New Font("Arial narrow", 4, FontStyle.Italic)
    Xpom = 660
    Ypom = 25

    Dim img As Image
    Dim h_img, w_img As Integer
    Dim h As Integer
    Dim slika_odnos As Decimal

    img = FormIntro.PictureBoxEvdaRen.Image
    w_img = img.Width
    h_img = img.Height
    slika_odnos = w_img / h_img
    h = 140


    InputString = ""
    ' A PropisiSelected value outside 0–2 leaves InputString empty, so the second line reads just
    ' "Regul. of ".
    Select Case FormIntro.PropisiSelected
        Case Is = 0
            InputString = "Serbia"

        Case Is = 1
            InputString = "Macedonia"

        Case Is = 2
            InputString = "Montenegro"

    End Select

    e.Graphics.DrawImage(img, Xpom, Ypom, h, h / slika_odnos)
    e.Graphics.DrawString(FormIntro.Text, CaptionFont_very_small, System.Drawing.Brushes.SkyBlue, Xpom + 17, Ypom + 4)
    e.Graphics.DrawString("Regul. of " + InputString, CaptionFont_very_small, System.Drawing.Brushes.SkyBlue, Xpom + 4, Ypom + 37)

End Sub
''' <summary>
''' When page numbers are off, the routine returns before the increment, so the counter only
''' advances on pages where a number is printed.
''' </summary>
Public Sub SubDrawPageNumber(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)

    If FormPrint.PrintPageNumberBoolean = False Then Return

    Dim CaptionFont, BoldFont As System.Drawing.Font
    Dim Xstart As Integer
    Dim Ystart As Integer

    CaptionFont = New Font("Arial narrow", 8, FontStyle.Regular)
    BoldFont = New Font("Arial narrow", 10, FontStyle.Bold)
    Xstart = 780
    Ystart = 1122

    ' The number is drawn at the bottom right (780, 1122) and then incremented, so the next call
    ' prints the following page number.
    e.Graphics.DrawString(FormPrint.PrintElaboratPageNumber, CaptionFont, System.Drawing.Brushes.Black, Xstart, Ystart)
    FormPrint.PrintElaboratPageNumber = FormPrint.PrintElaboratPageNumber + 1

End Sub

End Module

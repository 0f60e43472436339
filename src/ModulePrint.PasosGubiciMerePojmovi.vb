' Draws three pages of a printed report onto the Graphics of a PrintPageEventArgs. Each Sub draws
' a ruled grid of fixed-height rows at Xstart/Ystart and shades its header rows. It then writes
' texts read from FormEnPasos controls, placing each at Ystart plus the row height times a running
' row counter IP2. SubDrawPasosStr3 prints label/value sections, SubDrawPasosStr4 prints the first
' 20 rows of DataGridPredlogMera, and SubDrawPasosStr5 prints 18 rows of DataGridView1 and wraps
' each long description onto a second line. Each Sub creates and disposes its own fonts, and the
' Subs share no module state, only FormEnPasos.
Option Explicit On

Partial Module ModulePrint


    ''' <summary>
    ''' Prints the section page: a grid of rows 2 to 50, five shaded header rows, then label and
    ''' value texts from FormEnPasos written row by row. Row r starts at Ystart + 20*r, so the grid,
    ''' the shading and the text rows line up exactly.
    ''' </summary>
    Public Sub SubDrawPasosStr3(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal f As Integer)
        ' The f argument is always overwritten, so every row on this page is 20 units high
        ' whatever the caller passes.
        f = 20
        Dim Dist1 As Integer
        Dim Dist2 As Integer
        Dim CharX As String = vbCr
        Dim OneChars As Font = New Font("Arial narrow", 11, FontStyle.Regular)
        Dim OneCharsBold As Font = New Font("Arial narrow", 11, FontStyle.Bold)
        ' Only indexes 1 and 2 are read below: 100 is the x of every label and 550 the x of the
        ' value in two-column rows. These x positions are absolute and do not follow Xstart,
        ' unlike the grid.
        Dim VarTab2(5) As Integer
        VarTab2(0) = 100 : VarTab2(1) = 100 : VarTab2(2) = 550 : VarTab2(3) = 670
        Dim IP2 As Integer = 2
        Dim IpCol As Integer = 640
        Dim g As Graphics = e.Graphics
        Dim I2 As Integer = 2

        ' Shades rows 2, 11, 19, 25 and 35, which are the rows where the bold section headings
        ' land. Adding or removing a text row in an earlier section shifts every later heading, so
        ' this list must be changed with it.
        For I2 = 2 To 35
            If I2 = 2 Or I2 = 11 Or I2 = 19 Or I2 = 25 Or I2 = 35 Then
                g.FillRectangle(Brushes.LightGray, Xstart, Ystart + f * I2, IpCol, f * 1)
            End If
        Next
        ' Box I2 has its top at Ystart + f*(I2+1), so the 49 boxes cover rows 2 to 50. The fill
        ' above uses Ystart + f*I2, which is the top of the same row r = I2.
        For I2 = 1 To 49
            g.DrawRectangle(Pens.Black, Xstart, Ystart + f + f * I2, IpCol, f)
        Next

        ' Three-column rows put their two values at 100+450 = 550 and 100+550 = 650, measured from
        ' VarTab2(1) and not from Xstart.
        Dist1 = 450
        Dist2 = 550
        IP2 = 2

        ' Each statement ending in IP2 += 1 closes a row, and a label drawn without an increment
        ' shares its row with the value that follows it. Here the heading sits on row 2, and the
        ' seven label/value pairs fill rows 3 to 9.
        e.Graphics.DrawString(FormEnPasos.TextBoxPodaciOsistemuGrejanja.Text, OneCharsBold, Brushes.Black, VarTab2(1), Ystart + f * IP2) : IP2 += 1
        e.Graphics.DrawString(FormEnPasos.TextBoxUredjajKojiSeKoristiKaoIzvor.Text, OneChars, Brushes.Black, VarTab2(1), Ystart + f * IP2)
        e.Graphics.DrawString(FormEnPasos.TextBoxValUredjajKojiSeKoristiKaoIzvor.Text, OneChars, Brushes.Black, VarTab2(2), Ystart + f * IP2) : IP2 += 1
        e.Graphics.DrawString(FormEnPasos.TextBoxInstalisaniKapacitet.Text, OneChars, Brushes.Black, VarTab2(1), Ystart + f * IP2)
        e.Graphics.DrawString(FormEnPasos.TextBoxValInstalisaniKapacitet.Text, OneChars, Brushes.Black, VarTab2(2), Ystart + f * IP2) : IP2 += 1
        e.Graphics.DrawString(FormEnPasos.TextBoxEfikasnost.Text, OneChars, Brushes.Black, VarTab2(1), Ystart + f * IP2)
        e.Graphics.DrawString(FormEnPasos.TextBoxValEfikasnost.Text, OneChars, Brushes.Black, VarTab2(2), Ystart + f * IP2) : IP2 += 1
        e.Graphics.DrawString(FormEnPasos.TextBoxGodinaUgradnje.Text, OneChars, Brushes.Black, VarTab2(1), Ystart + f * IP2)
        e.Graphics.DrawString(FormEnPasos.TextBoxValGodinaUgradnje.Text, OneChars, Brushes.Black, VarTab2(2), Ystart + f * IP2) : IP2 += 1
        e.Graphics.DrawString(FormEnPasos.TextBoxEnergent.Text, OneChars, Brushes.Black, VarTab2(1), Ystart + f * IP2)
        e.Graphics.DrawString(FormEnPasos.TextBoxValEnergent.Text, OneChars, Brushes.Black, VarTab2(2), Ystart + f * IP2) : IP2 += 1
        e.Graphics.DrawString(FormEnPasos.TextBoxDonjaToplotnaMoc.Text, OneChars, Brushes.Black, VarTab2(1), Ystart + f * IP2)
        e.Graphics.DrawString(FormEnPasos.TextBoxValDonjaToplotnaMoc.Text, OneChars, Brushes.Black, VarTab2(2), Ystart + f * IP2) : IP2 += 1
        e.Graphics.DrawString(FormEnPasos.TextBoxEmisijaCO2.Text, OneChars, Brushes.Black, VarTab2(1), Ystart + f * IP2)
        e.Graphics.DrawString(FormEnPasos.TextBoxValEmisijaCO2.Text, OneChars, Brushes.Black, VarTab2(2), Ystart + f * IP2) : IP2 += 1
        ' The extra increment leaves row 10 blank, so the next heading lands on row 11, which
        ' matches the shaded row. Rows 18 and 24 are left blank the same way below.
        IP2 += 1
        ' The regulation section takes the heading on row 11 and six pairs on rows 12 to 17.
        e.Graphics.DrawString(FormEnPasos.TextBoxPodaciOnacinuRegulacije.Text, OneCharsBold, Brushes.Black, VarTab2(1), Ystart + f * IP2) : IP2 += 1
        e.Graphics.DrawString(FormEnPasos.TextBoxAutomatskaRegulacijaRadaKotlaIliIzvora.Text, OneChars, Brushes.Black, VarTab2(1), Ystart + f * IP2)
        e.Graphics.DrawString(FormEnPasos.TextBoxValAutomatskaRegulacijaRadaKotlaIliIzvora.Text, OneChars, Brushes.Black, VarTab2(2), Ystart + f * IP2) : IP2 += 1
        e.Graphics.DrawString(FormEnPasos.TextBoxCentralnaRegulacijaToplotnogUcinka.Text, OneChars, Brushes.Black, VarTab2(1), Ystart + f * IP2)
        e.Graphics.DrawString(FormEnPasos.TextBoxValCentralnaRegulacijaToplotnogUcinka.Text, OneChars, Brushes.Black, VarTab2(2), Ystart + f * IP2) : IP2 += 1
        e.Graphics.DrawString(FormEnPasos.TextBoxLokalnaRegulacijaToplotnogUcinka.Text, OneChars, Brushes.Black, VarTab2(1), Ystart + f * IP2)
        e.Graphics.DrawString(FormEnPasos.TextBoxValLokalnaRegulacijaToplotnogUcinka.Text, OneChars, Brushes.Black, VarTab2(2), Ystart + f * IP2) : IP2 += 1
        e.Graphics.DrawString(FormEnPasos.TextBoxDnevniPrekidUraduSistema.Text, OneChars, Brushes.Black, VarTab2(1), Ystart + f * IP2)
        e.Graphics.DrawString(FormEnPasos.TextBoxValDnevniPrekidUraduSistema.Text, OneChars, Brushes.Black, VarTab2(2), Ystart + f * IP2) : IP2 += 1
        e.Graphics.DrawString(FormEnPasos.TextBoxNedeljniPrekidUraduSistema.Text, OneChars, Brushes.Black, VarTab2(1), Ystart + f * IP2)
        e.Graphics.DrawString(FormEnPasos.TextBoxValNedeljniPrekidUraduSistema.Text, OneChars, Brushes.Black, VarTab2(2), Ystart + f * IP2) : IP2 += 1
        e.Graphics.DrawString(FormEnPasos.TextBoxSezonskiPrekidUraduSistema.Text, OneChars, Brushes.Black, VarTab2(1), Ystart + f * IP2)
        e.Graphics.DrawString(FormEnPasos.TextBoxValSezonskiPrekidUraduSistema.Text, OneChars, Brushes.Black, VarTab2(2), Ystart + f * IP2) : IP2 += 1
        IP2 += 1
        ' The heat-loss section takes the heading on row 19 and four pairs on rows 20 to 23.
        e.Graphics.DrawString(FormEnPasos.TextBoxPodaciOgubicimaToplote.Text, OneCharsBold, Brushes.Black, VarTab2(1), Ystart + f * IP2) : IP2 += 1
        e.Graphics.DrawString(FormEnPasos.TextBoxTransmisioniGubiciKrozNetransparentniDeoOmotaca.Text, OneChars, Brushes.Black, VarTab2(1), Ystart + f * IP2)
        e.Graphics.DrawString(FormEnPasos.TextBoxValTransmisioniGubiciKrozNetransparentniDeoOmotaca.Text, OneChars, Brushes.Black, VarTab2(2), Ystart + f * IP2) : IP2 += 1
        e.Graphics.DrawString(FormEnPasos.TextBoxTransmisioniGubiciKrozTransparentniDeoOmotaca.Text, OneChars, Brushes.Black, VarTab2(1), Ystart + f * IP2)
        e.Graphics.DrawString(FormEnPasos.TextBoxValTransmisioniGubiciKrozTransparentniDeoOmotaca.Text, OneChars, Brushes.Black, VarTab2(2), Ystart + f * IP2) : IP2 += 1
        e.Graphics.DrawString(FormEnPasos.TextBoxVentilacioniGubici.Text, OneChars, Brushes.Black, VarTab2(1), Ystart + f * IP2)
        e.Graphics.DrawString(FormEnPasos.TextBoxValVentilacioniGubici.Text, OneChars, Brushes.Black, VarTab2(2), Ystart + f * IP2) : IP2 += 1
        e.Graphics.DrawString(FormEnPasos.TextBoxUkupniGubiciToplote.Text, OneChars, Brushes.Black, VarTab2(1), Ystart + f * IP2)
        e.Graphics.DrawString(FormEnPasos.TextBoxValUkupniGubiciToplote.Text, OneChars, Brushes.Black, VarTab2(2), Ystart + f * IP2) : IP2 += 1
        IP2 += 1
        ' The heading on row 25 also carries two column captions, at 550 and 650. The eight rows
        ' below, 26 to 33, each print a label plus two values aligned under those captions.
        e.Graphics.DrawString(FormEnPasos.TextBoxEnergetskePotrebeZgrade.Text, OneCharsBold, Brushes.Black, VarTab2(1), Ystart + f * IP2)
        e.Graphics.DrawString(FormEnPasos.TextBoxKWh1.Text, OneCharsBold, Brushes.Black, VarTab2(1) + Dist1, Ystart + f * IP2)
        e.Graphics.DrawString(FormEnPasos.TextBoxKWh2.Text, OneCharsBold, Brushes.Black, VarTab2(1) + Dist2, Ystart + f * IP2) : IP2 += 1
        e.Graphics.DrawString(FormEnPasos.TextBoxGodisnjaPotrebnaToplotaZaGrejanje.Text, OneChars, Brushes.Black, VarTab2(1), Ystart + f * IP2)
        e.Graphics.DrawString(FormEnPasos.TextBoxVal1GodisnjaPotrebnaToplotaZaGrejanje.Text, OneChars, Brushes.Black, VarTab2(1) + Dist1, Ystart + f * IP2)
        e.Graphics.DrawString(FormEnPasos.TextBoxVal2GodisnjaPotrebnaToplotaZaGrejanje.Text, OneChars, Brushes.Black, VarTab2(1) + Dist2, Ystart + f * IP2) : IP2 += 1
        e.Graphics.DrawString(FormEnPasos.TextBoxGodisnjaPotrebnaToplotaZaSTV.Text, OneChars, Brushes.Black, VarTab2(1), Ystart + f * IP2)
        e.Graphics.DrawString(FormEnPasos.TextBoxVal1GodisnjaPotrebnaToplotaZaSTV.Text, OneChars, Brushes.Black, VarTab2(1) + Dist1, Ystart + f * IP2)
        e.Graphics.DrawString(FormEnPasos.TextBoxVal2GodisnjaPotrebnaToplotaZaSTV.Text, OneChars, Brushes.Black, VarTab2(1) + Dist2, Ystart + f * IP2) : IP2 += 1
        e.Graphics.DrawString(FormEnPasos.TextBoxGodisnjiToplotniGubiciSistemaZaGrejanje.Text, OneChars, Brushes.Black, VarTab2(1), Ystart + f * IP2)
        e.Graphics.DrawString(FormEnPasos.TextBoxVal1GodisnjiToplotniGubiciSistemaZaGrejanje.Text, OneChars, Brushes.Black, VarTab2(1) + Dist1, Ystart + f * IP2)
        e.Graphics.DrawString(FormEnPasos.TextBoxVal2GodisnjiToplotniGubiciSistemaZaGrejanje.Text, OneChars, Brushes.Black, VarTab2(1) + Dist2, Ystart + f * IP2) : IP2 += 1
        e.Graphics.DrawString(FormEnPasos.TextBoxGodisnjiToplotniGubiciSistemaSTV.Text, OneChars, Brushes.Black, VarTab2(1), Ystart + f * IP2)
        e.Graphics.DrawString(FormEnPasos.TextBoxVal1GodisnjiToplotniGubiciSistemaSTV.Text, OneChars, Brushes.Black, VarTab2(1) + Dist1, Ystart + f * IP2)
        e.Graphics.DrawString(FormEnPasos.TextBoxVal2GodisnjiToplotniGubiciSistemaSTV.Text, OneChars, Brushes.Black, VarTab2(1) + Dist2, Ystart + f * IP2) : IP2 += 1
        e.Graphics.DrawString(FormEnPasos.TextBoxGodisnjaPotrebnaToplotnaEnergija.Text, OneChars, Brushes.Black, VarTab2(1), Ystart + f * IP2)
        e.Graphics.DrawString(FormEnPasos.TextBoxVal1GodisnjaPotrebnaToplotnaEnergija.Text, OneChars, Brushes.Black, VarTab2(1) + Dist1, Ystart + f * IP2)
        e.Graphics.DrawString(FormEnPasos.TextBoxVal2GodisnjaPotrebnaToplotnaEnergija.Text, OneChars, Brushes.Black, VarTab2(1) + Dist2, Ystart + f * IP2) : IP2 += 1
        e.Graphics.DrawString(FormEnPasos.TextBoxGodisnjaIsporucenaEnergija.Text, OneChars, Brushes.Black, VarTab2(1), Ystart + f * IP2)
        e.Graphics.DrawString(FormEnPasos.TextBoxVal1GodisnjaIsporucenaEnergija.Text, OneChars, Brushes.Black, VarTab2(1) + Dist1, Ystart + f * IP2)
        e.Graphics.DrawString(FormEnPasos.TextBoxVal2GodisnjaIsporucenaEnergija.Text, OneChars, Brushes.Black, VarTab2(1) + Dist2, Ystart + f * IP2) : IP2 += 1
        e.Graphics.DrawString(FormEnPasos.TextBoxGodisnjaPrimarnaEnergija.Text, OneChars, Brushes.Black, VarTab2(1), Ystart + f * IP2)
        e.Graphics.DrawString(FormEnPasos.TextBoxVal1GodisnjaPrimarnaEnergija.Text, OneChars, Brushes.Black, VarTab2(1) + Dist1, Ystart + f * IP2)
        e.Graphics.DrawString(FormEnPasos.TextBoxVal2GodisnjaPrimarnaEnergija.Text, OneChars, Brushes.Black, VarTab2(1) + Dist2, Ystart + f * IP2) : IP2 += 1
        e.Graphics.DrawString(FormEnPasos.TextBoxGodisnjaEmisijaCO2.Text, OneChars, Brushes.Black, VarTab2(1), Ystart + f * IP2)
        e.Graphics.DrawString(FormEnPasos.TextBoxVal1GodisnjaEmisijaCO2.Text, OneChars, Brushes.Black, VarTab2(1) + Dist1, Ystart + f * IP2)
        e.Graphics.DrawString(FormEnPasos.TextBoxVal2GodisnjaEmisijaCO2.Text, OneChars, Brushes.Black, VarTab2(1) + Dist2, Ystart + f * IP2) : IP2 += 1
        IP2 += 1
        ' The last section has its heading and two captions on row 35 and four three-column rows
        ' on 36 to 39. Rows 40 to 50 of the grid stay empty.
        e.Graphics.DrawString(FormEnPasos.TextBoxPodaciOizmerenojPotrosnjiEnergije.Text, OneCharsBold, Brushes.Black, VarTab2(1), Ystart + f * IP2)
        e.Graphics.DrawString(FormEnPasos.TextBoxKWh3.Text, OneCharsBold, Brushes.Black, VarTab2(1) + Dist1, Ystart + f * IP2)
        e.Graphics.DrawString(FormEnPasos.TextBoxKWh4.Text, OneCharsBold, Brushes.Black, VarTab2(1) + Dist2, Ystart + f * IP2) : IP2 += 1
        e.Graphics.DrawString(FormEnPasos.TextBoxGodisnjaIzmerenaToplotaZaGrejanje.Text, OneChars, Brushes.Black, VarTab2(1), Ystart + f * IP2)
        e.Graphics.DrawString(FormEnPasos.TextBoxVal1GodisnjaIzmerenaToplotaZaGrejanje.Text, OneChars, Brushes.Black, VarTab2(1) + Dist1, Ystart + f * IP2)
        e.Graphics.DrawString(FormEnPasos.TextBoxVal2GodisnjaIzmerenaToplotaZaGrejanje.Text, OneChars, Brushes.Black, VarTab2(1) + Dist2, Ystart + f * IP2) : IP2 += 1
        e.Graphics.DrawString(FormEnPasos.TextBoxGodisnjaIzmerenaToplotaZaPripremuSTV.Text, OneChars, Brushes.Black, VarTab2(1), Ystart + f * IP2)
        e.Graphics.DrawString(FormEnPasos.TextBoxVal1GodisnjaIzmerenaToplotaZaSTV.Text, OneChars, Brushes.Black, VarTab2(1) + Dist1, Ystart + f * IP2)
        e.Graphics.DrawString(FormEnPasos.TextBoxVal2GodisnjaIzmerenaToplotaZaSTV.Text, OneChars, Brushes.Black, VarTab2(1) + Dist2, Ystart + f * IP2) : IP2 += 1
        e.Graphics.DrawString(FormEnPasos.TextBoxGodisnjaIzmerenaToplotnaEnergija.Text, OneChars, Brushes.Black, VarTab2(1), Ystart + f * IP2)
        e.Graphics.DrawString(FormEnPasos.TextBoxVal1GodisnjaIzmerenaToplotnaEnergija.Text, OneChars, Brushes.Black, VarTab2(1) + Dist1, Ystart + f * IP2)
        e.Graphics.DrawString(FormEnPasos.TextBoxVal2GodisnjaIzmerenaToplotnaEnergija.Text, OneChars, Brushes.Black, VarTab2(1) + Dist2, Ystart + f * IP2) : IP2 += 1
        e.Graphics.DrawString(FormEnPasos.TextBoxGodisnjaIzmerenaElektricnaEnergija.Text, OneChars, Brushes.Black, VarTab2(1), Ystart + f * IP2)
        e.Graphics.DrawString(FormEnPasos.TextBoxVal1GodisnjaIzmerenaElektricnaEnergija.Text, OneChars, Brushes.Black, VarTab2(1) + Dist1, Ystart + f * IP2)
        ' No increment follows the last row, because IP2 is not used again.
        e.Graphics.DrawString(FormEnPasos.TextBoxVal2GodisnjaIzmerenaElektricnaEnergija.Text, OneChars, Brushes.Black, VarTab2(1) + Dist2, Ystart + f * IP2)
        ' The fonts are created on each call and released here. Any new DrawString using them must
        ' come before this line.
        OneChars.Dispose() : OneCharsBold.Dispose()

    End Sub


    ''' <summary>
    ''' Prints the proposed-measures page: a shaded heading on row 2, then one row per entry on rows
    ''' 3 to 22. Each row holds a number at x 100 and a description at x 140.
    ''' </summary>
    Public Sub SubDrawPasosStr4(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal f As Integer)
        ' As on the previous page, the row height is fixed at 20 and the argument is ignored.
        f = 20
        Dim Dist1 As Integer
        Dim Dist2 As Integer
        Dim FirstChars As String = ""
        Dim SecondChars As String = ""
        Dim CharX As String = vbCr
        Dim OneChars As Font = New Font("Arial narrow", 11, FontStyle.Regular)
        Dim OneCharsBold As Font = New Font("Arial narrow", 11, FontStyle.Bold)
        Dim VarTab2(5) As Integer
        VarTab2(0) = 100 : VarTab2(1) = 100 : VarTab2(2) = 600 : VarTab2(3) = 670
        Dim IP2 As Integer = 2
        Dim IpCol As Integer = 640
        Dim g As Graphics = e.Graphics
        ' Only the heading row is shaded. The loop below boxes rows 2 to 50 with the same geometry
        ' as SubDrawPasosStr3.
        g.FillRectangle(Brushes.LightGray, Xstart, Ystart + f * 2, IpCol, f * 1)

        Dim I2 As Integer = 1

        For I2 = 1 To 49
            g.DrawRectangle(Pens.Black, Xstart, Ystart + f + f * I2, IpCol, f)
        Next

        Dist1 = 450
        Dist2 = 550

        FirstChars = "" : SecondChars = ""
        IP2 = 2

        e.Graphics.DrawString(FormEnPasos.TextBoxPredlogMeraZaUnapredjenje.Text, OneCharsBold, Brushes.Black, VarTab2(1), Ystart + f * IP2) : IP2 += 1
        Dim s  As Integer = 1
        ' Reads a fixed 20 rows, index 0 to 19, by column name. DataGridPredlogMera must therefore
        ' have at least 20 rows, or Item fails with an index out of range. Cell values are
        ' assigned straight into String variables.
        For s = 1 To 20
            SecondChars = FormEnPasos.DataGridPredlogMera.Item("ColumnBr", s - 1).Value
            FirstChars = FormEnPasos.DataGridPredlogMera.Item("ColumnOpisMere", s - 1).Value

            e.Graphics.DrawString(SecondChars, OneChars, Brushes.Black, VarTab2(1), Ystart + f * IP2)
            ' The number and description share one row, and the increment moves to the next row.
            ' For example, s = 1 lands on row 3 and s = 20 on row 22.
            e.Graphics.DrawString(FirstChars, OneChars, Brushes.Black, VarTab2(1) + 40, Ystart + f * IP2) : IP2 += 1
        Next
        ' The fonts are disposed only after the loop has drawn all rows.
        OneChars.Dispose() : OneCharsBold.Dispose()
    End Sub


    ''' <summary>
    ''' Prints the glossary page with 18-unit rows. Each entry is a bold "term,  symbol" line, then
    ''' its description on one line or split over two, then a ruling line beneath the description.
    ''' </summary>
    Public Sub SubDrawPasosStr5(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal f As Integer)
        ' The row height here is 18, overriding the argument, so the page fits more rows than the
        ' 20-unit pages.
        f = 18
        Dim Dist1 As Integer
        Dim Dist2 As Integer
        Dim Razmak As Integer
        Dim CharX As String = vbCr
        Dim OneChars As Font = New Font("Arial narrow", 11, FontStyle.Regular)
        Dim OneCharsBold As Font = New Font("Arial narrow", 11, FontStyle.Bold)
        Dim OneCharsItalic As Font = New Font("Arial narrow", 11, FontStyle.Italic)
        Dim VarTab2(5) As Integer
        VarTab2(0) = 100 : VarTab2(1) = 100 : VarTab2(2) = 600 : VarTab2(3) = 670
        Dim IP2 As Integer = 2
        Dim IpCol As Integer = 640
        Dim Crtica As String

        Dim g As Graphics = e.Graphics
        ' The heading row 2 is shaded and boxed. One outer box 51 rows tall then encloses
        ' everything from row 2 down. The rows inside are not boxed; they are only separated by
        ' the line drawn after each entry.
        g.FillRectangle(Brushes.LightGray, Xstart, Ystart + f * 2, IpCol, f * 1)
        g.DrawRectangle(Pens.Black, Xstart, Ystart + f * 2, IpCol, f * 1)
        g.DrawRectangle(Pens.Black, Xstart, Ystart + f * 2, IpCol, f * 51)

        Dim FirstChars As String = ""
        Dim SecondChars As String = ""
        Dim ThirdChars As String = ""
        Dist1 = 450
        Dist2 = 550
        ' Razmak is the number of characters kept on the first description line: 108 when
        ' LatinicaBoolean is True, otherwise 97.
        If FormEnPasos.LatinicaBoolean = True Then
            Razmak = 108
        Else
            Razmak = 97
        End If

        e.Graphics.DrawString(FormEnPasos.TextBoxObjasnjenjeTehnickihPojmova.Text, OneCharsBold, Brushes.Black, VarTab2(1), Ystart + f * IP2) : IP2 += 1
        Crtica = ""

        Dim s  As Integer = 1
        ' Reads rows 0 to 17 of DataGridView1 by column name, so the grid must hold at least 18
        ' rows.
        For s = 1 To 18
            FirstChars = FormEnPasos.DataGridView1.Item("ColumnPojam", s - 1).Value
            SecondChars = FormEnPasos.DataGridView1.Item("ColumnOznaka", s - 1).Value
            ThirdChars = FormEnPasos.DataGridView1.Item("ColumnTumacenje", s - 1).Value
            ' The bold caption joins the term and the symbol with a comma and two spaces, and it
            ' takes a row of its own.
            e.Graphics.DrawString(FirstChars + ",  " + SecondChars, OneCharsBold, Brushes.Black, VarTab2(1), Ystart + f * IP2) : IP2 += 1

            ' A description shorter than Razmak fits on one row. A description of exactly Razmak
            ' characters takes the split branch, where the second Mid returns an empty string and
            ' the entry still uses an extra row.
            If Len(ThirdChars) < Razmak Then
                e.Graphics.DrawString(ThirdChars, OneChars, Brushes.Black, VarTab2(1), Ystart + f * IP2)
            Else
                ' Mid is 1-based, so this tests the last character kept on the first line. If that
                ' character is a space or a comma, the cut falls at a natural break and no hyphen
                ' is added.
                If Mid(ThirdChars, Razmak, 1) = " " Or Mid(ThirdChars, Razmak, 1) = "," Then
                    Crtica = ""
                Else
                    Crtica = "-"
                End If
                ' Example with Razmak 97 and a 150-character text: characters 1 to 97 go here,
                ' followed by "-" if character 97 is a letter. The row counter then advances.
                e.Graphics.DrawString(Mid(ThirdChars, 1, Razmak) & Crtica, OneChars, Brushes.Black, VarTab2(1), Ystart + f * IP2) : IP2 += 1
                ' The remainder, characters 98 to 150 in that example (53 characters), goes on the
                ' next row without further wrapping. Text longer than twice Razmak therefore stays
                ' on one long second line.
                e.Graphics.DrawString(Mid(ThirdChars, Razmak + 1, Len(ThirdChars) - Razmak), OneChars, Brushes.Black, VarTab2(1), Ystart + f * IP2)
            End If
            ' The ruling line lies at Ystart + f*(IP2+1), the bottom edge of the last description
            ' row. The increment then moves to the next entry's caption, so an entry takes two
            ' rows, or three when split.
            g.DrawLine(Pens.Black, Xstart, Ystart + f + f * IP2, Xstart + IpCol, Ystart + f + f * IP2) : IP2 += 1
        Next
        ' The italic font is released along with the other two, even though nothing on this page
        ' draws with it.
        OneChars.Dispose() : OneCharsBold.Dispose() : OneCharsItalic.Dispose()
    End Sub

End Module

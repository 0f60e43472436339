' Keeps this energy-passport form's fields and a shared project store in step, and drives the
' printout. Each numeric text box turns its text into a Decimal (empty text becomes 0), stores it
' in a form field, passes its slot number to SubAutoValPoM2 and, for slots 2 to 5, mirrors the
' value into row 2 of MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix. Descriptive text goes to
' row 1, the 20 proposed measures to row 4, and the Auto check boxes to row 5 of
' Rezerva1BooleanMatrix, all using the same slot numbers. Printing runs ButtonPrint, then
' BeginPrint, then repeated PrintPage calls that step through the StranaN page flags until the
' last page clears HasMorePages.
Imports System.Data.OleDb
Imports System.IO
Imports System.Drawing.Printing

Partial Public Class FormEnPasos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Slot 2 is the index used both for SubAutoValPoM2 and for the matrix column, and it matches
    ''' the i = 2 used by the STV Auto check box.
    ''' </summary>
    Private Sub TextBoxVal1GodisnjaPotrebnaToplotaZaSTV_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxVal1GodisnjaPotrebnaToplotaZaSTV.TextChanged
        Dim vrednost As Decimal
        ' sender is typed Object, so .text is resolved at run time. An empty box skips the
        ' converter and counts as 0.
        If sender.text = "" Then
            vrednost = 0
        Else
            ' The converted value is read back from FormNumeric.NumberFromString right after this
            ' call, so the two lines must stay together and in this order.
            FormNumeric.SubConvertStringToNumber(sender.text)
            vrednost = FormNumeric.NumberFromString
        End If
        Val1GodisnjaPotrebnaToplotaZaSTV = vrednost
        SubAutoValPoM2(2)

        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(2, 2) = vrednost

        ' Called last, after the field and the matrix entry already hold the new value.
        SubGodisnjaPotrebnaToplotnaEnergija()
    End Sub

    Private Sub TextBoxVal2GodisnjaPotrebnaToplotaZaSTV_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxVal2GodisnjaPotrebnaToplotaZaSTV.MouseEnter
        SubOpis(9)
    End Sub
    Private Sub TextBoxVal2GodisnjaPotrebnaToplotaZaSTV_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxVal2GodisnjaPotrebnaToplotaZaSTV.TextChanged

    End Sub


    Private Sub TextBoxVal1GodisnjiToplotniGubiciSistemaZaGrejanje_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxVal1GodisnjiToplotniGubiciSistemaZaGrejanje.MouseEnter
        SubOpis(14)
    End Sub
    ''' <summary>
    ''' Same pattern with slot 3. Like slots 2 and 4, this slot also re-runs
    ''' SubGodisnjaPotrebnaToplotnaEnergija after storing.
    ''' </summary>
    Private Sub TextBoxVal1GodisnjiToplotniGubiciSistemaZaGrejanje_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxVal1GodisnjiToplotniGubiciSistemaZaGrejanje.TextChanged
        Dim vrednost As Decimal
        If sender.text = "" Then
            vrednost = 0
        Else
            FormNumeric.SubConvertStringToNumber(sender.text)
            vrednost = FormNumeric.NumberFromString
        End If
        Val1GodisnjiToplotniGubiciSistemaZaGrejanje = vrednost
        SubAutoValPoM2(3)

        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(2, 3) = vrednost

        SubGodisnjaPotrebnaToplotnaEnergija()
    End Sub
    ''' <summary>
    ''' Hovering the second-column box shows the same description, 14, as the first-column box.
    ''' </summary>
    Private Sub TextBoxVal2GodisnjiToplotniGubiciSistemaZaGrejanje_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxVal2GodisnjiToplotniGubiciSistemaZaGrejanje.MouseEnter
        SubOpis(14)
    End Sub
    Private Sub TextBoxVal2GodisnjiToplotniGubiciSistemaZaGrejanje_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxVal2GodisnjiToplotniGubiciSistemaZaGrejanje.TextChanged

    End Sub


    Private Sub TextBoxVal1GodisnjiToplotniGubiciSistemaSTV_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxVal1GodisnjiToplotniGubiciSistemaSTV.MouseEnter
        SubOpis(15)
    End Sub
    ''' <summary>
    ''' Same pattern with slot 4, stored at column 4 of row 2.
    ''' </summary>
    Private Sub TextBoxVal1GodisnjiToplotniGubiciSistemaSTV_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxVal1GodisnjiToplotniGubiciSistemaSTV.TextChanged
        Dim vrednost As Decimal
        If sender.text = "" Then
            vrednost = 0
        Else
            FormNumeric.SubConvertStringToNumber(sender.text)
            vrednost = FormNumeric.NumberFromString
        End If
        Val1GodisnjiToplotniGubiciSistemaSTV = vrednost
        SubAutoValPoM2(4)

        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(2, 4) = vrednost

        SubGodisnjaPotrebnaToplotnaEnergija()
    End Sub
    Private Sub TextBoxVal2GodisnjiToplotniGubiciSistemaSTV_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxVal2GodisnjiToplotniGubiciSistemaSTV.MouseEnter
        SubOpis(15)
    End Sub
    Private Sub TextBoxVal2GodisnjiToplotniGubiciSistemaSTV_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxVal2GodisnjiToplotniGubiciSistemaSTV.TextChanged

    End Sub


    Private Sub TextBoxVal1GodisnjaPotrebnaToplotnaEnergija_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxVal1GodisnjaPotrebnaToplotnaEnergija.MouseEnter
        SubOpis(13)
    End Sub
    ''' <summary>
    ''' Slot 5 is mirrored to row 2 like slots 2 to 4, but unlike them it does not call
    ''' SubGodisnjaPotrebnaToplotnaEnergija.
    ''' </summary>
    Private Sub TextBoxVal1GodisnjaPotrebnaToplotnaEnergija_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxVal1GodisnjaPotrebnaToplotnaEnergija.TextChanged
        Dim vrednost As Decimal
        If sender.text = "" Then
            vrednost = 0
        Else
            FormNumeric.SubConvertStringToNumber(sender.text)
            vrednost = FormNumeric.NumberFromString
        End If
        Val1GodisnjaPotrebnaToplotnaEnergija = vrednost
        SubAutoValPoM2(5)
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(2, 5) = vrednost
    End Sub
    Private Sub TextBoxVal2GodisnjaPotrebnaToplotnaEnergija_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxVal2GodisnjaPotrebnaToplotnaEnergija.MouseEnter
        SubOpis(13)
    End Sub
    Private Sub TextBoxVal2GodisnjaPotrebnaToplotnaEnergija_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxVal2GodisnjaPotrebnaToplotnaEnergija.TextChanged

    End Sub


    Private Sub TextBoxVal1GodisnjaIsporucenaEnergija_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxVal1GodisnjaIsporucenaEnergija.MouseEnter
        SubOpis(16)
    End Sub
    ''' <summary>
    ''' Slot 6 only sets the field and calls SubAutoValPoM2. No Rezerva1StringMatrix entry is
    ''' written for it.
    ''' </summary>
    Private Sub TextBoxVal1GodisnjaIsporucenaEnergija_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxVal1GodisnjaIsporucenaEnergija.TextChanged
        Dim vrednost As Decimal
        If sender.text = "" Then
            vrednost = 0
        Else
            FormNumeric.SubConvertStringToNumber(sender.text)
            vrednost = FormNumeric.NumberFromString
        End If
        Val1GodisnjaIsporucenaEnergija = vrednost

        SubAutoValPoM2(6)
    End Sub
    Private Sub TextBoxVal2GodisnjaIsporucenaEnergija_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxVal2GodisnjaIsporucenaEnergija.MouseEnter
        SubOpis(16)
    End Sub
    Private Sub TextBoxVal2GodisnjaIsporucenaEnergija_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxVal2GodisnjaIsporucenaEnergija.TextChanged

    End Sub


    Private Sub TextBoxVal1GodisnjaPrimarnaEnergija_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxVal1GodisnjaPrimarnaEnergija.MouseEnter
        SubOpis(17)
    End Sub
    ''' <summary>
    ''' Slot 7 follows the same reduced pattern as slot 6, with no matrix mirror.
    ''' </summary>
    Private Sub TextBoxVal1GodisnjaPrimarnaEnergija_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxVal1GodisnjaPrimarnaEnergija.TextChanged
        Dim vrednost As Decimal
        If sender.text = "" Then
            vrednost = 0
        Else
            FormNumeric.SubConvertStringToNumber(sender.text)
            vrednost = FormNumeric.NumberFromString
        End If
        Val1GodisnjaPrimarnaEnergija = vrednost
        SubAutoValPoM2(7)

    End Sub
    Private Sub TextBoxVal2GodisnjaPrimarnaEnergija_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxVal2GodisnjaPrimarnaEnergija.MouseEnter
        SubOpis(17)
    End Sub
    Private Sub TextBoxVal2GodisnjaPrimarnaEnergija_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxVal2GodisnjaPrimarnaEnergija.TextChanged

    End Sub


    Private Sub TextBoxVal2GodisnjaEmisijaCO2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxVal2GodisnjaEmisijaCO2.MouseEnter
        SubOpis(18)
    End Sub
    Private Sub TextBoxVal2GodisnjaEmisijaCO2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxVal2GodisnjaEmisijaCO2.TextChanged

    End Sub


    ''' <summary>
    ''' Each PrintPage event draws exactly one page. The page is chosen by whichever StranaN flag is
    ''' tested true first. The branch then clears that flag, raises the next one and sets
    ''' HasMorePages, so the PrintDocument keeps calling back until page 5.
    ''' </summary>
    Private Sub pdoc_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim f3 As New Font("Arial narrow", 10, FontStyle.Regular)
        Dim f3Bold As New Font("Arial narrow", 10, FontStyle.Bold)
        Dim f3p As New Font("Arial narrow", 8)


        ' PaperSize and Margins are in hundredths of an inch. For example, 827 x 1169 paper with
        ' 100 on each margin gives PageWidth 627 and PageHeight 969.
        Dim PS As Printing.PageSettings = PrintDocument1.DefaultPageSettings
        Dim PageHeight As Integer = PS.PaperSize.Height - PS.Margins.Top - PS.Margins.Bottom
        Dim PageWidth As Integer = PS.PaperSize.Width - PS.Margins.Left - PS.Margins.Right
        Dim xPoint As Integer = PS.Margins.Left
        ' The vertical start is a fixed 50 and does not depend on the top margin.
        Dim yPoint As Integer = 50
        PS = Nothing
        Dim tmp As Integer

        ' In landscape the two extents swap, so the example above becomes 969 wide and 627 high.
        If PrintDocument1.DefaultPageSettings.Landscape Then
            tmp = PageHeight
            PageHeight = PageWidth
            PageWidth = tmp
        End If

        Dim prnAreaVer As New System.Drawing.RectangleF(xPoint, yPoint, PageWidth, PageHeight)


        ' Passport type 3 prints three pages (1, 2, 5) and jumps from page 2 straight to page 5.
        ' Every other type prints five pages (1 to 5). Each page receives the same arguments: 100,
        ' 50, 16.
        If FormL1.PasosType = 3 Then
            If Strana1 Then
                Call SubDrawPasosStr1(sender, e, 100, 50, 16)

                e.HasMorePages = True
                Strana1 = False
                Strana2 = True
                Strana3 = False
                Strana4 = False
                Strana5 = False
            ElseIf Strana2 Then
                Call SubDrawPasosStr2(sender, e, 100, 50, 16)

                e.HasMorePages = True
                Strana1 = False
                Strana2 = False
                Strana3 = False
                Strana4 = False
                Strana5 = True
            ElseIf Strana5 Then
                Call SubDrawPasosStr5(sender, e, 100, 50, 16)
                ' Strana5 is left True here. A later run still starts at page 1, because
                ' BeginPrint raises Strana1, which is tested first, and its branch clears every
                ' other flag.
                e.HasMorePages = False

            End If

        Else
            ' Same flag sequence as above, but pages 3 and 4 are inserted between pages 2 and 5.
            If Strana1 Then
                Call SubDrawPasosStr1(sender, e, 100, 50, 16)

                e.HasMorePages = True
                Strana1 = False
                Strana2 = True
                Strana3 = False
                Strana4 = False
                Strana5 = False
            ElseIf Strana2 Then
                Call SubDrawPasosStr2(sender, e, 100, 50, 16)

                e.HasMorePages = True
                Strana1 = False
                Strana2 = False
                Strana3 = True
                Strana4 = False
                Strana5 = False
            ElseIf Strana3 Then
                Call SubDrawPasosStr3(sender, e, 100, 50, 16)
                e.HasMorePages = True
                Strana1 = False
                Strana2 = False
                Strana3 = False
                Strana4 = True
                Strana5 = False
            ElseIf Strana4 Then
                Call SubDrawPasosStr4(sender, e, 100, 50, 16)

                e.HasMorePages = True
                Strana1 = False
                Strana2 = False
                Strana3 = False
                Strana4 = False
                Strana5 = True
            ElseIf Strana5 Then
                Call SubDrawPasosStr5(sender, e, 100, 50, 16)
                ' Clearing HasMorePages ends the job after the fifth page.
                e.HasMorePages = False

            End If
        End If
        f3.Dispose()
        f3Bold.Dispose()
        f3p.Dispose()
    End Sub


    ''' <summary>
    ''' Only Strana1 is set, and that is enough because of the test order in PrintPage. Preview and
    ''' printing each raise BeginPrint, so every run restarts at page 1.
    ''' </summary>
    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        Strana1 = True

    End Sub


    Private Sub ButtonPrint_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPrint.Click
        ' The figures taken from the project are refreshed, so the pages show the current ones.
        SubPodaciIzProjekta()
        ' Any exception while building or showing the preview ends in the same message box. The
        ' form's title is used as the caption.
        Try
            PrintPreviewDialog1.Document = PrintDocument1
            PrintPreviewDialog1.ShowDialog()
        Catch ex As Exception
            MsgBox("An error occurred while trying to load the document for Print Preview. Make sure you currently have access to a printer. A printer must be connected and accessible for Print Preview to work.", , Text)
        End Try
    End Sub


    ''' <summary>
    ''' Row 1 of the matrix holds raw text, one column per descriptive field: 4 for the picture
    ''' name, 5, and 7 to 15. These values are copied as typed, with no conversion.
    ''' </summary>
    Private Sub TextBoxValIzvodjac_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxValIzvodjac.TextChanged
        Izvodjac = sender.text
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(1, 7) = Izvodjac
    End Sub


    Private Sub TextBoxValKatastarskaParcela_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxValKatastarskaParcela.TextChanged
        KatastarskaParcela = sender.text
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(1, 5) = KatastarskaParcela
    End Sub


    Private Sub TextBoxValGodinaIzgradnje_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxValGodinaIzgradnje.TextChanged
        GodinaIzgradnje = sender.text
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(1, 8) = GodinaIzgradnje
    End Sub


    Private Sub TextBoxValGodinaRekonstrukcije_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxValGodinaRekonstrukcije.TextChanged
        GodinaRekonstrukcije = sender.text
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(1, 9) = GodinaRekonstrukcije
    End Sub


    ''' <summary>
    ''' The floor area is taken as raw text, without the FormNumeric conversion that the row-2 boxes
    ''' use.
    ''' </summary>
    Private Sub TextBoxValNetoPovrsina_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxValNetoPovrsina.TextChanged
        NetoPovrsina = sender.text
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(1, 10) = NetoPovrsina
    End Sub


    Private Sub TextBoxValOvlascenaOrganizacija_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxValOvlascenaOrganizacija.TextChanged
        OvlascenaOrganizacija = sender.text
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(1, 11) = OvlascenaOrganizacija
    End Sub


    Private Sub TextBoxValOdgovorniInzenjer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxValOdgovorniInzenjer.TextChanged
        OdgovorniInzenjer = sender.text
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(1, 12) = OdgovorniInzenjer
    End Sub


    Private Sub TextBoxValBrojPasoša_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxValBrojPasoša.TextChanged
        BrojPasosa = sender.text
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(1, 13) = BrojPasosa
    End Sub


    Private Sub TextBoxValDatumIzdavanja_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxValDatumIzdavanja.TextChanged
        DatumIzdavanja = sender.text
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(1, 14) = DatumIzdavanja
    End Sub

    Private Sub TextBoxValRokVazenja_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxValRokVazenja.TextChanged
        RokVazenja = sender.text
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(1, 15) = RokVazenja

    End Sub


    ''' <summary>
    ''' Each print-option check box copies its state into a form-level flag. Nothing is redrawn
    ''' here.
    ''' </summary>
    Private Sub CheckBoxPrintPos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxPrintPos.CheckedChanged
        BooleanPrintPos = sender.checked
    End Sub


    Private Sub CheckBoxPrintA_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxPrintA.CheckedChanged
        BooleanPrintA = sender.checked
    End Sub


    Private Sub CheckBoxPrintFx_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxPrintFx.CheckedChanged
        BooleanPrintFx = sender.checked
    End Sub


    Private Sub CheckBoxPrintNum_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxPrintNum.CheckedChanged
        BooleanPrintNum = sender.checked
    End Sub

    ''' <summary>
    ''' Saving on both CellLeave and KeyUp keeps row 4 current after typing as well as after moving
    ''' between cells.
    ''' </summary>
    Private Sub DataGridPredlogMera_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridPredlogMera.CellLeave
        SubSnimiPredlogMera()
    End Sub


    Private Sub DataGridPredlogMera_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridPredlogMera.KeyUp
        SubSnimiPredlogMera()
    End Sub


    ''' <summary>
    ''' Grid row i - 1 maps to Mera(i) and to matrix column i. For example, grid row 0 goes to
    ''' Mera(1) and to (4, 1). The loop expects at least 20 grid rows. An empty cell's Value is
    ''' stored as it is.
    ''' </summary>
    Public Sub SubSnimiPredlogMera()
        Dim i As Integer
        For i = 1 To 20
            Mera(i) = DataGridPredlogMera("ColumnOpisMere", i - 1).Value
            MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(4, i) = Mera(i)
        Next

    End Sub


    ''' <summary>
    ''' The Auto check boxes use slots 1, 2, 3, 6 and 7. Each passes its slot to SubAutoValPoM2 and
    ''' stores the state in row 5 of Rezerva1BooleanMatrix. The flag is assigned first, so any use
    ''' of it during that call sees the new state.
    ''' </summary>
    Private Sub CheckBoxGodisnjaPrimarnaEnergija_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxGodisnjaPrimarnaEnergija.CheckedChanged
        AutoGodisnjaPrimarnaEnergijaBoolean = sender.Checked
        Dim i As Integer
        i = 7
        SubAutoValPoM2(i)
        MDIParent1.PodaciAll.PodaciE3.Rezerva1BooleanMatrix(5, i) = sender.checked
    End Sub

    Private Sub DataGridPozicije_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridPozicije.CellContentClick

    End Sub


    Private Sub CheckBoxGodisnjaIsporucenaEnergija_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxGodisnjaIsporucenaEnergija.CheckedChanged
        AutoGodisnjaIsporucenaEnergijaBoolean = sender.Checked
        Dim i As Integer
        i = 6
        SubAutoValPoM2(i)
        MDIParent1.PodaciAll.PodaciE3.Rezerva1BooleanMatrix(5, i) = sender.checked
    End Sub


    Private Sub TextBoxValUkupniGubiciToplote_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxValUkupniGubiciToplote.TextChanged

    End Sub
    Private Sub CheckBoxGodisnjaPotrebnaToplotaZaGrejanje_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxGodisnjaPotrebnaToplotaZaGrejanje.CheckedChanged
        AutoGodisnjaPotrebnaToplotaZaGrejanjeBoolean = sender.Checked
        Dim i As Integer
        i = 1
        SubAutoValPoM2(i)
        MDIParent1.PodaciAll.PodaciE3.Rezerva1BooleanMatrix(5, i) = sender.checked
    End Sub


    Private Sub CheckBoxGodisnjaPotrebnaToplotaZaSTV_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxGodisnjaPotrebnaToplotaZaSTV.CheckedChanged
        AutoGodisnjaPotrebnaToplotaZaSTVBoolean = sender.Checked
        Dim i As Integer
        i = 2
        SubAutoValPoM2(i)
        MDIParent1.PodaciAll.PodaciE3.Rezerva1BooleanMatrix(5, i) = sender.checked
    End Sub


    Private Sub ButtonBrowse1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBrowse1.Click
        SubBrowse(1)
    End Sub
    ''' <summary>
    ''' Lets the user pick a picture file, then stores either its full name or only its file name in
    ''' TextBoxSlika1, depending on UsePutanjaBoolean. Only i = 1 fills a picture box.
    ''' </summary>
    Public Sub SubBrowse(ByVal i As Integer)
        Dim dlg As OpenFileDialog = New OpenFileDialog
        dlg.Filter = "Images|*.*"

        If dlg.ShowDialog() = Windows.Forms.DialogResult.OK Then                        ''''''SAMO NACIN
            Dim f As System.IO.FileStream
            ' The file is opened for reading and closed at once, only to check it can be read. If
            ' that fails, the message is shown but the name is still stored below.
            Try
                f = New System.IO.FileStream(dlg.FileName, IO.FileMode.Open, IO.FileAccess.Read)
                f.Close()
            Catch exp As Exception
                MsgBox(exp.Message)
            End Try
            Dim aSplit As String
            Dim full As String
            Dim path As String
            Dim akc As Integer
            Dim c1 As Integer
            full = dlg.FileName
            akc = Len(full)

            ' This loop scans backward for the last backslash. For "C:\slike\a.jpg" (length 14) it
            ' stops at 9, giving path "C:\slike\" and aSplit "a.jpg". With no backslash, c1 ends
            ' at 0, so path is empty and aSplit is the whole name.
            For c1 = akc To 1 Step -1
                If Mid(full, c1, 1) = "\" Then
                    Exit For
                End If
            Next
            path = Mid(full, 1, c1)
            aSplit = Mid(full, c1 + 1, akc - c1)

            ' Without the shared folder, the folder goes into FormL1.TextBoxPutanja and the full
            ' name is stored. With it, only the file name is kept, and SubButtonSlika1 later
            ' prepends the folder.
            If MDIParent1.PodaciAll.PodaciL1.UsePutanjaBoolean = False Then
                FormL1.TextBoxPutanja.Text = path

                If i = 1 Then
                    TextBoxSlika1.Text = dlg.FileName
                End If
            Else
                If i = 1 Then
                    TextBoxSlika1.Text = aSplit
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' The new image is loaded before the old one is disposed, so the PictureBox never shows a
    ''' disposed image. Image.FromFile keeps the file open until that image is disposed.
    ''' </summary>
    Sub SubSlikaLoad(ByVal s As String)
        On Error GoTo weddf
        Dim newImage As System.Drawing.Image = Image.FromFile(s)
        Dim oldImage As System.Drawing.Image = PictureBox1.Image
        PictureBox1.Image = newImage
        If oldImage IsNot Nothing Then oldImage.Dispose()
        Me.Text = s
        Exit Sub
' Any error while loading, not only a missing file, clears and disposes the current image and puts
' the failing path into the form title.
weddf:
        If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Dispose()
        PictureBox1.Image = Nothing
        Me.Text = "Ne postoji fajl   " & s
        Exit Sub

    End Sub

    Private Sub ButtonSlika1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSlika1.Click
        SubButtonSlika1()
    End Sub
    ''' <summary>
    ''' With UsePutanjaBoolean set, the folder text and the file name are joined directly. This
    ''' relies on the folder ending in a backslash, as SubBrowse stores it: "C:\slike\" + "a.jpg".
    ''' </summary>
    Public Sub SubButtonSlika1()
        Dim f As String = ""
        If MDIParent1.PodaciAll.PodaciL1.UsePutanjaBoolean = True Then
            f = FormL1.TextBoxPutanja.Text + TextBoxSlika1.Text
        Else
            f = TextBoxSlika1.Text
        End If
        SubSlikaLoad(f)

    End Sub

    ''' <summary>
    ''' The picture name is stored as typed, at column 4 of row 1.
    ''' </summary>
    Private Sub TextBoxSlika1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxSlika1.TextChanged
        Pic1 = sender.text
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(1, 4) = Pic1
    End Sub


    ''' <summary>
    ''' The system heating-loss Auto box uses slot 3, the same slot as its text box.
    ''' </summary>
    Private Sub CheckBoxGodisnjiToplotniGubiciSistemaZaGrejanje_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxGodisnjiToplotniGubiciSistemaZaGrejanje.CheckedChanged
        AutoGodisnjiToplotniGubiciSistemaZaGrejanjeBoolean = sender.Checked
        Dim i As Integer
        i = 3
        SubAutoValPoM2(i)
        MDIParent1.PodaciAll.PodaciE3.Rezerva1BooleanMatrix(5, i) = sender.checked
    End Sub

End Class

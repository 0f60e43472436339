' Three routines draw the heat-loss and solar-gain sections of a printed report onto the page
' given in PrintPageEventArgs. Each takes a start position and a row height f, and places rows at
' Ystart + f times a row counter, so the counter must grow by one for each printed row. Labels
' come from ModuleJezik in the language held in FormIntro.Jezik. The numbers are only formatted
' here, read as they stand from FormE5, FormE2 and MDIParent1.PodaciAll.PodaciE3, so those must
' hold current results before a page is printed. The transmission and ventilation routines create
' and dispose their own fonts, while the solar routine derives every font from a module-level
' CurrentFont.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports EvdaRen.JezikNamespace
Partial Module ModulePrint

    ''' <summary>
    ''' Draws the transmission-loss block. The capital-letter heading sits 20 units above Ystart and
    ''' the section title sits at Ystart. For example, with Ystart = 300 and f = 15, the heading is
    ''' at 280, the title at 300 and the first data row (i = 1) at 315.
    ''' </summary>
    Public Sub SubDrawTransmisioni(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal f As Integer)
        Dim CurrentFont As System.Drawing.Font
        Dim CurrentFontBold As System.Drawing.Font
        Dim Nl As String
        Dim Value1 As String
        Dim s As String
        Dim i As Integer
        Dim x() As Integer
        ' The array has six slots, and x(3) is the right-hand column where the bold total is
        ' repeated on the same row as its label.
        ReDim x(5)

        'deklaracija x kordinata na kojima ce biti ispisivani tekst
        x(0) = 100
        x(1) = 500
        x(2) = 600
        x(3) = 670

        'Definise font za stamapnje
        Nl = Chr(13)
        CurrentFont = New System.Drawing.Font("Arial narrow", 10, System.Drawing.FontStyle.Regular)
        CurrentFontBold = New System.Drawing.Font("Arial narrow", 10, System.Drawing.FontStyle.Bold)
        i = 0
        Value1 = ""

        'Deo izvestaja ='Transmisioni gubici (wT)
        Value1 = ModuleJezik.ToplotniGubiciIdobiciVELIKAslova(FormIntro.Jezik)
        e.Graphics.DrawString(Value1 & Nl, CurrentFontBold, Brushes.Black, Xstart, Ystart - 20)
        Value1 = ModuleJezik.TransmisioniGubiciVELIKAslova(FormIntro.Jezik) & " - " & ModuleJezik.KrozOmotac(FormIntro.Jezik)
        e.Graphics.DrawString(Value1 & Nl, CurrentFontBold, Brushes.Black, Xstart, Ystart)

        i = i + 1
        Value1 = ModuleJezik.PovrsinaGrejanogProstora(FormIntro.Jezik) & " - " & ModuleJezik.PovrsinaGrejanogProstora(FormIntro.Jezik) & ", Ag="
        e.Graphics.DrawString(Value1 & VB.Format(MDIParent1.PodaciAll.PodaciE3.AgrejanoKorisno, "0.00") & " m²" & Nl, CurrentFont, Brushes.Black, Xstart, Ystart + f * i)

        i = i + 1
        Value1 = ModuleJezik.PovecanjeZbogLinijskihGubitaka(FormIntro.Jezik)
        e.Graphics.DrawString(Value1 & ", " & FormE5.ComboBoxLin.Text & Nl, CurrentFont, Brushes.Black, Xstart, Ystart + f * i)

        i = i + 1
        Value1 = ModuleJezik.KoeficijenatTransmisionogGubitkaPovrsinski(FormIntro.Jezik)
        ' Ht.f is printed from PodaciE3.SumaAUF with three decimals, in W/K.
        e.Graphics.DrawString(Value1 & " Ht.f=  " & VB.Format(MDIParent1.PodaciAll.PodaciE3.SumaAUF, "0.000") & " W/K", CurrentFont, Brushes.Black, Xstart, Ystart + f * i)
        i = i + 1
        Value1 = ModuleJezik.KoeficijenatTransmisionogGubitkaTermickihMostova(FormIntro.Jezik)
        e.Graphics.DrawString(Value1 & "  Htb= " & VB.Format(FormE5.Htb, "0.000") & " W/K", CurrentFont, Brushes.Black, Xstart, Ystart + f * i)
        i = i + 1
        ' The selected text of ComboBoxHtb gets its own row under the Htb line, so i is raised
        ' before it is drawn.
        e.Graphics.DrawString(" (" & FormE5.ComboBoxHtb.Text & ") " & Nl, CurrentFont, Brushes.Black, Xstart, Ystart + f * i)

        i = i + 1
        Value1 = ModuleJezik.KoeficijenatTransmisionogGubitkaUkupni(FormIntro.Jezik)
        e.Graphics.DrawString(Value1 & " Ht=  " & VB.Format(FormE5.KoeficijenatTransmisionogGubitkaUkupni, "0.000") & " W/K", CurrentFont, Brushes.Black, Xstart, Ystart + f * i)

        i = i + 1
        Value1 = ModuleJezik.FaktorOblika(FormIntro.Jezik)
        e.Graphics.DrawString(Value1 & "   " & FormE2.LabelFaktorOblika.Text & Nl, CurrentFont, Brushes.Black, Xstart, Ystart + f * i)
        i = i + 1
        Value1 = ModuleJezik.MaksimalnoDozvoljeniSpecificniTransmisioniGubitak(FormIntro.Jezik)
        e.Graphics.DrawString(Value1 & "  Ht'max= " & VB.Format(FormE5.HtPrimMax, "0.000") & " W/K", CurrentFont, Brushes.Black, Xstart, Ystart + f * i)

        ' Only a strictly greater Ht' fails. For example, HtPrim = 0.800 and HtPrimMax = 0.800
        ' takes the Else branch and prints "Ht' <= Ht'max" with the satisfying text.
        If FormE5.HtPrim > FormE5.HtPrimMax Then
            s = " Ht' > Ht'max ," & ModuleJezik.NeZadovoljava(FormIntro.Jezik)
        Else
            s = " Ht' <= Ht'max ," & ModuleJezik.Zadovoljava(FormIntro.Jezik)
        End If
        i = i + 1
        Value1 = ModuleJezik.SpecificniTransmisioniGubitak(FormIntro.Jezik)
        e.Graphics.DrawString(Value1 & " (Ht/A) " & VB.Format(FormE5.HtPrim, "0.000") & "   , " & s & Nl, CurrentFont, Brushes.Black, Xstart, Ystart + f * i)

        i = i + 1
        Value1 = ModuleJezik.UkupnoPotrebnaEnergijaZaNadoknadjivanjeTransmsionihGubitaka(FormIntro.Jezik) & " Qt="
        e.Graphics.DrawString(Value1 & VB.Format(FormE5.EnergijaTransmisije, "0.00") & " kWh", CurrentFont, Brushes.Black, Xstart, Ystart + f * i)
        ' Qt is drawn twice on the same row: once after its label and once in bold at x(3) = 670
        ' as the column total.
        e.Graphics.DrawString("Qt = " & VB.Format(FormE5.EnergijaTransmisije, "0.00") & " kWh", CurrentFontBold, Brushes.Black, x(3), Ystart + f * i)
        i = i + 1
        e.Graphics.DrawString("Qt/Ag = " & VB.Format(MDIParent1.PodaciAll.PodaciE3.EnergijePoM2, "0.00") & " kWh/m²" & Nl, CurrentFont, Brushes.Black, Xstart, Ystart + f * i)
        ' Both fonts are created on each call, so they are disposed here before returning.
        CurrentFont.Dispose()
        CurrentFontBold.Dispose()


    End Sub

    ''' <summary>
    ''' Draws the ventilation-loss block, with the title at Ystart and no heading above it. The
    ''' layout depends on how the volume is calculated.
    ''' </summary>
    Public Sub SubDrawVentilacioni(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal f As Integer)
        Dim CurrentFont As System.Drawing.Font
        Dim CurrentFontBold As System.Drawing.Font
        Dim Nl As String
        Dim Value1 As String
        Dim i As Integer
        Dim x() As Integer
        ReDim x(5)
        'deklaracija x kordinata na kojima ce biti ispisivani tekst
        x(0) = 100
        x(1) = 500
        x(2) = 600
        x(3) = 670

        'Definise font za stamapnje
        Nl = Chr(13)
        CurrentFont = New System.Drawing.Font("Arial narrow", 10, System.Drawing.FontStyle.Regular)
        CurrentFontBold = New System.Drawing.Font("Arial narrow", 10, System.Drawing.FontStyle.Bold)
        Value1 = ""
        i = 0

        ' Index 0 prints single-volume values from PodaciE3 together with the chosen window
        ' tightness. Index 1 prints zone totals from FormE5 and shows tightness and air changes as
        ' combined. Any other index, such as -1 when nothing is selected, draws nothing, and only
        ' the fonts are released.
        Select Case FormE5.ComboBoxNacinProracunaZapremina.SelectedIndex
            Case 0

                i = 0

                'Deo izvestaja 'Ventilacioni gubici (wV)
                Value1 = ModuleJezik.VentilacioniGubiciVELIKAslova(FormIntro.Jezik)
                e.Graphics.DrawString(Value1 & Nl, CurrentFontBold, Brushes.Black, Xstart, Ystart)

                i = i + 1
                Value1 = ModuleJezik.ZapreminaGrejanogProstora2(FormIntro.Jezik) & ", Vg="
                ' CStr is used with no format pattern, so the volume and the air-change count
                ' print with however many decimals the stored value has.
                e.Graphics.DrawString(Value1 & CStr(MDIParent1.PodaciAll.PodaciE3.ZapreminaGrejanogProstora) & " m³" & Nl, CurrentFont, Brushes.Black, Xstart, Ystart + f * i)

                i = i + 1
                Value1 = ModuleJezik.ZaptivenostProzora(FormIntro.Jezik) & " : "
                e.Graphics.DrawString(Value1 & FormE5.ComboBoxZaptivenostProzora.Text & Nl, CurrentFont, Brushes.Black, Xstart, Ystart + f * i)

                i = i + 1
                Value1 = ModuleJezik.BrojIzmenaVazduhaNaSat(FormIntro.Jezik) & " : n= "
                e.Graphics.DrawString(Value1 & CStr(MDIParent1.PodaciAll.PodaciE3.BrojIzmenaVazduha) & Nl, CurrentFont, Brushes.Black, Xstart, Ystart + f * i)
                i = i + 1
                Value1 = ModuleJezik.KoeficijenatVentilacionogGubitka(FormIntro.Jezik) & "  Hv= "
                e.Graphics.DrawString(Value1 & VB.Format(MDIParent1.PodaciAll.PodaciE3.KoeficijenatVentilacionogGubitka, "0.00") & " W/K", CurrentFont, Brushes.Black, Xstart, Ystart + f * i)

                i = i + 1
                Value1 = ModuleJezik.UkupnoPotrebnaEnergijaZaNadoknadjivanjeVentilacionihGubitaka(FormIntro.Jezik)
                e.Graphics.DrawString(Value1 & " Qv = " & VB.Format(FormE5.Qv, "0.00") & " kWh", CurrentFont, Brushes.Black, Xstart, Ystart + f * i)
                ' As in the transmission block, Qv is repeated in bold at x(3) on the same row.
                e.Graphics.DrawString("Qv = " & VB.Format(FormE5.Qv, "0.00") & " kWh" & Nl, CurrentFontBold, Brushes.Black, x(3), Ystart + f * i)

            ' The zone branch takes the volume from SumaZapreminaZona, Hv from HvMultiZone and
            ' energy from EnergijaVentilacijaZona instead of the PodaciE3 fields.
            Case 1

                i = 0

                'Deo izvestaja 'Ventilacioni gubici (wV)
                Value1 = ModuleJezik.VentilacioniGubiciVELIKAslova(FormIntro.Jezik)
                e.Graphics.DrawString(Value1 & Nl, CurrentFontBold, Brushes.Black, Xstart, Ystart)

                i = i + 1
                Value1 = ModuleJezik.ZapreminaGrejanogProstora2(FormIntro.Jezik) & ", Vg="
                e.Graphics.DrawString(Value1 & CStr(FormE5.SumaZapreminaZona) & " m³" & Nl, CurrentFont, Brushes.Black, Xstart, Ystart + f * i)

                i = i + 1
                Value1 = ModuleJezik.ZaptivenostProzora(FormIntro.Jezik) & " : " & ModuleJezik.Kombinovana(FormIntro.Jezik)
                e.Graphics.DrawString(Value1, CurrentFont, Brushes.Black, Xstart, Ystart + f * i)

                i = i + 1
                Value1 = ModuleJezik.BrojIzmenaVazduhaNaSat(FormIntro.Jezik) & " : " & ModuleJezik.Kombinovana(FormIntro.Jezik)
                e.Graphics.DrawString(Value1 & Nl, CurrentFont, Brushes.Black, Xstart, Ystart + f * i)

                i = i + 1
                Value1 = ModuleJezik.KoeficijenatVentilacionogGubitka(FormIntro.Jezik) & "  Hv= "
                e.Graphics.DrawString(Value1 & VB.Format(FormE5.HvMultiZone, "0.00") & " W/K", CurrentFont, Brushes.Black, Xstart, Ystart + f * i)


                i = i + 1
                Value1 = ModuleJezik.UkupnoPotrebnaEnergijaZaNadoknadjivanjeVentilacionihGubitaka(FormIntro.Jezik) & " Qv = "
                e.Graphics.DrawString(Value1 & VB.Format(FormE5.EnergijaVentilacijaZona, "0.00") & " kWh", CurrentFont, Brushes.Black, Xstart, Ystart + f * i)
                e.Graphics.DrawString("Qv = " & VB.Format(FormE5.EnergijaVentilacijaZona, "0.00") & " kWh" & Nl, CurrentFontBold, Brushes.Black, x(3), Ystart + f * i)


        End Select
        ' Disposal comes after End Select, so the fonts are released whichever branch ran, or if
        ' none did.
        CurrentFont.Dispose()
        CurrentFontBold.Dispose()


    End Sub

    Public Sub SubDrawSolarni(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal f As Integer)
        ' Any runtime error below jumps to the handler, which shows the error number and stops
        ' drawing. Whatever was drawn before the error stays on the page.
        On Error GoTo ErrorSubDrawSolarni
        'Definise font za stamapnje
        SubFont()
        Dim Razmak As Integer

        Dim x() As Integer
        Dim FontSize As Integer, FontSize2 As Integer
        ' CurrentFont is not declared in this routine, so it is the module-level font. Each
        ' DrawString builds a new Font from it at FontSize or FontSize2 in the needed style.
        Dim InfoText As String
        Dim Nl As String
        Dim ChapterNumber As String
        Dim i, j, k As Integer
        Dim RedniBroj As Integer
        Dim myg As Graphics

        ReDim x(5)

        'deklaracija x kordinata na kojima ce biti ispisivani tekst
        x(0) = 100
        x(1) = 500
        x(2) = 600
        x(3) = 650

        FontSize = 10
        FontSize2 = 11
        'Definise font za stamapnje
        Nl = Chr(13)

        InfoText = ""
        ChapterNumber = ""
        RedniBroj = 0

        'Deklaracije potrebne za izracunavanje dimenzija hatching rectangla i stampaju
        myg = e.Graphics

        ' Style 0 prints a title and the Fs, Fn and Fz rows in sizes 8 and 10, leaving RedniBroj
        ' at 5 (1+1+1, then +2). Any other style skips those rows, keeps RedniBroj at 0, uses
        ' sizes 9 and 11, and pulls the total column in to 570.
        If (FormPrint.PrintStyle = 0) Then
            'standard printout
            x(3) = 650

            FontSize = 8
            FontSize2 = 10
            '//////////////////////
            'Sta se stampa za sunce
            '""""""""""""""""""""""
            'Deo izvestaja 'Solarni dobici
            InfoText = ModuleJezik.SolarniDobiciVELIKAslova(FormIntro.Jezik)
            e.Graphics.DrawString(InfoText & Nl, New System.Drawing.Font(CurrentFont, FontSize2, System.Drawing.FontStyle.Bold), Brushes.Black, Xstart, Ystart)
            'Deo izvestaja 'Solarni dobici (1) ' Fs Factor shade
            RedniBroj = RedniBroj + 1
            InfoText = ModuleJezik.FaktorZasencenosti(FormIntro.Jezik) & " (Factor shade), Fs="
            e.Graphics.DrawString(InfoText & FormE5.TextBoxFactorShade.Text & Nl, New System.Drawing.Font(CurrentFont, FontSize2, System.Drawing.FontStyle.Regular), Brushes.Black, Xstart, Ystart + f * RedniBroj)

            'Deo izvestaja ' Fn faktor umanjenja saracuna-radijativno zracenje
            RedniBroj = RedniBroj + 1
            InfoText = ModuleJezik.FaktorUmanjenjaZbogNeupravnogZracenja(FormIntro.Jezik) & ", Fn="
            e.Graphics.DrawString(InfoText & FormE5.TextBoxFactorNeupravno.Text & Nl, New System.Drawing.Font(CurrentFont, FontSize2, System.Drawing.FontStyle.Regular), Brushes.Black, Xstart, Ystart + f * RedniBroj)
            'Deo izvestaja ' Fz faktor umanjenja saracuna- taban
            RedniBroj = RedniBroj + 1
            InfoText = ModuleJezik.FaktorUmanjenjaZbogOpremeZaZastituOdSunca(FormIntro.Jezik) & ", Fz="
            e.Graphics.DrawString(InfoText & FormE5.TextBoxFactorZastite.Text & Nl, New System.Drawing.Font(CurrentFont, FontSize2, System.Drawing.FontStyle.Regular), Brushes.Black, Xstart, Ystart + f * RedniBroj)

            'povecan jer sam dodao jos jedan red za stakleniku 07.08.2013
            RedniBroj = RedniBroj + 2


        Else
            'this is CMap version of print out; it have to be smaller because of the legend in the main text
            x(3) = 570

            FontSize = 9
            FontSize2 = 11

        End If
        '""""""""""""""""""""""""""""""
        'tabela ispis za stampu solarni
        '""""""""""""""""""""""""""""""
        'Deo izvestaja ' tabelarni prikaz solarnih dobitaka (Fs,Fz,Fn...)
        If FormPrint.PrintStyle = 0 Then
            InfoText = ModuleJezik.TabelarniPrikazSolarnihDobitakaVELIKAslova(FormIntro.Jezik)
        Else

            If FormPrint.PrintChapterNumberBoolean = True Then
                ' The chapter number is Poglavlje + 1 joined to ".2.3"; for example, Poglavlje = 2
                ' gives "3.2.3" followed by three spaces.
                ChapterNumber = (FormPrint.Poglavlje + 1) & ".2.3" & "   "
            Else
                ChapterNumber = ""
            End If

            InfoText = ChapterNumber & ModuleJezik.TabelarniPrikazSolarnihDobitaka(FormIntro.Jezik)

        End If
        ' The table title goes on row RedniBroj, which is 5 in style 0 and 0 otherwise.
        e.Graphics.DrawString(InfoText, New System.Drawing.Font(CurrentFont, FontSize2, System.Drawing.FontStyle.Bold), Brushes.Black, Xstart, Ystart + f * RedniBroj)
        RedniBroj = RedniBroj + 1

        'racunanje razmaka izmedju kolona
        Razmak = 50

        RedniBroj = RedniBroj + 1

        InfoText = ""

        '''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' A table with the technichal characteristic of climate
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''
        For k = 1 To 12
            InfoText = FormE5.MesecRimski(k)
            ' j has not been assigned yet in this routine, and an Integer local starts at 0, so
            ' the month row sits at RedniBroj: row 7 in style 0, row 2 otherwise.
            e.Graphics.DrawString(InfoText, New System.Drawing.Font(CurrentFont, FontSize, System.Drawing.FontStyle.Regular), Brushes.Black, Xstart + (Razmak * k), Ystart + f * (RedniBroj + j))
        Next

        'restar up for column-row
        j = 0
        RedniBroj = RedniBroj + 1
        'OUTER  for	
        For k = 0 To 13

            'INNER for
            For i = 0 To 13

                ' Grid rows 12 and 13 are filled only when the greenhouse solar gains are used;
                ' otherwise they print empty. Rows 0 to 11 call ToString on the cell value, so an
                ' empty (Nothing) cell raises an error that the handler catches.
                If i = 12 Or i = 13 Then

                    If MDIParent1.PodaciAll.PodaciE3.UseEnergijaOdSolarnihDobitakaStaklenik = True Then
                        InfoText = FormE5.DataGridViewSolarniDobiciNew.Item(k, i).Value
                    Else
                        InfoText = ""
                    End If

                Else

                    InfoText = FormE5.DataGridViewSolarniDobiciNew.Item(k, i).Value.ToString
                End If
                e.Graphics.DrawString(InfoText, New System.Drawing.Font(CurrentFont, FontSize, System.Drawing.FontStyle.Regular), Brushes.Black, Xstart + (Razmak * k), Ystart + f * (RedniBroj + i))

            Next

        Next

        For i = 0 To 14

            ' Fifteen light-gray rules at fixed x 100 to 800, independent of Xstart, mark the top
            ' of each of the 14 grid rows plus one line below the last.
            myg.DrawLine(Pens.LightGray, 100, Ystart + f * (RedniBroj + i), 800, Ystart + f * (RedniBroj + i))

        Next

        ' reading the summary from grid

        ''''''''''''''''''''''''''''''''''''''''''''''''
        'First print out the total section (sunj radiation)
        ''''''''''''''''''''''''''''''''''''''''''''''''
        If MDIParent1.PodaciAll.PodaciE3.UseEnergijaOdSolarnihDobitakaStaklenik = True Then

            j = 0
        Else
            j = 2
        End If

        RedniBroj = RedniBroj + 15 - j

        e.Graphics.DrawString(FormE5.LabelUkupniSolarniDobiciZaGrejnuSezonu.Text, New System.Drawing.Font(CurrentFont, FontSize2, System.Drawing.FontStyle.Regular), Brushes.Black, Xstart + (Razmak * 0), Ystart + f * RedniBroj)

        ' In style 0, Qsol is printed on the same row as the total label at x(3) = 650. The other
        ' style moves Qsol to the next row at x(3) = 570.
        If FormPrint.PrintStyle = 0 Then
        Else

            RedniBroj = RedniBroj + 1

        End If

        ' The seasonal solar gain is printed with one decimal, from
        ' PodaciE3.SolarniDobiciZaGrejnuSezonu.
        e.Graphics.DrawString("Qsol = " & VB.Format(MDIParent1.PodaciAll.PodaciE3.SolarniDobiciZaGrejnuSezonu, "0.0") & " kWh", New System.Drawing.Font(CurrentFont, FontSize2, System.Drawing.FontStyle.Bold), Brushes.Black, x(3), Ystart + f * RedniBroj)

        ' This exit keeps normal completion from falling through into the error handler.
        Exit Sub

ErrorSubDrawSolarni:
        ' Only Err.Number is shown, without the description. Drawing of the section ends here.
        MsgBox("ErrorSubDrawSolarni  " & Err.Number)

        Exit Sub

    End Sub

End Module

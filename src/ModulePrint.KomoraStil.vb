Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic

''' <summary>
''' Report pages of FormPrint that have no other home: the general project page (KT2 style), the
''' Komora style sections of "O projektu" and of the balance report, and three sections of the CG
''' zone description. Captions are qualified as JezikNamespace.ModuleJezik.X, because several of
''' their names are also attribute classes of JezikNamespace.
''' </summary>
Partial Module ModulePrint

#Region "Zajednicko"

    ''' <summary>
    ''' Chapter prefix of a Komora section: the chapter text, or nothing when the print option
    ''' turns chapter numbers off.
    ''' </summary>
    Private Function FunKomoraPoglavlje(ByVal Chapter As String) As String
        If FormPrint.PrintChapterNumberBoolean = True Then
            Return Chapter & " "
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' One row of a Komora section: the caption at Xstart and the value, in bold, at Xvrednost.
    ''' </summary>
    Private Sub SubKomoraRed(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Xvrednost As Integer, ByVal Y As Single, ByVal Caption As String, ByVal Vrednost As String)
        e.Graphics.DrawString(Caption, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart, Y)
        e.Graphics.DrawString(Vrednost, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xvrednost, Y)
    End Sub

    ''' <summary>
    ''' Ventilation figures of the current volume method: index 0 one volume, 1 the zone totals.
    ''' Any other index gives zeros.
    ''' </summary>
    Private Sub SubVentilacioniPodaci(ByRef Vg As Decimal, ByRef Hv As Decimal, ByRef Qv As Decimal)
        Select Case FormE5.ComboBoxNacinProracunaZapremina.SelectedIndex
            Case 0
                Vg = MDIParent1.PodaciAll.PodaciE3.ZapreminaGrejanogProstora
                Hv = MDIParent1.PodaciAll.PodaciE3.KoeficijenatVentilacionogGubitka
                Qv = FormE5.Qv
            Case 1
                Vg = FormE5.SumaZapreminaZona
                Hv = FormE5.HvMultiZone
                Qv = FormE5.EnergijaVentilacijaZona
            Case Else
                Vg = 0
                Hv = 0
                Qv = 0
        End Select
    End Sub

#End Region

#Region "KT2 stil - O projektu"

    ''' <summary>
    ''' First page of "O projektu" in KT2 style: project identification, location and climate,
    ''' and the building geometry, one row every f units from Ystart.
    ''' </summary>
    Public Sub SubDrawOpste(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal f As Integer)
        On Error GoTo ErrorSubDrawOpste

        Dim J As Integer = FormIntro.Jezik
        Dim L1 = MDIParent1.PodaciAll.PodaciL1
        Dim fnt As New Font("Arial narrow", 10, FontStyle.Regular)
        Dim fntBold As New Font("Arial narrow", 10, FontStyle.Bold)
        Dim fntTitle As New Font("Arial narrow", 12, FontStyle.Bold)
        Dim x2 As Integer = Xstart + 250
        Dim k As Integer = 0
        Dim Zgrada As String

        e.Graphics.DrawString(L1.Objekat, fntTitle, Brushes.Black, Xstart, 70)
        Call SubDrawHeaderLine(sender, e)

        e.Graphics.DrawString(JezikNamespace.ModuleJezik.OpstiPodaciOzgradiVELIKAslova(J), fntBold, Brushes.Black, Xstart, Ystart + f * k)
        k = k + 2
        e.Graphics.DrawString(JezikNamespace.ModuleJezik.Objekat(J), fnt, Brushes.Black, Xstart, Ystart + f * k)
        e.Graphics.DrawString(L1.Objekat, fntBold, Brushes.Black, x2, Ystart + f * k)
        k = k + 1
        e.Graphics.DrawString(JezikNamespace.ModuleJezik.Investitor(J), fnt, Brushes.Black, Xstart, Ystart + f * k)
        e.Graphics.DrawString(L1.Investitor, fntBold, Brushes.Black, x2, Ystart + f * k)
        k = k + 1
        e.Graphics.DrawString(JezikNamespace.ModuleJezik.Adresa(J), fnt, Brushes.Black, Xstart, Ystart + f * k)
        e.Graphics.DrawString(L1.Adresa, fntBold, Brushes.Black, x2, Ystart + f * k)
        k = k + 1
        If L1.TipObjekta = 0 Then
            Zgrada = JezikNamespace.ModuleJezik.PostojecaZgrada(J)
        Else
            Zgrada = JezikNamespace.ModuleJezik.NovaZgrada(J)
        End If
        e.Graphics.DrawString(JezikNamespace.ModuleJezik.Zgrada(J), fnt, Brushes.Black, Xstart, Ystart + f * k)
        e.Graphics.DrawString(Zgrada, fntBold, Brushes.Black, x2, Ystart + f * k)
        k = k + 1
        e.Graphics.DrawString(JezikNamespace.ModuleJezik.NamenaZgrade(J), fnt, Brushes.Black, Xstart, Ystart + f * k)
        e.Graphics.DrawString(FormL1.ComboBoxNamenaZgrade.Text, fntBold, Brushes.Black, x2, Ystart + f * k)
        k = k + 1
        e.Graphics.DrawString(JezikNamespace.ModuleJezik.Biro(J), fnt, Brushes.Black, Xstart, Ystart + f * k)
        e.Graphics.DrawString(L1.Biro, fntBold, Brushes.Black, x2, Ystart + f * k)
        k = k + 1
        e.Graphics.DrawString(JezikNamespace.ModuleJezik.Projektant(J), fnt, Brushes.Black, Xstart, Ystart + f * k)
        e.Graphics.DrawString(L1.Projektant, fntBold, Brushes.Black, x2, Ystart + f * k)
        k = k + 1
        e.Graphics.DrawString(JezikNamespace.ModuleJezik.Proracunao(J), fnt, Brushes.Black, Xstart, Ystart + f * k)
        e.Graphics.DrawString(L1.Proracunao, fntBold, Brushes.Black, x2, Ystart + f * k)
        k = k + 1
        e.Graphics.DrawString(JezikNamespace.ModuleJezik.Datum(J), fnt, Brushes.Black, Xstart, Ystart + f * k)
        e.Graphics.DrawString(L1.Datum, fntBold, Brushes.Black, x2, Ystart + f * k)

        k = k + 3
        e.Graphics.DrawString(JezikNamespace.ModuleJezik.LokacijaIklimatskiPodaciVELIKAslova(J), fntBold, Brushes.Black, Xstart, Ystart + f * k)
        k = k + 2
        e.Graphics.DrawString(JezikNamespace.ModuleJezik.Lokacija(J), fnt, Brushes.Black, Xstart, Ystart + f * k)
        e.Graphics.DrawString(FormL1.ComboBoxLokacija.Text, fntBold, Brushes.Black, x2, Ystart + f * k)
        k = k + 1
        e.Graphics.DrawString(JezikNamespace.ModuleJezik.SpoljnaProjektnaTemperaturaZaGrejanje(J), fnt, Brushes.Black, Xstart, Ystart + f * k)
        e.Graphics.DrawString("θe = " & L1.Tprojektna & " °C", fntBold, Brushes.Black, x2, Ystart + f * k)
        k = k + 1
        e.Graphics.DrawString(JezikNamespace.ModuleJezik.UnutrasnjaProjektnaTemperatura(J), fnt, Brushes.Black, Xstart, Ystart + f * k)
        e.Graphics.DrawString("θi = " & L1.TProjektnaUnutrasnja & " °C", fntBold, Brushes.Black, x2, Ystart + f * k)
        k = k + 1
        e.Graphics.DrawString(JezikNamespace.ModuleJezik.SpoljnaProsecnaTemperaturaUgrejnomPeriodu(J), fnt, Brushes.Black, Xstart, Ystart + f * k)
        e.Graphics.DrawString("θH,mn = " & L1.TprosecnaGrejnogPerioda & " °C", fntBold, Brushes.Black, x2, Ystart + f * k)
        k = k + 1
        e.Graphics.DrawString(JezikNamespace.ModuleJezik.BrojStepenDanaGrejanja(J), fnt, Brushes.Black, Xstart, Ystart + f * k)
        e.Graphics.DrawString("HDD = " & L1.BrojStepenDanaGrejanja & " Kd", fntBold, Brushes.Black, x2, Ystart + f * k)
        k = k + 1
        e.Graphics.DrawString(JezikNamespace.ModuleJezik.BrojDanaGrejanja(J), fnt, Brushes.Black, Xstart, Ystart + f * k)
        e.Graphics.DrawString("HD = " & L1.BrojDanaGrejanja & " d", fntBold, Brushes.Black, x2, Ystart + f * k)

        k = k + 3
        e.Graphics.DrawString(JezikNamespace.ModuleJezik.FaktorOblikaZgradeIudeoTransparentnihPovrsina(J), fntBold, Brushes.Black, Xstart, Ystart + f * k)
        k = k + 2
        e.Graphics.DrawString(JezikNamespace.ModuleJezik.NetoPovrsinGrejanogDelaZgrade(J), fnt, Brushes.Black, Xstart, Ystart + f * k)
        e.Graphics.DrawString("Ag = " & VB.Format(MDIParent1.PodaciAll.PodaciE3.AgrejanoKorisno, "0.00") & " m²", fntBold, Brushes.Black, x2, Ystart + f * k)
        k = k + 1
        e.Graphics.DrawString(JezikNamespace.ModuleJezik.PovrsinaTermickogOmotacaZgrade(J), fnt, Brushes.Black, Xstart, Ystart + f * k)
        e.Graphics.DrawString("A = " & VB.Format(FormE5.PovrsinaOmotaca, "0.00") & " m²", fntBold, Brushes.Black, x2, Ystart + f * k)
        k = k + 1
        e.Graphics.DrawString(JezikNamespace.ModuleJezik.ZapreminaTermickogOmotacaZgrade(J), fnt, Brushes.Black, Xstart, Ystart + f * k)
        e.Graphics.DrawString("Ve = " & VB.Format(FormE5.ZapreminaOmotaca, "0.00") & " m³", fntBold, Brushes.Black, x2, Ystart + f * k)
        k = k + 1
        e.Graphics.DrawString(JezikNamespace.ModuleJezik.FaktorOblika(J), fnt, Brushes.Black, Xstart, Ystart + f * k)
        e.Graphics.DrawString("fo = A/Ve = " & VB.Format(FormE5.FaktorOblika, "0.00") & " 1/m", fntBold, Brushes.Black, x2, Ystart + f * k)
        k = k + 1
        e.Graphics.DrawString(JezikNamespace.ModuleJezik.FaktorZastakljenja(J), fnt, Brushes.Black, Xstart, Ystart + f * k)
        e.Graphics.DrawString("fw = " & VB.Format(FormE5.FaktorZastakljenja, "0.00"), fntBold, Brushes.Black, x2, Ystart + f * k)

        Call SubDrawObvivelHeader(sender, e)
        Call SubDrawPageNumber(sender, e)
        Exit Sub

ErrorSubDrawOpste:
        MsgBox("ErrorSubDrawOpste   " & Err.Number)
    End Sub

#End Region

#Region "Komora stil - O projektu"

    ''' <summary>
    ''' Komora style chapter "Opšti podaci o zgradi": identification of the project and the
    ''' building's areas and volume, one row every f units. Sets CurrentY below the last row.
    ''' </summary>
    Public Sub SubDrawKomoraOsnovniPodaci(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal f As Integer, ByVal Chapter As String)
        On Error GoTo ErrorSubDrawKomoraOsnovniPodaci

        Call SubFont()
        Dim J As Integer = FormIntro.Jezik
        Dim L1 = MDIParent1.PodaciAll.PodaciL1
        Dim x2 As Integer = Xstart + 300
        Dim k As Integer = 0
        Dim Zgrada As String

        e.Graphics.DrawString(FunKomoraPoglavlje(Chapter) & JezikNamespace.ModuleJezik.OpstiPodaciOzgradiVELIKAslova(J), New Font(CurrentFont, CurrentFontSize2, FontStyle.Bold), Brushes.Black, Xstart, Ystart)
        k = k + 2
        Call SubKomoraRed(e, Xstart, x2, Ystart + f * k, JezikNamespace.ModuleJezik.Objekat(J), L1.Objekat)
        k = k + 1
        Call SubKomoraRed(e, Xstart, x2, Ystart + f * k, JezikNamespace.ModuleJezik.Investitor(J), L1.Investitor)
        k = k + 1
        Call SubKomoraRed(e, Xstart, x2, Ystart + f * k, JezikNamespace.ModuleJezik.Adresa(J), L1.Adresa)
        k = k + 1
        Call SubKomoraRed(e, Xstart, x2, Ystart + f * k, JezikNamespace.ModuleJezik.KatastarskiBroj(J), MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(1, 5))
        k = k + 1
        If L1.TipObjekta = 0 Then
            Zgrada = JezikNamespace.ModuleJezik.PostojecaZgrada(J)
        Else
            Zgrada = JezikNamespace.ModuleJezik.NovaZgrada(J)
        End If
        Call SubKomoraRed(e, Xstart, x2, Ystart + f * k, JezikNamespace.ModuleJezik.Zgrada(J), Zgrada)
        k = k + 1
        Call SubKomoraRed(e, Xstart, x2, Ystart + f * k, JezikNamespace.ModuleJezik.NamenaZgrade(J), FormL1.ComboBoxNamenaZgrade.Text)
        k = k + 1
        Call SubKomoraRed(e, Xstart, x2, Ystart + f * k, JezikNamespace.ModuleJezik.Biro(J), L1.Biro)
        k = k + 1
        Call SubKomoraRed(e, Xstart, x2, Ystart + f * k, JezikNamespace.ModuleJezik.Projektant(J), L1.Projektant)
        k = k + 1
        Call SubKomoraRed(e, Xstart, x2, Ystart + f * k, JezikNamespace.ModuleJezik.Proracunao(J), L1.Proracunao)
        k = k + 1
        Call SubKomoraRed(e, Xstart, x2, Ystart + f * k, JezikNamespace.ModuleJezik.Datum(J), L1.Datum)

        k = k + 2
        Call SubKomoraRed(e, Xstart, x2, Ystart + f * k, JezikNamespace.ModuleJezik.NetoPovrsinGrejanogDelaZgrade(J), "Ag = " & VB.Format(MDIParent1.PodaciAll.PodaciE3.AgrejanoKorisno, "0.00") & " m²")
        k = k + 1
        Call SubKomoraRed(e, Xstart, x2, Ystart + f * k, JezikNamespace.ModuleJezik.PovrsinaTermickogOmotacaZgrade(J), "A = " & VB.Format(FormE5.PovrsinaOmotaca, "0.00") & " m²")
        k = k + 1
        Call SubKomoraRed(e, Xstart, x2, Ystart + f * k, JezikNamespace.ModuleJezik.ZapreminaTermickogOmotacaZgrade(J), "Ve = " & VB.Format(FormE5.ZapreminaOmotaca, "0.00") & " m³")

        CurrentY = Ystart + f * k
        Exit Sub

ErrorSubDrawKomoraOsnovniPodaci:
        MsgBox("ErrorSubDrawKomoraOsnovniPodaci   " & Err.Number)
    End Sub

    ''' <summary>
    ''' Komora style chapter "Lokacija i klimatski podaci": the location and its design
    ''' temperatures, degree-days and heating days. Sets CurrentY below the last row.
    ''' </summary>
    Public Sub SubDrawKomoraKlimatskiPodaci(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal f As Integer, ByVal Chapter As String)
        On Error GoTo ErrorSubDrawKomoraKlimatskiPodaci

        Call SubFont()
        Dim J As Integer = FormIntro.Jezik
        Dim L1 = MDIParent1.PodaciAll.PodaciL1
        Dim x2 As Integer = Xstart + 400
        Dim k As Integer = 0

        e.Graphics.DrawString(FunKomoraPoglavlje(Chapter) & JezikNamespace.ModuleJezik.LokacijaIklimatskiPodaciVELIKAslova(J), New Font(CurrentFont, CurrentFontSize2, FontStyle.Bold), Brushes.Black, Xstart, Ystart)
        k = k + 2
        Call SubKomoraRed(e, Xstart, x2, Ystart + f * k, JezikNamespace.ModuleJezik.Lokacija(J), FormL1.ComboBoxLokacija.Text)
        k = k + 1
        Call SubKomoraRed(e, Xstart, x2, Ystart + f * k, JezikNamespace.ModuleJezik.SpoljnaProjektnaTemperaturaZaGrejanje(J), "θe = " & L1.Tprojektna & " °C")
        k = k + 1
        Call SubKomoraRed(e, Xstart, x2, Ystart + f * k, JezikNamespace.ModuleJezik.UnutrasnjaProjektnaTemperatura(J), "θi = " & L1.TProjektnaUnutrasnja & " °C")
        k = k + 1
        Call SubKomoraRed(e, Xstart, x2, Ystart + f * k, JezikNamespace.ModuleJezik.SpoljnaProsecnaTemperaturaUgrejnomPeriodu(J), "θH,mn = " & L1.TprosecnaGrejnogPerioda & " °C")
        k = k + 1
        Call SubKomoraRed(e, Xstart, x2, Ystart + f * k, JezikNamespace.ModuleJezik.BrojStepenDanaGrejanja(J), "HDD = " & L1.BrojStepenDanaGrejanja & " Kd")
        k = k + 1
        Call SubKomoraRed(e, Xstart, x2, Ystart + f * k, JezikNamespace.ModuleJezik.BrojDanaGrejanja(J), "HD = " & L1.BrojDanaGrejanja & " d")

        CurrentY = Ystart + f * k
        Exit Sub

ErrorSubDrawKomoraKlimatskiPodaci:
        MsgBox("ErrorSubDrawKomoraKlimatskiPodaci   " & Err.Number)
    End Sub

#End Region

#Region "Komora stil - Bilans"

    ''' <summary>
    ''' Section .1 of the balance: areas, volume, shape factor and glazing share. Like the other
    ''' Komora sections it prints Chapter only when chapter numbers are on, takes CurrentYdistance
    ''' as the row height and leaves CurrentY at its last row.
    ''' </summary>
    Sub SubDrawKomoraFaktorOblika(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal Chapter As String, ByVal varijanta As Integer)
        On Error GoTo ErrorSubDrawKomoraFaktorOblika

        Call SubFont()
        Dim J As Integer = FormIntro.Jezik
        Dim x2 As Integer = 600
        Dim rbr As Integer = 0

        e.Graphics.DrawString(FunKomoraPoglavlje(Chapter) & JezikNamespace.ModuleJezik.FaktorOblikaZgradeIudeoTransparentnihPovrsina(J), New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xstart, Ystart)
        rbr = rbr + 2
        Call SubKomoraRed(e, Xstart, x2, Ystart + CurrentYdistance * rbr, JezikNamespace.ModuleJezik.NetoPovrsinGrejanogDelaZgrade(J), "Ag = " & VB.Format(MDIParent1.PodaciAll.PodaciE3.AgrejanoKorisno, "0.00") & " m²")
        rbr = rbr + 1
        Call SubKomoraRed(e, Xstart, x2, Ystart + CurrentYdistance * rbr, JezikNamespace.ModuleJezik.PovrsinaTermickogOmotacaZgrade(J), "A = " & VB.Format(FormE5.PovrsinaOmotaca, "0.00") & " m²")
        rbr = rbr + 1
        Call SubKomoraRed(e, Xstart, x2, Ystart + CurrentYdistance * rbr, JezikNamespace.ModuleJezik.ZapreminaTermickogOmotacaZgrade(J), "Ve = " & VB.Format(FormE5.ZapreminaOmotaca, "0.00") & " m³")
        rbr = rbr + 1
        Call SubKomoraRed(e, Xstart, x2, Ystart + CurrentYdistance * rbr, JezikNamespace.ModuleJezik.FaktorOblika(J), "fo = " & VB.Format(FormE5.FaktorOblika, "0.00") & " 1/m")
        rbr = rbr + 1
        Call SubKomoraRed(e, Xstart, x2, Ystart + CurrentYdistance * rbr, JezikNamespace.ModuleJezik.FaktorZastakljenja(J), "fw = " & VB.Format(FormE5.FaktorZastakljenja, "0.00"))

        CurrentY = Ystart + CurrentYdistance * rbr
        Exit Sub

ErrorSubDrawKomoraFaktorOblika:
        MsgBox("ErrorSubDrawKomoraFaktorOblika   " & Err.Number)
    End Sub

    ''' <summary>
    ''' Heading of section .1.2; the U table (.1.2.1) follows it.
    ''' </summary>
    Sub SubDrawKomoraTransmisioniGubiciToploteZgrade(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal Chapter As String, ByVal varijanta As Integer)
        On Error GoTo ErrorSubDrawKomoraTransmisioniGubiciToploteZgrade

        Call SubFont()
        e.Graphics.DrawString(FunKomoraPoglavlje(Chapter) & JezikNamespace.ModuleJezik.TransmisioniGubiciToploteZgrade(FormIntro.Jezik), New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xstart, Ystart)
        CurrentY = Ystart
        Exit Sub

ErrorSubDrawKomoraTransmisioniGubiciToploteZgrade:
        MsgBox("ErrorSubDrawKomoraTransmisioniGubiciToploteZgrade   " & Err.Number)
    End Sub

    ''' <summary>
    ''' Section .1.2.2: the thermal-bridge method and Htb.
    ''' </summary>
    Sub SubDrawKomoraLinijskiTransmisioniGubici(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal Chapter As String, ByVal varijanta As Integer)
        On Error GoTo ErrorSubDrawKomoraLinijskiTransmisioniGubici

        Call SubFont()
        Dim J As Integer = FormIntro.Jezik
        Dim x2 As Integer = 600
        Dim rbr As Integer = 0

        e.Graphics.DrawString(FunKomoraPoglavlje(Chapter) & JezikNamespace.ModuleJezik.LinijskiTransmisioniGubici(J), New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xstart, Ystart)
        rbr = rbr + 2
        Call SubKomoraRed(e, Xstart, x2, Ystart + CurrentYdistance * rbr, JezikNamespace.ModuleJezik.PovecanjeZbogLinijskihGubitaka(J), FormE5.ComboBoxLin.Text)
        rbr = rbr + 1
        Call SubKomoraRed(e, Xstart, x2, Ystart + CurrentYdistance * rbr, JezikNamespace.ModuleJezik.KoeficijenatTransmisionogGubitkaTermickihMostova(J) & " (" & FormE5.ComboBoxHtb.Text & ")", "Htb = " & VB.Format(FormE5.Htb, "0.000") & " W/K")

        CurrentY = Ystart + CurrentYdistance * rbr
        Exit Sub

ErrorSubDrawKomoraLinijskiTransmisioniGubici:
        MsgBox("ErrorSubDrawKomoraLinijskiTransmisioniGubici   " & Err.Number)
    End Sub

    ''' <summary>
    ''' Section .1.2.3: Ht = Ht.f + Htb and the heat Qt that makes up for it.
    ''' </summary>
    Sub SubDrawKomoraUkupniTransmisioniGubici(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal Chapter As String, ByVal varijanta As Integer)
        On Error GoTo ErrorSubDrawKomoraUkupniTransmisioniGubici

        Call SubFont()
        Dim J As Integer = FormIntro.Jezik
        Dim x2 As Integer = 600
        Dim rbr As Integer = 0

        e.Graphics.DrawString(FunKomoraPoglavlje(Chapter) & JezikNamespace.ModuleJezik.UkupniTransmisioniGubici(J), New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xstart, Ystart)
        rbr = rbr + 2
        Call SubKomoraRed(e, Xstart, x2, Ystart + CurrentYdistance * rbr, JezikNamespace.ModuleJezik.KoeficijenatTransmisionogGubitkaPovrsinski(J), "Ht.f = " & VB.Format(MDIParent1.PodaciAll.PodaciE3.SumaAUF, "0.000") & " W/K")
        rbr = rbr + 1
        Call SubKomoraRed(e, Xstart, x2, Ystart + CurrentYdistance * rbr, JezikNamespace.ModuleJezik.KoeficijenatTransmisionogGubitkaTermickihMostova(J), "Htb = " & VB.Format(FormE5.Htb, "0.000") & " W/K")
        rbr = rbr + 1
        Call SubKomoraRed(e, Xstart, x2, Ystart + CurrentYdistance * rbr, JezikNamespace.ModuleJezik.KoeficijenatTransmisionogGubitkaUkupni(J), "Ht = " & VB.Format(FormE5.KoeficijenatTransmisionogGubitkaUkupni, "0.000") & " W/K")
        rbr = rbr + 1
        Call SubKomoraRed(e, Xstart, x2, Ystart + CurrentYdistance * rbr, JezikNamespace.ModuleJezik.UkupnoPotrebnaEnergijaZaNadoknadjivanjeTransmsionihGubitaka(J), "Qt = " & VB.Format(FormE5.EnergijaTransmisije, "0.00") & " kWh")

        CurrentY = Ystart + CurrentYdistance * rbr
        Exit Sub

ErrorSubDrawKomoraUkupniTransmisioniGubici:
        MsgBox("ErrorSubDrawKomoraUkupniTransmisioniGubici   " & Err.Number)
    End Sub

    ''' <summary>
    ''' Section .1.2.4: Ht' against the allowed Ht'max. A value equal to Ht'max meets the rule.
    ''' </summary>
    Sub SubDrawKomoraSpecificniTransmisioniGubitakToploteZgrade(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal Chapter As String, ByVal varijanta As Integer)
        On Error GoTo ErrorSubDrawKomoraSpecificniTransmisioniGubitakToploteZgrade

        Call SubFont()
        Dim J As Integer = FormIntro.Jezik
        Dim x2 As Integer = 600
        Dim rbr As Integer = 0
        Dim s As String

        e.Graphics.DrawString(FunKomoraPoglavlje(Chapter) & JezikNamespace.ModuleJezik.SpecificniTransmisioniGubitakToploteZgrade(J), New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xstart, Ystart)
        rbr = rbr + 2
        Call SubKomoraRed(e, Xstart, x2, Ystart + CurrentYdistance * rbr, JezikNamespace.ModuleJezik.SpecificniTransmisioniGubitak(J) & " (Ht/A)", "Ht' = " & VB.Format(FormE5.HtPrim, "0.000") & " W/m²K")
        rbr = rbr + 1
        Call SubKomoraRed(e, Xstart, x2, Ystart + CurrentYdistance * rbr, JezikNamespace.ModuleJezik.MaksimalnoDozvoljeniSpecificniTransmisioniGubitak(J), "Ht'max = " & VB.Format(FormE5.HtPrimMax, "0.000") & " W/m²K")
        rbr = rbr + 1
        If FormE5.HtPrim > FormE5.HtPrimMax Then
            s = "Ht' > Ht'max , " & JezikNamespace.ModuleJezik.NeZadovoljava(J)
        Else
            s = "Ht' <= Ht'max , " & JezikNamespace.ModuleJezik.Zadovoljava(J)
        End If
        e.Graphics.DrawString(s, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xstart, Ystart + CurrentYdistance * rbr)

        CurrentY = Ystart + CurrentYdistance * rbr
        Exit Sub

ErrorSubDrawKomoraSpecificniTransmisioniGubitakToploteZgrade:
        MsgBox("ErrorSubDrawKomoraSpecificniTransmisioniGubitakToploteZgrade   " & Err.Number)
    End Sub

    ''' <summary>
    ''' Section .1.3: heated volume, air changes, Hv and Qv of the current volume method.
    ''' </summary>
    Sub SubDrawKomoraVentilacioniGubiciToploteZgrade(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal Chapter As String, ByVal varijanta As Integer)
        On Error GoTo ErrorSubDrawKomoraVentilacioniGubiciToploteZgrade

        Call SubFont()
        Dim J As Integer = FormIntro.Jezik
        Dim x2 As Integer = 600
        Dim rbr As Integer = 0
        Dim Vg, Hv, Qv As Decimal
        Dim n As String

        Call SubVentilacioniPodaci(Vg, Hv, Qv)
        If FormE5.ComboBoxNacinProracunaZapremina.SelectedIndex = 1 Then
            n = JezikNamespace.ModuleJezik.Kombinovana(J)
        Else
            n = "n = " & CStr(MDIParent1.PodaciAll.PodaciE3.BrojIzmenaVazduha) & " 1/h"
        End If

        e.Graphics.DrawString(FunKomoraPoglavlje(Chapter) & JezikNamespace.ModuleJezik.VentilacioniGubiciToploteZgrade(J), New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xstart, Ystart)
        rbr = rbr + 2
        Call SubKomoraRed(e, Xstart, x2, Ystart + CurrentYdistance * rbr, JezikNamespace.ModuleJezik.ZapreminaGrejanogProstora2(J), "Vg = " & VB.Format(Vg, "0.00") & " m³")
        rbr = rbr + 1
        Call SubKomoraRed(e, Xstart, x2, Ystart + CurrentYdistance * rbr, JezikNamespace.ModuleJezik.ZaptivenostProzora(J), FormE5.ComboBoxZaptivenostProzora.Text)
        rbr = rbr + 1
        Call SubKomoraRed(e, Xstart, x2, Ystart + CurrentYdistance * rbr, JezikNamespace.ModuleJezik.BrojIzmenaVazduhaNaSat(J), n)
        rbr = rbr + 1
        Call SubKomoraRed(e, Xstart, x2, Ystart + CurrentYdistance * rbr, JezikNamespace.ModuleJezik.KoeficijenatVentilacionogGubitka(J), "Hv = " & VB.Format(Hv, "0.00") & " W/K")
        rbr = rbr + 1
        Call SubKomoraRed(e, Xstart, x2, Ystart + CurrentYdistance * rbr, JezikNamespace.ModuleJezik.UkupnoPotrebnaEnergijaZaNadoknadjivanjeVentilacionihGubitaka(J), "Qv = " & VB.Format(Qv, "0.00") & " kWh")

        CurrentY = Ystart + CurrentYdistance * rbr
        Exit Sub

ErrorSubDrawKomoraVentilacioniGubiciToploteZgrade:
        MsgBox("ErrorSubDrawKomoraVentilacioniGubiciToploteZgrade   " & Err.Number)
    End Sub

    ''' <summary>
    ''' Section .1.4: Ht + Hv and Qt + Qv.
    ''' </summary>
    Sub SubDrawKomoraUkupniGubiciToplote(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal Chapter As String, ByVal varijanta As Integer)
        On Error GoTo ErrorSubDrawKomoraUkupniGubiciToplote

        Call SubFont()
        Dim J As Integer = FormIntro.Jezik
        Dim x2 As Integer = 600
        Dim rbr As Integer = 0
        Dim Vg, Hv, Qv As Decimal

        Call SubVentilacioniPodaci(Vg, Hv, Qv)

        e.Graphics.DrawString(FunKomoraPoglavlje(Chapter) & JezikNamespace.ModuleJezik.UkupniGubiciToplote(J), New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xstart, Ystart)
        rbr = rbr + 2
        Call SubKomoraRed(e, Xstart, x2, Ystart + CurrentYdistance * rbr, JezikNamespace.ModuleJezik.KoeficijenatTransmisionogGubitkaUkupni(J), "Ht = " & VB.Format(FormE5.KoeficijenatTransmisionogGubitkaUkupni, "0.000") & " W/K")
        rbr = rbr + 1
        Call SubKomoraRed(e, Xstart, x2, Ystart + CurrentYdistance * rbr, JezikNamespace.ModuleJezik.KoeficijenatVentilacionogGubitka(J), "Hv = " & VB.Format(Hv, "0.00") & " W/K")
        rbr = rbr + 1
        Call SubKomoraRed(e, Xstart, x2, Ystart + CurrentYdistance * rbr, "H = Ht + Hv", VB.Format(FormE5.KoeficijenatTransmisionogGubitkaUkupni + Hv, "0.00") & " W/K")
        rbr = rbr + 1
        Call SubKomoraRed(e, Xstart, x2, Ystart + CurrentYdistance * rbr, JezikNamespace.ModuleJezik.UkupnoPotrebnaEnergijaZaNadoknadjivanjeTransmsionihGubitaka(J), "Qt = " & VB.Format(FormE5.EnergijaTransmisije, "0.00") & " kWh")
        rbr = rbr + 1
        Call SubKomoraRed(e, Xstart, x2, Ystart + CurrentYdistance * rbr, JezikNamespace.ModuleJezik.UkupnoPotrebnaEnergijaZaNadoknadjivanjeVentilacionihGubitaka(J), "Qv = " & VB.Format(Qv, "0.00") & " kWh")
        rbr = rbr + 1
        Call SubKomoraRed(e, Xstart, x2, Ystart + CurrentYdistance * rbr, JezikNamespace.ModuleJezik.UkupniGubiciToplote(J), "Qt + Qv = " & VB.Format(FormE5.EnergijaTransmisije + Qv, "0.00") & " kWh")

        CurrentY = Ystart + CurrentYdistance * rbr
        Exit Sub

ErrorSubDrawKomoraUkupniGubiciToplote:
        MsgBox("ErrorSubDrawKomoraUkupniGubiciToplote   " & Err.Number)
    End Sub

    ''' <summary>
    ''' Data on the building's heating, hot-water, cooling and ventilation systems, as entered in
    ''' the energy passport (Rezerva1StringMatrix row 1, columns 21 to 43), one row every f units.
    ''' </summary>
    Sub SubDrawKomoraPodaciOtermotehnickimSistemima(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal f As Integer)
        On Error GoTo ErrorSubDrawKomoraPodaciOtermotehnickimSistemima

        Call SubFont()
        Dim J As Integer = FormIntro.Jezik
        Dim R = MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix
        Dim x2 As Integer = 450
        Dim k As Integer = 0
        Dim Naslovi() As String
        Dim Kolone() As Integer
        Dim i As Integer
        Dim BoldFont As New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold)

        e.Graphics.DrawString(JezikNamespace.ModuleJezik.PodaciOtermotehnickimSistemima(J), New Font(CurrentFont, CurrentFontSize2, FontStyle.Bold), Brushes.Black, Xstart, Ystart)
        k = k + 2

        Naslovi = New String() {JezikNamespace.ModuleJezik.SistemiZaGrejanje(J), JezikNamespace.ModuleJezik.ToplotniIzvorZaGrejanje(J), _
            JezikNamespace.ModuleJezik.SistemiZaPripremuSTV(J), JezikNamespace.ModuleJezik.ToplotniIzvorZaSTV(J), _
            JezikNamespace.ModuleJezik.SistemiZaHladjenje(J), JezikNamespace.ModuleJezik.IzvorEnergijeZaHladjenje(J), _
            JezikNamespace.ModuleJezik.Ventilacija(J), JezikNamespace.ModuleJezik.IzvorEnergijeZaVentilaciju(J), _
            JezikNamespace.ModuleJezik.VrstaInacinKoriscenjaSistema(J) & " " & JezikNamespace.ModuleJezik.SaObnovljivimIzvorimaEnergije(J), _
            JezikNamespace.ModuleJezik.UdeoOIEuPotrebnojToplotiZaGrejanjeIstv(J)}
        Kolone = New Integer() {21, 22, 23, 24, 25, 26, 27, 28, 29, 30}
        For i = 0 To Naslovi.Length - 1
            Call SubKomoraRed(e, Xstart, x2, Ystart + f * k, Naslovi(i), R(1, Kolone(i)))
            k = k + 1
        Next

        k = k + 1
        e.Graphics.DrawString(JezikNamespace.ModuleJezik.PodaciOsistemuZaGrejanje(J), BoldFont, Brushes.Black, Xstart, Ystart + f * k)
        k = k + 1
        Naslovi = New String() {JezikNamespace.ModuleJezik.UredjajKojiSeKoristKaoIzvor(J), JezikNamespace.ModuleJezik.InstalisaniKapacitet(J), _
            JezikNamespace.ModuleJezik.EfikasnostStepenKorisnosti(J), JezikNamespace.ModuleJezik.GodinaUgradnje(J), _
            JezikNamespace.ModuleJezik.Energent(J), JezikNamespace.ModuleJezik.DonjaToplotnaMoc(J), JezikNamespace.ModuleJezik.EmisijaCO2(J)}
        Kolone = New Integer() {31, 32, 33, 34, 35, 36, 37}
        For i = 0 To Naslovi.Length - 1
            Call SubKomoraRed(e, Xstart, x2, Ystart + f * k, Naslovi(i), R(1, Kolone(i)))
            k = k + 1
        Next

        k = k + 1
        e.Graphics.DrawString(JezikNamespace.ModuleJezik.PodaciOnacinuRegulacije(J), BoldFont, Brushes.Black, Xstart, Ystart + f * k)
        k = k + 1
        Naslovi = New String() {JezikNamespace.ModuleJezik.AutomatskaRegulacijaRadaKotla(J), JezikNamespace.ModuleJezik.CentralnaRegulacijaToplotnogUcinka(J), _
            JezikNamespace.ModuleJezik.LokalnaRegulacijaToplotnogUcinka(J), JezikNamespace.ModuleJezik.DnevniPrekidUraduSistema(J), _
            JezikNamespace.ModuleJezik.NedeljniPrekidUraduSistema(J), JezikNamespace.ModuleJezik.SezonskiPrekidUraduSistema(J)}
        Kolone = New Integer() {38, 39, 40, 41, 42, 43}
        For i = 0 To Naslovi.Length - 1
            Call SubKomoraRed(e, Xstart, x2, Ystart + f * k, Naslovi(i), R(1, Kolone(i)))
            k = k + 1
        Next

        CurrentY = Ystart + f * (k - 1)
        Exit Sub

ErrorSubDrawKomoraPodaciOtermotehnickimSistemima:
        MsgBox("ErrorSubDrawKomoraPodaciOtermotehnickimSistemima   " & Err.Number)
    End Sub

#End Region

#Region "CG - Tehnicki opis zone"

    ''' <summary>
    ''' Gray table rules of a CG section, drawn only when the CG grid option is on: a frame from
    ''' row 0 to row nRedova and a rule under each of the given rows.
    ''' </summary>
    Private Sub SubDrawCGmreza(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal X1 As Integer, ByVal X2 As Integer, ByVal Ystart As Integer, ByVal f As Integer, ByVal nRedova As Decimal, ByVal Linije() As Decimal)
        If FormPrint.DrawGridCGboolean = False Then Exit Sub
        Dim g As Graphics = e.Graphics
        Dim r As Decimal
        g.DrawRectangle(Pens.Gray, X1 - 8, Ystart - 8, X2 - X1 + 16, CInt(f * nRedova))
        For Each r In Linije
            g.DrawLine(Pens.Gray, X1 - 8, CSng(Ystart + f * r - 8), X2 + 8, CSng(Ystart + f * r - 8))
        Next
    End Sub

    ''' <summary>
    ''' Comment of a CG section at row k, wrapped in the width of the table.
    ''' </summary>
    Private Sub SubDrawCGkomentar(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal f As Integer, ByVal k As Decimal, ByVal Tekst As String)
        e.Graphics.DrawString(JezikNamespace.ModuleJezik.Komentar(FormIntro.Jezik), New Font(CurrentFont, CSng(CurrentFontSize1), FontStyle.Regular), Brushes.Black, CSng(Xstart), CSng(Ystart + f * k))
        e.Graphics.DrawString(Tekst, New Font(CurrentFont, CSng(CurrentFontSize1), FontStyle.Bold), Brushes.Black, New RectangleF(Xstart + 70, CSng(Ystart + f * k), 580, f * 3))
    End Sub

    ''' <summary>
    ''' CG zone description, transmission loss coefficient: Ht' of the zone against Ht'max, and the
    ''' comment typed on that tab (FormInputCG.KoefTransmisionihGubitakaCgOpis).
    ''' </summary>
    Sub SubDrawCGkoefTransmisionihGubitakaZaZonu(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal f As Integer)
        On Error GoTo ErrorSubDrawCGkoefTransmisionihGubitakaZaZonu

        SubFontCG(FormPrint.PrintStyle, CurrentFont)
        Dim J As Integer = FormIntro.Jezik
        Dim Fnt As New Font(CurrentFont, CSng(CurrentFontSize1), FontStyle.Regular)
        Dim FntBold As New Font(CurrentFont, CSng(CurrentFontSize1), FontStyle.Bold)
        Dim x2 As Integer = 500
        Dim k As Decimal = 0
        Dim s As String

        Call SubDrawCGmreza(e, Xstart, 750, Ystart, f, 9, New Decimal() {2, 6})

        e.Graphics.DrawString(JezikNamespace.ModuleJezik.KoeficijenatTransmisionihGubitakaZone(J), FntBold, Brushes.Black, CSng(Xstart), CSng(Ystart + f * k))
        k = k + 2
        e.Graphics.DrawString(JezikNamespace.ModuleJezik.SpecificniTransmisioniGubitak(J), Fnt, Brushes.Black, CSng(Xstart), CSng(Ystart + f * k))
        e.Graphics.DrawString("H'T = " & VB.Format(FormE5.HtPrim, "0.000") & " W/m²K", FntBold, Brushes.Black, CSng(x2), CSng(Ystart + f * k))
        k = k + 1
        e.Graphics.DrawString(JezikNamespace.ModuleJezik.MaksimalnoDozvoljeniSpecificniTransmisioniGubitak(J), Fnt, Brushes.Black, CSng(Xstart), CSng(Ystart + f * k))
        e.Graphics.DrawString("H'T,max = " & VB.Format(FormE5.HtPrimMax, "0.000") & " W/m²K", FntBold, Brushes.Black, CSng(x2), CSng(Ystart + f * k))
        k = k + 1
        If FormE5.HtPrim > FormE5.HtPrimMax Then
            s = "H'T > H'T,max , " & JezikNamespace.ModuleJezik.NeZadovoljava(J)
        Else
            s = "H'T <= H'T,max , " & JezikNamespace.ModuleJezik.Zadovoljava(J)
        End If
        e.Graphics.DrawString(s, FntBold, Brushes.Black, CSng(Xstart), CSng(Ystart + f * k))
        k = k + 2
        Call SubDrawCGkomentar(e, Xstart, Ystart, f, k, FormInputCG.KoefTransmisionihGubitakaCgOpis)

        SubDrawObvivelHeader(sender, e)
        SubDrawPageNumber(sender, e)
        Exit Sub

ErrorSubDrawCGkoefTransmisionihGubitakaZaZonu:
        MsgBox("ErrorSubDrawCGkoefTransmisionihGubitakaZaZonu  " & Err.Number)
    End Sub

    ''' <summary>
    ''' CG zone description, solar protection: one row per transparent position of
    ''' FormInputCG.DataGridViewGtotCG (up to the first row without an ID, at most 10), then the
    ''' comment FormInputCG.ZahtjeviZaZastituOdSuncaCgOpis.
    ''' </summary>
    Sub SubDrawCGZahtjeviZaZastituOdSuncaZaZonu(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal f As Integer)
        On Error GoTo ErrorSubDrawCGZahtjeviZaZastituOdSuncaZaZonu

        SubFontCG(FormPrint.PrintStyle, CurrentFont)
        Dim Grid As Object = FormInputCG.DataGridViewGtotCG
        Dim Kolone() As String = {"ColumnNum", "ColumnID", "ColumnA", "ColumnGtot", "ColumnFw", "ColumnFc", "ColumnG", "ColumnOpis"}
        Dim x() As Integer = {100, 140, 240, 310, 380, 440, 500, 570}
        Dim Fnt As New Font(CurrentFont, CSng(CurrentFontSize1), FontStyle.Regular)
        Dim FntBold As New Font(CurrentFont, CSng(CurrentFontSize1), FontStyle.Bold)
        Dim k As Decimal = 0
        Dim i, c, n As Integer

        n = 0
        For i = 0 To Grid.RowCount - 1
            If CStr(Grid.Item("ColumnID", i).Value) = "" Then Exit For
            n = n + 1
            If n = 10 Then Exit For
        Next

        Call SubDrawCGmreza(e, Xstart, 750, Ystart, f, 6 + n + 3, New Decimal() {2, 3 + n + 1})

        e.Graphics.DrawString(JezikNamespace.ModuleJezik.ZahtjeviZaZastituOdSunca(FormIntro.Jezik), FntBold, Brushes.Black, CSng(Xstart), CSng(Ystart + f * k))
        k = k + 2
        For c = 0 To Kolone.Length - 1
            e.Graphics.DrawString(Grid.Columns(Kolone(c)).HeaderText, Fnt, Brushes.Black, CSng(x(c)), CSng(Ystart + f * k))
        Next
        k = k + 1.4
        For i = 0 To n - 1
            For c = 0 To Kolone.Length - 1
                e.Graphics.DrawString(CStr(Grid.Item(Kolone(c), i).Value), FntBold, Brushes.Black, CSng(x(c)), CSng(Ystart + f * k))
            Next
            k = k + 1
        Next
        k = k + 1.5
        Call SubDrawCGkomentar(e, Xstart, Ystart, f, k, FormInputCG.ZahtjeviZaZastituOdSuncaCgOpis)

        SubDrawObvivelHeader(sender, e)
        SubDrawPageNumber(sender, e)
        Exit Sub

ErrorSubDrawCGZahtjeviZaZastituOdSuncaZaZonu:
        MsgBox("ErrorSubDrawCGZahtjeviZaZastituOdSuncaZaZonu  " & Err.Number)
    End Sub

    ''' <summary>
    ''' CG zone description, infiltration and air permeability: every joint record of
    ''' FormInputCG.DataGridViewInfiltracijaCG that has a designation, then the comment
    ''' FormInputCG.InfiltracijaCGopis.
    ''' </summary>
    Sub SubDrawCGInfiltracijaZaZonu(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal f As Integer)
        On Error GoTo ErrorSubDrawCGInfiltracijaZaZonu

        SubFontCG(FormPrint.PrintStyle, CurrentFont)
        Dim Grid As Object = FormInputCG.DataGridViewInfiltracijaCG
        Dim Kolone() As String = {"ColumnInfiltracijaNum", "ColumnInfiltracijaOznaka", "ColumnInfiltracijaBrojKomada", "ColumnInfiltracijaDuzinaSpojeva", "ColumnInfiltracijaUkupnaDuzinaSpojeva", "ColumnInfiltracijaKlasaSpojeva", "ColumnInfiltracijaKoeficijenatPropustljivosti"}
        Dim x() As Integer = {100, 140, 260, 340, 440, 540, 620}
        Dim Fnt As New Font(CurrentFont, CSng(CurrentFontSize1) - 1, FontStyle.Regular)
        Dim FntBold As New Font(CurrentFont, CSng(CurrentFontSize1), FontStyle.Bold)
        Dim k As Decimal = 0
        Dim i, c, n As Integer

        n = 0
        For i = 0 To Grid.RowCount - 1
            If CStr(Grid.Item("ColumnInfiltracijaOznaka", i).Value) <> "" Then n = n + 1
        Next

        Call SubDrawCGmreza(e, Xstart, 750, Ystart, f, 6.5 + n + 3, New Decimal() {2, 4.5 + n})

        e.Graphics.DrawString(JezikNamespace.ModuleJezik.InfiltracijaIpropustljivostVazduha(FormIntro.Jezik), FntBold, Brushes.Black, CSng(Xstart), CSng(Ystart + f * k))
        k = k + 2
        For c = 0 To Kolone.Length - 1
            e.Graphics.DrawString(Grid.Columns(Kolone(c)).HeaderText, Fnt, Brushes.Black, New RectangleF(x(c), CSng(Ystart + f * k), 95, f * 2))
        Next
        k = k + 2.4
        For i = 0 To Grid.RowCount - 1
            If CStr(Grid.Item("ColumnInfiltracijaOznaka", i).Value) <> "" Then
                For c = 0 To Kolone.Length - 1
                    e.Graphics.DrawString(CStr(Grid.Item(Kolone(c), i).Value), FntBold, Brushes.Black, CSng(x(c)), CSng(Ystart + f * k))
                Next
                k = k + 1
            End If
        Next
        k = k + 1.5
        Call SubDrawCGkomentar(e, Xstart, Ystart, f, k, FormInputCG.InfiltracijaCGopis)

        SubDrawObvivelHeader(sender, e)
        SubDrawPageNumber(sender, e)
        Exit Sub

ErrorSubDrawCGInfiltracijaZaZonu:
        MsgBox("ErrorSubDrawCGInfiltracijaZaZonu  " & Err.Number)
    End Sub

#End Region

#Region "Komora stil - Staklenici"

    ''' <summary>
    ''' One greenhouse (row red of FormStaklenik1.DataGridView1): its designation as the heading,
    ''' then every text column of that row, caption and value, one row each.
    ''' </summary>
    Sub SubDrawKomoraStaklenik(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal Chapter As String, ByVal red As Integer)
        On Error GoTo ErrorSubDrawKomoraStaklenik

        Call SubFont()
        Dim Grid As DataGridView = FormStaklenik1.DataGridView1
        Dim c As DataGridViewColumn
        Dim rbr As Integer = 0

        e.Graphics.DrawString(FunKomoraPoglavlje(Chapter) & FormPrint.RadioButtonStaklenici.Text & "  " & CStr(Grid.Item("ColumnOznaka", red).Value), New Font(CurrentFont, CurrentFontSize2, FontStyle.Bold), Brushes.Black, Xstart, Ystart)
        rbr = rbr + 2
        For Each c In Grid.Columns
            If Not TypeOf c Is DataGridViewImageColumn Then
                Call SubKomoraRed(e, Xstart, 450, Ystart + CurrentYdistance * rbr, c.HeaderText, CStr(Grid.Item(c.Index, red).Value))
                rbr = rbr + 1
            End If
        Next

        CurrentY = Ystart + CurrentYdistance * (rbr - 1)
        Exit Sub

ErrorSubDrawKomoraStaklenik:
        MsgBox("ErrorSubDrawKomoraStaklenik   " & Err.Number)
    End Sub

#End Region

End Module

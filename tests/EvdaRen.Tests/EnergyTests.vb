Imports System.Drawing

''' <summary>
''' The energy balance (FormE5, FormE2, ClassE3) of a small building worked out by hand.
''' Building: wall (type 1) 100 m², U 0.40, Fx 1 = 40 W/K; window (type 10, south) 20 m², U 1.50,
''' Fx 1 = 30 W/K; floor on ground (type 21) 60 m², U 0.50, Fx 0.5 = 15 W/K. ΣA·U·Fx = 85 W/K,
''' envelope 180 m². Htb by 0.10·A = 18 W/K, H = 103 W/K. Ti 20 °C, mean season 5.6 °C, 175 days:
''' dT·t = 14.4 · 4200 h = 60480 Kh, Qt = 103 · 60480 Wh = 6229.44 kWh.
''' Heated area 200 m², heated volume 450 m³ at 0.5 1/h, envelope volume 600 m³.
''' </summary>
Public Class EnergyTests

    Private Shared ReadOnly Property E3 As ClassE3
        Get
            Return Forms.MDIParent1.PodaciAll.PodaciE3
        End Get
    End Property

    Private Shared Sub SetIndex(ByVal c As ComboBox, ByVal i As Integer)
        If c.SelectedIndex <> i Then c.SelectedIndex = i
    End Sub

    Private Shared Sub Element(ByVal t As Integer, ByVal id As String, ByVal a As Decimal, ByVal u As Decimal, ByVal fx As Decimal, ByVal umax As Decimal)
        E3.IDMatrix(t, 1) = id
        E3.AMatrix(t, 1) = a
        E3.UMatrix(t, 1) = u
        E3.FxMatrix(t, 1) = fx
        E3.UmaxMatrix(t, 1) = umax
        E3.OmotacBooleanMatrix(t, 1) = True
    End Sub

    ''' <summary>The small building, its transmission run as the program runs it (SubTransmisijaButton).</summary>
    Private Shared Sub MaliObjekat()
        NewProject()
        Dim l1 = Forms.MDIParent1.PodaciAll.PodaciL1
        Dim e5 = Forms.FormE5
        For t As Integer = 0 To 25
            For n As Integer = 0 To 50
                E3.IDMatrix(t, n) = ""
            Next
        Next
        For Each m As Array In New Array() {E3.AMatrix, E3.AMatrix_E, E3.AMatrix_S, E3.AMatrix_W, E3.AMatrix_N, E3.UMatrix,
                E3.FxMatrix, E3.UmaxMatrix, E3.OmotacBooleanMatrix, E3.Rezerva4BooleanMatrix, E3.Rezerva4DecimalMatrix,
                E3.Rezerva6DecimalMatrix, E3.FaktorGMatrix, E3.FaktorFrameMatrix, E3.FaktorAlfaMatrix,
                E3.AshadowMatrix_E, E3.AshadowMatrix_S, E3.AshadowMatrix_W, E3.AshadowMatrix_N}
            Array.Clear(m, 0, m.Length)
        Next
        Element(1, "Z1", 100D, 0.4D, 1D, 0.4D)
        Element(10, "P1", 20D, 1.5D, 1D, 1.4D)
        E3.AMatrix_S(10, 1) = 20D
        E3.FaktorGMatrix(10, 1) = 0.6D
        E3.FaktorFrameMatrix(10, 1) = 0.3D
        Element(21, "T1", 60D, 0.5D, 0.5D, 0.5D)

        l1.TProjektnaUnutrasnja = 20
        l1.TprosecnaGrejnogPerioda = 5.6D
        l1.BrojDanaGrejanja = 175
        l1.NamenaZgrade = 0
        l1.TipObjekta = 0
        E3.Vreme = 3
        E3.AgrejanoKorisno = 200D
        E3.ZapreminaGrejanogProstora = 450D
        E3.BrojIzmenaVazduha = 0.5D
        E3.Rezerva1DecimalMatrix(1, 1) = 600D
        E3.Rezerva1DecimalMatrix(1, 9) = 270D
        E3.Rezerva1DecimalMatrix(1, 10) = 0
        E3.Rezerva1DecimalMatrix(1, 4) = 0
        e5.FaktorOblikaNacinObracuna = 0
        e5.HvFormula = 1
        e5.TretmanQhZaEnergetskiRazred = 0
        E3.NacinObracunaLinijskihGubitaka = 1
        E3.KorekcijaLinijskihGubitaka = 0
        e5.OmotacZaHtb = 0
        SetIndex(e5.ComboBoxNacinProracunaZapremina, 0)
        SetIndex(e5.ComboBoxLin, 1)
        SetIndex(e5.ComboBoxHtb, 0)

        E3.SubTransmisijaButton()
        e5.SubKoeficijenatVentilacionogGubitka()
    End Sub

    ''' <summary>People's gains entered in FormE5's gains grid (W/m², hours a day), as its CellEndEdit reads them.</summary>
    Private Shared Sub DobiciOdLjudi(ByVal wm2 As Decimal, ByVal sati As Decimal)
        Dim g = Forms.FormE5.DataGridViewInterniDobici
        g("ColumnInput", 4).Value = wm2
        g("ColumnUseInput", 4).Value = True
        g("ColumnInput", 5).Value = sati
        g("ColumnUseInput", 5).Value = True
        Forms.FormE5.SubGridDobiciInput()
        Forms.FormE5.SubCalcDobiciLjudiOprema()
    End Sub

    ''' <summary>
    ''' The monthly balance of the building: degree-days Jan 400, Feb 100, Mar 0 (other months 0), heating
    ''' days 31, 28, 5; people 2 W/m² for 10 h, no solar or appliance gains, η.gn 0.97 (building type 0).
    ''' Hv = 0.33 · 450 · 0.5 = 74.25 W/K.
    ''' Jan: Qt 24·103·400/1000 = 988.8, Qv 712.8, Qt+Qv 1701.6, Qp 2·10·200·31/1000·0.97 = 120.28, Qnd 1581.32.
    ''' Feb: Qt 247.2, Qv 178.2, 425.4, Qp 108.64, Qnd 316.76. Mar: Qp 19.4, Qnd -19.4. ΣQnd = 1878.68 kWh.
    ''' </summary>
    Private Shared Sub MesecniBilans()
        MaliObjekat()
        Dim dd = Forms.FormE5.DataGridDD
        Dim dani = Forms.FormGodisnjeTemperature.DataGridMonthTemperatures
        If dani.RowCount < 13 Then dani.RowCount = 13
        Dim hdd() As Decimal = {0, 400, 100, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0}
        Dim d() As Integer = {0, 31, 28, 5, 0, 0, 0, 0, 0, 0, 0, 0, 0}
        For m As Integer = 1 To 12
            dd(m, 1).Value = hdd(m)
            dani("ColDanaGrejanja", m - 1).Value = d(m)
        Next
        E3.UseEnergijaOdSolarnihDobitaka = False
        E3.UseEnergijaOdSolarnihDobitakaStaklenik = False
        E3.UseEnergijaDobitakaOdLjudi = True
        E3.UseEnergijaDobitakaOdElektricnihUredjaja = False
        Forms.FormE5.CheckBoxIskljuciNegativneVrednosti.Checked = False
        DobiciOdLjudi(2D, 10D)
        ModuleFunkcije.SubCalcEnergijaAll()
    End Sub

    ''' <summary>Heating η = 0.8 · 1 · 1 through FormE5's boiler, pipe and control inputs.</summary>
    Private Shared Sub Grejanje08()
        Dim e5 = Forms.FormE5
        SetIndex(e5.ComboBoxPodelaNaZone, 1)
        SetIndex(e5.ComboBoxNacinRegulacije, 1)
        e5.SubSistemRegulacije(1, 1)                               ' η.r = 1, as the two lists give it
        e5.TextBoxEtaCevneMreze.Text = ""
        e5.TextBoxEtaCevneMreze.Text = "1"
        e5.TextBoxEtaKotla.Text = ""
        e5.TextBoxEtaKotla.Text = "0.8"
    End Sub

    ''' <summary>Hot water by consumption: 1.16 · 100 · (40 - 12) = 3248 kWh, 10 % losses 324.8.</summary>
    Private Shared Sub ToplaVoda()
        Dim stv = Forms.MDIParent1.PodaciNew.PodaciSTV1
        stv.PropNacinProracuna = ClassSTV1.NacinProracuna.type1
        stv.PropGodisnjaPotrosnjaVode = 100D
        stv.PropTemperaturaVodeUrezervoaru = 40D
        stv.PropTemperaturaVodeIzVodovoda = 12D
        stv.PropGubiciSistemaSTVprocenata = 10D
    End Sub

    <Fact>
    Public Sub EnergyGeometrijaFaktorOblikaIHtPrimMax()
        MaliObjekat()
        Dim g = Forms.MDIParent1.PodaciNew.PodaciGeometrija
        Dim e5 = Forms.FormE5
        Dim cb = Forms.FormE2.ComboBoxFaktorOblika
        ' FormE2's geometry grid: heated area, envelope volume, heated volume, manual envelope area.
        g.PropPovrsinaGrejana = 200D
        g.PropZapreminaOmotaca = 600D
        g.PropZapreminaGrejanogProstoraSingleZone = 450D
        g.PropPovrsinaOmotacaManualInput = 270D
        Assert.Equal(144D, e5.KorisnaPovrsinaZgradeAn)            ' 0.32 · 450
        Assert.Equal(2.25D, g.VisinaNetoSingleZone)                ' 450 / 200
        Assert.Equal(3D, g.VisinaBrutoSingleZone)                  ' 600 / 200
        Assert.Equal(1.33D, g.CoefBrutoNetoVolumeSingleZone)       ' 3 / 2.25

        SetIndex(cb, 0)
        cb.SelectedIndex = 1                                       ' A(auto) / V(heated) = 180 / 450
        Assert.Equal(0.4D, e5.FaktorOblika)
        Assert.Equal(0.68D, e5.HtPrimMax)
        Assert.Equal(Math.Round(103D / 180D, 6), Math.Round(e5.HtPrim, 6))
        cb.SelectedIndex = 2                                       ' A(manual) / V(envelope) = 270 / 600
        Assert.Equal(0.45D, e5.FaktorOblika)
        Assert.Equal(0.6D, e5.HtPrimMax)
        Assert.Equal(Math.Round(103D / 270D, 6), Math.Round(e5.HtPrim, 6))
        Assert.Equal(2D, E3.Rezerva1DecimalMatrix(1, 10))
        cb.SelectedIndex = 0                                       ' 180 / 600 = 0.30 lies on the band edge
        Assert.Equal(0.3D, e5.FaktorOblika)
        Assert.Equal(0.8D, e5.HtPrimMax)
        Assert.Equal("A/V=0.30 [m-1]", Forms.FormE2.LabelFaktorOblika.Text)
    End Sub

    <Fact>
    Public Sub EnergyTransmisijaTabelaElemenataHtHtbQt()
        MaliObjekat()
        Dim e5 = Forms.FormE5
        Dim g = e5.DataGridView2
        Dim J As Integer = Forms.FormIntro.Jezik
        Assert.Equal({"Z1", "P1", "T1", ""}, {CStr(g("ColID", 0).Value), CStr(g("ColID", 1).Value), CStr(g("ColID", 2).Value), CStr(g("ColID", 3).Value)})
        Assert.Equal(21, CInt(g("ColTip", 2).Value))
        Assert.Equal({40D, 30D, 15D}, {CDec(g("ColAUF", 0).Value), CDec(g("ColAUF", 1).Value), CDec(g("ColAUF", 2).Value)})
        Assert.Equal({47.06D, 35.29D, 17.65D}, {CDec(g("ColProcenat", 0).Value), CDec(g("ColProcenat", 1).Value), CDec(g("ColProcenat", 2).Value)})
        ' U equal to Umax passes; the window (1.50 > 1.40) does not.
        Assert.Equal(e5.ZadovoljavaDa(J), g("ColZadovoljava", 0).Value)
        Assert.Equal(e5.ZadovoljavaNe(J), g("ColZadovoljava", 1).Value)
        Assert.Equal({40D, 30D, 15D}, {E3.SumaAUFmatrix(1), E3.SumaAUFmatrix(10), E3.SumaAUFmatrix(21)})
        Assert.Equal(85.0, E3.SumaAUF, 6)
        ' The totals above the table: A·U·Fx, of it the transparent parts, and with ΔUtb 0.10 (68 + 32).
        Assert.Equal({"85.00", "30.00", "100.00", "32.00"}, {e5.LabelAUF.Text, e5.LabelAUFtransparentnih.Text, e5.LabelAUFplus.Text, e5.LabelAUFplusTransparentnih.Text})
        Assert.Equal(180.0, E3.PovrsinaOmotaca, 6)
        Assert.Equal(18D, e5.Htb)                                  ' 0.10 · 180 m²
        Assert.Equal(103D, e5.KoeficijenatTransmisionogGubitkaUkupni)
        Assert.Equal(6229.44D, Math.Round(e5.EnergijaTransmisije, 2))
        Assert.Equal(31.1472D, Math.Round(E3.EnergijePoM2, 4))     ' 6229.44 / 200
        Assert.Equal(Math.Round(103D / 180D, 6), Math.Round(e5.HtPrim, 6))
    End Sub

    <Fact>
    Public Sub AnEmptyEnvelopeListCopiesNothingToTheClipboard()
        NewProject()
        Dim e5 = Forms.FormE5
        Dim g = e5.DataGridView2
        Dim keepId As Object = g("ColID", 0).Value
        Dim keepText As String = e5.RichTextBox1.Text
        Dim b = Forms.MDIParent1.ButtonListOfID
        Dim keepVisible As Boolean = b.Visible
        Try
            b.Visible = True                ' the button of licence type 0
            g("ColID", 0).Value = ""
            Clipboard.SetText("prije")
            ' The list of IDs (main window) and the table for T-studio (FormE5) of an empty list.
            b.PerformClick()
            e5.SubTabelaForTstudio()
            Assert.Equal("prije", Clipboard.GetText())
        Finally
            g("ColID", 0).Value = keepId
            e5.RichTextBox1.Text = keepText
            b.Visible = keepVisible
        End Try
    End Sub

    <Fact>
    Public Sub EnergyTermickiMostoviPoNacinuObracuna()
        MaliObjekat()
        Dim e5 = Forms.FormE5
        ' 0.10 W/m²K: the window carries 20 · (1.5 + 0.1) = 32, the others 100 · 0.5 + 60 · 0.6 · 0.5 = 68.
        Assert.Equal(32D, e5.SumaAUFplusTransparentnihPozicija)
        Assert.Equal(68D, e5.SumaAUFplusNetransparentnihPozicija)
        e5.ComboBoxHtb.SelectedIndex = 1                           ' without transparent parts: 0.1 · 160
        Assert.Equal(16D, e5.Htb)
        e5.ComboBoxHtb.SelectedIndex = 2                           ' also without the floor on ground: 0.1 · 100
        Assert.Equal(10D, e5.Htb)
        Assert.Equal(95D, e5.KoeficijenatTransmisionogGubitkaUkupni)
        e5.ComboBoxHtb.SelectedIndex = 0
        e5.ComboBoxLin.SelectedIndex = 2                           ' a share of A·U·Fx: 10 % of 85
        SetIndex(e5.ComboBoxKorekcijaLinijskihGubitaka, 0)
        e5.ComboBoxKorekcijaLinijskihGubitaka.SelectedIndex = 2
        Assert.Equal(8.5D, e5.Htb)
        e5.ComboBoxLin.SelectedIndex = 0                           ' none outside Montenegro
        Assert.Equal(0D, e5.Htb)
        Assert.Equal(85D, e5.KoeficijenatTransmisionogGubitkaUkupni)
        ' An element that uses Uc takes it in place of U: the wall 100 · 0.45 = 45.
        E3.Rezerva4BooleanMatrix(1, 1) = True
        E3.Rezerva4DecimalMatrix(1, 1) = 0.45D
        E3.SubTransmisijaButton()
        Assert.Equal(45D, E3.SumaAUFmatrix(1))
        Assert.Equal(90D, e5.KoeficijenatTransmisionogGubitkaUkupni)
    End Sub

    <Fact>
    Public Sub EnergyVentilacijaJednaZona()
        MaliObjekat()
        Dim e5 = Forms.FormE5
        SetIndex(e5.ComboBoxHvFormula, 1)
        e5.ComboBoxHvFormula.SelectedIndex = 0                     ' 0.324 · 450 · 0.5
        Assert.Equal(72.9D, e5.KoeficijenatVentilacionogGubitka)
        e5.ComboBoxHvFormula.SelectedIndex = 1                     ' 0.33 · 450 · 0.5
        Assert.Equal(74.25D, e5.KoeficijenatVentilacionogGubitka)
        Assert.Equal(4490.64D, Math.Round(e5.Qv, 2))              ' 74.25 · 60480 / 1000
        Assert.Equal(4490.64D, Math.Round(e5.QhV, 2))
        Assert.Equal(10720.08D, Math.Round(e5.QhL, 2))            ' Qt + Qv
    End Sub

    ''' <summary>FormE5's heating-need grid (ClassEnergijaZaGrejanje): the sums read first, as the grid reads them.</summary>
    <Fact>
    Public Sub EnergyZaGrejanjeZbiroviUTabeli()
        MesecniBilans()
        Dim e5 = Forms.FormE5
        Dim q As New ClassEnergijaZaGrejanje
        Assert.Equal(Format(e5.EnergijaTransmisije + e5.Qv, "0.000"), q.PropQhL)
        Assert.Equal(e5.EnergijaTransmisije + e5.Qv, q.QhL)
        Dim gn As Decimal = e5.EnergijaOdSolarnihDobitaka + e5.EnergijaOdLjudskihDobitaka + e5.EnergijaOdElektricnihUredjaja
        Assert.True(gn > 0)
        Assert.Equal(Format(gn, "0.000"), q.PropQhGn)
        Assert.Equal(Format(e5.EnergijaTransmisije + e5.Qv - gn, "0.000"), q.PropQhNd)
    End Sub

    <Fact>
    Public Sub EnergyVentilacijaViseZona()
        MesecniBilans()
        Dim e5 = Forms.FormE5
        Dim g = e5.DataGridViewVentilacioniGubici
        For r As Integer = 0 To e5.VentBrojZona - 1
            g("ColZona", r).Value = ""
            g("ColImageFile", r).Value = ""
            g("ColPovrsina", r).Value = 0D
            g("ColZapremina", r).Value = 0D
            g("ColBrojIzmena", r).Value = 0D
            g("ColTi", r).Value = 20D
        Next
        ' Zone 1: 300 m³, 0.5 1/h, 20 °C: Hv 49.5, Qv 49.5 · 14.4 · 4200 / 1000 = 2993.76.
        ' Zone 2: 100 m³, 1.0 1/h, 22 °C: Hv 33, Qv 33 · 16.4 · 4200 / 1000 = 2273.04.
        g("ColPovrsina", 0).Value = 120D : g("ColZapremina", 0).Value = 300D : g("ColBrojIzmena", 0).Value = 0.5D
        g("ColPovrsina", 1).Value = 40D : g("ColZapremina", 1).Value = 100D : g("ColBrojIzmena", 1).Value = 1D : g("ColTi", 1).Value = 22D
        Try
            e5.ComboBoxNacinProracunaZapremina.SelectedIndex = 1
            Assert.Equal(82.5D, e5.SumaKoeficijenataVentilacionihGubitaka)
            Assert.Equal(5266.8D, Math.Round(e5.EnergijaVentilacijaZona, 4))
            Assert.Equal(400D, e5.ZapreminaGrejanogProstoraMultyZone)
            Assert.Equal(400D, e5.SumaZapreminaZona)
            Assert.Equal(5266.8D, Math.Round(e5.QhV, 4))
            ' The monthly share of the zones' Qv follows the degree-days: Jan 400/500, Feb 100/500.
            Assert.Equal("4213.44", e5.DataGridDD(1, e5.DDredGubiciVentilacioni).Value)
            Assert.Equal("1053.36", e5.DataGridDD(2, e5.DDredGubiciVentilacioni).Value)
            Assert.StartsWith(CStr(e5.VentBrojZona) & ":1___120_300_0.5_", e5.VentCode)
        Finally
            e5.ComboBoxNacinProracunaZapremina.SelectedIndex = 0
        End Try
    End Sub

    ''' <summary>
    ''' The zones' code (VentCode, kept in the project) read back as FormE5's Read button reads it gives the
    ''' zones as they were: a zone named with a comma, and a picture picked for it through the grid's "..."
    ''' cell and its file dialog (answered as it opens; a message box would be closed and fail the case).
    ''' </summary>
    <Fact>
    Public Sub EnergyVentilacijaKodZonaSeCitaNazad()
        MaliObjekat()
        Dim e5 = Forms.FormE5
        Dim g = e5.DataGridViewVentilacioniGubici
        Dim slika As String = IO.Path.Combine(IO.Path.GetTempPath(), "zona1.png")
        IO.File.WriteAllBytes(slika, New Byte() {0})
        Dim prazno = Sub()
                         For r As Integer = 0 To e5.VentBrojZona - 1
                             g("ColZona", r).Value = "" : g("ColImageFile", r).Value = "" : g("ColPovrsina", r).Value = 0D
                             g("ColZapremina", r).Value = 0D : g("ColBrojIzmena", r).Value = 0D : g("ColTi", r).Value = 20D
                         Next
                     End Sub
        prazno()
        g("ColZona", 0).Value = "Stan 1, prizemlje"
        g("ColPovrsina", 0).Value = 120D : g("ColZapremina", 0).Value = 300D : g("ColBrojIzmena", 0).Value = 0.5D
        g("ColPovrsina", 1).Value = 40D : g("ColZapremina", 1).Value = 100D : g("ColBrojIzmena", 1).Value = 1D : g("ColTi", 1).Value = 22D
        Try
            Assert.Null(ChooseFile(slika, Sub()
                                              g.CurrentCell = g("ColTriTacke", 0)                ' the "..." cell of zone 1
                                              Assert.EndsWith("zona1.png", CStr(g("ColImageFile", 0).Value))
                                              Dim kod As String = e5.VentCode
                                              prazno()
                                              e5.SubReadVentCode(kod)
                                              e5.SubHvZona()
                                          End Sub))
        Finally
            IO.File.Delete(slika)
        End Try
        Assert.Equal("Stan 1, prizemlje", g("ColZona", 0).Value)
        Assert.Equal(slika, CStr(g("ColImageFile", 0).Value))
        Assert.Equal({300D, 0.5D, 100D, 22D}, {CDec(g("ColZapremina", 0).Value), CDec(g("ColBrojIzmena", 0).Value), CDec(g("ColZapremina", 1).Value), CDec(g("ColTi", 1).Value)})
        Assert.Equal(82.5D, e5.SumaKoeficijenataVentilacionihGubitaka)
        prazno()
    End Sub

    <Fact>
    Public Sub EnergySolarniDobici()
        MaliObjekat()
        Dim sol = Forms.FormSuncevoZracenjeOpste
        Dim l1f = Forms.FormL1
        E3.FactorShade = 0.8D
        E3.FactorNeupravno = 0.9D
        E3.FactorZastite = 1D
        For m As Integer = 1 To 12
            sol.SuncevoZracenjeJug(m) = 0
            l1f.GrejanjePoMesecimaMatrix(m) = 0
        Next
        sol.SuncevoZracenjeJug(1) = 50D : l1f.GrejanjePoMesecimaMatrix(1) = 1D
        sol.SuncevoZracenjeJug(2) = 100D : l1f.GrejanjePoMesecimaMatrix(2) = 0.5D
        E3.UseEnergijaOdSolarnihDobitaka = True
        E3.Rezerva1DecimalMatrix(1, 4) = 0
        ' South window: 20 · g 0.6 · (1 - 0.3) · 0.8 · 0.9 · 1 = 6.048 per unit of radiation.
        ' Jan 6.048 · 50 = 302.4 · 1, Feb 604.8 · 0.5: Qsol = 604.8 kWh.
        Dim cb = Forms.FormE5.CheckBoxUseSolarniDobiciStaklo
        cb.Checked = False
        cb.Checked = True
        Assert.Equal(604.8D, Forms.FormE5.EnergijaOdSolarnihDobitaka)
        Assert.Equal(302.4D, Forms.FormE5.SumaSol(1))
        Assert.Equal(302.4D, Forms.FormE5.SumaSol(2))
        ' The monthly balance takes them times η.gn 0.97: 293.33.
        Assert.Equal("293.33", Forms.FormE5.DataGridDD(1, Forms.FormE5.DDredDobiciSolarni).Value)
        cb.Checked = False
        Assert.Equal(0D, Forms.FormE5.EnergijaOdSolarnihDobitaka)
    End Sub

    <Fact>
    Public Sub EnergyInterniDobici()
        MaliObjekat()
        Dim e5 = Forms.FormE5
        Dim g = e5.DataGridViewInterniDobici
        ' Entered: 2 W/m² for 10 h a day, 30 kWh/m² a year of appliances.
        g("ColumnInput", 6).Value = 30D
        g("ColumnUseInput", 6).Value = True
        DobiciOdLjudi(2D, 10D)
        Assert.Equal(700D, e5.EnergijaOdLjudskihDobitaka)          ' 2 · 200 / 1000 · 10 · 175
        Assert.Equal(Math.Round(6000D * 175D / 365D, 4), Math.Round(e5.EnergijaOdElektricnihUredjaja, 4))
        ' With the entries switched off the defaults of the building type apply.
        g("ColumnUseInput", 4).Value = False
        g("ColumnUseInput", 5).Value = False
        g("ColumnUseInput", 6).Value = False
        e5.SubGridDobiciInput()
        e5.SubCalcDobiciLjudiOprema()
        Assert.Equal(e5.DobiciOdavanjeToploteLjudiPoJediniciPovrsine * 0.2D * e5.DobiciPrisutnostTokomDana * 175D, e5.EnergijaOdLjudskihDobitaka)
        Assert.Equal(e5.DobiciPrisutnostTokomDana, e5.PrisutnostReferentno)
        Assert.Equal(CDec(e5.DobiciGodisnjaPotrosnjaElEnegrijePoJediniciPovrsine), e5.DobiciOdElEnegrijePoJediniciPovrsineReferentno)
        ' The purpose chosen in FormL1 brings its defaults: an office building 4 W/m² for 6 h, 20 kWh/m².
        Dim l1 = Forms.FormL1
        Try
            l1.ComboBoxNamenaZgrade.SelectedIndex = 1
            l1.ComboBoxNamenaZgradeZaEnergetskiRazred.SelectedIndex = 0
            Assert.Equal(840D, e5.EnergijaOdLjudskihDobitaka)      ' 4 · 200 / 1000 · 6 · 175
            Assert.Equal(Math.Round(4000D * 175D / 365D, 4), Math.Round(e5.EnergijaOdElektricnihUredjaja, 4))
            Assert.Equal(JezikNamespace.ModuleJezik.PrisutnostTokomDana(Forms.FormIntro.Jezik), g("ColumnNaziv", 5).Value)
            Assert.Equal(6D, g("ColumnVrednost", 5).Value)
            ' The last purpose (type 10, other buildings that use energy) has its hot water per m² as well.
            l1.ComboBoxNamenaZgradeZaEnergetskiRazred.SelectedIndex = 7
            Assert.Equal(10D, g("ColumnVrednost", 9).Value)
        Finally
            l1.ComboBoxNamenaZgrade.SelectedIndex = 0
            l1.ComboBoxNamenaZgradeZaEnergetskiRazred.SelectedIndex = 0
        End Try
        Assert.Equal(1.2D, e5.DobiciOdavanjeToploteLjudiPoJediniciPovrsine)
    End Sub

    <Fact>
    Public Sub EnergyToplaVodaNdSysFin()
        MaliObjekat()
        Dim e5 = Forms.FormE5
        ToplaVoda()
        Assert.Equal(3248D, e5.QwNd)
        Assert.Equal(324.8D, e5.QwSys)
        Assert.Equal(3572.8D, e5.QwFin)
        Assert.Equal(0.9D, e5.EtaW)
        Assert.Equal(16.24D, e5.QwPrim1)                           ' 3248 / 200
        ' Saved, changed (50 m³, 55 - 10 °C, 5 %) and opened: the project's inputs, not the change, count.
        Dim stv = Forms.MDIParent1.PodaciNew.PodaciSTV1
        SystemsTests.SaveChangeOpen(Sub()
                                        stv.PropGodisnjaPotrosnjaVode = 50D
                                        stv.PropTemperaturaVodeUrezervoaru = 55D
                                        stv.PropTemperaturaVodeIzVodovoda = 10D
                                        stv.PropGubiciSistemaSTVprocenata = 5D
                                    End Sub)
        Assert.Equal(100D, stv.PropGodisnjaPotrosnjaVode)
        Assert.Equal(3248D, e5.QwNd)
        Assert.Equal(324.8D, e5.QwSys)
        Assert.Equal(0.9D, e5.EtaW)
        ' A negative loss share is ignored.
        Forms.MDIParent1.PodaciNew.PodaciSTV1.PropGubiciSistemaSTVprocenata = -1D
        Assert.Equal(10D, e5.GubiciSistemaZaSTVprocenata)
        ' By the table: 15 kWh/m² entered in the gains grid times the heated area = 3000, losses 300.
        Dim g = e5.DataGridViewInterniDobici
        g("ColumnInput", 9).Value = 15D
        g("ColumnUseInput", 9).Value = True
        e5.SubGridDobiciInput()
        Try
            Forms.MDIParent1.PodaciNew.PodaciSTV1.PropNacinProracuna = ClassSTV1.NacinProracuna.type2
            Assert.Equal(3000D, e5.QwNd)
            Assert.Equal(3300D, e5.QwFin)
        Finally
            g("ColumnUseInput", 9).Value = False
            Forms.MDIParent1.PodaciNew.PodaciSTV1.PropNacinProracuna = ClassSTV1.NacinProracuna.type1
        End Try
    End Sub

    <Fact>
    Public Sub EnergyMesecniBilansDD()
        MesecniBilans()
        Dim e5 = Forms.FormE5
        Dim dd = e5.DataGridDD
        Assert.Equal("988.80", dd(1, e5.DDredGubiciTransmisioni).Value)
        Assert.Equal("712.80", dd(1, e5.DDredGubiciVentilacioni).Value)
        Assert.Equal("1701.60", dd(1, e5.DDredGubiciUkupni).Value)
        Assert.Equal("120.28", dd(1, e5.DDredDobiciOdLjudi).Value)
        Assert.Equal("1581.32", dd(1, e5.DDredPotrebnaEnergija).Value)
        Assert.Equal("316.76", dd(2, e5.DDredPotrebnaEnergija).Value)
        Assert.Equal("-19.40", dd(3, e5.DDredPotrebnaEnergija).Value)
        Assert.Equal(1878.68D, e5.DDenergijaPotrebnaZaGrejanje)
        Assert.Equal(1878.68D, e5.QhNd)
        Assert.Equal("Qh,an = 9.39 kWh/m²a", Forms.MDIParent1.QhndToolStripMenuItem.Text)
        Assert.Equal(1581.32D, Forms.FormE2.Qh(1))               ' FormE2's monthly chart data
        ' Gains above the losses of a month may be cut off: March then counts 0.
        e5.CheckBoxIskljuciNegativneVrednosti.Checked = True
        Try
            Assert.Equal("0.00", dd(3, e5.DDredPotrebnaEnergija).Value)
            Assert.Equal(1898.08D, e5.DDenergijaPotrebnaZaGrejanje)
            Assert.True(E3.Rezerva1BooleanMatrix(4, 13))
        Finally
            e5.CheckBoxIskljuciNegativneVrednosti.Checked = False
        End Try
    End Sub

    ''' <summary>Copying the DD table with no cell selected copies nothing and throws nothing.</summary>
    <Fact>
    Public Sub EnergyMesecniBilansDDKopijaBezIzbora()
        MesecniBilans()
        Dim e5 = Forms.FormE5
        e5.TabControl1.SelectedTab = e5.TabPageHD
        e5.DataGridDD.ClearSelection()
        e5.ButtonCopyToClipboard1.PerformClick()
        Assert.Empty(e5.DataGridDD.SelectedCells)
    End Sub

    ''' <summary>
    ''' The correction y · et · eb (0.6 · 0.9 · 1 = 0.54), when switched on, scales the monthly losses: Jan
    ''' Qt 988.8 · 0.54 = 533.95, Qnd 1701.6 · 0.54 - 120.28 = 798.58, Feb 425.4 · 0.54 - 108.64 = 121.08,
    ''' Mar -19.4: ΣQnd = 900.26 kWh.
    ''' </summary>
    <Fact>
    Public Sub EnergyMesecniBilansSaKorekcijom()
        MesecniBilans()
        Dim e5 = Forms.FormE5
        Dim dd = e5.DataGridDD
        e5.TextBoxDD_y.Text = "0.6" : e5.TextBoxDD_et.Text = "0.9" : e5.TextBoxDD_eb.Text = "1"
        e5.CheckBoxUseKorekciju.Checked = True
        Try
            Assert.Equal("533.95", dd(1, e5.DDredGubiciTransmisioni).Value)
            Assert.Equal("384.91", dd(1, e5.DDredGubiciVentilacioni).Value)
            Assert.Equal("798.58", dd(1, e5.DDredPotrebnaEnergija).Value)
            Assert.Equal(900.26D, e5.DDenergijaPotrebnaZaGrejanje)
        Finally
            e5.CheckBoxUseKorekciju.Checked = False
        End Try
    End Sub

    <Fact>
    Public Sub EnergyGrejanjeQhSysFin()
        MesecniBilans()
        Dim e5 = Forms.FormE5
        Grejanje08()
        ' Qh,sys = 1878.68 · 0.2 / 0.8 = 469.67, Qh,fin = 2348.35.
        Assert.Equal(0.8D, e5.EtaH)
        Assert.Equal(469.67D, e5.QhSys)
        Assert.Equal(2348.35D, e5.QhFin)
        ' A new Qh,nd carries through to the system losses: without February's degree-days
        ' February gives -108.64, so ΣQnd = 1581.32 - 108.64 - 19.4 = 1453.28, Qh,sys 363.32.
        e5.DataGridDD(2, 1).Value = 0D
        ModuleFunkcije.SubCalcEnergijaAll()
        Assert.Equal(1453.28D, e5.QhNd)
        Assert.Equal(363.32D, e5.QhSys)
        Assert.Equal(1816.6D, e5.QhFin)
        ' η = 1 has no losses.
        e5.TextBoxEtaKotla.Text = "1"
        Assert.Equal(0D, e5.QhSys)
        Assert.Equal(e5.QhNd, e5.QhFin)
    End Sub

    <Fact>
    Public Sub EnergyPrimarnaEnergijaICO2()
        MesecniBilans()
        Grejanje08()
        ToplaVoda()
        Dim e5 = Forms.FormE5
        SetIndex(e5.ComboBoxEnergent, 2)
        e5.ComboBoxEnergent.SelectedIndex = 1                      ' gas 1.1 / 0.20
        SetIndex(e5.ComboBoxEnergentSTV, 2)
        e5.ComboBoxEnergentSTV.SelectedIndex = 4                   ' electricity 2.5 / 0.53
        Assert.Equal(2583.185D, e5.QhPrimarna)                     ' 2348.35 · 1.1
        Assert.Equal(516.637D, e5.CO2h)
        Assert.Equal(8932D, e5.QwPrimarna)                         ' 3572.8 · 2.5
        Assert.Equal(4733.96D, e5.CO2w)
        Assert.Equal(5126.68D, e5.EnergyNd)                        ' 1878.68 + 3248
        Assert.Equal(794.47D, e5.EnergySys)                        ' 469.67 + 324.8
        Assert.Equal(5921.15D, e5.EnergyFin)
        Assert.Equal(11515.185D, e5.EnergyPrimar)
        Assert.Equal(5250.597D, e5.EnergyCO2)
        ' "-" keeps the energy source chosen before.
        e5.ComboBoxEnergent.SelectedIndex = e5.ComboBoxEnergent.Items.Count - 1
        Assert.Equal(2, e5.SelEnergent)
        Assert.Equal(2583.185D, e5.QhPrimarna)
    End Sub

    <Fact>
    Public Sub EnergyEnergetskiRazredGraniceIMeniji()
        MesecniBilans()
        Dim e5 = Forms.FormE5
        Dim propisi = Forms.FormIntro.ComboBoxALpropisi
        Dim bili As Integer = propisi.SelectedIndex
        Dim tab As Integer = Forms.FormL1.EnergetskiRazredTabela
        ' The class limits of the Serbian rules (the edition's first entry), group 1.
        propisi.SelectedIndex = 0
        e5.SubLoadEnergetskiRazredData()
        Forms.FormL1.EnergetskiRazredTabela = 1
        Try
            ' Existing buildings: A+ <= 12, A <= 20, B <= 38, ..., F <= 188, G above.
            Dim razred = Function(qh As Decimal, novo As Integer) As String
                             e5.SubCalcEnergetskiRazred(1, novo, qh, 0)
                             Return E3.Rezerva1StringMatrix(14, 1)
                         End Function
            Assert.Equal("A+", razred(0D, 0))
            Assert.Equal("A+", razred(12D, 0))
            Assert.Equal("A", razred(12.01D, 0))
            Assert.Equal("B", razred(38D, 0))
            Assert.Equal("C", razred(38.01D, 0))
            Assert.Equal("F", razred(188D, 0))
            Assert.Equal("G", razred(188.01D, 0))
            Assert.Equal("A+", razred(10D, 1))                     ' new buildings: A+ <= 10
            Assert.Equal("A", razred(10.5D, 1))
            Assert.StartsWith("A", e5.LabelEnergetskiRazred.Text)
            Assert.Equal(e5.LabelEnergetskiRazred.Text, Forms.MDIParent1.RazredToolStripMenuItem.Text)
            ' The balance itself: 1878.68 / 200 = 9.39 kWh/m²a is A+.
            ModuleFunkcije.SubCalcEnergijaAll()
            Assert.Equal("A+", E3.Rezerva1StringMatrix(14, 1))
        Finally
            Forms.FormL1.EnergetskiRazredTabela = tab
            propisi.SelectedIndex = bili
            Array.Clear(e5.QhNoveMatrix, 0, e5.QhNoveMatrix.Length)
            Array.Clear(e5.QhPostojeceMatrix, 0, e5.QhPostojeceMatrix.Length)
            e5.SubLoadEnergetskiRazredData()
        End Try
        ' The menus open the class and the Qh,nd tabs of FormE5.
        Forms.MDIParent1.RazredToolStripMenuItem.PerformClick()
        Assert.Equal(6, e5.TabControl1.SelectedIndex)
        Forms.MDIParent1.QhndToolStripMenuItem.PerformClick()
        Assert.Equal(9, e5.TabControl1.SelectedIndex)
    End Sub

    ''' <summary>
    ''' Clicks a button of FormE2's monthly chart or systems tab. The AL edition the program starts in
    ''' hides those tabs' controls (FormE2.SubVerzija); the button is shown for the click as the other
    ''' editions show it.
    ''' </summary>
    Private Shared Sub Klik(ByVal b As Button)
        Dim bio As Boolean = b.Visible
        b.Visible = True
        Try
            b.PerformClick()
        Finally
            b.Visible = bio
        End Try
    End Sub

    <Fact>
    Public Sub EnergyFormE2MesecniGrafikonDugmad()
        MesecniBilans()
        Dim e2 = Forms.FormE2
        Dim dd = Forms.FormE5.DataGridDD
        e2.TabControl1.SelectedIndex = 3
        ' The grid's tab shows as on the first click, when Mono's grid gets its window and selects its
        ' first cell alone (DataGridView.OnHandleCreated).
        Forms.FormE5.TabControl1.SelectedIndex = 0
        Dim prvoPrikazivanje As EventHandler = Sub()
                                                   dd.ClearSelection()
                                                   dd(0, 0).Selected = True
                                               End Sub
        AddHandler Forms.FormE5.TabControl1.SelectedIndexChanged, prvoPrikazivanje
        Try
            Klik(e2.BtQh1)                               ' January's Qh
        Finally
            RemoveHandler Forms.FormE5.TabControl1.SelectedIndexChanged, prvoPrikazivanje
        End Try
        Assert.Equal(1, dd.SelectedCells.Count)
        Assert.True(dd(1, Forms.FormE5.DDredPotrebnaEnergija).Selected)
        Klik(e2.BtMesec3)                                ' the whole month column
        Assert.True(dd(3, 0).Selected)
        Assert.True(dd(3, Forms.FormE5.DDredPotrebnaEnergija).Selected)
        Assert.Same(Forms.FormE5.TabPageHD, Forms.FormE5.TabControl1.SelectedTab)
        Klik(e2.BtQh2)                                   ' one bar: one cell
        Assert.Equal(1, dd.SelectedCells.Count)
        Assert.True(dd(2, Forms.FormE5.DDredPotrebnaEnergija).Selected)
        Klik(e2.BtQtv12)
        Assert.True(dd(12, Forms.FormE5.DDredGubiciUkupni).Selected)
        Assert.False(dd(2, Forms.FormE5.DDredPotrebnaEnergija).Selected)
        Klik(e2.ButtonQgn)                               ' the row of all gains
        Assert.True(dd.Rows(Forms.FormE5.DDredDobiciUkupni).Selected)
        Assert.False(dd(12, Forms.FormE5.DDredGubiciUkupni).Selected)
    End Sub

    ''' <summary>Paints one of FormE2's type charts into a bitmap as PictureBox1/2 paint it.</summary>
    Private Shared Function Grafikon(ByVal pb As PictureBox, ByVal graf As Integer) As Bitmap
        Dim bmp As New Bitmap(pb.Width, 200)
        Using gr As Graphics = Graphics.FromImage(bmp)
            gr.Clear(Color.White)
            Forms.FormE2.SubDraw7(pb, New PaintEventArgs(gr, New Rectangle(0, 0, bmp.Width, bmp.Height)), False, 1, 0, 0, graf)
        End Using
        Return bmp
    End Function

    <Fact>
    Public Sub EnergyFormE2GrafikoniOmotacaIGubitaka()
        MaliObjekat()
        Dim e2 = Forms.FormE2
        Dim nix As Integer = CInt(e2.PictureBox2.Width / 3.3)
        Dim plavo As Integer = Color.SkyBlue.ToArgb()
        ' Losses per type (40, 30, 15 W/K): bars of nix, 0.75 nix and 0.375 nix from x = 50, rows at y 37, 64, 91.
        Using b = Grafikon(e2.PictureBox2, 6)
            Assert.Equal(plavo, b.GetPixel(50 + CInt(nix * 0.9), 50).ToArgb())
            Assert.Equal(plavo, b.GetPixel(50 + CInt(nix * 0.7), 77).ToArgb())
            Assert.NotEqual(plavo, b.GetPixel(50 + CInt(nix * 0.85), 77).ToArgb())
            Assert.Equal(plavo, b.GetPixel(50 + CInt(nix * 0.33), 104).ToArgb())
            Assert.NotEqual(plavo, b.GetPixel(50 + CInt(nix * 0.45), 104).ToArgb())
        End Using
        ' Envelope areas per type (100, 20, 60 m²): nix, 0.2 nix, 0.6 nix.
        Using b = Grafikon(e2.PictureBox1, 4)
            nix = CInt(e2.PictureBox1.Width / 3.3)
            Assert.Equal(plavo, b.GetPixel(50 + CInt(nix * 0.9), 50).ToArgb())
            Assert.Equal(plavo, b.GetPixel(50 + CInt(nix * 0.15), 77).ToArgb())
            Assert.NotEqual(plavo, b.GetPixel(50 + CInt(nix * 0.3), 77).ToArgb())
            Assert.Equal(plavo, b.GetPixel(50 + CInt(nix * 0.55), 104).ToArgb())
        End Using
        Assert.EndsWith("  180 m²)", e2.Text)
    End Sub

    ''' <summary>FormE2 opened after English was chosen on the intro screen has English captions.</summary>
    <Fact>
    Public Sub EnergyFormE2UzimaIzabraniJezik()
        NewProject()
        Dim jezik = Forms.FormIntro.ComboBoxALJezikPismo
        Try
            Forms.FormE2 = Nothing                       ' not open while the language is chosen
            jezik.SelectedIndex = 1                      ' English
            Forms.FormE2.Show()
            Assert.Equal("Geometry", Forms.FormE2.TabPageGeometrija.Text)
            Assert.Equal("Systems", Forms.FormE2.TabPage5.Text)
        Finally
            jezik.SelectedIndex = 0
        End Try
    End Sub

    <Fact>
    Public Sub EnergyFormE2SistemiOtvarajuSvojTab()
        MaliObjekat()
        Dim e2 = Forms.FormE2
        Dim s = Forms.FormSistemi
        e2.TabControl1.SelectedIndex = 4
        Try
            Klik(e2.ButtonSistemiQw)
            Assert.True(s.Visible)
            Assert.Same(s.TabPageToplaVoda, s.TabControl1.SelectedTab)
            Klik(e2.ButtonSistemiQc)
            Assert.Same(s.TabPageHladjenje, s.TabControl1.SelectedTab)
            Klik(e2.ButtonSistemiQhPrim)
            Assert.Same(s.TabPageGrejanje, s.TabControl1.SelectedTab)
        Finally
            s.Visible = False
        End Try
    End Sub
End Class

Imports EvdaRen.My

''' <summary>
''' View > Sistemi: final and primary energy of each system and the balance, from the program's start.
''' </summary>
Public Class SystemsTests

    Private Shared Function OpenSistemi() As FormSistemi
        NewProject()
        Dim m = Forms.MDIParent1
        If Not m.SistemiToolStripMenuItem.Checked Then m.SistemiToolStripMenuItem.PerformClick()
        Return Forms.FormSistemi
    End Function

    Private Shared Function C(g As DataGridView, col As String, row As Integer) As String
        Return Convert.ToString(g.Item(col, row).Value)
    End Function

    ''' <summary>File > Save to a temporary file, the change, then that file opened (SubOpen after its dialog).</summary>
    Friend Shared Sub SaveChangeOpen(ByVal change As Action)
        Dim m = Forms.MDIParent1
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), "SystemsTests_" & Guid.NewGuid().ToString("N") & ".kt2")
        Dim oldFile As String = m.FileName
        Try
            m.FileName = file
            m.SaveToolStripMenuItem.PerformClick()
            change()
            Using fs As New IO.FileStream(file, IO.FileMode.Open)
                m.PodaciAll = CType(New Runtime.Serialization.Formatters.Binary.BinaryFormatter() With {.Binder = New ProjectFileBinder()}.Deserialize(fs), ClassAll)
            End Using
            m.SubAfterOpen()
        Finally
            m.FileName = oldFile
            IO.File.Delete(file)
        End Try
    End Sub

    <Fact>
    Public Sub SistemiMenuShowsTheFilledWindowAndTogglesIt()
        NewProject()
        Dim m = Forms.MDIParent1
        If m.SistemiToolStripMenuItem.Checked Then m.SistemiToolStripMenuItem.PerformClick()
        m.SistemiToolStripMenuItem.PerformClick()
        Dim s = Forms.FormSistemi
        Dim j = Forms.FormIntro.Jezik
        Assert.True(s.Visible)
        Assert.Equal(JezikNamespace.ModuleJezik.Sistemi(j), s.Text)
        Assert.Equal(JezikNamespace.ModuleJezik.Grejanje(j), s.TabPageGrejanje.Text)
        Assert.Equal(8, s.ComboBoxEnergent.Items.Count)
        Assert.Equal(8, s.ComboBoxSTVenergent.Items.Count)
        Assert.Equal(2, s.ComboBoxNacinProracunaZapremina.Items.Count)
        Assert.Equal(31, s.ComboBoxOsvetljenjeNamena.Items.Count)
        Assert.Equal(4, s.DataGridViewGrejanje.RowCount)
        Assert.Equal("Σ", C(s.DataGridViewGrejanje, "ColumnNum", 3))
        Assert.Equal(s.ZonesMaxDef + 1, s.DataGridViewOsvetljenje.RowCount)
        Assert.Equal("Qh.an", C(s.DataGridViewBilans, "ColumnOznaka", s.BilansRowGrejanje))
        Assert.Equal("-", C(s.DataGridViewBilans, "ColumnZnak", s.BilansRowPovratna))
        Assert.Equal("Q", C(s.DataGridViewBilans, "ColumnOznaka", s.BilansRowSuma))
        m.SistemiToolStripMenuItem.PerformClick()
        Assert.False(s.Visible)
        m.SistemiToolStripMenuItem.PerformClick()
        Assert.True(s.Visible)
    End Sub

    ''' <summary>10,000 kWh: 60 % gas at η 0.8, 40 % electricity at η 1 (old factors 1.1 and 2.5).</summary>
    <Fact>
    Public Sub HeatingEfficiencyChainGivesFinalPrimaryAndTheBalanceRow()
        Dim s = OpenSistemi()
        s.TabControl1.SelectedTab = s.TabPageGrejanje
        s.SumaQhNd = 10000D
        Dim fuel = {2, 5, 0}
        For r = 0 To 2
            s.GridGrejanjeSelRow = r
            s.SubGrejanjeFindSelected()
            s.ComboBoxEnergent.SelectedIndex = fuel(r)
        Next
        s.TrackBarGrejanje3.Value = 0 : s.SubEnergent3()
        s.TrackBarGrejanje1.Value = 60 : s.SubEnergent1()
        Dim g = s.DataGridViewGrejanje
        g.Item("ColumnEta", 0).Value = "0.8"
        g.Item("ColumnEta", 1).Value = "1"
        s.SubUdeo() : s.SubCalculateDataGridViewGrejanje()

        Assert.Equal("40", C(g, "ColumnProc", 1))
        Assert.Equal("6000.00", C(g, "ColumnQhNd", 0))
        Assert.Equal("1500.00", C(g, "ColumnQhSys", 0))
        Assert.Equal("7500.00", C(g, "ColumnQh", 0))
        Assert.Equal("8250.00", C(g, "ColumnQhPrim", 0))
        Assert.Equal("4000.00", C(g, "ColumnQh", 1))
        Assert.Equal("10000.00", C(g, "ColumnQhPrim", 1))
        Assert.Equal("11500.00", C(g, "ColumnQh", 3))
        Assert.Equal("18250.00", C(g, "ColumnQhPrim", 3))
        Assert.Equal("6950.00", C(g, "ColumnEmisijaCO2", 3))
        Assert.Equal("11500.00", C(s.DataGridViewBilans, "ColumnAutoSum", s.BilansRowGrejanje))
        Assert.Equal("18250.00", C(s.DataGridViewBilans, "ColumnAutoPrim", s.BilansRowGrejanje))

        ' No efficiency entered: no losses, no division.
        g.Item("ColumnEta", 0).Value = Nothing
        s.SubUdeo() : s.SubCalculateDataGridViewGrejanje()
        Assert.Equal("0.00", C(g, "ColumnQhSys", 0))
        Assert.Equal("10000.00", C(g, "ColumnQh", 3))
    End Sub

    ''' <summary>Qtr = Htr·|θc − θe|·t/1000 = 200·6·100/1000 = 120; Qint = 2·1000/1000 = 2; Qgn = 50 + 120 + 2.</summary>
    <Fact>
    Public Sub CoolingGainsAddSolarTransmissionAndInternal()
        Dim s = OpenSistemi()
        s.TabControl1.SelectedTab = s.TabPageHladjenje
        s.RadioButtonHladjenjeQtr.Checked = True
        s.TextBoxHladjenjeQsol.Text = "50"
        s.TextBoxHladjenjeFv.Text = "0"
        s.TextBoxHladjenjeFm.Text = "0"
        s.TextBoxHladjenjeFl.Text = "2"
        s.TextBoxHladjenjeTl.Text = "1000"
        s.TextBoxHladjenjeHtr.Text = "200"
        s.TextBoxHladjenjeTetaC.Text = "26"
        s.TextBoxHladjenjeTetaE.Text = "32"
        s.TextBoxHladjenjet.Text = "100"
        Assert.Equal("120.00", s.TextBoxHladjenjeQtr.Text)
        Assert.Equal("172.00", s.TextBoxHladjenjeQgn.Text)
        Assert.Equal("172.00", C(s.DataGridViewBilans, "ColumnAutoSum", s.BilansRowHladjenje))

        ' Degree-day option: Qtr = 200·100·24/1000 = 480.
        s.TextBoxHladjenjeCDD.Text = "100"
        s.RadioButtonHladjenjeQtr1.Checked = True
        Assert.Equal("480.00", s.TextBoxHladjenjeQtr.Text)
        Assert.Equal("532.00", C(s.DataGridViewBilans, "ColumnAutoSum", s.BilansRowHladjenje))
        s.RadioButtonHladjenjeQtr.Checked = True
    End Sub

    ''' <summary>Hve = 0.33·300 = 99 W/K; Qnd = 99·20·4000 Wh = 7920 kWh; η 0.8 gives 9900; electricity 2.5 gives 24750.</summary>
    <Fact>
    Public Sub VentilationEnergyFromAirFlowTemperaturesAndHours()
        Dim s = OpenSistemi()
        s.TabControl1.SelectedTab = s.TabPageVetrenje
        s.GridVentilacijaSelRow = 0
        s.ComboBoxVentEnergent.SelectedIndex = 5
        s.SubVentilacijaEnergentOK()
        Dim v = Forms.MDIParent1.PodaciNew.PodaciSistemiVentilacija
        v.PropProtokVazduha = 300D
        v.PropProjektnaTemperaturaDovodnogVazduha = 20D
        v.PropProjektnaSpoljnaTemperatura = 0D
        v.PropUkupnoVremeRadaVentilacionogSistema = 4000D
        v.PropEta = 0.8D
        Dim g = s.DataGridViewVentilacija
        Assert.Equal("99.00", C(g, "ColumnVentHve", 0))
        Assert.Equal("7920.00", C(g, "ColumnVentQveNd", 0))
        Assert.Equal("9900.00", C(g, "ColumnVentQve", 0))
        Assert.Equal("24750.00", C(g, "ColumnVentQvePrim", 0))
        Assert.Equal("9900.00", C(s.DataGridViewBilans, "ColumnAutoSum", s.BilansRowVentilacija))
        Assert.Equal("24750.00", C(s.DataGridViewBilans, "ColumnAutoPrim", s.BilansRowVentilacija))
        Try
            g.Item("ColumnVentFc", 0).Value = "2,4"                    ' a decimal comma: 9900 · 2.4, not 9900 · 2
            s.SubCalculateDataGridViewVentilacija()
            Assert.Equal("23760.00", C(g, "ColumnVentQvePrim", 0))
        Finally
            s.SubVentilacijaEnergentOK()
        End Try
    End Sub

    ''' <summary>
    ''' Down (or Enter) on the last row of the ventilation, hot-water and lighting tables: the table
    ''' does not move, and neither does the row the form follows.
    ''' </summary>
    <Fact>
    Public Sub DownOnTheLastTableRowStaysOnIt()
        Dim s = OpenSistemi()
        Dim keyUp = Sub(handler As String, grid As DataGridView, key As Keys)
                        GetType(FormSistemi).GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(s, {grid, New KeyEventArgs(key)})
                    End Sub
        s.TabControl1.SelectedTab = s.TabPageVetrenje
        Dim last = s.DataGridViewVentilacija.RowCount - 1
        For Each k In {Keys.Down, Keys.Enter}
            s.GridVentilacijaSelRow = last
            keyUp("DataGridViewVentilacija_KeyUp", s.DataGridViewVentilacija, k)
            Assert.Equal(last, s.GridVentilacijaSelRow)
        Next
        s.TabControl1.SelectedTab = s.TabPageToplaVoda
        last = s.DataGridViewSTV.RowCount - 1
        For Each k In {Keys.Down, Keys.Enter}
            s.GridSTVselRow = last
            keyUp("DataGridViewSTV_KeyUp", s.DataGridViewSTV, k)
            Assert.Equal(last, s.GridSTVselRow)
        Next
        s.TabControl1.SelectedTab = s.TabPageOsvetljenje
        last = s.DataGridViewOsvetljenje.RowCount - 1
        For Each k In {Keys.Down, Keys.Enter}
            s.GridOsvetljenjeSelectedRow = last
            keyUp("DataGridViewOsvetljenje_KeyUp", s.DataGridViewOsvetljenje, k)
            Assert.Equal(last, s.GridOsvetljenjeSelectedRow)
        Next
        s.GridVentilacijaSelRow = 0 : s.GridSTVselRow = 0 : s.GridOsvetljenjeSelectedRow = 0
    End Sub

    ''' <summary>Family houses 35 kWh/m² on 100 m² = 3500; η 0.7 gives 5000; electricity 2.5 gives 12500.</summary>
    <Fact>
    Public Sub HotWaterByAreaFromTheUseTableAndTheFuel()
        Dim s = OpenSistemi()
        s.TabControl1.SelectedTab = s.TabPageToplaVoda
        s.GridSTVselRow = 0
        s.ComboBoxSTVnacinProracuna.SelectedIndex = 1
        s.ComboBoxSTVnamenaProstora.SelectedIndex = 1
        s.ComboBoxSTVenergent.SelectedIndex = 2
        s.SubSTVtransferSelected()
        Dim w = Forms.MDIParent1.PodaciNew.PodaciSistemiSTV
        w.PropPovrsina = 100D
        w.PropEta = 0.7D
        Dim g = s.DataGridViewSTV
        Assert.Equal("3500.00", C(g, "ColumnSTVQwNd", 0))
        Assert.Equal("5000.00", C(g, "ColumnSTVQw", 0))
        Assert.Equal("12500.00", C(g, "ColumnSTVprimarnaEnergija", 0))
        Assert.Equal("5000.00", C(s.DataGridViewBilans, "ColumnAutoSum", s.BilansRowSTV))
        Assert.Equal("12500.00", C(s.DataGridViewBilans, "ColumnAutoPrim", s.BilansRowSTV))
    End Sub

    ''' <summary>Use 10 (11 W/m² allowed, 2250 + 250 h), 10 W/m² installed on 100 m²: 10·2500·100/1000 = 2500 kWh.</summary>
    <Fact>
    Public Sub LightingEnergyFromPowerHoursAndArea()
        Dim s = OpenSistemi()
        s.TabControl1.SelectedTab = s.TabPageOsvetljenje
        Dim g = s.DataGridViewOsvetljenje
        s.GridOsvetljenjeSelectedRow = 0
        s.ComboBoxOsvetljenjeNamena.SelectedIndex = 9
        s.ComboBoxOsvetljenjeFd.SelectedIndex = 0
        s.OsvetljenjeInstalisanaSnaga = 10
        g.Item("ColPovrsina", 0).Value = 100
        g.Item("ColPovrsina", 1).Value = 50
        s.SubTransferSelected()
        Assert.Equal("11", C(g, "ColDozvoljenaSnaga", 0))
        Assert.Equal("2250", C(g, "ColCasovaDanjuGodisnje", 0))
        Assert.Equal("250", C(g, "ColCasovaNocuGodisnje", 0))
        Assert.Equal(2500D, CDec(g.Item("ColumnOsvetljenjePotrebnaEnergija", 0).Value))
        Assert.Equal("2500.00", C(g, "ColumnOsvetljenjeFinalaEnergija", 0))
        Assert.Equal("625.00", C(g, "ColumnOsvetljenjePrimarnaEnergija", 0))
        ' A zone with area but no power or hours gets no energy.
        Assert.Equal("", C(g, "ColumnOsvetljenjePotrebnaEnergija", 1))
        Assert.Equal("2500.00", C(s.DataGridViewBilans, "ColumnAutoSum", s.BilansRowOsvetljenje))
        Assert.Equal("625.00", C(s.DataGridViewBilans, "ColumnAutoPrim", s.BilansRowOsvetljenje))
    End Sub

    ''' <summary>1000 kWh for boilers at η 0.9: losses 100, final 1100, primary 1000·2.5 = 2500.</summary>
    <Fact>
    Public Sub AuxiliaryEnergyFinalAndPrimary()
        Dim s = OpenSistemi()
        s.TabControl1.SelectedTab = s.TabPagePomocna
        Dim a = Forms.MDIParent1.PodaciNew.PodaciSistemiPomocnaEnergija
        a.PropPomocnaEnergijaZaGrejanjeZaKotlove = 1000D
        a.PropPomocnaEnergijaEfikasnostSitema = 0.9D
        Assert.Equal(1000D, a.PropPomocnaEnergija)
        Assert.Equal(100D, a.PropPomocnaEnergijaGubiciSistema)
        Assert.Equal("1100.00", C(s.DataGridViewBilans, "ColumnAutoSum", s.BilansRowPomocna))
        Assert.Equal("2500.00", C(s.DataGridViewBilans, "ColumnAutoPrim", s.BilansRowPomocna))
        ' FormE2's systems tab: its auxiliary-energy bar.
        Forms.FormE2.SubDrawSistemi(Forms.FormE2.PictureBoxSistemi, Nothing)
        Assert.Equal("W.a=1000.00kWh", Forms.FormE2.ButtonSistemiPomocnaEnergija.Text)
    End Sub

    ''' <summary>Mono-Si, free-standing, south, first tilt: April 13.6 kWh/m², 125.56 kWh/m² a year; 10 m² give 1255.6 kWh.</summary>
    <Fact>
    Public Sub PhotovoltaicFirstTiltCountsAprilInFull()
        Dim s = OpenSistemi()
        s.TabControl1.SelectedTab = s.TabPageFotonaponski
        Dim g = s.DataGridViewFotonaponski
        s.GridFotonaponskiSelRow = 0
        s.ComboBoxFotonaponskiTipCelije.SelectedIndex = 0
        s.ComboBoxFotonaponskiNacinUgradnje.SelectedIndex = 0
        s.ComboBoxFotonaponskiOrijentacija.SelectedIndex = 1
        s.ComboBoxFotonaponskiNagib.SelectedIndex = 0
        Try
            g.Item("FotonaponskiColA", 0).Value = 10
            s.SubFotonaponskiTransferSelected()
            Assert.Equal(136D, CDec(g.Item("FotonaponskiColE4", 0).Value))
            Assert.Equal("1255.60", C(g, "ColumnFotonaponskiNd", 0))
        Finally
            g.Item("FotonaponskiColA", 0).Value = 0
            s.SubFotonaponskiTransferSelected()
        End Try
    End Sub

    ''' <summary>
    ''' Save, a change and File > Open: source 1 of heating (gas at η 0.8, 60 %), the cooling and the
    ''' auxiliary energy inputs come back from the file, and with them their results (gas's factor,
    ''' Qint, the auxiliary energy of the balance).
    ''' </summary>
    <Fact>
    Public Sub SystemsEntriesComeBackWhenTheProjectOpens()
        Dim s = OpenSistemi()
        Dim g = s.DataGridViewGrejanje
        Dim a = Forms.MDIParent1.PodaciNew.PodaciSistemiPomocnaEnergija
        Dim unos = Sub(fuel As Integer, eta As String, udeo As Integer, tl As String, kotlovi As Decimal)
                       s.GridGrejanjeSelRow = 0
                       s.ComboBoxEnergent.SelectedIndex = fuel
                       g.Item("ColumnEta", 0).Value = eta
                       s.TrackBarGrejanje3.Value = 0 : s.SubEnergent3()
                       s.TrackBarGrejanje1.Value = udeo : s.SubEnergent1()
                       s.TextBoxHladjenjeTl.Text = tl
                       a.PropPomocnaEnergijaZaGrejanjeZaKotlove = kotlovi
                   End Sub
        Try
            s.TextBoxHladjenjeFl.Text = "2"
            unos(2, "0.8", 60, "1000", 1000D)
            Dim qint = s.TextBoxHladjenjeQint.Text                ' Fl · Tl / 1000 and the rest as they stand
            SaveChangeOpen(Sub() unos(5, "0.5", 30, "3000", 200D))
            Assert.Equal("2", C(g, "ColumnEnergentID", 0))
            Assert.Equal("0.8", C(g, "ColumnEta", 0))
            Assert.Equal(60, s.TrackBarGrejanje1.Value)
            Assert.Equal("60", C(g, "ColumnProc", 0))
            Assert.Equal("1.1", C(g, "ColumnFaktorKonverzije", 0))
            Assert.Equal("1000", s.TextBoxHladjenjeTl.Text)
            Assert.Equal(qint, s.TextBoxHladjenjeQint.Text)
            Assert.Equal(1000D, a.PropPomocnaEnergijaZaGrejanjeZaKotlove)
            Assert.Equal("1000.00", C(s.DataGridViewBilans, "ColumnAutoNd", s.BilansRowPomocna))
        Finally
            s.TextBoxHladjenjeTl.Text = "0"
            s.TextBoxHladjenjeFl.Text = "0"
            a.PropPomocnaEnergijaZaGrejanjeZaKotlove = 0D
        End Try
    End Sub

    ''' <summary>Mono-Si, free-standing, south, third tilt: 91.10 kWh/m² a year; 10 m² give 911 kWh, taken off the total.</summary>
    <Fact>
    Public Sub PhotovoltaicEnergyIsSubtractedInTheBalance()
        Dim s = OpenSistemi()
        s.TabControl1.SelectedTab = s.TabPageFotonaponski
        Dim g = s.DataGridViewFotonaponski
        s.GridFotonaponskiSelRow = 0
        s.ComboBoxFotonaponskiTipCelije.SelectedIndex = 0
        s.ComboBoxFotonaponskiNacinUgradnje.SelectedIndex = 0
        s.ComboBoxFotonaponskiOrijentacija.SelectedIndex = 1
        s.ComboBoxFotonaponskiNagib.SelectedIndex = 2
        g.Item("FotonaponskiColA", 0).Value = 0
        s.SubFotonaponskiTransferSelected()
        Dim before = CDec(C(s.DataGridViewBilans, "ColumnAutoSum", s.BilansRowSuma))
        g.Item("FotonaponskiColA", 0).Value = 10
        s.SubFotonaponskiTransferSelected()
        Assert.Equal(16.9D, CDec(g.Item("FotonaponskiColE1", 0).Value))
        Assert.Equal("911.00", C(g, "ColumnFotonaponskiNd", 0))
        Assert.Equal("2277.50", C(g, "ColumnFotonaponskiPrim", 0))
        Assert.Equal("911.00", C(s.DataGridViewBilans, "ColumnAutoSum", s.BilansRowPovratna))
        Assert.Equal(before - 911D, CDec(C(s.DataGridViewBilans, "ColumnAutoSum", s.BilansRowSuma)))
    End Sub
End Class

''' <summary>
''' View > Staklenik: the monthly gains of a sunspace (simple method, SRPS U.J5.100) and their way into FormE5.
''' Inputs: south glazed wall 10 m², g.e 0.75, Aw 6 m² at g.w 0.6, Ap 8 m² at Up 0.5, α.sp 0.5, Rse 0.04.
''' Φsd = I·0.567·0.75·(0.63·0.6·6 + 0.08) = 0.998487·I; Φsi = 0.284·0.75·(0.8·10·I.S − 0.08·I) = 0.213·(8·I.S − 0.08·I).
''' </summary>
Public Class SystemsSunspaceTests

    Private Shared Function OpenSunspace() As FormStaklenik1
        NewProject()
        Forms.MDIParent1.StaklenikToolStripMenuItem.PerformClick()
        Dim k = Forms.FormStaklenik1
        Dim p = Forms.MDIParent1.PodaciNew.PodaciStaklenik1
        p.PropNacinProracuna = ClassStaklenik1.NacinProracunaID.simple
        p.PropBrојKomada = 1
        p.PropOrijentacija = ClassStaklenik1.OrijentacijaID.S
        p.PropAi_H = 0D : p.PropAi_E = 0D : p.PropAi_W = 0D : p.PropAi_N = 0D
        p.PropAi_S = 10D
        p.PropGe = 0.75D
        p.PropAw = 6D
        p.PropGw = 0.6D
        p.PropAp = 8D
        p.PropUp = 0.5D
        p.PropAlfaSp = 0.5D
        p.PropRse = 0.04D
        Return k
    End Function

    ''' <summary>g.e 0 takes every gain to 0; closing recalculates the project as the user's closing does.</summary>
    Private Shared Sub RemoveSunspace(k As FormStaklenik1)
        Forms.MDIParent1.PodaciNew.PodaciStaklenik1.PropGe = 0D
        k.Close()
    End Sub

    Private Shared Function Rad(k As FormStaklenik1, col As String) As Decimal
        Return CDec(k.DataGridView2.Item(col, 0).Value)
    End Function

    <Fact>
    Public Sub SunspaceMonthlyGainsReachFormE5WhenChosen()
        Dim k = OpenSunspace()
        Try
            Assert.True(k.Visible)
            Assert.Equal(20, k.DataGridView1.RowCount)
            Assert.Same(Forms.MDIParent1.PodaciNew.PodaciStaklenik1, k.PropertyGridStaklenik1.SelectedObject)
            Dim sJan = Rad(k, "ColSolShdd")
            Assert.True(sJan > 0)
            Dim jan = CDec(k.DataGridViewFi.Item("DataGridViewFiDobici", 0).Value)
            Assert.InRange(CDbl(jan), 2.685447 * CDbl(sJan) - 0.01, 2.685447 * CDbl(sJan) + 0.01)
            Dim season As Decimal = 0
            For m = 0 To 11 : season += CDec(k.DataGridViewFi.Item("DataGridViewFiDobici", m).Value) : Next
            Assert.Equal(season, CDec(k.DataGridViewSolarniDobiciNew.Item("Column13", 0).Value))

            Dim e5 = Forms.FormE5
            Dim e3 = Forms.MDIParent1.PodaciAll.PodaciE3
            Assert.Equal(jan, CDec(e5.DataGridViewSolarniDobiciNew.Item("Column1", 12).Value))
            Assert.Equal(season, CDec(e5.DataGridViewSolarniDobiciNew.Item("Column13", 12).Value))
            Assert.Equal(season, e3.SolarniDobiciPrekoStaklenikaZaGrejnuSezonu)

            e5.CheckBoxUseSolarniDobiciStaklenik.Checked = True
            e5.CheckBoxUseSolarniDobiciStaklenik.Checked = False
            Dim qOff = e5.EnergijaOdSolarnihDobitaka
            Dim row11 = Val(e5.DataGridViewSolarniDobiciNew.Item("Column13", 11).Value)
            Assert.Equal(row11, Val(e5.DataGridViewSolarniDobiciNew.Item("Column13", 13).Value))
            e5.CheckBoxUseSolarniDobiciStaklenik.Checked = True
            Assert.Equal(qOff + season, e5.EnergijaOdSolarnihDobitaka)
            Assert.Equal(row11 + CDbl(season), Val(e5.DataGridViewSolarniDobiciNew.Item("Column13", 13).Value), 2)
        Finally
            RemoveSunspace(k)
        End Try
    End Sub

    ''' <summary>Rse typed as text that is no number (a letter) is refused: Rse and the gains stay as they were.</summary>
    <Fact>
    Public Sub RseThatIsNoNumberIsRefused()
        Dim k = OpenSunspace()
        Try
            k.TextBoxRse.Text = "0.04"
            Dim jan = k.DataGridViewFi.Item("DataGridViewFiDobici", 0).Value
            k.TextBoxRse.Text = "x"
            Assert.Equal(0.04D, k.Rse)
            Assert.Equal(jan, k.DataGridViewFi.Item("DataGridViewFiDobici", 0).Value)
        Finally
            k.TextBoxRse.Text = "0.04"
            RemoveSunspace(k)
        End Try
    End Sub

    <Fact>
    Public Sub OrientationPicksItsRadiationColumn()
        Dim k = OpenSunspace()
        Dim p = Forms.MDIParent1.PodaciNew.PodaciStaklenik1
        Try
            Assert.Equal(2, k.OrijentacijaIndex)
            Assert.Equal(7, k.OrijentacijaColumn)
            Assert.Equal(Rad(k, "ColSolShdd"), k.Ipm(1))
            Assert.Equal(CDec(k.DataGridViewSolarDataForYear.Item("ColumnSolarDataForYearSolS", 0).Value), k.IpmYear(1))

            p.PropOrijentacija = ClassStaklenik1.OrijentacijaID.N
            Assert.Equal(0, k.OrijentacijaIndex)
            Assert.Equal(9, k.OrijentacijaColumn)
            Dim n = Rad(k, "ColSolNhdd")
            Dim s = Rad(k, "ColSolShdd")
            Assert.Equal(n, k.Ipm(1))
            Dim jan = CDec(k.DataGridViewFi.Item("DataGridViewFiDobici", 0).Value)
            Dim expected = 0.998487 * CDbl(n) + 0.213 * (8 * CDbl(s) - 0.08 * CDbl(n))
            Assert.InRange(CDbl(jan), expected - 0.01, expected + 0.01)

            p.PropOrijentacija = ClassStaklenik1.OrijentacijaID.E
            Assert.Equal(6, k.OrijentacijaColumn)
            Assert.Equal(Rad(k, "ColSolEhdd"), k.Ipm(1))
            Assert.Equal(CDec(k.DataGridViewSolarDataForYear.Item("ColumnSolarDataForYearSolE", 0).Value), k.IpmYear(1))
        Finally
            p.PropOrijentacija = ClassStaklenik1.OrijentacijaID.S
            RemoveSunspace(k)
        End Try
    End Sub
End Class

''' <summary>
''' The calculators and side windows of issue 11: Fx, α, window Uw, Fs with the shading factor, the
''' CG zone description (g.tot), FormTi, FormOpstiPodaciCG, the licence-bound menus, Albania Gv, FormG2.
''' </summary>
Public Class SystemsCalculatorTests

    ''' <summary>Te −12, Ti 20, Tlokal 5: Fx = 17/32 = 0.53; double glazing gives Fu 0.7.</summary>
    <Fact>
    Public Sub FxCalculatorWritesFxToTheSelectedElement()
        NewProject()
        Dim e3 = Forms.MDIParent1.PodaciAll.PodaciE3
        Dim t = e3.TipKonstrukcije, r = e3.SelRow
        Dim oldFx = e3.FxMatrix(t, r), oldTi = e3.TiMatrix(t, r)
        Try
            Forms.MDIParent1.FxToolStripMenuItem.PerformClick()
            Dim x = Forms.FormFx
            Assert.True(x.Visible)
            x.TextBoxTe.Text = "-12"
            x.TextBoxTi.Text = "20"
            x.TextBoxTlokal.Text = "5"
            Assert.Equal("Fx = 0.53", x.LabelFx.Text)
            Assert.Equal("dT = 32 C", x.LabelDeltaT.Text)
            ' Ti = Te: Fx is kept, nothing is divided by zero.
            x.TextBoxTi.Text = "-12"
            Assert.Equal("Fx = 0.53", x.LabelFx.Text)
            x.TextBoxTi.Text = "20"
            x.ButtonOK.PerformClick()
            Assert.Equal(0.53D, e3.FxMatrix(t, r))
            Assert.Equal(5D, e3.TiMatrix(t, r))

            ' A new outdoor temperature after Tlokal: Fx = (5 + 10) / (20 + 10) = 0.50.
            Forms.MDIParent1.FxToolStripMenuItem.PerformClick()
            x = Forms.FormFx
            x.TextBoxTe.Text = "-12"
            x.TextBoxTi.Text = "20"
            x.TextBoxTlokal.Text = "5"
            x.TextBoxTe.Text = "-10"
            Assert.Equal("Fx = 0.50", x.LabelFx.Text)

            Forms.MDIParent1.StaklenikToolStripMenuItem.PerformClick()
            Forms.MDIParent1.FxToolStripMenuItem.PerformClick()
            x = Forms.FormFx
            x.TabControlFx.SelectedTab = x.TabPageStaklenici
            x.ComboBoxStaklenici.SelectedIndex = 1
            Assert.Equal("Fu = 0.7", x.LabelFu.Text)
            x.ButtonOKfu.PerformClick()
            Assert.Equal(0.7D, Forms.MDIParent1.PodaciNew.PodaciStaklenik1.Fu)
            Dim k = Forms.FormStaklenik1
            Assert.Equal("0.7", Convert.ToString(k.DataGridView1.Item("ColumnFu", k.Num - 1).Value))
        Finally
            e3.FxMatrix(t, r) = oldFx
            e3.TiMatrix(t, r) = oldTi
        End Try
    End Sub

    <Fact>
    Public Sub AlfaCalculatorGivesAlfaFromTheChosenSurface()
        NewProject()
        Dim e3 = Forms.MDIParent1.PodaciAll.PodaciE3
        Dim t = e3.TipKonstrukcije, r = e3.SelRow
        Dim old = e3.FaktorAlfaMatrix(t, r)
        Try
            Forms.MDIParent1.AlfaToolStripMenuItem.PerformClick()
            Dim a = Forms.FormAlfa
            Assert.True(a.Visible)
            Assert.Equal(JezikNamespace.ModuleJezik.KrovMetalSjajan(Forms.FormIntro.Jezik), a.TreeView1.Nodes(3).Text)
            a.TreeView1.SelectedNode = a.TreeView1.Nodes(3)
            Assert.Equal(0.2D, a.Alfa)
            Assert.Equal("α = 0.2", a.LabelAlfa.Text)
            a.ButtonOK.PerformClick()
            Assert.Equal(0.2D, e3.FaktorAlfaMatrix(t, r))
        Finally
            e3.FaktorAlfaMatrix(t, r) = old
        End Try
    End Sub

    ''' <summary>
    ''' Type 1, 120 × 140 cm, frame 10 cm: A 1.68, frame 0.48, glass 1.2, glass edge 4.4 m;
    ''' Uw = (1.4·0.48 + 1.1·1.2 + 0.06·4.4) / 1.68 = 1.343.
    ''' </summary>
    <Fact>
    Public Sub ProzorGivesUwFromFrameGlassAndEdge()
        NewProject()
        Forms.MDIParent1.ProzorToolStripMenuItem.PerformClick()
        Dim w = Forms.FormProzori
        Assert.True(w.Visible)
        Assert.Equal(4, w.ComboBoxTipProzora.Items.Count)
        Dim g = w.DataGridView1
        w.SelectedRow = 1
        g.Item("ColumnSirinaProzora", 0).Value = "120"
        g.Item("ColumnVisinaProzora", 0).Value = "140"
        g.Item("ColumnSirinaRama", 0).Value = "10"
        g.Item("ColumnUf", 0).Value = "1.4"
        g.Item("ColumnUg", 0).Value = "1.1"
        g.Item("ColumnPsi", 0).Value = "0.06"
        w.ComboBoxTipProzora.SelectedIndex = 2
        w.ComboBoxTipProzora.SelectedIndex = 1
        Assert.Equal("1.680", Convert.ToString(g.Item("ColumnPovrsinaProzora", 0).Value))
        Assert.Equal("0.286", Convert.ToString(g.Item("ColumnFrameFactor", 0).Value))
        Assert.Equal("1.343", Convert.ToString(g.Item("ColumnUw", 0).Value))
        Assert.Equal(w.TextBoxProzoriCode.Text, Forms.MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(6, 1))
        ' The ψ table's two glazing columns: without and with a coating.
        Dim psi = w.DataGridViewPsi.Columns
        Assert.Equal("ψ [W/mK], " & JezikNamespace.ModuleJezik.DvostrukoIvisestrukoStakloSaSlojemZaPoboljsanje(Forms.FormIntro.Jezik), psi("ColumnPsi2").HeaderText)
        Assert.NotEqual(psi("ColumnPsi1").HeaderText, psi("ColumnPsi2").HeaderText)
    End Sub

    ''' <summary>
    ''' The windows' code as SubWriteCode writes it ("!n" and 31 fields, each after "_"): a single record
    ''' fills one row, and a record whose last field holds text is followed by the next record.
    ''' </summary>
    <Fact>
    Public Sub ProzorCodeGivesOneRowPerRecord()
        NewProject()
        Forms.MDIParent1.ProzorToolStripMenuItem.PerformClick()
        Dim w = Forms.FormProzori
        Dim g = w.DataGridView1
        Dim zapis = Function(n As Integer, sirina As String, poslednje As String) As String
                        Dim r As String = "!" & n & "_1_" & sirina & "_140"
                        For k As Integer = 4 To 30 : r &= "_" : Next
                        Return r & "_" & poslednje
                    End Function
        For Each red As Integer In {0, 1}
            g.Item("ColumnSirinaProzora", red).Value = Nothing
        Next
        w.TextBoxProzoriCode.Text = zapis(1, "100", "")
        w.SubReadCode()
        Assert.Equal(100D, CDec(g.Item("ColumnSirinaProzora", 0).Value))
        Assert.Equal("", Convert.ToString(g.Item("ColumnSirinaProzora", 1).Value))

        w.TextBoxProzoriCode.Text = zapis(1, "120", "x") & zapis(2, "90", "")
        w.SubReadCode()
        Assert.Equal(120D, CDec(g.Item("ColumnSirinaProzora", 0).Value))
        Assert.Equal("x", Convert.ToString(g.Item("ColumnPom8", 0).Value))
        Assert.Equal(90D, CDec(g.Item("ColumnSirinaProzora", 1).Value))
    End Sub

    ''' <summary>
    ''' South, overhang 30°, left fin 30°, horizon 10°: Fs = 0.9·0.94·1·0.97 = 0.82; shading device 0.75;
    ''' Ared = 2·0.82·0.75·0.9·0.6 = 0.664.
    ''' </summary>
    <Fact>
    Public Sub FsFromThePositionTableWithTheShadingFactor()
        NewProject()
        Dim e3 = Forms.MDIParent1.PodaciAll.PodaciE3
        Dim old = e3.Rezerva4StringMatrix(e3.TipKonstrukcije, e3.SelRow)
        Try
            ' View > Fs (its handler: the menu item is disabled in the designer).
            Dim p = Forms.FormPosFs
            p.Show()
            p.SubLoadA()
            Dim g = p.DataGridViewPos
            g.Item("ColumnUgaoFo", 2).Value = 30
            g.Item("ColumnUgaoFf", 2).Value = 30
            g.Item("ColumnUgaoFfR", 2).Value = 0
            g.Item("ColumnUgaoFh", 2).Value = 10
            g.Item("ColumnFw", 2).Value = 0.9D
            g.Item("ColumnFc", 2).Value = 0
            g.Item("ColumnAnett", 2).Value = 2
            g.Item("ColumnG", 2).Value = 0.6D
            p.ButtonSouth.PerformClick()
            Dim f = Forms.FormFs
            Assert.True(f.Visible)
            Assert.Equal(19, f.ComboBoxFactorZastite.Items.Count)
            Assert.Equal(1, f.OrijentacijaInteger)
            Assert.Equal(0.82D, f.Fs)
            Assert.Equal(1D, f.Fc)

            f.TabControl1.SelectedTab = f.TabPage4
            f.ButtonFc.PerformClick()
            Dim n = Forms.FormNapraveZaZastituOdSunca
            Assert.Equal("FormFs", n.SourceForm)
            n.RadioButton2.Checked = True
            Assert.Equal("Fc = 0.75", n.LabelFC.Text)
            n.ButtonOK.PerformClick()
            Assert.Equal(0.75D, f.Fc)

            f.ButtonOK.PerformClick()
            Assert.Equal(0.82D, CDec(g.Item("ColumnFs", 2).Value))
            Assert.Equal("0.664", Convert.ToString(g.Item("ColumnAred", 2).Value))
            Assert.Equal(p.FormPosFsCode, e3.Rezerva4StringMatrix(e3.TipKonstrukcije, e3.SelRow))
        Finally
            e3.Rezerva4StringMatrix(e3.TipKonstrukcije, e3.SelRow) = old
        End Try
    End Sub

    ''' <summary>
    ''' The Fs calculator still open, East after South with the same angles (overhang 30°, left fin 30°, horizon
    ''' 10°): Fs = 0.89·0.92·1·0.95 = 0.78 from East's factors, not South's 0.82, and 0.78 is written back.
    ''' </summary>
    <Fact>
    Public Sub FsTakesTheNewOrientationsFactorsForTheSameAngles()
        NewProject()
        Dim e3 = Forms.MDIParent1.PodaciAll.PodaciE3
        Dim old = e3.Rezerva4StringMatrix(e3.TipKonstrukcije, e3.SelRow)
        Try
            Dim p = Forms.FormPosFs
            p.Show()
            p.SubLoadA()
            Dim g = p.DataGridViewPos
            For Each r In {1, 2}
                g.Item("ColumnUgaoFo", r).Value = 30
                g.Item("ColumnUgaoFf", r).Value = 30
                g.Item("ColumnUgaoFfR", r).Value = 0
                g.Item("ColumnUgaoFh", r).Value = 10
            Next
            p.ButtonSouth.PerformClick()
            Dim f = Forms.FormFs
            Assert.Equal(0.82D, f.Fs)
            p.ButtonEast.PerformClick()
            Assert.Equal(2, f.OrijentacijaInteger)
            Assert.Equal({0.89D, 0.92D, 1D, 0.95D, 0.78D}, {f.Fo, f.Ff, f.FfR, f.Fh, f.Fs})
            f.ButtonOK.PerformClick()
            Assert.Equal(0.78D, CDec(g.Item("ColumnFs", 1).Value))
        Finally
            e3.Rezerva4StringMatrix(e3.TipKonstrukcije, e3.SelRow) = old
        End Try
    End Sub

    ''' <summary>The same through the sunspace's Fs button: South, then East with the same angles gives East's 0.78.</summary>
    <Fact>
    Public Sub SunspaceFsTakesTheNewOrientationsFactorsForTheSameAngles()
        NewProject()
        Forms.MDIParent1.StaklenikToolStripMenuItem.PerformClick()
        Dim k = Forms.FormStaklenik1
        Dim p = Forms.MDIParent1.PodaciNew.PodaciStaklenik1
        Dim t = {k.TextBoxUgaoFo, k.TextBoxUgaoFf, k.TextBoxUgaoFfR, k.TextBoxUgaoFh}
        Dim old = t.Select(Function(b) b.Text).ToArray()
        Try
            For i = 0 To 3 : t(i).Text = {"30", "30", "0", "10"}(i) : Next
            p.PropOrijentacija = ClassStaklenik1.OrijentacijaID.S
            k.ButtonFs.PerformClick()
            Assert.Equal(0.82D, Forms.FormFs.Fs)
            p.PropOrijentacija = ClassStaklenik1.OrijentacijaID.E
            k.ButtonFs.PerformClick()
            Dim f = Forms.FormFs
            Assert.Equal({0.89D, 0.92D, 1D, 0.95D, 0.78D}, {f.Fo, f.Ff, f.FfR, f.Fh, f.Fs})
        Finally
            Forms.FormFs.Close()
            p.PropOrijentacija = ClassStaklenik1.OrijentacijaID.S
            For i = 0 To 3 : t(i).Text = old(i) : Next
        End Try
    End Sub

    ''' <summary>A left click on row red of a grid, raised through the form's own CellMouseClick handler.</summary>
    Private Shared Sub KlikNaRed(forma As Form, handler As String, grid As DataGridView, red As Integer)
        forma.GetType().GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(forma, {grid, New DataGridViewCellMouseEventArgs(0, red, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))})
    End Sub

    ''' <summary>The roof row clicked after the South row opens the calculator on H, not on the South it kept.</summary>
    <Fact>
    Public Sub TheRoofRowAfterSouthOpensTheCalculatorOnH()
        NewProject()
        Dim p = Forms.FormPosFs
        Try
            p.Show()
            p.SubLoadA()
            For Each red In {2, 0}
                KlikNaRed(p, "DataGridViewPos_CellMouseClick", p.DataGridViewPos, red)
            Next
            Assert.Equal("H", Forms.FormFs.TextBoxOrientation.Text)
        Finally
            Forms.FormFs.Close()
        End Try
    End Sub

    ''' <summary>
    ''' A key released in the Fs table recomputes the row of the current cell, with an Fc of 0 taken as 1
    ''' as for g: 2 · (1 − 0.2) · 0.8 · 1 · 0.9 · 0.6 = 0.691. FormFs's row stays the one chosen before.
    ''' </summary>
    <Fact>
    Public Sub AKeyInThePositionTableRecomputesTheEditedRow()
        NewProject()
        Dim e3 = Forms.MDIParent1.PodaciAll.PodaciE3
        Dim old = e3.Rezerva4StringMatrix(e3.TipKonstrukcije, e3.SelRow)
        Dim p = Forms.FormPosFs
        Try
            p.Show()
            p.SubLoadA()
            Dim g = p.DataGridViewPos
            g.Item("ColumnAosuncano", 2).Value = 2
            g.Item("ColumnFrameFactor", 2).Value = 0.2D
            g.Item("ColumnFs", 2).Value = 0.8D
            g.Item("ColumnFc", 2).Value = 0
            g.Item("ColumnFw", 2).Value = 0.9D
            g.Item("ColumnG", 2).Value = 0.6D
            p.SelectedRow = 4
            g.CurrentCell = g.Item("ColumnFc", 2)
            GetType(FormPosFs).GetMethod("DataGridViewPos_KeyUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(p, {g, New KeyEventArgs(Keys.Enter)})
            Assert.Equal("0.691", Convert.ToString(g.Item("ColumnAred", 2).Value))
            Assert.Equal(4, p.SelectedRow)
            Assert.Equal(p.FormPosFsCode, e3.Rezerva4StringMatrix(e3.TipKonstrukcije, e3.SelRow))
        Finally
            e3.Rezerva4StringMatrix(e3.TipKonstrukcije, e3.SelRow) = old
        End Try
    End Sub

    ''' <summary>
    ''' Tehnicki opis zone CG, g.tot = fw·fc·g: (0.9·0.8·0.6 = 0.432 on 2 m², 0.9·0.5·0.6 = 0.27 on 3 m²),
    ''' area average 0.335; fc 0.8 comes from the shading-device form.
    ''' </summary>
    <Fact>
    Public Sub ZoneDescriptionCGTakesTheShadingFactorIntoGtot()
        NewProject()
        Forms.MDIParent1.EnergijaCGToolStripMenuItem.PerformClick()
        Dim c = Forms.FormInputCG
        Assert.True(c.Visible)
        c.TabControlInputCG.SelectedTab = c.TabPageZahtjeviZaZastituOdSunca
        Dim g = c.DataGridViewGtotCG
        Dim rows = {New String() {"0.9", "1", "0.6", "2"}, New String() {"0.9", "0.5", "0.6", "3"}, New String() {Nothing, Nothing, Nothing, Nothing}}
        For r = 0 To 2
            g.Item("ColumnFw", r).Value = rows(r)(0)
            g.Item("ColumnFc", r).Value = rows(r)(1)
            g.Item("ColumnG", r).Value = rows(r)(2)
            g.Item("ColumnA", r).Value = rows(r)(3)
        Next
        g.CurrentCell = g.Item("ColumnFc", 0)
        c.ButtonFc.PerformClick()
        Dim n = Forms.FormNapraveZaZastituOdSunca
        Assert.Equal("FormInputCG", n.SourceForm)
        n.RadioButton3.Checked = True
        n.ButtonOK.PerformClick()
        Assert.Equal("0.8", Convert.ToString(g.Item("ColumnFc", 0).Value))
        Assert.Equal("0.43", Convert.ToString(g.Item("ColumnGtot", 0).Value))
        Assert.Equal("0.27", Convert.ToString(g.Item("ColumnGtot", 1).Value))
        Assert.Equal(0.335D, c.GtotProsekCGvalue)
        Assert.Equal(c.TextBoxGtotCGcode.Text, Forms.MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 25))
    End Sub

    ''' <summary>
    ''' Importing the windows into g.tot after a longer table leaves none of its rows in the average: one
    ''' window, fw 0.9 · fc 0.5 · g 0.6 = 0.27 on 2 m², averages 0.27.
    ''' </summary>
    <Fact>
    Public Sub ZoneDescriptionCGImportsTheWindowsIntoGtot()
        NewProject()
        Dim e3 = Forms.MDIParent1.PodaciAll.PodaciE3
        Dim oldId = {e3.IDMatrix(10, 1), e3.IDMatrix(10, 2)}, oldG = e3.FaktorGMatrix(10, 1), oldA = e3.AMatrix(10, 1)
        Dim oldFw = e3.FactorNeupravno, oldFc = e3.FactorZastite
        Try
            Forms.MDIParent1.EnergijaCGToolStripMenuItem.PerformClick()
            Dim c = Forms.FormInputCG
            c.TabControlInputCG.SelectedTab = c.TabPageZahtjeviZaZastituOdSunca
            Dim g = c.DataGridViewGtotCG
            For r = 0 To 2
                g.Item("ColumnFw", r).Value = "0.9"
                g.Item("ColumnFc", r).Value = "1"
                g.Item("ColumnG", r).Value = "0.8"
                g.Item("ColumnA", r).Value = "3"
            Next
            e3.IDMatrix(10, 1) = "P1" : e3.FaktorGMatrix(10, 1) = 0.6D : e3.AMatrix(10, 1) = 2D
            e3.IDMatrix(10, 2) = ""
            e3.FactorNeupravno = 0.9D : e3.FactorZastite = 0.5D
            c.ButtonImportGtotData.PerformClick()
            Assert.Equal("P1", Convert.ToString(g.Item("ColumnID", 0).Value))
            Assert.Equal("0.27", Convert.ToString(g.Item("ColumnGtot", 0).Value))
            Assert.Equal(0.27D, c.GtotProsekCGvalue)
        Finally
            e3.IDMatrix(10, 1) = oldId(0) : e3.IDMatrix(10, 2) = oldId(1) : e3.FaktorGMatrix(10, 1) = oldG : e3.AMatrix(10, 1) = oldA
            e3.FactorNeupravno = oldFw : e3.FactorZastite = oldFc
        End Try
    End Sub

    ''' <summary>
    ''' Hospitals: Ti 21 °C, 24 h a day, 7 days; (21 − 5) · 180 days = 2880 degree-days. Clicks on the column
    ''' header and on the empty rows below the thirteenth keep that choice; with no row clicked the first
    ''' (family houses: 19 °C, 16 h, 7 days) is sent.
    ''' </summary>
    <Fact>
    Public Sub TiTableSendsTheBuildingTypeToTheProject()
        NewProject()
        Dim l1 = Forms.MDIParent1.PodaciAll.PodaciL1
        Dim oldTi = l1.TProjektnaUnutrasnja, oldTm = l1.TprosecnaGrejnogPerioda, oldD = l1.BrojDanaGrejanja, oldSD = l1.BrojStepenDanaGrejanja
        Dim oldH = Forms.FormL1.ComboBoxBrojSatiGrejanjaDnevno.Text, oldDays = Forms.FormL1.ComboBoxBrojaDanaGrejanjaNedeljno.Text
        Try
            l1.TprosecnaGrejnogPerioda = 5D
            l1.BrojDanaGrejanja = 180
            Dim t = Forms.FormTi
            t.Show()
            Assert.Equal(JezikNamespace.ModuleJezik.Bolnice(Forms.FormIntro.Jezik), Convert.ToString(t.DataGridView1.Item("ColumnNamena", 6).Value))
            For Each red In {6, -1, 13, 14}
                KlikNaRed(t, "DataGridView1_CellMouseClick", t.DataGridView1, red)
            Next
            t.ButtonTransfer.PerformClick()
            Assert.Equal(21.0, l1.TProjektnaUnutrasnja)
            Assert.Equal(2880, l1.BrojStepenDanaGrejanja)
            Assert.Equal("24", Forms.FormL1.ComboBoxBrojSatiGrejanjaDnevno.Text)
            Assert.Equal("7", Forms.FormL1.ComboBoxBrojaDanaGrejanjaNedeljno.Text)

            Forms.FormTi.Show()
            Forms.FormTi.ButtonTransfer.PerformClick()
            Assert.Equal(19.0, l1.TProjektnaUnutrasnja)
            Assert.Equal("16", Forms.FormL1.ComboBoxBrojSatiGrejanjaDnevno.Text)
        Finally
            l1.TProjektnaUnutrasnja = oldTi : l1.TprosecnaGrejnogPerioda = oldTm : l1.BrojDanaGrejanja = oldD : l1.BrojStepenDanaGrejanja = oldSD
            Forms.FormL1.ComboBoxBrojSatiGrejanjaDnevno.Text = oldH
            Forms.FormL1.ComboBoxBrojaDanaGrejanjaNedeljno.Text = oldDays
        End Try
    End Sub

    <Fact>
    Public Sub OpstiPodaciCGAutoValuesComeFromTheProject()
        NewProject()
        Dim e3 = Forms.MDIParent1.PodaciAll.PodaciE3
        Dim e5 = Forms.FormE5
        Dim oldA = e3.AgrejanoKorisno, oldV = e3.ZapreminaGrejanogProstora, oldO = e3.PovrsinaOmotaca, oldF = e5.FaktorOblika
        Try
            e3.AgrejanoKorisno = 120D : e3.ZapreminaGrejanogProstora = 360D : e3.PovrsinaOmotaca = 300.0 : e5.FaktorOblika = 0.8333D
            Dim o = Forms.FormOpstiPodaciCG
            o.Show()
            o.TabControlOpstiPodaciCG.SelectedTab = o.TabPageProperties
            o.ButtonAutoValues.PerformClick()
            Dim g = o.DataGridView1
            Assert.Equal(120D, CDec(g.Item("ColumnPovrsinaKondicioniranogDijelaZgrade", 0).Value))
            Assert.Equal(360D, CDec(g.Item("ColumnZapreminaKondicioniranogDijelaZgrade", 0).Value))
            Assert.Equal(300D, CDec(g.Item("ColumnPovrsinaOmotacaKondicioniranogDijelaZgrade", 0).Value))
            Assert.Equal(0.83D, Forms.MDIParent1.PodaciNew.PodaciOpstiPodaciCG.FaktorOblika)
            Assert.Equal(o.OpstiPodaciCGcode, e3.Rezerva1StringMatrix(13, 2))
            Assert.Contains("360", o.OpstiPodaciCGcode)
        Finally
            e3.AgrejanoKorisno = oldA : e3.ZapreminaGrejanogProstora = oldV : e3.PovrsinaOmotaca = oldO : e5.FaktorOblika = oldF
        End Try
    End Sub

    <Fact>
    Public Sub ZonePosAndGridStayOffUnderTheFreeLicence()
        NewProject()
        Dim m = Forms.MDIParent1
        Assert.Equal(4, Forms.FormIntro.LicencaType)
        Assert.False(m.ZoneToolStripMenuItem.Enabled)
        Assert.False(m.PosToolStripMenuItem.Enabled)
        Assert.False(m.GridToolStripMenuItem.Enabled)
        Assert.False(m.GmapToolStripMenuItem.Enabled)
    End Sub

    ''' <summary>Albania > Gv: (150 + 50) W/K / 500 m³ = 0.400 W/m³K; no volume gives 0.</summary>
    <Fact>
    Public Sub AlbaniaGvIsTheHeatLossPerHeatedVolume()
        NewProject()
        Dim e5 = Forms.FormE5
        Dim e3 = Forms.MDIParent1.PodaciAll.PodaciE3
        Dim oldHt = e5.KoeficijenatTransmisionogGubitkaUkupni, oldHv = e5.KoeficijenatVentilacionogGubitka, oldV = e3.ZapreminaGrejanogProstora
        Try
            Forms.MDIParent1.GvToolStripMenuItem.PerformClick()
            Dim gv = Forms.FormAlbaniaGv
            Assert.True(gv.Visible)
            Assert.Equal(0, e5.ComboBoxNacinProracunaZapremina.SelectedIndex)
            e5.KoeficijenatTransmisionogGubitkaUkupni = 150D
            e5.KoeficijenatVentilacionogGubitka = 50D
            e3.ZapreminaGrejanogProstora = 500D
            gv.SubCalcGv()
            Assert.Equal(0.4D, gv.Gv)
            Assert.EndsWith("Gv = 0.400 W/m³K", gv.RichTextBoxGv.Text)
            e3.ZapreminaGrejanogProstora = 0D
            gv.SubCalcGv()
            Assert.Equal(0D, gv.Gv)
        Finally
            e5.KoeficijenatTransmisionogGubitkaUkupni = oldHt : e5.KoeficijenatVentilacionogGubitka = oldHv : e3.ZapreminaGrejanogProstora = oldV
        End Try
    End Sub

    <Fact>
    Public Sub G2TableShowsTheWindowFigures()
        NewProject()
        Dim d = Forms.MDIParent1.PodaciAll.PodaciG2
        d.PovrsinaProzora(13) = 1.5 : d.UkupnaPovrsinaProzora(13) = 3
        d.ObimProzora(13) = 5 : d.UkupanObimProzora(13) = 10
        d.DuzinaSpojnicaProzora(13) = 4.2 : d.UkupnaDuzinaSpojnicaProzora(13) = 8.4
        d.SubPopulateTable()
        Dim g = Forms.FormG2.DataGridView1
        Assert.True(g.RowCount >= 14)
        Assert.Equal("1.5", Convert.ToString(g.Item("ColumnPovrsinaProzora", 13).Value))
        Assert.Equal("10", Convert.ToString(g.Item("ColumnUkupniObimProzora", 13).Value))
        Assert.Equal("8.4", Convert.ToString(g.Item("ColumnUkupnaDuzinaSpojnicaProzora", 13).Value))
    End Sub
End Class

Imports EvdaRen.My

''' <summary>EN ISO 13788 monthly check of the selected assembly (issue 8), Albanian and Romanian editions.</summary>
Public Class EN13788Tests

    <Fact>
    Public Sub TheMonthlyCheckOpensWithItsTablesInBothEditions()
        NewProject()
        For Each menu As ToolStripMenuItem In {Forms.MDIParent1.DiffussionEN13788ToolStripMenuItem, Forms.MDIParent1.EN13788ToolStripMenuItem1}
            If Forms.FormEN13788.Visible Then Forms.FormEN13788.Close()
            menu.PerformClick()
            Dim f = Forms.FormEN13788
            Assert.True(f.Visible, menu.Name)
            Assert.False(f.OnLoadBoolean)
            Assert.Equal(1, f.Mesec)
            For Each g As DataGridView In {f.DataGridB1, f.DataGridB2, f.DataGridB3}
                Assert.Equal(12, g.RowCount)
                Assert.Equal("12", CStr(g(0, 11).Value))
            Next
            For r As Integer = 0 To 11
                Assert.Contains(CStr(f.DataGridB2("ColOK", r).Value), {"Yes", "No"})
                Assert.Contains(CStr(f.DataGridB1("ColB1OK", r).Value), {"Yes", "No"})
            Next
            Assert.Equal(12, f.ComboBoxMesec.Items.Count)
        Next
    End Sub

    <Fact>
    Public Sub AMonthWithAndAMonthWithoutSurfaceCondensation()
        NewProject()
        Dim e3 = Forms.MDIParent1.PodaciAll.PodaciE3
        ' The menu works on the assembly it selects; U and Rsi are set on that one.
        Forms.MDIParent1.EN13788ToolStripMenuItem1.PerformClick()
        Dim tip As Integer = e3.TipKonstrukcije, row As Integer = e3.SelRow
        Dim u As Decimal = e3.UMatrix(tip, row), rsi As Decimal = e3.RsiMatrix(tip, row)
        Try
            e3.UMatrix(tip, row) = 1D
            e3.RsiMatrix(tip, row) = 0.25D
            Dim g As DataGridView = Forms.FormEN13788.DataGridB2
            For Each r As Integer In {0, 6}
                g("ColTi", r).Value = 20
                g("ColFiI", r).Value = 60
            Next
            g("ColTe", 0).Value = 0      ' Tsi = 20 - 20·1·0.25 = 15.0
            g("ColTe", 6).Value = 15     ' Tsi = 20 - 5·1·0.25 = 18.75
            Forms.FormEN13788.SubCalcB2()

            ' pi = 0.6107·(1 + 20/109.8)^8.02·0.60 = 1.4022 kPa; psat,min = pi/0.8 = 1.7528 kPa;
            ' θsi,min = 237.3·ln(psat/0.6105)/(17.269 - ln(psat/0.6105)) = 15.435 °C
            Assert.Equal(1.402D, CDec(g("ColPi", 0).Value))
            Assert.Equal(15.435D, CDec(g("ColTsiMin", 0).Value))
            Assert.Equal(15D, CDec(g("ColTsi", 0).Value))
            Assert.Equal("No", CStr(g("ColOK", 0).Value))
            Assert.Equal(15.435D, CDec(g("ColTsiMin", 6).Value))
            Assert.Equal(18.75D, CDec(g("ColTsi", 6).Value))
            Assert.Equal("Yes", CStr(g("ColOK", 6).Value))
        Finally
            e3.UMatrix(tip, row) = u
            e3.RsiMatrix(tip, row) = rsi
        End Try
    End Sub

    <Fact>
    Public Sub AFrostyMonthTakesIceOutdoorsAndWaterIndoors()
        NewProject()
        Forms.MDIParent1.EN13788ToolStripMenuItem1.PerformClick()
        Dim f = Forms.FormEN13788
        ' Te -10 °C outdoors, over ice: pe = 0.6107·(1 - 10/149)^12.3·0.80 = 0.208 kPa
        f.DataGridB1("ColB1Te", 0).Value = -10 : f.DataGridB1("ColB1Ti", 0).Value = 20 : f.DataGridB1("ColB1FiE", 0).Value = 80
        f.SubCalcB1()
        Assert.Equal(0.208D, CDec(f.DataGridB1("ColB1Pe", 0).Value))
        ' Ti 20 °C indoors, over water: pi = 0.6107·(1 + 20/109.8)^8.02·0.60 = 1.402 kPa
        f.DataGridB2("ColTe", 0).Value = -10 : f.DataGridB2("ColTi", 0).Value = 20 : f.DataGridB2("ColFiI", 0).Value = 60
        f.SubCalcB2()
        Assert.Equal(1.402D, CDec(f.DataGridB2("ColPi", 0).Value))
    End Sub

    <Fact>
    Public Sub TableB3SkipsMonthsWithoutHeatingAndNeverDividesByAZeroAirChange()
        NewProject()
        Forms.MDIParent1.EN13788ToolStripMenuItem1.PerformClick()
        Dim f = Forms.FormEN13788
        Dim g As DataGridView = f.DataGridB3
        f.CheckBoxOnlyForHD.Checked = True
        g("ColB3HD", 0).Value = 0 : g("ColB3HD", 1).Value = 31
        For Each r As Integer In {0, 1}
            g("ColB3Ti", r).Value = 20 : g("ColB3Te", r).Value = 0 : g("ColB3n", r).Value = 0
        Next
        f.TextBoxB3G.Text = "0.5"
        f.TextBoxB3V.Text = "100"

        ' n = 0 becomes 0.1: Δp = 0.5/(0.1·100)·0.462·(10 + 273.15) = 6.541
        Assert.Equal(0.1D, CDec(g("ColB3n", 1).Value))
        Assert.Equal(6.541D, CDec(g("ColB3dp", 1).Value))
        Assert.Equal("-", CStr(g("ColB3OK", 0).Value))
        Assert.Contains(CStr(g("ColB3OK", 1).Value), {"Yes", "No"})

        ' Without a volume nothing is computed: the table keeps its results.
        g("ColB3OK", 1).Value = "x"
        f.TextBoxB3V.Text = "0"
        Assert.Equal("x", CStr(g("ColB3OK", 1).Value))
    End Sub
End Class

''' <summary>The Romanian edition (issue 8): About, Corrections, Layers (U' with ΔUf and ψ), List, GN.</summary>
Public Class RomaniaTests

    <Fact>
    Public Sub AboutShowsTheC107TextAndTheClimateTable()
        NewProject()
        Forms.MDIParent1.AboutToolStripMenuItem1.PerformClick()
        Dim f = Forms.FormRomania
        Assert.True(f.Visible)
        Assert.Equal(81, f.DataGridView1.RowCount)
        Assert.Equal("Bucuresti", CStr(f.DataGridView1("ColumnName", 12).Value))
        Assert.Equal(3170D, CDec(f.DataGridView1(3, 12).Value))
        Assert.Equal(190D, CDec(f.DataGridView1(4, 12).Value))
        Assert.Contains("N₁₂,θi", f.RichTextBox2.Text)
        Assert.Contains("C107", f.RichTextBox1.Text)
    End Sub

    <Fact>
    Public Sub CorrectionsGiveTheFactorOfTheMaterialAndItsCondition()
        NewProject()
        Forms.MDIParent1.CorrectionsToolStripMenuItem1.PerformClick()
        Dim f = Forms.FormRumunijaKorekcije
        Assert.True(f.Visible)
        f.ComboBoxGrupa.SelectedIndex = 7          ' mineral wool
        f.ComboBoxPodgrupa.SelectedIndex = 2       ' wet
        Assert.Equal(1.6D, f.Kor)
        f.ComboBoxGrupa.SelectedIndex = 3          ' reinforced concrete: one condition only
        Assert.Equal(1, f.ComboBoxPodgrupa.Items.Count)
        Assert.Equal(1.1D, f.Kor)

        f.SourceForm = "FormM1"
        f.ButtonOK.PerformClick()
        Assert.Equal(1.1D, CDec(Forms.FormM1.TextBoxKorekcija.Text))
    End Sub

    <Fact>
    Public Sub LayersGiveUprimWithDeltaUfAndPsi()
        NewProject()
        Dim e3 = Forms.MDIParent1.PodaciAll.PodaciE3
        Dim tip As Integer = e3.TipKonstrukcije, row As Integer = e3.SelRow
        Dim keep() As Object = {e3.RsiMatrix(tip, row), e3.RseMatrix(tip, row), e3.AMatrix(tip, row), e3.UmaxMatrix(tip, row),
                                e3.Rezerva5StringMatrix(tip, row), e3.RumunijaCodeLinMatrix(tip, row), e3.RumunijaSumaPsiLMatrix(tip, row),
                                e3.RumunijaCodeSponeMatrix(tip, row)}
        Try
            e3.RsiMatrix(tip, row) = 0.13D : e3.RseMatrix(tip, row) = 0.04D
            e3.AMatrix(tip, row) = 100D : e3.UmaxMatrix(tip, row) = 0.5D
            e3.RumunijaCodeLinMatrix(tip, row) = "" : e3.RumunijaSumaPsiLMatrix(tip, row) = 0
            e3.RumunijaCodeSponeMatrix(tip, row) = ""

            ' Layers 20 cm λ 0.04 and 25 cm λ 0.5, written to the assembly's code.
            Dim s = Forms.FormRumunijaSlojevi
            s.Show()
            s.DataGridView1("ColumnD", 1).Value = "20" : s.DataGridView1("ColumnLa", 1).Value = "0.04"
            s.DataGridView1("ColumnD", 2).Value = "25" : s.DataGridView1("ColumnLa", 2).Value = "0.5"
            s.SubLoadData()
            s.SubWriteCode4()

            Forms.MDIParent1.LayersToolStripMenuItem.PerformClick()
            ' Rc = 5.0 + 0.5 + 0.13 + 0.04 = 5.67, Uc = 0.1764
            Assert.Equal(5.67D, s.Rcor)
            Assert.Equal(Math.Round(1 / 5.67D, 6), Math.Round(s.Ucor, 6))
            Assert.Equal(0D, s.DeltaUf)
            Assert.Equal(s.Ucor, s.Uprim)

            ' ΔUf: 4 steel ties/m², 5 mm: 5·58.5·4·19.625/10^6 = 0.02296125
            s.ButtonUf.PerformClick()
            Dim spone = Forms.MDIParent1.PodaciNew.PodaciKorekcijeSpone
            spone.PropSponePozicija = ClassKorekcijeSpone.SponePozicijaID.horizontal
            spone.PropSponeMaterial = ClassKorekcijeSpone.SponeMaterialID.steel
            spone.PropSponeBrojKomadaPoM2 = 4
            spone.PropSponeDiameter = 5
            Forms.FormSpone.ButtonOK.PerformClick()
            Assert.Equal(0.02296125D, s.DeltaUf)
            Assert.Equal(s.Ucor + 0.02296125D, s.Uprim)

            ' ψ: 4 m · 0.15 + 10 m · 0.06 = 1.2 W/K over A = 100 m²
            s.ButtonLin.PerformClick()
            Dim lin = Forms.FormRumunijaLin
            Dim p = Forms.MDIParent1.PodaciNew.PodaciRumunijaLin
            lin.NumSelected = 1 : lin.SubReadNumProp(1)
            p.PropDuzina = 4 : p.PropPsi = 0.15D
            lin.ButtonAdd.PerformClick()
            lin.NumSelected = 2 : lin.SubReadNumProp(2)
            p.PropDuzina = 10 : p.PropPsi = 0.06D
            Assert.Equal(1.2D, lin.SumaPsiL)
            lin.ButtonWriteCode.PerformClick()
            Assert.Equal(1.2D, CDec(e3.RumunijaSumaPsiLMatrix(tip, row)))
            Assert.Equal(s.Ucor + 0.02296125D + 0.012D, s.Uprim)
            Assert.Contains(Format(s.Uprim, "0.000"), s.RichTextBox1.Text)

            ' Deleting the first bridge leaves 0.6 W/K.
            lin.NumSelected = 1
            lin.ButtonDeteteSelected.PerformClick()
            Assert.Equal(2, lin.DataGridView1.RowCount)
            Assert.Equal(0.6D, lin.SumaPsiL)
            Assert.Equal(10D, CDec(lin.DataGridView1("ColumnL", 0).Value))

            ' An assembly's stored code of four bridges read into the grid of one bridge.
            s.CodeRumunijaLin = "{1}a}0.1}1}0.1}{2}a}0.1}2}0.2}{3}a}0.1}3}0.3}{4}a}0.1}4}0.4}{"
            s.ButtonLin.PerformClick()
            Assert.Equal(5, lin.DataGridView1.RowCount)
            Assert.Equal(4D, CDec(lin.DataGridView1("ColumnL", 3).Value))
            Assert.Equal(1D, lin.SumaPsiL)
        Finally
            e3.RsiMatrix(tip, row) = keep(0) : e3.RseMatrix(tip, row) = keep(1)
            e3.AMatrix(tip, row) = keep(2) : e3.UmaxMatrix(tip, row) = keep(3)
            e3.Rezerva5StringMatrix(tip, row) = keep(4) : e3.RumunijaCodeLinMatrix(tip, row) = keep(5)
            e3.RumunijaSumaPsiLMatrix(tip, row) = keep(6) : e3.RumunijaCodeSponeMatrix(tip, row) = keep(7)
        End Try
    End Sub

    <Fact>
    Public Sub TheListShowsTheAssembliesUpToTheFirstEmptyRow()
        NewProject()
        Dim e5 As DataGridView = Forms.FormE5.DataGridView2
        If e5.RowCount < 4 Then e5.RowCount = 4
        Dim keep(3, 4) As Object
        For r As Integer = 0 To 3
            For c As Integer = 0 To 4
                keep(r, c) = e5(c, r).Value
            Next
        Next
        Try
            For c As Integer = 0 To 4
                e5(c, 0).Value = "a" & c : e5(c, 1).Value = "b" & c : e5(c, 2).Value = "" : e5(c, 3).Value = "d" & c
            Next
            e5("ColID", 0).Value = "Z1" : e5("ColID", 1).Value = "Z2" : e5("ColID", 3).Value = "Z4"
            Forms.MDIParent1.ListToolStripMenuItem.PerformClick()
            Dim f = Forms.FormRumunijaListaSklopova
            Assert.True(f.Visible)
            f.ButtonRefresh.PerformClick()
            Assert.Equal(2, f.BrojZapisa)
            Assert.Equal(3, f.DataGridView1.RowCount)
            For c As Integer = 0 To 4
                Assert.Equal(CStr(e5(c, 1).Value), CStr(f.DataGridView1(c, 1).Value))
            Next
        Finally
            For r As Integer = 0 To 3
                For c As Integer = 0 To 4
                    e5(c, r).Value = keep(r, c)
                Next
            Next
        End Try
    End Sub

    <Fact>
    Public Sub GnComparesTheGlobalCoefficientWithTheNormative()
        NewProject()
        Dim e5 = Forms.FormE5
        Dim e3 = Forms.MDIParent1.PodaciAll.PodaciE3
        Dim keep() As Decimal = {e5.KoeficijenatTransmisionogGubitkaUkupni, e5.KoeficijenatVentilacionogGubitka,
                                 e5.SumaKoeficijenataVentilacionihGubitaka, e3.ZapreminaGrejanogProstora}
        Try
            Forms.MDIParent1.GNToolStripMenuItem1.PerformClick()
            Dim f = Forms.FormRumunijaGN
            Assert.True(f.Visible)
            e5.KoeficijenatTransmisionogGubitkaUkupni = 150
            ' The H_V the chosen volume method uses is 50 W/K, the other one 80 W/K.
            If e5.ComboBoxNacinProracunaZapremina.SelectedIndex = 1 Then
                e5.SumaKoeficijenataVentilacionihGubitaka = 50 : e5.KoeficijenatVentilacionogGubitka = 80
            Else
                e5.KoeficijenatVentilacionogGubitka = 50 : e5.SumaKoeficijenataVentilacionihGubitaka = 80
            End If
            e3.ZapreminaGrejanogProstora = 500
            f.SubCalcG()
            Assert.Equal(0.4D, f.G)                 ' (150 + 50) / 500

            f.TextBoxGN.Text = "0.5"
            Assert.EndsWith("OK", f.LabelOcena.Text)
            Assert.Equal(Drawing.Color.Green, f.LabelOcena.ForeColor)
            f.TextBoxGN.Text = "0.35"
            Assert.Contains(">", f.LabelOcena.Text)
            Assert.Equal(Drawing.Color.Red, f.LabelOcena.ForeColor)
            ' A GN that is no number is no GN: nothing is judged against the one typed before.
            f.TextBoxGN.Text = "0.5"
            f.TextBoxGN.Text = "x"
            Assert.Equal(0D, f.GN)
            Assert.Equal("", f.LabelOcena.Text)

            ' Without a volume there is no G, and nothing is judged.
            e3.ZapreminaGrejanogProstora = 0
            f.SubCalcG()
            Assert.Equal(0D, f.G)
            Assert.Equal("", f.LabelOcena.Text)
        Finally
            e5.KoeficijenatTransmisionogGubitkaUkupni = keep(0) : e5.KoeficijenatVentilacionogGubitka = keep(1)
            e5.SumaKoeficijenataVentilacionihGubitaka = keep(2) : e3.ZapreminaGrejanogProstora = keep(3)
            Forms.FormRumunijaGN.TextBoxGN.Text = ""
        End Try
    End Sub
End Class

''' <summary>View > Prenos toplote preko tla (EN ISO 13370, issue 8): the U the selected assembly takes.</summary>
Public Class TloTests

    ''' <summary>A 100 m² slab with a 40 m perimeter and 0.3 m walls; soil sand/gravel (λ 2), no insulation.</summary>
    Private Shared Sub Slab()
        Dim t = Forms.FormTlo
        Dim p = Forms.MDIParent1.PodaciNew.PodaciPodNaTlu
        Forms.MDIParent1.PrenosToplotePrekoTlaToolStripMenuItem.PerformClick()
        ' Area and perimeter first: either alone is refused with a message box.
        t.A = 100 : t.O = 40
        p.PropDebljinaZida = 0.3D
        p.PropDubinaPoda = 0
        p.PropRsi = 0.17D : p.PropRse = 0.04D
        t.ComboBoxPodnaIzolacijaCase.SelectedIndex = 0
        t.ComboBoxIvicnaIzolacijaCase.SelectedIndex = 0
        p.PropRf = 0
        t.ComboBoxVrsteTla.SelectedIndex = 0
        t.ComboBoxVrsteTla.SelectedIndex = 1
    End Sub

    <Fact>
    Public Sub ASlabOnGroundGivesTheUTheAssemblyTakes()
        NewProject()
        Dim e3 = Forms.MDIParent1.PodaciAll.PodaciE3
        Dim tip As Integer = e3.TipKonstrukcije, row As Integer = e3.SelRow
        Dim u As Decimal = e3.UMatrix(tip, row), code As String = e3.Rezerva3StringMatrix(tip, row)
        Try
            Slab()
            Dim t = Forms.FormTlo
            ' B' = 2·100/40 = 5; dt = 0.3 + 2·(0.17 + 0.04) = 0.72 ≤ B':
            ' U0 = 2·2/(3.142·5 + 0.72)·ln(3.142·5/0.72 + 1) = 0.76144
            Assert.Equal(5D, t.Bprim)
            Assert.Equal(0.72D, t.Dt)
            Assert.Equal(0.76144D, Math.Round(t.Uo, 5))
            Assert.Equal(t.Uo, t.U)
            Assert.True(t.ButtonOK.Enabled)
            t.ButtonOK.PerformClick()
            Assert.Equal(0.761D, e3.UMatrix(tip, row))
            Assert.Equal(t.PTcode, e3.Rezerva3StringMatrix(tip, row))
        Finally
            e3.UMatrix(tip, row) = u
            e3.Rezerva3StringMatrix(tip, row) = code
        End Try
    End Sub

    <Fact>
    Public Sub ANegativeSurfaceResistanceCountsAsZero()
        NewProject()
        Slab()
        Dim t = Forms.FormTlo
        Dim p = Forms.MDIParent1.PodaciNew.PodaciPodNaTlu
        ' Rsi -0.1 is taken as 0: dt = 0.3 + 2·(0 + 0.04) = 0.38.
        p.PropRsi = -0.1D
        Assert.Equal(0D, t.Rsi)
        Assert.Equal(0.38D, t.Dt)
        ' Rse -0.1 likewise: dt = 0.3 + 2·(0.17 + 0) = 0.64.
        p.PropRsi = 0.17D : p.PropRse = -0.1D
        Assert.Equal(0D, t.Rse)
        Assert.Equal(0.64D, t.Dt)
    End Sub

    <Fact>
    Public Sub EdgeAndFloorInsulationChangeTheSlabU()
        NewProject()
        Slab()
        Dim t = Forms.FormTlo
        Dim edge = Forms.MDIParent1.PodaciNew.PodaciIvicnaIzolacija
        Dim floor = Forms.MDIParent1.PodaciNew.PodaciPodnaIzolacija
        Try
            ' Horizontal, 1 m wide, 5 cm, λ 0.04: R' = 0.05/0.04 - 0.05/2 = 1.225, d' = 2.45 m;
            ' ΔΨ = -2/π·(ln(1/0.72 + 1) - ln(1/3.17 + 1)) = -0.37984; U = U0 + 2ΔΨ/B' = 0.60951
            t.ComboBoxIvicnaIzolacijaCase.SelectedIndex = 1
            edge.PropLambdaIvicneIzolacije = 0.04D
            edge.PropDebljinaIvicneIzolacije = 0.05D
            edge.PropSirinaIvicneIzolacije = 1
            Assert.Equal(2.45D, t.Dprim)
            Assert.Equal(-0.37984D, Math.Round(t.DeltaPsiIvicneIzolacije, 5))
            Assert.Equal(0.60951D, Math.Round(t.U, 5))

            ' Vertical, 1 m deep: 2D in place of D. ΔΨ = -0.53476, U = 0.54754
            t.ComboBoxIvicnaIzolacijaCase.SelectedIndex = 2
            edge.PropVisinaIvicneIzolacije = 1
            Assert.Equal(-0.53476D, Math.Round(t.DeltaPsiIvicneIzolacije, 5))
            Assert.Equal(0.54754D, Math.Round(t.U, 5))
            t.ComboBoxIvicnaIzolacijaCase.SelectedIndex = 0
            Assert.Equal(t.Uo, t.U)

            ' 10 cm floor insulation λ 0.04: Rf = 2.50, dt = 0.3 + 2·2.71 = 5.72 > B':
            ' U0 = 2/(0.457·5 + 5.72) = 0.24984
            t.ComboBoxPodnaIzolacijaCase.SelectedIndex = 1
            floor.PropLambdaPodneIzolacije = 0.04D
            floor.PropDebljinaPodneIzolacije = 0.1D
            Assert.Equal(2.5D, t.Rf)
            Assert.Equal(5.72D, t.Dt)
            Assert.Equal(0.24984D, Math.Round(t.Uo, 5))

            ' With edge insulation too the report is 31 lines long; its last is Ls.
            t.ComboBoxIvicnaIzolacijaCase.SelectedIndex = 1
            Assert.EndsWith(Chr(13) & t.LabelLs.Text & Chr(13), t.TextPodNaTlu)
        Finally
            t.ComboBoxIvicnaIzolacijaCase.SelectedIndex = 0
            t.ComboBoxPodnaIzolacijaCase.SelectedIndex = 0
            Forms.MDIParent1.PodaciNew.PodaciPodNaTlu.PropRf = 0
        End Try
    End Sub

    ''' <summary>Floor insulation Rf 2.50, its thickness cleared, then "no insulation": Rf drops to 0.</summary>
    <Fact>
    Public Sub NoFloorInsulationDropsRf()
        NewProject()
        Slab()
        Dim t = Forms.FormTlo
        Dim floor = Forms.MDIParent1.PodaciNew.PodaciPodnaIzolacija
        Try
            t.ComboBoxPodnaIzolacijaCase.SelectedIndex = 1
            floor.PropLambdaPodneIzolacije = 0.04D
            floor.PropDebljinaPodneIzolacije = 0.1D
            Assert.Equal(2.5D, t.Rf)
            floor.PropDebljinaPodneIzolacije = 0
            t.ComboBoxPodnaIzolacijaCase.SelectedIndex = 0
            Assert.Equal(0D, t.Rf)
            Assert.Equal(0D, Forms.MDIParent1.PodaciNew.PodaciPodNaTlu.Rf)
        Finally
            t.ComboBoxPodnaIzolacijaCase.SelectedIndex = 0
            Forms.MDIParent1.PodaciNew.PodaciPodNaTlu.PropRf = 0
        End Try
    End Sub

    <Fact>
    Public Sub ABasementGivesItsFloorAndWallU()
        NewProject()
        Dim e3 = Forms.MDIParent1.PodaciAll.PodaciE3
        Dim tip As Integer = e3.TipKonstrukcije, row As Integer = e3.SelRow
        Dim u As Decimal = e3.UMatrix(tip, row), code As String = e3.Rezerva3StringMatrix(tip, row)
        Try
            Slab()                                         ' the slab's soil is λ 2, the basement's λ 1.5
            Dim t = Forms.FormTlo
            t.A2 = 100 : t.O2 = 40               ' as for the slab: either alone is refused
            t.ComboBoxVrsteTla2.SelectedIndex = 1
            t.ComboBoxVrsteTla2.SelectedIndex = 0
            Forms.MDIParent1.PodaciNew.PodaciPNTuPodrumu.PropPovrsinaPodaNaTlu = 100
            Forms.MDIParent1.PodaciNew.PodaciPNTuPodrumu.PropDubinaPoda = 2
            Dim zt = Forms.MDIParent1.PodaciNew.PodaciZTuPodrumu
            zt.PropRsi = 0.14D : zt.PropRw = 0 : zt.PropRse = 0.04D
            zt.PropDebljinaZida = 0.3D

            ' dt = 0.3 + 1.5·(0.17 + 0.04) = 0.615; dt + z/2 = 1.615 < B' = 5:
            ' Ubf = 2·1.5/(3.142·5 + 1.615)·ln(3.142·5/1.615 + 1) = 0.41088
            Assert.Equal(0.615D, t.Dt2)
            Assert.Equal(0.41088D, Math.Round(t.Ubf, 5))
            ' dw = 1.5·(0.14 + 0.04) = 0.27; Ubw = 2·1.5/(3.142·2)·(1 + 0.5·0.615/2.615)·ln(2/0.27 + 1) = 1.13597
            Assert.Equal(0.27D, t.Dw)
            Assert.Equal(1.13597D, Math.Round(t.Ubw, 5))

            ' A narrow basement (B' = 0.5 ≤ dt + z/2): Ubf = 1.5/(0.457·0.5 + 1.615) = 0.81367
            Forms.MDIParent1.PodaciNew.PodaciPNTuPodrumu.PropPovrsinaPodaNaTlu = 10
            Assert.Equal(0.81367D, Math.Round(t.Ubf, 5))

            t.TabControl1.SelectedTab = t.TabPage3
            Assert.True(t.ButtonOK2.Enabled)
            t.ButtonOK2.PerformClick()
            Assert.Equal(1.136D, e3.UMatrix(tip, row))
            Assert.Equal(t.ZTcode, e3.Rezerva3StringMatrix(tip, row))
        Finally
            e3.UMatrix(tip, row) = u
            e3.Rezerva3StringMatrix(tip, row) = code
            Forms.FormTlo.TabControl1.SelectedTab = Forms.FormTlo.TabPage1
        End Try
    End Sub
End Class

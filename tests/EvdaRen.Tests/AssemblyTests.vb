Imports EvdaRen.My
Imports System.Drawing
Imports System.Linq
Imports System.Collections.Generic
Imports EvdaRen.JezikNamespace

''' <summary>
''' Set-up of the assembly and material tests: outer walls (construction type 1) under the Serbian
''' rules for an existing building (Umax 0.4, Rsi 0.13, Rse 0.04). The rows a test fills are emptied
''' and the rules and the selection put back afterwards.
''' </summary>
Public MustInherit Class AssemblyFixture
    Implements IDisposable

    Protected Const Zid As Integer = 1
    Private ReadOnly propisi As Integer, tipObjekta As Integer, ventilisanost As Integer
    Private ReadOnly redovi As New List(Of Integer)

    Protected Sub New()
        NewProject()
        propisi = Forms.FormIntro.PropisiSelected
        tipObjekta = Forms.MDIParent1.PodaciAll.PodaciL1.TipObjekta
        ventilisanost = Forms.FormL1.TipVentilisanosti
        Forms.FormIntro.PropisiSelected = 0
        Forms.MDIParent1.PodaciAll.PodaciL1.TipObjekta = 0
        Forms.FormL1.TipVentilisanosti = 0
        Forms.FormL1.SubSelectTipKonstrukcije(Zid, "")
        For t As Integer = 1 To 25 : For r As Integer = 1 To 50
                snap(t, r) = E3.IDMatrix(t, r) & "|" & E3.CodeMatrix(t, r) & "|" & E3.UMatrix(t, r) & "|" & E3.RsiMatrix(t, r)
            Next : Next
    End Sub
    Private snap(25, 50) As String

    Protected ReadOnly Property E3 As ClassE3
        Get
            Return Forms.MDIParent1.PodaciAll.PodaciE3
        End Get
    End Property

    ''' <summary>
    ''' Row red holds assembly "T" &amp; red with this layer code (winter 20/-5 °C, 55/90 %), and is
    ''' selected as a click on the list selects it.
    ''' </summary>
    Protected Sub Ucitaj(red As Integer, code As String, Optional kompas As Integer = 1)
        redovi.Add(red)
        E3.IDMatrix(Zid, red) = "T" & red
        E3.CodeMatrix(Zid, red) = code
        E3.Rezerva2DecimalMatrix(Zid, red) = 0
        E3.Rezerva2StringMatrix(Zid, red) = ""
        E3.UmaxMatrix(Zid, red) = 0.4D
        E3.RsiMatrix(Zid, red) = 0.13D : E3.RseMatrix(Zid, red) = 0.04D
        E3.TiMatrix(Zid, red) = 20 : E3.TeMatrix(Zid, red) = -5
        E3.TiDifMatrix(Zid, red) = 20 : E3.TeDifMatrix(Zid, red) = -5
        E3.VlaznostVazduhaInternaMatrix(Zid, red) = 55 : E3.Rezerva5DecimalMatrix_W(Zid, red) = 90
        E3.KompasMatrix(Zid, red) = kompas
        Forms.FormS1.SubSelectedSklop(Zid, red)
    End Sub

    ''' <summary>Brings up the tab pages that hold a control.</summary>
    Protected Shared Sub Pokazi(c As Control)
        While c IsNot Nothing
            If TypeOf c Is TabPage Then CType(c.Parent, TabControl).SelectedTab = CType(c, TabPage)
            c = c.Parent
        End While
    End Sub

    ''' <summary>Clicks a button of a form, bringing up the tab pages that hold it.</summary>
    Protected Shared Sub Klik(b As Button)
        Pokazi(b)
        Assert.True(b.CanSelect, b.Name & " cannot be clicked")
        b.PerformClick()
    End Sub

    Protected Shared Function Cvor(nodes As TreeNodeCollection, tag As String) As TreeNode
        For Each n As TreeNode In nodes
            If CStr(n.Tag) = tag Then Return n
            Dim d As TreeNode = Cvor(n.Nodes, tag)
            If d IsNot Nothing Then Return d
        Next
        Return Nothing
    End Function

    Protected Shared Function SviCvorovi(nodes As TreeNodeCollection) As List(Of TreeNode)
        Dim l As New List(Of TreeNode)
        For Each n As TreeNode In nodes
            l.Add(n)
            l.AddRange(SviCvorovi(n.Nodes))
        Next
        Return l
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For t As Integer = 1 To 25 : For r As Integer = 1 To 50
                If t = Zid AndAlso redovi.Contains(r) Then Continue For
                Dim v = E3.IDMatrix(t, r) & "|" & E3.CodeMatrix(t, r) & "|" & E3.UMatrix(t, r) & "|" & E3.RsiMatrix(t, r)
                If v <> snap(t, r) Then Console.WriteLine("DIAG " & Me.GetType().Name & " " & t & "," & r & ": " & snap(t, r) & " -> " & v)
            Next : Next
        If Application.OpenForms.OfType(Of FormM2)().Any() Then Forms.FormM2.Close()
        For Each red As Integer In redovi
            E3.IDMatrix(Zid, red) = "" : E3.CodeMatrix(Zid, red) = "" : E3.OpisMatrix(Zid, red) = ""
            E3.UMatrix(Zid, red) = 0 : E3.UmaxMatrix(Zid, red) = 0 : E3.AMatrix(Zid, red) = 0
            E3.RsiMatrix(Zid, red) = 0 : E3.RseMatrix(Zid, red) = 0 : E3.FxMatrix(Zid, red) = 0
            E3.TiMatrix(Zid, red) = 0 : E3.TeMatrix(Zid, red) = 0 : E3.TiDifMatrix(Zid, red) = 0 : E3.TeDifMatrix(Zid, red) = 0
            E3.VlaznostVazduhaInternaMatrix(Zid, red) = 0 : E3.Rezerva5DecimalMatrix_W(Zid, red) = 0
            E3.KompasMatrix(Zid, red) = 0 : E3.Rezerva2StringMatrix(Zid, red) = ""
            E3.Rezerva4DecimalMatrix(Zid, red) = 0 : E3.Rezerva4BooleanMatrix(Zid, red) = False
            E3.NiMatrix(Zid, red) = 0 : E3.EtaMatrix(Zid, red) = 0 : E3.NiMinMatrix(Zid, red) = 0 : E3.EtaMinMatrix(Zid, red) = 0
            E3.PovrsinskaMasaMatrix(Zid, red) = 0 : E3.FaktorAlfaMatrix(Zid, red) = 0
            E3.Rezerva8DecimalMatrix(Zid, red) = 0 : E3.Rezerva9DecimalMatrix(Zid, red) = 0
        Next
        Forms.FormIntro.PropisiSelected = propisi
        Forms.MDIParent1.PodaciAll.PodaciL1.TipObjekta = tipObjekta
        Forms.FormL1.TipVentilisanosti = ventilisanost
        Forms.FormL1.SubSelectTipKonstrukcije(Zid, "")
    End Sub
End Class

''' <summary>
''' Assemblies (issue 6): layers give R, U and the surface mass against Umax, the temperature and
''' diffusion diagrams with the condensation verdict, summer stability, the ΔU corrections, the
''' Commands > Sklopovi list commands and an assembly taken from the library.
''' Layers (catalogue): Ob brick λ 0.76 ρ 1800, Ље EPS λ 0.04 ρ 20 μ 60, Bf concrete λ 2.33,
''' Mc/Me mortars λ 0.87/1.4, Ga plasterboard λ 0.25 ρ 900.
''' </summary>
Public Class AssemblyTests
    Inherits AssemblyFixture

    Private Const Opeka As String = "[1=^Ob#25][2=^Ље#10]"

    ''' <summary>Colours of the picture box as its Paint draws it.</summary>
    Private Shared Function Boje(pb As PictureBox) As Integer
        Assert.True(pb.Width > 0 And pb.Height > 0, pb.Name)
        Using bm As New Bitmap(pb.Width, pb.Height)
            pb.DrawToBitmap(bm, New Rectangle(0, 0, bm.Width, bm.Height))
            Dim c As New HashSet(Of Integer)
            For x As Integer = 0 To bm.Width - 1 Step 2
                For y As Integer = 0 To bm.Height - 1 Step 2
                    c.Add(bm.GetPixel(x, y).ToArgb())
                Next
            Next
            Return c.Count
        End Using
    End Function

    <Fact>
    Public Sub ATwoLayerWallGivesRUAndSurfaceMassCheckedAgainstUmax()
        Dim f = Forms.FormS1
        Dim status = f.ToolStripStatusLabelSklopovi
        Ucitaj(41, Opeka)
        Assert.Equal("Ље", CStr(f.DataGridView1("ColumnSifra", 1).Value))
        Assert.Equal(0.04, CDbl(f.DataGridView1("ColumnLa", 1).Value))
        ' R = 0.25/0.76 → 0.329, 0.10/0.04 = 2.500; ΣR = 0.13 + 2.829 + 0.04 = 2.999; U = 0.333
        Assert.Equal(2.829, ModuleS1.SMatSumaR, 3)
        Assert.Equal(2.999, ModuleS1.SSumaR, 3)
        Assert.Equal(0.333D, E3.UMatrix(Zid, 41))
        ' 1800·0.25 + 20·0.10 = 452 kg/m²
        Assert.Equal(452D, E3.PovrsinskaMasaMatrix(Zid, 41))
        Assert.Equal(0.4D, E3.UmaxMatrix(Zid, 41))
        Assert.Equal(Color.Black, status.ForeColor)

        ' A new building allows 0.3: the wall fails.
        Forms.MDIParent1.PodaciAll.PodaciL1.TipObjekta = 1
        f.SubSelectedSklop(Zid, 41)
        Assert.Equal(0.3D, E3.UmaxMatrix(Zid, 41))
        Assert.Equal(Color.Red, status.ForeColor)

        ' 15 cm of EPS on layer 2: R = 3.750, U = 1/4.249 = 0.235, 1800·0.25 + 20·0.15 = 453 kg/m².
        Klik(f.ButtonSloj2)
        Assert.Equal(2, ModuleS1.SslojSelected)
        Assert.Equal(1, Forms.FormM1.ComboBoxSloj.SelectedIndex)
        f.TextBoxMatDeb.Text = "15"
        Assert.Equal("[1=^Ob#25][2=^Ље#15]", E3.CodeMatrix(Zid, 41))
        Assert.Equal(0.235D, E3.UMatrix(Zid, 41))
        Assert.Equal(453D, E3.PovrsinskaMasaMatrix(Zid, 41))
        Assert.Equal(Color.Black, status.ForeColor)
    End Sub

    <Fact>
    Public Sub TemperatureAndGlaserDiagramsWithTheCondensationVerdict()
        Dim f = Forms.FormS1
        Dim s2 = Forms.FormS2
        Dim j As Integer = Forms.FormIntro.Jezik
        Dim L1 = Forms.MDIParent1.PodaciAll.PodaciL1
        Dim vlazenje As Integer = L1.DanaVlazenja, isusenje As Integer = L1.DanaIsusenja
        Try
            L1.DanaVlazenja = 60 : L1.DanaIsusenja = 60

            ' Brick inside, EPS outside. θ = 20 − 25·ΣR/2.999: 18.916 on the inner face, 16.174
            ' behind the brick; p' there 1.838 kPa against p = 0.361 + 6.0·(1.285 − 0.361)/8.5 = 1.014.
            Ucitaj(42, Opeka)
            Assert.Equal(18.916D, Math.Round(s2.SlojT(0), 3))
            Assert.Equal(16.174D, Math.Round(s2.SlojT(1), 3))
            Assert.Equal(1.838D, Math.Round(s2.SlojPprim(1), 3))
            Assert.Equal(1.014D, Math.Round(s2.SlojPie(1), 3))
            Assert.Equal(ModuleJezik.NemaKondezacije(j), f.KomentarKondez)
            Assert.Equal(1D, E3.Rezerva8DecimalMatrix(Zid, 42))
            Assert.True(String.IsNullOrEmpty(f.TabPageDifuzija.ImageKey))
            Assert.True(Boje(f.PictureBoxTemp) > 2, "temperature diagram")
            Assert.True(Boje(f.PictureBoxDif) > 2, "diffusion diagram")

            ' The same layers the other way round: at −1.924 °C behind the EPS p' = 0.520 kPa is
            ' below p = 0.361 + 2.5·0.924/8.5 = 0.633. qm1 = 0.67·(1.285 − 0.520)/6 = 0.0854,
            ' qm2 = 0.67·(0.520 − 0.361)/2.5 = 0.0427 g/m²h; 60 days give 61.5 g/m², which dry in
            ' 1.3·61.5/(24·0.67·0.722·(1/6 + 1/2.5)) = 12.2 days of the 60 allowed.
            Ucitaj(43, "[1=^Ље#10][2=^Ob#25]")
            Assert.Equal(0.333D, E3.UMatrix(Zid, 43))
            Assert.Equal(0.52D, Math.Round(s2.SlojPprim(1), 3))
            Assert.Equal(0.633D, Math.Round(s2.SlojPie(1), 3))
            Assert.Equal(ModuleJezik.KondezacijaUSloju(j) & "1,", f.KomentarKondez)
            Assert.StartsWith(Format(12.2, "0.0"), f.KomentarDanaIsusenja)
            Assert.Equal(ModuleJezik.IsusenjeUrokuOd(j) & 60 & ModuleJezik.Dana(j), f.KomentarIsusenja)
            Assert.Equal(1D, E3.Rezerva8DecimalMatrix(Zid, 43))
            Assert.True(String.IsNullOrEmpty(f.TabPageDifuzija.ImageKey))

            ' Concrete outside (μd = 16 m) keeps the water in: 130.7 g/m² dry in 63.8 days.
            Ucitaj(44, "[1=^Ље#10][2=^Bf#20]")
            Assert.Equal(ModuleJezik.KondezacijaUSloju(j) & "1,", f.KomentarKondez)
            Assert.StartsWith(Format(63.8, "0.0"), f.KomentarDanaIsusenja)
            Assert.Equal(ModuleJezik.IsusenjeIzvanRokaOd(j) & 60 & ModuleJezik.Dana(j) & "!", f.KomentarIsusenja)
            Assert.Equal(2D, E3.Rezerva8DecimalMatrix(Zid, 44))
            Assert.Equal("Stop.ico", f.TabPageDifuzija.ImageKey)

            ' A new assembly has Ti = Te = 0: no temperature difference, no curves. Its Difuzija
            ' tab shows, and its paint does not refresh the box from within itself without end
            ' (which overflowed the stack): past 3 refreshes a temperature difference ends them.
            E3.TiMatrix(Zid, 44) = 0 : E3.TeMatrix(Zid, 44) = 0
            f.SubSelectedSklop(Zid, 44)
            Assert.True(Boje(f.PictureBoxTemp) <= 2, "no temperature diagram")
            Dim osvezeno As Integer
            Dim brojac As InvalidateEventHandler = Sub(o, a)
                                                       osvezeno += 1
                                                       If osvezeno > 3 Then E3.TeMatrix(Zid, 44) = -5
                                                   End Sub
            Dim tab As TabPage = f.TabControl2.SelectedTab
            AddHandler f.PictureBoxDif.Invalidated, brojac
            Try
                f.TabControl2.SelectedTab = f.TabPageDifuzija
                f.SubTabControl2Click()
                Assert.True(osvezeno <= 3, "PictureBoxDif refreshed " & osvezeno & " times")
                Assert.True(Boje(f.PictureBoxDif) <= 2, "no diffusion diagram")

                ' Ti and Te typed in the assembly's properties draw it.
                E3.PropTi = "20" : E3.PropTe = "-5"
                f.SubTabControl2Click()
                Assert.True(Boje(f.PictureBoxDif) > 2, "diffusion diagram")
            Finally
                RemoveHandler f.PictureBoxDif.Invalidated, brojac
                f.TabControl2.SelectedTab = tab
            End Try
        Finally
            L1.DanaVlazenja = vlazenje : L1.DanaIsusenja = isusenje
        End Try
    End Sub

    ''' <summary>
    ''' The sketch of an enlarged FormS1 (issue 25) shows a numbered button for each drawn layer and
    ''' paints once: under Mono a button hidden and shown again within the paint repainted it without end.
    ''' </summary>
    <Fact>
    Public Sub TheLayersSketchShowsTheDrawnLayersButtonsAndComesToRest()
        Dim f = Forms.FormS1
        Dim w As Integer = f.Width, h As Integer = f.Height
        Dim slike As Integer
        ' Past 20 paints the markers go off, whose paint hides all buttons, which ends the repaints.
        Dim brojac As PaintEventHandler = Sub(o, a)
                                              slike += 1
                                              If slike > 20 Then ModuleS1.AnteneBoolean = False
                                          End Sub
        Dim dugmad As Button() = {f.ButtonSloj1, f.ButtonSloj2, f.ButtonSloj3}
        Dim vidljiva = Function() String.Join(",", dugmad.Select(Function(b) b.Visible))
        Dim cekaj = Sub()
                        Dim kraj As Date = Now.AddSeconds(1)
                        While Now < kraj : Application.DoEvents() : End While
                    End Sub
        Ucitaj(49, "[1=^Ob#25][2=^Ље#10][3=^Mc#2]")
        Klik(f.ButtonMax) : Klik(f.ButtonMax)
        Pokazi(f.PictureBoxSklop)
        AddHandler f.PictureBoxSklop.Paint, brojac
        Try
            cekaj()
            Assert.True(slike <= 10, "PictureBoxSklop painted " & slike & " times in a second")
            Assert.Equal("True,True,True", vidljiva())
            Klik(f.ButtonSloj2)
            Assert.Equal(2, ModuleS1.SslojSelected)
            f.CheckBoxAntene.Checked = False
            Assert.Equal("False,False,False", vidljiva())
            f.CheckBoxAntene.Checked = True
            Assert.Equal("True,True,True", vidljiva())
            Ucitaj(50, Opeka)
            cekaj()
            Assert.Equal("True,True,False", vidljiva())
        Finally
            RemoveHandler f.PictureBoxSklop.Paint, brojac
            f.CheckBoxAntene.Checked = True : ModuleS1.AnteneBoolean = True
            f.Width = w : f.Height = h
        End Try
    End Sub

    ''' <summary>
    ''' Under the Romanian rules the Slojevi tab's OK gives the assembly's layers to Romania >
    ''' Layers, where a correction factor typed for a layer (its property grid) changes its Rc, the
    ''' total Rc and Uc.
    ''' </summary>
    <Fact>
    Public Sub ACorrectionFactorOnARomanianLayerChangesItsRcTheTotalRcAndUc()
        Dim f = Forms.FormS1
        Dim sirina As Integer = f.Width
        Forms.FormIntro.PropisiSelected = 4
        Ucitaj(48, "[1=^Ob#25][2=^Љν#10]")
        f.TabControl2.SelectedIndex = 1             ' a click on the Slojevi tab, then its OK
        f.SubTabControl2Click()
        Klik(f.Button4)
        Forms.MDIParent1.LayersToolStripMenuItem.PerformClick()
        Dim s = Forms.FormRumunijaSlojevi
        Try
            ' Stone wool, λ 0.039: R 0.1/0.039 = 2.564; Rc = 0.13 + 0.329 + 2.564 + 0.04 = 3.063
            Assert.Equal(3.063D, s.Rcor)
            s.SlojSelected = 1 : ModuleSloj.SlojSelected = 1
            s.SubReadSlojProp(1)
            Forms.MDIParent1.PodaciNew.PodaciSloj.PropKorekcija = 1.6D
            ' λc = 0.039·1.6 = 0.0624: Rc 0.1/0.0624 = 1.603, total 2.102, Uc = 1/2.102 = 0.476
            Assert.Equal(1.603, CDbl(s.DataGridView1("ColumnRkor", 1).Value), 3)
            Assert.Equal(2.102D, Math.Round(s.Rcor, 3))
            Assert.Equal(0.476D, Math.Round(s.Ucor, 3))
        Finally
            s.Close()
            E3.Rezerva5StringMatrix(Zid, 48) = ""
            f.Width = sirina
        End Try
    End Sub

    <Fact>
    Public Sub SummerStabilityPassesForTheMassiveWallAndFailsForTheLightOne()
        Dim f = Forms.FormS1
        ' s = √(2πλρc/86400), D = R·s; ν = 0.9·e^(ΣD/√2)·Π(s+Y₋₁)/(s+Y)·(αe+Yn)/αe = 135.17 and
        ' η = 6.95 h (αi = 1/0.13, αe = 1/0.04), against νmin 10 and ηmin 6 facing compass 1.
        Ucitaj(44, "[1=^Mc#2][2=^Bf#20][3=^Ље#10][4=^Me#1]", kompas:=1)
        Assert.Equal(0.359D, E3.UMatrix(Zid, 44))
        Assert.Equal(135.17D, E3.NiMatrix(Zid, 44))
        Assert.Equal(6.95D, E3.EtaMatrix(Zid, 44))
        Assert.Equal(10D, E3.NiMinMatrix(Zid, 44))
        Assert.Equal(6D, E3.EtaMinMatrix(Zid, 44))
        Assert.Equal(Color.Black, f.LabelNi.ForeColor)
        Assert.Equal(Color.Black, f.LabelEta.ForeColor)
        Assert.Equal(1D, E3.Rezerva9DecimalMatrix(Zid, 44))
        Assert.True(String.IsNullOrEmpty(f.TabPageLetnjiRezim.ImageKey))
        Assert.Contains(f.LabelEta.Text, f.RTBleto.Text)

        ' Facing compass 6 the delay must be 8 h.
        E3.KompasMatrix(Zid, 44) = 6
        f.TabControl2.SelectedIndex = 5
        f.SubTabControl2Click()
        Assert.Equal(8D, E3.EtaMinMatrix(Zid, 44))
        Assert.Equal(Color.Black, f.LabelNi.ForeColor)
        Assert.Equal(Color.Red, f.LabelEta.ForeColor)
        Assert.Equal(2D, E3.Rezerva9DecimalMatrix(Zid, 44))
        Assert.Equal("Stop.ico", f.TabPageLetnjiRezim.ImageKey)

        ' Plasterboard, 5 cm EPS, plasterboard: ν = 10.37 < 15 (compass 2), η = −0.31 h.
        Ucitaj(45, "[1=^Ga#1.25][2=^Ље#5][3=^Ga#1.25]", kompas:=2)
        Assert.Equal(10.37D, E3.NiMatrix(Zid, 45))
        Assert.Equal(-0.31D, E3.EtaMatrix(Zid, 45))
        Assert.Equal(Color.Red, f.LabelNi.ForeColor)
        Assert.Equal(Color.Red, f.LabelEta.ForeColor)
        Assert.Equal(2D, E3.Rezerva9DecimalMatrix(Zid, 45))
    End Sub

    <Fact>
    Public Sub AirGapAndTieCorrectionsGiveUcAndAreKeptWithTheAssembly()
        Dim f = Forms.FormS1
        Ucitaj(46, Opeka)
        E3.Rezerva4BooleanMatrix(Zid, 46) = True
        ' Level 1: ΔUg = 0.01·(2.5/2.999)² = 0.006949
        f.ComboBoxKorekcijaAirGap.SelectedIndex = 1
        Assert.Equal(0.006949D, Math.Round(f.DeltaUg, 6))
        ' 4 steel ties (λ 58.5) of Ø 4 mm per m², α 5: ΔUf = 5·58.5·4·12.56/10⁶ = 0.014695
        f.ComboBoxSponeAlfa.SelectedIndex = 0
        f.ComboBoxSponeLa.SelectedIndex = 0
        f.ComboBoxSponeN.SelectedIndex = 4
        f.ComboBoxSponeD.SelectedIndex = 3
        Assert.Equal(0.014695D, Math.Round(f.DeltaUf, 6))
        ' Uc = 0.333 + 0.006949 + 0.014695 = 0.355 ≤ 0.4
        Assert.Equal(0.355D, E3.Rezerva4DecimalMatrix(Zid, 46))
        Assert.Equal(Color.Blue, f.LabelKomentarUc.ForeColor)
        Assert.NotEqual("", E3.Rezerva2StringMatrix(Zid, 46))

        ' Another assembly resets the corrections; coming back reads them from the assembly.
        Ucitaj(47, Opeka)
        Assert.Equal(0, f.ComboBoxKorekcijaAirGap.SelectedIndex)
        Assert.Equal(0D, f.DeltaUf)
        f.SubSelectedSklop(Zid, 46)
        Assert.Equal(1, f.ComboBoxKorekcijaAirGap.SelectedIndex)
        Assert.Equal(0.014695D, Math.Round(f.DeltaUf, 6))
        Assert.Equal(0.355D, E3.Rezerva4DecimalMatrix(Zid, 46))
    End Sub

    <Fact>
    Public Sub CommandsPreviousNextAndMoveWalkAndReorderTheList()
        Dim m = Forms.MDIParent1
        Dim f = Forms.FormS1
        Ucitaj(47, "[1=^Mc#2][2=^Bf#20][3=^Ље#10][4=^Me#1]")
        Ucitaj(48, Opeka)
        f.SubSelectedSklop(Zid, 47)

        m.GoToNextToolStripMenuItem.PerformClick()
        Assert.Equal(48, E3.SelRow)
        Assert.Equal("T48", f.SelectedSklopID)
        Assert.Equal(Opeka, f.TextBoxCode.Text)
        m.GoToPreviousToolStripMenuItem.PerformClick()
        Assert.Equal(47, E3.SelRow)
        Assert.Equal(0.359D, E3.UMatrix(Zid, 47))

        ' T47 moves down below T48, with its code and U.
        m.MoveDownToolStripMenuItem.PerformClick()
        Assert.Equal("T48", E3.IDMatrix(Zid, 47))
        Assert.Equal("T47", E3.IDMatrix(Zid, 48))
        Assert.Equal(Opeka, E3.CodeMatrix(Zid, 47))
        Assert.Equal(0.359D, E3.UMatrix(Zid, 48))
        Assert.Equal("T48", CStr(f.DataGridViewSklopovi("ColID", 46).Value))
        Assert.Equal("T47", CStr(f.DataGridViewSklopovi("ColID", 47).Value))
        ' ... and back up.
        f.SubSelectedSklop(Zid, 48)
        m.MoveUpToolStripMenuItem.PerformClick()
        Assert.Equal("T47", E3.IDMatrix(Zid, 47))
        Assert.Equal("T48", E3.IDMatrix(Zid, 48))

        ' The first and the last rows are the ends of the list.
        Dim prvi As String = E3.IDMatrix(Zid, 1)
        f.SubSelectedSklop(Zid, 1)
        m.GoToPreviousToolStripMenuItem.PerformClick()
        m.MoveUpToolStripMenuItem.PerformClick()
        Assert.Equal(1, E3.SelRow)
        Assert.Equal(prvi, E3.IDMatrix(Zid, 1))
        f.SubSelectedSklop(Zid, 49)
        m.GoToNextToolStripMenuItem.PerformClick()
        Assert.Equal(49, E3.SelRow)
    End Sub

    <Fact>
    Public Sub CopyOnClipboardAndPasteFromClipboardBringTheAssembliesBack()
        Dim m = Forms.MDIParent1
        Ucitaj(47, Opeka)
        E3.AMatrix(Zid, 47) = 12.5D
        E3.OpisMatrix(Zid, 47) = "Zid prema dvorištu"

        m.CopyOnClipboardToolStripMenuItem.PerformClick()
        Dim kod As String = Clipboard.GetText()
        Assert.Equal(Forms.FormCopy.TextBoxCodeOut.Text, kod)
        Assert.Contains("Zid prema dvorištu", kod)

        E3.IDMatrix(Zid, 47) = "" : E3.CodeMatrix(Zid, 47) = "" : E3.OpisMatrix(Zid, 47) = ""
        E3.AMatrix(Zid, 47) = 0 : E3.UMatrix(Zid, 47) = 0 : E3.RseMatrix(Zid, 47) = 0
        m.PasteFromClipboardToolStripMenuItem.PerformClick()
        Assert.Equal("T47", E3.IDMatrix(Zid, 47))
        Assert.Equal(Opeka, E3.CodeMatrix(Zid, 47))
        Assert.Equal("Zid prema dvorištu", E3.OpisMatrix(Zid, 47))
        Assert.Equal(12.5D, E3.AMatrix(Zid, 47))
        Assert.Equal(0.333D, E3.UMatrix(Zid, 47))
        Assert.Equal(0.04D, E3.RseMatrix(Zid, 47))
        Assert.Equal("T47", CStr(Forms.FormS1.DataGridViewSklopovi("ColID", 46).Value))
    End Sub

    <Fact>
    Public Sub AnAssemblyFromTheLibraryIsTakenIntoTheSelectedRow()
        Dim f = Forms.FormS1
        Ucitaj(49, "")
        Klik(f.ButtonBiblioteka)
        Dim m2 = Forms.FormM2
        Assert.True(m2.Visible)
        ' 113: brick 25 cm with mortar joints (Ob 12 cm + Mc 1 cm), 10 cm EPS:
        ' λ = (0.76·12 + 0.87·1)/13 → R 0.325; ΣR = 0.023 + 0.325 + 0.014 + 2.5 + 0.007 + 0.17 = 3.039
        m2.TreeView1.SelectedNode = Cvor(m2.TreeView1.Nodes, "113")
        Klik(m2.ButtonOK)
        Assert.Equal("[1=^Mc#2][2=$Ob(12)Mc(1)#25]C[3=^Me#2][4=^Ље#10][5=^Me#1]", E3.CodeMatrix(Zid, 49))
        Assert.Equal(E3.CodeMatrix(Zid, 49), f.TextBoxCode.Text)
        Assert.Equal(0.329D, E3.UMatrix(Zid, 49))
        Assert.Equal(1D, E3.AMatrix(Zid, 49))
        Assert.Equal(0.6D, E3.FaktorAlfaMatrix(Zid, 49))
    End Sub

    ''' <summary>
    ''' Commands > 3D > Import asemblies takes a tab-separated table from the clipboard, rows ended by LF as
    ''' this system copies them: its first column is dropped, then type, ID and the areas E, S, W, N and other.
    ''' </summary>
    <Fact>
    Public Sub ImportAssembliesTakesATableWithLfLineEnds()
        Const Tip As Integer = 25
        Clipboard.SetText("Nr" & vbTab & "Tip" & vbTab & "X" & vbTab & "ID" & vbTab & "E" & vbTab & "S" & vbTab & "W" & vbTab & "N" & vbTab & "Ost" & vbLf &
                          "1" & vbTab & Tip & vbTab & "x" & vbTab & "I1" & vbTab & "10" & vbTab & "5" & vbTab & "0" & vbTab & "2" & vbTab & "1" & vbLf &
                          "2" & vbTab & Tip & vbTab & "x" & vbTab & "I2" & vbTab & "3" & vbTab & "0" & vbTab & "0" & vbTab & "0" & vbTab & "0" & vbLf)
        Try
            Forms.MDIParent1.ImportAsebliesToolStripMenuItem.PerformClick()
            Assert.Equal({"I1", "I2"}, {E3.IDMatrix(Tip, 1), E3.IDMatrix(Tip, 2)})
            Assert.Equal({18D, 3D}, {E3.AMatrix(Tip, 1), E3.AMatrix(Tip, 2)})
        Finally
            Forms.FormImportModel.Close()
            For r As Integer = 1 To 2
                E3.IDMatrix(Tip, r) = Nothing : E3.OmotacBooleanMatrix(Tip, r) = False
                For Each a As Decimal(,) In {E3.AMatrix, E3.AMatrix_E, E3.AMatrix_S, E3.AMatrix_W, E3.AMatrix_N, E3.Rezerva7DecimalMatrix,
                                             E3.UmaxMatrix, E3.FxMatrix, E3.RsiMatrix, E3.RseMatrix}
                    a(Tip, r) = 0
                Next
            Next
        End Try
    End Sub

    ''' <summary>An empty area field of the pasted table counts as 0: 10 + 0 + 0 + 2 + 1 = 13.</summary>
    <Fact>
    Public Sub ImportAssembliesTakesAnEmptyAreaAsZero()
        Const Tip As Integer = 25
        Clipboard.SetText("Nr" & vbTab & "Tip" & vbTab & "X" & vbTab & "ID" & vbTab & "E" & vbTab & "S" & vbTab & "W" & vbTab & "N" & vbTab & "Ost" & vbLf &
                          "1" & vbTab & Tip & vbTab & "x" & vbTab & "I1" & vbTab & "10" & vbTab & "" & vbTab & "0" & vbTab & "2" & vbTab & "1" & vbLf)
        Try
            Forms.MDIParent1.ImportAsebliesToolStripMenuItem.PerformClick()
            Assert.Equal("I1", E3.IDMatrix(Tip, 1))
            Assert.Equal(0D, E3.AMatrix_S(Tip, 1))
            Assert.Equal(13D, E3.AMatrix(Tip, 1))
        Finally
            Forms.FormImportModel.Close()
            E3.IDMatrix(Tip, 1) = Nothing : E3.OmotacBooleanMatrix(Tip, 1) = False
            For Each a As Decimal(,) In {E3.AMatrix, E3.AMatrix_E, E3.AMatrix_S, E3.AMatrix_W, E3.AMatrix_N, E3.Rezerva7DecimalMatrix,
                                         E3.UmaxMatrix, E3.FxMatrix, E3.RsiMatrix, E3.RseMatrix}
                a(Tip, 1) = 0
            Next
        End Try
    End Sub

    ''' <summary>
    ''' Fourteen layers, as many as the table and the layer list offer: seven times 1 cm mortar (R
    ''' 0.01/0.87 = 0.011) and 5 cm brick (0.05/0.76 = 0.066). Layer 14 is calculated, Rse follows it,
    ''' and a thickness change keeps layer 14 in the assembly's code.
    ''' </summary>
    <Fact>
    Public Sub FourteenLayersAreCalculatedAndKeptInTheCode()
        Dim f = Forms.FormS1
        Dim s2 = Forms.FormS2
        Dim code As String = ""
        For n As Integer = 1 To 14
            code &= "[" & n & "=^" & If(n Mod 2 = 1, "Mc#1", "Ob#5") & "]"
        Next
        Ucitaj(39, code)
        Assert.Equal(14, s2.nSlojeva)
        Assert.Equal(0.066D, s2.SlojR(14))
        Assert.Equal(0.04D, s2.SlojR(15))
        Assert.Equal("Ob", CStr(f.DataGridView1("ColumnSifra", 13).Value))

        f.SubSelectSlojButton(1)             ' as a click on layer 1
        f.TextBoxMatDeb.Text = "2"
        Assert.Equal(code.Replace("[1=^Mc#1]", "[1=^Mc#2]"), E3.CodeMatrix(Zid, 39))
        Assert.Equal("5", CStr(f.DataGridView1("ColumnD", 13).Value))

        ' The Romanian rules give every row of the Slojevi tab its R.
        Forms.FormIntro.PropisiSelected = 4
        f.TabControl2.SelectedIndex = 1
        f.SubTabControl2Click()
        Assert.Equal("0.066", CStr(f.DataGridView1("ColumnRbasic", 13).Value).Replace(",", "."))
    End Sub

    ''' <summary>
    ''' The d,p' column is the drop of the saturation pressure across each layer of the wall just
    ''' calculated, not of the one before it.
    ''' </summary>
    <Fact>
    Public Sub ThePressureDropColumnFollowsTheWallJustCalculated()
        Dim s2 = Forms.FormS2
        Ucitaj(38, Opeka)
        Ucitaj(39, "[1=^Ље#10][2=^Ob#25]")
        For i As Integer = 1 To 3
            Assert.Equal(Format(s2.SlojPprim(i - 1) - s2.SlojPprim(i), "0.000"), CStr(s2.DataGridView1.Item("ColumndPprim", i + 1).Value))
        Next
        Assert.Equal(Format(s2.PinternoPrim - s2.SlojPprim(0), "0.000"), CStr(s2.DataGridView1.Item("ColumndPprim", 1).Value))
    End Sub

    ''' <summary>
    ''' A copy of an empty layer is refused (its message box is answered as it opens) and leaves the
    ''' layer copied before it to be pasted.
    ''' </summary>
    <Fact>
    Public Sub ARefusedCopyOfAnEmptyLayerKeepsTheLayerCopiedBefore()
        Dim f = Forms.FormS1
        Ucitaj(37, Opeka)
        f.SubSelectSlojButton(1)
        Klik(f.ButtonCopy)
        f.SubSelectSlojButton(3)
        Assert.NotNull(AnswerBox(Sub() Klik(f.ButtonCopy), DialogResult.OK))
        Klik(f.ButtonPaste)
        Assert.Equal(Opeka & "[3=^Ob#25]", E3.CodeMatrix(Zid, 37))
    End Sub

    ''' <summary>The layer sketch in a free orientation draws a wall laid from the inside (orientation 1).</summary>
    <Fact>
    Public Sub TheOrientedSketchDrawsAWallLaidFromTheInside()
        Dim pb = Forms.FormS1.PictureBoxSklop
        Dim orijentacija As Integer = ModuleS1.OrijentacijaSklopa
        Ucitaj(36, Opeka)
        ModuleS1.SubOrijentacija(Zid)
        Try
            Assert.Equal(1, ModuleS1.OrijentacijaSklopa)
            Using bm As New Bitmap(pb.Width, pb.Height), g As Graphics = Graphics.FromImage(bm)
                ModuleS1.SubDraw2(pb, New PaintEventArgs(g, New Rectangle(0, 0, bm.Width, bm.Height)), True, 1)
                ' Layer 1's outline runs along y = 30, where the walk starts.
                Assert.Equal(Color.Black.ToArgb(), bm.GetPixel(bm.Width \ 2, 30).ToArgb())
            End Using
        Finally
            ModuleS1.OrijentacijaSklopa = orijentacija
        End Try
    End Sub

    ''' <summary>
    ''' With the markers off and the highlight on, the magenta frame of the selected layer 2 lies below
    ''' layer 1, not on the top of the build-up where layer 1 starts.
    ''' </summary>
    <Fact>
    Public Sub WithoutMarkersTheHighlightFramesTheSelectedLayer()
        Dim f = Forms.FormS1
        Dim pb = f.PictureBoxSklop
        Dim isticanje As Boolean = f.CheckBoxHighlightSelected.Checked
        Ucitaj(35, Opeka)
        Try
            f.CheckBoxAntene.Checked = False
            f.CheckBoxHighlightSelected.Checked = True
            f.SubSelectSlojButton(2)             ' as a click on layer 2's row
            Using bm As New Bitmap(pb.Width, pb.Height)
                pb.DrawToBitmap(bm, New Rectangle(0, 0, bm.Width, bm.Height))
                Dim roza = Enumerable.Range(0, bm.Height).Where(Function(y) bm.GetPixel(bm.Width \ 2, y).ToArgb() = Color.Magenta.ToArgb()).ToList()
                ' The paint leaves dy on the top of layer 1; the frame's 3 px pen reaches 1 px above its edge.
                Assert.NotEmpty(roza)
                Assert.True(roza.Min() > ModuleS1.dy + 2, "frame from y " & roza.Min() & ", layer 1 from y " & ModuleS1.dy)
            End Using
        Finally
            f.CheckBoxHighlightSelected.Checked = isticanje
            f.CheckBoxAntene.Checked = True
        End Try
    End Sub
End Class

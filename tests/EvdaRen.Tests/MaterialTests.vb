Imports EvdaRen.My
Imports System.Linq
Imports System.Collections.Generic

''' <summary>
''' The materials library (issue 7): View > Materijali (FormM1) browses the catalogue trees and
''' transfers a material into the selected layer of FormS1, an unknown ID, the λ correction, and the
''' catalogue holding every material the trees and the library assemblies name.
''' </summary>
Public Class MaterialTests
    Inherits AssemblyFixture

    ''' <summary>Opens View > Materijali with library 1 and selects the node of material id.</summary>
    Private Shared Function Odaberi(id As String) As FormM1
        Forms.MDIParent1.MaterijaliToolStripMenuItem1.PerformClick()
        Dim f1 = Forms.FormM1
        Assert.True(f1.Visible)
        f1.ComboBoxBiblioteka.SelectedIndex = 0
        f1.TreeView1.SelectedNode = Nothing
        f1.TreeView1.SelectedNode = Cvor(f1.TreeView1.Nodes, id)
        Return f1
    End Function

    <Fact>
    Public Sub PickingAMaterialSetsTheValuesOfTheSelectedLayerAndTheU()
        Ucitaj(40, "[1=^Ob#25][2=^Ље#10]")
        Assert.Equal(0.333D, E3.UMatrix(Zid, 40))
        Klik(Forms.FormS1.ButtonSloj2)
        Dim f1 = Odaberi("Љк")
        f1.SourceForm = ""                  ' into FormS1, not the Romanian layer list
        Assert.Equal("Љк", f1.LabelTag.Text)
        Assert.Equal("Љк", f1.TextBoxMatID.Text)
        Assert.Equal(1, f1.ComboBoxSloj.SelectedIndex)
        f1.TextBoxDefaultDebljina.Text = "10"
        f1.ComboBoxMat.SelectedIndex = 0
        Klik(f1.ButtonTransfer)

        ' XPS: λ 0.035, ρ 33, c 1450, μ 150, 10 cm.
        Assert.Equal("Љк", ModuleS1.SMatID(2))
        Assert.Equal(f1.TreeView1.SelectedNode.Text, ModuleS1.SMatOpis(2))
        Assert.Equal(0.035, ModuleS1.SMatLa(2))
        Assert.Equal(33.0, ModuleS1.SMatRo(2))
        Assert.Equal(1450.0, ModuleS1.SMatCe(2))
        Assert.Equal(150.0, ModuleS1.SMatMi(2))
        Assert.Equal(10.0, ModuleS1.SMatDeb(2))
        Assert.Equal("Љк", CStr(Forms.FormS1.DataGridView1("ColumnSifra", 1).Value))
        Assert.Equal("[1=^Ob#25][2=^Љк#10]", E3.CodeMatrix(Zid, 40))
        ' U = 1/(0.13 + 0.329 + 0.1/0.035 → 2.857 + 0.04) = 1/3.356 = 0.298
        Assert.Equal(0.298D, E3.UMatrix(Zid, 40))
    End Sub

    <Fact>
    Public Sub AnUnknownMaterialIdGivesALayerWithoutNameOrValues()
        ' The unknown layer adds nothing: U = 1/(0.13 + 0.329 + 0.04) = 2.004
        Ucitaj(40, "[1=^Ob#25][2=^Zz#10]")
        Assert.Equal("Zz", ModuleS1.SMat1ID(2))
        Assert.Equal("", ModuleS1.SMat1Opis(2))
        Assert.Equal(0.0, ModuleS1.SMat1La(2))
        Assert.Equal(0.0, ModuleS1.SMat1Ro(2))
        Assert.Equal(0.0, ModuleS1.SMat1Mi(2))
        Assert.Equal(2.004D, E3.UMatrix(Zid, 40))

        ' In the library the unknown ID replaces the last material and leaves nothing to transfer.
        Dim f1 = Odaberi("Ље")
        Assert.True(f1.ButtonTransfer.Visible)
        f1.LabelTag.Text = "Zz"
        f1.SubSelectMaterial(f1.TreeView1, Nothing)
        Assert.False(ModuleM1.FunData("Zz"))
        Assert.Equal("Zz", f1.TextBoxMatID.Text)
        Assert.Equal("", ModuleM1.MatOpis)
        Assert.Equal(0.0, ModuleM1.MatLa)
        Assert.Equal(0.0, ModuleM1.MatRo)
        Assert.Equal(0D, ModuleM1.MatDeb)
        Assert.False(f1.ButtonTransfer.Visible)
    End Sub

    <Fact>
    Public Sub TheCorrectionFactorRaisesTheConductivityOfTheLayer()
        Dim s = Forms.FormRumunijaSlojevi
        Dim g As DataGridView = s.DataGridView1
        Dim f1 As FormM1 = Nothing
        Try
            s.Show()
            f1 = Odaberi("Љν")                                   ' stone wool, λ 0.039
            ' What the Romanian layer list's Materijali button does (its panel is hidden).
            f1.SourceForm = s.Name
            f1.TextBoxDefaultDebljina.Text = "10"

            ' Mineral wool, wet: c = 1.6
            Klik(f1.ButtonKorekcije)
            Dim k = Forms.FormRumunijaKorekcije
            k.ComboBoxGrupa.SelectedIndex = 7
            k.ComboBoxPodgrupa.SelectedIndex = 2
            Klik(k.ButtonOK)
            Assert.Equal(1.6D, ModuleM1.MatKorekcija)

            s.SlojSelected = 5
            Klik(f1.ButtonTransfer)
            ' λc = 0.039·1.6 = 0.0624; R = 0.1/0.039 = 2.564, Rc = 0.1/0.0624 = 1.603
            Assert.Equal(f1.TreeView1.SelectedNode.Text, CStr(g("ColumnOpis", 5).Value))
            Assert.Equal(0.039, CDbl(g("ColumnLa", 5).Value))
            Assert.Equal(1.6D, CDec(g("ColumnKorekcija", 5).Value))
            Assert.Equal(Format(0.062, "0.000"), CStr(g("ColumnLaKor", 5).Value))
            Assert.Equal(Format(2.564, "0.000"), CStr(g("ColumnRbasic", 5).Value))
            Assert.Equal(Format(1.603, "0.000"), CStr(g("ColumnRkor", 5).Value))

            ' No factor (0) counts as 1.
            f1.TextBoxKorekcija.Text = "0"
            Klik(f1.ButtonTransfer)
            Assert.Equal(1D, CDec(g("ColumnKorekcija", 5).Value))
            Assert.Equal(Format(0.039, "0.000"), CStr(g("ColumnLaKor", 5).Value))
            Assert.Equal(Format(2.564, "0.000"), CStr(g("ColumnRkor", 5).Value))
        Finally
            For Each kol As String In {"ColumnOpis", "ColumnD", "ColumnLa", "ColumnRo", "ColumnCe", "ColumnMi", "ColumnKorekcija", "ColumnLaKor", "ColumnRbasic", "ColumnRkor"}
                g(kol, 5).Value = Nothing
            Next
            If f1 IsNot Nothing Then
                f1.SourceForm = ""
                f1.TextBoxKorekcija.Text = ""
            End If
        End Try
    End Sub

    <Fact>
    Public Sub EveryLibraryShowsItsTreeAndEveryMaterialNodeIsInTheCatalogue()
        Dim f1 = Odaberi("Ље")
        Assert.Equal(5, f1.ComboBoxBiblioteka.Items.Count)
        For Each n As Integer In {1, 2, 3, 11}
            f1.ComboBoxBiblioteka.SelectedIndex = f1.ComboBoxBiblioteka.Items.IndexOf(f1.FunNazivBiblioteke(n))
            Assert.Equal(n, f1.Biblioteka)
            Dim tv As TreeView = f1.FunTreeViewBiblioteke(n)
            Assert.True(tv.Visible)
            If n <> 1 Then Assert.False(f1.TreeView1.Visible)
            For Each c As TreeNode In SviCvorovi(tv.Nodes)
                tv.SelectedNode = c
                Dim id As String = CStr(c.Tag)
                If id = "" Then
                    Assert.False(f1.ButtonTransfer.Visible, c.Text)
                Else
                    Assert.True(f1.ButtonTransfer.Visible, id)
                    Assert.Equal(id, f1.TextBoxMatID.Text)
                    Assert.Equal(c.Text, ModuleM1.MatOpis)
                    Assert.True(ModuleM1.MatRo > 0 And ModuleM1.MatCe > 0 And ModuleM1.MatMi > 0 And ModuleM1.MatDeb > 0, id)
                End If
            Next
        Next
        ' A library without catalogue data shows its name only.
        f1.ComboBoxBiblioteka.SelectedIndex = f1.ComboBoxBiblioteka.Items.IndexOf("AMF")
        Assert.Equal(1, f1.TreeView4.Nodes.Count)
        Assert.Equal("AMF", f1.TreeView4.Nodes(0).Text)
    End Sub

    <Fact>
    Public Sub EveryLayerOfTheLibraryAssembliesIsInTheCatalogue()
        Ucitaj(49, "")
        Klik(Forms.FormS1.ButtonBiblioteka)
        Dim m2 = Forms.FormM2
        Dim nema As New List(Of String)
        Dim broj As Integer = 0
        For Each c As TreeNode In SviCvorovi(m2.TreeView1.Nodes)
            Dim tag As Integer = CInt(Val(c.Tag))
            If tag < 100 Or tag > 100000 Then Continue For
            m2.TreeView1.SelectedNode = c
            broj += 1
            Assert.True(ModuleS1.nSlojeva > 0, CStr(tag))
            For i As Integer = 1 To ModuleS1.nSlojeva
                If ModuleS1.SMat1La(i) <= 0 Or ModuleS1.SMat1Opis(i) = "" Then nema.Add(tag & ":" & ModuleS1.SMat1ID(i))
                If ModuleS1.SHet(i) AndAlso (ModuleS1.SMat2La(i) <= 0 Or ModuleS1.SMat2Opis(i) = "") Then nema.Add(tag & ":" & ModuleS1.SMat2ID(i))
            Next
        Next
        Assert.Equal(50, broj)
        Assert.Empty(nema)
    End Sub
End Class

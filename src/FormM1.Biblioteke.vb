Partial Public Class FormM1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Library number n (1 to 11) is tree TreeViewn; the names are those SubLicencaType lists.
    ''' </summary>
    Function FunNazivBiblioteke(ByVal n As Integer) As String
        Select Case n
            Case 1 : Return JezikNamespace.Pravilnik(FormIntro.Jezik)
            Case 2 : Return "Obvivel Insulation"
            Case 3 : Return "Obvivel"
            Case 4 : Return "AMF"
            Case 5 : Return "Zorka"
            Case 6 : Return "Wienerberger, Ytong"
            Case 7 : Return "BASF, Austrotherm"
            Case 8 : Return "Henkel, Termika Zrenjanin, Sika, Villas"
            Case 9 : Return "Spec"
            Case 10 : Return "Bekament"
            Case 11 : Return "Tradicionalni materijali"
        End Select
        Return ""
    End Function

    Function FunTreeViewBiblioteke(ByVal n As Integer) As TreeView
        Select Case n
            Case 1 : Return TreeView1
            Case 2 : Return TreeView2
            Case 3 : Return TreeView3
            Case 4 : Return TreeView4
            Case 5 : Return TreeView5
            Case 6 : Return TreeView6
            Case 7 : Return TreeView7
            Case 8 : Return TreeView8
            Case 9 : Return TreeView9
            Case 10 : Return TreeView10
            Case 11 : Return TreeView11
        End Select
        Return TreeView0
    End Function

    ''' <summary>
    ''' Builds the tree of library biblioteka from the catalogue (ModuleM1.KatalogMaterijala) in the
    ''' program language: group nodes carry an empty Tag, material nodes their ID. A library the
    ''' catalogue holds nothing for shows its name only.
    ''' </summary>
    Sub SubPopuniTreeView(ByVal tv As TreeView, ByVal biblioteka As Integer)
        Dim p() As String
        Dim Cvor As TreeNode
        tv.BeginUpdate()
        tv.Nodes.Clear()
        For Each Linija As String In KatalogMaterijala
            p = Linija.Split("|"c)
            If CInt(p(1)) <> biblioteka Then Continue For
            Select Case p(0)
                Case "G"
                    Cvor = tv.Nodes.Add(p(2), FunTekstJezika(p(3), p(4)))
                    Cvor.Tag = ""
                Case "M"
                    Cvor = tv.Nodes(p(2)).Nodes.Add(p(3), FunTekstJezika(p(4), p(5)))
                    Cvor.Tag = p(3)
                Case "R"
                    Cvor = tv.Nodes(p(2)).Nodes.Add(p(3), FunOpisMaterijala(p(3)))
                    Cvor.Tag = p(3)
            End Select
        Next
        If tv.Nodes.Count = 0 Then
            Cvor = tv.Nodes.Add(FunNazivBiblioteke(biblioteka))
            Cvor.Tag = ""
        End If
        tv.EndUpdate()
    End Sub

    Public Sub SubJezikTreeView1()
        SubPopuniTreeView(TreeView1, 1)
    End Sub

    Public Sub SubJezikTreeView2()
        SubPopuniTreeView(TreeView2, 2)
    End Sub

    Public Sub SubJezikTreeView3()
        SubPopuniTreeView(TreeView3, 3)
    End Sub

    ''' <summary>
    ''' Shows the tree of the chosen library (by its name, so the trees keep their libraries under
    ''' every licence type); a tree not yet built is built now.
    ''' </summary>
    Private Sub ComboBoxBiblioteka_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxBiblioteka.SelectedIndexChanged
        Biblioteka = 0
        For n As Integer = 1 To 11
            If FunNazivBiblioteke(n) = ComboBoxBiblioteka.Text Then Biblioteka = n
        Next
        Dim tv As TreeView = FunTreeViewBiblioteke(Biblioteka)
        If tv.Nodes.Count = 0 Then SubPopuniTreeView(tv, Biblioteka)
        For n As Integer = 0 To 11
            FunTreeViewBiblioteke(n).Visible = False
        Next
        tv.Visible = True
        LabelTag.Text = ""
        SubVisible(False)
    End Sub

    ''' <summary>
    ''' A material node selects its material; a group node leaves nothing to transfer.
    ''' </summary>
    Private Sub TreeView_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView0.AfterSelect, TreeView1.AfterSelect, TreeView2.AfterSelect, TreeView3.AfterSelect, TreeView4.AfterSelect, TreeView5.AfterSelect, TreeView6.AfterSelect, TreeView7.AfterSelect, TreeView8.AfterSelect, TreeView9.AfterSelect, TreeView10.AfterSelect, TreeView11.AfterSelect
        LabelTag.Text = CStr(e.Node.Tag)
        SubSelectMaterial(sender, e)
    End Sub

    ''' <summary>
    ''' A double click on a material transfers it into the selected layer at once.
    ''' </summary>
    Private Sub TreeView_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TreeView0.MouseDoubleClick, TreeView1.MouseDoubleClick, TreeView2.MouseDoubleClick, TreeView3.MouseDoubleClick, TreeView4.MouseDoubleClick, TreeView5.MouseDoubleClick, TreeView6.MouseDoubleClick, TreeView7.MouseDoubleClick, TreeView8.MouseDoubleClick, TreeView9.MouseDoubleClick, TreeView10.MouseDoubleClick, TreeView11.MouseDoubleClick
        If LabelTag.Text <> "" And MatLa > 0 Then SubTransfer(True)
    End Sub

    ''' <summary>
    ''' The λ correction factor comes from FormRumunijaKorekcije, which writes it into
    ''' TextBoxKorekcija.
    ''' </summary>
    Private Sub ButtonKorekcije_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKorekcije.Click
        FormRumunijaKorekcije.SourceForm = Me.Name
        FormRumunijaKorekcije.Show()
        FormRumunijaKorekcije.BringToFront()
    End Sub

    Private Sub TextBoxKorekcija_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxKorekcija.TextChanged
        FormNumeric.SubConvertStringToNumber(TextBoxKorekcija.Text)
        MatKorekcija = FormNumeric.NumberFromString
    End Sub

    Private Sub ButtonCancle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancle.Click
        Me.Visible = False
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        If LinkLabel1.Text <> "" Then FormIntro.SubOtvoriAdresu(LinkLabel1.Text)
    End Sub

    ''' <summary>
    ''' Each logo selects its library.
    ''' </summary>
    Private Sub PictureBoxLogo2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxLogo2.Click
        ComboBoxBiblioteka.SelectedIndex = ComboBoxBiblioteka.Items.IndexOf(FunNazivBiblioteke(2))
    End Sub

    Private Sub PictureBoxLogo3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxLogo3.Click
        ComboBoxBiblioteka.SelectedIndex = ComboBoxBiblioteka.Items.IndexOf(FunNazivBiblioteke(3))
    End Sub

    Private Sub PictureBoxLogo4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxLogo4.Click
        ComboBoxBiblioteka.SelectedIndex = ComboBoxBiblioteka.Items.IndexOf(FunNazivBiblioteke(4))
    End Sub

End Class

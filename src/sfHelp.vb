''' <summary>
''' Shows the application's help pages in a form that pairs a topic tree with an embedded web
''' browser. Picking a tree node maps the node's Name to an HTML file in the Help folder beside the
''' executable and loads it into WebBrowser1. The toolbar buttons go home, back and forward. All
''' three routes drive the same WebBrowser1, so its history mixes pages opened from the tree with
''' those opened by the home button.
''' </summary>
Public Class sfHelp

    ''' <summary>
    ''' Nothing is loaded here, so any page shown before the user acts comes from the designer's
    ''' settings on WebBrowser1, not from this handler.
    ''' </summary>
    Private Sub sfHelp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' Going home does not change the tree's selection, so the highlighted node and the displayed
    ''' page can disagree afterwards.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' The home page is the first topic of the tree, "O programu".
        WebBrowser1.Navigate(My.Application.Info.DirectoryPath + "/Help/Oprogramu.htm")
    End Sub

    ''' <summary>
    ''' GoBack walks WebBrowser1's own history, which holds every page reached from the tree or the
    ''' home button. When there is no earlier page it returns False and nothing changes, so the
    ''' button needs no guard.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        WebBrowser1.GoBack()
    End Sub
    ''' <summary>
    ''' Mirrors the back button. Forward history exists only after a GoBack and is dropped by any
    ''' new Navigate from the tree or the home button.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        WebBrowser1.GoForward()
    End Sub

    ''' <summary>
    ''' AfterSelect fires only when the selection changes, whether by mouse or keyboard. After Back,
    ''' Forward or Home, clicking the node that is already selected does not reload its page;
    ''' another node must be chosen first.
    ''' </summary>
    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        ' Pages are chosen by the node's Name set in the designer, not by its visible Text, so
        ' renaming a node in the designer changes which page it opens. A node whose Name has no
        ' branch below, such as the group node "Projekat", loads nothing and leaves the previous
        ' page on screen. The group node "Sklopovi" opens Sklopovi1.htm.
        Dim tip As String = TreeView1.SelectedNode.Name
        ' Names are tested in order and the first exact match wins. Each path is the executable's
        ' folder joined with "/Help/" and the file name; for example, with the program in C:\App,
        ' the node "Vetar" gives "C:\App/Help/Vetar.htm".
        If tip = "Oprogramu" Then
            WebBrowser1.Navigate(My.Application.Info.DirectoryPath + "/Help/Oprogramu.htm")
        ElseIf tip = "Oprojektu" Then
            ' The node name and the file name differ here: "Oprojektu" opens Projekat.htm.
            WebBrowser1.Navigate(My.Application.Info.DirectoryPath + "/Help/Projekat.htm")
        ElseIf tip = "NoviProjekat" Then
            WebBrowser1.Navigate(My.Application.Info.DirectoryPath + "/Help/NoviProjekat.htm")
        ElseIf tip = "SnimanjeProjekta" Then
            WebBrowser1.Navigate(My.Application.Info.DirectoryPath + "/Help/SnimanjeProjekta.htm")
        ElseIf tip = "OtvaranjeProjekta" Then
            WebBrowser1.Navigate(My.Application.Info.DirectoryPath + "/Help/OtvaranjeProjekta.htm")
        ElseIf tip = "TipZgrade" Then
            WebBrowser1.Navigate(My.Application.Info.DirectoryPath + "/Help/TipZgrade.htm")
        ElseIf tip = "NamenaZgrade" Then
            WebBrowser1.Navigate(My.Application.Info.DirectoryPath + "/Help/NamenaZgrade.htm")
        ElseIf tip = "NamenaZgradeZaEnRazred" Then
            WebBrowser1.Navigate(My.Application.Info.DirectoryPath + "/Help/NamenaZgradeZaEnRazred.htm")
        ElseIf tip = "Link1" Then
            WebBrowser1.Navigate(My.Application.Info.DirectoryPath + "/Help/Link1.htm")
        ElseIf tip = "Lokacija" Then
            WebBrowser1.Navigate(My.Application.Info.DirectoryPath + "/Help/Lokacija.htm")
        ElseIf tip = "Vetar" Then
            WebBrowser1.Navigate(My.Application.Info.DirectoryPath + "/Help/Vetar.htm")
        ElseIf tip = "Vetar1" Then
            WebBrowser1.Navigate(My.Application.Info.DirectoryPath + "/Help/Vetar1.htm")
        ElseIf tip = "Vetar2" Then
            WebBrowser1.Navigate(My.Application.Info.DirectoryPath + "/Help/Vetar2.htm")
        ElseIf tip = "Vetar3" Then
            WebBrowser1.Navigate(My.Application.Info.DirectoryPath + "/Help/Vetar3.htm")
        ElseIf tip = "VrsteKonstrukcija" Then
            WebBrowser1.Navigate(My.Application.Info.DirectoryPath + "/Help/VrsteKonstrukcija.htm")
        ElseIf tip = "NoviSklop1" Then
            WebBrowser1.Navigate(My.Application.Info.DirectoryPath + "/Help/NoviSklop1.htm")
        ElseIf tip = "NoviSklop2" Then
            WebBrowser1.Navigate(My.Application.Info.DirectoryPath + "/Help/NoviSklop2.htm")
        ElseIf tip = "NoviSklop3" Then
            WebBrowser1.Navigate(My.Application.Info.DirectoryPath + "/Help/NoviSklop3.htm")
        ElseIf tip = "NoviSklop5" Then
            WebBrowser1.Navigate(My.Application.Info.DirectoryPath + "/Help/NoviSklop5.htm")
        ElseIf tip = "NoviSklop6" Then
            WebBrowser1.Navigate(My.Application.Info.DirectoryPath + "/Help/NoviSklop6.htm")
        ElseIf tip = "NoviSklop7" Then
            WebBrowser1.Navigate(My.Application.Info.DirectoryPath + "/Help/NoviSklop7.htm")
        ElseIf tip = "NoviSklop8" Then
            WebBrowser1.Navigate(My.Application.Info.DirectoryPath + "/Help/NoviSklop8.htm")
        ElseIf tip = "NoviSklop9" Then
            WebBrowser1.Navigate(My.Application.Info.DirectoryPath + "/Help/NoviSklop9.htm")
        ElseIf tip = "Sklopovi" Then
            WebBrowser1.Navigate(My.Application.Info.DirectoryPath + "/Help/Sklopovi1.htm")
        ElseIf tip = "deleteSklop" Then
            ' The node "deleteSklop" continues the NoviSklop page series and opens
            ' NoviSklop10.htm, not a file named after itself.
            WebBrowser1.Navigate(My.Application.Info.DirectoryPath + "/Help/NoviSklop10.htm")
        ElseIf tip = "Slojevi" Then
            WebBrowser1.Navigate(My.Application.Info.DirectoryPath + "/Help/Slojevi.htm")
        ElseIf tip = "EditSloja" Then
            WebBrowser1.Navigate(My.Application.Info.DirectoryPath + "/Help/EditSloja.htm")
        ElseIf tip = "Materijali" Then
            WebBrowser1.Navigate(My.Application.Info.DirectoryPath + "/Help/Materijali.htm")
        ElseIf tip = "HomogenSloj" Then
            WebBrowser1.Navigate(My.Application.Info.DirectoryPath + "/Help/HomogenSloj.htm")
        ElseIf tip = "HeterogenSloj" Then
            WebBrowser1.Navigate(My.Application.Info.DirectoryPath + "/Help/HeterogenSloj.htm")
        ElseIf tip = "DijagramTemperatura" Then
            WebBrowser1.Navigate(My.Application.Info.DirectoryPath + "/Help/DijagramTemperatura.htm")
        ElseIf tip = "DijagramDifuzije" Then
            ' The node "DijagramDifuzije" opens Difuzija.htm, so its file name is not the node
            ' name.
            WebBrowser1.Navigate(My.Application.Info.DirectoryPath + "/Help/Difuzija.htm")
        ElseIf tip = "LetnjiRezim" Then
            WebBrowser1.Navigate(My.Application.Info.DirectoryPath + "/Help/LetnjiRezim.htm")
        ElseIf tip = "Omotac1" Then
            WebBrowser1.Navigate(My.Application.Info.DirectoryPath + "/Help/Omotac1.htm")
        ElseIf tip = "Omotac2" Then
            WebBrowser1.Navigate(My.Application.Info.DirectoryPath + "/Help/Omotac2.htm")
        ElseIf tip = "ToplotniGubici" Then
            WebBrowser1.Navigate(My.Application.Info.DirectoryPath + "/Help/ToplotniGubici.htm")
        ElseIf tip = "TransmisioniGubici" Then
            WebBrowser1.Navigate(My.Application.Info.DirectoryPath + "/Help/TransmisioniGubici.htm")
        ElseIf tip = "VentilacioniGubici" Then
            WebBrowser1.Navigate(My.Application.Info.DirectoryPath + "/Help/VentilacioniGubici.htm")
        ElseIf tip = "ToplotniDobici" Then
            WebBrowser1.Navigate(My.Application.Info.DirectoryPath + "/Help/ToplotniDobici.htm")
        ElseIf tip = "SolarniDobici" Then
            WebBrowser1.Navigate(My.Application.Info.DirectoryPath + "/Help/SolarniDobici.htm")
        ElseIf tip = "InterniDobici" Then
            WebBrowser1.Navigate(My.Application.Info.DirectoryPath + "/Help/InterniDobici.htm")
        ElseIf tip = "EnergetskiRazred" Then
            WebBrowser1.Navigate(My.Application.Info.DirectoryPath + "/Help/EnergetskiRazred.htm")
        ElseIf tip = "PrimarnaEnergija" Then
            ' A new help topic needs a designer node with a unique Name, a matching branch in this
            ' chain and its .htm file in the Help folder. Without the branch, selecting the node
            ' silently keeps the old page.
            WebBrowser1.Navigate(My.Application.Info.DirectoryPath + "/Help/PrimarnaEnergija.htm")
        End If
    End Sub
End Class

' Event handlers for FormE5. Four buttons lay the form out inside MDIParent1's area, using
' MDIParent1's dX, dY and w1 values and the width of FormNavigatorNew when it is visible. The help
' button opens a page chosen by the active tab. Paint events of the graph picture boxes are passed
' on to drawing routines. Other buttons open FormSistemi or FormAlbaniaGv beside this form.
' Property-grid selections put fixed explanatory text in MDIParent1's status label, and the copy
' button builds grid code from DataGridView2 and puts it on the clipboard.
Imports EvdaRen.JezikNamespace

Partial Public Class FormE5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The form spans from the navigator's right edge to MDIParent1.Width - dX. For example, with a
    ''' parent width of 1200, dX of 20 and a visible 200-wide navigator, the width is 980 and Left
    ''' is 200. With the navigator hidden, w is 0 and the form starts at the left edge.
    ''' </summary>
    Private Sub ButtonMaxWidth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMaxWidth.Click
        Dim w As Integer
        If FormNavigatorNew.Visible Then
            w = FormNavigatorNew.Width

        Else
            w = 0
        End If

        Me.Width = MDIParent1.Width - MDIParent1.dX - w
        Me.Left = w + 0

        ' The / operator gives a Double, and assigning it to Top rounds it to an Integer. For
        ' example, a Height of 800 and a dY of 40 give a Top of 380, so the form fills only the
        ' lower half of the area.
        Me.Top = (MDIParent1.Height - MDIParent1.dY) / 2

        Me.BringToFront()

    End Sub
    Private Sub ButtonNormalWidth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNormalWidth.Click
        Dim w As Integer
        If FormNavigatorNew.Visible Then
            w = FormNavigatorNew.Width

        Else
            w = 0
        End If

        ' The share w1 of the usable width is left empty on the left, and the navigator width is
        ' taken from the rest. For example, 1200, 20, w1 = 0.25 and w = 200 give a Width of 685
        ' and a Left of 495. Both width buttons therefore end at the same right edge, 1180 (Width
        ' - dX).
        Me.Width = (MDIParent1.Width - MDIParent1.dX) * (1 - MDIParent1.w1) - w
        Me.Left = w + (MDIParent1.Width - MDIParent1.dX) * MDIParent1.w1
        Me.Top = (MDIParent1.Height - MDIParent1.dY) / 2
        Me.BringToFront()
    End Sub
    Private Sub ButtonMaxHeight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMaxHeight.Click

        ' Height changes are left to SubExpand and SubColapse. These buttons do not touch width or
        ' position.
        SubExpand()

    End Sub

    Private Sub ButtonNormalHeight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNormalHeight.Click
        SubColapse()
    End Sub
    Private Sub ButtonHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHelp.Click
        ' Each tab index maps to one page under the Help folder of the application directory.
        ' Cases 4 and 5 have no statements, and VB cases do not fall through, so those tabs, and
        ' any index not listed, open no help.
        Select Case TabControl1.SelectedIndex
            Case 0
                sfHelp.WebBrowser1.Navigate(My.Application.Info.DirectoryPath & "/Help/TransmisioniGubici.htm")
                sfHelp.Show()
            Case 1
                sfHelp.WebBrowser1.Navigate(My.Application.Info.DirectoryPath & "/Help/VentilacioniGubici.htm")
                sfHelp.Show()
            Case 2
                sfHelp.WebBrowser1.Navigate(My.Application.Info.DirectoryPath & "/Help/SolarniDobici.htm")
                sfHelp.Show()
            Case 3
                sfHelp.WebBrowser1.Navigate(My.Application.Info.DirectoryPath & "/Help/InterniDobici.htm")
                sfHelp.Show()
            Case 4
            Case 5
            Case 6
                sfHelp.WebBrowser1.Navigate(My.Application.Info.DirectoryPath & "/Help/EnergetskiRazred.htm")
                sfHelp.Show()
            Case 7
                sfHelp.WebBrowser1.Navigate(My.Application.Info.DirectoryPath & "/Help/PrimarnaEnergija.htm")
                sfHelp.Show()
        End Select
    End Sub

    ''' <summary>
    ''' Each paint handler passes its sender and event arguments on unchanged. The graph is
    ''' therefore redrawn with the picture box's own Graphics on every repaint.
    ''' </summary>
    Private Sub PictureBoxPrimarnaEnergijaSuma_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxPrimarnaEnergijaSuma.Paint
        SubDrawPrimarnaEnergijaSumaGraph(sender, e)
    End Sub

    Private Sub PictureBoxPrimarnaEnergijaSTV_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxPrimarnaEnergijaSTV.Paint
        SubDrawPrimarnaEnergijaSTVGraph(sender, e)
    End Sub

    Private Sub PictureBoxPrimarnaEnergijaGrejanje_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxPrimarnaEnergijaGrejanje.Paint
        SubDrawPrimarnaEnergijaGrejanjeGraph(sender, e)
    End Sub

    Private Sub PictureBoxEnergijaZaGrejanje_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxEnergijaZaGrejanje.Paint
        SubDrawEnergijaZaGrejanjeGraph(sender, e)
    End Sub

    ''' <summary>
    ''' FormSistemi is placed at the top, aligned with this form's left edge and width, and made
    ''' twice this form's height. After Show, this form is brought to the front, so it stays above
    ''' FormSistemi. The tab is selected last.
    ''' </summary>
    Private Sub ButtonSTV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSTV.Click
        FormSistemi.Top = 0
        FormSistemi.Left = Me.Left
        FormSistemi.Width = Me.Width
        FormSistemi.Height = Me.Height * 2

        FormSistemi.Show()
        Me.BringToFront()
        FormSistemi.TabControl1.SelectedTab = FormSistemi.TabPageToplaVoda

    End Sub

    ''' <summary>
    ''' This is the same layout as ButtonSTV, except that the height equals this form's height and
    ''' the balance tab is selected.
    ''' </summary>
    Private Sub ButtonPrimarnaEnergija_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrimarnaEnergija.Click
        FormSistemi.Top = 0
        FormSistemi.Left = Me.Left
        FormSistemi.Width = Me.Width
        FormSistemi.Height = Me.Height

        FormSistemi.Show()
        Me.BringToFront()

        FormSistemi.TabControl1.SelectedTab = FormSistemi.TabPageBilans

    End Sub

    Private Sub PropertyGridTransmisioni_SelectedGridItemChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.SelectedGridItemChangedEventArgs) Handles PropertyGridTransmisioni.SelectedGridItemChanged
        Dim strInfo As String = ""
        ' The labels are rebuilt from the language strings for FormIntro.Jezik plus a unit suffix.
        ' A case matches only if the suffix text and spacing are exactly the same as in the grid's
        ' property names. The explanation strings themselves do not depend on the language.
        Select Case PropertyGridTransmisioni.SelectedGridItem.Label
            Case ModuleJezik.KoeficijenatTransmisionogGubitkaUkupni(FormIntro.Jezik) & " Ht  [W/K]"
                strInfo = "koeficijent transmisionog gubitka toplote, Htr (W/K) je ukupni gubitak toplote zgrade usled prolaza toplote (transmisije) pri razlici unutrašnje i spoljašnje temperature od 1 K;"
            Case SpecificniTransmisioniGubitak(FormIntro.Jezik) & " Ht'= Ht/A  [W/m²K]"
                strInfo = "Koeficijent specifičnih transmisionih gubitka, H*tr [W/m2K], predstavlja razmijenjeni toplotni fluks po m2 omotača zgrade pri razlici temperatura 1 K, H*tr= Htr / Ae , [W/m2K]"
            Case PotrebnaEnergijaZaNadoknadjivanjeTransmisionihGubitaka(FormIntro.Jezik) & " Qt [kWh]"
                strInfo = "Transmisioni toplotni gubici, Qtr (kWh), se izračunavaju prema izrazu: Qtr=Htr (θim - θem)τ, [kWh]"
        End Select
        ' When no case matches, strInfo stays "", so selecting any other row clears the status
        ' label.
        MDIParent1.ToolStripStatusLabel2.Text = strInfo
    End Sub



    Private Sub PropertyGridVentilacioniGubiciSingleZone_SelectedGridItemChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.SelectedGridItemChangedEventArgs) Handles PropertyGridVentilacioniGubiciSingleZone.SelectedGridItemChanged
        Dim strInfo As String = ""
        ' Note the exact spacing in these suffixes: " Hv = [W/K]" has a single leading space, and
        ' "  Qv = [kWh]" has two. A label that differs in spacing falls through and clears the
        ' status text.
        Select Case PropertyGridVentilacioniGubiciSingleZone.SelectedGridItem.Label
            Case ModuleJezik.KoeficijenatVentilacionogGubitka(FormIntro.Jezik) & " Hv = [W/K]"
                strInfo = "Koeficijent ventilacionog gubitka toplote, Hv (W/K) je ventilacioni gubitak toplote kroz omotač zgrade pri razlici unutrašnje i spoljašnje temperature od 1 K;"
            Case VentilacioniGubici(FormIntro.Jezik) & "  Qv = [kWh]"
                strInfo = "Ventilacioni toplotni gubici (prirodna ventilacija i infiltracija), Qv [kWh], se izračunavaju za grijanje izrazom:  Qv=Hv (θim - θem)τ, [kWh]"
        End Select

        MDIParent1.ToolStripStatusLabel2.Text = strInfo

    End Sub

    Private Sub PanelEnRazred1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelEnRazred1.Paint

    End Sub


    Private Sub LabelEnergetskiRazred_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelEnergetskiRazred.Click

    End Sub

    Private Sub RichTextBoxEnRazred_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBoxEnRazred.TextChanged

    End Sub

    Private Sub LabelEnergijaUkupnaPoM2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelEnergijaUkupnaPoM2.Click

    End Sub


    Private Sub DataGridViewSolarniDobiciNew_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewSolarniDobiciNew.CellContentClick

    End Sub

    Private Sub TextBoxVentCode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxVentCode.TextChanged

    End Sub

    Private Sub DataGridViewVentilacioniGubici_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewVentilacioniGubici.CellContentClick

    End Sub

    Private Sub ButtonCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCopy.Click
        Dim i As Integer
        ' The scan starts at row 1, so row 0 is never checked. It stops at the first row whose
        ' ColID is empty. If no row is empty, the VB For loop leaves i at RowCount.
        For i = 1 To DataGridView2.RowCount - 1
            If DataGridView2.Item("ColID", i).Value = "" Then
                Exit For
            End If
        Next

        ' i - 1 is the last row before the empty one. For example, with 10 rows and row 4 empty, 3
        ' is passed; with no empty row, 9 is passed. The generated text is then read from
        ' MyGridCode, shown in the text box and copied from there.
        SubWriteGridCodeRowsLimited(DataGridView2, i - 1)
        TextBoxCodeTabela.Text = MyGridCode
        Clipboard.SetText(TextBoxCodeTabela.Text)

    End Sub

    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

    End Sub

    Private Sub LabelEnergijaTransmisije_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelEnergijaTransmisije.Click

    End Sub

    Private Sub TextBoxCodeTabela_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxCodeTabela.TextChanged

    End Sub

    Private Sub LabelEnergijaUkupna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelEnergijaUkupna.Click

    End Sub

    Private Sub LabelQhInterm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelQhInterm.Click

    End Sub

    Private Sub LabelEnergetskiRazredInterm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelEnergetskiRazredInterm.Click

    End Sub

    Private Sub PropertyGridTransmisioni_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PropertyGridTransmisioni.Click

    End Sub


    Private Sub DataGridView2_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView2.CellMouseClick
        Dim a As Integer

        ' RowIndex is zero-based, so one is added before the lookup. A click on row 2 passes 3,
        ' and a column-header click (RowIndex -1) passes 0.
        a = e.RowIndex + 1

        Call SubFindSelectedID(a)
    End Sub



    Private Sub DataGridViewLV_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewLV.CellContentClick

    End Sub

    Private Sub LabelTransmisioniUpozorenje_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelTransmisioniUpozorenje.Click

    End Sub

    Private Sub ButtonAlbaniaGv_Click(sender As Object, e As EventArgs) Handles ButtonAlbaniaGv.Click
        ' The Albania form opens only when PropisiSelected is 5; otherwise the click does nothing.
        ' It takes this form's left edge and width, but its height and its place in front are set
        ' independently of this form.
        If FormIntro.PropisiSelected = 5 Then
            FormAlbaniaGv.Show()
            FormAlbaniaGv.Top = 0
            FormAlbaniaGv.Left = Me.Left
            FormAlbaniaGv.Width = Me.Width
            FormAlbaniaGv.BringToFront()
        End If
    End Sub
End Class

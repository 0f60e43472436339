' Computes a correction ΔUf from four Spone inputs and adds it to ΔUg to get ΔU. ΔU is then added
' to the stored U of the selected row to get Uc, which is written back to the shared data and
' compared with that row's Umax to set a coloured verdict. SubDeltaUf always ends by calling
' SubUc, so calling SubDeltaUf after any Spone input changes refreshes the whole chain. Every
' matrix read or written here is indexed by the same TipKonstrukcije and SelRow pair from
' MDIParent1.PodaciAll.PodaciE3, so both must be set first. The other handlers copy or show result
' text, open help pages per tab, size forms, and save or load the layer grid as a code string.
Partial Public Class FormS1
    Inherits System.Windows.Forms.Form

    Public Sub SubDeltaUf()
        ' SponeA is scaled down by 1,000,000 before the product is taken; for example α=2,
        ' λf=0.05, n=1 and Af=1000 give 2*0.05*1*0.001 = 0.0001.
        DeltaUf = SponeAlfa * SponeLa * SponeN * (SponeA / 1000000)
        Dim s1 As String = ""
        s1 = s1 & "ΔUf = α * λf * n * Af" & Chr(13)
        ' The inputs are echoed with default formatting and SponeA unscaled, while the result line
        ' is rounded to three decimals.
        s1 = s1 & "ΔUf = " & SponeAlfa & " * " & SponeLa & " * " & SponeN & " * " & SponeA & Chr(13)
        Dim s2 As String
        s2 = "ΔUf = " & Format(DeltaUf, "0.000") & " W/m²K"
        s1 = s1 & s2 & Chr(13)
        ' The full derivation, with lines separated by Chr(13), goes to RtbSpone, and only the
        ' result line goes to LabelDeltaUf.
        RtbSpone.Text = s1
        LabelDeltaUf.Text = s2
        ' SubUc is called last so that Uc uses the DeltaUf just computed.
        SubUc()
    End Sub

    Public Sub SubUc()
        ' DeltaUg is not computed here, so its current value is summed as it stands.
        DeltaU = DeltaUg + DeltaUf
        LabelDeltaU.Text = "ΔU = " & Format(DeltaU, "0.000") & " W/m²K"

        Dim boja As Color
        Dim SelRow As Integer
        Dim TipK As Integer
        TipK = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        SelRow = MDIParent1.PodaciAll.PodaciE3.SelRow
        ' For example, a stored U of 0.350 and a ΔU of 0.012 give Uc = 0.362.
        Uc = MDIParent1.PodaciAll.PodaciE3.UMatrix(TipK, SelRow) + DeltaU
        LabelUc.Text = "Uc = " & Format(Uc, "0.000") & " W/m²K"

        ' The three-decimal formatted string is stored, so the saved Uc is rounded; for example
        ' 0.36249 is saved as 0.362.
        MDIParent1.PodaciAll.PodaciE3.Rezerva4DecimalMatrix(TipK, SelRow) = Format(Uc, "0.000")
        Dim s1 As String = ""
        ' Only a strict excess fails, so a Uc equal to Umax takes the blue passing branch.
        If Uc > MDIParent1.PodaciAll.PodaciE3.UmaxMatrix(TipK, SelRow) Then
            boja = Color.Red
            s1 = "Uc > Umax :" & JezikNamespace.ModuleJezik.SklopNeZadovoljava(FormIntro.Jezik)
            ' The Stop icon appears only when Uc fails and this row's Rezerva4BooleanMatrix flag
            ' is True; every other case clears it.
            If MDIParent1.PodaciAll.PodaciE3.Rezerva4BooleanMatrix(TipK, SelRow) = True Then
                TabPageSlojevi.ImageKey = "Stop.ico"
            Else
                TabPageSlojevi.ImageKey = ""
            End If
        Else
            boja = Color.Blue
            s1 = "Uc <= Umax :" & JezikNamespace.ModuleJezik.SklopZadovoljava(FormIntro.Jezik) & " !"
            TabPageSlojevi.ImageKey = ""
        End If
        LabelKomentarUc.Text = s1
        LabelKomentarUc.ForeColor = boja
        ' The property grid is refreshed so it shows the newly stored Uc.
        FormStructureProperties.PropertyGrid1.Refresh()
    End Sub


    Private Sub ButtonCopyToClipborad2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCopyToClipborad2.Click
        ' Only the selection is copied when there is one, otherwise the whole text. SetText
        ' rejects empty text, so an empty box copies nothing.
        If RTBdif.SelectedText <> "" Then
            Clipboard.SetText(RTBdif.SelectedText)
        ElseIf RTBdif.Text <> "" Then
            Clipboard.SetText(RTBdif.Text)
        End If
    End Sub

    Private Sub ButtonCopyToClipborad3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCopyToClipborad3.Click
        ' This uses the same selection-first rule as the RTBdif copy button.
        If RTBleto.SelectedText <> "" Then
            Clipboard.SetText(RTBleto.SelectedText)
        ElseIf RTBleto.Text <> "" Then
            Clipboard.SetText(RTBleto.Text)
        End If
    End Sub

    Private Sub ButtonS2Show_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FormS2.Show()
        FormS2.BringToFront()
    End Sub

    Private Sub PictureBoxTipK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxTipK.Click

    End Sub


    Private Sub ButtonHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHelp.Click
        ' Each tab index opens one page from the Help folder beside the executable; index 2 and
        ' any index above 5 open nothing.
        Select Case TabControl2.SelectedIndex
            Case 0
                sfHelp.WebBrowser1.Navigate(My.Application.Info.DirectoryPath & "/Help/NoviSklop1.htm")
                sfHelp.Show()
            Case 1
                sfHelp.WebBrowser1.Navigate(My.Application.Info.DirectoryPath & "/Help/Slojevi.htm")
                sfHelp.Show()
            Case 2
                'nema
            Case 3
                sfHelp.WebBrowser1.Navigate(My.Application.Info.DirectoryPath & "/Help/DijagramTemperatura.htm")
                sfHelp.Show()
            Case 4
                sfHelp.WebBrowser1.Navigate(My.Application.Info.DirectoryPath & "/Help/Difuzija.htm")
                sfHelp.Show()
            Case 5
                sfHelp.WebBrowser1.Navigate(My.Application.Info.DirectoryPath & "/Help/LetnjiRezim.htm")
                sfHelp.Show()
        End Select
        Dim brojac As Integer

    End Sub

    Private Sub ButtonMax_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMax.Click
        Me.Top = 0
        Me.Left = 0
        ' The form fills the parent from the top-left corner, less dX and dY.
        Me.Width = MDIParent1.Width - MDIParent1.dX
        Me.Height = MDIParent1.Height - MDIParent1.dY
        Me.BringToFront()
    End Sub

    Private Sub ButtonNormal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNormal.Click
        ' The shared layout routine runs first, and then only the height is overridden to half of
        ' the parent's usable height.
        MDIParent1.SubSizeAllForms(FormNavigatorNew.Visible)
        Me.Height = (MDIParent1.Height - MDIParent1.dY) / 2
        Me.BringToFront()
    End Sub

    Private Sub ButtonMaxWidth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Width = MDIParent1.Width - MDIParent1.dX

        Me.Left = 0
        Me.Top = 0
        Me.BringToFront()
    End Sub

    Private Sub ButtonNormalWidth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The usable width is split at fraction w1. For example, a usable width of 1000 and w1 =
        ' 0.3 give Left 300 and Width 700, so the form occupies the right part.
        Me.Width = (MDIParent1.Width - MDIParent1.dX) * (1 - MDIParent1.w1)
        Me.Left = (MDIParent1.Width - MDIParent1.dX) * MDIParent1.w1
        Me.Top = 0
        Me.BringToFront()
    End Sub

    Private Sub ButtonMaxHeight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMaxHeight.Click
        SubExpand()
    End Sub

    Private Sub ButtonNormalHeight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNormalHeight.Click
        SubColapse()
    End Sub

    Private Sub ButtonFs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FormPosFs.Show()
        FormPosFs.Top = 0
        FormPosFs.Left = 0
        ' The form is given FormL1's width and the parent's usable height before SubLoadA runs.
        FormPosFs.Width = FormL1.Width
        FormPosFs.Height = MDIParent1.Height - MDIParent1.dY
        FormPosFs.SubLoadA()
        FormPosFs.BringToFront()
    End Sub

    Private Sub RTBdif_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RTBdif.TextChanged

    End Sub

    Private Sub LabelU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelU.Click

    End Sub

    Private Sub ButtonText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonText.Click
        FormText.Show()
        FormText.RichTextBox1.Text = RTBdif.Text
        FormText.BringToFront()
    End Sub

    Private Sub DataGridViewSklopovi_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewSklopovi.CellContentClick

    End Sub

    Private Sub ButtonTextLeto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTextLeto.Click
        FormText.Show()
        FormText.RichTextBox1.Text = RTBleto.Text
        FormText.BringToFront()
    End Sub

    Private Sub ButtonInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' sender is used late-bound, so the clicked control hides itself.
        sender.visible = False
        FormL1.TabControl1.SelectedIndex = 4
        FormL1.SubExpand()
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub ButtonProp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBoxCode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxCode.TextChanged

    End Sub

    Private Sub ButtonWriteCode4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWriteCode4.Click
        SubWriteCode4()
    End Sub
    Public Sub SubWriteCode4()
        Dim brojac2 As Integer

        ' The loop finds the first empty ColumnSifra in rows 0 to 15. If all sixteen are filled,
        ' brojac2 ends at 16; if row 0 is empty, the end index passed below is -1.
        For brojac2 = 0 To 15
            If DataGridView1.Item("ColumnSifra", brojac2).Value = "" Then
                Exit For
            End If
        Next
        SubWriteGridCodeNew2(DataGridView1, 0, brojac2 - 1)
        ' The code built by SubWriteGridCodeNew2 is read from MyGridCode, shown, and saved for the
        ' selected type and row.
        TextBoxCode4.Text = MyGridCode
        Dim SelRow As Integer
        Dim TipK As Integer
        TipK = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        SelRow = MDIParent1.PodaciAll.PodaciE3.SelRow
        MDIParent1.PodaciAll.PodaciE3.Rezerva5StringMatrix(TipK, SelRow) = MyGridCode
        FormStructureProperties.PropertyGrid1.Refresh()
    End Sub

    Private Sub ButtonReadCode4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReadCode4.Click
        Dim s1 As String = ""

        Dim SelRow As Integer
        Dim TipK As Integer
        TipK = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        SelRow = MDIParent1.PodaciAll.PodaciE3.SelRow
        s1 = MDIParent1.PodaciAll.PodaciE3.Rezerva5StringMatrix(TipK, SelRow)
        ' The stored code is shown in a message box before SubReadGridCode loads it into
        ' DataGridView1.
        MsgBox(s1)
        SubReadGridCode(2, s1, DataGridView1, True, 1)
    End Sub

    Private Sub LabelSumaR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelSumaR.Click

    End Sub

    Private Sub LabelMatSumaR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatSumaR.Click

    End Sub

    Private Sub ButtonRomaniaCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRomaniaCalc.Click
        SumaRrumunija()
    End Sub

    Private Sub LabelRm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelRm.Click

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The grid code is saved first. The form then returns to the first tab, shrinks so its
        ' right edge sits 272 units short of the parent's width, hides FormM1 and refreshes the
        ' list.
        SubWriteCode4()
        TabControl2.SelectedIndex = 0
        Me.Width = MDIParent1.Width - Me.Left - 250 - 22

        FormM1.Visible = False
        FormRumunijaListaSklopova.SubData()

    End Sub

    Private Sub ButtonProp_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonProp.Click
        Dim brojac As Integer = 1
        ' A form taller than half of the parent height less 110 passes divisor 1 to
        ' SubStructureProperties; otherwise it passes 2.
        If Me.Height > (MDIParent1.Height - 110) / 2 Then
            brojac = 1

        Else
            brojac = 2

        End If
        SubStructureProperties(brojac)
    End Sub

    Private Sub PropertyGrid1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Public Sub SubStructureProperties(ByVal a As Integer)
        FormStructureProperties.Show()
        ' The parent height less 112 is divided by a; for example, a parent height of 912 with a=2
        ' gives 400.
        FormStructureProperties.Height = (MDIParent1.Height - 112) / a '2009.04.21
        FormStructureProperties.BringToFront()
    End Sub

    Private Sub TabControl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.Click

    End Sub
End Class

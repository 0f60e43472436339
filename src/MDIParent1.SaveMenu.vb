Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

    Public Sub SubSave()
        'save podatka        
        Dim formatter As New Runtime.Serialization.Formatters.Binary.BinaryFormatter
        If FileName = "" Then
            SubSaveAs()
            Exit Sub
        End If
        Dim fs As New IO.FileStream(FileName, IO.FileMode.Create)
        Try
            formatter.Serialize(fs, PodaciAll)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        fs.Close()

        Me.Text = FormIntro.Text

        'SHOW NAME AND PATH
        Dim s As String = ""
        If FileName <> "" Then s = FileName Else s = "Save file please"
        LabelHead.Text = s
        FormL1.TextBoxFileName.Text = FileName
    End Sub

    Sub SubSaveAs()
        'save pod data input        
        Dim d As New SaveFileDialog
        d.Filter = ("EvdaRen|*.kt2")
        If d.ShowDialog = Windows.Forms.DialogResult.OK Then


            If PodaciAll.PodaciL1.UsePutanjaBoolean = True Then 'copy sve iz path u new path

                Dim fpatha As String = d.FileName
                Dim leNa As Integer = Len(fpatha)
                Dim i As Integer
                For i = leNa To 1 Step -1
                    Dim ch As String = Mid(fpatha, i, 1)
                    If ch = "\" Or ch = "/" Then Exit For
                Next i
                    Dim fp As String = Mid(fpatha, 1, i)
                    FormL1.TextBoxPutanja.Text = fp
            End If

            Dim formatter As New Runtime.Serialization.Formatters.Binary.BinaryFormatter
            Dim fs As New IO.FileStream(d.FileName, IO.FileMode.Create)
            Try
                formatter.Serialize(fs, PodaciAll)
            Catch ex As Exception
                MsgBox(ex.Message)
                fs.Close()
                Exit Sub
            End Try

            fs.Close()

            FileName = d.FileName
            Me.Text = FormIntro.Text

            'SHOW NAME AND PATH
            Dim s As String = ""
            If FileName <> "" Then s = FileName Else s = "Save file please"
            LabelHead.Text = s
            FormL1.TextBoxFileName.Text = FileName
        End If
    End Sub

    Private Sub OpenToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
          Handles OpenToolStripButton1.Click
        SubOpen()
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        SubSave()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        AboutBox1.Show()
    End Sub

    Private Sub ContentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContentsToolStripMenuItem.Click
        sfHelp.WebBrowser1.Navigate(My.Application.Info.DirectoryPath + "/Help/Oprogramu.htm")
        sfHelp.Show()
    End Sub

    Private Sub LinToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinToolStripMenuItem.Click
        FormPic.Show()
        FormPic.WindowState = FormWindowState.Normal
        FormLV.Show()
        FormLV.WindowState = FormWindowState.Normal
        FormLV.Width = FormL1.Width
        FormLV.Height = Me.Height - 100
        FormLV.Left = 0
        FormLV.Top = 0
        FormLV.BringToFront()
    End Sub

    Private Sub PrenosToplotePrekoTlaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrenosToplotePrekoTlaToolStripMenuItem.Click
        FormTlo.Show()
        FormTlo.BringToFront()
    End Sub

    Private Sub ToplotniGubiciToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FormE5.Show()
        FormE5.SubSize(1)
        FormE5.BringToFront()
    End Sub

    Private Sub OmotacToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FormE2.Show()
        FormE2.BringToFront()
    End Sub

    Private Sub ToolStripMenuItemOptions_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemOptions.Click
        FormOptions.Show()
        FormOptions.BringToFront()
    End Sub 'ToolStripMenuItemOptions_Click

    Private Sub FxToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FxToolStripMenuItem.Click
        FormFx.Show()
    End Sub

    Private Sub PrintPreviewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreviewToolStripMenuItem.Click
        On Error Resume Next
        FormS1.TabControl2.SelectedIndex = 0
        FormPrint.Top = 0
        FormPrint.Left = 0
        FormPrint.Show()
        FormPrint.BringToFront()

    End Sub

    Private Sub IntroToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IntroToolStripMenuItem.Click
        FormIntro.Show()
        FormIntro.BringToFront()
    End Sub

    Private Sub RazredToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RazredToolStripMenuItem.Click
        FormE5.TabControl1.SelectedIndex = 6
        FormE5.BringToFront()
    End Sub

    Private Sub QhndToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QhndToolStripMenuItem.Click
        ' Tab 9 holds the annual heating need Qh,nd by the degree-day method.
        FormE5.TabControl1.SelectedIndex = 9
        FormE5.BringToFront()
    End Sub

    Private Sub MakedonijaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MakedonijaToolStripMenuItem.Click
        ' The program holds no address of the Macedonian rules; it shows their text (Article 4).
        FormL1.SubZgradeNaKojeSeNeOdnosiPravilnik(1)
    End Sub

    Private Sub PasošToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasošToolStripMenuItem.Click

        Select Case FormIntro.PropisiSelected
            Case 0
                FormE5.SubPrikaziPasos()
            Case 1
                FormMakPasos.Show()
        End Select

    End Sub

    Private Sub ProzorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProzorToolStripMenuItem.Click
        FormProzori.Show()
        FormProzori.BringToFront()
    End Sub


    Private Sub SistemiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SistemiToolStripMenuItem.Click
        If SistemiToolStripMenuItem.Checked = True Then
            FormSistemi.Hide()
            SistemiToolStripMenuItem.Checked = False
        Else
            FormSistemi.WindowState = FormWindowState.Normal
            FormSistemi.Show()
            FormSistemi.Top = 0
            FormSistemi.Left = FormL1.Width
            FormSistemi.BringToFront()
            SistemiToolStripMenuItem.Checked = True
        End If
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StaklenikToolStripMenuItem.Click
        FormStaklenik1.Show()
        FormStaklenik1.WindowState = FormWindowState.Normal
        FormStaklenik1.BringToFront()
    End Sub

    Private Sub AlfaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlfaToolStripMenuItem.Click
        FormAlfa.Show()
        FormAlfa.BringToFront()
    End Sub

    Private Sub PravilnikToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PravilnikToolStripMenuItem.Click
        MatWWW = "http://www.docs.example/files/PRAVILNIK_O_EEZ_19.08.2011.pdf"
        FormIntro.SubOtvoriAdresu(MatWWW)
    End Sub

    Private Sub PasosprilogToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasosprilogToolStripMenuItem.Click
        MatWWW = "http://www.docs.example/files/Prilog-Pravilniku-o-uslovima-sadrzini-i-nacinu-izdavanja.pdf"
        FormIntro.SubOtvoriAdresu(MatWWW)
    End Sub

    Private Sub PasosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasosToolStripMenuItem.Click
        MatWWW = "http://www.docs.example/files/Pravilnik-o-uslovima-sadrzini-i-nacinu-izadavanja-sertifikata-o-energetskim-svojstvima-zgrada_20.07.2012..pdf"
        FormIntro.SubOtvoriAdresu(MatWWW)
    End Sub

    Private Sub EnergijaCGToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnergijaCGToolStripMenuItem.Click
        FormInputCG.Show()
        FormInputCG.BringToFront()
    End Sub

    Private Sub MDIParent1_MdiChildActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MdiChildActivate
    End Sub

    Private Sub MDIParent1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        If Me.WindowState = FormWindowState.Maximized Then SubSizeAllForms(FormNavigatorNew.Visible)
    End Sub

    Private Sub MDIParent1_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeEnd

        If FormE5.OnLoadBoolean Then

        Else
            If Me.WindowState = FormWindowState.Maximized Then SubSizeAllForms(FormNavigatorNew.Visible)
            If Me.WindowState = FormWindowState.Normal Then SubSizeAllForms(FormNavigatorNew.Visible)
        End If
    End Sub 'MDiParent1_ResizeEnd

    Sub SubSizeAllForms(bool As Boolean)
        FormNavigatorNew.Visible = bool
        Dim x As Integer
        If bool = True Then x = FormNavigatorNew.Width

        FormSistemi.Top = 0
        FormSistemi.Left = (Me.Width - dX) * w1
        FormSistemi.Width = (Me.Width - dX) * (1 - w1)
        FormSistemi.Height = (Me.Height - dY) / 2

        FormL1.SubPosition(1)

        FormS1.SubSize(1)

        FormE2.SubPosition(1)

        FormE5.Top = 0
        FormE5.Left = x + FormL1.Width
        FormE5.Width = FormS1.Width + FormStructureProperties.Width
        FormE5.Height = FormNavigatorNew.Height


        If FormRumunijaGN.Visible = True Then FormRumunijaGN.SubSize()

        If FormRumunijaListaSklopova.Visible = True Then FormRumunijaListaSklopova.Left = x

        If FormRumunijaSlojevi.Visible = True Then FormRumunijaSlojevi.SubPosition(2)

    End Sub 'SubSize

    Private Sub MDIParent1_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged

    End Sub

    Private Sub ButtonMaximize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.WindowState = FormWindowState.Maximized
        SubSizeAllForms(FormNavigatorNew.Visible)
    End Sub

    Private Sub ButtonNormalSize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.WindowState = FormWindowState.Normal
        SubSizeAllForms(FormNavigatorNew.Visible)
    End Sub

    Private Sub MaxSizeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.WindowState = FormWindowState.Maximized
        SubSizeAllForms(FormNavigatorNew.Visible)
    End Sub

    Private Sub NormalSizeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.WindowState = FormWindowState.Normal
        SubSizeAllForms(FormNavigatorNew.Visible)
    End Sub

    Private Sub ButtonMax_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMax.Click
        Me.WindowState = FormWindowState.Maximized
        SubSizeAllForms(FormNavigatorNew.Visible)
    End Sub

    Private Sub ButtonNormal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNormal.Click
        Me.WindowState = FormWindowState.Normal

        SubSizeAllForms(FormNavigatorNew.Visible)
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        SubExit()
    End Sub

    Private Sub CopyToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem1.Click
        FormCopy.Show()
        FormCopy.BringToFront()
    End Sub

    Private Sub CopyOnClipboardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyOnClipboardToolStripMenuItem.Click
        FormCopy.SubWriteCode()

        SubWriteGridCode(FormCopy.DataGridViewCopy)

        FormCopy.TextBoxCodeOut.Text = MyGridCode
        Clipboard.SetText(MyGridCode)

    End Sub 'CopyOnClipboardToolStripMenuItem

    Private Sub PasteFromClipboardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteFromClipboardToolStripMenuItem.Click
        FormCopy.TextBoxCodeIn.Text = Clipboard.GetText()

        SubReadGridCode(1, FormCopy.TextBoxCodeIn.Text, FormCopy.DataGridViewCopy, True, 0)

        FormCopy.SubReadCode()

        PodaciAll.PodaciE3.SubSolarniDobitak()
        PodaciAll.PodaciE3.SubButtonOmotac()

        PodaciAll.PodaciE3.SubTransmisijaButton()

        FormS1.DataGridViewSklopovi.Refresh()

        SubCalcEnergijaAll()

    End Sub 'PasteFromClipboardToolStripMenuItem_Click

    Private Sub NewToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem1.Click
        FormS1.SubNewSklop()
    End Sub

    Private Sub DuplicateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DuplicateToolStripMenuItem.Click
        FormS1.SubDuplicateSklop()
    End Sub

    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem.Click
        PodaciAll.PodaciE3.SubDeleteSklop(PodaciAll.PodaciE3.SelRow)
        PodaciAll.PodaciE3.SubReadMatrix2(PodaciAll.PodaciE3.TipKonstrukcije)
        FormStructureProperties.PropertyGrid1.Refresh()
        FormS1.SubVidljivostPanela()
        PodaciAll.PodaciE3.SubButtonOmotac()
        PodaciAll.PodaciE3.SubAUF2(PodaciAll.PodaciE3.TipKonstrukcije)
        PodaciAll.PodaciE3.SubTransmisija()
        PodaciAll.PodaciE3.SubGridSelect()
    End Sub

    Private Sub GoToNextToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoToNextToolStripMenuItem.Click
        FormS1.SubNext()
    End Sub

    Private Sub GoToPreviousToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoToPreviousToolStripMenuItem.Click
        FormS1.SubPrevious()
    End Sub

    Private Sub MoveUpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoveUpToolStripMenuItem.Click
        FormS1.SubMoveSklop(True)
    End Sub

    Private Sub MoveDownToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoveDownToolStripMenuItem.Click
        FormS1.SubMoveSklop(False)
    End Sub

    Private Sub CrnaGoraToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CrnaGoraToolStripMenuItem.Click
        MatWWW = "http://www.energetska-efikasnost.me/dokumenti.php?l=mn"
        FormIntro.SubOtvoriAdresu(MatWWW)
    End Sub 'CrnaGoraToolStripMenuItem_Click

    Private Sub EN13788ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FormEN13788.Show()
        FormEN13788.SubLoadData(True)
        FormEN13788.OnLoadBoolean = False
        FormEN13788.BringToFront()
    End Sub

    Private Sub ViewMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewMenu.Click
    End Sub

    Private Sub GmapToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GmapToolStripMenuItem.Click
        FormGmap.Show()
        FormGmap.BringToFront()
    End Sub

    Private Sub ZoneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZoneToolStripMenuItem.Click
        FormZone.Show()
        FormPos.Show()

        FormZone.BringToFront()
    End Sub

    Private Sub PosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PosToolStripMenuItem.Click
        FormPos.Show()
        FormPos.BringToFront()
    End Sub

    Private Sub GridToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridToolStripMenuItem.Click
        FormGrid.Show()
    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportToolStripMenuItem.Click
        FormExport.Show()
        FormExport.BringToFront()
    End Sub

    Private Sub ImportModelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FormImportModel.Show()
        FormImportModel.BringToFront()
    End Sub

    Private Sub RomaniaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FormRomania.Show()
        FormRomania.BringToFront()
    End Sub

    Private Sub ButtonListOfID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonListOfID.Click
        Dim out As String = ""
        Dim txt As String = ""

        For i = 0 To FormE5.DataGridView2.RowCount - 1
            txt = FormE5.DataGridView2.Item(1, i).Value
            If txt = "" Then Exit For
            out = out + txt + "\"
        Next
        If out <> "" Then Clipboard.SetText(out)
    End Sub

    Private Sub Button3D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ButtonSelectIDbyClipboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Sub SubSelectIDbyClipboard(s As String)
        Dim n As Integer
        Dim t As String = ""

        For i = 0 To FormE5.DataGridView2.RowCount - 1
            t = FormE5.DataGridView2.Item(1, i).Value
            If t = s Then
                n = i + 1
                Exit For
            End If
        Next

        If n = 0 Then Exit Sub

        FormE5.DataGridView2.Rows(n - 1).Selected = True
        FormE5.SubFindSelectedID(n)
    End Sub

    Private Sub FindIDByClipboardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SubSelectIDbyClipboard(Clipboard.GetText())
    End Sub

    Sub SubImportUsefulAreaFromClipoard(s As String)

        PodaciAll.PodaciE3.AgrejanoKorisno = Val(s)
        FormE2.PropertyGridGeometrija.Refresh()

    End Sub

    Sub SubImportUsefulVolumeFromClipoard(s As String)

        PodaciAll.PodaciE3.ZapreminaGrejanogProstora = Val(s)
        FormE2.PropertyGridGeometrija.Refresh()

    End Sub


    Private Sub ButtonHalfWidth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHalfWidth.Click
        SubHalfWidth()
    End Sub

    Sub SubHalfWidth()
        Dim x As Integer
        If FormNavigatorNew.Visible = True Then x = FormNavigatorNew.Width Else x = 0
        Me.WindowState = FormWindowState.Maximized
        Dim w As Integer = Me.Width

        Me.WindowState = FormWindowState.Normal
        Me.Width = w / 2
        Me.Left = w / 2

        FormS1.Left = 0
        FormS1.Width = w / 2 - 40 - x
        FormS1.BringToFront()

        FormE5.Left = 0 + x
        FormE5.Width = FormS1.Width
        FormE5.BringToFront()
    End Sub

    Private Sub HalfWidthToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SubHalfWidth()
    End Sub

    Private Sub FsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FsToolStripMenuItem.Click
        FormPosFs.Show()
        FormPosFs.Top = 0
        FormPosFs.Left = 0
        FormPosFs.Width = FormL1.Width
        FormPosFs.Height = Me.Height - dY
        FormPosFs.SubLoadA()
        FormPosFs.BringToFront()
    End Sub

    Private Sub ImportUsefulAreaFromClipoardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        SubImportUsefulAreaFromClipoard(Clipboard.GetText())

    End Sub 'ImportUsefulAreaFromClipoardToolStripMenuItem_Click

    Private Sub ImportTableWithAsembliesFromClipoardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FormImportModel.SubPasteTableFromClipoard()
        FormImportModel.SubCreateSklop()
    End Sub 'ImportTableWithAsembliesFromClipoardToolStripMenuItem_Click

    Private Sub ImportUsefulVolumeFromClipboardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SubImportUsefulVolumeFromClipoard(Clipboard.GetText())
    End Sub

    Private Sub HalfSreenWidthToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HalfSreenWidthToolStripMenuItem.Click
        SubHalfWidth()
    End Sub

    Private Sub SelectIDToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectIDToolStripMenuItem.Click
        SubSelectIDbyClipboard(Clipboard.GetText())
    End Sub

    Private Sub ImportUsefuleAreaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportUsefuleAreaToolStripMenuItem.Click
        SubImportUsefulAreaFromClipoard(Clipboard.GetText())
    End Sub

    Private Sub ImportUsefulVolumeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportUsefulVolumeToolStripMenuItem.Click
        SubImportUsefulVolumeFromClipoard(Clipboard.GetText())
    End Sub

    Private Sub ImportAsebliesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportAsebliesToolStripMenuItem.Click
        FormImportModel.Show()
        FormImportModel.BringToFront()
        FormImportModel.SubPasteTableFromClipoard()
        FormImportModel.SubCreateSklop()
    End Sub

    Private Sub ButtonPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrint.Click
        FormPrint.Show()
        FormPrint.BringToFront()
    End Sub

    Private Sub ButtonMinimized_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMinimized.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub ButtonErrorCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonErrorCheck.Click
        FormErrorCheck.Show()
        FormErrorCheck.SubErrorCheck()
        FormErrorCheck.BringToFront()
    End Sub

    Private Sub NavigatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NavigatorToolStripMenuItem.Click
        If NavigatorToolStripMenuItem.Checked = True Then
            FormNavigatorNew.Visible = True
            FormNavigatorNew.Show()

            FormNavigatorNew.BringToFront()
            SubSizeAllForms(True)
        Else
            FormNavigatorNew.Visible = False
            FormNavigatorNew.Close()
            SubSizeAllForms(False)
        End If

    End Sub

    Private Sub ButtonNavigator_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNavigator.Click

        NavigatorToolStripMenuItem.Checked = True

        FormNavigatorNew.Visible = True
        FormNavigatorNew.Show()

        FormNavigatorNew.BringToFront()
        SubSizeAllForms(True)
    End Sub

    Private Sub GNToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FormRumunijaGN.Show()
        FormRumunijaGN.BringToFront()
    End Sub

    Private Sub CorrectionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FormRumunijaKorekcije.SourceForm = Me.Name
        FormRumunijaKorekcije.Show()
        FormRumunijaKorekcije.BringToFront()
    End Sub
End Class

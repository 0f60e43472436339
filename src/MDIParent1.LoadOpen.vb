Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

    Public WithEvents bindovanje As System.Windows.Forms.Binding

    Private Sub ShowNewForm(ByVal sender As Object, ByVal e As EventArgs) Handles NewWindowToolStripMenuItem.Click, NewToolStripButton.Click, NewToolStripMenuItem.Click
        ' Create a new instance of the form to be created.
        Dim ChildForm As New System.Windows.Forms.Form
        ' Set the Parent Form of the Child window.
        ChildForm.MdiParent = Me

        m_ChildFormNumber += 1
        ChildForm.Text = "Window " & m_ChildFormNumber

        ' Display the new form.
        ChildForm.Show()
    End Sub

    Private Sub OpenFile(ByVal sender As Object, ByVal e As EventArgs) Handles OpenToolStripButton.Click, OpenToolStripMenuItem.Click
        SubOpen()
    End Sub

    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem.Click

        SubSaveAs()

    End Sub
    Public Sub SubExit()

        Dim Ponuda As String = ""
        Ponuda = JezikNamespace.ModuleJezik.DaLiZeliteDaSnimiteProjekat(FormIntro.Jezik)
        Dim YourTitle As String
        YourTitle = JezikNamespace.ModuleJezik.IzlazakIzPrograma(FormIntro.Jezik)
        Dim Style As MsgBoxStyle
        Style = MsgBoxStyle.YesNoCancel
        Dim Result As MsgBoxResult = MsgBox(Ponuda, Style, YourTitle)
        Select Case Result
            Case MsgBoxResult.Yes
                If FileName = "" Then
                    Kraj = True
                    Call SubSaveAs()
                    Me.Close()
                Else
                    Kraj = True
                    Call SubSave()
                    Me.Close()

                End If
            Case MsgBoxResult.No
                Kraj = True
                Me.Close()

            Case MsgBoxResult.Cancel
                Kraj = False
        End Select

    End Sub

    Private Sub ExitToolsStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ExitToolStripMenuItem.Click
        Call SubExit()
    End Sub

    Private Sub CutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CutToolStripMenuItem.Click
    End Sub


    Private Sub CopyToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CopyToolStripMenuItem.Click
    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PasteToolStripMenuItem.Click
    End Sub

    Private Sub StatusBarToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles StatusBarToolStripMenuItem.Click
        ' Show or hide the status bar based on 
        ' the checked state of the menu item.
        StatusStrip.Visible = StatusBarToolStripMenuItem.Checked
    End Sub
    Private Sub CascadeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CascadeToolStripMenuItem.Click
        ' Cascade all MDI child forms.
        LayoutMdi(MdiLayout.Cascade)
    End Sub

    Private Sub TileVerticleToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TileVerticalToolStripMenuItem.Click
        ' Tile all MDI child forms vertically.
        LayoutMdi(MdiLayout.TileVertical)
    End Sub

    Private Sub TileHorizontalToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TileHorizontalToolStripMenuItem.Click
        ' Tile all MDI child forms horizontally.
        LayoutMdi(MdiLayout.TileHorizontal)
    End Sub

    Private Sub ArrangeIconsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ArrangeIconsToolStripMenuItem.Click
        ' Arrange all the child windows as icons on the MDI parent form.
        LayoutMdi(MdiLayout.ArrangeIcons)
    End Sub

    Private Sub CloseAllToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CloseAllToolStripMenuItem.Click
        ' Close each MDI child window.
        Dim ChildForm As System.Windows.Forms.Form
        For Each ChildForm In Me.MdiChildren
            ChildForm.Close()
        Next ChildForm
    End Sub

    Public Sub SubLokacija()
        FormL1.Show()
        FormL1.BringToFront()

    End Sub
    Public Sub SubMaterijaliSlojevi()
        FormM1.Show()
        FormS1.Show()

    End Sub

    Private Sub MDIParent1_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        Call SubLicencaType()
        Dim Enabled As Boolean
        If FileName = "" Then
            Enabled = False
        Else
            Enabled = True
        End If
        SaveToolStripMenuItem.Enabled = Enabled

    End Sub

    Private Sub MDIParent1_AutoSizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.AutoSizeChanged


    End Sub

    Private Sub MDIParent1_ClientSizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ClientSizeChanged


    End Sub

    ''' <summary>
    ''' The intro, the program's main form, is closed last, which ends the program: the closing
    ''' child forms still read its language.
    ''' </summary>
    Private Sub MDIParent1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        FormIntro.Close()
    End Sub

    Private Sub MDIParent1_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Kraj <> True Then    'ako je kraj vec potvrdjen , preskoci ovu proceduru
            Dim Ponuda As String = ""
            Ponuda = JezikNamespace.ModuleJezik.DaLiZeliteDaSnimiteProjekat(FormIntro.Jezik)
            Dim YourTitle As String
            YourTitle = JezikNamespace.ModuleJezik.IzlazakIzPrograma(FormIntro.Jezik)
            Dim Style As MsgBoxStyle
            Style = MsgBoxStyle.YesNo
            Dim Result As MsgBoxResult = MsgBox(Ponuda, Style, YourTitle)
            Select Case Result
                Case MsgBoxResult.Yes
                    If FileName = "" Then
                        Kraj = True
                        Call SubSaveAs()
                    Else
                        Kraj = True
                        Call SubSave()
                    End If
                Case MsgBoxResult.No

            End Select
        End If
    End Sub

    Private Sub MDIParent1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = FormIntro.Text
        FormIntro.Show()

        SubJezik()
        Call SubVerzija()
    End Sub

    Public Sub SubVerzija()
        Select Case FormIntro.Verzija
            Case "S"
                LinToolStripMenuItem.Enabled = False
                SistemiToolStripMenuItem.Enabled = False
                FormLV.Visible = False
                FormSistemi.Visible = False
                ButtonErrorCheck.Enabled = True

                ContentsToolStripMenuItem.Enabled = True
                StaklenikToolStripMenuItem.Enabled = True
                PasošToolStripMenuItem.Enabled = True
                RoToolStripMenuItem.Enabled = False
                AlbaniaToolStripMenuItem.Enabled = False

            Case "M"
                SistemiToolStripMenuItem.Enabled = True
                LinToolStripMenuItem.Enabled = True
                FormLV.Visible = True
                FormSistemi.Visible = True
                ButtonErrorCheck.Enabled = False

                ContentsToolStripMenuItem.Enabled = True
                StaklenikToolStripMenuItem.Enabled = True
                PasošToolStripMenuItem.Enabled = True
                RoToolStripMenuItem.Enabled = False
                AlbaniaToolStripMenuItem.Enabled = False

            Case "CG"
                SistemiToolStripMenuItem.Enabled = True
                LinToolStripMenuItem.Enabled = True
                FormLV.Visible = True
                FormSistemi.Visible = True
                ButtonErrorCheck.Enabled = False

                ContentsToolStripMenuItem.Enabled = True
                StaklenikToolStripMenuItem.Enabled = True
                PasošToolStripMenuItem.Enabled = False
                RoToolStripMenuItem.Enabled = False
                AlbaniaToolStripMenuItem.Enabled = False

            Case "AL"
                SistemiToolStripMenuItem.Enabled = True
                LinToolStripMenuItem.Enabled = True
                FormLV.Visible = True
                FormSistemi.Visible = True
                ButtonErrorCheck.Enabled = False

                ContentsToolStripMenuItem.Enabled = False
                StaklenikToolStripMenuItem.Enabled = True
                PasošToolStripMenuItem.Enabled = False
                RoToolStripMenuItem.Enabled = False
                AlbaniaToolStripMenuItem.Enabled = True

            Case "E"
                SistemiToolStripMenuItem.Enabled = True
                LinToolStripMenuItem.Enabled = True
                FormLV.Visible = True
                FormSistemi.Visible = True
                ButtonErrorCheck.Enabled = False

                ContentsToolStripMenuItem.Enabled = False
                StaklenikToolStripMenuItem.Enabled = True
                PasošToolStripMenuItem.Enabled = False
                RoToolStripMenuItem.Enabled = False
                AlbaniaToolStripMenuItem.Enabled = False

                'Rumunija
            Case "R"
                LinToolStripMenuItem.Enabled = True
                SistemiToolStripMenuItem.Enabled = False
                FormLV.Visible = False
                FormSistemi.Visible = False
                ButtonErrorCheck.Enabled = False

                ContentsToolStripMenuItem.Enabled = False
                StaklenikToolStripMenuItem.Enabled = False
                PasošToolStripMenuItem.Enabled = False
                RoToolStripMenuItem.Enabled = True
                AlbaniaToolStripMenuItem.Enabled = False
        End Select
    End Sub

    Public Sub SubLicencaType()
        Dim PrintEnable As Boolean = False
        Dim SaveasEnable As Boolean = False
        Select Case FormIntro.LicencaType
            Case 0
                PrintEnable = True
                SaveasEnable = True
            Case 1
                PrintEnable = True
                SaveasEnable = True
            Case 2
                PrintEnable = True
                SaveasEnable = False
            Case 3
                PrintEnable = True
                SaveasEnable = False
            Case 4
                PrintEnable = True
                SaveasEnable = False
            Case 5
                PrintEnable = True
                SaveasEnable = True
        End Select
        PrintPreviewToolStripMenuItem.Enabled = PrintEnable

        Me.Text = FormIntro.Text

        Dim filesStr As String = ""
        If FileName <> "" Then
            filesStr = FileName
        Else
            filesStr = "Save file please"
        End If
        LabelHead.Text = filesStr
    End Sub
    Private Sub ToolBarToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolBarToolStripMenuItem.Click
        ' Show or hide the ToolStrip based on the 
        ' checked state of the menu item.
        ToolStrip.Visible = ToolBarToolStripMenuItem.Checked
    End Sub

    Public Sub SubJezik()
        MaterijaliToolStripMenuItem1.Text = JezikNamespace.ModuleJezik.Materijal(FormIntro.Jezik)
        PrenosToplotePrekoTlaToolStripMenuItem.Text = JezikNamespace.ModuleJezik.PrenosToplotePrekoTla(FormIntro.Jezik)
        ProzorToolStripMenuItem.Text = JezikNamespace.ModuleJezik.Prozori(FormIntro.Jezik)
        LinToolStripMenuItem.Text = JezikNamespace.ModuleJezik.LinijskiTransmisioniGubici(FormIntro.Jezik)
        SistemiToolStripMenuItem.Text = JezikNamespace.ModuleJezik.Sistemi(FormIntro.Jezik)
        StaklenikToolStripMenuItem.Text = JezikNamespace.ModuleJezik.Staklenici(FormIntro.Jezik)
        EnergijaCGToolStripMenuItem.Text = JezikNamespace.ModuleJezik.TehnickiOpisZone(FormIntro.Jezik) + " / " + JezikNamespace.ModuleJezik.CrnaGora(FormIntro.Jezik)
        PasošToolStripMenuItem.Text = JezikNamespace.ModuleJezik.EnergetskiSertifikat(FormIntro.Jezik)
        SklopoviToolStripMenuItem1.Text = JezikNamespace.ModuleJezik.Sklopovi(FormIntro.Jezik)
        RegulativaToolStripMenuItem.Text = JezikNamespace.ModuleJezik.Regulativa(FormIntro.Jezik)
        SrbijaToolStripMenuItem.Text = JezikNamespace.ModuleJezik.Srbija(FormIntro.Jezik)
        MakedonijaToolStripMenuItem.Text = JezikNamespace.ModuleJezik.Makedonija(FormIntro.Jezik)
        CrnaGoraToolStripMenuItem.Text = JezikNamespace.ModuleJezik.CrnaGora(FormIntro.Jezik)
    End Sub
    Private Sub LokacijaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LokacijaToolStripMenuItem1.Click
        Call SubLokacija()

    End Sub

    Private Sub MaterijaliToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaterijaliToolStripMenuItem1.Click
        Dim dX As Integer
        If FormNavigatorNew.Visible = True Then
            dX = FormNavigatorNew.Width
        Else
            dX = 0
        End If

        FormM1.Top = 0
        FormM1.Left = dX + 0
        FormM1.Height = Me.Height - dY
        FormM1.Width = FormL1.Width
        FormM1.Show()
        FormM1.BringToFront()
    End Sub


    Private Sub SklopoviToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        FormS1.WindowState = FormWindowState.Normal
        FormS1.Top = FormL1.Height
        FormS1.Left = FormL1.Width
        FormS1.Show()
        FormS1.BringToFront()


    End Sub
    Private Sub SaveToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripButton1.Click
        Call SubSave()
    End Sub
    Public Sub SubDetectFilePath(ByVal fName As String)


        Dim pozicija As Integer
        Dim str As String
        Dim strB As String
        str = ""
        strB = ""
        pozicija = Len(fName) - 3

        While pozicija >= 1
            If Mid(fName, pozicija, 1) = "\" Or Mid(fName, pozicija, 1) = "/" Then
                str = Mid(fName, 1, pozicija)
                FilePath = str
                Exit Sub
            End If
            pozicija = pozicija - 1
        End While

    End Sub

    Public Sub SubOpen()
        Dim openFileDialog1 As New OpenFileDialog()
        openFileDialog1.Filter = "EvdaRen|*.kt2"
        If (openFileDialog1.ShowDialog() = DialogResult.OK) Then
            Dim binaryFormatter As System.Runtime.Serialization.Formatters.Binary.BinaryFormatter = New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter()
            binaryFormatter.Binder = New ProjectFileBinder()
            Dim fs As System.IO.FileStream = New System.IO.FileStream(openFileDialog1.FileName, IO.FileMode.Open, IO.FileAccess.Read)
            Try
                PodaciAll = CType(binaryFormatter.Deserialize(fs), ClassAll)
                FileOpened = True
            Catch ex As Exception
                MsgBox(ex.Message)
                FileOpened = False
            End Try
            fs.Close()
            If Not FileOpened Then
                FormIntro.Cursor = Cursors.Arrow
                Exit Sub
            End If
            FileName = openFileDialog1.FileName
            SubDetectFilePath(FileName)
            FormL1.TextBoxFileName.Text = FileName
        Else
            FileOpened = False
            FormIntro.Cursor = Cursors.Arrow
            Exit Sub
        End If
        SubAfterOpen()
        FormPrint.Close()
        FormM1.LinkLabel1.Text = ""
    End Sub
    Public Sub SubOpenErrorHandler()
        If PodaciAll.PodaciE3.RumunijaDeltaUfMatrix Is Nothing Then
            PodaciAll.PodaciE3.RumunijaDeltaUfMatrix = New Decimal(25, 50) {}
        End If
        If PodaciAll.PodaciE3.RumunijaCodeSponeMatrix Is Nothing Then
            PodaciAll.PodaciE3.RumunijaCodeSponeMatrix = New String(25, 50) {}
        End If
        If PodaciAll.PodaciE3.RumunijaUcorMatrix Is Nothing Then
            PodaciAll.PodaciE3.RumunijaUcorMatrix = New Decimal(25, 50) {}
        End If
        If PodaciAll.PodaciE3.RumunijaUprimMatrix Is Nothing Then
            PodaciAll.PodaciE3.RumunijaUprimMatrix = New Decimal(25, 50) {}
        End If

        If PodaciAll.PodaciE3.RumunijaSumaPsiLMatrix Is Nothing Then
            PodaciAll.PodaciE3.RumunijaSumaPsiLMatrix = New Decimal(25, 50) {}
        End If

        If PodaciAll.PodaciE3.RumunijaCodeLinMatrix Is Nothing Then
            PodaciAll.PodaciE3.RumunijaCodeLinMatrix = New String(25, 50) {}
        End If

        If PodaciAll.PodaciE3.RprimMMatrix Is Nothing Then
            PodaciAll.PodaciE3.RprimMMatrix = New Decimal(25, 50) {}
        End If

        If PodaciAll.PodaciE3.AMatrix_NE Is Nothing Then
            PodaciAll.PodaciE3.AMatrix_NE = New Decimal(25, 50) {}
        End If

        If PodaciAll.PodaciE3.AMatrix_NW Is Nothing Then
            PodaciAll.PodaciE3.AMatrix_NW = New Decimal(25, 50) {}
        End If

        If PodaciAll.PodaciE3.AMatrix_SE Is Nothing Then
            PodaciAll.PodaciE3.AMatrix_SE = New Decimal(25, 50) {}
        End If

        If PodaciAll.PodaciE3.AMatrix_SW Is Nothing Then
            PodaciAll.PodaciE3.AMatrix_SW = New Decimal(25, 50) {}
        End If


    End Sub

    Public Sub SubAfterOpen()
        Me.Cursor = Cursors.WaitCursor
        FormIntro.Cursor = Cursors.WaitCursor

        SubOpenErrorHandler()
        ' FormE5 is loaded before FormL1, whose load writes into FormE5.DataGridDD.
        FormE5.Show()
        FormL1.Show()
        FormM1.Show()
        FormS1.Show()
        FormLV.Show()
        FormLV.SubReadCodeLV()
        PodaciAll.PodaciE3.SubUdeoProzora()
        FormE5.Show()
        FormE2.Show()


        PodaciNew.PodaciGeometrija.SubVisina()
        FormE2.PropertyGridGeometrija.Refresh()
        FormE5.SubFormE5Load()
        ' The internal gains entries the project keeps (FormE5.SubGridDobiciInput) back in their grid.
        For r As Integer = 0 To 9
            FormE5.DataGridViewInterniDobici("ColumnInput", r).Value = PodaciAll.PodaciE3.Rezerva1DecimalMatrix(4, r + 1)
            FormE5.DataGridViewInterniDobici("ColumnUseInput", r).Value = PodaciAll.PodaciE3.Rezerva1BooleanMatrix(4, r + 1)
        Next
        FormSistemi.SubReadCode()

        SubPopulate()
        FormLV.Visible = False
        FormE2.SubSize()
        FormL1.SubSelectEnergetskiRazred()
        ModuleTemperature.SubDanaUmesecu()

        ModuleFunkcije.SubGridClear(FormE5.DataGridViewSolarniDobiciNew)
        FormE5.SubFillSolarParametars()
        If FormStaklenik1LoadBoolean = True Then
            FormStaklenik1.Close()
        End If
        FormStaklenik1.Show()
        FormStaklenik1.WindowState = FormWindowState.Minimized

        PodaciAll.PodaciE3.SubSolarniDobitak()
        FormE5.SubGridDobiciInput()
        FormE5.SubCalcDobiciLjudiOprema()
        ModuleFunkcije.SubCalcEnergijaAll()

        FormE5.ComboBoxEnergent.SelectedIndex = CInt(PodaciAll.PodaciE3.Rezerva1DecimalMatrix(3, 1) - 1)
        FormE5.ComboBoxEnergentSTV.SelectedIndex = CInt(PodaciAll.PodaciE3.Rezerva1DecimalMatrix(3, 2) - 1)
        FormM1.Visible = False
        FormL1.TipKonstrukcije = 1
        FormL1.SubSelectTipKonstrukcije(1, "Spoljni zid")
        ModuleFunkcije.SubCalcEnergijaAll()

        Me.Text = FormIntro.Text

        Dim filesStr As String = ""
        If FileName <> "" Then
            filesStr = FileName
        Else
            filesStr = "Save file please"
        End If
        LabelHead.Text = filesStr
        Me.Cursor = Cursors.Arrow
        FormIntro.Cursor = Cursors.Arrow

    End Sub

    ''' <summary>
    ''' After a project file is opened: the property grids show the opened objects (not the ones of
    ''' the project before) and FormL1's controls show the project and building data of PodaciL1 and
    ''' the heating settings kept in PodaciE3.Rezerva1DecimalMatrix. OnLoadBoolean keeps FormL1 from
    ''' writing the values back or recalculating while they are put in; the daily climate data of
    ''' the stored location are loaded again.
    ''' </summary>
    Public Sub SubPopulate()
        Dim L1 As ClassL1 = PodaciAll.PodaciL1
        FormL1.PropertyGrid1.SelectedObject = L1
        FormStructureProperties.PropertyGrid1.SelectedObject = PodaciAll.PodaciE3

        FormL1.OnLoadBoolean = True

        FormL1.TextBoxPutanja.Text = L1.Putanja
        FormL1.TextBoxSlika1.Text = L1.Slika1
        FormL1.TextBoxSlika2.Text = L1.Slika2
        FormL1.TextBoxSituacija.Text = L1.Situacija
        FormL1.RichTextBoxTehnickiOpis.Text = L1.TehnickiOpis
        FormL1.CheckBoxUsePutanja.Checked = L1.UsePutanjaBoolean
        FormL1.CheckBoxUseFileFolder.Checked = L1.UseFileFolderBoolean
        FormL1.CheckBoxHladnjaca.Checked = L1.HlanjacaBoolean

        SubIzaberi(FormL1.ComboBoxZgradaPostojecaNova, L1.TipObjekta)
        SubIzaberi(FormL1.ComboBoxNamenaZgrade, L1.NamenaZgrade)
        FormL1.LabelNamenaZgrade.Text = L1.NamenaZgrade
        FormL1.SubWriteNameneZgradeZaEnergetskiRazred(L1.NamenaZgrade, L1.NamenaZgradeZaEnergetskiRazred)
        FormL1.LabelNamenaZgradeZaEnergetskiRazred.Text = L1.NamenaZgradeZaEnergetskiRazred

        If L1.Lokacija <> "" Then FormL1.ComboBoxLokacija.Text = L1.Lokacija
        FormL1.LabelIndex.Text = L1.SelectedLokacija
        FormL1.SubWriteTipZgrade()
        FormL1.SubWriteIzlozenostVetru()
        FormL1.ComboBoxBrojFasadaIzlozenihVetru.Text = L1.BrojFasadaIzlozenihVetru

        ' Slots (1, 4) to (1, 8) hold the construction weight, the tau formula and the list indexes
        ' of the heating days and hours; (4, 17) the manual solar data flag.
        FormL1.TipGradnje = PodaciAll.PodaciE3.Rezerva1DecimalMatrix(1, 4)
        FormL1.FormulaTauH0krozTau = PodaciAll.PodaciE3.Rezerva1DecimalMatrix(1, 6)
        SubIzaberi(FormL1.ComboBoxTipGradnje, FormL1.TipGradnje)
        SubIzaberi(FormL1.ComboBoxFormulaTauH0krozTau, FormL1.FormulaTauH0krozTau)
        SubIzaberi(FormL1.ComboBoxBrojaDanaGrejanjaNedeljno, PodaciAll.PodaciE3.Rezerva1DecimalMatrix(1, 7))
        SubIzaberi(FormL1.ComboBoxBrojSatiGrejanjaDnevno, PodaciAll.PodaciE3.Rezerva1DecimalMatrix(1, 8))
        FormL1.CheckBoxManualSolar.Checked = PodaciAll.PodaciE3.Rezerva1BooleanMatrix(4, 17)

        FormL1.OnLoadBoolean = False

        FormL1.SubFaktorIskoriscenjaDobitakaToplote(FormL1.TipGradnje)
        FormL1.SubGodisnjeTemperature(L1.SelectedLokacija)
    End Sub

    ''' <summary>
    ''' Selects entry i of the list c when the list has it.
    ''' </summary>
    Private Sub SubIzaberi(ByVal c As ComboBox, ByVal i As Integer)
        If i >= 0 And i < c.Items.Count Then c.SelectedIndex = i
    End Sub

End Class

''' <summary>
''' Lets an opened project file name only the classes a saved project holds: ClassAll and its parts (their
''' fields' numbers, texts and arrays are written without a type name). A file naming any other type is
''' refused as unreadable.
''' </summary>
Public Class ProjectFileBinder
    Inherits System.Runtime.Serialization.SerializationBinder

    Private Shared ReadOnly Dozvoljeni As Type() = {GetType(ClassAll), GetType(ClassL1), GetType(ClassE3), GetType(ClassG), GetType(ClassG2), GetType(ClassLV)}

    Public Overrides Function BindToType(ByVal assemblyName As String, ByVal typeName As String) As Type
        For Each t As Type In Dozvoljeni
            If t.FullName = typeName Then Return t
        Next
        Throw New System.Runtime.Serialization.SerializationException("Unable to load type " & typeName & " required for deserialization.")
    End Function
End Class

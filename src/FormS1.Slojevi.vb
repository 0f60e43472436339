' Runs the layer editor, a child window of MDIParent1. The load step sizes the window, builds a
' 14-row layer grid, fills the combo boxes and shows layer 1. Layer data lives in shared arrays
' indexed 1 to 14, and SslojSelected is the shared selected layer. Clicks and the up and down
' buttons set SslojSelected and then call SubFindSloj to copy that layer into the edit boxes.
' SubFindAllSlojevi writes the arrays into the grid rows, while SubCalcRsvihSlojeva and
' SubReadSlojProp work the other way, reading grid cells to compute d·0.01/La values and to fill
' MDIParent1.PodaciNew.PodaciSloj.
Imports EvdaRen.ModuleFunkcije
Imports EvdaRen.ModuleS1
Partial Public Class FormS1
    Inherits System.Windows.Forms.Form

    Private Sub FormS1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' OnLoadForm is set here and cleared as the very last step of the load, so it brackets
        ' every control change the load makes.
        OnLoadForm = True
        MdiParent = MDIParent1
        ' An argument of 1 gives the form the full usable height of the parent; larger values
        ' divide it.
        SubSize(1)
        FormStructureProperties.PropertyGrid1.Refresh()
        'KORISNO AKO POSTAVIMO VEĆ UNETE VREDNOSTI MATERIJALA U SLOJ.
        If MDIParent1.PodaciAll.PodaciE3.IDMatrix(1, 1) = "" Then
        End If
        ' SubFindSloj shows the layer in SslojSelected rather than its argument, so SslojSelected
        ' must be set before the call.
        SslojSelected = 1
        SubFindSloj(SslojSelected)
        ' One row per layer, matching the arrays indexed 1 to 14; row index is the layer number
        ' minus one.
        DataGridView1.RowCount = 14
        DataGridView1.ColumnCount = 14
        Dim Strana As Integer
        Dim ColWidth As Integer
        Dim i As Integer
        'Svim kolonama redom postavljam težinu => gusto ili prazno(sirina 0)
        For i = 0 To 13
            ' A width of 0 marks a column as hidden. Columns 1 and 13 get no width, so they stay
            ' invisible; column 1 still holds the layer ID written by SubFindAllSlojevi.
            ColWidth = 0
            If i = 0 Then ColWidth = 30
            If i = 2 Then ColWidth = 35
            If i = 3 Then ColWidth = 300
            If i = 4 Then ColWidth = 50
            If i = 5 Then ColWidth = 50
            If i = 6 Then ColWidth = 50
            If i = 7 Then ColWidth = 50
            If i = 8 Then ColWidth = 35
            If i = 9 Then ColWidth = 50
            If i = 10 Then ColWidth = 50
            If i = 11 Then ColWidth = 50
            If i = 12 Then ColWidth = 50
            ' Mono throws on a width under MinimumWidth where .NET raises it to MinimumWidth.
            DataGridView1.Columns(i).Width = Math.Max(ColWidth, DataGridView1.Columns(i).MinimumWidth)
            If ColWidth = 0 Then
                DataGridView1.Columns(i).Visible = False
            End If
        Next i
        ' Column 0 shows the layer numbers 1 to 14 as row labels.
        For Strana = 1 To 14
            'enumeracije reda 
            DataGridView1(0, Strana - 1).Value = Strana
        Next
        ' h is a Double, so the combo items are Doubles 1 to 7.
        Dim h As Double
        For h = 1 To 7
            ComboBox1.Items.Add(h)
        Next h
        For s = 1 To 10
            ComboBoxScaleTemp.Items.Add(s)
            ComboBoxScaleDif.Items.Add(s)
        Next s
        For k = 1 To 30
            ComboBoxSponeD.Items.Add(k)
        Next k
        For d = 0 To 10
            ComboBoxSponeN.Items.Add(d)
        Next d
        ' Assigning the Double to Text converts it with the current culture's decimal separator.
        ComboBoxNulaSezdeset.Items.Add(0.67)
        ComboBoxNulaSezdeset.Items.Add(0.62)
        ComboBoxNulaSezdeset.Items.Add(0.6107)
        ComboBoxNulaSezdeset.Text = 0.67
        LabelSlojSelected.Text = SslojSelected  'Za pocetak selektuje prvi sloj
        MDIParent1.PodaciAll.PodaciE3.SubDefinisanjeR()
        SubTipoviSklopova()
        ' The assembly grid gets 50 fixed rows, each numbered 1 to 50 as text in ColNum.
        DataGridViewSklopovi.RowCount = 50
        For u = 1 To 50
            DataGridViewSklopovi.Item("ColNum", u - 1).Value = u.ToString
        Next u
        SubVidljivostPanela()
        ' BooleanStrana entries 1 to 100 are reset to False on every load.
        For u = 1 To 100
            BooleanStrana(u) = False
        Next u
        ' Runs after the panels are set up, so its visibility choices are the final ones.
        SubVerzija()
        OnLoadForm = False
    End Sub
    ''' <summary>
    ''' Versions S, M, CG and E show everything; AL, BG and K hide only the help button; R also
    ''' hides the cuts, ties and Uc panels. Any other value leaves the designer defaults.
    ''' </summary>
    Sub SubVerzija()
        Select Case FormIntro.Verzija
            Case "S"
                ButtonHelp.Visible = True
                PanelProcepi.Visible = True
                PanelSpone.Visible = True
                GroupBoxUc.Visible = True
            Case "M"
                ButtonHelp.Visible = True
                PanelProcepi.Visible = True
                PanelSpone.Visible = True
                GroupBoxUc.Visible = True
            Case "CG"
                ButtonHelp.Visible = True
                PanelProcepi.Visible = True
                PanelSpone.Visible = True
                GroupBoxUc.Visible = True
            Case "AL"
                ButtonHelp.Visible = False
                PanelProcepi.Visible = True
                PanelSpone.Visible = True
                GroupBoxUc.Visible = True
            Case "BG"
                ButtonHelp.Visible = False
                PanelProcepi.Visible = True
                PanelSpone.Visible = True
                GroupBoxUc.Visible = True
            Case "K"
                ButtonHelp.Visible = False
                PanelProcepi.Visible = True
                PanelSpone.Visible = True
                GroupBoxUc.Visible = True
            Case "E"
                ButtonHelp.Visible = True
                PanelProcepi.Visible = True
                PanelSpone.Visible = True
                GroupBoxUc.Visible = True
            Case "R"
                ButtonHelp.Visible = False
                PanelProcepi.Visible = False
                PanelSpone.Visible = False
                GroupBoxUc.Visible = False
        End Select
    End Sub
    ''' <summary>
    ''' Only license type 0 shows GroupBoxData. Types 1 to 4, or any other value, leave Licenca
    ''' False, so the group is hidden.
    ''' </summary>
    Public Sub SubLicencaType()
        Dim Licenca As Boolean
        Select Case FormIntro.LicencaType
            Case 0
                Licenca = True
            Case 1
                Licenca = False
            Case 2
                Licenca = False
            Case 3
                Licenca = False
            Case 4
                Licenca = False
        End Select
        GroupBoxData.Visible = Licenca
    End Sub
    ''' <summary>
    ''' The form is pinned to the top, right of the navigator when it is visible (offset 0
    ''' otherwise). Height is converted to Integer with banker's rounding: a parent height of 911
    ''' and a=2 gives 801/2 = 400.5, which becomes 400.
    ''' </summary>
    Sub SubSize(ByVal a As Integer)
        Top = 0
        Dim Width1 As Integer
        If FormNavigatorNew.Visible = True Then
            Width1 = FormNavigatorNew.Width
        End If
        Left = Width1 + 450
        Width = MDIParent1.Width - MDIParent1.dX - Left - 250
        Height = (MDIParent1.Height - 110) / a
        WindowState = FormWindowState.Normal
    End Sub
    ''' <summary>
    ''' Both material sets of the layer go to the boxes, Mat1 from the SMat1 arrays and Mat2 from
    ''' the SMat2 arrays. LabelMatID repeats the first material ID.
    ''' </summary>
    Public Sub SubFindSloj(ByVal sloj As Integer)
        Dim Sa As Integer
        Sa = SslojSelected
        LabelSlojSelected.Text = Sa
        CheckBoxHet.Checked = SHet(Sa)
        TextBoxMat1ID.Text = SMat1ID(Sa)
        ButtonMat1Opis.Text = SMat1Opis(Sa)
        TextBoxMat1Ro.Text = SMat1Ro(Sa)
        TextBoxMat1Ce.Text = SMat1Ce(Sa)
        TextBoxMat1La.Text = SMat1La(Sa)
        TextBoxMat1Mi.Text = SMat1Mi(Sa)
        TextBoxMat1Xr.Text = SMat1Xr(Sa)
        TextBoxMat1Xm.Text = SMat1Xm(Sa)
        TextBoxMat1Col1.Text = SMat1Col1(Sa)
        TextBoxMat1Sir.Text = SMat1Sir(Sa)
        TextBoxMatDeb.Text = SMatDeb(Sa)
        TextBoxDraw.Text = SMatDraw(Sa)
        TextBoxMat2ID.Text = SMat2ID(Sa)
        ButtonMat2Opis.Text = SMat2Opis(Sa)
        TextBoxMat2Ro.Text = SMat2Ro(Sa)
        TextBoxMat2Ce.Text = SMat2Ce(Sa)
        TextBoxMat2La.Text = SMat2La(Sa)
        TextBoxMat2Mi.Text = SMat2Mi(Sa)
        TextBoxMat2Xr.Text = SMat2Xr(Sa)
        TextBoxMat2Xm.Text = SMat2Xm(Sa)
        TextBoxMat2Col1.Text = SMat2Col1(Sa)
        TextBoxMat2Sir.Text = SMat2Sir(Sa)
        LabelMatID.Text = SMat1ID(Sa)
    End Sub
    ''' <summary>
    ''' Refreshes the grid rows for layers 1 to 14 from the layer arrays, then totals them with
    ''' SubSumaR. Layers with an empty ID are skipped, so their cells keep their earlier content.
    ''' </summary>
    Public Sub SubFindAllSlojevi()
        Dim MojR As Decimal
        For Sloj = 1 To 14
            If SMatID(Sloj) = "" Then
            Else
                ' For the air layer IDs Va, Vb and Vc, Rvazduha is read after calling SubVazduhR
                ' with the ID and thickness. La is then set so that d·0.01/La gives back Rvazduha:
                ' d=5 and Rvazduha=0.17 gives La = 5/17 = 0.294. The value is copied to SMat1La,
                ' so the edit box shows it too.
                If SMatID(Sloj) = "Va" Then
                    SubVazduhR("Va", SMatDeb(Sloj))
                    MojR = SMatDeb(Sloj) / (Rvazduha * 100)
                    SMatLa(Sloj) = Format(MojR, "0.000")
                    SMat1La(Sloj) = SMatLa(Sloj)
                End If
                If SMatID(Sloj) = "Vb" Then
                    SubVazduhR("Vb", SMatDeb(Sloj))
                    MojR = SMatDeb(Sloj) / (Rvazduha * 100)
                    SMatLa(Sloj) = Format(MojR, "0.000")
                    SMat1La(Sloj) = SMatLa(Sloj)
                End If
                If SMatID(Sloj) = "Vc" Then
                    SubVazduhR("Vc", SMatDeb(Sloj))
                    MojR = SMatDeb(Sloj) / (Rvazduha * 100)
                    SMatLa(Sloj) = Format(MojR, "0.000")
                    SMat1La(Sloj) = SMatLa(Sloj)
                End If
                DataGridView1(1, Sloj - 1).Value = SMatID(Sloj)
                Dim BrojSloja As Decimal
                BrojSloja = SMatDeb(Sloj)
                ' A zero or negative thickness is shown as a blank cell instead of 0.
                If BrojSloja > 0 Then
                    DataGridView1(2, Sloj - 1).Value = BrojSloja
                Else
                    DataGridView1(2, Sloj - 1).Value = ""
                End If
                DataGridView1(3, Sloj - 1).Value = SMatOpis(Sloj)
                DataGridView1(4, Sloj - 1).Value = SMatRo(Sloj)
                DataGridView1(5, Sloj - 1).Value = SMatCe(Sloj)
                DataGridView1(6, Sloj - 1).Value = SMatLa(Sloj)
                DataGridView1(7, Sloj - 1).Value = SMatMi(Sloj)
                DataGridView1(8, Sloj - 1).Value = SMatDraw(Sloj)
            End If
        Next Sloj
        ' The totals are computed only after every filled row has been written.
        SubSumaR()
    End Sub
    Private Sub DataGridView1_CausesValidationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.CausesValidationChanged
    End Sub
    ''' <summary>
    ''' Turns the 0-based row into the 1-based layer number and keeps FormM1's layer combo on the
    ''' same layer.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        SslojSelected = e.RowIndex + 1
        LabelSlojSelected.Text = e.RowIndex + 1
        FormM1.ComboBoxSloj.SelectedIndex = SslojSelected - 1
        'sloj za editovanje
        If SMatID(SslojSelected) = "" Then
        Else
            ' Clicking an empty layer only moves the selection; the edit boxes keep the previous
            ' layer's values.
            SubFindSloj(SslojSelected)
            Dim Draw As String
            Dim MojDraw As String
            Draw = SMatDraw(SslojSelected)
            MojDraw = Draw
            ' Draw letters A, B and C map to combo indexes 0, 1 and 2; any other letter leaves the
            ' combo as it was.
            Select Case MojDraw
                Case "A"
                    ComboBoxDraw.SelectedIndex = 0
                Case "B"
                    ComboBoxDraw.SelectedIndex = 1
                Case "C"
                    ComboBoxDraw.SelectedIndex = 2
            End Select
            PictureBoxSklop.Refresh()
        End If
    End Sub
    ''' <summary>
    ''' Works in two top-down passes over the grid cells, both using Val, so only a leading number
    ''' in a cell counts. Pass one writes Rbasic = d·0.01/La: d=20 and La=0.8 give 0.250. Pass two
    ''' defaults an empty correction to 1 and copies La and Rbasic into the corrected columns.
    ''' </summary>
    Public Sub SubCalcRsvihSlojeva()
        Dim Korekcija As Decimal
        Dim Debljinacm As Decimal
        Dim La As Decimal
        Dim Rc As Decimal
        For m = 0 To 13
            Debljinacm = Val(DataGridView1("ColumnD", m).Value)
            La = Val(DataGridView1("ColumnLa", m).Value)
            ' The first row without a positive thickness and La ends the pass, so rows below it
            ' are not computed even if filled.
            If Debljinacm <= 0 Or La <= 0 Then Exit For
            Rc = Debljinacm * 0.01 / La
            DataGridView1("ColumnRbasic", m).Value = Format(Rc, "0.000")
        Next m
        'Korekcija
        For m = 0 To 13
            Debljinacm = Val(DataGridView1("ColumnD", m).Value)
            Korekcija = Val(DataGridView1("ColumnKorekcija", m).Value)
            ' Rows that already have a nonzero correction keep their corrected La and R untouched.
            If Debljinacm > 0 And Korekcija = 0 Then
                Korekcija = 1
                DataGridView1("ColumnKorekcija", m).Value = 1
                DataGridView1("ColumnLaKor", m).Value = DataGridView1("ColumnLa", m).Value
                DataGridView1("ColumnRkor", m).Value = DataGridView1("ColumnRbasic", m).Value

            End If
            ' Stops at the first zero-thickness row, treating it as the end of the filled layers.
            If Debljinacm = 0 Then Exit For
        Next


    End Sub
    ''' <summary>
    ''' Reads grid row red (0-based) into the module's Sloj variables, mirrors each one into
    ''' PodaciSloj, and finally refreshes FormProp's property grid so it shows the new values.
    ''' </summary>
    Public Sub SubReadSlojProp(ByVal red As Integer)
        SlojBroj = DataGridView1("ColumnNum", red).Value
        MDIParent1.PodaciNew.PodaciSloj.SlojBroj = SlojBroj

        SlojDebljina = DataGridView1("ColumnD", red).Value
        MDIParent1.PodaciNew.PodaciSloj.SlojDebljina = SlojDebljina

        SlojOpis = DataGridView1("ColumnOpis", red).Value
        MDIParent1.PodaciNew.PodaciSloj.SlojOpis = SlojOpis

        SlojRo = DataGridView1("ColumnRo", red).Value
        MDIParent1.PodaciNew.PodaciSloj.SlojRo = SlojRo

        SlojCe = DataGridView1("ColumnCe", red).Value
        MDIParent1.PodaciNew.PodaciSloj.SlojCe = SlojCe

        SlojMi = DataGridView1("ColumnMi", red).Value
        MDIParent1.PodaciNew.PodaciSloj.SlojMi = SlojMi

        SlojLa = DataGridView1("ColumnLa", red).Value
        MDIParent1.PodaciNew.PodaciSloj.SlojLa = SlojLa

        SlojKorekcija = Val(DataGridView1("ColumnKorekcija", red).Value)
        ' A missing or non-positive correction becomes 1, and the corrected La and R are rebuilt
        ' from the basic La: d=10 and La=0.5 give R = 0.200.
        If SlojKorekcija <= 0 Then
            SlojKorekcija = 1
            DataGridView1("ColumnKorekcija", red).Value = SlojKorekcija
            SlojLaKor = SlojLa
            DataGridView1("ColumnLaKor", red).Value = Format(SlojLaKor, "0.000")
            SlojRc = SlojDebljina * 0.01 / SlojLaKor
            DataGridView1("ColumnRkor", red).Value = Format(SlojRc, "0.000")
        End If
        MDIParent1.PodaciNew.PodaciSloj.SlojKorekcija = SlojKorekcija
        ' LaKor is read back from the grid, so a correction already present is kept rather than
        ' replaced by the basic La.
        SlojLaKor = Val(DataGridView1("ColumnLaKor", red).Value)
        MDIParent1.PodaciNew.PodaciSloj.SlojLaKor = SlojLaKor
        SlojDisplayMat = DataGridView1("ColumnDraw", red).Value
        Dim slojdisplaymatint As Integer
        ' Draw letters A, B and C become 0, 1 and 2; any other value leaves the Integer at its
        ' default 0.
        Select Case SlojDisplayMat
            Case "A"
                slojdisplaymatint = 0
            Case "B"
                slojdisplaymatint = 1
            Case "C"
                slojdisplaymatint = 2
        End Select
        MDIParent1.PodaciNew.PodaciSloj.SlojDisplayMat = slojdisplaymatint

        FormProp.PropertyGrid1.Refresh()

    End Sub
    Private Sub DataGridView1_RowHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView1.RowHeaderMouseClick
        SslojSelected = e.RowIndex + 1
        LabelSlojSelected.Text = e.RowIndex + 1
        FormM1.ComboBoxSloj.SelectedIndex = SslojSelected - 1

        'sloj za editovanje
        If SMatID(SslojSelected) = "" Then
        Else
            SubFindSloj(SslojSelected)
            PictureBoxSklop.Refresh()
        End If
    End Sub
    ''' <summary>
    ''' Empty layers cannot move, and layer 1 is already at the top. Both material sets are swapped
    ''' before SslojSelected is decremented, so the selection follows the moved layer. The grid, the
    ''' boxes and SubWrite1 are then refreshed. Moving layer 3 clears the selection on row index 2
    ''' and selects row index 1.
    ''' </summary>
    Private Sub ButtonUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUp.Click
        Dim Temp As Decimal
        If SMatID(SslojSelected) = "" Then
            MsgBox("Prazan sloj se ne može pomerati")
        Else
            If SslojSelected > 1 Then
                SubMoveSlojMat1Up(SslojSelected)
                SubMoveSlojMat2Up(SslojSelected)
                SslojSelected = SslojSelected - 1
                SubFindAllSlojevi()
                SubFindSloj(SslojSelected)
                SubWrite1()
                DataGridView1.Rows(SslojSelected).Selected = False
                DataGridView1.Rows(SslojSelected - 1).Selected = True
                If AutoCodeWrite = True Then SubCodeWrite()
                PictureBoxSklop.Refresh()

                ' Converting the thickness text to Decimal and back shows it with four decimals,
                ' using the current culture.
                Temp = TextBoxMatDeb.Text
                TextBoxMatDeb.Text = Format(Temp, "0.0000")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same steps as moving up, but layer 14 cannot move, and the empty-layer message is taken from
    ''' JezikNamespace for FormIntro.Jezik. All 14 row selections are cleared before the new row is
    ''' selected.
    ''' </summary>
    Private Sub ButtonDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDown.Click
        Dim Temp As Decimal
        Dim poruka As String = ""
        If SMatID(SslojSelected) = "" Then
            poruka = JezikNamespace.PrazanSlojSeNeMozePomerati(FormIntro.Jezik)
            MsgBox(poruka)
        Else
            If SslojSelected < 14 Then
                SubMoveSlojMat1Down(SslojSelected)
                SubMoveSlojMat2Down(SslojSelected)
                SslojSelected = SslojSelected + 1
                SubFindAllSlojevi()
                SubFindSloj(SslojSelected)
                SubWrite1()
                For i_rows = 0 To 13
                    DataGridView1.Rows(i_rows).Selected = False
                Next i_rows
                DataGridView1.Rows(SslojSelected - 1).Selected = True
                If AutoCodeWrite = True Then SubCodeWrite()
                PictureBoxSklop.Refresh()
                Temp = TextBoxMatDeb.Text
                TextBoxMatDeb.Text = Format(Temp, "0.0000")
            End If
        End If
    End Sub


End Class

' Sets up an energy-class form: a fixed regulation text, control states chosen by program version
' and licence level, values copied from the shared project data in MDIParent1.PodaciAll, a monthly
' temperature grid and a table of energy classes. SubLoadEnergetskiRazredData drives the class
' table. It fills shared label and operator arrays and calls the threshold loader chosen by
' FormIntro.PropisiSelected. It then reads row FormL1.EnergetskiRazredTabela of QhNoveMatrix and
' QhPostojeceMatrix into the grid, so that index must lie in 1 to 8. The remaining methods are
' independent setters that touch only the controls they name, and SubSize places the form beside
' FormNavigatorNew and FormL1 inside MDIParent1.
Partial Public Class FormE5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Replaces the whole content of RichTextBoxEnRazred with a fixed regulation excerpt built by
    ''' concatenation. Paragraphs are separated by two vbCr characters, which are carriage returns
    ''' only with no line feed.
    ''' </summary>
    Public Sub SubRTF()
        Dim ppp As String
        ppp = "Pravilnik o uslovima, sadržini i načinu izdavanja sertifikata o energetskim svojstvima zgrada"
        ppp = ppp & vbCr
        ppp = ppp & vbCr
        ppp = ppp & "                             Član 20"
        ppp = ppp & vbCr
        ppp = ppp & vbCr
        ppp = ppp & "Za zgrade koje su u skladu sa propisom kojim se uredjuju energetska svojstva zgrada "
        ppp = ppp & "odredjene kao zgrade za druge namene koje koriste energiju, ne odredjuje se energetski razred, "
        ppp = ppp & "već se u energetskom pasošu navode koeficijenti toplote za odredjene gradjevinske delove zgrade "
        ppp = ppp & " i uporedjuju se s dopuštenim vrednostima"
        ppp = ppp & vbCr
        ppp = ppp & vbCr
        ppp = ppp & "Energetski pasoš zgrada za druge namene koje koriste energiju ne sadrže podatke o potrebnoj energiji, "
        ppp = ppp & "kao ni preporuke za ekonomski opravdano poboljšanje energetskih svojstava zgrade."
        Me.RichTextBoxEnRazred.Text = ppp
    End Sub

    ''' <summary>
    ''' Sets control states from the program version code in FormIntro.Verzija. A code not listed
    ''' changes nothing. The "AL" case sets neither ComboBoxLin nor
    ''' ComboBoxMakUsePublicBuildingsQxMatrix, so both keep their earlier state. It is the only case
    ''' that shows ButtonAlbaniaGv and CheckBoxSuncevoZracenjeOpste and hides
    ''' LabelTransmisioniUpozorenje.
    ''' </summary>
    Public Sub SubVerzija()
        Select Case FormIntro.Verzija
            Case "S"
                ComboBoxLin.Enabled = False
                ComboBoxMakUsePublicBuildingsQxMatrix.Visible = False
                ' ButtonHelp stays visible for S, M and CG only; K, BG, E, R and AL hide it.
                ButtonHelp.Visible = True
                ButtonAlbaniaGv.Visible = False

                LabelTransmisioniUpozorenje.Visible = True

            Case "M"
                ComboBoxLin.Enabled = True
                ComboBoxMakUsePublicBuildingsQxMatrix.Visible = True
                ButtonHelp.Visible = True
                ButtonAlbaniaGv.Visible = False

                LabelTransmisioniUpozorenje.Visible = True

            Case "CG"
                ComboBoxLin.Enabled = True
                ComboBoxMakUsePublicBuildingsQxMatrix.Visible = True
                ButtonHelp.Visible = True
                ButtonAlbaniaGv.Visible = False

                LabelTransmisioniUpozorenje.Visible = True

            Case "AL"
                CheckBoxSuncevoZracenjeOpste.Visible = True
                ButtonHelp.Visible = False
                ButtonAlbaniaGv.Visible = True

                LabelTransmisioniUpozorenje.Visible = False
            ' K, BG, E and R set identical states: the list is enabled, and the matrix combo box
            ' and both buttons are hidden.
            Case "K"
                ComboBoxLin.Enabled = True
                ComboBoxMakUsePublicBuildingsQxMatrix.Visible = False
                ButtonHelp.Visible = False
                ButtonAlbaniaGv.Visible = False

                LabelTransmisioniUpozorenje.Visible = True

            Case "BG"
                ComboBoxLin.Enabled = True
                ComboBoxMakUsePublicBuildingsQxMatrix.Visible = False
                ButtonHelp.Visible = False
                ButtonAlbaniaGv.Visible = False

                LabelTransmisioniUpozorenje.Visible = True

            Case "E"
                ComboBoxLin.Enabled = True
                ComboBoxMakUsePublicBuildingsQxMatrix.Visible = False
                ButtonHelp.Visible = False
                ButtonAlbaniaGv.Visible = False

                LabelTransmisioniUpozorenje.Visible = True

            Case "R"
                ComboBoxLin.Enabled = True
                ComboBoxMakUsePublicBuildingsQxMatrix.Visible = False
                ButtonHelp.Visible = False
                ButtonAlbaniaGv.Visible = False

                LabelTransmisioniUpozorenje.Visible = True
        End Select
    End Sub

    ''' <summary>
    ''' Copies the project's design outdoor and indoor temperatures from PodaciL1 into the DD_Te and
    ''' DD_Ti fields before showing them, so code that reads those fields afterwards sees the
    ''' current project values. DD_y, DD_et and DD_eb are only displayed as they stand and are not
    ''' reloaded here.
    ''' </summary>
    Public Sub SubFillDDparametars()
        DD_Te = MDIParent1.PodaciAll.PodaciL1.PropTprojektna
        TextBoxDD_Te.Text = DD_Te
        DD_Ti = MDIParent1.PodaciAll.PodaciL1.PropTProjektnaUnutrasnja
        TextBoxDD_Ti.Text = DD_Ti
        TextBoxDD_y.Text = DD_y
        TextBoxDD_et.Text = DD_et
        TextBoxDD_eb.Text = DD_eb
    End Sub

    ''' <summary>
    ''' Mirrors the heat-gain flags and shading factors held in PodaciAll.PodaciE3 into the
    ''' controls. It only reads PodaciE3 and writes nothing back to it.
    ''' </summary>
    Public Sub SubFillSolarParametars()
        CheckBoxUseSolarniDobici.Checked = MDIParent1.PodaciAll.PodaciE3.UseEnergijaOdSolarnihDobitaka
        CheckBoxUseDobiciOdLjudi.Checked = MDIParent1.PodaciAll.PodaciE3.UseEnergijaDobitakaOdLjudi
        CheckBoxUseDobiciOdElektricnihUredjaja.Checked = MDIParent1.PodaciAll.PodaciE3.UseEnergijaDobitakaOdElektricnihUredjaja
        CheckBoxUseSolarniDobiciStaklo.Checked = MDIParent1.PodaciAll.PodaciE3.UseEnergijaOdSolarnihDobitakaStaklo
        CheckBoxUseSolarniDobiciFasada.Checked = MDIParent1.PodaciAll.PodaciE3.UseEnergijaOdSolarnihDobitakaFasada
        CheckBoxUseSolarniDobiciRavanKrov.Checked = MDIParent1.PodaciAll.PodaciE3.UseEnergijaOdSolarnihDobitakaRavanKrov
        CheckBoxUseSolarniDobiciKosKrov.Checked = MDIParent1.PodaciAll.PodaciE3.UseEnergijaOdSolarnihDobitakaKosKrov
        CheckBoxUseSolarniDobiciIzlog.Checked = MDIParent1.PodaciAll.PodaciE3.UseEnergijaOdSolarnihDobitakaIzlog
        CheckBoxUseSolarniDobiciStakleniKrov.Checked = MDIParent1.PodaciAll.PodaciE3.UseEnergijaOdSolarnihDobitakaStakleniKrov
        CheckBoxUseSolarniDobiciZidZavesaNetransparentni.Checked = MDIParent1.PodaciAll.PodaciE3.UseEnergijaOdSolarnihDobitakaZidZavesaNetransparentni
        CheckBoxUseSolarniDobiciZidZavesaTransparentni.Checked = MDIParent1.PodaciAll.PodaciE3.UseEnergijaOdSolarnihDobitakaZidZavesaTransparentni
        CheckBoxUseSolarniDobiciStaklenik.Checked = MDIParent1.PodaciAll.PodaciE3.UseEnergijaOdSolarnihDobitakaStaklenik
        TextBoxFactorShade.Text = MDIParent1.PodaciAll.PodaciE3.FactorShade
        TextBoxFactorNeupravno.Text = MDIParent1.PodaciAll.PodaciE3.FactorNeupravno
        TextBoxFactorZastite.Text = MDIParent1.PodaciAll.PodaciE3.FactorZastite
        ' FactorNeupravno and FactorZastite appear twice, in a text box and as combo box text, so
        ' both controls start from the same stored value.
        ComboBoxFactorNeupravno.Text = MDIParent1.PodaciAll.PodaciE3.FactorNeupravno
        ComboBoxFactorZastite.Text = MDIParent1.PodaciAll.PodaciE3.FactorZastite
    End Sub


    ''' <summary>
    ''' Enables or shows controls according to licence level i. Every case from 0 to 4 hides
    ''' ComboBoxPotrosnja and GroupBoxDD. Only 0 keeps GroupBoxTStudio visible, only 0 and 1 enable
    ''' the solar table, and cases 2 to 4 are identical. Any other value leaves all controls
    ''' unchanged.
    ''' </summary>
    Public Sub SubLicencaType(ByVal i As Integer)
        Select Case i
            ' Case 0 does not set ComboBoxKorekcijaLinijskihGubitaka, so that control keeps
            ' whatever visibility it already had.
            Case 0
                ComboBoxSolarTabela.Enabled = True
                ComboBoxPotrosnja.Visible = False
                GroupBoxDD.Visible = False
                GroupBoxTStudio.Visible = True
            Case 1
                ComboBoxSolarTabela.Enabled = True
                ComboBoxPotrosnja.Visible = False
                ComboBoxKorekcijaLinijskihGubitaka.Visible = False
                GroupBoxDD.Visible = False
                GroupBoxTStudio.Visible = False
            Case 2
                ComboBoxSolarTabela.Enabled = False
                ComboBoxPotrosnja.Visible = False
                ComboBoxKorekcijaLinijskihGubitaka.Visible = False
                GroupBoxDD.Visible = False
                GroupBoxTStudio.Visible = False
            Case 3
                ComboBoxSolarTabela.Enabled = False
                ComboBoxPotrosnja.Visible = False
                ComboBoxKorekcijaLinijskihGubitaka.Visible = False
                GroupBoxDD.Visible = False
                GroupBoxTStudio.Visible = False
            Case 4
                ComboBoxSolarTabela.Enabled = False
                ComboBoxPotrosnja.Visible = False
                ComboBoxKorekcijaLinijskihGubitaka.Visible = False
                GroupBoxDD.Visible = False
                GroupBoxTStudio.Visible = False
        End Select
    End Sub

    ''' <summary>
    ''' Writes monthly mean outdoor temperatures into row 0 of DataGridDD. Column 0 holds the "Te ="
    ''' label and columns 1 to 12 hold January to December under Roman-numeral headers. The grid
    ''' therefore needs at least 13 columns and one row, or the indexing throws.
    ''' </summary>
    Public Sub SubInGridDDwrite()
        '-ispis header-a mesec
        DataGridDD.Columns(1).HeaderText = "I"
        DataGridDD.Columns(2).HeaderText = "II"
        DataGridDD.Columns(3).HeaderText = "III"
        DataGridDD.Columns(4).HeaderText = "IV"
        DataGridDD.Columns(5).HeaderText = "V"
        DataGridDD.Columns(6).HeaderText = "VI"
        DataGridDD.Columns(7).HeaderText = "VII"
        DataGridDD.Columns(8).HeaderText = "VIII"
        DataGridDD.Columns(9).HeaderText = "IX"
        DataGridDD.Columns(10).HeaderText = "X"
        DataGridDD.Columns(11).HeaderText = "XI"
        DataGridDD.Columns(12).HeaderText = "XII"

        DataGridDD.RowHeadersWidth = 30
        DataGridDD.Columns(0).Width = 100

        Dim Stepen_dani As Decimal

        For i = 1 To 12
            DataGridDD.Columns(i).Width = 50
            ' Month i goes to column i, so the source array is read at indices 1 to 12 and its
            ' element 0 is not read here.
            DataGridDD.Item(i, 0).Value = FormSuncevoZracenjeOpste.SuncevoZracenjeSrednjaMesecnaTemperatura(i)
            Stepen_dani = Stepen_dani + FormSuncevoZracenjeOpste.SuncevoZracenjeHDD(i)
        Next
        DataGridDD.Item(0, 0).Value = "Te ="
    End Sub
    ''' <summary>
    ''' Places the form to the right of FormNavigatorNew and FormL1 and gives it a 1/i share of the
    ''' parent's usable height; the navigator's width counts toward the left offset only when it is
    ''' visible.
    ''' </summary>
    Public Sub SubSize(ByVal i As Integer)
        Dim tt As Integer

        If FormNavigatorNew.Visible Then
            tt = FormNavigatorNew.Width
        Else : tt = 0
        End If

        If i = i Then
            Me.Top = 0
            Me.Width = MDIParent1.Width - FormNavigatorNew.Width - FormL1.Width - 25
        Else
            Me.Top = (MDIParent1.Height - MDIParent1.dY) / i
            Me.Width = (MDIParent1.Width - MDIParent1.dX) * (1 - MDIParent1.w1) - tt
        End If

        Me.Left = tt + FormL1.Width
        ' Height is the parent height minus MDIParent1.dY, divided by i. For example, 900 minus
        ' 100 with i = 2 gives 400. The / operator yields a Double that is rounded into the
        ' Integer property, and i = 0 gives an infinite or undefined result whose conversion fails
        ' with an overflow.
        Me.Height = (MDIParent1.Height - MDIParent1.dY) / i

        ' Regulation index 4 minimizes the form after its size has been set; every other index
        ' shows it in the normal state.
        If FormIntro.PropisiSelected = 4 Then
            Me.WindowState = FormWindowState.Minimized
        Else
            Me.WindowState = FormWindowState.Normal
        End If

    End Sub
    Public Sub SubLoadEnergetskiRazredData()
        ' There are eight rows, one for each class from A+ to G. The arrays below use indices 1 to
        ' 8, and grid row t-1 shows index t.
        DataGridViewEnergetskiRazred.RowCount = 8
        DataGridViewEnergetskiRazred.RowHeadersWidth = 10

        EnergetskiRazrediOznakaMatrix(1) = "A+"
        EnergetskiRazrediOznakaMatrix(2) = "A"
        EnergetskiRazrediOznakaMatrix(3) = "B"
        EnergetskiRazrediOznakaMatrix(4) = "C"
        EnergetskiRazrediOznakaMatrix(5) = "D"
        EnergetskiRazrediOznakaMatrix(6) = "E"
        EnergetskiRazrediOznakaMatrix(7) = "F"
        EnergetskiRazrediOznakaMatrix(8) = "G"

        EnergetskiRazrediProcenatMatrix(1) = "<=15"
        EnergetskiRazrediProcenatMatrix(2) = "<=25"
        EnergetskiRazrediProcenatMatrix(3) = "<=50"
        EnergetskiRazrediProcenatMatrix(4) = "<=100"
        EnergetskiRazrediProcenatMatrix(5) = "<=150"
        EnergetskiRazrediProcenatMatrix(6) = "<=200"
        EnergetskiRazrediProcenatMatrix(7) = "<=250"
        EnergetskiRazrediProcenatMatrix(8) = ">250"

        ' The upper bound of 8 gives indices 0 to 8; index 0 stays Nothing and the fill loop never
        ' reads it.
        Dim imag(8) As Image

        imag(1) = My.Resources.Aplus
        imag(2) = My.Resources.A
        imag(3) = My.Resources.B
        imag(4) = My.Resources.C
        imag(5) = My.Resources.D
        imag(6) = My.Resources.E
        imag(7) = My.Resources.F
        imag(8) = My.Resources.G

        ' Class G is open-ended, so its threshold gets ">" while A+ to F get "<=". The same number
        ' therefore appears twice: in table 1 for new buildings, F reads "<=163" and G ">163".
        ' This is why each loader repeats column 7 in column 8.
        Dim t As Integer
        For t = 1 To 7
            OperQhMatrix(t) = "<="
        Next
        OperQhMatrix(8) = ">"

        ' Regulation 0 loads the Serbian tables and 1 loads the Macedonian ones. 2 and any other
        ' value load nothing, so the grid shows whatever the threshold matrices already hold.
        Select Case FormIntro.PropisiSelected
            Case 0
                SubEnergetskiRazredDataSrbija()
            Case 1
                SubEnergetskiRazredDataMakedonija()
            Case 2
        End Select


        For t = 1 To 8
            DataGridViewEnergetskiRazred("ColumnEnergetskiRazred", t - 1).Value = EnergetskiRazrediOznakaMatrix(t)
            DataGridViewEnergetskiRazred("ColumnQh", t - 1).Value = EnergetskiRazrediProcenatMatrix(t)
            DataGridViewEnergetskiRazred("ColumnColor", t - 1).Value = imag(t)
            ' FormL1.EnergetskiRazredTabela selects the building-type row of each matrix, and &
            ' appends the number to the operator text. For example, table 2 with t = 3 shows
            ' "<=30" for new buildings and "<=35" for existing ones.
            DataGridViewEnergetskiRazred("ColumnQhNove", t - 1).Value = OperQhMatrix(t) & QhNoveMatrix(FormL1.EnergetskiRazredTabela, t)
            DataGridViewEnergetskiRazred("ColumnQhPostojece", t - 1).Value = OperQhMatrix(t) & QhPostojeceMatrix(FormL1.EnergetskiRazredTabela, t)
        Next
    End Sub

    ''' <summary>
    ''' Fills eight building-type tables, indexed 1 to 8 in the first dimension, with energy-class
    ''' limits in the second dimension, for new buildings (QhNoveMatrix) and existing buildings
    ''' (QhPostojeceMatrix). In every table each existing-building value is at least the matching
    ''' new-building value, and column 8 repeats column 7 because class G reuses F's limit with
    ''' "&gt;".
    ''' </summary>
    Public Sub SubEnergetskiRazredDataSrbija()

        Dim i As Integer = 1
        ' Column 4 lines up with the "<=100" entry of the percentage column, and the other columns
        ' scale from it. Here 65 gives about 10 at 15%, 33 at 50%, 98 at 150% and 163 at 250%.
        QhNoveMatrix(i, 1) = 10
        QhNoveMatrix(i, 2) = 17
        QhNoveMatrix(i, 3) = 33
        QhNoveMatrix(i, 4) = 65
        QhNoveMatrix(i, 5) = 98
        QhNoveMatrix(i, 6) = 130
        QhNoveMatrix(i, 7) = 163
        QhNoveMatrix(i, 8) = 163

        QhPostojeceMatrix(i, 1) = 12
        QhPostojeceMatrix(i, 2) = 20
        QhPostojeceMatrix(i, 3) = 38
        QhPostojeceMatrix(i, 4) = 75
        QhPostojeceMatrix(i, 5) = 113
        QhPostojeceMatrix(i, 6) = 150
        QhPostojeceMatrix(i, 7) = 188
        QhPostojeceMatrix(i, 8) = 188

        i = 2 'HOP-A
        QhNoveMatrix(i, 1) = 9
        QhNoveMatrix(i, 2) = 15
        QhNoveMatrix(i, 3) = 30
        QhNoveMatrix(i, 4) = 60
        QhNoveMatrix(i, 5) = 90
        QhNoveMatrix(i, 6) = 120
        QhNoveMatrix(i, 7) = 150
        QhNoveMatrix(i, 8) = 150

        QhPostojeceMatrix(i, 1) = 10
        QhPostojeceMatrix(i, 2) = 18
        QhPostojeceMatrix(i, 3) = 35
        QhPostojeceMatrix(i, 4) = 70
        QhPostojeceMatrix(i, 5) = 105
        QhPostojeceMatrix(i, 6) = 140
        QhPostojeceMatrix(i, 7) = 175
        QhPostojeceMatrix(i, 8) = 175

        i = 3 'HOP-B
        QhNoveMatrix(i, 1) = 8
        QhNoveMatrix(i, 2) = 14
        QhNoveMatrix(i, 3) = 28
        QhNoveMatrix(i, 4) = 55
        QhNoveMatrix(i, 5) = 83
        QhNoveMatrix(i, 6) = 110
        QhNoveMatrix(i, 7) = 138
        QhNoveMatrix(i, 8) = 138

        QhPostojeceMatrix(i, 1) = 10
        QhPostojeceMatrix(i, 2) = 17
        QhPostojeceMatrix(i, 3) = 33
        QhPostojeceMatrix(i, 4) = 65
        QhPostojeceMatrix(i, 5) = 98
        QhPostojeceMatrix(i, 6) = 130
        QhPostojeceMatrix(i, 7) = 163
        QhPostojeceMatrix(i, 8) = 163

        ' Table 4 holds exactly the same numbers as table 1, for both new and existing buildings.
        i = 4 'HOP-C
        QhNoveMatrix(i, 1) = 10
        QhNoveMatrix(i, 2) = 17
        QhNoveMatrix(i, 3) = 33
        QhNoveMatrix(i, 4) = 65
        QhNoveMatrix(i, 5) = 98
        QhNoveMatrix(i, 6) = 130
        QhNoveMatrix(i, 7) = 163
        QhNoveMatrix(i, 8) = 163


        QhPostojeceMatrix(i, 1) = 12
        QhPostojeceMatrix(i, 2) = 20
        QhPostojeceMatrix(i, 3) = 38
        QhPostojeceMatrix(i, 4) = 75
        QhPostojeceMatrix(i, 5) = 113
        QhPostojeceMatrix(i, 6) = 150
        QhPostojeceMatrix(i, 7) = 188
        QhPostojeceMatrix(i, 8) = 188

        ' In table 5 the new-building limits equal the percentages themselves, 15 to 250. The
        ' existing-building limits are 1.2 times those values, 18 to 300.
        i = 5 'HOP-D
        QhNoveMatrix(i, 1) = 15
        QhNoveMatrix(i, 2) = 25
        QhNoveMatrix(i, 3) = 50
        QhNoveMatrix(i, 4) = 100
        QhNoveMatrix(i, 5) = 150
        QhNoveMatrix(i, 6) = 200
        QhNoveMatrix(i, 7) = 250
        QhNoveMatrix(i, 8) = 250

        QhPostojeceMatrix(i, 1) = 18
        QhPostojeceMatrix(i, 2) = 30
        QhPostojeceMatrix(i, 3) = 60
        QhPostojeceMatrix(i, 4) = 120
        QhPostojeceMatrix(i, 5) = 180
        QhPostojeceMatrix(i, 6) = 240
        QhPostojeceMatrix(i, 7) = 300
        QhPostojeceMatrix(i, 8) = 300

        i = 6 'HOP-E
        QhNoveMatrix(i, 1) = 14
        QhNoveMatrix(i, 2) = 23
        QhNoveMatrix(i, 3) = 45
        QhNoveMatrix(i, 4) = 90
        QhNoveMatrix(i, 5) = 135
        QhNoveMatrix(i, 6) = 180
        QhNoveMatrix(i, 7) = 225
        QhNoveMatrix(i, 8) = 225

        QhPostojeceMatrix(i, 1) = 15
        QhPostojeceMatrix(i, 2) = 25
        QhPostojeceMatrix(i, 3) = 50
        QhPostojeceMatrix(i, 4) = 100
        QhPostojeceMatrix(i, 5) = 150
        QhPostojeceMatrix(i, 6) = 200
        QhPostojeceMatrix(i, 7) = 250
        QhPostojeceMatrix(i, 8) = 250

        ' Table 7 uses 70 for new and 80 for existing buildings at column 4. Its other columns
        ' follow the same percentage steps, for example 35 and 40 at 50%.
        i = 7 'HOP-F
        QhNoveMatrix(i, 1) = 10
        QhNoveMatrix(i, 2) = 18
        QhNoveMatrix(i, 3) = 35
        QhNoveMatrix(i, 4) = 70
        QhNoveMatrix(i, 5) = 105
        QhNoveMatrix(i, 6) = 140
        QhNoveMatrix(i, 7) = 175
        QhNoveMatrix(i, 8) = 175

        QhPostojeceMatrix(i, 1) = 12
        QhPostojeceMatrix(i, 2) = 20
        QhPostojeceMatrix(i, 3) = 40
        QhPostojeceMatrix(i, 4) = 80
        QhPostojeceMatrix(i, 5) = 120
        QhPostojeceMatrix(i, 6) = 160
        QhPostojeceMatrix(i, 7) = 200
        QhPostojeceMatrix(i, 8) = 200

        i = 8 'HOP-G
        QhNoveMatrix(i, 1) = 12
        QhNoveMatrix(i, 2) = 20
        QhNoveMatrix(i, 3) = 40
        QhNoveMatrix(i, 4) = 80
        QhNoveMatrix(i, 5) = 120
        QhNoveMatrix(i, 6) = 160
        QhNoveMatrix(i, 7) = 200
        QhNoveMatrix(i, 8) = 200

        QhPostojeceMatrix(i, 1) = 14
        QhPostojeceMatrix(i, 2) = 23
        QhPostojeceMatrix(i, 3) = 45
        QhPostojeceMatrix(i, 4) = 90
        QhPostojeceMatrix(i, 5) = 135
        QhPostojeceMatrix(i, 6) = 180
        QhPostojeceMatrix(i, 7) = 225
        QhPostojeceMatrix(i, 8) = 225

    End Sub


End Class

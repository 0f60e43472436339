' Partial FormS1 code that relabels the form for the selected language, duplicates the selected
' assembly, opens FormNumeric beside the layer-property buttons, and turns an air layer's
' thickness into a resistance value. Most data lives in the MDIParent1.PodaciAll.PodaciE3
' matrices, indexed by the construction type TipKons and the selected row SelRow.
' SubDuplicateSklop reads one row, calls SubNewSklop, then reads SelRow again and writes into
' whatever row that now points to. SubVazduhR runs from LabelMatID's Paint handler, so Rvazduha
' and LabelVazduhR are refreshed every time that label repaints.
Partial Public Class FormS1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every caption is fetched from ModuleJezik with FormIntro.Jezik as the language key. Calling
    ''' this again after the language changes relabels the whole form, including the title built
    ''' from the selected row.
    ''' </summary>
    Public Sub SubJezik()
        ' Tooltips are translated first, separately from the captions below.
        SubJezikToolTip()
        Dim TipKons As Integer
        Dim TekstOmotac As String
        Dim TekstTipSklopa As String
        Dim TekstOznakaSklopa As String
        Dim SelRow As Integer
        Dim TMat As String
        Dim ID As String
        Dim TekstTipKonstrukcije As String
        ' The pair (TipKons, SelRow) picks one assembly row, and the same pair indexes IDMatrix
        ' and OmotacBooleanMatrix below.
        TipKons = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        SelRow = MDIParent1.PodaciAll.PodaciE3.SelRow
        TekstTipSklopa = ModuleFunkcije.TipSklopaMatrix(TipKons, FormIntro.Jezik)
        ID = MDIParent1.PodaciAll.PodaciE3.IDMatrix(TipKons, SelRow)

        TekstOznakaSklopa = JezikNamespace.ModuleJezik.OznakaSklopa(FormIntro.Jezik)
        TekstTipKonstrukcije = JezikNamespace.ModuleJezik.TipKonstrukcije(FormIntro.Jezik)

        ' The thermal-envelope flag of the selected row decides which of two phrases ends the
        ' title.
        If (MDIParent1.PodaciAll.PodaciE3.OmotacBooleanMatrix(TipKons, SelRow)) Then
            TekstOmotac = JezikNamespace.ModuleJezik.DeoTermickogOmotaca(FormIntro.Jezik)
        Else
            TekstOmotac = JezikNamespace.ModuleJezik.NijeDeoTermickogOmotaca(FormIntro.Jezik)
        End If
        ' The title is label, ": ", value, with the groups separated by a comma and two spaces,
        ' for example "<label>: ID,  <label>: <type>,  <envelope phrase>".
        TMat = TekstOznakaSklopa & ": " & ID & ",  " & TekstTipKonstrukcije & ": " & TekstTipSklopa & ",  " & TekstOmotac
        Me.Text = TMat

        Me.TabPageSklopovi.Text = JezikNamespace.ModuleJezik.Sklopovi(FormIntro.Jezik)
        Me.TabPageSlojevi.Text = JezikNamespace.ModuleJezik.Slojevi(FormIntro.Jezik)
        Me.TabPageDifuzija.Text = JezikNamespace.ModuleJezik.Difuzija(FormIntro.Jezik)
        Me.TabPageTemperature.Text = JezikNamespace.ModuleJezik.Temperature(FormIntro.Jezik)
        Me.TabPageLetnjiRezim.Text = JezikNamespace.ModuleJezik.LetnjaStabilnost(FormIntro.Jezik)
        Me.TabPageTabela.Text = JezikNamespace.ModuleJezik.Tabela(FormIntro.Jezik)
        Me.TabPageSkicaSklopa.Text = JezikNamespace.ModuleJezik.SkicaSklopa(FormIntro.Jezik)
        Dim TS As String
        ' Both correction tabs share the Korekcije phrase, joined with a hyphen to the air-gap or
        ' tie phrase, which tells them apart.
        TS = JezikNamespace.ModuleJezik.Korekcije(FormIntro.Jezik) & "-" & JezikNamespace.ModuleJezik.Procepi(FormIntro.Jezik)
        Me.TabPageKorekcije.Text = TS
        TS = JezikNamespace.ModuleJezik.Korekcije(FormIntro.Jezik) & "-" & JezikNamespace.ModuleJezik.Spone(FormIntro.Jezik)
        Me.TabPageKorekcijeSpone.Text = TS

        LabelKorekcijaAirGap.Text = JezikNamespace.ModuleJezik.KorekcijeZaVazdusneProcepe(FormIntro.Jezik)

        ' The two phrases are joined with no separator, so any space between them has to come from
        ' the phrase text itself.
        TS = JezikNamespace.ModuleJezik.IzolacijaJePostavljenaTakoDaCirkulacijaVazduhaNaToplojStraniNijeMoguca(FormIntro.Jezik)
        TS = TS & JezikNamespace.ModuleJezik.VazdusniProcepiNeProdiruKrozCeoIzolacioniSloj(FormIntro.Jezik)
        LabelAirGapDescription.Text = TS

        ' Each line ends in vbCr, and the three cases where no correction is made are prefixed
        ' with " - ". The 1 W/mK threshold is a literal that is not translated.
        TS = JezikNamespace.ModuleJezik.UslucajuDaKrozIzolacioniSlojProlazeMehanickeSponePotrebnoJeUraditiKorekcijuUf(FormIntro.Jezik) & vbCr
        TS = TS & JezikNamespace.ModuleJezik.KorekcijaSeNeRadiUsledecimSlucajevima(FormIntro.Jezik) & vbCr
        TS = TS & " - " & JezikNamespace.ModuleJezik.ZidneSponeKrozSupljiProstor(FormIntro.Jezik) & vbCr
        TS = TS & " - " & JezikNamespace.ModuleJezik.ZidneSponeIzmedjuZidanogSlojaIdrvenihNosaca(FormIntro.Jezik) & vbCr
        TS = TS & " - " & JezikNamespace.ModuleJezik.AkoJeProvodljivostSponeIliNjenogDelaManjaOd(FormIntro.Jezik) & " 1W/mK " & vbCr
        LabelSponeOpis2.Text = TS

        Me.GroupBoxOperacijeSaSlojevima.Text = JezikNamespace.ModuleJezik.OperacijeSaSlojevima(FormIntro.Jezik)
        Me.GroupBoxOsobineSloja.Text = JezikNamespace.ModuleJezik.OsobineSloja(FormIntro.Jezik)
        Me.GroupBoxKoeficijenatProlazaToplote.Text = JezikNamespace.ModuleJezik.KoeficijenatProlazaToplote(FormIntro.Jezik) & " - " & JezikNamespace.ModuleJezik.Osnovni(FormIntro.Jezik)

        Me.TabPageSkicaSklopa.Text = JezikNamespace.ModuleJezik.SkicaSklopa(FormIntro.Jezik)

        ' Units and the A/B suffixes are appended as literals and stay the same in every language.
        Me.ButtonDebljina.Text = JezikNamespace.ModuleJezik.Debljina(FormIntro.Jezik) & " [cm]"
        Me.ButtonSirinaMaterijalaA.Text = JezikNamespace.ModuleJezik.Sirina(FormIntro.Jezik) & " A"
        Me.ButtonSirinaMaterijalaB.Text = JezikNamespace.ModuleJezik.Sirina(FormIntro.Jezik) & " B"
        Me.CheckBoxOpis.Text = JezikNamespace.ModuleJezik.Opis(FormIntro.Jezik)
        Me.CheckBoxOpisDif.Text = JezikNamespace.ModuleJezik.Opis(FormIntro.Jezik)
        Me.CheckBoxHet.Text = JezikNamespace.ModuleJezik.HeterogenSloj(FormIntro.Jezik)

        Me.DataGridView1.Columns("ColumnOpis").HeaderText = JezikNamespace.ModuleJezik.Opis(FormIntro.Jezik)
        Me.DataGridView2.Columns("TabelaColumnOpis").HeaderText = JezikNamespace.ModuleJezik.Opis(FormIntro.Jezik)
        ' Refreshing makes FormStructureProperties redraw its property grid after the relabelling.
        FormStructureProperties.PropertyGrid1.Refresh()
    End Sub
    ''' <summary>
    ''' EndMarker is True only when j equals BrojSklopova. For example, with BrojSklopova = 5, j = 5
    ''' gives True and j = 4 gives False.
    ''' </summary>
    Public Sub SubEndMarker(ByVal j As Integer)
        If (j = BrojSklopova) Then
            EndMarker = True
        Else
            EndMarker = False
        End If
    End Sub

    ''' <summary>
    ''' The clipboard text replaces TextBoxCode entirely before SubButtonCodeRead is called, so that
    ''' routine sees only the pasted text.
    ''' </summary>
    Private Sub ButtonPasteCodeFromClipboard_Click(sender As Object, e As EventArgs) Handles ButtonPasteCodeFromClipboard.Click
        TextBoxCode.Text = Clipboard.GetText
        SubButtonCodeRead()
    End Sub

    Private Sub ButtonCopyCodeToClipboard_Click(sender As Object, e As EventArgs) Handles ButtonCopyCodeToClipboard.Click
        ' Clipboard.SetText throws on an empty string, which is why the copy is skipped when the
        ' box is empty.
        If TextBoxCode.Text <> "" Then Clipboard.SetText(TextBoxCode.Text)
    End Sub
    Private Sub ButtonDuplicate_Click(sender As Object, e As EventArgs) Handles ButtonDuplicate.Click
        SubDuplicateSklop()
    End Sub
    ''' <summary>
    ''' The eight fields are copied into locals before SubNewSklop runs, because that call changes
    ''' SelRow. The TipKons read at the start is reused for the write. Any runtime error jumps to
    ''' Err and shows its number, and any writes already made stay in place.
    ''' </summary>
    Public Sub SubDuplicateSklop()
        On Error GoTo Err
        Dim TipKons As Integer
        Dim SelRow As Integer
        Dim TFaktorG, TFaktorFrame, TFaktorAlfa, TU, TRez2 As Decimal
        Dim TRez3 As String
        Dim Tcode, TOpis As String

        TipKons = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        SelRow = MDIParent1.PodaciAll.PodaciE3.SelRow
        Tcode = MDIParent1.PodaciAll.PodaciE3.CodeMatrix(TipKons, SelRow)
        TRez3 = MDIParent1.PodaciAll.PodaciE3.Rezerva3StringMatrix(TipKons, SelRow)

        TOpis = MDIParent1.PodaciAll.PodaciE3.OpisMatrix(TipKons, SelRow)
        TFaktorG = MDIParent1.PodaciAll.PodaciE3.FaktorGMatrix(TipKons, SelRow)

        TFaktorFrame = MDIParent1.PodaciAll.PodaciE3.FaktorFrameMatrix(TipKons, SelRow)
        TFaktorAlfa = MDIParent1.PodaciAll.PodaciE3.FaktorAlfaMatrix(TipKons, SelRow)
        TU = MDIParent1.PodaciAll.PodaciE3.UMatrix(TipKons, SelRow)
        TRez2 = MDIParent1.PodaciAll.PodaciE3.Rezerva2DecimalMatrix(TipKons, SelRow)

        SubNewSklop()
        ' SelRow is read again so that the copied values go into the row selected after
        ' SubNewSklop, not into the source row.
        SelRow = MDIParent1.PodaciAll.PodaciE3.SelRow
        MDIParent1.PodaciAll.PodaciE3.CodeMatrix(TipKons, SelRow) = Tcode
        MDIParent1.PodaciAll.PodaciE3.Rezerva3StringMatrix(TipKons, SelRow) = TRez3
        MDIParent1.PodaciAll.PodaciE3.OpisMatrix(TipKons, SelRow) = TOpis
        MDIParent1.PodaciAll.PodaciE3.FaktorGMatrix(TipKons, SelRow) = TFaktorG
        MDIParent1.PodaciAll.PodaciE3.FaktorFrameMatrix(TipKons, SelRow) = TFaktorFrame
        MDIParent1.PodaciAll.PodaciE3.FaktorAlfaMatrix(TipKons, SelRow) = TFaktorAlfa
        MDIParent1.PodaciAll.PodaciE3.UMatrix(TipKons, SelRow) = TU
        MDIParent1.PodaciAll.PodaciE3.Rezerva2DecimalMatrix(TipKons, SelRow) = TRez2
        FormStructureProperties.PropertyGrid1.Refresh()
        ' The same guard as the copy button applies here: a non-empty code is also put on the
        ' clipboard.
        If Tcode <> "" Then Clipboard.SetText(Tcode)
        Exit Sub
Err:
        MsgBox("ErrorSubDuplicateSklop  " & Err.Number)
    End Sub

    Private Sub ButtonDebljina_Click(sender As Object, e As EventArgs) Handles ButtonDebljina.Click
        ' FormNumeric is shown first and then moved. Its position adds the button's offsets to
        ' those of GroupBoxOsobineSloja and the form, plus a 70-pixel vertical margin. sender is
        ' late-bound, so Top, Height and Left are resolved at run time.
        FormNumeric.Show()
        FormNumeric.y = sender.top + sender.height + GroupBoxOsobineSloja.Top + Me.Top + 70
        FormNumeric.x = sender.left + GroupBoxOsobineSloja.Left + Me.Left
        FormNumeric.LabelTop.Text = FormNumeric.y
        FormNumeric.LabelLeft.Text = FormNumeric.x
        FormNumeric.Top = FormNumeric.y
        FormNumeric.Left = FormNumeric.x
        FormNumeric.LabelDisplay.Text = "0"
        ' LabelSource "1" tells FormNumeric which button opened it; the width buttons use "2" and
        ' "3".
        FormNumeric.LabelSource.Text = "1"
        FormNumeric.BringToFront()

    End Sub

    Private Sub ButtonSirinaMaterijalaA_Click(sender As Object, e As EventArgs) Handles ButtonSirinaMaterijalaA.Click
        FormNumeric.Show()
        ' This button uses a 90-pixel vertical margin where the other two use 70.
        FormNumeric.y = sender.top + sender.height + GroupBoxOsobineSloja.Top + Me.Top + 90
        FormNumeric.x = sender.left + GroupBoxOsobineSloja.Left + Me.Left
        FormNumeric.LabelTop.Text = FormNumeric.y
        FormNumeric.LabelLeft.Text = FormNumeric.x
        FormNumeric.Top = FormNumeric.y
        FormNumeric.Left = FormNumeric.x
        FormNumeric.LabelSource.Text = "2"
        FormNumeric.LabelDisplay.Text = "0"
        FormNumeric.BringToFront()

    End Sub

    Private Sub ButtonSirinaMaterijalaB_Click(sender As Object, e As EventArgs) Handles ButtonSirinaMaterijalaB.Click
        FormNumeric.Show()
        FormNumeric.y = sender.top + sender.height + GroupBoxOsobineSloja.Top + Me.Top + 70
        FormNumeric.x = sender.left + GroupBoxOsobineSloja.Left + Me.Left
        FormNumeric.LabelTop.Text = FormNumeric.y
        FormNumeric.LabelLeft.Text = FormNumeric.x
        FormNumeric.Top = FormNumeric.y
        FormNumeric.Left = FormNumeric.x
        FormNumeric.LabelDisplay.Text = "0"
        FormNumeric.LabelSource.Text = "3"
        FormNumeric.BringToFront()


    End Sub

    Private Sub LabelMatID_Click(sender As Object, e As EventArgs) Handles LabelMatID.Click

    End Sub

    Private Sub LabelMatID_Paint(sender As Object, e As PaintEventArgs) Handles LabelMatID.Paint
        ' Commas are replaced with dots because Val only accepts a period as the decimal
        ' separator. For example, "1,5" becomes 1.5; text with no leading number gives 0, which
        ' then triggers the minimum-thickness warning.
        SubVazduhR(sender.text, CDec(Val(Replace(TextBoxMatDeb.Text, ",", "."))))
    End Sub
    ''' <summary>
    ''' MatID "Va", "Vb" or "Vc" selects a stepwise table that maps the thickness d in cm to VR. For
    ''' example, d = 2 gives 0.16 for Va but 0.17 for Vb and Vc. Any other MatID hides the label and
    ''' leaves VR at 0.
    ''' </summary>
    Sub SubVazduhR(ByVal MatID As String, ByVal d As Decimal)
        Dim ErrorText As String
        Dim Vregion As Boolean
        Dim VR As Decimal

        ErrorText = JezikNamespace.ModuleJezik.MinimalnaDebljinaVazduhaJe(FormIntro.Jezik) & "  0.5 cm (5mm)"
        Select Case MatID
            Case "Va"
                ' Below 0.5 cm the user is warned, the text box is reset to "0.5" and the 0.5 cm
                ' value 0.11 is used. d itself is not changed within this call.
                If (d < 0.5) Then
                    MsgBox(ErrorText)
                    TextBoxMatDeb.Text = "0.5"
                    VR = 0.11
                End If
                If (d >= 0.5 And d < 0.7) Then
                    VR = 0.11
                End If
                If (d >= 0.7 And d < 1) Then
                    VR = 0.13
                End If
                If (d >= 1 And d < 1.5) Then
                    VR = 0.15
                End If
                ' For Va the table stops rising at 0.16, from 1.5 cm upward.
                If (d >= 1.5) Then
                    VR = 0.16
                End If
                Vregion = True
            Case "Vb"
                If (d < 0.5) Then
                    MsgBox(ErrorText)
                    TextBoxMatDeb.Text = "0.5"
                    VR = 0.11
                End If
                If (d >= 0.5 And d < 0.7) Then
                    VR = 0.11
                End If
                If (d >= 0.7 And d < 1) Then
                    VR = 0.13
                End If
                If (d >= 1 And d < 1.5) Then
                    VR = 0.15
                End If
                If (d >= 1.5 And d < 2.5) Then
                    VR = 0.17
                End If
                ' For Vb the table stops rising at 0.18, from 2.5 cm upward.
                If (d >= 2.5) Then
                    VR = 0.18
                End If
                Vregion = True
            Case "Vc"
                If (d < 0.5) Then
                    MsgBox(ErrorText)
                    TextBoxMatDeb.Text = "0.5"
                    VR = 0.11
                End If
                If (d >= 0.5 And d < 0.7) Then
                    VR = 0.11
                End If
                If (d >= 0.7 And d < 1) Then
                    VR = 0.13
                End If
                If (d >= 1 And d < 1.5) Then
                    VR = 0.15
                End If

                If (d >= 1.5 And d < 2.5) Then
                    VR = 0.17
                End If
                ' Vc has the longest table. For example, d = 12 falls in the 10 to 30 band and
                ' gives 0.21, and from 30 cm upward the value is 0.22.
                If (d >= 2.5 And d < 5) Then
                    VR = 0.19
                End If
                If (d >= 5 And d < 10) Then
                    VR = 0.2
                End If
                If (d >= 10 And d < 30) Then
                    VR = 0.21
                End If
                If (d >= 30) Then
                    VR = 0.22
                End If
                Vregion = True
            Case Else
                Vregion = False
        End Select
        ' Rvazduha is written for every MatID, so a layer that is not air sets it to 0.
        Rvazduha = VR
        LabelVazduhR.Visible = Vregion
        ' The Decimal is converted to text using the current culture, so 0.17 may appear with a
        ' comma under a comma-decimal culture.
        LabelVazduhR.Text = VR
    End Sub

    Private Sub CheckBoxAntene_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxAntene.CheckedChanged
        ' The flag is stored in ModuleS1, and PictureBoxSklop is refreshed so that the sketch
        ' repaints with it.
        ModuleS1.AnteneBoolean = CheckBoxAntene.Checked
        PictureBoxSklop.Refresh()
    End Sub

    Private Sub CheckBoxPrikazDif_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxPrikazDif.CheckedChanged
        PrikazDif = CheckBoxPrikazDif.Checked
        ' While OnLoadForm is True only the flag is stored. After loading, the diffusion is
        ' recalculated, and FormS2.SubButtonCalc(True) is called only when the display is being
        ' switched on.
        If (Me.OnLoadForm = False) Then
            SubCalcDifuzija(True, PrikazDif)
            If (PrikazDif) Then
                FormS2.SubButtonCalc(True)
            End If

        End If
    End Sub

    Private Sub ButtonNext_Click(sender As Object, e As EventArgs) Handles ButtonNext.Click
        ' Moving to the next or previous assembly is left entirely to SubNext and SubPrevious.
        SubNext()
    End Sub

    Private Sub ButtonPrevious_Click(sender As Object, e As EventArgs) Handles ButtonPrevious.Click
        SubPrevious()
    End Sub

End Class

' Keeps the per-layer arrays of FormS1 (up to 14 layers, indexed from 1) in step with the layer
' grid, the drawing, the code string and the U-value result. Edit events write the value into the
' arrays at SslojSelected. SubOpis or SubWrite1 then rebuild the combined properties, and
' SubCodeWrite serializes the layers into CodeMatrix. PictureBoxSklop repaints through
' ModuleS1.SubDraw. SubSumaR turns thickness and conductivity into resistances and U, and stores U
' in UMatrix at the cell chosen by TipKonstrukcije and SelRow. OnLoadForm and LoadSklop suppress
' much of this work while data is being loaded.
Imports EvdaRen.JezikNamespace.ModuleJezik
Partial Public Class FormS1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds up the layer resistances, adds Rsi and Rse, and inverts the total to get U. It shows
    ''' the parts in labels, stores U for the current element row, and colours a pass or fail
    ''' message against Umax for both U and Uc.
    ''' </summary>
    Public Sub SubSumaR()

        If LoadSklop = True Then Exit Sub

        Dim ElementPosition As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        Dim SelRow1 As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow

        ' When the reserve decimal for this element row is nonzero, nothing is recalculated, so
        ' the stored U and all labels keep their previous values.
        If MDIParent1.PodaciAll.PodaciE3.Rezerva2DecimalMatrix(ElementPosition, SelRow1) <> 0 Then Exit Sub

        'SumaR
        Dim StringPor As String = ""
        ' Reset before the loop so repeated calls do not accumulate.
        SMatSumaR = 0
        For i = 1 To 14
            ' Layers whose first-material conductivity is 0 or less add nothing and raise no
            ' message.
            If SMat1La(i) > 0 Then
                If SMatDeb(i) > 0 Then
                    Dim SMatAvLa As Double
                    ' Requiring both widths above zero keeps the divisor positive. Otherwise the
                    ' first material's conductivity is used alone.
                    If SHet(i) = True And SMat1Sir(i) > 0 And SMat2Sir(i) > 0 Then
                        SMatAvLa = (SMat1La(i) * SMat1Sir(i) + SMat2La(i) * SMat2Sir(i)) / (SMat1Sir(i) + SMat2Sir(i))
                    Else
                        SMatAvLa = SMat1La(i)
                    End If

                    ' Thickness is scaled by 0.01 before dividing. For example, 20 with
                    ' conductivity 0.5 gives 20*0.01/0.5 = 0.400. The value is rounded to three
                    ' decimals here, so the sum adds rounded values.
                    FormS2.SlojR(i) = Format(SMatDeb(i) * 0.01 / SMatAvLa, "0.000")
                    SMatSumaR += FormS2.SlojR(i)

                Else
                    ' One message is shown for each layer that has a material but no thickness,
                    ' and the loop then continues with the next layer.
                    StringPor = UnesiteDebljinuSlojaBr(FormIntro.Jezik)
                    MsgBox(StringPor & i)
                    TextBoxMatDeb.Focus()
                End If
            End If
        Next

        ' Example: Rm 0.400, Rsi 0.13 and Rse 0.04 give ΣR 0.570 and U = 1/0.570 ≈ 1.754.
        SSumaR = SMatSumaR + MDIParent1.PodaciAll.PodaciE3.RsiKonstrukcije + MDIParent1.PodaciAll.PodaciE3.RseKonstrukcije '(nije u metalicnom ramu)
        ' U is set to 0 when no layer contributed, even though Rsi and Rse alone are positive. The
        ' message logic below then treats the structure as undefined.
        If SMatSumaR > 0 Then 'i konstrukcija je u metalicnom ramu
            SUval = 1 / (SSumaR)
        Else
            SUval = 0
        End If

        SumaRrumunija() 'sracunava bez svih betona , cigli, ...

        LabelMatSumaR.Text = "Rm= " & Format(SMatSumaR, "0.000")
        LabelRsi.Text = "Rsi= " & MDIParent1.PodaciAll.PodaciE3.RsiKonstrukcije
        LabelRse.Text = "Rse= " & MDIParent1.PodaciAll.PodaciE3.RseKonstrukcije
        LabelSumaR.Text = "ΣR= " & Format(SSumaR, "0.000")
        LabelU.Text = "U= " & Format(SUval, "0.000") & " W/m²K"

        ' Stored as the same three-decimal value that the label shows, so the comparisons below
        ' use the rounded U.
        MDIParent1.PodaciAll.PodaciE3.UMatrix(ElementPosition, SelRow1) = CDec(Format(SUval, "0.000"))

        ' SubUc runs before Uc is compared with Umax below.
        SubUc()

        Dim BojaKomentar As Color
        Dim Komentar As String

        ' When U is zero, the Uc label is left as it was and the tab icon is not changed.
        If MDIParent1.PodaciAll.PodaciE3.UMatrix(ElementPosition, SelRow1) = 0 Then
            BojaKomentar = Color.Yellow
            Komentar = DefinisatiStrukturuSklopa(FormIntro.Jezik)
        Else
            If MDIParent1.PodaciAll.PodaciE3.UMatrix(ElementPosition, SelRow1) > MDIParent1.PodaciAll.PodaciE3.UmaxMatrix(ElementPosition, SelRow1) Then
                BojaKomentar = Color.Red
                Komentar = "U > Umax :" & SklopNeZadovoljava(FormIntro.Jezik)
                TabPageSlojevi.ImageKey = "Stop.ico"
            Else
                BojaKomentar = Color.Black
                Komentar = "U <= Umax :" & SklopZadovoljava(FormIntro.Jezik) & " !"
                TabPageSlojevi.ImageKey = ""
            End If

            Dim KomentarUc As String = ""
            Dim BojaKomentarUc As Color

            If Uc > MDIParent1.PodaciAll.PodaciE3.UmaxMatrix(ElementPosition, SelRow1) Then
                BojaKomentarUc = Color.Red
                KomentarUc = "Uc > Umax :" & SklopNeZadovoljava(FormIntro.Jezik)
                ' The icon set from U above is overridden by the Uc result only when the reserve
                ' boolean for this row is True.
                If MDIParent1.PodaciAll.PodaciE3.Rezerva4BooleanMatrix(ElementPosition, SelRow1) = True Then TabPageSlojevi.ImageKey = "Stop.ico"
            Else
                BojaKomentarUc = Color.Blue
                KomentarUc = "Uc <= Umax :" & SklopZadovoljava(FormIntro.Jezik) & " !"
                If MDIParent1.PodaciAll.PodaciE3.Rezerva4BooleanMatrix(ElementPosition, SelRow1) = True Then TabPageSlojevi.ImageKey = ""
            End If
            LabelKomentarUc.Text = KomentarUc
            LabelKomentarUc.ForeColor = BojaKomentarUc
        End If

        LabelU.ForeColor = BojaKomentar
        LabelKomentar.Text = Komentar
        LabelKomentar.ForeColor = BojaKomentar

    End Sub

    ''' <summary>
    ''' After pasting into the selected layer, the combined description, the layer search and the
    ''' code string are rebuilt in that order. The drawing is refreshed only when Postojece is set.
    ''' </summary>
    Private Sub ButtonPaste_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPaste.Click
        'prebaci sloj u zadnji i poseje sve
        SubPasteSloj(SslojSelected) 'SLojSelected se odnosi na selektovani
        SubOpis()
        SubFindAllSlojevi()
        SubFindSloj(SslojSelected)
        If AutoCodeWrite = True Then SubCodeWrite()
        If Postojece = True Then
            PictureBoxSklop.Refresh()
        End If
    End Sub

    Private Sub TextBoxMatDeb_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxMatDeb.TextChanged
        ' Thickness is ignored until the selected layer has a material ID.
        If SMatID(SslojSelected) = "" Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        FormNumeric.SubConvertStringToNumber(sender.text)
        Dim Deb As Decimal = FormNumeric.NumberFromString
        ' Picks a track-bar scale so the thickness maps to whole steps. For example, 0.05 gives
        ' scale 100 and value 5 of 10, and 25 gives scale 1 and value 25 of 100. At 1000 or more,
        ' the previous scale and maximum are kept.
        If Deb > 0 Then
            If Deb > 0 And Deb < 0.01 Then ' To 1/100
                ScaleDeb = 1000
                TrackBarDeb.Maximum = 10
            End If
            If Deb >= 0.01 And Deb < 0.1 Then '1/100 to 1/10
                ScaleDeb = 100
                TrackBarDeb.Maximum = 10
            End If
            If Deb >= 0.1 And Deb < 1 Then
                ScaleDeb = 10
                TrackBarDeb.Maximum = 10
            End If
            If Deb >= 1 And Deb < 100 Then
                ScaleDeb = 1
                TrackBarDeb.Maximum = 100
            End If
            If Deb >= 100 And Deb < 1000 Then
                ScaleDeb = 1
                TrackBarDeb.Maximum = 1000
            End If
            TrackBarDeb.Value = Deb * ScaleDeb
        End If

        ' The parsed value is stored even when it is 0 or negative, but SubFindAllSlojevi runs
        ' only for positive thickness.
        SMatDeb(SslojSelected) = Deb
        If Deb > 0 Then
            SubFindAllSlojevi()
        End If
        If AutoCodeWrite = True Then
            SubCodeWrite()
        End If

        SubButtonCalc()
        PictureBoxSklop.Refresh()

        ' Each exit path restores the arrow cursor. SubButtonOK runs only outside form and
        ' structure loading and when AutoOK is on.
        If OnLoadForm = True Then
            Me.Cursor = Cursors.Arrow
            Exit Sub
        End If
        If LoadSklop = True Then
            Me.Cursor = Cursors.Arrow
            Exit Sub
        End If
        If AutoOK = False Then
            Me.Cursor = Cursors.Arrow
            Exit Sub
        End If

        SubButtonOK() 'bez ovoga se ne vidi
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If OnLoadForm = True Then Exit Sub
        ' sc is the scale argument that the paint handler passes to SubDraw.
        sc = CDec(ComboBox1.Text)
        PictureBoxSklop.Refresh()
    End Sub

    Private Sub PictureBox1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxSklop.Paint
        ' The late-bound sender.height relies on Option Strict being off. The drawing receives one
        ' third of the picture box height.
        ModuleS1.SubDraw(sender, e, True, sc, KonstRazmeraBoolean, True, sender.height / 3, False, 100, 100, False, Orijentacija, OpisSlojeviBoolaen, 0, 1) 'true je oznaka da je sklop(onako kako treba)
    End Sub

    Private Sub TextBoxMatSir_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxMat1Sir.TextChanged
        If OnLoadForm = True Then Exit Sub
        SubSirine(1, sender.text) 'da li je 1. od sloja
    End Sub

    ''' <summary>
    ''' Parses the width text and stores it as width 1 or 2 of the selected layer. The combined
    ''' description is then rebuilt, and the layers are redrawn without recalculating U.
    ''' </summary>
    Public Sub SubSirine(ByVal i As Integer, ByVal s As String)

        FormNumeric.SubConvertStringToNumber(s)
        Dim Sir As Decimal = FormNumeric.NumberFromString

        ' Any other index stores nothing, but the rest of the method still runs.
        Select Case i
            Case 1 : SMat1Sir(SslojSelected) = Sir
            Case 2 : SMat2Sir(SslojSelected) = Sir
        End Select
        SubOpis()

        ' Thickness is read again from the text box rather than from SMatDeb to decide whether
        ' SubFindAllSlojevi runs.
        FormNumeric.SubConvertStringToNumber(TextBoxMatDeb.Text)
        Dim Deb As Decimal = FormNumeric.NumberFromString
        If Deb > 0 Then
            SubFindAllSlojevi()
        End If
        If AutoCodeWrite = True Then
            SubCodeWrite()
        End If
        PictureBoxSklop.Refresh()
    End Sub

    ''' <summary>
    ''' Rebuilds the combined ID, description and material properties of the selected layer only,
    ''' then writes that one grid row.
    ''' </summary>
    Public Sub SubOpis() 'pomocni
        If OnLoadForm = True Then Exit Sub

        Dim S21 As Integer = SslojSelected
        Dim SD As Double = SMat1Sir(S21) + SMat2Sir(S21)

        ' For a heterogeneous layer, each property is the width-weighted mean. For example,
        ' conductivity 0.04 over 50 and 0.13 over 10 gives (2 + 1.3)/60 = 0.055.
        If SHet(SslojSelected) = True And SMat1Sir(S21) > 0 And SMat2Sir(S21) > 0 Then
            SMatID(S21) = SMat1ID(S21) & "(" & SMat1Sir(S21) & ")" & SMat2ID(S21) & "(" & SMat2Sir(S21) & ")"
            SMatOpis(S21) = SMat1Opis(S21) & "(" & SMat1Sir(S21) & "cm)+" & SMat2Opis(S21) & "(" & SMat2Sir(S21) & "cm)"
            SMatRo(S21) = (SMat1Ro(S21) * SMat1Sir(S21) + SMat2Ro(S21) * SMat2Sir(S21)) / SD
            SMatCe(S21) = (SMat1Ce(S21) * SMat1Sir(S21) + SMat2Ce(S21) * SMat2Sir(S21)) / SD
            SMatLa(S21) = (SMat1La(S21) * SMat1Sir(S21) + SMat2La(S21) * SMat2Sir(S21)) / SD
            SMatMi(S21) = (SMat1Mi(S21) * SMat1Sir(S21) + SMat2Mi(S21) * SMat2Sir(S21)) / SD
        Else
            SMatID(S21) = SMat1ID(S21)
            SMatOpis(S21) = SMat1Opis(S21)
            SMatRo(S21) = SMat1Ro(S21)
            SMatCe(S21) = SMat1Ce(S21)
            SMatLa(S21) = SMat1La(S21)
            SMatMi(S21) = SMat1Mi(S21)

        End If

        ' Grid row is the layer number minus 1, so this stops a write to row -1.
        If SslojSelected < 1 Then Exit Sub
        DataGridView1("ColumnSifra", S21 - 1).Value = SMatID(S21)
        DataGridView1("ColumnD", S21 - 1).Value = SMatDeb(S21)
        DataGridView1("ColumnOpis", S21 - 1).Value = SMatOpis(S21)
        DataGridView1("ColumnRo", S21 - 1).Value = SMatRo(S21)
        DataGridView1("ColumnCe", S21 - 1).Value = SMatCe(S21)
        DataGridView1("ColumnLa", S21 - 1).Value = SMatLa(S21)
        DataGridView1("ColumnMi", S21 - 1).Value = SMatMi(S21)
        DataGridView1("ColumnDraw", S21 - 1).Value = SMatDraw(S21)

    End Sub

    Public Sub SubClearGridNull() 'Clears the "0" values from DataGrid

        For i = 0 To DataGridView1.ColumnCount - 1
            For j = 0 To DataGridView1.RowCount - 1
                ' Cells whose value compares equal to "0" are blanked so empty layers show as
                ' blank.
                If DataGridView1.Item(i, j).Value = "0" Then DataGridView1.Item(i, j).Value = Nothing
            Next
        Next

    End Sub

    ''' <summary>
    ''' Does the same combination as SubOpis but for all 14 layers, without the OnLoadForm check. It
    ''' then rewrites all 14 grid rows.
    ''' </summary>
    Public Sub SubWrite1()
        Dim MatAvD As Decimal

        For i = 1 To 14
            If SHet(i) = True And SMat1Sir(i) > 0 And SMat2Sir(i) > 0 Then
                SMatID(i) = SMat1ID(i) & "(" & SMat1Sir(i) & ")" & SMat2ID(i) & "(" & SMat2Sir(i) & ")"
                SMatOpis(i) = SMat1Opis(i) & "(" & SMat1Sir(i) & "cm)+" & SMat2Opis(i) & "(" & SMat2Sir(i) & "cm)"
                SMatRo(i) = (SMat1Ro(i) * SMat1Sir(i) + SMat2Ro(i) * SMat2Sir(i)) / (SMat1Sir(i) + SMat2Sir(i))
                SMatCe(i) = (SMat1Ce(i) * SMat1Sir(i) + SMat2Ce(i) * SMat2Sir(i)) / (SMat1Sir(i) + SMat2Sir(i))
                SMatLa(i) = (SMat1La(i) * SMat1Sir(i) + SMat2La(i) * SMat2Sir(i)) / (SMat1Sir(i) + SMat2Sir(i))
                SMatMi(i) = (SMat1Mi(i) * SMat1Sir(i) + SMat2Mi(i) * SMat2Sir(i)) / (SMat1Sir(i) + SMat2Sir(i))
            Else
                SMatID(i) = SMat1ID(i)
                SMatOpis(i) = SMat1Opis(i)
                SMatRo(i) = SMat1Ro(i)
                SMatCe(i) = SMat1Ce(i)
                SMatLa(i) = SMat1La(i)
                SMatMi(i) = SMat1Mi(i)
            End If

        Next

        For i = 1 To 14
            DataGridView1("ColumnSifra", i - 1).Value = SMatID(i)
            MatAvD = SMatDeb(i)
            ' Unlike SubOpis, a thickness of 0 or less is shown as an empty cell.
            If MatAvD > 0 Then
                DataGridView1("ColumnD", i - 1).Value = MatAvD
            Else
                DataGridView1("ColumnD", i - 1).Value = ""
            End If
            DataGridView1("ColumnOpis", i - 1).Value = SMatOpis(i)
            DataGridView1("ColumnRo", i - 1).Value = SMatRo(i)
            DataGridView1("ColumnCe", i - 1).Value = SMatCe(i)
            DataGridView1("ColumnLa", i - 1).Value = SMatLa(i)
            DataGridView1("ColumnMi", i - 1).Value = SMatMi(i)
            DataGridView1("ColumnDraw", i - 1).Value = SMatDraw(i)
        Next
    End Sub

    ''' <summary>
    ''' Stores the heterogeneous flag for the selected layer, and shows and enables the
    ''' second-material and width controls only when it is checked.
    ''' </summary>
    Private Sub CheckBoxHet_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxHet.CheckedChanged
        Dim B As Boolean = CheckBoxHet.Checked
        SHet(SslojSelected) = B

        TextBoxMat1Sir.Enabled = B
        TextBoxMat2Sir.Enabled = B
        TextBoxDraw.Enabled = B

        Dim Slojeviboolean As Boolean 'promenljiva za zabelezavanje logicke prom. u formi slojevi i simetrali
        If CheckBoxHet.Checked = True Then
            Slojeviboolean = True
        Else
            Slojeviboolean = False
        End If

        ' SlojHeterogen holds only the state of the last layer toggled, not a per-layer value.
        SlojHeterogen = Slojeviboolean

        ButtonMat2Opis.Visible = Slojeviboolean
        TextBoxMat1Sir.Visible = Slojeviboolean
        TextBoxMat2Sir.Visible = Slojeviboolean
        ButtonSirinaMaterijalaA.Visible = Slojeviboolean
        ButtonSirinaMaterijalaB.Visible = Slojeviboolean
        LabelMaterA.Visible = Slojeviboolean
        LabelMaterB.Visible = Slojeviboolean
        TextBoxDraw.Visible = Slojeviboolean
        ComboBoxDraw.Visible = Slojeviboolean
        ' The combined properties are rebuilt before SubSumaR, because the averaged conductivity
        ' changes the resistance.
        SubOpis()
        SubSumaR()
        If AutoCodeWrite = True Then SubCodeWrite()
        PictureBoxSklop.Refresh()
    End Sub

    Private Sub TextBoxMat2Sir_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxMat2Sir.TextChanged
        If OnLoadForm = True Then Exit Sub
        SubSirine(2, sender.text) 'da li je 2. od sloja
    End Sub

    Private Sub CheckBoxHighlightSelected_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxHighlightSelected.CheckedChanged
        HighlightSelected = CheckBoxHighlightSelected.Checked
        PictureBoxSklop.Refresh()
    End Sub


    Private Sub ComboBoxOrijentacija_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxOrijentacija.SelectedIndexChanged
        If OnLoadForm = True Then Exit Sub
        ' The stored orientation is 1-based, one more than the combo index. The text is what
        ' SubDraw receives.
        OrijentacijaSklopa = ComboBoxOrijentacija.SelectedIndex + 1
        Orijentacija = sender.text
        PictureBoxSklop.Refresh()
    End Sub

    Private Sub TextBoxMatCol1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxMat1Col1.TextChanged
        ' The text goes straight through CDec, not FormNumeric, so it must be text CDec can
        ' convert.
        SMat1Col1(SslojSelected) = CDec(TextBoxMat1Col1.Text)
        PictureBoxSklop.Refresh()
    End Sub
    Private Sub TextBoxMat2Col1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxMat2Col1.TextChanged
        SMat2Col1(SslojSelected) = CDec(TextBoxMat2Col1.Text)
        PictureBoxSklop.Refresh()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The material text is handed to FunData before FormM1 searches and is shown.
        FunData(TextBoxMat.Text)
        FormM1.SubMatFind()
        FormM1.SubVisible(True)
    End Sub

    Private Sub ButtonCodeWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCodeWrite.Click
        SubCodeWrite()
    End Sub

    ''' <summary>
    ''' Serializes the layers as "[n=&lt;prefix&gt;&lt;ID&gt;#&lt;thickness&gt;]&lt;draw&gt;" into
    ''' TextBoxCode and into CodeMatrix for the current element row.
    ''' </summary>
    Public Sub SubCodeWrite() 'Dodaje i MatDraw,

        Dim MyCode As String = ""
        Dim Str1 As String = ""

        ' The code stops at the first layer without an ID or with a thickness of 0 or less, so
        ' later layers are left out even when filled. At most 14 layers are written.
        For i = 1 To 14
            If SMatID(i) = "" Or CDec(SMatDeb(i)) <= 0 Then Exit For
            ' Prefix "$" marks a heterogeneous layer and "^" a homogeneous one.
            If SHet(i) = True Then ' Het sloj
                Str1 = Chr(36)
            Else
                Str1 = Chr(94)
                ' A homogeneous layer has its draw text cleared, so the cleared value persists in
                ' SMatDraw as well as being left out of the code.
                SMatDraw(i) = ""
            End If
            ' Example: homogeneous layer 1 with ID M1 and thickness 20 adds "[1=^M1#20]".
            MyCode = MyCode & "[" & i & "=" & Str1 & SMatID(i) & "#" & SMatDeb(i) & "]" & SMatDraw(i)
        Next
        TextBoxCode.Text = MyCode

        Dim ElementPosition As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije

        Dim SelRow1 As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow

        MDIParent1.PodaciAll.PodaciE3.CodeMatrix(ElementPosition, SelRow1) = MyCode
        ' The property grid is refreshed so it shows the new code.
        FormStructureProperties.PropertyGrid1.Refresh()
    End Sub

    ''' <summary>
    ''' Builds a code from the whole grid through ModuleFunkcije, shows it in TextBoxCode4 and
    ''' stores it in the reserve string cell of the current element row.
    ''' </summary>
    Public Sub SubRumunijaCodeWrite() 'Dodaje i MatDraw,

        ModuleFunkcije.SubWriteGridCodeNew(DataGridView1)
        TextBoxCode4.Text = ModuleFunkcije.MyGridCode

        Dim ElementPosition As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        Dim SelRow As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
        MDIParent1.PodaciAll.PodaciE3.Rezerva5StringMatrix(ElementPosition, SelRow) = ModuleFunkcije.MyGridCode

    End Sub

End Class

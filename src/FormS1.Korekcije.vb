' Drives the correction panel of the form: track bars rescale and crop two plots, small helpers
' nudge numbers and convert slopes to degrees, and the air-gap and fastener inputs feed the two
' heat-transfer corrections. Choosing an air-gap level sets DeltaUsekundo, shows one of three
' image lists, then SubDeltaUg computes ΔUg from FormS2 layer resistances and calls SubUc. Each
' fastener text box parses its value into a Spone field, calls SubDeltaUf, and re-encodes every
' setting into one code string stored per construction type and selected row. SubKorekcijaCodeRead
' parses that string back into the controls. Most handlers do nothing while OnLoadForm is set, and
' writing the code is skipped while LoadSklop is set.
Partial Public Class FormS1
    Inherits System.Windows.Forms.Form

    '*****                *****
    '***** PROGRAM CODE  *****
    '*****                *****
    Private Sub CheckBoxDataVisible_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxDataVisible.CheckedChanged
        DataVisibleBoolaean = CheckBoxDataVisible.Checked
        GroupBoxData.Visible = DataVisibleBoolaean
    End Sub
    Private Sub TrackBarDifScale_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarDifScale.Scroll
        If OnLoadForm = True Then Exit Sub

        ' The track bar moves in half steps, so a value of 3 gives a scale of 1.5; the Refresh
        ' makes the plot redraw with the new scale.
        SkalaDif = TrackBarDifScale.Value / 2
        LabelDifScale.Text = "Scale = " & SkalaDif
        PictureBoxDif.Refresh()
    End Sub
    Private Sub TrackBarTempScale_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarTempScale.Scroll
        If OnLoadForm = True Then Exit Sub

        SkalaTemp = TrackBarTempScale.Value / 2
        LabelTempScale.Text = "Scale = " & SkalaTemp
        PictureBoxTemp.Refresh()
    End Sub
    Private Sub TrackBarTempXstart_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarTempXstart.Scroll
        If OnLoadForm = True Then Exit Sub

        ' Each tick is 25 units, so a value of 4 starts the temperature plot at 100.
        XstartTemp = TrackBarTempXstart.Value * 25
        PictureBoxTemp.Refresh()
    End Sub
    Private Sub TrackBarTempXend_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarTempXend.Scroll
        If OnLoadForm = True Then Exit Sub

        XendTemp = TrackBarTempXend.Value * 25
        PictureBoxTemp.Refresh()
    End Sub
    Private Sub TrackBarDifXstart_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarDifXstart.Scroll
        If OnLoadForm = True Then Exit Sub

        XstartDif = TrackBarDifXstart.Value * 25
        PictureBoxDif.Refresh()
    End Sub
    Private Sub TrackBarDifXend_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarDifXend.Scroll
        If OnLoadForm = True Then Exit Sub

        XendDif = TrackBarDifXend.Value * 25
        PictureBoxDif.Refresh()
    End Sub
    Private Sub TrackBar1_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarDeb.Scroll
        If OnLoadForm = True Then Exit Sub

        ' The bar works in integers and ScaleDeb turns its position back into the decimal shown in
        ' the text box.
        TextBoxMatDeb.Text = TrackBarDeb.Value / ScaleDeb
    End Sub
    Private Sub ButtonDecimalaMinus_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonDecimalaMinus.Click
        Dim Step1 As Decimal
        Dim Number1 As Decimal

        ' Commas become dots because Val reads only a dot as the decimal point, so "0,5" is read
        ' as 0.5.
        Number1 = Val(Replace(TextBoxMatDeb.Text, ",", "."))

        ' The step depends on the magnitude: (0.01, 0.1] steps 0.01, (0.1, 1] steps 0.1 and (1,
        ' 100] steps 1, so 0.1 drops to 0.09 and 1 drops to 0.9. Outside these ranges Step1 stays
        ' 0 and the value is unchanged.
        If Number1 > 0.01 And Number1 <= 0.1 Then
            Step1 = 0.01
        End If
        If Number1 > 0.1 And Number1 <= 1 Then
            Step1 = 0.1
        End If
        If Number1 > 1 And Number1 <= 100 Then
            Step1 = 1
        End If

        TextBoxMatDeb.Text = Number1 - Step1
    End Sub
    Private Sub ButtonDecimalaPlus_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonDecimalaPlus.Click
        Dim Step1 As Decimal
        Dim Number1 As Decimal

        Number1 = Val(Replace(TextBoxMatDeb.Text, ",", "."))

        ' Ranges here include the lower bound rather than the upper, so 0.1 rises to 0.2 and 1
        ' rises to 2. At exactly 100 both of the last two tests match and the later one wins,
        ' giving 110. At 0.01 or below, or above 1000, the step is 0.
        If Number1 > 0.01 And Number1 < 0.1 Then
            Step1 = 0.01
        End If
        If Number1 >= 0.1 And Number1 < 1 Then
            Step1 = 0.1
        End If
        If Number1 >= 1 And Number1 <= 100 Then
            Step1 = 1
        End If
        If Number1 >= 100 And Number1 <= 1000 Then
            Step1 = 10
        End If

        TextBoxMatDeb.Text = Number1 + Step1
    End Sub
    Private Sub ButtonCopyToClipboard1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCopyToClipboard1.Click
        Dim sadrzaj As DataObject = Me.DataGridView2.GetClipboardContent()
        ' GetClipboardContent can return Nothing, so the clipboard is only replaced when there is
        ' content to put there.
        If sadrzaj IsNot Nothing Then Clipboard.SetDataObject(sadrzaj)
    End Sub
    Private Sub TextBoxATANinput_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxATANinput.TextChanged

        Dim Number1 As Double
        Dim Number2 As Decimal

        Number1 = Val(sender.text)
        ' Converts the slope entered into an angle in degrees; an input of 1 gives 45.
        Number2 = Math.Atan(Number1) * 180 / Math.PI
        LabelATAN.Text = Number2
    End Sub
    Private Sub ComboBoxNulaSezdeset_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxNulaSezdeset.SelectedIndexChanged
        ' Unlike the other handlers this one also runs during form load, passing the text to
        ' FormS2 and recalculating there at once.
        FormS2.NulaSedeset = sender.text
        FormS2.SubButtonCalc(True)
    End Sub

    Private Sub ComboBoxKorekcijaAirGap_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxKorekcijaAirGap.SelectedIndexChanged
        If OnLoadForm = True Then Exit Sub
        ' The selected index, 0 to 2, is both the level stored in the correction code and the case
        ' chosen in SubAirGapDescription.
        KorekcijaAirGap = sender.selectedindex
        SubAirGapDescription(KorekcijaAirGap)
        ' The description must run first because it sets the DeltaUsekundo that SubDeltaUg uses,
        ' and the code write then picks up the image code it chose.
        SubDeltaUg()
        SubKorekcijaCodeWrite()
    End Sub
    ''' <summary>
    ''' Builds the code as level_image!alfa_lambda_n_area!, for example "0_0A2!5_58.5_4_12.566!",
    ''' and stores it in the cell for the current construction type and selected row.
    ''' </summary>
    Sub SubKorekcijaCodeWrite()

        If LoadSklop = True Then Exit Sub
        Dim Code As String = ""
        Dim Rez As String = ""
        Dim izbor As Integer
        Dim tip As Integer

        Code &= KorekcijaAirGap
        Code &= "_"
        Code &= KorekcijaAirGapImage
        Code &= "!"
        Code &= SponeAlfa
        Code &= "_"
        Code &= SponeLa
        Code &= "_"
        Code &= SponeN
        Code &= "_"
        Code &= SponeA
        Code &= "!"
        RtbKorekcijeCode.Text = Code

        tip = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        izbor = MDIParent1.PodaciAll.PodaciE3.SelRow
        MDIParent1.PodaciAll.PodaciE3.Rezerva2StringMatrix(tip, izbor) = Code
    End Sub
    ''' <summary>
    ''' Reverses SubKorekcijaCodeWrite. Because it assigns the combo boxes and text boxes, their
    ''' change handlers fire, and each text box handler recomputes ΔUf and rewrites the code unless
    ''' LoadSklop is set.
    ''' </summary>
    Sub SubKorekcijaCodeRead()


        Dim izbor As Integer
        Dim tip As Integer
        tip = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        izbor = MDIParent1.PodaciAll.PodaciE3.SelRow
        Dim ElaborCode As String = MDIParent1.PodaciAll.PodaciE3.Rezerva2StringMatrix(tip, izbor)

        ' With no stored code the controls get default values: level 0, image "0A2" and zero for
        ' all four fastener values.
        If ElaborCode = "" Then
            ComboBoxKorekcijaAirGap.SelectedIndex = 0
            KorekcijaAirGapImage = "0A2"
            TextBoxSponeAlfa.Text = 0
            TextBoxSponeLambda.Text = 0
            TextBoxSponeN.Text = 0
            TextBoxSponeA.Text = 0
            Exit Sub
        End If

        Dim Rez As String = ""
        Dim izbor1 As Integer
        Dim tmpStr As String
        Dim counter As Integer
        Dim TempSeparatorLocation() As Integer
        Dim B As String
        Dim C As String
        Dim D As String
        Dim E As String
        Dim m As Integer
        Dim Rez1 As String
        Dim C1 As Integer

        Dim AirGapTempStaus As Integer = 0

        counter = 0
        m = 1
        C1 = 1
        ReDim TempSeparatorLocation(10)
        ' Records the position of each underscore, numbered from 1. In "0_0A2!5_58.5_4_12.566!"
        ' they fall at 2, 8, 13 and 15.
        For i As Integer = m To Len(ElaborCode)
            Rez = Mid(ElaborCode, i, 1)
            If Rez = "_" Then
                TempSeparatorLocation(counter + 1) = i
                counter = counter + 1
            End If
        Next i

        counter = 0

        ' The level is the single first character, and its image code starts after the underscore
        ' at position 2.
        izbor1 = Mid(ElaborCode, m, 1)
        ComboBoxKorekcijaAirGap.SelectedIndex = izbor1
        tmpStr = ""
        Rez1 = ""
        m = m + 2


        ' Only the level 0 codes "0A1" and "0A2" are three characters long. AirGapTempStaus adds
        ' the extra character when skipping past the image code.
        If izbor1 = 0 Then
            tmpStr = Mid(ElaborCode, m, 2)
            Rez1 = Mid(ElaborCode, m, 3)

            If Rez1 = "0A1" Then
                ComboBoxAirGapLevel0Images.SelectedIndex = 0
                AirGapTempStaus = 1
            End If
            If Rez1 = "0A2" Then
                ComboBoxAirGapLevel0Images.SelectedIndex = 1
                AirGapTempStaus = 1
            End If
            If tmpStr = "0B" Then
                ComboBoxAirGapLevel0Images.SelectedIndex = 2
                AirGapTempStaus = 0
            End If
            If tmpStr = "0C" Then
                ComboBoxAirGapLevel0Images.SelectedIndex = 3
                AirGapTempStaus = 0
            End If
            If tmpStr = "0D" Then
                ComboBoxAirGapLevel0Images.SelectedIndex = 4
                AirGapTempStaus = 0
            End If
            If tmpStr = "0E" Then
                ComboBoxAirGapLevel0Images.SelectedIndex = 5
                AirGapTempStaus = 0
            End If
        End If

        If izbor1 = 1 Then
            tmpStr = Mid(ElaborCode, m, 2)
            If tmpStr = "1F" Then
                ComboBoxAirGapLevel1Images.SelectedIndex = 0
                AirGapTempStaus = 0
            End If
            If tmpStr = "1G" Then
                ComboBoxAirGapLevel1Images.SelectedIndex = 1
                AirGapTempStaus = 0
            End If
        End If
        If izbor1 = 2 Then
            tmpStr = Mid(ElaborCode, m, 2)
            If tmpStr = "2H" Then
                ComboBoxAirGapLevel2Images.SelectedIndex = 0
                AirGapTempStaus = 0
            End If
        End If

        ' The skip covers the two-character image code and the "!" after it, plus one for
        ' three-character codes. In the example m = 3 + 3 + 1 = 7, where alfa starts.
        m = m + 3 + AirGapTempStaus
        ' Read Alfa
        E = Mid(ElaborCode, m, TempSeparatorLocation(2) - m)
        ' Alfa runs up to the second underscore; in the example that is Mid(code, 7, 8 - 7) = "5".
        TextBoxSponeAlfa.Text = E
        ' The values 5 and 6 are the two that ComboBoxSponeAlfa_SelectedIndexChanged writes, so
        ' they are mapped back to their entries. Any other value leaves the combo box showing only
        ' a placeholder.
        Select Case E
            Case "5"
                ComboBoxSponeAlfa.SelectedIndex = 0
                ComboBoxSponeAlfa.Text = "zidne"
            Case "6"
                ComboBoxSponeAlfa.SelectedIndex = 1
                ComboBoxSponeAlfa.Text = "krovne"
            Case Else
                ComboBoxSponeAlfa.Text = "..."
        End Select

        ' Read Lambda
        counter = 0
        ' Lambda lies between the second and third underscores; in the example it starts at 9 and
        ' is 13 - 9 = 4 characters long, giving "58.5".
        m = TempSeparatorLocation(2) + 1
        C1 = TempSeparatorLocation(3) - m
        For i As Integer = m To Len(ElaborCode)
            Rez = Mid(ElaborCode, i, 1)
            If Rez = "_" Then Exit For
            counter = counter + 1
        Next i
        B = Mid(ElaborCode, m, C1)
        TextBoxSponeLambda.Text = B
        ComboBoxSponeLa.Text = "materijal..."

        ' Read N
        m = TempSeparatorLocation(3) + 1
        C1 = TempSeparatorLocation(4) - m
        counter = 0
        For i As Integer = m To Len(ElaborCode)
            Rez = Mid(ElaborCode, i, 1)
            If Rez = "_" Then Exit For
            counter = counter + 1
        Next i
        C = Mid(ElaborCode, m, C1)
        TextBoxSponeN.Text = C
        ' The count N is used directly as the list index of ComboBoxSponeN.
        ComboBoxSponeN.SelectedIndex = Val(C)

        ' Read A
        m = TempSeparatorLocation(4) + 1
        counter = 0
        For i As Integer = m To Len(ElaborCode)
            Rez = Mid(ElaborCode, i, 1)
            If Rez = "_" Or Rez = "!" Then Exit For
            counter = counter + 1
        Next i
        ' The area is the last field and ends at the closing "!", so its length is counted by
        ' scanning rather than taken from separator positions. In the example 6 characters give
        ' "12.566".
        D = Mid(ElaborCode, m, counter)
        TextBoxSponeA.Text = D
        ComboBoxSponeD.Text = "D[mm]..."

        RtbKorekcijeCode.Text = ElaborCode

    End Sub
    ''' <summary>
    ''' Sets the ΔU'' value for the level (0, 0.01 or 0.04), shows only the matching image list, and
    ''' builds the localized description. For an index outside 0 to 2 the description is empty and
    ''' DeltaUsekundo keeps its previous value.
    ''' </summary>
    Sub SubAirGapDescription(ByVal i As Integer)

        Dim Descr As String = ""
        Dim izbor As Integer
        Dim tip As Integer
        tip = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        izbor = MDIParent1.PodaciAll.PodaciE3.SelRow

        Select Case i
            Case 0
                DeltaUsekundo = 0
                ComboBoxAirGapLevel0Images.Visible = True
                ComboBoxAirGapLevel1Images.Visible = False
                ComboBoxAirGapLevel2Images.Visible = False
                ' At level 0 the stored image is loaded before KorekcijaAirGapImage is replaced by
                ' the text of the visible list.
                SubAirGapsLoadImage(KorekcijaAirGapImage)
                KorekcijaAirGapImage = ComboBoxAirGapLevel0Images.Text
                Descr = JezikNamespace.ModuleJezik.IzolacijaJePostavljenaTakoDaCirkulacijaVazduhaNaToplojStraniNijeMoguca(FormIntro.Jezik)
                Descr = Descr & JezikNamespace.ModuleJezik.VazdusniProcepiNeProdiruKrozCeoIzolacioniSloj(FormIntro.Jezik)
            Case 1
                DeltaUsekundo = 1 / 100
                ComboBoxAirGapLevel0Images.Visible = False
                ComboBoxAirGapLevel1Images.Visible = True
                ComboBoxAirGapLevel2Images.Visible = False
                KorekcijaAirGapImage = ComboBoxAirGapLevel1Images.Text
                Descr = JezikNamespace.ModuleJezik.IzolacijaJePostavljenaTakoDaCirkulacijaVazduhaNaToplojStraniNijeMoguca(FormIntro.Jezik)
                Descr = Descr & JezikNamespace.ModuleJezik.VazdusniProcepiMoguDaProdiruKrozIzolaciju(FormIntro.Jezik)
            Case 2
                DeltaUsekundo = 4 / 100
                ComboBoxAirGapLevel0Images.Visible = False
                ComboBoxAirGapLevel1Images.Visible = False
                ComboBoxAirGapLevel2Images.Visible = True
                KorekcijaAirGapImage = ComboBoxAirGapLevel2Images.Text
                Descr = JezikNamespace.ModuleJezik.CirkulacijaVazduhaNaToplojStraniJeMoguca(FormIntro.Jezik)
                Descr = Descr & JezikNamespace.ModuleJezik.VazdusniProcepiMoguDaProdiruKrozIzolaciju(FormIntro.Jezik)
        End Select
        LabelAirGapDescription.Text = Descr
        SubAirGapsLoadImage(KorekcijaAirGapImage)

    End Sub
    ''' <summary>
    ''' Maps an image code to its embedded resource; any unknown code shows the "0A1" picture.
    ''' </summary>
    Sub SubAirGapsLoadImage(ByVal s As String)
        Dim Image0 As Image = My.Resources._0A1
        If s = "0A1" Then Image0 = My.Resources._0A1
        If s = "0A2" Then Image0 = My.Resources._0A2
        If s = "0B" Then Image0 = My.Resources._0B
        If s = "0C" Then Image0 = My.Resources._0C
        If s = "0D" Then Image0 = My.Resources._0D
        If s = "0E" Then Image0 = My.Resources._0E
        If s = "1F" Then Image0 = My.Resources._1F
        If s = "1G" Then Image0 = My.Resources._1G
        If s = "2H" Then Image0 = My.Resources._2H
        PictureBoxAirGapImage.Image = Image0
    End Sub
    Private Sub ComboBoxAirGapLevel0Images_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxAirGapLevel0Images.SelectedIndexChanged
        If OnLoadForm = True Then Exit Sub
        ' Only the list shown for the current level may change the image code. Changes in hidden
        ' lists are ignored so they cannot overwrite it.
        If sender.visible = True Then
            KorekcijaAirGapImage = sender.text
            SubAirGapsLoadImage(KorekcijaAirGapImage)
            SubKorekcijaCodeWrite()
        End If
    End Sub
    Private Sub ComboBoxAirGapLevel1Images_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxAirGapLevel1Images.SelectedIndexChanged
        If OnLoadForm = True Then Exit Sub
        If sender.visible = True Then
            KorekcijaAirGapImage = sender.text
            SubAirGapsLoadImage(KorekcijaAirGapImage)
            SubKorekcijaCodeWrite()
        End If
    End Sub
    Private Sub ComboBoxAirGapLevel2Images_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxAirGapLevel2Images.SelectedIndexChanged
        If OnLoadForm = True Then Exit Sub
        If sender.visible = True Then
            KorekcijaAirGapImage = sender.text
            SubAirGapsLoadImage(KorekcijaAirGapImage)
            SubKorekcijaCodeWrite()
        End If
    End Sub
    Private Sub PictureBoxAirGapImage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxAirGapImage.Click
        FormImage.PictureBoxImage.Image = sender.image
        ' The image window is sized to the picture, plus 8 pixels in width and 26 in height.
        FormImage.Width = FormImage.PictureBoxImage.Image.Width + 8
        FormImage.Height = FormImage.PictureBoxImage.Image.Height + 26
        FormImage.Show()
        FormImage.BringToFront()
    End Sub

    ''' <summary>
    ''' Computes ΔUg = ΔU'' · (Riz/Rt)², where Riz is the largest single resistance among FormS2's
    ''' 15 layers and Rt is FormS2.SumaR. It writes the worked formula to RtbAirGap, shows the
    ''' result, then recalculates through SubUc.
    ''' </summary>
    Sub SubDeltaUg()

        Dim A As Integer
        Dim SlojRserr(15) As Decimal
        Dim Ri As Decimal = 0
        Dim Rt As Decimal = 0
        Dim s As String
        Dim Code As String

        For A = 1 To 15
            SlojRserr(A) = 0
        Next A
        For A = 1 To 15
            SlojRserr(A) = FormS2.SlojR(A)
        Next A

        Rt = FormS2.SumaR
        For A = 1 To 15
            ' Ri starts at 0, so zero or negative layer resistances never become Riz.
            If SlojRserr(A) > Ri Then Ri = SlojRserr(A)
        Next A

        Code = ""
        Code &= "ΔUg = ΔU" & Chr(39) & Chr(39) & " * (Riz/Rt)²" & Chr(13)
        Code &= "ΔU''=" & DeltaUsekundo & Chr(32) & "W/m²K" & Chr(13)
        Code &= "Riz=" & Ri & Chr(32) & "m²K/W" & Chr(13)
        Code &= "Rt=" & Rt & Chr(32) & "m²K/W" & Chr(13)
        Code &= "ΔUg = " & DeltaUsekundo & Chr(32) & "*" & Chr(32) & "(" & Ri & "/" & Rt & ")²" & Chr(13)

        ' When Rt is 0 or less the division is skipped and DeltaUg keeps its previous value. For
        ' example, ΔU'' = 0.01, Riz = 2.5 and Rt = 3 give 0.01 · 0.6944 ≈ 0.007.
        If Rt > 0 Then
            DeltaUg = DeltaUsekundo * ((Ri / Rt) ^ 2)
        End If

        s = "ΔUg = " & Format(DeltaUg, "0.000") & Chr(32) & "W/m²K"
        Code &= s & Chr(13)
        RtbAirGap.Text = Code
        LabelDeltaUg.Text = s
        SubUc()
    End Sub
    Private Sub ComboBoxSponeD_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxSponeD.SelectedIndexChanged
        If OnLoadForm = True Then Exit Sub
        SubPovrsinaSpone(Val(sender.text))
    End Sub
    Sub SubPovrsinaSpone(ByVal D As Decimal)
        ' Circle area from diameter D with π taken as 3.14, so D = 4 gives 12.560. Writing the
        ' text box raises its TextChanged handler, which stores SponeA.
        Dim A As Decimal = (D / 2) ^ 2 * 3.14
        TextBoxSponeA.Text = Format(A, "0.000")
    End Sub
    Private Sub ComboBoxSponeN_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxSponeN.SelectedIndexChanged
        If OnLoadForm = True Then Exit Sub
        TextBoxSponeN.Text = Val(sender.text)
    End Sub
    Private Sub ComboBoxSponeLa_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxSponeLa.SelectedIndexChanged
        If OnLoadForm = True Then Exit Sub
        Dim La As Decimal = 0
        ' List entries 0 and 1 map to conductivities 58.5 and 2.3; any other selection writes 0.
        Select Case ComboBoxSponeLa.SelectedIndex
            Case 0
                La = 58.5
            Case 1
                La = 2.3
        End Select
        TextBoxSponeLambda.Text = La
    End Sub


    Private Sub TextBoxSponeLambda_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxSponeLambda.TextChanged
        ' Every fastener text box follows the same path: parse through FormNumeric, store the
        ' value in its field, recompute ΔUf, then rewrite the correction code. This runs even
        ' during form load.
        FormNumeric.SubConvertStringToNumber(sender.text)
        Dim number As Decimal = FormNumeric.NumberFromString
        SponeLa = number
        SubDeltaUf()
        SubKorekcijaCodeWrite()
    End Sub
    Private Sub TextBoxSponeN_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxSponeN.TextChanged
        FormNumeric.SubConvertStringToNumber(sender.text)
        Dim number As Decimal = FormNumeric.NumberFromString
        SponeN = number
        SubDeltaUf()
        SubKorekcijaCodeWrite()
    End Sub
    Private Sub TextBoxSponeA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxSponeA.TextChanged
        FormNumeric.SubConvertStringToNumber(sender.text)
        Dim number As Decimal = FormNumeric.NumberFromString
        SponeA = number
        SubDeltaUf()
        SubKorekcijaCodeWrite()
    End Sub
    Private Sub ComboBoxSponeAlfa_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxSponeAlfa.SelectedIndexChanged
        If OnLoadForm = True Then Exit Sub
        Dim A As Decimal = 0
        ' Entries 0 and 1 write 5 and 6, the same values SubKorekcijaCodeRead maps back to these
        ' entries.
        Select Case ComboBoxSponeAlfa.SelectedIndex
            Case 0
                A = 5
            Case 1
                A = 6
        End Select
        TextBoxSponeAlfa.Text = A
    End Sub
    Private Sub TextBoxSponeAlfa_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxSponeAlfa.TextChanged
        FormNumeric.SubConvertStringToNumber(sender.text)
        Dim number As Decimal = FormNumeric.NumberFromString
        SponeAlfa = number
        SubDeltaUf()
        SubKorekcijaCodeWrite()
    End Sub
End Class

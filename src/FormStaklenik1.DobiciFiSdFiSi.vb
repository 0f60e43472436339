' Computes monthly solar gains for a glazed space on this form and shows them in grids, text boxes
' and a rich text box. SubImportSolarDataForYear copies five orientation radiation series from
' FormSuncevoZracenjeOpste into a grid and into the ImYear_ arrays. SubCalculateFiSd and
' SubCalculateFiSi then each compute a month value from Ipm and the Im_ arrays, plus a parallel
' Year value from IpmYear and the ImYear_ arrays, with NacinProracunaF choosing the formula.
' SubCalculateFiSi reads FIsd and FIsdYear for the same month, so SubCalculateFiSd must run first,
' as TextBoxIpm_TextChanged does. When printing, each method builds a derivation text, and the
' texts are joined in RTBstaklenik.
Imports System.Math
Imports System.Drawing.Printing

Partial Public Class FormStaklenik1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hold the printed derivation blocks. After SubCalculateFiSi prints, RTBstaklenik shows
    ''' FIsdText &amp; FIsiText &amp; FIsText, so FIsdText must already hold the current month.
    ''' </summary>
    Public FIsText As String
    Public FIsdText As String
    Public FIsiText As String
    ''' <summary>
    ''' Coefficients shared by both calculations. The product AlfaSp * Ap * Up * Rse is added inside
    ''' FIsd and subtracted, times Ipm, inside FIsi.
    ''' </summary>
    Public Ge As Decimal
    Public Gw As Decimal
    Public Aw As Decimal
    Public AlfaSp As Decimal
    Public Ap As Decimal
    Public Up As Decimal
    Public Rse As Decimal
    ''' <summary>
    ''' Each Ai_ value multiplies the radiation of the matching orientation (H, E, S, W, N) in
    ''' SubCalculateFiSi.
    ''' </summary>
    Public Ai_H As Decimal
    Public Ai_E As Decimal
    Public Ai_S As Decimal
    Public Ai_W As Decimal
    Public Ai_N As Decimal
    Public Ff As Decimal

    ''' <summary>
    ''' In method 1, Faktor1 scales the whole result of both FIsd and FIsi. Faktor2 scales only the
    ''' Gw * Aw term of FIsd.
    ''' </summary>
    Public Faktor1 As Decimal 'Fc*Ff zimi
    Public Faktor2 As Decimal 'Fc*Ff leti

    ''' <summary>
    ''' The grid needs at least 13 rows. Rows 0 to 11 hold months 1 to 12, because the arrays start
    ''' at index 1 and grid rows start at 0. Row 12 holds the totals. The ImYear_ arrays filled here
    ''' are the ones SubCalculateFiSi reads for its Year values.
    ''' </summary>
    Sub SubImportSolarDataForYear()
        Dim i As Integer
        Dim TempstringSol As String

        TempstringSol = "ColumnSolarDataForYearSol"
        Dim SumaH As Decimal
        Dim SumaE As Decimal
        Dim SumaW As Decimal
        Dim SumaN As Decimal
        Dim SumaS As Decimal

        ' One pass fills the grid row, the ImYear_ array entry and the running sum for each
        ' orientation.
        For i = 1 To 12
            DataGridViewSolarDataForYear.Item("ColumnSolarDataForYearMesec", i - 1).Value = i
            'unosi se iz niza 
            DataGridViewSolarDataForYear.Item(TempstringSol + "H", i - 1).Value = FormSuncevoZracenjeOpste.SuncevoZracenjeHorizontalno(i)
            DataGridViewSolarDataForYear.Item(TempstringSol + "E", i - 1).Value = FormSuncevoZracenjeOpste.SuncevoZracenjeIstok(i)
            DataGridViewSolarDataForYear.Item(TempstringSol + "S", i - 1).Value = FormSuncevoZracenjeOpste.SuncevoZracenjeJug(i)
            DataGridViewSolarDataForYear.Item(TempstringSol + "W", i - 1).Value = FormSuncevoZracenjeOpste.SuncevoZracenjeZapad(i)
            DataGridViewSolarDataForYear.Item(TempstringSol + "N", i - 1).Value = FormSuncevoZracenjeOpste.SuncevoZracenjeSever(i)

            'unosi se u promenljivu
            ImYear_H(i) = FormSuncevoZracenjeOpste.SuncevoZracenjeHorizontalno(i)
            ImYear_E(i) = FormSuncevoZracenjeOpste.SuncevoZracenjeIstok(i)
            ImYear_S(i) = FormSuncevoZracenjeOpste.SuncevoZracenjeJug(i)
            ImYear_W(i) = FormSuncevoZracenjeOpste.SuncevoZracenjeZapad(i)
            ImYear_N(i) = FormSuncevoZracenjeOpste.SuncevoZracenjeSever(i)

            'racunaju se sume
            SumaH += FormSuncevoZracenjeOpste.SuncevoZracenjeHorizontalno(i)
            SumaE += FormSuncevoZracenjeOpste.SuncevoZracenjeIstok(i)
            SumaS += FormSuncevoZracenjeOpste.SuncevoZracenjeJug(i)
            SumaW += FormSuncevoZracenjeOpste.SuncevoZracenjeZapad(i)
            SumaN += FormSuncevoZracenjeOpste.SuncevoZracenjeSever(i)

        Next

        ' i is set to 13 so that the same i - 1 row expression lands on the totals row, index 12.
        i = 13
        DataGridViewSolarDataForYear.Item("ColumnSolarDataForYearMesec", i - 1).Value = "Suma"
        DataGridViewSolarDataForYear.Item(TempstringSol + "H", i - 1).Value = SumaH
        DataGridViewSolarDataForYear.Item(TempstringSol + "E", i - 1).Value = SumaE
        DataGridViewSolarDataForYear.Item(TempstringSol + "S", i - 1).Value = SumaS
        DataGridViewSolarDataForYear.Item(TempstringSol + "W", i - 1).Value = SumaW
        DataGridViewSolarDataForYear.Item(TempstringSol + "N", i - 1).Value = SumaN

    End Sub

    ''' <summary>
    ''' Computes FIsd(mes) and FIsdYear(mes) with one formula; they differ only in using Ipm or
    ''' IpmYear. Example for method 0 with Ipm=100, Ge=0.5, Gw=0.6, Aw=10, AlfaSp=0.5, Ap=2, Up=1,
    ''' Rse=0.04: 0.63*0.6*10 = 3.78, plus 0.5*2*1*0.04 = 0.04, gives 3.82. Then 100*0.567*0.5 =
    ''' 28.35, and 28.35 * 3.82 = 108.297, shown as "108.30".
    ''' </summary>
    Sub SubCalculateFiSd(ByVal mes As Integer, ByVal PrintBoolean As Boolean)
        Dim StringIpm As String
        Dim Temp(10) As String
        Dim rezultat As String

        rezultat = ""
        StringIpm = "Ipm"
        '2.3 Sunchevo zracenje 4.1.1  SRPS U.J5.100
        FIsd(mes) = 0
        FIsdYear(mes) = 0
        TextBoxFiSd.Text = FIsd(mes)

        Select Case NacinProracunaF
            Case 0 ' orjentacioni proracun 2.54.v(2009,2010)
                FIsd(mes) = Ipm(mes) * 0.567 * Ge * (0.63 * Gw * Aw + AlfaSp * Ap * Up * Rse)
                FIsdYear(mes) = IpmYear(mes) * 0.567 * Ge * (0.63 * Gw * Aw + AlfaSp * Ap * Up * Rse)
            Case 1
                FIsd(mes) = Ipm(mes) * (Faktor1) * 0.9 * Ge * ((Faktor2) * 0.9 * Gw * Aw + AlfaSp * Ap * Up * Rse)
                FIsdYear(mes) = IpmYear(mes) * (Faktor1) * 0.9 * Ge * ((Faktor2) * 0.9 * Gw * Aw + AlfaSp * Ap * Up * Rse)
        End Select

        TextBoxFiSd.Text = Format(FIsd(Mesec), "0.00")
        ' Printing recomputes the same values, then builds three lines: the symbolic formula, the
        ' formula with current values substituted, and the result in kWh. These lines are joined
        ' with vbCr.
        If PrintBoolean = True Then
            'proracun i ispis u polje za teskt

            Select Case NacinProracunaF
                Case 0 ' orjentacioni proracun 2.54.v(2009,2010)
                    FIsd(mes) = Ipm(mes) * 0.567 * Ge * (0.63 * Gw * Aw + AlfaSp * Ap * Up * Rse)
                    FIsdYear(mes) = IpmYear(mes) * 0.567 * Ge * (0.63 * Gw * Aw + AlfaSp * Ap * Up * Rse)
                    Temp(0) = "Φ.sd = Ipm * 0.567 * g.e * (0.63 * g.w * Aw + α.sp * Ap * Up * Rse)"
                    Temp(1) = "Φ.sd = " & Ipm(mes) & " * 0.567 * " & Ge & " * (0.63 * " & Gw & "*" & Aw & " + " & AlfaSp & "* " & Ap & "* " & Up & "* " & Rse & ")"
                    Temp(2) = "Φ.sd = " & Format(FIsd(mes), "0.00") & " kWh"
                Case 1 'proracun 2.54.j(2011)
                    FIsd(mes) = Ipm(mes) * (Faktor1) * 0.9 * Ge * ((Faktor2) * 0.9 * Gw * Aw + AlfaSp * Ap * Up * Rse)
                    FIsdYear(mes) = IpmYear(mes) * (Faktor1) * 0.9 * Ge * ((Faktor2) * 0.9 * Gw * Aw + AlfaSp * Ap * Up * Rse)
                    Temp(0) = "Φ.sd = Ipm * (Fs * Fc.e * Ff.e * 0.9) * g.e * ((Fc.w * Ff.w * 0.9) * g.w * Aw + α.sp * Ap * Up * Rse)"
                    ' The substituted text lists Fs, Fce, Ffe, Fcw and Ffw, but the result uses
                    ' Faktor1 and Faktor2. The printed numbers therefore agree with the result
                    ' only when those products match the two factors.
                    Temp(1) = "Φ.sd = " & Ipm(mes) & " * (" & Fs & " * " & Fce & " * " & Ffe & " * 0.9) * " & Ge & " * (( " & Fcw & " * " & Ffw & " * 0.9) * " & Gw & " * " & Aw & " + " & AlfaSp & " * " & Ap & " * " & Up & "* " & Rse & ")"
                    Temp(2) = "Φ.sd = " & Format(FIsd(mes), "0.00") & " kWh"
            End Select

            ' FIsdText is kept so that SubCalculateFiSi can put this block ahead of its own text.
            rezultat = Temp(0) & vbCr
            rezultat = rezultat & Temp(1) & vbCr
            rezultat = rezultat & Temp(2) & vbCr
            FIsdText = rezultat
            RTBstaklenik.Text = FIsdText
        End If
    End Sub 'Sub SubCalculateFiSd(ByVal mes As Integer, ByVal PrintBoolean As Boolean)

    ''' <summary>
    ''' Computes the second gain for month mes and adds it to FIsd(mes) to give FIs(mes), both for
    ''' the month and the Year series. It then writes the totals to the DataGridViewFi row mes - 1,
    ''' so mes must be 1 to 12.
    ''' </summary>
    Sub SubCalculateFiSi(ByVal mes As Integer, ByVal PrintBoolean As Boolean)
        '2.5 Sunchevo zracenje 4.1.3 SRPS U.J5.100
        Dim asi As Decimal
        Dim SumaMesec As Decimal
        Dim Isih As Decimal
        Dim Isie As Decimal
        Dim Isis As Decimal
        Dim Isiw As Decimal
        Dim Isin As Decimal
        Dim Temp(10) As String
        Dim rezultat As String

        Dim SumaYear As Decimal
        Dim IsihYear As Decimal
        Dim IsieYear As Decimal
        Dim IsisYear As Decimal
        Dim IsiwYear As Decimal
        Dim IsinYear As Decimal


        rezultat = ""

        ' asi is 0.8 for method 0 and for any unmatched NacinProracunaF. Only method 1 takes
        ' AlfaSi.
        asi = 0.8
        FIsi(mes) = 0
        FIsiYear(mes) = 0
        TextBoxFiSi.Text = FIsi(mes)

        Select Case NacinProracunaF
            Case 0 ' orjentacioni proracun 2.54.v(2009,2010)
                asi = 0.8
            Case 1 'proracun 2.54.j(2011)
                asi = AlfaSi
        End Select

        ' Each orientation term is area times radiation times asi. For example, Ai_S=10, Im_S=100
        ' and asi=0.8 give Isis=800. If the other areas are zero, SumaMesec=800.
        Isih = Ai_H * Im_H(mes) * asi
        Isie = Ai_E * Im_E(mes) * asi
        Isis = Ai_S * Im_S(mes) * asi
        Isiw = Ai_W * Im_W(mes) * asi
        Isin = Ai_N * Im_N(mes) * asi

        SumaMesec = Isih + Isie + Isis + Isiw + Isin


        IsihYear = Ai_H * ImYear_H(mes) * asi
        IsieYear = Ai_E * ImYear_E(mes) * asi
        IsisYear = Ai_S * ImYear_S(mes) * asi
        IsiwYear = Ai_W * ImYear_W(mes) * asi
        IsinYear = Ai_N * ImYear_N(mes) * asi

        SumaYear = IsihYear + IsieYear + IsisYear + IsiwYear + IsinYear

        ' The term Ipm * AlfaSp * Ap * Up * Rse is taken off the summed radiation. With the
        ' numbers above, 800 - 100*0.04 = 796, and in method 0, 0.284*0.5*796 = 113.032. For an
        ' unmatched NacinProracunaF, FIsi stays zero, so FIs equals FIsd alone.
        Select Case NacinProracunaF
            Case 0 ' orjentacioni proracun 2.54.v(2009,2010)
                FIsi(mes) = 0.284 * Ge * (SumaMesec - Ipm(mes) * AlfaSp * Ap * Up * Rse)
                FIsiYear(mes) = 0.284 * Ge * (SumaYear - IpmYear(mes) * AlfaSp * Ap * Up * Rse)
            Case 1 'proracun 2.54.j(2011)
                FIsi(mes) = (1 - Fu) * (Faktor1) * 0.9 * Ge * (SumaMesec - Ipm(mes) * AlfaSp * Ap * Up * Rse)
                FIsiYear(mes) = (1 - Fu) * (Faktor1) * 0.9 * Ge * (SumaYear - IpmYear(mes) * AlfaSp * Ap * Up * Rse)
        End Select

        ' This uses FIsd(mes) left by SubCalculateFiSd. Example: 108.297 + 113.032 = 221.329, and
        ' with BrojKomada=2 the result is 442.658, shown as "442.66".
        FIs(mes) = FIsd(mes) + FIsi(mes)
        FIs(mes) = BrojKomada * FIs(mes)
        DataGridViewFi.Item("DataGridViewFiDobici", mes - 1).Value = Format(FIs(mes), "0.00")

        ' The Year totals follow the same steps and go to the second grid column in the same row.
        FIsYear(mes) = FIsdYear(mes) + FIsiYear(mes)
        FIsYear(mes) = BrojKomada * FIsYear(mes)
        DataGridViewFi.Item("DataGridViewFiDobiciForYear", mes - 1).Value = Format(FIsYear(mes), "0.00")

        TextBoxFiSi.Text = Format(FIsi(Mesec), "0.00")
        TextBoxFiSd.Text = Format(FIsd(Mesec), "0.00")

        If PrintBoolean = True Then
            'proracun i ispis u polje za teskt

            Select Case NacinProracunaF
                Case 0 ' orjentacioni proracun 2.54.v(2009,2010)
                    FIsi(mes) = 0.284 * Ge * (SumaMesec - Ipm(mes) * AlfaSp * Ap * Up * Rse)
                    ' The label hardcodes 0.8, which equals asi in method 0. This substitution
                    ' shows only the SumaMesec total, while method 1 lists every orientation term.
                    Temp(0) = "Φ.si =  0.284 * g.e * ( Suma(Isi.m * 0.8 * Ai) - Ip.m * α.sp * Ap * Up * Rse)"
                    Temp(1) = "Φ.si =  0.284 * " & Ge & " * (" & SumaMesec & " - " & Ipm(mes) & "* " & AlfaSp & "* " & Ap & "* " & Up & "* " & Rse & ")"
                    Temp(2) = "Φ.si = " & Format(FIsi(mes), "0.00") & " kWh"
                Case 1 'proracun 2.54.j(2011)
                    FIsi(mes) = (1 - Fu) * (Faktor1) * 0.9 * Ge * (SumaMesec - Ipm(mes) * AlfaSp * Ap * Up * Rse)
                    Temp(0) = "Φ.si = (1-Fu) * (Fs * Fc.e * Ff.e * 0.9) * g.e * (Suma(Isi.m * α.si * Ai) - Ip.m * α.sp * Ap * Up * Rse)"
                    Temp(1) = "Φ.si = " & (1 - Fu) & " * (" & Fs & "*" & Fce & "*" & Ffe & "* 0.9) * " & Ge & " * ((" & Isih & "+" & Isie & "+" & Isis & "+" & Isiw & "+" & Isin & ") - " & Ipm(mes) & "* " & AlfaSp & "* " & Ap & "* " & Up & "* " & Rse & ")"
                    Temp(2) = "Φ.si = " & Format(FIsi(mes), "0.00") & " kWh"
            End Select

            rezultat = Temp(0) & vbCr
            rezultat = rezultat & Temp(1) & vbCr
            rezultat = rezultat & Temp(2) & vbCr
            ' The leading vbCr separates this block from the FIsdText block printed before it.
            FIsiText = vbCr & rezultat

            TextBoxFiSi.Text = Format(FIsi(mes), "0.00")

            TextBoxFiS.Text = Format(FIs(mes), "0.00")
            ' The total block shows only the final value, not the substituted sum.
            FIsText = vbCr
            FIsText = FIsText & "Φ.s = Φ.sd + Φ.si = " & vbCr
            FIsText = FIsText & "Φ.s = " & Format(FIs(mes), "0.00") & " kWh" & vbCr

            ' FIsdText is whatever the last printing call of SubCalculateFiSd stored. A
            ' non-printing call leaves the older text in place.
            RTBstaklenik.Text = FIsdText & FIsiText & FIsText

        End If
    End Sub 'Sub SubCalculateFiSi(ByVal mes As Integer, ByVal PrintBoolean As Boolean)

    ''' <summary>
    ''' Runs FiSd before FiSi because FiSi adds the FIsd(mes) just computed. Both print, so
    ''' RTBstaklenik shows the full derivation for Mesec.
    ''' </summary>
    Private Sub TextBoxIpm_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxIpm.TextChanged
        SubCalculateFiSd(Mesec, True)
        SubCalculateFiSi(Mesec, True)
    End Sub 'Private Sub TextBoxIpm_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxIpm.TextChanged

    ''' <summary>
    ''' A click only swaps the illustration in PictureBoxStaklenik. Gw and Aw share one image;
    ''' AlfaSp, Ap, Up and Rse share another.
    ''' </summary>
    Private Sub TextBoxGe_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBoxGe.MouseClick
        PictureBoxStaklenik.Image = My.Resources.Staklenik1_Wext1
    End Sub 'Private Sub TextBoxGe_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBoxGe.MouseClick

    Private Sub TextBoxGe_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxGe.TextChanged

    End Sub 'Private Sub TextBoxGe_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxGe.TextChanged

    Private Sub TextBoxGw_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBoxGw.MouseClick
        PictureBoxStaklenik.Image = My.Resources.Staklenik1_Wint
    End Sub 'Private Sub TextBoxGw_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBoxGw.MouseClick

    Private Sub TextBoxGw_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxGw.TextChanged

    End Sub 'Private Sub TextBoxGw_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxGw.TextChanged

    Private Sub TextBoxAw_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBoxAw.MouseClick
        PictureBoxStaklenik.Image = My.Resources.Staklenik1_Wint
    End Sub 'Private Sub TextBoxAw_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBoxAw.MouseClick

    Private Sub TextBoxAw_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxAw.TextChanged

    End Sub 'Private Sub TextBoxAw_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxAw.TextChanged

    Private Sub TextBoxAlfaSp_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBoxAlfaSp.MouseClick
        PictureBoxStaklenik.Image = My.Resources.Staklenik1_Zint
    End Sub 'Private Sub TextBoxAlfaSp_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBoxAlfaSp.MouseClick

    Private Sub TextBoxAlfaSp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxAlfaSp.TextChanged

    End Sub 'Private Sub TextBoxAlfaSp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxAlfaSp.TextChanged

    Private Sub TextBoxAp_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBoxAp.MouseClick
        PictureBoxStaklenik.Image = My.Resources.Staklenik1_Zint
    End Sub 'Private Sub TextBoxAp_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBoxAp.MouseClick

    Private Sub TextBoxAp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxAp.TextChanged

    End Sub 'Private Sub TextBoxAp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxAp.TextChanged

    Private Sub TextBoxUp_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBoxUp.MouseClick
        PictureBoxStaklenik.Image = My.Resources.Staklenik1_Zint
    End Sub 'Private Sub TextBoxUp_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBoxUp.MouseClick

    Private Sub TextBoxUp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxUp.TextChanged

    End Sub 'Private Sub TextBoxUp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxUp.TextChanged

    ''' <summary>
    ''' Rse shows the same image as AlfaSp, Ap and Up.
    ''' </summary>
    Private Sub TextBoxRse_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBoxRse.MouseClick
        PictureBoxStaklenik.Image = My.Resources.Staklenik1_Zint
    End Sub 'Private Sub TextBoxRse_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBoxRse.MouseClick


End Class

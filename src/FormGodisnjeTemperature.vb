' Computes and shows a year of daily and monthly climate data for a heating season whose bounds
' are days of the year and wrap across New Year. SubCalc fills the daily grid from
' ModuleTemperature and ModuleSol, marks heating days, works out daily degree-days against the
' design indoor temperature and counts heating days per month. SubMesecneTemperature then reads
' that grid back to average each month's heating days, and writes monthly degree-days and solar
' averages to the monthly grid and to FormE5. The two must run in that order, which the text-box
' handlers keep. Paint handlers draw horizontal bar charts from whichever grid column ComboBoxDraw
' selects.
Imports EvdaRen.JezikNamespace
Public Class FormGodisnjeTemperature

    ''' <summary>
    ''' First heating day as a day of the year; days on or after it are heating days. Together with
    ''' KrajGrejanja this lets the season run across the year end. Its text box sets it only when
    ''' the parsed value is positive.
    ''' </summary>
    Public PocetakGrejanja As Integer
    ''' <summary>
    ''' Last heating day of the spring part of the season, as a day of the year; days on or before
    ''' it are heating days.
    ''' </summary>
    Public KrajGrejanja As Integer
    ''' <summary>
    ''' Temperature correction added to each heating day only in the season average shown in
    ''' LabelKomentar. The grids and monthly values use the uncorrected temperature.
    ''' </summary>
    Public Tkor As Decimal
    ''' <summary>
    ''' 1-based day picked in the daily grid and highlighted in the daily chart; 0 or 366 matches no
    ''' drawn bar.
    ''' </summary>
    Public DaySelected As Integer
    ''' <summary>
    ''' 1-based month picked in the monthly grid; that month's bar gets a red outline.
    ''' </summary>
    Public MonthSelected As Integer
    Private ReadOnly FontOznaka As New System.Drawing.Font("ArialNarrow", 7)
    Private ReadOnly FontMesec As New System.Drawing.Font("ArialNarrow", 10)
    ''' <summary>
    ''' Daily arrays are indexed by day of the year, 1–365, and index 0 is not read. Values are
    ''' written only for heating days, so other days keep what an earlier SubCalc run stored.
    ''' </summary>
    Public DnevnaHDD(365) As Decimal
    Public DnevnaTe(365) As Decimal
    ''' <summary>
    ''' Monthly arrays are indexed by month, 1–12. SubCalc zeroes MesecnaHDD, and
    ''' SubMesecneTemperature fills it only for months that have heating days.
    ''' </summary>
    Public MesecnaHDD(12) As Decimal
    ''' <summary>
    ''' Sum, not average, of the uncorrected outdoor temperatures over each month's heating days,
    ''' built by SubCalc.
    ''' </summary>
    Public MesecnaTe(12) As Decimal
    ''' <summary>
    ''' Heating days per month. SubMesecneTemperature uses it both as the number of grid rows to
    ''' read and as the divisor.
    ''' </summary>
    Public MesecnoDanaGrejanja(12) As Integer

    ''' <summary>
    ''' Average daily solar value per heating day of each month for the horizontal, east, south,
    ''' west and north columns; zero for months without heating days.
    ''' </summary>
    Public MesecnaSolHhdd(12) As Decimal
    Public MesecnaSolEhdd(12) As Decimal
    Public MesecnaSolShdd(12) As Decimal
    Public MesecnaSolWhdd(12) As Decimal
    Public MesecnaSolNhdd(12) As Decimal

    Private Sub FormGodisnjeTemperature_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Me.MdiParent = MDIParent1  'make this child form to be within MDIParent

        ' Rows 0–364 hold days 1–365, and row 365 holds the yearly degree-day total written by
        ' SubCalc.
        DataGridDayTemperatures.RowCount = 367
        ' Rows 0–11 are January to December, and row 12 receives the totals from
        ' SubMesecneTemperature.
        DataGridMonthTemperatures.RowCount = 13
        For i As Integer = 1 To 12
            DataGridMonthTemperatures.Item("ColMesec", i - 1).Value = i
        Next
        ' Captions depend on the language chosen in FormIntro, so they are set after the grids are
        ' sized.
        SubJezik()

        ' The grids stay empty until SubCalc and SubMesecneTemperature run.
        Me.WindowState = FormWindowState.Minimized

    End Sub
    ''' <summary>
    ''' Looks up the window and label captions in the language tables by FormIntro's language index;
    ''' calling it again switches the captions to the current language.
    ''' </summary>
    Public Sub SubJezik()
        Me.Text = JezikNamespace.ModuleJezik.KlimatskiPodaci(FormIntro.Jezik)
        LabelDnevniPodaci.Text = JezikNamespace.ModuleJezik.DnevniPodaci(FormIntro.Jezik)
        LabelMesecniPodaci.Text = JezikNamespace.ModuleJezik.MesecniPodaci(FormIntro.Jezik)

    End Sub
    ''' <summary>
    ''' Writes one grid row per day with temperature and the five solar values, and colours heating
    ''' days blue and other days black. For heating days it computes degree-days as design indoor
    ''' temperature minus outdoor temperature and adds them to a yearly total. It also builds the
    ''' per-month sums and counts that SubMesecneTemperature relies on, then shows the season's
    ''' average temperature including Tkor.
    ''' </summary>
    Public Sub SubCalc()

        Dim boja As Color
        Dim MesecnoDana As Integer
        Dim SledeciMesec As Integer
        ' Ensures the 367 rows indexed below exist even if this runs before the Load handler.
        DataGridDayTemperatures.RowCount = 367
        ' priprema petlje - inicijalizacija podatake
        For II As Integer = 1 To 12
            ' Monthly totals are cleared on every run, so repeated recalculation after each text
            ' change does not add onto earlier results.
            MesecnaHDD(II) = 0
            MesecnaTe(II) = 0
            MesecnoDanaGrejanja(II) = 0
        Next

        ' SledeciMesec is the month of the current day and MesecnoDana its day within that month;
        ' both start at 1 January.
        SledeciMesec = 1
        MesecnoDana = 0

        Dim UkupnaHDD As Decimal = 0
        Dim MesecnaTemperatura As Decimal = 0
        Dim DanaGrejanjaCalc As Integer = 0

        ' Design indoor temperature from the project data; every degree-day value in this form is
        ' measured against it.
        Dim TSUN As Decimal = CDec(MDIParent1.PodaciAll.PodaciL1.TProjektnaUnutrasnja)

        For II As Integer = 1 To 365
            ' The month switches on the first day of each month of a 365-day year; for example,
            ' day 60 is 1 March. The day-of-month counter restarts at zero and is incremented
            ' further down, so day 60 shows 1.
            If II = 32 Then MesecnoDana = 0 : SledeciMesec = 2
            If II = 60 Then MesecnoDana = 0 : SledeciMesec = 3
            If II = 91 Then MesecnoDana = 0 : SledeciMesec = 4
            If II = 121 Then MesecnoDana = 0 : SledeciMesec = 5
            If II = 152 Then MesecnoDana = 0 : SledeciMesec = 6
            If II = 182 Then MesecnoDana = 0 : SledeciMesec = 7
            If II = 213 Then MesecnoDana = 0 : SledeciMesec = 8
            If II = 244 Then MesecnoDana = 0 : SledeciMesec = 9
            If II = 274 Then MesecnoDana = 0 : SledeciMesec = 10
            If II = 305 Then MesecnoDana = 0 : SledeciMesec = 11
            If II = 335 Then MesecnoDana = 0 : SledeciMesec = 12

            ' A day is a heating day if it falls on or before KrajGrejanja or on or after
            ' PocetakGrejanja, and the third test turns days strictly between the two black.
            ' Example: with KrajGrejanja 105 and PocetakGrejanja 288, days 100 and 300 are blue
            ' and day 200 is black.
            If II <= KrajGrejanja Then boja = Color.Blue
            If II >= PocetakGrejanja Then boja = Color.Blue
            If II > KrajGrejanja And II < PocetakGrejanja Then boja = Color.Black

            ' The row colour marks heating days for the user, and the same colour then decides
            ' whether degree-days and monthly sums are taken.
            DataGridDayTemperatures.Rows.Item(II - 1).DefaultCellStyle.ForeColor = boja
            DataGridDayTemperatures.Item("ColumnDanUgodini", II - 1).Value = II
            ' ModuleTemperature and ModuleSol are indexed by day 1–365, while grid rows are
            ' zero-based, so day II goes to row II-1.
            DataGridDayTemperatures.Item("ColumnTe", II - 1).Value = ModuleTemperature.T(II)
            DataGridDayTemperatures.Item("ColumnSolH", II - 1).Value = ModuleSol.SolH(II)
            DataGridDayTemperatures.Item("ColumnSolE", II - 1).Value = ModuleSol.SolE(II)
            DataGridDayTemperatures.Item("ColumnSolS", II - 1).Value = ModuleSol.SolS(II)
            DataGridDayTemperatures.Item("ColumnSolW", II - 1).Value = ModuleSol.SolW(II)
            DataGridDayTemperatures.Item("ColumnSolN", II - 1).Value = ModuleSol.SolN(II)

            'hdd
            If boja = Color.Black Then
                ' Days outside the season show zero degree-days and add nothing to the yearly
                ' total.
                DataGridDayTemperatures.Item("ColumnHDD", II - 1).Value = 0
            Else
                ' Daily degree-days are not clamped at zero. With TSUN 20 and T 5 the day gets 15,
                ' but a day warmer than TSUN adds a negative value to the total.
                DnevnaHDD(II) = TSUN - ModuleTemperature.T(II)
                DataGridDayTemperatures.Item("ColumnHDD", II - 1).Value = DnevnaHDD(II)
                UkupnaHDD += DnevnaHDD(II)
            End If


            ' temperature prosecne u grej.perioddu
            If boja <> Color.Black Then
                ' Tkor enters only this season sum used by the label, while DnevnaTe and MesecnaTe
                ' keep the raw temperature. Example: T 4 with Tkor 1 adds 5 here and 4 to
                ' MesecnaTe.
                MesecnaTemperatura += ModuleTemperature.T(II) + Tkor
                DanaGrejanjaCalc += 1
                DnevnaTe(II) = ModuleTemperature.T(II)
                ' Month sums and counts are keyed by the current month, so a month cut by a season
                ' bound counts only its heating days. Example: with KrajGrejanja 105, April gets
                ' 15 days (91–105).
                MesecnaTe(SledeciMesec) += DnevnaTe(II)
                MesecnoDanaGrejanja(SledeciMesec) += 1
            End If


            ' Counts days within the month for the day-of-month column; it was reset to zero on
            ' the month's first day.
            MesecnoDana += 1
            DataGridDayTemperatures.Item("ColumnDanUmesecu", II - 1).Value = MesecnoDana

            DataGridDayTemperatures.Item("ColumnMesec", II - 1).Value = SledeciMesec

        Next

        ' The yearly total sits in row 365, directly below day 365.
        DataGridDayTemperatures.Item("ColumnHDD", 365).Value = UkupnaHDD  'ukupna godisnja HDD
        Dim tekst1 As String = JezikNamespace.ModuleJezik.ProsecnaTemperaturaUgrejnomPerioduOd(FormIntro.Jezik)
        Dim tekst2 As String = JezikNamespace.ModuleJezik.Dana(FormIntro.Jezik)
        ' The label shows the heating-day count, the corrected temperature sum and their quotient;
        ' for example, 1800.00 over 180 days gives 10.0000. There must be at least one heating day
        ' here, because Decimal division by zero throws.
        LabelKomentar.Text = tekst1 & " " & DanaGrejanjaCalc & " " & tekst2 & " (" & Format(MesecnaTemperatura, "0.00") & "/" & DanaGrejanjaCalc & ")=" & Format(MesecnaTemperatura / DanaGrejanjaCalc, "0.0000")

    End Sub
    ''' <summary>
    ''' Builds monthly values from the daily grid that SubCalc filled. For each month with heating
    ''' days it averages the temperature and the five solar columns over those days only, derives
    ''' monthly degree-days from the average, and writes formatted results and a totals row to the
    ''' monthly grid. It also sends degree-days and average temperatures to FormE5. It depends on
    ''' SubCalc having run first for MesecnoDanaGrejanja, the zeroed MesecnaHDD and the grid
    ''' contents.
    ''' </summary>
    Public Sub SubMesecneTemperature()
        DataGridMonthTemperatures.RowCount = 13
        '' pravljenje mesecnih temperatura
        Dim hddMonth As Decimal = 0
        Dim solH As Decimal = 0
        Dim solE As Decimal = 0
        Dim solS As Decimal = 0
        Dim solW As Decimal = 0
        Dim solN As Decimal = 0

        Dim Temp1Days As Decimal = 0
        Dim Temp2Days As Integer
        Temp2Days = 1

        Dim sol1h As Decimal = 0
        Dim sol1e As Decimal = 0
        Dim sol1S As Decimal = 0
        Dim sol1W As Decimal = 0
        Dim sol1N As Decimal = 0

        ' FormE5's grid needs column 0 for row captions and columns 1–12 for the months written
        ' below.
        FormE5.DataGridDD.ColumnCount = 13
        Dim MonthDays(12) As Integer
        MonthDays(1) = 1
        MonthDays(2) = 32
        MonthDays(3) = 60
        MonthDays(4) = 91
        MonthDays(5) = 121
        MonthDays(6) = 151
        MonthDays(7) = 182
        MonthDays(8) = 243
        MonthDays(9) = 273
        MonthDays(10) = 304
        MonthDays(11) = 334
        MonthDays(12) = 365
        Dim QQ As Integer
        Dim QQStar As Integer
        Dim QQkraj As Integer
        For II As Integer = 1 To 12

            ' Monthly mean temperature and heating-day count come straight from ModuleTemperature,
            ' not from the daily grid or the season bounds set in this form.
            DataGridMonthTemperatures.Item("ColTe", II - 1).Value = Format(ModuleTemperature.Tmesecno(II), "0.0")

            DataGridMonthTemperatures.Item("ColDanaGrejanja", II - 1).Value = ModuleTemperature.DanaGrajanjaPoMesecima(II)


            ' Per-month accumulators start from zero, so no month carries values from the previous
            ' one.
            Temp1Days = 0
            sol1h = 0
            sol1e = 0
            sol1S = 0
            sol1W = 0
            sol1N = 0
            If MesecnoDanaGrejanja(II) > 0 Then


                Temp1Days = 0
                sol1h = 0
                sol1e = 0
                sol1S = 0
                sol1W = 0
                sol1N = 0

                ' Months 1–6 read their heating days forward from the month's first day, which
                ' fits a season ending inside the month: January starts at day 1, February at 32,
                ' March 60, April 91, May 121 and June 152. Example: April with 15 heating days
                ' reads days 91 to 105.
                If II = 1 Then
                    QQStar = 1
                    QQkraj = QQStar + MesecnoDanaGrejanja(II) - 1
                    For QQ = QQStar To QQkraj
                        ' Grid cells hold Objects, which are converted implicitly to Decimal. They
                        ' contain the numbers SubCalc stored, and row QQ-1 holds day QQ.
                        Temp1Days += DataGridDayTemperatures.Item("ColumnTe", QQ - 1).Value
                        sol1h += DataGridDayTemperatures.Item("ColumnSolH", QQ - 1).Value
                        sol1e += DataGridDayTemperatures.Item("ColumnSolE", QQ - 1).Value
                        sol1S += DataGridDayTemperatures.Item("ColumnSolS", QQ - 1).Value
                        sol1W += DataGridDayTemperatures.Item("ColumnSolW", QQ - 1).Value
                        sol1N += DataGridDayTemperatures.Item("ColumnSolN", QQ - 1).Value

                    Next
                End If
                If II = 2 Then
                    QQStar = 32
                    QQkraj = QQStar + MesecnoDanaGrejanja(II) - 1
                    For QQ = QQStar To QQkraj
                        Temp1Days += DataGridDayTemperatures.Item("ColumnTe", QQ - 1).Value
                        sol1h += DataGridDayTemperatures.Item("ColumnSolH", QQ - 1).Value
                        sol1e += DataGridDayTemperatures.Item("ColumnSolE", QQ - 1).Value
                        sol1S += DataGridDayTemperatures.Item("ColumnSolS", QQ - 1).Value
                        sol1W += DataGridDayTemperatures.Item("ColumnSolW", QQ - 1).Value
                        sol1N += DataGridDayTemperatures.Item("ColumnSolN", QQ - 1).Value
                    Next
                End If
                If II = 3 Then
                    QQStar = 60
                    QQkraj = QQStar + MesecnoDanaGrejanja(II) - 1
                    For QQ = QQStar To QQkraj
                        Temp1Days += DataGridDayTemperatures.Item("ColumnTe", QQ - 1).Value
                        sol1h += DataGridDayTemperatures.Item("ColumnSolH", QQ - 1).Value
                        sol1e += DataGridDayTemperatures.Item("ColumnSolE", QQ - 1).Value
                        sol1S += DataGridDayTemperatures.Item("ColumnSolS", QQ - 1).Value
                        sol1W += DataGridDayTemperatures.Item("ColumnSolW", QQ - 1).Value
                        sol1N += DataGridDayTemperatures.Item("ColumnSolN", QQ - 1).Value
                    Next
                End If
                If II = 4 Then
                    QQStar = 91
                    QQkraj = QQStar + MesecnoDanaGrejanja(II) - 1
                    For QQ = QQStar To QQkraj
                        Temp1Days += DataGridDayTemperatures.Item("ColumnTe", QQ - 1).Value
                        sol1h += DataGridDayTemperatures.Item("ColumnSolH", QQ - 1).Value
                        sol1e += DataGridDayTemperatures.Item("ColumnSolE", QQ - 1).Value
                        sol1S += DataGridDayTemperatures.Item("ColumnSolS", QQ - 1).Value
                        sol1W += DataGridDayTemperatures.Item("ColumnSolW", QQ - 1).Value
                        sol1N += DataGridDayTemperatures.Item("ColumnSolN", QQ - 1).Value
                    Next
                End If
                If II = 5 Then
                    QQStar = 121
                    QQkraj = QQStar + MesecnoDanaGrejanja(II) - 1
                    For QQ = QQStar To QQkraj
                        Temp1Days += DataGridDayTemperatures.Item("ColumnTe", QQ - 1).Value
                        sol1h += DataGridDayTemperatures.Item("ColumnSolH", QQ - 1).Value
                        sol1e += DataGridDayTemperatures.Item("ColumnSolE", QQ - 1).Value
                        sol1S += DataGridDayTemperatures.Item("ColumnSolS", QQ - 1).Value
                        sol1W += DataGridDayTemperatures.Item("ColumnSolW", QQ - 1).Value
                        sol1N += DataGridDayTemperatures.Item("ColumnSolN", QQ - 1).Value
                    Next
                End If
                If II = 6 Then
                    QQStar = 152
                    QQkraj = QQStar + MesecnoDanaGrejanja(II) - 1
                    For QQ = QQStar To QQkraj
                        Temp1Days += DataGridDayTemperatures.Item("ColumnTe", QQ - 1).Value
                        sol1h += DataGridDayTemperatures.Item("ColumnSolH", QQ - 1).Value
                        sol1e += DataGridDayTemperatures.Item("ColumnSolE", QQ - 1).Value
                        sol1S += DataGridDayTemperatures.Item("ColumnSolS", QQ - 1).Value
                        sol1W += DataGridDayTemperatures.Item("ColumnSolW", QQ - 1).Value
                        sol1N += DataGridDayTemperatures.Item("ColumnSolN", QQ - 1).Value
                    Next
                End If


                ' strane vrednosvti kada je grejanje dole
                If II = 7 Then
                    ' Months 7–12 read their heating days backward from the month's last day,
                    ' which fits a season starting inside the month: July ends at day 212, August
                    ' 243, September 273, October 304, November 334 and December 365. Example:
                    ' PocetakGrejanja 288 gives October 17 heating days, so the loop runs from 304
                    ' down to 288.
                    QQStar = 212
                    QQkraj = QQStar - MesecnoDanaGrejanja(II) + 1
                    For QQ = QQStar To QQkraj Step -1
                        Temp1Days += DataGridDayTemperatures.Item("ColumnTe", QQ - 1).Value
                        sol1h += DataGridDayTemperatures.Item("ColumnSolH", QQ - 1).Value
                        sol1e += DataGridDayTemperatures.Item("ColumnSolE", QQ - 1).Value
                        sol1S += DataGridDayTemperatures.Item("ColumnSolS", QQ - 1).Value
                        sol1W += DataGridDayTemperatures.Item("ColumnSolW", QQ - 1).Value
                        sol1N += DataGridDayTemperatures.Item("ColumnSolN", QQ - 1).Value
                    Next
                End If
                If II = 8 Then
                    QQStar = 243
                    QQkraj = QQStar - MesecnoDanaGrejanja(II) + 1
                    For QQ = QQStar To QQkraj Step -1
                        Temp1Days += DataGridDayTemperatures.Item("ColumnTe", QQ - 1).Value
                        sol1h += DataGridDayTemperatures.Item("ColumnSolH", QQ - 1).Value
                        sol1e += DataGridDayTemperatures.Item("ColumnSolE", QQ - 1).Value
                        sol1S += DataGridDayTemperatures.Item("ColumnSolS", QQ - 1).Value
                        sol1W += DataGridDayTemperatures.Item("ColumnSolW", QQ - 1).Value
                        sol1N += DataGridDayTemperatures.Item("ColumnSolN", QQ - 1).Value
                    Next
                End If
                If II = 9 Then
                    QQStar = 273
                    QQkraj = QQStar - MesecnoDanaGrejanja(II) + 1
                    For QQ = QQStar To QQkraj Step -1
                        Temp1Days += DataGridDayTemperatures.Item("ColumnTe", QQ - 1).Value
                        sol1h += DataGridDayTemperatures.Item("ColumnSolH", QQ - 1).Value
                        sol1e += DataGridDayTemperatures.Item("ColumnSolE", QQ - 1).Value
                        sol1S += DataGridDayTemperatures.Item("ColumnSolS", QQ - 1).Value
                        sol1W += DataGridDayTemperatures.Item("ColumnSolW", QQ - 1).Value
                        sol1N += DataGridDayTemperatures.Item("ColumnSolN", QQ - 1).Value
                    Next
                End If
                If II = 10 Then
                    QQStar = 304
                    QQkraj = QQStar - MesecnoDanaGrejanja(II) + 1
                    For QQ = QQStar To QQkraj Step -1
                        Temp1Days += DataGridDayTemperatures.Item("ColumnTe", QQ - 1).Value
                        sol1h += DataGridDayTemperatures.Item("ColumnSolH", QQ - 1).Value
                        sol1e += DataGridDayTemperatures.Item("ColumnSolE", QQ - 1).Value
                        sol1S += DataGridDayTemperatures.Item("ColumnSolS", QQ - 1).Value
                        sol1W += DataGridDayTemperatures.Item("ColumnSolW", QQ - 1).Value
                        sol1N += DataGridDayTemperatures.Item("ColumnSolN", QQ - 1).Value
                    Next
                End If
                If II = 11 Then
                    QQStar = 334
                    QQkraj = QQStar - MesecnoDanaGrejanja(II) + 1
                    For QQ = QQStar To QQkraj Step -1
                        Temp1Days += DataGridDayTemperatures.Item("ColumnTe", QQ - 1).Value
                        sol1h += DataGridDayTemperatures.Item("ColumnSolH", QQ - 1).Value
                        sol1e += DataGridDayTemperatures.Item("ColumnSolE", QQ - 1).Value
                        sol1S += DataGridDayTemperatures.Item("ColumnSolS", QQ - 1).Value
                        sol1W += DataGridDayTemperatures.Item("ColumnSolW", QQ - 1).Value
                        sol1N += DataGridDayTemperatures.Item("ColumnSolN", QQ - 1).Value
                    Next
                End If
                If II = 12 Then
                    QQStar = 365
                    QQkraj = QQStar - MesecnoDanaGrejanja(II) + 1
                    For QQ = QQStar To QQkraj Step -1
                        Temp1Days += DataGridDayTemperatures.Item("ColumnTe", QQ - 1).Value
                        sol1h += DataGridDayTemperatures.Item("ColumnSolH", QQ - 1).Value
                        sol1e += DataGridDayTemperatures.Item("ColumnSolE", QQ - 1).Value
                        sol1S += DataGridDayTemperatures.Item("ColumnSolS", QQ - 1).Value
                        sol1W += DataGridDayTemperatures.Item("ColumnSolW", QQ - 1).Value
                        sol1N += DataGridDayTemperatures.Item("ColumnSolN", QQ - 1).Value
                    Next
                End If

                ' The divisor is positive inside this branch, so every value becomes an average
                ' per heating day.
                Temp1Days /= MesecnoDanaGrejanja(II)
                sol1h /= MesecnoDanaGrejanja(II)
                sol1e /= MesecnoDanaGrejanja(II)
                sol1S /= MesecnoDanaGrejanja(II)
                sol1W /= MesecnoDanaGrejanja(II)
                sol1N /= MesecnoDanaGrejanja(II)
                ' Monthly degree-days come from the average: (design indoor temperature − average)
                ' × days equals the sum of the daily values. Example: TSUN 20 and an average of
                ' 4.5 over 17 days give 263.5.
                MesecnaHDD(II) = CDec((MDIParent1.PodaciAll.PodaciL1.TProjektnaUnutrasnja - Temp1Days) * MesecnoDanaGrejanja(II))
                MesecnaSolHhdd(II) = sol1h
                MesecnaSolEhdd(II) = sol1e
                MesecnaSolShdd(II) = sol1S
                MesecnaSolWhdd(II) = sol1W
                MesecnaSolNhdd(II) = sol1N
            Else
                ' Months without heating days show zeros; MesecnaHDD keeps the zero that SubCalc
                ' gave it.
                Temp1Days = 0
                sol1h = 0
                sol1e = 0
                sol1S = 0
                sol1W = 0
                sol1N = 0
                MesecnaSolHhdd(II) = 0
                MesecnaSolEhdd(II) = 0
                MesecnaSolShdd(II) = 0
                MesecnaSolWhdd(II) = 0
                MesecnaSolNhdd(II) = 0
            End If


            ' The cells receive formatted strings, and SubDrawMesecneTemperature converts them
            ' back to numbers when drawing.
            DataGridMonthTemperatures.Item("ColTeHDD", II - 1).Value = Format(Temp1Days, "0.000")
            DataGridMonthTemperatures.Item("ColHDD", II - 1).Value = Format(MesecnaHDD(II), "0.000")
            DataGridMonthTemperatures.Item("ColSolHhdd", II - 1).Value = Format(MesecnaSolHhdd(II), "0.000")
            DataGridMonthTemperatures.Item("ColSolEhdd", II - 1).Value = Format(MesecnaSolEhdd(II), "0.000")
            DataGridMonthTemperatures.Item("ColSolShdd", II - 1).Value = Format(MesecnaSolShdd(II), "0.000")
            DataGridMonthTemperatures.Item("ColSolWhdd", II - 1).Value = Format(MesecnaSolWhdd(II), "0.000")
            DataGridMonthTemperatures.Item("ColSolNhdd", II - 1).Value = Format(MesecnaSolNhdd(II), "0.000")

            ' Yearly totals add up the monthly values, so the solar totals are sums of per-day
            ' monthly averages.
            hddMonth += MesecnaHDD(II)
            solH += MesecnaSolHhdd(II)
            solE += MesecnaSolEhdd(II)
            solS += MesecnaSolShdd(II)
            solW += MesecnaSolWhdd(II)
            solN += MesecnaSolNhdd(II)

            ' saljem podatke i na FormE5 (sliku sa računanjem)
            FormE5.DataGridDD.Item(II, 1).Value = MesecnaHDD(II)
            FormE5.DataGridDD.Item(II, 3).Value = Format(Temp1Days, "0.000")

        Next
        ' Totals go into row 12, below December; the ColTe and ColTeHDD cells of that row are not
        ' filled.
        DataGridMonthTemperatures.Item("ColHDD", 12).Value = Format(hddMonth, "0.000")
        DataGridMonthTemperatures.Item("ColSolHhdd", 12).Value = Format(solH, "0.000")
        DataGridMonthTemperatures.Item("ColSolEhdd", 12).Value = Format(solE, "0.000")
        DataGridMonthTemperatures.Item("ColSolShdd", 12).Value = Format(solS, "0.000")
        DataGridMonthTemperatures.Item("ColSolWhdd", 12).Value = Format(solW, "0.000")
        DataGridMonthTemperatures.Item("ColSolNhdd", 12).Value = Format(solN, "0.000")

        ' Column 0 holds the row captions, and the degree-day caption also carries the yearly
        ' total.
        FormE5.DataGridDD.Item(0, 1).Value = "HDD=" & Format(hddMonth, "0.000")

        FormE5.DataGridDD.Item(0, 3).Value = "Te.hd="
        Temp2Days = 3

    End Sub
    Private Sub TextBoxKrajGrejanja_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxKrajGrejanja.TextChanged
        ' Val reads the leading number of the text, so empty or non-numeric text gives 0 and is
        ' ignored, keeping the previous KrajGrejanja. Any positive value starts a full
        ' recalculation, daily first and then monthly, and CInt rounds fractions, so 105.6 becomes
        ' 106.
        If Val(TextBoxKrajGrejanja.Text) > 0 Then KrajGrejanja = CInt(Val(TextBoxKrajGrejanja.Text)) : SubCalc() : SubMesecneTemperature()
    End Sub
    Private Sub TextBoxPocetakGrejanja_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxPocetakGrejanja.TextChanged
        ' Same rule as the end-of-heating box: only a positive parsed value replaces
        ' PocetakGrejanja and triggers both recalculations in order.
        If Val(TextBoxPocetakGrejanja.Text) > 0 Then PocetakGrejanja = CInt(Val(TextBoxPocetakGrejanja.Text)) : SubCalc() : SubMesecneTemperature()
    End Sub
    Private Sub TextBoxTkor_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxTkor.TextChanged
        ' Unlike the season bounds, any text is accepted, and empty or non-numeric text sets the
        ' correction to 0.
        Tkor = Val(TextBoxTkor.Text)
        SubCalc()
        SubMesecneTemperature()

    End Sub
    ''' <summary>
    ''' Draws one horizontal bar per month from the monthly grid column picked in ComboBoxDraw:
    ''' index 0 is temperature, and 1–5 are horizontal, east, south, west and north solar values.
    ''' Bars start at x = 50 and run right for positive values, or left in blue for negative ones.
    ''' Each bar is 22 px tall, and bars are stacked downward with the value, unit and month name
    ''' printed after each.
    ''' </summary>
    Public Sub SubDrawMesecneTemperature(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs, ByVal skala As Double)
        ' Any runtime error, including a lookup with an empty column name when nothing is picked
        ' in the combo box, ends in a message box with the error number.
        On Error GoTo err1
        Dim g As System.Drawing.Graphics = e.Graphics
        Dim bckgncolor As System.Drawing.Brush

        Dim myRectangle As System.Drawing.Rectangle  ' deli crteza
        Dim myRectangle2 As System.Drawing.Rectangle  ' ivica cetvorougla
        myRectangle.X = 50

        myRectangle.Y = 16
        myRectangle2.X = 50
        myRectangle2.Y = 10

        Dim kojiMesec As String = ""
        Const strane As Integer = 22
        Dim i, Y2 As Integer
        Dim Te As Decimal
        Dim TeMax As Decimal
        Dim XX As Integer = 0
        Dim deo As Double = 0
        Dim column As String = ""
        Dim tekst3 As String = ""
        Dim skalaVrednosti As Decimal
        ' Pixels per unit are the passed scale times the trackbar value, divided by 10 for
        ' temperature or 70 for solar values. Example: scale 6 and trackbar 10 give 6 px per °C,
        ' or about 0.86 px per kWh/m².
        skalaVrednosti = CDec(TrackBar2Scale.Value)
        Select Case ComboBoxDraw.SelectedIndex
            Case 0
                column = "ColTe"
                skala = skala * skalaVrednosti / 10

                tekst3 = " ºC"

            Case 1
                column = "ColSolHhdd"
                skala = skala * skalaVrednosti / 70
                tekst3 = " kWh/m²"

            Case 2
                column = "ColSolEhdd"
                skala = skala * skalaVrednosti / 70
                tekst3 = " kWh/m²"

            Case 3
                column = "ColSolShdd"
                skala = skala * skalaVrednosti / 70
                tekst3 = " kWh/m²"

            Case 4
                column = "ColSolWhdd"
                skala = skala * skalaVrednosti / 70
                tekst3 = " kWh/m²"

            Case 5
                column = "ColSolNhdd"
                skala = skala * skalaVrednosti / 70
                tekst3 = " kWh/m²"

        End Select


        For i = 1 To 12
            ' Cells hold the formatted strings from SubMesecneTemperature, converted implicitly to
            ' Decimal here; Te keeps the signed value for the label.
            TeMax = DataGridMonthTemperatures.Item(column, i - 1).Value
            Te = TeMax
            ' Y advances before drawing, so the first bar starts at y 38 and each following bar 22
            ' px lower.
            myRectangle.Y += strane

            ' Negative values are mirrored: the width uses the magnitude and X moves left so the
            ' bar ends at x = 50. Example: −5 °C at 6 px per °C gives X 20 and width 30.
            If TeMax < 0 Then
                TeMax = TeMax * -1
                myRectangle.X = 50 - (TeMax * skala)

                bckgncolor = Brushes.Blue
            Else

                myRectangle.X = 50
                bckgncolor = Brushes.SkyBlue
            End If
            myRectangle.Width = TeMax * skala

            ' crtanje kalendara
            myRectangle.Height = strane
            g.FillRectangle(bckgncolor, myRectangle) 'crta pravougaonike i boja fill
            ' Only the month picked in the monthly grid gets a red outline; every other bar gets a
            ' black one.
            If i = MonthSelected Then g.DrawRectangle(Pens.Red, myRectangle) Else g.DrawRectangle(Pens.Black, myRectangle) ' crta ivicu pravougaonika
            Select Case i
                Case 1 : kojiMesec = "januar"
                Case 2 : kojiMesec = "februar"
                Case 3 : kojiMesec = "mart"
                Case 4 : kojiMesec = "april"
                Case 5 : kojiMesec = "maj"
                Case 6 : kojiMesec = "jun"
                Case 7 : kojiMesec = "jul"
                Case 8 : kojiMesec = "avgust"
                Case 9 : kojiMesec = "septembar"
                Case 10 : kojiMesec = "oktobar"
                Case 11 : kojiMesec = "novembar"
                Case 12 : kojiMesec = "decembar"
            End Select

            ' The label starts 5 px past the bar's right end, which for a negative bar is x = 55.
            g.DrawString(Format(Te, "0.00") & tekst3 & "(" & kojiMesec & ")", FontOznaka, _
                        System.Drawing.Brushes.Black, New System.Drawing.PointF(myRectangle.X + myRectangle.Width + 5, myRectangle.Y))
            Y2 = myRectangle.Y
        Next i

        Exit Sub

err1:
        MsgBox("ErrorSubDrawMesecneTemperature  " & Err.Number)

    End Sub

    ''' <summary>
    ''' Draws the daily chart as 365 bars, each 2 px tall, from the daily grid column picked in
    ''' ComboBoxDraw, using the same scale rules as the monthly chart but with TrackBarScale.
    ''' Negative values are blue, non-heating days orange, heating days sky blue and the picked day
    ''' lime. Month frames with Roman numerals are then drawn over the bars.
    ''' </summary>
    Public Sub SubDrawDnevneTemperature(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs, ByVal skala As Double)
        On Error GoTo err1

        Dim Tdan As Double = 0
        Dim TdanStara As Double = 0
        Dim TdanNova As Double = 0
        Dim srednjaTemperatura As Double = 0
        Dim TdanNaj As Decimal

        Dim g As System.Drawing.Graphics = e.Graphics
        Dim bckgncolor As System.Drawing.Brush

        Dim myRectangle As System.Drawing.Rectangle  ' deli crteza
        Dim myRectangle2 As System.Drawing.Rectangle  ' ivica cetvorougla

        myRectangle.X = 50
        myRectangle.Y = 10
        myRectangle2.X = 50
        myRectangle2.Y = 10

        Const deo As Integer = 2
        Const strane As Integer = 2
        Dim i, Y2 As Integer
        Dim XX As Integer = 0

        Dim column As String = ""
        Dim tekst3 As String = ""
        Dim skalaVrednosti As Decimal
        ' The daily chart has its own trackbar, independent of the monthly one.
        skalaVrednosti = CDec(TrackBarScale.Value)

        Select Case ComboBoxDraw.SelectedIndex
            Case 0
                column = "ColumnTe"
                skala = skala * skalaVrednosti / 10
                tekst3 = " ºC"

            Case 1
                column = "ColumnSolH"
                skala = skala * skalaVrednosti / 70
                tekst3 = " kWh/m²"

            Case 2
                column = "ColumnSolE"
                skala = skala * skalaVrednosti / 70
                tekst3 = " kWh/m²"

            Case 3
                column = "ColumnSolS"
                skala = skala * skalaVrednosti / 70
                tekst3 = " kWh/m²"

            Case 4
                column = "ColumnSolW"
                skala = skala * skalaVrednosti / 70
                tekst3 = " kWh/m²"

            Case 5
                column = "ColumnSolN"
                skala = skala * skalaVrednosti / 70
                tekst3 = " kWh/m²"

        End Select

        'iscrtavanje granularnog linijskog dijagrama
        For i = 1 To 365
            ' Reads day i from row i-1; with nothing picked in the combo box the empty column name
            ' raises an error that goes to err1.
            TdanNaj = DataGridDayTemperatures.Item(column, i - 1).Value

            ' Day i's bar sits at y = 10 + 2i, so day 1 is at 12 and day 32 at 74, which lines up
            ' with the month frames below.
            myRectangle.Y += CInt(strane)
            If TdanNaj < 0 Then
                TdanNaj = TdanNaj * -1
                myRectangle.X = 50 - (TdanNaj * skala)
                bckgncolor = Brushes.Blue
            Else
                ' This reads the text boxes directly rather than KrajGrejanja and PocetakGrejanja,
                ' using the same wrap-around rule. Days strictly between the two are orange unless
                ' their value is negative.
                If i > Val(TextBoxKrajGrejanja.Text) And i < Val(TextBoxPocetakGrejanja.Text) Then
                    bckgncolor = Brushes.Orange
                Else
                    bckgncolor = Brushes.SkyBlue
                End If

                myRectangle.X = 50
            End If

            ' The picked day overrides every other colour and is the only bar labelled with its
            ' value.
            If i = DaySelected Then bckgncolor = Brushes.Lime
            myRectangle.Width = TdanNaj * skala

            ' crtanje kalendara
            myRectangle.Height = CInt(strane)
            g.FillRectangle(bckgncolor, myRectangle) 'crta pravougaonike i boja fill
            g.DrawRectangle(Pens.Black, myRectangle) ' crta ivicu pravougaonika
            If i = DaySelected Then
                ' The label is raised 5 px to sit beside the 2 px bar rather than below it.
                g.DrawString(Format(DataGridDayTemperatures.Item(column, i - 1).Value, "0.00") & tekst3, FontOznaka, _
                            System.Drawing.Brushes.Black, New System.Drawing.PointF(myRectangle.X + myRectangle.Width + 5, myRectangle.Y - 5))
            End If
            Y2 = myRectangle.Y
        Next i
        'crta mesecne delove
        Const xgore As Integer = 12 'y od kojeg pocinju mesecni delovi
        Const xtekst As Integer = 25 'pomeranje teksta udesno
        Const ytekst As Integer = 20 'pomeranje teksta nadole
        ' Frames span the picture's width and are 2 px tall per day, starting at y 12 + 2 × (days
        ' before the month). Example: February starts at 12 + 62 = 74 and is 56 px tall. Numerals
        ' are drawn near the right edge, 20 px below each frame's top.
        myRectangle.X = 1
        myRectangle.Width = PictureBoxDayTemperatures.Width - 1
        myRectangle.Y = xgore ' donja koordinata
        myRectangle.Height = CInt(deo * 31)

        g.DrawRectangle(Pens.Black, myRectangle) ' crta ivicu pravougaonika
        g.DrawString("I", FontMesec, _
            System.Drawing.Brushes.Black, New System.Drawing.PointF(PictureBoxDayTemperatures.Width - xtekst, myRectangle.Y + ytekst))
        myRectangle.Y = xgore + deo * 31 'gornja koordinata
        myRectangle.Height = CInt(deo * 28)
        g.DrawRectangle(Pens.Black, myRectangle) ' crta ivicu pravougaonika
        g.DrawString("II", FontMesec, _
            System.Drawing.Brushes.Black, New System.Drawing.PointF(PictureBoxDayTemperatures.Width - xtekst, myRectangle.Y + ytekst))
        myRectangle.Y = xgore + deo * 59 'gornja koordinata
        myRectangle.Height = CInt(deo * 31)
        g.DrawRectangle(Pens.Black, myRectangle) ' crta ivicu pravougaonika
        g.DrawString("III", FontMesec, _
            System.Drawing.Brushes.Black, New System.Drawing.PointF(PictureBoxDayTemperatures.Width - xtekst, myRectangle.Y + ytekst))

        myRectangle.Y = xgore + deo * 90 'gornja koordinata
        myRectangle.Height = CInt(deo * 30)
        g.DrawRectangle(Pens.Black, myRectangle) ' crta ivicu pravougaonika
        g.DrawString("IV", FontMesec, _
            System.Drawing.Brushes.Black, New System.Drawing.PointF(PictureBoxDayTemperatures.Width - xtekst, myRectangle.Y + ytekst))

        myRectangle.Y = xgore + deo * 120 'gornja koordinata
        myRectangle.Height = CInt(deo * 31)
        g.DrawRectangle(Pens.Black, myRectangle) ' crta ivicu pravougaonika
        g.DrawString("V", FontMesec, _
            System.Drawing.Brushes.Black, New System.Drawing.PointF(PictureBoxDayTemperatures.Width - xtekst, myRectangle.Y + ytekst))

        myRectangle.Y = xgore + deo * 151 'gornja koordinata
        myRectangle.Height = CInt(deo * 30)
        g.DrawRectangle(Pens.Black, myRectangle) ' crta ivicu pravougaonika
        g.DrawString("VI", FontMesec, _
            System.Drawing.Brushes.Black, New System.Drawing.PointF(PictureBoxDayTemperatures.Width - xtekst, myRectangle.Y + ytekst))

        myRectangle.Y = xgore + deo * 181 'gornja koordinata
        myRectangle.Height = CInt(deo * 31)
        g.DrawRectangle(Pens.Black, myRectangle) ' crta ivicu pravougaonika
        g.DrawString("VII", FontMesec, _
        System.Drawing.Brushes.Black, New System.Drawing.PointF(PictureBoxDayTemperatures.Width - xtekst, myRectangle.Y + ytekst))
        myRectangle.Y = xgore + deo * 212 'gornja koordinata
        myRectangle.Height = CInt(deo * 31)
        g.DrawRectangle(Pens.Black, myRectangle) ' crta ivicu pravougaonika
        g.DrawString("VIII", FontMesec, _
            System.Drawing.Brushes.Black, New System.Drawing.PointF(PictureBoxDayTemperatures.Width - xtekst, myRectangle.Y + ytekst))

        myRectangle.Y = xgore + deo * 243 'gornja koordinata
        myRectangle.Height = CInt(deo * 30)
        g.DrawRectangle(Pens.Black, myRectangle) ' crta ivicu pravougaonika
        g.DrawString("IX", FontMesec, _
            System.Drawing.Brushes.Black, New System.Drawing.PointF(PictureBoxDayTemperatures.Width - xtekst, myRectangle.Y + ytekst))

        myRectangle.Y = xgore + deo * 273 'gornja koordinata
        myRectangle.Height = CInt(deo * 31)
        g.DrawRectangle(Pens.Black, myRectangle) ' crta ivicu pravougaonika
        g.DrawString("X", FontMesec, _
            System.Drawing.Brushes.Black, New System.Drawing.PointF(PictureBoxDayTemperatures.Width - xtekst, myRectangle.Y + ytekst))

        myRectangle.Y = xgore + deo * 304 'gornja koordinata
        myRectangle.Height = CInt(deo * 30)
        g.DrawRectangle(Pens.Black, myRectangle) ' crta ivicu pravougaonika
        g.DrawString("XI", FontMesec, _
            System.Drawing.Brushes.Black, New System.Drawing.PointF(PictureBoxDayTemperatures.Width - xtekst, myRectangle.Y + ytekst))

        myRectangle.Y = xgore + deo * 334 'gornja koordinata
        myRectangle.Height = CInt(deo * 31)
        g.DrawRectangle(Pens.Black, myRectangle) ' crta ivicu pravougaonika
        g.DrawString("XII", FontMesec, _
            System.Drawing.Brushes.Black, New System.Drawing.PointF(PictureBoxDayTemperatures.Width - xtekst, myRectangle.Y + ytekst))

        Exit Sub

err1:
        MsgBox("ErrorSubDrawDnevneTemperature  " & Err.Number)
    End Sub

    ''' <summary>
    ''' Both charts are drawn with a base scale of 6, which the trackbars then multiply.
    ''' </summary>
    Private Sub PictureBox2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxDayTemperatures.Paint

        SubDrawDnevneTemperature(sender, e, 6)

    End Sub

    Private Sub DataGridView1_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridDayTemperatures.CellMouseClick
        ' A header click gives RowIndex −1, so DaySelected becomes 0, and the total row gives 366;
        ' neither matches a drawn day.
        DaySelected = e.RowIndex + 1
        LabelDaySelected.Text = DaySelected
        ' Refresh repaints at once, so the highlight moves with the click.
        PictureBoxDayTemperatures.Refresh()

    End Sub
    Private Sub DataGridView2_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridMonthTemperatures.CellMouseClick
        ' A header click yields 0 and the totals row 13; neither matches a drawn month.
        MonthSelected = e.RowIndex + 1
        LabelMonthSelected.Text = MonthSelected
        PictureBoxMonthTemperatures.Refresh()

    End Sub

    Private Sub PictureBoxMonthTemperatures_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxMonthTemperatures.Paint

        SubDrawMesecneTemperature(sender, e, 6)
    End Sub

    Private Sub ButtonMinimize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMinimize.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub ButtonCopyToClipboard3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCopyToClipboard3.Click

        ' GetClipboardContent returns Nothing when no cells are selected, and the clipboard is
        ' left untouched in that case.
        Dim sadrzaj As DataObject = DataGridDayTemperatures.GetClipboardContent()
        If sadrzaj IsNot Nothing Then Clipboard.SetDataObject(sadrzaj)
    End Sub
    ''' <summary>
    ''' Licence types 0 and 1 show the copy button and types 2–4 hide it; any other value leaves its
    ''' visibility unchanged.
    ''' </summary>
    Public Sub SubLicencaType()

        Select Case FormIntro.LicencaType
            Case 0
                ButtonCopyToClipboard3.Visible = True
            Case 1
                ButtonCopyToClipboard3.Visible = True
            Case 2
                ButtonCopyToClipboard3.Visible = False

            Case 3
                ButtonCopyToClipboard3.Visible = False

            Case 4
                ButtonCopyToClipboard3.Visible = False
        End Select
    End Sub

    Private Sub ComboBoxDraw_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxDraw.SelectedIndexChanged
        ' Both charts read ComboBoxDraw, so a new choice repaints both.
        PictureBoxDayTemperatures.Refresh()
        PictureBoxMonthTemperatures.Refresh()
    End Sub

    ''' <summary>
    ''' Each trackbar scales only its own chart, so only that picture box is repainted.
    ''' </summary>
    Private Sub TrackBarScale_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarScale.Scroll
        PictureBoxDayTemperatures.Refresh()

    End Sub

    Private Sub TrackBar2Scale_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar2Scale.Scroll
        ' Repaints only the monthly chart, whose scale this trackbar sets.
        PictureBoxMonthTemperatures.Refresh()

    End Sub

    Private Sub DataGridMonthTemperatures_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridMonthTemperatures.CellContentClick

    End Sub

    Private Sub LabelKomentar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelKomentar.Click

    End Sub
End Class

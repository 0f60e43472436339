' Loads daily solar radiation for five orientations (H, E, S, W, N) and daily outdoor temperature
' for the selected state and location, then summarizes the year on this form. SubCalcAll is the
' entry point. For StateID 0 or 4 it calls six dispatchers in a fixed order (SolH, SolE, SolS,
' SolW, SolN, then Ta). Each dispatcher sets SolString, calls the loader chosen by the ID fields,
' and finishes with SubCalc3, so SubCalc3 runs six times per recalculation. SubCalcAll then scans
' days 1–365, splitting them at Ta(i) < 12 into heated and non-heated sums, and writes text boxes,
' labels and a heating-degree-days header. The location combo, temperature-type combo and day
' checkbox update shared fields, then call SubCalcAll.
Partial Public Class FormSolMatrix
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Yearly totals per orientation, each split into heated-period and non-heated-period parts.
    ''' SubCalcAll zeroes them before every scan. Each day falls into exactly one part, so each
    ''' total equals the sum of its two parts.
    ''' </summary>
    Public SumaSolH As Decimal
    Public SumaSolHheatedPeriod As Decimal
    Public SumaSolHnonHeatedPeriod As Decimal

    Public SumaSolE As Decimal
    Public SumaSolEheatedPeriod As Decimal
    Public SumaSolEnonHeatedPeriod As Decimal

    Public SumaSolS As Decimal
    Public SumaSolSheatedPeriod As Decimal
    Public SumaSolSnonHeatedPeriod As Decimal

    Public SumaSolW As Decimal
    Public SumaSolWheatedPeriod As Decimal
    Public SumaSolWnonHeatedPeriod As Decimal

    Public SumaSolN As Decimal
    Public SumaSolNheatedPeriod As Decimal
    Public SumaSolNnonHeatedPeriod As Decimal


    ''' <summary>
    ''' Selects the data source for the Srbija solar dispatchers. Only 0 loads anything; 1 or any
    ''' other value leaves the arrays as they were before SubCalc3 runs.
    ''' </summary>
    Public SrbijaSolarDataID As Integer
    ''' <summary>
    ''' Index from ComboBoxAlbaniaTeType. SubAlbaniaDataTa maps 0, 1 and 2 to three different
    ''' temperature loaders per location; any other value loads nothing.
    ''' </summary>
    Public AlbaniaTeType As Integer
    ''' <summary>
    ''' 0 picks a per-location loader, 1 loads nothing, and 2 and 3 each load one fixed dataset
    ''' whatever the location is.
    ''' </summary>
    Public AlbaniaSolarDataID As Integer
    ''' <summary>
    ''' Unit suffix set only by CheckBoxDay_CheckedChanged: per day when the box is checked, per
    ''' month otherwise.
    ''' </summary>
    Public JM As String

    ''' <summary>
    ''' Day numbers from 1 to 365, found by SubCalcAll. They are not reset before the search, so a
    ''' year with no matching day keeps the previous run's value.
    ''' </summary>
    Public DayHeatingEnd As Integer
    Public DayHeatingStart As Integer

    ''' <summary>
    ''' Mean Ta over the heated days (Ta &lt; 12), rounded to three decimals. HDD is (Tint −
    ''' TaHeatingPeriod) × HD.
    ''' </summary>
    Public TaHeatingPeriod As Decimal
    Public HDD As Decimal

#Region "ComboBox1_SelectedIndexChanged-Switch_Location"
    ''' <summary>
    ''' Loads the twelve monthly values into T for the chosen entry, then shows them. With no
    ''' selection (index −1) no loader runs, and the current T is copied unchanged.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Dim i As Integer
        Dim u As Integer
        Select Case ComboBox1.SelectedIndex
            Case 0 : SubTemperatureRS1()
            Case 1 : SubTemperatureCG1()
            Case 2 : SubTemperatureCG2()
            Case 3 : SubTemperatureCG3()
        End Select

        ' Columns 1–12 of row 0 take months 1–12, so T must be indexed from 1 to 12.
        For i = 1 To 12
            DataGridViewClimateData.Item(i, 0).Value = T(i)
        Next
    End Sub
#End Region


#Region "SubCalc3(SubCalc2-SubCalc)"
    ''' <summary>
    ''' Copies T into the climate grid, ClimateDataValue and MidleMonthValue, then runs ten
    ''' SubCalc2→SubCalc passes. It converts for the day grid, runs ten more passes, and converts
    ''' again. Every dispatcher calls it last, after its loader has filled the arrays.
    ''' </summary>
    Public Sub SubCalc3()
        Dim i As Integer
        Dim j As Integer
        ' Marks a calculation as running. SubCalcAll clears the flag only at its very end, so it
        ' stays True across all six SubCalc3 calls.
        OnCalcBoolean = True

        For i = 1 To 12
            DataGridViewClimateData.Item(i, 0).Value = T(i)
        Next

        j = 15
        For i = 1 To 12
            ClimateDataValue(i) = T(i)
            MidleMonthValue(i) = ClimateDataValue(i)
            ' February goes to row 13 of DataGridView1 and every other month to row 14. For
            ' example, i = 2 writes to Column2 row 13, and i = 3 writes to Column3 row 14.
            If i = 2 Then
                j = 13
            Else
                j = 14
            End If
            DataGridView1.Item("Column" & i, j).Value = MidleMonthValue(i)
        Next

        ' The order inside each pass is fixed: SubCalc2 before SubCalc. The grid conversion comes
        ' only after each block of ten passes.
        For i = 1 To 10
            Call SubCalc2()
            Call SubCalc()
        Next
        Call SubConvertForDayGrid()
        For i = 1 To 10
            Call SubCalc2()
            Call SubCalc()
        Next
        Call SubConvertForDayGrid()
    End Sub
#End Region

#Region "SubSrbijaDataSolH(SubCalc3)"
    ''' <summary>
    ''' Tags the run with SolString "SolH" before loading, then recalculates through SubCalc3. The
    ''' Sol E/S/W/N dispatchers below follow the same pattern with their own tag and loader.
    ''' </summary>
    Public Sub SubSrbijaDataSolH(ByVal lokacija As Integer)
        Dim i As Integer
        SolString = "SolH"
        Select Case SrbijaSolarDataID
            Case 0 : SubSrbijaSolH()
            ' Nothing is loaded here. SubCalc3 still runs on whatever the arrays hold from
            ' earlier.
            Case 1
        End Select
        SubCalc3()
    End Sub
#End Region

#Region "SubSrbijaDataSolE(SubCalc3)"
    Public Sub SubSrbijaDataSolE(ByVal lokacija As Integer)
        Dim i As Integer
        SolString = "SolE"
        Select Case SrbijaSolarDataID
            Case 0 : SubSrbijaSolE()
            Case 1
        End Select
        SubCalc3()
    End Sub
#End Region

#Region "SubSrbijaDataSolS(SubCalc3)"
    Public Sub SubSrbijaDataSolS(ByVal lokacija As Integer)
        Dim i As Integer
        SolString = "SolS"
        Select Case SrbijaSolarDataID
            Case 0 : SubSrbijaSolS()
            Case 1
        End Select
        SubCalc3()
    End Sub
#End Region

#Region "SubSrbijaDataSolW(SubCalc3)"
    Public Sub SubSrbijaDataSolW(ByVal lokacija As Integer)
        Dim i As Integer
        SolString = "SolW"
        Select Case SrbijaSolarDataID
            Case 0 : SubSrbijaSolW()
            Case 1
        End Select
        SubCalc3()
    End Sub
#End Region

#Region "SubSrbijaDataSolN(SubCalc3)"
    Public Sub SubSrbijaDataSolN(ByVal lokacija As Integer)
        Dim i As Integer
        SolString = "SolN"
        Select Case SrbijaSolarDataID
            Case 0 : SubSrbijaSolN()
            Case 1
        End Select
        SubCalc3()
    End Sub
#End Region

#Region "SubAlbaniaDataSolH(SubCalc3)"
    ''' <summary>
    ''' Chooses the loader by AlbaniaSolarDataID first, then by location index 0–14 only when the
    ''' source is 0. A location outside 0–14 under source 0 loads nothing, but SubCalc3 still runs.
    ''' </summary>
    Public Sub SubAlbaniaDataSolH(ByVal lokacija As Integer)
        Dim i As Integer
        SolString = "SolH"
        Select Case AlbaniaSolarDataID
            Case 0
                Select Case lokacija
                    Case 0 : SubMeteonormTiranaSolH()
                    Case 1 : SubMeteonormDuressSolH()
                    Case 2 : SubMeteonormVloreSolH()
                    Case 3 : SubMeteonormElbasanSolH()
                    Case 4 : SubMeteonormSkoderSolH()
                    Case 5 : SubMeteonormKorcaSolH()
                    Case 6 : SubMeteonormFierSolH()
                    Case 7 : SubMeteonormKamezSolH()
                    Case 8 : SubMeteonormBeratSolH()
                    Case 9 : SubMeteonormLushnjeSolH()
                    Case 10 : SubMeteonormSarandeSolH()
                    Case 11 : SubMeteonormKavajeSolH()
                    Case 12 : SubMeteonormPodgradecSolH()
                    Case 13 : SubMeteonormGjirokasterSolH()
                    Case 14 : SubMeteonormKucovaSolH()
                End Select
            ' Source 1 loads nothing. Sources 2 and 3 ignore lokacija and load one fixed dataset
            ' each.
            Case 1
            Case 2 : SubBugarskaZona9SolH()
            Case 3 : SubCrnaGoraZona1SolH()
        End Select
        SubCalc3()
    End Sub
#End Region

#Region "SubAlbaniaDataSolE(SubCalc3)"
    ''' <summary>
    ''' Same two-level choice as SubAlbaniaDataSolH, with the SolE loaders and the "SolE" tag.
    ''' </summary>
    Public Sub SubAlbaniaDataSolE(ByVal lokacija As Integer)
        Dim i As Integer
        SolString = "SolE"
        Select Case AlbaniaSolarDataID
            Case 0
                Select Case lokacija
                    Case 0 : SubMeteonormTiranaSolE()
                    Case 1 : SubMeteonormDuressSolE()
                    Case 2 : SubMeteonormVloreSolE()
                    Case 3 : SubMeteonormElbasanSolE()
                    Case 4 : SubMeteonormSkoderSolE()
                    Case 5 : SubMeteonormKorcaSolE()
                    Case 6 : SubMeteonormFierSolE()
                    Case 7 : SubMeteonormKamezSolE()
                    Case 8 : SubMeteonormBeratSolE()
                    Case 9 : SubMeteonormLushnjeSolE()
                    Case 10 : SubMeteonormSarandeSolE()
                    Case 11 : SubMeteonormKavajeSolE()
                    Case 12 : SubMeteonormPodgradecSolE()
                    Case 13 : SubMeteonormGjirokasterSolE()
                    Case 14 : SubMeteonormKucovaSolE()
                End Select
            Case 1
            Case 2 : SubBugarskaZona9SolE()
            Case 3 : SubCrnaGoraZona1SolE()
        End Select
        SubCalc3()
    End Sub
#End Region

#Region "SubAlbaniaDataSolS(SubCalc3)"
    Public Sub SubAlbaniaDataSolS(ByVal lokacija As Integer)
        Dim i As Integer
        SolString = "SolS"
        Select Case AlbaniaSolarDataID
            Case 0
                Select Case lokacija
                    Case 0 : SubMeteonormTiranaSolS()
                    Case 1 : SubMeteonormDuressSolS()
                    Case 2 : SubMeteonormVloreSolS()
                    Case 3 : SubMeteonormElbasanSolS()
                    Case 4 : SubMeteonormSkoderSolS()
                    Case 5 : SubMeteonormKorcaSolS()
                    Case 6 : SubMeteonormFierSolS()
                    Case 7 : SubMeteonormKamezSolS()
                    Case 8 : SubMeteonormBeratSolS()
                    Case 9 : SubMeteonormLushnjeSolS()
                    Case 10 : SubMeteonormSarandeSolS()
                    Case 11 : SubMeteonormKavajeSolS()
                    Case 12 : SubMeteonormPodgradecSolS()
                    Case 13 : SubMeteonormGjirokasterSolS()
                    Case 14 : SubMeteonormKucovaSolS()
                End Select
            Case 1
            Case 2 : SubBugarskaZona9SolS()
            Case 3 : SubCrnaGoraZona1SolS()
        End Select
        SubCalc3()
    End Sub
#End Region

#Region "SubAlbaniaDataSolW(SubCalc3)"
    Public Sub SubAlbaniaDataSolW(ByVal lokacija As Integer)
        Dim i As Integer
        SolString = "SolW"
        Select Case AlbaniaSolarDataID
            Case 0
                Select Case lokacija
                    Case 0 : SubMeteonormTiranaSolW()
                    Case 1 : SubMeteonormDuressSolW()
                    Case 2 : SubMeteonormVloreSolW()
                    Case 3 : SubMeteonormElbasanSolW()
                    Case 4 : SubMeteonormSkoderSolW()
                    Case 5 : SubMeteonormKorcaSolW()
                    Case 6 : SubMeteonormFierSolW()
                    Case 7 : SubMeteonormKamezSolW()
                    Case 8 : SubMeteonormBeratSolW()
                    Case 9 : SubMeteonormLushnjeSolW()
                    Case 10 : SubMeteonormSarandeSolW()
                    Case 11 : SubMeteonormKavajeSolW()
                    Case 12 : SubMeteonormPodgradecSolW()
                    Case 13 : SubMeteonormGjirokasterSolW()
                    Case 14 : SubMeteonormKucovaSolW()
                End Select
            Case 1
            Case 2 : SubBugarskaZona9SolW()
            Case 3 : SubCrnaGoraZona1SolW()
        End Select
        SubCalc3()
    End Sub
#End Region

#Region "SubAlbaniaDataSolN(SubCalc3)"
    Public Sub SubAlbaniaDataSolN(ByVal lokacija As Integer)
        Dim i As Integer
        SolString = "SolN"
        Select Case AlbaniaSolarDataID
            Case 0
                Select Case lokacija
                    Case 0 : SubMeteonormTiranaSolN()
                    Case 1 : SubMeteonormDuressSolN()
                    Case 2 : SubMeteonormVloreSolN()
                    Case 3 : SubMeteonormElbasanSolN()
                    Case 4 : SubMeteonormSkoderSolN()
                    Case 5 : SubMeteonormKorcaSolN()
                    Case 6 : SubMeteonormFierSolN()
                    Case 7 : SubMeteonormKamezSolN()
                    Case 8 : SubMeteonormBeratSolN()
                    Case 9 : SubMeteonormLushnjeSolN()
                    Case 10 : SubMeteonormSarandeSolN()
                    Case 11 : SubMeteonormKavajeSolN()
                    Case 12 : SubMeteonormPodgradecSolN()
                    Case 13 : SubMeteonormGjirokasterSolN()
                    Case 14 : SubMeteonormKucovaSolN()
                End Select
            Case 1
            Case 2 : SubBugarskaZona9SolN()
            Case 3 : SubCrnaGoraZona1SolN()
        End Select
        SubCalc3()
    End Sub
#End Region

#Region "SubAlbaniaData.Ta(SubCalc3)"
    ''' <summary>
    ''' Unlike the solar dispatchers, this one chooses by location first and then by AlbaniaTeType.
    ''' For example, lokacija 3 with type 1 runs the Td loader for location 3. A location outside
    ''' 0–14 or a type outside 0–2 loads nothing, and SubCalc3 still runs.
    ''' </summary>
    Public Sub SubAlbaniaDataTa(ByVal lokacija As Integer)
        Dim i As Integer
        SolString = "Ta"
        Select Case lokacija
            Case 0
                Select Case AlbaniaTeType
                    Case 0 : SubMeteonormTiranaTa()
                    Case 1 : SubMeteonormTiranaTd()
                    Case 2 : SubNasaTiranaTa()
                End Select
            Case 1
                Select Case AlbaniaTeType
                    Case 0 : SubMeteonormDuressTa()
                    Case 1 : SubMeteonormDuressTd()
                    Case 2 : SubNasaDuressTa()
                End Select
            Case 2
                Select Case AlbaniaTeType
                    Case 0 : SubMeteonormVloreTa()
                    Case 1 : SubMeteonormVloreTd()
                    Case 2 : SubNasaVloreTa()
                End Select
            Case 3
                Select Case AlbaniaTeType
                    Case 0 : SubMeteonormElbasanTa()
                    Case 1 : SubMeteonormElbasanTd()
                    Case 2 : SubNasaElbasanTa()
                End Select
            Case 4
                Select Case AlbaniaTeType
                    Case 0 : SubMeteonormSkoderTa()
                    Case 1 : SubMeteonormSkoderTd()
                    Case 2 : SubNasaSkoderTa()
                End Select
            Case 5
                Select Case AlbaniaTeType
                    Case 0 : SubMeteonormKorcaTa()
                    Case 1 : SubMeteonormKorcaTd()
                    Case 2 : SubNasaKorcaTa()
                End Select
            Case 6
                Select Case AlbaniaTeType
                    Case 0 : SubMeteonormFierTa()
                    Case 1 : SubMeteonormFierTd()
                    Case 2 : SubNasaFierTa()
                End Select
            Case 7
                Select Case AlbaniaTeType
                    Case 0 : SubMeteonormKamezTa()
                    Case 1 : SubMeteonormKamezTd()
                    Case 2 : SubNasaKamezTa()
                End Select
            Case 8
                Select Case AlbaniaTeType
                    Case 0 : SubMeteonormBeratTa()
                    Case 1 : SubMeteonormBeratTd()
                    Case 2 : SubNasaBeratTa()
                End Select
            Case 9
                Select Case AlbaniaTeType
                    Case 0 : SubMeteonormLushnjeTa()
                    Case 1 : SubMeteonormLushnjeTd()
                    Case 2 : SubNasaLushnjeTa()
                End Select
            Case 10
                Select Case AlbaniaTeType
                    Case 0 : SubMeteonormSarandeTa()
                    Case 1 : SubMeteonormSarandeTd()
                    Case 2 : SubNasaSarandeTa()
                End Select
            Case 11
                Select Case AlbaniaTeType
                    Case 0 : SubMeteonormKavajeTa()
                    Case 1 : SubMeteonormKavajeTd()
                    Case 2 : SubNasaKavajeTa()
                End Select
            Case 12
                Select Case AlbaniaTeType
                    Case 0 : SubMeteonormPodgradecTa()
                    Case 1 : SubMeteonormPodgradecTd()
                    Case 2 : SubNasaPodgradecTa()
                End Select
            Case 13
                Select Case AlbaniaTeType
                    Case 0 : SubMeteonormGjirokasterTa()
                    Case 1 : SubMeteonormGjirokasterTd()
                    Case 2 : SubNasaGjirokasterTa()
                End Select
            Case 14
                Select Case AlbaniaTeType
                    Case 0 : SubMeteonormKucovaTa()
                    Case 1 : SubMeteonormKucovaTd()
                    Case 2 : SubNasaKucovaTa()
                End Select
        End Select
        SubCalc3()
    End Sub
#End Region

#Region "SubSrbijaData.Ta(SubCalc3)"
    ''' <summary>
    ''' Only location 1 with SrbijaTeType 0 loads temperatures. Location 0 and every other
    ''' combination leave Ta as it was before SubCalc3.
    ''' </summary>
    Public Sub SubSrbijaDataTa(ByVal lokacija As Integer)
        Dim i As Integer
        SolString = "Ta"

        Select Case lokacija
            Case 0

            Case 1
                Select Case SrbijaTeType
                    Case 0 : SubSrbijaBeogradTa()
                End Select
        End Select

        SubCalc3()
    End Sub
#End Region

#Region "SubCalcAll(RadiationAlbania-Switch_Location)"
    ''' <summary>
    ''' Full recalculation used by every event handler here. It loads data, recomputes the yearly
    ''' sums and heating-season boundaries, then refreshes the text boxes, labels and pictures.
    ''' </summary>
    Public Sub SubCalcAll()
        Dim i As Integer
        Dim SolHString As String
        Dim SolEString As String
        Dim SolSString As String
        Dim SolWString As String
        Dim SolNString As String
        Dim TaString As String
        Dim ZaglavljeString As String
        Dim ISolH As String
        Dim ISolE As String
        Dim ISolS As String
        Dim ISolW As String
        Dim ISolN As String
        Dim Sum As Decimal

        ' Wait cursor and OnCalcBoolean stay set until the last lines, covering all six loader
        ' calls and the yearly scan.
        Me.Cursor = Cursors.WaitCursor
        OnCalcBoolean = True

        Select Case StateID
            Case 0 'Srbija
                ' The six calls run in order: the five orientations, then Ta. Each ends in its own
                ' SubCalc3, and the scan below reads Ta, so Ta must be loaded by the time it
                ' starts.
                Call SubSrbijaDataSolH(SrbijaLocationID)
                Call SubSrbijaDataSolE(SrbijaLocationID)
                Call SubSrbijaDataSolS(SrbijaLocationID)
                Call SubSrbijaDataSolW(SrbijaLocationID)
                Call SubSrbijaDataSolN(SrbijaLocationID)
                Call SubSrbijaDataTa(SrbijaLocationID)

            ' For states 1–3 nothing is loaded. The scan below still runs on the arrays left by
            ' the previous state.
            Case 1 'Slovenija
            Case 2 'Bosna 
            Case 3 'Hrvatska 
            Case 4 'Albania
                Call SubAlbaniaDataSolH(AlbaniaLocationID)
                Call SubAlbaniaDataSolE(AlbaniaLocationID)
                Call SubAlbaniaDataSolS(AlbaniaLocationID)
                Call SubAlbaniaDataSolW(AlbaniaLocationID)
                Call SubAlbaniaDataSolN(AlbaniaLocationID)
                Call SubAlbaniaDataTa(AlbaniaLocationID)


        End Select

        ' All sums and HD restart from zero on every call. The local Sum starts at zero because VB
        ' initializes Decimal locals to 0.
        SolHString = ""
        SolEString = ""
        SolSString = ""
        SolWString = ""
        SolNString = ""
        TaString = ""
        ZaglavljeString = ""
        SumaSolH = 0
        SumaSolHheatedPeriod = 0
        SumaSolHnonHeatedPeriod = 0

        SumaSolE = 0
        SumaSolEheatedPeriod = 0
        SumaSolEnonHeatedPeriod = 0

        SumaSolS = 0
        SumaSolSheatedPeriod = 0
        SumaSolSnonHeatedPeriod = 0

        SumaSolW = 0
        SumaSolWheatedPeriod = 0
        SumaSolWnonHeatedPeriod = 0

        SumaSolN = 0
        SumaSolNheatedPeriod = 0
        SumaSolNnonHeatedPeriod = 0

        ' HD counts the days with Ta below 12. It is both the divisor for the heating-period mean
        ' and the multiplier in HDD.
        HD = 0


        ' Days 1 to 365 only, so every daily array needs at least 366 elements and a day 366 is
        ' never read.
        ' Lines end in vbCrLf: Mono's RichTextBox takes a lone vbCr for no line break and wraps the
        ' whole 365-day text as one line, which takes minutes.
        For i = 1 To 365
            ' Builds one "Name(day) = value" line per day for each of the six arrays, read from
            ' index 1 onward.
            SolHString = SolHString & "SolH(" & i & ") = " & SolH(i) & vbCrLf
            SolEString = SolEString & "SolE(" & i & ") = " & SolE(i) & vbCrLf
            SolSString = SolSString & "SolS(" & i & ") = " & SolS(i) & vbCrLf
            SolWString = SolWString & "SolW(" & i & ") = " & SolW(i) & vbCrLf
            SolNString = SolNString & "SolN(" & i & ") = " & SolN(i) & vbCrLf
            TaString = TaString & "Ta(" & i & ") = " & Ta(i) & vbCrLf

            ' A day counts as heated when Ta(i) < 12; exactly 12 is non-heated. For example, Ta
            ' values 5 and 15 on two days give HD = 1, Sum = 5, and each orientation's value for
            ' the first day goes into its heated sum.
            If Ta(i) < 12 Then
                HD = HD + 1
                Sum = Sum + Ta(i)
                SumaSolHheatedPeriod = SumaSolHheatedPeriod + SolH(i)
                SumaSolEheatedPeriod = SumaSolEheatedPeriod + SolE(i)
                SumaSolSheatedPeriod = SumaSolSheatedPeriod + SolS(i)
                SumaSolWheatedPeriod = SumaSolWheatedPeriod + SolW(i)
                SumaSolNheatedPeriod = SumaSolNheatedPeriod + SolN(i)
            Else
                SumaSolHnonHeatedPeriod = SumaSolHnonHeatedPeriod + SolH(i)
                SumaSolEnonHeatedPeriod = SumaSolEnonHeatedPeriod + SolE(i)
                SumaSolSnonHeatedPeriod = SumaSolSnonHeatedPeriod + SolS(i)
                SumaSolWnonHeatedPeriod = SumaSolWnonHeatedPeriod + SolW(i)
                SumaSolNnonHeatedPeriod = SumaSolNnonHeatedPeriod + SolN(i)

            End If

            ' The totals add every day regardless of class, so each total equals its heated part
            ' plus its non-heated part.
            SumaSolH = SumaSolH + SolH(i)
            SumaSolE = SumaSolE + SolE(i)
            SumaSolS = SumaSolS + SolS(i)
            SumaSolW = SumaSolW + SolW(i)
            SumaSolN = SumaSolN + SolN(i)

        Next

        'Heating End 
        For i = 1 To 365
            ' Searching forward from day 1, the first day with Ta ≥ 12 ends heating. If Ta is
            ' first 12 or above on day 100, DayHeatingEnd is 100. If no day qualifies, the field
            ' keeps its old value.
            If Ta(i) >= 12 Then
                DayHeatingEnd = i 'Nadjen Kraj Grejne Sezone
                Exit For
            End If
        Next

        'Heating Start
        For i = 182 To 365
            ' The search starts at day 182 so that days early in the year, which are below 12 and
            ' belong to the ending season, are not picked. The first later day with Ta < 12 starts
            ' heating; if none exists, the old value stays.
            If Ta(i) < 12 Then
                DayHeatingStart = i
                Exit For
            End If
        Next

        ' Assigning each text once, after the loop, avoids redrawing the boxes 365 times.
        RichTextBoxSolH.Text = SolHString
        RichTextBoxSolE.Text = SolEString
        RichTextBoxSolS.Text = SolSString
        RichTextBoxSolW.Text = SolWString
        RichTextBoxSolN.Text = SolNString
        RichTextBoxTe.Text = TaString


        'LabelSumaSolH
        ISolH = "Total solar horizontal solar radiation SolH=" & Format(SumaSolH, "0.0") & " kWh/m2/y"
        ' Yearly totals are shown with one decimal and the heated and non-heated parts with two,
        ' so the parts can show more digits than the total. The four label blocks below follow the
        ' same layout.
        ISolH = ISolH & " ( during heating period SolH.hp=" & Format(SumaSolHheatedPeriod, "0.00") & " kWh/m2/y"
        ISolH = ISolH & " , and during non-heating period SolH.nhp=" & Format(SumaSolHnonHeatedPeriod, "0.00") & " kWh/m2/y )"
        LabelSumaSolH.Text = ISolH

        'LabelSumaSolE
        ISolE = "Total solar eastern solar radiation SolE=" & Format(SumaSolE, "0.0") & " kWh/m2/y"
        ISolE = ISolE & " ( during heating period SolE.hp=" & Format(SumaSolEheatedPeriod, "0.00") & " kWh/m2/y"
        ISolE = ISolE & " , and during non-heating period SolE.nhp=" & Format(SumaSolEnonHeatedPeriod, "0.00") & " kWh/m2/y )"
        LabelSumaSolE.Text = ISolE

        'LabelSumaSolS
        ISolS = "Total solar south solar radiation SolS=" & Format(SumaSolS, "0.0") & " kWh/m2/y"
        ISolS = ISolS & " ( during heating period SolS.hp=" & Format(SumaSolSheatedPeriod, "0.00") & " kWh/m2/y"
        ISolS = ISolS & " , and during non-heating period SolS.nhp=" & Format(SumaSolSnonHeatedPeriod, "0.00") & " kWh/m2/y )"
        LabelSumaSolS.Text = ISolS

        'LabelSumaSolW
        ISolW = "Total solar west solar radiation SolW=" & Format(SumaSolW, "0.0") & " kWh/m2/y"
        ISolW = ISolW & " ( during heating period SolW.hp=" & Format(SumaSolWheatedPeriod, "0.00") & " kWh/m2/y"
        ISolW = ISolW & " , and during non-heating period SolW.nhp=" & Format(SumaSolWnonHeatedPeriod, "0.00") & " kWh/m2/y )"
        LabelSumaSolW.Text = ISolW

        'LabelSumaSolN
        ISolN = "Total solar north solar radiation SolN=" & Format(SumaSolN, "0.0") & " kWh/m2/y"
        ISolN = ISolN & " ( during heating period SolN.hp=" & Format(SumaSolNheatedPeriod, "0.00") & " kWh/m2/y"
        ISolN = ISolN & " , and during non-heating period SolN.nhp=" & Format(SumaSolNnonHeatedPeriod, "0.00") & " kWh/m2/y )"
        LabelSumaSolN.Text = ISolN

        '***************************************************
        Dim j As Integer
        ' The indoor design temperature comes from the parent form's shared data, not from this
        ' form. It is read on every recalculation.
        Tint = MDIParent1.PodaciAll.PodaciL1.TProjektnaUnutrasnja
        TaHeatingPeriod = 0
        ' The mean is rounded through a string with three decimals and parsed back with CDec. Both
        ' steps use the current culture, so the round trip stays consistent. The mean needs at
        ' least one heated day, since HD is the divisor.
        TaHeatingPeriod = CDec(Format((Sum / HD), "0.000"))
        ' Worked example: heated days with Ta 2, 4 and 6 give Sum 12, HD 3 and Ta.hp 4.000. With
        ' Tint 20, HDD = (20 − 4) × 3 = 48.
        HDD = (Tint - TaHeatingPeriod) * HD
        ' The header lists HD, Ta.hp, the start and end days with their DayLabel text, Ti.hp, and
        ' the HDD formula and value.
        ZaglavljeString = "HD=" & HD & vbCr
        ZaglavljeString = ZaglavljeString & "Ta.hp=" & TaHeatingPeriod & " ºC" & vbCr
        ZaglavljeString = ZaglavljeString & "Heating start on " & DayLabel(DayHeatingStart) & ", day num." & DayHeatingStart & ", " & vbCr
        ZaglavljeString = ZaglavljeString & "Heating end on " & DayLabel(DayHeatingEnd) & ", day num." & DayHeatingEnd & ", " & vbCr
        ZaglavljeString = ZaglavljeString & "Ti.hp=" & Tint & " ºC" & vbCr
        ZaglavljeString = ZaglavljeString & "HDD=(Ti.hp-Ta.hp)*HD" & vbCr
        ZaglavljeString = ZaglavljeString & "HDD=" & HDD & vbCr
        RichTextBoxTe2.Text = ZaglavljeString

        ' Refresh repaints each picture box at once, so any painting it triggers runs while
        ' OnCalcBoolean is still True.
        PictureBoxSolH.Refresh()
        PictureBoxSolE.Refresh()
        PictureBoxSolS.Refresh()
        PictureBoxSolW.Refresh()
        PictureBoxSolN.Refresh()
        PictureBoxTa.Refresh()
        ' Clearing the flag last marks the whole recalculation as finished.
        OnCalcBoolean = False
        Me.Cursor = Cursors.Arrow
    End Sub
#End Region

#Region "ComboBoxAlbania_SelectedIndexChanged(RadiationAlbania-SwitchLocation)"
    ''' <summary>
    ''' Reads Text and SelectedIndex late-bound from sender. AlbaniaLocationID must be stored before
    ''' SubCalcAll, because the Albania dispatchers read it.
    ''' </summary>
    Private Sub ComboBoxAlbania_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxAlbaniaLocation.SelectedIndexChanged
        Me.Text = sender.text & " - Solar data"
        ' This index is the lokacija value passed to every Albania dispatcher. Its order must
        ' match the Case 0–14 lists above.
        AlbaniaLocationID = sender.selectedindex
        AlbaniaLocation = sender.text
        SubCalcAll()
    End Sub
#End Region

#Region "NorthSolarRadiation(gradus/day-mesec/day)"
    Private Sub CheckBoxDay_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxDay.CheckedChanged
        ' Stores the per-day choice and unit suffix before recalculating, so the new setting is in
        ' place when SubCalcAll runs.
        SolDayBoolean = CheckBoxDay.Checked

        If SolDayBoolean = True Then
            JM = " [kWh/m²/day]"

        Else
            JM = " [kWh/m²/month]"

        End If
        ' Every toggle triggers a full recalculation, including all six loaders.
        SubCalcAll()
    End Sub
#End Region

#Region "ComboBoxAlbania_SelectedIndexChanged(RadiationAlbania-TeType)"
    Private Sub ComboBoxTeType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxAlbaniaTeType.SelectedIndexChanged
        ' Stores the temperature type before recalculating. SubCalcAll runs whatever StateID is,
        ' but only the Albania path reads AlbaniaTeType.
        AlbaniaTeType = sender.selectedindex
        SubCalcAll()
    End Sub
#End Region

End Class

' Holds shared temperature state and turns daily values into monthly means. Callers fill T for
' days 1 to 365, then call SubMesecStartEnd, which stores each month's day-of-year range in
' MesecStart and MesecEnd and its mean in Tmesecno. SubDanaUmesecu separately fills month lengths;
' neither routine calls the other, so their order is free.
Option Strict Off
Option Explicit On

Module ModuleTemperature
    '   Prosecne mesecne temperature

    Public BrojDanaGrejanja As Integer
    Public StartGrejanje As Integer
    Public EndGrejanje As Integer
    Public ProsecnaSpoljnaTempGrejneSezone As Decimal
    Public BrojStepenDana As Decimal
    Public Mesto As String
    Public Tkor As Decimal
    Public FiE_RefMesto, FiE_Source, FiE_web As String
    ''' <summary>
    ''' Indexed by day of year; VB allocates 0 to 365, but only days 1 to 365 are averaged here.
    ''' </summary>
    Public T(365) As Decimal
    ''' <summary>
    ''' Monthly tables here use indices 1 to 12; element 0 is never written by this module.
    ''' </summary>
    Public Tmesecno(12) As Decimal
    Public MesecStart(12) As Integer
    Public MesecEnd(12) As Integer
    Public DanaGrajanjaPoMesecima(12) As Integer
    Public FiE(12) As Decimal
    Public DanaUmesecu(12) As Integer

    ''' <summary>
    ''' Fills month lengths for a 365-day year, with February as 28.
    ''' </summary>
    Public Sub SubDanaUmesecu()
        DanaUmesecu(1) = 31
        DanaUmesecu(2) = 28
        DanaUmesecu(3) = 31
        DanaUmesecu(4) = 30
        DanaUmesecu(5) = 31
        DanaUmesecu(6) = 30
        DanaUmesecu(7) = 31
        DanaUmesecu(8) = 31
        DanaUmesecu(9) = 30
        DanaUmesecu(10) = 31
        DanaUmesecu(11) = 30
        DanaUmesecu(12) = 31
    End Sub

    ''' <summary>
    ''' Each month repeats the same steps with a hard-coded divisor equal to its day count. Each
    ''' start is the previous end plus one, so the ranges cover days 1 to 365 exactly once.
    ''' </summary>
    Public Sub SubMesecStartEnd()
        Dim Indeks, i As Integer
        Dim Tsuma As Decimal

        Indeks = 1

        ' Tsuma is reset for every month so that one month's total does not carry into the next
        ' mean.
        Tsuma = 0
        MesecStart(Indeks) = 1
        MesecEnd(Indeks) = 31

        For i = MesecStart(Indeks) To MesecEnd(Indeks)
            Tsuma = Tsuma + T(i)
        Next

        ' Decimal division keeps fractions: a January sum of 15.5 gives a mean of 0.5.
        Tmesecno(Indeks) = Tsuma / 31

        Indeks = 2
        Tsuma = 0
        ' February spans days 32 to 59, that is 59 - 32 + 1 = 28 days, matching the divisor below.
        MesecStart(Indeks) = 32
        MesecEnd(Indeks) = 59

        For i = MesecStart(Indeks) To MesecEnd(Indeks)
            Tsuma = Tsuma + T(i)
        Next

        Tmesecno(Indeks) = Tsuma / 28

        Indeks = 3
        Tsuma = 0
        MesecStart(Indeks) = 60
        MesecEnd(Indeks) = 90

        For i = MesecStart(Indeks) To MesecEnd(Indeks)
            Tsuma = Tsuma + T(i)
        Next

        Tmesecno(Indeks) = Tsuma / 31

        Indeks = 4
        Tsuma = 0
        MesecStart(Indeks) = 91
        MesecEnd(Indeks) = 120

        For i = MesecStart(Indeks) To MesecEnd(Indeks)
            Tsuma = Tsuma + T(i)
        Next

        Tmesecno(Indeks) = Tsuma / 30

        Indeks = 5
        Tsuma = 0
        MesecStart(Indeks) = 121
        MesecEnd(Indeks) = 151

        For i = MesecStart(Indeks) To MesecEnd(Indeks)
            Tsuma = Tsuma + T(i)
        Next

        Tmesecno(Indeks) = Tsuma / 31

        Indeks = 6
        Tsuma = 0
        MesecStart(Indeks) = 152
        MesecEnd(Indeks) = 181

        For i = MesecStart(Indeks) To MesecEnd(Indeks)
            Tsuma = Tsuma + T(i)
        Next

        Tmesecno(Indeks) = Tsuma / 30

        Indeks = 7
        Tsuma = 0
        MesecStart(Indeks) = 182
        MesecEnd(Indeks) = 212

        For i = MesecStart(Indeks) To MesecEnd(Indeks)
            Tsuma = Tsuma + T(i)
        Next

        Tmesecno(Indeks) = Tsuma / 31

        Indeks = 8
        Tsuma = 0
        MesecStart(Indeks) = 213
        MesecEnd(Indeks) = 243

        For i = MesecStart(Indeks) To MesecEnd(Indeks)
            Tsuma = Tsuma + T(i)
        Next

        Tmesecno(Indeks) = Tsuma / 31

        Indeks = 9
        Tsuma = 0
        MesecStart(Indeks) = 244
        MesecEnd(Indeks) = 273

        For i = MesecStart(Indeks) To MesecEnd(Indeks)
            Tsuma = Tsuma + T(i)
        Next

        Tmesecno(Indeks) = Tsuma / 30

        Indeks = 10
        Tsuma = 0
        MesecStart(Indeks) = 274
        MesecEnd(Indeks) = 304

        For i = MesecStart(Indeks) To MesecEnd(Indeks)
            Tsuma = Tsuma + T(i)
        Next

        Tmesecno(Indeks) = Tsuma / 31

        Indeks = 11
        Tsuma = 0
        MesecStart(Indeks) = 305
        MesecEnd(Indeks) = 334

        For i = MesecStart(Indeks) To MesecEnd(Indeks)
            Tsuma = Tsuma + T(i)
        Next

        Tmesecno(Indeks) = Tsuma / 30

        Indeks = 12
        Tsuma = 0
        ' December ends at 365, the last index of T; 365 - 335 + 1 gives the divisor 31.
        MesecStart(Indeks) = 335
        MesecEnd(Indeks) = 365

        For i = MesecStart(Indeks) To MesecEnd(Indeks)
            Tsuma = Tsuma + T(i)
        Next

        Tmesecno(Indeks) = Tsuma / 31

    End Sub

End Module

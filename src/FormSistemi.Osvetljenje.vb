' Fills the photovoltaic energy table with fixed values, and drives the basic-lighting part of the
' form. The lighting-use combo maps its selection to an allowed installed power and yearly day and
' night hours, then derives two factors from that use and the current Fd case. Clicking a lighting
' grid row copies that row into the track bars and combos; setting the use combo there re-runs the
' same mapping through its change handler. Editing a cell recalculates the grid and rewrites the
' lighting code. A separate routine serializes the heating grid into the shared data matrix.
Partial Public Class FormSistemi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills FotonaponskiEnergija with constants indexed as (ind, IndAzimuth, IndI, position). ind
    ''' stays 1, so only that slice of the first dimension is filled. The array must already allow
    ''' indexes up to 1, 2, 7 and 12, or the first out-of-range assignment throws
    ''' IndexOutOfRangeException and stops the fill.
    ''' </summary>
    Public Sub SubFotonaponskiData()
        'Fotonaponski sistemi
        'azimuth=0; faktor zauzetosti = 1
        Dim IndAzimuth As Integer = 1
        ' The first index stays 1 in both blocks, so other values of that dimension are never
        ' filled here.
        Dim ind As Integer = 1
        Dim IndI As Integer

        ' Each IndI group writes twelve values at positions 1 to 12. Within a group the values
        ' rise to a peak at position 6 or 7 and then fall again.
        IndI = 1
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 1) = 3.18D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 2) = 5.43D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 3) = 9.58D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 4) = 13.6D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 5) = 16.99D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 6) = 17.72D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 7) = 18.99D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 8) = 16.45D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 9) = 11.27D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 10) = 6.63D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 11) = 3.3D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 12) = 2.42D

        ' From group to group the values drop as IndI grows. Position 7 goes 18.99, 17.19, 14.68,
        ' 11.58, 8.08, 5.53 and 4.41 for IndI 1 to 7 in this block.
        IndI = 2
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 1) = 2
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 2) = 3.73D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 3) = 7.51D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 4) = 11.67D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 5) = 15.22D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 6) = 16.19D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 7) = 17.19D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 8) = 14.34D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 9) = 9.22D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 10) = 5.06D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 11) = 2.32D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 12) = 1.61D

        IndI = 3
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 1) = 1.49D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 2) = 2.17D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 3) = 5.2D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 4) = 9.37D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 5) = 12.86D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 6) = 14.06D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 7) = 14.68D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 8) = 11.65D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 9) = 6.88D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 10) = 3.41D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 11) = 1.81D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 12) = 1.31D

        IndI = 4
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 1) = 1.34D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 2) = 1.93D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 3) = 3.3D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 4) = 6.81D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 5) = 10.04D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 6) = 11.42D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 7) = 11.58D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 8) = 8.55D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 9) = 4.36D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 10) = 2.74D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 11) = 1.64D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 12) = 1.18D

        IndI = 5
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 1) = 1.19D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 2) = 1.71D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 3) = 2.94D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 4) = 4.75D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 5) = 6.92D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 6) = 8.42D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 7) = 8.08D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 8) = 5.36D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 9) = 3.53D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 10) = 2.44D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 11) = 1.45D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 12) = 1.05D

        IndI = 6
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 1) = 1.04D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 2) = 1.5D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 3) = 2.57D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 4) = 4.07D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 5) = 5.08D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 6) = 5.93D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 7) = 5.53D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 8) = 4.29D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 9) = 3.08D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 10) = 2.14D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 11) = 1.27D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 12) = 0.92D

        ' IndI 7 is the last group, so the third index needs an upper bound of at least 7.
        IndI = 7
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 1) = 0.89D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 2) = 1.29D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 3) = 2.2D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 4) = 3.45D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 5) = 4.17D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 6) = 4.76D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 7) = 4.41D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 8) = 3.61D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 9) = 2.64D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 10) = 1.83D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 11) = 1.09D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 12) = 0.78D

        'Fotonaponski sistemi
        'azimuth=S; faktor zauzetosti = 1
        IndAzimuth = 2
        ' ind is set to the same value again, so this block writes into the same first-index slice
        ' as the one above.
        ind = 1
        IndI = 1
        ' The IndI 1 group repeats the first block's values exactly, so both azimuth indexes give
        ' the same result at IndI 1.
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 1) = 3.18D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 2) = 5.43D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 3) = 9.58D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 4) = 13.6D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 5) = 16.99D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 6) = 17.72D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 7) = 18.99D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 8) = 16.45D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 9) = 11.27D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 10) = 6.63D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 11) = 3.3D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 12) = 2.42D

        IndI = 2
        ' From IndI 2 on, this block has higher values than the first. At IndI 7, position 7, it
        ' holds 6.03 against 4.41.
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 1) = 2.24D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 2) = 4.02D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 3) = 7.85D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 4) = 11.96D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 5) = 15.5D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 6) = 16.27D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 7) = 17.31D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 8) = 14.6D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 9) = 9.53D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 10) = 5.35D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 11) = 2.62D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 12) = 1.81D

        IndI = 3
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 1) = 1.69D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 2) = 2.95D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 3) = 6.19D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 4) = 10.07D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 5) = 13.45D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 6) = 14.22D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 7) = 14.94D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 8) = 12.28D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 9) = 7.65D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 10) = 4.17D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 11) = 2.07D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 12) = 1.42D

        IndI = 4
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 1) = 1.41D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 2) = 2.3D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 3) = 4.91D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 4) = 8.26D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 5) = 11.18D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 6) = 11.84D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 7) = 12.24D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 8) = 9.91D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 9) = 6.04D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 10) = 3.34D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 11) = 1.76D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 12) = 1.23D

        IndI = 5
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 1) = 1.23D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 2) = 1.92D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 3) = 4.03D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 4) = 6.79D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 5) = 9.12D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 6) = 9.6D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 7) = 9.76D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 8) = 7.93D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 9) = 4.85D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 10) = 2.81D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 11) = 1.54D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 12) = 1.08D

        IndI = 6
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 1) = 1.08D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 2) = 1.62D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 3) = 3.38D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 4) = 5.6D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 5) = 7.36D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 6) = 7.77D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 7) = 7.74D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 8) = 6.39D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 9) = 3.96D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 10) = 2.41D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 11) = 1.33D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 12) = 0.95D

        ' Last group of the second block. Any IndAzimuth above 2 is never filled by this routine.
        IndI = 7
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 1) = 0.92D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 2) = 1.37D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 3) = 2.79D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 4) = 4.58D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 5) = 5.9D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 6) = 6.19D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 7) = 6.03D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 8) = 5.11D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 9) = 3.27D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 10) = 2.03D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 11) = 1.14D
        FotonaponskiEnergija(ind, IndAzimuth, IndI, 12) = 0.81D

    End Sub


    'Code for Osvetljenje - basic lighting, start

    Private Sub ComboBoxOsvetljenjeNamena_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxOsvetljenjeNamena.SelectedIndexChanged
        ' Combo indexes start at 0, but the case numbers used below start at 1. Selecting the
        ' seventh entry (index 6) gives case 7.
        OsvetljenjeSelectedCase = ComboBoxOsvetljenjeNamena.SelectedIndex + 1
        ' OsvetljenjeSelectedCase must be set first, because SubOsvetljenjeFdVal reads it to pick
        ' the Fo factor.
        SubDozvoljenaInstalisanaSnaga(OsvetljenjeSelectedCase)
        ' Passes the stored Fd case rather than a value read here, so the factors follow whatever
        ' Fd case was last recorded.
        SubOsvetljenjeFdVal(OsvetljenjeFdSelectedCase)

    End Sub

    ''' <summary>
    ''' Maps a lighting-use case from 1 to 31 to an allowed installed power and yearly day and night
    ''' hours, stored in form-level fields. For example, case 7 gives 11 allowed, 3000 day hours and
    ''' 2000 night hours.
    ''' </summary>
    Sub SubDozvoljenaInstalisanaSnaga(ByVal i As Integer)
        Dim Dozvoljeno As Integer
        ' If i falls outside 1 to 31, no branch runs. Dozvoljeno then stays at its default of 0,
        ' and the hour fields keep their earlier values.
        Select Case i

            Case 1
                Dozvoljeno = 8
                OsvetljenjeCasovaDanju = 500
                OsvetljenjeCasovaNocu = 1500
            Case 2
                Dozvoljeno = 8
                OsvetljenjeCasovaDanju = 500
                OsvetljenjeCasovaNocu = 1500
            Case 3
                Dozvoljeno = 8
                OsvetljenjeCasovaDanju = 500
                OsvetljenjeCasovaNocu = 1500
            Case 4
                Dozvoljeno = 8
                OsvetljenjeCasovaDanju = 500
                OsvetljenjeCasovaNocu = 1500
            Case 5
                Dozvoljeno = 8
                OsvetljenjeCasovaDanju = 500
                OsvetljenjeCasovaNocu = 1500
            Case 6
                Dozvoljeno = 11
                OsvetljenjeCasovaDanju = 500
                OsvetljenjeCasovaNocu = 1500
            Case 7
                Dozvoljeno = 11
                OsvetljenjeCasovaDanju = 3000
                OsvetljenjeCasovaNocu = 2000
            Case 8
                Dozvoljeno = 14
                OsvetljenjeCasovaDanju = 1250
                OsvetljenjeCasovaNocu = 1250
            Case 9
                Dozvoljeno = 15
                OsvetljenjeCasovaDanju = 1250
                OsvetljenjeCasovaNocu = 1250
            Case 10
                Dozvoljeno = 11
                OsvetljenjeCasovaDanju = 2250
                OsvetljenjeCasovaNocu = 250
            Case 11
                Dozvoljeno = 11
                OsvetljenjeCasovaDanju = 2250
                OsvetljenjeCasovaNocu = 1250
            Case 12
                Dozvoljeno = 12
                OsvetljenjeCasovaDanju = 2250
                OsvetljenjeCasovaNocu = 1250
            Case 13
                Dozvoljeno = 13
                OsvetljenjeCasovaDanju = 2250
                OsvetljenjeCasovaNocu = 250
            Case 14
                Dozvoljeno = 13
                OsvetljenjeCasovaDanju = 2000
                OsvetljenjeCasovaNocu = 2000
            Case 15
                Dozvoljeno = 9
                OsvetljenjeCasovaDanju = 2000
                OsvetljenjeCasovaNocu = 3000
            Case 16
                Dozvoljeno = 16
                OsvetljenjeCasovaDanju = 2000
                OsvetljenjeCasovaNocu = 3000
            Case 17
                Dozvoljeno = 11
            Case 18
                Dozvoljeno = 15
                OsvetljenjeCasovaDanju = 2250
                OsvetljenjeCasovaNocu = 500
            Case 19
                Dozvoljeno = 14
                OsvetljenjeCasovaDanju = 3000
                OsvetljenjeCasovaNocu = 2000
            Case 20
                Dozvoljeno = 12
                OsvetljenjeCasovaDanju = 2000
                OsvetljenjeCasovaNocu = 2000
            Case 21
                Dozvoljeno = 13
                OsvetljenjeCasovaDanju = 500
                OsvetljenjeCasovaNocu = 1000
            Case 22
                Dozvoljeno = 17
                OsvetljenjeCasovaDanju = 1000
                OsvetljenjeCasovaNocu = 2000
            Case 23
                Dozvoljeno = 12
                OsvetljenjeCasovaDanju = 3000
                OsvetljenjeCasovaNocu = 2000
            Case 24
                Dozvoljeno = 14
                OsvetljenjeCasovaDanju = 2000
                OsvetljenjeCasovaNocu = 1000
            Case 25
                Dozvoljeno = 13
                OsvetljenjeCasovaDanju = 1800
                OsvetljenjeCasovaNocu = 200
            Case 26
                Dozvoljeno = 11
                OsvetljenjeCasovaDanju = 1800
                OsvetljenjeCasovaNocu = 200
            Case 27
                Dozvoljeno = 13
                OsvetljenjeCasovaDanju = 3000
                OsvetljenjeCasovaNocu = 2000
            Case 28
                Dozvoljeno = 12
                OsvetljenjeCasovaDanju = 2000
                OsvetljenjeCasovaNocu = 2000
            Case 29
                Dozvoljeno = 12
                OsvetljenjeCasovaDanju = 2000
                OsvetljenjeCasovaNocu = 2000
            Case 30
                Dozvoljeno = 13
                OsvetljenjeCasovaDanju = 500
                OsvetljenjeCasovaNocu = 1000
            Case 31
                Dozvoljeno = 11
                OsvetljenjeCasovaDanju = 1000
                OsvetljenjeCasovaNocu = 2000
        End Select
        ' The allowed power is written only after the Select, so an unmatched case still
        ' overwrites the field, with 0.
        OsvetljenjeDozvoljenaSnaga = Dozvoljeno

    End Sub
    ''' <summary>
    ''' Sets OsvetljenjeFdVal from the Fd case: 1 gives 1, 2 gives 0.9 and 3 gives 0.8. Any other
    ''' value leaves both factors unchanged.
    ''' </summary>
    Sub SubOsvetljenjeFdVal(ByVal i As Integer)
        Select Case i
            ' Only this branch sets OsvetljenjeFoVal, and it depends on the lighting-use case.
            ' With Fd case 1, use case 7 gives 0.7, case 27 gives 0.8, and every other use gives
            ' 1.
            Case 1
                OsvetljenjeFdVal = 1
                Select Case OsvetljenjeSelectedCase
                    Case 7
                        OsvetljenjeFoVal = 0.7D
                    Case 27
                        OsvetljenjeFoVal = 0.8D
                    Case Else
                        OsvetljenjeFoVal = 1
                End Select
            ' Cases 2 and 3 leave OsvetljenjeFoVal at whatever an earlier call set it to.
            Case 2
                OsvetljenjeFdVal = 0.9D
            Case 3
                OsvetljenjeFdVal = 0.8D
        End Select
    End Sub

    '--------------------------------------------
    Private Sub DataGridViewOsvetljenje_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridViewOsvetljenje.CellMouseClick
        ' A negative RowIndex comes from a header click, so the details panels are hidden and the
        ' hint label is shown instead.
        If e.RowIndex < 0 Then
            GroupBoxOsvetljenjeOsobine.Visible = False
            PropertyGridVentilacija.Visible = False
            LabelClickOnTableOsvetljenje.Visible = True
        Else
            GroupBoxOsvetljenjeOsobine.Visible = True
            PropertyGridVentilacija.Visible = True
            LabelClickOnTableOsvetljenje.Visible = False

            ' The chosen row index is kept in a form field, so the loading routine below and any
            ' later code work on this row.
            GridOsvetljenjeSelectedRow = e.RowIndex
            ' The clicked column is stored as well, in the ventilation column field.
            GridVentilacijaSelCol = e.ColumnIndex
            LabelOsvetljenjeSelectedRow.Text = CStr(GridOsvetljenjeSelectedRow)
            ' Loads the row into the controls before the code is written. Setting the combos
            ' inside that routine can fire their change handlers, which update the lighting
            ' fields.
            SubSetDataGridViewOsvetljenje()
            SubWriteCodeOsvetljenje()
            GroupBoxOsvetljenjeOsobine.Visible = True
            LabelClickOnTableOsvetljenje.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Runs when a cell leaves edit mode, even if its value did not change. The grid is
    ''' recalculated first and the lighting code is written afterwards.
    ''' </summary>
    Private Sub DataGridViewOsvetljenje_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewOsvetljenje.CellEndEdit
        SubCalculateDataGridViewOsvetljenje()
        SubWriteCodeOsvetljenje()
    End Sub


    ''' <summary>
    ''' Copies the selected row's cells into the track bars, labels and combos.
    ''' GridOsvetljenjeSelectedRow must already point at a valid row.
    ''' </summary>
    Sub SubSetDataGridViewOsvetljenje()
        '----------------- Grid and Property Grid Handeling and Functions ---------------------------------
        '------------------------------------------------------------------------------------------------
        TrackBarInstalisanaSnaga.Value = CInt(Val(DataGridViewOsvetljenje.Item("ColInstalisanaSnaga", GridOsvetljenjeSelectedRow).Value))
        TrackBarInstalisanaSnaga.Refresh()
        LabelOsvetljenjeInstalisanaSnaga.Text = CStr(TrackBarInstalisanaSnaga.Value)

        ' The day and night hour bars are loaded the same way, each followed by its label.
        TrackBarOsvetljenjeCasovaDanju.Value = CInt(Val(DataGridViewOsvetljenje.Item("ColCasovaDanjuGodisnje", GridOsvetljenjeSelectedRow).Value))
        TrackBarOsvetljenjeCasovaDanju.Refresh()
        LabelOsvetljenjeCasovaDanju.Text = CStr(TrackBarOsvetljenjeCasovaDanju.Value)

        TrackBarOsvetljenjeCasovaNocu.Value = CInt(Val(DataGridViewOsvetljenje.Item("ColCasovaNocuGodisnje", GridOsvetljenjeSelectedRow).Value))
        TrackBarOsvetljenjeCasovaNocu.Refresh()
        LabelOsvetljenjeCasovaNocu.Text = CStr(TrackBarOsvetljenjeCasovaNocu.Value)

        ' The Fd bar works in tenths, so a factor of 0.9 becomes bar value 9 and is shown again as
        ' 0.9 in the label.
        If Val(DataGridViewOsvetljenje.Item("ColFaktorDnevnogSvetla", GridOsvetljenjeSelectedRow).Value) >= 0.7 Then
            TrackBarOsvetljenjeFd.Value = CInt(Val(DataGridViewOsvetljenje.Item("ColFaktorDnevnogSvetla", GridOsvetljenjeSelectedRow).Value) * 10)
            TrackBarOsvetljenjeFd.Refresh()
            LabelOsvetljenjeFd.Text = CStr(TrackBarOsvetljenjeFd.Value / 10)
        Else
            ' Below 0.7 the bar keeps its old position and only the label is cleared.
            LabelOsvetljenjeFd.Text = ""
        End If

        Dim Osvetljenje As Integer
        ' ColCase holds the 1-based use case, so 1 is taken away to get the combo index. A case of
        ' 0 gives index -1, which clears the combo's selection.
        Osvetljenje = CInt(Val(DataGridViewOsvetljenje.Item("ColCase", GridOsvetljenjeSelectedRow).Value))
        ' Changing SelectedIndex fires ComboBoxOsvetljenjeNamena_SelectedIndexChanged. That
        ' handler recomputes the allowed power and hours from this case, while the Fd combo still
        ' shows the previous row's value.
        ComboBoxOsvetljenjeNamena.SelectedIndex = Osvetljenje - 1

        Dim i As Integer
        ' The Fd combo is set last, with the same 1-based to 0-based shift as the use combo.
        i = CInt(Val(DataGridViewOsvetljenje.Item("ColFdCase", GridOsvetljenjeSelectedRow).Value))
        ComboBoxOsvetljenjeFd.SelectedIndex = i - 1
    End Sub

    ''' <summary>
    ''' Serializes the heating grid and stores the text both in CodeGrejanje and in the shared data
    ''' matrix.
    ''' </summary>
    Sub SubWriteCodeGrejanje()
        ' SubWriteGridCode leaves its output in ModuleFunkcije.MyGridCode, so it must run before
        ' that field is read on the next line.
        ModuleFunkcije.SubWriteGridCode(DataGridViewGrejanje)
        CodeGrejanje = ModuleFunkcije.MyGridCode
        ' Cell (7, 3) of Rezerva1StringMatrix holds the heating grid code. Other code reading that
        ' cell sees the grid as it was at this call.
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(7, 3) = CodeGrejanje
    End Sub

End Class

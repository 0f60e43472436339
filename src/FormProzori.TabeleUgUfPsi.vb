' Fills five grids on the window with fixed two-value reference rows, plus a third value where the
' fourth grid column is used. The Uf and Ug grids get a text label per row, built at call time
' from localized strings chosen by FormIntro.Jezik. Each grid block sets RowCount first and then
' writes cells row by row with a counter K, so each grid's row count must match the number of rows
' written below it.
Imports EvdaRen.JezikNamespace

Partial Public Class FormProzori
    Inherits System.Windows.Forms.Form

    Public Sub SubPsiLoad()
        With DataGridViewPsi
            ' Rows must exist before Item(col, K) is written, or indexing past the last row
            ' throws. Setting a fixed count means a repeated call keeps three rows and overwrites
            ' their cells rather than appending.
            .RowCount = 3
            ' K is the current row. It is advanced before each new row, so after the last row K
            ' equals RowCount - 1 (here 2).
            Dim K As Integer = 0

            ' Only columns 1 and 2 are written. Column 0 of this grid is never set here and keeps
            ' whatever it already held.
            .Item(1, K).Value = 0.04
            .Item(2, K).Value = 0.06
            K += 1
            .Item(1, K).Value = 0.06
            .Item(2, K).Value = 0.08
            K += 1
            .Item(1, K).Value = 0
            .Item(2, K).Value = 0.02
        End With

        With DataGridViewUfDrvo
            ' Five rows, one for each block below, with K running from 0 to 4.
            .RowCount = 5
            Dim K As Integer = 0

            ' Column 0 holds a plain Integer here, while columns 1 and 2 hold Double literals.
            ' Code reading these cells as Object sees those types.
            .Item(0, K).Value = 30
            .Item(1, K).Value = 2.3
            .Item(2, K).Value = 2.7


            K += 1
            .Item(0, K).Value = 50
            .Item(1, K).Value = 2.0
            .Item(2, K).Value = 2.4

            K += 1
            .Item(0, K).Value = 70
            .Item(1, K).Value = 1.8
            .Item(2, K).Value = 2.0

            K += 1
            .Item(0, K).Value = 90
            .Item(1, K).Value = 1.6
            .Item(2, K).Value = 1.8

            K += 1
            .Item(0, K).Value = 110
            .Item(1, K).Value = 1.4
            .Item(2, K).Value = 1.6
        End With

        With DataGridViewUfPVC
            ' Four rows, one for each labelled block below.
            .RowCount = 4
            Dim K As Integer = 0

            ' The label is a count prefix plus the localized word for the current language.
            ' Calling SubPsiLoad again after FormIntro.Jezik changes rewrites these labels in the
            ' new language.
            .Item(0, K).Value = "2-" & Komorni(FormIntro.Jezik)
            .Item(1, K).Value = 2.2
            .Item(2, K).Value = 2.2

            K += 1
            .Item(0, K).Value = "3-" & Komorni(FormIntro.Jezik)
            .Item(1, K).Value = 1.7
            .Item(2, K).Value = 1.8

            K += 1
            .Item(0, K).Value = "5-" & Komorni(FormIntro.Jezik)
            .Item(1, K).Value = 1.3
            .Item(2, K).Value = 1.5

            K += 1
            .Item(0, K).Value = "6-" & Komorni(FormIntro.Jezik)
            .Item(1, K).Value = 1.2
            .Item(2, K).Value = 1.3
        End With

        With DataGridViewUfMetalni
            ' Five rows, one for each localized frame label below.
            .RowCount = 5
            Dim K As Integer = 0

            ' Each label comes from its own function of FormIntro.Jezik, so the text follows the
            ' language active when this runs.
            .Item(0, K).Value = CelicniOkviriSaTermoPrekidom(FormIntro.Jezik)
            .Item(1, K).Value = 4
            .Item(2, K).Value = 4

            K += 1
            .Item(0, K).Value = CelicniOkviriBezTermoPrekida(FormIntro.Jezik)
            .Item(1, K).Value = 6
            .Item(2, K).Value = 6

            K += 1
            .Item(0, K).Value = AluminijumskiOkviriSaTermoPrekidom(FormIntro.Jezik)
            .Item(1, K).Value = 2.8
            .Item(2, K).Value = 3.5

            K += 1
            .Item(0, K).Value = AluminijumskiOkviriSaPoboljsanimTermoPrekidom(FormIntro.Jezik)
            .Item(1, K).Value = 1.4
            .Item(2, K).Value = 1.5

            K += 1
            .Item(0, K).Value = AluminijumskiSpecijalniOkviriZaPasivneKuce(FormIntro.Jezik)
            .Item(1, K).Value = 0.7
            .Item(2, K).Value = 0.8
        End With

        With DataGridViewUg
            ' Fourteen rows, with K ending at 13. Adding a glazing row here needs both a new block
            ' and a larger count.
            .RowCount = 14
            Dim K As Integer = 0

            ' Labels combine localized words with fixed size text. For example, row 1 becomes the
            ' localized double-glass word, the localized clear word and ", 6-8-6 mm".
            .Item(0, K).Value = JednostrukoStaklo(FormIntro.Jezik) & ", 6mm"
            .Item(1, K).Value = 5.8
            .Item(2, K).Value = 0.83
            ' Column 3 is written as an empty string in rows 0 to 11. This clears any value left
            ' in that cell by an earlier call, since rows are reused rather than recreated.
            .Item(3, K).Value = ""

            K += 1
            .Item(0, K).Value = DvostrukoStaklo(FormIntro.Jezik) & ", " & Prozirno(FormIntro.Jezik) & ", 6-8-6 mm"
            .Item(1, K).Value = 3.2
            .Item(2, K).Value = 0.81
            .Item(3, K).Value = ""

            K += 1
            .Item(0, K).Value = DvostrukoStaklo(FormIntro.Jezik) & ", " & Prozirno(FormIntro.Jezik) & ", 4-12-4 mm"
            .Item(1, K).Value = 3.0
            .Item(2, K).Value = 0.71
            .Item(3, K).Value = ""

            K += 1
            .Item(0, K).Value = DvostrukoStaklo(FormIntro.Jezik) & ", " & Prozirno(FormIntro.Jezik) & ", 6-16-6 mm"
            .Item(1, K).Value = 2.7
            .Item(2, K).Value = 0.72
            .Item(3, K).Value = ""

            K += 1
            .Item(0, K).Value = TrostrukoStaklo(FormIntro.Jezik) & ", " & Prozirno(FormIntro.Jezik) & ", 6-12-6-12-6 mm"
            .Item(1, K).Value = 1.9
            .Item(2, K).Value = 0.63
            .Item(3, K).Value = ""

            K += 1
            .Item(0, K).Value = DvostrukoStaklo(FormIntro.Jezik) & ", " & Niskoemisiono(FormIntro.Jezik) & ", 4-12-4 mm, " & Vazduh(FormIntro.Jezik)
            .Item(1, K).Value = 1.6
            .Item(2, K).Value = 0.63
            .Item(3, K).Value = ""

            K += 1
            .Item(0, K).Value = DvostrukoStaklo(FormIntro.Jezik) & ", " & Niskoemisiono(FormIntro.Jezik) & ", 4-16-4 mm, " & Vazduh(FormIntro.Jezik)
            .Item(1, K).Value = 1.5
            .Item(2, K).Value = 0.61
            .Item(3, K).Value = ""

            K += 1
            ' From this row on, the fill gas is written as a literal symbol (Ar, Kr, Xe) rather
            ' than a localized word, so it is not translated.
            .Item(0, K).Value = DvostrukoStaklo(FormIntro.Jezik) & ", " & Niskoemisiono(FormIntro.Jezik) & ", 4-15-4 mm, Ar"
            .Item(1, K).Value = 1.3
            .Item(2, K).Value = 0.61
            .Item(3, K).Value = ""

            K += 1
            .Item(0, K).Value = DvostrukoStaklo(FormIntro.Jezik) & ", " & Niskoemisiono(FormIntro.Jezik) & ", 4-12-4 mm, Kr"
            .Item(1, K).Value = 1.1
            .Item(2, K).Value = 0.62
            .Item(3, K).Value = ""

            K += 1
            .Item(0, K).Value = DvostrukoStaklo(FormIntro.Jezik) & ", " & Niskoemisiono(FormIntro.Jezik) & ", 4-12-4 mm, Xe"
            .Item(1, K).Value = 0.9
            .Item(2, K).Value = 0.62
            .Item(3, K).Value = ""

            K += 1
            .Item(0, K).Value = TrostrukoStaklo(FormIntro.Jezik) & ", " & Niskoemisiono(FormIntro.Jezik) & ", 4-8-4-8-4 mm, Kr"
            .Item(1, K).Value = 0.7
            .Item(2, K).Value = 0.48
            .Item(3, K).Value = ""

            K += 1
            .Item(0, K).Value = TrostrukoStaklo(FormIntro.Jezik) & ", " & Niskoemisiono(FormIntro.Jezik) & ", 4-8-4-8-4 mm, Xe"
            .Item(1, K).Value = 0.5
            .Item(2, K).Value = 0.48
            .Item(3, K).Value = ""

            K += 1
            ' Only the last two rows carry a number in column 3. In these rows column 2 (0.25 and
            ' 0.27) is well below the values in the earlier rows.
            .Item(0, K).Value = DvostrukoStaklo(FormIntro.Jezik) & ", " & Reflektujuce(FormIntro.Jezik) & ", 4-15-4 mm, Ar"
            .Item(1, K).Value = 1.3
            .Item(2, K).Value = 0.25
            .Item(3, K).Value = 0.48

            K += 1
            .Item(0, K).Value = DvostrukoStaklo(FormIntro.Jezik) & ", " & Reflektujuce(FormIntro.Jezik) & ", 4-12-4 mm, Ar"
            .Item(1, K).Value = 1.4
            .Item(2, K).Value = 0.27
            .Item(3, K).Value = 0.44
        End With

    End Sub


End Class

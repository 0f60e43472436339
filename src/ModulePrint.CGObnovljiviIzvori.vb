' Prints one section of a report page: a numbered title, a two-row header, labels for six rows,
' the values of a data grid on `FormInputCG`, and a short description text, with an optional gray
' table grid behind them. Every vertical position is `Ystart + f * sumakWm2K`, so `sumakWm2K` acts
' as a running row cursor in units of `f`. The labels and grid lines are placed to line up with
' that cursor as it moves, so changing any step shifts everything drawn after it. Each label comes
' from a `ModuleJezik` function called with `FormIntro.Jezik`.
Imports System.Drawing.Printing
Partial Module ModulePrint

#Region "SubDrawCGoieZaZonu"

    Public Sub SubDrawCGoieZaZonu(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, _
         ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal f As Integer)
        On Error GoTo ErrorSubDrawCGoieZaZonu
        '************************************************************************************************
        Dim ObjCG As Object
        Dim i As Integer
        Dim j As Integer
        Dim Jezik As String = ""

        Dim rowcount As Integer
        Dim columncount As Integer
        Dim sumakWm2K As Decimal = 0
        Dim razmak As Integer = 0
        Dim ss As String()
        Dim xx As String()
        Dim broj As Integer
        ' Column X positions. Grid column i is drawn at `pozicija(i + 1)`. Lines sit at
        ' `pozicija(1) - 8` and `pozicija(8) + 8`, which frame columns 100 through 790.
        Dim pozicija(10) As Integer
        Dim fontRegular As Drawing.Font = Nothing
        Dim fontBold As Drawing.Font = Nothing
        '************************************************************************************************
        pozicija(0) = 10
        pozicija(1) = 100
        pozicija(2) = 200
        pozicija(3) = 300
        pozicija(4) = 400
        pozicija(5) = 500
        pozicija(6) = 600
        pozicija(7) = 700
        pozicija(8) = 790

        ReDim ss(9)
        ReDim xx(9)
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        ObjCG = FormInputCG.DataGridViewOIEcg
        Jezik = ""
        sumakWm2K = 0
        ' While the grid lines are drawn, `broj` moves them 8 units left of each text column.
        ' Later it is reset to 90 and used as the chunk length for the description.
        broj = 8    ' za iscrtavanje, preciznija pozicija
        razmak = 8  ' pomocni razmak za iscrtavanje linija
        ''''''''''''''''''''''''''''''''''''''''''''' crtanje pomocnih linija ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Dim g As System.Drawing.Graphics = e.Graphics
        ' Header labels alternate between cursor 2 and 1.55 (2 - 0.45). This staggers neighbouring
        ' columns so their texts can overlap horizontally without colliding.
        Dim oXwm2K As Decimal = 0.45D ' oduzimanje razmaka jedne pozicije za XW-m2K

        If FormPrint.DrawGridCGboolean = True Then ' potvrdjivanje da se nastavi sa isrtavanje sa dozvole u FormPrint

            ' Horizontal lines fall at cursor 0, 2, …, 14 and at 18, each raised by `razmak`.
            ' There is none at 16, so rows 14–18 form one tall cell that holds the description.
            For i = 0 To 14 Step 2 ' pomocne linije za 10. element
                g.DrawLine(Pens.Gray, pozicija(1) - broj, Ystart + (f * i) - razmak, pozicija(8) + broj, Ystart + (f * i) - razmak)
            Next
            rowcount = 18

            g.DrawLine(Pens.Gray, pozicija(1) - broj, Ystart + (f * rowcount) - razmak, pozicija(8) + broj, Ystart + (f * rowcount) - razmak)

            ' okomita prva linija
            g.DrawLine(Pens.Gray, pozicija(1) - broj, Ystart + (f * 0) - razmak, pozicija(1) - broj, Ystart + (f * rowcount) - razmak)
            ' zadnja okomita linija
            g.DrawLine(Pens.Gray, pozicija(8) + broj, Ystart + (f * 0) - razmak, pozicija(8) + broj, Ystart + (f * rowcount) - razmak)

            ' The line at `pozicija(2)` runs from row 2 down to row 18. The lines at `pozicija(3)`
            ' to `pozicija(7)` stop at row 14, so the description row is only split once, after
            ' the label column.
            For i = 2 To 7 Step 1 ' ostale okomite
                If i = 2 Then  'crtanje linije subrojeve ispead broja XW-m2K

                    g.DrawLine(Pens.Gray, pozicija(i) - broj, Ystart + (f * 2) - razmak, pozicija(i) - broj, Ystart + (f * rowcount) - razmak)

                Else  'crtanje linije subrojeve unutar Ocene Izolacije

                    g.DrawLine(Pens.Gray, pozicija(i) - broj, Ystart + (f * 2) - razmak, pozicija(i) - broj, Ystart + (f * (rowcount - 4)) - razmak)


                End If
            Next
        End If

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        SubFontCG(FormPrint.PrintStyle, CurrentFont)   '  promenljivost tipa Slova
        ' Both fonts are disposed at the end of the method and in the error handler, so every exit
        ' path releases them.
        fontRegular = New Drawing.Font(CurrentFont, CurrentFontSize1, FontStyle.Regular)
        fontBold = New Drawing.Font(CurrentFont, CurrentFontSize1, FontStyle.Bold)

        Jezik = JezikNamespace.ModuleJezik.ObnovljiviIzvoriEnergije(FormIntro.Jezik)

        e.Graphics.DrawString(("1.3  " & Jezik), fontBold, Brushes.Black, Xstart, (Ystart + (f * sumakWm2K)))
        sumakWm2K = sumakWm2K + 2

        '**************************Header*****************************************************+*

        Jezik = JezikNamespace.ModuleJezik.Grijanje(FormIntro.Jezik)
        e.Graphics.DrawString(Jezik, fontRegular, Brushes.Black, pozicija(2), (Ystart + (f * sumakWm2K)))
        sumakWm2K = sumakWm2K - oXwm2K
        Jezik = JezikNamespace.ModuleJezik.Ventilacija(FormIntro.Jezik)
        e.Graphics.DrawString(Jezik, fontRegular, Brushes.Black, pozicija(3), (Ystart + (f * sumakWm2K)))
        sumakWm2K = sumakWm2K + oXwm2K

        Jezik = JezikNamespace.ModuleJezik.Hladjenje(FormIntro.Jezik)
        e.Graphics.DrawString(Jezik, fontRegular, Brushes.Black, pozicija(4), (Ystart + (f * sumakWm2K)))
        sumakWm2K = sumakWm2K - oXwm2K
        Jezik = JezikNamespace.ModuleJezik.Ventilacija(FormIntro.Jezik)
        e.Graphics.DrawString(Jezik, fontRegular, Brushes.Black, pozicija(5), (Ystart + (f * sumakWm2K)))
        sumakWm2K = sumakWm2K + oXwm2K

        Jezik = JezikNamespace.ModuleJezik.STV(FormIntro.Jezik)
        e.Graphics.DrawString(Jezik, fontRegular, Brushes.Black, pozicija(6), (Ystart + (f * sumakWm2K)))
        sumakWm2K = sumakWm2K - oXwm2K
        Jezik = JezikNamespace.ModuleJezik.Elektricna(FormIntro.Jezik)
        e.Graphics.DrawString(Jezik, fontRegular, Brushes.Black, pozicija(7), (Ystart + (f * sumakWm2K)))
        ' After the staggered row the cursor is 1.55 + 1 = 2.55. The second header row shares that
        ' Y and sits under the odd columns.
        sumakWm2K = sumakWm2K + 1

        '************************************************

        Jezik = JezikNamespace.ModuleJezik.Grijanje(FormIntro.Jezik)
        e.Graphics.DrawString(Jezik, fontRegular, Brushes.Black, pozicija(3), (Ystart + (f * sumakWm2K)))

        Jezik = JezikNamespace.ModuleJezik.Hladjenje(FormIntro.Jezik)
        e.Graphics.DrawString(Jezik, fontRegular, Brushes.Black, pozicija(5), (Ystart + (f * sumakWm2K)))

        Jezik = JezikNamespace.ModuleJezik.energija(FormIntro.Jezik)
        e.Graphics.DrawString(Jezik, fontRegular, Brushes.Black, pozicija(7), (Ystart + (f * sumakWm2K)))

        '************************************
        sumakWm2K = sumakWm2K + 2 - oXwm2K
        Jezik = JezikNamespace.ModuleJezik.SolarnaTermalna(FormIntro.Jezik)
        e.Graphics.DrawString(Jezik, fontRegular, Brushes.Black, pozicija(1), (Ystart + (f * sumakWm2K)))

        sumakWm2K = sumakWm2K + 2

        Jezik = JezikNamespace.ModuleJezik.Biomasa(FormIntro.Jezik)
        e.Graphics.DrawString(Jezik, fontRegular, Brushes.Black, pozicija(1), (Ystart + (f * sumakWm2K)))

        sumakWm2K = sumakWm2K + 2
        Jezik = JezikNamespace.ModuleJezik.Geotermalna(FormIntro.Jezik)
        e.Graphics.DrawString(Jezik, fontRegular, Brushes.Black, pozicija(1), (Ystart + (f * sumakWm2K)))

        sumakWm2K = sumakWm2K + 2
        Jezik = JezikNamespace.ModuleJezik.Vjetar(FormIntro.Jezik)
        e.Graphics.DrawString(Jezik, fontRegular, Brushes.Black, pozicija(1), (Ystart + (f * sumakWm2K)))

        sumakWm2K = sumakWm2K + 1.5
        Jezik = JezikNamespace.ModuleJezik.Fotonaponski(FormIntro.Jezik)
        e.Graphics.DrawString(Jezik, fontRegular, Brushes.Black, pozicija(1), (Ystart + (f * sumakWm2K)))

        sumakWm2K = sumakWm2K + 1
        Jezik = JezikNamespace.ModuleJezik.Sistemi(FormIntro.Jezik)
        e.Graphics.DrawString(Jezik, fontRegular, Brushes.Black, pozicija(1), (Ystart + (f * sumakWm2K)))

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        columncount = 16
        broj = 90     ' iscrtavanje preciznija pozicija
        ' 12.6 - 9 = 3.6. Values are drawn at cursor + 0.4, so the first grid row lands on 4.0,
        ' next to the first row label.
        sumakWm2K = sumakWm2K - 9

        ' Grid column 0 is never drawn. Column 1 prints at `pozicija(2)`, and each grid row
        ' advances the cursor by 2 (4.0, 6.0, 8.0, …).
        For j = 0 To ObjCG.rowcount - 1 Step 1
            For i = 1 To ObjCG.ColumnCount - 1 Step 1

                ss(i) = ObjCG.Item(i, j).Value
                If Len(ss(i)) <= columncount Then
                    e.Graphics.DrawString(ss(i), fontBold, Brushes.Black, pozicija(i + 1), (Ystart + (f * (sumakWm2K + 0.4))))
                End If

                If Len(ss(i)) > columncount And Len(ss(i)) <= (columncount * 2) Then


                    ' `Mid` is 1-based. A 20-character cell gives "chars 1–16" at the row cursor
                    ' and "chars 17–20" at cursor + 0.9. Neither line gets the +0.4 offset.
                    xx(1) = Microsoft.VisualBasic.Mid(ss(i), 1, columncount)
                    xx(2) = Microsoft.VisualBasic.Mid(ss(i), columncount + 1, columncount)


                    e.Graphics.DrawString(xx(1), fontBold, Brushes.Black, pozicija(i + 1), (Ystart + (f * sumakWm2K)))

                    sumakWm2K = sumakWm2K + 0.9
                    e.Graphics.DrawString(xx(2), fontBold, Brushes.Black, pozicija(i + 1), (Ystart + (f * sumakWm2K)))
                    ' The cursor is restored, so later columns in the same grid row start from the
                    ' same baseline.
                    sumakWm2K = sumakWm2K - 0.9

                End If

            Next
            sumakWm2K = sumakWm2K + 2
        Next
        ' With five grid rows the cursor is 3.6 + 5 × 2 + 0.5 = 14.1, just under the horizontal
        ' line at 14. The comment label and the description start there.
        sumakWm2K = sumakWm2K + 0.5
        Jezik = JezikNamespace.ModuleJezik.KratakKomentar(FormIntro.Jezik)
        e.Graphics.DrawString(Jezik, fontRegular, Brushes.Black, pozicija(1), (Ystart + (f * sumakWm2K)))

        ' The description is printed in 90-character chunks. Each chunk advances the cursor by one
        ' line. For example, 150 characters give a 90-character line followed by a 60-character
        ' line.
        Jezik = FormInputCG.OIEcgOpis

        ' A description of up to 90 characters goes on a single line and does not move the cursor.
        ' Text longer than 360 characters matches no branch and is not printed.
        If Len(Jezik) <= broj Then
            e.Graphics.DrawString(Jezik, fontBold, Brushes.Black, pozicija(2), (Ystart + (f * sumakWm2K)))

        End If
        If Len(Jezik) > broj And Len(Jezik) <= (broj * 2) Then
            ss(1) = Microsoft.VisualBasic.Mid(Jezik, 1, broj)
            ss(2) = Microsoft.VisualBasic.Mid(Jezik, broj + 1, Len(Jezik) - broj)

            For i = 1 To 2
                e.Graphics.DrawString(ss(i), fontBold, Brushes.Black, pozicija(2), (Ystart + (f * sumakWm2K)))
                sumakWm2K = sumakWm2K + 1
            Next
        End If

        If Len(Jezik) > (broj * 2) And Len(Jezik) <= (broj * 3) Then
            ss(1) = Microsoft.VisualBasic.Mid(Jezik, 1, broj)
            ss(2) = Microsoft.VisualBasic.Mid(Jezik, broj + 1, broj)
            ss(3) = Microsoft.VisualBasic.Mid(Jezik, (broj * 2) + 1, Len(Jezik) - broj)

            For i = 1 To 3
                e.Graphics.DrawString(ss(i), fontBold, Brushes.Black, pozicija(2), (Ystart + (f * sumakWm2K)))
                sumakWm2K = sumakWm2K + 1
            Next
        End If
        If Len(Jezik) > (broj * 3) And Len(Jezik) <= (broj * 4) Then
            ss(1) = Microsoft.VisualBasic.Mid(Jezik, 1, broj)
            ss(2) = Microsoft.VisualBasic.Mid(Jezik, broj + 1, broj)
            ss(3) = Microsoft.VisualBasic.Mid(Jezik, (broj * 2) + 1, broj)
            ss(4) = Microsoft.VisualBasic.Mid(Jezik, (broj * 3) + 1, Len(Jezik) - broj)
            For i = 1 To 4
                e.Graphics.DrawString(ss(i), fontBold, Brushes.Black, pozicija(2), (Ystart + (f * sumakWm2K)))
                sumakWm2K = sumakWm2K + 1
            Next
        End If

        fontRegular.Dispose()
        fontBold.Dispose()
        Exit Sub

' Any runtime error jumps here. The error number is shown in a message box, and whichever fonts
' were already created are released before the method returns.
ErrorSubDrawCGoieZaZonu:
        MsgBox("ErrorSubDrawCGoieZaZonu  " & Err.Number)
        If fontRegular IsNot Nothing Then fontRegular.Dispose()
        If fontBold IsNot Nothing Then fontBold.Dispose()

    End Sub

#End Region


End Module

' Prints the internal heat gains section of a report page onto the page graphics: a heading, a
' ten-row table copied from the FormE5 internal gains grid, and two summary paragraphs for heat
' from occupants and from electrical appliances, each followed by a bold total. Each line's
' vertical position is Ystart plus a row counter times the line height f. Fixed x columns in Xstav
' place the name, value and unit. FormPrint.PrintStyle picks between two layouts that differ in
' heading, font size and where the totals sit.
Option Strict Off
Option Explicit On
Partial Module ModulePrint

    ''' <summary>
    ''' Xstart and Ystart are the heading's top-left corner, and f is the row height; every later
    ''' line is drawn at Ystart + f * row.
    ''' </summary>
    Public Sub SubDrawInterni(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal f As Integer)
        ' Any runtime error, such as a grid cell with no value, jumps to the handler at the end.
        On Error GoTo GreskaU
        SubFont()
        Dim BrojFonta As Integer = 10
        Dim i, j As Integer
        Dim Enter() As String, Str1, R1 As String
        Dim Enter1 As String = vbCr
        Dim Str2 As String
        Dim BrojReda As Integer
        Dim Xstav(5) As Integer, broj As Integer
        Dim FontR As Font = Nothing, FontB As Font = Nothing
        ' Column x positions are 100 for the name, 640 for the value and 710 for the unit;
        ' Xstav(3), set below, places the bold totals.
        Xstav(0) = 100
        Xstav(1) = Xstav(0) + 540
        Xstav(2) = Xstav(1) + 70
        R1 = ""
        Str1 = ""
        ' Style 0 uses the uppercase heading at 10 pt and totals at x 650. Other styles use 11 pt,
        ' totals at x 570 and a heading that can carry a chapter number.
        If FormPrint.PrintStyle = 0 Then
            Xstav(3) = Xstav(0) + 550
            BrojFonta = 10
            R1 = JezikNamespace.InterniDobiciVELIKAslova(FormIntro.Jezik)
        Else
            Xstav(3) = Xstav(0) + 470
            BrojFonta = 11
            If FormPrint.PrintChapterNumberBoolean = True Then
                ' Poglavlje is counted from zero here, so a value of 2 prints the prefix 3.2.4.
                Str1 = (FormPrint.Poglavlje + 1) & ".2.4   "
            Else
                Str1 = ""
            End If
            R1 = Str1 & JezikNamespace.InterniDobici(FormIntro.Jezik)
        End If
        FontR = New Font(CurrentFont, BrojFonta, FontStyle.Regular)
        FontB = New Font(CurrentFont, BrojFonta, FontStyle.Bold)
        e.Graphics.DrawString(R1, FontB, Brushes.Black, Xstart, Ystart)

        ' The column headings go one row below the title in style 0 and two rows below in other
        ' styles.
        If FormPrint.PrintStyle = 0 Then
            broj += 1
        Else
            broj += 2
        End If
        BrojReda = 200
        '//////////////////////
        R1 = JezikNamespace.Naziv(FormIntro.Jezik)
        e.Graphics.DrawString(R1, FontR, Brushes.Black, Xstav(0), Ystart + f * broj)
        R1 = JezikNamespace.Vrednost(FormIntro.Jezik)
        e.Graphics.DrawString(R1, FontR, Brushes.Black, Xstav(1), Ystart + f * broj)
        R1 = JezikNamespace.Jedinica(FormIntro.Jezik)
        e.Graphics.DrawString(R1, FontR, Brushes.Black, Xstav(2), Ystart + f * broj)
        '//////////////////////////
        broj += 1
        ' Draws grid rows 0 to 9 in three passes, one for each printed column.
        For j = 0 To 2
            For i = 0 To 9
                ' The third pass reads grid column 4 but must draw at Xstav(2). So j becomes 4 for
                ' the read and goes back to 2 before drawing, which also lets the For loop end
                ' normally.
                If j = 2 Then j = 4
                If j = 1 Then
                    ' For the value column, a True checkbox in grid column 3 selects column 2;
                    ' otherwise column 1 is printed.
                    If FormE5.DataGridViewInterniDobici(3, i).Value = True Then
                        R1 = FormE5.DataGridViewInterniDobici(j + 1, i).Value.ToString
                    Else
                        R1 = FormE5.DataGridViewInterniDobici(j, i).Value.ToString
                    End If
                Else
                    R1 = FormE5.DataGridViewInterniDobici(j, i).Value.ToString
                End If
                If j = 4 Then j = 2
                e.Graphics.DrawString(R1, FontR, Brushes.Black, Xstav(j), Ystart + f * (broj + i))
            Next i
        Next j


        '//////////////////////////
        ReDim Enter(5)
        Enter(1) = JezikNamespace.OdavanjeToploteLjudiOd(FormIntro.Jezik)
        Enter(2) = " W/m², " & JezikNamespace.NaPovrsiniOd(FormIntro.Jezik)
        Enter(3) = JezikNamespace.UzPrisutnostTokomDanaOd(FormIntro.Jezik)
        Enter(4) = JezikNamespace.Sati(FormIntro.Jezik) & ", "
        ' The table filled rows broj to broj+9, so adding 11 leaves one blank row. In style 0 the
        ' table starts at row 2, so this line lands on row 13.
        broj += 11
        Str2 = Enter(1) & Format(FormE5.DobiciOdLjudiReferentno, "0.00") & Enter(2) _
                      & MDIParent1.PodaciAll.PodaciE3.AgrejanoKorisno & "m² "
        Str2 = Str2 & Enter(3) & FormE5.PrisutnostReferentno & Enter(4)
        e.Graphics.DrawString(Str2 & Enter1, FontR, Brushes.Black, Xstav(0), Ystart + f * broj)
        broj += 1
        Enter(1) = JezikNamespace.ZaBrojDanaGrejanja(FormIntro.Jezik) & " " & "HD" & " ="
        Enter(2) = JezikNamespace.RezultujeEnergijom(FormIntro.Jezik) & " " & "Qp" & " ="
        Enter(3) = ""
        Enter(4) = ""

        Str2 = Enter(1) & MDIParent1.PodaciAll.PodaciL1.BrojDanaGrejanja _
                        & Enter(2) & Format(FormE5.EnergijaOdLjudskihDobitaka, "0.0") & " " & "kWh"
        e.Graphics.DrawString(Str2 & Enter1, FontR, Brushes.Black, Xstav(0), Ystart + f * broj)

        ' In style 0 the bold Qp total sits at the right of the energy sentence's row; other
        ' styles give it its own row. The total shows two decimals where the sentence shows one.
        If FormPrint.PrintStyle > 0 Then broj += 1
        e.Graphics.DrawString("Qp = " & Format(FormE5.EnergijaOdLjudskihDobitaka, "0.00") & " " & "kWh" & Enter1, FontB, Brushes.Black, Xstav(3), Ystart + f * broj)
        '///////////////////////////
        broj += 2
        Enter(1) = JezikNamespace.OdavanjeToploteElektrUredjajaOd(FormIntro.Jezik)
        Enter(2) = " " & "kWh/m²" & ", " & JezikNamespace.NaGodisnjemNivou(FormIntro.Jezik) & ", " & JezikNamespace.NaPovrsiniOd(FormIntro.Jezik)
        Enter(3) = ""
        Enter(4) = ""
        Str2 = Enter(1) & FormE5.DobiciOdElEnegrijePoJediniciPovrsineReferentno _
                        & Enter(2) & MDIParent1.PodaciAll.PodaciE3.AgrejanoKorisno & "m² "
        e.Graphics.DrawString(Str2 & Enter1, FontR, Brushes.Black, Xstav(0), Ystart + f * broj)
        broj += 1
        Enter(1) = JezikNamespace.ZaBrojDanaGrejanja(FormIntro.Jezik) & " " & "HD" & " = "
        Enter(2) = JezikNamespace.RezultujeEnergijom(FormIntro.Jezik) & " " & "Q" & "." & "el" & " ="
        Enter(3) = ""
        Enter(4) = ""
        Str2 = Enter(1) & MDIParent1.PodaciAll.PodaciL1.BrojDanaGrejanja _
                        & Enter(2) & Format(FormE5.EnergijaOdElektricnihUredjaja, "0.0") & " " & "kWh"
        e.Graphics.DrawString(Str2 & Enter1, FontR, Brushes.Black, Xstav(0), Ystart + f * broj)
        ' The Qel total follows the same row rule as Qp.
        If FormPrint.PrintStyle > 0 Then broj += 1
        e.Graphics.DrawString("Qel = " & Format(FormE5.EnergijaOdElektricnihUredjaja, "0.00") & " " & "kWh" & Enter1, FontB, Brushes.Black, Xstav(3), Ystart + f * broj)

        ' The fonts are created on each call, so both the normal exit and the error exit dispose
        ' of them.
        FontR.Dispose()
        FontB.Dispose()
        Exit Sub
GreskaU:
        ' Shows only the error number, then disposes of whichever fonts were created before the
        ' failure.
        MsgBox("ErrorSubDrawInterni   " & Err.Number)
        If FontR IsNot Nothing Then FontR.Dispose()
        If FontB IsNot Nothing Then FontB.Dispose()

    End Sub
End Module

' Connects the form's check boxes, combo boxes and buttons to the shared calculation data under
' MDIParent1.PodaciAll.PodaciE3, and draws horizontal bar graphs of results. Each selection
' handler first writes the new choice into that shared data and then calls the E3 routines
' followed by SubCalcEnergijaAll, so the write has to come before the recalculation. The solar
' check box handlers skip the recalculation while OnLoadBoolean is set, so stored values can be
' restored without recomputing after each one. The paint routines read result values such as
' HtPrim, QhNd or QwFin and scale each bar against a reference value so the reference bar fills
' the picture box. Option Strict Off lets the combo handlers read sender.text and set
' sender.backcolor through late binding.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class FormE5
    Inherits System.Windows.Forms.Form
#Region "Transmisija"


    ''' <summary>
    ''' The flag is stored even during loading, but SubSolarniDobitak and SubCalcEnergijaAll run
    ''' only once OnLoadBoolean is False, in that order, the same order the other solar check boxes
    ''' use.
    ''' </summary>
    Private Sub CheckBoxUseSolarniDobiciIzlog_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CheckBoxUseSolarniDobiciIzlog.CheckedChanged
        MDIParent1.PodaciAll.PodaciE3.UseEnergijaOdSolarnihDobitakaIzlog = CheckBoxUseSolarniDobiciIzlog.Checked
        If Not OnLoadBoolean Then
            MDIParent1.PodaciAll.PodaciE3.SubSolarniDobitak()
            SubCalcEnergijaAll()
        End If
    End Sub
    ''' <summary>
    ''' Same store-then-recalculate rule as the handler above, writing the transparent-wall flag
    ''' instead.
    ''' </summary>
    Private Sub CheckBoxUseSolarniDobiciZidZavesaTransparentni_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CheckBoxUseSolarniDobiciZidZavesaTransparentni.CheckedChanged
        MDIParent1.PodaciAll.PodaciE3.UseEnergijaOdSolarnihDobitakaZidZavesaTransparentni = CheckBoxUseSolarniDobiciZidZavesaTransparentni.Checked
        If Not OnLoadBoolean Then
            MDIParent1.PodaciAll.PodaciE3.SubSolarniDobitak()
            SubCalcEnergijaAll()
        End If
    End Sub
    Private Sub CheckBoxUseSolarniDobiciZidZavesaNetransparentni_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CheckBoxUseSolarniDobiciZidZavesaNetransparentni.CheckedChanged
        MDIParent1.PodaciAll.PodaciE3.UseEnergijaOdSolarnihDobitakaZidZavesaNetransparentni = CheckBoxUseSolarniDobiciZidZavesaNetransparentni.Checked
        If Not OnLoadBoolean Then
            MDIParent1.PodaciAll.PodaciE3.SubSolarniDobitak()
            SubCalcEnergijaAll()
        End If
    End Sub
    ''' <summary>
    ''' Maps the selected index to a pair of values: index 0 gives an increment of 3 and a
    ''' correction of 15, index 1 gives 7 and 35. Any other index, including -1 when nothing is
    ''' selected, matches no Case and leaves both temporaries at their Integer default of 0, which
    ''' is then written to the shared data. Unlike the check box handlers, this one does not look at
    ''' OnLoadBoolean, so it recalculates whenever the index changes, also while the form is
    ''' loading.
    ''' </summary>
    Private Sub ComboBoxKorekcijaLinijskihGubitakaMK_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboBoxKorekcijaLinijskihGubitakaMK.SelectedIndexChanged
        Dim KorekcijaLinijskihGubitakaTemp As Integer
        Dim PrirastObracunaLinijskihGubitakaTemp As Integer
        Select Case ComboBoxKorekcijaLinijskihGubitakaMK.SelectedIndex

            Case 0
                PrirastObracunaLinijskihGubitakaTemp = 3
                KorekcijaLinijskihGubitakaTemp = 15

            Case 1
                PrirastObracunaLinijskihGubitakaTemp = 7
                KorekcijaLinijskihGubitakaTemp = 35

        End Select

        MDIParent1.PodaciAll.PodaciE3.PrirastObracunaLinijskihGubitaka = PrirastObracunaLinijskihGubitakaTemp
        MDIParent1.PodaciAll.PodaciE3.KorekcijaLinijskihGubitaka = KorekcijaLinijskihGubitakaTemp
        ' Both values are stored before SubAUF2(1) and SubTransmisija run, so those calls and the
        ' final SubCalcEnergijaAll see the new pair.
        MDIParent1.PodaciAll.PodaciE3.SubAUF2(1)
        MDIParent1.PodaciAll.PodaciE3.SubTransmisija()
        SubCalcEnergijaAll()
        ' FormE2's picture box is refreshed only when that form is visible, making it repaint with
        ' the current values; then this form is set back to normal size and brought in front.
        If FormE2.Visible Then FormE2.PictureBox1.Refresh()
        Me.WindowState = FormWindowState.Normal
        Me.BringToFront()
    End Sub

    ''' <summary>
    ''' The index is kept both in the form-level MakUsePublicBuildingsQxMatrix and in cell (1, 23)
    ''' of Rezerva1DecimalMatrix, so a -1 index from an empty selection would be stored as well. The
    ''' energy class data are reloaded and FormL1 reselects its class before the totals are
    ''' recalculated.
    ''' </summary>
    Private Sub ComboBoxMakUsePublicBuildingsQxMatrix_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboBoxMakUsePublicBuildingsQxMatrix.SelectedIndexChanged
        MakUsePublicBuildingsQxMatrix = ComboBoxMakUsePublicBuildingsQxMatrix.SelectedIndex
        MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(1, 23) = MakUsePublicBuildingsQxMatrix
        Call SubLoadEnergetskiRazredData()
        FormL1.SubSelectEnergetskiRazred()
        Call SubCalcEnergijaAll()
    End Sub

    ''' <summary>
    ''' Follows the same store-then-recalculate rule as the other solar check boxes, so during
    ''' loading only the flag changes.
    ''' </summary>
    Private Sub CheckBoxUseSolarniDobiciStaklenik_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles CheckBoxUseSolarniDobiciStaklenik.CheckedChanged
        MDIParent1.PodaciAll.PodaciE3.UseEnergijaOdSolarnihDobitakaStaklenik = CheckBoxUseSolarniDobiciStaklenik.Checked
        If Not OnLoadBoolean Then
            MDIParent1.PodaciAll.PodaciE3.SubSolarniDobitak()
            SubCalcEnergijaAll()
        End If
    End Sub

    ''' <summary>
    ''' FormText is shown first and its text box is then filled with two texts joined by a carriage
    ''' return, Chr(13).
    ''' </summary>
    Private Sub ButtonTransmisioniText_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonTransmisioniText.Click
        FormText.Show()
        FormText.RichTextBox1.Text = TextEnergijaZaNadoknadjivanjeTransmisionihGubitaka & Chr(13) & TextHtPrim
    End Sub


#End Region

#Region "Energetska bilanca zgrade combo box selekcija"


    Private Sub ComboBoxEnergent_SelectedIndexChanged_1(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBoxEnergent.SelectedIndexChanged
        ' The colour is reset on every selection, also for the "-" entry; sender is typed Object,
        ' so backcolor, text and SelectedIndex are resolved by late binding at run time.
        sender.backcolor = boja0 'boja AUF crtanje u brojkama
        If sender.text = "-" Then Exit Sub 'ovo mora biti iza sender.backcolor
        ' Combo indexes start at 0 but the energy source number starts at 1, so index 0 gives
        ' SelEnergent = 1. The number is stored in cell (3, 1), shown in LabelEnergent and passed
        ' to SubSelectEnergent.
        SelEnergent = sender.SelectedIndex + 1
        MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(3, 1) = SelEnergent
        LabelEnergent.Text = SelEnergent
        Call SubSelectEnergent(SelEnergent)
        Me.BringToFront()
    End Sub
    Private Sub ComboBoxEnergentSTV_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxEnergentSTV.SelectedIndexChanged
        ' The "-" entry leaves SelEnergentSTV and cell (3, 2) unchanged; other entries are shifted
        ' to a 1-based number the same way as in ComboBoxEnergent, so index 2 gives 3.
        If sender.text = "-" Then Exit Sub
        SelEnergentSTV = sender.SelectedIndex + 1
        MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(3, 2) = SelEnergentSTV
        Call SubSelectEnergentSTV(SelEnergentSTV)
        Me.BringToFront()
    End Sub

#End Region

#Region "Transmisioni gubici rslt form"

    ' Label font shared by all graph draw routines.
    Private Shared ReadOnly GraphLabelFont As New Font("Arial", 7)

    ''' <summary>
    ''' Draws two groups of bars in PictureBoxTransmisioni. The first three bars share one scale
    ''' based on KoeficijenatTransmisionogGubitkaUkupni and the last two share one based on
    ''' HtPrimMax. Each group is skipped entirely when its reference is zero or negative, which also
    ''' keeps the scale division from dividing by zero.
    ''' </summary>
    Public Sub SubDrawTransmisioniGraph(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim i As Integer
        Dim Yaxis As Integer = 0
        Dim Yoffset As Integer = 45
        Dim Ystep As Integer = 18
        Dim y0 As Integer = 0
        Dim g As System.Drawing.Graphics
        g = e.Graphics()
        Dim X0 As Integer = 10
        Dim Xh As Integer
        Dim Yh As Integer
        Dim Yoffset2 As Integer = 20
        Dim GHeight As Integer = 12
        Dim rLeft As Integer = 10
        Dim rRight As Integer = 50
        Dim Xmax As Integer 'max širina grafa
        ' Leaves rLeft plus rRight, 60 pixels, for the left margin and the percentage text after
        ' each bar; a 360 pixel wide box gives Xmax = 300.
        Xmax = PictureBoxTransmisioni.Width - rLeft - rRight

        Dim percent As String = ""
        Dim EnergyKorisnaGraph As Decimal
        Dim EnergySum As Decimal
        Dim X As Decimal
        Dim Y As Decimal

        ' Create rectangle.
        Dim rect As New Rectangle

        EnergySum = KoeficijenatTransmisionogGubitkaUkupni
        If EnergySum > 0 Then
            ' X is pixels per unit. With Xmax = 300 and EnergySum = 150, X = 2, so a SumaAUF of 60
            ' draws a 120 pixel bar labelled 40.00%.
            X = Xmax / EnergySum

            rect.X = X0
            rect.Y = Yoffset2
            ' The Decimal product is converted implicitly to the Integer Width, so bar lengths are
            ' rounded to whole pixels.
            rect.Width = MDIParent1.PodaciAll.PodaciE3.SumaAUF * X
            rect.Height = GHeight
            g.DrawRectangle(Pens.Black, rect) 'draws rectangle
            Y = MDIParent1.PodaciAll.PodaciE3.SumaAUF * 100 / EnergySum
            percent = Format(Y, "0.00") & "%"
            ' The label starts exactly at the bar's end, so longer bars push their text toward the
            ' right margin.
            g.DrawString(percent, GraphLabelFont, Brushes.Black, rect.X + rect.Width, rect.Y)

            rect.X = X0
            ' Rows are Ystep = 18 pixels apart and GHeight = 12 pixels tall, which leaves a 6
            ' pixel gap; the five rows of this graph start at y = 20, 38, 56, 74 and 92.
            rect.Y = Yoffset2 + Ystep * 1
            rect.Width = Htb * X
            rect.Height = GHeight
            g.DrawRectangle(Pens.Black, rect) 'draws rectangle
            Y = Htb * 100 / EnergySum
            percent = Format(Y, "0.00") & "%"
            g.DrawString(percent, GraphLabelFont, Brushes.Black, rect.X + rect.Width, rect.Y)

            rect.X = X0
            rect.Y = Yoffset2 + Ystep * 2
            ' EnergySum * X equals Xmax, so the reference bar always spans the full width and can
            ' be labelled 100% without computing it.
            rect.Width = EnergySum * X
            rect.Height = GHeight
            g.DrawRectangle(Pens.Black, rect) 'draws rectangle
            percent = "100%"
            g.DrawString(percent, GraphLabelFont, Brushes.Black, rect.X + rect.Width, rect.Y)
        End If

        EnergySum = HtPrimMax
        If EnergySum > 0 Then
            X = Xmax / EnergySum

            rect.X = X0
            rect.Y = Yoffset2 + Ystep * 3
            rect.Width = HtPrim * X
            rect.Height = GHeight
            Y = HtPrim * 100 / EnergySum
            percent = Format(Y, "0.00") & "%"
            ' HtPrim above HtPrimMax gives more than 100% and a bar wider than Xmax. That bar is
            ' drawn red, and its label is placed at Width - rRight, the start of the right margin,
            ' rather than after the bar's end, which lies beyond that point. For example, HtPrim
            ' 1.2 with HtPrimMax 1.0 gives 120.00% in red.
            If Y > 100 Then
                g.DrawRectangle(Pens.Red, rect) 'draws rectangle
                g.DrawString(percent, GraphLabelFont, Brushes.Red, PictureBoxTransmisioni.Width - rRight, rect.Y)
            Else
                g.DrawRectangle(Pens.Blue, rect) 'draws rectangle
                g.DrawString(percent, GraphLabelFont, Brushes.Blue, rect.X + rect.Width, rect.Y)
            End If

            rect.X = X0
            rect.Y = Yoffset2 + Ystep * 4
            ' HtPrimMax is its own group's reference, so this blue bar always spans the full width
            ' at 100.00%, matching the reference bar of the first group.
            rect.Width = HtPrimMax * X
            rect.Height = GHeight
            Y = HtPrimMax * 100 / EnergySum
            percent = Format(Y, "0.00") & "%"
            g.DrawRectangle(Pens.Blue, rect) 'draws rectangle
            g.DrawString(percent, GraphLabelFont, Brushes.Blue, rect.X + rect.Width, rect.Y)

        End If

    End Sub

#End Region


#Region "Primarna energija rslt forma"


    ''' <summary>
    ''' Draws four bars for EnergyNd, EnergySys, EnergyFin and EnergyPrimar on one common scale in
    ''' PictureBoxPrimarnaEnergijaSuma, one row below the other.
    ''' </summary>
    Public Sub SubDrawPrimarnaEnergijaSumaGraph(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim i As Integer
        Dim Yaxis As Integer = 0
        Dim Yoffset As Integer = 45
        Dim Ystep As Integer = 18
        Dim y0 As Integer = 0
        Dim g As System.Drawing.Graphics
        g = e.Graphics()
        Dim X0 As Integer = 10
        Dim Xh As Integer
        Dim Yh As Integer
        Dim Yoffset2 As Integer = 20
        Dim GHeight As Integer = 12
        Dim rLeft As Integer = 10
        Dim rRight As Integer = 50
        Dim Xmax As Integer 'max širina grafa
        Xmax = PictureBoxPrimarnaEnergijaSuma.Width - rLeft - rRight

        Dim percent As String = ""
        Dim EnergyKorisnaGraph As Decimal
        Dim EnergySum As Decimal
        Dim X As Decimal
        Dim Y As Decimal
        ' Create rectangle.
        Dim rect As New Rectangle

        ' EnergySum becomes the largest of the four values, not their total. The largest bar
        ' therefore fills Xmax and shows 100.00%, and no bar exceeds the width. With 80, 100, 120
        ' and 200 the reference is 200, and EnergyFin shows 60.00%.
        If EnergyNd > EnergySys Then
            EnergySum = EnergyNd
        Else
            EnergySum = EnergySys
        End If
        If EnergySum < EnergyFin Then EnergySum = EnergyFin
        If EnergySum < EnergyPrimar Then EnergySum = EnergyPrimar

        ' When all four values are zero or negative nothing is drawn at all.
        If EnergySum > 0 Then
            X = Xmax / EnergySum

            rect.X = X0
            rect.Y = Yoffset2
            rect.Width = EnergyNd * X
            rect.Height = GHeight
            g.DrawRectangle(Pens.Black, rect) 'draws rectangle
            Y = EnergyNd * 100 / EnergySum
            percent = Format(Y, "0.00") & "%"
            g.DrawString(percent, GraphLabelFont, Brushes.Black, rect.X + rect.Width, rect.Y)

            rect.X = X0
            rect.Y = Yoffset2 + Ystep * 1
            rect.Width = EnergySys * X
            rect.Height = GHeight
            g.DrawRectangle(Pens.Black, rect) 'draws rectangle
            Y = EnergySys * 100 / EnergySum
            percent = Format(Y, "0.00") & "%"
            g.DrawString(percent, GraphLabelFont, Brushes.Black, rect.X + rect.Width, rect.Y)

            rect.X = X0
            rect.Y = Yoffset2 + Ystep * 2
            rect.Width = EnergyFin * X
            rect.Height = GHeight
            g.DrawRectangle(Pens.Black, rect) 'draws rectangle
            Y = EnergyFin * 100 / EnergySum
            percent = Format(Y, "0.00") & "%"
            g.DrawString(percent, GraphLabelFont, Brushes.Black, rect.X + rect.Width, rect.Y)

            rect.X = X0
            rect.Y = Yoffset2 + Ystep * 3
            rect.Width = EnergyPrimar * X
            rect.Height = GHeight
            g.DrawRectangle(Pens.Black, rect) 'draws rectangle
            Y = EnergyPrimar * 100 / EnergySum
            percent = Format(Y, "0.00") & "%"
            g.DrawString(percent, GraphLabelFont, Brushes.Black, rect.X + rect.Width, rect.Y)


        End If

    End Sub

    ''' <summary>
    ''' Uses the same largest-of-four scaling as the sum graph, applied to QwNd, QwSys, QwFin and
    ''' QwPrimarna in PictureBoxPrimarnaEnergijaSTV.
    ''' </summary>
    Public Sub SubDrawPrimarnaEnergijaSTVGraph(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim i As Integer
        Dim Yaxis As Integer = 0
        Dim Yoffset As Integer = 45
        Dim Ystep As Integer = 18
        Dim y0 As Integer = 0
        Dim g As System.Drawing.Graphics
        g = e.Graphics()
        Dim X0 As Integer = 10
        Dim Xh As Integer
        Dim Yh As Integer
        Dim Yoffset2 As Integer = 20
        Dim GHeight As Integer = 12
        Dim rLeft As Integer = 10
        Dim rRight As Integer = 50
        Dim Xmax As Integer 'max širina grafa

        Dim percent As String = ""
        Dim EnergyKorisnaGraph As Decimal
        Dim EnergySum As Decimal
        Dim X As Decimal
        Dim Y As Decimal
        ' Create rectangle.
        Dim rect As New Rectangle

        With PictureBoxPrimarnaEnergijaSTV
            Xmax = .Width - rLeft - rRight
        End With
        If QwNd > QwSys Then
            EnergySum = QwNd
        Else
            EnergySum = QwSys
        End If
        If EnergySum < QwFin Then EnergySum = QwFin
        If EnergySum < QwPrimarna Then EnergySum = QwPrimarna

        ' i counts row slots and advances by 2, 1 and 2, so the bars sit in slots 0, 2, 3 and 5 (y
        ' = 20, 56, 74 and 110), with empty slots between the groups.
        i = 0
        If EnergySum > 0 Then
            X = Xmax / EnergySum

            rect.X = X0
            rect.Y = Yoffset2 + Ystep * i
            rect.Width = QwNd * X
            rect.Height = GHeight
            g.DrawRectangle(Pens.Black, rect)
            Y = QwNd * 100 / EnergySum
            percent = Format(Y, "0.00") & "%"
            g.DrawString(percent, GraphLabelFont, Brushes.Black, rect.X + rect.Width, rect.Y)

            i = i + 2

            rect.X = X0
            rect.Y = Yoffset2 + Ystep * i
            rect.Width = QwSys * X
            rect.Height = GHeight
            g.DrawRectangle(Pens.Black, rect) 'draws rectangle
            Y = QwSys * 100 / EnergySum
            percent = Format(Y, "0.00") & "%"
            g.DrawString(percent, GraphLabelFont, Brushes.Black, rect.X + rect.Width, rect.Y)

            i = i + 1

            rect.X = X0
            rect.Y = Yoffset2 + Ystep * i
            rect.Width = QwFin * X
            rect.Height = GHeight
            g.DrawRectangle(Pens.Black, rect) 'draws rectangle
            Y = QwFin * 100 / EnergySum
            percent = Format(Y, "0.00") & "%"
            g.DrawString(percent, GraphLabelFont, Brushes.Black, rect.X + rect.Width, rect.Y)

            i = i + 2

            rect.X = X0
            rect.Y = Yoffset2 + Ystep * i
            rect.Width = QwPrimarna * X
            rect.Height = GHeight
            g.DrawRectangle(Pens.Black, rect) 'draws rectangle
            Y = QwPrimarna * 100 / EnergySum
            percent = Format(Y, "0.00") & "%"
            g.DrawString(percent, GraphLabelFont, Brushes.Black, rect.X + rect.Width, rect.Y)


        End If

    End Sub


    ''' <summary>
    ''' Same layout as the STV graph, with slots 0, 2, 3 and 5 and the largest-of-four scale, for
    ''' QhNd, QhSys, QhFin and QhPrimarna. EnergyKorisnaGraph holds the current row's value, so each
    ''' row's drawing code is identical.
    ''' </summary>
    Public Sub SubDrawPrimarnaEnergijaGrejanjeGraph(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim i As Integer
        Dim Yaxis As Integer = 0
        Dim Yoffset As Integer = 45
        Dim Ystep As Integer = 18
        Dim y0 As Integer = 0
        Dim g As System.Drawing.Graphics
        g = e.Graphics()
        Dim X0 As Integer = 10
        Dim Xh As Integer
        Dim Yh As Integer
        Dim Yoffset2 As Integer = 20
        Dim GHeight As Integer = 12
        Dim rLeft As Integer = 10
        Dim rRight As Integer = 50
        Dim Xmax As Integer 'max širina grafa

        Dim percent As String = ""
        Dim EnergyKorisnaGraph As Decimal
        Dim EnergySum As Decimal
        Dim X As Decimal
        Dim Y As Decimal
        ' Create rectangle.
        Dim rect As New Rectangle

        With PictureBoxPrimarnaEnergijaGrejanje
            Xmax = .Width - rLeft - rRight
        End With
        ' When QhNd equals QhSys the Else branch picks QhSys, which is the same value, so ties do
        ' not change the scale.
        If QhNd > QhSys Then
            EnergySum = QhNd
        Else
            EnergySum = QhSys
        End If
        If EnergySum < QhFin Then EnergySum = QhFin
        If EnergySum < QhPrimarna Then EnergySum = QhPrimarna

        i = 0
        If EnergySum > 0 Then
            X = Xmax / EnergySum

            EnergyKorisnaGraph = QhNd
            rect.X = X0
            rect.Y = Yoffset2 + Ystep * i
            rect.Width = EnergyKorisnaGraph * X
            rect.Height = GHeight
            g.DrawRectangle(Pens.Black, rect)
            Y = EnergyKorisnaGraph * 100 / EnergySum
            percent = Format(Y, "0.00") & "%"
            g.DrawString(percent, GraphLabelFont, Brushes.Black, rect.X + rect.Width, rect.Y)

            i = i + 2

            EnergyKorisnaGraph = QhSys
            rect.X = X0
            rect.Y = Yoffset2 + Ystep * i
            rect.Width = EnergyKorisnaGraph * X
            rect.Height = GHeight
            g.DrawRectangle(Pens.Black, rect) 'draws rectangle
            Y = EnergyKorisnaGraph * 100 / EnergySum
            percent = Format(Y, "0.00") & "%"
            g.DrawString(percent, GraphLabelFont, Brushes.Black, rect.X + rect.Width, rect.Y)

            i = i + 1

            EnergyKorisnaGraph = QhFin
            rect.X = X0
            rect.Y = Yoffset2 + Ystep * i
            rect.Width = EnergyKorisnaGraph * X
            rect.Height = GHeight
            g.DrawRectangle(Pens.Black, rect) 'draws rectangle
            Y = EnergyKorisnaGraph * 100 / EnergySum
            percent = Format(Y, "0.00") & "%"
            g.DrawString(percent, GraphLabelFont, Brushes.Black, rect.X + rect.Width, rect.Y)

            i = i + 2

            EnergyKorisnaGraph = QhPrimarna
            rect.X = X0
            rect.Y = Yoffset2 + Ystep * i
            rect.Width = EnergyKorisnaGraph * X
            rect.Height = GHeight
            g.DrawRectangle(Pens.Black, rect) 'draws rectangle
            Y = EnergyKorisnaGraph * 100 / EnergySum
            percent = Format(Y, "0.00") & "%"
            g.DrawString(percent, GraphLabelFont, Brushes.Black, rect.X + rect.Width, rect.Y)


        End If

    End Sub

    ''' <summary>
    ''' Draws eight bars from MDIParent1.PodaciNew.PodaciEnergijaZaGrejanje, all scaled against QhL
    ''' rather than against the largest value.
    ''' </summary>
    Public Sub SubDrawEnergijaZaGrejanjeGraph(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim i As Integer
        Dim Yaxis As Integer = 0
        Dim Yoffset As Integer = 45
        Dim Ystep As Integer = 18
        Dim y0 As Integer = 0
        Dim g As System.Drawing.Graphics
        g = e.Graphics()
        Dim X0 As Integer = 10
        Dim Xh As Integer
        Dim Yh As Integer
        Dim Yoffset2 As Integer = 20
        Dim GHeight As Integer = 12
        Dim rLeft As Integer = 10
        Dim rRight As Integer = 50
        Dim Xmax As Integer 'max širina grafa
        With PictureBoxEnergijaZaGrejanje
            Xmax = .Width - rLeft - rRight
        End With

        Dim percent As String = ""
        Dim EnergyKorisnaGraph As Decimal
        Dim EnergySum As Decimal
        Dim X As Decimal
        Dim Y As Decimal
        ' Create rectangle.
        Dim rect As New Rectangle

        ' Because QhL is the scale, its bar is exactly Xmax wide at 100.00%, and any value larger
        ' than QhL gives a bar running into the right margin with a label above 100%. With QhL =
        ' 50 and QhT = 35 the QhT bar shows 70.00%.
        EnergySum = MDIParent1.PodaciNew.PodaciEnergijaZaGrejanje.QhL
        ' Slots advance 1, 1, 2, 1, 1, 1, 2, placing the eight bars at slots 0, 1, 2, 4, 5, 6, 7
        ' and 9 (y = 20, 38, 56, 92, 110, 128, 146 and 182), with a blank row after QhL and after
        ' QhGn.
        i = 0
        If EnergySum > 0 Then
            X = Xmax / EnergySum

            EnergyKorisnaGraph = MDIParent1.PodaciNew.PodaciEnergijaZaGrejanje.QhT
            rect.X = X0
            rect.Y = Yoffset2 + Ystep * i
            rect.Width = EnergyKorisnaGraph * X
            rect.Height = GHeight
            g.DrawRectangle(Pens.Black, rect)
            Y = EnergyKorisnaGraph * 100 / EnergySum
            percent = Format(Y, "0.00") & "%"
            g.DrawString(percent, GraphLabelFont, Brushes.Black, rect.X + rect.Width, rect.Y)

            i = i + 1

            EnergyKorisnaGraph = MDIParent1.PodaciNew.PodaciEnergijaZaGrejanje.QhV
            rect.X = X0
            rect.Y = Yoffset2 + Ystep * i
            rect.Width = EnergyKorisnaGraph * X
            rect.Height = GHeight
            g.DrawRectangle(Pens.Black, rect) 'draws rectangle
            Y = EnergyKorisnaGraph * 100 / EnergySum
            percent = Format(Y, "0.00") & "%"
            g.DrawString(percent, GraphLabelFont, Brushes.Black, rect.X + rect.Width, rect.Y)

            i = i + 1

            EnergyKorisnaGraph = MDIParent1.PodaciNew.PodaciEnergijaZaGrejanje.QhL
            rect.X = X0
            rect.Y = Yoffset2 + Ystep * i
            rect.Width = EnergyKorisnaGraph * X
            rect.Height = GHeight
            ' Only the outline pen changes between rows: blue for QhL, orange for QhGn, red for
            ' QhNd, black otherwise; every label stays black.
            g.DrawRectangle(Pens.Blue, rect) 'draws rectangle
            Y = EnergyKorisnaGraph * 100 / EnergySum
            percent = Format(Y, "0.00") & "%"
            g.DrawString(percent, GraphLabelFont, Brushes.Black, rect.X + rect.Width, rect.Y)

            i = i + 2

            EnergyKorisnaGraph = MDIParent1.PodaciNew.PodaciEnergijaZaGrejanje.QhSol
            rect.X = X0
            rect.Y = Yoffset2 + Ystep * i
            rect.Width = EnergyKorisnaGraph * X
            rect.Height = GHeight
            g.DrawRectangle(Pens.Black, rect) 'draws rectangle
            Y = EnergyKorisnaGraph * 100 / EnergySum
            percent = Format(Y, "0.00") & "%"
            g.DrawString(percent, GraphLabelFont, Brushes.Black, rect.X + rect.Width, rect.Y)

            i = i + 1

            EnergyKorisnaGraph = MDIParent1.PodaciNew.PodaciEnergijaZaGrejanje.QhP
            rect.X = X0
            rect.Y = Yoffset2 + Ystep * i
            rect.Width = EnergyKorisnaGraph * X
            rect.Height = GHeight
            g.DrawRectangle(Pens.Black, rect) 'draws rectangle
            Y = EnergyKorisnaGraph * 100 / EnergySum
            percent = Format(Y, "0.00") & "%"
            g.DrawString(percent, GraphLabelFont, Brushes.Black, rect.X + rect.Width, rect.Y)

            i = i + 1

            EnergyKorisnaGraph = MDIParent1.PodaciNew.PodaciEnergijaZaGrejanje.QhE
            rect.X = X0
            rect.Y = Yoffset2 + Ystep * i
            rect.Width = EnergyKorisnaGraph * X
            rect.Height = GHeight
            g.DrawRectangle(Pens.Black, rect) 'draws rectangle
            Y = EnergyKorisnaGraph * 100 / EnergySum
            percent = Format(Y, "0.00") & "%"
            g.DrawString(percent, GraphLabelFont, Brushes.Black, rect.X + rect.Width, rect.Y)

            i = i + 1

            EnergyKorisnaGraph = MDIParent1.PodaciNew.PodaciEnergijaZaGrejanje.QhGn
            rect.X = X0
            rect.Y = Yoffset2 + Ystep * i
            rect.Width = EnergyKorisnaGraph * X
            rect.Height = GHeight
            g.DrawRectangle(Pens.Orange, rect) 'draws rectangle
            Y = EnergyKorisnaGraph * 100 / EnergySum
            percent = Format(Y, "0.00") & "%"
            g.DrawString(percent, GraphLabelFont, Brushes.Black, rect.X + rect.Width, rect.Y)

            i = i + 2

            EnergyKorisnaGraph = MDIParent1.PodaciNew.PodaciEnergijaZaGrejanje.QhNd
            rect.X = X0
            rect.Y = Yoffset2 + Ystep * i
            rect.Width = EnergyKorisnaGraph * X
            rect.Height = GHeight
            g.DrawRectangle(Pens.Red, rect) 'draws rectangle
            Y = EnergyKorisnaGraph * 100 / EnergySum
            percent = Format(Y, "0.00") & "%"
            g.DrawString(percent, GraphLabelFont, Brushes.Black, rect.X + rect.Width, rect.Y)


        End If

    End Sub


#End Region

    Private Sub PictureBoxTransmisioni_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PictureBoxTransmisioni.Click

    End Sub

    ''' <summary>
    ''' Each repaint, whether Windows asks for it or a Refresh call forces it, redraws the graph
    ''' from the current values, so nothing is kept between paints.
    ''' </summary>
    Private Sub PictureBoxTransmisioni_Paint(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.PaintEventArgs) Handles PictureBoxTransmisioni.Paint
        SubDrawTransmisioniGraph(eventSender, eventArgs)
    End Sub

    Private Sub PropertyGridSTV1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PropertyGridSTV1.Click

    End Sub

    ''' <summary>
    ''' Fills the MDI parent beside the navigator. With the navigator 250 wide, a parent of 1200 by
    ''' 900, dX 20 and dY 60, the form goes to left 250 with width 930 and height 840. With the
    ''' navigator hidden, L is 0 and the form starts at the left edge.
    ''' </summary>
    Private Sub ButtonMax_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonMax.Click
        Dim L As Integer
        If FormNavigatorNew.Visible Then
            L = FormNavigatorNew.Width
        Else
            L = 0
        End If
        Me.Top = 0
        Me.Left = L + 0
        Me.Width = MDIParent1.Width - MDIParent1.dX - L
        Me.Height = MDIParent1.Height - MDIParent1.dY
        Me.BringToFront()
    End Sub


    ''' <summary>
    ''' All forms are laid out through SubSizeAllForms first, and then this form's height is
    ''' overridden to half the parent's usable height. The Double result of / is converted to an
    ''' Integer, so a height of 900 minus a dY of 60 gives 420.
    ''' </summary>
    Private Sub ButtonNormal_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonNormal.Click
        MDIParent1.SubSizeAllForms(FormNavigatorNew.Visible)
        Me.Height = (MDIParent1.Height - MDIParent1.dY) / 2
        Me.BringToFront()
    End Sub

End Class

' Turns choices made on the form into display text and stores text box values in a shared matrix.
' A checkbox change calls a builder that reads all six checkboxes of its group and picks a Latin
' or Cyrillic label for each ticked one according to LatinicaBoolean. The builder joins the labels
' into a text box, and that text box's TextChanged handler copies the text into a form variable
' and into a fixed column of row 1 of MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix. Four
' pop-up group boxes share one screen area, and opening one hides the other three.
Imports EvdaRen.MDIParent1

Partial Public Class FormEnPasos
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Rebuilds the IzvorEnergijeZaHladjenje text from scratch on every call, reading the Checked
    ''' state of all six checkboxes, so the result never depends on which checkbox raised the event.
    ''' Each of the six CheckedChanged handlers of that group calls it. It only sets
    ''' TextBoxValIzvorEnergijeZaHladjenje.Text. Storing the value is left to that text box's
    ''' TextChanged handler, which writes ValIzvorEnergijeZaHladjenje and column 26 of
    ''' Rezerva1StringMatrix.
    ''' </summary>
    Public Sub SubIzvorEnergijeZaHladjenje()
        Dim j As Integer
        ' PomStr starts empty on each call, so the text box gets a fresh concatenation rather than
        ' text appended to the previous one.
        Dim PomStr As String = ""
        '================================================================
        IzvorEnergijeZaHladjenjeMatrixBoolean(1) = CheckBoxIzvorEnergijeZaHladjenjeFosilnaEnergija.Checked
        IzvorEnergijeZaHladjenjeMatrixBoolean(2) = CheckBoxIzvorEnergijeZaHladjenjeElektricnaEnergija.Checked
        IzvorEnergijeZaHladjenjeMatrixBoolean(3) = CheckBoxIzvorEnergijeZaHladjenjeSolarnaEnergija.Checked
        IzvorEnergijeZaHladjenjeMatrixBoolean(4) = CheckBoxIzvorEnergijeZaHladjenjeGeotermalnaEnergija.Checked
        IzvorEnergijeZaHladjenjeMatrixBoolean(5) = CheckBoxIzvorEnergijeZaHladjenjeHidroEnergija.Checked
        IzvorEnergijeZaHladjenjeMatrixBoolean(6) = CheckBoxIzvorEnergijeZaHladjenjeEnergijaVetra.Checked
        '================================================================
        If IzvorEnergijeZaHladjenjeMatrixBoolean(1) = True AndAlso LatinicaBoolean = True Then
            ' Each slot from 1 to 6 ends up as either a label with a trailing space or an empty
            ' string. An unticked source therefore drops out of the joined text without leaving a
            ' gap. LatinicaBoolean only chooses between the Latin and Cyrillic spelling of the
            ' same label.
            IzvorEnergijeZaHladjenjeMatrixString(1) = "Fosilna goriva "
        ElseIf IzvorEnergijeZaHladjenjeMatrixBoolean(1) = True AndAlso LatinicaBoolean = False Then
            IzvorEnergijeZaHladjenjeMatrixString(1) = "Фосилна горива "
        Else
            IzvorEnergijeZaHladjenjeMatrixString(1) = ""
        End If
        '================================================================
        If IzvorEnergijeZaHladjenjeMatrixBoolean(2) = True AndAlso LatinicaBoolean = True Then
            IzvorEnergijeZaHladjenjeMatrixString(2) = "električna energija "
        ElseIf IzvorEnergijeZaHladjenjeMatrixBoolean(2) = True AndAlso LatinicaBoolean = False Then
            IzvorEnergijeZaHladjenjeMatrixString(2) = "електрична енергија "
        Else
            IzvorEnergijeZaHladjenjeMatrixString(2) = ""
        End If
        '================================================================
        If IzvorEnergijeZaHladjenjeMatrixBoolean(3) = True AndAlso LatinicaBoolean = True Then
            IzvorEnergijeZaHladjenjeMatrixString(3) = "solarna energija "
        ElseIf IzvorEnergijeZaHladjenjeMatrixBoolean(3) = True AndAlso LatinicaBoolean = False Then
            IzvorEnergijeZaHladjenjeMatrixString(3) = "соларна енергија "
        Else
            IzvorEnergijeZaHladjenjeMatrixString(3) = ""
        End If
        '================================================================
        If IzvorEnergijeZaHladjenjeMatrixBoolean(4) = True AndAlso LatinicaBoolean = True Then
            IzvorEnergijeZaHladjenjeMatrixString(4) = "geotermalna energija "
        ElseIf IzvorEnergijeZaHladjenjeMatrixBoolean(4) = True AndAlso LatinicaBoolean = False Then
            IzvorEnergijeZaHladjenjeMatrixString(4) = "геотермална енергија "
        Else
            IzvorEnergijeZaHladjenjeMatrixString(4) = ""
        End If
        '================================================================
        If IzvorEnergijeZaHladjenjeMatrixBoolean(5) = True AndAlso LatinicaBoolean = True Then
            IzvorEnergijeZaHladjenjeMatrixString(5) = "hidro energija "
        ElseIf IzvorEnergijeZaHladjenjeMatrixBoolean(5) = True AndAlso LatinicaBoolean = False Then
            IzvorEnergijeZaHladjenjeMatrixString(5) = "хидро енергија "
        Else
            IzvorEnergijeZaHladjenjeMatrixString(5) = ""
        End If
        '================================================================
        If IzvorEnergijeZaHladjenjeMatrixBoolean(6) = True AndAlso LatinicaBoolean = True Then
            ' Only the wind label also begins with a space. After another label this gives two
            ' spaces: with hidro and wind ticked in Latin, the result is "hidro energija  energija
            ' vetra ".
            IzvorEnergijeZaHladjenjeMatrixString(6) = " energija vetra "

        ElseIf IzvorEnergijeZaHladjenjeMatrixBoolean(6) = True AndAlso LatinicaBoolean = False Then
            IzvorEnergijeZaHladjenjeMatrixString(6) = " енергија ветра "
        Else
            IzvorEnergijeZaHladjenjeMatrixString(6) = ""
        End If
        '================================================================
        For j = 0 To 9
            PomStr = PomStr + IzvorEnergijeZaHladjenjeMatrixString(j)
        Next j
        '================================================================
        TextBoxValIzvorEnergijeZaHladjenje.Text = PomStr

    End Sub



    '============================================================================================================================================
    Public Sub SubIzvorEnergijeZaVentilaciju()
        ' Same slot layout, labels and concatenation as SubIzvorEnergijeZaHladjenje, but it reads
        ' the ...ZaVentilaciju checkboxes and fills IzvorEnergijeZaVentilacijuMatrixString. Its
        ' result goes to TextBoxValIzvorEnergijeZaVentilaciju, whose TextChanged handler files it
        ' in column 28. The two builders keep separate arrays, so rebuilding one group never
        ' changes the other group's text.
        Dim j As Integer
        Dim PomStr As String = ""
        '================================================================
        IzvorEnergijeZaVentilacijuMatrixBoolean(1) = CheckBoxIzvorEnergijeZaVentilacijuFosilnaGoriva.Checked
        IzvorEnergijeZaVentilacijuMatrixBoolean(2) = CheckBoxIzvorEnergijeZaVentilacijuElektricnaEnergija.Checked
        IzvorEnergijeZaVentilacijuMatrixBoolean(3) = CheckBoxIzvorEnergijeZaVentilacijuSolarnaEnergija.Checked
        IzvorEnergijeZaVentilacijuMatrixBoolean(4) = CheckBoxIzvorEnergijeZaVentilacijuGeotermalnaEnergija.Checked
        IzvorEnergijeZaVentilacijuMatrixBoolean(5) = CheckBoxIzvorEnergijeZaVentilacijuHidroEnergija.Checked
        IzvorEnergijeZaVentilacijuMatrixBoolean(6) = CheckBoxIzvorEnergijeZaVentilacijuEnergijaVetra.Checked
        '================================================================
        If IzvorEnergijeZaVentilacijuMatrixBoolean(1) = True AndAlso LatinicaBoolean = True Then
            IzvorEnergijeZaVentilacijuMatrixString(1) = "Fosilna goriva "
        ElseIf IzvorEnergijeZaVentilacijuMatrixBoolean(1) = True AndAlso LatinicaBoolean = False Then
            IzvorEnergijeZaVentilacijuMatrixString(1) = "Фосилна горива "
        Else
            IzvorEnergijeZaVentilacijuMatrixString(1) = ""
        End If
        '================================================================
        If IzvorEnergijeZaVentilacijuMatrixBoolean(2) = True AndAlso LatinicaBoolean = True Then
            IzvorEnergijeZaVentilacijuMatrixString(2) = "električna energija "
        ElseIf IzvorEnergijeZaVentilacijuMatrixBoolean(2) = True AndAlso LatinicaBoolean = False Then
            IzvorEnergijeZaVentilacijuMatrixString(2) = "електрична енергија "
        Else
            IzvorEnergijeZaVentilacijuMatrixString(2) = ""
        End If
        '================================================================
        If IzvorEnergijeZaVentilacijuMatrixBoolean(3) = True AndAlso LatinicaBoolean = True Then
            IzvorEnergijeZaVentilacijuMatrixString(3) = "solarna energija "
        ElseIf IzvorEnergijeZaVentilacijuMatrixBoolean(3) = True AndAlso LatinicaBoolean = False Then
            IzvorEnergijeZaVentilacijuMatrixString(3) = "соларна енергија "
        Else
            IzvorEnergijeZaVentilacijuMatrixString(3) = ""
        End If
        '================================================================
        If IzvorEnergijeZaVentilacijuMatrixBoolean(4) = True AndAlso LatinicaBoolean = True Then
            IzvorEnergijeZaVentilacijuMatrixString(4) = "geotermalna energija "
        ElseIf IzvorEnergijeZaVentilacijuMatrixBoolean(4) = True AndAlso LatinicaBoolean = False Then
            IzvorEnergijeZaVentilacijuMatrixString(4) = "геотермална енергија "
        Else
            IzvorEnergijeZaVentilacijuMatrixString(4) = ""
        End If
        '================================================================
        If IzvorEnergijeZaVentilacijuMatrixBoolean(5) = True AndAlso LatinicaBoolean = True Then
            IzvorEnergijeZaVentilacijuMatrixString(5) = "hidro energija "
        ElseIf IzvorEnergijeZaVentilacijuMatrixBoolean(5) = True AndAlso LatinicaBoolean = False Then
            IzvorEnergijeZaVentilacijuMatrixString(5) = "хидро енергија "
        Else
            IzvorEnergijeZaVentilacijuMatrixString(5) = ""
        End If
        '================================================================
        If IzvorEnergijeZaVentilacijuMatrixBoolean(6) = True AndAlso LatinicaBoolean = True Then
            ' As in the other builder, this label carries a leading space, so it is separated by
            ' two spaces from a preceding label.
            IzvorEnergijeZaVentilacijuMatrixString(6) = " energija vetra "

        ElseIf IzvorEnergijeZaVentilacijuMatrixBoolean(6) = True AndAlso LatinicaBoolean = False Then
            IzvorEnergijeZaVentilacijuMatrixString(6) = " енергија ветра "
        Else
            IzvorEnergijeZaVentilacijuMatrixString(6) = ""
        End If
        '================================================================
        For j = 0 To 9
            ' Slots 0 and 7 to 9 are read here but not written by this method, so their contents
            ' also reach the text. The array must reach index 9.
            PomStr = PomStr + IzvorEnergijeZaVentilacijuMatrixString(j)
        Next j
        '================================================================
        TextBoxValIzvorEnergijeZaVentilaciju.Text = PomStr

    End Sub



    ''' <summary>
    ''' Every ToplotniIzvor checkbox handler passes no information about which box changed.
    ''' SubToplotniIzvor is simply called again for any toggle in that group.
    ''' </summary>
    Private Sub CheckBoxToplotniIzvorGeotermalnaEnergija_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxToplotniIzvorGeotermalnaEnergija.CheckedChanged
        SubToplotniIzvor()
    End Sub

    Private Sub CheckBoxToplotniIzvorSolarnaEnergija_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxToplotniIzvorSolarnaEnergija.CheckedChanged
        SubToplotniIzvor()
    End Sub

    Private Sub CheckBoxToplotniIzvorHidroEnergija_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxToplotniIzvorHidroEnergija.CheckedChanged
        SubToplotniIzvor()
    End Sub

    Private Sub CheckBoxToplotniIzvorEnergijaVetra_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxToplotniIzvorEnergijaVetra.CheckedChanged
        SubToplotniIzvor()
    End Sub

    Private Sub CheckBoxToplotniIzvorElektricnaEnergija_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxToplotniIzvorElektricnaEnergija.CheckedChanged
        SubToplotniIzvor()
    End Sub

    Private Sub ButtonToplotniIzvor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonToplotniIzvor.Click
        ' sender is typed Object, so .top is resolved by late binding at run time, which compiles
        ' only with Option Strict Off. The group box takes the clicked button's Top, which is
        ' measured within the button's own container, so the box opens level with the button when
        ' both share a parent.
        GroupBoxToplotniIzvor.Top = sender.top
        ' After any opening click, only this one of the four pop-up group boxes is visible. Each
        ' opening handler sets all four boxes explicitly, so adding a fifth box means adding it to
        ' every opening handler.
        GroupBoxToplotniIzvor.Visible = True
        GroupBoxToplotniIzvorSTV.Visible = False
        GroupBoxIzvorEnergijeZaHladjenje.Visible = False
        GroupBoxIzvorEnergijeZaVentilaciju.Visible = False
    End Sub

    Private Sub ButtonHide_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonHideGroupToplotniIzvor.Click
        ' Closing only hides the box. Checkbox states and the text already built stay as they are
        ' and are still stored.
        GroupBoxToplotniIzvor.Visible = False
    End Sub

    Private Sub ComboBoxSistemSTV_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxSistemSTV.SelectedIndexChanged
        ' A new selection in ComboBoxSistemSTV hands all work to SubSistemSTV.
        SubSistemSTV()
    End Sub

    Private Sub ButtonToplotniIzvorSTV_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonToplotniIzvorSTV.Click
        ' Same pattern as the other opening handlers: align with the clicked button, show this box
        ' and hide the other three.
        GroupBoxToplotniIzvorSTV.Top = sender.top
        GroupBoxToplotniIzvorSTV.Visible = True
        GroupBoxToplotniIzvor.Visible = False
        GroupBoxIzvorEnergijeZaHladjenje.Visible = False
        GroupBoxIzvorEnergijeZaVentilaciju.Visible = False
    End Sub

    Private Sub CheckBoxToplotniIzvorSTVFosilnaGoriva_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxToplotniIzvorSTVFosilnaGoriva.CheckedChanged
        ' Every STV checkbox handler calls SubToplotniIzvorSTV with no arguments, so any toggle in
        ' that group triggers the same rebuild.
        SubToplotniIzvorSTV()
    End Sub

    Private Sub CheckBoxToplotniIzvorSTVelektricnaEnergija_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxToplotniIzvorSTVelektricnaEnergija.CheckedChanged
        SubToplotniIzvorSTV()
    End Sub

    Private Sub CheckBoxToplotniIzvorSTVsolarnaEnergija_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxToplotniIzvorSTVsolarnaEnergija.CheckedChanged
        SubToplotniIzvorSTV()
    End Sub

    Private Sub CheckBoxToplotniIzvorSTVgeotermalnaEnergija_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxToplotniIzvorSTVgeotermalnaEnergija.CheckedChanged
        SubToplotniIzvorSTV()
    End Sub

    Private Sub CheckBoxToplotniIzvorSTVhidroEnergija_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxToplotniIzvorSTVhidroEnergija.CheckedChanged
        SubToplotniIzvorSTV()
    End Sub

    Private Sub CheckBoxToplotniIzvorSTVenergijaVetra_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxToplotniIzvorSTVenergijaVetra.CheckedChanged
        SubToplotniIzvorSTV()
    End Sub

    Private Sub ButtonHideGroupToplotniIzvorSTV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHideGroupToplotniIzvorSTV.Click
        GroupBoxToplotniIzvorSTV.Visible = False
    End Sub

    Private Sub ComboBoxSistemZaHladjenje_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxSistemZaHladjenje.SelectedIndexChanged
        ' A new cooling-system selection is handled entirely by SubSistemZaHladjenje.
        SubSistemZaHladjenje()
    End Sub

    Private Sub ButtonIzvorEnergijeZaHladjenje_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonIzvorEnergijeZaHladjenje.Click
        ' Opens the IzvorEnergijeZaHladjenje box level with its button and hides the other three
        ' boxes.
        GroupBoxIzvorEnergijeZaHladjenje.Top = sender.top
        GroupBoxIzvorEnergijeZaHladjenje.Visible = True
        GroupBoxToplotniIzvor.Visible = False
        GroupBoxToplotniIzvorSTV.Visible = False
        GroupBoxIzvorEnergijeZaVentilaciju.Visible = False
    End Sub

    Private Sub CheckBoxIzvorEnergijeZaHladjenjeFosilnaEnergija_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxIzvorEnergijeZaHladjenjeFosilnaEnergija.CheckedChanged
        ' Any of the six IzvorEnergijeZaHladjenje checkboxes rebuilds the whole text of its group,
        ' not just its own slot.
        SubIzvorEnergijeZaHladjenje()

    End Sub

    Private Sub CheckBoxIzvorEnergijeZaHladjenjeElektricnaEnergija_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxIzvorEnergijeZaHladjenjeElektricnaEnergija.CheckedChanged
        SubIzvorEnergijeZaHladjenje()
    End Sub

    Private Sub CheckBoxIzvorEnergijeZaHladjenjeSolarnaEnergija_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxIzvorEnergijeZaHladjenjeSolarnaEnergija.CheckedChanged
        SubIzvorEnergijeZaHladjenje()
    End Sub

    Private Sub CheckBoxIzvorEnergijeZaHladjenjeGeotermalnaEnergija_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxIzvorEnergijeZaHladjenjeGeotermalnaEnergija.CheckedChanged
        SubIzvorEnergijeZaHladjenje()
    End Sub

    Private Sub CheckBoxIzvorEnergijeZaHladjenjeHidroEnergija_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxIzvorEnergijeZaHladjenjeHidroEnergija.CheckedChanged
        SubIzvorEnergijeZaHladjenje()
    End Sub

    Private Sub CheckBoxIzvorEnergijeZaHladjenjeEnergijaVetra_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxIzvorEnergijeZaHladjenjeEnergijaVetra.CheckedChanged
        SubIzvorEnergijeZaHladjenje()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Button1 closes the IzvorEnergijeZaHladjenje box, and Button2 closes the
        ' IzvorEnergijeZaVentilaciju box. Both leave the data untouched.
        GroupBoxIzvorEnergijeZaHladjenje.Visible = False

    End Sub

    Private Sub ComboBoxVentilacija_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxVentilacija.SelectedIndexChanged
        ' The ventilation combo box hands all work to SubVentilacija.
        SubVentilacija()
    End Sub

    Private Sub ButtonIzvorEnergijeZaVentilaciju_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonIzvorEnergijeZaVentilaciju.Click
        ' Opens the IzvorEnergijeZaVentilaciju box level with its button and hides the other three
        ' boxes.
        GroupBoxIzvorEnergijeZaVentilaciju.Top = sender.top
        GroupBoxIzvorEnergijeZaVentilaciju.Visible = True
        GroupBoxToplotniIzvor.Visible = False
        GroupBoxToplotniIzvorSTV.Visible = False
        GroupBoxIzvorEnergijeZaHladjenje.Visible = False
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        GroupBoxIzvorEnergijeZaVentilaciju.Visible = False
    End Sub

    Private Sub CheckBoxIzvorEnergijeZaVentilacijuFosilnaGoriva_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxIzvorEnergijeZaVentilacijuFosilnaGoriva.CheckedChanged
        ' Each IzvorEnergijeZaVentilaciju checkbox rebuilds the whole text of its group through
        ' SubIzvorEnergijeZaVentilaciju.
        SubIzvorEnergijeZaVentilaciju()
    End Sub

    Private Sub CheckBoxIzvorEnergijeZaVentilacijuElektricnaEnergija_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxIzvorEnergijeZaVentilacijuElektricnaEnergija.CheckedChanged
        SubIzvorEnergijeZaVentilaciju()
    End Sub

    Private Sub CheckBoxIzvorEnergijeZaVentilacijuSolarnaEnergija_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxIzvorEnergijeZaVentilacijuSolarnaEnergija.CheckedChanged
        SubIzvorEnergijeZaVentilaciju()
    End Sub

    Private Sub CheckBoxIzvorEnergijeZaVentilacijuGeotermalnaEnergija_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxIzvorEnergijeZaVentilacijuGeotermalnaEnergija.CheckedChanged
        SubIzvorEnergijeZaVentilaciju()
    End Sub

    Private Sub CheckBoxIzvorEnergijeZaVentilacijuHidroEnergija_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxIzvorEnergijeZaVentilacijuHidroEnergija.CheckedChanged
        SubIzvorEnergijeZaVentilaciju()
    End Sub

    Private Sub CheckBoxIzvorEnergijeZaVentilacijuEnergijaVetra_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxIzvorEnergijeZaVentilacijuEnergijaVetra.CheckedChanged
        SubIzvorEnergijeZaVentilaciju()
    End Sub

    Private Sub TextBoxValUdeoOIE_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxValUdeoOIE.TextChanged
        ' Each TextBoxVal..._TextChanged handler keeps two copies of the box text: a form-level
        ' Val... variable and a cell in row 1 of Rezerva1StringMatrix. TextChanged fires on every
        ' edit, including assignments made by the builder methods, so both copies always match the
        ' box. sender.text is late-bound, as with sender.top.
        ValUdeoOIEuPotrebnojToplotiZaGrejanjeiSTV = sender.text
        ' Column numbers are fixed per field: 21 SistemZaGrejanje, 22
        ' ToplotniIzvorSistemZaGrejanje, 23 SistemSTV, 24 ToplotniIzvorSTV, 25 SistemZaHladjenje,
        ' 26 IzvorEnergijeZaHladjenje, 27 Ventilacija, 28 IzvorEnergijeZaVentilaciju, 29
        ' VrstaInacin..., 30 UdeoOIE, and 31 to 37 for the device fields. Reusing a column number
        ' would make two boxes overwrite the same cell.
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(1, 30) = ValUdeoOIEuPotrebnojToplotiZaGrejanjeiSTV
    End Sub


    Private Sub TextBoxValVrstaInacinKoriscenjaSistemaSaOIE_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxValVrstaInacinKoriscenjaSistemaSaOIE.TextChanged
        ValVrstaInacinKoriscenjaSistemaSaOIE = sender.text
        ' Column 29 of row 1 holds this text.
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(1, 29) = ValVrstaInacinKoriscenjaSistemaSaOIE
    End Sub


    Private Sub TextBoxValVentilacija_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxValVentilacija.TextChanged
        ValVentilacija = sender.text
        ' Column 27 of row 1 holds this text.
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(1, 27) = ValVentilacija
    End Sub


    Private Sub TextBoxValIzvorEnergijeZaVentilaciju_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxValIzvorEnergijeZaVentilaciju.TextChanged
        ValIzvorEnergijeZaVentilaciju = sender.text
        ' Filled whenever SubIzvorEnergijeZaVentilaciju assigns its joined labels, and also when
        ' the user edits the box directly.
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(1, 28) = ValIzvorEnergijeZaVentilaciju
    End Sub


    Private Sub TextBoxValSistemZaHladjenje_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxValSistemZaHladjenje.TextChanged
        ValSistemZaHladjenje = sender.text
        ' Column 25 of row 1 holds this text.
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(1, 25) = ValSistemZaHladjenje
    End Sub

    Private Sub TextBoxValIzvorEnergijeZaHladjenje_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxValIzvorEnergijeZaHladjenje.TextChanged
        ValIzvorEnergijeZaHladjenje = sender.text
        ' Filled whenever SubIzvorEnergijeZaHladjenje assigns its joined labels, and also when the
        ' user edits the box directly.
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(1, 26) = ValIzvorEnergijeZaHladjenje
    End Sub


    Private Sub TextBoxValSistemSTV_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBoxValSistemSTV.TextChanged
        ValSistemSTV = sender.text
        ' Column 23 of row 1 holds this text.
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(1, 23) = ValSistemSTV
    End Sub

    Private Sub TextBoxValToplotniIzvorSTV_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxValToplotniIzvorSTV.TextChanged
        ValToplotniIzvorSTV = sender.text
        ' Column 24 of row 1 holds this text.
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(1, 24) = ValToplotniIzvorSTV
    End Sub

    Private Sub TextBoxValSistemZaGrejanje_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxValSistemZaGrejanje.TextChanged
        ValSistemZaGrejanje = sender.text
        ' Column 21 of row 1 holds this text.
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(1, 21) = ValSistemZaGrejanje
    End Sub

    Private Sub TextBoxValToplotniIzvorSistemZaGrejanje_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxValToplotniIzvorSistemZaGrejanje.TextChanged
        ValToplotniIzvorSistemZaGrejanje = sender.text
        ' Column 22 of row 1 holds this text.
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(1, 22) = ValToplotniIzvorSistemZaGrejanje

    End Sub

    ''' <summary>
    ''' Maps the device combo box index to a label. Index 0 gives "-", and indexes 1 to 3 give a
    ''' device name in Latin or Cyrillic according to LatinicaBoolean. Any other index, including -1
    ''' when nothing is selected, leaves Pom empty and clears the text box. Assigning the text box
    ''' raises its TextChanged handler, which stores the label in column 31.
    ''' </summary>
    Sub SubUredjajKojiSeKoristiKaoIzvor()
        Dim Pom As String = ""
        Select Case ComboBoxUredjajKojiSeKoristiKaoIzvor.SelectedIndex
            Case (0)
                Pom = "-"
            Case (1)
                If LatinicaBoolean = True Then
                    Pom = "Kotao"
                Else
                    Pom = "Котао"
                End If

            Case (2)
                If LatinicaBoolean = True Then
                    Pom = "Toplotna podstanica"
                Else
                    Pom = "Топлотна подстаница"
                End If
            Case (3)
                If LatinicaBoolean = True Then
                    Pom = "Toplotna pumpa"
                Else
                    Pom = "Топлотна пумпа"
                End If

        End Select

        ' This runs for every index, so a cleared selection also clears column 31 through the
        ' TextChanged handler.
        TextBoxValUredjajKojiSeKoristiKaoIzvor.Text = Pom
    End Sub

    Private Sub ComboBoxUredjajKojiSeKoristiKaoIzvor_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxUredjajKojiSeKoristiKaoIzvor.SelectedIndexChanged
        ' Rebuilds the device label whenever the selection changes.
        SubUredjajKojiSeKoristiKaoIzvor()

    End Sub

    Private Sub TextBoxValUredjajKojiSeKoristiKaoIzvor_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxValUredjajKojiSeKoristiKaoIzvor.TextChanged
        ValUredjajKojiSeKoristiKaoIzvor = sender.text
        ' Column 31 of row 1 holds this text, whether the device label was chosen from the combo
        ' box or typed in.
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(1, 31) = ValUredjajKojiSeKoristiKaoIzvor

    End Sub

    Private Sub TextBoxValInstalisaniKapacitet_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxValInstalisaniKapacitet.TextChanged
        ValInstalisaniKapacitet = sender.text
        ' Columns 32 to 37 store the typed text exactly as entered. Nothing here parses or checks
        ' it, so a value such as "12,5" stays a string.
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(1, 32) = ValInstalisaniKapacitet

    End Sub

    Private Sub TextBoxValEfikasnost_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxValEfikasnost.TextChanged
        ValEfikasnost = sender.text
        ' Column 33 of row 1 holds this text.
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(1, 33) = ValEfikasnost
    End Sub


    Private Sub TextBoxValGodinaUgradnje_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxValGodinaUgradnje.TextChanged
        ValGodinaUgradnje = sender.text
        ' Column 34 of row 1 holds this text.
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(1, 34) = ValGodinaUgradnje
    End Sub


    Private Sub TextBoxValEnergent_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxValEnergent.TextChanged
        ValEnergent = sender.text
        ' Column 35 of row 1 holds this text.
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(1, 35) = ValEnergent
    End Sub

    Private Sub TextBoxValDonjaToplotnaMoc_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxValDonjaToplotnaMoc.TextChanged
        ValDonjaToplotnaMoc = sender.text
        ' Column 36 of row 1 holds this text.
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(1, 36) = ValDonjaToplotnaMoc
    End Sub


    Private Sub TextBoxValEmisijaCO2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxValEmisijaCO2.TextChanged
        ValEmisijaCO2 = sender.text
        ' Column 37 of row 1 holds this text.
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(1, 37) = ValEmisijaCO2
    End Sub


    Private Sub TextBoxValLokacija_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxValLokacija.TextChanged

    End Sub


    Private Sub CheckBoxAutomatskaRegulacijaRadaKotlaIliIzvora_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAutomatskaRegulacijaRadaKotlaIliIzvora.CheckedChanged
        ' The variable and the Boolean matrix are set before the label is refreshed. This order
        ' matters because SubAutomatskaRegulacijaRadaKotlaIliIzvora reads the variable, not the
        ' control, and would otherwise show the previous state.
        AutomatskaRegulacijaRadaKotlaIliIzvoraBoolean = sender.Checked
        ' Column 38 is the only Rezerva1BooleanMatrix cell written for this checkbox.
        MDIParent1.PodaciAll.PodaciE3.Rezerva1BooleanMatrix(1, 38) = AutomatskaRegulacijaRadaKotlaIliIzvoraBoolean
        SubAutomatskaRegulacijaRadaKotlaIliIzvora()
    End Sub

    ''' <summary>
    ''' Renders the stored Boolean as "da"/"ne" in Latin or "да"/"не" in Cyrillic. The checkbox's
    ''' own caption shows this word, so the box describes its state in text as well as by its tick.
    ''' It reads only the variables and never the controls. Calling it again after LatinicaBoolean
    ''' changes re-renders the word in the other script without touching either matrix.
    ''' </summary>
    Sub SubAutomatskaRegulacijaRadaKotlaIliIzvora()
        Dim Pom As String = ""
        If AutomatskaRegulacijaRadaKotlaIliIzvoraBoolean Then
            If LatinicaBoolean = True Then
                Pom = "da"
            Else
                Pom = "да"
            End If
        Else
            If LatinicaBoolean = True Then
                Pom = "ne"
            Else
                Pom = "не"
            End If
        End If
        Me.CheckBoxAutomatskaRegulacijaRadaKotlaIliIzvora.Text = Pom
        Me.TextBoxValAutomatskaRegulacijaRadaKotlaIliIzvora.Text = Pom
    End Sub

    ''' <summary>
    ''' Same da/ne rendering for CentralnaRegulacijaToplotnogUcinkaBoolean. Assigning
    ''' TextBoxValCentralnaRegulacijaToplotnogUcinka raises its TextChanged handler, which stores
    ''' the word in column 39 of Rezerva1StringMatrix.
    ''' </summary>
    Sub SubCentralnaRegulacijaToplotnogUcinka()
        Dim Pom As String = ""
        If CentralnaRegulacijaToplotnogUcinkaBoolean Then
            If LatinicaBoolean = True Then
                Pom = "da"
            Else
                Pom = "да"
            End If
        Else
            If LatinicaBoolean = True Then
                Pom = "ne"
            Else
                Pom = "не"
            End If
        End If
        Me.CheckBoxCentralnaRegulacijaToplotnogUcinka.Text = Pom
        Me.TextBoxValCentralnaRegulacijaToplotnogUcinka.Text = Pom

    End Sub
    ''' <summary>
    ''' Same da/ne rendering for LokalnaRegulacijaToplotnogUcinkaBoolean. Setting
    ''' TextBoxValLokalnaRegulacijaToplotnogUcinka raises its TextChanged handler, which writes
    ''' column 40 of Rezerva1StringMatrix.
    ''' </summary>
    Sub SubLokalnaRegulacijaToplotnogUcinka()
        Dim Pom As String = ""

        If LokalnaRegulacijaToplotnogUcinkaBoolean Then
            If LatinicaBoolean = True Then
                Pom = "da"
            Else
                Pom = "да"
            End If
        Else
            If LatinicaBoolean = True Then
                Pom = "ne"
            Else
                Pom = "не"
            End If
        End If
        Me.CheckBoxLokalnaRegulacijaToplotnogUcinka.Text = Pom
        Me.TextBoxValLokalnaRegulacijaToplotnogUcinka.Text = Pom

    End Sub

    Private Sub CheckBoxCentralnaRegulacijaToplotnogUcinka_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxCentralnaRegulacijaToplotnogUcinka.CheckedChanged
        ' Sets the variable first, then Rezerva1BooleanMatrix(1, 39), then the label. The label
        ' step fills the text box, whose handler writes the word to Rezerva1StringMatrix(1, 39).
        ' One toggle therefore updates column 39 in both matrices: for example, ticking in Latin
        ' stores True in one and "da" in the other.
        CentralnaRegulacijaToplotnogUcinkaBoolean = sender.Checked
        MDIParent1.PodaciAll.PodaciE3.Rezerva1BooleanMatrix(1, 39) = CentralnaRegulacijaToplotnogUcinkaBoolean
        SubCentralnaRegulacijaToplotnogUcinka()
    End Sub

    Private Sub TextBoxValLokalnaRegulacijaToplotnogUcinka_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxValLokalnaRegulacijaToplotnogUcinka.TextChanged
        ' Column 40 holds the da/ne word produced by SubLokalnaRegulacijaToplotnogUcinka, or
        ' anything typed into the box.
        ValLokalnaRegulacijaToplotnogUcinka = sender.text
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(1, 40) = ValLokalnaRegulacijaToplotnogUcinka
    End Sub

    Private Sub TextBoxValCentralnaRegulacijaToplotnogUcinka_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxValCentralnaRegulacijaToplotnogUcinka.TextChanged
        ' Shares column 39 with the Boolean written by the CentralnaRegulacijaToplotnogUcinka
        ' checkbox, but in the string matrix. Text typed straight into this box changes only the
        ' string copy.
        ValCentralnaRegulacijaToplotnogUcinka = sender.text
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(1, 39) = ValCentralnaRegulacijaToplotnogUcinka
    End Sub


End Class

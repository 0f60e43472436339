' Keeps row 13 of the shared string matrix MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix in
' step with this form's data grids and their description text boxes. SubSaveGrid builds each
' grid's code, shows it in that grid's text box and stores it in an odd column from 3 to 21. Each
' of the nine description boxes writes its text to the even column right after its grid's column,
' from 4 to 20. Grid codes are refreshed on every cell click and key release, and for all grids
' once more when the form closes. The zone grid is also copied field by field into
' PodaciOpstiPodaciZoneCG, and can be prefilled from values held by other forms.
Option Explicit On
Imports EvdaRen.ModuleFunkcije
Imports EvdaRen.ModuleShared

Partial Public Class FormInputCG
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Description boxes store their text as it changes, so on close only the grid codes need
    ''' saving. Each call targets the same matrix cell as that grid's click and key handlers. This
    ''' stores the final state of every grid even if its last change raised neither event, for
    ''' example a cell written in code.
    ''' </summary>
    Private Sub FormInputCG_FormClosed(ByVal sender As Object, _
                ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        SubSaveGrid(DataGridViewEnergijaCG, TextBoxEnergijaCGcode, EnergijaCGcode, 13, 3)
        SubSaveGrid(DataGridViewOIEcg, TextBoxOIEcgCode, OIEcgCode, 13, 5)
        SubSaveGrid(DataGridViewPasivnaCG, TextBoxPasivnaCgCode, PasivnaCgCode, 13, 7)
        SubSaveGrid(DataGridViewGeneratorEnergijeCG, TextBoxGeneratorEnergijeCgCode, RazvodRegulacijaCGcode, 13, 9)
        SubSaveGrid(DataGridViewRazvodRegulacijaCG, TextBoxRazvodRegulacijaCgCode, RazvodRegulacijaCGcode, 13, 11)
        SubSaveGrid(DataGridViewVentilacijaInfiltracijaCG, TextBoxVentilacijaInfiltracijaCgCode, VentilacijaInfiltracijaCGcode, 13, 13)
        SubSaveGrid(DataGridViewRezimRadaCG, TextBoxRezimRadaCgCode, RezimRadaCGcode, 13, 15)
        SubSaveGrid(DataGridViewSistemRasvjeteCG, TextBoxSistemRasvjeteCgCode, SistemRasvjeteCGcode, 13, 17)
        SubSaveGrid(DataGridViewOpremaUredjajiCG, TextBoxOpremaUredjajiCgCode, OpremaUredjajiCGcode, 13, 19)
        SubSaveGrid(DataGridViewOpstiPodaciZoneCG, TextBoxOpstiPodaciZoneCGcode, OpstiPodaciZoneCGcode, 13, 21)

    End Sub

    ''' <summary>
    ''' Copies row 0 of the zone grid into PodaciOpstiPodaciZoneCG, one named column per property.
    ''' The grid needs at least one row, or indexing row 0 throws. Cell values go through implicit
    ''' conversion: an empty cell (Nothing) gives Nothing for text fields and 0 for numeric ones.
    ''' Text in a numeric column that does not parse as a number throws InvalidCastException, and
    ''' the properties assigned before it keep their new values.
    ''' </summary>
    Public Sub SubReadFromDataGridViewOpstiPodaciZoneCG()

        Dim DecTempZone As Decimal
        Dim StringTempZone As String

        'DataGridViewOpstiPodaciZone  OpstiPodaciZoneCG

        StringTempZone = DataGridViewOpstiPodaciZoneCG.Item("ColumnOpstiPodaciZoneOznaka", 0).Value
        MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.OznakaZone = StringTempZone

        StringTempZone = DataGridViewOpstiPodaciZoneCG.Item("ColumnOpstiPodaciZoneTip", 0).Value
        MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.TipZone = StringTempZone

        StringTempZone = DataGridViewOpstiPodaciZoneCG.Item("ColumnOpstiPodaciZoneNamjena", 0).Value
        MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.NamjenaZone = StringTempZone

        StringTempZone = DataGridViewOpstiPodaciZoneCG.Item("ColumnOpstiPodaciZoneOrijentacija", 0).Value
        MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.OrijentacijaZone = StringTempZone

        ' From here the columns are numeric and pass through DecTempZone. Under a culture using a
        ' dot separator, a cell holding the text "12.5" becomes 12.5.
        DecTempZone = DataGridViewOpstiPodaciZoneCG.Item("ColumnOpstiPodaciZoneKorisnaPovrsina", 0).Value
        MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.KorisnaPovrsinaZone = DecTempZone

        DecTempZone = DataGridViewOpstiPodaciZoneCG.Item("ColumnOpstiPodaciZoneKorisnaZapremina", 0).Value
        MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.KorisnaZapreminaZone = DecTempZone

        DecTempZone = DataGridViewOpstiPodaciZoneCG.Item("ColumnOpstiPodaciZonePovrsinaOmotaca", 0).Value
        MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.PovrsinaOmotacaZone = DecTempZone

        DecTempZone = DataGridViewOpstiPodaciZoneCG.Item("ColumnOpstiPodaciZonePovrsinaFasade", 0).Value
        MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.PovrsinaFasadeZone = DecTempZone

        DecTempZone = DataGridViewOpstiPodaciZoneCG.Item("ColumnOpstiPodaciZoneFaktorOblika", 0).Value
        MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.FaktorOblikaZone = DecTempZone

        DecTempZone = DataGridViewOpstiPodaciZoneCG.Item("ColumnOpstiPodaciZoneFaktorZastakljenja", 0).Value
        MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.FaktorZastakljenjaZone = DecTempZone

        DecTempZone = DataGridViewOpstiPodaciZoneCG.Item("ColumnOpstiPodaciZonePovrsinaKondicioniranogDijela", 0).Value
        MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.PovrsinaKondicioniranogDijelaZone = DecTempZone

        DecTempZone = DataGridViewOpstiPodaciZoneCG.Item("ColumnOpstiPodaciZoneZapreminaKondicioniranogDijela", 0).Value
        MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.ZapreminaKondicioniranogDijelaZone = DecTempZone

        DecTempZone = DataGridViewOpstiPodaciZoneCG.Item("ColumnOpstiPodaciZonePovrsinaOmotacaKondicioniranogDijela", 0).Value
        MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.PovrsinaOmotacaKondicioniranogDijelaZone = DecTempZone

        ' The comment column is text again, so it is read through StringTempZone.
        StringTempZone = DataGridViewOpstiPodaciZoneCG.Item("ColumnOpstiPodaciZoneKratakKomentar", 0).Value
        MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.KratakKomentarZone = StringTempZone

    End Sub

    ''' <summary>
    ''' Sets six zone properties from elsewhere in the program, then pushes those and the glazing
    ''' factor back into row 0 of the grid. Type and use come from the text of two FormL1 combo
    ''' boxes and the shape factor from FormE5. The conditioned area, volume and envelope area come
    ''' from PodaciE3.
    ''' </summary>
    Public Sub SubAutoValuesZoneCG()

        Dim DecTempZone As Decimal

        'DataGridViewOpstiPodaciZone  OpstiPodaciZoneCG

        MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.TipZone = FormL1.ComboBoxZgradaPostojecaNova.Text
        MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.NamjenaZone = FormL1.ComboBoxNamenaZgradeZaEnergetskiRazred.Text

        ' Format rounds to two decimals as text, which is then converted back to Decimal. A shape
        ' factor of 0.4567 is stored as 0.46.
        DecTempZone = Format(FormE5.FaktorOblika, "0.00")
        MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.FaktorOblikaZone = DecTempZone

        DecTempZone = MDIParent1.PodaciAll.PodaciE3.AgrejanoKorisno
        MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.PovrsinaKondicioniranogDijelaZone = DecTempZone

        DecTempZone = MDIParent1.PodaciAll.PodaciE3.ZapreminaGrejanogProstora
        MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.ZapreminaKondicioniranogDijelaZone = DecTempZone

        DecTempZone = MDIParent1.PodaciAll.PodaciE3.PovrsinaOmotaca
        MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.PovrsinaOmotacaKondicioniranogDijelaZone = DecTempZone

        ' Redraws the property grid so it shows the values just assigned to the object.
        PropertyGridOpstiPodaciZone.Refresh()

        ' The grid is written after the object is filled, so the cells show the same values as the
        ' properties. Setting cells in code raises no click or key event. Row 13 of the matrix
        ' therefore keeps the previous zone code until the next click or key release in this grid,
        ' or until the form closes.
        DataGridViewOpstiPodaciZoneCG.Item("ColumnOpstiPodaciZoneTip", 0).Value = MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.TipZone
        DataGridViewOpstiPodaciZoneCG.Item("ColumnOpstiPodaciZoneNamjena", 0).Value = MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.NamjenaZone
        DataGridViewOpstiPodaciZoneCG.Item("ColumnOpstiPodaciZoneFaktorOblika", 0).Value = MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.FaktorOblikaZone
        ' The glazing factor is not assigned above, so this cell receives whatever value the
        ' object already holds.
        DataGridViewOpstiPodaciZoneCG.Item("ColumnOpstiPodaciZoneFaktorZastakljenja", 0).Value = MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.FaktorZastakljenjaZone
        DataGridViewOpstiPodaciZoneCG.Item("ColumnOpstiPodaciZonePovrsinaKondicioniranogDijela", 0).Value = MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.PovrsinaKondicioniranogDijelaZone
        DataGridViewOpstiPodaciZoneCG.Item("ColumnOpstiPodaciZoneZapreminaKondicioniranogDijela", 0).Value = MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.ZapreminaKondicioniranogDijelaZone
        DataGridViewOpstiPodaciZoneCG.Item("ColumnOpstiPodaciZonePovrsinaOmotacaKondicioniranogDijela", 0).Value = MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.PovrsinaOmotacaKondicioniranogDijelaZone


    End Sub



    ''' <summary>
    ''' Any cell click, header cells included, rebuilds the energy grid's code and stores it at
    ''' matrix column 3.
    ''' </summary>
    Private Sub DataGridViewEnergijaCG_CellMouseClick(ByVal sender As Object, _
                ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) _
                Handles DataGridViewEnergijaCG.CellMouseClick

        SubSaveGrid(DataGridViewEnergijaCG, TextBoxEnergijaCGcode, EnergijaCGcode, 13, 3)

    End Sub

    ''' <summary>
    ''' Key release covers changes made from the keyboard, which raise no mouse click.
    ''' </summary>
    Private Sub DataGridViewEnergijaCG_KeyUp(ByVal sender As Object, _
               ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridViewEnergijaCG.KeyUp

        SubSaveGrid(DataGridViewEnergijaCG, TextBoxEnergijaCGcode, EnergijaCGcode, 13, 3)

    End Sub

    ''' <summary>
    ''' Description text goes to the column right after its grid's code column, here 4 after the
    ''' energy grid's 3.
    ''' </summary>
    Private Sub TextBoxEnergijaCGopis_TextChanged(ByVal sender As Object, _
                ByVal e As System.EventArgs) Handles TextBoxEnergijaCGopis.TextChanged

        ' TextChanged also fires when text is assigned in code. While OnLoadBoolean is True,
        ' neither the variable nor the matrix is changed.
        If OnLoadBoolean = True Then Exit Sub
        ' sender is typed Object, so .text is resolved at run time.
        EnergijaCGopis = sender.text
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 4) = EnergijaCGopis

    End Sub

    Private Sub DataGridViewOIEcg_CellMouseClick(ByVal sender As Object, _
                ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) _
                Handles DataGridViewOIEcg.CellMouseClick

        ' Same pattern as the energy grid, with code column 5; its description box writes column
        ' 6.
        SubSaveGrid(DataGridViewOIEcg, TextBoxOIEcgCode, OIEcgCode, 13, 5)

    End Sub

    Private Sub DataGridViewOIEcg_KeyUp(ByVal sender As Object, _
               ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridViewOIEcg.KeyUp

        SubSaveGrid(DataGridViewOIEcg, TextBoxOIEcgCode, OIEcgCode, 13, 5)

    End Sub

    Private Sub TextBoxOIEcgOpis_TextChanged(ByVal sender As Object, _
               ByVal e As System.EventArgs) Handles TextBoxOIEcgOpis.TextChanged

        If OnLoadBoolean = True Then Exit Sub
        OIEcgOpis = sender.text
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 6) = OIEcgOpis

    End Sub

    Private Sub DataGridViewPasivnaCG_CellMouseClick(ByVal sender As Object, _
                ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) _
                Handles DataGridViewPasivnaCG.CellMouseClick

        ' Code column 7; the matching description box writes column 8.
        SubSaveGrid(DataGridViewPasivnaCG, TextBoxPasivnaCgCode, PasivnaCgCode, 13, 7)

    End Sub

    Private Sub DataGridViewPasivnaCG_KeyUp(ByVal sender As Object, _
                ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridViewPasivnaCG.KeyUp

        SubSaveGrid(DataGridViewPasivnaCG, TextBoxPasivnaCgCode, PasivnaCgCode, 13, 7)

    End Sub

    Private Sub TextBoxPasivnaCgOpis_TextChanged(ByVal sender As Object, _
                ByVal e As System.EventArgs) Handles TextBoxPasivnaCgOpis.TextChanged

        If OnLoadBoolean = True Then Exit Sub
        PasivnaCgOpis = sender.text
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 8) = PasivnaCgOpis

    End Sub


    Private Sub DataGridViewGeneratorEnergijeCG_CellMouseClick(ByVal sender As Object, _
                ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) _
                Handles DataGridViewGeneratorEnergijeCG.CellMouseClick

        ' Code column 9; the matching description box writes column 10.
        SubSaveGrid(DataGridViewGeneratorEnergijeCG, TextBoxGeneratorEnergijeCgCode, RazvodRegulacijaCGcode, 13, 9)

    End Sub

    Private Sub DataGridViewGeneratorEnergije_KeyUp(ByVal sender As Object, _
               ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridViewGeneratorEnergijeCG.KeyUp

        SubSaveGrid(DataGridViewGeneratorEnergijeCG, TextBoxGeneratorEnergijeCgCode, RazvodRegulacijaCGcode, 13, 9)

    End Sub

    Private Sub TextBoxGeneratorEnergijeCgOpis_TextChanged(ByVal sender As Object, _
                ByVal e As System.EventArgs) Handles TextBoxGeneratorEnergijeCgOpis.TextChanged

        If OnLoadBoolean = True Then Exit Sub
        GeneratorEnergijeCGopis = sender.text
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 10) = GeneratorEnergijeCGopis

    End Sub

    Private Sub DataGridViewRazvodRegulacijaCG_CellMouseClick(ByVal sender As Object, _
                ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) _
                Handles DataGridViewRazvodRegulacijaCG.CellMouseClick

        ' Code column 11; the matching description box writes column 12.
        SubSaveGrid(DataGridViewRazvodRegulacijaCG, TextBoxRazvodRegulacijaCgCode, RazvodRegulacijaCGcode, 13, 11)

    End Sub

    Private Sub DataGridViewRazvodregulacijaCG_KeyUp(ByVal sender As Object, _
               ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridViewRazvodRegulacijaCG.KeyUp

        SubSaveGrid(DataGridViewRazvodRegulacijaCG, TextBoxRazvodRegulacijaCgCode, RazvodRegulacijaCGcode, 13, 11)

    End Sub

    Private Sub TextBoxRazvodRegulacijaCgOpis_TextChanged(ByVal sender As Object, _
                ByVal e As System.EventArgs) Handles TextBoxRazvodRegulacijaCgOpis.TextChanged

        If OnLoadBoolean = True Then Exit Sub
        RazvodRegulacijaCGopis = sender.text
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 12) = RazvodRegulacijaCGopis

    End Sub

    Private Sub DataGridViewVentilacijaInfiltracijaCG_CellMouseClick(ByVal sender As Object, _
                ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) _
                Handles DataGridViewVentilacijaInfiltracijaCG.CellMouseClick

        ' Code column 13; the matching description box writes column 14.
        SubSaveGrid(DataGridViewVentilacijaInfiltracijaCG, TextBoxVentilacijaInfiltracijaCgCode, VentilacijaInfiltracijaCGcode, 13, 13)

    End Sub

    Private Sub DataGridViewVentilacijaInfiltracijaCG_KeyUp(ByVal sender As Object, _
               ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridViewVentilacijaInfiltracijaCG.KeyUp

        SubSaveGrid(DataGridViewVentilacijaInfiltracijaCG, TextBoxVentilacijaInfiltracijaCgCode, VentilacijaInfiltracijaCGcode, 13, 13)

    End Sub

    Private Sub TextBoxVentilacijaInfiltracijaCgOpis_TextChanged(ByVal sender As Object, _
                ByVal e As System.EventArgs) Handles TextBoxVentilacijaInfiltracijaCgOpis.TextChanged

        If OnLoadBoolean = True Then Exit Sub
        VentilacijaInfiltracijaCGopis = sender.text
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 14) = VentilacijaInfiltracijaCGopis

    End Sub

    Private Sub DataGridViewRezimRadaCG_CellMouseClick(ByVal sender As Object, _
                ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) _
                Handles DataGridViewRezimRadaCG.CellMouseClick

        ' Code column 15; the matching description box writes column 16.
        SubSaveGrid(DataGridViewRezimRadaCG, TextBoxRezimRadaCgCode, RezimRadaCGcode, 13, 15)

    End Sub

    Private Sub DataGridViewRezimRadaCG_KeyUp(ByVal sender As Object, _
               ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridViewRezimRadaCG.KeyUp

        SubSaveGrid(DataGridViewRezimRadaCG, TextBoxRezimRadaCgCode, RezimRadaCGcode, 13, 15)

    End Sub

    Private Sub TextBoxRezimRadaCgOpis_TextChanged(ByVal sender As Object, _
                ByVal e As System.EventArgs) Handles TextBoxRezimRadaCgOpis.TextChanged

        If OnLoadBoolean = True Then Exit Sub
        RezimRadaCGopis = sender.text
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 16) = RezimRadaCGopis

    End Sub

    Private Sub DataGridViewSistemRasvjeteCG_CellMouseClick(ByVal sender As Object, _
                ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) _
                Handles DataGridViewSistemRasvjeteCG.CellMouseClick

        ' RowIndex is -1 for a column-header click, so only clicks on real rows change the row
        ' that the two lighting OK buttons write into.
        If e.RowIndex >= 0 Then SistemRasvjeteSelectedRow = e.RowIndex

        ' Code column 17; the matching description box writes column 18.
        SubSaveGrid(DataGridViewSistemRasvjeteCG, TextBoxSistemRasvjeteCgCode, SistemRasvjeteCGcode, 13, 17)

    End Sub

    Private Sub DataGridViewSistemRasvjeteCG_KeyUp(ByVal sender As Object, _
               ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridViewSistemRasvjeteCG.KeyUp

        SubSaveGrid(DataGridViewSistemRasvjeteCG, TextBoxSistemRasvjeteCgCode, SistemRasvjeteCGcode, 13, 17)

    End Sub

    Private Sub TextBoxSistemRasvjeteCgOpis_TextChanged(ByVal sender As Object, _
                ByVal e As System.EventArgs) Handles TextBoxSistemRasvjeteCgOpis.TextChanged

        If OnLoadBoolean = True Then Exit Sub
        SistemRasvjeteCGopis = sender.text
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 18) = SistemRasvjeteCGopis

    End Sub


    Private Sub DataGridViewOpremaUredjajiCG_CellMouseClick(ByVal sender As Object, _
                ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) _
                Handles DataGridViewOpremaUredjajiCG.CellMouseClick

        ' Code column 19; the matching description box writes column 20.
        SubSaveGrid(DataGridViewOpremaUredjajiCG, TextBoxOpremaUredjajiCgCode, OpremaUredjajiCGcode, 13, 19)

    End Sub

    Private Sub DataGridViewOpremaUredjajiCG_KeyUp(ByVal sender As Object, _
               ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridViewOpremaUredjajiCG.KeyUp

        SubSaveGrid(DataGridViewOpremaUredjajiCG, TextBoxOpremaUredjajiCgCode, OpremaUredjajiCGcode, 13, 19)

    End Sub

    Private Sub TextBoxOpremaUredjajiCgOpis_TextChanged(ByVal sender As Object, _
                ByVal e As System.EventArgs) Handles TextBoxOpremaUredjajiCgOpis.TextChanged

        If OnLoadBoolean = True Then Exit Sub
        OpremaUredjajiCGopis = sender.text
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 20) = OpremaUredjajiCGopis

    End Sub

    ''' <summary>
    ''' Builds a grid's code, shows it in the grid's text box and stores it in
    ''' Rezerva1StringMatrix(i, j). The handlers in this class pass i = 13 and an odd j from 3 to
    ''' 21, one per grid. MyGridCode is read right after SubWriteGridCode(MyGrid), so that call must
    ''' come first for the text box to show this grid's code. MyGrid and MyTextBox are typed Object,
    ''' so their members are resolved at run time.
    ''' </summary>
    Public Sub SubSaveGrid(ByVal MyGrid As Object, ByVal MyTextBox As Object, _
                ByVal MyCode As String, ByVal i As Int32, ByVal j As Int32)

        Call SubWriteGridCode(MyGrid)
        MyTextBox.Text = MyGridCode
        ' The value stored is the text box's text, so the matrix holds exactly what the user sees
        ' in the box.
        MyCode = MyTextBox.Text
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(i, j) = MyCode

    End Sub


    ''' <summary>
    ''' Writes the chosen luminaire type into the lighting grid row last clicked, held in
    ''' SistemRasvjeteSelectedRow. With nothing chosen in the combo box, SelectedIndex is -1 and
    ''' only a prompt is shown. This cell write raises no click or key event, so the grid's stored
    ''' code is updated on the next click, key release or close.
    ''' </summary>
    Private Sub ButtonSistemRasvjeteTipoviSvjetiljkiOK_Click(ByVal sender As Object, _
                   ByVal e As System.EventArgs) _
                   Handles ButtonSistemRasvjeteTipoviSvjetiljkiOK.Click

        If ComboBoxTipoviSvjetiljki.SelectedIndex >= 0 Then
            DataGridViewSistemRasvjeteCG.Item("ColumnSistemRasvjeteTipoviSvjetiljki", SistemRasvjeteSelectedRow).Value = ComboBoxTipoviSvjetiljki.Text
        Else
            MsgBox("Izaberite...")
        End If

    End Sub

    ''' <summary>
    ''' Same flow as the luminaire button, for the regulation column of the same selected row.
    ''' </summary>
    Private Sub ButtonSistemRasvjeteRegulacijaOK_Click(ByVal sender As Object, _
                   ByVal e As System.EventArgs) _
                   Handles ButtonSistemRasvjeteRegulacijaOK.Click

        If ComboBoxSistemRasvjeteRegulacija.SelectedIndex >= 0 Then
            DataGridViewSistemRasvjeteCG.Item("ColumnSistemRasvjeteRegulacija", SistemRasvjeteSelectedRow).Value = ComboBoxSistemRasvjeteRegulacija.Text
        Else
            MsgBox("Izaberite...")
        End If

    End Sub

    Private Sub DataGridViewOpstiPodaciZoneCG_CellMouseClick(ByVal sender As Object, _
                    ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) _
                    Handles DataGridViewOpstiPodaciZoneCG.CellMouseClick

        ' Zone grid code goes to column 21. This grid has no description box, so no even column is
        ' written for it.
        SubSaveGrid(DataGridViewOpstiPodaciZoneCG, TextBoxOpstiPodaciZoneCGcode, OpstiPodaciZoneCGcode, 13, 21)

    End Sub

    Private Sub DataGridViewOpstiPodaciZoneCG_KeyUp(ByVal sender As Object, _
                   ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridViewOpstiPodaciZoneCG.KeyUp

        SubSaveGrid(DataGridViewOpstiPodaciZoneCG, TextBoxOpstiPodaciZoneCGcode, OpstiPodaciZoneCGcode, 13, 21)

    End Sub

    Private Sub DataGridViewOpstiPodaciZoneCG_CellContentClick(ByVal sender As Object, _
                ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
                Handles DataGridViewOpstiPodaciZoneCG.CellContentClick

    End Sub

    Private Sub ButtonAutoValues_Click(ByVal sender As Object, _
                   ByVal e As System.EventArgs) Handles ButtonAutoValues.Click

        ' Prefills the zone grid from other forms' values. The matrix entry for this grid is
        ' updated only by a later click, key release or form close.
        SubAutoValuesZoneCG()

    End Sub

End Class

' Supplies the form's construction-type choices and its tooltip texts in the language chosen on
' FormIntro. SubTipGradnje fills TipGradnjeMatrix with three construction types (rows 0 to 2) in
' eight language columns (1 to 8). SubWriteTipGradnje then copies the column for FormIntro.Jezik
' into ComboBoxTipGradnje, so the matrix must be filled first. SubJezikToolTip sets the tooltips
' separately and can show them in English whatever the interface language is.
Imports EvdaRen.JezikNamespace
Partial Public Class FormL1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The row index is the construction type, from massive (0) to light (2), and the column index
    ''' is the language code. Columns 3 and 6 hold the same English text, and column 0 is not
    ''' written here.
    ''' </summary>
    Sub SubTipGradnje()
        TipGradnjeMatrix(0, 1) = "Teški tip gradnje" 'srpski
        TipGradnjeMatrix(0, 2) = "Тешки тип градње" 'cirilica
        TipGradnjeMatrix(0, 3) = "Massive construction type" 'eng
        TipGradnjeMatrix(0, 4) = "Teški tip na gradba" 'makedonski
        TipGradnjeMatrix(0, 5) = "Тешки тип на градба" 'cirilica
        TipGradnjeMatrix(0, 6) = "Massive construction type" 'eng
        TipGradnjeMatrix(0, 7) = "Tipi masiv i konstruksionit " 'albanski
        TipGradnjeMatrix(0, 8) = "Massive tipul constructiei" 'romanian

        TipGradnjeMatrix(1, 1) = "Srednje-teški tip gradnje" 'srpski
        TipGradnjeMatrix(1, 2) = "Средње-тешки тип градње" 'cirilica
        TipGradnjeMatrix(1, 3) = "Semi massive construction type" 'engleski
        TipGradnjeMatrix(1, 4) = "Sredne-teški tip na gradba" 'makedonski
        TipGradnjeMatrix(1, 5) = "Средне-тешки тип на градба" 'cirilica
        TipGradnjeMatrix(1, 6) = "Semi massive construction type" 'eng
        TipGradnjeMatrix(1, 7) = "Tipi mesatarisht i rëndë i konstruksionit " 'albanski
        TipGradnjeMatrix(1, 8) = "Semi massive tipul constructiei" 'romanian

        TipGradnjeMatrix(2, 1) = "Laki tip gradnje" 'srpski
        TipGradnjeMatrix(2, 2) = "Лаки тип градње" 'cirilica
        TipGradnjeMatrix(2, 3) = "Light construction type" 'engleski
        TipGradnjeMatrix(2, 4) = "Laki tip na gradba" 'makedonski
        TipGradnjeMatrix(2, 5) = "Лаки тип на градба" 'cirilica
        TipGradnjeMatrix(2, 6) = "Light construction type" 'eng
        TipGradnjeMatrix(2, 7) = "Tipi i lehtë i konstruksionit " 'albanski
        TipGradnjeMatrix(2, 8) = "Light tipul constructiei" 'romanian
    End Sub
    Sub SubWriteTipGradnje()
        ComboBoxTipGradnje.Items.Clear()
        Dim i As Integer
        Dim Jezik As Integer
        Jezik = FormIntro.Jezik
        ' Stops at the first empty entry. In VB an unset (Nothing) string also compares equal to
        ' "", so if SubTipGradnje has not run yet the combo box stays empty.
        For i = 0 To 2
            If TipGradnjeMatrix(i, Jezik) = "" Then
                Exit For
            End If
            ComboBoxTipGradnje.Items.Add(TipGradnjeMatrix(i, Jezik))
        Next
        ' TipGradnje is used as the row index for the displayed text. For example, TipGradnje 1
        ' with Jezik 3 shows "Semi massive construction type".
        ComboBoxTipGradnje.Text = TipGradnjeMatrix(TipGradnje, Jezik)
    End Sub
    Sub SubJezikToolTip()
        Dim Jezik As Integer
        ' Column 3 holds the English texts, so it is used when the intro form asks for English
        ' tooltips. Otherwise the tooltips follow the interface language.
        If FormIntro.ToolTipOnEnglish = True Then
            Jezik = 3 'English
        Else
            Jezik = FormIntro.Jezik
        End If
        ' Every input combo box and tree view gets the same generic Izaberite prompt. Each result
        ' label below gets its own explanatory text.
        ToolTip1.SetToolTip(ComboBoxZgradaPostojecaNova, ModuleJezik.Izaberite(Jezik))
        ToolTip1.SetToolTip(ComboBoxNamenaZgrade, ModuleJezik.Izaberite(Jezik))
        ToolTip1.SetToolTip(ComboBoxNamenaZgradeZaEnergetskiRazred, ModuleJezik.Izaberite(Jezik))
        ToolTip1.SetToolTip(ComboBoxLokacija, ModuleJezik.Izaberite(Jezik))
        ToolTip1.SetToolTip(ComboBoxTipZgradeVetar, ModuleJezik.Izaberite(Jezik))
        ToolTip1.SetToolTip(ComboBoxIzlozenostVetru, ModuleJezik.Izaberite(Jezik))
        ToolTip1.SetToolTip(ComboBoxBrojFasadaIzlozenihVetru, ModuleJezik.Izaberite(Jezik))
        ToolTip1.SetToolTip(TreeViewLokacija, ModuleJezik.Izaberite(Jezik))
        ToolTip1.SetToolTip(TreeView2, ModuleJezik.Izaberite(Jezik))
        ToolTip1.SetToolTip(ComboBoxTipGradnje, ModuleJezik.Izaberite(Jezik))
        ToolTip1.SetToolTip(ComboBoxBrojaDanaGrejanjaNedeljno, ModuleJezik.Izaberite(Jezik))
        ToolTip1.SetToolTip(ComboBoxBrojSatiGrejanjaDnevno, ModuleJezik.Izaberite(Jezik))
        ToolTip1.SetToolTip(ComboBoxFormulaTauH0krozTau, ModuleJezik.Izaberite(Jezik))
        ToolTip1.SetToolTip(LabelQhInterm, ModuleJezik.PotrebnaEnergijaZaGrejanjeSaUracunatimPrekidima(Jezik))
        ToolTip1.SetToolTip(LabelQhIntermSpec, ModuleJezik.SpecificnaPotrebnaEnergijaZaGrejanjeSaUracunatimPrekidima(Jezik))
        ToolTip1.SetToolTip(LabelFaktorIskoriscenjaDobitakaToplote, ModuleJezik.FaktorIskoriscenjaDobitakaToplote(Jezik))
        ToolTip1.SetToolTip(LabelOdnosBrojaSatiGrejanja, ModuleJezik.OdnosBrojaSatiGrejanjaPremaUkupnomBrojuSati(Jezik))
        ToolTip1.SetToolTip(LabelVremenskaKonstanta, ModuleJezik.VremenskaKonstanta(Jezik))
        ToolTip1.SetToolTip(LabelRedukcioniFaktorGrejanja, ModuleJezik.RedukcioniFaktorGrejanja(Jezik))
    End Sub
End Class

' Rebuilds three combo box item lists with texts that helper functions return for FormIntro.Jezik.
' Each method saves the selected index, clears and re-adds the items in a fixed order, then
' restores the index, so a selection survives by position.
Imports EvdaRen.JezikNamespace

Partial Public Class FormSistemi
    Inherits System.Windows.Forms.Form

    Sub SubWriteEnergent()

        Dim i As Integer
        With CObj(Me.ComboBoxEnergent)
            ' Read before Clear, which drops the selection; it is -1 when nothing is chosen, and
            ' restoring -1 leaves the box empty.
            i = Me.ComboBoxEnergent.SelectedIndex
            .Items.Clear()
            ' Index 0 is the "-" placeholder; reordering these adds shifts what a restored index
            ' points at.
            .Items.Add("-")
            .Items.Add(UljeZaLozenje(FormIntro.Jezik))
            .Items.Add(Gas(FormIntro.Jezik))
            .Items.Add(Ugalj(FormIntro.Jezik))
            .Items.Add(DrvenaBiomasa(FormIntro.Jezik))
            .Items.Add(ElektricnaEnergija(FormIntro.Jezik))
            .Items.Add(DaljinskoGrejanjeNaFosilnaGoriva(FormIntro.Jezik))
            .Items.Add(DaljinskoGrejanjeKogeneracijom(FormIntro.Jezik))
            .SelectedIndex = i
        End With

    End Sub

    Sub SubWriteVentEnergent()

        Dim i As Integer
        With CObj(Me.ComboBoxVentEnergent)
            ' Same item order as SubWriteEnergent, so index 2 means the same entry in both boxes.
            i = Me.ComboBoxVentEnergent.SelectedIndex
            .Items.Clear()
            .Items.Add("-")
            .Items.Add(UljeZaLozenje(FormIntro.Jezik))
            .Items.Add(Gas(FormIntro.Jezik))
            .Items.Add(Ugalj(FormIntro.Jezik))
            .Items.Add(DrvenaBiomasa(FormIntro.Jezik))
            .Items.Add(ElektricnaEnergija(FormIntro.Jezik))
            .Items.Add(DaljinskoGrejanjeNaFosilnaGoriva(FormIntro.Jezik))
            .Items.Add(DaljinskoGrejanjeKogeneracijom(FormIntro.Jezik))
            .SelectedIndex = i
        End With


    End Sub

    Sub SubWriteSTVnacinProracuna()

        Dim i As Integer
        With CObj(Me.ComboBoxSTVnacinProracuna)
            ' Access through CObj is late-bound and returns Object, hence CInt.
            i = CInt(.SelectedIndex)
            .Items.Clear()
            .Items.Add(PremaFunkciji(FormIntro.Jezik))
            .Items.Add(PremaPovrsini(FormIntro.Jezik))
            .SelectedIndex = i
        End With

    End Sub

End Class

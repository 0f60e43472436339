' Rebuilds the item lists of two combo boxes, space purpose and system type, with captions in the
' language held in FormIntro.Jezik, while keeping each box's current choice. Each method saves
' SelectedIndex, clears and refills the list in a fixed order, then restores the index. A choice
' therefore survives a language change because it is matched by position, not by text.
Imports EvdaRen.JezikNamespace.ModuleJezik

Partial Public Class FormSistemi
    Inherits System.Windows.Forms.Form

    '---------------------------------------------------------------------------------
    '
    '                      SISTEMI GREJANJA I HLADJENJA
    '
    '---------------------------------------------------------------------------------

    Public Sub SubWriteSTVnamenaProstora()

        Dim comboUfa As Integer
        ' Declared as Object, so the Items and SelectedIndex calls are bound late, at run time.
        Dim combo As Object = ComboBoxSTVnamenaProstora
        ' Clearing the list resets SelectedIndex to -1, so the index is read first. An empty
        ' choice stays -1 and is restored as -1.
        comboUfa = combo.SelectedIndex

        With combo
            .Items.Clear()
            ' "-" takes index 0, so captions start at 1. Inserting or reordering Adds changes what
            ' a restored index points to.
            .Items.Add("-")
            .Items.Add(JednoporodicneKuce(FormIntro.Jezik))
            .Items.Add(ViseporodicneKuce(FormIntro.Jezik))
            .Items.Add(OpstinskiObjekti(FormIntro.Jezik))
            .Items.Add(DecijaObdanista(FormIntro.Jezik))
            .Items.Add(Skole(FormIntro.Jezik))
            .Items.Add(Fakulteti(FormIntro.Jezik))
            .Items.Add(Bolnice(FormIntro.Jezik))
            .Items.Add(DomoviZaStare(FormIntro.Jezik))
            .Items.Add(Pansioni(FormIntro.Jezik))
            .Items.Add(Hoteli(FormIntro.Jezik))
            .Items.Add(Restorani(FormIntro.Jezik))
            .Items.Add(JavnaMesta(FormIntro.Jezik))
            .Items.Add(SportskiObjekti(FormIntro.Jezik))
            .Items.Add(KomercijalneZgrade(FormIntro.Jezik))
            .Items.Add(ZatvoreniBazeni(FormIntro.Jezik))
        End With

        ' The list has 16 items in every language, so any saved index from 0 to 15 maps back to
        ' the same entry.
        combo.SelectedIndex = comboUfa

    End Sub

    Public Sub SubWriteSTVtipSistema()

        Dim comboUfa As Integer
        Dim combo As Object = ComboBoxSTVtipSistema
        ' Same save, clear, refill and restore order as above. Here there are 8 items, so saved
        ' indices run from 0 to 7.
        comboUfa = combo.SelectedIndex

        With combo
            .Items.Clear()
            .Items.Add("-")
            .Items.Add(CentralnoGrejanje(FormIntro.Jezik))
            .Items.Add(PodstanicaSaIzmenjivacem(FormIntro.Jezik))
            .Items.Add(SpostvenoCentralnoGrejanje(FormIntro.Jezik))
            .Items.Add(Kotlovi(FormIntro.Jezik))
            .Items.Add(ToplotnaPumpa(FormIntro.Jezik))
            .Items.Add(ElektricnaEnergija(FormIntro.Jezik))
            .Items.Add(Drugo(FormIntro.Jezik))
        End With

        combo.SelectedIndex = comboUfa

    End Sub

End Class

' Handles the location and wind-exposure inputs on this form. Picking a location stores its name
' and 1-based index in the shared MDIParent1.PodaciAll data, runs the country-specific data
' loader, and then runs a fixed chain of recalculations across FormE5, FormLV and the PodaciE3
' data: transmission, air changes, days per month, solar and internal gains, and primary and total
' energy. The wind-exposure, building-type and facade-count lists each store their choice and
' rerun only the ventilation and energy part of that chain. While OnLoadBoolean is set, the
' location handler does nothing and the other handlers skip the final total recalculation.
Partial Public Class FormL1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the full location update only after loading has finished, then mirrors the chosen
    ''' location into FormMakPasos and the reference links.
    ''' </summary>
    Private Sub ComboBoxLokacija_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxLokacija.SelectedIndexChanged 'upload lokacije

        If OnLoadBoolean = True Then Exit Sub

        ' From here on, a step that raises an error is skipped and execution continues with the
        ' next line, so later steps still run.
        On Error Resume Next
        sender.backcolor = boja0

        SubPromenaLokacije(sender, e)

        SubHDD()

        MDIParent1.PodaciAll.PodaciE3.SubTransmisijaButton()

        SubCalcEnergijaAll()


        ' Gives the general-data grid 30 rows before the climate-zone cell is written, so a
        ' RowKlimatskaZona index below 30 addresses an existing row.
        FormMakPasos.DataGridViewOpstiPodaci.RowCount = 30
        FormMakPasos.DataGridViewOpstiPodaci.Item("ColumnVrednost", FormMakPasos.RowKlimatskaZona).Value = sender.text

        FormMakPasos.SubWriteCodeStr1()



        ' WikipediaMatrix and GMapsMatrix are read 1-based, so list index 0 reads entry 1.
        LinkLabelWikipedia.text = WikipediaMatrix(ComboBoxLokacija.selectedindex + 1)


        LinkLabelGMaps.text = GMapsMatrix(ComboBoxLokacija.selectedindex + 1)

        Me.BringToFront()


        Me.Cursor = Cursors.Arrow

    End Sub
    ''' <summary>
    ''' Recalculation chain run after a location's climate data has been loaded; each step reads
    ''' values set by the steps before it.
    ''' </summary>
    Public Sub SubPromenaLokacijePom()



        'sub  Temperature and time parameters
        If MDIParent1.PodaciAll.PodaciL1.Tprojektna < -15 Then
            MDIParent1.PodaciAll.PodaciL1.DanaVlazenja = 60
            MDIParent1.PodaciAll.PodaciL1.DanaIsusenja = 60
            MDIParent1.PodaciAll.PodaciL1.TeDif = -10
        Else
            MDIParent1.PodaciAll.PodaciL1.DanaVlazenja = 60
            MDIParent1.PodaciAll.PodaciL1.DanaIsusenja = 90
            MDIParent1.PodaciAll.PodaciL1.TeDif = -5
        End If

        PropertyGrid1.Refresh()

        MDIParent1.PodaciAll.PodaciE3.SubTransmisijaButton()

        FormLV.SubCalc()

        ' Rule set 2 computes air changes from wind exposure and window tightness only; every
        ' other rule set also uses the building type and the number of exposed facades.
        Select Case FormIntro.PropisiSelected
            Case Is = 2
                SubBrojIzmenaVazduhaCG(MDIParent1.PodaciAll.PodaciL1.SelectedIzlozenostVetru, MDIParent1.PodaciAll.PodaciE3.SelectedZaptivenostProzora)
            Case Else
                SubBrojIzmenaVazduha(True, MDIParent1.PodaciAll.PodaciL1.SelectedTipZgrade, MDIParent1.PodaciAll.PodaciL1.SelectedIzlozenostVetru, MDIParent1.PodaciAll.PodaciL1.BrojFasadaIzlozenihVetru, MDIParent1.PodaciAll.PodaciE3.SelectedZaptivenostProzora)
        End Select



        FormE5.SubKoeficijenatVentilacionogGubitka()


        SubDanaUmesecu()


        MDIParent1.PodaciAll.PodaciE3.SubSolarniDobitak()

        FormE5.SubCalcDobiciLjudiOprema()


        FormE5.SubPotrosnjaPrimarneEnergije()
        FormE5.SubPotrosnjaUkupneEnergije()

        ' Shows the combined loss coefficient divided by 1000. For example, 4500 + 1500 gives
        ' 6000, which is shown as 6.
        FormE5.TextBoxDD_Qgub.Text = (FormE5.KoeficijenatTransmisionogGubitkaUkupni + FormE5.KoeficijenatVentilacionogGubitka) / 1000

        ' Runs last so the totals use every value recalculated above.
        SubCalcEnergijaAll()


    End Sub

    ''' <summary>
    ''' Stores the selection, loads data for the country chosen in FormIntro, then runs the shared
    ''' recalculation.
    ''' </summary>
    Public Sub SubPromenaLokacije(ByVal sender As Object, ByVal e As System.EventArgs)

        Me.Cursor = Cursors.WaitCursor
        ' Shows the 1-based index, so the first entry displays 1.
        LabelIndex.Text = sender.SelectedIndex + 1
        MDIParent1.PodaciAll.PodaciL1.Lokacija = ComboBoxLokacija.Text
        MDIParent1.PodaciAll.PodaciL1.SelectedLokacija = sender.SelectedIndex + 1

        'sub temperatura spoljasnosi vazduha

        Dim broj, j, sl, sun As Integer



        ' Countries 0 to 5 each have a loader. Any other value loads nothing, but the construction
        ' type and the recalculation below still run.
        Select Case FormIntro.DrzavaSelectedCase

            Case Is = 0 ' Srbija

                SubLokacijeSrbijeData(sender.SelectedIndex + 1)


                ' Unless solar data was entered by hand, Serbian locations always use solar table
                ' 0.
                If ManualSolarData = False Then
                    FormE5.ComboBoxSolarTabela.SelectedIndex = 0
                End If


            Case Is = 1 ' Crna Gora

                broj = sender.SelectedIndex + 1
                SubLokacijeCrneGoreData(broj)

                If ManualSolarData = False Then
                    ' Maps the Montenegrin location to a solar table. Locations 1 and 4–10 use
                    ' table 1, locations 2 and 11 use table 2, and locations 3 and 12–21 use table
                    ' 3. A number outside 1–21 leaves sun at its default of 0. For example,
                    ' location 11 selects table 2.
                    Select Case broj
                        Case 1
                            sun = 1
                        Case 2
                            sun = 2
                        Case 3
                            sun = 3
                        Case 4
                            sun = 1
                        Case 5
                            sun = 1
                        Case 6
                            sun = 1
                        Case 7
                            sun = 1
                        Case 8
                            sun = 1
                        Case 9
                            sun = 1
                        Case 10
                            sun = 1
                        Case 11
                            sun = 2
                        Case 12
                            sun = 3
                        Case 13
                            sun = 3
                        Case 14
                            sun = 3
                        Case 15
                            sun = 3
                        Case 16
                            sun = 3
                        Case 17
                            sun = 3
                        Case 18
                            sun = 3
                        Case 19
                            sun = 3
                        Case 20
                            sun = 3
                        Case 21
                            sun = 3
                    End Select
                    FormE5.ComboBoxSolarTabela.SelectedIndex = sun

                End If


            Case Is = 2 ' BG


                ' Stores the 1-based zone before the loader runs.
                BGzona = sender.SelectedIndex + 1 'BG zona
                SubLokacijeBugarskaData(sender.SelectedIndex + 1)



            Case Is = 3 'Macedonia

                SubLokacijeMakedonijaData(sender.SelectedIndex + 1)

                SubGodisnjeTemperature(sender.SelectedIndex + 1)

                SubSelectLokacijeMakedonija(sender.SelectedIndex + 1)



            Case Is = 4 ' Albania

                ' The monthly heating days first: SubLokacijeAlbanijaData derives the shares from them.
                SubGodisnjeTemperature(sender.SelectedIndex + 1)


                SubLokacijeAlbanijaData(sender.SelectedIndex + 1)

                If ManualSolarData = False Then
                    ' Unless solar data was entered by hand, Albanian locations use solar table
                    ' 13.
                    FormE5.ComboBoxSolarTabela.SelectedIndex = 13
                End If


                ' Reads the Albanian radiation data, writes it into the grid, then redraws the
                ' picture box so it shows the new values.
                FormSuncevoZracenjeOpste.SubSuncevoZracenjeReadAlbaniaMeteonorm()
                FormSuncevoZracenjeOpste.SubSuncevoZracenjeInGridWrite()
                FormSuncevoZracenjeOpste.PictureBox1.Refresh()


            Case Is = 5 ' rumunija

                SubLokacijeRumunijaData(sender.SelectedIndex + 1)

                SubGodisnjeTemperature(sender.SelectedIndex + 1)

                ' Places the map marker 4 pixels left of and above Xcoord, Ycoord, and labels it
                ' with the location name.
                FormMapa.RadioButton1.Left = Xcoord - 4
                FormMapa.RadioButton1.Top = Ycoord - 4
                FormMapa.RadioButton1.Text = Lokacija


        End Select


        ' Reapplies the current construction type after the country data has changed.
        SubSelectTipKonstrukcije(TipKonstrukcije, TipK)

        SubPromenaLokacijePom()

        ' Runs for every country after the recalculation, using the combo's own index rather than
        ' sender.
        SubGodisnjeTemperature(ComboBoxLokacija.SelectedIndex + 1)

        Me.Cursor = Cursors.Arrow
    End Sub

    '##########################################
    Public Sub SubPromenaLokacijeList(ByVal sender As Object, ByVal e As System.EventArgs, ByVal MyTag As Integer)


        ' MyTag is the 1-based location number, and the name is read from LokacijeMatrix in the
        ' current language column.
        Me.Cursor = Cursors.WaitCursor
        LabelIndex.Text = MyTag
        MDIParent1.PodaciAll.PodaciL1.Lokacija = LokacijeMatrix(MyTag, FormIntro.Jezik)
        MDIParent1.PodaciAll.PodaciL1.SelectedLokacija = MyTag
        ' Always loads Serbian location data, whatever country is selected, and sets no solar
        ' table.
        SubLokacijeSrbijeData(MyTag)

        'sub  Temperature and time parameters
        If MDIParent1.PodaciAll.PodaciL1.Tprojektna < -15 Then
            ' Same design-temperature thresholds and values as in SubPromenaLokacijePom.
            MDIParent1.PodaciAll.PodaciL1.DanaVlazenja = 60
            MDIParent1.PodaciAll.PodaciL1.DanaIsusenja = 60
            MDIParent1.PodaciAll.PodaciL1.TeDif = -10
        Else
            MDIParent1.PodaciAll.PodaciL1.DanaVlazenja = 60
            MDIParent1.PodaciAll.PodaciL1.DanaIsusenja = 90
            MDIParent1.PodaciAll.PodaciL1.TeDif = -5
        End If

        PropertyGrid1.Refresh()

        MDIParent1.PodaciAll.PodaciE3.SubTransmisijaButton()

        FormLV.SubCalc()

        Select Case FormIntro.PropisiSelected
            Case Is = 2
                SubBrojIzmenaVazduhaCG(MDIParent1.PodaciAll.PodaciL1.SelectedIzlozenostVetru, MDIParent1.PodaciAll.PodaciE3.SelectedZaptivenostProzora)
            Case Else
                SubBrojIzmenaVazduha(True, MDIParent1.PodaciAll.PodaciL1.SelectedTipZgrade, MDIParent1.PodaciAll.PodaciL1.SelectedIzlozenostVetru, MDIParent1.PodaciAll.PodaciL1.BrojFasadaIzlozenihVetru, MDIParent1.PodaciAll.PodaciE3.SelectedZaptivenostProzora)
        End Select


        FormE5.SubKoeficijenatVentilacionogGubitka()


        SubDanaUmesecu()


        MDIParent1.PodaciAll.PodaciE3.SubSolarniDobitak()

        FormE5.SubCalcDobiciLjudiOprema()


        FormE5.SubPotrosnjaPrimarneEnergije()
        FormE5.SubPotrosnjaUkupneEnergije()

        ' Same combined loss display as in SubPromenaLokacijePom, followed by the total
        ' recalculation.
        FormE5.TextBoxDD_Qgub.Text = (FormE5.KoeficijenatTransmisionogGubitkaUkupni + FormE5.KoeficijenatVentilacionogGubitka) / 1000

        SubCalcEnergijaAll()

        Me.Cursor = Cursors.Arrow
    End Sub
    ''' <summary>
    ''' F1 opens the wind-exposure help page from the Help folder next to the application in the
    ''' help form's browser.
    ''' </summary>
    Private Sub ComboBoxIzlozenostVetru_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBoxIzlozenostVetru.KeyUp
        If e.KeyCode = Keys.F1 Then
            sfHelp.WebBrowser1.Navigate(My.Application.Info.DirectoryPath & "/Help/Vetar2.htm")
            sfHelp.Show()
        End If
    End Sub


    ''' <summary>
    ''' Hover colour boja2; leaving the control restores boja0.
    ''' </summary>
    Private Sub ComboBoxIzlozenostVetru_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxIzlozenostVetru.MouseHover
        sender.backcolor = boja2
    End Sub

    Private Sub ComboBoxIzlozenostVetru_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxIzlozenostVetru.MouseLeave
        sender.backcolor = boja0
    End Sub

    Private Sub ComboBoxIzlozenostVetru_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxIzlozenostVetru.SelectedIndexChanged

        ' Refilling the list (SubWriteIzlozenostVetru) clears the selection first; that keeps the
        ' stored exposure.
        If sender.SelectedIndex < 0 Then Exit Sub

        ' Stored 1-based, so the first list entry is exposure 1.
        MDIParent1.PodaciAll.PodaciL1.SelectedIzlozenostVetru = sender.SelectedIndex + 1
        sender.backcolor = boja0

        Select Case FormIntro.PropisiSelected
            Case Is = 2
                SubBrojIzmenaVazduhaCG(MDIParent1.PodaciAll.PodaciL1.SelectedIzlozenostVetru, MDIParent1.PodaciAll.PodaciE3.SelectedZaptivenostProzora)
            Case Else
                SubBrojIzmenaVazduha(True, MDIParent1.PodaciAll.PodaciL1.SelectedTipZgrade, MDIParent1.PodaciAll.PodaciL1.SelectedIzlozenostVetru, MDIParent1.PodaciAll.PodaciL1.BrojFasadaIzlozenihVetru, MDIParent1.PodaciAll.PodaciE3.SelectedZaptivenostProzora)
        End Select

        ' Only the ventilation loss and the energy totals depend on exposure, so transmission and
        ' solar gains are not recalculated here.
        FormE5.SubKoeficijenatVentilacionogGubitka()
        FormE5.SubPotrosnjaPrimarneEnergije()
        FormE5.SubPotrosnjaUkupneEnergije()

        ' Skipped while the form is loading.
        If OnLoadBoolean = False Then SubCalcEnergijaAll()


    End Sub

    Private Sub ComboBoxTipZgradeVetar_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBoxTipZgradeVetar.KeyUp
        If e.KeyCode = Keys.F1 Then
            sfHelp.WebBrowser1.Navigate(My.Application.Info.DirectoryPath & "/Help/Vetar1.htm")
            sfHelp.Show()
        End If
    End Sub

    Private Sub ComboBoxTipZgradeVetar_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxTipZgradeVetar.MouseHover
        sender.backcolor = boja2
    End Sub

    Private Sub ComboBoxTipZgradeVetar_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxTipZgradeVetar.MouseLeave
        sender.backcolor = boja0
    End Sub

    ''' <summary>
    ''' Same flow as the exposure handler, but it stores the 1-based building type.
    ''' </summary>
    Private Sub ComboBoxTipZgrade_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxTipZgradeVetar.SelectedIndexChanged
        ' Refilling the list (SubWriteTipZgrade) clears the selection first; that keeps the type.
        If sender.SelectedIndex < 0 Then Exit Sub
        MDIParent1.PodaciAll.PodaciL1.SelectedTipZgrade = sender.SelectedIndex + 1
        sender.backcolor = boja0

        Select Case FormIntro.PropisiSelected
            Case Is = 2
                SubBrojIzmenaVazduhaCG(MDIParent1.PodaciAll.PodaciL1.SelectedIzlozenostVetru, MDIParent1.PodaciAll.PodaciE3.SelectedZaptivenostProzora)
            Case Else
                SubBrojIzmenaVazduha(True, MDIParent1.PodaciAll.PodaciL1.SelectedTipZgrade, MDIParent1.PodaciAll.PodaciL1.SelectedIzlozenostVetru, MDIParent1.PodaciAll.PodaciL1.BrojFasadaIzlozenihVetru, MDIParent1.PodaciAll.PodaciE3.SelectedZaptivenostProzora)
        End Select

        FormE5.SubKoeficijenatVentilacionogGubitka()
        FormE5.SubPotrosnjaPrimarneEnergije()
        FormE5.SubPotrosnjaUkupneEnergije()

        If OnLoadBoolean = False Then SubCalcEnergijaAll()

    End Sub

    Private Sub ComboBoxBrojFasadaIzlozenihVetru_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBoxBrojFasadaIzlozenihVetru.KeyUp
        If e.KeyCode = Keys.F1 Then
            sfHelp.WebBrowser1.Navigate(My.Application.Info.DirectoryPath & "/Help/Vetar3.htm")
            sfHelp.Show()
        End If
    End Sub

    Private Sub ComboBoxBrojFasadaIzlozenihVetru_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxBrojFasadaIzlozenihVetru.MouseHover
        sender.backcolor = boja2
    End Sub

    Private Sub ComboBoxBrojFasadaIzlozenihVetru_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxBrojFasadaIzlozenihVetru.MouseLeave
        sender.backcolor = boja0

    End Sub

    ''' <summary>
    ''' Only the text "1" gives one exposed facade; any other text, including empty, gives 2.
    ''' </summary>
    Private Sub ComboBoxBrojFasadaIzlozenihVetru_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxBrojFasadaIzlozenihVetru.SelectedIndexChanged
        If sender.text = "1" Then
            MDIParent1.PodaciAll.PodaciL1.BrojFasadaIzlozenihVetru = 1
        Else
            MDIParent1.PodaciAll.PodaciL1.BrojFasadaIzlozenihVetru = 2
        End If
        sender.backcolor = boja0

        Select Case FormIntro.PropisiSelected
            Case Is = 2
                SubBrojIzmenaVazduhaCG(MDIParent1.PodaciAll.PodaciL1.SelectedIzlozenostVetru, MDIParent1.PodaciAll.PodaciE3.SelectedZaptivenostProzora)
            Case Else
                SubBrojIzmenaVazduha(True, MDIParent1.PodaciAll.PodaciL1.SelectedTipZgrade, MDIParent1.PodaciAll.PodaciL1.SelectedIzlozenostVetru, MDIParent1.PodaciAll.PodaciL1.BrojFasadaIzlozenihVetru, MDIParent1.PodaciAll.PodaciE3.SelectedZaptivenostProzora)
        End Select


        FormE5.SubKoeficijenatVentilacionogGubitka()
        FormE5.SubPotrosnjaPrimarneEnergije()
        FormE5.SubPotrosnjaUkupneEnergije()

        ' Totals are recalculated only after loading has finished.
        If OnLoadBoolean = False Then SubCalcEnergijaAll()

    End Sub

    ''' <summary>
    ''' Val turns the node tag into a number; a tag with no leading digits gives 0. The node text is
    ''' passed as the construction name.
    ''' </summary>
    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect

        SubSelectTipKonstrukcije(Val(e.Node.Tag), e.Node.Text)

    End Sub


End Class

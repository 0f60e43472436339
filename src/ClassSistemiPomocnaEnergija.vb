''' <summary>
''' Stores auxiliary energy inputs for heating, cooling, ventilation and STV components, sums them
''' into group and overall totals, and derives losses, final energy, primary energy and CO2
''' emission. Each writable property validates its value, stores it in its field, mirrors it into
''' row 5 of PodaciE3.Rezerva1DecimalMatrix, and then calls the matching group sum. Every group sum
''' ends by calling SubPomocnaEnergija, which recomputes the derived values and pushes them into the
''' balance grid on FormSistemi. Writing a public field directly skips the matrix copy and all
''' recalculation, so totals stay stale until one of the Sub methods runs.
''' </summary>
Public Class ClassSistemiPomocnaEnergija

    ''' <summary>
    ''' Sum of the four group totals, assigned only in SubPomocnaEnergija, so it reflects group
    ''' totals as they stood at its last call.
    ''' </summary>
    Public PomocnaEnergija As Decimal
    ''' <summary>
    ''' Factor used to derive losses as total times (1 - value). With 0.8 the losses are 20 percent
    ''' of the total, and with 1 they are zero. The setter rejects only negative values.
    ''' </summary>
    Public PomocnaEnergijaEfikasnostSistema As Decimal
    Public PomocnaEnergijaGubiciSistema As Decimal

    ''' <summary>
    ''' Total plus losses, so at efficiency 0.8 a total of 50 gives 50 + 10 = 60.
    ''' </summary>
    Public PomocnaEnergijaFinalna As Decimal
    ''' <summary>
    ''' Total multiplied by SelKoef. It is computed from PomocnaEnergija, not from
    ''' PomocnaEnergijaFinalna.
    ''' </summary>
    Public PomocnaEnergijaPrimarna As Decimal
    ''' <summary>
    ''' Primary energy multiplied by SelCO2.
    ''' </summary>
    Public PomocnaEnergijaEmisijaCO2 As Decimal

    ''' <summary>
    ''' Sum of the seven heating component fields below it, recomputed only by
    ''' SubPomocnaEnergijaZaGrejanje.
    ''' </summary>
    Public PomocnaEnergijaZaGrejanje As Decimal
    Public PomocnaEnergijaZaGrejanjeZaKotlove As Decimal
    Public PomocnaEnergijaZaGrejanjeZaSolarniSistem As Decimal
    Public PomocnaEnergijaZaGrejanjeZaMotoreToplotnePumpe As Decimal
    Public PomocnaEnergijaZaGrejanjeZaPreuzimanjeDaljinskogGrejanja As Decimal
    Public PomocnaEnergijaZaGrejanjeZaPumpe As Decimal
    Public PomocnaEnergijaZaGrejanjeZaVentilatore As Decimal
    Public PomocnaEnergijaZaGrejanjeZaVlazenje As Decimal
    ''' <summary>
    ''' Sum of the three cooling component fields below it, recomputed only by
    ''' SubPomocnaEnergijaZaHladjenje.
    ''' </summary>
    Public PomocnaEnergijaZaHladjenje As Decimal
    Public PomocnaEnergijaZaHladjenjeZaMotore As Decimal
    Public PomocnaEnergijaZaHladjenjeZaPumpe As Decimal
    Public PomocnaEnergijaZaHladjenjeZaVentilatore As Decimal
    ''' <summary>
    ''' Entered directly rather than summed, so it has no group Sub and its setter goes straight to
    ''' SubPomocnaEnergija.
    ''' </summary>
    Public PomocnaEnergijaZaVentilaciju As Decimal
    ''' <summary>
    ''' Sum of the generator and circulator fields, recomputed only by SubPomocnaEnergijaZaSTV.
    ''' </summary>
    Public PomocnaEnergijaZaSTV As Decimal
    Public PomocnaEnergijaZaSTVzaGenerator As Decimal
    Public PomocnaEnergijaZaSTVzaCirkulator As Decimal

    ''' <summary>
    ''' Primary energy factor and CO2 factor, overwritten on every SubPomocnaEnergija call from
    ''' FormIntro.PropisiSelected. Any value set from outside lasts only until the next
    ''' recalculation.
    ''' </summary>
    Public SelKoef As Decimal
    Public SelCO2 As Decimal

#Region "Properties"

    ''' <summary>
    ''' Read-only, so the property grid shows the computed total but cannot edit it.
    ''' </summary>
    <JezikNamespace.PomocnaEnergija()> <System.ComponentModel.Category("00.")> Public ReadOnly Property PropPomocnaEnergija() As Decimal
        Get
            Return (PomocnaEnergija)
        End Get
    End Property

    ''' <summary>
    ''' Negative input shows a message box and leaves the field, the matrix and the totals
    ''' unchanged. Zero is accepted. Efficiency affects only the top-level derived values, so the
    ''' setter calls SubPomocnaEnergija and skips the group sums.
    ''' </summary>
    <System.ComponentModel.Category("00.")> <JezikNamespace.EfikasnostSistema()> Public Property PropPomocnaEnergijaEfikasnostSitema() As Decimal
        Get
            Return (PomocnaEnergijaEfikasnostSistema)
        End Get
        Set(ByVal Value As Decimal)
            If Value < 0 Then
                MsgBox("Value < 0 !!!", MsgBoxStyle.OkOnly)
            Else
                PomocnaEnergijaEfikasnostSistema = Value
                ' Column 28 of row 5 holds efficiency. Columns 15 to 27 hold the component inputs
                ' of this class, in declaration order.
                MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(5, 28) = PomocnaEnergijaEfikasnostSistema
                SubPomocnaEnergija()
                FormSistemi.PropertyGridPomocnaEnergija.Refresh()
            End If
        End Set
    End Property

    <JezikNamespace.GubiciSistemaPomocneEnergije()> <System.ComponentModel.Category("00.")> Public ReadOnly Property PropPomocnaEnergijaGubiciSistema() As Decimal
        Get
            Return (PomocnaEnergijaGubiciSistema)
        End Get
    End Property

    <JezikNamespace.PomocnaEnergijaFinalna()> <System.ComponentModel.Category("00.")> Public ReadOnly Property PropPomocnaEnergijaFinalna() As Decimal
        Get
            Return (PomocnaEnergijaFinalna)
        End Get
    End Property

    <JezikNamespace.PomocnaEnergijaZaGrejanje()> <System.ComponentModel.Category("01.")> Public ReadOnly Property PropPomocnaEnergijaZaGrejanje() As Decimal
        Get
            Return (PomocnaEnergijaZaGrejanje)
        End Get
    End Property

    ''' <summary>
    ''' Each heating component setter follows the same pattern. It validates the value, stores it,
    ''' copies it to matrix columns 15 to 21, and then recomputes the heating group, which in turn
    ''' recomputes the grand total.
    ''' </summary>
    <JezikNamespace.PomocnaEnergijaZaGrejanjeZaKotlove()> <System.ComponentModel.Category("01.")> Public Property PropPomocnaEnergijaZaGrejanjeZaKotlove() As Decimal
        Get
            Return (PomocnaEnergijaZaGrejanjeZaKotlove)
        End Get
        Set(ByVal Value As Decimal)
            If Value < 0 Then
                MsgBox("Value < 0 !!!", MsgBoxStyle.OkOnly)
            Else
                PomocnaEnergijaZaGrejanjeZaKotlove = Value
                ' The matrix copy must come before the recalculation, and it happens only for
                ' accepted values. A rejected negative leaves the stored copy as it was.
                MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(5, 15) = PomocnaEnergijaZaGrejanjeZaKotlove
                SubPomocnaEnergijaZaGrejanje()
                FormSistemi.PropertyGridPomocnaEnergija.Refresh()
            End If
        End Set
    End Property

    <JezikNamespace.PomocnaEnergijaZaGrejanjeZaSolarniSistem()> <System.ComponentModel.Category("01.")> Public Property PropPomocnaEnergijaZaGrejanjeZaSolarniSistem() As Decimal
        Get
            Return (PomocnaEnergijaZaGrejanjeZaSolarniSistem)
        End Get
        Set(ByVal Value As Decimal)
            If Value < 0 Then
                MsgBox("Value < 0 !!!", MsgBoxStyle.OkOnly)
            Else
                PomocnaEnergijaZaGrejanjeZaSolarniSistem = Value
                MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(5, 16) = PomocnaEnergijaZaGrejanjeZaSolarniSistem
                SubPomocnaEnergijaZaGrejanje()
                FormSistemi.PropertyGridPomocnaEnergija.Refresh()
            End If
        End Set
    End Property

    <JezikNamespace.PomocnaEnergijaZaGrejanjeZaMotoreToplotnePumpe()> <System.ComponentModel.Category("01.")> Public Property PropPomocnaEnergijaZaGrejanjeZaMotoreToplotnePumpe() As Decimal
        Get
            Return (PomocnaEnergijaZaGrejanjeZaMotoreToplotnePumpe)
        End Get
        Set(ByVal Value As Decimal)
            If Value < 0 Then
                MsgBox("Value < 0 !!!", MsgBoxStyle.OkOnly)
            Else
                PomocnaEnergijaZaGrejanjeZaMotoreToplotnePumpe = Value
                MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(5, 17) = PomocnaEnergijaZaGrejanjeZaMotoreToplotnePumpe
                SubPomocnaEnergijaZaGrejanje()
                FormSistemi.PropertyGridPomocnaEnergija.Refresh()
            End If
        End Set
    End Property

    <JezikNamespace.PomocnaEnergijaZaGrejanjeZaPreuzimanjeDaljinskogGrejanja()> <System.ComponentModel.Category("01.")> Public Property PropPomocnaEnergijaZaGrejanjeZaPreuzimanjeDaljinskogGrejanja() As Decimal
        Get
            Return (PomocnaEnergijaZaGrejanjeZaPreuzimanjeDaljinskogGrejanja)
        End Get
        Set(ByVal Value As Decimal)
            If Value < 0 Then
                MsgBox("Value < 0 !!!", MsgBoxStyle.OkOnly)
            Else
                PomocnaEnergijaZaGrejanjeZaPreuzimanjeDaljinskogGrejanja = Value
                MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(5, 18) = PomocnaEnergijaZaGrejanjeZaPreuzimanjeDaljinskogGrejanja
                SubPomocnaEnergijaZaGrejanje()
                FormSistemi.PropertyGridPomocnaEnergija.Refresh()
            End If
        End Set
    End Property

    <JezikNamespace.PomocnaEnergijaZaGrejanjeZaPumpe()> <System.ComponentModel.Category("01.")> Public Property PropPomocnaEnergijaZaGrejanjeZaPumpe() As Decimal
        Get
            Return (PomocnaEnergijaZaGrejanjeZaPumpe)
        End Get
        Set(ByVal Value As Decimal)
            If Value < 0 Then
                MsgBox("Value < 0 !!!", MsgBoxStyle.OkOnly)
            Else
                PomocnaEnergijaZaGrejanjeZaPumpe = Value
                MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(5, 19) = PomocnaEnergijaZaGrejanjeZaPumpe
                SubPomocnaEnergijaZaGrejanje()
                FormSistemi.PropertyGridPomocnaEnergija.Refresh()
            End If
        End Set
    End Property

    <JezikNamespace.PomocnaEnergijaZaGrejanjeZaVentilatore()> <System.ComponentModel.Category("01.")> Public Property PropPomocnaEnergijaZaGrejanjeZaVentilatore() As Decimal
        Get
            Return (PomocnaEnergijaZaGrejanjeZaVentilatore)
        End Get
        Set(ByVal Value As Decimal)
            If Value < 0 Then
                MsgBox("Value < 0 !!!", MsgBoxStyle.OkOnly)
            Else
                PomocnaEnergijaZaGrejanjeZaVentilatore = Value
                MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(5, 20) = PomocnaEnergijaZaGrejanjeZaVentilatore
                SubPomocnaEnergijaZaGrejanje()
                FormSistemi.PropertyGridPomocnaEnergija.Refresh()
            End If
        End Set
    End Property

    <JezikNamespace.PomocnaEnergijaZaGrejanjeZaVlazenje()> <System.ComponentModel.Category("01.")> Public Property PropPomocnaEnergijaZaGrejanjeZaVlazenje() As Decimal
        Get
            Return (PomocnaEnergijaZaGrejanjeZaVlazenje)
        End Get
        Set(ByVal Value As Decimal)
            If Value < 0 Then
                MsgBox("Value < 0 !!!", MsgBoxStyle.OkOnly)
            Else
                PomocnaEnergijaZaGrejanjeZaVlazenje = Value
                MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(5, 21) = PomocnaEnergijaZaGrejanjeZaVlazenje
                SubPomocnaEnergijaZaGrejanje()
                FormSistemi.PropertyGridPomocnaEnergija.Refresh()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Read-only group total. Its components are edited through the three properties that follow.
    ''' </summary>
    <JezikNamespace.PomocnaEnergijaZaHladjenje()> <System.ComponentModel.Category("02.")> Public ReadOnly Property PropPomocnaEnergijaZaHladjenje() As Decimal
        Get
            Return (PomocnaEnergijaZaHladjenje)
        End Get
    End Property

    ''' <summary>
    ''' Cooling component setters write matrix columns 22 to 24 and recompute through
    ''' SubPomocnaEnergijaZaHladjenje.
    ''' </summary>
    <JezikNamespace.PomocnaEnergijaZaHladjenjeZaMotore()> <System.ComponentModel.Category("02.")> Public Property PropPomocnaEnergijaZaHladjenjeZaMotore() As Decimal
        Get
            Return (PomocnaEnergijaZaHladjenjeZaMotore)
        End Get
        Set(ByVal Value As Decimal)
            If Value < 0 Then
                MsgBox("Value < 0 !!!", MsgBoxStyle.OkOnly)
            Else
                PomocnaEnergijaZaHladjenjeZaMotore = Value
                MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(5, 22) = PomocnaEnergijaZaHladjenjeZaMotore
                SubPomocnaEnergijaZaHladjenje()
                FormSistemi.PropertyGridPomocnaEnergija.Refresh()
            End If
        End Set
    End Property

    <JezikNamespace.PomocnaEnergijaZaHladjenjeZaPumpe()> <System.ComponentModel.Category("02.")> Public Property PropPomocnaEnergijaZaHladjenjeZaPumpe() As Decimal
        Get
            Return (PomocnaEnergijaZaHladjenjeZaPumpe)
        End Get
        Set(ByVal Value As Decimal)
            If Value < 0 Then
                MsgBox("Value < 0 !!!", MsgBoxStyle.OkOnly)
            Else
                PomocnaEnergijaZaHladjenjeZaPumpe = Value
                MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(5, 23) = PomocnaEnergijaZaHladjenjeZaPumpe
                SubPomocnaEnergijaZaHladjenje()
                FormSistemi.PropertyGridPomocnaEnergija.Refresh()
            End If
        End Set
    End Property

    <JezikNamespace.PomocnaEnergijaZaHladjenjeZaVentilatore()> <System.ComponentModel.Category("02.")> Public Property PropPomocnaEnergijaZaHladjenjeZaVentilatore() As Decimal
        Get
            Return (PomocnaEnergijaZaHladjenjeZaVentilatore)
        End Get
        Set(ByVal Value As Decimal)
            If Value < 0 Then
                MsgBox("Value < 0 !!!", MsgBoxStyle.OkOnly)
            Else
                PomocnaEnergijaZaHladjenjeZaVentilatore = Value
                MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(5, 24) = PomocnaEnergijaZaHladjenjeZaVentilatore
                SubPomocnaEnergijaZaHladjenje()
                FormSistemi.PropertyGridPomocnaEnergija.Refresh()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Writes column 25. No component sum exists for this group, so it calls SubPomocnaEnergija
    ''' directly.
    ''' </summary>
    <JezikNamespace.PomocnaEnergijaZaVentilaciju()> <System.ComponentModel.Category("03.")> Public Property PropPomocnaEnergijaZaVentilaciju() As Decimal
        Get
            Return (PomocnaEnergijaZaVentilaciju)
        End Get
        Set(ByVal Value As Decimal)
            If Value < 0 Then
                MsgBox("Value < 0 !!!", MsgBoxStyle.OkOnly)
            Else
                PomocnaEnergijaZaVentilaciju = Value
                MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(5, 25) = PomocnaEnergijaZaVentilaciju
                ' Calling a group Sub here would not refresh this value, because ventilation is
                ' used as entered in the grand total.
                SubPomocnaEnergija()
                FormSistemi.PropertyGridPomocnaEnergija.Refresh()
            End If
        End Set
    End Property

    <JezikNamespace.PomocnaEnergijaZaSTV()> <System.ComponentModel.Category("04.")> Public ReadOnly Property PropPomocnaEnergijaZaSTV() As Decimal
        Get
            Return (PomocnaEnergijaZaSTV)
        End Get
    End Property

    ''' <summary>
    ''' STV setters write columns 26 and 27 and recompute through SubPomocnaEnergijaZaSTV.
    ''' </summary>
    <JezikNamespace.PomocnaEnergijaZaSTVzaGenerator()> <System.ComponentModel.Category("04.")> Public Property PropPomocnaEnergijaZaSTVzaGenerator() As Decimal
        Get
            Return (PomocnaEnergijaZaSTVzaGenerator)
        End Get
        Set(ByVal Value As Decimal)
            If Value < 0 Then
                MsgBox("Value < 0 !!!", MsgBoxStyle.OkOnly)
            Else
                PomocnaEnergijaZaSTVzaGenerator = Value
                MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(5, 26) = PomocnaEnergijaZaSTVzaGenerator
                SubPomocnaEnergijaZaSTV()
                FormSistemi.PropertyGridPomocnaEnergija.Refresh()
            End If
        End Set
    End Property

    <JezikNamespace.PomocnaEnergijaZaSTVzaCirkulator()> <System.ComponentModel.Category("04.")> Public Property PropPomocnaEnergijaZaSTVzaCirkulator() As Decimal
        Get
            Return (PomocnaEnergijaZaSTVzaCirkulator)
        End Get
        Set(ByVal Value As Decimal)
            If Value < 0 Then
                MsgBox("Value < 0 !!!", MsgBoxStyle.OkOnly)
            Else
                PomocnaEnergijaZaSTVzaCirkulator = Value
                MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(5, 27) = PomocnaEnergijaZaSTVzaCirkulator
                SubPomocnaEnergijaZaSTV()
                FormSistemi.PropertyGridPomocnaEnergija.Refresh()
            End If
        End Set
    End Property

#End Region

#Region "Subs"

    ''' <summary>
    ''' Recomputes only the heating group, then cascades to the grand total. The other groups
    ''' contribute whatever their fields currently hold.
    ''' </summary>
    Public Sub SubPomocnaEnergijaZaGrejanje()

        ' Example: boilers 10, pumps 5 and fans 3, with the rest 0, give a heating total of 18.
        PomocnaEnergijaZaGrejanje = PomocnaEnergijaZaGrejanjeZaKotlove + _
                                    PomocnaEnergijaZaGrejanjeZaSolarniSistem + _
                                    PomocnaEnergijaZaGrejanjeZaMotoreToplotnePumpe + _
                                    PomocnaEnergijaZaGrejanjeZaPreuzimanjeDaljinskogGrejanja + _
                                    PomocnaEnergijaZaGrejanjeZaPumpe + _
                                    PomocnaEnergijaZaGrejanjeZaVentilatore + _
                                    PomocnaEnergijaZaGrejanjeZaVlazenje

        ' Without this call the group total would change but the grand total, the derived values
        ' and the balance grid would not.
        SubPomocnaEnergija()

    End Sub

    Public Sub SubPomocnaEnergijaZaHladjenje()

        ' Example: motors 4, pumps 2 and fans 1 give a cooling total of 7.
        PomocnaEnergijaZaHladjenje = PomocnaEnergijaZaHladjenjeZaMotore + PomocnaEnergijaZaHladjenjeZaPumpe + PomocnaEnergijaZaHladjenjeZaVentilatore
        SubPomocnaEnergija()

    End Sub

    Public Sub SubPomocnaEnergijaZaSTV()

        ' Example: generator 6 and circulator 2 give an STV total of 8.
        PomocnaEnergijaZaSTV = PomocnaEnergijaZaSTVzaGenerator + PomocnaEnergijaZaSTVzaCirkulator
        SubPomocnaEnergija()

    End Sub


    ''' <summary>
    ''' Derives all top-level values from the current group totals, selects factors by regulation,
    ''' and pushes the results to the forms. It must run after any group total changes.
    ''' </summary>
    Public Sub SubPomocnaEnergija()

        ' Uses the group fields as stored. A group whose Sub has not run since its inputs changed
        ' contributes its old total.
        PomocnaEnergija = PomocnaEnergijaZaGrejanje + _
                          PomocnaEnergijaZaHladjenje + _
                          PomocnaEnergijaZaVentilaciju + _
                          PomocnaEnergijaZaSTV

        ' Example: a total of 100 at efficiency 0.9 gives losses of 100 × 0.1 = 10 and a final
        ' value of 110. An efficiency above 1 would make the losses negative.
        PomocnaEnergijaGubiciSistema = PomocnaEnergija * (1 - PomocnaEnergijaEfikasnostSistema)
        PomocnaEnergijaFinalna = PomocnaEnergija + PomocnaEnergijaGubiciSistema

        Dim Propisi As Integer
        Propisi = FormIntro.PropisiSelected

        ' A selection of 2 picks factors 2.4 and 0.49. Every other value, including 0 or an unset
        ' selection, falls to 2.5 and 0.53.
        Select Case Propisi
            Case 2
                SelKoef = 2.4D
                SelCO2 = 0.49D
            Case Else
                SelKoef = 2.5D
                SelCO2 = 0.53D
        End Select

        ' Example with the default factors: a total of 100 gives primary energy 250 and CO2 250 ×
        ' 0.53 = 132.5. With selection 2 it gives 240 and 117.6.
        PomocnaEnergijaPrimarna = PomocnaEnergija * SelKoef
        PomocnaEnergijaEmisijaCO2 = PomocnaEnergijaPrimarna * SelCO2

        ' Refreshes the grid here so that every caller sees the new derived values, not only the
        ' setters.
        FormSistemi.PropertyGridPomocnaEnergija.Refresh()

        ' The five cells of row BilansRowPomocna receive strings formatted with two decimals, not
        ' decimals. Code that later reads these cells sees rounded text.
        FormSistemi.DataGridViewBilans.Item("ColumnAutoNd", FormSistemi.BilansRowPomocna).Value = Format(PomocnaEnergija, "0.00")
        FormSistemi.DataGridViewBilans.Item("ColumnAutoSys", FormSistemi.BilansRowPomocna).Value = Format(PomocnaEnergijaGubiciSistema, "0.00")
        FormSistemi.DataGridViewBilans.Item("ColumnAutoSum", FormSistemi.BilansRowPomocna).Value = Format(PomocnaEnergijaFinalna, "0.00")
        FormSistemi.DataGridViewBilans.Item("ColumnAutoPrim", FormSistemi.BilansRowPomocna).Value = Format(PomocnaEnergijaPrimarna, "0.00")
        FormSistemi.DataGridViewBilans.Item("ColumnBilansAutoCO2", FormSistemi.BilansRowPomocna).Value = Format(PomocnaEnergijaEmisijaCO2, "0.00")

        ' Runs only after all five cells are written, so the balance totals include the new
        ' auxiliary row.
        FormSistemi.SubCalculateDataGridViewBilans()

        ' Redraws the picture on FormE2 so it reflects the recalculated balance.
        FormE2.PictureBoxSistemi.Refresh()

    End Sub

#End Region

End Class

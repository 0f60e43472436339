' Holds location, climate and project-description data for a building and can be serialized. Its
' property-grid members read from the shared MDIParent1.PodaciAll.PodaciL1 instance rather than
' from their own fields, so the grid shows whatever that instance holds. The inner design
' temperature is the one editable property, and changing it drives a recalculation chain across
' FormL1, FormLV and the transmission and energy routines. Helper routines fill wind-exposure and
' building-type text tables, pick a heating time from PodaciE3.Vreme, and set a label temperature
' from the building purpose codes.
Imports System.ComponentModel

<Serializable()> Public Class ClassL1
    '<Lokacija>
    <Bindable(True)> Public Lokacija As String
    <JezikNamespace.NazivMesta, Category("1. Lokacija")>
    ReadOnly Property PropLokacija() As String
        Get
            PropLokacija = MDIParent1.PodaciAll.PodaciL1.Lokacija
        End Get
    End Property

    '<Klimatske Zone>
    <Category("1. Lokacija"), DisplayName("Zone")>
    ReadOnly Property PropZone() As String
        Get
            ' The zone comes from ModulePodaci, not from this class's KlimatskaZona field.
            Return ModulePodaci.KlimatskaZona
        End Get
    End Property
    '</Klimatske Zone>

    '<TEMPERATURE - grejanje>
    Public LimitedBoolean As Boolean = False
    Public Tprojektna As Double = -12.1
    <Category("2. Parametri lokacije"), JezikNamespace.SpoljnaProjektnaTemperaturaZaGrejanje>
    ReadOnly Property PropTprojektna() As Decimal
        Get
            Return CType(MDIParent1.PodaciAll.PodaciL1.Tprojektna, Decimal)
        End Get
    End Property

    Public TprosecnaGrejnogPerioda As Decimal = CDec(5.6)
    <JezikNamespace.SpoljnaProsecnaTemperaturaUgrejnomPeriodu, Category("2. Parametri lokacije")>
    ReadOnly Property PropTprosecnaGrejnogPerioda() As Decimal
        Get
            Return MDIParent1.PodaciAll.PodaciL1.TprosecnaGrejnogPerioda
        End Get
    End Property

    Public BrojStepenDanaGrejanja As Integer = 2520
    <Category("2. Parametri lokacije"), JezikNamespace.BrojStepenDana>
    ReadOnly Property PropBrojStepenDanaGrejanja() As Decimal
        Get
            Return MDIParent1.PodaciAll.PodaciL1.BrojStepenDanaGrejanja
        End Get
    End Property

    Public BrojDanaGrejanja As Integer = 175
    <Category("2. Parametri lokacije"), JezikNamespace.BrojDanaGrejanja>
    ReadOnly Property PropBrojDanaGrejanja() As Decimal
        Get
            Return MDIParent1.PodaciAll.PodaciL1.BrojDanaGrejanja
        End Get
    End Property

    Public TProjektnaUnutrasnja As Double = 20
    <Category("2. Parametri lokacije"), JezikNamespace.UnutrasnjaProjektnaTemperatura>
    Property PropTProjektnaUnutrasnja() As Decimal
        Get
            Return CType(MDIParent1.PodaciAll.PodaciL1.TProjektnaUnutrasnja, Decimal)
        End Get
        Set(ByVal value As Decimal)
            ' An inner design temperature below 12 °C is reported and clamped to 12 before it is
            ' stored.
            If value < 12 Then
                MsgBox("Pravilnikom nisu predvidjene niže unutrašnje temperature od +12C")
                value = 12
            End If
            MDIParent1.PodaciAll.PodaciL1.TProjektnaUnutrasnja = value

            ' Only selection 1 of FormIntro.DrzavaSelectedCase reloads zone data, reselects the
            ' construction type and recomputes limit values with the new temperature. Selection 0
            ' and any other value go straight to the shared recalculation.
            Select Case FormIntro.DrzavaSelectedCase
                Case 0
                Case 1
                    '--------------------------
                    SubLokacijeCrneGoreData(FormL1.CGzona)

                    '-----------------------------
                    'biram Stari model nejasno zasto
                    '-----------------------------
                    FormL1.SubSelectTipKonstrukcije(FormL1.TipKonstrukcije, FormL1.TipK)
                    '-----------------------------
                    FormL1.SubUmaxCg(MDIParent1.PodaciAll.PodaciL1.TipObjekta, _
                                     FormL1.TipKonstrukcije, _
                                     FormL1.TipVentilisanosti, _
                                     FormL1.CGzona, _
                                     MDIParent1.PodaciAll.PodaciL1.TProjektnaUnutrasnja, _
                                     FormL1.PanelnoGrejanje)

            End Select

            ' Degree days are (inner temperature − mean heating-period outside temperature) ×
            ' heating days, taken from this instance's fields and rounded to a whole number on
            ' assignment. The defaults give (20 − 5.6) × 175 = 2520.
            BrojStepenDanaGrejanja = (TProjektnaUnutrasnja - TprosecnaGrejnogPerioda) * BrojDanaGrejanja

            ' After the grid refresh, the recalculation runs in a fixed order: FormL1's
            ' inner-temperature handler, transmission, FormLV, yearly temperatures for the
            ' selected location, HDD, transmission again, and finally total energy.
            FormL1.PropertyGrid1.Refresh()
            FormL1.SubPromenaTprojektneUnutrasnje2()
            MDIParent1.PodaciAll.PodaciE3.SubTransmisijaButton()
            FormLV.SubCalc()
            ' The location combo index is zero-based, so one is added before it is passed on.
            FormL1.SubGodisnjeTemperature(FormL1.ComboBoxLokacija.SelectedIndex + 1)
            FormL1.SubHDD()
            MDIParent1.PodaciAll.PodaciE3.SubTransmisijaButton()
            SubCalcEnergijaAll()


        End Set
    End Property


    '<TEMPERATURA ZA DIFUZIJU>
    Public TeDif As Decimal = -5

    <Category("2. Parametri lokacije"), JezikNamespace.SpoljnaProjektnaTemperaturaZaDifuziju>
    ReadOnly Property PropTeDif() As Decimal
        Get
            PropTeDif = MDIParent1.PodaciAll.PodaciL1.TeDif
        End Get
    End Property
    '</TEMPERATURA ZA DIFUZIJU>


    '<BROJ DANA GREJANJA>
    '<BROJ DANA VLAZENJA>
    Public DanaVlazenja As Integer = 60

    <JezikNamespace.BrojDanaVlazenja, Category("2. Parametri lokacije")>
    ReadOnly Property PropDanaVlazenja() As Decimal
        Get
            PropDanaVlazenja = MDIParent1.PodaciAll.PodaciL1.DanaVlazenja
        End Get
    End Property
    '</BROJ DANA VLAZENJA>
    Public DanaIsusenja As Integer = 90

    <Category("2. Parametri lokacije"), JezikNamespace.BrojDanaIsusenja>
    ReadOnly Property PropDanaIsusenja() As Decimal
        Get
            PropDanaIsusenja = MDIParent1.PodaciAll.PodaciL1.DanaIsusenja
        End Get
    End Property
    '</BROJ DANA GREJANJA>

    '<TEMPERATURA GREJANJE - HLADJENJE >
    '<TEMPERATURNA RAZLIKA ZA KONTINUALNO GREJANJE>

    <Category("2. Parametri lokacije"), JezikNamespace.TemperaturnaRazlikaZaGrejanje>
    ReadOnly Property DeltaT() As Double
        Get
            ' The difference between the inner design temperature and the mean heating-period
            ' outside temperature, rounded to three decimals. The defaults give 20 − 5.6 = 14.4.
            Dim x As Decimal
            x = MDIParent1.PodaciAll.PodaciL1.TProjektnaUnutrasnja - MDIParent1.PodaciAll.PodaciL1.TprosecnaGrejnogPerioda
            Return Format(x, "0.000")
        End Get
    End Property
    '</TEMPERATURA GREJANJE - HLADJENJE >

    '<POZICIJA SLIKE>

    Public Xcoord As Integer = 152

    <Category("3. koordinate"), DisplayName("x")>
    ReadOnly Property PropXcoord() As Double
        Get
            PropXcoord = MDIParent1.PodaciAll.PodaciL1.Xcoord
        End Get
    End Property

    Public Ycoord As Integer = 180

    <DisplayName("y"), Category("3. koordinate")>
    ReadOnly Property PropYcoord() As Double
        Get
            PropYcoord = MDIParent1.PodaciAll.PodaciL1.Ycoord
        End Get
    End Property
    '</POZICIJA SLIKE>

    '<VREME GREJANJA>
    Public ProsecanBrojDanaUmesecu As Double = 30.4
    Public VremeGrejanja As Double = 0
    ''' <summary>
    ''' Sets the heating time in hours from PodaciE3.Vreme. A value of 1 gives one day (24), 2 gives
    ''' an average month (30.4 × 24 = 729.6), and 3 gives the heating season (175 days gives 4200).
    ''' Any other value leaves the previous time unchanged.
    ''' </summary>
    Sub SubVremeGrejanja()
        Select Case MDIParent1.PodaciAll.PodaciE3.Vreme
            Case 1
                VremeGrejanja = 24
            Case 2
                VremeGrejanja = ProsecanBrojDanaUmesecu * 24
            Case 3
                VremeGrejanja = BrojDanaGrejanja * 24
        End Select
    End Sub
    '<VREME GREJANJA/>

    Public SelectedLokacija As Integer = 2

    Public KlimatskaZona As String = ""

    Public IzlozenostVetruMatrix(3, 10) As String
    ''' <summary>
    ''' Fills rows 1 to 3, columns 1 to 8, from three JezikNamespace lists indexed 1 to 8. Row 0,
    ''' column 0 and columns 9 and 10 stay Nothing.
    ''' </summary>
    Sub SubIzlozenostVetruSrbija()
        Dim i As Integer
        For i = 1 To 8
            IzlozenostVetruMatrix(1, i) = JezikNamespace.OtvorenPolozajZgrade(i)
            IzlozenostVetruMatrix(2, i) = JezikNamespace.UmerenoZaklonjenPolozaj(i)
            IzlozenostVetruMatrix(3, i) = JezikNamespace.VeomaZaklonjenPolozaj(i)
        Next
    End Sub
    Public SelectedIzlozenostVetru As Integer = 1

    Public BrojFasadaIzlozenihVetru As Integer = 1
    Public TipZgradeMatrix(2, 10) As String
    ''' <summary>
    ''' Fills rows 1 and 2, columns 1 to 8, the same way. Row 0, column 0 and columns 9 and 10 stay
    ''' Nothing.
    ''' </summary>
    Sub SubTipZgradeSrbija()
        Dim i As Integer
        For i = 1 To 8
            TipZgradeMatrix(1, i) = JezikNamespace.StambeneZgradeSaViseStanovaIprirodnomVentilacijom(i)
            TipZgradeMatrix(2, i) = JezikNamespace.PojedinacnePorodicneKuceSaPrirodnomVentilacijom(i)
        Next
    End Sub

    Public SelectedTipZgrade As Integer = 2

    Public HlanjacaBoolean As Boolean = False

    Public Investitor As String = ""
    Public Objekat As String = ""
    Public TipObjekta As Integer
    Public NamenaZgrade As Integer
    Public NamenaZgradeZaEnergetskiRazred As Integer = 0

    Sub SubProjektneTemperature(ByVal PropisiSelected As Integer)
        ' The key is the two purpose codes joined as text, so NamenaZgrade 1 with
        ' NamenaZgradeZaEnergetskiRazred 2 gives "12".
        Dim PodaciString As String = MDIParent1.PodaciAll.PodaciL1.NamenaZgrade & MDIParent1.PodaciAll.PodaciL1.NamenaZgradeZaEnergetskiRazred

        Dim TjTi As Integer
        ' Only regulation choice 2 picks a temperature. For 0, 1 or any other value, TjTi keeps
        ' its default of 0 and the label shows 0.
        Select Case PropisiSelected
            Case 0
            Case 1
            Case 2
                ' Keys 00, 01 and 14 give 19, key 12 gives 21, and keys 10, 11 and every other key
                ' give 20.
                Select Case PodaciString
                    Case "00" : TjTi = 19
                    Case "01" : TjTi = 19
                    Case "10" : TjTi = 20
                    Case "11" : TjTi = 20
                    Case "12" : TjTi = 21
                    Case "14" : TjTi = 19
                    Case Else : TjTi = 20
                End Select
        End Select
        FormL1.LabelTi.Text = TjTi
    End Sub

    Public Adresa As String = "", _
           Biro As String = "", _
           Projektant As String = "", _
           Proracunao As String = "", _
           Datum As String = ""

    '<Path>
    Public IDLokacije As Integer
    Public Putanja As String = ""
    Public Slika1 As String = ""
    Public Slika2 As String = ""
    Public Situacija As String = ""
    Public UsePutanjaBoolean As Boolean = True
    Public UseFileFolderBoolean As Boolean = True
    '</Path>
    Public TehnickiOpis As String = ""

End Class

' Holds the per-construction data for the calculation as public arrays indexed by construction
' type (0–25) and row (0–50), together with scalar results and option flags. It also exposes the
' selected cell through property-grid properties. Each property reads TipKonstrukcije and SelRow
' from the shared instance at MDIParent1.PodaciAll.PodaciE3 rather than from Me, so edits land in
' that instance's arrays whichever object the grid shows. Setters store the value first, then push
' it to open forms and re-run recalculations in a fixed order; the area, envelope and ventilation
' setters finish with ModuleFunkcije.SubCalcEnergijaAll. TipKonstrukcije and SelRow must point at
' the intended cell before any property is read or written.
<Serializable()> _
Partial Public Class ClassE3
    ''' <summary>
    ''' VB array bounds are inclusive, so every (25, 50) matrix here holds 26 construction types by
    ''' 51 rows, addressed as (TipKonstrukcije, SelRow); Bindable(True) marks this field for data
    ''' binding.
    ''' </summary>
    <System.ComponentModel.Bindable(True)> Public IDMatrix(25, 50) As String
    ''' <summary>
    ''' One entry per construction type (indices 0–25), kept beside the single scalar values
    ''' RsiKonstrukcije and RseKonstrukcije that start at 0.
    ''' </summary>
    Public RsiKonstrukcijeMatrix(25) As Double
    Public RseKonstrukcijeMatrix(25) As Double
    Public RsiKonstrukcije As Double = 0
    Public RseKonstrukcije As Double = 0

    ''' <summary>
    ''' Bounds (25, 5) give 26 construction types by 6 entries, a narrower second dimension than the
    ''' per-row matrices.
    ''' </summary>
    Public TipSklopaMatrix(25, 5) As String
    ''' <summary>
    ''' TipKonstrukcije and SelRow together select the cell that every property below reads and
    ''' writes; rows are 1-based here, so SelRow = 3 is grid row 2 in PropID's setter.
    ''' </summary>
    Public TipKonstrukcije As Integer = 0
    Public SelRow As Integer = 1
    Public SelCol As Integer = 0

    Public CodeMatrix(25, 50) As String
    Public OpisMatrix(25, 50) As String
    ''' <summary>
    ''' PropA edits this matrix and clamps negative entries to 0; the direction-suffixed matrices
    ''' below share its (type, row) shape, one per suffix.
    ''' </summary>
    Public AMatrix(25, 50) As Decimal
    Public AMatrix_N(25, 50) As Decimal
    Public AMatrix_E(25, 50) As Decimal
    Public AMatrix_S(25, 50) As Decimal
    Public AMatrix_W(25, 50) As Decimal
    Public AMatrix_NE(25, 50) As Decimal
    Public AMatrix_NW(25, 50) As Decimal
    Public AMatrix_SE(25, 50) As Decimal
    Public AMatrix_SW(25, 50) As Decimal
    Public AshadowMatrix_N(25, 50) As Decimal
    Public AshadowMatrix_E(25, 50) As Decimal
    Public AshadowMatrix_S(25, 50) As Decimal
    Public AshadowMatrix_W(25, 50) As Decimal
    Public KorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrix_N(25, 50) As Decimal
    Public KorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrix_E(25, 50) As Decimal
    Public KorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrix_S(25, 50) As Decimal
    Public KorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrix_W(25, 50) As Decimal
    Public KorekcioniFaktorOsencenostiNastresnice_FovMatrix_N(25, 50) As Decimal
    Public KorekcioniFaktorOsencenostiNastresnice_FovMatrix_E(25, 50) As Decimal
    Public KorekcioniFaktorOsencenostiNastresnice_FovMatrix_S(25, 50) As Decimal
    Public KorekcioniFaktorOsencenostiNastresnice_FovMatrix_W(25, 50) As Decimal
    Public KorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrix_N(25, 50) As Decimal
    Public KorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrix_E(25, 50) As Decimal
    Public KorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrix_S(25, 50) As Decimal
    Public KorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrix_W(25, 50) As Decimal
    Public Rezerva1DecimalMatrix_N(25, 50) As Decimal
    Public Rezerva1DecimalMatrix_E(25, 50) As Decimal
    Public Rezerva1DecimalMatrix_S(25, 50) As Decimal
    Public Rezerva1DecimalMatrix_W(25, 50) As Decimal
    Public Rezerva2DecimalMatrix_N(25, 50) As Decimal
    Public Rezerva2DecimalMatrix_E(25, 50) As Decimal
    Public Rezerva2DecimalMatrix_S(25, 50) As Decimal
    Public Rezerva2DecimalMatrix_W(25, 50) As Decimal
    Public Rezerva3DecimalMatrix_N(25, 50) As Decimal
    Public Rezerva3DecimalMatrix_E(25, 50) As Decimal
    Public Rezerva3DecimalMatrix_S(25, 50) As Decimal
    Public Rezerva3DecimalMatrix_W(25, 50) As Decimal
    Public Rezerva4DecimalMatrix_N(25, 50) As Decimal
    Public Rezerva4DecimalMatrix_E(25, 50) As Decimal
    Public Rezerva4DecimalMatrix_S(25, 50) As Decimal
    Public Rezerva4DecimalMatrix_W(25, 50) As Decimal
    Public Rezerva5DecimalMatrix_N(25, 50) As Decimal
    Public Rezerva5DecimalMatrix_E(25, 50) As Decimal
    Public Rezerva5DecimalMatrix_S(25, 50) As Decimal
    Public Rezerva5DecimalMatrix_W(25, 50) As Decimal
    Public Rezerva1DecimalMatrix(25, 50) As Decimal
    Public Rezerva2DecimalMatrix(25, 50) As Decimal
    Public Rezerva3DecimalMatrix(25, 50) As Decimal
    Public Rezerva4DecimalMatrix(25, 50) As Decimal
    Public Rezerva5DecimalMatrix(25, 50) As Decimal
    Public Rezerva6DecimalMatrix(25, 50) As Decimal
    Public Rezerva7DecimalMatrix(25, 50) As Decimal
    Public Rezerva8DecimalMatrix(25, 50) As Decimal
    Public Rezerva9DecimalMatrix(25, 50) As Decimal
    Public Rezerva10DecimalMatrix(25, 50) As Decimal
    Public Rezerva1BooleanMatrix(25, 50) As Boolean
    Public Rezerva2BooleanMatrix(25, 50) As Boolean
    Public Rezerva3BooleanMatrix(25, 50) As Boolean
    Public Rezerva4BooleanMatrix(25, 50) As Boolean
    Public Rezerva5BooleanMatrix(25, 50) As Boolean
    Public Rezerva1StringMatrix(25, 50) As String
    Public Rezerva2StringMatrix(25, 50) As String
    Public Rezerva3StringMatrix(25, 50) As String
    Public Rezerva4StringMatrix(25, 50) As String
    Public Rezerva5StringMatrix(25, 50) As String
    Public RumunijaCodeLinMatrix(25, 50) As String
    Public RumunijaSumaPsiLMatrix(25, 50) As Decimal
    Public RumunijaUcorMatrix(25, 50) As Decimal
    Public RumunijaUprimMatrix(25, 50) As Decimal
    Public RumunijaCodeSponeMatrix(25, 50) As String
    Public RumunijaDeltaUfMatrix(25, 50) As Decimal

    ''' <summary>
    ''' Written by PropOmotacBoolean; the bool1 value it receives is converted implicitly to Boolean
    ''' on assignment.
    ''' </summary>
    Public OmotacBooleanMatrix(25, 50) As Boolean
    Public UMatrix(25, 50) As Decimal
    Public FaktorGMatrix(25, 50) As Decimal
    Public FaktorFrameMatrix(25, 50) As Decimal
    Public FaktorAlfaMatrix(25, 50) As Decimal
    Public SlikaMatrix(25, 50) As String
    Public SlikaMatrix_E(25, 50) As String
    Public SlikaMatrix_S(25, 50) As String
    Public SlikaMatrix_W(25, 50) As String
    Public SlikaMatrix_N(25, 50) As String

    ''' <summary>
    ''' An integer matrix kept separate from VentBooleanMatrix; PropVentBoolean updates only the
    ''' Boolean one.
    ''' </summary>
    Public VentMatrix(25, 50) As Int32
    Public VentBooleanMatrix(25, 50) As Boolean

    Public RsiMatrix(25, 50) As Decimal
    Public RseMatrix(25, 50) As Decimal
    Public FxMatrix(25, 50) As Decimal
    Public UmaxMatrix(25, 50) As Decimal
    Public RprimMMatrix(25, 50) As Decimal
    Public TiMatrix(25, 50) As Decimal
    Public TeMatrix(25, 50) As Decimal
    Public TiDifMatrix(25, 50) As Decimal
    Public TeDifMatrix(25, 50) As Decimal
    Public VlaznostVazduhaInternaMatrix(25, 50) As Decimal

    ''' <summary>
    ''' This second set of per-cell matrices mirrors the shape of IDMatrix, CodeMatrix, OpisMatrix
    ''' and UMatrix; none of the properties in this class write to them.
    ''' </summary>
    Public IDMatrixNew(25, 50) As String
    Public CodeMatrixNew(25, 50) As String
    Public OpisMatrixNew(25, 50) As String
    Public UMatrixNew(25, 50) As Decimal
    Public OrijentacijaMatrix(25, 50) As Int32
    Public KompasMatrix(25, 50) As Int32
    Public NiMinMatrix(25, 50) As Int32
    Public EtaMinMatrix(25, 50) As Int32
    Public NiMatrix(25, 50) As Decimal
    Public EtaMatrix(25, 50) As Decimal
    Public PovrsinskaMasaMatrix(25, 50) As Decimal
    Public IzolacijaMatrixNew(25, 50) As String

    Public code As String
    Public IzolacijaCode As String

    ''' <summary>
    ''' One-dimensional with indices 0–50, so these match the row range of the matrices but carry no
    ''' construction-type dimension.
    ''' </summary>
    Public AomotacaMatrix(50) As Decimal
    Public SumaAUFmatrix(50) As Decimal
    Public SumaAUplusFmatrix(50) As Decimal

    '3
    'Energija
    'EnergijePoM2
    Public AgrejanoKorisno As Decimal
    ''' <summary>
    ''' Current value and its New counterpart are held side by side, as with the other ...New fields
    ''' below.
    ''' </summary>
    Public EnergijePoM2 As Decimal
    Public EnergijePoM2New As Decimal

    ''' <summary>
    ''' Bounds (5, 10) give 6 by 11 entries; both selection indices start at 1.
    ''' </summary>
    Public ZaptivenostProzoraMatrix(5, 10) As String
    Public SelectedZaptivenostProzora As Int32 = 1
    Public SelectedZaptivenostProzoraNew As Int32 = 1
    Public BrojIzmenaVazduha As Decimal
    Public BrojIzmenaVazduhaNew As Decimal
    Public ZapreminaGrejanogProstora As Decimal

    Public KoeficijenatVentilacionogGubitka As Decimal
    Public KoeficijenatVentilacionogGubitkaNew As Decimal
    Public VentilacioniGubitak_Hv_puta_DeltaT As Decimal
    Public VentilacioniGubitakNew_Hv_puta_DeltaT As Decimal
    Public Vreme As Int32 = 3

    Public OcenaOmotacaOld As String
    Public OcenaOmotacaNew As String
    Public OcenaOmotacaMatrix(6, 5) As String

    Public NacinObracunaLinijskihGubitaka As Int32 = 1
    Public PrirastObracunaLinijskihGubitaka As Int32 = 0
    ''' <summary>
    ''' The D suffix makes these defaults Decimal literals, so 0.1, 0.8 and 0.9 are stored exactly
    ''' instead of passing through Double.
    ''' </summary>
    Public PrirastU As Decimal = 0.1D
    Public SumaAUF As Double = 0
    Public KorekcijaLinijskihGubitaka As Double = 0
    Public PovrsinaOmotaca As Double = 0
    Public UdeoProzora As Decimal = 0
    Public FactorShade As Decimal = 0.8D
    Public FactorNeupravno As Decimal = 0.9D
    Public FactorZastite As Decimal = 1

    Public SolarniDobiciPrekoStaklaZaGrejnuSezonu As Decimal = 0
    Public SolarniDobiciPrekoIzlogaZaGrejnuSezonu As Decimal = 0
    Public SolarniDobiciPrekoStaklenogKrovaZaGrejnuSezonu As Decimal = 0
    Public SolarniDobiciPrekoFasadeZaGrejnuSezonu As Decimal = 0
    Public SolarniDobiciPrekoRavnogKrovaZaGrejnuSezonu As Decimal = 0
    Public SolarniDobiciPrekoKosogKrovaZaGrejnuSezonu As Decimal = 0
    Public SolarniDobiciPrekoZidZaveseTransparentniZaGrejnuSezonu As Decimal = 0
    Public SolarniDobiciPrekoZidZaveseNetransparentniZaGrejnuSezonu As Decimal = 0
    Public SolarniDobiciPrekoStaklenikaZaGrejnuSezonu As Decimal = 0
    Public SolarniDobiciZaGrejnuSezonu As Decimal = 0

    ''' <summary>
    ''' Left without initialisers, so every Use flag starts as False.
    ''' </summary>
    Public UseEnergijaOdSolarnihDobitaka As Boolean
    Public UseEnergijaDobitakaOdLjudi As Boolean
    Public UseEnergijaDobitakaOdElektricnihUredjaja As Boolean
    Public UseEnergijaOdSolarnihDobitakaStaklo As Boolean
    Public UseEnergijaOdSolarnihDobitakaIzlog As Boolean
    Public UseEnergijaOdSolarnihDobitakaStakleniKrov As Boolean
    Public UseEnergijaOdSolarnihDobitakaFasada As Boolean
    Public UseEnergijaOdSolarnihDobitakaRavanKrov As Boolean
    Public UseEnergijaOdSolarnihDobitakaKosKrov As Boolean
    Public UseEnergijaOdSolarnihDobitakaZidZavesaTransparentni As Boolean
    Public UseEnergijaOdSolarnihDobitakaZidZavesaNetransparentni As Boolean
    Public UseEnergijaOdSolarnihDobitakaStaklenik As Boolean

    Public NacinProracunaZasencenja As Int32 = 1

    'properties
    <EvdaRen.JezikNamespace.OznakaSklopa(), System.ComponentModel.Category("01. General")> Public Property PropID() As String
        'property section
        Get
            ' Reads the ID of the selected cell; with TipKonstrukcije = 1 and SelRow = 3 it
            ' returns IDMatrix(1, 3).
            Return MDIParent1.PodaciAll.PodaciE3.IDMatrix(MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije, MDIParent1.PodaciAll.PodaciE3.SelRow)
        End Get
        Set(ByVal Value As String)
            Dim IDpomocni As String
            Dim SelRow As Integer
            Dim TipKonstrukcije As Integer

            ' These locals shadow the class fields of the same names and fix the shared instance's
            ' selection for the rest of the setter.
            TipKonstrukcije = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            SelRow = MDIParent1.PodaciAll.PodaciE3.SelRow
            ' Only whole-value matches are caught, so a label like "A-1" passes; in VB a Nothing
            ' string compares equal to "", so a null value is replaced as well, and Or evaluates
            ' every comparison.
            If Value = "" Or Value = " " Or Value = "~" Or Value = "`" Or Value = "-" Or Value = "/" Or Value = "\" Or Value = "|" Or Value = "[" Or Value = "]" Or Value = "{" Or Value = "}" Or Value = "?" Or Value = "<" Or Value = ">" Or Value = "." Or Value = "+" Or Value = "=" Or Value = "_" Or Value = "(" Or Value = ")" Or Value = "&" Or Value = "*" Or Value = "^" Or Value = "%" Or Value = "$" Or Value = "#" Or Value = "@" Or Value = "!" Then
                ' The placeholder is then stored like any other value, so a rejected entry never
                ' leaves the cell blank.
                Value = "Name me, please"
                Dim msg As String = ""
                ' Chr(13) is a carriage return that splits the message across two lines.
                msg = "Value must be named properly" & Chr(13)
                msg = msg & "(Label is combination of letters and numbers)"
                MsgBox(msg)
            End If
            MDIParent1.PodaciAll.PodaciE3.IDMatrix(TipKonstrukcije, SelRow) = Value
            ' Grid rows are zero-based while matrix rows start at 1, so SelRow = 1 updates grid
            ' row 0; SelRow = 0 would ask for row -1 and the grid throws
            ' ArgumentOutOfRangeException.
            FormS1.DataGridViewSklopovi.Item("ColID", SelRow - 1).Value = Value
            ' The old ID must be read before the next line overwrites SelectedSklopID, so
            ' SubReplaceSklopID receives both the old and the new ID.
            IDpomocni = FormS1.SelectedSklopID
            FormS1.SelectedSklopID = Value
            FormS1.LabelSelectedSklopID.Text = FormS1.SelectedSklopID
            FormLV.SubReplaceSklopID(IDpomocni, Value)
            ' Runs after the replacement, so it works from IDs that have already been renamed.
            FormLV.SubWriteCodeLV()
            ' This setter refreshes the envelope and transmission but, unlike the area and
            ' envelope setters, does not call SubCalcEnergijaAll.
            MDIParent1.PodaciAll.PodaciE3.SubButtonOmotac()

            MDIParent1.PodaciAll.PodaciE3.SubTransmisijaButton()
        End Set
    End Property

    ''' <summary>
    ''' Exposed as String although AMatrix is Decimal; VB converts implicitly both ways, so a
    ''' non-numeric entry throws InvalidCastException on assignment before the negative check runs.
    ''' </summary>
    <System.ComponentModel.Category("01. General"), EvdaRen.JezikNamespace.PovrsinaSklopaM2()> Public Property PropA() As String
        'property section
        Get
            Dim SelRow As Integer
            Dim tipKonst As Integer

            tipKonst = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            SelRow = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return MDIParent1.PodaciAll.PodaciE3.AMatrix(tipKonst, SelRow)
        End Get
        Set(ByVal Value As String)
            Dim tipKonst As Integer
            Dim SelRow As Integer

            tipKonst = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            SelRow = MDIParent1.PodaciAll.PodaciE3.SelRow
            MDIParent1.PodaciAll.PodaciE3.AMatrix(tipKonst, SelRow) = Value
            ' Both statements after Then belong to the single-line If, so an entry of -5 shows
            ' "A<0" and stores 0, and every later call sees the clamped value.
            If MDIParent1.PodaciAll.PodaciE3.AMatrix(tipKonst, SelRow) < 0 Then MsgBox("A<0") : MDIParent1.PodaciAll.PodaciE3.AMatrix(tipKonst, SelRow) = 0
            ' With PropisiSelected = 4 and FormRumunijaSlojevi open, the new area goes to SumaA;
            ' SubCalcUprim runs before SubPopulateRTB, so the form is filled from recomputed
            ' values.
            If FormIntro.PropisiSelected = 4 Then
                If FormRumunijaSlojevi.Visible Then
                    FormRumunijaSlojevi.SumaA = MDIParent1.PodaciAll.PodaciE3.AMatrix(tipKonst, SelRow)
                    FormRumunijaSlojevi.SubCalcUprim()
                    FormRumunijaSlojevi.SubPopulateRTB()
                End If
            End If

            ' Only construction types 1, 5 and 10 refresh solar gains here; for type 2, for
            ' example, the call is skipped.
            If tipKonst = 1 Or tipKonst = 5 Or tipKonst = 10 Then
                MDIParent1.PodaciAll.PodaciE3.SubSolarniDobitak()
            End If
            ' These three calls run after the area is stored and any solar refresh is done, so
            ' each one reads the updated matrix.
            MDIParent1.PodaciAll.PodaciE3.SubButtonOmotac()

            MDIParent1.PodaciAll.PodaciE3.SubTransmisijaButton()
            ModuleFunkcije.SubCalcEnergijaAll() 'transmisija  Gtrans, Htrans/I
        End Set
    End Property

    ''' <summary>
    ''' bool1 is converted implicitly to and from the Boolean matrix on each get and set.
    ''' </summary>
    <System.ComponentModel.Category("01. General"), EvdaRen.JezikNamespace.PripadaOmotacuYesNo()> Public Property PropOmotacBoolean() As bool1
        'property section
        Get
            Dim SelRow As Integer
            Dim TipKon As Integer

            TipKon = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            SelRow = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return MDIParent1.PodaciAll.PodaciE3.OmotacBooleanMatrix(TipKon, SelRow)
        End Get
        Set(ByVal Value As bool1)
            Dim SelRow As Integer
            Dim TipKon As Integer

            TipKon = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            SelRow = MDIParent1.PodaciAll.PodaciE3.SelRow
            MDIParent1.PodaciAll.PodaciE3.OmotacBooleanMatrix(TipKon, SelRow) = Value
            ' Uses the same three construction types as PropA, so changing envelope membership on
            ' those types also refreshes solar gains.
            If TipKon = 1 Or TipKon = 5 Or TipKon = 10 Then
                MDIParent1.PodaciAll.PodaciE3.SubSolarniDobitak()
            End If
            MDIParent1.PodaciAll.PodaciE3.SubButtonOmotac()

            MDIParent1.PodaciAll.PodaciE3.SubTransmisijaButton()
            ModuleFunkcije.SubCalcEnergijaAll() 'transmisija  Gtrans, Htrans/I
        End Set
    End Property

    <System.ComponentModel.Category("01. General"), EvdaRen.JezikNamespace.VentilisanYesNo()> Public Property PropVentBoolean() As bool2
        'property section
        Get
            Dim SelRow As Integer
            Dim TipKon As Integer

            TipKon = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            SelRow = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return MDIParent1.PodaciAll.PodaciE3.VentBooleanMatrix(TipKon, SelRow)
        End Get
        Set(ByVal Value As bool2)
            Dim SelRow As Integer
            Dim TipKon As Integer
            Dim TipVentil As Integer

            TipKon = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            SelRow = MDIParent1.PodaciAll.PodaciE3.SelRow
            ' The value is stored before TipVentil is worked out, so the matrix is already updated
            ' when the FormL1 calls run.
            MDIParent1.PodaciAll.PodaciE3.VentBooleanMatrix(TipKon, SelRow) = Value

            ' Any value other than bool2.yes gives TipVentil = 0.
            If Value = bool2.yes Then
                TipVentil = 1
            Else : TipVentil = 0
            End If
            ' FormL1 receives the ventilation type before SubUmaxDrzava, which is also passed
            ' TipVentil directly; SubOK then runs after it.
            FormL1.TipVentilisanosti = TipVentil
            ' The construction type comes from FormL1.TipKonstrukcije, not from
            ' PodaciE3.TipKonstrukcije.
            FormL1.SubUmaxDrzava(FormIntro.PropisiSelected, MDIParent1.PodaciAll.PodaciL1.TipObjekta, FormL1.TipKonstrukcije, TipVentil, FormL1.PanelnoGrejanje, FormL1.WindowFrameType, FormL1.MalePovrsine, FormL1.Lagan, FormL1.IzmedjuStanova)
            FormL1.SubOK()

            ' Calls SubGridSelect instead of the SubButtonOmotac and SubTransmisijaButton pair
            ' used by the other setters, then finishes with SubCalcEnergijaAll.
            MDIParent1.PodaciAll.PodaciE3.SubGridSelect()
            ModuleFunkcije.SubCalcEnergijaAll() 'transmisija  Gtrans, Htrans/I
        End Set
    End Property


End Class

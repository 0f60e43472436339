' Exposes per-element inputs for a building envelope calculation as properties, grouped by
' CategoryAttribute so a property grid can show them in numbered sections for surface area,
' images, constant shade and shade angles. Every getter and setter addresses one cell of a
' two-dimensional matrix held in MDIParent1.PodaciAll.PodaciE3. The first index comes from
' TipKonstrukcije and the second from SelRow, both read at the moment of access, so the same
' property shows different data whenever either selection changes. Setters store the value first
' and then trigger follow-up work. Image setters only refresh FormS1's small images, while area,
' shade and angle setters rerun the envelope, transmission and total energy routines, with solar
' gain recomputed only for certain construction types.
Imports System.Math
Imports System.ComponentModel
Imports EvdaRen.JezikNamespace

Partial Public Class ClassE3

    '#####################################################################################################################
    'tab5

    <CategoryAttribute("05. Surface area"), Horizontalna()> _
    Public Overloads Property PropA_H() As Decimal
        Get
            ' Both indices are read from the shared PodaciE3 state on every call and not kept in
            ' the class, so the value returned follows whatever construction type and row are
            ' selected right now.
            Dim i, j As Integer
            i = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            j = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return MDIParent1.PodaciAll.PodaciE3.Rezerva7DecimalMatrix(i, j)
        End Get
        Set(ByVal value As Decimal)
            ' The setter derives the same index pair as the getter, so a value written and read
            ' back without the selection changing hits the same cell.
            Dim i, j As Integer
            i = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            j = MDIParent1.PodaciAll.PodaciE3.SelRow
            ' The raw value is stored before it is checked, so a negative entry sits in the matrix
            ' until the check below overwrites it.
            MDIParent1.PodaciAll.PodaciE3.Rezerva7DecimalMatrix(i, j) = value
            ' Negative areas are rejected. For example, entering -3 stores -3, shows the message,
            ' sets the cell to 0, and the recalculation below then runs with 0. Zero itself passes
            ' the check unchanged.
            If Val(value) < 0 Then
                MsgBox("A_Horizontal < 0")
                MDIParent1.PodaciAll.PodaciE3.Rezerva7DecimalMatrix(i, j) = 0
            End If
            ' The area routine receives the same index pair and runs before the solar, envelope
            ' and transmission routines, so any of them that reads its result sees the new area.
            SubPovrsinaSklopaOrijentacija(i, j)
            ' Here solar gain is recomputed only when the construction type index is 12. The shade
            ' and angle setters further down use types 1, 5 and 10 instead, so a change made
            ' through one group of properties does not trigger the solar step for the other
            ' group's types.
            If i = 12 Then MDIParent1.PodaciAll.PodaciE3.SubSolarniDobitak()
            ' These three calls run for every construction type. SubCalcEnergijaAll comes last,
            ' after the envelope and transmission routines have run.
            MDIParent1.PodaciAll.PodaciE3.SubButtonOmotac()
            MDIParent1.PodaciAll.PodaciE3.SubTransmisijaButton()
            SubCalcEnergijaAll()
        End Set
    End Property

    '#####################################################################################################################
    'tab6

    <CategoryAttribute("06. Images"), Istok()> _
    Public Overloads Property PropSlika_E() As String
        Get
            ' The east image getter returns the stored string as it is, with no conversion or
            ' check.
            Dim i, j As Integer
            i = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            j = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_E(i, j)
        End Get
        Set(ByVal value As String)
            ' Image setters store the string as given, with no validation, and then only ask
            ' FormS1 to redraw its small images. No area, gain or energy routine is called, so
            ' changing an image never alters calculated results.
            Dim i, j As Integer
            i = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            j = MDIParent1.PodaciAll.PodaciE3.SelRow
            MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_E(i, j) = value
            ' The redraw is requested after the write, so FormS1.SubMaleSlike runs once the matrix
            ' already holds the new string.
            FormS1.SubMaleSlike()
        End Set
    End Property

    ''' <summary>
    ''' The south image follows the same pattern as the east one, backed by SlikaMatrix_S.
    ''' </summary>
    <CategoryAttribute("06. Images"), Jug()> _
    Public Overloads Property PropSlika_S() As String
        Get
            Dim i, j As Integer
            i = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            j = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_S(i, j)
        End Get
        Set(ByVal value As String)
            Dim i, j As Integer
            i = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            j = MDIParent1.PodaciAll.PodaciE3.SelRow
            MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_S(i, j) = value
            ' As for the east image, no recalculation follows, only the thumbnail refresh.
            FormS1.SubMaleSlike()
        End Set
    End Property

    ''' <summary>
    ''' The west image, backed by SlikaMatrix_W, follows the same read, write and refresh steps.
    ''' </summary>
    <CategoryAttribute("06. Images"), Zapad()> _
    Public Overloads Property PropSlika_W() As String
        Get
            Dim i, j As Integer
            i = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            j = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_W(i, j)
        End Get
        Set(ByVal value As String)
            Dim i, j As Integer
            i = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            j = MDIParent1.PodaciAll.PodaciE3.SelRow
            MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_W(i, j) = value
            FormS1.SubMaleSlike()
        End Set
    End Property

    ''' <summary>
    ''' The north image, backed by SlikaMatrix_N, completes the set of four orientation images for
    ''' the selected element.
    ''' </summary>
    <CategoryAttribute("06. Images"), Sever()> _
    Public Overloads Property PropSlika_N() As String
        Get
            Dim i, j As Integer
            i = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            j = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_N(i, j)
        End Get
        Set(ByVal value As String)
            Dim i, j As Integer
            i = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            j = MDIParent1.PodaciAll.PodaciE3.SelRow
            MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_N(i, j) = value
            FormS1.SubMaleSlike()
        End Set
    End Property


    '#####################################################################################################################
    'tab7

    <CategoryAttribute("07. Constant shade"), IstokPovrsina()> _
    Public Overloads Property PropAshadow_E() As String
        Get
            ' Constant-shade values are held as strings, so whatever text the grid passes in is
            ' stored without being parsed here.
            Dim i, j As Integer
            i = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            j = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_E(i, j)
        End Get
        Set(ByVal value As String)
            ' Unlike PropA_H, this setter makes no range check before the write, so a negative or
            ' non-numeric text is stored as entered.
            Dim i, j As Integer
            i = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            j = MDIParent1.PodaciAll.PodaciE3.SelRow
            MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_E(i, j) = value
            ' The area routine is rerun here, as in PropA_H, ahead of the gain and loss routines.
            SubPovrsinaSklopaOrijentacija(i, j)
            ' Solar gain is refreshed only for construction types 1, 5 and 10. For example, with
            ' TipKonstrukcije = 5 all four routines run, while with 3 only the last three do. VB's
            ' Or evaluates all three comparisons, which changes nothing here because they have no
            ' side effects.
            If (i = 1 Or i = 5 Or i = 10) Then MDIParent1.PodaciAll.PodaciE3.SubSolarniDobitak()
            MDIParent1.PodaciAll.PodaciE3.SubButtonOmotac()
            MDIParent1.PodaciAll.PodaciE3.SubTransmisijaButton()
            SubCalcEnergijaAll()
        End Set
    End Property

    ''' <summary>
    ''' The south shade area uses the same steps as the east one, applied to AshadowMatrix_S.
    ''' </summary>
    <CategoryAttribute("07. Constant shade"), JugPovrsina()> _
    Public Overloads Property PropAshadow_S() As String
        Get
            Dim i, j As Integer
            i = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            j = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_S(i, j)
        End Get
        Set(ByVal value As String)
            Dim i, j As Integer
            i = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            j = MDIParent1.PodaciAll.PodaciE3.SelRow
            MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_S(i, j) = value
            SubPovrsinaSklopaOrijentacija(i, j)
            If (i = 1 Or i = 5 Or i = 10) Then MDIParent1.PodaciAll.PodaciE3.SubSolarniDobitak()
            MDIParent1.PodaciAll.PodaciE3.SubButtonOmotac()
            MDIParent1.PodaciAll.PodaciE3.SubTransmisijaButton()
            SubCalcEnergijaAll()
        End Set
    End Property

    ''' <summary>
    ''' The west shade area uses the same steps, applied to AshadowMatrix_W.
    ''' </summary>
    <CategoryAttribute("07. Constant shade"), ZapadPovrsina()> _
    Public Overloads Property PropAshadow_W() As String
        Get
            Dim i, j As Integer
            i = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            j = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_W(i, j)
        End Get
        Set(ByVal value As String)
            Dim i, j As Integer
            i = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            j = MDIParent1.PodaciAll.PodaciE3.SelRow
            MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_W(i, j) = value
            SubPovrsinaSklopaOrijentacija(i, j)
            If (i = 1 Or i = 5 Or i = 10) Then MDIParent1.PodaciAll.PodaciE3.SubSolarniDobitak()
            MDIParent1.PodaciAll.PodaciE3.SubButtonOmotac()
            MDIParent1.PodaciAll.PodaciE3.SubTransmisijaButton()
            SubCalcEnergijaAll()
        End Set
    End Property
    ''' <summary>
    ''' The north shade area uses the same steps, applied to AshadowMatrix_N.
    ''' </summary>
    <CategoryAttribute("07. Constant shade"), SeverPovrsina()> _
    Public Overloads Property PropAshadow_N() As String
        Get
            Dim i, j As Integer
            i = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            j = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_N(i, j)
        End Get

        Set(ByVal value As String)
            Dim i, j As Integer
            i = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            j = MDIParent1.PodaciAll.PodaciE3.SelRow
            MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_N(i, j) = value
            SubPovrsinaSklopaOrijentacija(i, j)
            If (i = 1 Or i = 5 Or i = 10) Then MDIParent1.PodaciAll.PodaciE3.SubSolarniDobitak()
            MDIParent1.PodaciAll.PodaciE3.SubButtonOmotac()
            MDIParent1.PodaciAll.PodaciE3.SubTransmisijaButton()
            SubCalcEnergijaAll()
        End Set
    End Property

    '#####################################################################################################################
    'tab8

    <CategoryAttribute("08. Shade angles Fhor"), Istok()> _
     Public Overloads Property PropFhor_E() As ugaoFhor
        Get
            ' The east horizon-angle getter returns the stored ugaoFhor value for the selected
            ' element exactly as held in the matrix.
            Dim i, j As Integer
            i = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            j = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrix_E(i, j)
        End Get
        Set(ByVal Value As ugaoFhor)
            ' Angle setters do not call SubPovrsinaSklopaOrijentacija, so surface areas are not
            ' recomputed when an angle changes. Only solar gain (for types 1, 5 and 10), envelope,
            ' transmission and energy totals are rerun.
            Dim i, j As Integer
            i = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            j = MDIParent1.PodaciAll.PodaciE3.SelRow
            MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrix_E(i, j) = Value
            ' This uses the same 1, 5, 10 filter as the shade-area setters, so angle and shade
            ' changes refresh solar gain for the same construction types.
            If (i = 1 Or i = 5 Or i = 10) Then MDIParent1.PodaciAll.PodaciE3.SubSolarniDobitak()
            MDIParent1.PodaciAll.PodaciE3.SubButtonOmotac()
            MDIParent1.PodaciAll.PodaciE3.SubTransmisijaButton()
            SubCalcEnergijaAll()
        End Set
    End Property

    ''' <summary>
    ''' The south Fhor angle is stored in its own matrix, so each side of an element keeps an
    ''' independent choice.
    ''' </summary>
    <CategoryAttribute("08. Shade angles Fhor"), Jug()> _
    Public Overloads Property PropFhor_S() As ugaoFhor
        Get
            Dim i, j As Integer
            i = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            j = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrix_S(i, j)
        End Get
        Set(ByVal Value As ugaoFhor)
            Dim i, j As Integer
            i = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            j = MDIParent1.PodaciAll.PodaciE3.SelRow
            MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrix_S(i, j) = Value
            If (i = 1 Or i = 5 Or i = 10) Then MDIParent1.PodaciAll.PodaciE3.SubSolarniDobitak()
            MDIParent1.PodaciAll.PodaciE3.SubButtonOmotac()
            MDIParent1.PodaciAll.PodaciE3.SubTransmisijaButton()
            SubCalcEnergijaAll()
        End Set
    End Property

    ''' <summary>
    ''' The west Fhor angle follows the same read and recalculation steps, on the _W matrix.
    ''' </summary>
    <CategoryAttribute("08. Shade angles Fhor"), Zapad()> _
    Public Overloads Property PropFhor_W() As ugaoFhor
        Get
            Dim i, j As Integer
            i = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            j = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrix_W(i, j)
        End Get
        Set(ByVal Value As ugaoFhor)
            Dim i, j As Integer
            i = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            j = MDIParent1.PodaciAll.PodaciE3.SelRow
            MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrix_W(i, j) = Value
            If (i = 1 Or i = 5 Or i = 10) Then MDIParent1.PodaciAll.PodaciE3.SubSolarniDobitak()
            MDIParent1.PodaciAll.PodaciE3.SubButtonOmotac()
            MDIParent1.PodaciAll.PodaciE3.SubTransmisijaButton()
            SubCalcEnergijaAll()
        End Set
    End Property

    ''' <summary>
    ''' The north Fhor angle follows the same steps, on the _N matrix.
    ''' </summary>
    <CategoryAttribute("08. Shade angles Fhor"), Sever()> _
    Public Overloads Property PropFhor_N() As ugaoFhor
        Get
            Dim i, j As Integer
            i = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            j = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrix_N(i, j)
        End Get
        Set(ByVal Value As ugaoFhor)
            Dim i, j As Integer
            i = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            j = MDIParent1.PodaciAll.PodaciE3.SelRow
            MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiOkolniObjekti_FhorMatrix_N(i, j) = Value
            If (i = 1 Or i = 5 Or i = 10) Then MDIParent1.PodaciAll.PodaciE3.SubSolarniDobitak()
            MDIParent1.PodaciAll.PodaciE3.SubButtonOmotac()
            MDIParent1.PodaciAll.PodaciE3.SubTransmisijaButton()
            SubCalcEnergijaAll()
        End Set
    End Property
    '#####################################################################################################################
    'tab9

    <CategoryAttribute("09. Shade angles Fov"), Istok()> _
    Public Overloads Property PropFov_E() As ugaoFov
        Get
            ' Fov values use their own type, ugaoFov, and their own matrices, separate from Fhor.
            ' This lets each element and side hold a Fhor and a Fov choice at once.
            Dim i, j As Integer
            i = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            j = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiNastresnice_FovMatrix_E(i, j)
        End Get
        Set(ByVal Value As ugaoFov)
            ' The chain runs in the same order as in the Fhor setters: store the value, recompute
            ' solar gain when the type matches, then envelope, transmission and energy.
            Dim i, j As Integer
            i = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            j = MDIParent1.PodaciAll.PodaciE3.SelRow
            MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiNastresnice_FovMatrix_E(i, j) = Value
            If (i = 1 Or i = 5 Or i = 10) Then MDIParent1.PodaciAll.PodaciE3.SubSolarniDobitak()
            MDIParent1.PodaciAll.PodaciE3.SubButtonOmotac()
            MDIParent1.PodaciAll.PodaciE3.SubTransmisijaButton()
            SubCalcEnergijaAll()
        End Set
    End Property

    ''' <summary>
    ''' The south Fov angle follows the same pattern, on the _S matrix.
    ''' </summary>
    <CategoryAttribute("09. Shade angles Fov"), Jug()> _
    Public Overloads Property PropFov_S() As ugaoFov
        Get
            Dim i, j As Integer
            i = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            j = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiNastresnice_FovMatrix_S(i, j)
        End Get
        Set(ByVal Value As ugaoFov)
            Dim i, j As Integer
            i = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            j = MDIParent1.PodaciAll.PodaciE3.SelRow
            MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiNastresnice_FovMatrix_S(i, j) = Value
            If (i = 1 Or i = 5 Or i = 10) Then MDIParent1.PodaciAll.PodaciE3.SubSolarniDobitak()
            MDIParent1.PodaciAll.PodaciE3.SubButtonOmotac()
            MDIParent1.PodaciAll.PodaciE3.SubTransmisijaButton()
            SubCalcEnergijaAll()
        End Set
    End Property

    ''' <summary>
    ''' The west Fov angle follows the same pattern, on the _W matrix.
    ''' </summary>
    <CategoryAttribute("09. Shade angles Fov"), Zapad()> _
    Public Overloads Property PropFov_W() As ugaoFov
        Get
            Dim i, j As Integer
            i = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            j = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiNastresnice_FovMatrix_W(i, j)
        End Get
        Set(ByVal Value As ugaoFov)
            Dim i, j As Integer
            i = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            j = MDIParent1.PodaciAll.PodaciE3.SelRow
            MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiNastresnice_FovMatrix_W(i, j) = Value
            If (i = 1 Or i = 5 Or i = 10) Then MDIParent1.PodaciAll.PodaciE3.SubSolarniDobitak()
            MDIParent1.PodaciAll.PodaciE3.SubButtonOmotac()
            MDIParent1.PodaciAll.PodaciE3.SubTransmisijaButton()
            SubCalcEnergijaAll()
        End Set
    End Property

    ''' <summary>
    ''' The north Fov angle follows the same pattern, on the _N matrix.
    ''' </summary>
    <CategoryAttribute("09. Shade angles Fov"), Sever()> _
    Public Overloads Property PropFov_N() As ugaoFov
        Get
            Dim i, j As Integer
            i = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            j = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiNastresnice_FovMatrix_N(i, j)
        End Get
        Set(ByVal Value As ugaoFov)
            Dim i, j As Integer
            i = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            j = MDIParent1.PodaciAll.PodaciE3.SelRow
            MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiNastresnice_FovMatrix_N(i, j) = Value
            If (i = 1 Or i = 5 Or i = 10) Then MDIParent1.PodaciAll.PodaciE3.SubSolarniDobitak()
            MDIParent1.PodaciAll.PodaciE3.SubButtonOmotac()
            MDIParent1.PodaciAll.PodaciE3.SubTransmisijaButton()
            SubCalcEnergijaAll()
        End Set
    End Property
    '#####################################################################################################################
    'tab10

    <CategoryAttribute("10. Shade angles Ffin"), Istok()> _
    Public Overloads Property PropFfin_E() As ugaoFfin
        Get
            ' Ffin values use the ugaoFfin type and their own per-side matrices, independent of
            ' the Fhor and Fov entries for the same element.
            Dim i, j As Integer
            i = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            j = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrix_E(i, j)
        End Get
        Set(ByVal Value As ugaoFfin)
            ' Writing an Ffin angle triggers the same recalculation chain as the other angle
            ' setters, without rerunning the area routine.
            Dim i, j As Integer
            i = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            j = MDIParent1.PodaciAll.PodaciE3.SelRow
            MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrix_E(i, j) = Value
            If (i = 1 Or i = 5 Or i = 10) Then MDIParent1.PodaciAll.PodaciE3.SubSolarniDobitak()
            MDIParent1.PodaciAll.PodaciE3.SubButtonOmotac()
            MDIParent1.PodaciAll.PodaciE3.SubTransmisijaButton()
            SubCalcEnergijaAll()
        End Set
    End Property

    ''' <summary>
    ''' The south Ffin angle follows the same read and write pattern as the east one, on the _S
    ''' matrix.
    ''' </summary>
    <CategoryAttribute("10. Shade angles Ffin"), Jug()> _
    Public Overloads Property PropFfin_S() As ugaoFfin
        Get
            Dim i, j As Integer
            i = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            j = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrix_S(i, j)
        End Get
        Set(ByVal Value As ugaoFfin)
            Dim i, j As Integer
            i = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            j = MDIParent1.PodaciAll.PodaciE3.SelRow
            MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrix_S(i, j) = Value
            If (i = 1 Or i = 5 Or i = 10) Then MDIParent1.PodaciAll.PodaciE3.SubSolarniDobitak()
            MDIParent1.PodaciAll.PodaciE3.SubButtonOmotac()
            MDIParent1.PodaciAll.PodaciE3.SubTransmisijaButton()
            ' The total is recomputed last, after gain, envelope and transmission. This matches
            ' the order in every non-image setter in this class.
            SubCalcEnergijaAll()
        End Set
    End Property

End Class

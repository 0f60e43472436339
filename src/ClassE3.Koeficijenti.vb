' Exposes the values of one building element as properties grouped by Category for a property
' grid. The element is chosen by the construction-type row and the selected grid column of the
' shared PodaciE3 store. Each getter reads the matrix cell at (TipKonstrukcije, SelRow); the
' derived getters round, format or invert the stored number before returning it. Each setter
' writes the same cell first and then starts the follow-up work, so every later call sees the new
' value. The flag and frame-type setters go through FormL1's SubUmaxDrzava and SubOK, while the
' coefficient setters rebuild envelope, transmission or solar-gain results. Every setter except
' the picture one ends in SubCalcEnergijaAll.
Imports System.ComponentModel

Partial Public Class ClassE3

    ''' <summary>
    ''' Row and column are read again from PodaciE3 on every get and set, so the property always
    ''' targets whichever element is currently selected. Changing SelRow or TipKonstrukcije moves it
    ''' to another cell without any notice.
    ''' </summary>
    <Category("01. General")> <JezikNamespace.MalePovrsineYesNo()> _
        Public Property PropMalePovrsineBoolean() As bool3
        Get
            Dim Red As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim kolona As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return MDIParent1.PodaciAll.PodaciE3.Rezerva5BooleanMatrix(Red, kolona)
        End Get
        Set(ByVal Value As bool3)
            Dim Red As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim kolona As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            MDIParent1.PodaciAll.PodaciE3.Rezerva5BooleanMatrix(Red, kolona) = Value

            ' The enum is reduced to 1 for yes and 0 for any other value, which is the integer
            ' form FormL1 keeps for its flags.
            Dim bool3Value As Integer
            If Value = bool3.yes Then
                bool3Value = 1
            Else
                bool3Value = 0
            End If

            ' FormL1.MalePovrsine must be updated before SubUmaxDrzava, because the call reads
            ' this flag back from FormL1 as an argument. The other flags are passed unchanged from
            ' FormL1, so the lookup runs with only this one input changed.
            FormL1.MalePovrsine = bool3Value
            FormL1.SubUmaxDrzava(FormIntro.PropisiSelected, MDIParent1.PodaciAll.PodaciL1.TipObjekta, FormL1.TipKonstrukcije, FormL1.TipVentilisanosti, FormL1.PanelnoGrejanje, FormL1.WindowFrameType, FormL1.MalePovrsine, FormL1.Lagan, FormL1.IzmedjuStanova)
            ' SubOK, then SubGridSelect, then the full energy recalculation run in this order
            ' after the Umax lookup, so each of them works after the new flag has been applied.
            FormL1.SubOK()
            MDIParent1.PodaciAll.PodaciE3.SubGridSelect()
            SubCalcEnergijaAll()
        End Set
    End Property

    ''' <summary>
    ''' Same pattern as the small-surface flag, but the value is stored in Rezerva3BooleanMatrix and
    ''' pushed into FormL1.PanelnoGrejanje.
    ''' </summary>
    <Category("01. General")> <JezikNamespace.PanelnoGrejanjeYesNo()> _
        Public Property PropPanelnoGrejanjeBoolean() As bool4
        Get
            Dim Red As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim kolona As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return MDIParent1.PodaciAll.PodaciE3.Rezerva3BooleanMatrix(Red, kolona)

        End Get
        Set(ByVal Value As bool4)
            Dim Red As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim kolona As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            MDIParent1.PodaciAll.PodaciE3.Rezerva3BooleanMatrix(Red, kolona) = Value

            Dim bool4Value As Integer
            If Value = bool4.yes Then
                bool4Value = 1
            Else
                bool4Value = 0
            End If

            ' This is assigned before the Umax call, so the PanelnoGrejanje argument read from
            ' FormL1 is already the new 1 or 0.
            FormL1.PanelnoGrejanje = bool4Value
            FormL1.SubUmaxDrzava(FormIntro.PropisiSelected, MDIParent1.PodaciAll.PodaciL1.TipObjekta, FormL1.TipKonstrukcije, FormL1.TipVentilisanosti, FormL1.PanelnoGrejanje, FormL1.WindowFrameType, FormL1.MalePovrsine, FormL1.Lagan, FormL1.IzmedjuStanova)
            FormL1.SubOK()
            MDIParent1.PodaciAll.PodaciE3.SubGridSelect()
            SubCalcEnergijaAll()
        End Set
    End Property

    ''' <summary>
    ''' This is the third flag of the same shape, stored in Rezerva2BooleanMatrix; it reaches
    ''' SubUmaxDrzava as the last argument.
    ''' </summary>
    <Category("01. General")> <JezikNamespace.IzmedjuStanovaYesNo()> _
    Public Property PropIzmedjuStanovaBoolean() As bool5
        Get
            Dim Red As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim kolona As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return MDIParent1.PodaciAll.PodaciE3.Rezerva2BooleanMatrix(Red, kolona)

        End Get
        Set(ByVal Value As bool5)
            Dim Red As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim kolona As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            MDIParent1.PodaciAll.PodaciE3.Rezerva2BooleanMatrix(Red, kolona) = Value

            Dim bool5Value As Integer
            If Value = bool5.yes Then
                bool5Value = 1
            Else
                bool5Value = 0
            End If
            ' The 1 or 0 goes into FormL1 before the lookup, for the same reason as the two flags
            ' above.
            FormL1.IzmedjuStanova = bool5Value
            FormL1.SubUmaxDrzava(FormIntro.PropisiSelected, MDIParent1.PodaciAll.PodaciL1.TipObjekta, FormL1.TipKonstrukcije, FormL1.TipVentilisanosti, FormL1.PanelnoGrejanje, FormL1.WindowFrameType, FormL1.MalePovrsine, FormL1.Lagan, FormL1.IzmedjuStanova)
            FormL1.SubOK()
            MDIParent1.PodaciAll.PodaciE3.SubGridSelect()
            SubCalcEnergijaAll()
        End Set
    End Property

    ''' <summary>
    ''' Stores a file name for the element in SlikaMatrix, with no check on the text.
    ''' </summary>
    <Category("01. General")> <JezikNamespace.SlikaFileNameExtension()> _
    Public Property PropSlika() As String

        Get
            Dim Red As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim kolona As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow

            Return MDIParent1.PodaciAll.PodaciE3.SlikaMatrix(Red, kolona)
        End Get
        Set(ByVal Value As String)
            Dim Red As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim kolona As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow

            ' After the store, only FormS1.SubMaleSlike runs. Unlike every other setter in this
            ' class, this one calls no grid reselect and no energy recalculation.
            MDIParent1.PodaciAll.PodaciE3.SlikaMatrix(Red, kolona) = Value
            FormS1.SubMaleSlike()
        End Set
    End Property

    ''' <summary>
    ''' The chosen method is kept as the enum's numeric value in Rezerva2DecimalMatrix and converted
    ''' back to the enum on read.
    ''' </summary>
    <Category("02. Coefficients")> <JezikNamespace.NacinProracunaU()>
    Public Property PropNacinProracunaU() As NacinProracunaU

        Get
            Dim Red As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim kolona As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return MDIParent1.PodaciAll.PodaciE3.Rezerva2DecimalMatrix(Red, kolona)
        End Get
        Set(ByVal Value As NacinProracunaU)
            Dim Red As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim kolona As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            MDIParent1.PodaciAll.PodaciE3.Rezerva2DecimalMatrix(Red, kolona) = Value

            ' FormS1.SubNacinProracunaU receives the row and column rather than the enum, so it
            ' works on the cell just written; the energy totals follow.
            FormS1.SubNacinProracunaU(Red, kolona)
            SubCalcEnergijaAll()
        End Set
    End Property

    ''' <summary>
    ''' Returns the stored U converted to String without rounding, unlike Uc and Uekv.
    ''' </summary>
    <Category("02. Coefficients")> <DisplayName("U [W/m²K]")> _
    Public ReadOnly Property PropU() As String
        Get
            Dim Red As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim kolona As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow

            Return MDIParent1.PodaciAll.PodaciE3.UMatrix(Red, kolona)
        End Get
    End Property

    <Category("02. Coefficients")> <DisplayName("Uc [W/m²K]")> _
    Public ReadOnly Property PropUc() As Decimal
        Get
            Dim Red As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim kolona As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow

            ' Rounding goes through text: Format gives three decimals and CDec parses the result
            ' back, so 0.28456 becomes "0.285" and then 0.285. Both steps use the current culture,
            ' so the decimal separator matches.
            Dim U As Decimal = MDIParent1.PodaciAll.PodaciE3.Rezerva4DecimalMatrix(Red, kolona)
            Return CDec(Format(U, "0.000"))
        End Get
    End Property

    ''' <summary>
    ''' This yes/no choice is kept in Rezerva4BooleanMatrix. Setting it enables or disables the Uc
    ''' group on FormS1 and starts the recalculation chain below.
    ''' </summary>
    <Category("02. Coefficients")> <JezikNamespace.KoristiUcYesNo()>
    Public Property KoristiUc() As bool1
        Get
            Dim Red As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim kolona As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow

            Return MDIParent1.PodaciAll.PodaciE3.Rezerva4BooleanMatrix(Red, kolona)
        End Get
        Set(ByVal Value As bool1)

            Dim Red As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim kolona As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow

            MDIParent1.PodaciAll.PodaciE3.Rezerva4BooleanMatrix(Red, kolona) = Value

            ' The grid reselect and SubProveraU run straight after the store, so both see the new
            ' choice.
            MDIParent1.PodaciAll.PodaciE3.SubGridSelect()
            MDIParent1.PodaciAll.PodaciE3.SubProveraU()

            ' Only the Enabled state depends on the answer; the caption gets the same localized
            ' text in both branches.
            If Value = bool1.yes Then 'ako je true, bool 1, da 
                FormS1.GroupBoxUc.Enabled = True
                FormS1.GroupBoxUc.Text = JezikNamespace.KorekcijeSeKoriste(FormIntro.Jezik)
            Else
                FormS1.GroupBoxUc.Enabled = False
                FormS1.GroupBoxUc.Text = JezikNamespace.KorekcijeSeKoriste(FormIntro.Jezik)
            End If

            ' Solar gain is recomputed only for construction rows 1, 5 and 10. For any other row
            ' this step is skipped, and only the envelope, transmission and energy results are
            ' rebuilt.
            If Red = 1 Or Red = 5 Or Red = 10 Then
                MDIParent1.PodaciAll.PodaciE3.SubSolarniDobitak()
            End If

            ' The envelope and transmission steps run before SubCalcEnergijaAll, so the totals
            ' come last.
            MDIParent1.PodaciAll.PodaciE3.SubButtonOmotac()
            MDIParent1.PodaciAll.PodaciE3.SubTransmisijaButton()

            SubCalcEnergijaAll()
        End Set
    End Property

    ''' <summary>
    ''' Reads Rezerva6DecimalMatrix and returns it as text with three decimals; for example, 1.2
    ''' shows as "1.200".
    ''' </summary>
    <Category("02. Coefficients")> <DisplayName("Uekv [W/m²K]")> _
    Public ReadOnly Property PropUekv() As String
        Get
            Dim Red As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim kolona As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow

            Dim U As Decimal = MDIParent1.PodaciAll.PodaciE3.Rezerva6DecimalMatrix(Red, kolona)
            Return Format(U, "0.000")

        End Get
    End Property

    ''' <summary>
    ''' Returns the stored Umax converted to String, with no rounding.
    ''' </summary>
    <Category("02. Coefficients")> <DisplayName("Umax [W/m²K]")> _
   Public ReadOnly Property PropUMax() As String
        Get
            Dim Red As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim kolona As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow

            Return MDIParent1.PodaciAll.PodaciE3.UmaxMatrix(Red, kolona)
        End Get
    End Property

    <Category("02. Coefficients")> <DisplayName("R'[m²K/W]")> _
   Public ReadOnly Property PropRprim() As String
        Get
            Dim Red As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim kolona As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow

            ' R' is the reciprocal of the stored U, rounded to two decimals for display, so U =
            ' 0.40 gives "2.50". A stored U of 0 makes the Decimal division throw, so this getter
            ' needs a nonzero U.
            Dim U As Decimal = MDIParent1.PodaciAll.PodaciE3.UMatrix(Red, kolona)
            Dim Rprim As Decimal = 1 / U
            Return Format(Rprim, "0.00")
        End Get
    End Property

    <Category("02. Coefficients")> <DisplayName("R'm [m²K/W]")> _
     Public ReadOnly Property PropRprimM() As Decimal
        Get
            Dim Red As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim kolona As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow

            ' Rounded to two decimals through text and back, like Uc, so 3.456 becomes 3.46.
            Dim RprimM As Decimal = MDIParent1.PodaciAll.PodaciE3.RprimMMatrix(Red, kolona)
            Return CDec(Format(RprimM, "0.00"))
        End Get
    End Property

    <Category("02. Coefficients")> <DisplayName("R'min [m²K/W]")> _
        Public ReadOnly Property PropRprimMin() As String
        Get
            Dim Red As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim kolona As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow

            ' R'min is 1 / Umax, so a smaller Umax gives a larger minimum resistance: Umax 0.30
            ' gives 3.333… and shows "3.33". As with R', Umax must be nonzero.
            Dim Umax As Decimal = MDIParent1.PodaciAll.PodaciE3.UmaxMatrix(Red, kolona)
            Dim Rprim As Decimal = 1 / Umax
            Return Format(Rprim, "0.00")
        End Get
    End Property

    ''' <summary>
    ''' Fx is held as text in FxMatrix, and no range check is applied before storing it.
    ''' </summary>
    <Category("02. Coefficients")> <DisplayName("Fx")> _
    Public Property PropFx() As String
        Get
            Dim Red As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim kolona As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return MDIParent1.PodaciAll.PodaciE3.FxMatrix(Red, kolona)
        End Get
        Set(ByVal Value As String)
            Dim Red As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim kolona As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow

            MDIParent1.PodaciAll.PodaciE3.FxMatrix(Red, kolona) = Value

            ' A new Fx rebuilds the envelope and transmission results before the energy
            ' recalculation. It runs no grid reselect and no Umax lookup.
            MDIParent1.PodaciAll.PodaciE3.SubButtonOmotac()
            MDIParent1.PodaciAll.PodaciE3.SubTransmisijaButton()

            SubCalcEnergijaAll()
        End Set
    End Property

    ''' <summary>
    ''' Frame type is kept as a number in Rezerva5DecimalMatrix and copied into
    ''' FormL1.WindowFrameType.
    ''' </summary>
    <Category("02. Coefficients")> <JezikNamespace.FrameType()> _
    Public Property PropFrameType() As FrameType

        Get
            Dim Red As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim kolona As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return MDIParent1.PodaciAll.PodaciE3.Rezerva5DecimalMatrix(Red, kolona)
        End Get
        Set(ByVal Value As FrameType)
            Dim Red As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim kolona As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            MDIParent1.PodaciAll.PodaciE3.Rezerva5DecimalMatrix(Red, kolona) = Value

            FormL1.WindowFrameType = Value
            ' Value is passed directly as the frame-type argument. It equals the
            ' FormL1.WindowFrameType just assigned, so the lookup runs with the new frame type and
            ' the other FormL1 flags unchanged.
            FormL1.SubUmaxDrzava(FormIntro.PropisiSelected, MDIParent1.PodaciAll.PodaciL1.TipObjekta, FormL1.TipKonstrukcije, FormL1.TipVentilisanosti, FormL1.PanelnoGrejanje, Value, FormL1.MalePovrsine, FormL1.Lagan, FormL1.IzmedjuStanova)
            FormL1.SubOK()
            MDIParent1.PodaciAll.PodaciE3.SubGridSelect()
            SubCalcEnergijaAll()
        End Set

    End Property

    <Category("02. Coefficients")> <JezikNamespace.GlassFactor()> _
    Public Property PropFaktorG() As String
        Get
            Dim Red As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim kolona As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow

            ' The glass factor is returned only for construction rows 10 to 15; every other row
            ' gets an empty string, so the field shows blank in the grid.
            If Red >= 10 And Red < 16 Then
                Return MDIParent1.PodaciAll.PodaciE3.FaktorGMatrix(Red, kolona)
            Else
                Return ""
            End If
        End Get
        Set(ByVal Value As String)
            Dim Red As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim kolona As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow

            ' Value is parsed with CDbl, so non-numeric text raises a conversion error before
            ' anything is stored. The bounds are inclusive: 0 and 1 pass, while 1.2 or -0.1 show
            ' the message and are replaced by 0, which is then stored.
            If CDbl(Value) < 0 Or CDbl(Value) > 1 Then
                Dim PomString As String = ""
                PomString = "Input Error:    Gglass < 0  or  Gglass > 1  " & Chr(13)
                PomString = PomString & "Limits:    0 > Gglass < 1"
                MsgBox(PomString)
                Value = 0
            End If

            ' The stored factor is followed by SubSolarniDobitak, which runs before
            ' SubCalcEnergijaAll.
            MDIParent1.PodaciAll.PodaciE3.FaktorGMatrix(Red, kolona) = Value
            MDIParent1.PodaciAll.PodaciE3.SubSolarniDobitak()
            SubCalcEnergijaAll()
        End Set
    End Property

    <Category("02. Coefficients")> <JezikNamespace.FrameFactor()> _
    Public Property PropFaktorFrame() As String
        Get
            Dim Red As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim kolona As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow

            ' Uses the same row window, 10 to 15, as the glass factor.
            If Red >= 10 And Red < 16 Then
                Return MDIParent1.PodaciAll.PodaciE3.FaktorFrameMatrix(Red, kolona)

            Else
                Return ""
            End If
        End Get
        Set(ByVal Value As String)
            Dim Red As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim kolona As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow

            ' Uses the same inclusive 0 to 1 check as the glass factor, so 1.5 is stored as 0
            ' after the message.
            If CDbl(Value) < 0 Or CDbl(Value) > 1 Then
                Dim PomString As String = ""
                PomString = "Input Error:    Ffr < 0  or  Ffr > 1  " & Chr(13)
                PomString = PomString & "Limits:    0 > Ffr < 1"
                MsgBox(PomString)
                Value = 0
            End If
            MDIParent1.PodaciAll.PodaciE3.FaktorFrameMatrix(Red, kolona) = Value
            MDIParent1.PodaciAll.PodaciE3.SubSolarniDobitak()
            SubCalcEnergijaAll()
        End Set
    End Property

    <Category("02. Coefficients")> <JezikNamespace.AlfaFactor()> _
    Public Property PropFaktorAlfa() As String
        Get
            Dim Red As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim kolona As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow

            ' Rows below 10 and row 24 show the alfa factor, while rows 10 to 23 and above 24 get
            ' an empty string. This window is almost the opposite of the one used for the glass
            ' and frame factors.
            If Red < 10 Or Red = 24 Then
                Return MDIParent1.PodaciAll.PodaciE3.FaktorAlfaMatrix(Red, kolona)
            Else
                Return ""
            End If
        End Get
        Set(ByVal Value As String)
            Dim Red As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim kolona As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow

            ' Same 0 to 1 rule as the other factors, so -0.2 is stored as 0.
            If CDbl(Value) < 0 Or CDbl(Value) > 1 Then
                Dim PomString As String = ""
                PomString = "Input Error:    α < 0  or  α > 1 " & Chr(13)
                PomString = PomString & "Limits:    0 > α < 1"
                MsgBox(PomString)
                Value = 0
            End If

            MDIParent1.PodaciAll.PodaciE3.FaktorAlfaMatrix(Red, kolona) = Value
            MDIParent1.PodaciAll.PodaciE3.SubSolarniDobitak()
            SubCalcEnergijaAll()
        End Set
    End Property

    ''' <summary>
    ''' Rsi and Rse are read-only and returned as stored, converted to String.
    ''' </summary>
    <Category("02. Coefficients")> <DisplayName("Rsi")> _
    Public ReadOnly Property PropRsi() As String
        Get
            Dim Red As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim kolona As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return MDIParent1.PodaciAll.PodaciE3.RsiMatrix(Red, kolona)
        End Get
    End Property

    <Category("02. Coefficients")> <DisplayName("Rse")> _
     Public ReadOnly Property PropRse() As String
        Get
            Dim Red As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim kolona As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return MDIParent1.PodaciAll.PodaciE3.RseMatrix(Red, kolona)
        End Get
    End Property

    ''' <summary>
    ''' The minimum ν and η are read as integers and returned unchanged.
    ''' </summary>
    <Category("02. Coefficients")> <DisplayName("ν.min [-]")> _
    Public ReadOnly Property PropNi() As Integer
        Get
            Dim Red As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim kolona As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return MDIParent1.PodaciAll.PodaciE3.NiMinMatrix(Red, kolona)
        End Get
    End Property

    <Category("02. Coefficients")> <DisplayName("η.min [h]")> _
     Public ReadOnly Property PropEta() As Integer
        Get
            Dim Red As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim kolona As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return MDIParent1.PodaciAll.PodaciE3.EtaMinMatrix(Red, kolona)
        End Get
    End Property

    ''' <summary>
    ''' Surface mass comes from PovrsinskaMasaMatrix and has no setter.
    ''' </summary>
    <Category("02. Coefficients")> <JezikNamespace.PovrsinskaMasa()>
    Public ReadOnly Property PropPovrsinskaMasa() As Integer
        Get
            Dim Red As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim kolona As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow

            Return MDIParent1.PodaciAll.PodaciE3.PovrsinskaMasaMatrix(Red, kolona)
        End Get
    End Property

    ''' <summary>
    ''' Both "02b" values come from the Rumunija matrices and are shown read-only, without rounding.
    ''' </summary>
    <Category("02b. Coefficients")> <DisplayName("Ro   ∆Uf  [W/m²K]")> _
   Public ReadOnly Property PropDeltaUf() As Decimal
        Get
            Dim Red As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim kolona As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow

            Return MDIParent1.PodaciAll.PodaciE3.RumunijaDeltaUfMatrix(Red, kolona)
        End Get
    End Property

    <Category("02b. Coefficients")> <DisplayName("Ro   Σ(ψ*l)  [W/K]")> _
  Public ReadOnly Property PropSumaPsiL() As Decimal
        Get
            Dim Red As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim kolona As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow

            Return MDIParent1.PodaciAll.PodaciE3.RumunijaSumaPsiLMatrix(Red, kolona)
        End Get
    End Property

End Class

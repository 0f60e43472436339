' Each property here shows or edits one cell of the matrices held in
' MDIParent1.PodaciAll.PodaciE3, picked by the pair (TipKonstrukcije, SelRow), which every
' accessor reads again on each call. The Category and DisplayName attributes from
' System.ComponentModel group and label the properties when they are shown in a property browser
' such as PropertyGrid. Getters only read the selected cell. Most setters write that cell and then
' start a recalculation chain. Temperature, humidity and manual-input edits run FormS1.SubCalc
' followed by FormS2.SubButtonCalc. Area edits run the orientation total, solar gain for some
' construction types, envelope, transmission and SubCalcEnergijaAll.
Imports System.ComponentModel
Partial Public Class ClassE3


    ''' <summary>
    ''' Read-only coefficient taken from RumunijaUcorMatrix for the current selection. Nothing in
    ''' this class writes it, so it changes only when other code fills the matrix or when the
    ''' selection indices change.
    ''' </summary>
    <System.ComponentModel.Category("02b. Coefficients"), System.ComponentModel.DisplayName("Ro   Uc  [W/m²K]")> _
    Public ReadOnly Property PropUcor() As Decimal
        Get
            ' The construction type and the selected row are read at call time rather than cached.
            ' Because of this, moving the selection makes every property show the new cell without
            ' rebuilding this object.
            Dim i As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim j As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return MDIParent1.PodaciAll.PodaciE3.RumunijaUcorMatrix(i, j)
        End Get
    End Property
    ''' <summary>
    ''' Same lookup pattern as PropUcor, but the value comes from RumunijaUprimMatrix.
    ''' </summary>
    <System.ComponentModel.Category("02b. Coefficients"), System.ComponentModel.DisplayName("Ro    U'  [W/m²K]")> _
    Public ReadOnly Property PropUprim() As Decimal
        Get
            Dim i As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim j As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return MDIParent1.PodaciAll.PodaciE3.RumunijaUprimMatrix(i, j)
        End Get
    End Property

#Region "Temperature"

    ''' <summary>
    ''' The validation result is kept as a Decimal code in Rezerva8DecimalMatrix and is shown
    ''' through the DifuzijaType enum.
    ''' </summary>
    <System.ComponentModel.Category("03. Validation")> _
        <JezikNamespace.Difuzija()> _
    Public ReadOnly Property PropDifuzija() As DifuzijaType
        Get
            Dim i As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim j As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            ' CType maps the stored number onto the enum member with that underlying value, so a
            ' stored 1 appears as the DifuzijaType member whose value is 1.
            Return CType(MDIParent1.PodaciAll.PodaciE3.Rezerva8DecimalMatrix(i, j), DifuzijaType)
        End Get
    End Property

    ''' <summary>
    ''' Same scheme as PropDifuzija: the Decimal code in Rezerva9DecimalMatrix is shown as
    ''' LetnjaStabilnostType.
    ''' </summary>
    <JezikNamespace.LetnjaStabilnost()> _
    <System.ComponentModel.Category("03. Validation")> _
    Public ReadOnly Property PropLetnjaStabilnost() As LetnjaStabilnostType
        Get
            Dim i As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim j As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return CType(MDIParent1.PodaciAll.PodaciE3.Rezerva9DecimalMatrix(i, j), LetnjaStabilnostType)
        End Get
    End Property

    ''' <summary>
    ''' Same scheme again: the code in Rezerva10DecimalMatrix is shown as ProlazToploteType.
    ''' </summary>
    <System.ComponentModel.Category("03. Validation")> _
        <JezikNamespace.ProlazToplote()> _
    Public ReadOnly Property PropProlazToplote() As ProlazToploteType
        Get
            Dim i As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim j As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return CType(MDIParent1.PodaciAll.PodaciE3.Rezerva10DecimalMatrix(i, j), ProlazToploteType)
        End Get
    End Property

    ''' <summary>
    ''' Writing Ti only stores the text in TiMatrix. Unlike the .dif temperatures below, it starts
    ''' no recalculation here.
    ''' </summary>
    <System.ComponentModel.DisplayName("Ti  [Cº]"), System.ComponentModel.Category("04. Temperatures")> _
    Public Property PropTi() As String
        Get
            Dim i As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim j As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return MDIParent1.PodaciAll.PodaciE3.TiMatrix(i, j)
        End Get
        Set(ByVal Value As String)
            Dim i As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim j As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            MDIParent1.PodaciAll.PodaciE3.TiMatrix(i, j) = Value
        End Set
    End Property
    ''' <summary>
    ''' Like Ti, the setter stores the text in TeMatrix and starts no recalculation.
    ''' </summary>
    <System.ComponentModel.DisplayName("Te  [Cº]"), System.ComponentModel.Category("04. Temperatures")> _
    Public Property PropTe() As String
        Get
            Dim i As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim j As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return MDIParent1.PodaciAll.PodaciE3.TeMatrix(i, j)
        End Get
        Set(ByVal Value As String)
            Dim i As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim j As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            MDIParent1.PodaciAll.PodaciE3.TeMatrix(i, j) = Value
        End Set
    End Property
    ''' <summary>
    ''' Editing this temperature triggers the FormS1/FormS2 recalculation, so dependent results
    ''' refresh immediately.
    ''' </summary>
    <System.ComponentModel.DisplayName("Ti.dif [Cº]"), System.ComponentModel.Category("04. Temperatures")> _
    Public Property PropTiDif() As String
        Get
            Dim i As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim j As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return MDIParent1.PodaciAll.PodaciE3.TiDifMatrix(i, j)
        End Get
        Set(ByVal Value As String)
            Dim i As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim j As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            MDIParent1.PodaciAll.PodaciE3.TiDifMatrix(i, j) = Value
            ' The cell is written before SubCalc runs, so the calculation sees the new value.
            FormS1.SubCalc()
            ' FormS1.PrikazDif is read only after SubCalc has finished, so FormS2 receives it as
            ' it stands after that recalculation.
            FormS2.SubButtonCalc(FormS1.PrikazDif)
        End Set
    End Property
    ''' <summary>
    ''' Mirrors PropTiDif for TeDifMatrix, with the same store-then-recalculate order.
    ''' </summary>
    <System.ComponentModel.DisplayName("Te.dif [Cº]"), System.ComponentModel.Category("04. Temperatures")> _
    Public Property PropTeDif() As String
        Get
            Dim i As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim j As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return MDIParent1.PodaciAll.PodaciE3.TeDifMatrix(i, j)
        End Get
        Set(ByVal Value As String)
            Dim i As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim j As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            MDIParent1.PodaciAll.PodaciE3.TeDifMatrix(i, j) = Value
            FormS1.SubCalc()
            FormS2.SubButtonCalc(FormS1.PrikazDif)
        End Set
    End Property

    ''' <summary>
    ''' Internal relative humidity in percent. The accepted range is 1 to 100 inclusive.
    ''' </summary>
    <System.ComponentModel.Category("04. Temperatures"), JezikNamespace.RelativnaVlaznostUnutrasnjegVazduhaZimi()> _
    Public Property PropVlaznostVazduhaInterna() As Decimal
        Get
            Dim i As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim j As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return MDIParent1.PodaciAll.PodaciE3.VlaznostVazduhaInternaMatrix(i, j)
        End Get
        Set(ByVal Value As Decimal)
            Dim i As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim j As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            Dim Errmsg As String = ""
            ' An out-of-range entry is not rejected; a message is shown and the value is replaced.
            ' For example, 120 shows the ">100" message and 55 is stored.
            If Value > CDec(100) Then
                Errmsg = "Value can not be  >100 %" & Chr(13)
                Errmsg = Errmsg & "Input again please"
                MsgBox(Errmsg)
                Value = 55
            End If
            ' This check runs after the upper-bound check, so it also sees any replaced value. For
            ' example, 0.5 shows the "<1" message and 55 is stored, while exactly 1 or 100 pass
            ' both checks unchanged.
            If Value < 1 Then
                Errmsg = "Value can not be  <1 %" & Chr(13)
                Errmsg = Errmsg & "Input again please"
                MsgBox(Errmsg)
                Value = 55
            End If
            ' The stored value is always within 1 to 100 at this point, so the recalculation that
            ' follows never sees out-of-range humidity.
            MDIParent1.PodaciAll.PodaciE3.VlaznostVazduhaInternaMatrix(i, j) = Value
            FormS1.SubCalc()
            FormS2.SubButtonCalc(FormS1.PrikazDif)
        End Set
    End Property

    ''' <summary>
    ''' External relative humidity uses the same 1 to 100 rule as the internal one. It is kept in
    ''' Rezerva5DecimalMatrix_W.
    ''' </summary>
    <JezikNamespace.RelativnaVlaznostSpoljasnjegVazduhaZimi()> _
     <System.ComponentModel.Category("04. Temperatures")> _
    Public Property PropVlaznostVazduhaExterna() As Decimal
        Get
            Dim i As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim j As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return MDIParent1.PodaciAll.PodaciE3.Rezerva5DecimalMatrix_W(i, j)
        End Get
        Set(ByVal Value As Decimal)
            Dim i As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim j As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            Dim Errmsg As String = ""
            If Value > CDec(100) Then
                Errmsg = "Value can not be  >100 %" & Chr(13)
                Errmsg = Errmsg & "Input again please"
                MsgBox(Errmsg)
                ' Unlike the internal humidity, an out-of-range external value falls back to 90.
                ' For example, 150 shows a message and 90 is stored.
                Value = 90
            End If
            If Value < 1 Then
                Errmsg = "Value can not be  <1 %" & Chr(13)
                Errmsg = Errmsg & "Input again please"
                MsgBox(Errmsg)
                Value = 90
            End If
            MDIParent1.PodaciAll.PodaciE3.Rezerva5DecimalMatrix_W(i, j) = Value
            FormS1.SubCalc()
            FormS2.SubButtonCalc(FormS1.PrikazDif)
        End Set
    End Property

    ''' <summary>
    ''' Manual-input flag kept as a Decimal code in Rezerva5DecimalMatrix_S. CType on read and CDec
    ''' on write convert between that code and ForceManual.
    ''' </summary>
    <System.ComponentModel.Category("04. Temperatures")> _
    <JezikNamespace.ForceManualInput()> _
    Public Property PropForceManualInput() As ForceManual
        Get
            Dim i As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim j As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return CType(MDIParent1.PodaciAll.PodaciE3.Rezerva5DecimalMatrix_S(i, j), ForceManual)
        End Get
        Set(ByVal Value As ForceManual)
            Dim i As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim j As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            ' CDec stores the enum's underlying number, so reading it back through CType returns
            ' the same member.
            MDIParent1.PodaciAll.PodaciE3.Rezerva5DecimalMatrix_S(i, j) = CDec(Value)
            FormS1.SubCalc()
            FormS2.SubButtonCalc(FormS1.PrikazDif)
        End Set
    End Property
#End Region

#Region "Areas"

    'AREA
    <System.ComponentModel.Category("05. Surface area")> _
        <JezikNamespace.IstokPovrsina()> _
    Public Property PropA_E() As String
        Get
            Dim i As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim j As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return MDIParent1.PodaciAll.PodaciE3.AMatrix_E(i, j)
        End Get
        Set(ByVal Value As String)
            Dim i As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim j As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            ' The value is stored first and the stored cell is then tested. As a result, a
            ' negative area is overwritten with 0 before any later step uses it.
            MDIParent1.PodaciAll.PodaciE3.AMatrix_E(i, j) = Value
            If MDIParent1.PodaciAll.PodaciE3.AMatrix_E(i, j) < 0 Then
                MsgBox("A_East < 0")
                MDIParent1.PodaciAll.PodaciE3.AMatrix_E(i, j) = 0
            End If

            ' The per-orientation total is rebuilt for the same (i, j) cell that was just edited.
            SubPovrsinaSklopaOrijentacija(i, j)
            ' Solar gain is recalculated only for construction types 1, 5 and 10. Area edits for
            ' other types skip this step.
            If i = 1 Or i = 5 Or i = 10 Then
                MDIParent1.PodaciAll.PodaciE3.SubSolarniDobitak()
            End If
            ' The envelope and transmission steps run after the orientation and solar updates,
            ' then the total energy is recalculated last.
            MDIParent1.PodaciAll.PodaciE3.SubButtonOmotac()
            MDIParent1.PodaciAll.PodaciE3.SubTransmisijaButton()

            SubCalcEnergijaAll()
        End Set
    End Property
    ''' <summary>
    ''' South area follows the same store, clamp and recalculation sequence as PropA_E.
    ''' </summary>
    <System.ComponentModel.Category("05. Surface area")> _
    <JezikNamespace.JugPovrsina()> _
    Public Property PropA_S() As String
        Get
            Dim i As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim j As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return MDIParent1.PodaciAll.PodaciE3.AMatrix_S(i, j)
        End Get
        Set(ByVal Value As String)
            Dim i As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim j As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            MDIParent1.PodaciAll.PodaciE3.AMatrix_S(i, j) = Value
            If MDIParent1.PodaciAll.PodaciE3.AMatrix_S(i, j) < 0 Then
                MsgBox("A_South < 0")
                MDIParent1.PodaciAll.PodaciE3.AMatrix_S(i, j) = 0
            End If

            SubPovrsinaSklopaOrijentacija(i, j)
            If i = 1 Or i = 5 Or i = 10 Then
                MDIParent1.PodaciAll.PodaciE3.SubSolarniDobitak()
            End If
            MDIParent1.PodaciAll.PodaciE3.SubButtonOmotac()
            MDIParent1.PodaciAll.PodaciE3.SubTransmisijaButton()

            SubCalcEnergijaAll()
        End Set
    End Property
    ''' <summary>
    ''' West area follows the same store, clamp and recalculation sequence as PropA_E.
    ''' </summary>
    <System.ComponentModel.Category("05. Surface area")> _
    <JezikNamespace.ZapadPovrsina()> _
    Public Property PropA_W() As String
        Get
            Dim i As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim j As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return MDIParent1.PodaciAll.PodaciE3.AMatrix_W(i, j)
        End Get
        Set(ByVal Value As String)
            Dim i As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim j As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            MDIParent1.PodaciAll.PodaciE3.AMatrix_W(i, j) = Value
            If MDIParent1.PodaciAll.PodaciE3.AMatrix_W(i, j) < 0 Then
                MsgBox("A_West < 0")
                MDIParent1.PodaciAll.PodaciE3.AMatrix_W(i, j) = 0
            End If

            SubPovrsinaSklopaOrijentacija(i, j)
            If i = 1 Or i = 5 Or i = 10 Then
                MDIParent1.PodaciAll.PodaciE3.SubSolarniDobitak()
            End If
            MDIParent1.PodaciAll.PodaciE3.SubButtonOmotac()
            MDIParent1.PodaciAll.PodaciE3.SubTransmisijaButton()

            SubCalcEnergijaAll()
        End Set
    End Property
    ''' <summary>
    ''' North area follows the same store, clamp and recalculation sequence as PropA_E.
    ''' </summary>
    <System.ComponentModel.Category("05. Surface area")> _
    <JezikNamespace.SeverPovrsina()> _
    Public Property PropA_N() As String
        Get
            Dim i As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim j As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return MDIParent1.PodaciAll.PodaciE3.AMatrix_N(i, j)
        End Get
        Set(ByVal Value As String)
            Dim i As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim j As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            MDIParent1.PodaciAll.PodaciE3.AMatrix_N(i, j) = Value
            If MDIParent1.PodaciAll.PodaciE3.AMatrix_N(i, j) < 0 Then
                MsgBox("A_North < 0")
                MDIParent1.PodaciAll.PodaciE3.AMatrix_N(i, j) = 0
            End If

            SubPovrsinaSklopaOrijentacija(i, j)
            If i = 1 Or i = 5 Or i = 10 Then
                MDIParent1.PodaciAll.PodaciE3.SubSolarniDobitak()
            End If

            MDIParent1.PodaciAll.PodaciE3.SubButtonOmotac()
            MDIParent1.PodaciAll.PodaciE3.SubTransmisijaButton()

            ' This is the final step of the chain, so any edit to the north area ends with a full
            ' energy recalculation.
            SubCalcEnergijaAll()
        End Set
    End Property

#End Region

#Region "EW"

    ''' <summary>
    ''' Diagonal orientations are typed as Decimal, unlike the four main directions, which are
    ''' exposed as String.
    ''' </summary>
    <System.ComponentModel.DisplayName("North-East [m²]")> _
    <System.ComponentModel.Category("05b. Surface area")> _
     Public Property PropA_NE() As Decimal
        Get
            Dim i As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim j As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return MDIParent1.PodaciAll.PodaciE3.AMatrix_NE(i, j)
        End Get
        Set(ByVal Value As Decimal)
            Dim i As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim j As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            MDIParent1.PodaciAll.PodaciE3.AMatrix_NE(i, j) = Value
            ' The sign is tested through Val on the incoming Value rather than on the stored cell.
            ' A negative entry shows a message and is replaced by 0 before the recalculation runs.
            If Val(Value) < 0 Then
                MsgBox("Value < 0  !")
                MDIParent1.PodaciAll.PodaciE3.AMatrix_NE(i, j) = 0
            End If

            ' After the clamp, the update order is the same as for the main directions:
            ' orientation total, solar gain for types 1, 5 and 10, envelope, transmission, then
            ' energy.
            SubPovrsinaSklopaOrijentacija(i, j)
            If i = 1 Or i = 5 Or i = 10 Then
                MDIParent1.PodaciAll.PodaciE3.SubSolarniDobitak()
            End If
            MDIParent1.PodaciAll.PodaciE3.SubButtonOmotac()
            MDIParent1.PodaciAll.PodaciE3.SubTransmisijaButton()

            SubCalcEnergijaAll()
        End Set
    End Property

    ''' <summary>
    ''' North-west area. Its setter repeats the PropA_NE sequence against AMatrix_NW.
    ''' </summary>
    <System.ComponentModel.DisplayName("North-West [m²]")> _
    <System.ComponentModel.Category("05b. Surface area")> _
    Public Property PropA_NW() As Decimal
        Get
            Dim i As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim j As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return MDIParent1.PodaciAll.PodaciE3.AMatrix_NW(i, j)
        End Get
        Set(ByVal Value As Decimal)
            Dim i As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim j As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            MDIParent1.PodaciAll.PodaciE3.AMatrix_NW(i, j) = Value
            If Val(Value) < 0 Then
                MsgBox("Value < 0  !")
                MDIParent1.PodaciAll.PodaciE3.AMatrix_NW(i, j) = 0
            End If

            SubPovrsinaSklopaOrijentacija(i, j)
            If i = 1 Or i = 5 Or i = 10 Then
                MDIParent1.PodaciAll.PodaciE3.SubSolarniDobitak()
            End If
            MDIParent1.PodaciAll.PodaciE3.SubButtonOmotac()
            MDIParent1.PodaciAll.PodaciE3.SubTransmisijaButton()

            SubCalcEnergijaAll()
        End Set
    End Property

    ''' <summary>
    ''' South-east area. Its setter repeats the PropA_NE sequence against AMatrix_SE.
    ''' </summary>
    <System.ComponentModel.DisplayName("South-Eest [m²]")> _
    <System.ComponentModel.Category("05b. Surface area")> _
    Public Property PropA_SE() As Decimal
        Get
            Dim i As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim j As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return MDIParent1.PodaciAll.PodaciE3.AMatrix_SE(i, j)
        End Get
        Set(ByVal Value As Decimal)
            Dim i As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim j As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            MDIParent1.PodaciAll.PodaciE3.AMatrix_SE(i, j) = Value
            If Val(Value) < 0 Then
                MsgBox("Value < 0  !")
                MDIParent1.PodaciAll.PodaciE3.AMatrix_SE(i, j) = 0
            End If

            SubPovrsinaSklopaOrijentacija(i, j)
            If i = 1 Or i = 5 Or i = 10 Then
                MDIParent1.PodaciAll.PodaciE3.SubSolarniDobitak()
            End If
            MDIParent1.PodaciAll.PodaciE3.SubButtonOmotac()
            MDIParent1.PodaciAll.PodaciE3.SubTransmisijaButton()

            SubCalcEnergijaAll()
        End Set
    End Property

    ''' <summary>
    ''' South-west area. Its setter repeats the PropA_NE sequence against AMatrix_SW.
    ''' </summary>
    <System.ComponentModel.DisplayName("South-West [m²]")> _
    <System.ComponentModel.Category("05b. Surface area")> _
    Public Property PropA_SW() As Decimal
        Get
            Dim i As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim j As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            Return MDIParent1.PodaciAll.PodaciE3.AMatrix_SW(i, j)
        End Get
        Set(ByVal Value As Decimal)
            Dim i As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim j As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
            MDIParent1.PodaciAll.PodaciE3.AMatrix_SW(i, j) = Value
            If Val(Value) < 0 Then
                MsgBox("Value < 0  !")
                MDIParent1.PodaciAll.PodaciE3.AMatrix_SW(i, j) = 0
            End If

            SubPovrsinaSklopaOrijentacija(i, j)
            If i = 1 Or i = 5 Or i = 10 Then
                MDIParent1.PodaciAll.PodaciE3.SubSolarniDobitak()
            End If
            MDIParent1.PodaciAll.PodaciE3.SubButtonOmotac()
            MDIParent1.PodaciAll.PodaciE3.SubTransmisijaButton()

            ' The energy total is recalculated last, so it reflects the clamped south-west area
            ' and all the updated intermediate results.
            SubCalcEnergijaAll()
        End Set
    End Property
#End Region


End Class

#Region " Class New "

''' <summary>Glavni Objekt za Spremanje Podataka.</summary>
Public Class ClassNew

    ''' <summary>
    ''' One instance of every data class is created with New when ClassNew is constructed, so none
    ''' of these fields starts as Nothing; other code reaches them through MDIParent1.PodaciNew, as
    ''' the getters of ClassOpstiPodaciCG do with PodaciOpstiPodaciCG.
    ''' </summary>
    Public PodaciSistemiSTV As New ClassSistemiSTV
    Public PodaciSistemiVentilacija As New ClassSistemiVentilacija
    Public PodaciStaklenik1 As New ClassStaklenik1
    Public PodaciOpstiPodaciCG As New ClassOpstiPodaciCG
    Public PodaciOpstiPodaciZoneCG As New ClassOpstiPodaciZoneCG
    Public PodaciGeometrija As New ClassGeometrija
    Public PodaciBuildingData As New ClassBuildingData
    Public PodaciTransmisioni As New ClassTransmisioni
    Public PodaciSTV1 As New ClassSTV1
    Public PodaciPrimarnaEnergija As New ClassPrimarnaEnergija
    Public PodaciPrimarnaEnergijaGrejanje As New ClassPrimarnaEnergijaGrejanje
    Public PodaciPrimarnaEnergijaSTV As New ClassPrimarnaEnergijaSTV
    Public PodaciPrimarnaEnergijaSuma As New ClassPrimarnaEnergijaSuma
    Public PodaciVentilacioniGubiciSingleZone As New ClassVentilacioniGubiciSingleZone
    Public PodaciEnergijaZaGrejanje As New ClassEnergijaZaGrejanje
    Public PodaciLinijskeVeze As New ClassLinijskeVeze
    Public PodaciSistemiPomocnaEnergija As New ClassSistemiPomocnaEnergija

    Public PodaciBiblProzori As New ClassBiblProzori
    Public PodaciPodNaTlu As New ClassPodNaTlu
    Public PodaciPNTuPodrumu As New ClassPNTuPodrumu
    Public PodaciZTuPodrumu As New ClassZTuPodrumu
    Public PodaciPodnaIzolacija As New ClassPodnaIzolacija
    Public PodaciIvicnaIzolacija As New ClassIvicnaIzolacija
    Public PodaciZone As New ClassZone
    Public PodaciPos As New ClassPos
    Public PodaciGrid As New ClassGrid
    Public PodaciLevels As New ClassLevels

    Public PodaciMat As New ClassMat
    Public PodaciSloj As New ClassSloj

    Public PodaciIntro As New ClassIntro

    Public PodaciKorekcijeSpone As New ClassKorekcijeSpone

    Public PodaciRumunijaLin As ClassRumunijaLin = New ClassRumunijaLin

End Class

#End Region
#Region " ClassOpstiPodaciCG "
''' <summary>Osnovni confignon i geometrijski podaci zgrade</summary>
Public Class ClassOpstiPodaciCG

    ''' <summary>
    ''' Each value in this class comes as a pair: a public field that holds it and a Prop property
    ''' that the Category attribute files under "Input" in a property browser. Every setter does
    ''' three things in order. It writes the field, copies the value into row 0 of
    ''' FormOpstiPodaciCG.DataGridView1 in the column named after the field, and then calls
    ''' SubWriteOpstiPodaciCGcode, so the grid cell already holds the new value when that routine
    ''' runs.
    ''' </summary>
    Public Opstina As String
    <JezikNamespace.Opstina()> _
    <System.ComponentModel.Category("Input")> _
    Public Property PropOpstina() As String
        Get
            ' The getter reads through MDIParent1.PodaciNew.PodaciOpstiPodaciCG rather than Me, so
            ' a value set on this object reads back only when this object is the one held by the
            ' shared ClassNew instance; every getter in the class does the same.
            Return MDIParent1.PodaciNew.PodaciOpstiPodaciCG.Opstina
        End Get
        Set(ByVal value As String)
            Opstina = value
            ' Only row 0 is ever written, so the form keeps a single row of general data; the
            ' column name string must match a column of DataGridView1, otherwise the name indexer
            ' throws.
            FormOpstiPodaciCG.DataGridView1("ColumnOpstina", 0).Value = value
            FormOpstiPodaciCG.SubWriteOpstiPodaciCGcode()
        End Set
    End Property

    Public Adresa As String
    <JezikNamespace.Adresa()> _
    <System.ComponentModel.Category("Input")> _
    Public Property PropAdresa() As String
        Get
            Return MDIParent1.PodaciNew.PodaciOpstiPodaciCG.Adresa
        End Get
        Set(ByVal value As String)
            Adresa = value
            FormOpstiPodaciCG.DataGridView1("ColumnAdresa", 0).Value = value
            FormOpstiPodaciCG.SubWriteOpstiPodaciCGcode()
        End Set
    End Property

    Public KlimatskaZona As String
    <JezikNamespace.KlimatskaZona()> _
    <System.ComponentModel.Category("Input")> _
    Public Property PropKlimatskaZona() As String
        Get
            Return MDIParent1.PodaciNew.PodaciOpstiPodaciCG.KlimatskaZona
        End Get
        Set(ByVal value As String)
            KlimatskaZona = value
            FormOpstiPodaciCG.DataGridView1("ColumnKlimatskaZona", 0).Value = value
            FormOpstiPodaciCG.SubWriteOpstiPodaciCGcode()
        End Set
    End Property

    Public KatastarskaParcela As String
    <JezikNamespace.KatastarskaParcela()> _
    <System.ComponentModel.Category("Input")> _
    Public Property PropKatastarskaParcela() As String
        Get
            Return MDIParent1.PodaciNew.PodaciOpstiPodaciCG.KatastarskaParcela
        End Get
        Set(ByVal value As String)
            KatastarskaParcela = value
            FormOpstiPodaciCG.DataGridView1("ColumnKatastarskaParcela", 0).Value = value
            FormOpstiPodaciCG.SubWriteOpstiPodaciCGcode()
        End Set
    End Property

    Public Orijentacija As String
    <JezikNamespace.Orijentacija()> _
    <System.ComponentModel.Category("Input")> _
    Public Property PropOrijentacija() As String
        Get
            Return MDIParent1.PodaciNew.PodaciOpstiPodaciCG.Orijentacija
        End Get
        Set(ByVal value As String)
            Orijentacija = value
            FormOpstiPodaciCG.DataGridView1("ColumnOrijentacija", 0).Value = value
            FormOpstiPodaciCG.SubWriteOpstiPodaciCGcode()
        End Set
    End Property

    Public TipZgrade As String
    <JezikNamespace.TipZgrade()> _
    <System.ComponentModel.Category("Input")> _
    Public Property PropTipZgrade() As String
        Get
            Return MDIParent1.PodaciNew.PodaciOpstiPodaciCG.TipZgrade
        End Get
        Set(ByVal value As String)
            TipZgrade = value
            FormOpstiPodaciCG.DataGridView1("ColumnTipZgrade", 0).Value = value
            FormOpstiPodaciCG.SubWriteOpstiPodaciCGcode()
        End Set
    End Property

    Public NamjenaZgrade As String
    <JezikNamespace.NamjenaZgrade()> _
    <System.ComponentModel.Category("Input")> _
    Public Property PropNamjenaZgrade() As String
        Get
            Return MDIParent1.PodaciNew.PodaciOpstiPodaciCG.NamjenaZgrade
        End Get
        Set(ByVal value As String)
            NamjenaZgrade = value
            FormOpstiPodaciCG.DataGridView1("ColumnNamjenaZgrade", 0).Value = value
            FormOpstiPodaciCG.SubWriteOpstiPodaciCGcode()
        End Set
    End Property

    ''' <summary>
    ''' From here the fields are Decimal and the grid cell receives the Decimal itself rather than a
    ''' string; with no constructor filling them, unset Decimal fields read back as 0 and unset
    ''' String fields as Nothing.
    ''' </summary>
    Public KorisnaPovrsina As Decimal
    <JezikNamespace.KorisnaPovrsina()> _
    <System.ComponentModel.Category("Input")> _
    Public Property PropKorisnaPovrsina() As Decimal
        Get
            Return MDIParent1.PodaciNew.PodaciOpstiPodaciCG.KorisnaPovrsina
        End Get
        Set(ByVal value As Decimal)
            KorisnaPovrsina = value
            FormOpstiPodaciCG.DataGridView1("ColumnKorisnaPovrsina", 0).Value = value
            FormOpstiPodaciCG.SubWriteOpstiPodaciCGcode()
        End Set
    End Property

    Public KorisnaZapremina As Decimal
    <JezikNamespace.KorisnaZapremina()> _
    <System.ComponentModel.Category("Input")> _
    Public Property PropKorisnaZapremina() As Decimal
        Get
            Return MDIParent1.PodaciNew.PodaciOpstiPodaciCG.KorisnaZapremina
        End Get
        Set(ByVal value As Decimal)
            KorisnaZapremina = value
            FormOpstiPodaciCG.DataGridView1("ColumnKorisnaZapremina", 0).Value = value
            FormOpstiPodaciCG.SubWriteOpstiPodaciCGcode()
        End Set
    End Property

    Public PovrsinaOmotaca As Decimal
    <JezikNamespace.PovrsinaOmotaca()> _
    <System.ComponentModel.Category("Input")> _
    Public Property PropPovrsinaOmotaca() As Decimal
        Get
            Return MDIParent1.PodaciNew.PodaciOpstiPodaciCG.PovrsinaOmotaca
        End Get
        Set(ByVal value As Decimal)
            PovrsinaOmotaca = value
            FormOpstiPodaciCG.DataGridView1("ColumnPovrsinaOmotaca", 0).Value = value
            FormOpstiPodaciCG.SubWriteOpstiPodaciCGcode()
        End Set
    End Property

    Public PovrsinaFasade As Decimal
    <JezikNamespace.PovrsinaFasade()> _
    <System.ComponentModel.Category("Input")> _
    Public Property PropPovrsinaFasade() As Decimal
        Get
            Return MDIParent1.PodaciNew.PodaciOpstiPodaciCG.PovrsinaFasade
        End Get
        Set(ByVal value As Decimal)
            PovrsinaFasade = value
            FormOpstiPodaciCG.DataGridView1("ColumnPovrsinaFasade", 0).Value = value
            FormOpstiPodaciCG.SubWriteOpstiPodaciCGcode()
        End Set
    End Property

    Public FaktorOblika As Decimal
    <JezikNamespace.FaktorOblika()> _
    <System.ComponentModel.Category("Input")> _
    Public Property PropFaktorOblika() As Decimal
        Get
            Return MDIParent1.PodaciNew.PodaciOpstiPodaciCG.FaktorOblika
        End Get
        Set(ByVal value As Decimal)
            FaktorOblika = value
            FormOpstiPodaciCG.DataGridView1("ColumnFaktorOblika", 0).Value = value
            FormOpstiPodaciCG.SubWriteOpstiPodaciCGcode()
        End Set
    End Property

    Public FaktorZastakljenja As Decimal
    <JezikNamespace.FaktorZastakljenja()> _
    <System.ComponentModel.Category("Input")> _
    Public Property PropFaktorZastakljenja() As Decimal
        Get
            Return MDIParent1.PodaciNew.PodaciOpstiPodaciCG.FaktorZastakljenja
        End Get
        Set(ByVal value As Decimal)
            FaktorZastakljenja = value
            FormOpstiPodaciCG.DataGridView1("ColumnFaktorZastakljenja", 0).Value = value
            FormOpstiPodaciCG.SubWriteOpstiPodaciCGcode()
        End Set
    End Property

    Public PovrsinaKondicioniranogDijelaZgrade As Decimal
    <JezikNamespace.PovrsinaKondicioniranogDijelaZgrade()> _
    <System.ComponentModel.Category("Input")> _
    Public Property PropPovrsinaKondicioniranogDijelaZgrade() As Decimal
        Get
            Return MDIParent1.PodaciNew.PodaciOpstiPodaciCG.PovrsinaKondicioniranogDijelaZgrade
        End Get
        Set(ByVal value As Decimal)
            PovrsinaKondicioniranogDijelaZgrade = value
            FormOpstiPodaciCG.DataGridView1("ColumnPovrsinaKondicioniranogDijelaZgrade", 0).Value = value
            FormOpstiPodaciCG.SubWriteOpstiPodaciCGcode()
        End Set
    End Property

    Public ZapreminaKondicioniranogDijelaZgrade As Decimal
    <JezikNamespace.ZapreminaKondicioniranogDijelaZgrade()> _
    <System.ComponentModel.Category("Input")> _
    Public Property PropZapreminaKondicioniranogDijelaZgrade() As Decimal
        Get
            Return MDIParent1.PodaciNew.PodaciOpstiPodaciCG.ZapreminaKondicioniranogDijelaZgrade
        End Get
        Set(ByVal value As Decimal)
            ZapreminaKondicioniranogDijelaZgrade = value
            FormOpstiPodaciCG.DataGridView1("ColumnZapreminaKondicioniranogDijelaZgrade", 0).Value = value
            FormOpstiPodaciCG.SubWriteOpstiPodaciCGcode()
        End Set
    End Property

    Public PovrsinaOmotacaKondicioniranogDijelaZgrade As Decimal
    <JezikNamespace.PovrsinaOmotacaKondicioniranogDijelaZgrade()> _
    <System.ComponentModel.Category("Input")> _
    Public Property PropPovrsinaOmotacaKondicioniranogDijelaZgrade() As Decimal
        Get
            Return MDIParent1.PodaciNew.PodaciOpstiPodaciCG.PovrsinaOmotacaKondicioniranogDijelaZgrade
        End Get
        Set(ByVal value As Decimal)
            PovrsinaOmotacaKondicioniranogDijelaZgrade = value
            FormOpstiPodaciCG.DataGridView1("ColumnPovrsinaOmotacaKondicioniranogDijelaZgrade", 0).Value = value
            FormOpstiPodaciCG.SubWriteOpstiPodaciCGcode()
        End Set
    End Property

    Public KratakKomentar As String
    <JezikNamespace.KratakKomentar()> _
    <System.ComponentModel.Category("Input")> _
    Public Property PropKratakKomentar() As String
        Get
            Return MDIParent1.PodaciNew.PodaciOpstiPodaciCG.KratakKomentar
        End Get
        Set(ByVal value As String)
            KratakKomentar = value
            FormOpstiPodaciCG.DataGridView1("ColumnKratakKomentar", 0).Value = value
            FormOpstiPodaciCG.SubWriteOpstiPodaciCGcode()
        End Set
    End Property

End Class

#End Region

#Region " ClassLinijskeVeze "
''' <summary>Podaci o linijskim mostovima u modelu</summary>
Public Class ClassLinijskeVeze

    ''' <summary>
    ''' Each array has 101 slots (indices 0 to 100), because a VB array bound gives the upper index,
    ''' not the length. Every property of this class reads or writes the slot at FormLV.SelRow, so
    ''' the property browser shows the link selected on FormLV; a SelRow outside 0 to 100 raises
    ''' IndexOutOfRangeException.
    ''' </summary>
    Public ID(100) As String
    <JezikNamespace.OznakaVeze()> _
    <System.ComponentModel.Category("01.")> _
    Public Property PropIDVeze() As String
        Get
            Return ID(FormLV.SelRow)
        End Get
        Set(ByVal value As String)
            ID(FormLV.SelRow) = value
            ' Array slot SelRow maps to grid row SelRow - 1, so for example SelRow = 3 writes
            ' ID(3) and grid row 2; slot 0 has no grid row, and a setter called while SelRow is 0
            ' would address row -1 and fail.
            FormLV.DataGridView1("ColumnID", FormLV.SelRow - 1).Value = value
            ' SubWriteCodeLV runs only after both the array slot and the grid cell hold the new
            ' value.
            FormLV.SubWriteCodeLV()
        End Set
    End Property

    ''' <summary>
    ''' ENcase, IDSklop1 and IDSklop2 have getters only, so the property browser shows them but the
    ''' user cannot change them there.
    ''' </summary>
    Public ENcase(100) As String
    <JezikNamespace.ENcase()> _
    <System.ComponentModel.Category("01.")> _
    Public ReadOnly Property PropENcase() As String
        Get
            ' Getters only index the array and never touch the grid, so reading works for slot 0
            ' as well.
            Return ENcase(FormLV.SelRow)
        End Get
    End Property

    ''' <summary>
    ''' Image1 and Image2 are editable and follow the same store, grid, write order as ID.
    ''' </summary>
    Public Image1(100) As String
    <JezikNamespace.Image1()> _
    <System.ComponentModel.Category("02. Images")> _
    Public Property PropImage1() As String
        Get
            Return Image1(FormLV.SelRow)
        End Get
        Set(ByVal value As String)
            Image1(FormLV.SelRow) = value
            FormLV.DataGridView1("ColumnImage1", FormLV.SelRow - 1).Value = value
            FormLV.SubWriteCodeLV()
        End Set
    End Property

    Public Image2(100) As String
    <JezikNamespace.Image2()> _
    <System.ComponentModel.Category("02. Images")> _
    Public Property PropImage2() As String
        Get
            Return Image2(FormLV.SelRow)
        End Get
        Set(ByVal value As String)
            Image2(FormLV.SelRow) = value
            FormLV.DataGridView1("ColumnImage2", FormLV.SelRow - 1).Value = value
            FormLV.SubWriteCodeLV()
        End Set
    End Property

    Public IDSklop1(100) As String
    <JezikNamespace.OznakaSklopa1()> _
    <System.ComponentModel.Category("01.")> _
    Public ReadOnly Property PropIDSklopa1() As String
        Get
            Return IDSklop1(FormLV.SelRow)
        End Get
    End Property

    Public IDSklop2(100) As String
    <JezikNamespace.OznakaSklopa2()> _
    <System.ComponentModel.Category("01.")> _
    Public ReadOnly Property PropIDSklopa2() As String
        Get
            Return IDSklop2(FormLV.SelRow)
        End Get
    End Property

    ''' <summary>
    ''' The three lengths carry a fixed DisplayName with the unit in metres instead of a
    ''' JezikNamespace attribute, and their setters are the only ones that also trigger a
    ''' recalculation.
    ''' </summary>
    Public Li(100) As Decimal
    <System.ComponentModel.DisplayName("L.i [m]")> _
    <System.ComponentModel.Category("03. Geometry")> _
    Public Property PropLi() As Decimal
        Get
            Return Li(FormLV.SelRow)
        End Get
        Set(ByVal value As Decimal)
            ' The wait cursor stays on FormLV for the whole sequence: store the slot, mirror it
            ' into the grid, call SubWriteCodeLV, run FormLV.SubCalc on the updated length,
            ' refresh FormE5, and only then restore the Arrow cursor.
            FormLV.Cursor = Cursors.WaitCursor
            Li(FormLV.SelRow) = value
            FormLV.DataGridView1("ColumnLi", FormLV.SelRow - 1).Value = value
            FormLV.SubWriteCodeLV()
            FormLV.SubCalc()
            ' FormE5.SubSelectLV is passed FormE5's own current SelectedSklopTip and
            ' SelectedSklopNum, so FormE5 reselects what it already had once SubCalc has run.
            FormE5.SubSelectLV(FormE5.SelectedSklopTip, FormE5.SelectedSklopNum)
            FormLV.Cursor = Cursors.Arrow
        End Set
    End Property

    Public Le(100) As Decimal
    <System.ComponentModel.DisplayName("L.e [m]")> _
    <System.ComponentModel.Category("03. Geometry")> _
    Public Property PropLe() As Decimal
        Get
            Return Le(FormLV.SelRow)
        End Get
        Set(ByVal value As Decimal)
            FormLV.Cursor = Cursors.WaitCursor
            Le(FormLV.SelRow) = value
            FormLV.DataGridView1("ColumnLe", FormLV.SelRow - 1).Value = value
            FormLV.SubWriteCodeLV()
            FormLV.SubCalc()
            FormE5.SubSelectLV(FormE5.SelectedSklopTip, FormE5.SelectedSklopNum)
            FormLV.Cursor = Cursors.Arrow
        End Set
    End Property

    Public Loi(100) As Decimal
    <System.ComponentModel.DisplayName("L.oi [m]")> _
    <System.ComponentModel.Category("03. Geometry")> _
    Public Property PropLoi() As Decimal
        Get
            Return Loi(FormLV.SelRow)
        End Get
        Set(ByVal value As Decimal)
            FormLV.Cursor = Cursors.WaitCursor
            Loi(FormLV.SelRow) = value
            FormLV.DataGridView1("ColumnLoi", FormLV.SelRow - 1).Value = value
            FormLV.SubWriteCodeLV()
            FormLV.SubCalc()
            FormE5.SubSelectLV(FormE5.SelectedSklopTip, FormE5.SelectedSklopNum)
            FormLV.Cursor = Cursors.Arrow
        End Set
    End Property

    ''' <summary>
    ''' The ψ values and L2d are stored as Decimal but exposed as String through CStr, which formats
    ''' with the current culture, so 0.25 shows as "0,25" where the decimal separator is a comma.
    ''' With only a getter, they cannot be edited in the property browser.
    ''' </summary>
    Public PsiI(100) As Decimal
    <System.ComponentModel.DisplayName("ψ,i [W/mK]")> _
    <System.ComponentModel.Category("01.")> _
    Public ReadOnly Property PropPsiI() As String
        Get
            ' CStr of a Decimal always succeeds, so these getters fail only when SelRow is out of
            ' range.
            Return CStr(PsiI(FormLV.SelRow))
        End Get
    End Property

    Public PsiE(100) As Decimal
    <System.ComponentModel.DisplayName("ψ,e [W/mK]")> _
    <System.ComponentModel.Category("01.")> _
    Public ReadOnly Property PropPsiE() As String
        Get
            Return CStr(PsiE(FormLV.SelRow))
        End Get
    End Property

    Public PsiOI(100) As Decimal
    <System.ComponentModel.DisplayName("ψ,oi [W/mK]")> _
    <System.ComponentModel.Category("01.")> _
    Public ReadOnly Property PropPsiOI() As String
        Get
            Return CStr(PsiOI(FormLV.SelRow))
        End Get
    End Property

    ''' <summary>
    ''' L2d uses the same W/mK unit label as the ψ values and is likewise read-only text.
    ''' </summary>
    Public L2d(100) As Decimal
    <System.ComponentModel.DisplayName("L2d [W/mK]")> _
    <System.ComponentModel.Category("01.")> _
    Public ReadOnly Property PropL2d() As String
        Get
            Return CStr(L2d(FormLV.SelRow))
        End Get
    End Property

End Class
#End Region

#Region " ClassLV "
''' <summary>
''' ClassLV holds the same thirteen arrays as ClassLinijskeVeze, but with 51 slots each (indices 0
''' to 50), so slots 51 to 100 of ClassLinijskeVeze have no counterpart here. The arrays are plain
''' fields with no properties and no form links. The Serializable attribute is what .NET binary
''' serialization requires of a class.
''' </summary>
<Serializable()> Public Class ClassLV
    Public ID(50) As String
    Public ENcase(50) As String
    Public Image1(50) As String
    Public Image2(50) As String
    Public IDSklop1(50) As String
    Public IDSklop2(50) As String
    Public Li(50) As Decimal
    Public Le(50) As Decimal
    Public Loi(50) As Decimal
    Public PsiI(50) As Decimal
    Public PsiE(50) As Decimal
    Public PsiOI(50) As Decimal
    Public L2d(50) As Decimal
End Class
#End Region

Imports System.ComponentModel
Imports EvdaRen.JezikNamespace

''' <summary>
''' Property-grid view of one zone's general data. Every setter stores the value in its field,
''' writes it to row 0 of DataGridViewOpstiPodaciZoneCG and calls SubSaveGrid. Every getter reads
''' MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG instead, so the field set here is never what the
''' grid reads back.
''' </summary>
Public Class ClassOpstiPodaciZoneCG
    ''' <summary>
    ''' Public fields, one per property below; each is written only by its matching setter, and no
    ''' code in this class reads any of them back, so changing a field directly bypasses the grid
    ''' and the save.
    ''' </summary>
    Public OznakaZone As String
    Public TipZone As String
    Public NamjenaZone As String
    Public OrijentacijaZone As String
    ''' <summary>
    ''' The numeric fields are Decimal, so they hold 0 until their setter runs, while the String
    ''' fields start as Nothing.
    ''' </summary>
    Public KorisnaPovrsinaZone As Decimal
    Public KorisnaZapreminaZone As Decimal
    Public PovrsinaOmotacaZone As Decimal
    Public PovrsinaFasadeZone As Decimal
    Public FaktorOblikaZone As Decimal
    Public FaktorZastakljenjaZone As Decimal
    Public PovrsinaKondicioniranogDijelaZone As Decimal
    Public ZapreminaKondicioniranogDijelaZone As Decimal
    Public PovrsinaOmotacaKondicioniranogDijelaZone As Decimal
    Public KratakKomentarZone As String


#Region "Opsti podaci"
#Region "OpstiPodaciZoneCGoznaka"
    ''' <summary>
    ''' CategoryAttribute from System.ComponentModel files the property under an Input heading when
    ''' a PropertyGrid shows it; each property also carries a second attribute named like its own
    ''' field.
    ''' </summary>
    <OznakaZone(), Category("Input")> Public Property PropOznakaZone() As String
        Get
            ' The getter reads the project data, not OznakaZone, and the same holds for every
            ' property below.
            Return MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.OznakaZone
        End Get

        Set(ByVal Value As String)
            ' The field is assigned before the grid write, so if that write throws, for example
            ' when the grid has no rows yet, the field already holds the new value while the cell
            ' and the save do not.
            OznakaZone = Value
            ' Row 0 must exist, and the column name must match a grid column exactly, because the
            ' DataGridView indexer looks the column up by name.
            FormInputCG.DataGridViewOpstiPodaciZoneCG.Item("ColumnOpstiPodaciZoneOznaka", 0).Value = Value
            ' The cell is written before SubSaveGrid is given the grid, so the save runs on the
            ' updated row. Every setter in this class passes the same arguments, 13 and 21; keep
            ' them in step if one changes.
            FormInputCG.SubSaveGrid(FormInputCG.DataGridViewOpstiPodaciZoneCG, FormInputCG.TextBoxOpstiPodaciZoneCGcode, FormInputCG.OpstiPodaciZoneCGcode, 13, 21)
        End Set
    End Property

#End Region

#Region "OpstiPodaciZoneCGtip"
    ''' <summary>
    ''' Two attribute blocks mean the same as one comma-separated list, so putting Category first
    ''' here has no effect on the result.
    ''' </summary>
    <Category("Input")> <TipZone()> Public Property PropTipZone() As String
        Get
            ' If PodaciNew or PodaciOpstiPodaciZoneCG is Nothing, this read throws
            ' NullReferenceException; every getter in the class depends on that object being in
            ' place.
            Return MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.TipZone
        End Get
        Set(ByVal Value As String)
            TipZone = Value
            ' Setting a DataGridView cell value raises the grid's CellValueChanged event, so any
            ' handler attached to it runs before the SubSaveGrid call below.
            FormInputCG.DataGridViewOpstiPodaciZoneCG.Item("ColumnOpstiPodaciZoneTip", 0).Value = Value
            ' The getter above returns the new type only once PodaciNew.PodaciOpstiPodaciZoneCG
            ' holds it; this setter never writes there directly.
            FormInputCG.SubSaveGrid(FormInputCG.DataGridViewOpstiPodaciZoneCG, FormInputCG.TextBoxOpstiPodaciZoneCGcode, FormInputCG.OpstiPodaciZoneCGcode, 13, 21)
        End Set
    End Property

#End Region

#Region "OpstiPodaciZoneCGnamjena"
    <NamjenaZone(), Category("Input")> Public Property PropNamjenaZone() As String
        Get
            Return MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.NamjenaZone
        End Get

        Set(ByVal Value As String)
            ' A Nothing value is stored in the field and the cell alike; no empty-string
            ' substitution is made for text properties.
            NamjenaZone = Value
            FormInputCG.DataGridViewOpstiPodaciZoneCG.Item("ColumnOpstiPodaciZoneNamjena", 0).Value = Value
            FormInputCG.SubSaveGrid(FormInputCG.DataGridViewOpstiPodaciZoneCG, FormInputCG.TextBoxOpstiPodaciZoneCGcode, FormInputCG.OpstiPodaciZoneCGcode, 13, 21)
        End Set
    End Property

#End Region

#Region "OpstiPodaciZoneCGorijentacija"
    <OrijentacijaZone(), Category("Input")> Public Property PropOrijentacijaZone() As String
        Get
            Return MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.OrijentacijaZone
        End Get

        Set(ByVal Value As String)
            OrijentacijaZone = Value
            ' The orientation is kept as free text, and nothing restricts it to a fixed set of
            ' directions.
            FormInputCG.DataGridViewOpstiPodaciZoneCG.Item("ColumnOpstiPodaciZoneOrijentacija", 0).Value = Value
            FormInputCG.SubSaveGrid(FormInputCG.DataGridViewOpstiPodaciZoneCG, FormInputCG.TextBoxOpstiPodaciZoneCGcode, FormInputCG.OpstiPodaciZoneCGcode, 13, 21)
        End Set
    End Property

#End Region

#Region "KorisnaPovrsinaZone"
    ''' <summary>
    ''' The Decimal is boxed into the cell's Object Value, so the cell holds a Decimal and the
    ''' column's own format decides how it is displayed.
    ''' </summary>
    <Category("Input")> <KorisnaPovrsinaZone()> Public Property PropKorisnaPovrsinaZone() As Decimal
        Get
            Return MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.KorisnaPovrsinaZone
        End Get

        Set(ByVal Value As Decimal)
            KorisnaPovrsinaZone = Value
            ' The value is written as entered, with no range check, so zero or a negative area
            ' reaches the grid and the save unchanged.
            FormInputCG.DataGridViewOpstiPodaciZoneCG.Item("ColumnOpstiPodaciZoneKorisnaPovrsina", 0).Value = Value
            FormInputCG.SubSaveGrid(FormInputCG.DataGridViewOpstiPodaciZoneCG, FormInputCG.TextBoxOpstiPodaciZoneCGcode, FormInputCG.OpstiPodaciZoneCGcode, 13, 21)

        End Set
    End Property

#End Region

#Region "KorisnaZapreminaZone"
    <Category("Input")> <KorisnaZapreminaZone()> Public Property PropKorisnaZapreminaZone() As Decimal
        Get
            Return MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.KorisnaZapreminaZone
        End Get

        Set(ByVal Value As Decimal)
            ' Volume is set independently of area: changing KorisnaPovrsinaZone does not update
            ' this value, and setting this does not update the area.
            KorisnaZapreminaZone = Value
            FormInputCG.DataGridViewOpstiPodaciZoneCG.Item("ColumnOpstiPodaciZoneKorisnaZapremina", 0).Value = Value
            FormInputCG.SubSaveGrid(FormInputCG.DataGridViewOpstiPodaciZoneCG, FormInputCG.TextBoxOpstiPodaciZoneCGcode, FormInputCG.OpstiPodaciZoneCGcode, 13, 21)

        End Set
    End Property

#End Region

#Region "PovrsinaOmotacaZone"
    <Category("Input")> <PovrsinaOmotacaZone()> Public Property PropPovrsinaOmotacaZone() As Decimal
        Get
            Return MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.PovrsinaOmotacaZone
        End Get

        Set(ByVal Value As Decimal)
            ' The envelope area feeds no other property in this class; a value of 0 is stored and
            ' saved like any other.
            PovrsinaOmotacaZone = Value
            FormInputCG.DataGridViewOpstiPodaciZoneCG.Item("ColumnOpstiPodaciZonePovrsinaOmotaca", 0).Value = Value
            FormInputCG.SubSaveGrid(FormInputCG.DataGridViewOpstiPodaciZoneCG, FormInputCG.TextBoxOpstiPodaciZoneCGcode, FormInputCG.OpstiPodaciZoneCGcode, 13, 21)

        End Set
    End Property

#End Region

#Region "PovrsinaFasadeZone"
    <PovrsinaFasadeZone(), Category("Input")> Public Property PropPovrsinaFasadeZone() As Decimal
        Get
            Return MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.PovrsinaFasadeZone
        End Get

        Set(ByVal Value As Decimal)
            ' Each setter runs a full cycle of field, cell and save, so setting five properties in
            ' a row calls SubSaveGrid five times, once per property.
            PovrsinaFasadeZone = Value
            FormInputCG.DataGridViewOpstiPodaciZoneCG.Item("ColumnOpstiPodaciZonePovrsinaFasade", 0).Value = Value
            FormInputCG.SubSaveGrid(FormInputCG.DataGridViewOpstiPodaciZoneCG, FormInputCG.TextBoxOpstiPodaciZoneCGcode, FormInputCG.OpstiPodaciZoneCGcode, 13, 21)

        End Set
    End Property

#End Region

#Region "FaktorOblikaZone"
    ''' <summary>
    ''' The shape factor is taken as entered; this setter does not derive it from
    ''' PovrsinaOmotacaZone and KorisnaZapreminaZone.
    ''' </summary>
    <FaktorOblikaZone(), Category("Input")> Public Property PropFaktorOblikaZone() As Decimal
        Get
            ' Returns whatever the project data holds even when it no longer matches the envelope
            ' and volume inputs; with envelope 300 and volume 600 the ratio would be 0.5, yet a
            ' stored 0.8 comes back as 0.8.
            Return MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.FaktorOblikaZone
        End Get

        Set(ByVal Value As Decimal)
            FaktorOblikaZone = Value
            FormInputCG.DataGridViewOpstiPodaciZoneCG.Item("ColumnOpstiPodaciZoneFaktorOblika", 0).Value = Value
            FormInputCG.SubSaveGrid(FormInputCG.DataGridViewOpstiPodaciZoneCG, FormInputCG.TextBoxOpstiPodaciZoneCGcode, FormInputCG.OpstiPodaciZoneCGcode, 13, 21)

        End Set
    End Property

#End Region

#Region "FaktorZastakljenjaZone"
    <Category("Input")> <FaktorZastakljenjaZone()> Public Property PropFaktorZastakljenjaZone() As Decimal
        Get
            Return MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.FaktorZastakljenjaZone
        End Get

        Set(ByVal Value As Decimal)
            ' No 0 to 1 bound is applied, so a glazing value entered as a percentage such as 35 is
            ' kept as 35, not converted to 0.35.
            FaktorZastakljenjaZone = Value
            FormInputCG.DataGridViewOpstiPodaciZoneCG.Item("ColumnOpstiPodaciZoneFaktorZastakljenja", 0).Value = Value
            FormInputCG.SubSaveGrid(FormInputCG.DataGridViewOpstiPodaciZoneCG, FormInputCG.TextBoxOpstiPodaciZoneCGcode, FormInputCG.OpstiPodaciZoneCGcode, 13, 21)

        End Set
    End Property

#End Region

#Region "PovrsinaKondicioniranogDijelaZone"
    ''' <summary>
    ''' The conditioned-part values are independent inputs. Nothing here checks them against
    ''' KorisnaPovrsinaZone or KorisnaZapreminaZone.
    ''' </summary>
    <PovrsinaKondicioniranogDijelaZone(), Category("Input")> Public Property PropPovrsinaKondicioniranogDijelaZone() As Decimal
        Get
            Return MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.PovrsinaKondicioniranogDijelaZone
        End Get

        Set(ByVal Value As Decimal)
            ' This setter writes only its own column; the conditioned volume and conditioned
            ' envelope values stay as they were.
            PovrsinaKondicioniranogDijelaZone = Value
            FormInputCG.DataGridViewOpstiPodaciZoneCG.Item("ColumnOpstiPodaciZonePovrsinaKondicioniranogDijela", 0).Value = Value
            FormInputCG.SubSaveGrid(FormInputCG.DataGridViewOpstiPodaciZoneCG, FormInputCG.TextBoxOpstiPodaciZoneCGcode, FormInputCG.OpstiPodaciZoneCGcode, 13, 21)

        End Set
    End Property

#End Region

#Region "ZapreminaKondicioniranogDijelaZone"
    <Category("Input")> <ZapreminaKondicioniranogDijelaZone()> Public Property PropZapreminaKondicioniranogDijelaZone() As Decimal
        Get
            Return MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.ZapreminaKondicioniranogDijelaZone
        End Get

        Set(ByVal Value As Decimal)
            ZapreminaKondicioniranogDijelaZone = Value
            FormInputCG.DataGridViewOpstiPodaciZoneCG.Item("ColumnOpstiPodaciZoneZapreminaKondicioniranogDijela", 0).Value = Value
            FormInputCG.SubSaveGrid(FormInputCG.DataGridViewOpstiPodaciZoneCG, FormInputCG.TextBoxOpstiPodaciZoneCGcode, FormInputCG.OpstiPodaciZoneCGcode, 13, 21)

        End Set
    End Property

#End Region

#Region "PovrsinaOmotacaKondicioniranogDijelaZone"
    ''' <summary>
    ''' Like the other conditioned-part inputs, this envelope area is not checked against
    ''' PovrsinaOmotacaZone, so it may exceed the whole zone's envelope.
    ''' </summary>
    <PovrsinaOmotacaKondicioniranogDijelaZone(), Category("Input")> Public Property PropPovrsinaOmotacaKondicioniranogDijelaZone() As Decimal
        Get
            Return MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.PovrsinaOmotacaKondicioniranogDijelaZone
        End Get

        Set(ByVal Value As Decimal)
            PovrsinaOmotacaKondicioniranogDijelaZone = Value
            ' The column name is the longest in the class; a typo here only fails when the setter
            ' runs, because the lookup happens at run time.
            FormInputCG.DataGridViewOpstiPodaciZoneCG.Item("ColumnOpstiPodaciZonePovrsinaOmotacaKondicioniranogDijela", 0).Value = Value
            FormInputCG.SubSaveGrid(FormInputCG.DataGridViewOpstiPodaciZoneCG, FormInputCG.TextBoxOpstiPodaciZoneCGcode, FormInputCG.OpstiPodaciZoneCGcode, 13, 21)

        End Set
    End Property

#End Region

#Region "KratakKomentarZone"
    <Category("Input")> <KratakKomentarZone()> Public Property PropKratakKomentarZone() As String
        Get
            ' The getter returns the stored comment with no trimming, so any leading or trailing
            ' spaces saved earlier come back unchanged.
            Return MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.KratakKomentarZone
        End Get

        Set(ByVal Value As String)
            ' As with every setter, the cell write and SubSaveGrid run even when Value equals the
            ' current value, so reassigning the same comment still triggers a save.
            KratakKomentarZone = Value
            ' The comment text goes to the cell as is, with no trimming or length check.
            FormInputCG.DataGridViewOpstiPodaciZoneCG.Item("ColumnOpstiPodaciZoneKratakKomentar", 0).Value = Value
            FormInputCG.SubSaveGrid(FormInputCG.DataGridViewOpstiPodaciZoneCG, FormInputCG.TextBoxOpstiPodaciZoneCGcode, FormInputCG.OpstiPodaciZoneCGcode, 13, 21)

        End Set
    End Property

#End Region

#End Region
End Class

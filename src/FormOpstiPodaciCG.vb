''' <summary>
''' Shows the general building data as a one-row grid and a property grid, and stores them as a
''' single code string in slot (13, 2) of PodaciE3.Rezerva1StringMatrix. On load the stored string
''' is put into the current decimal separator, written back, parsed into DataGridView1, and row 0 is
''' then copied into MDIParent1.PodaciNew.PodaciOpstiPodaciCG, which PropertyGrid1 displays. The
''' auto-values button fills some fields from other forms and data sets, mirrors them into the grid,
''' and saves the grid back into the same slot. Results pass through the shared MyGridCode and
''' ReturnDecimal values, so each is read right after the call that sets it.
''' </summary>
Public Class FormOpstiPodaciCG
    ''' <summary>
    ''' Set True when Load starts and False only after its last step, so it marks the time the form
    ''' is being filled from stored data.
    ''' </summary>
    Public OnLoadBoolean As Boolean = True
    ''' <summary>
    ''' Working copy of the grid code string, kept equal to slot (13, 2) after loading and after
    ''' each write.
    ''' </summary>
    Public OpstiPodaciCGcode As String = ""

    ''' <summary>
    ''' The order matters: the grid needs its single row before SubReadGridCode fills it, and
    ''' SubReadFromGrid1 reads row 0, so it must run after the grid is filled.
    ''' </summary>
    Private Sub FormOpstiPodaciCG_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        OnLoadBoolean = True

        SubJezik()
        DataGridView1.RowCount = 1
        MdiParent = MDIParent1
        ' Offsets the form from the parent's width less dX, scaled by w1; for example width 1200,
        ' dX 200 and w1 0.5 give Left = 500.
        Left = (MDIParent1.Width - MDIParent1.dX) * MDIParent1.w1
        Top = 0


        OpstiPodaciCGcode = MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 2)  'load 231108 od E3

        ' Converts every separator in the whole string to the current one, so "12.5" becomes
        ' "12,5" when DecSeparator is ",".
        If DecSeparator = "." Then OpstiPodaciCGcode = Replace(OpstiPodaciCGcode, ",", DecSeparator)
        If DecSeparator = "," Then OpstiPodaciCGcode = Replace(OpstiPodaciCGcode, ".", DecSeparator)

        ' Stores the converted string back so the slot matches what the grid will show.
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 2) = OpstiPodaciCGcode
        TextBoxOpstiPodaciCGcode.Text = OpstiPodaciCGcode


        SubReadGridCode(1, OpstiPodaciCGcode, DataGridView1, True, 0)
        ' The property grid shows the same object that SubReadFromGrid1 fills, so its Refresh
        ' shows the loaded values.
        PropertyGrid1.SelectedObject = MDIParent1.PodaciNew.PodaciOpstiPodaciCG
        SubReadFromGrid1()

        OnLoadBoolean = False
    End Sub

    Sub SubJezik()
        ' Captions come from ModuleJezik arrays indexed by the language chosen in FormIntro.
        TabPageProperties.Text = JezikNamespace.ModuleJezik.Osobine(FormIntro.Jezik)
        ButtonAutoValues.Text = JezikNamespace.ModuleJezik.DefinisaneVrednosti(FormIntro.Jezik)
    End Sub

    Private Sub ButtonAutoValues_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAutoValues.Click
        ' Saving right after filling puts the automatic values into the stored slot without
        ' further editing.
        SubAutoValues()
        SubWriteOpstiPodaciCGcode()
    End Sub

    Sub SubAutoValues()
        ' Only eight properties are set here; FaktorZastakljenja is copied to the grid below but
        ' keeps whatever the object already held.
        MDIParent1.PodaciNew.PodaciOpstiPodaciCG.Adresa = MDIParent1.PodaciAll.PodaciL1.Adresa
        MDIParent1.PodaciNew.PodaciOpstiPodaciCG.KlimatskaZona = MDIParent1.PodaciAll.PodaciL1.Lokacija
        MDIParent1.PodaciNew.PodaciOpstiPodaciCG.TipZgrade = FormL1.ComboBoxZgradaPostojecaNova.Text
        MDIParent1.PodaciNew.PodaciOpstiPodaciCG.NamjenaZgrade = FormL1.ComboBoxNamenaZgradeZaEnergetskiRazred.Text
        ' Two decimals using the current culture, so 0.456 gives "0.46" or "0,46".
        MDIParent1.PodaciNew.PodaciOpstiPodaciCG.FaktorOblika = Format(FormE5.FaktorOblika, "0.00")
        MDIParent1.PodaciNew.PodaciOpstiPodaciCG.PovrsinaKondicioniranogDijelaZgrade = MDIParent1.PodaciAll.PodaciE3.AgrejanoKorisno
        MDIParent1.PodaciNew.PodaciOpstiPodaciCG.ZapreminaKondicioniranogDijelaZgrade = MDIParent1.PodaciAll.PodaciE3.ZapreminaGrejanogProstora
        MDIParent1.PodaciNew.PodaciOpstiPodaciCG.PovrsinaOmotacaKondicioniranogDijelaZgrade = MDIParent1.PodaciAll.PodaciE3.PovrsinaOmotaca
        PropertyGrid1.Refresh()

        ' Grid cells take their values from the object rather than from the sources, so grid and
        ' property grid show the same values.
        DataGridView1.Item("ColumnAdresa", 0).Value = MDIParent1.PodaciNew.PodaciOpstiPodaciCG.Adresa
        DataGridView1.Item("ColumnKlimatskaZona", 0).Value = MDIParent1.PodaciNew.PodaciOpstiPodaciCG.KlimatskaZona
        DataGridView1.Item("ColumnTipZgrade", 0).Value = MDIParent1.PodaciNew.PodaciOpstiPodaciCG.TipZgrade
        DataGridView1.Item("ColumnNamjenaZgrade", 0).Value = MDIParent1.PodaciNew.PodaciOpstiPodaciCG.NamjenaZgrade
        DataGridView1.Item("ColumnFaktorOblika", 0).Value = MDIParent1.PodaciNew.PodaciOpstiPodaciCG.FaktorOblika
        DataGridView1.Item("ColumnFaktorZastakljenja", 0).Value = MDIParent1.PodaciNew.PodaciOpstiPodaciCG.FaktorZastakljenja
        DataGridView1.Item("ColumnPovrsinaKondicioniranogDijelaZgrade", 0).Value = MDIParent1.PodaciNew.PodaciOpstiPodaciCG.PovrsinaKondicioniranogDijelaZgrade
        DataGridView1.Item("ColumnZapreminaKondicioniranogDijelaZgrade", 0).Value = MDIParent1.PodaciNew.PodaciOpstiPodaciCG.ZapreminaKondicioniranogDijelaZgrade
        DataGridView1.Item("ColumnPovrsinaOmotacaKondicioniranogDijelaZgrade", 0).Value = MDIParent1.PodaciNew.PodaciOpstiPodaciCG.PovrsinaOmotacaKondicioniranogDijelaZgrade
    End Sub

    Sub SubWriteOpstiPodaciCGcode()
        ' SubWriteGridCode leaves its result in the shared MyGridCode, which is read at once
        ' before anything else can overwrite it.
        SubWriteGridCode(DataGridView1)
        TextBoxOpstiPodaciCGcode.Text = MyGridCode
        OpstiPodaciCGcode = MyGridCode
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 2) = OpstiPodaciCGcode
    End Sub

    ''' <summary>
    ''' Copies row 0 into the object by column name. Text columns are assigned directly; numeric
    ''' ones go through SubConvertStringToDecimal, which puts its result in the shared
    ''' ReturnDecimal, so each assignment must follow its own conversion.
    ''' </summary>
    Sub SubReadFromGrid1()
        Dim MyString As String
        ' Declared As Object, so the Item lookups below are late-bound and a wrong column name
        ' fails only at run time.
        Dim MyGrid As Object
        Dim MyInteger As Integer = 0

        MyGrid = DataGridView1
        MyString = "ColumnOpstina"
        MDIParent1.PodaciNew.PodaciOpstiPodaciCG.Opstina = MyGrid.Item(MyString, MyInteger).Value
        MyString = "ColumnAdresa"
        MDIParent1.PodaciNew.PodaciOpstiPodaciCG.Adresa = MyGrid.Item(MyString, MyInteger).Value
        MyString = "ColumnKlimatskaZona"
        MDIParent1.PodaciNew.PodaciOpstiPodaciCG.KlimatskaZona = MyGrid.Item(MyString, MyInteger).Value
        MyString = "ColumnKatastarskaParcela"
        MDIParent1.PodaciNew.PodaciOpstiPodaciCG.KatastarskaParcela = MyGrid.Item(MyString, MyInteger).Value
        MyString = "ColumnOrijentacija"
        MDIParent1.PodaciNew.PodaciOpstiPodaciCG.Orijentacija = MyGrid.Item(MyString, MyInteger).Value
        MyString = "ColumnTipZgrade"
        MDIParent1.PodaciNew.PodaciOpstiPodaciCG.TipZgrade = MyGrid.Item(MyString, MyInteger).Value
        MyString = "ColumnNamjenaZgrade"
        MDIParent1.PodaciNew.PodaciOpstiPodaciCG.NamjenaZgrade = MyGrid.Item(MyString, MyInteger).Value
        MyString = "ColumnKorisnaPovrsina"
        SubConvertStringToDecimal(MyGrid.Item(MyString, MyInteger).Value)
        MDIParent1.PodaciNew.PodaciOpstiPodaciCG.KorisnaPovrsina = ReturnDecimal
        MyString = "ColumnKorisnaZapremina"
        SubConvertStringToDecimal(MyGrid.Item(MyString, MyInteger).Value)
        MDIParent1.PodaciNew.PodaciOpstiPodaciCG.KorisnaZapremina = ReturnDecimal
        MyString = "ColumnPovrsinaOmotaca"
        SubConvertStringToDecimal(MyGrid.Item(MyString, MyInteger).Value)
        MDIParent1.PodaciNew.PodaciOpstiPodaciCG.PovrsinaOmotaca = ReturnDecimal
        MyString = "ColumnPovrsinaFasade"
        SubConvertStringToDecimal(MyGrid.Item(MyString, MyInteger).Value)
        MDIParent1.PodaciNew.PodaciOpstiPodaciCG.PovrsinaFasade = ReturnDecimal
        MyString = "ColumnFaktorOblika"
        SubConvertStringToDecimal(MyGrid.Item(MyString, MyInteger).Value)
        MDIParent1.PodaciNew.PodaciOpstiPodaciCG.FaktorOblika = ReturnDecimal
        MyString = "ColumnFaktorZastakljenja"
        SubConvertStringToDecimal(MyGrid.Item(MyString, MyInteger).Value)
        MDIParent1.PodaciNew.PodaciOpstiPodaciCG.FaktorZastakljenja = ReturnDecimal
        MyString = "ColumnPovrsinaKondicioniranogDijelaZgrade"
        SubConvertStringToDecimal(MyGrid.Item(MyString, MyInteger).Value)
        MDIParent1.PodaciNew.PodaciOpstiPodaciCG.PovrsinaKondicioniranogDijelaZgrade = ReturnDecimal
        MyString = "ColumnZapreminaKondicioniranogDijelaZgrade"
        SubConvertStringToDecimal(MyGrid.Item(MyString, MyInteger).Value)
        MDIParent1.PodaciNew.PodaciOpstiPodaciCG.ZapreminaKondicioniranogDijelaZgrade = ReturnDecimal
        MyString = "ColumnPovrsinaOmotacaKondicioniranogDijelaZgrade"
        SubConvertStringToDecimal(MyGrid.Item(MyString, MyInteger).Value)
        MDIParent1.PodaciNew.PodaciOpstiPodaciCG.PovrsinaOmotacaKondicioniranogDijelaZgrade = ReturnDecimal
        MyString = "ColumnKratakKomentar"
        MDIParent1.PodaciNew.PodaciOpstiPodaciCG.KratakKomentar = MyGrid.Item(MyString, MyInteger).Value

        ' Redraws the property grid so it shows the values just read.
        PropertyGrid1.Refresh()
    End Sub


End Class

' Exposes geometry inputs and derived ratios as PropertyGrid properties, grouped by the Category
' attribute into input and output. Each input getter reads the shared store
' MDIParent1.PodaciAll.PodaciE3, where several values live in slots of Rezerva1DecimalMatrix. Each
' setter validates the value, copies it into a local field, the store, FormMakPasos and FormE5,
' and then starts recalculation routines. SubVisina turns the stored values into two quotients and
' their ratio. It keeps them in local fields, which the read-only output properties return.
Imports System.ComponentModel

Public Class ClassGeometrija
    ''' <summary>
    ''' The setters write these fields, but no input getter reads them, so what the PropertyGrid
    ''' shows for inputs comes from the shared store.
    ''' </summary>
    Public PovrsinaGrejana As Decimal
    Public PovrsinaOmotacaAutoInput As Decimal
    Public PovrsinaOmotacaManualInput As Decimal
    Public ZapreminaOmotaca As Decimal
    Public ZapreminaGrejanogProstoraSingleZone As Decimal
    Public ZapreminaGrejanogProstoraMultyZone As Decimal
    Public VisinaNetoSingleZone As Decimal
    Public VisinaBrutoSingleZone As Decimal
    Public VisinaNetoMultyZone As Decimal
    Public VisinaBrutoMultyZone As Decimal
    Public CoefBrutoNetoVolumeSingleZone As Decimal
    Public CoefBrutoNetoVolumeMultyZone As Decimal

    Public BrojNivoa As Integer
    '-----------------------------------------------------------------------------------
    <Category("1. input"), JezikNamespace.KorisnaGrejanaPovrsinaPoda()> Property PropPovrsinaGrejana() As Decimal
        Get
            PropPovrsinaGrejana = MDIParent1.PodaciAll.PodaciE3.AgrejanoKorisno
        End Get
        Set(ByVal Value As Decimal)
            ' Zero and negative values are rejected with a message. In both cases SubVisina runs
            ' afterwards, so the outputs are recomputed from whatever the store now holds.
            If Value > 0 Then
                FormE2.TabPageGeometrija.ImageKey = Nothing
                PovrsinaGrejana = Value

                ' Forcing 30 rows makes sure the row addressed on the next line exists, as long as
                ' FormMakPasos.RowNetoKorisnaPovrsinaPoda is below 30.
                FormMakPasos.DataGridViewOpstiPodaci.RowCount = 30
                FormMakPasos.DataGridViewOpstiPodaci.Item("ColumnVrednost", FormMakPasos.RowNetoKorisnaPovrsinaPoda).Value = Value

                ' The store is updated before the recalculation chain below, so any routine in it
                ' that reads AgrejanoKorisno sees the new value. SubAUF2 gets the stored
                ' TipKonstrukcije unchanged.
                MDIParent1.PodaciAll.PodaciE3.AgrejanoKorisno = Value
                MDIParent1.PodaciAll.PodaciE3.SubAUF2(MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije)
                MDIParent1.PodaciAll.PodaciE3.SubTransmisija()
                FormE5.SubCalcDobiciLjudiOprema()
                FormE5.SubGodisnjaPotrebnaToplotaZaPripremuSTV()
                SubCalcEnergijaAll()

            Else : FormE2.TabPageGeometrija.ImageIndex = 0
                MsgBox("Area not corected  (A>0)")
                FormE2.TabPageGeometrija.ImageKey = Nothing
            End If
            SubVisina()
        End Set
    End Property
    '-----------------------------------------------------------------------------------
    <Category("1. input"), JezikNamespace.PovrsinaOmotacaAutoInput()> ReadOnly Property PropPovrsinaOmotacaAutoInput() As Decimal
        Get
            PropPovrsinaOmotacaAutoInput = MDIParent1.PodaciAll.PodaciE3.PovrsinaOmotaca
        End Get
    End Property
    '-----------------------------------------------------------------------------------
    <Category("1. input"), JezikNamespace.PovrsinaOmotacaManualInput()> Property PropPovrsinaOmotacaManualInput() As Decimal
        Get
            PropPovrsinaOmotacaManualInput = MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(1, 9)
        End Get
        Set(ByVal Value As Decimal)
            ' Unlike the other setters, this one accepts zero. The value goes to slot (1, 9),
            ' which the getter reads back. Only SubFaktorOblika reruns, and SubVisina is not
            ' called.
            If Value >= 0 Then
                FormE2.TabPageGeometrija.ImageKey = Nothing
                PovrsinaOmotacaManualInput = Value
                FormE5.PovrsinaOmotacaManualInput = Value
                MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(1, 9) = Value
                FormE5.SubFaktorOblika(MDIParent1.PodaciAll.PodaciL1.NamenaZgrade)

            Else : FormE2.TabPageGeometrija.ImageIndex = 0
                MsgBox("Manual input not corected  (A>0)")
                FormE2.TabPageGeometrija.ImageKey = Nothing
            End If
        End Set
    End Property
    '-----------------------------------------------------------------------------------
    <Category("1. input"), JezikNamespace.ZapreminaOmotaca()> Property PropZapreminaOmotaca() As Decimal
        Get
            PropZapreminaOmotaca = MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(1, 1)
        End Get
        Set(ByVal Value As Decimal)
            ' The value is stored in slot (1, 1), which SubVisina divides by AgrejanoKorisno to
            ' get VisinaBrutoSingleZone, so SubVisina runs after both branches.
            If Value > 0 Then
                FormE2.TabPageGeometrija.ImageIndex = 0
                ZapreminaOmotaca = Value

                FormMakPasos.DataGridViewOpstiPodaci.RowCount = 30
                FormMakPasos.DataGridViewOpstiPodaci.Item("ColumnVrednost", FormMakPasos.RowZagrevanVolumenZgrade).Value = Value

                FormE5.ZapreminaOmotaca = Value
                MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(1, 1) = Value
                FormE5.SubFaktorOblika(MDIParent1.PodaciAll.PodaciL1.NamenaZgrade)

            Else : FormE2.TabPageGeometrija.ImageIndex = 0
                MsgBox("Manual input not corected  (V>0)")
                FormE2.TabPageGeometrija.ImageKey = Nothing
            End If
            SubVisina()
        End Set
    End Property
    '-----------------------------------------------------------------------------------
    <Category("1. input"), JezikNamespace.ZapreminaGrejanogProstoraSingleZone()> Property PropZapreminaGrejanogProstoraSingleZone() As Decimal
        Get
            PropZapreminaGrejanogProstoraSingleZone = MDIParent1.PodaciAll.PodaciE3.ZapreminaGrejanogProstora
        End Get
        Set(ByVal Value As Decimal)
            ' The row count is forced before validation, so it changes even when the value is
            ' rejected.
            FormMakPasos.DataGridViewOpstiPodaci.RowCount = 30
            If Value > 0 Then
                FormE2.TabPageGeometrija.ImageIndex = 0
                ' The local field is set before the mode check, so it changes even when the
                ' multi-zone branch rejects the value.
                ZapreminaGrejanogProstoraSingleZone = Value
                ' The value reaches the store and FormE5 only when index 0 of
                ' ComboBoxNacinProracunaZapremina is selected.
                If FormE5.ComboBoxNacinProracunaZapremina.SelectedIndex = 0 Then
                    FormMakPasos.DataGridViewOpstiPodaci.Item("ColumnVrednost", FormMakPasos.RowNetoGrejanVolumen).Value = Value
                    MDIParent1.PodaciAll.PodaciE3.ZapreminaGrejanogProstora = Value
                    ' The result is 0.32 times ZapreminaGrejanogProstora. For example, a value of
                    ' 500 gives 160, and the label then reads "An = 160 m² (EnEV)".
                    FormE5.KorisnaPovrsinaZgradeAn = 0.32 * MDIParent1.PodaciAll.PodaciE3.ZapreminaGrejanogProstora
                    FormE5.LabelKorisnaPovrsinaZgradeAn.Text = "An = " & FormE5.KorisnaPovrsinaZgradeAn & " m² (EnEV)"

                    FormE5.SubKoeficijenatVentilacionogGubitka()
                    FormE5.SubFaktorOblika(MDIParent1.PodaciAll.PodaciL1.NamenaZgrade)
                    FormE5.SubPotrosnjaPrimarneEnergije()
                    FormE5.SubPotrosnjaUkupneEnergije()
                Else : MsgBox("Working with Multy zone, changes rejected")
                End If
                ' This runs even after the combo box check rejects the value, but it is skipped
                ' while FormE5.OnLoadBoolean is True.
                If FormE5.OnLoadBoolean = False Then SubCalcEnergijaAll()
            Else : FormE2.TabPageGeometrija.ImageIndex = 0
                MsgBox("Manual input not corected  (V>0)")
                FormE2.TabPageGeometrija.ImageKey = Nothing
            End If
            SubVisina()
        End Set
    End Property
    '-----------------------------------------------------------------------------------
    <Category("1. input"), JezikNamespace.ZapreminaGrejanogProstoraMultyZone()> ReadOnly Property PropZapreminaGrejanogProstoraMultyZone() As Decimal
        Get
            PropZapreminaGrejanogProstoraMultyZone = FormE5.ZapreminaGrejanogProstoraMultyZone
        End Get
    End Property
    '-----------------------------------------------------------------------------------
    <Category("1. input"), JezikNamespace.BrojNivoa()> Property PropBrojNivoa() As Decimal
        Get
            PropBrojNivoa = MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(1, 16)
        End Get
        Set(ByVal Value As Decimal)
            If Value > 0 Then
                FormE2.TabPageGeometrija.ImageIndex = 0
                ' The slot keeps the Decimal, but the field is an Integer. Entering 2.5 leaves 2.5
                ' in slot (1, 16) and rounds the field to even, which gives 2.
                BrojNivoa = Value
                MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(1, 16) = Value


            Else : FormE2.TabPageGeometrija.ImageIndex = 0
                MsgBox("Manual input not corected  ")
                FormE2.TabPageGeometrija.ImageKey = Nothing
            End If
        End Set
    End Property
    '-----------------------------------------------------------------------------------
    <Category("2. output"), JezikNamespace.VisinaNetoSingleZone()> ReadOnly Property PropVisinaNetoSingleZone() As Decimal
        Get
            PropVisinaNetoSingleZone = VisinaNetoSingleZone
        End Get
    End Property
    '-----------------------------------------------------------------------------------
    <Category("2. output"), JezikNamespace.VisinaBrutoSingleZone()> ReadOnly Property PropVisinaBrutoSingleZone() As Decimal
        Get
            PropVisinaBrutoSingleZone = VisinaBrutoSingleZone
        End Get
    End Property
    '-----------------------------------------------------------------------------------
    <Category("2. output"), JezikNamespace.CoefBrutoNetoVolumeSingleZone()> ReadOnly Property PropCoefBrutoNetoVolumeSingleZone() As Decimal
        Get
            PropCoefBrutoNetoVolumeSingleZone = CoefBrutoNetoVolumeSingleZone
        End Get
    End Property


    ''' <summary>
    ''' VisinaNetoSingleZone is ZapreminaGrejanogProstora / AgrejanoKorisno, and
    ''' VisinaBrutoSingleZone is slot (1, 1) / AgrejanoKorisno. Each is 0 unless both of its
    ''' operands are positive. Example: 750 and 900 over 250 give 3.00 and 3.60, and the ratio is
    ''' 3.60 / 3.00 = 1.20.
    ''' </summary>
    Sub SubVisina()

        Dim k As Decimal

        If MDIParent1.PodaciAll.PodaciE3.ZapreminaGrejanogProstora > 0 And MDIParent1.PodaciAll.PodaciE3.AgrejanoKorisno > 0 Then
            k = MDIParent1.PodaciAll.PodaciE3.ZapreminaGrejanogProstora / MDIParent1.PodaciAll.PodaciE3.AgrejanoKorisno
        Else : k = 0
        End If

        ' Formatting to "0.00" and converting back to Decimal rounds to two places. The ratio
        ' below uses these rounded values, not the raw quotients.
        VisinaNetoSingleZone = Format(k, "0.00")

        If MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(1, 1) > 0 And MDIParent1.PodaciAll.PodaciE3.AgrejanoKorisno > 0 Then
            k = MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(1, 1) / MDIParent1.PodaciAll.PodaciE3.AgrejanoKorisno
        Else : k = 0
        End If

        VisinaBrutoSingleZone = Format(k, "0.00")

        ' If either quotient is zero, the ratio is set to 0 instead of dividing by zero.
        If VisinaNetoSingleZone > 0 And VisinaBrutoSingleZone > 0 Then
            k = VisinaBrutoSingleZone / VisinaNetoSingleZone
            CoefBrutoNetoVolumeSingleZone = Format(k, "0.00")
        Else
            CoefBrutoNetoVolumeSingleZone = 0
        End If

        ' The output properties read the fields set above, so the refresh is what makes their new
        ' values appear in the grid.
        FormE2.PropertyGridGeometrija.Refresh()

    End Sub
End Class

' Exposes two row-editing objects whose properties a property grid shows under "Input" and
' "Output" categories, one object per grid (DataGridViewSTV and DataGridViewVentilacija on
' FormSistemi). Every getter reads the current value from the shared MDIParent1.PodaciNew data,
' not from the class's own public fields. Each writable setter stores the value in its field,
' copies it into the matching column of the grid's selected row, then calls FormSistemi routines
' in a fixed order: recalculate, write code, then update or refresh. Output properties have no
' setter, so they change only through those routines.
Imports System.ComponentModel

''' <summary>
''' Editing object for the DataGridViewSTV row at FormSistemi.GridSTVselRow; its values come from
''' MDIParent1.PodaciNew.PodaciSistemiSTV.
''' </summary>
Public Class ClassSistemiSTV

    Public Br As Integer

    ''' <summary>
    ''' Category("Input") places the property in the input group of the property grid, and the
    ''' JezikNamespace attribute is applied beside it; with no setter, the grid shows Br but cannot
    ''' edit it.
    ''' </summary>
    <Category("Input"), JezikNamespace.Br()> _
    Public ReadOnly Property PropBr() As String
        Get
            ' Br is returned through a String-typed property, so the grid shows it as text
            ' whatever type the shared data holds.
            Return MDIParent1.PodaciNew.PodaciSistemiSTV.Br
        End Get
    End Property

    Public Zona As String

    ''' <summary>
    ''' Of the STV setters, only this one skips SubCalculateDataGridViewSTV; changing Zona writes
    ''' code and updates without recalculating the row.
    ''' </summary>
    <Category("Input"), JezikNamespace.Zona()> _
    Public Property PropZona() As String
        Get
            Return MDIParent1.PodaciNew.PodaciSistemiSTV.Zona
        End Get
        Set(ByVal value As String)
            ' The field is written, but the getter above reads PodaciNew, so the grid shows the
            ' new value only after the routines below carry it there.
            Zona = value
            ' The cell is addressed by column name and by GridSTVselRow; that index must name an
            ' existing row, or the DataGridView indexer throws before any later step runs.
            FormSistemi.DataGridViewSTV.Item("ColumnSTVzona", FormSistemi.GridSTVselRow).Value = value
            ' SubWriteCodeSTV runs before SubSTVupdate, so the update sees code already written
            ' from the new cell value.
            FormSistemi.SubWriteCodeSTV()
            FormSistemi.SubSTVupdate()

        End Set
    End Property

    Public Povrsina As Decimal

    <Category("Input"), JezikNamespace.Povrsina()> _
    Public Property PropPovrsina() As Decimal
        Get
            ' Povrsina is the first STV input that triggers a recalculation of the row.
            Return MDIParent1.PodaciNew.PodaciSistemiSTV.Povrsina
        End Get
        Set(ByVal value As Decimal)
            Povrsina = value
            FormSistemi.DataGridViewSTV.Item("ColumnSTVpovrsina", FormSistemi.GridSTVselRow).Value = value
            ' The recalculation runs after the cell write, so it works on the new value; if the
            ' two lines were swapped it would use the old cell content.
            FormSistemi.SubCalculateDataGridViewSTV()
            FormSistemi.SubWriteCodeSTV()
            FormSistemi.SubSTVupdate()
        End Set
    End Property

    Public GodisnjePotrebnaKolicinaSTV As Decimal

    <Category("Input"), JezikNamespace.GodisnjePotrebnaKolicinaSTV()> _
    Public Property PropGodisnjePotrebnaKolicinaSTV() As Decimal
        Get
            ' The getter reads PodaciSistemiSTV, not the field set below, so the two can differ
            ' between an edit and the next update.
            Return MDIParent1.PodaciNew.PodaciSistemiSTV.GodisnjePotrebnaKolicinaSTV
        End Get
        Set(ByVal value As Decimal)
            GodisnjePotrebnaKolicinaSTV = value
            ' Each numeric input has its own column, here ColumnSTVpotrebnaKolicina; renaming a
            ' grid column without updating this string breaks the setter at run time, not at
            ' compile time.
            FormSistemi.DataGridViewSTV.Item("ColumnSTVpotrebnaKolicina", FormSistemi.GridSTVselRow).Value = value
            FormSistemi.SubCalculateDataGridViewSTV()
            FormSistemi.SubWriteCodeSTV()
            FormSistemi.SubSTVupdate()
        End Set
    End Property

    Public TemperaturaIsporuceneTopleVode As Decimal

    <Category("Input"), JezikNamespace.TemperaturaIsporuceneTopleVode()> _
    Public Property PropTemperaturaIsporuceneTopleVode() As Decimal
        Get
            Return MDIParent1.PodaciNew.PodaciSistemiSTV.TemperaturaIsporuceneTopleVode
        End Get
        Set(ByVal value As Decimal)
            TemperaturaIsporuceneTopleVode = value
            ' The property, field and column names differ (TemperaturaIsporuceneTopleVode,
            ' ColumnSTVtetaOut), so matching a setter to its column has to be done through the
            ' string.
            FormSistemi.DataGridViewSTV.Item("ColumnSTVtetaOut", FormSistemi.GridSTVselRow).Value = value
            FormSistemi.SubCalculateDataGridViewSTV()
            FormSistemi.SubWriteCodeSTV()
            FormSistemi.SubSTVupdate()
        End Set
    End Property

    Public TemperaturaDovodneHladneVode As Decimal

    <Category("Input"), JezikNamespace.TemperaturaDovodneHladneVode()> _
    Public Property PropTemperaturaDovodneHladneVode() As Decimal
        Get
            Return MDIParent1.PodaciNew.PodaciSistemiSTV.TemperaturaDovodneHladneVode
        End Get
        Set(ByVal value As Decimal)
            TemperaturaDovodneHladneVode = value
            ' Same write, recalculate, write-code, update sequence as the other STV numeric
            ' inputs, feeding ColumnSTVtetaIn.
            FormSistemi.DataGridViewSTV.Item("ColumnSTVtetaIn", FormSistemi.GridSTVselRow).Value = value
            FormSistemi.SubCalculateDataGridViewSTV()
            FormSistemi.SubWriteCodeSTV()
            FormSistemi.SubSTVupdate()
        End Set
    End Property

    ''' <summary>
    ''' This field has no input property; its value appears only through the read-only output
    ''' property further down.
    ''' </summary>
    Public PotrebnaEnergijaBezGubitakaSistema As Decimal

    Public EnergijaPoM2 As Decimal

    <Category("Input"), JezikNamespace.EnergijaPoM2()> _
    Public Property PropEnergijaPoM2() As Decimal
        Get
            Return MDIParent1.PodaciNew.PodaciSistemiSTV.EnergijaPoM2
        End Get
        Set(ByVal value As Decimal)
            EnergijaPoM2 = value
            FormSistemi.DataGridViewSTV.Item("ColumnSTVinputPotrosnjaPom2", FormSistemi.GridSTVselRow).Value = value
            FormSistemi.SubCalculateDataGridViewSTV()
            FormSistemi.SubWriteCodeSTV()
            FormSistemi.SubSTVupdate()
        End Set
    End Property

    Public EfikasnostSistema As Decimal

    <Category("Input"), JezikNamespace.EfikasnostSistemaSTV()> _
    Public Property PropEta() As Decimal
        Get
            Return MDIParent1.PodaciNew.PodaciSistemiSTV.EfikasnostSistema
        End Get
        Set(ByVal value As Decimal)
            EfikasnostSistema = value
            FormSistemi.DataGridViewSTV.Item("ColumnSTVetaW", FormSistemi.GridSTVselRow).Value = value
            FormSistemi.SubCalculateDataGridViewSTV()
            FormSistemi.SubWriteCodeSTV()
            FormSistemi.SubSTVupdate()
        End Set
    End Property

    Public FaktorKonverzije As Decimal

    <Category("Input"), JezikNamespace.FaktorKonverzije()> _
    Public Property PropFaktorKonverzije() As Decimal
        Get
            Return MDIParent1.PodaciNew.PodaciSistemiSTV.FaktorKonverzije
        End Get
        Set(ByVal value As Decimal)
            FaktorKonverzije = value
            ' ColumnSTVfaktorKonverzije is the last STV input column; the output properties below
            ' read values that the routines called here are expected to have stored.
            FormSistemi.DataGridViewSTV.Item("ColumnSTVfaktorKonverzije", FormSistemi.GridSTVselRow).Value = value
            FormSistemi.SubCalculateDataGridViewSTV()
            FormSistemi.SubWriteCodeSTV()
            FormSistemi.SubSTVupdate()
        End Set
    End Property

    ''' <summary>
    ''' Category("Output") puts this property in the output group; being read-only, the grid cannot
    ''' edit it and it changes only when PodaciNew changes.
    ''' </summary>
    <Category("Output"), JezikNamespace.PotrebnaEnergijaBezGubitakaSistemaSTV()> _
    Public ReadOnly Property PropPotrebnaEnergijaBezGubitakaSistemaSTV() As Decimal
        Get
            Return MDIParent1.PodaciNew.PodaciSistemiSTV.PotrebnaEnergijaBezGubitakaSistema
        End Get
    End Property

    Public GubiciSistema As Decimal

    <Category("Output"), JezikNamespace.GubiciSistemaSTV()> _
    Public ReadOnly Property PropGubiciSistema() As String
        Get
            ' Returning through As String hands the grid text rather than a number, so the grid
            ' edits or sorts it as a string, not a Decimal.
            Return MDIParent1.PodaciNew.PodaciSistemiSTV.GubiciSistema
        End Get
    End Property

    Public PotrebnaEnergijaSaGubicimaSistema As Decimal

    <Category("Output"), JezikNamespace.PotrebnaEnergijaSaGubicimaSistemaSTV()> _
    Public ReadOnly Property PropPotrebnaEnergijaSaGubicimaSistema() As String
        Get
            Return MDIParent1.PodaciNew.PodaciSistemiSTV.PotrebnaEnergijaSaGubicimaSistema
        End Get
    End Property

    Public PrimarnaEnergija As Decimal

    <Category("Output"), JezikNamespace.PrimarnaEnergijaSTV()> _
    Public ReadOnly Property PropPrimarnaEnergija() As String
        Get
            Return MDIParent1.PodaciNew.PodaciSistemiSTV.PrimarnaEnergija
        End Get
    End Property

    ''' <summary>
    ''' Declared Decimal here, but exposed below through a String property reading
    ''' PodaciSistemiSTV.SpecificnaEmisijaCO2.
    ''' </summary>
    Public SpecificnaEmisijaCO2 As Decimal

    <Category("Output"), JezikNamespace.SpecificnaEmisijaCO2()> _
    Public ReadOnly Property PropSpecificnaEmisijaCO2() As String
        Get
            Return MDIParent1.PodaciNew.PodaciSistemiSTV.SpecificnaEmisijaCO2
        End Get
    End Property

    Public EmisijaCO2 As Decimal

    <Category("Output"), JezikNamespace.EmisijaCO2()> _
    Public ReadOnly Property PropEmisijaCO2() As String
        Get
            Return MDIParent1.PodaciNew.PodaciSistemiSTV.EmisijaCO2
        End Get
    End Property

End Class

''' <summary>
''' Editing object for the DataGridViewVentilacija row at FormSistemi.GridVentilacijaSelRow, reading
''' from MDIParent1.PodaciNew.PodaciSistemiVentilacija; it follows the STV pattern with different
''' follow-up calls.
''' </summary>
Public Class ClassSistemiVentilacija

    Public Br As Integer

    <Category("Input"), JezikNamespace.Br()> _
    Public ReadOnly Property PropBr() As String
        Get
            ' As in the STV class, Br is read-only in the grid and returned as String.
            Return MDIParent1.PodaciNew.PodaciSistemiVentilacija.Br
        End Get
    End Property

    Public Zona As String

    <Category("Input"), JezikNamespace.Zona()> _
    Public Property PropZona() As String
        Get
            Return MDIParent1.PodaciNew.PodaciSistemiVentilacija.Zona
        End Get
        Set(ByVal value As String)
            Zona = value
            FormSistemi.DataGridViewVentilacija.Item("ColumnVentZona", FormSistemi.GridVentilacijaSelRow).Value = value
            ' Unlike the STV Zona setter, this one recalculates the ventilation row after the zone
            ' changes.
            FormSistemi.SubCalculateDataGridViewVentilacija()
            FormSistemi.SubWriteCodeVentilacija()
            ' Zona and Povrsina end with PropertyGridVentilacija.Refresh, which makes the grid
            ' read every getter again, instead of calling SubVentilacijaUpdate like the other
            ' inputs.
            FormSistemi.PropertyGridVentilacija.Refresh()

        End Set
    End Property

    Public Povrsina As Decimal

    <Category("Input"), JezikNamespace.Povrsina()> _
    Public Property PropPovrsina() As Decimal
        Get
            Return MDIParent1.PodaciNew.PodaciSistemiVentilacija.Povrsina
        End Get
        Set(ByVal value As Decimal)
            Povrsina = value
            ' The area goes into ColumnVentPovrsinaZone of the selected row before the
            ' recalculation reads it.
            FormSistemi.DataGridViewVentilacija.Item("ColumnVentPovrsinaZone", FormSistemi.GridVentilacijaSelRow).Value = value
            FormSistemi.SubCalculateDataGridViewVentilacija()
            FormSistemi.SubWriteCodeVentilacija()
            FormSistemi.PropertyGridVentilacija.Refresh()
        End Set
    End Property

    Public ProtokVazduha As Decimal

    <Category("Input"), JezikNamespace.ProtokVazduha()> _
    Public Property PropProtokVazduha() As Decimal
        Get
            Return MDIParent1.PodaciNew.PodaciSistemiVentilacija.ProtokVazduha
        End Get
        Set(ByVal value As Decimal)
            ProtokVazduha = value
            FormSistemi.DataGridViewVentilacija.Item("ColumnVentProtok", FormSistemi.GridVentilacijaSelRow).Value = value
            FormSistemi.SubCalculateDataGridViewVentilacija()
            FormSistemi.SubWriteCodeVentilacija()
            ' From here on, each ventilation input ends with SubVentilacijaUpdate rather than a
            ' direct property grid refresh.
            FormSistemi.SubVentilacijaUpdate()
        End Set
    End Property

    Public ProjektnaTemperaturaDovodnogVazduha As Decimal

    <Category("Input"), JezikNamespace.ProjektnaTemperaturaDovodnogVazduha()> _
    Public Property PropProjektnaTemperaturaDovodnogVazduha() As Decimal
        Get
            Return MDIParent1.PodaciNew.PodaciSistemiVentilacija.ProjektnaTemperaturaDovodnogVazduha
        End Get
        Set(ByVal value As Decimal)
            ProjektnaTemperaturaDovodnogVazduha = value
            ' ColumnVentTetaVe takes the supply air design temperature; the order cell,
            ' recalculate, write code, update matches the other inputs.
            FormSistemi.DataGridViewVentilacija.Item("ColumnVentTetaVe", FormSistemi.GridVentilacijaSelRow).Value = value
            FormSistemi.SubCalculateDataGridViewVentilacija()
            FormSistemi.SubWriteCodeVentilacija()
            FormSistemi.SubVentilacijaUpdate()
        End Set
    End Property

    Public ProjektnaSpoljnaTemperatura As Decimal

    <Category("Input"), JezikNamespace.ProjektnaSpoljnaTemperatura()> _
    Public Property PropProjektnaSpoljnaTemperatura() As Decimal
        Get
            Return MDIParent1.PodaciNew.PodaciSistemiVentilacija.ProjektnaSpoljnaTemperatura
        End Get
        Set(ByVal value As Decimal)
            ProjektnaSpoljnaTemperatura = value
            ' Paired with the setter above in ColumnVentTetaE; both temperatures feed the same row
            ' recalculation.
            FormSistemi.DataGridViewVentilacija.Item("ColumnVentTetaE", FormSistemi.GridVentilacijaSelRow).Value = value
            FormSistemi.SubCalculateDataGridViewVentilacija()
            FormSistemi.SubWriteCodeVentilacija()
            FormSistemi.SubVentilacijaUpdate()
        End Set
    End Property

    Public UkupnoVremeRadaVentilacionogSistema As Decimal

    <Category("Input"), JezikNamespace.UkupnoVremeRadaVentilacionogSistema()> _
    Public Property PropUkupnoVremeRadaVentilacionogSistema() As Decimal
        Get
            Return MDIParent1.PodaciNew.PodaciSistemiVentilacija.UkupnoVremeRadaVentilacionogSistema
        End Get
        Set(ByVal value As Decimal)
            UkupnoVremeRadaVentilacionogSistema = value
            ' The operating time goes into ColumnVentVreme; as with every setter,
            ' GridVentilacijaSelRow must point at an existing row.
            FormSistemi.DataGridViewVentilacija.Item("ColumnVentVreme", FormSistemi.GridVentilacijaSelRow).Value = value
            FormSistemi.SubCalculateDataGridViewVentilacija()
            FormSistemi.SubWriteCodeVentilacija()
            FormSistemi.SubVentilacijaUpdate()
        End Set
    End Property

    Public EfikasnostSistema As Decimal

    <Category("Input"), JezikNamespace.EfikasnostSistema()> _
    Public Property PropEta() As Decimal
        Get
            Return MDIParent1.PodaciNew.PodaciSistemiVentilacija.EfikasnostSistema
        End Get
        Set(ByVal value As Decimal)
            EfikasnostSistema = value
            FormSistemi.DataGridViewVentilacija.Item("ColumnVentEta", FormSistemi.GridVentilacijaSelRow).Value = value
            FormSistemi.SubCalculateDataGridViewVentilacija()
            FormSistemi.SubWriteCodeVentilacija()
            FormSistemi.SubVentilacijaUpdate()
        End Set
    End Property

    Public FaktorKonverzije As Decimal

    <Category("Input"), JezikNamespace.FaktorKonverzije()> _
    Public Property PropFaktorKonverzije() As Decimal
        Get
            Return MDIParent1.PodaciNew.PodaciSistemiVentilacija.FaktorKonverzije
        End Get
        Set(ByVal value As Decimal)
            FaktorKonverzije = value
            ' ColumnVentFc is the last ventilation input column written by these setters.
            FormSistemi.DataGridViewVentilacija.Item("ColumnVentFc", FormSistemi.GridVentilacijaSelRow).Value = value
            FormSistemi.SubCalculateDataGridViewVentilacija()
            FormSistemi.SubWriteCodeVentilacija()
            FormSistemi.SubVentilacijaUpdate()
        End Set
    End Property

    Public SpecificanKoeficijenatVestackeVentilacije As Decimal

    ''' <summary>
    ''' This output, typed String, exists only in the ventilation class; the STV class has no
    ''' counterpart.
    ''' </summary>
    <Category("Output"), JezikNamespace.SpecificanKoeficijenatVestackeVentilacije()> _
    Public ReadOnly Property PropSpecificanKoeficijenatVestackeVentilacije() As String
        Get
            Return MDIParent1.PodaciNew.PodaciSistemiVentilacija.SpecificanKoeficijenatVestackeVentilacije
        End Get
    End Property

    Public PotrebnaEnergijaBezGubitakaSistema As Decimal

    <Category("Output"), JezikNamespace.PotrebnaEnergijaBezGubitakaSistema()> _
    Public ReadOnly Property PropPotrebnaEnergijaBezGubitakaSistema() As String
        Get
            Return MDIParent1.PodaciNew.PodaciSistemiVentilacija.PotrebnaEnergijaBezGubitakaSistema
        End Get
    End Property

    Public GubiciSistema As Decimal

    <Category("Output"), JezikNamespace.GubiciSistema()> _
    Public ReadOnly Property PropGubiciSistema() As String
        Get
            Return MDIParent1.PodaciNew.PodaciSistemiVentilacija.GubiciSistema
        End Get
    End Property

    Public PotrebnaEnergijaSaGubicimaSistema As Decimal

    <Category("Output"), JezikNamespace.PotrebnaEnergijaSaGubicimaSistema()> _
    Public ReadOnly Property PropPotrebnaEnergijaSaGubicimaSistema() As String
        Get
            Return MDIParent1.PodaciNew.PodaciSistemiVentilacija.PotrebnaEnergijaSaGubicimaSistema
        End Get
    End Property

    ''' <summary>
    ''' This property is declared before its field PrimarnaEnergija; VB allows that, because member
    ''' order in a class does not affect compilation.
    ''' </summary>
    <Category("Output"), JezikNamespace.PrimarnaEnergija()> _
    Public ReadOnly Property PropPrimarnaEnergija() As String
        Get
            Return MDIParent1.PodaciNew.PodaciSistemiVentilacija.PrimarnaEnergija
        End Get
    End Property

    Public SpecificnaEmisijaCO2 As Decimal

    <Category("Output"), JezikNamespace.SpecificnaEmisijaCO2()> _
    Public ReadOnly Property PropSpecificnaEmisijaCO2() As String
        Get
            Return MDIParent1.PodaciNew.PodaciSistemiVentilacija.SpecificnaEmisijaCO2
        End Get
    End Property

    ''' <summary>
    ''' Like the other fields, it is public and separate from the PodaciNew value that the matching
    ''' property returns.
    ''' </summary>
    Public PrimarnaEnergija As Decimal

    Public EmisijaCO2 As Decimal

    ''' <summary>
    ''' The last output, read from PodaciSistemiVentilacija.EmisijaCO2 and returned as String like
    ''' the other ventilation outputs.
    ''' </summary>
    <Category("Output"), JezikNamespace.EmisijaCO2()> _
    Public ReadOnly Property PropEmisijaCO2() As String
        Get
            Return MDIParent1.PodaciNew.PodaciSistemiVentilacija.EmisijaCO2
        End Get
    End Property

End Class

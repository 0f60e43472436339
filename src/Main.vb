' Exposes building-calculation inputs and results as properties that a property grid can show,
' grouped by Category attributes and labelled by attributes from JezikNamespace. Each getter reads
' straight from a shared store: a Rezerva1 matrix in MDIParent1.PodaciAll.PodaciE3,
' MDIParent1.PodaciNew.PodaciZone, a form field, or its own field for the zone colour. The
' writable setters copy the new value into that store and into the matching form field. Most
' setters then call the form's recalculation or code-writing routine, so that the read-only
' results read fresh values. The read-only properties round form results by formatting them to two
' or three decimals and letting VB convert the string back to Decimal.
Option Explicit On

Imports System.ComponentModel

#Region "Classes STV"

''' <summary>
''' Its stored inputs sit in row 5 of Rezerva1DecimalMatrix: column 5 holds the calculation type,
''' columns 1 to 3 the inputs and column 6 the loss percent. Each setter that accepts a value ends
''' by calling FormE5.SubGodisnjaPotrebnaToplotaZaPripremuSTV, so the Qw-style read-only properties
''' show results for the new input.
''' </summary>
Public Class ClassSTV1
    Public Enum NacinProracuna
        type1
        type2
        type3
    End Enum
    ''' <summary>
    ''' VB converts Boolean True to Byte as 255, so a Boolean read from the matrix lands on yes, and
    ''' False lands on no.
    ''' </summary>
    Public Enum bool As Byte
        yes = 255
        no = 0
    End Enum

    ''' <summary>
    ''' The setters write these fields, but the getters read the shared matrix, so a field holds
    ''' only the last value set through this instance.
    ''' </summary>
    Public TemperaturaVodeUrezervoaru As Decimal
    Public TemperaturaVodeIzVodovoda As Decimal
    Public GodisnjaPotrosnjaVode As Decimal
    Public Qw As Decimal
    Public QwPrim As Decimal
    Public QwTbl As Decimal
    Public GubiciSistemaSTVprocenata As Decimal
    Public QwSys As Decimal
    Public AutoTransfer As Boolean


    <Category("Setup"), JezikNamespace.NacinProracuna()> _
    Public Property PropNacinProracuna() As NacinProracuna
        Get
            ' The enum is stored as its underlying number (type1 = 0, type2 = 1, type3 = 2) in a
            ' Decimal cell, and CInt turns it back.
            Return CInt(MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(5, 5))
        End Get
        Set(ByVal Value As NacinProracuna)
            ' The matrix and FormE5.UseStv must both be set before the recalculation on the next
            ' lines, because the recalculation reads them.
            MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(5, 5) = Value
            FormE5.UseStv = Value 'kako bi se iskljucile sve zone na E5
            FormE5.SubGodisnjaPotrebnaToplotaZaPripremuSTV()
        End Set
    End Property

    <Category("type1 (Tbl.6.1a)"), JezikNamespace.TemperaturaVodeUrezervoaru()> _
    Public Property PropTemperaturaVodeUrezervoaru() As Decimal
        Get
            Return MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(5, 1)
        End Get
        Set(ByVal Value As Decimal)
            ' Zero is accepted. A negative value only shows the message and stores nothing, so the
            ' grid keeps showing the old matrix value.
            If Value >= 0 Then
                TemperaturaVodeUrezervoaru = Value
                ' The value goes to three places: this field, the FormE5 field used by the
                ' calculation, and the matrix cell the getter reads.
                FormE5.TemperauraVodeURezervoaru = Value
                MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(5, 1) = Value
                FormE5.SubGodisnjaPotrebnaToplotaZaPripremuSTV()
            Else
                MsgBox("Manual input not corected  (T>0)")
            End If
        End Set
    End Property

    <Category("type1 (Tbl.6.1a)"), JezikNamespace.TemperaturaVodeIzVodovoda()> _
    Public Property PropTemperaturaVodeIzVodovoda() As Decimal
        Get
            Return MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(5, 2)
        End Get
        Set(ByVal Value As Decimal)
            If Value >= 0 Then
                TemperaturaVodeIzVodovoda = Value
                FormE5.TemperaturaVodeIzVodovoda = Value
                MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(5, 2) = Value
                FormE5.SubGodisnjaPotrebnaToplotaZaPripremuSTV()
            Else
                MsgBox("Manual input not corected  (T>0)")
            End If
        End Set
    End Property

    <Category("type1 (Tbl.6.1a)"), JezikNamespace.GodisnjaPotrosnjaVode()> _
    Public Property PropGodisnjaPotrosnjaVode() As Decimal
        Get
            Return MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(5, 3)
        End Get
        Set(ByVal Value As Decimal)
            If Value >= 0 Then
                GodisnjaPotrosnjaVode = Value
                FormE5.GodisnjaPotrosnjaVode = Value
                MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(5, 3) = Value
                FormE5.SubGodisnjaPotrebnaToplotaZaPripremuSTV()
            Else
                MsgBox("Manual input not corected  (V>0)")
            End If
        End Set
    End Property

    <Category("type1 (Tbl.6.1a)"), JezikNamespace.Qw()> _
    Public ReadOnly Property PropQw() As Decimal
        Get
            ' Format rounds to two decimals and gives a string, which converts back to Decimal
            ' under the same culture. For example, 12.346 becomes "12.35" and then 12.35.
            Return Format(FormE5.Qw1, "0.00")
        End Get
    End Property

    <Category("type1 (Tbl.6.1a)"), JezikNamespace.QwPrim()> _
    Public ReadOnly Property PropQwPrim() As Decimal
        Get
            Return Format(FormE5.QwPrim1, "0.00")
        End Get
    End Property

    <Category("type2  (Tbl.6.5)"), JezikNamespace.QwTbl()> _
    Public ReadOnly Property PropQwTbl() As Decimal
        Get
            Return Format(FormE5.QwTbl, "0.00")
        End Get
    End Property

    <Category("type2  (Tbl.6.5)"), JezikNamespace.QwTblPrim()> _
    Public ReadOnly Property PropQwPrimTbl() As Decimal
        Get
            Return Format(FormE5.QwTblPrim, "0.00")
        End Get
    End Property

    <Category("Setup"), JezikNamespace.GubiciSistemaSTVprocenata()> _
    Public Property PropGubiciSistemaSTVprocenata() As Decimal
        Get
            Return MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(5, 6)
        End Get
        Set(ByVal Value As Decimal)
            ' Negative input is ignored without a message. Input above 10 shows a warning. Only 0
            ' to 10 inclusive is stored.
            If Value < 0 Then
            ElseIf Value > 10 Then
                MsgBox("Maksimalni dopusteni gubitak je 10%. Proveriti unos")
            Else
                MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(5, 6) = Value
                FormE5.GubiciSistemaZaSTVprocenata = Value
                ' The loss percent becomes an efficiency factor: 5 gives (100 - 5) / 100 = 0.95,
                ' and 10 gives 0.90.
                FormE5.EtaW = (100 - Value) / 100
                FormE5.SubGodisnjaPotrebnaToplotaZaPripremuSTV()
            End If
        End Set
    End Property

    <Category("Setup"), JezikNamespace.GubiciSistemaSTV()> _
    Public ReadOnly Property PropQwSys() As Decimal
        Get
            Return Format(FormE5.QwSys, "0.00")
        End Get
    End Property

    <Category("Setup"), JezikNamespace.AutoTransfer()> _
    Public Property PropAutoTransfer() As bool
        Get
            ' The stored Boolean is converted to the Byte enum, so True reads as yes (255) and
            ' False as no (0).
            Return MDIParent1.PodaciAll.PodaciE3.Rezerva1BooleanMatrix(4, 15)
        End Get
        Set(ByVal Value As bool)
            Dim B As Boolean
            ' Only bool.yes maps to True. Any other Byte value, including ones outside the enum,
            ' is stored as False.
            If Value = bool.yes Then B = True Else B = False
            MDIParent1.PodaciAll.PodaciE3.Rezerva1BooleanMatrix(4, 15) = B
            FormE5.GubiciSistemaSTVAutoTransferBoolean = B
            FormE5.SubGodisnjaPotrebnaToplotaZaPripremuSTV()
        End Set
    End Property
End Class

#End Region

#Region "Class Transmissioni"

''' <summary>
''' Read-only view of transmission results. Energy values are rounded to two decimals and the H
''' coefficients to three. The property grid sorts categories by name, so the "1." and "2." prefixes
''' put the Ht group before the Qt group.
''' </summary>
Public Class ClassTransmisioni
    Public Qt As Decimal
    Public QtPrim As Decimal
    Public HtFlat As Decimal
    Public HtB As Decimal
    Public Ht As Decimal
    Public HtPrim As Decimal
    Public HtPrimMax As Decimal

    <JezikNamespace.Qt(), Category("2. Qt")> _
    Public ReadOnly Property PropQt() As Decimal
        Get
            Return Format(FormE5.EnergijaTransmisije, "0.00")
        End Get
    End Property

    <JezikNamespace.QtPrim(), Category("2. Qt")> _
    Public ReadOnly Property PropQtPrim() As Decimal
        Get
            Return Format(MDIParent1.PodaciAll.PodaciE3.EnergijePoM2, "0.00")
        End Get
    End Property

    <JezikNamespace.HtFlat(), Category("1. Ht")> _
    Public ReadOnly Property PropHtFlat() As Decimal
        Get
            ' Unlike the other H values, HtFlat is read from SumaAUF in the shared data, not from
            ' FormE5.
            Return Format(MDIParent1.PodaciAll.PodaciE3.SumaAUF, "0.000")
        End Get
    End Property

    <JezikNamespace.HtB(), Category("1. Ht")> _
    Public ReadOnly Property PropHtB() As Decimal
        Get
            Return Format(FormE5.Htb, "0.000")
        End Get
    End Property

    <JezikNamespace.Ht(), Category("1. Ht")> _
    Public ReadOnly Property PropHt() As Decimal
        Get
            Return Format(FormE5.KoeficijenatTransmisionogGubitkaUkupni, "0.000")
        End Get
    End Property

    <JezikNamespace.HtPrim(), Category("1. Ht")> _
    Public ReadOnly Property PropHtPrim() As Decimal
        Get
            Return Format(FormE5.HtPrim, "0.000")
        End Get
    End Property

    <JezikNamespace.HtPrimMax(), Category("1. Ht")> _
    Public ReadOnly Property PropHtPrimMax() As Decimal
        Get
            Return Format(FormE5.HtPrimMax, "0.000")
        End Get
    End Property
End Class

#End Region

#Region "Class Ventilacioni gubici single zone"

''' <summary>
''' Read-only view of ventilation values: the air-change count and Hv come from the shared PodaciE3
''' data, and Qv comes from FormE5. All three are rounded to two decimals.
''' </summary>
Public Class ClassVentilacioniGubiciSingleZone
    <JezikNamespace.BrojIzmenaVazduha(), Category("V")> _
    Public ReadOnly Property PropBrojIzmenaVazduha() As Decimal
        Get
            Return Format(MDIParent1.PodaciAll.PodaciE3.BrojIzmenaVazduha, "0.00")
        End Get
    End Property

    <JezikNamespace.Hv(), Category("V")> _
    Public ReadOnly Property PropHv() As Decimal
        Get
            Return Format(MDIParent1.PodaciAll.PodaciE3.KoeficijenatVentilacionogGubitka, "0.00")
        End Get
    End Property

    <JezikNamespace.Qv(), Category("V")> _
    Public ReadOnly Property PropQv() As Decimal
        Get
            Return Format(FormE5.Qv, "0.00")
        End Get
    End Property
End Class

#End Region

#Region "Class Zone"

''' <summary>
''' The getters read the selected zone from MDIParent1.PodaciNew.PodaciZone. The setters write into
''' row FormZone.Num - 1 of DataGridViewZone; Num counts from 1, so Num = 1 edits row 0. Most
''' setters then call SubWriteZoneCode.
''' </summary>
Public Class ClassZone
    Public ZonaID As String
    Public ZonaTi As Decimal
    Public ZonaPovrsina As Decimal
    Public ZonaOpis As String
    Public ZonaColor As Color

    <Category("1. General"), JezikNamespace.Oznaka()> _
    Public Property PropZonaID() As String
        Get
            Return MDIParent1.PodaciNew.PodaciZone.ZonaID
        End Get
        Set(ByVal Value As String)
            ZonaID = Value
            FormZone.DataGridViewZone.Item("ColumnZonaID", FormZone.Num - 1).Value = Value
            FormZone.SubWriteZoneCode()
        End Set
    End Property

    <Category("1. General"), JezikNamespace.Opis()> _
    Public Property PropZonaOpis() As String
        Get
            Return MDIParent1.PodaciNew.PodaciZone.ZonaOpis
        End Get
        Set(ByVal Value As String)
            ZonaOpis = Value
            FormZone.DataGridViewZone.Item("ColumnZonaOpis", FormZone.Num - 1).Value = Value
            FormZone.SubWriteZoneCode()
        End Set
    End Property

    <Category("1. General"), JezikNamespace.TemperaturaInterna()> _
    Public Property PropZonaTi() As Decimal
        Get
            Return MDIParent1.PodaciNew.PodaciZone.ZonaTi
        End Get
        Set(ByVal Value As Decimal)
            ' The ZonaID passed below is this instance's field, set only by PropZonaID's setter,
            ' not the value PropZonaID's getter reads. The steps run in order: FormPos updates
            ' Tside, re-reads its grid, then writes its code.
            ZonaTi = Value
            FormZone.DataGridViewZone.Item("ColumnZonaTi", FormZone.Num - 1).Value = Value
            FormZone.SubWriteZoneCode()
            FormPos.SubSetTside(ZonaID, ZonaTi) 'update Tside TO JE CITAV, a ne parametar!!!!
            FormPos.SubReadFromGridPos()
            FormPos.SubWritePosCode()
        End Set
    End Property

    <Category("1. General"), JezikNamespace.Povrsina()> _
    Public Property PropZonaPovrsina() As Decimal
        Get
            Return MDIParent1.PodaciNew.PodaciZone.ZonaPovrsina
        End Get
        Set(ByVal Value As Decimal)
            ZonaPovrsina = Value
            FormZone.DataGridViewZone.Item("ColumnZonaPovrsina", FormZone.Num - 1).Value = Value
            FormZone.SubWriteZoneCode()
        End Set
    End Property

    <Category("1. General"), JezikNamespace.Boja()> _
    Public Property PropZonaColor() As Color
        Get
            Return ZonaColor
        End Get
        Set(ByVal Value As Color)
            ZonaColor = Value
            ' The grid cell holds the colour as an ARGB integer, and FormZone.ZonaColor keeps the
            ' Color at the same index. This setter calls no SubWriteZoneCode, and its getter
            ' returns only this instance's field.
            FormZone.DataGridViewZone.Item("ColumnZonaColor", FormZone.Num - 1).Value = Value.ToArgb
            FormZone.ZonaColor(FormZone.Num - 1) = Value
        End Set
    End Property
End Class

#End Region

#Region "Class Temperatura Zemlje u podrumu"
''' <summary>
''' Input values for the basement ground calculation. They are kept in FormTlo and in row 2 of
''' Rezerva1DecimalMatrix (column 31 for thickness, 27 to 29 for the resistances). Each setter
''' finishes with FormTlo.SubRacunicaPNT2.
''' </summary>
Public Class ClassZTuPodrumu
    Public w2 As Decimal
    Public RsiW As Decimal
    Public Rw As Decimal
    Public RseW As Decimal

    <JezikNamespace.DebljinaZida(), Category("Input")> _
    Public Property PropDebljinaZida() As Decimal
        Get
            Return FormTlo.w2
        End Get
        Set(ByVal VALUE As Decimal)
            w2 = VALUE
            ' FormTlo and the matrix receive the value before the sign check, so a thickness of
            ' -0.2 is stored as -0.2 there. Setting w2 to Nothing afterwards resets only this
            ' field to 0; the condition flag is then the only thing that marks the thickness as
            ' unusable.
            FormTlo.w2 = w2
            MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(2, 31) = w2
            If w2 > 0 Then
                FormTlo.UslovDebljinaZidaZaPodNaTlu1 = True
            Else
                w2 = Nothing
                FormTlo.UslovDebljinaZidaZaPodNaTlu1 = False
            End If
            FormTlo.SubRacunicaPNT2()
        End Set
    End Property

    <JezikNamespace.Rsi(), Category("Input")> _
    Public Property PropRsi() As Decimal
        Get
            Return FormTlo.RsiW
        End Get
        Set(ByVal VALUE As Decimal)
            RsiW = VALUE
            ' Any value is stored here, including negative ones.
            MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(2, 27) = RsiW
            ' Nothing is 0 for Decimal, so an input of -1 stays -1 in the matrix, but FormTlo.RsiW
            ' receives 0 before the recalculation.
            If RsiW < 0 Then RsiW = Nothing
            FormTlo.RsiW = RsiW
            FormTlo.SubRacunicaPNT2()
        End Set
    End Property


    <JezikNamespace.Rw(), Category("Input")> _
    Public Property PropRw() As Decimal
        Get
            Return FormTlo.Rw
        End Get
        Set(ByVal VALUE As Decimal)
            Rw = VALUE
            MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(2, 28) = Rw
            ' As with Rsi, the matrix keeps a negative Rw, while FormTlo gets 0.
            If Rw < 0 Then Rw = Nothing
            FormTlo.Rw = Rw
            FormTlo.SubRacunicaPNT2()
        End Set
    End Property

    <JezikNamespace.Rse2(), Category("Input")> _
    Public Property PropRse() As Decimal
        Get
            Return FormTlo.RseW
        End Get
        Set(ByVal VALUE As Decimal)
            RseW = VALUE
            MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(2, 29) = RseW
            ' As with Rsi, the matrix keeps a negative Rse, while FormTlo gets 0.
            If RseW < 0 Then RseW = Nothing
            FormTlo.RseW = RseW
            FormTlo.SubRacunicaPNT2()
        End Set
    End Property
End Class
#End Region

' Presents the Qh and Qw values held on FormE5 as read-only text rows in a PropertyGrid, grouped
' under the categories "Qh" and "Qw". Each getter reads the current FormE5 value when the grid
' asks for it and formats it with three decimals, so the grid shows whatever FormE5 holds at its
' last redraw. No calculation happens in this class.
Imports EvdaRen.JezikNamespace

Public Class ClassPrimarnaEnergija

    <System.ComponentModel.Category("Qh")>
    <QhNd()>
    ReadOnly Property PropQhNd() As String
        Get
            ' The "0.000" pattern always gives three decimals and at least one integer digit, e.g.
            ' 12.3456 becomes "12.346" and 0.5 becomes "0.500".
            Return Format(FormE5.QhNd, "0.000")
        End Get
    End Property
    Public QhNd As Decimal

    <EtaH()>
    <System.ComponentModel.Category("Qh")>
    ReadOnly Property PropEtaH() As String
        Get
            Return Format(FormE5.EtaH, "0.000")
        End Get
    End Property
    Public EtaH As Decimal

    <System.ComponentModel.Category("Qh")>
    <QhSys()>
    ReadOnly Property PropQhSys() As String
        Get
            Return Format(FormE5.QhSys, "0.000")
        End Get
    End Property
    Public QhSys As Decimal

    <QhFin()>
    <System.ComponentModel.Category("Qh")>
    ReadOnly Property PropQhFin() As String
        Get
            Return Format(FormE5.QhFin, "0.000")
        End Get
    End Property
    Public QhFin As Decimal

    <System.ComponentModel.Category("Qh")>
    <FcH()>
    ReadOnly Property PropFcH() As String
        Get
            Return Format(FormE5.FcH, "0.000")
        End Get
    End Property
    Public FcH As Decimal

    <System.ComponentModel.Category("Qh")>
    <QhPrimarna()>
    ReadOnly Property PropQhPrimarna() As String
        Get
            Return Format(FormE5.QhPrimarna, "0.000")
        End Get
    End Property
    Public QhPrim As Decimal

    <System.ComponentModel.Category("Qh")>
    <Fco2h()>
    ReadOnly Property PropFco2h() As String
        Get
            Return Format(FormE5.Fco2h, "0.000")
        End Get
    End Property
    Public Fco2h As Decimal

    <System.ComponentModel.Category("Qh")>
    <CO2h()>
    ReadOnly Property PropCO2h() As String
        Get
            ' Returning String means the grid shows formatted text rather than a Decimal editor,
            ' and with no setter the row cannot be edited.
            Return Format(FormE5.CO2h, "0.000")
        End Get
    End Property
    Public CO2h As Decimal

    '''''''''''''
    'Qw        
    '''''''''''''

    <QwNd()>
    <System.ComponentModel.Category("Qw")>
    ReadOnly Property PropQwNd() As String
        Get
            ' The Qw group follows the same pattern: each value is read from FormE5 at display
            ' time and returned as a three-decimal string.
            Return Format(FormE5.QwNd, "0.000")
        End Get
    End Property
    Public QwNd As Decimal

    <System.ComponentModel.Category("Qw")>
    <EtaW()>
    ReadOnly Property PropEtaW() As String
        Get
            Return Format(FormE5.EtaW, "0.000")
        End Get
    End Property
    Public EtaW As Decimal

    <System.ComponentModel.Category("Qw")>
    <QwSys()>
    ReadOnly Property PropQwSys() As String
        Get
            Return Format(FormE5.QwSys, "0.000")
        End Get
    End Property
    Public QwSys As Decimal

    <System.ComponentModel.Category("Qw")>
    <QwFin()>
    ReadOnly Property PropQwFin() As String
        Get
            Return Format(FormE5.QwFin, "0.000")
        End Get
    End Property
    Public QwFin As Decimal

    <System.ComponentModel.Category("Qw")>
    <FactorConversionWater()>
    ReadOnly Property PropFcW() As String
        Get
            Return Format(FormE5.FcW, "0.000")
        End Get
    End Property
    Public FcW As Decimal

    <System.ComponentModel.Category("Qw")>
    <QwPrimarna()>
    ReadOnly Property PropQwPrimarna() As String
        Get
            ' The grid label comes from the QwPrimarna attribute, while the value is
            ' FormE5.QwPrimarna formatted like the rest.
            Return Format(FormE5.QwPrimarna, "0.000")
        End Get
    End Property

    <System.ComponentModel.Category("Qw")>
    <Fco2w()>
    ReadOnly Property PropFco2w() As String
        Get
            Return Format(FormE5.Fco2w, "0.000")
        End Get
    End Property
    Public Fco2w As Decimal

    <System.ComponentModel.Category("Qw")>
    <CO2w()>
    ReadOnly Property PropCO2w() As String
        Get
            ' As with CO2h, the value is whatever FormE5.CO2w holds when the grid reads it.
            Return Format(FormE5.CO2w, "0.000")
        End Get
    End Property
    Public CO2w As Decimal

End Class

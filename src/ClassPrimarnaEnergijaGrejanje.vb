' Shows only the Qh group of FormE5 values as read-only PropertyGrid rows under category "Qh".
' Each getter formats its value to three decimals at the moment the grid reads it. It mirrors the
' Qh part of ClassPrimarnaEnergija without the extra public fields, so the Qh values can be shown
' on their own.
Imports EvdaRen.JezikNamespace
Public Class ClassPrimarnaEnergijaGrejanje

    <QhNd()>
    <System.ComponentModel.Category("Qh")>
    ReadOnly Property PropQhNd() As String
        Get
            ' Three-decimal text, e.g. 3.14159 gives "3.142"; nothing is cached, so a grid refresh
            ' picks up new FormE5 values.
            Return Format(FormE5.QhNd, "0.000")
        End Get
    End Property

    <EtaH()>
    <System.ComponentModel.Category("Qh")>
    ReadOnly Property PropEtaH() As String
        Get
            Return Format(FormE5.EtaH, "0.000")
        End Get
    End Property

    <QhSys()>
    <System.ComponentModel.Category("Qh")>
    ReadOnly Property PropQhSys() As String
        Get
            Return Format(FormE5.QhSys, "0.000")
        End Get
    End Property

    <QhFin()>
    <System.ComponentModel.Category("Qh")>
    ReadOnly Property PropQhFin() As String
        Get
            Return Format(FormE5.QhFin, "0.000")
        End Get
    End Property

    <FcH()>
    <System.ComponentModel.Category("Qh")>
    ReadOnly Property PropFcH() As String
        Get
            Return Format(FormE5.FcH, "0.000")
        End Get
    End Property

    <QhPrimarna()>
    <System.ComponentModel.Category("Qh")>
    ReadOnly Property PropQhPrimarna() As String
        Get
            Return Format(FormE5.QhPrimarna, "0.000")
        End Get
    End Property

    <Fco2h()>
    <System.ComponentModel.Category("Qh")>
    ReadOnly Property PropFco2h() As String
        Get
            Return Format(FormE5.Fco2h, "0.000")
        End Get
    End Property

    <CO2h()>
    <System.ComponentModel.Category("Qh")>
    ReadOnly Property PropCO2h() As String
        Get
            Return Format(FormE5.CO2h, "0.000")
        End Get
    End Property

End Class

' Shows only the Qw group of FormE5 values as read-only PropertyGrid rows under category "Qw". It
' mirrors the Qw part of ClassPrimarnaEnergija without the extra public fields. Each getter reads
' FormE5 when the grid asks for it, so refreshing the grid is what picks up new values.
Imports EvdaRen.JezikNamespace
Public Class ClassPrimarnaEnergijaSTV

    <QwNd()>
    <System.ComponentModel.Category("Qw")>
    ReadOnly Property PropQwNd() As String
        Get
            ' Three-decimal text, e.g. 0.0456 becomes "0.046"; the value is formatted on every
            ' read rather than stored here.
            Return Format(FormE5.QwNd, "0.000")
        End Get
    End Property

    <System.ComponentModel.Category("Qw")>
    <EtaW()>
    ReadOnly Property PropEtaW() As String
        Get
            Return Format(FormE5.EtaW, "0.000")
        End Get
    End Property

    <System.ComponentModel.Category("Qw")>
    <QwSys()>
    ReadOnly Property PropQwSys() As String
        Get
            Return Format(FormE5.QwSys, "0.000")
        End Get
    End Property

    <QwFin()>
    <System.ComponentModel.Category("Qw")>
    ReadOnly Property PropQwFin() As String
        Get
            Return Format(FormE5.QwFin, "0.000")
        End Get
    End Property

    <System.ComponentModel.Category("Qw")>
    <FactorConversionWater()>
    ReadOnly Property PropFcW() As String
        Get
            Return Format(FormE5.FcW, "0.000")
        End Get
    End Property

    <QwPrimarna()>
    <System.ComponentModel.Category("Qw")>
    ReadOnly Property PropQwPrimarna() As String
        Get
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

    <CO2w()>
    <System.ComponentModel.Category("Qw")>
    ReadOnly Property PropCO2w() As String
        Get
            Return Format(FormE5.CO2w, "0.000")
        End Get
    End Property

End Class

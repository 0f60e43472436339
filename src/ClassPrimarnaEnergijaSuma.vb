' Shows the energy totals held on FormE5 as read-only PropertyGrid rows under category "E". Each
' getter formats its value with two decimals when the grid reads it.
Imports EvdaRen.JezikNamespace

Public Class ClassPrimarnaEnergijaSuma

    <EnergyNd()>
    <System.ComponentModel.Category("E")>
    ReadOnly Property PropEnergyNd() As String
        Get
            ' The "0.00" pattern uses two decimals, unlike the three-decimal Qh and Qw rows, e.g.
            ' 1234.567 shows as "1234.57".
            Return Format(FormE5.EnergyNd, "0.00")
        End Get
    End Property

    <EnergySys()>
    <System.ComponentModel.Category("E")>
    ReadOnly Property PropEnergySys() As String
        Get
            Return Format(FormE5.EnergySys, "0.00")
        End Get
    End Property

    <EnergyFin()>
    <System.ComponentModel.Category("E")>
    ReadOnly Property PropEnergyFin() As String
        Get
            Return Format(FormE5.EnergyFin, "0.00")
        End Get
    End Property

    <EnergyPrimar()>
    <System.ComponentModel.Category("E")>
    ReadOnly Property PropEnergyPrimarna() As String
        Get
            Return Format(FormE5.EnergyPrimar, "0.00")
        End Get
    End Property

    <EnergyCO2()>
    <System.ComponentModel.Category("E")>
    ReadOnly Property PropEnergyCO2() As String
        Get
            Return Format(FormE5.EnergyCO2, "0.00")
        End Get
    End Property

End Class

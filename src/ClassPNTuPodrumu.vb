' Exposes six decimal inputs for FormTlo's second floor calculation as properties. The
' ComponentModel Category attribute groups them under "Input". Each getter reads the value back
' from FormTlo rather than from this class's public field, so FormTlo holds the authoritative
' value and the fields only stage what the setter received. Every setter writes FormTlo's matching
' field first and then calls FormTlo.SubRacunicaPNT2, so that call always sees the new value.
Imports System.ComponentModel
Imports EvdaRen.JezikNamespace

Public Class ClassPNTuPodrumu
    ''' <summary>
    ''' These are staging copies of the last values set, and none of the getters read them.
    ''' </summary>
    Public A2 As Decimal
    Public O2 As Decimal
    Public Bprim2 As Decimal
    Public Z2 As Decimal
    Public RsiF2 As Decimal
    Public Rf2 As Decimal
    Public RseF2 As Decimal

#Region "PovrsinaPoda"
    <Category("Input"), PovrsinaPoda()> Public Property PropPovrsinaPodaNaTlu() As Decimal
        Get
            Return FormTlo.A2
        End Get
        Set(ByVal Value As Decimal)
            A2 = Value
            FormTlo.A2 = A2
            FormTlo.SubRacunicaPNT2()
        End Set
    End Property
#End Region

#Region "Obim"
    <Category("Input"), Obim()> Public Property PropObimPodaNaTlu() As Decimal
        Get
            Return FormTlo.O2
        End Get
        Set(ByVal Value As Decimal)
            O2 = Value
            FormTlo.O2 = O2
            FormTlo.SubRacunicaPNT2()
        End Set
    End Property
#End Region

#Region "DubinaPoda"
    <Category("Input"), DubinaPoda()> Public Property PropDubinaPoda() As Decimal
        Get
            Return FormTlo.Z2
        End Get
        Set(ByVal Value As Decimal)
            Z2 = Value
            FormTlo.Z2 = Z2
            FormTlo.SubRacunicaPNT2()
        End Set
    End Property
#End Region

#Region "Rsi"
    <Category("Input"), Rsi()> Public Property PropRsi() As Decimal
        Get
            Return FormTlo.RsiF2
        End Get
        Set(ByVal Value As Decimal)
            RsiF2 = Value
            ' A negative value is clamped before it is passed on, so setting -0.13 stores 0. Area,
            ' perimeter and depth above are passed through unclamped.
            If RsiF2 < 0 Then RsiF2 = 0
            FormTlo.RsiF2 = RsiF2
            FormTlo.SubRacunicaPNT2()
        End Set
    End Property
#End Region

#Region "Rf"
    <Category("Input"), Rf()> Public Property PropRf() As Decimal
        Get
            Return FormTlo.Rf2
        End Get
        Set(ByVal Value As Decimal)
            Rf2 = Value
            If Rf2 < 0 Then Rf2 = 0
            FormTlo.Rf2 = Rf2
            FormTlo.SubRacunicaPNT2()
        End Set
    End Property
#End Region

#Region "Rse"
    <Category("Input"), Rse2()> Public Property PropRse() As Decimal
        Get
            Return FormTlo.RseF2
        End Get
        Set(ByVal Value As Decimal)
            RseF2 = Value
            If RseF2 < 0 Then RseF2 = 0
            FormTlo.RseF2 = RseF2
            FormTlo.SubRacunicaPNT2()
        End Set
    End Property
#End Region
End Class

' Holds the floor insulation inputs and the optional Psi coefficient, again forwarding each value
' to FormTlo and reading it back from there. An insulation change triggers a longer sequence of
' FormTlo routines only when FormTlo.Z is zero. Every setter finishes with FormTlo.SubRacunica.
Imports System.ComponentModel
Imports EvdaRen.JezikNamespace

Public Class ClassPodnaIzolacija
    Public PodnaIzolacijaCase As Integer
    Public LambdaPodneIzolacije As Decimal
    Public DebljinaPodneIzolacije As Decimal

    Public TextPodNaTlu As String
    Public Psi As Decimal

#Region "LambdaPodneIzolacije"
    <Category("Input"), LambdaPodneIzolacije()> _
Public Property PropLambdaPodneIzolacije() As Decimal
        Get
            Return FormTlo.LambdaPodneIzolacije
        End Get
        Set(ByVal Value As Decimal)
            LambdaPodneIzolacije = Value

            FormTlo.LambdaPodneIzolacije = LambdaPodneIzolacije
            ' With depth zero, the chain runs in this order: SubPodnaIzolacija, then SubCalcUo,
            ' then SubDeltaPsiIvicneIzolacije with FormTlo's current IvicnaIzolacijaCase, then
            ' SubText1. For any other depth, only SubRacunica follows.
            If FormTlo.Z = 0 Then
                FormTlo.SubPodnaIzolacija()
                FormTlo.SubCalcUo()
                FormTlo.SubDeltaPsiIvicneIzolacije(FormTlo.IvicnaIzolacijaCase)
                FormTlo.SubText1()
            End If
            FormTlo.SubRacunica()
        End Set
    End Property
#End Region

#Region "DebljinaPodneIzolacije"
    <Category("Input"), DebljinaPodneIzolacije()> _
    Public Property PropDebljinaPodneIzolacije() As Decimal
        Get
            Return FormTlo.DebljinaPodneIzolacije
        End Get
        Set(ByVal Value As Decimal)
            DebljinaPodneIzolacije = Value
            FormTlo.DebljinaPodneIzolacije = DebljinaPodneIzolacije
            ' This uses the same depth condition and call order as the lambda setter.
            If FormTlo.Z = 0 Then

                FormTlo.SubPodnaIzolacija()
                FormTlo.SubCalcUo()
                FormTlo.SubDeltaPsiIvicneIzolacije(FormTlo.IvicnaIzolacijaCase)
                FormTlo.SubText1()
            End If
            FormTlo.SubRacunica()
        End Set
    End Property
#End Region

#Region "Psi"
    <Category("Input optional"), KoeficijentPsi()> Public Property PropPsi() As Decimal
        Get
            Return FormTlo.Psi
        End Get
        Set(ByVal Value As Decimal)
            Psi = Value
            FormTlo.Psi = Psi
            ' Psi skips the insulation steps and the depth check, calling SubCalcUo before
            ' SubRacunica.
            FormTlo.SubCalcUo()
            FormTlo.SubRacunica()
        End Set
    End Property
#End Region
End Class

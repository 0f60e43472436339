' Follows the same pattern as the second floor class, but for FormTlo's first set of fields, and
' each setter ends with FormTlo.SubRacunica. Getters return FormTlo's values, so the public fields
' here only hold the latest input. The wall thickness w also drives
' FormTlo.UslovDebljinaZidaZaPodNaTlu1, which is set true only when w is positive. The depth
' setter re-evaluates that flag from this class's own w.
Imports System.ComponentModel
Imports EvdaRen.JezikNamespace

Public Class ClassPodNaTlu
    Public A As Decimal
    Public O As Decimal
    ''' <summary>
    ''' This is the local wall thickness, and the depth setter also reads it to set the flag.
    ''' </summary>
    Public w As Decimal
    Public Z As Decimal
    Public Rsi As Decimal
    Public Rf As Decimal
    Public Rse As Decimal

#Region "PovrsinaPoda"
    <Category("Input"), PovrsinaPoda()> Public Property PropPovrsinaPodaNaTlu() As Decimal
        Get
            Return FormTlo.A
        End Get
        Set(ByVal Value As Decimal)
            A = Value
            FormTlo.A = A
            FormTlo.SubRacunica()
        End Set
    End Property
#End Region

#Region "Obim"
    <Category("Input"), Obim()> Public Property PropObimPodaNaTlu() As Decimal
        Get
            Return FormTlo.O
        End Get
        Set(ByVal Value As Decimal)
            O = Value
            FormTlo.O = O
            FormTlo.SubRacunica()
        End Set
    End Property
#End Region

#Region "DebljinaZida"
    <Category("Input"), DebljinaZida()> Public Property PropDebljinaZida() As Decimal
        Get
            Return FormTlo.w
        End Get
        Set(ByVal Value As Decimal)
            w = Value
            ' FormTlo receives the value before the positive check. So a value of -0.2 reaches
            ' FormTlo.w unchanged, while the local w becomes 0 and the flag becomes false.
            FormTlo.w = w
            If w > 0 Then
                FormTlo.UslovDebljinaZidaZaPodNaTlu1 = True
            Else : w = 0
                FormTlo.UslovDebljinaZidaZaPodNaTlu1 = False
            End If
            ' This runs after the flag is updated, so SubRacunica sees both the new thickness and
            ' the new flag.
            FormTlo.SubRacunica()
        End Set
    End Property
#End Region

#Region "DubinaPoda"
    <Category("Input"), DubinaPoda()> Public Property PropDubinaPoda() As Decimal
        Get
            Return FormTlo.Z
        End Get
        Set(ByVal Value As Decimal)
            Z = Value
            FormTlo.Z = Z
            ' The check uses the local w, not FormTlo.w, so the flag reflects the last thickness
            ' set through this object.
            If w > 0 Then
                FormTlo.UslovDebljinaZidaZaPodNaTlu1 = True
            Else : w = 0
                FormTlo.UslovDebljinaZidaZaPodNaTlu1 = False
            End If
            FormTlo.SubRacunica()
        End Set
    End Property
#End Region

#Region "Rsi"
    <Category("Input"), Rsi()> Public Property PropRsi() As Decimal
        Get
            Return FormTlo.Rsi
        End Get
        Set(ByVal Value As Decimal)
            Rsi = Value
            ' A resistance below zero becomes 0 before it is forwarded, for example -1 is stored
            ' as 0.
            If Rsi < 0 Then Rsi = 0
            FormTlo.Rsi = Rsi
            FormTlo.SubRacunica()
        End Set
    End Property
#End Region

#Region "Rf"
    <Category("Input"), Rf()> Public Property PropRf() As Decimal
        Get
            Return FormTlo.Rf
        End Get
        Set(ByVal Value As Decimal)
            Rf = Value
            If Rf < 0 Then Rf = 0
            FormTlo.Rf = Rf
            FormTlo.SubRacunica()
        End Set
    End Property
#End Region

#Region "Rse"
    <Category("Input"), Rse2()> Public Property PropRse() As Decimal
        Get
            Return FormTlo.Rse
        End Get
        Set(ByVal Value As Decimal)
            Rse = Value
            If Rse < 0 Then Rse = 0
            FormTlo.Rse = Rse
            FormTlo.SubRacunica()
        End Set
    End Property
#End Region
End Class

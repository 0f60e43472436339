' Exposes edge-insulation inputs to a property grid and keeps FormTlo as their store: each getter
' reads the matching FormTlo field, and each setter writes both this object's field and FormTlo's
' before asking FormTlo to recompute. Every recalculation calls SubDeltaPsiIvicneIzolacije first
' and SubRacunica second. Thickness, width and height trigger it only for positive values. Width
' also needs FormTlo.IvicnaIzolacijaCase to be 1, and height needs it to be 2.
Imports System.ComponentModel

Public Class ClassIvicnaIzolacija
    Public IvicnaIzolacijaCase As Integer
    Public DeltaPsiIvicneIzolacije As Decimal
    Public SirinaIvicneIzolacije As Decimal
    Public VisinaIvicneIzolacije As Decimal
    Public DebljinaIvicneIzolacije As Decimal
    Public LambdaIvicneIzolacije As Decimal

#Region "Podu(12),Zidovi(13)"
    Public Dprim As Decimal
    Public Rprim As Decimal
#End Region

    <JezikNamespace.LambdaIvicneIzolacije, Category("Input")>
    Property PropLambdaIvicneIzolacije() As Decimal
        Get
            PropLambdaIvicneIzolacije = FormTlo.LambdaIvicneIzolacije
        End Get
        Set(ByVal value As Decimal)
            LambdaIvicneIzolacije = value
            FormTlo.LambdaIvicneIzolacije = LambdaIvicneIzolacije

            ' A conductivity below 0.03 is raised to 0.03 in this object's field for cases 1 and
            ' 2. For example, entering 0.025 leaves 0.03 here, while any other case keeps 0.025.
            If LambdaIvicneIzolacije < 0.03 Then
                If FormTlo.IvicnaIzolacijaCase = 1 Or _
                    FormTlo.IvicnaIzolacijaCase = 2 Then
                    LambdaIvicneIzolacije = 0.03
                End If
            End If

            ' Unlike the other inputs, lambda recalculates for any value, including zero or a
            ' negative number.
            FormTlo.SubDeltaPsiIvicneIzolacije(IvicnaIzolacijaCase)
            FormTlo.SubRacunica()
        End Set
    End Property

    <JezikNamespace.DebljinaIvicneIzolacije, Category("Input")>
    Property PropDebljinaIvicneIzolacije() As Decimal
        Get
            PropDebljinaIvicneIzolacije = FormTlo.DebljinaIvicneIzolacije
        End Get
        Set(ByVal value As Decimal)
            DebljinaIvicneIzolacije = value
            FormTlo.DebljinaIvicneIzolacije = DebljinaIvicneIzolacije
            If DebljinaIvicneIzolacije > 0 Then
                FormTlo.SubDeltaPsiIvicneIzolacije(IvicnaIzolacijaCase)
                FormTlo.SubRacunica()
            End If
        End Set
    End Property

    <Category("Input"), JezikNamespace.SirinaIvicneIzolacije>
    Property PropSirinaIvicneIzolacije() As Decimal
        Get
            PropSirinaIvicneIzolacije = FormTlo.SirinaIvicneIzolacije
        End Get
        Set(ByVal value As Decimal)
            SirinaIvicneIzolacije = value
            FormTlo.SirinaIvicneIzolacije = SirinaIvicneIzolacije
            ' Width matters only in case 1 and height only in case 2. Editing the other dimension
            ' stores it without recalculating.
            If SirinaIvicneIzolacije > 0 And FormTlo.IvicnaIzolacijaCase = 1 Then
                FormTlo.SubDeltaPsiIvicneIzolacije(IvicnaIzolacijaCase)
                FormTlo.SubRacunica()
            End If
        End Set
    End Property

    <JezikNamespace.VisinaIvicneIzolacije, Category("Input")>
    Property PropVisinaIvicneIzolacije() As Decimal
        Get
            PropVisinaIvicneIzolacije = FormTlo.VisinaIvicneIzolacije
        End Get
        Set(ByVal value As Decimal)
            VisinaIvicneIzolacije = value
            FormTlo.VisinaIvicneIzolacije = VisinaIvicneIzolacije
            If VisinaIvicneIzolacije > 0 And FormTlo.IvicnaIzolacijaCase = 2 Then
                FormTlo.SubDeltaPsiIvicneIzolacije(IvicnaIzolacijaCase)
                FormTlo.SubRacunica()
            End If
        End Set
    End Property


End Class

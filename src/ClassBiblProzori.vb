' Exposes four input values as properties grouped under the "Input" category for a property
' editor. Each setter keeps a local copy and pushes the value onto FormM2. Each getter reads back
' from FormM2 rather than from the local field.
Imports System.ComponentModel
Public Class ClassBiblProzori
    Public MyU As Decimal
    Public MyG As Decimal
    Public MyFx As Decimal
    Public MyOpis As String


    <JezikNamespace.Opis()> <Category("Input")>
    Public Property PropMyOpis() As String
        Get
            ' Getters read FormM2 rather than the local fields, so the shown value follows
            ' whatever FormM2 holds, even if it was set elsewhere.
            Return FormM2.MyOpis
        End Get
        Set(value As String)
            MyOpis = value
            FormM2.MyOpis = MyOpis
        End Set
    End Property

    <JezikNamespace.KoeficijenatProlazaToplote()> <Category("Input")> _
Public Property PropMyU() As Decimal
        Get
            Return FormM2.MyU
        End Get
        Set(value As Decimal)
            MyU = value
            FormM2.MyU = MyU
        End Set
    End Property


    <JezikNamespace.KoefPropustljivostiSuncevogZracenja()> <Category("Input")> _
    Public Property PropMyG() As Decimal
        Get
            Return FormM2.MyG
        End Get

        Set(value As Decimal)
            MyG = value
            FormM2.MyG = MyG
        End Set
    End Property

    <Category("Input")>
    <JezikNamespace.TemperaturskiKorekcioniFaktor()>
    Public Property PropMyFx() As Decimal
        Get
            Return FormM2.MyFx
        End Get
        Set(value As Decimal)
            MyFx = value
            FormM2.MyFx = MyFx
        End Set
    End Property

End Class

''' <summary>
''' Presents one material's two descriptions and its Ro, Ce, Mi and La values as read-only
''' properties grouped under "01. General". Each getter returns an outside value (MatOpis,
''' MatOpisCir, MatRo and so on) rather than the field declared beside it, so assigning those fields
''' changes nothing the properties show.
''' </summary>
Public Class ClassMat
    Public Opis As String
    <JezikNamespace.Opis()> _
    <System.ComponentModel.Category("01. General")> _
    Public ReadOnly Property PropOpis() As String
        Get
            Return MatOpis
        End Get
    End Property

    Public Opis2 As String
    <JezikNamespace.Opis()> _
    <System.ComponentModel.Category("01. General")> _
    Public ReadOnly Property PropOpis2() As String
        Get
            Return MatOpisCir
        End Get
    End Property
    ''' <summary>
    ''' CDec converts whatever MatRo holds, so a value that cannot become a Decimal raises
    ''' InvalidCastException when the property is read; Ce, Mi and La behave the same.
    ''' </summary>
    Public Ro As Decimal
    <JezikNamespace.Ro()> _
    <System.ComponentModel.Category("01. General")> _
    Public ReadOnly Property PropRo() As Decimal
        Get
            Return CDec(MatRo)
        End Get
    End Property

    Public Ce As Decimal
    <JezikNamespace.Ce()> _
    <System.ComponentModel.Category("01. General")> _
    Public ReadOnly Property PropCe() As Decimal
        Get
            Return CDec(MatCe)
        End Get
    End Property

    Public Mi As Decimal
    <JezikNamespace.Mi()> _
    <System.ComponentModel.Category("01. General")> _
    Public ReadOnly Property PropMi() As Decimal
        Get
            Return CDec(MatMi)
        End Get
    End Property
    Public La As Decimal
    <JezikNamespace.Lambda()> _
    <System.ComponentModel.Category("01. General")> _
    Public ReadOnly Property PropLa() As Decimal
        Get
            Return CDec(MatLa)
        End Get
    End Property
    ''' <summary>
    ''' Xr and Xm have no property, so they never appear in the property list.
    ''' </summary>
    Public Xr As Decimal
    Public Xm As Decimal
End Class

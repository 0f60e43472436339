''' <summary>
''' Exposes the project's descriptive text entries as categorized properties that read and write
''' straight through to MDIParent1.PodaciAll.PodaciL1, so edits land in that shared data object
''' rather than in this instance. The address setter does more: when FormE5.MakPasosBoolean is set,
''' it also copies the value into a FormMakPasos grid cell and then calls SubWriteCodeStr1.
''' </summary>
Public Class ClassBuildingData


    <JezikNamespace.Investitor()> <ComponentModel.Category("1. input")> Public Property PropInvestitor() As String
        Get
            Return MDIParent1.PodaciAll.PodaciL1.Investitor
        End Get
        Set(value As String)
            MDIParent1.PodaciAll.PodaciL1.Investitor = value
        End Set
    End Property
    Public Investitor As String


    <JezikNamespace.Objekat()> <ComponentModel.Category("1. input")> Public Property PropObjekat() As String
        Get
            Return MDIParent1.PodaciAll.PodaciL1.Objekat
        End Get
        Set(value As String)
            MDIParent1.PodaciAll.PodaciL1.Objekat = value
        End Set
    End Property
    Public Objekat As String


    <JezikNamespace.Adresa()> <ComponentModel.Category("1. input")> Public Property PropAdresa() As String
        Get
            Return MDIParent1.PodaciAll.PodaciL1.Adresa
        End Get
        Set(value As String)
            ' The shared data is updated first, so it holds the new address even when FormMakPasos
            ' is not written.
            MDIParent1.PodaciAll.PodaciL1.Adresa = value
            '	write the data to the Mak Pasos if it exists
            If FormE5.MakPasosBoolean Then
                ' The value goes into the ColumnVrednost cell of the row indexed by
                ' FormMakPasos.RowLokacija. SubWriteCodeStr1 runs only after that cell is set, so
                ' it works with the new address.
                FormMakPasos.DataGridViewOpstiPodaci.Item("ColumnVrednost", FormMakPasos.RowLokacija).Value = value
                FormMakPasos.SubWriteCodeStr1()
            End If
        End Set
    End Property
    Public Adresa As String


    <JezikNamespace.Biro()> <ComponentModel.Category("1. input")> Public Property PropBiro() As String
        Get
            Return MDIParent1.PodaciAll.PodaciL1.Biro
        End Get
        Set(value As String)
            MDIParent1.PodaciAll.PodaciL1.Biro = value
        End Set
    End Property
    Public Biro As String


    <JezikNamespace.Projektant()> <ComponentModel.Category("1. input")> Public Property PropProjektant() As String
        Get
            Return MDIParent1.PodaciAll.PodaciL1.Projektant
        End Get
        Set(value As String)
            MDIParent1.PodaciAll.PodaciL1.Projektant = value
        End Set
    End Property
    Public Projektant As String


    <JezikNamespace.Proracunao()> <ComponentModel.Category("1. input")> Public Property PropProracunao() As String
        Get
            Return MDIParent1.PodaciAll.PodaciL1.Proracunao
        End Get
        Set(value As String)
            MDIParent1.PodaciAll.PodaciL1.Proracunao = value
        End Set
    End Property
    Public Proracunao As String


    <JezikNamespace.Datum()> <ComponentModel.Category("1. input")> Public Property PropDatum() As String
        Get
            Return MDIParent1.PodaciAll.PodaciL1.Datum
        End Get
        Set(value As String)
            ' Stored as free text; nothing here parses or checks the date format.
            MDIParent1.PodaciAll.PodaciL1.Datum = value
        End Set
    End Property
    Public Datum As String


End Class

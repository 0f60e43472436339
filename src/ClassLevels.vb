' Presents the data of one building level in FormGrid's property grid. Getters read
' MDIParent1.PodaciNew.PodaciLevels. The two editable properties write this instance and mirror
' the value into FormGrid and into PodaciE3.Rezerva1StringMatrix at column FormGrid.Level, using
' row 20 for the Z size and row 21 for the description. They then refresh the grid.
Imports System.ComponentModel

Public Class ClassLevels
    Public LevelsID As Integer

    <Category("1. General"), JezikNamespace.Oznaka>
    ReadOnly Property PropLevelsID() As Integer
        Get
            PropLevelsID = MDIParent1.PodaciNew.PodaciLevels.LevelsID
        End Get
    End Property

    Public LevelsArea As Decimal
    <JezikNamespace.Povrsina, Category("1. General")>
    ReadOnly Property PropLevelsArea() As Decimal
        Get
            PropLevelsArea = MDIParent1.PodaciNew.PodaciLevels.LevelsArea
        End Get
    End Property

    Public LevelsZsize As Integer

    <Category("1. General"), JezikNamespace.Zdimenzija>
    Property PropLevelsZsize() As Decimal
        Get
            PropLevelsZsize = MDIParent1.PodaciNew.PodaciLevels.LevelsZsize
        End Get
        Set(ByVal value As Decimal)
            ' LevelsZsize is an Integer, so a fractional entry is rounded here, and the volume
            ' uses the rounded value.
            LevelsZsize = value
            FormGrid.LevelZsize(FormGrid.Level) = value
            MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(20, FormGrid.Level) = value
            ' Volume is area × Z size / 100. For example, area 50 and Z size 280 give 140.
            LevelsVolume = LevelsArea * LevelsZsize / 100
            FormGrid.PropertyGridLevels.Refresh()
        End Set
    End Property

    Public LevelsVolume As Decimal
    <Category("1. General"), JezikNamespace.Zapremina>
    ReadOnly Property PropLevelsVolume() As Decimal
        Get
            PropLevelsVolume = MDIParent1.PodaciNew.PodaciLevels.LevelsVolume
        End Get
    End Property

    Public LevelsDescription As String
    <JezikNamespace.Opis, Category("1. General")>
    Property PropLevelsDescription() As String
        Get
            PropLevelsDescription = MDIParent1.PodaciNew.PodaciLevels.LevelsDescription
        End Get
        Set(ByVal value As String)
            LevelsDescription = value
            MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(21, FormGrid.Level) = value
            FormGrid.PropertyGridLevels.Refresh()
        End Set
    End Property

End Class

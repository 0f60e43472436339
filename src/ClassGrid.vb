' Backs a PropertyGrid for the current cell of FormGrid. Getters read the shared instance
' MDIParent1.PodaciNew.PodaciGrid. Setters write this object's field and push the value into
' FormGrid.DataGridView1 and its matrices. The link setters treat FormGrid.Kolona and FormGrid.Red
' as the 1-based column and row of the current cell, so that cell sits at grid index (Kolona - 1,
' Red - 1). Every setter does nothing while either value is 0. Text and size setters act on all
' selected cells, while each link setter writes one neighbouring cell.
Imports System.ComponentModel

Public Class ClassGrid
    Public CellText As String = ""
    Public CellXsize As Integer
    Public CellYsize As Integer
    Public CellOnNorthIs As String
    Public CellOnEastIs As String
    Public CellOnSouthIs As String
    Public CellOnWestIs As String
    Public CellOnUpIs As String
    Public CellOnDownIs As String
    Public CellTemperature As Decimal

    <Category("1. General"), JezikNamespace.Oznaka()> Property PropCellText() As String
        Get
            PropCellText = MDIParent1.PodaciNew.PodaciGrid.CellText
        End Get
        Set(ByVal Value As String)
            Dim i As Integer
            Dim k As Integer


            ' This applies to every selected cell, not only the current one. The nested loop
            ' visits each cell up to MaxCols by MaxRows and copies Value into the grid and into
            ' CellTextMatrix at the current Level.
            If FormGrid.Kolona > 0 And FormGrid.Red > 0 Then

                CellText = Value
                For i = 0 To FormGrid.MaxCols - 1
                    For k = 0 To FormGrid.MaxRows - 1
                        If FormGrid.DataGridView1(i, k).Selected = True Then
                            FormGrid.DataGridView1(i, k).Value = Value
                            FormGrid.CellTextMatrix(FormGrid.Level, i, k) = Value
                        End If
                    Next k
                Next i

                ' These run once, after all selected cells are updated, rather than once per cell.
                FormGrid.SubWriteGridCode()
                FormGrid.SubCalcLevelArea()
            End If

        End Set
    End Property
    '-----------------------------------------------------------------------------------------------------------
    <Category("1. General"), JezikNamespace.TemperaturaInterna()> ReadOnly Property PropCellTemperature() As Decimal
        Get
            PropCellTemperature = MDIParent1.PodaciNew.PodaciGrid.CellTemperature
        End Get
    End Property
    '-----------------------------------------------------------------------------------------------------------
    <Category("1. General"), JezikNamespace.Xdimenzija()> Property PropCellXsize() As Integer
        Get
            PropCellXsize = MDIParent1.PodaciNew.PodaciGrid.CellXsize
        End Get
        Set(ByVal Value As Integer)
            Dim i As Integer
            Dim k As Integer

            If FormGrid.Kolona > 0 And FormGrid.Red > 0 Then

                CellXsize = Value
                For i = 0 To FormGrid.MaxCols - 1
                    For k = 0 To FormGrid.MaxRows - 1
                        If FormGrid.DataGridView1(i, k).Selected = True Then
                            ' CellWidthMatrix keeps the raw Value, while the column width becomes
                            ' Value * Zoom / Sc converted to an Integer. For example, Value 300
                            ' with Zoom 2 and Sc 10 gives 60. Several selected cells in one column
                            ' just repeat the same assignment.
                            FormGrid.DataGridView1.Columns(i).Width = (Value * FormGrid.Zoom) / FormGrid.Sc
                            FormGrid.CellWidthMatrix(i) = Value
                        End If
                    Next k
                Next i
            End If
        End Set
    End Property
    '-----------------------------------------------------------------------------------------------------------
    <Category("1. General"), JezikNamespace.Ydimenzija()> Property PropCellYsize() As Integer
        Get
            PropCellYsize = MDIParent1.PodaciNew.PodaciGrid.CellYsize
        End Get
        Set(ByVal Value As Integer)
            Dim i As Integer
            Dim k As Integer

            If FormGrid.Kolona > 0 And FormGrid.Red > 0 Then

                CellYsize = Value
                For i = 0 To FormGrid.MaxCols - 1
                    For k = 0 To FormGrid.MaxRows - 1
                        If FormGrid.DataGridView1(i, k).Selected = True Then
                            ' Rows use the same scaling as the width setter. Neither size setter
                            ' calls SubWriteGridCode.
                            FormGrid.DataGridView1.Rows(k).Height = (Value * FormGrid.Zoom) / FormGrid.Sc
                            FormGrid.CellHeightMatrix(k) = (Value)
                        End If
                    Next k
                Next i
            End If
        End Set
    End Property
    '-----------------------------------------------------------------------------------------------------------
    '-----------------------------------------------------------------------------------------------------------
    <Category("2. Link"), JezikNamespace.Sever()> Property PropCellOnNorthIs() As String
        Get
            PropCellOnNorthIs = MDIParent1.PodaciNew.PodaciGrid.CellOnNorthIs
        End Get
        Set(ByVal Value As String)
            ' North of the current cell is row Red - 2, so Red must exceed 1 to keep that index at
            ' 0 or above. Only the grid cell changes; CellTextMatrix does not.
            If FormGrid.Kolona > 0 And FormGrid.Red > 1 Then
                CellOnNorthIs = Value
                FormGrid.DataGridView1(FormGrid.Kolona - 1, FormGrid.Red - 2).Value = Value
                FormGrid.SubWriteGridCode()
            End If
        End Set
    End Property
    '-----------------------------------------------------------------------------------------------------------
    <Category("2. Link"), JezikNamespace.Istok()> Property PropCellOnEastIs() As String
        Get
            PropCellOnEastIs = MDIParent1.PodaciNew.PodaciGrid.CellOnEastIs
        End Get
        Set(ByVal Value As String)
            ' East uses Kolona itself as the column index. For example, Kolona = 3 and Red = 2
            ' write column 3, row 1. The guard bounds Kolona only from below.
            If FormGrid.Kolona > 0 And FormGrid.Red > 1 Then

                CellOnEastIs = Value
                FormGrid.DataGridView1(FormGrid.Kolona, FormGrid.Red - 1).Value = Value
                FormGrid.SubWriteGridCode()
            End If
        End Set
    End Property
    '-----------------------------------------------------------------------------------------------------------
    <Category("2. Link"), JezikNamespace.Jug()> Property PropCellOnSouthIs() As String
        Get
            PropCellOnSouthIs = MDIParent1.PodaciNew.PodaciGrid.CellOnSouthIs
        End Get
        Set(ByVal Value As String)
            ' South uses Red itself as the row index. For example, Kolona = 1 and Red = 2 write
            ' column 0, row 2.
            If FormGrid.Kolona > 0 And FormGrid.Red > 0 Then

                CellOnSouthIs = Value
                FormGrid.DataGridView1(FormGrid.Kolona - 1, FormGrid.Red).Value = Value
                FormGrid.SubWriteGridCode()
            End If
        End Set
    End Property
    '-----------------------------------------------------------------------------------------------------------
    <Category("2. Link"), JezikNamespace.Zapad()> Property PropCellOnWestIs() As String
        Get
            PropCellOnWestIs = MDIParent1.PodaciNew.PodaciGrid.CellOnWestIs
        End Get
        Set(ByVal Value As String)
            ' West is column Kolona - 2, so Kolona must exceed 1. The guard also requires Red > 1,
            ' which leaves out the first row.
            If FormGrid.Kolona > 1 And FormGrid.Red > 1 Then
                CellOnWestIs = Value
                FormGrid.DataGridView1(FormGrid.Kolona - 2, FormGrid.Red - 1).Value = Value
                FormGrid.SubWriteGridCode()
            End If
        End Set
    End Property
    '-----------------------------------------------------------------------------------------------------------
    <Category("2. Link"), JezikNamespace.Iznad()> ReadOnly Property PropCellOnUpIs() As String
        Get
            ' Up and down are read-only and only mirror the shared PodaciGrid instance. Nothing in
            ' this class sets their fields.
            PropCellOnUpIs = MDIParent1.PodaciNew.PodaciGrid.CellOnUpIs
        End Get
    End Property
    '-----------------------------------------------------------------------------------------------------------
    <Category("2. Link"), JezikNamespace.Ispod()> ReadOnly Property PropCellOnDownIs() As String
        Get
            PropCellOnDownIs = MDIParent1.PodaciNew.PodaciGrid.CellOnDownIs
        End Get
    End Property
    '-----------------------------------------------------------------------------------------------------------
End Class

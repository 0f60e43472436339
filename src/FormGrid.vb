''' <summary>
''' Edits a layered floor-plan grid in which each of 20 levels is a 20 by 20 DataGridView whose
''' cells hold zone IDs. Per-column widths and per-row heights are kept in stored units and shown as
''' Zoom times size divided by Sc pixels. Each level's layout is saved as a grid code string in row
''' 18 of Rezerva1StringMatrix, the shared size code in slot (19, 0), and level height and
''' description in rows 20 and 21. Load fills CellTextMatrix for every stored level, then shows
''' level 0; after that, cell, level and size events keep the grid, CellTextMatrix, the stored codes
''' and the PodaciGrid and PodaciLevels objects in the two property grids in step. OnLoadBoolean
''' must be True while the code itself resizes columns or rows, so that the change handlers do not
''' run.
''' </summary>
Public Class FormGrid
    ''' <summary>
    ''' While True, the cell-enter, size-change and level-change handlers do nothing; load and zoom
    ''' set it around their own grid changes.
    ''' </summary>
    Public OnLoadBoolean As Boolean = True
    Public GridCode As String
    Public GridSizeCode As String

    ''' <summary>
    ''' Stored units per display pixel at zoom 1: a stored size of 100 shows as 100 / 5 = 20 pixels.
    ''' </summary>
    Public Sc As Integer = 5
    Public Zoom As Integer = 1
    ''' <summary>
    ''' Column widths and row heights in stored units, indexed by grid column and row; only the
    ''' first MaxCols and MaxRows entries are used.
    ''' </summary>
    Public CellWidthMatrix(0 To 30) As Integer
    Public CellHeightMatrix(0 To 30) As Integer
    ''' <summary>
    ''' Zone ID of each cell, indexed (level, column, row); an empty entry means the cell belongs to
    ''' no zone and adds nothing to the level area.
    ''' </summary>
    Public CellTextMatrix(0 To 20, 0 To 20, 0 To 20) As String
    Public CellTemperaturesMatrix(0 To 20, 0 To 20, 0 To 20) As Decimal
    ''' <summary>
    ''' Index of the level shown in the grid; it selects the slice of CellTextMatrix and the
    ''' Rezerva1StringMatrix column that edits read and write.
    ''' </summary>
    Public Level As Integer

    Public Kolona As Integer ' kad se promjeni grid Cell poziva se property grid
    Public Red As Integer
    Public MaxCols As Integer = 20
    Public MaxRows As Integer = 20
    Public MaxLevels As Integer = 20
    ''' <summary>
    ''' Area of each level in m2, as computed by SubCalcLevelArea.
    ''' </summary>
    Public LevelArea(0 To 20) As Decimal
    Public SelectedCells As Integer = 0
    ''' <summary>
    ''' Height of each level, loaded from row 20 of Rezerva1StringMatrix and multiplied by the level
    ''' area to give volume.
    ''' </summary>
    Public LevelZsize(0 To 30) As Integer

    Private Sub FormGrid_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any runtime error in the steps below jumps to errorLoad, which shows the error number
        ' and skips the remaining setup.
        On Error GoTo errorLoad
        OnLoadBoolean = True
        Me.MdiParent = MDIParent1

        DataGridView1.ColumnCount = MaxCols
        DataGridView1.RowCount = MaxRows

'nivoi  koji katovi se prikazuju anteni se nalazi u nivoima- kat je povezan sa redom u levels definiciji
        Dim i As Integer
        For i = 0 To MaxLevels - 1
            Me.ComboBoxLevel.Items.Add(i)
        Next


        Dim j As Integer
        For j = 0 To MaxCols - 1
            ' Initial display size at zoom 1: (1 * 100) / 5 = 20 pixels, matching the stored 100
            ' written on the next line.
            DataGridView1.Columns(j).Width = (Zoom * 100) / Sc
            CellWidthMatrix(j) = 100
            DataGridView1.Columns(j).SortMode = DataGridViewColumnSortMode.NotSortable
        Next
        For j = 0 To MaxRows - 1
            DataGridView1.Rows(j).Height = (Zoom * 100) / Sc
            CellHeightMatrix(j) = 100
        Next

        Dim GridCodeStringL As String = ""

        For i = 0 To MaxLevels - 1 'Level 
            ' Each level's height and grid code come from column i of rows 20 and 18; levels with
            ' no stored code are skipped.
            LevelZsize(i) = MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(20, i)
            GridCodeStringL = MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(18, i)

            If Not GridCodeStringL = Nothing Then

                ' Loading each level through SubLevelChange fills its slice of CellTextMatrix, so
                ' up and down neighbour lookups have data for levels not yet displayed.
                Call SubLevelChange(i)
            End If

        Next


        ' Level 0 is shown last; SubLevelChange must run again for it because the loop left the
        ' grid showing the last stored level.
        Level = 0

        MDIParent1.PodaciNew.PodaciLevels.LevelsID = Level
        MDIParent1.PodaciNew.PodaciLevels.LevelsZsize = LevelZsize(Level)
        MDIParent1.PodaciNew.PodaciLevels.LevelsDescription = MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(21, Level)
        PropertyGridLevels.Refresh()

        SubLevelChange(Level)

        SubCalcLevelArea()
        ' The size code is shared by all levels and is read from column 0 only.
        GridSizeCode = MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(19, 0)

        SubReadGridSizeCode(GridSizeCode, Me.DataGridView1, True, 0, Sc)


        TextBoxGridSizeCode.Text = GridSizeCode

        ' Must follow SubReadGridSizeCode, since it derives the stored sizes from the column
        ' widths and row heights that call sets.
        SubSetCellsDimensions()


        Me.PropertyGridLevels.SelectedObject = MDIParent1.PodaciNew.PodaciLevels
        Me.PropertyGridCell.SelectedObject = MDIParent1.PodaciNew.PodaciGrid

        OnLoadBoolean = False
        Exit Sub



errorLoad:
        MsgBox("errorLoad   " & Err.Number)


    End Sub

    ''' <summary>
    ''' Converts current pixel sizes back to stored units by multiplying by Sc, for example 20
    ''' pixels times 5 = 100; it has no Zoom term, which matches the initial Zoom of 1.
    ''' </summary>
    Sub SubSetCellsDimensions()
        Dim i As Integer
        For i = 0 To MaxCols - 1
            CellWidthMatrix(i) = DataGridView1.Columns(i).Width * Sc
        Next
        For i = 0 To MaxRows - 1
            CellHeightMatrix(i) = DataGridView1.Rows(i).Height * Sc
        Next

    End Sub

    Private Sub ButtonSetZona_Click(sender As System.Object, e As System.EventArgs)
        SubSetSelected()
    End Sub
    ''' <summary>
    ''' Writes the zone ID from TextBoxZonaID into every selected cell of the current level, in both
    ''' CellTextMatrix and the grid, then refreshes the selection figures, saves the level's grid
    ''' code and recomputes the level area.
    ''' </summary>
    Sub SubSetSelected()

        Dim i, j As Integer
        For i = 0 To DataGridView1.ColumnCount - 1

            For j = 0 To DataGridView1.RowCount - 1
                If DataGridView1(i, j).Selected Then
                    CellTextMatrix(Level, i, j) = TextBoxZonaID.Text
                    DataGridView1(i, j).Value = CellTextMatrix(Level, i, j)

                End If
            Next
        Next
        Call SubCalcSelectedCells()
        SubWriteGridCode()
        SubCalcLevelArea()

    End Sub

    ''' <summary>
    ''' Sums width times height of every selected cell in stored units and divides by 10000 for the
    ''' label; for example, two selected cells of 100 by 100 give 20000 / 10000 = 2 m2.
    ''' </summary>
    Sub SubCalcSelectedCells()
        Dim SumArea As Decimal = 0
        SelectedCells = 0
        Dim iSelectedCellsCount As Integer = 0
        For i = 0 To DataGridView1.ColumnCount - 1
            For j = 0 To DataGridView1.RowCount - 1
                If DataGridView1(i, j).Selected Then
                    Dim x As Integer = CellWidthMatrix(i)
                    Dim y As Integer = CellHeightMatrix(j)
                    SumArea = (SumArea) + ((x * y))
                    iSelectedCellsCount = iSelectedCellsCount + 1
                End If
            Next
        Next
        LabelSelectedCellsArea.Text = "Selected area = " & (SumArea / 10000) & " m2"
        SelectedCells = iSelectedCellsCount
        LabelBrojac.Text = SelectedCells & " & selected cells"
    End Sub

    ''' <summary>
    ''' Same sum as SubCalcSelectedCells, but over the cells of the current level that hold a zone
    ''' ID; the result is stored per level and pushed into PodaciLevels so the property grid shows
    ''' it.
    ''' </summary>
    Sub SubCalcLevelArea()
        Dim SumArea As Decimal = 0

        For i = 0 To DataGridView1.ColumnCount - 1
            For j = 0 To DataGridView1.RowCount - 1
                If CellTextMatrix(Level, i, j) <> Nothing Then
                    Dim x As Integer = CellWidthMatrix(i)
                    Dim y As Integer = CellHeightMatrix(j)
                    SumArea = (SumArea) + ((x * y))

                End If
            Next
        Next
        LevelArea(Level) = (SumArea / 10000)
        LabelLevelArea.Text = "A = " & LevelArea(Level) & " m2"
        MDIParent1.PodaciNew.PodaciLevels.LevelsArea = LevelArea(Level)

        PropertyGridLevels.Refresh()

    End Sub

    Private Sub DataGridView1_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick


    End Sub

    Private Sub DataGridView1_CellEnter(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEnter
        If OnLoadBoolean = False Then

            ' The grid code is written first, so any edit typed into the cell just left is saved
            ' into the level's slot before the new cell is read.
            SubWriteGridCode()

            Dim x As Integer = CellWidthMatrix(e.ColumnIndex)
            Dim y As Integer = CellHeightMatrix(e.RowIndex)
            Kolona = e.ColumnIndex
            Red = e.RowIndex

            LabelKolona.Text = Kolona + 1
            LabelRed.Text = Red + 1

            MDIParent1.PodaciNew.PodaciGrid.CellText = DataGridView1(Kolona, Red).Value

            TextBoxZonaID.Text = MDIParent1.PodaciNew.PodaciGrid.CellText

            MDIParent1.PodaciNew.PodaciGrid.CellXsize = x
            MDIParent1.PodaciNew.PodaciGrid.CellYsize = y
            ' This index stays in range because ComboBoxLevel offers levels 0 to 19 and the matrix
            ' has a level 20.
            MDIParent1.PodaciNew.PodaciGrid.CellOnUpIs = CellTextMatrix(Level + 1, Kolona, Red)
            MDIParent1.PodaciNew.PodaciGrid.CellTemperature = CellTemperaturesMatrix(Level, Kolona, Red)


            ' Cells without a zone use the heating-period average temperature. Otherwise the Ti
            ' column of the first FormZone row whose zone ID matches is used, and if no row
            ' matches, the value read from CellTemperaturesMatrix above is kept.
            If MDIParent1.PodaciNew.PodaciGrid.CellText = Nothing Then
                MDIParent1.PodaciNew.PodaciGrid.CellTemperature = MDIParent1.PodaciAll.PodaciL1.TprosecnaGrejnogPerioda
            Else
                Dim sCelltextL As String
                sCelltextL = MDIParent1.PodaciNew.PodaciGrid.CellText
                For k = 0 To FormZone.DataGridViewZone.RowCount - 1
                    If FormZone.DataGridViewZone.Item("ColumnZonaID", k).Value = sCelltextL Then
                        MDIParent1.PodaciNew.PodaciGrid.CellTemperature = FormZone.DataGridViewZone.Item("ColumnZonaTi", k).Value
                        Exit For
                    End If
                Next
            End If

            ' SubCellsLinks then overwrites CellOnUpIs and CellText with CellTextMatrix values, so
            ' the grid value copied into CellText above is not the final one.
            SubCellsLinks(e.ColumnIndex, e.RowIndex)
            PropertyGridCell.Refresh()
        End If


    End Sub

    ''' <summary>
    ''' Fills the four compass neighbours from the parameters, which shadow the fields, and the up
    ''' and down neighbours from the Kolona and Red fields. It writes "border" wherever the
    ''' neighbour would fall outside the grid or the level range; for example, at column 0 West is
    ''' "border".
    ''' </summary>
    Sub SubCellsLinks(Kolona As Integer, Red As Integer)
        MDIParent1.PodaciNew.PodaciGrid.CellOnNorthIs = Nothing
        MDIParent1.PodaciNew.PodaciGrid.CellOnEastIs = Nothing
        MDIParent1.PodaciNew.PodaciGrid.CellOnSouthIs = Nothing
        MDIParent1.PodaciNew.PodaciGrid.CellOnWestIs = Nothing

        If Red > 0 Then MDIParent1.PodaciNew.PodaciGrid.CellOnNorthIs = CellTextMatrix(Level, Kolona, Red - 1) Else MDIParent1.PodaciNew.PodaciGrid.CellOnNorthIs = "border"
        If Kolona < MaxCols - 1 Then MDIParent1.PodaciNew.PodaciGrid.CellOnEastIs = CellTextMatrix(Level, Kolona + 1, Red) Else MDIParent1.PodaciNew.PodaciGrid.CellOnEastIs = "border"
        If Red < MaxRows - 1 Then MDIParent1.PodaciNew.PodaciGrid.CellOnSouthIs = CellTextMatrix(Level, Kolona, Red + 1) Else MDIParent1.PodaciNew.PodaciGrid.CellOnSouthIs = "border"
        If Kolona > 0 Then MDIParent1.PodaciNew.PodaciGrid.CellOnWestIs = CellTextMatrix(Level, Kolona - 1, Red) Else MDIParent1.PodaciNew.PodaciGrid.CellOnWestIs = "border"
        If Level < MaxLevels - 1 Then MDIParent1.PodaciNew.PodaciGrid.CellOnUpIs = CellTextMatrix(Level + 1, Me.Kolona, Me.Red) Else MDIParent1.PodaciNew.PodaciGrid.CellOnUpIs = "border"
        If Level > 0 Then MDIParent1.PodaciNew.PodaciGrid.CellOnDownIs = CellTextMatrix(Level - 1, Me.Kolona, Me.Red) Else MDIParent1.PodaciNew.PodaciGrid.CellOnDownIs = "border"
        MDIParent1.PodaciNew.PodaciGrid.CellText = CellTextMatrix(Level, Me.Kolona, Me.Red)
    End Sub

    ''' <summary>
    ''' Delegates the encoding to ModuleFunkcije.SubWriteGridCode and reads the result from
    ''' MyGridCode, storing it in row 18 under the current level so the level reloads with these
    ''' cells.
    ''' </summary>
    Sub SubWriteGridCode()
        ModuleFunkcije.SubWriteGridCode(DataGridView1)
        TextBoxGridCode.Text = MyGridCode
        GridCode = MyGridCode
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(18, Level) = GridCode
    End Sub

    Private Sub ButtonSelectByZoneID_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSelectByZoneID.Click
        Call SubSelectByZonaID(TextBoxZonaID.Text)
        Call SubCalcSelectedCells()
    End Sub

    ''' <summary>
    ''' Clears the current selection, then selects and counts every cell whose shown value equals
    ''' zonaID; the caller recomputes the selected area.
    ''' </summary>
    Sub SubSelectByZonaID(ByVal zonaID As String)
        Dim brojac As Integer
        DataGridView1.ClearSelection()
        For i = 0 To DataGridView1.ColumnCount - 1
            For j = 0 To DataGridView1.RowCount - 1
                If (DataGridView1(i, j).Value) = zonaID Then
                    DataGridView1(i, j).Selected = True
                    brojac = brojac + 1
                End If
            Next
        Next
        LabelBrojac.Text = brojac & " cells"
    End Sub

    Private Sub ButtonCellSize_Click(sender As System.Object, e As System.EventArgs)


        ' The size code is rebuilt from all columns and rows and stored in slot (19, 0), the one
        ' that load reads.
        SubWriteGridSizeCode(DataGridView1, Sc, Zoom)

        TextBoxGridSizeCode.Text = MyGridSizeCode
        GridSizeCode = MyGridSizeCode
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(19, 0) = GridSizeCode

    End Sub

    Private Sub DataGridView1_CellMouseUp(sender As System.Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseUp
        SubCalcSelectedCells()
    End Sub

    Private Sub DataGridView1_ColumnWidthChanged(sender As System.Object, e As System.Windows.Forms.DataGridViewColumnEventArgs) Handles DataGridView1.ColumnWidthChanged

        If OnLoadBoolean = False Then


            Dim Kolona As Integer = e.Column.Index
            ' Converts pixels back to stored units and divides out the zoom: 40 pixels at Zoom 2
            ' gives 40 * 5 / 2 = 100.
            CellWidthMatrix(Kolona) = (e.Column.Width * Sc) / Zoom


            Call SubWriteGridSizeCode(DataGridView1, Sc, Zoom)
            TextBoxGridSizeCode.Text = MyGridSizeCode
            GridSizeCode = MyGridSizeCode
            MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(19, 0) = GridSizeCode
            MDIParent1.PodaciNew.PodaciGrid.CellXsize = (e.Column.Width * Sc) / Zoom
            PropertyGridCell.Refresh()

            SubCalcSelectedCells()
            SubCalcLevelArea()
            ' Volume is area times level height divided by 100; for example, 2 m2 with a height of
            ' 300 gives 6. It must follow SubCalcLevelArea, which sets LevelsArea.
            MDIParent1.PodaciNew.PodaciLevels.LevelsVolume = MDIParent1.PodaciNew.PodaciLevels.LevelsArea * MDIParent1.PodaciNew.PodaciLevels.LevelsZsize / 100
            PropertyGridLevels.Refresh()
        End If
    End Sub

    Private Sub DataGridView1_RowHeightChanged(sender As System.Object, e As System.Windows.Forms.DataGridViewRowEventArgs) Handles DataGridView1.RowHeightChanged
        If OnLoadBoolean = False Then

            Dim Red As Integer = e.Row.Index
            ' Same conversion as for columns: a row of 60 pixels at Zoom 3 stores 60 * 5 / 3 =
            ' 100.
            CellHeightMatrix(Red) = (e.Row.Height * Sc) / Zoom

            Call SubWriteGridSizeCode(DataGridView1, Sc, Zoom)
            TextBoxGridSizeCode.Text = MyGridSizeCode
            GridSizeCode = MyGridSizeCode
            MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(19, 0) = GridSizeCode
            MDIParent1.PodaciNew.PodaciGrid.CellYsize = (e.Row.Height * Sc) / Zoom
            PropertyGridCell.Refresh()

            SubCalcSelectedCells()
            SubCalcLevelArea()
            MDIParent1.PodaciNew.PodaciLevels.LevelsVolume = MDIParent1.PodaciNew.PodaciLevels.LevelsArea * MDIParent1.PodaciNew.PodaciLevels.LevelsZsize / 100
            PropertyGridLevels.Refresh()
        End If
    End Sub

    Private Sub ComboBoxLevel_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBoxLevel.SelectedIndexChanged
        If OnLoadBoolean = False Then

            ' Level is set before SubLevelChange because that routine's neighbour and temperature
            ' lookups read the Level field rather than its parameter.
            Level = sender.text
            MDIParent1.PodaciNew.PodaciLevels.LevelsID = Level
            MDIParent1.PodaciNew.PodaciLevels.LevelsZsize = LevelZsize(Level)
            MDIParent1.PodaciNew.PodaciLevels.LevelsDescription = MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(21, Level)

            SubLevelChange(Level)
            SubCalcLevelArea()


            MDIParent1.PodaciNew.PodaciLevels.LevelsVolume = MDIParent1.PodaciNew.PodaciLevels.LevelsArea * MDIParent1.PodaciNew.PodaciLevels.LevelsZsize / 100
            PropertyGridLevels.Refresh()
        End If

    End Sub

    ''' <summary>
    ''' Clears every cell first, so the copy into CellTextMatrix(Nivo) below reflects only what
    ''' SubReadGridCode writes for this level's code. It then refreshes the current cell's
    ''' neighbours and temperature for the property grid.
    ''' </summary>
    Sub SubLevelChange(ByVal Nivo As Integer)

        For i = 0 To DataGridView1.ColumnCount - 1

            For j = 0 To DataGridView1.RowCount - 1
                DataGridView1(i, j).Value = Nothing

            Next
        Next

        GridCode = MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(18, Nivo)
        Call SubReadGridCode(1, GridCode, DataGridView1, True, 0)

        TextBoxGridCode.Text = GridCode


        For i = 0 To DataGridView1.ColumnCount - 1
            For j = 0 To DataGridView1.RowCount - 1
                CellTextMatrix(Nivo, i, j) = DataGridView1(i, j).Value
            Next
        Next

        Call SubCellsLinks(Kolona, Red)

        ' Temperature follows the same rule as in the cell-enter handler: the zone temperature
        ' from FormZone when the cell has a zone ID, else the heating-period average.
        MDIParent1.PodaciNew.PodaciGrid.CellTemperature = CellTemperaturesMatrix(Level, Kolona, Red)

        If MDIParent1.PodaciNew.PodaciGrid.CellText = Nothing Then
            MDIParent1.PodaciNew.PodaciGrid.CellTemperature = MDIParent1.PodaciAll.PodaciL1.TprosecnaGrejnogPerioda
        Else
            Dim sCelltextL As String
            sCelltextL = MDIParent1.PodaciNew.PodaciGrid.CellText
            For k = 0 To FormZone.DataGridViewZone.RowCount - 1
                If FormZone.DataGridViewZone.Item("ColumnZonaID", k).Value = sCelltextL Then
                    MDIParent1.PodaciNew.PodaciGrid.CellTemperature = FormZone.DataGridViewZone.Item("ColumnZonaTi", k).Value
                    Exit For
                End If
            Next
        End If

        PropertyGridCell.Refresh()
    End Sub

    Private Sub LabelLevelArea_Click(sender As System.Object, e As System.EventArgs) Handles LabelLevelArea.Click


    End Sub

    Private Sub LabelSelectedCellsArea_Click(sender As System.Object, e As System.EventArgs) Handles LabelSelectedCellsArea.Click

    End Sub

    Private Sub TextBoxCellYsize_TextChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub LabelBrojac_Click(sender As System.Object, e As System.EventArgs) Handles LabelBrojac.Click

    End Sub

    ''' <summary>
    ''' Rescales every column and row from its stored size; for example, stored 100 at Zoom 3 shows
    ''' as 300 / 5 = 60 pixels.
    ''' </summary>
    Private Sub TrackBar1_Scroll(sender As System.Object, e As System.EventArgs) Handles TrackBar1.Scroll
        Zoom = TrackBar1.Value
        ' Raised so the width and height change handlers fired by these assignments do not
        ' recompute stored sizes from rounded pixel values or rewrite the size code.
        OnLoadBoolean = True
        For j = 0 To MaxCols - 1
            DataGridView1.Columns(j).Width = (Zoom * CellWidthMatrix(j)) / Sc
        Next

        For j = 0 To MaxRows - 1
            DataGridView1.Rows(j).Height = (Zoom * CellHeightMatrix(j)) / Sc
        Next
        OnLoadBoolean = False
        PropertyGridCell.Refresh()
    End Sub



End Class

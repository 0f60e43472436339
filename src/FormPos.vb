''' <summary>
''' A form that edits up to 100 rows, each joining two sides through a U value and an area. When a
''' cell is entered, the row is read into the public fields and into MDIParent1.PodaciNew.PodaciPos,
''' which the property grid shows. Each side's temperature is looked up: "EXT" uses the
''' heating-period average, and any other side uses the matching zone row in FormZone. The row then
''' gets ΔT, q = U·ΔT and Qt = q·area. The grid's code string is kept in Rezerva1StringMatrix(17,
''' 2), which loading reads and each cell entry rewrites. SubSetTside pushes a new side temperature
''' into every row that uses it.
''' </summary>
Public Class FormPos

    ''' <summary>
    ''' Stays True while Load fills the grid, so CellEnter events raised during filling neither
    ''' rewrite the stored code nor recompute rows.
    ''' </summary>
    Public OnLoadBoolean As Boolean = True
    ''' <summary>
    ''' The current row number, counting from 1; every grid access uses Num - 1.
    ''' </summary>
    Public Num As Integer = 1

    Public PosID As String
    Public PosU As Decimal
    Public PosPovrsina As Decimal
    Public PosSide1 As String
    Public PosSide2 As String
    Public PosCode As String
    ''' <summary>
    ''' Scratch result of SubFindTside, copied into PosTside1 or PosTside2 right after each call.
    ''' </summary>
    Public PosTside As Decimal
    Public PosTside1 As Decimal
    Public PosTside2 As Decimal
    Public PosDeltaT As Decimal
    Public PosQ As Decimal
    Public PosQt As Decimal

    Private Sub FormPos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.MdiParent = MDIParent1
        OnLoadBoolean = True

        Me.Left = FormS1.Left
        Me.Top = 0

        ' The grid has a fixed 100 rows, and the 0 to 99 loops below rely on this.
        DataGridViewPos.RowCount = 100

        PropertyGridPos.Visible = False
        PropertyGridPos.SelectedObject = MDIParent1.PodaciNew.PodaciPos


        ' The stored code is adjusted to the current separator before parsing; for example, with
        ' DecSeparator "," a stored "2.5" becomes "2,5". The adjusted text is saved back.
        PosCode = MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(17, 2)
        If DecSeparator = "." Then
            PosCode = Replace(PosCode, ",", DecSeparator)
        End If
        If DecSeparator = "," Then
            PosCode = Replace(PosCode, ".", DecSeparator)
        End If

        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(17, 2) = PosCode
        TextBoxPosCode.Text = PosCode


        SubReadGridCode(1, PosCode, DataGridViewPos, True, 0)


        OnLoadBoolean = False
    End Sub

    Private Sub DataGridViewZone_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewPos.CellContentClick
    End Sub

    Private Sub DataGridViewPos_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewPos.CellEnter
        PropertyGridPos.Visible = True
        'Set Num
        Num = e.RowIndex + 1
        LabelRow.Text = Num

        ' The code string is rebuilt from the grid before this row's derived cells are
        ' recalculated.
        If OnLoadBoolean = False Then
            'Set PosCode
            SubWritePosCode()
            'Set from grid to variables
            SubReadFromGridPos()
        End If

        PropertyGridPos.Refresh()

    End Sub

    Sub SubWritePosCode()
        'Set PosCode from DataGridView
        SubWriteGridCode(DataGridViewPos)
        TextBoxPosCode.Text = MyGridCode
        PosCode = MyGridCode
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(17, 2) = PosCode
    End Sub

    Sub SubReadFromGridPos()
        ' Any failure, such as a cell whose text can't convert to Decimal, jumps to L0. Fields
        ' already assigned before the failure keep their new values.
        On Error GoTo L0

        Dim ColumnName As String = ""
        If Num > 0 Then
            With DataGridViewPos
                'ID
                PosID = DataGridViewPos.Item("ColumnPosID", Num - 1).Value
                MDIParent1.PodaciNew.PodaciPos.PosID = PosID
                'U
                PosU = DataGridViewPos.Item("ColumnPosU", Num - 1).Value
                MDIParent1.PodaciNew.PodaciPos.PosU = PosU
                'Povrsina
                PosPovrsina = DataGridViewPos.Item("ColumnPosPovrsina", Num - 1).Value
                MDIParent1.PodaciNew.PodaciPos.PosPovrsina = PosPovrsina

                'Side1
                PosSide1 = DataGridViewPos.Item("ColumnPosSide1", Num - 1).Value
                MDIParent1.PodaciNew.PodaciPos.PosSide1 = PosSide1
                'Side2
                PosSide2 = DataGridViewPos.Item("ColumnPosSide2", Num - 1).Value
                MDIParent1.PodaciNew.PodaciPos.PosSide2 = PosSide2

                'Find Tside1
                SubFindTside(PosSide1, True)
                PosTside1 = PosTside
                MDIParent1.PodaciNew.PodaciPos.PosTside1 = PosTside1
                DataGridViewPos.Item("ColumnPosTside1", Num - 1).Value = PosTside1

                'Find Tside2
                SubFindTside(PosSide2, True)
                PosTside2 = PosTside
                MDIParent1.PodaciNew.PodaciPos.PosTside2 = PosTside2
                DataGridViewPos.Item("ColumnPosTside2", Num - 1).Value = PosTside2

                'DeltaT
                SubDeltaT(PosTside1, PosTside2)

                'q  
                PosQ = PosU * PosDeltaT
                ' PosDeltaT was set by SubDeltaT. For example, U = 0.5, Tside1 = 20 and Tside2 =
                ' -5 give ΔT = 25 and q = 12.5; an area of 10 then gives Qt = 125.
                MDIParent1.PodaciNew.PodaciPos.PosQ = PosQ
                DataGridViewPos.Item("ColumnPosQ", Num - 1).Value = PosQ

                'Qt  
                PosQt = PosQ * PosPovrsina
                MDIParent1.PodaciNew.PodaciPos.PosQt = PosQt
                DataGridViewPos.Item("ColumnPosQt", Num - 1).Value = PosQt

            End With
            PropertyGridPos.Refresh()
        End If

        Exit Sub
L0:
        MsgBox("ErrorSubReadFromGridPos   " & Err.Number)
    End Sub

    Public Sub SubFindTside(ByVal PosSide As String, ByVal ToExitFor As Boolean)

        ' Resetting to 0 makes a side with no match give 0 instead of the previous lookup's value.
        PosTside = 0
        ' Only exactly "EXT" or "ext" means the outside; "Ext" falls through to the zone search.
        If PosSide = "EXT" Or PosSide = "ext" Then
            PosTside = MDIParent1.PodaciAll.PodaciL1.TprosecnaGrejnogPerioda
        Else
            For i As Integer = 0 To 99
                If FormZone.DataGridViewZone.Item("ColumnZonaID", i).Value = PosSide Then
                    PosTside = FormZone.DataGridViewZone.Item("ColumnZonaTi", i).Value
                    ' With ToExitFor False, the loop keeps going, so the last matching zone row
                    ' wins.
                    If ToExitFor = True Then Exit For
                End If
            Next
        End If


    End Sub

    ''' <summary>
    ''' Recomputes ΔT, q and Qt from each matching row's own cells. It changes neither PodaciPos nor
    ''' the stored code. If a row has the same side on both ends, the second branch reads the Tside1
    ''' just written, so that row's ΔT is 0.
    ''' </summary>
    Public Sub SubSetTside(ByVal PosSide As String, ByVal Ti As Decimal)

        Dim dT, Q, A, Tx, Ty As Decimal
        For i As Integer = 0 To 99
            If DataGridViewPos.Item("ColumnPosSide1", i).Value = PosSide Then
                DataGridViewPos.Item("ColumnPosTside1", i).Value = Ti
                Tx = DataGridViewPos.Item("ColumnPosTside2", i).Value
                dT = System.Math.Abs(Ti - Tx)
                Dim U As Decimal = DataGridViewPos.Item("ColumnPosU", i).Value
                A = DataGridViewPos.Item("ColumnPosPovrsina", i).Value
                Q = dT * U
                Dim Qt As Decimal = Q * A
                DataGridViewPos.Item("ColumnPosDeltaT", i).Value = dT
                DataGridViewPos.Item("ColumnPosQ", i).Value = Q
                DataGridViewPos.Item("ColumnPosQt", i).Value = Qt

            End If

            If DataGridViewPos.Item("ColumnPosSide2", i).Value = PosSide Then
                DataGridViewPos.Item("ColumnPosTside2", i).Value = Ti
                Ty = DataGridViewPos.Item("ColumnPosTside1", i).Value
                dT = System.Math.Abs(Ti - Ty)
                Dim U As Decimal = DataGridViewPos.Item("ColumnPosU", i).Value
                A = DataGridViewPos.Item("ColumnPosPovrsina", i).Value
                Q = dT * U
                Dim Qt As Decimal = Q * A
                DataGridViewPos.Item("ColumnPosDeltaT", i).Value = dT
                DataGridViewPos.Item("ColumnPosQ", i).Value = Q
                DataGridViewPos.Item("ColumnPosQt", i).Value = Qt
            End If

        Next

    End Sub

    ''' <summary>
    ''' Writes into row Num - 1, so Num must already point at the row being calculated.
    ''' </summary>
    Public Sub SubDeltaT(ByVal T1 As Decimal, ByVal T2 As Decimal)
        PosDeltaT = Math.Abs(T1 - T2)
        MDIParent1.PodaciNew.PodaciPos.PosDeltaT = PosDeltaT
        DataGridViewPos.Item("ColumnPosDeltaT", Num - 1).Value = PosDeltaT
    End Sub

End Class

''' <summary>
''' Window table of ClassG2 (MDIParent1.PodaciAll.PodaciG2): per window row its area, perimeter and
''' joint length, each alone and times the number of windows. ClassG2.SubPopulateTable fills rows
''' 0 to 13, so the table holds 14 rows from the start.
''' </summary>
Public Class FormG2

    Public Sub New()
        InitializeComponent()
        DataGridView1.RowCount = 14
    End Sub

End Class

''' <summary>
''' Holds sixteen-slot arrays (indices 0 to 15) of per-row values, with their running sums, and
''' pushes six of those arrays into the grid on FormG2. The class is marked Serializable, so all its
''' public fields take part in binary serialization of any object that holds it.
''' </summary>
<Serializable()> Public Class ClassG2
    Public Aprozora As Double
    Public SirProzora(15) As Double
    Public VisProzora(15) As Double
    Public BrojProzora(15) As Integer
    Public PovrsinaProzora(15) As Double
    Public UkupnaPovrsinaProzora(15) As Double
    Public SumaPovrsineProzora As Double
    Public ObimProzora(15) As Double
    Public UkupanObimProzora(15) As Double
    Public SumaObimProzora As Double
    Public DuzinaSpojnicaProzora(15) As Double
    Public UkupnaDuzinaSpojnicaProzora(15) As Double
    Public SumaDuzinaSpojnica As Double
    Public BrojKrilaProzora(15) As Integer
    Public ENvezaProzora(15) As String
    Public ENvezaProzoraNew(15) As String
    Public PsiProzora(15) As Double
    Public PsiProzoraNew(15) As Double
    Public SumaPsiProzora As Double
    Public SumaPsiProzoraNew As Double

    ''' <summary>
    ''' Reads from the shared instance MDIParent1.PodaciAll.PodaciG2, not from this object, so
    ''' calling it on any other ClassG2 still shows the shared data.
    ''' </summary>
    Public Sub SubPopulateTable()

        Dim k As Integer


        ' Only indices 0 to 13 are shown, so slots 14 and 15 never reach the grid. The grid must
        ' already have at least 14 rows, or Item throws.
        For k = 0 To 13
            FormG2.DataGridView1.Item("ColumnPovrsinaProzora", k).Value = MDIParent1.PodaciAll.PodaciG2.PovrsinaProzora(k).ToString
            FormG2.DataGridView1.Item("ColumnUkupnaPovrsinaProzora", k).Value = MDIParent1.PodaciAll.PodaciG2.UkupnaPovrsinaProzora(k).ToString
            FormG2.DataGridView1.Item("ColumnObimProzora", k).Value = MDIParent1.PodaciAll.PodaciG2.ObimProzora(k).ToString
            FormG2.DataGridView1.Item("ColumnUkupniObimProzora", k).Value = MDIParent1.PodaciAll.PodaciG2.UkupanObimProzora(k).ToString
            FormG2.DataGridView1.Item("ColumnDuzinaSpojnicaProzora", k).Value = MDIParent1.PodaciAll.PodaciG2.DuzinaSpojnicaProzora(k).ToString
            FormG2.DataGridView1.Item("ColumnUkupnaDuzinaSpojnicaProzora", k).Value = MDIParent1.PodaciAll.PodaciG2.UkupnaDuzinaSpojnicaProzora(k).ToString

        Next
    End Sub



End Class

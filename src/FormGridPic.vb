''' <summary>
''' Shows four pictures side by side in the single row of a grid, as an MDI child placed and sized
''' from the MDI parent and two other open forms. Column headers come from language lookups keyed by
''' FormIntro.Jezik. SubSlikeInGrid picks a folder and reads four file names from the PodaciE3
''' matrices, indexed by construction type and selected row. It then loads them into columns 0 to 3.
''' SubResize splits the form width evenly among those four columns.
''' </summary>
Public Class FormGridPic

    Private Sub FormGridPic_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.MdiParent = MDIParent1
        Me.Width = MDIParent1.Width - 50
        Me.Left = 0
        Me.Top = FormE2.Top
        Me.Height = FormL1.Height

        SubResize()
        SubJezik()


    End Sub
    Public Sub SubJezik()
        Me.Text = JezikNamespace.ModuleJezik.IlustracijaPozicijeUodnosuNaOrijentaciju(FormIntro.Jezik)
        Me.DataGridView1.Columns("ColumnE").HeaderText = JezikNamespace.ModuleJezik.Istok(FormIntro.Jezik)
        Me.DataGridView1.Columns("ColumnS").HeaderText = JezikNamespace.ModuleJezik.Jug(FormIntro.Jezik)
        Me.DataGridView1.Columns("ColumnW").HeaderText = JezikNamespace.ModuleJezik.Zapad(FormIntro.Jezik)
        Me.DataGridView1.Columns("ColumnN").HeaderText = JezikNamespace.ModuleJezik.Sever(FormIntro.Jezik)
    End Sub
    Public Sub SubSlikeInGrid()
        ' If one picture fails to load, the error raised in SetCellImage ends that call here and
        ' execution resumes with the next column, so the failed column keeps its previous picture.
        On Error Resume Next
        Dim FilePath As String
        If MDIParent1.PodaciAll.PodaciL1.UseFileFolderBoolean Then
            FilePath = MDIParent1.FilePath
        Else : FilePath = MDIParent1.PodaciAll.PodaciL1.Putanja
        End If

        Dim imageE As String = MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_E(MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije, MDIParent1.PodaciAll.PodaciE3.SelRow)
        Dim imageS As String = MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_S(MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije, MDIParent1.PodaciAll.PodaciE3.SelRow)
        Dim imageW As String = MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_W(MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije, MDIParent1.PodaciAll.PodaciE3.SelRow)
        Dim imageN As String = MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_N(MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije, MDIParent1.PodaciAll.PodaciE3.SelRow)
        ' The folder and file name are joined with no separator, so the folder value needs its own
        ' trailing separator.
        SetCellImage(0, FilePath & imageE)
        SetCellImage(1, FilePath & imageS)
        SetCellImage(2, FilePath & imageW)
        SetCellImage(3, FilePath & imageN)

    End Sub

    ''' <summary>
    ''' The old cell value is read and disposed only after the new image is assigned, so the grid
    ''' never holds a disposed image; if FromFile throws, the cell is left untouched.
    ''' </summary>
    Private Sub SetCellImage(col As Integer, path As String)
        Dim newImage As Image = Image.FromFile(path)
        Dim oldImage As Image = TryCast(Me.DataGridView1.Item(col, 0).Value, Image)
        Me.DataGridView1.Item(col, 0).Value = newImage
        If oldImage IsNot Nothing Then oldImage.Dispose()
    End Sub

    Private Sub FormGridPic_ResizeEnd(sender As Object, e As EventArgs) Handles Me.ResizeEnd
        SubResize()
    End Sub
    Public Sub SubResize()
        Me.DataGridView1.Rows(0).Height = Me.Height - 50
        ' For example, a form 850 wide gives (850 - 50) / 4 = 200 per column.
        Dim dr As Integer = CInt((Me.Width - 50) / 4)
        For i = 0 To 3
            Me.DataGridView1.Columns(i).Width = dr
        Next


    End Sub

End Class

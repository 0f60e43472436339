''' <summary>
''' Window with one grid row per surface: row 0 = H (roof), 1 = E, 2 = S, 3 = W, 4 = N. Buttons,
''' grid clicks and SubCalc all depend on this row order.
''' </summary>
Public Class FormPosFs
    Public Orijentacija As String             'orijentacija koju je korisnik odabrao (npr. E, S, W, N to može biti bilo koja a) krovni plohi ili b)vertikalnoj ili kosoj plohi 
    Public OrijentacijaID As Integer          'ID orijentacije (npr. E=90°, S=180°, W=270°, N=0°) to može biti bilo koja a) krovna ploha ili b)vertikalna ili kosa ploha
    ''' <summary>
    ''' Used as a 0-based grid row index (0 to 4). Row 0 and -1 make SubFsShow skip reading angles
    ''' and factors from the grid.
    ''' </summary>
    Public SelectedRow As Integer             'izabrani red u matrici (1 to 5)                                   
    ''' <summary>
    ''' Set to the clicked column index plus one, so the first grid column gives 1.
    ''' </summary>
    Public SelectedCol As Integer             'izabrana kolona u matrici (1 ili 2) pri čemu 1 označava da je korisnik kliknuo na tlocrtnu sliku objekta
    Public A_H As Decimal
    Public A_E As Decimal
    Public A_S As Decimal
    Public A_W As Decimal
    Public A_N As Decimal
    Public A_H_const_shade As Decimal
    Public A_E_const_shade As Decimal
    Public A_S_const_shade As Decimal
    Public A_W_const_shade As Decimal
    Public A_N_const_shade As Decimal
    Public A_H_insolated As Decimal
    Public A_E_insolated As Decimal
    Public A_S_insolated As Decimal
    Public A_W_insolated As Decimal
    Public A_N_insolated As Decimal
    Public Ffr As Decimal
    Public A_H_nett As Decimal
    Public A_E_nett As Decimal
    Public A_S_nett As Decimal
    Public A_W_nett As Decimal
    Public A_N_nett As Decimal
    Public FormPosFsCode As String
    Public Image_H As String
    Public Image_E As String
    Public Image_S As String
    Public Image_W As String
    Public Image_N As String
    Public Fs_H As Decimal
    Public Fs_E As Decimal
    Public Fs_S As Decimal
    Public Fs_W As Decimal
    Public Fs_N As Decimal
    ''' <summary>
    ''' One g value read from the project data and copied to all five rows when a new object is
    ''' filled.
    ''' </summary>
    Public g_faktor As Decimal
    Public g_H As Decimal
    Public g_E As Decimal
    Public g_S As Decimal
    Public g_W As Decimal
    Public g_N As Decimal
    Public A_H_red As Decimal
    Public A_E_red As Decimal
    Public A_S_red As Decimal
    Public A_W_red As Decimal
    Public A_N_red As Decimal


    Private Sub FormPosFs_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIParent1                                                                       'definira se da je forma posfs MDI Child Window od MDI parenta tj od MDIParent1
        ' Must match the row order that the compass buttons and SubCalc assume.
        DataGridViewPos.RowCount = 5
        DataGridViewPos.Item("ColumnOrijentacija", 0).Value = "H"                                                        'upisuju se orijentacije (H, E, S, W, N) u DgvPosFs
        DataGridViewPos.Item("ColumnOrijentacija", 1).Value = "E"
        DataGridViewPos.Item("ColumnOrijentacija", 2).Value = "S"
        DataGridViewPos.Item("ColumnOrijentacija", 3).Value = "W"
        DataGridViewPos.Item("ColumnOrijentacija", 4).Value = "N"

    End Sub

    Private Sub ButtonSouth_Click(sender As Object, e As EventArgs) Handles ButtonSouth.Click
        Orijentacija = "S"                               'dodjeljuje se string Orijentacija
        ' Azimuth in degrees: N = 0, E = 90, S = 180, W = 270. It is passed to FormFs.SubSelectFs
        ' together with the letter.
        OrijentacijaID = 180                             '180 je broj koji odgovara S  - 1 = S
        SelectedRow = 2
        SubFsShow()
    End Sub
    Private Sub ButtonNorth_Click(sender As Object, e As EventArgs) Handles ButtonNorth.Click
        Orijentacija = "N"                               'dodjeljuje se string Orijentacija
        OrijentacijaID = 0
        SelectedRow = 4
        SubFsShow()
    End Sub
    Private Sub ButtonEast_Click(sender As Object, e As EventArgs) Handles ButtonEast.Click
        Orijentacija = "E"                               'dodjeljuje se string Orijentacija
        OrijentacijaID = 90
        SelectedRow = 1
        SubFsShow()
    End Sub
    Private Sub ButtonWest_Click(sender As Object, e As EventArgs) Handles ButtonWest.Click
        Orijentacija = "W"                               'dodjeljuje se string Orijentacija
        OrijentacijaID = 270
        SelectedRow = 3
        SubFsShow()
    End Sub

    Public Sub SubFsShow()

        ' The calculator is shown first and then filled. SubSelectFs runs last, after every input
        ' below has been set.
        FormFs.Show()                                                           'prikazuje se form za proračun
        FormFs.Top = 0
        ' Places the calculator at a horizontal offset equal to this window's width, beside it.
        FormFs.Left = Me.Width
        FormFs.BringToFront()                                                   'form za proračun se dovodi ispred forme za pozicione koeficijente
        FormFs.SourceForm = Me.Name                                             'zapisuje se u varijablu iz koje forme je otvoren Form1 (ovo je ime forme FromPosFs)
        FormFs.Orijentacija = Orijentacija
        FormFs.TextBoxOrientation.Text = Orijentacija                        'ispisuje se odabrana orijentacija koja je proizašla iz odabrane ćelije ili odabira kompas-botuna
        ' Row 0 (H) and header clicks (-1) take the Else branch, so the roof always uses zero
        ' angles and Fw = Fc = 1.
        If SelectedRow > 0 Then
            ' Empty cells convert to 0 in Visual Basic, so an unfilled angle reaches the
            ' calculator as 0.
            FormFs.UgaoFo = DataGridViewPos.Item("ColumnUgaoFo", SelectedRow).Value  'uzima se iz FormPos vrijednost UgaoFo u skladu s odabranim redom koji odgovara trenutkom odabranoj orijentaciji
            FormFs.UgaoFf = DataGridViewPos.Item("ColumnUgaoFf", SelectedRow).Value  'uzima se iz FormPos vrijednost UgaoFfL  u skladu s odabranim redom koji odgovara trenutkom odabranoj orijentaciji
            FormFs.UgaoFfR = DataGridViewPos.Item("ColumnUgaoFfR", SelectedRow).Value  'uzima se iz FormPos vrijednost UgaoFfR  u skladu s odabranim redom koji odgovara trenutkom odabranoj orijentaciji
            FormFs.UgaoFh = DataGridViewPos.Item("ColumnUgaoFh", SelectedRow).Value  'uzima se iz FormPos vrijednost UgaoFh  u skladu s odabranim redom koji odgovara trenutkom odabranoj orijentaciji
            FormFs.Fw = DataGridViewPos.Item("ColumnFw", SelectedRow).Value          'ako je prozor bez neupravne veličine nastaje problem
            ' Fw and Fc are multipliers. A 0 here would zero the whole shading result, so 0 is
            ' treated as 1.00.
            If FormFs.Fw = 0 Then FormFs.Fw = 1                                     'pa da bih izbjegao to to tu provodim ovaj korektiv kojim će za Fw=0 ipak uzeti u obzir da je 1,00 
            FormFs.Fc = DataGridViewPos.Item("ColumnFc", SelectedRow).Value          'ako je prozor bez zaštite zrakama vrijednost faktora Fc=0 što dovodi do potpuno pogrešnog zaključka
            If FormFs.Fc = 0 Then FormFs.Fc = 1                                     'pa da bih izbjegao to to tu provodim ovaj korektiv kojim će za Fc=0 ipak uzeti u obzir da je 1,00 
        Else  '     ( ili u slučaju da je korisnik kliknuo u tlocrtnu sliku ili u slučaju da je odabrana horizontalna ili kosa ploha)
            FormFs.UgaoFo = 0                                                       'znači da će se kalkulirati promjena intenziteta Gb na svakom dijelu Sunčanog objekta
            FormFs.UgaoFf = 0
            FormFs.UgaoFfR = 0
            FormFs.UgaoFh = 0
            FormFs.Fw = 1   'ako je prozor bez neupravne veličine nastaje problem pa da bih izbjegao to to tu provodim ovaj korektiv kojim će za Fw=0 ipak uzeti u obzir da je 1,00 
            FormFs.Fc = 1  'ako je prozor bez zaštite zrakama vrijednost faktora Fc=0 što dovodi do potpuno pogrešnog zaključka pa da bih izbjegao to to tu provodim ovaj korektiv kojim će za Fc=0 ipak uzeti u obzir da je 1,00 
        End If
        FormFs.ComboBoxFactorNeupravno.Text = FormFs.Fw                  'ispisuje se faktor Fw (izračunat u skladu s upisanom vrijednosti odnosa R/w [%]
        FormFs.ComboBoxFactorZastite.Text = FormFs.Fc                    'ispisuje se faktor Fc (odabran u skladu s upisanom vrsta zaštite)
        FormFs.SubSelectFs(Me.Name, Orijentacija, OrijentacijaID)               'poziva se proracun FS za odabranu ćeliju u formi FormPosFs za sub izbor oblikovnog faktora i izracun FS 
    End Sub

    ''' <summary>
    ''' Fills the grid for the selected structure (TipKonstrukcije, SelRow). If a saved grid code
    ''' exists, the grid is rebuilt from it. Otherwise it is computed from the area, shade, frame
    ''' and g matrices.
    ''' </summary>
    Public Sub SubLoadA()

        Dim T As Integer
        Dim RRR As Integer
        T = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        RRR = MDIParent1.PodaciAll.PodaciE3.SelRow
        FormPosFsCode = MDIParent1.PodaciAll.PodaciE3.Rezerva4StringMatrix(T, RRR)   'punim string FormPosFsCode iz matrice u kojoj se čuvaju vrijednosti odreĎenih ćelija u FormPosFs
        TextBoxCode.Text = FormPosFsCode
        ' In the saved-code branch the A_* fields stay unchanged, and only the E/S/W/N image names
        ' are read. Image_H is never set here.
        If FormPosFsCode <> "" Then    'popunjavam string FormPosFsCode i  matrica sa podacima , sabiram dijelove matrice ALL pa to sabiram na one matrice u koje ništa nisam učitavao
            'uzimam FormPosFsCode
            SubReadGridCode(1, FormPosFsCode, DataGridViewPos, True, 0)
            'uzimam Slike
            Image_E = MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_E(T, RRR)
            Image_S = MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_S(T, RRR)
            Image_W = MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_W(T, RRR)
            Image_N = MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_N(T, RRR)
        Else   'u slučaju da nema string FormPosFsCode znači da je to novi objekt, pa se popunjuju matrice sa vrijednostima nastalih promjena
            'vrijednosti A_H, A_E,... dijelova Sunčanog udjela puni se iz matrice
            A_H = MDIParent1.PodaciAll.PodaciE3.Rezerva7DecimalMatrix(T, RRR)
            A_E = MDIParent1.PodaciAll.PodaciE3.AMatrix_E(T, RRR)
            A_S = MDIParent1.PodaciAll.PodaciE3.AMatrix_S(T, RRR)
            A_W = MDIParent1.PodaciAll.PodaciE3.AMatrix_W(T, RRR)
            A_N = MDIParent1.PodaciAll.PodaciE3.AMatrix_N(T, RRR)
            DataGridViewPos.Item("ColumnA", 0).Value = A_H
            DataGridViewPos.Item("ColumnA", 1).Value = A_E
            DataGridViewPos.Item("ColumnA", 2).Value = A_S
            DataGridViewPos.Item("ColumnA", 3).Value = A_W
            DataGridViewPos.Item("ColumnA", 4).Value = A_N
            A_H_const_shade = 0
            A_E_const_shade = MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_E(T, RRR)
            A_S_const_shade = MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_S(T, RRR)
            A_W_const_shade = MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_W(T, RRR)
            A_N_const_shade = MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_N(T, RRR)
            DataGridViewPos.Item("ColumnAconstantShade", 0).Value = A_H_const_shade
            DataGridViewPos.Item("ColumnAconstantShade", 1).Value = A_E_const_shade
            DataGridViewPos.Item("ColumnAconstantShade", 2).Value = A_S_const_shade
            DataGridViewPos.Item("ColumnAconstantShade", 3).Value = A_W_const_shade
            DataGridViewPos.Item("ColumnAconstantShade", 4).Value = A_N_const_shade
            ' The roof has no constant shade, so A_H_insolated equals A_H.
            A_H_insolated = A_H - A_H_const_shade
            A_E_insolated = A_E - A_E_const_shade
            A_S_insolated = A_S - A_S_const_shade
            A_W_insolated = A_W - A_W_const_shade
            A_N_insolated = A_N - A_N_const_shade
            DataGridViewPos.Item("ColumnAosuncano", 0).Value = A_H_insolated
            DataGridViewPos.Item("ColumnAosuncano", 1).Value = A_E_insolated
            DataGridViewPos.Item("ColumnAosuncano", 2).Value = A_S_insolated
            DataGridViewPos.Item("ColumnAosuncano", 3).Value = A_W_insolated
            DataGridViewPos.Item("ColumnAosuncano", 4).Value = A_N_insolated
            Ffr = MDIParent1.PodaciAll.PodaciE3.FaktorFrameMatrix(T, RRR) 'ovo je bilo 0.8 i podešavalo se prema vrijednosti koja je u tomu slučaju bila upisana
            DataGridViewPos.Item("ColumnFrameFactor", 0).Value = Ffr
            DataGridViewPos.Item("ColumnFrameFactor", 1).Value = Ffr
            DataGridViewPos.Item("ColumnFrameFactor", 2).Value = Ffr
            DataGridViewPos.Item("ColumnFrameFactor", 3).Value = Ffr
            DataGridViewPos.Item("ColumnFrameFactor", 4).Value = Ffr
            ' Net glazing area after the frame share. Example: A_E = 10, shade 2, Ffr 0.3 gives
            ' insolated 8 and nett 8 × 0.7 = 5.6.
            A_H_nett = A_H_insolated * (1 - Ffr)
            A_E_nett = A_E_insolated * (1 - Ffr)
            A_S_nett = A_S_insolated * (1 - Ffr)
            A_W_nett = A_W_insolated * (1 - Ffr)
            A_N_nett = A_N_insolated * (1 - Ffr)
            ' Stored as a text with two decimals, formatted with the current culture. SubCalc
            ' later writes a plain Decimal into the same column.
            DataGridViewPos.Item("ColumnAnett", 0).Value = Format(A_H_nett, "0.00")
            DataGridViewPos.Item("ColumnAnett", 1).Value = Format(A_E_nett, "0.00")
            DataGridViewPos.Item("ColumnAnett", 2).Value = Format(A_S_nett, "0.00")
            DataGridViewPos.Item("ColumnAnett", 3).Value = Format(A_W_nett, "0.00")
            DataGridViewPos.Item("ColumnAnett", 4).Value = Format(A_N_nett, "0.00")
            'vrijednosti Slika dijelova Sunčanog udjela puni se iz matrice
            Image_E = MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_E(T, RRR)
            Image_S = MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_S(T, RRR)
            Image_W = MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_W(T, RRR)
            Image_N = MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_N(T, RRR)
            ' Row 0 gets no image name.
            DataGridViewPos.Item("ColumnImage", 1).Value = Image_E
            DataGridViewPos.Item("ColumnImage", 2).Value = Image_S
            DataGridViewPos.Item("ColumnImage", 3).Value = Image_W
            DataGridViewPos.Item("ColumnImage", 4).Value = Image_N
            'vrijednosti g dijelova Sunčanog udjela puni se iz matrice
            g_faktor = MDIParent1.PodaciAll.PodaciE3.FaktorGMatrix(T, RRR)
            DataGridViewPos.Item("ColumnG", 0).Value = g_faktor
            DataGridViewPos.Item("ColumnG", 1).Value = g_faktor
            DataGridViewPos.Item("ColumnG", 2).Value = g_faktor
            DataGridViewPos.Item("ColumnG", 3).Value = g_faktor
            DataGridViewPos.Item("ColumnG", 4).Value = g_faktor

        End If

    End Sub
    Private Sub DataGridViewPos_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridViewPos.CellContentClick

    End Sub

    ''' <summary>
    ''' Shows the image whose file name s is appended directly to the project or file folder, with
    ''' no separator added.
    ''' </summary>
    Public Sub SubImageLoad(ByVal s As String)

        ' Any failure (missing file, empty name, bad folder) only clears the image. Visible keeps
        ' its previous state.
        On Error GoTo L0
        Dim SImage As Image
        Dim Putanja2 As String
        Dim FilePath1 As String
        If MDIParent1.PodaciAll.PodaciL1.UseFileFolderBoolean Then
            FilePath1 = MDIParent1.FilePath
        Else
            FilePath1 = MDIParent1.PodaciAll.PodaciL1.Putanja
        End If
        Putanja2 = FilePath1 + s
        Dim OldImage As Image = PictureBoxImage.Image
        ' Image.FromFile keeps the file open until the Image is disposed.
        Dim FileImage As Image = Image.FromFile(Putanja2)
        SImage = New Bitmap(FileImage)
        FileImage.Dispose()
        PictureBoxImage.Visible = True
        PictureBoxImage.Image = SImage
        If OldImage IsNot Nothing Then OldImage.Dispose()
        PictureBoxImage.Refresh()
        Exit Sub
L0:
        OldImage = PictureBoxImage.Image
        PictureBoxImage.Image = Nothing
        If OldImage IsNot Nothing Then OldImage.Dispose()


    End Sub

    Private Sub DataGridViewPos_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridViewPos.CellMouseClick

        ' Header clicks give RowIndex -1. Then no case matches and s stays "", so the image load
        ' fails and is cleared.
        SelectedCol = e.ColumnIndex + 1
        SelectedRow = e.RowIndex


        Dim s As String = ""
        Select Case SelectedRow
            ' Row 0 is the horizontal roof: it has no azimuth, so SubSelectFs keeps its South column.
            Case 0
                s = Image_H
                Orijentacija = "H"
                OrijentacijaID = -1
            Case 1
                s = Image_E
                Orijentacija = "E"                               'dodjeljuje se string Orijentacija
                OrijentacijaID = 90

            Case 2
                s = Image_S
                Orijentacija = "S"                               'dodjeljuje se string Orijentacija
                OrijentacijaID = 180                             '180 je broj koji odgovara S  - 1 = S
            Case 3
                s = Image_W
                Orijentacija = "W"                               'dodjeljuje se string Orijentacija
                OrijentacijaID = 270
            Case 4
                s = Image_N
                Orijentacija = "N"                               'dodjeljuje se string Orijentacija
                OrijentacijaID = 0
        End Select
        SubImageLoad(s)
        SubFsShow()

    End Sub


    Private Sub DataGridViewPos_CellMouseDown(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridViewPos.CellMouseDown

    End Sub

    ''' <summary>
    ''' Runs on every key release in the grid, including navigation keys. It recomputes the row of
    ''' the current cell and then saves the whole grid; SelectedRow, the row FormFs writes to, is kept.
    ''' </summary>
    Private Sub DataGridViewPos_KeyUp(sender As Object, e As KeyEventArgs) Handles DataGridViewPos.KeyUp

        If DataGridViewPos.CurrentCellAddress.Y < 0 Then Exit Sub
        Dim Red As Integer = SelectedRow
        SelectedRow = DataGridViewPos.CurrentCellAddress.Y
        Try
            SubCalc()
        Catch ex As InvalidCastException
            Exit Sub
        Finally
            SelectedRow = Red
        End Try
        ' SubCalc must run first so the saved code holds the recomputed nett and Ared values.
        SubWriteGridCode(DataGridViewPos)
        TextBoxCode.Text = MyGridCode
        FormPosFsCode = MyGridCode
        Dim T As Integer
        Dim RRR As Integer
        T = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        RRR = MDIParent1.PodaciAll.PodaciE3.SelRow
        ' This stored code is what SubLoadA restores the next time the same structure is opened.
        MDIParent1.PodaciAll.PodaciE3.Rezerva4StringMatrix(T, RRR) = FormPosFsCode
        ' Refreshes the property grid so it shows the updated stored code.
        FormStructureProperties.PropertyGrid1.Refresh()

    End Sub

    ''' <summary>
    ''' Recomputes only the row in SelectedRow. Empty cells read as 0, but text that cannot be
    ''' parsed as a number throws.
    ''' </summary>
    Public Sub SubCalc()
        Dim A_osuncano As Decimal
        Dim A_nett As Decimal
        ' The local Ffr hides the field Ffr. The field is not changed here.
        Dim Ffr As Decimal
        Dim Fs As Decimal
        Dim Fc As Decimal
        Dim Fw As Decimal
        Dim Ared As Decimal
        Dim gfaktor As Decimal

        A_osuncano = DataGridViewPos.Item("ColumnAosuncano", SelectedRow).Value
        Ffr = DataGridViewPos.Item("ColumnFrameFactor", SelectedRow).Value
        A_nett = A_osuncano * (1 - Ffr)
        DataGridViewPos.Item("ColumnAnett", SelectedRow).Value = A_nett
        Fs = DataGridViewPos.Item("ColumnFs", SelectedRow).Value
        Fc = DataGridViewPos.Item("ColumnFc", SelectedRow).Value
        Fw = DataGridViewPos.Item("ColumnFw", SelectedRow).Value
        If Fc = 0 Then Fc = 1
        If Fw = 0 Then Fw = 1
        gfaktor = DataGridViewPos.Item("ColumnG", SelectedRow).Value
        ' A g of 0 would zero Ared, so it is taken as 1.
        If gfaktor = 0 Then gfaktor = 1
        ' Example: A_nett 5.6, Fs 0.8, Fc 1, Fw 1, g 0.6 gives 5.6 × 0.8 × 0.6 = 2.688, shown as
        ' "2.688".
        Ared = A_nett * Fs * Fc * Fw * gfaktor
        DataGridViewPos.Item("ColumnAred", SelectedRow).Value = Format(Ared, "0.000")

    End Sub


End Class

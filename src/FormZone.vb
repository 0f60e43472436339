''' <summary>
''' Edits a fixed grid of zones, copies the selected row into MDIParent1.PodaciNew.PodaciZone for
''' display in a property grid, and totals the heat flow of the FormPos positions that border the
''' zone. On load the grid is rebuilt from a code string kept in Rezerva1StringMatrix(17, 1).
''' Entering a cell or pressing Enter writes the grid back into that string and then refreshes the
''' shared structure. OnLoadBoolean blocks these handlers while the grid is being filled. Picking a
''' line in the list of bordering positions selects that position on FormPos.
''' </summary>
Public Class FormZone

    'Variables
    Public OnLoadBoolean As Boolean = True
    ''' <summary>
    ''' Num is 1-based, so every grid access uses row Num - 1, and SubReadFromGridZone does nothing
    ''' when Num &lt;= 0.
    ''' </summary>
    Public Num As Integer = 1 'Number of data grid selected row

    Public ZonaID As String
    Public ZonaOpis As String
    Public ZonaTi As Decimal
    Public ZonaPovrsina As Decimal
    Public ZoneCode As String
    Public ZonaSumaQt As Decimal
    ''' <summary>
    ''' Filled by grid row index (Num - 1), so the 100 rows use indices 0-99.
    ''' </summary>
    Public ZonaColor(100) As Color '0-nema zona, Color() ; niz boja na skali 0-100%

    Private Sub FormZone_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MdiParent = MDIParent1 ' setting the MDI Parent form as the parent
        ' Filling the grid raises CellEnter; keeping this True until the end of load stops those
        ' events from reading and writing half-filled rows.
        OnLoadBoolean = True

        Left = 0
        Top = 0
        Height = MDIParent1.Height - 120

        DataGridViewZone.RowCount = 100

        PropertyGridZone.Visible = False

        PropertyGridZone.SelectedObject = MDIParent1.PodaciNew.PodaciZone

        ' The stored string is rewritten to the current DecSeparator before it is parsed. Every
        ' comma or period in it is replaced, so with "," a stored "2.5" becomes "2,5".
        ZoneCode = MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(17, 1)
        If DecSeparator = "." Then ZoneCode = Replace(ZoneCode, ",", DecSeparator)
        If DecSeparator = "," Then ZoneCode = Replace(ZoneCode, ".", DecSeparator)

        ' Saving the normalized string back keeps the stored copy equal to what the grid was read
        ' from.
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(17, 1) = ZoneCode

        TextBoxZoneCode.Text = ZoneCode

        SubReadGridCode(1, ZoneCode, DataGridViewZone, True, 0)

        OnLoadBoolean = False

    End Sub

    Private Sub DataGridViewZone_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewZone.CellContentClick

    End Sub

    Private Sub DataGridViewZone_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewZone.CellEnter

        If OnLoadBoolean = False Then

            PropertyGridZone.Visible = True 'Prikazuju se podaci o zoni

            ' The order matters: the code string is saved first, then the row is copied into
            ' PodaciZone, then the bordering positions are summed for the row's ZonaID.
            Num = 1 + e.RowIndex 'Broj selektiranog reda u data grid

            LabelRow.Text = Num

            'Pisanje šifre zone u string radi ispisa
            SubWriteZoneCode()

            'Citanje iz data grid view u strukturu PodaciZone
            SubReadFromGridZone()

            ZonaID = DataGridViewZone.Item("ColumnZonaID", Num - 1).Value

            'Pronalazi pozicije u zoni
            SubFindZonesPos(ZonaID)

            ' The cell value must convert to an Integer ARGB value for Color.FromArgb.
            ZonaColor(Num - 1) = Color.FromArgb(DataGridViewZone.Item("ColumnZonaColor", Num - 1).Value)

            PropertyGridZone.Refresh()

        End If

    End Sub

    Public Sub SubReadFromGridZone()
        ' A value that fails to convert, such as non-numeric text in a Decimal column, jumps to
        ' myerror. Fields assigned before the failure stay updated.
        On Error GoTo myerror
        Dim ret As String
        Dim myobject As Object
        Dim myrow As Integer
        Dim myvar As String = ""

        If Num <= 0 Then Exit Sub

        myobject = DataGridViewZone
        ret = ""
        myrow = Num - 1

        ' Each value goes both into the form field and into the shared PodaciZone that
        ' PropertyGridZone shows.
        ZonaID = DataGridViewZone.Item("ColumnZonaID", Num - 1).Value
        MDIParent1.PodaciNew.PodaciZone.ZonaID = ZonaID

        ZonaOpis = DataGridViewZone.Item("ColumnZonaOpis", Num - 1).Value
        MDIParent1.PodaciNew.PodaciZone.ZonaOpis = ZonaOpis

        ZonaTi = DataGridViewZone.Item("ColumnZonaTi", Num - 1).Value
        MDIParent1.PodaciNew.PodaciZone.ZonaTi = ZonaTi

        ZonaPovrsina = DataGridViewZone.Item("ColumnZonaPovrsina", Num - 1).Value
        MDIParent1.PodaciNew.PodaciZone.ZonaPovrsina = ZonaPovrsina

        ZonaColor(Num - 1) = Color.FromArgb(DataGridViewZone.Item("ColumnZonaColor", Num - 1).Value)
        MDIParent1.PodaciNew.PodaciZone.ZonaColor = ZonaColor(Num - 1)

        PropertyGridZone.Refresh()

        Exit Sub
myerror:
        MsgBox("ErrorSubReadFromGridZone   " & Err.Number)

    End Sub

    Public Sub SubFindZonesPos(ByVal ZoneID As String)
        ' A failing statement is skipped and the next one runs, so one bad cell does not stop the
        ' scan of the remaining rows.
        On Error Resume Next


        Dim Zone1, Zone2, ZonixID, DeltaT, FindStringSides As String
        Dim ZoneQt, ZoneFi, ZoneArF, ZoneArFff, ZoneDide, ZoneU, ZoneUk, ZoneT1 As Decimal '** 07/01/2015 ** DECIMAL
        Dim ZoneT2, ZoneAr1, ZoneAr2, ZoneT12, ZoneT21, ZoneResult, Znak As Decimal '** 07/01/2015 ** DECIMAL

        ListBox1.Items.Clear()

        ZonaSumaQt = 0

        Dim i As Integer
        ' Scans rows 0-99 of the FormPos grid. A position whose two sides both name this zone is
        ' counted twice.
        For i = 0 To 99
            Znak = 1
            Zone1 = FormPos.DataGridViewPos.Item("ColumnPosSide1", i).Value
            If (Zone1 <> Nothing) And Zone1 = ZoneID Then

                ZonixID = FormPos.DataGridViewPos.Item("ColumnPosID", i).Value
                ' Val only accepts "." as the decimal mark, so "12,5" becomes "12.5" and reads as
                ' 12.5.
                ZoneQt = Val(Replace(FormPos.DataGridViewPos.Item("ColumnPosQt", i).Value, ",", "."))
                ZoneT1 = Val(Replace(FormPos.DataGridViewPos.Item("ColumnPosTside1", i).Value, ",", "."))
                ZoneT2 = Val(Replace(FormPos.DataGridViewPos.Item("ColumnPosTside2", i).Value, ",", "."))
                ' On side 1 the zone is at T1, so T1 > T2 is a loss added as +Qt. Otherwise Qt is
                ' subtracted as a gain, including equal temperatures. For example, Qt=100, T1=20,
                ' T2=5 adds +100.
                If ZoneT1 > ZoneT2 Then
                    DeltaT = "losses"
                    Znak = 1
                Else
                    DeltaT = "gains"
                    Znak = -1
                End If

                ZonaSumaQt = ZonaSumaQt + Znak * ZoneQt
                ' The "/" right after the ID is what ListBox1_SelectedIndexChanged splits on to
                ' recover the position ID.
                ListBox1.Items.Add(ZonixID & "/ Qt=" & CStr(ZoneQt) & " [W] " & DeltaT)

            End If

            Zone2 = FormPos.DataGridViewPos.Item("ColumnPosSide2", i).Value
            If (Zone2 <> Nothing) And Zone2 = ZoneID Then
                ZonixID = FormPos.DataGridViewPos.Item("ColumnPosID", i).Value
                ZoneQt = Val(Replace(FormPos.DataGridViewPos.Item("ColumnPosQt", i).Value, ",", "."))
                ZoneT1 = Val(Replace(FormPos.DataGridViewPos.Item("ColumnPosTside1", i).Value, ",", "."))
                ZoneT2 = Val(Replace(FormPos.DataGridViewPos.Item("ColumnPosTside2", i).Value, ",", "."))
                ' Mirrors side 1: here the zone is at T2, so it loses heat when T2 > T1.
                If ZoneT1 < ZoneT2 Then
                    DeltaT = "losses"
                    Znak = 1
                Else
                    DeltaT = "gains"
                    Znak = -1
                End If
                ZonaSumaQt = ZonaSumaQt + Znak * ZoneQt
                ListBox1.Items.Add(ZonixID & "/ Qt=" & CStr(ZoneQt) & " [W] " & DeltaT)

            End If
        Next i
        ListBox1.Refresh()

        ' A total of exactly zero is labelled as gains.
        If ZonaSumaQt > 0 Then
            DeltaT = "losses"
        Else
            DeltaT = "gains"
        End If

        LabelQt.Text = "zoneID=" & ZoneID & " , suma Qt = " & ZonaSumaQt & " [W]    -  " & DeltaT

    End Sub

    Public Sub SubWriteZoneCode()
        ' SubWriteGridCode fills the shared MyGridCode from the grid, and the result is copied to
        ' the textbox, the field and the same matrix cell read at load.
        SubWriteGridCode(DataGridViewZone)
        TextBoxZoneCode.Text = MyGridCode
        ZoneCode = MyGridCode
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(17, 1) = ZoneCode
    End Sub

    Private Sub DataGridViewZone_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridViewZone.KeyUp
        ' Only Enter commits, and only after load has finished.
        If (e.KeyCode = Keys.Enter) Then
            If OnLoadBoolean = False Then
                'Upisuje ZoneCode iz data grid
                SubWriteZoneCode()
                'Upisuje podatke iz data grid u strukturu
                SubReadFromGridZone()
            End If
        End If
    End Sub

    Private Sub PropertyGridZone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PropertyGridZone.Click

    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Dim ItemString As String
        Dim ChangeString As String = ""
        If ListBox1.SelectedIndex < 0 Then Exit Sub
        ' The selected item's text is cut at the first "/", so "W1/ Qt=..." gives "W1". With no
        ' "/" ChangeString stays empty.
        ItemString = sender.text
        Dim Ang1 As Integer = 1
        Dim Ang2 As Integer = Len(ItemString)
        Dim i As Integer
        For i = Ang1 To Ang2
            If Mid(ItemString, i, 1) = "/" Then
                ChangeString = Mid(ItemString, 1, i - 1)
                Exit For
            End If
        Next i

        SubFindPos(ChangeString)

    End Sub

    Public Sub SubFindPos(ByVal PosID As String)

        ' Clears the FormPos selection, then selects only the first row whose ID matches. It also
        ' sets FormPos.Num and reads that row into FormPos's own structure, just as CellEnter does
        ' here. If nothing matches, the selection simply stays cleared.
        FormPos.DataGridViewPos.ClearSelection()
        Dim i As Integer
        For i = 0 To 99
            If FormPos.DataGridViewPos.Item("ColumnPosID", i).Value = PosID Then
                FormPos.DataGridViewPos.Rows(i).Selected = True
                FormPos.Num = (i + 1)
                FormPos.LabelRow.Text = i + 1

                FormPos.SubReadFromGridPos()
                FormPos.PropertyGridPos.Visible = True    'Prikazuju se podaci o pos
                FormPos.PropertyGridPos.Refresh()
                Exit For
            End If
        Next i

    End Sub

    Private Sub LabelQt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelQt.Click

    End Sub

End Class

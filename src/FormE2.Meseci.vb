' Turns clicks on the monthly chart's bar buttons and month buttons into cell selections in
' FormE5.DataGridDD. Every bar-button handler passes only the clicked button's name to SubBtClick.
' SubBtClick reads the month from the name's numeric suffix and uses it as the column. It reads
' the quantity from the name's prefix and takes the matching row index from a FormE5 field. Month
' buttons select a whole column instead. Both paths show the grid's tab and call
' SubClearSelectedDD before selecting anything, in that order.
Option Explicit On

Partial Public Class FormE2
    Inherits System.Windows.Forms.Form


#Region "dohvat podataka iz D-excela"
    ''' <summary>
    ''' Despite its signature, sender here is the button's name as a string, not the control,
    ''' because every handler calls this with sender.name. The name decides both grid coordinates.
    ''' An unrecognised name matches no Case, leaves both integers at 0, and so selects the cell at
    ''' column 0, row 0.
    ''' </summary>
    Public Sub SubBtClick(ByVal sender As System.Object, ByVal e As System.EventArgs) '4 klikne na bilo koji cbttn


        ' The grid's tab is shown first: its first showing (Mono) selects its first cell alone,
        ' which would undo the selection made below.
        FormE5.TabControl1.SelectedTab = FormE5.TabPageHD
        ' The clear comes after the tab switch and before the selection at the end, the same order
        ' BtMesec_Click uses.
        Call SubClearSelectedDD()


        ' These are only name prefixes. Each Case below appends a month number from 1 to 12 to one
        ' of them to rebuild a full button name.
        Dim TagTv, TagLj, TagSol, TagEl, TagH As String
        ' brmj becomes the column index (month n is column n) and rbrBr becomes the row index.
        ' Both start at 0 until a Case assigns them.
        Dim brmj, rbrBr As Integer

        TagTv = "BtQtv"
        TagSol = "BtQsol"
        TagLj = "BtQlj"
        TagEl = "BtQel"
        TagH = "BtQh"

        ' Matching is an exact string comparison on the whole name, so "BtQtv1" does not catch
        ' "BtQtv10". For example, "BtQsol10" matches TagSol & "10", giving brmj = 10 and rbrBr =
        ' FormE5.DDredDobiciSolarni.
        Select Case sender
            Case TagTv & "1"
                brmj = 1
                rbrBr = FormE5.DDredGubiciUkupni
            Case TagTv & "2"
                brmj = 2
                rbrBr = FormE5.DDredGubiciUkupni
            Case TagTv & "3"
                brmj = 3
                rbrBr = FormE5.DDredGubiciUkupni
            Case TagTv & "4"
                brmj = 4
                rbrBr = FormE5.DDredGubiciUkupni
            Case TagTv & "5"
                brmj = 5
                rbrBr = FormE5.DDredGubiciUkupni
            Case TagTv & "6"
                brmj = 6
                rbrBr = FormE5.DDredGubiciUkupni
            Case TagTv & "7"
                brmj = 7
                rbrBr = FormE5.DDredGubiciUkupni
            Case TagTv & "8"
                brmj = 8
                rbrBr = FormE5.DDredGubiciUkupni
            Case TagTv & "9"
                brmj = 9
                rbrBr = FormE5.DDredGubiciUkupni
            Case TagTv & "10"
                brmj = 10
                rbrBr = FormE5.DDredGubiciUkupni
            Case TagTv & "11"
                brmj = 11
                rbrBr = FormE5.DDredGubiciUkupni
            Case TagTv & "12"
                brmj = 12
                rbrBr = FormE5.DDredGubiciUkupni


            ' Solar-gain bars share one row, FormE5.DDredDobiciSolarni. Only the column changes
            ' with the month.
            Case TagSol & "1"
                brmj = 1
                rbrBr = FormE5.DDredDobiciSolarni
            Case TagSol & "2"
                brmj = 2
                rbrBr = FormE5.DDredDobiciSolarni
            Case TagSol & "3"
                brmj = 3
                rbrBr = FormE5.DDredDobiciSolarni
            Case TagSol & "4"
                brmj = 4
                rbrBr = FormE5.DDredDobiciSolarni
            Case TagSol & "5"
                brmj = 5
                rbrBr = FormE5.DDredDobiciSolarni
            Case TagSol & "6"
                brmj = 6
                rbrBr = FormE5.DDredDobiciSolarni
            Case TagSol & "7"
                brmj = 7
                rbrBr = FormE5.DDredDobiciSolarni
            Case TagSol & "8"
                brmj = 8
                rbrBr = FormE5.DDredDobiciSolarni
            Case TagSol & "9"
                brmj = 9
                rbrBr = FormE5.DDredDobiciSolarni
            Case TagSol & "10"
                brmj = 10
                rbrBr = FormE5.DDredDobiciSolarni
            Case TagSol & "11"
                brmj = 11
                rbrBr = FormE5.DDredDobiciSolarni
            Case TagSol & "12"
                brmj = 12
                rbrBr = FormE5.DDredDobiciSolarni


            ' Bars with the BtQlj prefix all map to the row held in FormE5.DDredDobiciOdLjudi.
            Case TagLj & "1"
                brmj = 1
                rbrBr = FormE5.DDredDobiciOdLjudi
            Case TagLj & "2"
                brmj = 2
                rbrBr = FormE5.DDredDobiciOdLjudi
            Case TagLj & "3"
                brmj = 3
                rbrBr = FormE5.DDredDobiciOdLjudi
            Case TagLj & "4"
                brmj = 4
                rbrBr = FormE5.DDredDobiciOdLjudi
            Case TagLj & "5"
                brmj = 5
                rbrBr = FormE5.DDredDobiciOdLjudi
            Case TagLj & "6"
                brmj = 6
                rbrBr = FormE5.DDredDobiciOdLjudi
            Case TagLj & "7"
                brmj = 7
                rbrBr = FormE5.DDredDobiciOdLjudi
            Case TagLj & "8"
                brmj = 8
                rbrBr = FormE5.DDredDobiciOdLjudi
            Case TagLj & "9"
                brmj = 9
                rbrBr = FormE5.DDredDobiciOdLjudi
            Case TagLj & "10"
                brmj = 10
                rbrBr = FormE5.DDredDobiciOdLjudi
            Case TagLj & "11"
                brmj = 11
                rbrBr = FormE5.DDredDobiciOdLjudi
            Case TagLj & "12"
                brmj = 12
                rbrBr = FormE5.DDredDobiciOdLjudi

            ' Bars with the BtQel prefix all map to the row held in
            ' FormE5.DDredDobiciOdElektricnih.
            Case TagEl & "1"
                brmj = 1
                rbrBr = FormE5.DDredDobiciOdElektricnih
            Case TagEl & "2"
                brmj = 2
                rbrBr = FormE5.DDredDobiciOdElektricnih
            Case TagEl & "3"
                brmj = 3
                rbrBr = FormE5.DDredDobiciOdElektricnih
            Case TagEl & "4"
                brmj = 4
                rbrBr = FormE5.DDredDobiciOdElektricnih
            Case TagEl & "5"
                brmj = 5
                rbrBr = FormE5.DDredDobiciOdElektricnih
            Case TagEl & "6"
                brmj = 6
                rbrBr = FormE5.DDredDobiciOdElektricnih
            Case TagEl & "7"
                brmj = 7
                rbrBr = FormE5.DDredDobiciOdElektricnih
            Case TagEl & "8"
                brmj = 8
                rbrBr = FormE5.DDredDobiciOdElektricnih
            Case TagEl & "9"
                brmj = 9
                rbrBr = FormE5.DDredDobiciOdElektricnih
            Case TagEl & "10"
                brmj = 10
                rbrBr = FormE5.DDredDobiciOdElektricnih
            Case TagEl & "11"
                brmj = 11
                rbrBr = FormE5.DDredDobiciOdElektricnih
            Case TagEl & "12"
                brmj = 12
                rbrBr = FormE5.DDredDobiciOdElektricnih

            ' Bars with the BtQh prefix all map to the row held in FormE5.DDredPotrebnaEnergija.
            Case TagH & "1"
                brmj = 1
                rbrBr = FormE5.DDredPotrebnaEnergija
            Case TagH & "2"
                brmj = 2
                rbrBr = FormE5.DDredPotrebnaEnergija
            Case TagH & "3"
                brmj = 3
                rbrBr = FormE5.DDredPotrebnaEnergija
            Case TagH & "4"
                brmj = 4
                rbrBr = FormE5.DDredPotrebnaEnergija
            Case TagH & "5"
                brmj = 5
                rbrBr = FormE5.DDredPotrebnaEnergija
            Case TagH & "6"
                brmj = 6
                rbrBr = FormE5.DDredPotrebnaEnergija
            Case TagH & "7"
                brmj = 7
                rbrBr = FormE5.DDredPotrebnaEnergija
            Case TagH & "8"
                brmj = 8
                rbrBr = FormE5.DDredPotrebnaEnergija
            Case TagH & "9"
                brmj = 9
                rbrBr = FormE5.DDredPotrebnaEnergija
            Case TagH & "10"
                brmj = 10
                rbrBr = FormE5.DDredPotrebnaEnergija
            Case TagH & "11"
                brmj = 11
                rbrBr = FormE5.DDredPotrebnaEnergija
            Case TagH & "12"
                brmj = 12
                rbrBr = FormE5.DDredPotrebnaEnergija

        End Select

        ' The DataGridView indexer takes the column first and the row second. Swapping the two
        ' would select the month as a row.
        FormE5.DataGridDD(brmj, rbrBr).Selected = True
    End Sub


#Region "prikazati u text-boxu prepoznaje broj odabranog buttona clicom na koji se odabire celija u D-excel"

    Private Sub BtQlj1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtQlj1.Click
        ' Only the name is forwarded, and it is read late-bound from the Object sender. Renaming a
        ' button in the designer therefore breaks the match in SubBtClick without any compile
        ' error.
        Call SubBtClick(sender.name, e)
    End Sub

    Private Sub BtQlj2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtQlj2.Click
        Call SubBtClick(sender.name, e)
    End Sub

    Private Sub BtQlj3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtQlj3.Click
        Call SubBtClick(sender.name, e)
    End Sub

    Private Sub BtQlj4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtQlj4.Click
        Call SubBtClick(sender.name, e)
    End Sub

    Private Sub BtQlj5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtQlj5.Click
        Call SubBtClick(sender.name, e)
    End Sub

    Private Sub BtQlj6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtQlj6.Click
        Call SubBtClick(sender.name, e)
    End Sub

    Private Sub BtQlj7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtQlj7.Click
        Call SubBtClick(sender.name, e)
    End Sub

    Private Sub BtQlj8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtQlj8.Click
        Call SubBtClick(sender.name, e)
    End Sub


    ' The other bar buttons of the monthly chart go the same way as BtQsol1 and BtQlj1.
    Private Sub BtQtv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        BtQtv1.Click, BtQtv2.Click, BtQtv3.Click, BtQtv4.Click, BtQtv5.Click, BtQtv6.Click,
        BtQtv7.Click, BtQtv8.Click, BtQtv9.Click, BtQtv10.Click, BtQtv11.Click, BtQtv12.Click
        ' One handler serves all twelve BtQtv buttons. The clicked button's name is the only thing
        ' that tells them apart downstream.
        Call SubBtClick(sender.name, e)
    End Sub

    Private Sub BtQel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        BtQel1.Click, BtQel2.Click, BtQel3.Click, BtQel4.Click, BtQel5.Click, BtQel6.Click,
        BtQel7.Click, BtQel8.Click, BtQel9.Click, BtQel10.Click, BtQel11.Click, BtQel12.Click
        ' All twelve BtQel buttons are handled here. SubBtClick maps them to the
        ' FormE5.DDredDobiciOdElektricnih row and a column equal to their suffix.
        Call SubBtClick(sender.name, e)
    End Sub

    Private Sub BtQh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        BtQh1.Click, BtQh2.Click, BtQh3.Click, BtQh4.Click, BtQh5.Click, BtQh6.Click,
        BtQh7.Click, BtQh8.Click, BtQh9.Click, BtQh10.Click, BtQh11.Click, BtQh12.Click
        ' All twelve BtQh buttons are handled here. SubBtClick maps them to the
        ' FormE5.DDredPotrebnaEnergija row.
        Call SubBtClick(sender.name, e)
    End Sub

    Private Sub BtQlj9to12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        BtQlj9.Click, BtQlj10.Click, BtQlj11.Click, BtQlj12.Click
        ' Months 9 to 12 of the BtQlj series share this handler, while months 1 to 8 each have
        ' their own. All of them forward the name in the same way.
        Call SubBtClick(sender.name, e)
    End Sub

    ''' <summary>
    ''' A month button (BtMesec1 to BtMesec12, text I to XII) selects that month's column of
    ''' FormE5.DataGridDD, month n being column n, and shows the grid's tab.
    ''' </summary>
    Private Sub BtMesec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        BtMesec1.Click, BtMesec2.Click, BtMesec3.Click, BtMesec4.Click, BtMesec5.Click, BtMesec6.Click,
        BtMesec7.Click, BtMesec8.Click, BtMesec9.Click, BtMesec10.Click, BtMesec11.Click, BtMesec12.Click
        ' The month is the text after the seven-character prefix. For "BtMesec10", Mid starts at
        ' position 8 and returns "10", so mesec = 10. A name without a numeric suffix would make
        ' CInt fail.
        Dim mesec As Integer = CInt(Mid(sender.name, Len("BtMesec") + 1))
        FormE5.TabControl1.SelectedTab = FormE5.TabPageHD
        Call SubClearSelectedDD()
        ' Every row from 0 to RowCount - 1 is selected one cell at a time in column mesec. If the
        ' grid has no rows, the loop does nothing and only the tab switch and clear take effect.
        For r As Integer = 0 To FormE5.DataGridDD.RowCount - 1
            FormE5.DataGridDD(mesec, r).Selected = True
        Next
    End Sub

#End Region
#End Region

End Class

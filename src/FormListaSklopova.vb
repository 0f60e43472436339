' Lets the user pick an assembly ID from a grid and writes it into the selected row of the
' line-connection data shown in FormLV. The caller sets SklopNum to choose which of the two
' assembly slots receives the ID. A click on a grid row stores its ID and reveals OK. OK copies
' the ID into the data, FormLV's grid and its generated code, then closes the form.
Option Explicit On
Imports System.Drawing.Drawing2D.LinearGradientBrush
Imports System.Net.Mail
Imports System.Math
Imports system.io

Public Class FormListaSklopova
    ''' <summary>
    ''' Only 1 and 2 select a slot in SubTransferToLVsklop. It must be set before OK is pressed.
    ''' </summary>
    Public SklopNum As Integer
    Public SelectedSklopID As String
    Private Sub FormListaSklopova_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIParent1
        ' The grid is given a fixed 200 rows.
        DataGridViewSklopovi.RowCount = 200
        SubJezik()
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        SubTransferToLVsklop(SklopNum)
        Me.Close()
    End Sub

    Private Sub DataGridViewSklopovi_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewSklopovi.CellContentClick

    End Sub

    Private Sub DataGridViewSklopovi_CellMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridViewSklopovi.CellMouseClick
        Dim S As Boolean = False
        ' A click on the column header row gives RowIndex -1. It hides OK, so no ID from an
        ' earlier click can be sent.
        If e.RowIndex < 0 Then
            ButtonOK.Visible = S
        Else
            'Selected row ID
            SelectedSklopID = DataGridViewSklopovi.Item("ColumnSklopID", e.RowIndex).Value
            LabelSelectedSklopID.Text = SelectedSklopID
            S = True
            ButtonOK.Visible = S
        End If
    End Sub

    Public Sub SubTransferToLVsklop(ByVal i As Integer)
        Dim Kol As String = ""
        Dim ColName As String = ""

        Select Case i
            Case Is = 1
                Kol = "ColumnIDsklop1"
                ColName = "ColIDsklop1"
                ' The data array is indexed by SelRow while FormLV's grid below uses SelRow - 1.
                ' For example, SelRow 3 writes IDSklop1(3) and grid row 2.
                MDIParent1.PodaciNew.PodaciLinijskeVeze.IDSklop1(FormLV.SelRow) = SelectedSklopID
            Case Is = 2
                Kol = "ColumnIDsklop2"
                ColName = "ColIDsklop2"
                MDIParent1.PodaciNew.PodaciLinijskeVeze.IDSklop2(FormLV.SelRow) = SelectedSklopID
        End Select
        ' The property grid is refreshed so it shows the new ID. Then the grid cell is updated and
        ' FormLV's code text is rebuilt from the updated data.
        FormLV.PropertyGridLV.Refresh()
        FormLV.DataGridView1(Kol, FormLV.SelRow - 1).Value = SelectedSklopID
        FormLV.SubWriteCodeLV()
    End Sub

    Private Sub LabelSelectedSklopID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelSelectedSklopID.Click

    End Sub
    Sub SubJezik()
        ' Case 0 and any value not listed keep the designer caption. Case 6 leaves the title bar
        ' empty.
        Select Case FormIntro.Jezik
            Case 0
            Case 1 'Serbian
                Me.Text = "Lista sklopova"
            Case 2 'Cirilic
                Me.Text = "Листа склопова"
            Case 3 ' english
                Me.Text = "Assembly list"
            Case 4
                Me.Text = "Lista na sklopovi"
            Case 5
                Me.Text = "Листа на склопови"
            Case 6 'si
                Me.Text = ""
        End Select
    End Sub
End Class

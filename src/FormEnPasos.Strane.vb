' Handles two check boxes, a summing routine and eight page buttons on this form. Each check box
' handler stores its new state in a form-level flag, recalculates one row through SubAutoValPoM2,
' then records the state in column 5 of Rezerva1BooleanMatrix, which is shared through
' MDIParent1.PodaciAll.PodaciE3. SubGodisnjaPotrebnaToplotnaEnergija totals four Val1 values into
' a text box. Each page button selects its own TabControl1 page, updates the status bar for that
' index, then turns itself red and the other seven black.
Partial Public Class FormEnPasos
    Inherits System.Windows.Forms.Form

    Private Sub CheckBoxGodisnjiToplotniGubiciSistemaSTV_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxGodisnjiToplotniGubiciSistemaSTV.CheckedChanged
        ' sender is typed Object, so .Checked is a late-bound call resolved at run time; a sender
        ' without a Checked member fails at that point, not at compile time.
        Dim Rezerva1Decimal As Boolean = sender.Checked
        AutoGodisnjiToplotniGubiciSistemaSTVBoolean = Rezerva1Decimal
        Dim Linija As Integer = 4
        ' The flag is assigned before SubAutoValPoM2 runs, so any read of it during the
        ' recalculation of row 4 sees the new state. Linija is also the second matrix index below,
        ' so row 4 is stored at (5, 4) and the next handler's row 5 at (5, 5).
        Call SubAutoValPoM2(Linija)
        MDIParent1.PodaciAll.PodaciE3.Rezerva1BooleanMatrix(5, Linija) = Rezerva1Decimal
    End Sub

    Private Sub CheckBoxGodisnjaPotrebnaToplotnaEnergija_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxGodisnjaPotrebnaToplotnaEnergija.CheckedChanged
        AutoGodisnjaPotrebnaToplotnaEnergijaBoolean = sender.Checked
        Dim Linija As Integer = 5
        Call SubAutoValPoM2(Linija)
        MDIParent1.PodaciAll.PodaciE3.Rezerva1BooleanMatrix(5, Linija) = sender.checked
    End Sub
    ''' <summary>
    ''' Adds the four values as Decimal. The assignment to Text converts the total using the current
    ''' culture, e.g. 1200.5 + 300 + 50 + 20 shows as 1570.5, or as 1570,5 under a comma-decimal
    ''' culture.
    ''' </summary>
    Public Sub SubGodisnjaPotrebnaToplotnaEnergija()
        Dim Sum1 As Decimal
        Sum1 = Val1GodisnjaPotrebnaToplotaZaGrejanje + Val1GodisnjaPotrebnaToplotaZaSTV
        Sum1 = Sum1 + Val1GodisnjiToplotniGubiciSistemaZaGrejanje + Val1GodisnjiToplotniGubiciSistemaSTV
        TextBoxVal1GodisnjaPotrebnaToplotnaEnergija.Text = Sum1
    End Sub


#Region "Period balans"
    ''' <summary>
    ''' Throughout this region ButtonStr_n selects tab index n - 1, e.g. ButtonStr_2 gives 1,
    ''' whatever the handler's own name suggests.
    ''' </summary>
    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStr_2.Click
        Dim Broj As Integer
        Broj = 1
        TabControl1.SelectedIndex = Broj
        Call SubPasosStatusBar(Broj)
        Call SubButtonForeColor(sender, e)
    End Sub
    Private Sub ButtonStr1kroz1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStr_1.Click
        Dim Broj As Integer
        Broj = 0
        TabControl1.SelectedIndex = Broj
        Call SubPasosStatusBar(Broj)
        Call SubButtonForeColor(sender, e)
    End Sub

    Private Sub ButtonStr2kroz1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStr_3.Click
        Dim Broj As Integer
        Broj = 2
        TabControl1.SelectedIndex = Broj
        Call SubPasosStatusBar(Broj)
        Call SubButtonForeColor(sender, e)

    End Sub
    Private Sub ButtonStr2kroz2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStr_4.Click
        Dim Broj As Integer
        Broj = 3
        TabControl1.SelectedIndex = Broj
        Call SubPasosStatusBar(Broj)
        Call SubButtonForeColor(sender, e)
    End Sub
    Private Sub ButtonStr3kroz1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStr_5.Click
        Dim Broj As Integer
        Broj = 4
        TabControl1.SelectedIndex = Broj
        Call SubPasosStatusBar(Broj)
        Call SubButtonForeColor(sender, e)
    End Sub
    Private Sub ButtonStr3kroz2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStr_6.Click
        Dim Broj As Integer
        Broj = 5
        TabControl1.SelectedIndex = Broj
        Call SubPasosStatusBar(Broj)
        Call SubButtonForeColor(sender, e)
    End Sub
    Private Sub ButtonStr4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStr_7.Click
        Dim Broj As Integer
        Broj = 6
        TabControl1.SelectedIndex = Broj
        Call SubPasosStatusBar(Broj)
        Call SubButtonForeColor(sender, e)
    End Sub
    Private Sub ButtonStr5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStr_8.Click
        Dim Broj As Integer
        Broj = 7
        TabControl1.SelectedIndex = Broj
        Call SubPasosStatusBar(Broj)
        Call SubButtonForeColor(sender, e)
    End Sub

    ''' <summary>
    ''' Resetting all eight buttons first leaves exactly one page button red after any click.
    ''' </summary>
    Public Sub SubButtonForeColor(ByVal sender As Object, ByVal e As System.EventArgs)
        Call SubButtonsForeColorBlack()
        Dim Button As Button
        ' DirectCast throws InvalidCastException if sender is not a Button. Every caller in this
        ' region passes the clicked button.
        Button = DirectCast(sender, Button)
        Button.ForeColor = Color.Red
    End Sub
    Public Sub SubButtonsForeColorBlack()
        ButtonStr_1.ForeColor = Color.Black
        ButtonStr_2.ForeColor = Color.Black
        ButtonStr_3.ForeColor = Color.Black
        ButtonStr_4.ForeColor = Color.Black
        ButtonStr_5.ForeColor = Color.Black
        ButtonStr_6.ForeColor = Color.Black
        ButtonStr_7.ForeColor = Color.Black
        ButtonStr_8.ForeColor = Color.Black
    End Sub

#End Region

#Region "Prevod"
    Private Sub TextBoxNaslov_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNaslov.TextChanged
    End Sub
    Private Sub TextBoxPredlogMeraZaUnapredjenje_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxPredlogMeraZaUnapredjenje.TextChanged
    End Sub


    Private Sub TextBoxQhNd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxQhNd.TextChanged
    End Sub

    Private Sub RadioButtonCirilica_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCirilica.CheckedChanged

    End Sub
#End Region

End Class

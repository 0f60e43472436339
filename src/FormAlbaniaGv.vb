''' <summary>
''' Albania, View > Albania > Gv: the volumetric heat-loss coefficient of the building,
''' Gv = (Ht + Hv) / V, from what FormE5 computes: the transmission coefficient Ht (with thermal
''' bridges), the ventilation coefficient Hv of the single zone or the sum of the zones (the choice
''' SubCalcDD follows) and the heated volume V. It is written again each time the window comes to
''' the front, so it follows the current project.
''' </summary>
Public Class FormAlbaniaGv

    Public Gv As Decimal = 0

    Private Sub FormAlbaniaGv_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MdiParent = MDIParent1
    End Sub

    Private Sub FormAlbaniaGv_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        MDIParent1.ToolStripStatusLabel1.Text = Me.Text
        SubCalcGv()
    End Sub

    Public Sub SubCalcGv()
        Dim Ht As Decimal = FormE5.KoeficijenatTransmisionogGubitkaUkupni
        Dim Hv As Decimal
        Dim V As Decimal = MDIParent1.PodaciAll.PodaciE3.ZapreminaGrejanogProstora
        Dim s As String

        ' 0 one zone, 1 all zones, as in SubCalcDD.
        If FormE5.ComboBoxNacinProracunaZapremina.SelectedIndex = 1 Then
            Hv = FormE5.SumaKoeficijenataVentilacionihGubitaka
        Else
            Hv = FormE5.KoeficijenatVentilacionogGubitka
        End If

        ' Example: Ht 150 W/K and Hv 50 W/K on 500 m³ give Gv = 0.400 W/m³K. Without a volume Gv
        ' is 0.
        If V > 0 Then
            Gv = (Ht + Hv) / V
        Else
            Gv = 0
        End If

        s = "Ht = " & Format(Ht, "0.000") & " W/K" & vbCr
        s = s & "Hv = " & Format(Hv, "0.000") & " W/K" & vbCr
        s = s & "V = " & Format(V, "0.00") & " m³" & vbCr & vbCr
        s = s & "Gv = (Ht + Hv) / V" & vbCr
        s = s & "Gv = (" & Format(Ht, "0.000") & " + " & Format(Hv, "0.000") & ") / " & Format(V, "0.00") & vbCr
        s = s & "Gv = " & Format(Gv, "0.000") & " W/m³K"
        RichTextBoxGv.Text = s
    End Sub

End Class

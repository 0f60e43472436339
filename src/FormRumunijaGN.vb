Option Strict Off
Option Explicit On

''' <summary>
''' Romania, View > Romania > GN: the global heat-loss coefficient of the building,
''' G = (H_T + H_V) / V [W/m³K], from what the program already computes: the transmission
''' coefficient H_T = Σ A·U·Fx + Htb (FormE5), the ventilation
''' coefficient H_V (single zone or the sum of the zones, as SubCalcDD chooses) and the heated
''' volume V. The project holds no table of the normative GN, so GN is entered here and G is
''' compared with it (G ≤ GN is required).
''' </summary>
Partial Public Class FormRumunijaGN
    Inherits System.Windows.Forms.Form

    Public G As Decimal = 0
    Public GN As Decimal = 0

    Private Sub FormRumunijaGN_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIParent1
        SubSize()
    End Sub

    Private Sub FormRumunijaGN_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        SubCalcG()
    End Sub

    ''' <summary>Below FormRumunijaListaSklopova (450 x 170), right of the navigator.</summary>
    Public Sub SubSize()
        If FormNavigatorNew.Visible = True Then
            Me.Left = FormNavigatorNew.Width
        Else
            Me.Left = 0
        End If
        Me.Top = 170
        Me.Width = 450
        Me.Height = 200
    End Sub

    Public Sub SubCalcG()
        Dim Ht As Decimal = FormE5.KoeficijenatTransmisionogGubitkaUkupni
        Dim Hv As Decimal
        Dim V As Decimal = MDIParent1.PodaciAll.PodaciE3.ZapreminaGrejanogProstora
        Dim A As Decimal = CDec(MDIParent1.PodaciAll.PodaciE3.PovrsinaOmotaca)
        Dim n As Decimal = MDIParent1.PodaciAll.PodaciE3.BrojIzmenaVazduha
        Dim s As String

        ' 0 one zone, 1 all zones, as in SubCalcDD.
        If FormE5.ComboBoxNacinProracunaZapremina.SelectedIndex = 1 Then
            Hv = FormE5.SumaKoeficijenataVentilacionihGubitaka
        Else
            Hv = FormE5.KoeficijenatVentilacionogGubitka
        End If

        ' Example: H_T 150 W/K and H_V 50 W/K on 500 m³ give G = 0.400 W/m³K. Without a volume G
        ' is 0.
        If V > 0 Then
            G = (Ht + Hv) / V
        Else
            G = 0
        End If

        s = "A = " & Format(A, "0.00") & " m²" & vbCr
        s = s & "V = " & Format(V, "0.00") & " m³" & vbCr
        If V > 0 Then s = s & "A / V = " & Format(A / V, "0.000") & " 1/m" & vbCr
        s = s & "n = " & Format(n, "0.00") & " 1/h" & vbCr & vbCr
        s = s & "H_T = Σ A·U·Fx + Htb = " & Format(Ht, "0.000") & " W/K" & vbCr
        s = s & "H_V = " & Format(Hv, "0.000") & " W/K" & vbCr & vbCr
        s = s & "G = (H_T + H_V) / V" & vbCr
        s = s & "G = (" & Format(Ht, "0.000") & " + " & Format(Hv, "0.000") & ") / " & Format(V, "0.00") & vbCr
        s = s & "G = " & Format(G, "0.000") & " W/m³K"
        RichTextBoxG.Text = s

        SubOcena()
    End Sub

    ''' <summary>G ≤ GN satisfies the requirement. Without a GN, or without a G (no volume), nothing is judged.</summary>
    Private Sub SubOcena()
        If GN > 0 And G > 0 Then
            If G <= GN Then
                LabelOcena.Text = "G = " & Format(G, "0.000") & " ≤ GN = " & Format(GN, "0.000") & "  OK"
                LabelOcena.ForeColor = Color.Green
            Else
                LabelOcena.Text = "G = " & Format(G, "0.000") & " > GN = " & Format(GN, "0.000")
                LabelOcena.ForeColor = Color.Red
            End If
        Else
            LabelOcena.Text = ""
        End If
    End Sub

    Private Sub TextBoxGN_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxGN.TextChanged
        SubConvertStringToDecimal(TextBoxGN.Text)
        GN = ReturnDecimal
        SubOcena()
    End Sub

End Class

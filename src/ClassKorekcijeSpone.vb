' Computes the heat-transfer correction ∆Uf for fasteners from four inputs shown in a property
' grid. Input getters read back from FormSpone. Setters update FormSpone and the derived outputs
' on this object (α from position, λ from material, cross-section area from diameter). They then
' recompute ∆Uf, write the inputs to row 0 of FormSpone's grid and its code text box, and refresh
' the grid. α and λ start at zero and change only in their own setters, so ∆Uf stays zero until
' both position and material have been chosen.
Imports System.ComponentModel

Public Class ClassKorekcijeSpone

#Region "Fields"
    Public SponePozicija As Integer
    Public SponeMaterial As Integer
    Public SponeBrojKomadaPoM2 As Decimal
    Public SponeDiametar As Decimal
    Public CodeSpone As String
#End Region

#Region "Enumerations"
    Enum SponePozicijaID As Integer
        horizontal
        vertikal
    End Enum
    Enum SponeMaterialID As Integer
        steel
        inox
        conrete
    End Enum
#End Region

#Region "Properties"

    <DisplayName("1. Type"), Category("01. Input")>
    Property PropSponePozicija() As SponePozicijaID
        Get
            Dim x As SponePozicijaID = FormSpone.SponePozicija
            Return x
        End Get
        Set(ByVal value As SponePozicijaID)
            FormSpone.SponePozicija = value
            ' A horizontal position gives α = 5, and every other value gives 6.
            If value = SponePozicijaID.horizontal Then
                SponeAlfa = 5
            Else
                SponeAlfa = 6
            End If
            SubCalcUf()
            SubWriteCodeSpone()
            FormSpone.PropertyGrid1.Refresh()
        End Set
    End Property

    <DisplayName("2. Material"), Category("01. Input")>
    Property PropSponeMaterial() As SponeMaterialID
        Get
            Dim y As SponeMaterialID = CType(FormSpone.SponeMaterialLambda, SponeMaterialID)
            Return y
        End Get
        Set(ByVal value As SponeMaterialID)
            ' FormSpone.SponeMaterialLambda holds the chosen enum index, not the conductivity. The
            ' conductivity in W/mK lives in this object's SponeMaterialLambda: 58.5 for steel, 12
            ' for inox and 2.3 for conrete.
            FormSpone.SponeMaterialLambda = CType(value, SponeMaterialID)
            Select Case value
                Case 0 : SponeMaterialLambda = 58.5
                Case 1 : SponeMaterialLambda = 12
                Case 2 : SponeMaterialLambda = 2.3

            End Select
            SubCalcUf()
            SubWriteCodeSpone()
            FormSpone.PropertyGrid1.Refresh()
        End Set
    End Property

    <DisplayName("3. number/m²"), Category("01. Input")>
    Property PropSponeBrojKomadaPoM2() As Decimal
        Get
            Dim x As Decimal = FormSpone.SponeBrojKomadaPoM2
            Return x
        End Get
        Set(ByVal value As Decimal)
            ' A negative count is reported and replaced by zero, which makes the total area and
            ' ∆Uf zero.
            If value < 0 Then
                MsgBox("value < 0  !")
                value = 0
            End If
            SponeBrojKomadaPoM2 = value
            FormSpone.SponeBrojKomadaPoM2 = value
            SponeTotalArea = SponeArea * SponeBrojKomadaPoM2

            SubCalcUf()
            SubWriteCodeSpone()
            FormSpone.PropertyGrid1.Refresh()
        End Set
    End Property

    <DisplayName("4. Diameter [mm]"), Category("01. Input")>
    Property PropSponeDiameter() As Decimal
        Get
            Dim x As Decimal = FormSpone.SponeDiameter
            Return x
        End Get
        Set(ByVal value As Decimal)
            ' A diameter below zero or above 200 mm is reported and reset to 5 mm rather than
            ' rejected.
            If value < 0 Then
                MsgBox("Check the value (< 0)")
                value = 5
            End If
            If value > 200 Then
                MsgBox("Check the value (too large)")
                value = 5
            End If
            SponeDiametar = value
            FormSpone.SponeDiameter = value
            ' The area must be recomputed before SubCalcUf, because ∆Uf uses SponeArea.
            SubPovrsinaSpone(value)
            SubCalcUf()
            SubWriteCodeSpone()
            FormSpone.PropertyGrid1.Refresh()
        End Set
    End Property


#End Region

#Region "Outputs"
    Public SponeAlfa As Decimal
    Public SponeMaterialLambda As Decimal

    <DisplayName("1.  α "), Category("02. Output")>
    ReadOnly Property PropSponeAlfa() As Decimal
        Get
            Return SponeAlfa
        End Get
    End Property

    <DisplayName("2. λ [W/mK]"), Category("02. Output")>
    ReadOnly Property PropSponeMaterialLambda() As Decimal
        Get
            Return SponeMaterialLambda
        End Get
    End Property


    Public SponeArea As Decimal
    Sub SubPovrsinaSpone(ByVal D As Decimal)
        ' Circle area with π taken as 3.14, rounded to three decimals by formatting. For example,
        ' D = 10 mm gives 25 × 3.14 = 78.500 mm².
        Dim X As Decimal = ((D / 2) ^ 2) * 3.14
        SponeArea = Format(X, "0.000")
        SponeTotalArea = SponeArea * SponeBrojKomadaPoM2
    End Sub

    <DisplayName("3. Area [mm²/unit]"), Category("02. Output")>
    ReadOnly Property PropSponeArea() As Decimal
        Get
            Dim x As Decimal = Format(SponeArea, "0.000")
            Return x
        End Get
    End Property


    Public SponeTotalArea As Decimal
    <DisplayName("4. Total Area [mm²]"), Category("02. Output")>
    ReadOnly Property PropSponeTotalArea() As Decimal
        Get
            Dim x As Decimal = Format(SponeTotalArea, "0.000")
            Return x
        End Get
    End Property

    Public SponeUf As Decimal
    Sub SubCalcUf()
        Dim x As Decimal
        ' The area in mm² is divided by 1,000,000 to get m². For example, horizontal steel (α 5, λ
        ' 58.5) at 4 per m² and 78.5 mm² each gives 5 × 58.5 × 4 × 78.5 / 1,000,000 = 0.091845,
        ' shown as 0.092.
        x = SponeAlfa * SponeMaterialLambda * SponeBrojKomadaPoM2 * SponeArea / 1000000
        SponeUf = x
    End Sub

    <DisplayName("1. ∆Uf [W/m²K]"), Category("03. Result")>
    ReadOnly Property PropSponeUf() As Decimal
        Get
            Dim x As Decimal = Format(SponeUf, "0.000")
            Return x
        End Get
    End Property

    ''' <summary>
    ''' Writes the four inputs to row 0 of the grid, runs SubWriteGridCodeNew2 on that row, then
    ''' shows MyGridCode in the code text box.
    ''' </summary>
    Sub SubWriteCodeSpone()
        'INPUT 
        FormSpone.DataGridView1.Item(0, 0).Value = FormSpone.SponePozicija
        FormSpone.DataGridView1.Item(1, 0).Value = FormSpone.SponeMaterialLambda
        FormSpone.DataGridView1.Item(2, 0).Value = PropSponeBrojKomadaPoM2
        FormSpone.DataGridView1.Item(3, 0).Value = PropSponeDiameter
        SubWriteGridCodeNew2(FormSpone.DataGridView1, 0, 0)
        FormSpone.TextBoxCode.Text = MyGridCode
    End Sub


#End Region

End Class

''' <summary>
''' Shows a reference table of 80 Romanian locations with three climate values each, next to
''' explanatory text on annual heating demand and degree-days. On load the form becomes a child of
''' MDIParent1 at its top-left corner. It then fills four parallel public arrays from hard-coded
''' values and copies them into DataGridView1. After that it writes the formula explanation into
''' RichTextBox2 as plain text and loads four other rich-text boxes from embedded RTF resources.
''' Mesto(i), Te(i), N12(i) and D12(i) describe one location and land in grid row i-1. ButtonMap
''' opens the shared FormImage window showing a map resource.
''' </summary>
Public Class FormRomania

    ''' <summary>
    ''' Parallel arrays sharing one index; the loader fills slots 1 to 80, so slot 0 and slots 81 to
    ''' 100 keep their defaults (Nothing for Mesto, 0 for the Decimals). Any new location must stay
    ''' within the declared upper bound of 100.
    ''' </summary>
    Public Mesto(0 To 100) As String
    Public Te(0 To 100) As Decimal
    ''' <summary>
    ''' N12 and D12 are the two table values combined by the degree-day formula written out in
    ''' SubGetText2. Within this form Te is only displayed in the grid.
    ''' </summary>
    Public N12(0 To 100) As Decimal
    Public D12(0 To 100) As Decimal

    Private Sub FormRomania_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Setting MdiParent before the form is first displayed makes it open inside MDIParent1's
        ' client area, so Top and Left of 0 mean that area's corner, not the screen's.
        Me.MdiParent = MDIParent1
        Me.Top = 0
        Me.Left = 0

        ' The data loader sets RowCount to 81 itself before filling rows, so the next line keeps
        ' the same value. It must never go below 80 here, because lowering RowCount removes rows
        ' from the end and would discard filled locations.
        SubClimateRomaniaData()
        DataGridView1.RowCount = 81

        ' RichTextBox2 gets plain text built in code, while the boxes below receive RTF markup
        ' through the Rtf property, which parses formatting from the resource strings.
        SubGetText2()
        RichTextBox1.Rtf = My.Resources.Romania_01
        RichTextBox3.Rtf = My.Resources.Romania_02
        RichTextBox4.Rtf = My.Resources.Romania_03
        RichTextBox5.Rtf = My.Resources.Romania_06
        RichTextBox8.Rtf = My.Resources.Romania_08

    End Sub

    ''' <summary>
    ''' Builds the explanation by string concatenation with Chr(13) as the line separator; a doubled
    ''' Chr(13) leaves an empty line after the heading and after the introductory sentence. The
    ''' Unicode subscripts and superscripts are part of the displayed formula text.
    ''' </summary>
    Public Sub SubGetText2()
        Dim Txt2 As String

        Txt2 = "1.2     The annual heating demand "
        Txt2 = Txt2 & Chr(13)
        Txt2 = Txt2 & Chr(13)
        Txt2 = Txt2 & "Q reflects the degree of thermal protection regarding energy consumption and it determined with the following formula:"
        Txt2 = Txt2 & Chr(13)
        Txt2 = Txt2 & Chr(13)
        Txt2 = Txt2 & "Q = (24/1000) * C * N * G * (Qi + Qs)          [kWh/m³ yr]         (4)"
        Txt2 = Txt2 & Chr(13)
        Txt2 = Txt2 & "where:"
        Txt2 = Txt2 & Chr(13)
        Txt2 = Txt2 & "C:   The Correction coeficient    [-]"
        Txt2 = Txt2 & Chr(13)
        Txt2 = Txt2 & "The correction coefficient depends on the reduction of interior temperature during night time, "
        Txt2 = Txt2 & "the variation of exterior temperature in time and endowment of the heating system with devices that adjust the interior temperature."
        Txt2 = Txt2 & "It is determined from the graph from Figure 1 according to the number of degree – days N "
        Txt2 = Txt2 & "specific to the geographical location of the building (See Figure 2)."
        Txt2 = Txt2 & Chr(13)
        Txt2 = Txt2 & "The annual number of degree – days of the city where the building is located calculated "
        Txt2 = Txt2 & "for the average interior temperature during heating period " & Chr(&H1D) & "(θi) and for the daily average exterior "
        Txt2 = Txt2 & "temperature which sets the beginning and ending of heating (θeo = +12ºC)" & Chr(&H1F) & ". [K * days]"
        Txt2 = Txt2 & Chr(13)
        Txt2 = Txt2 & "The annual number of degree – days is calculated as follows:"
        Txt2 = Txt2 & Chr(13)
        ' Worked example with row 13 (N12 3170, D12 190) and θi = 18: 3170 - (20 - 18) * 190 =
        ' 3170 - 380 = 2790. At θi = 20 the correction term is zero and the result equals N12
        ' unchanged.
        Txt2 = Txt2 & "N₁₂,θi = N₁₂²⁰ - (20 - θi) * D₁₂"
        Txt2 = Txt2 & Chr(13)
        Txt2 = Txt2 & "where:"
        Txt2 = Txt2 & Chr(13)
        Txt2 = Txt2 & "N₁₂²⁰ :  The annual number of degree – days for the interior temperature θi = +20ºC and for "
        Txt2 = Txt2 & "the average exterior temperature which sets the beginning and ending of heating θeo = +12ºC."
        Txt2 = Txt2 & "[K * days]. The value is extracted from Table 7.1. of C107/1 (See ref. [3] and Figure 2)."
        Txt2 = Txt2 & Chr(13)
        Txt2 = Txt2 & "θi:  The average interior temperature.   [ºC]"
        Txt2 = Txt2 & Chr(13)
        Txt2 = Txt2 & "D₁₂:  The standard heating period with respect to the exterior temperature which sets the "
        Txt2 = Txt2 & "beginning and ending of heating θeo = +12ºC. [K * days] " & "  The value is taken from Table 7.1. of C107/1 (See ref. [3]) as seen in Figure 2."
        Txt2 = Txt2 & Chr(13)

        ' Assigning Text replaces the whole content of the box at once, so calling this method
        ' again rebuilds the same text rather than appending.
        RichTextBox2.Text = Txt2

    End Sub


    ''' <summary>
    ''' Hard-codes one block per location, each block setting the index i and then the four arrays
    ''' at that index. It then copies slots 1 to i into the grid, shifting each to row i-1.
    ''' </summary>
    Public Sub SubClimateRomaniaData()
        Dim i As Integer

        'Locatie, Te, Nu, Du
        'ADAMCLISI
        i = 1
        ' Every block follows the same pattern; the display name in Mesto is the string shown in
        ' the grid and may be spelled differently from the comment above its block.
        Mesto(i) = "Adamclisi"
        Te(i) = 10.8
        N12(i) = 3120
        D12(i) = 193
        'ALBA-IULIA
        i = 2
        Mesto(i) = "Alba Iluia"
        Te(i) = 8.9
        N12(i) = 3460
        D12(i) = 210
        'ALEXANDRIA
        i = 3
        Mesto(i) = "Alexandria"
        Te(i) = 10.7
        N12(i) = 3150
        D12(i) = 189
        'ARAD
        i = 4
        Mesto(i) = "Arad"
        Te(i) = 10.4
        N12(i) = 3020
        D12(i) = 192
        'BACAU
        i = 5
        Mesto(i) = "Bacau"
        Te(i) = 9
        N12(i) = 3630
        D12(i) = 209
        'BAIA MARE
        i = 6
        Mesto(i) = "Bala Mare"
        Te(i) = 9.5
        N12(i) = 3350
        D12(i) = 201
        'BARLAD
        i = 7
        Mesto(i) = "Barlad"
        Te(i) = 9.6
        N12(i) = 3460
        D12(i) = 200
        'BISTRITA
        i = 8
        Mesto(i) = "Bistrita"
        Te(i) = 7.9
        N12(i) = 3850
        D12(i) = 224
        'BLAJ
        i = 9
        Mesto(i) = "Blaj"
        Te(i) = 8.9
        N12(i) = 3530
        D12(i) = 210
        'BOTOSANI
        i = 10
        Mesto(i) = "Botosani"
        Te(i) = 9
        N12(i) = 3630
        D12(i) = 209
        'BRASOV
        i = 11
        Mesto(i) = "Brasov"
        Te(i) = 7.5
        N12(i) = 4030
        D12(i) = 227
        'BRAILA
        i = 12
        Mesto(i) = "Braila"
        Te(i) = 10.5
        N12(i) = 3170
        D12(i) = 190
        'BUCURESTI
        i = 13
        Mesto(i) = "Bucuresti"
        Te(i) = 10.6
        N12(i) = 3170
        D12(i) = 190
        'BUZAU
        i = 14
        Mesto(i) = "Buzau"
        Te(i) = 10.7
        N12(i) = 3150
        D12(i) = 189
        'CALAFAT
        i = 15
        Mesto(i) = "Calafat"
        Te(i) = 11.4
        N12(i) = 2980
        D12(i) = 181
        'CALARASI
        i = 16
        Mesto(i) = "Calarasi"
        Te(i) = 11.2
        N12(i) = 3010
        D12(i) = 185
        'CAMPINA
        i = 17
        Mesto(i) = "Campina"
        Te(i) = 8.9
        N12(i) = 3530
        D12(i) = 210
        'CAMPULUNG MOLDOVENESC
        i = 18
        Mesto(i) = "Campulung Moldovenesc"
        Te(i) = 6.5
        N12(i) = 4270
        D12(i) = 242
        'CAMPULUNG MUSCEL
        i = 19
        Mesto(i) = "Campulung Muscel"
        Te(i) = 7.9
        N12(i) = 3820
        D12(i) = 224
        'CARACAL
        i = 20
        Mesto(i) = "Caracal"
        Te(i) = 10.9
        N12(i) = 3100
        D12(i) = 187
        'CARANSABES
        i = 21
        Mesto(i) = "Caransabes"
        Te(i) = 10.1
        N12(i) = 3180
        D12(i) = 196
        'CLUJ
        i = 22
        Mesto(i) = "Cluj"
        Te(i) = 8.1
        N12(i) = 3130
        D12(i) = 218
        'CONSTANTA
        i = 23
        Mesto(i) = "Constanta"
        Te(i) = 11.5
        N12(i) = 2840
        D12(i) = 186
        'CRAIOVA
        i = 24
        Mesto(i) = "Craiova"
        Te(i) = 10.6
        N12(i) = 3170
        D12(i) = 190
        'CURTEA DE ARGES
        i = 25
        Mesto(i) = "Curtea de Arges"
        Te(i) = 8.8
        N12(i) = 3540
        D12(i) = 210
        'DEVA
        i = 26
        Mesto(i) = "Deva"
        Te(i) = 9.6
        N12(i) = 3300
        D12(i) = 200
        'DOROHOI
        i = 27
        Mesto(i) = "Dorohoi"
        Te(i) = 8.4
        N12(i) = 3850
        D12(i) = 217
        'DRAGASANI
        i = 28
        Mesto(i) = "Dragasani"
        Te(i) = 10.4
        N12(i) = 3120
        D12(i) = 192
        'FAGARAS
        i = 29
        Mesto(i) = "Fagaras"
        Te(i) = 7.7
        N12(i) = 3930
        D12(i) = 227
        'FOSCANI
        i = 30
        Mesto(i) = "Foscani"
        Te(i) = 9.9
        N12(i) = 3350
        D12(i) = 196
        'GALATI
        i = 31
        Mesto(i) = "Galati"
        Te(i) = 10.5
        N12(i) = 3190
        D12(i) = 190
        'GIURGIU
        i = 32
        Mesto(i) = "Giurgiu"
        Te(i) = 11.1
        N12(i) = 3030
        D12(i) = 185
        'GURA HONITEI (ARAD)
        i = 33
        Mesto(i) = "Gura Honi (Arad)"
        Te(i) = 9.8
        N12(i) = 3290
        D12(i) = 198
        'GRIVITA (TALOMITA)
        i = 34
        Mesto(i) = "Grivita (Talomita)"
        Te(i) = 10.5
        N12(i) = 3190
        D12(i) = 190
        'HUSI
        i = 35
        Mesto(i) = "Husi"
        Te(i) = 9.7
        N12(i) = 3420
        D12(i) = 199
        'IASI
        i = 36
        Mesto(i) = "Iasi"
        Te(i) = 9.4
        N12(i) = 3510
        D12(i) = 201
        'JOSCNI
        i = 37
        Mesto(i) = "Joscni"
        Te(i) = 4.9
        N12(i) = 4960
        D12(i) = 259
        'LUGOJ
        i = 38
        Mesto(i) = "Lugoj"
        Te(i) = 10.4
        N12(i) = 3100
        D12(i) = 192
        'MANGALIA
        i = 39
        Mesto(i) = "Mangalia"
        Te(i) = 11.4
        N12(i) = 2880
        D12(i) = 187
        'MEDGIDIA
        i = 40
        Mesto(i) = "Medgidia"
        Te(i) = 11.5
        N12(i) = 2960
        D12(i) = 187
        'MISRCURCA CIUC
        i = 41
        Mesto(i) = "Misrcurca Ciuc"
        Te(i) = 6.5
        N12(i) = 4250
        D12(i) = 242
        'ODORHEIUL SECUIESC
        i = 42
        Mesto(i) = "Odorheiul Secuiesc"
        Te(i) = 7.7
        N12(i) = 3940
        D12(i) = 227
        'ORADEA
        i = 43
        Mesto(i) = "Oradea"
        Te(i) = 10.2
        N12(i) = 3150
        D12(i) = 195
        'ORAVITA
        i = 44
        Mesto(i) = "Oravita"
        Te(i) = 10.9
        N12(i) = 3000
        D12(i) = 187
        'PALTINIS SIBIU
        i = 45
        Mesto(i) = "Paltinis Sibiu"
        Te(i) = 4.5
        N12(i) = 5170
        D12(i) = 266
        'PETROSANI
        i = 46
        Mesto(i) = "Petrosani"
        Te(i) = 7.6
        N12(i) = 3960
        D12(i) = 227
        'PLATRA NAEMI
        i = 47
        Mesto(i) = "Platra Naemi"
        Te(i) = 8.7
        N12(i) = 3560
        D12(i) = 198
        'PITESTI
        i = 48
        Mesto(i) = "Pitesti"
        Te(i) = 9.7
        N12(i) = 3420
        D12(i) = 199
        'PLOIESTI
        i = 49
        Mesto(i) = "Ploiesti"
        Te(i) = 10.1
        N12(i) = 3390
        D12(i) = 196
        'POIANA STAMPEI
        i = 50
        Mesto(i) = "Poiana Stampei"
        Te(i) = 4
        N12(i) = 5290
        D12(i) = 284
        'PREDEAL
        i = 51
        Mesto(i) = "Predeal"
        Te(i) = 4.8
        N12(i) = 5090
        D12(i) = 259
        'RAMNICU SARAT
        i = 52
        Mesto(i) = "Ramnicu Sarat"
        Te(i) = 10.6
        N12(i) = 3170
        D12(i) = 190
        'RAMNICU VALCEA
        i = 53
        Mesto(i) = "Ramnicu Valcea"
        Te(i) = 10.3
        N12(i) = 3120
        D12(i) = 194
        'RESITA
        i = 54
        Mesto(i) = "Resita"
        Te(i) = 10.1
        N12(i) = 3130
        D12(i) = 194
        'ROMAN
        i = 55
        Mesto(i) = "Roman"
        Te(i) = 8.8
        N12(i) = 3700
        D12(i) = 210
        'SATA MARE
        i = 56
        Mesto(i) = "Sata Mare"
        Te(i) = 9.4
        N12(i) = 3370
        D12(i) = 201
        'SEBES
        i = 57
        Mesto(i) = "Sebes"
        Te(i) = 9.1
        N12(i) = 3470
        D12(i) = 208
        'SFANTU GHEORGE
        i = 58
        Mesto(i) = "Sfantu Gheorge"
        Te(i) = 7
        N12(i) = 4140
        D12(i) = 235
        'SIBIU
        i = 59
        Mesto(i) = "Sibiu"
        Te(i) = 8.5
        N12(i) = 3660
        D12(i) = 215
        'SIGHISCIARA
        i = 60
        Mesto(i) = "Sighisciara"
        Te(i) = 8.3
        N12(i) = 3640
        D12(i) = 216
        'SINAIA(cota 1500)
        i = 61
        ' Extreme entry of the table: lowest Te (3.6) and highest N12 (5650) and D12 (325). With
        ' θi = 18 the shown formula gives 5650 - 2 * 325 = 5000.
        Mesto(i) = "Sinaia(cota 1500)"
        Te(i) = 3.6
        N12(i) = 5650
        D12(i) = 325
        'SLATNA
        i = 62
        Mesto(i) = "Slatna"
        Te(i) = 10.6
        N12(i) = 3200
        D12(i) = 190
        'SLOBOZIA
        i = 63
        Mesto(i) = "Slobozia"
        Te(i) = 10.6
        N12(i) = 3150
        D12(i) = 190
        'SUCEAVA
        i = 64
        Mesto(i) = "Suceava"
        Te(i) = 7.5
        N12(i) = 4080
        D12(i) = 230
        'SULINA
        i = 65
        Mesto(i) = "Sulina"
        Te(i) = 11.3
        N12(i) = 3000
        D12(i) = 190
        'TARGOVISTE
        i = 66
        Mesto(i) = "Targoviste"
        Te(i) = 10.1
        N12(i) = 3390
        D12(i) = 196
        'TARGU JIU
        i = 67
        Mesto(i) = "Targu Jiu"
        Te(i) = 10.1
        N12(i) = 3390
        D12(i) = 196
        'TARGU MURES
        i = 68
        Mesto(i) = "Targu Mures"
        Te(i) = 8.8
        N12(i) = 3540
        D12(i) = 210
        'TARGU-OCNA
        i = 69
        Mesto(i) = "Targu Ocna"
        Te(i) = 9.3
        N12(i) = 3410
        D12(i) = 205
        'TARGU-SECUIESC
        i = 70
        Mesto(i) = "Targu Secuiesc"
        Te(i) = 6.8
        N12(i) = 4370
        D12(i) = 237
        'TECUCI
        i = 71
        Mesto(i) = "Tecuci"
        Te(i) = 9.8
        N12(i) = 3390
        D12(i) = 198
        'TIMISOARA
        i = 72
        Mesto(i) = "Timisoara"
        Te(i) = 10.6
        N12(i) = 3180
        D12(i) = 190
        'TULCEA
        i = 73
        Mesto(i) = "Tulcea"
        Te(i) = 11
        N12(i) = 3070
        D12(i) = 191
        'TURDA
        i = 74
        Mesto(i) = "Turda"
        Te(i) = 8.7
        N12(i) = 3560
        D12(i) = 198
        'TURNU-MAGURELE
        i = 75
        Mesto(i) = "Turnu Magurele"
        Te(i) = 11.2
        N12(i) = 3010
        D12(i) = 185
        'TURNU-SEVERIN
        i = 76
        ' Opposite extreme: highest Te (11.6) and lowest N12 (2810). With θi = 18 the shown
        ' formula gives 2810 - 2 * 181 = 2448.
        Mesto(i) = "Turnu Severin"
        Te(i) = 11.6
        N12(i) = 2810
        D12(i) = 181
        'URZICENI
        i = 77
        Mesto(i) = "Urziceni"
        Te(i) = 10.6
        N12(i) = 3170
        D12(i) = 190
        'VASLUI
        i = 78
        Mesto(i) = "Vaslui"
        Te(i) = 9.3
        N12(i) = 3570
        D12(i) = 205
        'VATRA DORNEI
        i = 79
        Mesto(i) = "Vatra Dornei"
        Te(i) = 5.3
        N12(i) = 4580
        D12(i) = 257
        'ZALAU
        i = 80
        Mesto(i) = "Zalau"
        Te(i) = 9.5
        N12(i) = 3300
        D12(i) = 201

        Dim j As Integer
        ' 81 rows give indexes 0 to 80; the loop below writes rows 0 to 79, leaving row 80 without
        ' values from this code.
        DataGridView1.RowCount = 81

        ' The upper bound is whatever i holds after the last block (80 here), so a new block with
        ' i = 81 is picked up automatically. That would write row 80, the last row that RowCount
        ' 81 provides; a further block also needs RowCount raised.
        For j = 1 To i
            ' The displayed number is the array index j, so numbering starts at 1 while grid rows
            ' start at 0.
            DataGridView1.Item("ColumnNum", j - 1).Value = j
            DataGridView1.Item("ColumnName", j - 1).Value = Mesto(j)
            ' These three columns are addressed by position, unlike the first two, which are
            ' addressed by name; reordering the designer columns would put Te, N12 and D12 under
            ' other headers.
            DataGridView1.Item(2, j - 1).Value = Te(j)
            DataGridView1.Item(3, j - 1).Value = N12(j)
            DataGridView1.Item(4, j - 1).Value = D12(j)
        Next

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Runs the same steps as ButtonMap_Click on the same FormImage instance, so the two must be
    ''' changed together to behave alike.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FormImage.Show()
        FormImage.Top = 0
        FormImage.Left = 200

        FormImage.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
        FormImage.ControlBox = True
        FormImage.MinimizeBox = True
        FormImage.MaximizeBox = True

        FormImage.AutoSize = True
        FormImage.Width = My.Resources.Romania1_zone.Width + 20
        FormImage.Height = My.Resources.Romania1_zone.Height + 20
        FormImage.PictureBoxImage.Image = My.Resources.Romania1_zone
        FormImage.AutoScroll = True

    End Sub

    ''' <summary>
    ''' FormImage is used through its Visual Basic default instance, so repeated clicks show and
    ''' reconfigure one window rather than opening new ones. Show on an already visible instance
    ''' just brings it forward, after which its position and size are reset.
    ''' </summary>
    Private Sub ButtonMap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMap.Click
        FormImage.Show()
        FormImage.Top = 0
        FormImage.Left = 200

        FormImage.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
        FormImage.ControlBox = True
        FormImage.MinimizeBox = True
        FormImage.MaximizeBox = True

        FormImage.AutoSize = True
        ' The window size follows the map image plus a 20-pixel margin each way, e.g. an 800 by
        ' 600 image gives an 820 by 620 window. AutoScroll lets a user who shrinks the window
        ' scroll to the rest of the map.
        FormImage.Width = My.Resources.Romania1_zone.Width + 20
        FormImage.Height = My.Resources.Romania1_zone.Height + 20
        FormImage.PictureBoxImage.Image = My.Resources.Romania1_zone
        FormImage.AutoScroll = True

    End Sub

End Class

''' <summary>
''' Holds one climate data set as monthly arrays, shows it in a 13-column grid and draws it as a bar
''' chart on PictureBox1. A Read sub fills the seven shared arrays, where indices 1 to 12 are the
''' months; most use fixed tables, two copy from grids on FormSolMatrix and FormGodisnjeTemperature.
''' SubSuncevoZracenjeInGridWrite then copies the arrays into the grid, totals HDD and sets the
''' caption from FormE5.SolarTabela. Paint calls SubDrawChart, which reads the arrays, the Draw
''' flags and the scale fields; the check boxes and track bars change those fields and call
''' PictureBox1.Refresh to redraw.
''' </summary>
Public Class FormSuncevoZracenjeOpste

    ''' <summary>
    ''' Mean monthly outside temperature. Declared with upper bound 12, so it has 13 elements; index
    ''' 0 is never written or read, and months run from 1 (January) to 12 (December). It fills grid
    ''' row 1 and the sky-blue bars, and it is the only array whose values can be negative and still
    ''' be drawn, below the baseline.
    ''' </summary>
    Public SuncevoZracenjeSrednjaMesecnaTemperatura(12) As Decimal
    ''' <summary>
    ''' Monthly solar sum on a horizontal surface, index 1 to 12. It fills grid row 2 and the black
    ''' outlined bars in the chart, scaled by ScaleDraw / 10 like the other irradiation arrays.
    ''' </summary>
    Public SuncevoZracenjeHorizontalno(12) As Decimal
    ''' <summary>
    ''' Monthly solar sum on a south-facing surface. It goes into grid row 4 (labelled South) and
    ''' the red bars, fourth in each month's group.
    ''' </summary>
    Public SuncevoZracenjeJug(12) As Decimal
    ''' <summary>
    ''' Monthly solar sum on an east-facing surface. It goes into grid row 3 (labelled East) and the
    ''' orange bars. In SubSuncevoZracenjeRead the west array is copied from this one, so east must
    ''' be set first for each month there.
    ''' </summary>
    Public SuncevoZracenjeIstok(12) As Decimal
    ''' <summary>
    ''' Monthly solar sum on a west-facing surface, grid row 5 and green bars. The default table and
    ''' the Bulgarian zones give it the same numbers as east; the Montenegro tables and the two
    ''' grid-copy loaders set it on its own.
    ''' </summary>
    Public SuncevoZracenjeZapad(12) As Decimal
    ''' <summary>
    ''' Monthly solar sum on a north-facing surface, grid row 6 and blue bars, the last of the five
    ''' thin bars in each month's group.
    ''' </summary>
    Public SuncevoZracenjeSever(12) As Decimal
    ''' <summary>
    ''' Monthly heating degree days. It fills grid row 7, is summed over the twelve months into that
    ''' row's label, and is drawn as the wide fuchsia outline that encloses each month's group. In
    ''' every fixed table, May to September hold zero.
    ''' </summary>
    Public SuncevoZracenjeHDD(12) As Decimal
    ''' <summary>
    ''' Shows or hides the sky-blue temperature bars. Like the other Draw flags it starts True, is
    ''' set only by its check box handler and is read on every repaint by SubDrawChart.
    ''' </summary>
    Public DrawTaverBoolean As Boolean = True
    ''' <summary>
    ''' Shows or hides the horizontal irradiation outlines. Turning it off leaves a gap at that
    ''' bar's position, because SubDrawChart advances the bar offset whether or not a series is
    ''' drawn.
    ''' </summary>
    Public DrawHorBoolean As Boolean = True
    ''' <summary>
    ''' Shows or hides the orange east bars; set from CheckBoxEast.
    ''' </summary>
    Public DrawEastBoolean As Boolean = True
    ''' <summary>
    ''' Shows or hides the red south bars; set from CheckBoxSouth.
    ''' </summary>
    Public DrawSouthBoolean As Boolean = True
    ''' <summary>
    ''' Shows or hides the green west bars; set from CheckBoxWest.
    ''' </summary>
    Public DrawWestBoolean As Boolean = True
    ''' <summary>
    ''' Shows or hides the blue north bars; set from CheckBoxNorth.
    ''' </summary>
    Public DrawNorthBoolean As Boolean = True
    ''' <summary>
    ''' Shows or hides the fuchsia HDD outlines; set from CheckBoxHDD.
    ''' </summary>
    Public DrawHDDboolean As Boolean = True
    ''' <summary>
    ''' Vertical scale for the irradiation and HDD bars. SubDrawChart divides it by 10, so the
    ''' default 5 gives 0.5 pixel per unit: a horizontal value of 170.43 becomes about 85 pixels and
    ''' an HDD of 450 becomes 225 pixels. TrackBarScale overwrites it with its integer position.
    ''' </summary>
    Public ScaleDraw As Decimal = 5
    ''' <summary>
    ''' Vertical scale for the temperature bars in pixels per degree, used without division. At the
    ''' default 5, a mean of 20.6 degrees becomes a bar 103 pixels tall. TrackBarTeScale overwrites
    ''' it.
    ''' </summary>
    Public ScaleTeDraw As Decimal = 5

    ''' <summary>
    ''' Docks the form in the MDI parent, sizes the grid, loads the default table and shows it. The
    ''' grid must be sized before SubSuncevoZracenjeInGridWrite runs, because that sub writes to
    ''' fixed cells up to column 12 and row 7 without checking the grid's size.
    ''' </summary>
    Private Sub FormSuncevoZracenjeOpste_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' MDIParent1 is used through its default form instance, so this form becomes a child of
        ' whichever instance that reference gives.
        Me.MdiParent = MDIParent1
        ' Top and Left are set after MdiParent, so they are measured inside the parent's client
        ' area and put the form at its top-left corner.
        Me.Top = 0
        Me.Left = 0

        ' Row 0 holds the month headers and rows 1 to 7 hold Te, the four facades plus horizontal,
        ' and HDD, which makes eight rows in all.
        DataGridViewSuncevoZracenje.RowCount = 8

        ' Column 0 holds the row labels and columns 1 to 12 hold the months, which makes thirteen
        ' columns.
        DataGridViewSuncevoZracenje.ColumnCount = 13
        ' Loads the fixed default table into the arrays. It has to run before the grid write,
        ' which only copies what the arrays already hold.
        Call SubSuncevoZracenjeRead()
        ' The caption comes from FormE5.SolarTabela, but the numbers shown at load are always
        ' those just loaded by SubSuncevoZracenjeRead.
        Call SubSuncevoZracenjeInGridWrite()

        ' Puts both track bar thumbs at 5 to match the initial ScaleDraw and ScaleTeDraw. Setting
        ' Value from code does not raise the Scroll event, so the scale fields are not changed
        ' here and no extra repaint is triggered.
        TrackBarScale.Value = 5
        TrackBarTeScale.Value = 5

    End Sub

    ''' <summary>
    ''' Copies the seven monthly arrays into the grid, writes the row and column labels, puts the
    ''' yearly HDD total into the HDD row's label and sets the form caption. It only writes; it
    ''' neither resizes the grid nor reloads the arrays, so after a Read sub replaces the data this
    ''' sub must be called again for the grid to match.
    ''' </summary>
    Public Sub SubSuncevoZracenjeInGridWrite()

        '---- generisanje tabele iz definisanisih tabela u programu
        'KLIMATSKI PODACI - MESECI PO GRADOVIMA/ZONAMA PO DRZAVAMA
        Dim X As Integer

        ' Column 0 is wider because it holds the labels, including the longer "HDD=" total.
        ' Columns 1 to ColumnCount - 1 get 50 pixels, so this loop follows the ColumnCount set in
        ' Load.
        DataGridViewSuncevoZracenje.Columns(0).Width = 80
        For X = 1 To (DataGridViewSuncevoZracenje.ColumnCount - 1)
            DataGridViewSuncevoZracenje.Columns(X).Width = 50
        Next X

        ' Item takes column first and row second, so (0, r) is the label cell of row r. The order
        ' Te, Horiz., East, South, West, North, HDD must match the row numbers used in the copy
        ' loop below.
        DataGridViewSuncevoZracenje.Item(0, 1).Value = "Te"
        DataGridViewSuncevoZracenje.Item(0, 2).Value = "Horiz."
        DataGridViewSuncevoZracenje.Item(0, 3).Value = "East"
        DataGridViewSuncevoZracenje.Item(0, 4).Value = "South"
        DataGridViewSuncevoZracenje.Item(0, 5).Value = "West"
        DataGridViewSuncevoZracenje.Item(0, 6).Value = "North"
        DataGridViewSuncevoZracenje.Item(0, 7).Value = "HDD"
        ' Row 0 of columns 1 to 12 gets Roman month numbers, so column X holds month X and lines
        ' up with array index X.
        DataGridViewSuncevoZracenje.Item(1, 0).Value = "I"
        DataGridViewSuncevoZracenje.Item(2, 0).Value = "II"
        DataGridViewSuncevoZracenje.Item(3, 0).Value = "III"
        DataGridViewSuncevoZracenje.Item(4, 0).Value = "IV"
        DataGridViewSuncevoZracenje.Item(5, 0).Value = "V"
        DataGridViewSuncevoZracenje.Item(6, 0).Value = "VI"
        DataGridViewSuncevoZracenje.Item(7, 0).Value = "VII"
        DataGridViewSuncevoZracenje.Item(8, 0).Value = "VIII"
        DataGridViewSuncevoZracenje.Item(9, 0).Value = "IX"
        DataGridViewSuncevoZracenje.Item(10, 0).Value = "X"
        DataGridViewSuncevoZracenje.Item(11, 0).Value = "XI"
        DataGridViewSuncevoZracenje.Item(12, 0).Value = "XII"

        'Za sabiranje godisnjeg HDD 
        Dim Sred As Double
        ' Month X goes to column X, and each array goes to its fixed row. Sred is a local Double
        ' that starts at zero on every call, so the total never carries over from an earlier call.
        For X = 1 To 12
            ' Cells hold the Decimal values as they are, so the grid shows the table's digits with
            ' no rounding.
            DataGridViewSuncevoZracenje.Item(X, 1).Value = SuncevoZracenjeSrednjaMesecnaTemperatura(X)
            DataGridViewSuncevoZracenje.Item(X, 2).Value = SuncevoZracenjeHorizontalno(X)
            ' East goes to row 3 and south to row 4, which matches the label order above even
            ' though the arrays are declared in a different order.
            DataGridViewSuncevoZracenje.Item(X, 3).Value = SuncevoZracenjeIstok(X)
            DataGridViewSuncevoZracenje.Item(X, 4).Value = SuncevoZracenjeJug(X)
            DataGridViewSuncevoZracenje.Item(X, 5).Value = SuncevoZracenjeZapad(X)
            DataGridViewSuncevoZracenje.Item(X, 6).Value = SuncevoZracenjeSever(X)
            DataGridViewSuncevoZracenje.Item(X, 7).Value = SuncevoZracenjeHDD(X)

            ' Adds the month's HDD to the yearly total. For the default table, 585 + 458 + 370 +
            ' 102 + 0 (May to September) + 101 + 373 + 531 gives 2520.
            Sred = Sred + Convert.ToDouble(SuncevoZracenjeHDD(X))

        Next

        ' Replaces the plain "HDD" label written above with the total, so the default table shows
        ' "HDD=2520". The cell is overwritten on every call, so repeated calls do not stack
        ' totals.
        DataGridViewSuncevoZracenje.Item(0, 7).Value = "HDD=" & Sred


        ' Starts empty so that a SolarTabela value with no matching Case leaves the caption empty.
        Dim IdentSuncevoZracenje As String = ""
        ' Chooses the caption from FormE5.SolarTabela: 0 is the regulation table, 1 to 3 are the
        ' Montenegro zones, 4 to 12 are Bulgarian zones 1 to 9 in order, and 13 is the Albanian
        ' data. Only the caption depends on this value; the numbers already in the arrays are not
        ' checked against it.
        Select Case FormE5.SolarTabela
            Case 0
                IdentSuncevoZracenje = "Tabela 6.9 - Srednje sume Sunčevog zračenja i srednja mesečna temperatura spoljnog vazduha, iz Pravilnika o EE"
            Case 1
                IdentSuncevoZracenje = "Klimatski podaci, Crna Gora, zona 1, Podgorica"
            Case 2
                IdentSuncevoZracenje = "Klimatski podaci, Crna Gora, zona 2, Nikšić"
            Case 3
                IdentSuncevoZracenje = "Klimatski podaci, Crna Gora, zona 3, Pljevlja"
            Case 4
                IdentSuncevoZracenje = "Climate data, Bulgaria, zone 1, North coast of the Black see"
            Case 5
                IdentSuncevoZracenje = "Climate data, Bulgaria, zone 2, Dobrudza"
            Case 6
                IdentSuncevoZracenje = "Climate data, Bulgaria, zone 3, North Bulgaria - Danube valey"
            Case 7
                IdentSuncevoZracenje = "Climate data, Bulgaria, zone 4, North Bulgaria - Central region"
            Case 8
                IdentSuncevoZracenje = "Climate data, Bulgaria, zone 5, South Black see coast"
            Case 9
                IdentSuncevoZracenje = "Climate data, Bulgaria, zone 6, South Bulgaria - Central region"
            Case 10
                IdentSuncevoZracenje = "Climate data, Bulgaria, zone 7, Sofia and SubBalkan valey"
            Case 11
                IdentSuncevoZracenje = "Climate data, Bulgaria, zone 8, South Bulgaria"
            Case 12
                IdentSuncevoZracenje = "Climate data, Bulgaria, zone 9, South-West Bulgaria"
            Case 13
                IdentSuncevoZracenje = "Climate data, Albanija (Meteonorm)"
        End Select
        ' Writing the form caption is the last step, so the caption names the data set right after
        ' the grid is filled.
        Me.Text = IdentSuncevoZracenje

    End Sub

    Public Sub SubSuncevoZracenjeRead()


        Dim I As Integer = 1           'januar
        ' The literals are Double values converted implicitly to Decimal, which the file's
        ' late-bound calls also show it allows.
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 0.9   'Te
        SuncevoZracenjeHorizontalno(I) = 42.75                'H hor
        SuncevoZracenjeJug(I) = 64.25                        'Jug
        SuncevoZracenjeIstok(I) = 32.75                      'Istok
        ' Indexing Istok with the literal 1 reads the same entry as Istok(I) in this January
        ' block. For every month this table copies west from east, so the copy must come after the
        ' east assignment; placed earlier it would pick up whatever the array held before.
        SuncevoZracenjeZapad(I) = SuncevoZracenjeIstok(1)           'Zapad uvek je isto kao istok?
        SuncevoZracenjeSever(I) = 17.42
        ' January HDD of 585 is the largest month in this table and makes up much of the yearly
        ' 2520.
        SuncevoZracenjeHDD(I) = 585

        I = 2          'Februar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 3    'Te
        SuncevoZracenjeHorizontalno(I) = 60.35                'H hor
        SuncevoZracenjeJug(I) = 76.98                        'Jug
        SuncevoZracenjeIstok(I) = 55.35                      'Istok
        ' From February on, west copies east through I, so west equals east in all twelve months
        ' of this table.
        SuncevoZracenjeZapad(I) = SuncevoZracenjeIstok(I)           'Zapad uvek je isto kao istok?
        SuncevoZracenjeSever(I) = 22.38
        SuncevoZracenjeHDD(I) = 458

        I = 3          'Mart
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 7.3    'Te
        SuncevoZracenjeHorizontalno(I) = 103.86               'H hor
        SuncevoZracenjeJug(I) = 96.43                        'Jug
        SuncevoZracenjeIstok(I) = 79.8                       'Istok
        SuncevoZracenjeZapad(I) = SuncevoZracenjeIstok(I)           'Zapad uvek je isto kao istok?
        SuncevoZracenjeSever(I) = 36.04
        SuncevoZracenjeHDD(I) = 370

        I = 4          'April
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 12.5   'Te
        SuncevoZracenjeHorizontalno(I) = 133.65               'H hor
        SuncevoZracenjeJug(I) = 86.73                        'Jug
        SuncevoZracenjeIstok(I) = 96.05                      'Istok
        SuncevoZracenjeZapad(I) = SuncevoZracenjeIstok(I)           'Zapad uvek je isto kao istok?
        SuncevoZracenjeSever(I) = 44.64
        SuncevoZracenjeHDD(I) = 102

        I = 5          'Maj
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 17.6   'Te
        SuncevoZracenjeHorizontalno(I) = 170.43               'H hor
        SuncevoZracenjeJug(I) = 86.28                        'Jug
        SuncevoZracenjeIstok(I) = 112.9                      'Istok
        SuncevoZracenjeZapad(I) = SuncevoZracenjeIstok(I)           'Zapad uvek je isto kao istok?
        SuncevoZracenjeSever(I) = 55.69
        ' HDD is zero from May to September in this table, so those months add nothing to the grid
        ' total and their HDD outline has no height.
        SuncevoZracenjeHDD(I) = 0

        I = 6          'Jun
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 20.6   'Te
        SuncevoZracenjeHorizontalno(I) = 181.23               'H hor
        SuncevoZracenjeJug(I) = 81.43                        'Jug
        SuncevoZracenjeIstok(I) = 116.78                     'Istok
        SuncevoZracenjeZapad(I) = SuncevoZracenjeIstok(I)           'Zapad uvek je isto kao istok?
        SuncevoZracenjeSever(I) = 56.88
        SuncevoZracenjeHDD(I) = 0

        I = 7          'Jul
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 22.3   'Te
        SuncevoZracenjeHorizontalno(I) = 192.83               'H hor
        SuncevoZracenjeJug(I) = 90.31                        'Jug
        SuncevoZracenjeIstok(I) = 125.22                     'Istok
        SuncevoZracenjeZapad(I) = SuncevoZracenjeIstok(I)           'Zapad uvek je isto kao istok?
        SuncevoZracenjeSever(I) = 58.27
        SuncevoZracenjeHDD(I) = 0

        I = 8          'Avgust
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 22   'Te
        SuncevoZracenjeHorizontalno(I) = 170.43               'H hor
        SuncevoZracenjeJug(I) = 99.43                        'Jug
        SuncevoZracenjeIstok(I) = 114.37                     'Istok
        SuncevoZracenjeZapad(I) = SuncevoZracenjeIstok(I)           'Zapad uvek je isto kao istok?
        SuncevoZracenjeSever(I) = 52.83
        SuncevoZracenjeHDD(I) = 0

        I = 9          'Septembar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 17.7   'Te
        SuncevoZracenjeHorizontalno(I) = 127.58               'H hor
        SuncevoZracenjeJug(I) = 107.38                       'Jug
        SuncevoZracenjeIstok(I) = 91.32                      'Istok
        SuncevoZracenjeZapad(I) = SuncevoZracenjeIstok(I)           'Zapad uvek je isto kao istok?
        SuncevoZracenjeSever(I) = 38.78
        SuncevoZracenjeHDD(I) = 0

        I = 10          'Oktobar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 12.7   'Te
        SuncevoZracenjeHorizontalno(I) = 88.94               'H hor
        SuncevoZracenjeJug(I) = 109.22                       'Jug
        SuncevoZracenjeIstok(I) = 67.21                      'Istok
        SuncevoZracenjeZapad(I) = SuncevoZracenjeIstok(I)           'Zapad uvek je isto kao istok?
        SuncevoZracenjeSever(I) = 29.16
        SuncevoZracenjeHDD(I) = 101

        I = 11          'Novembar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 7.2      'Te
        SuncevoZracenjeHorizontalno(I) = 45.5                'H hor
        SuncevoZracenjeJug(I) = 66.52                       'Jug
        SuncevoZracenjeIstok(I) = 34.67                      'Istok
        SuncevoZracenjeZapad(I) = SuncevoZracenjeIstok(I)           'Zapad uvek je isto kao istok?
        SuncevoZracenjeSever(I) = 17.93
        SuncevoZracenjeHDD(I) = 373

        I = 12          'Decembar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 2.6      'Te
        SuncevoZracenjeHorizontalno(I) = 33.87                'H hor
        SuncevoZracenjeJug(I) = 52.8                       'Jug
        SuncevoZracenjeIstok(I) = 25.53                      'Istok
        SuncevoZracenjeZapad(I) = SuncevoZracenjeIstok(I)           'Zapad uvek je isto kao istok?
        SuncevoZracenjeSever(I) = 14.31
        ' December closes the table; with it, the twelve HDD values add up to the 2520 shown in
        ' the grid label.
        SuncevoZracenjeHDD(I) = 531


    End Sub


    ''' <summary>
    ''' Replaces all seven arrays with values read from other forms' grids instead of fixed numbers.
    ''' Each month needs seven readable cells; CDec turns an empty (Nothing) cell into zero and
    ''' raises InvalidCastException for text that is not a number, which stops the loop midway and
    ''' leaves the earlier months already overwritten.
    ''' </summary>
    Public Sub SubSuncevoZracenjeReadAlbaniaMeteonorm()
        Dim i As Integer
        ' Months 1 to 12 go to array indices 1 to 12; the source indexing differs between the two
        ' forms, as the next lines show.
        For i = 1 To 12

            ' In the FormSolMatrix grids the months run across row 0, so month i is read from
            ' column i, row 0. For March, that is column 3 of row 0.
            SuncevoZracenjeSrednjaMesecnaTemperatura(i) = CDec(FormSolMatrix.DataGridViewRezultatTa(i, 0).Value)        'Te
            SuncevoZracenjeHorizontalno(i) = CDec(FormSolMatrix.DataGridViewRezultatSolH(i, 0).Value)    'H hor
            SuncevoZracenjeJug(i) = CDec(FormSolMatrix.DataGridViewRezultatSolS(i, 0).Value)             'Jug
            SuncevoZracenjeIstok(i) = CDec(FormSolMatrix.DataGridViewRezultatSolE(i, 0).Value)           'Istok
            SuncevoZracenjeZapad(i) = CDec(FormSolMatrix.DataGridViewRezultatSolW(i, 0).Value)           'Zapad
            SuncevoZracenjeSever(i) = CDec(FormSolMatrix.DataGridViewRezultatSolN(i, 0).Value)           'North
            ' HDD comes from the column named ColHDD on FormGodisnjeTemperature, where months run
            ' down the rows starting at row 0, hence i - 1: March reads row 2.
            SuncevoZracenjeHDD(i) = CDec(FormGodisnjeTemperature.DataGridMonthTemperatures("ColHDD", i - 1).Value)                  'HDD

        Next
    End Sub

    ''' <summary>
    ''' Copies only the horizontal and four facade values from the FormSolMatrix grids. Temperature
    ''' and HDD are not touched, so they keep whatever the last loader put there, and the grid and
    ''' chart show that mix until another loader replaces them.
    ''' </summary>
    Public Sub SubSuncevoZracenjeReadRomaniaBucurest()
        Dim i As Integer
        ' Like the Albanian loader, month i is read from column i, row 0 of each result grid, and
        ' CDec raises InvalidCastException on cell text that is not a number.
        For i = 1 To 12

            ' Only these five assignments run for each month; no line here writes
            ' SuncevoZracenjeSrednjaMesecnaTemperatura or SuncevoZracenjeHDD.
            SuncevoZracenjeHorizontalno(i) = CDec(FormSolMatrix.DataGridViewRezultatSolH(i, 0).Value)    'H hor
            SuncevoZracenjeJug(i) = CDec(FormSolMatrix.DataGridViewRezultatSolS(i, 0).Value)             'Jug
            SuncevoZracenjeIstok(i) = CDec(FormSolMatrix.DataGridViewRezultatSolE(i, 0).Value)           'Istok
            SuncevoZracenjeZapad(i) = CDec(FormSolMatrix.DataGridViewRezultatSolW(i, 0).Value)           'Zapad
            SuncevoZracenjeSever(i) = CDec(FormSolMatrix.DataGridViewRezultatSolN(i, 0).Value)           'North

        Next
    End Sub

    ''' <summary>
    ''' Fills all seven arrays with a fixed monthly table in whole-number irradiation values. West
    ''' is given its own number each month rather than copied from east, so the order of lines
    ''' inside a month block has no effect here.
    ''' </summary>
    Public Sub SubSuncevoZracenjeReadCG1()


        Dim I As Integer = 1           'januar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 5.5   'Te
        SuncevoZracenjeHorizontalno(I) = 76                'H hor
        SuncevoZracenjeJug(I) = 137                        'Jug
        SuncevoZracenjeIstok(I) = 52                      'Istok
        ' West is set on its own here: in January it is 56 against 52 for east, so the two facades
        ' differ.
        SuncevoZracenjeZapad(I) = 56           'Zapad
        SuncevoZracenjeSever(I) = 24
        ' January HDD of 450 heads the yearly total for this table.
        SuncevoZracenjeHDD(I) = 450

        I = 2          'Februar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 6.5    'Te
        SuncevoZracenjeHorizontalno(I) = 102                'H hor
        SuncevoZracenjeJug(I) = 133                        'Jug
        SuncevoZracenjeIstok(I) = 70                      'Istok
        SuncevoZracenjeZapad(I) = 56           'Zapad
        SuncevoZracenjeSever(I) = 32
        SuncevoZracenjeHDD(I) = 378

        I = 3          'Mart
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 10    'Te
        SuncevoZracenjeHorizontalno(I) = 156               'H hor
        SuncevoZracenjeJug(I) = 152                        'Jug
        SuncevoZracenjeIstok(I) = 98                       'Istok
        SuncevoZracenjeZapad(I) = 96           'Zapad
        SuncevoZracenjeSever(I) = 44
        SuncevoZracenjeHDD(I) = 310

        I = 4          'April
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 13.9  'Te
        SuncevoZracenjeHorizontalno(I) = 210             'H hor
        SuncevoZracenjeJug(I) = 143                       'Jug
        SuncevoZracenjeIstok(I) = 123                      'Istok
        SuncevoZracenjeZapad(I) = 133          'Zapad
        SuncevoZracenjeSever(I) = 58
        SuncevoZracenjeHDD(I) = 91

        I = 5          'Maj
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 19.8   'Te
        SuncevoZracenjeHorizontalno(I) = 267               'H hor
        SuncevoZracenjeJug(I) = 130                        'Jug
        SuncevoZracenjeIstok(I) = 156                      'Istok
        SuncevoZracenjeZapad(I) = 150           'Zapad
        SuncevoZracenjeSever(I) = 75
        ' HDD is zero from May to September, as in the other fixed tables.
        SuncevoZracenjeHDD(I) = 0

        I = 6          'Jun
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 24.5    'Te
        SuncevoZracenjeHorizontalno(I) = 293           'H hor
        SuncevoZracenjeJug(I) = 120                        'Jug
        SuncevoZracenjeIstok(I) = 169                      'Istok
        SuncevoZracenjeZapad(I) = 165           'Zapad
        SuncevoZracenjeSever(I) = 86
        SuncevoZracenjeHDD(I) = 0

        I = 7          'Jul
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 26.7   'Te
        SuncevoZracenjeHorizontalno(I) = 305             'H hor
        SuncevoZracenjeJug(I) = 132                        'Jug
        SuncevoZracenjeIstok(I) = 178                     'Istok
        SuncevoZracenjeZapad(I) = 179           'Zapad
        SuncevoZracenjeSever(I) = 84
        SuncevoZracenjeHDD(I) = 0

        I = 8          'Avgust
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 26.5   'Te
        SuncevoZracenjeHorizontalno(I) = 272           'H hor
        SuncevoZracenjeJug(I) = 157                        'Jug
        SuncevoZracenjeIstok(I) = 165                     'Istok
        SuncevoZracenjeZapad(I) = 158           'Zapad
        SuncevoZracenjeSever(I) = 64
        SuncevoZracenjeHDD(I) = 0

        I = 9          'Septembar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 20.7   'Te
        SuncevoZracenjeHorizontalno(I) = 206             'H hor
        SuncevoZracenjeJug(I) = 179                       'Jug
        SuncevoZracenjeIstok(I) = 127                     'Istok
        SuncevoZracenjeZapad(I) = 132           'Zapad
        SuncevoZracenjeSever(I) = 51
        SuncevoZracenjeHDD(I) = 0

        I = 10          'Oktobar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 16    'Te
        SuncevoZracenjeHorizontalno(I) = 139               'H hor
        SuncevoZracenjeJug(I) = 169                       'Jug
        SuncevoZracenjeIstok(I) = 92                     'Istok
        SuncevoZracenjeZapad(I) = 92           'Zapad
        SuncevoZracenjeSever(I) = 37
        SuncevoZracenjeHDD(I) = 60


        I = 11          'Novembar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 10.8    'Te
        SuncevoZracenjeHorizontalno(I) = 95                'H hor
        SuncevoZracenjeJug(I) = 171                        'Jug
        SuncevoZracenjeIstok(I) = 67                     'Istok
        SuncevoZracenjeZapad(I) = 71           'Zapad
        SuncevoZracenjeSever(I) = 26
        SuncevoZracenjeHDD(I) = 276

        I = 12          'Decembar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 6.5      'Te
        SuncevoZracenjeHorizontalno(I) = 65                'H hor
        SuncevoZracenjeJug(I) = 126                        'Jug
        SuncevoZracenjeIstok(I) = 40                      'Istok
        SuncevoZracenjeZapad(I) = 55           'Zapad
        SuncevoZracenjeSever(I) = 21
        ' With December the yearly HDD for this table is 450 + 378 + 310 + 91 + 60 + 276 + 419 =
        ' 1984, which the grid would show as "HDD=1984".
        SuncevoZracenjeHDD(I) = 419


    End Sub

    ''' <summary>
    ''' Fixed monthly table set out like SubSuncevoZracenjeReadCG1, with west given separately and
    ''' whole-number irradiation values; only the numbers differ.
    ''' </summary>
    Public Sub SubSuncevoZracenjeReadCG2()

        Dim I As Integer = 1           'januar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 1.8   'Te
        SuncevoZracenjeHorizontalno(I) = 74                'H hor
        SuncevoZracenjeJug(I) = 143                        'Jug
        SuncevoZracenjeIstok(I) = 56                      'Istok
        SuncevoZracenjeZapad(I) = 60           'Zapad
        SuncevoZracenjeSever(I) = 28
        ' January HDD of 564 is the start of this table's heating season, which runs from October
        ' to April.
        SuncevoZracenjeHDD(I) = 564

        I = 2          'Februar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 2.2    'Te
        SuncevoZracenjeHorizontalno(I) = 106                'H hor
        SuncevoZracenjeJug(I) = 159                        'Jug
        SuncevoZracenjeIstok(I) = 81                      'Istok
        SuncevoZracenjeZapad(I) = 81           'Zapad
        SuncevoZracenjeSever(I) = 37
        SuncevoZracenjeHDD(I) = 498

        I = 3          'Mart
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 6.1    'Te
        SuncevoZracenjeHorizontalno(I) = 148               'H hor
        SuncevoZracenjeJug(I) = 148                        'Jug
        SuncevoZracenjeIstok(I) = 92                       'Istok
        SuncevoZracenjeZapad(I) = 95           'Zapad
        SuncevoZracenjeSever(I) = 44
        SuncevoZracenjeHDD(I) = 431

        I = 4          'April
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 10.3  'Te
        SuncevoZracenjeHorizontalno(I) = 194             'H hor
        SuncevoZracenjeJug(I) = 129                       'Jug
        SuncevoZracenjeIstok(I) = 127                      'Istok
        SuncevoZracenjeZapad(I) = 107          'Zapad
        SuncevoZracenjeSever(I) = 59
        SuncevoZracenjeHDD(I) = 145

        I = 5          'Maj
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 15.8   'Te
        SuncevoZracenjeHorizontalno(I) = 228             'H hor
        SuncevoZracenjeJug(I) = 113                        'Jug
        SuncevoZracenjeIstok(I) = 137                      'Istok
        SuncevoZracenjeZapad(I) = 132          'Zapad
        SuncevoZracenjeSever(I) = 74
        SuncevoZracenjeHDD(I) = 0

        I = 6          'Jun
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 19.5   'Te
        SuncevoZracenjeHorizontalno(I) = 246             'H hor
        SuncevoZracenjeJug(I) = 103                        'Jug
        SuncevoZracenjeIstok(I) = 148                      'Istok
        SuncevoZracenjeZapad(I) = 142          'Zapad
        SuncevoZracenjeSever(I) = 82
        SuncevoZracenjeHDD(I) = 0

        I = 7          'Jul
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 21.1   'Te
        SuncevoZracenjeHorizontalno(I) = 259             'H hor
        SuncevoZracenjeJug(I) = 115                       'Jug
        SuncevoZracenjeIstok(I) = 162                     'Istok
        SuncevoZracenjeZapad(I) = 148           'Zapad
        SuncevoZracenjeSever(I) = 81
        SuncevoZracenjeHDD(I) = 0

        I = 8          'Avgust
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 20.9    'Te
        SuncevoZracenjeHorizontalno(I) = 241            'H hor
        SuncevoZracenjeJug(I) = 139                        'Jug
        SuncevoZracenjeIstok(I) = 148                     'Istok
        SuncevoZracenjeZapad(I) = 144         'Zapad
        SuncevoZracenjeSever(I) = 68
        SuncevoZracenjeHDD(I) = 0

        I = 9          'Septembar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 15.9    'Te
        SuncevoZracenjeHorizontalno(I) = 172             'H hor
        SuncevoZracenjeJug(I) = 142                       'Jug
        SuncevoZracenjeIstok(I) = 108                     'Istok
        SuncevoZracenjeZapad(I) = 106           'Zapad
        SuncevoZracenjeSever(I) = 68
        SuncevoZracenjeHDD(I) = 0

        I = 10          'Oktobar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 12.1    'Te
        SuncevoZracenjeHorizontalno(I) = 122               'H hor
        SuncevoZracenjeJug(I) = 144                       'Jug
        SuncevoZracenjeIstok(I) = 77                     'Istok
        SuncevoZracenjeZapad(I) = 82           'Zapad
        SuncevoZracenjeSever(I) = 36
        SuncevoZracenjeHDD(I) = 119


        I = 11          'Novembar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 7.4    'Te
        SuncevoZracenjeHorizontalno(I) = 76               'H hor
        SuncevoZracenjeJug(I) = 128                       'Jug
        SuncevoZracenjeIstok(I) = 54                      'Istok
        SuncevoZracenjeZapad(I) = 57           'Zapad
        SuncevoZracenjeSever(I) = 23
        SuncevoZracenjeHDD(I) = 378

        I = 12          'Decembar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 2.7     'Te
        SuncevoZracenjeHorizontalno(I) = 62               'H hor
        SuncevoZracenjeJug(I) = 121                       'Jug
        SuncevoZracenjeIstok(I) = 43                     'Istok
        SuncevoZracenjeZapad(I) = 52            'Zapad
        SuncevoZracenjeSever(I) = 23
        ' The yearly HDD here is 564 + 498 + 431 + 145 + 119 + 378 + 536 = 2671.
        SuncevoZracenjeHDD(I) = 536

    End Sub

    ''' <summary>
    ''' Fixed monthly table set out like the other two Montenegro subs. It is the only Montenegro
    ''' table with temperatures below zero, in January, February and December.
    ''' </summary>
    Public Sub SubSuncevoZracenjeReadCG3()

        Dim I As Integer = 1           'januar
        ' A negative mean takes the temperature branch in SubDrawChart that hangs the bar below
        ' the baseline: at scale 5, -2.1 becomes a 10.5 value, drawn with a height of 10 pixels
        ' after rounding.
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = -2.1   'Te
        SuncevoZracenjeHorizontalno(I) = 68                'H hor
        SuncevoZracenjeJug(I) = 131                        'Jug
        SuncevoZracenjeIstok(I) = 57                      'Istok
        SuncevoZracenjeZapad(I) = 58           'Zapad
        SuncevoZracenjeSever(I) = 31
        SuncevoZracenjeHDD(I) = 685

        I = 2          'Februar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = -1.6    'Te
        SuncevoZracenjeHorizontalno(I) = 104                'H hor
        SuncevoZracenjeJug(I) = 160                        'Jug
        SuncevoZracenjeIstok(I) = 83                      'Istok
        SuncevoZracenjeZapad(I) = 90           'Zapad
        SuncevoZracenjeSever(I) = 44
        SuncevoZracenjeHDD(I) = 605

        I = 3          'Mart
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 2.5    'Te
        SuncevoZracenjeHorizontalno(I) = 141               'H hor
        SuncevoZracenjeJug(I) = 141                        'Jug
        SuncevoZracenjeIstok(I) = 98                       'Istok
        SuncevoZracenjeZapad(I) = 100           'Zapad
        SuncevoZracenjeSever(I) = 55
        SuncevoZracenjeHDD(I) = 543

        I = 4          'April
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 7.4   'Te
        SuncevoZracenjeHorizontalno(I) = 182             'H hor
        SuncevoZracenjeJug(I) = 117                       'Jug
        SuncevoZracenjeIstok(I) = 109                     'Istok
        SuncevoZracenjeZapad(I) = 114          'Zapad
        SuncevoZracenjeSever(I) = 57
        SuncevoZracenjeHDD(I) = 189

        I = 5          'Maj
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 13   'Te
        SuncevoZracenjeHorizontalno(I) = 215             'H hor
        SuncevoZracenjeJug(I) = 105                        'Jug
        SuncevoZracenjeIstok(I) = 127                      'Istok
        SuncevoZracenjeZapad(I) = 128           'Zapad
        SuncevoZracenjeSever(I) = 68
        SuncevoZracenjeHDD(I) = 0

        I = 6          'Jun
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 16.4   'Te
        SuncevoZracenjeHorizontalno(I) = 228             'H hor
        SuncevoZracenjeJug(I) = 99                        'Jug
        SuncevoZracenjeIstok(I) = 138                      'Istok
        SuncevoZracenjeZapad(I) = 130           'Zapad
        SuncevoZracenjeSever(I) = 78
        SuncevoZracenjeHDD(I) = 0

        I = 7          'Jul
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 17.9    'Te
        SuncevoZracenjeHorizontalno(I) = 240             'H hor
        SuncevoZracenjeJug(I) = 111                        'Jug
        SuncevoZracenjeIstok(I) = 148                      'Istok
        SuncevoZracenjeZapad(I) = 137           'Zapad
        SuncevoZracenjeSever(I) = 78
        SuncevoZracenjeHDD(I) = 0

        I = 8          'Avgust
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 17.7    'Te
        SuncevoZracenjeHorizontalno(I) = 222             'H hor
        SuncevoZracenjeJug(I) = 129                        'Jug
        SuncevoZracenjeIstok(I) = 137                      'Istok
        SuncevoZracenjeZapad(I) = 129        'Zapad
        SuncevoZracenjeSever(I) = 60
        SuncevoZracenjeHDD(I) = 0

        I = 9          'Septembar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 12.6    'Te
        SuncevoZracenjeHorizontalno(I) = 161             'H hor
        SuncevoZracenjeJug(I) = 132                       'Jug
        SuncevoZracenjeIstok(I) = 101                     'Istok
        SuncevoZracenjeZapad(I) = 99           'Zapad
        SuncevoZracenjeSever(I) = 47
        SuncevoZracenjeHDD(I) = 0

        I = 10          'Oktobar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 8.8   'Te
        SuncevoZracenjeHorizontalno(I) = 112              'H hor
        SuncevoZracenjeJug(I) = 128                    'Jug
        SuncevoZracenjeIstok(I) = 69                     'Istok
        SuncevoZracenjeZapad(I) = 77           'Zapad
        SuncevoZracenjeSever(I) = 34
        SuncevoZracenjeHDD(I) = 168


        I = 11          'Novembar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 4    'Te
        SuncevoZracenjeHorizontalno(I) = 70              'H hor
        SuncevoZracenjeJug(I) = 116                       'Jug
        SuncevoZracenjeIstok(I) = 53                    'Istok
        SuncevoZracenjeZapad(I) = 53           'Zapad
        SuncevoZracenjeSever(I) = 24
        SuncevoZracenjeHDD(I) = 480

        I = 12          'Decembar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = -1.5     'Te
        SuncevoZracenjeHorizontalno(I) = 59              'H hor
        SuncevoZracenjeJug(I) = 126                       'Jug
        SuncevoZracenjeIstok(I) = 44                     'Istok
        SuncevoZracenjeZapad(I) = 55            'Zapad
        SuncevoZracenjeSever(I) = 25
        ' The yearly HDD here is 685 + 605 + 543 + 189 + 168 + 480 + 667 = 3337, the largest of
        ' the three Montenegro tables.
        SuncevoZracenjeHDD(I) = 667
    End Sub

    Private Sub DataGridViewSuncevoZracenje_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewSuncevoZracenje.CellContentClick

    End Sub

   
    ''' <summary>
    ''' Fixed monthly table in which the lines of each month run north, east, west, south,
    ''' horizontal; the order does not matter because no line reads another array. West always
    ''' repeats the east number as a literal, so changing one does not change the other.
    ''' </summary>
    Public Sub SubSuncevoZracenjeReadBugarskaZona1()
        Dim I As Integer = 1           'januar
        ' January mean of 1.9 degrees; at the default temperature scale of 5 that is a bar 9.5
        ' high, drawn as 10 pixels tall after rounding.
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 1.9    'Te
        SuncevoZracenjeSever(I) = 22.9                        'severnio
        SuncevoZracenjeIstok(I) = 40.4                        'Istok
        ' A literal equal to east, not a copy of the east array, so an edit to east must be made
        ' on this line as well.
        SuncevoZracenjeZapad(I) = 40.4              'Zapad uvek je isto kao istok?
        SuncevoZracenjeJug(I) = 72.7                       'Jug
        SuncevoZracenjeHorizontalno(I) = 50.1            'Hor
        SuncevoZracenjeHDD(I) = 561

        I = 2          'Februar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 2.7    'Te
        SuncevoZracenjeSever(I) = 34.8               'severnio
        SuncevoZracenjeIstok(I) = 59.2              'Istok
        SuncevoZracenjeZapad(I) = 59.2
        SuncevoZracenjeJug(I) = 95.6                       'Jug
        SuncevoZracenjeHorizontalno(I) = 81.2                      'Hor
        SuncevoZracenjeHDD(I) = 484

        I = 3          'Mart
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 5.1               'Te
        SuncevoZracenjeSever(I) = 47.7
        SuncevoZracenjeIstok(I) = 68.4              'Istok
        SuncevoZracenjeZapad(I) = 68.4
        SuncevoZracenjeJug(I) = 87.5                       'Jug
        SuncevoZracenjeHorizontalno(I) = 109
        SuncevoZracenjeHDD(I) = 462

        I = 4          'April
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 10.2   'Te
        SuncevoZracenjeSever(I) = 63.6
        SuncevoZracenjeIstok(I) = 85.5                      'Istok
        SuncevoZracenjeZapad(I) = 85.5
        SuncevoZracenjeJug(I) = 83.7
        SuncevoZracenjeHorizontalno(I) = 149.7
        SuncevoZracenjeHDD(I) = 214

        I = 5          'Maj
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 15.6   'Te
        SuncevoZracenjeSever(I) = 77.7
        SuncevoZracenjeIstok(I) = 108.3                      'Istok
        SuncevoZracenjeZapad(I) = 108.3
        SuncevoZracenjeJug(I) = 90.5                       'Jug
        SuncevoZracenjeHorizontalno(I) = 194.1
        SuncevoZracenjeHDD(I) = 0

        I = 6          'Jun
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 20.2   'Te
        SuncevoZracenjeSever(I) = 84.3
        SuncevoZracenjeIstok(I) = 122                      'Istok
        SuncevoZracenjeZapad(I) = 122
        SuncevoZracenjeJug(I) = 97.4                       'Jug
        SuncevoZracenjeHorizontalno(I) = 218                      'Hor
        SuncevoZracenjeHDD(I) = 0

        I = 7          'Jul
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 23.7    'Te
        SuncevoZracenjeSever(I) = 83.7
        SuncevoZracenjeIstok(I) = 126.4                   'Istok
        SuncevoZracenjeZapad(I) = 126.4
        SuncevoZracenjeJug(I) = 104.9                      'Jug
        SuncevoZracenjeHorizontalno(I) = 226.5                     'Hor
        SuncevoZracenjeHDD(I) = 0

        I = 8          'Avgust
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 22.3   'Te
        SuncevoZracenjeSever(I) = 75.9
        SuncevoZracenjeIstok(I) = 126.2                   'Istok
        SuncevoZracenjeZapad(I) = 126.2
        SuncevoZracenjeJug(I) = 126.5                      'Jug
        SuncevoZracenjeHorizontalno(I) = 226.5          'Hor
        SuncevoZracenjeHDD(I) = 0

        I = 9          'Septembar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 19    'Te
        SuncevoZracenjeSever(I) = 60.7
        SuncevoZracenjeIstok(I) = 104.5                       'Istok
        SuncevoZracenjeZapad(I) = 104.5
        SuncevoZracenjeJug(I) = 133.7                       'Jug
        SuncevoZracenjeHorizontalno(I) = 166.5
        SuncevoZracenjeHDD(I) = 0

        I = 10          'Oktobar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 13.8   'Te
        SuncevoZracenjeSever(I) = 40.9
        SuncevoZracenjeIstok(I) = 68                       'Istok
        SuncevoZracenjeZapad(I) = 68
        SuncevoZracenjeJug(I) = 104.3                       'Jug
        SuncevoZracenjeHorizontalno(I) = 97.2
        SuncevoZracenjeHDD(I) = 86

        I = 11          'Novembar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 9    'Te
        SuncevoZracenjeSever(I) = 26.1                   'severnio
        SuncevoZracenjeIstok(I) = 45.8                      'Istok
        SuncevoZracenjeZapad(I) = 45.8
        SuncevoZracenjeJug(I) = 80.6                     'Jug
        SuncevoZracenjeHorizontalno(I) = 58.3
        SuncevoZracenjeHDD(I) = 330


        I = 12          'Decembar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 4.3      'Te
        SuncevoZracenjeSever(I) = 20.2                 'severnio
        SuncevoZracenjeIstok(I) = 36.6                      'Istok
        SuncevoZracenjeZapad(I) = 36.6
        SuncevoZracenjeJug(I) = 67.8                     'Jug
        SuncevoZracenjeHorizontalno(I) = 43.9
        ' The yearly HDD here is 561 + 484 + 462 + 214 + 86 + 330 + 487 = 2624.
        SuncevoZracenjeHDD(I) = 487

    End Sub

    ''' <summary>
    ''' Same layout as zone 1. The north, east, west, south and horizontal numbers match zone 1 in
    ''' every month; only temperature and HDD differ, so only those lines tell the two zones apart.
    ''' </summary>
    Public Sub SubSuncevoZracenjeReadBugarskaZona2()
        Dim I As Integer = 1           'januar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 0.5    'Te
        SuncevoZracenjeSever(I) = 22.9                        'severnio
        SuncevoZracenjeIstok(I) = 40.4                        'Istok
        SuncevoZracenjeZapad(I) = 40.4              'Zapad uvek je isto kao istok?
        SuncevoZracenjeJug(I) = 72.7                       'Jug
        SuncevoZracenjeHorizontalno(I) = 50.1            'Hor
        ' Colder than zone 1 in January (0.5 against 1.9 degrees), which gives the higher HDD of
        ' 604 against 561.
        SuncevoZracenjeHDD(I) = 604

        I = 2          'Februar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 0.9    'Te
        SuncevoZracenjeSever(I) = 34.8               'severnio
        SuncevoZracenjeIstok(I) = 59.2              'Istok
        SuncevoZracenjeZapad(I) = 59.2
        SuncevoZracenjeJug(I) = 95.6                       'Jug
        SuncevoZracenjeHorizontalno(I) = 81.2                      'Hor
        SuncevoZracenjeHDD(I) = 535

        I = 3          'Mart
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 4               'Te
        SuncevoZracenjeSever(I) = 47.7
        SuncevoZracenjeIstok(I) = 68.4              'Istok
        SuncevoZracenjeZapad(I) = 68.4
        SuncevoZracenjeJug(I) = 87.5                       'Jug
        SuncevoZracenjeHorizontalno(I) = 109
        SuncevoZracenjeHDD(I) = 496

        I = 4          'April
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 9.7   'Te
        SuncevoZracenjeSever(I) = 63.6
        SuncevoZracenjeIstok(I) = 85.5                      'Istok
        SuncevoZracenjeZapad(I) = 85.5
        SuncevoZracenjeJug(I) = 83.7
        SuncevoZracenjeHorizontalno(I) = 149.7
        SuncevoZracenjeHDD(I) = 269

        I = 5          'Maj
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 14.9   'Te
        SuncevoZracenjeSever(I) = 77.7
        SuncevoZracenjeIstok(I) = 108.3                      'Istok
        SuncevoZracenjeZapad(I) = 108.3
        SuncevoZracenjeJug(I) = 90.5                       'Jug
        SuncevoZracenjeHorizontalno(I) = 194.1
        SuncevoZracenjeHDD(I) = 0

        I = 6          'Jun
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 18.4   'Te
        SuncevoZracenjeSever(I) = 84.3
        SuncevoZracenjeIstok(I) = 122                      'Istok
        SuncevoZracenjeZapad(I) = 122
        SuncevoZracenjeJug(I) = 97.4                       'Jug
        SuncevoZracenjeHorizontalno(I) = 218                      'Hor
        SuncevoZracenjeHDD(I) = 0

        I = 7          'Jul
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 21        'Te
        SuncevoZracenjeSever(I) = 83.7
        SuncevoZracenjeIstok(I) = 126.4                   'Istok
        SuncevoZracenjeZapad(I) = 126.4
        SuncevoZracenjeJug(I) = 104.9                      'Jug
        SuncevoZracenjeHorizontalno(I) = 226.5                     'Hor
        SuncevoZracenjeHDD(I) = 0

        I = 8          'Avgust
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 20.7   'Te
        SuncevoZracenjeSever(I) = 75.9
        SuncevoZracenjeIstok(I) = 126.2                   'Istok
        SuncevoZracenjeZapad(I) = 126.2
        SuncevoZracenjeJug(I) = 126.5                      'Jug
        SuncevoZracenjeHorizontalno(I) = 226.5          'Hor
        SuncevoZracenjeHDD(I) = 0

        I = 9          'Septembar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 15.8    'Te
        SuncevoZracenjeSever(I) = 60.7
        SuncevoZracenjeIstok(I) = 104.5                       'Istok
        SuncevoZracenjeZapad(I) = 104.5
        SuncevoZracenjeJug(I) = 133.7                       'Jug
        SuncevoZracenjeHorizontalno(I) = 166.5
        SuncevoZracenjeHDD(I) = 0

        I = 10          'Oktobar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 11.6   'Te
        SuncevoZracenjeSever(I) = 40.9
        SuncevoZracenjeIstok(I) = 68                       'Istok
        SuncevoZracenjeZapad(I) = 68
        SuncevoZracenjeJug(I) = 104.3                       'Jug
        SuncevoZracenjeHorizontalno(I) = 97.2
        SuncevoZracenjeHDD(I) = 109

        I = 11          'Novembar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 6.3     'Te
        SuncevoZracenjeSever(I) = 26.1                   'severnio
        SuncevoZracenjeIstok(I) = 45.8                      'Istok
        SuncevoZracenjeZapad(I) = 45.8
        SuncevoZracenjeJug(I) = 80.6                     'Jug
        SuncevoZracenjeHorizontalno(I) = 58.3
        SuncevoZracenjeHDD(I) = 411


        I = 12          'Decembar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 0.7     'Te
        SuncevoZracenjeSever(I) = 20.2                 'severnio
        SuncevoZracenjeIstok(I) = 36.6                      'Istok
        SuncevoZracenjeZapad(I) = 36.6
        SuncevoZracenjeJug(I) = 67.8                     'Jug
        SuncevoZracenjeHorizontalno(I) = 43.9
        ' The yearly HDD here is 604 + 535 + 496 + 269 + 109 + 411 + 598 = 3022.
        SuncevoZracenjeHDD(I) = 598

    End Sub

    ''' <summary>
    ''' Same layout as the other Bulgarian zones, with its own numbers in every array, west again
    ''' written as the same literal as east.
    ''' </summary>
    Public Sub SubSuncevoZracenjeReadBugarskaZona3()
        Dim I As Integer = 1           'januar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 0.1    'Te
        SuncevoZracenjeSever(I) = 21.2                        'severnio
        SuncevoZracenjeIstok(I) = 36.8                        'Istok
        SuncevoZracenjeZapad(I) = 36.8              'Zapad uvek je isto kao istok?
        SuncevoZracenjeJug(I) = 66.3                       'Jug
        SuncevoZracenjeHorizontalno(I) = 45.5            'Hor
        SuncevoZracenjeHDD(I) = 586

        I = 2          'Februar
        ' A February mean of exactly 0 gives a temperature bar of zero height, so nothing shows
        ' for that month's sky-blue bar.
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 0               'Te
        SuncevoZracenjeSever(I) = 33.57               'severnio
        SuncevoZracenjeIstok(I) = 56.9              'Istok
        SuncevoZracenjeZapad(I) = 56.9
        SuncevoZracenjeJug(I) = 93                       'Jug
        SuncevoZracenjeHorizontalno(I) = 77.6                      'Hor
        SuncevoZracenjeHDD(I) = 532

        I = 3          'Mart
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 5.9               'Te
        SuncevoZracenjeSever(I) = 46.2
        SuncevoZracenjeIstok(I) = 67              'Istok
        SuncevoZracenjeZapad(I) = 67
        SuncevoZracenjeJug(I) = 87.1                       'Jug
        SuncevoZracenjeHorizontalno(I) = 105.9
        SuncevoZracenjeHDD(I) = 406

        I = 4          'April
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 12.5   'Te
        SuncevoZracenjeSever(I) = 62.4
        SuncevoZracenjeIstok(I) = 84.3                      'Istok
        SuncevoZracenjeZapad(I) = 84.3
        SuncevoZracenjeJug(I) = 83.8
        SuncevoZracenjeHorizontalno(I) = 147.1
        SuncevoZracenjeHDD(I) = 119

        I = 5          'Maj
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 17.4   'Te
        SuncevoZracenjeSever(I) = 76.8
        SuncevoZracenjeIstok(I) = 106.9                      'Istok
        SuncevoZracenjeZapad(I) = 106.9
        SuncevoZracenjeJug(I) = 90.2                       'Jug
        SuncevoZracenjeHorizontalno(I) = 191.6
        SuncevoZracenjeHDD(I) = 0

        I = 6          'Jun
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 21.4   'Te
        SuncevoZracenjeSever(I) = 83.4
        SuncevoZracenjeIstok(I) = 120.4                      'Istok
        SuncevoZracenjeZapad(I) = 120.4
        SuncevoZracenjeJug(I) = 96.7                       'Jug
        SuncevoZracenjeHorizontalno(I) = 215.4                      'Hor
        SuncevoZracenjeHDD(I) = 0

        I = 7          'Jul
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 24    'Te
        SuncevoZracenjeSever(I) = 82.7
        SuncevoZracenjeIstok(I) = 124.9                   'Istok
        SuncevoZracenjeZapad(I) = 124.9
        SuncevoZracenjeJug(I) = 104.7                      'Jug
        SuncevoZracenjeHorizontalno(I) = 217                     'Hor
        SuncevoZracenjeHDD(I) = 0

        I = 8          'Avgust
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 23.4   'Te
        SuncevoZracenjeSever(I) = 74.5
        SuncevoZracenjeIstok(I) = 125.2                   'Istok
        SuncevoZracenjeZapad(I) = 125.2
        SuncevoZracenjeJug(I) = 127.9                      'Jug
        SuncevoZracenjeHorizontalno(I) = 217          'Hor
        SuncevoZracenjeHDD(I) = 0

        I = 9          'Septembar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 19.2    'Te
        SuncevoZracenjeSever(I) = 58.7
        SuncevoZracenjeIstok(I) = 104.1                       'Istok
        SuncevoZracenjeZapad(I) = 104.1
        SuncevoZracenjeJug(I) = 136.5                       'Jug
        SuncevoZracenjeHorizontalno(I) = 164
        SuncevoZracenjeHDD(I) = 0

        I = 10          'Oktobar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 13.3   'Te
        SuncevoZracenjeSever(I) = 38.9
        SuncevoZracenjeIstok(I) = 66.6                       'Istok
        SuncevoZracenjeZapad(I) = 66.6
        SuncevoZracenjeJug(I) = 104.3                       'Jug
        SuncevoZracenjeHorizontalno(I) = 93.9
        SuncevoZracenjeHDD(I) = 72

        I = 11          'Novembar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 6.7     'Te
        SuncevoZracenjeSever(I) = 24.4                   'severnio
        SuncevoZracenjeIstok(I) = 42.8                      'Istok
        SuncevoZracenjeZapad(I) = 42.8
        SuncevoZracenjeJug(I) = 75.8                     'Jug
        SuncevoZracenjeHorizontalno(I) = 54
        SuncevoZracenjeHDD(I) = 369

        I = 12          'Decembar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 0.8     'Te
        SuncevoZracenjeSever(I) = 18.4                 'severnio
        SuncevoZracenjeIstok(I) = 32.6                      'Istok
        SuncevoZracenjeZapad(I) = 32.6
        SuncevoZracenjeJug(I) = 60.3                     'Jug
        SuncevoZracenjeHorizontalno(I) = 39.1
        ' The yearly HDD here is 586 + 532 + 406 + 119 + 72 + 369 + 564 = 2648.
        SuncevoZracenjeHDD(I) = 564

    End Sub

    ''' <summary>
    ''' Same layout as the other Bulgarian zones, with west written as the same literal as east.
    ''' </summary>
    Public Sub SubSuncevoZracenjeReadBugarskaZona4()
        Dim I As Integer = 1           'januar
        ' The January mean of -0.2 is below zero, so its bar is drawn downward: -0.2 times 5 is
        ' -1, a 1-pixel bar under the baseline.
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = -0.2    'Te
        SuncevoZracenjeSever(I) = 23                        'severnio
        SuncevoZracenjeIstok(I) = 40.6                        'Istok
        SuncevoZracenjeZapad(I) = 40.6              'Zapad uvek je isto kao istok?
        SuncevoZracenjeJug(I) = 73                       'Jug
        SuncevoZracenjeHorizontalno(I) = 50.6            'Hor
        SuncevoZracenjeHDD(I) = 595

        I = 2          'Februar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 1.3    'Te
        SuncevoZracenjeSever(I) = 33.7               'severnio
        SuncevoZracenjeIstok(I) = 54.9              'Istok
        SuncevoZracenjeZapad(I) = 54.9
        SuncevoZracenjeJug(I) = 87.2                       'Jug
        SuncevoZracenjeHorizontalno(I) = 76.5                      'Hor
        SuncevoZracenjeHDD(I) = 496

        I = 3          'Mart
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 5.7               'Te
        SuncevoZracenjeSever(I) = 49
        SuncevoZracenjeIstok(I) = 73.7              'Istok
        SuncevoZracenjeZapad(I) = 73.7
        SuncevoZracenjeJug(I) = 96.1                       'Jug
        SuncevoZracenjeHorizontalno(I) = 116.5
        SuncevoZracenjeHDD(I) = 412

        I = 4          'April
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 12.7   'Te
        SuncevoZracenjeSever(I) = 59.8
        SuncevoZracenjeIstok(I) = 76.5                      'Istok
        SuncevoZracenjeZapad(I) = 76.5
        SuncevoZracenjeJug(I) = 72.4
        SuncevoZracenjeHorizontalno(I) = 135
        SuncevoZracenjeHDD(I) = 157

        I = 5          'Maj
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 17.4   'Te
        SuncevoZracenjeSever(I) = 75.4
        SuncevoZracenjeIstok(I) = 102                      'Istok
        SuncevoZracenjeZapad(I) = 102
        SuncevoZracenjeJug(I) = 83.9                       'Jug
        SuncevoZracenjeHorizontalno(I) = 182.9
        SuncevoZracenjeHDD(I) = 0

        I = 6          'Jun
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 21.1   'Te
        SuncevoZracenjeSever(I) = 80.9
        SuncevoZracenjeIstok(I) = 111.8                      'Istok
        SuncevoZracenjeZapad(I) = 111.8
        SuncevoZracenjeJug(I) = 87.9                       'Jug
        SuncevoZracenjeHorizontalno(I) = 199                      'Hor
        SuncevoZracenjeHDD(I) = 0

        I = 7          'Jul
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 23.6    'Te
        SuncevoZracenjeSever(I) = 80.9
        SuncevoZracenjeIstok(I) = 114.3                   'Istok
        SuncevoZracenjeZapad(I) = 114.3
        SuncevoZracenjeJug(I) = 92.6                       'Jug
        SuncevoZracenjeHorizontalno(I) = 204.7                     'Hor
        SuncevoZracenjeHDD(I) = 0

        I = 8          'Avgust
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 23   'Te
        SuncevoZracenjeSever(I) = 74.2
        SuncevoZracenjeIstok(I) = 118                   'Istok
        SuncevoZracenjeZapad(I) = 118
        SuncevoZracenjeJug(I) = 115.2                       'Jug
        SuncevoZracenjeHorizontalno(I) = 206.8          'Hor
        SuncevoZracenjeHDD(I) = 0

        I = 9          'Septembar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 19.1    'Te
        SuncevoZracenjeSever(I) = 58
        SuncevoZracenjeIstok(I) = 93.9                       'Istok
        SuncevoZracenjeZapad(I) = 93.9
        SuncevoZracenjeJug(I) = 116.2                       'Jug
        SuncevoZracenjeHorizontalno(I) = 152
        SuncevoZracenjeHDD(I) = 0

        I = 10          'Oktobar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 12.8   'Te
        SuncevoZracenjeSever(I) = 39
        SuncevoZracenjeIstok(I) = 63.6                       'Istok
        SuncevoZracenjeZapad(I) = 63.6
        SuncevoZracenjeJug(I) = 96.4                       'Jug
        SuncevoZracenjeHorizontalno(I) = 91.7
        SuncevoZracenjeHDD(I) = 125

        I = 11          'Novembar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 6.2     'Te
        SuncevoZracenjeSever(I) = 24.7                   'severnio
        SuncevoZracenjeIstok(I) = 41.5                      'Istok
        SuncevoZracenjeZapad(I) = 41.5
        SuncevoZracenjeJug(I) = 71.8                     'Jug
        SuncevoZracenjeHorizontalno(I) = 53.7
        SuncevoZracenjeHDD(I) = 384

        I = 12          'Decembar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 0.4     'Te
        SuncevoZracenjeSever(I) = 19.7                  'severnio
        SuncevoZracenjeIstok(I) = 34.9                      'Istok
        SuncevoZracenjeZapad(I) = 34.9
        SuncevoZracenjeJug(I) = 64                    'Jug
        SuncevoZracenjeHorizontalno(I) = 42.3
        ' The yearly HDD here is 595 + 496 + 412 + 157 + 125 + 384 + 577 = 2746.
        SuncevoZracenjeHDD(I) = 577

    End Sub

    ''' <summary>
    ''' Same layout as the other Bulgarian zones, with west written as the same literal as east.
    ''' </summary>
    Public Sub SubSuncevoZracenjeReadBugarskaZona5()
        Dim I As Integer = 1           'januar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 2.2    'Te
        SuncevoZracenjeSever(I) = 23.9                       'severnio
        SuncevoZracenjeIstok(I) = 43                        'Istok
        SuncevoZracenjeZapad(I) = 43              'Zapad uvek je isto kao istok?
        SuncevoZracenjeJug(I) = 77.3                       'Jug
        SuncevoZracenjeHorizontalno(I) = 53.5            'Hor
        SuncevoZracenjeHDD(I) = 552

        I = 2          'Februar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 2.9    'Te
        SuncevoZracenjeSever(I) = 36.5              'severnio
        SuncevoZracenjeIstok(I) = 64.9              'Istok
        SuncevoZracenjeZapad(I) = 64.9
        SuncevoZracenjeJug(I) = 105.8                       'Jug
        SuncevoZracenjeHorizontalno(I) = 88.5                      'Hor
        SuncevoZracenjeHDD(I) = 479

        I = 3          'Mart
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 5.7               'Te
        SuncevoZracenjeSever(I) = 49.6
        SuncevoZracenjeIstok(I) = 74.9              'Istok
        SuncevoZracenjeZapad(I) = 74.9
        SuncevoZracenjeJug(I) = 97.1                       'Jug
        SuncevoZracenjeHorizontalno(I) = 118.7
        SuncevoZracenjeHDD(I) = 443

        I = 4          'April
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 10.9   'Te
        SuncevoZracenjeSever(I) = 65.6
        SuncevoZracenjeIstok(I) = 92.4                      'Istok
        SuncevoZracenjeZapad(I) = 92.4
        SuncevoZracenjeJug(I) = 91.5
        SuncevoZracenjeHorizontalno(I) = 161.4
        SuncevoZracenjeHDD(I) = 192

        I = 5          'Maj
        ' Written 16.0; the trailing zero does not change the stored Decimal value.
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 16.0   'Te
        SuncevoZracenjeSever(I) = 79.3
        SuncevoZracenjeIstok(I) = 115.5                      'Istok
        SuncevoZracenjeZapad(I) = 115.5
        SuncevoZracenjeJug(I) = 97.1                       'Jug
        SuncevoZracenjeHorizontalno(I) = 206.9
        SuncevoZracenjeHDD(I) = 0

        I = 6          'Jun
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 20.6   'Te
        SuncevoZracenjeSever(I) = 85.4
        SuncevoZracenjeIstok(I) = 129.3                      'Istok
        SuncevoZracenjeZapad(I) = 129.3
        SuncevoZracenjeJug(I) = 103.7                       'Jug
        SuncevoZracenjeHorizontalno(I) = 231.2                      'Hor
        SuncevoZracenjeHDD(I) = 0

        I = 7          'Jul
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 23.4    'Te
        SuncevoZracenjeSever(I) = 84.2
        SuncevoZracenjeIstok(I) = 133.9                   'Istok
        SuncevoZracenjeZapad(I) = 133.9
        SuncevoZracenjeJug(I) = 112                       'Jug
        SuncevoZracenjeHorizontalno(I) = 239.9                     'Hor
        SuncevoZracenjeHDD(I) = 0

        I = 8          'Avgust
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 23.1   'Te
        SuncevoZracenjeSever(I) = 75.6
        SuncevoZracenjeIstok(I) = 134.3                   'Istok
        SuncevoZracenjeZapad(I) = 134.3
        SuncevoZracenjeJug(I) = 136.8                      'Jug
        SuncevoZracenjeHorizontalno(I) = 233          'Hor
        SuncevoZracenjeHDD(I) = 0

        I = 9          'Septembar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 19.7    'Te
        SuncevoZracenjeSever(I) = 60.6
        SuncevoZracenjeIstok(I) = 113.3                       'Istok
        SuncevoZracenjeZapad(I) = 113.3
        SuncevoZracenjeJug(I) = 148.2                       'Jug
        SuncevoZracenjeHorizontalno(I) = 178.7
        SuncevoZracenjeHDD(I) = 0

        I = 10          'Oktobar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 14.5   'Te
        SuncevoZracenjeSever(I) = 41.8
        SuncevoZracenjeIstok(I) = 75.1                       'Istok
        SuncevoZracenjeZapad(I) = 75.1
        SuncevoZracenjeJug(I) = 117.4                       'Jug
        SuncevoZracenjeHorizontalno(I) = 106
        SuncevoZracenjeHDD(I) = 53

        I = 11          'Novembar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 9.4     'Te
        SuncevoZracenjeSever(I) = 27.2                   'severnio
        SuncevoZracenjeIstok(I) = 49.6                      'Istok
        SuncevoZracenjeZapad(I) = 49.6
        SuncevoZracenjeJug(I) = 87.7                     'Jug
        SuncevoZracenjeHorizontalno(I) = 62.8
        SuncevoZracenjeHDD(I) = 318

        I = 12          'Decembar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 4.6     'Te
        SuncevoZracenjeSever(I) = 21                 'severnio
        SuncevoZracenjeIstok(I) = 38.3                      'Istok
        SuncevoZracenjeZapad(I) = 38.3
        SuncevoZracenjeJug(I) = 70.8                     'Jug
        SuncevoZracenjeHorizontalno(I) = 46.3
        ' The yearly HDD here is 552 + 479 + 443 + 192 + 53 + 318 + 477 = 2514.
        SuncevoZracenjeHDD(I) = 477

    End Sub

    ''' <summary>
    ''' Same layout as the other Bulgarian zones. Zone 8 repeats many of these irradiation numbers
    ''' but not all of them, so the two subs cannot be merged without losing data.
    ''' </summary>
    Public Sub SubSuncevoZracenjeReadBugarskaZona6()

        Dim I As Integer = 1           'januar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 0.2    'Te
        SuncevoZracenjeSever(I) = 27.7                        'severnio
        SuncevoZracenjeIstok(I) = 58.5                        'Istok
        SuncevoZracenjeZapad(I) = 58.5              'Zapad uvek je isto kao istok?
        SuncevoZracenjeJug(I) = 109.5                       'Jug
        SuncevoZracenjeHorizontalno(I) = 69.5            'Hor
        SuncevoZracenjeHDD(I) = 614

        I = 2          'Februar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 1.8    'Te
        SuncevoZracenjeSever(I) = 38.5               'severnio
        SuncevoZracenjeIstok(I) = 71.8              'Istok
        SuncevoZracenjeZapad(I) = 71.8
        SuncevoZracenjeJug(I) = 118.4                       'Jug
        SuncevoZracenjeHorizontalno(I) = 96.9                      'Hor
        SuncevoZracenjeHDD(I) = 510

        I = 3          'Mart
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 6.9               'Te
        SuncevoZracenjeSever(I) = 53.3
        SuncevoZracenjeIstok(I) = 84.5              'Istok
        SuncevoZracenjeZapad(I) = 84.5
        SuncevoZracenjeJug(I) = 111.4                       'Jug
        SuncevoZracenjeHorizontalno(I) = 132.8
        SuncevoZracenjeHDD(I) = 406

        I = 4          'April
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 12.4   'Te
        SuncevoZracenjeSever(I) = 68.1
        SuncevoZracenjeIstok(I) = 97.9                      'Istok
        SuncevoZracenjeZapad(I) = 97.9
        SuncevoZracenjeJug(I) = 97.3
        SuncevoZracenjeHorizontalno(I) = 171
        ' April HDD of 58 is low compared with the neighbouring zones, so it adds little to the
        ' yearly total.
        SuncevoZracenjeHDD(I) = 58

        I = 5          'Maj
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 17.4   'Te
        SuncevoZracenjeSever(I) = 78.7
        SuncevoZracenjeIstok(I) = 111.1                      'Istok
        SuncevoZracenjeZapad(I) = 111.1
        SuncevoZracenjeJug(I) = 91.8                       'Jug
        SuncevoZracenjeHorizontalno(I) = 199.1
        SuncevoZracenjeHDD(I) = 0

        I = 6          'Jun
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 21.3   'Te
        SuncevoZracenjeSever(I) = 86.1
        SuncevoZracenjeIstok(I) = 130.2                      'Istok
        SuncevoZracenjeZapad(I) = 130.2
        SuncevoZracenjeJug(I) = 103.9                       'Jug
        SuncevoZracenjeHorizontalno(I) = 232.7                      'Hor
        SuncevoZracenjeHDD(I) = 0

        I = 7          'Jul
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 23.7    'Te
        SuncevoZracenjeSever(I) = 83.8
        SuncevoZracenjeIstok(I) = 125.6                   'Istok
        SuncevoZracenjeZapad(I) = 125.6
        SuncevoZracenjeJug(I) = 103.5                      'Jug
        SuncevoZracenjeHorizontalno(I) = 226.8                     'Hor
        SuncevoZracenjeHDD(I) = 0

        I = 8          'Avgust
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 23    'Te
        SuncevoZracenjeSever(I) = 76.7
        SuncevoZracenjeIstok(I) = 130.7                   'Istok
        SuncevoZracenjeZapad(I) = 130.7
        SuncevoZracenjeJug(I) = 129.6                      'Jug
        SuncevoZracenjeHorizontalno(I) = 228.2          'Hor
        SuncevoZracenjeHDD(I) = 0

        I = 9          'Septembar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 18.7    'Te
        SuncevoZracenjeSever(I) = 61.3
        SuncevoZracenjeIstok(I) = 111.1                       'Istok
        SuncevoZracenjeZapad(I) = 111.1
        SuncevoZracenjeJug(I) = 142                       'Jug
        SuncevoZracenjeHorizontalno(I) = 177.3
        SuncevoZracenjeHDD(I) = 0

        I = 10          'Oktobar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 12.8   'Te
        SuncevoZracenjeSever(I) = 44
        SuncevoZracenjeIstok(I) = 78.2                       'Istok
        SuncevoZracenjeZapad(I) = 78.2
        SuncevoZracenjeJug(I) = 121                       'Jug
        SuncevoZracenjeHorizontalno(I) = 111.1
        SuncevoZracenjeHDD(I) = 74

        I = 11          'Novembar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 7.4     'Te
        SuncevoZracenjeSever(I) = 29.7                   'severnio
        SuncevoZracenjeIstok(I) = 56.4                      'Istok
        SuncevoZracenjeZapad(I) = 56.4
        SuncevoZracenjeJug(I) = 100.5                     'Jug
        SuncevoZracenjeHorizontalno(I) = 70.9
        SuncevoZracenjeHDD(I) = 378

        I = 12          'Decembar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 1.9     'Te
        SuncevoZracenjeSever(I) = 18.5                 'severnio
        SuncevoZracenjeIstok(I) = 47                      'Istok
        SuncevoZracenjeZapad(I) = 47
        SuncevoZracenjeJug(I) = 88.5                     'Jug
        SuncevoZracenjeHorizontalno(I) = 55.3
        ' The yearly HDD here is 614 + 510 + 406 + 58 + 74 + 378 + 561 = 2601.
        SuncevoZracenjeHDD(I) = 561

    End Sub

    ''' <summary>
    ''' Same layout as the other Bulgarian zones, with west written as the same literal as east.
    ''' </summary>
    Public Sub SubSuncevoZracenjeReadBugarskaZona7()
        Dim I As Integer = 1           'januar
        ' A January mean of -0.4 gives a 2-pixel bar under the baseline at scale 5.
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = -0.4    'Te
        SuncevoZracenjeSever(I) = 22.9                        'severnio
        SuncevoZracenjeIstok(I) = 39.4                        'Istok
        SuncevoZracenjeZapad(I) = 39.4              'Zapad uvek je isto kao istok?
        SuncevoZracenjeJug(I) = 70.1                       'Jug
        SuncevoZracenjeHorizontalno(I) = 49.6            'Hor
        SuncevoZracenjeHDD(I) = 596

        I = 2          'Februar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 0.2    'Te
        SuncevoZracenjeSever(I) = 35               'severnio
        SuncevoZracenjeIstok(I) = 58.5              'Istok
        SuncevoZracenjeZapad(I) = 58.5
        SuncevoZracenjeJug(I) = 93.5                       'Jug
        SuncevoZracenjeHorizontalno(I) = 81                      'Hor
        SuncevoZracenjeHDD(I) = 522

        I = 3          'Mart
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 4.6               'Te
        SuncevoZracenjeSever(I) = 51.5              'severnio
        SuncevoZracenjeIstok(I) = 77.7              'Istok
        SuncevoZracenjeZapad(I) = 77.7
        SuncevoZracenjeJug(I) = 101.4                       'Jug
        SuncevoZracenjeHorizontalno(I) = 122.6
        SuncevoZracenjeHDD(I) = 441

        I = 4          'April
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 10.4   'Te
        SuncevoZracenjeSever(I) = 61.6
        SuncevoZracenjeIstok(I) = 79.7                      'Istok
        SuncevoZracenjeZapad(I) = 79.7
        SuncevoZracenjeJug(I) = 75.7
        SuncevoZracenjeHorizontalno(I) = 140.6
        SuncevoZracenjeHDD(I) = 207

        I = 5          'Maj
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 15.3   'Te
        SuncevoZracenjeSever(I) = 76.4
        SuncevoZracenjeIstok(I) = 103.9                      'Istok
        SuncevoZracenjeZapad(I) = 103.9
        SuncevoZracenjeJug(I) = 35.4                       'Jug
        SuncevoZracenjeHorizontalno(I) = 186.2
        SuncevoZracenjeHDD(I) = 0

        I = 6          'Jun
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 18.7   'Te
        SuncevoZracenjeSever(I) = 91.8
        SuncevoZracenjeIstok(I) = 113.4                      'Istok
        SuncevoZracenjeZapad(I) = 113.4
        SuncevoZracenjeJug(I) = 89.2                       'Jug
        SuncevoZracenjeHorizontalno(I) = 201.9                      'Hor
        SuncevoZracenjeHDD(I) = 0

        I = 7          'Jul
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 21.1    'Te
        SuncevoZracenjeSever(I) = 81.3
        SuncevoZracenjeIstok(I) = 115.9                   'Istok
        SuncevoZracenjeZapad(I) = 115.9
        SuncevoZracenjeJug(I) = 93.7                       'Jug
        SuncevoZracenjeHorizontalno(I) = 207.5                     'Hor
        SuncevoZracenjeHDD(I) = 0

        I = 8          'Avgust
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 20.7   'Te
        SuncevoZracenjeSever(I) = 75.3
        SuncevoZracenjeIstok(I) = 119.4                   'Istok
        SuncevoZracenjeZapad(I) = 119.4
        SuncevoZracenjeJug(I) = 116                       'Jug
        SuncevoZracenjeHorizontalno(I) = 209.6          'Hor
        SuncevoZracenjeHDD(I) = 0

        I = 9          'Septembar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 16.5    'Te
        SuncevoZracenjeSever(I) = 59.9
        SuncevoZracenjeIstok(I) = 96.7                       'Istok
        SuncevoZracenjeZapad(I) = 96.7
        SuncevoZracenjeJug(I) = 119.2                       'Jug
        SuncevoZracenjeHorizontalno(I) = 156.8
        SuncevoZracenjeHDD(I) = 0

        I = 10          'Oktobar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 11.2   'Te
        SuncevoZracenjeSever(I) = 41.2
        SuncevoZracenjeIstok(I) = 67.5                       'Istok
        SuncevoZracenjeZapad(I) = 67.5
        SuncevoZracenjeJug(I) = 102.4                       'Jug
        SuncevoZracenjeHorizontalno(I) = 97.5
        SuncevoZracenjeHDD(I) = 152


        I = 11          'Novembar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 5.1     'Te
        SuncevoZracenjeSever(I) = 25.1                   'severnio
        SuncevoZracenjeIstok(I) = 41                      'Istok
        SuncevoZracenjeZapad(I) = 41
        SuncevoZracenjeJug(I) = 70.1                     'Jug
        SuncevoZracenjeHorizontalno(I) = 53.7
        SuncevoZracenjeHDD(I) = 412


        I = 12          'Decembar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 0.4     'Te
        SuncevoZracenjeSever(I) = 18.5                  'severnio
        SuncevoZracenjeIstok(I) = 30.6                      'Istok
        SuncevoZracenjeZapad(I) = 30.6
        SuncevoZracenjeJug(I) = 55                    'Jug
        SuncevoZracenjeHorizontalno(I) = 38.1
        ' The yearly HDD here is 596 + 522 + 441 + 207 + 152 + 412 + 571 = 2901.
        SuncevoZracenjeHDD(I) = 571

    End Sub

    ''' <summary>
    ''' Same layout as the other Bulgarian zones. Most irradiation values equal zone 6's, but some
    ''' months differ, for example July east and west of 126.6 here against 125.6 there and November
    ''' north of 20.7 against 29.7.
    ''' </summary>
    Public Sub SubSuncevoZracenjeReadBugarskaZona8()
        Dim I As Integer = 1           'januar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 0.6    'Te
        SuncevoZracenjeSever(I) = 27.7                        'severnio
        SuncevoZracenjeIstok(I) = 58.5                        'Istok
        SuncevoZracenjeZapad(I) = 58.5              'Zapad uvek je isto kao istok?
        SuncevoZracenjeJug(I) = 109.5                       'Jug
        SuncevoZracenjeHorizontalno(I) = 69.5            'Hor
        SuncevoZracenjeHDD(I) = 570

        I = 2          'Februar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 2.4    'Te
        SuncevoZracenjeSever(I) = 38.5               'severnio
        SuncevoZracenjeIstok(I) = 71.8              'Istok
        SuncevoZracenjeZapad(I) = 71.8
        SuncevoZracenjeJug(I) = 118.4                       'Jug
        SuncevoZracenjeHorizontalno(I) = 96.9                      'Hor
        SuncevoZracenjeHDD(I) = 465

        I = 3          'Mart
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 6.9               'Te
        SuncevoZracenjeSever(I) = 53.3
        SuncevoZracenjeIstok(I) = 84.5              'Istok
        SuncevoZracenjeZapad(I) = 84.5
        SuncevoZracenjeJug(I) = 111.4                       'Jug
        SuncevoZracenjeHorizontalno(I) = 132.8
        SuncevoZracenjeHDD(I) = 375

        I = 4          'April
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 12.4   'Te
        SuncevoZracenjeSever(I) = 68.1
        SuncevoZracenjeIstok(I) = 97.9                      'Istok
        SuncevoZracenjeZapad(I) = 97.9
        SuncevoZracenjeJug(I) = 97.3
        SuncevoZracenjeHorizontalno(I) = 171
        ' April HDD of 52 and October HDD of 32 make the shoulder months small in this zone's
        ' total.
        SuncevoZracenjeHDD(I) = 52

        I = 5          'Maj
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 16.4   'Te
        SuncevoZracenjeSever(I) = 78.7
        SuncevoZracenjeIstok(I) = 111.1                      'Istok
        SuncevoZracenjeZapad(I) = 111.1
        SuncevoZracenjeJug(I) = 91.8                       'Jug
        SuncevoZracenjeHorizontalno(I) = 199.1
        SuncevoZracenjeHDD(I) = 0

        I = 6          'Jun
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 21   'Te
        SuncevoZracenjeSever(I) = 86.1
        SuncevoZracenjeIstok(I) = 130.2                      'Istok
        SuncevoZracenjeZapad(I) = 130.2
        SuncevoZracenjeJug(I) = 103.9                       'Jug
        SuncevoZracenjeHorizontalno(I) = 232.7                      'Hor
        SuncevoZracenjeHDD(I) = 0

        I = 7          'Jul
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 23.8    'Te
        SuncevoZracenjeSever(I) = 83.8
        SuncevoZracenjeIstok(I) = 126.6                   'Istok
        SuncevoZracenjeZapad(I) = 126.6
        SuncevoZracenjeJug(I) = 103.5                      'Jug
        SuncevoZracenjeHorizontalno(I) = 226.8                     'Hor
        SuncevoZracenjeHDD(I) = 0

        I = 8          'Avgust
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 23.5   'Te
        SuncevoZracenjeSever(I) = 76.7
        SuncevoZracenjeIstok(I) = 130.7                   'Istok
        SuncevoZracenjeZapad(I) = 130.7
        SuncevoZracenjeJug(I) = 129.6                      'Jug
        SuncevoZracenjeHorizontalno(I) = 228.2          'Hor
        SuncevoZracenjeHDD(I) = 0

        I = 9          'Septembar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 19.4    'Te
        SuncevoZracenjeSever(I) = 61.8
        SuncevoZracenjeIstok(I) = 111.1                       'Istok
        SuncevoZracenjeZapad(I) = 111.1
        SuncevoZracenjeJug(I) = 142                       'Jug
        SuncevoZracenjeHorizontalno(I) = 177.3
        SuncevoZracenjeHDD(I) = 0

        I = 10          'Oktobar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 13.6   'Te
        SuncevoZracenjeSever(I) = 44
        SuncevoZracenjeIstok(I) = 78.2                       'Istok
        SuncevoZracenjeZapad(I) = 78.2
        SuncevoZracenjeJug(I) = 121                       'Jug
        SuncevoZracenjeHorizontalno(I) = 111
        SuncevoZracenjeHDD(I) = 32

        I = 11          'Novembar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 7.9     'Te
        SuncevoZracenjeSever(I) = 20.7                   'severnio
        SuncevoZracenjeIstok(I) = 56.4                      'Istok
        SuncevoZracenjeZapad(I) = 56.4
        SuncevoZracenjeJug(I) = 100.5                     'Jug
        SuncevoZracenjeHorizontalno(I) = 70.9
        SuncevoZracenjeHDD(I) = 333

        I = 12          'Decembar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 2.8     'Te
        SuncevoZracenjeSever(I) = 23.5                 'severnio
        SuncevoZracenjeIstok(I) = 47                      'Istok
        SuncevoZracenjeZapad(I) = 47
        SuncevoZracenjeJug(I) = 88.5                     'Jug
        SuncevoZracenjeHorizontalno(I) = 55.3
        ' The yearly HDD here is 570 + 465 + 375 + 52 + 32 + 333 + 502 = 2329.
        SuncevoZracenjeHDD(I) = 502

    End Sub

    ''' <summary>
    ''' Same layout as the other Bulgarian zones, with west written as the same literal as east.
    ''' </summary>
    Public Sub SubSuncevoZracenjeReadBugarskaZona9()
        Dim I As Integer = 1           'januar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 2.2    'Te
        SuncevoZracenjeSever(I) = 28.6                        'severnio
        SuncevoZracenjeIstok(I) = 63.1                        'Istok
        SuncevoZracenjeZapad(I) = 63.1              'Zapad uvek je isto kao istok?
        SuncevoZracenjeJug(I) = 118.8                       'Jug
        SuncevoZracenjeHorizontalno(I) = 74.4            'Hor
        SuncevoZracenjeHDD(I) = 521

        I = 2          'Februar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 3.9    'Te
        SuncevoZracenjeSever(I) = 39.3               'severnio
        SuncevoZracenjeIstok(I) = 75.8              'Istok
        SuncevoZracenjeZapad(I) = 75.8
        SuncevoZracenjeJug(I) = 125.5                       'Jug
        SuncevoZracenjeHorizontalno(I) = 102.1                      'Hor
        SuncevoZracenjeHDD(I) = 423

        I = 3          'Mart
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 8.1               'Te
        SuncevoZracenjeSever(I) = 53.6
        SuncevoZracenjeIstok(I) = 89.3              'Istok
        SuncevoZracenjeZapad(I) = 89.3
        SuncevoZracenjeJug(I) = 119.2                       'Jug
        SuncevoZracenjeHorizontalno(I) = 139.4
        SuncevoZracenjeHDD(I) = 338

        I = 4          'April
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 13.4   'Te
        SuncevoZracenjeSever(I) = 68.6
        SuncevoZracenjeIstok(I) = 102.7                      'Istok
        SuncevoZracenjeZapad(I) = 102.7
        SuncevoZracenjeJug(I) = 103
        SuncevoZracenjeHorizontalno(I) = 178.8
        SuncevoZracenjeHDD(I) = 39

        I = 5          'Maj
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 18.1   'Te
        SuncevoZracenjeSever(I) = 79.4
        SuncevoZracenjeIstok(I) = 115.3                      'Istok
        SuncevoZracenjeZapad(I) = 115.3
        SuncevoZracenjeJug(I) = 95.5                       'Jug
        SuncevoZracenjeHorizontalno(I) = 206.6
        SuncevoZracenjeHDD(I) = 0

        I = 6          'Jun
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 22.1   'Te
        SuncevoZracenjeSever(I) = 86
        SuncevoZracenjeIstok(I) = 132.9                      'Istok
        SuncevoZracenjeZapad(I) = 132.9
        SuncevoZracenjeJug(I) = 106.1                       'Jug
        SuncevoZracenjeHorizontalno(I) = 237.6                      'Hor
        SuncevoZracenjeHDD(I) = 0

        I = 7          'Jul
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 24.6    'Te
        SuncevoZracenjeSever(I) = 83.7
        SuncevoZracenjeIstok(I) = 129.7                   'Istok
        SuncevoZracenjeZapad(I) = 129.7
        SuncevoZracenjeJug(I) = 106.1                      'Jug
        SuncevoZracenjeHorizontalno(I) = 232.4                     'Hor
        SuncevoZracenjeHDD(I) = 0

        I = 8          'Avgust
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 24.6   'Te
        SuncevoZracenjeSever(I) = 76
        SuncevoZracenjeIstok(I) = 133.9                   'Istok
        SuncevoZracenjeZapad(I) = 133.9
        SuncevoZracenjeJug(I) = 133.3                      'Jug
        SuncevoZracenjeHorizontalno(I) = 233.6          'Hor
        SuncevoZracenjeHDD(I) = 0

        I = 9          'Septembar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 20.8    'Te
        SuncevoZracenjeSever(I) = 61.5
        SuncevoZracenjeIstok(I) = 116.8                       'Istok
        SuncevoZracenjeZapad(I) = 116.8
        SuncevoZracenjeJug(I) = 151                       'Jug
        SuncevoZracenjeHorizontalno(I) = 185.1
        SuncevoZracenjeHDD(I) = 0

        I = 10          'Oktobar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 13.8   'Te
        SuncevoZracenjeSever(I) = 44.9
        SuncevoZracenjeIstok(I) = 83.1                       'Istok
        SuncevoZracenjeZapad(I) = 83.1
        SuncevoZracenjeJug(I) = 130.6                       'Jug
        SuncevoZracenjeHorizontalno(I) = 116.8
        SuncevoZracenjeHDD(I) = 31

        I = 11          'Novembar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 8.7     'Te
        SuncevoZracenjeSever(I) = 30.3                   'severnio
        SuncevoZracenjeIstok(I) = 61.1                      'Istok
        SuncevoZracenjeZapad(I) = 61.1
        SuncevoZracenjeJug(I) = 109.9                     'Jug
        SuncevoZracenjeHorizontalno(I) = 75.8
        SuncevoZracenjeHDD(I) = 309

        I = 12          'Decembar
        SuncevoZracenjeSrednjaMesecnaTemperatura(I) = 4     'Te
        SuncevoZracenjeSever(I) = 24.6                  'severnio
        SuncevoZracenjeIstok(I) = 51.8                      'Istok
        SuncevoZracenjeZapad(I) = 51.8
        SuncevoZracenjeJug(I) = 98.5                    'Jug
        SuncevoZracenjeHorizontalno(I) = 60.5
        ' The yearly HDD here is 521 + 423 + 338 + 39 + 31 + 309 + 465 = 2126, the smallest of the
        ' Bulgarian zones.
        SuncevoZracenjeHDD(I) = 465

    End Sub

    ''' <summary>
    ''' Draws one group of bars per month on PictureBox1, with the series drawn in a fixed order so
    ''' later ones paint over earlier ones: temperature (filled, wide), horizontal (outline), east,
    ''' south, west, north (filled, thin) and HDD (wide outline). Every bar grows up from a baseline
    ''' 30 pixels above the bottom; only temperature can hang below it. Positions and scales are
    ''' worked out again on every paint from the fields, so changing a field and calling Refresh is
    ''' enough to redraw.
    ''' </summary>
    Public Sub SubDrawChart(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

        ' All drawing uses the Graphics passed in by the Paint event, so this sub only works when
        ' called from a paint handler.
        Dim g As Graphics = e.Graphics

        ' Bar height in pixels before rounding, kept as Decimal so that fractional scales such as
        ' 0.5 are not lost until the Integer conversion.
        Dim Draw As Decimal

        Dim ScaleTeDrawClx As Decimal

        ' Position of the current series within a month's group: 1 for temperature, then 2 to 6
        ' for horizontal, east, south, west and north. It is raised after every series block,
        ' drawn or not, so hiding one series leaves its slot empty instead of shifting the bars
        ' that follow.
        Dim InterDraw As Integer = 1

        ' At the default ScaleDraw of 5 this is 0.5, so an HDD of 450 gives a bar 225 pixels tall
        ' and a horizontal value of 42.75 gives one 21 pixels tall after rounding.
        Dim ScaleDrawX As Decimal = ScaleDraw / 10

        ' Temperature uses its scale as it is, with no division by 10.
        ScaleTeDrawClx = ScaleTeDraw * 1

        ' Each month takes a 50-pixel slot; month i starts at xConstFirst + 50 * i.
        Dim xMultiplicator As Integer = 50

        ' Width of each thin bar; the step between thin bars is xShift + 1 = 4 pixels, leaving a
        ' 1-pixel gap.
        Dim xShift As Integer = 3

        ' Offsets the slots so that month 1 starts at x = 20, month 2 at 70 and month 12 at 570.
        Dim xConstFirst As Integer = -30

        ' The baseline sits 30 pixels above the bottom of the picture box and is read on every
        ' paint, so the chart follows the box when it is resized. For a 300-pixel-high box the
        ' baseline is at y = 270.
        Dim yConstFirst As Integer = PictureBox1.Height - 30

        ' One Rectangle per month, reused by every series; each block sets all four fields before
        ' drawing, so no values leak from one series to the next. Index 0 is never used.
        Dim Rec(12) As Rectangle

        ' Temperature is drawn first and filled, so the bars drawn after it lie on top of the
        ' sky-blue area.
        If DrawTaverBoolean = True Then
            For i As Integer = 1 To 12

                ' With InterDraw equal to 1 here this is the slot start: 20 for January, 70 for
                ' February.
                Rec(i).X = xConstFirst + i * xMultiplicator * InterDraw
                ' 36 pixels wide, so the bar covers the whole span where the five thin bars sit
                ' (offsets 8 to 27 in the slot).
                Rec(i).Width = xShift * 12
                ' Scaled mean temperature; June at 20.6 degrees and scale 5 gives 103.
                Draw = SuncevoZracenjeSrednjaMesecnaTemperatura(i) * ScaleTeDrawClx
                ' A negative value puts the bar's top edge on the baseline so it hangs downward;
                ' the height below uses the absolute value in both cases.
                If Draw < 0 Then
                    Rec(i).Y = yConstFirst
                Else
                    ' A positive bar's top edge is the baseline minus its height: with a baseline
                    ' of 270, 103 gives y = 167. The conversion rounds half to even, so 4.5
                    ' becomes 4.
                    Rec(i).Y = CType(yConstFirst - Draw, Integer)
                End If
                ' Math.Abs keeps the height positive for values below zero: -10.5 becomes 10.5,
                ' which rounds to even and gives 10.
                Rec(i).Height = CType(Math.Abs(Draw), Integer)
                ' Filled in sky blue; the thin bars drawn next lie on top of it.
                g.FillRectangle(Brushes.SkyBlue, Rec(i))
            Next
        End If

        ' Moves to slot position 2 for the horizontal series.
        InterDraw = InterDraw + 1

        ' The irradiation blocks have no branch for negative values; they take the value times
        ' ScaleDrawX directly as the height.
        If DrawHorBoolean = True Then
            For i As Integer = 1 To 12
                ' Thin bars start at slot start + 4 * InterDraw: for January with InterDraw 2 that
                ' is 20 + 8 = 28; east, south, west and north follow at 32, 36, 40 and 44.
                Rec(i).X = xConstFirst + i * xMultiplicator + (xShift + 1) * InterDraw
                Rec(i).Width = xShift
                ' Scaled by ScaleDraw / 10, so the one track bar sets the scale for all
                ' irradiation series and HDD together.
                Draw = SuncevoZracenjeHorizontalno(i) * ScaleDrawX
                ' Height is rounded half to even when converted to Integer: 21.375 gives 21.
                Rec(i).Height = CType(Draw, Integer)
                Rec(i).Y = CType(yConstFirst - Draw, Integer)
                ' Horizontal is drawn as a black outline, not filled, unlike the four facade
                ' series.
                g.DrawRectangle(Pens.Black, Rec(i))
            Next
        End If

        ' Moves to slot position 3 for the east series.
        InterDraw = InterDraw + 1

        If DrawEastBoolean = True Then
            For i As Integer = 1 To 12
                ' January east bar at 20 + 12 = 32.
                Rec(i).X = xConstFirst + i * xMultiplicator + (xShift + 1) * InterDraw
                Rec(i).Width = xShift
                Draw = SuncevoZracenjeIstok(i) * ScaleDrawX
                Rec(i).Height = CType(Draw, Integer)
                Rec(i).Y = CType(yConstFirst - Draw, Integer)
                ' Filled orange; drawn after the horizontal outline, so it lies on top of it where
                ' they meet.
                g.FillRectangle(Brushes.Orange, Rec(i))

            Next
        End If

        ' Moves to slot position 4 for the south series.
        InterDraw = InterDraw + 1

        If DrawSouthBoolean = True Then
            For i As Integer = 1 To 12
                ' January south bar at 20 + 16 = 36.
                Rec(i).X = xConstFirst + i * xMultiplicator + (xShift + 1) * InterDraw
                Rec(i).Width = xShift
                Draw = SuncevoZracenjeJug(i) * ScaleDrawX
                Rec(i).Height = CType(Draw, Integer)
                Rec(i).Y = CType(yConstFirst - Draw, Integer)
                ' Filled red.
                g.FillRectangle(Brushes.Red, Rec(i))
            Next
        End If

        ' Moves to slot position 5 for the west series.
        InterDraw = InterDraw + 1

        If DrawWestBoolean = True Then
            For i As Integer = 1 To 12
                ' January west bar at 20 + 20 = 40.
                Rec(i).X = xConstFirst + i * xMultiplicator + (xShift + 1) * InterDraw
                Rec(i).Width = xShift
                Draw = SuncevoZracenjeZapad(i) * ScaleDrawX
                Rec(i).Height = CType(Draw, Integer)
                Rec(i).Y = CType(yConstFirst - Draw, Integer)
                ' Filled green.
                g.FillRectangle(Brushes.Green, Rec(i))
            Next
        End If

        ' Moves to slot position 6 for the north series.
        InterDraw = InterDraw + 1

        If DrawNorthBoolean = True Then
            For i As Integer = 1 To 12
                ' January north bar at 20 + 24 = 44, ending at 47, still inside the temperature
                ' bar's 20 to 56 span.
                Rec(i).X = xConstFirst + i * xMultiplicator + (xShift + 1) * InterDraw
                Rec(i).Width = xShift
                Draw = SuncevoZracenjeSever(i) * ScaleDrawX
                Rec(i).Height = CType(Draw, Integer)
                Rec(i).Y = CType(yConstFirst - Draw, Integer)
                ' Filled blue.
                g.FillRectangle(Brushes.Blue, Rec(i))
            Next
        End If

        ' InterDraw reaches 7, but the HDD position below does not use it.
        InterDraw = InterDraw + 1
        If DrawHDDboolean = True Then
            For i As Integer = 1 To 12
                ' HDD starts 3 pixels left of the slot start: 17 for January.
                Rec(i).X = xConstFirst + i * xMultiplicator - xShift
                ' 42 pixels wide (17 to 59 for January), so the outline encloses the temperature
                ' bar and all five thin bars of its month.
                Rec(i).Width = xShift * 14
                ' Uses the same ScaleDrawX as irradiation: 450 HDD gives 225 pixels at the default
                ' scale, and 585 gives 292.5, which rounds to 292.
                Draw = SuncevoZracenjeHDD(i) * ScaleDrawX
                Rec(i).Height = CType(Draw, Integer)
                Rec(i).Y = CType(yConstFirst - Draw, Integer)
                ' Drawn last and only as a fuchsia outline, so it frames the month's group without
                ' hiding it.
                g.DrawRectangle(Pens.Fuchsia, Rec(i))

            Next

        End If

    End Sub

    ''' <summary>
    ''' Every repaint of PictureBox1, including those forced by Refresh in the control handlers,
    ''' redraws the whole chart from the current arrays and fields.
    ''' </summary>
    Private Sub PictureBox1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint

        ' Hands on the event's Graphics; SubDrawChart does not use sender.
        Call SubDrawChart(sender, e)

    End Sub

    ''' <summary>
    ''' Each check box handler follows the same pattern: copy the box's state into its Draw flag,
    ''' then repaint.
    ''' </summary>
    Private Sub CheckBoxHor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxHor.CheckedChanged
        ' sender.checked is a late-bound call that reads the CheckBox's Checked property at run
        ' time; it works only because the sender is the check box itself.
        DrawHorBoolean = sender.checked
        ' Refresh invalidates PictureBox1 and repaints it at once, so the bar disappears or
        ' returns straight away.
        PictureBox1.Refresh()

    End Sub

    ''' <summary>
    ''' Toggles the orange east bars; their slot stays empty when hidden.
    ''' </summary>
    Private Sub CheckBoxEast_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxEast.CheckedChanged
        DrawEastBoolean = sender.checked
        PictureBox1.Refresh()

    End Sub

    ''' <summary>
    ''' Toggles the red south bars.
    ''' </summary>
    Private Sub CheckBoxSouth_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSouth.CheckedChanged
        DrawSouthBoolean = sender.checked
        PictureBox1.Refresh()

    End Sub

    ''' <summary>
    ''' Toggles the green west bars.
    ''' </summary>
    Private Sub CheckBoxWest_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxWest.CheckedChanged
        DrawWestBoolean = sender.checked
        PictureBox1.Refresh()

    End Sub

    ''' <summary>
    ''' Toggles the blue north bars.
    ''' </summary>
    Private Sub CheckBoxNorth_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxNorth.CheckedChanged
        DrawNorthBoolean = sender.checked
        PictureBox1.Refresh()

    End Sub

    ''' <summary>
    ''' Toggles the fuchsia HDD outlines.
    ''' </summary>
    Private Sub CheckBoxHDD_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxHDD.CheckedChanged
        DrawHDDboolean = sender.checked
        PictureBox1.Refresh()

    End Sub

    ''' <summary>
    ''' The track bar position becomes ScaleDraw and is divided by 10 when drawing, so position 10
    ''' gives 1 pixel per unit and 5 gives 0.5. It scales irradiation and HDD together.
    ''' </summary>
    Private Sub TrackBarScale_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarScale.Scroll
        ' The Integer position is widened to Decimal; a position of 0 makes every irradiation and
        ' HDD bar zero pixels tall.
        ScaleDraw = TrackBarScale.Value
        PictureBox1.Refresh()

    End Sub

    ''' <summary>
    ''' Toggles the sky-blue temperature bars.
    ''' </summary>
    Private Sub CheckBoxTaver_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxTaver.CheckedChanged
        DrawTaverBoolean = sender.checked
        PictureBox1.Refresh()

    End Sub

    ''' <summary>
    ''' The track bar position becomes the temperature scale in pixels per degree, used without
    ''' division: position 8 turns 20.6 degrees into 164.8, drawn as 165 pixels.
    ''' </summary>
    Private Sub TrackBarTeScale_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarTeScale.Scroll
        ' Only temperature bars react to this scale; the other series keep using ScaleDraw.
        ScaleTeDraw = TrackBarTeScale.Value
        PictureBox1.Refresh()

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub
End Class

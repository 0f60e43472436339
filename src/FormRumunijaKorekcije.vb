''' <summary>
''' Lets the user pick a building material group and then one of its condition subgroups from two
''' combo boxes, and shows the matching correction coefficient from tables filled in code. On OK,
''' that coefficient is written back to the form named in SourceForm. Load must call SubDataLoad
''' before SubPopulateGrupa, because the combo boxes read the tables. Setting SelectedIndex to 0 in
''' each populate method triggers the matching SelectedIndexChanged handler. This chains group
''' selection to GrupaID, then to the subgroup list, then to PodrupaID and Kor, so a coefficient is
''' shown without user input.
''' </summary>
Public Class FormRumunijaKorekcije
    ''' <summary>
    ''' One-based group number, taken as the group combo's zero-based index plus one, so it matches
    ''' the row layout of Grupa, Podgrupa and Korekcija.
    ''' </summary>
    Public GrupaID As Integer
    ''' <summary>
    ''' Only slots 1 to 15 are filled; slot 0 and slots 16 to 20 stay Nothing.
    ''' </summary>
    Public Grupa(20) As String
    Public PodrupaID As Integer
    ''' <summary>
    ''' Indexed by group number and then subgroup number 1 to 3; group 4 fills only subgroup 1.
    ''' </summary>
    Public Podgrupa(20, 5) As String
    ''' <summary>
    ''' Coefficient for the current selection; ButtonOK_Click reads it, so it stays 0 until a
    ''' subgroup has been selected.
    ''' </summary>
    Public Kor As Decimal
    ''' <summary>
    ''' Parallel to Podgrupa: the same two indexes give the coefficient for that subgroup's text,
    ''' and unfilled cells stay 0.
    ''' </summary>
    Public Korekcija(20, 5) As Decimal
    ''' <summary>
    ''' Set by the caller before showing the form; only the value "FormM1" causes a write on OK.
    ''' </summary>
    Public SourceForm As String
    Private Sub FormRumunijaKorekcije_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        MdiParent = MDIParent1
        SubDataLoad()
        SubPopulateGrupa()
    End Sub

    ''' <summary>
    ''' Fills the lookup tables with fixed values; every row is one-based, to match GrupaID and
    ''' PodrupaID.
    ''' </summary>
    Public Sub SubDataLoad()
        Grupa(1) = "Zidărie din cărămidă sau blocuri ceramice"
        Grupa(2) = "Zidărie din blocuri de b.c.a. sau betoane uşoare"
        Grupa(3) = "Zidărie din piatră"
        Grupa(4) = "Beton armat"
        Grupa(5) = "Beton cu agregate uşoare"
        Grupa(6) = "Tencuială"
        Grupa(7) = "Pereţi din paiantă sau chirpici"
        Grupa(8) = "Vată minerală în vrac,saltele, pâsle"
        Grupa(9) = "Plăci rigide din vată minerală"
        Grupa(10) = "Polistiren expandat"
        Grupa(11) = "Polistiren extrudat"
        Grupa(12) = "Poliuretan rigid"
        Grupa(13) = "Spumă de poliuretan aplicată in situ"
        Grupa(14) = "Elemente din lemn"
        Grupa(15) = "Plăci din aşchii de lemn liate cu ciment"

        ' BrojGrupe is reassigned before each block, so each block's text and coefficients land in
        ' the same row.
        Dim BrojGrupe As Integer
        BrojGrupe = 1
        Podgrupa(BrojGrupe, 1) = "vechime >= 30 ani în stare uscată"
        Podgrupa(BrojGrupe, 2) = "afectată de condens"
        Podgrupa(BrojGrupe, 3) = "afectată de igrasie"
        Korekcija(BrojGrupe, 1) = 1.03
        Korekcija(BrojGrupe, 2) = 1.15
        Korekcija(BrojGrupe, 3) = 1.3
        BrojGrupe = 2
        Podgrupa(BrojGrupe, 1) = "vechime >= 20 ani în stare uscată"
        Podgrupa(BrojGrupe, 2) = "afectată de condens"
        Podgrupa(BrojGrupe, 3) = "afectată de igrasie"
        Korekcija(BrojGrupe, 1) = 1.05
        Korekcija(BrojGrupe, 2) = 1.15
        Korekcija(BrojGrupe, 3) = 1.3
        BrojGrupe = 3
        Podgrupa(BrojGrupe, 1) = "vechime >= 20 ani în stare uscată"
        Podgrupa(BrojGrupe, 2) = "afectată de condens"
        Podgrupa(BrojGrupe, 3) = "afectată de igrasie"
        Korekcija(BrojGrupe, 1) = 1.03
        Korekcija(BrojGrupe, 2) = 1.1
        Korekcija(BrojGrupe, 3) = 1.2
        ' Group 4 has a single subgroup; SubPopulatePodgrupa stops after one item for this group,
        ' so the empty cells are never listed.
        BrojGrupe = 4
        Podgrupa(BrojGrupe, 1) = "afectat de condens/igrasie"
        Korekcija(BrojGrupe, 1) = 1.1
        BrojGrupe = 5
        Podgrupa(BrojGrupe, 1) = "vechime >= 30 ani în stare uscată"
        Podgrupa(BrojGrupe, 2) = "afectat de condens"
        Podgrupa(BrojGrupe, 3) = "afectat de igrasie"
        Korekcija(BrojGrupe, 1) = 1.03
        Korekcija(BrojGrupe, 2) = 1.1
        Korekcija(BrojGrupe, 3) = 1.2
        BrojGrupe = 6
        Podgrupa(BrojGrupe, 1) = "vechime >= 30 ani în stare uscată"
        Podgrupa(BrojGrupe, 2) = "afectată de condens"
        Podgrupa(BrojGrupe, 3) = "afectată de igrasie"
        Korekcija(BrojGrupe, 1) = 1.03
        Korekcija(BrojGrupe, 2) = 1.1
        Korekcija(BrojGrupe, 3) = 1.3
        BrojGrupe = 7
        Podgrupa(BrojGrupe, 1) = "vechime >= 10 ani în stare uscată, fără degradări vizibile"
        Podgrupa(BrojGrupe, 2) = "în stare uscată, cu degradări vizibile (fisuri, exfolieri)"
        Podgrupa(BrojGrupe, 3) = "afectaţi de igrasie, condens"
        Korekcija(BrojGrupe, 1) = 1.1
        Korekcija(BrojGrupe, 2) = 1.15
        Korekcija(BrojGrupe, 3) = 1.3
        BrojGrupe = 8
        Podgrupa(BrojGrupe, 1) = "vechime >= 10 ani în stare uscată"
        Podgrupa(BrojGrupe, 2) = "afectată de condens"
        Podgrupa(BrojGrupe, 3) = "în stare umedă datorită infiltraţiilor de apă (în special la acoperişuri)"
        Korekcija(BrojGrupe, 1) = 1.15
        Korekcija(BrojGrupe, 2) = 1.3
        Korekcija(BrojGrupe, 3) = 1.6
        BrojGrupe = 9
        Podgrupa(BrojGrupe, 1) = "vechime >= 10 ani în stare uscată"
        Podgrupa(BrojGrupe, 2) = "afectată de condens"
        Podgrupa(BrojGrupe, 3) = "în stare umedă datorită infiltraţiilor de apă (în special la acoperişuri)"
        Korekcija(BrojGrupe, 1) = 1.1
        Korekcija(BrojGrupe, 2) = 1.2
        Korekcija(BrojGrupe, 3) = 1.3
        BrojGrupe = 10
        Podgrupa(BrojGrupe, 1) = "vechime >= 10 ani în stare uscată"
        Podgrupa(BrojGrupe, 2) = "afectată de condens"
        Podgrupa(BrojGrupe, 3) = "în stare umedă datorită infiltraţiilor de apă (în special la acoperişuri)"
        Korekcija(BrojGrupe, 1) = 1.05
        Korekcija(BrojGrupe, 2) = 1.1
        Korekcija(BrojGrupe, 3) = 1.15
        BrojGrupe = 11
        Podgrupa(BrojGrupe, 1) = "vechime >= 10 ani în stare uscată"
        Podgrupa(BrojGrupe, 2) = "afectată de condens"
        Podgrupa(BrojGrupe, 3) = "în stare umedă datorită infiltraţiilor de apă (în special la acoperişuri)"
        Korekcija(BrojGrupe, 1) = 1.02
        Korekcija(BrojGrupe, 2) = 1.05
        Korekcija(BrojGrupe, 3) = 1.1
        BrojGrupe = 12
        Podgrupa(BrojGrupe, 1) = "vechime >= 10 ani în stare uscată"
        Podgrupa(BrojGrupe, 2) = "afectată de condens"
        Podgrupa(BrojGrupe, 3) = "în stare umedă datorită infiltraţiilor de apă (în special la acoperişuri)"
        Korekcija(BrojGrupe, 1) = 1.1
        Korekcija(BrojGrupe, 2) = 1.15
        Korekcija(BrojGrupe, 3) = 1.25
        BrojGrupe = 13
        Podgrupa(BrojGrupe, 1) = "vechime >= 10 ani în stare uscată"
        Podgrupa(BrojGrupe, 2) = "cu degradări vizibile datorită expunerii la radiaţiile UV"
        Podgrupa(BrojGrupe, 3) = "în stare umedă datorită infiltraţiilor de apă (în special la acoperişuri)"
        Korekcija(BrojGrupe, 1) = 1.15
        Korekcija(BrojGrupe, 2) = 1.2
        Korekcija(BrojGrupe, 3) = 1.25
        BrojGrupe = 14
        Podgrupa(BrojGrupe, 1) = "vechime >= 10 ani în stare uscată, fără degradări vizibile"
        Podgrupa(BrojGrupe, 2) = "în stare uscată, cu degradări vizibile (fisuri,microorganisme)"
        Podgrupa(BrojGrupe, 3) = "în stare umedă"
        Korekcija(BrojGrupe, 1) = 1.1
        Korekcija(BrojGrupe, 2) = 1.2
        Korekcija(BrojGrupe, 3) = 1.3
        BrojGrupe = 15
        Podgrupa(BrojGrupe, 1) = "vechime >= 10 ani în stare uscată"
        Podgrupa(BrojGrupe, 2) = "afectate de condens"
        Podgrupa(BrojGrupe, 3) = "în stare umedă datorită infiltraţiilor de apă (în special la acoperişuri)"
        Korekcija(BrojGrupe, 1) = 1.1
        Korekcija(BrojGrupe, 2) = 1.2
        Korekcija(BrojGrupe, 3) = 1.3
    End Sub

    ''' <summary>
    ''' Lists Grupa(1) to Grupa(15) in order, so combo index k stands for group k + 1.
    ''' </summary>
    Public Sub SubPopulateGrupa()
        ComboBoxGrupa.Items.Clear()

        Dim i As Integer
        i = 1
        ' The bound of 16 matches the 15 groups filled in SubDataLoad; adding a group means
        ' raising it.
        While i < 16
            ComboBoxGrupa.Items.Add(Grupa(i))
            i = i + 1
        End While

        ' Selecting the first item raises ComboBoxGrupa_SelectedIndexChanged, which sets GrupaID
        ' to 1 and fills the subgroup list.
        ComboBoxGrupa.SelectedIndex = 0
    End Sub

    Private Sub ComboBoxGrupa_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBoxGrupa.SelectedIndexChanged
        ' sender is late-bound here. For example, choosing the third group gives index 2, so
        ' GrupaID becomes 3.
        GrupaID = sender.selectedindex + 1
        SubPopulatePodgrupa()
    End Sub


    ''' <summary>
    ''' Rebuilds the subgroup list for the current GrupaID; it relies on GrupaID being set first.
    ''' </summary>
    Public Sub SubPopulatePodgrupa()
        ComboBoxPodgrupa.Items.Clear()

        Dim i As Integer
        i = 1
        ' Adds subgroups 1 to 3. For GrupaID 4 the inner check leaves the loop when i reaches 2,
        ' so only one item is added.
        While i < 4
            If GrupaID = 4 Then
                If i > 1 Then
                    Exit While
                End If
            End If
            ComboBoxPodgrupa.Items.Add(Podgrupa(GrupaID, i))
            i = i + 1
        End While

        ' Selecting the first subgroup raises ComboBoxPodgrupa_SelectedIndexChanged, so Kor is
        ' refreshed every time the group changes.
        ComboBoxPodgrupa.SelectedIndex = 0
    End Sub

    Private Sub ComboBoxPodgrupa_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBoxPodgrupa.SelectedIndexChanged
        PodrupaID = sender.selectedindex + 1
        ' Example: group 8 with its second subgroup gives PodrupaID 2, so Kor = Korekcija(8, 2) =
        ' 1.3.
        Kor = Korekcija(GrupaID, PodrupaID)
        LabelKorekcija.Text = "Coeficient de majorare  c=" & Kor
    End Sub

    Private Sub ButtonOK_Click(sender As System.Object, e As System.EventArgs) Handles ButtonOK.Click
        ' Only the "FormM1" case does anything; the "MDIParent1" case and any other value leave
        ' Kor unused.
        Select Case SourceForm
            Case "FormM1"
                ' Kor is converted implicitly to text; the form itself stays open after this
                ' write.
                FormM1.TextBoxKorekcija.Text = Kor

            Case "MDIParent1"

        End Select
    End Sub


End Class

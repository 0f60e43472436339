' Exposes the inputs of one row edited on FormStaklenik1 as grouped properties, with
' CategoryAttribute from System.ComponentModel sorting them into the four sections a PropertyGrid
' would show. Every getter reads from MDIParent1.PodaciNew.PodaciStaklenik1 rather than from this
' class's own fields. Every setter writes its public field and puts the value into column "Column"
' plus the property's suffix of DataGridView1, at row Num - 1; most also copy it to a
' corresponding field on FormStaklenik1. Most setters then rerun some of SubCalculateFiSd,
' SubCalculateFiSi and SubCalculateSolarniDobiciZaGrejnuSezonu for the form's current Mesec.
' Several numeric setters first replace out-of-range input with a fixed fallback after a message
' box, so the row and Mesec used are whatever the form holds at the moment of assignment.
Imports System.ComponentModel
Imports EvdaRen.JezikNamespace

Public Class ClassStaklenik1

#Region " DEFINICIJA VLASNOSTI"

    ''' <summary>
    ''' Each public field keeps the value last assigned through its property setter. No getter reads
    ''' these fields, so a property shows the value held in MDIParent1.PodaciNew.PodaciStaklenik1,
    ''' and a setter does not itself write to that store.
    ''' </summary>
    Public Oznaka As String
    Public BrојKomada As Integer
    Public NacinProracuna As Integer
    Public Orijentacija As Integer
    Public Slika As String
    Public Ai_H As Decimal
    Public Ai_E As Decimal
    Public Ai_S As Decimal
    Public Ai_W As Decimal
    Public Ai_N As Decimal
    Public Ge As Decimal
    Public AlfaSi As Decimal
    Public Gw As Decimal
    Public Aw As Decimal
    Public Ap As Decimal
    Public Up As Decimal
    Public Rse As Decimal
    Public AlfaSp As Decimal
    Public Fu As Decimal
    Public Fs As Decimal
    Public Fce As Decimal
    Public Ffe As Decimal
    Public Fcw As Decimal
    Public Ffw As Decimal

    '1.General properties
    <CategoryAttribute("1. General"), Oznaka()> _
Property PropOznaka() As String
        Get
            ' Reads the shared data store, not the Oznaka field, so the value shown is whatever
            ' PodaciStaklenik1 holds.
            PropOznaka = MDIParent1.PodaciNew.PodaciStaklenik1.Oznaka
        End Get
        Set(ByVal Value As String)
            ' Changing the label only updates the grid cell and rewrites the code through
            ' SubWriteStaklenik1Code; no form field is set and no recalculation runs. The row
            ' index is Num - 1, so Num = 1 addresses grid row 0, and a Num of 0 would give -1,
            ' which the DataGridView indexer rejects.
            Oznaka = Value
            FormStaklenik1.DataGridView1("ColumnOznaka", FormStaklenik1.Num - 1).Value = Value
            FormStaklenik1.SubWriteStaklenik1Code()
        End Set
    End Property

    <CategoryAttribute("1. General"), BrojKomada()> _
Property PropBrојKomada() As Integer
        Get
            PropBrојKomada = MDIParent1.PodaciNew.PodaciStaklenik1.BrојKomada
        End Get
        Set(ByVal Value As Integer)
            ' Only SubCalculateSolarniDobiciZaGrejnuSezonu reruns after a count change;
            ' SubCalculateFiSd and SubCalculateFiSi are not called here.
            BrојKomada = Value
            FormStaklenik1.BrojKomada = BrојKomada
            FormStaklenik1.DataGridView1("ColumnBrojKomada", FormStaklenik1.Num - 1).Value = Value
            FormStaklenik1.SubWriteStaklenik1Code()
            FormStaklenik1.SubCalculateSolarniDobiciZaGrejnuSezonu()
        End Set
    End Property

    <CategoryAttribute("1. General"), NacinProracuna()> _
    Property PropNacinProracuna() As NacinProracunaID
        Get
            ' The store holds an Integer that Visual Basic converts to NacinProracunaID on return,
            ' so 0 shows as simple and 1 as complex.
            PropNacinProracuna = MDIParent1.PodaciNew.PodaciStaklenik1.NacinProracuna
        End Get
        Set(ByVal Value As NacinProracunaID)
            ' The enum is stored back as its Integer value and mirrored into NacinProracunaF,
            ' which the Fce, Ffe, Fcw and Ffw setters test for 1 before rerunning FiSd and FiSi.
            NacinProracuna = Value
            FormStaklenik1.NacinProracunaF = NacinProracuna
            FormStaklenik1.DataGridView1("ColumnNacinProracuna", FormStaklenik1.Num - 1).Value = NacinProracuna
            FormStaklenik1.SubWriteStaklenik1Code()

            ' Maps the method to the enabled state of GroupBoxDataljno: complex (1) enables it and
            ' simple (0) disables it. Any other integer matches no Case and leaves GrI False, so
            ' the box is disabled.
            Dim GrI As Boolean = False
            Select Case NacinProracuna
                Case 0
                    GrI = False
                Case 1
                    GrI = True
            End Select

            FormStaklenik1.GroupBoxDataljno.Enabled = GrI
            FormStaklenik1.SubCalculateFiSd(FormStaklenik1.Mesec, True)
            FormStaklenik1.SubCalculateFiSi(FormStaklenik1.Mesec, True)
            FormStaklenik1.SubCalculateSolarniDobiciZaGrejnuSezonu()

        End Set
    End Property

    ''' <summary>
    ''' Member order fixes the values as simple = 0 and complex = 1, matching the Case 0 and Case 1
    ''' branches above and the NacinProracunaF = 1 tests in the factor setters.
    ''' </summary>
    Enum NacinProracunaID
        simple
        complex
    End Enum

    <CategoryAttribute("1. General"), Orijentacija()> _
    Property PropOrijentacija() As OrijentacijaID
        Get
            PropOrijentacija = MDIParent1.PodaciNew.PodaciStaklenik1.Orijentacija
        End Get
        Set(ByVal Value As OrijentacijaID)
            ' The enum value itself is stored, so the field receives 0, 90, 180 or 270 rather than
            ' an index from 0 to 3. Choosing W stores 270 here, in OrijentacijaID on the form and
            ' in the grid cell.
            Orijentacija = Value
            FormStaklenik1.OrijentacijaID = Orijentacija
            FormStaklenik1.DataGridView1("ColumnOrijentacija", FormStaklenik1.Num - 1).Value = Value
            FormStaklenik1.SubWriteStaklenik1Code()
            ' SubOrijentacijaImage receives the same stored value before FiSd, FiSi and the season
            ' total are recomputed.
            FormStaklenik1.SubOrijentacijaImage(Orijentacija)

            FormStaklenik1.SubCalculateFiSd(FormStaklenik1.Mesec, True)
            FormStaklenik1.SubCalculateFiSi(FormStaklenik1.Mesec, True)
            FormStaklenik1.SubCalculateSolarniDobiciZaGrejnuSezonu()

        End Set
    End Property

    ''' <summary>
    ''' The explicit values step by 90 in the order N, E, S, W, so any code that reads the stored
    ''' Integer gets these values and never 1, 2 or 3.
    ''' </summary>
    Enum OrijentacijaID
        N = 0
        E = 90
        S = 180
        W = 270
    End Enum

    <CategoryAttribute("1. General"), Slika()> _
Property PropSlika() As String
        Get
            PropSlika = MDIParent1.PodaciNew.PodaciStaklenik1.Slika
        End Get
        Set(ByVal Value As String)

            ' The picture name is copied to the form and the grid and written into the code, with
            ' no recalculation.
            Slika = Value
            FormStaklenik1.Slika = Slika
            FormStaklenik1.DataGridView1("ColumnSlika", FormStaklenik1.Num - 1).Value = Value
            FormStaklenik1.SubWriteStaklenik1Code()


        End Set
    End Property

    '2. exterior parts properties
    <CategoryAttribute("2. exterior parts"), Horizontalna()> _
Property PropAi_H() As Decimal
        Get
            PropAi_H = MDIParent1.PodaciNew.PodaciStaklenik1.Ai_H
        End Get
        Set(ByVal Value As Decimal)

            ' Each of the five Ai_ setters (H, E, S, W and N) stores its value without a range
            ' check, so negative input is kept as is. They then rerun only SubCalculateFiSi and
            ' the season total, not SubCalculateFiSd.
            Ai_H = Value
            FormStaklenik1.Ai_H = Ai_H
            FormStaklenik1.DataGridView1("ColumnAi_H", FormStaklenik1.Num - 1).Value = Value
            FormStaklenik1.SubWriteStaklenik1Code()
            FormStaklenik1.SubCalculateFiSi(FormStaklenik1.Mesec, True)
            FormStaklenik1.SubCalculateSolarniDobiciZaGrejnuSezonu()
        End Set
    End Property

    <CategoryAttribute("2. exterior parts"), Istok()> _
Property PropAi_E() As Decimal
        Get
            PropAi_E = MDIParent1.PodaciNew.PodaciStaklenik1.Ai_E
        End Get

        Set(ByVal Value As Decimal)

            ' Same sequence as Ai_H: form field, grid cell, code rewrite, FiSi, then the season
            ' total.
            Ai_E = Value
            FormStaklenik1.Ai_E = Ai_E
            FormStaklenik1.DataGridView1("ColumnAi_E", FormStaklenik1.Num - 1).Value = Value
            FormStaklenik1.SubWriteStaklenik1Code()
            FormStaklenik1.SubCalculateFiSi(FormStaklenik1.Mesec, True)
            FormStaklenik1.SubCalculateSolarniDobiciZaGrejnuSezonu()
        End Set
    End Property

    <CategoryAttribute("2. exterior parts"), Jug()> _
Property PropAi_S() As Decimal
        Get
            PropAi_S = MDIParent1.PodaciNew.PodaciStaklenik1.Ai_S
        End Get

        Set(ByVal Value As Decimal)

            Ai_S = Value
            FormStaklenik1.Ai_S = Ai_S
            FormStaklenik1.DataGridView1("ColumnAi_S", FormStaklenik1.Num - 1).Value = Value
            FormStaklenik1.SubWriteStaklenik1Code()
            FormStaklenik1.SubCalculateFiSi(FormStaklenik1.Mesec, True)
            FormStaklenik1.SubCalculateSolarniDobiciZaGrejnuSezonu()
        End Set
    End Property

    <CategoryAttribute("2. exterior parts"), Zapad()> _
Property PropAi_W() As Decimal
        Get
            PropAi_W = MDIParent1.PodaciNew.PodaciStaklenik1.Ai_W
        End Get

        Set(ByVal Value As Decimal)

            Ai_W = Value
            FormStaklenik1.Ai_W = Ai_W
            FormStaklenik1.DataGridView1("ColumnAi_W", FormStaklenik1.Num - 1).Value = Value
            FormStaklenik1.SubWriteStaklenik1Code()
            FormStaklenik1.SubCalculateFiSi(FormStaklenik1.Mesec, True)
            FormStaklenik1.SubCalculateSolarniDobiciZaGrejnuSezonu()
        End Set
    End Property

    <CategoryAttribute("2. exterior parts"), Sever()> _
Property PropAi_N() As Decimal
        Get
            PropAi_N = MDIParent1.PodaciNew.PodaciStaklenik1.Ai_N
        End Get
        Set(ByVal Value As Decimal)

            Ai_N = Value
            FormStaklenik1.Ai_N = Ai_N
            FormStaklenik1.DataGridView1("ColumnAi_N", FormStaklenik1.Num - 1).Value = Value
            FormStaklenik1.SubWriteStaklenik1Code()
            FormStaklenik1.SubCalculateFiSi(FormStaklenik1.Mesec, True)
            FormStaklenik1.SubCalculateSolarniDobiciZaGrejnuSezonu()
        End Set
    End Property

    <CategoryAttribute("2. exterior parts"), Ge()> _
Property PropGe() As Decimal
        Get
            PropGe = MDIParent1.PodaciNew.PodaciStaklenik1.Ge
        End Get

        Set(ByVal Value As Decimal)

            ' The value is checked after it is stored, and the fallback replaces both the field
            ' and Value, so the grid cell below shows the corrected number rather than the
            ' rejected one.
            Ge = Value

            ' The accepted range is 0 to 0.9 inclusive. For example, 1.2 triggers the message and
            ' becomes 0.6, while 0.9 passes unchanged.
            If Ge > 0.9 Then
                MsgBox("g.e < 0.9 ")
                Value = 0.6
                Ge = Value
            End If

            ' Negative input gets the same 0.6 fallback, so input outside the range on either side
            ' ends as one value.
            If Ge < 0 Then
                MsgBox("g.e > 0 ")
                Value = 0.6
                Ge = Value
            End If

            ' This setter does not call SubWriteStaklenik1Code, unlike the label, count and area
            ' setters, and goes straight to recomputing FiSd, FiSi and the season total.
            FormStaklenik1.Ge = Ge
            FormStaklenik1.DataGridView1("ColumnGe", FormStaklenik1.Num - 1).Value = Value

            FormStaklenik1.SubCalculateFiSd(FormStaklenik1.Mesec, True)
            FormStaklenik1.SubCalculateFiSi(FormStaklenik1.Mesec, True)
            FormStaklenik1.SubCalculateSolarniDobiciZaGrejnuSezonu()
        End Set
    End Property

    <CategoryAttribute("2. exterior parts"), AlfaSi()> _
Property PropAlfaSi() As Decimal
        Get
            PropAlfaSi = MDIParent1.PodaciNew.PodaciStaklenik1.AlfaSi
        End Get

        Set(ByVal Value As Decimal)
            AlfaSi = Value

            ' Uses the same 0 to 0.9 window as Ge but with a fallback of 0.8, so -0.1 becomes 0.8.
            ' Afterwards only FiSi and the season total rerun, not FiSd.
            If AlfaSi > 0.9 Then
                MsgBox("α.si < 0.9 ")
                Value = 0.8
                AlfaSi = Value
            End If

            If AlfaSi < 0 Then
                MsgBox("α.si > 0 ")
                Value = 0.8
                AlfaSi = Value
            End If

            FormStaklenik1.AlfaSi = AlfaSi
            FormStaklenik1.DataGridView1("ColumnAlfaSi", FormStaklenik1.Num - 1).Value = Value
            FormStaklenik1.SubCalculateFiSi(FormStaklenik1.Mesec, True)
            FormStaklenik1.SubCalculateSolarniDobiciZaGrejnuSezonu()
        End Set
    End Property

    '3. interior parts properties
    <CategoryAttribute("3. interior parts"), Gw()> _
Property PropGw() As Decimal
        Get
            PropGw = MDIParent1.PodaciNew.PodaciStaklenik1.Gw
        End Get
        Set(ByVal Value As Decimal)
            Gw = Value

            ' Uses the same window and 0.6 fallback as Ge, followed by FiSd, FiSi and the season
            ' total.
            If Gw > 0.9 Then
                MsgBox("g.w < 0.9 ")
                Value = 0.6
                Gw = Value
            End If

            If Gw < 0 Then
                MsgBox("g.w > 0 ")
                Value = 0.6
                Gw = Value
            End If

            FormStaklenik1.Gw = Gw
            FormStaklenik1.DataGridView1("ColumnGw", FormStaklenik1.Num - 1).Value = Value

            FormStaklenik1.SubCalculateFiSd(FormStaklenik1.Mesec, True)
            FormStaklenik1.SubCalculateFiSi(FormStaklenik1.Mesec, True)
            FormStaklenik1.SubCalculateSolarniDobiciZaGrejnuSezonu()

        End Set
    End Property

    <CategoryAttribute("3. interior parts"), Aw()> _
Property PropAw() As Decimal
        Get
            PropAw = MDIParent1.PodaciNew.PodaciStaklenik1.Aw
        End Get
        Set(ByVal Value As Decimal)
            Aw = Value
            FormStaklenik1.Aw = Aw
            FormStaklenik1.DataGridView1("ColumnAw", FormStaklenik1.Num - 1).Value = Value
            FormStaklenik1.SubWriteStaklenik1Code()

            ' After the code rewrite, the diagram switches to resource Staklenik1_Wint, and
            ' Refresh redraws it at once rather than waiting for the next paint. The Ap, Up and
            ' Rse setters switch to Staklenik1_Zint instead.
            FormStaklenik1.PictureBoxStaklenik.Image = My.Resources.Staklenik1_Wint
            FormStaklenik1.PictureBoxStaklenik.Refresh()

            FormStaklenik1.SubCalculateFiSd(FormStaklenik1.Mesec, True)
            FormStaklenik1.SubCalculateFiSi(FormStaklenik1.Mesec, True)
            FormStaklenik1.SubCalculateSolarniDobiciZaGrejnuSezonu()
        End Set
    End Property

    <CategoryAttribute("3. interior parts"), Ap()> _
Property PropAp() As Decimal
        Get
            PropAp = MDIParent1.PodaciNew.PodaciStaklenik1.Ap
        End Get
        Set(ByVal Value As Decimal)

            Ap = Value
            FormStaklenik1.Ap = Ap
            FormStaklenik1.DataGridView1("ColumnAp", FormStaklenik1.Num - 1).Value = Value
            FormStaklenik1.SubWriteStaklenik1Code()

            FormStaklenik1.PictureBoxStaklenik.Image = My.Resources.Staklenik1_Zint
            FormStaklenik1.PictureBoxStaklenik.Refresh()

            FormStaklenik1.SubCalculateFiSd(FormStaklenik1.Mesec, True)
            FormStaklenik1.SubCalculateFiSi(FormStaklenik1.Mesec, True)
            FormStaklenik1.SubCalculateSolarniDobiciZaGrejnuSezonu()
        End Set
    End Property

    <CategoryAttribute("3. interior parts"), Up()> _
Property PropUp() As Decimal
        Get
            PropUp = MDIParent1.PodaciNew.PodaciStaklenik1.Up
        End Get
        Set(ByVal Value As Decimal)
            Up = Value

            ' Only a lower bound applies: any negative value becomes 0.3, and there is no upper
            ' limit.
            If Up < 0 Then
                MsgBox("Up > 0 ")
                Value = 0.3
                Up = Value
            End If

            FormStaklenik1.Up = Up
            FormStaklenik1.DataGridView1("ColumnUp", FormStaklenik1.Num - 1).Value = Value
            FormStaklenik1.SubWriteStaklenik1Code()

            FormStaklenik1.PictureBoxStaklenik.Image = My.Resources.Staklenik1_Zint
            FormStaklenik1.PictureBoxStaklenik.Refresh()

            FormStaklenik1.SubCalculateFiSd(FormStaklenik1.Mesec, True)
            FormStaklenik1.SubCalculateFiSi(FormStaklenik1.Mesec, True)
            FormStaklenik1.SubCalculateSolarniDobiciZaGrejnuSezonu()
        End Set
    End Property

    <CategoryAttribute("3. interior parts"), Rse()> _
Property PropRse() As Decimal
        Get
            PropRse = MDIParent1.PodaciNew.PodaciStaklenik1.Rse
        End Get
        Set(ByVal Value As Decimal)
            Rse = Value

            ' Only a lower bound applies here too, with a fallback of 0.04; zero is accepted.
            If Rse < 0 Then
                MsgBox("Rse > 0 ")
                Value = 0.04
                Rse = Value
            End If

            FormStaklenik1.Rse = Rse
            FormStaklenik1.DataGridView1("ColumnRse", FormStaklenik1.Num - 1).Value = Value
            FormStaklenik1.SubWriteStaklenik1Code()

            FormStaklenik1.PictureBoxStaklenik.Image = My.Resources.Staklenik1_Zint
            FormStaklenik1.PictureBoxStaklenik.Refresh()

            FormStaklenik1.SubCalculateFiSd(FormStaklenik1.Mesec, True)
            FormStaklenik1.SubCalculateFiSi(FormStaklenik1.Mesec, True)
            FormStaklenik1.SubCalculateSolarniDobiciZaGrejnuSezonu()
        End Set
    End Property

    <CategoryAttribute("3. interior parts"), AlfaSp()> _
Property PropAlfaSp() As Decimal
        Get
            PropAlfaSp = MDIParent1.PodaciNew.PodaciStaklenik1.AlfaSp
        End Get
        Set(ByVal Value As Decimal)

            AlfaSp = Value

            ' Uses the 0 to 0.9 window and 0.8 fallback of AlfaSi, but this setter reruns FiSd as
            ' well as FiSi.
            If AlfaSp > 0.9 Then
                MsgBox("α.sp < 0.9 ")
                Value = 0.8
                AlfaSp = Value
            End If

            If AlfaSp < 0 Then
                MsgBox("α.sp > 0 ")
                Value = 0.8
                AlfaSp = Value
            End If

            FormStaklenik1.AlfaSp = AlfaSp
            FormStaklenik1.DataGridView1("ColumnAlfaSp", FormStaklenik1.Num - 1).Value = Value
            FormStaklenik1.SubCalculateFiSd(FormStaklenik1.Mesec, True)
            FormStaklenik1.SubCalculateFiSi(FormStaklenik1.Mesec, True)
            FormStaklenik1.SubCalculateSolarniDobiciZaGrejnuSezonu()
        End Set
    End Property

    <CategoryAttribute("4. complex calculation data"), Fu()> _
   Property PropFu() As Decimal
        Get
            PropFu = MDIParent1.PodaciNew.PodaciStaklenik1.Fu
        End Get
        Set(ByVal Value As Decimal)

            Fu = Value

            ' The limits are 0 to 1, with a different fallback for each side: 1.5 becomes 0.8,
            ' while -0.2 becomes 0.5.
            If Fu > 1 Then
                MsgBox("Fu < 1 ")
                Value = 0.8
                Fu = Value
            End If

            If Fu < 0 Then
                MsgBox("Fu > 0 ")
                Value = 0.5
                Fu = Value
            End If


            FormStaklenik1.Fu = Fu
            FormStaklenik1.DataGridView1("ColumnFu", FormStaklenik1.Num - 1).Value = Value
            ' Fu is not gated on NacinProracunaF, so FiSi reruns under either method.
            FormStaklenik1.SubCalculateFiSi(FormStaklenik1.Mesec, True)
            FormStaklenik1.SubCalculateSolarniDobiciZaGrejnuSezonu()
        End Set
    End Property

    <CategoryAttribute("4. complex calculation data"), Fs()> _
    ReadOnly Property PropFs() As String
        Get
            ' With no setter, a PropertyGrid would show Fs as read-only; its value comes only from
            ' the shared store.
            PropFs = MDIParent1.PodaciNew.PodaciStaklenik1.Fs
        End Get
    End Property

    <CategoryAttribute("4. complex calculation data"), Fce()> _
Property PropFce() As Decimal
        Get
            PropFce = MDIParent1.PodaciNew.PodaciStaklenik1.Fce
        End Get
        Set(ByVal Value As Decimal)
            Fce = Value

            ' Both bounds are tested in one condition with a single fallback: 1.3 and -0.1 both
            ' become 0.8, while 0 and 1 pass.
            If Fce > 1 Or Fce < 0 Then
                MsgBox("Correct Fce Input ")
                Value = 0.8
                Fce = Value
            End If

            FormStaklenik1.Fce = Fce
            FormStaklenik1.DataGridView1("ColumnFce", FormStaklenik1.Num - 1).Value = Value

            ' SubFaktor1 runs under either method, after Fce reaches the form and before any
            ' recalculation. Ffe calls the same routine, while Fcw and Ffw call SubFaktor2.
            FormStaklenik1.SubFaktor1()

            ' FiSd and FiSi are rerun only when NacinProracunaF is 1 (complex); under simple, only
            ' the season total is recomputed.
            If FormStaklenik1.NacinProracunaF = 1 Then

                FormStaklenik1.SubCalculateFiSd(FormStaklenik1.Mesec, True)
                FormStaklenik1.SubCalculateFiSi(FormStaklenik1.Mesec, True)

            End If
            FormStaklenik1.SubCalculateSolarniDobiciZaGrejnuSezonu()
        End Set
    End Property

    <CategoryAttribute("4. complex calculation data"), Ffe()> _
Property PropFfe() As Decimal
        Get
            PropFfe = MDIParent1.PodaciNew.PodaciStaklenik1.Ffe
        End Get
        Set(ByVal Value As Decimal)

            Ffe = Value

            If Ffe > 1 Or Ffe < 0 Then
                MsgBox("Correct Ffe Input ")
                Value = 0.8
                Ffe = Value
            End If

            FormStaklenik1.Ffe = Ffe
            FormStaklenik1.DataGridView1("ColumnFfe", FormStaklenik1.Num - 1).Value = Value

            ' Follows the same order as Fce: SubFaktor1, then FiSd and FiSi only under complex,
            ' then the season total.
            FormStaklenik1.SubFaktor1()

            If FormStaklenik1.NacinProracunaF = 1 Then
                FormStaklenik1.SubCalculateFiSd(FormStaklenik1.Mesec, True)
                FormStaklenik1.SubCalculateFiSi(FormStaklenik1.Mesec, True)
            End If

            FormStaklenik1.SubCalculateSolarniDobiciZaGrejnuSezonu()
        End Set
    End Property

    <CategoryAttribute("4. complex calculation data"), Fcw()> _
Property PropFcw() As Decimal
        Get
            PropFcw = MDIParent1.PodaciNew.PodaciStaklenik1.Fcw
        End Get
        Set(ByVal Value As Decimal)

            Fcw = Value

            If Fcw > 1 Or Fcw < 0 Then
                MsgBox("Correct Fcw Input ")
                Value = 0.8
                Fcw = Value
            End If

            FormStaklenik1.Fcw = Fcw
            FormStaklenik1.DataGridView1("ColumnFcw", FormStaklenik1.Num - 1).Value = Value

            ' Fcw and Ffw both call SubFaktor2, just as Fce and Ffe both call SubFaktor1. The
            ' range check and the complex-only recalculation follow the Fce pattern.
            FormStaklenik1.SubFaktor2()

            If FormStaklenik1.NacinProracunaF = 1 Then
                FormStaklenik1.SubCalculateFiSd(FormStaklenik1.Mesec, True)
                FormStaklenik1.SubCalculateFiSi(FormStaklenik1.Mesec, True)
            End If

            FormStaklenik1.SubCalculateSolarniDobiciZaGrejnuSezonu()
        End Set
    End Property

    <CategoryAttribute("4. complex calculation data"), Ffw()> _
    Property PropFfw() As Decimal
        Get
            PropFfw = MDIParent1.PodaciNew.PodaciStaklenik1.Ffw
        End Get
        Set(ByVal Value As Decimal)

            Ffw = Value

            ' Uses the same single 0 to 1 check and 0.8 fallback as Fce, Ffe and Fcw.
            If Ffw > 1 Or Ffw < 0 Then
                MsgBox("Correct Ffw Input ")
                Value = 0.8
                Ffw = Value
            End If

            FormStaklenik1.Ffw = Ffw
            FormStaklenik1.DataGridView1("ColumnFfw", FormStaklenik1.Num - 1).Value = Value

            FormStaklenik1.SubFaktor2()

            If FormStaklenik1.NacinProracunaF = 1 Then

                FormStaklenik1.SubCalculateFiSd(FormStaklenik1.Mesec, True)
                FormStaklenik1.SubCalculateFiSi(FormStaklenik1.Mesec, True)
            End If

            ' In every setter that calls SubCalculateSolarniDobiciZaGrejnuSezonu, it runs last,
            ' after any FiSd, FiSi or factor call.
            FormStaklenik1.SubCalculateSolarniDobiciZaGrejnuSezonu()
        End Set
    End Property

#End Region

End Class

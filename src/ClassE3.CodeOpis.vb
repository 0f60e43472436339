' Exposes cells of the currently selected row of PodaciE3 as properties that a property grid can
' group by CategoryAttribute. Every getter and setter reads TipKonstrukcije and SelRow from the
' shared MDIParent1.PodaciAll.PodaciE3 object at call time and uses them as the (j, i) index into
' one of its matrices, so changing either value moves every property to another cell without any
' state being kept here. The two shade-angle setters then run a chain of recalculations, the
' orientation setter triggers a redraw, and the text setters only store the value. Option Strict
' Off lets the getters return matrix values as ugaoFfin and ori without explicit casts.
Option Strict Off
Option Explicit On
Imports System.ComponentModel
Partial Public Class ClassE3



#Region "Prop"

    ''' <summary>
    ''' A property grid sorts categories by name, so the "10." prefix places this shade-angle group
    ''' before the "11." group used by the properties below.
    ''' </summary>
    <JezikNamespace.Zapad()> <CategoryAttribute("10. Shade angles Ffin")> _
   Public Property PropFfin_W() As ugaoFfin
        Get
            Dim i As Integer
            Dim j As Integer
            ' j comes from TipKonstrukcije and i from SelRow. Both are read fresh on every access,
            ' so the property always reflects whichever cell is selected at that moment.
            j = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            i = MDIParent1.PodaciAll.PodaciE3.SelRow

            ' Convert.ToInt32 turns the stored element into an Integer, which Option Strict Off
            ' then converts implicitly to the ugaoFfin return type.
            Return Convert.ToInt32(MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrix_W(j, i))
        End Get
        Set(ByVal Value As ugaoFfin)
            Dim i As Integer
            Dim j As Integer
            j = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            i = MDIParent1.PodaciAll.PodaciE3.SelRow
            MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrix_W(j, i) = Value
            ' The routines run after the write, so each one sees the new value. SubSolarniDobitak
            ' runs only when j is 1, 5 or 10, while the other three always run. For example, with
            ' TipKonstrukcije = 5 and SelRow = 3, the value lands in element (5, 3) and all four
            ' routines run. With TipKonstrukcije = 2, SubSolarniDobitak is skipped.
            If j = 1 Or j = 5 Or j = 10 Then MDIParent1.PodaciAll.PodaciE3.SubSolarniDobitak()
            MDIParent1.PodaciAll.PodaciE3.SubButtonOmotac()
            MDIParent1.PodaciAll.PodaciE3.SubTransmisijaButton()
            SubCalcEnergijaAll()

        End Set
    End Property


    ''' <summary>
    ''' Mirrors PropFfin_W but uses the N matrix. It repeats the same recalculation chain and the
    ''' same j = 1, 5, 10 condition, so an edit on either side keeps the derived results in step.
    ''' </summary>
    <JezikNamespace.Sever()> <CategoryAttribute("10. Shade angles Ffin")> _
    Public Property PropFfin_N() As ugaoFfin
        Get
            Dim i As Integer
            Dim j As Integer
            j = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            i = MDIParent1.PodaciAll.PodaciE3.SelRow

            Return Convert.ToInt32(MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrix_N(j, i))
        End Get
        Set(ByVal Value As ugaoFfin)
            Dim i As Integer
            Dim j As Integer
            j = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            i = MDIParent1.PodaciAll.PodaciE3.SelRow
            MDIParent1.PodaciAll.PodaciE3.KorekcioniFaktorOsencenostiVertikalniIspusti_FfinMatrix_N(j, i) = Value
            If j = 1 Or j = 5 Or j = 10 Then MDIParent1.PodaciAll.PodaciE3.SubSolarniDobitak()
            MDIParent1.PodaciAll.PodaciE3.SubButtonOmotac()
            MDIParent1.PodaciAll.PodaciE3.SubTransmisijaButton()
            SubCalcEnergijaAll()
        End Set
    End Property


    ''' <summary>
    ''' The description text is stored as-is. Unlike the shade angles, the setter runs no
    ''' recalculation or redraw.
    ''' </summary>
    <JezikNamespace.Opis()> <CategoryAttribute("11.")> _
    Public Property PropOpis() As String
        Get
            Dim i As Integer
            Dim j As Integer
            j = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            i = MDIParent1.PodaciAll.PodaciE3.SelRow

            Return MDIParent1.PodaciAll.PodaciE3.OpisMatrix(j, i)
        End Get
        Set(ByVal Value As String)
            Dim i As Integer
            Dim j As Integer
            j = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            i = MDIParent1.PodaciAll.PodaciE3.SelRow
            MDIParent1.PodaciAll.PodaciE3.OpisMatrix(j, i) = Value
        End Set
    End Property

    ''' <summary>
    ''' DisplayName makes the grid show "Code" instead of the property name. The setter writes
    ''' CodeMatrix(j, i) and triggers nothing else.
    ''' </summary>
    <System.ComponentModel.DisplayName("Code")> <CategoryAttribute("11.")> _
    Public Property PropCode() As String
        Get
            Dim i As Integer
            Dim j As Integer
            j = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            i = MDIParent1.PodaciAll.PodaciE3.SelRow

            Return MDIParent1.PodaciAll.PodaciE3.CodeMatrix(j, i)
        End Get
        Set(ByVal Value As String)
            Dim i As Integer
            Dim j As Integer
            j = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            i = MDIParent1.PodaciAll.PodaciE3.SelRow
            MDIParent1.PodaciAll.PodaciE3.CodeMatrix(j, i) = Value

        End Set
    End Property

    ''' <summary>
    ''' With no setter, the grid displays Rezerva3StringMatrix(j, i) but offers no way to change it
    ''' through this property.
    ''' </summary>
    <CategoryAttribute("11."), System.ComponentModel.DisplayName("Code2")> _
    Public ReadOnly Property PropCode2() As String
        Get
            Dim i As Integer
            Dim j As Integer
            j = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            i = MDIParent1.PodaciAll.PodaciE3.SelRow

            Return MDIParent1.PodaciAll.PodaciE3.Rezerva3StringMatrix(j, i)
        End Get
    End Property

    ''' <summary>
    ''' The number in the "Code3" label differs from the matrix behind it (Rezerva4StringMatrix),
    ''' and "Code4" below likewise uses Rezerva5StringMatrix.
    ''' </summary>
    <CategoryAttribute("11."), System.ComponentModel.DisplayName("Code3")> _
    Public Property PropCode3() As String
        Get
            Dim i As Integer
            Dim j As Integer
            j = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            i = MDIParent1.PodaciAll.PodaciE3.SelRow

            Return MDIParent1.PodaciAll.PodaciE3.Rezerva4StringMatrix(j, i)
        End Get
        Set(ByVal Value As String)
            Dim i As Integer
            Dim j As Integer
            j = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            i = MDIParent1.PodaciAll.PodaciE3.SelRow
            MDIParent1.PodaciAll.PodaciE3.Rezerva4StringMatrix(j, i) = Value

        End Set
    End Property

    ''' <summary>
    ''' Same store-only pattern as "Code3", backed by Rezerva5StringMatrix(j, i).
    ''' </summary>
    <CategoryAttribute("11."), System.ComponentModel.DisplayName("Code4")> _
    Public Property PropCode4() As String
        Get
            Dim i As Integer
            Dim j As Integer
            j = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            i = MDIParent1.PodaciAll.PodaciE3.SelRow

            Return MDIParent1.PodaciAll.PodaciE3.Rezerva5StringMatrix(j, i)
        End Get
        Set(ByVal Value As String)
            Dim i As Integer
            Dim j As Integer
            j = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            i = MDIParent1.PodaciAll.PodaciE3.SelRow
            MDIParent1.PodaciAll.PodaciE3.Rezerva5StringMatrix(j, i) = Value

        End Set
    End Property


    ''' <summary>
    ''' Backed by RumunijaCodeLinMatrix. Like the other text fields, editing it triggers no
    ''' recalculation.
    ''' </summary>
    <System.ComponentModel.DisplayName("Code Romania Lin"), CategoryAttribute("11.")> _
   Public Property PropCode5() As String
        Get
            Dim i As Integer
            Dim j As Integer
            j = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            i = MDIParent1.PodaciAll.PodaciE3.SelRow

            Return MDIParent1.PodaciAll.PodaciE3.RumunijaCodeLinMatrix(j, i)
        End Get
        Set(ByVal Value As String)
            Dim i As Integer
            Dim j As Integer
            j = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            i = MDIParent1.PodaciAll.PodaciE3.SelRow
            MDIParent1.PodaciAll.PodaciE3.RumunijaCodeLinMatrix(j, i) = Value

        End Set
    End Property


    ''' <summary>
    ''' Backed by RumunijaCodeSponeMatrix at the same (j, i) cell, with a store-only setter.
    ''' </summary>
    <System.ComponentModel.DisplayName("Code Romania Fasten."), CategoryAttribute("11.")> _
 Public Property PropCodeF() As String
        Get
            Dim i As Integer
            Dim j As Integer
            j = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            i = MDIParent1.PodaciAll.PodaciE3.SelRow

            Return MDIParent1.PodaciAll.PodaciE3.RumunijaCodeSponeMatrix(j, i)
        End Get
        Set(ByVal Value As String)
            Dim i As Integer
            Dim j As Integer
            j = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            i = MDIParent1.PodaciAll.PodaciE3.SelRow
            MDIParent1.PodaciAll.PodaciE3.RumunijaCodeSponeMatrix(j, i) = Value

        End Set
    End Property



    ''' <summary>
    ''' The getter returns OrijentacijaMatrix(j, i) directly as ori, again relying on Option Strict
    ''' Off for any needed conversion.
    ''' </summary>
    <JezikNamespace.OrijentacijaUpDown()> <CategoryAttribute("11.")> _
    Public Property PropOrijentacija() As ori
        Get
            Dim i As Integer
            Dim j As Integer
            j = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            i = MDIParent1.PodaciAll.PodaciE3.SelRow

            Return MDIParent1.PodaciAll.PodaciE3.OrijentacijaMatrix(j, i)

        End Get
        Set(ByVal Value As ori)
            Dim i As Integer
            Dim j As Integer
            j = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            i = MDIParent1.PodaciAll.PodaciE3.SelRow

            MDIParent1.PodaciAll.PodaciE3.OrijentacijaMatrix(j, i) = Value
            ' Only SubButtonDraw2 runs after an orientation change. None of the energy routines
            ' called by the shade-angle setters run here, so derived results are not recomputed by
            ' this setter.
            MDIParent1.PodaciAll.PodaciE3.SubButtonDraw2()
        End Set
    End Property

#End Region


End Class

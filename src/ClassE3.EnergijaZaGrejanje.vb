' Builds the solar gain total row of the FormE5 solar gains grid, and exposes heating energy terms
' as read-only text properties grouped by category. ClassE3 also holds the enums used as option
' values. ClassEnergijaZaGrejanje reads each term from FormE5 in its getter, keeps it in a public
' field, and returns it with three decimals. The totals are computed from those fields, so the
' getters of the parts must run before the totals.
Imports System.ComponentModel

Partial Public Class ClassE3
    ''' <summary>
    ''' Each of columns 1 to 13 gets row 13 set from row 11, plus row 12 when
    ''' UseEnergijaOdSolarnihDobitakaStaklenik is True. For example, 4.5 and 1.5 give 6 with the
    ''' option on and 4.5 with it off. Val reads only the leading number of a cell, so an empty cell
    ''' counts as 0. Column 0 and array slot 0 are never touched.
    ''' </summary>
    Public Sub SubDopunaSolarnihDobitakaOdStaklenika()

        Dim intTemp As Integer
        Dim QslStaklenici(13) As Decimal
        If MDIParent1.PodaciAll.PodaciE3.UseEnergijaOdSolarnihDobitakaStaklenik = True Then
            For intTemp = 1 To 13
                QslStaklenici(intTemp) = Val(FormE5.DataGridViewSolarniDobiciNew.Item(intTemp, 11).Value) + Val(FormE5.DataGridViewSolarniDobiciNew.Item(intTemp, 12).Value)
                FormE5.DataGridViewSolarniDobiciNew.Item(intTemp, 13).Value = QslStaklenici(intTemp)
            Next
        Else 'ako ne treba opcija
            For intTemp = 1 To 13
                QslStaklenici(intTemp) = Val(FormE5.DataGridViewSolarniDobiciNew.Item(intTemp, 11).Value)
                FormE5.DataGridViewSolarniDobiciNew.Item(intTemp, 13).Value = QslStaklenici(intTemp)
            Next
        End If

    End Sub
    Public Enum ori
        up = 1
        down = 2
    End Enum
    Public Enum ugaoFfin
        _0 = 0
        _30 = 30
        _45 = 45
        _60 = 60
    End Enum
    Public Enum ugaoFhor
        _0 = 0
        _10 = 10
        _20 = 20
        _30 = 30
        _40 = 40
    End Enum
    Public Enum ugaoFov
        _0 = 0
        _30 = 30
        _45 = 45
        _60 = 60
    End Enum
    Public Enum NacinProracunaU
        classic_EN6946 = 0
        windows = 1
        via_ground_EN13370 = 2
    End Enum
    ''' <summary>
    ''' Each bool enum stores yes as the Byte 255, with all bits set, and no as 0, rather than 1 and
    ''' 0.
    ''' </summary>
    Public Enum bool1 As Byte
        yes = 255
        no = 0
    End Enum
    Public Enum bool2 As Byte
        yes = 255
        no = 0
    End Enum
    Public Enum bool3 As Byte
        yes = 255
        no = 0
    End Enum
    Public Enum bool4 As Byte
        yes = 255
        no = 0
    End Enum
    Public Enum bool5 As Byte
        yes = 255
        no = 0
    End Enum
    Public Enum ProlazToploteType
        irelevant = 0
        OK = 1
        NOT_OK = 2
    End Enum
    Public Enum DifuzijaType
        irelevant = 0
        OK = 1
        NOT_OK = 2
    End Enum
    Public Enum FrameType
        general = 0
        PVC = 1
        wood = 2
        metal = 3
    End Enum
    Public Enum LetnjaStabilnostType
        irelevant = 0
        OK = 1
        NOT_OK = 2
    End Enum
    Public Enum ForceManual
        No = 0
        Yes = 1
    End Enum
    
End Class
Public Class ClassEnergijaZaGrejanje
    ''' <summary>
    ''' Each field holds the value its getter last read or computed. All start at 0, so a total read
    ''' before its parts sees zero for them.
    ''' </summary>
    Public QhT, QhV, QhL, QhSol, QhP, QhE, QhGn, QhNd As Decimal
    ''' <summary>
    ''' The number prefix in each category name makes the alphabetical category order of a property
    ''' grid follow 1, 2, 3.
    ''' </summary>
    <JezikNamespace.QhT(),
CategoryAttribute("1.  Qh.l")>
    Public ReadOnly Property PropQhT() As String
        Get
            QhT = FormE5.EnergijaTransmisije
            ' Format rounds to three decimals using the current culture's separator, so 12.3456
            ' becomes "12.346".
            Return Format(QhT, "0.000")
        End Get

    End Property
    <JezikNamespace.QhV(),
     CategoryAttribute("1.  Qh.l")>
    Public ReadOnly Property PropQhV() As String
        Get
            ' Only indices 0 and 1 assign QhV. Any other index, such as -1 when nothing is
            ' selected, leaves the value from the previous read in place.
            Select Case FormE5.ComboBoxNacinProracunaZapremina.SelectedIndex
                Case 0
                    QhV = FormE5.Qv
                Case 1
                    QhV = FormE5.EnergijaVentilacijaZona
            End Select
            Return Format(QhV, "0.000")
        End Get

    End Property
    <JezikNamespace.QhL(),
     CategoryAttribute("1.  Qh.l")>
    Public ReadOnly Property PropQhL() As String
        Get
            ' Reads the fields QhT and QhV, which only the PropQhT and PropQhV getters fill, so
            ' those getters are called here first.
            Dim strOsvezi As String = PropQhT & PropQhV
            QhL = QhT + QhV
            Return Format(QhT + QhV, "0.000")
        End Get

    End Property
    <JezikNamespace.QhSol(),
    CategoryAttribute("2.  Qh.gn")>
    Public ReadOnly Property PropQhSol() As String
        Get
            QhSol = FormE5.EnergijaOdSolarnihDobitaka
            Return Format(QhSol, "0.000")
        End Get
    End Property
    <JezikNamespace.QhP(),
    CategoryAttribute("2.  Qh.gn")>
    Public ReadOnly Property PropQhP() As String
        Get
            QhP = FormE5.EnergijaOdLjudskihDobitaka
            Return Format(QhP, "0.000")
        End Get
    End Property
    <JezikNamespace.QhE(),
    CategoryAttribute("2.  Qh.gn")>
    Public ReadOnly Property PropQhE() As String
        Get
            QhE = FormE5.EnergijaOdElektricnihUredjaja
            Return Format(QhE, "0.000")
        End Get
    End Property
    <JezikNamespace.QhGn(),
    CategoryAttribute("2.  Qh.gn")>
    Public ReadOnly Property PropQhGn() As String
        Get
            ' QhSol, QhP and QhE are likewise set only by their own getters, which are called
            ' here first.
            Dim strOsvezi As String = PropQhSol & PropQhP & PropQhE
            QhGn = QhSol + QhP + QhE
            Return Format(QhGn, "0.000")
        End Get

    End Property
    <JezikNamespace.QhNeeded(),
    CategoryAttribute("3.  Qh.nd")>
    Public ReadOnly Property PropQhNd() As String
        Get
            ' QhL and QhGn are used as last stored, because this getter does not call PropQhL or
            ' PropQhGn; read those first for a current result. For example, QhL 120 and QhGn 45
            ' give "75.000", and a negative difference is returned unchanged.
            QhNd = QhL - QhGn
            Return Format(QhNd, "0.000")
        End Get

    End Property

End Class

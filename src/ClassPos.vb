' Exposes the data of one row of FormPos.DataGridViewPos to a PropertyGrid, with each property
' tagged by a category and a custom label attribute. Getters read the loaded values from
' MDIParent1.PodaciNew.PodaciPos. Setters store into this object's public fields, copy the value
' into the matching column of the current row, and finish with FormPos.SubWritePosCode. Editing U,
' area or either side recomputes the dependent heat values, so those cells stay in step with their
' inputs. The computed values have no setter.
Imports System.ComponentModel
Imports EvdaRen.JezikNamespace

Public Class ClassPos

    <Category("1. General")>
    <Oznaka()>
    Property PropPosID() As String
        Get
            ' The displayed value comes from the shared PodaciPos data, while the setter below
            ' writes the PosID field and the grid cell.
            Return MDIParent1.PodaciNew.PodaciPos.PosID
        End Get
        Set(ByVal value As String)
            PosID = value
            ' FormPos.Num counts rows from 1, so subtracting 1 gives the zero-based grid row that
            ' every setter in this class writes to.
            FormPos.DataGridViewPos.Item("ColumnPosID", FormPos.Num - 1).Value = value
            FormPos.SubWritePosCode()
        End Set
    End Property
    Public PosID As String

    <Povrsina()>
    <Category("1. General")>
    Property PropPosPovrsina() As Decimal
        Get
            Return MDIParent1.PodaciNew.PodaciPos.PosPovrsina
        End Get
        Set(ByVal value As Decimal)
            PosPovrsina = value
            FormPos.DataGridViewPos.Item("ColumnPosPovrsina", FormPos.Num - 1).Value = value
            ' Transmission is flux times area using the stored PosQ, e.g. PosQ 30 with area 12
            ' gives PosQt 360; PosQ itself is not recomputed here.
            PosQt = PosQ * PosPovrsina
            FormPos.DataGridViewPos.Item("ColumnPosQt", FormPos.Num - 1).Value = PosQt
            FormPos.SubWritePosCode()
        End Set
    End Property
    Public PosPovrsina As Decimal

    <KoeficijenatProlazaToplote()>
    <Category("1. General")>
    Property PropPosU() As Decimal
        Get
            Return MDIParent1.PodaciNew.PodaciPos.PosU
        End Get
        Set(ByVal value As Decimal)
            PosU = value
            FormPos.DataGridViewPos.Item("ColumnPosU", FormPos.Num - 1).Value = value
            ' Flux is U times the stored temperature difference, e.g. U 1.5 and PosDeltaT 20 give
            ' PosQ 30, and PosQt is rebuilt from that new PosQ, so these two steps must stay in
            ' this order.
            PosQ = PosU * PosDeltaT
            FormPos.DataGridViewPos.Item("ColumnPosQ", FormPos.Num - 1).Value = PosQ
            PosQt = PosQ * PosPovrsina
            FormPos.DataGridViewPos.Item("ColumnPosQt", FormPos.Num - 1).Value = PosQt
            ' Refreshing makes the read-only derived rows redraw after the change.
            FormPos.PropertyGridPos.Refresh()
            FormPos.SubWritePosCode()
        End Set
    End Property
    Public PosU As Decimal

    <Category("1. General")>
    <Strana1()>
    Property PropPosSide1() As String
        Get
            Return MDIParent1.PodaciNew.PodaciPos.PosSide1
        End Get
        Set(ByVal value As String)
            PosSide1 = value
            FormPos.DataGridViewPos.Item("ColumnPosSide1", FormPos.Num - 1).Value = value
            ' The side temperature is taken from FormPos.PosTside after SubFindTside runs on the
            ' chosen side, so the call has to come before that read.
            FormPos.SubFindTside(PosSide1, True)
            PosTside1 = FormPos.PosTside
            FormPos.DataGridViewPos.Item("ColumnPosTside1", FormPos.Num - 1).Value = PosTside1
            ' Both side temperatures are passed, so the side not being edited contributes its
            ' previously stored value.
            FormPos.SubDeltaT(PosTside1, PosTside2)
            FormPos.PropertyGridPos.Refresh()
            FormPos.SubWritePosCode()
        End Set
    End Property
    Public PosSide1 As String

    <Strana2()>
    <Category("1. General")>
    Property PropPosSide2() As String
        Get
            Return MDIParent1.PodaciNew.PodaciPos.PosSide2
        End Get
        Set(ByVal value As String)
            PosSide2 = value
            FormPos.DataGridViewPos.Item("ColumnPosSide2", FormPos.Num - 1).Value = value
            FormPos.SubFindTside(PosSide2, True)
            PosTside2 = FormPos.PosTside
            FormPos.DataGridViewPos.Item("ColumnPosTside2", FormPos.Num - 1).Value = PosTside2
            FormPos.SubDeltaT(PosTside1, PosTside2)
            FormPos.PropertyGridPos.Refresh()
            FormPos.SubWritePosCode()
        End Set
    End Property
    Public PosSide2 As String

    ''' <summary>
    ''' These values have no setter; the side, U and area setters above fill the matching fields and
    ''' grid cells.
    ''' </summary>
    <Category("1. General")>
    <TemperaturaNaStrani1()>
    ReadOnly Property PropPosTside1() As Decimal
        Get
            Return MDIParent1.PodaciNew.PodaciPos.PosTside1
        End Get
    End Property
    Public PosTside1 As Decimal

    <Category("1. General")>
    <TemperaturaNaStrani2()>
    ReadOnly Property PropPosTside2() As Decimal
        Get
            Return MDIParent1.PodaciNew.PodaciPos.PosTside2
        End Get
    End Property
    Public PosTside2 As Decimal

    <TemperaturanaRazlika()>
    <Category("1. General")>
    ReadOnly Property PropPosDeltaT() As Decimal
        Get
            Return MDIParent1.PodaciNew.PodaciPos.PosDeltaT
        End Get
    End Property
    Public PosDeltaT As Decimal

    <Category("1. General")>
    <ToplotniFluks()>
    ReadOnly Property PropPosQ() As Decimal
        Get
            Return MDIParent1.PodaciNew.PodaciPos.PosQ
        End Get
    End Property
    Public PosQ As Decimal

    <Transmisija()>
    <Category("1. General")>
    ReadOnly Property PropPosQt() As Decimal
        Get
            Return MDIParent1.PodaciNew.PodaciPos.PosQt
        End Get
    End Property
    Public PosQt As Decimal

End Class

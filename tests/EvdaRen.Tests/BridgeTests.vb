Imports EvdaRen.My

''' <summary>
''' Linear thermal bridges (issue 9): FormLV's grid and sums, the Htb they give to the transmission
''' loss, FormPic's EN ISO 14683 case and the bridges' place in the saved project.
''' </summary>
Public Class BridgeTests

    ''' <summary>No bridges: the saved container is emptied and read back as after opening a project.</summary>
    Private Shared Sub ClearBridges()
        Forms.MDIParent1.PodaciAll.PodaciLV = New ClassLV
        Forms.FormLV.SubReadCodeLV()
    End Sub

    ''' <summary>Types text into cell (column, bridge - 1) of FormLV's grid as the user does.</summary>
    Friend Shared Sub TypeCell(column As String, bridge As Integer, text As String)
        Dim g As DataGridView = Forms.FormLV.DataGridView1
        g.CurrentCell = g(column, bridge - 1)
        g.BeginEdit(True)
        g.EditingControl.Text = text
        g.EndEdit()
    End Sub

    Private Shared Sub Bridge(i As Integer, lengthColumn As String, length As String, psiColumn As String, psi As String)
        TypeCell(psiColumn, i, psi)
        TypeCell(lengthColumn, i, length)
    End Sub

    <Fact>
    Public Sub TwoBridgesGiveHtbThatReachesHtAndTheEnergyNeed()
        NewProject()
        Dim e3 = Forms.MDIParent1.PodaciAll.PodaciE3
        Dim nacin As Integer = Forms.FormE5.ComboBoxLin.SelectedIndex
        Try
            ClearBridges()
            Forms.FormLV.RadioButtonLe.Checked = True
            Forms.FormE5.ComboBoxLin.SelectedIndex = 3      ' Htb from the bridges
            Assert.Equal(3, e3.NacinObracunaLinijskihGubitaka)

            Bridge(1, "ColumnLe", "10", "ColumnPsiE", "0.1")
            Bridge(2, "ColumnLe", "5", "ColumnPsiE", "0.2")

            ' 10·0.1 + 5·0.2 = 2.0 W/K
            Assert.Equal(0.1D, Forms.MDIParent1.PodaciNew.PodaciLinijskeVeze.PsiE(1))
            Assert.Equal(5D, Forms.MDIParent1.PodaciNew.PodaciLinijskeVeze.Le(2))
            Assert.Equal(2D, Forms.FormLV.SumaLPsiUsv)
            Assert.Equal(2D, Forms.FormE5.Htb)
            Dim ht As Decimal = Forms.FormE5.KoeficijenatTransmisionogGubitkaUkupni
            Assert.Equal(CDec(e3.SumaAUF) + 2D, ht)

            ' January's transmission loss of the energy need: 24 · Ht · HDD / 1000 kWh.
            Dim dd As DataGridView = Forms.FormE5.DataGridDD
            Dim hdd As Decimal = CDec(dd(1, 1).Value)
            Assert.True(hdd > 0)
            Assert.Equal(Format(24 * ht * hdd / 1000, "0.00"), CStr(dd(1, Forms.FormE5.DDredGubiciTransmisioni).Value))
        Finally
            Forms.FormE5.ComboBoxLin.SelectedIndex = nacin
            ClearBridges()
        End Try
    End Sub

    <Fact>
    Public Sub EachMereUsvSumsItsOwnLengthAndPsi()
        NewProject()
        Try
            ClearBridges()
            Bridge(1, "ColumnLe", "10", "ColumnPsiE", "0.1")     ' 1.0
            Bridge(1, "ColumnLoi", "8", "ColumnPsiOI", "0.25")   ' 2.0
            Bridge(1, "ColumnLi", "6", "ColumnPsiI", "0.5")      ' 3.0
            Dim g As DataGridView = Forms.FormLV.DataGridView1
            Assert.Equal(1D, CDec(g("ColumnLe_PsiE", 0).Value))
            Assert.Equal(2D, CDec(g("ColumnLoi_PsiOI", 0).Value))
            Assert.Equal(3D, CDec(g("ColumnLi_psiI", 0).Value))

            Forms.FormLV.RadioButtonLoi.Checked = True
            Assert.Equal(1, Forms.FormLV.MereUsv)
            Assert.Equal(2D, Forms.FormLV.SumaLPsiUsv)
            Forms.FormLV.RadioButtonLi.Checked = True
            Assert.Equal(2, Forms.FormLV.MereUsv)
            Assert.Equal(3D, Forms.FormLV.SumaLPsiUsv)
            Forms.FormLV.RadioButtonLe.Checked = True
            Assert.Equal(0, Forms.FormLV.MereUsv)
            Assert.Equal(1D, Forms.FormLV.SumaLPsiUsv)
        Finally
            Forms.FormLV.RadioButtonLe.Checked = True
            ClearBridges()
        End Try
    End Sub

    <Fact>
    Public Sub ARenamedAssemblyIsReplacedInTheBridgesThatJoinIt()
        NewProject()
        Dim lv = Forms.MDIParent1.PodaciNew.PodaciLinijskeVeze
        Try
            ClearBridges()
            lv.IDSklop1(1) = "Z1" : lv.IDSklop2(1) = "P1"
            lv.IDSklop1(2) = "P1" : lv.IDSklop2(2) = "Z1"
            lv.IDSklop1(60) = "Z1"

            ' An empty old ID names no assembly: the bridges without one stay without one.
            Forms.FormLV.SubReplaceSklopID("", "X")
            Assert.Equal(Nothing, lv.IDSklop1(3))

            Forms.FormLV.SubReplaceSklopID("Z1", "Z9")
            Assert.Equal("Z9", lv.IDSklop1(1))
            Assert.Equal("P1", lv.IDSklop2(1))
            Assert.Equal("P1", lv.IDSklop1(2))
            Assert.Equal("Z9", lv.IDSklop2(2))
            Assert.Equal("Z9", lv.IDSklop1(60))
            Assert.Equal("Z9", CStr(Forms.FormLV.DataGridView1("ColumnIDsklop2", 1).Value))
            Assert.Equal("Z9", CStr(Forms.FormLV.DataGridView1("ColumnIDsklop1", 59).Value))
        Finally
            ClearBridges()
        End Try
    End Sub

    <Fact>
    Public Sub APickedEnCaseGoesToTheSelectedBridge()
        NewProject()
        Try
            ClearBridges()
            Forms.MDIParent1.LinToolStripMenuItem.PerformClick()      ' View > Linijski gubici
            Assert.True(Forms.FormPic.Visible)
            Assert.True(Forms.FormLV.Visible)

            Forms.FormLV.SubSelectLV(3)
            Forms.FormLV.SubSelectLV(0)          ' FormE5 passes 0: the selection stays
            Assert.Equal(3, Forms.FormLV.SelRow)
            Assert.Equal("Transfer to num.3", Forms.FormPic.ButtonTransfer.Text)

            Forms.FormPic.ListBoxENcase.SelectedIndex = -1
            Forms.FormPic.ButtonTransfer.PerformClick()          ' no case picked: nothing written
            Assert.Equal(Nothing, Forms.MDIParent1.PodaciNew.PodaciLinijskeVeze.ENcase(3))

            Forms.FormPic.ListBoxENcase.SelectedItem = "GF3"
            Assert.NotNull(Forms.FormPic.PictureBox1.Image)
            Forms.FormPic.ButtonTransfer.PerformClick()
            Assert.Equal("GF3", Forms.MDIParent1.PodaciNew.PodaciLinijskeVeze.ENcase(3))
            Assert.Equal("GF3", CStr(Forms.FormLV.DataGridView1("ColumnENcase", 2).Value))
            Assert.Equal("GF3", Forms.MDIParent1.PodaciAll.PodaciLV.ENcase(3))
        Finally
            ClearBridges()
        End Try
    End Sub

    ''' <summary>
    ''' The element's U is 0 while FormE5 still shows the U of its last selection: the increase dU
    ''' is not computed (no division by U = 0) and the label keeps the previous percentage.
    ''' </summary>
    <Fact>
    Public Sub AnElementWithoutUGetsNoIncrease()
        NewProject()
        Dim e3 = Forms.MDIParent1.PodaciAll.PodaciE3
        Dim e5 = Forms.FormE5
        Dim u As Decimal = e3.UMatrix(1, 1), u6 As Decimal = e3.Rezerva6DecimalMatrix(1, 1)
        Dim su As Decimal = e5.SelectedSklopU
        Try
            ClearBridges()
            e3.UMatrix(1, 1) = 0D
            e5.SelectedSklopU = 0.5D
            e5.SubSelectLV(1, 1)
            Assert.Equal("dU =" & Format(e5.SelectedSklopUprirastProcenata, "0.00") & "%", e5.LabelSelectedSklopUprirast.Text)
        Finally
            e3.UMatrix(1, 1) = u
            e3.Rezerva6DecimalMatrix(1, 1) = u6
            e5.SelectedSklopU = su
            ClearBridges()
        End Try
    End Sub

    <Fact>
    Public Sub ASavedProjectKeepsItsBridges()
        NewProject()
        Dim m = Forms.MDIParent1
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), "BridgeTests_" & Guid.NewGuid().ToString("N") & ".kt2")
        Dim oldFile As String = m.FileName
        Try
            ClearBridges()
            Forms.FormLV.RadioButtonLe.Checked = True
            Forms.FormLV.SubSelectLV(2)
            TypeCell("ColumnID", 2, "LV2")
            Bridge(2, "ColumnLe", "4", "ColumnPsiE", "0.3")
            m.PodaciNew.PodaciLinijskeVeze.IDSklop1(2) = "Z1"
            Forms.FormLV.SubWriteCodeLV()

            m.FileName = file
            m.SubSave()
            ClearBridges()
            Assert.Equal(0D, Forms.FormLV.SumaLPsiUsv)

            ' SubOpen without its file dialog.
            Using fs As New IO.FileStream(file, IO.FileMode.Open)
                m.PodaciAll = CType(New Runtime.Serialization.Formatters.Binary.BinaryFormatter().Deserialize(fs), ClassAll)
            End Using
            m.SubAfterOpen()

            Dim lv = m.PodaciNew.PodaciLinijskeVeze
            Assert.Equal("LV2", lv.ID(2))
            Assert.Equal("Z1", lv.IDSklop1(2))
            Assert.Equal(4D, lv.Le(2))
            Assert.Equal(0.3D, lv.PsiE(2))
            Assert.Equal("LV2", CStr(Forms.FormLV.DataGridView1("ColumnID", 1).Value))
            Assert.Equal(1.2D, Forms.FormLV.SumaLPsiUsv)
        Finally
            m.FileName = oldFile
            If IO.File.Exists(file) Then IO.File.Delete(file)
            ClearBridges()
        End Try
    End Sub
End Class

Imports System.Drawing.Printing
Imports System.Runtime.Serialization.Formatters.Binary
Imports EvdaRen.My

''' <summary>
''' The energy certificate as FormE5's "Pasoš" button opens it: FormEnPasos under the Serbian rules,
''' FormMakPasos under the Macedonian ones; pages rendered as in PrintTests.
''' </summary>
Public Class CertificateTests
    Private Shared Function Sazmi(t As String) As String
        Return System.Text.RegularExpressions.Regex.Replace(t, "\s+", " ")
    End Function

    ''' <summary>Save as MDIParent1.SubSave does, then open as SubOpen does after its file dialog.</summary>
    Private Shared Sub SnimiIOtvori()
        Dim m = Forms.MDIParent1
        m.FileName = IO.Path.Combine(IO.Path.GetTempPath(), "evdaren_certificate_test.kt2")
        m.SubSave()
        Using fs As New IO.FileStream(m.FileName, IO.FileMode.Open)
            m.PodaciAll = CType(New BinaryFormatter().Deserialize(fs), ClassAll)
        End Using
        m.SubAfterOpen()
    End Sub

    <Fact>
    Public Sub CertificateSerbianPreviewHoldsTheClassAndQhnd()
        ProjekatSaZidom()
        Try
            Propisi(0)
            Forms.FormE5.SubPrikaziPasos()
            Dim f = Forms.FormEnPasos
            Assert.True(f.Visible)
            Dim qh = Forms.FormE5.LabelQHnd.Text
            Assert.Equal(qh, f.TextBoxValQh.Text)
            Assert.Equal(5, Pages(f.PrintDocument1))

            ' Page 1 holds Qh,nd and the class scale of the project's table; the class is the first
            ' row whose limit (new building: ColumnQhNove) Qh,nd does not exceed.
            Dim t = Sazmi(PageText(f.PrintDocument1))
            Assert.Contains(qh, t)
            Dim razred = f.DataGridViewEnergetskiRazred
            Assert.Equal(8, razred.RowCount)
            Dim klasa As Integer = 7
            For r = 7 To 0 Step -1
                Dim granica = CStr(razred.Item("ColumnQhNove", r).Value)
                Assert.Contains(granica, t)
                If CDec(qh) <= CDec(System.Text.RegularExpressions.Regex.Match(granica, "[\d.]+").Value) Then klasa = r
            Next
            Dim slovo = CStr(razred.Item("ColumnEnergetskiRazred", klasa).Value)
            Assert.StartsWith(slovo & " ", Forms.FormE5.LabelEnergetskiRazred.Text)

            ' Other buildings (PasosType 3) print pages 1, 2 and 5.
            Forms.FormL1.PasosType = 3
            Assert.Equal(3, Pages(f.PrintDocument1))
        Finally
            Forms.FormL1.PasosType = 1
            Propisi(3)
        End Try
    End Sub

    <Fact>
    Public Sub CertificateSerbianFieldsComeBackAfterSaveAndOpen()
        ProjekatSaZidom()
        Try
            Propisi(0)
            Forms.FormE5.SubPrikaziPasos()
            Forms.FormEnPasos.TextBoxValIzvodjac.Text = "Gradnja doo"
            Forms.FormEnPasos.CheckBoxCentralnaRegulacijaToplotnogUcinka.Checked = True
            Assert.Contains("Gradnja doo", PageText(Forms.FormEnPasos.PrintDocument1))

            SnimiIOtvori()
            Forms.FormEnPasos.Close()
            Forms.FormE5.SubPrikaziPasos()
            Assert.Equal("Gradnja doo", Forms.FormEnPasos.TextBoxValIzvodjac.Text)
            Assert.True(Forms.FormEnPasos.CheckBoxCentralnaRegulacijaToplotnogUcinka.Checked)
        Finally
            Propisi(3)
        End Try
    End Sub

    <Fact>
    Public Sub CertificateMacedonianPreviewAndFieldsAfterSaveAndOpen()
        ProjekatSaZidom()
        Try
            Propisi(1)
            Forms.FormMakPasos.Show()
            Dim f = Forms.FormMakPasos
            Assert.True(f.Visible)
            ' The grid shows the project's area; an entry is kept as DataGridViewOpstiPodaci_CellEndEdit keeps it.
            Assert.Equal("100", CStr(f.DataGridViewOpstiPodaci.Item("ColumnVrednost", f.RowNetoKorisnaPovrsinaPoda).Value))
            f.DataGridViewOpstiPodaci.Item("ColumnVrednost", f.RowImeIzvrsitelja).Value = "Ana Petrova"
            f.SubWriteCodeStr1()
            Assert.Equal(4, Pages(f.PrintDocument1))

            ' Page 1's energy block holds the energies FormE5 shows: per m² of heated area the reference
            ' (the Qh,nd the class is rated on), net and final energy. (Mono's printed text lies at 100/72
            ' of its place, so the rows below and the primary column fall off the printed page.)
            ModuleFunkcije.SubCalcEnergijaAll()
            Dim e5 = Forms.FormE5, a = Forms.MDIParent1.PodaciAll.PodaciE3.AgrejanoKorisno
            Dim prva As PrintPageEventHandler = Sub(s, e) e.HasMorePages = False
            AddHandler f.PrintDocument1.PrintPage, prva
            Dim t = Sazmi(PageText(f.PrintDocument1))
            RemoveHandler f.PrintDocument1.PrintPage, prva
            Assert.True(e5.EnergyNd > 0)
            Assert.Contains(String.Format(" {0} {1} {2} ", e5.LabelQHnd.Text, Format(e5.EnergyNd / a, "0.00"), Format(e5.EnergyFin / a, "0.00")), t)

            SnimiIOtvori()
            Forms.FormMakPasos.Close()
            Forms.FormMakPasos.Show()
            f = Forms.FormMakPasos
            Assert.Equal("Ana Petrova", CStr(f.DataGridViewOpstiPodaci.Item("ColumnVrednost", f.RowImeIzvrsitelja).Value))
        Finally
            Propisi(3)
        End Try
    End Sub
End Class

' Fills the energy passport form's building-status checkboxes and three text boxes from the L1
' data held on MDIParent1.PodaciAll.PodaciL1, using Latin or Cyrillic captions according to
' LatinicaBoolean. It first works out new versus existing status, then the building purpose, which
' also sets the shared FormL1.PasosType. The passport title is then chosen from FormL1.PasosType,
' so that field must be set before the second Select runs.
Partial Public Class FormEnPasos
    Inherits System.Windows.Forms.Form

    Public Sub SubGetFromL1()

        Dim PostojecaBool As Boolean
        Dim NovaBool As Boolean
        Dim ZgradaSrpski As String
        Dim ZgradaCrilica As String
        ' Any TipObjekta other than 0 counts as a new building, so both 1 and 5 give "Nova
        ' zgrada".
        If MDIParent1.PodaciAll.PodaciL1.TipObjekta = 0 Then
            PostojecaBool = True
            NovaBool = False
            ZgradaSrpski = "Postojeća zgrada"
            ZgradaCrilica = "Постојећа зграда"
        Else
            PostojecaBool = False
            NovaBool = True
            ZgradaSrpski = "Nova zgrada"
            ZgradaCrilica = "Нова зграда"
        End If
        CheckBoxZgradaNova.Checked = NovaBool
        CheckBoxZgradaPostojeca.Checked = PostojecaBool
        Dim NamenaSrpski As String = ""
        Dim NamenaCrilica As String = ""
        Dim EnPasosSrpski As String = ""
        Dim EnPasosCirilica As String = ""

        ' A NamenaZgrade outside 0–2 matches no case, which leaves both purpose strings empty and
        ' FormL1.PasosType at whatever value it already held.
        Select Case MDIParent1.PodaciAll.PodaciL1.NamenaZgrade
            Case Is = 0
                NamenaSrpski = "Stambena zgrada"
                NamenaCrilica = "Стамбена зграда"

                FormL1.PasosType = 1
            Case Is = 1
                NamenaSrpski = "Nestambena zgrada (transparentne površine <=30%)"
                NamenaCrilica = "Нестамбена зграда (транспарентне површине <=30%)"
                FormL1.PasosType = 2
            Case Is = 2
                NamenaSrpski = "Nestambena zgrada (transparentne površine >30%)"
                NamenaCrilica = "Нестамбена зграда (транспарентне површине >30%)"
                FormL1.PasosType = 2
        End Select
        ' The title follows FormL1.PasosType rather than NamenaZgrade, so purposes 1 and 2 both
        ' map to 2 and share the non-residential title.
        Select Case FormL1.PasosType
            Case Is = 1
                EnPasosSrpski = "Energetski pasoš za stambene zgrade"
                EnPasosCirilica = "Енергетски пасош за стамбене зграде"
            Case Is = 2
                EnPasosSrpski = "Energetski pasoš za nestambene zgrade"
                EnPasosCirilica = "Енергетски пасош за нестамбене зграде"
            ' This method never assigns 3, so this branch runs only when FormL1.PasosType already
            ' held 3, and it then replaces the purpose text chosen above.
            Case Is = 3

                EnPasosSrpski = "Energetski pasoš za ostale zgrade"
                EnPasosCirilica = "Енергетски пасош за остале зграде"
                NamenaSrpski = "Nestambena zgrada "
                NamenaCrilica = "Нестамбена зграда "
        End Select


        ' Only the text boxes depend on the script choice; the checkboxes were already set above
        ' either way.
        If LatinicaBoolean = True Then
            TextBoxValZgrada.Text = ZgradaSrpski
            TextBoxValNamenaZgrade.Text = NamenaSrpski
            TextBoxNaslov.Text = EnPasosSrpski
        Else
            TextBoxValZgrada.Text = ZgradaCrilica
            TextBoxValNamenaZgrade.Text = NamenaCrilica
            TextBoxNaslov.Text = EnPasosCirilica
        End If

    End Sub
End Class

' Presents the selected layer to a property grid. Getters read shared values from ModuleSloj and
' round them to three decimals. Setters check the input, write ModuleSloj, copy the value into
' MDIParent1.PodaciNew.PodaciSloj and refresh the forms that show it. Changing thickness or
' correction runs SubCalcRsloja, which derives plain and corrected resistance from thickness and
' lambda, fills the selected row of FormRumunijaSlojevi's grid and then has that form recompute.
' The R and Rc getters recompute their value and store it back into ModuleSloj on every read.
Imports System.ComponentModel

Public Class ClassSloj
    Public SlojBroj As Integer
    Public SlojDebljina As Decimal
    Public SlojOpis As String
    Public Opis2 As String
    Public SlojRo As Decimal
    Public SlojCe As Decimal
    Public SlojMi As Decimal
    Public SlojLa As Decimal
    Public SlojR As Decimal
    Public Xr As Decimal
    Public Xm As Decimal
    Public SlojHeterogen As Boolean
    Public SlojKorekcija As Decimal
    Public SlojLaKor As Decimal
    Public SlojRc As Decimal
    Public SlojDisplayMat As String

    <Category("01. General"), JezikNamespace.SlojBroj()> Public ReadOnly Property PropSlojBroj As Decimal
        Get
            Return ModuleSloj.SlojBroj
        End Get
    End Property

    <Category("01. General"), JezikNamespace.Debljina()> Public Property PropDebljina As Decimal
        Set(ByVal Pred As Decimal)
            ' Zero or negative thickness is rejected with a message box and leaves every stored
            ' value untouched.
            If Pred <= 0 Then
                MsgBox("value must be > 0")
            Else
                Dim a As Integer

                ' Stored first because SubCalcRsloja reads ModuleSloj.SlojDebljina.
                ModuleSloj.SlojDebljina = Pred
                SubCalcRsloja()
                FormProp.PropertyGrid1.Refresh()
                a = FormRumunijaSlojevi.SlojSelected
                ' SMatDeb is indexed one above the grid row, so row 0 writes SMatDeb(1).
                SMatDeb(a + 1) = Pred
                FormS1.DataGridView1.Item("ColumnD", a).Value = Pred
                ' Code text is regenerated only when FormS1 has automatic writing on; FormS1's
                ' picture is redrawn either way, and the assembly picture only while it is shown.
                If FormS1.AutoCodeWrite = True Then
                    FormS1.SubCodeWrite()
                End If
                FormS1.PictureBox1.Refresh()
                If MDIParent1.PicSklopShow = True Then
                    FormPicSklop.PictureBox1.Refresh()
                End If
            End If
        End Set
        Get
            Return ModuleSloj.SlojDebljina
        End Get
    End Property

    <Category("01. General"), JezikNamespace.Opis()> Public ReadOnly Property PropOpis As String
        Get
            Return ModuleSloj.SlojOpis
        End Get
    End Property

    <Category("01. General"), JezikNamespace.Ro()> Public ReadOnly Property PropRo As Decimal
        Get
            ' Rounds by formatting to 0.000 and converting back, so 1.23456 becomes 1.235.
            Return CDec(Format(ModuleSloj.SlojRo, "0.000"))
        End Get
    End Property

    <Category("01. General"), JezikNamespace.Ce()> Public ReadOnly Property PropCe As Decimal
        Get
            Return CDec(Format(ModuleSloj.SlojCe, "0.000"))
        End Get
    End Property

    <Category("01. General"), JezikNamespace.Mi()> Public ReadOnly Property PropMi As Decimal
        Get
            Return CDec(Format(ModuleSloj.SlojMi, "0.000"))
        End Get
    End Property

    <Category("01. General"), JezikNamespace.Lambda()> Public ReadOnly Property PropLa As Decimal
        Get
            Return CDec(Format(ModuleSloj.SlojLa, "0.000"))
        End Get
    End Property

    <Category("01. General"), JezikNamespace.HeterogenSloj()> Public Property PropHeterogen As Boolean
        Get
            Return ModuleSloj.SlojHeterogen
        End Get
        Set(ByVal Pred As Boolean)
            ' Written to both ModuleSloj and PodaciSloj, but no recalculation runs.
            ModuleSloj.SlojHeterogen = Pred
            MDIParent1.PodaciNew.PodaciSloj.SlojHeterogen = Pred
            FormProp.PropertyGrid1.Refresh()
        End Set
    End Property

    <Category("01. General"), JezikNamespace.R()> Public ReadOnly Property PropSlojR As Decimal
        Get
            Dim a As Decimal

            ' Example: thickness 25 and lambda 0.5 give 25 * 0.01 / 0.5 = 0.5. SlojLa must be
            ' nonzero for the result to convert to Decimal.
            a = ModuleSloj.SlojDebljina * 0.01 / ModuleSloj.SlojLa
            ' Each read overwrites ModuleSloj.SlojR with the unrounded value.
            ModuleSloj.SlojR = a
            Return CDec(Format(a, "0.000"))
        End Get
    End Property

    <Category("02. Romania"), JezikNamespace.Korekcije()> Public Property PropKorekcija As Decimal
        Set(ByVal Pred As Decimal)
            ' Same check as thickness; an accepted value triggers the full recalculation.
            If Pred <= 0 Then
                MsgBox("value must be > 0")
            Else
                ModuleSloj.SlojKorekcija = Pred
                SubCalcRsloja()
                FormProp.PropertyGrid1.Refresh()
            End If
        End Set
        Get
            Return ModuleSloj.SlojKorekcija
        End Get
    End Property

    ''' <summary>
    ''' The steps run in this order because Rc divides by SlojLaKor, which is computed just before
    ''' it.
    ''' </summary>
    Sub SubCalcRsloja()
        With FormRumunijaSlojevi.DataGridView1
            .Item("ColumnD", ModuleSloj.SlojSelected).Value = ModuleSloj.SlojDebljina
            MDIParent1.PodaciNew.PodaciSloj.SlojDebljina = ModuleSloj.SlojDebljina

            ModuleSloj.SlojR = ModuleSloj.SlojDebljina * 0.01 / ModuleSloj.SlojLa
            ' The grid gets the unrounded value, while PodaciSloj gets it rounded to three
            ' decimals.
            .Item("ColumnRbasic", ModuleSloj.SlojSelected).Value = ModuleSloj.SlojR
            MDIParent1.PodaciNew.PodaciSloj.SlojR = CDec(Format(ModuleSloj.SlojR, "0.000"))

            .Item("ColumnKorekcija", ModuleSloj.SlojSelected).Value = ModuleSloj.SlojKorekcija
            MDIParent1.PodaciNew.PodaciSloj.SlojKorekcija = ModuleSloj.SlojKorekcija

            ' Example: lambda 0.5 and correction 1.25 give 0.625, so thickness 25 yields Rc = 0.25
            ' / 0.625 = 0.4.
            ModuleSloj.SlojLaKor = ModuleSloj.SlojLa * ModuleSloj.SlojKorekcija
            ' Unlike the R columns, this cell receives a formatted string.
            .Item("ColumnLaKor", ModuleSloj.SlojSelected).Value = Format(ModuleSloj.SlojLaKor, "0.000")
            MDIParent1.PodaciNew.PodaciSloj.SlojLaKor = CDec(Format(ModuleSloj.SlojLaKor, "0.000"))

            ModuleSloj.SlojRc = ModuleSloj.SlojDebljina * 0.01 / ModuleSloj.SlojLaKor
            .Item("ColumnRkor", ModuleSloj.SlojSelected).Value = ModuleSloj.SlojRc
            MDIParent1.PodaciNew.PodaciSloj.SlojRc = CDec(Format(ModuleSloj.SlojRc, "0.000"))
        End With

        FormRumunijaSlojevi.SubCalcR() 'calc Rsk
        FormRumunijaSlojevi.SubCalcUprim() 'calc Rsk, uprimak
        FormRumunijaSlojevi.SubPopulateRTB()
    End Sub

    <Category("02. Romania"), JezikNamespace.LambdaC()> Public ReadOnly Property PropLaKor As Decimal
        Get
            Return CDec(Format(ModuleSloj.SlojLaKor, "0.000"))
        End Get
    End Property

    <Category("02. Romania"), JezikNamespace.Rc()> Public ReadOnly Property PropSlojRc As Decimal
        Get
            Dim a As Decimal
            ' Same formula as PropSlojR but with corrected lambda, and it likewise overwrites
            ' ModuleSloj.SlojRc on each read.
            a = ModuleSloj.SlojDebljina * 0.01 / ModuleSloj.SlojLaKor
            ModuleSloj.SlojRc = a
            Return CDec(Format(a, "0.000"))
        End Get
    End Property

    <DisplayName("Display mat."), Category("03. Display mat.")> Public Property PropDisplayMat As DisplayStyle
        Get
            ' Reads FormS1.SlojDisplayMat, while the setter writes ModuleSloj and PodaciSloj. Any
            ' value other than A, B or C leaves the return at its default 0, Material_A.
            Select Case FormS1.SlojDisplayMat
                Case "A"
                    PropDisplayMat = 0
                Case "B"
                    PropDisplayMat = 1
                Case "C"
                    PropDisplayMat = 2
            End Select
        End Get
        Set(ByVal Pred As DisplayStyle)
            Dim a As String = ""
            ' A value outside 0 to 2 leaves a as the empty string.
            Select Case Pred
                Case 0
                    a = "A"
                Case 1
                    a = "B"
                Case 2
                    a = "C"
            End Select
            ModuleSloj.SlojDisplayMat = a
            MDIParent1.PodaciNew.PodaciSloj.SlojDisplayMat = a
            FormProp.PropertyGrid1.Refresh()
        End Set
    End Property

    ''' <summary>
    ''' The numeric values match the cases in PropDisplayMat, so renumbering them changes which
    ''' letter is stored.
    ''' </summary>
    Enum DisplayStyle
        Material_A = 0
        Material_B = 1
        Material_AB = 2
    End Enum

End Class

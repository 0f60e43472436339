''' <summary>
''' Gives the application an options window that opens as an MDI child. Its color button lets the
''' user pick a background color, applies it to this form, and then copies it onto controls of
''' FormL1, FormS1 and FormE5. SubBackColor takes its only input from Me.BackColor, so that property
''' must be set before it is called. Text colors are derived from whether the background is exactly
''' black: black gets lime text, and any other color gets black text. Four radio buttons each store
''' a font and a size in the public fields MyFont and MyFontSize.
''' </summary>
Public Class FormOptions
    Public DifuzijaBoolean As Boolean
    Public FontDraw As String = "Arial Narrow"
    Public MyFont As Font

    Public MyFontSize As Decimal

    Private Sub FormOptions_Load(sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Attaching the form to the default instance MDIParent1 makes it display inside that
        ' parent's client area rather than as a separate top-level window.
        Me.MdiParent = MDIParent1
    End Sub

    Private Sub ButtonBackGroundColor_Click(sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBackGroundColor.Click
        ' The Using block disposes the dialog once the handler exits, whether or not a color was
        ' chosen.
        Using OPFD = New System.Windows.Forms.ColorDialog()

        ' Only an OK result applies the color. Cancelling leaves BackColor unchanged and skips the
        ' propagation entirely.
        If (OPFD.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            Me.BackColor = OPFD.Color

            SubBackColor()
        End If
        End Using

    End Sub


    ''' <summary>
    ''' Copies Me.BackColor onto the other forms' tab pages, panels, grids and labels through their
    ''' default instances, and picks a contrasting foreground. It is public, so it can be called
    ''' again to reapply the current color.
    ''' </summary>
    Public Sub SubBackColor()

        FormL1.TabPageProjekat.BackColor = Me.BackColor

        Dim NewColor As Color

        ' ToArgb compares only the numeric color value, so a dialog color of ARGB FF000000 matches
        ' Color.Black even when it is not the named color. A near-black such as RGB(1,1,1) does
        ' not match and gets black text.
        If (Me.BackColor.ToArgb() = Color.Black.ToArgb()) Then
            NewColor = Color.Lime
        Else
            NewColor = Color.Black
        End If

        FormL1.ForeColor = NewColor
        FormL1.LabTipZgrade.ForeColor = NewColor
        FormL1.LabNamenaZgrade.ForeColor = NewColor

        FormL1.LabVrstaZgrade.ForeColor = NewColor
        FormL1.CheckBoxUseFileFolder.ForeColor = NewColor
        FormL1.CheckBoxUsePutanja.ForeColor = NewColor
        FormL1.CheckBoxHladnjaca.ForeColor = NewColor
        FormL1.TabPageLokacijaTemperature.BackColor = Me.BackColor
        FormL1.TabPageIzlozenostVetru.BackColor = Me.BackColor
        FormL1.TabPageGeometrija.BackColor = Me.BackColor
        FormL1.TabPageTehnickiOpis.BackColor = Me.BackColor
        FormL1.TabPageKonstrukcija.BackColor = Me.BackColor
        FormL1.TreeView1.BackColor = Me.BackColor

        FormL1.LabelUmax.BackColor = Me.BackColor
        FormL1.LabelRsi.BackColor = Me.BackColor
        FormL1.LabelRse.BackColor = Me.BackColor
        FormL1.LabelFx.BackColor = Me.BackColor

        FormL1.TreeView1.ForeColor = NewColor
        FormL1.TreeView1.LineColor = NewColor

        ' The OK button keeps black text in both schemes.
        FormL1.ButtonOK.ForeColor = Color.Black

        FormL1.LabelUmax.ForeColor = NewColor
        FormL1.LabelRsi.ForeColor = NewColor
        FormL1.LabelRse.ForeColor = NewColor
        FormL1.LabelFx.ForeColor = NewColor

        Dim StatusStripBackColor As Color
        Dim StatusStripForeColor As Color

        ' The status strip does not use the chosen color. A black background gives it black with
        ' lime text, and any other color gives it light gray with black text.
        If (Me.BackColor.ToArgb() = Color.Black.ToArgb()) Then
            StatusStripBackColor = Color.Black
            StatusStripForeColor = Color.Lime

        Else
            StatusStripBackColor = Color.LightGray
            StatusStripForeColor = Color.Black
        End If

        FormL1.StatusStrip1.BackColor = StatusStripBackColor
        FormL1.StatusStrip1.ForeColor = StatusStripForeColor
        '-----------------------------------------------------------
        FormS1.BackColor = Me.BackColor

        FormS1.TabPageSklopovi.BackColor = Me.BackColor
        FormS1.TabPageSlojevi.BackColor = Me.BackColor
        FormS1.TabPageTemperature.BackColor = Me.BackColor
        FormS1.TabPageDifuzija.BackColor = Me.BackColor
        FormS1.TabPageLetnjiRezim.BackColor = Me.BackColor
        ' A tab page that uses the visual style background paints that style instead of its
        ' BackColor, so this flag must be off for the color to show on this page.
        FormS1.TabPageLetnjiRezim.UseVisualStyleBackColor = False

        FormS1.TabPageTabela.BackColor = Me.BackColor

        FormS1.PanelSlojevi.BackColor = Me.BackColor
        FormS1.PanelDifuzija.BackColor = Me.BackColor
        FormS1.PanelTemperature.BackColor = Me.BackColor
        FormS1.PanelLetnjiRezim.BackColor = Me.BackColor

        FormS1.GroupBoxTemp.BackColor = Me.BackColor
        FormS1.GroupBoxDif.BackColor = Me.BackColor

        ' The same black test is repeated here, which resets NewColor to lime or black before the
        ' FormS1 grid and labels are colored.
        If (Me.BackColor.ToArgb() = Color.Black.ToArgb()) Then
            NewColor = Color.Lime

        Else
            NewColor = Color.Black
        End If

        FormS1.DataGridViewSklopovi.BackgroundColor = Me.BackColor
        FormS1.DataGridViewSklopovi.ForeColor = NewColor

        FormS1.DataGridViewSklopovi.BackgroundColor = Me.BackColor
        ' The columns are looked up by name, so the grid must contain columns named ColNum and
        ' ColID.
        FormS1.DataGridViewSklopovi.Columns("ColNum").DefaultCellStyle.BackColor = Me.BackColor
        FormS1.DataGridViewSklopovi.Columns("ColID").DefaultCellStyle.BackColor = Me.BackColor

        FormS1.DataGridViewSklopovi.Columns("ColNum").DefaultCellStyle.ForeColor = NewColor
        FormS1.DataGridViewSklopovi.Columns("ColID").DefaultCellStyle.ForeColor = NewColor

        FormS1.GroupBoxDif.ForeColor = NewColor
        FormS1.CheckBoxDif.ForeColor = NewColor
        FormS1.CheckBoxOpisDif.ForeColor = NewColor
        FormS1.CheckBoxColorDif.ForeColor = NewColor
        FormS1.LabelNi.ForeColor = NewColor
        FormS1.LabelEta.ForeColor = NewColor

        '-----------------------------------------------------------

        FormE5.TabPageTabelaTransmisionihGubitaka.BackColor = Me.BackColor
        FormE5.TabPageTransmisioniGubici.BackColor = Me.BackColor
        FormE5.TabPageVentilacioniGubici.BackColor = Me.BackColor
        FormE5.TabPageDobiciOdLjudiIopreme.BackColor = Me.BackColor
        FormE5.TabPageSuncevoZracenje.BackColor = Me.BackColor

        FormE5.TabPageSTV.BackColor = Me.BackColor
        FormE5.TabPageEnergetskiRazred.BackColor = Me.BackColor

        FormE5.TabPageGubiciSistemaZaGrejanje.BackColor = Me.BackColor

        FormE5.LabKoeficijenatTransmsionogGubitkaTermickihMostova.ForeColor = NewColor
        FormE5.LabPovecanjeNaImeLinijskihGubitaka.ForeColor = NewColor
        FormE5.LabZaptivenostProzora.ForeColor = NewColor

        FormE5.LabelOdavanjeToploteLjudiZaZadatuPovrsinu.ForeColor = NewColor
        FormE5.LabelOdavanjeToploteElektricnihUredjajaZaZadatuPovrsinu.ForeColor = NewColor
        FormE5.LabelInterniDobiciEnEV.ForeColor = NewColor
        FormE5.DataGridViewInterniDobici.BackgroundColor = Me.BackColor

        FormE5.TabPageEnergetskiRazred.ForeColor = NewColor

        FormE5.LabelEnergijaTransmisije.ForeColor = NewColor
        FormE5.LabelEnergijaVentilacije.ForeColor = NewColor
        FormE5.CheckBoxUseSolarniDobici.ForeColor = NewColor
        FormE5.CheckBoxUseDobiciOdLjudi.ForeColor = NewColor
        FormE5.CheckBoxUseDobiciOdElektricnihUredjaja.ForeColor = NewColor
        FormE5.LabelEnergijaUkupnaPoM2.ForeColor = NewColor
        ' This label stays black in both schemes.
        FormE5.LabelEnergetskiRazred.ForeColor = System.Drawing.Color.Black

        FormE5.DataGridViewEnergetskiRazred.BackgroundColor = Me.BackColor

        Dim GVi As Integer

        ' Indexes 0 through 4 color the first five columns' cell backgrounds, so the grid needs at
        ' least five columns for the loop to complete.
        For GVi = 0 To 4 Step 1
            FormE5.DataGridViewEnergetskiRazred.Columns(GVi).DefaultCellStyle.BackColor = Me.BackColor

        Next

        NewColor = System.Drawing.Color.Black
        StatusStripBackColor = MDIParent1.StatusStrip.BackColor

    End Sub

    Private Sub ComboBoxDrawFont_SelectedIndexChanged(sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBoxJezik_SelectedIndexChanged(sender As System.Object, ByVal e As System.EventArgs)

    End Sub



    Private Sub RadioButton0_CheckedChanged(sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton0.CheckedChanged
        ' The handler does not test Checked, so it also runs when this button is cleared by
        ' another button being selected. Buttons 0 and 3 store a size of 9.
        MyFont = RadioButton0.Font
        MyFontSize = 9
    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' Buttons 1 and 2 store a size of 8. In every case the font object is the radio button's
        ' own Font.
        MyFont = RadioButton1.Font
        MyFontSize = 8
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        MyFont = RadioButton2.Font
        MyFontSize = 8
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        MyFont = RadioButton3.Font
        MyFontSize = 9
    End Sub
End Class

''' <summary>
''' Narrow window docked at the left of the main window. Each button brings one input form of the
''' project to the front. The other forms are laid out beside it (MDIParent1.SubSizeAllForms), and
''' its Height is the working height they take.
''' </summary>
Public Class FormNavigatorNew

    ''' <summary>
    ''' Before it is shown the navigator already has the working height of the main window, since
    ''' SubSizeAllForms gives FormE5 its Height also when the navigator is hidden.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        Me.Height = MDIParent1.Height - MDIParent1.dY
    End Sub

    Private Sub FormNavigatorNew_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.MdiParent = MDIParent1
        Me.Dock = DockStyle.Left
        SubJezik()
    End Sub

    Private Sub FormNavigatorNew_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' A form the edition leaves out of the View menu is left out here too.
        ButtonSistemi.Enabled = MDIParent1.SistemiToolStripMenuItem.Enabled
        ButtonStaklenik.Enabled = MDIParent1.StaklenikToolStripMenuItem.Enabled
    End Sub

    Public Sub SubJezik()
        ButtonProjekat.Text = JezikNamespace.ModuleJezik.Projekat(FormIntro.Jezik)
        ButtonSklopovi.Text = JezikNamespace.ModuleJezik.Sklopovi(FormIntro.Jezik)
        ButtonMaterijali.Text = JezikNamespace.ModuleJezik.Materijal(FormIntro.Jezik)
        ButtonOmotac.Text = JezikNamespace.ModuleJezik.StrukturaOmotaca(FormIntro.Jezik)
        ButtonGubiciDobici.Text = JezikNamespace.ModuleJezik.ToplotniGubiciIdobici(FormIntro.Jezik)
        ButtonSistemi.Text = JezikNamespace.ModuleJezik.Sistemi(FormIntro.Jezik)
        ButtonStaklenik.Text = JezikNamespace.ModuleJezik.Staklenici(FormIntro.Jezik)
    End Sub

    ''' <summary>
    ''' A minimized form is restored first, so it shows beside the navigator.
    ''' </summary>
    Private Sub SubPrikazi(ByVal f As Form)
        f.Show()
        If f.WindowState = FormWindowState.Minimized Then f.WindowState = FormWindowState.Normal
        f.BringToFront()
    End Sub

    Private Sub ButtonProjekat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonProjekat.Click
        SubPrikazi(FormL1)
    End Sub

    Private Sub ButtonSklopovi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSklopovi.Click
        SubPrikazi(FormS1)
    End Sub

    Private Sub ButtonMaterijali_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMaterijali.Click
        SubPrikazi(FormM1)
    End Sub

    Private Sub ButtonOmotac_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOmotac.Click
        SubPrikazi(FormE2)
    End Sub

    Private Sub ButtonGubiciDobici_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGubiciDobici.Click
        SubPrikazi(FormE5)
    End Sub

    Private Sub ButtonSistemi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSistemi.Click
        SubPrikazi(FormSistemi)
    End Sub

    Private Sub ButtonStaklenik_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStaklenik.Click
        SubPrikazi(FormStaklenik1)
    End Sub

End Class

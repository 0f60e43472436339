' Designer-generated declarations for a Windows Forms input form: tab pages, group boxes, grids
' with text columns, text boxes, labels and a button, plus two public fields of state. Every
' control field is Nothing until something creates and assigns it. WithEvents lets methods of this
' class bind to the controls' events with Handles clauses, so renaming a field breaks those
' bindings.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormInputCG
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend access lets any code in the same assembly reach these controls directly, not only
    ''' this form.
    ''' </summary>
    Friend WithEvents LabelGtotZakljucak As System.Windows.Forms.Label
    Friend WithEvents TabPageKoefTransmisionihGubitaka As System.Windows.Forms.TabPage
    Friend WithEvents TextBoxKoefTransmisionihGubitakaCgOpis As System.Windows.Forms.TextBox
    Friend WithEvents LabelKratakOpis13 As System.Windows.Forms.Label
    Friend WithEvents TextBoxZahtjeviZaZastituOdSuncaCgOpis As System.Windows.Forms.TextBox
    Friend WithEvents ButtonImportDataFromProzori As System.Windows.Forms.Button
    ''' <summary>
    ''' Text box columns keep each cell's value for editing as text, so code that computes with
    ''' these grid values must parse them and cope with blank or non-numeric entries.
    ''' </summary>
    Friend WithEvents ColumnOIEnaziv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnOIEgrijanje As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnOIEventilacijaGrijanje As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnOIEhladjenje As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnOIEventilacijaHladjenje As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnOIEstv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnOIEelektricna As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBoxZahtjeviZaZastituOdSunca As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxSistemRasvjete As System.Windows.Forms.GroupBox
    Friend WithEvents ColumnInfiltracijaNum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnInfiltracijaOznaka As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnInfiltracijaBrojKomada As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnInfiltracijaDuzinaSpojeva As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnInfiltracijaUkupnaDuzinaSpojeva As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnInfiltracijaKlasaSpojeva As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnInfiltracijaKoeficijenatPropustljivosti As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabPageBrojIzmjenaVazduhaUreferentnojProstoriji As System.Windows.Forms.TabPage
    Friend WithEvents TextBoxBrojIzmjenaVazduhaCGcode As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxBrojIzmjenaVazduhaCgOpis As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewBrojIzmjenaVazduhaCG As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' The unqualified type names resolve to the same System.Windows.Forms classes as the fully
    ''' qualified ones, through a project-level import.
    ''' </summary>
    Friend WithEvents TextBoxProstorija As TextBox
    Friend WithEvents LabelProstorija As Label
    Friend WithEvents ColumnBrojIzmjenaVazduhaNum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnBrojIzmjenaVazduhaOznaka As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnBrojIzmjenaVazduhaBrojKomada As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnBrojIzmjenaVazduhaDuzinaSpojeva As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnBrojIzmjenaVazduhaUkupnaDuzinaSpojeva As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnBrojIzmjenaVazduhaKoefPropustljivosti As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnBrojIzmjenaVazduhaProizvod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LabelSumaLputaK As Label

    ''' <summary>
    ''' An unassigned Integer reads 0, which is also the index of a grid's first row, so a read
    ''' before any assignment looks the same as a real selection of row 0.
    ''' </summary>
    Public SistemRasvjeteSelectedRow As Integer
    ''' <summary>
    ''' Decimal starts at 0D and keeps base-ten values exact, so 0.1 plus 0.2 gives exactly 0.3,
    ''' unlike Double.
    ''' </summary>
    Public GtotProsekCGvalue As Decimal
End Class

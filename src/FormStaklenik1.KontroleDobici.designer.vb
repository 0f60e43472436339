Partial Public Class FormStaklenik1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' The Windows Forms designer rewrites the declarations in this region when the form is saved,
    ''' so hand edits here can be lost. Change controls through the designer instead. Friend access
    ''' lets other code in the same assembly reach these controls. Renaming one breaks those
    ''' references and any Handles clause that names it.
    ''' </summary>
    Friend WithEvents Column11 As DataGridViewTextBoxColumn
    Friend WithEvents Column12 As DataGridViewTextBoxColumn
    Friend WithEvents Column13 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' With WithEvents, assigning a new control to one of these fields moves every Handles-bound
    ''' handler onto the new instance and off the old one.
    ''' </summary>
    Friend WithEvents PictureBoxSlika As PictureBox
    Friend WithEvents ButtonCopy As Button
    Friend WithEvents ButtonPaste As Button
    Friend WithEvents ButtonDelete As Button
    Friend WithEvents ButtonCopyOnClipboard As Button
    Friend WithEvents ButtonCopyOnClipboardRTF As Button
    Friend WithEvents ComboBoxNum As ComboBox
    Friend WithEvents TabControlDobici As TabControl
    Friend WithEvents TabPageDobiciZaSelektovaniStaklenik As TabPage
    Friend WithEvents TabPageSelektovaniStaklenikPoMesecima As TabPage
    Friend WithEvents TabPageUkupniSolarniDobici As TabPage
    Friend WithEvents LabelNum As Label
    Friend WithEvents LabelInstrukcija As Label
    Friend WithEvents ButtonSiri As Button
    Friend WithEvents GroupBoxButtons As GroupBox
    Friend WithEvents ButtonSkupi As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents DataGridViewSolarDataForYear As DataGridView
    Friend WithEvents ColumnSolarDataForYearMesec As DataGridViewTextBoxColumn
    Friend WithEvents ColumnSolarDataForYearSolH As DataGridViewTextBoxColumn
    Friend WithEvents ColumnSolarDataForYearSolE As DataGridViewTextBoxColumn
    Friend WithEvents ColumnSolarDataForYearSolS As DataGridViewTextBoxColumn
    Friend WithEvents ColumnSolarDataForYearSolW As DataGridViewTextBoxColumn
    Friend WithEvents ColumnSolarDataForYearSolN As DataGridViewTextBoxColumn
    Friend WithEvents LabelImYear_N As Label
    Friend WithEvents LabelImYear_W As Label
    Friend WithEvents LabelImYear_S As Label
    Friend WithEvents LabelImYear_E As Label
    Friend WithEvents LabelImYear_H As Label
    Friend WithEvents TextBoxIpmYear As TextBox
    Friend WithEvents PictureBoxGrafDobiciZaSelektovaniStaklenik As PictureBox
    Friend WithEvents TabControlStaklenikInput As TabControl
    Friend WithEvents TabPageSelektovaniStaklenikInput As TabPage
    Friend WithEvents TabPageSolarDataGrejniPeriod As TabPage
    Friend WithEvents TabPageOld As TabPage
    Friend WithEvents LabelFu As Label
    Friend WithEvents LabelFs As Label
    Friend WithEvents GroupBoxOutput As GroupBox
    ''' <summary>
    ''' These three are grid columns declared as DataGridViewTextBoxColumn, not DataGridView
    ''' controls, despite the DataGridView prefix in their names.
    ''' </summary>
    Friend WithEvents DataGridViewFiMesec As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewFiDobici As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewFiDobiciForYear As DataGridViewTextBoxColumn
    Friend WithEvents TabControlSolarData As TabControl
    Friend WithEvents TabPageGrejniPeriod As TabPage
    Friend WithEvents TabPageCelaGodina As TabPage
    Friend WithEvents GroupBoxInput As GroupBox
    Friend WithEvents GroupBoxSelect As GroupBox
    Friend WithEvents PanelImages As Panel
    Friend WithEvents PanelButtons As Panel
    Friend WithEvents TrackBarScale As TrackBar
    Friend WithEvents GroupBoxFs As GroupBox
    Friend WithEvents PanelCommand As Panel
    Friend WithEvents ColumnNum As DataGridViewTextBoxColumn
    Friend WithEvents ColumnOznaka As DataGridViewTextBoxColumn
    Friend WithEvents ColumnBrojKomada As DataGridViewTextBoxColumn
    Friend WithEvents ColumnNacinProracuna As DataGridViewTextBoxColumn
    Friend WithEvents ColumnOrijentacija As DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlika As DataGridViewTextBoxColumn
    Friend WithEvents ColumnAi_H As DataGridViewTextBoxColumn
    Friend WithEvents ColumnAi_E As DataGridViewTextBoxColumn
    Friend WithEvents ColumnAi_S As DataGridViewTextBoxColumn
    Friend WithEvents ColumnAi_W As DataGridViewTextBoxColumn
#End Region

End Class

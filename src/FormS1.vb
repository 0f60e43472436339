Imports System.ComponentModel
Imports System.Resources
Imports System.Drawing.Drawing2D
Imports EvdaRen.Temperatura
Imports EvdaRen.Difuzija
Imports System.Drawing.Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormS1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each WithEvents field lets methods of this class bind to the control's events with a Handles
    ''' clause. Assigning a different control to the field detaches those handlers from the old
    ''' control and attaches them to the new one. Setting the field to Nothing leaves them attached
    ''' to nothing. Friend access lets any code in the same assembly read or replace these controls.
    ''' </summary>
    Friend WithEvents ButtonHelp As System.Windows.Forms.Button
    Friend WithEvents ButtonNormalHeight As System.Windows.Forms.Button
    Friend WithEvents ButtonNormal As System.Windows.Forms.Button
    Friend WithEvents LabelHead As System.Windows.Forms.Label
    Friend WithEvents ButtonMax As System.Windows.Forms.Button
    ''' <summary>
    ''' The order of these column fields has no effect on the order of columns in a grid. That order
    ''' comes from the order in which the columns are added to a grid's Columns collection, and one
    ''' column object can belong to only one grid at a time.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabelaColumnOpis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumndT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumndTdif As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnTdif As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumndPprim As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPprim As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPie As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnDifR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnKoefS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnKoefD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnKoefU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBoxUc As System.Windows.Forms.GroupBox
    Friend WithEvents LabelKomentarUc As System.Windows.Forms.Label
    Friend WithEvents ButtonText As System.Windows.Forms.Button
    Friend WithEvents ButtonTextLeto As System.Windows.Forms.Button
    Friend WithEvents GroupBoxLetoZakljucak As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxLeto As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxCode4 As System.Windows.Forms.TextBox
    Friend WithEvents ButtonWriteCode4 As System.Windows.Forms.Button
    ''' <summary>
    ''' The same holds for this second set of columns: each is a separate object, so it cannot share
    ''' a grid with a column from the set above.
    ''' </summary>
    Friend WithEvents ColumnNum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSifra As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnOpis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnRo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnCe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnLa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnMi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnDraw As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnRbasic As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnKorekcija As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnLaKor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnRkor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonReadCode4 As System.Windows.Forms.Button
    Friend WithEvents LabelRprimM As System.Windows.Forms.Label
    Friend WithEvents LabelRm As System.Windows.Forms.Label
    Friend WithEvents ButtonRomaniaCalc As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents ButtonProp As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PanelSpone As System.Windows.Forms.Panel
    Friend WithEvents PanelProcepi As System.Windows.Forms.Panel
    Friend WithEvents PanelCommands As System.Windows.Forms.Panel
    Friend WithEvents PanelImages As System.Windows.Forms.Panel
    Friend WithEvents ColNum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColID As System.Windows.Forms.DataGridViewTextBoxColumn

#Region " vars public "



    ''' <summary>
    ''' These strings are Nothing until assigned. String comparison and &amp; treat Nothing as an
    ''' empty string, but member calls such as Length throw.
    ''' </summary>
    Public KomentarKondez As String
    Public KomentarDanaIsusenja As String
    Public KomentarIsusenja As String
    ''' <summary>
    ''' This flag starts False, so no drying warning is set until code assigns it.
    ''' </summary>
    Public UpozorenjeZaIsusenje As Boolean

#End Region


    ''' <summary>
    ''' One statement declares both flags as Boolean. Each form instance has its own pair, and both
    ''' start False because the fields are neither Shared nor initialised here.
    ''' </summary>
    Public Strana1 As Boolean, Strana2 As Boolean
    ''' <summary>
    ''' EndMarker likewise starts False on every new FormS1.
    ''' </summary>
    Public EndMarker As Boolean


    ''' <summary>
    ''' These Decimal fields start at 0. Decimal arithmetic throws OverflowException when a result
    ''' goes beyond roughly ±7.9E28 instead of giving infinity. Dividing by a field still at 0
    ''' throws DivideByZeroException, so, for example, 1D / DeltaU throws until DeltaU is assigned.
    ''' </summary>
    Public DeltaUsekundo As Decimal
    Public DeltaUg As Decimal
    Public DeltaUf As Decimal
    Public SponeAlfa As Decimal
    Public SponeLa As Decimal
    Public SponeN As Decimal
    Public SponeA As Decimal
    Public DeltaU As Decimal
    ''' <summary>
    ''' Uc and DeltaU are plain stored values, not computed properties. Changing DeltaUg or DeltaUf
    ''' therefore leaves DeltaU and Uc unchanged until code recalculates and assigns them.
    ''' </summary>
    Public Uc As Decimal

    ''' <summary>
    ''' Because the flag is an instance field, setting it from another form affects only the FormS1
    ''' object that form holds a reference to. A newly created FormS1 starts with the flag False.
    ''' </summary>
    Public ObracunajDeltaUboolean As Boolean 'Ova go setiravme vnes od druga forma (Calculator DeltaU) 

    ''' <summary>
    ''' KorekcijaCode, KorekcijaAirGap and KorekcijaAirGapImage are three independent fields.
    ''' Assigning the air-gap number does not change the image name, and nothing here keeps the two
    ''' in step.
    ''' </summary>
    Public KorekcijaCode As String
    ''' <summary>
    ''' The Integer type does not restrict it to those three values, and it starts at 0.
    ''' </summary>
    Public KorekcijaAirGap As Integer 'derzi 0 1 ili 2
    ''' <summary>
    ''' This starts as Nothing, not as an image name.
    ''' </summary>
    Public KorekcijaAirGapImage As String ' derzi slika 0.jpg 1.jpg 2x.jpg

    'Options
    Public SlojBroj As Integer
    ''' <summary>
    ''' These fields start at 0, False or Nothing until filled. A 0 in SlojLa or SlojKorekcija used
    ''' as a divisor throws for the same Decimal reason given above.
    ''' </summary>
    Public SlojDebljina As Decimal
    ''' <summary>
    ''' SlojOpis and SlojDisplayMat are separate strings, so writing one leaves the other as it was,
    ''' or as Nothing if it was never set.
    ''' </summary>
    Public SlojOpis As String
    Public SlojRo As Decimal
    Public SlojCe As Decimal
    Public SlojMi As Decimal
    Public SlojLa As Decimal
    ''' <summary>
    ''' SlojHeterogen is a plain flag. Nothing in these declarations links it to SlojKorekcija or
    ''' SlojLaKor, so setting it changes no number by itself.
    ''' </summary>
    Public SlojHeterogen As Boolean
    Public SlojKorekcija As Decimal
    Public SlojLaKor As Decimal
    ''' <summary>
    ''' SlojR and SlojRc are stored values, not derived ones. They keep their old contents when
    ''' SlojDebljina, SlojLa or SlojLaKor change, until code recomputes and assigns them.
    ''' </summary>
    Public SlojR As Decimal
    Public SlojRc As Decimal
    Public SlojDisplayMat As String

End Class

' Loads one row of DataGridView1, picked by the 1-based Num, into the form. Most cells are
' converted and written to MDIParent1.PodaciNew.PodaciStaklenik1, then copied back into the form
' field of the same name. The angle and F cells go into text boxes and labels instead. Decimal
' cells pass through SubConvertStringToDecimal, whose result is read from the shared ReturnDecimal
' field right after each call, so those two steps must stay paired. Option Strict Off lets the
' late-bound Object alias of the grid and the untyped cell values be assigned without casts.
Option Strict Off
Option Explicit On
Partial Public Class FormStaklenik1
	Inherits System.Windows.Forms.Form
	
	
	Public Sub SubReadFromGrid1()
        ' Num is a 1-based row number, so zero or a negative value leaves the form and data object
        ' untouched; Num = 3 reads grid row index 2.
        If Not Num > 0 Then Exit Sub

        ' Val turns an empty or non-numeric cell into 0, which falls into the detailed case below.
        NacinProracunaF = Val(DataGridView1.Item("ColumnNacinProracuna", Num - 1).Value)
        MDIParent1.PodaciNew.PodaciStaklenik1.NacinProracuna = NacinProracunaF

        Dim BooleanOdabir As Boolean = False
        ' Only 1 enables GroupBoxDataljno; 0 and any other number leave it disabled because
        ' BooleanOdabir starts as False.
        Select Case NacinProracunaF
            Case 0 'detaljno
                BooleanOdabir = False
            Case 1 'Formula
                BooleanOdabir = True
        End Select
        GroupBoxDataljno.Enabled = BooleanOdabir


        '******************************************************************************
        Dim DataGridView1Item As Object = DataGridView1
        ' PodaciString holds the column name for each decimal lookup below.
        Dim PodaciString As String = ""
        ' The zero-based row index is computed once and reused by every decimal lookup through the
        ' late-bound DataGridView1Item alias.
        Dim PodaciInteger As Integer = Num - 1

        '1
        OrijentacijaID = Val(DataGridView1.Item("ColumnOrijentacija", Num - 1).Value)
        ' The data object takes the orientation before SubOrijentacijaImage is called with the
        ' same id.
        MDIParent1.PodaciNew.PodaciStaklenik1.Orijentacija = OrijentacijaID
        SubOrijentacijaImage(OrijentacijaID)

        ' The cell value is assigned as is, without Val, so no numeric conversion happens here.
        Oznaka = DataGridView1.Item("ColumnOznaka", Num - 1).Value
        MDIParent1.PodaciNew.PodaciStaklenik1.Oznaka = Oznaka

        BrojKomada = Val(DataGridView1.Item("ColumnBrojKomada", Num - 1).Value)
        MDIParent1.PodaciNew.PodaciStaklenik1.BrојKomada = BrojKomada

        Slika = DataGridView1.Item("ColumnSlika", Num - 1).Value
        ' Commas are turned into dots before storing and before SubSlike runs, so a cell holding
        ' "2,5" is kept as "2.5".
        Slika = Replace(Slika, ",", ".")
        MDIParent1.PodaciNew.PodaciStaklenik1.Slika = Slika
        SubSlike()
        'Ai/H
        PodaciString = "ColumnAi_H"
        ' Every decimal column follows this order: convert the cell, copy ReturnDecimal into the
        ' data object, then read the form field back from the data object. Reading ReturnDecimal
        ' before the conversion call would pick up the previous column's value.
        SubConvertStringToDecimal(DataGridView1Item.Item(PodaciString, PodaciInteger).Value)
        MDIParent1.PodaciNew.PodaciStaklenik1.Ai_H = ReturnDecimal
        ' Reading back from the data object keeps the form field identical to what was stored.
        Ai_H = MDIParent1.PodaciNew.PodaciStaklenik1.Ai_H

        'Ai/E
        PodaciString = "ColumnAi_E"
        SubConvertStringToDecimal(DataGridView1Item.Item(PodaciString, PodaciInteger).Value)
        MDIParent1.PodaciNew.PodaciStaklenik1.Ai_E = ReturnDecimal
        Ai_E = MDIParent1.PodaciNew.PodaciStaklenik1.Ai_E

        'Ai/S
        PodaciString = "ColumnAi_S"
        SubConvertStringToDecimal(DataGridView1Item.Item(PodaciString, PodaciInteger).Value)
        MDIParent1.PodaciNew.PodaciStaklenik1.Ai_S = ReturnDecimal
        Ai_S = MDIParent1.PodaciNew.PodaciStaklenik1.Ai_S

        'Ai/W
        PodaciString = "ColumnAi_W"
        SubConvertStringToDecimal(DataGridView1Item.Item(PodaciString, PodaciInteger).Value)
        MDIParent1.PodaciNew.PodaciStaklenik1.Ai_W = ReturnDecimal
        Ai_W = MDIParent1.PodaciNew.PodaciStaklenik1.Ai_W

        'Ai/N
        PodaciString = "ColumnAi_N"
        SubConvertStringToDecimal(DataGridView1Item.Item(PodaciString, PodaciInteger).Value)
        MDIParent1.PodaciNew.PodaciStaklenik1.Ai_N = ReturnDecimal
        Ai_N = MDIParent1.PodaciNew.PodaciStaklenik1.Ai_N

        'Ge
        PodaciString = "ColumnGe"
        SubConvertStringToDecimal(DataGridView1Item.Item(PodaciString, PodaciInteger).Value)
        MDIParent1.PodaciNew.PodaciStaklenik1.Ge = ReturnDecimal
        Ge = MDIParent1.PodaciNew.PodaciStaklenik1.Ge

        'P/AlfaS/Si
        PodaciString = "ColumnAlfaSi"
        SubConvertStringToDecimal(DataGridView1Item.Item(PodaciString, PodaciInteger).Value)
        MDIParent1.PodaciNew.PodaciStaklenik1.AlfaSi = ReturnDecimal
        AlfaSi = MDIParent1.PodaciNew.PodaciStaklenik1.AlfaSi

        'P/Gw
        PodaciString = "ColumnGw"
        SubConvertStringToDecimal(DataGridView1Item.Item(PodaciString, PodaciInteger).Value)
        MDIParent1.PodaciNew.PodaciStaklenik1.Gw = ReturnDecimal
        Gw = MDIParent1.PodaciNew.PodaciStaklenik1.Gw

        'P/Aw
        PodaciString = "ColumnAw"
        SubConvertStringToDecimal(DataGridView1Item.Item(PodaciString, PodaciInteger).Value)
        MDIParent1.PodaciNew.PodaciStaklenik1.Aw = ReturnDecimal
        Aw = MDIParent1.PodaciNew.PodaciStaklenik1.Aw

        'P/Ap
        PodaciString = "ColumnAp"
        SubConvertStringToDecimal(DataGridView1Item.Item(PodaciString, PodaciInteger).Value)
        MDIParent1.PodaciNew.PodaciStaklenik1.Ap = ReturnDecimal
        Ap = MDIParent1.PodaciNew.PodaciStaklenik1.Ap

        'Up
        PodaciString = "ColumnUp"
        SubConvertStringToDecimal(DataGridView1Item.Item(PodaciString, PodaciInteger).Value)
        MDIParent1.PodaciNew.PodaciStaklenik1.Up = ReturnDecimal
        Up = MDIParent1.PodaciNew.PodaciStaklenik1.Up

        'Rse
        PodaciString = "ColumnRse"
        SubConvertStringToDecimal(DataGridView1Item.Item(PodaciString, PodaciInteger).Value)
        MDIParent1.PodaciNew.PodaciStaklenik1.Rse = ReturnDecimal
        Rse = MDIParent1.PodaciNew.PodaciStaklenik1.Rse

        'P/AlfaS/Sp
        PodaciString = "ColumnAlfaSp"
        SubConvertStringToDecimal(DataGridView1Item.Item(PodaciString, PodaciInteger).Value)
        MDIParent1.PodaciNew.PodaciStaklenik1.AlfaSp = ReturnDecimal
        AlfaSp = MDIParent1.PodaciNew.PodaciStaklenik1.AlfaSp

        'Fu
        PodaciString = "ColumnFu"
        SubConvertStringToDecimal(DataGridView1Item.Item(PodaciString, PodaciInteger).Value)
        MDIParent1.PodaciNew.PodaciStaklenik1.Fu = ReturnDecimal
        Fu = MDIParent1.PodaciNew.PodaciStaklenik1.Fu

        'Fs
        PodaciString = "ColumnFs"
        SubConvertStringToDecimal(DataGridView1Item.Item(PodaciString, PodaciInteger).Value)
        MDIParent1.PodaciNew.PodaciStaklenik1.Fs = ReturnDecimal
        Fs = MDIParent1.PodaciNew.PodaciStaklenik1.Fs

        'α.0
        TextBoxUgaoFo.Text = DataGridView1.Item("ColumnUgaoFo", Num - 1).Value
        ' The label shows the UgaoFo field, not the text box. This method never assigns UgaoFo, so
        ' the label shows that field as it stands once the Text assignment has run.
        LabelUgaoFo.Text = "α=" & UgaoFo & "º"

        'β.L
        TextBoxUgaoFf.Text = DataGridView1.Item("ColumnUgaoFf", Num - 1).Value
        LabelUgaoFf.Text = "β.L=" & UgaoFf & "º"

        'β.R
        TextBoxUgaoFfR.Text = DataGridView1.Item("ColumnUgaoFfR", Num - 1).Value
        LabelUgaoFfR.Text = "β.R=" & UgaoFfR & "º"

        'γ.0
        TextBoxUgaoFh.Text = DataGridView1.Item("ColumnUgaoFh", Num - 1).Value
        LabelUgaoFh.Text = "γ=" & UgaoFh & "º"

        'Fo
        TextBoxFo.Text = DataGridView1.Item("ColumnFo", Num - 1).Value
        ' Like the angle labels above, Fo comes from the form field, not from the cell just
        ' written to TextBoxFo.
        LabelFo.Text = "Fo=" & Fo

        'Ff.L
        TextBoxFf.Text = DataGridView1.Item("ColumnFf", Num - 1).Value
        LabelFf.Text = "Ff.L=" & Ff

        'Ff.R
        TextBoxFfR.Text = DataGridView1.Item("ColumnFfR", Num - 1).Value
        LabelFfR.Text = "Ff.R=" & FfR

        'Fh
        TextBoxFh.Text = DataGridView1.Item("ColumnFh", Num - 1).Value
        LabelFh.Text = "Fh=" & Fh


        'Fce
        PodaciString = "ColumnFce"
        ' Fce through Ffw go back to the convert, store and read-back order used for Ai_H.
        SubConvertStringToDecimal(DataGridView1Item.Item(PodaciString, PodaciInteger).Value)
        MDIParent1.PodaciNew.PodaciStaklenik1.Fce = ReturnDecimal
        Fce = MDIParent1.PodaciNew.PodaciStaklenik1.Fce

        'Ffe
        PodaciString = "ColumnFfe"
        SubConvertStringToDecimal(DataGridView1Item.Item(PodaciString, PodaciInteger).Value)
        MDIParent1.PodaciNew.PodaciStaklenik1.Ffe = ReturnDecimal
        Ffe = MDIParent1.PodaciNew.PodaciStaklenik1.Ffe

        'Fcw
        PodaciString = "ColumnFcw"
        SubConvertStringToDecimal(DataGridView1Item.Item(PodaciString, PodaciInteger).Value)
        MDIParent1.PodaciNew.PodaciStaklenik1.Fcw = ReturnDecimal
        Fcw = MDIParent1.PodaciNew.PodaciStaklenik1.Fcw

        'Ffw
        PodaciString = "ColumnFfw"
        SubConvertStringToDecimal(DataGridView1Item.Item(PodaciString, PodaciInteger).Value)
        ' Ffw is the last value stored before the property grid is refreshed to show the updated
        ' data object.
        MDIParent1.PodaciNew.PodaciStaklenik1.Ffw = ReturnDecimal
        Ffw = MDIParent1.PodaciNew.PodaciStaklenik1.Ffw


        '****************************************************************************

        PropertyGridStaklenik1.Refresh()

    End Sub

End Class

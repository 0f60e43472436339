' Copies the currently selected row of the ventilation grid into the PodaciSistemiVentilacija
' record held by MDIParent1.PodaciNew, then redraws the ventilation property grid. Zona is copied
' as the raw cell value. Every numeric cell is passed to SubConvertStringToDecimal, and
' ReturnDecimal is read straight after each call, so each call must come before its read.
Partial Public Class FormSistemi
    Inherits System.Windows.Forms.Form

    Public Sub SubVentilacijaUpdate()
        Dim ttt As String
        Dim bbr As Integer
        Dim kkk As Object

        ' The grid row index is zero-based, so Br is stored one higher: selected row 0 gives Br =
        ' 1.
        bbr = GridVentilacijaSelRow
        ' Because kkk is typed Object, each Item(columnName, row) call is resolved at run time, so
        ' a misspelled column name only fails when this runs.
        kkk = DataGridViewVentilacija
        ttt = ""

        MDIParent1.PodaciNew.PodaciSistemiVentilacija.Br = bbr + 1

        ttt = "ColumnVentZona"
        ' Zona is assigned without conversion and keeps whatever type the cell holds.
        MDIParent1.PodaciNew.PodaciSistemiVentilacija.Zona = kkk.Item(ttt, bbr).Value

        ttt = "ColumnVentPovrsinaZone"
        ' Each numeric field reads ReturnDecimal right after its own conversion call; reordering
        ' the pair would store the previous column's value.
        SubConvertStringToDecimal(kkk.Item(ttt, bbr).Value)
        MDIParent1.PodaciNew.PodaciSistemiVentilacija.Povrsina = ReturnDecimal

        ttt = "ColumnVentProtok"
        SubConvertStringToDecimal(kkk.Item(ttt, bbr).Value)
        MDIParent1.PodaciNew.PodaciSistemiVentilacija.ProtokVazduha = ReturnDecimal

        ttt = "ColumnVentTetaVe"
        SubConvertStringToDecimal(kkk.Item(ttt, bbr).Value)
        MDIParent1.PodaciNew.PodaciSistemiVentilacija.ProjektnaTemperaturaDovodnogVazduha = ReturnDecimal

        ttt = "ColumnVentTetaE"
        SubConvertStringToDecimal(kkk.Item(ttt, bbr).Value)
        MDIParent1.PodaciNew.PodaciSistemiVentilacija.ProjektnaSpoljnaTemperatura = ReturnDecimal

        ttt = "ColumnVentVreme"
        SubConvertStringToDecimal(kkk.Item(ttt, bbr).Value)
        MDIParent1.PodaciNew.PodaciSistemiVentilacija.UkupnoVremeRadaVentilacionogSistema = ReturnDecimal

        ttt = "ColumnVentHve"
        SubConvertStringToDecimal(kkk.Item(ttt, bbr).Value)
        MDIParent1.PodaciNew.PodaciSistemiVentilacija.SpecificanKoeficijenatVestackeVentilacije = ReturnDecimal

        ttt = "ColumnVentQveNd"
        SubConvertStringToDecimal(kkk.Item(ttt, bbr).Value)
        MDIParent1.PodaciNew.PodaciSistemiVentilacija.PotrebnaEnergijaBezGubitakaSistema = ReturnDecimal

        ttt = "ColumnVentEta"
        SubConvertStringToDecimal(kkk.Item(ttt, bbr).Value)
        MDIParent1.PodaciNew.PodaciSistemiVentilacija.EfikasnostSistema = ReturnDecimal

        ttt = "ColumnVentQveSys"
        SubConvertStringToDecimal(kkk.Item(ttt, bbr).Value)
        MDIParent1.PodaciNew.PodaciSistemiVentilacija.GubiciSistema = ReturnDecimal

        ttt = "ColumnVentQve"
        SubConvertStringToDecimal(kkk.Item(ttt, bbr).Value)
        MDIParent1.PodaciNew.PodaciSistemiVentilacija.PotrebnaEnergijaSaGubicimaSistema = ReturnDecimal

        ttt = "ColumnVentFc"
        SubConvertStringToDecimal(kkk.Item(ttt, bbr).Value)
        MDIParent1.PodaciNew.PodaciSistemiVentilacija.FaktorKonverzije = ReturnDecimal

        ttt = "ColumnVentSpecificnaEmisijaCO2"
        SubConvertStringToDecimal(kkk.Item(ttt, bbr).Value)
        MDIParent1.PodaciNew.PodaciSistemiVentilacija.SpecificnaEmisijaCO2 = ReturnDecimal

        ttt = "ColumnVentQvePrim"
        SubConvertStringToDecimal(kkk.Item(ttt, bbr).Value)
        MDIParent1.PodaciNew.PodaciSistemiVentilacija.PrimarnaEnergija = ReturnDecimal

        ttt = "ColumnVentEmisijaCO2"
        SubConvertStringToDecimal(kkk.Item(ttt, bbr).Value)
        MDIParent1.PodaciNew.PodaciSistemiVentilacija.EmisijaCO2 = ReturnDecimal

        ' Runs last, after every field has been written.
        PropertyGridVentilacija.Refresh()
    End Sub

End Class

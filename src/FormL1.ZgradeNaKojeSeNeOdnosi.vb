' Handles FormL1 controls that show reference text, open links, and bring up map and climate
' views. The exemption routine picks a text block by regulation number and by FormIntro.Jezik,
' joins it line by line into one string, and hands it to the shared FormText, replacing whatever
' that form held. The map and grid handlers follow one pattern on other shared forms: show the
' form first, then fill or place it from the location chosen in ComboBoxLokacija. The
' non-residential combo writes its index into the shared project data, but only when OnLoadBoolean
' is False.
Option Explicit On
Imports System.Drawing.Drawing2D.LinearGradientBrush
Imports System.Net.Mail
Imports System.Math
Imports system.io

Partial Public Class FormL1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the exemption list for the regulation Propisi (by default the one chosen in
    ''' FormIntro.PropisiSelected) and shows it in FormText. Any value other than 0, 1 or 2 leaves G
    ''' empty, so FormText opens blank.
    ''' </summary>
    Public Sub SubZgradeNaKojeSeNeOdnosiPravilnik(Optional ByVal Propisi As Integer = -1)
        Dim G As String = ""
        ' Each line is ended with Cr+Lf, which breaks the line on .NET and Mono alike.
        Dim R As String = vbCrLf
        ' Any negative argument, not only the default -1, falls back to the global selection. An
        ' explicit 0, 1 or 2 overrides it for this one call without changing
        ' FormIntro.PropisiSelected.
        If Propisi < 0 Then Propisi = FormIntro.PropisiSelected
        Select Case Propisi
            Case Is = 0
                G = "Odredbe pravilnika ne primenjuju se na:" & R
                G = G & "-zgrade za koje se ne izdaje gradjevinska gozvola" & R
                G = G & "-zgrade koje se grade na osnovu privremene gradjevinske gozvola" & R
                G = G & "-zgrade koje se grade na osnovu gradjevinske dozvole za pripremne radove" & R
                G = G & "-radionice, proizvodne hale, industrijske zgrade koje se ne greju i klimatizuju" & R
                ' This line has no R, so it and the next line appear as one line in the box. Both
                ' pieces carry a space at the join, so two spaces appear there.
                G = G & "-zgrade koje se povremeno koriste tokom zimske i letnje sezone "
                G = G & " (manje od 25% vremena trajanja zimske odnosno letnje sezone " & R
            Case Is = 1

                ' Only Jezik value 7 selects the first text; every other language value, including
                ' 0, gets the second text.
                If FormIntro.Jezik = 7 Then
                    'Albanian text
                    G = "RREGULLORJA (MK)" & R & R
                    G = G & "Neni 4" & R & R
                    G = G & "Dispozitat e kësaj rregulloreje nuk aplikohen për: " & R
                    G = G & "1) Ndërtesat e mbrojtura me aktin e veçantë të lëshuar nga institucioni kompetent, të cilat janë pjesë e rajonit apo zonës së caktuar, apo kanë rëndësi të veçantë arkitektonike ose historike " & R
                    G = G & "2) Ndërtesat që paraqesin trashëgiminë kulturore dhe tërësi monumentale të shpallur me ligj apo me aktin tjetër të mbrojtjes së trashëgimisë kulturore me rëndësi të veçantë " & R
                    G = G & "3) Ndërtesat për ritet fetare apo aktivitetet te tjera religjioze " & R
                    G = G & "4) Ndërtesat të cilat shfrytëzohen përkohësisht, deri në dy vjet, apo herë pas here, hapesirat prodhuese, ndërtesat industriale, fabrikat, depot dhe ndërtesat jobanesore që kanë nevojë të vogël për energji " & R
                    G = G & "5) Ndërtesat për banim të cilat shfrytëzohen ose janë ndërtuar me qëllim që të shfrytëzohen në periudhën deri në katër muaj në vit apo në periudhën deri në 25% të kohëzgjatjes së sezonit dimëror apo veror, me konsum të pritur të energjisë deri në 25% të konsumit i cili pritet gjatë shfrytëzimit të ndërtesës gjatë gjithë vitit " & R
                    G = G & "6) Ndërtesat individuale me sipërfaqe totale të dobishme deri në 60m2 " & R
                    G = G & "7) Ndërtesat për të cilat nuk lëshohet miratimi për ndërtim  " & R
                    G = G & "8) Ndërtesat të cilat janë ndërtuar në bazë të miratimit për vendosje (objektet e përkohshme dhe pajisjet urbane)" & R
                    G = G & "9) Ndërtesat ndihmëse të sistemeve të telekomunikimeve elektronike " & R
                    G = G & "10) Ndërtesat të cilat nuk ngrohen, apo ngrohen në temperaturë deri në +12º C" & R
                    G = G & "11) Strehimoret  " & R
                Else
                    'Macedon text
                    G = "ПРАВИЛНИК ЗА ЕНЕРГЕТСКИ КАРАКТЕРИСТИКИ НА ЗГРАДИТЕ" & R & R
                    G = G & "Член 4" & R & R
                    G = G & "Одредбите на овој правилник не се применуват на:" & R
                    ' An item split across several source lines stays one paragraph because only
                    ' its last piece ends with R. WordWrap, set below, then breaks it to the box
                    ' width.
                    G = G & "1) Згради заштитени со посебан акт, издаден од надлежна институција, кои се дел од "
                    G = G & "определено подрачје или област или поради нивното посебно архитектоснко или историско значење  " & R
                    G = G & "2) Згради кои претсавуваат недвижено културно наследство и споменички целини проглашени со закон  "
                    G = G & "или друг акт за заштита на културното наследство кое е од особено значење и меморијални споменици  " & R
                    G = G & "3) Згради за верски обреди или други религиозни активности  " & R
                    G = G & "4) Згради кои се користат привремено, со време на користење од две години или помалку,  "
                    G = G & "производни хали, индустриски згради, работилници, магацини и нерезиденцијални згради за   "
                    G = G & "зејмоделска дејност кои имаат мала побарувачка на енергија  " & R
                    G = G & "5) Згради за домување кои се користат или се направени со намера да се користат за период помал од  "
                    G = G & "четири месеци во текот на годината или за период помал од 25% од времетраењето на зимска и летната сезона,  "
                    G = G & "со очекувана потрошувачка на енергија помала од 25% од потрошувачката што се очекува при користење  "
                    G = G & "на зградата во текот на целата година  " & R
                    G = G & "6) Самостојни згради со вкупна плоштина на корисната подна површина помала од 60м2 " & R
                    G = G & "7) Згради за коишто не се издава одобрение за градба  " & R
                    G = G & "8) Згради кои се градат врз основа на одобрение за поставување (времени објекти и урбана опрема)  " & R
                    G = G & "9) Помошни згради на системите за електронски телекомуникации  " & R
                    G = G & "10) Згради кои не се греат или се греат на температури до +12C  " & R
                    G = G & "11) Засолништа  " & R
                End If
            ' Same pattern as case 1: Jezik 7 picks one text and any other value picks the second.
            Case Is = 2
                If FormIntro.Jezik = 7 Then
                    'Albanian text
                    G = "RREGULLORJA PËR KËRKESAT MINIMALE TË EFIKASITETIT ENERGJETIK TË NDËRTESAVE NË MAL TË ZI " & R & R
                    G = G & "Ndërtesat të cilat nuk duhet t’i plotësojnë karakteristikat minimale energjetike " & R & R
                    G = G & "Neni (4)" & R & R
                    G = G & "Ndërtesat të cilat, në pajtim me destinimin, nuk duhet domosdoshmërisht t’i plotësojnë karakteristikat minimale energjetike (janë)" & R
                    G = G & "- ndërtesat për të cilat është parashikuar ngrohja në temperaturë më të ulët se 12°C;" & R
                    G = G & "- ndërtesat të cilat janë nën mbrojtje (të regjistruara në regjistrin e monumenteve të kulturës, ose pjesët e tërësive të mbrojtura ambientale të trashëgimisë ndërtimore), për shkak të rëndësisë së tyre specifike arkitektonike dhe/ose historike, ose për shkak se përbëjnë pjesë të mjedisit të caktuar të mbrojtur urban dhe/ose rural, ku harmonizimi me kërkesat do të shkaktonte ndryshime të papranueshme të karakterit dhe/ose pamjes së tyre" & R
                    G = G & "- ndërtesat të cilat shfrytëzohen si vende të shërbesës fetare dhe për aktivitete religjioze; " & R
                    G = G & "- ndërtesat e përkohshme në kuadër të sheshit të ndërtimit;" & R
                    G = G & "- Serat  në bujqësi apo serat që janë pjesë e ndërtesës, dhe nuk ngrohen/ftohen; " & R
                    G = G & "- magazinat, punëtoritë, hallat prodhuese, ndërtesat industriale dhe të ngjashme, të cilat, në pajtim me destinimin e tyre, duhet të mbahen të hapura shumicën e kohës (më shumë se gjysma e kohës së punës); " & R
                    G = G & "- strehimoret dhe objektet sanitare publike; " & R
                    G = G & "- ndërtesat e reja dhe ekzistuese të cilat kanë sipërfaqe të dobishme më të vogël se 50 m2" & R
                Else
                    G = "PRAVILNIK O MINIMALNIM ZAHTJEVIMA ENERGETSKE EFIKASNOSTI ZGRADA" & R & R
                    G = G & "Zgrade koje ne moraju da ispunjavaju minimalne energetske karakteristike" & R & R
                    G = G & "Član(4)" & R & R
                    G = G & "Zgrade koje, u skladu sa namjenom, ne moraju da ispunjavaju minimalne energetske karakteristike(su)" & R
                    G = G & "- zgrade za koje je predviđeno grijanje na temperaturi nižoj od 12°C;" & R
                    G = G & "- zgrade koje su pod zaštitom (upisane u registar spomenika kulture, ili djelovi zaštićenih "
                    G = G & "ambijentalnih cjelina graditeljskog nasljeđa), zbog njihovog specifičnog arhitektonskog i/ili "
                    G = G & "istorijskog značaja, ili zbog toga što čine djelove određene zaštićene urbane ili ruralne "
                    G = G & "sredine, gdje bi usaglašavanje sa zahtjevima izazvalo neprihvatljive promjene njihovog "
                    G = G & "karaktera i/ili izgleda;" & R
                    G = G & "- zgrade koje se koriste kao mjesto bogosluženja i za religiozne aktivnosti;" & R
                    G = G & "- privremene zgrade u okviru gradilišta;" & R
                    G = G & "- staklenici u poljoprivredi ili staklenici koji su dio zgrade, a ne griju/hlade se;" & R
                    G = G & "- poljoprivredni objekti koji se ne griju/hlade;" & R
                    G = G & "- skladišta, radionice, proizvodne hale, industrijske zgrade i sl. koje se moraju, u skladu sa "
                    G = G & "svojom namjenom, veći dio vremena držati otvorenima (više od pola radnog vremena);" & R
                    G = G & "- skloništa i javne sanitarne prostorije;" & R
                    G = G & "- nove i postojeće zgrade koje imaju korisnu površinu manju od 50 m2." & R
                End If

        End Select



        ' Many items are single long lines with no R inside them, so without WordWrap they would
        ' run off to the right and need horizontal scrolling.
        FormText.RichTextBox1.WordWrap = True
        ' Assigning Text replaces the whole contents. Text from an earlier call, or from another
        ' routine that uses FormText, is not kept.
        FormText.RichTextBox1.Text = G

        ' Show is called on every click. If the form is already open, Show changes nothing, and
        ' BringToFront is what raises it above the other MDI children.
        FormText.Show()
        FormText.BringToFront()
    End Sub


    Private Sub ButtonZgradeNaKojeSeNeOdnosi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNePrimenjujeSeNa.Click
        ' No argument is passed, so the default -1 applies and the text follows
        ' FormIntro.PropisiSelected.
        SubZgradeNaKojeSeNeOdnosiPravilnik()
    End Sub

    Private Sub LinkLabelWikipedia_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelWikipedia.LinkClicked
        ' The label's visible text is handed to the opener, so it must hold the full address. If
        ' nothing opens it, the opener says so. The sender is late-bound here.
        FormIntro.SubOtvoriAdresu(sender.text)
    End Sub

    ''' <summary>
    ''' Works like the Wikipedia link: the label's own text is the address passed to the opener.
    ''' </summary>
    Private Sub LinkLabelGMaps_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelGMaps.LinkClicked
        FormIntro.SubOtvoriAdresu(sender.text)
    End Sub

    ''' <summary>
    ''' The map is shown for every country, but only country case 5 positions it and places the
    ''' location marker. For other cases it opens with whatever size and position it already had.
    ''' </summary>
    Private Sub ButtonMapa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMapa.Click
        FormMapa.Show()
        FormMapa.BringToFront()

        Select Case FormIntro.DrzavaSelectedCase
            Case Is = 5 'Rumunija
                ' SelectedIndex is zero-based and the data routine takes a one-based location
                ' number. For example, the third combo entry (index 2) requests location 3; with
                ' nothing selected (-1) it requests 0. Xcoord, Ycoord and Lokacija are read right
                ' after this call, so they must hold that location's values by then.
                SubLokacijeRumunijaData(ComboBoxLokacija.SelectedIndex + 1)
                FormMapa.Top = FormS1.Top
                ' The map fills the MDI parent's width that this form does not use, less a
                ' 20-pixel margin. For example, with a parent 1400 wide and this form 500 wide,
                ' the map is 880 wide.
                FormMapa.Width = MDIParent1.Width - Me.Width - 20
                FormMapa.Left = FormS1.Left
                ' The map's top and left edges line up with FormS1, and its height is twice
                ' FormS1's. Its scale therefore follows that form's size.
                FormMapa.Height = FormS1.Height * 2
                ' The radio button is moved 4 pixels left of and above the stored point and is
                ' labelled with the location name.
                FormMapa.RadioButton1.Left = Xcoord - 4
                FormMapa.RadioButton1.Top = Ycoord - 4
                FormMapa.RadioButton1.Text = Lokacija

        End Select
    End Sub

    Private Sub ButtonExpand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExpand.Click
        TreeView1.ExpandAll()
    End Sub

    Private Sub ButtonColapse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonColapse.Click
        TreeView1.CollapseAll()
    End Sub

    Private Sub LabelUmax_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelUmax.Click

    End Sub

    Private Sub ComboBoxRoNonResidental_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxRoNonResidental.SelectedIndexChanged
        ' While OnLoadBoolean is True, index changes are not written back. This keeps the form's
        ' own setup of the combo during loading from overwriting the stored value.
        If OnLoadBoolean = False Then
            ' The zero-based index is stored as a number in row 1, column 17 of the reserve
            ' matrix. Clearing the selection stores -1.
            MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(1, 17) = sender.SelectedIndex
        End If
    End Sub

    Private Sub ButtonGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGrid.Click
        SubGridAlbania()
    End Sub

    Public Sub SubGridAlbania()
        FormGridT.Show()
        FormGridT.Text = "Climate data"
        FormGridT.BringToFront()
        ' The grid must be loaded before a row is selected, because the rows are only created
        ' here. The combo index is then used directly as the row index, so the grid rows must be
        ' in the same order as the combo entries.
        FormGridT.SubLoadDataAlbaniaT()
        ' With no location selected (-1) no row is selected. An index one past the last row throws
        ' ArgumentOutOfRangeException.
        If ComboBoxLokacija.SelectedIndex >= 0 Then
            FormGridT.DataGridView1.Rows(ComboBoxLokacija.SelectedIndex).Selected = True
        End If

    End Sub

End Class

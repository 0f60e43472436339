' Handles the choice of a construction type. SubSelectTipKonstrukcije stores the type, refreshes
' labels, buttons, the window title and the assemblies grid on FormS1, and calls SubUmaxDrzava for
' the limits that apply. SubUmaxDrzava reads the reserve and internal temperature values of the
' selected matrix row, then passes control to one Umax routine according to the chosen regulation
' set. SubUmaxMak and SubUmax map a construction type to a maximum U value and to Rsi, Rse and Fx,
' write them to shared fields and labels, and show the minimum resistance as 1/Umax. Shared state
' is TipKonstrukcije, SelRow in PodaciE3 and the Rsi, Rse, Fx and Umax fields, so the order of the
' calls in the selection routine matters.
Imports EvdaRen.JezikNamespace
Partial Public Class FormL1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Called with the numeric construction type and its display text. A type of 0 or less means no
    ''' type is chosen, and the assembly controls are hidden.
    ''' </summary>
    Public Sub SubSelectTipKonstrukcije(ByVal tip As Integer, ByVal opis As String)

        'Azurira se tip konstrukcije i prikazuje se slicica i naziv na formL1
        '--------------------------------------------------------------------
        On Error Resume Next
        ' Because of On Error Resume Next, any failure in this routine is skipped and the next
        ' statement runs. Examples are a missing selected tree node or a matrix index out of
        ' range. Later UI updates still happen with whatever values were set by then.
        TipKonstrukcije = tip
        TipK = opis
        LabelTipKonstrukcije.Text = TipKonstrukcije
        ' The type is copied into PodaciE3 because SubUmaxDrzava and SubUmaxMak read
        ' PodaciE3.TipKonstrukcije together with SelRow when they index the matrices.
        MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije = TipKonstrukcije

        'azurira se labela Tipa konstrukcije na Glavnoj formi
        '---------------------------------------------------
        FormS1.LabelTipKonstrukcije.Text = TipKonstrukcije
        FormS1.LabelTipKonstrukcije.Visible = True
        'Prikazuje se slicica ove konstrukcije
        '--------------------------------------
        FormS1.SubSlicice(TipKonstrukcije)
        'Brise se konure svih omotaca, kasnije ce se ponovo iscrtati
        '---------------------------
        FormS1.SubPicturesShowHide(False)

        Dim Ploce As Boolean

        Dim StatusOpis As String
        Dim RowSel As Integer
        Dim Slika As Object
        Dim G As Graphics

        '           Ovde proveravam da li treba prikazati nacin ugradnje....
        '------------------------------------------------------------
        Dim i As Integer
        Dim OznakaOmotaca As String
        Dim OpisSklopa As String

        Dim OdabratiTipSklopa As String
        Dim OznakaSklopa As String
        Dim DotCount As Integer
        Dim TypeK As String
        Dim Odabrano As String
        Dim DeoOmotaca As String
        Dim Nijedeooomotaca As String
        Dim Position As Integer
        ' Every caption built below comes from ModuleJezik lookups keyed by FormIntro.Jezik, so
        ' the title and status text follow the selected language.
        Odabrano = ModuleJezik.Odabrano(FormIntro.Jezik)
        OznakaSklopa = ModuleJezik.OznakaSklopa(FormIntro.Jezik)
        OdabratiTipSklopa = ModuleJezik.OdabratiTipKonstrukcije(FormIntro.Jezik)
        DeoOmotaca = ModuleJezik.DeoTermickogOmotaca(FormIntro.Jezik)
        Nijedeooomotaca = ModuleJezik.NijeDeoTermickogOmotaca(FormIntro.Jezik)
        Dim Slovotm As String = ModuleJezik.TipKonstrukcije(FormIntro.Jezik)
        Dim OddabrSKl As String = Odabrano & ": "
        Dim TipKonst As String = OznakaSklopa & ": "
        Dim Labela4 As String = ", " & Slovotm & ": "
        ' The limits are computed here, before SubReadMatrix2 and before SelRow is reset to 1, so
        ' the matrix lookups inside use whatever row SelRow holds now. The three zeros are the
        ' frame type, small-area and light flags.
        SubUmaxDrzava(FormIntro.PropisiSelected, MDIParent1.PodaciAll.PodaciL1.TipObjekta,
                      TipKonstrukcije, TipVentilisanosti,
                      PanelnoGrejanje, 0, 0, 0,
                      IzmedjuStanova)
        ' A Graphics object is created on the assembly picture, cleared to transparent and
        ' disposed at once. The clear is not kept when the control repaints itself.
        Slika = FormS1.PictureBoxSklop
        G = Slika.CreateGraphics
        G.Clear(Color.Transparent)
        G.Dispose()

        '    KREIRAM LABELU STATUS STRIPA
        '    ----------------------------
        If TipKonstrukcije > 0 Then
            Ploce = True
            StatusOpis = "!"
            MDIParent1.PodaciAll.PodaciE3.SubReadMatrix2(TipKonstrukcije)
        Else
            Ploce = False
            StatusOpis = OdabratiTipSklopa
        End If

        FormS1.BNew.Visible = Ploce
        FormS1.ButtonProp.Visible = Ploce

        FormS1.PictureBox1.Visible = Ploce
        MDIParent1.PodaciAll.PodaciE3.SubVidljivostButtona(Ploce)


        '    NACINI UGRADNJE....
        '    ---------------------------------------------------------------------------------------
        Dim Visibility As Boolean
        If MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije > 9 And
           MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije < 15 Then
            Visibility = False
        Else
            Visibility = True
        End If


        '    OZNACAVANJE OMOTACA        NACINI UGRADNJE..REGION PRVI
        '			            NACINI UGRADNJE..REGION DRUGI
        '    ---------------------------------------------------------------------------------------
        RowSel = MDIParent1.PodaciAll.PodaciE3.SelRow

        ' RowSel is the row that was selected before this change. The flag for the new type at
        ' that row decides whether the caption says the construction is part of the thermal
        ' envelope.
        If MDIParent1.PodaciAll.PodaciE3.OmotacBooleanMatrix(tip, RowSel) = True Then
            OznakaOmotaca = DeoOmotaca
        Else
            OznakaOmotaca = Nijedeooomotaca
        End If


        ' SA DESNE STRANE NASLOVA PRIKAZUJEM ID ZAJEDNO SA TIPOM KONSTRUKCIJE
        '------------------------------------------------------------------------
        OpisSklopa = ""
        ' Mid skips the numeric prefix of the description. Types above 9 have a two-digit number,
        ' so extraction starts one character later: tip 12 gives Position 5, tip 3 gives Position
        ' 4. The length DotCount - 2 may reach past the end, and Mid then stops at the end of the
        ' string. An empty description skips Mid, which would reject the negative length -2.
        DotCount = Len(TipK)
        If tip > 9 Then
            Position = 5
        Else
            Position = 4
        End If

        If DotCount > 0 Then
            OpisSklopa = Mid(TipK, Position, DotCount - 2)
        End If

        TypeK = ""
        Dim Naslov As String = ""
        ' A tree node whose Tag converts to a positive number counts as a concrete construction.
        ' The title then joins the label, the ID from IDMatrix at RowSel, the node text and the
        ' envelope note. Otherwise the label and the window title both show the prompt to choose a
        ' type.
        If Val(TreeView1.SelectedNode.Tag) > 0 Then
            TypeK = TreeView1.SelectedNode.Text
            Naslov = TipKonst + MDIParent1.PodaciAll.PodaciE3.IDMatrix(tip, RowSel) + Labela4 + TypeK + ",  " + OznakaOmotaca
        Else
            TypeK = ModuleJezik.MolimoIzaberiteTipKonstrukcije(FormIntro.Jezik)
            Naslov = TypeK
        End If


        LabelSelectedKonstrukcija.Text = TypeK
        FormS1.DataGridViewSklopovi.Visible = Ploce
        FormS1.Text = Naslov

        ' label u zavisnosti od odabranog tipa konstrukcije
        FormS1.ToolStripStatusLabelSklopovi.Text = StatusOpis

        'Brisu se preostali qredovi koji nisu od odabrane konstrukcije
        '--------------------------------------------------------------------------------------------------
        FormS1.DataGridViewSklopovi.RowCount = 50
        ' The grid is fixed at 50 rows. The loop clears the selection on rows 0 to 49 so that no
        ' row of the previous type stays highlighted.
        For i = 0 To 49
            FormS1.DataGridViewSklopovi.Rows(i).Selected = False
        Next
        ' SelRow counts from 1 while grid rows count from 0, so SelRow 1 pairs with Rows(0), which
        ' is selected next.
        MDIParent1.PodaciAll.PodaciE3.SelRow = 1

        'Odabrati valja prvu kada se bira nova konstrukcija...
        'Menja se vrednost iz matrice ID, RD i Drebljanje, promenljiva SelRow.
        '---------------------------------------------------------------------
        FormS1.DataGridViewSklopovi.Rows(0).Selected = True
        ' SubGridSelectNew receives RowSel, the row captured before the reset, not the new SelRow
        ' value of 1.
        MDIParent1.PodaciAll.PodaciE3.SubGridSelectNew(tip, RowSel)


        ' Panel visibility on FormS1 is refreshed last, after the type, buttons and grid are
        ' updated.
        FormS1.SubVidljivostPanela()

    End Sub
    ''' <summary>
    ''' propisi selects the regulation set: 0 and any value not listed use SubUmax, 1 uses
    ''' SubUmaxMak, 2 SubUmaxCg, 3 SubUmaxBg, 4 SubUmaxRo and 5 SubUmaxAL.
    ''' </summary>
    Public Sub SubUmaxDrzava(ByVal propisi As Integer, ByVal TipObjekta As Integer, ByVal TipKonstrukcije As Integer, ByVal TipVentilisanosti As Integer, ByVal PanelnoGrejanje As Integer, ByVal FrameType As Integer, ByVal MelePovrsine As Integer, ByVal Lagan As Integer, ByVal IzmedjuStanova As Integer)
        Dim Tretab As Integer
        Dim Tu As Decimal
        Dim ByChoose As Integer
        Dim TU2 As Decimal


        'Cita se vrednost 8. kolone previde- Needed for AL zona
        '----------------------------
        Tretab = MDIParent1.PodaciAll.PodaciE3.Rezerva2DecimalMatrix(MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije, MDIParent1.PodaciAll.PodaciE3.SelRow)

        ' Tretab above takes the reserve column for the current PodaciE3 type and row, converted
        ' to Integer. Tu is the internal temperature stored for that row, read with the type
        ' passed in.
        Tu = MDIParent1.PodaciAll.PodaciE3.TiMatrix(TipKonstrukcije, MDIParent1.PodaciAll.PodaciE3.SelRow)
        ' Regulation set 3 forces the design internal temperature to 19 before it is read. A
        ' TiMatrix value of 0 with propisi 3 therefore gives Tu = 19.
        If propisi = 3 Then MDIParent1.PodaciAll.PodaciL1.TProjektnaUnutrasnja = 19


        TU2 = MDIParent1.PodaciAll.PodaciL1.TProjektnaUnutrasnja
        If Tu = 0 Then Tu = TU2

        ' ALzona is refreshed from KlimatskaZona on every call, before the case that passes it on.
        ALzona = KlimatskaZona

        Select Case propisi

            Case 0
                SubUmax(TipObjekta, TipKonstrukcije, TipVentilisanosti, Tretab)


            Case 1
                ' The frame type, small-area, light and between-dwellings flags are forwarded only
                ' to this routine.
                SubUmaxMak(TipObjekta, TipKonstrukcije, TipVentilisanosti, PanelnoGrejanje, FrameType, MalePovrsine, Lagan, IzmedjuStanova)   'NEVAZI


            Case 2
                SubUmaxCg(TipObjekta, TipKonstrukcije, TipVentilisanosti, CGzona, Tu, PanelnoGrejanje)


            Case 3
                SubUmaxBg(TipObjekta, TipKonstrukcije, TipVentilisanosti, BGzona, Tu, PanelnoGrejanje, FrameType)


            Case 4
                SubUmaxRo(TipObjekta, TipKonstrukcije, TipVentilisanosti, BGzona, Tu, PanelnoGrejanje, FrameType)
            Case 5
                SubUmaxAL(TipObjekta, TipKonstrukcije, TipVentilisanosti, Tretab, ALzona)
            Case Else
                SubUmax(TipObjekta, TipKonstrukcije, TipVentilisanosti, Tretab)
        End Select


    End Sub

    ''' <summary>
    ''' Maps type tk to Umax, the surface resistances Rsi and Rse, and the factor Fx. Within a type,
    ''' values change only with the malepovrs, IzmedjuS, Panelno and frame flags and with surface
    ''' mass; tz is not read. Types without a Case, such as 6, 8, 13 to 15 and 22 to 24, leave Umax
    ''' at 0 and keep Rsi, Rse and Fx from the previous call.
    ''' </summary>
    Public Sub SubUmaxMak(ByVal tz As Integer, ByVal tk As Integer, ByVal tv As Integer, ByVal Panelno As Integer, ByVal frame As Integer, ByVal malepovrs As Integer, ByVal Lagan As Integer, ByVal IzmedjuS As Integer)

        Dim Umax As Decimal
        Dim i As Integer
        Select Case tk
            Case 1 'obican spoljni zid
                If malepovrs = 0 Then
                    Umax = 0.35
                Else
                    Umax = 0.6
                End If

                ' A ventilated construction (tv other than 0) uses Rse equal to Rsi instead of the
                ' outside value 0.04.
                If tv = 0 Then
                    Rsi = 0.13
                    Rse = 0.04
                    Fx = 1
                Else
                    Rsi = 0.13
                    Rse = 0.13
                    Fx = 1
                End If
            Case 2
                Umax = 0.5
                Rsi = 0.13
                Rse = 0.08
                Fx = 0.8

            Case 3
                If IzmedjuS = 0 Then
                    Umax = 0.9
                Else
                    Umax = 1.6
                End If

                Rsi = 0.13
                Rse = 0.08
                Fx = 0.8

            Case 4
                If IzmedjuS = 0 Then
                    Umax = 0.9
                Else
                    Umax = 1.4
                End If

                Rsi = 0.1
                Rse = 0.08
                Fx = 0.8

            Case 5

                ' Lagan is recomputed from the surface mass of the selected row, overriding the
                ' argument. A mass of 150 or less counts as light and gives the lower limit 0.2; a
                ' heavier one gives 0.25. For example, a mass of 120 gives Lagan 1 and Umax 0.2.
                If MDIParent1.PodaciAll.PodaciE3.PovrsinskaMasaMatrix(MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije, MDIParent1.PodaciAll.PodaciE3.SelRow) <= 150 Then
                    Lagan = 1
                Else
                    Lagan = 0
                End If

                If Lagan = 0 Then
                    Umax = 0.25
                Else
                    Umax = 0.2
                End If
                If tv = 0 Then
                    Rsi = 0.1
                    Rse = 0.04
                    Fx = 1
                Else
                    Rsi = 0.1
                    Rse = 0.1
                    Fx = 1
                End If

            Case 7

                ' Uses the same surface-mass test as type 5, with the same limits and resistances.
                If MDIParent1.PodaciAll.PodaciE3.PovrsinskaMasaMatrix(MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije, MDIParent1.PodaciAll.PodaciE3.SelRow) <= 150 Then
                    Lagan = 1
                Else
                    Lagan = 0
                End If

                If Lagan = 0 Then
                    Umax = 0.25
                Else
                    Umax = 0.2
                End If
                If tv = 0 Then
                    Rsi = 0.1
                    Rse = 0.04
                    Fx = 1
                Else
                    Rsi = 0.1
                    Rse = 0.1
                    Fx = 1
                End If


            Case 9
                Umax = 0.3
                If tv = 0 Then
                    Rsi = 0.17
                    Rse = 0.04
                    Fx = 1
                Else
                    Rsi = 0.17
                    Rse = 0.17
                    Fx = 1
                End If

            Case 16
                Umax = 0.7
                Rsi = 0.13
                Rse = 0.08
                Fx = 0.8
            Case 17

                If malepovrs = 0 Then
                    Umax = 0.35
                Else
                    Umax = 0.6
                End If
                Rsi = 0.13
                Rse = 0.13
                Fx = 0.5
            Case 18
                Umax = 0.25
                Rsi = 0.1
                Rse = 0.1
                Fx = 0.8
            Case 19
                Umax = 0.35
                Rsi = 0.17
                Rse = 0.17
                Fx = 0.5
            Case 20
                Umax = 0.5
                Rsi = 0.13
                Rse = 0
                Fx = 0.6
            Case 21
                If Panelno = 0 Then
                    Umax = 0.4
                Else
                    Umax = 0.35
                End If

                Rsi = 0.17
                Rse = 0
                Fx = 0.5
            Case 10 'otkrivena terasa
                ' For types 10 and 11 the limit depends on frame; a frame value outside 0 to 3
                ' leaves Umax at 0. For example, type 10 with frame 1 gives 1.7, and type 11 with
                ' frame 2 gives 1.3.
                Select Case frame
                    Case 0
                        Umax = 2
                    Case 1
                        Umax = 1.7
                    Case 2
                        Umax = 1.8
                    Case 3
                        Umax = 2
                End Select
                Rsi = 0
                Rse = 0
                Fx = 1
            Case 11
                Select Case frame
                    Case 0
                        Umax = 1.6
                    Case 1
                        Umax = 1.3
                    Case 2
                        Umax = 1.3
                    Case 3
                        Umax = 1.6
                End Select
                Rsi = 0
                Rse = 0
                Fx = 1
            Case 12
                Umax = 2
                Rsi = 0
                Rse = 0
                Fx = 1
            Case 25
                Umax = 1.9
                Rsi = 0
                Rse = 0
                Fx = 1
        End Select
        ' The local Umax hides the field of the same name, so Me. is needed to store the result
        ' where other code reads it.
        Me.Umax = Umax

        ' R'min is the reciprocal of Umax: 0.35 gives 1/0.35 = 2.857, shown as 2.86. When Umax is
        ' 0 the division is skipped and the label shows only its name.
        If Umax > 0 Then LabelRmin.Text = "R'min = " & Format(1 / Umax, "0.00") & " m2K/W" Else LabelRmin.Text = "R'min"

        LabelUmax.Text = "Umax = " & Umax & " W/m2K"
        LabelRsi.Text = "Rsi = " & Rsi & " m2K/W"
        LabelRse.Text = "Rse = " & Rse & " m2K/W"
        LabelFx.Text = "Fx = " & Fx
    End Sub


    ''' <summary>
    ''' Default set of limits, also used for regulation codes not listed. tz chooses between two
    ''' values per type, 0 or 1. Any other tz leaves Umax at 0 while Rsi, Rse and Fx are still set.
    ''' For example, tk 1, tz 1 and tv 0 give Umax 0.3, Rsi 0.13 and Rse 0.04, with R'min shown as
    ''' 3.33.
    ''' </summary>
    Public Sub SubUmax(ByVal tz As Integer, ByVal tk As Integer, ByVal tv As Integer, ByVal NacinProracunaU As Integer)


        Dim Umax As Decimal
        Dim i As Integer
        Select Case tk
            Case 1 'obican spoljni zid
                If tz = 0 Then Umax = 0.4
                If tz = 1 Then Umax = 0.3
                If tv = 0 Then
                    Rsi = 0.13
                    Rse = 0.04
                    Fx = 1
                Else
                    Rsi = 0.13
                    Rse = 0.13
                    Fx = 1
                End If
            Case 2
                If tz = 0 Then Umax = 0.5
                If tz = 1 Then Umax = 0.35
                Rsi = 0.13
                Rse = 0.08
                Fx = 0.8

            Case 3
                If tz = 0 Then Umax = 0.9
                If tz = 1 Then Umax = 0.9
                Rsi = 0.13
                Rse = 0.08
                Fx = 0.8

            Case 4
                If tz = 0 Then Umax = 0.9
                If tz = 1 Then Umax = 0.9
                Rsi = 0.1
                Rse = 0.08
                Fx = 0.8
            Case 5
                If tz = 0 Then Umax = 0.2
                If tz = 1 Then Umax = 0.15
                If tv = 0 Then
                    Rsi = 0.1
                    Rse = 0.04
                    Fx = 1
                Else
                    Rsi = 0.1
                    Rse = 0.1
                    Fx = 1
                End If
            Case 6
                If tz = 0 Then Umax = 0.4
                If tz = 1 Then Umax = 0.3
                If tv = 0 Then
                    Rsi = 0.1
                    Rse = 0.04
                    Fx = 1
                Else
                    Rsi = 0.1
                    Rse = 0.1
                    Fx = 1
                End If
            Case 7
                If tz = 0 Then Umax = 0.2
                If tz = 1 Then Umax = 0.15
                If tv = 0 Then
                    Rsi = 0.1
                    Rse = 0.04
                    Fx = 1
                Else
                    Rsi = 0.1
                    Rse = 0.1
                    Fx = 1
                End If
            Case 8
                If tz = 0 Then Umax = 0.4
                If tz = 1 Then Umax = 0.3
                If tv = 0 Then
                    Rsi = 0.1
                    Rse = 0.04
                    Fx = 1
                Else
                    Rsi = 0.1
                    Rse = 0.1
                    Fx = 1
                End If
            Case 9
                If tz = 0 Then Umax = 0.3
                If tz = 1 Then Umax = 0.2
                If tv = 0 Then
                    Rsi = 0.17
                    Rse = 0.04
                    Fx = 1
                Else
                    Rsi = 0.17
                    Rse = 0.17
                    Fx = 1
                End If
            ' Types 10 to 15 and 23 use zero surface resistances with Fx 1, and the same limit for
            ' tz 0 and tz 1.
            Case 10
                If tz = 0 Then Umax = 1.5
                If tz = 1 Then Umax = 1.5
                Rsi = 0
                Rse = 0
                Fx = 1
            Case 11
                If tz = 0 Then Umax = 1.5
                If tz = 1 Then Umax = 1.5
                Rsi = 0
                Rse = 0
                Fx = 1
            Case 12 ' UMAX = 1.5
                If tz = 0 Then Umax = 1.5
                If tz = 1 Then Umax = 1.5
                Rsi = 0
                Rse = 0
                Fx = 1
            Case 13
                If tz = 0 Then Umax = 1.6
                If tz = 1 Then Umax = 1.6
                Rsi = 0
                Rse = 0
                Fx = 1
            Case 14
                If tz = 0 Then Umax = 1.8
                If tz = 1 Then Umax = 1.8
                Rsi = 0
                Rse = 0
                Fx = 1
            Case 15 ' UMAX = to ne utice na deo omotaca!
                If tz = 0 Then Umax = 1.6
                If tz = 1 Then Umax = 1.6
                Rsi = 0
                Rse = 0
                Fx = 1
                Rsi = 0
                Rse = 0
                Fx = 1
            Case 16 ' UMAX = to ne utice na deo omotaca!
                If tz = 0 Then Umax = 0.9
                If tz = 1 Then Umax = 0.9

                Rsi = 0.13
                Rse = 0.08
                Fx = 0.8
            Case 17
                If tz = 0 Then Umax = 0.55
                If tz = 1 Then Umax = 0.4

                Rsi = 0.13
                Rse = 0.13
                Fx = 0.5
            Case 18 ' To ne utice na deo omotaca!
                If tz = 0 Then Umax = 0.4
                If tz = 1 Then Umax = 0.3

                Rsi = 0.1
                Rse = 0.1
                Fx = 0.8
            Case 19 ' UMAX = to ne utice na deo omotaca!
                If tz = 0 Then Umax = 0.4
                If tz = 1 Then Umax = 0.3

                Rsi = 0.17
                Rse = 0.17
                Fx = 0.5
            Case 20
                If tz = 0 Then Umax = 0.5
                If tz = 1 Then Umax = 0.35

                Rsi = 0.13
                Rse = 0
                Fx = 0.6
            Case 21
                If tz = 0 Then Umax = 0.4
                If tz = 1 Then Umax = 0.3

                Rsi = 0.17
                Rse = 0
                Fx = 0.5
            Case 22
                If tz = 0 Then Umax = 0.5
                If tz = 1 Then Umax = 0.4

                Rsi = 0.1
                Rse = 0
                Fx = 0.6
            Case 23 ' UMAX = to ne utice na deo omotaca!
                If tz = 0 Then Umax = 1.5
                If tz = 1 Then Umax = 1.5

                Rsi = 0
                Rse = 0
                Fx = 1

            Case 24
                If tz = 0 Then Umax = 0.4
                If tz = 1 Then Umax = 0.3
                ' For type 24 the resistances depend on NacinProracunaU, the reserve value passed
                ' by SubUmaxDrzava. A value of 0 uses the normal wall values, 1 sets them to zero,
                ' and any other value keeps the previous Rsi, Rse and Fx.
                If NacinProracunaU = 0 Then
                    If tv = 0 Then
                        Fx = 1
                        Rsi = 0.13
                        Rse = 0.04
                    Else
                        Fx = 1
                        Rsi = 0.13
                        Rse = 0.13
                    End If

                End If

                If NacinProracunaU = 1 Then
                    Rsi = 0
                    Rse = 0
                    Fx = 1
                End If
        End Select

        ' Sets the field and labels in the same format as SubUmaxMak, so both routines present
        ' their results the same way.
        Me.Umax = Umax

        If Umax > 0 Then LabelRmin.Text = "R'min = " & Format(1 / Umax, "0.00") & " m2K/W" Else LabelRmin.Text = "R'min"

        LabelUmax.Text = "Umax = " & Umax & " W/m2K"
        LabelRsi.Text = "Rsi = " & Rsi & " m2K/W"
        LabelRse.Text = "Rse = " & Rse & " m2K/W"
        LabelFx.Text = "Fx = " & Fx
    End Sub
End Class

' Draws illustration images, area figures and caption text onto a print page for the assembly
' chosen by tip and num, reading image names, areas and shadow areas from the
' MDIParent1.PodaciAll.PodaciE3 matrices. SubDrawIlustracije stacks up to five rows vertically and
' hands each one to SubDrawOnlyImage, which loads the file from disk, caps its aspect ratio and
' draws it; the caller then writes the row's caption. Layout for each routine is chosen by
' FormPrint.PrintStyle (0, 1 or 2). Most routines call SubFont first so that CurrentFont,
' CurrentFontSize1 and CurrentYdistance are set before any text is drawn, and all labels come from
' ModuleJezik functions indexed by FormIntro.Jezik.
Imports System.Drawing.Printing

Imports EvdaRen.JezikNamespace.ModuleJezik

Partial Module ModulePrint

    ''' <summary>
    ''' Prints up to five image rows for one assembly: row 1 is the combined entry and rows 2 to 5
    ''' use the _E, _S, _W and _N matrices in that order, with each row's label and area written
    ''' beside it.
    ''' </summary>
    Public Sub SubDrawIlustracije(sender As Object, e As PrintPageEventArgs, ByVal tip As Integer, ByVal num As Integer, ByVal PreskociSveOrijentacije As Boolean, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal Xsize As Integer, ByVal Ysize As Integer)
        ' When a call fails, execution resumes at the next statement in this routine. If
        ' SubDrawOnlyImage cannot load a file, that row's caption text is still drawn and the loop
        ' moves on to the next row.
        On Error Resume Next

        Dim Xdistance As Integer = 200
       
        ' Vertical step for each slot when a row has no image name, used in place of Ysize.
        Dim H3TehnickiOpisIzolacije As Integer = 20
        Dim Ystartnovi As Integer
        Dim index As Integer = 1
        Dim Slika As String = ""
        Dim A As Decimal = Nothing
        Dim Ash As Decimal = Nothing

        Dim Orijentacija As String = ""
        Dim orijentacija1 As Boolean
        Dim Putanja As String

        ' The chosen folder is joined directly to each image name at the SubDrawOnlyImage call,
        ' and no separator is inserted between them.
        If MDIParent1.PodaciAll.PodaciL1.UseFileFolderBoolean = True Then
            Putanja = MDIParent1.FilePath
        Else
            Putanja = MDIParent1.PodaciAll.PodaciL1.Putanja
        End If

        ' Set to 1 when the combined row is skipped, so every later row moves up one slot and the
        ' first drawn row starts at Ystart.
        Dim SveOrijentacijeDodane As Integer = 0
        ' Holds the Y position of each row at indexes 1 to 5, matching the loop index.
        Dim PozicijaSlike(5) As Integer

        For index = 1 To 5
            Select Case index
                Case 1
                    ' Continue For skips both the image and the caption, so nothing is printed for
                    ' row 1 in this case.
                    If PreskociSveOrijentacije = True Then
                        SveOrijentacijeDodane = 1
                        Continue For
                    Else
                        Slika = MDIParent1.PodaciAll.PodaciE3.SlikaMatrix(tip, num)
                        A = MDIParent1.PodaciAll.PodaciE3.AMatrix(tip, num)
                        ' The combined row's shadow area is the sum of the four suffixed shadow
                        ' matrices, the same sum that SubDrawPovrsine shows.
                        Ash = (MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_E(tip, num) + MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_S(tip, num) + MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_W(tip, num) + MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_N(tip, num))
                        Orijentacija = SveOrijentacije(FormIntro.Jezik)
                    End If
                Case 2
                    Slika = MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_E(tip, num)
                    A = MDIParent1.PodaciAll.PodaciE3.AMatrix_E(tip, num)
                    Ash = MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_E(tip, num)
                    Orijentacija = kaISTOKU(FormIntro.Jezik)
                Case 3
                    Slika = MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_S(tip, num)
                    A = MDIParent1.PodaciAll.PodaciE3.AMatrix_S(tip, num)
                    Ash = MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_S(tip, num)
                    Orijentacija = kaJUGU(FormIntro.Jezik)
                Case 4
                    Slika = MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_W(tip, num)
                    A = MDIParent1.PodaciAll.PodaciE3.AMatrix_W(tip, num)
                    Ash = MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_W(tip, num)
                    Orijentacija = kaZAPADU(FormIntro.Jezik)
                Case 5
                    Slika = MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_N(tip, num)
                    A = MDIParent1.PodaciAll.PodaciE3.AMatrix_N(tip, num)
                    Ash = MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_N(tip, num)
                    Orijentacija = kaSEVERU(FormIntro.Jezik)

            End Select

            ' The Y position is Ystart plus one slot height for each earlier slot. For example,
            ' with Ystart 300, Ysize 200 and the combined row skipped, row 2 lands at 300 and row
            ' 3 at 500. Without the skip, row 2 lands at 500.
            If Slika IsNot Nothing Then
                Ystartnovi = Ystart + ((Ysize) * (index - 1 - SveOrijentacijeDodane))
                PozicijaSlike(index) = Ystartnovi
            Else
                ' With a Nothing name, the slot height is 20 instead of Ysize no matter which
                ' index is used.
                If index = 1 Then
                    Ystartnovi = Ystart + (H3TehnickiOpisIzolacije * (index - 1 - SveOrijentacijeDodane))
                    PozicijaSlike(index) = Ystartnovi
                Else
                    Ystartnovi = Ystart + (H3TehnickiOpisIzolacije * (index - 1 - SveOrijentacijeDodane))
                    PozicijaSlike(index) = Ystartnovi
                End If
            End If

            ' A and the orientation label are passed along with the image. The image is drawn at
            ' Xstart with Ysize as its height.
            SubDrawOnlyImage(sender, e, Putanja & Slika, Xstart, Ystartnovi, Xsize, Ysize, A, Orijentacija, Ash)

            Dim Xorijentacija As Integer = 100
            Dim XA As Integer = 300
            ' In VB a Nothing string compares equal to "", so rows with a Nothing name also have
            ' their caption pushed down by 40.
            If Slika = "" Then
                Ystartnovi = Ystartnovi + 40
            End If

            ' A font is created and disposed for each row. The label goes at X 100 and the area at
            ' X 300, both on the row's Y.
            Dim FontRed As New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular)
            e.Graphics.DrawString(Orijentacija, FontRed, Brushes.Black, Xorijentacija, Ystartnovi)
            e.Graphics.DrawString(A & "m²", FontRed, Brushes.Black, XA, Ystartnovi)
            FontRed.Dispose()

        Next
        Exit Sub
        MsgBox("ErrorSubDrawIlustracije  " & Err.Number)
    End Sub

    ''' <summary>
    ''' Draws two label/value lines: the construction type and the assembly ID. Labels are regular
    ''' weight at X 100 and values are bold at X 250. The incoming Xpos and Ypos are overwritten, so
    ''' the block always starts at Y 120.
    ''' </summary>
    Public Sub SubDrawKomoraSklopPodnaslov(sender As Object, e As PrintPageEventArgs, ByVal tip As Integer, ByVal num As Integer, ByVal Xpos As Integer, ByVal Ypos As Integer)

        Dim MidString As New StringFormat(StringFormatFlags.LineLimit)
        Dim Linija As String = ""
        Dim RedSpaceCount As Integer = 0

        ' Refreshes the shared font settings before CurrentFont and CurrentYdistance are read
        ' below.
        SubFont()
        Xpos = 100
        Ypos = 120
        Linija = TipKonstrukcije(FormIntro.Jezik)
        e.Graphics.DrawString(Linija, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpos, Ypos + CurrentYdistance * RedSpaceCount, MidString)
        Xpos = 250
        ' The type text is looked up by tip alone, while the ID on the next line uses both tip and
        ' num.
        Linija = TipSklopaMatrix(tip, FormIntro.Jezik)
        e.Graphics.DrawString(Linija, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xpos, Ypos + CurrentYdistance * RedSpaceCount, MidString)

        ' The second line sits one CurrentYdistance below the first.
        RedSpaceCount = RedSpaceCount + 1
        Xpos = 100
        Linija = OznakaSklopa((FormIntro.Jezik))
        e.Graphics.DrawString(Linija, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpos, Ypos + CurrentYdistance * RedSpaceCount, MidString)
        Xpos = 250
        Linija = MDIParent1.PodaciAll.PodaciE3.IDMatrix(tip, num)
        e.Graphics.DrawString(Linija, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xpos, Ypos + CurrentYdistance * RedSpaceCount, MidString)

        Return
    End Sub

    ''' <summary>
    ''' Prints the stored text lines for a wall or floor in contact with the ground. A tip of 20
    ''' reads FormTlo.PrintZidUTlu, a tip of 21 reads FormTlo.PrintPodNaTlu, and any other tip
    ''' prints nothing.
    ''' </summary>
    Public Sub SubDrawViaGround(sender, e, tip)

        Dim Enter As String
        Enter = vbCr
        SubFont()
        Dim Xvia As Integer
        Dim Yvia As Integer
        Dim FontViaGround As Integer

        ' Sets the start point and point size for each style. Any other PrintStyle leaves the
        ' position at 0,0 and the size at 0, and constructing a Font with size 0 raises an
        ' exception.
        Select Case FormPrint.PrintStyle
            Case 0
                Xvia = 200
                Yvia = 400
                FontViaGround = 10
            Case 1
                Xvia = 250
                Yvia = 500
                FontViaGround = 11
            Case 2
                Xvia = 250
                Yvia = 500
                FontViaGround = 11
        End Select
        Dim NumViaSkip As Integer = 0
        Dim SimultaniOff As Integer

        
        ' Walks entries 0 to 30. Each empty or Nothing entry raises NumViaSkip so that later lines
        ' close the gap. For example, if entries 0 and 2 hold text and entry 1 is empty, entry 2
        ' prints one CurrentYdistance below entry 0.
        For SimultaniOff = 0 To 30
            If (tip = 20) Then
                If (FormTlo.PrintZidUTlu(SimultaniOff) = "") Then
                    NumViaSkip = NumViaSkip + 1
                Else
                    e.Graphics.DrawString(FormTlo.PrintZidUTlu(SimultaniOff), New Font(CurrentFont, FontViaGround, FontStyle.Regular), Brushes.Black, Xvia, Yvia + (CurrentYdistance * (SimultaniOff - NumViaSkip)))
                End If
            End If
            If (tip = 21) Then
                If (FormTlo.PrintPodNaTlu(SimultaniOff) = "") Then
                    NumViaSkip = NumViaSkip + 1
                Else
                    e.Graphics.DrawString(FormTlo.PrintPodNaTlu(SimultaniOff), New Font(CurrentFont, FontViaGround, FontStyle.Regular), Brushes.Black, Xvia, Yvia + (CurrentYdistance * (SimultaniOff - NumViaSkip)))
                End If
            End If
        Next

    End Sub


    ''' <summary>
    ''' Prints only the upper-case technical description heading, in bold Arial narrow 10 at X 100,
    ''' Y 50, with a carriage return appended.
    ''' </summary>
    Public Sub SubDrawTehnickiOpis(sender As Object, e As PrintPageEventArgs)


        Dim Enter As String
        Enter = vbCr
        Dim m As New Font("Arial narrow", 10, FontStyle.Regular)
        Dim m1 As New Font("Arial narrow", 10, FontStyle.Bold)

        Dim SimultaniOnA As Integer
        Dim Xpocetak(5) As Integer
        Xpocetak(0) = 100
        Xpocetak(1) = 500
        Xpocetak(2) = 600
        Xpocetak(3) = 670
        Dim Yplus As Integer = 0


        SimultaniOnA = 16
        e.Graphics.DrawString(TehnickiOpisVelikaSlova((FormIntro.Jezik)) & Enter, m1, Brushes.Black, Xpocetak(0), 50)


        Return
    End Sub

    ''' <summary>
    ''' Prints the assembly's total area A along with the four suffixed areas. In style 0 it also
    ''' prints Rezerva7DecimalMatrix as the horizontal figure and the total shadow area.
    ''' </summary>
    Public Sub SubDrawPovrsine(sender As Object, e As PrintPageEventArgs, ByVal tip As Integer, ByVal num As Integer)

        Dim Enter As String
        Dim Istok As Double
        Dim Jug As Double
        Dim Sever As Double
        Dim Zapad As Double
        Dim Horizontala As Double
        Dim AkryllicA As Double
        Dim AkryllicAsh As Double

        Dim vel As Integer       
        Dim g As Graphics
        Enter = vbCr
        g = e.Graphics
        Dim p As Integer

        Dim Glava As String
        Dim Podnaslov1 As String = ""
        Dim Podnaslov2 As String = ""
        SubFont()
        p = CurrentYdistance
        Glava = ""
        Dim IORglava As Boolean
        Sever = MDIParent1.PodaciAll.PodaciE3.AMatrix_N(tip, num)
        Istok = MDIParent1.PodaciAll.PodaciE3.AMatrix_E(tip, num)
        Jug = MDIParent1.PodaciAll.PodaciE3.AMatrix_S(tip, num)
        Zapad = MDIParent1.PodaciAll.PodaciE3.AMatrix_W(tip, num)
        ' This value appears only in the one-line style 0 heading, not in styles 1 or 2.
        Horizontala = MDIParent1.PodaciAll.PodaciE3.Rezerva7DecimalMatrix(tip, num)
        AkryllicA = MDIParent1.PodaciAll.PodaciE3.AMatrix(tip, num)
        ' The shadow total is the sum of the four suffixed shadow matrices, matching row 1 in
        ' SubDrawIlustracije.
        AkryllicAsh = (MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_E(tip, num) + MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_S(tip, num) + MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_W(tip, num) + MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_N(tip, num))
        Podnaslov1 = SveOrijentacije(FormIntro.Jezik)

        Glava = PovrsinaSklopa((FormIntro.Jezik)) & " A= " & AkryllicA & " m²"
        Dim Xsize As Integer
        Dim Xpocetak As Integer
        Dim Yplus As Integer
        Dim Ystart As Integer
        ' Style 0 builds one line at (100, 106) with the breakdown in parentheses. Styles 1 and 2
        ' print the heading at (100, 210) and then four lines at X 210, spaced 20 apart.
        Select Case FormPrint.PrintStyle
            Case 0
                Xpocetak = 100
                Xsize = 250
                Yplus = 0
                Ystart = 106
                Glava = Glava & " ("
                Glava = Glava & JezikNamespace.ModuleJezik.Istok(FormIntro.Jezik) & " " & Istok & ", "

                Glava = Glava & JezikNamespace.ModuleJezik.Jug(FormIntro.Jezik) & " " & Jug & ", "
                Glava = Glava & JezikNamespace.ModuleJezik.Zapad(FormIntro.Jezik) & " " & Zapad & ", "
                Glava = Glava & JezikNamespace.ModuleJezik.Sever(FormIntro.Jezik) & " " & Sever & ", "
                Glava = Glava & Horizontalna(FormIntro.Jezik) & " " & Horizontala & " m²)"
                e.Graphics.DrawString(Glava, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpocetak, Ystart + Yplus)
            Case 1
                Xpocetak = 100
                Xsize = 250
                Yplus = 120
                Ystart = 90
                e.Graphics.DrawString(Glava, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpocetak, Ystart + Yplus)

                ' The style 1 order from top to bottom is E, S, W, N, at offsets 20 to 80 below
                ' the heading.
                e.Graphics.DrawString(kaISTOKU(FormIntro.Jezik) & "  " & Istok & " m²", New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpocetak + 110, Ystart + Yplus + 20)
                e.Graphics.DrawString(kaJUGU(FormIntro.Jezik) & "  " & Jug & " m²", New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpocetak + 110, Ystart + Yplus + 40)
                e.Graphics.DrawString(kaZAPADU(FormIntro.Jezik) & "  " & Zapad & " m²", New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpocetak + 110, Ystart + Yplus + 60)
                e.Graphics.DrawString(kaSEVERU(FormIntro.Jezik) & "  " & Sever & " m²", New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpocetak + 110, Ystart + Yplus + 80)
            Case 2
                Xpocetak = 100
                Xsize = 250
                Yplus = 120
                Ystart = 90
                e.Graphics.DrawString(Glava, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpocetak, Ystart + Yplus)

                e.Graphics.DrawString(kaISTOKU(FormIntro.Jezik) & "  " & Istok & " m²", New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpocetak + 110, Ystart + Yplus + 40)
                e.Graphics.DrawString(kaJUGU(FormIntro.Jezik) & "  " & Jug & " m²", New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpocetak + 110, Ystart + Yplus + 60)
                e.Graphics.DrawString(kaZAPADU(FormIntro.Jezik) & "  " & Zapad & " m²", New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpocetak + 110, Ystart + Yplus + 80)
                ' In style 2 the N line takes the first slot at offset 20, and E, S and W follow
                ' at offsets 40 to 80.
                e.Graphics.DrawString(kaSEVERU(FormIntro.Jezik) & "  " & Sever & " m²", New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpocetak + 110, Ystart + Yplus + 20)
        End Select
        Dim Ash As String
        ' The shadow-area line is printed only in style 0, at Y 106 + 0 + 15 = 121, just below the
        ' heading.
        If FormPrint.PrintStyle = 0 Then
            Glava = PovrsinaUstalnojSenci((FormIntro.Jezik)) & "  Ash =" & AkryllicAsh & "m²"
            e.Graphics.DrawString(Glava, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpocetak, Ystart + Yplus + 15)
        End If



    End Sub
    ''' <summary>
    ''' Loads the image file s and draws it at (Xstart, Ystart) with height Ysize and width equal to
    ''' Xsize times the aspect ratio, with the ratio capped at 1.6. For example, an 800×400 image
    ''' has ratio 2, which is capped to 1.6, so with Xsize 200 it is drawn 320 wide.
    ''' </summary>
    Public Sub SubDrawImage(sender As Object, e As PrintPageEventArgs, ByVal s As String, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal Xsize As Integer, ByVal Ysize As Integer)
        Dim Xpocetak As Integer
        Dim vel As Integer
        Dim A As Double
        Dim Ash As Double
        Dim visina As Integer
        Dim g As Graphics
        Dim Enter As String
        Enter = vbCr
        g = e.Graphics
        Dim im As Image
        Dim broj As Decimal
        Dim p As Integer

        Dim Glava As String = ""
        Dim Podnaslov1 As String = ""
        Dim Xpocetak1 As Integer
        Dim Yplus As Integer
        SubFont()

        p = CurrentYdistance
        Dim Xpositoncopy As Integer = Xstart
        Dim brojacH3TehnickiOpisIzolacije As Integer

        Select Case FormPrint.PrintStyle
            Case 0
                Xpocetak1 = 100
                Yplus = 250
                Glava = PovrsinaSklopa((FormIntro.Jezik)) & " , A= "
                brojacH3TehnickiOpisIzolacije = 0
            Case 1
                Xpocetak1 = 100
                Yplus = 250
                Glava = ""
                brojacH3TehnickiOpisIzolacije = 120
            Case 2
                Xpocetak1 = 100
                Yplus = 250
                Glava = ""
                brojacH3TehnickiOpisIzolacije = 120
        End Select
        ' No handler is set here, so a failure in Image.FromFile is passed up to the caller.
        im = System.Drawing.Image.FromFile(s)
        If im Is Nothing Then
            Exit Sub
        End If
        Dim width As Integer = im.Width
        Dim height As Integer = im.Height


        ' Integer division with / gives a Double here, which is then stored in the Decimal broj
        ' before the cap is applied.
        broj = width / height
        If broj > 1.6 Then
            broj = 1.6
        End If
        e.Graphics.DrawImage(im, Xpositoncopy, Ystart, Xsize * broj, Ysize)
        ' Disposing the image releases the file that Image.FromFile holds open.
        im.Dispose()
    End Sub

    ''' <summary>
    ''' Same drawing as SubDrawImage but with the ratio capped at 1.8. For example, 1000×500 gives
    ''' 2, capped to 1.8, so with Xsize 150 the image is drawn 270 wide. In style 0 it also writes
    ''' the shadow area Ash.
    ''' </summary>
    Public Sub SubDrawOnlyImage(sender As Object, e As PrintPageEventArgs, ByVal s As String, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal Xsize As Integer, ByVal Ysize As Integer, ByVal A As Decimal, ByVal Kompas As String, ByVal Ash As Decimal)

        Dim vel As Integer
        Dim visina As Integer
        Dim g As Graphics
        Dim Enter As String
        Dim Xpositoncopy As Integer
        Enter = vbCr
        g = e.Graphics
        Dim im As Image
        Dim broj As Decimal
        Dim p As Integer

        Dim Glava As String = ""
        Dim Podnaslov1 As String = ""
        Dim Xpocetak1 As Integer
        Dim Yplus As Integer

        ' With no handler here, a missing or unreadable file raises an error in the caller. In
        ' SubDrawIlustracije this resumes after the call, so only that row's image is lost.
        im = System.Drawing.Image.FromFile(s)
        Dim width As Integer = im.Width
        Dim height As Integer = im.Height

        broj = width / height
        If broj > 1.8 Then
            broj = 1.8

        End If
        Dim Xpocetak As Integer
        Dim Xsize1 As Integer
        SubFont()
        p = CurrentYdistance
        Dim brojacH3TehnickiOpisIzolacije As Integer
        Xpositoncopy = Xstart
        ' Only style 0 leads to text output below. The counter is 0 there, so the text lands at
        ' Ystart + 20.
        Select Case FormPrint.PrintStyle
            Case 0
                Xpocetak = 100
                Xsize1 = 250
                Glava = PovrsinaSklopa((FormIntro.Jezik)) & " , A= "
                brojacH3TehnickiOpisIzolacije = 0
            Case 1
                Xpocetak = 100
                Xsize1 = 250
                Glava = ""
                brojacH3TehnickiOpisIzolacije = 120
            Case 2
                Xpocetak = 100
                Xsize1 = 250
                Glava = ""
                brojacH3TehnickiOpisIzolacije = 120
        End Select
        e.Graphics.DrawImage(im, Xpositoncopy, Ystart, Xsize * broj, Ysize)
        im.Dispose()
        Dim Ysize1Ash As Integer
        If FormPrint.PrintStyle = 0 Then
            ' The X position comes from Xsize + 100, not from Xstart, so the text shifts with the
            ' image width argument.
            e.Graphics.DrawString("Ashaded =" & Ash & "m²" & Enter, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xsize + 100, Ystart + brojacH3TehnickiOpisIzolacije + 20)
        End If

        Return
    End Sub
    ''' <summary>
    ''' Draws an image with no ratio cap: width is Xsize times width/height and height is Ysize. For
    ''' example, a 3:1 image with Xsize 100 is drawn 300 wide. Any error shows a message with
    ''' Err.Number and ends the routine.
    ''' </summary>
    Public Sub SubDrawLinijskeVezeImage(sender As Object, e As PrintPageEventArgs, ByVal s As String, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal Xsize As Integer, ByVal Ysize As Integer)
        On Error GoTo L0
        Dim vel As Integer
        Dim visina As Integer
        Dim g As Graphics
        Dim Enter As String
        Dim SimultaniOnA As Integer
        Enter = vbCr
        SimultaniOnA = 16
        g = e.Graphics
        Dim im As Image
        Dim broj As Decimal

        im = System.Drawing.Image.FromFile(s)
        Dim width As Integer = im.Width
        Dim height As Integer = im.Height
        broj = width / height
        e.Graphics.DrawImage(im, Xstart, Ystart, Xsize * broj, Ysize)
        im.Dispose()

        Exit Sub
L0:
        MsgBox("ErrorSubDrawLinijskeVezeImage  " & Err.Number)
    End Sub


    ''' <summary>
    ''' Draws an image that is already loaded, keeping the width at Xsize and dividing Ysize by the
    ''' aspect ratio. For example, 400×200 with Ysize 100 is drawn 50 high. The image is not
    ''' disposed here, so the caller remains its owner.
    ''' </summary>
    Public Sub SubDrawEnImage(sender As Object, e As PrintPageEventArgs, ByVal im As Image, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal Xsize As Integer, ByVal Ysize As Integer)
        Dim vel As Integer
        Dim visina As Integer
        Dim g As Graphics

        g = e.Graphics

        Dim broj As Decimal

        Dim width As Integer = im.Width
        Dim height As Integer = im.Height

        broj = width / height
        e.Graphics.DrawImage(im, Xstart, Ystart, Xsize, Ysize / broj)
    End Sub

End Module

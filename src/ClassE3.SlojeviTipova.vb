' Maps an integer type number to a preset layer description, storing two strings on the shared
' object reached through MDIParent1.PodaciAll.PodaciE3 instead of returning anything. FunTipovi is
' the only method. A caller passes the number, and other code then reads code and IzolacijaCode.
' code is a string of numbered bracketed segments. IzolacijaCode is either empty or one of the
' two-character tokens that appear inside that string. Because the results live in shared state,
' the call must come before those fields are read, and each later matched call overwrites them.
Partial Public Class ClassE3
    ''' <summary>
    ''' Each matched case assigns code first and then IzolacijaCode, so after any call except 19010
    ''' both fields belong to the same preset and no stale IzolacijaCode survives. There is no Case
    ''' Else, so an unlisted s, including 0 or a negative number, assigns nothing and leaves both
    ''' fields as they were. In every string the segment numbers start at 1 and rise by one, so
    ''' inserting or removing a segment means renumbering every segment after it.
    ''' </summary>
    Sub FunTipovi(ByVal s As Integer)
        ' Two segment shapes occur. One is [n=^XX#v], with one token and one value after '#'. The
        ' other is [n=$XX(a)YY(b)#v], with two tokens that each carry a number in parentheses. In
        ' most cases a $ segment is followed by a 'C' outside the bracket, but cases 1730 to 1738
        ' and 20010 to 20044 write $ segments without it.
        Select Case s
            ' From 110 to 183 the cases come in pairs ending in 0 and 3. The x0 string has three
            ' segments and leaves IzolacijaCode empty. The x3 string repeats those three segments,
            ' appends [4=^Ље#10][5=^Me#1], and sets IzolacijaCode to the appended token. For
            ' example, 110 yields three segments and 113 yields the same three plus two, five in
            ' all.
            Case 110 '313
                ' Segments 1 and 3 here, ^Mc#2 and ^Me#2, open and close most strings in the 110
                ' to 283 ranges; only segment 2 and the optional tail vary.
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Ob(12)Mc(1)#25]C[3=^Me#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = ""
            Case 113 '313
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Ob(12)Mc(1)#25]C[3=^Me#2][4=^Ље#10][5=^Me#1]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Ље"
            Case 120 '314
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Ob(12)Mc(1)#38]C[3=^Me#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = ""
            Case 123 '314
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Ob(12)Mc(1)#38]C[3=^Me#2][4=^Ље#10][5=^Me#1]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Ље"
            ' The pairs differ only in segment 2. 110/113 and 120/123 use Ob with values 25 and
            ' 38. From 130 on, the token cycles through Of, Be and Lc, and the two numbers 25 and
            ' 19 swap places between neighbouring pairs: 130 has Of(25)#19 and 140 has Of(19)#25.
            Case 130 '315
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Of(25)Mc(1)#19]C[3=^Me#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = ""
            Case 133 '315
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Of(25)Mc(1)#19]C[3=^Me#2][4=^Ље#10][5=^Me#1]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Ље"
            Case 140 '316
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Of(19)Mc(1)#25]C[3=^Me#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = ""
            Case 143 '316
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Of(19)Mc(1)#25]C[3=^Me#2][4=^Ље#10][5=^Me#1]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Ље"
            Case 150 '317
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Be(25)Mc(1)#19]C[3=^Me#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = ""
            Case 153 '317
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Be(25)Mc(1)#19]C[3=^Me#2][4=^Ље#10][5=^Me#1]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Ље"
            Case 160 '318
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Be(19)Mc(1)#25]C[3=^Me#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = ""
            Case 163 '318
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Be(19)Mc(1)#25]C[3=^Me#2][4=^Ље#10][5=^Me#1]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Ље"
            Case 170 '319
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Lc(25)Mc(1)#19]C[3=^Me#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = ""
            Case 173 '319
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Lc(25)Mc(1)#19]C[3=^Me#2][4=^Ље#10][5=^Me#1]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Ље"
            Case 180 '3180
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Lc(19)Mc(1)#25]C[3=^Me#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = ""
            Case 183 '3180
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Lc(19)Mc(1)#25]C[3=^Me#2][4=^Ље#10][5=^Me#1]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Ље"
            ' 1025 and 1035 sit between the 100 and 200 ranges but follow a different layout, with
            ' ^Bf#20 as segment 2. Each sets IzolacijaCode to the token of its own segment 3, Ље
            ' and Љг respectively.
            Case 1025 'bez Me 'stupno board plus AD, *za izračun cijene:"Šupljikavi zid plus izolacija ispuna mineralnom vunom"  s izračunom količine Emp=5
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=^Bf#20][3=^Ље#15][4=^Me#1]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Ље"
            Case 1035 'Me 'stupno board 5  foam 2 air gap 5 phenolic 2 Me 1
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=^Bf#20][3=^Љг#15][4=$Ob(25)Mc(1)#12]C[5=^Me#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Љг"
            ' 210 to 283 repeat the strings of 110 to 183 case for case: 210 matches 110 and 283
            ' matches 183. A change meant for both ranges therefore has to be made in both places.
            Case 210 '321
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Ob(12)Mc(1)#25]C[3=^Me#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = ""
            Case 213 '321
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Ob(12)Mc(1)#25]C[3=^Me#2][4=^Ље#10][5=^Me#1]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Ље"
            Case 220 '322
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Ob(12)Mc(1)#38]C[3=^Me#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = ""
            Case 223 '322
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Ob(12)Mc(1)#38]C[3=^Me#2][4=^Ље#10][5=^Me#1]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Ље"
            Case 230 '323
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Of(25)Mc(1)#19]C[3=^Me#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = ""
            Case 233 '323
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Of(25)Mc(1)#19]C[3=^Me#2][4=^Ље#10][5=^Me#1]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Ље"
            ' 234, 236, 237 and 238 are extra members of this range that do not follow the x0/x3
            ' pattern. Each sets IzolacijaCode to the Љ token in its own string. 234 assigns
            ' exactly the same code string as 401.
            Case 234 '3233
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Ob(12)Mc(1)#25]C[3=^Ђа#0.5][4=^Љν#10][5=^Ђа#0.5][6=^Ђи#0.5]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Љν"
            Case 236 '323
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Of(25)Mc(1)#19]C[3=^Me#2][4=^Љν#3][5=^Me#1]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Љν"
            Case 237 '323w
                ' The value 1,25 here is written with a comma, while most values in this method
                ' use a point. Cases 752, 5101, 9018, 9028, 19014 and 21050 also contain comma
                ' values, so whatever reads code meets both forms.
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Of(25)Mc(1)#19]C[3=^Љσ#5][4=^Гл#1,25]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Љσ"
            Case 238 '324
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Of(19)Mc(1)#25]C[3=^Me#2][4=^Љν#7][5=^Me#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Љν"
            Case 240 '324
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Of(19)Mc(1)#25]C[3=^Me#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = ""
            Case 243 '324
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Of(19)Mc(1)#25]C[3=^Me#2][4=^Ље#10][5=^Me#1]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Ље"
            Case 250 '325
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Be(25)Mc(1)#19]C[3=^Me#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = ""
            Case 253 '325
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Be(25)Mc(1)#19]C[3=^Me#2][4=^Ље#10][5=^Me#1]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Ље"
            Case 260 '326
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Be(19)Mc(1)#25]C[3=^Me#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = ""
            Case 263 '326
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Be(19)Mc(1)#25]C[3=^Me#2][4=^Ље#10][5=^Me#1]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Ље"
            Case 270 '327
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Lc(25)Mc(1)#19]C[3=^Me#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = ""
            Case 273 '327
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Lc(25)Mc(1)#19]C[3=^Me#2][4=^Ље#10][5=^Me#1]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Ље"
            Case 280 '328
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Lc(19)Mc(1)#25]C[3=^Me#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = ""
            Case 283 '328
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Lc(19)Mc(1)#25]C[3=^Me#2][4=^Ље#10][5=^Me#1]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Ље"
            ' 401 to 404 leave IzolacijaCode empty even though their strings contain Љ tokens, so
            ' an empty IzolacijaCode does not mean the string lacks such a token. 401 carries the
            ' same string as 234, yet only 234 sets Љν.
            Case 401 'AQ
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Ob(12)Mc(1)#25]C[3=^Ђа#0.5][4=^Љν#10][5=^Ђа#0.5][6=^Ђи#0.5]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = ""

            Case 402 'AQ
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Of(25)Mc(1)#19]C[3=^Ђа#0.5][4=^Љν#10][5=^Ђа#0.5][6=^Ђи#0.5]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = ""
            Case 403 'AQ
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Ob(12)Mc(1)#25]C[3=^Љф#0.032][4=^Љг#10][5=$Oa(25)Mb(1)#12]C[6=^Mb#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = ""

            Case 404 'AQ
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Ob(12)Mc(1)#25]C[3=^Љг#10][4=^Љч#0.053][5=^Va#4][6=^Ka#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = ""
            ' 410 and 411 begin with neither Mc nor Do. Both set IzolacijaCode to Љд. In 411 that
            ' token occurs twice, as segments 3 and 5 with values 8 and 6, with a Vb segment
            ' between them.
            Case 410 '32130
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Ђи#0.5][2=^Ђа#0.5][3=^Ди#1.25][4=^Љч#0.053][5=^Љд#12][6=^Љф#0.032][7=^Гж#1.25][8=^Гж#1.25]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Љд"
            Case 411 '32110
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Ди#1.25][2=^Љч#0.053][3=^Љд#8][4=^Vb#2][5=^Љд#6][6=^Љф#0.032][7=^Гж#1.25][8=^Гж#1.25]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Љд"
            ' 500 to 503 are mirror-image stacks, with equal counts of ^Гж#1.25 segments on either
            ' side of the middle. In 500 and 501 the middle is one Љσ#7.5 segment. In 502 it is
            ' two Љσ#7.5 segments. In 503 a Гв segment sits between the two Љσ segments.
            Case 500 'AR
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Гж#1.25][2=^Гж#1.25][3=^Љσ#7.5][4=^Гж#1.25][5=^Гж#1.25]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Љσ"
            Case 501 'AR
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Гж#1.25][2=^Гж#1.25][3=^Гж#1.25][4=^Љσ#7.5][5=^Гж#1.25][6=^Гж#1.25][7=^Гж#1.25]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Љσ"
            Case 502 'AR
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Гж#1.25][2=^Гж#1.25][3=^Љσ#7.5][4=^Љσ#7.5][5=^Гж#1.25][6=^Гж#1.25]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Љσ"
            Case 503 'AR
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Гж#1.25][2=^Гж#1.25][3=^Љσ#7.5][4=^Гв#1.25][5=^Љσ#7.5][6=^Гж#1.25][7=^Гж#1.25]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Љσ"
            ' 21010 to 21014 share one layout, and the last digit selects the Qh value. Digit 0
            ' has no Qh segment and an empty IzolacijaCode. Digits 1 to 4 insert ^Qh with 4, 6, 8
            ' or 10, followed by a second ^Mf#4. So 21012 reads Mf 4, Qh 6, Mf 4, Bf 10.
            Case 21010  '23
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mf#4][2=^Bf#10]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = ""
            Case 21011
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mf#4][2=^Qh#4][3=^Mf#4][4=^Bf#10]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Qh"
            Case 21012
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mf#4][2=^Qh#6][3=^Mf#4][4=^Bf#10]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Qh"
            Case 21013
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mf#4][2=^Qh#8][3=^Mf#4][4=^Bf#10]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Qh"
            Case 21014
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mf#4][2=^Qh#10][3=^Mf#4][4=^Bf#10]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Qh"
            ' 21020 to 21024 repeat the 21010 series with a leading [1=^Do#2], which shifts every
            ' later segment number up by one.
            Case 21020
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Do#2][2=^Mf#4][3=^Bf#10]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = ""
            Case 21021
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Do#2][2=^Mf#4][3=^Qh#4][4=^Mf#4][5=^Bf#10]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Qh"
            Case 21022
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Do#2][2=^Mf#4][3=^Qh#6][4=^Mf#4][5=^Bf#10]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Qh"
            Case 21023
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Do#2][2=^Mf#4][3=^Qh#8][4=^Mf#4][5=^Bf#10]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Qh"
            Case 21024
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Do#2][2=^Mf#4][3=^Qh#10][4=^Mf#4][5=^Bf#10]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Qh"
            ' 21050 and 21055 differ in the Љк value, 12 against 8, and in 21055 having two
            ' further segments, 8 and 9. Both set IzolacijaCode to Љк.
            Case 21050 'za izračun cijene prezid black foam c 400
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Do#2.2][2=^Mf#4][3=^Љц#0.017][4=^Љк#12][5=^Hj#0,2][6=^Bf#10][7=^Ke#10]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Љк"
            Case 21055 'za izračun cijene prezid black foam c 800
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Do#2.2][2=^Mf#4][3=^Љц#0.017][4=^Љк#8][5=^Hj#0.2][6=^Bf#10][7=^Ke#10][8=^Щщ#300][9=^Щк#400]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Љк"
            ' 718 and 728, like 5018/5028 and 6018/6028, form pairs in which the x28 case replaces
            ' [2=^Bf#20] with [2=$Of(30)Bf(10)#16]C followed by [3=^Bf#5]. As a result, every
            ' later segment in the x28 string is numbered one higher than its x18 counterpart.
            Case 718
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=^Bf#20][3=^Љф#0.032][4=$Љб(80)Db(5)#28]C[5=^Db#2.5][6=^Љч#0.053]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Љб"
            Case 728 'ZF28
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Of(30)Bf(10)#16]C[3=^Bf#5][4=^Љф#0.032][5=$Љб(80)Db(5)#28]C[6=^Db#2.5][7=^Љч#0.053]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Љб"
            ' 738 and 838 assign identical strings. Their two $Qb(70)Db(10) segments carry 14 and
            ' 6, totalling 20, before the closing Db segment.
            Case 738
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Qb(70)Db(10)#14]C[3=$Qb(70)Db(10)#6]C[4=^Db#2.5]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Qb"
            ' 751 and 752 both start with a Гв segment of 1.25, which 752 writes as 1,25. 751
            ' takes IzolacijaCode from the $Љб segment 4, while 752 takes Љу from segment 6.
            Case 751  'ZS2550
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Гв#1.25][2=^Љф#0.032][3=^Љљ#14][4=$Љб(70)Db(10)#14]C[5=^Db#2.5][6=^Љу#0.035]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Љб"
            Case 752     'ZS2550
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Гв#1,25][2=^Љф#0.032][3=$Љљ(70)Db(10)#14]C[4=^Db#2.5][5=^Љи#8][6=^Љу#0.035][7=^Db#2.5]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Љу"
            ' 818 and 828 follow the same x18/x28 substitution, except that 818's segment 2 value
            ' is 14 rather than 20.
            Case 818 ' zbijena zemlja
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=^Bf#14][3=$Qb(50)Db(5)#20]C"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Qb"
            Case 828  ' zbijena zemlja
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Of(30)Bf(10)#16]C[3=^Bf#5][4=$Qb(50)Db(5)#20]C"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Qb"
            Case 838 'ZS2550
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Qb(70)Db(10)#14]C[3=$Qb(70)Db(10)#6]C[4=^Db#2.5]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Qb"
            ' 5018 and 6018 differ only in the Qh value, 25 against 20. The same holds for 5028
            ' against 6028.
            Case 5018   'Priprema InfraF
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=^Bf#20][3=^Ee#0.01][4=^Qh#25][5=^Mf#6][6=^Pl#0.1][7=^Mf#6]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Qh"
            Case 5028 'Priprema InfraF  'za izračun cijene
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Of(30)Bf(10)#16]C[3=^Bf#5][4=^Ee#0.01][5=^Qh#25][6=^Mf#6][7=^Pl#0.1][8=^Mf#6]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Qh"
            ' Of 5101 to 5104, only 5101 starts without ^Mc#2. 5103 sets IzolacijaCode to Љи, and
            ' the other three set Љз, each matching a segment in its own string.
            Case 5101 'podzid highcrete
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Ea#0,07][2=^Љц#0,017][3=^Љз#24][4=^Ph#0,1]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Љз"
            Case 5102 'highcreteB
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Of(30)Bf(10)#16]C[3=^Bf#5][4=^Љц#0.017][5=^Љз#24][6=^Pf#0.01][7=^Mf#6][8=^Pl#0.1][9=^Mf#6][10=^Ll#3]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Љз"
            Case 5103 'highcreteB
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=^Bf#20][3=^Mf#5][4=^Љц#0.017][5=^Љи#25][6=^Hk#0.3][7=^Mf#6][8=^Ll#3]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Љи"
            Case 5104 'highcreteB
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=^Bf#20][3=^Mf#5][4=^Љц#0.017][5=^Љз#24][6=^Hk#0.3][7=^Љf#0.05][8=^Љe#0.05][9=^Љd#4][10=^Љc#4]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Љз"
            Case 6018   'Priprema InfraK
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=^Bf#20][3=^Ee#0.01][4=^Qh#20][5=^Mf#6][6=^Pl#0.1][7=^Mf#6]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Qh"

            Case 6028 'Priprema InfraK  'za izračun cijene
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Of(30)Bf(10)#16]C[3=^Bf#5][4=^Ee#0.01][5=^Qh#20][6=^Mf#6][7=^Pl#0.1][8=^Mf#6]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Qh"
            ' 9018 sets IzolacijaCode to Ље, while 9028 and 9101 set Љν. 9028 and 9211 write the
            ' $Bf(10)Of(30) order, the reverse of the Of(30)Bf(10) order used by 728, 828, 5028,
            ' 5102 and 6028.
            Case 9018  'oos 5
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Do#2,2][2=^Mf#5][3=^Љк#4][4=^Bf#20][5=^Ђа#0.5][6=^Ље#15][7=^Ђа#0.5][8=^Ђи#0.5]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Ље"
            Case 9028 'oos 5
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Do#2,2][2=^Mf#5][3=^Љц#0.017][4=^Љк#3][5=^Bf#5][6=$Bf(10)Of(30)#16]C[7=^Ђа#0.5][8=^Љν#14][9=^Ђа#0.5][10=^Ђи#0.5]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Љν"
            Case 9101  'oos 5 insulation
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Do#2.2][2=^Mf#5][3=^Љц#0.017][4=^Љк#3][5=^Bf#20][6=^Ђа#0.5][7=^Љν#14][8=^Ђа#0.5][9=^Ђи#0.5]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Љν"
            ' 9201 and 9211 both set IzolacijaCode to Љк, which sits as segment 4 in each string.
            Case 9201 ' foamed concrete lambda 0.150
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Cd#1][2=^Me#5][3=^Љц#0.017][4=^Љк#3][5=^Bf#22][6=^Mc#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Љк"
            Case 9211  'foamed concrete lambda 0.150
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Do#2.2][2=^Mf#5][3=^Љц#0.017][4=^Љк#3][5=^Bf#5][6=$Bf(10)Of(30)#16]C[7=^Mc#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Љк"
            ' 19014 to 19024 all begin with [1=^Cd#1]. Each sets IzolacijaCode to a token from its
            ' own string, Ље, Љx or Љν.
            Case 19014
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Cd#1][2=^Mf#5][3=^Љц#0.017][4=^Qo#3][5=^Bf#20][6=^Ђа#0.5][7=^Ље#8][8=^Ђа#0,5]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Ље"
            Case 19015
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Cd#1][2=^Mf#5][3=^Љц#0.017][4=^Љк#3][5=^Bf#20][6=^Ђа#0.5][7=^Љx#10]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Љx"
            Case 19017
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Cd#1][2=^Mf#5][3=^Љц#0.017][4=^Љк#10][5=^Bf#20][6=^Ђа#0.5][7=^Љν#8][8=^Ђа#0.5]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Љν"
            Case 19024
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Cd#1][2=^Me#4][3=^Qo#2][4=^Bf#5][5=$Bf(10)Of(30)#16]C[6=^Ђа#0.5][7=^Љν#10][8=^Ђа#0.5][9=^Ђи#0.5]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Љν"
            ' 18014 and 18024 both set IzolacijaCode to Љл. 18024 swaps [2=^Bf#20] for the
            ' $Bf(10)Of(30) segment plus [3=^Bf#4], which renumbers the rest.
            Case 18014  'teren gips ksk profes
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=^Bf#20][3=^Љл#12][4=^Љц#0.017][5=^Mf#4]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Љл"
            Case 18024  'teren gips ksk profes
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Bf(10)Of(30)#16]C[3=^Bf#4][4=^Љл#12][5=^Љц#0.017][6=^Mf#4]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Љл"

            ' 18101 resembles 718 but uses a plain ^Љб#12 segment in place of the $Љб segment and
            ' has no Db segment.
            Case 18101
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=^Bf#20][3=^Љф#0.032][4=^Љб#12][5=^Љч#0.053]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Љб"

            ' 1730 to 1738 split a total of 20 between a $Db(14)Qb(70) segment and a $Db(14)Va(70)
            ' segment. From 1731 to 1737 the Qb value rises 6, 8, … 18 while the Va value falls
            ' 14, 12, … 2, so 1733 gives 10 + 10. 1738 keeps only the Qb segment at 20. 1730 keeps
            ' only the Va segment at 20, uses Mb instead of Mc as segment 1, and leaves
            ' IzolacijaCode empty.
            Case 1730  'Vcl1400 1731 - 20 cm w 80
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mb#2][2=$Db(14)Va(70)#20][3=^Db#2.5]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = ""
            Case 1731   'Vcl1400 1734 - 20 cm w 80 - 20 cm  w 70
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Db(14)Qb(70)#6][3=$Db(14)Va(70)#14][4=^Db#2.5]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Qb"
            Case 1732   'Vcl1400 1734 - 20 cm w 80 - 20 cm w 70
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Db(14)Qb(70)#8][3=$Db(14)Va(70)#12][4=^Db#2.5]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Qb"
            Case 1733   'Vcl1400 1734 - 20 cm w 80 - 20 cm w 70
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Db(14)Qb(70)#10][3=$Db(14)Va(70)#10][4=^Db#2.5]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Qb"
            Case 1734   'Vcl1400 1734 - 20 cm w 80 - 20 cm w 70
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Db(14)Qb(70)#12][3=$Db(14)Va(70)#8][4=^Db#2.5]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Qb"
            Case 1735   'Vcl1400 1734 - 20 cm w 80 - 20 cm w 70
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Db(14)Qb(70)#14][3=$Db(14)Va(70)#6][4=^Db#2.5]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Qb"
            Case 1736   'Vcl1400 1734 - 20 cm w 80 - 20 cm w 70
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Db(14)Qb(70)#16][3=$Db(14)Va(70)#4][4=^Db#2.5]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Qb"

            Case 1737   'Vcl1400 1734 - 20 cm w 80 - 20 cm w 70
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Db(14)Qb(70)#18][3=$Db(14)Va(70)#2][4=^Db#2.5]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Qb"
            Case 1738   'Vcl1400 1734 - 20 cm w 80 - 20 cm w 70
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Db(14)Qb(70)#20][3=^Db#2.5]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Qb"

            ' Returns at once, so both fields keep whatever an earlier call or other code put
            ' there. The outcome matches an unlisted value, but 19010 is listed as an explicit
            ' case.
            Case 19010  'ne diraj
                Exit Sub
            ' 20010 to 20064 form groups of five by the tens digit. The x0 case gives three
            ' segments and an empty IzolacijaCode. Cases x1 to x4 prepend ^Ga and ^Qe with 4, 6, 8
            ' or 10 and set IzolacijaCode to Qe. So 20023 reads Ga 1, Qe 8, then the three
            ' segments of 20020 renumbered 3 to 5.
            Case 20010  '200
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Ob(12)Mc(1)#25][3=^Me#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = ""

            Case 20011
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Ga#1][2=^Qe#4][3=^Mc#2][4=$Ob(12)Mc(1)#25][5=^Me#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Qe"
            Case 20012
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Ga#1][2=^Qe#6][3=^Mc#2][4=$Ob(12)Mc(1)#25][5=^Me#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Qe"
            Case 20013
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Ga#1][2=^Qe#8][3=^Mc#2][4=$Ob(12)Mc(1)#25][5=^Me#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Qe"
            Case 20014
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Ga#1][2=^Qe#10][3=^Mc#2][4=$Ob(12)Mc(1)#25][5=^Me#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Qe"
            Case 20020
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Ob(12)Mc(1)#38][3=^Me#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = ""
            Case 20021
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Ga#1][2=^Qe#4][3=^Mc#2][4=$Ob(12)Mc(1)#38][5=^Me#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Qe"
            Case 20022
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Ga#1][2=^Qe#6][3=^Mc#2][4=$Ob(12)Mc(1)#38][5=^Me#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Qe"
            Case 20023
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Ga#1][2=^Qe#8][3=^Mc#2][4=$Ob(12)Mc(1)#38][5=^Me#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Qe"
            Case 20024
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Ga#1][2=^Qe#10][3=^Mc#2][4=$Ob(12)Mc(1)#38][5=^Me#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Qe"
            Case 20030
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Of(25)Mc(1)#19][3=^Me#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = ""
            Case 20031
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Ga#1][2=^Qe#4][3=^Mc#2][4=$Of(25)Mc(1)#19][5=^Me#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Qe"
            Case 20032
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Ga#1][2=^Qe#6][3=^Mc#2][4=$Of(25)Mc(1)#19][5=^Me#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Qe"
            Case 20033
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Ga#1][2=^Qe#8][3=^Mc#2][4=$Of(25)Mc(1)#19][5=^Me#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Qe"
            Case 20034
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Ga#1][2=^Qe#10][3=^Mc#2][4=$Of(25)Mc(1)#19][5=^Me#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Qe"
            Case 20040
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=$Of(19)Mc(1)#25][3=^Me#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = ""
            ' From 20041 onward the Ga value is 1.3; groups 20010 to 20030 use 1.
            Case 20041
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Ga#1.3][2=^Qe#4][3=^Mc#2][4=$Of(19)Mc(1)#25][5=^Me#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Qe"
            Case 20042
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Ga#1.3][2=^Qe#6][3=^Mc#2][4=$Of(19)Mc(1)#25][5=^Me#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Qe"
            Case 20043
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Ga#1.3][2=^Qe#8][3=^Mc#2][4=$Of(19)Mc(1)#25][5=^Me#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Qe"
            Case 20044
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Ga#1.3][2=^Qe#10][3=^Mc#2][4=$Of(19)Mc(1)#25][5=^Me#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Qe"
            Case 20050
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=^Bf#20][3=^Me#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = ""
            Case 20051
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Ga#1.3][2=^Qe#4][3=^Mc#2][4=^Bf#20][5=^Me#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Qe"
            ' 20052 breaks the group pattern: instead of Qe#6 it has its own five-segment stack
            ' and sets IzolacijaCode to Љг.
            Case 20052
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Ga#1.3][2=^Љг#10][3=^Bf#20][4=^Hk#0.3][5=^Oa#12]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Љг"
            Case 20053
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Ga#1.3][2=^Qe#8][3=^Mc#2][4=^Bf#20][5=^Me#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Qe"
            Case 20054
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Ga#1.3][2=^Qe#10][3=^Mc#2][4=^Bf#20][5=^Me#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Qe"
            Case 20060
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=^Bf#25][3=^Me#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = ""
            Case 20061
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Ga#1.3][2=^Qe#4][3=^Mc#2][4=^Bf#25][5=^Me#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Qe"
            Case 20062
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Ga#1.3][2=^Qe#6][3=^Mc#2][4=^Bf#25][5=^Me#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Qe"
            Case 20063
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Ga#1.3][2=^Qe#8][3=^Mc#2][4=^Bf#25][5=^Me#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Qe"
            Case 20064
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Ga#1.3][2=^Qe#10][3=^Mc#2][4=^Bf#25][5=^Me#2]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Qe"
            ' 20072 uses the same Bf, Hk and Oa segments as 20052 in a different order. It starts
            ' with Mc#2 instead of Ga#1.3 and uses Љj as its token.
            Case 20072
                MDIParent1.PodaciAll.PodaciE3.code = "[1=^Mc#2][2=^Bf#20][3=^Hk#0.3][4=^Љj#10][5=^Oa#12]"
                MDIParent1.PodaciAll.PodaciE3.IzolacijaCode = "Љj"
        End Select
    End Sub

End Class

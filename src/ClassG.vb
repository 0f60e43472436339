' Holds one building's footprint shape, section type, X, Y and Z dimensions, storey count, wall
' share and window ratio, and derives perimeter, floor, ceiling, roof, facade, heated-area, window
' and volume figures from them. Every Prop property reads or writes the fields of
' MDIParent1.PodaciAll.PodaciG, not of the object it is called on, and its Category and
' DisplayName attributes group it in a property grid. Setters store the edited value and then
' rerun part of a fixed chain: SubCalcObim, SubCalcPovrsinaFasadeBruto, SubCalcArea,
' SubCalcPovrsinaFasadeNeto, SubCalcVolume. Each step reads what an earlier step stored. The Z1
' and storey setters refuse any value that leaves 2.6 or less height per storey.
Option Strict On
Imports System.Math

''' <summary>
''' The Serializable attribute makes all the public fields below part of the object's serialized
''' state, so the values assigned here are only those of a newly constructed object.
''' </summary>
<Serializable()> Public Class ClassG
#Region "Objekt sim"
  ''' <summary>
  ''' Stored as Integer and cast to TipPres in PropTipPreseka. SubCalcArea, SubCalcPovrsinaKrova and
  ''' SubCalcVolume switch on its values 1 to 8.
  ''' </summary>
  <System.ComponentModel.BindableAttribute(True)> Public TipPreseka As Integer = 1
  ''' <summary>
  ''' Stored as Integer and cast to TipOsn. The default 1 matches the X1 = Y1 = 8 rectangle defaults
  ''' that SubDefaultVrednostiOsnove also assigns for type 1.
  ''' </summary>
  Public TipOsnove As Integer = 1
  ''' <summary>
  ''' Multiplied into PovrsinaGrejanogProstora by SubCalcArea, which first adds 1 or 2 to it for
  ''' section types 2, 3, 4 and 6.
  ''' </summary>
  Public BrojEtaza As Integer = 1
  ''' <summary>
  ''' A percentage taken off the heated area. For example, 25 keeps 75 percent of BrojEtaza times
  ''' Area.
  ''' </summary>
  Public ZauzetostPovrsineZidovima As Integer = 25  ' default 25%
  ''' <summary>
  ''' The divisor for window area, which is PovrsinaGrejanogProstora / OdnosProzoriPod. SubCalcArea
  ''' and PropOdnosProzorPod both divide by it, so 0 would make them throw.
  ''' </summary>
  Public OdnosProzoriPod As Integer = 6 'default


  'Dimenzije X
  Public X1 As Decimal = 8 'Osnovna dimenzija
  ''' <summary>
  ''' X2 and X3 stay 0 for the rectangle, whose formulas read only X1 and Y1. The other shapes get
  ''' non-zero values from SubDefaultVrednostiOsnove.
  ''' </summary>
  Public X2 As Decimal = 0
  Public X3 As Decimal = 0

  'Dimenzije y
  Public Y1 As Decimal = 8 'osnovna dimenzija
  ''' <summary>
  ''' Y3 is read only by the cross and H formulas. The L, T and U defaults leave it 0.
  ''' </summary>
  Public Y2 As Decimal = 0
  Public Y3 As Decimal = 0

  'Dimenzije z
  Public Z1 As Decimal = 2.8D ' Osnovna dimenzija
  ''' <summary>
  ''' Z2 is the roof rise in SubCalcPovrsinaKrova, and half of Area * Z2 is added to the volume. Z3
  ''' adds a full Area * Z3 to the volume for section types 3 and 4.
  ''' </summary>
  Public Z2 As Decimal = 0
  Public Z3 As Decimal = 0

  ''' <summary>
  ''' Footprint area of a single level, written by SubCalcArea and read by SubCalcVolume.
  ''' </summary>
  Public Area As Decimal '[m^2]
  Public Vol As Decimal '[m^3]
  ''' <summary>
  ''' Sum of the footprint edges written by SubCalcObim. SubCalcPovrsinaFasadeBruto multiplies it by
  ''' Z1.
  ''' </summary>
  Public Obim As Decimal = 0  ' [m]
  Public PovrsinaGrejanogProstora As Decimal = 0  '[m^2]
  Public PovrsinaFasadaBruto As Decimal = 0 '[m^2]
  Public PovrsinaFasadaNeto As Decimal = 0 '[m^2]
  Public PovrsinaProzora As Decimal = 0 ' [m^2]
  ''' <summary>
  ''' Subtracted from the gross facade together with PovrsinaProzora. Nothing recomputes it; only
  ''' PropPovrsinaVrata changes it.
  ''' </summary>
  Public PovrsinaVrata As Decimal = 2.5D '[m^2]
  Public PovrsinaOsnove As Decimal = 0 'Povr. najnize osnove (zgrade [m^2]
  Public PovrsinaPodaNaTlu As Decimal = 0 '[m^2]
  Public PovrsinaPodaNadPodrumom As Decimal = 0 '[m^2]
  Public PovrsinaPlafonaIspodTavana As Decimal = 0 '[m^2]
  Public PovrsinaKosogKrova As Decimal = 0 '[m^2]
  Public PovrsinaRavnogKrova As Decimal = 0 '[m^2]
#End Region 'End Objekt sim
#Region "Enumeracije"
  ''' <summary>
  ''' These values are the literal Case labels in SubDefaultVrednostiOsnove, SubCalcObim and
  ''' SubCalcArea, so renumbering a member changes which formula it gets.
  ''' </summary>
  Public Enum TipOsn
    pravougaonik = 1
    L = 2
    T = 3
    krst = 4
    H = 5
    U = 6
  End Enum

  ''' <summary>
  ''' Values 1 to 8 are the Case labels in SubDefaultVrednostiPreseka, SubCalcArea,
  ''' SubCalcPovrsinaKrova and SubCalcVolume.
  ''' </summary>
  Public Enum TipPres
    Negrejani_tavan_Pod_na_tlu = 1
    Grejano_potkrovlje_Pod_na_tlu = 2
    Negrejani_tavan_Grejani_podrum = 3
    Grejano_potkrovlje_Grejani_podrum = 4
    Negrejani_tavan_Negrejani_podrum = 5
    Grejano_potkrovlje_Negrejani_podrum = 6
    Ravan_krov_Pod_na_tlu = 7
    Ravan_krov_Negrejani_podrum = 8
  End Enum

  ''' <summary>
  ''' Each member's value is the percentage itself. PropZauzetostPovrsineZidovima stores it with
  ''' CInt.
  ''' </summary>
  Public Enum ProcZauzetostiZidovima
    _10_procenata = 10
    _15_procenata = 15
    _20_procenata = 20
    _25_procenata = 25
    _30_procenata = 30
  End Enum

  ''' <summary>
  ''' Each value is the divisor for window area, so _1_prema_6 makes the windows one sixth of the
  ''' heated area.
  ''' </summary>
  Public Enum Odnos
    _1_prema_2 = 2
    _1_prema_3 = 3
    _1_prema_4 = 4
    _1_prema_5 = 5
    _1_prema_6 = 6
    _1_prema_7 = 7
    _1_prema_8 = 8
    _1_prema_9 = 9
    _1_prema_10 = 10
  End Enum

#End Region 'End Enumeracije

#Region "Definicija Tipologije"

  <System.ComponentModel.DisplayName("Tip osnove")> <System.ComponentModel.Category("1. Tipologija")> Public Property PropTipOsnove() As TipOsn
    Get
      Return CType(MDIParent1.PodaciAll.PodaciG.TipOsnove, TipOsn)
    End Get
    Set(ByVal Value As TipOsn)
      ' Shape defaults are written before the new type is stored, so switching shape discards the
      ' user's X and Y values. The chain then receives this object's own TipOsnove field as the
      ' shape.
      SubDefaultVrednostiOsnove(CInt(Value))
      MDIParent1.PodaciAll.PodaciG.TipOsnove = CInt(Value)
      SubCalcObim(TipOsnove)
      SubCalcPovrsinaFasadeBruto(TipOsnove)
      SubCalcArea(TipOsnove)
      SubCalcPovrsinaFasadeNeto()
      SubCalcVolume(TipPreseka)
    End Set
  End Property

  <System.ComponentModel.DisplayName("Tip preseka")> <System.ComponentModel.Category("1. Tipologija")> Public Property PropTipPreseka() As TipPres
    Get
      Return CType(MDIParent1.PodaciAll.PodaciG.TipPreseka, TipPres)
    End Get
    Set(ByVal Value As TipPres)
      ' Resets Z2 and Z3 for the new section type. Obim and the gross facade are not rerun because
      ' neither reads the section type.
      SubDefaultVrednostiPreseka(CInt(Value))
      MDIParent1.PodaciAll.PodaciG.TipPreseka = CInt(Value)
      SubCalcArea(TipOsnove)
      SubCalcPovrsinaFasadeNeto()
      SubCalcVolume(TipPreseka)
    End Set

  End Property

  <System.ComponentModel.DisplayName("Broj etaza")> <System.ComponentModel.Category("1. Tipologija")> Public Property PropBrojEtaza() As Integer
    Get
      Return CInt(MDIParent1.PodaciAll.PodaciG.BrojEtaza)
    End Get
    Set(ByVal Value As Integer)
      ' The value is accepted only if Z1 per storey exceeds 2.6. With Z1 = 2.8, a value of 1 gives
      ' 2.8 and is accepted, while 2 gives 1.4 and is refused. A value of 0 makes the Decimal
      ' division throw DivideByZeroException.
      If CDbl(MDIParent1.PodaciAll.PodaciG.Z1 / Value) > 2.6 Then
        MDIParent1.PodaciAll.PodaciG.BrojEtaza = Value
        ' Only the area step and the net facade are rerun, because BrojEtaza feeds the heated area
        ' and the window area that SubCalcArea derives from it.
        MDIParent1.PodaciAll.PodaciG.SubCalcArea(MDIParent1.PodaciAll.PodaciG.TipOsnove)
        MDIParent1.PodaciAll.PodaciG.SubCalcPovrsinaFasadeNeto()
      Else
        ' On refusal the stored BrojEtaza and every derived value stay as they were.
        MsgBox("Nedovoljna visina Z1 za definisani broj etaza")
      End If

    End Set
  End Property

  <System.ComponentModel.DisplayName("Zauzetost bruto površine zidovima")> <System.ComponentModel.Category("1. Tipologija")> Public Property PropZauzetostPovrsineZidovima() As ProcZauzetostiZidovima
    Get
      Return CType(MDIParent1.PodaciAll.PodaciG.ZauzetostPovrsineZidovima, ProcZauzetostiZidovima)
    End Get
    Set(ByVal Value As ProcZauzetostiZidovima)
      ' Wall share changes the heated area and the window area but not Area itself, so volume and
      ' gross facade need no rerun.
      MDIParent1.PodaciAll.PodaciG.ZauzetostPovrsineZidovima = CInt(Value)
      SubCalcArea(MDIParent1.PodaciAll.PodaciG.TipOsnove)
      SubCalcPovrsinaFasadeNeto()
    End Set
  End Property

  ''' <summary>
  ''' Z2 becomes 2 for the section types with a heated attic (2, 4, 6), and Z3 becomes 2 for those
  ''' with a heated cellar (3, 4). Types 7, 8 and any other value fall to the empty Case Else and
  ''' keep the current Z2 and Z3.
  ''' </summary>
  Public Sub SubDefaultVrednostiPreseka(ByVal tp As Integer)

    Select Case tp
      Case 1 'Negrejani tavan Pod na tlu
        MDIParent1.PodaciAll.PodaciG.Z2 = 0
        MDIParent1.PodaciAll.PodaciG.Z3 = 0
      Case 2 'Grejano potkrovlje Pod na tlu
        MDIParent1.PodaciAll.PodaciG.Z2 = 2
        MDIParent1.PodaciAll.PodaciG.Z3 = 0
      Case 3 'Negrejani tavan Grejani podrum
        MDIParent1.PodaciAll.PodaciG.Z2 = 0
        MDIParent1.PodaciAll.PodaciG.Z3 = 2
    Case 4 'Grejano potkrovlje Grejani podrum
        MDIParent1.PodaciAll.PodaciG.Z2 = 2
        MDIParent1.PodaciAll.PodaciG.Z3 = 2
    Case 5 'Negrejani tavan Negrejani podrum
        MDIParent1.PodaciAll.PodaciG.Z2 = 0
        MDIParent1.PodaciAll.PodaciG.Z3 = 0
    Case 6 'Grejano potkrovlje Negrejani podrum
        MDIParent1.PodaciAll.PodaciG.Z2 = 2
        MDIParent1.PodaciAll.PodaciG.Z3 = 0
      Case Else

    End Select
  End Sub

  ''' <summary>
  ''' There is no Case Else, so a value outside 1 to 6 leaves every X and Y unchanged. Shapes other
  ''' than the rectangle set every arm they use to 5.
  ''' </summary>
  Public Sub SubDefaultVrednostiOsnove(ByVal TipOsn As Integer)

    Select Case TipOsn
      Case 1 'Pravougaonik
        MDIParent1.PodaciAll.PodaciG.X1 = 8
        MDIParent1.PodaciAll.PodaciG.X2 = 0
        MDIParent1.PodaciAll.PodaciG.X3 = 0

        MDIParent1.PodaciAll.PodaciG.Y1 = 8
        MDIParent1.PodaciAll.PodaciG.Y2 = 0
        MDIParent1.PodaciAll.PodaciG.Y3 = 0

      Case 2 'Naopako L
        MDIParent1.PodaciAll.PodaciG.X1 = 5
        MDIParent1.PodaciAll.PodaciG.X2 = 5
        MDIParent1.PodaciAll.PodaciG.X3 = 0

        MDIParent1.PodaciAll.PodaciG.Y1 = 5
        MDIParent1.PodaciAll.PodaciG.Y2 = 5
        MDIParent1.PodaciAll.PodaciG.Y3 = 0
      Case 3 'Naopako T

        MDIParent1.PodaciAll.PodaciG.X1 = 5
        MDIParent1.PodaciAll.PodaciG.X2 = 5
        MDIParent1.PodaciAll.PodaciG.X3 = 5

        MDIParent1.PodaciAll.PodaciG.Y1 = 5
        MDIParent1.PodaciAll.PodaciG.Y2 = 5
        MDIParent1.PodaciAll.PodaciG.Y3 = 0
      Case 4 'krst
        MDIParent1.PodaciAll.PodaciG.X1 = 5
        MDIParent1.PodaciAll.PodaciG.X2 = 5
        MDIParent1.PodaciAll.PodaciG.X3 = 5

        MDIParent1.PodaciAll.PodaciG.Y1 = 5
        MDIParent1.PodaciAll.PodaciG.Y2 = 5
        MDIParent1.PodaciAll.PodaciG.Y3 = 5
      Case 5 'H
        MDIParent1.PodaciAll.PodaciG.X1 = 5
        MDIParent1.PodaciAll.PodaciG.X2 = 5
        MDIParent1.PodaciAll.PodaciG.X3 = 5

        MDIParent1.PodaciAll.PodaciG.Y1 = 5
        MDIParent1.PodaciAll.PodaciG.Y2 = 5
        MDIParent1.PodaciAll.PodaciG.Y3 = 5
      Case 6 'U
        MDIParent1.PodaciAll.PodaciG.X1 = 5
        MDIParent1.PodaciAll.PodaciG.X2 = 5
        MDIParent1.PodaciAll.PodaciG.X3 = 5

        MDIParent1.PodaciAll.PodaciG.Y1 = 5
        MDIParent1.PodaciAll.PodaciG.Y2 = 5
        MDIParent1.PodaciAll.PodaciG.Y3 = 0

    End Select
  End Sub
#End Region 'End Definicija Tipologije

#Region "Definicija DImenzija Osnove"
  'Dimenzije po X osi
  <System.ComponentModel.Category("2. Dimenzije po X osi")> <System.ComponentModel.DisplayName("x1")> Public Property PropX1() As Decimal
    Get

      Return MDIParent1.PodaciAll.PodaciG.X1
    End Get

    Set(ByVal Value As Decimal)
      ' Order matters: Obim, then gross facade, then Area, then net facade, then volume. Each step
      ' reads what the step before it stored.
      MDIParent1.PodaciAll.PodaciG.X1 = Value
      SubCalcObim(TipOsnove)
      SubCalcPovrsinaFasadeBruto(TipOsnove)
      SubCalcArea(TipOsnove)
      SubCalcPovrsinaFasadeNeto()
      SubCalcVolume(TipPreseka)
    End Set
  End Property

  <System.ComponentModel.Category("2. Dimenzije po X osi")> <System.ComponentModel.DisplayName("x2")> Public Property PropX2() As Decimal
    Get

      Return MDIParent1.PodaciAll.PodaciG.X2
    End Get

    Set(ByVal Value As Decimal)
      MDIParent1.PodaciAll.PodaciG.X2 = Value
      ' Runs the same chain as PropX1. The rectangle formulas ignore X2, so for type 1 the results
      ' come out unchanged.
      SubCalcObim(TipOsnove)
      SubCalcPovrsinaFasadeBruto(TipOsnove)
      SubCalcArea(TipOsnove)
      SubCalcPovrsinaFasadeNeto()
      SubCalcVolume(TipPreseka)
    End Set
  End Property

  <System.ComponentModel.Category("2. Dimenzije po X osi")> <System.ComponentModel.DisplayName("x3")> Public Property PropX3() As Decimal
    Get

      Return MDIParent1.PodaciAll.PodaciG.X3
    End Get

    Set(ByVal Value As Decimal)
      ' X3 is read only by the T, cross, H and U formulas.
      MDIParent1.PodaciAll.PodaciG.X3 = Value
      SubCalcObim(TipOsnove)
      SubCalcPovrsinaFasadeBruto(TipOsnove)
      SubCalcArea(TipOsnove)
      SubCalcPovrsinaFasadeNeto()
      SubCalcVolume(TipPreseka)
    End Set
  End Property

  <System.ComponentModel.Category("3. Dimenzije po Y osi")> <System.ComponentModel.DisplayName("y1")> Public Property PropY1() As Decimal
    Get

      Return MDIParent1.PodaciAll.PodaciG.Y1
    End Get

    Set(ByVal Value As Decimal)
      ' Besides the footprint, Y1 is the ridge length in SubCalcPovrsinaKrova, which SubCalcArea
      ' reaches.
      MDIParent1.PodaciAll.PodaciG.Y1 = Value
      SubCalcObim(TipOsnove)
      SubCalcPovrsinaFasadeBruto(TipOsnove)
      SubCalcArea(TipOsnove)
      SubCalcPovrsinaFasadeNeto()
      SubCalcVolume(TipPreseka)
    End Set
  End Property

  <System.ComponentModel.Category("3. Dimenzije po Y osi")> <System.ComponentModel.DisplayName("y2")> Public Property PropY2() As Decimal
    Get

      Return MDIParent1.PodaciAll.PodaciG.Y2
    End Get

    Set(ByVal Value As Decimal)
      MDIParent1.PodaciAll.PodaciG.Y2 = Value
      SubCalcObim(TipOsnove)
      SubCalcPovrsinaFasadeBruto(TipOsnove)
      SubCalcArea(TipOsnove)
      SubCalcPovrsinaFasadeNeto()
      SubCalcVolume(TipPreseka)
    End Set
  End Property

  <System.ComponentModel.Category("3. Dimenzije po Y osi")> <System.ComponentModel.DisplayName("y3")> Public Property PropY3() As Decimal
    Get

      Return MDIParent1.PodaciAll.PodaciG.Y3
    End Get

    Set(ByVal Value As Decimal)
      MDIParent1.PodaciAll.PodaciG.Y3 = Value
      SubCalcObim(TipOsnove)
      SubCalcPovrsinaFasadeBruto(TipOsnove)
      SubCalcArea(TipOsnove)
      SubCalcPovrsinaFasadeNeto()
      SubCalcVolume(TipPreseka)
    End Set
  End Property


  <System.ComponentModel.Category("4. Dimenzije po Z osi")> <System.ComponentModel.DisplayName("z1")> Public Property PropZ1() As Decimal
    Get

      Return MDIParent1.PodaciAll.PodaciG.Z1
    End Get

    Set(ByVal Value As Decimal)

      ' The same 2.6-per-storey rule as PropBrojEtaza, checked against the new height. With
      ' BrojEtaza = 2, Z1 must exceed 5.2, and exactly 5.2 is refused. A BrojEtaza of 0 makes the
      ' division throw.
      If CDbl(Value / MDIParent1.PodaciAll.PodaciG.BrojEtaza) > 2.6 Then
        MDIParent1.PodaciAll.PodaciG.Z1 = Value
        ' SubCalcObim and SubCalcArea are skipped because neither reads Z1; only the gross facade
        ' and the volume do.
        SubCalcPovrsinaFasadeBruto(TipOsnove)
        SubCalcPovrsinaFasadeNeto()
        SubCalcVolume(TipPreseka)
      Else
        MsgBox("Nedovoljna visina Z1 za definisani broj etaza")
      End If

    End Set
  End Property


  <System.ComponentModel.Category("4. Dimenzije po Z osi")> <System.ComponentModel.DisplayName("z2")> Public Property PropZ2() As Decimal
    Get

      Return MDIParent1.PodaciAll.PodaciG.Z2
    End Get

    Set(ByVal Value As Decimal)
      MDIParent1.PodaciAll.PodaciG.Z2 = Value
      ' SubCalcArea is rerun so that SubCalcPovrsinaKrova, which it calls last, picks up the new
      ' Z2 for the roof.
      SubCalcArea(TipOsnove)
      SubCalcVolume(TipPreseka)

    End Set
  End Property
  <System.ComponentModel.Category("4. Dimenzije po Z osi")> <System.ComponentModel.DisplayName("z3")> Public Property PropZ3() As Decimal
    Get

      Return MDIParent1.PodaciAll.PodaciG.Z3
    End Get

    Set(ByVal Value As Decimal)
      MDIParent1.PodaciAll.PodaciG.Z3 = Value
      ' Only SubCalcVolume reads Z3, for section types 3 and 4.
      SubCalcVolume(TipPreseka)
    End Set
  End Property
#End Region 'Definicija DImenzija Osnove

#Region "Definicija otvora"
  <System.ComponentModel.Category("5. Otvori")> <System.ComponentModel.DisplayName("Odnos povrsine prozora i poda]")> Public Property PropOdnosProzorPod() As Odnos
    Get

      Return CType(MDIParent1.PodaciAll.PodaciG.OdnosProzoriPod, Odnos)
    End Get

    Set(ByVal Value As Odnos)
      MDIParent1.PodaciAll.PodaciG.OdnosProzoriPod = CInt(Value)
      ' Window area is rounded to one decimal by formatting it to text and parsing it back. With
      ' 48 m² heated and ratio 6 it is 8.0; with ratio 7, 6.857 becomes 6.9.
      MDIParent1.PodaciAll.PodaciG.PovrsinaProzora = CDec(Format(MDIParent1.PodaciAll.PodaciG.PovrsinaGrejanogProstora / MDIParent1.PodaciAll.PodaciG.OdnosProzoriPod, "0.0"))
      SubCalcPovrsinaFasadeNeto()

    End Set
  End Property


  <System.ComponentModel.Category("5. Otvori")> <System.ComponentModel.DisplayName("Površina prozora [m²]")> Public Property PropPovrsinaProzora() As Decimal
    Get

      Return MDIParent1.PodaciAll.PodaciG.PovrsinaProzora
    End Get

    Set(ByVal Value As Decimal)
      ' A value typed here lasts only until the next SubCalcArea run, which overwrites
      ' PovrsinaProzora from the heated area and the ratio.
      MDIParent1.PodaciAll.PodaciG.PovrsinaProzora = Value
      SubCalcPovrsinaFasadeNeto()
    End Set
  End Property

  <System.ComponentModel.Category("5. Otvori")> <System.ComponentModel.DisplayName("Površina vrata [m²]")> Public Property PropPovrsinaVrata() As Decimal
    Get

      Return MDIParent1.PodaciAll.PodaciG.PovrsinaVrata
    End Get

    Set(ByVal Value As Decimal)
      ' Door area enters only the net facade, so nothing else is rerun.
      MDIParent1.PodaciAll.PodaciG.PovrsinaVrata = Value
      SubCalcPovrsinaFasadeNeto()
    End Set
  End Property


#End Region 'Definicija Otvora

#Region "Definicija Izracunato:"


  ''' <summary>
  ''' The properties in this region have no setter; their values change only through the Sub chain
  ''' below.
  ''' </summary>
  <System.ComponentModel.Category("6. Izracunato:")> <System.ComponentModel.DisplayName("Obim u osnovi [m]")> Public ReadOnly Property PropObim() As Decimal
    Get

      Return MDIParent1.PodaciAll.PodaciG.Obim
    End Get


  End Property
  <System.ComponentModel.Category("6. Izracunato:")> <System.ComponentModel.DisplayName("Površina u osnovi [m²]")> Public ReadOnly Property PropArea() As Decimal
    Get

      Return MDIParent1.PodaciAll.PodaciG.Area
    End Get


  End Property

  <System.ComponentModel.Category("6. Izracunato:")> <System.ComponentModel.DisplayName("Površina grejanog prostora u osnovi [m²]")> Public ReadOnly Property PropPovrsinaGrejanogProstora() As Decimal
    Get

      Return MDIParent1.PodaciAll.PodaciG.PovrsinaGrejanogProstora
    End Get


  End Property

  <System.ComponentModel.Category("6. Izracunato:")> <System.ComponentModel.DisplayName("Grejani volumen [m³]")> Public ReadOnly Property PropVol() As Decimal
    Get

      Return MDIParent1.PodaciAll.PodaciG.Vol
    End Get


  End Property

  <System.ComponentModel.Category("6. Izracunato:")> <System.ComponentModel.DisplayName("Površina fasade bruto [m²]")> Public ReadOnly Property PropPovrsinaFasadeBruto() As Decimal
    Get

      Return MDIParent1.PodaciAll.PodaciG.PovrsinaFasadaBruto
    End Get


  End Property
  <System.ComponentModel.Category("6. Izracunato:")> <System.ComponentModel.DisplayName("Površina fasade neto [m²] ")> Public ReadOnly Property PropPovrsinaFasadeNeto() As Decimal
    Get

      Return MDIParent1.PodaciAll.PodaciG.PovrsinaFasadaNeto
    End Get


  End Property
  <System.ComponentModel.Category("6. Izracunato:")> <System.ComponentModel.DisplayName("Površina poda na tlu [m²] ")> Public ReadOnly Property PropPovrsinaPodaNaTlu() As Decimal
    Get

      Return MDIParent1.PodaciAll.PodaciG.PovrsinaPodaNaTlu
    End Get


  End Property
  <System.ComponentModel.Category("6. Izracunato:")> <System.ComponentModel.DisplayName("Površina poda nad podrumom [m²] ")> Public ReadOnly Property PropPovrsinaPodaNadPodrumom() As Decimal
    Get

      Return MDIParent1.PodaciAll.PodaciG.PovrsinaPodaNadPodrumom
    End Get


  End Property
  <System.ComponentModel.Category("6. Izracunato:")> <System.ComponentModel.DisplayName("Površina plafona ispod tavana [m²] ")> Public ReadOnly Property PropPovrsinaPlafonaIspodTavana() As Decimal
    Get

      Return MDIParent1.PodaciAll.PodaciG.PovrsinaPlafonaIspodTavana
    End Get


  End Property
  ''' <summary>
  ''' Written by SubCalcPovrsinaKrova and already rounded to two decimals there.
  ''' </summary>
  <System.ComponentModel.Category("6. Izracunato:")> <System.ComponentModel.DisplayName("Površina kosog krova [m²] ")> Public ReadOnly Property PropPovrsinaKosogKrova() As Decimal
    Get

      Return MDIParent1.PodaciAll.PodaciG.PovrsinaKosogKrova
    End Get


  End Property
  <System.ComponentModel.Category("6. Izracunato:")> <System.ComponentModel.DisplayName("Površina ravnog krova [m²] ")> Public ReadOnly Property PropPovrsinaRavnogKrova() As Decimal
    Get

      Return MDIParent1.PodaciAll.PodaciG.PovrsinaRavnogKrova
    End Get


  End Property



  ''' <summary>
  ''' Perimeter is summed from the dimensions each shape uses. A value outside 1 to 6 matches no
  ''' Case, so 0 is stored. For the default 8 by 8 rectangle the result is 2 * (8 + 8) = 32.
  ''' </summary>
  Public Sub SubCalcObim(ByVal TipOsnove As Integer)

    Dim Obim As Decimal = 0

    Select Case TipOsnove
      Case 1
        Obim = 2 * (MDIParent1.PodaciAll.PodaciG.X1 + MDIParent1.PodaciAll.PodaciG.Y1)
      Case 2
        ' For the L defaults (X1 = X2 = Y1 = Y2 = 5): 2 * 20 = 40.
        Obim = 2 * (MDIParent1.PodaciAll.PodaciG.X1 + MDIParent1.PodaciAll.PodaciG.X2 + MDIParent1.PodaciAll.PodaciG.Y1 + MDIParent1.PodaciAll.PodaciG.Y2)
      Case 3
        Obim = 2 * (MDIParent1.PodaciAll.PodaciG.X1 + MDIParent1.PodaciAll.PodaciG.X2 + MDIParent1.PodaciAll.PodaciG.X3 + MDIParent1.PodaciAll.PodaciG.Y1 + MDIParent1.PodaciAll.PodaciG.Y2)
      Case 4
        Obim = 2 * (MDIParent1.PodaciAll.PodaciG.X1 + MDIParent1.PodaciAll.PodaciG.X2 + MDIParent1.PodaciAll.PodaciG.X3 + MDIParent1.PodaciAll.PodaciG.Y1 + MDIParent1.PodaciAll.PodaciG.Y2 + MDIParent1.PodaciAll.PodaciG.Y3)
      Case 5
        ' The H shape counts Y1 and Y3 four times, for the two legs on each side. With every
        ' dimension at 5: 10 + 10 + 10 + 20 + 10 + 20 = 80.
        Obim = (2 * MDIParent1.PodaciAll.PodaciG.X1 + 2 * MDIParent1.PodaciAll.PodaciG.X2 + 2 * MDIParent1.PodaciAll.PodaciG.X3 + 4 * MDIParent1.PodaciAll.PodaciG.Y1 + 2 * MDIParent1.PodaciAll.PodaciG.Y2 + 4 * MDIParent1.PodaciAll.PodaciG.Y3)
      Case 6
        ' For the U defaults (X and Y1, Y2 at 5, Y3 at 0): 10 + 10 + 10 + 10 + 20 = 60.
        Obim = (2 * MDIParent1.PodaciAll.PodaciG.X1 + 2 * MDIParent1.PodaciAll.PodaciG.X2 + 2 * MDIParent1.PodaciAll.PodaciG.X3 + 2 * MDIParent1.PodaciAll.PodaciG.Y1 + 4 * MDIParent1.PodaciAll.PodaciG.Y2)

    End Select
    MDIParent1.PodaciAll.PodaciG.Obim = Obim
  End Sub
  Public Sub SubCalcPovrsinaFasadeBruto(ByVal TipOsnove As Integer)

    ' Reads the Obim already stored rather than recomputing it. For the defaults, 32 * 2.8 = 89.6.
    Dim PovrsinaFasadaBruto As Decimal = MDIParent1.PodaciAll.PodaciG.Obim * MDIParent1.PodaciAll.PodaciG.Z1


    MDIParent1.PodaciAll.PodaciG.PovrsinaFasadaBruto = PovrsinaFasadaBruto
  End Sub

  Public Sub SubCalcPovrsinaFasadeNeto()
    ' Windows and doors are taken off the stored gross facade. For the defaults, 89.6 - 8.0 - 2.5
    ' = 79.1. Nothing clamps the result, so large openings give a negative value.
    Dim PovrsinaFasadaNeto As Decimal = MDIParent1.PodaciAll.PodaciG.PovrsinaFasadaBruto - MDIParent1.PodaciAll.PodaciG.PovrsinaProzora - MDIParent1.PodaciAll.PodaciG.PovrsinaVrata

    MDIParent1.PodaciAll.PodaciG.PovrsinaFasadaNeto = PovrsinaFasadaNeto
  End Sub

  ''' <summary>
  ''' Computes the footprint area first. It then splits that area into floor-on-ground,
  ''' floor-over-cellar, ceiling-under-attic and flat-roof areas, derives the heated area and the
  ''' window area, and finally calls the roof calculation.
  ''' </summary>
  Public Sub SubCalcArea(ByVal TipOsnove As Integer)
    Dim Area As Decimal = 0
    Dim PovrsinaPodaNaTlu As Decimal = 0
    Dim PovrsinaPodaNadPodrumom As Decimal = 0
    Dim PovrsinaPlafonaIspodTavana As Decimal = 0
    Dim PovrsinaRavnogKrova As Decimal = 0


    Select Case TipOsnove
      Case 1
        Area = MDIParent1.PodaciAll.PodaciG.X1 * MDIParent1.PodaciAll.PodaciG.Y1
      Case 2
        ' For the L defaults: (5 + 5) * 5 + 5 * 5 = 75.
        Area = (MDIParent1.PodaciAll.PodaciG.X1 + MDIParent1.PodaciAll.PodaciG.X2) * MDIParent1.PodaciAll.PodaciG.Y1
        Area = Area + (MDIParent1.PodaciAll.PodaciG.X1 * MDIParent1.PodaciAll.PodaciG.Y2)
      Case 3
        Area = MDIParent1.PodaciAll.PodaciG.X2 * MDIParent1.PodaciAll.PodaciG.Y1
        ' For the T defaults: 5 * 5 + 15 * 5 = 100.
        Area = Area + (MDIParent1.PodaciAll.PodaciG.X1 + MDIParent1.PodaciAll.PodaciG.X2 + MDIParent1.PodaciAll.PodaciG.X3) * MDIParent1.PodaciAll.PodaciG.Y2
      Case 4
        Area = MDIParent1.PodaciAll.PodaciG.X2 * MDIParent1.PodaciAll.PodaciG.Y1
        Area = Area + (MDIParent1.PodaciAll.PodaciG.X1 + MDIParent1.PodaciAll.PodaciG.X2 + MDIParent1.PodaciAll.PodaciG.X3) * MDIParent1.PodaciAll.PodaciG.Y2
        ' For the cross with every dimension at 5: 25 + 75 + 25 = 125.
        Area = Area + (MDIParent1.PodaciAll.PodaciG.X2 * MDIParent1.PodaciAll.PodaciG.Y3)
      Case 5
        Area = (MDIParent1.PodaciAll.PodaciG.Y1 + MDIParent1.PodaciAll.PodaciG.Y2 + MDIParent1.PodaciAll.PodaciG.Y3) * MDIParent1.PodaciAll.PodaciG.X1
        Area = Area + (MDIParent1.PodaciAll.PodaciG.X2 * MDIParent1.PodaciAll.PodaciG.Y2)
        ' For H with every dimension at 5: 15 * 5 + 5 * 5 + 15 * 5 = 175.
        Area = Area + (MDIParent1.PodaciAll.PodaciG.Y1 + MDIParent1.PodaciAll.PodaciG.Y2 + MDIParent1.PodaciAll.PodaciG.Y3) * MDIParent1.PodaciAll.PodaciG.X3
      Case 6
        Area = (MDIParent1.PodaciAll.PodaciG.X1 + MDIParent1.PodaciAll.PodaciG.X2 + MDIParent1.PodaciAll.PodaciG.X3) * MDIParent1.PodaciAll.PodaciG.Y1
        Area = Area + (MDIParent1.PodaciAll.PodaciG.X1 * MDIParent1.PodaciAll.PodaciG.Y2)
        ' For the U defaults: 15 * 5 + 25 + 25 = 125.
        Area = Area + (MDIParent1.PodaciAll.PodaciG.X3 * MDIParent1.PodaciAll.PodaciG.Y2)

    End Select
    MDIParent1.PodaciAll.PodaciG.Area = Area

    ' This Select reads this object's own TipPreseka field, while the storey Select below reads
    ' MDIParent1.PodaciAll.PodaciG.TipPreseka. A value outside 1 to 8 leaves all four surfaces at
    ' 0.
    Select Case TipPreseka
      Case 1
        PovrsinaPodaNaTlu = Area
        PovrsinaPodaNadPodrumom = 0
        PovrsinaPlafonaIspodTavana = Area
        PovrsinaRavnogKrova = 0
      Case 2
        PovrsinaPodaNaTlu = Area
        PovrsinaPodaNadPodrumom = 0
        PovrsinaPlafonaIspodTavana = 0
        PovrsinaRavnogKrova = 0
      Case 3
        PovrsinaPodaNaTlu = Area
        PovrsinaPodaNadPodrumom = 0
        PovrsinaPlafonaIspodTavana = Area
        PovrsinaRavnogKrova = 0
      Case 4
        PovrsinaPodaNaTlu = Area
        PovrsinaPodaNadPodrumom = 0
        PovrsinaPlafonaIspodTavana = 0
        PovrsinaRavnogKrova = 0
      Case 5
        PovrsinaPodaNaTlu = 0
        PovrsinaPodaNadPodrumom = Area
        PovrsinaPlafonaIspodTavana = Area
        PovrsinaRavnogKrova = 0
      Case 6
        PovrsinaPodaNaTlu = 0
        PovrsinaPodaNadPodrumom = Area
        PovrsinaPlafonaIspodTavana = 0
        PovrsinaRavnogKrova = 0
      Case 7
        PovrsinaPodaNaTlu = Area
        PovrsinaPodaNadPodrumom = 0
        PovrsinaPlafonaIspodTavana = 0
        PovrsinaRavnogKrova = Area
      Case 8
        PovrsinaPodaNaTlu = 0
        PovrsinaPodaNadPodrumom = Area
        PovrsinaPlafonaIspodTavana = 0
        PovrsinaRavnogKrova = Area

    End Select

    MDIParent1.PodaciAll.PodaciG.PovrsinaPodaNaTlu = PovrsinaPodaNaTlu
    MDIParent1.PodaciAll.PodaciG.PovrsinaPodaNadPodrumom = PovrsinaPodaNadPodrumom
    MDIParent1.PodaciAll.PodaciG.PovrsinaPlafonaIspodTavana = PovrsinaPlafonaIspodTavana
    MDIParent1.PodaciAll.PodaciG.PovrsinaRavnogKrova = PovrsinaRavnogKrova


    ' The heated attic and cellar section types count as extra levels. Type 4 has both, so
    ' BrojEtaza = 1 becomes 3.
    Dim BrojEtaza As Integer = MDIParent1.PodaciAll.PodaciG.BrojEtaza
    Select Case MDIParent1.PodaciAll.PodaciG.TipPreseka
      Case 2
        BrojEtaza += 1
      Case 3
        BrojEtaza += 1
      Case 4
        BrojEtaza += 2
      Case 6
        BrojEtaza += 1


    End Select

    ' For the 8 by 8 rectangle, section type 1 and wall share 25: 1 * 64 * 75 / 100 = 48. With
    ' type 4 the same inputs give 3 * 64 * 0.75 = 144.
    MDIParent1.PodaciAll.PodaciG.PovrsinaGrejanogProstora = (BrojEtaza * Area) * (100 - MDIParent1.PodaciAll.PodaciG.ZauzetostPovrsineZidovima) / 100
    ' Recomputes the window area on every run, replacing any value set through
    ' PropPovrsinaProzora. That is why the net facade must be computed after this Sub.
    MDIParent1.PodaciAll.PodaciG.PovrsinaProzora = CDec(Format(MDIParent1.PodaciAll.PodaciG.PovrsinaGrejanogProstora / MDIParent1.PodaciAll.PodaciG.OdnosProzoriPod, "0.0"))

    ' Runs last so that the roof uses the current X1, Y1 and Z2.
    SubCalcPovrsinaKrova(TipPreseka)

  End Sub
  ''' <summary>
  ''' The sloped roof area is two planes, each of slant length sqrt((X1 / 2)^2 + Z2^2) and ridge
  ''' length Y1, for the heated-attic section types 2, 4 and 6. For X1 = 8, Z2 = 2, Y1 = 8: sqrt(20)
  ''' * 16 = 71.55.
  ''' </summary>
  Public Sub SubCalcPovrsinaKrova(ByVal TipPreseka As Integer)
    Dim PovrsinaKosogKrova As Decimal
    Select Case TipPreseka
      Case 1
        PovrsinaKosogKrova = 0
      Case 2
        PovrsinaKosogKrova = CDec(Math.Sqrt((Math.Pow(CDbl(MDIParent1.PodaciAll.PodaciG.X1 / 2), 2) + Math.Pow(CDbl(MDIParent1.PodaciAll.PodaciG.Z2), 2))) * 2 * CDbl(MDIParent1.PodaciAll.PodaciG.Y1))
      Case 3
        PovrsinaKosogKrova = 0
      Case 4
        PovrsinaKosogKrova = CDec(Math.Sqrt((Math.Pow(CDbl(MDIParent1.PodaciAll.PodaciG.X1 / 2), 2) + Math.Pow(CDbl(MDIParent1.PodaciAll.PodaciG.Z2), 2))) * 2 * CDbl(MDIParent1.PodaciAll.PodaciG.Y1))
      Case 5
        PovrsinaKosogKrova = 0
      Case 6
        PovrsinaKosogKrova = CDec(Math.Sqrt((Math.Pow(CDbl(MDIParent1.PodaciAll.PodaciG.X1 / 2), 2) + Math.Pow(CDbl(MDIParent1.PodaciAll.PodaciG.Z2), 2))) * 2 * CDbl(MDIParent1.PodaciAll.PodaciG.Y1))

    End Select

    ' Types 7, 8 and any other value match no Case, so the variable keeps its Decimal default of
    ' 0. The text round trip rounds the area to two decimals.
    MDIParent1.PodaciAll.PodaciG.PovrsinaKosogKrova = CDec(Format(PovrsinaKosogKrova, "0.00"))
  End Sub

  ''' <summary>
  ''' Volume adds the main levels (Area * Z1), half of Area * Z2 for the heated attic types (2, 4,
  ''' 6) and the full Area * Z3 for the heated cellar types (3, 4). For the 8 by 8 rectangle with
  ''' type 1, 64 * 2.8 = 179.2.
  ''' </summary>
  Public Sub SubCalcVolume(ByVal TipPreseka As Integer)

    Select Case TipPreseka
      Case 1
        Dim Vol1 As Decimal = MDIParent1.PodaciAll.PodaciG.Area * MDIParent1.PodaciAll.PodaciG.Z1

        MDIParent1.PodaciAll.PodaciG.Vol = Vol1

      Case 2
        Dim Vol1 As Decimal = MDIParent1.PodaciAll.PodaciG.Area * MDIParent1.PodaciAll.PodaciG.Z1
        ' With the type 2 defaults (Z2 = 2), 64 * 2 / 2 = 64 is added, giving 243.2.
        Dim Vol2 As Decimal = MDIParent1.PodaciAll.PodaciG.Area * MDIParent1.PodaciAll.PodaciG.Z2 / 2
        MDIParent1.PodaciAll.PodaciG.Vol = Vol1 + Vol2

      Case 3
        Dim Vol1 As Decimal = MDIParent1.PodaciAll.PodaciG.Area * MDIParent1.PodaciAll.PodaciG.Z1
        Dim Vol2 As Decimal = MDIParent1.PodaciAll.PodaciG.Area * MDIParent1.PodaciAll.PodaciG.Z3
        MDIParent1.PodaciAll.PodaciG.Vol = Vol1 + Vol2
      Case 4
        Dim Vol1 As Decimal = MDIParent1.PodaciAll.PodaciG.Area * MDIParent1.PodaciAll.PodaciG.Z1
        Dim Vol2 As Decimal = MDIParent1.PodaciAll.PodaciG.Area * MDIParent1.PodaciAll.PodaciG.Z2 / 2
        ' With the type 4 defaults (Z2 = Z3 = 2), 179.2 + 64 + 128 = 371.2.
        Dim Vol3 As Decimal = MDIParent1.PodaciAll.PodaciG.Area * MDIParent1.PodaciAll.PodaciG.Z3
        MDIParent1.PodaciAll.PodaciG.Vol = Vol1 + Vol2 + Vol3

      Case 5
        Dim Vol1 As Decimal = MDIParent1.PodaciAll.PodaciG.Area * MDIParent1.PodaciAll.PodaciG.Z1
        MDIParent1.PodaciAll.PodaciG.Vol = Vol1
      Case 6
        Dim Vol1 As Decimal = MDIParent1.PodaciAll.PodaciG.Area * MDIParent1.PodaciAll.PodaciG.Z1
        Dim Vol2 As Decimal = MDIParent1.PodaciAll.PodaciG.Area * MDIParent1.PodaciAll.PodaciG.Z2 / 2
        MDIParent1.PodaciAll.PodaciG.Vol = Vol1 + Vol2
      Case 7
        Dim Vol1 As Decimal = MDIParent1.PodaciAll.PodaciG.Area * MDIParent1.PodaciAll.PodaciG.Z1
        MDIParent1.PodaciAll.PodaciG.Vol = Vol1
      Case 8
        Dim Vol1 As Decimal = MDIParent1.PodaciAll.PodaciG.Area * MDIParent1.PodaciAll.PodaciG.Z1
        MDIParent1.PodaciAll.PodaciG.Vol = Vol1

      Case Else
        ' An unknown section type stores a volume of 0 instead of keeping the previous one.
        MDIParent1.PodaciAll.PodaciG.Vol = 0

    End Select
  End Sub

#End Region 'End Izracunato

End Class

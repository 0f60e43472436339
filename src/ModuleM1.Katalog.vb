''' <summary>
''' The material catalogue. Each line is one record, its fields separated by |:
''' G|library|group key|name (sr)|name (en) opens a group of a library tree;
''' M|library|group key|ID|name (sr)|name (en)|ρ [kg/m³]|c [J/kgK]|λ [W/mK]|μ [-]|colour code|hatch|thickness [cm] is a material;
''' R|library|group key|ID lists a material of another library in this tree too.
''' The library number is the tree (1 = TreeView1, Pravilnik ... 11 = TreeView11, Tradicionalni
''' materijali). IDs are two characters, as the assembly codes read them (ClassE3.FunTipovi). The
''' values are the usual standard values for each kind of material; numbers use a decimal point.
''' The colour code is read by SubColorDecoder, the hatch is a HatchStyle number.
''' </summary>
Partial Module ModuleM1

    Public ReadOnly KatalogMaterijala() As String = {
        "G|1|M|Malteri i estrisi|Mortars, plasters and screeds",
        "M|1|M|Ma|Krečni malter|Lime mortar|1600|1050|0.81|10|15|6|2",
        "M|1|M|Mc|Produžni malter (krečno-cementni)|Lime-cement mortar|1800|1050|0.87|20|81|6|2",
        "M|1|M|Mb|Produžni krečni malter|Lime-cement plaster|1700|1050|0.85|15|154|6|2",
        "M|1|M|Me|Cementni malter|Cement mortar|2100|1050|1.4|30|60|6|2",
        "M|1|M|Md|Gipsani malter|Gypsum plaster|1200|1000|0.47|10|71|6|1.5",
        "M|1|M|Mg|Termoizolacioni malter|Thermal insulating plaster|400|1000|0.1|10|76|6|3",
        "M|1|M|Mm|Mineralni fasadni malter|Mineral facade render|1800|1000|0.87|20|11|6|1",
        "M|1|M|Ms|Silikatni fasadni malter|Silicate facade render|1800|1000|0.7|40|111|6|0.3",
        "M|1|M|Mi|Silikonski fasadni malter|Silicone facade render|1800|1000|0.7|60|93|6|0.3",
        "M|1|M|Ђа|Lepak za lepljenje i armiranje termoizolacije|Adhesive and base coat for ETICS|1400|1000|0.8|20|138|6|0.5",
        "M|1|M|Ђи|Završni dekorativni malter|Decorative finishing render|1800|1000|0.7|40|136|6|0.5",
        "M|1|M|Mf|Cementni estrih|Cement screed|2000|1050|1.4|30|88|6|5",
        "G|1|B|Betoni|Concrete",
        "M|1|B|Ba|Beton|Concrete|2400|1000|2.0|80|34|8|10",
        "M|1|B|Bf|Armirani beton|Reinforced concrete|2500|1000|2.33|80|64|8|20",
        "M|1|B|Be|Šuplji betonski blok|Hollow concrete block|1300|960|0.85|10|141|8|19",
        "G|1|L|Laki betoni|Lightweight concrete",
        "M|1|L|Lc|Laki betonski blok|Lightweight concrete block|1000|1000|0.44|6|145|7|19",
        "M|1|L|Lg|Gas beton (porobeton)|Autoclaved aerated concrete|600|1000|0.2|8|152|7|25",
        "M|1|L|Lk|Keramzit beton|Expanded clay concrete|1200|960|0.55|6|36|7|10",
        "G|1|O|Opeke i blokovi od gline|Clay bricks and blocks",
        "M|1|O|Ob|Puna opeka|Solid clay brick|1800|920|0.76|10|69|3|25",
        "M|1|O|Of|Šuplji opekarski blok|Hollow clay block|1200|920|0.52|6|25|3|19",
        "M|1|O|Oa|Fasadna opeka|Facing brick|1600|920|0.64|8|55|3|12",
        "M|1|O|Os|Silikatna opeka puna|Solid calcium silicate brick|1800|920|0.99|15|107|3|25",
        "G|1|D|Drvo i drvne ploče|Timber and wood-based panels",
        "M|1|D|Db|Drvo - četinari (bor, smreka)|Softwood (pine, spruce)|500|1600|0.13|50|22|1|2.5",
        "M|1|D|Do|Drvo - hrast|Hardwood (oak)|700|1600|0.18|50|124|1|2.2",
        "M|1|D|Dp|Šper ploča|Plywood|500|1600|0.13|70|134|1|1.8",
        "M|1|D|Di|Iverica|Particleboard|600|1700|0.14|50|109|1|1.8",
        "M|1|D|Dv|Drvno-vlaknasta ploča, meka|Wood fibre softboard|250|1700|0.07|5|123|1|2",
        "G|1|G|Gips i ploče|Gypsum and boards",
        "M|1|G|Ga|Gips-karton ploča|Gypsum plasterboard|900|1000|0.25|10|61|6|1.25",
        "M|1|G|Ди|Cementna ploča|Cement board|1150|1000|0.35|50|89|6|1.25",
        "G|1|I|Termoizolacije|Thermal insulation",
        "M|1|I|Ље|Ekspandirani polistiren (EPS)|Expanded polystyrene (EPS)|20|1450|0.04|60|4|5|10",
        "M|1|I|Љи|Ekspandirani polistiren (EPS) za ravne krovove|Expanded polystyrene (EPS) for flat roofs|25|1450|0.035|60|4|5|10",
        "M|1|I|Љк|Ekstrudirani polistiren (XPS)|Extruded polystyrene (XPS)|33|1450|0.035|150|125|5|5",
        "M|1|I|Ip|Poliuretan ploče (PUR)|Polyurethane boards (PUR)|30|1400|0.03|60|119|5|5",
        "M|1|I|Ig|Staklena pena|Cellular glass|120|1000|0.045|100000|1|5|5",
        "M|1|I|Љν|Kamena mineralna vuna za ETICS|Stone wool for ETICS|150|1030|0.039|1|62|5|10",
        "M|1|I|Љг|Kamena mineralna vuna za sendvič zid|Stone wool for cavity walls|50|1030|0.037|1|62|5|10",
        "M|1|I|Љj|Kamena mineralna vuna za ventilisanu fasadu|Stone wool for ventilated facades|70|1030|0.035|1|62|5|10",
        "M|1|I|Љз|Kamena mineralna vuna za ravne krovove|Stone wool for flat roofs|150|1030|0.04|1|62|5|10",
        "M|1|I|Љљ|Kamena mineralna vuna za kose krovove i tavanice|Stone wool for pitched roofs and ceilings|35|1030|0.037|1|62|5|10",
        "M|1|I|Љл|Kamena mineralna vuna za tavanice|Stone wool for ceilings|100|1030|0.037|1|62|5|10",
        "M|1|I|Qo|Kamena mineralna vuna za plivajuće podove|Stone wool for floating floors|120|1030|0.038|1|62|5|3",
        "M|1|I|Љx|Lamele od kamene mineralne vune|Stone wool lamellas|80|1030|0.041|1|63|5|10",
        "M|1|I|Љб|Staklena mineralna vuna za kosi krov|Glass wool for pitched roofs|20|1030|0.037|1|90|5|10",
        "M|1|I|Љσ|Staklena mineralna vuna za pregradne zidove|Glass wool for partition walls|15|1030|0.039|1|90|5|5",
        "M|1|I|Љд|Staklena mineralna vuna za ventilisanu fasadu|Glass wool for ventilated facades|30|1030|0.035|1|90|5|10",
        "G|1|H|Hidroizolacije|Waterproofing",
        "M|1|H|Hk|Bitumenska hidroizolaciona traka|Bituminous waterproofing membrane|1100|1000|0.23|50000|1|0|0.4",
        "M|1|H|Hj|Bitumenski premaz|Bituminous coating|1000|1000|0.2|20000|53|0|0.2",
        "M|1|H|Ph|PVC hidroizolaciona membrana|PVC waterproofing membrane|1390|900|0.17|15000|32|0|0.15",
        "M|1|H|Pl|PVC krovna traka|PVC roofing sheet|1390|900|0.17|15000|105|0|0.1",
        "G|1|F|Folije i membrane|Foils and membranes",
        "M|1|F|Љф|Parna brana|Vapour barrier|950|1800|0.33|300000|5|0|0.03",
        "M|1|F|Љц|PE folija|Polyethylene foil|950|1800|0.33|100000|27|0|0.02",
        "M|1|F|Pf|PE folija, razdelni sloj|Polyethylene separating foil|950|1800|0.33|100000|27|0|0.01",
        "M|1|F|Ee|Aluminijumska folija|Aluminium foil|2700|880|160|1000000|138|0|0.01",
        "M|1|F|Љч|Paropropusna vodonepropusna folija|Breathable waterproof membrane|600|1800|0.2|100|77|0|0.05",
        "M|1|F|Љу|Paropropusna folija za kosi krov|Breathable roofing membrane|600|1800|0.2|100|77|0|0.035",
        "M|1|F|Љf|Protivkorenska membrana|Root barrier membrane|950|1800|0.33|100000|35|0|0.05",
        "M|1|F|Љe|Zaštitni filc|Protective fleece|200|1300|0.05|1|73|0|0.05",
        "G|1|K|Prirodni kamen|Natural stone",
        "M|1|K|Ka|Granit, gnajs|Granite, gneiss|2600|800|2.8|10000|141|4|2",
        "M|1|K|Km|Mramor|Marble|2800|1000|3.5|10000|142|4|2",
        "M|1|K|Kk|Krečnjak|Limestone|2400|1000|2.3|200|15|4|2",
        "M|1|K|Kp|Peščar|Sandstone|2600|1000|2.3|40|72|4|2",
        "G|1|C|Keramika i staklo|Ceramics and glass",
        "M|1|C|Cd|Keramičke pločice|Ceramic tiles|2300|840|1.3|200|87|4|1",
        "M|1|C|Sg|Staklo obično|Ordinary glass|2500|750|1.0|1000000|12|4|0.4",
        "G|1|E|Metali|Metals",
        "M|1|E|Ea|Pocinkovani čelični lim|Galvanised steel sheet|7800|450|50|1000000|138|0|0.07",
        "M|1|E|Eb|Aluminijumski lim|Aluminium sheet|2700|880|160|1000000|81|0|0.07",
        "G|1|N|Nasipi i tlo|Fills and soil",
        "M|1|N|Ke|Šljunak, tampon|Gravel sub-base|1700|840|0.81|2|36|10|10",
        "M|1|N|Ll|Šljunak, zaštitni sloj ravnog krova|Gravel ballast of flat roofs|1700|840|0.81|2|36|10|3",
        "M|1|N|Ln|Pesak suvi|Dry sand|1500|840|0.58|2|72|10|5",
        "M|1|N|Љd|Drenažni sloj|Drainage layer|500|1000|0.5|2|65|10|4",
        "M|1|N|Љc|Supstrat zelenog krova (sedum)|Green roof substrate (sedum)|1000|1500|0.6|10|113|10|4",
        "M|1|N|Щщ|Tlo - pesak i šljunak|Ground - sand and gravel|1950|1045|2.0|50|137|10|30",
        "M|1|N|Щк|Tlo - glina ili mulj|Ground - clay or silt|1500|2000|1.5|50|132|10|40",
        "G|1|V|Vazdušni slojevi|Air layers",
        "M|1|V|Va|Vazdušni sloj neprovetravan, horizontalni, tok toplote na gore|Unventilated air layer, heat flow upwards|1.23|1008|0.188|1|10|6|3",
        "M|1|V|Vb|Vazdušni sloj neprovetravan, vertikalni|Unventilated air layer, vertical|1.23|1008|0.167|1|14|6|3",
        "M|1|V|Vc|Vazdušni sloj neprovetravan, horizontalni, tok toplote na dole|Unventilated air layer, heat flow downwards|1.23|1008|0.158|1|79|6|3",
        "G|2|Q|Obvivel Rock - kamena mineralna vuna|Obvivel Rock - stone wool",
        "M|2|Q|Qa|Obvivel Rock S|Obvivel Rock S|40|1030|0.037|1|62|5|10",
        "M|2|Q|Qb|Obvivel Rock SK|Obvivel Rock SK|50|1030|0.036|1|62|5|10",
        "M|2|Q|Qc|Obvivel Rock L|Obvivel Rock L|30|1030|0.039|1|62|5|10",
        "M|2|Q|Qd|Obvivel Rock M|Obvivel Rock M|70|1030|0.036|1|62|5|10",
        "M|2|Q|Qe|Obvivel Rock P|Obvivel Rock P|100|1030|0.036|1|62|5|5",
        "M|2|Q|Qf|Obvivel Rock TF|Obvivel Rock TF|150|1030|0.039|1|62|5|10",
        "M|2|Q|Qg|Obvivel Rock T|Obvivel Rock T|120|1030|0.037|1|62|5|10",
        "M|2|Q|Qh|Obvivel Rock Z|Obvivel Rock Z|140|1030|0.038|1|62|5|10",
        "M|2|Q|Qi|Obvivel Rock H|Obvivel Rock H|80|1030|0.035|1|62|5|10",
        "M|2|Q|Qj|Obvivel Rock D|Obvivel Rock D|160|1030|0.039|1|62|5|10",
        "G|3|Г|Obvivel - gipsane ploče|Obvivel - gypsum boards",
        "M|3|Г|Гж|Standardna gipsana ploča (tip A)|Standard gypsum board (type A)|800|1000|0.21|10|61|6|1.25",
        "M|3|Г|Гв|Požarno otporna gipsana ploča (tip F)|Fire-resistant gypsum board (type F)|850|1000|0.25|10|84|6|1.25",
        "M|3|Г|Гл|Vlagootporna impregnirana gipsana ploča (tip H2)|Moisture-resistant gypsum board (type H2)|800|1000|0.21|10|82|6|1.25",
        "G|11|T|Prirodna vlakna i biljni materijali|Natural fibres and plant materials",
        "M|11|T|Ts|Slama (bale)|Straw bales|100|1600|0.065|2|152|5|30",
        "M|11|T|Tt|Ploče od trske|Reed boards|190|1600|0.065|2|63|5|5",
        "M|11|T|Tv|Ovčja vuna|Sheep wool|25|1720|0.04|1|93|5|10",
        "M|11|T|Tc|Celulozna vlakna|Cellulose fibre|50|1900|0.04|2|71|5|10",
        "M|11|T|Tp|Pluta, ploče|Cork boards|120|1560|0.045|10|145|5|5",
        "M|11|T|Tk|Kokosova vlakna|Coconut fibre|90|1600|0.045|2|21|5|5",
        "M|11|T|Tn|Pamuk|Cotton|20|1300|0.04|2|142|5|5",
        "G|11|Z|Tradicionalni zidni i podni materijali|Traditional wall and floor materials",
        "R|11|Z|Ob",
        "R|11|Z|Ma",
        "R|11|Z|Db",
        "R|11|Z|Do",
        "R|11|Z|Ka",
        "R|11|Z|Kk"
    }

    ''' <summary>
    ''' Fills the Mat* fields with the catalogue record of material ID. The name follows the program
    ''' language. An unknown ID leaves a material with that ID, no name and zero values (MatLa = 0),
    ''' so FormM1 hides its transfer controls for it. Returns whether the ID was found.
    ''' </summary>
    Public Function FunData(ByVal ID As String) As Boolean
        Dim p() As String
        For Each Linija As String In KatalogMaterijala
            p = Linija.Split("|"c)
            If p(0) = "M" AndAlso p(3) = ID Then
                MatGroupID = p(2)
                MatGroupOpis = FunOpisGrupe(CInt(p(1)), p(2))
                MatID = ID
                MatIDen = ID
                MatOpisC = p(4)
                MatOpisE = p(5)
                MatOpisCir = p(4)
                MatOpis = FunTekstJezika(p(4), p(5))
                MatRo = FunBroj(p(6))
                MatCe = FunBroj(p(7))
                MatLa = FunBroj(p(8))
                MatMi = FunBroj(p(9))
                MatXr = 0
                MatXm = 0
                MatCol1 = CInt(p(10))
                MatCol2 = 0
                MatHatch = CInt(p(11))
                MatDeb = CDec(FunBroj(p(12)))
                MatWWW = ""
                MatWWWal = ""
                ' SubColorDecoder also sets MatColor1 from the colour code.
                SubColorDecoder(MatCol1)
                Return True
            End If
        Next
        MatGroupID = ""
        MatGroupOpis = ""
        MatID = ID
        MatIDen = ID
        MatOpisC = ""
        MatOpisE = ""
        MatOpisCir = ""
        MatOpis = ""
        MatRo = 0
        MatCe = 0
        MatLa = 0
        MatMi = 0
        MatXr = 0
        MatXm = 0
        MatCol1 = 0
        MatCol2 = 0
        MatHatch = 0
        MatDeb = 0
        MatWWW = ""
        MatWWWal = ""
        MatColor1 = Color.White
        Return False
    End Function

    ''' <summary>
    ''' Name of material ID in the program language, without changing the selected material; ""
    ''' for an unknown ID.
    ''' </summary>
    Public Function FunOpisMaterijala(ByVal ID As String) As String
        Dim p() As String
        For Each Linija As String In KatalogMaterijala
            p = Linija.Split("|"c)
            If p(0) = "M" AndAlso p(3) = ID Then Return FunTekstJezika(p(4), p(5))
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Name of group key in library biblioteka, in the program language; "" when there is none.
    ''' </summary>
    Public Function FunOpisGrupe(ByVal biblioteka As Integer, ByVal key As String) As String
        Dim p() As String
        For Each Linija As String In KatalogMaterijala
            p = Linija.Split("|"c)
            If p(0) = "G" AndAlso CInt(p(1)) = biblioteka AndAlso p(2) = key Then Return FunTekstJezika(p(3), p(4))
        Next
        Return ""
    End Function

    ''' <summary>
    ''' The catalogue holds Serbian and English names: English is used for the English, Albanian and
    ''' Romanian languages (3, 6, 7, 8), Serbian for the others.
    ''' </summary>
    Public Function FunTekstJezika(ByVal sr As String, ByVal en As String) As String
        Select Case FormIntro.Jezik
            Case 3, 6, 7, 8
                Return en
            Case Else
                Return sr
        End Select
    End Function

    ''' <summary>
    ''' Catalogue numbers are written with a decimal point whatever the culture.
    ''' </summary>
    Public Function FunBroj(ByVal s As String) As Double
        Return Double.Parse(s, Globalization.CultureInfo.InvariantCulture)
    End Function

End Module

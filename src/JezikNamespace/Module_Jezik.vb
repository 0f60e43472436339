' Supplies display names that depend on the selected language. Every class here derives from
' System.ComponentModel.DisplayNameAttribute and overrides DisplayName so that its getter fetches
' text from ModuleJezik, passing the current FormIntro.Jezik value. The lookup runs inside the
' getter, not in a constructor, so each read of DisplayName uses whatever FormIntro.Jezik holds at
' that moment. Many classes wrap the fetched text in a fixed symbol prefix such as "Θi = " and a
' unit suffix such as " [ºC]", and those parts are the same in every language. None of the classes
' declares fields, so ModuleJezik and FormIntro.Jezik are the only inputs they share.
Namespace JezikNamespace


#Region "ZONE INTERNE I EKSTERNE POVRSINE"

  ''' <summary>
  ''' Returns the ModuleJezik text unchanged, with no symbol or unit. The call is qualified with
  ''' ModuleJezik because an unqualified ZapadPovrsina inside this class would resolve to the class
  ''' itself, and every class below relies on the same qualification.
  ''' </summary>
  Public Class ZapadPovrsina
    Inherits System.ComponentModel.DisplayNameAttribute
    ''' <summary>
    ''' The property is overridden rather than given a string through the base constructor, so the
    ''' text is fetched only when the name is read. The base class is built with its parameterless
    ''' constructor, and this getter never consults the name the base stores.
    ''' </summary>
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.ZapadPovrsina(FormIntro.Jezik)
      End Get
    End Property
  End Class

  ''' <summary>
  ''' Same plain lookup as ZapadPovrsina, but with its own ModuleJezik entry. The class name and the
  ''' ModuleJezik member name are identical, which keeps each attribute easy to match to its text.
  ''' </summary>
  Public Class SeverPovrsina
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.SeverPovrsina(FormIntro.Jezik)
      End Get
    End Property
  End Class

  ''' <summary>
  ''' Plain lookup with no symbol or unit, so the whole label comes from the language text.
  ''' </summary>
  Public Class OznakaVeze
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.OznakaVeze(FormIntro.Jezik)
      End Get
    End Property
  End Class

  ''' <summary>
  ''' Image1 and Image2 read separate ModuleJezik entries, so the two labels can differ in each
  ''' language.
  ''' </summary>
  Public Class Image1
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.Image1(FormIntro.Jezik)
      End Get
    End Property
  End Class

  Public Class Image2
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.Image2(FormIntro.Jezik)
      End Get
    End Property
  End Class

  ''' <summary>
  ''' Plain lookup. The label has no unit, unlike most classes in the next region.
  ''' </summary>
  Public Class Zona
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.Zona(FormIntro.Jezik)
      End Get
    End Property
  End Class

#End Region

#Region "Grupa 9"

  ''' <summary>
  ''' Labels in this region follow one pattern: symbol, " = ", the language text, then a unit in
  ''' brackets. For example, if ModuleJezik.GodisnjePotrebnaKolicinaSTV returned "text", DisplayName
  ''' would be "V.w,a = text [m³]".
  ''' </summary>
  Public Class GodisnjePotrebnaKolicinaSTV
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        ' Every operand is a String, so + concatenates here. The symbol and unit are literals and
        ' do not change with FormIntro.Jezik.
        Return "V.w,a = " + ModuleJezik.GodisnjePotrebnaKolicinaSTV(FormIntro.Jezik) + " [m³]"
      End Get
    End Property
  End Class

  ''' <summary>
  ''' Produces "Θv.del = " plus the text plus " [ºC]". Only the middle part varies by language.
  ''' </summary>
  Public Class TemperaturaIsporuceneTopleVode
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return "Θv.del = " + ModuleJezik.TemperaturaIsporuceneTopleVode(FormIntro.Jezik) + " [ºC]"
      End Get
    End Property
  End Class

  ''' <summary>
  ''' Uses the same °C suffix as the other temperature labels, with the symbol "Θw.o" and its own
  ''' text entry.
  ''' </summary>
  Public Class TemperaturaDovodneHladneVode
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return "Θw.o = " + ModuleJezik.TemperaturaDovodneHladneVode(FormIntro.Jezik) + " [ºC]"
      End Get
    End Property
  End Class

  Public Class PotrebnaEnergijaBezGubitakaSistemaSTV
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return "Qw.nd = " + ModuleJezik.PotrebnaEnergijaBezGubitakaSistema(FormIntro.Jezik) + " [kWh]"
      End Get
    End Property
  End Class

  ''' <summary>
  ''' Reads TemperaturaInterna, which Temperatura below also reads.
  ''' </summary>
  Public Class TemperaturaInterna
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return "Θi = " + ModuleJezik.TemperaturaInterna(FormIntro.Jezik) + " [ºC]"
      End Get
    End Property
  End Class

  ''' <summary>
  ''' Reuses the TemperaturaInterna text under the bare symbol "Θ". If that text is "text", this
  ''' gives "Θ = text [ºC]" and TemperaturaInterna gives "Θi = text [ºC]".
  ''' </summary>
  Public Class Temperatura
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return "Θ = " + ModuleJezik.TemperaturaInterna(FormIntro.Jezik) + " [ºC]"
      End Get
    End Property
  End Class

  ''' <summary>
  ''' Produces "q = " plus the text plus " [W/m2]". The unit is written in plain characters, not
  ''' with a superscript.
  ''' </summary>
  Public Class ToplotniFluks
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return "q = " + ModuleJezik.ToplotniFluks(FormIntro.Jezik) + " [W/m2]"
      End Get
    End Property
  End Class

  ''' <summary>
  ''' The class name and the lookup member name differ here: the text comes from
  ''' ModuleJezik.Transmisioni, and the unit is watts.
  ''' </summary>
  Public Class Transmisija
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return "Qt = " + ModuleJezik.Transmisioni(FormIntro.Jezik) + " [W]"
      End Get
    End Property
  End Class

  ''' <summary>
  ''' Plain lookup with no symbol or unit.
  ''' </summary>
  Public Class ProlazToplote
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.ProlazToplote(FormIntro.Jezik)
      End Get
    End Property
  End Class

  ''' <summary>
  ''' TemperaturaNaStrani1 and TemperaturaNaStrani2 read separate entries and differ by the symbols
  ''' "Θ1" and "Θ2".
  ''' </summary>
  Public Class TemperaturaNaStrani1
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return "Θ1 = " + ModuleJezik.TemperaturaNaStrani1(FormIntro.Jezik) + " [ºC]"
      End Get
    End Property
  End Class

  Public Class TemperaturaNaStrani2
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return "Θ2 = " + ModuleJezik.TemperaturaNaStrani2(FormIntro.Jezik) + " [ºC]"
      End Get
    End Property
  End Class

  ''' <summary>
  ''' Reads TemperaturnaRazlikaZaGrejanje, whose name does not match the class name, and puts it
  ''' under the symbol "dΘ" with a °C unit.
  ''' </summary>
  Public Class TemperaturanaRazlika
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return "dΘ = " + ModuleJezik.TemperaturnaRazlikaZaGrejanje(FormIntro.Jezik) + " [ºC]"
      End Get
    End Property
  End Class

  ''' <summary>
  ''' Reads ProtokVazduhaKrozSistemMehanickeVentilacije, a longer name than the class, and adds the
  ''' volume-flow unit " [m³/h]".
  ''' </summary>
  Public Class ProtokVazduha
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return "q.ve = " + ModuleJezik.ProtokVazduhaKrozSistemMehanickeVentilacije(FormIntro.Jezik) + " [m³/h]"
      End Get
    End Property
  End Class

  ''' <summary>
  ''' Reads ProjektnaTemperaturaUnutrasnjegDovodnogVazduha under the symbol "Θve".
  ''' </summary>
  Public Class ProjektnaTemperaturaDovodnogVazduha
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return "Θve = " + ModuleJezik.ProjektnaTemperaturaUnutrasnjegDovodnogVazduha(FormIntro.Jezik) + " [ºC]"
      End Get
    End Property
  End Class

  ''' <summary>
  ''' Reads ProjektnaSpoljnaTemperaturaUobracunskomPeriodu under the symbol "Θe".
  ''' </summary>
  Public Class ProjektnaSpoljnaTemperatura
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return "Θe = " + ModuleJezik.ProjektnaSpoljnaTemperaturaUobracunskomPeriodu(FormIntro.Jezik) + " [ºC]"
      End Get
    End Property
  End Class

  ''' <summary>
  ''' Produces "t.ve = " plus the text plus " [h/y]".
  ''' </summary>
  Public Class UkupnoVremeRadaVentilacionogSistema
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return "t.ve = " + ModuleJezik.UkupnoVremeRadaVentilacionogSistema(FormIntro.Jezik) + " [h/y]"
      End Get
    End Property
  End Class

  ''' <summary>
  ''' EfikasnostSistema and EfikasnostSistemaSTV read the same entry and differ only in the prefix,
  ''' "η" or "η.w". Both carry the dimensionless suffix " [-]".
  ''' </summary>
  Public Class EfikasnostSistema
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return "η = " + ModuleJezik.EfikasnostSistema(FormIntro.Jezik) + " [-]"
      End Get
    End Property
  End Class

  ''' <summary>
  ''' Shares the EfikasnostSistema text, so if that text is "text" this label is "η.w = text [-]".
  ''' </summary>
  Public Class EfikasnostSistemaSTV
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return "η.w = " + ModuleJezik.EfikasnostSistema(FormIntro.Jezik) + " [-]"
      End Get
    End Property
  End Class

  ''' <summary>
  ''' Produces "Hve = " plus the text plus " [W/K]".
  ''' </summary>
  Public Class SpecificanKoeficijenatVestackeVentilacije
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return "Hve = " + ModuleJezik.SpecificanKoeficijenatVestackeVentilacije(FormIntro.Jezik) + " [W/K]"
      End Get
    End Property
  End Class

  ''' <summary>
  ''' Shares its entry with PotrebnaEnergijaBezGubitakaSistemaSTV and is distinguished by the prefix
  ''' "Qve.nd".
  ''' </summary>
  Public Class PotrebnaEnergijaBezGubitakaSistema
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return "Qve.nd = " + ModuleJezik.PotrebnaEnergijaBezGubitakaSistema(FormIntro.Jezik) + " [kWh]"
      End Get
    End Property
  End Class

  ''' <summary>
  ''' Four classes read the GubiciSistema entry: this one, GubiciSistemaPomocneEnergije,
  ''' GubiciSistemaSTV and GubiciSistemaSTVprocenata. The first three differ by the prefixes
  ''' "Sys.ve", "Sys" and "Sys.w" and all end in " [kWh]".
  ''' </summary>
  Public Class GubiciSistema
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return "Sys.ve = " + ModuleJezik.GubiciSistema(FormIntro.Jezik) + " [kWh]"
      End Get
    End Property
  End Class

  ''' <summary>
  ''' Same text and unit as GubiciSistema, with the shorter prefix "Sys".
  ''' </summary>
  Public Class GubiciSistemaPomocneEnergije
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return "Sys = " + ModuleJezik.GubiciSistema(FormIntro.Jezik) + " [kWh]"
      End Get
    End Property
  End Class

  ''' <summary>
  ''' Same text and unit, with the prefix "Sys.w".
  ''' </summary>
  Public Class GubiciSistemaSTV
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return "Sys.w = " + ModuleJezik.GubiciSistema(FormIntro.Jezik) + " [kWh]"
      End Get
    End Property
  End Class

  ''' <summary>
  ''' The only class in this region with no symbol prefix. If GubiciSistema returned "text", this
  ''' label would be "text [%]".
  ''' </summary>
  Public Class GubiciSistemaSTVprocenata
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.GubiciSistema(FormIntro.Jezik) + " [%]"
      End Get
    End Property
  End Class

  ''' <summary>
  ''' PotrebnaEnergijaSaGubicimaSistema and its STV variant share one entry and differ only by "Qve"
  ''' or "Qw".
  ''' </summary>
  Public Class PotrebnaEnergijaSaGubicimaSistema
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return "Qve = " + ModuleJezik.PotrebnaEnergijaSaGubicimaSistema(FormIntro.Jezik) + " [kWh]"
      End Get
    End Property
  End Class

  ''' <summary>
  ''' Produces "Qw = " plus the shared text plus " [kWh]".
  ''' </summary>
  Public Class PotrebnaEnergijaSaGubicimaSistemaSTV
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return "Qw = " + ModuleJezik.PotrebnaEnergijaSaGubicimaSistema(FormIntro.Jezik) + " [kWh]"
      End Get
    End Property
  End Class

  ''' <summary>
  ''' Produces "Fc = " plus the text plus the dimensionless " [-]".
  ''' </summary>
  Public Class FaktorKonverzije
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return "Fc = " + ModuleJezik.FaktorKonverzije(FormIntro.Jezik) + " [-]"
      End Get
    End Property
  End Class

  ''' <summary>
  ''' The prefix uses a subscript-two character, so the label reads "CO₂ = " followed by the text
  ''' and " [kg/KWh]".
  ''' </summary>
  Public Class SpecificnaEmisijaCO2
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return "CO₂ = " + ModuleJezik.SpecificnaEmisijaCO2(FormIntro.Jezik) + " [kg/KWh]"
      End Get
    End Property
  End Class

  ''' <summary>
  ''' PrimarnaEnergija and PrimarnaEnergijaSTV read the same entry and differ only by "Qve.prim" or
  ''' "Qw.prim".
  ''' </summary>
  Public Class PrimarnaEnergija
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return "Qve.prim = " + ModuleJezik.PrimarnaEnergija(FormIntro.Jezik) + " [KWh]"
      End Get
    End Property
  End Class

  ''' <summary>
  ''' Produces "Qw.prim = " plus the shared text plus " [KWh]".
  ''' </summary>
  Public Class PrimarnaEnergijaSTV
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return "Qw.prim = " + ModuleJezik.PrimarnaEnergija(FormIntro.Jezik) + " [KWh]"
      End Get
    End Property
  End Class

  ''' <summary>
  ''' Produces "ΣCO₂ = " plus the text plus " [kg/y]".
  ''' </summary>
  Public Class EmisijaCO2
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return "ΣCO₂ = " + ModuleJezik.EmisijaCO2(FormIntro.Jezik) + " [kg/y]"
      End Get
    End Property
  End Class

#End Region

  ''' <summary>
  ''' Follows the region's pattern of symbol, text and unit even though it sits outside the region.
  ''' The result is "Q.input = " plus the text plus " [KWh/m²]".
  ''' </summary>
  Public Class EnergijaPoM2
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return "Q.input = " + ModuleJezik.EnergijaPoM2(FormIntro.Jezik) + " [KWh/m²]"
      End Get
    End Property
  End Class

  ''' <summary>
  ''' From here to the next region, every class returns its ModuleJezik text unchanged, with no
  ''' symbol or unit.
  ''' </summary>
  Public Class ParcijalneZastakljenePovrsineStaklenika
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.ParcijalneZastakljenePovrsineStaklenika(FormIntro.Jezik)
      End Get
    End Property
  End Class
  ''' <summary>
  ''' Plain lookup. Each descriptive field label from here on has its own ModuleJezik entry, named
  ''' like the class.
  ''' </summary>
  Public Class Opstina
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.Opstina(FormIntro.Jezik)
      End Get
    End Property
  End Class
  Public Class Adresa
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.Adresa(FormIntro.Jezik)
      End Get
    End Property
  End Class
  ''' <summary>
  ''' Plain lookup with its own entry.
  ''' </summary>
  Public Class Biro
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.Biro(FormIntro.Jezik)
      End Get
    End Property
  End Class
  Public Class Projektant
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.Projektant(FormIntro.Jezik)
      End Get
    End Property
  End Class
  Public Class Proracunao
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.Proracunao(FormIntro.Jezik)
      End Get
    End Property
  End Class
  ''' <summary>
  ''' Returns the label text only. This class formats no date value.
  ''' </summary>
  Public Class Datum
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.Datum(FormIntro.Jezik)
      End Get
    End Property
  End Class
  ''' <summary>
  ''' Plain lookup with its own entry.
  ''' </summary>
  Public Class KlimatskaZona
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.KlimatskaZona(FormIntro.Jezik)
      End Get
    End Property
  End Class
  Public Class KatastarskaParcela
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.KatastarskaParcela(FormIntro.Jezik)
      End Get
    End Property
  End Class
  ''' <summary>
  ''' Plain lookup. TipZgrade and NamjenaZgrade further down read separate entries from this one.
  ''' </summary>
  Public Class TipNamjenaZgrade
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.TipNamjenaZgrade(FormIntro.Jezik)
      End Get
    End Property
  End Class
  ''' <summary>
  ''' TipZone, NamjenaZone and OrijentacijaZone mirror the building-level labels for a zone. Each
  ''' reads its own entry.
  ''' </summary>
  Public Class TipZone
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.TipZone(FormIntro.Jezik)
      End Get
    End Property
  End Class
  Public Class NamjenaZone
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.NamjenaZone(FormIntro.Jezik)
      End Get
    End Property
  End Class
  Public Class OrijentacijaZone
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.OrijentacijaZone(FormIntro.Jezik)
      End Get
    End Property
  End Class

  ''' <summary>
  ''' TipZgrade and NamjenaZgrade read separate entries, so the two labels are translated
  ''' independently.
  ''' </summary>
  Public Class TipZgrade
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.TipZgrade(FormIntro.Jezik)
      End Get
    End Property
  End Class
  Public Class NamjenaZgrade
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.NamjenaZgrade(FormIntro.Jezik)
      End Get
    End Property
  End Class

  ''' <summary>
  ''' From here on, labels mostly come in pairs: one for the building and one ending in Zone. The
  ''' two in each pair read separate ModuleJezik entries, so changing one text does not change the
  ''' other.
  ''' </summary>
  Public Class KorisnaPovrsina
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.KorisnaPovrsina(FormIntro.Jezik)
      End Get
    End Property
  End Class
  Public Class KorisnaPovrsinaZone
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.KorisnaPovrsinaZone(FormIntro.Jezik)
      End Get
    End Property
  End Class
  ''' <summary>
  ''' Building-level volume label. KorisnaZapreminaZone below is its zone counterpart.
  ''' </summary>
  Public Class KorisnaZapremina
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.KorisnaZapremina(FormIntro.Jezik)
      End Get
    End Property
  End Class
  Public Class KorisnaZapreminaZone
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.KorisnaZapreminaZone(FormIntro.Jezik)
      End Get
    End Property
  End Class
  ''' <summary>
  ''' Building-level envelope label. PovrsinaOmotacaZone is its zone counterpart.
  ''' </summary>
  Public Class PovrsinaOmotaca
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.PovrsinaOmotaca(FormIntro.Jezik)
      End Get
    End Property
  End Class
  Public Class PovrsinaOmotacaZone
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.PovrsinaOmotacaZone(FormIntro.Jezik)
      End Get
    End Property
  End Class
  ''' <summary>
  ''' Building-level facade label. The zone version reads PovrsinaFasadeZone.
  ''' </summary>
  Public Class PovrsinaFasade
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.PovrsinaFasade(FormIntro.Jezik)
      End Get
    End Property
  End Class
  Public Class PovrsinaFasadeZone
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.PovrsinaFasadeZone(FormIntro.Jezik)
      End Get
    End Property
  End Class
  ''' <summary>
  ''' No unit or symbol is added, so anything the label should show besides text must come from the
  ''' ModuleJezik entry itself.
  ''' </summary>
  Public Class FaktorOblika
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.FaktorOblika(FormIntro.Jezik)
      End Get
    End Property
  End Class
  Public Class FaktorOblikaZone
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.FaktorOblikaZone(FormIntro.Jezik)
      End Get
    End Property
  End Class
  ''' <summary>
  ''' Paired with FaktorZastakljenjaZone, which reads a separate entry.
  ''' </summary>
  Public Class FaktorZastakljenja
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.FaktorZastakljenja(FormIntro.Jezik)
      End Get
    End Property
  End Class
  Public Class FaktorZastakljenjaZone
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.FaktorZastakljenjaZone(FormIntro.Jezik)
      End Get
    End Property
  End Class
  ''' <summary>
  ''' The conditioned-part labels also come in pairs for building and zone, each pair reading two
  ''' distinct entries.
  ''' </summary>
  Public Class PovrsinaKondicioniranogDijelaZgrade
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.PovrsinaKondicioniranogDijelaZgrade(FormIntro.Jezik)
      End Get
    End Property
  End Class
  Public Class PovrsinaKondicioniranogDijelaZone
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.PovrsinaKondicioniranogDijelaZone(FormIntro.Jezik)
      End Get
    End Property
  End Class
  ''' <summary>
  ''' Volume counterpart of the conditioned-area labels above.
  ''' </summary>
  Public Class ZapreminaKondicioniranogDijelaZgrade
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.ZapreminaKondicioniranogDijelaZgrade(FormIntro.Jezik)
      End Get
    End Property
  End Class
  Public Class ZapreminaKondicioniranogDijelaZone
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.ZapreminaKondicioniranogDijelaZone(FormIntro.Jezik)
      End Get
    End Property
  End Class
  ''' <summary>
  ''' Envelope-area label for the conditioned part of the building. Its zone counterpart follows.
  ''' </summary>
  Public Class PovrsinaOmotacaKondicioniranogDijelaZgrade
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.PovrsinaOmotacaKondicioniranogDijelaZgrade(FormIntro.Jezik)
      End Get
    End Property
  End Class
  Public Class PovrsinaOmotacaKondicioniranogDijelaZone
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.PovrsinaOmotacaKondicioniranogDijelaZone(FormIntro.Jezik)
      End Get
    End Property
  End Class
  ''' <summary>
  ''' Label for a short comment field. KratakKomentarZone reads a separate entry.
  ''' </summary>
  Public Class KratakKomentar
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.KratakKomentar(FormIntro.Jezik)
      End Get
    End Property
  End Class
  Public Class KratakKomentarZone
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.KratakKomentarZone(FormIntro.Jezik)
      End Get
    End Property
  End Class

#Region "Grupa 15"

  ''' <summary>
  ''' Orientation and position labels in this region are all plain lookups with no symbol or unit.
  ''' </summary>
  Public Class Horizontalna
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.Horizontalna(FormIntro.Jezik)
      End Get
    End Property
  End Class

  ''' <summary>
  ''' Plain lookup with its own entry.
  ''' </summary>
  Public Class Istok
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.Istok(FormIntro.Jezik)
      End Get
    End Property
  End Class

  Public Class Jug
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.Jug(FormIntro.Jezik)
      End Get
    End Property
  End Class

  ''' <summary>
  ''' Reads the Zapad entry, which is separate from the ZapadPovrsina entry used near the top.
  ''' </summary>
  Public Class Zapad
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.Zapad(FormIntro.Jezik)
      End Get
    End Property
  End Class

  ''' <summary>
  ''' Reads the Sever entry, which is separate from the SeverPovrsina entry used near the top.
  ''' </summary>
  Public Class Sever
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.Sever(FormIntro.Jezik)
      End Get
    End Property
  End Class

  ''' <summary>
  ''' Gore and Dole read separate entries, so each gets its own text in each language.
  ''' </summary>
  Public Class Gore
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.Gore(FormIntro.Jezik)
      End Get
    End Property
  End Class

  Public Class Dole
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.Dole(FormIntro.Jezik)
      End Get
    End Property
  End Class

  ''' <summary>
  ''' Last class in the namespace, following the same plain-lookup pattern as the rest of this
  ''' region.
  ''' </summary>
  Public Class Iznad
    Inherits System.ComponentModel.DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
      Get
        Return ModuleJezik.Iznad(FormIntro.Jezik)
      End Get
    End Property
  End Class

#End Region

End Namespace

' Supplies translated property labels by subclassing DisplayNameAttribute. Each class overrides
' DisplayName, and most pass the current language, read from My.Forms.FormIntro.Jezik, to a lookup
' function. Some then append a fixed unit or input hint. Because the override runs on every read
' rather than storing text at construction, a label follows whatever language FormIntro holds when
' the attribute is queried. Several classes share one lookup and differ only in their suffix,
' while four return fixed English text that never touches FormIntro. Reading My.Forms.FormIntro
' creates that form's default instance if none exists yet, so these labels depend on the form
' being constructible.
Imports System.ComponentModel
Namespace JezikNamespace

''' <summary>
''' The class has no constructor taking a name, so the overriding getter below, not the base class's
''' stored name, decides what a display reads; the other classes in this namespace follow the same
''' shape.
''' </summary>
Public Class NazivMesta : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            ' Each read calls the lookup again with Jezik as it is at that moment, so after the
            ' language changes, anything that reads DisplayName again gets the new text.
            Return ModuleJezik.NazivMesta(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class
'formularPodrumUlazi
Public Class SpoljnaProjektnaTemperaturaZaGrejanje : Inherits DisplayNameAttribute
    ''' <summary>
    ''' Plain translated label with no unit appended, so any unit shown must already be part of the
    ''' lookup's text.
    ''' </summary>
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            Return ModuleJezik.SpoljnaProjektnaTemperaturaZaGrejanje(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class
''' <summary>
''' Same lookup-only shape as the previous class.
''' </summary>
Public Class UnutrasnjaProjektnaTemperatura : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            Return ModuleJezik.UnutrasnjaProjektnaTemperatura(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class
''' <summary>
''' Lookup-only label.
''' </summary>
Public Class SpoljnaProsecnaTemperaturaUgrejnomPeriodu : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            Return ModuleJezik.SpoljnaProsecnaTemperaturaUgrejnomPeriodu(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class
''' <summary>
''' Lookup-only label.
''' </summary>
Public Class SpoljnaProjektnaTemperaturaZaDifuziju : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            Return ModuleJezik.SpoljnaProjektnaTemperaturaZaDifuziju(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class
''' <summary>
''' Returns ModuleJezik.Br for the current language and adds nothing.
''' </summary>
Public Class Br : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            ' Qualified with ModuleJezik, so the call binds to that module's member even though
            ' the class in scope has the same name.
            Return ModuleJezik.Br(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class
Public Class BrojKomada : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            Return ModuleJezik.BrojKomada(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class
Public Class BrojNivoa : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            Return ModuleJezik.BrojNivoa(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class
''' <summary>
''' The class name and the lookup it uses differ.
''' </summary>
Public Class BrojStepenDana : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            ' Calls BrojStepenDanaGrejanja without the ModuleJezik qualifier, as VB allows for
            ' module members in scope; renaming the class does not affect which text is returned.
            Return BrojStepenDanaGrejanja(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class

Public Class BrojDanaGrejanja : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            ' Lookup-only label.
            Return ModuleJezik.BrojDanaGrejanja(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class
Public Class BrojDanaVlazenja : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            ' Lookup-only label, paired in wording with the drying-days label below.
            Return ModuleJezik.BrojDanaVlazenja(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class
Public Class BrojDanaIsusenja : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            ' Lookup-only label.
            Return ModuleJezik.BrojDanaIsusenja(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class
'FormularGrejanja
Public Class TemperaturnaRazlikaZaGrejanje : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            ' Lookup-only label.
            Return ModuleJezik.TemperaturnaRazlikaZaGrejanje(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class

'formularZidovi
Public Class OznakaSklopa1 : Inherits DisplayNameAttribute
    ''' <summary>
    ''' Lookup-only label.
    ''' </summary>
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            Return ModuleJezik.OznakaSklopa1(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class
Public Class OznakaSklopa2 : Inherits DisplayNameAttribute
    ''' <summary>
    ''' Separate lookup from OznakaSklopa1, so the two labels can be translated independently.
    ''' </summary>
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            Return ModuleJezik.OznakaSklopa2(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class
Public Class ENcase : Inherits DisplayNameAttribute
    ''' <summary>
    ''' The name ENcase is used as it stands for both the class and its lookup.
    ''' </summary>
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            Return ModuleJezik.ENcase(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class


Public Class OznakaSklopa : Inherits DisplayNameAttribute
    ''' <summary>
    ''' Lookup-only label.
    ''' </summary>
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            Return ModuleJezik.OznakaSklopa(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class
Public Class Oznaka : Inherits DisplayNameAttribute
    ''' <summary>
    ''' Lookup-only label.
    ''' </summary>
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            Return ModuleJezik.Oznaka(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class
Public Class OznakaZone : Inherits DisplayNameAttribute
    ''' <summary>
    ''' Lookup-only label.
    ''' </summary>
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            Return ModuleJezik.OznakaZone(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class
Public Class Konekcije : Inherits DisplayNameAttribute
    ''' <summary>
    ''' Lookup-only label.
    ''' </summary>
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            Return ModuleJezik.Konekcije(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class
Public Class Korekcije : Inherits DisplayNameAttribute
    ''' <summary>
    ''' Lookup-only label, distinct from Konekcije despite the similar spelling.
    ''' </summary>
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            Return ModuleJezik.Korekcije(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class
Public Class Xdimenzija : Inherits DisplayNameAttribute
    ''' <summary>
    ''' Appends a centimetre unit; if the lookup returned "X", the label would read "X [cm]". The
    ''' value behind the property is therefore expected in centimetres.
    ''' </summary>
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            Return ModuleJezik.Xdimenzija(My.Forms.FormIntro.Jezik) & " [cm]"
        End Get
    End Property
End Class
Public Class Ydimenzija : Inherits DisplayNameAttribute
    ''' <summary>
    ''' Same centimetre suffix as Xdimenzija.
    ''' </summary>
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            Return ModuleJezik.Ydimenzija(My.Forms.FormIntro.Jezik) & " [cm]"
        End Get
    End Property
End Class
Public Class Zdimenzija : Inherits DisplayNameAttribute
    ''' <summary>
    ''' Same centimetre suffix as the other two dimension labels.
    ''' </summary>
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            Return ModuleJezik.Zdimenzija(My.Forms.FormIntro.Jezik) & " [cm]"
        End Get
    End Property
End Class

Public Class Investitor : Inherits DisplayNameAttribute
    ''' <summary>
    ''' Lookup-only label.
    ''' </summary>
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            Return ModuleJezik.Investitor(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class
Public Class Objekat : Inherits DisplayNameAttribute
    ''' <summary>
    ''' Lookup-only label.
    ''' </summary>
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            Return ModuleJezik.Objekat(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class

Public Class PovrsinaSklopa : Inherits DisplayNameAttribute
    ''' <summary>
    ''' Shares its lookup with PovrsinaSklopaM2 but adds no unit.
    ''' </summary>
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            Return ModuleJezik.PovrsinaSklopa(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class
Public Class PovrsinaSklopaM2 : Inherits DisplayNameAttribute
    ''' <summary>
    ''' Same lookup as PovrsinaSklopa plus " [m²]", so changing that entry changes both labels.
    ''' </summary>
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            Return ModuleJezik.PovrsinaSklopa(My.Forms.FormIntro.Jezik) & " [m²]"
        End Get
    End Property
End Class
Public Class PovrsinaPoda : Inherits DisplayNameAttribute
    ''' <summary>
    ''' Square-metre suffix appended after the lookup.
    ''' </summary>
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            Return ModuleJezik.PovrsinaPoda(My.Forms.FormIntro.Jezik) & " [m²]"
        End Get
    End Property
End Class
Public Class Povrsina : Inherits DisplayNameAttribute
    ''' <summary>
    ''' Square-metre suffix, same pattern as PovrsinaPoda.
    ''' </summary>
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            Return ModuleJezik.Povrsina(My.Forms.FormIntro.Jezik) & " [m²]"
        End Get
    End Property
End Class
Public Class Obim : Inherits DisplayNameAttribute
    ''' <summary>
    ''' Metre suffix, not square metres, for a length value.
    ''' </summary>
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            Return ModuleJezik.Obim(My.Forms.FormIntro.Jezik) & " [m]"
        End Get
    End Property
End Class
Public Class Boja : Inherits DisplayNameAttribute
    ''' <summary>
    ''' Lookup-only label.
    ''' </summary>
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            Return ModuleJezik.Boja(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class

Public Class DebljinaZida : Inherits DisplayNameAttribute
    ''' <summary>
    ''' Appends metres, while Debljina below appends centimetres, so values labelled by these two
    ''' classes are in different units.
    ''' </summary>
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            Return ModuleJezik.DebljinaZida(My.Forms.FormIntro.Jezik) & " [m]"
        End Get
    End Property
End Class
Public Class Debljina : Inherits DisplayNameAttribute
    ''' <summary>
    ''' Centimetre suffix.
    ''' </summary>
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            Return ModuleJezik.Debljina(My.Forms.FormIntro.Jezik) & " [cm]"
        End Get
    End Property
End Class

Public Class SlojBroj : Inherits DisplayNameAttribute
    ''' <summary>
    ''' Returns the unqualified SlojBr, not a member named after the class.
    ''' </summary>
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            Return SlojBr(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class
Public Class DebljinaPodneIzolacije : Inherits DisplayNameAttribute
    ''' <summary>
    ''' Metre suffix.
    ''' </summary>
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            Return ModuleJezik.DebljinaPodneIzolacije(My.Forms.FormIntro.Jezik) & " [m]"
        End Get
    End Property
End Class
Public Class LambdaPodneIzolacije : Inherits DisplayNameAttribute
    ''' <summary>
    ''' Uses ProvodljivostPodneIzolacije unqualified, then adds the λ symbol and a W/mK unit; a
    ''' lookup result "P" would give "P λ [W/mK]".
    ''' </summary>
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            Return ProvodljivostPodneIzolacije(My.Forms.FormIntro.Jezik) & " λ [W/mK]"
        End Get
    End Property
End Class
Public Class LambdaIvicneIzolacije : Inherits DisplayNameAttribute
    ''' <summary>
    ''' Same suffix as the floor-insulation conductivity label, from a separate lookup.
    ''' </summary>
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            Return ProvodljivostIvicneIzolacije(My.Forms.FormIntro.Jezik) & " λ [W/mK]"
        End Get
    End Property
End Class
Public Class DebljinaIvicneIzolacije : Inherits DisplayNameAttribute
    ''' <summary>
    ''' Metre suffix.
    ''' </summary>
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            Return ModuleJezik.DebljinaIvicneIzolacije(My.Forms.FormIntro.Jezik) & " [m]"
        End Get
    End Property
End Class
Public Class SirinaIvicneIzolacije : Inherits DisplayNameAttribute
    ''' <summary>
    ''' Metre suffix.
    ''' </summary>
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            Return ModuleJezik.SirinaIvicneIzolacije(My.Forms.FormIntro.Jezik) & " [m]"
        End Get
    End Property
End Class
Public Class VisinaIvicneIzolacije : Inherits DisplayNameAttribute
    ''' <summary>
    ''' Metre suffix.
    ''' </summary>
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            Return ModuleJezik.VisinaIvicneIzolacije(My.Forms.FormIntro.Jezik) & " [m]"
        End Get
    End Property
End Class
Public Class VisinaNeto : Inherits DisplayNameAttribute
    ''' <summary>
    ''' Built from the shared Visina lookup plus " netto [m]"; the netto wording stays as written
    ''' whatever the language.
    ''' </summary>
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            Return Visina(My.Forms.FormIntro.Jezik) & " netto [m]"
        End Get
    End Property
End Class
Public Class VisinaNetoSingleZone : Inherits DisplayNameAttribute
    ''' <summary>
    ''' Visina lookup plus " netto [m] - Single zone"; the zone text is not translated.
    ''' </summary>
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            Return Visina(My.Forms.FormIntro.Jezik) & " netto [m] - Single zone"
        End Get
    End Property
End Class
Public Class VisinaNetoMultyZone : Inherits DisplayNameAttribute
    ''' <summary>
    ''' Same as the single-zone net height label but ends in " - Multy zone".
    ''' </summary>
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            Return Visina(My.Forms.FormIntro.Jezik) & " netto [m] - Multy zone"
        End Get
    End Property
End Class

Public Class VisinaBruto : Inherits DisplayNameAttribute
    ''' <summary>
    ''' Visina lookup with " bruto [m]", mirroring VisinaNeto.
    ''' </summary>
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            Return Visina(My.Forms.FormIntro.Jezik) & " bruto [m]"
        End Get
    End Property
End Class
Public Class VisinaBrutoSingleZone : Inherits DisplayNameAttribute
    ''' <summary>
    ''' Visina lookup plus " bruto [m] - Single zone".
    ''' </summary>
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            Return Visina(My.Forms.FormIntro.Jezik) & " bruto [m] - Single zone"
        End Get
    End Property
End Class
Public Class VisinaBrutoMultyZone : Inherits DisplayNameAttribute
    ''' <summary>
    ''' Visina lookup plus " bruto [m] - Multy zone".
    ''' </summary>
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            Return Visina(My.Forms.FormIntro.Jezik) & " bruto [m] - Multy zone"
        End Get
    End Property
End Class
Public Class CoefBrutoNetoVolumeSingleZone : Inherits DisplayNameAttribute
    ''' <summary>
    ''' Returns a fixed string with no lookup, so it ignores the language and does not touch
    ''' FormIntro.
    ''' </summary>
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            ' The text starts with a space, which appears as leading whitespace wherever the label
            ' is shown.
            Return " bruto/netto [m³] - Single zone"
        End Get
    End Property
End Class

Public Class KoeficijentPsi : Inherits DisplayNameAttribute
    ''' <summary>
    ''' Calls KoeficijenatPsi unqualified, spelled differently from the class name.
    ''' </summary>
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            Return KoeficijenatPsi(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class
Public Class DubinaPoda : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            ' Metre suffix.
            Return ModuleJezik.DubinaPoda(My.Forms.FormIntro.Jezik) & " [m]"
        End Get
    End Property
End Class
Public Class Rsi : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            ' Lookup-only label.
            Return ModuleJezik.Rsi(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class
Public Class KorisnaGrejanaPovrsinaPoda : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            ' Lookup-only label.
            Return ModuleJezik.KorisnaGrejanaPovrsinaPoda(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class

Public Class PovrsinaOmotacaAutoInput : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            ' Separate lookup from the manual-input label below, so each can be worded
            ' independently.
            Return ModuleJezik.PovrsinaOmotacaAutoInput(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class
Public Class PovrsinaOmotacaManualInput : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            ' Lookup-only counterpart to PovrsinaOmotacaAutoInput.
            Return ModuleJezik.PovrsinaOmotacaManualInput(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class
Public Class ZapreminaOmotaca : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            ' Lookup-only label.
            Return ModuleJezik.ZapreminaOmotaca(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class
Public Class ZapreminaGrejanogProstora : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            ' Shared by the two zone variants below, which append to this same text.
            Return ModuleJezik.ZapreminaGrejanogProstora(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class
Public Class Zapremina : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            ' Lookup-only label.
            Return ModuleJezik.Zapremina(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class
Public Class ZapreminaGrejanogProstoraSingleZone : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            ' Appends " Single zone" with no dash or unit, unlike the height zone labels, which
            ' use " - Single zone".
            Return ModuleJezik.ZapreminaGrejanogProstora(My.Forms.FormIntro.Jezik) & " Single zone"
        End Get
    End Property
End Class
Public Class ZapreminaGrejanogProstoraMultyZone : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            ' Appends " Multy zone" to the same lookup.
            Return ModuleJezik.ZapreminaGrejanogProstora(My.Forms.FormIntro.Jezik) & " Multy zone"
        End Get
    End Property
End Class

Public Class PripadaOmotacu : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            ' Plain form of a pair; the YesNo class reuses this lookup.
            Return ModuleJezik.PripadaOmotacu(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class

Public Class PripadaOmotacuYesNo : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            ' Same lookup as PripadaOmotacu plus the untranslated hint " [yes/no]".
            Return ModuleJezik.PripadaOmotacu(My.Forms.FormIntro.Jezik) & " [yes/no]"
        End Get
    End Property
End Class

Public Class Ventilisan : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            ' Plain form of a pair.
            Return ModuleJezik.Ventilisan(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class
Public Class VentilisanYesNo : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            ' Same lookup as Ventilisan plus " [yes/no]".
            Return ModuleJezik.Ventilisan(My.Forms.FormIntro.Jezik) & " [yes/no]"
        End Get
    End Property
End Class

Public Class MalePovrsine : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            ' Plain form of a pair.
            Return ModuleJezik.MalePovrsine(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class
Public Class MalePovrsineYesNo : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            ' Same lookup as MalePovrsine plus " [yes/no]".
            Return ModuleJezik.MalePovrsine(My.Forms.FormIntro.Jezik) & " [yes/no]"
        End Get
    End Property
End Class

Public Class PanelnoGrejanje : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            ' Plain form of a pair.
            Return ModuleJezik.PanelnoGrejanje(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class
Public Class PanelnoGrejanjeYesNo : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            ' Same lookup as PanelnoGrejanje plus " [yes/no]".
            Return ModuleJezik.PanelnoGrejanje(My.Forms.FormIntro.Jezik) & " [yes/no]"
        End Get
    End Property
End Class
Public Class IzmedjuStanova : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            ' Plain form of a pair.
            Return ModuleJezik.IzmedjuStanova(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class

Public Class IzmedjuStanovaYesNo : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            ' Same lookup as IzmedjuStanova plus " [yes/no]".
            Return ModuleJezik.IzmedjuStanova(My.Forms.FormIntro.Jezik) & " [yes/no]"
        End Get
    End Property
End Class

Public Class KoristiUc : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            ' Plain form of a pair.
            Return ModuleJezik.KoristiUc(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class

Public Class KoristiUcYesNo : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            ' Same lookup as KoristiUc plus " [yes/no]".
            Return ModuleJezik.KoristiUc(My.Forms.FormIntro.Jezik) & " [yes/no]"
        End Get
    End Property
End Class

Public Class Slika : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            ' Plain form; SlikaFileNameExtension reuses this lookup.
            Return ModuleJezik.Slika(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class
Public Class SlikaFileNameExtension : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            ' Appends a file-name-with-extension hint in English to the Slika lookup.
            Return ModuleJezik.Slika(My.Forms.FormIntro.Jezik) & " [FileName.extension]"
        End Get
    End Property
End Class
Public Class NacinProracunaU : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            ' Separate lookup from NacinProracuna despite the near-identical name.
            Return ModuleJezik.NacinProracunaU(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class
Public Class NacinProracuna : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            ' Lookup-only label.
            Return ModuleJezik.NacinProracuna(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class

Public Class Orijentacija : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            ' Plain form; the UpDown variant reuses this lookup.
            Return ModuleJezik.Orijentacija(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class
Public Class OrijentacijaUpDown : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            ' Adds "  [up/down]" with two leading spaces, so the gap before the bracket is wider
            ' than in most suffixes in this namespace.
            Return ModuleJezik.Orijentacija(My.Forms.FormIntro.Jezik) & "  [up/down]"
        End Get
    End Property
End Class
Public Class PovrsinskaMasa : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            ' Adds a kg/m² unit, also preceded by two spaces.
            Return ModuleJezik.PovrsinskaMasa(My.Forms.FormIntro.Jezik) & "  [kg/m²]"
        End Get
    End Property
End Class
Public Class FrameType : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            ' Lookup-only label.
            Return ModuleJezik.FrameType(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class
Public Class Difuzija : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            ' Lookup-only label.
            Return ModuleJezik.Difuzija(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class
Public Class LetnjaStabilnost : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            ' Lookup-only label.
            Return ModuleJezik.LetnjaStabilnost(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class

Public Class GlassFactor : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            ' Fixed English text with no lookup; the bracketed range tells the user the value lies
            ' between 0 and 1.
            Return "Glass factor 'g'  [0-1]"
        End Get
    End Property
End Class
Public Class FrameFactor : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            ' Fixed English text, language-independent, with the same 0 to 1 range hint.
            Return "Frame factor 'F.fr'  [0-1]"
        End Get
    End Property
End Class
Public Class AlfaFactor : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            ' Fixed English text with the α symbol and a 0 to 1 range; like the other fixed
            ' labels, it does not read FormIntro.
            Return "Apsorption factor 'α'  [0-1]"
        End Get
    End Property
End Class

Public Class IstokPovrsina : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            ' Lookup-only label.
            Return ModuleJezik.IstokPovrsina(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class
Public Class JugPovrsina : Inherits DisplayNameAttribute
    Public Overrides ReadOnly Property DisplayName() As String
        Get
            ' Lookup-only label, the southern counterpart of IstokPovrsina.
            Return ModuleJezik.JugPovrsina(My.Forms.FormIntro.Jezik)
        End Get
    End Property
End Class

End Namespace

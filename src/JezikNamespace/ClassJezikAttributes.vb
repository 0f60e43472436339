Namespace JezikNamespace
''' <summary>
''' Each class here is a display-name attribute whose text is built inside the DisplayName getter
''' instead of being passed to the base constructor. The base constructor gets no text, and the
''' override never returns the base value, so whatever this getter builds is the whole label.
''' </summary>
Public Class Ispod
    Inherits System.ComponentModel.DisplayNameAttribute


    ''' <summary>
    ''' There is no setter and no field, so the text an instance returns changes only if
    ''' FormIntro.Jezik or the ModuleJezik text changes.
    ''' </summary>
    Public Overrides ReadOnly Property DisplayName() As String
        Get

            ' nameValue is assigned once and then returned, and every getter below has this same
            ' two-step shape. A label that needs extra text only needs its assignment line
            ' changed.
            Dim nameValue As String
            ' FormIntro.Jezik is read on every call rather than stored, so a language change shows
            ' up in every label read afterwards without creating the attribute again. Any new
            ' language must have text in every ModuleJezik entry used in this file, because each
            ' getter asks for its entry with the current value.
            nameValue = ModuleJezik.Ispod(FormIntro.Jezik)
            ' The lookup result is returned as is, with no symbol or unit added, so the label is
            ' exactly the entry's text. If the entry gives Nothing, Nothing is what the reader of
            ' the label receives.
            Return nameValue
        End Get
    End Property
End Class

''' <summary>
''' Strana1 and Strana2 follow Ispod's plain-lookup shape. In every plain lookup in this file the
''' class name matches the name of the ModuleJezik entry it reads, so each pair can be found by one
''' search.
''' </summary>
Public Class Strana1
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            ' The index is read during the call, so reading DisplayName before and after a change
            ' to FormIntro.Jezik returns two different strings from the same attribute instance.
            nameValue = ModuleJezik.Strana1(FormIntro.Jezik)
            Return nameValue
        End Get
    End Property
End Class

''' <summary>
''' Strana2 reads its own entry, so its wording is not derived from Strana1, and each has to be
''' translated separately.
''' </summary>
Public Class Strana2
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            nameValue = ModuleJezik.Strana2(FormIntro.Jezik)
            Return nameValue
        End Get
    End Property
End Class

''' <summary>
''' Ge, AlfaSi, Gw, Aw, Ap, Up, Rse, Rse2, Rf, Rw, AlfaSp, Fu, Fs, Fce, Ffe, Fcw, Ffw and
''' AutoTransfer append nothing. Any symbol or unit in their labels has to be part of the
''' ModuleJezik text itself.
''' </summary>
Public Class Ge
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            nameValue = ModuleJezik.Ge(FormIntro.Jezik)
            Return nameValue
        End Get
    End Property
End Class

''' <summary>
''' AlfaSi here and AlfaSp further down read separate entries, so their texts can differ in any
''' language even though the class names differ by only one letter.
''' </summary>
Public Class AlfaSi
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            nameValue = ModuleJezik.AlfaSi(FormIntro.Jezik)
            Return nameValue
        End Get
    End Property
End Class

Public Class Gw
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            ' A language value for which this entry has no text is not handled here. Whatever
            ' ModuleJezik.Gw does in that case is what the label reader sees, and the same holds
            ' for every lookup in this file.
            nameValue = ModuleJezik.Gw(FormIntro.Jezik)
            Return nameValue
        End Get
    End Property
End Class

Public Class Aw
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            nameValue = ModuleJezik.Aw(FormIntro.Jezik)
            Return nameValue
        End Get
    End Property
End Class

Public Class Ap
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            nameValue = ModuleJezik.Ap(FormIntro.Jezik)
            Return nameValue
        End Get
    End Property
End Class

''' <summary>
''' Renaming the class leaves the displayed text unchanged, because only the ModuleJezik entry
''' controls it. Renaming that entry means updating this call too.
''' </summary>
Public Class Up
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            nameValue = ModuleJezik.Up(FormIntro.Jezik)
            Return nameValue
        End Get
    End Property
End Class

''' <summary>
''' Rse and Rse2 each read their own entry and nothing links the two texts, so editing one leaves
''' the other as it was.
''' </summary>
Public Class Rse
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            nameValue = ModuleJezik.Rse(FormIntro.Jezik)
            Return nameValue
        End Get
    End Property
End Class

Public Class Rse2
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            nameValue = ModuleJezik.Rse2(FormIntro.Jezik)
            Return nameValue
        End Get
    End Property
End Class

Public Class Rf
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            nameValue = ModuleJezik.Rf(FormIntro.Jezik)
            Return nameValue
        End Get
    End Property
End Class


Public Class R
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            ' R and Rc are the only labels here that ignore FormIntro.Jezik; their text is fixed
            ' and is the same in every language.
            nameValue = "R  [m²K/W]"
            ' The literal contains the non-ASCII character ² and two spaces after R, and both are
            ' shown exactly as written. The source file's encoding has to keep ² intact.
            Return nameValue
        End Get
    End Property
End Class

Public Class Rc
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            ' Rc uses the same layout as R: symbol, then two spaces, then the bracketed unit. The
            ' two fixed labels therefore read alike.
            nameValue = "Rc  [m²K/W]"
            Return nameValue
        End Get
    End Property
End Class

''' <summary>
''' Rw, unlike its neighbours R and Rc, is localized and reads FormIntro.Jezik like the rest of the
''' file.
''' </summary>
Public Class Rw
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            nameValue = ModuleJezik.Rw(FormIntro.Jezik)
            Return nameValue
        End Get
    End Property
End Class

Public Class AlfaSp
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            nameValue = ModuleJezik.AlfaSp(FormIntro.Jezik)
            Return nameValue
        End Get
    End Property
End Class

Public Class Fu
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            nameValue = ModuleJezik.Fu(FormIntro.Jezik)
            Return nameValue
        End Get
    End Property
End Class

Public Class Fs
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            nameValue = ModuleJezik.Fs(FormIntro.Jezik)
            Return nameValue
        End Get
    End Property
End Class
''' <summary>
''' Fce, Ffe, Fcw and Ffw each read their own entry in full. None of them is built from a shared
''' text plus a suffix, as the Qt, Ht and Qw groups below are.
''' </summary>
Public Class Fce
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            nameValue = ModuleJezik.Fce(FormIntro.Jezik)
            Return nameValue
        End Get
    End Property
End Class

Public Class Ffe
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            nameValue = ModuleJezik.Ffe(FormIntro.Jezik)
            Return nameValue
        End Get
    End Property
End Class

Public Class Fcw
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            nameValue = ModuleJezik.Fcw(FormIntro.Jezik)
            Return nameValue
        End Get
    End Property
End Class

Public Class Ffw
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            nameValue = ModuleJezik.Ffw(FormIntro.Jezik)
            Return nameValue
        End Get
    End Property
End Class

''' <summary>
''' From Qt onward most labels are the localized text followed by a suffix literal that starts with
''' the separating space. An entry text that ends in a space would therefore show a double space
''' before the symbol.
''' </summary>
Public Class Qt
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            ' Qt and QtPrim share one localized text and differ only in the appended symbol and
            ' unit. Editing this ModuleJezik entry changes both labels.
            nameValue = ModuleJezik.PotrebnaEnergijaZaNadoknadjivanjeTransmisionihGubitaka(FormIntro.Jezik) & " Qt [kWh]"
            ' If the entry gives Nothing, the & operator treats it as an empty string. The label
            ' then becomes only the suffix, here " Qt [kWh]" with its leading space.
            Return nameValue
        End Get
    End Property
End Class

Public Class QtPrim
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            ' The specific variant reuses the same text as Qt and adds "spec." and a per-area
            ' unit. Only the suffix shows that the value is per square metre.
            nameValue = ModuleJezik.PotrebnaEnergijaZaNadoknadjivanjeTransmisionihGubitaka(FormIntro.Jezik) & " spec.  Qt' [kWh/m²]"
            ' The two spaces after "spec." are part of the literal, so they stay the same in every
            ' language; only the entry text before them varies.
            Return nameValue
        End Get
    End Property
End Class

''' <summary>
''' HtFlat, HtB and Ht each read a different entry. Unlike Qt and QtPrim, their localized parts can
''' be changed one at a time without touching the others.
''' </summary>
Public Class HtFlat
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            ' The heat-loss coefficient labels HtFlat, HtB and Ht all end in W/K. The specific
            ' value in HtPrim ends in W/m²K.
            nameValue = ModuleJezik.KoeficijenatTransmisionogGubitkaPovrsinski(FormIntro.Jezik) & " Ht.f [W/K]"
            Return nameValue
        End Get
    End Property
End Class

Public Class HtB
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            nameValue = ModuleJezik.KoeficijenatTransmisionogGubitkaTermickihMostova(FormIntro.Jezik) & " Htb [W/K]"
            Return nameValue
        End Get
    End Property
End Class

Public Class Ht
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            ' The two spaces after Ht in this suffix are part of the shown text, while HtFlat and
            ' HtB put one space before their bracket.
            nameValue = ModuleJezik.KoeficijenatTransmisionogGubitkaUkupni(FormIntro.Jezik) & " Ht  [W/K]"
            Return nameValue
        End Get
    End Property
End Class

''' <summary>
''' HtPrim shows its formula Ht' = Ht/A inside the suffix. The division is only text, and nothing in
''' this class computes it.
''' </summary>
Public Class HtPrim
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            ' The suffix shows the ratio the value stands for. Example: Ht = 300 W/K over A = 200
            ' m² gives Ht' = 1.5 W/m²K.
            nameValue = ModuleJezik.SpecificniTransmisioniGubitak(FormIntro.Jezik) & " Ht'= Ht/A  [W/m²K]"
            Return nameValue
        End Get
    End Property
End Class

''' <summary>
''' HtPrimMax reads an entry separate from HtPrim's, so the limit label and the value label are
''' translated independently.
''' </summary>
Public Class HtPrimMax
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            ' The unit here matches HtPrim, so the two labels can be compared directly.
            nameValue = ModuleJezik.NajvecaDozvoljenaVrednostSpecificnihTransmisionihGubitaka(FormIntro.Jezik) & " Ht'max   [W/m²K]"
            Return nameValue
        End Get
    End Property
End Class

''' <summary>
''' TemperaturaVodeUrezervoaru, TemperaturaVodeIzVodovoda and GodisnjaPotrosnjaVode read entries
''' with the same names as their classes, and each adds a symbol and unit.
''' </summary>
Public Class TemperaturaVodeUrezervoaru
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            ' The θ in the suffix is a non-ASCII character, like the ² and ³ used elsewhere here.
            ' The source encoding has to keep all of them for the labels to show as written.
            nameValue = ModuleJezik.TemperaturaVodeUrezervoaru(FormIntro.Jezik) & " θw [Cº]"
            Return nameValue
        End Get
    End Property
End Class

Public Class TemperaturaVodeIzVodovoda
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            nameValue = ModuleJezik.TemperaturaVodeIzVodovoda(FormIntro.Jezik) & " θo [Cº]"
            Return nameValue
        End Get
    End Property
End Class

Public Class GodisnjaPotrosnjaVode
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            ' The unit m³/a counts per year, like kWh/a in Qw and QwTbl below, while the Qh and E
            ' labels use plain kWh.
            nameValue = ModuleJezik.GodisnjaPotrosnjaVode(FormIntro.Jezik) & " Vw  [m³/a]"
            Return nameValue
        End Get
    End Property
End Class

Public Class Qw
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            ' Qw and QwTbl share this localized text, and QwPrim and QwTblPrim share theirs. The
            ' ".tbl" in the suffix is the only visible difference between each pair.
            nameValue = ModuleJezik.IzracunataGodisnjaPotrebnaToplotaZaPripremuSTV(FormIntro.Jezik) & " Qw [kWh/a]"
            Return nameValue
        End Get
    End Property
End Class

Public Class QwPrim
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            ' QwPrim reads a separate per-area entry instead of adding "spec." to the Qw text, as
            ' QtPrim does with Qt. Its wording is therefore translated on its own.
            nameValue = ModuleJezik.ToplotaPotrebnaZaPripremuSTVpoJediniciPovrsine(FormIntro.Jezik) & " Qw' [kWh/m²]"
            Return nameValue
        End Get
    End Property
End Class

Public Class QwTbl
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            nameValue = ModuleJezik.IzracunataGodisnjaPotrebnaToplotaZaPripremuSTV(FormIntro.Jezik) & " Qw.tbl [kWh/a]"
            Return nameValue
        End Get
    End Property
End Class

Public Class QwTblPrim
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            nameValue = ModuleJezik.ToplotaPotrebnaZaPripremuSTVpoJediniciPovrsine(FormIntro.Jezik) & " Qw.tbl' [kWh/m²]"
            Return nameValue
        End Get
    End Property
End Class

Public Class AutoTransfer
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            ' AutoTransfer is a plain lookup like Ispod, so its label carries no symbol or unit
            ' unless the entry text contains one.
            nameValue = ModuleJezik.AutoTransfer(FormIntro.Jezik)
            Return nameValue
        End Get
    End Property
End Class


Public Class QhNd
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            ' QhNeeded uses the same localized text. Editing EnergijaPotrebnaZaGrejanje renames
            ' both labels.
            nameValue = ModuleJezik.EnergijaPotrebnaZaGrejanje(FormIntro.Jezik) & " Qh.nd  [kWh]"
            Return nameValue
        End Get
    End Property
End Class

Public Class EtaH
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            ' EtaH and EtaW share EfikasnostSistema. Only the symbol η.h or η.w tells the two
            ' labels apart.
            nameValue = ModuleJezik.EfikasnostSistema(FormIntro.Jezik) & " η.h  [-]"
            ' The [-] marks a dimensionless value; the QhSys example below uses η.h = 0.8.
            Return nameValue
        End Get
    End Property
End Class

''' <summary>
''' QhSys, QhFin and QhPrimarna spell out a chain in which each formula uses a symbol shown by an
''' earlier label. All of them are plain literals, so renaming a symbol here means editing every
''' later suffix that mentions it.
''' </summary>
Public Class QhSys
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            ' The formula is shown only as text and is not computed here. Example: Qh.nd = 10000
            ' kWh and η.h = 0.8 give Qh.sys = 10000 * (1 - 0.8) = 2000 kWh.
            nameValue = ModuleJezik.GubiciSistemaZaGrejanje(FormIntro.Jezik) & " Qh.sys = Qh.nd * (1-η.h)  [kWh]"
            ' At the limit η.h = 1, the shown formula gives Qh.sys = 10000 * 0 = 0, and Qh.fin
            ' then equals Qh.nd.
            Return nameValue
        End Get
    End Property
End Class

Public Class QhFin
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            ' Continuing the example: Qh.fin = 10000 + 2000 = 12000 kWh.
            nameValue = ModuleJezik.FinalnaEnergijaZaGrejanje(FormIntro.Jezik) & " Qh.fin = Qh.nd + Qh.sys   [kWh]"
            Return nameValue
        End Get
    End Property
End Class

Public Class FcH
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            ' FactorConversionWater shares FaktorKonverzije. Only Fc.h or Fc.w separates the
            ' labels.
            nameValue = ModuleJezik.FaktorKonverzije(FormIntro.Jezik) & " Fc.h [-]"
            Return nameValue
        End Get
    End Property
End Class

Public Class QhPrimarna
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            ' Continuing: with Fc.h = 1.1, Qh.prim = 12000 * 1.1 = 13200 kWh.
            nameValue = ModuleJezik.PrimarnaEnergijaZaGrejanje(FormIntro.Jezik) & " Qh.prim = Qh.fin * Fc.h  [kWh]"
            Return nameValue
        End Get
    End Property
End Class

Public Class Fco2h
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            ' Fco2h and Fco2w use the same ModuleJezik entry and the same suffix, so their labels
            ' are identical text in every language. Only the property they are attached to tells
            ' them apart.
            nameValue = ModuleJezik.JedinicnaEmisijaCO2(FormIntro.Jezik) & "  [kg/kWh]"
            Return nameValue
        End Get
    End Property
End Class

Public Class CO2h
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            ' CO2h and CO2w also produce identical text. EnergyCO2 uses the same entry with the
            ' same suffix, so editing EmisijaCO2 changes all three labels.
            nameValue = ModuleJezik.EmisijaCO2(FormIntro.Jezik) & "  [kg]"
            Return nameValue
        End Get
    End Property
End Class

''' <summary>
''' QwNd, QwSys, QwFin and QwPrimarna mirror the heating chain from QhNd to QhPrimarna. Each reads
''' its own STV entry rather than the heating text.
''' </summary>
Public Class QwNd
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            ' The symbol Qw.nd here is the term that QwFin's formula adds to Qw.sys, so both
            ' literals have to keep the same spelling for the formula to match.
            nameValue = ModuleJezik.EnergijaPotrebnaZaPripremuSTV(FormIntro.Jezik) & " Qw.nd  [kWh]"
            Return nameValue
        End Get
    End Property
End Class

Public Class EtaW
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            nameValue = ModuleJezik.EfikasnostSistema(FormIntro.Jezik) & " η.w  [-]"
            Return nameValue
        End Get
    End Property
End Class

Public Class QwSys
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            ' Unlike QhSys, this suffix shows only the symbol Qw.sys and no formula with η.w, so
            ' the label itself does not state how Qw.sys is obtained.
            nameValue = ModuleJezik.GubiciSistemaZaPripremuSTV(FormIntro.Jezik) & " Qw.sys  [kWh]"
            Return nameValue
        End Get
    End Property
End Class

Public Class QwFin
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            ' Example: Qw.nd = 2000 kWh and Qw.sys = 500 kWh give Qw.fin = 2500 kWh.
            nameValue = ModuleJezik.FinalnaEnergijaZaSTV(FormIntro.Jezik) & " Qw.fin = Qw.nd + Qw.sys  [kWh]"
            Return nameValue
        End Get
    End Property
End Class

Public Class FactorConversionWater
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            nameValue = ModuleJezik.FaktorKonverzije(FormIntro.Jezik) & " Fc.w [-]"
            Return nameValue
        End Get
    End Property
End Class

Public Class QwPrimarna
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            ' Continuing: with Fc.w = 2.5, Qw.prim = 2500 * 2.5 = 6250 kWh.
            nameValue = ModuleJezik.PrimarnaEnergijaZaSTV(FormIntro.Jezik) & " Qw.prim = Qw.fin * Fc.w  [kWh]"
            Return nameValue
        End Get
    End Property
End Class

Public Class Fco2w
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            nameValue = ModuleJezik.JedinicnaEmisijaCO2(FormIntro.Jezik) & "  [kg/kWh]"
            Return nameValue
        End Get
    End Property
End Class

Public Class CO2w
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            nameValue = ModuleJezik.EmisijaCO2(FormIntro.Jezik) & "  [kg]"
            Return nameValue
        End Get
    End Property
End Class

''' <summary>
''' EnergyNd, EnergySys and EnergyPrimar read generic entries without a heating or water qualifier,
''' so their texts are independent of the Qh and Qw labels.
''' </summary>
Public Class EnergyNd
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            nameValue = ModuleJezik.PotrebnaEnergija(FormIntro.Jezik) & " E.nd  [kWh]"
            Return nameValue
        End Get
    End Property
End Class

Public Class EnergySys
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            nameValue = ModuleJezik.GubiciSistema(FormIntro.Jezik) & " E.sys  [kWh]"
            Return nameValue
        End Get
    End Property
End Class

Public Class EnergyFin
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            ' EnergyFin reuses the heating text FinalnaEnergijaZaGrejanje that QhFin also uses. A
            ' change to that entry shows up in both labels.
            nameValue = ModuleJezik.FinalnaEnergijaZaGrejanje(FormIntro.Jezik) & " E.fin  [kWh]"
            Return nameValue
        End Get
    End Property
End Class

Public Class EnergyPrimar
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            nameValue = ModuleJezik.PrimarnaEnergija(FormIntro.Jezik) & " E.primar  [kWh]"
            Return nameValue
        End Get
    End Property
End Class

Public Class EnergyCO2
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            nameValue = ModuleJezik.EmisijaCO2(FormIntro.Jezik) & "  [kg]"
            Return nameValue
        End Get
    End Property
End Class

''' <summary>
''' From BrojIzmenaVazduha through QhE, each suffix puts "=" between the symbol and the bracketed
''' unit, as in "n = [-]". The sign and its spaces are part of the shown text.
''' </summary>
Public Class BrojIzmenaVazduha
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            nameValue = ModuleJezik.BrojIzmenaVazduha(FormIntro.Jezik) & " n = [-]"
            Return nameValue
        End Get
    End Property
End Class

Public Class Hv
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            ' Hv uses the same W/K unit as HtFlat, HtB and Ht, so the ventilation and transmission
            ' coefficients are labelled in one unit.
            nameValue = ModuleJezik.KoeficijenatVentilacionogGubitka(FormIntro.Jezik) & " Hv = [W/K]"
            Return nameValue
        End Get
    End Property
End Class

Public Class Qv
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            ' Qv and QhV share VentilacioniGubici and differ only in the symbol Qv or Qh.v.
            nameValue = ModuleJezik.VentilacioniGubici(FormIntro.Jezik) & "  Qv = [kWh]"
            Return nameValue
        End Get
    End Property
End Class

''' <summary>
''' QhT reads TransmisioniGubici, an entry separate from the Ht coefficient texts, so the Qh.t
''' energy label and the Ht labels are translated apart.
''' </summary>
Public Class QhT
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            nameValue = ModuleJezik.TransmisioniGubici(FormIntro.Jezik) & "  Qh.t = [kWh]"
            Return nameValue
        End Get
    End Property
End Class

Public Class QhV
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            ' Qh.v here and Qh.t in QhT are the two terms QhL's formula adds. Keeping their
            ' spellings matched keeps that formula consistent with these labels.
            nameValue = ModuleJezik.VentilacioniGubici(FormIntro.Jezik) & "  Qh.v = [kWh]"
            Return nameValue
        End Get
    End Property
End Class

Public Class QhL
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            ' Example: Qh.t = 8000 kWh and Qh.v = 4000 kWh give Qh.l = 12000 kWh.
            nameValue = ModuleJezik.GubiciToplote(FormIntro.Jezik) & " Qh.l= Qh.t + Qh.v = [kWh]"
            Return nameValue
        End Get
    End Property
End Class

''' <summary>
''' QhSol, QhP and QhE are the three terms that QhGn's formula adds. That formula is a literal, so a
''' new gain term would need QhGn's suffix extended by hand.
''' </summary>
Public Class QhSol
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            nameValue = ModuleJezik.SolarniDobici(FormIntro.Jezik) & " Qh.sol = [kWh]"
            Return nameValue
        End Get
    End Property
End Class

Public Class QhP
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            nameValue = ModuleJezik.DobiciOdLjudi(FormIntro.Jezik) & " Qh.p = [kWh]"
            Return nameValue
        End Get
    End Property
End Class

Public Class QhE
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            nameValue = ModuleJezik.DobiciOdElektricnihUredjaja(FormIntro.Jezik) & " Qh.e = [kWh]"
            Return nameValue
        End Get
    End Property
End Class

Public Class QhGn
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            ' Example: Qh.sol = 1500, Qh.p = 800 and Qh.e = 700 kWh give Qh.gn = 3000 kWh.
            nameValue = ModuleJezik.ToplotniDobici(FormIntro.Jezik) & " Qh.gn = Qh.sol + Qh.p + Qh.e [kWh]"
            Return nameValue
        End Get
    End Property
End Class

Public Class QhNeeded
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            ' Continuing the QhL and QhGn examples: Qh.nd = 12000 - 3000 = 9000 kWh. The formula
            ' is text only, so nothing here reacts when gains exceed losses and the difference
            ' would be negative.
            nameValue = ModuleJezik.EnergijaPotrebnaZaGrejanje(FormIntro.Jezik) & " Qh.nd = Qh.l - Qh.gn [kWh]"
            Return nameValue
        End Get
    End Property
End Class

Public Class PomocnaEnergija
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            ' The auxiliary-energy labels from here down reverse the usual order: symbol and unit
            ' first, then "; ", then the localized text. Keep that layout when adding a similar
            ' label so the list reads the same way.
            nameValue = "W   [kWh] ; " & ModuleJezik.PomocnaEnergija(FormIntro.Jezik)
            Return nameValue
        End Get
    End Property
End Class

Public Class StepenKorisnosti
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            ' This label has no symbol before the unit, only leading spaces. Those spaces are part
            ' of the displayed text.
            nameValue = "   [-] ; " & ModuleJezik.StepenKorisnosti(FormIntro.Jezik)
            Return nameValue
        End Get
    End Property
End Class

Public Class PomocnaEnergijaZaGrejanje
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            ' Every Wh.* symbol below belongs to heating auxiliary energy. The Wc.* labels further
            ' down use the cooling text instead.
            nameValue = "Wh.nd [kWh]; " & ModuleJezik.PomocnaEnergijaZaGrejanje(FormIntro.Jezik)
            Return nameValue
        End Get
    End Property
End Class

''' <summary>
''' Each Wh.* symbol is written out in its literal rather than taken from ModuleJezik. The symbols
''' therefore stay the same in every language, and only the text after "; " changes.
''' </summary>
Public Class PomocnaEnergijaZaGrejanjeZaKotlove
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            ' The two spaces after Wh.b, like those after Wh.p, are part of the literal, while the
            ' other Wh.* symbols are followed by one space.
            nameValue = "Wh.b  [kWh]; " & ModuleJezik.PomocnaEnergijaZaGrejanjeZaKotlove(FormIntro.Jezik)
            Return nameValue
        End Get
    End Property
End Class

Public Class PomocnaEnergijaZaGrejanjeZaSolarniSistem
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            nameValue = "Wh.sol [kWh]; " & ModuleJezik.PomocnaEnergijaZaGrejanjeZaSolarniSistem(FormIntro.Jezik)
            Return nameValue
        End Get
    End Property
End Class

Public Class PomocnaEnergijaZaGrejanjeZaMotoreToplotnePumpe
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            ' Wh.hp and the other Wh.* prefixes end in "; " with the space inside the literal, so
            ' the localized text needs no leading space of its own.
            nameValue = "Wh.hp [kWh]; " & ModuleJezik.PomocnaEnergijaZaGrejanjeZaMotoreToplotnePumpe(FormIntro.Jezik)
            Return nameValue
        End Get
    End Property
End Class

Public Class PomocnaEnergijaZaGrejanjeZaPreuzimanjeDaljinskogGrejanja
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            nameValue = "Wh.dh [kWh]; " & ModuleJezik.PomocnaEnergijaZaGrejanjeZaPreuzimanjeDaljinskogGrejanja(FormIntro.Jezik)
            Return nameValue
        End Get
    End Property
End Class

Public Class PomocnaEnergijaZaGrejanjeZaPumpe
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            nameValue = "Wh.p  [kWh]; " & ModuleJezik.PomocnaEnergijaZaGrejanjeZaPumpe(FormIntro.Jezik)
            Return nameValue
        End Get
    End Property
End Class

Public Class PomocnaEnergijaZaGrejanjeZaVentilatore
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            nameValue = "Wh.ve [kWh]; " & ModuleJezik.PomocnaEnergijaZaGrejanjeZaVentilatore(FormIntro.Jezik)
            Return nameValue
        End Get
    End Property
End Class

Public Class PomocnaEnergijaZaGrejanjeZaVlazenje
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            nameValue = "Wh.hum [kWh]; " & ModuleJezik.PomocnaEnergijaZaGrejanjeZaVlazenje(FormIntro.Jezik)
            Return nameValue
        End Get
    End Property
End Class

Public Class PomocnaEnergijaZaHladjenje
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            ' The cooling labels keep the same symbol-first layout as the heating auxiliary labels
            ' above.
            nameValue = "Wc.nd [kWh]; " & ModuleJezik.PomocnaEnergijaZaHladjenje(FormIntro.Jezik)
            Return nameValue
        End Get
    End Property
End Class

''' <summary>
''' This is the only cooling sub-item here. Another cooling label would follow the same
''' "Wc.&lt;code&gt; [kWh]; " prefix before its localized text.
''' </summary>
Public Class PomocnaEnergijaZaHladjenjeZaMotore
    Inherits System.ComponentModel.DisplayNameAttribute


    Public Overrides ReadOnly Property DisplayName() As String
        Get

            Dim nameValue As String
            nameValue = "Wc.ch [kWh]; " & ModuleJezik.PomocnaEnergijaZaHladjenjeZaMotore(FormIntro.Jezik)
            ' As in every getter here, nothing is cached. Each read makes one ModuleJezik call
            ' with the current FormIntro.Jezik value, so frequent reads repeat the lookup every
            ' time.
            Return nameValue
        End Get
    End Property
End Class

End Namespace

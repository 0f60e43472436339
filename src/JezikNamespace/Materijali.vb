' Each class is a DisplayNameAttribute subclass whose DisplayName getter builds a caption from a
' fixed symbol-and-unit literal and a text looked up in ModuleJezik with FormIntro.Jezik. The
' lookup runs inside the getter rather than in a constructor, so the caption follows whatever
' FormIntro.Jezik holds when it is read. No class keeps its own state. The only shared input is
' FormIntro.Jezik, and every ModuleJezik lookup here must accept its current value. Three classes
' return fixed text with no lookup.
Option Explicit On

Namespace JezikNamespace
    ''' <summary>
    ''' The seven classes starting here share one layout: a symbol, two spaces, a bracketed unit and
    ''' a semicolon, then the looked-up text. For example, this getter yields "Wc.p  [kWh]; "
    ''' followed by whatever ModuleJezik.PomocnaEnergijaZaHladjenjeZaPumpe gives for the current
    ''' FormIntro.Jezik.
    ''' </summary>
    Public Class PomocnaEnergijaZaHladjenjeZaPumpe
        Inherits System.ComponentModel.DisplayNameAttribute
        ''' <summary>
        ''' The getter is overridden rather than a string being passed to the base constructor.
        ''' Because it never calls the base, any name stored by the base class goes unused and the
        ''' text is rebuilt on every read.
        ''' </summary>
        Public Overrides ReadOnly Property DisplayName() As String
            Get
                Return "Wc.p  [kWh]; " & ModuleJezik.PomocnaEnergijaZaHladjenjeZaPumpe(FormIntro.Jezik)
            End Get
        End Property
    End Class
    Public Class PomocnaEnergijaZaHladjenjeZaVentilatore
        Inherits System.ComponentModel.DisplayNameAttribute
        Public Overrides ReadOnly Property DisplayName() As String
            Get
                Return "Wc.ve  [kWh]; " & ModuleJezik.PomocnaEnergijaZaHladjenjeZaVentilatore(FormIntro.Jezik)
            End Get
        End Property
    End Class
    Public Class PomocnaEnergijaZaVentilaciju
        Inherits System.ComponentModel.DisplayNameAttribute
        Public Overrides ReadOnly Property DisplayName() As String
            Get
                Return "Wv.nd  [kWh]; " & ModuleJezik.PomocnaEnergijaZaVentilaciju(FormIntro.Jezik)
            End Get
        End Property
    End Class
    Public Class PomocnaEnergijaZaSTV
        Inherits System.ComponentModel.DisplayNameAttribute
        Public Overrides ReadOnly Property DisplayName() As String
            Get
                Return "Ww.nd  [kWh]; " & ModuleJezik.PomocnaEnergijaZaSTV(FormIntro.Jezik)
            End Get
        End Property
    End Class
    Public Class PomocnaEnergijaZaSTVzaGenerator
        Inherits System.ComponentModel.DisplayNameAttribute
        Public Overrides ReadOnly Property DisplayName() As String
            Get
                Return "Ww.gen  [kWh]; " & ModuleJezik.PomocnaEnergijaZaSTVzaGenerator(FormIntro.Jezik)
            End Get
        End Property
    End Class
    Public Class PomocnaEnergijaZaSTVzaCirkulator
        Inherits System.ComponentModel.DisplayNameAttribute
        Public Overrides ReadOnly Property DisplayName() As String
            Get
                Return "Ww.cir  [kWh]; " & ModuleJezik.PomocnaEnergijaZaSTVzaCirkulator(FormIntro.Jezik)
            End Get
        End Property
    End Class
    Public Class PomocnaEnergijaFinalna
        Inherits System.ComponentModel.DisplayNameAttribute
        Public Overrides ReadOnly Property DisplayName() As String
            Get
                Return "W.fin  [kWh]; " & ModuleJezik.PomocnaEnergijaFinalna(FormIntro.Jezik)
            End Get
        End Property
    End Class
    ''' <summary>
    ''' From here the separator after the unit becomes a space, colon and space, so these captions
    ''' read as "symbol [unit] : text" instead of using the semicolon of the group above.
    ''' </summary>
    Public Class Ro
        Inherits System.ComponentModel.DisplayNameAttribute
        Public Overrides ReadOnly Property DisplayName() As String
            Get
                Return "ρ [kg/m³]  : " & ModuleJezik.SpecificnaGustina(FormIntro.Jezik)
            End Get
        End Property
    End Class
    Public Class Ce
        Inherits System.ComponentModel.DisplayNameAttribute
        Public Overrides ReadOnly Property DisplayName() As String
            Get
                Return "c  [J/kgK] : " & ModuleJezik.ToplotniKapacitet(FormIntro.Jezik)
            End Get
        End Property
    End Class
    Public Class Mi
        Inherits System.ComponentModel.DisplayNameAttribute
        Public Overrides ReadOnly Property DisplayName() As String
            Get
                Return "μ  [-] : " & ModuleJezik.OtporDifuzijiVodenePare(FormIntro.Jezik)
            End Get
        End Property
    End Class
    Public Class Lambda
        Inherits System.ComponentModel.DisplayNameAttribute
        Public Overrides ReadOnly Property DisplayName() As String
            Get
                Return "λ  [W/mK] : " & ModuleJezik.ToplotnaProvodljivost(FormIntro.Jezik)
            End Get
        End Property
    End Class
    Public Class LambdaC
        Inherits System.ComponentModel.DisplayNameAttribute
        Public Overrides ReadOnly Property DisplayName() As String
            Get
                ' Two lookups are joined with a bare comma and no space, giving "λc  [W/mK] : "
                ' plus the first text, a comma, and the second text directly after it.
                Return "λc  [W/mK] : " & ModuleJezik.ToplotnaProvodljivost(FormIntro.Jezik) & "," & ModuleJezik.Korigovani(FormIntro.Jezik)
            End Get
        End Property
    End Class
    Public Class HeterogenSloj
        Inherits System.ComponentModel.DisplayNameAttribute
        Public Overrides ReadOnly Property DisplayName() As String
            Get
                ' There is no literal prefix, so the caption is exactly the looked-up text and
                ' carries no unit.
                Return ModuleJezik.HeterogenSloj(FormIntro.Jezik)
            End Get
        End Property
    End Class
    Public Class Xr
        Inherits System.ComponentModel.DisplayNameAttribute
        Public Overrides ReadOnly Property DisplayName() As String
            Get
                ' No lookup is made, so this caption stays the same whatever FormIntro.Jezik
                ' holds. It ends in the separator with nothing after it.
                Return "X'r  [%] : "

            End Get
        End Property
    End Class
    Public Class Xm
        Inherits System.ComponentModel.DisplayNameAttribute
        Public Overrides ReadOnly Property DisplayName() As String
            Get
                ' This has the same fixed form as Xr, and only the letter after X' differs.
                Return "X'm  [%] : "
            End Get
        End Property
    End Class
    Public Class Opis
        Inherits System.ComponentModel.DisplayNameAttribute
        Public Overrides ReadOnly Property DisplayName() As String
            Get
                Return ModuleJezik.Opis(FormIntro.Jezik)
            End Get
        End Property
    End Class
    Public Class KoeficijenatProlazaToplote
        Inherits System.ComponentModel.DisplayNameAttribute
        Public Overrides ReadOnly Property DisplayName() As String
            Get
                ' The order is reversed compared with the classes above: the looked-up text comes
                ' first, and the symbol with its unit is appended after a single space.
                Return ModuleJezik.KoeficijenatProlazaToplote(FormIntro.Jezik) & " Uw [W/m²K]"
            End Get
        End Property
    End Class
    Public Class KoefPropustljivostiSuncevogZracenja
        Inherits System.ComponentModel.DisplayNameAttribute
        Public Overrides ReadOnly Property DisplayName() As String
            Get
                Return ModuleJezik.KoefPropustljivostiSuncevogZracenja(FormIntro.Jezik) & " g [-]"
            End Get
        End Property
    End Class
    Public Class TemperaturskiKorekcioniFaktor
        Inherits System.ComponentModel.DisplayNameAttribute
        Public Overrides ReadOnly Property DisplayName() As String
            Get
                Return ModuleJezik.TemperaturskiKorekcioniFaktor(FormIntro.Jezik) & " Fx [-]"
            End Get
        End Property
    End Class
    ''' <summary>
    ''' This class and the next append the same " φ [%]" suffix, so their captions differ only in
    ''' the looked-up text.
    ''' </summary>
    Public Class RelativnaVlaznostUnutrasnjegVazduhaZimi
        Inherits System.ComponentModel.DisplayNameAttribute
        Public Overrides ReadOnly Property DisplayName() As String
            Get
                Return ModuleJezik.RelativnaVlaznostUnutrasnjegVazduhaZimi(FormIntro.Jezik) & " φ [%]"
            End Get
        End Property
    End Class
    Public Class RelativnaVlaznostSpoljasnjegVazduhaZimi
        Inherits System.ComponentModel.DisplayNameAttribute
        Public Overrides ReadOnly Property DisplayName() As String
            Get
                Return ModuleJezik.RelativnaVlaznostSpoljasnjegVazduhaZimi(FormIntro.Jezik) & " φ [%]"
            End Get
        End Property
    End Class
    Public Class ForceManualInput
        Inherits System.ComponentModel.DisplayNameAttribute
        Public Overrides ReadOnly Property DisplayName() As String
            Get
                ' This is a fixed English string with no lookup, so this caption does not change
                ' with FormIntro.Jezik.
                Return "Force manual input"
            End Get
        End Property
    End Class

End Namespace

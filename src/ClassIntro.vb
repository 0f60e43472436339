' Lets a PropertyGrid choose an IntroJezik member and passes the choice to FormIntro, its language
' routines and the shared store.
Imports System.ComponentModel

Public Class ClassIntro
    Public JezikID As Integer

    <DisplayName("Language"), Category("01. General")> Property PropJezik() As IntroJezik
        Get
            PropJezik = FormIntro.Jezik
        End Get
        Set(ByVal Value As IntroJezik)
            FormIntro.Jezik = Value
            FormIntro.PropertyGrid1.Refresh()
            FormIntro.SubJezik(FormIntro.Jezik)
            FormIntro.SubJezikOtvorenihFormi()
            ' The chosen member's number (1 to 8 for the listed members) is saved in slot (1, 12).
            ' This happens after the refresh and both language routines have run.
            MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(1, 12) = FormIntro.Jezik
            FormIntro.LabelJezikSelected.Text = FormIntro.Jezik
        End Set
    End Property

    Enum IntroJezik
        srski = CInt(1I)
        српски = CInt(2I)
        english = CInt(3I)
        makedonski = CInt(4I)
        македонски = CInt(5I)
        makedonia_english = CInt(6I)
        Shqip = CInt(7I)
        Romanian = CInt(8I)
    End Enum


End Class

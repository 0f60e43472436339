' Fills a map-search form from shared application data and then shows the address on Google Maps
' or Bing Maps in the embedded WebBrowser1. On load, the state, city and street boxes are filled
' in. Each button handler reads those boxes and builds a URL from them.
Imports System.Text

Public Class FormGmap

    Private Sub FormGmap_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.MdiParent = MDIParent1
        ' The stored code 0 to 4 picks a country name. Any other value leaves TextBoxState empty.
        Dim StateItem As Integer = MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(1, 2)
        Dim StateMaps As String = ""
        Select Case StateItem
            Case 0
                StateMaps = "Serbia"
            Case 1
                StateMaps = "Montenegro"
            Case 2
                StateMaps = "Bulgaria"
            Case 3
                StateMaps = "Macedonia"
            Case 4
                StateMaps = "Albania"
        End Select
        '==============================================
        TextBoxState.Text = StateMaps
        ' The location row is the combo box's SelectedIndex plus one, so index 0 reads row 1,
        ' column 3.
        TextBoxCity.Text = LokacijeMatrix(FormL1.ComboBoxLokacija.SelectedIndex + 1, 3)
        TextBoxStreet.Text = MDIParent1.PodaciAll.PodaciL1.Adresa

    End Sub

    Private Sub ButtonSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim street As String = TextBoxState.Text
        Dim city As String = TextBoxCity.Text
        Dim state As String = TextBoxStreet.Text

        Try
            Dim sURL As New StringBuilder
            sURL.Append("http://maps.google.com/maps?q=")
            If TextBoxState.Text <> String.Empty Then sURL.Append(street & ",+")
            If TextBoxCity.Text <> String.Empty Then sURL.Append(city & ",+")
            If TextBoxStreet.Text <> String.Empty Then sURL.Append(state & ",+")

            WebBrowser1.Navigate(sURL.ToString)
        Catch ex As Exception
            MessageBox.Show("Error")
        End Try
    End Sub

    Private Sub ButtonBingMaps_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBingMaps.Click
        Dim bingsearchstring As String = "http://bing.com/maps/default.aspx?sp=adr."

        Dim state As String = TextBoxState.Text
        Dim city As String = TextBoxCity.Text
        Dim street As String = TextBoxStreet.Text
        street = street.Replace(" ", "%20")
        Dim number As String = TextBoxNumber.Text
        Dim BingStreetSearch As String = ""
        ' Only the street has its spaces encoded. For example, number 5, street "Main Road", city
        ' C and state S give "sp=adr.5%20Main%20Road%2C%20C%2C%20S%20".
        BingStreetSearch = bingsearchstring & number & "%20" & street & "%2C%20" & city & "%2C%20" & state & "%20"

        Me.WebBrowser1.Navigate(BingStreetSearch)
    End Sub

    ''' <summary>
    ''' The query lists the state box, then the city box, then the street box. Empty boxes are
    ''' skipped, and each non-empty one is followed by ",+". For example, state S, empty city and
    ''' street T give "q=S,+T,+". The text is not encoded.
    ''' </summary>
    Private Sub ButtonSearch_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSearch.Click
        Dim street As String = TextBoxState.Text
        Dim city As String = TextBoxCity.Text
        Dim state As String = TextBoxStreet.Text

        Try
            Dim sURL As New StringBuilder
            sURL.Append("http://maps.google.com/maps?q=")
            If TextBoxState.Text <> String.Empty Then sURL.Append(street & ",+")
            If TextBoxCity.Text <> String.Empty Then sURL.Append(city & ",+")
            If TextBoxStreet.Text <> String.Empty Then sURL.Append(state & ",+")

            WebBrowser1.Navigate(sURL.ToString)
        Catch ex As Exception
            MessageBox.Show("Error")
        End Try
    End Sub
End Class

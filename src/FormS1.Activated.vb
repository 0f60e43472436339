' On activation, shows the form's caption and a localized heading in the parent's status bar, and
' enables the correction group according to a flag for the selected construction row.
Imports EvdaRen.JezikNamespace

Partial Public Class FormS1
    Inherits System.Windows.Forms.Form

    Private Sub FormS1_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated

        MDIParent1.ToolStripStatusLabel1.Text = Me.Text
        Dim JezikString As String = ""
        ' A minimized form clears the second status label.
        If Me.WindowState = FormWindowState.Minimized Then
            JezikString = ""
        Else
            JezikString = PregledSklopovaINjihoveKarakteristike(FormIntro.Jezik)
        End If

        Dim TipKonstrukcije As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        Dim Row As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
        ' The flag is indexed by construction type and selected row, which must lie within the
        ' matrix bounds.
        If MDIParent1.PodaciAll.PodaciE3.Rezerva4BooleanMatrix(TipKonstrukcije, Row) = True Then
            GroupBoxUc.Enabled = True
            GroupBoxUc.Text = KorekcijeSeKoriste(FormIntro.Jezik) & "  (EN ISO 6946)"
        Else
            GroupBoxUc.Enabled = False
            GroupBoxUc.Text = KorekcijeSeNeKoriste(FormIntro.Jezik) & "  (EN ISO 6946)"
        End If


        MDIParent1.ToolStripStatusLabel2.Text = JezikString
        SubLicencaType()

    End Sub

End Class

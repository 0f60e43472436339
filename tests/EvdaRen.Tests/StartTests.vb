''' <summary>The start: FormIntro's default instance loads, and "Novi projekat" brings up MDIParent1.</summary>
Public Class StartTests
    <Fact>
    Public Sub NoviProjekatOpensTheMainWindow()
        NewProject()
        Assert.True(Forms.MDIParent1.Visible)
        Assert.True(Forms.FormL1.Visible)
        Assert.False(Forms.FormIntro.Visible)
    End Sub

    <Fact>
    Public Sub OptionsStartWithTheCheckedFontButtonsFont()
        NewProject()
        Forms.MDIParent1.ToolStripMenuItemOptions.PerformClick()
        Dim o = Forms.FormOptions
        Assert.True(o.RadioButton0.Checked)
        Assert.Equal(o.RadioButton0.Font, o.MyFont)
    End Sub
End Class

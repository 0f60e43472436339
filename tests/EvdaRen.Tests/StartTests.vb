Imports EvdaRen.My

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The program's start: FormIntro's default instance loads, and "Novi projekat" brings up MDIParent1.</summary>
Public Class StartTests
    <Fact>
    Public Sub NoviProjekatOpensTheMainWindow()
        Dim intro = MyProject.Forms.FormIntro
        intro.Show()
        System.Windows.Forms.Application.DoEvents()
        intro.ButtonNoviProjekat.PerformClick()
        System.Windows.Forms.Application.DoEvents()
        Assert.True(MyProject.Forms.MDIParent1.Visible)
        Assert.False(intro.Visible)
    End Sub
End Class

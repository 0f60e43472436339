Imports System.Reflection

Partial Class MDIParent1

    ''' <summary>
    ''' Under Mono a form with a tool-window border gets a tool-window manager when its handle is made.
    ''' The program's child forms set MdiParent in their Load, after that, and Mono then keeps the
    ''' tool-window manager, so activating the child fails (InvalidCastException in
    ''' MdiClient.ActivateChild). When a form joins the MDI client, its manager is replaced by the MDI
    ''' one before the activation. On .NET the type does not exist and nothing is done.
    ''' </summary>
    Private Sub MDIParent1_HandleCreatedMono(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.HandleCreated
        For Each klijent As MdiClient In Me.Controls.OfType(Of MdiClient)()
            RemoveHandler klijent.ControlAdded, AddressOf SubMdiChildAdded
            AddHandler klijent.ControlAdded, AddressOf SubMdiChildAdded
        Next
    End Sub

    Private Sub SubMdiChildAdded(ByVal sender As Object, ByVal e As ControlEventArgs)
        Dim tip As Type = GetType(Form).Assembly.GetType("System.Windows.Forms.MdiWindowManager")
        Dim polje As FieldInfo = GetType(Form).GetField("window_manager", BindingFlags.Instance Or BindingFlags.NonPublic)
        If tip Is Nothing OrElse polje Is Nothing Then Exit Sub
        Dim menadzer As Object = polje.GetValue(e.Control)
        If menadzer IsNot Nothing AndAlso Not tip.IsInstanceOfType(menadzer) Then
            polje.SetValue(e.Control, Activator.CreateInstance(tip, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic, Nothing, New Object() {e.Control, sender}, Nothing))
        End If
    End Sub

End Class

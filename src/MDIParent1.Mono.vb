Imports System.Reflection

Partial Class MDIParent1

    ''' <summary>
    ''' Under Mono a form with a tool-window border gets a tool-window manager when its handle is made.
    ''' The program's child forms set MdiParent in their Load, after that, and Mono then keeps the
    ''' tool-window manager, so activating the child fails (InvalidCastException in
    ''' MdiClient.ActivateChild). When a form joins the MDI client, its manager is replaced by the MDI
    ''' one before the activation. On .NET the type does not exist and nothing is done.
    ''' Mono also lays the Fill-docked MDI client of an AutoSize form out at its preferred size (1 x 1),
    ''' which hides every child window, so there the main window is not AutoSize.
    ''' </summary>
    Private Sub MDIParent1_HandleCreatedMono(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.HandleCreated
        If Type.GetType("Mono.Runtime") IsNot Nothing Then Me.AutoSize = False
        For Each klijent As MdiClient In Me.Controls.OfType(Of MdiClient)()
            RemoveHandler klijent.ControlAdded, AddressOf SubMdiChildAdded
            AddHandler klijent.ControlAdded, AddressOf SubMdiChildAdded
        Next
    End Sub

    Private Sub SubMdiChildAdded(ByVal sender As Object, ByVal e As ControlEventArgs)
        ' Mono makes the handle of a form that joins the MDI client anew and so runs its Load once
        ' more, inside the Load that sets MdiParent. .NET runs Load once: a form that has loaded
        ' already loses its Load handlers before that.
        Dim stvoren As FieldInfo = GetType(Control).GetField("is_created", BindingFlags.Instance Or BindingFlags.NonPublic)
        If stvoren IsNot Nothing AndAlso CBool(stvoren.GetValue(e.Control)) Then
            Dim kljuc As Object = GetType(Form).GetField("LoadEvent", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
            Dim dogadjaji As System.ComponentModel.EventHandlerList = GetType(System.ComponentModel.Component).GetProperty("Events", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(e.Control, Nothing)
            dogadjaji.RemoveHandler(kljuc, dogadjaji(kljuc))
        End If
        RemoveHandler e.Control.Disposed, AddressOf SubMdiChildDisposed
        AddHandler e.Control.Disposed, AddressOf SubMdiChildDisposed
        Dim tip As Type = GetType(Form).Assembly.GetType("System.Windows.Forms.MdiWindowManager")
        Dim polje As FieldInfo = GetType(Form).GetField("window_manager", BindingFlags.Instance Or BindingFlags.NonPublic)
        If tip Is Nothing OrElse polje Is Nothing Then Exit Sub
        Dim menadzer As Object = polje.GetValue(e.Control)
        If menadzer IsNot Nothing AndAlso Not tip.IsInstanceOfType(menadzer) Then
            polje.SetValue(e.Control, Activator.CreateInstance(tip, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic, Nothing, New Object() {e.Control, sender}, Nothing))
        End If
    End Sub

    ''' <summary>
    ''' Mono keeps the window a child had before it joined the MDI client in its window table. A late paint
    ''' of that window reaches the closed child, throws and ends the program, so the table forgets every
    ''' window of a disposed child.
    ''' </summary>
    Private Sub SubMdiChildDisposed(ByVal sender As Object, ByVal e As EventArgs)
        Dim tabela As Hashtable = TryCast(GetType(NativeWindow).GetField("window_collection", BindingFlags.Static Or BindingFlags.NonPublic)?.GetValue(Nothing), Hashtable)
        Dim prozor As Object = GetType(Control).GetField("window", BindingFlags.Instance Or BindingFlags.NonPublic)?.GetValue(sender)
        If tabela Is Nothing OrElse prozor Is Nothing Then Exit Sub
        SyncLock tabela
            For Each kljuc As Object In New ArrayList(tabela.Keys)
                Dim v As Object = tabela(kljuc)
                If v Is prozor OrElse (TypeOf v Is ArrayList AndAlso DirectCast(v, ArrayList).Contains(prozor)) Then tabela.Remove(kljuc)
            Next
        End SyncLock
    End Sub

    ''' <summary>
    ''' The Print button of Mono's print preview only writes "do print here" to the console. Under Mono the
    ''' button of each open preview prints its document to the default printer, as it does on .NET.
    ''' </summary>
    Private Sub MDIParent1_HandleCreatedPrint(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.HandleCreated
        If Type.GetType("Mono.Runtime") Is Nothing Then Exit Sub
        RemoveHandler Application.Idle, AddressOf SubPreviewIdle
        AddHandler Application.Idle, AddressOf SubPreviewIdle
    End Sub

    Private Shared Sub SubPreviewIdle(ByVal sender As Object, ByVal e As EventArgs)
        For Each pregled As PrintPreviewDialog In Application.OpenForms.OfType(Of PrintPreviewDialog)()
            For Each traka As ToolBar In pregled.Controls.OfType(Of ToolBar)()
                RemoveHandler traka.ButtonClick, AddressOf SubPreviewPrint
                AddHandler traka.ButtonClick, AddressOf SubPreviewPrint
            Next
        Next
    End Sub

    Private Shared Sub SubPreviewPrint(ByVal sender As Object, ByVal e As ToolBarButtonClickEventArgs)
        ' Mono tags the Print button 0, and its preview leaves a preview controller on the document.
        If Not (TypeOf e.Button.Tag Is Integer AndAlso CInt(e.Button.Tag) = 0) Then Exit Sub
        Dim dokument As Printing.PrintDocument = CType(CType(sender, ToolBar).Parent, PrintPreviewDialog).Document
        dokument.PrintController = New Printing.StandardPrintController()
        dokument.Print()
    End Sub

End Class

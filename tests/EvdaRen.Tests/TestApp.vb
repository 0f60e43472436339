Imports EvdaRen.My

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program as its start joins it: FormIntro's default instance is shown and "Novi projekat" opens the
''' main window and the input forms once for the whole test run. An exception in an event handler is thrown
''' to the test instead of ending the program.
''' </summary>
Friend Module TestApp
    Private started As Boolean

    Public Sub NewProject()
        Drain()
        If Not started Then
            System.Windows.Forms.Application.SetUnhandledExceptionMode(UnhandledExceptionMode.ThrowException)
            MyProject.Forms.FormIntro.Show()
            System.Windows.Forms.Application.DoEvents()
            MyProject.Forms.FormIntro.ButtonNoviProjekat.PerformClick()
            System.Windows.Forms.Application.DoEvents()
            started = True
        End If
    End Sub

    ''' <summary>
    ''' Finalizes now, while nothing draws, the fonts and images the program leaves to the garbage collector:
    ''' under Mono, libgdiplus frees a font family unsafely when the finalizer thread does it beside drawing
    ''' (a double free that hangs the test host).
    ''' </summary>
    Public Sub Drain()
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub

    ''' <summary>
    ''' Runs the action while a timer answers the first modal box it opens with the given result; returns the
    ''' box's title (Nothing when none opened).
    ''' </summary>
    Public Function AnswerBox(ByVal action As Action, ByVal answer As DialogResult) As String
        Dim title As String = Nothing
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   Dim box As Form = System.Windows.Forms.Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                                   If box Is Nothing Then Exit Sub
                                   t.Stop()
                                   title = box.Text
                                   box.DialogResult = answer
                               End Sub
            t.Start()
            action()
        End Using
        Return title
    End Function

    ''' <summary>
    ''' Runs the action while a timer answers the file dialog it opens: the file is typed into the dialog's
    ''' file name and Open pressed; a message box then shown is answered and its text returned (Nothing when
    ''' none shows). Mono's dialog starts in the desktop folder when its last folder is gone, and stops on a box
    ''' of its own when that folder is missing too, as on a new machine: the folder is made first.
    ''' </summary>
    Public Function ChooseFile(ByVal file As String, ByVal action As Action) As String
        Dim poruka As String = Nothing
        Dim dijalog As Form = Nothing
        IO.Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory))
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   Dim d As Form = System.Windows.Forms.Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal)
                                   If d Is Nothing OrElse d Is dijalog Then Exit Sub
                                   Dim ime = d.Controls.OfType(Of ComboBox)().FirstOrDefault(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown)
                                   If ime IsNot Nothing Then
                                       dijalog = d
                                       ime.Text = file
                                       d.Controls.OfType(Of Button)().First(Function(b) b.Text = "Open").PerformClick()
                                   Else
                                       poruka = CStr(d.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(d))
                                       d.DialogResult = DialogResult.OK
                                   End If
                               End Sub
            t.Start()
            action()
        End Using
        Return poruka
    End Function

    Public ReadOnly Property Forms As MyProject.MyForms
        Get
            Return MyProject.Forms
        End Get
    End Property
End Module

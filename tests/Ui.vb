Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs every test on one thread, as the program runs on one: My.Forms keeps its default forms per
''' thread, and Dialog1 and Dialog2 write to the Form1 of the thread that shows them.
''' </summary>
Module Ui
    Private ReadOnly work As New BlockingCollection(Of Action)
    Private ReadOnly worker As Thread = StartWorker()

    Private Function StartWorker() As Thread
        Dim t As New Thread(Sub()
                                For Each job In work.GetConsumingEnumerable()
                                    job()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    ''' <summary>Runs body on the UI thread in a new empty current folder, then closes every form.</summary>
    Sub Run(body As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        Using done As New ManualResetEventSlim
            work.Add(Sub()
                         Try
                             Environment.CurrentDirectory = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "pelnera-" & Guid.NewGuid().ToString("N"))).FullName
                             body()
                         Catch ex As Exception
                             failure = ExceptionDispatchInfo.Capture(ex)
                         Finally
                             Try
                                 For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                                     f.Close()
                                 Next
                                 Application.DoEvents()
                             Catch ex As Exception
                                 If failure Is Nothing Then failure = ExceptionDispatchInfo.Capture(ex)
                             End Try
                             done.Set()
                         End Try
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>Puts Form1's Shared settings back to their first values, as in a new process.</summary>
    Sub Reset()
        Global.PelneRa.Form1.numbase = 10
        Global.PelneRa.Form1.env_arrange = False
        Global.PelneRa.Form1.env_memclear = False
        Global.PelneRa.Form1.env_defbase = False
        Global.PelneRa.Form1.env_funckey = False
        Global.PelneRa.Form1.env_scale = False
        Global.PelneRa.Form1.baseforecoloron = Color.FromArgb(0, 0, 0)
        Global.PelneRa.Form1.baseforecoloroff = Color.FromArgb(0, 0, 0)
        Global.PelneRa.Form1.basebackcoloron = Color.FromArgb(0, 255, 0)
        Global.PelneRa.Form1.basebackcoloroff = Color.FromArgb(210, 105, 30)
    End Sub

    ''' <summary>Shows the default Form1 of a new process.</summary>
    Function Start() As Global.PelneRa.Form1
        Reset()
        Dim f = Global.PelneRa.My.MyProject.Forms.Form1
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>
    ''' Starts the program as its Sub Main does, through My.Application, and hands the main form to
    ''' act once it is shown; act must end the program.
    ''' </summary>
    Sub RunProgram(act As Action(Of Global.PelneRa.Form1))
        Reset()
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   act(CType(Application.OpenForms(0), Global.PelneRa.Form1))
                               End Sub
        timer.Start()
        Call New Global.PelneRa.My.MyApplication().Run(New String() {})
    End Sub

    ''' <summary>Clicks each button in turn, as a user would; a disabled button does nothing.</summary>
    Sub Click(ParamArray buttons As Button())
        For Each b In buttons
            b.PerformClick()
            Application.DoEvents()
        Next
    End Sub

    ''' <summary>Sends each key-down through ProcessCmdKey and then KeyDown, as Mono delivers it.</summary>
    Sub Press(f As Form, ParamArray pressed As Keys())
        For Each k In pressed
            Dim args As Object() = {Message.Create(f.Handle, 256, New IntPtr(k And Keys.KeyCode), IntPtr.Zero), k}
            If Not CBool(GetType(Form).GetMethod("ProcessCmdKey", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, args)) Then
                Protect(f, "OnKeyDown", New KeyEventArgs(k))
            End If
            Application.DoEvents()
        Next
    End Sub

    ''' <summary>Double-clicks a control, as the mouse would.</summary>
    Sub DoubleClick(c As Control)
        Protect(c, "OnDoubleClick", EventArgs.Empty)
        Application.DoEvents()
    End Sub

    Private Sub Protect(c As Control, name As String, e As EventArgs)
        GetType(Control).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {e})
    End Sub

    ''' <summary>
    ''' Runs act and answers each modal form it opens, in order, with the matching handler. Returns
    ''' the modal forms seen, already closed.
    ''' </summary>
    Function Answering(act As Action, ParamArray handlers As Action(Of Form)()) As List(Of Form)
        Dim seen As New List(Of Form)
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
        Dim known = Application.OpenForms.Cast(Of Form)().ToList()
        AddHandler timer.Tick, Sub()
                                   Dim modal = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(m) m.Modal AndAlso m.Visible AndAlso Not known.Contains(m))
                                   If modal Is Nothing OrElse seen.Count >= handlers.Length Then Exit Sub
                                   known.Add(modal)
                                   seen.Add(modal)
                                   handlers(seen.Count - 1)(modal)
                               End Sub
        timer.Start()
        Try
            act()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Application.DoEvents()
        Return seen
    End Function

    ''' <summary>Clicks the button with this caption on a modal form.</summary>
    Function Choose(caption As String) As Action(Of Form)
        Return Sub(m) m.Controls.OfType(Of Button)().First(Function(b) b.Text = caption).PerformClick()
    End Function

    ''' <summary>Types a path into a file dialog's name box and confirms with its Open or Save button.</summary>
    Function FileAnswer(path As String) As Action(Of Form)
        Return Sub(m)
                   m.Controls.OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                   m.Controls.OfType(Of Button)().First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
               End Sub
    End Function

    ''' <summary>Picks base swatch number index in the colour dialog with the mouse and confirms with OK.</summary>
    Function ColourAnswer(index As Integer) As Action(Of Form)
        Return Sub(m)
                   Dim swatch = m.Controls.Cast(Of Control)().First(Function(c) c.GetType().Name = "BaseColorControl").Controls(index)
                   Protect(swatch, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 3, 3, 0))
                   Choose("OK")(m)
               End Sub
    End Function

    ''' <summary>The text of a message box.</summary>
    Function MessageText(m As Form) As String
        Return CStr(m.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(m))
    End Function
End Module

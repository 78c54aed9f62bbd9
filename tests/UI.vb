Imports System.Collections.Concurrent
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs test code on one thread that owns the program's default MainForm, shown once, so its
''' events, timers and dialogs work as in the program.
''' </summary>
Module UI
    Private ReadOnly work As New BlockingCollection(Of Action)
    Private ReadOnly owner As Thread = StartOwner()

    Private Function StartOwner() As Thread
        Dim t As New Thread(Sub()
                                For Each job In work.GetConsumingEnumerable()
                                    job()
                                Next
                            End Sub) With {.IsBackground = True}
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    ''' <summary>Runs the action with the shown main window, on its thread; rethrows what it throws.</summary>
    Sub Run(action As Action(Of MainForm))
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim()
            work.Add(Sub()
                         Try
                             Dim form = Global._89301.My.MyProject.Forms.MainForm
                             If Not form.Visible Then form.Show()
                             action(form)
                         Catch ex As Exception
                             failure = ex
                         Finally
                             done.Set()
                         End Try
                     End Sub)
            If Not done.Wait(120000) Then Throw New TimeoutException("the window's thread is blocked (a modal box?)")
        End Using
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Lets the window's events and timers run for the given time.</summary>
    Sub Pump(ms As Integer)
        Dim until = Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            Thread.Sleep(5)
        Loop While Now < until
    End Sub

    ''' <summary>Chooses the stand-in's port under Select Port, as a person would.</summary>
    Sub Connect(form As MainForm)
        Dim port = Environment.GetEnvironmentVariable("DEVICE_PORT")
        Assert.False(String.IsNullOrEmpty(port), "run the tests through stubs/with-device")
        form.add_in_DS.Text = "55"
        form.SelectPortToolStripMenuItem.ShowDropDown()
        Dim item = form.SelectPortToolStripMenuItem.DropDownItems.Cast(Of ToolStripItem)().First(Function(i) i.Text = port)
        form.SelectPortToolStripMenuItem.HideDropDown()
        item.PerformClick()
        Assert.Equal("Port: " & port, form.SelectPortToolStripMenuItem.Text)
    End Sub

    ''' <summary>What the console gained while the action ran.</summary>
    Function ConsoleOf(form As MainForm, action As Action) As String
        Dim start = form.MessageConsole_DS.TextLength
        action()
        Return form.MessageConsole_DS.Text.Substring(start)
    End Function

    ''' <summary>Raises a control's event through its protected On... method, as a click or key would.</summary>
    Sub Raise(target As Object, method As String, args As EventArgs)
        target.GetType().GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic, Nothing, {args.GetType()}, Nothing).Invoke(target, {args})
    End Sub

    ''' <summary>Clicks a control on its own tab, which is shown first, as a person would.</summary>
    Sub Click(form As MainForm, control As Control)
        Dim page = control.Parent
        While Not TypeOf page Is TabPage
            page = page.Parent
        End While
        form.TabControl1.SelectedTab = DirectCast(page, TabPage)
        DirectCast(control, Object).PerformClick()
    End Sub

    ''' <summary>EEPROM word N, or its shadow 64 + N, read through the Manual tab.</summary>
    Function ReadWord(form As MainForm, n As Integer, Optional shadow As Boolean = False) As Integer
        form.TabControl1.SelectedTab = form.TabPage2_DS
        form.HexOutEE.Checked = True
        form.readAddrEE.Text = n.ToString()
        If shadow Then form.btmReadEEs.PerformClick() Else form.btnReadEE.PerformClick()
        Return form.HexToDecimal(form.readDataEE.Text)
    End Function

    ''' <summary>The EEPROM image the stand-in starts with (tests/eeprom.txt).</summary>
    Function ImagePath() As String
        Return IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "eeprom.txt")
    End Function
End Module

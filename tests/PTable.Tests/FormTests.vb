<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's own forms, as a user would, through the default instances that the
''' program itself uses (My.Forms keeps one set per thread).
''' </summary>
Public Class FormTests
    Implements IDisposable

    ''' <summary>
    ''' Shows and returns the thread's default Form1, so each test clicks the same instance that the
    ''' program's own code reaches through My.Forms.
    ''' </summary>
    Private Shared Function Shown() As PTable.Form1
        Dim main = PTable.My.Forms.Form1
        main.Show()
        Return main
    End Function

    ''' <summary>
    ''' xUnit builds a new class instance for each test and disposes it afterwards, so every window
    ''' left open is disposed and the next test starts without them; ToList copies the collection
    ''' first because disposing a form removes it from OpenForms mid-loop.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
            open.Dispose()
        Next
    End Sub

    <Fact>
    Public Sub StartOpensTheMainWindowWithItsElementButtons()
        Dim title As String = Nothing, buttons As Integer
        ' The entry point runs its own message loop and does not return while the main window is
        ' open, so this timer fires inside that loop 200 ms in, records what the window shows,
        ' then closes it so the Invoke call below can return.
        Dim look As New Timer With {.Interval = 200}
        AddHandler look.Tick, Sub()
                                  look.Stop()
                                  Dim main = Application.OpenForms("Form1")
                                  title = main.Text
                                  ' Only visible buttons named Command… are counted, one for each
                                  ' of the 118 elements.
                                  buttons = main.Controls.OfType(Of Button).Where(Function(b) b.Name.StartsWith("Command") AndAlso b.Visible).Count()
                                  main.Close()
                              End Sub
        look.Start()
        ' Runs the program's real startup with an empty argument array.
        GetType(PTable.Form1).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}})
        Assert.Equal("PTable", title)
        Assert.Equal(118, buttons)
    End Sub

    <Fact>
    Public Sub AboutShowsTheAboutBox()
        Shown().Button4.PerformClick()
        Assert.True(PTable.My.Forms.AboutBox1.Visible)
    End Sub

    <Fact>
    Public Sub ElementButtonShowsTheElementAndPutsItAtTheTopOfTheHistory()
        Dim main = Shown()
        ' Label1 holds a running count, which the two clicks below should raise by exactly 2.
        Dim count = CInt(main.Label1.Text)
        main.Command1.PerformClick()
        main.Command70.PerformClick()
        ' Every field should show the last element clicked, Oxygen, not Hydrogen.
        Assert.Equal({"O", "8", "Oxygen", "15.9994", "-2", "-218.4", "-182.9", "1.429", "3.5", "0.74", "GAS"},
                     {main.lblelement.Text, main.lblnum.Text, main.lblname.Text, main.lblAtomic.Text, main.lblOxidation.Text,
                      main.lblMelting.Text, main.lblBoiling.Text, main.lblDensity.Text, main.lblElectro.Text, main.lblrad.Text, main.lblkind.Text})
        Assert.All({main.Label2, main.Label3, main.Label4, main.Label5, main.Label6, main.Label30, main.Label8},
                   Sub(caption) Assert.Equal(System.Drawing.Color.White.ToArgb(), caption.ForeColor.ToArgb()))
        Assert.Equal(count + 2, CInt(main.Label1.Text))
        Assert.Equal({"Oxygen", "Hydrogen"}, main.ListBox1.Items.Cast(Of String))
        Assert.Equal("Name: Oxygen", main.TextBox2.Lines(0))
        Assert.Equal("Name: Hydrogen", main.TextBox2.Lines(13))
    End Sub

    <Fact>
    Public Sub EveryElementButtonShowsItsOwnElement()
        Dim main = Shown()
        Dim numbers As New List(Of Integer)
        Dim measured As New Dictionary(Of String, String)
        For n = 1 To 118
            ' The Controls indexer finds each button by name, and DirectCast fails the test if
            ' Command1 to Command118 is missing or not a Button.
            Dim button = DirectCast(main.Controls("Command" & n), Button)
            button.PerformClick()
            Assert.Equal(button.Text, main.lblelement.Text)
            numbers.Add(CInt(main.lblnum.Text))
            ' Every radius is in the same unit as 1.50 or 1.54.
            Assert.True(main.lblrad.Text = "-" OrElse Double.Parse(main.lblrad.Text, Globalization.CultureInfo.InvariantCulture) < 10, main.lblname.Text & ": " & main.lblrad.Text)
            ' Only elements with a melting point are compared, keyed by name, so the Distinct
            ' check below holds only if no two of them share the same joined string.
            If main.lblMelting.Text <> "-" Then
                measured(main.lblname.Text) = String.Join(" ", main.lblAtomic.Text, main.lblOxidation.Text, main.lblMelting.Text,
                                                          main.lblBoiling.Text, main.lblDensity.Text, main.lblElectro.Text, main.lblrad.Text)
            End If
        Next
        ' Sorting the shown numbers and matching them to 1..118 proves each atomic number appears
        ' exactly once.
        Assert.Equal(Enumerable.Range(1, 118), numbers.OrderBy(Function(number) number))
        ' No element shows another's measured values.
        Assert.Equal(measured.Count, measured.Values.Distinct().Count())
    End Sub

    <Fact>
    Public Sub CopyPutsTheElementBlockOnTheClipboard()
        Dim main = Shown()
        main.Command3.PerformClick()
        main.Button1.PerformClick()
        ' The copied block splits into 12 parts: "Kind: SOLID" at index 10, then an empty part
        ' because the text ends with a line break.
        Dim block = Clipboard.GetText().Split({vbNewLine}, StringSplitOptions.None)
        Assert.Equal(main.TextBox1.Text, Clipboard.GetText())
        Assert.Equal({"Name: Sodium", "Symbol: Na", "Atomic No. 11"}, block.Take(3))
        Assert.Equal({"Kind: SOLID", ""}, block.Skip(10))
    End Sub

    <Fact>
    Public Sub HistoryListsTheViewedElementsNewestFirstAndShowsTheSelectedOne()
        Dim main = Shown()
        main.Command3.PerformClick()
        main.Command70.PerformClick()
        main.Button2.PerformClick()
        Dim history = PTable.My.Forms.Form2
        Assert.True(history.Visible)
        ' The history window lists lower-case names, newest first.
        Assert.Equal({"oxygen", "sodium"}, history.ListBox1.Items.Cast(Of String))
        ' Choosing index 1, sodium, fills TextBox1 with that element's 11-line block.
        history.ListBox1.SelectedIndex = 1
        Dim block = history.TextBox1.Lines
        Assert.Equal({"Name: Sodium", "Symbol: Na"}, block.Take(2))
        Assert.Equal("Kind: SOLID", block.Last())
        Assert.Equal(11, block.Length)
    End Sub

    <Fact>
    Public Sub HistoryWithNoSelectionLeavesTheDetailBoxEmpty()
        Dim main = Shown()
        main.Command3.PerformClick()
        main.Button2.PerformClick()
        Dim history = PTable.My.Forms.Form2
        ' Selecting and then clearing makes the no-selection case run through the selection-change
        ' handling.
        history.ListBox1.SelectedIndex = 0
        history.ListBox1.ClearSelected()
        Assert.Equal("", history.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub MoreOpensTheDetailsWindow()
        Dim main = Shown()
        main.Command70.PerformClick()
        main.Button3.PerformClick()
        Assert.True(PTable.My.Forms.Form3.Visible)
    End Sub

    <Fact>
    Public Sub VendorLinksHandTheVendorSiteToCmd()
        ' Builds a temporary folder holding a shell script named cmd that appends its arguments to
        ' the record file, then puts the folder first on PATH so the program starts this script
        ' instead; this relies on chmod and /bin/sh.
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        Dim record = IO.Path.Combine(folder, "record")
        IO.Directory.CreateDirectory(folder)
        IO.File.WriteAllText(IO.Path.Combine(folder, "cmd"), "#!/bin/sh" & vbLf & "echo ""$@"" >> " & record & vbLf)
        Process.Start("chmod", "+x " & IO.Path.Combine(folder, "cmd")).WaitForExit()
        Dim path = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", folder & IO.Path.PathSeparator & path)
        Try
            Dim main = Shown()
            main.mfalink.PerformClick()
            ' A button's PerformClick raises Click only when the button can be selected, and that
            ' requires it to be visible.
            main.mfalink2.Visible = True
            main.mfalink2.PerformClick()
            Dim waited = Stopwatch.StartNew()
            ' The script runs in separate processes, so this polls for up to 10 seconds for both
            ' lines, and the lines are sorted because they can arrive in either order.
            While (Not IO.File.Exists(record) OrElse IO.File.ReadAllLines(record).Length < 2) AndAlso waited.Elapsed.TotalSeconds < 10
                Threading.Thread.Sleep(50)
            End While
            Assert.Equal({"/c start http://www.vendor-home.example", "/c start http://www.vendor-site.example"},
                         IO.File.ReadAllLines(record).OrderBy(Function(line) line))
        Finally
            ' PATH is restored even if the test fails, because the tests share one process and do
            ' not run in parallel.
            Environment.SetEnvironmentVariable("PATH", path)
        End Try
    End Sub
End Class

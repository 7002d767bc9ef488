<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's own forms, as a user would, through the default instances that the
''' program itself uses (My.Forms keeps one set per thread).
''' </summary>
Public Class FormTests
    Implements IDisposable

    Private Shared Function Shown() As PTable.Form1
        Dim main = PTable.My.Forms.Form1
        main.Show()
        Return main
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
            open.Dispose()
        Next
    End Sub

    <Fact>
    Public Sub StartOpensTheMainWindowWithItsElementButtons()
        Dim title As String = Nothing, buttons As Integer
        Dim look As New Timer With {.Interval = 200}
        AddHandler look.Tick, Sub()
                                  look.Stop()
                                  Dim main = Application.OpenForms("Form1")
                                  title = main.Text
                                  buttons = main.Controls.OfType(Of Button).Where(Function(b) b.Name.StartsWith("Command") AndAlso b.Visible).Count()
                                  main.Close()
                              End Sub
        look.Start()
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
        Dim count = CInt(main.Label1.Text)
        main.Command1.PerformClick()
        main.Command70.PerformClick()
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
        For n = 1 To 118
            Dim button = DirectCast(main.Controls("Command" & n), Button)
            button.PerformClick()
            Assert.Equal(button.Text, main.lblelement.Text)
            numbers.Add(CInt(main.lblnum.Text))
        Next
        Assert.Equal(Enumerable.Range(1, 118), numbers.OrderBy(Function(number) number))
    End Sub
End Class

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
End Class

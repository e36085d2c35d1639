''' <summary>
''' Drives the forms by clicking buttons and raising timer and mouse events through reflection, then
''' checks text, location, size and which forms are open. Dispose closes all open forms after each
''' test, so Open finds only forms made by the current test.
''' </summary>
Public Class FormTests
    Implements IDisposable

    ' Each test starts with no form open.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies the list first because disposing a form removes it from OpenForms during
        ' the loop.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
    End Sub

    ' Raises a control's event the way Windows Forms does, through its protected On... method.
    Private Shared Sub Raise(target As Object, method As String, e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {e})
    End Sub

    Private Shared Function Open(Of T As Form)() As T
        ' Returns Nothing when no form of that type is open, and throws when several are.
        Return Application.OpenForms.OfType(Of T)().SingleOrDefault()
    End Function

    Private Shared Function ShownAlert() As Alert
        Dim prompt As New Alert()
        prompt.Show()
        Return prompt
    End Function

    <Fact>
    Public Sub CancelOpensMainAndClosesAlert()
        Dim prompt = ShownAlert()
        prompt.btn2.PerformClick()
        Assert.True(prompt.IsDisposed)
        Assert.NotNull(Open(Of Main)())
    End Sub

    <Fact>
    Public Sub CountdownCancelsOnTheFifthTick()
        Dim prompt = ShownAlert()
        ' The first tick should show 4, so the count starts at 5; the fifth tick closes the prompt
        ' and opens Main.
        Raise(prompt.Timer1, "OnTick", EventArgs.Empty)
        Assert.Equal("取消 ( 4 )", prompt.btn2.Text)
        For i = 2 To 4
            Raise(prompt.Timer1, "OnTick", EventArgs.Empty)
        Next
        Assert.Null(Open(Of Main)())
        Raise(prompt.Timer1, "OnTick", EventArgs.Empty)
        Assert.True(prompt.IsDisposed)
        Assert.NotNull(Open(Of Main)())
    End Sub

    <Fact>
    Public Sub DraggingTheTopStripMovesTheWindowUntilReleased()
        Dim prompt = ShownAlert()
        Dim start = prompt.Location
        ' Coordinates are relative to moveBox, so moving from x 100 to 130 should shift the window
        ' 30 pixels right.
        Raise(prompt.moveBox, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 100, 5, 0))
        Raise(prompt.moveBox, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 130, 5, 0))
        Assert.Equal(New Point(start.X + 30, start.Y), prompt.Location)
        Raise(prompt.moveBox, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 130, 5, 0))
        ' Moves after the button is released must not shift the window further.
        Raise(prompt.moveBox, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 200, 5, 0))
        Assert.Equal(New Point(start.X + 30, start.Y), prompt.Location)
    End Sub

    <Fact>
    Public Sub AboutKeepsItsSize()
        Dim window As New about()
        window.Show()
        window.Size = New Size(600, 500)
        Assert.Equal(New Size(425, 341), window.Size)
    End Sub

    <Fact>
    Public Sub ClockShowsTheTimeOnEachTickAndOpensAbout()
        Dim clock As New Main()
        clock.Show()
        clock.Label1.Text = ""
        ' The label is checked against readings taken before and after the tick, so crossing a
        ' second boundary does not fail the test.
        Dim before = Now.ToString("HH:mm:ss")
        Raise(clock.Timer1, "OnTick", EventArgs.Empty)
        Assert.Contains(clock.Label1.Text, {before, Now.ToString("HH:mm:ss")})
        clock.AboutItem.PerformClick()
        Assert.NotNull(Open(Of about)())
    End Sub

    <Fact>
    Public Sub ConfirmChecksForUpdatesThenOpensTheClock()
        Dim served = IO.Path.GetTempFileName()
        ' A file URI lets WebClient read the temporary file as the update source; the expected
        ' text assumes the running version is 1.0.0.0.
        DeskClock.My.MySettings.Default("UpdateUrl") = New Uri(served).AbsoluteUri
        IO.File.WriteAllText(served, "1.2.0.0")
        ShownAlert().btn1.PerformClick()
        Dim updates = Open(Of Client)()
        Assert.Equal("有新版本 1.2.0.0 可供更新（目前版本 1.0.0.0）", updates.Label1.Text)
        updates.btn1.PerformClick()
        Assert.True(updates.IsDisposed)
        Assert.NotNull(Open(Of Main)())

        ' A served version equal to the running one must be reported as current.
        IO.File.WriteAllText(served, "1.0.0.0")
        ShownAlert().btn1.PerformClick()
        Assert.Equal("目前版本 1.0.0.0 已是最新版本", Open(Of Client)().Label1.Text)
        IO.File.Delete(served)
    End Sub
End Class

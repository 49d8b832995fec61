''' <summary>
''' Each RibbonForm1 is joined to a Form2 owner as Form2 joins them, and is not shown: under Mono an
''' unshown form keeps the WindowState it is given, and setting its Size raises SizeChanged.
''' </summary>
Public Class RibbonForm1Tests
    Implements IDisposable

    Private ReadOnly owner As New Form2 With {.Size = New Size(900, 700)}
    Private ReadOnly child As New RibbonForm1 With {.MAsterForm = owner, .Owner = owner, .Bounds = New Rectangle(50, 60, 300, 200)}

    Private Sub ChangeTo(state As FormWindowState)
        child.WindowState = state
        child.Size += New Size(0, 1)
    End Sub

    <Fact>
    Public Sub MaximizeFillsTheOwnerLess20AndSavesTheNormalBounds()
        ChangeTo(FormWindowState.Maximized)
        Assert.Equal(FormWindowState.Normal, child.WindowState)
        Assert.Equal(New Rectangle(0, 0, 880, 680), child.Bounds)
        Assert.True(child.bMaximized)
        Assert.Equal({50, 60, 300, 200}, {child.iOrigX, child.iOrigY, child.iOrigWidth, child.iOrigHeight})
    End Sub

    <Fact>
    Public Sub MinimizeCollapsesToAThirdOfTheOwnerAtTheTopLeft()
        ChangeTo(FormWindowState.Minimized)
        Assert.Equal(FormWindowState.Normal, child.WindowState)
        Assert.Equal(New Point(10, 10), child.Location)
        Assert.Equal(300, child.Width)
        Assert.True(child.Height < 200)
        Assert.False(child.MinimizeBox)
        Assert.Equal({50, 60, 300, 200}, {child.iOrigX, child.iOrigY, child.iOrigWidth, child.iOrigHeight})
    End Sub

    <Fact>
    Public Sub MaximizingAgainOrAnySizeChangeRestoresTheSavedBounds()
        ChangeTo(FormWindowState.Maximized)
        ChangeTo(FormWindowState.Maximized)
        Assert.Equal(New Rectangle(50, 60, 300, 200), child.Bounds)
        Assert.Equal(FormWindowState.Normal, child.WindowState)
        Assert.False(child.bMaximized)

        ChangeTo(FormWindowState.Minimized)
        ChangeTo(FormWindowState.Normal)
        Assert.Equal(New Rectangle(child.iOrigX, child.iOrigY, child.iOrigWidth, child.iOrigHeight), child.Bounds)
        Assert.True(child.MinimizeBox)

        ' Neither flag is set now: a size change is left alone.
        ChangeTo(FormWindowState.Normal)
        Assert.Equal(New Rectangle(child.iOrigX, child.iOrigY, child.iOrigWidth, child.iOrigHeight + 1), child.Bounds)
    End Sub

    <Fact>
    Public Sub RestoreSizeWithNoFlagSetChangesNothing()
        child.iOrigX = 1
        child.RestoreSize()
        Assert.Equal(New Rectangle(50, 60, 300, 200), child.Bounds)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        child.Dispose()
        owner.Dispose()
    End Sub
End Class

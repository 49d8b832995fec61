''' <summary>
''' Each RibbonForm1 is joined to a Form2 owner as Form2 joins them, and is not shown: under Mono an
''' unshown form keeps the WindowState it is given, and setting its Size raises SizeChanged.
''' </summary>
Public Class RibbonForm1Tests
    Implements IDisposable

    ''' <summary>
    ''' The owner is 900 by 700, so the maximized bounds the tests expect, 880 by 680, are the
    ''' owner's size less 20 each way.
    ''' </summary>
    Private ReadOnly owner As New Form2 With {.Size = New Size(900, 700)}
    ''' <summary>
    ''' These bounds (50, 60, 300, 200) are the values the tests later expect to find saved in
    ''' iOrigX, iOrigY, iOrigWidth and iOrigHeight.
    ''' </summary>
    Private ReadOnly child As New RibbonForm1 With {.MasterForm = owner, .Owner = owner, .Bounds = New Rectangle(50, 60, 300, 200)}
    ''' <summary> Captions of the message boxes that an error showed, each closed once seen. </summary>
    Private ReadOnly messageBoxes As New List(Of String)

    ''' <summary>
    ''' Sets a window state on an unshown form, then raises SizeChanged so the form reacts to it. A
    ''' 100 ms timer closes any modal form and records its caption, so an error message box cannot
    ''' block the test. The timer can still tick while the box's own modal loop runs.
    ''' </summary>
    Private Sub ChangeTo(state As FormWindowState, Optional form As RibbonForm1 = Nothing)
        form = If(form, child)
        Using closer As New Timer With {.Interval = 100}
            AddHandler closer.Tick, Sub()
                                        For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                                            messageBoxes.Add(box.Text) : box.Close()
                                        Next
                                    End Sub
            closer.Start()
            form.WindowState = state
            ' Growing the height by 1 is what raises SizeChanged. That is also why the last step
            ' of the restore test expects iOrigHeight + 1.
            form.Size += New Size(0, 1)
        End Using
    End Sub

    <Fact>
    Public Sub MaximizeFillsTheOwnerLess20AndSavesTheNormalBounds()
        ChangeTo(FormWindowState.Maximized)
        ' The form turns its own maximize into a Normal state with filled bounds: 900 - 20 = 880
        ' and 700 - 20 = 680, placed at 0, 0.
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
        ' The width stays 300 and only the height shrinks, while the original bounds remain saved.
        Assert.True(child.Height < 200)
        Assert.False(child.MinimizeBox)
        Assert.Equal({50, 60, 300, 200}, {child.iOrigX, child.iOrigY, child.iOrigWidth, child.iOrigHeight})

        ' A window too short to hold a column below Top 10 stays in the first one.
        Using shortChild As New RibbonForm1 With {.Owner = owner, .Bounds = New Rectangle(50, 60, 300, 80)}
            ChangeTo(FormWindowState.Minimized, shortChild)
            Assert.Equal(New Point(10, 10), shortChild.Location)
        End Using
    End Sub

    <Fact>
    Public Sub MdiChildrenWithNoOwnerStackInColumnsOfTheirHeightLess100()
        Using parent As New Form With {.IsMdiContainer = True, .Size = New Size(900, 700)}
            ' Each child is 199 high; the 1-pixel bump in ChangeTo makes it 200 when it is
            ' minimized.
            Dim children = Enumerable.Range(0, 4).Select(Function(i) New RibbonForm1 With {.MdiParent = parent, .Bounds = New Rectangle(50, 60, 300, 199)}).ToArray()
            For i = 0 To 2
                ChangeTo(FormWindowState.Minimized, children(i))
            Next
            ChangeTo(FormWindowState.Maximized, children(3))

            ' No message box may appear for children that have an MDI parent but no owner.
            Assert.Empty(messageBoxes)
            ' The second child stacks 50 below the first (10 to 60). The third starts a new column
            ' one width (300) to the right, at x = 310.
            Assert.Equal({New Point(10, 10), New Point(10, 60), New Point(310, 10)}, children.Take(3).Select(Function(c) c.Location))
            Assert.Equal(300, children(2).Width)
            Assert.True(children(3).bMaximized)
            Assert.Equal(New Point(0, 0), children(3).Location)
        End Using
    End Sub

    <Fact>
    Public Sub MaximizingAgainOrAnySizeChangeRestoresTheSavedBounds()
        ChangeTo(FormWindowState.Maximized)
        ' A second maximize while bMaximized is set restores the saved bounds and clears the flag,
        ' rather than filling again.
        ChangeTo(FormWindowState.Maximized)
        Assert.Equal(New Rectangle(50, 60, 300, 200), child.Bounds)
        Assert.Equal(FormWindowState.Normal, child.WindowState)
        Assert.False(child.bMaximized)

        ChangeTo(FormWindowState.Minimized)
        ChangeTo(FormWindowState.Normal)
        Assert.Equal(New Rectangle(child.iOrigX, child.iOrigY, child.iOrigWidth, child.iOrigHeight), child.Bounds)
        ' Restoring from minimized brings the saved bounds back and turns MinimizeBox on again.
        Assert.True(child.MinimizeBox)

        ' Neither flag is set now: a size change is left alone.
        ChangeTo(FormWindowState.Normal)
        Assert.Equal(New Rectangle(child.iOrigX, child.iOrigY, child.iOrigWidth, child.iOrigHeight + 1), child.Bounds)
    End Sub

    <Fact>
    Public Sub RestoreSizeWithNoFlagSetChangesNothing()
        ' Only the saved X is changed, so a restore that ignored the flags would move the form to
        ' x = 1. The unchanged bounds show that RestoreSize checks a flag before it applies
        ' anything.
        child.iOrigX = 1
        child.RestoreSize()
        Assert.Equal(New Rectangle(50, 60, 300, 200), child.Bounds)
    End Sub

    ''' <summary>
    ''' xUnit makes a new instance of this class for each test and calls Dispose after it. The child
    ''' is disposed before its owner.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        child.Dispose()
        owner.Dispose()
    End Sub
End Class

' Windows Forms under Mono wants one thread: the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Form2Tests

    ''' <summary> Raises a form's DoubleClick as a double-click on it does. </summary>
    Private Shared ReadOnly doubleClick As MethodInfo = GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance)

    <Fact>
    Public Sub StartMakesForm2TheMainFormWithItsRibbon()
        Dim app As New Global.ExceptionDemo.My.MyApplication()
        Dim framework As Type = GetType(WindowsFormsApplicationBase)
        ' OnCreateMainForm is protected, so the test invokes it through reflection. This builds
        ' the main form as Run would, but without starting a message loop, and the MainForm
        ' property is then read back the same way.
        framework.GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        ' Run never happens here, so nothing would close this form; Using disposes it at the end
        ' of the test.
        Using main As Form2 = framework.GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app)
            Assert.True(app.SaveMySettingsOnExit)
            Assert.Equal("Except", main.Text)
            Assert.IsType(Of Bitmap)(main.rmnWindows.LargeImage)
            Assert.Equal({"&Home", "&Underwriting and Claims", "&Accounts", "&Reinsurance", "&Transactions", "&Administration"},
                         main.rbnMain.Tabs.Select(Function(tab) tab.Text))
            Assert.Equal({"Miscellaneous", "Reporting", "Main Menu", "Finance Group"},
                         main.RBTabHome.Groups.Select(Function(group) group.Text))
            Assert.Equal({"Table Files", "System Administration", "Main Menu", "Finance Group"},
                         main.rbTabTableFiles.Groups.Select(Function(group) group.Text))
        End Using
    End Sub

    <Fact>
    Public Sub EachDoubleClickOpensAnOwnedRibbonForm1()
        Using main As New Form2()
            doubleClick.Invoke(main, {EventArgs.Empty})
            doubleClick.Invoke(main, {EventArgs.Empty})
            ' Two double-clicks must give two owned forms, which shows that each double-click
            ' opens a new RibbonForm1 rather than reusing the first.
            Assert.Equal(2, main.OwnedForms.Length)
            For Each opened As RibbonForm1 In main.OwnedForms
                Assert.Same(main, opened.Owner)
                Assert.Same(main, opened.MasterForm)
                ' Owned forms are disposed one by one inside the loop, before Using disposes the
                ' owner.
                opened.Dispose()
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ClosingTheMainWindowEndsTheProgram()
        Dim app As New Global.ExceptionDemo.My.MyApplication()
        Dim shutDown As Boolean
        AddHandler app.Shutdown, Sub() shutDown = True
        AddHandler app.Startup,
            Sub()
                ' The timer is created in Startup, so it can only tick once Run's message loop is
                ' pumping and Form2 is open, about 200 ms later.
                Dim timer As New Timer With {.Interval = 200, .Enabled = True}
                AddHandler timer.Tick,
                    Sub()
                        ' Disposing on the first tick makes the timer fire just once.
                        timer.Dispose()
                        Dim main As Form2 = Application.OpenForms.OfType(Of Form2)().Single()
                        ' An owned RibbonForm1 is opened before the close, so the test checks that
                        ' the program still ends while a child window is open.
                        doubleClick.Invoke(main, {EventArgs.Empty})
                        main.Close()
                    End Sub
            End Sub
        ' Run blocks until the application shuts down, so the flag can be checked straight after
        ' it returns.
        app.Run({})
        Assert.True(shutDown)
    End Sub
End Class

''' <summary> Base form, should be used as the base for all forms </summary>
''' <remarks> Used to restore minimized or maximized windows to prev size.
''' This process is only required for forms whose MinimizeBox/MaximizeBox properties have been disabled </remarks>
Public Class RibbonForm1

    ''' The name of the code area where an error has occurred 
    Dim sProgress As String
    ''' <summary>
    ''' Set while RestoreSize runs so the SizeChanged events its own WindowState, position and size
    ''' changes raise are ignored instead of handled again.
    ''' </summary>
    Dim bRestoring As Boolean = False
    ''' Holds status of maximized to skip rest of function after minimization until return to normal
    Public bMaximized As Boolean = False
    ''' <summary> Original form window height </summary>
    ''' <remarks> These values must be saved before form operations are performed - or Initialization before normal case postition</remarks>
    Public iOrigHeight As Integer
    Public iOrigWidth As Integer
    Public iOrigX As Integer
    Public iOrigY As Integer
    Private bMinimized As Boolean = False
    Public MasterForm As Form

    ''' <summary>
    ''' Acts only after a maximize or minimize was handled, and never while a restore is already
    ''' running.
    ''' </summary>
    Public Sub RestoreSize()
        If (bMaximized Or bMinimized) And Not bRestoring Then
            bRestoring = True
            ' Returns to Normal before the bounds are set, so the saved bounds apply to the normal
            ' window. sProgress names the last step that completed.
            Me.WindowState = FormWindowState.Normal : sProgress = "Restore = FormWindowState - Set"
            Me.Top = iOrigY : sProgress = "Restore = Top - Set"
            Me.Left = iOrigX : sProgress = "Restore = Left - Set"
            Me.Width = iOrigWidth : sProgress = "Restore = Width - Set"
            Me.Height = iOrigHeight : sProgress = "Restore = Height - Set"
            ' Flags are cleared only after all saved bounds are applied.
            Me.bMaximized = False : sProgress = "Restore = bMaximized - Set"
            Me.bMinimized = False : sProgress = "Restore = bMinimized - Set"
            bRestoring = False
        End If
    End Sub

    ''' <summary>
    ''' Returns this form's index among the parent's MDI children, e.g. 2 for the third child.
    ''' Returns 0 when there is no parent form.
    ''' </summary>
    Private Function GetMinLocation() As Integer
        Dim iCount As Integer = 0
        If Me.ParentForm IsNot Nothing Then
            For Each chForm As Form In Me.ParentForm.MdiChildren
                If chForm Is Me Then
                    Exit For
                Else
                    iCount = iCount + 1
                End If
            Next
        End If
        Return iCount
    End Function

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Modal forms are never repositioned here.
    ''' </summary>
    Private Sub RibbonForm1_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
        If Not bRestoring Then

            Dim sWindowState As String

            If Not Me.Modal Then
                ' Turned off again at the end of the minimize branch, so each size change
                ' re-enables it first.
                Me.MinimizeBox = True  '  Need enabled to give correct return status to Isminimized

                ' Runs only once per maximize. A repeated Maximized state while either flag is set
                ' falls through to the restore branch.
                If Me.WindowState = FormWindowState.Maximized And Not bMaximized And Not bMinimized Then

                    Try
                        sWindowState = "MAXIMIZED"
                        ' RestoreBounds is read before leaving Maximized, while it still holds the
                        ' normal-state bounds.
                        Me.iOrigHeight = Me.RestoreBounds.Height : sProgress = "Maximize = iOrigHeight - Set"
                        Me.iOrigWidth = Me.RestoreBounds.Width : sProgress = "Maximize = iOrigWidth - Set"
                        Me.iOrigX = Me.RestoreBounds.Left : sProgress = "Maximize = iOrigX - Set"
                        Me.iOrigY = Me.RestoreBounds.Top : sProgress = "Maximize = iOrigY - Set"
                        Me.WindowState = FormWindowState.Normal : sProgress = "Maximize = WindowState - Set"
                        Me.Top = 0 : sProgress = "Maximize = Top - Set"
                        Me.Left = 0 : sProgress = "Maximize = Left - Set"
                        If Me.Owner IsNot Nothing Then
                            ' Leaves a 20 pixel margin, e.g. an owner 1000 wide gives a width of
                            ' 980.
                            Me.Width = Me.Owner.Width - 20 : sProgress = "Maximize = Width - Set"
                            Me.Height = Me.Owner.Height - 20 : sProgress = "Maximize = Height - Set"
                        End If
                        Me.bMaximized = True : sProgress = "Maximize = bMaximized - Set"
                        Me.bMinimized = False : sProgress = "Maximize = bMinimized - Set"
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try

                ElseIf Me.WindowState = FormWindowState.Minimized Then

                    Try
                        sWindowState = "MINIMIZED"
                        Me.iOrigHeight = Me.RestoreBounds.Height : sProgress = "Minimize = iOrigHeight - Set"
                        Me.iOrigWidth = Me.RestoreBounds.Width : sProgress = "Minimize = iOrigWidth - Set"
                        Me.iOrigX = Me.RestoreBounds.Left : sProgress = "Minimize = iOrigX - Set"
                        Me.iOrigY = Me.RestoreBounds.Top : sProgress = "Minimize = iOrigY - Set"
                        Me.WindowState = FormWindowState.Normal : sProgress = "Minimize = FormWindowState - Set"
                        Dim iTop As Integer = 10
                        Dim iLeft As Integer = 10

                        ' Stacks minimized children 50 pixels apart, e.g. index 2 gives a top of
                        ' 110.
                        iTop = iTop + 50 * Me.GetMinLocation

                        ' Past the window's height less 100, wraps into the next column, one collapsed
                        ' width to the right. A window under 110 pixels tall has no room below Top 10.
                        Do While iTop > Me.Height - 100 And Me.Height >= 110
                            iTop = iTop - (Me.Height - 100)
                            iLeft = CInt(iLeft + If(Me.Owner Is Nothing, Me.Width, Me.Owner.Width / 3))
                        Loop
                        sProgress = "Minimize = Calculate New Location"
                        Me.Height = 1 : sProgress = "Minimize = Height - Set"
                        If Me.Owner IsNot Nothing Then
                            ' A third of the owner's width, e.g. 900 gives 300.
                            Me.Width = CInt(Me.Owner.Width / 3) : sProgress = "Minimize = Width - Set"
                        End If
                        Me.Top = iTop : sProgress = "Minimize = Top - Set"
                        Me.Left = iLeft : sProgress = "Minimize = Left - Set"
                        Me.bMinimized = True : sProgress = "Minimize = bMinimized - Set"

                        Me.bMaximized = False : sProgress = "Minimize = Maximized - Set"
                        ' Focus moves to the owner so the collapsed window does not keep it.
                        Dim fForm As Form = Me.Owner
                        Me.MinimizeBox = False : sProgress = "Minimize = Minimize - Set"
                        If Not fForm Is Nothing Then
                            fForm.Focus()
                            fForm.BringToFront()
                        End If
                        sProgress = "Minimize = Focus - Set"
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try

                ElseIf Me.bMaximized Or Me.bMinimized Then
                    sWindowState = "RESTORED"
                    Try
                        Me.RestoreSize()
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                End If

            End If

        End If
    End Sub

End Class

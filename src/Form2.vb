''' <summary>
''' Each double-click opens a new modeless RibbonForm1, with this form set as its MasterForm and
''' owner.
''' </summary>
Public Class Form2

    Private Sub Form2_DoubleClick(sender As Object, e As EventArgs) Handles Me.DoubleClick
        Dim mF As New RibbonForm1
        mF.MasterForm = Me
        ' Passing Me makes this form the owner window.
        mF.Show(Me)

    End Sub
End Class

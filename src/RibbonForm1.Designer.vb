<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RibbonForm1
    Inherits C1.Win.C1Ribbon.C1RibbonForm

    ''' <summary> Needed for Designer support (including inheritance into the designer) </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary> Required designer variable. </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary> Required method for Designer support - do not modify the contents of this method with the code editor. </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Text = "RibbonForm1"
    End Sub

End Class

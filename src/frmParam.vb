' Form that tracks whether it has been activated yet.
Imports VB = Microsoft.VisualBasic
Partial Public Class frmParam
    Inherits System.Windows.Forms.Form

    Dim bFirstStart As Boolean = True

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub frmParam_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Each activation clears the flag, so it is True only before the first one.
        bFirstStart = False
    End Sub
End Class

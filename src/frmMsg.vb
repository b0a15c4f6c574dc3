' The modal "reading card" box that frmVIP shows while the card reader's port is open.
Public Class frmMsg

    ' Closes the box once the card is read. frmVIP calls it from the serial port's thread and
    ' again on the UI thread, so a call from another thread is handed to the box's own thread,
    ' and a box that is not shown is left alone.
    Public Sub NeedClose()
        If Me.InvokeRequired Then
            Me.BeginInvoke(New MethodInvoker(AddressOf NeedClose))
        ElseIf Me.Visible Then
            Me.Close()
        End If
    End Sub
End Class

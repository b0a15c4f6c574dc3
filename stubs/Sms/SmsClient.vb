' Stand-in for the SMS gateway's client (the gateway is an outside service that can't be had
' here). It sends nothing: it records each message it is given, with the account it came with,
' in Sent and as a line of SmsOutbox.txt beside the program.
Namespace Sms
    Public Class SmsClient
        Public Shared ReadOnly Sent As New List(Of String)

        Private ReadOnly _account As String
        Private ReadOnly _password As String

        Public Sub New(ByVal account As String, ByVal password As String)
            _account = account
            _password = password
        End Sub

        ' Records the message; returns False without an account, as a gateway would refuse it.
        Public Function Send(ByVal phone As String, ByVal text As String, ByVal kind As Integer) As Boolean
            If String.IsNullOrEmpty(_account) OrElse String.IsNullOrEmpty(_password) Then Return False
            Dim line As String = String.Join(vbTab, Now.ToString("yyyy/MM/dd HH:mm:ss"), _account, phone, kind.ToString(), text)
            SyncLock Sent
                Sent.Add(line)
                IO.File.AppendAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SmsOutbox.txt"), line & Environment.NewLine)
            End SyncLock
            Return True
        End Function
    End Class
End Namespace

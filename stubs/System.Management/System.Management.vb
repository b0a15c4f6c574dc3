' Stand-in for System.Management (WMI, a Windows service; Mono's build of the assembly throws
' NotImplementedException from ManagementObjectSearcher.Get and InvokeMethod). It answers the one
' query the program makes, SELECT * FROM Win32_Printer, from the printers the system's printing
' service reports (System.Drawing.Printing.PrinterSettings.InstalledPrinters), one object per
' printer with its Name property. SetDefaultPrinter makes the printer the user's default with
' CUPS' lpoptions -d and returns its exit code, 0 on success, as Win32_Printer's method does.
' Dispose releases nothing, as these objects hold no native resource here.

Namespace System.Management
    Public Class ObjectQuery
        Public Property QueryString As String

        Public Sub New(ByVal query As String)
            QueryString = query
        End Sub
    End Class

    Public Class ManagementObjectSearcher
        Inherits ComponentModel.Component

        Private ReadOnly _query As ObjectQuery

        Public Sub New(ByVal query As String)
            Me.New(New ObjectQuery(query))
        End Sub

        Public Sub New(ByVal query As ObjectQuery)
            _query = query
        End Sub

        ' Runs the query. Only SELECT * FROM Win32_Printer is known; any other class is refused.
        Public Function [Get]() As ManagementObjectCollection
            Dim words() As String = _query.QueryString.Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
            If words.Length <> 4 OrElse Not words(0).Equals("SELECT", StringComparison.OrdinalIgnoreCase) OrElse words(1) <> "*" OrElse
               Not words(2).Equals("FROM", StringComparison.OrdinalIgnoreCase) OrElse Not words(3).Equals("Win32_Printer", StringComparison.OrdinalIgnoreCase) Then
                Throw New ManagementException("Invalid query: " & _query.QueryString)
            End If
            Dim printers As New List(Of ManagementObject)
            For Each name As String In PrinterSettings.InstalledPrinters
                printers.Add(New ManagementObject(name))
            Next
            Return New ManagementObjectCollection(printers)
        End Function
    End Class

    Public Class ManagementObjectCollection
        Implements IEnumerable(Of ManagementObject), IDisposable

        Private ReadOnly _items As List(Of ManagementObject)

        Friend Sub New(ByVal items As List(Of ManagementObject))
            _items = items
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of ManagementObject) Implements IEnumerable(Of ManagementObject).GetEnumerator
            Return _items.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As Collections.IEnumerator Implements Collections.IEnumerable.GetEnumerator
            Return _items.GetEnumerator()
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    ' A Win32_Printer instance; WMI property names are not case-sensitive.
    Public Class ManagementObject
        Inherits ComponentModel.Component

        Private ReadOnly _name As String

        Friend Sub New(ByVal name As String)
            _name = name
        End Sub

        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                If propertyName.Equals("Name", StringComparison.OrdinalIgnoreCase) Then Return _name
                Throw New ManagementException("Not found: " & propertyName)
            End Get
        End Property

        Public Function InvokeMethod(ByVal methodName As String, ByVal args() As Object) As Object
            If Not methodName.Equals("SetDefaultPrinter", StringComparison.OrdinalIgnoreCase) Then Throw New ManagementException("Invalid method: " & methodName)
            Dim psi As New Diagnostics.ProcessStartInfo("lpoptions", "-d """ & _name & """")
            psi.UseShellExecute = False
            psi.RedirectStandardOutput = True
            Using p As Diagnostics.Process = Diagnostics.Process.Start(psi)
                p.StandardOutput.ReadToEnd()
                p.WaitForExit()
                Return CUInt(p.ExitCode)
            End Using
        End Function
    End Class

    Public Class ManagementException
        Inherits Exception

        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class
End Namespace

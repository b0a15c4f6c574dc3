''' <summary>
''' Holds program-wide shared state as public module fields: four hashtables and four queues for
''' tags, parallel four-element arrays, and single reader and scan settings.
''' </summary>
Module LLRP

    Public TagHashList1 As New Hashtable
    Public TagHashList2 As New Hashtable
    Public TagHashList3 As New Hashtable
    Public TagHashList4 As New Hashtable
    Public TagQueueTask1 As New Queue
    Public TagQueueTask2 As New Queue
    Public TagQueueTask3 As New Queue
    Public TagQueueTask4 As New Queue
    ''' <summary>
    ''' Upper bound 3 gives each array four elements, indexes 0 to 3, the same count as the four
    ''' hashtables and queues above.
    ''' </summary>
    Public gTagNow(3) As String '這裡只是用來存checktagnow
    Public gTagDateNow(3) As DateTime
    Public gAntConn(3) As String
    Public gOperMode(3) As Byte
    Public gEnSensor(3) As Byte
    Public gSensorNow(3) As Boolean
    Public gIsConnect As Boolean
    Public gReaderID1 As Integer
    Public gReaderIP1 As String
    Public gScanTime As Integer
    Public gJustMember As Byte
    Public gLLRP_RemoteIP(3) As String
    Public gResetTagTimeMin As Integer
    Public gSingleOldTag As Byte
End Module

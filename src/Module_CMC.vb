''' <summary>
''' Builds Modbus RTU request frames as uppercase hex strings and turns them into bytes for sending
''' over a serial port. Load_CMC_Data precomputes two fixed query frames for each of 32 stations,
''' and SendCMC_Common builds single-register write frames for named commands. Both append the
''' two-byte CRC from MODUBS_CRC, low byte first. CSendStringCMC then converts a finished hex frame
''' into a byte array. The module-level queues, hashtables and arrays are shared state that any part
''' of the program can read or change.
''' </summary>
Module Module_CMC
    Public gCMC_ForceControl As New Hashtable '강제동작여부판단

    Public gCMC_ForceUpDownCount As New Hashtable '강제동작대기명령수 체크용
    Public gCMC_Send_Queue As New Queue '전송하고자하는 명령
    ''' <summary>
    ''' Each of these four arrays has 32 slots, indexed 0 to 31 for stations 1 to 32. The _Init
    ''' arrays hold frames without a CRC, and the other two hold the same frames with the CRC
    ''' appended.
    ''' </summary>
    Public gCheck_CMC_Init(31) As String    'PLC로 부터 수신데이터;
    Public gCheck_CMC_Init_20(31) As String    'PLC로 부터 수신데이터;
    Public gCheck_CMC(31) As String    'PLC로 부터 수신데이터;
    Public gCheck_CMC_20(31) As String    'PLC로 부터 수신데이터;
    Public gCMC_Count As Integer
    Public gCMC_Count_Index As Integer
    Public gCMC_SendByte() As Byte
    Public gCMC_Com As Integer '포트번호

    Public gEV_Need_Done As New Queue '꼬임방지
    Public gEV_Need_Done_List As New Hashtable '꼬임방지
    Public gIsRead20 As Boolean
    ''' <summary>
    ''' Computes the standard Modbus CRC-16, starting from 0xFFFF and using the reflected polynomial
    ''' 0xA001. The 16-bit register is kept as two separate bytes. The result is returned as {low,
    ''' high}, the order in which Modbus transmits it. An empty array skips the loop and returns FF
    ''' FF.
    ''' </summary>
    Function MODUBS_CRC(ByVal Data() As Byte) As Byte()

        Dim LowCRC As Byte
        Dim HighCRC As Byte

        Dim AL As Byte
        Dim AH As Byte
        Dim BL As Byte
        Dim BH As Byte
        Dim i As Integer
        Dim j As Integer

        Dim Value(1) As Byte
        Try
            LowCRC = &HFF          'LO CRC 레지스터에 0xFFFF
            HighCRC = &HFF          'HI CRC 레지스터에 0xFFFF
            AL = &H1               'LO AL 레지스터에 0xA001
            AH = &HA0                'HI AH 레지스터에 0xA001
            For i = 0 To UBound(Data)
                LowCRC = CType(LowCRC Xor Data(i), Byte)        'LO CRC 레지스터와 PDU LO Byte를 XOR 연산
                For j = 0 To 7
                    ' Both bytes are saved before shifting. BL's low bit must carry into LowCRC's
                    ' top bit, and BH's low bit is the register's low bit, which decides whether
                    ' to XOR.
                    BL = HighCRC          'HI CRC 레지스터 값을 BL, BH에 임시
                    BH = LowCRC
                    ' Together with the carry below, these two integer divisions act as one 16-bit
                    ' right shift across the byte pair.
                    HighCRC = CType(HighCRC \ 2, Byte)       'HI CRC 레지스터를 오른쪽으로 Shift
                    LowCRC = CType(LowCRC \ 2, Byte)      'LO CRC 레지스터를 오른쪽으로 Shift
                    If (BL And &H1) = &H1 Then                'HI CRC 오른쪽 Shift 되기전 LSB가 1이었다면
                        LowCRC = CType(LowCRC Or &H80, Byte)             'LO CRC 레지스터 MSB를 1로 설정
                    End If
                    If (BH And &H1) = &H1 Then                'LO CRC 오른쪽 Shift 되기전 LSB가 1이었다면
                        HighCRC = CType(HighCRC Xor AH, Byte)            'HI CRC 레지스터와 0xA0 XOR연산
                        LowCRC = CType(LowCRC Xor AL, Byte)                  'LO CRC 레지스터와 0x01 XOR연산
                    End If
                Next
            Next
            Value(0) = CType(LowCRC, Byte)                 'LO CRC 값 Return
            Value(1) = CType(HighCRC, Byte)
        Catch ex As System.Exception
        End Try
        Return Value
    End Function
    ''' <summary>
    ''' sID must be exactly two hex digits, because the six bytes for the CRC are read from fixed
    ''' two-character offsets. An unknown sComm leaves the result empty. For example, sID "01" with
    ''' "ForceUp" parses 01 06 00 20 00 01 and returns those 12 characters followed by four CRC hex
    ''' digits.
    ''' </summary>
    Function SendCMC_Common(ByVal sID As String, ByVal sComm As String) As String
        Dim SendData As String = ""
        Dim sData(5) As Byte
        Try

            Dim result() As Byte
            ' Each case differs only in its fixed suffix. "PayDown" writes a different register
            ' address from the other five commands.
            Select Case sComm
                Case "ForceUp"
                    '강제열기
                    SendData = sID & "0600200001"

                    For iIndex As Integer = 0 To 5
                        sData(iIndex) = Convert.ToInt32(Mid(SendData, iIndex * 2 + 1, 2), 16)
                    Next
                    result = MODUBS_CRC(sData)

                    SendData = SendData & UCase(result(0).ToString("X2")) & UCase(result(1).ToString("X2"))
                Case "ForceDown"
                    '강제닫기
                    SendData = sID & "0600200002"


                    For iIndex As Integer = 0 To 5
                        sData(iIndex) = Convert.ToInt32(Mid(SendData, iIndex * 2 + 1, 2), 16)
                    Next
                    result = MODUBS_CRC(sData)

                    SendData = SendData & UCase(result(0).ToString("X2")) & UCase(result(1).ToString("X2"))
                Case "Normal"
                    '명령 클리어'전체설정
                    SendData = sID & "0600200003"

                    For iIndex As Integer = 0 To 5
                        sData(iIndex) = Convert.ToInt32(Mid(SendData, iIndex * 2 + 1, 2), 16)
                    Next
                    result = MODUBS_CRC(sData)

                    SendData = SendData & UCase(result(0).ToString("X2")) & UCase(result(1).ToString("X2"))
                Case "ForceStop"
                    '강제정지
                    SendData = sID & "0600200004"

                    For iIndex As Integer = 0 To 5
                        sData(iIndex) = Convert.ToInt32(Mid(SendData, iIndex * 2 + 1, 2), 16)
                    Next
                    result = MODUBS_CRC(sData)

                    SendData = SendData & UCase(result(0).ToString("X2")) & UCase(result(1).ToString("X2"))

                Case "Close"
                    SendData = sID & "0600200005"

                    For iIndex As Integer = 0 To 5
                        sData(iIndex) = Convert.ToInt32(Mid(SendData, iIndex * 2 + 1, 2), 16)
                    Next
                    result = MODUBS_CRC(sData)

                    SendData = SendData & UCase(result(0).ToString("X2")) & UCase(result(1).ToString("X2"))
                Case "PayDown"
                    '긴급오픈
                    SendData = sID & "0600270003"

                    For iIndex As Integer = 0 To 5
                        sData(iIndex) = Convert.ToInt32(Mid(SendData, iIndex * 2 + 1, 2), 16)
                    Next
                    result = MODUBS_CRC(sData)

                    SendData = SendData & UCase(result(0).ToString("X2")) & UCase(result(1).ToString("X2"))
            End Select

        Catch ex As System.Exception
        End Try
        Return SendData
    End Function
    ''' <summary>
    ''' Fills all four gCheck arrays and must run before any of them are read. If one station
    ''' throws, the catch inside the loop means only that station's entries are skipped.
    ''' </summary>
    Public Sub Load_CMC_Data()
        Dim i As Integer
        Dim dummy(5) As Byte
        For i = 0 To 31
            Try
                ' The station number is written as two decimal digits but later parsed as hex. For
                ' example, i = 9 gives "10", which becomes address byte 16.
                gCheck_CMC_Init(i) = Right("0" & CType(i + 1, String), 2) & "1300100005"
                gCheck_CMC_Init_20(i) = Right("0" & CType(i + 1, String), 2) & "1300200001"
                '---------- Init---------------------------------------
                ' ------crc--------
                For ii As Integer = 0 To 5
                    dummy(ii) = Convert.ToInt32(Mid(gCheck_CMC_Init(i), ii * 2 + 1, 2), 16)
                Next
                ' dummy is reused for both frames. All six bytes are overwritten before each CRC,
                ' so no data is carried over.
                Dim tmp_result() As Byte = MODUBS_CRC(dummy)
                gCheck_CMC(i) = gCheck_CMC_Init(i) & UCase(tmp_result(0).ToString("X2")) & UCase(tmp_result(1).ToString("X2"))

                For ii As Integer = 0 To 5
                    dummy(ii) = Convert.ToInt32(Mid(gCheck_CMC_Init_20(i), ii * 2 + 1, 2), 16)
                Next
                tmp_result = MODUBS_CRC(dummy)
                gCheck_CMC_20(i) = gCheck_CMC_Init_20(i) & UCase(tmp_result(0).ToString("X2")) & UCase(tmp_result(1).ToString("X2"))


                '------------------------------------------
            Catch ex As System.Exception
            End Try
        Next
    End Sub
    ''' <summary>
    ''' The returned array is the same one the loop fills, because it is assigned before the loop.
    ''' If parsing fails partway, for example on an odd-length string whose final index exceeds the
    ''' array, the caller gets a partly filled array.
    ''' </summary>
    Public Function CSendStringCMC(ByVal sData As String) As Byte()

        Try
            Dim iCount As Integer

            Dim bTempbuf((Len(sData) \ 2) - 1) As Byte

            CSendStringCMC = bTempbuf

            For iCount = 1 To Len(sData) Step 2

                bTempbuf(iCount \ 2) = Val("&H" & Mid(sData, iCount, 2))

            Next

        Catch e As Exception

        End Try
    End Function
    ''' <summary>
    ''' Divides by 2 repeatedly, prepending each remainder. For example, 5 gives "101", which is
    ''' padded to "00000101". Zero or negative input leaves the string empty, so the result is
    ''' "00000000". Values above 255 keep all their digits.
    ''' </summary>
    Function TenToBin(ByVal iTenValue As Integer) As String

        Dim iBinValue As String


        While iTenValue > 0


            iBinValue = (iTenValue Mod 2) & iBinValue 'rightishift

            iTenValue \= 2
        End While

        If Len(iBinValue) < 8 Then

            iBinValue = Right("00000000" & iBinValue, 8)
        End If

        TenToBin = iBinValue

    End Function
    ''' <summary>
    ''' Parses the hex text with Val, then converts it to binary the same way as TenToBin. Results
    ''' of up to four digits are left-padded to four, so "A" becomes "1010" and empty input becomes
    ''' "0000". Longer results are not cut.
    ''' </summary>
    Function HexToBin(ByVal iHexValue As String) As String


        Dim iTenValue As Integer
        Dim iBinValue As String

        iTenValue = Val("&H" & iHexValue)


        While iTenValue > 0
            iBinValue = (iTenValue Mod 2) & iBinValue 'rightishift

            iTenValue \= 2
        End While

        If Len(iBinValue) < 5 Then
            iBinValue = Right("0000" & iBinValue, 4)

        End If
        HexToBin = iBinValue

    End Function
End Module

Imports System.Net
Imports System.Security.Cryptography
Imports System.Xml.Linq
Imports ZenveNo

' MOD2 to MOD5: the public routines of EInvoiceModule, Module_CMC and Module1, called with what a
' caller gives them. Files are named with the program's backslash paths and read back the same
' way, so they are found with MONO_IOMAP=all (as the program runs) and without it.
Public Class ModuleTests
    Implements IDisposable

    Private ReadOnly _root As String = IO.Path.Combine(IO.Path.GetTempPath(), "zenveno-mod-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly _inv As String = IO.Path.Combine(_root, "inv")
    Private ReadOnly _ftp As New List(Of Process)

    Public Sub New()
        TestProgram.Start()
        Shown.Clear()
        Answers.Clear()
        For Each kind As String In {"C0401", "D0401", "C0501", "C0701"}
            IO.Directory.CreateDirectory(IO.Path.Combine(_inv, kind, "SRC"))
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each p As Process In _ftp
            p.Kill()
            p.WaitForExit()
        Next
        IO.Directory.Delete(_root, True)
    End Sub

    ' ---------------------------------------------------------------- MOD2 e-invoice XML

    ' Parking 2 h at 30 and a day pass at 45: 105 with 5% tax inside, so sales 100 and tax 5.
    Private Shared Function Invoice() As Invoice0401
        Return New Invoice0401 With {.sInvoiceNumber = "AB12345678", .sInvoiceDate = "20260314", .sInvoiceTime = "10:20:30",
            .sSellerIdentifier = "12345678", .sSellerName = "Park", .sAddress = "Road 1", .sTelephoneNumber = "021234",
            .sBuyerIdentifier = "0000000000", .sInvoiceType = "07", .sDonateMark = "0", .sPrintMark = "Y", .sRandomNumber = "1234",
            .sSalesAmount = "100", .sFreeTaxSalesAmount = "0", .sZeroTaxSalesAmount = "0", .sTaxType = "1", .sTaxRate = "0.05",
            .sTaxAmount = "5", .sTotalAmount = "105"}
    End Function

    Private Shared Function Lines() As Detail0401()
        Return {New Detail0401 With {.sDescription = "Parking", .sQuantity = "2", .sUnitPrice = "30", .sAmount = "60", .sSequenceNumber = "1"},
                New Detail0401 With {.sDescription = "Day pass", .sQuantity = "1", .sUnitPrice = "45", .sAmount = "45", .sSequenceNumber = "2"}}
    End Function

    ' The values of the elements with this name, anywhere in the document.
    Private Shared Function Values(ByVal doc As XDocument, ByVal name As String) As String()
        Return doc.Descendants().Where(Function(e) e.Name.LocalName = name).Select(Function(e) e.Value).ToArray()
    End Function

    ' Reads a file by the program's own path (XDocument.Load would take a name as a URI).
    Private Shared Function ReadXml(ByVal file As String) As XDocument
        Using s As IO.Stream = IO.File.OpenRead(file)
            Return XDocument.Load(s)
        End Using
    End Function

    Private Shared Function Load(ByVal file As String, ByVal root As String, ByVal kind As String) As XDocument
        Dim doc As XDocument = ReadXml(file)
        Assert.Equal(XName.Get(root, "urn:GEINV:eInvoiceMessage:" & kind & ":3.1"), doc.Root.Name)
        Assert.True(doc.Descendants().All(Function(e) e.Name.NamespaceName = doc.Root.Name.NamespaceName))
        Return doc
    End Function

    ' MOD2: each builder writes its message under the path given, named as its caller expects.
    <Fact>
    Public Sub MOD2_EInvoiceXml_WritesEachMessage()
        Assert.Equal("", gXML0401(Invoice(), Lines(), _inv))
        Dim c0401 As XDocument = Load(_inv & "\C0401\SRC\AB12345678.XML", "Invoice", "C0401")
        Assert.Equal({"60", "45"}, c0401.Descendants().Where(Function(e) e.Name.LocalName = "ProductItem").Select(Function(e) e.Elements().Single(Function(x) x.Name.LocalName = "Amount").Value).ToArray())
        Assert.Equal({"100", "5", "105"}, {Values(c0401, "SalesAmount")(0), Values(c0401, "TaxAmount")(0), Values(c0401, "TotalAmount")(0)})
        Assert.Equal({"12345678", "0000000000"}, Values(c0401, "Identifier"))
        Assert.Equal({"1", "2"}, Values(c0401, "SequenceNumber"))

        ' The Boolean variant writes straight into the path, one ProductItem per line as well.
        OnUi(Sub() Assert.True(gXML0401_2(Invoice(), Lines(), _inv)))
        Dim c0401b As XDocument = Load(_inv & "\AB12345678.XML", "Invoice", "C0401")
        Assert.Equal(2, Values(c0401b, "ProductItem").Length)
        Assert.Equal({"Parking", "Day pass"}, Values(c0401b, "Description"))

        ' An allowance of 20 (tax 1) against the invoice: its one item is also its totals.
        Dim allowance As New Allowance_D0401 With {.sAllowanceNumber = "AL0001", .sAllowanceDate = "20260315", .sSellerIdentifier = "12345678",
            .sBuyerIdentifier = "0000000000", .sOriginalInvoiceDate = "20260314", .sOriginalInvoiceNumber = "AB12345678",
            .sOriginalDescription = "Parking", .sQuantity = "1", .sUnitPrice = "20", .sAmount = "20", .sTax = "1"}
        Assert.Equal("", gXML_D0401(allowance, _inv))
        Dim d0401 As XDocument = Load(_inv & "\D0401\SRC\AL0001.XML", "Allowance", "D0401")
        Assert.Equal({"2", "1", "1", "1", "20"}, {Values(d0401, "AllowanceType")(0), Values(d0401, "TaxType")(0), Values(d0401, "AllowanceSequenceNumber")(0), Values(d0401, "TaxAmount")(0), Values(d0401, "TotalAmount")(0)})
        ' A second allowance against the same invoice gets its own file beside the first.
        allowance.sAllowanceNumber = "AL0002"
        Assert.Equal("", gXML_D0401(allowance, _inv))
        Assert.Equal({"AL0001", "AL0002"}, {Values(ReadXml(_inv & "\D0401\SRC\AL0001.XML"), "AllowanceNumber")(0), Values(ReadXml(_inv & "\D0401\SRC\AL0002.XML"), "AllowanceNumber")(0)})

        Dim cancel As New CancelInvoice0501 With {.sCancelInvoiceNumber = "AB12345678", .sInvoiceDate = "20260314", .sBuyerIdentifier = "0000000000",
            .sSellerIdentifier = "12345678", .sCancelDate = "20260316", .sCancelTime = "09:00:00", .sCancelReason = "Wrong fee"}
        Assert.Equal("", gXML0501(cancel, _inv))
        Dim c0501 As XDocument = Load(_inv & "\C0501\SRC\Cancel_AB12345678.XML", "CancelInvoice", "C0501")
        Assert.Equal({"CancelInvoiceNumber", "InvoiceDate", "BuyerId", "SellerId", "CancelDate", "CancelTime", "CancelReason"}, c0501.Root.Elements().Select(Function(e) e.Name.LocalName).ToArray())

        Dim void As New VoidInvoice0701 With {.sVoidInvoiceNumber = "AB12345678", .sInvoiceDate = "20260314", .sBuyerIdentifier = "0000000000",
            .sSellerIdentifier = "12345678", .sVoidDate = "20260316", .sVoidTime = "09:00:00", .sVoidReason = "Reissue", .sReMark = "lane 2"}
        Assert.Equal("", gXML0701(void, _inv))
        Dim c0701 As XDocument = Load(_inv & "\C0701\SRC\Void_AB12345678.XML", "VoidInvoice", "C0701")
        Assert.Equal({"Reissue", "lane 2"}, {Values(c0701, "VoidReason")(0), Values(c0701, "ReMark")(0)})
    End Sub

    ' Carrier elements only with a carrier type, NPOBAN only for a donation; a reissued number
    ' replaces its file.
    <Fact>
    Public Sub EInvoice_CarrierDonationAndReissue()
        Dim inv As Invoice0401 = Invoice()
        Assert.Equal("", gXML0401(inv, Lines(), _inv))
        Dim plain As XDocument = ReadXml(_inv & "\C0401\SRC\AB12345678.XML")
        Assert.Empty(Values(plain, "CarrierType"))
        Assert.Empty(Values(plain, "NPOBAN"))

        inv.sCarrierType = "3J0002" : inv.sCarrierId1 = "/ABC1234" : inv.sCarrierId2 = "/ABC1234"
        inv.sDonateMark = "1" : inv.sNPOBAN = "8585" : inv.sTotalAmount = "210"
        Assert.Equal("", gXML0401(inv, Lines(), _inv))
        Dim full As XDocument = ReadXml(_inv & "\C0401\SRC\AB12345678.XML")
        Assert.Equal({"3J0002", "/ABC1234", "/ABC1234", "8585", "210"}, {Values(full, "CarrierType")(0), Values(full, "CarrierId1")(0), Values(full, "CarrierId2")(0), Values(full, "NPOBAN")(0), Values(full, "TotalAmount")(0)})
    End Sub

    ' Optional elements are left out when empty; a missing folder or no detail array comes back
    ' as the builder's error text (gXML0401_2: a message box and False).
    <Fact>
    Public Sub EInvoice_OptionalElementsAndErrors()
        Dim cancel As New CancelInvoice0501 With {.sCancelInvoiceNumber = "AB00000001", .sCancelReason = "x", .sReturnTaxDocumentNumber = "R1", .sReMark = ""}
        Assert.Equal("", gXML0501(cancel, _inv))
        Dim c0501 As XDocument = ReadXml(_inv & "\C0501\SRC\Cancel_AB00000001.XML")
        Assert.Equal({"R1"}, Values(c0501, "ReturnTaxDocumentNumber"))
        Assert.Empty(Values(c0501, "ReMark"))
        Assert.Equal("", gXML0701(New VoidInvoice0701 With {.sVoidInvoiceNumber = "AB00000001"}, _inv))
        Assert.Empty(Values(ReadXml(_inv & "\C0701\SRC\Void_AB00000001.XML"), "ReMark"))

        Dim missing As String = IO.Path.Combine(_root, "none", "inv")
        Assert.StartsWith("C0401 Error = ", gXML0401(Invoice(), Lines(), missing))
        Assert.StartsWith("C0401 Error = ", gXML0401(Invoice(), Nothing, _inv))
        Assert.StartsWith("D0401 Error = ", gXML_D0401(New Allowance_D0401 With {.sOriginalInvoiceNumber = "A"}, missing))
        Assert.StartsWith("C0501 Error = ", gXML0501(cancel, missing))
        Assert.StartsWith("C0701 Error = ", gXML0701(New VoidInvoice0701, missing))
        OnUi(Sub() Assert.False(gXML0401_2(Invoice(), Lines(), missing)))
        Assert.Single(Shown)
    End Sub

    ' ---------------------------------------------------------------- MOD3 lock-unit frames

    ' MOD3: a command frame is ID, 06, register, value and the CRC-16/MODBUS low byte first; the
    ' polls for units 1-32 carry the unit number as its two digits, as the unit lists write it; the frame text turns into bytes
    ' whose CRC over the whole frame is 0.
    <Fact>
    Public Sub MOD3_LockUnitFrames()
        Assert.Equal("01060020000149C0", SendCMC_Common("01", "ForceUp"))
        Assert.Equal("0A060020000208BA", SendCMC_Common("0A", "ForceDown"))
        Load_CMC_Data()
        Assert.Equal("01130010000545CF", gCheck_CMC(0))
        Assert.Equal("0113002000014403", gCheck_CMC_20(0))
        Assert.Equal("101300100005468E", gCheck_CMC(9))
        Assert.Equal("32130020000141C0", gCheck_CMC_20(31))
        Dim frame() As Byte = CSendStringCMC("01060020000149C0")
        Assert.Equal(New Byte() {&H1, &H6, &H0, &H20, &H0, &H1, &H49, &HC0}, frame)
        Assert.Equal(New Byte() {&H49, &HC0}, MODUBS_CRC(frame.Take(6).ToArray()))
        Assert.Equal(New Byte() {0, 0}, MODUBS_CRC(frame))
    End Sub

    ' Each command's register and value; an unknown command gives no frame.
    <Fact>
    Public Sub CMC_CommandsAndOddInput()
        Assert.Equal("010600200003C801", SendCMC_Common("01", "Normal"))
        Assert.Equal("01060020000489C3", SendCMC_Common("01", "ForceStop"))
        Assert.Equal("0106002000054803", SendCMC_Common("01", "Close"))
        Assert.Equal("01060027000379C0", SendCMC_Common("01", "PayDown"))
        Assert.Equal("", SendCMC_Common("01", "Open"))
        Assert.Empty(CSendStringCMC(""))
        Assert.Equal(New Byte() {&H1, &H6}, CSendStringCMC("0106A"))
    End Sub

    ' ---------------------------------------------------------------- MOD4 open data and transfers

    ' Starts Debian's pyftpdlib on 127.0.0.1:port serving dir, user "park", password "pw".
    Private Function StartFtp(ByVal port As Integer, ByVal dir As String) As String
        IO.Directory.CreateDirectory(dir)
        Dim psi As New ProcessStartInfo("/usr/bin/python3", String.Format("-m pyftpdlib -i 127.0.0.1 -p {0} -w -d ""{1}"" -u park -P pw", port, dir))
        psi.UseShellExecute = False
        psi.RedirectStandardError = True
        psi.RedirectStandardOutput = True
        Dim p As Process = Process.Start(psi)
        _ftp.Add(p)
        p.BeginErrorReadLine()
        p.BeginOutputReadLine()
        For i As Integer = 1 To 100
            Try
                Using c As New Sockets.TcpClient("127.0.0.1", port)
                    Return dir
                End Using
            Catch ex As Sockets.SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
        Throw New InvalidOperationException("the FTP server did not start")
    End Function

    Private Function LocalFile(ByVal name As String, ByVal text As String) As String
        LocalFile = IO.Path.Combine(_root, name)
        IO.File.WriteAllText(LocalFile, text)
    End Function

    ' MOD4: the open-data XML, the space-info POST, and the FTP upload, UpData upload (fixed port
    ' 64109 on the settings' host), download and listing.
    <Fact>
    Public Sub MOD4_OpenDataAndTransfers()
        gPingTungCode = "PT001" : gParkName = "Central" : CarSpaceInfo(0) = 120 : gFreeCarSpace = 3
        Dim xmlFile As String = Application.StartupPath & "\Report\PingTung.XML"
        Try
            OnUi(Sub() Create_PT_CarSpace())
            Dim doc As XDocument = ReadXml(xmlFile)
            Assert.Equal(XName.Get("ParkingAvailabilityList", "https://traffic.transportdata.tw/standard/parking/schema/"), doc.Root.Name)
            Assert.Equal({"PT001", "Central", "120", "3", "120", "3"}, {Values(doc, "CarParkID")(0), Values(doc, "Zh_tw")(0), Values(doc, "TotalSpaces")(0), Values(doc, "AvailableSpaces")(0), Values(doc, "NumberOfSpaces")(0), Values(doc, "AvailableSpaces")(1)})
            gFreeCarSpace = 40
            OnUi(Sub() Create_PT_CarSpace())
            Assert.Equal({"5", "5"}, Values(ReadXml(xmlFile), "AvailableSpaces"))
            Assert.Empty(Shown)
        Finally
            IO.File.Delete(xmlFile)
        End Try

        Dim port As Integer = FreePort()
        Using listener As New HttpListener
            listener.Prefixes.Add("http://127.0.0.1:" & port & "/space/")
            listener.Start()
            Dim received As String = Nothing
            Dim served As Task = Task.Run(Sub()
                                              Dim ctx As HttpListenerContext = listener.GetContext()
                                              Using r As New IO.StreamReader(ctx.Request.InputStream)
                                                  received = ctx.Request.HttpMethod & " " & ctx.Request.ContentType & " " & r.ReadToEnd()
                                              End Using
                                              Dim body() As Byte = Text.Encoding.UTF8.GetBytes("{""ok"":1}")
                                              ctx.Response.OutputStream.Write(body, 0, body.Length)
                                              ctx.Response.Close()
                                          End Sub)
            Assert.Equal("{""ok"":1}", useHttpClient_Post_SpaceInfo("http://127.0.0.1:" & port & "/space/", "{""Free"":3}"))
            served.Wait()
            Assert.Equal("POST application/json; charset=UTF-8 {""Free"":3}", received)
        End Using

        Dim ftpPort As Integer = FreePort()
        Dim server As String = StartFtp(ftpPort, IO.Path.Combine(_root, "ftp"))
        Dim upData As String = StartFtp(64109, IO.Path.Combine(_root, "updata"))
        gEPayFTP_IP = "127.0.0.1:" & ftpPort : gEPayFTP_ID = "park" : gEPayFTP_PW = "pw"
        Dim local As String = LocalFile("EPay_20260314.txt", "pay 100")
        Assert.True(FTP_UploadFile(local, "EPay_20260314.txt"))
        Assert.Equal("pay 100", IO.File.ReadAllText(IO.Path.Combine(server, "EPay_20260314.txt")))
        Assert.False(IO.File.Exists(local))

        local = LocalFile("UpData.txt", "updata")
        Assert.True(FTP_UploadFile_UpDataFTP(local, "UpData.txt"))
        Assert.Equal("updata", IO.File.ReadAllText(IO.Path.Combine(upData, "UpData.txt")))
        Assert.False(IO.File.Exists(IO.Path.Combine(server, "UpData.txt")))

        Dim copy As String = IO.Path.Combine(_root, "copy.txt")
        FTP_DownloadFile(copy, "ftp://127.0.0.1:" & ftpPort & "/EPay_20260314.txt")
        Assert.Equal("pay 100", IO.File.ReadAllText(copy))

        IO.Directory.CreateDirectory(IO.Path.Combine(server, "BL"))
        IO.File.WriteAllText(IO.Path.Combine(server, "BL", "BL_0314.txt"), "ABC-1234")
        IO.File.WriteAllText(IO.Path.Combine(server, "BL", "BL_0315.txt"), "XYZ-9876")
        DownLoad_BL_Txt.Clear()
        setCredentials("park", "pw")
        OnUi(Sub() GetDirectory("ftp://127.0.0.1:" & ftpPort & "/BL/"))
        Assert.Equal({"BL_0314.txt", "BL_0315.txt"}, DownLoad_BL_Txt.Cast(Of String).Select(Function(s) IO.Path.GetFileName(s)).OrderBy(Function(s) s).ToArray())
        Assert.Empty(Shown)
    End Sub
    ' Without an FTP host set both uploads report success and keep the file; a refused login
    ' gives False and keeps it; a refused download throws before any file is made, and a refused
    ' listing shows its message.
    <Fact>
    Public Sub Ftp_NoHostAndRefusedLogin()
        Dim local As String = LocalFile("EPay.txt", "pay")
        gEPayFTP_IP = ""
        Assert.True(FTP_UploadFile(local, "EPay.txt"))
        Assert.True(FTP_UploadFile_UpDataFTP(local, "EPay.txt"))
        Assert.True(IO.File.Exists(local))

        Dim port As Integer = FreePort()
        Dim server As String = StartFtp(port, IO.Path.Combine(_root, "ftp"))
        gEPayFTP_IP = "127.0.0.1:" & port : gEPayFTP_ID = "park" : gEPayFTP_PW = "wrong"
        Assert.False(FTP_UploadFile(local, "EPay.txt"))
        Assert.True(IO.File.Exists(local))
        Assert.False(IO.File.Exists(IO.Path.Combine(server, "EPay.txt")))
        Dim copy As String = IO.Path.Combine(_root, "copy.txt")
        Assert.Throws(Of WebException)(Sub() FTP_DownloadFile(copy, "ftp://127.0.0.1:" & port & "/EPay.txt"))
        Assert.False(IO.File.Exists(copy))
        setCredentials("park", "wrong")
        DownLoad_BL_Txt.Clear()
        OnUi(Sub() GetDirectory("ftp://127.0.0.1:" & port & "/"))
        Assert.Empty(DownLoad_BL_Txt)
        Assert.Single(Shown)
    End Sub

    ' Posts in a row each get their answer; with nothing listening the error text comes back.
    <Fact>
    Public Sub SpaceInfoPost_RepeatedAndRefused()
        Dim url As String = "http://127.0.0.1:" & FreePort() & "/space/"
        Dim refused As String = useHttpClient_Post_SpaceInfo(url, "{}")
        Assert.False(String.IsNullOrEmpty(refused))
        Using listener As New HttpListener
            listener.Prefixes.Add(url)
            listener.Start()
            Dim served As Task = Task.Run(Sub()
                                              For i As Integer = 1 To 3
                                                  Dim ctx As HttpListenerContext = listener.GetContext()
                                                  Dim body() As Byte = Text.Encoding.UTF8.GetBytes("answer " & i)
                                                  ctx.Response.OutputStream.Write(body, 0, body.Length)
                                                  ctx.Response.Close()
                                              Next
                                          End Sub)
            Assert.Equal({"answer 1", "answer 2", "answer 3"}, Enumerable.Range(1, 3).Select(Function(i) useHttpClient_Post_SpaceInfo(url, "{}")).ToArray())
            served.Wait()
        End Using
    End Sub

    ' ---------------------------------------------------------------- MOD5 codes, plates, dates

    ' MOD5: the QR code of a park decrypts to the park ID and issue time, and matches TripleDES
    ' worked by hand (key: SHA-1 of the UTF-16 park ID and QR key, zero-padded to 24 bytes; IV:
    ' the first 8 bytes of SHA-1 of ""); plates split into one-character wildcards; EV plates by
    ' prefix; random plates of four digits 0-9; Unix seconds at UTC+8; days left in the month.
    <Fact>
    Public Sub MOD5_CodesPlatesAndDates()
        Dim code As String = Add_WaWa_QRCode_Detail("P001", "U9")
        Dim plain As String = DecryptData(code)
        Assert.Matches("^P001\d{14}$", plain)
        Dim sha As New SHA1Managed
        Dim key(23) As Byte
        Array.Copy(sha.ComputeHash(Text.Encoding.Unicode.GetBytes("P001YOUR_QR_KEY")), key, 20)
        Dim iv() As Byte = sha.ComputeHash(New Byte() {}).Take(8).ToArray()
        Dim bytes() As Byte = Text.Encoding.Unicode.GetBytes(plain)
        Using des As New TripleDESCryptoServiceProvider
            Assert.Equal(Convert.ToBase64String(des.CreateEncryptor(key, iv).TransformFinalBlock(bytes, 0, bytes.Length)), code)
        End Using
        Assert.Equal("停車 ABC-1234", DecryptData(EncryptData("停車 ABC-1234")))

        Assert.Equal("'_B12','A_12','AB_2','AB1_','_AB12','A_B12','AB_12','AB1_2','AB12_',", Split_Member_Plate("AB12"))
        Assert.True(CheckElectPlate("REA-1234"))
        Assert.False(CheckElectPlate("ABC-1234"))

        gRanPlateNum.Clear()
        Dim plates As List(Of String) = Enumerable.Range(1, 300).Select(Function(i) AutoCreatePlate()).ToList()
        Assert.All(plates, Sub(p) Assert.Matches("^[0-9]{4}$", p))
        Assert.Equal(300, plates.Distinct().Count())
        Assert.Equal(300, gRanPlateNum.Count)
        Assert.Contains(plates, Function(p) p.Contains("0"))

        Assert.Equal(New Date(2026, 1, 1, 8, 0, 0), FromUnixTime(1767225600))
        Assert.Equal(1767225600L, ToUnixTime(New Date(2026, 1, 1, 8, 0, 0)))
        Assert.Equal(Date.DaysInMonth(Today.Year, Today.Month) - Today.Day + 1, GetLassMonthDay())
    End Sub

    ' The EV series: RE A-M, WE A-E, EA B-Z (EAL and the later EA series included), EB-EF any,
    ' EM A-C; anything else is not electric.
    <Fact>
    Public Sub ElectPlate_Series()
        For Each plate As String In {"REA-1234", "REM-1", "WEE-1", "EAB-1", "EAK-1", "EAL-1234", "EAM-1", "EAZ-1", "EBA-1", "EFZ-1", "EMC-1"}
            Assert.True(CheckElectPlate(plate), plate)
        Next
        For Each plate As String In {"REN-1", "WEF-1", "EAA-1", "EGA-1", "EMD-1", "AB-1234", "E", ""}
            Assert.False(CheckElectPlate(plate), plate)
        Next
    End Sub

    ' A one-letter plate gives "_" and the letter with "_" before and after; an empty plate only
    ' "_", and no plate a quoted empty one.
    <Fact>
    Public Sub SplitPlate_ShortAndMissing()
        Assert.Equal("'_','_A','A_',", Split_Member_Plate("A"))
        Assert.Equal("'_',", Split_Member_Plate(""))
        Assert.Equal("''", Split_Member_Plate(Nothing))
    End Sub

    ' Unix time 0 is 08:00 in the program's UTC+8, and times go back and forth unchanged.
    <Fact>
    Public Sub UnixTime_EpochAndRoundTrip()
        Assert.Equal(New Date(1970, 1, 1, 8, 0, 0), FromUnixTime(0))
        Dim t As New Date(2026, 3, 14, 23, 59, 59)
        Assert.Equal(t, FromUnixTime(CULng(ToUnixTime(t))))
    End Sub
End Class

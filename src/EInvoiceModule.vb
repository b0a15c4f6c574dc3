' Builds XML messages for four kinds of e-invoice records and writes each one to a file named
' after its record number: an issued invoice (C0401), a sales allowance (D0401), a cancellation
' (C0501) and a void (C0701). The caller fills a structure whose fields are all strings, then
' passes it with a base folder. Each builder creates its own XmlDocument and adds a UTF-8
' declaration and a root element carrying the message namespace. It then appends child elements in
' a fixed order, copying values as given, and saves. The first four builders write into a
' "<type>\SRC" subfolder, which must already exist because XmlDocument.Save does not create
' directories, and return error text instead of throwing. gXML0401_2 writes straight into the base
' folder and returns a Boolean. Only Append touches the module-level document and errTxt.
Imports System.Xml

Module EInvoiceModule
    ''' <summary>
    ''' Module-wide document used only by Append; every builder declares a local xdoc of the same
    ''' name that shadows it, so builder output never goes into this one.
    ''' </summary>
    Private xdoc As New XmlDocument
    ''' <summary>
    ''' Shadowed by the local xTemp1 in each builder, so no builder reads or writes this field.
    ''' </summary>
    Private xTemp1 As XmlElement
    ''' <summary>
    ''' Scratch element that Append overwrites on every call; after a call it refers to the node
    ''' Append created last.
    ''' </summary>
    Private xTemp2 As XmlElement
    Private xTemp3 As XmlElement
    ''' <summary>
    ''' Text that Append adds to by concatenation; nothing in this module resets it, so text from
    ''' earlier calls stays until a caller clears it.
    ''' </summary>
    Public errTxt As String


    ''' <summary>
    ''' Builds a C0401 invoice from one header plus its line items and saves it as
    ''' sSavePath\C0401\SRC\&lt;InvoiceNumber&gt;.XML. It returns an empty string on success, or
    ''' "C0401 Error = " followed by the exception message. Example: sSavePath "C:\Out" with invoice
    ''' number "AB00000001" gives C:\Out\C0401\SRC\AB00000001.XML.
    ''' </summary>
    Public Function gXML0401(MainInvoice As Invoice0401, DetailInvoice() As Detail0401, ByVal sSavePath As String) As String
        'B2C
        Try
            ' These locals shadow the module fields of the same names, so each call starts from a
            ' new empty document and leaves the module state untouched.
            Dim xdoc As New XmlDocument
            Dim RootElement As XmlElement
            Dim xChild As XmlElement
            Dim xTemp As XmlElement
            Dim xTemp1 As XmlElement

            ' The declaration is appended before the root so that it is the first node of the
            ' document, which XML requires.
            xdoc.AppendChild(xdoc.CreateXmlDeclaration("1.0", "UTF-8", "yes"))
            RootElement = xdoc.CreateElement("Invoice")
            RootElement.SetAttribute("xmlns", "urn:GEINV:eInvoiceMessage:C0401:3.1")
            xdoc.AppendChild(RootElement)
            '---Main
            xChild = xdoc.CreateElement("Main")
            ' The order in which children are appended under Main is the order they appear in the
            ' saved file, so reordering these blocks changes the output layout.
            RootElement.AppendChild(xChild)

            'InvoiceNumber
            xTemp = xdoc.CreateElement("InvoiceNumber")
            ' The invoice number is also the output file name below, so characters not allowed in
            ' Windows file names make the save fail.
            xTemp.InnerText = MainInvoice.sInvoiceNumber
            xChild.AppendChild(xTemp)
            'InvoiceDate
            xTemp = xdoc.CreateElement("InvoiceDate")
            xTemp.InnerText = MainInvoice.sInvoiceDate
            xChild.AppendChild(xTemp)
            'InvoiceTime
            xTemp = xdoc.CreateElement("InvoiceTime")
            xTemp.InnerText = MainInvoice.sInvoiceTime
            xChild.AppendChild(xTemp)

            ' In each group, xTemp holds the group element (Seller, Buyer) and xTemp1 is reused
            ' for each field inside it.
            xTemp = xdoc.CreateElement("Seller")
            xChild.AppendChild(xTemp)

            xTemp1 = xdoc.CreateElement("Identifier")
            xTemp1.InnerText = MainInvoice.sSellerIdentifier
            xTemp.AppendChild(xTemp1)

            xTemp1 = xdoc.CreateElement("Name")
            xTemp1.InnerText = MainInvoice.sSellerName
            xTemp.AppendChild(xTemp1)

            xTemp1 = xdoc.CreateElement("Address")
            xTemp1.InnerText = MainInvoice.sAddress
            xTemp.AppendChild(xTemp1)

            xTemp1 = xdoc.CreateElement("TelephoneNumber")
            xTemp1.InnerText = MainInvoice.sTelephoneNumber
            xTemp.AppendChild(xTemp1)

            'Buyer
            xTemp = xdoc.CreateElement("Buyer")
            xChild.AppendChild(xTemp)

            xTemp1 = xdoc.CreateElement("Identifier")
            xTemp1.InnerText = MainInvoice.sBuyerIdentifier
            xTemp.AppendChild(xTemp1)

            xTemp1 = xdoc.CreateElement("Name")
            ' Name gets the same value as Identifier; Invoice0401 has no separate buyer-name field
            ' to draw from.
            xTemp1.InnerText = MainInvoice.sBuyerIdentifier 'BuyerName
            xTemp.AppendChild(xTemp1)

            '---InvoiceType
            xTemp = xdoc.CreateElement("InvoiceType")
            xTemp.InnerText = MainInvoice.sInvoiceType
            xChild.AppendChild(xTemp)
            '---DonateMark
            xTemp = xdoc.CreateElement("DonateMark")
            xTemp.InnerText = MainInvoice.sDonateMark
            xChild.AppendChild(xTemp)

            ' The carrier elements are written only when sCarrierType has content. VB string
            ' comparison treats Nothing as equal to "", so an unset field and an empty string both
            ' skip all three elements, and CarrierId1 and CarrierId2 are then not read at all.
            If MainInvoice.sCarrierType <> "" Then
                '---CarrierType
                xTemp = xdoc.CreateElement("CarrierType")
                xTemp.InnerText = MainInvoice.sCarrierType
                xChild.AppendChild(xTemp)
                '---CarrierId1
                xTemp = xdoc.CreateElement("CarrierId1")
                xTemp.InnerText = MainInvoice.sCarrierId1
                xChild.AppendChild(xTemp)
                '---CarrierId2
                xTemp = xdoc.CreateElement("CarrierId2")
                xTemp.InnerText = MainInvoice.sCarrierId2
                xChild.AppendChild(xTemp)
            End If
            '--PrintMark
            xTemp = xdoc.CreateElement("PrintMark")
            xTemp.InnerText = MainInvoice.sPrintMark
            xChild.AppendChild(xTemp)

            ' NPOBAN is added only when DonateMark is exactly "1"; "0", Nothing or " 1" leave it
            ' out. When present, it follows PrintMark in the output, not DonateMark.
            If MainInvoice.sDonateMark = "1" Then
                '--NPOBAN
                xTemp = xdoc.CreateElement("NPOBAN")
                xTemp.InnerText = MainInvoice.sNPOBAN
                xChild.AppendChild(xTemp)
            End If

            '---RandomNumber
            xTemp = xdoc.CreateElement("RandomNumber")
            xTemp.InnerText = MainInvoice.sRandomNumber
            xChild.AppendChild(xTemp)

            '---Details 商品項目資料
            xChild = xdoc.CreateElement("Details")
            ' Details is a sibling of Main under the root; xChild is reassigned here, so nothing
            ' after this point adds to Main.
            RootElement.AppendChild(xChild)

            ' Writes one ProductItem per array element, in array order. An empty array gives an
            ' empty Details element, while a Nothing array throws and the Catch returns the error
            ' text.
            For i As Integer = 0 To DetailInvoice.Length - 1
                xTemp = xdoc.CreateElement("ProductItem")
                xChild.AppendChild(xTemp)

                xTemp1 = xdoc.CreateElement("Description")
                xTemp1.InnerText = DetailInvoice(i).sDescription
                xTemp.AppendChild(xTemp1)


                xTemp1 = xdoc.CreateElement("Quantity")
                xTemp1.InnerText = DetailInvoice(i).sQuantity
                xTemp.AppendChild(xTemp1)

                xTemp1 = xdoc.CreateElement("UnitPrice")
                xTemp1.InnerText = DetailInvoice(i).sUnitPrice
                xTemp.AppendChild(xTemp1)

                xTemp1 = xdoc.CreateElement("Amount")
                xTemp1.InnerText = DetailInvoice(i).sAmount
                xTemp.AppendChild(xTemp1)

                xTemp1 = xdoc.CreateElement("SequenceNumber")
                ' Sequence numbers are copied from the caller, not generated here, so their order
                ' and uniqueness depend entirely on the Detail0401 values passed in.
                xTemp1.InnerText = DetailInvoice(i).sSequenceNumber
                xTemp.AppendChild(xTemp1)
            Next

            '---Amount
            xChild = xdoc.CreateElement("Amount")
            ' The totals are copied as given. Nothing here sums the line amounts or checks that
            ' TotalAmount agrees with SalesAmount plus TaxAmount.
            RootElement.AppendChild(xChild)

            '--SalesAmount
            xTemp = xdoc.CreateElement("SalesAmount")
            xTemp.InnerText = MainInvoice.sSalesAmount
            xChild.AppendChild(xTemp)

            '--FreeTaxSalesAmount
            xTemp = xdoc.CreateElement("FreeTaxSalesAmount")
            xTemp.InnerText = MainInvoice.sFreeTaxSalesAmount
            xChild.AppendChild(xTemp)

            '--ZeroTaxSalesAmount
            xTemp = xdoc.CreateElement("ZeroTaxSalesAmount")
            xTemp.InnerText = MainInvoice.sZeroTaxSalesAmount
            xChild.AppendChild(xTemp)

            '--TaxType
            xTemp = xdoc.CreateElement("TaxType")
            xTemp.InnerText = MainInvoice.sTaxType
            xChild.AppendChild(xTemp)

            '--TaxRate
            xTemp = xdoc.CreateElement("TaxRate")
            xTemp.InnerText = MainInvoice.sTaxRate
            xChild.AppendChild(xTemp)

            '--TaxAmount
            xTemp = xdoc.CreateElement("TaxAmount")
            xTemp.InnerText = MainInvoice.sTaxAmount
            xChild.AppendChild(xTemp)

            '--TotalAmount
            xTemp = xdoc.CreateElement("TotalAmount")
            xTemp.InnerText = MainInvoice.sTotalAmount
            xChild.AppendChild(xTemp)


            ' Removing an existing file with the same invoice number makes a repeated call replace
            ' the earlier output. If that file is locked, Delete throws and the caller gets the
            ' error string instead.
            If IO.File.Exists(sSavePath & "\" & "C0401" & "\SRC\" & MainInvoice.sInvoiceNumber & ".XML") = True Then
                IO.File.Delete(sSavePath & "\" & "C0401" & "\SRC\" & MainInvoice.sInvoiceNumber & ".XML")

            End If
            ' Save throws when the C0401\SRC folder is absent; that exception also ends in the
            ' Catch and comes back as text.
            xdoc.Save(sSavePath & "\" & "C0401" & "\SRC\" & MainInvoice.sInvoiceNumber & ".XML")
            gXML0401 = "" ' True
        Catch ex As Exception
            ' Any failure while building or writing the document ends here. Callers tell success
            ' from failure only by whether the returned string is empty.
            gXML0401 = "C0401 Error = " & ex.Message.ToString() ' False
        End Try
    End Function

    ''' <summary>
    ''' Header and totals for one C0401 invoice. Every field is a string written out exactly as
    ''' given; nothing here formats or checks dates, amounts or codes.
    ''' </summary>
    Public Structure Invoice0401
        Public sInvoiceNumber As String '發票號碼
        Public sInvoiceDate As String '發票日期 8
        Public sInvoiceTime As String '發票時間 8
        Public sSellerIdentifier As String '賣方統一編號
        Public sSellerName As String
        Public sAddress As String
        Public sTelephoneNumber As String '電話號碼
        Public sBuyerIdentifier As String '消費者無需壓上統一編號
        Public sInvoiceType As String 'B2C 07 , B2C 08 '發票種類
        Public sDonateMark As String '0:不捐贈 / 1:捐贈
        Public sPrintMark As String '是否列印 Y:列印 / N:不列印
        Public sRandomNumber As String '隨機碼
        '--Carrier 載體
        Public sCarrierType As String '載具類別 3
        Public sCarrierId1 As String '載具顯碼 64
        Public sCarrierId2 As String '載具隱碼
        Public sNPOBAN As String '愛心碼


        Public sDetail() As String

        '合計
        Public sSalesAmount As String '銷售額合計
        Public sFreeTaxSalesAmount As String
        Public sZeroTaxSalesAmount As String
        Public sTaxType As String '課稅別
        Public sTaxRate As String '稅率
        Public sTaxAmount As String '營業稅
        Public sTotalAmount As String '總計
    End Structure

    ''' <summary>
    ''' One invoice line; gXML0401 and gXML0401_2 write its five fields into a ProductItem in the
    ''' order they are declared here.
    ''' </summary>
    Public Structure Detail0401
        Public sDescription As String 'word 40 '品名/摘要
        Public sQuantity As String 'decimal '數量
        Public sUnitPrice As String 'decimal '單價
        Public sAmount As String 'decimal '小計
        Public sSequenceNumber As String 'num 4 '序號依順序編號
    End Structure

    ''' <summary>
    ''' Header and the single line item of one allowance, kept in one structure. gXML_D0401 reads
    ''' sAmount and sTax both for the line and for the Amount totals.
    ''' </summary>
    Public Structure Allowance_D0401

        Public sAllowanceNumber As String '折讓證明單號碼
        Public sAllowanceDate As String '折讓日期 8
        Public sSellerIdentifier As String '賣方統一編號
        Public sSellerName As String
        Public sAddress As String
        Public sTelephoneNumber As String '電話號碼
        Public sBuyerIdentifier As String '消費者無需壓上統一編號
        Public sOriginalInvoiceDate As String '原發票開立日期
        Public sOriginalInvoiceNumber As String '原發票號碼
        Public sOriginalDescription As String '原始品名
        Public sQuantity As String 'decimal '數量
        Public sUnitPrice As String 'decimal '單價
        Public sAmount As String 'decimal '小計
        Public sTax As String


    End Structure

    ''' <summary>
    ''' Builds a D0401 allowance against one earlier invoice and saves it as
    ''' sSavePath\D0401\SRC\&lt;AllowanceNumber&gt;.XML. It always has exactly one ProductItem,
    ''' so quantity, price, amount and tax describe that single line and also serve as the totals.
    ''' It returns an empty string on success or the error text.
    ''' </summary>
    Public Function gXML_D0401(MainInvoice As Allowance_D0401, ByVal sSavePath As String) As String
        'B2C
        Try

            Dim xdoc As New XmlDocument
            Dim RootElement As XmlElement
            Dim xChild As XmlElement
            Dim xTemp As XmlElement
            Dim xTemp1 As XmlElement

            xdoc.AppendChild(xdoc.CreateXmlDeclaration("1.0", "UTF-8", "yes"))
            RootElement = xdoc.CreateElement("Allowance")
            RootElement.SetAttribute("xmlns", "urn:GEINV:eInvoiceMessage:D0401:3.1")
            xdoc.AppendChild(RootElement)
            '---Main
            xChild = xdoc.CreateElement("Main")
            RootElement.AppendChild(xChild)

            'AllowanceNumber
            xTemp = xdoc.CreateElement("AllowanceNumber")
            ' The allowance number is also the output file name, so it has to be usable as a
            ' Windows file name.
            xTemp.InnerText = MainInvoice.sAllowanceNumber
            xChild.AppendChild(xTemp)
            'AllowanceDate
            xTemp = xdoc.CreateElement("AllowanceDate")
            xTemp.InnerText = MainInvoice.sAllowanceDate
            xChild.AppendChild(xTemp)
            '--Seller
            xTemp = xdoc.CreateElement("Seller")
            xChild.AppendChild(xTemp)

            xTemp1 = xdoc.CreateElement("Identifier")
            xTemp1.InnerText = MainInvoice.sSellerIdentifier
            xTemp.AppendChild(xTemp1)

            xTemp1 = xdoc.CreateElement("Name")
            xTemp1.InnerText = MainInvoice.sSellerName
            xTemp.AppendChild(xTemp1)

            xTemp1 = xdoc.CreateElement("Address")
            xTemp1.InnerText = MainInvoice.sAddress
            xTemp.AppendChild(xTemp1)

            xTemp1 = xdoc.CreateElement("TelephoneNumber")
            xTemp1.InnerText = MainInvoice.sTelephoneNumber
            xTemp.AppendChild(xTemp1)

            '--Buyer
            xTemp = xdoc.CreateElement("Buyer")
            xChild.AppendChild(xTemp)

            xTemp1 = xdoc.CreateElement("Identifier")
            xTemp1.InnerText = MainInvoice.sBuyerIdentifier
            xTemp.AppendChild(xTemp1)

            xTemp1 = xdoc.CreateElement("Name")
            xTemp1.InnerText = MainInvoice.sBuyerIdentifier 'BuyerName
            xTemp.AppendChild(xTemp1)

            '----AllowanceType
            xTemp = xdoc.CreateElement("AllowanceType")
            ' AllowanceType is written as "2" for every allowance; no structure field controls it.
            xTemp.InnerText = "2"
            xChild.AppendChild(xTemp)

            '---Details 商品項目資料
            xChild = xdoc.CreateElement("Details")
            RootElement.AppendChild(xChild)
            '---ProductItem
            xTemp = xdoc.CreateElement("ProductItem")
            xChild.AppendChild(xTemp)
            'OriginalInvoiceDate
            xTemp1 = xdoc.CreateElement("OriginalInvoiceDate")
            xTemp1.InnerText = MainInvoice.sOriginalInvoiceDate
            xTemp.AppendChild(xTemp1)
            'OriginalInvoiceNumber
            xTemp1 = xdoc.CreateElement("OriginalInvoiceNumber")
            xTemp1.InnerText = MainInvoice.sOriginalInvoiceNumber
            xTemp.AppendChild(xTemp1)
            'OriginalDescription
            xTemp1 = xdoc.CreateElement("OriginalDescription")
            xTemp1.InnerText = MainInvoice.sOriginalDescription
            xTemp.AppendChild(xTemp1)
            'Quantity
            xTemp1 = xdoc.CreateElement("Quantity")
            xTemp1.InnerText = MainInvoice.sQuantity
            xTemp.AppendChild(xTemp1)
            'UnitPrice
            xTemp1 = xdoc.CreateElement("UnitPrice")
            xTemp1.InnerText = MainInvoice.sUnitPrice
            xTemp.AppendChild(xTemp1)
            'Amount
            xTemp1 = xdoc.CreateElement("Amount")
            xTemp1.InnerText = MainInvoice.sAmount
            xTemp.AppendChild(xTemp1)
            '--Tax
            xTemp1 = xdoc.CreateElement("Tax")
            xTemp1.InnerText = MainInvoice.sTax
            xTemp.AppendChild(xTemp1)

            '----AllowanceSequenceNumber
            xTemp1 = xdoc.CreateElement("AllowanceSequenceNumber")
            ' Only one line item is ever written, so its sequence number is fixed at "1". TaxType
            ' on the next element is also always "1", whatever sTax holds.
            xTemp1.InnerText = "1"
            xTemp.AppendChild(xTemp1)

            '----TaxType 1:應稅；2:零
            xTemp1 = xdoc.CreateElement("TaxType")
            xTemp1.InnerText = "1"
            xTemp.AppendChild(xTemp1)

            '---Amount
            xChild = xdoc.CreateElement("Amount")
            RootElement.AppendChild(xChild)

            '--TaxAmount 稅額合計
            xTemp = xdoc.CreateElement("TaxAmount")
            ' TaxAmount reuses sTax and TotalAmount reuses sAmount unchanged, so the tax is not
            ' added into the total. Example: sAmount "100" and sTax "5" give TaxAmount 5 and
            ' TotalAmount 100.
            xTemp.InnerText = MainInvoice.sTax
            xChild.AppendChild(xTemp)

            '--TotalAmount 總計
            xTemp = xdoc.CreateElement("TotalAmount")
            xTemp.InnerText = MainInvoice.sAmount
            xChild.AppendChild(xTemp)


            ' The same delete-then-save pattern as C0401, under the D0401\SRC subfolder and keyed
            ' by allowance number.
            If IO.File.Exists(sSavePath & "\" & "D0401" & "\SRC\" & MainInvoice.sAllowanceNumber & ".XML") = True Then
                IO.File.Delete(sSavePath & "\" & "D0401" & "\SRC\" & MainInvoice.sAllowanceNumber & ".XML")

            End If
            xdoc.Save(sSavePath & "\" & "D0401" & "\SRC\" & MainInvoice.sAllowanceNumber & ".XML")
            gXML_D0401 = "" ' True
        Catch ex As Exception
            ' Failures come back as "D0401 Error = " plus the message; an empty return means the
            ' file was written.
            gXML_D0401 = "D0401 Error = " & ex.Message.ToString() ' False
        End Try
    End Function

    ''' <summary>
    ''' Builds a C0501 cancellation for one invoice and saves it as
    ''' sSavePath\C0501\SRC\Cancel_&lt;CancelInvoiceNumber&gt;.XML. It returns an empty string on
    ''' success or "C0501 Error = " plus the message.
    ''' </summary>
    Public Function gXML0501(MainInvoice As CancelInvoice0501, ByVal sSavePath As String) As String
        'B2C
        Try

            Dim xdoc As New XmlDocument
            Dim RootElement As XmlElement
            Dim xChild As XmlElement
            Dim xTemp As XmlElement
            Dim xTemp1 As XmlElement

            xdoc.AppendChild(xdoc.CreateXmlDeclaration("1.0", "UTF-8", "yes"))
            RootElement = xdoc.CreateElement("CancelInvoice")
            RootElement.SetAttribute("xmlns", "urn:GEINV:eInvoiceMessage:C0501:3.1")
            xdoc.AppendChild(RootElement)

            'CancelInvoiceNumber
            xTemp = xdoc.CreateElement("CancelInvoiceNumber")
            ' Unlike C0401, every field sits directly under the root, with no Main, Details or
            ' Amount wrappers.
            xTemp.InnerText = MainInvoice.sCancelInvoiceNumber
            RootElement.AppendChild(xTemp)
            'InvoiceDate
            xTemp = xdoc.CreateElement("InvoiceDate")
            xTemp.InnerText = MainInvoice.sInvoiceDate
            RootElement.AppendChild(xTemp)

            'Buyer
            xTemp = xdoc.CreateElement("BuyerId")
            xTemp.InnerText = MainInvoice.sBuyerIdentifier
            RootElement.AppendChild(xTemp)

            'Seller
            xTemp = xdoc.CreateElement("SellerId")
            xTemp.InnerText = MainInvoice.sSellerIdentifier
            RootElement.AppendChild(xTemp)

            xTemp = xdoc.CreateElement("CancelDate")
            xTemp.InnerText = MainInvoice.sCancelDate
            RootElement.AppendChild(xTemp)

            xTemp = xdoc.CreateElement("CancelTime")
            xTemp.InnerText = MainInvoice.sCancelTime
            RootElement.AppendChild(xTemp)

            xTemp = xdoc.CreateElement("CancelReason")
            xTemp.InnerText = MainInvoice.sCancelReason
            RootElement.AppendChild(xTemp)

            ' The optional elements are left out entirely when their field is Nothing or empty,
            ' rather than written as empty elements.
            If MainInvoice.sReturnTaxDocumentNumber <> "" Then
                'ReturnTaxDocumentNumber
                xTemp = xdoc.CreateElement("ReturnTaxDocumentNumber")
                xTemp.InnerText = MainInvoice.sReturnTaxDocumentNumber
                RootElement.AppendChild(xTemp)
            End If
            If MainInvoice.sReMark <> "" Then
                'ReMark
                xTemp = xdoc.CreateElement("ReMark")
                xTemp.InnerText = MainInvoice.sReMark
                RootElement.AppendChild(xTemp)
            End If

            ' With the Cancel_ prefix, cancellation number "AB00000001" is written to
            ' C0501\SRC\Cancel_AB00000001.XML; an earlier file of that name is removed first.
            If IO.File.Exists(sSavePath & "\" & "C0501" & "\SRC\Cancel_" & MainInvoice.sCancelInvoiceNumber & ".XML") = True Then
                IO.File.Delete(sSavePath & "\" & "C0501" & "\SRC\Cancel_" & MainInvoice.sCancelInvoiceNumber & ".XML")

            End If
            xdoc.Save(sSavePath & "\" & "C0501" & "\SRC\Cancel_" & MainInvoice.sCancelInvoiceNumber & ".XML")
            gXML0501 = "" ' True
        Catch ex As Exception
            gXML0501 = "C0501 Error = " & ex.Message.ToString() ' False
        End Try
    End Function

    ''' <summary>
    ''' Fields for one cancellation, written in declaration order. Only sReturnTaxDocumentNumber and
    ''' sReMark may be left empty without producing an empty element.
    ''' </summary>
    Public Structure CancelInvoice0501
        Public sCancelInvoiceNumber As String 'Int 10	作廢發票號碼
        Public sInvoiceDate As String 'Date	發票開立日期
        Public sBuyerIdentifier As String 'String	買方統一編號
        Public sSellerIdentifier As String 'String	賣方統一編號
        Public sCancelDate As String 'Date	作廢日期
        Public sCancelTime As String 'Time	作廢時間
        Public sCancelReason As String 'Word	作廢原因
        Public sReturnTaxDocumentNumber As String 'Word
        Public sReMark As String 'Word	備註
    End Structure

    ''' <summary>
    ''' Builds a C0701 void message with the same flat layout as C0501 and saves it as
    ''' sSavePath\C0701\SRC\Void_&lt;VoidInvoiceNumber&gt;.XML. It returns an empty string on
    ''' success or "C0701 Error = " plus the message.
    ''' </summary>
    Public Function gXML0701(MainInvoice As VoidInvoice0701, ByVal sSavePath As String) As String
        'B2C
        Try

            Dim xdoc As New XmlDocument
            Dim RootElement As XmlElement
            Dim xChild As XmlElement
            Dim xTemp As XmlElement
            Dim xTemp1 As XmlElement

            xdoc.AppendChild(xdoc.CreateXmlDeclaration("1.0", "UTF-8", "yes"))
            RootElement = xdoc.CreateElement("VoidInvoice")
            RootElement.SetAttribute("xmlns", "urn:GEINV:eInvoiceMessage:C0701:3.1")
            xdoc.AppendChild(RootElement)

            'VoidInvoiceNumber
            xTemp = xdoc.CreateElement("VoidInvoiceNumber")
            ' All elements go directly under the root, in the order they are written here.
            xTemp.InnerText = MainInvoice.sVoidInvoiceNumber
            RootElement.AppendChild(xTemp)
            'InvoiceDate
            xTemp = xdoc.CreateElement("InvoiceDate")
            xTemp.InnerText = MainInvoice.sInvoiceDate
            RootElement.AppendChild(xTemp)

            'Buyer
            xTemp = xdoc.CreateElement("BuyerId")
            xTemp.InnerText = MainInvoice.sBuyerIdentifier
            RootElement.AppendChild(xTemp)

            'Seller
            xTemp = xdoc.CreateElement("SellerId")
            xTemp.InnerText = MainInvoice.sSellerIdentifier
            RootElement.AppendChild(xTemp)

            xTemp = xdoc.CreateElement("VoidDate")
            xTemp.InnerText = MainInvoice.sVoidDate
            RootElement.AppendChild(xTemp)

            xTemp = xdoc.CreateElement("VoidTime")
            xTemp.InnerText = MainInvoice.sVoidTime
            RootElement.AppendChild(xTemp)

            xTemp = xdoc.CreateElement("VoidReason")
            xTemp.InnerText = MainInvoice.sVoidReason
            RootElement.AppendChild(xTemp)

            ' ReMark is the only optional element; Nothing or an empty string omits it.
            If MainInvoice.sReMark <> "" Then
                'ReMark
                xTemp = xdoc.CreateElement("ReMark")
                xTemp.InnerText = MainInvoice.sReMark
                RootElement.AppendChild(xTemp)
            End If

            ' Like the other builders, it deletes any earlier Void_ file for this number before
            ' saving, so repeated calls replace the output.
            If IO.File.Exists(sSavePath & "\" & "C0701" & "\SRC\Void_" & MainInvoice.sVoidInvoiceNumber & ".XML") = True Then
                IO.File.Delete(sSavePath & "\" & "C0701" & "\SRC\Void_" & MainInvoice.sVoidInvoiceNumber & ".XML")

            End If
            xdoc.Save(sSavePath & "\" & "C0701" & "\SRC\Void_" & MainInvoice.sVoidInvoiceNumber & ".XML")
            gXML0701 = "" ' True
        Catch ex As Exception
            gXML0701 = "C0701 Error = " & ex.Message.ToString() ' False
        End Try
    End Function
    ''' <summary>
    ''' Fields for one void message. All are written except sReMark when it is empty.
    ''' </summary>
    Public Structure VoidInvoice0701
        Public sVoidInvoiceNumber As String 'Int 10	作廢發票號碼
        Public sInvoiceDate As String 'Date	發票開立日期
        Public sBuyerIdentifier As String 'String	買方統一編號
        Public sSellerIdentifier As String 'String	賣方統一編號
        Public sVoidDate As String 'Date	作廢日期
        Public sVoidTime As String 'Time	作廢時間
        Public sVoidReason As String 'Word	作廢原因
        Public sReMark As String 'Word	備註
    End Structure

    ''' <summary>
    ''' Builds the same C0401 layout as gXML0401 with a reduced header. Buyer has only Identifier,
    ''' and no carrier or NPOBAN elements are written whatever the structure holds. It saves
    ''' straight to sSavePath\&lt;InvoiceNumber&gt;.XML with no type subfolder and returns True or
    ''' False instead of error text.
    ''' </summary>
    Public Function gXML0401_2(MainInvoice As Invoice0401, DetailInvoice() As Detail0401, ByVal sSavePath As String) As Boolean
        'B2C
        Try
            Dim xdoc As New XmlDocument
            Dim RootElement As XmlElement
            Dim xChild As XmlElement
            Dim xTemp As XmlElement
            Dim xTemp1 As XmlElement

            xdoc.AppendChild(xdoc.CreateXmlDeclaration("1.0", "UTF-8", "yes"))
            RootElement = xdoc.CreateElement("Invoice")
            RootElement.SetAttribute("xmlns", "urn:GEINV:eInvoiceMessage:C0401:3.1")
            xdoc.AppendChild(RootElement)
            '---Main
            xChild = xdoc.CreateElement("Main")
            RootElement.AppendChild(xChild)

            'InvoiceNumber
            xTemp = xdoc.CreateElement("InvoiceNumber")
            xTemp.InnerText = MainInvoice.sInvoiceNumber
            xChild.AppendChild(xTemp)
            'InvoiceDate
            xTemp = xdoc.CreateElement("InvoiceDate")
            xTemp.InnerText = MainInvoice.sInvoiceDate
            xChild.AppendChild(xTemp)
            'InvoiceTime
            xTemp = xdoc.CreateElement("InvoiceTime")
            xTemp.InnerText = MainInvoice.sInvoiceTime
            xChild.AppendChild(xTemp)

            xTemp = xdoc.CreateElement("Seller")
            xChild.AppendChild(xTemp)

            xTemp1 = xdoc.CreateElement("Identifier")
            xTemp1.InnerText = MainInvoice.sSellerIdentifier
            xTemp.AppendChild(xTemp1)

            xTemp1 = xdoc.CreateElement("Name")
            xTemp1.InnerText = MainInvoice.sSellerName
            xTemp.AppendChild(xTemp1)

            xTemp1 = xdoc.CreateElement("Address")
            xTemp1.InnerText = MainInvoice.sAddress
            xTemp.AppendChild(xTemp1)

            xTemp1 = xdoc.CreateElement("TelephoneNumber")
            xTemp1.InnerText = MainInvoice.sTelephoneNumber
            xTemp.AppendChild(xTemp1)

            'Buyer
            xTemp = xdoc.CreateElement("Buyer")
            xChild.AppendChild(xTemp)

            xTemp1 = xdoc.CreateElement("Identifier")
            xTemp1.InnerText = MainInvoice.sBuyerIdentifier
            xTemp.AppendChild(xTemp1)

            '---InvoiceType
            xTemp = xdoc.CreateElement("InvoiceType")
            xTemp.InnerText = MainInvoice.sInvoiceType
            xChild.AppendChild(xTemp)
            '---DonateMark
            xTemp = xdoc.CreateElement("DonateMark")
            xTemp.InnerText = MainInvoice.sDonateMark
            xChild.AppendChild(xTemp)

            '--PrintMark
            xTemp = xdoc.CreateElement("PrintMark")
            xTemp.InnerText = MainInvoice.sPrintMark
            xChild.AppendChild(xTemp)

            '---RandomNumber
            xTemp = xdoc.CreateElement("RandomNumber")
            xTemp.InnerText = MainInvoice.sRandomNumber
            xChild.AppendChild(xTemp)

            '---Details 商品項目資料
            xChild = xdoc.CreateElement("Details")
            RootElement.AppendChild(xChild)

            For i As Integer = 0 To DetailInvoice.Length - 1
                xTemp = xdoc.CreateElement("ProductItem")
                xChild.AppendChild(xTemp)

                xTemp1 = xdoc.CreateElement("Description")
                xTemp1.InnerText = DetailInvoice(i).sDescription
                xTemp.AppendChild(xTemp1)


                xTemp1 = xdoc.CreateElement("Quantity")
                xTemp1.InnerText = DetailInvoice(i).sQuantity
                xTemp.AppendChild(xTemp1)

                xTemp1 = xdoc.CreateElement("UnitPrice")
                xTemp1.InnerText = DetailInvoice(i).sUnitPrice
                xTemp.AppendChild(xTemp1)

                xTemp1 = xdoc.CreateElement("Amount")
                xTemp1.InnerText = DetailInvoice(i).sAmount
                xTemp.AppendChild(xTemp1)

                xTemp1 = xdoc.CreateElement("SequenceNumber")
                xTemp1.InnerText = DetailInvoice(i).sSequenceNumber
                xTemp.AppendChild(xTemp1)
            Next

            '---Amount
            xChild = xdoc.CreateElement("Amount")
            RootElement.AppendChild(xChild)

            '--SalesAmount
            xTemp = xdoc.CreateElement("SalesAmount")
            xTemp.InnerText = MainInvoice.sSalesAmount
            xChild.AppendChild(xTemp)

            '--FreeTaxSalesAmount
            xTemp = xdoc.CreateElement("FreeTaxSalesAmount")
            xTemp.InnerText = MainInvoice.sFreeTaxSalesAmount
            xChild.AppendChild(xTemp)

            '--ZeroTaxSalesAmount
            xTemp = xdoc.CreateElement("ZeroTaxSalesAmount")
            xTemp.InnerText = MainInvoice.sZeroTaxSalesAmount
            xChild.AppendChild(xTemp)

            '--TaxType
            xTemp = xdoc.CreateElement("TaxType")
            xTemp.InnerText = MainInvoice.sTaxType
            xChild.AppendChild(xTemp)

            '--TaxRate
            xTemp = xdoc.CreateElement("TaxRate")
            xTemp.InnerText = MainInvoice.sTaxRate
            xChild.AppendChild(xTemp)

            '--TaxAmount
            xTemp = xdoc.CreateElement("TaxAmount")
            xTemp.InnerText = MainInvoice.sTaxAmount
            xChild.AppendChild(xTemp)

            '--TotalAmount
            xTemp = xdoc.CreateElement("TotalAmount")
            xTemp.InnerText = MainInvoice.sTotalAmount
            xChild.AppendChild(xTemp)

            ' There is no delete step here. XmlDocument.Save replaces an existing file of the same
            ' name, and a locked file throws into the Catch.
            xdoc.Save(sSavePath & "\" & MainInvoice.sInvoiceNumber & ".XML")
            gXML0401_2 = True
        Catch ex As Exception
            ' MsgBox blocks the calling thread until the user closes it. The text joins the base
            ' exception's full description with the outer message.
            MsgBox(ex.GetBaseException.ToString & ex.Message)

            gXML0401_2 = False
        End Try
    End Function

    ''' <summary>
    ''' Adds a child element named name with text val to emp, but only when val is neither Nothing
    ''' nor empty; otherwise nothing is added. The element is created by the module-level xdoc, so
    ''' emp must belong to that document for AppendChild to accept it. The required argument is only
    ''' compared against "M".
    ''' </summary>
    Private Sub Append(ByVal emp As XmlElement, ByVal name As String, ByVal val As String, ByVal required As String)
        If Not String.IsNullOrEmpty(val) Then
            If required = "M" Then
                errTxt = errTxt & "必要欄位 " & name & " 沒有傳入值\r\n"
            End If
            xTemp2 = xdoc.CreateElement(name)
            xTemp2.InnerText = val

            emp.AppendChild(xTemp2)
        End If
    End Sub
End Module

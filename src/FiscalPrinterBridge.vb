' Connects a point-of-sale program to a fiscal receipt printer through a CompactPrinter session
' held in HuginOKC. Connect must run first and opens either a serial port or a TCP socket;
' Disconnect closes whichever one PosMain.okcbaglanti_tip names. Most overrides convert their
' string arguments to typed values, send one printer command, and pass the reply to
' ReadLastLogMessage. That method reads the status in field 0 of the Constants.qh-delimited reply
' and returns Constants.cm or the printer's last log text. Sales either print item by item or
' gather in sepet until PrintBasket sends them at once. Pay records payments and, once the paid
' sum reaches the total, prints the closing remarks and closes the receipt.
Imports Hugin.POS.CompactPrinter.FP300
Imports System.IO
Imports System.Management
Imports System.Reflection
Imports System.Security.Cryptography
Imports System.Text
Imports Hugin.Common
Imports System.Net.Sockets
Imports System.Globalization
Imports Newtonsoft.Json
Imports System.Net
Imports System.Windows.Forms

Public Class FiscalPrinterBridge : Inherits ReceiptFormatter

    ''' <summary>
    ''' There is one printer session per bridge instance. Connect and Disconnect open and
    ''' close it.
    ''' </summary>
    Dim HuginOKC As CompactPrinter = New CompactPrinter
    ''' <summary>
    ''' TCP connection for the network branch of Connect. It is Nothing until the first network
    ''' Connect and again after Disconnect, which is how Connect knows to build a new socket.
    ''' </summary>
    Private client As Socket
    ''' <summary>
    ''' The basket is created on the first item in basket mode and cleared by PrintBasket.
    ''' </summary>
    Dim sepet As ReceiptData
    ''' <summary>
    ''' Describes this host to the printer on Connect and is refilled on every Connect. A serial
    ''' Connect does not set IP or IPProtocol, so values from an earlier network Connect remain.
    ''' </summary>
    Dim serverInfo As New DeviceInfo
    ''' <summary>
    ''' Opened serial link used when the connection type is Constants.ww. The Connect parameter with
    ''' the same name holds a port name or an address text, not this object.
    ''' </summary>
    Dim yazarkasaport As IO.Ports.SerialPort
    ''' <summary>
    ''' Rebuilt on each network Connect from the address text and port 4444, the same port reported
    ''' in serverInfo.Port.
    ''' </summary>
    Dim ipep As IPEndPoint

    Public Overrides Function PrintRemark(res As String, user As String) As String

        ' The text is centred on a 24-character line. A 10-character remark gets (24-10)/2 = 7
        ' leading spaces. An 11-character one gives 6.5, which Math.Round takes to the even value
        ' 6. Anything longer than 24 characters gets none, because Mid caps the measured length at
        ' 24.
        Dim payStartPoint As Integer = Math.Round((24 - Mid(res, 1, 24).Length) / 2)
        ' Splitting on Constants.pa turns the padded text into the line array that PrintRemarkLine
        ' takes. The printer's reply is then translated by ReadLastLogMessage.
        Return ReadLastLogMessage(HuginOKC.PrintRemarkLine(Split(Space(payStartPoint) + res, Constants.pa)))

    End Function

    Public Overrides Function PrintClosingRemark() As String

        Dim total = Constants.wv
        Dim payStartPoint As Integer = Math.Round((24 - Mid(total, 1, 24).Length) / 2)
        HuginOKC.PrintRemarkLine(Split(Space(payStartPoint) + total, Constants.pa))

        ' The printer's reply is ignored and Constants.cm is returned whatever happens. Pay and
        ' CloseReceiptIfPaid therefore go on to CloseReceipt even if this line did not print.
        Return Constants.cm

    End Function

    Public Overrides Function Connect(okcbaglanti_tip As String, yazarkasaport As String, TerminalNo As String, basketSale As String, managerPassword As String) As String
        ' The connection type selects the transport. Constants.ww opens a serial port at 115200
        ' baud. Any other value treats the port text as an IP address for TCP port 4444.
        If okcbaglanti_tip = Constants.ww Then
            Me.yazarkasaport = New IO.Ports.SerialPort(yazarkasaport, 115200)
            Try
                ' The read timeout is four times the write timeout. Errors while setting these are
                ' ignored, and the port then opens with whatever settings were accepted.
                Me.yazarkasaport.WriteTimeout = 4000
                Me.yazarkasaport.ReadTimeout = 16000
                Me.yazarkasaport.ReadBufferSize = 4096
            Catch ex As Exception

            End Try

            Try
                ' If the port fails to open, the exception text is returned before any serverInfo
                ' or printer state is touched.
                Me.yazarkasaport.Open()
            Catch ex As Exception
                Return ex.Message
            End Try

            serverInfo.Brand = Constants.gc
            serverInfo.Model = Constants.wx
            serverInfo.TerminalNo = TerminalNo
            serverInfo.Port = 5464
            ' SerialNum is the MD5 hex of the WMI hardware serial, so the same machine reports the
            ' same value on every connect. Version is the short date of the assembly file's last
            ' write time in the current culture.
            serverInfo.SerialNum = CStr(ComputeMd5Hash(GetHardwareSerial()))
            serverInfo.Version = New FileInfo(Assembly.GetExecutingAssembly().Location).LastWriteTime.ToShortDateString
            HuginOKC.FiscalRegisterNo = TerminalNo
            Try
                Dim connRes As String = HuginOKC.Connect(Me.yazarkasaport, serverInfo)

                ' The status field is read as a number, and 0 means connected. A value that is not
                ' numeric throws and lands in the Catch.
                If connRes.Split(New String() {Constants.qh}, StringSplitOptions.None)(0) = 0 Then
                    ' LogDirectory is set only after a successful handshake. A failed connect
                    ' leaves the previous setting in place.
                    HuginOKC.LogDirectory = Application.StartupPath + Constants.tw
                    Return Constants.cm
                Else
                    ' On a non-zero status only field 0 itself is returned, not the translated log
                    ' message that most other methods give.
                    Return connRes.Split(New String() {Constants.qh}, StringSplitOptions.None)(0)
                End If

            Catch exception As Exception
                ' Closing the port lets the next Connect open the same port name again.
                Me.yazarkasaport.Close()
                Return exception.Message
            End Try

        Else

            ' IPAddress.Parse throws on text that is not an address. That exception is outside any
            ' Try here, so it reaches the caller.
            ipep = New IPEndPoint(IPAddress.Parse(yazarkasaport), 4444)

            ' An existing socket is reused. A new one is built only after Disconnect has
            ' set client to Nothing.
            If client Is Nothing Then

                client = New Socket(AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp)
                ' Socket reads give up after 4500 ms.
                client.ReceiveTimeout = 4500

                Try
                    client.Connect(ipep)
                Catch exception As Exception
                    ' A failed connect disposes the socket through Disconnect
                    ' so the next attempt starts fresh.
                    Disconnect(TerminalNo)
                    Return Constants.wy
                End Try

            End If

            serverInfo.Brand = Constants.gc
            serverInfo.Model = Constants.wx
            serverInfo.TerminalNo = TerminalNo
            serverInfo.Port = 4444
            serverInfo.IP = IPAddress.Parse(yazarkasaport)
            serverInfo.IPProtocol = 1
            serverInfo.SerialNum = CStr(ComputeMd5Hash(GetHardwareSerial()))
            serverInfo.Version = New FileInfo(Assembly.GetExecutingAssembly().Location).LastWriteTime.ToShortDateString

            HuginOKC.FiscalRegisterNo = TerminalNo
            Try
                ' The handshake reply is checked the same way as in the serial branch.
                Dim connRes As String = HuginOKC.Connect(client, serverInfo)

                If connRes.Split(New String() {Constants.qh}, StringSplitOptions.None)(0) = 0 Then
                    HuginOKC.LogDirectory = Application.StartupPath + Constants.tw
                    Return Constants.cm
                Else
                    Return connRes.Split(New String() {Constants.qh}, StringSplitOptions.None)(0)
                End If

            Catch exception As Exception
                ' Unlike the serial branch, a failed handshake disposes the socket through
                ' Disconnect, so the next Connect opens a new one.
                Disconnect(TerminalNo)
                Return exception.Message
            End Try
        End If

    End Function

    Public Overrides Function Disconnect(terminal As String) As String

        Try
            ' The branch follows PosMain.okcbaglanti_tip rather than any argument, so it must hold
            ' the same type that was passed to Connect. The terminal argument is unused.
            If PosMain.okcbaglanti_tip = Constants.ww Then
                ' If the serial port was never opened, this field is Nothing and the call throws;
                ' the outer Catch returns the message.
                yazarkasaport.Close()
                yazarkasaport = Nothing
            Else
                Try
                    ' Errors while closing the socket are swallowed so that client is still reset
                    ' to Nothing.
                    client.Close()
                Catch ex As Exception

                End Try
                client = Nothing
            End If

            Return Constants.cm

        Catch exception As Exception
            Return exception.Message
        End Try

    End Function

    Public Overrides Function ReadPaidAmount() As String

        ' In the GetSalesInfo reply, field 0 holds the status, field 2 the sales total and field 3
        ' the paid amount. This method and ReadSalesTotal read it that way.
        Dim startp As String = HuginOKC.GetSalesInfo

        If startp.Split(New String() {Constants.qh}, StringSplitOptions.None)(0) = Constants.cm Then
            Return startp.Split(New String() {Constants.qh}, StringSplitOptions.None)(3)
        Else
            Return ReadLastLogMessage(startp)

        End If

    End Function

    Public Overrides Function ReadSalesTotal() As String

        Dim startp As String = HuginOKC.GetSalesInfo

        If startp.Split(New String() {Constants.qh}, StringSplitOptions.None)(0) = Constants.cm Then
            Return startp.Split(New String() {Constants.qh}, StringSplitOptions.None)(2)
        Else
            Return ReadLastLogMessage(startp)

        End If
    End Function

    Public Overrides Function PrintEJPeriodic(starp As String, endp As String, enabledFlag As String) As String

        ' The start and end numbers fill both pairs of the four integer arguments, followed by 1.
        ' enabledFlag is unused, and CInt throws on text that is not numeric.
        Return ReadLastLogMessage(HuginOKC.PrintEJPeriodic(CInt(starp), CInt(endp), CInt(starp), CInt(endp), 1))

    End Function

    Public Overrides Function SignInCashier(cashierCode As String, password As String) As String

        ' The cashier code must be an integer text, or CInt throws before the printer is called.
        Return ReadLastLogMessage(HuginOKC.SignInCashier(CInt(cashierCode), password))

    End Function

    Public Overrides Function FormatItem() As String

        ' Sends nothing to the printer and reports Constants.cm.
        Return Constants.cm

    End Function

    Public Overrides Function PrintDocumentHeader() As String

        Return ReadLastLogMessage(HuginOKC.PrintDocumentHeader)

    End Function

    Public Overrides Function PrintDocumentHeaderType1(total As String, cashier As String, taxNumber As String, documentDate As String, isreturn As String) As String

        ' The documentDate argument must match Constants.pf exactly under the
        ' invariant culture. Otherwise ParseExact throws.
        Return ReadLastLogMessage(HuginOKC.PrintDocumentHeader(1, total, cashier, DateTime.ParseExact(documentDate, Constants.pf, DateTimeFormatInfo.InvariantInfo)))

    End Function

    Public Overrides Function PrintDocumentHeaderType2(total As String, cashier As String, taxNumber As String, documentDate As String, isreturn As String) As String

        Return ReadLastLogMessage(HuginOKC.PrintDocumentHeader(2, total, cashier, DateTime.ParseExact(documentDate, Constants.pf, DateTimeFormatInfo.InvariantInfo)))

    End Function

    Public Overrides Function PrintDocumentHeaderType3(total As String, cashier As String, taxNumber As String, documentDate As String, isreturn As String) As String

        Return ReadLastLogMessage(HuginOKC.PrintDocumentHeader(3, total, cashier, DateTime.ParseExact(documentDate, Constants.pf, DateTimeFormatInfo.InvariantInfo)))

    End Function

    Public Overrides Function PrintDocumentHeaderType6(paymentType As String, cashier As String, amount As String) As String

        ' The cashier value goes in the first argument, and the document type is 6.
        Return ReadLastLogMessage(HuginOKC.PrintDocumentHeader(cashier, CDec(amount), 6))

    End Function

    Public Overrides Function PrintFoodDocumentHeader() As String

        Dim startp As String = HuginOKC.PrintFoodDocumentHeader

        If startp.Split(New String() {Constants.qh}, StringSplitOptions.None)(0) = Constants.cm Then
            ' The type 4 document header, with a fixed identifier and an amount of zero, is sent
            ' only after the food header succeeds. On failure the raw status field is returned
            ' untranslated.
            Return ReadLastLogMessage(HuginOKC.PrintDocumentHeader(CStr(11111111111), 0, 4))
        Else
            Return startp.Split(New String() {Constants.qh}, StringSplitOptions.None)(0)

        End If

    End Function

    Public Overrides Function PrintCollectionDocumentHeader(uid As String, cashier As String, documentDate As String, amount As String, docNum As String, fee As String) As String

        ' amount and fee go through CDec under the current culture, while the date must match
        ' Constants.pf exactly. uid is passed fourth and the document number fifth.
        Return ReadLastLogMessage(HuginOKC.PrintCollectionDocumentHeader(cashier, DateTime.ParseExact(documentDate, Constants.pf, DateTimeFormatInfo.InvariantInfo), CDec(amount), uid, docNum, CDec(fee)))

    End Function

    Public Overrides Function PrintSubtotal() As String

        ' In the PrintSubtotal reply, field 2 holds the receipt total.
        Dim startp As String = HuginOKC.PrintSubtotal(True)

        If startp.Split(New String() {Constants.qh}, StringSplitOptions.None)(0) = Constants.cm Then
            ' Constants.pa is swapped for Constants.pv in the returned total. This is the reverse
            ' of the swap that SellItem and SetCurrencyRates apply to incoming numbers before
            ' CDec.
            Return Replace(startp.Split(New String() {Constants.qh}, StringSplitOptions.None)(2), Constants.pa, Constants.pv)
        Else
            Return ReadLastLogMessage(startp)

        End If

    End Function

    Public Overrides Function FormatPayment(isreturn As String) As String

        ' No printer command is sent; the result depends only on how ReadLastLogMessage treats
        ' Constants.eo.
        Return ReadLastLogMessage(Constants.eo)

    End Function

    Public Overrides Function VoidReceipt() As String

        Return ReadLastLogMessage(HuginOKC.VoidReceipt)

    End Function

    Public Overrides Function CloseReceipt() As String

        ' Every close passes True. Pay and CloseReceiptIfPaid both reach the printer's close
        ' through this method.
        Return ReadLastLogMessage(HuginOKC.CloseReceipt(True))

    End Function

    Public Overrides Function SellItem(productName As String, barkodu As String, quantity As String, ByVal deptId As String, price As String, adj As String, label As String, adjustmentType As String, type As String) As String

        ' In basket mode, items only collect in sepet and nothing reaches the printer until
        ' PrintBasket sends them in one JSON call. Otherwise each item prints at once.
        If PosMain.sepetsatis Then

            ' The basket is created here on first use and lives until PrintBasket, so items from
            ' many SellItem calls gather in one ReceiptData.
            If sepet Is Nothing Then
                sepet = New ReceiptData
            End If

            Dim item As New SaleItem

            ' Basket items convert the text with CInt and CDec directly, so numbers must already
            ' suit the current culture. The adj value is stored as the item's Status, and Adj
            ' stays Nothing.
            item.DeptId = CInt(deptId)
            item.Barcode = barkodu
            item.Name = productName
            item.Quantity = CDec(quantity)
            item.Price = CDec(price)
            item.Status = CInt(adj)
            item.Adj = Nothing
            sepet.FiscalItems.Add(item)

            Return Constants.cm

        Else

            ' Val reads only the leading digits of deptId, so "3x" gives 3, whereas the basket
            ' path's CInt would throw. Quantity and price have Constants.pv replaced with
            ' Constants.pa before CDec.
            Dim start As String = HuginOKC.PrintDepartment(CInt(Val(deptId)), CDec(Replace(quantity, Constants.pv, Constants.pa)), CDec(Replace(price, Constants.pv, Constants.pa)), productName, CInt(adj))

            Return ReadLastLogMessage(start)

        End If

    End Function

    Public Overrides Function PrintBasket() As String

        Dim json As String = JsonConvert.SerializeObject(sepet)
        ' Returns Constants.wz when no item was added since the last PrintBasket.
        If sepet Is Nothing Then
            Return Constants.wz
        End If
        ' The whole basket goes to the printer in one department-only JSON document call.
        Dim start As String = HuginOKC.PrintJSONDocumentDeptOnly(json)
        ' The basket is dropped whether or not the printer accepted it, so after a failed print
        ' the items must be sold again.
        sepet = Nothing

        Return ReadLastLogMessage(start)

    End Function

    Public Overrides Function FormatLine(subid As String, value As String, type As String, isreturn As String, starp As String, is_percent As String, deptid As String) As String

        Return ReadLastLogMessage(4)

    End Function

    Public Overrides Function PercentDiscount(value As String, label As String) As String

        ' CInt rounds a fractional percentage to the nearest integer, sending halves to the even
        ' neighbour: "12.5" becomes 12 and "13.5" becomes 14. The amount argument is 0.
        Return ReadLastLogMessage(HuginOKC.PrintAdjustment(AdjustmentKind.PERCENT_DISCOUNT, 0, CInt(value)))

    End Function

    Public Overrides Function AmountDiscount(value As String, label As String) As String

        ' FormatNumber rounds to two decimals before CDec, so "3.456" gives 3.46. The percent
        ' argument is 0 for an amount discount.
        Return ReadLastLogMessage(HuginOKC.PrintAdjustment(AdjustmentKind.DISCOUNT, CDec(FormatNumber(value, 2)), 0))

    End Function

    'PrintAdjustment (2-totaladj, 3-subtot)
    Public Overrides Function SubtotalAmountDiscount(value As String) As String

        ' A subtotal is printed before the adjustment and its reply is not checked. Only a failure
        ' of the adjustment itself reaches the caller.
        HuginOKC.PrintSubtotal(0)
        Return ReadLastLogMessage(HuginOKC.PrintAdjustment(AdjustmentKind.DISCOUNT, CDec(FormatNumber(value, 2)), 0))

    End Function

    Public Overrides Function SubtotalPercentDiscount(value As String) As String

        HuginOKC.PrintSubtotal(0)
        Return ReadLastLogMessage(HuginOKC.PrintAdjustment(AdjustmentKind.PERCENT_DISCOUNT, 0, CInt(value)))

    End Function

    Public Overrides Function PrintXReport() As String

        ' Report success is recognised by Constants.xa in field 0 rather than Constants.cm, and it
        ' is reported to the caller as Constants.cm.
        Dim startp As String = HuginOKC.PrintXReport(3)

        If startp.Split(New String() {Constants.qh}, StringSplitOptions.None)(0) = Constants.xa Then
            Return Constants.cm
        Else
            Return ReadLastLogMessage(startp)

        End If

    End Function

    Public Overrides Function PrintZReport() As String

        Dim startp As String = HuginOKC.PrintZReport

        If startp.Split(New String() {Constants.qh}, StringSplitOptions.None)(0) = Constants.xa Then
            Return Constants.cm
        Else
            Return ReadLastLogMessage(startp)

        End If

    End Function

    Public Overrides Function PrintEndDayReport(reportname As String) As String

        Return ReadLastLogMessage(HuginOKC.PrintEndDayReport)

    End Function

    Public Overrides Function PrintEJPeriodicByDate(start As String, endp As String, reportname As String) As String

        ' CDate parses both texts by the current culture, unlike the document headers, which use
        ' ParseExact with Constants.pf.
        Return ReadLastLogMessage(HuginOKC.PrintEJPeriodic(CDate(start), CDate(endp), 1))

    End Function

    Public Overrides Function PrintEJPeriodic(start As String, endp As String, reportname As String, isreturn As String, cashier As String) As String

        ' The arguments go in the order start, reportname, endp, isreturn, so callers place the
        ' numbers by position rather than by parameter name. cashier is unused.
        Return ReadLastLogMessage(HuginOKC.PrintEJPeriodic(CInt(start), CInt(reportname), CInt(endp), CInt(isreturn), 1))

    End Function

    Public Overrides Function PrintEJPeriodicByZ(firstZNum As String, endDate As String, reportname As String) As String

        ' endDate and firstZNum are both parsed as integers and passed as two identical pairs.
        Return ReadLastLogMessage(HuginOKC.PrintEJPeriodic(CInt(endDate), CInt(firstZNum), CInt(endDate), CInt(firstZNum), 1))

    End Function

    Public Overrides Function PrintPeriodicDateReport(startp As String, endp As String) As String

        Return ReadLastLogMessage(HuginOKC.PrintPeriodicDateReport(CDate(startp), CDate(endp), 1, True))

    End Function

    Public Overrides Function PrintPeriodicZZReport(firstZNum As String, endDate As String) As String

        ' Both bounds must be integer texts; CInt throws otherwise.
        Return ReadLastLogMessage(HuginOKC.PrintPeriodicZZReport(CInt(firstZNum), CInt(endDate), 1, True))

    End Function

    Public Overrides Function PrintEJDetail() As String

        Return ReadLastLogMessage(HuginOKC.PrintEJDetail(3))

    End Function

    Public Overrides Function Pay(type As String, cusId As String, convRate As String, amount As String, decimalAmount As String, cuName As String, vaInfo As String, ticketInfo As String) As String

        Dim retval As String = Constants.sa
        ' An amount of Constants.cm means the remaining subtotal is paid: the total (field 2
        ' of PrintSubtotal) less what is paid already (field 3).
        If amount = Constants.cm Then
            Dim subtotal() As String = HuginOKC.PrintSubtotal(True).Split(New String() {Constants.qh}, StringSplitOptions.None)
            amount = CDec(subtotal(2)) - CDec(subtotal(3))
        End If
        ' convRate becomes 0 when it equals Constants.sa, and otherwise the leading number that
        ' Val reads; CInt later rounds it.
        convRate = If(convRate = Constants.sa, 0, Val(convRate))

        ' type is normalised through Val, so text such as " 3" becomes "3" before it is compared
        ' with PaymentMethod.CREDIT.
        type = CStr(Val(type))

        If type <> PaymentMethod.CREDIT Then
            retval = HuginOKC.PrintPayment(CInt(type), CInt(convRate), CDec(amount))
        Else
            ' A credit payment first needs EFT authorisation for the amount, with cusId as an
            ' integer. Only a zero status leads to the payment line; otherwise the authorisation
            ' reply itself is judged below.
            retval = HuginOKC.GetEFTAuthorisation(CDec(amount), CInt(cusId), Constants.sa)

            If CDbl(retval.Split(New String() {Constants.qh}, StringSplitOptions.None)(0)) = 0 Then
                retval = HuginOKC.PrintPayment(PaymentMethod.CREDIT, CInt(convRate), CDec(amount))
            End If

        End If

        ' On a zero status, field 3 is the paid sum and field 2 the total. For example, with a
        ' total of 100 a payment bringing the paid sum to 100 closes the receipt, while a paid sum
        ' of 60 leaves it open for another Pay.
        If CDbl(retval.Split(New String() {Constants.qh}, StringSplitOptions.None)(0)) = 0 Then

            If (CDbl(retval.Split(New String() {Constants.qh}, StringSplitOptions.None)(3)) >= CDbl(retval.Split(New String() {Constants.qh}, StringSplitOptions.None)(2))) Then
                ' Each optional text is printed as a centred remark only when it differs from
                ' Constants.sa. Then come the closing remark and CloseReceipt, whose result is
                ' returned.
                If cuName <> Constants.sa Then PrintRemark(cuName, CStr(0))
                If vaInfo <> Constants.sa Then PrintRemark(vaInfo, CStr(0))
                If ticketInfo <> Constants.sa Then PrintRemark(ticketInfo, CStr(0))
                PrintClosingRemark()
                Return CloseReceipt()

            Else
                Return ReadLastLogMessage(retval)

            End If

        Else
            Return ReadLastLogMessage(retval)

        End If

    End Function

    Public Overrides Function ReadCreditNames() As String

        Dim y As String = Constants.sa

        ' Credit slots 0 to 7 are read in turn. Each good slot appends Constants.qz, the slot
        ' number, Constants.qh and the name with Constants.xb removed. The first failing slot
        ' returns its log message and drops the text built so far.
        For x As Integer = 0 To 7
            Dim res As String = HuginOKC.GetCreditInfo(x)

            If res.Split(New String() {Constants.qh}, StringSplitOptions.None)(0) = Constants.cm Then
                y &= Constants.qz & CStr(x) & Constants.qh & Replace(res.Split(New String() {Constants.qh}, StringSplitOptions.None)(2), Constants.xb, Constants.sa)
            Else
                Return ReadLastLogMessage(res)
            End If

        Next

        Return y

    End Function

    Public Overrides Function ReadCreditNamesFrom5() As String

        ' Only slots 5 to 7 are read, and they are renumbered 0 to 2, so slot 6 appears as 1. The
        ' result begins with Constants.cm instead of Constants.sa.
        Dim y As String = Constants.cm
        For x As Integer = 5 To 7

            Dim res As String = HuginOKC.GetCreditInfo(x)

            If res.Split(New String() {Constants.qh}, StringSplitOptions.None)(0) = Constants.cm Then
                y &= Constants.qz & CStr(x - 5) & Constants.qh & Replace(res.Split(New String() {Constants.qh}, StringSplitOptions.None)(2), Constants.xb, Constants.sa)
            Else
                Return ReadLastLogMessage(res)
            End If

        Next

        Return y
    End Function

    Public Overrides Function ReadVatRates() As String

        Dim vat(8) As String


        ' A VAT slot counts only when field 0 is Constants.cm and field 1 is Constants.co. Any
        ' other reply gives a rate of 0 instead of an error, so eight values joined by
        ' Constants.qh are returned.
        For i As Integer = 0 To 7

            Dim fetchvat As String = HuginOKC.GetVATRate(i)
            If fetchvat.Split(New String() {Constants.qh}, StringSplitOptions.None)(0) = Constants.cm And fetchvat.Split(New String() {Constants.qh}, StringSplitOptions.None)(1) = Constants.co Then
                vat(i) = fetchvat.Split(New String() {Constants.qh}, StringSplitOptions.None)(2)
            Else
                vat(i) = CStr(0)

            End If
        Next

        Return vat(0) + Constants.qh + vat(1) + Constants.qh + vat(2) + Constants.qh + vat(3) + Constants.qh + vat(4) + Constants.qh + vat(5) + Constants.qh + vat(6) + Constants.qh + vat(7)
    End Function

    Public Overrides Function ReadDepartments() As String

        ' Uses the same VAT lookup as ReadVatRates, kept locally so that each department's rate
        ' can be found by index.
        Dim vat(7) As String

        For i As Integer = 0 To 7

            Dim fetchvat As String = HuginOKC.GetVATRate(i)
            If fetchvat.Split(New String() {Constants.qh}, StringSplitOptions.None)(0) = Constants.cm And fetchvat.Split(New String() {Constants.qh}, StringSplitOptions.None)(1) = Constants.co Then
                vat(i) = fetchvat.Split(New String() {Constants.qh}, StringSplitOptions.None)(2)
            Else
                vat(i) = CStr(0)
            End If
        Next
        Dim deps() As PosMain.TaxItem = New PosMain.TaxItem(7) {}
        Dim depresult As String
        Dim deptr As String = Constants.sa

        For i1 As Integer = 0 To 7

            ' Departments are numbered 1 to 8 on the printer and held at 0 to 7 here.
            depresult = HuginOKC.GetDepartment(i1 + 1)
            If depresult.Split(New String() {Constants.qh}, StringSplitOptions.None)(0) = Constants.cm Then
                ' Field 3 is the printer's 1-based VAT number, so 1 is subtracted to index vat:
                ' "2" picks vat(1). A value outside 1 to 8 fails the array index and throws out of
                ' the method.
                deps(i1).kdvid = Val(depresult.Split(New String() {Constants.qh}, StringSplitOptions.None)(3)) - 1
                deps(i1).kdvorani = vat(deps(i1).kdvid)
                deps(i1).isim = depresult.Split(New String() {Constants.qh}, StringSplitOptions.None)(2)
                ' The limit comes from field 4 and the food flag from field 5.
                deps(i1).limit = depresult.Split(New String() {Constants.qh}, StringSplitOptions.None)(4)
                deps(i1).yemek = depresult.Split(New String() {Constants.qh}, StringSplitOptions.None)(5)
                ' The food flag is sent as 1 or 0 instead of True or False, because SetDepartment
                ' in SetDepartments reads it back that way.
                deptr &= (deps(i1).kdvid) & Constants.qh & (deps(i1).kdvorani) & Constants.qh & deps(i1).isim & Constants.qh & (deps(i1).limit) & Constants.qh & Replace(Replace(CStr(deps(i1).yemek), CStr(True), CStr(1)), CStr(False), CStr(0)) & Constants.qz
            Else
                ' The first department that fails returns its log message and discards the records
                ' built so far.
                Return ReadLastLogMessage(depresult)
            End If
        Next

        Return deptr
    End Function

    Public Overrides Function ReadCurrencies() As String
        ' PosMain.kurs is replaced with eight fresh entries on every call. A failure part way
        ' through leaves the later entries empty.
        PosMain.kurs = New PosMain.CurrencyInfo(7) {}
        Dim starp As String = Constants.sa
        Dim retval As String = Constants.sa

        For i As Integer = 0 To 7
            starp = HuginOKC.GetCurrencyInfo(i)

            If starp.Split(New String() {Constants.qh}, StringSplitOptions.None)(0) = Constants.cm Then
                PosMain.kurs(i).kod = CStr(i)
                ' A Constants.xb in the rate field is replaced with 0.
                PosMain.kurs(i).kur = Replace(starp.Split(New String() {Constants.qh}, StringSplitOptions.None)(3), Constants.xb, CStr(0))
                PosMain.kurs(i).isim = Replace(starp.Split(New String() {Constants.qh}, StringSplitOptions.None)(2), Constants.xb, Constants.sa)
                ' Name and symbol both come from field 2, and the number of cent digits is fixed
                ' at 4.
                PosMain.kurs(i).sembol = Replace(starp.Split(New String() {Constants.qh}, StringSplitOptions.None)(2), Constants.xb, Constants.sa)
                PosMain.kurs(i).numberOfCentDigit = CStr(4)
            Else
                Return ReadLastLogMessage(starp)
            End If

        Next
        Try
            ' The output starts with the status field of the last reply and Constants.qz. One
            ' record per currency follows: code, symbol, name, rate and cent digits, separated by
            ' Constants.qh and ended by Constants.qz.
            retval = starp.Split(New String() {Constants.qh}, StringSplitOptions.None)(0) + Constants.qz + retval
            Dim ubound As Integer = PosMain.kurs.Length - 1
            For i As Integer = 0 To ubound
                retval &= PosMain.kurs(i).kod & Constants.qh & PosMain.kurs(i).sembol & Constants.qh & PosMain.kurs(i).isim & Constants.qh & PosMain.kurs(i).kur & Constants.qh & PosMain.kurs(i).numberOfCentDigit & Constants.qz

            Next

            Return retval
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function

    Public Overrides Function SetDepartments(departmentList As String) As String

        ' Records are split on ~ and fields on |, in the order ReadDepartments produces: VAT
        ' index, rate (ignored here), name, limit, food flag.
        Dim parameters() As String = departmentList.Split("~"c)
        Dim i As Integer = 0
        Dim ret As String = Constants.sa
        ' The last two pieces of the split are skipped. For example, "A~B~X~" splits into four
        ' pieces, so ubound is 1 and only A and B are sent.
        Dim ubound = parameters.Length - 3

        For i = 0 To ubound
            Dim current_dep() As String = parameters(i).Split("|"c)
            ' PosMain.deps is written in place and must have at least as many entries as the
            ' records sent.
            PosMain.deps(i).kdvid = current_dep(0)
            PosMain.deps(i).isim = current_dep(2)
            ' The limit has Constants.xc replaced with Constants.xd and Constants.pv with
            ' Constants.pa before CDec reads it.
            PosMain.deps(i).limit = Replace(Replace(current_dep(3), Constants.xc, Constants.xd), Constants.pv, Constants.pa)
            PosMain.deps(i).yemek = CByte(current_dep(4))

            ' The printer takes 1-based department and VAT numbers, so record i becomes department
            ' i+1 and VAT index k becomes k+1.
            ret = HuginOKC.SetDepartment((i + 1), PosMain.deps(i).isim, CInt(PosMain.deps(i).kdvid) + 1, CDec(PosMain.deps(i).limit), CInt(Replace(Replace(CStr(PosMain.deps(i).yemek), CStr(True), CStr(1)), CStr(False), CStr(0))))

            ' The loop stops at the first failure. Departments already written stay changed on the
            ' printer, and the reply names the failing department before the log message.
            If ret.Split(New String() {Constants.qh}, StringSplitOptions.None)(0) <> Constants.cm Then
                Return PosMain.deps(i).isim + Constants.ua & ReadLastLogMessage(ret)
            End If
        Next

        Return ReadLastLogMessage(ret)
    End Function


    ''' <summary>
    ''' Translates a raw printer reply into the string callers expect. Constants.hg or Constants.en
    ''' in field 0 clears the printer error and counts as success, Constants.cm passes as success,
    ''' and any other status returns field 4 of the printer's last log. printerResponse is untyped,
    ''' so Split is bound at run time. Any failure, including a short log reply, returns the
    ''' exception text instead of throwing.
    ''' </summary>
    Public Function ReadLastLogMessage(printerResponse) As Object

        Dim result As String = Constants.sa

        Try
            result = CStr(printerResponse.Split(New String() {Constants.qh}, StringSplitOptions.None)(0))

            If (result = Constants.hg Or result = Constants.en) Then
                HuginOKC.ClearError()
                Return Constants.cm
            ElseIf (result = Constants.cm) Then
                Return Constants.cm
            Else

                Return HuginOKC.GetLastLog().Split(New String() {Constants.qh}, StringSplitOptions.None)(4)
            End If

        Catch ex As NullReferenceException
            Return ex.Message
        Catch ex As Exception
            Return ex.Message
        End Try

    End Function

    Public Overrides Function FormatHeader(xml_params As String) As String

        ' Returns Nothing rather than Constants.cm.
        Return Nothing
    End Function

    Public Function ComputeMd5Hash(input As Object) As Object

        Dim hasher As MD5 = MD5.Create()
        ' Encoding.ASCII turns every non-ASCII character into '?' before hashing, so serials that
        ' differ only in such characters hash alike.
        Dim inputBytes As Byte() = Encoding.ASCII.GetBytes(input)
        Dim hash As Byte() = hasher.ComputeHash(inputBytes)

        Dim sb As StringBuilder = New StringBuilder()

        For i As Integer = 0 To hash.Length - 1
            ' Each byte of the 16-byte MD5 hash is formatted with Constants.ty and appended in
            ' order.
            sb.Append(hash(i).ToString(Constants.ty))
        Next

        Return sb.ToString()

    End Function

    Public Function GetHardwareSerial() As Object

        ' Runs the WMI query in Constants.xf and reads property Constants.xg from each result.
        Dim Sear As ManagementObjectSearcher = New ManagementObjectSearcher(Constants.xf)
        Dim Collect As ManagementObjectCollection = Sear.[Get]

        Dim serial As String = Constants.sa
        Dim obj As ManagementObject

        For Each obj In Collect
            ' When several objects match, the last one's value is kept. When none match, the
            ' starting Constants.sa value is returned.
            serial = CStr(obj(Constants.xg))
        Next

        Return serial

    End Function

    Public Overrides Function FormatLine(paswd As String, uid As String, cashier As String, amount As String) As String

        Return ReadLastLogMessage(Constants.eo)

    End Function

    Public Overrides Function PrintParkDocument(type As String, parkDate As String) As String

        ' The park date must match Constants.pf exactly under the invariant culture.
        Return ReadLastLogMessage(HuginOKC.PrintParkDocument(type, Date.ParseExact(parkDate, Constants.pf, DateTimeFormatInfo.InvariantInfo)))

    End Function

    Public Overrides Function PrintReturnDocument() As String

        ' Passes Constants.cw as the tax number, Constants.sa as the cashier and 1 as the total.
        ' Today's date goes into the tckn argument, which PrintReturnHeader does not use.
        Return ReadLastLogMessage(PrintReturnHeader(Constants.cw, Constants.sa, CStr(1), CStr(Now.Date)))
    End Function

    Public Function PrintReturnHeader(taxNumber As String, cashier As String, total As String, tckn As String) As String

        ' The customer name is fixed to Constants.xh, and the document date is always today.
        Dim tax As New Customer With {.TCKN_VKN = taxNumber, .Name = Constants.xh}
        Return ReadLastLogMessage(HuginOKC.PrintReturnDocumentHeader(Now.Date, cashier, total, tax))

    End Function

    Public Overrides Function CashIn(amount As String) As String

        ' The amount is parsed with CDec under the current culture.
        Return ReadLastLogMessage(HuginOKC.CashIn(CDec(amount)))
    End Function

    Public Overrides Function CashOut(amount As String) As String

        Return ReadLastLogMessage(HuginOKC.CashOut(CDec(amount)))

    End Function

    Public Overrides Function PayChoosingType(amount As String, uid As String, cashier As String, vaInfo As String, ticketInfo As String) As String

        ' uid picks the payment type: Constants.cm when it equals Constants.bo, Constants.en
        ' otherwise. By position, uid lands in Pay's decimalAmount and cashier in cuName, so a
        ' cashier other than Constants.sa prints as a remark.
        If uid = Constants.bo Then
            Return Pay(Constants.cm, CStr(0), CStr(0), amount, uid, cashier, vaInfo, ticketInfo)
        Else
            Return Pay(Constants.en, CStr(0), CStr(0), amount, uid, cashier, vaInfo, ticketInfo)

        End If

    End Function

    Public Overrides Function Pay(amount As String, cusId As String, convRate As String, decimalAmount As String, cuName As String, vaInfo As String, ticketInfo As String) As String

        ' Forwards with payment type Constants.co, moving amount into Pay's fourth position.
        Return Pay(Constants.co, cusId, convRate, amount, decimalAmount, cuName, vaInfo, ticketInfo)

    End Function

    Public Overrides Function FormatCustomer(currency As String, uid As String, cashier As String, convRate As String, cuName As String) As String

        Return ReadLastLogMessage(4)

    End Function

    Public Overrides Function Pay(amount As String, convRate As String, decimalAmount As String, cuName As String, vaInfo As String, ticketInfo As String) As String

        ' Uses payment type Constants.em with customer id 0.
        Return Pay(Constants.em, CStr(0), convRate, amount, decimalAmount, cuName, vaInfo, ticketInfo)

    End Function

    Public Overrides Function FormatAmount(currency As String, uid As String, cashier As String, convRate As String, cuName As String) As String

        Return ReadLastLogMessage(4)

    End Function

    Public Overrides Function FormatTax(currency As String, uid As String, cashier As String, convRate As String, cuName As String) As String

        Return ReadLastLogMessage(4)

    End Function

    Public Overrides Function FormatVoid(currency As String, uid As String, cashier As String, convRate As String, cuName As String) As String

        Return ReadLastLogMessage(4)

    End Function

    Public Overrides Function FormatCancel(currency As String, uid As String, cashier As String, convRate As String, cuName As String) As String

        Return ReadLastLogMessage(4)

    End Function

    Public Overrides Function FormatReturn(disc As String, uid As String, cashier As String, trToDate As String, cuName As String) As String

        Return ReadLastLogMessage(4)

    End Function

    Public Overrides Function FormatSlip(currency As String, uid As String, cashier As String, convRate As String, cuName As String) As String

        Return ReadLastLogMessage(4)

    End Function

    Public Overrides Function FormatCash(currency As String, uid As String, cashier As String, convRate As String, cuName As String) As String

        Return ReadLastLogMessage(4)

    End Function

    Public Overrides Function Pay(amount As String, decimalAmount As String, cuName As String, vaInfo As String, ticketInfo As String) As String

        ' Uses the same payment type as the six-argument overload, but with customer id 1 and
        ' conversion rate 0.
        Return Pay(Constants.em, CStr(1), CStr(0), amount, decimalAmount, cuName, vaInfo, ticketInfo)

    End Function

    Public Overrides Function VoidPayment(pType As String) As String

        Return ReadLastLogMessage(HuginOKC.VoidPayment(CInt(pType)))
    End Function

    Public Overrides Function ReadProgramOption() As String

        ' Option number 2 is the one read here and written by SaveProgramOption. Field 2 of the
        ' reply carries its value.
        Dim options As String = HuginOKC.GetProgramOptions(2)
        If options.Split(New String() {Constants.qh}, StringSplitOptions.None)(0) = Constants.cm Then
            Return options.Split(New String() {Constants.qh}, StringSplitOptions.None)(2)
        Else
            Return ReadLastLogMessage(options)
        End If

    End Function

    Public Overrides Function SaveProgramOption(yesNo As String) As String

        ' Val turns yesNo into a number, so text that is not numeric is saved as 0.
        Dim options As String = HuginOKC.SaveProgramOptions(2, CStr(Val(yesNo)))
        If options.Split(New String() {Constants.qh}, StringSplitOptions.None)(0) = Constants.cm Then
            Return options.Split(New String() {Constants.qh}, StringSplitOptions.None)(2)
        Else
            Return ReadLastLogMessage(options)
        End If

    End Function

    Public Overrides Function ReadLogo() As String
        Dim logo(5) As String

        For i As Integer = 1 To 5

            Dim logoReply As String = HuginOKC.GetLogo(i)
            If logoReply.Split(New String() {Constants.qh}, StringSplitOptions.None)(0) = Constants.cm Then
                logo(i) = logoReply.Split(New String() {Constants.qh}, StringSplitOptions.None)(2)
            Else
                Return ReadLastLogMessage(logoReply)
            End If
        Next

        Return logo(0) + Constants.qh + logo(1) + Constants.qh + logo(2) + Constants.qh + logo(3) + Constants.qh + logo(4) + Constants.qh + logo(5)
    End Function

    Public Overrides Function SetCurrencyRates(rate1 As String, rate2 As String, rate3 As String) As String

        Dim result As String = Constants.sa

        ' Currency slots 1 to 3 get the fixed names Constants.xi, Constants.xj and Constants.xk,
        ' and each rate has Constants.pv swapped for Constants.pa before CDec. Success here is a
        ' numeric status of 0. The first failure stops the rest, leaving earlier slots updated.
        result = HuginOKC.SetCurrencyInfo(1, Constants.xi, CDec(Replace(rate1, Constants.pv, Constants.pa)))
        If result.Split(New String() {Constants.qh}, StringSplitOptions.None)(0) <> 0 Then
            Return ReadLastLogMessage(result)
        End If
        result = HuginOKC.SetCurrencyInfo(2, Constants.xj, CDec(Replace(rate2, Constants.pv, Constants.pa)))
        If result.Split(New String() {Constants.qh}, StringSplitOptions.None)(0) <> 0 Then
            Return ReadLastLogMessage(result)
        End If
        result = HuginOKC.SetCurrencyInfo(3, Constants.xk, CDec(Replace(rate3, Constants.pv, Constants.pa)))
        Return ReadLastLogMessage(result)
    End Function

    Public Overrides Function SetLogo(line1 As String, line2 As String, line3 As String, line4 As String, line5 As String, g1 As String, g2 As String, g3 As String, g4 As String, g5 As String) As String

        Dim result As String = Constants.sa

        ' Only the status field is kept, and that is what ReadLastLogMessage receives. Lines are
        ' written in order, and the first failure leaves earlier lines changed.
        result = HuginOKC.SetLogo(1, line1).Split(New String() {Constants.qh}, StringSplitOptions.None)(0)
        If result <> Constants.cm Then
            Return ReadLastLogMessage(result)
        End If

        result = HuginOKC.SetLogo(2, line2).Split(New String() {Constants.qh}, StringSplitOptions.None)(0)
        If result <> Constants.cm Then
            Return ReadLastLogMessage(result)
        End If

        result = HuginOKC.SetLogo(3, line3).Split(New String() {Constants.qh}, StringSplitOptions.None)(0)
        If result <> Constants.cm Then
            Return ReadLastLogMessage(result)
        End If

        result = HuginOKC.SetLogo(4, line4).Split(New String() {Constants.qh}, StringSplitOptions.None)(0)
        If result <> Constants.cm Then
            Return ReadLastLogMessage(result)
        End If

        result = HuginOKC.SetLogo(5, line5).Split(New String() {Constants.qh}, StringSplitOptions.None)(0)
        If result <> Constants.cm Then
            Return ReadLastLogMessage(result)
        End If

        Return ReadLastLogMessage(result)
    End Function

    Public Overrides Function FormatLine() As String

        Return Constants.cm
    End Function

    Public Overrides Function CloseReceiptIfPaid() As String

        ' Applies the same test as Pay: the paid sum in field 3 against the total in field 2 of
        ' the subtotal reply.
        Dim startP As String = HuginOKC.PrintSubtotal(True)

        If CDbl(startP.Split(New String() {Constants.qh}, StringSplitOptions.None)(3)) >= CDbl(startP.Split(New String() {Constants.qh}, StringSplitOptions.None)(2)) Then
            PrintClosingRemark()
            Return CloseReceipt()

        Else
            ' When the receipt is unpaid it stays open, and the method returns the text form of a
            ' Boolean comparison built from Constants.xl and the paid amount, not a printer
            ' status.
            Return CStr(CDbl(Constants.xl & CStr(CDbl(startP.Split(New String() {Constants.qh}, StringSplitOptions.None)(3)))) >= CDbl(startP.Split(New String() {Constants.qh}, StringSplitOptions.None)(2)))
        End If

    End Function


End Class

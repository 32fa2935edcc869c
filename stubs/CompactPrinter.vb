' Stand-in for the fiscal printer's SDK, which no registry serves: a plain in-memory printer with
' only the members FiscalPrinterBridge calls. Replies are fields joined by Constants.qh(), the
' status in field 0; a refusal has status 1 and leaves its reason for GetLastLog, a call carried
' out leaves none. What a real printer would print is appended as text lines to
' <LogDirectory>/<FiscalRegisterNo>.txt.

Imports System.IO
Imports System.IO.Ports
Imports System.Net
Imports System.Net.Sockets
Imports System.Runtime.CompilerServices
Imports CurrencyConverter
Imports Hugin.Common
Imports Newtonsoft.Json

Namespace Global.Hugin.Common
    Public Class DeviceInfo
        Public Brand, Model, TerminalNo, SerialNum, Version As String
        Public Port, IPProtocol As Integer
        Public IP As IPAddress
    End Class

    Public Class Customer
        Public TCKN_VKN, Name As String
    End Class
End Namespace

Namespace Global.Hugin.POS.CompactPrinter.FP300
    Public Class CompactPrinter
        Public FiscalRegisterNo As String
        Public LogDirectory As String

        Private Const Refused As Integer = 1
        Private Structure Department
            Public Name As String
            Public VatGroup As Integer
            Public Limit As Decimal
            Public Food As Integer
        End Structure

        Private port As SerialPort
        Private link As Socket
        Private lastCall, lastError As String
        Private cashier As Integer
        Private zNo, dayReceipts As Integer
        Private dayTotal As Decimal
        ' The open document: its title (Nothing when none is open), sale lines, adjustments and payments.
        Private documentTitle As String
        Private ReadOnly sales As New List(Of SaleItem)
        Private ReadOnly adjustments As New List(Of Adjustment)
        Private ReadOnly payments As New List(Of PaymentRecord)
        Private ReadOnly departments(11) As Department
        Private ReadOnly vatRates(7) As Decimal
        Private ReadOnly creditNames(7), currencyNames(7), logoLines(5), programOptions(9) As String
        Private ReadOnly currencyRates(7) As Decimal

        Public Function Connect(port As SerialPort, info As DeviceInfo) As String
            Me.port = port
            link = Nothing
            Return Connected()
        End Function

        Public Function Connect(link As Socket, info As DeviceInfo) As String
            Me.link = link
            port = Nothing
            Return Connected()
        End Function

        Private Function Connected() As String
            If Not Linked() Then
                Return Refuse("the port is not open")
            End If
            Return Reply(0)
        End Function

        ' Every call but GetLastLog and ClearError begins here, so the last log tells of this call alone.
        Private Function Linked() As Boolean
            ClearError()
            Return (link IsNot Nothing AndAlso link.Connected) OrElse (port IsNot Nothing AndAlso port.IsOpen)
        End Function

        Public Function GetLastLog() As String
            Return Reply(Constants.cm(), If(lastError Is Nothing, 0, Refused), lastCall, Nothing, lastError)
        End Function

        Public Function ClearError() As String
            lastCall = Nothing
            lastError = Nothing
            Return Reply(Constants.cm())
        End Function

        Public Function PrintRemarkLine(lines() As String) As String
            If Not Linked() Then Return Refuse(NotLinked)
            Print(lines)
            Return Reply(Constants.cm())
        End Function

        Public Function SignInCashier(cashierNo As Integer, password As String) As String
            If Not Linked() Then Return Refuse(NotLinked)
            cashier = cashierNo
            Print("CASHIER " & cashierNo)
            Return Reply(Constants.cm())
        End Function

        Public Function CashIn(amount As Decimal) As String
            Return PrintLine("CASH IN " & amount)
        End Function

        Public Function CashOut(amount As Decimal) As String
            Return PrintLine("CASH OUT " & amount)
        End Function

#Region "Documents"
        Public Function PrintDocumentHeader() As String
            Return Open("RECEIPT")
        End Function

        Public Function PrintDocumentHeader(type As Integer, tcknVkn As String, serial As String, issued As Date) As String
            Return Open("DOCUMENT " & type, tcknVkn, serial, issued.ToShortDateString())
        End Function

        Public Function PrintDocumentHeader(tcknVkn As String, amount As Decimal, type As Integer) As String
            Return Open("DOCUMENT " & type, tcknVkn, CStr(amount))
        End Function

        Public Function PrintFoodDocumentHeader() As String
            Return PrintLine("FOOD DOCUMENT")
        End Function

        Public Function PrintCollectionDocumentHeader(serial As String, issued As Date, amount As Decimal, subscriberNo As String, documentNo As String, fee As Decimal) As String
            Return Open("COLLECTION", serial, issued.ToShortDateString(), CStr(amount), subscriberNo, documentNo, CStr(fee))
        End Function

        Public Function PrintReturnDocumentHeader(issued As Date, serial As String, documentNo As String, customer As Customer) As String
            Return Open("RETURN", issued.ToShortDateString(), serial, documentNo, customer?.TCKN_VKN, customer?.Name)
        End Function

        Public Function PrintParkDocument(plate As String, entered As Date) As String
            Return PrintLine("PARK DOCUMENT " & plate & " " & entered)
        End Function

        Private Function Open(title As String, ParamArray details() As String) As String
            If Not Linked() Then Return Refuse(NotLinked)
            If documentTitle IsNot Nothing Then Return Refuse("a document is already open")
            documentTitle = title
            Print(title & " " & String.Join(" ", details), "CASHIER " & cashier)
            Return Reply(Constants.cm())
        End Function

        Public Function PrintDepartment(deptId As Integer, quantity As Decimal, price As Decimal, name As String, status As Integer) As String
            If Not Linked() Then Return Refuse(NotLinked)
            Return Sell({New SaleItem With {.DeptId = deptId, .Quantity = quantity, .Price = price, .Name = name, .Status = status}})
        End Function

        Public Function PrintJSONDocumentDeptOnly(json As String) As String
            If Not Linked() Then Return Refuse(NotLinked)
            Dim receipt As ReceiptData = JsonConvert.DeserializeObject(Of ReceiptData)(json)
            If receipt?.FiscalItems Is Nothing OrElse receipt.FiscalItems.Count = 0 Then Return Refuse("the document has no items")
            Return Sell(receipt.FiscalItems)
        End Function

        ' Adds the lines to the open document, opening a receipt when none is open.
        Private Function Sell(items As IEnumerable(Of SaleItem)) As String
            If items.Any(Function(item) item.DeptId < 1 OrElse item.DeptId > departments.Length) Then Return Refuse(NoSlot)
            If documentTitle Is Nothing Then Open("RECEIPT")
            For Each item In items
                sales.Add(item)
                Print(item.Name & " D" & item.DeptId & " " & item.Quantity & " x " & item.Price)
            Next
            Return Reply(Constants.cm(), sales.Count, Total(), Paid())
        End Function

        Public Function PrintAdjustment(type As Integer, amount As Decimal, percentage As Integer) As String
            If Not Linked() Then Return Refuse(NotLinked)
            If sales.Count = 0 Then Return Refuse("no sale to adjust")
            Dim percent As Boolean = type = AdjustmentKind.PERCENT_FEE OrElse type = AdjustmentKind.PERCENT_DISCOUNT
            Dim adjustment As New Adjustment With {.Type = type, .percentage = percentage, .Amount = If(percent, Total() * percentage / 100, amount)}
            adjustments.Add(adjustment)
            Print(adjustment.Type.ToString() & " " & adjustment.Amount)
            Return Reply(Constants.cm(), adjustments.Count, Total(), Paid())
        End Function

        Private Function Total() As Decimal
            Return sales.Sum(Function(item) item.Quantity * item.Price) + adjustments.Sum(Function(a) If(a.Type = AdjustmentKind.DISCOUNT OrElse a.Type = AdjustmentKind.PERCENT_DISCOUNT, -a.Amount, a.Amount))
        End Function

        Private Function Paid() As Decimal
            Return payments.Sum(Function(payment) payment.PaidTotal)
        End Function

        Public Function GetSalesInfo() As String
            If Not Linked() Then Return Refuse(NotLinked)
            Return Reply(Constants.cm(), documentTitle, Total(), Paid())
        End Function

        Public Function PrintSubtotal(hardCopy As Boolean) As String
            If Not Linked() Then Return Refuse(NotLinked)
            If documentTitle Is Nothing Then Return Refuse(NoDocument)
            If hardCopy Then Print("SUBTOTAL " & Total())
            Return Reply(Constants.cm(), documentTitle, Total(), Paid())
        End Function

        ''' <summary>
        ''' The stub approves every request: cardNumber is ignored, no card terminal or bank is
        ''' contacted, and the reply echoes the amount and installments. A real EFT authorisation
        ''' can be declined.
        ''' </summary>
        Public Function GetEFTAuthorisation(amount As Decimal, installments As Integer, cardNumber As String) As String
            If Not Linked() Then Return Refuse(NotLinked)
            If documentTitle Is Nothing Then Return Refuse(NoDocument)
            Print("EFT APPROVED " & amount)
            Return Reply(0, amount, installments)
        End Function

        Public Function PrintPayment(type As Integer, index As Integer, amount As Decimal) As String
            If Not Linked() Then Return Refuse(NotLinked)
            If documentTitle Is Nothing Then Return Refuse(NoDocument)
            Dim payment As New PaymentRecord With {.Type = type, .Index = index, .PaidTotal = amount, .SequenceNo = payments.Select(Function(p) p.SequenceNo).DefaultIfEmpty().Max() + 1}
            payments.Add(payment)
            Print(payment.SequenceNo & " " & payment.Type.ToString() & " " & amount)
            Return Reply(0, payment.SequenceNo, Total(), Paid())
        End Function

        Public Function VoidPayment(sequenceNo As Integer) As String
            If Not Linked() Then Return Refuse(NotLinked)
            If payments.RemoveAll(Function(payment) payment.SequenceNo = sequenceNo) = 0 Then Return Refuse("no such payment")
            Print("VOID PAYMENT " & sequenceNo)
            Return Reply(Constants.cm(), sequenceNo, Total(), Paid())
        End Function

        Public Function VoidReceipt() As String
            If Not Linked() Then Return Refuse(NotLinked)
            If documentTitle Is Nothing Then Return Refuse(NoDocument)
            Finish("VOID " & documentTitle)
            Return Reply(Constants.cm())
        End Function

        Public Function CloseReceipt(slipCopy As Boolean) As String
            If Not Linked() Then Return Refuse(NotLinked)
            If documentTitle Is Nothing Then Return Refuse(NoDocument)
            If Paid() < Total() Then Return Refuse("the document is not paid in full")
            dayReceipts += 1
            dayTotal += Total()
            Finish("TOTAL " & Total(), "PAID " & Paid(), "CLOSED " & documentTitle)
            Return Reply(Constants.cm())
        End Function

        Private Sub Finish(ParamArray lines() As String)
            Print(lines)
            documentTitle = Nothing
            sales.Clear()
            adjustments.Clear()
            payments.Clear()
        End Sub
#End Region

#Region "Reports"
        Public Function PrintXReport(copies As Integer) As String
            If Not Linked() Then Return Refuse(NotLinked)
            Print("X REPORT receipts " & dayReceipts & " total " & dayTotal)
            Return Reply(Constants.xa())
        End Function

        Public Function PrintZReport() As String
            If Not Linked() Then Return Refuse(NotLinked)
            zNo += 1
            Print("Z REPORT " & zNo & " receipts " & dayReceipts & " total " & dayTotal)
            dayReceipts = 0
            dayTotal = 0
            Return Reply(Constants.xa())
        End Function

        Public Function PrintEndDayReport() As String
            Return PrintLine("END OF DAY REPORT")
        End Function

        Public Function PrintEJDetail(copies As Integer) As String
            Return PrintLine("EJ DETAIL REPORT")
        End Function

        Public Function PrintEJPeriodic(firstZ As Integer, firstDocument As Integer, lastZ As Integer, lastDocument As Integer, copies As Integer) As String
            Return PrintLine("EJ PERIODIC REPORT Z" & firstZ & "/" & firstDocument & " - Z" & lastZ & "/" & lastDocument)
        End Function

        Public Function PrintEJPeriodic(firstDate As Date, lastDate As Date, copies As Integer) As String
            Return PrintLine("EJ PERIODIC REPORT " & firstDate & " - " & lastDate)
        End Function

        Public Function PrintPeriodicDateReport(firstDate As Date, lastDate As Date, copies As Integer, detailed As Boolean) As String
            Return PrintLine("PERIODIC DATE REPORT " & firstDate & " - " & lastDate)
        End Function

        Public Function PrintPeriodicZZReport(firstZ As Integer, lastZ As Integer, copies As Integer, detailed As Boolean) As String
            Return PrintLine("PERIODIC Z REPORT " & firstZ & " - " & lastZ)
        End Function

#End Region

#Region "Tables"
        Public Function GetDepartment(deptId As Integer) As String
            If Not Linked() Then Return Refuse(NotLinked)
            If Not InRange(departments, deptId - 1) Then Return Refuse(NoSlot)
            Dim department As Department = departments(deptId - 1)
            Return Reply(Constants.cm(), deptId, department.Name, department.VatGroup, department.Limit, department.Food)
        End Function

        Public Function SetDepartment(deptId As Integer, name As String, vatGroup As Integer, limit As Decimal, food As Integer) As String
            If Not Linked() Then Return Refuse(NotLinked)
            If Not InRange(departments, deptId - 1) Then Return Refuse(NoSlot)
            departments(deptId - 1) = New Department With {.Name = name, .VatGroup = vatGroup, .Limit = limit, .Food = food}
            Return Reply(Constants.cm(), deptId)
        End Function

        Public Function GetVATRate(index As Integer) As String
            If Not Linked() Then Return Refuse(NotLinked)
            If Not InRange(vatRates, index) Then Return Refuse(NoSlot)
            Return Reply(Constants.cm(), Nothing, vatRates(index))
        End Function

        Public Function GetCreditInfo(index As Integer) As String
            If Not Linked() Then Return Refuse(NotLinked)
            If Not InRange(creditNames, index) Then Return Refuse(NoSlot)
            Return Reply(Constants.cm(), index, creditNames(index))
        End Function

        Public Function GetCurrencyInfo(index As Integer) As String
            If Not Linked() Then Return Refuse(NotLinked)
            If Not InRange(currencyNames, index) Then Return Refuse(NoSlot)
            Return Reply(Constants.cm(), index, currencyNames(index), currencyRates(index))
        End Function

        Public Function SetCurrencyInfo(index As Integer, name As String, rate As Decimal) As String
            If Not Linked() Then Return Refuse(NotLinked)
            If Not InRange(currencyNames, index) Then Return Refuse(NoSlot)
            currencyNames(index) = name
            currencyRates(index) = rate
            Return Reply(0, index)
        End Function

        Public Function GetLogo(index As Integer) As String
            Return ReadText(logoLines, index)
        End Function

        Public Function SetLogo(index As Integer, line As String) As String
            Return WriteText(logoLines, index, line)
        End Function

        Public Function GetProgramOptions(index As Integer) As String
            Return ReadText(programOptions, index)
        End Function

        Public Function SaveProgramOptions(index As Integer, value As String) As String
            Return WriteText(programOptions, index, value)
        End Function

        Private Function ReadText(table() As String, index As Integer, <CallerMemberName> Optional caller As String = Nothing) As String
            If Not Linked() Then Return Refuse(NotLinked, caller)
            If Not InRange(table, index) Then Return Refuse(NoSlot, caller)
            Return Reply(Constants.cm(), index, table(index))
        End Function

        Private Function WriteText(table() As String, index As Integer, text As String, <CallerMemberName> Optional caller As String = Nothing) As String
            If Not Linked() Then Return Refuse(NotLinked, caller)
            If Not InRange(table, index) Then Return Refuse(NoSlot, caller)
            table(index) = text
            Return Reply(Constants.cm(), index, text)
        End Function

        Private Shared Function InRange(table As Array, index As Integer) As Boolean
            Return index >= 0 AndAlso index < table.Length
        End Function
#End Region

        Private Const NotLinked As String = "not connected"
        Private Const NoDocument As String = "no document is open"
        Private Const NoSlot As String = "no such table slot"

        ' Prints one line once connected.
        Private Function PrintLine(text As String, <CallerMemberName> Optional caller As String = Nothing) As String
            If Not Linked() Then Return Refuse(NotLinked, caller)
            Print(text)
            Return Reply(Constants.cm())
        End Function

        Private Function Refuse(reason As String, <CallerMemberName> Optional caller As String = Nothing) As String
            lastCall = caller
            lastError = reason
            Return Reply(Refused)
        End Function

        Private Shared Function Reply(ParamArray fields() As Object) As String
            Return String.Join(Constants.qh(), fields)
        End Function

        Private Sub Print(ParamArray lines() As String)
            If LogDirectory Is Nothing Then Return
            Directory.CreateDirectory(LogDirectory)
            File.AppendAllLines(Path.Combine(LogDirectory, FiscalRegisterNo & ".txt"), lines)
        End Sub
    End Class
End Namespace

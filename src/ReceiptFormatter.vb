''' <summary>
''' The receipt operations that PosMain.ProcessCommand calls on PosMain.Device; FiscalPrinterBridge
''' implements them on the fiscal printer.
''' </summary>
Public MustInherit Class ReceiptFormatter

    Public MustOverride Function FormatHeader(res As String, user As String) As String
    Public MustOverride Function FormatPayment() As String
    Public MustOverride Function FormatLine(okcbaglanti_tip As String, yazarkasaport As String, TerminalNo As String, ipAdress As String, port As String) As String
    Public MustOverride Function FormatLine(terminal As String) As String
    Public MustOverride Function FormatHeader() As String
    Public MustOverride Function FormatTotal() As String
    Public MustOverride Function FormatLine(starp As String, endp As String, enabledFlag As String) As String
    Public MustOverride Function FormatLine(paswd As String, cashier As String) As String
    Public MustOverride Function FormatItem() As String
    Public MustOverride Function FormatFooter() As String
    Public MustOverride Function FormatHeader(total As String, cashier As String, taxNumber As String, cusname As String, isreturn As String) As String
    Public MustOverride Function FormatTotal(total As String, cashier As String, taxNumber As String, cusname As String, isreturn As String) As String
    Public MustOverride Function FormatItem(total As String, cashier As String, taxNumber As String, cusname As String, isreturn As String) As String
    Public MustOverride Function FormatHeader(paymentType As String, cashier As String, isreturn As String) As String
    Public MustOverride Function FormatAmount() As String
    Public MustOverride Function FormatLine(uid As String, cashier As String, isreturn As String, amount As String, docNum As String, fee As String) As String
    Public MustOverride Function FormatTax() As String
    Public MustOverride Function FormatPayment(isreturn As String) As String
    Public MustOverride Function FormatVoid() As String
    Public MustOverride Function FormatReturn() As String
    Public MustOverride Function FormatLine(productName As String, barkodu As String, quantity As String, ByVal deptId As String, price As String, adj As String, label As String, adjustmentType As String, type As String) As String
    Public MustOverride Function FormatSlip() As String
    Public MustOverride Function FormatLine(subid As String, value As String, type As String, isreturn As String, starp As String, is_percent As String, deptid As String) As String
    Public MustOverride Function FormatItem(value As String, label As String) As String
    Public MustOverride Function FormatPayment(value As String, label As String) As String
    Public MustOverride Function FormatFooter(value As String) As String
    Public MustOverride Function FormatCustomer(value As String) As String
    Public MustOverride Function FormatCash() As String
    Public MustOverride Function FormatCard() As String
    Public MustOverride Function FormatAmount(reportname As String) As String
    Public MustOverride Function FormatTotal(start As String, endp As String, reportname As String) As String
    Public MustOverride Function FormatPayment(start As String, endp As String, reportname As String, isreturn As String, cashier As String) As String
    Public MustOverride Function FormatItem(firstZNum As String, endDate As String, reportname As String) As String
    Public MustOverride Function FormatFooter(startp As String, endp As String) As String
    Public MustOverride Function FormatCustomer(firstZNum As String, endDate As String) As String
    Public MustOverride Function FormatDate() As String
    Public MustOverride Function FormatLine(type As String, cusId As String, convRate As String, currency As String, decimalAmount As String, cuName As String, vaInfo As String, ticketInfo As String) As String
    Public MustOverride Function FormatReport() As String
    Public MustOverride Function FormatGiftCard() As String
    Public MustOverride Function FormatVat() As String
    Public MustOverride Function FormatReceiptNumber() As String
    Public MustOverride Function FormatTrailer() As String
    Public MustOverride Function FormatCancel(conffunc As String) As String
    Public MustOverride Function FormatHeader(xml_params As String) As String
    Public MustOverride Function FormatLine(paswd As String, uid As String, cashier As String, amount As String) As String
    Public MustOverride Function FormatTotal(type As String, amount As String) As String
    Public MustOverride Function FormatCustomer() As String
    Public MustOverride Function FormatTotal(amount As String) As String
    Public MustOverride Function FormatItem(amount As String) As String
    Public MustOverride Function FormatFooter(currency As String, uid As String, cashier As String, vaInfo As String, ticketInfo As String) As String
    Public MustOverride Function FormatHeader(currency As String, cusId As String, convRate As String, decimalAmount As String, cuName As String, vaInfo As String, ticketInfo As String) As String
    Public MustOverride Function FormatCustomer(currency As String, uid As String, cashier As String, convRate As String, cuName As String) As String
    Public MustOverride Function FormatHeader(currency As String, convRate As String, decimalAmount As String, cuName As String, vaInfo As String, ticketInfo As String) As String
    Public MustOverride Function FormatAmount(currency As String, uid As String, cashier As String, convRate As String, cuName As String) As String
    Public MustOverride Function FormatTax(currency As String, uid As String, cashier As String, convRate As String, cuName As String) As String
    Public MustOverride Function FormatVoid(currency As String, uid As String, cashier As String, convRate As String, cuName As String) As String
    Public MustOverride Function FormatCancel(currency As String, uid As String, cashier As String, convRate As String, cuName As String) As String
    Public MustOverride Function FormatReturn(disc As String, uid As String, cashier As String, trToDate As String, cuName As String) As String
    Public MustOverride Function FormatSlip(currency As String, uid As String, cashier As String, convRate As String, cuName As String) As String
    Public MustOverride Function FormatCash(currency As String, uid As String, cashier As String, convRate As String, cuName As String) As String
    Public MustOverride Function FormatCard(currency As String, decimalAmount As String, cuName As String, vaInfo As String, ticketInfo As String) As String
    Public MustOverride Function FormatTax(pType As String) As String
    Public MustOverride Function FormatSeparator() As String
    Public MustOverride Function FormatVoid(yesNo As String) As String
    Public MustOverride Function FormatBarcode() As String
    Public MustOverride Function FormatPayment(currency As String, convRate As String, rateLimit As String) As String
    Public MustOverride Function FormatLine(paymentList As String, depList As String, discountList As String, discountsLists2 As String, discountsLists3 As String, g1 As String, g2 As String, g3 As String, g4 As String, g5 As String) As String
    Public MustOverride Function FormatLine() As String
    Public MustOverride Function FormatCancel() As String

End Class

''' <summary>
''' The receipt operations that PosMain.ProcessCommand calls on PosMain.Device; FiscalPrinterBridge
''' implements them on the fiscal printer.
''' </summary>
Public MustInherit Class ReceiptFormatter

    ''' <summary>
    ''' Every member here is an abstract Function that takes and returns String, so a concrete
    ''' subclass must override all of them. Any number, flag or date crosses this boundary as text
    ''' that the implementation has to parse itself.
    ''' </summary>
    Public MustOverride Function PrintRemark(res As String, user As String) As String
    Public MustOverride Function PrintClosingRemark() As String
    ''' <summary>
    ''' The five arguments are matched by position only, and all are strings. Passing the manager
    ''' password in the basket slot, or the other way round, still compiles.
    ''' </summary>
    Public MustOverride Function Connect(okcbaglanti_tip As String, yazarkasaport As String, TerminalNo As String, basketSale As String, managerPassword As String) As String
    Public MustOverride Function Disconnect(terminal As String) As String
    Public MustOverride Function ReadPaidAmount() As String
    Public MustOverride Function ReadSalesTotal() As String
    ''' <summary>
    ''' This three-parameter PrintEJPeriodic is overloaded with the five-parameter form below.
    ''' Because every parameter is String, only the argument count chooses between them.
    ''' </summary>
    Public MustOverride Function PrintEJPeriodic(starp As String, endp As String, enabledFlag As String) As String
    Public MustOverride Function SignInCashier(cashierCode As String, password As String) As String
    Public MustOverride Function FormatItem() As String
    Public MustOverride Function PrintDocumentHeader() As String
    ''' <summary>
    ''' Type1, Type2 and Type3 share one signature, so the caller picks the variant by the method
    ''' name, not by its arguments.
    ''' </summary>
    Public MustOverride Function PrintDocumentHeaderType1(total As String, cashier As String, taxNumber As String, documentDate As String, isreturn As String) As String
    Public MustOverride Function PrintDocumentHeaderType2(total As String, cashier As String, taxNumber As String, documentDate As String, isreturn As String) As String
    Public MustOverride Function PrintDocumentHeaderType3(total As String, cashier As String, taxNumber As String, documentDate As String, isreturn As String) As String
    Public MustOverride Function PrintDocumentHeaderType6(paymentType As String, cashier As String, amount As String) As String
    Public MustOverride Function PrintFoodDocumentHeader() As String
    Public MustOverride Function PrintCollectionDocumentHeader(uid As String, cashier As String, documentDate As String, amount As String, docNum As String, fee As String) As String
    Public MustOverride Function PrintSubtotal() As String
    Public MustOverride Function FormatPayment(isreturn As String) As String
    Public MustOverride Function VoidReceipt() As String
    Public MustOverride Function CloseReceipt() As String
    ''' <summary>
    ''' ByVal on deptId matches the default passing mode of the other parameters, so it changes
    ''' nothing. All nine arguments are positional strings, and the compiler cannot catch price and
    ''' quantity being swapped.
    ''' </summary>
    Public MustOverride Function SellItem(productName As String, barkodu As String, quantity As String, ByVal deptId As String, price As String, adj As String, label As String, adjustmentType As String, type As String) As String
    Public MustOverride Function PrintBasket() As String
    ''' <summary>
    ''' FormatLine has three overloads, with seven, four and zero parameters. The argument count is
    ''' the only thing that tells them apart.
    ''' </summary>
    Public MustOverride Function FormatLine(subid As String, value As String, type As String, isreturn As String, starp As String, is_percent As String, deptid As String) As String
    Public MustOverride Function PercentDiscount(value As String, label As String) As String
    Public MustOverride Function AmountDiscount(value As String, label As String) As String
    Public MustOverride Function SubtotalAmountDiscount(value As String) As String
    Public MustOverride Function SubtotalPercentDiscount(value As String) As String
    Public MustOverride Function PrintXReport() As String
    Public MustOverride Function PrintZReport() As String
    Public MustOverride Function PrintEndDayReport(reportname As String) As String
    Public MustOverride Function PrintEJPeriodicByDate(start As String, endp As String, reportname As String) As String
    Public MustOverride Function PrintEJPeriodic(start As String, endp As String, reportname As String, isreturn As String, cashier As String) As String
    ''' <summary>
    ''' This and PrintPeriodicZZReport both take firstZNum and endDate, so the start of the range is
    ''' given by firstZNum while the end is given as a date.
    ''' </summary>
    Public MustOverride Function PrintEJPeriodicByZ(firstZNum As String, endDate As String, reportname As String) As String
    Public MustOverride Function PrintPeriodicDateReport(startp As String, endp As String) As String
    Public MustOverride Function PrintPeriodicZZReport(firstZNum As String, endDate As String) As String
    Public MustOverride Function PrintEJDetail() As String
    ''' <summary>
    ''' Pay has four overloads. Each shorter one drops one leading field: the seven-parameter form
    ''' has no type, the six-parameter form also has no cusId, and the five-parameter form also has
    ''' no convRate. The amount is fourth here but first in all three others, so a call moved
    ''' between overloads must reorder its arguments.
    ''' </summary>
    Public MustOverride Function Pay(type As String, cusId As String, convRate As String, amount As String, decimalAmount As String, cuName As String, vaInfo As String, ticketInfo As String) As String
    Public MustOverride Function ReadCreditNames() As String
    Public MustOverride Function ReadCreditNamesFrom5() As String
    Public MustOverride Function ReadVatRates() As String
    Public MustOverride Function ReadDepartments() As String
    Public MustOverride Function ReadCurrencies() As String
    ''' <summary>
    ''' The whole department list arrives as one string, so the implementation is responsible for
    ''' splitting it into entries and fields.
    ''' </summary>
    Public MustOverride Function SetDepartments(departmentList As String) As String
    Public MustOverride Function FormatHeader(xml_params As String) As String
    Public MustOverride Function FormatLine(paswd As String, uid As String, cashier As String, amount As String) As String
    Public MustOverride Function PrintParkDocument(type As String, parkDate As String) As String
    Public MustOverride Function PrintReturnDocument() As String
    Public MustOverride Function CashIn(amount As String) As String
    Public MustOverride Function CashOut(amount As String) As String
    Public MustOverride Function PayChoosingType(amount As String, uid As String, cashier As String, vaInfo As String, ticketInfo As String) As String
    Public MustOverride Function Pay(amount As String, cusId As String, convRate As String, decimalAmount As String, cuName As String, vaInfo As String, ticketInfo As String) As String
    ''' <summary>
    ''' FormatCustomer, FormatAmount, FormatTax, FormatVoid, FormatCancel, FormatSlip and FormatCash
    ''' all take currency, uid, cashier, convRate and cuName in that order.
    ''' </summary>
    Public MustOverride Function FormatCustomer(currency As String, uid As String, cashier As String, convRate As String, cuName As String) As String
    Public MustOverride Function Pay(amount As String, convRate As String, decimalAmount As String, cuName As String, vaInfo As String, ticketInfo As String) As String
    Public MustOverride Function FormatAmount(currency As String, uid As String, cashier As String, convRate As String, cuName As String) As String
    Public MustOverride Function FormatTax(currency As String, uid As String, cashier As String, convRate As String, cuName As String) As String
    Public MustOverride Function FormatVoid(currency As String, uid As String, cashier As String, convRate As String, cuName As String) As String
    Public MustOverride Function FormatCancel(currency As String, uid As String, cashier As String, convRate As String, cuName As String) As String
    ''' <summary>
    ''' FormatReturn keeps the five-slot shape of its siblings but puts disc first and trToDate
    ''' fourth. A call copied from a sibling must change those two arguments.
    ''' </summary>
    Public MustOverride Function FormatReturn(disc As String, uid As String, cashier As String, trToDate As String, cuName As String) As String
    Public MustOverride Function FormatSlip(currency As String, uid As String, cashier As String, convRate As String, cuName As String) As String
    Public MustOverride Function FormatCash(currency As String, uid As String, cashier As String, convRate As String, cuName As String) As String
    Public MustOverride Function Pay(amount As String, decimalAmount As String, cuName As String, vaInfo As String, ticketInfo As String) As String
    Public MustOverride Function VoidPayment(pType As String) As String
    Public MustOverride Function ReadProgramOption() As String
    Public MustOverride Function SaveProgramOption(yesNo As String) As String
    Public MustOverride Function ReadLogo() As String
    ''' <summary>
    ''' Exactly three rates are accepted, and no parameter names the currency of each one. The
    ''' meaning of each rate comes from its position alone.
    ''' </summary>
    Public MustOverride Function SetCurrencyRates(rate1 As String, rate2 As String, rate3 As String) As String
    ''' <summary>
    ''' All five line parameters come before g1 to g5, so the ten arguments are passed as two
    ''' blocks, not as interleaved pairs.
    ''' </summary>
    Public MustOverride Function SetLogo(line1 As String, line2 As String, line3 As String, line4 As String, line5 As String, g1 As String, g2 As String, g3 As String, g4 As String, g5 As String) As String
    Public MustOverride Function FormatLine() As String
    ''' <summary>
    ''' Like CloseReceipt, this takes no arguments. Whether the receipt has been paid has to be
    ''' judged from state held by the implementation.
    ''' </summary>
    Public MustOverride Function CloseReceiptIfPaid() As String

End Class

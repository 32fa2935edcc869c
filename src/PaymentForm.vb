' Sends text commands to a POS back end through PosMain.ProcessCommand and writes each reply to
' PosMain's log, one button handler per command. Commands are built by concatenating prefixes and
' separators from Constants with text box values and the currency code held in anlikdoviz. The
' reply lands in the shared field cevap, which every handler overwrites, so its value only
' reflects the latest call. Several handlers read and reset state on PosMain (indirim, sepetsatis,
' yoneticisifre, kurs). The two Load methods turn a multi-row reply into a dictionary bound to a
' ComboBox.
Imports a

Public Class PaymentForm
    ''' <summary>
    ''' Untyped field holding the last reply from ProcessCommand; each handler replaces it.
    ''' </summary>
    Dim cevap
    Dim tutar As Double = 0
    ''' <summary>
    ''' Currency code added to amount and report commands; set once when the form is built and not
    ''' reassigned by any method here.
    ''' </summary>
    Dim anlikdoviz As String = Constants.bo()

    Private Sub ResetAmountButton_Click(sender As Object, e As EventArgs) Handles ResetAmountButton.Click
        ' Integer 0 is implicitly converted to the text "0".
        PaymentAmountTextBox.Text = 0
        cevap = PosMain.ProcessCommand(Constants.ox())
        PosMain.LogMessageToFile(cevap)
    End Sub
    Private Sub SubmitAmountButton_Click(sender As Object, e As EventArgs) Handles SubmitAmountButton.Click
        ' Sends the text box contents as typed, with no number formatting, unlike the discount
        ' handlers below.
        cevap = PosMain.ProcessCommand(Constants.oz() + PaymentAmountTextBox.Text + Constants.pa() + anlikdoviz + Constants.tn())
        PosMain.LogMessageToFile(cevap)
    End Sub
    Private Sub RequestTotalButton_Click(sender As Object, e As EventArgs) Handles RequestTotalButton.Click
        cevap = PosMain.ProcessCommand(Constants.pc())
        PosMain.LogMessageToFile(cevap)
    End Sub
    Private Sub DailyReportButton_Click(sender As Object, e As EventArgs) Handles DailyReportButton.Click
        PaymentAmountTextBox.Text = 0
        ' Now.Date is today at midnight, so the time part of Constants.pf()'s format always
        ' renders as zero; the weekly and yearly handlers build the same shape with a different
        ' prefix.
        cevap = PosMain.ProcessCommand(Constants.pe() + Now.Date.ToString(Constants.pf()) + Constants.pa() + anlikdoviz + Constants.pb())
        PosMain.LogMessageToFile(cevap)
    End Sub
    Private Sub WeeklyReportButton_Click(sender As Object, e As EventArgs) Handles WeeklyReportButton.Click
        PaymentAmountTextBox.Text = 0
        cevap = PosMain.ProcessCommand(Constants.ph() + Now.Date.ToString(Constants.pf()) + Constants.pa() + anlikdoviz + Constants.pb())
        PosMain.LogMessageToFile(cevap)
    End Sub
    Private Sub YearlyReportButton_Click(sender As Object, e As EventArgs) Handles YearlyReportButton.Click
        PaymentAmountTextBox.Text = 0
        cevap = PosMain.ProcessCommand(Constants.pj() + Now.Date.ToString(Constants.pf()) + Constants.pa() + anlikdoviz + Constants.pb())
        PosMain.LogMessageToFile(cevap)
    End Sub
    Private Sub TotalButton_Click(sender As Object, e As EventArgs) Handles TotalButton.Click
        cevap = PosMain.ProcessCommand(Constants.pl())
        ' The reply is logged with a prefix and also copied into the amount box, so the next
        ' payment or credit command sends it back unchanged.
        PosMain.LogMessageToFile(Constants.pm() & cevap)
        PaymentAmountTextBox.Text = cevap
    End Sub
    Private Sub PaymentButton_Click(sender As Object, e As EventArgs) Handles PaymentButton.Click
        ' ProcessCommand runs outside the Try, so an exception from it goes to the caller; only a
        ' failure while logging is caught, and then logged again with the reply and the exception
        ' message.
        cevap = PosMain.ProcessCommand(Constants.pn() + PaymentAmountTextBox.Text + Constants.po() + anlikdoviz + Constants.tn())
        Try
            PosMain.LogMessageToFile(cevap)
        Catch ex As Exception
            PosMain.LogMessageToFile(Constants.pq() & cevap & Constants.pr() & ex.Message)
        End Try
    End Sub
    Private Sub DiscountPercentButton_Click(sender As Object, e As EventArgs) Handles DiscountPercentButton.Click
        ' FormatNumber(…, 2) rounds the box value to two decimals in the current culture, and
        ' Replace then swaps Constants.pa() for Constants.pv() in that text, so the separator
        ' matches the command syntax. Text that is not numeric makes FormatNumber throw before any
        ' command is sent, and indirim.tutar then keeps its value.
        cevap = PosMain.ProcessCommand(Constants.pu() & Replace(FormatNumber(DepartmentAmountTextBox.Text, 2), Constants.pa(), Constants.pv()) & Constants.pw() & PosMain.indirim.tip & Constants.pa() & PosMain.indirim.tutar & Constants.pa() & anlikdoviz & Constants.pb())
        PosMain.LogMessageToFile(cevap)
        ' Clears the discount amount after it has been sent once, so a second press sends 0 unless
        ' PosMain sets it again.
        PosMain.indirim.tutar = 0
    End Sub
    Private Sub DiscountAmountButton_Click(sender As Object, e As EventArgs) Handles DiscountAmountButton.Click
        cevap = PosMain.ProcessCommand(Constants.py() & Replace(FormatNumber(DepartmentAmountTextBox.Text, 2), Constants.pa(), Constants.pv()) & Constants.pw() & PosMain.indirim.tip & Constants.pa() & PosMain.indirim.tutar & Constants.pa() & anlikdoviz & Constants.pb())
        PosMain.LogMessageToFile(cevap)
        PosMain.indirim.tutar = 0
    End Sub
    Private Sub SessionButton_Click(sender As Object, e As EventArgs) Handles SessionButton.Click
        PosMain.LogMessageToFile(Constants.qa())
        ' Sets the shared PosMain value before it is put into the command, so the same value is
        ' both stored and sent.
        PosMain.yoneticisifre = Constants.[to]()
        ' sepetsatis is converted with ToString, so its text depends on its type on PosMain.
        cevap = PosMain.ProcessCommand(Constants.tp() + PosMain.sepetsatis.ToString() + Constants.pa() + PosMain.yoneticisifre + Constants.pb())
        PosMain.LogMessageToFile(cevap)
        PosMain.LogMessageToFile(Constants.qf())
    End Sub
    Private Sub DiscountCashButton_Click(sender As Object, e As EventArgs) Handles DiscountCashButton.Click
        ' Same layout as the other discount commands, except that Constants.qj() is the separator
        ' after the amount instead of Constants.pw().
        cevap = PosMain.ProcessCommand(Constants.qi() & Replace(FormatNumber(DepartmentAmountTextBox.Text, 2), Constants.pa(), Constants.pv()) & Constants.qj() & PosMain.indirim.tip & Constants.pa() & PosMain.indirim.tutar & Constants.pa() & anlikdoviz & Constants.pb())
        PosMain.LogMessageToFile(cevap)
        PosMain.indirim.tutar = 0
    End Sub
    Private Sub DiscountCardButton_Click(sender As Object, e As EventArgs) Handles DiscountCardButton.Click
        cevap = PosMain.ProcessCommand(Constants.qk() & Replace(FormatNumber(DepartmentAmountTextBox.Text, 2), Constants.pa(), Constants.pv()) & Constants.pw() & PosMain.indirim.tip & Constants.pa() & PosMain.indirim.tutar & Constants.pa() & anlikdoviz & Constants.pb())
        PosMain.LogMessageToFile(cevap)
        PosMain.indirim.tutar = 0
    End Sub
    Private Sub DiscountTransferButton_Click(sender As Object, e As EventArgs) Handles DiscountTransferButton.Click
        cevap = PosMain.ProcessCommand(Constants.ql() & Replace(FormatNumber(DepartmentAmountTextBox.Text, 2), Constants.pa(), Constants.pv()) & Constants.pw() & PosMain.indirim.tip & Constants.pa() & PosMain.indirim.tutar & Constants.pa() & anlikdoviz & Constants.pb())
        PosMain.LogMessageToFile(cevap)
        PosMain.indirim.tutar = 0
    End Sub
    Private Sub PrintButton_Click(sender As Object, e As EventArgs) Handles PrintButton.Click
        cevap = PosMain.ProcessCommand(Constants.qn())
        PosMain.LogMessageToFile(cevap)
    End Sub
    Private Sub StockLookupButton_Click(sender As Object, e As EventArgs) Handles StockLookupButton.Click
        ' Both this and the deposit command take their value from DiscountAmountTextBox, not from
        ' the payment box.
        cevap = PosMain.ProcessCommand(Constants.qq() + DiscountAmountTextBox.Text + Constants.qr())
        PosMain.LogMessageToFile(cevap)
    End Sub
    Private Sub DepositButton_Click(sender As Object, e As EventArgs) Handles DepositButton.Click
        cevap = PosMain.ProcessCommand(Constants.qs() + DiscountAmountTextBox.Text + Constants.qr())
        PosMain.LogMessageToFile(cevap)
    End Sub
    Private Sub FeeButton_Click(sender As Object, e As EventArgs) Handles FeeButton.Click
        cevap = PosMain.ProcessCommand(Constants.qt() + SaleDiscountTextBox.Text + Constants.pb())
        PosMain.LogMessageToFile(cevap)
    End Sub
    Private Sub CommissionButton_Click(sender As Object, e As EventArgs) Handles CommissionButton.Click
        cevap = PosMain.ProcessCommand(Constants.qu() + SaleDiscountTextBox.Text + Constants.pb())
        PosMain.LogMessageToFile(cevap)
    End Sub
    Private Sub ReportOpenButton_Click(sender As Object, e As EventArgs) Handles ReportOpenButton.Click
        PosMain.LogMessageToFile(PosMain.ProcessCommand(Constants.qv()))
    End Sub

    ''' <summary>
    ''' Sends the given command, then fills kurs and the combo box from the rows of the reply. Rows
    ''' are found by calling the member named Constants.qg() on the reply with separator
    ''' Constants.qz(), and the fields of each row by the same call with Constants.qh().
    ''' </summary>
    Public Sub LoadCurrencyList(ByVal response As String, con As ComboBox)
        cevap = PosMain.ProcessCommand(response)
        Dim liste As New Dictionary(Of String, String)
        Dim satir As Object
        liste.Clear()
        ' The Integer key 949 is implicitly converted to the String "949", so this entry is always
        ' first in the list.
        liste.Add(949, Constants.qw())
        con.DataSource = Nothing
        con.Items.Clear()
        ' The box is bound once before parsing; the rebinding after the loop replaces this so the
        ' list shows every entry that was added.
        con.DataSource = New BindingSource(liste, Nothing)
        con.DisplayMember = Constants.qx()
        con.ValueMember = Constants.qy()
        Try
            ' kurs gets as many slots as the row count read through Constants.ra(); with 4 rows it
            ' is indexed 0 to 3.
            ReDim PosMain.kurs(CInt(CallByName(CallByName(cevap, Constants.qg(), CallType.Get, New String() {Constants.qz()}, StringSplitOptions.None), Constants.ra(), CallType.Get) - 1))
            ' The loop starts at 1, so row 0 of the reply is skipped and kurs(0) keeps its default
            ' values; with 4 rows, i runs 1, 2, 3.
            For i As Object = 1 To CallByName(CallByName(cevap, Constants.qg(), CallType.Get, New String() {Constants.qz()}, StringSplitOptions.None), Constants.ra(), CallType.Get) - 1
                satir = CallByName(cevap, Constants.qg(), CallType.Get, New String() {Constants.qz()}, StringSplitOptions.None)(i)
                ' Fields 0, 2, 3 and 4 of each row are read; field 1 is not used. A row with fewer
                ' than five fields throws and ends the loop.
                PosMain.kurs(i).kod = CallByName(satir, Constants.qg(), CallType.Get, New String() {Constants.qh()}, StringSplitOptions.None)(0)
                PosMain.kurs(i).sembol = CallByName(satir, Constants.qg(), CallType.Get, New String() {Constants.qh()}, StringSplitOptions.None)(2)
                PosMain.kurs(i).kur = CallByName(satir, Constants.qg(), CallType.Get, New String() {Constants.qh()}, StringSplitOptions.None)(3)
                PosMain.kurs(i).numberOfCentDigit = CallByName(satir, Constants.qg(), CallType.Get, New String() {Constants.qh()}, StringSplitOptions.None)(4)
                ' A key already in the list (for example one equal to "949") makes Add throw,
                ' which ends the loop at that row.
                liste.Add(PosMain.kurs(i).kod, PosMain.kurs(i).sembol)
            Next i
        Catch ex As Exception
        End Try

        ' Detaching the old source before Items.Clear avoids modifying a bound item list, which
        ' the ComboBox does not allow.
        con.DataSource = Nothing
        con.Items.Clear()

        con.DataSource = New BindingSource(liste, Nothing)
        con.DisplayMember = Constants.qx()
        con.ValueMember = Constants.qy()
    End Sub

    Private Sub CreditCalcButton_Click(sender As Object, e As EventArgs) Handles CreditCalcButton.Click
        cevap = PosMain.ProcessCommand(Constants.rb() + PaymentAmountTextBox.Text + Constants.pa() + anlikdoviz + Constants.tn())
        Try
            PosMain.LogMessageToFile(cevap)
        Catch ex As Exception
            PosMain.LogMessageToFile(Constants.pq() & cevap & Constants.pr() & ex.Message)
        End Try

    End Sub

    Private Sub ExportButton_Click(sender As Object, e As EventArgs) Handles ExportButton.Click
        cevap = PosMain.ProcessCommand(Constants.rd())
        PosMain.LogMessageToFile(cevap)
    End Sub

    Private Sub SelectionButton_Click(sender As Object, e As EventArgs) Handles SelectionButton.Click
        cevap = PosMain.ProcessCommand(Constants.re() & BankComboBox.SelectedValue & Constants.pb())
        PosMain.LogMessageToFile(cevap)
    End Sub

    Private Sub RefreshRatesButton_Click(sender As Object, e As EventArgs) Handles RefreshRatesButton.Click
        cevap = PosMain.ProcessCommand(Constants.rj())
        PosMain.LogMessageToFile(cevap)
    End Sub

    Private Sub PrintReceiptButton_Click(sender As Object, e As EventArgs) Handles PrintReceiptButton.Click
        cevap = PosMain.ProcessCommand(Constants.rk())
        PosMain.LogMessageToFile(cevap)
    End Sub
    ''' <summary>
    ''' Runs three commands in the order given and joins their replies with Constants.qh(); the
    ''' result has no declared type, so it is returned as Object.
    ''' </summary>
    Public Function BuildHeaderText()
        Return PosMain.ProcessCommand(Constants.rl()) + Constants.qh() + PosMain.ProcessCommand(Constants.rm()) + Constants.qh() + PosMain.ProcessCommand(Constants.rn())
    End Function
    ''' <summary>
    ''' Fills one or two combo boxes from a command reply: field 0 of each row becomes the value and
    ''' field 1 the displayed text. As in LoadCurrencyList, row 0 is skipped, and a duplicate key or
    ''' a short row ends parsing while the rows added so far are kept.
    ''' </summary>
    Public Sub LoadBankList(ByVal response As String, con As ComboBox, con2 As ComboBox)
        Dim liste As New Dictionary(Of String, String)
        Dim satir
        cevap = PosMain.ProcessCommand(response)
        Try
            For i As Object = 1 To CallByName(CallByName(cevap, Constants.qg(), CallType.Get, New String() {Constants.qz()}, StringSplitOptions.None), Constants.ra(), CallType.Get) - 1
                satir = CallByName(cevap, Constants.qg(), CallType.Get, New String() {Constants.qz()}, StringSplitOptions.None)(i)
                liste.Add(CallByName(satir, Constants.qg(), CallType.Get, New String() {Constants.qh()}, StringSplitOptions.None)(0), CallByName(satir, Constants.qg(), CallType.Get, New String() {Constants.qh()}, StringSplitOptions.None)(1))
            Next
        Catch ex As Exception
        End Try
        con.DataSource = Nothing
        con.Items.Clear()
        con.DataSource = New BindingSource(liste, Nothing)
        con.DisplayMember = Constants.qx()
        con.ValueMember = Constants.qy()
        ' con2 is optional; passing Nothing binds only the first box.
        If con2 Is Nothing Then
        Else
            Try
                ' Both boxes get their own BindingSource over the same dictionary.
                con2.DataSource = Nothing
                con2.Items.Clear()
                con2.DataSource = New BindingSource(liste, Nothing)
                con2.DisplayMember = Constants.qx()
                con2.ValueMember = Constants.qy()
            Catch ex As NullReferenceException

            End Try
        End If
    End Sub

    Private Sub BalanceButton_Click(sender As Object, e As EventArgs) Handles BalanceButton.Click
        cevap = PosMain.ProcessCommand(Constants.ro())
        PosMain.LogMessageToFile(cevap)
    End Sub

    Private Sub ResetTotalButton_Click(sender As Object, e As EventArgs) Handles ResetTotalButton.Click
        PaymentAmountTextBox.Text = 0
        ' Clears the form-level amount together with the text box before sending the reset
        ' command.
        tutar = 0
        cevap = PosMain.ProcessCommand(Constants.rp())
        PosMain.LogMessageToFile(cevap)
    End Sub

    Private Sub ManualEntryButton_Click(sender As Object, e As EventArgs) Handles ManualEntryButton.Click
        ' InputBox returns an empty string on Cancel, so the command is then sent with nothing
        ' between its prefix and suffix.
        cevap = PosMain.ProcessCommand(Constants.rq() + InputBox(Constants.rr(), Constants.rs(), 0) + Constants.pb())
        PosMain.LogMessageToFile(cevap)
    End Sub
    Private Sub CancelButton_Click(sender As Object, e As EventArgs) Handles CancelButton.Click
        cevap = PosMain.ProcessCommand(Constants.rt())
        PosMain.LogMessageToFile(cevap)
    End Sub
    Private Sub SaleDiscountButton_Click(sender As Object, e As EventArgs) Handles SaleDiscountButton.Click
        ' Unlike the discount handlers above, this and the next three commands carry no indirim
        ' fields, yet they still reset indirim.tutar afterwards.
        cevap = PosMain.ProcessCommand(Constants.si() + Replace(FormatNumber(DepartmentAmountTextBox.Text, 2), Constants.pa(), Constants.pv()) + Constants.pw() + anlikdoviz + Constants.pb())
        PosMain.LogMessageToFile(cevap)
        PosMain.indirim.tutar = 0
    End Sub
    Private Sub CouponButton_Click(sender As Object, e As EventArgs) Handles CouponButton.Click
        cevap = PosMain.ProcessCommand(Constants.sj() + Replace(FormatNumber(DepartmentAmountTextBox.Text, 2), Constants.pa(), Constants.pv()) + Constants.pw() + anlikdoviz + Constants.pb())
        PosMain.LogMessageToFile(cevap)
        PosMain.indirim.tutar = 0
    End Sub
    Private Sub ServiceChargeButton_Click(sender As Object, e As EventArgs) Handles ServiceChargeButton.Click
        cevap = PosMain.ProcessCommand(Constants.sk() + Replace(FormatNumber(DepartmentAmountTextBox.Text, 2), Constants.pa(), Constants.pv()) + Constants.pw() + anlikdoviz + Constants.pb())
        PosMain.LogMessageToFile(cevap)
        PosMain.indirim.tutar = 0
    End Sub
    Private Sub TaxButton_Click(sender As Object, e As EventArgs) Handles TaxButton.Click
        cevap = PosMain.ProcessCommand(Constants.sl() + Replace(FormatNumber(DepartmentAmountTextBox.Text, 2), Constants.pa(), Constants.pv()) + Constants.pw() + anlikdoviz + Constants.pb())
        PosMain.LogMessageToFile(cevap)
        PosMain.indirim.tutar = 0
    End Sub
End Class

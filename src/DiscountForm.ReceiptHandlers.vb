' Each button handler builds a text command from fixed pieces in Constants and values read from
' the form's controls. It sends the command through PosMain.ProcessCommand and passes the reply to
' PosMain.LogMessageToFile. Many handlers log a fixed failure message instead when the reply
' equals Constants.ErrorResult. The form-level cevap holds the latest reply and is overwritten by
' each handler that stores one. anlikdoviz is added as a field to the entry, sale,
' selected-record, dated and discount commands, and the discount handlers also read
' PosMain.indirim for the type and amount. Option Strict Off allows numbers to be assigned to Text
' properties, an Object SelectedValue to be concatenated and the late-bound CallByName calls to
' work.
Option Strict Off
Option Explicit On
Partial Public Class DiscountForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Under Option Strict Off the integer 0 is converted to the text "0", so the amount box is
    ''' zeroed before the reset command is sent; the command itself carries no form values.
    ''' </summary>
    Private Sub ResetDisplay(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        TxtTutarOdeme.Text = 0
        cevap = PosMain.ProcessCommand(Constants.ResetCommand())
        If cevap <> Constants.ErrorResult() Then
            PosMain.LogMessageToFile(cevap)
        Else
            PosMain.LogMessageToFile(Constants.ResetFailedMessage())
        End If

    End Sub

    Private Sub SubmitEntry(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The amount box text goes out as typed, with no number formatting, followed by anlikdoviz
        ' and the three note boxes, all joined by Constants.Separator.
        cevap = PosMain.ProcessCommand(Constants.EntryCommand() & TxtTutarOdeme.Text & Constants.Separator() & anlikdoviz & Constants.Separator() & NoteBox10.Text & Constants.Separator() & NoteBox11.Text & Constants.Separator() & NoteBox12.Text & Constants.Terminator())
        If cevap <> Constants.ErrorResult() Then
            PosMain.LogMessageToFile(cevap)
        Else
            PosMain.LogMessageToFile(Constants.EntryFailedMessage())
        End If
    End Sub

    Private Sub RequestStatus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        cevap = PosMain.ProcessCommand(Constants.StatusCommand())
        If cevap <> Constants.ErrorResult() Then
            PosMain.LogMessageToFile(cevap)
        Else
            PosMain.LogMessageToFile(Constants.StatusFailedMessage())
        End If
    End Sub

    Private Sub SubmitDatedRecord(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        TxtTutarOdeme.Text = 0
        ' Now.Date is today at midnight, formatted with Constants.DateFormat, so only the date
        ' reaches the command; the amount box is zeroed first but is not part of this command.
        cevap = PosMain.ProcessCommand(Constants.DatedRecordCommand() & Now.Date.ToString(Constants.DateFormat()) & Constants.Separator() & anlikdoviz & Constants.Terminator())
        If cevap <> Constants.ErrorResult() Then
            PosMain.LogMessageToFile(cevap)
        Else
            PosMain.LogMessageToFile(Constants.DatedRecordFailedMessage())
        End If
    End Sub

    Private Sub SubmitDatedReport(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        TxtTutarOdeme.Text = 0
        ' This matches the dated-record handler except for the command prefix and the failure
        ' message.
        cevap = PosMain.ProcessCommand(Constants.DatedReportCommand() & Now.Date.ToString(Constants.DateFormat()) & Constants.Separator() & anlikdoviz & Constants.Terminator())
        If cevap <> Constants.ErrorResult() Then
            PosMain.LogMessageToFile(cevap)
        Else
            PosMain.LogMessageToFile(Constants.DatedReportFailedMessage())
        End If
    End Sub

    Private Sub SubmitDatedSummary(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        TxtTutarOdeme.Text = 0
        ' This is the third dated variant; only the command prefix and the failure message differ
        ' from the other two.
        cevap = PosMain.ProcessCommand(Constants.DatedSummaryCommand() & Now.Date.ToString(Constants.DateFormat()) & Constants.Separator() & anlikdoviz & Constants.Terminator())
        If cevap <> Constants.ErrorResult() Then
            PosMain.LogMessageToFile(cevap)
        Else
            PosMain.LogMessageToFile(Constants.DatedSummaryFailedMessage())
        End If
    End Sub

    Private Sub RecalculateTotal(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' The total command sends no fields; the reply is logged with Constants.TotalPrefix in
        ' front when it is not the error result.
        cevap = PosMain.ProcessCommand(Constants.TotalCommand())
        If cevap <> Constants.ErrorResult() Then
            PosMain.LogMessageToFile(Constants.TotalPrefix() & cevap)
        End If
        ' This assignment sits outside the If, so the amount box receives the reply whether or not
        ' it matched the error result.
        TxtTutarOdeme.Text = cevap
    End Sub

    Private Sub SubmitSaleWithErrorHandling(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' Constants.SaleSeparator follows the amount here in place of Constants.Separator, and the
        ' remaining fields use Separator. The Try below covers the comparison and logging, while
        ' ProcessCommand runs before it.
        cevap = PosMain.ProcessCommand(Constants.SaleCommand() & TxtTutarOdeme.Text & Constants.SaleSeparator() & anlikdoviz & Constants.Separator() & NoteBox10.Text & Constants.Separator() & NoteBox11.Text & Constants.Separator() & NoteBox12.Text & Constants.Terminator())
        Try
            If cevap <> Constants.ErrorResult() Then
                PosMain.LogMessageToFile(cevap)
            Else
                PosMain.LogMessageToFile(Constants.SaleFailedMessage())
            End If
        Catch ex As Exception
            ' The logged text joins the error prefix, the reply held at that point, a separator
            ' and the exception message.
            PosMain.LogMessageToFile(Constants.ErrorPrefix() & cevap & Constants.ErrorSeparator() & ex.Message)
        End Try
    End Sub

    Private Sub SubmitSelectedRecord(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        ' The payment method is taken from PaymentMethodComboBox.SelectedValue, an Object that is
        ' concatenated through late binding. It goes between the amount and anlikdoviz.
        cevap = PosMain.ProcessCommand(Constants.SelectedRecordCommand() & TxtTutarOdeme.Text & Constants.Separator() & PaymentMethodComboBox.SelectedValue & Constants.Separator() & anlikdoviz & Constants.Separator() & NoteBox10.Text & Constants.Separator() & NoteBox11.Text & Constants.Separator() & NoteBox12.Text & Constants.Terminator())
        Try
            ' The branches are the reverse of the other handlers, with the error test written
            ' first, but the effect is the same.
            If cevap = Constants.ErrorResult() Then
                PosMain.LogMessageToFile(Constants.SelectedRecordFailedMessage())
            Else
                PosMain.LogMessageToFile(cevap)
            End If

        Catch ex As Exception
            PosMain.LogMessageToFile(Constants.ErrorPrefix() & cevap & Constants.ErrorSeparator() & ex.Message)
        End Try
    End Sub

    Private Sub SubmitDiscountRate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' FormatNumber rounds the department amount to two decimals using the current culture. For
        ' example, "12.5" becomes "12.50". Replace starts at position 1 and, with the count left
        ' out, swaps every occurrence of Constants.Separator for Constants.DecimalReplacement.
        ' This keeps the amount from adding a field boundary. The type and amount from
        ' PosMain.indirim follow after Constants.DiscountSeparator.
        cevap = PosMain.ProcessCommand(Constants.DiscountRateCommand() & Replace(FormatNumber(TxtTutarDepartman.Text, 2), Constants.Separator(), Constants.DecimalReplacement(), 1, , CompareMethod.Binary) & Constants.DiscountSeparator() & PosMain.indirim.tip & Constants.Separator() & PosMain.indirim.tutar & Constants.Separator() & anlikdoviz & Constants.Terminator())
        If cevap <> Constants.ErrorResult() Then
            PosMain.LogMessageToFile(cevap)
        Else
            ' The failure message shows the formatted amount before the separator replacement.
            PosMain.LogMessageToFile(Constants.DiscountRateFailedMessage() & FormatNumber(TxtTutarDepartman.Text, 2))
        End If
        ' The discount amount is cleared whatever the reply, so the same discount is not sent again
        ' with the next command.
        PosMain.indirim.tutar = 0
    End Sub

    ''' <summary>
    ''' This handler has the same command layout and clearing step as the discount-rate handler;
    ''' only the command prefix and the failure message differ.
    ''' </summary>
    Private Sub SubmitDiscountAmount(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        cevap = PosMain.ProcessCommand(Constants.DiscountAmountCommand() & Replace(FormatNumber(TxtTutarDepartman.Text, 2), Constants.Separator(), Constants.DecimalReplacement(), 1, , CompareMethod.Binary) & Constants.DiscountSeparator() & PosMain.indirim.tip & Constants.Separator() & PosMain.indirim.tutar & Constants.Separator() & anlikdoviz & Constants.Terminator())
        If cevap <> Constants.ErrorResult() Then
            PosMain.LogMessageToFile(cevap)
        Else
            PosMain.LogMessageToFile(Constants.DiscountAmountFailedMessage() & FormatNumber(TxtTutarDepartman.Text, 2))
        End If
        PosMain.indirim.tutar = 0
    End Sub

    Private Sub ConnectRegister(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click
        PosMain.LogMessageToFile(Constants.OrderDetailsStartMessage())
        ' The manager password is stored on PosMain before the command is built, so it stays there
        ' after this handler returns.
        PosMain.yoneticisifre = ManagerPasswordBox.Text
        ' Mid(…, 1, 3) takes at most the first three characters of the port text. If they match
        ' either order prefix, OrderDetailsCommand1 is used, and any other text selects
        ' OrderDetailsCommand2. Or evaluates both comparisons.
        If Mid(CmbPort.Text, 1, 3) = Constants.OrderPrefix1() Or Mid(CmbPort.Text, 1, 3) = Constants.OrderPrefix2() Then
            cevap = PosMain.ProcessCommand(Constants.OrderDetailsCommand1() & CmbPort.Text & Constants.Separator() & TxtOkcSerino.Text & Constants.Separator() & PosMain.sepetsatis.ToString & Constants.Separator() & PosMain.yoneticisifre & Constants.Terminator())
        Else
            cevap = PosMain.ProcessCommand(Constants.OrderDetailsCommand2() & CmbPort.Text & Constants.Separator() & TxtOkcSerino.Text & Constants.Separator() & PosMain.sepetsatis.ToString & Constants.Separator() & PosMain.yoneticisifre & Constants.Terminator())
        End If
        If cevap <> Constants.ErrorResult() Then
            PosMain.LogMessageToFile(cevap)
        Else
            PosMain.LogMessageToFile(Constants.OrderDetailsFailedMessage())
            ' With brand index 2 the handler stops after logging and leaves the header boxes
            ' unchanged.
            If BrandComboBox.SelectedIndex = 2 Then Exit Sub
            ' CallByName calls the member named by Constants.ResponseMethodName on the reply
            ' string, passing a one-element separator array and StringSplitOptions.None. Each of
            ' these lines repeats that call and takes one element, by index 0 to 9. The result
            ' needs at least ten elements, or indexing raises an exception that this handler does
            ' not catch.
            Baslik1TextBox.Text = CallByName(cevap, Constants.ResponseMethodName(), CallType.Get, New String() {Constants.LineBreak()}, StringSplitOptions.None)(0)
            Baslik2TextBox.Text = CallByName(cevap, Constants.ResponseMethodName(), CallType.Get, New String() {Constants.LineBreak()}, StringSplitOptions.None)(1)
            Baslik3TextBox.Text = CallByName(cevap, Constants.ResponseMethodName(), CallType.Get, New String() {Constants.LineBreak()}, StringSplitOptions.None)(2)
            Baslik4TextBox.Text = CallByName(cevap, Constants.ResponseMethodName(), CallType.Get, New String() {Constants.LineBreak()}, StringSplitOptions.None)(3)
            Baslik5TextBox.Text = CallByName(cevap, Constants.ResponseMethodName(), CallType.Get, New String() {Constants.LineBreak()}, StringSplitOptions.None)(4)
            ExtraInfoTextBox.Text = CallByName(cevap, Constants.ResponseMethodName(), CallType.Get, New String() {Constants.LineBreak()}, StringSplitOptions.None)(5)
            VnoTextBox.Text = CallByName(cevap, Constants.ResponseMethodName(), CallType.Get, New String() {Constants.LineBreak()}, StringSplitOptions.None)(6)
            MersisTextBox.Text = CallByName(cevap, Constants.ResponseMethodName(), CallType.Get, New String() {Constants.LineBreak()}, StringSplitOptions.None)(7)
            SicilnoTextBox.Text = CallByName(cevap, Constants.ResponseMethodName(), CallType.Get, New String() {Constants.LineBreak()}, StringSplitOptions.None)(8)
            WebTextBox.Text = CallByName(cevap, Constants.ResponseMethodName(), CallType.Get, New String() {Constants.LineBreak()}, StringSplitOptions.None)(9)
        End If
    End Sub

    Private Sub SendDiscountRecord(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        ' Constants.DiscountRecordSeparator replaces the usual DiscountSeparator here. The reply
        ' is logged without an error check, and the discount amount is cleared afterward.
        cevap = PosMain.ProcessCommand(Constants.DiscountRecordCommand() & Replace(FormatNumber(TxtTutarDepartman.Text, 2), Constants.Separator(), Constants.DecimalReplacement(), 1, , CompareMethod.Binary) & Constants.DiscountRecordSeparator() & PosMain.indirim.tip & Constants.Separator() & PosMain.indirim.tutar & Constants.Separator() & anlikdoviz & Constants.Terminator())
        PosMain.LogMessageToFile(cevap)
        PosMain.indirim.tutar = 0
    End Sub

    Private Sub SendDiscountNote(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        ' The layout matches the discount-rate command; only the prefix differs, and the reply is
        ' logged without an error check.
        cevap = PosMain.ProcessCommand(Constants.DiscountNoteCommand() & Replace(FormatNumber(TxtTutarDepartman.Text, 2), Constants.Separator(), Constants.DecimalReplacement(), 1, , CompareMethod.Binary) & Constants.DiscountSeparator() & PosMain.indirim.tip & Constants.Separator() & PosMain.indirim.tutar & Constants.Separator() & anlikdoviz & Constants.Terminator())
        PosMain.LogMessageToFile(cevap)
        PosMain.indirim.tutar = 0
    End Sub

    Private Sub SendDiscountInvoice(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        ' This is the same as the discount-note handler apart from the command prefix.
        cevap = PosMain.ProcessCommand(Constants.DiscountInvoiceCommand() & Replace(FormatNumber(TxtTutarDepartman.Text, 2), Constants.Separator(), Constants.DecimalReplacement(), 1, , CompareMethod.Binary) & Constants.DiscountSeparator() & PosMain.indirim.tip & Constants.Separator() & PosMain.indirim.tutar & Constants.Separator() & anlikdoviz & Constants.Terminator())
        PosMain.LogMessageToFile(cevap)
        PosMain.indirim.tutar = 0
    End Sub

    Private Sub SignInCashier(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The cashier code and password are sent as typed, joined by Constants.Separator.
        cevap = PosMain.ProcessCommand(Constants.PairRecordCommand() & CmbKasiyerKod.Text & Constants.Separator() & TxtKasiyerSifre.Text & Constants.Terminator())
        PosMain.LogMessageToFile(cevap)
    End Sub

    Private Sub RequestSummary(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click
        cevap = PosMain.ProcessCommand(Constants.SummaryCommand())
        PosMain.LogMessageToFile(cevap)
    End Sub

    Private Sub ValidateAndPay(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfirmButton.Click
        ' Val reads only the leading number, so an empty box or "abc" gives 0 and blocks the
        ' payment, while "12abc" gives 12 and lets it proceed.
        If Val(TxtTutarOdeme.Text) = 0 Then
            PosMain.LogMessageToFile(Constants.ZeroAmountMessage())
        Else
            ' The processing text is set before the command is sent and is not reset by this
            ' handler.
            Label13.Text = Constants.ProcessingText()
            ' The payment fields are the customer plate, the TCVD number and the amount, in that
            ' order.
            cevap = PosMain.ProcessCommand(Constants.PaymentCommand() & TxtMusteriPlaka.Text & Constants.Separator() & TxtTcvdNo.Text & Constants.Separator() & TxtTutarOdeme.Text & Constants.Terminator())
            PosMain.LogMessageToFile(cevap)
        End If
    End Sub

    Private Sub SendItemQuery(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        ' Item commands end with Constants.ItemQueryTerminator, not Constants.Terminator.
        cevap = PosMain.ProcessCommand(Constants.ItemQueryCommand() & TxtTutarIndirim.Text & Constants.ItemQueryTerminator())
        PosMain.LogMessageToFile(cevap)
    End Sub

    Private Sub SendItemCorrection(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        ' This is the same as the item query except for the command prefix.
        cevap = PosMain.ProcessCommand(Constants.ItemCorrectionCommand() & TxtTutarIndirim.Text & Constants.ItemQueryTerminator())
        PosMain.LogMessageToFile(cevap)
    End Sub

    Private Sub SendCustomerQuery(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        ' The customer commands take their single field from DiscountAmountBox.
        cevap = PosMain.ProcessCommand(Constants.CustomerQueryCommand() & DiscountAmountBox.Text & Constants.Terminator())
        PosMain.LogMessageToFile(cevap)
    End Sub

    Private Sub SendCustomerDetail(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        ' This is the same as the customer query except for the command prefix.
        cevap = PosMain.ProcessCommand(Constants.CustomerDetailCommand() & DiscountAmountBox.Text & Constants.Terminator())
        PosMain.LogMessageToFile(cevap)
    End Sub

    Private Sub ShowInfo(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActionButton51.Click
        ' The reply goes to the log directly, without being stored in cevap or checked against the
        ' error result.
        PosMain.LogMessageToFile(PosMain.ProcessCommand(Constants.InfoCommand()))
    End Sub
End Class

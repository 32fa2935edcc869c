''' <summary>The buttons of both panels answer a click.</summary>
Public Class Panel
    <Fact>
    Public Sub EveryWiredControlLogsALine()
        ' An empty argument list must open a DiscountForm. DirectCast throws if another form
        ' arrives, which fails the test before any button is clicked.
        Start({}, Sub(window)
                      Dim panel = DirectCast(window, DiscountForm)
                      ' Both amount boxes are filled before the clicks, so any handler that reads
                      ' them finds a number rather than empty text.
                      panel.TxtTutarDepartman.Text = "5"
                      panel.TxtTutarOdeme.Text = "5"
                      ' The assertion passes only when SilentButtons returns an empty collection
                      ' for this set of buttons, checked against ItemList. A button added to the
                      ' form but left out of this array is never exercised here.
                      Assert.Empty(SilentButtons(panel.ItemList, {panel.Button2, panel.Button4, panel.Button6, panel.Button12, panel.Button5, panel.Button15,
                                                    panel.Button9, panel.Button10, panel.Button37, panel.Button3, panel.Button20, panel.Button54,
                                                    panel.Button30, panel.Button28, panel.Button29, panel.Button1, panel.AddButton, panel.ConfirmButton,
                                                    panel.Button32, panel.Button33, panel.Button35, panel.Button34, panel.ActionButton51,
                                                    panel.RefreshButton, panel.CloseButton, panel.DeleteButton, panel.CancelButton, panel.ActionButton46,
                                                    panel.ActionButton47, panel.ActionButton48, panel.ActionButton50, panel.ApplyButton, panel.ExitButton,
                                                    panel.BackButton, panel.HelpButton, panel.Button36, panel.NextButton, panel.Button51,
                                                    panel.ActionButton52, panel.Button38, panel.DepkaydetButton}))

                      ' Toggling twice checks that PosMain.sepetsatis follows CheckBox1.Checked as
                      ' its string form in both directions. A handler that only ever writes one
                      ' value would fail one of the two assertions.
                      panel.CheckBox1.Checked = Not panel.CheckBox1.Checked
                      Assert.Equal(CStr(panel.CheckBox1.Checked), PosMain.sepetsatis)
                      panel.CheckBox1.Checked = Not panel.CheckBox1.Checked
                      Assert.Equal(CStr(panel.CheckBox1.Checked), PosMain.sepetsatis)
                  End Sub)
    End Sub

    <Fact>
    Public Sub EverySmallPanelButtonLogsALine()
        ' Passing Constants.fq() as the only argument must open a PaymentForm instead. The cast
        ' fails the test if a different window is returned.
        Start({Constants.fq()}, Sub(window)
                                    Dim panel = DirectCast(window, PaymentForm)
                                    ' Only the department amount box is filled on this form before
                                    ' its buttons are clicked.
                                    panel.DepartmentAmountTextBox.Text = "5"
                                    ' The assertion passes only when SilentButtons returns an
                                    ' empty collection for this set of buttons, checked against
                                    ' ItemsListBox.
                                    Assert.Empty(SilentButtons(panel.ItemsListBox, {panel.ResetAmountButton, panel.SubmitAmountButton, panel.RequestTotalButton,
                                                    panel.DailyReportButton, panel.WeeklyReportButton, panel.YearlyReportButton, panel.TotalButton,
                                                    panel.PaymentButton, panel.DiscountPercentButton, panel.DiscountAmountButton, panel.SessionButton,
                                                    panel.DiscountCashButton, panel.DiscountCardButton, panel.DiscountTransferButton, panel.PrintButton,
                                                    panel.StockLookupButton, panel.DepositButton, panel.FeeButton, panel.CommissionButton,
                                                    panel.ReportOpenButton, panel.CreditCalcButton, panel.ExportButton, panel.SelectionButton,
                                                    panel.RefreshRatesButton, panel.PrintReceiptButton, panel.BalanceButton, panel.ResetTotalButton,
                                                    panel.ManualEntryButton, panel.CancelButton, panel.SaleDiscountButton, panel.CouponButton,
                                                    panel.ServiceChargeButton, panel.TaxButton}))
                                End Sub)
    End Sub
End Class

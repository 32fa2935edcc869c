''' <summary>
''' Runs PosMain.Main with no arguments and with Constants.tq(), each time expecting a DiscountForm
''' with 6 tabs, and with Constants.fq(), expecting a PaymentForm with 48 controls.
''' </summary>
Public Class Starts
    <Fact>
    Public Sub EachStartOpensItsScreen()
        For Each args In {New String() {}, New String() {Constants.tq()}}
            Dim tabs As Integer = 0
            Start(args, Sub(window) tabs = DirectCast(window, DiscountForm).TabControl1.TabCount)
            Assert.Equal(6, tabs)
        Next
        Dim controls As Integer = 0
        Start({Constants.fq()}, Sub(window) controls = DirectCast(window, PaymentForm).Controls.Count)
        Assert.Equal(48, controls)
    End Sub
End Class

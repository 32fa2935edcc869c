Public Class Starts
    <Fact>
    Public Sub EachStartOpensItsScreen()
        Dim tabs As Integer = 0
        Start({}, Sub(window) tabs = DirectCast(window, DiscountForm).TabControl1.TabCount)
        Assert.Equal(6, tabs)
        tabs = 0
        Start({Constants.tq()}, Sub(window) tabs = DirectCast(window, DiscountForm).TabControl1.TabCount)
        Assert.Equal(6, tabs)
        Dim list As ListBox = Nothing
        Start({Constants.fq()}, Sub(window) list = DirectCast(window, PaymentForm).ItemsListBox)
        Assert.NotNull(list)
    End Sub
End Class

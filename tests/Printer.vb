Imports System.IO.Ports

''' <summary>Each printer job through PosMain.ProcessCommand, on the stand-in printer.</summary>
Public Class Printer
    ''' <summary>
    ''' Formatted once, when the class is first used, with the pattern from Constants.pf(); each
    ''' document-header command below takes it as its date parameter.
    ''' </summary>
    Private Shared ReadOnly Today As String = Now.Date.ToString(Constants.pf())
    ''' <summary>
    ''' The reply a command gives when it succeeds; several expected strings in
    ''' TablesAreSetAndReadBack are built by prefixing it.
    ''' </summary>
    Private Shared ReadOnly Ok As String = Constants.cm()

    <Fact>
    Public Sub AnswersWithoutThePrinter()
        ' This bridge is never connected, so every command here must answer without a port or a
        ' listener.
        PosMain.Device = New FiscalPrinterBridge
        Assert.Equal(Ok, Send(Constants.ue()))
        Assert.Equal(Ok, Send(Constants.wl()))
        ' An unknown name comes back as Constants.wm() followed by the name itself, so "zz" yields
        ' that prefix and then zz.
        Assert.Equal(Constants.wm() & "zz", Send("zz"))
        ' ul and va read the printer's last log: here the refusal of the command before them.
        Assert.Equal("not connected", Send(Constants.ug()))
        Assert.Equal("not connected", Send(Constants.ul(), "1", "2", "3", "4"))
        Assert.Equal("not connected", Send(Constants.va(), "1"))
        ' The rest hand the number 4 to ReadLastLogMessage, which answers the late-bound Split's error.
        Dim four As Object = 4
        ' Boxing 4 as Object makes this Split late-bound, like the program's own call. The
        ' expected text is therefore whatever message the runtime gives, not a fixed string.
        Dim splitError As String = Assert.ThrowsAny(Of Exception)(Sub() four.Split(New String() {Constants.qh()}, StringSplitOptions.None)).Message
        ' All seven parameters are placeholders, because the reply depends only on the failed
        ' Split.
        Assert.Equal(splitError, Send(Constants.uu(), "1", "2", "3", "4", "5", "6", "7"))
        ' Each of these eight names takes five parameters and must answer with the same message.
        For Each name In {Constants.vj(), Constants.vk(), Constants.vl(), Constants.vm(), Constants.vn(), Constants.vo(), Constants.vp(), Constants.vr()}
            Assert.Equal(splitError, Send(name, "1", "2", "3", "4", "5"))
        Next
    End Sub

    <Fact>
    Public Sub SaleLineReachesThePrinterOverTcp()
        ' Register starts a listener and connects a fresh bridge over TCP. Reply holds the connect
        ' command's answer, and Dispose disconnects and stops the listener.
        Using register As New Register
            Assert.Equal(Ok, register.Reply)
            ' The third and fifth parameters are 2 and 15, so the total read back next is 2 × 15 =
            ' 30.
            Assert.Equal(Ok, Send(Constants.ut(), "Tea", "", "2", "1", "15", "0", "", "", ""))
            Assert.Equal("30", Send(Constants.uh()))
            ' Printed reads the file named after this register's terminal, so only this test's
            ' output is searched.
            Assert.Contains("Tea D1 2 x 15", register.Printed())
        End Using
    End Sub

    <Fact>
    Public Sub ConnectFailuresAndDisconnect()
        PosMain.Device = New FiscalPrinterBridge
        Assert.Equal("not connected", Send(Constants.ug()))

        Dim port As String = "/dev/no-such-port"
        ' The expected text comes from opening the same missing path directly with SerialPort, so
        ' the assertion does not depend on the platform's wording.
        Dim portError As String = Assert.ThrowsAny(Of Exception)(Sub() Call New SerialPort(port, 115200).Open()).Message
        ' Connecting with Constants.ww() and that path must hand back the same message.
        Assert.Equal(portError, Send(Constants.uc(), Constants.ww(), port, "1", "False", "1"))

        Using register As New Register
            ' Disconnecting by the register's terminal succeeds. After it, ug answers as an
            ' unconnected bridge again.
            Assert.Equal(Ok, Send(Constants.ud(), register.Terminal))
            Assert.Equal("not connected", Send(Constants.ug()))
        End Using
    End Sub

    <Fact>
    Public Sub CashierRemarkAndDocumentHeaders()
        Using register As New Register
            ' The "CASHIER 3" checked at the end of this test comes from the 3 given here.
            Assert.Equal(Ok, Send(Constants.wk(), "3", "secret"))
            Assert.Equal(Ok, Send(Constants.uf(), "Welcome", ""))
            Assert.Contains("Welcome", register.Printed())
            ' Each header opens a document, which is voided before the next one.
            For Each header As Func(Of String) In {Function() Send(Constants.uk()),
                                                   Function() Send(Constants.um(), "11111111111", "A", "1", Today, ""),
                                                   Function() Send(Constants.un(), "11111111111", "A", "2", Today, ""),
                                                   Function() Send(Constants.uo(), "11111111111", "A", "3", Today, ""),
                                                   Function() Send(Constants.up(), "", "11111111111", "100"),
                                                   Function() Send(Constants.uq()),
                                                   Function() Send(Constants.ur()),
                                                   Function() Send(Constants.us(), "S1", "11111111111", Today, "40", "D7", "2")}
                ' Each header must open its document on a register with no document open.
                Assert.Equal(Ok, header())
                ' While that document is open, another uk is refused.
                Assert.Equal("a document is already open", Send(Constants.uk()))
                ' ux voids the document, so the next header again starts with nothing open.
                Assert.Equal(Ok, Send(Constants.ux()))
            Next
            ' Once every document is voided, another ux has nothing left to void.
            Assert.Equal("no document is open", Send(Constants.ux()))
            Assert.Contains("CASHIER 3", register.Printed())
        End Using
    End Sub

    <Fact>
    Public Sub BasketPrintsAsOneDocument()
        ' basket:=True is passed to the connect command, so sale lines are held back until uv
        ' sends them.
        Using register As New Register(basket:=True)
            Assert.Equal(Ok, Send(Constants.ut(), "Tea", "", "2", "1", "15", "0", "", "", ""))
            Assert.Equal(Ok, Send(Constants.ut(), "Cake", "", "1", "2", "40", "0", "", "", ""))
            ' Two lines have been added, yet the total is still 0 before uv.
            Assert.Equal("0", Send(Constants.uh()))
            Assert.Equal(Ok, Send(Constants.uv()))
            ' 2 × 15 + 1 × 40 = 70, compared as a Decimal rather than as text.
            Assert.Equal(70D, CDec(Send(Constants.uh())))
            ' A second uv, sent when the basket has already gone, answers Constants.wz().
            Assert.Equal(Constants.wz(), Send(Constants.uv()))
        End Using
    End Sub

    <Fact>
    Public Sub AdjustmentsAndSubtotal()
        Using register As New Register
            ' One line of 4 × 50 gives a subtotal of 200.
            Send(Constants.ut(), "Tea", "", "4", "1", "50", "0", "", "", "")
            ' 200 becomes 180, so the 10 acts as a percentage.
            Send(Constants.vb(), "10", "")
            Assert.Equal(180D, CDec(Send(Constants.uz())))
            ' 180 becomes 90. The 50 percent is taken from the already-reduced subtotal, not from
            ' 200.
            Send(Constants.vc(), "50")
            Assert.Equal(90D, CDec(Send(Constants.uz())))
            ' 90 becomes 85, so vd subtracts an amount.
            Send(Constants.vd(), "5", "")
            Assert.Equal(85D, CDec(Send(Constants.uz())))
            ' 85 becomes 70, again an amount.
            Send(Constants.ve(), "15")
            Assert.Equal(70D, CDec(Send(Constants.uz())))
        End Using
    End Sub

    <Fact>
    Public Sub PaymentsCloseTheReceiptOncePaid()
        Using register As New Register
            Send(Constants.ut(), "Tea", "", "1", "1", "100", "0", "", "", "")
            ' With nothing paid yet against the 100 total, uw is refused.
            Assert.Equal("the document is not paid in full", Send(Constants.uw()))
            ' A payment of 60 by Constants.bo() answers with an empty reply.
            Assert.Equal("", Send(Constants.vg(), "60", Constants.bo(), "", "", ""))
            Assert.Equal("60", Send(Constants.ug()))
            ' vf with 1 succeeds, after which ug reports 0 instead of 60.
            Assert.Equal(Ok, Send(Constants.vf(), "1"))
            Assert.Equal("0", Send(Constants.ug()))
            Send(Constants.vi(), "30", "0", "", "", "", "")
            Assert.Equal("30", Send(Constants.ug()))
            ' vq with 70 and a customer name closes the receipt, which prints both "CLOSED
            ' RECEIPT" and that name.
            Assert.Equal(Ok, Send(Constants.vq(), "70", "", "Ayse", "", ""))
            Assert.Contains("CLOSED RECEIPT", register.Printed())
            Assert.Contains("Ayse", register.Printed())
            ' Closing leaves no document open for uw.
            Assert.Equal("no document is open", Send(Constants.uw()))

            ' Constants.cm() as the amount pays what is left of the document's total.
            Send(Constants.ut(), "Tea", "", "1", "1", "25", "0", "", "", "")
            ' 10 of the 25 total is paid first, leaving 15 for the next payment.
            Send(Constants.vg(), "10", Constants.bo(), "", "", "")
            Assert.Equal(Ok, Send(Constants.vh(), Constants.cm(), "0", "0", "", "", "", ""))
            Assert.Equal("0", Send(Constants.ug()))
            ' Matching the line end keeps "PAID 25" from also matching a longer amount such as
            ' 250.
            Assert.Contains("PAID 25" & Environment.NewLine, register.Printed())

            ' uy closes a document that is paid in full.
            Send(Constants.uk())
            Assert.Equal(Ok, Send(Constants.uy()))
            ' The closed document leaves nothing for ux to void.
            Assert.Equal("no document is open", Send(Constants.ux()))
        End Using
    End Sub

    <Fact>
    Public Sub ReportsArePrinted()
        Using register As New Register
            ' Each array holds a command name and then its parameters.
            For Each report In {({Constants.vs()}), ({Constants.vt()}), ({Constants.vu()}), ({Constants.vv(), ""}),
                                ({Constants.vw(), "1", "1", "2", "5", ""}), ({Constants.vx(), "1", "2", ""}),
                                ({Constants.wa(), "2026-12-01", "2026-12-15", ""}), ({Constants.vy(), "1", "2"}),
                                ({Constants.vz(), "2026-12-01", "2026-12-15"})}
                ' Each report must lengthen the register's file, and the command name serves as
                ' the failure message.
                Dim lines As Integer = register.Printed().Length
                Assert.Equal(Ok, Send(report(0), report.Skip(1).ToArray()))
                Assert.True(register.Printed().Length > lines, report(0))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub TablesAreSetAndReadBack()
        Using register As New Register
            ' Eight entries, Dept1 to Dept8, each with five "|"-separated fields, are joined by
            ' "~" and end with "~~".
            Dim entries = Enumerable.Range(1, 8).Select(Function(n) "0|x|Dept" & n & "|100|1")
            Assert.Equal(Ok, Send(Constants.wj(), String.Join("~", entries) & "~~"))
            Dim qh As String = Constants.qh()
            Dim departments As String = Send(Constants.wi())
            For Each n In {1, 8}
                ' Only the first and last entries are checked. The x given as the second field
                ' reads back as 0, and the fields are joined by Constants.qh() and ended by
                ' Constants.qz().
                Assert.Contains(String.Join(qh, "0", "0", "Dept" & n, "100", "1") & Constants.qz(), departments)
            Next

            ' Three values are set. After wb reads them back, the second one, 35, sits in kurs(2)
            ' under the name Constants.xj().
            Send(Constants.wc(), "30", "35", "40")
            ' StartsWith is used because the reply carries more text after Ok.
            Assert.StartsWith(Ok, Send(Constants.wb()))
            Assert.Equal(Constants.xj(), PosMain.kurs(2).isim)
            Assert.Equal("35", PosMain.kurs(2).kur)

            Assert.Equal(Ok, Send(Constants.we(), "L1", "L2", "L3", "L4", "L5", "", "", "", "", ""))
            ' Only the five non-empty lines come back, each preceded by Constants.qh().
            Assert.Equal(qh & "L1" & qh & "L2" & qh & "L3" & qh & "L4" & qh & "L5", Send(Constants.uj()))

            ' The value 1 is echoed here and read back by ui.
            Assert.Equal("1", Send(Constants.wd(), "1"))
            Assert.Equal("1", Send(Constants.ui()))

            ' Nothing sets the credit names or the VAT rates: they read back empty.
            Dim credit = Function(n As Integer) Constants.qz() & n & qh
            ' Eight credit slots, numbered 0 to 7, each formed as Constants.qz(), its number and
            ' Constants.qh(), follow the prefix Constants.sa().
            Assert.Equal(Constants.sa() & String.Concat(Enumerable.Range(0, 8).Select(credit)), Send(Constants.wf()))
            ' This table has three slots after Ok instead of eight.
            Assert.Equal(Ok & String.Concat(Enumerable.Range(0, 3).Select(credit)), Send(Constants.wg()))
            ' Eight VAT rates of 0 come back joined by Constants.qh().
            Assert.Equal(String.Join(qh, Enumerable.Repeat("0", 8)), Send(Constants.wh()))
        End Using
    End Sub
End Class

Imports System.IO.Ports

''' <summary>Each printer job through PosMain.ProcessCommand, on the stand-in printer.</summary>
Public Class Printer
    Private Shared ReadOnly Today As String = Now.Date.ToString(Constants.pf())

    <Fact>
    Public Sub AnswersWithoutThePrinter()
        Assert.Equal(Constants.cm(), Send(Constants.ue()))
        Assert.Equal(Constants.wm() & "zz", Send("zz"))
    End Sub

    <Fact>
    Public Sub SaleLineReachesThePrinterOverTcp()
        Using register As New Register
            Assert.Equal(Constants.cm(), register.Reply)
            Assert.Equal(Constants.cm(), Send(Constants.ut(), "Tea", "", "2", "1", "15", "0", "", "", ""))
            Assert.Equal("30", Send(Constants.uh()))
            Assert.Contains("Tea D1 2 x 15", register.Printed())
        End Using
    End Sub

    <Fact>
    Public Sub ConnectFailuresAndDisconnect()
        PosMain.Device = New FiscalPrinterBridge
        Assert.Equal("not connected", Send(Constants.ug()))

        Dim port As String = "/dev/no-such-port"
        Dim portError As String = Assert.ThrowsAny(Of Exception)(Sub() Call New SerialPort(port, 115200).Open()).Message
        Assert.Equal(portError, Send(Constants.uc(), Constants.ww(), port, "1", "False", "1"))

        Using register As New Register
            Assert.Equal(Constants.cm(), Send(Constants.ud(), register.Terminal))
            Assert.Equal("not connected", Send(Constants.ug()))
        End Using
    End Sub
End Class

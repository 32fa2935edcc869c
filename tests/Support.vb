Imports System.IO
Imports System.Net
Imports System.Net.Sockets

' The program keeps one printer bridge and one instance of each form, so tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module Support
    ''' <summary>Sends a command written as the program reads it: name, ub, parameters joined by pa, pb.</summary>
    Function Send(name As String, ParamArray parameters() As String) As String
        Return PosMain.ProcessCommand(name & Constants.ub() & String.Join(Constants.pa(), parameters) & Constants.pb())
    End Function

    ''' <summary>Runs PosMain.Main; once its window is up, hands it to check, then closes it.</summary>
    Sub Start(args() As String, check As Action(Of Form))
        Dim failure As Runtime.ExceptionServices.ExceptionDispatchInfo = Nothing
        Dim onIdle As EventHandler = Nothing
        onIdle = Sub()
                     RemoveHandler Application.Idle, onIdle
                     Dim window As Form = Application.OpenForms(Application.OpenForms.Count - 1)
                     Try
                         check(window)
                     Catch ex As Exception
                         failure = Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex)
                     End Try
                     window.Close()
                 End Sub
        AddHandler Application.Idle, onIdle
        PosMain.Main(args)
        failure?.Throw()
    End Sub

    ''' <summary>
    ''' Clicks each button, on its tab when it has one, closing any modal prompt it opens; returns the
    ''' texts of the buttons that added no line to list.
    ''' </summary>
    Function SilentButtons(list As ListBox, buttons() As Button) As List(Of String)
        Dim silent As New List(Of String)
        AddHandler Application.Idle, AddressOf CloseDialogs
        For Each button In buttons
            Dim tab = TryCast(button.Parent, TabPage)
            If tab IsNot Nothing Then DirectCast(tab.Parent, TabControl).SelectedTab = tab
            Dim lines As Integer = list.Items.Count
            button.PerformClick()
            If list.Items.Count = lines Then silent.Add(button.Text)
        Next
        RemoveHandler Application.Idle, AddressOf CloseDialogs
        Return silent
    End Function

    Private Sub CloseDialogs(sender As Object, e As EventArgs)
        For Each dialog As Form In Application.OpenForms.Cast(Of Form).Where(Function(form) form.Modal).ToArray()
            dialog.Close()
        Next
    End Sub
End Module

''' <summary>
''' A fresh bridge connected over TCP to a listener on 127.0.0.1:4444, with its own terminal number
''' so that its printed text has a file of its own.
''' </summary>
Friend Class Register
    Implements IDisposable

    Public ReadOnly Terminal As String = Guid.NewGuid().ToString("N")
    Public ReadOnly Reply As String
    Private ReadOnly listener As New TcpListener(IPAddress.Loopback, 4444)

    Sub New(Optional basket As Boolean = False)
        listener.Start()
        PosMain.Device = New FiscalPrinterBridge
        Reply = Send(Constants.uc(), "tcp", "127.0.0.1", Terminal, CStr(basket), "1")
    End Sub

    ''' <summary>What the stand-in printer has printed for this register.</summary>
    Function Printed() As String
        Dim file As String = Path.Combine(Application.StartupPath & Constants.tw(), Terminal & ".txt")
        Return If(IO.File.Exists(file), IO.File.ReadAllText(file), "")
    End Function

    Sub Dispose() Implements IDisposable.Dispose
        Send(Constants.ud(), Terminal)
        listener.Stop()
    End Sub
End Class

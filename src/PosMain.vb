Imports System.Globalization
Imports System.IO
Imports System.Net

''' <summary>
''' Single entry module for the device bridge: it launches one of two forms, keeps the connection
''' settings used to reconnect, writes logs, and provides byte, text, checksum and validation
''' helpers. ProcessCommand turns command strings into calls on Device.
''' </summary>
Public Module PosMain

    ''' <summary>
    ''' Every command in ProcessCommand goes through this one shared instance, held as
    ''' ReceiptFormatter. The reconnect path in ProcessCommand disconnects and reconnects this same
    ''' object rather than creating a new one.
    ''' </summary>
    Public Device As ReceiptFormatter = New FiscalPrinterBridge


    Public calismamodu As Boolean = False

    ''' <summary>
    ''' The Connect branch of ProcessCommand overwrites this. That branch assigns it the Boolean
    ''' from CBool, so afterwards it holds that Boolean's string form. The retry path passes it back
    ''' to Device.Connect.
    ''' </summary>
    Public sepetsatis As String = Constants.sc()
    Public inposuygualamano As Integer = 1
    Public fisno As Integer = 0
    Public ZReportNo As Integer = 0
    Public indirim As DiscountInfo
    Public timer As Timers.Timer
    ''' <summary>
    ''' Declared with upper bound 11, so it holds twelve TaxItem slots, indexed 0 to 11.
    ''' </summary>
    Public deps(11) As TaxItem
    Public kurs() As CurrencyInfo
    ''' <summary>
    ''' The Connect branch of ProcessCommand overwrites this, and the reconnect path passes it back
    ''' to Device.Connect.
    ''' </summary>
    Public yoneticisifre As String = Constants.et()
    ''' <summary>
    ''' These three fields keep the connection type, address and serial number from the last Connect
    ''' command. The reconnect path needs them, and Disconnect receives only the serial number.
    ''' </summary>
    Public okcbaglanti_tip As String
    Public okcbaglanti_adres As String
    Public okcbaglanti_serino As String

    Public Structure TaxItem
        Public kdvid As Integer
        Public kdvorani As Integer
        Public isim As String
        Public limit As Double
        Public yemek As Boolean
    End Structure

    ''' <summary>
    ''' Every value here, including the digit count and the rate, is stored as a String, so callers
    ''' must parse before doing arithmetic.
    ''' </summary>
    Public Structure CurrencyInfo
        Public kod As String
        Public numberOfCentDigit As String
        Public sembol As String
        Public isim As String
        Public kur As String
    End Structure

    ''' <summary>
    ''' Values are assigned explicitly from 0 to 12. Code that stores or exchanges them as integers
    ''' depends on these exact numbers, so reordering the members would not change them.
    ''' </summary>
    Public Enum PaymentMethod
        Nakit = 0
        KrediKarti = 1
        YemekCeki = 2
        BankaTransferi = 3
        HediyeCeki = 4
        Kapora = 5
        GiderPusulasi = 6
        Odemesiz = 7
        Puan = 8
        Mobil = 9
        Ikram = 10
        CariHesap = 11
        Doviz = 12
    End Enum

    Public Structure DiscountInfo
        ''' <summary>
        ''' Declared As Object, so any value can be stored here and nothing checks its type at
        ''' compile time.
        ''' </summary>
        Public tip As Object
        Public tutar As Double
    End Structure

    <STAThread()>
    Sub Main(ByVal args() As String)
        Application.EnableVisualStyles()
        Try
            If args(0) = Constants.tq() Then
                Application.Run(My.Forms.DiscountForm)
            ElseIf args(0) = Constants.fq() Then
                Application.Run(My.Forms.PaymentForm)
            End If
        Catch ex As Exception
            Application.Run(My.Forms.DiscountForm)
        End Try

    End Sub


    ''' <summary>
    ''' Shows the message in the lists of both forms and echoes it to the console with a prefix. It
    ''' then appends it to a log file whose name includes the current time formatted with
    ''' Constants.ts, so a new file begins whenever that formatted text changes.
    ''' </summary>
    Public Sub LogMessage(ByVal message As String)

        My.Forms.DiscountForm.ItemList.Items.Add(message)
        My.Forms.PaymentForm.ItemsListBox.Items.Add(message)

        ' The True argument opens the file in append mode, so earlier entries in the same file are
        ' kept.
        Dim writer As New StreamWriter(Constants.tr() & Now().ToString(Constants.ts(), CultureInfo.InvariantCulture) & Constants.tt(), True)

        ' Only messages whose first five characters equal Constants.tu end with a newline. Any
        ' other message is written without one, so the next entry continues on the same line of
        ' the file.
        If Mid(message, 1, 5) = Constants.tu() Then
            Console.WriteLine(Constants.tv() & message)
            writer.WriteLine(message)
        Else
            Console.WriteLine(Constants.tv() & message)
            writer.Write(message)
        End If

        writer.Close()

    End Sub

    ''' <summary>
    ''' Writes to both form lists and appends to a dated file like LogMessage, but every entry ends
    ''' with a newline and nothing goes to the console. The directory under the startup path is
    ''' created first if it is missing.
    ''' </summary>
    Public Sub LogMessageToFile(ByVal message As String)
        If Not My.Computer.FileSystem.DirectoryExists(Application.StartupPath & Constants.tw()) Then

            MkDir(Application.StartupPath & Constants.tw)
        End If

        My.Forms.DiscountForm.ItemList.Items.Add(message)
        My.Forms.PaymentForm.ItemsListBox.Items.Add(message)


        Dim writer As New StreamWriter(Constants.tx() & Now().ToString(Constants.ts(), CultureInfo.InvariantCulture) & Constants.tt(), True)
        writer.WriteLine(message)


        writer.Close()

    End Sub

    ''' <summary>
    ''' Formats the first length bytes with the Constants.ty format and joins them with no
    ''' separator. A null array gives Constants.sa. A length larger than the array throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Public Function FormatBytesPrefix(ByVal data() As Byte, ByVal length As Integer) As String

        Dim result As String = Constants.sa()

        If data Is Nothing Then
            Return result
        Else
            For i As Integer = 0 To length - 1
                result &= data(i).ToString(Constants.ty())
            Next

            Return result

        End If
    End Function

    ''' <summary>
    ''' Copies the first length bytes and decodes them with Encoding.Default, which is the ANSI code
    ''' page on .NET Framework and UTF-8 on .NET Core. A length of 0 gives an empty array and so an
    ''' empty string. A length beyond the array makes BlockCopy throw.
    ''' </summary>
    Public Function BytesPrefixToString(ByVal data() As Byte, ByVal length As Integer) As String

        Dim buffer(length - 1) As Byte
        System.Buffer.BlockCopy(data, 0, buffer, 0, length)

        Return System.Text.Encoding.Default.GetString(buffer)
    End Function

    ''' <summary>
    ''' Same as BytesPrefixToString, but decodes count bytes starting at offset. offset + count must
    ''' stay within data.
    ''' </summary>
    Public Function BytesRangeToString(ByVal data() As Byte, ByVal offset As Integer, ByVal count As Integer) As String

        Dim buffer(count - 1) As Byte
        System.Buffer.BlockCopy(data, offset, buffer, 0, count)

        Return System.Text.Encoding.Default.GetString(buffer)
    End Function

    Public Function BytesToDefaultString(ByVal data() As Byte) As String

        Return System.Text.Encoding.Default.GetString(data)
    End Function

    ''' <summary>
    ''' Encodes with Encoding.Default and decodes the bytes as UTF-8, which re-reads text that was
    ''' wrongly decoded from UTF-8. For example, if the Default code page is Windows-1252, "Ã¼"
    ''' (bytes C3 BC) becomes "ü".
    ''' </summary>
    Public Function NormalizeUtf8String(ByVal text As String) As String
        Dim bytes() As Byte = System.Text.Encoding.Default.GetBytes(text)

        Return System.Text.Encoding.UTF8.GetString(bytes)
    End Function

    Public Function Utf8BytesToString(ByVal data() As Byte, ByVal offset As Integer, ByVal count As Integer) As String

        Return System.Text.Encoding.UTF8.GetString(data, offset, count)
    End Function

    ''' <summary>
    ''' Same as FormatBytesPrefix, but covers the whole array.
    ''' </summary>
    Public Function FormatBytes(ByVal data() As Byte) As String

        Dim result As String = Constants.sa()

        If data Is Nothing Then
            Return result
        Else
            For i As Integer = 0 To data.Length - 1
                result &= data(i).ToString(Constants.ty())
            Next

            Return result

        End If
    End Function

    ''' <summary>
    ''' Computes a CRC-16 over data from start. It starts at 0, processes bits least significant
    ''' first, and XORs with &amp;HA001 each time a 1 bit is shifted out. A length of 0 means "to
    ''' the end of the array". Null or empty input, or a range that ends past the array, returns 0.
    ''' </summary>
    Public Function ComputeCrc16(ByVal data() As Byte, ByVal length As UInt16, ByVal start As UInt16) As UInt16


        If data Is Nothing OrElse data.Length = 0 OrElse start < 0 Then
            Return 0
        End If

        ' In this case the range runs from start to the end of the array. For example, data of 10
        ' bytes with start 2 gives length 8, so bytes 2 to 9 are processed.
        If length = 0 Then length = data.Length - start

        Dim endIndex As Integer = start + length

        If endIndex > data.Length Then
            Return 0
        End If

        Dim crc As UInt16 = 0
        For i As Integer = start To endIndex - 1
            crc = crc Xor data(i)
            For j As Integer = 0 To 7
                If (crc And 1) > 0 Then
                    crc = (crc >> 1) Xor &HA001
                Else
                    crc = crc >> 1
                End If
            Next

        Next

        ' Reversing the two bytes and reading them back swaps the byte order of the result. On a
        ' little-endian machine, a CRC of &H1234 is returned as &H3412.
        Dim crcBytes() As Byte = BitConverter.GetBytes(crc)
        Array.Reverse(crcBytes)

        Return BitConverter.ToUInt16(crcBytes, 0)
    End Function

    ''' <summary>
    ''' Computes an 8-bit two's-complement checksum. The bytes from start are summed modulo 256, and
    ''' the sum is then negated, so the data plus the checksum add up to 0 modulo 256. Because start
    ''' is a Byte, the range can begin no later than index 255. A length of 0 again means "to the
    ''' end".
    ''' </summary>
    Public Function ComputeChecksum8(ByVal data() As Byte, ByVal length As Integer, ByVal start As Byte) As Byte

        If data Is Nothing OrElse data.Length = 0 OrElse start < 0 Then
            Return 0
        End If

        If length = 0 Then length = data.Length - start

        Dim endIndex As Integer = start + length

        If endIndex > data.Length Then
            Return 0
        End If

        Dim sum As Byte = 0
        For i As Integer = start To endIndex - 1

            ' The addition is done as Integer and masked back to 0–255, so CByte never receives a
            ' value that overflows.
            sum = CByte((sum + CInt(data(i))) And &HFF)

        Next


        ' Inverting the bits and adding 1 negates the sum. For bytes 10h and 20h, the sum is 30h,
        ' the inverse is CFh, and the result is D0h. A sum of 0 gives 100h, which the mask turns
        ' into 0.
        sum = CByte(((sum Xor &HFF) + 1) And &HFF)

        Return sum

    End Function

    ''' <summary>
    ''' Null text, or text equal to Constants.sa, returns Nothing rather than an empty array, so
    ''' callers have to check for Nothing.
    ''' </summary>
    Public Function StringToDefaultBytes(ByVal text As String) As Byte()
        If text Is Nothing OrElse text.Equals(Constants.sa) Then
            Return Nothing
        Else

            Return System.Text.Encoding.Default.GetBytes(text)
        End If

    End Function

    ''' <summary>
    ''' Returns the text's bytes in the code page named by Constants.tz. Characters that code page
    ''' cannot represent are replaced according to its fallback. Null text, or text equal to
    ''' Constants.sa, returns Nothing.
    ''' </summary>
    Public Function StringToEncodedBytes(ByVal text As String) As Byte()
        If text Is Nothing OrElse text.Equals(Constants.sa) Then
            Return Nothing
        Else

            Dim targetEncoding As System.Text.Encoding = System.Text.Encoding.GetEncoding(Constants.tz())
            Dim sourceEncoding As System.Text.Encoding = System.Text.Encoding.UTF8

            '' Convert the string into a byte[].
            Dim sourceBytes As Byte() = sourceEncoding.GetBytes(text)

            '' Perform the conversion from one encoding to the other.
            Dim convertedBytes As Byte() = System.Text.Encoding.Convert(sourceEncoding, targetEncoding, sourceBytes)


            Return convertedBytes

        End If

    End Function

    Public Function DefaultBytesToString(ByVal data() As Byte) As String

        Return System.Text.Encoding.Default.GetString(data)


    End Function

    ''' <summary>
    ''' Parses pairs of hexadecimal digits into bytes after removing every occurrence of
    ''' Constants.ua. Null text, or text equal to Constants.sa, returns Nothing. A pair that is not
    ''' valid hex makes Convert.ToByte throw FormatException.
    ''' </summary>
    Public Function HexStringToBytes(ByVal hexText As String) As Byte()
        If hexText Is Nothing OrElse hexText.Equals(Constants.sa) Then
            Return Nothing
        Else
            hexText = hexText.Replace(Constants.ua(), Constants.sa)

            ' After stripping, an odd length is made even by appending Constants.ua, so that the
            ' Substring calls below always find two characters.
            If (hexText.Length Mod 2) <> 0 Then
                hexText &= Constants.ua()
            End If

            ' The / operator gives a Double here, which is converted to the Integer upper bound.
            ' For example, 8 characters give 4 bytes, indexed 0 to 3.
            Dim result() As Byte = New Byte((hexText.Length / 2) - 1) {}

            For i As Integer = 0 To result.Length - 1
                result(i) = Convert.ToByte(hexText.Substring(i * 2, 2), 16)
            Next

            Return result
        End If
    End Function

    ''' <summary>
    ''' Returns True only if IPAddress.TryParse accepts the text. That includes IPv6 and shortened
    ''' IPv4 forms, so "1" is accepted as 0.0.0.1.
    ''' </summary>
    Public Function IsValidIpAddress(ByVal text As String) As Boolean
        Dim address As IPAddress
        Dim isValid As Boolean = False

        If text Is Nothing OrElse text.Equals(Constants.sa) Then
            isValid = False
        Else

            If IPAddress.TryParse(text, address) Then
                isValid = True

            Else
                isValid = False
            End If
        End If

        Return isValid
    End Function

    ''' <summary>
    ''' Returns True only for ports from 1024 to 65535, so ports 0 to 1023 and negative values are
    ''' rejected.
    ''' </summary>
    Public Function IsValidPortNumber(ByVal port As Integer) As Boolean
        Dim isValid As Boolean = True
        Dim parsed As Integer

        Dim portText As String = port.ToString
        If portText.Equals(Constants.sa) Then
            isValid = False
        ElseIf Not Integer.TryParse(portText, parsed) Then
            isValid = False
        ElseIf port >= 1024 AndAlso port <= 65535 Then
            isValid = True
        Else
            isValid = False
        End If

        Return isValid
    End Function

#Region "Cihazlar-Yazarkasa"


    ''' <summary>
    ''' Carries out one command string on Device and returns the device's result as text. The
    ''' command name is the text before the first Constants.ub. The parameters come from the text
    ''' between that separator and the first Constants.pb, split on Constants.pa. If the command has
    ''' no Constants.ub, reading index 1 of the split throws, and the exception message is returned.
    ''' </summary>
    Public Function ProcessCommand(ByVal command As String) As String
' Both reconnect paths jump back here. There is no retry counter, so the command is logged and
' sent again until it returns a result or fails with another message.
RetryCommand:
        Try

            LogMessage(command)

            Dim result As String
            Dim commandName As String = command.Split({Constants.ub()}, StringSplitOptions.None)(0)
            Dim parameters() As String = command.Split({Constants.pb()}, StringSplitOptions.None)(0).Split({Constants.ub()}, StringSplitOptions.None)(1).Split({Constants.pa()}, StringSplitOptions.None)
            Select Case commandName
                ' Saves the connection parameters before connecting, so that a later failure can
                ' reconnect with the same values.
                Case Constants.uc()
                    okcbaglanti_tip = parameters(0)
                    okcbaglanti_adres = parameters(1)
                    okcbaglanti_serino = parameters(2)
                    sepetsatis = CBool(parameters(3))
                    yoneticisifre = parameters(4)
                    result = Device.Connect(parameters(0), parameters(1), parameters(2), parameters(3).ToLower, parameters(4))
                Case Constants.ud()
                    result = Device.Disconnect(parameters(0))
                Case Constants.ue()
                    ' Returns Constants.cm directly, without logging a reply. This is the same
                    ' value that the normalization after the Select returns for the Constants.wn
                    ' and Constants.wo results.
                    Return Constants.cm()
                Case Constants.uf()
                    result = Device.PrintRemark(parameters(0), parameters(1))
                Case Constants.ug()
                    result = Device.ReadPaidAmount()
                Case Constants.uh()
                    result = Device.ReadSalesTotal()
                Case Constants.ui()
                    result = Device.ReadProgramOption()
                Case Constants.uj()
                    result = Device.ReadLogo()
                Case Constants.uk()
                    result = Device.PrintDocumentHeader()
                Case Constants.ul()
                    result = Device.FormatLine(parameters(0), parameters(1), parameters(2), parameters(3))
                Case Constants.um()
                    result = Device.PrintDocumentHeaderType1(parameters(0), parameters(1), parameters(2), parameters(3), parameters(4))
                Case Constants.un()
                    result = Device.PrintDocumentHeaderType2(parameters(0), parameters(1), parameters(2), parameters(3), parameters(4))
                Case Constants.uo()
                    result = Device.PrintDocumentHeaderType3(parameters(0), parameters(1), parameters(2), parameters(3), parameters(4))
                Case Constants.up()
                    ' Replace turns each Constants.pv back into Constants.pa after splitting. This
                    ' lets a value contain the separator character without breaking the Split
                    ' above. The same pattern is used in the branches below.
                    result = Device.PrintDocumentHeaderType6(parameters(0), parameters(1), Replace(parameters(2), Constants.pv, Constants.pa))
                Case Constants.uq()
                    result = Device.PrintFoodDocumentHeader()
                Case Constants.ur()
                    result = Device.PrintReturnDocument()
                Case Constants.us()
                    result = Device.PrintCollectionDocumentHeader(parameters(0), parameters(1), Replace(parameters(2), Constants.pv, Constants.pa), parameters(3), parameters(4), parameters(5))
                Case Constants.ut()
                    ' The second parameter is ignored and Constants.sa is sent in its place.
                    ' Parameter 1 still has to be present so that the later indexes line up.
                    result = Device.SellItem(parameters(0), Constants.sa, Replace(parameters(2), Constants.pv, Constants.pa), parameters(3), Replace(parameters(4), Constants.pv, Constants.pa), parameters(5), parameters(6), Replace(parameters(7), Constants.pv, Constants.pa),
                        parameters(8))
                Case Constants.uu()
                    result = Device.FormatLine(parameters(0), Constants.sa, Replace(parameters(2), Constants.pv, Constants.pa), parameters(3), Replace(parameters(4), Constants.pv, Constants.pa), parameters(5), parameters(6))
                Case Constants.uv()
                    result = Device.PrintBasket()
                Case Constants.uw()
                    result = Device.CloseReceipt()
                Case Constants.ux()
                    result = Device.VoidReceipt()
                Case Constants.uy()
                    result = Device.CloseReceiptIfPaid()
                Case Constants.uz()
                    result = Device.PrintSubtotal()
                Case Constants.va()
                    result = Device.FormatPayment(parameters(0))
                Case Constants.vb()
                    result = Device.PercentDiscount(parameters(0), parameters(1))
                Case Constants.vc()
                    result = Device.SubtotalPercentDiscount(parameters(0))
                Case Constants.vd()
                    result = Device.AmountDiscount(Replace(parameters(0), Constants.pv, Constants.pa), parameters(1))
                Case Constants.ve()
                    result = Device.SubtotalAmountDiscount(Replace(parameters(0), Constants.pv, Constants.pa))
                Case Constants.vf()
                    result = Device.VoidPayment(parameters(0))
                Case Constants.vg()
                    result = Device.PayChoosingType(Replace(parameters(0), Constants.pv, Constants.pa), parameters(1), parameters(2), parameters(3), parameters(4))
                Case Constants.vh()
                    ' Three commands call Pay with five, six or seven parameters. Each command
                    ' string must therefore carry at least as many fields as its overload reads,
                    ' or indexing throws.
                    result = Device.Pay(Replace(parameters(0), Constants.pv, Constants.pa), parameters(1), parameters(2), parameters(3), parameters(4), parameters(5), parameters(6))
                Case Constants.vi()
                    result = Device.Pay(Replace(parameters(0), Constants.pv, Constants.pa), parameters(1), parameters(2), parameters(3), parameters(4), parameters(5))
                Case Constants.vj()
                    result = Device.FormatReturn(Replace(parameters(0), Constants.pv, Constants.pa), parameters(1), parameters(2), parameters(3), parameters(4))
                Case Constants.vk()
                    result = Device.FormatCash(Replace(parameters(0), Constants.pv, Constants.pa), parameters(1), parameters(2), parameters(3), parameters(4))
                Case Constants.vl()
                    result = Device.FormatTax(Replace(parameters(0), Constants.pv, Constants.pa), parameters(1), parameters(2), parameters(3), parameters(4))
                Case Constants.vm()
                    result = Device.FormatVoid(Replace(parameters(0), Constants.pv, Constants.pa), parameters(1), parameters(2), parameters(3), parameters(4))
                Case Constants.vn()
                    result = Device.FormatAmount(Replace(parameters(0), Constants.pv, Constants.pa), parameters(1), parameters(2), parameters(3), parameters(4))
                Case Constants.vo()
                    result = Device.FormatCancel(Replace(parameters(0), Constants.pv, Constants.pa), parameters(1), parameters(2), parameters(3), parameters(4))
                Case Constants.vp()
                    result = Device.FormatCustomer(Replace(parameters(0), Constants.pv, Constants.pa), parameters(1), parameters(2), parameters(3), parameters(4))
                Case Constants.vq()
                    result = Device.Pay(Replace(parameters(0), Constants.pv, Constants.pa), parameters(1), parameters(2), parameters(3), parameters(4))
                Case Constants.vr()
                    result = Device.FormatSlip(Replace(parameters(0), Constants.pv, Constants.pa), parameters(1), parameters(2), parameters(3), parameters(4))
                Case Constants.vs()
                    result = Device.PrintXReport()
                Case Constants.vt()
                    result = Device.PrintZReport()
                Case Constants.vu()
                    result = Device.PrintEJDetail()
                Case Constants.vv()
                    result = Device.PrintEndDayReport(parameters(0))
                Case Constants.vw()
                    result = Device.PrintEJPeriodic(parameters(0), parameters(1), parameters(2), parameters(3), parameters(4))
                Case Constants.vx()
                    result = Device.PrintEJPeriodicByZ(parameters(0), parameters(1), parameters(2))
                Case Constants.vy()
                    result = Device.PrintPeriodicZZReport(parameters(0), parameters(1))
                Case Constants.vz()
                    result = Device.PrintPeriodicDateReport(parameters(0), parameters(1))
                Case Constants.wa()
                    result = Device.PrintEJPeriodicByDate(parameters(0), parameters(1), parameters(2))
                Case Constants.wb()
                    result = Device.ReadCurrencies()
                Case Constants.wc()
                    result = Device.SetCurrencyRates(parameters(0), parameters(1), parameters(2))
                Case Constants.wd()
                    result = Device.SaveProgramOption(parameters(0))
                Case Constants.we()
                    result = Device.SetLogo(parameters(0), parameters(1), parameters(2), parameters(3), parameters(4), parameters(5), parameters(6), parameters(7), parameters(8), parameters(9))
                Case Constants.wf()
                    result = Device.ReadCreditNames()
                Case Constants.wg()
                    result = Device.ReadCreditNamesFrom5()
                Case Constants.wh()
                    result = Device.ReadVatRates()
                Case Constants.wi()
                    result = Device.ReadDepartments()
                Case Constants.wj()
                    result = Device.SetDepartments(parameters(0))
                Case Constants.wk()
                    result = Device.SignInCashier(parameters(0), parameters(1))
                Case Constants.wl()
                    result = Device.FormatItem()
                Case Else
                    ' An unknown command name produces Constants.wm followed by the name instead
                    ' of an exception, and that text is logged and returned like a device result.
                    result = Constants.wm() & commandName
            End Select

            ' Replaces two specific device replies with Constants.cm, so callers only need to
            ' check one value for that outcome.
            If result = Constants.wn() Or result = Constants.wo() Then result = Constants.cm()

            LogMessage(Constants.wp() & result)

            Return result

        Catch ex As NullReferenceException
            Device.Disconnect(okcbaglanti_serino)
            Device.Connect(okcbaglanti_tip, okcbaglanti_adres, okcbaglanti_serino, sepetsatis, yoneticisifre)
            GoTo RetryCommand
        Catch ex2 As Exception
            ' Only these two exception messages cause a reconnect. Any other message is logged and
            ' returned to the caller as the result text.
            If ex2.Message = Constants.wq() Or ex2.Message = Constants.wr() Then
                Device.Disconnect(okcbaglanti_serino)
                Device.Connect(okcbaglanti_tip, okcbaglanti_adres, okcbaglanti_serino, sepetsatis, yoneticisifre)
                GoTo RetryCommand
            Else

                LogMessage(Constants.wp() & ex2.Message)

                Return ex2.Message
            End If
        End Try
    End Function
#End Region


End Module

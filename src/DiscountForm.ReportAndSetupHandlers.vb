' Most handlers here build a command string from a prefix taken from a.Constants, the current
' control values and separator constants, pass it to PosMain.ProcessCommand and log the reply with
' PosMain.LogMessageToFile. Each reply lands in the shared field cevap, which the next call
' overwrites. The two PopulateCurrencyCombo overloads send a command, read the reply row by row
' and field by field through late-bound calls, and bind the resulting key/label dictionary to one
' or two combo boxes; the first also refills the shared PosMain.kurs array. OnSaveDepartmentsClick
' copies twelve department rows from the form into PosMain.deps and sends all of PosMain.deps back
' as one serialized command.
Partial Public Class DiscountForm
    Inherits System.Windows.Forms.Form

    Sub PopulateCurrencyCombo(fonk As String, ByVal cmb As ComboBox)
        cevap = PosMain.ProcessCommand(fonk)
        Dim ComboSource As New Dictionary(Of String, String)()
        ComboSource.Clear()
        ' The fixed entry keyed 949 is added before any reply row, so it always appears first; a
        ' reply row whose kod is also 949 makes Add throw a duplicate-key exception, which ends
        ' the loop through the empty Catch.
        ComboSource.Add(949, a.Constants.qw())
        ' DataSource is cleared before Items.Clear because a ComboBox refuses to clear its Items
        ' while it is data-bound.
        cmb.DataSource = Nothing
        cmb.Items.Clear()
        cmb.DataSource = New BindingSource(ComboSource, Nothing)
        cmb.DisplayMember = a.Constants.qx()
        cmb.ValueMember = a.Constants.qy()

        Try
            ' The array gets one slot per element that the member named by a.Constants.qg()
            ' returns (upper bound is count minus one), so with 4 elements kurs holds slots 0 to
            ' 3.
            ReDim PosMain.kurs(CallByName(CallByName(cevap, a.Constants.qg(), CallType.Method, New String() {a.Constants.qz()}, StringSplitOptions.None), a.Constants.ra(), CallType.Get) - 1)

            ' Counting starts at 1, so element 0 of the reply is never read and kurs(0) keeps
            ' default values; with 4 elements, slots 1 to 3 are filled.
            For i As Object = 1 To CallByName(CallByName(cevap, a.Constants.qg(), CallType.Method, New String() {a.Constants.qz()}, StringSplitOptions.None), a.Constants.ra(), CallType.Get) - 1
                ' The reply is re-read late-bound on every pass and indexed by i, so each
                ' iteration works on a fresh result rather than a cached row list.
                Dim satir As Object = CallByName(cevap, a.Constants.qg(), CallType.Method, New String() {a.Constants.qz()}, StringSplitOptions.None)(i)

                ' Fields 0, 2, 3 and 4 of a row fill kod, sembol, kur and numberOfCentDigit; field
                ' 1 is skipped, and a row with fewer than five fields throws, ending the loop
                ' silently.
                PosMain.kurs(i).kod = CallByName(satir, a.Constants.qg(), CallType.Method, New String() {a.Constants.qh()}, StringSplitOptions.None)(0)
                PosMain.kurs(i).sembol = CallByName(satir, a.Constants.qg(), CallType.Method, New String() {a.Constants.qh()}, StringSplitOptions.None)(2)
                PosMain.kurs(i).kur = CallByName(satir, a.Constants.qg(), CallType.Method, New String() {a.Constants.qh()}, StringSplitOptions.None)(3)
                PosMain.kurs(i).numberOfCentDigit = CallByName(satir, a.Constants.qg(), CallType.Method, New String() {a.Constants.qh()}, StringSplitOptions.None)(4)
                ' kod becomes the combo value and sembol the displayed text.
                ComboSource.Add(PosMain.kurs(i).kod, PosMain.kurs(i).sembol)

            Next
        Catch ex As Exception

        End Try
        ' Rebinding after the loop gives the combo a new BindingSource over the dictionary as it
        ' stands once every readable row has been added, including when the loop stopped early.
        cmb.DataSource = Nothing
        cmb.Items.Clear()
        cmb.DataSource = New BindingSource(ComboSource, Nothing)
        cmb.DisplayMember = a.Constants.qx()
        cmb.ValueMember = a.Constants.qy()

    End Sub

    Private Sub OnCalculateClick(sender As Object, e As EventArgs) Handles RefreshButton.Click
        ' Arguments are the payment amount, anlikdoviz and three note boxes, joined by
        ' a.Constants.pa() and closed by a.Constants.pb().
        cevap = PosMain.ProcessCommand(a.Constants.rb() & TxtTutarOdeme.Text & a.Constants.pa() & anlikdoviz & a.Constants.pa() & NoteBox10.Text & a.Constants.pa() & NoteBox11.Text & a.Constants.pa() & NoteBox12.Text & a.Constants.pb())
        Try
            PosMain.LogMessageToFile(cevap)
        Catch ex As Exception
            ' If logging the reply throws, a second log entry wraps the reply with
            ' a.Constants.pq() and a.Constants.pr() and appends the exception message.
            PosMain.LogMessageToFile(a.Constants.pq() & cevap & a.Constants.pr() & ex.Message)
        End Try
    End Sub

    Private Sub btnKasaLogon_Click(sender As Object, e As EventArgs) Handles CloseButton.Click
        cevap = PosMain.ProcessCommand(a.Constants.rc())
        PosMain.LogMessageToFile(cevap)
    End Sub

    Private Sub OnShowInfoClick(sender As Object, e As EventArgs) Handles DeleteButton.Click
        cevap = PosMain.ProcessCommand(a.Constants.rd())
        PosMain.LogMessageToFile(cevap)
    End Sub

    Private Sub btnIskontoyu_Click(sender As Object, e As EventArgs) Handles CancelButton.Click
        ' The bank combo's SelectedValue goes into the command as is, so with no selection the
        ' argument is empty.
        cevap = PosMain.ProcessCommand(a.Constants.re() & BankComboBox.SelectedValue & a.Constants.pb())
        PosMain.LogMessageToFile(cevap)
    End Sub

    Private Sub OnCalculateTotalClick(sender As Object, e As EventArgs) Handles ActionButton46.Click
        ' Date picker values are concatenated with their default string conversion, so the text
        ' format follows the current culture.
        cevap = PosMain.ProcessCommand(a.Constants.rf() & StartDatePicker.Value & a.Constants.pa() & EndDatePicker.Value & a.Constants.pa() & CodeTextBox.Text & a.Constants.pb())
        PosMain.LogMessageToFile(cevap)
    End Sub

    Private Sub OnCalculateCostClick(sender As Object, e As EventArgs) Handles ActionButton47.Click
        ' TextBox2 and TextBox1 are joined by a.Constants.pa(), but CodeTextBox follows
        ' a.Constants.po() instead.
        cevap = PosMain.ProcessCommand(a.Constants.rg() & TextBox2.Text & a.Constants.pa() & TextBox1.Text & a.Constants.po() & CodeTextBox.Text & a.Constants.pb())
        PosMain.LogMessageToFile(cevap)
    End Sub

    Private Sub OnShowReceiptClick(sender As Object, e As EventArgs) Handles ActionButton48.Click
        cevap = PosMain.ProcessCommand(a.Constants.rh() & StartDatePicker.Value & a.Constants.pa() & EndDatePicker.Value & a.Constants.pb())
        PosMain.LogMessageToFile(cevap)
    End Sub

    Private Sub OnSendOrderClick(sender As Object, e As EventArgs) Handles ActionButton50.Click
        cevap = PosMain.ProcessCommand(a.Constants.ri() & TextBox2.Text & a.Constants.pa() & TextBox1.Text & a.Constants.pb())
        PosMain.LogMessageToFile(cevap)
    End Sub

    Private Sub OnClearCartClick(sender As Object, e As EventArgs) Handles ApplyButton.Click
        cevap = PosMain.ProcessCommand(a.Constants.rj())
        PosMain.LogMessageToFile(cevap)
    End Sub

    Private Sub OnLogoutClick(sender As Object, e As EventArgs) Handles ExitButton.Click
        cevap = PosMain.ProcessCommand(a.Constants.rk())
        PosMain.LogMessageToFile(cevap)
    End Sub

    Public Function BuildReport()
        ' Three separate commands are sent in order rl, rm, rn, and their replies are joined with
        ' a.Constants.qh(); no return type is declared, so the caller receives an Object.
        Return PosMain.ProcessCommand(a.Constants.rl()) & a.Constants.qh() & PosMain.ProcessCommand(a.Constants.rm()) & a.Constants.qh() & PosMain.ProcessCommand(a.Constants.rn())
    End Function

    ''' <summary>
    ''' This overload takes each row's fields 0 and 1 as key and label and leaves PosMain.kurs
    ''' untouched; it also starts at row 1.
    ''' </summary>
    Sub PopulateCurrencyCombo(fonk As String, ByVal cmb As ComboBox, cmb2 As ComboBox)
        Dim ComboSource As New Dictionary(Of String, String)()
        cevap = PosMain.ProcessCommand(fonk)
        Try
            For i As Object = 1 To CallByName(CallByName(cevap, a.Constants.qg(), CallType.Method, New String() {a.Constants.qz()}, StringSplitOptions.None), a.Constants.ra(), CallType.Get) - 1
                Dim satir As Object = CallByName(cevap, a.Constants.qg(), CallType.Method, New String() {a.Constants.qz()}, StringSplitOptions.None)(i)

                ComboSource.Add(CallByName(satir, a.Constants.qg(), CallType.Method, New String() {a.Constants.qh()}, StringSplitOptions.None)(0), CallByName(satir, a.Constants.qg(), CallType.Method, New String() {a.Constants.qh()}, StringSplitOptions.None)(1))
            Next
        Catch
        End Try
        cmb.DataSource = Nothing
        cmb.Items.Clear()
        cmb.DataSource = New BindingSource(ComboSource, Nothing)
        cmb.DisplayMember = a.Constants.qx()
        cmb.ValueMember = a.Constants.qy()
        ' cmb2 is optional; passing Nothing binds only cmb.
        If cmb2 Is Nothing Then Exit Sub
        Try
            cmb2.DataSource = Nothing
            cmb2.Items.Clear()
            ' Both combos get separate BindingSource objects over the same dictionary, so each
            ' keeps its own current position.
            cmb2.DataSource = New BindingSource(ComboSource, Nothing)
            cmb2.DisplayMember = a.Constants.qx()
            cmb2.ValueMember = a.Constants.qy()
        Catch ex As NullReferenceException

        End Try

    End Sub

    Private Sub OnOpenSettingsClick(sender As Object, e As EventArgs) Handles BackButton.Click
        cevap = PosMain.ProcessCommand(a.Constants.ro())
        PosMain.LogMessageToFile(cevap)
    End Sub

    Private Sub OnResetClick(sender As Object, e As EventArgs) Handles HelpButton.Click
        ' The amount box and tutar are zeroed before the command is sent, so the form shows zero
        ' even if the command fails.
        TxtTutarOdeme.Text = 0
        tutar = 0
        cevap = PosMain.ProcessCommand(a.Constants.rp())
        PosMain.LogMessageToFile(cevap)
    End Sub

    Private Sub OnEnterAmountClick(sender As Object, e As EventArgs) Handles Button36.Click
        ' InputBox returns an empty string when cancelled, so the command is then sent with an
        ' empty amount rather than the default 0.
        cevap = PosMain.ProcessCommand(a.Constants.rq() & InputBox(a.Constants.rr(), a.Constants.rs(), 0) & a.Constants.pb())
        PosMain.LogMessageToFile(cevap)
    End Sub

    Private Sub OnShowHelpClick(sender As Object, e As EventArgs) Handles NextButton.Click
        cevap = PosMain.ProcessCommand(a.Constants.rt())
        PosMain.LogMessageToFile(cevap)
    End Sub

    Private Sub OnPrintSaleClick(sender As Object, e As EventArgs) Handles Button51.Click
        ' Label13 is updated before the command is sent, so it changes even when ProcessCommand
        ' fails.
        Label13.Text = a.Constants.eh()
        ' The date is today's date with the time dropped, formatted with a.Constants.pf(); the six
        ' fields follow the order TcvdNo, Sira, date, amount, plate, department.
        cevap = PosMain.ProcessCommand(a.Constants.ru() & TxtTcvdNo.Text & a.Constants.pa() & TxtSira.Text & a.Constants.pa() & Now.Date.ToString(a.Constants.pf()) & a.Constants.pa() & TxtTutarOdeme.Text & a.Constants.pa() & TxtMusteriPlaka.Text & a.Constants.pa() & TxtTutarDepartman.Text & a.Constants.pb())
        PosMain.LogMessageToFile(cevap)
    End Sub

    Private Sub OnPrintReportClick(sender As Object, e As EventArgs) Handles ActionButton52.Click
        TxtTutarOdeme.Text = 0
        tutar = 0
        Label13.Text = a.Constants.eh()
        ' Unlike OnPrintSaleClick, this resets the amount first and formats the date with
        ' a.Constants.rw(), adding TxtSeri between TcvdNo and Sira.
        cevap = PosMain.ProcessCommand(a.Constants.rv() & TxtTcvdNo.Text & a.Constants.pa() & TxtSeri.Text & a.Constants.pa() & TxtSira.Text & a.Constants.pa() & Now.Date.ToString(a.Constants.rw()) & a.Constants.pb())
        PosMain.LogMessageToFile(cevap)
    End Sub

    Private Sub OnCartCheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ' The checkbox only mirrors its state into the shared PosMain.sepetsatis flag; no command
        ' is sent.
        PosMain.sepetsatis = CheckBox1.Checked
    End Sub

    Private Sub OnSaveHeaderClick(sender As Object, e As EventArgs) Handles Button38.Click
        cevap = PosMain.ProcessCommand(a.Constants.rx() & FisLimitTextBox.Text & a.Constants.pb())
        ' The first reply is not logged; this entry records the submitted limit text, and cevap is
        ' then overwritten by the header command's reply.
        PosMain.LogMessageToFile(a.Constants.ry() & FisLimitTextBox.Text)
        cevap = PosMain.ProcessCommand(a.Constants.rz() & Baslik1TextBox.Text & a.Constants.pa() & Baslik2TextBox.Text & a.Constants.pa() & Baslik3TextBox.Text & a.Constants.pa() & Baslik4TextBox.Text & a.Constants.pa() & Baslik5TextBox.Text & a.Constants.pa() & ExtraInfoTextBox.Text & a.Constants.pa() & VnoTextBox.Text & a.Constants.pa() & MersisTextBox.Text & a.Constants.pa() & SicilnoTextBox.Text & a.Constants.pa() & WebTextBox.Text & a.Constants.pb())
        PosMain.LogMessageToFile(cevap)
    End Sub

    Private Sub OnSaveDepartmentsClick(sender As Object, e As EventArgs) Handles DepkaydetButton.Click
        Try

            ' kdvid stores the combo's SelectedIndex, which is -1 when nothing is selected; yemek
            ' stores the checkbox state as text, and limit is always 9999999.
            PosMain.deps(0).kdvid = Dep1ComboBox.SelectedIndex
            PosMain.deps(0).isim = Dep1TextBox.Text
            PosMain.deps(0).yemek = Dep1CheckBox.Checked.ToString()
            PosMain.deps(0).limit = 9999999
            PosMain.deps(1).kdvid = Dep2ComboBox.SelectedIndex
            PosMain.deps(1).isim = Dep2TextBox.Text
            PosMain.deps(1).yemek = Dep2CheckBox.Checked.ToString()
            PosMain.deps(1).limit = 9999999
            PosMain.deps(2).kdvid = Dep3ComboBox.SelectedIndex
            PosMain.deps(2).isim = Dep3TextBox.Text
            PosMain.deps(2).yemek = Dep3CheckBox.Checked.ToString()
            PosMain.deps(2).limit = 9999999
            PosMain.deps(3).kdvid = Dep4ComboBox.SelectedIndex
            PosMain.deps(3).isim = Dep4TextBox.Text
            PosMain.deps(3).yemek = Dep4CheckBox.Checked.ToString()
            PosMain.deps(3).limit = 9999999
            PosMain.deps(4).kdvid = Dep5ComboBox.SelectedIndex
            PosMain.deps(4).isim = Dep5TextBox.Text
            PosMain.deps(4).yemek = Dep5CheckBox.Checked.ToString()
            PosMain.deps(4).limit = 9999999
            PosMain.deps(5).kdvid = Dep6ComboBox.SelectedIndex
            PosMain.deps(5).isim = Dep6TextBox.Text
            PosMain.deps(5).yemek = Dep6CheckBox.Checked.ToString()
            PosMain.deps(5).limit = 9999999
            PosMain.deps(6).kdvid = Dep7ComboBox.SelectedIndex
            PosMain.deps(6).isim = Dep7TextBox.Text
            PosMain.deps(6).yemek = Dep7CheckBox.Checked.ToString()
            PosMain.deps(6).limit = 9999999
            PosMain.deps(7).kdvid = Dep8ComboBox.SelectedIndex
            PosMain.deps(7).isim = Dep8TextBox.Text
            PosMain.deps(7).yemek = Dep8CheckBox.Checked.ToString()
            PosMain.deps(7).limit = 9999999
            PosMain.deps(8).kdvid = Dep9ComboBox.SelectedIndex
            PosMain.deps(8).isim = Dep9TextBox.Text
            PosMain.deps(8).yemek = Dep9CheckBox.Checked.ToString()
            PosMain.deps(8).limit = 9999999
            ' Rows 9 to 11 sit in their own Try, so a failure there is skipped silently and saving
            ' goes on, while a failure in rows 0 to 8 jumps to the message box and nothing is
            ' sent.
            Try
                PosMain.deps(9).kdvid = Dep10ComboBox.SelectedIndex
                PosMain.deps(9).isim = Dep10TextBox.Text
                PosMain.deps(9).yemek = Dep10CheckBox.Checked.ToString()
                PosMain.deps(9).limit = 9999999
                PosMain.deps(10).kdvid = Dep11ComboBox.SelectedIndex
                PosMain.deps(10).isim = Dep11TextBox.Text
                PosMain.deps(10).yemek = Dep11CheckBox.Checked.ToString()
                PosMain.deps(10).limit = 9999999
                PosMain.deps(11).kdvid = Dep12ComboBox.SelectedIndex
                PosMain.deps(11).isim = Dep12TextBox.Text
                PosMain.deps(11).yemek = Dep12CheckBox.Checked.ToString()
                PosMain.deps(11).limit = 9999999
            Catch k As Exception
            End Try

            Dim dephatasifirlama As String = a.Constants.sa()
            Try
                ' Every entry of PosMain.deps is serialized, not just the twelve set above, and
                ' kdvorani is taken as already stored since this method never sets it.
                For u = 0 To PosMain.deps.Length - 1

                    ' Each record is kdvid, kdvorani, isim, limit and yemek joined by
                    ' a.Constants.qh() and ended by a.Constants.qz(); in yemek, a.Constants.sb()
                    ' is replaced by 1 and a.Constants.sc() by 0.
                    dephatasifirlama = dephatasifirlama & PosMain.deps(u).kdvid & a.Constants.qh() & PosMain.deps(u).kdvorani & a.Constants.qh() & PosMain.deps(u).isim & a.Constants.qh() & PosMain.deps(u).limit & a.Constants.qh() & Replace(Replace(PosMain.deps(u).yemek, a.Constants.sb(), 1), a.Constants.sc(), 0) & a.Constants.qz()
                Next
            Catch t As Exception
            End Try

            ' The records are followed by PosMain.yoneticisifre; this reply is neither kept in
            ' cevap nor logged.
            PosMain.ProcessCommand(a.Constants.sd() & dephatasifirlama & a.Constants.pa() & PosMain.yoneticisifre & a.Constants.pb())
        Catch ex As Exception
            ' Only exceptions from rows 0 to 8 or from sending the command reach this message;
            ' serialization errors are swallowed above.
            MsgBox(a.Constants.se())
        End Try

    End Sub

End Class

Imports a

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PaymentForm
    Inherits System.Windows.Forms.Form

    'Form, dispose işlemini geçersiz kılarak bileşen listesini temizler.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form Designer için gerekli
    Private components As System.ComponentModel.IContainer

    'Not: Aşağıdaki yordam Windows Form Designer için gereklidir.
    'Windows Form Designer kullanılarak değiştirilebilir.  
    'Kod düzenleyiciyi kullanarak değiştirmeyin.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PaymentForm))
        Me.WeeklyReportButton = New System.Windows.Forms.Button()
        Me.DailyReportButton = New System.Windows.Forms.Button()
        Me.YearlyReportButton = New System.Windows.Forms.Button()
        Me.ResetAmountButton = New System.Windows.Forms.Button()
        Me.SessionButton = New System.Windows.Forms.Button()
        Me.CurrencyLabel = New System.Windows.Forms.Label()
        Me.BankPaymentComboBox = New System.Windows.Forms.ComboBox()
        Me.BankLabel = New System.Windows.Forms.Label()
        Me.DiscountCashButton = New System.Windows.Forms.Button()
        Me.DiscountTransferButton = New System.Windows.Forms.Button()
        Me.DiscountCardButton = New System.Windows.Forms.Button()
        Me.StockLookupButton = New System.Windows.Forms.Button()
        Me.DepositButton = New System.Windows.Forms.Button()
        Me.DiscountPercentButton = New System.Windows.Forms.Button()
        Me.DiscountAmountButton = New System.Windows.Forms.Button()
        Me.PaymentAmountTextBox = New System.Windows.Forms.TextBox()
        Me.DepartmentAmountTextBox = New System.Windows.Forms.TextBox()
        Me.DepartmentLabel = New System.Windows.Forms.Label()
        Me.PaymentButton = New System.Windows.Forms.Button()
        Me.DiscountAmountTextBox = New System.Windows.Forms.TextBox()
        Me.TotalButton = New System.Windows.Forms.Button()
        Me.DiscountLabel = New System.Windows.Forms.Label()
        Me.CommissionButton = New System.Windows.Forms.Button()
        Me.FeeLabel = New System.Windows.Forms.Label()
        Me.SubmitAmountButton = New System.Windows.Forms.Button()
        Me.RequestTotalButton = New System.Windows.Forms.Button()
        Me.ManualEntryButton = New System.Windows.Forms.Button()
        Me.SaleDiscountTextBox = New System.Windows.Forms.TextBox()
        Me.FeeButton = New System.Windows.Forms.Button()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.ReportOpenButton = New System.Windows.Forms.Button()
        Me.ExportButton = New System.Windows.Forms.Button()
        Me.SelectionButton = New System.Windows.Forms.Button()
        Me.CommissionLabel = New System.Windows.Forms.Label()
        Me.BankComboBox = New System.Windows.Forms.ComboBox()
        Me.CurrencyComboBox = New System.Windows.Forms.ComboBox()
        Me.RefreshRatesButton = New System.Windows.Forms.Button()
        Me.ReceiptButton = New System.Windows.Forms.Button()
        Me.CreditCalcButton = New System.Windows.Forms.Button()
        Me.PrintReceiptButton = New System.Windows.Forms.Button()
        Me.ResetTotalButton = New System.Windows.Forms.Button()
        Me.ItemsListBox = New System.Windows.Forms.ListBox()
        Me.TaxButton = New System.Windows.Forms.Button()
        Me.ServiceChargeButton = New System.Windows.Forms.Button()
        Me.CouponButton = New System.Windows.Forms.Button()
        Me.SaleDiscountButton = New System.Windows.Forms.Button()
        Me.PrintButton = New System.Windows.Forms.Button()
        Me.BalanceButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'WeeklyReportButton
        '
        Me.WeeklyReportButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.WeeklyReportButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.WeeklyReportButton.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.WeeklyReportButton.Location = New System.Drawing.Point(15, 116)
        Me.WeeklyReportButton.Name = Constants.ea()
        Me.WeeklyReportButton.Size = New System.Drawing.Size(195, 23)
        Me.WeeklyReportButton.TabIndex = 238
        Me.WeeklyReportButton.Text = Constants.eb()
        Me.WeeklyReportButton.UseVisualStyleBackColor = False
        '
        'DailyReportButton
        '
        Me.DailyReportButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DailyReportButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DailyReportButton.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DailyReportButton.Location = New System.Drawing.Point(15, 88)
        Me.DailyReportButton.Name = Constants.ee()
        Me.DailyReportButton.Size = New System.Drawing.Size(195, 23)
        Me.DailyReportButton.TabIndex = 239
        Me.DailyReportButton.Text = Constants.ef()
        Me.DailyReportButton.UseVisualStyleBackColor = False
        '
        'YearlyReportButton
        '
        Me.YearlyReportButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.YearlyReportButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.YearlyReportButton.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.YearlyReportButton.Location = New System.Drawing.Point(15, 145)
        Me.YearlyReportButton.Name = Constants.ec()
        Me.YearlyReportButton.Size = New System.Drawing.Size(195, 23)
        Me.YearlyReportButton.TabIndex = 237
        Me.YearlyReportButton.Text = Constants.ed()
        Me.YearlyReportButton.UseVisualStyleBackColor = False
        '
        'ResetAmountButton
        '
        Me.ResetAmountButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ResetAmountButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ResetAmountButton.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ResetAmountButton.Location = New System.Drawing.Point(15, 63)
        Me.ResetAmountButton.Name = Constants.dy()
        Me.ResetAmountButton.Size = New System.Drawing.Size(195, 23)
        Me.ResetAmountButton.TabIndex = 235
        Me.ResetAmountButton.Text = Constants.dz()
        Me.ResetAmountButton.UseVisualStyleBackColor = False
        '
        'SessionButton
        '
        Me.SessionButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SessionButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.SessionButton.ForeColor = System.Drawing.Color.Black
        Me.SessionButton.Location = New System.Drawing.Point(15, 10)
        Me.SessionButton.Name = Constants.cj()
        Me.SessionButton.Size = New System.Drawing.Size(195, 47)
        Me.SessionButton.TabIndex = 151
        Me.SessionButton.Text = Constants.ck()
        Me.SessionButton.UseVisualStyleBackColor = False
        '
        'CurrencyLabel
        '
        Me.CurrencyLabel.BackColor = System.Drawing.Color.Black
        Me.CurrencyLabel.Font = New System.Drawing.Font(Constants.bp(), 9.0!)
        Me.CurrencyLabel.ForeColor = System.Drawing.Color.White
        Me.CurrencyLabel.Location = New System.Drawing.Point(415, 150)
        Me.CurrencyLabel.Name = Constants.hq()
        Me.CurrencyLabel.Size = New System.Drawing.Size(195, 23)
        Me.CurrencyLabel.TabIndex = 301
        Me.CurrencyLabel.Text = Constants.ho()
        Me.CurrencyLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BankPaymentComboBox
        '
        Me.BankPaymentComboBox.Font = New System.Drawing.Font(Constants.bp(), 9.0!)
        Me.BankPaymentComboBox.FormattingEnabled = True
        Me.BankPaymentComboBox.Items.AddRange(New Object() {Constants.cm(), Constants.co(), Constants.em(), Constants.en(), Constants.eo(), Constants.he(), Constants.hf(), Constants.hg(), Constants.hh()})
        Me.BankPaymentComboBox.Location = New System.Drawing.Point(415, 178)
        Me.BankPaymentComboBox.Name = Constants.hr()
        Me.BankPaymentComboBox.Size = New System.Drawing.Size(196, 22)
        Me.BankPaymentComboBox.TabIndex = 302
        Me.BankPaymentComboBox.Text = Constants.cm()
        '
        'BankLabel
        '
        Me.BankLabel.BackColor = System.Drawing.Color.Black
        Me.BankLabel.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BankLabel.ForeColor = System.Drawing.Color.White
        Me.BankLabel.Location = New System.Drawing.Point(215, 10)
        Me.BankLabel.Name = Constants.du()
        Me.BankLabel.Size = New System.Drawing.Size(195, 23)
        Me.BankLabel.TabIndex = 257
        Me.BankLabel.Text = Constants.dv()
        Me.BankLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DiscountCashButton
        '
        Me.DiscountCashButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DiscountCashButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DiscountCashButton.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DiscountCashButton.Location = New System.Drawing.Point(215, 172)
        Me.DiscountCashButton.Name = Constants.dn()
        Me.DiscountCashButton.Size = New System.Drawing.Size(100, 23)
        Me.DiscountCashButton.TabIndex = 254
        Me.DiscountCashButton.Text = Constants.dp()
        Me.DiscountCashButton.UseVisualStyleBackColor = False
        '
        'DiscountTransferButton
        '
        Me.DiscountTransferButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DiscountTransferButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DiscountTransferButton.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DiscountTransferButton.Location = New System.Drawing.Point(215, 147)
        Me.DiscountTransferButton.Name = Constants.dl()
        Me.DiscountTransferButton.Size = New System.Drawing.Size(100, 23)
        Me.DiscountTransferButton.TabIndex = 253
        Me.DiscountTransferButton.Text = Constants.dm()
        Me.DiscountTransferButton.UseVisualStyleBackColor = False
        '
        'DiscountCardButton
        '
        Me.DiscountCardButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DiscountCardButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DiscountCardButton.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DiscountCardButton.Location = New System.Drawing.Point(215, 118)
        Me.DiscountCardButton.Name = Constants.dj()
        Me.DiscountCardButton.Size = New System.Drawing.Size(100, 23)
        Me.DiscountCardButton.TabIndex = 252
        Me.DiscountCardButton.Text = Constants.dk()
        Me.DiscountCardButton.UseVisualStyleBackColor = False
        '
        'StockLookupButton
        '
        Me.StockLookupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.StockLookupButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.StockLookupButton.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.StockLookupButton.Location = New System.Drawing.Point(212, 366)
        Me.StockLookupButton.Name = Constants.fa()
        Me.StockLookupButton.Size = New System.Drawing.Size(195, 23)
        Me.StockLookupButton.TabIndex = 287
        Me.StockLookupButton.Text = Constants.fb()
        Me.StockLookupButton.UseVisualStyleBackColor = False
        '
        'DepositButton
        '
        Me.DepositButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DepositButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DepositButton.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DepositButton.Location = New System.Drawing.Point(212, 391)
        Me.DepositButton.Name = Constants.fc()
        Me.DepositButton.Size = New System.Drawing.Size(195, 23)
        Me.DepositButton.TabIndex = 288
        Me.DepositButton.Text = Constants.fd()
        Me.DepositButton.UseVisualStyleBackColor = False
        '
        'DiscountPercentButton
        '
        Me.DiscountPercentButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DiscountPercentButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DiscountPercentButton.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DiscountPercentButton.Location = New System.Drawing.Point(215, 63)
        Me.DiscountPercentButton.Name = Constants.df()
        Me.DiscountPercentButton.Size = New System.Drawing.Size(100, 23)
        Me.DiscountPercentButton.TabIndex = 248
        Me.DiscountPercentButton.Text = Constants.dg()
        Me.DiscountPercentButton.UseVisualStyleBackColor = False
        '
        'DiscountAmountButton
        '
        Me.DiscountAmountButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DiscountAmountButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DiscountAmountButton.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DiscountAmountButton.Location = New System.Drawing.Point(215, 93)
        Me.DiscountAmountButton.Name = Constants.dh()
        Me.DiscountAmountButton.Size = New System.Drawing.Size(100, 23)
        Me.DiscountAmountButton.TabIndex = 251
        Me.DiscountAmountButton.Text = Constants.di()
        Me.DiscountAmountButton.UseVisualStyleBackColor = False
        '
        'PaymentAmountTextBox
        '
        Me.PaymentAmountTextBox.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.PaymentAmountTextBox.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.PaymentAmountTextBox.ForeColor = System.Drawing.Color.Black
        Me.PaymentAmountTextBox.Location = New System.Drawing.Point(415, 35)
        Me.PaymentAmountTextBox.Name = Constants.cl()
        Me.PaymentAmountTextBox.Size = New System.Drawing.Size(196, 22)
        Me.PaymentAmountTextBox.TabIndex = 265
        Me.PaymentAmountTextBox.Text = Constants.cm()
        Me.PaymentAmountTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DepartmentAmountTextBox
        '
        Me.DepartmentAmountTextBox.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DepartmentAmountTextBox.Location = New System.Drawing.Point(215, 35)
        Me.DepartmentAmountTextBox.Name = Constants.cn()
        Me.DepartmentAmountTextBox.Size = New System.Drawing.Size(196, 22)
        Me.DepartmentAmountTextBox.TabIndex = 258
        Me.DepartmentAmountTextBox.Text = Constants.co()
        Me.DepartmentAmountTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DepartmentLabel
        '
        Me.DepartmentLabel.BackColor = System.Drawing.Color.Black
        Me.DepartmentLabel.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DepartmentLabel.ForeColor = System.Drawing.Color.White
        Me.DepartmentLabel.Location = New System.Drawing.Point(415, 10)
        Me.DepartmentLabel.Name = Constants.cx()
        Me.DepartmentLabel.Size = New System.Drawing.Size(195, 23)
        Me.DepartmentLabel.TabIndex = 264
        Me.DepartmentLabel.Text = Constants.cy()
        Me.DepartmentLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PaymentButton
        '
        Me.PaymentButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PaymentButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.PaymentButton.ForeColor = System.Drawing.Color.Black
        Me.PaymentButton.Location = New System.Drawing.Point(415, 122)
        Me.PaymentButton.Name = Constants.cz()
        Me.PaymentButton.Size = New System.Drawing.Size(195, 23)
        Me.PaymentButton.TabIndex = 260
        Me.PaymentButton.Text = Constants.da()
        Me.PaymentButton.UseVisualStyleBackColor = False
        '
        'DiscountAmountTextBox
        '
        Me.DiscountAmountTextBox.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DiscountAmountTextBox.Location = New System.Drawing.Point(212, 339)
        Me.DiscountAmountTextBox.Name = Constants.hy()
        Me.DiscountAmountTextBox.Size = New System.Drawing.Size(196, 22)
        Me.DiscountAmountTextBox.TabIndex = 294
        Me.DiscountAmountTextBox.Text = Constants.cm()
        Me.DiscountAmountTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TotalButton
        '
        Me.TotalButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TotalButton.ForeColor = System.Drawing.Color.Black
        Me.TotalButton.Location = New System.Drawing.Point(415, 63)
        Me.TotalButton.Name = Constants.dq()
        Me.TotalButton.Size = New System.Drawing.Size(195, 23)
        Me.TotalButton.TabIndex = 250
        Me.TotalButton.Text = Constants.dr()
        Me.TotalButton.UseVisualStyleBackColor = False
        '
        'DiscountLabel
        '
        Me.DiscountLabel.BackColor = System.Drawing.Color.Black
        Me.DiscountLabel.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DiscountLabel.ForeColor = System.Drawing.Color.White
        Me.DiscountLabel.Location = New System.Drawing.Point(415, 313)
        Me.DiscountLabel.Name = Constants.hz()
        Me.DiscountLabel.Size = New System.Drawing.Size(195, 23)
        Me.DiscountLabel.TabIndex = 291
        Me.DiscountLabel.Text = Constants.ia()
        Me.DiscountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CommissionButton
        '
        Me.CommissionButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CommissionButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CommissionButton.ForeColor = System.Drawing.Color.Black
        Me.CommissionButton.Location = New System.Drawing.Point(415, 393)
        Me.CommissionButton.Name = Constants.fg()
        Me.CommissionButton.Size = New System.Drawing.Size(195, 23)
        Me.CommissionButton.TabIndex = 290
        Me.CommissionButton.Text = Constants.fh()
        Me.CommissionButton.UseVisualStyleBackColor = False
        '
        'FeeLabel
        '
        Me.FeeLabel.BackColor = System.Drawing.Color.Black
        Me.FeeLabel.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.FeeLabel.ForeColor = System.Drawing.Color.White
        Me.FeeLabel.Location = New System.Drawing.Point(212, 313)
        Me.FeeLabel.Name = Constants.ey()
        Me.FeeLabel.Size = New System.Drawing.Size(195, 23)
        Me.FeeLabel.TabIndex = 291
        Me.FeeLabel.Text = Constants.ez()
        Me.FeeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SubmitAmountButton
        '
        Me.SubmitAmountButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SubmitAmountButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.SubmitAmountButton.ForeColor = System.Drawing.Color.Black
        Me.SubmitAmountButton.Location = New System.Drawing.Point(415, 94)
        Me.SubmitAmountButton.Name = Constants.db()
        Me.SubmitAmountButton.Size = New System.Drawing.Size(195, 23)
        Me.SubmitAmountButton.TabIndex = 259
        Me.SubmitAmountButton.Text = Constants.dc()
        Me.SubmitAmountButton.UseVisualStyleBackColor = False
        '
        'RequestTotalButton
        '
        Me.RequestTotalButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RequestTotalButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.RequestTotalButton.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.RequestTotalButton.Location = New System.Drawing.Point(215, 231)
        Me.RequestTotalButton.Name = Constants.ds()
        Me.RequestTotalButton.Size = New System.Drawing.Size(195, 23)
        Me.RequestTotalButton.TabIndex = 249
        Me.RequestTotalButton.Text = Constants.dt()
        Me.RequestTotalButton.UseVisualStyleBackColor = False
        '
        'ManualEntryButton
        '
        Me.ManualEntryButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ManualEntryButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ManualEntryButton.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ManualEntryButton.Location = New System.Drawing.Point(215, 201)
        Me.ManualEntryButton.Name = Constants.ew()
        Me.ManualEntryButton.Size = New System.Drawing.Size(195, 23)
        Me.ManualEntryButton.TabIndex = 286
        Me.ManualEntryButton.Text = Constants.ex()
        Me.ManualEntryButton.UseVisualStyleBackColor = False
        '
        'SaleDiscountTextBox
        '
        Me.SaleDiscountTextBox.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.SaleDiscountTextBox.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.SaleDiscountTextBox.ForeColor = System.Drawing.Color.Black
        Me.SaleDiscountTextBox.Location = New System.Drawing.Point(415, 339)
        Me.SaleDiscountTextBox.Name = Constants.ib()
        Me.SaleDiscountTextBox.Size = New System.Drawing.Size(196, 22)
        Me.SaleDiscountTextBox.TabIndex = 295
        Me.SaleDiscountTextBox.Text = Constants.cm()
        Me.SaleDiscountTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FeeButton
        '
        Me.FeeButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FeeButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.FeeButton.ForeColor = System.Drawing.Color.Black
        Me.FeeButton.Location = New System.Drawing.Point(415, 367)
        Me.FeeButton.Name = Constants.fe()
        Me.FeeButton.Size = New System.Drawing.Size(195, 23)
        Me.FeeButton.TabIndex = 289
        Me.FeeButton.Text = Constants.ff()
        Me.FeeButton.UseVisualStyleBackColor = False
        '
        'CancelButton
        '
        Me.CancelButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CancelButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CancelButton.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.CancelButton.Location = New System.Drawing.Point(215, 287)
        Me.CancelButton.Name = Constants.hs()
        Me.CancelButton.Size = New System.Drawing.Size(395, 23)
        Me.CancelButton.TabIndex = 301
        Me.CancelButton.Text = Constants.ht()
        Me.CancelButton.UseVisualStyleBackColor = False
        '
        'ReportOpenButton
        '
        Me.ReportOpenButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ReportOpenButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!)
        Me.ReportOpenButton.ForeColor = System.Drawing.Color.Black
        Me.ReportOpenButton.Location = New System.Drawing.Point(17, 259)
        Me.ReportOpenButton.Name = Constants.iu()
        Me.ReportOpenButton.Size = New System.Drawing.Size(195, 23)
        Me.ReportOpenButton.TabIndex = 303
        Me.ReportOpenButton.Text = Constants.iv()
        Me.ReportOpenButton.UseVisualStyleBackColor = False
        '
        'ExportButton
        '
        Me.ExportButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ExportButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!)
        Me.ExportButton.ForeColor = System.Drawing.Color.Black
        Me.ExportButton.Location = New System.Drawing.Point(17, 287)
        Me.ExportButton.Name = Constants.iw()
        Me.ExportButton.Size = New System.Drawing.Size(195, 23)
        Me.ExportButton.TabIndex = 304
        Me.ExportButton.Text = Constants.ix()
        Me.ExportButton.UseVisualStyleBackColor = False
        '
        'SelectionButton
        '
        Me.SelectionButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SelectionButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!)
        Me.SelectionButton.ForeColor = System.Drawing.Color.Black
        Me.SelectionButton.Location = New System.Drawing.Point(15, 369)
        Me.SelectionButton.Name = Constants.iz()
        Me.SelectionButton.Size = New System.Drawing.Size(195, 23)
        Me.SelectionButton.TabIndex = 302
        Me.SelectionButton.Text = Constants.ja()
        Me.SelectionButton.UseVisualStyleBackColor = False
        '
        'CommissionLabel
        '
        Me.CommissionLabel.BackColor = System.Drawing.Color.Black
        Me.CommissionLabel.Font = New System.Drawing.Font(Constants.bp(), 9.0!)
        Me.CommissionLabel.ForeColor = System.Drawing.Color.White
        Me.CommissionLabel.Location = New System.Drawing.Point(15, 313)
        Me.CommissionLabel.Name = Constants.je()
        Me.CommissionLabel.Size = New System.Drawing.Size(195, 23)
        Me.CommissionLabel.TabIndex = 305
        Me.CommissionLabel.Text = Constants.ho()
        Me.CommissionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BankComboBox
        '
        Me.BankComboBox.Font = New System.Drawing.Font(Constants.bp(), 9.0!)
        Me.BankComboBox.FormattingEnabled = True
        Me.BankComboBox.Items.AddRange(New Object() {Constants.cm(), Constants.co(), Constants.em(), Constants.en(), Constants.eo(), Constants.he(), Constants.hf(), Constants.hg(), Constants.hh()})
        Me.BankComboBox.Location = New System.Drawing.Point(15, 341)
        Me.BankComboBox.Name = Constants.jh()
        Me.BankComboBox.Size = New System.Drawing.Size(196, 22)
        Me.BankComboBox.TabIndex = 306
        Me.BankComboBox.Text = Constants.cm()
        '
        'CurrencyComboBox
        '
        Me.CurrencyComboBox.Font = New System.Drawing.Font(Constants.bp(), 9.0!)
        Me.CurrencyComboBox.FormattingEnabled = True
        Me.CurrencyComboBox.Items.AddRange(New Object() {Constants.cm(), Constants.co(), Constants.em(), Constants.en(), Constants.eo(), Constants.he(), Constants.hf(), Constants.hg(), Constants.hh()})
        Me.CurrencyComboBox.Location = New System.Drawing.Point(17, 393)
        Me.CurrencyComboBox.Name = Constants.te()
        Me.CurrencyComboBox.Size = New System.Drawing.Size(191, 22)
        Me.CurrencyComboBox.TabIndex = 308
        Me.CurrencyComboBox.Text = Constants.cm()
        '
        'RefreshRatesButton
        '
        Me.RefreshRatesButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RefreshRatesButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!)
        Me.RefreshRatesButton.ForeColor = System.Drawing.Color.Black
        Me.RefreshRatesButton.Location = New System.Drawing.Point(17, 231)
        Me.RefreshRatesButton.Name = Constants.gn()
        Me.RefreshRatesButton.Size = New System.Drawing.Size(195, 23)
        Me.RefreshRatesButton.TabIndex = 311
        Me.RefreshRatesButton.Text = Constants.kf()
        Me.RefreshRatesButton.UseVisualStyleBackColor = False
        '
        'ReceiptButton
        '
        Me.ReceiptButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ReceiptButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ReceiptButton.ForeColor = System.Drawing.Color.Black
        Me.ReceiptButton.Location = New System.Drawing.Point(415, 203)
        Me.ReceiptButton.Name = Constants.ek()
        Me.ReceiptButton.Size = New System.Drawing.Size(195, 23)
        Me.ReceiptButton.TabIndex = 312
        Me.ReceiptButton.Text = Constants.tf()
        Me.ReceiptButton.UseVisualStyleBackColor = False
        '
        'CreditCalcButton
        '
        Me.CreditCalcButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CreditCalcButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CreditCalcButton.ForeColor = System.Drawing.Color.Black
        Me.CreditCalcButton.Location = New System.Drawing.Point(417, 231)
        Me.CreditCalcButton.Name = Constants.hw()
        Me.CreditCalcButton.Size = New System.Drawing.Size(195, 23)
        Me.CreditCalcButton.TabIndex = 313
        Me.CreditCalcButton.Text = Constants.tg()
        Me.CreditCalcButton.UseVisualStyleBackColor = False
        '
        'PrintReceiptButton
        '
        Me.PrintReceiptButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PrintReceiptButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.PrintReceiptButton.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PrintReceiptButton.Location = New System.Drawing.Point(15, 173)
        Me.PrintReceiptButton.Name = Constants.hu()
        Me.PrintReceiptButton.Size = New System.Drawing.Size(195, 23)
        Me.PrintReceiptButton.TabIndex = 314
        Me.PrintReceiptButton.Text = Constants.th()
        Me.PrintReceiptButton.UseVisualStyleBackColor = False
        '
        'ResetTotalButton
        '
        Me.ResetTotalButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ResetTotalButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ResetTotalButton.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ResetTotalButton.Location = New System.Drawing.Point(215, 259)
        Me.ResetTotalButton.Name = Constants.gl()
        Me.ResetTotalButton.Size = New System.Drawing.Size(195, 23)
        Me.ResetTotalButton.TabIndex = 315
        Me.ResetTotalButton.Text = Constants.ti()
        Me.ResetTotalButton.UseVisualStyleBackColor = False
        '
        'ItemsListBox
        '
        Me.ItemsListBox.BackColor = System.Drawing.Color.Gray
        Me.ItemsListBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ItemsListBox.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ItemsListBox.ForeColor = System.Drawing.Color.White
        Me.ItemsListBox.FormattingEnabled = True
        Me.ItemsListBox.ItemHeight = 14
        Me.ItemsListBox.Location = New System.Drawing.Point(617, 0)
        Me.ItemsListBox.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.ItemsListBox.Name = Constants.ot()
        Me.ItemsListBox.Size = New System.Drawing.Size(524, 406)
        Me.ItemsListBox.TabIndex = 316
        '
        'TaxButton
        '
        Me.TaxButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TaxButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TaxButton.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TaxButton.Location = New System.Drawing.Point(322, 147)
        Me.TaxButton.Name = Constants.gx()
        Me.TaxButton.Size = New System.Drawing.Size(78, 23)
        Me.TaxButton.TabIndex = 320
        Me.TaxButton.Text = Constants.gw()
        Me.TaxButton.UseVisualStyleBackColor = False
        '
        'ServiceChargeButton
        '
        Me.ServiceChargeButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ServiceChargeButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ServiceChargeButton.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ServiceChargeButton.Location = New System.Drawing.Point(322, 117)
        Me.ServiceChargeButton.Name = Constants.gy()
        Me.ServiceChargeButton.Size = New System.Drawing.Size(78, 23)
        Me.ServiceChargeButton.TabIndex = 319
        Me.ServiceChargeButton.Text = Constants.gz()
        Me.ServiceChargeButton.UseVisualStyleBackColor = False
        '
        'CouponButton
        '
        Me.CouponButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CouponButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CouponButton.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.CouponButton.Location = New System.Drawing.Point(322, 92)
        Me.CouponButton.Name = Constants.ha()
        Me.CouponButton.Size = New System.Drawing.Size(78, 23)
        Me.CouponButton.TabIndex = 318
        Me.CouponButton.Text = Constants.hb()
        Me.CouponButton.UseVisualStyleBackColor = False
        '
        'SaleDiscountButton
        '
        Me.SaleDiscountButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SaleDiscountButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.SaleDiscountButton.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.SaleDiscountButton.Location = New System.Drawing.Point(320, 63)
        Me.SaleDiscountButton.Name = Constants.hc()
        Me.SaleDiscountButton.Size = New System.Drawing.Size(78, 23)
        Me.SaleDiscountButton.TabIndex = 317
        Me.SaleDiscountButton.Text = Constants.hd()
        Me.SaleDiscountButton.UseVisualStyleBackColor = False
        '
        'PrintButton
        '
        Me.PrintButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PrintButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.PrintButton.ForeColor = System.Drawing.Color.Black
        Me.PrintButton.Location = New System.Drawing.Point(417, 259)
        Me.PrintButton.Name = Constants.gp()
        Me.PrintButton.Size = New System.Drawing.Size(195, 23)
        Me.PrintButton.TabIndex = 322
        Me.PrintButton.Text = Constants.tj()
        Me.PrintButton.UseVisualStyleBackColor = False
        '
        'BalanceButton
        '
        Me.BalanceButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BalanceButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BalanceButton.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BalanceButton.Location = New System.Drawing.Point(18, 203)
        Me.BalanceButton.Name = Constants.gj()
        Me.BalanceButton.Size = New System.Drawing.Size(195, 23)
        Me.BalanceButton.TabIndex = 323
        Me.BalanceButton.Text = Constants.tk()
        Me.BalanceButton.UseVisualStyleBackColor = False
        '
        'PaymentForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(913, 420)
        Me.Controls.Add(Me.BalanceButton)
        Me.Controls.Add(Me.PrintButton)
        Me.Controls.Add(Me.TaxButton)
        Me.Controls.Add(Me.ServiceChargeButton)
        Me.Controls.Add(Me.CouponButton)
        Me.Controls.Add(Me.SaleDiscountButton)
        Me.Controls.Add(Me.ItemsListBox)
        Me.Controls.Add(Me.ResetTotalButton)
        Me.Controls.Add(Me.PrintReceiptButton)
        Me.Controls.Add(Me.CreditCalcButton)
        Me.Controls.Add(Me.ReceiptButton)
        Me.Controls.Add(Me.RefreshRatesButton)
        Me.Controls.Add(Me.CurrencyComboBox)
        Me.Controls.Add(Me.ReportOpenButton)
        Me.Controls.Add(Me.ExportButton)
        Me.Controls.Add(Me.SelectionButton)
        Me.Controls.Add(Me.CurrencyLabel)
        Me.Controls.Add(Me.CommissionLabel)
        Me.Controls.Add(Me.BankComboBox)
        Me.Controls.Add(Me.BankPaymentComboBox)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.DepartmentLabel)
        Me.Controls.Add(Me.SessionButton)
        Me.Controls.Add(Me.WeeklyReportButton)
        Me.Controls.Add(Me.BankLabel)
        Me.Controls.Add(Me.DailyReportButton)
        Me.Controls.Add(Me.FeeButton)
        Me.Controls.Add(Me.YearlyReportButton)
        Me.Controls.Add(Me.DiscountCashButton)
        Me.Controls.Add(Me.ResetAmountButton)
        Me.Controls.Add(Me.SaleDiscountTextBox)
        Me.Controls.Add(Me.DiscountTransferButton)
        Me.Controls.Add(Me.ManualEntryButton)
        Me.Controls.Add(Me.DiscountCardButton)
        Me.Controls.Add(Me.CommissionButton)
        Me.Controls.Add(Me.StockLookupButton)
        Me.Controls.Add(Me.DiscountLabel)
        Me.Controls.Add(Me.DepositButton)
        Me.Controls.Add(Me.RequestTotalButton)
        Me.Controls.Add(Me.DiscountPercentButton)
        Me.Controls.Add(Me.TotalButton)
        Me.Controls.Add(Me.DiscountAmountButton)
        Me.Controls.Add(Me.DiscountAmountTextBox)
        Me.Controls.Add(Me.FeeLabel)
        Me.Controls.Add(Me.PaymentButton)
        Me.Controls.Add(Me.PaymentAmountTextBox)
        Me.Controls.Add(Me.SubmitAmountButton)
        Me.Controls.Add(Me.DepartmentAmountTextBox)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject(Constants.ou()), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.Name = Constants.tl()
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = Constants.tm()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WeeklyReportButton As Button
    Friend WithEvents DailyReportButton As Button
    Friend WithEvents YearlyReportButton As Button
    Friend WithEvents ResetAmountButton As Button
    Friend WithEvents SessionButton As Button
    Friend WithEvents CurrencyLabel As Label
    Friend WithEvents BankPaymentComboBox As ComboBox
    Friend WithEvents BankLabel As Label
    Friend WithEvents DiscountCashButton As Button
    Friend WithEvents DiscountTransferButton As Button
    Friend WithEvents DiscountCardButton As Button
    Friend WithEvents StockLookupButton As Button
    Friend WithEvents DepositButton As Button
    Friend WithEvents DiscountPercentButton As Button
    Friend WithEvents DiscountAmountButton As Button
    Friend WithEvents PaymentAmountTextBox As TextBox
    Friend WithEvents DepartmentAmountTextBox As TextBox
    Friend WithEvents DepartmentLabel As Label
    Friend WithEvents PaymentButton As Button
    Friend WithEvents DiscountAmountTextBox As TextBox
    Friend WithEvents TotalButton As Button
    Friend WithEvents DiscountLabel As Label
    Friend WithEvents CommissionButton As Button
    Friend WithEvents FeeLabel As Label
    Friend WithEvents SubmitAmountButton As Button
    Friend WithEvents RequestTotalButton As Button
    Friend WithEvents ManualEntryButton As Button
    Friend WithEvents SaleDiscountTextBox As TextBox
    Friend WithEvents FeeButton As Button
    Friend Shadows WithEvents CancelButton As Button
    Friend WithEvents ReportOpenButton As Button
    Friend WithEvents ExportButton As Button
    Friend WithEvents SelectionButton As Button
    Friend WithEvents CommissionLabel As Label
    Friend WithEvents BankComboBox As ComboBox
    Friend WithEvents CurrencyComboBox As ComboBox
    Friend WithEvents RefreshRatesButton As Button
    Friend WithEvents ReceiptButton As Button
    Friend WithEvents CreditCalcButton As Button
    Friend WithEvents PrintReceiptButton As Button
    Friend WithEvents ResetTotalButton As Button
    Friend WithEvents ItemsListBox As ListBox
    Friend WithEvents TaxButton As Button
    Friend WithEvents ServiceChargeButton As Button
    Friend WithEvents CouponButton As Button
    Friend WithEvents SaleDiscountButton As Button
    Friend WithEvents PrintButton As Button
    Friend WithEvents BalanceButton As Button
End Class

Partial Class DiscountForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DiscountForm))
        Me.TxtOkcSerino = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.CmbPort = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Button54 = New System.Windows.Forms.Button()
        Me.TxtTutarOdeme = New System.Windows.Forms.TextBox()
        Me.TxtTutarDepartman = New System.Windows.Forms.TextBox()
        Me.TxtSira = New System.Windows.Forms.TextBox()
        Me.TxtSeri = New System.Windows.Forms.TextBox()
        Me.TxtMusteriPlaka = New System.Windows.Forms.TextBox()
        Me.TxtTcvdNo = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CmbKasiyerKod = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtKasiyerSifre = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.ListTab = New System.Windows.Forms.TabPage()
        Me.ActionButton52 = New System.Windows.Forms.Button()
        Me.Button51 = New System.Windows.Forms.Button()
        Me.ActionButton27 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.ConfirmButton = New System.Windows.Forms.Button()
        Me.ManagerPasswordBox = New System.Windows.Forms.TextBox()
        Me.ManagerPasswordLabel = New System.Windows.Forms.Label()
        Me.BrandComboBox = New System.Windows.Forms.ComboBox()
        Me.BrandLabel = New System.Windows.Forms.Label()
        Me.BackButton = New System.Windows.Forms.Button()
        Me.HelpButton = New System.Windows.Forms.Button()
        Me.ApplyButton = New System.Windows.Forms.Button()
        Me.AddButton = New System.Windows.Forms.Button()
        Me.ResetButton = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ActionButton43 = New System.Windows.Forms.Button()
        Me.ActionButton42 = New System.Windows.Forms.Button()
        Me.ActionButton41 = New System.Windows.Forms.Button()
        Me.ActionButton40 = New System.Windows.Forms.Button()
        Me.ActionButton39 = New System.Windows.Forms.Button()
        Me.TakistCombo = New System.Windows.Forms.ComboBox()
        Me.PaymentLabel = New System.Windows.Forms.Label()
        Me.PaymentMethodComboBox = New System.Windows.Forms.ComboBox()
        Me.BankPaymentLabel = New System.Windows.Forms.Label()
        Me.BankPaymentComboBox = New System.Windows.Forms.ComboBox()
        Me.NextButton = New System.Windows.Forms.Button()
        Me.ExitButton = New System.Windows.Forms.Button()
        Me.RefreshButton = New System.Windows.Forms.Button()
        Me.TxtTutarIndirim = New System.Windows.Forms.TextBox()
        Me.DiscountLabel = New System.Windows.Forms.Label()
        Me.DiscountAmountBox = New System.Windows.Forms.TextBox()
        Me.DiscountTab = New System.Windows.Forms.TabPage()
        Me.ActionButton50 = New System.Windows.Forms.Button()
        Me.ActionButton48 = New System.Windows.Forms.Button()
        Me.ActionButton47 = New System.Windows.Forms.Button()
        Me.ActionButton46 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.NoteTextBox = New System.Windows.Forms.TextBox()
        Me.ActionButton51 = New System.Windows.Forms.Button()
        Me.DeleteButton = New System.Windows.Forms.Button()
        Me.AmountTextBox = New System.Windows.Forms.TextBox()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.ReferenceTextBox = New System.Windows.Forms.TextBox()
        Me.ClearButton = New System.Windows.Forms.Button()
        Me.BankLabel = New System.Windows.Forms.Label()
        Me.StartDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.BankComboBox = New System.Windows.Forms.ComboBox()
        Me.CodeTextBox = New System.Windows.Forms.TextBox()
        Me.EditButton = New System.Windows.Forms.Button()
        Me.ReferenceLabel = New System.Windows.Forms.Label()
        Me.EndDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.CodeLabel = New System.Windows.Forms.Label()
        Me.StartDateLabel = New System.Windows.Forms.Label()
        Me.SearchButton = New System.Windows.Forms.Button()
        Me.AmountLabel = New System.Windows.Forms.Label()
        Me.NoteLabel = New System.Windows.Forms.Label()
        Me.ExportButton = New System.Windows.Forms.Button()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Button53 = New System.Windows.Forms.Button()
        Me.MersisTextBox = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.SicilnoTextBox = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.WebTextBox = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.VnoTextBox = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.ExtraInfoTextBox = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Baslik5TextBox = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Baslik4TextBox = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Baslik3TextBox = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Baslik2TextBox = New System.Windows.Forms.TextBox()
        Me.Baslik1TextBox = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.FisLimitTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.ActionButton49 = New System.Windows.Forms.Button()
        Me.Dep12CheckBox = New System.Windows.Forms.CheckBox()
        Me.Dep12TextBox = New System.Windows.Forms.TextBox()
        Me.Dep12ComboBox = New System.Windows.Forms.ComboBox()
        Me.Dep11CheckBox = New System.Windows.Forms.CheckBox()
        Me.Dep11TextBox = New System.Windows.Forms.TextBox()
        Me.Dep11ComboBox = New System.Windows.Forms.ComboBox()
        Me.Dep10CheckBox = New System.Windows.Forms.CheckBox()
        Me.Dep10TextBox = New System.Windows.Forms.TextBox()
        Me.Dep10ComboBox = New System.Windows.Forms.ComboBox()
        Me.Dep9CheckBox = New System.Windows.Forms.CheckBox()
        Me.Dep9TextBox = New System.Windows.Forms.TextBox()
        Me.Dep9ComboBox = New System.Windows.Forms.ComboBox()
        Me.Dep8CheckBox = New System.Windows.Forms.CheckBox()
        Me.Dep7CheckBox = New System.Windows.Forms.CheckBox()
        Me.Dep6CheckBox = New System.Windows.Forms.CheckBox()
        Me.Dep5CheckBox = New System.Windows.Forms.CheckBox()
        Me.Dep4CheckBox = New System.Windows.Forms.CheckBox()
        Me.Dep3CheckBox = New System.Windows.Forms.CheckBox()
        Me.Dep2CheckBox = New System.Windows.Forms.CheckBox()
        Me.Dep1CheckBox = New System.Windows.Forms.CheckBox()
        Me.CaptionLabel33 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.DepkaydetButton = New System.Windows.Forms.Button()
        Me.Dep8TextBox = New System.Windows.Forms.TextBox()
        Me.Dep8ComboBox = New System.Windows.Forms.ComboBox()
        Me.Dep7TextBox = New System.Windows.Forms.TextBox()
        Me.Dep7ComboBox = New System.Windows.Forms.ComboBox()
        Me.Dep6TextBox = New System.Windows.Forms.TextBox()
        Me.Dep6ComboBox = New System.Windows.Forms.ComboBox()
        Me.Dep5TextBox = New System.Windows.Forms.TextBox()
        Me.Dep5ComboBox = New System.Windows.Forms.ComboBox()
        Me.Dep4TextBox = New System.Windows.Forms.TextBox()
        Me.Dep4ComboBox = New System.Windows.Forms.ComboBox()
        Me.Dep3TextBox = New System.Windows.Forms.TextBox()
        Me.Dep3ComboBox = New System.Windows.Forms.ComboBox()
        Me.Dep2TextBox = New System.Windows.Forms.TextBox()
        Me.Dep2ComboBox = New System.Windows.Forms.ComboBox()
        Me.Dep1ComboBox = New System.Windows.Forms.ComboBox()
        Me.Dep1TextBox = New System.Windows.Forms.TextBox()
        Me.DependencyTab6 = New System.Windows.Forms.TabPage()
        Me.ActionButton45 = New System.Windows.Forms.Button()
        Me.ActionButton44 = New System.Windows.Forms.Button()
        Me.CaptionLabel41 = New System.Windows.Forms.Label()
        Me.CaptionLabel40 = New System.Windows.Forms.Label()
        Me.CaptionLabel39 = New System.Windows.Forms.Label()
        Me.CaptionLabel38 = New System.Windows.Forms.Label()
        Me.CaptionLabel37 = New System.Windows.Forms.Label()
        Me.CaptionLabel34 = New System.Windows.Forms.Label()
        Me.NoteBox12 = New System.Windows.Forms.TextBox()
        Me.NoteBox11 = New System.Windows.Forms.TextBox()
        Me.NoteBox10 = New System.Windows.Forms.TextBox()
        Me.NoteBox5 = New System.Windows.Forms.TextBox()
        Me.NoteBox4 = New System.Windows.Forms.TextBox()
        Me.NoteBox3 = New System.Windows.Forms.TextBox()
        Me.ItemList = New System.Windows.Forms.ListBox()
        Me.TabControl1.SuspendLayout()
        Me.ListTab.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.DiscountTab.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.DependencyTab6.SuspendLayout()
        Me.SuspendLayout()
        '
        'TxtOkcSerino
        '
        Me.TxtOkcSerino.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TxtOkcSerino.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TxtOkcSerino.ForeColor = System.Drawing.Color.Black
        Me.TxtOkcSerino.Location = New System.Drawing.Point(10, 142)
        Me.TxtOkcSerino.Name = Constants.bq()
        Me.TxtOkcSerino.Size = New System.Drawing.Size(196, 22)
        Me.TxtOkcSerino.TabIndex = 155
        Me.TxtOkcSerino.Text = Constants.br()
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Black
        Me.Label21.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(10, 114)
        Me.Label21.Name = Constants.bs()
        Me.Label21.Size = New System.Drawing.Size(195, 23)
        Me.Label21.TabIndex = 154
        Me.Label21.Text = Constants.bt()
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CmbPort
        '
        Me.CmbPort.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.CmbPort.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CmbPort.ForeColor = System.Drawing.Color.Black
        Me.CmbPort.FormattingEnabled = True
        Me.CmbPort.Items.AddRange(New Object() {Constants.bu(), Constants.bv(), Constants.bw(), Constants.bx(), Constants.bz(), Constants.ca(), Constants.cb(), Constants.cc(), Constants.cd(), Constants.ce()})
        Me.CmbPort.Location = New System.Drawing.Point(8, 85)
        Me.CmbPort.Name = Constants.cf()
        Me.CmbPort.Size = New System.Drawing.Size(196, 22)
        Me.CmbPort.TabIndex = 153
        Me.CmbPort.Text = Constants.cg()
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Black
        Me.Label15.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(10, 61)
        Me.Label15.Name = Constants.ch()
        Me.Label15.Size = New System.Drawing.Size(195, 23)
        Me.Label15.TabIndex = 152
        Me.Label15.Text = Constants.ci()
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button54
        '
        Me.Button54.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button54.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button54.ForeColor = System.Drawing.Color.Black
        Me.Button54.Location = New System.Drawing.Point(10, 169)
        Me.Button54.Name = Constants.cj()
        Me.Button54.Size = New System.Drawing.Size(97, 23)
        Me.Button54.TabIndex = 151
        Me.Button54.Text = Constants.ck()
        Me.Button54.UseVisualStyleBackColor = False
        '
        'TxtTutarOdeme
        '
        Me.TxtTutarOdeme.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TxtTutarOdeme.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TxtTutarOdeme.ForeColor = System.Drawing.Color.Black
        Me.TxtTutarOdeme.Location = New System.Drawing.Point(219, 32)
        Me.TxtTutarOdeme.Name = Constants.cl()
        Me.TxtTutarOdeme.Size = New System.Drawing.Size(195, 22)
        Me.TxtTutarOdeme.TabIndex = 265
        Me.TxtTutarOdeme.Text = Constants.cm()
        Me.TxtTutarOdeme.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtTutarDepartman
        '
        Me.TxtTutarDepartman.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TxtTutarDepartman.Location = New System.Drawing.Point(5, 32)
        Me.TxtTutarDepartman.Name = Constants.cn()
        Me.TxtTutarDepartman.Size = New System.Drawing.Size(195, 22)
        Me.TxtTutarDepartman.TabIndex = 258
        Me.TxtTutarDepartman.Text = Constants.co()
        Me.TxtTutarDepartman.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtSira
        '
        Me.TxtSira.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TxtSira.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TxtSira.ForeColor = System.Drawing.Color.Black
        Me.TxtSira.Location = New System.Drawing.Point(104, 354)
        Me.TxtSira.Name = Constants.cp()
        Me.TxtSira.Size = New System.Drawing.Size(103, 22)
        Me.TxtSira.TabIndex = 247
        Me.TxtSira.Text = Constants.cq()
        Me.TxtSira.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtSeri
        '
        Me.TxtSeri.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TxtSeri.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TxtSeri.ForeColor = System.Drawing.Color.Black
        Me.TxtSeri.Location = New System.Drawing.Point(10, 354)
        Me.TxtSeri.Name = Constants.cr()
        Me.TxtSeri.Size = New System.Drawing.Size(62, 22)
        Me.TxtSeri.TabIndex = 246
        Me.TxtSeri.Text = Constants.cs()
        '
        'TxtMusteriPlaka
        '
        Me.TxtMusteriPlaka.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TxtMusteriPlaka.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TxtMusteriPlaka.ForeColor = System.Drawing.Color.Black
        Me.TxtMusteriPlaka.Location = New System.Drawing.Point(10, 303)
        Me.TxtMusteriPlaka.Name = Constants.ct()
        Me.TxtMusteriPlaka.Size = New System.Drawing.Size(196, 22)
        Me.TxtMusteriPlaka.TabIndex = 244
        Me.TxtMusteriPlaka.Text = Constants.cu()
        '
        'TxtTcvdNo
        '
        Me.TxtTcvdNo.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TxtTcvdNo.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TxtTcvdNo.ForeColor = System.Drawing.Color.Black
        Me.TxtTcvdNo.Location = New System.Drawing.Point(10, 254)
        Me.TxtTcvdNo.Name = Constants.cv()
        Me.TxtTcvdNo.Size = New System.Drawing.Size(196, 22)
        Me.TxtTcvdNo.TabIndex = 242
        Me.TxtTcvdNo.Text = Constants.cw()
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Black
        Me.Label22.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(218, 7)
        Me.Label22.Name = Constants.cx()
        Me.Label22.Size = New System.Drawing.Size(195, 23)
        Me.Label22.TabIndex = 264
        Me.Label22.Text = Constants.cy()
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button10.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.Black
        Me.Button10.Location = New System.Drawing.Point(219, 116)
        Me.Button10.Name = Constants.cz()
        Me.Button10.Size = New System.Drawing.Size(195, 23)
        Me.Button10.TabIndex = 260
        Me.Button10.Text = Constants.da()
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button4.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Location = New System.Drawing.Point(219, 88)
        Me.Button4.Name = Constants.db()
        Me.Button4.Size = New System.Drawing.Size(195, 23)
        Me.Button4.TabIndex = 259
        Me.Button4.Text = Constants.dc()
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button37.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button37.ForeColor = System.Drawing.Color.Black
        Me.Button37.Location = New System.Drawing.Point(219, 195)
        Me.Button37.Name = Constants.dd()
        Me.Button37.Size = New System.Drawing.Size(195, 23)
        Me.Button37.TabIndex = 262
        Me.Button37.Text = Constants.de()
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button3.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button3.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button3.Location = New System.Drawing.Point(5, 60)
        Me.Button3.Name = Constants.df()
        Me.Button3.Size = New System.Drawing.Size(111, 23)
        Me.Button3.TabIndex = 248
        Me.Button3.Text = Constants.dg()
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button20.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button20.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button20.Location = New System.Drawing.Point(5, 90)
        Me.Button20.Name = Constants.dh()
        Me.Button20.Size = New System.Drawing.Size(111, 23)
        Me.Button20.TabIndex = 251
        Me.Button20.Text = Constants.di()
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button28.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button28.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button28.Location = New System.Drawing.Point(5, 115)
        Me.Button28.Name = Constants.dj()
        Me.Button28.Size = New System.Drawing.Size(111, 23)
        Me.Button28.TabIndex = 252
        Me.Button28.Text = Constants.dk()
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button29.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button29.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button29.Location = New System.Drawing.Point(5, 144)
        Me.Button29.Name = Constants.dl()
        Me.Button29.Size = New System.Drawing.Size(111, 23)
        Me.Button29.TabIndex = 253
        Me.Button29.Text = Constants.dm()
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button30.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button30.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button30.Location = New System.Drawing.Point(5, 169)
        Me.Button30.Name = Constants.dn()
        Me.Button30.Size = New System.Drawing.Size(111, 23)
        Me.Button30.TabIndex = 254
        Me.Button30.Text = Constants.dp()
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button9.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.Black
        Me.Button9.Location = New System.Drawing.Point(219, 60)
        Me.Button9.Name = Constants.dq()
        Me.Button9.Size = New System.Drawing.Size(195, 23)
        Me.Button9.TabIndex = 250
        Me.Button9.Text = Constants.dr()
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button6.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button6.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button6.Location = New System.Drawing.Point(4, 259)
        Me.Button6.Name = Constants.ds()
        Me.Button6.Size = New System.Drawing.Size(195, 23)
        Me.Button6.TabIndex = 249
        Me.Button6.Text = Constants.dt()
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Black
        Me.Label6.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(7, 7)
        Me.Label6.Name = Constants.du()
        Me.Label6.Size = New System.Drawing.Size(195, 23)
        Me.Label6.TabIndex = 257
        Me.Label6.Text = Constants.dv()
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Black
        Me.Label23.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(10, 328)
        Me.Label23.Name = Constants.dw()
        Me.Label23.Size = New System.Drawing.Size(195, 23)
        Me.Label23.TabIndex = 245
        Me.Label23.Text = Constants.dx()
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button2.Location = New System.Drawing.Point(216, 135)
        Me.Button2.Name = Constants.dy()
        Me.Button2.Size = New System.Drawing.Size(195, 23)
        Me.Button2.TabIndex = 235
        Me.Button2.Text = Constants.dz()
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button5.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button5.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button5.Location = New System.Drawing.Point(216, 188)
        Me.Button5.Name = Constants.ea()
        Me.Button5.Size = New System.Drawing.Size(195, 23)
        Me.Button5.TabIndex = 238
        Me.Button5.Text = Constants.eb()
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button15.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button15.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button15.Location = New System.Drawing.Point(216, 217)
        Me.Button15.Name = Constants.ec()
        Me.Button15.Size = New System.Drawing.Size(195, 23)
        Me.Button15.TabIndex = 237
        Me.Button15.Text = Constants.ed()
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button12.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button12.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button12.Location = New System.Drawing.Point(216, 160)
        Me.Button12.Name = Constants.ee()
        Me.Button12.Size = New System.Drawing.Size(195, 23)
        Me.Button12.TabIndex = 239
        Me.Button12.Text = Constants.ef()
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Black
        Me.Label13.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(9, 278)
        Me.Label13.Name = Constants.eg()
        Me.Label13.Size = New System.Drawing.Size(195, 23)
        Me.Label13.TabIndex = 243
        Me.Label13.Text = Constants.eh()
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Black
        Me.Label10.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(10, 229)
        Me.Label10.Name = Constants.ei()
        Me.Label10.Size = New System.Drawing.Size(195, 23)
        Me.Label10.TabIndex = 241
        Me.Label10.Text = Constants.ej()
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(216, 106)
        Me.Button1.Name = Constants.ek()
        Me.Button1.Size = New System.Drawing.Size(97, 23)
        Me.Button1.TabIndex = 273
        Me.Button1.Text = Constants.el()
        Me.Button1.UseVisualStyleBackColor = False
        '
        'CmbKasiyerKod
        '
        Me.CmbKasiyerKod.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.CmbKasiyerKod.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CmbKasiyerKod.ForeColor = System.Drawing.Color.Black
        Me.CmbKasiyerKod.FormattingEnabled = True
        Me.CmbKasiyerKod.Items.AddRange(New Object() {Constants.cm(), Constants.co(), Constants.em(), Constants.en(), Constants.eo()})
        Me.CmbKasiyerKod.Location = New System.Drawing.Point(216, 29)
        Me.CmbKasiyerKod.Name = Constants.ep()
        Me.CmbKasiyerKod.Size = New System.Drawing.Size(196, 22)
        Me.CmbKasiyerKod.TabIndex = 275
        Me.CmbKasiyerKod.Text = Constants.cm()
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Black
        Me.Label4.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(216, 7)
        Me.Label4.Name = Constants.eq()
        Me.Label4.Size = New System.Drawing.Size(195, 20)
        Me.Label4.TabIndex = 274
        Me.Label4.Text = Constants.er()
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtKasiyerSifre
        '
        Me.TxtKasiyerSifre.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TxtKasiyerSifre.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TxtKasiyerSifre.ForeColor = System.Drawing.Color.Black
        Me.TxtKasiyerSifre.Location = New System.Drawing.Point(216, 78)
        Me.TxtKasiyerSifre.Name = Constants.es()
        Me.TxtKasiyerSifre.Size = New System.Drawing.Size(196, 22)
        Me.TxtKasiyerSifre.TabIndex = 277
        Me.TxtKasiyerSifre.Text = Constants.et()
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Black
        Me.Label5.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(216, 53)
        Me.Label5.Name = Constants.eu()
        Me.Label5.Size = New System.Drawing.Size(195, 23)
        Me.Label5.TabIndex = 276
        Me.Label5.Text = Constants.ev()
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button36.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button36.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button36.Location = New System.Drawing.Point(4, 230)
        Me.Button36.Name = Constants.ew()
        Me.Button36.Size = New System.Drawing.Size(195, 23)
        Me.Button36.TabIndex = 286
        Me.Button36.Text = Constants.ex()
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Black
        Me.Label17.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(7, 313)
        Me.Label17.Name = Constants.ey()
        Me.Label17.Size = New System.Drawing.Size(195, 23)
        Me.Label17.TabIndex = 291
        Me.Label17.Text = Constants.ez()
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button32.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button32.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button32.Location = New System.Drawing.Point(7, 364)
        Me.Button32.Name = Constants.fa()
        Me.Button32.Size = New System.Drawing.Size(195, 23)
        Me.Button32.TabIndex = 287
        Me.Button32.Text = Constants.fb()
        Me.Button32.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button33.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button33.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button33.Location = New System.Drawing.Point(7, 389)
        Me.Button33.Name = Constants.fc()
        Me.Button33.Size = New System.Drawing.Size(195, 23)
        Me.Button33.TabIndex = 288
        Me.Button33.Text = Constants.fd()
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button35.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button35.ForeColor = System.Drawing.Color.Black
        Me.Button35.Location = New System.Drawing.Point(220, 367)
        Me.Button35.Name = Constants.fe()
        Me.Button35.Size = New System.Drawing.Size(195, 23)
        Me.Button35.TabIndex = 289
        Me.Button35.Text = Constants.ff()
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button34.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button34.ForeColor = System.Drawing.Color.Black
        Me.Button34.Location = New System.Drawing.Point(220, 393)
        Me.Button34.Name = Constants.fg()
        Me.Button34.Size = New System.Drawing.Size(195, 23)
        Me.Button34.TabIndex = 290
        Me.Button34.Text = Constants.fh()
        Me.Button34.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.ListTab)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.DiscountTab)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.DependencyTab6)
        Me.TabControl1.Font = New System.Drawing.Font(Constants.bp(), 9.0!)
        Me.TabControl1.Location = New System.Drawing.Point(4, 11)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TabControl1.Name = Constants.fi()
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(421, 487)
        Me.TabControl1.TabIndex = 294
        '
        'ListTab
        '
        Me.ListTab.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ListTab.Controls.Add(Me.ActionButton52)
        Me.ListTab.Controls.Add(Me.Button51)
        Me.ListTab.Controls.Add(Me.ActionButton27)
        Me.ListTab.Controls.Add(Me.CheckBox1)
        Me.ListTab.Controls.Add(Me.CloseButton)
        Me.ListTab.Controls.Add(Me.ConfirmButton)
        Me.ListTab.Controls.Add(Me.ManagerPasswordBox)
        Me.ListTab.Controls.Add(Me.ManagerPasswordLabel)
        Me.ListTab.Controls.Add(Me.BrandComboBox)
        Me.ListTab.Controls.Add(Me.BrandLabel)
        Me.ListTab.Controls.Add(Me.BackButton)
        Me.ListTab.Controls.Add(Me.HelpButton)
        Me.ListTab.Controls.Add(Me.ApplyButton)
        Me.ListTab.Controls.Add(Me.Label15)
        Me.ListTab.Controls.Add(Me.CmbPort)
        Me.ListTab.Controls.Add(Me.Label21)
        Me.ListTab.Controls.Add(Me.TxtOkcSerino)
        Me.ListTab.Controls.Add(Me.Button1)
        Me.ListTab.Controls.Add(Me.Label4)
        Me.ListTab.Controls.Add(Me.CmbKasiyerKod)
        Me.ListTab.Controls.Add(Me.Label5)
        Me.ListTab.Controls.Add(Me.AddButton)
        Me.ListTab.Controls.Add(Me.TxtKasiyerSifre)
        Me.ListTab.Controls.Add(Me.Button54)
        Me.ListTab.Controls.Add(Me.Button5)
        Me.ListTab.Controls.Add(Me.Label10)
        Me.ListTab.Controls.Add(Me.Button12)
        Me.ListTab.Controls.Add(Me.TxtTcvdNo)
        Me.ListTab.Controls.Add(Me.Label13)
        Me.ListTab.Controls.Add(Me.Button15)
        Me.ListTab.Controls.Add(Me.TxtMusteriPlaka)
        Me.ListTab.Controls.Add(Me.Button2)
        Me.ListTab.Controls.Add(Me.TxtSira)
        Me.ListTab.Controls.Add(Me.Label23)
        Me.ListTab.Controls.Add(Me.TxtSeri)
        Me.ListTab.Controls.Add(Me.ResetButton)
        Me.ListTab.Font = New System.Drawing.Font(Constants.bp(), 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ListTab.ForeColor = System.Drawing.Color.Black
        Me.ListTab.Location = New System.Drawing.Point(4, 23)
        Me.ListTab.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.ListTab.Name = Constants.fj()
        Me.ListTab.Padding = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.ListTab.Size = New System.Drawing.Size(413, 460)
        Me.ListTab.TabIndex = 0
        Me.ListTab.Text = Constants.fk()
        '
        'ActionButton52
        '
        Me.ActionButton52.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ActionButton52.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ActionButton52.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ActionButton52.Location = New System.Drawing.Point(218, 416)
        Me.ActionButton52.Name = Constants.fl()
        Me.ActionButton52.Size = New System.Drawing.Size(195, 23)
        Me.ActionButton52.TabIndex = 308
        Me.ActionButton52.Text = Constants.fm()
        Me.ActionButton52.UseVisualStyleBackColor = False
        '
        'Button51
        '
        Me.Button51.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button51.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button51.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button51.Location = New System.Drawing.Point(216, 387)
        Me.Button51.Name = Constants.fn()
        Me.Button51.Size = New System.Drawing.Size(195, 23)
        Me.Button51.TabIndex = 307
        Me.Button51.Text = Constants.fo()
        Me.Button51.UseVisualStyleBackColor = False
        '
        'ActionButton27
        '
        Me.ActionButton27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ActionButton27.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ActionButton27.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ActionButton27.Location = New System.Drawing.Point(8, 419)
        Me.ActionButton27.Name = Constants.fp()
        Me.ActionButton27.Size = New System.Drawing.Size(195, 23)
        Me.ActionButton27.TabIndex = 299
        Me.ActionButton27.Text = Constants.fq()
        Me.ActionButton27.UseVisualStyleBackColor = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(13, 387)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.CheckBox1.Name = Constants.fr()
        Me.CheckBox1.Size = New System.Drawing.Size(132, 22)
        Me.CheckBox1.TabIndex = 298
        Me.CheckBox1.Text = Constants.fs()
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CloseButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CloseButton.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.CloseButton.Location = New System.Drawing.Point(216, 245)
        Me.CloseButton.Name = Constants.ft()
        Me.CloseButton.Size = New System.Drawing.Size(195, 23)
        Me.CloseButton.TabIndex = 297
        Me.CloseButton.Text = Constants.fu()
        Me.CloseButton.UseVisualStyleBackColor = False
        '
        'ConfirmButton
        '
        Me.ConfirmButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ConfirmButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ConfirmButton.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ConfirmButton.Location = New System.Drawing.Point(216, 357)
        Me.ConfirmButton.Name = Constants.fv()
        Me.ConfirmButton.Size = New System.Drawing.Size(195, 23)
        Me.ConfirmButton.TabIndex = 296
        Me.ConfirmButton.Text = Constants.fw()
        Me.ConfirmButton.UseVisualStyleBackColor = False
        '
        'ManagerPasswordBox
        '
        Me.ManagerPasswordBox.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ManagerPasswordBox.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ManagerPasswordBox.ForeColor = System.Drawing.Color.Black
        Me.ManagerPasswordBox.Location = New System.Drawing.Point(113, 194)
        Me.ManagerPasswordBox.Name = Constants.fx()
        Me.ManagerPasswordBox.Size = New System.Drawing.Size(88, 22)
        Me.ManagerPasswordBox.TabIndex = 295
        Me.ManagerPasswordBox.Text = Constants.et()
        '
        'ManagerPasswordLabel
        '
        Me.ManagerPasswordLabel.BackColor = System.Drawing.Color.Black
        Me.ManagerPasswordLabel.Font = New System.Drawing.Font(Constants.bp(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ManagerPasswordLabel.ForeColor = System.Drawing.Color.White
        Me.ManagerPasswordLabel.Location = New System.Drawing.Point(8, 194)
        Me.ManagerPasswordLabel.Name = Constants.fy()
        Me.ManagerPasswordLabel.Size = New System.Drawing.Size(99, 23)
        Me.ManagerPasswordLabel.TabIndex = 294
        Me.ManagerPasswordLabel.Text = Constants.fz()
        Me.ManagerPasswordLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BrandComboBox
        '
        Me.BrandComboBox.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BrandComboBox.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BrandComboBox.ForeColor = System.Drawing.Color.Black
        Me.BrandComboBox.FormattingEnabled = True
        Me.BrandComboBox.Items.AddRange(New Object() {Constants.ga(), Constants.gb(), Constants.gc(), Constants.gd(), Constants.ge(), Constants.gf()})
        Me.BrandComboBox.Location = New System.Drawing.Point(9, 36)
        Me.BrandComboBox.Name = Constants.gg()
        Me.BrandComboBox.Size = New System.Drawing.Size(196, 22)
        Me.BrandComboBox.TabIndex = 293
        '
        'BrandLabel
        '
        Me.BrandLabel.BackColor = System.Drawing.Color.Black
        Me.BrandLabel.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BrandLabel.ForeColor = System.Drawing.Color.White
        Me.BrandLabel.Location = New System.Drawing.Point(10, 7)
        Me.BrandLabel.Name = Constants.gh()
        Me.BrandLabel.Size = New System.Drawing.Size(195, 23)
        Me.BrandLabel.TabIndex = 292
        Me.BrandLabel.Text = Constants.gi()
        Me.BrandLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BackButton
        '
        Me.BackButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BackButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BackButton.ForeColor = System.Drawing.Color.Black
        Me.BackButton.Location = New System.Drawing.Point(319, 107)
        Me.BackButton.Name = Constants.gj()
        Me.BackButton.Size = New System.Drawing.Size(94, 23)
        Me.BackButton.TabIndex = 291
        Me.BackButton.Text = Constants.gk()
        Me.BackButton.UseVisualStyleBackColor = False
        '
        'HelpButton
        '
        Me.HelpButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.HelpButton.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.HelpButton.Location = New System.Drawing.Point(216, 328)
        Me.HelpButton.Name = Constants.gl()
        Me.HelpButton.Size = New System.Drawing.Size(195, 23)
        Me.HelpButton.TabIndex = 290
        Me.HelpButton.Text = Constants.gm()
        Me.HelpButton.UseVisualStyleBackColor = False
        '
        'ApplyButton
        '
        Me.ApplyButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ApplyButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ApplyButton.ForeColor = System.Drawing.Color.Black
        Me.ApplyButton.Location = New System.Drawing.Point(113, 169)
        Me.ApplyButton.Name = Constants.gn()
        Me.ApplyButton.Size = New System.Drawing.Size(91, 23)
        Me.ApplyButton.TabIndex = 289
        Me.ApplyButton.Text = Constants.go()
        Me.ApplyButton.UseVisualStyleBackColor = False
        '
        'AddButton
        '
        Me.AddButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AddButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.AddButton.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.AddButton.Location = New System.Drawing.Point(216, 303)
        Me.AddButton.Name = Constants.gp()
        Me.AddButton.Size = New System.Drawing.Size(195, 23)
        Me.AddButton.TabIndex = 281
        Me.AddButton.Text = Constants.gq()
        Me.AddButton.UseVisualStyleBackColor = False
        '
        'ResetButton
        '
        Me.ResetButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ResetButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ResetButton.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ResetButton.Location = New System.Drawing.Point(216, 273)
        Me.ResetButton.Name = Constants.gr()
        Me.ResetButton.Size = New System.Drawing.Size(195, 23)
        Me.ResetButton.TabIndex = 288
        Me.ResetButton.Text = Constants.gs()
        Me.ResetButton.UseVisualStyleBackColor = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.ActionButton43)
        Me.TabPage2.Controls.Add(Me.ActionButton42)
        Me.TabPage2.Controls.Add(Me.ActionButton41)
        Me.TabPage2.Controls.Add(Me.ActionButton40)
        Me.TabPage2.Controls.Add(Me.ActionButton39)
        Me.TabPage2.Controls.Add(Me.TakistCombo)
        Me.TabPage2.Controls.Add(Me.PaymentLabel)
        Me.TabPage2.Controls.Add(Me.PaymentMethodComboBox)
        Me.TabPage2.Controls.Add(Me.BankPaymentLabel)
        Me.TabPage2.Controls.Add(Me.BankPaymentComboBox)
        Me.TabPage2.Controls.Add(Me.NextButton)
        Me.TabPage2.Controls.Add(Me.ExitButton)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.Button30)
        Me.TabPage2.Controls.Add(Me.Button29)
        Me.TabPage2.Controls.Add(Me.Button28)
        Me.TabPage2.Controls.Add(Me.Button32)
        Me.TabPage2.Controls.Add(Me.Button33)
        Me.TabPage2.Controls.Add(Me.Button3)
        Me.TabPage2.Controls.Add(Me.Button20)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.TxtTutarOdeme)
        Me.TabPage2.Controls.Add(Me.Button37)
        Me.TabPage2.Controls.Add(Me.TxtTutarDepartman)
        Me.TabPage2.Controls.Add(Me.Button4)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.RefreshButton)
        Me.TabPage2.Controls.Add(Me.Button10)
        Me.TabPage2.Controls.Add(Me.TxtTutarIndirim)
        Me.TabPage2.Controls.Add(Me.Button9)
        Me.TabPage2.Controls.Add(Me.Button6)
        Me.TabPage2.Controls.Add(Me.DiscountLabel)
        Me.TabPage2.Controls.Add(Me.Button34)
        Me.TabPage2.Controls.Add(Me.Button36)
        Me.TabPage2.Controls.Add(Me.DiscountAmountBox)
        Me.TabPage2.Controls.Add(Me.Button35)
        Me.TabPage2.Font = New System.Drawing.Font(Constants.bp(), 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TabPage2.ForeColor = System.Drawing.Color.Black
        Me.TabPage2.Location = New System.Drawing.Point(4, 23)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TabPage2.Name = Constants.gt()
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TabPage2.Size = New System.Drawing.Size(413, 460)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = Constants.gu()
        '
        'ActionButton43
        '
        Me.ActionButton43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ActionButton43.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ActionButton43.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ActionButton43.Location = New System.Drawing.Point(124, 169)
        Me.ActionButton43.Name = Constants.gv()
        Me.ActionButton43.Size = New System.Drawing.Size(78, 23)
        Me.ActionButton43.TabIndex = 310
        Me.ActionButton43.Text = Constants.gw()
        Me.ActionButton43.UseVisualStyleBackColor = False
        '
        'ActionButton42
        '
        Me.ActionButton42.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ActionButton42.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ActionButton42.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ActionButton42.Location = New System.Drawing.Point(124, 144)
        Me.ActionButton42.Name = Constants.gx()
        Me.ActionButton42.Size = New System.Drawing.Size(78, 23)
        Me.ActionButton42.TabIndex = 309
        Me.ActionButton42.Text = Constants.gw()
        Me.ActionButton42.UseVisualStyleBackColor = False
        '
        'ActionButton41
        '
        Me.ActionButton41.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ActionButton41.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ActionButton41.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ActionButton41.Location = New System.Drawing.Point(124, 115)
        Me.ActionButton41.Name = Constants.gy()
        Me.ActionButton41.Size = New System.Drawing.Size(78, 23)
        Me.ActionButton41.TabIndex = 308
        Me.ActionButton41.Text = Constants.gz()
        Me.ActionButton41.UseVisualStyleBackColor = False
        '
        'ActionButton40
        '
        Me.ActionButton40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ActionButton40.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ActionButton40.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ActionButton40.Location = New System.Drawing.Point(124, 89)
        Me.ActionButton40.Name = Constants.ha()
        Me.ActionButton40.Size = New System.Drawing.Size(78, 23)
        Me.ActionButton40.TabIndex = 307
        Me.ActionButton40.Text = Constants.hb()
        Me.ActionButton40.UseVisualStyleBackColor = False
        '
        'ActionButton39
        '
        Me.ActionButton39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ActionButton39.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ActionButton39.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ActionButton39.Location = New System.Drawing.Point(122, 60)
        Me.ActionButton39.Name = Constants.hc()
        Me.ActionButton39.Size = New System.Drawing.Size(78, 23)
        Me.ActionButton39.TabIndex = 306
        Me.ActionButton39.Text = Constants.hd()
        Me.ActionButton39.UseVisualStyleBackColor = False
        '
        'TakistCombo
        '
        Me.TakistCombo.Font = New System.Drawing.Font(Constants.bp(), 9.0!)
        Me.TakistCombo.FormattingEnabled = True
        Me.TakistCombo.Items.AddRange(New Object() {Constants.cm(), Constants.co(), Constants.em(), Constants.en(), Constants.eo(), Constants.he(), Constants.hf(), Constants.hg(), Constants.hh(), Constants.hi(), Constants.hj(), Constants.hk(), Constants.hl()})
        Me.TakistCombo.Location = New System.Drawing.Point(221, 172)
        Me.TakistCombo.Name = Constants.hm()
        Me.TakistCombo.Size = New System.Drawing.Size(88, 22)
        Me.TakistCombo.TabIndex = 305
        Me.TakistCombo.Text = Constants.cm()
        '
        'PaymentLabel
        '
        Me.PaymentLabel.BackColor = System.Drawing.Color.Black
        Me.PaymentLabel.Font = New System.Drawing.Font(Constants.bp(), 9.0!)
        Me.PaymentLabel.ForeColor = System.Drawing.Color.White
        Me.PaymentLabel.Location = New System.Drawing.Point(219, 221)
        Me.PaymentLabel.Name = Constants.hn()
        Me.PaymentLabel.Size = New System.Drawing.Size(195, 23)
        Me.PaymentLabel.TabIndex = 303
        Me.PaymentLabel.Text = Constants.ho()
        Me.PaymentLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PaymentMethodComboBox
        '
        Me.PaymentMethodComboBox.Font = New System.Drawing.Font(Constants.bp(), 9.0!)
        Me.PaymentMethodComboBox.FormattingEnabled = True
        Me.PaymentMethodComboBox.Items.AddRange(New Object() {Constants.cm(), Constants.co(), Constants.em(), Constants.en(), Constants.eo(), Constants.he(), Constants.hf(), Constants.hg(), Constants.hh()})
        Me.PaymentMethodComboBox.Location = New System.Drawing.Point(218, 249)
        Me.PaymentMethodComboBox.Name = Constants.hp()
        Me.PaymentMethodComboBox.Size = New System.Drawing.Size(195, 22)
        Me.PaymentMethodComboBox.TabIndex = 304
        Me.PaymentMethodComboBox.Text = Constants.cm()
        '
        'BankPaymentLabel
        '
        Me.BankPaymentLabel.BackColor = System.Drawing.Color.Black
        Me.BankPaymentLabel.Font = New System.Drawing.Font(Constants.bp(), 9.0!)
        Me.BankPaymentLabel.ForeColor = System.Drawing.Color.White
        Me.BankPaymentLabel.Location = New System.Drawing.Point(220, 144)
        Me.BankPaymentLabel.Name = Constants.hq()
        Me.BankPaymentLabel.Size = New System.Drawing.Size(195, 23)
        Me.BankPaymentLabel.TabIndex = 301
        Me.BankPaymentLabel.Text = Constants.ho()
        Me.BankPaymentLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BankPaymentComboBox
        '
        Me.BankPaymentComboBox.Font = New System.Drawing.Font(Constants.bp(), 9.0!)
        Me.BankPaymentComboBox.FormattingEnabled = True
        Me.BankPaymentComboBox.Items.AddRange(New Object() {Constants.cm(), Constants.co(), Constants.em(), Constants.en(), Constants.eo(), Constants.he(), Constants.hf(), Constants.hg(), Constants.hh()})
        Me.BankPaymentComboBox.Location = New System.Drawing.Point(315, 172)
        Me.BankPaymentComboBox.Name = Constants.hr()
        Me.BankPaymentComboBox.Size = New System.Drawing.Size(99, 22)
        Me.BankPaymentComboBox.TabIndex = 302
        Me.BankPaymentComboBox.Text = Constants.cm()
        '
        'NextButton
        '
        Me.NextButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NextButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.NextButton.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.NextButton.Location = New System.Drawing.Point(4, 288)
        Me.NextButton.Name = Constants.hs()
        Me.NextButton.Size = New System.Drawing.Size(195, 23)
        Me.NextButton.TabIndex = 300
        Me.NextButton.Text = Constants.ht()
        Me.NextButton.UseVisualStyleBackColor = False
        '
        'ExitButton
        '
        Me.ExitButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ExitButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ExitButton.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ExitButton.Location = New System.Drawing.Point(5, 201)
        Me.ExitButton.Name = Constants.hu()
        Me.ExitButton.Size = New System.Drawing.Size(195, 23)
        Me.ExitButton.TabIndex = 299
        Me.ExitButton.Text = Constants.hv()
        Me.ExitButton.UseVisualStyleBackColor = False
        '
        'RefreshButton
        '
        Me.RefreshButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RefreshButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.RefreshButton.ForeColor = System.Drawing.Color.Black
        Me.RefreshButton.Location = New System.Drawing.Point(218, 271)
        Me.RefreshButton.Name = Constants.hw()
        Me.RefreshButton.Size = New System.Drawing.Size(195, 23)
        Me.RefreshButton.TabIndex = 298
        Me.RefreshButton.Text = Constants.hx()
        Me.RefreshButton.UseVisualStyleBackColor = False
        '
        'TxtTutarIndirim
        '
        Me.TxtTutarIndirim.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TxtTutarIndirim.Location = New System.Drawing.Point(5, 337)
        Me.TxtTutarIndirim.Name = Constants.hy()
        Me.TxtTutarIndirim.Size = New System.Drawing.Size(195, 22)
        Me.TxtTutarIndirim.TabIndex = 294
        Me.TxtTutarIndirim.Text = Constants.cm()
        Me.TxtTutarIndirim.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DiscountLabel
        '
        Me.DiscountLabel.BackColor = System.Drawing.Color.Black
        Me.DiscountLabel.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DiscountLabel.ForeColor = System.Drawing.Color.White
        Me.DiscountLabel.Location = New System.Drawing.Point(220, 313)
        Me.DiscountLabel.Name = Constants.hz()
        Me.DiscountLabel.Size = New System.Drawing.Size(195, 23)
        Me.DiscountLabel.TabIndex = 291
        Me.DiscountLabel.Text = Constants.ia()
        Me.DiscountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DiscountAmountBox
        '
        Me.DiscountAmountBox.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.DiscountAmountBox.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DiscountAmountBox.ForeColor = System.Drawing.Color.Black
        Me.DiscountAmountBox.Location = New System.Drawing.Point(220, 339)
        Me.DiscountAmountBox.Name = Constants.ib()
        Me.DiscountAmountBox.Size = New System.Drawing.Size(195, 22)
        Me.DiscountAmountBox.TabIndex = 295
        Me.DiscountAmountBox.Text = Constants.cm()
        Me.DiscountAmountBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DiscountTab
        '
        Me.DiscountTab.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DiscountTab.Controls.Add(Me.ActionButton50)
        Me.DiscountTab.Controls.Add(Me.ActionButton48)
        Me.DiscountTab.Controls.Add(Me.ActionButton47)
        Me.DiscountTab.Controls.Add(Me.ActionButton46)
        Me.DiscountTab.Controls.Add(Me.Button31)
        Me.DiscountTab.Controls.Add(Me.TextBox1)
        Me.DiscountTab.Controls.Add(Me.TextBox2)
        Me.DiscountTab.Controls.Add(Me.NoteTextBox)
        Me.DiscountTab.Controls.Add(Me.ActionButton51)
        Me.DiscountTab.Controls.Add(Me.DeleteButton)
        Me.DiscountTab.Controls.Add(Me.AmountTextBox)
        Me.DiscountTab.Controls.Add(Me.CancelButton)
        Me.DiscountTab.Controls.Add(Me.ReferenceTextBox)
        Me.DiscountTab.Controls.Add(Me.ClearButton)
        Me.DiscountTab.Controls.Add(Me.BankLabel)
        Me.DiscountTab.Controls.Add(Me.StartDatePicker)
        Me.DiscountTab.Controls.Add(Me.BankComboBox)
        Me.DiscountTab.Controls.Add(Me.CodeTextBox)
        Me.DiscountTab.Controls.Add(Me.EditButton)
        Me.DiscountTab.Controls.Add(Me.ReferenceLabel)
        Me.DiscountTab.Controls.Add(Me.EndDatePicker)
        Me.DiscountTab.Controls.Add(Me.SaveButton)
        Me.DiscountTab.Controls.Add(Me.CodeLabel)
        Me.DiscountTab.Controls.Add(Me.StartDateLabel)
        Me.DiscountTab.Controls.Add(Me.SearchButton)
        Me.DiscountTab.Controls.Add(Me.AmountLabel)
        Me.DiscountTab.Controls.Add(Me.NoteLabel)
        Me.DiscountTab.Controls.Add(Me.ExportButton)
        Me.DiscountTab.Font = New System.Drawing.Font(Constants.bp(), 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DiscountTab.Location = New System.Drawing.Point(4, 23)
        Me.DiscountTab.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.DiscountTab.Name = Constants.ic()
        Me.DiscountTab.Padding = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.DiscountTab.Size = New System.Drawing.Size(413, 460)
        Me.DiscountTab.TabIndex = 4
        Me.DiscountTab.Text = Constants.id()
        '
        'ActionButton50
        '
        Me.ActionButton50.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ActionButton50.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ActionButton50.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ActionButton50.Location = New System.Drawing.Point(221, 341)
        Me.ActionButton50.Name = Constants.ie()
        Me.ActionButton50.Size = New System.Drawing.Size(192, 23)
        Me.ActionButton50.TabIndex = 305
        Me.ActionButton50.Text = Constants.ig()
        Me.ActionButton50.UseVisualStyleBackColor = False
        '
        'ActionButton48
        '
        Me.ActionButton48.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ActionButton48.Font = New System.Drawing.Font(Constants.bp(), 9.0!)
        Me.ActionButton48.ForeColor = System.Drawing.Color.Black
        Me.ActionButton48.Location = New System.Drawing.Point(222, 312)
        Me.ActionButton48.Name = Constants.ih()
        Me.ActionButton48.Size = New System.Drawing.Size(190, 23)
        Me.ActionButton48.TabIndex = 253
        Me.ActionButton48.Text = Constants.ii()
        Me.ActionButton48.UseVisualStyleBackColor = False
        '
        'ActionButton47
        '
        Me.ActionButton47.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ActionButton47.Font = New System.Drawing.Font(Constants.bp(), 9.0!)
        Me.ActionButton47.ForeColor = System.Drawing.Color.Black
        Me.ActionButton47.Location = New System.Drawing.Point(222, 284)
        Me.ActionButton47.Name = Constants.ij()
        Me.ActionButton47.Size = New System.Drawing.Size(190, 23)
        Me.ActionButton47.TabIndex = 252
        Me.ActionButton47.Text = Constants.ik()
        Me.ActionButton47.UseVisualStyleBackColor = False
        '
        'ActionButton46
        '
        Me.ActionButton46.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ActionButton46.Font = New System.Drawing.Font(Constants.bp(), 9.0!)
        Me.ActionButton46.ForeColor = System.Drawing.Color.Black
        Me.ActionButton46.Location = New System.Drawing.Point(221, 256)
        Me.ActionButton46.Name = Constants.il()
        Me.ActionButton46.Size = New System.Drawing.Size(190, 23)
        Me.ActionButton46.TabIndex = 251
        Me.ActionButton46.Text = Constants.im()
        Me.ActionButton46.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button31.Font = New System.Drawing.Font(Constants.bp(), 9.0!)
        Me.Button31.ForeColor = System.Drawing.Color.Black
        Me.Button31.Location = New System.Drawing.Point(9, 283)
        Me.Button31.Name = Constants.io()
        Me.Button31.Size = New System.Drawing.Size(195, 23)
        Me.Button31.TabIndex = 250
        Me.Button31.Text = Constants.ip()
        Me.Button31.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font(Constants.bp(), 9.0!)
        Me.TextBox1.Location = New System.Drawing.Point(323, 85)
        Me.TextBox1.Name = Constants.iq()
        Me.TextBox1.Size = New System.Drawing.Size(92, 22)
        Me.TextBox1.TabIndex = 249
        Me.TextBox1.Text = Constants.en()
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font(Constants.bp(), 9.0!)
        Me.TextBox2.Location = New System.Drawing.Point(219, 85)
        Me.TextBox2.Name = Constants.ir()
        Me.TextBox2.Size = New System.Drawing.Size(92, 22)
        Me.TextBox2.TabIndex = 248
        Me.TextBox2.Text = Constants.co()
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NoteTextBox
        '
        Me.NoteTextBox.Font = New System.Drawing.Font(Constants.bp(), 9.0!)
        Me.NoteTextBox.Location = New System.Drawing.Point(326, 234)
        Me.NoteTextBox.Name = Constants.it()
        Me.NoteTextBox.Size = New System.Drawing.Size(89, 22)
        Me.NoteTextBox.TabIndex = 243
        Me.NoteTextBox.Text = Constants.co()
        Me.NoteTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ActionButton51
        '
        Me.ActionButton51.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ActionButton51.Font = New System.Drawing.Font(Constants.bp(), 9.0!)
        Me.ActionButton51.ForeColor = System.Drawing.Color.Black
        Me.ActionButton51.Location = New System.Drawing.Point(8, 14)
        Me.ActionButton51.Name = Constants.iu()
        Me.ActionButton51.Size = New System.Drawing.Size(195, 23)
        Me.ActionButton51.TabIndex = 222
        Me.ActionButton51.Text = Constants.iv()
        Me.ActionButton51.UseVisualStyleBackColor = False
        '
        'DeleteButton
        '
        Me.DeleteButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DeleteButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!)
        Me.DeleteButton.ForeColor = System.Drawing.Color.Black
        Me.DeleteButton.Location = New System.Drawing.Point(8, 42)
        Me.DeleteButton.Name = Constants.iw()
        Me.DeleteButton.Size = New System.Drawing.Size(195, 23)
        Me.DeleteButton.TabIndex = 223
        Me.DeleteButton.Text = Constants.ix()
        Me.DeleteButton.UseVisualStyleBackColor = False
        '
        'AmountTextBox
        '
        Me.AmountTextBox.Font = New System.Drawing.Font(Constants.bp(), 9.0!)
        Me.AmountTextBox.Location = New System.Drawing.Point(325, 32)
        Me.AmountTextBox.Name = Constants.iy()
        Me.AmountTextBox.Size = New System.Drawing.Size(92, 22)
        Me.AmountTextBox.TabIndex = 241
        Me.AmountTextBox.Text = Constants.en()
        Me.AmountTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CancelButton
        '
        Me.CancelButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CancelButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!)
        Me.CancelButton.ForeColor = System.Drawing.Color.Black
        Me.CancelButton.Location = New System.Drawing.Point(9, 73)
        Me.CancelButton.Name = Constants.iz()
        Me.CancelButton.Size = New System.Drawing.Size(195, 23)
        Me.CancelButton.TabIndex = 221
        Me.CancelButton.Text = Constants.ja()
        Me.CancelButton.UseVisualStyleBackColor = False
        '
        'ReferenceTextBox
        '
        Me.ReferenceTextBox.Font = New System.Drawing.Font(Constants.bp(), 9.0!)
        Me.ReferenceTextBox.Location = New System.Drawing.Point(221, 32)
        Me.ReferenceTextBox.Name = Constants.jb()
        Me.ReferenceTextBox.Size = New System.Drawing.Size(92, 22)
        Me.ReferenceTextBox.TabIndex = 239
        Me.ReferenceTextBox.Text = Constants.co()
        Me.ReferenceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ClearButton
        '
        Me.ClearButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClearButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!)
        Me.ClearButton.ForeColor = System.Drawing.Color.Black
        Me.ClearButton.Location = New System.Drawing.Point(9, 178)
        Me.ClearButton.Name = Constants.jc()
        Me.ClearButton.Size = New System.Drawing.Size(195, 23)
        Me.ClearButton.TabIndex = 225
        Me.ClearButton.Text = Constants.jd()
        Me.ClearButton.UseVisualStyleBackColor = False
        '
        'BankLabel
        '
        Me.BankLabel.BackColor = System.Drawing.Color.Black
        Me.BankLabel.Font = New System.Drawing.Font(Constants.bp(), 9.0!)
        Me.BankLabel.ForeColor = System.Drawing.Color.White
        Me.BankLabel.Location = New System.Drawing.Point(9, 99)
        Me.BankLabel.Name = Constants.je()
        Me.BankLabel.Size = New System.Drawing.Size(195, 21)
        Me.BankLabel.TabIndex = 244
        Me.BankLabel.Text = Constants.ho()
        Me.BankLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StartDatePicker
        '
        Me.StartDatePicker.CustomFormat = Constants.jf()
        Me.StartDatePicker.Font = New System.Drawing.Font(Constants.bp(), 9.0!)
        Me.StartDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.StartDatePicker.Location = New System.Drawing.Point(221, 133)
        Me.StartDatePicker.Name = Constants.jg()
        Me.StartDatePicker.Size = New System.Drawing.Size(196, 22)
        Me.StartDatePicker.TabIndex = 235
        '
        'BankComboBox
        '
        Me.BankComboBox.Font = New System.Drawing.Font(Constants.bp(), 9.0!)
        Me.BankComboBox.FormattingEnabled = True
        Me.BankComboBox.Items.AddRange(New Object() {Constants.cm(), Constants.co(), Constants.em(), Constants.en(), Constants.eo(), Constants.he(), Constants.hf(), Constants.hg(), Constants.hh()})
        Me.BankComboBox.Location = New System.Drawing.Point(8, 127)
        Me.BankComboBox.Name = Constants.jh()
        Me.BankComboBox.Size = New System.Drawing.Size(196, 22)
        Me.BankComboBox.TabIndex = 245
        Me.BankComboBox.Text = Constants.cm()
        '
        'CodeTextBox
        '
        Me.CodeTextBox.Font = New System.Drawing.Font(Constants.bp(), 9.0!)
        Me.CodeTextBox.Location = New System.Drawing.Point(221, 233)
        Me.CodeTextBox.Name = Constants.ji()
        Me.CodeTextBox.Size = New System.Drawing.Size(103, 22)
        Me.CodeTextBox.TabIndex = 237
        Me.CodeTextBox.Text = Constants.co()
        Me.CodeTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EditButton
        '
        Me.EditButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EditButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!)
        Me.EditButton.ForeColor = System.Drawing.Color.Black
        Me.EditButton.Location = New System.Drawing.Point(9, 149)
        Me.EditButton.Name = Constants.jj()
        Me.EditButton.Size = New System.Drawing.Size(195, 23)
        Me.EditButton.TabIndex = 224
        Me.EditButton.Text = Constants.jk()
        Me.EditButton.UseVisualStyleBackColor = False
        '
        'ReferenceLabel
        '
        Me.ReferenceLabel.BackColor = System.Drawing.Color.Black
        Me.ReferenceLabel.Font = New System.Drawing.Font(Constants.bp(), 9.0!)
        Me.ReferenceLabel.ForeColor = System.Drawing.Color.White
        Me.ReferenceLabel.Location = New System.Drawing.Point(221, 211)
        Me.ReferenceLabel.Name = Constants.jl()
        Me.ReferenceLabel.Size = New System.Drawing.Size(195, 21)
        Me.ReferenceLabel.TabIndex = 242
        Me.ReferenceLabel.Text = Constants.jm()
        Me.ReferenceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EndDatePicker
        '
        Me.EndDatePicker.CustomFormat = Constants.jf()
        Me.EndDatePicker.Font = New System.Drawing.Font(Constants.bp(), 9.0!)
        Me.EndDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.EndDatePicker.Location = New System.Drawing.Point(221, 186)
        Me.EndDatePicker.Name = Constants.jn()
        Me.EndDatePicker.Size = New System.Drawing.Size(196, 22)
        Me.EndDatePicker.TabIndex = 236
        '
        'SaveButton
        '
        Me.SaveButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SaveButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!)
        Me.SaveButton.ForeColor = System.Drawing.Color.Black
        Me.SaveButton.Location = New System.Drawing.Point(9, 205)
        Me.SaveButton.Name = Constants.jo()
        Me.SaveButton.Size = New System.Drawing.Size(195, 23)
        Me.SaveButton.TabIndex = 227
        Me.SaveButton.Text = Constants.jp()
        Me.SaveButton.UseVisualStyleBackColor = False
        '
        'CodeLabel
        '
        Me.CodeLabel.BackColor = System.Drawing.Color.Black
        Me.CodeLabel.Font = New System.Drawing.Font(Constants.bp(), 9.0!)
        Me.CodeLabel.ForeColor = System.Drawing.Color.White
        Me.CodeLabel.Location = New System.Drawing.Point(221, 108)
        Me.CodeLabel.Name = Constants.jq()
        Me.CodeLabel.Size = New System.Drawing.Size(195, 23)
        Me.CodeLabel.TabIndex = 233
        Me.CodeLabel.Text = Constants.jr()
        Me.CodeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StartDateLabel
        '
        Me.StartDateLabel.BackColor = System.Drawing.Color.Black
        Me.StartDateLabel.Font = New System.Drawing.Font(Constants.bp(), 9.0!)
        Me.StartDateLabel.ForeColor = System.Drawing.Color.White
        Me.StartDateLabel.Location = New System.Drawing.Point(221, 161)
        Me.StartDateLabel.Name = Constants.js()
        Me.StartDateLabel.Size = New System.Drawing.Size(195, 23)
        Me.StartDateLabel.TabIndex = 234
        Me.StartDateLabel.Text = Constants.jt()
        Me.StartDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SearchButton
        '
        Me.SearchButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SearchButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!)
        Me.SearchButton.ForeColor = System.Drawing.Color.Black
        Me.SearchButton.Location = New System.Drawing.Point(9, 231)
        Me.SearchButton.Name = Constants.ju()
        Me.SearchButton.Size = New System.Drawing.Size(195, 23)
        Me.SearchButton.TabIndex = 229
        Me.SearchButton.Text = Constants.jv()
        Me.SearchButton.UseVisualStyleBackColor = False
        '
        'AmountLabel
        '
        Me.AmountLabel.BackColor = System.Drawing.Color.Black
        Me.AmountLabel.Font = New System.Drawing.Font(Constants.bp(), 9.0!)
        Me.AmountLabel.ForeColor = System.Drawing.Color.White
        Me.AmountLabel.Location = New System.Drawing.Point(221, 59)
        Me.AmountLabel.Name = Constants.jw()
        Me.AmountLabel.Size = New System.Drawing.Size(195, 23)
        Me.AmountLabel.TabIndex = 240
        Me.AmountLabel.Text = Constants.jx()
        Me.AmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NoteLabel
        '
        Me.NoteLabel.BackColor = System.Drawing.Color.Black
        Me.NoteLabel.Font = New System.Drawing.Font(Constants.bp(), 9.0!)
        Me.NoteLabel.ForeColor = System.Drawing.Color.White
        Me.NoteLabel.Location = New System.Drawing.Point(218, 7)
        Me.NoteLabel.Name = Constants.jy()
        Me.NoteLabel.Size = New System.Drawing.Size(195, 23)
        Me.NoteLabel.TabIndex = 238
        Me.NoteLabel.Text = Constants.jz()
        Me.NoteLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ExportButton
        '
        Me.ExportButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ExportButton.Font = New System.Drawing.Font(Constants.bp(), 9.0!)
        Me.ExportButton.ForeColor = System.Drawing.Color.Black
        Me.ExportButton.Location = New System.Drawing.Point(9, 256)
        Me.ExportButton.Name = Constants.ka()
        Me.ExportButton.Size = New System.Drawing.Size(195, 23)
        Me.ExportButton.TabIndex = 231
        Me.ExportButton.Text = Constants.kb()
        Me.ExportButton.UseVisualStyleBackColor = False
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.Button53)
        Me.TabPage3.Controls.Add(Me.MersisTextBox)
        Me.TabPage3.Controls.Add(Me.Label32)
        Me.TabPage3.Controls.Add(Me.SicilnoTextBox)
        Me.TabPage3.Controls.Add(Me.Label31)
        Me.TabPage3.Controls.Add(Me.Button38)
        Me.TabPage3.Controls.Add(Me.WebTextBox)
        Me.TabPage3.Controls.Add(Me.Label30)
        Me.TabPage3.Controls.Add(Me.VnoTextBox)
        Me.TabPage3.Controls.Add(Me.Label29)
        Me.TabPage3.Controls.Add(Me.ExtraInfoTextBox)
        Me.TabPage3.Controls.Add(Me.Label28)
        Me.TabPage3.Controls.Add(Me.Baslik5TextBox)
        Me.TabPage3.Controls.Add(Me.Label27)
        Me.TabPage3.Controls.Add(Me.Baslik4TextBox)
        Me.TabPage3.Controls.Add(Me.Label26)
        Me.TabPage3.Controls.Add(Me.Baslik3TextBox)
        Me.TabPage3.Controls.Add(Me.Label24)
        Me.TabPage3.Controls.Add(Me.Baslik2TextBox)
        Me.TabPage3.Controls.Add(Me.Baslik1TextBox)
        Me.TabPage3.Controls.Add(Me.Label16)
        Me.TabPage3.Controls.Add(Me.Label14)
        Me.TabPage3.Controls.Add(Me.Label9)
        Me.TabPage3.Controls.Add(Me.FisLimitTextBox)
        Me.TabPage3.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TabPage3.Location = New System.Drawing.Point(4, 23)
        Me.TabPage3.Name = Constants.kc()
        Me.TabPage3.Size = New System.Drawing.Size(413, 460)
        Me.TabPage3.TabIndex = 5
        Me.TabPage3.Text = Constants.kd()
        '
        'Button53
        '
        Me.Button53.Location = New System.Drawing.Point(10, 338)
        Me.Button53.Name = Constants.ke()
        Me.Button53.Size = New System.Drawing.Size(195, 23)
        Me.Button53.TabIndex = 230
        Me.Button53.Text = Constants.kf()
        Me.Button53.UseVisualStyleBackColor = True
        '
        'MersisTextBox
        '
        Me.MersisTextBox.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.MersisTextBox.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MersisTextBox.ForeColor = System.Drawing.Color.Black
        Me.MersisTextBox.Location = New System.Drawing.Point(121, 288)
        Me.MersisTextBox.Name = Constants.kg()
        Me.MersisTextBox.Size = New System.Drawing.Size(284, 22)
        Me.MersisTextBox.TabIndex = 227
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Black
        Me.Label32.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(10, 287)
        Me.Label32.Name = Constants.kh()
        Me.Label32.Size = New System.Drawing.Size(105, 23)
        Me.Label32.TabIndex = 226
        Me.Label32.Text = Constants.ki()
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SicilnoTextBox
        '
        Me.SicilnoTextBox.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.SicilnoTextBox.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.SicilnoTextBox.ForeColor = System.Drawing.Color.Black
        Me.SicilnoTextBox.Location = New System.Drawing.Point(121, 260)
        Me.SicilnoTextBox.Name = Constants.kj()
        Me.SicilnoTextBox.Size = New System.Drawing.Size(284, 22)
        Me.SicilnoTextBox.TabIndex = 225
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Black
        Me.Label31.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(10, 259)
        Me.Label31.Name = Constants.kk()
        Me.Label31.Size = New System.Drawing.Size(105, 23)
        Me.Label31.TabIndex = 224
        Me.Label31.Text = Constants.kl()
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button38
        '
        Me.Button38.Location = New System.Drawing.Point(210, 338)
        Me.Button38.Name = Constants.km()
        Me.Button38.Size = New System.Drawing.Size(195, 23)
        Me.Button38.TabIndex = 174
        Me.Button38.Text = Constants.kn()
        Me.Button38.UseVisualStyleBackColor = True
        '
        'WebTextBox
        '
        Me.WebTextBox.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.WebTextBox.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.WebTextBox.ForeColor = System.Drawing.Color.Black
        Me.WebTextBox.Location = New System.Drawing.Point(121, 232)
        Me.WebTextBox.Name = Constants.ko()
        Me.WebTextBox.Size = New System.Drawing.Size(284, 22)
        Me.WebTextBox.TabIndex = 173
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Black
        Me.Label30.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(10, 231)
        Me.Label30.Name = Constants.kp()
        Me.Label30.Size = New System.Drawing.Size(105, 23)
        Me.Label30.TabIndex = 172
        Me.Label30.Text = Constants.kq()
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VnoTextBox
        '
        Me.VnoTextBox.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.VnoTextBox.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.VnoTextBox.ForeColor = System.Drawing.Color.Black
        Me.VnoTextBox.Location = New System.Drawing.Point(121, 204)
        Me.VnoTextBox.Name = Constants.kr()
        Me.VnoTextBox.Size = New System.Drawing.Size(284, 22)
        Me.VnoTextBox.TabIndex = 171
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Black
        Me.Label29.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(10, 203)
        Me.Label29.Name = Constants.ks()
        Me.Label29.Size = New System.Drawing.Size(105, 23)
        Me.Label29.TabIndex = 170
        Me.Label29.Text = Constants.kt()
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ExtraInfoTextBox
        '
        Me.ExtraInfoTextBox.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ExtraInfoTextBox.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ExtraInfoTextBox.ForeColor = System.Drawing.Color.Black
        Me.ExtraInfoTextBox.Location = New System.Drawing.Point(121, 176)
        Me.ExtraInfoTextBox.Name = Constants.ku()
        Me.ExtraInfoTextBox.Size = New System.Drawing.Size(284, 22)
        Me.ExtraInfoTextBox.TabIndex = 169
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Black
        Me.Label28.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(10, 175)
        Me.Label28.Name = Constants.kv()
        Me.Label28.Size = New System.Drawing.Size(105, 23)
        Me.Label28.TabIndex = 168
        Me.Label28.Text = Constants.kw()
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Baslik5TextBox
        '
        Me.Baslik5TextBox.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Baslik5TextBox.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Baslik5TextBox.ForeColor = System.Drawing.Color.Black
        Me.Baslik5TextBox.Location = New System.Drawing.Point(121, 148)
        Me.Baslik5TextBox.Name = Constants.kx()
        Me.Baslik5TextBox.Size = New System.Drawing.Size(284, 22)
        Me.Baslik5TextBox.TabIndex = 167
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Black
        Me.Label27.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(10, 147)
        Me.Label27.Name = Constants.ky()
        Me.Label27.Size = New System.Drawing.Size(105, 23)
        Me.Label27.TabIndex = 166
        Me.Label27.Text = Constants.kz()
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Baslik4TextBox
        '
        Me.Baslik4TextBox.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Baslik4TextBox.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Baslik4TextBox.ForeColor = System.Drawing.Color.Black
        Me.Baslik4TextBox.Location = New System.Drawing.Point(121, 120)
        Me.Baslik4TextBox.Name = Constants.la()
        Me.Baslik4TextBox.Size = New System.Drawing.Size(284, 22)
        Me.Baslik4TextBox.TabIndex = 165
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Black
        Me.Label26.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(10, 119)
        Me.Label26.Name = Constants.lb()
        Me.Label26.Size = New System.Drawing.Size(105, 23)
        Me.Label26.TabIndex = 164
        Me.Label26.Text = Constants.lc()
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Baslik3TextBox
        '
        Me.Baslik3TextBox.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Baslik3TextBox.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Baslik3TextBox.ForeColor = System.Drawing.Color.Black
        Me.Baslik3TextBox.Location = New System.Drawing.Point(121, 92)
        Me.Baslik3TextBox.Name = Constants.ld()
        Me.Baslik3TextBox.Size = New System.Drawing.Size(284, 22)
        Me.Baslik3TextBox.TabIndex = 163
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Black
        Me.Label24.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(10, 91)
        Me.Label24.Name = Constants.le()
        Me.Label24.Size = New System.Drawing.Size(105, 23)
        Me.Label24.TabIndex = 162
        Me.Label24.Text = Constants.lf()
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Baslik2TextBox
        '
        Me.Baslik2TextBox.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Baslik2TextBox.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Baslik2TextBox.ForeColor = System.Drawing.Color.Black
        Me.Baslik2TextBox.Location = New System.Drawing.Point(121, 64)
        Me.Baslik2TextBox.Name = Constants.lg()
        Me.Baslik2TextBox.Size = New System.Drawing.Size(284, 22)
        Me.Baslik2TextBox.TabIndex = 161
        '
        'Baslik1TextBox
        '
        Me.Baslik1TextBox.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Baslik1TextBox.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Baslik1TextBox.ForeColor = System.Drawing.Color.Black
        Me.Baslik1TextBox.Location = New System.Drawing.Point(121, 36)
        Me.Baslik1TextBox.Name = Constants.lh()
        Me.Baslik1TextBox.Size = New System.Drawing.Size(284, 22)
        Me.Baslik1TextBox.TabIndex = 160
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Black
        Me.Label16.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(10, 63)
        Me.Label16.Name = Constants.li()
        Me.Label16.Size = New System.Drawing.Size(105, 23)
        Me.Label16.TabIndex = 159
        Me.Label16.Text = Constants.lj()
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Black
        Me.Label14.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(10, 36)
        Me.Label14.Name = Constants.lk()
        Me.Label14.Size = New System.Drawing.Size(105, 23)
        Me.Label14.TabIndex = 158
        Me.Label14.Text = Constants.ll()
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Black
        Me.Label9.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(10, 7)
        Me.Label9.Name = Constants.lm()
        Me.Label9.Size = New System.Drawing.Size(105, 23)
        Me.Label9.TabIndex = 156
        Me.Label9.Text = Constants.ln()
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FisLimitTextBox
        '
        Me.FisLimitTextBox.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.FisLimitTextBox.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.FisLimitTextBox.ForeColor = System.Drawing.Color.Black
        Me.FisLimitTextBox.Location = New System.Drawing.Point(305, 7)
        Me.FisLimitTextBox.Name = Constants.lo()
        Me.FisLimitTextBox.Size = New System.Drawing.Size(100, 22)
        Me.FisLimitTextBox.TabIndex = 157
        Me.FisLimitTextBox.Text = Constants.lp()
        Me.FisLimitTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage4.Controls.Add(Me.ActionButton49)
        Me.TabPage4.Controls.Add(Me.Dep12CheckBox)
        Me.TabPage4.Controls.Add(Me.Dep12TextBox)
        Me.TabPage4.Controls.Add(Me.Dep12ComboBox)
        Me.TabPage4.Controls.Add(Me.Dep11CheckBox)
        Me.TabPage4.Controls.Add(Me.Dep11TextBox)
        Me.TabPage4.Controls.Add(Me.Dep11ComboBox)
        Me.TabPage4.Controls.Add(Me.Dep10CheckBox)
        Me.TabPage4.Controls.Add(Me.Dep10TextBox)
        Me.TabPage4.Controls.Add(Me.Dep10ComboBox)
        Me.TabPage4.Controls.Add(Me.Dep9CheckBox)
        Me.TabPage4.Controls.Add(Me.Dep9TextBox)
        Me.TabPage4.Controls.Add(Me.Dep9ComboBox)
        Me.TabPage4.Controls.Add(Me.Dep8CheckBox)
        Me.TabPage4.Controls.Add(Me.Dep7CheckBox)
        Me.TabPage4.Controls.Add(Me.Dep6CheckBox)
        Me.TabPage4.Controls.Add(Me.Dep5CheckBox)
        Me.TabPage4.Controls.Add(Me.Dep4CheckBox)
        Me.TabPage4.Controls.Add(Me.Dep3CheckBox)
        Me.TabPage4.Controls.Add(Me.Dep2CheckBox)
        Me.TabPage4.Controls.Add(Me.Dep1CheckBox)
        Me.TabPage4.Controls.Add(Me.CaptionLabel33)
        Me.TabPage4.Controls.Add(Me.Label36)
        Me.TabPage4.Controls.Add(Me.Label35)
        Me.TabPage4.Controls.Add(Me.DepkaydetButton)
        Me.TabPage4.Controls.Add(Me.Dep8TextBox)
        Me.TabPage4.Controls.Add(Me.Dep8ComboBox)
        Me.TabPage4.Controls.Add(Me.Dep7TextBox)
        Me.TabPage4.Controls.Add(Me.Dep7ComboBox)
        Me.TabPage4.Controls.Add(Me.Dep6TextBox)
        Me.TabPage4.Controls.Add(Me.Dep6ComboBox)
        Me.TabPage4.Controls.Add(Me.Dep5TextBox)
        Me.TabPage4.Controls.Add(Me.Dep5ComboBox)
        Me.TabPage4.Controls.Add(Me.Dep4TextBox)
        Me.TabPage4.Controls.Add(Me.Dep4ComboBox)
        Me.TabPage4.Controls.Add(Me.Dep3TextBox)
        Me.TabPage4.Controls.Add(Me.Dep3ComboBox)
        Me.TabPage4.Controls.Add(Me.Dep2TextBox)
        Me.TabPage4.Controls.Add(Me.Dep2ComboBox)
        Me.TabPage4.Controls.Add(Me.Dep1ComboBox)
        Me.TabPage4.Controls.Add(Me.Dep1TextBox)
        Me.TabPage4.Location = New System.Drawing.Point(4, 23)
        Me.TabPage4.Name = Constants.lq()
        Me.TabPage4.Size = New System.Drawing.Size(413, 460)
        Me.TabPage4.TabIndex = 6
        Me.TabPage4.Text = Constants.lr()
        '
        'ActionButton49
        '
        Me.ActionButton49.ForeColor = System.Drawing.Color.Black
        Me.ActionButton49.Location = New System.Drawing.Point(96, 376)
        Me.ActionButton49.Name = Constants.ls()
        Me.ActionButton49.Size = New System.Drawing.Size(90, 35)
        Me.ActionButton49.TabIndex = 180
        Me.ActionButton49.Text = Constants.lt()
        Me.ActionButton49.UseVisualStyleBackColor = True
        '
        'Dep12CheckBox
        '
        Me.Dep12CheckBox.ForeColor = System.Drawing.Color.Black
        Me.Dep12CheckBox.Location = New System.Drawing.Point(300, 342)
        Me.Dep12CheckBox.Name = Constants.lu()
        Me.Dep12CheckBox.Size = New System.Drawing.Size(88, 20)
        Me.Dep12CheckBox.TabIndex = 179
        Me.Dep12CheckBox.Text = Constants.lv()
        Me.Dep12CheckBox.UseVisualStyleBackColor = True
        '
        'Dep12TextBox
        '
        Me.Dep12TextBox.Location = New System.Drawing.Point(17, 339)
        Me.Dep12TextBox.Name = Constants.lw()
        Me.Dep12TextBox.Size = New System.Drawing.Size(177, 22)
        Me.Dep12TextBox.TabIndex = 178
        '
        'Dep12ComboBox
        '
        Me.Dep12ComboBox.FormattingEnabled = True
        Me.Dep12ComboBox.Location = New System.Drawing.Point(200, 340)
        Me.Dep12ComboBox.Name = Constants.lx()
        Me.Dep12ComboBox.Size = New System.Drawing.Size(91, 22)
        Me.Dep12ComboBox.TabIndex = 177
        '
        'Dep11CheckBox
        '
        Me.Dep11CheckBox.ForeColor = System.Drawing.Color.Black
        Me.Dep11CheckBox.Location = New System.Drawing.Point(300, 314)
        Me.Dep11CheckBox.Name = Constants.ly()
        Me.Dep11CheckBox.Size = New System.Drawing.Size(88, 20)
        Me.Dep11CheckBox.TabIndex = 176
        Me.Dep11CheckBox.Text = Constants.lv()
        Me.Dep11CheckBox.UseVisualStyleBackColor = True
        '
        'Dep11TextBox
        '
        Me.Dep11TextBox.Location = New System.Drawing.Point(17, 311)
        Me.Dep11TextBox.Name = Constants.lz()
        Me.Dep11TextBox.Size = New System.Drawing.Size(177, 22)
        Me.Dep11TextBox.TabIndex = 175
        '
        'Dep11ComboBox
        '
        Me.Dep11ComboBox.FormattingEnabled = True
        Me.Dep11ComboBox.Location = New System.Drawing.Point(200, 312)
        Me.Dep11ComboBox.Name = Constants.ma()
        Me.Dep11ComboBox.Size = New System.Drawing.Size(91, 22)
        Me.Dep11ComboBox.TabIndex = 174
        '
        'Dep10CheckBox
        '
        Me.Dep10CheckBox.ForeColor = System.Drawing.Color.Black
        Me.Dep10CheckBox.Location = New System.Drawing.Point(301, 286)
        Me.Dep10CheckBox.Name = Constants.mb()
        Me.Dep10CheckBox.Size = New System.Drawing.Size(88, 20)
        Me.Dep10CheckBox.TabIndex = 173
        Me.Dep10CheckBox.Text = Constants.lv()
        Me.Dep10CheckBox.UseVisualStyleBackColor = True
        '
        'Dep10TextBox
        '
        Me.Dep10TextBox.Location = New System.Drawing.Point(18, 283)
        Me.Dep10TextBox.Name = Constants.mc()
        Me.Dep10TextBox.Size = New System.Drawing.Size(177, 22)
        Me.Dep10TextBox.TabIndex = 172
        '
        'Dep10ComboBox
        '
        Me.Dep10ComboBox.FormattingEnabled = True
        Me.Dep10ComboBox.Location = New System.Drawing.Point(201, 284)
        Me.Dep10ComboBox.Name = Constants.md()
        Me.Dep10ComboBox.Size = New System.Drawing.Size(91, 22)
        Me.Dep10ComboBox.TabIndex = 171
        '
        'Dep9CheckBox
        '
        Me.Dep9CheckBox.ForeColor = System.Drawing.Color.Black
        Me.Dep9CheckBox.Location = New System.Drawing.Point(301, 258)
        Me.Dep9CheckBox.Name = Constants.[me]()
        Me.Dep9CheckBox.Size = New System.Drawing.Size(88, 20)
        Me.Dep9CheckBox.TabIndex = 170
        Me.Dep9CheckBox.Text = Constants.lv()
        Me.Dep9CheckBox.UseVisualStyleBackColor = True
        '
        'Dep9TextBox
        '
        Me.Dep9TextBox.Location = New System.Drawing.Point(18, 255)
        Me.Dep9TextBox.Name = Constants.mf()
        Me.Dep9TextBox.Size = New System.Drawing.Size(177, 22)
        Me.Dep9TextBox.TabIndex = 169
        '
        'Dep9ComboBox
        '
        Me.Dep9ComboBox.FormattingEnabled = True
        Me.Dep9ComboBox.Location = New System.Drawing.Point(201, 256)
        Me.Dep9ComboBox.Name = Constants.mg()
        Me.Dep9ComboBox.Size = New System.Drawing.Size(91, 22)
        Me.Dep9ComboBox.TabIndex = 168
        '
        'Dep8CheckBox
        '
        Me.Dep8CheckBox.ForeColor = System.Drawing.Color.Black
        Me.Dep8CheckBox.Location = New System.Drawing.Point(301, 229)
        Me.Dep8CheckBox.Name = Constants.mh()
        Me.Dep8CheckBox.Size = New System.Drawing.Size(88, 20)
        Me.Dep8CheckBox.TabIndex = 167
        Me.Dep8CheckBox.Text = Constants.lv()
        Me.Dep8CheckBox.UseVisualStyleBackColor = True
        '
        'Dep7CheckBox
        '
        Me.Dep7CheckBox.ForeColor = System.Drawing.Color.Black
        Me.Dep7CheckBox.Location = New System.Drawing.Point(301, 202)
        Me.Dep7CheckBox.Name = Constants.mi()
        Me.Dep7CheckBox.Size = New System.Drawing.Size(88, 20)
        Me.Dep7CheckBox.TabIndex = 166
        Me.Dep7CheckBox.Text = Constants.lv()
        Me.Dep7CheckBox.UseVisualStyleBackColor = True
        '
        'Dep6CheckBox
        '
        Me.Dep6CheckBox.ForeColor = System.Drawing.Color.Black
        Me.Dep6CheckBox.Location = New System.Drawing.Point(301, 175)
        Me.Dep6CheckBox.Name = Constants.mj()
        Me.Dep6CheckBox.Size = New System.Drawing.Size(88, 20)
        Me.Dep6CheckBox.TabIndex = 165
        Me.Dep6CheckBox.Text = Constants.lv()
        Me.Dep6CheckBox.UseVisualStyleBackColor = True
        '
        'Dep5CheckBox
        '
        Me.Dep5CheckBox.ForeColor = System.Drawing.Color.Black
        Me.Dep5CheckBox.Location = New System.Drawing.Point(301, 148)
        Me.Dep5CheckBox.Name = Constants.mk()
        Me.Dep5CheckBox.Size = New System.Drawing.Size(88, 20)
        Me.Dep5CheckBox.TabIndex = 164
        Me.Dep5CheckBox.Text = Constants.lv()
        Me.Dep5CheckBox.UseVisualStyleBackColor = True
        '
        'Dep4CheckBox
        '
        Me.Dep4CheckBox.ForeColor = System.Drawing.Color.Black
        Me.Dep4CheckBox.Location = New System.Drawing.Point(301, 121)
        Me.Dep4CheckBox.Name = Constants.ml()
        Me.Dep4CheckBox.Size = New System.Drawing.Size(88, 20)
        Me.Dep4CheckBox.TabIndex = 163
        Me.Dep4CheckBox.Text = Constants.lv()
        Me.Dep4CheckBox.UseVisualStyleBackColor = True
        '
        'Dep3CheckBox
        '
        Me.Dep3CheckBox.ForeColor = System.Drawing.Color.Black
        Me.Dep3CheckBox.Location = New System.Drawing.Point(301, 94)
        Me.Dep3CheckBox.Name = Constants.mm()
        Me.Dep3CheckBox.Size = New System.Drawing.Size(88, 20)
        Me.Dep3CheckBox.TabIndex = 162
        Me.Dep3CheckBox.Text = Constants.lv()
        Me.Dep3CheckBox.UseVisualStyleBackColor = True
        '
        'Dep2CheckBox
        '
        Me.Dep2CheckBox.ForeColor = System.Drawing.Color.Black
        Me.Dep2CheckBox.Location = New System.Drawing.Point(301, 65)
        Me.Dep2CheckBox.Name = Constants.mn()
        Me.Dep2CheckBox.Size = New System.Drawing.Size(88, 20)
        Me.Dep2CheckBox.TabIndex = 161
        Me.Dep2CheckBox.Text = Constants.lv()
        Me.Dep2CheckBox.UseVisualStyleBackColor = True
        '
        'Dep1CheckBox
        '
        Me.Dep1CheckBox.ForeColor = System.Drawing.Color.Black
        Me.Dep1CheckBox.Location = New System.Drawing.Point(301, 40)
        Me.Dep1CheckBox.Name = Constants.mo()
        Me.Dep1CheckBox.Size = New System.Drawing.Size(88, 20)
        Me.Dep1CheckBox.TabIndex = 160
        Me.Dep1CheckBox.Text = Constants.lv()
        Me.Dep1CheckBox.UseVisualStyleBackColor = True
        '
        'CaptionLabel33
        '
        Me.CaptionLabel33.BackColor = System.Drawing.Color.Black
        Me.CaptionLabel33.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CaptionLabel33.ForeColor = System.Drawing.Color.White
        Me.CaptionLabel33.Location = New System.Drawing.Point(298, 12)
        Me.CaptionLabel33.Name = Constants.mp()
        Me.CaptionLabel33.Size = New System.Drawing.Size(91, 23)
        Me.CaptionLabel33.TabIndex = 159
        Me.CaptionLabel33.Text = Constants.mq()
        Me.CaptionLabel33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Black
        Me.Label36.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Location = New System.Drawing.Point(201, 12)
        Me.Label36.Name = Constants.mr()
        Me.Label36.Size = New System.Drawing.Size(91, 23)
        Me.Label36.TabIndex = 158
        Me.Label36.Text = Constants.ms()
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Black
        Me.Label35.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(15, 12)
        Me.Label35.Name = Constants.mt()
        Me.Label35.Size = New System.Drawing.Size(180, 23)
        Me.Label35.TabIndex = 157
        Me.Label35.Text = Constants.mu()
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DepkaydetButton
        '
        Me.DepkaydetButton.ForeColor = System.Drawing.Color.Black
        Me.DepkaydetButton.Location = New System.Drawing.Point(201, 376)
        Me.DepkaydetButton.Name = Constants.mv()
        Me.DepkaydetButton.Size = New System.Drawing.Size(90, 35)
        Me.DepkaydetButton.TabIndex = 126
        Me.DepkaydetButton.Text = Constants.mw()
        Me.DepkaydetButton.UseVisualStyleBackColor = True
        '
        'Dep8TextBox
        '
        Me.Dep8TextBox.Location = New System.Drawing.Point(18, 226)
        Me.Dep8TextBox.Name = Constants.mx()
        Me.Dep8TextBox.Size = New System.Drawing.Size(177, 22)
        Me.Dep8TextBox.TabIndex = 123
        '
        'Dep8ComboBox
        '
        Me.Dep8ComboBox.FormattingEnabled = True
        Me.Dep8ComboBox.Location = New System.Drawing.Point(201, 227)
        Me.Dep8ComboBox.Name = Constants.my()
        Me.Dep8ComboBox.Size = New System.Drawing.Size(91, 22)
        Me.Dep8ComboBox.TabIndex = 122
        '
        'Dep7TextBox
        '
        Me.Dep7TextBox.Location = New System.Drawing.Point(18, 199)
        Me.Dep7TextBox.Name = Constants.mz()
        Me.Dep7TextBox.Size = New System.Drawing.Size(177, 22)
        Me.Dep7TextBox.TabIndex = 121
        '
        'Dep7ComboBox
        '
        Me.Dep7ComboBox.FormattingEnabled = True
        Me.Dep7ComboBox.Location = New System.Drawing.Point(201, 200)
        Me.Dep7ComboBox.Name = Constants.na()
        Me.Dep7ComboBox.Size = New System.Drawing.Size(91, 22)
        Me.Dep7ComboBox.TabIndex = 120
        '
        'Dep6TextBox
        '
        Me.Dep6TextBox.Location = New System.Drawing.Point(18, 172)
        Me.Dep6TextBox.Name = Constants.nb()
        Me.Dep6TextBox.Size = New System.Drawing.Size(177, 22)
        Me.Dep6TextBox.TabIndex = 119
        '
        'Dep6ComboBox
        '
        Me.Dep6ComboBox.FormattingEnabled = True
        Me.Dep6ComboBox.Location = New System.Drawing.Point(201, 173)
        Me.Dep6ComboBox.Name = Constants.nc()
        Me.Dep6ComboBox.Size = New System.Drawing.Size(91, 22)
        Me.Dep6ComboBox.TabIndex = 118
        '
        'Dep5TextBox
        '
        Me.Dep5TextBox.Location = New System.Drawing.Point(18, 145)
        Me.Dep5TextBox.Name = Constants.nd()
        Me.Dep5TextBox.Size = New System.Drawing.Size(177, 22)
        Me.Dep5TextBox.TabIndex = 117
        '
        'Dep5ComboBox
        '
        Me.Dep5ComboBox.FormattingEnabled = True
        Me.Dep5ComboBox.Location = New System.Drawing.Point(201, 146)
        Me.Dep5ComboBox.Name = Constants.ne()
        Me.Dep5ComboBox.Size = New System.Drawing.Size(91, 22)
        Me.Dep5ComboBox.TabIndex = 116
        '
        'Dep4TextBox
        '
        Me.Dep4TextBox.Location = New System.Drawing.Point(18, 118)
        Me.Dep4TextBox.Name = Constants.nf()
        Me.Dep4TextBox.Size = New System.Drawing.Size(177, 22)
        Me.Dep4TextBox.TabIndex = 115
        '
        'Dep4ComboBox
        '
        Me.Dep4ComboBox.FormattingEnabled = True
        Me.Dep4ComboBox.Location = New System.Drawing.Point(201, 119)
        Me.Dep4ComboBox.Name = Constants.ng()
        Me.Dep4ComboBox.Size = New System.Drawing.Size(91, 22)
        Me.Dep4ComboBox.TabIndex = 114
        '
        'Dep3TextBox
        '
        Me.Dep3TextBox.Location = New System.Drawing.Point(18, 91)
        Me.Dep3TextBox.Name = Constants.nh()
        Me.Dep3TextBox.Size = New System.Drawing.Size(177, 22)
        Me.Dep3TextBox.TabIndex = 113
        '
        'Dep3ComboBox
        '
        Me.Dep3ComboBox.FormattingEnabled = True
        Me.Dep3ComboBox.Location = New System.Drawing.Point(201, 92)
        Me.Dep3ComboBox.Name = Constants.ni()
        Me.Dep3ComboBox.Size = New System.Drawing.Size(91, 22)
        Me.Dep3ComboBox.TabIndex = 112
        '
        'Dep2TextBox
        '
        Me.Dep2TextBox.Location = New System.Drawing.Point(18, 64)
        Me.Dep2TextBox.Name = Constants.nj()
        Me.Dep2TextBox.Size = New System.Drawing.Size(177, 22)
        Me.Dep2TextBox.TabIndex = 111
        '
        'Dep2ComboBox
        '
        Me.Dep2ComboBox.FormattingEnabled = True
        Me.Dep2ComboBox.Location = New System.Drawing.Point(201, 65)
        Me.Dep2ComboBox.Name = Constants.nk()
        Me.Dep2ComboBox.Size = New System.Drawing.Size(91, 22)
        Me.Dep2ComboBox.TabIndex = 110
        '
        'Dep1ComboBox
        '
        Me.Dep1ComboBox.FormattingEnabled = True
        Me.Dep1ComboBox.Location = New System.Drawing.Point(201, 38)
        Me.Dep1ComboBox.Name = Constants.nl()
        Me.Dep1ComboBox.Size = New System.Drawing.Size(91, 22)
        Me.Dep1ComboBox.TabIndex = 109
        '
        'Dep1TextBox
        '
        Me.Dep1TextBox.Location = New System.Drawing.Point(17, 38)
        Me.Dep1TextBox.Name = Constants.nm()
        Me.Dep1TextBox.Size = New System.Drawing.Size(178, 22)
        Me.Dep1TextBox.TabIndex = 108
        '
        'DependencyTab6
        '
        Me.DependencyTab6.BackColor = System.Drawing.SystemColors.Control
        Me.DependencyTab6.Controls.Add(Me.ActionButton45)
        Me.DependencyTab6.Controls.Add(Me.ActionButton44)
        Me.DependencyTab6.Controls.Add(Me.CaptionLabel41)
        Me.DependencyTab6.Controls.Add(Me.CaptionLabel40)
        Me.DependencyTab6.Controls.Add(Me.CaptionLabel39)
        Me.DependencyTab6.Controls.Add(Me.CaptionLabel38)
        Me.DependencyTab6.Controls.Add(Me.CaptionLabel37)
        Me.DependencyTab6.Controls.Add(Me.CaptionLabel34)
        Me.DependencyTab6.Controls.Add(Me.NoteBox12)
        Me.DependencyTab6.Controls.Add(Me.NoteBox11)
        Me.DependencyTab6.Controls.Add(Me.NoteBox10)
        Me.DependencyTab6.Controls.Add(Me.NoteBox5)
        Me.DependencyTab6.Controls.Add(Me.NoteBox4)
        Me.DependencyTab6.Controls.Add(Me.NoteBox3)
        Me.DependencyTab6.Location = New System.Drawing.Point(4, 23)
        Me.DependencyTab6.Name = Constants.nn()
        Me.DependencyTab6.Padding = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.DependencyTab6.Size = New System.Drawing.Size(413, 460)
        Me.DependencyTab6.TabIndex = 7
        Me.DependencyTab6.Text = Constants.no()
        '
        'ActionButton45
        '
        Me.ActionButton45.ForeColor = System.Drawing.Color.Black
        Me.ActionButton45.Location = New System.Drawing.Point(295, 115)
        Me.ActionButton45.Name = Constants.np()
        Me.ActionButton45.Size = New System.Drawing.Size(100, 73)
        Me.ActionButton45.TabIndex = 13
        Me.ActionButton45.Text = Constants.nq()
        Me.ActionButton45.UseVisualStyleBackColor = True
        '
        'ActionButton44
        '
        Me.ActionButton44.ForeColor = System.Drawing.Color.Black
        Me.ActionButton44.Location = New System.Drawing.Point(295, 10)
        Me.ActionButton44.Name = Constants.nr()
        Me.ActionButton44.Size = New System.Drawing.Size(100, 73)
        Me.ActionButton44.TabIndex = 12
        Me.ActionButton44.Text = Constants.ns()
        Me.ActionButton44.UseVisualStyleBackColor = True
        '
        'CaptionLabel41
        '
        Me.CaptionLabel41.AutoSize = True
        Me.CaptionLabel41.ForeColor = System.Drawing.Color.Black
        Me.CaptionLabel41.Location = New System.Drawing.Point(20, 174)
        Me.CaptionLabel41.Name = Constants.nt()
        Me.CaptionLabel41.Size = New System.Drawing.Size(54, 14)
        Me.CaptionLabel41.TabIndex = 11
        Me.CaptionLabel41.Text = Constants.nu()
        '
        'CaptionLabel40
        '
        Me.CaptionLabel40.AutoSize = True
        Me.CaptionLabel40.ForeColor = System.Drawing.Color.Black
        Me.CaptionLabel40.Location = New System.Drawing.Point(20, 146)
        Me.CaptionLabel40.Name = Constants.nv()
        Me.CaptionLabel40.Size = New System.Drawing.Size(54, 14)
        Me.CaptionLabel40.TabIndex = 10
        Me.CaptionLabel40.Text = Constants.nw()
        '
        'CaptionLabel39
        '
        Me.CaptionLabel39.AutoSize = True
        Me.CaptionLabel39.ForeColor = System.Drawing.Color.Black
        Me.CaptionLabel39.Location = New System.Drawing.Point(20, 118)
        Me.CaptionLabel39.Name = Constants.nx()
        Me.CaptionLabel39.Size = New System.Drawing.Size(54, 14)
        Me.CaptionLabel39.TabIndex = 9
        Me.CaptionLabel39.Text = Constants.ny()
        '
        'CaptionLabel38
        '
        Me.CaptionLabel38.AutoSize = True
        Me.CaptionLabel38.ForeColor = System.Drawing.Color.Black
        Me.CaptionLabel38.Location = New System.Drawing.Point(20, 65)
        Me.CaptionLabel38.Name = Constants.nz()
        Me.CaptionLabel38.Size = New System.Drawing.Size(55, 14)
        Me.CaptionLabel38.TabIndex = 8
        Me.CaptionLabel38.Text = Constants.oa()
        '
        'CaptionLabel37
        '
        Me.CaptionLabel37.AutoSize = True
        Me.CaptionLabel37.ForeColor = System.Drawing.Color.Black
        Me.CaptionLabel37.Location = New System.Drawing.Point(20, 37)
        Me.CaptionLabel37.Name = Constants.ob()
        Me.CaptionLabel37.Size = New System.Drawing.Size(55, 14)
        Me.CaptionLabel37.TabIndex = 7
        Me.CaptionLabel37.Text = Constants.oc()
        '
        'CaptionLabel34
        '
        Me.CaptionLabel34.AutoSize = True
        Me.CaptionLabel34.ForeColor = System.Drawing.Color.Black
        Me.CaptionLabel34.Location = New System.Drawing.Point(20, 9)
        Me.CaptionLabel34.Name = Constants.od()
        Me.CaptionLabel34.Size = New System.Drawing.Size(56, 14)
        Me.CaptionLabel34.TabIndex = 6
        Me.CaptionLabel34.Text = Constants.oe()
        '
        'NoteBox12
        '
        Me.NoteBox12.Location = New System.Drawing.Point(97, 171)
        Me.NoteBox12.Name = Constants.[of]()
        Me.NoteBox12.Size = New System.Drawing.Size(181, 22)
        Me.NoteBox12.TabIndex = 5
        Me.NoteBox12.Text = Constants.og()
        '
        'NoteBox11
        '
        Me.NoteBox11.Location = New System.Drawing.Point(97, 143)
        Me.NoteBox11.Name = Constants.oh()
        Me.NoteBox11.Size = New System.Drawing.Size(181, 22)
        Me.NoteBox11.TabIndex = 4
        Me.NoteBox11.Text = Constants.oi()
        '
        'NoteBox10
        '
        Me.NoteBox10.Location = New System.Drawing.Point(97, 115)
        Me.NoteBox10.Name = Constants.oj()
        Me.NoteBox10.Size = New System.Drawing.Size(181, 22)
        Me.NoteBox10.TabIndex = 3
        Me.NoteBox10.Text = Constants.ok()
        '
        'NoteBox5
        '
        Me.NoteBox5.Location = New System.Drawing.Point(97, 62)
        Me.NoteBox5.Name = Constants.ol()
        Me.NoteBox5.Size = New System.Drawing.Size(104, 22)
        Me.NoteBox5.TabIndex = 2
        Me.NoteBox5.Text = Constants.om()
        '
        'NoteBox4
        '
        Me.NoteBox4.Location = New System.Drawing.Point(97, 34)
        Me.NoteBox4.Name = Constants.oo()
        Me.NoteBox4.Size = New System.Drawing.Size(104, 22)
        Me.NoteBox4.TabIndex = 1
        Me.NoteBox4.Text = Constants.op()
        '
        'NoteBox3
        '
        Me.NoteBox3.Location = New System.Drawing.Point(97, 6)
        Me.NoteBox3.Name = Constants.oq()
        Me.NoteBox3.Size = New System.Drawing.Size(104, 22)
        Me.NoteBox3.TabIndex = 0
        Me.NoteBox3.Text = Constants.os()
        '
        'ItemList
        '
        Me.ItemList.BackColor = System.Drawing.Color.Gray
        Me.ItemList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ItemList.Font = New System.Drawing.Font(Constants.bp(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ItemList.ForeColor = System.Drawing.Color.Black
        Me.ItemList.FormattingEnabled = True
        Me.ItemList.ItemHeight = 14
        Me.ItemList.Location = New System.Drawing.Point(429, 11)
        Me.ItemList.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.ItemList.Name = Constants.ot()
        Me.ItemList.Size = New System.Drawing.Size(568, 420)
        Me.ItemList.TabIndex = 296
        '
        'DiscountForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(913, 499)
        Me.Controls.Add(Me.ItemList)
        Me.Controls.Add(Me.TabControl1)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject(Constants.ou()), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.Name = Constants.ov()
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = Constants.ow()
        Me.TabControl1.ResumeLayout(False)
        Me.ListTab.ResumeLayout(False)
        Me.ListTab.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.DiscountTab.ResumeLayout(False)
        Me.DiscountTab.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.DependencyTab6.ResumeLayout(False)
        Me.DependencyTab6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TxtOkcSerino As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents CmbPort As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents TxtTutarOdeme As System.Windows.Forms.TextBox
    Friend WithEvents TxtTutarDepartman As System.Windows.Forms.TextBox
    Friend WithEvents TxtSira As System.Windows.Forms.TextBox
    Friend WithEvents TxtSeri As System.Windows.Forms.TextBox
    Friend WithEvents TxtMusteriPlaka As System.Windows.Forms.TextBox
    Friend WithEvents TxtTcvdNo As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CmbKasiyerKod As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtKasiyerSifre As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents ListTab As System.Windows.Forms.TabPage
    Friend WithEvents ActionButton52 As System.Windows.Forms.Button
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents ActionButton27 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents ConfirmButton As System.Windows.Forms.Button
    Friend WithEvents ManagerPasswordBox As System.Windows.Forms.TextBox
    Friend WithEvents ManagerPasswordLabel As System.Windows.Forms.Label
    Friend WithEvents BrandComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents BrandLabel As System.Windows.Forms.Label
    Friend WithEvents BackButton As System.Windows.Forms.Button
    Friend WithEvents HelpButton As System.Windows.Forms.Button
    Friend WithEvents ApplyButton As System.Windows.Forms.Button
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents ResetButton As System.Windows.Forms.Button
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ActionButton43 As System.Windows.Forms.Button
    Friend WithEvents ActionButton42 As System.Windows.Forms.Button
    Friend WithEvents ActionButton41 As System.Windows.Forms.Button
    Friend WithEvents ActionButton40 As System.Windows.Forms.Button
    Friend WithEvents ActionButton39 As System.Windows.Forms.Button
    Friend WithEvents TakistCombo As System.Windows.Forms.ComboBox
    Friend WithEvents PaymentLabel As System.Windows.Forms.Label
    Friend WithEvents PaymentMethodComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents BankPaymentLabel As System.Windows.Forms.Label
    Friend WithEvents BankPaymentComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents NextButton As System.Windows.Forms.Button
    Friend WithEvents ExitButton As System.Windows.Forms.Button
    Friend WithEvents RefreshButton As System.Windows.Forms.Button
    Friend WithEvents TxtTutarIndirim As System.Windows.Forms.TextBox
    Friend WithEvents DiscountLabel As System.Windows.Forms.Label
    Friend WithEvents DiscountAmountBox As System.Windows.Forms.TextBox
    Friend WithEvents DiscountTab As System.Windows.Forms.TabPage
    Friend WithEvents ActionButton50 As System.Windows.Forms.Button
    Friend WithEvents ActionButton48 As System.Windows.Forms.Button
    Friend WithEvents ActionButton47 As System.Windows.Forms.Button
    Friend WithEvents ActionButton46 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents NoteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ActionButton51 As System.Windows.Forms.Button
    Friend WithEvents DeleteButton As System.Windows.Forms.Button
    Friend WithEvents AmountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents ReferenceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents BankLabel As System.Windows.Forms.Label
    Friend WithEvents StartDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents BankComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EditButton As System.Windows.Forms.Button
    Friend WithEvents ReferenceLabel As System.Windows.Forms.Label
    Friend WithEvents EndDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents CodeLabel As System.Windows.Forms.Label
    Friend WithEvents StartDateLabel As System.Windows.Forms.Label
    Friend WithEvents SearchButton As System.Windows.Forms.Button
    Friend WithEvents AmountLabel As System.Windows.Forms.Label
    Friend WithEvents NoteLabel As System.Windows.Forms.Label
    Friend WithEvents ExportButton As System.Windows.Forms.Button
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents MersisTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents SicilnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents WebTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents VnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents ExtraInfoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Baslik5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Baslik4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Baslik3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Baslik2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Baslik1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents FisLimitTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents ActionButton49 As System.Windows.Forms.Button
    Friend WithEvents Dep12CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Dep12TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dep12ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Dep11CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Dep11TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dep11ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Dep10CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Dep10TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dep10ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Dep9CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Dep9TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dep9ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Dep8CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Dep7CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Dep6CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Dep5CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Dep4CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Dep3CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Dep2CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Dep1CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents CaptionLabel33 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents DepkaydetButton As System.Windows.Forms.Button
    Friend WithEvents Dep8TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dep8ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Dep7TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dep7ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Dep6TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dep6ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Dep5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dep5ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Dep4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dep4ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Dep3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dep3ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Dep2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dep2ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Dep1ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Dep1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents DependencyTab6 As System.Windows.Forms.TabPage
    Friend WithEvents ActionButton45 As System.Windows.Forms.Button
    Friend WithEvents ActionButton44 As System.Windows.Forms.Button
    Friend WithEvents CaptionLabel41 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel40 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel39 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel38 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel37 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel34 As System.Windows.Forms.Label
    Friend WithEvents NoteBox12 As System.Windows.Forms.TextBox
    Friend WithEvents NoteBox11 As System.Windows.Forms.TextBox
    Friend WithEvents NoteBox10 As System.Windows.Forms.TextBox
    Friend WithEvents NoteBox5 As System.Windows.Forms.TextBox
    Friend WithEvents NoteBox4 As System.Windows.Forms.TextBox
    Friend WithEvents NoteBox3 As System.Windows.Forms.TextBox
    Friend WithEvents ItemList As System.Windows.Forms.ListBox

End Class

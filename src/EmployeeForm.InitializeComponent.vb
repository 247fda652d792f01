Partial Public Class EmployeeForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EmployeeForm))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.StatusLabel3 = New System.Windows.Forms.Label()
        Me.SearchBox = New System.Windows.Forms.TextBox()
        Me.FileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.ImagePreview = New System.Windows.Forms.PictureBox()
        Me.HintLabel2 = New System.Windows.Forms.Label()
        Me.NameInput = New System.Windows.Forms.TextBox()
        Me.NameLabel2 = New System.Windows.Forms.Label()
        Me.EmailInput = New System.Windows.Forms.TextBox()
        Me.EmailLabel = New System.Windows.Forms.Label()
        Me.PhoneLabel = New System.Windows.Forms.Label()
        Me.AddressLabel = New System.Windows.Forms.Label()
        Me.ThumbnailPicture = New System.Windows.Forms.PictureBox()
        Me._joinDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.BirthDateLabel = New System.Windows.Forms.Label()
        Me.PhoneInput = New System.Windows.Forms.TextBox()
        Me.JobTitleLabel = New System.Windows.Forms.Label()
        Me._leaveDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.SubscribeCheckBox = New System.Windows.Forms.CheckBox()
        Me.SubscribeLabel = New System.Windows.Forms.Label()
        Me.AddressInput = New System.Windows.Forms.TextBox()
        Me.CityLabel = New System.Windows.Forms.Label()
        Me.CityInput = New System.Windows.Forms.TextBox()
        Me.ZipCodeInput = New System.Windows.Forms.TextBox()
        Me.ZipCodeLabel = New System.Windows.Forms.Label()
        Me.CountryLabel = New System.Windows.Forms.Label()
        Me.StateLabel = New System.Windows.Forms.Label()
        Me.StateInput = New System.Windows.Forms.TextBox()
        Me.CountryInput = New System.Windows.Forms.TextBox()
        Me.FaxInput = New System.Windows.Forms.TextBox()
        Me.MobileInput = New System.Windows.Forms.TextBox()
        Me.WebsiteInput = New System.Windows.Forms.TextBox()
        Me.CompanyInput = New System.Windows.Forms.TextBox()
        Me.CompanyLabel = New System.Windows.Forms.Label()
        Me.DescriptionLabel2 = New System.Windows.Forms.Label()
        Me.ReferenceLabel = New System.Windows.Forms.Label()
        Me.ReferenceInput = New System.Windows.Forms.TextBox()
        Me.RemarksInput = New System.Windows.Forms.TextBox()
        Me.SummaryInput = New System.Windows.Forms.TextBox()
        Me.DetailsInput = New System.Windows.Forms.TextBox()
        Me.ContactInput = New System.Windows.Forms.TextBox()
        Me.CommentInput = New System.Windows.Forms.TextBox()
        Me.CommentLabel2 = New System.Windows.Forms.Label()
        Me.ExtraInput = New System.Windows.Forms.TextBox()
        Me.ExtraLabel = New System.Windows.Forms.Label()
        Me.OptionalLabel = New System.Windows.Forms.Label()
        Me.OptionalInput = New System.Windows.Forms.TextBox()
        Me.ReferenceCodeInput = New System.Windows.Forms.TextBox()
        Me._birthDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.QuantityPicker = New System.Windows.Forms.NumericUpDown()
        Me.AmountPicker = New System.Windows.Forms.NumericUpDown()
        Me.PanNoLabel = New System.Windows.Forms.Label()
        Me.TotalInput = New System.Windows.Forms.TextBox()
        Me.TotalCodeInput = New System.Windows.Forms.TextBox()
        Me.TotalLabel = New System.Windows.Forms.Label()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.SubtitleLabel = New System.Windows.Forms.Label()
        Me.DescriptionLabel = New System.Windows.Forms.Label()
        Me.HintLabel = New System.Windows.Forms.Label()
        Me.ErrorLabel = New System.Windows.Forms.Label()
        Me.WarningLabel2 = New System.Windows.Forms.Label()
        Me.FirstOptionRadio = New System.Windows.Forms.RadioButton()
        Me.SecondOptionRadio = New System.Windows.Forms.RadioButton()
        Me.CaptionLabel = New System.Windows.Forms.Label()
        Me.NoteLabel = New System.Windows.Forms.Label()
        Me.ToolbarPanel = New System.Windows.Forms.Panel()
        Me.FromDateLabel = New System.Windows.Forms.Label()
        Me.DateLabel = New System.Windows.Forms.Label()
        Me.ToDateLabel = New System.Windows.Forms.Label()
        Me.WorkingLabel = New System.Windows.Forms.Label()
        Me.OtEligLabel = New System.Windows.Forms.Label()
        Me.LunchLabel = New System.Windows.Forms.Label()
        Me.EarnLabel = New System.Windows.Forms.Label()
        Me.DeduLabel = New System.Windows.Forms.Label()
        Me.ShiftInfoLabel = New System.Windows.Forms.Label()
        Me.ButtonPanel = New System.Windows.Forms.Panel()
        Me.EmployeeGrid = New System.Windows.Forms.DataGridView()
        Me.ContentPanel = New System.Windows.Forms.Panel()
        Me.LinesGrid = New System.Windows.Forms.DataGridView()
        Me.TitleLabel3 = New System.Windows.Forms.Label()
        Me.SearchTextBox = New System.Windows.Forms.TextBox()
        Me.RowContextMenu2 = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.AddMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HeaderLabel = New System.Windows.Forms.Label()
        Me.InvoiceNumberTextBox = New System.Windows.Forms.TextBox()
        Me.DatePicker = New System.Windows.Forms.DateTimePicker()
        Me.SelectAllCheckBox = New System.Windows.Forms.CheckBox()
        Me.DueDateLabel = New System.Windows.Forms.Label()
        Me.EditModeCheckBox = New System.Windows.Forms.CheckBox()
        Me.ReceivedLabel = New System.Windows.Forms.Label()
        Me.ButtonPanel2 = New System.Windows.Forms.Panel()
        Me.CodeTextBox = New System.Windows.Forms.TextBox()
        Me.NameTextBox = New System.Windows.Forms.TextBox()
        Me.NameLabel = New System.Windows.Forms.Label()
        Me.CodeLabel = New System.Windows.Forms.Label()
        Me.DeptTextBox = New System.Windows.Forms.TextBox()
        Me.DeptLabel = New System.Windows.Forms.Label()
        Me.DesgTextBox = New System.Windows.Forms.TextBox()
        Me.DesgLabel = New System.Windows.Forms.Label()
        Me.ShiftLabel = New System.Windows.Forms.Label()
        Me.FromDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.HintLabel3 = New System.Windows.Forms.Label()
        Me.FilterPanel = New System.Windows.Forms.Panel()
        Me.BranchTextBox = New System.Windows.Forms.TextBox()
        Me.BranchLabel = New System.Windows.Forms.Label()
        Me.CadreTextBox = New System.Windows.Forms.TextBox()
        Me.CatgTextBox = New System.Windows.Forms.TextBox()
        Me.ShiftTextBox = New System.Windows.Forms.TextBox()
        Me.OtMinTextBox = New System.Windows.Forms.TextBox()
        Me.OtMinLabel = New System.Windows.Forms.Label()
        Me.BreakTimeTextBox = New System.Windows.Forms.TextBox()
        Me.BreakTimeLabel = New System.Windows.Forms.Label()
        Me.BreakDeduTextBox = New System.Windows.Forms.TextBox()
        Me.BreakDeduLabel = New System.Windows.Forms.Label()
        Me.CardNoLabel = New System.Windows.Forms.Label()
        Me.TickNoLabel = New System.Windows.Forms.Label()
        Me.FingerLabel = New System.Windows.Forms.Label()
        Me.AttnLabel = New System.Windows.Forms.Label()
        Me.ToDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.SupplierLabel = New System.Windows.Forms.Label()
        Me.ArchiveGrid = New System.Windows.Forms.DataGridView()
        Me.CommentLabel = New System.Windows.Forms.Label()
        Me.SummaryGrid = New System.Windows.Forms.DataGridView()
        Me.CommentTextBox = New System.Windows.Forms.TextBox()
        Me.SupplierTextBox = New System.Windows.Forms.TextBox()
        Me.CustomerTextBox = New System.Windows.Forms.TextBox()
        Me.TaxTextBox = New System.Windows.Forms.TextBox()
        Me.RowContextMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.CopyMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UndoMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedoMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectAllMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FindMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TaxLabel = New System.Windows.Forms.Label()
        Me.TotalLabel2 = New System.Windows.Forms.Label()
        Me.DiscountTextBox = New System.Windows.Forms.TextBox()
        Me.WarningLabel = New System.Windows.Forms.Label()
        Me.CustomerLabel = New System.Windows.Forms.Label()
        Me.AddressTextBox = New System.Windows.Forms.TextBox()
        Me.ItemContextMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.LimitTextBox = New System.Windows.Forms.TextBox()
        Me.FooterLabel = New System.Windows.Forms.Label()
        Me.CodeTextBox2 = New System.Windows.Forms.TextBox()
        Me.HistoryContextMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.OpenMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReferenceTextBox = New System.Windows.Forms.TextBox()
        Me.GridContextMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.ExportMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnableLoggingCheckBox = New System.Windows.Forms.CheckBox()
        Me.ActiveCheckBox = New System.Windows.Forms.CheckBox()
        Me.ShowHiddenCheckBox = New System.Windows.Forms.CheckBox()
        Me.HeaderPanel = New System.Windows.Forms.Panel()
        Me._branchNameTextBox = New System.Windows.Forms.TextBox()
        Me.ListContextMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.BankLabel = New System.Windows.Forms.Label()
        Me._departmentTextBox = New System.Windows.Forms.TextBox()
        Me.TreeContextMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.SortTextBox = New System.Windows.Forms.TextBox()
        Me.TabContextMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.DateLabel2 = New System.Windows.Forms.Label()
        Me.SearchTextBox3 = New System.Windows.Forms.TextBox()
        Me.ToolbarContextMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me._shiftGroupTextBox = New System.Windows.Forms.TextBox()
        Me.StatusContextMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.FilterTextBox = New System.Windows.Forms.TextBox()
        Me.NotifyContextMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.TotalLabel3 = New System.Windows.Forms.Label()
        Me.NameTextBox2 = New System.Windows.Forms.TextBox()
        Me.RemarksTextBox = New System.Windows.Forms.TextBox()
        Me.AmountLabel = New System.Windows.Forms.Label()
        Me.AgreeCheckBox = New System.Windows.Forms.CheckBox()
        Me.NotesTextBox = New System.Windows.Forms.TextBox()
        Me.ValueLabel = New System.Windows.Forms.Label()
        Me.FooterPanel = New System.Windows.Forms.Panel()
        Me.ThirdOptionRadio = New System.Windows.Forms.RadioButton()
        Me.FourthOptionRadio = New System.Windows.Forms.RadioButton()
        Me.SubtotalLabel = New System.Windows.Forms.Label()
        Me.DescriptionLabel3 = New System.Windows.Forms.Label()
        Me.StatusLabel2 = New System.Windows.Forms.Label()
        Me.FindPanel = New System.Windows.Forms.Panel()
        Me.FooterPanel2 = New System.Windows.Forms.Panel()
        Me.ItemsGrid = New System.Windows.Forms.DataGridView()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.OkButton = New System.Windows.Forms.Button()
        Me.ProgressLabel = New System.Windows.Forms.Label()
        Me.InputTextBox = New System.Windows.Forms.TextBox()
        Me.ResultsGrid = New System.Windows.Forms.DataGridView()
        Me.MainPanel = New System.Windows.Forms.Panel()
        Me.BarcodeTextBox = New System.Windows.Forms.TextBox()
        Me.ListContextMenu2 = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.BarcodeLabel = New System.Windows.Forms.Label()
        Me.QuantityTextBox = New System.Windows.Forms.TextBox()
        Me.ActionContextMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.UnitLabel = New System.Windows.Forms.Label()
        Me.PriceTextBox = New System.Windows.Forms.TextBox()
        Me.TagContextMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.PriceLabel = New System.Windows.Forms.Label()
        Me.SearchTextBox2 = New System.Windows.Forms.TextBox()
        Me.FilterTextBox2 = New System.Windows.Forms.TextBox()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.TitleLabel2 = New System.Windows.Forms.Label()
        Me.GridContextMenu2 = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.OpenMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.ImagePreview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThumbnailPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QuantityPicker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AmountPicker, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolbarPanel.SuspendLayout()
        Me.ButtonPanel.SuspendLayout()
        CType(Me.EmployeeGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContentPanel.SuspendLayout()
        CType(Me.LinesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RowContextMenu2.SuspendLayout()
        Me.ButtonPanel2.SuspendLayout()
        Me.FilterPanel.SuspendLayout()
        CType(Me.ArchiveGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SummaryGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RowContextMenu.SuspendLayout()
        Me.HistoryContextMenu.SuspendLayout()
        Me.GridContextMenu.SuspendLayout()
        Me.HeaderPanel.SuspendLayout()
        Me.FooterPanel.SuspendLayout()
        Me.FindPanel.SuspendLayout()
        Me.FooterPanel2.SuspendLayout()
        CType(Me.ItemsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResultsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainPanel.SuspendLayout()
        Me.GridContextMenu2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.StatusLabel3.AutoSize = True
        Me.StatusLabel3.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel3.ForeColor = System.Drawing.Color.Maroon
        Me.StatusLabel3.Location = New System.Drawing.Point(3, 9)
        Me.StatusLabel3.Name = "Label1"
        Me.StatusLabel3.Size = New System.Drawing.Size(54, 16)
        Me.StatusLabel3.TabIndex = 19
        Me.StatusLabel3.Text = "Employee"
        '
        'txtEmployee
        '
        Me.SearchBox.BackColor = System.Drawing.Color.White
        Me.SearchBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SearchBox.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchBox.ForeColor = System.Drawing.Color.Navy
        Me.SearchBox.Location = New System.Drawing.Point(105, 5)
        Me.SearchBox.Name = "txtEmployee"
        Me.SearchBox.Size = New System.Drawing.Size(220, 20)
        Me.SearchBox.TabIndex = 2
        '
        'OpenFileDialog1
        '
        Me.FileDialog.FileName = "OpenFileDialog1"
        '
        'PictureBox2
        '
        Me.ImagePreview.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ImagePreview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ImagePreview.Location = New System.Drawing.Point(578, 135)
        Me.ImagePreview.Name = "PictureBox2"
        Me.ImagePreview.Size = New System.Drawing.Size(76, 34)
        Me.ImagePreview.TabIndex = 5
        Me.ImagePreview.TabStop = False
        Me.ImagePreview.Visible = False
        '
        'Label22
        '
        Me.HintLabel2.AutoSize = True
        Me.HintLabel2.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HintLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.HintLabel2.Location = New System.Drawing.Point(3, 135)
        Me.HintLabel2.Name = "Label22"
        Me.HintLabel2.Size = New System.Drawing.Size(79, 16)
        Me.HintLabel2.TabIndex = 42
        Me.HintLabel2.Text = "Branch/Group"
        '
        'txtCard
        '
        Me.NameInput.BackColor = System.Drawing.Color.White
        Me.NameInput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NameInput.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameInput.ForeColor = System.Drawing.Color.Navy
        Me.NameInput.Location = New System.Drawing.Point(105, 47)
        Me.NameInput.Name = "txtCard"
        Me.NameInput.Size = New System.Drawing.Size(95, 20)
        Me.NameInput.TabIndex = 4
        '
        'Label21
        '
        Me.NameLabel2.AutoSize = True
        Me.NameLabel2.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.NameLabel2.Location = New System.Drawing.Point(3, 51)
        Me.NameLabel2.Name = "Label21"
        Me.NameLabel2.Size = New System.Drawing.Size(81, 16)
        Me.NameLabel2.TabIndex = 41
        Me.NameLabel2.Text = "Device User Id"
        '
        'txtTicket
        '
        Me.EmailInput.BackColor = System.Drawing.Color.White
        Me.EmailInput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmailInput.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailInput.ForeColor = System.Drawing.Color.Navy
        Me.EmailInput.Location = New System.Drawing.Point(105, 26)
        Me.EmailInput.Name = "txtTicket"
        Me.EmailInput.Size = New System.Drawing.Size(95, 20)
        Me.EmailInput.TabIndex = 3
        '
        'Label17
        '
        Me.EmailLabel.AutoSize = True
        Me.EmailLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailLabel.ForeColor = System.Drawing.Color.Maroon
        Me.EmailLabel.Location = New System.Drawing.Point(3, 30)
        Me.EmailLabel.Name = "Label17"
        Me.EmailLabel.Size = New System.Drawing.Size(51, 16)
        Me.EmailLabel.TabIndex = 38
        Me.EmailLabel.Text = "Enroll No"
        '
        'Label18
        '
        Me.PhoneLabel.AutoSize = True
        Me.PhoneLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhoneLabel.ForeColor = System.Drawing.Color.Maroon
        Me.PhoneLabel.Location = New System.Drawing.Point(3, 112)
        Me.PhoneLabel.Name = "Label18"
        Me.PhoneLabel.Size = New System.Drawing.Size(68, 16)
        Me.PhoneLabel.TabIndex = 36
        Me.PhoneLabel.Text = "Department"
        '
        'Label19
        '
        Me.AddressLabel.AutoSize = True
        Me.AddressLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressLabel.ForeColor = System.Drawing.Color.Maroon
        Me.AddressLabel.Location = New System.Drawing.Point(3, 91)
        Me.AddressLabel.Name = "Label19"
        Me.AddressLabel.Size = New System.Drawing.Size(67, 16)
        Me.AddressLabel.TabIndex = 39
        Me.AddressLabel.Text = "Designation"
        '
        'PictureBox1
        '
        Me.ThumbnailPicture.BackColor = System.Drawing.Color.SteelBlue
        Me.ThumbnailPicture.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ThumbnailPicture.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ThumbnailPicture.InitialImage = CType(resources.GetObject("PictureBox1.InitialImage"), System.Drawing.Image)
        Me.ThumbnailPicture.Location = New System.Drawing.Point(1019, 47)
        Me.ThumbnailPicture.Name = "PictureBox1"
        Me.ThumbnailPicture.Size = New System.Drawing.Size(206, 251)
        Me.ThumbnailPicture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ThumbnailPicture.TabIndex = 5
        Me.ThumbnailPicture.TabStop = False
        '
        'DtpJoin
        '
        Me._joinDatePicker.CalendarTitleForeColor = System.Drawing.Color.FromArgb(CType(CType(53, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(118, Byte), Integer))
        Me._joinDatePicker.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._joinDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me._joinDatePicker.Location = New System.Drawing.Point(445, 173)
        Me._joinDatePicker.Margin = New System.Windows.Forms.Padding(0)
        Me._joinDatePicker.Name = "DtpJoin"
        Me._joinDatePicker.Size = New System.Drawing.Size(111, 20)
        Me._joinDatePicker.TabIndex = 29
        '
        'Label8
        '
        Me.BirthDateLabel.AutoSize = True
        Me.BirthDateLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BirthDateLabel.ForeColor = System.Drawing.Color.Maroon
        Me.BirthDateLabel.Location = New System.Drawing.Point(354, 175)
        Me.BirthDateLabel.Name = "Label8"
        Me.BirthDateLabel.Size = New System.Drawing.Size(70, 16)
        Me.BirthDateLabel.TabIndex = 28
        Me.BirthDateLabel.Text = "Joining Date"
        '
        'txtReason
        '
        Me.PhoneInput.BackColor = System.Drawing.Color.White
        Me.PhoneInput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PhoneInput.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhoneInput.ForeColor = System.Drawing.Color.Navy
        Me.PhoneInput.Location = New System.Drawing.Point(958, 301)
        Me.PhoneInput.Name = "txtReason"
        Me.PhoneInput.Size = New System.Drawing.Size(267, 20)
        Me.PhoneInput.TabIndex = 55
        '
        'Label36
        '
        Me.JobTitleLabel.AutoSize = True
        Me.JobTitleLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JobTitleLabel.ForeColor = System.Drawing.Color.Maroon
        Me.JobTitleLabel.Location = New System.Drawing.Point(894, 303)
        Me.JobTitleLabel.Name = "Label36"
        Me.JobTitleLabel.Size = New System.Drawing.Size(66, 16)
        Me.JobTitleLabel.TabIndex = 38
        Me.JobTitleLabel.Text = "Exit Reason"
        '
        'dtpLeave
        '
        Me._leaveDatePicker.CalendarForeColor = System.Drawing.Color.OliveDrab
        Me._leaveDatePicker.CalendarMonthBackground = System.Drawing.Color.PeachPuff
        Me._leaveDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me._leaveDatePicker.Location = New System.Drawing.Point(802, 301)
        Me._leaveDatePicker.Name = "dtpLeave"
        Me._leaveDatePicker.Size = New System.Drawing.Size(87, 20)
        Me._leaveDatePicker.TabIndex = 54
        '
        'chkLiv
        '
        Me.SubscribeCheckBox.AutoSize = True
        Me.SubscribeCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SubscribeCheckBox.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubscribeCheckBox.ForeColor = System.Drawing.Color.Maroon
        Me.SubscribeCheckBox.Location = New System.Drawing.Point(724, 301)
        Me.SubscribeCheckBox.Name = "chkLiv"
        Me.SubscribeCheckBox.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SubscribeCheckBox.Size = New System.Drawing.Size(74, 20)
        Me.SubscribeCheckBox.TabIndex = 53
        Me.SubscribeCheckBox.Text = "Resigned "
        Me.SubscribeCheckBox.UseVisualStyleBackColor = True
        '
        'Label44
        '
        Me.SubscribeLabel.AutoSize = True
        Me.SubscribeLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubscribeLabel.ForeColor = System.Drawing.Color.Maroon
        Me.SubscribeLabel.Location = New System.Drawing.Point(3, 280)
        Me.SubscribeLabel.Name = "Label44"
        Me.SubscribeLabel.Size = New System.Drawing.Size(266, 16)
        Me.SubscribeLabel.TabIndex = 49
        Me.SubscribeLabel.Text = "If Emegency Contact Person Name && Mobile Number"
        '
        'txtConPer
        '
        Me.AddressInput.BackColor = System.Drawing.Color.White
        Me.AddressInput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AddressInput.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressInput.ForeColor = System.Drawing.Color.Navy
        Me.AddressInput.Location = New System.Drawing.Point(267, 278)
        Me.AddressInput.Name = "txtConPer"
        Me.AddressInput.Size = New System.Drawing.Size(410, 20)
        Me.AddressInput.TabIndex = 15
        '
        'Label7
        '
        Me.CityLabel.AutoSize = True
        Me.CityLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CityLabel.ForeColor = System.Drawing.Color.Maroon
        Me.CityLabel.Location = New System.Drawing.Point(719, 7)
        Me.CityLabel.Name = "Label7"
        Me.CityLabel.Size = New System.Drawing.Size(81, 16)
        Me.CityLabel.TabIndex = 35
        Me.CityLabel.Text = "Company Email"
        '
        'txtMobile
        '
        Me.CityInput.BackColor = System.Drawing.Color.White
        Me.CityInput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CityInput.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CityInput.ForeColor = System.Drawing.Color.Navy
        Me.CityInput.Location = New System.Drawing.Point(802, 47)
        Me.CityInput.Name = "txtMobile"
        Me.CityInput.Size = New System.Drawing.Size(211, 20)
        Me.CityInput.TabIndex = 39
        '
        'txtMail
        '
        Me.ZipCodeInput.BackColor = System.Drawing.Color.White
        Me.ZipCodeInput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ZipCodeInput.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZipCodeInput.ForeColor = System.Drawing.Color.Navy
        Me.ZipCodeInput.Location = New System.Drawing.Point(802, 5)
        Me.ZipCodeInput.Name = "txtMail"
        Me.ZipCodeInput.Size = New System.Drawing.Size(211, 20)
        Me.ZipCodeInput.TabIndex = 37
        '
        'Label16
        '
        Me.ZipCodeLabel.AutoSize = True
        Me.ZipCodeLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZipCodeLabel.ForeColor = System.Drawing.Color.Maroon
        Me.ZipCodeLabel.Location = New System.Drawing.Point(719, 51)
        Me.ZipCodeLabel.Name = "Label16"
        Me.ZipCodeLabel.Size = New System.Drawing.Size(87, 16)
        Me.ZipCodeLabel.TabIndex = 47
        Me.ZipCodeLabel.Text = "Company Mobile"
        '
        'Label14
        '
        Me.CountryLabel.AutoSize = True
        Me.CountryLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CountryLabel.ForeColor = System.Drawing.Color.Maroon
        Me.CountryLabel.Location = New System.Drawing.Point(719, 280)
        Me.CountryLabel.Name = "Label14"
        Me.CountryLabel.Size = New System.Drawing.Size(35, 16)
        Me.CountryLabel.TabIndex = 45
        Me.CountryLabel.Text = "State"
        '
        'Label11
        '
        Me.StateLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateLabel.ForeColor = System.Drawing.Color.Maroon
        Me.StateLabel.Location = New System.Drawing.Point(719, 194)
        Me.StateLabel.Name = "Label11"
        Me.StateLabel.Size = New System.Drawing.Size(67, 39)
        Me.StateLabel.TabIndex = 36
        Me.StateLabel.Text = "Permanent  Address"
        '
        'txtState
        '
        Me.StateInput.BackColor = System.Drawing.Color.White
        Me.StateInput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StateInput.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateInput.ForeColor = System.Drawing.Color.Navy
        Me.StateInput.Location = New System.Drawing.Point(802, 278)
        Me.StateInput.MaxLength = 50
        Me.StateInput.Name = "txtState"
        Me.StateInput.Size = New System.Drawing.Size(155, 20)
        Me.StateInput.TabIndex = 51
        '
        'txtAdd1
        '
        Me.CountryInput.BackColor = System.Drawing.Color.White
        Me.CountryInput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CountryInput.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CountryInput.ForeColor = System.Drawing.Color.Navy
        Me.CountryInput.Location = New System.Drawing.Point(802, 194)
        Me.CountryInput.MaxLength = 50
        Me.CountryInput.Name = "txtAdd1"
        Me.CountryInput.Size = New System.Drawing.Size(211, 20)
        Me.CountryInput.TabIndex = 47
        '
        'txtPin
        '
        Me.FaxInput.BackColor = System.Drawing.Color.White
        Me.FaxInput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FaxInput.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaxInput.ForeColor = System.Drawing.Color.Navy
        Me.FaxInput.Location = New System.Drawing.Point(958, 278)
        Me.FaxInput.MaxLength = 6
        Me.FaxInput.Name = "txtPin"
        Me.FaxInput.Size = New System.Drawing.Size(55, 20)
        Me.FaxInput.TabIndex = 52
        '
        'txtAdd2
        '
        Me.MobileInput.BackColor = System.Drawing.Color.White
        Me.MobileInput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MobileInput.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MobileInput.ForeColor = System.Drawing.Color.Navy
        Me.MobileInput.Location = New System.Drawing.Point(802, 215)
        Me.MobileInput.MaxLength = 50
        Me.MobileInput.Name = "txtAdd2"
        Me.MobileInput.Size = New System.Drawing.Size(211, 20)
        Me.MobileInput.TabIndex = 48
        '
        'txtAdd3
        '
        Me.WebsiteInput.BackColor = System.Drawing.Color.White
        Me.WebsiteInput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WebsiteInput.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WebsiteInput.ForeColor = System.Drawing.Color.Navy
        Me.WebsiteInput.Location = New System.Drawing.Point(802, 236)
        Me.WebsiteInput.MaxLength = 50
        Me.WebsiteInput.Name = "txtAdd3"
        Me.WebsiteInput.Size = New System.Drawing.Size(211, 20)
        Me.WebsiteInput.TabIndex = 49
        '
        'txtCity
        '
        Me.CompanyInput.BackColor = System.Drawing.Color.White
        Me.CompanyInput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CompanyInput.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompanyInput.ForeColor = System.Drawing.Color.Navy
        Me.CompanyInput.Location = New System.Drawing.Point(802, 257)
        Me.CompanyInput.MaxLength = 50
        Me.CompanyInput.Name = "txtCity"
        Me.CompanyInput.Size = New System.Drawing.Size(211, 20)
        Me.CompanyInput.TabIndex = 50
        '
        'Label12
        '
        Me.CompanyLabel.AutoSize = True
        Me.CompanyLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompanyLabel.ForeColor = System.Drawing.Color.Maroon
        Me.CompanyLabel.Location = New System.Drawing.Point(719, 259)
        Me.CompanyLabel.Name = "Label12"
        Me.CompanyLabel.Size = New System.Drawing.Size(29, 16)
        Me.CompanyLabel.TabIndex = 40
        Me.CompanyLabel.Text = "City"
        '
        'Label31
        '
        Me.DescriptionLabel2.AutoSize = True
        Me.DescriptionLabel2.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.DescriptionLabel2.Location = New System.Drawing.Point(719, 175)
        Me.DescriptionLabel2.Name = "Label31"
        Me.DescriptionLabel2.Size = New System.Drawing.Size(35, 16)
        Me.DescriptionLabel2.TabIndex = 62
        Me.DescriptionLabel2.Text = "State"
        '
        'Label41
        '
        Me.ReferenceLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReferenceLabel.ForeColor = System.Drawing.Color.Maroon
        Me.ReferenceLabel.Location = New System.Drawing.Point(719, 89)
        Me.ReferenceLabel.Name = "Label41"
        Me.ReferenceLabel.Size = New System.Drawing.Size(92, 39)
        Me.ReferenceLabel.TabIndex = 59
        Me.ReferenceLabel.Text = "Communication  Address"
        '
        'txtComState
        '
        Me.ReferenceInput.BackColor = System.Drawing.Color.White
        Me.ReferenceInput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReferenceInput.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReferenceInput.ForeColor = System.Drawing.Color.Navy
        Me.ReferenceInput.Location = New System.Drawing.Point(802, 173)
        Me.ReferenceInput.MaxLength = 30
        Me.ReferenceInput.Name = "txtComState"
        Me.ReferenceInput.Size = New System.Drawing.Size(155, 20)
        Me.ReferenceInput.TabIndex = 45
        '
        'txtComAdd1
        '
        Me.RemarksInput.BackColor = System.Drawing.Color.White
        Me.RemarksInput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RemarksInput.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemarksInput.ForeColor = System.Drawing.Color.Navy
        Me.RemarksInput.Location = New System.Drawing.Point(802, 89)
        Me.RemarksInput.MaxLength = 50
        Me.RemarksInput.Name = "txtComAdd1"
        Me.RemarksInput.Size = New System.Drawing.Size(211, 20)
        Me.RemarksInput.TabIndex = 41
        '
        'txtComPin
        '
        Me.SummaryInput.BackColor = System.Drawing.Color.White
        Me.SummaryInput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SummaryInput.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SummaryInput.ForeColor = System.Drawing.Color.Navy
        Me.SummaryInput.Location = New System.Drawing.Point(958, 173)
        Me.SummaryInput.MaxLength = 6
        Me.SummaryInput.Name = "txtComPin"
        Me.SummaryInput.Size = New System.Drawing.Size(55, 20)
        Me.SummaryInput.TabIndex = 46
        '
        'txtComAdd2
        '
        Me.DetailsInput.BackColor = System.Drawing.Color.White
        Me.DetailsInput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DetailsInput.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailsInput.ForeColor = System.Drawing.Color.Navy
        Me.DetailsInput.Location = New System.Drawing.Point(802, 110)
        Me.DetailsInput.MaxLength = 50
        Me.DetailsInput.Name = "txtComAdd2"
        Me.DetailsInput.Size = New System.Drawing.Size(211, 20)
        Me.DetailsInput.TabIndex = 42
        '
        'txtComAdd3
        '
        Me.ContactInput.BackColor = System.Drawing.Color.White
        Me.ContactInput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContactInput.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContactInput.ForeColor = System.Drawing.Color.Navy
        Me.ContactInput.Location = New System.Drawing.Point(802, 131)
        Me.ContactInput.MaxLength = 50
        Me.ContactInput.Name = "txtComAdd3"
        Me.ContactInput.Size = New System.Drawing.Size(211, 20)
        Me.ContactInput.TabIndex = 43
        '
        'txtComCity
        '
        Me.CommentInput.BackColor = System.Drawing.Color.White
        Me.CommentInput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CommentInput.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommentInput.ForeColor = System.Drawing.Color.Navy
        Me.CommentInput.Location = New System.Drawing.Point(802, 152)
        Me.CommentInput.MaxLength = 30
        Me.CommentInput.Name = "txtComCity"
        Me.CommentInput.Size = New System.Drawing.Size(211, 20)
        Me.CommentInput.TabIndex = 44
        '
        'Label42
        '
        Me.CommentLabel2.AutoSize = True
        Me.CommentLabel2.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommentLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.CommentLabel2.Location = New System.Drawing.Point(719, 131)
        Me.CommentLabel2.Name = "Label42"
        Me.CommentLabel2.Size = New System.Drawing.Size(29, 16)
        Me.CommentLabel2.TabIndex = 60
        Me.CommentLabel2.Text = "City"
        '
        'txtPerMobile
        '
        Me.ExtraInput.BackColor = System.Drawing.Color.White
        Me.ExtraInput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExtraInput.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtraInput.ForeColor = System.Drawing.Color.Navy
        Me.ExtraInput.Location = New System.Drawing.Point(802, 68)
        Me.ExtraInput.Name = "txtPerMobile"
        Me.ExtraInput.Size = New System.Drawing.Size(211, 20)
        Me.ExtraInput.TabIndex = 40
        '
        'Label30
        '
        Me.ExtraLabel.AutoSize = True
        Me.ExtraLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtraLabel.ForeColor = System.Drawing.Color.Maroon
        Me.ExtraLabel.Location = New System.Drawing.Point(719, 72)
        Me.ExtraLabel.Name = "Label30"
        Me.ExtraLabel.Size = New System.Drawing.Size(84, 16)
        Me.ExtraLabel.TabIndex = 52
        Me.ExtraLabel.Text = "Personal Mobile"
        '
        'Label24
        '
        Me.OptionalLabel.AutoSize = True
        Me.OptionalLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionalLabel.ForeColor = System.Drawing.Color.Maroon
        Me.OptionalLabel.Location = New System.Drawing.Point(719, 30)
        Me.OptionalLabel.Name = "Label24"
        Me.OptionalLabel.Size = New System.Drawing.Size(78, 16)
        Me.OptionalLabel.TabIndex = 50
        Me.OptionalLabel.Text = "Personal Email"
        '
        'txtPerMail
        '
        Me.OptionalInput.BackColor = System.Drawing.Color.White
        Me.OptionalInput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OptionalInput.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionalInput.ForeColor = System.Drawing.Color.Navy
        Me.OptionalInput.Location = New System.Drawing.Point(802, 26)
        Me.OptionalInput.Name = "txtPerMail"
        Me.OptionalInput.Size = New System.Drawing.Size(211, 20)
        Me.OptionalInput.TabIndex = 38
        '
        'txtPan
        '
        Me.ReferenceCodeInput.BackColor = System.Drawing.Color.White
        Me.ReferenceCodeInput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReferenceCodeInput.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReferenceCodeInput.ForeColor = System.Drawing.Color.Navy
        Me.ReferenceCodeInput.Location = New System.Drawing.Point(445, 3)
        Me.ReferenceCodeInput.MaxLength = 11
        Me.ReferenceCodeInput.Name = "txtPan"
        Me.ReferenceCodeInput.Size = New System.Drawing.Size(232, 20)
        Me.ReferenceCodeInput.TabIndex = 16
        '
        'DtpBirth
        '
        Me._birthDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me._birthDatePicker.Location = New System.Drawing.Point(445, 130)
        Me._birthDatePicker.Name = "DtpBirth"
        Me._birthDatePicker.Size = New System.Drawing.Size(111, 20)
        Me._birthDatePicker.TabIndex = 27
        '
        'numYear
        '
        Me.QuantityPicker.Location = New System.Drawing.Point(445, 194)
        Me.QuantityPicker.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.QuantityPicker.Name = "numYear"
        Me.QuantityPicker.Size = New System.Drawing.Size(42, 20)
        Me.QuantityPicker.TabIndex = 30
        '
        'numMonth
        '
        Me.AmountPicker.Location = New System.Drawing.Point(514, 194)
        Me.AmountPicker.Maximum = New Decimal(New Integer() {11, 0, 0, 0})
        Me.AmountPicker.Name = "numMonth"
        Me.AmountPicker.Size = New System.Drawing.Size(42, 20)
        Me.AmountPicker.TabIndex = 31
        '
        'Label9
        '
        Me.PanNoLabel.AutoSize = True
        Me.PanNoLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanNoLabel.ForeColor = System.Drawing.Color.Maroon
        Me.PanNoLabel.Location = New System.Drawing.Point(354, 5)
        Me.PanNoLabel.Name = "Label9"
        Me.PanNoLabel.Size = New System.Drawing.Size(47, 16)
        Me.PanNoLabel.TabIndex = 32
        Me.PanNoLabel.Text = "PAN No."
        '
        'txtFather
        '
        Me.TotalInput.BackColor = System.Drawing.Color.White
        Me.TotalInput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalInput.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalInput.ForeColor = System.Drawing.Color.Navy
        Me.TotalInput.Location = New System.Drawing.Point(105, 68)
        Me.TotalInput.Name = "txtFather"
        Me.TotalInput.Size = New System.Drawing.Size(220, 20)
        Me.TotalInput.TabIndex = 5
        '
        'txtQual
        '
        Me.TotalCodeInput.BackColor = System.Drawing.Color.White
        Me.TotalCodeInput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalCodeInput.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalCodeInput.ForeColor = System.Drawing.Color.Navy
        Me.TotalCodeInput.Location = New System.Drawing.Point(445, 215)
        Me.TotalCodeInput.Name = "txtQual"
        Me.TotalCodeInput.Size = New System.Drawing.Size(232, 20)
        Me.TotalCodeInput.TabIndex = 32
        '
        'Label27
        '
        Me.TotalLabel.AutoSize = True
        Me.TotalLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalLabel.ForeColor = System.Drawing.Color.Maroon
        Me.TotalLabel.Location = New System.Drawing.Point(556, 196)
        Me.TotalLabel.Name = "Label27"
        Me.TotalLabel.Size = New System.Drawing.Size(39, 16)
        Me.TotalLabel.TabIndex = 33
        Me.TotalLabel.Text = "Month"
        '
        'Label10
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.ForeColor = System.Drawing.Color.Maroon
        Me.TitleLabel.Location = New System.Drawing.Point(354, 196)
        Me.TitleLabel.Name = "Label10"
        Me.TitleLabel.Size = New System.Drawing.Size(94, 16)
        Me.TitleLabel.TabIndex = 33
        Me.TitleLabel.Text = "Prev. Experience"
        '
        'Label5
        '
        Me.SubtitleLabel.AutoSize = True
        Me.SubtitleLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubtitleLabel.ForeColor = System.Drawing.Color.Maroon
        Me.SubtitleLabel.Location = New System.Drawing.Point(354, 132)
        Me.SubtitleLabel.Name = "Label5"
        Me.SubtitleLabel.Size = New System.Drawing.Size(60, 16)
        Me.SubtitleLabel.TabIndex = 18
        Me.SubtitleLabel.Text = "Birth Date"
        '
        'Label4
        '
        Me.DescriptionLabel.AutoSize = True
        Me.DescriptionLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionLabel.ForeColor = System.Drawing.Color.Maroon
        Me.DescriptionLabel.Location = New System.Drawing.Point(354, 111)
        Me.DescriptionLabel.Name = "Label4"
        Me.DescriptionLabel.Size = New System.Drawing.Size(44, 16)
        Me.DescriptionLabel.TabIndex = 20
        Me.DescriptionLabel.Text = "Gender"
        '
        'Label2
        '
        Me.HintLabel.AutoSize = True
        Me.HintLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HintLabel.ForeColor = System.Drawing.Color.Maroon
        Me.HintLabel.Location = New System.Drawing.Point(354, 154)
        Me.HintLabel.Name = "Label2"
        Me.HintLabel.Size = New System.Drawing.Size(67, 16)
        Me.HintLabel.TabIndex = 25
        Me.HintLabel.Text = "Blood Group"
        '
        'Label3
        '
        Me.ErrorLabel.AutoSize = True
        Me.ErrorLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ErrorLabel.ForeColor = System.Drawing.Color.Maroon
        Me.ErrorLabel.Location = New System.Drawing.Point(3, 72)
        Me.ErrorLabel.Name = "Label3"
        Me.ErrorLabel.Size = New System.Drawing.Size(96, 16)
        Me.ErrorLabel.TabIndex = 16
        Me.ErrorLabel.Text = "Father / Husband"
        '
        'Label6
        '
        Me.WarningLabel2.AutoSize = True
        Me.WarningLabel2.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WarningLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.WarningLabel2.Location = New System.Drawing.Point(354, 217)
        Me.WarningLabel2.Name = "Label6"
        Me.WarningLabel2.Size = New System.Drawing.Size(72, 16)
        Me.WarningLabel2.TabIndex = 21
        Me.WarningLabel2.Text = "Qualification"
        '
        'OptMale
        '
        Me.FirstOptionRadio.AutoSize = True
        Me.FirstOptionRadio.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstOptionRadio.ForeColor = System.Drawing.Color.Maroon
        Me.FirstOptionRadio.Location = New System.Drawing.Point(2, 2)
        Me.FirstOptionRadio.Name = "OptMale"
        Me.FirstOptionRadio.Size = New System.Drawing.Size(48, 20)
        Me.FirstOptionRadio.TabIndex = 25
        Me.FirstOptionRadio.TabStop = True
        Me.FirstOptionRadio.Text = "Male"
        Me.FirstOptionRadio.UseVisualStyleBackColor = True
        '
        'OptFemale
        '
        Me.SecondOptionRadio.AutoSize = True
        Me.SecondOptionRadio.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondOptionRadio.ForeColor = System.Drawing.Color.Maroon
        Me.SecondOptionRadio.Location = New System.Drawing.Point(58, 2)
        Me.SecondOptionRadio.Name = "OptFemale"
        Me.SecondOptionRadio.Size = New System.Drawing.Size(60, 20)
        Me.SecondOptionRadio.TabIndex = 26
        Me.SecondOptionRadio.TabStop = True
        Me.SecondOptionRadio.Text = "Female"
        Me.SecondOptionRadio.UseVisualStyleBackColor = True
        '
        'Label49
        '
        Me.CaptionLabel.AutoSize = True
        Me.CaptionLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel.ForeColor = System.Drawing.Color.Maroon
        Me.CaptionLabel.Location = New System.Drawing.Point(3, 219)
        Me.CaptionLabel.Name = "Label49"
        Me.CaptionLabel.Size = New System.Drawing.Size(63, 16)
        Me.CaptionLabel.TabIndex = 67
        Me.CaptionLabel.Text = "Weekly Off"
        '
        'Label59
        '
        Me.NoteLabel.AutoSize = True
        Me.NoteLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoteLabel.ForeColor = System.Drawing.Color.Maroon
        Me.NoteLabel.Location = New System.Drawing.Point(3, 175)
        Me.NoteLabel.Name = "Label59"
        Me.NoteLabel.Size = New System.Drawing.Size(64, 16)
        Me.NoteLabel.TabIndex = 68
        Me.NoteLabel.Text = "Shift Group"
        '
        'PanelBase
        '
        Me.ToolbarPanel.AutoScroll = True
        Me.ToolbarPanel.BackColor = System.Drawing.Color.PeachPuff
        Me.ToolbarPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ToolbarPanel.Controls.Add(Me.FromDateLabel)
        Me.ToolbarPanel.Controls.Add(Me.DateLabel)
        Me.ToolbarPanel.Controls.Add(Me.ToDateLabel)
        Me.ToolbarPanel.Controls.Add(Me.WorkingLabel)
        Me.ToolbarPanel.Controls.Add(Me.OtEligLabel)
        Me.ToolbarPanel.Controls.Add(Me.LunchLabel)
        Me.ToolbarPanel.Controls.Add(Me.EarnLabel)
        Me.ToolbarPanel.Controls.Add(Me.DeduLabel)
        Me.ToolbarPanel.Controls.Add(Me.ShiftInfoLabel)
        Me.ToolbarPanel.Controls.Add(Me._leaveDatePicker)
        Me.ToolbarPanel.Controls.Add(Me.PhoneInput)
        Me.ToolbarPanel.Controls.Add(Me.JobTitleLabel)
        Me.ToolbarPanel.Controls.Add(Me.ButtonPanel)
        Me.ToolbarPanel.Controls.Add(Me.TaxTextBox)
        Me.ToolbarPanel.Controls.Add(Me.SubscribeCheckBox)
        Me.ToolbarPanel.Controls.Add(Me.TaxLabel)
        Me.ToolbarPanel.Controls.Add(Me.TotalLabel2)
        Me.ToolbarPanel.Controls.Add(Me.DiscountTextBox)
        Me.ToolbarPanel.Controls.Add(Me.TotalCodeInput)
        Me.ToolbarPanel.Controls.Add(Me.WarningLabel)
        Me.ToolbarPanel.Controls.Add(Me._birthDatePicker)
        Me.ToolbarPanel.Controls.Add(Me._joinDatePicker)
        Me.ToolbarPanel.Controls.Add(Me.CompanyInput)
        Me.ToolbarPanel.Controls.Add(Me.CustomerLabel)
        Me.ToolbarPanel.Controls.Add(Me.AddressTextBox)
        Me.ToolbarPanel.Controls.Add(Me.LimitTextBox)
        Me.ToolbarPanel.Controls.Add(Me.FooterLabel)
        Me.ToolbarPanel.Controls.Add(Me.AddressInput)
        Me.ToolbarPanel.Controls.Add(Me.AmountPicker)
        Me.ToolbarPanel.Controls.Add(Me.DetailsInput)
        Me.ToolbarPanel.Controls.Add(Me.RemarksInput)
        Me.ToolbarPanel.Controls.Add(Me.CityInput)
        Me.ToolbarPanel.Controls.Add(Me.NameInput)
        Me.ToolbarPanel.Controls.Add(Me.TotalInput)
        Me.ToolbarPanel.Controls.Add(Me.CodeTextBox2)
        Me.ToolbarPanel.Controls.Add(Me.ReferenceTextBox)
        Me.ToolbarPanel.Controls.Add(Me.ZipCodeInput)
        Me.ToolbarPanel.Controls.Add(Me.StatusLabel3)
        Me.ToolbarPanel.Controls.Add(Me.EnableLoggingCheckBox)
        Me.ToolbarPanel.Controls.Add(Me.ReferenceLabel)
        Me.ToolbarPanel.Controls.Add(Me.SubtitleLabel)
        Me.ToolbarPanel.Controls.Add(Me.ActiveCheckBox)
        Me.ToolbarPanel.Controls.Add(Me.ShowHiddenCheckBox)
        Me.ToolbarPanel.Controls.Add(Me.BirthDateLabel)
        Me.ToolbarPanel.Controls.Add(Me.HeaderPanel)
        Me.ToolbarPanel.Controls.Add(Me.NameLabel2)
        Me.ToolbarPanel.Controls.Add(Me.TotalLabel)
        Me.ToolbarPanel.Controls.Add(Me._branchNameTextBox)
        Me.ToolbarPanel.Controls.Add(Me.OptionalInput)
        Me.ToolbarPanel.Controls.Add(Me.BankLabel)
        Me.ToolbarPanel.Controls.Add(Me.EmailLabel)
        Me.ToolbarPanel.Controls.Add(Me.NoteLabel)
        Me.ToolbarPanel.Controls.Add(Me.DescriptionLabel2)
        Me.ToolbarPanel.Controls.Add(Me._departmentTextBox)
        Me.ToolbarPanel.Controls.Add(Me.CompanyLabel)
        Me.ToolbarPanel.Controls.Add(Me.SortTextBox)
        Me.ToolbarPanel.Controls.Add(Me.HintLabel2)
        Me.ToolbarPanel.Controls.Add(Me.DateLabel2)
        Me.ToolbarPanel.Controls.Add(Me.CaptionLabel)
        Me.ToolbarPanel.Controls.Add(Me.SearchTextBox3)
        Me.ToolbarPanel.Controls.Add(Me._shiftGroupTextBox)
        Me.ToolbarPanel.Controls.Add(Me.FilterTextBox)
        Me.ToolbarPanel.Controls.Add(Me.WebsiteInput)
        Me.ToolbarPanel.Controls.Add(Me.TotalLabel3)
        Me.ToolbarPanel.Controls.Add(Me.PhoneLabel)
        Me.ToolbarPanel.Controls.Add(Me.ReferenceInput)
        Me.ToolbarPanel.Controls.Add(Me.HintLabel)
        Me.ToolbarPanel.Controls.Add(Me.SubscribeLabel)
        Me.ToolbarPanel.Controls.Add(Me.MobileInput)
        Me.ToolbarPanel.Controls.Add(Me.NameTextBox2)
        Me.ToolbarPanel.Controls.Add(Me.FaxInput)
        Me.ToolbarPanel.Controls.Add(Me.ImagePreview)
        Me.ToolbarPanel.Controls.Add(Me.RemarksTextBox)
        Me.ToolbarPanel.Controls.Add(Me.ZipCodeLabel)
        Me.ToolbarPanel.Controls.Add(Me.ErrorLabel)
        Me.ToolbarPanel.Controls.Add(Me.AmountLabel)
        Me.ToolbarPanel.Controls.Add(Me.CommentLabel2)
        Me.ToolbarPanel.Controls.Add(Me.CountryInput)
        Me.ToolbarPanel.Controls.Add(Me.ExtraInput)
        Me.ToolbarPanel.Controls.Add(Me.AddressLabel)
        Me.ToolbarPanel.Controls.Add(Me.StateInput)
        Me.ToolbarPanel.Controls.Add(Me.DescriptionLabel)
        Me.ToolbarPanel.Controls.Add(Me.SummaryInput)
        Me.ToolbarPanel.Controls.Add(Me.CommentInput)
        Me.ToolbarPanel.Controls.Add(Me.ReferenceCodeInput)
        Me.ToolbarPanel.Controls.Add(Me.CityLabel)
        Me.ToolbarPanel.Controls.Add(Me.CountryLabel)
        Me.ToolbarPanel.Controls.Add(Me.EmailInput)
        Me.ToolbarPanel.Controls.Add(Me.ThumbnailPicture)
        Me.ToolbarPanel.Controls.Add(Me.SearchBox)
        Me.ToolbarPanel.Controls.Add(Me.ContactInput)
        Me.ToolbarPanel.Controls.Add(Me.AgreeCheckBox)
        Me.ToolbarPanel.Controls.Add(Me.NotesTextBox)
        Me.ToolbarPanel.Controls.Add(Me.ValueLabel)
        Me.ToolbarPanel.Controls.Add(Me.FooterPanel)
        Me.ToolbarPanel.Controls.Add(Me.WarningLabel2)
        Me.ToolbarPanel.Controls.Add(Me.ExtraLabel)
        Me.ToolbarPanel.Controls.Add(Me.StateLabel)
        Me.ToolbarPanel.Controls.Add(Me.OptionalLabel)
        Me.ToolbarPanel.Controls.Add(Me.PanNoLabel)
        Me.ToolbarPanel.Controls.Add(Me.SubtotalLabel)
        Me.ToolbarPanel.Controls.Add(Me.QuantityPicker)
        Me.ToolbarPanel.Controls.Add(Me.DescriptionLabel3)
        Me.ToolbarPanel.Controls.Add(Me.TitleLabel)
        Me.ToolbarPanel.Controls.Add(Me.StatusLabel2)
        Me.ToolbarPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolbarPanel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolbarPanel.Location = New System.Drawing.Point(0, 0)
        Me.ToolbarPanel.Name = "PanelBase"
        Me.ToolbarPanel.Size = New System.Drawing.Size(1284, 638)
        Me.ToolbarPanel.TabIndex = 1
        '
        'Label51
        '
        Me.FromDateLabel.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FromDateLabel.ForeColor = System.Drawing.Color.Maroon
        Me.FromDateLabel.Location = New System.Drawing.Point(326, 261)
        Me.FromDateLabel.Name = "Label51"
        Me.FromDateLabel.Size = New System.Drawing.Size(12, 14)
        Me.FromDateLabel.TabIndex = 122
        Me.FromDateLabel.Text = "*"
        '
        'Label26
        '
        Me.DateLabel.AutoSize = True
        Me.DateLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateLabel.ForeColor = System.Drawing.Color.Maroon
        Me.DateLabel.Location = New System.Drawing.Point(334, 259)
        Me.DateLabel.Name = "Label26"
        Me.DateLabel.Size = New System.Drawing.Size(107, 16)
        Me.DateLabel.TabIndex = 109
        Me.DateLabel.Text = "Lunch Break Minute"
        '
        'Label50
        '
        Me.ToDateLabel.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToDateLabel.ForeColor = System.Drawing.Color.Maroon
        Me.ToDateLabel.Location = New System.Drawing.Point(326, 240)
        Me.ToDateLabel.Name = "Label50"
        Me.ToDateLabel.Size = New System.Drawing.Size(12, 14)
        Me.ToDateLabel.TabIndex = 122
        Me.ToDateLabel.Text = "*"
        '
        'Label48
        '
        Me.WorkingLabel.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WorkingLabel.ForeColor = System.Drawing.Color.Maroon
        Me.WorkingLabel.Location = New System.Drawing.Point(326, 219)
        Me.WorkingLabel.Name = "Label48"
        Me.WorkingLabel.Size = New System.Drawing.Size(12, 14)
        Me.WorkingLabel.TabIndex = 122
        Me.WorkingLabel.Text = "*"
        '
        'Label47
        '
        Me.OtEligLabel.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OtEligLabel.ForeColor = System.Drawing.Color.Maroon
        Me.OtEligLabel.Location = New System.Drawing.Point(326, 198)
        Me.OtEligLabel.Name = "Label47"
        Me.OtEligLabel.Size = New System.Drawing.Size(12, 14)
        Me.OtEligLabel.TabIndex = 122
        Me.OtEligLabel.Text = "*"
        '
        'Label46
        '
        Me.LunchLabel.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LunchLabel.ForeColor = System.Drawing.Color.Maroon
        Me.LunchLabel.Location = New System.Drawing.Point(326, 177)
        Me.LunchLabel.Name = "Label46"
        Me.LunchLabel.Size = New System.Drawing.Size(12, 14)
        Me.LunchLabel.TabIndex = 122
        Me.LunchLabel.Text = "*"
        '
        'Label45
        '
        Me.EarnLabel.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EarnLabel.ForeColor = System.Drawing.Color.Maroon
        Me.EarnLabel.Location = New System.Drawing.Point(326, 155)
        Me.EarnLabel.Name = "Label45"
        Me.EarnLabel.Size = New System.Drawing.Size(12, 14)
        Me.EarnLabel.TabIndex = 122
        Me.EarnLabel.Text = "*"
        '
        'Label43
        '
        Me.DeduLabel.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeduLabel.ForeColor = System.Drawing.Color.Maroon
        Me.DeduLabel.Location = New System.Drawing.Point(326, 135)
        Me.DeduLabel.Name = "Label43"
        Me.DeduLabel.Size = New System.Drawing.Size(12, 14)
        Me.DeduLabel.TabIndex = 122
        Me.DeduLabel.Text = "*"
        '
        'Label35
        '
        Me.ShiftInfoLabel.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShiftInfoLabel.ForeColor = System.Drawing.Color.Maroon
        Me.ShiftInfoLabel.Location = New System.Drawing.Point(326, 113)
        Me.ShiftInfoLabel.Name = "Label35"
        Me.ShiftInfoLabel.Size = New System.Drawing.Size(12, 14)
        Me.ShiftInfoLabel.TabIndex = 122
        Me.ShiftInfoLabel.Text = "*"
        '
        'PanelSalary
        '
        Me.ButtonPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ButtonPanel.Controls.Add(Me.EmployeeGrid)
        Me.ButtonPanel.Controls.Add(Me.ContentPanel)
        Me.ButtonPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonPanel.Location = New System.Drawing.Point(0, 325)
        Me.ButtonPanel.Name = "PanelSalary"
        Me.ButtonPanel.Size = New System.Drawing.Size(1267, 316)
        Me.ButtonPanel.TabIndex = 121
        '
        'grdHis
        '
        Me.EmployeeGrid.AllowUserToAddRows = False
        Me.EmployeeGrid.AllowUserToDeleteRows = False
        Me.EmployeeGrid.BackgroundColor = System.Drawing.Color.PeachPuff
        Me.EmployeeGrid.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        Me.EmployeeGrid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.PeachPuff
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Maroon
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.PeachPuff
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.EmployeeGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.EmployeeGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.PeachPuff
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.PeachPuff
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.EmployeeGrid.DefaultCellStyle = DataGridViewCellStyle2
        Me.EmployeeGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EmployeeGrid.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.EmployeeGrid.GridColor = System.Drawing.Color.White
        Me.EmployeeGrid.Location = New System.Drawing.Point(873, 0)
        Me.EmployeeGrid.Name = "grdHis"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.PeachPuff
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Maroon
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.PeachPuff
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Maroon
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.EmployeeGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.EmployeeGrid.RowHeadersVisible = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.PeachPuff
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.PeachPuff
        Me.EmployeeGrid.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.EmployeeGrid.Size = New System.Drawing.Size(390, 312)
        Me.EmployeeGrid.TabIndex = 79
        '
        'Panel1
        '
        Me.ContentPanel.Controls.Add(Me.LinesGrid)
        Me.ContentPanel.Controls.Add(Me.TitleLabel3)
        Me.ContentPanel.Controls.Add(Me.SearchTextBox)
        Me.ContentPanel.Controls.Add(Me.HeaderLabel)
        Me.ContentPanel.Controls.Add(Me.InvoiceNumberTextBox)
        Me.ContentPanel.Controls.Add(Me.DatePicker)
        Me.ContentPanel.Controls.Add(Me.SelectAllCheckBox)
        Me.ContentPanel.Controls.Add(Me.DueDateLabel)
        Me.ContentPanel.Controls.Add(Me.EditModeCheckBox)
        Me.ContentPanel.Controls.Add(Me.ReceivedLabel)
        Me.ContentPanel.Controls.Add(Me.ButtonPanel2)
        Me.ContentPanel.Controls.Add(Me.HintLabel3)
        Me.ContentPanel.Controls.Add(Me.FilterPanel)
        Me.ContentPanel.Controls.Add(Me.SupplierLabel)
        Me.ContentPanel.Controls.Add(Me.ArchiveGrid)
        Me.ContentPanel.Controls.Add(Me.CommentLabel)
        Me.ContentPanel.Controls.Add(Me.SummaryGrid)
        Me.ContentPanel.Controls.Add(Me.CommentTextBox)
        Me.ContentPanel.Controls.Add(Me.SupplierTextBox)
        Me.ContentPanel.Controls.Add(Me.CustomerTextBox)
        Me.ContentPanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.ContentPanel.Location = New System.Drawing.Point(0, 0)
        Me.ContentPanel.Name = "Panel1"
        Me.ContentPanel.Size = New System.Drawing.Size(873, 312)
        Me.ContentPanel.TabIndex = 136
        '
        'grdEarn
        '
        Me.LinesGrid.AllowUserToAddRows = False
        Me.LinesGrid.AllowUserToDeleteRows = False
        Me.LinesGrid.BackgroundColor = System.Drawing.Color.PeachPuff
        Me.LinesGrid.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        Me.LinesGrid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.PeachPuff
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Maroon
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.PeachPuff
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.LinesGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.LinesGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.PeachPuff
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.PeachPuff
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LinesGrid.DefaultCellStyle = DataGridViewCellStyle6
        Me.LinesGrid.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.LinesGrid.GridColor = System.Drawing.Color.White
        Me.LinesGrid.Location = New System.Drawing.Point(167, 2)
        Me.LinesGrid.Name = "grdEarn"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.PeachPuff
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Maroon
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.PeachPuff
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.Maroon
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.LinesGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.LinesGrid.RowHeadersVisible = False
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.PeachPuff
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.PeachPuff
        Me.LinesGrid.RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.LinesGrid.Size = New System.Drawing.Size(338, 307)
        Me.LinesGrid.TabIndex = 61
        '
        'Label78
        '
        Me.TitleLabel3.AutoSize = True
        Me.TitleLabel3.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel3.ForeColor = System.Drawing.Color.Maroon
        Me.TitleLabel3.Location = New System.Drawing.Point(156, 36)
        Me.TitleLabel3.Name = "Label78"
        Me.TitleLabel3.Size = New System.Drawing.Size(14, 18)
        Me.TitleLabel3.TabIndex = 127
        Me.TitleLabel3.Text = "*"
        Me.TitleLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtOtFact
        '
        Me.SearchTextBox.BackColor = System.Drawing.Color.White
        Me.SearchTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SearchTextBox.ContextMenuStrip = Me.RowContextMenu2
        Me.SearchTextBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchTextBox.ForeColor = System.Drawing.Color.Navy
        Me.SearchTextBox.Location = New System.Drawing.Point(121, 33)
        Me.SearchTextBox.Name = "txtOtFact"
        Me.SearchTextBox.Size = New System.Drawing.Size(34, 21)
        Me.SearchTextBox.TabIndex = 126
        Me.SearchTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ContOtFact
        '
        Me.RowContextMenu2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RowContextMenu2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddMenuItem, Me.DeleteMenuItem2, Me.PrintMenuItem, Me.ExportMenuItem3})
        Me.RowContextMenu2.Name = "ContOtFact"
        Me.RowContextMenu2.Size = New System.Drawing.Size(91, 92)
        '
        'ToolStripMenuItem2
        '
        Me.AddMenuItem.ForeColor = System.Drawing.Color.RoyalBlue
        Me.AddMenuItem.Name = "ToolStripMenuItem2"
        Me.AddMenuItem.Size = New System.Drawing.Size(90, 22)
        Me.AddMenuItem.Text = "8"
        '
        'ToolStripMenuItem3
        '
        Me.DeleteMenuItem2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.DeleteMenuItem2.Name = "ToolStripMenuItem3"
        Me.DeleteMenuItem2.Size = New System.Drawing.Size(90, 22)
        Me.DeleteMenuItem2.Text = "9"
        '
        'ToolStripMenuItem5
        '
        Me.PrintMenuItem.ForeColor = System.Drawing.Color.RoyalBlue
        Me.PrintMenuItem.Name = "ToolStripMenuItem5"
        Me.PrintMenuItem.Size = New System.Drawing.Size(90, 22)
        Me.PrintMenuItem.Text = "10"
        '
        'ToolStripMenuItem4
        '
        Me.ExportMenuItem3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.ExportMenuItem3.Name = "ToolStripMenuItem4"
        Me.ExportMenuItem3.Size = New System.Drawing.Size(90, 22)
        Me.ExportMenuItem3.Text = "12"
        '
        'lblOtHour
        '
        Me.HeaderLabel.AutoSize = True
        Me.HeaderLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeaderLabel.ForeColor = System.Drawing.Color.Maroon
        Me.HeaderLabel.Location = New System.Drawing.Point(2, 35)
        Me.HeaderLabel.Name = "lblOtHour"
        Me.HeaderLabel.Size = New System.Drawing.Size(123, 16)
        Me.HeaderLabel.TabIndex = 125
        Me.HeaderLabel.Text = "Per Day / No Of Hours"
        Me.HeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPrevRate
        '
        Me.InvoiceNumberTextBox.BackColor = System.Drawing.Color.White
        Me.InvoiceNumberTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InvoiceNumberTextBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceNumberTextBox.ForeColor = System.Drawing.Color.Navy
        Me.InvoiceNumberTextBox.Location = New System.Drawing.Point(82, 58)
        Me.InvoiceNumberTextBox.Name = "txtPrevRate"
        Me.InvoiceNumberTextBox.Size = New System.Drawing.Size(73, 21)
        Me.InvoiceNumberTextBox.TabIndex = 57
        Me.InvoiceNumberTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dtpEffect
        '
        Me.DatePicker.CustomFormat = "MMM yyyy"
        Me.DatePicker.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DatePicker.Location = New System.Drawing.Point(82, 8)
        Me.DatePicker.Name = "dtpEffect"
        Me.DatePicker.Size = New System.Drawing.Size(73, 20)
        Me.DatePicker.TabIndex = 56
        '
        'chkPF
        '
        Me.SelectAllCheckBox.AutoSize = True
        Me.SelectAllCheckBox.BackColor = System.Drawing.Color.PeachPuff
        Me.SelectAllCheckBox.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectAllCheckBox.ForeColor = System.Drawing.Color.Maroon
        Me.SelectAllCheckBox.Location = New System.Drawing.Point(512, 6)
        Me.SelectAllCheckBox.Name = "chkPF"
        Me.SelectAllCheckBox.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SelectAllCheckBox.Size = New System.Drawing.Size(88, 20)
        Me.SelectAllCheckBox.TabIndex = 62
        Me.SelectAllCheckBox.Text = "P.F. Eligible"
        Me.SelectAllCheckBox.UseVisualStyleBackColor = False
        '
        'Label68
        '
        Me.DueDateLabel.AutoSize = True
        Me.DueDateLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DueDateLabel.ForeColor = System.Drawing.Color.Maroon
        Me.DueDateLabel.Location = New System.Drawing.Point(2, 82)
        Me.DueDateLabel.Name = "Label68"
        Me.DueDateLabel.Size = New System.Drawing.Size(64, 16)
        Me.DueDateLabel.TabIndex = 114
        Me.DueDateLabel.Text = "Increment"
        Me.DueDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkEsi
        '
        Me.EditModeCheckBox.AutoSize = True
        Me.EditModeCheckBox.BackColor = System.Drawing.Color.PeachPuff
        Me.EditModeCheckBox.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditModeCheckBox.ForeColor = System.Drawing.Color.Maroon
        Me.EditModeCheckBox.Location = New System.Drawing.Point(511, 129)
        Me.EditModeCheckBox.Name = "chkEsi"
        Me.EditModeCheckBox.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EditModeCheckBox.Size = New System.Drawing.Size(86, 20)
        Me.EditModeCheckBox.TabIndex = 70
        Me.EditModeCheckBox.Text = "ESI  Eligible"
        Me.EditModeCheckBox.UseVisualStyleBackColor = False
        '
        'Label66
        '
        Me.ReceivedLabel.AutoSize = True
        Me.ReceivedLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReceivedLabel.ForeColor = System.Drawing.Color.Maroon
        Me.ReceivedLabel.Location = New System.Drawing.Point(2, 60)
        Me.ReceivedLabel.Name = "Label66"
        Me.ReceivedLabel.Size = New System.Drawing.Size(81, 16)
        Me.ReceivedLabel.TabIndex = 111
        Me.ReceivedLabel.Text = "Previous Rate"
        Me.ReceivedLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelEsi
        '
        Me.ButtonPanel2.BackColor = System.Drawing.Color.PeachPuff
        Me.ButtonPanel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ButtonPanel2.Controls.Add(Me.CodeTextBox)
        Me.ButtonPanel2.Controls.Add(Me.NameTextBox)
        Me.ButtonPanel2.Controls.Add(Me.NameLabel)
        Me.ButtonPanel2.Controls.Add(Me.CodeLabel)
        Me.ButtonPanel2.Controls.Add(Me.DeptTextBox)
        Me.ButtonPanel2.Controls.Add(Me.DeptLabel)
        Me.ButtonPanel2.Controls.Add(Me.DesgTextBox)
        Me.ButtonPanel2.Controls.Add(Me.DesgLabel)
        Me.ButtonPanel2.Controls.Add(Me.ShiftLabel)
        Me.ButtonPanel2.Controls.Add(Me.FromDatePicker)
        Me.ButtonPanel2.Location = New System.Drawing.Point(508, 122)
        Me.ButtonPanel2.Name = "PanelEsi"
        Me.ButtonPanel2.Size = New System.Drawing.Size(355, 94)
        Me.ButtonPanel2.TabIndex = 71
        '
        'txtEEsiPer
        '
        Me.CodeTextBox.BackColor = System.Drawing.Color.White
        Me.CodeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CodeTextBox.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeTextBox.ForeColor = System.Drawing.Color.Navy
        Me.CodeTextBox.Location = New System.Drawing.Point(97, 47)
        Me.CodeTextBox.Name = "txtEEsiPer"
        Me.CodeTextBox.Size = New System.Drawing.Size(72, 20)
        Me.CodeTextBox.TabIndex = 74
        '
        'txtREsiPer
        '
        Me.NameTextBox.BackColor = System.Drawing.Color.White
        Me.NameTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NameTextBox.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameTextBox.ForeColor = System.Drawing.Color.Navy
        Me.NameTextBox.Location = New System.Drawing.Point(275, 47)
        Me.NameTextBox.Name = "txtREsiPer"
        Me.NameTextBox.Size = New System.Drawing.Size(72, 20)
        Me.NameTextBox.TabIndex = 76
        '
        'Label54
        '
        Me.NameLabel.AutoSize = True
        Me.NameLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameLabel.ForeColor = System.Drawing.Color.Maroon
        Me.NameLabel.Location = New System.Drawing.Point(177, 49)
        Me.NameLabel.Name = "Label54"
        Me.NameLabel.Size = New System.Drawing.Size(85, 16)
        Me.NameLabel.TabIndex = 116
        Me.NameLabel.Text = "Employer ESI%"
        Me.NameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label55
        '
        Me.CodeLabel.AutoSize = True
        Me.CodeLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeLabel.ForeColor = System.Drawing.Color.Maroon
        Me.CodeLabel.Location = New System.Drawing.Point(0, 49)
        Me.CodeLabel.Name = "Label55"
        Me.CodeLabel.Size = New System.Drawing.Size(87, 16)
        Me.CodeLabel.TabIndex = 115
        Me.CodeLabel.Text = "Employee ESI%"
        '
        'txtEsi
        '
        Me.DeptTextBox.BackColor = System.Drawing.Color.White
        Me.DeptTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeptTextBox.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeptTextBox.ForeColor = System.Drawing.Color.Navy
        Me.DeptTextBox.Location = New System.Drawing.Point(44, 25)
        Me.DeptTextBox.Name = "txtEsi"
        Me.DeptTextBox.Size = New System.Drawing.Size(125, 20)
        Me.DeptTextBox.TabIndex = 72
        '
        'Label56
        '
        Me.DeptLabel.AutoSize = True
        Me.DeptLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeptLabel.ForeColor = System.Drawing.Color.Maroon
        Me.DeptLabel.Location = New System.Drawing.Point(0, 27)
        Me.DeptLabel.Name = "Label56"
        Me.DeptLabel.Size = New System.Drawing.Size(35, 16)
        Me.DeptLabel.TabIndex = 108
        Me.DeptLabel.Text = "E.S.I."
        '
        'txtLocation
        '
        Me.DesgTextBox.BackColor = System.Drawing.Color.White
        Me.DesgTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DesgTextBox.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesgTextBox.ForeColor = System.Drawing.Color.Navy
        Me.DesgTextBox.Location = New System.Drawing.Point(97, 69)
        Me.DesgTextBox.Name = "txtLocation"
        Me.DesgTextBox.Size = New System.Drawing.Size(251, 20)
        Me.DesgTextBox.TabIndex = 77
        '
        'Label57
        '
        Me.DesgLabel.AutoSize = True
        Me.DesgLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesgLabel.ForeColor = System.Drawing.Color.Maroon
        Me.DesgLabel.Location = New System.Drawing.Point(177, 27)
        Me.DesgLabel.Name = "Label57"
        Me.DesgLabel.Size = New System.Drawing.Size(70, 16)
        Me.DesgLabel.TabIndex = 108
        Me.DesgLabel.Text = "Effect From"
        Me.DesgLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label58
        '
        Me.ShiftLabel.AutoSize = True
        Me.ShiftLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShiftLabel.ForeColor = System.Drawing.Color.Maroon
        Me.ShiftLabel.Location = New System.Drawing.Point(0, 71)
        Me.ShiftLabel.Name = "Label58"
        Me.ShiftLabel.Size = New System.Drawing.Size(67, 16)
        Me.ShiftLabel.TabIndex = 108
        Me.ShiftLabel.Text = "Dispensary"
        '
        'dtpEsi
        '
        Me.FromDatePicker.CustomFormat = "MMM yyyy"
        Me.FromDatePicker.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FromDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.FromDatePicker.Location = New System.Drawing.Point(275, 25)
        Me.FromDatePicker.Name = "dtpEsi"
        Me.FromDatePicker.Size = New System.Drawing.Size(73, 20)
        Me.FromDatePicker.TabIndex = 73
        '
        'Label67
        '
        Me.HintLabel3.AutoSize = True
        Me.HintLabel3.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HintLabel3.ForeColor = System.Drawing.Color.Maroon
        Me.HintLabel3.Location = New System.Drawing.Point(2, 10)
        Me.HintLabel3.Name = "Label67"
        Me.HintLabel3.Size = New System.Drawing.Size(70, 16)
        Me.HintLabel3.TabIndex = 112
        Me.HintLabel3.Text = "Effect From"
        '
        'PanelPf
        '
        Me.FilterPanel.BackColor = System.Drawing.Color.PeachPuff
        Me.FilterPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FilterPanel.Controls.Add(Me.BranchTextBox)
        Me.FilterPanel.Controls.Add(Me.BranchLabel)
        Me.FilterPanel.Controls.Add(Me.CadreTextBox)
        Me.FilterPanel.Controls.Add(Me.CatgTextBox)
        Me.FilterPanel.Controls.Add(Me.ShiftTextBox)
        Me.FilterPanel.Controls.Add(Me.OtMinTextBox)
        Me.FilterPanel.Controls.Add(Me.OtMinLabel)
        Me.FilterPanel.Controls.Add(Me.BreakTimeTextBox)
        Me.FilterPanel.Controls.Add(Me.BreakTimeLabel)
        Me.FilterPanel.Controls.Add(Me.BreakDeduTextBox)
        Me.FilterPanel.Controls.Add(Me.BreakDeduLabel)
        Me.FilterPanel.Controls.Add(Me.CardNoLabel)
        Me.FilterPanel.Controls.Add(Me.TickNoLabel)
        Me.FilterPanel.Controls.Add(Me.FingerLabel)
        Me.FilterPanel.Controls.Add(Me.AttnLabel)
        Me.FilterPanel.Controls.Add(Me.ToDatePicker)
        Me.FilterPanel.Location = New System.Drawing.Point(508, 2)
        Me.FilterPanel.Name = "PanelPf"
        Me.FilterPanel.Size = New System.Drawing.Size(355, 116)
        Me.FilterPanel.TabIndex = 63
        '
        'txtComPF
        '
        Me.BranchTextBox.BackColor = System.Drawing.Color.White
        Me.BranchTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BranchTextBox.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BranchTextBox.ForeColor = System.Drawing.Color.Navy
        Me.BranchTextBox.Location = New System.Drawing.Point(256, 1)
        Me.BranchTextBox.Name = "txtComPF"
        Me.BranchTextBox.Size = New System.Drawing.Size(91, 20)
        Me.BranchTextBox.TabIndex = 18
        '
        'Label71
        '
        Me.BranchLabel.AutoSize = True
        Me.BranchLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BranchLabel.ForeColor = System.Drawing.Color.Maroon
        Me.BranchLabel.Location = New System.Drawing.Point(177, 3)
        Me.BranchLabel.Name = "Label71"
        Me.BranchLabel.Size = New System.Drawing.Size(81, 16)
        Me.BranchLabel.TabIndex = 109
        Me.BranchLabel.Text = "Company P.F."
        '
        'txtEPfCeil
        '
        Me.CadreTextBox.BackColor = System.Drawing.Color.White
        Me.CadreTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CadreTextBox.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CadreTextBox.ForeColor = System.Drawing.Color.Navy
        Me.CadreTextBox.Location = New System.Drawing.Point(97, 89)
        Me.CadreTextBox.Name = "txtEPfCeil"
        Me.CadreTextBox.Size = New System.Drawing.Size(72, 20)
        Me.CadreTextBox.TabIndex = 67
        '
        'txtEPfPer
        '
        Me.CatgTextBox.BackColor = System.Drawing.Color.White
        Me.CatgTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CatgTextBox.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CatgTextBox.ForeColor = System.Drawing.Color.Navy
        Me.CatgTextBox.Location = New System.Drawing.Point(97, 45)
        Me.CatgTextBox.Name = "txtEPfPer"
        Me.CatgTextBox.Size = New System.Drawing.Size(72, 20)
        Me.CatgTextBox.TabIndex = 65
        '
        'txtRPfCeil
        '
        Me.ShiftTextBox.BackColor = System.Drawing.Color.White
        Me.ShiftTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ShiftTextBox.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShiftTextBox.ForeColor = System.Drawing.Color.Navy
        Me.ShiftTextBox.Location = New System.Drawing.Point(275, 89)
        Me.ShiftTextBox.Name = "txtRPfCeil"
        Me.ShiftTextBox.Size = New System.Drawing.Size(72, 20)
        Me.ShiftTextBox.TabIndex = 69
        '
        'txtRPfPer
        '
        Me.OtMinTextBox.BackColor = System.Drawing.Color.White
        Me.OtMinTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OtMinTextBox.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OtMinTextBox.ForeColor = System.Drawing.Color.Navy
        Me.OtMinTextBox.Location = New System.Drawing.Point(97, 67)
        Me.OtMinTextBox.Name = "txtRPfPer"
        Me.OtMinTextBox.Size = New System.Drawing.Size(72, 20)
        Me.OtMinTextBox.TabIndex = 66
        '
        'Label60
        '
        Me.OtMinLabel.AutoSize = True
        Me.OtMinLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OtMinLabel.ForeColor = System.Drawing.Color.Maroon
        Me.OtMinLabel.Location = New System.Drawing.Point(177, 91)
        Me.OtMinLabel.Name = "Label60"
        Me.OtMinLabel.Size = New System.Drawing.Size(98, 16)
        Me.OtMinLabel.TabIndex = 108
        Me.OtMinLabel.Text = "Employer Ceiling"
        Me.OtMinLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRFpfPer
        '
        Me.BreakTimeTextBox.BackColor = System.Drawing.Color.White
        Me.BreakTimeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BreakTimeTextBox.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BreakTimeTextBox.ForeColor = System.Drawing.Color.Navy
        Me.BreakTimeTextBox.Location = New System.Drawing.Point(275, 67)
        Me.BreakTimeTextBox.Name = "txtRFpfPer"
        Me.BreakTimeTextBox.Size = New System.Drawing.Size(72, 20)
        Me.BreakTimeTextBox.TabIndex = 68
        '
        'Label61
        '
        Me.BreakTimeLabel.AutoSize = True
        Me.BreakTimeLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BreakTimeLabel.ForeColor = System.Drawing.Color.Maroon
        Me.BreakTimeLabel.Location = New System.Drawing.Point(0, 69)
        Me.BreakTimeLabel.Name = "Label61"
        Me.BreakTimeLabel.Size = New System.Drawing.Size(82, 16)
        Me.BreakTimeLabel.TabIndex = 108
        Me.BreakTimeLabel.Text = "Employer PF%"
        Me.BreakTimeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPF
        '
        Me.BreakDeduTextBox.BackColor = System.Drawing.Color.White
        Me.BreakDeduTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BreakDeduTextBox.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BreakDeduTextBox.ForeColor = System.Drawing.Color.Navy
        Me.BreakDeduTextBox.Location = New System.Drawing.Point(44, 23)
        Me.BreakDeduTextBox.Name = "txtPF"
        Me.BreakDeduTextBox.Size = New System.Drawing.Size(125, 20)
        Me.BreakDeduTextBox.TabIndex = 64
        '
        'lblPf
        '
        Me.BreakDeduLabel.AutoSize = True
        Me.BreakDeduLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BreakDeduLabel.ForeColor = System.Drawing.Color.Maroon
        Me.BreakDeduLabel.Location = New System.Drawing.Point(0, 25)
        Me.BreakDeduLabel.Name = "lblPf"
        Me.BreakDeduLabel.Size = New System.Drawing.Size(28, 16)
        Me.BreakDeduLabel.TabIndex = 108
        Me.BreakDeduLabel.Text = "P.F."
        '
        'Label62
        '
        Me.CardNoLabel.AutoSize = True
        Me.CardNoLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CardNoLabel.ForeColor = System.Drawing.Color.Maroon
        Me.CardNoLabel.Location = New System.Drawing.Point(0, 91)
        Me.CardNoLabel.Name = "Label62"
        Me.CardNoLabel.Size = New System.Drawing.Size(100, 16)
        Me.CardNoLabel.TabIndex = 108
        Me.CardNoLabel.Text = "Employee Ceiling"
        '
        'Label63
        '
        Me.TickNoLabel.AutoSize = True
        Me.TickNoLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TickNoLabel.ForeColor = System.Drawing.Color.Maroon
        Me.TickNoLabel.Location = New System.Drawing.Point(177, 25)
        Me.TickNoLabel.Name = "Label63"
        Me.TickNoLabel.Size = New System.Drawing.Size(70, 16)
        Me.TickNoLabel.TabIndex = 108
        Me.TickNoLabel.Text = "Effect From"
        Me.TickNoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label64
        '
        Me.FingerLabel.AutoSize = True
        Me.FingerLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FingerLabel.ForeColor = System.Drawing.Color.Maroon
        Me.FingerLabel.Location = New System.Drawing.Point(0, 47)
        Me.FingerLabel.Name = "Label64"
        Me.FingerLabel.Size = New System.Drawing.Size(84, 16)
        Me.FingerLabel.TabIndex = 108
        Me.FingerLabel.Text = "Employee PF%"
        '
        'Label65
        '
        Me.AttnLabel.AutoSize = True
        Me.AttnLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AttnLabel.ForeColor = System.Drawing.Color.Maroon
        Me.AttnLabel.Location = New System.Drawing.Point(177, 69)
        Me.AttnLabel.Name = "Label65"
        Me.AttnLabel.Size = New System.Drawing.Size(80, 16)
        Me.AttnLabel.TabIndex = 108
        Me.AttnLabel.Text = "Employer FPF"
        '
        'dtpPf
        '
        Me.ToDatePicker.CustomFormat = "MMM yyyy"
        Me.ToDatePicker.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.ToDatePicker.Location = New System.Drawing.Point(275, 23)
        Me.ToDatePicker.Name = "dtpPf"
        Me.ToDatePicker.Size = New System.Drawing.Size(72, 20)
        Me.ToDatePicker.TabIndex = 80
        '
        'Label69
        '
        Me.SupplierLabel.AutoSize = True
        Me.SupplierLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupplierLabel.ForeColor = System.Drawing.Color.Maroon
        Me.SupplierLabel.Location = New System.Drawing.Point(2, 104)
        Me.SupplierLabel.Name = "Label69"
        Me.SupplierLabel.Size = New System.Drawing.Size(71, 16)
        Me.SupplierLabel.TabIndex = 116
        Me.SupplierLabel.Text = "Arrival Rate"
        Me.SupplierLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grdLeave
        '
        Me.ArchiveGrid.AllowUserToAddRows = False
        Me.ArchiveGrid.AllowUserToDeleteRows = False
        Me.ArchiveGrid.BackgroundColor = System.Drawing.Color.PeachPuff
        Me.ArchiveGrid.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        Me.ArchiveGrid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.PeachPuff
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Maroon
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.PeachPuff
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ArchiveGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.ArchiveGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.PeachPuff
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.PeachPuff
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ArchiveGrid.DefaultCellStyle = DataGridViewCellStyle10
        Me.ArchiveGrid.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.ArchiveGrid.GridColor = System.Drawing.Color.White
        Me.ArchiveGrid.Location = New System.Drawing.Point(8, 171)
        Me.ArchiveGrid.Name = "grdLeave"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.PeachPuff
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Maroon
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.PeachPuff
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.Maroon
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ArchiveGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.ArchiveGrid.RowHeadersVisible = False
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.PeachPuff
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.Color.PeachPuff
        Me.ArchiveGrid.RowsDefaultCellStyle = DataGridViewCellStyle12
        Me.ArchiveGrid.Size = New System.Drawing.Size(38, 60)
        Me.ArchiveGrid.TabIndex = 81
        Me.ArchiveGrid.Visible = False
        '
        'Label70
        '
        Me.CommentLabel.AutoSize = True
        Me.CommentLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommentLabel.ForeColor = System.Drawing.Color.Maroon
        Me.CommentLabel.Location = New System.Drawing.Point(2, 126)
        Me.CommentLabel.Name = "Label70"
        Me.CommentLabel.Size = New System.Drawing.Size(44, 16)
        Me.CommentLabel.TabIndex = 119
        Me.CommentLabel.Text = "Others"
        Me.CommentLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grdDedu
        '
        Me.SummaryGrid.AllowUserToAddRows = False
        Me.SummaryGrid.AllowUserToDeleteRows = False
        Me.SummaryGrid.BackgroundColor = System.Drawing.Color.PeachPuff
        Me.SummaryGrid.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        Me.SummaryGrid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.PeachPuff
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Maroon
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.Color.PeachPuff
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SummaryGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.SummaryGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.PeachPuff
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.PeachPuff
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SummaryGrid.DefaultCellStyle = DataGridViewCellStyle14
        Me.SummaryGrid.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.SummaryGrid.GridColor = System.Drawing.Color.White
        Me.SummaryGrid.Location = New System.Drawing.Point(508, 219)
        Me.SummaryGrid.Name = "grdDedu"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.PeachPuff
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Maroon
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.Color.PeachPuff
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.Color.Maroon
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SummaryGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.SummaryGrid.RowHeadersVisible = False
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.PeachPuff
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.Color.PeachPuff
        Me.SummaryGrid.RowsDefaultCellStyle = DataGridViewCellStyle16
        Me.SummaryGrid.Size = New System.Drawing.Size(354, 90)
        Me.SummaryGrid.TabIndex = 78
        '
        'txtOther
        '
        Me.CommentTextBox.BackColor = System.Drawing.Color.White
        Me.CommentTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CommentTextBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommentTextBox.ForeColor = System.Drawing.Color.Navy
        Me.CommentTextBox.Location = New System.Drawing.Point(82, 124)
        Me.CommentTextBox.Name = "txtOther"
        Me.CommentTextBox.Size = New System.Drawing.Size(73, 21)
        Me.CommentTextBox.TabIndex = 60
        Me.CommentTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtGross
        '
        Me.SupplierTextBox.BackColor = System.Drawing.Color.White
        Me.SupplierTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SupplierTextBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupplierTextBox.ForeColor = System.Drawing.Color.Navy
        Me.SupplierTextBox.Location = New System.Drawing.Point(82, 102)
        Me.SupplierTextBox.Name = "txtGross"
        Me.SupplierTextBox.Size = New System.Drawing.Size(73, 21)
        Me.SupplierTextBox.TabIndex = 59
        Me.SupplierTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtIncrement
        '
        Me.CustomerTextBox.BackColor = System.Drawing.Color.White
        Me.CustomerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomerTextBox.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerTextBox.ForeColor = System.Drawing.Color.Navy
        Me.CustomerTextBox.Location = New System.Drawing.Point(82, 80)
        Me.CustomerTextBox.Name = "txtIncrement"
        Me.CustomerTextBox.Size = New System.Drawing.Size(73, 21)
        Me.CustomerTextBox.TabIndex = 58
        Me.CustomerTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWeekSalaryCalc
        '
        Me.TaxTextBox.BackColor = System.Drawing.Color.White
        Me.TaxTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxTextBox.ContextMenuStrip = Me.RowContextMenu
        Me.TaxTextBox.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxTextBox.ForeColor = System.Drawing.Color.Navy
        Me.TaxTextBox.Location = New System.Drawing.Point(105, 257)
        Me.TaxTextBox.Name = "txtWeekSalaryCalc"
        Me.TaxTextBox.Size = New System.Drawing.Size(220, 20)
        Me.TaxTextBox.TabIndex = 14
        '
        'ContSalWeek
        '
        Me.RowContextMenu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RowContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyMenuItem, Me.PasteMenuItem, Me.UndoMenuItem, Me.RedoMenuItem, Me.SelectAllMenuItem, Me.FindMenuItem, Me.HelpMenuItem2})
        Me.RowContextMenu.Name = "ContSalWeek"
        Me.RowContextMenu.Size = New System.Drawing.Size(200, 158)
        '
        'SundaySaturdayToolStripMenuItem
        '
        Me.CopyMenuItem.ForeColor = System.Drawing.Color.Maroon
        Me.CopyMenuItem.Name = "SundaySaturdayToolStripMenuItem"
        Me.CopyMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.CopyMenuItem.Tag = "A"
        Me.CopyMenuItem.Text = "Sunday - Saturday"
        '
        'MondaySundayToolStripMenuItem
        '
        Me.PasteMenuItem.ForeColor = System.Drawing.Color.Maroon
        Me.PasteMenuItem.Name = "MondaySundayToolStripMenuItem"
        Me.PasteMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.PasteMenuItem.Tag = "B"
        Me.PasteMenuItem.Text = "Monday - Sunday"
        '
        'TuesdayMondayToolStripMenuItem
        '
        Me.UndoMenuItem.ForeColor = System.Drawing.Color.Maroon
        Me.UndoMenuItem.Name = "TuesdayMondayToolStripMenuItem"
        Me.UndoMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.UndoMenuItem.Tag = "C"
        Me.UndoMenuItem.Text = "Tuesday - Monday"
        '
        'WednesdayTuesdayToolStripMenuItem
        '
        Me.RedoMenuItem.ForeColor = System.Drawing.Color.Maroon
        Me.RedoMenuItem.Name = "WednesdayTuesdayToolStripMenuItem"
        Me.RedoMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.RedoMenuItem.Tag = "D"
        Me.RedoMenuItem.Text = "Wednesday - Tuesday"
        '
        'ThusdayToolStripMenuItem
        '
        Me.SelectAllMenuItem.ForeColor = System.Drawing.Color.Maroon
        Me.SelectAllMenuItem.Name = "ThusdayToolStripMenuItem"
        Me.SelectAllMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.SelectAllMenuItem.Tag = "E"
        Me.SelectAllMenuItem.Text = "Thursday - Wednesday"
        '
        'FridayThursdayToolStripMenuItem
        '
        Me.FindMenuItem.ForeColor = System.Drawing.Color.Maroon
        Me.FindMenuItem.Name = "FridayThursdayToolStripMenuItem"
        Me.FindMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.FindMenuItem.Tag = "F"
        Me.FindMenuItem.Text = "Friday - Thursday"
        '
        'SaturdayFridayToolStripMenuItem
        '
        Me.HelpMenuItem2.ForeColor = System.Drawing.Color.Maroon
        Me.HelpMenuItem2.Name = "SaturdayFridayToolStripMenuItem"
        Me.HelpMenuItem2.Size = New System.Drawing.Size(199, 22)
        Me.HelpMenuItem2.Tag = "G"
        Me.HelpMenuItem2.Text = "Saturday - Friday"
        '
        'Label39
        '
        Me.TaxLabel.AutoSize = True
        Me.TaxLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxLabel.ForeColor = System.Drawing.Color.Maroon
        Me.TaxLabel.Location = New System.Drawing.Point(3, 259)
        Me.TaxLabel.Name = "Label39"
        Me.TaxLabel.Size = New System.Drawing.Size(73, 16)
        Me.TaxLabel.TabIndex = 116
        Me.TaxLabel.Text = "Weekly Start"
        '
        'Label38
        '
        Me.TotalLabel2.AutoSize = True
        Me.TotalLabel2.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.TotalLabel2.Location = New System.Drawing.Point(354, 47)
        Me.TotalLabel2.Name = "Label38"
        Me.TotalLabel2.Size = New System.Drawing.Size(87, 16)
        Me.TotalLabel2.TabIndex = 114
        Me.TotalLabel2.Text = "Bank A/c. Name"
        '
        'txtBankAcName
        '
        Me.DiscountTextBox.BackColor = System.Drawing.Color.White
        Me.DiscountTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DiscountTextBox.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiscountTextBox.ForeColor = System.Drawing.Color.Navy
        Me.DiscountTextBox.Location = New System.Drawing.Point(445, 45)
        Me.DiscountTextBox.Name = "txtBankAcName"
        Me.DiscountTextBox.Size = New System.Drawing.Size(232, 20)
        Me.DiscountTextBox.TabIndex = 18
        '
        'Label40
        '
        Me.WarningLabel.AutoSize = True
        Me.WarningLabel.BackColor = System.Drawing.Color.PeachPuff
        Me.WarningLabel.Font = New System.Drawing.Font("Trebuchet MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WarningLabel.ForeColor = System.Drawing.Color.Maroon
        Me.WarningLabel.Location = New System.Drawing.Point(227, 301)
        Me.WarningLabel.Name = "Label40"
        Me.WarningLabel.Size = New System.Drawing.Size(126, 24)
        Me.WarningLabel.TabIndex = 120
        Me.WarningLabel.Text = "SALARY FIX -"
        Me.WarningLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblGross
        '
        Me.CustomerLabel.AutoSize = True
        Me.CustomerLabel.BackColor = System.Drawing.Color.PeachPuff
        Me.CustomerLabel.Font = New System.Drawing.Font("Trebuchet MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerLabel.ForeColor = System.Drawing.Color.Maroon
        Me.CustomerLabel.Location = New System.Drawing.Point(356, 301)
        Me.CustomerLabel.Name = "lblGross"
        Me.CustomerLabel.Size = New System.Drawing.Size(99, 24)
        Me.CustomerLabel.TabIndex = 117
        Me.CustomerLabel.Text = "MONTHLY"
        Me.CustomerLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtWeekOff
        '
        Me.AddressTextBox.BackColor = System.Drawing.Color.White
        Me.AddressTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AddressTextBox.ContextMenuStrip = Me.ItemContextMenu
        Me.AddressTextBox.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressTextBox.ForeColor = System.Drawing.Color.Navy
        Me.AddressTextBox.Location = New System.Drawing.Point(105, 215)
        Me.AddressTextBox.Name = "txtWeekOff"
        Me.AddressTextBox.Size = New System.Drawing.Size(220, 20)
        Me.AddressTextBox.TabIndex = 12
        '
        'ConWeekOff
        '
        Me.ItemContextMenu.BackColor = System.Drawing.SystemColors.Control
        Me.ItemContextMenu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemContextMenu.Name = "ConWeekOff"
        Me.ItemContextMenu.Size = New System.Drawing.Size(61, 4)
        '
        'txtOTMin
        '
        Me.LimitTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LimitTextBox.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LimitTextBox.Location = New System.Drawing.Point(445, 236)
        Me.LimitTextBox.Name = "txtOTMin"
        Me.LimitTextBox.Size = New System.Drawing.Size(30, 20)
        Me.LimitTextBox.TabIndex = 33
        '
        'Label28
        '
        Me.FooterLabel.AutoSize = True
        Me.FooterLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FooterLabel.ForeColor = System.Drawing.Color.Maroon
        Me.FooterLabel.Location = New System.Drawing.Point(334, 238)
        Me.FooterLabel.Name = "Label28"
        Me.FooterLabel.Size = New System.Drawing.Size(112, 16)
        Me.FooterLabel.TabIndex = 111
        Me.FooterLabel.Text = "Minimum O.T. Minute"
        '
        'txtSalaryIssued
        '
        Me.CodeTextBox2.BackColor = System.Drawing.Color.White
        Me.CodeTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CodeTextBox2.ContextMenuStrip = Me.HistoryContextMenu
        Me.CodeTextBox2.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeTextBox2.ForeColor = System.Drawing.Color.Navy
        Me.CodeTextBox2.Location = New System.Drawing.Point(105, 236)
        Me.CodeTextBox2.Name = "txtSalaryIssued"
        Me.CodeTextBox2.Size = New System.Drawing.Size(220, 20)
        Me.CodeTextBox2.TabIndex = 13
        '
        'ContSalaryIssued
        '
        Me.HistoryContextMenu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HistoryContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenMenuItem2, Me.NewMenuItem, Me.DeleteMenuItem})
        Me.HistoryContextMenu.Name = "ContSalaryIssued"
        Me.HistoryContextMenu.Size = New System.Drawing.Size(143, 70)
        '
        'MONTHLYToolStripMenuItem
        '
        Me.OpenMenuItem2.ForeColor = System.Drawing.Color.Maroon
        Me.OpenMenuItem2.Name = "MONTHLYToolStripMenuItem"
        Me.OpenMenuItem2.Size = New System.Drawing.Size(142, 22)
        Me.OpenMenuItem2.Tag = "M"
        Me.OpenMenuItem2.Text = "MONTHLY"
        '
        'WEEKLYToolStripMenuItem
        '
        Me.NewMenuItem.ForeColor = System.Drawing.Color.Maroon
        Me.NewMenuItem.Name = "WEEKLYToolStripMenuItem"
        Me.NewMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.NewMenuItem.Tag = "W"
        Me.NewMenuItem.Text = "WEEKLY"
        '
        'FORTNIGHTToolStripMenuItem
        '
        Me.DeleteMenuItem.ForeColor = System.Drawing.Color.Maroon
        Me.DeleteMenuItem.Name = "FORTNIGHTToolStripMenuItem"
        Me.DeleteMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.DeleteMenuItem.Tag = "F"
        Me.DeleteMenuItem.Text = "FORTNIGHT"
        '
        'txtAttnCalc
        '
        Me.ReferenceTextBox.BackColor = System.Drawing.Color.White
        Me.ReferenceTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReferenceTextBox.ContextMenuStrip = Me.GridContextMenu
        Me.ReferenceTextBox.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReferenceTextBox.ForeColor = System.Drawing.Color.Navy
        Me.ReferenceTextBox.Location = New System.Drawing.Point(105, 194)
        Me.ReferenceTextBox.Name = "txtAttnCalc"
        Me.ReferenceTextBox.Size = New System.Drawing.Size(220, 20)
        Me.ReferenceTextBox.TabIndex = 11
        '
        'ContAttnCalc
        '
        Me.GridContextMenu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExportMenuItem, Me.PrintMenuItem3, Me.ExitMenuItem2})
        Me.GridContextMenu.Name = "ContAttnCalc"
        Me.GridContextMenu.Size = New System.Drawing.Size(125, 70)
        '
        'REGULARATTENDANCEToolStripMenuItem
        '
        Me.ExportMenuItem.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportMenuItem.ForeColor = System.Drawing.Color.DarkGreen
        Me.ExportMenuItem.Name = "REGULARATTENDANCEToolStripMenuItem"
        Me.ExportMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.ExportMenuItem.Tag = "R"
        Me.ExportMenuItem.Text = "REGULAR"
        '
        'MANUALATTENDANCEToolStripMenuItem
        '
        Me.PrintMenuItem3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintMenuItem3.ForeColor = System.Drawing.Color.DarkGreen
        Me.PrintMenuItem3.Name = "MANUALATTENDANCEToolStripMenuItem"
        Me.PrintMenuItem3.Size = New System.Drawing.Size(124, 22)
        Me.PrintMenuItem3.Tag = "M"
        Me.PrintMenuItem3.Text = "MANUAL"
        '
        'HOURATTENDANCEMONTHLYSALARYToolStripMenuItem
        '
        Me.ExitMenuItem2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitMenuItem2.ForeColor = System.Drawing.Color.DarkGreen
        Me.ExitMenuItem2.Name = "HOURATTENDANCEMONTHLYSALARYToolStripMenuItem"
        Me.ExitMenuItem2.Size = New System.Drawing.Size(124, 22)
        Me.ExitMenuItem2.Tag = "H"
        Me.ExitMenuItem2.Text = "HOUR"
        Me.ExitMenuItem2.Visible = False
        '
        'chkField
        '
        Me.EnableLoggingCheckBox.AutoSize = True
        Me.EnableLoggingCheckBox.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnableLoggingCheckBox.ForeColor = System.Drawing.Color.Maroon
        Me.EnableLoggingCheckBox.Location = New System.Drawing.Point(571, 89)
        Me.EnableLoggingCheckBox.Name = "chkField"
        Me.EnableLoggingCheckBox.Size = New System.Drawing.Size(127, 20)
        Me.EnableLoggingCheckBox.TabIndex = 23
        Me.EnableLoggingCheckBox.Text = "Field Staff / Worker"
        Me.EnableLoggingCheckBox.UseVisualStyleBackColor = True
        '
        'chkBreakTime
        '
        Me.ActiveCheckBox.AutoSize = True
        Me.ActiveCheckBox.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActiveCheckBox.ForeColor = System.Drawing.Color.Maroon
        Me.ActiveCheckBox.Location = New System.Drawing.Point(482, 257)
        Me.ActiveCheckBox.Name = "chkBreakTime"
        Me.ActiveCheckBox.Size = New System.Drawing.Size(209, 20)
        Me.ActiveCheckBox.TabIndex = 36
        Me.ActiveCheckBox.Text = "Extra  Breake Time Salary Deduction"
        Me.ActiveCheckBox.UseVisualStyleBackColor = True
        '
        'chkOtAllowed
        '
        Me.ShowHiddenCheckBox.AutoSize = True
        Me.ShowHiddenCheckBox.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowHiddenCheckBox.ForeColor = System.Drawing.Color.Maroon
        Me.ShowHiddenCheckBox.Location = New System.Drawing.Point(482, 236)
        Me.ShowHiddenCheckBox.Name = "chkOtAllowed"
        Me.ShowHiddenCheckBox.Size = New System.Drawing.Size(206, 20)
        Me.ShowHiddenCheckBox.TabIndex = 34
        Me.ShowHiddenCheckBox.Text = "Over Time Salary Calculate / Eligible"
        Me.ShowHiddenCheckBox.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.HeaderPanel.Controls.Add(Me.FirstOptionRadio)
        Me.HeaderPanel.Controls.Add(Me.SecondOptionRadio)
        Me.HeaderPanel.Location = New System.Drawing.Point(445, 107)
        Me.HeaderPanel.Name = "Panel4"
        Me.HeaderPanel.Size = New System.Drawing.Size(120, 24)
        Me.HeaderPanel.TabIndex = 24
        '
        'txtBran
        '
        Me._branchNameTextBox.BackColor = System.Drawing.Color.White
        Me._branchNameTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._branchNameTextBox.ContextMenuStrip = Me.ListContextMenu
        Me._branchNameTextBox.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._branchNameTextBox.ForeColor = System.Drawing.Color.Navy
        Me._branchNameTextBox.Location = New System.Drawing.Point(105, 131)
        Me._branchNameTextBox.Name = "txtBran"
        Me._branchNameTextBox.Size = New System.Drawing.Size(220, 20)
        Me._branchNameTextBox.TabIndex = 8
        '
        'ConBranch
        '
        Me.ListContextMenu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ListContextMenu.Name = "ConBranch"
        Me.ListContextMenu.Size = New System.Drawing.Size(61, 4)
        '
        'Label25
        '
        Me.BankLabel.AutoSize = True
        Me.BankLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BankLabel.ForeColor = System.Drawing.Color.Maroon
        Me.BankLabel.Location = New System.Drawing.Point(354, 26)
        Me.BankLabel.Name = "Label25"
        Me.BankLabel.Size = New System.Drawing.Size(32, 16)
        Me.BankLabel.TabIndex = 42
        Me.BankLabel.Text = "Bank"
        '
        'txtDept
        '
        Me._departmentTextBox.BackColor = System.Drawing.Color.White
        Me._departmentTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._departmentTextBox.ContextMenuStrip = Me.TreeContextMenu
        Me._departmentTextBox.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._departmentTextBox.ForeColor = System.Drawing.Color.Navy
        Me._departmentTextBox.Location = New System.Drawing.Point(105, 110)
        Me._departmentTextBox.Name = "txtDept"
        Me._departmentTextBox.Size = New System.Drawing.Size(220, 20)
        Me._departmentTextBox.TabIndex = 7
        '
        'ConDepartment
        '
        Me.TreeContextMenu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TreeContextMenu.Name = "ConDepartment"
        Me.TreeContextMenu.Size = New System.Drawing.Size(61, 4)
        '
        'txtBank
        '
        Me.SortTextBox.BackColor = System.Drawing.Color.White
        Me.SortTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SortTextBox.ContextMenuStrip = Me.TabContextMenu
        Me.SortTextBox.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SortTextBox.ForeColor = System.Drawing.Color.Navy
        Me.SortTextBox.Location = New System.Drawing.Point(445, 24)
        Me.SortTextBox.Name = "txtBank"
        Me.SortTextBox.Size = New System.Drawing.Size(232, 20)
        Me.SortTextBox.TabIndex = 17
        '
        'ConBank
        '
        Me.TabContextMenu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TabContextMenu.Name = "ConBank"
        Me.TabContextMenu.Size = New System.Drawing.Size(61, 4)
        '
        'Label33
        '
        Me.DateLabel2.AutoSize = True
        Me.DateLabel2.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.DateLabel2.Location = New System.Drawing.Point(3, 238)
        Me.DateLabel2.Name = "Label33"
        Me.DateLabel2.Size = New System.Drawing.Size(93, 16)
        Me.DateLabel2.TabIndex = 67
        Me.DateLabel2.Text = "Salary Calc. Type"
        '
        'txtBlood
        '
        Me.SearchTextBox3.BackColor = System.Drawing.Color.White
        Me.SearchTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SearchTextBox3.ContextMenuStrip = Me.ToolbarContextMenu
        Me.SearchTextBox3.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchTextBox3.ForeColor = System.Drawing.Color.Navy
        Me.SearchTextBox3.Location = New System.Drawing.Point(445, 152)
        Me.SearchTextBox3.Name = "txtBlood"
        Me.SearchTextBox3.Size = New System.Drawing.Size(111, 20)
        Me.SearchTextBox3.TabIndex = 28
        '
        'ConBlood
        '
        Me.ToolbarContextMenu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolbarContextMenu.Name = "ConBlood"
        Me.ToolbarContextMenu.Size = New System.Drawing.Size(61, 4)
        '
        'txtShift
        '
        Me._shiftGroupTextBox.BackColor = System.Drawing.Color.White
        Me._shiftGroupTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._shiftGroupTextBox.ContextMenuStrip = Me.StatusContextMenu
        Me._shiftGroupTextBox.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._shiftGroupTextBox.ForeColor = System.Drawing.Color.Navy
        Me._shiftGroupTextBox.Location = New System.Drawing.Point(105, 173)
        Me._shiftGroupTextBox.Name = "txtShift"
        Me._shiftGroupTextBox.Size = New System.Drawing.Size(220, 20)
        Me._shiftGroupTextBox.TabIndex = 10
        '
        'ConShift
        '
        Me.StatusContextMenu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.StatusContextMenu.Name = "ConShift"
        Me.StatusContextMenu.Size = New System.Drawing.Size(61, 4)
        '
        'txtCatg
        '
        Me.FilterTextBox.BackColor = System.Drawing.Color.White
        Me.FilterTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FilterTextBox.ContextMenuStrip = Me.NotifyContextMenu
        Me.FilterTextBox.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilterTextBox.ForeColor = System.Drawing.Color.Navy
        Me.FilterTextBox.Location = New System.Drawing.Point(105, 152)
        Me.FilterTextBox.Name = "txtCatg"
        Me.FilterTextBox.Size = New System.Drawing.Size(220, 20)
        Me.FilterTextBox.TabIndex = 9
        '
        'ConCategory
        '
        Me.NotifyContextMenu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NotifyContextMenu.Name = "ConCategory"
        Me.NotifyContextMenu.Size = New System.Drawing.Size(61, 4)
        '
        'Label23
        '
        Me.TotalLabel3.AutoSize = True
        Me.TotalLabel3.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalLabel3.ForeColor = System.Drawing.Color.Maroon
        Me.TotalLabel3.Location = New System.Drawing.Point(3, 156)
        Me.TotalLabel3.Name = "Label23"
        Me.TotalLabel3.Size = New System.Drawing.Size(76, 16)
        Me.TotalLabel3.TabIndex = 42
        Me.TotalLabel3.Text = "Pay Category"
        '
        'txtDesg
        '
        Me.NameTextBox2.BackColor = System.Drawing.Color.White
        Me.NameTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NameTextBox2.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameTextBox2.ForeColor = System.Drawing.Color.Navy
        Me.NameTextBox2.Location = New System.Drawing.Point(105, 89)
        Me.NameTextBox2.Name = "txtDesg"
        Me.NameTextBox2.Size = New System.Drawing.Size(220, 20)
        Me.NameTextBox2.TabIndex = 6
        '
        'txtLunchMin
        '
        Me.RemarksTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RemarksTextBox.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemarksTextBox.Location = New System.Drawing.Point(445, 257)
        Me.RemarksTextBox.Name = "txtLunchMin"
        Me.RemarksTextBox.Size = New System.Drawing.Size(30, 20)
        Me.RemarksTextBox.TabIndex = 35
        '
        'Label32
        '
        Me.AmountLabel.AutoSize = True
        Me.AmountLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountLabel.ForeColor = System.Drawing.Color.Maroon
        Me.AmountLabel.Location = New System.Drawing.Point(3, 196)
        Me.AmountLabel.Name = "Label32"
        Me.AmountLabel.Size = New System.Drawing.Size(91, 16)
        Me.AmountLabel.TabIndex = 60
        Me.AmountLabel.Text = "Atten. Calc Type"
        '
        'chkExit
        '
        Me.AgreeCheckBox.AutoSize = True
        Me.AgreeCheckBox.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgreeCheckBox.ForeColor = System.Drawing.Color.Maroon
        Me.AgreeCheckBox.Location = New System.Drawing.Point(1035, 7)
        Me.AgreeCheckBox.Name = "chkExit"
        Me.AgreeCheckBox.Size = New System.Drawing.Size(174, 20)
        Me.AgreeCheckBox.TabIndex = 109
        Me.AgreeCheckBox.Text = "View Resigned Employee Data"
        Me.AgreeCheckBox.UseVisualStyleBackColor = True
        '
        'txtBankAcNo
        '
        Me.NotesTextBox.BackColor = System.Drawing.Color.White
        Me.NotesTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NotesTextBox.ContextMenuStrip = Me.TabContextMenu
        Me.NotesTextBox.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotesTextBox.ForeColor = System.Drawing.Color.Navy
        Me.NotesTextBox.Location = New System.Drawing.Point(445, 66)
        Me.NotesTextBox.MaxLength = 30
        Me.NotesTextBox.Name = "txtBankAcNo"
        Me.NotesTextBox.Size = New System.Drawing.Size(232, 20)
        Me.NotesTextBox.TabIndex = 19
        '
        'Label20
        '
        Me.ValueLabel.AutoSize = True
        Me.ValueLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValueLabel.ForeColor = System.Drawing.Color.Maroon
        Me.ValueLabel.Location = New System.Drawing.Point(354, 91)
        Me.ValueLabel.Name = "Label20"
        Me.ValueLabel.Size = New System.Drawing.Size(38, 16)
        Me.ValueLabel.TabIndex = 46
        Me.ValueLabel.Text = "Cadre"
        '
        'Panel3
        '
        Me.FooterPanel.Controls.Add(Me.ThirdOptionRadio)
        Me.FooterPanel.Controls.Add(Me.FourthOptionRadio)
        Me.FooterPanel.Location = New System.Drawing.Point(445, 88)
        Me.FooterPanel.Name = "Panel3"
        Me.FooterPanel.Size = New System.Drawing.Size(128, 23)
        Me.FooterPanel.TabIndex = 20
        '
        'optStaff
        '
        Me.ThirdOptionRadio.AutoSize = True
        Me.ThirdOptionRadio.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirdOptionRadio.ForeColor = System.Drawing.Color.Maroon
        Me.ThirdOptionRadio.Location = New System.Drawing.Point(2, 1)
        Me.ThirdOptionRadio.Name = "optStaff"
        Me.ThirdOptionRadio.Size = New System.Drawing.Size(55, 20)
        Me.ThirdOptionRadio.TabIndex = 21
        Me.ThirdOptionRadio.TabStop = True
        Me.ThirdOptionRadio.Text = "STAFF"
        Me.ThirdOptionRadio.UseVisualStyleBackColor = True
        '
        'optWork
        '
        Me.FourthOptionRadio.AutoSize = True
        Me.FourthOptionRadio.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FourthOptionRadio.ForeColor = System.Drawing.Color.Maroon
        Me.FourthOptionRadio.Location = New System.Drawing.Point(58, 1)
        Me.FourthOptionRadio.Name = "optWork"
        Me.FourthOptionRadio.Size = New System.Drawing.Size(68, 20)
        Me.FourthOptionRadio.TabIndex = 22
        Me.FourthOptionRadio.TabStop = True
        Me.FourthOptionRadio.Text = "WORKER"
        Me.FourthOptionRadio.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.SubtotalLabel.AutoSize = True
        Me.SubtotalLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubtotalLabel.ForeColor = System.Drawing.Color.Maroon
        Me.SubtotalLabel.Location = New System.Drawing.Point(354, 68)
        Me.SubtotalLabel.Name = "Label37"
        Me.SubtotalLabel.Size = New System.Drawing.Size(77, 16)
        Me.SubtotalLabel.TabIndex = 32
        Me.SubtotalLabel.Text = "Bank A/c. No."
        '
        'Label29
        '
        Me.DescriptionLabel3.AutoSize = True
        Me.DescriptionLabel3.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionLabel3.ForeColor = System.Drawing.Color.Maroon
        Me.DescriptionLabel3.Location = New System.Drawing.Point(483, 196)
        Me.DescriptionLabel3.Name = "Label29"
        Me.DescriptionLabel3.Size = New System.Drawing.Size(32, 16)
        Me.DescriptionLabel3.TabIndex = 33
        Me.DescriptionLabel3.Text = "Year"
        '
        'Label52
        '
        Me.StatusLabel2.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.StatusLabel2.Location = New System.Drawing.Point(556, 155)
        Me.StatusLabel2.Name = "Label52"
        Me.StatusLabel2.Size = New System.Drawing.Size(12, 14)
        Me.StatusLabel2.TabIndex = 122
        Me.StatusLabel2.Text = "*"
        '
        'PanelFind
        '
        Me.FindPanel.BackColor = System.Drawing.Color.PeachPuff
        Me.FindPanel.Controls.Add(Me.FooterPanel2)
        Me.FindPanel.Controls.Add(Me.ResultsGrid)
        Me.FindPanel.Controls.Add(Me.MainPanel)
        Me.FindPanel.Location = New System.Drawing.Point(10, 10)
        Me.FindPanel.Name = "PanelFind"
        Me.FindPanel.Size = New System.Drawing.Size(100, 50)
        Me.FindPanel.TabIndex = 110
        '
        'PanelUpdate
        '
        Me.FooterPanel2.BackColor = System.Drawing.Color.SandyBrown
        Me.FooterPanel2.Controls.Add(Me.ItemsGrid)
        Me.FooterPanel2.Controls.Add(Me.CancelButton)
        Me.FooterPanel2.Controls.Add(Me.OkButton)
        Me.FooterPanel2.Controls.Add(Me.ProgressLabel)
        Me.FooterPanel2.Controls.Add(Me.InputTextBox)
        Me.FooterPanel2.Location = New System.Drawing.Point(248, 60)
        Me.FooterPanel2.Name = "PanelUpdate"
        Me.FooterPanel2.Size = New System.Drawing.Size(553, 382)
        Me.FooterPanel2.TabIndex = 116
        '
        'grdUpdate
        '
        Me.ItemsGrid.AllowUserToAddRows = False
        Me.ItemsGrid.AllowUserToDeleteRows = False
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.Lavender
        Me.ItemsGrid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle17
        Me.ItemsGrid.BackgroundColor = System.Drawing.Color.PeachPuff
        Me.ItemsGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ItemsGrid.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.ItemsGrid.Location = New System.Drawing.Point(114, 32)
        Me.ItemsGrid.Name = "grdUpdate"
        Me.ItemsGrid.RowHeadersVisible = False
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemsGrid.RowsDefaultCellStyle = DataGridViewCellStyle18
        Me.ItemsGrid.Size = New System.Drawing.Size(318, 347)
        Me.ItemsGrid.TabIndex = 118
        '
        'BtnCancel
        '
        Me.CancelButton.BackColor = System.Drawing.Color.White
        Me.CancelButton.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.ForeColor = System.Drawing.Color.SaddleBrown
        Me.CancelButton.Location = New System.Drawing.Point(479, 47)
        Me.CancelButton.Name = "BtnCancel"
        Me.CancelButton.Size = New System.Drawing.Size(59, 28)
        Me.CancelButton.TabIndex = 120
        Me.CancelButton.Text = "Cancel"
        Me.CancelButton.UseVisualStyleBackColor = False
        '
        'BtnUpd
        '
        Me.OkButton.BackColor = System.Drawing.Color.White
        Me.OkButton.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OkButton.ForeColor = System.Drawing.Color.SaddleBrown
        Me.OkButton.Location = New System.Drawing.Point(479, 10)
        Me.OkButton.Name = "BtnUpd"
        Me.OkButton.Size = New System.Drawing.Size(59, 28)
        Me.OkButton.TabIndex = 119
        Me.OkButton.Text = "Update"
        Me.OkButton.UseVisualStyleBackColor = False
        '
        'lblMod
        '
        Me.ProgressLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProgressLabel.ForeColor = System.Drawing.Color.White
        Me.ProgressLabel.Location = New System.Drawing.Point(3, 12)
        Me.ProgressLabel.Name = "lblMod"
        Me.ProgressLabel.Size = New System.Drawing.Size(108, 16)
        Me.ProgressLabel.TabIndex = 20
        Me.ProgressLabel.Text = "Enroll No"
        Me.ProgressLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtUpdate
        '
        Me.InputTextBox.BackColor = System.Drawing.Color.White
        Me.InputTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InputTextBox.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputTextBox.ForeColor = System.Drawing.Color.Navy
        Me.InputTextBox.Location = New System.Drawing.Point(114, 10)
        Me.InputTextBox.MaxLength = 80
        Me.InputTextBox.Name = "txtUpdate"
        Me.InputTextBox.Size = New System.Drawing.Size(318, 20)
        Me.InputTextBox.TabIndex = 117
        '
        'grdFind
        '
        Me.ResultsGrid.AllowUserToAddRows = False
        Me.ResultsGrid.AllowUserToDeleteRows = False
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.Lavender
        Me.ResultsGrid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle19
        Me.ResultsGrid.BackgroundColor = System.Drawing.Color.PeachPuff
        Me.ResultsGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ResultsGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ResultsGrid.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.ResultsGrid.Location = New System.Drawing.Point(0, 27)
        Me.ResultsGrid.Name = "grdFind"
        Me.ResultsGrid.RowHeadersVisible = False
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultsGrid.RowsDefaultCellStyle = DataGridViewCellStyle20
        Me.ResultsGrid.Size = New System.Drawing.Size(100, 23)
        Me.ResultsGrid.TabIndex = 107
        '
        'Panel5
        '
        Me.MainPanel.Controls.Add(Me.BarcodeTextBox)
        Me.MainPanel.Controls.Add(Me.BarcodeLabel)
        Me.MainPanel.Controls.Add(Me.QuantityTextBox)
        Me.MainPanel.Controls.Add(Me.UnitLabel)
        Me.MainPanel.Controls.Add(Me.PriceTextBox)
        Me.MainPanel.Controls.Add(Me.PriceLabel)
        Me.MainPanel.Controls.Add(Me.SearchTextBox2)
        Me.MainPanel.Controls.Add(Me.FilterTextBox2)
        Me.MainPanel.Controls.Add(Me.StatusLabel)
        Me.MainPanel.Controls.Add(Me.TitleLabel2)
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.MainPanel.Location = New System.Drawing.Point(0, 0)
        Me.MainPanel.Name = "Panel5"
        Me.MainPanel.Size = New System.Drawing.Size(100, 27)
        Me.MainPanel.TabIndex = 111
        '
        'txtFindCatg
        '
        Me.BarcodeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BarcodeTextBox.ContextMenuStrip = Me.ListContextMenu2
        Me.BarcodeTextBox.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarcodeTextBox.Location = New System.Drawing.Point(964, 3)
        Me.BarcodeTextBox.Name = "txtFindCatg"
        Me.BarcodeTextBox.Size = New System.Drawing.Size(170, 20)
        Me.BarcodeTextBox.TabIndex = 115
        '
        'ContFindCatg
        '
        Me.ListContextMenu2.Name = "ContFindCatg"
        Me.ListContextMenu2.Size = New System.Drawing.Size(61, 4)
        '
        'Label34
        '
        Me.BarcodeLabel.AutoSize = True
        Me.BarcodeLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarcodeLabel.ForeColor = System.Drawing.Color.Maroon
        Me.BarcodeLabel.Location = New System.Drawing.Point(899, 5)
        Me.BarcodeLabel.Name = "Label34"
        Me.BarcodeLabel.Size = New System.Drawing.Size(68, 16)
        Me.BarcodeLabel.TabIndex = 137
        Me.BarcodeLabel.Text = "CATAGORY"
        '
        'txtFindBranch
        '
        Me.QuantityTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.QuantityTextBox.ContextMenuStrip = Me.ActionContextMenu
        Me.QuantityTextBox.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuantityTextBox.Location = New System.Drawing.Point(521, 3)
        Me.QuantityTextBox.Name = "txtFindBranch"
        Me.QuantityTextBox.Size = New System.Drawing.Size(170, 20)
        Me.QuantityTextBox.TabIndex = 113
        '
        'ContBran
        '
        Me.ActionContextMenu.Name = "ContBran"
        Me.ActionContextMenu.Size = New System.Drawing.Size(61, 4)
        '
        'lblBran
        '
        Me.UnitLabel.AutoSize = True
        Me.UnitLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitLabel.ForeColor = System.Drawing.Color.Maroon
        Me.UnitLabel.Location = New System.Drawing.Point(472, 5)
        Me.UnitLabel.Name = "lblBran"
        Me.UnitLabel.Size = New System.Drawing.Size(52, 16)
        Me.UnitLabel.TabIndex = 133
        Me.UnitLabel.Text = "BRANCH"
        '
        'txtFindDept
        '
        Me.PriceTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PriceTextBox.ContextMenuStrip = Me.TagContextMenu
        Me.PriceTextBox.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriceTextBox.Location = New System.Drawing.Point(726, 3)
        Me.PriceTextBox.Name = "txtFindDept"
        Me.PriceTextBox.Size = New System.Drawing.Size(170, 20)
        Me.PriceTextBox.TabIndex = 114
        '
        'ContextMenuStrip5
        '
        Me.TagContextMenu.Name = "ContextMenuStrip5"
        Me.TagContextMenu.Size = New System.Drawing.Size(61, 4)
        '
        'lblDept
        '
        Me.PriceLabel.AutoSize = True
        Me.PriceLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriceLabel.ForeColor = System.Drawing.Color.Maroon
        Me.PriceLabel.Location = New System.Drawing.Point(693, 5)
        Me.PriceLabel.Name = "lblDept"
        Me.PriceLabel.Size = New System.Drawing.Size(34, 16)
        Me.PriceLabel.TabIndex = 134
        Me.PriceLabel.Text = "DEPT"
        '
        'txtFindName
        '
        Me.SearchTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SearchTextBox2.ForeColor = System.Drawing.Color.PeachPuff
        Me.SearchTextBox2.Location = New System.Drawing.Point(88, 3)
        Me.SearchTextBox2.Name = "txtFindName"
        Me.SearchTextBox2.Size = New System.Drawing.Size(227, 20)
        Me.SearchTextBox2.TabIndex = 111
        '
        'txtFindCode
        '
        Me.FilterTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FilterTextBox2.ForeColor = System.Drawing.Color.PeachPuff
        Me.FilterTextBox2.Location = New System.Drawing.Point(369, 3)
        Me.FilterTextBox2.Name = "txtFindCode"
        Me.FilterTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.FilterTextBox2.TabIndex = 112
        '
        'Label15
        '
        Me.StatusLabel.AutoSize = True
        Me.StatusLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.ForeColor = System.Drawing.Color.Maroon
        Me.StatusLabel.Location = New System.Drawing.Point(4, 5)
        Me.StatusLabel.Name = "Label15"
        Me.StatusLabel.Size = New System.Drawing.Size(84, 16)
        Me.StatusLabel.TabIndex = 110
        Me.StatusLabel.Text = "Employee Name"
        '
        'Label13
        '
        Me.TitleLabel2.AutoSize = True
        Me.TitleLabel2.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.TitleLabel2.Location = New System.Drawing.Point(317, 5)
        Me.TitleLabel2.Name = "Label13"
        Me.TitleLabel2.Size = New System.Drawing.Size(55, 16)
        Me.TitleLabel2.TabIndex = 110
        Me.TitleLabel2.Text = "Enroll No."
        '
        'ContextMenuStrip2
        '
        Me.GridContextMenu2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridContextMenu2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenMenuItem, Me.SaveMenuItem, Me.ExportMenuItem2, Me.PrintMenuItem2, Me.CloseMenuItem, Me.SaveMenuItem2, Me.HelpMenuItem, Me.AboutMenuItem, Me.ExitMenuItem})
        Me.GridContextMenu2.Name = "ContextMenuStrip2"
        Me.GridContextMenu2.Size = New System.Drawing.Size(223, 202)
        '
        'EditToolStripMenuItem
        '
        Me.OpenMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenMenuItem.ForeColor = System.Drawing.Color.Maroon
        Me.OpenMenuItem.Name = "EditToolStripMenuItem"
        Me.OpenMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.OpenMenuItem.Text = "View"
        '
        'SelectToolStripMenuItem
        '
        Me.SaveMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveMenuItem.ForeColor = System.Drawing.Color.DarkGreen
        Me.SaveMenuItem.Name = "SelectToolStripMenuItem"
        Me.SaveMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.SaveMenuItem.Text = "Select"
        '
        'DeselectToolStripMenuItem
        '
        Me.ExportMenuItem2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportMenuItem2.ForeColor = System.Drawing.Color.Red
        Me.ExportMenuItem2.Name = "DeselectToolStripMenuItem"
        Me.ExportMenuItem2.Size = New System.Drawing.Size(222, 22)
        Me.ExportMenuItem2.Text = "Deselect"
        '
        'DepartmentChangedToolStripMenuItem
        '
        Me.PrintMenuItem2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintMenuItem2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.PrintMenuItem2.Name = "DepartmentChangedToolStripMenuItem"
        Me.PrintMenuItem2.Size = New System.Drawing.Size(222, 22)
        Me.PrintMenuItem2.Text = "Department Changed"
        '
        'DesignationChangedToolStripMenuItem
        '
        Me.CloseMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseMenuItem.ForeColor = System.Drawing.Color.RoyalBlue
        Me.CloseMenuItem.Name = "DesignationChangedToolStripMenuItem"
        Me.CloseMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.CloseMenuItem.Text = "Designation Changed"
        '
        'AttendanceCalculateTypeToolStripMenuItem
        '
        Me.SaveMenuItem2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SaveMenuItem2.Name = "AttendanceCalculateTypeToolStripMenuItem"
        Me.SaveMenuItem2.Size = New System.Drawing.Size(222, 22)
        Me.SaveMenuItem2.Text = "Attendance Calculate Type"
        '
        'BranchChangedToolStripMenuItem
        '
        Me.HelpMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpMenuItem.ForeColor = System.Drawing.Color.RoyalBlue
        Me.HelpMenuItem.Name = "BranchChangedToolStripMenuItem"
        Me.HelpMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.HelpMenuItem.Text = "Branch Changed"
        '
        'ShiftGroupChangedToolStripMenuItem
        '
        Me.AboutMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AboutMenuItem.ForeColor = System.Drawing.Color.RoyalBlue
        Me.AboutMenuItem.Name = "ShiftGroupChangedToolStripMenuItem"
        Me.AboutMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.AboutMenuItem.Text = "Shift Group Changed"
        '
        'ResiToolStripMenuItem
        '
        Me.ExitMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitMenuItem.ForeColor = System.Drawing.Color.RoyalBlue
        Me.ExitMenuItem.Name = "ResiToolStripMenuItem"
        Me.ExitMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.ExitMenuItem.Text = "Resigned / Relieved"
        '
        'frmMasEmp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PeachPuff
        Me.ClientSize = New System.Drawing.Size(1284, 638)
        Me.ControlBox = False
        Me.Controls.Add(Me.FindPanel)
        Me.Controls.Add(Me.ToolbarPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmMasEmp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        CType(Me.ImagePreview, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ThumbnailPicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QuantityPicker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AmountPicker, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolbarPanel.ResumeLayout(False)
        Me.ToolbarPanel.PerformLayout()
        Me.ButtonPanel.ResumeLayout(False)
        CType(Me.EmployeeGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContentPanel.ResumeLayout(False)
        Me.ContentPanel.PerformLayout()
        CType(Me.LinesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RowContextMenu2.ResumeLayout(False)
        Me.ButtonPanel2.ResumeLayout(False)
        Me.ButtonPanel2.PerformLayout()
        Me.FilterPanel.ResumeLayout(False)
        Me.FilterPanel.PerformLayout()
        CType(Me.ArchiveGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SummaryGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RowContextMenu.ResumeLayout(False)
        Me.HistoryContextMenu.ResumeLayout(False)
        Me.GridContextMenu.ResumeLayout(False)
        Me.HeaderPanel.ResumeLayout(False)
        Me.HeaderPanel.PerformLayout()
        Me.FooterPanel.ResumeLayout(False)
        Me.FooterPanel.PerformLayout()
        Me.FindPanel.ResumeLayout(False)
        Me.FooterPanel2.ResumeLayout(False)
        Me.FooterPanel2.PerformLayout()
        CType(Me.ItemsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResultsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainPanel.ResumeLayout(False)
        Me.MainPanel.PerformLayout()
        Me.GridContextMenu2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class

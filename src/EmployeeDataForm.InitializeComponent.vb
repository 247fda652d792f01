Partial Class EmployeeDataForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
        Dim UltraTab1 As Object = New Tab
        Dim UltraTab2 As Object = New Tab
        Dim UltraTab3 As Object = New Tab
        Dim UltraTab4 As Object = New Tab
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EmployeeDataForm))
        Dim Appearance1 As Object = New GridAppearance
        Dim Appearance2 As Object = New GridAppearance
        Dim Appearance3 As Object = New GridAppearance
        Dim Appearance4 As Object = New GridAppearance
        Dim Appearance5 As Object = New GridAppearance
        Dim Appearance6 As Object = New GridAppearance
        Dim Appearance7 As Object = New GridAppearance
        Dim Appearance8 As Object = New GridAppearance
        Dim Appearance9 As Object = New GridAppearance
        Dim Appearance10 As Object = New GridAppearance
        Dim Appearance11 As Object = New GridAppearance
        Dim Appearance12 As Object = New GridAppearance
        Me.StateValue8 = New TabPageControl
        Me.OptionsGroup1 = New System.Windows.Forms.GroupBox
        Me.LayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.StateValue36 = New DateEditor
        Me.InfoLabel18 = New System.Windows.Forms.Label
        Me.InfoLabel14 = New System.Windows.Forms.Label
        Me.InfoLabel1 = New System.Windows.Forms.Label
        Me.StateValue19 = New TextEditor
        Me.StateValue17 = New TextEditor
        Me.InfoLabel15 = New System.Windows.Forms.Label
        Me.InfoLabel4 = New System.Windows.Forms.Label
        Me.StateValue33 = New TextEditor
        Me.StateValue16 = New TextEditor
        Me.InfoLabel16 = New System.Windows.Forms.Label
        Me.InfoLabel3 = New System.Windows.Forms.Label
        Me.StateValue34 = New TextEditor
        Me.StateValue15 = New TextEditor
        Me.InfoLabel2 = New System.Windows.Forms.Label
        Me.StateValue18 = New DateEditor
        Me.InfoLabel17 = New System.Windows.Forms.Label
        Me.StateValue35 = New DateEditor
        Me.StateValue9 = New TabPageControl
        Me.OptionsGroup2 = New System.Windows.Forms.GroupBox
        Me.StateValue37 = New TextEditor
        Me.StateValue38 = New TextEditor
        Me.StateValue39 = New TextEditor
        Me.StateValue40 = New TextEditor
        Me.InfoLabel19 = New System.Windows.Forms.Label
        Me.TitleLabel2 = New System.Windows.Forms.Label
        Me.SubtitleLabel = New System.Windows.Forms.Label
        Me.DetailLabel = New System.Windows.Forms.Label
        Me.OptionsGroup5 = New System.Windows.Forms.GroupBox
        Me.AllRadioButton = New System.Windows.Forms.RadioButton
        Me.PoorRadio = New System.Windows.Forms.RadioButton
        Me.NearPoorRadio = New System.Windows.Forms.RadioButton
        Me.ContentLayoutPanel = New System.Windows.Forms.TableLayoutPanel
        Me.NoteBox = New TextEditor
        Me.IssueDatePicker = New System.Windows.Forms.DateTimePicker
        Me.ReferenceLabel = New System.Windows.Forms.Label
        Me.CircumstanceDatePicker2 = New DateEditor
        Me.EmployeeCodeBox = New TextEditor
        Me.EmployeeCodeLabel = New System.Windows.Forms.Label
        Me.UnitLabel = New System.Windows.Forms.Label
        Me.UnitBox = New TextEditor
        Me.EmployeeNameBox = New TextEditor
        Me.NameLabel = New System.Windows.Forms.Label
        Me.AmountLabel = New System.Windows.Forms.Label
        Me.NoteLabel2 = New System.Windows.Forms.Label
        Me.StateValue10 = New TabPageControl
        Me.OptionsGroup3 = New System.Windows.Forms.GroupBox
        Me.StateValue31 = New TextEditor
        Me.InfoLabel12 = New System.Windows.Forms.Label
        Me.StateValue32 = New TextEditor
        Me.InfoLabel13 = New System.Windows.Forms.Label
        Me.LayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.InfoLabel8 = New System.Windows.Forms.Label
        Me.StateValue20 = New TextEditor
        Me.InfoLabel10 = New System.Windows.Forms.Label
        Me.StateValue24 = New TextEditor
        Me.InfoLabel7 = New System.Windows.Forms.Label
        Me.StateValue21 = New TextEditor
        Me.StateValue23 = New TextEditor
        Me.InfoLabel5 = New System.Windows.Forms.Label
        Me.InfoLabel6 = New System.Windows.Forms.Label
        Me.StateValue25 = New DateEditor
        Me.InfoLabel9 = New System.Windows.Forms.Label
        Me.StateValue22 = New TextEditor
        Me.StateValue26 = New TabPageControl
        Me.OptionsGroup4 = New System.Windows.Forms.GroupBox
        Me.LayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.StateValue27 = New DateEditor
        Me.InfoLabel11 = New System.Windows.Forms.Label
        Me.MainPanel = New System.Windows.Forms.Panel
        Me.TabControl = New TabbedPanel
        Me.StateValue7 = New TabPageControl
        Me.StateValue5 = New CaptionBar
        Me.StateValue1 = New CollapsibleSplitter
        Me.SidePanel = New System.Windows.Forms.Panel
        Me.StateValue4 = New ButtonToolBar
        Me.SaveButton = New ToolButton
        Me.ViewButton = New ToolButton
        Me.ExcelButton = New ToolButton
        Me.FetchDataButton = New ToolButton
        Me.GroupButton = New ToolButton
        Me.AllButton = New ToolButton
        Me.DeleteButton = New ToolButton
        Me.IconList = New System.Windows.Forms.ImageList(Me._components)
        Me.StateValue3 = New CaptionBar
        Me.ReportGrid = New ResultGrid
        Me.ExcelExporter = New GridExporter
        Me.SaveDialog = New System.Windows.Forms.SaveFileDialog
        Me.HelpToolTip = New System.Windows.Forms.ToolTip(Me._components)
        Me.StateValue8.SuspendLayout()
        Me.OptionsGroup1.SuspendLayout()
        Me.LayoutPanel1.SuspendLayout()
        CType(Me.StateValue36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StateValue19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StateValue17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StateValue33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StateValue16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StateValue34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StateValue15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StateValue18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StateValue35, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StateValue9.SuspendLayout()
        Me.OptionsGroup2.SuspendLayout()
        CType(Me.StateValue37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StateValue38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StateValue39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StateValue40, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OptionsGroup5.SuspendLayout()
        Me.ContentLayoutPanel.SuspendLayout()
        CType(Me.NoteBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CircumstanceDatePicker2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmployeeCodeBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnitBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmployeeNameBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StateValue10.SuspendLayout()
        Me.OptionsGroup3.SuspendLayout()
        CType(Me.StateValue31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StateValue32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutPanel2.SuspendLayout()
        CType(Me.StateValue20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StateValue24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StateValue21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StateValue23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StateValue25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StateValue22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StateValue26.SuspendLayout()
        Me.OptionsGroup4.SuspendLayout()
        Me.LayoutPanel3.SuspendLayout()
        CType(Me.StateValue27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainPanel.SuspendLayout()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.SidePanel.SuspendLayout()
        CType(Me.ReportGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StateValue8
        '
        Me.StateValue8.Controls.Add(Me.OptionsGroup1)
        Me.StateValue8.Location = New System.Drawing.Point(-10000, -10000)
        Me.StateValue8.Name = "UltraTabPageControl1"
        Me.StateValue8.Size = New System.Drawing.Size(810, 141)
        '
        'OptionsGroup1
        '
        Me.OptionsGroup1.Controls.Add(Me.LayoutPanel1)
        Me.OptionsGroup1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OptionsGroup1.Location = New System.Drawing.Point(0, 0)
        Me.OptionsGroup1.Name = "GroupBox1"
        Me.OptionsGroup1.Size = New System.Drawing.Size(810, 141)
        Me.OptionsGroup1.TabIndex = 6
        Me.OptionsGroup1.TabStop = False
        '
        'LayoutPanel1
        '
        Me.LayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LayoutPanel1.AutoSize = True
        Me.LayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.LayoutPanel1.ColumnCount = 6
        Me.LayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.LayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.LayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.LayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.LayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.LayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.LayoutPanel1.Controls.Add(Me.StateValue36, 1, 2)
        Me.LayoutPanel1.Controls.Add(Me.InfoLabel18, 0, 2)
        Me.LayoutPanel1.Controls.Add(Me.InfoLabel14, 0, 0)
        Me.LayoutPanel1.Controls.Add(Me.InfoLabel1, 0, 1)
        Me.LayoutPanel1.Controls.Add(Me.StateValue19, 1, 0)
        Me.LayoutPanel1.Controls.Add(Me.StateValue17, 1, 1)
        Me.LayoutPanel1.Controls.Add(Me.InfoLabel15, 2, 0)
        Me.LayoutPanel1.Controls.Add(Me.InfoLabel4, 2, 1)
        Me.LayoutPanel1.Controls.Add(Me.StateValue33, 3, 0)
        Me.LayoutPanel1.Controls.Add(Me.StateValue16, 3, 1)
        Me.LayoutPanel1.Controls.Add(Me.InfoLabel16, 4, 0)
        Me.LayoutPanel1.Controls.Add(Me.InfoLabel3, 4, 1)
        Me.LayoutPanel1.Controls.Add(Me.StateValue34, 5, 0)
        Me.LayoutPanel1.Controls.Add(Me.StateValue15, 5, 1)
        Me.LayoutPanel1.Controls.Add(Me.InfoLabel2, 0, 3)
        Me.LayoutPanel1.Controls.Add(Me.StateValue18, 1, 3)
        Me.LayoutPanel1.Controls.Add(Me.InfoLabel17, 2, 3)
        Me.LayoutPanel1.Controls.Add(Me.StateValue35, 3, 3)
        Me.LayoutPanel1.Location = New System.Drawing.Point(0, 19)
        Me.LayoutPanel1.Name = "TableLayoutPanel1"
        Me.LayoutPanel1.RowCount = 4
        Me.LayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.LayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.LayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.LayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.LayoutPanel1.Size = New System.Drawing.Size(807, 116)
        Me.LayoutPanel1.TabIndex = 12
        '
        'StateValue36
        '
        Me.StateValue36.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.StateValue36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateValue36.FormatString = "dd/MM/yyyy"
        Me.StateValue36.Location = New System.Drawing.Point(92, 61)
        Me.StateValue36.Name = "dtpThamHoi"
        Me.StateValue36.Size = New System.Drawing.Size(126, 23)
        Me.StateValue36.TabIndex = 18
        '
        'InfoLabel18
        '
        Me.InfoLabel18.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.InfoLabel18.AutoSize = True
        Me.InfoLabel18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel18.ForeColor = System.Drawing.Color.Blue
        Me.InfoLabel18.Location = New System.Drawing.Point(48, 65)
        Me.InfoLabel18.Name = "Label6"
        Me.InfoLabel18.Size = New System.Drawing.Size(38, 15)
        Me.InfoLabel18.TabIndex = 17
        Me.InfoLabel18.Text = "Ngày:"
        '
        'InfoLabel14
        '
        Me.InfoLabel14.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.InfoLabel14.AutoSize = True
        Me.InfoLabel14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel14.ForeColor = System.Drawing.Color.Blue
        Me.InfoLabel14.Location = New System.Drawing.Point(3, 7)
        Me.InfoLabel14.Name = "Label20"
        Me.InfoLabel14.Size = New System.Drawing.Size(83, 15)
        Me.InfoLabel14.TabIndex = 12
        Me.InfoLabel14.Text = "Số Thẻ TTCĐ:"
        '
        'InfoLabel1
        '
        Me.InfoLabel1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.InfoLabel1.AutoSize = True
        Me.InfoLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel1.ForeColor = System.Drawing.Color.Blue
        Me.InfoLabel1.Location = New System.Drawing.Point(18, 36)
        Me.InfoLabel1.Name = "Label1"
        Me.InfoLabel1.Size = New System.Drawing.Size(68, 15)
        Me.InfoLabel1.TabIndex = 0
        Me.InfoLabel1.Text = "Số Thẻ ĐV:"
        '
        'StateValue19
        '
        Me.StateValue19.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.StateValue19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateValue19.Location = New System.Drawing.Point(92, 3)
        Me.StateValue19.Name = "txtMaTTCD"
        Me.StateValue19.Size = New System.Drawing.Size(126, 23)
        Me.StateValue19.TabIndex = 11
        '
        'StateValue17
        '
        Me.StateValue17.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.StateValue17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateValue17.Location = New System.Drawing.Point(92, 32)
        Me.StateValue17.MaxLength = 6
        Me.StateValue17.Name = "txtMaNV_TH"
        Me.StateValue17.Size = New System.Drawing.Size(126, 23)
        Me.StateValue17.TabIndex = 3
        '
        'InfoLabel15
        '
        Me.InfoLabel15.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.InfoLabel15.AutoSize = True
        Me.InfoLabel15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel15.ForeColor = System.Drawing.Color.Blue
        Me.InfoLabel15.Location = New System.Drawing.Point(224, 7)
        Me.InfoLabel15.Name = "Label21"
        Me.InfoLabel15.Size = New System.Drawing.Size(65, 15)
        Me.InfoLabel15.TabIndex = 13
        Me.InfoLabel15.Text = "Tên TTCĐ:"
        '
        'InfoLabel4
        '
        Me.InfoLabel4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.InfoLabel4.AutoSize = True
        Me.InfoLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel4.ForeColor = System.Drawing.Color.Blue
        Me.InfoLabel4.Location = New System.Drawing.Point(239, 36)
        Me.InfoLabel4.Name = "Label3"
        Me.InfoLabel4.Size = New System.Drawing.Size(50, 15)
        Me.InfoLabel4.TabIndex = 6
        Me.InfoLabel4.Text = "Tên ĐV:"
        '
        'StateValue33
        '
        Me.StateValue33.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.StateValue33.Enabled = False
        Me.StateValue33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateValue33.Location = New System.Drawing.Point(295, 3)
        Me.StateValue33.Name = "txtTenTTCD"
        Me.StateValue33.Size = New System.Drawing.Size(307, 23)
        Me.StateValue33.TabIndex = 14
        '
        'StateValue16
        '
        Me.StateValue16.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.StateValue16.Enabled = False
        Me.StateValue16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateValue16.Location = New System.Drawing.Point(295, 32)
        Me.StateValue16.Name = "txtTenNV_TH"
        Me.StateValue16.Size = New System.Drawing.Size(307, 23)
        Me.StateValue16.TabIndex = 4
        '
        'InfoLabel16
        '
        Me.InfoLabel16.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.InfoLabel16.AutoSize = True
        Me.InfoLabel16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel16.ForeColor = System.Drawing.Color.Blue
        Me.InfoLabel16.Location = New System.Drawing.Point(608, 7)
        Me.InfoLabel16.Name = "Label22"
        Me.InfoLabel16.Size = New System.Drawing.Size(46, 15)
        Me.InfoLabel16.TabIndex = 15
        Me.InfoLabel16.Text = "Đơn Vị:"
        '
        'InfoLabel3
        '
        Me.InfoLabel3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.InfoLabel3.AutoSize = True
        Me.InfoLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel3.ForeColor = System.Drawing.Color.Blue
        Me.InfoLabel3.Location = New System.Drawing.Point(608, 36)
        Me.InfoLabel3.Name = "Label4"
        Me.InfoLabel3.Size = New System.Drawing.Size(46, 15)
        Me.InfoLabel3.TabIndex = 7
        Me.InfoLabel3.Text = "Đơn Vị:"
        '
        'StateValue34
        '
        Me.StateValue34.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.StateValue34.Enabled = False
        Me.StateValue34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateValue34.Location = New System.Drawing.Point(660, 3)
        Me.StateValue34.Name = "txtDVTTCD"
        Me.StateValue34.Size = New System.Drawing.Size(144, 23)
        Me.StateValue34.TabIndex = 16
        '
        'StateValue15
        '
        Me.StateValue15.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.StateValue15.Enabled = False
        Me.StateValue15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateValue15.Location = New System.Drawing.Point(660, 32)
        Me.StateValue15.Name = "txtDV_TH"
        Me.StateValue15.Size = New System.Drawing.Size(144, 23)
        Me.StateValue15.TabIndex = 5
        '
        'InfoLabel2
        '
        Me.InfoLabel2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.InfoLabel2.AutoSize = True
        Me.InfoLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel2.ForeColor = System.Drawing.Color.Blue
        Me.InfoLabel2.Location = New System.Drawing.Point(31, 94)
        Me.InfoLabel2.Name = "Label2"
        Me.InfoLabel2.Size = New System.Drawing.Size(55, 15)
        Me.InfoLabel2.TabIndex = 1
        Me.InfoLabel2.Text = "Từ Ngày:"
        '
        'StateValue18
        '
        Me.StateValue18.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.StateValue18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateValue18.FormatString = "dd/MM/yyyy"
        Me.StateValue18.Location = New System.Drawing.Point(92, 90)
        Me.StateValue18.Name = "dtpThamHoi_TN"
        Me.StateValue18.Size = New System.Drawing.Size(126, 23)
        Me.StateValue18.TabIndex = 2
        '
        'InfoLabel17
        '
        Me.InfoLabel17.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.InfoLabel17.AutoSize = True
        Me.InfoLabel17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel17.ForeColor = System.Drawing.Color.Blue
        Me.InfoLabel17.Location = New System.Drawing.Point(225, 94)
        Me.InfoLabel17.Name = "Label5"
        Me.InfoLabel17.Size = New System.Drawing.Size(64, 15)
        Me.InfoLabel17.TabIndex = 13
        Me.InfoLabel17.Text = "Đến Ngày:"
        '
        'StateValue35
        '
        Me.StateValue35.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.StateValue35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateValue35.FormatString = "dd/MM/yyyy"
        Me.StateValue35.Location = New System.Drawing.Point(295, 90)
        Me.StateValue35.Name = "dtpThamHoi_DN"
        Me.StateValue35.Size = New System.Drawing.Size(126, 23)
        Me.StateValue35.TabIndex = 13
        '
        'StateValue9
        '
        Me.StateValue9.Controls.Add(Me.OptionsGroup2)
        Me.StateValue9.Location = New System.Drawing.Point(1, 20)
        Me.StateValue9.Name = "UltraTabPageControl2"
        Me.StateValue9.Size = New System.Drawing.Size(810, 141)
        '
        'OptionsGroup2
        '
        Me.OptionsGroup2.Controls.Add(Me.StateValue37)
        Me.OptionsGroup2.Controls.Add(Me.StateValue38)
        Me.OptionsGroup2.Controls.Add(Me.StateValue39)
        Me.OptionsGroup2.Controls.Add(Me.StateValue40)
        Me.OptionsGroup2.Controls.Add(Me.InfoLabel19)
        Me.OptionsGroup2.Controls.Add(Me.TitleLabel2)
        Me.OptionsGroup2.Controls.Add(Me.SubtitleLabel)
        Me.OptionsGroup2.Controls.Add(Me.DetailLabel)
        Me.OptionsGroup2.Controls.Add(Me.OptionsGroup5)
        Me.OptionsGroup2.Controls.Add(Me.ContentLayoutPanel)
        Me.OptionsGroup2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OptionsGroup2.Location = New System.Drawing.Point(0, 0)
        Me.OptionsGroup2.Name = "GroupBox2"
        Me.OptionsGroup2.Size = New System.Drawing.Size(810, 141)
        Me.OptionsGroup2.TabIndex = 0
        Me.OptionsGroup2.TabStop = False
        '
        'StateValue37
        '
        Me.StateValue37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateValue37.Location = New System.Drawing.Point(466, 111)
        Me.StateValue37.Name = "txtKhmer"
        Me.StateValue37.Size = New System.Drawing.Size(72, 23)
        Me.StateValue37.TabIndex = 35
        '
        'StateValue38
        '
        Me.StateValue38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateValue38.Location = New System.Drawing.Point(344, 112)
        Me.StateValue38.Name = "txtCanNgheo"
        Me.StateValue38.Size = New System.Drawing.Size(67, 23)
        Me.StateValue38.TabIndex = 34
        '
        'StateValue39
        '
        Me.StateValue39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateValue39.Location = New System.Drawing.Point(198, 113)
        Me.StateValue39.Name = "txtNgheo"
        Me.StateValue39.Size = New System.Drawing.Size(71, 23)
        Me.StateValue39.TabIndex = 33
        '
        'StateValue40
        '
        Me.StateValue40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateValue40.Location = New System.Drawing.Point(78, 111)
        Me.StateValue40.Name = "txtTongDVN_CN"
        Me.StateValue40.Size = New System.Drawing.Size(71, 23)
        Me.StateValue40.TabIndex = 32
        '
        'InfoLabel19
        '
        Me.InfoLabel19.AutoSize = True
        Me.InfoLabel19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel19.ForeColor = System.Drawing.Color.Blue
        Me.InfoLabel19.Location = New System.Drawing.Point(417, 116)
        Me.InfoLabel19.Name = "Label26"
        Me.InfoLabel19.Size = New System.Drawing.Size(53, 15)
        Me.InfoLabel19.TabIndex = 31
        Me.InfoLabel19.Text = "Khơ Me:"
        '
        'TitleLabel2
        '
        Me.TitleLabel2.AutoSize = True
        Me.TitleLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel2.ForeColor = System.Drawing.Color.Blue
        Me.TitleLabel2.Location = New System.Drawing.Point(275, 116)
        Me.TitleLabel2.Name = "Label25"
        Me.TitleLabel2.Size = New System.Drawing.Size(72, 15)
        Me.TitleLabel2.TabIndex = 30
        Me.TitleLabel2.Text = "Cận Nghèo:"
        '
        'SubtitleLabel
        '
        Me.SubtitleLabel.AutoSize = True
        Me.SubtitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubtitleLabel.ForeColor = System.Drawing.Color.Blue
        Me.SubtitleLabel.Location = New System.Drawing.Point(155, 116)
        Me.SubtitleLabel.Name = "Label24"
        Me.SubtitleLabel.Size = New System.Drawing.Size(47, 15)
        Me.SubtitleLabel.TabIndex = 29
        Me.SubtitleLabel.Text = "Nghèo:"
        '
        'DetailLabel
        '
        Me.DetailLabel.AutoSize = True
        Me.DetailLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailLabel.ForeColor = System.Drawing.Color.Blue
        Me.DetailLabel.Location = New System.Drawing.Point(6, 116)
        Me.DetailLabel.Name = "Label23"
        Me.DetailLabel.Size = New System.Drawing.Size(75, 15)
        Me.DetailLabel.TabIndex = 28
        Me.DetailLabel.Text = "Tổng Số ĐV:"
        '
        'OptionsGroup5
        '
        Me.OptionsGroup5.Controls.Add(Me.AllRadioButton)
        Me.OptionsGroup5.Controls.Add(Me.PoorRadio)
        Me.OptionsGroup5.Controls.Add(Me.NearPoorRadio)
        Me.OptionsGroup5.Location = New System.Drawing.Point(2, 73)
        Me.OptionsGroup5.Name = "GroupBox3"
        Me.OptionsGroup5.Size = New System.Drawing.Size(235, 28)
        Me.OptionsGroup5.TabIndex = 27
        Me.OptionsGroup5.TabStop = False
        '
        'AllRadioButton
        '
        Me.AllRadioButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AllRadioButton.AutoSize = True
        Me.AllRadioButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllRadioButton.ForeColor = System.Drawing.Color.Blue
        Me.AllRadioButton.Location = New System.Drawing.Point(169, 7)
        Me.AllRadioButton.Name = "radTatCa"
        Me.AllRadioButton.Size = New System.Drawing.Size(60, 19)
        Me.AllRadioButton.TabIndex = 26
        Me.AllRadioButton.Text = "Tất Cả"
        Me.AllRadioButton.UseVisualStyleBackColor = True
        '
        'PoorRadio
        '
        Me.PoorRadio.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PoorRadio.AutoSize = True
        Me.PoorRadio.Checked = True
        Me.PoorRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PoorRadio.ForeColor = System.Drawing.Color.Blue
        Me.PoorRadio.Location = New System.Drawing.Point(9, 7)
        Me.PoorRadio.Name = "radNgheo"
        Me.PoorRadio.Size = New System.Drawing.Size(62, 19)
        Me.PoorRadio.TabIndex = 24
        Me.PoorRadio.TabStop = True
        Me.PoorRadio.Text = "Nghèo"
        Me.PoorRadio.UseVisualStyleBackColor = True
        '
        'NearPoorRadio
        '
        Me.NearPoorRadio.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NearPoorRadio.AutoSize = True
        Me.NearPoorRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NearPoorRadio.ForeColor = System.Drawing.Color.Blue
        Me.NearPoorRadio.Location = New System.Drawing.Point(76, 7)
        Me.NearPoorRadio.Name = "radCanNgheo"
        Me.NearPoorRadio.Size = New System.Drawing.Size(87, 19)
        Me.NearPoorRadio.TabIndex = 25
        Me.NearPoorRadio.Text = "Cận Nghèo"
        Me.NearPoorRadio.UseVisualStyleBackColor = True
        '
        'ContentLayoutPanel
        '
        Me.ContentLayoutPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ContentLayoutPanel.AutoSize = True
        Me.ContentLayoutPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ContentLayoutPanel.ColumnCount = 6
        Me.ContentLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.ContentLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.ContentLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.ContentLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.ContentLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.ContentLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.ContentLayoutPanel.Controls.Add(Me.NoteBox, 3, 1)
        Me.ContentLayoutPanel.Controls.Add(Me.IssueDatePicker, 5, 1)
        Me.ContentLayoutPanel.Controls.Add(Me.ReferenceLabel, 0, 0)
        Me.ContentLayoutPanel.Controls.Add(Me.CircumstanceDatePicker2, 1, 1)
        Me.ContentLayoutPanel.Controls.Add(Me.EmployeeCodeBox, 1, 0)
        Me.ContentLayoutPanel.Controls.Add(Me.EmployeeCodeLabel, 0, 1)
        Me.ContentLayoutPanel.Controls.Add(Me.UnitLabel, 2, 0)
        Me.ContentLayoutPanel.Controls.Add(Me.UnitBox, 5, 0)
        Me.ContentLayoutPanel.Controls.Add(Me.EmployeeNameBox, 3, 0)
        Me.ContentLayoutPanel.Controls.Add(Me.NameLabel, 4, 0)
        Me.ContentLayoutPanel.Controls.Add(Me.AmountLabel, 2, 1)
        Me.ContentLayoutPanel.Controls.Add(Me.NoteLabel2, 4, 1)
        Me.ContentLayoutPanel.Location = New System.Drawing.Point(2, 19)
        Me.ContentLayoutPanel.Name = "TableLayoutPanel2"
        Me.ContentLayoutPanel.RowCount = 2
        Me.ContentLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.ContentLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.ContentLayoutPanel.Size = New System.Drawing.Size(729, 58)
        Me.ContentLayoutPanel.TabIndex = 26
        '
        'NoteBox
        '
        Me.NoteBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.NoteBox.Enabled = False
        Me.NoteBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoteBox.Location = New System.Drawing.Point(218, 32)
        Me.NoteBox.Name = "txtgc"
        Me.NoteBox.Size = New System.Drawing.Size(307, 23)
        Me.NoteBox.TabIndex = 38
        '
        'IssueDatePicker
        '
        Me.IssueDatePicker.CustomFormat = "yyyy-MM-dd"
        Me.IssueDatePicker.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IssueDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.IssueDatePicker.Location = New System.Drawing.Point(626, 32)
        Me.IssueDatePicker.Name = "dtpngayphat"
        Me.IssueDatePicker.Size = New System.Drawing.Size(100, 20)
        Me.IssueDatePicker.TabIndex = 37
        '
        'ReferenceLabel
        '
        Me.ReferenceLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.ReferenceLabel.AutoSize = True
        Me.ReferenceLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReferenceLabel.ForeColor = System.Drawing.Color.Blue
        Me.ReferenceLabel.Location = New System.Drawing.Point(3, 7)
        Me.ReferenceLabel.Name = "Label9"
        Me.ReferenceLabel.Size = New System.Drawing.Size(47, 15)
        Me.ReferenceLabel.TabIndex = 16
        Me.ReferenceLabel.Text = "Mã NV:"
        '
        'CircumstanceDatePicker2
        '
        Me.CircumstanceDatePicker2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CircumstanceDatePicker2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CircumstanceDatePicker2.FormatString = "MM/yyyy"
        Me.CircumstanceDatePicker2.Location = New System.Drawing.Point(56, 32)
        Me.CircumstanceDatePicker2.Name = "dtpHoanCanh"
        Me.CircumstanceDatePicker2.Size = New System.Drawing.Size(100, 23)
        Me.CircumstanceDatePicker2.TabIndex = 18
        '
        'EmployeeCodeBox
        '
        Me.EmployeeCodeBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.EmployeeCodeBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployeeCodeBox.Location = New System.Drawing.Point(56, 3)
        Me.EmployeeCodeBox.MaxLength = 6
        Me.EmployeeCodeBox.Name = "txtMaNV_HC"
        Me.EmployeeCodeBox.Size = New System.Drawing.Size(100, 23)
        Me.EmployeeCodeBox.TabIndex = 19
        '
        'EmployeeCodeLabel
        '
        Me.EmployeeCodeLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.EmployeeCodeLabel.AutoSize = True
        Me.EmployeeCodeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployeeCodeLabel.ForeColor = System.Drawing.Color.Blue
        Me.EmployeeCodeLabel.Location = New System.Drawing.Point(5, 36)
        Me.EmployeeCodeLabel.Name = "Label10"
        Me.EmployeeCodeLabel.Size = New System.Drawing.Size(45, 15)
        Me.EmployeeCodeLabel.TabIndex = 17
        Me.EmployeeCodeLabel.Text = "Tháng:"
        '
        'UnitLabel
        '
        Me.UnitLabel.AutoSize = True
        Me.UnitLabel.Dock = System.Windows.Forms.DockStyle.Right
        Me.UnitLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitLabel.ForeColor = System.Drawing.Color.Blue
        Me.UnitLabel.Location = New System.Drawing.Point(162, 0)
        Me.UnitLabel.Name = "Label8"
        Me.UnitLabel.Size = New System.Drawing.Size(50, 29)
        Me.UnitLabel.TabIndex = 22
        Me.UnitLabel.Text = "Tên NV:"
        Me.UnitLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitBox
        '
        Me.UnitBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.UnitBox.Enabled = False
        Me.UnitBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitBox.Location = New System.Drawing.Point(626, 3)
        Me.UnitBox.Name = "txtDV_HC"
        Me.UnitBox.Size = New System.Drawing.Size(100, 23)
        Me.UnitBox.TabIndex = 21
        '
        'EmployeeNameBox
        '
        Me.EmployeeNameBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.EmployeeNameBox.Enabled = False
        Me.EmployeeNameBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployeeNameBox.Location = New System.Drawing.Point(218, 3)
        Me.EmployeeNameBox.Name = "txtTenNV_HC"
        Me.EmployeeNameBox.Size = New System.Drawing.Size(307, 23)
        Me.EmployeeNameBox.TabIndex = 20
        '
        'NameLabel
        '
        Me.NameLabel.AutoSize = True
        Me.NameLabel.Dock = System.Windows.Forms.DockStyle.Right
        Me.NameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameLabel.ForeColor = System.Drawing.Color.Blue
        Me.NameLabel.Location = New System.Drawing.Point(574, 0)
        Me.NameLabel.Name = "Label7"
        Me.NameLabel.Size = New System.Drawing.Size(46, 29)
        Me.NameLabel.TabIndex = 23
        Me.NameLabel.Text = "Đơn Vị:"
        Me.NameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AmountLabel
        '
        Me.AmountLabel.AutoSize = True
        Me.AmountLabel.Dock = System.Windows.Forms.DockStyle.Right
        Me.AmountLabel.ForeColor = System.Drawing.Color.Blue
        Me.AmountLabel.Location = New System.Drawing.Point(168, 29)
        Me.AmountLabel.Name = "Label27"
        Me.AmountLabel.Size = New System.Drawing.Size(44, 29)
        Me.AmountLabel.TabIndex = 24
        Me.AmountLabel.Text = "Ghi chú"
        Me.AmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NoteLabel2
        '
        Me.NoteLabel2.AutoSize = True
        Me.NoteLabel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.NoteLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoteLabel2.ForeColor = System.Drawing.Color.Blue
        Me.NoteLabel2.Location = New System.Drawing.Point(531, 29)
        Me.NoteLabel2.Name = "Label28"
        Me.NoteLabel2.Size = New System.Drawing.Size(89, 29)
        Me.NoteLabel2.TabIndex = 36
        Me.NoteLabel2.Text = "Ngày phát quà:"
        Me.NoteLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StateValue10
        '
        Me.StateValue10.Controls.Add(Me.OptionsGroup3)
        Me.StateValue10.Location = New System.Drawing.Point(-10000, -10000)
        Me.StateValue10.Name = "UltraTabPageControl3"
        Me.StateValue10.Size = New System.Drawing.Size(810, 141)
        '
        'OptionsGroup3
        '
        Me.OptionsGroup3.Controls.Add(Me.StateValue31)
        Me.OptionsGroup3.Controls.Add(Me.InfoLabel12)
        Me.OptionsGroup3.Controls.Add(Me.StateValue32)
        Me.OptionsGroup3.Controls.Add(Me.InfoLabel13)
        Me.OptionsGroup3.Controls.Add(Me.LayoutPanel2)
        Me.OptionsGroup3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OptionsGroup3.Location = New System.Drawing.Point(0, 0)
        Me.OptionsGroup3.Name = "GroupBox4"
        Me.OptionsGroup3.Size = New System.Drawing.Size(810, 141)
        Me.OptionsGroup3.TabIndex = 0
        Me.OptionsGroup3.TabStop = False
        '
        'StateValue31
        '
        Me.StateValue31.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.StateValue31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateValue31.Location = New System.Drawing.Point(238, 119)
        Me.StateValue31.Name = "txtTongSoTien"
        Me.StateValue31.Size = New System.Drawing.Size(95, 23)
        Me.StateValue31.TabIndex = 36
        '
        'InfoLabel12
        '
        Me.InfoLabel12.AutoSize = True
        Me.InfoLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel12.ForeColor = System.Drawing.Color.Blue
        Me.InfoLabel12.Location = New System.Drawing.Point(160, 123)
        Me.InfoLabel12.Name = "Label19"
        Me.InfoLabel12.Size = New System.Drawing.Size(83, 15)
        Me.InfoLabel12.TabIndex = 35
        Me.InfoLabel12.Text = "Tổng Số Tiền:"
        '
        'StateValue32
        '
        Me.StateValue32.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.StateValue32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateValue32.Location = New System.Drawing.Point(80, 118)
        Me.StateValue32.Name = "txtTongSoDV"
        Me.StateValue32.Size = New System.Drawing.Size(74, 23)
        Me.StateValue32.TabIndex = 34
        '
        'InfoLabel13
        '
        Me.InfoLabel13.AutoSize = True
        Me.InfoLabel13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel13.ForeColor = System.Drawing.Color.Blue
        Me.InfoLabel13.Location = New System.Drawing.Point(10, 123)
        Me.InfoLabel13.Name = "Label18"
        Me.InfoLabel13.Size = New System.Drawing.Size(75, 15)
        Me.InfoLabel13.TabIndex = 33
        Me.InfoLabel13.Text = "Tổng Số ĐV:"
        '
        'LayoutPanel2
        '
        Me.LayoutPanel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LayoutPanel2.AutoSize = True
        Me.LayoutPanel2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.LayoutPanel2.ColumnCount = 6
        Me.LayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.LayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.LayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.LayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.LayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.LayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.LayoutPanel2.Controls.Add(Me.InfoLabel8, 0, 0)
        Me.LayoutPanel2.Controls.Add(Me.StateValue20, 1, 3)
        Me.LayoutPanel2.Controls.Add(Me.InfoLabel10, 0, 3)
        Me.LayoutPanel2.Controls.Add(Me.StateValue24, 1, 0)
        Me.LayoutPanel2.Controls.Add(Me.InfoLabel7, 2, 0)
        Me.LayoutPanel2.Controls.Add(Me.StateValue21, 1, 2)
        Me.LayoutPanel2.Controls.Add(Me.StateValue23, 3, 0)
        Me.LayoutPanel2.Controls.Add(Me.InfoLabel5, 0, 2)
        Me.LayoutPanel2.Controls.Add(Me.InfoLabel6, 4, 0)
        Me.LayoutPanel2.Controls.Add(Me.StateValue25, 1, 1)
        Me.LayoutPanel2.Controls.Add(Me.InfoLabel9, 0, 1)
        Me.LayoutPanel2.Controls.Add(Me.StateValue22, 5, 0)
        Me.LayoutPanel2.Location = New System.Drawing.Point(0, 13)
        Me.LayoutPanel2.Name = "TableLayoutPanel3"
        Me.LayoutPanel2.RowCount = 4
        Me.LayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.LayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.LayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.LayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.LayoutPanel2.Size = New System.Drawing.Size(693, 116)
        Me.LayoutPanel2.TabIndex = 24
        '
        'InfoLabel8
        '
        Me.InfoLabel8.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.InfoLabel8.AutoSize = True
        Me.InfoLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel8.ForeColor = System.Drawing.Color.Blue
        Me.InfoLabel8.Location = New System.Drawing.Point(10, 7)
        Me.InfoLabel8.Name = "Label14"
        Me.InfoLabel8.Size = New System.Drawing.Size(47, 15)
        Me.InfoLabel8.TabIndex = 12
        Me.InfoLabel8.Text = "Mã NV:"
        '
        'StateValue20
        '
        Me.StateValue20.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.StateValue20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateValue20.Location = New System.Drawing.Point(63, 90)
        Me.StateValue20.Name = "txtGhiChu"
        Me.StateValue20.Size = New System.Drawing.Size(100, 23)
        Me.StateValue20.TabIndex = 22
        '
        'InfoLabel10
        '
        Me.InfoLabel10.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.InfoLabel10.AutoSize = True
        Me.InfoLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel10.ForeColor = System.Drawing.Color.Blue
        Me.InfoLabel10.Location = New System.Drawing.Point(3, 94)
        Me.InfoLabel10.Name = "Label16"
        Me.InfoLabel10.Size = New System.Drawing.Size(54, 15)
        Me.InfoLabel10.TabIndex = 23
        Me.InfoLabel10.Text = "Ghi Chú:"
        '
        'StateValue24
        '
        Me.StateValue24.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.StateValue24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateValue24.Location = New System.Drawing.Point(63, 3)
        Me.StateValue24.MaxLength = 6
        Me.StateValue24.Name = "txtMaNV_TLV"
        Me.StateValue24.Size = New System.Drawing.Size(100, 23)
        Me.StateValue24.TabIndex = 15
        '
        'InfoLabel7
        '
        Me.InfoLabel7.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.InfoLabel7.AutoSize = True
        Me.InfoLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel7.ForeColor = System.Drawing.Color.Blue
        Me.InfoLabel7.Location = New System.Drawing.Point(169, 7)
        Me.InfoLabel7.Name = "Label13"
        Me.InfoLabel7.Size = New System.Drawing.Size(50, 15)
        Me.InfoLabel7.TabIndex = 18
        Me.InfoLabel7.Text = "Tên NV:"
        '
        'StateValue21
        '
        Me.StateValue21.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.StateValue21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateValue21.Location = New System.Drawing.Point(63, 61)
        Me.StateValue21.Name = "txtSoTien_TLV"
        Me.StateValue21.Size = New System.Drawing.Size(100, 23)
        Me.StateValue21.TabIndex = 21
        '
        'StateValue23
        '
        Me.StateValue23.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.StateValue23.Enabled = False
        Me.StateValue23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateValue23.Location = New System.Drawing.Point(225, 3)
        Me.StateValue23.Name = "txtTenNV_TLV"
        Me.StateValue23.Size = New System.Drawing.Size(307, 23)
        Me.StateValue23.TabIndex = 16
        '
        'InfoLabel5
        '
        Me.InfoLabel5.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.InfoLabel5.AutoSize = True
        Me.InfoLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel5.ForeColor = System.Drawing.Color.Blue
        Me.InfoLabel5.Location = New System.Drawing.Point(5, 65)
        Me.InfoLabel5.Name = "Label11"
        Me.InfoLabel5.Size = New System.Drawing.Size(52, 15)
        Me.InfoLabel5.TabIndex = 20
        Me.InfoLabel5.Text = "Số Tiền:"
        '
        'InfoLabel6
        '
        Me.InfoLabel6.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.InfoLabel6.AutoSize = True
        Me.InfoLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel6.ForeColor = System.Drawing.Color.Blue
        Me.InfoLabel6.Location = New System.Drawing.Point(538, 7)
        Me.InfoLabel6.Name = "Label12"
        Me.InfoLabel6.Size = New System.Drawing.Size(46, 15)
        Me.InfoLabel6.TabIndex = 19
        Me.InfoLabel6.Text = "Đơn Vị:"
        '
        'StateValue25
        '
        Me.StateValue25.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.StateValue25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateValue25.FormatString = "MM/yyyy"
        Me.StateValue25.Location = New System.Drawing.Point(63, 32)
        Me.StateValue25.Name = "dtpTLV"
        Me.StateValue25.Size = New System.Drawing.Size(100, 23)
        Me.StateValue25.TabIndex = 14
        '
        'InfoLabel9
        '
        Me.InfoLabel9.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.InfoLabel9.AutoSize = True
        Me.InfoLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel9.ForeColor = System.Drawing.Color.Blue
        Me.InfoLabel9.Location = New System.Drawing.Point(12, 36)
        Me.InfoLabel9.Name = "Label15"
        Me.InfoLabel9.Size = New System.Drawing.Size(45, 15)
        Me.InfoLabel9.TabIndex = 13
        Me.InfoLabel9.Text = "Tháng:"
        '
        'StateValue22
        '
        Me.StateValue22.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.StateValue22.Enabled = False
        Me.StateValue22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateValue22.Location = New System.Drawing.Point(590, 3)
        Me.StateValue22.Name = "txtDV_TLV"
        Me.StateValue22.Size = New System.Drawing.Size(100, 23)
        Me.StateValue22.TabIndex = 17
        '
        'StateValue26
        '
        Me.StateValue26.Controls.Add(Me.OptionsGroup4)
        Me.StateValue26.Location = New System.Drawing.Point(-10000, -10000)
        Me.StateValue26.Name = "UltraTabPageControl4"
        Me.StateValue26.Size = New System.Drawing.Size(810, 141)
        '
        'OptionsGroup4
        '
        Me.OptionsGroup4.Controls.Add(Me.LayoutPanel3)
        Me.OptionsGroup4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OptionsGroup4.Location = New System.Drawing.Point(0, 0)
        Me.OptionsGroup4.Name = "GroupBox5"
        Me.OptionsGroup4.Size = New System.Drawing.Size(810, 141)
        Me.OptionsGroup4.TabIndex = 0
        Me.OptionsGroup4.TabStop = False
        '
        'LayoutPanel3
        '
        Me.LayoutPanel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LayoutPanel3.AutoSize = True
        Me.LayoutPanel3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.LayoutPanel3.ColumnCount = 2
        Me.LayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.LayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.LayoutPanel3.Controls.Add(Me.StateValue27, 1, 0)
        Me.LayoutPanel3.Controls.Add(Me.InfoLabel11, 0, 0)
        Me.LayoutPanel3.Location = New System.Drawing.Point(0, 43)
        Me.LayoutPanel3.Name = "TableLayoutPanel4"
        Me.LayoutPanel3.RowCount = 1
        Me.LayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.LayoutPanel3.Size = New System.Drawing.Size(162, 47)
        Me.LayoutPanel3.TabIndex = 17
        '
        'StateValue27
        '
        Me.StateValue27.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.StateValue27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateValue27.FormatString = "MM/yyyy"
        Me.StateValue27.Location = New System.Drawing.Point(59, 12)
        Me.StateValue27.Name = "dtpBB"
        Me.StateValue27.Size = New System.Drawing.Size(100, 23)
        Me.StateValue27.TabIndex = 16
        '
        'InfoLabel11
        '
        Me.InfoLabel11.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.InfoLabel11.AutoSize = True
        Me.InfoLabel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel11.ForeColor = System.Drawing.Color.Blue
        Me.InfoLabel11.Location = New System.Drawing.Point(3, 15)
        Me.InfoLabel11.Name = "Label17"
        Me.InfoLabel11.Size = New System.Drawing.Size(50, 16)
        Me.InfoLabel11.TabIndex = 15
        Me.InfoLabel11.Text = "Tháng:"
        '
        'MainPanel
        '
        Me.MainPanel.Controls.Add(Me.TabControl)
        Me.MainPanel.Controls.Add(Me.StateValue5)
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.MainPanel.Location = New System.Drawing.Point(0, 0)
        Me.MainPanel.Name = "Panel1"
        Me.MainPanel.Size = New System.Drawing.Size(812, 192)
        Me.MainPanel.TabIndex = 0
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.StateValue7)
        Me.TabControl.Controls.Add(Me.StateValue8)
        Me.TabControl.Controls.Add(Me.StateValue9)
        Me.TabControl.Controls.Add(Me.StateValue10)
        Me.TabControl.Controls.Add(Me.StateValue26)
        Me.TabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl.Location = New System.Drawing.Point(0, 30)
        Me.TabControl.Name = "UltraTabControl1"
        Me.TabControl.SharedControlsPage = Me.StateValue7
        Me.TabControl.Size = New System.Drawing.Size(812, 162)
        Me.TabControl.TabIndex = 25
        UltraTab1.TabPage = Me.StateValue8
        UltraTab1.Text = "Thăm Hỏi Đoàn Viên"
        UltraTab2.TabPage = Me.StateValue9
        UltraTab2.Text = "Hoàn Cảnh Đoàn Viên"
        UltraTab3.TabPage = Me.StateValue10
        UltraTab3.Text = "Quỹ Tấm Lòng Vàng"
        UltraTab4.TabPage = Me.StateValue26
        UltraTab4.Text = "Bình Bầu Đoàn Viên"
        '
        'StateValue7
        '
        Me.StateValue7.Location = New System.Drawing.Point(-10000, -10000)
        Me.StateValue7.Name = "UltraTabSharedControlsPage1"
        Me.StateValue7.Size = New System.Drawing.Size(810, 141)
        '
        'StateValue5
        '
        Me.StateValue5.Dock = System.Windows.Forms.DockStyle.Top
        Me.StateValue5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateValue5.InactiveGradientHighColor = System.Drawing.Color.CornflowerBlue
        Me.StateValue5.InactiveGradientLowColor = System.Drawing.Color.RoyalBlue
        Me.StateValue5.Location = New System.Drawing.Point(0, 0)
        Me.StateValue5.Name = "XpCaption2"
        Me.StateValue5.Size = New System.Drawing.Size(812, 30)
        Me.StateValue5.TabIndex = 24
        Me.StateValue5.Text = "Chăm Lo Đoàn Viên"
        '
        'StateValue1
        '
        Me.StateValue1.AnimationDelay = 20
        Me.StateValue1.AnimationStep = 20
        Me.StateValue1.BorderStyle3D = System.Windows.Forms.Border3DStyle.Flat
        Me.StateValue1.ControlToHide = Me.MainPanel
        Me.StateValue1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StateValue1.ExpandParentForm = False
        Me.StateValue1.Location = New System.Drawing.Point(0, 192)
        Me.StateValue1.Name = "CollapsibleSplitter1"
        Me.StateValue1.TabIndex = 1
        Me.StateValue1.TabStop = False
        Me.StateValue1.UseAnimations = False
        '
        'SidePanel
        '
        Me.SidePanel.Controls.Add(Me.StateValue4)
        Me.SidePanel.Controls.Add(Me.StateValue3)
        Me.SidePanel.Controls.Add(Me.ReportGrid)
        Me.SidePanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SidePanel.Location = New System.Drawing.Point(0, 200)
        Me.SidePanel.Name = "Panel2"
        Me.SidePanel.Size = New System.Drawing.Size(812, 423)
        Me.SidePanel.TabIndex = 2
        '
        'StateValue4
        '
        Me.StateValue4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StateValue4.Dock = System.Windows.Forms.DockStyle.None
        Me.StateValue4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateValue4.Guid = New System.Guid("cebe04f5-5b8f-45e1-82bb-a9265bf4f442")
        Me.StateValue4.ImageList = Me.IconList
        Me.StateValue4.Location = New System.Drawing.Point(0, 27)
        Me.StateValue4.Name = "ToolBar1"
        Me.StateValue4.Size = New System.Drawing.Size(811, 27)
        Me.StateValue4.TabIndex = 24
        Me.StateValue4.Text = "ToolBar1"
        Me.SaveButton.ImageIndex = 4
        Me.SaveButton.Text = "Lưu"
        Me.ViewButton.ImageIndex = 2
        Me.ViewButton.Text = "Xem"
        Me.ExcelButton.ImageIndex = 6
        Me.ExcelButton.Text = "Xuất Excel"
        Me.FetchDataButton.ImageIndex = 2
        Me.FetchDataButton.Text = "Lấy Dữ Liệu"
        Me.GroupButton.Enabled = False
        Me.GroupButton.ImageIndex = 5
        Me.GroupButton.Text = "Nhóm"
        Me.AllButton.Enabled = False
        Me.AllButton.ImageIndex = 5
        Me.AllButton.Text = "Toàn Bộ"
        Me.DeleteButton.ImageIndex = 1
        Me.DeleteButton.Text = "Xóa"
        Me.StateValue4.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.SaveButton, Me.ViewButton, Me.ExcelButton, Me.FetchDataButton, Me.GroupButton, Me.AllButton, Me.DeleteButton})
        '
        'IconList
        '
        Me.IconList.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.IconList.TransparentColor = System.Drawing.Color.Transparent
        Me.IconList.Images.SetKeyName(0, "0.add.ico")
        Me.IconList.Images.SetKeyName(1, "1.xoa.ico")
        Me.IconList.Images.SetKeyName(2, "2.note.ico")
        Me.IconList.Images.SetKeyName(3, "3.PRINTER.ico")
        Me.IconList.Images.SetKeyName(4, "4.save.ico")
        Me.IconList.Images.SetKeyName(5, "5.a91.ico")
        Me.IconList.Images.SetKeyName(6, "doc excel.ico")
        Me.IconList.Images.SetKeyName(7, "flag blue.ico")
        Me.IconList.Images.SetKeyName(8, "flag green.ico")
        Me.IconList.Images.SetKeyName(9, "flag red.ico")
        Me.IconList.Images.SetKeyName(10, "favs.ico")
        '
        'StateValue3
        '
        Me.StateValue3.Dock = System.Windows.Forms.DockStyle.Top
        Me.StateValue3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateValue3.InactiveGradientHighColor = System.Drawing.Color.CornflowerBlue
        Me.StateValue3.InactiveGradientLowColor = System.Drawing.Color.RoyalBlue
        Me.StateValue3.Location = New System.Drawing.Point(0, 0)
        Me.StateValue3.Name = "XpCaption1"
        Me.StateValue3.Size = New System.Drawing.Size(812, 30)
        Me.StateValue3.TabIndex = 23
        Me.StateValue3.Text = "Danh Sách"
        '
        'ReportGrid
        '
        Me.ReportGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ReportGrid.DisplayLayout.Appearance = Appearance1
        Appearance2.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance2.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance2.BorderColor = System.Drawing.SystemColors.Window
        Me.ReportGrid.DisplayLayout.GroupByBox.Appearance = Appearance2
        Appearance3.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ReportGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance4.BackColor2 = System.Drawing.SystemColors.Control
        Appearance4.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ReportGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance4
        Me.ReportGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ReportGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance5.BackColor = System.Drawing.SystemColors.Window
        Appearance5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ReportGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.SystemColors.Highlight
        Appearance6.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ReportGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.SystemColors.Window
        Me.ReportGrid.DisplayLayout.Override.CardAreaAppearance = Appearance7
        Appearance8.BorderColor = System.Drawing.Color.Silver
        Me.ReportGrid.DisplayLayout.Override.CellAppearance = Appearance8
        Me.ReportGrid.DisplayLayout.Override.CellPadding = 0
        Appearance9.BackColor = System.Drawing.SystemColors.Control
        Appearance9.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance9.BorderColor = System.Drawing.SystemColors.Window
        Me.ReportGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance9
        Appearance10.TextHAlignAsString = "Left"
        Me.ReportGrid.DisplayLayout.Override.HeaderAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.SystemColors.Window
        Appearance11.BorderColor = System.Drawing.Color.Silver
        Me.ReportGrid.DisplayLayout.Override.RowAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ReportGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance12
        Me.ReportGrid.Location = New System.Drawing.Point(0, 19)
        Me.ReportGrid.Name = "dgrBC"
        Me.ReportGrid.Size = New System.Drawing.Size(812, 409)
        Me.ReportGrid.TabIndex = 0
        Me.ReportGrid.Text = "UltraGrid1"
        '
        'EmployeeDataForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(812, 623)
        Me.Controls.Add(Me.SidePanel)
        Me.Controls.Add(Me.StateValue1)
        Me.Controls.Add(Me.MainPanel)
        Me.Name = "frmChamLoDoanVien"
        Me.Tag = "frmChamLoDoanVien"
        Me.Text = "Chăm Lo Đoàn Viên"
        Me.StateValue8.ResumeLayout(False)
        Me.OptionsGroup1.ResumeLayout(False)
        Me.OptionsGroup1.PerformLayout()
        Me.LayoutPanel1.ResumeLayout(False)
        Me.LayoutPanel1.PerformLayout()
        CType(Me.StateValue36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StateValue19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StateValue17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StateValue33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StateValue16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StateValue34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StateValue15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StateValue18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StateValue35, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StateValue9.ResumeLayout(False)
        Me.OptionsGroup2.ResumeLayout(False)
        Me.OptionsGroup2.PerformLayout()
        CType(Me.StateValue37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StateValue38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StateValue39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StateValue40, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OptionsGroup5.ResumeLayout(False)
        Me.OptionsGroup5.PerformLayout()
        Me.ContentLayoutPanel.ResumeLayout(False)
        Me.ContentLayoutPanel.PerformLayout()
        CType(Me.NoteBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CircumstanceDatePicker2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmployeeCodeBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnitBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmployeeNameBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StateValue10.ResumeLayout(False)
        Me.OptionsGroup3.ResumeLayout(False)
        Me.OptionsGroup3.PerformLayout()
        CType(Me.StateValue31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StateValue32, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutPanel2.ResumeLayout(False)
        Me.LayoutPanel2.PerformLayout()
        CType(Me.StateValue20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StateValue24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StateValue21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StateValue23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StateValue25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StateValue22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StateValue26.ResumeLayout(False)
        Me.OptionsGroup4.ResumeLayout(False)
        Me.OptionsGroup4.PerformLayout()
        Me.LayoutPanel3.ResumeLayout(False)
        Me.LayoutPanel3.PerformLayout()
        CType(Me.StateValue27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainPanel.ResumeLayout(False)
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.SidePanel.ResumeLayout(False)
        CType(Me.ReportGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class

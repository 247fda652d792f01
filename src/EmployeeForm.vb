''' <summary>
''' Employee Creation
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class EmployeeForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' An IContainer disposes every component added to it when it is disposed itself. This
    ''' declaration does not create one, so the field is Nothing until something assigns it.
    ''' </summary>
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each Friend WithEvents field can be the target of a Handles clause in this class. When the
    ''' field is reassigned, VB unhooks those handlers from the old control and hooks them to the
    ''' new one. Friend also exposes the control to any code in the same assembly.
    ''' </summary>
    Friend WithEvents _employeeTextBox As TextBox
    ''' <summary>
    ''' OpenFileDialog.ShowDialog returns a DialogResult. FileName holds a usable path only when
    ''' that result is OK.
    ''' </summary>
    Friend WithEvents _openFileDialog As OpenFileDialog
    Friend WithEvents _signaturePictureBox As PictureBox
    Friend WithEvents _photoPictureBox As PictureBox
    Friend WithEvents _captionLabel22 As Label
    Friend WithEvents _cardTextBox As TextBox
    Friend WithEvents _captionLabel21 As Label
    Friend WithEvents _ticketTextBox As TextBox
    Friend WithEvents _captionLabel17 As Label
    Friend WithEvents _captionLabel18 As Label
    Friend WithEvents _captionLabel19 As Label
    ''' <summary>
    ''' DateTimePicker.Value is a DateTime and always falls between MinDate and MaxDate. Assigning a
    ''' value outside that range throws an ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents _joinDatePicker As DateTimePicker
    Friend WithEvents _captionLabel8 As Label
    Friend WithEvents _reasonTextBox As TextBox
    Friend WithEvents _captionLabel36 As Label
    Friend WithEvents _leaveDatePicker As DateTimePicker
    ''' <summary>
    ''' CheckBox.Checked is a Boolean. CheckState can also be Indeterminate when ThreeState is
    ''' enabled.
    ''' </summary>
    Friend WithEvents _livingCheckBox As CheckBox
    Friend WithEvents _captionLabel44 As Label
    Friend WithEvents _contactPersonTextBox As TextBox
    Friend WithEvents _captionLabel7 As Label
    Friend WithEvents _mobileTextBox As TextBox
    Friend WithEvents _mailTextBox As TextBox
    Friend WithEvents _captionLabel16 As Label
    Friend WithEvents _captionLabel14 As Label
    Friend WithEvents _captionLabel11 As Label
    Friend WithEvents _stateTextBox As TextBox
    Friend WithEvents _address1TextBox As TextBox
    Friend WithEvents _pinTextBox As TextBox
    Friend WithEvents _address2TextBox As TextBox
    Friend WithEvents _address3TextBox As TextBox
    Friend WithEvents _captionLabel12 As Label
    Friend WithEvents _captionLabel31 As Label
    Friend WithEvents _captionLabel41 As Label
    Friend WithEvents _companyStateTextBox As TextBox
    Friend WithEvents _companyAddress1TextBox As TextBox
    Friend WithEvents _companyPinTextBox As TextBox
    Friend WithEvents _companyAddress2TextBox As TextBox
    Friend WithEvents _companyAddress3TextBox As TextBox
    Friend WithEvents _companyCityTextBox As TextBox
    Friend WithEvents _captionLabel42 As Label
    Friend WithEvents _personMobileTextBox As TextBox
    Friend WithEvents _captionLabel30 As Label
    Friend WithEvents _captionLabel24 As Label
    Friend WithEvents _personMailTextBox As TextBox
    Friend WithEvents _panTextBox As TextBox
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal kept between Minimum and Maximum. Setting it outside that
    ''' range throws instead of clamping.
    ''' </summary>
    Friend WithEvents _yearNumericUpDown As NumericUpDown
    Friend WithEvents _monthNumericUpDown As NumericUpDown
    Friend WithEvents PanNoLabel As Label
    Friend WithEvents _fatherTextBox As TextBox
    Friend WithEvents _qualificationTextBox As TextBox
    Friend WithEvents _captionLabel27 As Label
    Friend WithEvents _captionLabel10 As Label
    Friend WithEvents _captionLabel5 As Label
    Friend WithEvents _captionLabel4 As Label
    Friend WithEvents _captionLabel2 As Label
    Friend WithEvents _captionLabel3 As Label
    Friend WithEvents _captionLabel6 As Label
    ''' <summary>
    ''' RadioButtons with AutoCheck on that share a parent container clear each other when one is
    ''' checked. Buttons in different containers do not affect each other.
    ''' </summary>
    Friend WithEvents _maleRadioButton As RadioButton
    Friend WithEvents _femaleRadioButton As RadioButton
    Friend WithEvents _captionLabel49 As Label
    Friend WithEvents _captionLabel59 As Label
    Friend WithEvents _designationTextBox As TextBox
    Friend WithEvents _departmentTextBox As TextBox
    Friend WithEvents _weekOffTextBox As TextBox
    ''' <summary>
    ''' These two radio buttons are a separate pair from the two above only if they sit in a
    ''' different parent container. Otherwise all four exclude one another.
    ''' </summary>
    Friend WithEvents _staffRadioButton As RadioButton
    Friend WithEvents _workerRadioButton As RadioButton
    Friend WithEvents _captionLabel20 As Label
    Friend WithEvents _bloodTextBox As TextBox
    ''' <summary>
    ''' A DataGridView shows rows from whatever is assigned to its DataSource. Editing a bound cell
    ''' writes back to the underlying row.
    ''' </summary>
    Friend WithEvents _findGrid As DataGridView
    Friend WithEvents _exitCheckBox As CheckBox
    ''' <summary>
    ''' A ContextMenuStrip opens on right-click only for controls whose ContextMenuStrip property
    ''' points to it. Its items raise Click through the ToolStripMenuItem fields below.
    ''' </summary>
    Friend WithEvents _findContextMenu As ContextMenuStrip
    Friend WithEvents _editMenuItem As ToolStripMenuItem
    Friend WithEvents _selectMenuItem As ToolStripMenuItem
    Friend WithEvents _deselectMenuItem As ToolStripMenuItem
    Friend WithEvents _departmentChangedMenuItem As ToolStripMenuItem
    Friend WithEvents _designationChangedMenuItem As ToolStripMenuItem
    Friend WithEvents _branchChangedMenuItem As ToolStripMenuItem
    Friend WithEvents _shiftGroupChangedMenuItem As ToolStripMenuItem
    Friend WithEvents _resiMenuItem As ToolStripMenuItem
    Friend WithEvents _modifiedLabel As Label
    Friend WithEvents _updateButton As Button
    Friend WithEvents _updateTextBox As TextBox
    Friend WithEvents BankLabel As Label
    Friend WithEvents _captionLabel23 As Label
    Friend WithEvents _categoryTextBox As TextBox
    Friend WithEvents _bankTextBox As TextBox
    Friend WithEvents _overtimeMinTextBox As TextBox
    Friend WithEvents _captionLabel28 As Label
    Friend WithEvents _lunchMinTextBox As TextBox
    Friend WithEvents _captionLabel26 As Label
    Friend WithEvents _departmentContextMenu As ContextMenuStrip
    Friend WithEvents _panel4 As Panel
    Friend WithEvents _panel3 As Panel
    Friend WithEvents _branchContextMenu As ContextMenuStrip
    Friend WithEvents _bloodContextMenu As ContextMenuStrip
    Friend WithEvents _categoryContextMenu As ContextMenuStrip
    Friend WithEvents _bankContextMenu As ContextMenuStrip
    Friend WithEvents _shiftContextMenu As ContextMenuStrip
    Friend WithEvents _overtimeAllowedCheckBox As CheckBox
    Friend WithEvents _weekOffContextMenu As ContextMenuStrip
    Friend WithEvents _fieldCheckBox As CheckBox
    Friend WithEvents _panel5 As Panel
    Friend WithEvents _findNameTextBox As TextBox
    Friend WithEvents _findCodeTextBox As TextBox
    Friend WithEvents _captionLabel15 As Label
    Friend WithEvents _captionLabel13 As Label
    Friend WithEvents _basePanel As Panel
    Friend WithEvents _updatePanel As Panel
    Friend WithEvents _breakTimeCheckBox As CheckBox
    Friend WithEvents _captionLabel29 As Label
    Friend WithEvents _attendanceCalculateTypeMenuItem As ToolStripMenuItem
    Friend WithEvents _bankAccountNoTextBox As TextBox
    Friend WithEvents _captionLabel32 As Label
    Friend WithEvents _salaryIssuedTextBox As TextBox
    Friend WithEvents _attendanceCalcTextBox As TextBox
    Friend WithEvents _captionLabel33 As Label
    Friend WithEvents _attendanceCalcContextMenu As ContextMenuStrip
    Friend WithEvents _regularAttendanceMenuItem As ToolStripMenuItem
    Friend WithEvents _manualAttendanceMenuItem As ToolStripMenuItem
    Friend WithEvents _hourAttendanceMonthlySalaryMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' This grid is a separate DataGridView from the find grid. Selection or edits in one do not
    ''' carry over to the other.
    ''' </summary>
    Friend WithEvents _updateGrid As DataGridView
    Friend WithEvents _findBranchTextBox As TextBox
    Friend WithEvents _findDepartmentTextBox As TextBox
    Friend WithEvents _departmentLabel As Label
    Friend WithEvents _findBranchContextMenu As ContextMenuStrip
    Friend WithEvents _findDepartmentContextMenu As ContextMenuStrip
    Friend WithEvents _findCategoryTextBox As TextBox
    Friend WithEvents _captionLabel34 As Label
    Friend WithEvents _findCategoryContextMenu As ContextMenuStrip
    Friend WithEvents _captionLabel37 As Label
    Friend WithEvents _captionLabel38 As Label
    Friend WithEvents _bankAccountNameTextBox As TextBox
    Friend WithEvents _weekSalaryCalcTextBox As TextBox
    Friend WithEvents _captionLabel39 As Label
    Friend WithEvents _salaryIssuedContextMenu As ContextMenuStrip
    Friend WithEvents _monthlyMenuItem As ToolStripMenuItem
    Friend WithEvents _weeklyMenuItem As ToolStripMenuItem
    Friend WithEvents _fortnightMenuItem As ToolStripMenuItem
    Friend WithEvents _salaryWeekContextMenu As ContextMenuStrip
    Friend WithEvents _sundaySaturdayMenuItem As ToolStripMenuItem
    Friend WithEvents _mondaySundayMenuItem As ToolStripMenuItem
    Friend WithEvents _tuesdayMondayMenuItem As ToolStripMenuItem
    Friend WithEvents _wednesdayTuesdayMenuItem As ToolStripMenuItem
    Friend WithEvents _thursdayMenuItem As ToolStripMenuItem
    Friend WithEvents _fridayThursdayMenuItem As ToolStripMenuItem
    Friend WithEvents _saturdayFridayMenuItem As ToolStripMenuItem
    Friend WithEvents _otherTextBox As TextBox
    Friend WithEvents _captionLabel70 As Label
    Friend WithEvents _grossTextBox As TextBox
    Friend WithEvents _captionLabel69 As Label
    Friend WithEvents _grossLabel As Label
    Friend WithEvents _incrementTextBox As TextBox
    Friend WithEvents _captionLabel68 As Label
    Friend WithEvents _previousRateTextBox As TextBox
    Friend WithEvents _effectDatePicker As DateTimePicker
    Friend WithEvents _captionLabel66 As Label
    Friend WithEvents _captionLabel67 As Label
    Friend WithEvents _salaryPanel As Panel
    Friend WithEvents _captionLabel40 As Label
    ''' <summary>
    ''' Earnings, deductions, leave and history each have their own DataGridView, so each can be
    ''' bound to a different table.
    ''' </summary>
    Friend WithEvents _earningsGrid As DataGridView
    Friend WithEvents _deductionsGrid As DataGridView
    Friend WithEvents _leaveGrid As DataGridView
    Friend WithEvents _historyGrid As DataGridView
    Friend WithEvents _providentFundCheckBox As CheckBox
    Friend WithEvents _esiCheckBox As CheckBox
    Friend WithEvents _esiPanel As Panel
    Friend WithEvents _employeeEsiPercentTextBox As TextBox
    Friend WithEvents _employerEsiPercentTextBox As TextBox
    Friend WithEvents _captionLabel54 As Label
    Friend WithEvents _captionLabel55 As Label
    Friend WithEvents _esiTextBox As TextBox
    Friend WithEvents _captionLabel56 As Label
    Friend WithEvents _locationTextBox As TextBox
    Friend WithEvents _captionLabel57 As Label
    Friend WithEvents _captionLabel58 As Label
    Friend WithEvents _esiDatePicker As DateTimePicker
    Friend WithEvents _providentFundPanel As Panel
    Friend WithEvents _companyProvidentFundTextBox As TextBox
    Friend WithEvents _captionLabel71 As Label
    Friend WithEvents _employeePfCeilingTextBox As TextBox
    Friend WithEvents _employeePfPercentTextBox As TextBox
    Friend WithEvents _employerPfCeilingTextBox As TextBox
    Friend WithEvents _employerPfPercentTextBox As TextBox
    Friend WithEvents _captionLabel60 As Label
    Friend WithEvents _employerFpfPercentTextBox As TextBox
    Friend WithEvents _captionLabel61 As Label
    Friend WithEvents _providentFundTextBox As TextBox
    Friend WithEvents _providentFundLabel As Label
    Friend WithEvents _captionLabel62 As Label
    Friend WithEvents _captionLabel63 As Label
    Friend WithEvents _captionLabel64 As Label
    Friend WithEvents _captionLabel65 As Label
    Friend WithEvents _providentFundDatePicker As DateTimePicker
    Friend WithEvents _panel1 As Panel
    Friend WithEvents _captionLabel51 As Label
    Friend WithEvents _captionLabel50 As Label
    Friend WithEvents _captionLabel48 As Label
    Friend WithEvents _captionLabel47 As Label
    Friend WithEvents _captionLabel46 As Label
    Friend WithEvents _captionLabel45 As Label
    Friend WithEvents _captionLabel43 As Label
    Friend WithEvents _captionLabel35 As Label
    Friend WithEvents _captionLabel52 As Label
    Friend WithEvents _captionLabel78 As Label
    Friend WithEvents _overtimeFactorTextBox As TextBox
    Friend WithEvents _overtimeFactorContextMenu As ContextMenuStrip
    ''' <summary>
    ''' These menu items belong to whichever ContextMenuStrip they were added to, and each raises
    ''' its own Click event.
    ''' </summary>
    Friend WithEvents _menuItem2 As ToolStripMenuItem
    Friend WithEvents _menuItem3 As ToolStripMenuItem
    Friend WithEvents _menuItem4 As ToolStripMenuItem
    Friend WithEvents _overtimeHourLabel As Label
    Friend WithEvents _menuItem5 As ToolStripMenuItem

    ''' <summary>
    ''' These two fields are typed As Object, so they can hold any value or Nothing. Using a member
    ''' of what they hold needs a cast or late binding.
    ''' </summary>
    Private _pendingValue As Object
    Private _previousValue As Object
    ''' <summary>
    ''' DataTable fields start as Nothing. Reading Rows or Columns before a table is assigned throws
    ''' a NullReferenceException.
    ''' </summary>
    Private _earningsTable As DataTable
    Private _deductionsTable As DataTable
    Private _historyTable As DataTable
    Private _attendanceTable As DataTable
    ''' <summary>
    ''' The index is held as a Single, so using it as a row index needs a conversion. CInt rounds
    ''' halves to even: 2.5 becomes 2 and 3.5 becomes 4.
    ''' </summary>
    Private _currentIndex As Single
    Private _employeeTable As DataTable
    Private _updateTable As DataTable
    ''' <summary>
    ''' This DataRow array starts as Nothing rather than empty. Check it for Nothing before reading
    ''' Length. DataTable.Select returns this type and gives an empty array when nothing matches.
    ''' </summary>
    Private _matchedRows() As DataRow
    ''' <summary>
    ''' A DataRow keeps pointing to its table after it is deleted. Reading a field of a deleted row
    ''' throws a DeletedRowInaccessibleException.
    ''' </summary>
    Private _currentRow As DataRow
    Private _currentRow2 As DataRow
    ''' <summary>
    ''' String fields start as Nothing. Calling an instance method such as Trim on one before it is
    ''' assigned throws a NullReferenceException.
    ''' </summary>
    Private _employeeCode As String
    Private _payType As String
    ''' <summary>
    ''' Integer fields start at 0 until assigned, so an age limit that is never set stays 0.
    ''' </summary>
    Private _minAge As Integer
    Private _retireAge As Integer
    Private _columnIndex As Integer
    Private _gender As String
    Private _cadre As String
    Private _natureOfWork As String
    ''' <summary>
    ''' Double is binary floating point, so sums of money can pick up small errors. For example, 0.1
    ''' + 0.2 gives 0.30000000000000004, not 0.3.
    ''' </summary>
    Private _salaryAmount As Double
    Private _itemIndex As Integer
    Private _leaveDays As Integer
    Private _absentDays As Integer
    Private _presentDays As Integer
    Private _branchCode As String
    Private _showResigned As String
    Private _designationCode As String
    Private _departmentCode As String
    Private _categoryCode As String
    Private _bankCode As String
    Private _shiftCode As String
    Private _weekOffDay As Integer
    ''' <summary>
    ''' Single keeps only about seven significant digits. For example, 1234567.8 is stored as
    ''' 1234567.75, so larger rates or amounts lose their low digits.
    ''' </summary>
    Private _annualLeave As Single
    Private _allowance As Single
    Private _deduction As Single
    Private _bonusRate As Single
    Private _gratuityRate As Single
    ''' <summary>
    ''' Both row positions start at 0, which is also a valid first row index. An unset value looks
    ''' the same as a real selection of row 0.
    ''' </summary>
    Private _firstSelectedRow As Integer
    Private _lastSelectedRow As Integer
    Private _filterValue As String
    Private _updateCode As String
    ''' <summary>
    ''' Boolean fields start as False until assigned.
    ''' </summary>
    Private _attnFlag As Boolean
    Private _employeeFilter As String
    Private _attendanceCalcType As String
    Private _salaryIssueType As String
    Private _weekStartDay As String
    Private _isNewRecord As Boolean
    ''' <summary>
    ''' These ceilings are Doubles that start at 0.0 until assigned.
    ''' </summary>
    Private _employeeProvidentCeil As Double
    Private _companyProvidentCeil As Double
    Private _employeeEsiCeil As Double
    Private _companyPfNumber As String
    Private _lunchMinutes As Integer
    Private _lastIncrementDocNo As Integer
    ''' <summary>
    ''' The totals and amounts below are Doubles that start at 0.0. Adding to one before it is reset
    ''' keeps whatever was accumulated earlier.
    ''' </summary>
    Private _grossTotal As Double
    Private _grossEarnings As Double
    Private _othersTotal As Double
    Private _actionMode As String
    Private _arrearsAmount As Double
    Private _advanceAmount As Double
    Private _loanAmount As Double
    ''' <summary>
    ''' This field is a Single, so integer values above 16,777,216 cannot all be stored exactly. For
    ''' example, 16,777,217 is stored as 16,777,216.
    ''' </summary>
    Private _incrementDocNo As Single
    ''' <summary>
    ''' Typed As Object, so calling members on it depends on late binding or a cast at the point of
    ''' use.
    ''' </summary>
    Private _mainForm As Object
    Private _commandText As Object
    Private _formMode As String
    ''' <summary>
    ''' ReadOnly allows assignment only in this declaration or in a constructor of this class. With
    ''' no initializer here, it stays Nothing unless a constructor sets it.
    ''' </summary>
    Private ReadOnly _divisionCode As String

End Class

Partial Class EmployeeForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents SubtitleLabel As System.Windows.Forms.Label
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents HintLabel As System.Windows.Forms.Label
    Friend WithEvents ErrorLabel As System.Windows.Forms.Label
    Friend WithEvents WarningLabel2 As System.Windows.Forms.Label
    Friend WithEvents FirstOptionRadio As System.Windows.Forms.RadioButton
    Friend WithEvents SecondOptionRadio As System.Windows.Forms.RadioButton
    Friend WithEvents CaptionLabel As System.Windows.Forms.Label
    Friend WithEvents NoteLabel As System.Windows.Forms.Label
    Friend WithEvents NameTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents _branchNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _shiftGroupTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ThirdOptionRadio As System.Windows.Forms.RadioButton
    Friend WithEvents FourthOptionRadio As System.Windows.Forms.RadioButton
    Friend WithEvents ValueLabel As System.Windows.Forms.Label
    Friend WithEvents SearchTextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents ResultsGrid As System.Windows.Forms.DataGridView
    Friend WithEvents AgreeCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents GridContextMenu2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents OpenMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgressLabel As System.Windows.Forms.Label
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents InputTextBox As System.Windows.Forms.TextBox
    Friend WithEvents InfoLabel As System.Windows.Forms.Label
    Friend WithEvents TotalLabel3 As System.Windows.Forms.Label
    Friend WithEvents FilterTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SortTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LimitTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FooterLabel As System.Windows.Forms.Label
    Friend WithEvents RemarksTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents TreeContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents HeaderPanel As System.Windows.Forms.Panel
    Friend WithEvents FooterPanel As System.Windows.Forms.Panel
    Friend WithEvents ListContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolbarContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents NotifyContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents TabContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents StatusContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ShowHiddenCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ItemContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents EnableLoggingCheckBox As System.Windows.Forms.CheckBox

End Class

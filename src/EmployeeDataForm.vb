' Declares the field half of a designer-managed Windows Forms partial class: the form's panels,
' labels, group boxes, radio buttons, dialogs and many controls declared only as Object, plus a
' few private state fields. The constructor runs InitializeComponent, and the WithEvents control
' fields stay Nothing until something assigns them. Dispose releases the designer's component
' container before the base form cleans up its handle and child controls. Fields typed as Object
' give no compile-time members, so code that uses them must cast them or rely on late binding.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class EmployeeDataForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents allows a Handles clause on this form's methods, but such a clause can only
    ''' name events of the declared type, so the Object-typed fields below expose no events to
    ''' Handles.
    ''' </summary>
    Friend WithEvents MainPanel2 As System.Windows.Forms.Panel
    Friend WithEvents ResizeSplitter As Object
    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    Friend WithEvents HeaderCaption As Object
    Friend WithEvents ToolBar As Object
    Friend WithEvents FooterCaption As Object
    Friend WithEvents SharedTabControlsPage As Object
    Friend WithEvents FirstTabPage As Object
    Friend WithEvents SecondTabPage As Object
    Friend WithEvents ThirdTabPage As Object
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents ServiceUnitTextBox As Object
    Friend WithEvents ServiceStaffNameTextBox As Object
    Friend WithEvents ServiceStaffCodeTextBox As Object
    Friend WithEvents VisitDatePicker As Object
    Friend WithEvents SubtitleLabel2 As System.Windows.Forms.Label
    Friend WithEvents PersonGroup As System.Windows.Forms.GroupBox
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents ReceiverLabel As System.Windows.Forms.Label
    Friend WithEvents CommuneCodeTextBox As Object
    Friend WithEvents BeneficiaryGroup As System.Windows.Forms.GroupBox
    Friend WithEvents NearPoorRadio As System.Windows.Forms.RadioButton
    Friend WithEvents PoorRadio As System.Windows.Forms.RadioButton
    Friend WithEvents StatusGroup As System.Windows.Forms.GroupBox
    Friend WithEvents NoteTextBox As Object
    Friend WithEvents ReliefAmountTextBox As Object
    Friend WithEvents ReliefAmountLabel As System.Windows.Forms.Label
    Friend WithEvents ReliefNoteLabel As System.Windows.Forms.Label
    Friend WithEvents ReliefUnitLabel As System.Windows.Forms.Label
    Friend WithEvents ReliefUnitTextBox As Object
    Friend WithEvents ReliefStaffLabel As System.Windows.Forms.Label
    Friend WithEvents ReliefStaffNameTextBox As Object
    Friend WithEvents ReliefCodeLabel As System.Windows.Forms.Label
    Friend WithEvents ReliefStaffCodeTextBox As Object
    Friend WithEvents ReliefDatePicker As Object
    Friend WithEvents ReliefDateLabel As System.Windows.Forms.Label
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Friend WithEvents FourthTabPage As Object
    Friend WithEvents DetailGroup As System.Windows.Forms.GroupBox
    Friend WithEvents DetailLabel2 As System.Windows.Forms.Label
    Friend WithEvents BirthDatePicker As Object
    Friend WithEvents MainLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents FilterLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents DetailLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents FilterGroup As System.Windows.Forms.GroupBox
    Friend WithEvents TotalAmountTextBox As Object
    Friend WithEvents TotalAmountLabel As System.Windows.Forms.Label
    Friend WithEvents TotalServiceCountTextBox As Object
    Friend WithEvents TotalServiceLabel As System.Windows.Forms.Label
    Friend WithEvents TotalCountLabel As System.Windows.Forms.Label
    Friend WithEvents CountLabel As System.Windows.Forms.Label
    Friend WithEvents CommuneNameTextBox As Object
    Friend WithEvents CommuneLabel As System.Windows.Forms.Label
    Friend WithEvents CommuneUnitTextBox As Object
    Friend WithEvents VisitEndDatePicker As Object
    Friend WithEvents VisitDateLabel As System.Windows.Forms.Label
    Friend WithEvents VisitStartDatePicker As Object
    Friend WithEvents VisitStartDateLabel As System.Windows.Forms.Label
    Friend WithEvents KhmerTextBox As Object
    Friend WithEvents NearPoorTextBox As Object
    Friend WithEvents PoorTextBox As Object
    Friend WithEvents TotalCitizenServiceTextBox As Object
    Friend WithEvents CitizenLabel As System.Windows.Forms.Label
    Friend WithEvents CitizenCountLabel As System.Windows.Forms.Label
    Friend WithEvents NearPoorLabel As System.Windows.Forms.Label
    Friend WithEvents PoorLabel As System.Windows.Forms.Label
    Friend WithEvents AllRadio As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Unlike the other date pickers, which are declared as Object, this one is a typed
    ''' DateTimePicker, so its Value and events can be used directly.
    ''' </summary>
    Friend WithEvents IssueDatePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents ActionLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents CircumstanceDateLabel As System.Windows.Forms.Label
    Friend WithEvents CircumstanceDatePicker As Object
    Friend WithEvents CircumstanceStaffCodeTextBox As Object
    Friend WithEvents CircumstanceStaffLabel As System.Windows.Forms.Label
    Friend WithEvents ServiceLabel As System.Windows.Forms.Label
    Friend WithEvents CircumstanceUnitTextBox As Object
    Friend WithEvents CircumstanceStaffNameTextBox As Object
    Friend WithEvents CircumstanceUnitLabel As System.Windows.Forms.Label
    Friend WithEvents NoteLabel As System.Windows.Forms.Label
    Friend WithEvents NoteCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents CommentTextBox As Object
    Friend WithEvents SecondaryPanel As Object
    Friend WithEvents PrimaryPanel As Object

    ''' <summary>
    ''' Starts as an empty record rather than Nothing, so this field is never Nothing until something
    ''' reassigns it.
    ''' </summary>
    Private _dataSource As Object = New UnionMemberInfo
    ''' <summary>
    ''' Created at construction as an empty table with no columns and no rows, so code reading it
    ''' finds an empty table rather than Nothing.
    ''' </summary>
    Private _reportTable As New System.Data.DataTable
    ''' <summary>
    ''' These three start as Nothing, and any reader must check for that before using them.
    ''' </summary>
    Private _cachedResult As Object
    Private _selectionState As Object
    Private _currentFilter As Object
    ''' <summary>
    ''' ReadOnly lets only an initializer or a constructor of this class assign these references, so
    ''' other methods can't replace them.
    ''' </summary>
    Private ReadOnly _formState As Object
    Private ReadOnly _printSettings As Object
    Private ReadOnly _exportOptions As Object

    ''' <summary>
    ''' Control fields are Nothing until InitializeComponent assigns them, so any setup that touches
    ''' controls has to come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the component container
        ' throws.
        Try
            ' When disposing is False the call comes from finalization, and other managed objects
            ' must not be touched then. The Nothing check covers a form whose container was never
            ' created.
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            ' The base form releases its window handle and disposes its child controls, so it runs
            ' last, after the container has been dealt with.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class

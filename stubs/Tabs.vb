' Stand-in for the tab control of a control library that can't be had here, on Windows Forms'
' TabControl: its pages are added as controls, each Tab gives its page a caption, and the shared
' controls page is no tab of its own.

''' <summary>A tab control whose selected tab knows its index.</summary>
Public Class TabbedPanel
    Inherits TabControl
    Implements ISupportInitialize

    Private _sharedControlsPage As TabPageControl

    Public Property SharedControlsPage As TabPageControl
        Get
            Return _sharedControlsPage
        End Get
        Set(ByVal value As TabPageControl)
            _sharedControlsPage = value
            TabPages.Remove(value)
        End Set
    End Property

    Public Shadows ReadOnly Property SelectedTab As TabPageControl
        Get
            Return MyBase.SelectedTab
        End Get
    End Property

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class

''' <summary>A tab page that knows its place among its control's tabs.</summary>
Public Class TabPageControl
    Inherits TabPage

    Public ReadOnly Property Index As Integer
        Get
            Dim tabs = TryCast(Parent, TabControl)
            Return If(tabs Is Nothing, -1, tabs.TabPages.IndexOf(Me))
        End Get
    End Property
End Class

''' <summary>One tab: the page it shows and its caption.</summary>
Public Class Tab
    Private _tabPage As TabPageControl
    Private _text As String

    Public Property TabPage As TabPageControl
        Get
            Return _tabPage
        End Get
        Set(ByVal value As TabPageControl)
            _tabPage = value
            If _text IsNot Nothing Then _tabPage.Text = _text
        End Set
    End Property

    Public Property Text As String
        Get
            Return _text
        End Get
        Set(ByVal value As String)
            _text = value
            If _tabPage IsNot Nothing Then _tabPage.Text = value
        End Set
    End Property
End Class

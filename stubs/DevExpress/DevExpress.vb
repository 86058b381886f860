' Stand-in for the DevExpress controls (XtraTab, XtraEditors, Utils), which no package registry
' serves here: thin subclasses of the Windows Forms TabControl, TabPage and ProgressBar with only
' the members that Form1 uses. Style values are kept and not drawn.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevExpress.Utils
    Public Enum DefaultBoolean
        [Default]
        [True]
        [False]
    End Enum

    Public Enum ToolTipIconType
        None
    End Enum
End Namespace

Namespace DevExpress.LookAndFeel
    Public Class UserLookAndFeel
        Public Property SkinName As String
        Public Property UseDefaultLookAndFeel As Boolean = True
    End Class
End Namespace

Namespace DevExpress.XtraTab
    Public Enum TabHeaderLocation
        Top
    End Enum

    Public Enum TabOrientation
        Horizontal
    End Enum

    Public Class TabPageChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property PrevPage As XtraTabPage
        Public ReadOnly Property Page As XtraTabPage
        Public Sub New(prevPage As XtraTabPage, page As XtraTabPage)
            Me.PrevPage = prevPage
            Me.Page = page
        End Sub
    End Class

    Public Delegate Sub TabPageChangedEventHandler(sender As Object, e As TabPageChangedEventArgs)

    Public Class PageAppearance
        Public ReadOnly Property PageClient As New AppearanceObject()
    End Class

    Public Class AppearanceObject
        Public Property BackColor As Color
        Public ReadOnly Property Options As New AppearanceOptions()
    End Class

    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
    End Class

    ''' <summary>
    ''' A page keeps its place in the control's TabPages whether shown or not: PageVisible False
    ''' takes its header away, PageEnabled False keeps it from being selected.
    ''' </summary>
    Public Class XtraTabPage
        Inherits TabPage
        Friend Owner As XtraTabControl
        Private _pageVisible As Boolean = True
        ''' <summary>
        ''' In this stub PageEnabled False only cancels selection, and the header looks the same as
        ''' an enabled page. DevExpress draws a disabled page's header greyed out.
        ''' </summary>
        Public Property PageEnabled As Boolean = True
        Public Property Image As Image
        Public Property TooltipIconType As DevExpress.Utils.ToolTipIconType
        Public ReadOnly Property Appearance As New PageAppearance()
        Public Property PageVisible As Boolean
            Get
                Return _pageVisible
            End Get
            Set(value As Boolean)
                _pageVisible = value
                If Owner IsNot Nothing Then Owner.ShowPages()
            End Set
        End Property
    End Class

    Public Class XtraTabPageCollection
        Inherits List(Of XtraTabPage)
        Private ReadOnly owner As XtraTabControl
        Public Sub New(owner As XtraTabControl)
            Me.owner = owner
        End Sub
        Public Overloads Sub AddRange(pages As XtraTabPage())
            For Each page In pages
                page.Owner = owner
            Next
            MyBase.AddRange(pages)
            owner.ShowPages()
        End Sub
    End Class

    ''' <summary>A tab control whose page indexes are those of TabPages, shown or hidden.</summary>
    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize
        Private shownPage As XtraTabPage
        Public Shadows ReadOnly Property TabPages As XtraTabPageCollection
        Public Property HeaderAutoFill As DevExpress.Utils.DefaultBoolean
        Public Property HeaderLocation As TabHeaderLocation
        Public Property HeaderOrientation As TabOrientation
        Public Shadows Property MultiLine As DevExpress.Utils.DefaultBoolean
        Public Property PaintStyleName As String
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Public Event SelectedPageChanged As TabPageChangedEventHandler

        Public Sub New()
            TabPages = New XtraTabPageCollection(Me)
        End Sub

        Friend Sub ShowPages()
            Dim visible = TabPages.Where(Function(p) p.PageVisible).ToArray()
            If Not MyBase.TabPages.Cast(Of TabPage)().SequenceEqual(visible) Then
                MyBase.TabPages.Clear()
                MyBase.TabPages.AddRange(visible)
            End If
        End Sub

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                If value IsNot Nothing AndAlso value.PageVisible AndAlso value.PageEnabled Then SelectedTab = value
            End Set
        End Property

        Public Property SelectedTabPageIndex As Integer
            Get
                Return TabPages.IndexOf(SelectedTabPage)
            End Get
            Set(value As Integer)
                SelectedTabPage = TabPages(value)
            End Set
        End Property

        Protected Overrides Sub OnSelecting(e As TabControlCancelEventArgs)
            Dim page = TryCast(e.TabPage, XtraTabPage)
            If page IsNot Nothing AndAlso Not page.PageEnabled Then e.Cancel = True
            MyBase.OnSelecting(e)
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            Dim previous = shownPage
            shownPage = SelectedTabPage
            If shownPage IsNot previous Then RaiseEvent SelectedPageChanged(Me, New TabPageChangedEventArgs(previous, shownPage))
        End Sub

        ''' <summary>
        ''' BeginInit and EndInit are empty in this stub, so designer settings take effect at once.
        ''' DevExpress holds back layout updates until EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemProgressBar
        Implements ISupportInitialize
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraEditors
    ''' <summary>A progress bar whose EditValue and Text are its position.</summary>
    Public Class ProgressBarControl
        Inherits ProgressBar
        Public ReadOnly Property Properties As New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Public Property EditValue As Object
            Get
                Return Value
            End Get
            Set(value As Object)
                Me.Value = CInt(value)
            End Set
        End Property
        <Browsable(True)>
        Public Overrides Property Text As String
            Get
                Return CStr(Value)
            End Get
            Set(value As String)
                If Not String.IsNullOrEmpty(value) Then Me.Value = CInt(value)
            End Set
        End Property
    End Class
End Namespace

' Stand-in for DevExpress (DevExpress.XtraTab, DevExpress.XtraEditors, DevExpress.Utils): the tab
' control and the two progress bars the program uses, built on Windows Forms. Skin and look-and-feel
' values are kept and not drawn.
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
        Left
    End Enum
    Public Enum TabOrientation
        [Default]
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

    ''' <summary>A tab control whose pages with PageEnabled False cannot be selected.</summary>
    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Private mPending As XtraTabPage
        Private mPrevious As XtraTabPage

        Public Event SelectedPageChanged(sender As Object, e As TabPageChangedEventArgs)
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel
        Public Shadows ReadOnly Property TabPages As XtraTabPageCollection
        Public Property HeaderAutoFill As Utils.DefaultBoolean
        ''' <summary>
        ''' Only Top and Left exist here, and any Alignment other than Left reads back as Top;
        ''' DevExpress also offers Bottom and Right.
        ''' </summary>
        Public Property HeaderLocation As TabHeaderLocation
            Get
                Return If(Alignment = TabAlignment.Left, TabHeaderLocation.Left, TabHeaderLocation.Top)
            End Get
            Set(value As TabHeaderLocation)
                Alignment = If(value = TabHeaderLocation.Left, TabAlignment.Left, TabAlignment.Top)
            End Set
        End Property
        Public Property HeaderOrientation As TabOrientation
        ''' <summary>
        ''' This hides TabControl.MultiLine, so the value is kept and headers never wrap; in
        ''' DevExpress, True lets headers wrap into several rows.
        ''' </summary>
        Public Shadows Property MultiLine As Utils.DefaultBoolean
        Public Property PaintStyleName As String

        Public Sub New()
            TabPages = New XtraTabPageCollection(Me)
            SizeMode = TabSizeMode.Fixed
            ItemSize = New Size(40, 40)
        End Sub

        ''' <summary>The designer sets it before the pages are added; it then waits for them.</summary>
        Public Property SelectedTabPage As XtraTabPage
            Get
                Return DirectCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                If MyBase.TabPages.Contains(value) Then SelectedTab = value Else mPending = value
            End Set
        End Property

        Public Property SelectedTabPageIndex As Integer
            Get
                Return SelectedIndex
            End Get
            Set(value As Integer)
                SelectedIndex = value
            End Set
        End Property

        Protected Overrides Sub OnSelecting(e As TabControlCancelEventArgs)
            If e.TabPage IsNot Nothing AndAlso Not DirectCast(e.TabPage, XtraTabPage).PageEnabled Then e.Cancel = True
            MyBase.OnSelecting(e)
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            Dim prev As XtraTabPage = mPrevious
            mPrevious = SelectedTabPage
            RaiseEvent SelectedPageChanged(Me, New TabPageChangedEventArgs(prev, mPrevious))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Class XtraTabPageCollection
            Private ReadOnly mOwner As XtraTabControl

            Friend Sub New(owner As XtraTabControl)
                mOwner = owner
            End Sub

            Default Public ReadOnly Property Item(index As Integer) As XtraTabPage
                Get
                    Return DirectCast(mOwner.GetBaseTabPages()(index), XtraTabPage)
                End Get
            End Property

            Public Sub AddRange(pages As XtraTabPage())
                mOwner.GetBaseTabPages().AddRange(pages)
                If mOwner.mPending IsNot Nothing Then mOwner.SelectedTabPage = mOwner.mPending
            End Sub
        End Class

        Private Function GetBaseTabPages() As TabPageCollection
            Return MyBase.TabPages
        End Function
    End Class

    Public Class XtraTabPage
        Inherits TabPage
        Private mPageEnabled As Boolean = True

        Public Property Image As Image
        Public Property TooltipIconType As Utils.ToolTipIconType
        Public ReadOnly Property Appearance As New PageAppearance

        Public Property PageEnabled As Boolean
            Get
                Return mPageEnabled
            End Get
            Set(value As Boolean)
                mPageEnabled = value
                Enabled = value
            End Set
        End Property

        Public Class PageAppearance
            Public ReadOnly Property PageClient As New AppearanceObject
        End Class

        Public Class AppearanceObject
            Public Property BackColor As Color
            Public ReadOnly Property Options As New AppearanceOptions
        End Class

        Public Class AppearanceOptions
            Public Property UseBackColor As Boolean
        End Class
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public Enum ProgressViewStyle
        Solid
        Broken
    End Enum
End Namespace

Namespace DevExpress.XtraEditors
    Public Class ProgressBarProperties
        Implements ISupportInitialize

        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel
        Public Property MarqueeAnimationSpeed As Integer = 100
        Public Property ProgressViewStyle As Controls.ProgressViewStyle

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A progress bar from 0 to 100 whose Text and EditValue are its position.</summary>
    Public Class ProgressBarControl
        Inherits ProgressBar

        Public ReadOnly Property Properties As New ProgressBarProperties

        Public Overrides Property Text As String
            Get
                Return CStr(Value)
            End Get
            Set(value As String)
                Me.Value = CInt(value)
            End Set
        End Property

        Public Property EditValue As Object
            Get
                Return Value
            End Get
            Set(value As Object)
                Text = CStr(value)
            End Set
        End Property
    End Class

    ''' <summary>A progress bar that moves while it is enabled.</summary>
    Public Class MarqueeProgressBarControl
        Inherits ProgressBarControl

        Protected Overrides Sub OnEnabledChanged(e As EventArgs)
            MyBase.OnEnabledChanged(e)
            MarqueeAnimationSpeed = Properties.MarqueeAnimationSpeed
            Style = If(Enabled, ProgressBarStyle.Marquee, ProgressBarStyle.Blocks)
        End Sub
    End Class
End Namespace

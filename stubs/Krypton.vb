' Stand-in for the Krypton toolkit (ComponentFactory.Krypton.Toolkit): the controls the program
' uses, built on Windows Forms. Palette values are kept; only back colours and images are drawn.
Namespace ComponentFactory.Krypton.Toolkit

    <Flags()> Public Enum PaletteDrawBorders
        None = 0
        Top = 1
        Bottom = 2
        Left = 4
        Right = 8
    End Enum
    Public Enum LabelStyle
        NormalControl
        TitlePanel
    End Enum
    Public Enum PaletteBackStyle
        PanelCustom2
        InputControlDisabled
    End Enum
    Public Enum PaletteColorStyle
        RoundedFill
    End Enum
    Public Enum PaletteBorderStyle
        GroupCustom2
    End Enum
    Public Enum PaletteImageStyle
        CenterLeft
        CenterMiddle
    End Enum
    Public Enum PaletteRectangleAlign
        Control
    End Enum
    Public Enum PaletteTrackBarSize
        Small
    End Enum
    Public Enum PaletteMode
        Office2010Blue
    End Enum

    ''' <summary>A background: Color1 and Image are applied to the owner as they change.</summary>
    Public Class PaletteBack
        Private ReadOnly mOwner As Control
        Private mColor1 As Color
        Private mImage As Image

        Friend Sub New(owner As Control)
            mOwner = owner
        End Sub

        Public Property Color1 As Color
            Get
                Return mColor1
            End Get
            Set(value As Color)
                mColor1 = value
                If mOwner IsNot Nothing Then mOwner.BackColor = value
            End Set
        End Property

        Public Property Image As Image
            Get
                Return mImage
            End Get
            Set(value As Image)
                mImage = value
                If mOwner IsNot Nothing Then mOwner.BackgroundImage = value
            End Set
        End Property

        Public Property Color2 As Color
        Public Property ColorStyle As PaletteColorStyle
        Public Property ImageAlign As PaletteRectangleAlign
        Public Property ImageStyle As PaletteImageStyle
    End Class

    Public Class PaletteBorder
        Public Property Color1 As Color
        Public Property Color2 As Color
        Public Property DrawBorders As PaletteDrawBorders
        Public Property Rounding As Integer
    End Class

    Public Class PaletteState
        Public ReadOnly Property Back As PaletteBack
        Public ReadOnly Property Border As New PaletteBorder

        Friend Sub New(owner As Control)
            Back = New PaletteBack(owner)
        End Sub
    End Class

    Public Class PaletteFormState
        Inherits PaletteState
        Public ReadOnly Property Header As New PaletteState(Nothing)

        Friend Sub New()
            ' With no owner, Back values set on StateInactive and its Header are kept but never
            ' painted, whereas Krypton uses them to colour the window while it is inactive.
            MyBase.New(Nothing)
        End Sub
    End Class

    ''' <summary>The Text of a control and, for labels, the text shown after it.</summary>
    Public Class ContentValues
        Private ReadOnly mOwner As Control
        Private mExtraText As String = ""

        Friend Sub New(owner As Control)
            mOwner = owner
        End Sub

        Public Property Text As String
            Get
                Return mOwner.Text
            End Get
            Set(value As String)
                mOwner.Text = value
            End Set
        End Property

        Public Property ExtraText As String
            Get
                Return mExtraText
            End Get
            Set(value As String)
                mExtraText = value
                mOwner.Invalidate()
                ' Only a KryptonLabel shows ExtraText. On buttons, check boxes and radio buttons
                ' it is kept but not drawn, while Krypton shows it beside the text.
                If TypeOf mOwner Is KryptonLabel Then DirectCast(mOwner, KryptonLabel).Fit()
            End Set
        End Property
    End Class

    Public Class KryptonForm
        Inherits Form
        Public ReadOnly Property StateInactive As New PaletteFormState

        ''' <summary>
        ''' Kept, not applied: Mono's fonts are wider than the ones the designer measured, and scaling
        ''' by them would push the window past its MaximumSize. The designer's geometry stays.
        ''' </summary>
        Public Shadows Property AutoScaleMode As AutoScaleMode
    End Class

    Public Class KryptonManager
        Inherits Component

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
    End Class

    Public Class KryptonPanel
        Inherits Panel
        Implements ISupportInitialize

        Public ReadOnly Property StateCommon As PaletteBack

        Public Sub New()
            StateCommon = New PaletteBack(Me)
            BackgroundImageLayout = ImageLayout.Center
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A framed group whose Panel holds the children; StateCommon.Back paints it.</summary>
    Public Class KryptonGroup
        Inherits Control
        Implements ISupportInitialize

        Public ReadOnly Property Panel As New KryptonPanel With {.Dock = DockStyle.Fill}
        Public ReadOnly Property StateCommon As PaletteState
        Public Property GroupBackStyle As PaletteBackStyle
        Public Property GroupBorderStyle As PaletteBorderStyle

        Public Sub New()
            StateCommon = New PaletteState(Panel)
            Padding = New Padding(1)
            ' The frame is this fixed colour showing through the 1-pixel Padding, whatever
            ' StateCommon.Border holds.
            BackColor = Color.FromArgb(160, 170, 185)
            Controls.Add(Panel)
        End Sub

        ''' <summary>The panel follows at once, so that children anchored to it keep their places.</summary>
        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            Panel.Bounds = DisplayRectangle
            MyBase.OnSizeChanged(e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class KryptonLabel
        Inherits Label
        Private mStyle As LabelStyle

        Public ReadOnly Property Values As ContentValues

        Public Sub New()
            Values = New ContentValues(Me)
        End Sub

        Public Property LabelStyle As LabelStyle
            Get
                Return mStyle
            End Get
            Set(value As LabelStyle)
                mStyle = value
                ' The 12-point bold font is this stub's own. Setting NormalControl afterwards does
                ' not bring the earlier font back, whereas in Krypton the style alone decides the
                ' font.
                If value = LabelStyle.TitlePanel Then Font = New Font(Font.FontFamily, 12, FontStyle.Bold)
                Fit()
            End Set
        End Property

        Private ReadOnly Property Shown As String
            Get
                Return If(Values.ExtraText = "", Text, Text & " " & Values.ExtraText)
            End Get
        End Property

        ''' <summary>Sizes the label to its text, as Krypton's labels size themselves.</summary>
        Friend Sub Fit()
            ' This resizes whatever AutoSize says, unlike Krypton's label, which sizes itself only
            ' while AutoSize is True.
            Size = TextRenderer.MeasureText(Shown, Font) + New Size(4, 4)
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Fit()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            TextRenderer.DrawText(e.Graphics, Shown, Font, New Point(2, 2), ForeColor)
        End Sub
    End Class

    Public Class KryptonButton
        Inherits Button
        Public ReadOnly Property Values As ContentValues

        Public Sub New()
            Values = New ContentValues(Me)
        End Sub
    End Class

    Public Class KryptonLinkLabel
        Inherits LinkLabel
        Public ReadOnly Property Values As ContentValues

        Public Sub New()
            Values = New ContentValues(Me)
            AutoSize = True
        End Sub
    End Class

    Public Class KryptonCheckBox
        Inherits CheckBox
        Public ReadOnly Property Values As ContentValues

        Public Sub New()
            Values = New ContentValues(Me)
            AutoSize = True
        End Sub
    End Class

    Public Class KryptonRadioButton
        Inherits RadioButton
        Public ReadOnly Property Values As ContentValues

        Public Sub New()
            Values = New ContentValues(Me)
            AutoSize = True
        End Sub
    End Class

    ''' <summary>A toggle button; a click checks it before its Click handlers run.</summary>
    Public Class KryptonCheckButton
        Inherits CheckBox
        Public ReadOnly Property Values As ContentValues
        Friend CheckSet As KryptonCheckSet

        Public Sub New()
            Values = New ContentValues(Me)
            Appearance = Appearance.Button
            TextAlign = ContentAlignment.MiddleCenter
            AutoCheck = False
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            Checked = CheckSet IsNot Nothing OrElse Not Checked
            MyBase.OnClick(e)
        End Sub

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            If Checked AndAlso CheckSet IsNot Nothing Then CheckSet.Uncheck(Me)
            MyBase.OnCheckedChanged(e)
        End Sub
    End Class

    ''' <summary>Keeps at most one of its buttons checked.</summary>
    Public Class KryptonCheckSet
        Inherits Component
        Implements ISupportInitialize

        Public ReadOnly Property CheckButtons As New CheckButtonCollection(Me)

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Friend Sub Uncheck(keep As KryptonCheckButton)
            For Each button As KryptonCheckButton In CheckButtons
                If button IsNot keep Then button.Checked = False
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Class CheckButtonCollection
            Inherits Collections.ObjectModel.Collection(Of KryptonCheckButton)
            Private ReadOnly mSet As KryptonCheckSet

            Friend Sub New(owner As KryptonCheckSet)
                mSet = owner
            End Sub

            Protected Overrides Sub InsertItem(index As Integer, item As KryptonCheckButton)
                item.CheckSet = mSet
                MyBase.InsertItem(index, item)
            End Sub
        End Class
    End Class

    Public Class KryptonTextBox
        Inherits TextBox
    End Class

    Public Class KryptonMaskedTextBox
        Inherits MaskedTextBox

        ''' <summary>Nothing clears the text, as it does in Windows Forms on Windows.</summary>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = If(value, "")
            End Set
        End Property

        ''' <summary>
        ''' A click focuses the box, as Mono does for a TextBox but not for a MaskedTextBox: after a
        ''' message box the window may hold no focus, and the click alone would leave the box unfocused.
        ''' </summary>
        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            Focus()
            MyBase.OnMouseDown(e)
        End Sub
    End Class

    Public Class KryptonComboBox
        Inherits ComboBox
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class KryptonListBox
        Inherits ListBox
    End Class

    Public Class KryptonNumericUpDown
        Inherits NumericUpDown
    End Class

    Public Class KryptonTrackBar
        Inherits TrackBar

        Public Sub New()
            AutoSize = False
        End Sub

        Public Property BackStyle As PaletteBackStyle
        Public Property DrawBackground As Boolean
        Public Property PaletteMode As PaletteMode
        Public Property TrackBarSize As PaletteTrackBarSize
    End Class

End Namespace

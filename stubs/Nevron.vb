' Stand-in for the Nevron user interface controls, a commercial library that no package registry
' serves. It holds only the members that RewindRewind calls, built on the Windows Forms controls
' so that they really work: panels with a caption, a slider, a check box and a button that show
' their tooltip texts.

Namespace Global.Nevron.UI

    Public Class NTickInfo
        Public ReadOnly SmallChange As Integer
        Public ReadOnly Frequency As Integer
        Public ReadOnly Style As TickStyle

        Public Sub New(ByVal smallChange As Integer, ByVal frequency As Integer, ByVal style As TickStyle)
            Me.SmallChange = smallChange
            Me.Frequency = frequency
            Me.Style = style
        End Sub
    End Class

    Public Class NPadding
        Public ReadOnly All As Integer

        Public Sub New(ByVal all As Integer)
            Me.All = all
        End Sub
    End Class

End Namespace

Namespace Global.Nevron.UI.WinForm.Controls

    Public Enum FillStyle
        None
    End Enum

    Public Class NFillInfo
        Public Property FillStyle As FillStyle
    End Class

    ' Shows its texts as the tooltip of the control that owns it.
    Public Class NTooltipInfo
        Private Shared ReadOnly tips As New ToolTip
        Private ReadOnly owner As Control

        Public Sub New(ByVal owner As Control)
            Me.owner = owner
        End Sub

        Public Property ContentText As String
            Get
                Return tips.GetToolTip(owner)
            End Get
            Set(ByVal value As String)
                tips.SetToolTip(owner, value)
            End Set
        End Property

        Public Property CaptionText As String
            Get
                Return ContentText
            End Get
            Set(ByVal value As String)
                ContentText = value
            End Set
        End Property
    End Class

    Public Class NButtonProperties
        Public Property BorderOffset As Integer
        Public ReadOnly TooltipInfo As NTooltipInfo

        Public Sub New(ByVal owner As Control)
            TooltipInfo = New NTooltipInfo(owner)
        End Sub
    End Class

    Public Class NForm
        Inherits Form

        Public Property Sizable As Boolean
            Get
                Return FormBorderStyle = FormBorderStyle.Sizable
            End Get
            Set(ByVal value As Boolean)
                FormBorderStyle = If(value, FormBorderStyle.Sizable, FormBorderStyle.FixedSingle)
            End Set
        End Property
    End Class

    ' A panel that the form's designer code initialises.
    Public Class NPanel
        Inherits Panel
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class NExplorerBar
        Inherits NPanel

        Public Property ClientPadding As Nevron.UI.NPadding
            Get
                Return New Nevron.UI.NPadding(Padding.All)
            End Get
            Set(ByVal value As Nevron.UI.NPadding)
                Padding = New Padding(value.All)
            End Set
        End Property
    End Class

    ' A panel with a caption in its header.
    Public Class NGroupBoxEx
        Inherits NPanel

        Public ReadOnly HeaderItem As New Label With {.Dock = DockStyle.Top, .Height = 20, .BackColor = SystemColors.ActiveCaption, .ForeColor = SystemColors.ActiveCaptionText}

        Public Sub New()
            BorderStyle = BorderStyle.FixedSingle
            Controls.Add(HeaderItem)
        End Sub
    End Class

    ' A captioned panel that folds to its header and back when the header is clicked.
    Public Class NExpander
        Inherits NGroupBoxEx

        Public Event StateChanged As EventHandler
        Private expandedHeight As Integer

        Public Sub New()
            AddHandler HeaderItem.Click, AddressOf HeaderItem_Click
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            HeaderItem.Text = Text
        End Sub

        Private Sub HeaderItem_Click(ByVal sender As Object, ByVal e As EventArgs)
            If expandedHeight = 0 Then
                expandedHeight = Height
                Height = HeaderItem.Height + 2
            Else
                Height = expandedHeight
                expandedHeight = 0
            End If
            RaiseEvent StateChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class NTrackBarElement
        Inherits TrackBar

        Public Property TickInfo As Nevron.UI.NTickInfo
            Get
                Return New Nevron.UI.NTickInfo(SmallChange, TickFrequency, TickStyle)
            End Get
            Set(ByVal value As Nevron.UI.NTickInfo)
                SmallChange = value.SmallChange
                TickFrequency = value.Frequency
                TickStyle = value.Style
            End Set
        End Property
    End Class

    ' A slider that raises Click when the user moves it, which is when the form reads its value.
    Public Class NTrackBar
        Inherits NPanel

        Public ReadOnly TrackBarElement As New NTrackBarElement With {.Dock = DockStyle.Fill, .AutoSize = False}
        Public ReadOnly FillInfo As New NFillInfo
        Public ReadOnly TooltipInfo As New NTooltipInfo(TrackBarElement)

        Public Sub New()
            Controls.Add(TrackBarElement)
            AddHandler TrackBarElement.Scroll, Sub(sender, e) OnClick(e)
        End Sub
    End Class

    Public Class NCheckBox
        Inherits CheckBox

        Public ReadOnly ButtonProperties As New NButtonProperties(Me)
    End Class

    Public Class NButton
        Inherits Button

        Public ReadOnly ButtonProperties As New NButtonProperties(Me)

        ' Mono leaves out the text of a button lower than about 23 pixels, so it is drawn here.
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Sub
    End Class

End Namespace

' Stand-in for TX Text Control (the TXTextControl namespace), which cannot be had here. TextControl
' is a WinForms text box (RichTextBox based) with only the members the forms call: Load and Save
' carry the text as UTF-8 bytes for both stream types, so a saved answer loads back; EditMode
' makes it read-only or editable; ZoomFactor scales the font; with AutoControlSize set to Vertical
' the height follows the content (VExpanded is raised when it grows); Selection acts on the text.
' Page margins, view mode and table grid lines are kept and not drawn.
Imports System.Text

Namespace Global.TXTextControl

    Public Enum BinaryStreamType
        InternalFormat = 0
        InternalUnicodeFormat = 1
    End Enum

    Public Enum EditMode
        Edit = 0
        [ReadOnly] = 1
        ReadAndSelect = 3
    End Enum

    Public Enum ViewMode
        Normal = 0
        PageView = 1
    End Enum

    Public Enum BorderStyle
        None = 0
        FixedSingle = 1
    End Enum

    Public Enum AutoSizeDirection
        None = 0
        Horizontal = 1
        Vertical = 2
    End Enum

    Public Class AutoSize
        Public AutoExpand As AutoSizeDirection = AutoSizeDirection.None
        Public AutoShrink As AutoSizeDirection = AutoSizeDirection.None
    End Class

    Public Class PageMargins
        Public Left, Top, Right, Bottom As Single
    End Class

    Public Class TableCollection
        Public GridLines As Boolean = True
    End Class

    ''' <summary>
    ''' The selected part of the text; Length -1 reaches to the end.
    ''' </summary>
    Public Class Selection
        Private ReadOnly txOwner As TextControl

        Friend Sub New(ByVal owner As TextControl)
            txOwner = owner
        End Sub

        Public Property Start As Integer
            Get
                Return txOwner.SelectionStart
            End Get
            Set(ByVal value As Integer)
                txOwner.SelectionStart = Math.Min(value, txOwner.TextLength)
            End Set
        End Property

        Public Property Length As Integer
            Get
                Return txOwner.SelectionLength
            End Get
            Set(ByVal value As Integer)
                If value < 0 Then value = txOwner.TextLength - txOwner.SelectionStart
                txOwner.SelectionLength = value
            End Set
        End Property

        Public Property Text As String
            Get
                Return txOwner.SelectedText
            End Get
            Set(ByVal value As String)
                Dim intStart As Integer = txOwner.SelectionStart
                txOwner.Text = txOwner.Text.Remove(intStart, txOwner.SelectionLength).Insert(intStart, value)
                txOwner.SelectionStart = intStart + value.Length
            End Set
        End Property
    End Class

    Public Class TextControl
        Inherits System.Windows.Forms.RichTextBox

        Public ReadOnly AutoControlSize As New AutoSize
        Public ReadOnly PageMargins As New PageMargins
        Public ReadOnly Tables As New TableCollection
        Public ReadOnly Selection As Selection
        Public ViewMode As ViewMode

        ' Raised when the content makes the control taller.
        Public Event VExpanded As EventHandler

        Private enmEditMode As EditMode = EditMode.Edit
        Private intZoom As Integer = 100
        Private fntUnzoomed As Font
        Private intLastWidth As Integer

        Public Sub New()
            Selection = New Selection(Me)
        End Sub

        ''' <summary>
        ''' Loads the text from bytes that Save wrote (UTF-8, whichever stream type).
        ''' </summary>
        Public Overloads Sub Load(ByVal data As Byte(), ByVal streamType As BinaryStreamType)
            Text = If(data Is Nothing, "", Encoding.UTF8.GetString(data))
        End Sub

        Public Overloads Sub Save(ByRef data As Byte(), ByVal streamType As BinaryStreamType)
            data = Encoding.UTF8.GetBytes(Text)
        End Sub

        Public Sub ResetContents()
            Text = ""
        End Sub

        Public Property EditMode As EditMode
            Get
                Return enmEditMode
            End Get
            Set(ByVal value As EditMode)
                enmEditMode = value
                MyBase.ReadOnly = (value <> Global.TXTextControl.EditMode.Edit)
            End Set
        End Property

        Public Shadows Property BorderStyle As BorderStyle
            Get
                Return If(MyBase.BorderStyle = System.Windows.Forms.BorderStyle.None, BorderStyle.None, BorderStyle.FixedSingle)
            End Get
            Set(ByVal value As BorderStyle)
                MyBase.BorderStyle = If(value = BorderStyle.None, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property

        Public Shadows Property ScrollBars As ScrollBars
            Get
                Return CType(MyBase.ScrollBars, ScrollBars)
            End Get
            Set(ByVal value As ScrollBars)
                MyBase.ScrollBars = CType(value, RichTextBoxScrollBars)
            End Set
        End Property

        ''' <summary>
        ''' The zoom in percent: the font is the unzoomed font scaled by it.
        ''' </summary>
        Public Shadows Property ZoomFactor As Integer
            Get
                Return intZoom
            End Get
            Set(ByVal value As Integer)
                If fntUnzoomed Is Nothing Then fntUnzoomed = Font
                intZoom = value
                MyBase.Font = New Font(fntUnzoomed.FontFamily, fntUnzoomed.Size * value / 100, fntUnzoomed.Style)
            End Set
        End Property

        ' With vertical auto size the height is that of the wrapped text.
        Private Sub FitHeight()
            Dim intText As Integer = TextRenderer.MeasureText(Text & " ", Font, New Size(Math.Max(ClientSize.Width - 8, 1), Integer.MaxValue), TextFormatFlags.WordBreak Or TextFormatFlags.TextBoxControl).Height
            Dim intHeight As Integer = intText + (Height - ClientSize.Height) + 10
            If intHeight > Height AndAlso AutoControlSize.AutoExpand = AutoSizeDirection.Vertical Then
                Height = intHeight
                RaiseEvent VExpanded(Me, EventArgs.Empty)
            ElseIf intHeight < Height AndAlso AutoControlSize.AutoShrink = AutoSizeDirection.Vertical Then
                Height = intHeight
            End If
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            FitHeight()
        End Sub

        Protected Overrides Sub OnFontChanged(ByVal e As EventArgs)
            MyBase.OnFontChanged(e)
            FitHeight()
        End Sub

        ' A new width wraps the text again; a height set by the forms is left as it is.
        Protected Overrides Sub OnClientSizeChanged(ByVal e As EventArgs)
            MyBase.OnClientSizeChanged(e)
            If ClientSize.Width <> intLastWidth Then
                intLastWidth = ClientSize.Width
                FitHeight()
            End If
        End Sub
    End Class

End Namespace

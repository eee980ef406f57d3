' Stand-in for DevExpress.Utils (DevExpress WinForms suite): appearance settings that the controls keep and apply.

Namespace DevExpress.Utils

    Public Enum DefaultBoolean
        [True] = 0
        [False] = 1
        [Default] = 2
    End Enum

    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum

    Public Enum VertAlignment
        [Default]
        Top
        Center
        Bottom
    End Enum

    Public Enum WordWrap
        [Default]
        Wrap
        NoWrap
    End Enum

    Public Enum Trimming
        [Default]
        None
        Character
        Word
        EllipsisCharacter
        EllipsisWord
        EllipsisPath
    End Enum

    Public Enum FormatType
        None
        Numeric
        DateTime
        Custom
    End Enum

    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseBackColor As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseTextOptions As Boolean
        Public Property UseImage As Boolean
        Public Property UseBorderColor As Boolean
    End Class

    Public Class TextOptions
        Private _h As HorzAlignment
        Private _v As VertAlignment
        Private _wrap As WordWrap
        Private _trim As Trimming

        ''' <summary>Raised when an option changes, so that the control showing it can repaint.</summary>
        Public Event Changed As EventHandler

        Public Property HAlignment As HorzAlignment
            Get
                Return _h
            End Get
            Set(value As HorzAlignment)
                _h = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property VAlignment As VertAlignment
            Get
                Return _v
            End Get
            Set(value As VertAlignment)
                _v = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property WordWrap As WordWrap
            Get
                Return _wrap
            End Get
            Set(value As WordWrap)
                _wrap = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Trimming As Trimming
            Get
                Return _trim
            End Get
            Set(value As Trimming)
                _trim = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Sub Assign(source As TextOptions)
            If source Is Nothing Then Return
            _h = source._h : _v = source._v : _wrap = source._wrap : _trim = source._trim
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        ''' <summary>The WinForms alignment these options stand for (Default = near, middle).</summary>
        Public Function ToContentAlignment() As ContentAlignment
            Dim row As Integer
            Select Case _v
                Case VertAlignment.Top : row = 0
                Case VertAlignment.Bottom : row = 2
                Case Else : row = 1
            End Select
            Dim col As Integer
            Select Case _h
                Case HorzAlignment.Center : col = 1
                Case HorzAlignment.Far : col = 2
                Case Else : col = 0
            End Select
            Dim all As ContentAlignment() = {ContentAlignment.TopLeft, ContentAlignment.TopCenter, ContentAlignment.TopRight,
                                             ContentAlignment.MiddleLeft, ContentAlignment.MiddleCenter, ContentAlignment.MiddleRight,
                                             ContentAlignment.BottomLeft, ContentAlignment.BottomCenter, ContentAlignment.BottomRight}
            Return all(row * 3 + col)
        End Function

        ''' <summary>Flags for TextRenderer that draw text the way these options say.</summary>
        Public Function ToTextFormatFlags(defaultWrap As Boolean) As TextFormatFlags
            Dim f As TextFormatFlags = TextFormatFlags.NoPrefix
            Select Case _h
                Case HorzAlignment.Center : f = f Or TextFormatFlags.HorizontalCenter
                Case HorzAlignment.Far : f = f Or TextFormatFlags.Right
                Case Else : f = f Or TextFormatFlags.Left
            End Select
            Select Case _v
                Case VertAlignment.Top : f = f Or TextFormatFlags.Top
                Case VertAlignment.Bottom : f = f Or TextFormatFlags.Bottom
                Case Else : f = f Or TextFormatFlags.VerticalCenter
            End Select
            Dim wrap = If(_wrap = WordWrap.Default, defaultWrap, _wrap = WordWrap.Wrap)
            If wrap Then f = f Or TextFormatFlags.WordBreak Else f = f Or TextFormatFlags.SingleLine
            If _trim = Trimming.EllipsisCharacter OrElse _trim = Trimming.EllipsisWord Then f = f Or TextFormatFlags.EndEllipsis
            If _trim = Trimming.EllipsisPath Then f = f Or TextFormatFlags.PathEllipsis
            Return f
        End Function
    End Class

    ''' <summary>Colours, font and text layout of a control or of a part of it (a grid row, a header...).</summary>
    Public Class AppearanceObject
        Private _font As Font
        Private _backColor As Color = Color.Empty
        Private _backColor2 As Color = Color.Empty
        Private _foreColor As Color = Color.Empty
        Private _borderColor As Color = Color.Empty
        Private _image As Image
        Private _fontStyleDelta As FontStyle
        Private _fontSizeDelta As Integer
        Private ReadOnly _textOptions As New TextOptions

        ''' <summary>Raised when a setting changes, so that the control showing it can apply it again.</summary>
        Public Event Changed As EventHandler

        Public ReadOnly Property Options As New AppearanceOptions

        Public Sub New()
            AddHandler _textOptions.Changed, Sub(s, e) OnChanged()
        End Sub

        Protected Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Public ReadOnly Property TextOptions As TextOptions
            Get
                Return _textOptions
            End Get
        End Property

        ''' <summary>
        ''' Only the Font setter turns its Use option on here. Setting BackColor, BackColor2,
        ''' ForeColor, BorderColor or Image leaves Options unchanged. DevExpress instead switches on
        ''' the matching Use option when such a value is set.
        ''' </summary>
        Public Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(value As Color)
                _backColor = value : OnChanged()
            End Set
        End Property

        Public Property BackColor2 As Color
            Get
                Return _backColor2
            End Get
            Set(value As Color)
                _backColor2 = value : OnChanged()
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return _foreColor
            End Get
            Set(value As Color)
                _foreColor = value : OnChanged()
            End Set
        End Property

        Public Property BorderColor As Color
            Get
                Return _borderColor
            End Get
            Set(value As Color)
                _borderColor = value : OnChanged()
            End Set
        End Property

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value : OnChanged()
            End Set
        End Property

        Public Property FontStyleDelta As FontStyle
            Get
                Return _fontStyleDelta
            End Get
            Set(value As FontStyle)
                _fontStyleDelta = value : OnChanged()
            End Set
        End Property

        Public Property FontSizeDelta As Integer
            Get
                Return _fontSizeDelta
            End Get
            Set(value As Integer)
                _fontSizeDelta = value : OnChanged()
            End Set
        End Property

        Public Property Font As Font
            Get
                Return If(_font, Control.DefaultFont)
            End Get
            Set(value As Font)
                _font = value
                If value IsNot Nothing Then Options.UseFont = True
                OnChanged()
            End Set
        End Property

        ''' <summary>True when a font was set on this appearance.</summary>
        Public ReadOnly Property HasFont As Boolean
            Get
                Return _font IsNot Nothing
            End Get
        End Property

        ''' <summary>True when a font, a font change or a colour was set here.</summary>
        Public ReadOnly Property IsSet As Boolean
            Get
                Return _font IsNot Nothing OrElse _fontStyleDelta <> FontStyle.Regular OrElse _fontSizeDelta <> 0 OrElse
                    Not _backColor.IsEmpty OrElse Not _foreColor.IsEmpty
            End Get
        End Property

        ''' <summary>The font to draw with: the font set here, or the given one, changed by the deltas.</summary>
        Public Function GetFont(baseFont As Font) As Font
            Dim f = If(_font, If(baseFont, Control.DefaultFont))
            If _fontStyleDelta <> FontStyle.Regular OrElse _fontSizeDelta <> 0 Then
                Try
                    f = New Font(f.FontFamily, Math.Max(1.0F, f.Size + _fontSizeDelta), f.Style Or _fontStyleDelta, f.Unit)
                Catch ex As ArgumentException
                End Try
            End If
            Return f
        End Function

        Public Function GetFont() As Font
            Return GetFont(Nothing)
        End Function

        Public Function GetForeColor() As Color
            Return If(_foreColor.IsEmpty, SystemColors.ControlText, _foreColor)
        End Function

        Public Function GetBackColor() As Color
            Return If(_backColor.IsEmpty, SystemColors.Window, _backColor)
        End Function

        ''' <summary>Copies every setting of another appearance.</summary>
        Public Overridable Sub Assign(source As AppearanceObject)
            If source Is Nothing Then Return
            _font = source._font
            _backColor = source._backColor : _backColor2 = source._backColor2
            _foreColor = source._foreColor : _borderColor = source._borderColor
            _image = source._image
            _fontStyleDelta = source._fontStyleDelta : _fontSizeDelta = source._fontSizeDelta
            Options.UseFont = source.Options.UseFont : Options.UseBackColor = source.Options.UseBackColor
            Options.UseForeColor = source.Options.UseForeColor : Options.UseTextOptions = source.Options.UseTextOptions
            Options.UseImage = source.Options.UseImage : Options.UseBorderColor = source.Options.UseBorderColor
            _textOptions.Assign(source._textOptions)
            OnChanged()
        End Sub

        ''' <summary>
        ''' Reset clears only the fields below. Options and TextOptions keep their values, whereas
        ''' DevExpress puts them back to their defaults too.
        ''' </summary>
        Public Overridable Sub Reset()
            _font = Nothing
            _backColor = Color.Empty : _backColor2 = Color.Empty : _foreColor = Color.Empty : _borderColor = Color.Empty
            _image = Nothing : _fontStyleDelta = FontStyle.Regular : _fontSizeDelta = 0
            OnChanged()
        End Sub

        ''' <summary>Copies the colours and font that were set here onto a WinForms control.</summary>
        Public Sub ApplyTo(c As Control)
            If c Is Nothing Then Return
            If Not _backColor.IsEmpty Then c.BackColor = _backColor
            If Not _foreColor.IsEmpty Then c.ForeColor = _foreColor
            If _font IsNot Nothing OrElse _fontStyleDelta <> FontStyle.Regular OrElse _fontSizeDelta <> 0 Then
                c.Font = GetFont(If(_font, c.Font))
            End If
        End Sub
    End Class

    ''' <summary>The appearances of an element in its normal, hovered, pressed and disabled states.</summary>
    Public Class StateAppearances
        Public ReadOnly Property Normal As New AppearanceObject
        Public ReadOnly Property Hovered As New AppearanceObject
        Public ReadOnly Property Pressed As New AppearanceObject
        Public ReadOnly Property Disabled As New AppearanceObject
    End Class

    ''' <summary>An appearance that the designer writes out (used for editor buttons and grid cells).</summary>
    Public Class SerializableAppearanceObject
        Inherits AppearanceObject
    End Class

    Public Class FormatInfo
        Private _formatType As FormatType
        Private _formatString As String = ""

        Public Event Changed As EventHandler

        Public Property FormatType As FormatType
            Get
                Return _formatType
            End Get
            Set(value As FormatType)
                _formatType = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property FormatString As String
            Get
                Return _formatString
            End Get
            Set(value As String)
                _formatString = If(value, "") : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Format As IFormatProvider

        Public Sub Assign(source As FormatInfo)
            If source Is Nothing Then Return
            _formatType = source._formatType : _formatString = source._formatString : Format = source.Format
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Public ReadOnly Property IsEmpty As Boolean
            Get
                Return _formatType = FormatType.None OrElse _formatString = ""
            End Get
        End Property

        Public Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If _formatString <> "" AndAlso TypeOf value Is IFormattable Then
                Dim f = _formatString
                Try
                    If f.Contains("{") Then Return String.Format(Format, f, value)
                    Return CType(value, IFormattable).ToString(f, Format)
                Catch ex As FormatException
                    Return value.ToString()
                End Try
            End If
            If _formatString <> "" AndAlso _formatType = FormatType.Numeric AndAlso TypeOf value Is String Then
                Dim d As Decimal
                If Decimal.TryParse(CStr(value), d) Then Return GetDisplayText(d)
            End If
            Return value.ToString()
        End Function
    End Class
End Namespace

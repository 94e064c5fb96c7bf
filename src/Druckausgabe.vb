Imports System.Drawing.Printing
''' <summary>
''' Subclass of PrintDocument that carries the entries to print together with a page counter and an
''' offset; both integers start at 0 because nothing here sets them.
''' </summary>
Public Class TextDocument
        Inherits PrintDocument

        Private _Zeile() As Zeile
        Private _PageNumber As Integer
        Private _Offset As Integer

        Public Sub New(ByVal zeile() As Zeile)
            ' Stored through the property, so the array reference is shared with the caller and
            ' later changes to its elements stay visible; Nothing is accepted without a check.
            Me.Zeile = zeile

            'jetzt die Seitenränder verstellen
            DefaultPageSettings.Margins.Top = 40
            ' Margins are in hundredths of an inch, so 40 means 0.4 inch; Right and Bottom keep
            ' their default values.
            DefaultPageSettings.Margins.Left = 40

        End Sub

        Public Property Zeile() As Zeile()
            Get
                Return _Zeile
            End Get
            Set(ByVal Value As Zeile())
                _Zeile = Value
            End Set
        End Property

        ''' <summary>
        ''' Plain stored counter with no bounds check, so any value, negative included, is kept as
        ''' given.
        ''' </summary>
        Public Property PageNumber() As Integer
            Get
                Return _PageNumber
            End Get
            Set(ByVal Value As Integer)
                _PageNumber = Value
            End Set
        End Property

        Public Property Offset() As Integer
            Get
                Return _Offset
            End Get
            Set(ByVal Value As Integer)
                _Offset = Value
            End Set
        End Property

    End Class
''' <summary>
''' One printable entry, either a text placed at (x, y) or a line from (x, y) to (x2, y2); the
''' constructor used decides which fields are filled.
''' </summary>
Public Class Zeile
    Private _Text As String
    Private _Pen As Pen
    Private _Font As Font
    Private _x As Integer
    Private _y As Integer
    Private _x2 As Integer
    Private _y2 As Integer
    Private _RelativeStart As Boolean
    Private _RelativeEnd As Boolean
    ''' <summary>
    ''' Only stored; nothing in this class converts the coordinates, which keep the integer values
    ''' passed in.
    ''' </summary>
    Private _TwipsToPixel As Boolean
    ''' <summary>
    ''' Text entry: Pen stays Nothing, x2 and y2 stay 0 and RelativeEnd stays False.
    ''' </summary>
    Public Sub New(ByVal vText As String, ByVal vFont As Font, ByVal vTwipsToPixel As Boolean, ByVal vRelativeStart As Boolean, ByVal vX As Integer, ByVal vY As Integer)
        _Text = vText
        _Font = vFont
        _TwipsToPixel = vTwipsToPixel
        _RelativeStart = vRelativeStart
        _x = vX
        _y = vY
    End Sub
    ''' <summary>
    ''' Line entry: Text and Font stay Nothing; RelativeStart is passed alongside the first point
    ''' and RelativeEnd alongside the second.
    ''' </summary>
    Public Sub New(ByVal vPen As Pen, ByVal vTwipsToPixel As Boolean, ByVal vRelativeStart As Boolean, ByVal vX1 As Integer,
                   ByVal vY1 As Integer, ByVal vRelativeEnd As Boolean, ByVal vX2 As Integer, ByVal vY2 As Integer)
        _Pen = vPen
        _x = vX1
        _y = vY1
        _x2 = vX2
        _y2 = vY2
        _TwipsToPixel = vTwipsToPixel
        _RelativeStart = vRelativeStart
        _RelativeEnd = vRelativeEnd
    End Sub
    ''' <summary>
    ''' Every property can be changed after construction without validation, so an entry can end up
    ''' with both Text and Pen set, or with neither.
    ''' </summary>
    Public Property Text As String
        Get
            Return _Text
        End Get
        Set(ByVal value As String)
            _Text = value
        End Set
    End Property

    Public Property Pen As Pen
        Get
            Return _Pen
        End Get
        Set(value As Pen)
            _Pen = value
        End Set
    End Property

    Public Property Font As Font
        Get
            Return _Font
        End Get
        Set(ByVal value As Font)
            _Font = value
        End Set
    End Property

    Public Property x As Integer
        Get
            Return _x
        End Get
        Set(ByVal value As Integer)
            _x = value
        End Set
    End Property

    Public Property y As Integer
        Get
            Return _y
        End Get
        Set(ByVal value As Integer)
            _y = value
        End Set
    End Property

    Public Property x2 As Integer
        Get
            Return _x2
        End Get
        Set(ByVal value As Integer)
            _x2 = value
        End Set
    End Property

    Public Property y2 As Integer
        Get
            Return _y2
        End Get
        Set(ByVal value As Integer)
            _y2 = value
        End Set
    End Property

    Public Property TwipsToPixel As Boolean
        Get
            Return _TwipsToPixel
        End Get
        Set(ByVal Value As Boolean)
            _TwipsToPixel = Value
        End Set
    End Property

    Public Property RelativeStart As Boolean
        Get
            Return _RelativeStart
        End Get
        Set(value As Boolean)
            _RelativeStart = value
        End Set
    End Property

    Public Property RelativeEnd As Boolean
        Get
            Return _RelativeEnd
        End Get
        Set(value As Boolean)
            _RelativeEnd = value
        End Set
    End Property
End Class

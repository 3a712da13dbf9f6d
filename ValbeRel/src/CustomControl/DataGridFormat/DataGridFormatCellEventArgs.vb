Imports System.Drawing

Namespace CustomControl.DataGridFormat

    ''' <summary>
    ''' These are the arguments for SetCellFormat. A handler can replace the brushes or ask for
    ''' default drawing.
    ''' </summary>
    Public Class DataGridFormatCellEventArgs
    Inherits System.EventArgs

    Dim _column As Integer                 'column number
    Dim _row As Integer                    'row number
    Dim _font As Font                      'font to render with
    Dim _backBrush As Brush                'back-ground color brush
    Dim _foreBrush As Brush                'text backcolor brush
    'UseBaseClassDrawing indicates whether the base control should draw the
    'data bar
    Dim _useBaseClassDrawing As Boolean


    Public Property Column() As Integer
        Get
            Return _column
        End Get

        Set(ByVal Value As Integer)
            _column = Value
        End Set
    End Property

    Public Property Row() As Integer
        Get
            Return _row
        End Get

        Set(ByVal Value As Integer)
            _row = Value
        End Set
    End Property

    Public Property TextFont() As Font
        Get
            Return _font
        End Get

        Set(ByVal Value As Font)
            _font = Value
        End Set
    End Property

    Public Property BackBrush() As Brush
        Get
            Return _backBrush
        End Get

        Set(ByVal Value As Brush)
            _backBrush = Value
        End Set
    End Property

    Public Property ForeBrush() As Brush
        Get
            Return _foreBrush
        End Get

        Set(ByVal Value As Brush)
            _foreBrush = Value
        End Set
    End Property

    Public Property UseBaseClassDrawing() As Boolean
        Get
            Return _useBaseClassDrawing
        End Get
        Set(ByVal Value As Boolean)
            _useBaseClassDrawing = Value
        End Set
    End Property

    Public Sub New(ByVal row As Integer, ByVal col As Integer, ByVal font1 As Font, ByVal backBrush As Brush, ByVal foreBrush As Brush)
        _row = row
        _column = col
        _font = font1
        _backBrush = backBrush
        _foreBrush = foreBrush
        _useBaseClassDrawing = False

    End Sub

End Class

End Namespace

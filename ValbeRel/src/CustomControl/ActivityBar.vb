' Animates a block image that slides back and forth inside a rounded black border, as a busy
' indicator. Start runs Activate on a background thread, which moves the shared rect and calls
' Invalidate so OnPaint draws the image there. StopActivity aborts that thread, and with
' NeedsUpdate set the block moves only on UpdateBar calls.
Imports System.Drawing.Color
Imports System.Drawing.Drawing2D
Imports System.Drawing.Rectangle
Imports System.Drawing.Image
Imports System.Drawing.GraphicsUnit
Imports System.Windows.Forms.Control
Imports System.ComponentModel.Component


Namespace CustomControl
Partial Public Class ActivityBar

#Region " Required for loading and minitary activities "
    Dim t As System.Threading.Thread
    Dim rect As System.Drawing.Rectangle
    ''' <summary>
    ''' Stays Nothing until Activate runs, so before Start OnPaint draws only the border.
    ''' </summary>
    Dim image As System.Drawing.Image
#End Region

#Region " Private Declarations "
    Private _blockWidth As Integer
    Private _update As Boolean
    Private _needsUpdate As Boolean
    Private _reverse As Boolean
    Private _reversing As Boolean
    Private _Speed As Integer

#End Region

#Region " Properties "

    Public Property NeedsUpdate() As Boolean
        Get
            NeedsUpdate = _needsUpdate
        End Get
        Set(ByVal Value As Boolean)
            _needsUpdate = Value
        End Set
    End Property

    Public ReadOnly Property DoesReverse() As Boolean
        Get
            Return _reversing
        End Get
    End Property

    Public Property BlockWidth() As Integer
        Get
            Return _blockWidth
        End Get
        Set(ByVal Value As Integer)
            _blockWidth = Value
        End Set
    End Property

    ''' <summary>
    ''' Values of zero or less are ignored, and the field starts at zero, so the block stays still
    ''' until a positive Speed is set.
    ''' </summary>
    Public Property Speed() As Integer
        Get
            Return _Speed
        End Get
        Set(ByVal Value As Integer)
            If Value > 0 Then
                _Speed = Value
            End If
        End Set

    End Property

#End Region

#Region " Methods "

    Protected Overrides Sub OnPaint(ByVal pe As System.Windows.Forms.PaintEventArgs)
        If Not (image Is Nothing) Then
            ' Scales the 22 by 7 pixel region at the top left of the image into rect.
            pe.Graphics.DrawImage(image, rect, 0, 0, 22, 7, GraphicsUnit.Pixel)
        End If
        Dim pen As New Pen(Color.Black, 1)
        Dim path As New GraphicsPath()
        path.AddLine(3, 0, Me.Width - 5, 0)
        path.AddArc(Me.Width - 5, 0, 4, 4, 270, 90)
        path.AddArc(Me.Width - 5, Me.Height - 5, 4, 4, 0, 90)
        path.AddArc(0, Me.Height - 5, 4, 4, 90, 90)
        path.AddArc(0, 0, 4, 4, 180, 90)
        pe.Graphics.DrawPath(pen, path)
        path.Dispose()
        pen.Dispose()

    End Sub

    Public Sub Start()
        t = New System.Threading.Thread(AddressOf Me.Activate)
        Me.t.SetApartmentState(System.Threading.ApartmentState.MTA)
        Me.t.IsBackground = True
        t.Start()
    End Sub

    Public Sub StopActivity()
        While Not (t Is Nothing)
            ' Setting t to Nothing ends the loop after one pass, so a second call does nothing.
            t.Abort()
            t = Nothing
        End While
    End Sub

    Public Sub UpdateBar()
        ' Activate reads and clears this flag before its next step, so several calls within one 50
        ' ms sleep give a single step.
        _update = True
    End Sub

    Private Sub Activate()
        ' The block image moves Speed pixels a step across the bar and turns back at either end.
        ' When NeedsUpdate is set, it takes one step for each call to UpdateBar.
        image = blockImage.Images(0)
        rect = New System.Drawing.Rectangle(0, 0, _blockWidth, Me.Height)
        _reversing = False
        Do
            If Not _needsUpdate Or _update Then
                _update = False
                If _reversing Then
                    rect.X -= _Speed
                Else
                    rect.X += _Speed
                End If
                ' For example, with Width 100, BlockWidth 20 and Speed 7, X goes from 77 to 84, so
                ' Right is 104; X is then clamped to 80 and the block turns left.
                If rect.Right >= Me.Width Then
                    rect.X = Me.Width - rect.Width
                    _reversing = True
                ElseIf rect.X <= 0 Then
                    rect.X = 0
                    _reversing = False
                End If
                ' Queues a repaint so OnPaint draws rect at its new position.
                Me.Invalidate()
            End If
            System.Threading.Thread.Sleep(50)
        Loop
    End Sub


#End Region
End Class
End Namespace

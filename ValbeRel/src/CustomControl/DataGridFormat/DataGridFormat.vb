Imports System.Windows.Forms
Imports System.Drawing

Namespace CustomControl.DataGridFormat


    ''' <summary>
    ''' These are the arguments for SetCellImageFormat. A handler can replace the brushes, choose
    ''' ImageIndex or ask for default drawing.
    ''' </summary>
    Public Class DataGridFormatImageCellEventArgs
    Inherits System.EventArgs

    Dim _column As Integer                 'column number
    Dim _row As Integer                    'row number
    Dim _font As Font                      'font to render with
    Dim _backBrush As Brush                'back-ground color brush
    Dim _foreBrush As Brush                'text backcolor brush
    Dim _NeedImage As Boolean              'Change image in table
    Dim _ImageIndex As Integer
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

    Public Property ImageIndex() As Integer
        Get
            Return _ImageIndex
        End Get

        Set(ByVal Value As Integer)
            _ImageIndex = Value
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

    Public Sub New(ByVal row As Integer, ByVal col As Integer, ByVal font1 As Font, ByVal backBrush As Brush, ByVal foreBrush As Brush, ByVal NeedImage As Boolean)
        _row = row
        _column = col
        _font = font1
        _backBrush = backBrush
        _foreBrush = foreBrush

        ' By default the handler's BackBrush and ForeBrush are used for painting. Setting this to
        ' True paints with the grid's own brushes instead.
        _useBaseClassDrawing = False
        _NeedImage = NeedImage
        ' -1 marks that no image has been chosen yet.
        _ImageIndex = -1

    End Sub

End Class

    Public Class DataGridFormattableImageColumn
        Inherits DataGridFormattableTextBoxColumn

        'This column class adds one method and event to allow the user to change the
        'text displayed and to modify the colors used to paint the cell in question.

        Dim _Col As Integer
        Public Event SetCellImageFormat As FormatCellImageEventHandler
        ''' <summary>
        ''' This is a plain list of images indexed by ImageIndex, not an ImageList component. The
        ''' setter replaces the whole list.
        ''' </summary>
        Dim _ImageList As New ArrayList()

        Public Property ImageList() As ArrayList
            Get
                Return _ImageList
            End Get
            Set(ByVal value As ArrayList)
                _ImageList = value
            End Set
        End Property

        Public Sub New(ByVal Col As Integer)
            MyBase.New(Col)
            ' The base class keeps its own column number private, so this copy is what goes into
            ' the event arguments as Column.
            _Col = Col
        End Sub

        Protected Overrides Sub Paint(ByVal g As System.Drawing.Graphics, ByVal bounds As System.Drawing.Rectangle, _
                                       ByVal source As System.Windows.Forms.CurrencyManager, ByVal rowNum As Integer, _
                                       ByVal backBrush As System.Drawing.Brush, ByVal foreBrush As System.Drawing.Brush, _
                                       ByVal alignToRight As Boolean)

            Dim args As New DataGridFormatImageCellEventArgs(rowNum, _Col, Me.DataGridTableStyle.DataGrid.Font, backBrush, foreBrush, False)

            'Raise an event to allow formatting
            RaiseEvent SetCellImageFormat(Me, args)
            ' MyBase.Paint runs the text column's Paint, so SetCellFormat is also raised for this
            ' cell. When UseBaseClassDrawing is False, the brushes chosen by SetCellImageFormat
            ' are what that handler receives. Text is painted in both branches, and the image is
            ' then drawn over it.
            If args.UseBaseClassDrawing Then
                'Parent button will draw the cell
                MyBase.Paint(g, bounds, source, rowNum, backBrush, foreBrush, alignToRight)

            Else

                'Parent button will not draw the cell
                MyBase.Paint(g, bounds, source, rowNum, args.BackBrush, args.ForeBrush, alignToRight)

            End If

            ' A SetCellImageFormat handler sets ImageIndex to a position in ImageList that holds a
            ' Bitmap. While it is left at -1, only the text is painted.
            If args.ImageIndex < 0 Then Exit Sub
            Dim source_image As Bitmap
            Dim pt_unit As GraphicsUnit = GraphicsUnit.Point
            Dim source_rect As RectangleF
            source_image = CType(_ImageList(args.ImageIndex), Bitmap)
            ' pt_unit is passed by reference, so after this call it holds the unit the image
            ' reports. DrawImage below reads the source rectangle in that same unit.
            source_rect = source_image.GetBounds(pt_unit)

            Dim target_rect As Rectangle = Nothing

            ' Save the Graphics object's clipping region.
            Dim clip_region As Region = g.Clip

            ' Only draw when the target rectangle is not empty.
            target_rect = bounds
            ' Rectangle.IsEmpty is true only when X, Y, Width and Height are all zero. A
            ' zero-width cell at a non-zero position is still drawn.
            If Not target_rect.IsEmpty Then
                Dim rf As New RectangleF(target_rect.X, target_rect.Y, _
                     target_rect.Width, target_rect.Height)
                Dim rf1 As New RectangleF(source_rect.X, source_rect.Y, _
                     source_rect.Width, source_rect.Height)
                ' The whole image is stretched to the cell bounds without keeping its aspect
                ' ratio.
                g.DrawImage(source_image, rf, rf1, pt_unit)
            End If

            ' Restore the Graphics object's clipping region.
            g.Clip = clip_region


        End Sub

        ''' <summary>
        ''' Cells of this column never enter edit mode, so no edit box appears when one is clicked.
        ''' </summary>
        Protected Overloads Overrides Sub Edit(ByVal source As System.Windows.Forms.CurrencyManager, _
                                                ByVal rowNum As Integer, ByVal bounds As System.Drawing.Rectangle, _
                                                ByVal [readOnly] As Boolean, ByVal instantText As String, _
                                                ByVal cellIsVisible As Boolean)

            'Override the Edit method to do nothing. Because the cell is grayed
            'out with BackBrush when the row is selected, it will appear disabled.
            'Because the Edit method is empty, nothing can be edited.

            'This column class works best it the DataGrid.ReadOnly property is True.


        End Sub

    End Class

    ''' <summary>
    ''' This column raises SetCellFormat before painting each cell, with the row number from the
    ''' CurrencyManager, so a form can swap the brushes per cell.
    ''' </summary>
    Public Class DataGridFormattableTextBoxColumn
        Inherits DataGridTextBoxColumn

        'This column class adds one method and event to allow the user to change the
        'text displayed and to modify the colors used to paint the cell in question.

        Dim _col As Integer
        Public Event SetCellFormat As FormatCellEventHandler


        Public Sub New(ByVal col As Integer)
            'Set the column number for future reference
            _col = col

        End Sub 'New

        Protected Overrides Sub Paint(ByVal g As System.Drawing.Graphics, ByVal bounds As System.Drawing.Rectangle, _
                                       ByVal source As System.Windows.Forms.CurrencyManager, ByVal rowNum As Integer, _
                                       ByVal backBrush As System.Drawing.Brush, ByVal foreBrush As System.Drawing.Brush, _
                                       ByVal alignToRight As Boolean)
            'Create the event arguments. This example adds methods and properties
            'that merely store and provide access to values. The user can supply
            'information that will affect the formatting of the cell. This is an 
            'uncommon but powerful technique.

            'The value of the formatting affecting event is that it allows the user to
            'easily customize the DataGrid column just before the cell is painted.

            Dim args As New DataGridFormatCellEventArgs(rowNum, _col, Me.DataGridTableStyle.DataGrid.Font, backBrush, foreBrush)

            'Raise an event to allow formatting
            RaiseEvent SetCellFormat(Me, args)
            ' When True, any brushes the handler changed are ignored.
            If args.UseBaseClassDrawing Then
                'Parent button will draw the cell
                MyBase.Paint(g, bounds, source, rowNum, backBrush, foreBrush, alignToRight)

            Else

                'Parent button will not draw the cell
                MyBase.Paint(g, bounds, source, rowNum, args.BackBrush, args.ForeBrush, alignToRight)

            End If

        End Sub

        Protected Overloads Overrides Sub Edit(ByVal source As System.Windows.Forms.CurrencyManager, _
                                                ByVal rowNum As Integer, ByVal bounds As System.Drawing.Rectangle, _
                                                ByVal [readOnly] As Boolean, ByVal instantText As String, _
                                                ByVal cellIsVisible As Boolean)

            'Override the Edit method to do nothing. Because the cell is grayed
            'out with BackBrush when the row is selected, it will appear disabled.
            'Because the Edit method is empty, nothing can be edited.

            'This column class works best it the DataGrid.ReadOnly property is True.

        End Sub

    End Class
    ''' <summary>
    ''' This column paints exactly as DataGridBoolColumn does, but its value can never be toggled or
    ''' edited.
    ''' </summary>
    Public Class DataGridUnSelectableBoolColumn
        Inherits DataGridBoolColumn

        Public Sub New()

        End Sub 'New

        Protected Overrides Sub Paint(ByVal g As System.Drawing.Graphics, ByVal bounds As System.Drawing.Rectangle, _
                                       ByVal source As System.Windows.Forms.CurrencyManager, ByVal rowNum As Integer, _
                                       ByVal backBrush As System.Drawing.Brush, ByVal foreBrush As System.Drawing.Brush, _
                                       ByVal alignToRight As Boolean)

            MyBase.Paint(g, bounds, source, rowNum, backBrush, foreBrush, alignToRight)


        End Sub

        Protected Overloads Overrides Sub Edit(ByVal source As System.Windows.Forms.CurrencyManager, _
                                                ByVal rowNum As Integer, ByVal bounds As System.Drawing.Rectangle, _
                                                ByVal [readOnly] As Boolean, ByVal instantText As String, _
                                                ByVal cellIsVisible As Boolean)

            'Override the Edit method to do nothing. Because the cell is grayed
            'out with BackBrush when the row is selected, it will appear disabled.
            'Because the Edit method is empty, nothing can be edited.

            'This column class works best it the DataGrid.ReadOnly property is True.

        End Sub

    End Class
    ''' <summary>
    ''' This column paints exactly as DataGridTextBoxColumn does, but its cells never open an
    ''' editor.
    ''' </summary>
    Public Class DataGridUnSelectableTextBoxColumn
        Inherits DataGridTextBoxColumn

        Public Sub New()

        End Sub 'New

        Protected Overrides Sub Paint(ByVal g As System.Drawing.Graphics, ByVal bounds As System.Drawing.Rectangle, _
                                       ByVal source As System.Windows.Forms.CurrencyManager, ByVal rowNum As Integer, _
                                       ByVal backBrush As System.Drawing.Brush, ByVal foreBrush As System.Drawing.Brush, _
                                       ByVal alignToRight As Boolean)

            MyBase.Paint(g, bounds, source, rowNum, backBrush, foreBrush, alignToRight)


        End Sub

        Protected Overloads Overrides Sub Edit(ByVal source As System.Windows.Forms.CurrencyManager, _
                                                ByVal rowNum As Integer, ByVal bounds As System.Drawing.Rectangle, _
                                                ByVal [readOnly] As Boolean, ByVal instantText As String, _
                                                ByVal cellIsVisible As Boolean)

            'Override the Edit method to do nothing. Because the cell is grayed
            'out with BackBrush when the row is selected, it will appear disabled.
            'Because the Edit method is empty, nothing can be edited.

            'This column class works best it the DataGrid.ReadOnly property is True.

        End Sub

    End Class
End Namespace

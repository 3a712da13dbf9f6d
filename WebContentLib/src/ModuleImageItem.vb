Imports WebContentDBLib

''' <summary>
''' This represent the banner list that has been uploaded and stored in
''' DB. Thsi is only for banner display. Flash is not involved in this class.
''' </summary>
''' <remarks></remarks>
Friend Class ModuleImageItem
    Implements IComparable

    Dim _Row As ContentDataSet.tblModuleImageItemRow ' access to the datset
    Dim _ModuleImageList As ArrayList
    Dim _Lang As LanguageCode

    Private ReadOnly Property ModuleImageItemID() As Integer
        Get
            Return _Row.ModuleImageID
        End Get
    End Property

    Public ReadOnly Property Description() As String
        Get
            Return _Row.Description
        End Get
    End Property

    ' more than one image files for one category
    ''' <summary>
    ''' Obtains the imge file path if available
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property ImageFile() As String
        Get
            ' Returns the path of the first child row that matches both this item's language and
            ' its ID.
            Dim aRow As ContentDataSet.tblModuleImageRow
            For Each aRow In _Row.GettblModuleImageRows
                If aRow.LanguageCode = Me.LanguageCode And Me.ModuleImageItemID = aRow.ModuleImageID Then
                    Return aRow.FilePath
                End If
            Next
            ' When no row matches, a marker string is returned instead of Nothing, so callers
            ' always get a string.
            Return "==FILE PATH NOT REGSITERED=="
        End Get
    End Property

    Public ReadOnly Property ModuleImageFiles() As ArrayList
        Get
            ' The list is built on first access and then cached, so later changes to the image
            ' rows are not reflected.
            If _ModuleImageList Is Nothing Then
                LoadModuleImageList()
            End If
            Return _ModuleImageList
        End Get
    End Property

    Private ReadOnly Property LanguageCode() As LanguageCode
        Get
            Return _Lang
        End Get
    End Property

    ''' <summary>
    ''' Lang decides which language's image rows ImageFile and ModuleImageFiles expose.
    ''' </summary>
    Friend Sub New(ByVal aRow As ContentDataSet.tblModuleImageItemRow, ByVal Lang As LanguageCode)
        _Row = aRow
        _Lang = Lang
    End Sub

    Private Sub LoadModuleImageList()
        _ModuleImageList = New ArrayList
        Dim aRow As ContentDataSet.tblModuleImageRow
        For Each aRow In _Row.GettblModuleImageRows
            If aRow.LanguageCode = Me.LanguageCode And Me.ModuleImageItemID = aRow.ModuleImageID Then
                _ModuleImageList.Add(New ModuleImageFile(aRow))
            End If
        Next
        _ModuleImageList.Sort()
    End Sub

    ''' <summary>
    ''' Items are ordered by Description. Any object that is not a ModuleImageItem compares as equal
    ''' and returns 0.
    ''' </summary>
    Public Function CompareTo(ByVal obj As Object) As Integer Implements System.IComparable.CompareTo
        If TypeOf obj Is ModuleImageItem Then
            Dim ModuleImageTmp As ModuleImageItem = CType(obj, ModuleImageItem)
            Return String.Compare(Description, ModuleImageTmp.Description)
        End If
        Return 0
    End Function

End Class

' Presents one location-area record as text in a chosen language. The wrapped parent row owns
' several content child rows. Every text property scans those children for the first whose
' language code equals the instance's current code, then returns one column from that row. The
' language is fixed by the constructor but can be changed later through the Friend property, which
' redirects every later read to another child row. Nothing is cached, so each property read walks
' the child rows again.
Imports WebContentDBLib
Public Class LocationAreaInfo
    ''' <summary>
    ''' Parent row whose related content rows feed every text property; only the constructor assigns
    ''' it.
    ''' </summary>
    Private _Row As LocationDataSet.tblLocationAreaInfoRow
    Private _lang As LanguageCode
    ''' <summary>
    ''' Every getter reads this on each call, so setting it switches all later results to another
    ''' language's content row without rebuilding the object.
    ''' </summary>
    Friend Property LanguageCode() As LanguageCode
        Get
            Return _lang
        End Get
        Set(ByVal Value As LanguageCode)
            _lang = Value
        End Set
    End Property
    Public ReadOnly Property Description() As String
        Get
            Dim aRow As LocationDataSet.tblLocationAreaInfoContentRow

            ' Child rows are visited in the order the relation returns them, so if two rows carry
            ' the same language the first one reached is used and later ones are never read.
            For Each aRow In _Row.GettblLocationAreaInfoContentRows
                If aRow.LanguageCode = LanguageCode Then
                    Return aRow.Description
                End If
            Next
            ' Marker text returned when no child row has the current language, including when the
            ' parent has no content rows at all; every getter here returns the same marker, so
            ' callers testing for it must match it exactly.
            Return "==Not Found=="
        End Get
    End Property

    Public ReadOnly Property ServiceName() As String
        Get
            Dim aRow As LocationDataSet.tblLocationAreaInfoContentRow

            For Each aRow In _Row.GettblLocationAreaInfoContentRows
                If aRow.LanguageCode = LanguageCode Then
                    Return aRow.ServiceName
                End If
            Next
            Return "==Not Found=="
        End Get
    End Property
    Public ReadOnly Property Addr1() As String
        Get
            Dim aRow As LocationDataSet.tblLocationAreaInfoContentRow

            For Each aRow In _Row.GettblLocationAreaInfoContentRows
                If aRow.LanguageCode = LanguageCode Then
                    Return aRow.Addr1
                End If
            Next
            Return "==Not Found=="
        End Get
    End Property
    Public ReadOnly Property Addr2() As String
        Get
            Dim aRow As LocationDataSet.tblLocationAreaInfoContentRow

            For Each aRow In _Row.GettblLocationAreaInfoContentRows
                If aRow.LanguageCode = LanguageCode Then
                    Return aRow.Addr2
                End If
            Next
            Return "==Not Found=="
        End Get
    End Property
    Public ReadOnly Property Addr3() As String
        Get
            Dim aRow As LocationDataSet.tblLocationAreaInfoContentRow

            For Each aRow In _Row.GettblLocationAreaInfoContentRows
                If aRow.LanguageCode = LanguageCode Then
                    Return aRow.Addr3
                End If
            Next
            Return "==Not Found=="
        End Get
    End Property
    Public ReadOnly Property Tel() As String
        Get
            Dim aRow As LocationDataSet.tblLocationAreaInfoContentRow

            For Each aRow In _Row.GettblLocationAreaInfoContentRows
                If aRow.LanguageCode = LanguageCode Then
                    Return aRow.Tel
                End If
            Next
            Return "==Not Found=="
        End Get
    End Property

    Public ReadOnly Property Fax() As String
        Get
            Dim aRow As LocationDataSet.tblLocationAreaInfoContentRow

            For Each aRow In _Row.GettblLocationAreaInfoContentRows
                If aRow.LanguageCode = LanguageCode Then
                    Return aRow.Fax
                End If
            Next

            Return "==Not Found=="
        End Get
    End Property

    Public ReadOnly Property Web() As String
        Get
            Dim aRow As LocationDataSet.tblLocationAreaInfoContentRow

            For Each aRow In _Row.GettblLocationAreaInfoContentRows
                If aRow.LanguageCode = LanguageCode Then
                    Return aRow.Web
                End If
            Next

            Return "==Not Found=="
        End Get
    End Property
    Public ReadOnly Property ImageFilename() As String
        Get
            Dim aRow As LocationDataSet.tblLocationAreaInfoContentRow

            For Each aRow In _Row.GettblLocationAreaInfoContentRows
                If aRow.LanguageCode = LanguageCode Then
                    ' The backing column is ImageFile, not ImageFilename.
                    Return aRow.ImageFile
                End If
            Next

            Return "==Not Found=="
        End Get
    End Property

    ''' <summary>
    ''' Friend, so only code in this library pairs a row with the language to read.
    ''' </summary>
    Friend Sub New(ByVal aRow As LocationDataSet.tblLocationAreaInfoRow, ByVal Lang As LanguageCode)
        _Row = aRow
        _lang = Lang
    End Sub
End Class

' Wraps one security-group data row, reading its ID and writing its name and description straight
' onto that row, so edits appear in the owning table at once. Setters assign only when the value
' differs. Grid code builds it from a bound item, and library code builds it from the typed row.
Imports WebContentDBLib.CMSDataSet
Public Class SecurityGroup
    Dim _Row As tblSecurityGroupRow

    Public ReadOnly Property SecurityGroupID() As Integer
        Get
            Return _Row.SecurityGroupID
        End Get
    End Property

    Public Property SecurityGroupname() As String
        Get
            Return _Row.SecurityGroupName
        End Get
        Set(ByVal Value As String)
            If _Row.SecurityGroupName <> Value Then
                _Row.SecurityGroupName = Value
            End If
        End Set
    End Property

    Public Property Description() As String
        Get
            Return _Row.Description
        End Get
        Set(ByVal Value As String)
            If _Row.Description <> Value Then
                _Row.Description = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Accepts only a DataRowView over a security-group row. Anything else, Nothing included,
    ''' raises InvalidCastException.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView AndAlso TypeOf CType(DataBoundItem, DataRowView).Row Is tblSecurityGroupRow Then
            _Row = CType(CType(DataBoundItem, DataRowView).Row, tblSecurityGroupRow)
        Else
            Throw New InvalidCastException
        End If
    End Sub

    Friend Sub New(ByVal arow As tblSecurityGroupRow)
        _Row = arow
    End Sub
End Class

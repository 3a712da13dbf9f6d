Partial Public Class CMSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblSecurityMatrix3Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property tblMenuList3RowParent() As tblMenuList3Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblMenuList3_tblSecurityMatrix3")),tblMenuList3Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblMenuList3_tblSecurityMatrix3"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTagOnToolbarNull() As Boolean
            Return Me.IsNull(Me.tabletblSecurityMatrix3.TagOnToolbarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTagOnToolbarNull()
            Me(Me.tabletblSecurityMatrix3.TagOnToolbarColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class tblMenuList1Row
        Inherits Global.System.Data.DataRow
        
        Private tabletblMenuList1 As tblMenuList1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblMenuList1 = CType(Me.Table,tblMenuList1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property MenuList1ID() As Integer
            Get
                Return CType(Me(Me.tabletblMenuList1.MenuList1IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblMenuList1.MenuList1IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property MenuName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMenuList1.MenuNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MenuName' in table 'tblMenuList1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMenuList1.MenuNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Idx() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblMenuList1.IdxColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Idx' in table 'tblMenuList1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMenuList1.IdxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsMenuNameNull() As Boolean
            Return Me.IsNull(Me.tabletblMenuList1.MenuNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetMenuNameNull()
            Me(Me.tabletblMenuList1.MenuNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIdxNull() As Boolean
            Return Me.IsNull(Me.tabletblMenuList1.IdxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIdxNull()
            Me(Me.tabletblMenuList1.IdxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GettblSecurityMatrix1Rows() As tblSecurityMatrix1Row()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("tblMenuList1_tblSecurityMatrix1")),tblSecurityMatrix1Row())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GettblMenuList2Rows() As tblMenuList2Row()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("tblMenuList1_tblMenuList2")),tblMenuList2Row())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class tblMenuList2Row
        Inherits Global.System.Data.DataRow
        
        Private tabletblMenuList2 As tblMenuList2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblMenuList2 = CType(Me.Table,tblMenuList2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property MenuList2ID() As Integer
            Get
                Return CType(Me(Me.tabletblMenuList2.MenuList2IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblMenuList2.MenuList2IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property MenuList1ID() As Integer
            Get
                Return CType(Me(Me.tabletblMenuList2.MenuList1IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblMenuList2.MenuList1IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property MenuName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMenuList2.MenuNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MenuName' in table 'tblMenuList2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMenuList2.MenuNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Idx() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblMenuList2.IdxColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Idx' in table 'tblMenuList2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMenuList2.IdxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TagOnToolbar() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMenuList2.TagOnToolbarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TagOnToolbar' in table 'tblMenuList2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMenuList2.TagOnToolbarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property tblMenuList1Row() As tblMenuList1Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblMenuList1_tblMenuList2")),tblMenuList1Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblMenuList1_tblMenuList2"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsMenuNameNull() As Boolean
            Return Me.IsNull(Me.tabletblMenuList2.MenuNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetMenuNameNull()
            Me(Me.tabletblMenuList2.MenuNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIdxNull() As Boolean
            Return Me.IsNull(Me.tabletblMenuList2.IdxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIdxNull()
            Me(Me.tabletblMenuList2.IdxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTagOnToolbarNull() As Boolean
            Return Me.IsNull(Me.tabletblMenuList2.TagOnToolbarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTagOnToolbarNull()
            Me(Me.tabletblMenuList2.TagOnToolbarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GettblSecurityMatrix2Rows() As tblSecurityMatrix2Row()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("tblMenuList2_tblSecurityMatrix2")),tblSecurityMatrix2Row())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GettblMenuList3Rows() As tblMenuList3Row()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("tblMenuList2_tblMenuList3")),tblMenuList3Row())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class tblMenuList3Row
        Inherits Global.System.Data.DataRow
        
        Private tabletblMenuList3 As tblMenuList3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblMenuList3 = CType(Me.Table,tblMenuList3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property MenuList3ID() As Integer
            Get
                Return CType(Me(Me.tabletblMenuList3.MenuList3IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblMenuList3.MenuList3IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property MenuList1ID() As Integer
            Get
                Return CType(Me(Me.tabletblMenuList3.MenuList1IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblMenuList3.MenuList1IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property MenuList2ID() As Integer
            Get
                Return CType(Me(Me.tabletblMenuList3.MenuList2IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblMenuList3.MenuList2IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property MenuName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMenuList3.MenuNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MenuName' in table 'tblMenuList3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMenuList3.MenuNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Idx() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblMenuList3.IdxColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Idx' in table 'tblMenuList3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMenuList3.IdxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TagOnToolbar() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMenuList3.TagOnToolbarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TagOnToolbar' in table 'tblMenuList3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMenuList3.TagOnToolbarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property tblMenuList2RowParent() As tblMenuList2Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblMenuList2_tblMenuList3")),tblMenuList2Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblMenuList2_tblMenuList3"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsMenuNameNull() As Boolean
            Return Me.IsNull(Me.tabletblMenuList3.MenuNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetMenuNameNull()
            Me(Me.tabletblMenuList3.MenuNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIdxNull() As Boolean
            Return Me.IsNull(Me.tabletblMenuList3.IdxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIdxNull()
            Me(Me.tabletblMenuList3.IdxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTagOnToolbarNull() As Boolean
            Return Me.IsNull(Me.tabletblMenuList3.TagOnToolbarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTagOnToolbarNull()
            Me(Me.tabletblMenuList3.TagOnToolbarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GettblSecurityMatrix3Rows() As tblSecurityMatrix3Row()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("tblMenuList3_tblSecurityMatrix3")),tblSecurityMatrix3Row())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class view_OTIISCMSUserRow
        Inherits Global.System.Data.DataRow
        
        Private tableview_OTIISCMSUser As view_OTIISCMSUserDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_OTIISCMSUser = CType(Me.Table,view_OTIISCMSUserDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UserID() As Integer
            Get
                Return CType(Me(Me.tableview_OTIISCMSUser.UserIDColumn),Integer)
            End Get
            Set
                Me(Me.tableview_OTIISCMSUser.UserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Username() As String
            Get
                Return CType(Me(Me.tableview_OTIISCMSUser.UsernameColumn),String)
            End Get
            Set
                Me(Me.tableview_OTIISCMSUser.UsernameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Firstname() As String
            Get
                Return CType(Me(Me.tableview_OTIISCMSUser.FirstnameColumn),String)
            End Get
            Set
                Me(Me.tableview_OTIISCMSUser.FirstnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Lastname() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_OTIISCMSUser.LastnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lastname' in table 'view_OTIISCMSUser' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_OTIISCMSUser.LastnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Title() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_OTIISCMSUser.TitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Title' in table 'view_OTIISCMSUser' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_OTIISCMSUser.TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Status() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableview_OTIISCMSUser.StatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'view_OTIISCMSUser' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_OTIISCMSUser.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Password() As String
            Get
                Return CType(Me(Me.tableview_OTIISCMSUser.PasswordColumn),String)
            End Get
            Set
                Me(Me.tableview_OTIISCMSUser.PasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLastnameNull() As Boolean
            Return Me.IsNull(Me.tableview_OTIISCMSUser.LastnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLastnameNull()
            Me(Me.tableview_OTIISCMSUser.LastnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTitleNull() As Boolean
            Return Me.IsNull(Me.tableview_OTIISCMSUser.TitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTitleNull()
            Me(Me.tableview_OTIISCMSUser.TitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableview_OTIISCMSUser.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetStatusNull()
            Me(Me.tableview_OTIISCMSUser.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GettblCMSUserRows() As tblCMSUserRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("view_OTIISCMSUser_tblCMSUser")),tblCMSUserRow())
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class tblCMSUserRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblCMSUserRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As tblCMSUserRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As tblCMSUserRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class tblUserOnDomainRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblUserOnDomainRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As tblUserOnDomainRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As tblUserOnDomainRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class tblWebDomainRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblWebDomainRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As tblWebDomainRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As tblWebDomainRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class tblSecurityGroupRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblSecurityGroupRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As tblSecurityGroupRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As tblSecurityGroupRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class tblSecurityMatrix1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblSecurityMatrix1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As tblSecurityMatrix1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As tblSecurityMatrix1Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class tblSecurityMatrix2RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblSecurityMatrix2Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As tblSecurityMatrix2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As tblSecurityMatrix2Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class tblSecurityMatrix3RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblSecurityMatrix3Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As tblSecurityMatrix3Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As tblSecurityMatrix3Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class tblMenuList1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblMenuList1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As tblMenuList1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As tblMenuList1Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class tblMenuList2RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblMenuList2Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As tblMenuList2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As tblMenuList2Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class tblMenuList3RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblMenuList3Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As tblMenuList3Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As tblMenuList3Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class view_OTIISCMSUserRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As view_OTIISCMSUserRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As view_OTIISCMSUserRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As view_OTIISCMSUserRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class

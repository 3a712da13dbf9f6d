' Enlists several table adapter objects in one SqlTransaction by reaching their nonpublic members
' through reflection. Callers register adapters with AddTableAdapter, then call one
' BeginTransaction overload. That overload fixes the shared connection and transaction and points
' three things at them: each adapter's Connection, its data adapter's insert, delete and update
' commands, and its CommandCollection. Commit or Rollback then ends the transaction and closes the
' connection. Adapters added after BeginTransaction are not enlisted.
Imports System.Reflection
Imports System.Data
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic

Namespace Database
Public Class TableAdapterTransactor
    Private _MyConnection As SqlConnection
    Private _trans As SqlTransaction
    Private _tableAdapters As ArrayList

    Public Sub New()

        Me._tableAdapters = New ArrayList
    End Sub

    Private ReadOnly Property MyConnection() As SqlConnection
        Get
            Return Me._MyConnection
        End Get
    End Property

    ''' <summary>
    ''' Reads the nonpublic instance property Connection, so the adapter's type must declare one
    ''' that holds a SqlConnection.
    ''' </summary>
    Private Function GetConnection(ByVal TableAdapter As Object) As SqlConnection

        Dim ttype As Type = TableAdapter.GetType
        Dim inst As PropertyInfo = ttype.GetProperty("Connection", BindingFlags.NonPublic Or _
                        BindingFlags.Instance)
        Dim conn As SqlConnection = CType(inst.GetValue(TableAdapter, Nothing), SqlConnection)
        Return conn

    End Function

    Private Sub SetConnection(ByVal TableAdapter As Object, ByVal Connection As SqlConnection)

        Dim ttype As Type = TableAdapter.GetType
        Dim inst As PropertyInfo = TableAdapter.GetType.GetProperty("Connection", BindingFlags.NonPublic Or _
                    BindingFlags.Instance)
        inst.SetValue(TableAdapter, Connection, Nothing)

    End Sub

    ''' <summary>
    ''' Looks up a nonpublic instance property named _adapter, so the adapter's type must expose a
    ''' property with exactly that name.
    ''' </summary>
    Private Function GetDataAdapter(ByVal TableAdapter As Object) As SqlDataAdapter

        Dim ttype As Type = TableAdapter.GetType
        Dim inst As PropertyInfo = ttype.GetProperty("_adapter", BindingFlags.NonPublic Or _
                        BindingFlags.Instance)
        Dim dapter As SqlDataAdapter = CType(inst.GetValue(TableAdapter, Nothing), SqlDataAdapter)
        Return dapter

    End Function

    Private Sub SetAdapter(ByVal TableAdapter As Object, ByVal DataAdapter As SqlDataAdapter)

        Dim ttype As Type = TableAdapter.GetType
        Dim inst As PropertyInfo = ttype.GetProperty("_adapter", BindingFlags.NonPublic Or _
                        BindingFlags.Instance)
        inst.SetValue(TableAdapter, DataAdapter, Nothing)


    End Sub

    ''' <summary>
    ''' Invokes the nonpublic parameterless method InitAdapter on the adapter; InitCommandCollection
    ''' below does the same for its own method.
    ''' </summary>
    Private Sub InitAdapter(ByVal TableAdapter As Object)

        Dim ttype As Type = TableAdapter.GetType
        Dim inst As MethodInfo = ttype.GetMethod("InitAdapter", BindingFlags.NonPublic Or _
                        BindingFlags.Instance)
        inst.Invoke(TableAdapter, Nothing)


    End Sub

    Private Sub InitCommandCollection(ByVal TableAdapter As Object)

        Dim ttype As Type = TableAdapter.GetType
        Dim inst As MethodInfo = ttype.GetMethod("InitCommandCollection", BindingFlags.NonPublic Or _
                        BindingFlags.Instance)
        inst.Invoke(TableAdapter, Nothing)


    End Sub


    Private Sub SetTransactionCommands(ByVal TableAdapter As Object, ByVal Transaction As SqlTransaction)
        Dim ttype As Type = TableAdapter.GetType
        Dim inst As PropertyInfo = ttype.GetProperty("CommandCollection", BindingFlags.NonPublic Or _
                        BindingFlags.Instance)
        Dim commands() As SqlCommand = CType(inst.GetValue(TableAdapter, Nothing), SqlCommand())

        Dim cmd As SqlCommand
        ' SqlClient refuses to run a command on a connection with a pending local transaction
        ' unless the command's Transaction is set to it.
        For Each cmd In commands
            cmd.Transaction = Transaction
        Next

        'connection is also needed
        SetConnection(TableAdapter, Transaction.Connection)


    End Sub

    ''' <summary>
    ''' SelectCommand is left as is; only the insert, delete and update commands that exist are
    ''' enlisted, and the same adapter object is then written back.
    ''' </summary>
    Private Sub SetTransactionAdapter(ByVal TableAdapter As Object, ByVal Transaction As SqlTransaction)
        Dim dapter As SqlDataAdapter = Me.GetDataAdapter(TableAdapter)
        With dapter
            If Not .InsertCommand Is Nothing Then
                .InsertCommand.Transaction = Transaction
            End If

            If Not .DeleteCommand Is Nothing Then
                .DeleteCommand.Transaction = Transaction
            End If

            If Not .UpdateCommand Is Nothing Then
                .UpdateCommand.Transaction = Transaction
            End If

        End With

        Me.SetAdapter(TableAdapter, dapter)

    End Sub

    Public Sub AddTableAdapter(ByVal TableAdapter As Object)
        Me._tableAdapters.Add(TableAdapter)

    End Sub

    Public Sub ClearTableAdapter()
        Me._tableAdapters.Clear()
    End Sub

    Public Sub BeginTransaction()

        Dim ParentConnection As SqlConnection
        Dim tadapter As Object
        Dim count As Integer
        count = 0

        'assuming tableAdapters all use the same connection object
        For Each tadapter In Me._tableAdapters
            ' The count only marks the first adapter. Its connection is taken, opened if needed,
            ' and used to begin the transaction that every adapter, including the first, then
            ' joins. With no adapters added, no connection is taken and no transaction begins.
            count += 1
            If count = 1 Then 'connection is only needed once
                Me._MyConnection = Me.GetConnection(tadapter)
                If Me.MyConnection.State <> ConnectionState.Open Then
                    Me.MyConnection.Open()
                End If
                Me._trans = Me.MyConnection.BeginTransaction
            End If

            ' SetTransactionCommands sets Connection again to the transaction's connection, which
            ' here is this same object.
            Me.SetConnection(tadapter, Me.MyConnection)

            'get the adapter
            Me.SetTransactionAdapter(tadapter, Me._trans)

            'Get the commands
            Me.SetTransactionCommands(tadapter, Me._trans)

        Next


    End Sub

    ''' <summary>
    ''' Uses the given connection instead of the first adapter's, opening it if needed.
    ''' </summary>
    Public Sub BeginTransaction(ByVal Conn As SqlConnection)
        Me._MyConnection = Conn
        If Me.MyConnection.State <> ConnectionState.Open Then
            Me.MyConnection.Open()
        End If
        Me._trans = Me.MyConnection.BeginTransaction


        Dim tadapter As Object
        For Each tadapter In Me._tableAdapters

            Me.SetConnection(tadapter, Me.MyConnection)
            'get the adapter
            Me.SetTransactionAdapter(tadapter, Me._trans)
            'Get the commands
            Me.SetTransactionCommands(tadapter, Me._trans)

        Next

    End Sub

    ''' <summary>
    ''' Joins a transaction begun elsewhere and opens nothing; Commit and Rollback still close its
    ''' connection.
    ''' </summary>
    Public Sub BeginTransaction(ByVal Trans As SqlTransaction)
        Me._MyConnection = Trans.Connection
        Me._trans = Trans

        Dim tadapter As Object

        For Each tadapter In Me._tableAdapters

            'connection is also needed
            Me.SetConnection(tadapter, Me.MyConnection)

            'get the adapter
            Me.SetTransactionAdapter(tadapter, Me._trans)

            'Get the commands
            Me.SetTransactionCommands(tadapter, Me._trans)

        Next

    End Sub

    Public Sub Commit()
        Try
            Me._trans.Commit()
        Catch e As Exception
            ' A failed rollback is swallowed so that the commit's exception is the one rethrown.
            Try
                Me._trans.Rollback()
            Catch
            End Try
            Throw e
        Finally
            ' Runs whether or not the commit succeeded.
            If Me.MyConnection.State = ConnectionState.Open Then
                Me.MyConnection.Close()
            End If
        End Try

    End Sub

    Public Sub Rollback()
        Try
            Me._trans.Rollback()
        Catch e As Exception
            ' SqlTransaction.Connection is Nothing once the transaction has been committed or
            ' rolled back, so rolling back an already finished transaction fails silently. Other
            ' failures are wrapped with the original as the inner exception.
            If Not Me._trans.Connection Is Nothing Then
                Throw New Exception("An exception of type " + e.GetType.ToString() + _
            " was encountered while attempting to roll back the transaction.", e)
            End If
        Finally
            If Me.MyConnection.State = ConnectionState.Open Then
                Me.MyConnection.Close()
            End If
        End Try

    End Sub

End Class
End Namespace

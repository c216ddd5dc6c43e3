' Makes typed table adapters join a shared SqlTransaction by reaching their non-public Adapter,
' CommandCollection and Connection properties through reflection. BeginTransaction opens the
' adapter's connection if it is closed, starts a transaction and enlists the adapter.
' SetTransaction can then enlist more adapters in that same transaction, which also switches them
' to the transaction's connection. UpdateChanges writes one row state per call, so the caller sets
' the order of deletes, inserts and updates across tables inside the transaction.
Imports System.Reflection

Namespace ContactNet
Public Class TableAdapterHelper

    ''' <summary>
    ''' Defaults to ReadUncommitted, so reads through the enlisted commands can see rows that other
    ''' transactions have not committed.
    ''' </summary>
    Public Shared Function BeginTransaction(ByVal MyTableAdapter As Object) As System.Data.SqlClient.SqlTransaction
        Return BeginTransaction(MyTableAdapter, System.Data.IsolationLevel.ReadUncommitted)
    End Function

    Public Shared Function BeginTransaction(ByVal MyTableAdapter As Object, ByVal MyIsolationLevel As System.Data.IsolationLevel) As System.Data.SqlClient.SqlTransaction
        Dim MyTypeOf As Type = MyTableAdapter.GetType()
        Dim MyConnection As System.Data.SqlClient.SqlConnection = GetConnection(MyTableAdapter)
        ' Only a closed connection is opened; one that is already open is reused as it is.
        If MyConnection.State = ConnectionState.Closed Then
            MyConnection.Open()
        End If
        Dim MyTransaction As System.Data.SqlClient.SqlTransaction = MyConnection.BeginTransaction(MyIsolationLevel)
        SetTransaction(MyTableAdapter, MyTransaction)
        Return MyTransaction
    End Function

    Public Shared Sub SetTransaction(ByVal MyTableAdapter As Object, ByVal MyTransaction As System.Data.SqlClient.SqlTransaction)
        Dim MyTypeOf As Type = MyTableAdapter.GetType()
        'get adapter property info
        Dim MyAdapterPropertyInfo As PropertyInfo = MyTypeOf.GetProperty("Adapter", BindingFlags.Instance Or BindingFlags.NonPublic)
        'get adapter from table adapter
        Dim MyAdapter As System.Data.SqlClient.SqlDataAdapter = MyAdapterPropertyInfo.GetValue(MyTableAdapter, Nothing)
        'get command collection info
        Dim MyCommandCollectionPropertyInfo As PropertyInfo = MyTypeOf.GetProperty("CommandCollection", BindingFlags.Instance Or BindingFlags.NonPublic)
        'get commands from table adapter
        Dim MySqlCommands() As System.Data.SqlClient.SqlCommand = MyCommandCollectionPropertyInfo.GetValue(MyTableAdapter, Nothing)
        ' Delete, insert and update commands are enlisted only when set, since an adapter may lack
        ' some of them; every query in the command collection is enlisted too.
        With MyAdapter
            If Not (.DeleteCommand Is Nothing) Then
                .DeleteCommand.Transaction = MyTransaction
            End If

            If Not (.InsertCommand Is Nothing) Then
                .InsertCommand.Transaction = MyTransaction
            End If

            If Not (.UpdateCommand Is Nothing) Then
                .UpdateCommand.Transaction = MyTransaction
            End If
        End With
        Dim i As Integer
        For i = 0 To MySqlCommands.Length - 1
            MySqlCommands(i).Transaction = MyTransaction
        Next

        ' The adapter is pointed at the transaction's connection because a command's transaction
        ' must belong to the connection it runs on; this lets adapters built with separate
        ' connections share one transaction.
        SetConnection(MyTableAdapter, MyTransaction.Connection)
    End Sub

    ''' <summary>
    ''' Writes a copy of the table's rows in the given states through the adapter, so the table
    ''' keeps its changes until the caller accepts them after the whole save.
    ''' </summary>
    Public Shared Sub UpdateChanges(ByVal MyTableAdapter As Object, ByVal MyTable As DataTable, ByVal MyRowState As DataRowState)
        ' GetChanges returns Nothing when no row is in the requested state, and then no call is
        ' made. Update is late bound, so the adapter must expose an Update that accepts a
        ' DataTable.
        Dim MyChanges As DataTable = MyTable.GetChanges(MyRowState)
        If Not MyChanges Is Nothing Then
            MyTableAdapter.Update(MyChanges)
        End If
    End Sub

    Private Shared Function GetConnection(ByVal MyTableAdapter As Object) As System.Data.SqlClient.SqlConnection
        Dim MyTypeOf As Type = MyTableAdapter.GetType()
        ' The property is looked up as a non-public instance member; GetProperty returns Nothing
        ' when the adapter has none, and the next line then throws.
        Dim MyConnectionPropertyInfo As PropertyInfo = MyTypeOf.GetProperty("Connection", BindingFlags.Instance Or BindingFlags.NonPublic)
        Dim MyConnection As System.Data.SqlClient.SqlConnection = MyConnectionPropertyInfo.GetValue(MyTableAdapter, Nothing)
        Return MyConnection
    End Function

    Private Shared Sub SetConnection(ByVal MyTableAdapter As Object, ByVal MyConnection As System.Data.SqlClient.SqlConnection)
        Dim MyTypeOf As Type = MyTableAdapter.GetType()
        Dim MyConnectionPropertyInfo As PropertyInfo = MyTypeOf.GetProperty("Connection", BindingFlags.Instance Or BindingFlags.NonPublic)
        MyConnectionPropertyInfo.SetValue(MyTableAdapter, MyConnection, Nothing)
    End Sub

End Class
End Namespace

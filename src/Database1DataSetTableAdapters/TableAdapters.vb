Namespace Database1DataSetTableAdapters

    '''<summary>
    '''What the four table adapters share: the connection on My.Settings, the transaction and the SqlDataAdapter.
    '''</summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(false)>  _
    Public MustInherit Class TableAdapterBase
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' Built on the first read of Adapter and then kept. Every command a subclass sets lives on
        ''' this one adapter.
        ''' </summary>
        Private _adapter As System.Data.SqlClient.SqlDataAdapter

        ''' <summary>
        ''' Created lazily from the Database1ConnectionString setting when nothing has been
        ''' assigned. It is never opened here, because SqlDataAdapter Fill and Update open a closed
        ''' connection themselves and close it again.
        ''' </summary>
        Private _connection As System.Data.SqlClient.SqlConnection

        ''' <summary>
        ''' Nothing until a caller assigns one. The setter pushes it onto every command that exists.
        ''' </summary>
        Private _transaction As System.Data.SqlClient.SqlTransaction

        ''' <summary>
        ''' Read by MsSoldierTableAdapter.Fill. True by default, so a Fill replaces the table's rows
        ''' instead of merging into them.
        ''' </summary>
        Private _clearBeforeFill As Boolean = true

        Friend ReadOnly Property Adapter() As System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    ' The field must be set before InitAdapter and the Connection line run. Both
                    ' reach Commands, which reads Adapter, and an unset field would enter this
                    ' block again without end.
                    Me._adapter = New System.Data.SqlClient.SqlDataAdapter()
                    Me.InitAdapter(Me._adapter)
                    ' Going through the getter creates a connection from settings if none was
                    ' assigned yet, so no command is left without one.
                    Me.Connection = Me.Connection ' hands the connection to the new commands
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New System.Data.SqlClient.SqlConnection(Global.ProyekPemVis.My.MySettings.Default.Database1ConnectionString)
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                ' Reading Commands builds the adapter if needed, so a connection assigned before
                ' any other use still reaches every command.
                For Each command As System.Data.SqlClient.SqlCommand In Me.Commands
                    command.Connection = value
                Next
            End Set
        End Property

        Friend Property Transaction() As System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                ' SqlClient refuses to run a command whose transaction belongs to another
                ' connection. Set Connection to the transaction's connection first, then set
                ' Transaction.
                For Each command As System.Data.SqlClient.SqlCommand In Me.Commands
                    command.Transaction = value
                Next
            End Set
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        ''' <summary>
        ''' Yields only the commands the subclass set: four for MsSoldier, three for MsUser and
        ''' Table1 (no Select), and one for TrSoldierAssignment (Insert).
        ''' </summary>
        Private ReadOnly Iterator Property Commands() As System.Collections.Generic.IEnumerable(Of System.Data.SqlClient.SqlCommand)
            Get
                For Each command As System.Data.SqlClient.SqlCommand In New System.Data.SqlClient.SqlCommand() {Me.Adapter.SelectCommand, Me.Adapter.InsertCommand, Me.Adapter.UpdateCommand, Me.Adapter.DeleteCommand}
                    If (Not (command) Is Nothing) Then
                        Yield command
                    End If
                Next
            End Get
        End Property

        ''' <summary>
        ''' Adds the table mapping and the commands for one table. Called once, from the Adapter
        ''' getter, before any connection is attached.
        ''' </summary>
        Protected MustOverride Sub InitAdapter(ByVal adapter As System.Data.SqlClient.SqlDataAdapter)

        ''' <summary>
        ''' Parameters carry no type or size, so SqlClient infers them from each row value at run
        ''' time. The command has no connection until the Connection setter gives it one.
        ''' </summary>
        Protected Shared Function NewCommand(ByVal commandText As String, ByVal ParamArray columns() As String) As System.Data.SqlClient.SqlCommand
            Dim command As System.Data.SqlClient.SqlCommand = New System.Data.SqlClient.SqlCommand(commandText)
            For Each column As String In columns
                Dim parameter As System.Data.SqlClient.SqlParameter = New System.Data.SqlClient.SqlParameter()
                parameter.ParameterName = ("@" & column)
                parameter.SourceColumn = column
                ' For example, "Original_KdPlayer" gives @Original_KdPlayer bound to column
                ' KdPlayer (Substring skips the nine letters of Original_) at the row's original
                ' version. A WHERE therefore finds the row by the key it was loaded with, even if
                ' the key was edited.
                If column.StartsWith("Original_") Then
                    parameter.SourceColumn = column.Substring(9)
                    parameter.SourceVersion = System.Data.DataRowVersion.Original
                End If
                command.Parameters.Add(parameter)
            Next
            Return command
        End Function

        Protected Shared Function NewTableMapping(ByVal dataSetTable As String, ByVal ParamArray columns() As String) As System.Data.Common.DataTableMapping
            ' "Table" is the name SqlDataAdapter gives the first result set, so that result maps
            ' to dataSetTable, with each column under its own name.
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping("Table", dataSetTable)
            For Each column As String In columns
                tableMapping.ColumnMappings.Add(column, column)
            Next
            Return tableMapping
        End Function

        ''' <summary>
        ''' Runs InsertCommand, UpdateCommand or DeleteCommand for each added, modified or deleted
        ''' row and returns the count of rows saved. A row whose kind has no command, such as a
        ''' modified TrSoldierAssignment row, makes SqlDataAdapter throw.
        ''' </summary>
        Public Overridable Function Update(ByVal dataRows() As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class

    Partial Public Class MsUserTableAdapter
        Inherits TableAdapterBase

        Protected Overrides Sub InitAdapter(ByVal adapter As System.Data.SqlClient.SqlDataAdapter)
            ' No SelectCommand is set, so this adapter only saves rows. KdPlayer is not sent on
            ' INSERT, so its value comes from the database.
            adapter.TableMappings.Add(NewTableMapping("MsUser", "KdPlayer", "Name", "Password", "Money"))
            adapter.InsertCommand = NewCommand("INSERT INTO MsUser (Name, Password, Money) VALUES (@Name, @Password, @Money)", "Name", "Password", "Money")
            adapter.UpdateCommand = NewCommand("UPDATE MsUser SET Name = @Name, Password = @Password, Money = @Money WHERE KdPlayer = @Original_KdPlayer", "Name", "Password", "Money", "Original_KdPlayer")
            adapter.DeleteCommand = NewCommand("DELETE FROM MsUser WHERE KdPlayer = @Original_KdPlayer", "Original_KdPlayer")
        End Sub
    End Class

    Partial Public Class MsSoldierTableAdapter
        Inherits TableAdapterBase

        Protected Overrides Sub InitAdapter(ByVal adapter As System.Data.SqlClient.SqlDataAdapter)
            adapter.TableMappings.Add(NewTableMapping("MsSoldier", "KdSoldier", "Job", "Price"))
            adapter.SelectCommand = NewCommand("SELECT KdSoldier, Job, Price FROM MsSoldier")
            adapter.InsertCommand = NewCommand("INSERT INTO MsSoldier (Job, Price) VALUES (@Job, @Price)", "Job", "Price")
            adapter.UpdateCommand = NewCommand("UPDATE MsSoldier SET Job = @Job, Price = @Price WHERE KdSoldier = @Original_KdSoldier", "Job", "Price", "Original_KdSoldier")
            adapter.DeleteCommand = NewCommand("DELETE FROM MsSoldier WHERE KdSoldier = @Original_KdSoldier", "Original_KdSoldier")
        End Sub

        ''' <summary>
        ''' With ClearBeforeFill false the rows are merged: SqlDataAdapter refreshes rows whose
        ''' primary key matches and appends the rest. Returns the count of rows added or refreshed.
        ''' </summary>
        Public Overridable Function Fill(ByVal dataTable As Database1DataSet.MsSoldierDataTable) As Integer
            If Me.ClearBeforeFill Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function
    End Class

    Partial Public Class TrSoldierAssignmentTableAdapter
        Inherits TableAdapterBase

        Protected Overrides Sub InitAdapter(ByVal adapter As System.Data.SqlClient.SqlDataAdapter)
            adapter.TableMappings.Add(NewTableMapping("TrSoldierAssignment", "KdSoldier", "KdPlayer", "Qty"))
            ' Only INSERT is set, so only added rows of this table can be saved.
            adapter.InsertCommand = NewCommand("INSERT INTO TrSoldierAssignment (KdSoldier, KdPlayer, Qty) VALUES (@KdSoldier, @KdPlayer, @Qty)", "KdSoldier", "KdPlayer", "Qty")
        End Sub
    End Class

    Partial Public Class Table1TableAdapter
        Inherits TableAdapterBase

        Protected Overrides Sub InitAdapter(ByVal adapter As System.Data.SqlClient.SqlDataAdapter)
            ' Same shape as MsUser: id is not sent on INSERT, and the WHERE clauses use its
            ' original value.
            adapter.TableMappings.Add(NewTableMapping("Table1", "id", "nama"))
            adapter.InsertCommand = NewCommand("INSERT INTO Table1 (nama) VALUES (@nama)", "nama")
            adapter.UpdateCommand = NewCommand("UPDATE Table1 SET nama = @nama WHERE id = @Original_id", "nama", "Original_id")
            adapter.DeleteCommand = NewCommand("DELETE FROM Table1 WHERE id = @Original_id", "Original_id")
        End Sub
    End Class
End Namespace

' Reads and writes rows of the dbo.POS_ClosingCash table for a typed data table through one
' SqlDataAdapter. The connection, the adapter with its delete, insert and update commands, and a
' one-entry collection holding the select query are each built the first time their property is
' read. The Connection and Transaction setters copy the new value into every command that exists,
' so all commands share one link. Fill and GetData run the select, the row-based Update overloads
' let the adapter pick a command per row, and Delete, Insert and the field-wise Update fill
' parameters by position and run one command. Update and delete only hit a row whose stored values
' all still equal the originals given.
Imports System.Data.SqlClient
Namespace RetailPOS_DBDataSetTableAdapters
''' <summary>
''' The class derives from Component and carries data-object attributes, so design-time tools can
''' place it on a form and list Fill, GetData, Insert, Update and Delete as its data methods.
''' </summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.ComponentModel.DataObjectAttribute(True), _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
    ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
Public Class POS_ClosingCashTableAdapter
    Inherits Global.System.ComponentModel.Component

    ''' <summary>
    ''' Holds the delete, insert and update commands built by InitAdapter; its SelectCommand stays
    ''' unset until Fill or GetData assigns the query from the command collection.
    ''' </summary>
    Private WithEvents _adapter As SqlDataAdapter
    ''' <summary>
    ''' One connection shared by every command here; it stays Nothing until the Connection property
    ''' is first read or set.
    ''' </summary>
    Private _connection As SqlConnection
    ''' <summary>
    ''' Only stored and copied into the commands; nothing in this class begins, commits or rolls
    ''' back the transaction.
    ''' </summary>
    Private _transaction As SqlTransaction
    ''' <summary>
    ''' Built by InitCommandCollection with exactly one command; index 0 selects every row of the
    ''' table.
    ''' </summary>
    Private _commandCollection() As SqlCommand
    Private _clearBeforeFill As Boolean

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Public Sub New()
        MyBase.New()
        ' Defaults to True, so Fill replaces the table's rows unless a caller turns this off.
        Me.ClearBeforeFill = True
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Protected Friend ReadOnly Property Adapter() As SqlDataAdapter
        Get
            ' Lazy creation; InitAdapter reads Me.Connection, which may in turn create the default
            ' connection.
            If (Me._adapter Is Nothing) Then
                Me.InitAdapter()
            End If
            Return Me._adapter
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
            Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
            Friend Property Connection() As SqlConnection
        Get
            If (Me._connection Is Nothing) Then
                Me.InitConnection()
            End If
            Return Me._connection
        End Get
        Set(ByVal value As SqlConnection)
            ' The field must be assigned before Me.Adapter is read below: if the adapter is not
            ' built yet, InitAdapter reads Connection and so picks up this new value instead of
            ' making a default connection.
            Me._connection = value
            ' Each command the adapter holds gets the new connection; the Nothing checks skip any
            ' command that was cleared.
            If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                Me.Adapter.InsertCommand.Connection = value
            End If
            If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                Me.Adapter.DeleteCommand.Connection = value
            End If
            If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                Me.Adapter.UpdateCommand.Connection = value
            End If
            Dim i As Integer = 0
            ' Reading CommandCollection builds it if needed, so the select command also ends up on
            ' the new connection.
            Do While (i < Me.CommandCollection.Length)
                If (Not (Me.CommandCollection(i)) Is Nothing) Then
                    CType(Me.CommandCollection(i), SqlCommand).Connection = value
                End If
                i = (i + 1)
            Loop
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Friend Property Transaction() As SqlTransaction
        Get
            Return Me._transaction
        End Get
        Set(ByVal value As SqlTransaction)
            ' Setting Nothing detaches every command from a transaction again.
            Me._transaction = value
            Dim i As Integer = 0
            ' The select command takes the transaction without a Nothing check, since
            ' InitCommandCollection always fills index 0.
            Do While (i < Me.CommandCollection.Length)
                Me.CommandCollection(i).Transaction = Me._transaction
                i = (i + 1)
            Loop
            ' Reading Adapter builds it when needed, so these checks in effect only skip commands
            ' missing from the adapter; all three data-changing commands must carry the same
            ' transaction as the select, because SqlClient rejects a command whose Transaction
            ' does not match the one pending on its connection.
            If ((Not (Me.Adapter) Is Nothing) _
                        AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                Me.Adapter.DeleteCommand.Transaction = Me._transaction
            End If
            If ((Not (Me.Adapter) Is Nothing) _
                        AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                Me.Adapter.InsertCommand.Transaction = Me._transaction
            End If
            If ((Not (Me.Adapter) Is Nothing) _
                        AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                Me.Adapter.UpdateCommand.Transaction = Me._transaction
            End If
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Protected ReadOnly Property CommandCollection() As SqlCommand()
        Get
            If (Me._commandCollection Is Nothing) Then
                ' The collection is built on first use, after which the same command objects are
                ' reused on every call.
                Me.InitCommandCollection()
            End If
            Return Me._commandCollection
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set(ByVal value As Boolean)
            ' Only read by Fill; GetData always fills a fresh table, so this setting has no effect
            ' there.
            Me._clearBeforeFill = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Private Sub InitAdapter()
        Me._adapter = New SqlDataAdapter
        ' Fill names its first result set "Table"; this mapping routes it into the POS_ClosingCash
        ' data table, and Update(dataSet) relies on the same mapping to find that table by name.
        Dim tableMapping As Common.DataTableMapping = New Common.DataTableMapping
        tableMapping.SourceTable = "Table"
        tableMapping.DataSetTable = "POS_ClosingCash"
        ' Every column maps to a data column of the same name, so renaming a column in the query
        ' means changing its mapping here too.
        tableMapping.ColumnMappings.Add("ClosingID", "ClosingID")
        tableMapping.ColumnMappings.Add("OpenID", "OpenID")
        tableMapping.ColumnMappings.Add("ClosingDate", "ClosingDate")
        tableMapping.ColumnMappings.Add("ClosingBalance", "ClosingBalance")
        tableMapping.ColumnMappings.Add("AdjustedBalance", "AdjustedBalance")
        tableMapping.ColumnMappings.Add("Reason", "Reason")
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New SqlCommand
        Me._adapter.DeleteCommand.Connection = Me.Connection
        ' The WHERE clause checks every column against its original value; nullable columns use a
        ' pair so a null original matches only a null stored value, because SQL equality with NULL
        ' is never true. ClosingID and OpenID are compared by plain equality only.
        Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[POS_ClosingCash] WHERE (([ClosingID] = @Original_ClosingID) AND" &
            " ([OpenID] = @Original_OpenID) AND ((@IsNull_ClosingDate = 1 AND [ClosingDate] I" &
            "S NULL) OR ([ClosingDate] = @Original_ClosingDate)) AND ((@IsNull_ClosingBalance " &
            "= 1 AND [ClosingBalance] IS NULL) OR ([ClosingBalance] = @Original_ClosingBalanc" &
            "e)) AND ((@IsNull_AdjustedBalance = 1 AND [AdjustedBalance] IS NULL) OR ([Adjuste" &
            "dBalance] = @Original_AdjustedBalance)) AND ((@IsNull_Reason = 1 AND [Reason] IS " &
            "NULL) OR ([Reason] = @Original_Reason)))"
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        ' Parameter order is fixed: Delete sets them by index 0 to 9, so adding or moving one here
        ' shifts every index it uses.
        Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_ClosingID", SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClosingID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_OpenID", SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OpenID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        ' The IsNull parameters are flagged as source-column null mappings, so during an adapter
        ' update they get 1 when the row's original value is DBNull and 0 otherwise.
        Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@IsNull_ClosingDate", SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClosingDate", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_ClosingDate", SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClosingDate", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@IsNull_ClosingBalance", SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClosingBalance", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
        ' Balance parameters are declared as decimal with precision 18 and scale 2, for
        ' ClosingBalance and AdjustedBalance alike.
        Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_ClosingBalance", SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "ClosingBalance", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@IsNull_AdjustedBalance", SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AdjustedBalance", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_AdjustedBalance", SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "AdjustedBalance", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@IsNull_Reason", SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Reason", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
        ' Size 0 leaves the length of the NChar value to be taken from the value given at run
        ' time.
        Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_Reason", SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Reason", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand = New SqlCommand
        Me._adapter.InsertCommand.Connection = Me.Connection
        ' The caller supplies ClosingID, so the insert does not depend on the database to produce
        ' the key; the SELECT after the CRLF reads the stored row back so an adapter update can
        ' copy the saved values into the DataRow.
        Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[POS_ClosingCash] ([ClosingID], [OpenID], [ClosingDate], [Closi" &
            "ngBalance], [AdjustedBalance], [Reason]) VALUES (@ClosingID, @OpenID, @ClosingD" &
            "ate, @ClosingBalance, @AdjustedBalance, @Reason);" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SELECT ClosingID, OpenID, ClosingDate, ClosingBalance, AdjustedBalance" &
            ", Reason FROM POS_ClosingCash WHERE (ClosingID = @ClosingID)"
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        ' Insert parameters read the Current version of each row, that is, the values the caller
        ' last set.
        Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@ClosingID", SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClosingID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@OpenID", SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OpenID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@ClosingDate", SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClosingDate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@ClosingBalance", SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "ClosingBalance", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@AdjustedBalance", SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "AdjustedBalance", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@Reason", SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Reason", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand = New SqlCommand
        Me._adapter.UpdateCommand.Connection = Me.Connection
        ' The update overwrites all six columns, key included, under the same optimistic WHERE as
        ' the delete; the trailing SELECT uses the new @ClosingID, so the refresh still finds the
        ' row when the key itself was changed.
        Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[POS_ClosingCash] SET [ClosingID] = @ClosingID, [OpenID] = @OpenID, " &
            "[ClosingDate] = @ClosingDate, [ClosingBalance] = @ClosingBalance, [AdjustedBalan" &
            "ce] = @AdjustedBalance, [Reason] = @Reason WHERE (([ClosingID] = @Original_Closi" &
            "ngID) AND ([OpenID] = @Original_OpenID) AND ((@IsNull_ClosingDate = 1 AND [Closi" &
            "ngDate] IS NULL) OR ([ClosingDate] = @Original_ClosingDate)) AND ((@IsNull_Closi" &
            "ngBalance = 1 AND [ClosingBalance] IS NULL) OR ([ClosingBalance] = @Original_Clo" &
            "singBalance)) AND ((@IsNull_AdjustedBalance = 1 AND [AdjustedBalance] IS NULL) O" &
            "R ([AdjustedBalance] = @Original_AdjustedBalance)) AND ((@IsNull_Reason = 1 AND " &
            "[Reason] IS NULL) OR ([Reason] = @Original_Reason)));" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SELECT ClosingID, Ope" &
            "nID, ClosingDate, ClosingBalance, AdjustedBalance, Reason FROM POS_ClosingCash W" &
            "HERE (ClosingID = @ClosingID)"
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        ' Indices 0 to 5 carry the new values and 6 to 15 the originals with their IsNull flags;
        ' the field-wise Update method depends on this exact order.
        Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@ClosingID", SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClosingID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@OpenID", SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OpenID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@ClosingDate", SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClosingDate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@ClosingBalance", SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "ClosingBalance", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@AdjustedBalance", SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "AdjustedBalance", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Reason", SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Reason", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        ' From here on the parameters read the Original row version, the values as they were when
        ' the row was filled or last accepted.
        Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_ClosingID", SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClosingID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_OpenID", SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OpenID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@IsNull_ClosingDate", SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClosingDate", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_ClosingDate", SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClosingDate", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@IsNull_ClosingBalance", SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClosingBalance", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_ClosingBalance", SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "ClosingBalance", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@IsNull_AdjustedBalance", SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AdjustedBalance", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_AdjustedBalance", SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "AdjustedBalance", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@IsNull_Reason", SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Reason", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_Reason", SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Reason", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Private Sub InitConnection()
        ' The connection string comes from the application's settings entry
        ' RetailPOSConnectionString; the connection is created closed and opened only by the
        ' methods that run commands.
        Me._connection = New SqlConnection
        Me._connection.ConnectionString = My.MySettings.Default.RetailPOSConnectionString
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Private Sub InitCommandCollection()
        ' In VB the bound 0 gives an array of one element.
        Me._commandCollection = New SqlCommand(0) {}
        Me._commandCollection(0) = New SqlCommand
        Me._commandCollection(0).Connection = Me.Connection
        ' Selects all rows with no filter, in the column order the table mapping expects.
        Me._commandCollection(0).CommandText = "SELECT ClosingID, OpenID, ClosingDate, ClosingBalance, AdjustedBalance, Reason F" &
            "ROM dbo.POS_ClosingCash"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
    Public Overloads Overridable Function Fill(ByVal dataTable As RetailPOS_DBDataSet.POS_ClosingCashDataTable) As Integer
        ' The select command is assigned on every call because InitAdapter never sets one.
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        If (Me.ClearBeforeFill = True) Then
            ' With ClearBeforeFill False, fetched rows are added to what the table already holds;
            ' if the table defines a primary key, rows with a matching key are refreshed rather
            ' than added twice.
            dataTable.Clear()
        End If
        ' Returns the number of rows added or refreshed; the adapter opens a closed connection for
        ' the fetch and closes it again afterwards.
        Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
        Return returnValue
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True)> _
    Public Overloads Overridable Function GetData() As RetailPOS_DBDataSet.POS_ClosingCashDataTable
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        ' Always a new empty table, so the result never contains earlier rows whatever
        ' ClearBeforeFill is.
        Dim dataTable As RetailPOS_DBDataSet.POS_ClosingCashDataTable = New RetailPOS_DBDataSet.POS_ClosingCashDataTable
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Overloads Overridable Function Update(ByVal dataTable As RetailPOS_DBDataSet.POS_ClosingCashDataTable) As Integer
        ' The adapter walks the table's rows: Added rows run the insert command, Modified rows the
        ' update, Deleted rows the delete, and Unchanged rows are skipped. The result is the total
        ' of rows affected. A command that affects no row, for example because another user
        ' changed it, raises DBConcurrencyException and stops the update.
        Return Me.Adapter.Update(dataTable)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Overloads Overridable Function Update(ByVal dataSet As RetailPOS_DBDataSet) As Integer
        ' The name must equal the DataSetTable of the mapping built in InitAdapter, or the adapter
        ' cannot find the table in the data set.
        Return Me.Adapter.Update(dataSet, "POS_ClosingCash")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
        ' Wraps the single row in a one-element array so the adapter's row-array overload handles
        ' it.
        Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        ' Rows may come from any table; each is sent through this table's mapping and commands
        ' according to its own RowState.
        Return Me.Adapter.Update(dataRows)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, True)> _
    Public Overloads Overridable Function Delete(ByVal Original_ClosingID As Integer, ByVal Original_OpenID As Integer, ByVal Original_ClosingDate As Global.System.Nullable(Of Date), ByVal Original_ClosingBalance As Global.System.Nullable(Of Decimal), ByVal Original_AdjustedBalance As Global.System.Nullable(Of Decimal), ByVal Original_Reason As String) As Integer
        ' Values go in by position matching the order built in InitAdapter. For example, with
        ' Original_ClosingDate Nothing, index 2 becomes 1 and index 3 DBNull, so the WHERE clause
        ' only matches a row whose ClosingDate IS NULL.
        Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_ClosingID, Integer)
        Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_OpenID, Integer)
        If (Original_ClosingDate.HasValue = True) Then
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(0, Object)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_ClosingDate.Value, Date)
        Else
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(1, Object)
            Me.Adapter.DeleteCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (Original_ClosingBalance.HasValue = True) Then
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(0, Object)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_ClosingBalance.Value, Decimal)
        Else
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(1, Object)
            Me.Adapter.DeleteCommand.Parameters(5).Value = Global.System.DBNull.Value
        End If
        If (Original_AdjustedBalance.HasValue = True) Then
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(0, Object)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_AdjustedBalance.Value, Decimal)
        Else
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(1, Object)
            Me.Adapter.DeleteCommand.Parameters(7).Value = Global.System.DBNull.Value
        End If
        ' A Nothing string counts as a null original; any other string, including one with only
        ' spaces, is compared as a value.
        If (Original_Reason Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(1, Object)
            Me.Adapter.DeleteCommand.Parameters(9).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(0, Object)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Reason, String)
        End If
        ' The prior state is kept so that the Finally block closes the connection only if this
        ' method opened it.
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
        ' State is tested as a flag, so a connection already Open, even while fetching or
        ' executing, is not opened again.
        If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
            Me.Adapter.DeleteCommand.Connection.Open()
        End If
        Try
            ' Returns 1 when the row matched all original values and was deleted, and 0 when no
            ' row matched, for example because it was changed or removed since it was read.
            Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            ' A connection the caller opened, for example to share a transaction, stays open after
            ' the call.
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.Adapter.DeleteCommand.Connection.Close()
            End If
        End Try
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, True)> _
    Public Overloads Overridable Function Insert(ByVal ClosingID As Integer, ByVal OpenID As Integer, ByVal ClosingDate As Global.System.Nullable(Of Date), ByVal ClosingBalance As Global.System.Nullable(Of Decimal), ByVal AdjustedBalance As Global.System.Nullable(Of Decimal), ByVal Reason As String) As Integer
        ' The six parameters are set in the order of the INSERT column list; a Nothing nullable or
        ' string becomes DBNull, so the column is stored as NULL.
        Me.Adapter.InsertCommand.Parameters(0).Value = CType(ClosingID, Integer)
        Me.Adapter.InsertCommand.Parameters(1).Value = CType(OpenID, Integer)
        If (ClosingDate.HasValue = True) Then
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(ClosingDate.Value, Date)
        Else
            Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (ClosingBalance.HasValue = True) Then
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(ClosingBalance.Value, Decimal)
        Else
            Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (AdjustedBalance.HasValue = True) Then
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(AdjustedBalance.Value, Decimal)
        Else
            Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (Reason Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Reason, String)
        End If
        ' Same open-if-needed and close-only-if-opened handling as Delete, so the method works
        ' both on its own and inside a caller's open connection.
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
        If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
            Me.Adapter.InsertCommand.Connection.Open()
        End If
        Try
            ' ExecuteNonQuery counts only the inserted row, so a successful call returns 1; the
            ' rows of the trailing SELECT are not counted.
            Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.Adapter.InsertCommand.Connection.Close()
            End If
        End Try
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
    Public Overloads Overridable Function Update(ByVal ClosingID As Integer, ByVal OpenID As Integer, ByVal ClosingDate As Global.System.Nullable(Of Date), ByVal ClosingBalance As Global.System.Nullable(Of Decimal), ByVal AdjustedBalance As Global.System.Nullable(Of Decimal), ByVal Reason As String, ByVal Original_ClosingID As Integer, ByVal Original_OpenID As Integer, ByVal Original_ClosingDate As Global.System.Nullable(Of Date), ByVal Original_ClosingBalance As Global.System.Nullable(Of Decimal), ByVal Original_AdjustedBalance As Global.System.Nullable(Of Decimal), ByVal Original_Reason As String) As Integer
        ' Indices 0 to 5 take the new values; a Nothing nullable or string writes NULL into that
        ' column.
        Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ClosingID, Integer)
        Me.Adapter.UpdateCommand.Parameters(1).Value = CType(OpenID, Integer)
        If (ClosingDate.HasValue = True) Then
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(ClosingDate.Value, Date)
        Else
            Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (ClosingBalance.HasValue = True) Then
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(ClosingBalance.Value, Decimal)
        Else
            Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (AdjustedBalance.HasValue = True) Then
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(AdjustedBalance.Value, Decimal)
        Else
            Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (Reason Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Reason, String)
        End If
        ' Indices 6 to 15 take the originals with their IsNull flags, in the same pattern as
        ' Delete, shifted up by six.
        Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Original_ClosingID, Integer)
        Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Original_OpenID, Integer)
        If (Original_ClosingDate.HasValue = True) Then
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(0, Object)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_ClosingDate.Value, Date)
        Else
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(1, Object)
            Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
        End If
        If (Original_ClosingBalance.HasValue = True) Then
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(0, Object)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_ClosingBalance.Value, Decimal)
        Else
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(1, Object)
            Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
        End If
        If (Original_AdjustedBalance.HasValue = True) Then
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(0, Object)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_AdjustedBalance.Value, Decimal)
        Else
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(1, Object)
            Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
        End If
        If (Original_Reason Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(1, Object)
            Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(0, Object)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_Reason, String)
        End If
        ' Same open-if-needed and close-only-if-opened handling as Delete and Insert.
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
        If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
            Me.Adapter.UpdateCommand.Connection.Open()
        End If
        Try
            ' Returns 1 when the original values still matched and the row was updated, and 0 when
            ' they no longer match.
            Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.Adapter.UpdateCommand.Connection.Close()
            End If
        End Try
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
    Public Overloads Overridable Function Update(ByVal OpenID As Integer, ByVal ClosingDate As Global.System.Nullable(Of Date), ByVal ClosingBalance As Global.System.Nullable(Of Decimal), ByVal AdjustedBalance As Global.System.Nullable(Of Decimal), ByVal Reason As String, ByVal Original_ClosingID As Integer, ByVal Original_OpenID As Integer, ByVal Original_ClosingDate As Global.System.Nullable(Of Date), ByVal Original_ClosingBalance As Global.System.Nullable(Of Decimal), ByVal Original_AdjustedBalance As Global.System.Nullable(Of Decimal), ByVal Original_Reason As String) As Integer
        ' This overload keeps the key unchanged by passing Original_ClosingID as the new
        ' ClosingID; for example, an OpenID of 7 with Original_ClosingID 42 sets OpenID to 7 and
        ' leaves ClosingID at 42.
        Return Me.Update(Original_ClosingID, OpenID, ClosingDate, ClosingBalance, AdjustedBalance, Reason, Original_ClosingID, Original_OpenID, Original_ClosingDate, Original_ClosingBalance, Original_AdjustedBalance, Original_Reason)
    End Function
End Class
End Namespace

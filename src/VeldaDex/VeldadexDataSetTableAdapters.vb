' Replaces the dataset designer's OleDb table adapters (Microsoft Jet is not available under Mono):
' the same shape on Mono.Data.Sqlite. Insert writes the row's own RecID, so the DataTable and the
' database keep the same keys for later Updates and Deletes.
Imports VeldaDex.com.ebay.developer
Namespace Global.VeldaDex.VeldadexDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class CategoriesTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Created lazily by the Adapter property and reused for every Fill and Update; WithEvents
        ''' lets a Handles clause in this class attach to the adapter's row-update events.
        ''' </summary>
        Private WithEvents _adapter As Global.Mono.Data.Sqlite.SqliteDataAdapter
        
        ''' <summary>
        ''' One connection per adapter instance, shared by its select, insert, update and delete
        ''' commands.
        ''' </summary>
        Private _connection As Global.Mono.Data.Sqlite.SqliteConnection
        
        ''' <summary>
        ''' Holds the select query used by Fill; only index 0 exists.
        ''' </summary>
        Private _commandCollection() As Global.Mono.Data.Sqlite.SqliteCommand
        
        ''' <summary>
        ''' Set to True by the constructor, so Fill replaces the table's contents unless a caller
        ''' turns this off.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        ''' <summary>
        ''' Builds nothing else: the adapter, connection and commands wait until first use, so
        ''' constructing the component opens no database and reads no settings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        ''' <summary>
        ''' The first access calls InitAdapter, which in turn reaches Connection, so one call builds
        ''' the adapter, its three write commands and the shared connection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.Mono.Data.Sqlite.SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        ''' <summary>
        ''' Friend, so other code in the assembly can reach the very connection these commands use.
        ''' It is never opened here; the data adapter's Fill and Update open a closed connection for
        ''' the call and close it again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend ReadOnly Property Connection() As Global.Mono.Data.Sqlite.SqliteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        ''' <summary>
        ''' Built on first read, reusing the connection or creating it; Fill reads it each time it
        ''' runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.Mono.Data.Sqlite.SqliteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        ''' <summary>
        ''' Read by Fill on each call; changing it affects only later Fills.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        ''' <summary>
        ''' Sets up the write side: the table mapping plus the delete, insert and update commands
        ''' that Update runs for each row according to its RowState (Deleted, Added or Modified).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.Mono.Data.Sqlite.SqliteDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            ' Fill names its unnamed result set Table by default; this mapping sends it into the
            ' Categories DataTable.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Categories"
            ' Identity mappings, each column to the same name, so renaming a column on either side
            ' means changing both the mapping and the SQL strings below.
            tableMapping.ColumnMappings.Add("RecID", "RecID")
            tableMapping.ColumnMappings.Add("CategoryID", "CategoryID")
            tableMapping.ColumnMappings.Add("CategoryLevel", "CategoryLevel")
            tableMapping.ColumnMappings.Add("CategoryName", "CategoryName")
            tableMapping.ColumnMappings.Add("ParentID", "ParentID")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.Mono.Data.Sqlite.SqliteCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' Matches on RecID alone; the other columns take no part, so a row is deleted whatever
            ' its other values now are in the database.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `Categories` WHERE (`RecID` = ?)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' Reads RecID from the row's Original version, the key as last loaded or saved, which
            ' is the only version a Deleted row still has.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_RecID", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RecID", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.InsertCommand = New Global.Mono.Data.Sqlite.SqliteCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' The ? markers are positional, so the five parameters below must be added in the
            ' column order listed here.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `Categories` (`RecID`, `CategoryID`, `CategoryLevel`, `CategoryName`, `ParentID`) VALUES (?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Current version: a newly added row has no Original values, so every insert value
            ' comes from what the row holds now.
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("RecID", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RecID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("CategoryID", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CategoryID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("CategoryLevel", Global.System.Data.DbType.Int16, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CategoryLevel", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("CategoryName", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CategoryName", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("ParentID", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ParentID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand = New Global.Mono.Data.Sqlite.SqliteCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' RecID is not in the SET list, so a change to a row's RecID in the DataTable is never
            ' written back; the row is still found by its old key.
            Me._adapter.UpdateCommand.CommandText = "UPDATE `Categories` SET `CategoryID` = ?, `CategoryLevel` = ?, `CategoryName` = ?, `ParentID` = ? WHERE (`RecID` = ?)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' The four SET values come from Current and are added in the same order as their ?
            ' markers, with the key last to fill the WHERE marker.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("CategoryID", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CategoryID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("CategoryLevel", Global.System.Data.DbType.Int16, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CategoryLevel", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("CategoryName", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CategoryName", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("ParentID", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ParentID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' For example, a row loaded with RecID 7 whose CategoryName is edited is sent with the
            ' new name in SET and WHERE RecID = 7. The 7 comes from the Original version even if
            ' RecID was edited to 9 meanwhile.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_RecID", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RecID", Global.System.Data.DataRowVersion.Original, false, Nothing))
        End Sub
        
        ''' <summary>
        ''' Called once per adapter from the Connection property; the setting is read at that
        ''' moment, so a later change to it does not reach an adapter whose connection already
        ''' exists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.Mono.Data.Sqlite.SqliteConnection
            ' The connection string comes from the application settings; nothing here opens the
            ' connection or checks that the string works.
            Me._connection.ConnectionString = Global.VeldaDex.com.ebay.developer.My.MySettings.Default.VeldadexConnectionString
        End Sub
        
        ''' <summary>
        ''' One select with no WHERE or ORDER BY, so Fill always loads every Categories row, in
        ''' whatever order SQLite returns them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' A one-element array: (0) is the upper bound in Visual Basic, so index 0 is the only
            ' slot.
            Me._commandCollection = New Global.Mono.Data.Sqlite.SqliteCommand(0) {}
            Me._commandCollection(0) = New Global.Mono.Data.Sqlite.SqliteCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT RecID, CategoryID, CategoryLevel, CategoryName, ParentID FROM Categories"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        ''' <summary>
        ''' Returns the count the data adapter reports for rows added or refreshed; with
        ''' ClearBeforeFill left True that is the number of rows in the Categories table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As VeldadexDataSet.CategoriesDataTable) As Integer
            ' Assigned on each Fill, since InitAdapter gives the adapter no select command of its
            ' own.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' Clear drops every row, including unsaved added, changed or deleted ones, so pending
            ' edits must be saved with Update before a refill.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Without the clear, existing rows stay; incoming rows are merged into rows with the
            ' same primary key if the table has one, and appended otherwise.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Runs the matching write command for each Added, Modified or Deleted row and returns the
        ''' total rows affected; rows that succeed have their changes accepted and become Unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As VeldadexDataSet.CategoriesDataTable) As Integer
            ' If an update or delete affects no database row, for example because RecID 7 is no
            ' longer there, the data adapter raises DBConcurrencyException and stops at that row.
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class MotorsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Same lazy adapter as in CategoriesTableAdapter, but wired to the Motors table.
        ''' </summary>
        Private WithEvents _adapter As Global.Mono.Data.Sqlite.SqliteDataAdapter
        
        ''' <summary>
        ''' A separate connection object from CategoriesTableAdapter's, though built from the same
        ''' connection-string setting.
        ''' </summary>
        Private _connection As Global.Mono.Data.Sqlite.SqliteConnection
        
        Private _commandCollection() As Global.Mono.Data.Sqlite.SqliteCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' True by default, as for the other adapters, so each Fill empties the Motors table
            ' first.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.Mono.Data.Sqlite.SqliteDataAdapter
            Get
                ' Calling InitAdapter only when the field is Nothing keeps one adapter per
                ' component, so the table mapping is added once.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend ReadOnly Property Connection() As Global.Mono.Data.Sqlite.SqliteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.Mono.Data.Sqlite.SqliteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.Mono.Data.Sqlite.SqliteDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            ' Motors has exactly the columns of Categories, so both tables hold rows of the same
            ' shape; only the table names in the mapping and SQL differ.
            tableMapping.DataSetTable = "Motors"
            tableMapping.ColumnMappings.Add("RecID", "RecID")
            tableMapping.ColumnMappings.Add("CategoryID", "CategoryID")
            tableMapping.ColumnMappings.Add("CategoryLevel", "CategoryLevel")
            tableMapping.ColumnMappings.Add("CategoryName", "CategoryName")
            tableMapping.ColumnMappings.Add("ParentID", "ParentID")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.Mono.Data.Sqlite.SqliteCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' Key-only match on RecID from the Original row version, as in CategoriesTableAdapter.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `Motors` WHERE (`RecID` = ?)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_RecID", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RecID", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.InsertCommand = New Global.Mono.Data.Sqlite.SqliteCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `Motors` (`RecID`, `CategoryID`, `CategoryLevel`, `CategoryName`, `ParentID`) VALUES (?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("RecID", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RecID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("CategoryID", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CategoryID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("CategoryLevel", Global.System.Data.DbType.Int16, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CategoryLevel", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("CategoryName", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CategoryName", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("ParentID", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ParentID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand = New Global.Mono.Data.Sqlite.SqliteCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' Same statement as the Categories update; the parameter order below fills the five ?
            ' markers left to right.
            Me._adapter.UpdateCommand.CommandText = "UPDATE `Motors` SET `CategoryID` = ?, `CategoryLevel` = ?, `CategoryName` = ?, `ParentID` = ? WHERE (`RecID` = ?)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("CategoryID", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CategoryID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("CategoryLevel", Global.System.Data.DbType.Int16, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CategoryLevel", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("CategoryName", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CategoryName", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("ParentID", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ParentID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Last parameter, matching the WHERE marker at the end of the statement.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_RecID", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RecID", Global.System.Data.DataRowVersion.Original, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.Mono.Data.Sqlite.SqliteConnection
            ' Same setting as the other two adapters, so all three point at one database.
            Me._connection.ConnectionString = Global.VeldaDex.com.ebay.developer.My.MySettings.Default.VeldadexConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' One-slot array again; index 0 holds the select.
            Me._commandCollection = New Global.Mono.Data.Sqlite.SqliteCommand(0) {}
            Me._commandCollection(0) = New Global.Mono.Data.Sqlite.SqliteCommand
            Me._commandCollection(0).Connection = Me.Connection
            ' Loads every Motors row; Fill reads only this one command.
            Me._commandCollection(0).CommandText = "SELECT RecID, CategoryID, CategoryLevel, CategoryName, ParentID FROM Motors"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As VeldadexDataSet.MotorsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Returns the number of Motors rows loaded; zero for an empty table, which leaves the
            ' DataTable empty when ClearBeforeFill is True.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As VeldadexDataSet.MotorsDataTable) As Integer
            ' Sends Added, Modified and Deleted Motors rows through the commands built in
            ' InitAdapter, creating them first if this is the adapter's first use.
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class SysSetupTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Lazy adapter for the SysSetup table, whose columns differ from those of the two category
        ''' tables.
        ''' </summary>
        Private WithEvents _adapter As Global.Mono.Data.Sqlite.SqliteDataAdapter
        
        Private _connection As Global.Mono.Data.Sqlite.SqliteConnection
        
        Private _commandCollection() As Global.Mono.Data.Sqlite.SqliteCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' Fill clears first by default, so reloading SysSetup discards unsaved edits to its
            ' rows.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.Mono.Data.Sqlite.SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        ''' <summary>
        ''' The same lazy pattern as the other adapters; this connection is distinct from theirs
        ''' even though the string is the same.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend ReadOnly Property Connection() As Global.Mono.Data.Sqlite.SqliteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.Mono.Data.Sqlite.SqliteCommand()
            Get
                ' Built once; every Fill reuses the same select command object.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.Mono.Data.Sqlite.SqliteDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            ' Six identity column mappings; TokenID and the two version columns are text, and the
            ' last two are date-time values.
            tableMapping.DataSetTable = "SysSetup"
            tableMapping.ColumnMappings.Add("RecID", "RecID")
            tableMapping.ColumnMappings.Add("TokenID", "TokenID")
            tableMapping.ColumnMappings.Add("CategoriesVersion", "CategoriesVersion")
            tableMapping.ColumnMappings.Add("MotorsVersion", "MotorsVersion")
            tableMapping.ColumnMappings.Add("LastPadCheck", "LastPadCheck")
            tableMapping.ColumnMappings.Add("LasteBayDetailCheck", "LasteBayDetailCheck")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.Mono.Data.Sqlite.SqliteCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' As for the other tables, a SysSetup row is found for deletion by its original RecID
            ' alone.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `SysSetup` WHERE (`RecID` = ?)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_RecID", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RecID", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.InsertCommand = New Global.Mono.Data.Sqlite.SqliteCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' Six ? markers, filled in the order of the six parameters below, RecID first.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `SysSetup` (`RecID`, `TokenID`, `CategoriesVersion`, `MotorsVersion`, `LastPadCheck`, `LasteBayDetailCheck`) VALUES (?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("RecID", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RecID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("TokenID", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TokenID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("CategoriesVersion", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CategoriesVersion", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("MotorsVersion", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MotorsVersion", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' DateTime parameters take the row's DateTime values; a DBNull in the row is sent as
            ' SQL NULL.
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("LastPadCheck", Global.System.Data.DbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LastPadCheck", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("LasteBayDetailCheck", Global.System.Data.DbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LasteBayDetailCheck", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand = New Global.Mono.Data.Sqlite.SqliteCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' Updates all five non-key columns at once from the Current row version, so every
            ' saved change rewrites the whole row apart from RecID.
            Me._adapter.UpdateCommand.CommandText = "UPDATE `SysSetup` SET `TokenID` = ?, `CategoriesVersion` = ?, `MotorsVersion` = ?, `LastPadCheck` = ?, `LasteBayDetailCheck` = ? WHERE (`RecID` = ?)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("TokenID", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TokenID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("CategoriesVersion", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CategoriesVersion", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("MotorsVersion", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MotorsVersion", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' The two DateTime parameters sit fourth and fifth, matching LastPadCheck and
            ' LasteBayDetailCheck in the SET list.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("LastPadCheck", Global.System.Data.DbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LastPadCheck", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("LasteBayDetailCheck", Global.System.Data.DbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LasteBayDetailCheck", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Sixth and last parameter, tied to the WHERE marker and read from the Original
            ' version, so a row is updated under the key it was loaded with.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_RecID", Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RecID", Global.System.Data.DataRowVersion.Original, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.Mono.Data.Sqlite.SqliteConnection
            ' Reads the setting when the connection is first needed, not when the adapter is
            ' constructed.
            Me._connection.ConnectionString = Global.VeldaDex.com.ebay.developer.My.MySettings.Default.VeldadexConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.Mono.Data.Sqlite.SqliteCommand(0) {}
            Me._commandCollection(0) = New Global.Mono.Data.Sqlite.SqliteCommand
            Me._commandCollection(0).Connection = Me.Connection
            ' Loads every SysSetup row with all six columns.
            Me._commandCollection(0).CommandText = "SELECT RecID, TokenID, CategoriesVersion, MotorsVersion, LastPadCheck, LasteBayDetailCheck FROM SysSetup"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As VeldadexDataSet.SysSetupDataTable) As Integer
            ' Points the adapter's select at the single stored query before each load.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' For example, a SysSetup table holding one row returns 1 here, and after two calls
            ' with ClearBeforeFill True the DataTable still holds one row.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As VeldadexDataSet.SysSetupDataTable) As Integer
            ' Writes every pending SysSetup change in one call and returns the total affected; a
            ' row whose RecID is no longer in the database ends the call with
            ' DBConcurrencyException.
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
End Namespace

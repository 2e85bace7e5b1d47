' Reads and writes rows of the TBLBORDRO table between a SQL Server Compact database file and a
' typed data table. The adapter, the connection and a two-entry command array are each built on
' first access through their properties. The adapter's insert, update and delete commands and both
' array commands all share that one connection, and the Connection setter re-points them together.
' Fill and GetData read through the first array command, and the row-based Update overloads push
' changed rows through the adapter. Delete, Insert, the parameter-list Update and BordroSil each
' run one statement directly, opening the connection if needed and closing it again only when it
' had been closed beforehand.
Namespace PocketDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.DataObjectAttribute(True)> _
    Public Class TBLBORDROTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Built by InitAdapter on the first read of Adapter. It holds the table mapping and the
        ''' insert, update and delete commands that the Update overloads and the direct Insert,
        ''' Update and Delete methods use.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlServerCe.SqlCeDataAdapter

        ''' <summary>
        ''' Stays Nothing until the Connection getter calls InitConnection, unless a caller assigns
        ''' one first through the Connection setter.
        ''' </summary>
        Private _connection As Global.System.Data.SqlServerCe.SqlCeConnection

        ''' <summary>
        ''' Has two entries once InitCommandCollection runs: index 0 is the full SELECT used by Fill
        ''' and GetData, and index 1 is the delete-by-PocketIslemNo statement used by BordroSil.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand

        ''' <summary>
        ''' When True, Fill empties the target table before loading, so the table ends up holding
        ''' only what the query returned.
        ''' </summary>
        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            ' Makes Fill replace the table's contents by default rather than add to them.
            Me.ClearBeforeFill = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlServerCe.SqlCeDataAdapter
            Get
                ' Builds the adapter lazily, so its commands are only created when some method
                ' first needs them.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Property Connection() As Global.System.Data.SqlServerCe.SqlCeConnection
            Get
                ' Creates the default connection on first use, pointing at PocketData.sdf beside
                ' the running assembly.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(ByVal value As Global.System.Data.SqlServerCe.SqlCeConnection)
                ' The field is set before Adapter is touched: reading Adapter may run InitAdapter,
                ' which reads Connection, so the new commands pick up this value instead of
                ' causing a default connection to be built.
                Me._connection = value
                ' Each adapter command is checked for Nothing before its connection is replaced,
                ' since InitAdapter creates all three but a caller could have removed one.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Walks every array entry so both array commands follow the new connection too.
                ' The select command needs no separate step because Fill and GetData assign
                ' CommandCollection(0) to it on each call.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i), Global.System.Data.SqlServerCe.SqlCeCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand()
            Get
                ' Builds both commands lazily. The first access also forces the connection to
                ' exist, because InitCommandCollection reads Connection.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitAdapter()
            ' A fresh adapter is created here, so this method must run only once, and the Adapter
            ' getter guarantees that.
            Me._adapter = New Global.System.Data.SqlServerCe.SqlCeDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' "Table" is the name the adapter gives the first result set when filling, so this
            ' mapping routes query results into the TBLBORDRO data table.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "TBLBORDRO"
            ' Every column maps to a data-table column of the same name. Adding a column to the
            ' query without a mapping here leaves it out of Fill.
            tableMapping.ColumnMappings.Add("Noid", "Noid")
            tableMapping.ColumnMappings.Add("BordroNo", "BordroNo")
            tableMapping.ColumnMappings.Add("Tarih", "Tarih")
            tableMapping.ColumnMappings.Add("CariKodu", "CariKodu")
            tableMapping.ColumnMappings.Add("CariAdi", "CariAdi")
            tableMapping.ColumnMappings.Add("EvrakTuru", "EvrakTuru")
            tableMapping.ColumnMappings.Add("Tutar", "Tutar")
            tableMapping.ColumnMappings.Add("IslemNo", "IslemNo")
            tableMapping.ColumnMappings.Add("PocketIslemNo", "PocketIslemNo")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' Matches on Noid alone, so deleting a row removes the stored record with that key,
            ' whatever its other columns now hold.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [TBLBORDRO] WHERE (([Noid] = @p1))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' Reads the Original version of Noid, so a row whose key was edited in memory still
            ' deletes the record it was loaded from.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "Noid", Global.System.Data.DataRowVersion.Original, Nothing))
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' Noid is not in the column list, so a new row's Noid in the data table is never sent
            ' to the database.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [TBLBORDRO] ([BordroNo], [Tarih], [CariKodu], [CariAdi], [EvrakTuru]," & _
                " [Tutar], [IslemNo], [PocketIslemNo]) VALUES (@p1, @p2, @p3, @p4, @p5, @p6, @p7, " & _
                "@p8)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' @p1 to @p8 follow the column order above, and the Insert method fills them by
            ' position 0 to 7. Reordering either side sends values to the wrong columns.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "BordroNo", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p2", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "Tarih", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p3", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "CariKodu", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p4", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "CariAdi", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p5", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "EvrakTuru", Global.System.Data.DataRowVersion.Current, Nothing))
            ' Tutar travels as Float, so the Insert and Update methods pass it as Double.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p6", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "Tutar", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p7", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "IslemNo", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p8", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "PocketIslemNo", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' Sets all eight data columns and matches only on Noid. No other column is compared,
            ' so whatever the stored row holds is overwritten by the in-memory values.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [TBLBORDRO] SET [BordroNo] = @p1, [Tarih] = @p2, [CariKodu] = @p3, [CariAd" & _
                "i] = @p4, [EvrakTuru] = @p5, [Tutar] = @p6, [IslemNo] = @p7, [PocketIslemNo] = @" & _
                "p8 WHERE (([Noid] = @p9))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "BordroNo", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p2", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "Tarih", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p3", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "CariKodu", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p4", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "CariAdi", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p5", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "EvrakTuru", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p6", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "Tutar", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p7", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "IslemNo", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p8", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "PocketIslemNo", Global.System.Data.DataRowVersion.Current, Nothing))
            ' @p9 takes the Original Noid, so the update targets the record as it was loaded even
            ' if the key was changed in memory.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p9", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "Noid", Global.System.Data.DataRowVersion.Original, Nothing))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection()
            ' Takes the folder of the executing assembly's CodeBase and appends the file name. For
            ' example, a CodeBase of \Program Files\App\App.exe gives a data source of \Program
            ' Files\App\PocketData.sdf.
            Me._connection.ConnectionString = ("Data Source =" & (Global.System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.GetName.CodeBase) & "\PocketData.sdf;"))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitCommandCollection()
            ' The bound 1 declares two slots, indices 0 and 1.
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            ' Reading Connection here may create the default connection, which ties the array to
            ' whatever connection exists at this moment.
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT [Noid], [BordroNo], [Tarih], [CariKodu], [CariAdi], [EvrakTuru], [Tutar], " & _
                "[IslemNo], [PocketIslemNo] FROM [TBLBORDRO]"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(1).Connection = Me.Connection
            ' The CR LF pair is only whitespace inside the statement. The command removes every
            ' row sharing one PocketIslemNo, not a single row by key.
            Me._commandCollection(1).CommandText = "DELETE FROM TBLBORDRO" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE        (PocketIslemNo = @pocketislemno)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            ' This parameter is filled by position in BordroSil, so it must stay the command's
            ' only parameter.
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@pocketislemno", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "PocketIslemNo", Global.System.Data.DataRowVersion.Original, Nothing))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
        Public Overloads Overridable Function Fill(ByVal dataTable As PocketDataSet.TBLBORDRODataTable) As Integer
            ' Re-assigns the select command on every call, so a replaced connection or command
            ' array is picked up.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' With ClearBeforeFill set to False, loaded rows are added to whatever the table
            ' already holds.
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            ' The count is the number of rows the adapter added from the query, 0 for an empty
            ' table.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True)> _
        Public Overloads Overridable Function GetData() As PocketDataSet.TBLBORDRODataTable
            ' Always fills a new, empty table, so ClearBeforeFill has no effect here.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As PocketDataSet.TBLBORDRODataTable = New PocketDataSet.TBLBORDRODataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Overridable Function Update(ByVal dataTable As PocketDataSet.TBLBORDRODataTable) As Integer
            ' The adapter chooses the insert, update or delete command for each row by its
            ' RowState and returns the total number of rows affected. It opens a closed connection
            ' itself and closes it afterwards.
            Return Me.Adapter.Update(dataTable)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Overridable Function Update(ByVal dataSet As PocketDataSet) As Integer
            ' Only the TBLBORDRO table of the data set is saved, through the mapping added in
            ' InitAdapter.
            Return Me.Adapter.Update(dataSet, "TBLBORDRO")
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' Wraps the single row in a one-element array so the array overload's adapter path
            ' handles it.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, True)> _
        Public Overloads Overridable Function Delete(ByVal p1 As Integer) As Integer
            ' p1 is the Noid to delete, written into @p1, the delete command's only parameter.
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(p1, Integer)
            ' Remembering the state lets the Finally block leave the connection as the caller had
            ' it.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' ConnectionState is a flag set, so the Open bit is tested with And rather than by
            ' equality.
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open()
            End If
            Try
                ' Returns the number of rows deleted, which is 0 when no record has that Noid.
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' A connection the caller opened is left open, so several calls can share one open
                ' connection. Only a connection that started Closed is closed here, even when
                ' ExecuteNonQuery throws.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close()
                End If
            End Try
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, True)> _
        Public Overloads Overridable Function Insert(ByVal p1 As Global.System.Nullable(Of Integer), ByVal p2 As Global.System.Nullable(Of Date), ByVal p3 As String, ByVal p4 As String, ByVal p5 As String, ByVal p6 As Global.System.Nullable(Of Double), ByVal p7 As Global.System.Nullable(Of Integer), ByVal p8 As Global.System.Nullable(Of Integer)) As Integer
            ' Each nullable argument without a value, and each Nothing string, is sent as DBNull
            ' so the column stores NULL. An empty string is sent as an empty string, not NULL.
            If (p1.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(p1.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (p2.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(p2.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (p3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(p3, String)
            End If
            If (p4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(p4, String)
            End If
            If (p5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(p5, String)
            End If
            If (p6.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(p6.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (p7.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(p7.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (p8.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(p8.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            ' The same open-if-needed and restore-on-exit steps as Delete apply here.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open()
            End If
            Try
                ' Returns the number of rows inserted, 1 on success.
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close()
                End If
            End Try
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
        Public Overloads Overridable Function Update(ByVal p1 As Global.System.Nullable(Of Integer), ByVal p2 As Global.System.Nullable(Of Date), ByVal p3 As String, ByVal p4 As String, ByVal p5 As String, ByVal p6 As Global.System.Nullable(Of Double), ByVal p7 As Global.System.Nullable(Of Integer), ByVal p8 As Global.System.Nullable(Of Integer), ByVal p9 As Integer) As Integer
            ' p1 to p8 feed the SET columns in the same order as Insert, and p9 is the Noid of the
            ' record to change.
            If (p1.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(p1.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (p2.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(p2.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (p3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(p3, String)
            End If
            If (p4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(p4, String)
            End If
            If (p5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(p5, String)
            End If
            If (p6.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(p6.Value, Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (p7.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(p7.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (p8.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(p8.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            ' p9 is a plain Integer, so the key can never be NULL. When no record has that Noid,
            ' nothing changes and the result is 0.
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(p9, Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open()
            End If
            ' Returns the number of rows updated. The connection is restored in Finally as in
            ' Delete.
            Try
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close()
                End If
            End Try
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, False)> _
        Public Overloads Overridable Function BordroSil(ByVal pocketislemno As Global.System.Nullable(Of Integer)) As Integer
            ' Uses array entry 1, so calling this first may build the whole command array and the
            ' default connection.
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(1)
            If (pocketislemno.HasValue = True) Then
                command.Parameters(0).Value = CType(pocketislemno.Value, Integer)
            Else
                ' Under SQL's null comparison rules, PocketIslemNo = NULL matches no row, so a
                ' missing value deletes nothing and returns 0.
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            ' The result is declared outside Try so it can be returned after Finally has restored
            ' the connection state. If ExecuteNonQuery throws, the exception still propagates
            ' after that restore.
            Dim returnValue As Integer
            Try
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            ' The count covers every row with the given PocketIslemNo. For example, three rows
            ' sharing the value 7 give 3.
            Return returnValue
        End Function
    End Class

End Namespace

Namespace PocketDataSetTableAdapters

	<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
	Global.System.ComponentModel.DataObjectAttribute(true)>  _
	Public Class TBLKAMPANYATableAdapter
		Inherits Global.System.ComponentModel.Component
		
		Private WithEvents _adapter As Global.System.Data.SqlServerCe.SqlCeDataAdapter
		
		Private _connection As Global.System.Data.SqlServerCe.SqlCeConnection
		
		Private _commandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand
		
		Private _clearBeforeFill As Boolean
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub New()
			MyBase.New
			Me.ClearBeforeFill = true
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Private ReadOnly Property Adapter() As Global.System.Data.SqlServerCe.SqlCeDataAdapter
			Get
				If (Me._adapter Is Nothing) Then
					Me.InitAdapter
				End If
				Return Me._adapter
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Friend Property Connection() As Global.System.Data.SqlServerCe.SqlCeConnection
			Get
				If (Me._connection Is Nothing) Then
					Me.InitConnection
				End If
				Return Me._connection
			End Get
			Set
				Me._connection = value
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
				Do While (i < Me.CommandCollection.Length)
					If (Not (Me.CommandCollection(i)) Is Nothing) Then
						CType(Me.CommandCollection(i),Global.System.Data.SqlServerCe.SqlCeCommand).Connection = value
					End If
					i = (i + 1)
				Loop
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand()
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
			Me._adapter = New Global.System.Data.SqlServerCe.SqlCeDataAdapter()
			Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
			tableMapping.SourceTable = "Table"
			tableMapping.DataSetTable = "TBLKAMPANYA"
			tableMapping.ColumnMappings.Add("Noid", "Noid")
			tableMapping.ColumnMappings.Add("CariKodu", "CariKodu")
			tableMapping.ColumnMappings.Add("CariAdi", "CariAdi")
			tableMapping.ColumnMappings.Add("StokKodu", "StokKodu")
			tableMapping.ColumnMappings.Add("StokAdi", "StokAdi")
			tableMapping.ColumnMappings.Add("KampanyaKodu", "KampanyaKodu")
			tableMapping.ColumnMappings.Add("KampanyaAdi", "KampanyaAdi")
			tableMapping.ColumnMappings.Add("FiyatTipi", "FiyatTipi")
			tableMapping.ColumnMappings.Add("KdvHaricFiyat", "KdvHaricFiyat")
			tableMapping.ColumnMappings.Add("KdvDahilFiyat", "KdvDahilFiyat")
			tableMapping.ColumnMappings.Add("BaslangicTarihi", "BaslangicTarihi")
			tableMapping.ColumnMappings.Add("BitisTarihi", "BitisTarihi")
			tableMapping.ColumnMappings.Add("Aciklama1", "Aciklama1")
			tableMapping.ColumnMappings.Add("Aciklama2", "Aciklama2")
			tableMapping.ColumnMappings.Add("SiraNo", "SiraNo")
			tableMapping.ColumnMappings.Add("Iskonto1", "Iskonto1")
			tableMapping.ColumnMappings.Add("Iskonto2", "Iskonto2")
			tableMapping.ColumnMappings.Add("Iskonto3", "Iskonto3")
			tableMapping.ColumnMappings.Add("Iskonto4", "Iskonto4")
			Me._adapter.TableMappings.Add(tableMapping)
			Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
			Me._adapter.DeleteCommand.Connection = Me.Connection
			Me._adapter.DeleteCommand.CommandText = "DELETE FROM [TBLKAMPANYA] WHERE (([Noid] = @p1))"
			Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Noid", Global.System.Data.DataRowVersion.Original, Nothing))
			Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
			Me._adapter.InsertCommand.Connection = Me.Connection
			Me._adapter.InsertCommand.CommandText = "INSERT INTO [TBLKAMPANYA] ([CariKodu], [CariAdi], [StokKodu], [StokAdi], [Kampany"& _ 
				"aKodu], [KampanyaAdi], [FiyatTipi], [KdvHaricFiyat], [KdvDahilFiyat], [BaslangicTa"& _ 
				"rihi], [BitisTarihi], [Aciklama1], [Aciklama2], [SiraNo], [Iskonto1], [Iskonto2],"& _ 
				" [Iskonto3], [Iskonto4]) VALUES (@p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p1"& _ 
				"0, @p11, @p12, @p13, @p14, @p15, @p16, @p17, @p18)"
			Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CariKodu", DataRowVersion.Current, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p2", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CariAdi", DataRowVersion.Current, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p3", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "StokKodu", DataRowVersion.Current, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p4", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "StokAdi", DataRowVersion.Current, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p5", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "KampanyaKodu", DataRowVersion.Current, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p6", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "KampanyaAdi", DataRowVersion.Current, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p7", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "FiyatTipi", DataRowVersion.Current, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p8", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "KdvHaricFiyat", DataRowVersion.Current, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p9", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "KdvDahilFiyat", DataRowVersion.Current, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p10", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "BaslangicTarihi", DataRowVersion.Current, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p11", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "BitisTarihi", DataRowVersion.Current, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p12", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Aciklama1", DataRowVersion.Current, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p13", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Aciklama2", DataRowVersion.Current, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p14", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "SiraNo", DataRowVersion.Current, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p15", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Iskonto1", DataRowVersion.Current, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p16", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Iskonto2", DataRowVersion.Current, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p17", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Iskonto3", DataRowVersion.Current, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p18", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Iskonto4", DataRowVersion.Current, Nothing))
			Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
			Me._adapter.UpdateCommand.Connection = Me.Connection
			Me._adapter.UpdateCommand.CommandText = "UPDATE [TBLKAMPANYA] SET [CariKodu] = @p1, [CariAdi] = @p2, [StokKodu] = @p3, [St"& _ 
				"okAdi] = @p4, [KampanyaKodu] = @p5, [KampanyaAdi] = @p6, [FiyatTipi] = @p7, [KdvH"& _ 
				"aricFiyat] = @p8, [KdvDahilFiyat] = @p9, [BaslangicTarihi] = @p10, [BitisTarihi]"& _ 
				" = @p11, [Aciklama1] = @p12, [Aciklama2] = @p13, [SiraNo] = @p14, [Iskonto1] = @p"& _ 
				"15, [Iskonto2] = @p16, [Iskonto3] = @p17, [Iskonto4] = @p18 WHERE (([Noid] = @p19"& _ 
				"))"
			Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CariKodu", DataRowVersion.Current, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p2", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CariAdi", DataRowVersion.Current, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p3", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "StokKodu", DataRowVersion.Current, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p4", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "StokAdi", DataRowVersion.Current, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p5", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "KampanyaKodu", DataRowVersion.Current, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p6", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "KampanyaAdi", DataRowVersion.Current, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p7", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "FiyatTipi", DataRowVersion.Current, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p8", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "KdvHaricFiyat", DataRowVersion.Current, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p9", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "KdvDahilFiyat", DataRowVersion.Current, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p10", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "BaslangicTarihi", DataRowVersion.Current, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p11", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "BitisTarihi", DataRowVersion.Current, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p12", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Aciklama1", DataRowVersion.Current, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p13", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Aciklama2", DataRowVersion.Current, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p14", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "SiraNo", DataRowVersion.Current, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p15", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Iskonto1", DataRowVersion.Current, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p16", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Iskonto2", DataRowVersion.Current, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p17", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Iskonto3", DataRowVersion.Current, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p18", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Iskonto4", DataRowVersion.Current, Nothing))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p19", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Noid", Global.System.Data.DataRowVersion.Original, Nothing))
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Private Sub InitConnection()
			Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection()
			Me._connection.ConnectionString = ("Data Source ="& _ 
					Global.System.IO.Path.GetDirectoryName(Global.System.Reflection.Assembly.GetExecutingAssembly.GetName.CodeBase)&"\PocketData.sdf;")
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Private Sub InitCommandCollection()
			Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(0) {}
			Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand()
			Me._commandCollection(0).Connection = Me.Connection
			Me._commandCollection(0).CommandText = "SELECT [Noid], [CariKodu], [CariAdi], [StokKodu], [StokAdi], [KampanyaKodu], [Kam"& _ 
				"panyaAdi], [FiyatTipi], [KdvHaricFiyat], [KdvDahilFiyat], [BaslangicTarihi], [Bit"& _ 
				"isTarihi], [Aciklama1], [Aciklama2], [SiraNo], [Iskonto1], [Iskonto2], [Iskonto3]"& _ 
				", [Iskonto4] FROM [TBLKAMPANYA]"
			Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
		Public Overridable Overloads Function Fill(ByVal dataTable As Global.DalviNia.PocketDataSet.TBLKAMPANYADataTable) As Integer
			Me.Adapter.SelectCommand = Me.CommandCollection(0)
			If (Me.ClearBeforeFill = true) Then
				dataTable.Clear
			End If
			Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
			Return returnValue
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
		Public Overridable Overloads Function GetData() As Global.DalviNia.PocketDataSet.TBLKAMPANYADataTable
			Me.Adapter.SelectCommand = Me.CommandCollection(0)
			Dim dataTable As Global.DalviNia.PocketDataSet.TBLKAMPANYADataTable = New Global.DalviNia.PocketDataSet.TBLKAMPANYADataTable()
			Me.Adapter.Fill(dataTable)
			Return dataTable
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Overridable Overloads Function Update(ByVal dataTable As Global.DalviNia.PocketDataSet.TBLKAMPANYADataTable) As Integer
			Return Me.Adapter.Update(dataTable)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Overridable Overloads Function Update(ByVal dataSet As Global.DalviNia.PocketDataSet) As Integer
			Return Me.Adapter.Update(dataSet, "TBLKAMPANYA")
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
			Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Overridable Overloads Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
			Return Me.Adapter.Update(dataRows)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
		Public Overridable Overloads Function Delete(ByVal p1 As Integer) As Integer
			Me.Adapter.DeleteCommand.Parameters(0).Value = CType(p1,Integer)
			Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
			If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
						<> Global.System.Data.ConnectionState.Open) Then
				Me.Adapter.DeleteCommand.Connection.Open
			End If
			Try 
				Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
				Return returnValue
			Finally
				If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
					Me.Adapter.DeleteCommand.Connection.Close
				End If
			End Try
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
		Public Overridable Overloads Function Insert(ByVal p1 As String, ByVal p2 As String, ByVal p3 As String, ByVal p4 As String, ByVal p5 As String, ByVal p6 As String, ByVal p7 As String, ByVal p8 As Global.System.Nullable(Of Double), ByVal p9 As Global.System.Nullable(Of Double), ByVal p10 As Global.System.Nullable(Of Date), ByVal p11 As Global.System.Nullable(Of Date), ByVal p12 As String, ByVal p13 As String, ByVal p14 As Global.System.Nullable(Of Integer), ByVal p15 As Global.System.Nullable(Of Double), ByVal p16 As Global.System.Nullable(Of Double), ByVal p17 As Global.System.Nullable(Of Double), ByVal p18 As Global.System.Nullable(Of Double)) As Integer
			If (p1 Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(0).Value = CType(p1,String)
			End If
			If (p2 Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(1).Value = CType(p2,String)
			End If
			If (p3 Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(2).Value = CType(p3,String)
			End If
			If (p4 Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(3).Value = CType(p4,String)
			End If
			If (p5 Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(4).Value = CType(p5,String)
			End If
			If (p6 Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(5).Value = CType(p6,String)
			End If
			If (p7 Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(6).Value = CType(p7,String)
			End If
			If (p8.HasValue = true) Then
				Me.Adapter.InsertCommand.Parameters(7).Value = CType(p8.Value,Double)
			Else
				Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
			End If
			If (p9.HasValue = true) Then
				Me.Adapter.InsertCommand.Parameters(8).Value = CType(p9.Value,Double)
			Else
				Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
			End If
			If (p10.HasValue = true) Then
				Me.Adapter.InsertCommand.Parameters(9).Value = CType(p10.Value,Date)
			Else
				Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
			End If
			If (p11.HasValue = true) Then
				Me.Adapter.InsertCommand.Parameters(10).Value = CType(p11.Value,Date)
			Else
				Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
			End If
			If (p12 Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(11).Value = CType(p12,String)
			End If
			If (p13 Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(12).Value = CType(p13,String)
			End If
			If (p14.HasValue = true) Then
				Me.Adapter.InsertCommand.Parameters(13).Value = CType(p14.Value,Integer)
			Else
				Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
			End If
			If (p15.HasValue = true) Then
				Me.Adapter.InsertCommand.Parameters(14).Value = CType(p15.Value,Double)
			Else
				Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
			End If
			If (p16.HasValue = true) Then
				Me.Adapter.InsertCommand.Parameters(15).Value = CType(p16.Value,Double)
			Else
				Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
			End If
			If (p17.HasValue = true) Then
				Me.Adapter.InsertCommand.Parameters(16).Value = CType(p17.Value,Double)
			Else
				Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
			End If
			If (p18.HasValue = true) Then
				Me.Adapter.InsertCommand.Parameters(17).Value = CType(p18.Value,Double)
			Else
				Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
			End If
			Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
			If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
						<> Global.System.Data.ConnectionState.Open) Then
				Me.Adapter.InsertCommand.Connection.Open
			End If
			Try 
				Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
				Return returnValue
			Finally
				If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
					Me.Adapter.InsertCommand.Connection.Close
				End If
			End Try
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
		Public Overridable Overloads Function Update(ByVal p1 As String, ByVal p2 As String, ByVal p3 As String, ByVal p4 As String, ByVal p5 As String, ByVal p6 As String, ByVal p7 As String, ByVal p8 As Global.System.Nullable(Of Double), ByVal p9 As Global.System.Nullable(Of Double), ByVal p10 As Global.System.Nullable(Of Date), ByVal p11 As Global.System.Nullable(Of Date), ByVal p12 As String, ByVal p13 As String, ByVal p14 As Global.System.Nullable(Of Integer), ByVal p15 As Global.System.Nullable(Of Double), ByVal p16 As Global.System.Nullable(Of Double), ByVal p17 As Global.System.Nullable(Of Double), ByVal p18 As Global.System.Nullable(Of Double), ByVal p19 As Integer) As Integer
			If (p1 Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(0).Value = CType(p1,String)
			End If
			If (p2 Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(1).Value = CType(p2,String)
			End If
			If (p3 Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(2).Value = CType(p3,String)
			End If
			If (p4 Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(3).Value = CType(p4,String)
			End If
			If (p5 Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(4).Value = CType(p5,String)
			End If
			If (p6 Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(5).Value = CType(p6,String)
			End If
			If (p7 Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(6).Value = CType(p7,String)
			End If
			If (p8.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(7).Value = CType(p8.Value,Double)
			Else
				Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
			End If
			If (p9.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(8).Value = CType(p9.Value,Double)
			Else
				Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
			End If
			If (p10.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(9).Value = CType(p10.Value,Date)
			Else
				Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
			End If
			If (p11.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(10).Value = CType(p11.Value,Date)
			Else
				Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
			End If
			If (p12 Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(11).Value = CType(p12,String)
			End If
			If (p13 Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(12).Value = CType(p13,String)
			End If
			If (p14.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(13).Value = CType(p14.Value,Integer)
			Else
				Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
			End If
			If (p15.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(14).Value = CType(p15.Value,Double)
			Else
				Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
			End If
			If (p16.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(15).Value = CType(p16.Value,Double)
			Else
				Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
			End If
			If (p17.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(16).Value = CType(p17.Value,Double)
			Else
				Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
			End If
			If (p18.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(17).Value = CType(p18.Value,Double)
			Else
				Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
			End If
			Me.Adapter.UpdateCommand.Parameters(18).Value = CType(p19,Integer)
			Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
			If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
						<> Global.System.Data.ConnectionState.Open) Then
				Me.Adapter.UpdateCommand.Connection.Open
			End If
			Try 
				Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
				Return returnValue
			Finally
				If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
					Me.Adapter.UpdateCommand.Connection.Close
				End If
			End Try
		End Function
	End Class
End Namespace

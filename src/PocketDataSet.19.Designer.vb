Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLYAZICIUSTTASARIMDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLYAZICIUSTTASARIMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B15BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB15Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B1BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB1Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B2BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB2Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B3BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB3Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B4BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB4Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B5BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB5Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B6BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB6Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B7BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB7Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B8BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB8Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B9BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB9Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B10BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB10Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B11BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB11Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B12BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB12Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B13BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB13Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B14BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB14Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B15BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB15Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B1BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB1BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B2BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB2BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B3BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB3BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B4BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB4BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B5BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB5BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B6BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB6BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B7BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB7BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B8BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB8BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B9BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB9BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B10BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB10BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B11BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB11BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B12BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB12BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B13BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB13BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B14BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB14BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B15BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB15BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B1VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB1Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B2VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB2Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B3VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB3Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B4VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB4Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B5VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB5Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B6VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB6Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B7VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB7Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B8VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB8Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B9VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB9Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B10VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB10Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B11VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB11Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B12VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB12Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B13VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB13Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B14VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB14Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B15VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB15Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B1VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB1VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B2VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB2VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B3VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB3VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B4VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB4VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B5VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB5VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B6VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB6VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B7VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB7VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B8VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB8VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B9VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB9VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B10VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB10VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B11VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB11VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B12VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB12VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B13VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB13VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B14VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB14VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B15VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB15VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BlokArasiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlokArasi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B16BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB16Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B17BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB17Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B18BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB18Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B19BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB19Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B20BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB20Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B21BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB21Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B22BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB22Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B23BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB23Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B24BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB24Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B25BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB25Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B26BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB26Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B27BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB27Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B28BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB28Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B29BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB29Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B30BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB30Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B16BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB16Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B17BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB17Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B18BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB18Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B19BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB19Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B20BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB20Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B21BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB21Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B22BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB22Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B23BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB23Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B24BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB24Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B25BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB25Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B26BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB26Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B27BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB27Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B28BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB28Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B29BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB29Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B30BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB30Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B16BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB16BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B17BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB17BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B18BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB18BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B19BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB19BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B20BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB20BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B21BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB21BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B22BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB22BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B23BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB23BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B24BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB24BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B25BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB25BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B26BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB26BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B27BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB27BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B28BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB28BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B29BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB29BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B30BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB30BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B16VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB16Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B17VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB17Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B18VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB18Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B19VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB19Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B20VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB20Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B21VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB21Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B22VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB22Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B23VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB23Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B24VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB24Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B25VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB25Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B26VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB26Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B27VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB27Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B28VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB28Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B29VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB29Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B30VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB30Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B16VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB16VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B17VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB17VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B18VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB18VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B19VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB19VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B20VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB20VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B21VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB21VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B22VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB22VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B23VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB23VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B24VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB24VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B25VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB25VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B26VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB26VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B27VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB27VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B28VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB28VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B29VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB29VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B30VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB30VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UstBlokArasiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUstBlokArasi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UstBlokSayisiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUstBlokSayisi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBLYAZICIUSTTASARIMRow
            Get
                Return CType(Me.Rows(index),TBLYAZICIUSTTASARIMRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTBLYAZICIUSTTASARIMRow(ByVal row As TBLYAZICIUSTTASARIMRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLYAZICIALTTASARIMDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLYAZICIALTTASARIMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNoid = New Global.System.Data.DataColumn("Noid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoid)
            Me.columnTasarimNo = New Global.System.Data.DataColumn("TasarimNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTasarimNo)
            Me.columnSayfaAltBosluk = New Global.System.Data.DataColumn("SayfaAltBosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSayfaAltBosluk)
            Me.columnA1Bosluk = New Global.System.Data.DataColumn("A1Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA1Bosluk)
            Me.columnA2Bosluk = New Global.System.Data.DataColumn("A2Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA2Bosluk)
            Me.columnA3Bosluk = New Global.System.Data.DataColumn("A3Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA3Bosluk)
            Me.columnA4Bosluk = New Global.System.Data.DataColumn("A4Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA4Bosluk)
            Me.columnA5Bosluk = New Global.System.Data.DataColumn("A5Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA5Bosluk)
            Me.columnA6Bosluk = New Global.System.Data.DataColumn("A6Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA6Bosluk)
            Me.columnA7Bosluk = New Global.System.Data.DataColumn("A7Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA7Bosluk)
            Me.columnA8Bosluk = New Global.System.Data.DataColumn("A8Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA8Bosluk)
            Me.columnA9Bosluk = New Global.System.Data.DataColumn("A9Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA9Bosluk)
            Me.columnA10Bosluk = New Global.System.Data.DataColumn("A10Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA10Bosluk)
            Me.columnA1Baslik = New Global.System.Data.DataColumn("A1Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA1Baslik)
            Me.columnA2Baslik = New Global.System.Data.DataColumn("A2Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA2Baslik)
            Me.columnA3Baslik = New Global.System.Data.DataColumn("A3Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA3Baslik)
            Me.columnA4Baslik = New Global.System.Data.DataColumn("A4Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA4Baslik)
            Me.columnA5Baslik = New Global.System.Data.DataColumn("A5Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA5Baslik)
            Me.columnA6Baslik = New Global.System.Data.DataColumn("A6Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA6Baslik)
            Me.columnA7Baslik = New Global.System.Data.DataColumn("A7Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA7Baslik)
            Me.columnA8Baslik = New Global.System.Data.DataColumn("A8Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA8Baslik)
            Me.columnA9Baslik = New Global.System.Data.DataColumn("A9Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA9Baslik)
            Me.columnA10Baslik = New Global.System.Data.DataColumn("A10Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA10Baslik)
            Me.columnA1BaslikUzunluk = New Global.System.Data.DataColumn("A1BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA1BaslikUzunluk)
            Me.columnA2BaslikUzunluk = New Global.System.Data.DataColumn("A2BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA2BaslikUzunluk)
            Me.columnA3BaslikUzunluk = New Global.System.Data.DataColumn("A3BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA3BaslikUzunluk)
            Me.columnA4BaslikUzunluk = New Global.System.Data.DataColumn("A4BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA4BaslikUzunluk)
            Me.columnA5BaslikUzunluk = New Global.System.Data.DataColumn("A5BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA5BaslikUzunluk)
            Me.columnA6BaslikUzunluk = New Global.System.Data.DataColumn("A6BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA6BaslikUzunluk)
            Me.columnA7BaslikUzunluk = New Global.System.Data.DataColumn("A7BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA7BaslikUzunluk)
            Me.columnA8BaslikUzunluk = New Global.System.Data.DataColumn("A8BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA8BaslikUzunluk)
            Me.columnA9BaslikUzunluk = New Global.System.Data.DataColumn("A9BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA9BaslikUzunluk)
            Me.columnA10BaslikUzunluk = New Global.System.Data.DataColumn("A10BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA10BaslikUzunluk)
            Me.columnA1Veri = New Global.System.Data.DataColumn("A1Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA1Veri)
            Me.columnA2Veri = New Global.System.Data.DataColumn("A2Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA2Veri)
            Me.columnA3Veri = New Global.System.Data.DataColumn("A3Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA3Veri)
            Me.columnA4Veri = New Global.System.Data.DataColumn("A4Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA4Veri)
            Me.columnA5Veri = New Global.System.Data.DataColumn("A5Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA5Veri)
            Me.columnA6Veri = New Global.System.Data.DataColumn("A6Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA6Veri)
            Me.columnA7Veri = New Global.System.Data.DataColumn("A7Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA7Veri)
            Me.columnA8Veri = New Global.System.Data.DataColumn("A8Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA8Veri)
            Me.columnA9Veri = New Global.System.Data.DataColumn("A9Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA9Veri)
            Me.columnA10Veri = New Global.System.Data.DataColumn("A10Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA10Veri)
            Me.columnA1VeriUzunluk = New Global.System.Data.DataColumn("A1VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA1VeriUzunluk)
            Me.columnA2VeriUzunluk = New Global.System.Data.DataColumn("A2VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA2VeriUzunluk)
            Me.columnA3VeriUzunluk = New Global.System.Data.DataColumn("A3VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA3VeriUzunluk)
            Me.columnA4VeriUzunluk = New Global.System.Data.DataColumn("A4VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA4VeriUzunluk)
            Me.columnA5VeriUzunluk = New Global.System.Data.DataColumn("A5VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA5VeriUzunluk)
            Me.columnA6VeriUzunluk = New Global.System.Data.DataColumn("A6VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA6VeriUzunluk)
            Me.columnA7VeriUzunluk = New Global.System.Data.DataColumn("A7VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA7VeriUzunluk)
            Me.columnA8VeriUzunluk = New Global.System.Data.DataColumn("A8VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA8VeriUzunluk)
            Me.columnA9VeriUzunluk = New Global.System.Data.DataColumn("A9VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA9VeriUzunluk)
            Me.columnA10VeriUzunluk = New Global.System.Data.DataColumn("A10VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA10VeriUzunluk)
            Me.columnA11Bosluk = New Global.System.Data.DataColumn("A11Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA11Bosluk)
            Me.columnA12Bosluk = New Global.System.Data.DataColumn("A12Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA12Bosluk)
            Me.columnA13Bosluk = New Global.System.Data.DataColumn("A13Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA13Bosluk)
            Me.columnA14Bosluk = New Global.System.Data.DataColumn("A14Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA14Bosluk)
            Me.columnA15Bosluk = New Global.System.Data.DataColumn("A15Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA15Bosluk)
            Me.columnA16Bosluk = New Global.System.Data.DataColumn("A16Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA16Bosluk)
            Me.columnA17Bosluk = New Global.System.Data.DataColumn("A17Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA17Bosluk)
            Me.columnA18Bosluk = New Global.System.Data.DataColumn("A18Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA18Bosluk)
            Me.columnA19Bosluk = New Global.System.Data.DataColumn("A19Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA19Bosluk)
            Me.columnA20Bosluk = New Global.System.Data.DataColumn("A20Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA20Bosluk)
            Me.columnA21Bosluk = New Global.System.Data.DataColumn("A21Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA21Bosluk)
            Me.columnA22Bosluk = New Global.System.Data.DataColumn("A22Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA22Bosluk)
            Me.columnA23Bosluk = New Global.System.Data.DataColumn("A23Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA23Bosluk)
            Me.columnA24Bosluk = New Global.System.Data.DataColumn("A24Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA24Bosluk)
            Me.columnA25Bosluk = New Global.System.Data.DataColumn("A25Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA25Bosluk)
            Me.columnA11Baslik = New Global.System.Data.DataColumn("A11Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA11Baslik)
            Me.columnA12Baslik = New Global.System.Data.DataColumn("A12Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA12Baslik)
            Me.columnA13Baslik = New Global.System.Data.DataColumn("A13Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA13Baslik)
            Me.columnA14Baslik = New Global.System.Data.DataColumn("A14Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA14Baslik)
            Me.columnA15Baslik = New Global.System.Data.DataColumn("A15Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA15Baslik)
            Me.columnA16Baslik = New Global.System.Data.DataColumn("A16Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA16Baslik)
            Me.columnA17Baslik = New Global.System.Data.DataColumn("A17Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA17Baslik)
            Me.columnA18Baslik = New Global.System.Data.DataColumn("A18Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA18Baslik)
            Me.columnA19Baslik = New Global.System.Data.DataColumn("A19Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA19Baslik)
            Me.columnA20Baslik = New Global.System.Data.DataColumn("A20Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA20Baslik)
            Me.columnA21Baslik = New Global.System.Data.DataColumn("A21Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA21Baslik)
            Me.columnA22Baslik = New Global.System.Data.DataColumn("A22Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA22Baslik)
            Me.columnA23Baslik = New Global.System.Data.DataColumn("A23Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA23Baslik)
            Me.columnA24Baslik = New Global.System.Data.DataColumn("A24Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA24Baslik)
            Me.columnA25Baslik = New Global.System.Data.DataColumn("A25Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA25Baslik)
            Me.columnA11BaslikUzunluk = New Global.System.Data.DataColumn("A11BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA11BaslikUzunluk)
            Me.columnA12BaslikUzunluk = New Global.System.Data.DataColumn("A12BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA12BaslikUzunluk)
            Me.columnA13BaslikUzunluk = New Global.System.Data.DataColumn("A13BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA13BaslikUzunluk)
            Me.columnA14BaslikUzunluk = New Global.System.Data.DataColumn("A14BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA14BaslikUzunluk)
            Me.columnA15BaslikUzunluk = New Global.System.Data.DataColumn("A15BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA15BaslikUzunluk)
            Me.columnA16BaslikUzunluk = New Global.System.Data.DataColumn("A16BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA16BaslikUzunluk)
            Me.columnA17BaslikUzunluk = New Global.System.Data.DataColumn("A17BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA17BaslikUzunluk)
            Me.columnA18BaslikUzunluk = New Global.System.Data.DataColumn("A18BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA18BaslikUzunluk)
            Me.columnA19BaslikUzunluk = New Global.System.Data.DataColumn("A19BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA19BaslikUzunluk)
            Me.columnA20BaslikUzunluk = New Global.System.Data.DataColumn("A20BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA20BaslikUzunluk)
            Me.columnA21BaslikUzunluk = New Global.System.Data.DataColumn("A21BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA21BaslikUzunluk)
            Me.columnA22BaslikUzunluk = New Global.System.Data.DataColumn("A22BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA22BaslikUzunluk)
            Me.columnA23BaslikUzunluk = New Global.System.Data.DataColumn("A23BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA23BaslikUzunluk)
            Me.columnA24BaslikUzunluk = New Global.System.Data.DataColumn("A24BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA24BaslikUzunluk)
            Me.columnA25BaslikUzunluk = New Global.System.Data.DataColumn("A25BaslikUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA25BaslikUzunluk)
            Me.columnA11Veri = New Global.System.Data.DataColumn("A11Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA11Veri)
            Me.columnA12Veri = New Global.System.Data.DataColumn("A12Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA12Veri)
            Me.columnA13Veri = New Global.System.Data.DataColumn("A13Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA13Veri)
            Me.columnA14Veri = New Global.System.Data.DataColumn("A14Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA14Veri)
            Me.columnA15Veri = New Global.System.Data.DataColumn("A15Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA15Veri)
            Me.columnA16Veri = New Global.System.Data.DataColumn("A16Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA16Veri)
            Me.columnA17Veri = New Global.System.Data.DataColumn("A17Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA17Veri)
            Me.columnA18Veri = New Global.System.Data.DataColumn("A18Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA18Veri)
            Me.columnA19Veri = New Global.System.Data.DataColumn("A19Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA19Veri)
            Me.columnA20Veri = New Global.System.Data.DataColumn("A20Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA20Veri)
            Me.columnA21Veri = New Global.System.Data.DataColumn("A21Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA21Veri)
            Me.columnA22Veri = New Global.System.Data.DataColumn("A22Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA22Veri)
            Me.columnA23Veri = New Global.System.Data.DataColumn("A23Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA23Veri)
            Me.columnA24Veri = New Global.System.Data.DataColumn("A24Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA24Veri)
            Me.columnA25Veri = New Global.System.Data.DataColumn("A25Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA25Veri)
            Me.columnA11VeriUzunluk = New Global.System.Data.DataColumn("A11VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA11VeriUzunluk)
            Me.columnA12VeriUzunluk = New Global.System.Data.DataColumn("A12VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA12VeriUzunluk)
            Me.columnA13VeriUzunluk = New Global.System.Data.DataColumn("A13VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA13VeriUzunluk)
            Me.columnA14VeriUzunluk = New Global.System.Data.DataColumn("A14VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA14VeriUzunluk)
            Me.columnA15VeriUzunluk = New Global.System.Data.DataColumn("A15VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA15VeriUzunluk)
            Me.columnA16VeriUzunluk = New Global.System.Data.DataColumn("A16VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA16VeriUzunluk)
            Me.columnA17VeriUzunluk = New Global.System.Data.DataColumn("A17VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA17VeriUzunluk)
            Me.columnA18VeriUzunluk = New Global.System.Data.DataColumn("A18VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA18VeriUzunluk)
            Me.columnA19VeriUzunluk = New Global.System.Data.DataColumn("A19VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA19VeriUzunluk)
            Me.columnA20VeriUzunluk = New Global.System.Data.DataColumn("A20VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA20VeriUzunluk)
            Me.columnA21VeriUzunluk = New Global.System.Data.DataColumn("A21VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA21VeriUzunluk)
            Me.columnA22VeriUzunluk = New Global.System.Data.DataColumn("A22VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA22VeriUzunluk)
            Me.columnA23VeriUzunluk = New Global.System.Data.DataColumn("A23VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA23VeriUzunluk)
            Me.columnA24VeriUzunluk = New Global.System.Data.DataColumn("A24VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA24VeriUzunluk)
            Me.columnA25VeriUzunluk = New Global.System.Data.DataColumn("A25VeriUzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA25VeriUzunluk)
            Me.columnAltBlokBosluk = New Global.System.Data.DataColumn("AltBlokBosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltBlokBosluk)
            Me.columnAltBlokSayisi = New Global.System.Data.DataColumn("AltBlokSayisi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltBlokSayisi)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNoid}, true))
            Me.columnNoid.AutoIncrement = true
            Me.columnNoid.AutoIncrementSeed = -1
            Me.columnNoid.AutoIncrementStep = -1
            Me.columnNoid.AllowDBNull = false
            Me.columnNoid.ReadOnly = true
            Me.columnNoid.Unique = true
            Me.columnA1Baslik.MaxLength = 15
            Me.columnA2Baslik.MaxLength = 15
            Me.columnA3Baslik.MaxLength = 15
            Me.columnA4Baslik.MaxLength = 15
            Me.columnA5Baslik.MaxLength = 15
            Me.columnA6Baslik.MaxLength = 15
            Me.columnA7Baslik.MaxLength = 15
            Me.columnA8Baslik.MaxLength = 15
            Me.columnA9Baslik.MaxLength = 15
            Me.columnA10Baslik.MaxLength = 15
            Me.columnA1Veri.MaxLength = 15
            Me.columnA2Veri.MaxLength = 15
            Me.columnA3Veri.MaxLength = 15
            Me.columnA4Veri.MaxLength = 15
            Me.columnA5Veri.MaxLength = 15
            Me.columnA6Veri.MaxLength = 15
            Me.columnA7Veri.MaxLength = 15
            Me.columnA8Veri.MaxLength = 15
            Me.columnA9Veri.MaxLength = 15
            Me.columnA10Veri.MaxLength = 15
            Me.columnA11Baslik.MaxLength = 15
            Me.columnA12Baslik.MaxLength = 15
            Me.columnA13Baslik.MaxLength = 15
            Me.columnA14Baslik.MaxLength = 15
            Me.columnA15Baslik.MaxLength = 15
            Me.columnA16Baslik.MaxLength = 15
            Me.columnA17Baslik.MaxLength = 15
            Me.columnA18Baslik.MaxLength = 15
            Me.columnA19Baslik.MaxLength = 15
            Me.columnA20Baslik.MaxLength = 15
            Me.columnA21Baslik.MaxLength = 15
            Me.columnA22Baslik.MaxLength = 15
            Me.columnA23Baslik.MaxLength = 15
            Me.columnA24Baslik.MaxLength = 15
            Me.columnA25Baslik.MaxLength = 15
            Me.columnA11Veri.MaxLength = 15
            Me.columnA12Veri.MaxLength = 15
            Me.columnA13Veri.MaxLength = 15
            Me.columnA14Veri.MaxLength = 15
            Me.columnA15Veri.MaxLength = 15
            Me.columnA16Veri.MaxLength = 15
            Me.columnA17Veri.MaxLength = 15
            Me.columnA18Veri.MaxLength = 15
            Me.columnA19Veri.MaxLength = 15
            Me.columnA20Veri.MaxLength = 15
            Me.columnA21Veri.MaxLength = 15
            Me.columnA22Veri.MaxLength = 15
            Me.columnA23Veri.MaxLength = 15
            Me.columnA24Veri.MaxLength = 15
            Me.columnA25Veri.MaxLength = 15
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTBLYAZICIALTTASARIMRow() As TBLYAZICIALTTASARIMRow
            Return CType(Me.NewRow,TBLYAZICIALTTASARIMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBLYAZICIALTTASARIMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBLYAZICIALTTASARIMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TBLYAZICIALTTASARIMRowChangedEvent) Is Nothing) Then
                RaiseEvent TBLYAZICIALTTASARIMRowChanged(Me, New TBLYAZICIALTTASARIMRowChangeEvent(CType(e.Row,TBLYAZICIALTTASARIMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TBLYAZICIALTTASARIMRowChangingEvent) Is Nothing) Then
                RaiseEvent TBLYAZICIALTTASARIMRowChanging(Me, New TBLYAZICIALTTASARIMRowChangeEvent(CType(e.Row,TBLYAZICIALTTASARIMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TBLYAZICIALTTASARIMRowDeletedEvent) Is Nothing) Then
                RaiseEvent TBLYAZICIALTTASARIMRowDeleted(Me, New TBLYAZICIALTTASARIMRowChangeEvent(CType(e.Row,TBLYAZICIALTTASARIMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TBLYAZICIALTTASARIMRowDeletingEvent) Is Nothing) Then
                RaiseEvent TBLYAZICIALTTASARIMRowDeleting(Me, New TBLYAZICIALTTASARIMRowChangeEvent(CType(e.Row,TBLYAZICIALTTASARIMRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class

Namespace PocketDataSetTableAdapters
    Partial Public Class TBLSTOKKARTLARITableAdapter
        Inherits System.ComponentModel.Component
        Public Property ClearBeforeFill As Boolean = True
        Public Function Fill(ParamArray ByVal a() As Object) As Integer
            Return 0
        End Function
        Public Function GonderimSifirla(ParamArray ByVal a() As Object) As Integer
            Return 0
        End Function
        Public Function KampanyaVarmi(ParamArray ByVal a() As Object) As Integer
            Return 0
        End Function
        Public Function KampanyaliUrunlerGetir(ParamArray ByVal a() As Object) As Integer
            Return 0
        End Function
        Public Function StokGetir(ParamArray ByVal a() As Object) As Integer
            Return 0
        End Function
        Public Function StokGetir15Adet(ParamArray ByVal a() As Object) As Integer
            Return 0
        End Function
        Public Function StokGetirAktarilanlar(ParamArray ByVal a() As Object) As Integer
            Return 0
        End Function
        Public Function StokGetirBarkod1(ParamArray ByVal a() As Object) As Integer
            Return 0
        End Function
        Public Function StokGetirBarkod2(ParamArray ByVal a() As Object) As Integer
            Return 0
        End Function
        Public Function StokGetirBarkod3(ParamArray ByVal a() As Object) As Integer
            Return 0
        End Function
        Public Function StokGetirBarkod4(ParamArray ByVal a() As Object) As Integer
            Return 0
        End Function
        Public Function StokKartlariSil(ParamArray ByVal a() As Object) As Integer
            Return 0
        End Function
        Public Function Update(ParamArray ByVal a() As Object) As Integer
            Return 0
        End Function
    End Class
End Namespace

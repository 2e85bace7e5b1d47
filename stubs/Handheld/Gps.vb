' Stand-in for the GPS receiver (the Windows Mobile SDK's Microsoft.WindowsMobile.Samples.Location
' library). There is no receiver here: the position comes from the setting DALVINIA_GPS, an
' environment variable holding "latitude,longitude" in decimal degrees. With no setting the device
' stays closed, as a handheld without a fix does.
Namespace Microsoft.WindowsMobile.Samples.Location

    Public Class DegreesMinutesSeconds
        Public ReadOnly Degrees As Integer
        Public ReadOnly Minutes As Integer
        Public ReadOnly Seconds As Double

        Public Sub New(ByVal decimalDegrees As Double)
            Dim rest As Double = Math.Abs(decimalDegrees)
            Degrees = CInt(Math.Truncate(rest)) * Math.Sign(decimalDegrees)
            rest = (rest - Math.Truncate(rest)) * 60
            Minutes = CInt(Math.Truncate(rest))
            Seconds = (rest - Minutes) * 60
        End Sub

        Public Overrides Function ToString() As String
            Return Degrees & "d " & Minutes & "' " & Seconds.ToString("0.000", Globalization.CultureInfo.InvariantCulture) & """"
        End Function
    End Class

    Public Class GpsPosition
        Private ReadOnly _latitude As Double
        Private ReadOnly _longitude As Double

        Public Sub New(ByVal latitude As Double, ByVal longitude As Double)
            _latitude = latitude
            _longitude = longitude
        End Sub

        Public ReadOnly Property LatitudeInDegreesMinutesSeconds() As DegreesMinutesSeconds
            Get
                Return New DegreesMinutesSeconds(_latitude)
            End Get
        End Property

        Public ReadOnly Property LongitudeInDegreesMinutesSeconds() As DegreesMinutesSeconds
            Get
                Return New DegreesMinutesSeconds(_longitude)
            End Get
        End Property
    End Class

    Public Class Gps
        Private _opened As Boolean

        Private Shared Function Setting() As String()
            Dim value As String = Environment.GetEnvironmentVariable("DALVINIA_GPS")
            If String.IsNullOrEmpty(value) Then Return Nothing
            Dim parts As String() = value.Split(","c)
            If parts.Length <> 2 Then Return Nothing
            Return parts
        End Function

        Public Sub Open()
            _opened = Setting() IsNot Nothing
        End Sub

        Public Sub Close()
            _opened = False
        End Sub

        Public ReadOnly Property Opened() As Boolean
            Get
                Return _opened
            End Get
        End Property

        ''' <summary>
        ''' Unlike the SDK sample, whose GetPosition gives null while the device is not open, this
        ''' one ignores Opened and reads DALVINIA_GPS again on each call, so a position still comes
        ''' back after Close; a part that is not a number throws.
        ''' </summary>
        Public Function GetPosition() As GpsPosition
            Dim parts As String() = Setting()
            If parts Is Nothing Then Return Nothing
            Dim inv As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture
            Return New GpsPosition(Double.Parse(parts(0).Trim(), inv), Double.Parse(parts(1).Trim(), inv))
        End Function
    End Class
End Namespace

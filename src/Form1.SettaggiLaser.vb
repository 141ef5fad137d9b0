' Exposes the laser device's settings as .NET objects, with every value reached through
' AT.RDW_Command using a read (R) or write (W) command plus a numeric address.
' profiloAttivazioneLaser mirrors one packed bit field at address 2521: LoadParametri unpacks it
' into flags, callers edit the flags in memory, and SalvaParametri repacks them and writes them
' back, so LoadParametri should run first. Most settaggiLaser properties are live: each Get or Set
' is a device round trip. Its relay and ETS configuration values are cached instead, filled by
' loadParametri and sent by writeParametri.
Partial Public Class Form1

#Region "settaggilaser"

    ''' <summary>
    ''' Holds the six flags packed into the byte at address 2521, one bit each: bit 0 optionOn, bit
    ''' 1 IP1, bit 2 IP2, bit 3 IN1, bit 4 IN2, bit 5 LaserInOut.
    ''' </summary>
    Public Class profiloAttivazioneLaser
        Private _optionOn As Boolean
        Private _IP1 As Boolean
        Private _IP2 As Boolean
        Private _IN1 As Boolean
        Private _IN2 As Boolean
        ''' <summary>
        ''' Starts as the Boolean False; LoadParametri stores a Boolean and the setter stores a
        ''' String, so the getter's CStr returns "True"/"False" or whatever text was last assigned.
        ''' SalvaParametri does not use this field.
        ''' </summary>
        Private _LaserInOut As Object = False
        Private numero As Integer
        ''' <summary>
        ''' Decimal text of the whole packed byte, as last read by LoadParametri or written by
        ''' SalvaParametri.
        ''' </summary>
        Public _stringa As String

        ''' <summary>
        ''' These flag setters change only the local field; nothing reaches the device until
        ''' SalvaParametri runs.
        ''' </summary>
        Public Property optionOn As Boolean
            Get
                Return _optionOn
            End Get
            Set(value As Boolean)
                _optionOn = value
            End Set
        End Property

        Public Property IP1 As Boolean
            Get
                Return _IP1
            End Get
            Set(value As Boolean)
                _IP1 = value
            End Set
        End Property

        Public Property IP2 As Boolean
            Get
                Return _IP2
            End Get
            Set(value As Boolean)
                _IP2 = value
            End Set
        End Property

        Public Property IN1 As Boolean
            Get
                Return _IN1
            End Get
            Set(value As Boolean)
                _IN1 = value
            End Set
        End Property

        Public Property IN2 As Boolean
            Get
                Return _IN2
            End Get
            Set(value As Boolean)
                _IN2 = value
            End Set
        End Property

        Public Property LaserInOut As String
            Get
                Return CStr(_LaserInOut)
            End Get
            Set(value As String)
                _LaserInOut = value
            End Set
        End Property

        Public Property StringaByteConf As String
            Get
                Return _stringa
            End Get
            Set(value As String)
                _stringa = value
            End Set
        End Property

        Public Sub New(x As Integer)
            numero = x
        End Sub

        Public Sub LoadParametri()
            ' No Try here: a non-numeric reply makes CLng throw to the caller, leaving every flag
            ' unchanged because the conversion fails before the first assignment.
            Me.StringaByteConf = AT.RDW_Command("R07 2521")
            Dim stringa As String = Me.StringaByteConf
            ' Each flag is bit n of the reply, found by shifting right n and masking with 1. A
            ' reply of "37" (100101 in binary) sets optionOn, IP2 and LaserInOut and clears the
            ' rest.
            _optionOn = CBool((CLng(stringa) >> 0) And 1)
            _IP1 = CBool((CLng(stringa) >> 1) And 1)
            _IP2 = CBool((CLng(stringa) >> 2) And 1)
            _IN1 = CBool((CLng(stringa) >> 3) And 1)
            _IN2 = CBool((CLng(stringa) >> 4) And 1)
            _LaserInOut = CBool((CLng(stringa) >> 5) And 1)
        End Sub

        Public Sub SalvaParametri()
            Try
                Dim reserved As Boolean
                Dim dato As Integer = 0
                ' Bit 5 is read fresh from the device so the write keeps the device's current
                ' value for that bit whatever LaserInOut holds locally.
                reserved = CBool((CLng(AT.RDW_Command("R07 2521")) >> 5) And 1)
                ' CInt(True) is -1 in Visual Basic, so Math.Abs turns each flag into 0 or 1 before
                ' shifting; a shifted -1 would set every higher bit too. Shifts bind tighter than
                ' Or. With optionOn and IN1 set and bit 5 clear, dato = 1 Or 8 = 9.
                dato = Math.Abs(CInt(_optionOn)) << 0 Or _
                       Math.Abs(CInt(_IP1)) << 1 Or _
                       Math.Abs(CInt(_IP2)) << 2 Or _
                       Math.Abs(CInt(_IN1)) << 3 Or _
                       Math.Abs(CInt(_IN2)) << 4 Or _
                       Math.Abs(CInt(reserved)) << 5
                ' Updating _stringa keeps StringaByteConf equal to what is being sent.
                _stringa = CStr(dato)
                AT.RDW_Command("W07 2521 " & _stringa)
                ' L02 is sent only after the write returned without an exception.
                AT.RDW_Command("L02")
            Catch ex As Exception
                ' Any failure, from the read, conversion or either write, is logged and swallowed,
                ' so callers get no signal that the save did not happen.
                FunzioniVarie.AggiornaLog(ex)
            End Try
        End Sub
    End Class

    ''' <summary>
    ''' Device settings with no local cache for the numeric values: the backing fields only keep the
    ''' last reply, and callers reading a property twice cause two device reads.
    ''' </summary>
    Public Class settaggiLaser
        Private _fRoofHeightMeters As Single
        ''' <summary>
        ''' The Get sends R09 for address 2500 and rounds the parsed reply to two decimals; 1.234
        ''' becomes 1.23.
        ''' </summary>
        Public Property FRoofHeightMeters() As Single
            Get
                _fRoofHeightMeters = Math.Round(CSng(AT.RDW_Command("R09", _
                                                    "2500", decimale:=True)), 2)
                Return _fRoofHeightMeters
            End Get
            Set(value As Single)
                ' The field keeps the device reply, not value. CStr formats with the current
                ' culture; RDW_Command sends its decimal separator as "." and turns the reply's
                ' "." back into it, so CSng parses the reply in the same culture.
                _fRoofHeightMeters = Math.Round(CSng(AT.RDW_Command("W09", _
                                                    "2500", CStr(value), decimale:=True)), 2)
            End Set
        End Property

        Private _fRoofHeightMeters2 As Single
        ''' <summary>
        ''' Same read/write pattern as FRoofHeightMeters, at address 2526.
        ''' </summary>
        Public Property FRoofHeightMeters2() As Single
            Get
                _fRoofHeightMeters2 = Math.Round(CSng(AT.RDW_Command("R09", _
                                                    "2526", decimale:=True)), 2)
                Return _fRoofHeightMeters2
            End Get
            Set(value As Single)
                _fRoofHeightMeters2 = Math.Round(CSng(AT.RDW_Command("W09", _
                                                    "2526", CStr(value), decimale:=True)), 2)
            End Set
        End Property

        Dim _fRoofHeightMeters3 As Single
        ''' <summary>
        ''' Same pattern at address 2530.
        ''' </summary>
        Public Property FRoofHeightMeters3() As Single
            Get
                _fRoofHeightMeters3 = Math.Round(CSng(AT.RDW_Command("R09", _
                                                    "2530", decimale:=True)), 2)
                Return _fRoofHeightMeters3
            End Get
            Set(value As Single)
                _fRoofHeightMeters3 = Math.Round(CSng(AT.RDW_Command("W09", _
                                                    "2530", CStr(value), decimale:=True)), 2)
            End Set
        End Property

        Dim _fRoofHeightMeters4 As Single
        ''' <summary>
        ''' Same pattern at address 2534.
        ''' </summary>
        Public Property FRoofHeightMeters4() As Single
            Get
                _fRoofHeightMeters4 = Math.Round(CSng(AT.RDW_Command("R09", _
                                                    "2534", decimale:=True)), 2)
                Return _fRoofHeightMeters4
            End Get
            Set(value As Single)
                _fRoofHeightMeters4 = Math.Round(CSng(AT.RDW_Command("W09", _
                                                    "2534", CStr(value), decimale:=True)), 2)
            End Set
        End Property

        Dim _standAloneMode As Integer
        ''' <summary>
        ''' Uses R07/W07 with the address from standAloneModeLocation and builds the whole command
        ''' as one string. The value is sent as its integer text and the setter keeps the parsed
        ''' reply. CInt failures are not caught here.
        ''' </summary>
        Public Property StandAloneMode() As Integer
            Get
                _standAloneMode = CInt(AT.RDW_Command("R07 " & standAloneModeLocation))
                Return _standAloneMode
            End Get
            Set(value As Integer)
                _standAloneMode = CInt(AT.RDW_Command("W07 " & standAloneModeLocation & " " & value))
            End Set
        End Property

        Private _fMinReadableDistanceMeters As Single
        ''' <summary>
        ''' Same R09/W09 pattern at address 2504; nothing in this class checks that the minimum
        ''' stays below FMaxReadableDistanceMeters at 2508.
        ''' </summary>
        Public Property FMinReadableDistanceMeters() As Single
            Get
                _fMinReadableDistanceMeters = Math.Round(CSng(AT.RDW_Command("R09", _
                                                         "2504", decimale:=True)), 2)
                Return _fMinReadableDistanceMeters
            End Get
            Set(value As Single)
                _fMinReadableDistanceMeters = Math.Round(CSng(AT.RDW_Command("W09", _
                                                         "2504", CStr(value), decimale:=True)), 2)
            End Set
        End Property

        Dim _fMaxReadableDistanceMeters As Single
        ''' <summary>
        ''' Same R09/W09 pattern at address 2508.
        ''' </summary>
        Public Property FMaxReadableDistanceMeters() As Single
            Get
                _fMaxReadableDistanceMeters = Math.Round(CSng(AT.RDW_Command("R09", _
                                                         "2508", decimale:=True)), 2)
                Return _fMaxReadableDistanceMeters
            End Get
            Set(value As Single)
                _fMaxReadableDistanceMeters = Math.Round(CSng(AT.RDW_Command("W09", _
                                                         "2508", CStr(value), decimale:=True)), 2)
            End Set
        End Property

        Dim _fInputMinVoltage As Single
        ''' <summary>
        ''' Same R09/W09 pattern at address 2512, paired with FInputMaxVoltage at 2516.
        ''' </summary>
        Public Property FInputMinVoltage() As Single
            Get
                _fInputMinVoltage = Math.Round(CSng(AT.RDW_Command("R09", _
                                                         "2512", decimale:=True)), 2)
                Return _fInputMinVoltage
            End Get
            Set(value As Single)
                _fInputMinVoltage = Math.Round(CSng(AT.RDW_Command("W09", _
                                                         "2512", CStr(value), decimale:=True)), 2)
            End Set
        End Property

        Dim _fInputMaxVoltage As Single
        ''' <summary>
        ''' Same R09/W09 pattern at address 2516.
        ''' </summary>
        Public Property FInputMaxVoltage() As Single
            Get
                _fInputMaxVoltage = Math.Round(CSng(AT.RDW_Command("R09", _
                                                         "2516", decimale:=True)), 2)
                Return _fInputMaxVoltage
            End Get
            Set(value As Single)
                _fInputMaxVoltage = Math.Round(CSng(AT.RDW_Command("W09", _
                                                         "2516", CStr(value), decimale:=True)), 2)
            End Set
        End Property

        Dim _uiStatusDeactivateChangeTimeMillis As Double
        ''' <summary>
        ''' The device value at R08 2526 is divided by 1000 for the property, and the setter
        ''' multiplies by 1000 before sending: 1.5 becomes "1500", and a reply of "250" reads as
        ''' 0.25.
        ''' </summary>
        Public Property RitardoDisattivazione() As Double
            Get
                Try
                    _uiStatusDeactivateChangeTimeMillis = CDbl(AT.RDW_Command("R08", "2526")) / 1000
                    Return _uiStatusDeactivateChangeTimeMillis
                Catch ex As Exception
                    FunzioniVarie.AggiornaLog(ex)
                    ' A failed read is logged and reported as 0, which callers cannot tell apart
                    ' from a real zero.
                    Return 0
                End Try
            End Get
            Set(value As Double)
                Try
                    _uiStatusDeactivateChangeTimeMillis = CDbl(AT.RDW_Command("W08", "2526", CStr(value * 1000)))
                Catch ex As Exception
                    FunzioniVarie.AggiornaLog(ex)
                End Try

            End Set
        End Property

        Dim _uiStatusChangeTimeMillis As Double
        ''' <summary>
        ''' Same scaling as RitardoDisattivazione but at address 2522: a reply of "2000" reads as 2,
        ''' and setting 0.75 sends "750".
        ''' </summary>
        Public Property RitardoAttivazione() As Double
            Get
                Try
                    _uiStatusChangeTimeMillis = CDbl(AT.RDW_Command("R08", "2522")) / 1000
                    Return _uiStatusChangeTimeMillis
                Catch ex As Exception
                    FunzioniVarie.AggiornaLog(ex)
                    Return 0
                End Try
            End Get
            Set(value As Double)
                Try
                    _uiStatusChangeTimeMillis = CDbl(AT.RDW_Command("W08", "2522", CStr(value * 1000)))
                Catch ex As Exception
                    FunzioniVarie.AggiornaLog(ex)
                End Try
            End Set
        End Property

        Dim _ucHysteresisCentimeters As Integer
        ''' <summary>
        ''' Whole centimetres via R07/W07 at address 2520; on a failed read the error is logged and
        ''' 0 is returned.
        ''' </summary>
        Public Property HysteresisCentimeters() As Integer
            Get
                Try
                    _ucHysteresisCentimeters = CInt(AT.RDW_Command("R07", "2520"))
                    Return _ucHysteresisCentimeters
                Catch ex As Exception
                    FunzioniVarie.AggiornaLog(ex)
                    Return 0
                End Try
            End Get
            Set(value As Integer)
                Try
                    _ucHysteresisCentimeters = CInt(AT.RDW_Command("W07", "2520", CStr(value)))
                Catch ex As Exception
                    FunzioniVarie.AggiornaLog(ex)
                End Try
            End Set
        End Property

        ''' <summary>
        ''' This and the following configuration values are cached: their setters only change the
        ''' field, and the device sees them only when writeParametri runs.
        ''' </summary>
        Private _rele1RadarByteConf As UInteger
        Public Property Rele1RadarByteConf() As UInteger
            Get
                Return _rele1RadarByteConf
            End Get
            Set(ByVal value As UInteger)
                _rele1RadarByteConf = value
            End Set
        End Property

        Private _rele2RadarByteConf As UInteger
        Public Property Rele2RadarByteConf() As UInteger
            Get
                Return _rele2RadarByteConf
            End Get
            Set(ByVal value As UInteger)
                _rele2RadarByteConf = value
            End Set
        End Property

        Private _rele3RadarByteConf As UInteger
        Public Property Rele3RadarByteConf() As UInteger
            Get
                Return _rele3RadarByteConf
            End Get
            Set(ByVal value As UInteger)
                _rele3RadarByteConf = value
            End Set
        End Property

        Private _etsBuzRadarByteConf As UInteger
        Public Property EtsBuzRadarByteConf() As UInteger
            Get
                Return _etsBuzRadarByteConf
            End Get
            Set(ByVal value As UInteger)
                _etsBuzRadarByteConf = value
            End Set
        End Property

        Private _etsRedLightRadarByteConf As UInteger
        Public Property EtsRedLightRadarByteConf() As UInteger
            Get
                Return _etsRedLightRadarByteConf
            End Get
            Set(ByVal value As UInteger)
                _etsRedLightRadarByteConf = value
            End Set
        End Property

        Private _etsYellowLightRadarByteConf As UInteger
        Public Property EtsYellowLightRadarByteConf() As UInteger
            Get
                Return _etsYellowLightRadarByteConf
            End Get
            Set(ByVal value As UInteger)
                _etsYellowLightRadarByteConf = value
            End Set
        End Property

        Private _etsGreenLightRadarByteConf As UInteger
        Public Property EtsGreenLightRadarByteConf() As UInteger
            Get
                Return _etsGreenLightRadarByteConf
            End Get
            Set(ByVal value As UInteger)
                _etsGreenLightRadarByteConf = value
            End Set
        End Property

        ''' <summary>
        ''' Neither loadParametri nor writeParametri reads or writes this value, so it exists only
        ''' in memory.
        ''' </summary>
        Private _etsLedTower As Byte
        Public Property EtsLedTower() As Byte
            Get
                Return _etsLedTower
            End Get
            Set(ByVal value As Byte)
                _etsLedTower = value
            End Set
        End Property

        ''' <summary>
        ''' Reads the seven cached values from addresses 2401 to 2425, four apart. There is no Try:
        ''' a reply CUInt cannot convert, such as a negative number, throws midway and leaves the
        ''' earlier fields already updated.
        ''' </summary>
        Public Sub loadParametri()
            _rele1RadarByteConf = CUInt(AT.RDW_Command("R08", "2401"))
            _rele2RadarByteConf = CUInt(AT.RDW_Command("R08", "2405"))
            _rele3RadarByteConf = CUInt(AT.RDW_Command("R08", "2409"))
            _etsBuzRadarByteConf = CUInt(AT.RDW_Command("R08", "2413"))
            _etsRedLightRadarByteConf = CUInt(AT.RDW_Command("R08", "2417"))
            _etsYellowLightRadarByteConf = CUInt(AT.RDW_Command("R08", "2421"))
            _etsGreenLightRadarByteConf = CUInt(AT.RDW_Command("R08", "2425"))
        End Sub

        ''' <summary>
        ''' Writes the seven cached values to the same addresses in the same order, each as its
        ''' decimal text. Unlike SalvaParametri it sends no L02 afterwards and catches no
        ''' exceptions, so a failure stops the remaining writes.
        ''' </summary>
        Public Sub writeParametri()
            AT.RDW_Command("W08", "2401", CStr(_rele1RadarByteConf))
            AT.RDW_Command("W08", "2405", CStr(_rele2RadarByteConf))
            AT.RDW_Command("W08", "2409", CStr(_rele3RadarByteConf))
            AT.RDW_Command("W08", "2413", CStr(_etsBuzRadarByteConf))
            AT.RDW_Command("W08", "2417", CStr(_etsRedLightRadarByteConf))
            AT.RDW_Command("W08", "2421", CStr(_etsYellowLightRadarByteConf))
            AT.RDW_Command("W08", "2425", CStr(_etsGreenLightRadarByteConf))
        End Sub
    End Class

#End Region

End Class

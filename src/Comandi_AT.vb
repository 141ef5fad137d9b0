''' <summary>
''' Text commands to the sensor over the serial port: one command line out, one reply line back.
''' </summary>
Public Class Comandi_AT

    Private porta As IO.Ports.SerialPort

    Public Property minSupportedVersion As Integer
    Public Property MAXSupportedVersion As Integer
    Public Property minMDCSupportedVersion As Integer

    ''' <summary>
    ''' Opens com at 115200 baud, 8N1, and checks that the device answers R00. Returns "OK", or
    ''' "KO" when there is no port name, the port can't be opened or the device doesn't answer.
    ''' </summary>
    Public Function Connessione(ByVal com As String) As String
        If String.IsNullOrEmpty(com) Then
            Return "KO"
        End If
        DisconnessioneDispositivo()
        Try
            porta = New IO.Ports.SerialPort(com, 115200, IO.Ports.Parity.None, 8, IO.Ports.StopBits.One)
            porta.NewLine = vbCrLf
            porta.Open()
        Catch ex As Exception
            FunzioniVarie.AggiornaLog(ex)
            porta = Nothing
            Return "KO"
        End Try
        Dim risposta = RDW_Command("R00")
        If risposta = "KO" Or risposta = "Errore-Timeout" Then
            DisconnessioneDispositivo()
            Return "KO"
        End If
        Return "OK"
    End Function

    ''' <summary>
    ''' Sends comando, indirizzo and valore, the empty ones left out, separated by single spaces
    ''' and ended by CR LF, and returns the reply line. With decimale (R09/W09) the value goes out
    ''' with a "." and the reply comes back with the current culture's decimal separator. The
    ''' fourth, sixth and eighth arguments are not used.
    ''' Returns "Errore-Timeout" when no reply comes within timeout ms, and "KO" when no port is
    ''' open or the exchange fails.
    ''' </summary>
    Public Function RDW_Command(ByVal comando As String, Optional ByVal indirizzo As String = "",
                                Optional ByVal valore As String = "", Optional ByVal opzione As Boolean = False,
                                Optional ByVal decimale As Boolean = False, Optional ByVal suffisso As String = "",
                                Optional ByVal timeout As Integer = 3000, Optional ByVal tentativi As Integer = -1) As String
        If porta Is Nothing OrElse Not porta.IsOpen Then
            Return "KO"
        End If
        Dim separatore = Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
        If decimale And valore <> "" Then
            valore = valore.Replace(separatore, ".")
        End If
        Dim parti = New String() {comando, indirizzo, valore}.Where(Function(p) p <> "")
        Try
            porta.DiscardInBuffer()
            porta.ReadTimeout = timeout
            porta.WriteLine(String.Join(" ", parti))
            Dim risposta = porta.ReadLine()
            Return If(decimale, risposta.Replace(".", separatore), risposta)
        Catch ex As TimeoutException
            Return "Errore-Timeout"
        Catch ex As Exception
            FunzioniVarie.AggiornaLog(ex)
            Return "KO"
        End Try
    End Function

    Public Sub DisconnessioneDispositivo()
        If porta IsNot Nothing Then
            porta.Close()
            porta = Nothing
        End If
    End Sub
End Class

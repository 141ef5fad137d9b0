' Stand-in for the laser anti-collision sensor, which we don't have. It speaks the sensor's line
' protocol on standard input and output, one command line in and one reply line out; socat puts
' it on a serial line (see the README). Its memory lives as long as the process.
'   R07/R08/R09 a     the byte / 32-bit unsigned / 32-bit float at address a
'   W07/W08/W09 a v   store v at address a, reply the value read back
'   R00               the device and its firmware version
'   R01, RP1          the inputs and relays, and the live reading, from the live-values file
'   L02               save: OK
' Anything else, or a bad address or value, gets KO.
Module Sensore

    Private ReadOnly memoria(65535) As Byte
    Private ReadOnly invariante As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture
    Private fileLive As String = ""

    Sub Main(ByVal args As String())
        If args.Length > 0 Then
            fileLive = args(0)
        End If
        Dim riga = Console.In.ReadLine()
        Do While riga IsNot Nothing
            Console.Out.Write(Rispondi(riga.Trim()) & vbCrLf)
            Console.Out.Flush()
            riga = Console.In.ReadLine()
        Loop
    End Sub

    Function Rispondi(ByVal riga As String) As String
        Dim parti = riga.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
        If parti.Length = 0 Then
            Return "KO"
        End If
        Dim comando = parti(0).ToUpperInvariant()
        Select Case comando
            Case "R00"
                Return "Laser sensor stand-in, firmware 1.0"
            Case "R01"
                Return String.Join("|", {"IP1", "IP2", "IP3", "IP4", "RL1", "RL2", "RL3"}.Select(AddressOf ValoreLive))
            Case "RP1"
                Return "RP1|" & ValoreLive("DENTRO") & "|" & ValoreLive("DISTANZA")
            Case "L02"
                Return "OK"
        End Select
        Dim dimensione = If(comando.EndsWith("07"), 1, 4)
        Dim indirizzo As Integer
        If Not {"R07", "R08", "R09", "W07", "W08", "W09"}.Contains(comando) OrElse
           parti.Length <> If(comando.StartsWith("R"), 2, 3) OrElse
           Not Integer.TryParse(parti(1), indirizzo) OrElse indirizzo < 0 OrElse indirizzo + dimensione > memoria.Length Then
            Return "KO"
        End If
        If comando.StartsWith("W") AndAlso Not Scrivi(comando, indirizzo, parti(2)) Then
            Return "KO"
        End If
        Select Case comando.Substring(1)
            Case "07"
                Return memoria(indirizzo).ToString()
            Case "08"
                Return BitConverter.ToUInt32(memoria, indirizzo).ToString()
            Case Else
                Return BitConverter.ToSingle(memoria, indirizzo).ToString(invariante)
        End Select
    End Function

    Private Function Scrivi(ByVal comando As String, ByVal indirizzo As Integer, ByVal testo As String) As Boolean
        Dim byteDato As Byte, intero As UInteger, decimale As Single
        Dim dati As Byte()
        If comando = "W07" AndAlso Byte.TryParse(testo, byteDato) Then
            dati = {byteDato}
        ElseIf comando = "W08" AndAlso UInteger.TryParse(testo, intero) Then
            dati = BitConverter.GetBytes(intero)
        ElseIf comando = "W09" AndAlso Single.TryParse(testo, Globalization.NumberStyles.Float, invariante, decimale) Then
            dati = BitConverter.GetBytes(decimale)
        Else
            Return False
        End If
        Array.Copy(dati, 0, memoria, indirizzo, dati.Length)
        Return True
    End Function

    ''' <summary>
    ''' A value of the live-values file, a "NAME=value" line each, read anew at every request: "0"
    ''' when the file or the line is missing.
    ''' </summary>
    Private Function ValoreLive(ByVal nome As String) As String
        If IO.File.Exists(fileLive) Then
            For Each riga In IO.File.ReadAllLines(fileLive)
                Dim coppia = riga.Split("="c)
                If coppia.Length = 2 AndAlso coppia(0).Trim().ToUpperInvariant() = nome Then
                    Return coppia(1).Trim()
                End If
            Next
        End If
        Return "0"
    End Function
End Module

' Connects the form to a device over a serial port through the AT command object, polls its live
' I/O state, and copies laser and radar settings between the form controls and the laserSetts and
' laserActSetts objects. Connecting stops both timers, opens the selected port, calls
' ButtonReadRadar_Click, shows the R00 reply and starts Timer1, which polls R01 while its tab is
' visible. Each scrivi method copies one group of controls into the settings objects and each
' leggi method does the reverse. ButtonWriteRadar_Click runs the scrivi group, then writeParametri
' and the L02 save command. Handlers that send their own commands stop Timer1 first and restart it
' afterwards.
Imports System.Xml.Serialization
Imports System.Management

Partial Public Class Form1

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Passing a message disables the whole form and shows the message in the status label; calling
    ''' it with no argument enables the form again and restores the "Connected" text.
    ''' </summary>
    Public Sub showWaitMsg(Optional ByVal sMessage As String = Nothing)
        Me.Enabled = sMessage = Nothing
        If sMessage <> Nothing Then
            LabelConnected.Text = sMessage
        Else
            LabelConnected.Text = "Connected"
        End If
    End Sub

    ''' <summary>
    ''' Turns the position found by findIndexOfActivationSensor into a ComboBoxAttivaLaser index.
    ''' Positions 0 to 4 pass through unchanged and -2 (no flag set) becomes 5. Any other value
    ''' shows the radar error group and returns -1, which clears the combo selection when it is
    ''' assigned.
    ''' </summary>
    Private Function mapIndexByteConfigRadar(ByVal number) As Object
        Select Case number
            Case -2
                Return 5
            Case 0
                Return 0
            Case 1
                Return 1
            Case 2
                Return 2
            Case 3
                Return 3
            Case 4
                Return 4
            Case Else

                GroupboxRadarError.Visible = True
                GroupboxRadarError.BringToFront()

                Return -1
        End Select

    End Function
    ''' <summary>
    ''' Clears only the five radar checkboxes; the bytes held in laserSetts are left untouched until
    ''' the next write.
    ''' </summary>
    Private Sub resetRadarView()
        CkbRadarRL1.Checked = False
        CkbRadarRL2.Checked = False
        CkbRadarRL3.Checked = False
        CkbRadarBuzzer.Checked = False
        CkbRadarSemaforo.Checked = False
    End Sub

    Dim Alt As Boolean = False
    Dim Ctr As Boolean = False
    Dim A As Boolean = False
    Dim T As Boolean = False

    Dim bConnected = False

    ''' <summary>
    ''' Shared settings objects: the scrivi methods fill them from the controls and the leggi
    ''' methods read them back into the controls.
    ''' </summary>
    Dim laserSetts As New settaggiLaser
    Dim laserActSetts As New profiloAttivazioneLaser(0)
    Dim touched As Boolean = False

    ''' <summary>
    ''' Returns the position of the first public property of laserActSetts that reads as True. That
    ''' position is the ComboBoxAttivaLaser index through mapIndexByteConfigRadar, so it relies on the
    ''' properties coming back in the same order scriviLaserAct writes them. It returns -2 when none
    ''' of the five activation flags (bits 0-4) is set.
    ''' </summary>
    Private Function findIndexOfActivationSensor()  ' torna -2 se non trovato
        Dim v As Object

        Dim i As Integer = -1
        For Each info As System.Reflection.PropertyInfo In laserActSetts.GetType().GetProperties(
  Reflection.BindingFlags.Instance Or
  Reflection.BindingFlags.Public)
            ' Only the first five properties are examined: bit 5 is reserved.
            If i > 3 Then
                Return -2
            End If
            Dim nome = info.Name
            v = info.GetValue(laserActSetts, Nothing)
            i += 1
            Dim result As Boolean
            ' A value whose text is not a Boolean leaves result False, so that property is
            ' skipped.
            Boolean.TryParse(v.ToString(), result)
            If result = True Then
                Exit For
            End If
            ' Properties checked before the first True one are written to the console.
            Console.WriteLine(nome & ": " & If(v Is Nothing, "Nothing", v.ToString()))
        Next

        Return i


    End Function


    Private Sub Form1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load

        ' Timer2 drives the real-time reading; leggiStatoRT restarts it after each reply it
        ' accepts.
        Timer2.Interval = 3500

        ' The version limits given here are wide enough that no firmware version is rejected on
        ' that basis.
        AT = New Comandi_AT With {.minSupportedVersion = 0, .MAXSupportedVersion = 99999, .minMDCSupportedVersion = 0}


        ' Fills the port list once at startup, so a port is already selected before the user opens
        ' the combo.
        ComboBoxComPort_Click(ComboBoxComPort, Nothing)
        Text = "Laser client v" & My.Application.Info.Version.ToString

    End Sub
    ''' <summary>
    ''' Stops both polling timers so that no request overlaps the command that follows.
    ''' </summary>
    Sub FermaTutto()

        Timer1.Stop()
        Timer2.Stop()

    End Sub
    Private Sub BtnConnetti_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnConnetti.Click


        FermaTutto()
        Dim com As String = ComboBoxComPort.SelectedItem
        ' Connessione reports failure as "KO". On failure the connection flag is not changed here,
        ' so the panels and buttons below follow whatever value it already held.
        If AT.Connessione(com) = "KO" Then

            LabelConnected.ForeColor = Color.DarkRed
            LabelConnected.Text = "Disconnected"
            MsgBox("errore")
        Else
            bConnected = True
            LabelConnected.ForeColor = Color.DarkGreen
            LabelConnected.Text = "Connected"

            ButtonReadRadar_Click(Nothing, Nothing)

        End If
        PanelConf.Enabled = bConnected
        If bConnected Then
            ' R00 is read only after a successful connection; its reply is shown as device
            ' information.
            LabelInfo.Text = AT.RDW_Command("R00")
        End If


        If bConnected Then
            TabControl2.SelectedTab = TabPage10
            Timer1.Start()
        End If
        BtnConnetti.Enabled = Not bConnected
        BtnDisconnetti.Enabled = bConnected
    End Sub
    Private Sub BtnDisconnetti_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnDisconnetti.Click

        AT.DisconnessioneDispositivo()

        LabelConnected.ForeColor = Color.DarkRed
        LabelConnected.Text = "Disconnected"
        bConnected = False

        ' Disabling the timer here and calling Stop below have the same effect; both leave Timer1
        ' idle until the next connection.
        Timer1.Enabled = bConnected

        PanelConf.Enabled = bConnected
        BtnConnetti.Enabled = Not bConnected
        BtnDisconnetti.Enabled = bConnected
        Timer1.Stop()
    End Sub
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        ' Polling runs only while the I/O tab is shown. The R01 reply is pipe-separated: fields 0
        ' to 3 are inputs IP1 to IP4 and fields 4 to 6 are relays RL1 to RL3. A reply with fewer
        ' than seven fields leaves the labels unchanged.
        If TabPage1.Visible Then
            Dim data = AT.RDW_Command("R01")
            Dim arr = data.Split("|")
            If arr.Length < 7 Then

                Return
            End If

            IP1.Text = getIOText(arr(0))
            IP2.Text = getIOText(arr(1))
            IP3.Text = getIOText(arr(2))
            IP4.Text = getIOText(arr(3))

            RL1.Text = getIOText(arr(4))
            RL2.Text = getIOText(arr(5))
            RL3.Text = getIOText(arr(6))
        End If
    End Sub
    ''' <summary>
    ''' Maps a status field to display text: 0 gives "OFF", 1 gives "ON", and any other value gives
    ''' "N/A".
    ''' </summary>
    Function getIOText(ByVal status) As Object
        Select Case status
            Case 0
                Return "OFF"
            Case 1
                Return "ON"
            Case Else
                Return "N/A"
        End Select
    End Function
    ''' <summary>
    ''' Rebuilds the list from the ports present each time the combo is clicked, so ports plugged in
    ''' later appear. The first port is selected when at least one exists.
    ''' </summary>
    Private Sub ComboBoxComPort_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBoxComPort.Click
        Dim availableComPorts() As String = IO.Ports.SerialPort.GetPortNames()
        sender.items.clear()
        For Each comPort As String In availableComPorts
            sender.items.add(comPort)
        Next
        If sender.items.count > 0 Then
            sender.selectedindex = 0
        End If


    End Sub

    Private Sub ButtonDebug_Click(ByVal sender As Object, ByVal e As EventArgs)
        MsgBox(laserSetts.FRoofHeightMeters)
    End Sub

    Private Sub ButtonDebug2_Click(ByVal sender As Object, ByVal e As EventArgs)
        laserSetts.FRoofHeightMeters = 1.9425

    End Sub

    Private Sub PictureBoxUnlock_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxUnlock.Click
        ' Each confirmation flips the visibility of the three advanced controls, so confirming a
        ' second time shows them again.
        If MsgBox("Hide advanced mode ?", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then

            PictureBoxUnlock.Visible = Not PictureBoxUnlock.Visible
            PictureBoxAt.Visible = Not PictureBoxAt.Visible
            CheckBoxAvanzateRadar.Visible = Not CheckBoxAvanzateRadar.Visible
        End If
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox3.Click

        FInfo.Show()
    End Sub

    Private Sub PictureBoxAt_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxAt.Click
        sendCustomAT(5000)
    End Sub

    ''' <summary>
    ''' Sends whatever the user types as a raw command and shows the reply. The timeout is passed as
    ''' the seventh RDW_Command argument, and any exception goes to the log rather than to the user.
    ''' </summary>
    Sub sendCustomAT(Optional ByVal timeout As Integer = 5000)

        Try

            If Not bConnected Then
                MessageBox.Show("No devices connected", "", MessageBoxButtons.OK, MessageBoxIcon.Error)

                Return
            End If

            MessageBox.Show(AT.RDW_Command(InputBox("Insert AT command"), , , , , , timeout))

        Catch ex As Exception
            AggiornaLog(ex)

        End Try

    End Sub

    Sub getStatoRT()

    End Sub

    Sub scriviHysteresis()
        laserSetts.HysteresisCentimeters = TextBoxHysteresis.Text
    End Sub
    Sub scriviRitardoAttivazione()
        laserSetts.RitardoAttivazione = TextBoxRitardoAttivazione.Text
        laserSetts.RitardoDisattivazione = TextBoxRitardoDisattivazione.Text
    End Sub
    Sub scriviRangeDistanze()
        ' Any dot in the typed value becomes a comma before it is assigned, so a value typed as
        ' 2.5 reaches the setting as "2,5". The same conversion is used for voltages and roof
        ' height.
        laserSetts.FMaxReadableDistanceMeters = TextBoxMaxDistanza.Text.Replace(".", ",")
        laserSetts.FMinReadableDistanceMeters = TextBoxMinDistanza.Text.Replace(".", ",")
    End Sub
    Sub scriviRangeVoltaggi()
        laserSetts.FInputMaxVoltage = TextBoxMaxVoltaggio.Text.Replace(".", ",")
        laserSetts.FInputMinVoltage = TextBoxMinVoltaggio.Text.Replace(".", ",")
    End Sub
    ''' <summary>
    ''' Sets exactly one of the five activation flags for an index from 0 to 4. Any other index, for
    ''' example -1 when nothing is selected, clears all five. The order here must match the property
    ''' order that findIndexOfActivationSensor reads.
    ''' </summary>
    Sub scriviLaserAct(ByVal actIndex)

        laserActSetts.optionOn = actIndex = 0
        laserActSetts.IP1 = actIndex = 1
        laserActSetts.IP2 = actIndex = 2
        laserActSetts.IN1 = actIndex = 3
        laserActSetts.IN2 = actIndex = 4
    End Sub
    Private Sub scriviMascheraAttivazione()
        scriviLaserAct(ComboBoxAttivaLaser.SelectedIndex)
        ' Saving the activation mask happens here on its own, separately from writeParametri on
        ' laserSetts.
        laserActSetts.SalvaParametri()

    End Sub
    Private Sub scriviAltezzaSoffitto()
        laserSetts.FRoofHeightMeters = TextBoxAltezzaSoffitto.Text.Replace(".", ",")
    End Sub
    ''' <summary>
    ''' Reads each current configuration byte and changes only bit 4 (value 16), keeping every other
    ''' bit. For example, a byte of 3 becomes 19 when the box is checked, and a byte of 19 becomes 3
    ''' when it is cleared.
    ''' </summary>
    Private Sub scriviConfigurazioneUscite()
        '------------------------------------Salva uscita radar -----------------------------------------------------
        ' i 4 bit più significativi (7 6 5 4) sono riservati per le configurazioni extra non pertinenti
        ' 3,2,1,0 lampeggia semaforo(1), lampeggia fisso(2), led fisso(4), buzzer (8)
        'la prima uscita radar è per il semaforo rosso o remoto se c'è (0Ah)
        Dim confRele1 As UInteger = laserSetts.Rele1RadarByteConf
        Dim confRele2 As UInteger = laserSetts.Rele2RadarByteConf
        Dim confRele3 As UInteger = laserSetts.Rele3RadarByteConf
        Dim confBuzzer As UInteger = laserSetts.EtsBuzRadarByteConf
        Dim confSemaforo As UInteger = laserSetts.EtsRedLightRadarByteConf

        If CkbRadarRL1.Checked Then
            confRele1 = confRele1 Or CUInt(16)
        Else
            confRele1 = confRele1 And (Not CUInt(16))
        End If

        If CkbRadarRL2.Checked Then
            confRele2 = confRele2 Or CUInt(16)
        Else
            confRele2 = confRele2 And (Not CUInt(16))
        End If

        If CkbRadarRL3.Checked Then
            confRele3 = confRele3 Or CUInt(16)
        Else
            confRele3 = confRele3 And (Not CUInt(16))
        End If

        If CkbRadarBuzzer.Checked Then
            confBuzzer = confBuzzer Or CUInt(16)
        Else
            confBuzzer = confBuzzer And (Not CUInt(16))
        End If

        If CkbRadarSemaforo.Checked Then
            confSemaforo = confSemaforo Or CUInt(16)
        Else
            confSemaforo = confSemaforo And (Not CUInt(16))
        End If

        laserSetts.Rele1RadarByteConf = confRele1
        laserSetts.Rele2RadarByteConf = confRele2
        laserSetts.Rele3RadarByteConf = confRele3
        laserSetts.EtsBuzRadarByteConf = confBuzzer
        laserSetts.EtsRedLightRadarByteConf = confSemaforo

        '----------------------------------------------------------------------------------
    End Sub
    Private Sub scriviStandAloneMode()

        ' A hidden checkbox leaves the stored stand-alone value unchanged.
        If (CbStandAloneMode.Visible) Then
            laserSetts.StandAloneMode = IIf(CbStandAloneMode.Checked, 1, 0)
        End If

    End Sub
    Private Sub leggiStandAloneMode()
        CbStandAloneMode.Checked = laserSetts.StandAloneMode = 1

    End Sub
    ''' <summary>
    ''' Rebuilds bits 0 to 4 of all seven output bytes from their five checkboxes, in the order R,
    ''' RT, Y, YT, DF. CInt(True) is -1 in Visual Basic, so Math.Abs turns each checked box into 1.
    ''' For example, R and Y checked give 1 Or 4 = 5. Bits 5 to 7 end up 0.
    ''' </summary>
    Private Sub scriviConfigurazioneUsciteAvanzate()
        Dim Rele1, Rele2, Rele3, EtsBuz, EtsRedLight, EtsYellowLight, EtsGreenLight As Byte

        Rele1 = Math.Abs(CInt(RadarRL1R.Checked)) Or (Math.Abs(CInt(RadarRL1RT.Checked)) << 1) _
                    Or (Math.Abs(CInt(RadarRL1Y.Checked)) << 2) Or (Math.Abs(CInt(RadarRL1YT.Checked)) << 3) Or (Math.Abs(CInt(CheckBoxRL1DF.Checked)) << 4)
        laserSetts.Rele1RadarByteConf = Rele1

        ' Without parentheses the result is the same, because shift operators bind tighter than Or
        ' in Visual Basic.
        Rele2 = Math.Abs(CInt(RadarRL2R.Checked)) Or Math.Abs(CInt(RadarRL2RT.Checked)) << 1 _
                    Or Math.Abs(CInt(RadarRL2Y.Checked)) << 2 Or Math.Abs(CInt(RadarRL2YT.Checked)) << 3 Or Math.Abs(CInt(CheckBoxRL2DF.Checked)) << 4
        laserSetts.Rele2RadarByteConf = Rele2

        Rele3 = Math.Abs(CInt(RadarRL3R.Checked)) Or Math.Abs(CInt(RadarRL3RT.Checked)) << 1 _
                    Or Math.Abs(CInt(RadarRL3Y.Checked)) << 2 Or Math.Abs(CInt(RadarRL3YT.Checked)) << 3 Or Math.Abs(CInt(CheckBoxRL3DF.Checked)) << 4
        laserSetts.Rele3RadarByteConf = Rele3

        EtsBuz = Math.Abs(CInt(RadarBuzR.Checked)) Or Math.Abs(CInt(RadarBuzRT.Checked)) << 1 _
                    Or Math.Abs(CInt(RadarBuzY.Checked)) << 2 Or Math.Abs(CInt(RadarBuzYT.Checked)) << 3 Or Math.Abs(CInt(CheckBoxBuzDF.Checked)) << 4
        laserSetts.EtsBuzRadarByteConf = EtsBuz

        EtsRedLight = Math.Abs(CInt(RadarRedR.Checked)) Or Math.Abs(CInt(RadarRedRT.Checked)) << 1 _
                                    Or Math.Abs(CInt(RadarRedY.Checked)) << 2 Or Math.Abs(CInt(RadarRedYT.Checked)) << 3 Or Math.Abs(CInt(CheckBoxRLightDF.Checked)) << 4
        laserSetts.EtsRedLightRadarByteConf = EtsRedLight

        EtsYellowLight = Math.Abs(CInt(RadarYellowR.Checked)) Or Math.Abs(CInt(RadarYellowRT.Checked)) << 1 _
                                           Or Math.Abs(CInt(RadarYellowY.Checked)) << 2 Or Math.Abs(CInt(RadarYellowYT.Checked)) << 3 Or Math.Abs(CInt(CheckBoxYLightDF.Checked)) << 4
        laserSetts.EtsYellowLightRadarByteConf = EtsYellowLight

        EtsGreenLight = Math.Abs(CInt(RadarGreenR.Checked)) Or Math.Abs(CInt(RadarGreenRT.Checked)) << 1 _
                                     Or Math.Abs(CInt(RadarGreenY.Checked)) << 2 Or Math.Abs(CInt(RadarGreenYT.Checked)) << 3 Or Math.Abs(CInt(CheckBoxGlightDF.Checked)) << 4

        laserSetts.EtsGreenLightRadarByteConf = EtsGreenLight

    End Sub


    Sub readRLInvert()

        Dim dataIn = AT.RDW_Command("R07", 1009)

        If dataIn = "KO" Or dataIn = "Errore-Timeout" Then
            Return
        End If

        ' The R07 reply is a bit mask: bit 0 = RL1, bit 1 = RL2, bit 2 = RL3, where 1 means
        ' normally closed and NO is always the complement. A reply of 5 gives RL1 and RL3 NC, with
        ' RL2 NO. On "KO" or a timeout the boxes keep their previous state.
        RL1NC.Checked = (dataIn >> 0) And 1
        RL2NC.Checked = (dataIn >> 1) And 1
        RL3NC.Checked = (dataIn >> 2) And 1
        RL1NO.Checked = Not RL1NC.Checked
        RL2NO.Checked = Not RL2NC.Checked
        RL3NO.Checked = Not RL3NC.Checked

    End Sub


    Sub writeRLInvert()

        ' Builds the inverse of the R07 mask read in readRLInvert: only the NC boxes count. For
        ' example, RL1 and RL3 set to NC give 1 Or 4 = 5.
        Dim dataOut = IIf(RL1NC.Checked, 1, 0) << 0 Or IIf(RL2NC.Checked, 1, 0) << 1 Or IIf(RL3NC.Checked, 1, 0) << 2
        AT.RDW_Command("W07", 1009, dataOut)


    End Sub


    ''' <summary>
    ''' Stops the R01 poll around the write and pauses 599 ms on each side, so no polling request
    ''' reaches the device during the exchange. The pauses block the UI thread.
    ''' </summary>
    Private Sub BtnWriteRele_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnWriteRele.Click

        Timer1.Stop()
        Threading.Thread.Sleep(599)

        writeRLInvert()

        Threading.Thread.Sleep(599)
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' Uses the same stop, pause, read, pause and restart sequence as the write button.
    ''' </summary>
    Private Sub BtnReadRele_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnReadRele.Click

        Timer1.Stop()

        Threading.Thread.Sleep(599)

        readRLInvert()

        Threading.Thread.Sleep(599)
        Timer1.Start()

    End Sub

    ''' <summary>
    ''' The button and panel are disabled while writing so the user cannot start a second write;
    ''' both are enabled again whether or not an exception occurs.
    ''' </summary>
    Private Sub ButtonWriteRadar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonWriteRadar.Click
        Timer1.Stop()
        ButtonWriteRadar.Enabled = False
        Panel36.Enabled = False
        Try
            ' i 4 bit più significavi (7 6 5 4) sono riservati per le configurazioni extra non pertinenti
            If CheckBoxAvanzateRadar.Checked Then
                scriviMascheraAttivazione()
                scriviAltezzaSoffitto()
                scriviRangeVoltaggi()
                scriviRangeDistanze()
                scriviRitardoAttivazione()
                scriviHysteresis()
                scriviConfigurazioneUsciteAvanzate()
                scriviStandAloneMode()
            Else
                scriviMascheraAttivazione()
                scriviAltezzaSoffitto()
                scriviConfigurazioneUscite()
                scriviStandAloneMode()
                scriviRitardoAttivazione()
            End If


            ' Parameters are sent first, and then L02 tells the device to store them.
            laserSetts.writeParametri()
            ' ora effettua il salvataggio
            AT.RDW_Command("L02")
        Catch ex As Exception
            AggiornaLog(ex)
            MsgBox("errore")
        End Try
        Timer1.Start()
        ButtonWriteRadar.Enabled = True
        Panel36.Enabled = True
    End Sub

    ''' <summary>
    ''' RP1 is pipe-separated: field 1 equal to 1 checks CbDentro and field 2 is shown as the
    ''' real-time value. Timer2 starts again only after a reply with at least three fields, so a
    ''' "KO", a timeout or a short reply ends the cycle. Exceptions are ignored.
    ''' </summary>
    Private Sub leggiStatoRT()
        Try
            Timer2.Stop()
            Dim dataIn = AT.RDW_Command("RP1")
            Dim arrayIn() As String = dataIn.Split("|")
            If dataIn = "KO" Or dataIn = "Errore-Timeout" Then
                Return
            ElseIf arrayIn.Length < 3 Then
                Return
            Else
                Dim valoreRT As String = arrayIn(2)
                TextBoxRT.Text = valoreRT
                CbDentro.Checked = arrayIn(1) = 1
                Timer2.Start()

            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub leggiHysteresis()

        TextBoxHysteresis.Text = laserSetts.HysteresisCentimeters
    End Sub
    Private Sub leggiRitardoAttivazione()

        TextBoxRitardoAttivazione.Text = laserSetts.RitardoAttivazione
        TextBoxRitardoDisattivazione.Text = laserSetts.RitardoDisattivazione
    End Sub
    Private Sub leggiRangeVoltaggi()

        TextBoxMinVoltaggio.Text = laserSetts.FInputMinVoltage
        TextBoxMaxVoltaggio.Text = laserSetts.FInputMaxVoltage
    End Sub
    Private Sub leggiRangeDistanze()
        TextBoxMinDistanza.Text = laserSetts.FMinReadableDistanceMeters
        TextBoxMaxDistanza.Text = laserSetts.FMaxReadableDistanceMeters
    End Sub
    ''' <summary>
    ''' Loads the activation flags, finds the first one that is set and selects the matching combo
    ''' entry. When no flag is set, -2 selects entry 5.
    ''' </summary>
    Private Sub leggiMascheraAttivazione()
        laserActSetts.LoadParametri()
        Dim index = findIndexOfActivationSensor()
        ComboBoxAttivaLaser.SelectedIndex = mapIndexByteConfigRadar(index)


    End Sub
    Private Sub leggiAltezzaSoffitto()
        TextBoxAltezzaSoffitto.Text = laserSetts.FRoofHeightMeters
    End Sub
    ''' <summary>
    ''' Checks each box from bit 4 of its byte; &gt;&gt; binds tighter than And, so 19 gives 1
    ''' (checked) and 3 gives 0 (unchecked). This is the reverse of scriviConfigurazioneUscite.
    ''' </summary>
    Private Sub leggiConfigurazioneUscite()
        Dim cicliStatusConfig As UInteger
        ' i 4 bit più significativi (7 6 5 4) sono riservati per le configurazioni extra non pertinenti
        ' 3,2,1,0 lampeggia semaforo(1), lampeggia fisso(2), led fisso(4), buzzer (8)
        'la prima uscita radar è per il semaforo rosso o remoto se c'è (0Ah)

        cicliStatusConfig = laserSetts.Rele1RadarByteConf
        CkbRadarRL1.Checked = cicliStatusConfig >> 4 And 1
        cicliStatusConfig = laserSetts.Rele2RadarByteConf
        CkbRadarRL2.Checked = cicliStatusConfig >> 4 And 1
        cicliStatusConfig = laserSetts.Rele3RadarByteConf
        CkbRadarRL3.Checked = cicliStatusConfig >> 4 And 1
        cicliStatusConfig = laserSetts.EtsBuzRadarByteConf
        CkbRadarBuzzer.Checked = cicliStatusConfig >> 4 And 1
        cicliStatusConfig = laserSetts.EtsRedLightRadarByteConf
        CkbRadarSemaforo.Checked = cicliStatusConfig >> 4 And 1
        '----------------------------------------------------------------------------------
    End Sub

End Class

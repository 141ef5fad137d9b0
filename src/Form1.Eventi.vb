' Form event handlers that load radar and relay settings into the controls and keep Timer1 and
' Timer2 paused while a read runs. The radar read goes through laserSetts.loadParametri first and
' then through a set of leggi* routines; which routines run, and in what order, depends on whether
' the advanced-options checkbox is ticked. Toggling that checkbox shows or hides the advanced
' group boxes and then repeats the read at once. Entering TabPage1 triggers a one-time relay read
' per visit and stops Timer2. Timer2 polls leggiStatoRT, and only entering TabPage10 starts it
' again.
Imports System.IO.Ports
Imports System.Management

Partial Public Class Form1

    'Richiesto da Progettazione Windows Form

    Private Sub leggiConfigurazioneUsciteAvanzata()
        ' Holds each output's configuration word in turn, and bits 0 to 4 each drive one checkbox.
        ' For example, val = &H13 (binary 10011) checks the R, RT and DF boxes and clears Y and
        ' YT.
        Dim val As UInteger

        'Rele 1
        val = laserSetts.Rele1RadarByteConf
        ' Bit 0 is masked directly. The later lines shift first, because >> binds tighter than
        ' And, so "val >> 1 And &H1" isolates bit 1.
        RadarRL1R.Checked = (val And &H1) <> 0
        RadarRL1RT.Checked = (val >> 1 And &H1) <> 0
        RadarRL1Y.Checked = (val >> 2 And &H1) <> 0
        RadarRL1YT.Checked = (val >> 3 And &H1) <> 0
        CheckBoxRL1DF.Checked = (val >> 4 And &H1) <> 0

        'Rele 2
        val = laserSetts.Rele2RadarByteConf
        RadarRL2R.Checked = (val And &H1) <> 0
        RadarRL2RT.Checked = (val >> 1 And &H1) <> 0
        RadarRL2Y.Checked = (val >> 2 And &H1) <> 0
        RadarRL2YT.Checked = (val >> 3 And &H1) <> 0
        CheckBoxRL2DF.Checked = (val >> 4 And &H1) <> 0

        'Rele 3
        val = laserSetts.Rele3RadarByteConf
        RadarRL3R.Checked = (val And &H1) <> 0
        RadarRL3RT.Checked = (val >> 1 And &H1) <> 0
        RadarRL3Y.Checked = (val >> 2 And &H1) <> 0
        RadarRL3YT.Checked = (val >> 3 And &H1) <> 0
        CheckBoxRL3DF.Checked = (val >> 4 And &H1) <> 0

        'Buz
        val = laserSetts.EtsBuzRadarByteConf
        RadarBuzR.Checked = (val And &H1) <> 0
        RadarBuzRT.Checked = (val >> 1 And &H1) <> 0
        RadarBuzY.Checked = (val >> 2 And &H1) <> 0
        RadarBuzYT.Checked = (val >> 3 And &H1) <> 0
        CheckBoxBuzDF.Checked = (val >> 4 And &H1) <> 0

        'Luce Rossa
        val = laserSetts.EtsRedLightRadarByteConf
        RadarRedR.Checked = (val And &H1) <> 0
        RadarRedRT.Checked = (val >> 1 And &H1) <> 0
        RadarRedY.Checked = (val >> 2 And &H1) <> 0
        RadarRedYT.Checked = (val >> 3 And &H1) <> 0
        CheckBoxRLightDF.Checked = (val >> 4 And &H1) <> 0

        'Luce Gialla
        val = laserSetts.EtsYellowLightRadarByteConf
        RadarYellowR.Checked = (val And &H1) <> 0
        RadarYellowRT.Checked = (val >> 1 And &H1) <> 0
        RadarYellowY.Checked = (val >> 2 And &H1) <> 0
        RadarYellowYT.Checked = (val >> 3 And &H1) <> 0
        CheckBoxYLightDF.Checked = (val >> 4 And &H1) <> 0

        'Luce Verde
        val = laserSetts.EtsGreenLightRadarByteConf
        RadarGreenR.Checked = (val And &H1) <> 0
        RadarGreenRT.Checked = (val >> 1 And &H1) <> 0
        RadarGreenY.Checked = (val >> 2 And &H1) <> 0
        RadarGreenYT.Checked = (val >> 3 And &H1) <> 0
        CheckBoxGlightDF.Checked = (val >> 4 And &H1) <> 0


    End Sub

    Private Sub ButtonReadRadar_Click(sender As Object, e As EventArgs) Handles ButtonReadRadar.Click
        ' Pausing both timers keeps Timer2's leggiStatoRT polling from interleaving with the
        ' parameter reads below.
        Timer1.Stop()
        Timer2.Stop()
        ' The button and Panel36 stay disabled for the whole read, so it cannot be started twice
        ' at once.
        ButtonReadRadar.Enabled = False
        Panel36.Enabled = False
        Try
            ' loadParametri runs before any leggi* routine, so every routine below reads the
            ' freshly loaded laserSetts values.
            laserSetts.loadParametri()
            ' The advanced path also fills range, voltage, hysteresis and the per-output bit
            ' configuration. The basic path reads only the common items and uses
            ' leggiConfigurazioneUscite instead.
            If CheckBoxAvanzateRadar.Checked Then
                leggiConfigurazioneUsciteAvanzata()
                leggiMascheraAttivazione()
                leggiAltezzaSoffitto()
                leggiRangeDistanze()
                leggiRangeVoltaggi()
                leggiRitardoAttivazione()
                leggiHysteresis()
                leggiStandAloneMode()
            Else
                leggiStandAloneMode()
                leggiMascheraAttivazione()
                leggiAltezzaSoffitto()
                leggiConfigurazioneUscite()
                leggiRitardoAttivazione()
            End If
        Catch ex As Exception
            ' Any failure in loading or filling is logged and reported with a generic box, and the
            ' handler still continues to the restore steps below.
            AggiornaLog(ex)
            MsgBox("errore")
        End Try

        ' These steps sit after the Try block, so the controls and both timers come back whether
        ' the read succeeded or failed.
        ButtonReadRadar.Enabled = True
        Panel36.Enabled = True
        Timer1.Start()
        Timer2.Start()
    End Sub

    Private Sub CheckBoxAvanzateRadar_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxAvanzateRadar.CheckedChanged
        ' Both branches set the same five controls, visible or hidden, to match the checkbox
        ' state.
        Select Case sender.checked

            Case Is = True
                'RangeVoltaggio
                GroupBoxRangeVoltaggio.Visible = True
                'RangeLetture
                GroupBoxRangeLettura.Visible = True
                'Hystéresis
                GroupBoxHyst.Visible = True
                'Out Avanzate
                PanelAdvancedRele.Visible = True
                'StandAlone Mode
                CbStandAloneMode.Visible = True

            Case Is = False
                'RangeVoltaggio
                GroupBoxRangeVoltaggio.Visible = False
                'RangeLetture
                GroupBoxRangeLettura.Visible = False
                'Hystéresis
                GroupBoxHyst.Visible = False
                'Out Avanzate
                PanelAdvancedRele.Visible = False
                'StandAlone Mode
                CbStandAloneMode.Visible = False
        End Select
        ' Repeating the read straight away fills the controls that have just been shown, using the
        ' same path as the Read button.
        ButtonReadRadar_Click(Nothing, Nothing)
    End Sub

    Private Sub Form1_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Each flag stays set once its key has been pressed. The combination fires only when all
        ' four have been seen, in any order.
        If e.KeyCode = Keys.ControlKey Then
            Ctr = True
        ElseIf e.KeyCode = Keys.Menu Then
            Alt = True
        ElseIf e.KeyCode = Keys.A Then
            A = True
        ElseIf e.KeyCode = Keys.T Then
            T = True
        End If

        If Ctr And Alt And T And A Then
            ' All four flags are cleared before sending, so the same presses cannot fire the
            ' combination a second time.
            Ctr = False
            Alt = False
            A = False
            T = False
            ' When no connection is open, the combination is used up and nothing is sent.
            If bConnected Then
                sendCustomAT(5000)
            End If
        End If
    End Sub


    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        leggiStatoRT()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Copies the value shown in TextBoxRT into the ceiling-height field.
        TextBoxAltezzaSoffitto.Text = TextBoxRT.Text
    End Sub


    Private Sub TextBoxRP01_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub FlowLayoutPanel1_Paint(sender As Object, e As PaintEventArgs) Handles FlowLayoutPanel1.Paint

    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick

        leggiStatoRT()
    End Sub

    ''' <summary>
    ''' True while TabPage1 is being visited. It blocks any further relay reads until the page is
    ''' left.
    ''' </summary>
    Dim releLetti As Boolean = False

    Private Sub TabPage1_Enter(sender As Object, e As EventArgs) Handles TabPage1.Enter
        ' Mono also raises Enter when the focus moves between the page's panels: read once a visit.
        If releLetti Then Return
        releLetti = True
        ' Timer2 stays stopped from here on, and only the TabPage10 Enter handler restarts it.
        Timer2.Stop()
        BtnReadRele_Click(Nothing, Nothing)
    End Sub

    Private Sub TabPage1_Leave(sender As Object, e As EventArgs) Handles TabPage1.Leave
        ' Clearing the flag here lets the next visit to TabPage1 read the relays again.
        releLetti = False
    End Sub

    Private Sub TabPage10_Enter(sender As Object, e As EventArgs) Handles TabPage10.Enter
        Timer2.Start()
    End Sub

    'Inserisci qui codice di override per il distruttore.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block lets the base class dispose even if disposing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class

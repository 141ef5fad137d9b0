''' <summary>
''' The jobs that talk to the sensor stand-in through Form1: connect, disconnect, the live
''' reading and I/O state, the relays' NO/NC and the custom AT command.
''' </summary>
Public Class SensoreTests
    Inherits ProvaForm

    <Test> Public Sub ConnettersiMostraLInfoELeImpostazioniDelDispositivo()
        Connetti()
        ' The height is written before reconnecting, so connecting is shown to load it back into
        ' the form.
        Form1.AT.RDW_Command("W09", "2500", "1,75", decimale:=True)
        Riconnetti()
        Assert.That(f.LabelConnected.Text, [Is].EqualTo("Connected"))
        Assert.That(f.LabelConnected.ForeColor.Name, [Is].EqualTo("DarkGreen"))
        ' The info label shows the raw reply to R00.
        Assert.That(f.LabelInfo.Text, [Is].EqualTo(Form1.AT.RDW_Command("R00")))
        Assert.That(f.TextBoxAltezzaSoffitto.Text, [Is].EqualTo("1,75"))
        Assert.That(f.PanelConf.Enabled And f.BtnDisconnetti.Enabled And Not f.BtnConnetti.Enabled)
    End Sub

    <Test> Public Sub UnDispositivoMutoLasciaDisconnessiConLErrore()
        ' A silent port opens one "errore" window and leaves the panel disabled. R00 then answers
        ' "KO".
        Assert.That(Finestre(Sub() Connetti(PortaMuta)), [Is].EqualTo({"errore"}))
        Assert.That(f.LabelConnected.Text, [Is].EqualTo("Disconnected"))
        Assert.That(f.LabelConnected.ForeColor.Name, [Is].EqualTo("DarkRed"))
        Assert.That(f.PanelConf.Enabled, [Is].False)
        Assert.That(Form1.AT.RDW_Command("R00"), [Is].EqualTo("KO"))
    End Sub

    <Test> Public Sub DisconnettersiChiudeLaPortaEFermaLeLetture()
        Connetti()
        f.BtnDisconnetti.PerformClick()
        Assert.That(f.LabelConnected.Text, [Is].EqualTo("Disconnected"))
        ' The Or is False only if both the panel and Timer1 are off.
        Assert.That(f.PanelConf.Enabled Or f.Timer1.Enabled, [Is].False)
        Assert.That(Form1.AT.RDW_Command("R00"), [Is].EqualTo("KO"))
    End Sub

    <Test> Public Sub LaLetturaInTempoRealeMostraDistanzaEDentro()
        ' The live values are shown verbatim, so "2.48" keeps its dot, unlike the settings boxes.
        ScriviLive("DENTRO=1" & vbLf & "DISTANZA=2.48")
        Connetti()
        f.Button2.PerformClick()
        Assert.That(f.TextBoxRT.Text, [Is].EqualTo("2.48"))
        Assert.That(f.CbDentro.Checked And f.Timer2.Enabled)
        ScriviLive("DENTRO=0" & vbLf & "DISTANZA=3.1")
        ' The tick handler is invoked directly, so the update does not wait for the timer
        ' interval.
        Chiama("Timer2_Tick", f.Timer2)
        Assert.That(f.TextBoxRT.Text, [Is].EqualTo("3.1"))
        Assert.That(f.CbDentro.Checked, [Is].False)
    End Sub

    <Test> Public Sub IlPulsanteCopiaLaLetturaNellAltezza()
        Connetti()
        f.TextBoxRT.Text = "2.48"
        ' Button1 copies the text as it is, dot included.
        f.Button1.PerformClick()
        Assert.That(f.TextBoxAltezzaSoffitto.Text, [Is].EqualTo("2.48"))
    End Sub

    <Test> Public Sub LoStatoDegliIOSiLeggeSullaSchedaIO()
        ScriviLive("IP1=1" & vbLf & "IP2=0" & vbLf & "IP3=5" & vbLf & "RL3=1")
        Connetti()
        f.TabControl2.SelectedTab = f.TabPage1
        Chiama("Timer1_Tick", f.Timer1)
        ' IP3=5 is neither 0 nor 1 and shows "N/A". RL1 is absent from the data and shows "OFF".
        Assert.That({f.IP1.Text, f.IP2.Text, f.IP3.Text, f.RL1.Text, f.RL3.Text}, [Is].EqualTo({"ON", "OFF", "N/A", "OFF", "ON"}))
    End Sub

    <Test> Public Sub IRelèNCSiLeggonoDalDispositivo()
        Connetti()
        ' Register 1009 holds the NC bits RL1=1, RL2=2 and RL3=4, so 6 = 2+4 means RL2 and RL3 are
        ' NC and RL1 is NO.
        Form1.AT.RDW_Command("W07", 1009, 6)
        f.TabControl2.SelectedTab = f.TabPage1
        f.BtnReadRele.PerformClick()
        Assert.That(f.RL1NO.Checked And f.RL2NC.Checked And f.RL3NC.Checked)
    End Sub

    <Test> Public Sub SenzaRispostaInTempoIRelèRestanoEIlPollingRiparte()
        Connetti()
        Form1.AT.Connessione(PortaSoloR00)
        f.RL1NC.Checked = True
        f.BtnReadRele.PerformClick()
        ' With no reply in time, the previous radio choice is left alone and Timer1 runs again.
        Assert.That(f.RL1NC.Checked And f.Timer1.Enabled)
    End Sub

    <Test> Public Sub IRelèNCSiScrivonoSulDispositivo()
        Connetti()
        f.TabControl2.SelectedTab = f.TabPage1
        f.RL1NC.Focus()
        f.RL1NC.Checked = True
        f.RL2NO.Checked = True
        f.RL3NC.Checked = True
        f.BtnWriteRele.Focus()
        f.BtnWriteRele.PerformClick()
        ' RL1 NC and RL3 NC with RL2 NO make 1+4 = 5.
        Assert.That(Form1.AT.RDW_Command("R07", 1009), [Is].EqualTo("5"))
    End Sub

    <Test> Public Sub IlComandoATMostraLaRispostaOChiedeLaConnessione()
        ' Before any connection, clicking the AT picture only opens "No devices connected".
        Assert.That(Finestre(Sub() Chiama("PictureBoxAt_Click", f.PictureBoxAt)), [Is].EqualTo({"No devices connected"}))
        Connetti()
        Form1.AT.RDW_Command("W07", 1009, 3)
        Dim tasti = {Keys.ControlKey, Keys.Menu, Keys.A, Keys.T}
        ' Ctrl, Alt (Keys.Menu), A and T are sent as separate KeyDown events. The command text is
        ' supplied to the window that opens, and the last window shows the reply, here the 3
        ' written just before.
        Dim testi = Finestre(Sub() Array.ForEach(tasti, Sub(t) Chiama("Form1_KeyDown", f, New KeyEventArgs(t))), "R07 1009")
        Assert.That(testi.Last(), [Is].EqualTo("3"))
    End Sub
End Class

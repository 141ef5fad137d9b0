''' <summary>
''' The radar setup, read and written in simple and advanced mode, against the stand-in's memory
''' at the addresses the code names.
''' </summary>
Public Class RadarTests
    Inherits ProvaForm

    Private Shared Function Leggi(ByVal comando As String, ByVal indirizzo As String) As String
        ' R09 is the only read that passes decimale as True, so the decimal registers come back
        ' with a comma separator, for example "3,2", and the other reads come back as plain
        ' integers.
        Return Form1.AT.RDW_Command(comando, indirizzo, decimale:=comando = "R09")
    End Function

    Private Shared Sub Scrivi(ByVal comando As String, ByVal indirizzo As String, ByVal valore As String)
        ' Mirrors Leggi: W09 is the only write sent with decimale set, so "3,2" and "2,5" are
        ' written as decimals.
        Form1.AT.RDW_Command(comando, indirizzo, valore, decimale:=comando = "W09")
    End Sub

    '''<summary>The 35 boxes of the advanced output matrix, R/RT/Y/YT/DF of the 7 outputs.</summary>
    Private Function Matrice() As CheckBox()
        ' Sorting by Name gives a fixed order whatever the panel's layout order is. Only CheckBox
        ' children are kept, so other controls in the panel are skipped.
        Return f.TableLayoutPanel17.Controls.OfType(Of CheckBox).OrderBy(Function(c) c.Name).ToArray()
    End Function

    ''' <summary>
    ''' Each value shows how a register reaches the form: activation mask 4 is shown as "IP2",
    ''' register 2500 is shown unchanged, and the delay registers are divided by 1000, so 1500
    ''' becomes "1,5" and 250 becomes "0,25".
    ''' </summary>
    <Test> Public Sub LaLetturaSempliceMostraIValoriDelDispositivo()
        Connetti()
        Scrivi("W07", "2521", "4")
        Scrivi("W09", "2500", "3,2")
        Scrivi("W08", "2401", "16")
        Scrivi("W08", "2405", "15")
        Scrivi("W08", "2413", "17")
        Scrivi("W08", "2522", "1500")
        Scrivi("W08", "2526", "250")
        f.ButtonReadRadar.PerformClick()
        Assert.That(f.ComboBoxAttivaLaser.Text, [Is].EqualTo("IP2"))
        Assert.That(f.TextBoxAltezzaSoffitto.Text, [Is].EqualTo("3,2"))
        ' The three relay registers hold 16, 15 and 17, which show as True, False and True. Only
        ' values that include 16 show as checked.
        Assert.That({f.CkbRadarRL1.Checked, f.CkbRadarRL2.Checked, f.CkbRadarBuzzer.Checked}, [Is].EqualTo({True, False, True}))
        Assert.That({f.TextBoxRitardoAttivazione.Text, f.TextBoxRitardoDisattivazione.Text}, [Is].EqualTo({"1,5", "0,25"}))
    End Sub

    <Test> Public Sub LaScritturaSempliceTornaUgualeDopoLaRiconnessione()
        Connetti()
        ' Register 2409 is seeded with 10 so the write can show that other bits are kept: checking
        ' RL3 adds 16, so the expected value is 26.
        Scrivi("W08", "2409", "10")
        f.ButtonReadRadar.PerformClick()
        ' Index 3 is shown as "IN1" and is written as mask 8.
        f.ComboBoxAttivaLaser.SelectedIndex = 3
        ' Input typed with a dot is accepted, and after the device read it comes back with a comma
        ' ("2,5").
        f.TextBoxAltezzaSoffitto.Text = "2.5"
        f.CkbRadarRL1.Checked = False
        f.CkbRadarRL3.Checked = True
        f.CkbRadarSemaforo.Checked = True
        ' Delays are multiplied by 1000 on write: "2" becomes 2000 and "0,5" becomes 500.
        f.TextBoxRitardoAttivazione.Text = "2"
        f.TextBoxRitardoDisattivazione.Text = "0,5"
        f.ButtonWriteRadar.PerformClick()
        Assert.That({Leggi("R07", "2521"), Leggi("R09", "2500"), Leggi("R08", "2409"), Leggi("R08", "2522"), Leggi("R08", "2526")},
                    [Is].EqualTo({"8", "2,5", "26", "2000", "500"}))
        ' As in the connection test, reconnecting reloads the settings from the device, so the
        ' assertions below check what was stored rather than what is left in the boxes.
        Riconnetti()
        Assert.That(f.ComboBoxAttivaLaser.Text, [Is].EqualTo("IN1"))
        Assert.That(f.TextBoxAltezzaSoffitto.Text, [Is].EqualTo("2,5"))
        Assert.That({f.CkbRadarRL1.Checked, f.CkbRadarRL3.Checked, f.CkbRadarSemaforo.Checked}, [Is].EqualTo({False, True, True}))
        Assert.That({f.TextBoxRitardoAttivazione.Text, f.TextBoxRitardoDisattivazione.Text}, [Is].EqualTo({"2", "0,5"}))
    End Sub

    <Test> Public Sub LaModalitaAvanzataMostraENascondeIGruppiERilegge()
        Connetti()
        Scrivi("W07", "2520", "7")
        ' Only the checkbox is ticked and no button is clicked. It still shows the advanced groups
        ' and rereads the device, so register 2520 appears as hysteresis "7".
        f.CheckBoxAvanzateRadar.Checked = True
        Dim gruppi As Control() = {f.GroupBoxRangeVoltaggio, f.GroupBoxRangeLettura, f.GroupBoxHyst, f.PanelAdvancedRele, f.CbStandAloneMode}
        Assert.That(gruppi.Select(Function(g) g.Visible), Has.All.True)
        Assert.That(f.TextBoxHysteresis.Text, [Is].EqualTo("7"))
        f.CheckBoxAvanzateRadar.Checked = False
        ' Unchecking hides all five controls again.
        Assert.That(gruppi.Select(Function(g) g.Visible), Has.All.False)
    End Sub

    <Test> Public Sub LaLetturaAvanzataMostraAncheRangeIsteresiMatriceEStandAlone()
        Connetti()
        ' Each entry is "command address value" split on spaces. The values use commas, never
        ' spaces, so the split always gives three parts.
        For Each valore In {"W09 2504 0,5", "W09 2508 9,75", "W09 2512 1,5", "W09 2516 10", "W07 2520 12", "W07 4102 1",
                            "W08 2401 19", "W08 2409 2", "W08 2413 16", "W08 2425 8"}
            Dim parti = valore.Split(" "c)
            Scrivi(parti(0), parti(1), parti(2))
        Next
        ' Checking advanced mode alone fills the range, hysteresis, standalone and matrix boxes
        ' from the registers written above.
        f.CheckBoxAvanzateRadar.Checked = True
        Assert.That({f.TextBoxMinDistanza.Text, f.TextBoxMaxDistanza.Text, f.TextBoxMinVoltaggio.Text, f.TextBoxMaxVoltaggio.Text, f.TextBoxHysteresis.Text},
                    [Is].EqualTo({"0,5", "9,75", "1,5", "10", "12"}))
        Assert.That(f.CbStandAloneMode.Checked)
        ' The matrix bits, as the write test confirms, are R=1, RT=2, Y=4, YT=8 and DF=16. So
        ' RL1's 19 = 16+2+1 gives R, RT and DF on and Y off.
        Assert.That({f.RadarRL1R.Checked, f.RadarRL1RT.Checked, f.RadarRL1Y.Checked, f.CheckBoxRL1DF.Checked}, [Is].EqualTo({True, True, False, True}))
        ' Register 2409 = 2 gives only RT for RL3. Buzzer 2413 = 16 gives DF without YT. Green
        ' 2425 = 8 gives YT.
        Assert.That({f.RadarRL3RT.Checked, f.RadarRL3Y.Checked, f.CheckBoxBuzDF.Checked, f.RadarBuzYT.Checked, f.RadarGreenYT.Checked},
                    [Is].EqualTo({True, False, True, False, True}))
    End Sub

    <Test> Public Sub LaScritturaAvanzataTornaUgualeDopoLaRiconnessione()
        Connetti()
        f.CheckBoxAvanzateRadar.Checked = True
        ' Index 2 is shown as "IP2" and is stored as mask 4 in register 2521.
        f.ComboBoxAttivaLaser.SelectedIndex = 2
        f.TextBoxAltezzaSoffitto.Text = "2.5"
        f.TextBoxMinDistanza.Text = "0.3"
        f.TextBoxMaxDistanza.Text = "8"
        f.TextBoxMinVoltaggio.Text = "0,5"
        f.TextBoxMaxVoltaggio.Text = "9.5"
        f.TextBoxHysteresis.Text = "15"
        f.TextBoxRitardoAttivazione.Text = "1"
        f.TextBoxRitardoDisattivazione.Text = "3"
        f.CbStandAloneMode.Checked = True
        Dim caselle = {f.RadarRL1R, f.RadarRL2YT, f.RadarRL3RT, f.CheckBoxBuzDF, f.RadarRedY, f.CheckBoxYLightDF, f.RadarGreenRT}
        ' Every matrix box is set, and only the listed ones end up checked, so nothing left over
        ' from an earlier state leaks into the write.
        Array.ForEach(Matrice(), Sub(c) c.Checked = caselle.Contains(c))
        f.ButtonWriteRadar.PerformClick()
        ' There is one register every 4 addresses, in the order RL1, RL2, RL3, buzzer, red,
        ' yellow, green. Each listed box sets one bit: RL2YT gives 8, RL3RT gives 2, RedY gives 4,
        ' and so on.
        Assert.That({Leggi("R08", "2401"), Leggi("R08", "2405"), Leggi("R08", "2409"), Leggi("R08", "2413"), Leggi("R08", "2417"), Leggi("R08", "2421"), Leggi("R08", "2425")},
                    [Is].EqualTo({"1", "8", "2", "16", "4", "16", "2"}))
        Assert.That({Leggi("R07", "2521"), Leggi("R09", "2504"), Leggi("R09", "2516"), Leggi("R07", "2520"), Leggi("R07", "4102")},
                    [Is].EqualTo({"4", "0,3", "9,5", "15", "1"}))
        Riconnetti()
        ' EquivalentTo compares the checked names without regard to order.
        Assert.That(Matrice().Where(Function(c) c.Checked).Select(Function(c) c.Name), [Is].EquivalentTo(caselle.Select(Function(c) c.Name)))
        Assert.That(f.ComboBoxAttivaLaser.Text, [Is].EqualTo("IP2"))
        Assert.That({f.TextBoxAltezzaSoffitto.Text, f.TextBoxMinDistanza.Text, f.TextBoxMaxDistanza.Text, f.TextBoxMinVoltaggio.Text, f.TextBoxMaxVoltaggio.Text},
                    [Is].EqualTo({"2,5", "0,3", "8", "0,5", "9,5"}))
        Assert.That({f.TextBoxHysteresis.Text, f.TextBoxRitardoAttivazione.Text, f.TextBoxRitardoDisattivazione.Text}, [Is].EqualTo({"15", "1", "3"}))
        Assert.That(f.CbStandAloneMode.Checked)
    End Sub

    ''' <summary>
    ''' Masks 0 and 32 show "OFF", and 4 and 36 show "IP2", so 32 changes nothing in either case.
    ''' </summary>
    <Test> Public Sub UnaMascheraSenzaBitDiAttivazioneMostraOFFIlBit5NonConta()
        Connetti()
        Dim mostrati As New List(Of String)
        For Each maschera In {"0", "32", "4", "36"}
            Scrivi("W07", "2521", maschera)
            f.ButtonReadRadar.PerformClick()
            mostrati.Add(f.ComboBoxAttivaLaser.Text)
        Next
        Assert.That(mostrati, [Is].EqualTo({"OFF", "OFF", "IP2", "IP2"}))
        ' None of the four masks makes the radar error group visible.
        Assert.That(f.GroupboxRadarError.Visible, [Is].False)
    End Sub

    <Test> Public Sub UnaCasellaVuotaOUnDispositivoMutoMostranoErroreERiabilitanoIlPannello()
        Connetti()
        f.TextBoxAltezzaSoffitto.Text = ""
        ' An empty height box makes the write open exactly one "errore" window.
        Assert.That(Finestre(Sub() f.ButtonWriteRadar.PerformClick()), [Is].EqualTo({"errore"}))
        ' After the failure, the button, the panel and Timer1 must all be enabled again.
        Assert.That(f.ButtonWriteRadar.Enabled And f.Panel36.Enabled And f.Timer1.Enabled)
        ' On PortaSoloR00 the radar read fails in the same way, and the same controls are
        ' re-enabled.
        Form1.AT.Connessione(PortaSoloR00)
        Assert.That(Finestre(Sub() f.ButtonReadRadar.PerformClick()), [Is].EqualTo({"errore"}))
        Assert.That(f.ButtonReadRadar.Enabled And f.Panel36.Enabled And f.Timer1.Enabled)
    End Sub
End Class

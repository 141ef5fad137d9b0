''' <summary>
''' The start, the port list, the info window, the hidden advanced mode, the wait message and the
''' error log.
''' </summary>
Public Class ProgrammaTests
    Inherits ProvaForm

    <Test> Public Sub LAvvioApreForm1ConTitoloPorteEStato()
        ' Invoking OnCreateMainForm through reflection builds the main form the way the
        ' application's startup does, and MainForm then returns it.
        Dim programma As New My.MyApplication()
        Dim nascosti = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        GetType(My.MyApplication).GetMethod("OnCreateMainForm", nascosti).Invoke(programma, Nothing)
        Dim principale As Form1 = GetType(My.MyApplication).GetProperty("MainForm", nascosti).GetValue(programma)
        principale.Show()
        ' The title carries the assembly version as Version.ToString formats it.
        Assert.That(principale.Text, [Is].EqualTo("Laser client v" & GetType(Form1).Assembly.GetName().Version.ToString()))
        Assert.That(principale.ComboBoxComPort.Items, Has.Member(PortaSensore))
        Assert.That(principale.LabelConnected.Text, [Is].EqualTo("Disconnected"))
    End Sub

    <Test> Public Sub IlClicSulComboRifaLElencoEScegliLaPrima()
        f.ComboBoxComPort.Items.Clear()
        ' Chiama runs the private handler directly; the rebuilt list must match the system's ports
        ' and select the first.
        Chiama("ComboBoxComPort_Click", f.ComboBoxComPort)
        Assert.That(f.ComboBoxComPort.Items, [Is].EquivalentTo(IO.Ports.SerialPort.GetPortNames()))
        Assert.That(f.ComboBoxComPort.SelectedIndex, [Is].EqualTo(0))
    End Sub

    <Test> Public Sub LIconaInfoApreFInfoConLaVersione()
        Chiama("PictureBox3_Click", f.PictureBox3)
        Dim info = Application.OpenForms.OfType(Of FInfo).Single()
        Assert.That(info.Visible)
        Assert.That(info.LabelVersione.Text, Does.Contain(GetType(Form1).Assembly.GetName().Version.ToString()))
    End Sub

    <Test> Public Sub NascondereLaModalitaAvanzataScambiaITreControlli()
        ' Finestre clicks OK on the confirmation box and returns its message; OK hides the
        ' advanced checkbox and shows both pictures.
        Assert.That(Finestre(Sub() Chiama("PictureBoxUnlock_Click", f.PictureBoxUnlock)), [Is].EqualTo({"Hide advanced mode ?"}))
        Assert.That(f.CheckBoxAvanzateRadar.Visible, [Is].False)
        Assert.That(f.PictureBoxUnlock.Visible And f.PictureBoxAt.Visible)
    End Sub

    <Test> Public Sub IlMessaggioDAttesaDisabilitaERiabilitaIlForm()
        ' A text argument disables the form and shows the text; no argument re-enables it and sets
        ' the label to Connected.
        f.showWaitMsg("Attendere")
        Assert.That(f.Enabled, [Is].False)
        Assert.That(f.LabelConnected.Text, [Is].EqualTo("Attendere"))
        f.showWaitMsg()
        Assert.That(f.Enabled)
        Assert.That(f.LabelConnected.Text, [Is].EqualTo("Connected"))
    End Sub

    <Test> Public Sub UnoScambioFallitoFinisceNelLog()
        ' Log.txt sits beside the assembly, where AggiornaLog appends; deleting it first leaves
        ' only this test's lines.
        Dim log = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(Form1).Assembly.Location), "Log.txt")
        IO.File.Delete(log)
        Connetti()
        ' 0.0005 s goes out as "0,5" ms, which the device refuses: its KO can't be read as a number.
        f.TextBoxRitardoAttivazione.Text = "0,0005"
        f.ButtonWriteRadar.PerformClick()
        ' Each log line begins with the date, so a line starting with today's date and holding KO
        ' comes from this write.
        Assert.That(IO.File.ReadAllLines(log), Has.Some.StartsWith(Now.ToString("yyyy-MM-dd ")).And.Contains("KO"))
    End Sub
End Class

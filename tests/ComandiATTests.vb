''' <summary>
''' Comandi_AT's rules: the command line it composes, the decimal separator both ways, the
''' timeout and KO.
''' </summary>
Public Class ComandiATTests

    ''' <summary>
    ''' One instance serves every test here; the TearDown closes its port after each.
    ''' </summary>
    Private ReadOnly at As New Comandi_AT()

    <SetUp> Public Sub CulturaItaliana()
        ' With it-IT the decimal separator is a comma, so the conversion to and from the point
        ' shows in the replies.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("it-IT")
    End Sub

    <TearDown> Public Sub Chiudi()
        at.DisconnessioneDispositivo()
    End Sub

    <Test> Public Sub LaRigaLasciaFuoriIVuotiESeparaConUnoSpazio()
        ' The LASER_ECO port returns the received line, so each reply shows the command as
        ' composed.
        Assert.That(at.Connessione(Environment.GetEnvironmentVariable("LASER_ECO")), [Is].EqualTo("OK"))
        Assert.That(at.RDW_Command("W07", 1009, 5), [Is].EqualTo("W07 1009 5"))
        Assert.That(at.RDW_Command("R07 2521", "", ""), [Is].EqualTo("R07 2521"))
    End Sub

    <Test> Public Sub SenzaRispostaInTempoTornaErroreTimeout()
        at.Connessione(Environment.GetEnvironmentVariable("LASER_ECO"))
        Assert.That(at.RDW_Command("R00", timeout:=200), [Is].EqualTo("Errore-Timeout"))
    End Sub

    <Test> Public Sub IDecimaliEsconoColPuntoETornanoConLaVirgola()
        at.Connessione(Environment.GetEnvironmentVariable("LASER_PORT"))
        Assert.That(at.RDW_Command("W09", "2504", "1,25", decimale:=True), [Is].EqualTo("1,25"))
        Assert.That(at.RDW_Command("R09", "2504", decimale:=True), [Is].EqualTo("1,25"))
        Assert.That(at.RDW_Command("W08", "2401", "1,25"), [Is].EqualTo("KO"))
    End Sub

    <Test> Public Sub SenzaPortaApertaTornaKO()
        ' Before and after a failed connection, commands return KO instead of throwing.
        Assert.That(at.RDW_Command("R00"), [Is].EqualTo("KO"))
        Assert.That(at.Connessione(Nothing), [Is].EqualTo("KO"))
        Assert.That(at.Connessione("/dev/ttyUSB-nessuna"), [Is].EqualTo("KO"))
        Assert.That(at.RDW_Command("R00"), [Is].EqualTo("KO"))
    End Sub
End Class

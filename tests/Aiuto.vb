<Assembly: Apartment(Threading.ApartmentState.STA)>

''' <summary>
''' Base of the tests: Form1 opened as the program opens it, the lines that tests/run.sh starts,
''' and the boxes the form opens while a test runs.
''' </summary>
Public MustInherit Class ProvaForm

    Protected Shared ReadOnly PortaSensore As String = Environment.GetEnvironmentVariable("LASER_PORT")
    Protected Shared ReadOnly PortaMuta As String = Environment.GetEnvironmentVariable("LASER_MUTO")
    Protected Shared ReadOnly PortaSoloR00 As String = Environment.GetEnvironmentVariable("LASER_SOLO_R00")
    Protected f As Form1

    <SetUp> Public Sub Apri()
        IO.File.Delete(Environment.GetEnvironmentVariable("LASER_LIVE"))
        f = New Form1()
        f.Show()
        Application.DoEvents()
    End Sub

    <TearDown> Public Sub Chiudi()
        Form1.AT.DisconnessioneDispositivo()
        For Each finestra In Application.OpenForms.Cast(Of Form).ToList()
            finestra.Dispose()
        Next
    End Sub

    Protected Sub Connetti(Optional ByVal porta As String = Nothing)
        f.ComboBoxComPort.SelectedItem = If(porta, PortaSensore)
        f.BtnConnetti.PerformClick()
    End Sub

    Protected Sub Riconnetti()
        f.BtnDisconnetti.PerformClick()
        Connetti()
    End Sub

    ''' <summary>Calls one of Form1's private handlers, as its event would.</summary>
    Protected Sub Chiama(ByVal gestore As String, ByVal mittente As Object, Optional ByVal argomenti As EventArgs = Nothing)
        GetType(Form1).GetMethod(gestore, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
            Invoke(f, New Object() {mittente, If(argomenti, EventArgs.Empty)})
    End Sub

    Protected Shared Sub ScriviLive(ByVal testo As String)
        IO.File.WriteAllText(Environment.GetEnvironmentVariable("LASER_LIVE"), testo)
    End Sub

    ''' <summary>
    ''' Runs azione; each box that opens meanwhile gets risposta in its text box and OK, or is
    ''' closed. Returns the boxes' texts: a message box's message (Mono keeps it in msgbox_text), or
    ''' another form's title.
    ''' </summary>
    Protected Shared Function Finestre(ByVal azione As Action, Optional ByVal risposta As String = "") As List(Of String)
        Dim testi As New List(Of String)
        Dim principali = Application.OpenForms.Cast(Of Form).ToList()
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each finestra In Application.OpenForms.Cast(Of Form).Except(principali).ToList()
                    Dim campo = finestra.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                    testi.Add(If(campo Is Nothing, finestra.Text, CStr(campo.GetValue(finestra))))
                    For Each casella In finestra.Controls.OfType(Of TextBox)
                        casella.Text = risposta
                    Next
                    Dim ok = finestra.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.Text = "OK")
                    If ok Is Nothing Then
                        finestra.Close()
                    Else
                        ok.PerformClick()
                    End If
                Next
            End Sub
        timer.Start()
        Try
            azione()
            Application.DoEvents()
        Finally
            timer.Dispose()
        End Try
        Return testi
    End Function
End Class

''' <summary>
''' Helpers shared by the form and the settings classes.
''' </summary>
Module FunzioniVarie

    ''' <summary>
    ''' Appends the time and the exception's message to Log.txt, beside the program.
    ''' </summary>
    Public Sub AggiornaLog(ByVal ex As Exception)
        Dim cartella = IO.Path.GetDirectoryName(GetType(FunzioniVarie).Assembly.Location)
        IO.File.AppendAllText(IO.Path.Combine(cartella, "Log.txt"),
                              Now.ToString("yyyy-MM-dd HH:mm:ss") & " " & ex.Message & vbCrLf)
    End Sub
End Module

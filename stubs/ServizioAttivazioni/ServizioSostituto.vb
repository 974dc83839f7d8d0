' Stand-in for the licence-check web service, which can't be had: a small server that listens on the loopback
' address given as its argument (for example http://127.0.0.1:8085/) and answers every VerificaLicenza with a
' SOAP response whose result is False. A licence server's stand-in always refuses.
Public Module ServizioSostituto

    Private ReadOnly Rifiuto As Byte() = Encoding.UTF8.GetBytes(
        "<?xml version=""1.0"" encoding=""utf-8""?>" &
        "<soap:Envelope xmlns:soap=""http://schemas.xmlsoap.org/soap/envelope/""><soap:Body>" &
        "<VerificaLicenzaResponse xmlns=""http://tempuri.org/""><VerificaLicenzaResult>false</VerificaLicenzaResult></VerificaLicenzaResponse>" &
        "</soap:Body></soap:Envelope>")

    Sub Main(ByVal args() As String)
        Avvia(args(0))
        Console.WriteLine("Servizio sostituto in ascolto su " & args(0) & ": ogni licenza è rifiutata (Ctrl+C per finire).")
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    ' Starts answering on the address and hands back the listener, which Stop ends.
    Public Function Avvia(ByVal indirizzo As String) As HttpListener
        Dim ascolto As New HttpListener()
        ascolto.Prefixes.Add(indirizzo)
        ascolto.Start()
        Dim risposte As New Threading.Thread(Sub() Rispondi(ascolto)) With {.IsBackground = True}
        risposte.Start()
        Return ascolto
    End Function

    Private Sub Rispondi(ByVal ascolto As HttpListener)
        Do
            Dim richiesta As HttpListenerContext
            Try
                richiesta = ascolto.GetContext()
            Catch ex As Exception When Not ascolto.IsListening
                Exit Do
            End Try
            richiesta.Response.ContentType = "text/xml; charset=utf-8"
            richiesta.Response.OutputStream.Write(Rifiuto, 0, Rifiuto.Length)
            richiesta.Response.Close()
        Loop
    End Sub

End Module

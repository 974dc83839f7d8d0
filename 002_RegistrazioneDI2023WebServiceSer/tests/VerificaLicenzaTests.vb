Public Class VerificaLicenzaTests

    ' A loopback address with a port where nothing listens yet.
    Private Shared Function IndirizzoLibero() As String
        ' Port 0 lets the system pick an unused port; the listener is started only to learn it.
        Dim porta As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        porta.Start()
        IndirizzoLibero = "http://127.0.0.1:" & CType(porta.LocalEndpoint, Net.IPEndPoint).Port & "/"
        porta.Stop()
    End Function

    ' Checks a licence as a caller does, and waits for VerificaLicenzaCompleted.
    Private Shared Function Verifica(ByVal indirizzo As String) As VerificaLicenzaCompletedEventArgs
        Dim esito As VerificaLicenzaCompletedEventArgs = Nothing
        Dim finito As New Threading.ManualResetEvent(False)
        Dim servizio As New ServizioAttivazioni() With {.Url = indirizzo}
        AddHandler servizio.VerificaLicenzaCompleted,
            Sub(sender, e)
                esito = e
                finito.Set()
            End Sub
        servizio.VerificaLicenzaAsync("DI2023-0001")
        ' A 60-second limit turns a handler that never fires into a failed test rather than a
        ' hang.
        Assert.True(finito.WaitOne(60000))
        Return esito
    End Function

    <Fact>
    Public Sub IlRifiutoDelServizioSostitutoArrivaConVerificaLicenzaCompleted()
        Dim indirizzo As String = IndirizzoLibero()
        Dim servizio As Net.HttpListener = ServizioSostituto.Avvia(indirizzo)
        Try
            Dim esito As VerificaLicenzaCompletedEventArgs = Verifica(indirizzo)
            Assert.Null(esito.Error)
            Assert.False(esito.Result)
        Finally
            servizio.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub DoveNessunoAscoltaArrivaLErrore()
        Dim esito As VerificaLicenzaCompletedEventArgs = Verifica(IndirizzoLibero())
        Assert.NotNull(esito.Error)
        ' Reading Result after a failed call throws, with the failure wrapped in
        ' TargetInvocationException.
        Assert.Throws(Of Reflection.TargetInvocationException)(Function() esito.Result)
    End Sub

End Class

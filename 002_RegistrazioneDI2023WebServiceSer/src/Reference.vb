Imports System.CodeDom.Compiler
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

''' <summary>
''' Handler signature for the asynchronous licence check's completion; e carries its outcome.
''' </summary>
<GeneratedCode("System.Web.Services", "4.8.3761.0")>
Public Delegate Sub VerificaLicenzaCompletedEventHandler(ByVal sender As Object, ByVal e As VerificaLicenzaCompletedEventArgs)

''' <summary>
''' The client of the licence-check web service; the caller sets Url to the service's address.
''' </summary>
<GeneratedCode("System.Web.Services", "4.8.3761.0"),
 DebuggerStepThrough(),
 DesignerCategory("code"),
 WebServiceBinding(Name:="ServizioAttivazioniSoap", [Namespace]:="http://tempuri.org/")>
Partial Public Class ServizioAttivazioni
    Inherits SoapHttpClientProtocol

    Private VerificaLicenzaOperationCompleted As SendOrPostCallback

    Public Event VerificaLicenzaCompleted As VerificaLicenzaCompletedEventHandler

    <SoapDocumentMethod("http://tempuri.org/VerificaLicenza", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)>
    Public Function VerificaLicenza(ByVal CodiceLicenza As String) As Boolean
        Dim results() As Object = Me.Invoke("VerificaLicenza", New Object() {CodiceLicenza})
        Return CType(results(0), Boolean)
    End Function

    ''' <summary>
    ''' Checks the licence without waiting: VerificaLicenzaCompleted brings the outcome, or the call's error.
    ''' </summary>
    Public Sub VerificaLicenzaAsync(ByVal CodiceLicenza As String)
        If (Me.VerificaLicenzaOperationCompleted Is Nothing) Then
            Me.VerificaLicenzaOperationCompleted = AddressOf Me.OnVerificaLicenzaOperationCompleted
        End If
        Me.InvokeAsync("VerificaLicenza", New Object() {CodiceLicenza}, Me.VerificaLicenzaOperationCompleted, Nothing)
    End Sub

    Private Sub OnVerificaLicenzaOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As InvokeCompletedEventArgs = CType(arg, InvokeCompletedEventArgs)
        RaiseEvent VerificaLicenzaCompleted(Me, New VerificaLicenzaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
End Class

''' <summary>
''' The outcome of the asynchronous licence check.
''' </summary>
<GeneratedCode("System.Web.Services", "4.8.3761.0"),
 DebuggerStepThrough(),
 DesignerCategory("code")>
Partial Public Class VerificaLicenzaCompletedEventArgs
    Inherits AsyncCompletedEventArgs

    Private ReadOnly results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' Whether the licence is valid; raises the call's error when there was one.
    ''' </summary>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), Boolean)
        End Get
    End Property
End Class

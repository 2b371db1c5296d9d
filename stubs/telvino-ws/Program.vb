' Stand-in for the Telvino web service (TELVINO/TelvinoWebServices.asmx), which can't be had
' here: a SOAP service in the http://tempuri.org/ namespace with only the operations that
' dgOUT_CorpDBV2 calls. Batches live in memory for as long as the service runs.
' Start: dotnet run --project stubs/telvino-ws -- --urls http://127.0.0.1:5088
Imports System.ServiceModel
Imports Microsoft.AspNetCore.Builder
Imports Microsoft.Extensions.DependencyInjection
Imports SoapCore

<ServiceContract(Namespace:="http://tempuri.org/")>
Public Class TelvinoWebServices
    Private ReadOnly batches As New Dictionary(Of String, Long)

    ''' <summary>The id of the named batch; a name not seen before gets the next id.</summary>
    <OperationContract(Action:="http://tempuri.org/GetOrCreateBatchID")>
    Public Function GetOrCreateBatchID(ByVal batchName As String, ByVal lDataSetID As Long, ByVal lJobID As Long, ByVal lGroupID As Long, ByVal lUserID As Long) As Long
        SyncLock batches
            Dim id As Long
            If Not batches.TryGetValue(batchName, id) Then
                id = batches.Count + 1
                batches.Add(batchName, id)
            End If
            Return id
        End SyncLock
    End Function

    ''' <summary>The id of the named batch, or -1 for a name the service doesn't hold.</summary>
    <OperationContract(Action:="http://tempuri.org/GetBatchIDByName")>
    Public Function GetBatchIDByName(ByVal batchName As String, ByVal lDataSetID As Long) As Integer
        SyncLock batches
            Dim id As Long
            If batches.TryGetValue(batchName, id) Then Return CInt(id)
            Return -1
        End SyncLock
    End Function
End Class

Module Program
    Sub Main(ByVal args As String())
        Dim builder = WebApplication.CreateBuilder(args)
        builder.Services.AddSoapCore()
        builder.Services.AddSingleton(Of TelvinoWebServices)()
        Dim app = builder.Build()
        SoapEndpointExtensions.UseSoapEndpoint(Of TelvinoWebServices)(CType(app, IApplicationBuilder), "/TELVINO/TelvinoWebServices.asmx", New SoapEncoderOptions(), SoapSerializer.XmlSerializer)
        app.Run()
    End Sub
End Module

' Stand-in for the card processor (a billing service) and its card-token conversion service, for
' tries and tests on this machine. It hosts the program's own service contracts with BasicHttpBinding
' and answers the conversion service's JSON, all on 127.0.0.1:
'   mono CardProcessor.exe [--port 8732] [--data CardProcessor.data.xml] [--limit 2500] [--convert cards.csv]
'   http://127.0.0.1:<port>/ServiceInformation      sign-on, service information, merchant profiles
'   http://127.0.0.1:<port>/TransactionProcessing   sale, authorize, void, return
'   http://127.0.0.1:<port>/TMS                     transaction query
'   http://127.0.0.1:<port>/ws/Service1.svc/        getSnapConvertData, resetSnapConvertData (JSON)
' --limit is each card's credit limit; --convert loads the cards waiting for conversion
' (MID,ConsentID,CardNumber,MMYY,FName,LName,Address,Zip a line).

Imports System.Net
Imports System.ServiceModel

Namespace Global.CardProcessor

    Public Module Program

        Public Sub Main(ByVal Args() As String)
            Dim Port As Integer = 8732
            Dim ConvertFile As String = ""
            Ledger.DataFile = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "CardProcessor.data.xml")
            For I As Integer = 0 To Args.Length - 2 Step 2
                Select Case Args(I)
                    Case "--port" : Port = CInt(Args(I + 1))
                    Case "--data" : Ledger.DataFile = IO.Path.GetFullPath(Args(I + 1))
                    Case "--limit" : Ledger.Limit = CDec(Val(Args(I + 1)))
                    Case "--convert" : ConvertFile = Args(I + 1)
                End Select
            Next
            Ledger.Load()
            If ConvertFile <> "" Then Ledger.ImportConversions(ConvertFile)

            Dim Base As String = "http://127.0.0.1:" & Port & "/"
            Dim Listener As New HttpListener
            Listener.Prefixes.Add(Base & "ws/Service1.svc/")
            Listener.Start()
            Host(GetType(ServiceInformation), GetType(SolsaDex.EVOServiceInfo.ICWSServiceInformation), Base & "ServiceInformation")
            Host(GetType(TransactionProcessing), GetType(SolsaDex.EvoTransactionProc.ICwsTransactionProcessing), Base & "TransactionProcessing")
            Host(GetType(TransactionManagement), GetType(SolsaDex.EvoDataServices.ITMSOperations), Base & "TMS")
            Console.WriteLine("Card processor stand-in listening on " & Base & " (data " & Ledger.DataFile & ")")
            Do
                Convert(Listener.GetContext())
            Loop
        End Sub

        Private Sub Host(ByVal Service As Type, ByVal Contract As Type, ByVal Address As String)
            Dim Server As New ServiceHost(Service, New Uri(Address))
            Server.AddServiceEndpoint(Contract, New BasicHttpBinding With {.HostNameComparisonMode = HostNameComparisonMode.Exact}, "")
            Server.Open()
        End Sub

        ''' <summary>
        ''' The conversion service: getSnapConvertData hands out the cards of the merchant (MID, or
        ''' the MIDs it begins) not handed out yet, as a JSON array, and marks them converted;
        ''' resetSnapConvertData marks them all waiting again and answers their count.
        ''' </summary>
        Private Sub Convert(ByVal Context As HttpListenerContext)
            Dim GUID As String = Context.Request.QueryString("GUID"), MID As String = Context.Request.QueryString("MID")
            Dim Method As String = Context.Request.Url.Segments.Last
            Dim Body As String = "", Status As Integer = 200
            SyncLock Ledger.Lock
                If String.IsNullOrEmpty(GUID) Or String.IsNullOrEmpty(MID) Then
                    Status = 400
                    Body = """GUID and MID are required"""
                ElseIf Method = "getSnapConvertData" Then
                    Dim Cards As List(Of ConvertRecord) = Ledger.Data.Conversions.FindAll(Function(R) Not R.Converted AndAlso R.MID.StartsWith(MID))
                    Cards.ForEach(Sub(R) R.Converted = True)
                    Ledger.Save()
                    Using Json As New IO.MemoryStream
                        Dim Writer As New Runtime.Serialization.Json.DataContractJsonSerializer(GetType(List(Of ConvertRecord)))
                        Writer.WriteObject(Json, Cards)
                        Body = Text.Encoding.UTF8.GetString(Json.ToArray)
                    End Using
                ElseIf Method = "resetSnapConvertData" Then
                    Dim Cards As List(Of ConvertRecord) = Ledger.Data.Conversions.FindAll(Function(R) R.MID.StartsWith(MID))
                    Cards.ForEach(Sub(R) R.Converted = False)
                    Ledger.Save()
                    Body = Cards.Count.ToString
                Else
                    Status = 404
                End If
            End SyncLock
            Dim Bytes() As Byte = Text.Encoding.UTF8.GetBytes(Body)
            Context.Response.StatusCode = Status
            Context.Response.ContentType = "application/json; charset=utf-8"
            Context.Response.ContentLength64 = Bytes.Length
            Context.Response.OutputStream.Write(Bytes, 0, Bytes.Length)
            Context.Response.Close()
        End Sub

    End Module

End Namespace

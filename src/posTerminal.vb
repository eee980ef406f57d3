' Holds one shared PoyntPOSApi client and a file logger that writes under a PosLog folder beside
' the executable. It wraps pairing, connecting, sale authorization and flow-state queries against
' the terminal at My.Settings.posIpAddress. pairTerminalDevice creates the log folder and the
' client, then stores any returned pairing code in GodaDYTerminalPairingCode.
' connectGodaddyTerminialDevice replaces that client with a new one. CreateSalesRequest and
' GetPaymentFlowStatus take the client as an argument, so callers pass POSapi after one of the
' setup functions has run. Option Compare Text makes the string comparisons here case-insensitive.
Option Compare Text
Imports System.IO
Imports PoyntPOSBridge

Module posTerminal
    Public POSapi As PoyntPOSApi
    Dim posloggerPath As String = Application.StartupPath & "\PosLog\"
    Public apiGodaddyLogger As ILogger = LoggerFactory.CreateFileLogger("posApi", LoggingLevel.Info, posloggerPath)
    Public GodaDYTerminalPairingCode As String = ""
    Public Function pairTerminalDevice() As Boolean

        If Directory.Exists(posloggerPath) = False Then
            Directory.CreateDirectory(posloggerPath)
        End If
        ' An empty address stops the function before any client is built, so POSapi keeps whatever
        ' value it had.
        If My.Settings.posIpAddress = "" Then
            MsgBox("POS IP Adress is required!", vbCritical)
            Return False
        Else
            ' Each call builds a fresh client with a 10-second default timeout and replaces any
            ' earlier one.
            POSapi = New PoyntPOSApi(My.Settings.posIpAddress, apiGodaddyLogger) With {
                .DefaultTimeoutInMs = 10000
            }

            Dim pairingResponse As PairDeviceWithKeyRequest = New PairDeviceWithKeyRequest()
            pairingResponse.PairingRequest.PairingCode = "CallaLiaCode"
            Try
                Dim response2 As PairDeviceWithKeyResponse = POSapi.PairDeviceWithKey("callalia", pairingResponse)
                ' Success depends only on the response carrying a non-empty pairing code.
                ' Otherwise the shared code is cleared, and the response's error pairs are written
                ' to the console as key=value joined by semicolons.
                If Not String.IsNullOrEmpty(response2.PairingCode) Then
                    GodaDYTerminalPairingCode = response2.PairingCode
                    Return True
                Else
                    GodaDYTerminalPairingCode = ""
                    Console.WriteLine("Unable to pair with key. Errors: " + String.Join(";", response2.Error.Select(Function(x) x.Key + "=" & x.Value).ToArray))
                    Return False
                End If
            Catch ex As Exception
                MsgBox(ex.Message, vbCritical)
                Return False
            End Try

        End If
    End Function
    Public Function connectGodaddyTerminialDevice()
        ' Checks the saved setting rather than GodaDYTerminalPairingCode, which is the value
        ' pairTerminalDevice fills.
        If My.Settings.godaddyTerminalPairingCode = "" Then
            MsgBox("Please pair terminal first!", vbCritical)
            Return False
        Else
            POSapi = New PoyntPOSApi(My.Settings.posIpAddress, apiGodaddyLogger) With {
                .DefaultTimeoutInMs = 10000
            }
            POSapi.Key = "YOUR_POS_KEY"
            Dim resp As PairDeviceResponse = POSapi.PairDevice("Nothing")
            MsgBox(resp.Status, vbOKOnly)
            Exit Function
        End If
    End Function
    Public Function CreateSalesRequest(ByVal invoiceNumber As String, ByVal ItemList As DataTable, ByVal api As PoyntPOSApi, ByVal note As String) As Boolean
        Dim cartItems As List(Of OrderItem) = New List(Of OrderItem)() From {
            New OrderItem() With {
                .Name = "item1",
                .Quantity = 1,
                .Tax = 0,
                .Status = "ORDERED",
                .UnitOfMeasure = "EACH",
                .Sku = "sku",
                .UnitPrice = 100
            }
        }

        Dim request As AuthorizeSalesRequest = AuthorizeSalesRequest.Create(60000, "USD", 128)
        request.Payment.Order.Items.AddRange(cartItems)
        request.Payment.Order.Notes = "order notes"
        request.Payment.Order.OrderNumber = invoiceNumber
        request.Payment.Notes = note
        request.Payment.References = New List(Of TransactionReference)() From {
            New TransactionReference() With {
                .Id = "external-id-3fda",
                .CustomType = "externalReferenceId",
                .Type = "CUSTOM"
            }
        }
        request.Payment.DisableTip = True
        request.Payment.ManualEntry = False
        request.Payment.SkipReceiptScreen = False
        request.Payment.SkipSignatureScreen = False
        request.ReceiptPreference = New ReceiptPreference() With {
            .ReceiptType = ReceiptType.EMAIL,
            .Recipient = "dev@poynt.co"
        }
        Dim printRequest As New PrintingRequest With {
            .Content = "abccccc"
        }

        ' The sale is authorized first, then a receipt print is sent. The current payment flow
        ' state is shown in a message box before the payment status is logged.
        Dim response As AuthorizeSalesResponse = api.AuthorizeSales(request)
        Dim printR As New PrintReceiptRequest() With {
            .PoyntRequestId = 111,
            .PrintingRequest = printRequest,
            .Timeout = 6000
        }
        api.PrintReceipt(printR)
        MsgBox(api.GetPaymentFlowState.CurrentState)
        Console.WriteLine("AuthorizeSales Payment Status: " + response.Payment.Status)


    End Function
    ''' <summary>
    ''' Writes the terminal's current payment flow state to the console and does not change it.
    ''' </summary>
    Public Sub GetPaymentFlowStatus(ByVal api As PoyntPOSApi)
        Dim flowState As PaymentFlowState = api.GetPaymentFlowState()
        Console.WriteLine("Current Payment Flow State: " + flowState.CurrentState)
    End Sub
End Module

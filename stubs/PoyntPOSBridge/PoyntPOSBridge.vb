' Stand-in for the GoDaddy Poynt POS Bridge library (PoyntPOSBridge): the API of a card terminal on the local network.
' No terminal is on this machine and none is contacted (no traffic leaves it): every request is logged and answers as a
' terminal that can't be reached: no pairing code and an Error entry, status FAILED, flow state DISCONNECTED.
Imports System.Text

Namespace PoyntPOSBridge

    Public Enum LoggingLevel
        Info
        [Error]
    End Enum

    Public Interface ILogger
        Sub Log(level As LoggingLevel, message As String)
    End Interface

    Public NotInheritable Class LoggerFactory
        Private Sub New()
        End Sub

        ''' <summary>A logger that appends lines at or above the level to &lt;folder&gt;/&lt;name&gt;-&lt;yyyyMMdd&gt;.log (the folder is made on the first line).</summary>
        Public Shared Function CreateFileLogger(name As String, level As LoggingLevel, folder As String) As ILogger
            Return New FileLogger(name, level, folder)
        End Function
    End Class

    Friend Class FileLogger
        Implements ILogger
        Private ReadOnly name As String
        Private ReadOnly level As LoggingLevel
        Private ReadOnly folder As String

        Friend Sub New(name As String, level As LoggingLevel, folder As String)
            Me.name = name
            Me.level = level
            Me.folder = folder
        End Sub

        Public Sub Log(level As LoggingLevel, message As String) Implements ILogger.Log
            If level < Me.level Then Return
            SyncLock Me
                Directory.CreateDirectory(folder)
                File.AppendAllText(Path.Combine(folder, name & "-" & Date.Now.ToString("yyyyMMdd") & ".log"),
                                   Date.Now.ToString("yyyy-MM-dd HH:mm:ss.fff") & " [" & level.ToString() & "] " & message & Environment.NewLine, Encoding.UTF8)
            End SyncLock
        End Sub
    End Class

    Public Class PairingRequest
        Public Property PairingCode As String
    End Class

    Public Class PairDeviceWithKeyRequest
        Public Property PairingRequest As New PairingRequest
    End Class

    Public Class PairDeviceWithKeyResponse
        Public Property PairingCode As String
        Public Property [Error] As New Dictionary(Of String, String)
    End Class

    Public Class PairDeviceResponse
        Public Property Status As String
        Public Property [Error] As New Dictionary(Of String, String)
    End Class

    Public Class OrderItem
        Public Property Name As String
        Public Property Quantity As Integer
        Public Property Tax As Long
        Public Property Status As String
        Public Property UnitOfMeasure As String
        Public Property Sku As String
        Public Property UnitPrice As Long
    End Class

    Public Class Order
        Public Property Items As New List(Of OrderItem)
        Public Property Notes As String
        Public Property OrderNumber As String
    End Class

    Public Class TransactionReference
        Public Property Id As String
        Public Property CustomType As String
        Public Property Type As String
    End Class

    ''' <summary>A payment: amounts in cents, its order, and how the terminal takes it; Status is the terminal's answer.</summary>
    Public Class Payment
        Public Property Amount As Long
        Public Property Currency As String
        Public Property TipAmount As Long
        Public Property Order As New Order
        Public Property Notes As String
        Public Property References As New List(Of TransactionReference)
        Public Property DisableTip As Boolean
        Public Property ManualEntry As Boolean
        Public Property SkipReceiptScreen As Boolean
        Public Property SkipSignatureScreen As Boolean
        Public Property Status As String
    End Class

    Public Enum ReceiptType
        EMAIL
    End Enum

    Public Class ReceiptPreference
        Public Property ReceiptType As ReceiptType
        Public Property Recipient As String
    End Class

    Public Class AuthorizeSalesRequest
        Public Property Payment As New Payment
        Public Property ReceiptPreference As ReceiptPreference

        ''' <summary>A sale of amount (cents) in the currency, with the tip amount (cents).</summary>
        Public Shared Function Create(amount As Long, currency As String, tipAmount As Long) As AuthorizeSalesRequest
            Dim request As New AuthorizeSalesRequest
            request.Payment.Amount = amount
            request.Payment.Currency = currency
            request.Payment.TipAmount = tipAmount
            Return request
        End Function
    End Class

    Public Class AuthorizeSalesResponse
        Public Property Payment As Payment
        Public Property [Error] As New Dictionary(Of String, String)
    End Class

    Public Class PrintingRequest
        Public Property Content As String
    End Class

    Public Class PrintReceiptRequest
        Public Property PoyntRequestId As String
        Public Property PrintingRequest As PrintingRequest
        Public Property Timeout As Integer
    End Class

    Public Class PrintReceiptResponse
        Public Property Status As String
        Public Property [Error] As New Dictionary(Of String, String)
    End Class

    Public Class PaymentFlowState
        Public Property CurrentState As String
        Public Property [Error] As New Dictionary(Of String, String)
    End Class

    ''' <summary>The terminal at an address on the local network.</summary>
    Public Class PoyntPOSApi
        Private ReadOnly address As String
        Private ReadOnly logger As ILogger

        Public Property DefaultTimeoutInMs As Integer = 30000
        Public Property Key As String

        ''' <summary>
        ''' The address is used only in log messages and Key is never read: this stub opens no
        ''' connection, unlike the real library, which sends each request to the terminal at that
        ''' address.
        ''' </summary>
        Public Sub New(ipAddress As String, logger As ILogger)
            address = ipAddress
            Me.logger = logger
        End Sub

        ''' <summary>What every request gets: the terminal did not answer within the timeout.</summary>
        Private Function Unreachable(request As String) As Dictionary(Of String, String)
            Dim message = "The terminal at " & address & " could not be reached (no answer to " & request & " within " & DefaultTimeoutInMs & " ms)."
            If logger IsNot Nothing Then logger.Log(LoggingLevel.Error, message)
            Return New Dictionary(Of String, String) From {{"ConnectionError", message}}
        End Function

        Public Function PairDeviceWithKey(name As String, request As PairDeviceWithKeyRequest) As PairDeviceWithKeyResponse
            Return New PairDeviceWithKeyResponse With {.PairingCode = "", .Error = Unreachable("pairing with key (" & name & ")")}
        End Function

        Public Function PairDevice(pairingCode As String) As PairDeviceResponse
            Return New PairDeviceResponse With {.Status = "FAILED", .Error = Unreachable("pairing")}
        End Function

        ''' <summary>
        ''' The request's order, tip and receipt preference are ignored, and the response carries
        ''' the caller's own Payment object with Status set to FAILED, where the real library
        ''' returns the payment that the terminal sends back.
        ''' </summary>
        Public Function AuthorizeSales(request As AuthorizeSalesRequest) As AuthorizeSalesResponse
            request.Payment.Status = "FAILED"
            Return New AuthorizeSalesResponse With {.Payment = request.Payment, .Error = Unreachable("a sale of " & request.Payment.Amount & " " & request.Payment.Currency)}
        End Function

        Public Function PrintReceipt(request As PrintReceiptRequest) As PrintReceiptResponse
            Return New PrintReceiptResponse With {.Status = "FAILED", .Error = Unreachable("printing a receipt")}
        End Function

        Public Function GetPaymentFlowState() As PaymentFlowState
            Return New PaymentFlowState With {.CurrentState = "DISCONNECTED", .Error = Unreachable("the payment flow state")}
        End Function
    End Class
End Namespace

' Stand-in for the Zebra CoreScanner SDK (Interop.CoreScanner): the scanner and scale service, with no scanner attached
' to this machine. Open and Close work; GetScanners finds none; ExecCommand registers for events (opcodes 1001/1002)
' and answers every command addressed to a scanner that no such scanner is attached. No event is ever raised.
Imports System.Xml.Linq

Namespace CoreScanner

    Public Delegate Sub _ICoreScannerEvents_BarcodeEventEventHandler(eventType As Short, ByRef pscanData As String)
    Public Delegate Sub _ICoreScannerEvents_IOEventEventHandler(type As Short, data As Byte)
    Public Delegate Sub _ICoreScannerEvents_CommandResponseEventEventHandler(status As Short, ByRef prspData As String)

    Public Class CCoreScannerClass
        Private Const STATUS_SUCCESS As Integer = 0
        Private Const ERROR_INVALID_APPHANDLE As Integer = 100
        Private Const ERROR_INVALID_ARG As Integer = 107
        Private Const ERROR_INVALID_SCANNERID As Integer = 108
        Private Const ERROR_ALREADY_OPENED As Integer = 120
        Private Const REGISTER_FOR_EVENTS As Integer = 1001
        Private Const UNREGISTER_FOR_EVENTS As Integer = 1002

        Private opened As Boolean

        ''' <summary>A barcode was scanned (never raised: no scanner is attached).</summary>
        Public Event BarcodeEvent As _ICoreScannerEvents_BarcodeEventEventHandler
        ''' <summary>A scanner's IO event, such as its being claimed by another application (never raised).</summary>
        Public Event IOEvent As _ICoreScannerEvents_IOEventEventHandler
        ''' <summary>The answer to an asynchronous command, such as a scale reading (never raised).</summary>
        Public Event CommandResponseEvent As _ICoreScannerEvents_CommandResponseEventEventHandler

        ''' <summary>Connects to the scanner service for the given scanner types.</summary>
        Public Sub Open(appHandle As Integer, sfScannerTypes As Short(), lengthOfScannerTypes As Short, ByRef status As Integer)
            If opened Then
                status = ERROR_ALREADY_OPENED
                Return
            End If
            If sfScannerTypes Is Nothing OrElse lengthOfScannerTypes <= 0 OrElse lengthOfScannerTypes > sfScannerTypes.Length Then
                status = ERROR_INVALID_ARG
                Return
            End If
            opened = True
            status = STATUS_SUCCESS
        End Sub

        Public Sub Close(appHandle As Integer, ByRef status As Integer)
            opened = False
            status = STATUS_SUCCESS
        End Sub

        ''' <summary>The attached scanners: none.</summary>
        Public Sub GetScanners(ByRef numberOfScanners As Short, sfScannerIDList As Integer(), ByRef outXML As String, ByRef status As Integer)
            If Not opened Then
                status = ERROR_INVALID_APPHANDLE
                Return
            End If
            numberOfScanners = 0
            outXML = "<?xml version=""1.0"" encoding=""UTF-8""?>" & vbLf & "<scanners>" & vbLf & "</scanners>" & vbLf
            status = STATUS_SUCCESS
        End Sub

        ''' <summary>Runs a command: registering for events is the service's own and succeeds; a command for a scanner finds none attached.</summary>
        Public Sub ExecCommand(opcode As Integer, ByRef inXML As String, ByRef outXML As String, ByRef status As Integer)
            outXML = ""
            If Not opened Then
                status = ERROR_INVALID_APPHANDLE
                Return
            End If
            If opcode = REGISTER_FOR_EVENTS OrElse opcode = UNREGISTER_FOR_EVENTS Then
                status = STATUS_SUCCESS
                Return
            End If
            Try
                XDocument.Parse(If(inXML, ""))
            Catch ex As Xml.XmlException
                status = ERROR_INVALID_ARG
                Return
            End Try
            status = ERROR_INVALID_SCANNERID
        End Sub
    End Class
End Namespace

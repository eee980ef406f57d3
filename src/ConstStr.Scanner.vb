''' <summary>
''' The ConstStr members that talk to the Zebra scanners and scale through the CoreScanner SDK.
''' </summary>
Partial Public Module ConstStr

    ''' <summary>The CoreScanner SDK object the scanners and the scale are reached through; Nothing until opened.</summary>
    Public oc As CoreScanner.CCoreScannerClass

    ' CoreScanner opcodes of the scale.
    Private Const SCALE_READ_WEIGHT As Integer = 7000
    Private Const SCALE_ZERO_SCALE As Integer = 7002
    Private ReadOnly scaleLock As New Object

    ''' <summary>True when the SDK is open and the scale of My.Settings.zebraScaleSn was found (weightScannerId).</summary>
    Public ReadOnly Property scaleAvailable As Boolean
        Get
            Return oc IsNot Nothing AndAlso weightScannerId <> ""
        End Get
    End Property

    Private Function scaleCommand(opcode As Integer, ByRef outXml As String) As Boolean
        If Not scaleAvailable Then Return False
        Dim inXml As String = "<inArgs><scannerID>" & weightScannerId & "</scannerID></inArgs>"
        Dim status As Integer = -1
        outXml = ""
        Try
            SyncLock scaleLock
                oc.ExecCommand(opcode, inXml, outXml, status)
            End SyncLock
        Catch ex As Exception
            Return False
        End Try
        Return status = 0
    End Function

    ''' <summary>
    ''' The weight on the scale in ounces (one decimal), or -1 when there is no reading: no scale, or the
    ''' scale reports no stable weight. The scale answers pounds (English) or kilograms (Metric).
    ''' </summary>
    Public Function getScaleWeight() As Double
        Dim outXml As String = ""
        If Not scaleCommand(SCALE_READ_WEIGHT, outXml) OrElse outXml = "" Then Return -1
        Try
            Dim doc = XDocument.Parse(outXml)
            Dim weight = doc.Descendants("weight").FirstOrDefault()
            Dim mode = doc.Descendants("weight_mode").FirstOrDefault()
            Dim status = doc.Descendants("status").FirstOrDefault()
            ' 5: stable zero weight, 6: stable weight; the others (not ready, moving, over the limit...) are no reading.
            If weight Is Nothing OrElse status Is Nothing OrElse (status.Value.Trim() <> "5" AndAlso status.Value.Trim() <> "6") Then Return -1
            Dim value As Double = Val(weight.Value)
            If mode IsNot Nothing AndAlso mode.Value.Trim().Equals("Metric", StringComparison.OrdinalIgnoreCase) Then
                value *= 35.27396195
            Else
                value *= 16
            End If
            Return Math.Round(value, 1)
        Catch ex As Exception
            Return -1
        End Try
    End Function

    ''' <summary>Sets the scale's zero to what is on it now.</summary>
    Public Function zeroScale() As Boolean
        Dim outXml As String = ""
        If scaleCommand(SCALE_ZERO_SCALE, outXml) Then Return True
        MsgBox("Can not zero the scale!", MsgBoxStyle.Critical)
        Return False
    End Function

End Module

' Stand-in for DevExpress.XtraPrinting.BarCode (DevExpress WinForms suite): the bar code symbologies. Each
' generator encodes its text with ZXing.Net into a module matrix that XRBarCode draws.

Imports ZXing
Imports ZXing.Common

Namespace DevExpress.XtraPrinting.BarCode

    Public Enum Code128Charset
        CharsetA = 0
        CharsetB = 1
        CharsetC = 2
        CharsetAuto = 3
    End Enum

    Public Enum QRCodeErrorCorrectionLevel
        L = 0
        M = 1
        Q = 2
        H = 3
    End Enum

    Public Enum QRCodeCompactionMode
        AlphaNumeric = 0
        [Byte] = 1
        Numeric = 2
    End Enum

    ''' <summary>Base of the symbologies.</summary>
    Public MustInherit Class BarCodeGeneratorBase
        ''' <summary>Encodes text into bars (one row) or a square matrix; dark modules are set.</summary>
        Friend MustOverride Function Encode(text As String) As BitMatrix

        ''' <summary>True for two-dimensional codes, whose modules are squares.</summary>
        Friend Overridable ReadOnly Property IsTwoDimensional As Boolean
            Get
                Return False
            End Get
        End Property

        Friend Shared Function Write(text As String, format As BarcodeFormat, hints As Dictionary(Of EncodeHintType, Object)) As BitMatrix
            Return New MultiFormatWriter().encode(text, format, 0, 0, hints)
        End Function
    End Class

    Public Class Code128Generator
        Inherits BarCodeGeneratorBase

        Public Property CharacterSet As Code128Charset = Code128Charset.CharsetAuto
        Public Property AddLeadingZero As Boolean

        Protected Overridable Function Hints() As Dictionary(Of EncodeHintType, Object)
            Dim h As New Dictionary(Of EncodeHintType, Object)
            h(EncodeHintType.MARGIN) = 0
            Select Case CharacterSet
                Case Code128Charset.CharsetA : h(EncodeHintType.FORCE_CODE_SET) = "A"
                Case Code128Charset.CharsetB : h(EncodeHintType.FORCE_CODE_SET) = "B"
                Case Code128Charset.CharsetC : h(EncodeHintType.FORCE_CODE_SET) = "C"
            End Select
            Return h
        End Function

        Protected Overridable Function Prepare(text As String) As String
            If AddLeadingZero AndAlso CharacterSet = Code128Charset.CharsetC AndAlso text.Length Mod 2 = 1 Then Return "0" & text
            Return text
        End Function

        Friend Overrides Function Encode(text As String) As BitMatrix
            Dim content = Prepare(text)
            Dim h = Hints()
            Try
                Return Write(content, BarcodeFormat.CODE_128, h)
            Catch ex As ArgumentException
                ' The chosen character set cannot hold this text: let the encoder choose.
                If Not h.ContainsKey(EncodeHintType.FORCE_CODE_SET) Then Throw
                h.Remove(EncodeHintType.FORCE_CODE_SET)
                Return Write(content, BarcodeFormat.CODE_128, h)
            End Try
        End Function
    End Class

    ''' <summary>GS1-128 (UCC/EAN-128): Code 128 that starts with FNC1; application identifiers may be written in
    ''' parentheses, and FNC1Substitute marks a separator.</summary>
    Public Class EAN128Generator
        Inherits Code128Generator

        Public Property FNC1Substitute As String = "#"
        Public Property HumanReadableText As Boolean = True

        Protected Overrides Function Hints() As Dictionary(Of EncodeHintType, Object)
            Dim h = MyBase.Hints()
            h(EncodeHintType.GS1_FORMAT) = True
            Return h
        End Function

        Protected Overrides Function Prepare(text As String) As String
            Dim s = MyBase.Prepare(text).Replace("(", "").Replace(")", "")
            If Not String.IsNullOrEmpty(FNC1Substitute) Then s = s.Replace(FNC1Substitute, ChrW(&HF1))
            Return s
        End Function
    End Class

    Public Class QRCodeGenerator
        Inherits BarCodeGeneratorBase

        Public Property ErrorCorrectionLevel As QRCodeErrorCorrectionLevel = QRCodeErrorCorrectionLevel.L
        Public Property CompactionMode As QRCodeCompactionMode = QRCodeCompactionMode.AlphaNumeric

        Friend Overrides ReadOnly Property IsTwoDimensional As Boolean
            Get
                Return True
            End Get
        End Property

        Friend Overrides Function Encode(text As String) As BitMatrix
            Dim h As New Dictionary(Of EncodeHintType, Object)
            h(EncodeHintType.MARGIN) = 0
            h(EncodeHintType.CHARACTER_SET) = "UTF-8"
            Select Case ErrorCorrectionLevel
                Case QRCodeErrorCorrectionLevel.M : h(EncodeHintType.ERROR_CORRECTION) = ZXing.QrCode.Internal.ErrorCorrectionLevel.M
                Case QRCodeErrorCorrectionLevel.Q : h(EncodeHintType.ERROR_CORRECTION) = ZXing.QrCode.Internal.ErrorCorrectionLevel.Q
                Case QRCodeErrorCorrectionLevel.H : h(EncodeHintType.ERROR_CORRECTION) = ZXing.QrCode.Internal.ErrorCorrectionLevel.H
                Case Else : h(EncodeHintType.ERROR_CORRECTION) = ZXing.QrCode.Internal.ErrorCorrectionLevel.L
            End Select
            Return Write(text, BarcodeFormat.QR_CODE, h)
        End Function
    End Class
End Namespace

' Stand-in for Aspose.PSD's reading and writing of Photoshop files (PSD, and PSB for large documents): 8- and 16-bit
' RGB or Grayscale, layers with their names, opacity, visibility and masks, raw/RLE/ZIP channel data, the flattened
' image. Text, effects and blend modes are not drawn again: layers are read as the pixels the file holds, and written
' as plain pixel layers (RLE) with the flattened image.
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO.Compression
Imports System.Runtime.InteropServices
Imports System.Text
Imports Aspose.PSD.FileFormats.Psd.Layers

Namespace Aspose.PSD.FileFormats.Psd

    ''' <summary>32-bit ARGB pixels of System.Drawing bitmaps.</summary>
    Friend Module Pixels
        Friend Function GetArgb(b As Bitmap) As Integer()
            Dim result(b.Width * b.Height - 1) As Integer
            Dim data = b.LockBits(New System.Drawing.Rectangle(0, 0, b.Width, b.Height), ImageLockMode.ReadOnly, PixelFormat.Format32bppArgb)
            For y = 0 To b.Height - 1
                Marshal.Copy(IntPtr.Add(data.Scan0, y * data.Stride), result, y * b.Width, b.Width)
            Next
            b.UnlockBits(data)
            Return result
        End Function

        Friend Function FromArgb(width As Integer, height As Integer, argb As Integer()) As Bitmap
            Dim b As New Bitmap(width, height, PixelFormat.Format32bppArgb)
            Dim data = b.LockBits(New System.Drawing.Rectangle(0, 0, width, height), ImageLockMode.WriteOnly, PixelFormat.Format32bppArgb)
            For y = 0 To height - 1
                Marshal.Copy(argb, y * width, IntPtr.Add(data.Scan0, y * data.Stride), width)
            Next
            b.UnlockBits(data)
            Return b
        End Function

        Friend Function ToArgbBitmap(source As System.Drawing.Image) As Bitmap
            Dim b As New Bitmap(source.Width, source.Height, PixelFormat.Format32bppArgb)
            b.SetResolution(source.HorizontalResolution, source.VerticalResolution)
            Using g = Graphics.FromImage(b)
                g.DrawImage(source, New System.Drawing.Rectangle(0, 0, source.Width, source.Height))
            End Using
            Return b
        End Function
    End Module

    Friend Module PsdFile
        ''' <summary>Keys of additional layer information whose length is 8 bytes in a PSB file.</summary>
        Private ReadOnly LongKeys As String() = {"LMsk", "Lr16", "Lr32", "Layr", "Mt16", "Mt32", "Mtrn", "Alph", "FMsk", "lnk2", "FEid", "FXid", "PxSD"}
        Private ReadOnly Latin1 As Encoding = Encoding.GetEncoding(28591)

        Private Class Source
            Friend ReadOnly Data As Byte()
            Friend Pos As Long
            Friend Sub New(data As Byte())
                Me.Data = data
            End Sub
            Private Sub Need(n As Long)
                If Pos + n > Data.Length Then Throw New InvalidDataException("The Photoshop file is cut short.")
            End Sub
            Friend Function U8() As Integer
                Need(1)
                Pos += 1
                Return Data(CInt(Pos - 1))
            End Function
            Friend Function U16() As Integer
                Return (U8() << 8) Or U8()
            End Function
            Friend Function I16() As Integer
                Dim v = U16()
                Return If(v >= &H8000, v - &H10000, v)
            End Function
            Friend Function I32() As Integer
                Return (U16() << 16) Or U16()
            End Function
            Friend Function U32() As Long
                Return CLng(I32()) And &HFFFFFFFFL
            End Function
            Friend Function I64() As Long
                Return (U32() << 32) Or U32()
            End Function
            Friend Function Ascii(n As Integer) As String
                Need(n)
                Dim s = Encoding.ASCII.GetString(Data, CInt(Pos), n)
                Pos += n
                Return s
            End Function
            Friend Function Bytes(n As Long) As Byte()
                Need(n)
                Dim b(CInt(n) - 1) As Byte
                Array.Copy(Data, Pos, b, 0, n)
                Pos += n
                Return b
            End Function
            Friend Function PeekSignature() As Boolean
                If Pos + 4 > Data.Length Then Return False
                Dim s = Encoding.ASCII.GetString(Data, CInt(Pos), 4)
                Return s = "8BIM" OrElse s = "8B64"
            End Function
        End Class

        Private Class LayerRecord
            Friend Top, Left, Bottom, Right As Integer
            Friend Channels As New List(Of KeyValuePair(Of Integer, Long))
            Friend Opacity, Flags As Integer
            Friend Name As String = ""
            Friend IsText As Boolean
            Friend Text As String
            Friend MaskTop, MaskLeft, MaskBottom, MaskRight, MaskDefault, MaskFlags As Integer
            Friend HasMask As Boolean
        End Class

        ''' <summary>Reads a Photoshop file into a PsdImage.</summary>
        Friend Function Read(stream As Stream, Optional readOnlyMode As Boolean = False) As PsdImage
            Dim all As Byte()
            Using ms As New MemoryStream()
                stream.CopyTo(ms)
                all = ms.ToArray()
            End Using
            Dim r As New Source(all)
            If all.Length < 26 OrElse r.Ascii(4) <> "8BPS" Then Throw New InvalidDataException("Cannot open an image: it is not a Photoshop (PSD/PSB) file.")
            Dim version = r.U16()
            If version <> 1 AndAlso version <> 2 Then Throw New InvalidDataException("Unknown Photoshop file version " & version & ".")
            r.Pos += 6
            Dim channels = r.U16()
            Dim height = r.I32()
            Dim width = r.I32()
            Dim depth = r.U16()
            Dim mode = r.U16()
            ' Only RGB and Grayscale files at 8 or 16 bits get past these checks, whereas
            ' Aspose.PSD also opens CMYK, Lab, Indexed and Bitmap files and other bit depths.
            If mode <> 3 AndAlso mode <> 1 Then Throw New NotSupportedException("Colour mode " & mode & " is not read by this stand-in (RGB and Grayscale are).")
            If depth <> 8 AndAlso depth <> 16 Then Throw New NotSupportedException("Bit depth " & depth & " is not read by this stand-in (8 and 16 are).")

            Dim colourModeLen = r.U32()
            r.Pos += colourModeLen
            Dim resEnd = r.U32() + r.Pos
            Dim resolution As Double = 72
            While r.Pos + 12 <= resEnd AndAlso r.PeekSignature()
                r.Pos += 4
                Dim id = r.U16()
                Dim nameLen = r.U8()
                r.Pos += nameLen + If((nameLen + 1) Mod 2 = 1, 1, 0)
                Dim size = r.U32()
                Dim start = r.Pos
                If id = &H3ED AndAlso size >= 4 Then resolution = r.I32() / 65536.0
                r.Pos = start + size + (size Mod 2)
            End While
            r.Pos = resEnd

            Dim image As New PsdImage(width, height, False) With {.Resolution = resolution, .ReadOnlyMode = readOnlyMode}
            Dim mergedAlpha = False
            Dim lmLen = If(version = 1, r.U32(), r.I64())
            Dim lmEnd = r.Pos + lmLen
            If lmLen > 0 Then
                Dim liLen = If(version = 1, r.U32(), r.I64())
                Dim liEnd = r.Pos + liLen
                If liLen > 0 Then mergedAlpha = ReadLayers(r, image, version, depth, mode)
                r.Pos = liEnd
                If r.Pos + 4 <= lmEnd Then
                    Dim globalMaskLen = r.U32()
                    r.Pos += globalMaskLen
                End If
                ' 16-bit files keep their layers in the additional information that follows (Lr16).
                While r.Pos + 12 <= lmEnd
                    If Not r.PeekSignature() Then
                        r.Pos += (4 - r.Pos Mod 4) Mod 4
                        If Not r.PeekSignature() Then Exit While
                    End If
                    r.Pos += 4
                    Dim key = r.Ascii(4)
                    Dim len = If(version = 2 AndAlso LongKeys.Contains(key), r.I64(), r.U32())
                    Dim start = r.Pos
                    If (key = "Lr16" OrElse key = "Layr") AndAlso image.Layers.Length = 0 AndAlso len > 0 Then
                        mergedAlpha = ReadLayers(r, image, version, depth, mode)
                    End If
                    r.Pos = start + len
                End While
            End If
            r.Pos = lmEnd

            Dim compression = r.U16()
            Dim planes = ReadMerged(r, compression, width, height, channels, depth, version)
            Dim alpha = If(mergedAlpha AndAlso channels > If(mode = 3, 3, 1), planes(If(mode = 3, 3, 1)), Nothing)
            image.Composite = ToBitmap(width, height, planes, mode, alpha)
            image.Composite.SetResolution(CSng(resolution), CSng(resolution))
            Return image
        End Function

        Private Function ReadLayers(r As Source, image As PsdImage, version As Integer, depth As Integer, mode As Integer) As Boolean
            Dim count = r.I16()
            Dim mergedAlpha = count < 0
            count = Math.Abs(count)
            Dim records As New List(Of LayerRecord)
            For i = 1 To count
                Dim rec As New LayerRecord With {.Top = r.I32(), .Left = r.I32(), .Bottom = r.I32(), .Right = r.I32()}
                Dim nch = r.U16()
                For c = 1 To nch
                    Dim id = r.I16()
                    rec.Channels.Add(New KeyValuePair(Of Integer, Long)(id, If(version = 1, r.U32(), r.I64())))
                Next
                ' Skips the "8BIM" signature and the four-character blend-mode key, so a layer's
                ' blend mode is not kept, whereas Aspose.PSD keeps each layer's blend mode on the
                ' layer.
                r.Pos += 8
                rec.Opacity = r.U8()
                r.U8()
                rec.Flags = r.U8()
                r.U8()
                Dim extraEnd = r.U32() + r.Pos
                Dim maskLen = r.U32()
                Dim maskStart = r.Pos
                If maskLen >= 18 Then
                    rec.HasMask = True
                    rec.MaskTop = r.I32() : rec.MaskLeft = r.I32() : rec.MaskBottom = r.I32() : rec.MaskRight = r.I32()
                    rec.MaskDefault = r.U8() : rec.MaskFlags = r.U8()
                End If
                r.Pos = maskStart + maskLen
                Dim rangesLen = r.U32()
                r.Pos += rangesLen
                Dim nameLen = r.U8()
                rec.Name = Latin1.GetString(r.Bytes(nameLen))
                r.Pos += (4 - (nameLen + 1) Mod 4) Mod 4
                While r.Pos + 12 <= extraEnd AndAlso r.PeekSignature()
                    r.Pos += 4
                    Dim key = r.Ascii(4)
                    Dim len = If(version = 2 AndAlso LongKeys.Contains(key), r.I64(), r.U32())
                    Dim start = r.Pos
                    Select Case key
                        Case "luni"
                            Dim n = r.I32()
                            rec.Name = Encoding.BigEndianUnicode.GetString(r.Bytes(2L * n)).TrimEnd(ChrW(0))
                        Case "TySh"
                            rec.IsText = True
                            rec.Text = FindText(r.Data, start, len)
                    End Select
                    r.Pos = start + len
                End While
                r.Pos = extraEnd
                records.Add(rec)
            Next
            For Each rec In records
                Dim w = rec.Right - rec.Left
                Dim h = rec.Bottom - rec.Top
                Dim planes As New Dictionary(Of Integer, Byte())
                For Each ch In rec.Channels
                    Dim start = r.Pos
                    Dim cw = w, chh = h
                    If ch.Key = -2 Then cw = rec.MaskRight - rec.MaskLeft : chh = rec.MaskBottom - rec.MaskTop
                    If ch.Value >= 2 AndAlso ch.Key >= -2 AndAlso cw > 0 AndAlso chh > 0 Then
                        Dim comp = r.U16()
                        planes(ch.Key) = ReadChannel(r, comp, cw, chh, depth, version, start + ch.Value)
                    End If
                    r.Pos = start + ch.Value
                Next
                Dim bmp As Bitmap
                If w > 0 AndAlso h > 0 Then
                    Dim colour = If(mode = 3, {Plane(planes, 0), Plane(planes, 1), Plane(planes, 2)}, {Plane(planes, 0)})
                    Dim alpha As Byte() = Nothing
                    planes.TryGetValue(-1, alpha)
                    bmp = ToBitmap(w, h, colour, mode, alpha)
                Else
                    bmp = New Bitmap(1, 1, PixelFormat.Format32bppArgb)
                End If
                ' Each record becomes either a text layer or a plain pixel layer, so group
                ' dividers, adjustment layers and fill layers all arrive as plain layers, whereas
                ' Aspose.PSD gives them their own layer classes.
                Dim layer As Layer = If(rec.IsText, New TextLayer(bmp, rec.Name, rec.Text), New Layer(bmp, rec.Name))
                layer.Left = rec.Left
                layer.Top = rec.Top
                layer.Opacity = CByte(rec.Opacity)
                layer.Visible = (rec.Flags And 2) = 0
                Dim maskPlane As Byte() = Nothing
                If rec.HasMask AndAlso (rec.MaskFlags And 2) = 0 AndAlso planes.TryGetValue(-2, maskPlane) Then
                    layer.AddLayerMask(New LayerMaskData With {
                        .Left = rec.MaskLeft, .Top = rec.MaskTop, .Width = rec.MaskRight - rec.MaskLeft, .Height = rec.MaskBottom - rec.MaskTop,
                        .DefaultColor = CByte(rec.MaskDefault), .ImageData = maskPlane})
                End If
                image.AddLayer(layer)
            Next
            Return mergedAlpha
        End Function

        Private Function Plane(planes As Dictionary(Of Integer, Byte()), id As Integer) As Byte()
            Dim p As Byte() = Nothing
            Return If(planes.TryGetValue(id, p), p, Nothing)
        End Function

        ''' <summary>The text of a type layer: the descriptor item 'Txt ' of type TEXT (UTF-16, big-endian).</summary>
        Private Function FindText(data As Byte(), start As Long, length As Long) As String
            Dim marker = Encoding.ASCII.GetBytes("Txt TEXT")
            Dim last = Math.Min(data.Length, start + length) - marker.Length - 4
            For i = start To last
                Dim hit = True
                For k = 0 To marker.Length - 1
                    If data(CInt(i + k)) <> marker(k) Then hit = False : Exit For
                Next
                If hit Then
                    Dim p = CInt(i + marker.Length)
                    Dim n = (CInt(data(p)) << 24) Or (CInt(data(p + 1)) << 16) Or (CInt(data(p + 2)) << 8) Or data(p + 3)
                    If n < 0 OrElse p + 4 + 2 * n > data.Length Then Return Nothing
                    Return Encoding.BigEndianUnicode.GetString(data, p + 4, 2 * n).TrimEnd(ChrW(0)).Replace(vbCr, vbCrLf)
                End If
            Next
            Return Nothing
        End Function

        ''' <summary>One channel of a layer, as 8-bit samples.</summary>
        Private Function ReadChannel(r As Source, compression As Integer, w As Integer, h As Integer, depth As Integer, version As Integer, limit As Long) As Byte()
            Dim bps = depth \ 8
            Dim rowBytes = w * bps
            Dim raw As Byte()
            Select Case compression
                Case 0
                    raw = r.Bytes(CLng(rowBytes) * h)
                Case 1
                    Dim counts(h - 1) As Integer
                    For y = 0 To h - 1
                        counts(y) = If(version = 1, r.U16(), r.I32())
                    Next
                    raw = New Byte(rowBytes * h - 1) {}
                    For y = 0 To h - 1
                        Unpack(r.Data, r.Pos, counts(y), raw, y * rowBytes, rowBytes)
                        r.Pos += counts(y)
                    Next
                Case 2, 3
                    raw = New Byte(rowBytes * h - 1) {}
                    Using z As New DeflateStream(New MemoryStream(r.Data, CInt(r.Pos + 2), CInt(limit - r.Pos - 2)), CompressionMode.Decompress)
                        Dim got = 0
                        While got < raw.Length
                            Dim n = z.Read(raw, got, raw.Length - got)
                            If n = 0 Then Exit While
                            got += n
                        End While
                    End Using
                    If compression = 3 Then
                        For y = 0 To h - 1
                            Dim o = y * rowBytes
                            If bps = 1 Then
                                For x = 1 To w - 1
                                    raw(o + x) = CByte((CInt(raw(o + x)) + raw(o + x - 1)) And &HFF)
                                Next
                            Else
                                For x = 1 To w - 1
                                    Dim prev = (CInt(raw(o + 2 * x - 2)) << 8) Or raw(o + 2 * x - 1)
                                    Dim cur = ((CInt(raw(o + 2 * x)) << 8) Or raw(o + 2 * x + 1)) + prev And &HFFFF
                                    raw(o + 2 * x) = CByte(cur >> 8)
                                    raw(o + 2 * x + 1) = CByte(cur And &HFF)
                                Next
                            End If
                        Next
                    End If
                Case Else
                    Throw New NotSupportedException("Channel compression " & compression & " is unknown.")
            End Select
            ' For 16-bit files only the high byte of each sample is kept, so the extra precision
            ' is dropped, whereas Aspose.PSD reads 16-bit channels at their full depth.
            Return EightBit(raw, w * h, bps)
        End Function

        ''' <summary>The flattened image's channels (one compression for all; RLE counts for every row of every channel first).</summary>
        Private Function ReadMerged(r As Source, compression As Integer, w As Integer, h As Integer, channels As Integer, depth As Integer, version As Integer) As Byte()()
            Dim bps = depth \ 8
            Dim rowBytes = w * bps
            Dim planes(channels - 1)() As Byte
            Select Case compression
                Case 0
                    For c = 0 To channels - 1
                        planes(c) = EightBit(r.Bytes(CLng(rowBytes) * h), w * h, bps)
                    Next
                Case 1
                    Dim counts(channels * h - 1) As Integer
                    For i = 0 To counts.Length - 1
                        counts(i) = If(version = 1, r.U16(), r.I32())
                    Next
                    For c = 0 To channels - 1
                        Dim raw(rowBytes * h - 1) As Byte
                        For y = 0 To h - 1
                            Dim n = counts(c * h + y)
                            Unpack(r.Data, r.Pos, n, raw, y * rowBytes, rowBytes)
                            r.Pos += n
                        Next
                        planes(c) = EightBit(raw, w * h, bps)
                    Next
                Case Else
                    Throw New NotSupportedException("Compression " & compression & " of the flattened image is not read by this stand-in.")
            End Select
            Return planes
        End Function

        Private Function EightBit(raw As Byte(), count As Integer, bps As Integer) As Byte()
            If bps = 1 Then Return raw
            Dim result(count - 1) As Byte
            For i = 0 To count - 1
                result(i) = raw(i * bps)
            Next
            Return result
        End Function

        ''' <summary>PackBits: a header byte n, then n+1 literal bytes (n >= 0) or one byte repeated 1-n times (n < 0).</summary>
        Private Sub Unpack(src As Byte(), start As Long, count As Integer, dest As Byte(), offset As Integer, length As Integer)
            Dim i = CInt(start), last = CInt(start) + count, o = offset, stopAt = offset + length
            While i < last AndAlso o < stopAt
                Dim n = CInt(src(i))
                i += 1
                If n < 128 Then
                    Dim k = Math.Min(n + 1, stopAt - o)
                    Array.Copy(src, i, dest, o, k)
                    i += n + 1
                    o += k
                ElseIf n > 128 Then
                    Dim k = Math.Min(257 - n, stopAt - o)
                    Dim v = src(i)
                    i += 1
                    For j = 1 To k
                        dest(o) = v
                        o += 1
                    Next
                End If
            End While
        End Sub

        Private Function ToBitmap(w As Integer, h As Integer, colour As Byte()(), mode As Integer, alpha As Byte()) As Bitmap
            Dim argb(w * h - 1) As Integer
            For i = 0 To argb.Length - 1
                Dim a = If(alpha Is Nothing, 255, CInt(alpha(i)))
                Dim rr, gg, bb As Integer
                If mode = 3 Then
                    rr = If(colour(0) Is Nothing, 0, colour(0)(i))
                    gg = If(colour(1) Is Nothing, 0, colour(1)(i))
                    bb = If(colour(2) Is Nothing, 0, colour(2)(i))
                Else
                    rr = If(colour(0) Is Nothing, 0, colour(0)(i))
                    gg = rr
                    bb = rr
                End If
                argb(i) = (a << 24) Or (rr << 16) Or (gg << 8) Or bb
            Next
            Return Pixels.FromArgb(w, h, argb)
        End Function

        ' ---- writing ----

        Private Sub PutU16(s As Stream, v As Integer)
            s.WriteByte(CByte((v >> 8) And &HFF))
            s.WriteByte(CByte(v And &HFF))
        End Sub

        Private Sub PutI32(s As Stream, v As Integer)
            PutU16(s, (v >> 16) And &HFFFF)
            PutU16(s, v And &HFFFF)
        End Sub

        Private Sub PutLength(s As Stream, v As Long, version As Integer)
            If version = 2 Then PutI32(s, CInt(v >> 32))
            PutI32(s, CInt(v And &HFFFFFFFFL))
        End Sub

        Private Sub PutAscii(s As Stream, text As String)
            Dim b = Encoding.ASCII.GetBytes(text)
            s.Write(b, 0, b.Length)
        End Sub

        ''' <summary>Writes an 8-bit RGB Photoshop file: the layers (pixels as shown, with name and visibility) and the flattened image with its transparency.</summary>
        Friend Sub Write(target As Stream, width As Integer, height As Integer, resolution As Double, layers As List(Of Layer), flat As Bitmap)
            Dim version = If(width > 30000 OrElse height > 30000, 2, 1)
            Dim s As New BufferedStream(target, 1 << 16)
            PutAscii(s, "8BPS")
            PutU16(s, version)
            s.Write(New Byte(5) {}, 0, 6)
            PutU16(s, 4)
            PutI32(s, height)
            PutI32(s, width)
            PutU16(s, 8)
            PutU16(s, 3)
            PutI32(s, 0)
            ' Image resources: the resolution (ResolutionInfo, pixels per inch).
            PutI32(s, 28)
            PutAscii(s, "8BIM")
            PutU16(s, &H3ED)
            PutU16(s, 0)
            PutI32(s, 16)
            Dim fixedRes = CInt(Math.Round(resolution * 65536))
            PutI32(s, fixedRes) : PutU16(s, 1) : PutU16(s, 1)
            PutI32(s, fixedRes) : PutU16(s, 1) : PutU16(s, 1)

            Dim info As New MemoryStream()
            PutU16(info, (-layers.Count) And &HFFFF)
            Dim channelData As New List(Of Byte()())
            For Each layer In layers
                Using shown = layer.Effective()
                    Dim planes = Split(Pixels.GetArgb(shown))
                    Dim encoded = {Encode(planes(3), shown.Width, shown.Height, version), Encode(planes(0), shown.Width, shown.Height, version),
                                   Encode(planes(1), shown.Width, shown.Height, version), Encode(planes(2), shown.Width, shown.Height, version)}
                    channelData.Add(encoded)
                    PutI32(info, layer.Top)
                    PutI32(info, layer.Left)
                    PutI32(info, layer.Top + shown.Height)
                    PutI32(info, layer.Left + shown.Width)
                    PutU16(info, 4)
                    Dim ids = {-1, 0, 1, 2}
                    For c = 0 To 3
                        PutU16(info, ids(c) And &HFFFF)
                        PutLength(info, encoded(c).Length, version)
                    Next
                End Using
                PutAscii(info, "8BIMnorm")
                ' Opacity is always written as 255 and the blend mode as "norm", and no mask
                ' channel is written, because Effective has already multiplied the opacity and
                ' mask into the alpha plane; Aspose.PSD instead writes each layer's own opacity,
                ' blend mode and mask.
                info.WriteByte(255)
                info.WriteByte(0)
                info.WriteByte(CByte(If(layer.Visible, 0, 2)))
                info.WriteByte(0)
                Dim extra As New MemoryStream()
                PutI32(extra, 0)
                PutI32(extra, 0)
                Dim name = If(layer.DisplayName, "")
                Dim ascii = Latin1.GetBytes(If(name.Length > 255, name.Substring(0, 255), name))
                extra.WriteByte(CByte(ascii.Length))
                extra.Write(ascii, 0, ascii.Length)
                extra.Write(New Byte(2) {}, 0, (4 - (ascii.Length + 1) Mod 4) Mod 4)
                PutAscii(extra, "8BIMluni")
                Dim unicode = Encoding.BigEndianUnicode.GetBytes(name)
                Dim pad = (4 - unicode.Length Mod 4) Mod 4
                PutI32(extra, 4 + unicode.Length + pad)
                PutI32(extra, name.Length)
                extra.Write(unicode, 0, unicode.Length)
                extra.Write(New Byte(3) {}, 0, pad)
                PutI32(info, CInt(extra.Length))
                extra.WriteTo(info)
            Next
            For Each encoded In channelData
                For Each c In encoded
                    info.Write(c, 0, c.Length)
                Next
            Next
            While info.Length Mod 4 <> 0
                info.WriteByte(0)
            End While
            Dim lengthSize = If(version = 2, 8, 4)
            PutLength(s, lengthSize + info.Length + 4, version)
            PutLength(s, info.Length, version)
            info.WriteTo(s)
            PutI32(s, 0)

            ' The flattened image: RGB and its transparency, RLE; the counts of all rows first.
            Dim flatPlanes = Split(Pixels.GetArgb(flat))
            PutU16(s, 1)
            Dim rows As New List(Of Byte())
            For Each c In {0, 1, 2, 3}
                For y = 0 To height - 1
                    rows.Add(Pack(flatPlanes(c), y * width, width))
                Next
            Next
            For Each row In rows
                If version = 1 Then PutU16(s, row.Length) Else PutI32(s, row.Length)
            Next
            For Each row In rows
                s.Write(row, 0, row.Length)
            Next
            s.Flush()
        End Sub

        ''' <summary>R, G, B, A planes of ARGB pixels.</summary>
        Private Function Split(argb As Integer()) As Byte()()
            Dim planes = {New Byte(argb.Length - 1) {}, New Byte(argb.Length - 1) {}, New Byte(argb.Length - 1) {}, New Byte(argb.Length - 1) {}}
            For i = 0 To argb.Length - 1
                Dim p = argb(i)
                planes(0)(i) = CByte((p >> 16) And &HFF)
                planes(1)(i) = CByte((p >> 8) And &HFF)
                planes(2)(i) = CByte(p And &HFF)
                planes(3)(i) = CByte((p >> 24) And &HFF)
            Next
            Return planes
        End Function

        ''' <summary>A layer channel: compression 1 (RLE), the row byte counts, the packed rows.</summary>
        Private Function Encode(plane As Byte(), w As Integer, h As Integer, version As Integer) As Byte()
            Dim ms As New MemoryStream()
            PutU16(ms, 1)
            Dim rows As New List(Of Byte())
            For y = 0 To h - 1
                rows.Add(Pack(plane, y * w, w))
            Next
            For Each row In rows
                If version = 1 Then PutU16(ms, row.Length) Else PutI32(ms, row.Length)
            Next
            For Each row In rows
                ms.Write(row, 0, row.Length)
            Next
            Return ms.ToArray()
        End Function

        ''' <summary>PackBits of one row.</summary>
        Private Function Pack(src As Byte(), start As Integer, length As Integer) As Byte()
            Dim out As New List(Of Byte)(length \ 2 + 4)
            Dim i = 0
            While i < length
                Dim run = 1
                While i + run < length AndAlso run < 128 AndAlso src(start + i + run) = src(start + i)
                    run += 1
                End While
                If run >= 3 Then
                    out.Add(CByte(257 - run))
                    out.Add(src(start + i))
                    i += run
                Else
                    Dim j = i
                    While j < length AndAlso j - i < 128
                        If j + 2 < length AndAlso src(start + j) = src(start + j + 1) AndAlso src(start + j) = src(start + j + 2) Then Exit While
                        j += 1
                    End While
                    out.Add(CByte(j - i - 1))
                    For k = i To j - 1
                        out.Add(src(start + k))
                    Next
                    i = j
                End If
            End While
            Return out.ToArray()
        End Function
    End Module
End Namespace

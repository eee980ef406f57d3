' Stand-in for Kaliko.ImageLibrary's KalikoImage: an image held as a 32-bit ARGB System.Drawing bitmap that other
' images are drawn onto and that is saved in a given format and resolution. TIFF is written here (RGBA with its
' transparency, PackBits, the resolution in the file), since Mono's encoder keeps neither the resolution nor the alpha.
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices

Namespace Kaliko.ImageLibrary

    Public Class KalikoImage
        Implements IDisposable

        Private bitmap As Bitmap

        ''' <summary>A new transparent image of the given size.</summary>
        Public Sub New(size As Size)
            bitmap = New Bitmap(size.Width, size.Height, PixelFormat.Format32bppArgb)
            bitmap.SetResolution(96, 96)
        End Sub

        ''' <summary>The image of a file; the file is read once and not kept open.</summary>
        Public Sub New(fileName As String)
            Using source = Image.FromStream(New MemoryStream(File.ReadAllBytes(fileName)))
                bitmap = Copy(source)
            End Using
        End Sub

        ''' <summary>A copy of an image (its resolution kept).</summary>
        Public Sub New(image As Image)
            bitmap = Copy(image)
        End Sub

        Private Shared Function Copy(source As Image) As Bitmap
            Dim b As New Bitmap(source.Width, source.Height, PixelFormat.Format32bppArgb)
            b.SetResolution(If(source.HorizontalResolution > 0, source.HorizontalResolution, 96), If(source.VerticalResolution > 0, source.VerticalResolution, 96))
            Using g = Graphics.FromImage(b)
                g.DrawImage(source, New Rectangle(0, 0, source.Width, source.Height))
            End Using
            Return b
        End Function

        Public ReadOnly Property Width As Integer
            Get
                Return bitmap.Width
            End Get
        End Property

        Public ReadOnly Property Height As Integer
            Get
                Return bitmap.Height
            End Get
        End Property

        Public Property HorizontalResolution As Single
            Get
                Return bitmap.HorizontalResolution
            End Get
            Set(value As Single)
                bitmap.SetResolution(value, bitmap.VerticalResolution)
            End Set
        End Property

        Public Property VerticalResolution As Single
            Get
                Return bitmap.VerticalResolution
            End Get
            Set(value As Single)
                bitmap.SetResolution(bitmap.HorizontalResolution, value)
            End Set
        End Property

        ''' <summary>Draws another image over this one with its top-left corner at (x, y), pixel for pixel (its own resolution aside), blending by its alpha.</summary>
        Public Sub BlitImage(image As KalikoImage, x As Integer, y As Integer)
            Using g = Graphics.FromImage(bitmap)
                g.CompositingMode = Drawing2D.CompositingMode.SourceOver
                g.DrawImage(image.bitmap, New Rectangle(x, y, image.Width, image.Height), New Rectangle(0, 0, image.Width, image.Height), GraphicsUnit.Pixel)
            End Using
        End Sub

        ''' <summary>Saves the image in the format; with keepResolution the file carries the image's resolution, else 96 dpi.</summary>
        Public Sub SaveImage(fileName As String, format As ImageFormat, keepResolution As Boolean)
            Dim dpiX = If(keepResolution, bitmap.HorizontalResolution, 96.0F)
            Dim dpiY = If(keepResolution, bitmap.VerticalResolution, 96.0F)
            ' TIFF is written by the Tiff module below instead of through System.Drawing's
            ' encoder, which Kaliko, a library built on GDI+, saves through, so here the file
            ' carries the alpha channel as an extra sample and dpiX and dpiY as its resolution
            ' tags.
            If format.Guid = ImageFormat.Tiff.Guid Then
                Using fs = File.Create(fileName)
                    Tiff.Write(fs, bitmap, dpiX, dpiY)
                End Using
            ElseIf keepResolution Then
                bitmap.Save(fileName, format)
            Else
                Using b = Copy(bitmap)
                    b.SetResolution(dpiX, dpiY)
                    b.Save(fileName, format)
                End Using
            End If
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            If bitmap IsNot Nothing Then bitmap.Dispose()
            bitmap = Nothing
        End Sub
    End Class

    ''' <summary>A baseline TIFF writer: 8-bit RGB with unassociated alpha, PackBits strips, resolution in inches.</summary>
    Friend Module Tiff
        Private Const RowsPerStrip As Integer = 64

        Friend Sub Write(target As Stream, bitmap As Bitmap, dpiX As Single, dpiY As Single)
            Dim w = bitmap.Width, h = bitmap.Height
            Dim s As New BinaryWriter(New BufferedStream(target, 1 << 16))
            s.Write(New Byte() {AscW("I"c), AscW("I"c), 42, 0})
            s.Write(0)
            Dim data = bitmap.LockBits(New Rectangle(0, 0, w, h), ImageLockMode.ReadOnly, PixelFormat.Format32bppArgb)
            Dim bgra(w * 4 - 1) As Byte
            Dim rgba(w * 4 - 1) As Byte
            Dim stripOffsets As New List(Of Integer)
            Dim stripCounts As New List(Of Integer)
            Try
                For top = 0 To h - 1 Step RowsPerStrip
                    s.Flush()
                    Dim start = CInt(s.BaseStream.Position)
                    For y = top To Math.Min(h, top + RowsPerStrip) - 1
                        Marshal.Copy(IntPtr.Add(data.Scan0, y * data.Stride), bgra, 0, bgra.Length)
                        For x = 0 To w - 1
                            rgba(4 * x) = bgra(4 * x + 2)
                            rgba(4 * x + 1) = bgra(4 * x + 1)
                            rgba(4 * x + 2) = bgra(4 * x)
                            rgba(4 * x + 3) = bgra(4 * x + 3)
                        Next
                        Dim packed = Pack(rgba)
                        s.Write(packed)
                    Next
                    s.Flush()
                    stripOffsets.Add(start)
                    stripCounts.Add(CInt(s.BaseStream.Position) - start)
                Next
            Finally
                bitmap.UnlockBits(data)
            End Try
            s.Flush()
            Dim bitsAt = CInt(s.BaseStream.Position)
            For i = 1 To 4
                s.Write(CUShort(8))
            Next
            Dim offsetsAt = CInt(s.BaseStream.Position)
            stripOffsets.ForEach(Sub(v) s.Write(v))
            Dim countsAt = CInt(s.BaseStream.Position)
            stripCounts.ForEach(Sub(v) s.Write(v))
            Dim resAt = CInt(s.BaseStream.Position)
            s.Write(CInt(Math.Round(dpiX * 100))) : s.Write(100)
            s.Write(CInt(Math.Round(dpiY * 100))) : s.Write(100)
            s.Flush()
            Dim ifdAt = CInt(s.BaseStream.Position)
            Dim n = stripOffsets.Count
            Dim entries = New Integer()() {
                New Integer() {256, 4, 1, w}, New Integer() {257, 4, 1, h}, New Integer() {258, 3, 4, bitsAt},
                New Integer() {259, 3, 1, 32773}, New Integer() {262, 3, 1, 2},
                New Integer() {273, 4, n, If(n = 1, stripOffsets(0), offsetsAt)},
                New Integer() {277, 3, 1, 4}, New Integer() {278, 4, 1, RowsPerStrip},
                New Integer() {279, 4, n, If(n = 1, stripCounts(0), countsAt)},
                New Integer() {282, 5, 1, resAt}, New Integer() {283, 5, 1, resAt + 8},
                New Integer() {284, 3, 1, 1}, New Integer() {296, 3, 1, 2}, New Integer() {338, 3, 1, 2}}
            s.Write(CUShort(entries.Length))
            For Each e In entries
                s.Write(CUShort(e(0))) : s.Write(CUShort(e(1))) : s.Write(e(2))
                If e(1) = 3 AndAlso e(2) = 1 Then
                    s.Write(CUShort(e(3))) : s.Write(CUShort(0))
                Else
                    s.Write(e(3))
                End If
            Next
            s.Write(0)
            s.Flush()
            s.BaseStream.Position = 4
            s.Write(ifdAt)
            s.Flush()
        End Sub

        ''' <summary>PackBits of one row.</summary>
        Private Function Pack(src As Byte()) As Byte()
            Dim length = src.Length
            Dim out As New List(Of Byte)(length \ 2 + 4)
            Dim i = 0
            While i < length
                Dim run = 1
                While i + run < length AndAlso run < 128 AndAlso src(i + run) = src(i)
                    run += 1
                End While
                If run >= 3 Then
                    out.Add(CByte(257 - run))
                    out.Add(src(i))
                    i += run
                Else
                    Dim j = i
                    While j < length AndAlso j - i < 128
                        If j + 2 < length AndAlso src(j) = src(j + 1) AndAlso src(j) = src(j + 2) Then Exit While
                        j += 1
                    End While
                    out.Add(CByte(j - i - 1))
                    For k = i To j - 1
                        out.Add(src(k))
                    Next
                    i = j
                End If
            End While
            Return out.ToArray()
        End Function
    End Module
End Namespace

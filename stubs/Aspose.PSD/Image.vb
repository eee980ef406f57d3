' Stand-in for Aspose.PSD's base types: License, Image (with Load), Color, Rectangle, FontSettings, and the load and save
' option classes. No licence is ever in force here: SetLicense applies none, and the library stays in its
' evaluation mode, in which every image it puts out (ToBitmap, Save) carries an evaluation mark.
Imports System.Diagnostics
Imports System.Drawing.Text
Imports Aspose.PSD.FileFormats.Psd

Namespace Aspose.PSD

    ''' <summary>Licensing. The stand-in holds no key to verify a licence with, so none is ever applied.</summary>
    Public Class License

        ''' <summary>
        ''' Applies no licence, whatever file it is given: the stand-in holds no key to verify one with, so the library
        ''' stays in evaluation mode.
        ''' </summary>
        Public Sub SetLicense(licenseName As String)
        End Sub

        ''' <summary>Always False: no licence is ever applied.</summary>
        Friend Shared ReadOnly Property IsLicensed As Boolean
            Get
                Return False
            End Get
        End Property
    End Class

    ''' <summary>A colour as 32-bit ARGB.</summary>
    Public Structure Color
        Private argb As Integer

        Public Shared Function FromArgb(argb As Integer) As Color
            Return New Color With {.argb = argb}
        End Function

        Friend Function ToDrawing() As System.Drawing.Color
            Return System.Drawing.Color.FromArgb(argb)
        End Function
    End Structure

    Public Structure Rectangle
        Public Property X As Integer
        Public Property Y As Integer
        Public Property Width As Integer
        Public Property Height As Integer

        Public Sub New(x As Integer, y As Integer, width As Integer, height As Integer)
            Me.X = x
            Me.Y = y
            Me.Width = width
            Me.Height = height
        End Sub
    End Structure

    ''' <summary>Fonts: the PostScript (Adobe) names of the fonts installed on this machine.</summary>
    Public NotInheritable Class FontSettings
        Private Shared ReadOnly families As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

        Private Sub New()
        End Sub

        ''' <summary>The PostScript name of an installed font family, or Nothing when no such family is installed.</summary>
        Public Shared Function GetAdobeFontName(fontName As String) As String
            If String.IsNullOrEmpty(fontName) Then Return Nothing
            Dim family As String
            Using installed As New InstalledFontCollection()
                family = installed.Families.Select(Function(f) f.Name).FirstOrDefault(Function(n) String.Equals(n, fontName, StringComparison.OrdinalIgnoreCase))
            End Using
            If family Is Nothing Then Return Nothing
            Dim psName = PostScriptName(family)
            SyncLock families
                families(psName) = family
            End SyncLock
            Return psName
        End Function

        ''' <summary>The family to draw a font name with: the family of a PostScript name met before, or the name itself.</summary>
        Friend Shared Function FamilyOf(fontName As String) As String
            Dim family As String = Nothing
            SyncLock families
                If fontName IsNot Nothing AndAlso families.TryGetValue(fontName, family) Then Return family
            End SyncLock
            Return fontName
        End Function

        ''' <summary>Asks fontconfig (fc-match) for the family's PostScript name; without it, the family name without spaces.</summary>
        Private Shared Function PostScriptName(family As String) As String
            Try
                Dim psi As New ProcessStartInfo("fc-match", "-f ""%{postscriptname}"" """ & family.Replace("""", "") & """") With {
                    .UseShellExecute = False, .RedirectStandardOutput = True, .CreateNoWindow = True}
                Using p = Process.Start(psi)
                    Dim name = p.StandardOutput.ReadToEnd().Trim()
                    p.WaitForExit()
                    If p.ExitCode = 0 AndAlso name <> "" Then Return name
                End Using
            Catch ex As ComponentModel.Win32Exception
            End Try
            Return family.Replace(" ", "")
        End Function
    End Class

    ''' <summary>Options for loading an image.</summary>
    Public MustInherit Class LoadOptions
    End Class

    ''' <summary>Options for saving an image.</summary>
    Public MustInherit Class ImageOptionsBase
    End Class

    ''' <summary>An image: Load reads a Photoshop file (PSD or PSB) from a stream or a path into a PsdImage.</summary>
    Public MustInherit Class Image
        Implements IDisposable

        Public MustOverride ReadOnly Property Width As Integer
        Public MustOverride ReadOnly Property Height As Integer

        Public Shared Function Load(stream As Stream) As Image
            Return PsdFile.Read(stream)
        End Function

        Public Shared Function Load(filePath As String, loadOptions As LoadOptions) As Image
            Dim psd = TryCast(loadOptions, ImageLoadOptions.PsdLoadOptions)
            Using s = File.OpenRead(filePath)
                Return PsdFile.Read(s, psd IsNot Nothing AndAlso psd.ReadOnlyMode)
            End Using
        End Function

        Public Overridable Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class
End Namespace

Namespace Aspose.PSD.ImageLoadOptions
    ''' <summary>Options for loading a Photoshop file; ReadOnlyMode marks an image that is only read, never saved back.</summary>
    Public Class PsdLoadOptions
        Inherits LoadOptions
        Public Property ReadOnlyMode As Boolean
    End Class
End Namespace

Namespace Aspose.PSD.ImageOptions
    ''' <summary>Options for saving as a Photoshop file (8-bit RGB with layers; PSB when a side is over 30000 pixels).</summary>
    Public Class PsdOptions
        Inherits ImageOptionsBase
    End Class
End Namespace

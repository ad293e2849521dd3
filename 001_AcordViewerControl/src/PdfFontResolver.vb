Imports System.IO
Imports PdfSharp.Fonts

''' <summary>
''' Finds TrueType files for PDF text where PDFsharp has no Windows font folder (Linux, Mono).
''' Each family is looked up by its name without spaces (Liberation Sans -> LiberationSans-Bold.ttf);
''' the usual Windows families map to their metric twins from the Liberation fonts, and anything
''' else falls back to Liberation Sans or DejaVu Sans. A style the family lacks is simulated.
''' </summary>
Public Class PdfFontResolver
    Implements IFontResolver

    Private Shared ReadOnly FontFolders As String() = {"/usr/share/fonts", "/usr/local/share/fonts", Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), ".fonts")}
    Private Shared ReadOnly Twins As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
        {"Arial", "LiberationSans"}, {"Helvetica", "LiberationSans"}, {"Microsoft Sans Serif", "LiberationSans"}, {"Tahoma", "LiberationSans"}, {"Verdana", "LiberationSans"},
        {"Times New Roman", "LiberationSerif"}, {"Times", "LiberationSerif"}, {"Courier New", "LiberationMono"}, {"Courier", "LiberationMono"}, {"Arial Narrow", "LiberationSansNarrow"}}
    Private ReadOnly m_Files As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

    ''' <summary>
    ''' Sets this resolver for PDFsharp unless one is set already or the machine has Windows fonts.
    ''' </summary>
    Public Shared Sub Register()
        If GlobalFontSettings.FontResolver Is Nothing AndAlso Path.DirectorySeparatorChar = "/"c Then
            GlobalFontSettings.FontResolver = New PdfFontResolver()
        End If
    End Sub

    Public Sub New()
        For Each folder As String In FontFolders
            If Directory.Exists(folder) Then
                For Each f As String In Directory.GetFiles(folder, "*.ttf", SearchOption.AllDirectories)
                    If Not m_Files.ContainsKey(Path.GetFileNameWithoutExtension(f)) Then m_Files.Add(Path.GetFileNameWithoutExtension(f), f)
                Next
            End If
        Next
    End Sub

    Public Function ResolveTypeface(ByVal familyName As String, ByVal bold As Boolean, ByVal italic As Boolean) As FontResolverInfo Implements IFontResolver.ResolveTypeface
        Dim baseName As String = Nothing
        If Not Twins.TryGetValue(familyName, baseName) Then baseName = familyName.Replace(" ", "")
        For Each candidate As String In {baseName, "LiberationSans", "DejaVuSans"}
            Dim styled As String = FindFace(candidate, bold, italic)
            If styled IsNot Nothing Then Return New FontResolverInfo(styled)
            Dim regular As String = FindFace(candidate, False, False)
            If regular IsNot Nothing Then Return New FontResolverInfo(regular, bold, italic)
        Next
        Throw New InvalidOperationException("No TrueType font found for '" & familyName & "' (install the Debian package fonts-liberation).")
    End Function

    Public Function GetFont(ByVal faceName As String) As Byte() Implements IFontResolver.GetFont
        Return File.ReadAllBytes(m_Files(faceName))
    End Function

    ''' <summary>
    ''' The file name (without .ttf) of one face of a family, or Nothing.
    ''' </summary>
    Private Function FindFace(ByVal baseName As String, ByVal bold As Boolean, ByVal italic As Boolean) As String
        Dim suffixes As String()
        If bold AndAlso italic Then
            suffixes = {"-BoldItalic", "-BoldOblique"}
        ElseIf bold Then
            suffixes = {"-Bold"}
        ElseIf italic Then
            suffixes = {"-Italic", "-Oblique"}
        Else
            suffixes = {"-Regular", ""}
        End If
        For Each s As String In suffixes
            If m_Files.ContainsKey(baseName & s) Then Return baseName & s
        Next
        Return Nothing
    End Function

End Class

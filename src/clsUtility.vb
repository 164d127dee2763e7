Option Explicit On
Option Strict On
Option Infer Off

Imports System.Reflection
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions

''' <summary>
''' Shared helpers for version text, digit extraction, file listing, launching links and mail, and
''' file-name cleanup.
''' </summary>
Public Class clsUtility

#Region "Methods"

    'Returns the current application information and version
    Public Shared Function AppInfo() As String

        ' Values come from the file version resource of the running assembly, not from its
        ' assembly version.
        Dim ObjFileVersion As FileVersionInfo = FileVersionInfo.GetVersionInfo(Assembly.GetExecutingAssembly.Location)

        With New StringBuilder
            .AppendLine(ObjFileVersion.Comments)
            .AppendLine(ObjFileVersion.LegalCopyright)
            .AppendLine("All Rights Reserved")
            .Append(AppVersion())

            Return .ToString
        End With

    End Function

    'Returns the current application version
    Public Shared Function AppVersion() As String

        Dim ObjFileVersion As FileVersionInfo = FileVersionInfo.GetVersionInfo(Assembly.GetExecutingAssembly.Location)

        With ObjFileVersion
            Return $"v{ .FileMajorPart}.{ .FileMinorPart} Build:{ .FileBuildPart}"
        End With

    End Function

    'Returns only the digits contained in Value.
    Public Shared Function ExtractNumerics(ByVal Value As String) As String

        ' "AB-12 3C" gives "123". Text with no digits gives an empty string.
        Return Regex.Replace(Value, "[^\d]", String.Empty)

    End Function

    'Get a list of files matching the search pattern from the specified path
    Public Shared Function GetFileList(ByVal Path As String, Optional ByVal SearchPattern As String = "*.*",
                                       Optional ByVal SearchOption As SearchOption = IO.SearchOption.AllDirectories) As IO.FileInfo()

        ' By default the search recurses into all subfolders.
        Dim ObjDirectory As New DirectoryInfo(Path)

        'Return a list of files located in the Path.
        Return ObjDirectory.GetFiles(SearchPattern, SearchOption)

    End Function

    'Start a URL using the specified URL address
    Public Shared Sub ProcessLink(ByVal URLAddress As String)

        Using objProcess As New Process
            With objProcess.StartInfo
                ' Shell execute opens the address with its registered handler. Disposing the
                ' Process object afterwards does not end the launched program.
                .UseShellExecute = True
                .CreateNoWindow = False
                .FileName = URLAddress
                ' Mono's shell execute opens no address on Linux: the desktop's opener is handed it.
                If Type.GetType("Mono.Runtime") IsNot Nothing AndAlso Environment.OSVersion.Platform = PlatformID.Unix Then
                    .Arguments = $"""{ .FileName}""" : .FileName = "xdg-open" : .UseShellExecute = False
                End If
            End With

            objProcess.Start()
        End Using

    End Sub

    'Start an email to the specified address with the optional subject and body
    Public Shared Sub ProcessMail(ByVal EmailAddress As String, ByVal Subject As String, Optional ByVal Body As String = Nothing)

        Using objProcess As New Process
            With objProcess.StartInfo
                .UseShellExecute = True
                .CreateNoWindow = False
                ' An omitted body still produces an empty body= parameter. Subject and body are
                ' escaped, so an ampersand, hash, question mark or line break stays in its text.
                .FileName = $"mailto:{EmailAddress}?subject={Uri.EscapeDataString(Subject)}&body={Uri.EscapeDataString(If(Body, String.Empty))}"
                If Type.GetType("Mono.Runtime") IsNot Nothing AndAlso Environment.OSVersion.Platform = PlatformID.Unix Then
                    .Arguments = $"""{ .FileName}""" : .FileName = "xdg-open" : .UseShellExecute = False
                End If
            End With

            objProcess.Start()
        End Using

    End Sub

    'Returns the supplied value with characters removed that would be
    'invalid using a string as part of a file or path name.
    Public Shared Function RemoveInvalidCharacters(ByVal Value As String) As String

        Dim strInvalidChars As String = New String(Path.GetInvalidFileNameChars) & New String(Path.GetInvalidPathChars)
        ' The characters are escaped so each one is matched literally inside the class. "a/b:c"
        ' gives "abc".
        Dim objRegex As New Regex($"[{Regex.Escape(strInvalidChars)}]")

        Return objRegex.Replace(Value, String.Empty)

    End Function

#End Region

End Class

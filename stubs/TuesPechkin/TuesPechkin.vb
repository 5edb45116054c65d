' Stand-in for the TuesPechkin library (HTML to PDF), written for this project because the
' library can't be had. It holds only what the program uses, and converts by running the
' wkhtmltopdf command-line tool found on PATH.
Imports System
Imports System.Collections.Generic
Imports System.Diagnostics
Imports System.Drawing.Printing
Imports System.IO
Imports System.Text

Namespace TuesPechkin

    Public Class GlobalSettings
        ''' <summary>Where the PDF is written; a temporary file is used when empty.</summary>
        Public Property OutputFile As String
        ''' <summary>Passed to wkhtmltopdf as --page-size by name (A4, Letter, ...); Custom leaves its default.</summary>
        Public Property PaperSize As PaperKind
    End Class

    Public Class ObjectSettings
        Public Property HtmlText As String
    End Class

    Public Class HtmlToPdfDocument
        Public Property GlobalSettings As New GlobalSettings()
        Public ReadOnly Property Objects As New List(Of ObjectSettings)
    End Class

    Public Class TempFolderDeployment
    End Class

    Public Class WinAnyCPUEmbeddedDeployment
        Public Sub New(deployment As TempFolderDeployment)
        End Sub
    End Class

    Public Class PdfToolset
        Public Sub New(deployment As WinAnyCPUEmbeddedDeployment)
        End Sub
    End Class

    Public Class StandardConverter
        Public Sub New(toolset As PdfToolset)
        End Sub

        ''' <summary>Runs wkhtmltopdf on the document's HTML and returns the PDF's bytes.</summary>
        Public Function Convert(document As HtmlToPdfDocument) As Byte()
            Dim settings As GlobalSettings = document.GlobalSettings
            Dim output As String = settings.OutputFile
            Dim tempOutput As Boolean = String.IsNullOrEmpty(output)
            If tempOutput Then output = TempPath(".pdf")

            Dim args As New StringBuilder("--log-level error")
            If settings.PaperSize <> PaperKind.Custom Then args.Append(" --page-size ").Append(settings.PaperSize.ToString())
            Dim htmlFiles As New List(Of String)
            Try
                For Each o As ObjectSettings In document.Objects
                    Dim f As String = TempPath(".html")
                    htmlFiles.Add(f)
                    ' UTF-8 with a BOM: the BOM wins over any charset the HTML itself declares.
                    File.WriteAllText(f, If(o.HtmlText, ""), New UTF8Encoding(True))
                    args.Append(" "c).Append(Quote(f))
                Next
                args.Append(" "c).Append(Quote(output))

                Dim psi As New ProcessStartInfo("wkhtmltopdf", args.ToString()) With {
                    .UseShellExecute = False, .RedirectStandardError = True, .CreateNoWindow = True}
                Using p As Process = Process.Start(psi)
                    Dim stderr As String = p.StandardError.ReadToEnd()
                    p.WaitForExit()
                    If p.ExitCode <> 0 Then
                        Throw New InvalidOperationException("wkhtmltopdf exited with code " & p.ExitCode & ": " & stderr.Trim())
                    End If
                End Using
                Return File.ReadAllBytes(output)
            Finally
                For Each f As String In htmlFiles
                    If File.Exists(f) Then File.Delete(f)
                Next
                If tempOutput AndAlso File.Exists(output) Then File.Delete(output)
            End Try
        End Function

        Private Shared Function TempPath(extension As String) As String
            Return Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & extension)
        End Function

        Private Shared Function Quote(s As String) As String
            Return """" & s.Replace("\", "\\").Replace("""", "\""") & """"
        End Function
    End Class

End Namespace

''' <summary>
''' Stands in, for the forms of this program, for System.Diagnostics.Process.Start(document), which
''' under Mono refuses a document that is not itself a program ("Access denied") instead of handing
''' it to the system to open. The document goes to the desktop's opener, xdg-open, with the
''' backslashes of the program's paths turned into slashes.
''' </summary>
Public Class Process
    Public Shared Function Start(fileName As String) As System.Diagnostics.Process
        Return System.Diagnostics.Process.Start(New System.Diagnostics.ProcessStartInfo("xdg-open", """" & fileName.Replace("\", "/") & """") With {.UseShellExecute = False})
    End Function
End Class

' Stand-in for the desktop side of System.Diagnostics.Process.Start(file) (Windows opens a document
' with its program; Mono on Linux cannot): the file, its backslashes as slashes, is handed to xdg-open (xdg-utils) through the
' real Process class, and nothing fails when no opener is installed or configured.
Namespace Global.System.Diagnostics

    Friend NotInheritable Class Process

        Public Shared Sub Start(fileName As String)
            Dim info As New ProcessStartInfo("xdg-open", """" & fileName.Replace("\", "/") & """") With {
                .UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True, .RedirectStandardError = True}
            Dim real = GetType(ProcessStartInfo).Assembly.GetType("System.Diagnostics.Process")
            Try
                Dim started = real.GetMethod("Start", New Type() {GetType(ProcessStartInfo)}).Invoke(Nothing, New Object() {info})
                ' A console fallback opener (www-browser) ends at the end of its input instead of waiting.
                CType(real.GetProperty("StandardInput").GetValue(started), IO.StreamWriter).Close()
            Catch ex As Reflection.TargetInvocationException
            End Try
        End Sub

    End Class

End Namespace

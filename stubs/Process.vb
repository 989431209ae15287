' Stand-in for System.Diagnostics.Process. Mivatra calls only Process.Start(fileName), on a link or a
' document, which Windows hands to the program registered for it. Mono 6.8 (Debian's) looks for
' xdg-open, gnome-open or kfmclient on the PATH for such a name but never runs the one it finds, so
' Process.Start throws "Cannot find the specified file" whatever opener there is. Declared in source,
' this class binds before System's (as the OleDb stand-in does) and runs xdg-open from the PATH
' itself, with the name as its one argument: a desktop's opener, or stubs/opener/xdg-open, which the
' start command and test.sh put first on the PATH and which records the name. No xdg-open on the
' PATH throws a Win32Exception, as Windows does for a name with no program.

Imports System.Reflection

Namespace Global.System.Diagnostics

    Friend Class Process
        Public Shared Sub Start(fileName As String)
            ' Single quotes keep the name whole (spaces, \, ? and #) through Mono's command-line split.
            Dim opener As New ProcessStartInfo("xdg-open", "'" & fileName.Replace("'", "'\''") & "'") With {
                .UseShellExecute = False}
            ' System's own Process, which this class hides from the program's source.
            Dim start As MethodInfo = GetType(ProcessStartInfo).Assembly.GetType("System.Diagnostics.Process").
                GetMethod("Start", {GetType(ProcessStartInfo)})
            Try
                start.Invoke(Nothing, {opener})
            Catch ex As TargetInvocationException
                Throw ex.InnerException
            End Try
        End Sub
    End Class

End Namespace

' Stand-in for one runtime member that fails here: Mono 6.8's Process.Start never hands a document or
' an address to the desktop's opener (it finds xdg-open, then returns failure without starting it).
' Compiled into the program (its namespace PKL_Standar), so the program's unqualified Process.Start
' calls reach it by name. A program (.exe) starts as before, as does a name that is neither an address
' nor an existing file (it fails as before); a document or an address is handed to xdg-open, a Windows
' path's backslashes turned to slashes. It inherits the runtime's Process, so New Process still works.
Public Class Process
    Inherits System.Diagnostics.Process

    Public Overloads Shared Function Start(ByVal fileName As String) As System.Diagnostics.Process
        Dim Target As String = fileName.Replace("\", "/")
        If Target.EndsWith(".exe", StringComparison.OrdinalIgnoreCase) OrElse Not (Target.Contains("://") OrElse IO.File.Exists(Target)) Then
            Return System.Diagnostics.Process.Start(fileName)
        End If
        Return System.Diagnostics.Process.Start("xdg-open", """" & Target & """")
    End Function
End Class

' Stand-in for COM's lookup of a running server (Marshal.GetActiveObject), which Mono lacks. Form1's
' partly qualified Runtime.InteropServices.Marshal binds to this namespace before the System import.
Namespace Runtime.InteropServices

    Public Class Marshal

        ' Solid Edge "is running" when SOLIDEDGE_DOCUMENT names its active document's file.
        Public Shared Function GetActiveObject(progID As String) As Object
            Dim sPath = Environment.GetEnvironmentVariable("SOLIDEDGE_DOCUMENT")
            If progID <> "SolidEdge.Application" OrElse String.IsNullOrEmpty(sPath) Then
                Throw New System.Runtime.InteropServices.COMException("Operation unavailable", &H800401E3)
            End If
            Return New SolidEdgeFramework.Application(sPath)
        End Function
    End Class
End Namespace

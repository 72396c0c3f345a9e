' Stand-in for the OpenNETCF device link (RAPI). No handheld device is attached here: the
' device's storage is a plain folder named PDA beside the executable.

Public Class RAPI

    ''' <summary>Deletes a file of the device when it is there.</summary>
    Public Sub DeleteDeviceFile(ByVal FileName As String)
        Dim Chemin As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "PDA", FileName.Replace("\"c, Path.DirectorySeparatorChar).TrimStart(Path.DirectorySeparatorChar))
        If File.Exists(Chemin) Then File.Delete(Chemin)
    End Sub
End Class

''' <summary>
''' Describes the outcome of the Win32 call made just before.
''' </summary>
Public Class Debugging

    Public Function ResultOfAPICall(ByVal functionName As String) As String
        Dim resultCode As Integer = Runtime.InteropServices.Marshal.GetLastWin32Error()
        Return functionName & " result: " & New ComponentModel.Win32Exception(resultCode).Message
    End Function

End Class

Imports System.Runtime.InteropServices
Imports Microsoft.Win32.SafeHandles

''' <summary>
''' Win32's creation dispositions for CreateFile. Form1 names OPEN_EXISTING, which System.IO.FileMode
''' lacks.
''' </summary>
Public Enum FileMode
    ''' <summary>
    ''' 3 is Win32's OPEN_EXISTING disposition, under which CreateFile fails instead of creating the
    ''' path when it doesn't exist.
    ''' </summary>
    OpenExisting = 3
End Enum

''' <summary>
''' The kernel32.dll file calls that open the HID and read from it.
''' </summary>
Public NotInheritable Class FileIO

    ''' <summary>
    ''' WaitForSingleObject returns this value when the object it waited on became signalled before
    ''' the timeout.
    ''' </summary>
    Public Const WAIT_OBJECT_0 As Int32 = 0

    ''' <summary>
    ''' The handle comes back as a SafeFileHandle, so it is released on Dispose. After a failed open
    ''' it reports IsInvalid.
    ''' </summary>
    <DllImport("kernel32.dll", SetLastError:=True, CharSet:=CharSet.Unicode, EntryPoint:="CreateFileW")> _
    Public Shared Function CreateFile(ByVal lpFileName As String, ByVal dwDesiredAccess As UInt32, ByVal dwShareMode As Int32, ByVal lpSecurityAttributes As IntPtr, ByVal dwCreationDisposition As Int32, ByVal dwFlagsAndAttributes As Int32, ByVal hTemplateFile As Int32) As SafeFileHandle
    End Function

    ''' <summary>
    ''' Unlike CreateFile, this returns a raw event handle, which is released with CloseHandle.
    ''' </summary>
    <DllImport("kernel32.dll", SetLastError:=True, CharSet:=CharSet.Unicode, EntryPoint:="CreateEventW")> _
    Public Shared Function CreateEvent(ByVal SecurityAttributes As IntPtr, ByVal bManualReset As Boolean, ByVal bInitialState As Boolean, ByVal lpName As String) As IntPtr
    End Function

    ''' <summary>
    ''' lpOverlapped is a raw pointer. For an overlapped read, that OVERLAPPED block and lpBuffer
    ''' must stay allocated until the read completes or is cancelled.
    ''' </summary>
    <DllImport("kernel32.dll", SetLastError:=True)> _
    Public Shared Function ReadFile(ByVal hFile As SafeFileHandle, ByVal lpBuffer As IntPtr, ByVal nNumberOfBytesToRead As Int32, ByRef lpNumberOfBytesRead As Int32, ByVal lpOverlapped As IntPtr) As Boolean
    End Function

    <DllImport("kernel32.dll", SetLastError:=True)> _
    Public Shared Function WaitForSingleObject(ByVal hHandle As IntPtr, ByVal dwMilliseconds As Int32) As Int32
    End Function

    ''' <summary>
    ''' With bWait False, this reports the bytes moved so far without blocking.
    ''' </summary>
    <DllImport("kernel32.dll", SetLastError:=True)> _
    Public Shared Function GetOverlappedResult(ByVal hFile As SafeFileHandle, ByVal lpOverlapped As IntPtr, ByRef lpNumberOfBytesTransferred As Int32, ByVal bWait As Boolean) As Boolean
    End Function

    ''' <summary>
    ''' This cancels pending I/O that the calling thread issued on this handle.
    ''' </summary>
    <DllImport("kernel32.dll", SetLastError:=True)> _
    Public Shared Function CancelIo(ByVal hFile As SafeFileHandle) As Boolean
    End Function

    <DllImport("kernel32.dll", SetLastError:=True)> _
    Public Shared Function CloseHandle(ByVal hObject As IntPtr) As Boolean
    End Function

End Class

Imports System.Runtime.InteropServices
Imports Microsoft.Win32.SafeHandles

''' <summary>
''' The Win32 HID calls (hid.dll) that Form1 uses to find the sensor and exchange reports with it.
''' </summary>
Public Class Hid

    ''' <summary>
    ''' Sequential layout keeps the fields in declared order, so the structure matches the native
    ''' record that HidD_GetAttributes fills by reference. That call expects Size to hold the
    ''' structure's own byte size before it runs.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)> _
    Public Structure HIDD_ATTRIBUTES
        Public Size As Int32
        Public VendorID As UInt16
        Public ProductID As UInt16
        Public VersionNumber As UInt16
    End Structure

    ''' <summary>
    ''' The five leading fields plus the 27-word tail give the marshaler the same size and order as
    ''' the native capabilities record that HidP_GetCaps writes.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)> _
    Public Structure HIDP_CAPS
        Public Usage As UInt16
        Public UsagePage As UInt16
        ''' <summary>
        ''' Report lengths are in bytes and, under the HID API, include the report ID byte. A buffer
        ''' of InputReportByteLength therefore holds one whole input report.
        ''' </summary>
        Public InputReportByteLength As UInt16
        Public OutputReportByteLength As UInt16
        Public FeatureReportByteLength As UInt16
        ' Reserved words and the link collection, button and value counts, unused here.
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=27)> Public Reserved() As UInt16
    End Structure

    ''' <summary>
    ''' Instance copies of the attributes and capabilities. GetDeviceCapabilities returns its result
    ''' rather than storing it here, so these keep whatever a caller assigns.
    ''' </summary>
    Public DeviceAttributes As HIDD_ATTRIBUTES
    Public Capabilities As HIDP_CAPS

    ''' <summary>
    ''' Yields the device interface class GUID that device enumeration uses to list HID devices.
    ''' </summary>
    <DllImport("hid.dll", SetLastError:=True)> _
    Public Shared Sub HidD_GetHidGuid(ByRef HidGuid As Guid)
    End Sub

    <DllImport("hid.dll", SetLastError:=True)> _
    Public Shared Function HidD_GetAttributes(ByVal HidDeviceObject As SafeFileHandle, ByRef Attributes As HIDD_ATTRIBUTES) As Boolean
    End Function

    ''' <summary>
    ''' Preparsed data is a driver-owned block that HidP_GetCaps reads. Every successful get has to
    ''' be paired with HidD_FreePreparsedData.
    ''' </summary>
    <DllImport("hid.dll", SetLastError:=True)> _
    Private Shared Function HidD_GetPreparsedData(ByVal HidDeviceObject As SafeFileHandle, ByRef PreparsedData As IntPtr) As Boolean
    End Function

    <DllImport("hid.dll", SetLastError:=True)> _
    Private Shared Function HidD_FreePreparsedData(ByVal PreparsedData As IntPtr) As Boolean
    End Function

    ''' <summary>
    ''' Returns an NTSTATUS code rather than a Boolean.
    ''' </summary>
    <DllImport("hid.dll", SetLastError:=True)> _
    Private Shared Function HidP_GetCaps(ByVal PreparsedData As IntPtr, ByRef Capabilities As HIDP_CAPS) As Int32
    End Function

    ''' <summary>
    ''' Reports how many input reports the driver buffers for this handle.
    ''' </summary>
    <DllImport("hid.dll", SetLastError:=True)> _
    Private Shared Function HidD_GetNumInputBuffers(ByVal HidDeviceObject As SafeFileHandle, ByRef NumberBuffers As Int32) As Boolean
    End Function

    ''' <summary>
    ''' Discards the input reports already queued by the driver for this handle.
    ''' </summary>
    <DllImport("hid.dll", SetLastError:=True)> _
    Private Shared Function HidD_FlushQueue(ByVal HidDeviceObject As SafeFileHandle) As Boolean
    End Function

    ''' <summary>
    ''' These control-transfer report calls treat the first buffer byte as the report ID and pass
    ''' the whole buffer length.
    ''' </summary>
    <DllImport("hid.dll", SetLastError:=True)> _
    Private Shared Function HidD_SetOutputReport(ByVal HidDeviceObject As SafeFileHandle, ByVal lpReportBuffer() As Byte, ByVal ReportBufferLength As Int32) As Boolean
    End Function

    <DllImport("hid.dll", SetLastError:=True)> _
    Private Shared Function HidD_GetInputReport(ByVal HidDeviceObject As SafeFileHandle, ByVal lpReportBuffer() As Byte, ByVal ReportBufferLength As Int32) As Boolean
    End Function

    ''' <summary>
    ''' Shows the error of a USB routine; the callers rethrow it.
    ''' </summary>
    Public Shared Sub DisplayException(ByVal moduleName As String, ByVal e As Exception)
        MsgBox(e.Message & vbCrLf & "Module: " & moduleName, MsgBoxStyle.OkOnly, "Exception")
    End Sub

    ''' <summary>
    ''' Gets the preparsed data, reads the capabilities from it, then frees it at once. If the
    ''' preparsed data cannot be had, the returned caps stay all zero, so every report length reads
    ''' 0.
    ''' </summary>
    Public Function GetDeviceCapabilities(ByVal hidHandle As SafeFileHandle) As HIDP_CAPS
        Dim preparsedData As IntPtr = IntPtr.Zero
        Dim caps As New HIDP_CAPS
        If HidD_GetPreparsedData(hidHandle, preparsedData) Then
            HidP_GetCaps(preparsedData, caps)
            HidD_FreePreparsedData(preparsedData)
        End If
        Return caps
    End Function

    Public Function GetHidUsage(ByVal caps As HIDP_CAPS) As String
        ' Hex gives upper-case digits without leading zeros. For example, page &HFF00 and usage 1
        ' give "Usage page FF00, usage 1".
        Return "Usage page " & Hex(caps.UsagePage) & ", usage " & Hex(caps.Usage)
    End Function

    Public Function GetNumberOfInputBuffers(ByVal hidDeviceObject As SafeFileHandle, ByRef numberOfInputBuffers As Int32) As Boolean
        Return HidD_GetNumInputBuffers(hidDeviceObject, numberOfInputBuffers)
    End Function

    Public Function FlushQueue(ByVal hidHandle As SafeFileHandle) As Boolean
        Return HidD_FlushQueue(hidHandle)
    End Function

    Public Class OutputReportViaControlTransfer
        Public Function Write(ByVal outputReportBuffer() As Byte, ByVal writeHandle As SafeFileHandle) As Boolean
            ' Sends the entire buffer as one output report over the control endpoint. It returns
            ' False if the driver rejects it.
            Return HidD_SetOutputReport(writeHandle, outputReportBuffer, outputReportBuffer.Length)
        End Function
    End Class

    Public Class InputReportViaControlTransfer
        Public Sub Read(ByVal hidHandle As SafeFileHandle, ByVal readHandle As SafeFileHandle, ByVal writeHandle As SafeFileHandle, ByRef myDeviceDetected As Boolean, ByRef inputReportBuffer() As Byte, ByRef success As Boolean)
            ' Fills inputReportBuffer in place through readHandle. Of the handles, only readHandle
            ' is used.
            success = HidD_GetInputReport(readHandle, inputReportBuffer, inputReportBuffer.Length)
        End Sub
    End Class

    ''' <summary>
    ''' Reads one input report from the interrupt endpoint through the overlapped read handle,
    ''' waiting up to three seconds.
    ''' </summary>
    Public Class InputReportViaInterruptTransfer
        Public Sub Read(ByVal hidHandle As SafeFileHandle, ByVal readHandle As SafeFileHandle, ByVal writeHandle As SafeFileHandle, ByRef myDeviceDetected As Boolean, ByRef inputReportBuffer() As Byte, ByRef success As Boolean)
            Dim overlapped As New Threading.NativeOverlapped
            ' An auto-reset event, created unsignaled, that the read's completion signals.
            overlapped.EventHandle = FileIO.CreateEvent(IntPtr.Zero, False, False, Nothing)
            ' The overlapped record and the data buffer live in unmanaged memory because the
            ' driver writes to them after ReadFile returns, when managed objects could have moved.
            Dim unmanagedOverlapped As IntPtr = Marshal.AllocHGlobal(Marshal.SizeOf(overlapped))
            Dim unmanagedBuffer As IntPtr = Marshal.AllocHGlobal(inputReportBuffer.Length)
            Dim bytesRead As Int32
            Try
                Marshal.StructureToPtr(overlapped, unmanagedOverlapped, False)
                ' ReadFile's result is not checked. A read that finishes at once and one left
                ' pending both end with the event signaled, so the wait below covers both cases.
                FileIO.ReadFile(readHandle, unmanagedBuffer, inputReportBuffer.Length, bytesRead, unmanagedOverlapped)
                ' Waits at most 3000 ms for one report.
                If FileIO.WaitForSingleObject(overlapped.EventHandle, 3000) = FileIO.WAIT_OBJECT_0 Then
                    success = FileIO.GetOverlappedResult(readHandle, unmanagedOverlapped, bytesRead, False)
                    ' The full buffer length is copied back, whatever bytesRead says.
                    Marshal.Copy(unmanagedBuffer, inputReportBuffer, 0, inputReportBuffer.Length)
                Else
                    ' On timeout the pending read is cancelled and the caller's buffer keeps its
                    ' previous contents.
                    FileIO.CancelIo(readHandle)
                    success = False
                End If
            Finally
                ' The event and both unmanaged blocks are released on every path, exceptions
                ' included.
                FileIO.CloseHandle(overlapped.EventHandle)
                Marshal.FreeHGlobal(unmanagedOverlapped)
                Marshal.FreeHGlobal(unmanagedBuffer)
            End Try
        End Sub
    End Class

End Class

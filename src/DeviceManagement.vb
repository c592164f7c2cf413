Imports System.Runtime.InteropServices

''' <summary>
''' Finds the device interfaces of a class (setupapi.dll) and registers the form for their
''' arrival and removal messages (user32.dll).
''' </summary>
Public Class DeviceManagement

    ''' <summary>
    ''' DIGCF_PRESENT limits the list to devices attached right now. DIGCF_DEVICEINTERFACE makes the
    ''' GUID an interface class instead of a setup class.
    ''' </summary>
    Private Const DIGCF_PRESENT As Int32 = &H2
    Private Const DIGCF_DEVICEINTERFACE As Int32 = &H10
    ''' <summary>
    ''' DBT_DEVTYP_DEVICEINTERFACE marks the filter as a device-interface filter, so only
    ''' dbcc_classguid picks what is reported. DEVICE_NOTIFY_WINDOW_HANDLE means hRecipient is a
    ''' window, which receives WM_DEVICECHANGE.
    ''' </summary>
    Private Const DBT_DEVTYP_DEVICEINTERFACE As Int32 = 5
    Private Const DEVICE_NOTIFY_WINDOW_HANDLE As Int32 = 0

    ''' <summary>
    ''' This layout must match the native structure. The trailing IntPtr makes Marshal.SizeOf 28 in
    ''' a 32-bit process and 32 in a 64-bit one, and that size goes into cbSize.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)> _
    Private Structure SP_DEVICE_INTERFACE_DATA
        Public cbSize As Int32
        Public InterfaceClassGuid As Guid
        Public Flags As Int32
        Public Reserved As IntPtr
    End Structure

    ''' <summary>
    ''' dbcc_name only stands for the start of the variable-length name that notifications carry. It
    ''' is left at zero when this struct is used as a registration filter.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Unicode)> _
    Private Structure DEV_BROADCAST_DEVICEINTERFACE
        Public dbcc_size As Int32
        Public dbcc_devicetype As Int32
        Public dbcc_reserved As Int32
        Public dbcc_classguid As Guid
        Public dbcc_name As Int16
    End Structure

    <DllImport("setupapi.dll", SetLastError:=True, CharSet:=CharSet.Unicode, EntryPoint:="SetupDiGetClassDevsW")> _
    Private Shared Function SetupDiGetClassDevs(ByRef ClassGuid As Guid, ByVal Enumerator As IntPtr, ByVal hwndParent As IntPtr, ByVal Flags As Int32) As IntPtr
    End Function

    <DllImport("setupapi.dll", SetLastError:=True)> _
    Private Shared Function SetupDiEnumDeviceInterfaces(ByVal DeviceInfoSet As IntPtr, ByVal DeviceInfoData As IntPtr, ByRef InterfaceClassGuid As Guid, ByVal MemberIndex As Int32, ByRef DeviceInterfaceData As SP_DEVICE_INTERFACE_DATA) As Boolean
    End Function

    ''' <summary>
    ''' This is called twice for each interface: first with no buffer to learn RequiredSize, then
    ''' with a buffer of that size.
    ''' </summary>
    <DllImport("setupapi.dll", SetLastError:=True, CharSet:=CharSet.Unicode, EntryPoint:="SetupDiGetDeviceInterfaceDetailW")> _
    Private Shared Function SetupDiGetDeviceInterfaceDetail(ByVal DeviceInfoSet As IntPtr, ByRef DeviceInterfaceData As SP_DEVICE_INTERFACE_DATA, ByVal DeviceInterfaceDetailData As IntPtr, ByVal DeviceInterfaceDetailDataSize As Int32, ByRef RequiredSize As Int32, ByVal DeviceInfoData As IntPtr) As Boolean
    End Function

    <DllImport("setupapi.dll", SetLastError:=True)> _
    Private Shared Function SetupDiDestroyDeviceInfoList(ByVal DeviceInfoSet As IntPtr) As Boolean
    End Function

    <DllImport("user32.dll", SetLastError:=True, CharSet:=CharSet.Unicode, EntryPoint:="RegisterDeviceNotificationW")> _
    Private Shared Function RegisterDeviceNotification(ByVal hRecipient As IntPtr, ByVal NotificationFilter As IntPtr, ByVal Flags As Int32) As IntPtr
    End Function

    ''' <summary>
    ''' Fills devicePathName with the path of every present interface of the class myGuid; returns
    ''' whether there was at least one.
    ''' </summary>
    Public Function FindDeviceFromGuid(ByVal myGuid As Guid, ByRef devicePathName() As String) As Boolean
        Dim deviceFound As Boolean = False
        ' The info set belongs to this method and is destroyed in the Finally block even if
        ' enumeration throws.
        Dim deviceInfoSet As IntPtr = SetupDiGetClassDevs(myGuid, IntPtr.Zero, IntPtr.Zero, DIGCF_PRESENT Or DIGCF_DEVICEINTERFACE)
        Try
            Dim memberIndex As Int32 = 0
            Dim interfaceData As New SP_DEVICE_INTERFACE_DATA
            ' cbSize must hold the managed size before the first enumeration call, or SetupAPI
            ' rejects the structure.
            interfaceData.cbSize = Marshal.SizeOf(interfaceData)
            ' Indexes run 0, 1, 2… and the loop ends at the first index the API can't return,
            ' normally just past the last interface.
            Do While SetupDiEnumDeviceInterfaces(deviceInfoSet, IntPtr.Zero, myGuid, memberIndex, interfaceData)
                Dim bufferSize As Int32 = 0
                ' The first call only reports the size of the detail structure.
                SetupDiGetDeviceInterfaceDetail(deviceInfoSet, interfaceData, IntPtr.Zero, 0, bufferSize, IntPtr.Zero)
                ' bufferSize is the byte count reported by the sizing call, including the 4-byte
                ' cbSize field and the UTF-16 path.
                Dim detailBuffer As IntPtr = Marshal.AllocHGlobal(bufferSize)
                Try
                    ' cbSize of SP_DEVICE_INTERFACE_DETAIL_DATA: 8 on 64-bit, 6 on 32-bit.
                    Marshal.WriteInt32(detailBuffer, If(IntPtr.Size = 8, 8, 6))
                    ' bufferSize is passed both as the buffer length and as the ByRef
                    ' RequiredSize.
                    If SetupDiGetDeviceInterfaceDetail(deviceInfoSet, interfaceData, detailBuffer, bufferSize, bufferSize, IntPtr.Zero) Then
                        ' The caller must pass an existing array. It only grows: with a one-slot
                        ' array and three interfaces, it is resized to 2, then 3. A slot whose
                        ' detail call failed keeps its old value.
                        If memberIndex > devicePathName.GetUpperBound(0) Then ReDim Preserve devicePathName(memberIndex)
                        ' The path starts right after the 4-byte cbSize field and is read up to
                        ' its terminating null.
                        devicePathName(memberIndex) = Marshal.PtrToStringUni(New IntPtr(detailBuffer.ToInt64() + 4))
                        deviceFound = True
                    End If
                Finally
                    ' Each buffer is freed inside its own iteration, so nothing piles up across
                    ' interfaces.
                    Marshal.FreeHGlobal(detailBuffer)
                End Try
                memberIndex += 1
            Loop
        Finally
            SetupDiDestroyDeviceInfoList(deviceInfoSet)
        End Try
        Return deviceFound
    End Function

    ''' <summary>
    ''' Asks for WM_DEVICECHANGE messages to formHandle about the interfaces of the class classGuid.
    ''' </summary>
    Public Function RegisterForDeviceNotifications(ByVal devicePathName As String, ByVal formHandle As IntPtr, ByVal classGuid As Guid, ByRef deviceNotificationHandle As IntPtr) As Boolean
        Dim devBroadcastDeviceInterface As New DEV_BROADCAST_DEVICEINTERFACE
        Dim size As Int32 = Marshal.SizeOf(devBroadcastDeviceInterface)
        devBroadcastDeviceInterface.dbcc_size = size
        devBroadcastDeviceInterface.dbcc_devicetype = DBT_DEVTYP_DEVICEINTERFACE
        devBroadcastDeviceInterface.dbcc_classguid = classGuid
        ' RegisterDeviceNotification reads the filter only during the call, so the buffer can be
        ' freed right after it returns.
        Dim buffer As IntPtr = Marshal.AllocHGlobal(size)
        Try
            ' fDeleteOld is False because the memory comes fresh from AllocHGlobal and holds no
            ' earlier structure.
            Marshal.StructureToPtr(devBroadcastDeviceInterface, buffer, False)
            deviceNotificationHandle = RegisterDeviceNotification(formHandle, buffer, DEVICE_NOTIFY_WINDOW_HANDLE)
        Finally
            Marshal.FreeHGlobal(buffer)
        End Try
        ' A zero handle means registration failed. The nonzero handle is also returned to the
        ' caller through the ByRef argument.
        Return deviceNotificationHandle.ToInt64() <> 0
    End Function

End Class

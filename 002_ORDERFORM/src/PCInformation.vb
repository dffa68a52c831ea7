' Collects machine identifiers: a volume serial number through GetVolumeInformation, processor,
' board and network-adapter values through WMI queries, the first physical disk's model and serial
' through a DeviceIoControl request, and an MD5 hex digest of any string. PCInfomation's methods
' are independent, and each runs its query afresh on every call. HDDInfomation's two shared
' functions run the same open, send and close sequence and differ only in what they return. The
' private classes in HDDInfomation mirror the native request and reply buffers, so their field
' order and fixed sizes must stay as declared for marshalling to line up.
Imports System.Runtime.InteropServices
Imports Microsoft.Win32
Imports System.Management
Imports System.Security.Cryptography
Imports System.Text

Friend Module PCInformation

    Public Class PCInfomation

        Private Declare Function GetVolumeInformation Lib "kernel32.dll" Alias "GetVolumeInformationA" _
           (ByVal lpRootPathName As String, _
           ByVal lpVolumeNameBuffer As String, _
           ByVal nVolumeNameSize As Short, _
           ByRef lpVolumeSerialNumber As Integer, _
           ByRef lpMaximumComponentLength As Integer, _
           ByRef lpFileSystemFlags As Integer, _
           ByVal lpFileSystemNameBuffer As String, _
           ByVal nFileSystemNameSize As Integer) As Integer

        ''' <summary>
        ''' Passes 255-character null-filled buffers for the name outputs and returns only the
        ''' serial number written into SerialNum, which starts at 0; Res is kept but not returned.
        ''' </summary>
        Public Function GetVolumeSerialNumber(ByRef strDrive As String) As Integer
            Dim Res As Integer, SerialNum As Integer
            Dim VolName As String = New String(Chr(0), 255)
            Dim FileSysName As String = New String(Chr(0), 255)
            Dim MaxCompLen As Integer
            Dim SysFlags As Integer
            Res = GetVolumeInformation(strDrive, VolName, Len(VolName), SerialNum, MaxCompLen, SysFlags, FileSysName, Len(FileSysName))
            Return SerialNum
        End Function

        ''' <summary>
        ''' Each Win32_processor instance overwrites ProcessorId, so with several processors the
        ''' last one enumerated is returned, and an empty string if none is found.
        ''' </summary>
        Friend Function GetProcessorId() As String

            Dim ProcessorId As String = String.Empty
            Dim query As New SelectQuery("Win32_processor")
            Dim search As New ManagementObjectSearcher(query)
            Dim info As ManagementObject

            For Each info In search.Get()
                ProcessorId = info("processorId").ToString()
            Next
            Return ProcessorId

        End Function

        ''' <summary>
        ''' Takes the MAC of the first enumerated adapter whose IPEnabled is true; once macAddress
        ''' is non-empty, later adapters are skipped. Colons are stripped, so a value like AA:BB:CC
        ''' comes back as AABBCC, and the result stays empty if no adapter is IP-enabled.
        ''' </summary>
        Friend Function GetMACAddress() As String
            Dim mc As ManagementClass = New ManagementClass("Win32_NetworkAdapterConfiguration")
            Dim moc As ManagementObjectCollection = mc.GetInstances()
            Dim macAddress As String = String.Empty

            For Each mo As ManagementObject In moc

                If (macAddress.Equals(String.Empty)) Then

                    If CBool(mo("IPEnabled")) Then
                        macAddress = mo("MacAddress").ToString()
                    End If

                    ' Only adapters inspected while no MAC has been found are disposed here.
                    mo.Dispose()
                End If

                macAddress = macAddress.Replace(":", String.Empty)

            Next
            Return macAddress

        End Function

        ''' <summary>
        ''' As with the processor, the SerialNumber of the last Win32_BaseBoard instance wins, and
        ''' the result is empty if there is none.
        ''' </summary>
        Friend Function GetMotherBoardID() As String

            Dim MotherBoardID As String = String.Empty

            Dim query As New SelectQuery("Win32_BaseBoard")

            Dim search As New ManagementObjectSearcher(query)
            Dim info As ManagementObject

            For Each info In search.Get()
                MotherBoardID = info("SerialNumber").ToString()
            Next

            Return MotherBoardID

        End Function

        ''' <summary>
        ''' Hashes the ASCII bytes of the input, where characters outside ASCII become '?', and
        ''' writes each of the 16 digest bytes as two lowercase hex digits, giving a 32-character
        ''' string.
        ''' </summary>
        Friend Function getMD5Hash(ByVal strToHash As String) As String
            Dim md5Obj As New MD5CryptoServiceProvider()
            Dim bytesToHash() As Byte = Encoding.ASCII.GetBytes(strToHash)
            bytesToHash = md5Obj.ComputeHash(bytesToHash)
            Dim strResult As String = ""
            Dim b As Byte
            For Each b In bytesToHash
                strResult += b.ToString("x2")
            Next
            Return strResult
        End Function


    End Class

    Public Class HDDInfomation

        ''' <summary>
        ''' Size 8 fixes this at its eight one-byte register fields so that it packs inline inside
        ''' SENDCMDINPARAMS.
        ''' </summary>
        <StructLayout(LayoutKind.Sequential, Size:=8)> _
        Private Class IDEREGS
            Public Features As Byte
            Public SectorCount As Byte
            Public SectorNumber As Byte
            Public CylinderLow As Byte
            Public CylinderHigh As Byte
            Public DriveHead As Byte
            Public Command As Byte
            Public Reserved As Byte
        End Class

        ''' <summary>
        ''' Request buffer sent with DFP_RECEIVE_DRIVE_DATA. Size 32 fixes its marshalled length,
        ''' and the ByValArray sizes keep the reserved arrays inline rather than as references.
        ''' </summary>
        <StructLayout(LayoutKind.Sequential, Size:=32)> _
        Private Class SENDCMDINPARAMS
            Public BufferSize As Integer
            Public DriveRegs As IDEREGS = New IDEREGS
            Public DriveNumber As Byte
            <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> _
           Public Reserved As Byte() = New Byte(2) {}
            <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)> _
            Public Reserved2 As Integer() = New Integer(3) {}
        End Class

        ''' <summary>
        ''' Status block at the start of the reply, fixed at 12 bytes by Size.
        ''' </summary>
        <StructLayout(LayoutKind.Sequential, Size:=12)> _
        Private Class DRIVERSTATUS
            Public DriveError As Byte
            Public IDEStatus As Byte
            <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> _
            Public Reserved As Byte() = New Byte(1) {}
            <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> _
            Public Reserved2 As Integer() = New Integer(1) {}
        End Class

        ''' <summary>
        ''' Layout of the returned drive data; SerialNumber, FirmwareRevision and ModelNumber are
        ''' fixed 20, 8 and 40 character arrays that SwapChars later turns into text.
        ''' </summary>
        <StructLayout(LayoutKind.Sequential)> _
        Private Class IDSECTOR
            Public GenConfig As Short
            Public NumberCylinders As Short
            Public Reserved As Short
            Public NumberHeads As Short
            Public BytesPerTrack As Short
            Public BytesPerSector As Short
            Public SectorsPerTrack As Short
            <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> _
            Public VendorUnique As Short()
            <MarshalAs(UnmanagedType.ByValArray, SizeConst:=20)> _
            Public SerialNumber As Char()
            Public BufferClass As Short
            Public BufferSize As Short
            Public ECCSize As Short
            <MarshalAs(UnmanagedType.ByValArray, SizeConst:=8)> _
            Public FirmwareRevision As Char()
            <MarshalAs(UnmanagedType.ByValArray, SizeConst:=40)> _
            Public ModelNumber As Char()
            Public MoreVendorUnique As Short
            Public DoubleWordIO As Short
            Public Capabilities As Short
            Public Reserved1 As Short
            Public PIOTiming As Short
            Public DMATiming As Short
            Public BS As Short
            Public NumberCurrentCyls As Short
            Public NumberCurrentHeads As Short
            Public NumberCurrentSectorsPerTrack As Short
            Public CurrentSectorCapacity As Integer
            Public MultipleSectorCapacity As Short
            Public MultipleSectorStuff As Short
            Public TotalAddressableSectors As Integer
            Public SingleWordDMA As Short
            Public MultiWordDMA As Short
            <MarshalAs(UnmanagedType.ByValArray, SizeConst:=382)> _
            Public Reserved2 As Byte()
        End Class

        ''' <summary>
        ''' Reply buffer: its marshalled size is sent both as bCmd.BufferSize and as the output
        ''' length, so adding fields here changes both values.
        ''' </summary>
        <StructLayout(LayoutKind.Sequential)> _
        Private Class SENDCMDOUTPARAMS
            Public BufferSize As Integer
            Public Status As DRIVERSTATUS = New DRIVERSTATUS
            Public IDS As IDSECTOR = New IDSECTOR
        End Class

        Private Const FILE_SHARE_READ As Short = 1
        Private Const FILE_SHARE_WRITE As Short = 2
        Private Const GENERIC_READ As Integer = &H80000000
        Private Const GENERIC_WRITE As Integer = &H40000000
        Private Const OPEN_EXISTING As Short = 3
        Private Const CREATE_NEW As Short = 1
        Private Const VER_PLATFORM_WIN32_NT As Integer = 2
        Private Const DFP_RECEIVE_DRIVE_DATA As Integer = &H7C088
        Private Const INVALID_HANDLE_VALUE As Integer = -1

        Private Declare Function CreateFile Lib "kernel32" Alias "CreateFileA" _
        (ByVal lpFileName As String, _
         ByVal dwDesiredAccess As Integer, _
         ByVal dwShareMode As Integer, _
         ByVal lpSecurityAttributes As Integer, _
         ByVal dwCreationDisposition As Integer, _
         ByVal dwFlagsAndAttributes As Integer, _
         ByVal hTemplateFile As Integer) As Integer

        <DllImport("kernel32.dll", EntryPoint:="CloseHandle")> _
        Private Shared Function CloseHandle(ByVal hObject As Integer) As Integer
        End Function

        <DllImport("kernel32.dll", EntryPoint:="DeviceIoControl")> _
        Private Shared Function DeviceIoControl(ByVal hDevice As Integer, _
         ByVal dwIoControlCode As Integer, _
         <[In](), Out()> ByVal lpInBuffer As SENDCMDINPARAMS, _
         ByVal lpInBufferSize As Integer, _
         <[In](), Out()> ByVal lpOutBuffer As SENDCMDOUTPARAMS, _
         ByVal lpOutBufferSize As Integer, _
         ByRef lpBytesReturned As Integer, _
         ByVal lpOverlapped As Integer) As Integer
        End Function

        ''' <summary>
        ''' Swaps each adjacent pair in place, so "BADC" becomes "ABCD". Setting max to Length - 2
        ''' keeps i + 1 in range: for 20 characters, i runs 0, 2, up to 18. With an odd length the
        ''' last character is left where it is, and the caller's array itself is changed.
        ''' </summary>
        Private Shared Function SwapChars(ByVal chars As Char()) As String
            Dim i As Integer
            Dim max As Integer
            Dim temp As Char
            max = chars.Length - 2
            For i = 0 To max Step 2
                temp = chars(i)
                chars(i) = chars(i + 1)
                chars(i + 1) = temp
            Next
            Return New String(chars)
        End Function

        ''' <summary>
        ''' Opens the first physical disk for shared read/write on NT platforms, or the Smartvsd
        ''' device otherwise, sends one DFP_RECEIVE_DRIVE_DATA request for drive 0, and closes the
        ''' handle. It returns the trimmed model, a space, then the trimmed serial; if the open or
        ''' the request fails, both stay " ", so the result is a single space.
        ''' </summary>
        Shared Function GetHDDInfoString() As String
            Dim SerialNumber As String = " "
            Dim ModelNumer As String = " "
            Dim Revision As String = " "
            Dim iBytesReturned As Integer = 0
            Dim hHDD As Integer
            Dim iDrive As Integer = 0
            Dim bCmd As SENDCMDINPARAMS = New SENDCMDINPARAMS
            Dim ptr As SENDCMDOUTPARAMS = New SENDCMDOUTPARAMS
            If System.Environment.OSVersion.Platform = PlatformID.Win32NT Then
                hHDD = CreateFile("\\.\PhysicalDrive0", GENERIC_READ Or GENERIC_WRITE, FILE_SHARE_READ Or FILE_SHARE_WRITE, 0, OPEN_EXISTING, 0, 0)
            Else
                hHDD = CreateFile("\\.\Smartvsd", 0, 0, 0, CREATE_NEW, 0, 0)
            End If
            If Not (hHDD = INVALID_HANDLE_VALUE) Then
                bCmd.DriveNumber = CByte(iDrive)
                bCmd.BufferSize = Marshal.SizeOf(ptr)
                ' The drive number is shifted into bit 4 and above of &HA0: drive 0 gives &HA0,
                ' and drive 1 would give &HB0.
                bCmd.DriveRegs.DriveHead = CByte(&HA0 Or (iDrive << 4))
                bCmd.DriveRegs.Command = &HEC
                bCmd.DriveRegs.SectorCount = 1
                bCmd.DriveRegs.SectorNumber = 1
                ' DeviceIoControl returns 0 on failure, so the text fields are only read when it
                ' returns non-zero; the in and out lengths are the marshalled sizes of bCmd and
                ' ptr.
                If Not (DeviceIoControl(hHDD, DFP_RECEIVE_DRIVE_DATA, bCmd, System.Runtime.InteropServices.Marshal.SizeOf(bCmd), ptr, System.Runtime.InteropServices.Marshal.SizeOf(ptr), iBytesReturned, 0) = 0) Then
                    SerialNumber = SwapChars(ptr.IDS.SerialNumber)
                    ModelNumer = SwapChars(ptr.IDS.ModelNumber)
                    Revision = SwapChars(ptr.IDS.FirmwareRevision)
                End If
                ' The handle is closed whether or not the request succeeded.
                CloseHandle(hHDD)
            End If
            Return ModelNumer.Trim() + " " + SerialNumber.Trim()
        End Function

        ''' <summary>
        ''' Runs the same open, request and close sequence as GetHDDInfoString but returns only the
        ''' trimmed serial, which is an empty string when the open or the request fails.
        ''' </summary>
        Shared Function GetHDDSeriNumber() As String
            Dim SerialNumber As String = " "
            Dim ModelNumer As String = " "
            Dim Revision As String = " "
            Dim iBytesReturned As Integer = 0
            Dim hHDD As Integer
            Dim iDrive As Integer = 0
            Dim bCmd As SENDCMDINPARAMS = New SENDCMDINPARAMS
            Dim ptr As SENDCMDOUTPARAMS = New SENDCMDOUTPARAMS
            If System.Environment.OSVersion.Platform = PlatformID.Win32NT Then
                hHDD = CreateFile("\\.\PhysicalDrive0", GENERIC_READ Or GENERIC_WRITE, FILE_SHARE_READ Or FILE_SHARE_WRITE, 0, OPEN_EXISTING, 0, 0)
            Else
                hHDD = CreateFile("\\.\Smartvsd", 0, 0, 0, CREATE_NEW, 0, 0)
            End If
            If Not (hHDD = INVALID_HANDLE_VALUE) Then
                bCmd.DriveNumber = CByte(iDrive)
                bCmd.BufferSize = Marshal.SizeOf(ptr)
                bCmd.DriveRegs.DriveHead = CByte(&HA0 Or (iDrive << 4))
                bCmd.DriveRegs.Command = &HEC
                bCmd.DriveRegs.SectorCount = 1
                bCmd.DriveRegs.SectorNumber = 1
                If Not (DeviceIoControl(hHDD, DFP_RECEIVE_DRIVE_DATA, bCmd, System.Runtime.InteropServices.Marshal.SizeOf(bCmd), ptr, System.Runtime.InteropServices.Marshal.SizeOf(ptr), iBytesReturned, 0) = 0) Then
                    SerialNumber = SwapChars(ptr.IDS.SerialNumber)
                    ModelNumer = SwapChars(ptr.IDS.ModelNumber)
                    Revision = SwapChars(ptr.IDS.FirmwareRevision)
                End If
                CloseHandle(hHDD)
            End If
            Return SerialNumber.Trim()
        End Function

    End Class

End Module

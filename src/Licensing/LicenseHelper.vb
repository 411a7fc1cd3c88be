' Declares a licensing provider's Win32 imports and state. The imports cover enabling windows,
' getting a module's path, opening, sizing, reading, writing and closing files by raw handle,
' listing network adapters, and ending the current process. Constants scale 32-bit integers into
' fractions, alongside fixed seed values and single-bit masks. The class holds only declarations:
' the Object slots and Boolean flags are shared class-wide, while the six words StateI to StateN
' belong to each instance.
Option Strict On
Option Explicit On
Option Infer On

Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports System.Text

Namespace Licensing
    <DesignTimeVisible(False)>
    Partial Friend Class LicenseHelper
        Inherits LicenseProvider

        Friend Shared SharedSlotA As Object
        ''' <summary>
        ''' Passing True in p1 enables mouse and keyboard input to the window p0, and False disables
        ''' it.
        ''' </summary>
        <DllImport("user32.dll", EntryPoint:="EnableWindow")>
        Friend Shared Function EnableWindow(ByVal p0 As IntPtr, ByVal p1 As Boolean) As Boolean
        End Function

        Friend Shared SharedSlotB As Object
        ''' <summary>
        ''' Writes the path into p1, up to p2 characters, and returns the count copied; a zero
        ''' handle in p0 names the running executable.
        ''' </summary>
        <DllImport("kernel32.dll", EntryPoint:="GetModuleFileName", SetLastError:=True)>
        Public Shared Function GetModuleFileName(<[In]()> ByVal p0 As IntPtr, <Out()> ByVal p1 As System.Text.StringBuilder, <[In](), MarshalAs(UnmanagedType.U4)> ByVal p2 As Integer) As UInt32
        End Function
        Private Shared CachedSlotC As Object

        Private Shared CachedSlotE As Object
        Private Shared FlagF As Boolean
        Private Shared FlagG As Boolean

        Friend Shared SharedSlotH As Object
        ''' <summary>
        ''' SetLastError lets Marshal.GetLastWin32Error report why a False result failed; p1 becomes
        ''' the exit code.
        ''' </summary>
        <DllImport("kernel32.dll", EntryPoint:="TerminateProcess", CharSet:=CharSet.Auto, SetLastError:=True)>
        Friend Shared Function TerminateProcess(ByVal p0 As IntPtr, ByVal p1 As Integer) As Boolean
        End Function

        ''' <summary>
        ''' Returns a pseudo-handle to this process, so pairing it with TerminateProcess ends the
        ''' caller itself.
        ''' </summary>
        <DllImport("kernel32.dll", EntryPoint:="GetCurrentProcess", CharSet:=CharSet.Ansi, SetLastError:=True)>
        Friend Shared Function GetCurrentProcess() As IntPtr
        End Function

        ''' <summary>
        ''' A zero p1 means the high 32 bits of the size are not returned, so only the low part
        ''' comes back.
        ''' </summary>
        <DllImport("kernel32", EntryPoint:="GetFileSize", SetLastError:=True)>
        Private Shared Function GetFileSize(ByVal p0 As UInt32, ByVal p1 As IntPtr) As UInt32
        End Function
        <DllImport("kernel32", EntryPoint:="ReadFile", SetLastError:=True)>
        Private Shared Function ReadFile(ByVal p0 As UInt32, ByVal p1 As Byte(), ByVal p2 As UInt32, ByRef p3 As UInt32, ByVal p4 As IntPtr) As UInt32
        End Function
        ''' <summary>
        ''' This import returns the handle as UInt32, the form that GetFileSize, ReadFile, WriteFile
        ''' and CloseHandle accept; CreateFileRaw below returns an IntPtr instead.
        ''' </summary>
        <DllImport("kernel32", EntryPoint:="CreateFile", SetLastError:=True)>
        Private Shared Function CreateFile(ByVal p0 As String, ByVal p1 As UInt32, ByVal p2 As UInt32, ByVal p3 As IntPtr, ByVal p4 As UInt32, ByVal p5 As UInt32, ByVal p6 As IntPtr) As UInt32
        End Function
        <DllImport("kernel32.dll", EntryPoint:="CreateFile")>
        Private Shared Function CreateFileRaw(ByVal p0 As String, ByVal p1 As UInt32, ByVal p2 As Integer, ByVal p3 As IntPtr, ByVal p4 As Integer, ByVal p5 As Integer, ByVal p6 As IntPtr) As IntPtr
        End Function
        <DllImport("kernel32.dll", EntryPoint:="WriteFile", SetLastError:=True)>
        Private Shared Function WriteFile(ByVal p0 As UInt32, ByVal p1 As Byte(), ByVal p2 As UInt32, ByRef p3 As UInt32, ByVal p4 As IntPtr) As Boolean
        End Function
        <DllImport("kernel32.dll", EntryPoint:="CloseHandle", SetLastError:=True)>
        Private Shared Function CloseHandle(ByVal p0 As UInt32) As Boolean
        End Function

        ''' <summary>
        ''' Equals 1/2^31. For example, 1073741824 times this gives 0.5, and 2147483647 gives just
        ''' under 1.
        ''' </summary>
        Private Const UnitIntervalScale As Double = 0.0000000004656612873077393
        ''' <summary>
        ''' Equals 1/2^32, half of UnitIntervalScale, so a full UInt32 range maps into [0, 1).
        ''' </summary>
        Private Const UnitIntervalHalfScale As Double = 2.3283064365386963E-10


        Private Const SeedPrimeA As UInt32 = 842502087UI

        Private Const SeedPrimeB As UInt32 = 3579807591UI

        Private Const SeedPrimeC As UInt32 = 273326509UI

        ''' <summary>
        ''' Masks for bit 30 (&amp;H40000000) and bit 31 (&amp;H80000000).
        ''' </summary>
        Private Const Bit30Mask As UInt32 = 1073741824UI
        Private Const Bit31Mask As UInt32 = 2147483648UI

        Private Const StateOne As UInt32 = &H1
        Private Const StateTwo As UInt32 = &H2

        Private Const ModeOne As UInt32 = &H1
        Private Const ModeTwo As UInt32 = &H2
        Private Const ModeThree As UInt32 = &H3
        Private Const ModeFour As UInt32 = &H4

        ''' <summary>
        ''' Per-instance words, unlike the shared fields; each object keeps its own copy.
        ''' </summary>
        Private StateI As UInt32
        Private StateJ As UInt32
        Private StateK As UInt32
        Private StateL As UInt32
        Private StateM As UInt32
        Private StateN As UInt32


        ''' <summary>
        ''' When the buffer is too small, the call fails and writes the needed size into outlen, so
        ''' callers usually call twice.
        ''' </summary>
        <DllImport("iphlpapi.dll", EntryPoint:="GetAdaptersInfo", CharSet:=CharSet.Ansi)>
        Friend Shared Function GetAdaptersInfo(ByVal mac As IntPtr, ByRef outlen As Int64) As Int32
        End Function


        Friend Shared SharedSlotO As Object

        Friend Shared SharedSlotP As Object

        Friend Shared SharedSlotQ As Object

        Private Shared CachedSlotR As Object
        Friend Shared SharedSlotS As Object

        Friend Shared SharedSlotT As Object
        Private Shared CachedSlotU As Object
        Private Shared FlagV As Boolean

        Private Shared CachedSlotW As Object
        Private Shared FlagX As Boolean

        Private Shared CachedSlotY As Object
        Private Shared FlagZ As Boolean

        Private Shared CachedSlotEa As Object
        Private Shared FlagEb As Boolean

        Private Shared CachedSlotEc As Object
        Private Shared FlagEd As Boolean

        Private Shared CachedSlotEe As Object
        Private Shared FlagEf As Boolean
        Private Shared CachedSlotEg As Object
        Private Shared FlagEh As Boolean
    End Class


End Namespace

' Declares P/Invoke entry points into the native sx32w.dll as Shared functions, with no managed
' logic of its own. All but two of them take a caller-owned packet Byte() as their first argument.
' A Byte() is blittable, so it is pinned and passed as a pointer, and whatever the native side
' writes into it stays visible to the next call that gets the same array. Status comes back as the
' return value, and other outputs come back through ByRef arguments. Every declaration sets
' SetLastError, so Marshal.GetLastWin32Error can be read right after a call, and ExactSpelling, so
' the entry name binds exactly with no A/W suffix search.
Imports System.Runtime.InteropServices


''' <summary>
''' The class has no fields, so any state shared between calls lives in the packet array that the
''' caller passes to each function.
''' </summary>
Public Class SuperProNativeApi


#Region "sx32w.dll"
    ''' <summary>
    ''' This is the only declaration that takes a ByRef size next to the packet. apiPacketSize is
    ''' marshalled as a pointer to a 32-bit Integer, so the value the native code stores there is
    ''' copied back into the caller's variable.
    ''' </summary>
    <DllImport("sx32w.dll", EntryPoint:="RNBOsproFormatPacket", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)> _
    Public Shared Function RNBOsproFormatPacket(ByVal packet() As Byte, ByRef apiPacketSize As Integer) As Short
    End Function
    <DllImport("sx32w.dll", EntryPoint:="RNBOsproInitialize", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)> _
    Public Shared Function RNBOsproInitialize(ByVal packet() As Byte) As Short
    End Function
    <DllImport("sx32w.dll", EntryPoint:="RNBOsproGetFullStatus", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)> _
    Public Shared Function RNBOsproGetFullStatus(ByVal packet() As Byte) As Short
    End Function
    ''' <summary>
    ''' Each ByRef Byte is passed as a pointer to a single byte, so the four version parts land in
    ''' the caller's variables and not in the packet.
    ''' </summary>
    <DllImport("sx32w.dll", EntryPoint:="RNBOsproGetVersion", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)> _
    Public Shared Function RNBOsproGetVersion(ByVal packet() As Byte, ByRef majVersion As Byte, ByRef minVersion As Byte, ByRef revision As Byte, ByRef osDrvrType As Byte) As Short
    End Function
    <DllImport("sx32w.dll", EntryPoint:="RNBOsproGetKeyType", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)> _
    Public Shared Function RNBOsproGetKeyType(ByVal packet() As Byte, ByRef keyFamily As Integer, ByRef keyFormFactor As Integer, ByRef memorySize As Integer) As Short
    End Function
    <DllImport("sx32w.dll", EntryPoint:="RNBOsproFindFirstUnit", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)> _
    Public Shared Function RNBOsproFindFirstUnit(ByVal packet() As Byte, ByVal developerID As Integer) As Short
    End Function
    <DllImport("sx32w.dll", EntryPoint:="RNBOsproFindNextUnit", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)> _
    Public Shared Function RNBOsproFindNextUnit(ByVal packet() As Byte) As Short
    End Function
    ''' <summary>
    ''' Read takes address as Integer, while Write, Overwrite and Activate take it as Short.
    ''' Converting an address above 32767 to those Short parameters raises OverflowException in VB.
    ''' </summary>
    <DllImport("sx32w.dll", EntryPoint:="RNBOsproRead", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)> _
    Public Shared Function RNBOsproRead(ByVal packet() As Byte, ByVal address As Integer, ByRef data As Integer) As Short
    End Function
    <DllImport("sx32w.dll", EntryPoint:="RNBOsproExtendedRead", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)> _
    Public Shared Function RNBOsproExtendedRead(ByVal packet() As Byte, ByVal address As Integer, ByRef data As Integer, ByRef accessCode As Byte) As Short
    End Function
    <DllImport("sx32w.dll", EntryPoint:="RNBOsproWrite", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)> _
    Public Shared Function RNBOsproWrite(ByVal packet() As Byte, ByVal writePassword As Integer, ByVal address As Short, ByVal data As Integer, ByVal accessCode As Byte) As Short
    End Function
    <DllImport("sx32w.dll", EntryPoint:="RNBOsproOverwrite", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)> _
    Public Shared Function RNBOsproOverwrite(ByVal packet() As Byte, ByVal writePassword As Integer, ByVal OverwritePassword1 As Integer, ByVal OverwritePassword2 As Integer, ByVal address As Short, ByVal datum As Integer, ByVal accessCode As Byte) As Short
    End Function
    <DllImport("sx32w.dll", EntryPoint:="RNBOsproDecrement", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)> _
    Public Shared Function RNBOsproDecrement(ByVal packet() As Byte, ByVal writePassword As Integer, ByVal address As Integer) As Short
    End Function
    <DllImport("sx32w.dll", EntryPoint:="RNBOsproActivate", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)> _
    Public Shared Function RNBOsproActivate(ByVal packet() As Byte, ByVal writePassword As Integer, ByVal applicationPassword1 As Integer, ByVal applicationPassword2 As Integer, ByVal address As Short) As Short
    End Function
    ''' <summary>
    ''' queryString and response go to native code as bare pinned pointers and carry no array
    ''' length, so length is the only size the native side receives for them.
    ''' </summary>
    <DllImport("sx32w.dll", EntryPoint:="RNBOsproQuery", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)> _
    Public Shared Function RNBOsproQuery(ByVal packet() As Byte, ByVal address As Short, ByVal queryString() As Byte, ByVal response() As Byte, ByRef response32 As Long, ByVal length As Short) As Short
    End Function
    <DllImport("sx32w.dll", EntryPoint:="RNBOsproGetHardLimit", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)> _
    Public Shared Function RNBOsproGetHardLimit(ByVal packet() As Byte, ByRef hardlimit As Integer) As Short
    End Function
    ''' <summary>
    ''' serverName is a byte buffer that the caller allocates and the native code fills in place,
    ''' with bufferSize giving its capacity. CharSet does not apply to a Byte(), so the caller
    ''' decodes the returned bytes itself.
    ''' </summary>
    <DllImport("sx32w.dll", EntryPoint:="RNBOsproGetContactServer", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)> _
    Public Shared Function RNBOsproGetContactServer(ByVal packet() As Byte, ByVal serverName() As Byte, ByVal bufferSize As Integer) As Short
    End Function
    ''' <summary>
    ''' VBByRefStr passes the String as a writable ANSI buffer and copies the buffer back into the
    ''' caller's String variable after the call.
    ''' </summary>
    <DllImport("sx32w.dll", EntryPoint:="RNBOsproSetContactServer", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)> _
    Public Shared Function RNBOsproSetContactServer(ByVal packet() As Byte, <MarshalAs(UnmanagedType.VBByRefStr)> ByRef serverName As String) As Short
    End Function
    <DllImport("sx32w.dll", EntryPoint:="RNBOsproGetSubLicense", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)> _
    Public Shared Function RNBOsproGetSubLicense(ByVal packet() As Byte, ByVal cellAddress As Short) As Short
    End Function
    <DllImport("sx32w.dll", EntryPoint:="RNBOsproSetProtocol", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)> _
    Public Shared Function RNBOsproSetProtocol(ByVal packet() As Byte, ByVal protocolFlag As Short) As Short
    End Function
    <DllImport("sx32w.dll", EntryPoint:="RNBOsproSetHeartBeat", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)> _
    Public Shared Function RNBOsproSetHeartBeat(ByVal packet() As Byte, ByVal heartbeat As Integer) As Short
    End Function
    ''' <summary>
    ''' numOfLic is a pointer to a 32-bit Integer, so the native side can read the caller's value
    ''' and write a new one back.
    ''' </summary>
    <DllImport("sx32w.dll", EntryPoint:="RNBOsproReleaseLicense", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)> _
    Public Shared Function RNBOsproReleaseLicense(ByVal packet() As Byte, ByVal cellAddress As Short, ByRef numOfLic As Integer) As Short
    End Function
    ''' <summary>
    ''' This call needs no packet. serverBuffer is filled in place, so the caller must size it
    ''' before the call, and numOfServers comes back through a pointer to a 16-bit Short.
    ''' </summary>
    <DllImport("sx32w.dll", EntryPoint:="RNBOsproEnumServer", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)> _
    Public Shared Function RNBOsproEnumServer(ByVal enumflag As Integer, ByVal developerID As Integer, ByVal serverBuffer() As Byte, ByRef numOfServers As Short) As Short
    End Function
    <DllImport("sx32w.dll", EntryPoint:="RNBOsproSetSharedLicense", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)> _
    Public Shared Function RNBOsproSetSharedLicense(ByVal packet() As Byte, ByVal shareMainLic As Short, ByVal shareSubLic As Short) As Short
    End Function
    <DllImport("sx32w.dll", EntryPoint:="RNBOsproGetKeyInfo", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)> _
    Public Shared Function RNBOsproGetKeyInfo(ByVal packet() As Byte, ByVal developerID As Integer, ByVal keyIndex As Short, ByVal keyBuffer() As Byte) As Short
    End Function
    ''' <summary>
    ''' This call takes no arguments, so it is not tied to any one packet buffer.
    ''' </summary>
    <DllImport("sx32w.dll", EntryPoint:="RNBOsproCleanup", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)> _
    Public Shared Function RNBOsproCleanup() As VariantType
    End Function
#End Region
End Class

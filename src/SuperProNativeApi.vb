' Declares P/Invoke entry points into sx32w.dll and adds no managed logic, so each call goes
' straight to native code and returns its Short status, except RNBOsproCleanup, which is declared
' to return VariantType. Every function except RNBOsproEnumServer and RNBOsproCleanup takes the
' packet byte array first, so a caller keeps one array and passes it to each call. As a blittable
' array it is pinned for the call, and bytes the library writes into it stay visible afterwards.
' SetLastError lets Marshal.GetLastWin32Error be read after any call.
Imports System.Runtime.InteropServices

Public Class SuperProNativeApi

    ''' <summary>
    ''' ExactSpelling makes the runtime look up exactly this entry name, with no A or W suffix
    ''' tried. apiPacketSize goes out as a pointer to a 32-bit Integer, and whatever the library
    ''' stores there is copied back into the caller's variable.
    ''' </summary>
    <DllImport("sx32w.dll", CharSet:=CharSet.Ansi, EntryPoint:="RNBOsproFormatPacket", ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function RNBOsproFormatPacket(ByVal packet() As Byte, ByRef apiPacketSize As Integer) As Short
    End Function

    <DllImport("sx32w.dll", CharSet:=CharSet.Ansi, EntryPoint:="RNBOsproInitialize", ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function RNBOsproInitialize(ByVal packet() As Byte) As Short
    End Function

    <DllImport("sx32w.dll", CharSet:=CharSet.Ansi, EntryPoint:="RNBOsproGetFullStatus", ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function RNBOsproGetFullStatus(ByVal packet() As Byte) As Short
    End Function

    ''' <summary>
    ''' The four ByRef Byte arguments are passed as pointers to single bytes and copied back on
    ''' return.
    ''' </summary>
    <DllImport("sx32w.dll", CharSet:=CharSet.Ansi, EntryPoint:="RNBOsproGetVersion", ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function RNBOsproGetVersion(ByVal packet() As Byte, ByRef majVersion As Byte, ByRef minVersion As Byte, _
                                           ByRef revision As Byte, ByRef osDrvrType As Byte) As Short
    End Function

    <DllImport("sx32w.dll", CharSet:=CharSet.Ansi, EntryPoint:="RNBOsproGetKeyType", ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function RNBOsproGetKeyType(ByVal packet() As Byte, ByRef keyFamily As Integer, ByRef keyFormFactor _
                As Integer, ByRef memorySize As Integer) As Short
    End Function

    <DllImport("sx32w.dll", CharSet:=CharSet.Ansi, EntryPoint:="RNBOsproFindFirstUnit", ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function RNBOsproFindFirstUnit(ByVal packet() As Byte, ByVal developerID As Integer) As Short
    End Function

    <DllImport("sx32w.dll", CharSet:=CharSet.Ansi, EntryPoint:="RNBOsproFindNextUnit", ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function RNBOsproFindNextUnit(ByVal packet() As Byte) As Short
    End Function

    ''' <summary>
    ''' Here the address is a 32-bit Integer, while RNBOsproWrite, RNBOsproOverwrite and
    ''' RNBOsproActivate declare it as a 16-bit Short. The declared type fixes how many bytes are
    ''' passed, so each declaration's types must match the library's signature exactly.
    ''' </summary>
    <DllImport("sx32w.dll", CharSet:=CharSet.Ansi, EntryPoint:="RNBOsproRead", ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function RNBOsproRead(ByVal packet() As Byte, ByVal address As Integer, ByRef data As Integer) As Short
    End Function

    <DllImport("sx32w.dll", CharSet:=CharSet.Ansi, EntryPoint:="RNBOsproExtendedRead", ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function RNBOsproExtendedRead(ByVal packet() As Byte, ByVal address As Integer, ByRef data As Integer, _
                                                ByRef accessCode As Byte) As Short
    End Function

    <DllImport("sx32w.dll", CharSet:=CharSet.Ansi, EntryPoint:="RNBOsproWrite", ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function RNBOsproWrite(ByVal packet() As Byte, ByVal writePassword As Integer, ByVal address As Short, _
                                         ByVal data As Integer, ByVal accessCode As Byte) As Short
    End Function

    ''' <summary>
    ''' Arguments are matched by position only: both overwrite passwords sit between writePassword
    ''' and address as 32-bit Integers, followed by datum as an Integer and accessCode as a single
    ''' byte.
    ''' </summary>
    <DllImport("sx32w.dll", CharSet:=CharSet.Ansi, EntryPoint:="RNBOsproOverwrite", ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function RNBOsproOverwrite(ByVal packet() As Byte, ByVal writePassword As Integer, _
                    ByVal OverwritePassword1 As Integer, ByVal OverwritePassword2 As Integer, _
                    ByVal address As Short, ByVal datum As Integer, ByVal accessCode As Byte) As Short
    End Function

    <DllImport("sx32w.dll", CharSet:=CharSet.Ansi, EntryPoint:="RNBOsproDecrement", ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function RNBOsproDecrement(ByVal packet() As Byte, ByVal writePassword As Integer, _
                                    ByVal address As Integer) As Short
    End Function

    <DllImport("sx32w.dll", CharSet:=CharSet.Ansi, EntryPoint:="RNBOsproActivate", ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function RNBOsproActivate(ByVal packet() As Byte, ByVal writePassword As Integer, _
        ByVal applicationPassword1 As Integer, ByVal applicationPassword2 As Integer, ByVal address As Short) As Short
    End Function

    ''' <summary>
    ''' queryString and response are caller-allocated arrays pinned for the call, and length travels
    ''' as a separate 16-bit value. response32 is a VB Long, so it is passed as a pointer to a
    ''' 64-bit value.
    ''' </summary>
    <DllImport("sx32w.dll", CharSet:=CharSet.Ansi, EntryPoint:="RNBOsproQuery", ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function RNBOsproQuery(ByVal packet() As Byte, ByVal address As Short, ByVal queryString() As Byte, _
                            ByVal response() As Byte, ByRef response32 As Long, ByVal length As Short) As Short
    End Function

    <DllImport("sx32w.dll", CharSet:=CharSet.Ansi, EntryPoint:="RNBOsproGetHardLimit", ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function RNBOsproGetHardLimit(ByVal packet() As Byte, ByRef hardlimit As Integer) As Short
    End Function

    ''' <summary>
    ''' serverName is a caller-allocated buffer the library may fill. bufferSize is passed
    ''' separately as a 32-bit Integer, and nothing here ties it to serverName.Length.
    ''' </summary>
    <DllImport("sx32w.dll", CharSet:=CharSet.Ansi, EntryPoint:="RNBOsproGetContactServer", ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function RNBOsproGetContactServer(ByVal packet() As Byte, ByVal serverName() As Byte, ByVal bufferSize As Integer) As Short
    End Function

    ''' <summary>
    ''' VBByRefStr passes the String as an ANSI character buffer the native side may change. On
    ''' return the buffer is converted back into serverName, so the variable passed in can be
    ''' replaced.
    ''' </summary>
    <DllImport("sx32w.dll", CharSet:=CharSet.Ansi, EntryPoint:="RNBOsproSetContactServer", ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function RNBOsproSetContactServer(ByVal packet() As Byte, <MarshalAs(UnmanagedType.VBByRefStr)> ByRef serverName As String) As Short
    End Function

    <DllImport("sx32w.dll", CharSet:=CharSet.Ansi, EntryPoint:="RNBOsproGetSubLicense", ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function RNBOsproGetSubLicense(ByVal packet() As Byte, ByVal cellAddress As Short) As Short
    End Function

    <DllImport("sx32w.dll", CharSet:=CharSet.Ansi, EntryPoint:="RNBOsproSetProtocol", ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function RNBOsproSetProtocol(ByVal packet() As Byte, ByVal protocolFlag As Short) As Short
    End Function

    <DllImport("sx32w.dll", CharSet:=CharSet.Ansi, EntryPoint:="RNBOsproSetHeartBeat", ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function RNBOsproSetHeartBeat(ByVal packet() As Byte, ByVal heartbeat As Integer) As Short
    End Function

    <DllImport("sx32w.dll", CharSet:=CharSet.Ansi, EntryPoint:="RNBOsproReleaseLicense", ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function RNBOsproReleaseLicense(ByVal packet() As Byte, ByVal cellAddress As Short, ByRef numOfLic As Integer) As Short
    End Function

    ''' <summary>
    ''' This call takes no packet. serverBuffer has no length argument, so its size is set only by
    ''' the caller's allocation, and numOfServers comes back through a ByRef 16-bit Short.
    ''' </summary>
    <DllImport("sx32w.dll", CharSet:=CharSet.Ansi, EntryPoint:="RNBOsproEnumServer", ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function RNBOsproEnumServer(ByVal enumflag As Integer, ByVal developerID As Integer, ByVal serverBuffer() As Byte, ByRef numOfServers As Short) As Short
    End Function

    <DllImport("sx32w.dll", CharSet:=CharSet.Ansi, EntryPoint:="RNBOsproSetSharedLicense", ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function RNBOsproSetSharedLicense(ByVal packet() As Byte, ByVal shareMainLic As Short, ByVal shareSubLic As Short) As Short
    End Function

    ''' <summary>
    ''' keyBuffer likewise has no length argument beside it, so the caller's allocation alone
    ''' decides its size.
    ''' </summary>
    <DllImport("sx32w.dll", CharSet:=CharSet.Ansi, EntryPoint:="RNBOsproGetKeyInfo", ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function RNBOsproGetKeyInfo(ByVal packet() As Byte, ByVal developerID As Integer, ByVal keyIndex As Short, ByVal keyBuffer() As Byte) As Short
    End Function

    ''' <summary>
    ''' VariantType is an Integer-backed enum, so the native return is read as a 32-bit value and
    ''' surfaces as a VariantType member.
    ''' </summary>
    <DllImport("sx32w.dll", CharSet:=CharSet.Ansi, EntryPoint:="RNBOsproCleanup", ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function RNBOsproCleanup() As VariantType
    End Function

End Class

' Declares managed entry points into the native FIT.DLL library, so the rest of the program can
' call it like ordinary module functions. The open calls take address bytes, and the read, write,
' reset, option and close calls each take a UInt16 handle. FIT_IpChenge takes only an address
' array. The Multi family mirrors the single family's signatures, except that its open call takes
' an extra MAC byte array.
Option Explicit On
Option Strict On

Imports System.Runtime.InteropServices

''' <summary>
''' Because Option Strict is on, callers must convert Integer arguments explicitly, for example
''' CUShort(5000) for Port_num, and a value above 65535 throws OverflowException at that conversion
''' instead of being truncated.
''' </summary>
Public Module FitDriver
#Region "**** ファイルオープン＆クローズ ****"
  '------------------------------------------------------------------
  '   INTERFACE FUNCTION-NAME : Open
  '   EFFECT    : 通信開始
  '------------------------------------------------------------------
  <DllImport("FIT.DLL", CharSet:=CharSet.Ansi, ExactSpelling:=True, CallingConvention:=CallingConvention.Winapi, SetLastError:=True)>
  Public Function FIT_Open(ByVal IP_Address As Byte(), ByVal Port_num As UInt16, ByVal AccRight_Val As Byte()) As UInt16
  End Function

  ''' <summary>
  ''' Buffer is marshaled as a bare pointer with no length, so it must hold at least Size bytes; a
  ''' byte array is blittable and pinned, so bytes the native code writes show up in the caller's
  ''' array. Size caps one transfer at 65535 bytes.
  ''' </summary>
  <DllImport("FIT.DLL", CharSet:=CharSet.Ansi, ExactSpelling:=True, CallingConvention:=CallingConvention.Winapi, SetLastError:=True)>
  Public Function FIT_Read(ByVal Handle As UInt16, ByVal Vaddress As UInt32, ByVal Size As UInt16, ByVal Buffer As Byte()) As UInt16
  End Function

  ''' <summary>
  ''' Passes Buffer the same way as FIT_Read, so the array needs at least Size bytes or the native
  ''' side reads past its end.
  ''' </summary>
  <DllImport("FIT.DLL", CharSet:=CharSet.Ansi, ExactSpelling:=True, CallingConvention:=CallingConvention.Winapi, SetLastError:=True)>
  Public Function FIT_Write(ByVal Handle As UInt16, ByVal Vaddress As UInt32, ByVal Size As UInt16, ByVal Buffer As Byte()) As UInt16
  End Function

  ''' <summary>
  ''' Returns the native UInt16 result unchanged, and callers interpret it.
  ''' </summary>
  <DllImport("FIT.DLL", CharSet:=CharSet.Ansi, ExactSpelling:=True, CallingConvention:=CallingConvention.Winapi, SetLastError:=True)>
  Public Function FIT_Reset(ByVal Handle As UInt16) As UInt16
  End Function

  '------------------------------------------------------------------
  '   INTERFACE FUNCTION-NAME : Close
  '   EFFECT    : 通信中止
  '------------------------------------------------------------------
  <DllImport("FIT.DLL", CharSet:=CharSet.Ansi, ExactSpelling:=True, CallingConvention:=CallingConvention.Winapi, SetLastError:=True)>
  Public Function FIT_Close(ByVal Handle As UInt16) As UInt16
  End Function

  ''' <summary>
  ''' SetLastError=True lets a caller read Marshal.GetLastWin32Error after a call, as long as no
  ''' other interop call runs first and overwrites it.
  ''' </summary>
  <DllImport("FIT.DLL", CharSet:=CharSet.Ansi, ExactSpelling:=True, CallingConvention:=CallingConvention.Winapi, SetLastError:=True)>
  Public Function FIT_Set_Opt(ByVal Handle As UInt16, ByVal TimeOut As UInt16, ByVal Retry_Cnt As UInt16) As UInt16
  End Function

  ''' <summary>
  ''' IP_Address goes through as a raw pointer, so its byte count and order must match what FIT.DLL
  ''' reads.
  ''' </summary>
  <DllImport("FIT.DLL", CharSet:=CharSet.Ansi, ExactSpelling:=True, CallingConvention:=CallingConvention.Winapi, SetLastError:=True)>
  Public Function FIT_IpChenge(ByVal IP_Address As Byte()) As UInt16
  End Function

  '------------------------------------------------------------------
  '   INTERFACE FUNCTION-NAME : Open
  '   EFFECT    : 通信開始
  '------------------------------------------------------------------
  <DllImport("FIT.DLL", CharSet:=CharSet.Ansi, ExactSpelling:=True, CallingConvention:=CallingConvention.Winapi, SetLastError:=True)>
  Public Function FIT_Multi_Open(ByVal IP_Address As Byte(), ByVal Port_num As UInt16, ByVal AccRight_Val As Byte(), ByVal Mac_Address As Byte()) As UInt16
  End Function

  '------------------------------------------------------------------
  '   INTERFACE FUNCTION-NAME : Close
  '   EFFECT    : 通信中止
  '------------------------------------------------------------------
  <DllImport("FIT.DLL", CharSet:=CharSet.Ansi, ExactSpelling:=True, CallingConvention:=CallingConvention.Winapi, SetLastError:=True)>
  Public Function FIT_Multi_Close(ByVal Handle As UInt16) As UInt16
  End Function

  ''' <summary>
  ''' Uses the same signature as FIT_Write, so the same buffer-length rule applies.
  ''' </summary>
  <DllImport("FIT.DLL", CharSet:=CharSet.Ansi, ExactSpelling:=True, CallingConvention:=CallingConvention.Winapi, SetLastError:=True)>
  Public Function FIT_Multi_Write(ByVal Handle As UInt16, ByVal Vaddress As UInt32, ByVal Size As UInt16, ByVal Buffer As Byte()) As UInt16
  End Function

  ''' <summary>
  ''' Uses the same signature as FIT_Read, so Buffer must hold at least Size bytes.
  ''' </summary>
  <DllImport("FIT.DLL", CharSet:=CharSet.Ansi, ExactSpelling:=True, CallingConvention:=CallingConvention.Winapi, SetLastError:=True)>
  Public Function FIT_Multi_Read(ByVal Handle As UInt16, ByVal Vaddress As UInt32, ByVal Size As UInt16, ByVal Buffer As Byte()) As UInt16
  End Function

  ''' <summary>
  ''' ExactSpelling=True stops the marshaler from also trying A- or W-suffixed names, so each
  ''' declared name must match an export in FIT.DLL exactly.
  ''' </summary>
  <DllImport("FIT.DLL", CharSet:=CharSet.Ansi, ExactSpelling:=True, CallingConvention:=CallingConvention.Winapi, SetLastError:=True)>
  Public Function FIT_Multi_Reset(ByVal Handle As UInt16) As UInt16
  End Function

  ''' <summary>
  ''' CallingConvention.Winapi selects the platform default, which is stdcall on 32-bit Windows.
  ''' </summary>
  <DllImport("FIT.DLL", CharSet:=CharSet.Ansi, ExactSpelling:=True, CallingConvention:=CallingConvention.Winapi, SetLastError:=True)>
  Public Function FIT_Multi_Set_Opt(ByVal Handle As UInt16, ByVal TimeOut As UInt16, ByVal Retry_Cnt As UInt16) As UInt16
  End Function

#End Region
End Module

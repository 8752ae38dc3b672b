' Declares private ANSI Win32 imports for MCI command strings and short path names, callable only
' inside this class, plus a fileName field.
Imports System.Runtime.InteropServices
Public Class ClassMp3


#Region "Declaration"

    Private cs As ClassFile
    Public fileName As String

#End Region

#Region "MP3 SPECIFIC"

	''' <summary>
	''' VBByRefStr lets winmm write into lpstrReturnString, so that string must be pre-sized, with
	''' uReturnLength giving its size.
	''' </summary>
	<DllImport("winmm.dll", EntryPoint:="mciSendStringA", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)> _
	 Private Shared Function mciSendString(<MarshalAs(UnmanagedType.VBByRefStr)> ByRef lpstrCommand As String, <MarshalAs(UnmanagedType.VBByRefStr)> ByRef lpstrReturnString As String, ByVal uReturnLength As Integer, ByVal hwndCallback As IntPtr) As Integer
	End Function
#End Region

	''' <summary>
	''' Fills the pre-sized lpszShortPath with the short form of lpszLongPath, up to cchBuffer
	''' characters.
	''' </summary>
	<DllImport("kernel32", EntryPoint:="GetShortPathNameA", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)> _
	 Private Shared Function GetShortPathName(<MarshalAs(UnmanagedType.VBByRefStr)> ByRef lpszLongPath As String, <MarshalAs(UnmanagedType.VBByRefStr)> ByRef lpszShortPath As String, ByVal cchBuffer As Integer) As Integer
	End Function

End Class

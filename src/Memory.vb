''' <summary>
''' Reads and writes values in the memory of a running process, found by the name of its
''' executable. With no such process, or a call that fails, a read gives 0 and a write changes
''' nothing.
''' </summary>
Module Memory

    Private Const PROCESS_ALL_ACCESS As Integer = &H1F0FFF

    Private Declare Function OpenProcess Lib "kernel32" (ByVal dwDesiredAccess As Integer, ByVal bInheritHandle As Boolean, ByVal dwProcessId As Integer) As IntPtr
    Private Declare Function ReadProcessMemory Lib "kernel32" (ByVal hProcess As IntPtr, ByVal lpBaseAddress As IntPtr, <Runtime.InteropServices.Out()> ByVal lpBuffer() As Byte, ByVal nSize As IntPtr, ByVal lpNumberOfBytesRead As IntPtr) As Boolean
    Private Declare Function WriteProcessMemory Lib "kernel32" (ByVal hProcess As IntPtr, ByVal lpBaseAddress As IntPtr, ByVal lpBuffer() As Byte, ByVal nSize As IntPtr, ByVal lpNumberOfBytesWritten As IntPtr) As Boolean
    Private Declare Function CloseHandle Lib "kernel32" (ByVal hObject As IntPtr) As Boolean

    ''' <summary>Opens the first process of that name, or gives IntPtr.Zero.</summary>
    Private Function OpenByName(ProcessName As String) As IntPtr
        ' Process names carry no ".exe", so "GTA-vc.exe" is looked up as "GTA-vc".
        Dim Found() As Process = Process.GetProcessesByName(IO.Path.GetFileNameWithoutExtension(ProcessName))
        If Found.Length = 0 Then Return IntPtr.Zero
        Return OpenProcess(PROCESS_ALL_ACCESS, False, Found(0).Id)
    End Function

    ''' <summary>The Size bytes at Address, in a four-byte buffer; all zero when the read fails.</summary>
    Private Function ReadBytes(ProcessName As String, Address As Integer, Size As Integer) As Byte()
        Dim Buffer(3) As Byte
        Dim Handle As IntPtr = OpenByName(ProcessName)
        If Handle = IntPtr.Zero Then Return Buffer
        If Not ReadProcessMemory(Handle, New IntPtr(Address), Buffer, New IntPtr(Size), IntPtr.Zero) Then
            Buffer = New Byte(3) {}
        End If
        CloseHandle(Handle)
        Return Buffer
    End Function

    Private Sub WriteBytes(ProcessName As String, Address As Integer, Buffer() As Byte, Size As Integer)
        Dim Handle As IntPtr = OpenByName(ProcessName)
        If Handle = IntPtr.Zero Then Exit Sub
        WriteProcessMemory(Handle, New IntPtr(Address), Buffer, New IntPtr(Size), IntPtr.Zero)
        CloseHandle(Handle)
    End Sub

    Public Function ReadFloat(ProcessName As String, Address As Integer, Size As Integer) As Single
        Return BitConverter.ToSingle(ReadBytes(ProcessName, Address, Size), 0)
    End Function

    Public Function ReadInteger(ProcessName As String, Address As Integer, Size As Integer) As Integer
        Return BitConverter.ToInt32(ReadBytes(ProcessName, Address, Size), 0)
    End Function

    Public Sub WriteFloat(ProcessName As String, Address As Integer, Value As Single, Size As Integer)
        WriteBytes(ProcessName, Address, BitConverter.GetBytes(Value), Size)
    End Sub

    Public Sub WriteInteger(ProcessName As String, Address As Integer, Value As Integer, Size As Integer)
        WriteBytes(ProcessName, Address, BitConverter.GetBytes(Value), Size)
    End Sub
End Module

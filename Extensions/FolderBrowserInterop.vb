' Declares the Win32 shell and window calls and the structures needed to show the native folder
' browse dialog from managed code. A BrowseInfo is passed to SHBrowseForFolder, which returns an
' item ID list pointer. SHGetPathFromIDList turns such a pointer into a file system path in a
' buffer the caller supplies. The shell allocator obtained through SHGetMalloc is the one that
' frees these lists. The window helpers send messages to windows, find their child windows and set
' window text.
Imports System.Runtime.InteropServices
Imports System.Security

Friend NotInheritable Class FolderBrowserInterop

    ''' <summary>
    ''' Sequential layout keeps the fields in the order of the native BROWSEINFO structure. Because
    ''' it is a class, it is marshaled as the pointer the native call expects.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Auto)>
    Public Class BrowseInfo
        Public OwnerHandle As IntPtr
        Public RootItemId As IntPtr
        ''' <summary>
        ''' Must point to unmanaged memory of at least MAX_PATH characters, which receives the
        ''' chosen item's display name.
        ''' </summary>
        Public DisplayNameBuffer As IntPtr
        Public Title As String
        Public Flags As Integer
        ''' <summary>
        ''' The dialog calls this delegate for its events, so it must stay referenced while the
        ''' dialog is open or it may be collected.
        ''' </summary>
        Public Callback As BrowseCallback
        Public CallbackParam As IntPtr
        Public ImageIndex As Integer
    End Class

    ''' <summary>
    ''' Skips the runtime security stack walk on each call into these native functions.
    ''' </summary>
    <SuppressUnmanagedCodeSecurity()>
    Friend NotInheritable Class ShellNativeMethods

        <DllImport("shell32.dll", EntryPoint:="SHBrowseForFolder", CharSet:=CharSet.Auto)>
        Public Shared Function SHBrowseForFolder(<[In]()> ByVal browseInfo As BrowseInfo) As IntPtr
        End Function

        ''' <summary>
        ''' Returns an HRESULT. The one-element array receives the shell's IMalloc.
        ''' </summary>
        <DllImport("shell32.dll", EntryPoint:="SHGetMalloc")>
        Public Shared Function SHGetMalloc(<Out(), MarshalAs(UnmanagedType.LPArray)> ByVal allocators As IMemoryAllocator()) As Integer
        End Function

        ''' <summary>
        ''' The path buffer must hold at least MAX_PATH characters. The call returns False when the
        ''' item is not a file system folder.
        ''' </summary>
        <DllImport("shell32.dll", EntryPoint:="SHGetPathFromIDList", CharSet:=CharSet.Auto)>
        Public Shared Function SHGetPathFromIDList(ByVal pidl As IntPtr, ByVal path As IntPtr) As Boolean
        End Function

        ''' <summary>
        ''' The folder argument is a CSIDL value. The ID list it returns belongs to the caller, who
        ''' frees it through the shell allocator.
        ''' </summary>
        <DllImport("shell32.dll", EntryPoint:="SHGetSpecialFolderLocation")>
        Public Shared Function SHGetSpecialFolderLocation(ByVal ownerHandle As IntPtr, ByVal folder As Integer, ByRef pidl As IntPtr) As Integer
        End Function
    End Class

    Public Delegate Function BrowseCallback(ByVal hwnd As IntPtr, ByVal msg As Integer, ByVal lParam As IntPtr, ByVal lpData As IntPtr) As Integer

    ''' <summary>
    ''' The GUID is that of COM IMalloc, and calls are bound by slot, so these methods must stay in
    ''' IMalloc's vtable order after IUnknown.
    ''' </summary>
    <ComImport(), Guid("00000002-0000-0000-c000-000000000046"), SuppressUnmanagedCodeSecurity(), InterfaceType(ComInterfaceType.InterfaceIsIUnknown)>
    Public Interface IMemoryAllocator
        <PreserveSig()>
        Function Alloc(ByVal cb As Integer) As IntPtr
        <PreserveSig()>
        Function Realloc(ByVal pv As IntPtr, ByVal cb As Integer) As IntPtr
        <PreserveSig()>
        Sub Free(ByVal pv As IntPtr)
        <PreserveSig()>
        Function GetSize(ByVal pv As IntPtr) As Integer
        <PreserveSig()>
        Function DidAlloc(ByVal pv As IntPtr) As Integer
        <PreserveSig()>
        Sub HeapMinimize()
    End Interface

    Friend NotInheritable Class WindowNativeMethods

        ''' <summary>
        ''' The two overloads differ only in lParam. The string form passes a pointer to the text.
        ''' </summary>
        <DllImport("user32.dll", EntryPoint:="SendMessage", CharSet:=CharSet.Auto)>
        Public Shared Function SendMessage(ByVal hWnd As HandleRef, ByVal msg As Integer, ByVal wParam As Integer, ByVal lParam As String) As IntPtr
        End Function

        <DllImport("user32.dll", EntryPoint:="SendMessage", CharSet:=CharSet.Auto)>
        Public Shared Function SendMessage(ByVal hWnd As HandleRef, ByVal msg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As IntPtr
        End Function

        ''' <summary>
        ''' Returns zero when no child after childAfter matches. The error code is then available
        ''' from Marshal.GetLastWin32Error.
        ''' </summary>
        <DllImport("user32.dll", EntryPoint:="FindWindowEx", SetLastError:=True)>
        Public Shared Function FindWindowEx(ByVal parent As HandleRef, ByVal childAfter As IntPtr, ByVal className As String, ByVal windowName As String) As IntPtr
        End Function

        <DllImport("user32.dll", EntryPoint:="SetWindowText", SetLastError:=True)>
        Public Shared Function SetWindowText(ByVal hWnd As IntPtr, ByVal text As String) As Boolean
        End Function
    End Class

End Class

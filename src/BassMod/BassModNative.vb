' Declares the bassmod.dll entry points for starting and releasing the library and for loading,
' playing, stopping and freeing one music module. The module can be loaded either from a file path
' or from a byte array in memory.
Imports System.Runtime.InteropServices

Namespace BassMod
Friend Module BassModNative
    Public Declare Function InitBass Lib "bassmod.dll" Alias "BASSMOD_Init" (ByVal device As Integer, ByVal freq As Integer, ByVal flags As BASSInit) As Integer
    Public Declare Sub FreeBass Lib "bassmod.dll" Alias "BASSMOD_Free" ()
    
    Public Const StateOn = 1
    Public Const StateOff = 0
    Public Enum BASSInit
        None = 0
    End Enum
    Public Declare Function IsMusicActive Lib "bassmod.dll" Alias "BASSMOD_MusicIsActive" () As Integer
    Public Declare Function StopMusic Lib "bassmod.dll" Alias "BASSMOD_MusicStop" () As Integer
    ''' <summary>
    ''' Declare passes the file path as an ANSI string, so the native side reads it as a path.
    ''' </summary>
    Public Declare Function LoadMusic Lib "bassmod.dll" Alias "BASSMOD_MusicLoad" (ByVal mem As Integer, ByVal file As String, ByVal offset As Integer, ByVal length As Integer, ByVal flags As Integer) As Integer
    Public Declare Function PlayMusic Lib "bassmod.dll" Alias "BASSMOD_MusicPlay" () As Integer
    Public Declare Sub FreeMusic Lib "bassmod.dll" Alias "BASSMOD_MusicFree" ()
    ''' <summary>
    ''' This binds to the same native loader, but the array is passed as a pointer to the module
    ''' data itself, with length counting bytes.
    ''' </summary>
    <DllImport("bassmod.dll", EntryPoint:="BASSMOD_MusicLoad", CharSet:=CharSet.Auto)>
    Public Function LoadMusicFromBytes(ByVal mem As Integer, ByVal file() As Byte, ByVal offset As Integer, ByVal length As Integer, ByVal flags As Integer) As Integer
    End Function
End Module
End Namespace

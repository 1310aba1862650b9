' Wraps native serial-port line control from PublicControl.dll as shared helpers that drive two
' output lines with 0/1 bytes and read the CTS and DSR input lines. Callers open the port through
' OpenCOMport, which sets the shared isOpen flag that getSPstatu reports; the line helpers never
' consult that flag.
Imports System.Runtime.InteropServices



Public Class SerialPortNative


    <DllImport("PublicControl.dll", EntryPoint:="InitOpenCOMPort", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)> _
    Public Shared Function InitOpenCOMPort(ByVal comX As Integer, ByVal ICType As Char) As String
    End Function
    <DllImport("PublicControl.dll", EntryPoint:="Sclk", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)> _
    Public Shared Sub Sclk(ByVal ad01 As Byte)
    End Sub
    <DllImport("PublicControl.dll", EntryPoint:="SDout", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)> _
    Public Shared Sub SDout(ByVal ad01 As Byte)
    End Sub
    <DllImport("PublicControl.dll", EntryPoint:="SDin", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)> _
    Public Shared Function SDin() As Byte
    End Function
    <DllImport("PublicControl.dll", EntryPoint:="getLastError", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)> _
    Public Shared Function getLastError() As Long
    End Function
    <DllImport("PublicControl.dll", EntryPoint:="CtsDsrSDin", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)> _
    Public Shared Function CtsDsrSDin(ByRef Cts As Boolean, ByRef Dsr As Boolean) As Boolean
    End Function
End Class


Public Class SPControl

    Public Shared COMError As Boolean = False
    Public Shared isOpen As Boolean = False


    ''' <summary>
    ''' Maps True to byte 1 and False to byte 0, since the native entry point takes a byte.
    ''' </summary>
    Public Shared Sub Sclk(ByVal ad01 As Boolean)
        Dim bytData As Byte = 0
        If (ad01) Then
            bytData = 1
        End If
        SerialPortNative.Sclk(bytData)
    End Sub
    Public Shared Sub SDout(ByVal ad01 As Boolean)
        Dim bytData As Byte = 0
        If (ad01) Then
            bytData = 1
        End If
        SerialPortNative.SDout(bytData)
    End Sub
    ''' <summary>
    ''' Returns a two-element array: index 0 holds CTS and index 1 holds DSR, each as 1 or 0.
    ''' </summary>
    Public Shared Function SDin() As Byte()
        Dim Cts As Boolean
        Dim Dsr As Boolean
        Dim ReturnData(0 To 1) As Byte
        SerialPortNative.CtsDsrSDin(Cts, Dsr)
        If (Cts) Then
            ReturnData(0) = 1
        Else
            ReturnData(0) = 0
        End If
        If (Dsr) Then
            ReturnData(1) = 1
        Else
            ReturnData(1) = 0
        End If
        Return ReturnData
    End Function

    ''' <summary>
    ''' Busy-waits by counting from 1 to x; zero or negative x runs no iterations.
    ''' </summary>
    Public Shared Sub Delay(ByVal x As Integer)
        Dim i, dly As Integer
        dly = x
        For i = 1 To dly
            i = i
        Next
    End Sub

    Public Shared Function COMname() As String
        ' Returns the native open result as a string: a port name on success, otherwise an error
        ' text or an empty string.
        Return SerialPortNative.InitOpenCOMPort(0, "T"c)
    End Function

    Public Shared Function OpenCOMport() As String
        Dim portName As String
        portName = COMname()
        ' Both error texts return an empty string without touching isOpen, so a True left from an
        ' earlier open stays True.
        If portName = "Couldn't find COMPort" Then
            Return ""
        ElseIf portName = "Open error" Then
            Return ""
        ElseIf portName = "" Then
            isOpen = False
            Return ""
        Else
            isOpen = True
            Return portName
        End If
    End Function

   ''' <summary>
   ''' Returns the Boolean isOpen boxed as Object.
   ''' </summary>
   Public Shared Function getSPstatu() As Object
       Return isOpen
   End Function
   End Class

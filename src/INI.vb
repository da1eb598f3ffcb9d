' Declares the kernel32 GetPrivateProfileString call for reading a keyed value from a section of
' an INI file.
Imports System.Text
Imports System.Runtime.InteropServices

Public Class INI

    ''' <summary>
    ''' Result receives the value, up to Size characters.
    ''' </summary>
    <DllImport("kernel32", EntryPoint:="GetPrivateProfileString")> _
    Public Shared Function ReadINIFile(ByVal Sektion As String, ByVal Key As String, _
                        ByVal StandartVal As String, ByVal Result As StringBuilder, _
                        ByVal Size As Integer, ByVal Dateiname As String) As Integer
    End Function

End Class

' Copies an embedded font resource into unmanaged memory and registers it in a module-wide private
' font collection, loading it only on the first request. GetInstance then builds a Font from the
' collection's first family at the given size and style.
Imports System.Drawing
Imports System.Drawing.Text
Imports System.Runtime.InteropServices

Module CustomFont
    Private _pfc As PrivateFontCollection = Nothing
    Public ReadOnly Property GetInstance(ByVal Size As Single, ByVal style As FontStyle) As System.Drawing.Font
        Get
            If _pfc Is Nothing Then
                LoadFont()
            End If
            If _pfc.Families.Length > 0 Then
                Return New System.Drawing.Font(_pfc.Families(0), Size, style)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Private Sub LoadFont()
        Try
            ' The collection is created before the copy, so if adding the font fails it stays
            ' empty but non-null: later calls skip loading and return Nothing.
            _pfc = New PrivateFontCollection()
            Dim fontMemPointer As System.IntPtr = Marshal.AllocCoTaskMem(My.Resources.SF_New_Republic.Length)
            Marshal.Copy(My.Resources.SF_New_Republic, 0, fontMemPointer, My.Resources.SF_New_Republic.Length)
            ' The memory is not freed: the collection keeps reading the font from it.
            _pfc.AddMemoryFont(fontMemPointer, My.Resources.SF_New_Republic.Length)
        Catch ex As Exception
        End Try
    End Sub
End Module

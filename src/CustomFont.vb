Imports System.Runtime.InteropServices
Imports System.Drawing.Text

Friend Module CustomFont
    Private _pfc As PrivateFontCollection = Nothing
    ReadOnly Property GetInstance(Size As Single, style As FontStyle) As Font
        Get
            If _pfc Is Nothing Then
                LoadFont()
            End If
            ' Each call creates a new Font, which the caller owns.
            Return New Font(_pfc.Families(0), Size, style)
        End Get
    End Property
    Private Sub LoadFont()
        Try
            _pfc = New PrivateFontCollection()
            ' AddMemoryFont takes a pointer, so the resource bytes are copied into unmanaged
            ' memory first. The collection reads that memory for as long as its fonts are used,
            ' so it is never freed.
            Dim data As IntPtr = Marshal.AllocCoTaskMem(My.Resources.k010.Length)
            Marshal.Copy(My.Resources.k010, 0, data, My.Resources.k010.Length)
            _pfc.AddMemoryFont(data, My.Resources.k010.Length)
        Catch ex As Exception
        End Try
    End Sub
End Module

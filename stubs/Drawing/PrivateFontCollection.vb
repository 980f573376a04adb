' Stand-in for System.Drawing's PrivateFontCollection (built off Windows only): under Mono with
' libgdiplus 6.1, a family of the real collection fails with "FontFamilyNotFound" when drawn. This
' one adds the font to the process's own fontconfig and hands its family back by name.
Imports System.Runtime.InteropServices

Namespace Global.System.Drawing.Text

    Public Class PrivateFontCollection
        Private ReadOnly Names As New List(Of String)

        <DllImport("libfontconfig.so.1")>
        Private Shared Function FcConfigAppFontAddFile(ByVal config As IntPtr, ByVal file As String) As Boolean
        End Function

        <DllImport("libfontconfig.so.1")>
        Private Shared Function FcFreeTypeQuery(ByVal file As String, ByVal id As Integer, ByVal blanks As IntPtr, ByRef count As Integer) As IntPtr
        End Function

        <DllImport("libfontconfig.so.1")>
        Private Shared Function FcPatternGetString(ByVal pattern As IntPtr, ByVal objectName As String, ByVal n As Integer, ByRef value As IntPtr) As Integer
        End Function

        <DllImport("libfontconfig.so.1")>
        Private Shared Sub FcPatternDestroy(ByVal pattern As IntPtr)
        End Sub

        ''' <summary>
        ''' fontconfig reads fonts from files, so the bytes are written to a temporary file first.
        ''' </summary>
        Public Sub AddMemoryFont(ByVal memory As IntPtr, ByVal length As Integer)
            Dim bytes(length - 1) As Byte
            Marshal.Copy(memory, bytes, 0, length)
            Dim file As String = IO.Path.GetTempFileName()
            IO.File.WriteAllBytes(file, bytes)
            FcConfigAppFontAddFile(IntPtr.Zero, file)
            Dim count As Integer
            Dim family As IntPtr
            Dim pattern As IntPtr = FcFreeTypeQuery(file, 0, IntPtr.Zero, count)
            FcPatternGetString(pattern, "family", 0, family)
            Names.Add(Marshal.PtrToStringAnsi(family))
            FcPatternDestroy(pattern)
        End Sub

        Public ReadOnly Property Families As FontFamily()
            Get
                Return Names.Select(Function(name) New FontFamily(name)).ToArray()
            End Get
        End Property
    End Class
End Namespace

' Loads a font from the micross resource bytes into a module-wide PrivateFontCollection the first
' time one is requested. Each request returns a new Font from the collection's first family at the
' given size and style.
Imports System.Drawing.Text
Imports System.Drawing
Imports System.Runtime.InteropServices
Namespace Lottra
Module ModuleEmbedFont

    Dim _pfc As PrivateFontCollection = Nothing
    Public ReadOnly Property GetInstance(ByVal Size As Single, ByVal style As System.Drawing.FontStyle) As Font
        Get
            If _pfc Is Nothing Then
                ' Load the embedded font
                LoadFont()
            End If
            ' A new Font is built on every call, so each caller gets its own disposable instance.
            Return New Font(_pfc.Families(0), Size, style)
        End Get
    End Property

    Private Sub LoadFont()
        Try
            _pfc = New PrivateFontCollection()

            ' Get the font bytes
            Dim ptr As IntPtr = Marshal.AllocCoTaskMem(My.Resources.micross.Length)
            ' AddMemoryFont takes an unmanaged pointer, so the managed resource bytes are first
            ' copied into a CoTaskMem block of the same length.
            Marshal.Copy(My.Resources.micross, 0, ptr, My.Resources.micross.Length)

            ' Pass the font to the font collection
            _pfc.AddMemoryFont(ptr, My.Resources.micross.Length)
            Marshal.FreeCoTaskMem(ptr)
        Catch exc As Exception
        End Try

    End Sub

End Module
End Namespace

Module CustomFont
    Private _pfc As System.Drawing.Text.PrivateFontCollection = Nothing

    Public ReadOnly Property GetInstance(ByVal Size As Single, ByVal style As FontStyle) As Font
        Get
            ' The collection is loaded once, on first request; later calls only build a new Font
            ' from it.
            If (_pfc Is Nothing) Then LoadFont()
            Return New Font(_pfc.Families(0), Size, style)
        End Get
    End Property

    Private Sub LoadFont()
        Try
            _pfc = New System.Drawing.Text.PrivateFontCollection
            ' AddMemoryFont needs an unmanaged pointer, so the resource bytes are copied into a
            ' block of the same length. The collection reads the font from that block for as long
            ' as it lives, so the block is not freed.
            Dim fontMemPointer As IntPtr = System.Runtime.InteropServices.Marshal.AllocCoTaskMem(My.Resources._8bitoperator_jve.Length)
            System.Runtime.InteropServices.Marshal.Copy(My.Resources._8bitoperator_jve, 0, fontMemPointer, My.Resources._8bitoperator_jve.Length)

            _pfc.AddMemoryFont(fontMemPointer, My.Resources._8bitoperator_jve.Length)
        Catch ex As Exception
        End Try
    End Sub

End Module

Namespace My
    Partial Friend Class MyApplication
        ' Under Mono, AutoSize labels with a Fixed3D border paint their text only with compatible text rendering.
        Public Shared Shadows ReadOnly Property UseCompatibleTextRendering() As Boolean
            Get
                Return True
            End Get
        End Property
    End Class
End Namespace

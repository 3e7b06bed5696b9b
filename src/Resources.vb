' My.Resources.Resources of the project's resource file, which the source lacks: blank images from A.Resources, a blank Sonuclar image and the empty leasing_izleme script.
Namespace My.Resources
    Friend Module Resources
        Friend ReadOnly Property additem_16x16 As System.Drawing.Bitmap
            Get
                Return AppResources.additem_16x16
            End Get
        End Property
        Friend ReadOnly Property cancel_32x32 As System.Drawing.Bitmap
            Get
                Return AppResources.cancel_32x32
            End Get
        End Property
        Friend ReadOnly Property editname_16x161 As System.Drawing.Bitmap
            Get
                Return AppResources.editname_16x161
            End Get
        End Property
        Friend ReadOnly Property refresh_16x16 As System.Drawing.Bitmap
            Get
                Return AppResources.refresh_16x16
            End Get
        End Property
        Friend ReadOnly Property Sonuclar As System.Drawing.Bitmap
            Get
                Return New System.Drawing.Bitmap(16, 16)
            End Get
        End Property
        Friend ReadOnly Property leasing_izleme As String = ""
    End Module
End Namespace

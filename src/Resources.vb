' Stands in for the missing logo art: My.Resources.Resources.ASCOM is a blank placeholder of the
' logo PictureBox's size.
Namespace My.Resources
    Friend Module Resources
        Friend ReadOnly Property ASCOM() As System.Drawing.Bitmap
            Get
                Return New System.Drawing.Bitmap(48, 56)
            End Get
        End Property
    End Module
End Namespace

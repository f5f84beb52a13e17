''' <summary>
''' S80100 のリソース。受信中ダイアログ (frmSub) の loading 画像は空白の置き場所（画像データは持たない）。
''' </summary>
Namespace My.Resources

    Friend Class Resources

        Private Shared mLoading As System.Drawing.Bitmap

        ''' <summary>受信中の画像（空白）</summary>
        Friend Shared ReadOnly Property loading() As System.Drawing.Bitmap
            Get
                If mLoading Is Nothing Then
                    ' Created on first use as a blank 43 by 44 bitmap, then reused by every later
                    ' read of the property.
                    mLoading = New System.Drawing.Bitmap(43, 44)
                End If
                Return mLoading
            End Get
        End Property

    End Class

End Namespace

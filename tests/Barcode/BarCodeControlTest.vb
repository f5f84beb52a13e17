Imports System.Drawing.Imaging
Imports JalvoRia.VBBarCode4
Imports Xunit

''' <summary>013 のバーコードコントロール: JAN-13 の描画とデータエラー。</summary>
Public Class BarCodeControlTest

    ''' <summary>4901234567894 の 95 モジュール(JAN の L/G/R パターン表から組み立てたもの)。</summary>
    Private Const JAN_4901234567894 As String =
        "10100010110100111001100100100110100001001110101010100111010100001000100100100011101001011100101"

    <Fact>
    Public Sub JAN13_RendersItsBarPattern()
        Using ctl As New BarCodeControl()
            ' The control is zoomed before Value is set, so the image is rendered at a width that
            ' still splits into whole modules, which the Mod check below asserts.
            ctl.Zoom = 300
            ctl.Value = "490123456789"
            Assert.Equal(ErrorNo.None, ctl.ErrorNo)
            ' The control appends the check digit to the 12 given digits, so InternalValue holds
            ' 13 digits; this value's check digit is 4.
            Assert.Equal("4901234567894", ctl.InternalValue)

            Using bmp As Bitmap = CType(ctl.GetBarCodeImage(ImageFormat.Png), Bitmap)
                ' 左余白 11、シンボル 95、右余白 7 モジュール
                Assert.Equal(0, bmp.Width Mod 113)
                ' m is the pixel width of one module: 113 is the 11-module left margin plus the 95
                ' symbol modules plus the 7-module right margin, and the Mod assertion makes this
                ' division exact.
                Dim m As Integer = bmp.Width \ 113
                Dim modules As New System.Text.StringBuilder()
                For i As Integer = 0 To 94
                    ' Samples the centre pixel of module i, offset past the left margin, on pixel
                    ' row 2; for example, with m = 3, module 0 is read at x = 11 × 3 + 1 = 34.
                    Dim c As Color = bmp.GetPixel((11 + i) * m + m \ 2, 2)
                    modules.Append(If(c.R < 128, "1"c, "0"c))
                Next
                Assert.Equal(JAN_4901234567894, modules.ToString())
            End Using
        End Using
    End Sub

    <Theory>
    <InlineData("49012345678X", ErrorNo.Value)>
    <InlineData("4901234567890", ErrorNo.CheckDigit)>
    Public Sub JAN13_InvalidValueRaisesTheControlsError(value As String, expected As ErrorNo)
        Using ctl As New BarCodeControl()
            Dim raised As ErrorNo = ErrorNo.None
            ' Captures the code carried by the Error event, so the test checks that the event and
            ' the ErrorNo property agree.
            AddHandler ctl.Error, Sub(sender, e) raised = e.ErrorNo
            ctl.Value = value
            Assert.Equal(expected, raised)
            Assert.Equal(expected, ctl.ErrorNo)
            Assert.NotEqual("", ctl.ErrorMessage)
            ' After either error the control gives no image, so GetBarCodeImage returns Nothing.
            Assert.Null(ctl.GetBarCodeImage(ImageFormat.Png))
        End Using
    End Sub

    <Fact>
    Public Sub GS1_EmptyValueRaisesTheValueError()
        Using ctl As New BarCodeControl()
            ' Type is set before Value so the empty value is checked under GS1 rules and not
            ' JAN-13 rules.
            ctl.Type = BarCodeType.GS1
            ctl.Value = ""
            Assert.Equal(ErrorNo.Value, ctl.ErrorNo)
            Assert.Null(ctl.GetBarCodeImage(ImageFormat.Png))
        End Using
    End Sub
End Class

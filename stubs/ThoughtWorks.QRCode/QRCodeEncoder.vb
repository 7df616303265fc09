' Stand-in for the ThoughtWorks.QRCode library, which no package registry serves.
' Only what the program calls is here (FrmGame_DJL.GenerateQRCodeImage): QRCodeEncoder with its
' mode, scale, version and error-correction settings and Encode(String) As Bitmap. The QR code
' itself is made by the QRCoder package.
Imports QRCoder

Namespace Global.ThoughtWorks.QRCode.Codec

    Public Class QRCodeEncoder

        Public Enum ENCODE_MODE
            ALPHA_NUMERIC
            NUMERIC
            [BYTE]
        End Enum

        Public Enum ERROR_CORRECTION
            L
            M
            Q
            H
        End Enum

        Public Property QRCodeEncodeMode As ENCODE_MODE = ENCODE_MODE.BYTE
        ''' <summary>Pixels per module.</summary>
        Public Property QRCodeScale As Integer = 4
        ''' <summary>0 lets the smallest version that holds the text be used.</summary>
        Public Property QRCodeVersion As Integer = 0
        Public Property QRCodeErrorCorrect As ERROR_CORRECTION = ERROR_CORRECTION.M

        Public Function Encode(content As String) As Bitmap
            Dim Level As QRCodeGenerator.ECCLevel = CType([Enum].Parse(GetType(QRCodeGenerator.ECCLevel), QRCodeErrorCorrect.ToString), QRCodeGenerator.ECCLevel)
            Using Generator As New QRCodeGenerator
                Using Data As QRCodeData = Generator.CreateQrCode(content, Level, QRCodeEncodeMode = ENCODE_MODE.BYTE, False, QRCodeGenerator.EciMode.Default, If(QRCodeVersion = 0, -1, QRCodeVersion))
                    Using Code As New QRCoder.QRCode(Data)
                        Return Code.GetGraphic(QRCodeScale)
                    End Using
                End Using
            End Using
        End Function

    End Class

End Namespace

' Named by Imports lines of the game forms (FrmGame_Ralnotro.LayoutAndVideo.vb,
' FrmGame_Ralnotro.FieldsNewAndDispose.vb); nothing in them is called.
Namespace Global.ThoughtWorks.QRCode.Codec.Data
End Namespace

' Collects independent helper routines: base conversions between decimal, hexadecimal and binary
' text, conversions between seconds or minutes and "HH:MM(:SS)" strings, local/UTC date shifts,
' image encoding and decoding through byte arrays and Base64, accent stripping, colour formatting,
' and a wrapper over the winmm sound call. The functions share no state. Only the image decoders
' and the encoder lookup read the bShowError flag to decide whether to show a message box. Most
' routines swallow exceptions and fall through to the type's default, so a failed conversion
' usually returns Nothing or 0 rather than raising.
Imports System.IO, System.Drawing.Imaging

Module ModFunctions
    ''' <summary>
    ''' Bit values meant to be combined with Or and passed as uFlags to the sndPlaySoundA call; Sync
    ''' is 0, so it is the absence of Async.
    ''' </summary>
    Public Enum PlaySoundFlags
        Sync = 0
        Async = 1
        [Loop] = 8
        NoStop = 16
        NoDefault = 2
    End Enum

    ' Esta é a declaração da API para executar sons

    Declare Function PlaySound Lib "WINMM.DLL" Alias _
"sndPlaySoundA" (ByVal lpszSoundName As String, ByVal _
uFlags As Integer) As Integer


    ''' <summary>
    ''' Uses repeated division by 16 and prepends each remainder. For example, 255 gives remainder
    ''' 15 ("F") with 15 left, then 15 ("F") with 0 left, so the result is "FF". There is no
    ''' padding, and 0 or a negative input skips the loop and returns Nothing.
    ''' </summary>
    Public Function DecimalToHexadecimal(ByVal number As Integer) As String
        'converter de decimal para hexadecimal
        Try
            Dim resultado As String
            Dim bit As String
            Dim num As Integer
            num = number
            Do Until num < 1
                bit = CStr(num Mod 16)
                num = num \ 16
                ' Remainders 0 to 9 are already the right digit text; only 10 to 15 need a letter.
                Select Case bit
                    Case "10"
                        bit = "A"
                    Case "11"
                        bit = "B"
                    Case "12"
                        bit = "C"
                    Case "13"
                        bit = "D"
                    Case "14"
                        bit = "E"
                    Case "15"
                        bit = "F"
                End Select
                resultado = bit & resultado
            Loop

            Return resultado

        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Reads the text from the last character to the first, with num as the power of 16. For
    ''' example, "1A" gives 10*16^0 + 1*16^1 = 26. An empty string makes Mid start at 0, which
    ''' throws, and a non-hex character fails CDbl; both are caught and the result is 0.
    ''' </summary>
    Public Function HexadecimalToDecimal(ByVal number As String) As Integer
        'conveter de hexa para decimal
        Try
            Dim NumHex, bit, cont As String
            Dim num As Integer
            Dim res As Integer
            Dim semival As Integer
            ' cont, bit and NumHex are strings, so these numeric assignments and the later cont -
            ' 1 go through implicit text conversion; CInt turns cont back into a position for Mid.
            cont = 0
            bit = 0
            NumHex = 0
            num = 0
            res = 0
            NumHex = UCase(number)
            cont = Len(NumHex)
            Do
                bit = Mid(NumHex, CInt(cont), 1)
                If bit = "A" Then
                    bit = "10"
                ElseIf bit = "B" Then
                    bit = "11"
                ElseIf bit = "C" Then
                    bit = "12"
                ElseIf bit = "D" Then
                    bit = "13"
                ElseIf bit = "E" Then
                    bit = "14"
                ElseIf bit = "F" Then
                    bit = "15"
                End If
                ' Both branches compute the same product; the Double result is rounded when stored
                ' in the Integer semival.
                If Len(bit) = 1 Then
                    semival = CDbl(bit) * 16 ^ num
                ElseIf Len(bit) = 2 Then
                    semival = CDbl(bit) * 16 ^ num
                End If
                res = semival + res
                num = num + 1
                cont = cont - 1
            Loop Until cont = 0

            Return res
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Uses repeated division by 2 and prepends each remainder, then left-pads to 8 characters. For
    ''' example, 5 gives "101", which becomes "00000101", and 0 gives "00000000". A value above 255
    ''' needs more than 8 digits, so the pad count goes negative and throws, and the caught error
    ''' returns Nothing.
    ''' </summary>
    Public Function DecimalToBinary(ByVal number As Integer) As String
        'converterde decimal para binário
        Try
            Dim resultado As Integer = 0
            Dim bit As String = ""
            resultado = number
            While resultado >= 1
                Dim x As String = resultado Mod 2
                resultado \= 2
                bit = x & bit
            End While
            Return New String("0"c, 8 - bit.Length) & bit

        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Works in two stages. It first weighs the binary digits right to left into a Long, then
    ''' converts that number to hex by division by 16. For example, "00001010" gives 10, then "A",
    ''' which is padded to "0A".
    ''' </summary>
    Public Function BinaryToHexadecimal(ByVal number As String) As String
        Try
            ' Converter de binário para hexa
            Dim num As String = number
            Dim d, num2, semival As String
            Dim num3 As Integer = Len(num)
            Dim cont, semi As Integer
            Dim res As Long
            ' The For bound is fixed when the loop starts, so decrementing num3 inside only moves
            ' the read position from the last character towards the first.
            For cont = 0 To num3 - 1
                d = Mid(num, num3, 1)
                num3 = num3 - 1
                res = (2 ^ cont) * CInt(d) + res
            Next
            ' A value beyond the Integer range throws here, and the caught error returns Nothing.
            semi = CInt(res)
            semival = ""
            Do While semi >= 1
                num2 = CStr(semi Mod 16)
                semi = semi \ 16
                Select Case num2
                    Case "10"
                        num2 = "A"
                    Case "11"
                        num2 = "B"
                    Case "12"
                        num2 = "C"
                    Case "13"
                        num2 = "D"
                    Case "14"
                        num2 = "E"
                    Case "15"
                        num2 = "F"
                End Select
                semival = num2 & semival
            Loop

            ' Pads to at least two digits so one byte always yields two hex characters; all zeros
            ' give "00", and longer results are left as they are.
            Select Case semival.Length
                Case 0
                    semival = "00"
                Case 1
                    semival = "0" & semival
            End Select

            Return semival

        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Parses hex text the same way as HexadecimalToDecimal, then builds binary by division by 2.
    ''' For example, "41" gives 65, then "1000001", which is padded to "01000001". Only a 7-digit
    ''' result is padded, so "F" returns "1111".
    ''' </summary>
    Public Function HexadecimalToBinary(ByVal number As String) As String
        'convertor de hexa para binario
        Try
            Dim NumHex, bit, cont As String
            Dim num As Integer
            Dim res As Integer
            Dim semival As Integer
            Dim semi As Integer
            Dim binario As String
            cont = 0
            bit = 0
            NumHex = 0
            num = 0
            res = 0
            NumHex = number
            NumHex = UCase(NumHex)
            cont = Len(NumHex)
            Do
                bit = Mid(NumHex, CInt(cont), 1)
                If bit = "A" Then
                    bit = "10"
                ElseIf bit = "B" Then
                    bit = "11"
                ElseIf bit = "C" Then
                    bit = "12"
                ElseIf bit = "D" Then
                    bit = "13"
                ElseIf bit = "E" Then
                    bit = "14"
                ElseIf bit = "F" Then
                    bit = "15"
                End If
                If Len(bit) = 1 Then
                    semival = CDbl(bit) * 16 ^ num
                ElseIf Len(bit) = 2 Then
                    semival = CDbl(bit) * 16 ^ num
                End If
                res = semival + res
                num = num + 1
                cont = cont - 1
            Loop Until cont = 0

            'converter de decimal para binário
            semi = res
            Do While semi >= 1
                Dim y As String
                y = semi Mod 2
                semi = semi \ 2
                binario = y & binario
            Loop
            ' binario stays Nothing when the value is 0 because the loop never runs.
            If binario Is Nothing Then binario = "0"
            If binario.Length = 7 Then binario = "0" & binario
            Return binario
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Weighs the characters from right to left by powers of two, so "1011" gives 1+2+0+8 = 11. An
    ''' empty string returns 0, and a non-numeric character fails CInt, which is caught and also
    ''' gives 0.
    ''' </summary>
    Public Function BinaryToDecimal(ByVal number As String) As Long
        ' Converter de binário para decimal
        Try
            Dim num, d As String
            Dim cont, num3 As Integer
            Dim semival As Long
            num = number
            num3 = Len(num)
            For cont = 0 To num3 - 1
                d = Mid(num, num3, 1)
                num3 = num3 - 1
                semival = (2 ^ cont) * CInt(d) + semival
            Next

            Return semival

        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Builds an 8-character mask with a single "1" at index 8 - bitPlace, so 1 gives "00000001"
    ''' and 8 gives "10000000". Values outside 1 to 8 make Remove throw, and the function returns
    ''' Nothing.
    ''' </summary>
    Public Function ChannelToByte(ByVal bitPlace As Integer) As String
        Try
            Return "00000000".Remove(8 - bitPlace, 1).Insert(8 - bitPlace, "1")
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' For example, 3725 seconds gives 62 minutes and 5 seconds, then 1 hour and 2 minutes, so the
    ''' result is "01:02:05". Hours are not wrapped at 24, so 90000 gives "25:00:00".
    ''' </summary>
    Public Function ConvertSecToHourMinSec(ByVal sec As Integer) As String
        Try
            Dim s As String = ""
            Dim tSec As Integer
            Dim tMin As Integer
            tSec = sec
            ' Math.Floor returns a Double, which is stored in an Integer by implicit conversion.
            tMin = Math.Floor(tSec / 60)
            tSec -= (tMin * 60)
            Dim tHora As Integer = tMin \ 60
            tMin -= (tHora * 60)
            s += Format(tHora, "00") & ":"
            s += Format(tMin, "00") & ":"
            s += Format(tSec, "00")
            Return s
        Catch ex As Exception
            Return ("00:00:00")
        End Try
    End Function

    ''' <summary>
    ''' Uses the same split as ConvertSecToHourMinSec but drops the leftover seconds, so 3725 gives
    ''' "01:02".
    ''' </summary>
    Public Function ConvertSecToHourMin(ByVal sec As Integer) As String
        Try
            Dim s As String = ""
            Dim tSec As Integer
            Dim tMin As Integer
            tSec = sec
            tMin = Math.Floor(tSec / 60)
            tSec -= (tMin * 60)
            Dim tHora As Integer = tMin \ 60
            tMin -= (tHora * 60)
            s += Format(tHora, "00") & ":"
            s += Format(tMin, "00")
            Return s
        Catch ex As Exception
            Return ("")
        End Try
    End Function

    ''' <summary>
    ''' Floors the quotient instead of truncating it, so 119 gives 1 and -1 gives -1.
    ''' </summary>
    Public Function ConvertSecToMin(ByVal sec As Integer) As Integer
        Try
            Return CInt(Math.Floor(sec / 60))
        Catch ex As Exception
            Return (0)
        End Try
    End Function

    ''' <summary>
    ''' Expects fixed positions "HH:MM:SS" and takes characters 0-1, 3-4 and 6-7 without checking
    ''' the separators. For example, "01:02:05" gives 3725. A shorter or non-numeric string is
    ''' caught and gives 0.
    ''' </summary>
    Public Function ConvertHourMinSecToSec(ByVal hms As String) As Integer
        Dim h, min, s As Integer
        Try
            h = hms.Substring(0, 2)
            min = hms.Substring(3, 2)
            s = hms.Substring(6, 2)
            Return h * 3600 + min * 60 + s
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' TimeSpan moves whole days into Days, so Hours wraps: 1500 minutes (25 h) gives "01:00".
    ''' </summary>
    Public Function ConvertMinToHourMin(ByVal min As Integer) As String
        Try
            Dim s As String = ""
            Dim t As New TimeSpan(0, min, 0)
            s += Format(t.Hours, "00") & ":"
            s += Format(t.Minutes, "00")
            Return s
        Catch ex As Exception
            Return ("")
        End Try
    End Function

    ''' <summary>
    ''' Accepts "+HH:MM" or "-HH:MM" (6 characters) as a signed value and "HH:MM" (5 characters) as
    ''' positive. For example, "-01:30" gives -90. Any other length, or a 6-character string with
    ''' another first character, leaves the result at 0.
    ''' </summary>
    Public Function ConvertHourMinToMin(ByVal hm As String) As Integer
        Try
            Dim h, min As Integer
            Dim Rmin As Integer = 0
            If hm.Length = 6 Then
                h = hm.Substring(1, 2)
                min = hm.Substring(4, 2)
                If hm.Substring(0, 1) = "+" Then
                    Rmin = h * 60
                    Rmin = Rmin + min
                ElseIf hm.Substring(0, 1) = "-" Then
                    Rmin = Rmin - (h * 60)
                    Rmin = Rmin - min
                End If
            ElseIf hm.Length = 5 Then
                h = hm.Substring(0, 2)
                min = hm.Substring(3, 2)
                Rmin = h * 60
                Rmin = Rmin + min
            Else
                ConvertHourMinToMin = 0
            End If
            Return Rmin
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Converts local time to UTC, then adds the zone's base (standard-time) offset, which ignores
    ''' daylight saving. In a UTC+1 zone during summer, 14:00 local becomes 12:00 UTC and then
    ''' 13:00. On failure it shows the error window and returns the default Date.
    ''' </summary>
    Public Function ConvertScheduleDateTime(ByVal d As Date) As DateTime
        Try
            Dim tz As TimeZoneInfo = TimeZoneInfo.Local
            Dim dUTC As DateTime = TimeZoneInfo.ConvertTimeToUtc(d, tz)
            Dim dRet As DateTime = dUTC.AddMinutes(tz.BaseUtcOffset.TotalMinutes)
            Return dRet
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString())
        End Try
    End Function

    ''' <summary>
    ''' On failure, such as a local time inside a skipped daylight-saving gap, it shows the error
    ''' window and returns the default Date.
    ''' </summary>
    Public Function ConvertToUTC(ByVal d As Date) As DateTime
        Try
            Dim tz As TimeZoneInfo = TimeZoneInfo.Local
            Return TimeZoneInfo.ConvertTimeToUtc(d, tz)
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString())
        End Try
    End Function
    ''' <summary>
    ''' Fills the {0} and {1} placeholders of source. A non-empty par2 uses both arguments, a
    ''' non-empty par1 alone uses one, and two empty arguments return "" rather than source. A
    ''' format error is caught and also leaves "".
    ''' </summary>
    Public Function res(ByVal source As String, Optional ByVal par1 As String = "", Optional ByVal par2 As String = "") As String
        'esta função faz o "merge" de duas cadeias de caracteres sobre uma "template"
        Try
            res = ""
            If par2.Length > 0 Then
                res = String.Format(source, par1, par2)
            ElseIf par1.Length > 0 Then
                res = String.Format(source, par1)
            End If
        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Encodes the bitmap as PNG and returns the stream's bytes.
    ''' </summary>
    Public Function FromBitmapToByte(ByVal bitmap As Bitmap) As Byte()
        Dim m As New IO.MemoryStream
        bitmap.Save(m, Drawing.Imaging.ImageFormat.Png)
        Return m.ToArray()
    End Function

    ''' <summary>
    ''' flag is text converted to Integer at the call, so it must hold a number such as a
    ''' combination of PlaySoundFlags values.
    ''' </summary>
    Public Sub PlayWavSound(ByVal file As String, ByVal flag As String)
        PlaySound(file, flag)
    End Sub

    ''' <summary>
    ''' The stream is not closed because Image.FromStream needs it open for the image's lifetime.
    ''' Invalid Base64 or image data returns Nothing, with a message box only when bShowError is
    ''' True.
    ''' </summary>
    Public Function FromBase64ToImage(ByVal strBase64 As String) As Image
        Try
            Dim BytImage As Byte() = Convert.FromBase64String(strBase64)
            Return Image.FromStream(New MemoryStream(BytImage, 0, BytImage.Length))
        Catch ex As Exception
            If bShowError = True Then MessageBox.Show(ex.Message, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Position is set to 0 before decoding so reading starts at the first byte; decode failures
    ''' return Nothing as in FromBase64ToImage.
    ''' </summary>
    Public Function FromByteToImage(ByVal b As Byte()) As Image
        Try
            Dim BytImage As Byte() = b

            Return Image.FromStream(New MemoryStream(BytImage) With {
                .Position = 0
                })
        Catch ex As Exception
            If bShowError = True Then MessageBox.Show(ex.Message, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Encodes as JPEG, which is lossy, unlike the PNG output of FromBitmapToByte.
    ''' </summary>
    Private Function FromImageToByteArray(ByVal image As Image) As Byte()
        Dim ms As New MemoryStream
        image.Save(ms, ImageFormat.Jpeg)
        Dim ImageBytes() As Byte = ms.ToArray
        ms.Close()
        Return ImageBytes
    End Function

    ' methods for editing the image-format
    Public Function GetEncoderInfo(mimeType As String) As ImageCodecInfo
        Try
            Dim j As Integer
            Dim encoders As ImageCodecInfo()
            ' Compares MIME types exactly, for example "image/jpeg", and returns the first match
            ' or Nothing when no encoder matches.
            encoders = ImageCodecInfo.GetImageEncoders()
            For j = 0 To encoders.Length - 1
                If encoders(j).MimeType = mimeType Then Return encoders(j)
            Next
            Return Nothing
        Catch ex As Exception
            If bShowError = True Then MessageBox.Show(ex.ToString(), "GetEncoderInfo", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try

    End Function

    ''' <summary>
    ''' Uppercases the word and swaps each accented capital for the plain letter at the same index
    ''' in semAcento, so "ação" becomes "ACAO". Standalone accent marks are removed, and accented
    ''' letters not in the list are left as they are.
    ''' </summary>
    Public Function RetiraAcento(ByVal Palavra As String) As String
        Dim comAcento As String = "ÁÀÃÂÇÉÈÊÍÌÓÒÕÔÚÙÜ"
        Dim semAcento As String = "AAAACEEEIIOOOOUUU"
        Dim limpa As String = Palavra.ToUpper
        Dim letra As Char, tirar As Char, posicao As Integer
        For i As Integer = 0 To Palavra.Length - 1
            letra = Palavra.ToUpper.Substring(i, 1)
            posicao = comAcento.IndexOf(letra)
            If posicao >= 0 Then
                ' Storing the Substring result in the Char tirar keeps only its first character.
                ' Replace then changes every occurrence at once, so a repeated letter is handled
                ' the first time it is met.
                tirar = semAcento.Substring(posicao)
                limpa = limpa.Replace(letra, tirar)
            End If
            If letra = "´" Or letra = "`" Or letra = "~" Or letra = "^" Then
                limpa = limpa.Replace(letra, "")
            End If
        Next
        Return limpa
    End Function


    ''' <summary>
    ''' Formats R, G and B as two uppercase hex digits each and drops alpha, so red becomes
    ''' "#FF0000".
    ''' </summary>
    Public Function HexConverter(ByVal c As System.Drawing.Color) As String
        Dim result As String = String.Empty
        Try
            result = String.Format("#{0:X2}{1:X2}{2:X2}", c.R, c.G, c.B)
        Catch ex As Exception

        End Try
        Return result
    End Function

    ''' <summary>
    ''' Writes the decimal channel values and drops alpha, so red becomes "RGB(255,0,0)".
    ''' </summary>
    Public Function RGBConverter(ByVal c As System.Drawing.Color) As String
        Dim result As String = String.Empty
        Try
            result = String.Format("RGB({0},{1},{2})", c.R, c.G, c.B)
        Catch ex As Exception
        End Try
        Return result
    End Function

End Module

''' <summary>
''' Plain holder with public fields for a numeric id, a description text and a DataSet; it has no
''' behaviour of its own.
''' </summary>
Public Class ReturnClass
    Public ID As Integer
    Public Description As String
    Public DataSet As DataSet
End Class

Imports Microsoft.VisualBasic
Imports System

Public Class Activation

    Public Shared Function ULCode(ByVal sPackageSerial As String, ByVal sHDDSerial As String, Optional ByVal sPsw As String = "") As String
        Dim i As Integer, iHash As Int32
        ' Returns an empty code when either serial is missing; Or evaluates both comparisons
        ' without short-circuiting.
        If sPackageSerial = "" Or sHDDSerial = "" Then Return ""

        'prepare UL Code
        Dim sUL As String
        sUL = sPackageSerial & sHDDSerial
        sUL = Replace(sUL, "-", "")
        sUL = Trim(sUL)
        iHash = sUL.GetHashCode()
        Dim sHash As String
        sHash = Convert.ToString(iHash, 16)
        ' Left-pads the hex hash to exactly eight digits, e.g. "1a2b" becomes "00001a2b".
        sHash = Right("00000000" & sHash, 8)
        sUL = sHash & sUL

        'encrypt
        Dim UlEnc As New clsEncryption(sPsw)
        Dim sCrypted As String
        sCrypted = UlEnc.Encrypt(sUL)

        'shorten the encrypted text
        sCrypted = Left(sCrypted, 10) & Right(sCrypted, 6)

        'convert into a string of hex ascii codes
        Dim byt As Byte()
        byt = New System.Text.ASCIIEncoding().GetBytes(sCrypted)

        ULCode = ""
        For i = 0 To byt.Length - 1
            ' Each byte is appended as lowercase hex without padding, so a byte below 16 yields a
            ' single digit.
            ULCode = ULCode & Convert.ToString(byt(i), 16)
        Next
    End Function
End Class

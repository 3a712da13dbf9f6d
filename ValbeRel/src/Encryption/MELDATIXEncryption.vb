#Region "Imports"
Imports System.Windows.Forms
#End Region

Namespace Encryption
#Region "EncryptionDecryptionModule"
Public Module MELDATIXEncryption
    ''' <summary>
    ''' Gen_Cipher takes the first two characters of the startup path (a drive such as "C:"). It
    ''' asks WMI, through a late-bound GetObject moniker, for that logical disk and returns the
    ''' volume serial number as the key string. So DecryptString can only reverse EncryptString
    ''' output when both run from a volume with the same serial.
    ''' </summary>
    Private Function Gen_Cipher() As String
        Return GetObject("WinMgmts:Win32_LogicalDisk='" & Left(Application.StartupPath, 2) & "'").VolumeSerialNumber
    End Function

    Public Function EncryptString(ByVal DataIn As String) As String
        Dim StrOut As String = String.Empty
        Dim Seq As String
        Dim WSIn As Integer
        Dim WSOut As Integer
        Dim WCAsc As Long
        Dim WSHex As String

        Seq = Gen_Cipher()
        For WCAsc = 1 To Len(DataIn)
            WSIn = Asc(Mid(DataIn, WCAsc, 1))
            ' The key index is WCAsc Mod Len(Seq) + 1, so it starts at key position 2 and wraps.
            ' With an 8-character key, character 7 uses position 8 and character 8 uses 8 Mod 8 +
            ' 1 = 1.
            WSOut = Asc(Mid(Seq, WCAsc Mod Len(Seq) + 1, 1))
            WSHex = Hex(WSIn Xor WSOut)
            ' The XOR result is padded to two hex digits so that DecryptString can split the text
            ' into fixed pairs. For example, 65 Xor 49 = 112 gives "70", and 65 Xor 64 = 1 gives
            ' "01".
            If Len(WSHex) = 1 Then WSHex = "0" & WSHex
            StrOut = StrOut & WSHex
        Next WCAsc

        Return (StrOut)
    End Function

    Public Function DecryptString(ByVal DataIn As String) As String
        Dim StrOut As String = String.Empty
        Dim Seq As String
        Dim WCAsc As Long
        Dim WSIn As Integer
        Dim WSOut As Integer

        Seq = Gen_Cipher()
        ' Reads the input two characters at a time and parses each pair as hexadecimal through the
        ' "&H" prefix that Val understands.
        For WCAsc = 1 To CLng(Len(DataIn) / 2)
            WSIn = CInt(Val("&H" & Mid(DataIn, (2 * WCAsc) - 1, 2)))
            ' Uses the same key index as EncryptString, so each value is XORed with the same key
            ' character again, and (a Xor k) Xor k = a restores it.
            WSOut = Asc(Mid(Seq, WCAsc Mod Len(Seq) + 1, 1))
            StrOut = StrOut & Chr(WSIn Xor WSOut)
        Next WCAsc

        Return (StrOut)
    End Function

    ''' <summary>
    ''' Each pass turns every character into two hex digits, so the length doubles per pass: 3
    ''' characters become 6, then 12. A Num of zero or less returns the input unchanged.
    ''' </summary>
    Public Function EncryptStringMultiPass(ByVal DataIn As String, ByVal Num As Integer) As String
        While Num > 0
            DataIn = EncryptString(DataIn)
            Num -= 1
        End While
        Return DataIn
    End Function

    ''' <summary>
    ''' Must be given the same Num used to encrypt; each pass halves the length back.
    ''' </summary>
    Public Function DecryptStringMultiPass(ByVal DataIn As String, ByVal Num As Integer) As String
        While Num > 0
            DataIn = DecryptString(DataIn)
            Num -= 1
        End While
        Return DataIn
    End Function

    ''' <summary>
    ''' Works like EncryptString, but keys the XOR with the fixed string from GetCodeKey, so its
    ''' output does not depend on the machine.
    ''' </summary>
    Public Function Encrypt(ByVal strToEncrypt As String) As String
        Dim dataIn As Integer
        Dim codeKey As Integer
        Dim sResult As String = String.Empty

        For wCasc As Long = 1 To strToEncrypt.Trim().Length
            dataIn = Asc(Mid(strToEncrypt, wCasc, 1))
            codeKey = Asc(Mid(GetCodeKey(), wCasc Mod Len(GetCodeKey()) + 1, 1))
            Dim iValue As Integer = dataIn Xor codeKey
            Dim sHex As String = Hex(iValue)
            If Len(sHex) = 1 Then
                sHex = "0" & sHex
            End If

            sResult = sResult & sHex

        Next wCasc
        Return sResult
    End Function

    Public Function Decrypt(ByVal strToDecrypt As String) As String
        Dim codeKey As Integer
        Dim dataIn As Integer
        Dim sResult As String = String.Empty

        For wCasc As Long = 1 To CLng(Len(strToDecrypt) / 2)
            Dim strToConvert As String = Mid(strToDecrypt, (2 * wCasc) - 1, 2)
            dataIn = CInt(Val("&H" & strToConvert))
            ' Decrypt uses the same index formula on the same fixed key as Encrypt, so the two are
            ' inverses.
            codeKey = Asc(Mid(GetCodeKey(), wCasc Mod Len(GetCodeKey()) + 1, 1))
            sResult = sResult & Chr(dataIn Xor codeKey)
        Next wCasc
        Return sResult
    End Function

    Private Function GetCodeKey() As String
        Return "CODE_KEY_PLACEHOLDER"
    End Function
End Module
#End Region
End Namespace

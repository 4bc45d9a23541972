' Builds and checks an identifier made from a drive's volume serial number, a caller-supplied
' string and the installed physical memory. The identifier is scrambled by a fixed 17-position
' permutation and a per-pair hex decrement. AlmacenaClaveId writes that identifier, the drive text
' enciphered by Encrypt, and a digest of the identifier into per-user VB settings. LeeClaveId
' reads them back, checks the digest and, through CompruebaEquipo, undoes the scrambling to
' compare the stored serial with the drive's current one. Keys come from PreHash followed by
' DigestStrToHexStr, issued by DameClave and accepted by CompruebaClave, and Unidad must be set
' before the identifier methods run.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Imports System.Math
''' <summary>
''' Exposed to COM under the given ProgId. All working state lives in instance fields, so concurrent
''' calls on one instance would interfere through State, ByteCounter, ByteBuffer and pcUnidad.
''' </summary>
<System.Runtime.InteropServices.ProgIdAttribute("Valida_NET.Valida")> Public Class Valida
    ''' <summary>
    ''' Slots 1 to 4 hold the four 32-bit MD5 chaining words as signed Integers; slot 0 is not read
    ''' or written by any method here.
    ''' </summary>
    Private State(4) As Integer
    ''' <summary>
    ''' Total bytes fed to MD5Update since MD5Init; its value Mod 64 is how full ByteBuffer
    ''' currently is.
    ''' </summary>
    Private ByteCounter As Integer
    ''' <summary>
    ''' One 64-byte MD5 block, filled by MD5Update and consumed by MD5Transform.
    ''' </summary>
    Private ByteBuffer(63) As Byte
    ''' <summary>
    ''' Drive designation used for the serial lookup and stored with the identifier; GetSerialNumber
    ''' takes it ByRef and may rewrite it, so "C" can become "C:\" after Crea_Identificador.
    ''' </summary>
    Private pcUnidad As String
    Private hMemoria As MEMORYSTATUS
    ''' <summary>
    ''' 2^32, used to move values between signed Integer form and unsigned Double form.
    ''' </summary>
    Private Const OFFSET_4 As Double = 4294967296.0#
    ''' <summary>
    ''' Largest positive Integer; unsigned values above it are stored as negatives after subtracting
    ''' OFFSET_4.
    ''' </summary>
    Private Const MAXINT_4 As Double = 2147483647
    ''' <summary>
    ''' S11 to S44 are the per-step left-rotation counts, four per round, for the four MD5 rounds in
    ''' MD5Transform.
    ''' </summary>
    Private Const S11 As Short = 7
    Private Const S12 As Short = 12
    Private Const S13 As Short = 17
    Private Const S14 As Short = 22
    Private Const S21 As Short = 5
    Private Const S22 As Short = 9
    Private Const S23 As Short = 14
    Private Const S24 As Short = 20
    Private Const S31 As Short = 4
    Private Const S32 As Short = 11
    Private Const S33 As Short = 16
    Private Const S34 As Short = 23
    Private Const S41 As Short = 6
    Private Const S42 As Short = 10
    Private Const S43 As Short = 15
    Private Const S44 As Short = 21
    ''' <summary>
    ''' ANSI entry point; only the volume serial number output is used by GetSerialNumber.
    ''' </summary>
    Private Declare Function GetVolumeInformation Lib "kernel32.dll" Alias "GetVolumeInformationA" (ByVal lpRootPathName As String, ByVal lpVolumeNameBuffer As String, ByVal nVolumeNameSize As Short, ByRef lpVolumeSerialNumber As Integer, ByRef lpMaximumComponentLength As Integer, ByRef lpFileSystemFlags As Integer, ByVal lpFileSystemNameBuffer As String, ByVal nFileSystemNameSize As Integer) As Integer
    Private Declare Function GetLogicalDriveStrings Lib "kernel32.dll" Alias "GetLogicalDriveStringsA" (ByVal nBufferLength As Integer, ByVal lpBuffer As String) As Integer
    Private Declare Sub GlobalMemoryStatus Lib "kernel32" (ByRef lpBuffer As MEMORYSTATUS)
    Private Declare Function GetDriveType Lib "kernel32" Alias "GetDriveTypeA" (ByVal nDrive As String) As Integer
    Private Declare Function GetDiskFreeSpace Lib "kernel32" Alias "GetDiskFreeSpaceA" (ByVal lpRootPathName As String, ByRef lpSectorsPerCluster As Integer, ByRef lpBytesPerSector As Integer, ByRef lpNumberOfFreeClusters As Integer, ByRef lpTotalNumberOfClusters As Integer) As Integer
    ''' <summary>
    ''' Field order and 32-bit widths mirror the Win32 structure that GlobalMemoryStatus fills; only
    ''' dwTotalPhys is read, by Crea_Identificador.
    ''' </summary>
    Private Structure MEMORYSTATUS
        Dim dwLength As Integer
        Dim dwMemoryLoad As Integer
        Dim dwTotalPhys As Integer
        Dim dwAvailPhys As Integer
        Dim dwTotalPageFile As Integer
        Dim dwAvailPageFile As Integer
        Dim dwTotalVirtual As Integer
        Dim dwAvailVirtual As Integer
    End Structure
    ''' <summary>
    ''' Returns the volume serial as eight hex digits, or the text "Error - Bad drive designation"
    ''' when the drive string is rejected. DriveLetter is ByRef, so a valid one- or two-character
    ''' form is rewritten in the caller to the "X:\" root form.
    ''' </summary>
    Private Function GetSerialNumber(ByRef DriveLetter As String) As String
        Dim strBuffer As String
        Dim dwSerialNum As Integer
        Dim rc As Integer
        Dim strError As String
        Dim VolNameBuff As String
        Dim iMaxCompLen As Integer
        Dim lFileSystemFlags As Integer

        ' "c" becomes "c:\" and "c:" becomes "c:\"; a four-character or longer value, or an empty
        ' one, is rejected.
        Select Case Len(DriveLetter)
            Case 1
                If (LCase(DriveLetter) Like "[a-z]") Then
                    DriveLetter = Left(DriveLetter, 1) & ":\"
                Else
                    strError = "Error - Bad drive designation"
                End If
            Case 2
                If (LCase(DriveLetter) Like "[a-z]:") Then
                    DriveLetter = DriveLetter & "\"
                Else
                    strError = "Error - Bad drive designation"
                End If
            Case 3
                ' A three-character value passes through unchanged unless it is a non-letter
                ' followed by ":\".
                If (LCase(DriveLetter) Like "[!a-z]:\") Then
                    strError = "Error - Bad drive designation"
                End If
            Case Else
                strError = "Error - Bad drive designation"
        End Select

        If Len(strError) = 0 Then
            ' The API writes into these 255-character buffers; the volume and file-system names
            ' are not used afterwards.
            VolNameBuff = New String(Chr(0), 255)
            strBuffer = New String(Chr(0), 255)

            rc = GetVolumeInformation(DriveLetter, VolNameBuff, Len(VolNameBuff), dwSerialNum, iMaxCompLen, lFileSystemFlags, strBuffer, Len(strBuffer))

            ' Hex of a negative Integer already gives eight two's-complement digits, and the
            ' "00000000" prefix pads small values, e.g. a serial of &H1A2B becomes "00001A2B".
            strError = Right("00000000" & Hex(dwSerialNum), 8)
        End If

        GetSerialNumber = strError
    End Function
    ''' <summary>
    ''' Shifts a character code by +2 and falls back to -2 if the result leaves the ranges "0"-"9"
    ''' and "A"-"Z". For example, "A" (65) gives 67 ("C"), and "Y" (89) gives 91, which is out of
    ''' range, so 87 ("W") is returned.
    ''' </summary>
    Private Function valormas2(ByVal valor As Byte, ByVal i As Integer) As Byte
        Dim ascii As Integer

        ascii = valor + 2
        If ascii < Asc("0") Or ascii > Asc("Z") Or (ascii > Asc("9") And ascii < Asc("A")) Then
            ascii = valor - 2
        End If
        Try
            valormas2 = ascii
        Catch ex As System.Exception
            MsgBox("valor+2:  (" & CStr(i) & ")" & CStr(valormas2))
        End Try
    End Function
    ''' <summary>
    ''' Scales a code by 17/19 with integer division, then tries 19/17, and keeps the original when
    ''' neither lands in "0"-"9" or "A"-"Z". For example, "A" (65) gives 58, which lies between "9"
    ''' and "A", so 65*19\17 = 72 ("H") is used. "5" (53) fails both (47 and 59) and stays 53.
    ''' </summary>
    Private Function valor_mult(ByVal valor As Byte, ByVal i As Integer) As Byte
        Dim ascii As Integer

        ascii = valor * 17
        ascii = ascii \ 19
        If ascii < Asc("0") Or ascii > Asc("Z") Or (ascii > Asc("9") And ascii < Asc("A")) Then
            ascii = valor * 19
            ascii = ascii \ 17
            If ascii < Asc("0") Or ascii > Asc("Z") Or (ascii > Asc("9") And ascii < Asc("A")) Then
                ascii = valor
            End If
        End If
        Try
            valor_mult = ascii
        Catch ex As System.Exception
            MsgBox("valor mult: (" & CStr(i) & ")" & CStr(ascii))
        End Try
    End Function
    ''' <summary>
    ''' Produces 2n hex characters for an n-character input. Odd slots hold valormas2 of each
    ''' character in order, even slots hold valor_mult results in reverse order, and each slot
    ''' contributes only the low hex digit of its byte. For example, "A" fills slot 0 with 72
    ''' (&amp;H48) and slot 1 with 67 (&amp;H43), giving "83".
    ''' </summary>
    Private Function DigestStrToHexStr(ByRef SourceString As String) As String
        Dim intLenSource As Integer
        Dim intLenHex As Integer
        Dim lvarSourceByteArray() As Byte
        Dim lvarHexByteArray() As Byte
        Dim i As Integer
        Dim mychar As String

        ' Determine the length of the string and 2x the length (# of hex chars)
        intLenSource = Len(SourceString)
        intLenHex = intLenSource * 2

        ' Reserve some byte arrays to use
        ReDim lvarSourceByteArray(intLenSource)
        ReDim lvarHexByteArray(intLenHex)
        lvarSourceByteArray = StringToArray(SourceString)

        Dim mychar2 As Byte
        For i = 0 To intLenSource - 1
            ' For i = 0 the even slot is 2n-2 and for i = n-1 it is 0, so the valor_mult sequence
            ' ends up reversed.
            lvarHexByteArray(intLenHex - 2 * (i + 1)) = valor_mult(lvarSourceByteArray(i), i)
            mychar2 = valormas2(lvarSourceByteArray(i), i)
            lvarHexByteArray((2 * i) + 1) = mychar2
        Next i

        ' Convert hex bytes to hex characters
        ' Get the last character of the hexstring and add it to the result string
        DigestStrToHexStr = ""
        For i = 0 To intLenHex - 1
            Try
                Dim mistring As String
                mistring = ""
                mistring = mistring & Hex(lvarHexByteArray(i))
                ' Mid(...,2,1) keeps the low hex digit of a two-digit value; a byte below 16 has a
                ' one-digit Hex, and nothing is appended for it.
                DigestStrToHexStr = DigestStrToHexStr & Mid(mistring, 2, 1)
            Catch ex As System.Exception
                MsgBox(lvarHexByteArray(i))
            End Try
        Next i


    End Function
    ''' <summary>
    ''' Returns Len+1 bytes holding the Asc code of each character, with the extra last byte left at
    ''' 0. The Short counter limits input to 32767 characters.
    ''' </summary>
    Private Function StringToArray(ByRef InString As String) As Byte()
        Dim i As Short
        Dim StrArray(Len(InString)) As Byte

        ' Load the string values into array
        For i = 0 To Len(InString) - 1
            StrArray(i) = Asc(Mid(InString, i + 1, 1))
        Next i

        StringToArray = VB6.CopyArray(StrArray)
    End Function
    ''' <summary>
    ''' Concatenates the four chaining words, each as eight hex digits in
    ''' least-significant-byte-first order, giving 32 characters.
    ''' </summary>
    Private Function GetValues() As String
        Return LongToString(State(1)) & LongToString(State(2)) & LongToString(State(3)) & LongToString(State(4))
    End Function
    ''' <summary>
    ''' Emits the four bytes of Num from lowest to highest as two hex digits each; for example,
    ''' &amp;H67452301 gives "01234567".
    ''' </summary>
    Private Function LongToString(ByRef Num As Integer) As String
        Dim Inc As Byte

        Inc = Num And &HFF
        If Inc < 16 Then
            LongToString = "0" & Hex(Inc)
        Else
            LongToString = Hex(Inc)
        End If

        Inc = (Num And &HFF00) \ &H100
        If Inc < 16 Then
            LongToString = LongToString & "0" & Hex(Inc)
        Else
            LongToString = LongToString & Hex(Inc)
        End If

        Inc = (Num And &HFF0000) \ &H10000
        If Inc < 16 Then
            LongToString = LongToString & "0" & Hex(Inc)
        Else
            LongToString = LongToString & Hex(Inc)
        End If

        ' For a negative Num, the top byte is rebuilt from bits 24-30 plus &H80, keeping the
        ' integer division on a non-negative value.
        If Num < 0 Then
            Inc = ((Num And &H7F000000) \ &H1000000) Or &H80
        Else
            Inc = (Num And &HFF000000) \ &H1000000
        End If
        If Inc < 16 Then
            LongToString = LongToString & "0" & Hex(Inc)
        Else
            LongToString = LongToString & Hex(Inc)
        End If
    End Function
    ''' <summary>
    ''' Resets the running MD5 state; it must run before MD5Update, because MD5Transform adds into
    ''' whatever State holds.
    ''' </summary>
    Private Sub MD5Init()
        ' Reset the byte counter
        ByteCounter = 0

        ' These are magic numbers used in the MD5 algorithm
        State(1) = UnsignedToLong(&H67452301L)
        ' The L suffix keeps these literals positive, so UnsignedToLong maps those above 2^31-1 to
        ' their negative Integer form, e.g. 4023233417 becomes -271733879.
        State(2) = UnsignedToLong(&HEFCDAB89L)
        State(3) = UnsignedToLong(&H98BADCFEL)
        State(4) = UnsignedToLong(&H10325476L)
    End Sub
    ''' <summary>
    ''' Pads the message with &amp;H80 and zeros, then feeds the bit length as eight bytes through
    ''' MD5Update.
    ''' </summary>
    Private Sub MD5Final()
        Dim ByteCountFinal As Double
        Dim BufferIndex As Integer
        Dim Padding(72) As Byte

        ' Set the first bit in the pad buffer, the remainder are zeros
        Padding(0) = &H80

        ' The final 8 bytes of the pad buffer are the original message length in bytes
        ByteCountFinal = ByteCounter * 8
        ' ByteCountFinal is taken before any padding is fed, because each MD5Update call below
        ' also advances ByteCounter.
        BufferIndex = ByteCounter Mod 64
        If BufferIndex <= 56 Then
            MD5Update(Fix(56 - BufferIndex), Padding)
        Else
            MD5Update(Fix(120 - ByteCounter), Padding)
        End If
        ' Writes the low 32 bits of the bit count least-significant byte first; the upper four
        ' length bytes are zero.
        Padding(0) = CByte(UnsignedToLong(ByteCountFinal) And &HFFs)
        Padding(1) = CByte(UnsignedToLong(ByteCountFinal) \ &H100 And &HFFs)
        Padding(2) = CByte(UnsignedToLong(ByteCountFinal) \ &H10000 And &HFFs)
        Padding(3) = CByte(UnsignedToLong(ByteCountFinal) \ &H1000000 And &HFFs)
        Padding(4) = 0
        Padding(5) = 0
        Padding(6) = 0
        Padding(7) = 0
        MD5Update(8, Padding)
    End Sub
    ''' <summary>
    ''' Appends InputLen bytes to the block buffer, running MD5Transform each time 64 bytes are
    ''' complete. Index is the fill level before ByteCounter grows. For example, with ByteCounter 60
    ''' and InputLen 8, four bytes complete the block, the block is transformed, and input bytes 4
    ''' to 7 land at buffer positions 0 to 3.
    ''' </summary>
    Private Sub MD5Update(ByRef InputLen As Integer, ByRef InputBuffer() As Byte)
        Dim i, j, k, Temp As Short
        Dim Index, PartLen, Remainder As Integer

        Index = ByteCounter Mod 64
        PartLen = 64 - Index
        ByteCounter = ByteCounter + InputLen
        If InputLen >= PartLen Then
            For j = 0 To PartLen - 1
                ByteBuffer(Index + j) = InputBuffer(j)
            Next
            MD5Transform(ByteBuffer)
            Remainder = InputLen Mod 64
            For i = PartLen To InputLen - j - Remainder Step 64
                For k = 0 To 63
                    ByteBuffer(k) = InputBuffer(i + k)
                Next k
                MD5Transform(ByteBuffer)
            Next
            Index = 0
        Else
            i = 0
        End If
        ' Copies the leftover tail; i is the first unconsumed input index and Index the buffer
        ' position it goes to.
        For Temp = 0 To InputLen - i - 1
            ByteBuffer(Index + Temp) = InputBuffer(i + Temp)
        Next
    End Sub
    ''' <summary>
    ''' Runs the 64 MD5 steps over one 64-byte block. The ByRef arguments rotate roles (a,b,c,d then
    ''' d,a,b,c and so on), so each call updates a different working word in place.
    ''' </summary>
    Private Sub MD5Transform(ByRef Buffer() As Byte)
        Dim a, b, c, d As Integer
        Dim x(16) As Integer

        a = State(1)
        b = State(2)
        c = State(3)
        d = State(4)

        ' Turns the 64 bytes into sixteen 32-bit words x(0) to x(15); x has 17 slots, and the last
        ' is not filled.
        Decode(64, x, Buffer)

        ' Round 1
        FF(a, b, c, d, x(0), S11, &HD76AA478)  ' /* 1 */
        FF(d, a, b, c, x(1), S12, &HE8C7B756)   '/* 2 */
        FF(c, d, a, b, x(2), S13, &H242070DB)  ' /* 3 */
        FF(b, c, d, a, x(3), S14, &HC1BDCEEE)   '/* 4 */
        FF(a, b, c, d, x(4), S11, &HF57C0FAF)   '/* 5 */
        FF(d, a, b, c, x(5), S12, &H4787C62A)   '/* 6 */
        FF(c, d, a, b, x(6), S13, &HA8304613)   '/* 7 */
        FF(b, c, d, a, x(7), S14, &HFD469501)   '/* 8 */
        FF(a, b, c, d, x(8), S11, &H698098D8)   '/* 9 */
        FF(d, a, b, c, x(9), S12, &H8B44F7AF)   '/* 10 */
        FF(c, d, a, b, x(10), S13, &HFFFF5BB1)  ' /* 11 */
        FF(b, c, d, a, x(11), S14, &H895CD7BE)  ' /* 12 */
        FF(a, b, c, d, x(12), S11, &H6B901122)  ' /* 13 */
        FF(d, a, b, c, x(13), S12, &HFD987193)  ' /* 14 */
        FF(c, d, a, b, x(14), S13, &HA679438E)  ' /* 15 */
        FF(b, c, d, a, x(15), S14, &H49B40821)  ' /* 16 */

        ' Round 2
        GG(a, b, c, d, x(1), S21, &HF61E2562)   '/* 17 */
        GG(d, a, b, c, x(6), S22, &HC040B340)    '/* 18 */
        GG(c, d, a, b, x(11), S23, &H265E5A51)  ' /* 19 */
        GG(b, c, d, a, x(0), S24, &HE9B6C7AA)    '/* 20 */
        GG(a, b, c, d, x(5), S21, &HD62F105D)    '/* 21 */
        GG(d, a, b, c, x(10), S22, &H2441453)    '/* 22 */
        GG(c, d, a, b, x(15), S23, &HD8A1E681)  ' /* 23 */
        GG(b, c, d, a, x(4), S24, &HE7D3FBC8)     '/* 24 */
        GG(a, b, c, d, x(9), S21, &H21E1CDE6)    '/* 25 */
        GG(d, a, b, c, x(14), S22, &HC33707D6)  ' /* 26 */
        GG(c, d, a, b, x(3), S23, &HF4D50D87)   '/* 27 */
        GG(b, c, d, a, x(8), S24, &H455A14ED)    '/* 28 */
        GG(a, b, c, d, x(13), S21, &HA9E3E905)  ' /* 29 */
        GG(d, a, b, c, x(2), S22, &HFCEFA3F8)   '/* 30 */
        GG(c, d, a, b, x(7), S23, &H676F02D9)    '/* 31 */
        GG(b, c, d, a, x(12), S24, &H8D2A4C8A)  ' /* 32 */

        ' Round 3
        HH(a, b, c, d, x(5), S31, &HFFFA3942)   '/* 33 */
        HH(d, a, b, c, x(8), S32, &H8771F681)   '/* 34 */
        HH(c, d, a, b, x(11), S33, &H6D9D6122)  ' /* 35 */
        HH(b, c, d, a, x(14), S34, &HFDE5380C)  ' /* 36 */
        HH(a, b, c, d, x(1), S31, &HA4BEEA44)   '/* 37 */
        HH(d, a, b, c, x(4), S32, &H4BDECFA9)   '/* 38 */
        HH(c, d, a, b, x(7), S33, &HF6BB4B60)   '/* 39 */
        HH(b, c, d, a, x(10), S34, &HBEBFBC70)  ' /* 40 */
        HH(a, b, c, d, x(13), S31, &H289B7EC6)  ' /* 41 */
        HH(d, a, b, c, x(0), S32, &HEAA127FA)   '/* 42 */
        HH(c, d, a, b, x(3), S33, &HD4EF3085)   '/* 43 */
        HH(b, c, d, a, x(6), S34, &H4881D05)    '/* 44 */
        HH(a, b, c, d, x(9), S31, &HD9D4D039)   '/* 45 */
        HH(d, a, b, c, x(12), S32, &HE6DB99E5)  ' /* 46 */
        HH(c, d, a, b, x(15), S33, &H1FA27CF8)  ' /* 47 */
        HH(b, c, d, a, x(2), S34, &HC4AC5665)   '/* 48 */

        ' Round 4
        II(a, b, c, d, x(0), S41, &HF4292244)   '/* 49 */
        II(d, a, b, c, x(7), S42, &H432AFF97)   '/* 50 */
        II(c, d, a, b, x(14), S43, &HAB9423A7)  ' /* 51 */
        II(b, c, d, a, x(5), S44, &HFC93A039)   '/* 52 */
        II(a, b, c, d, x(12), S41, &H655B59C3)  ' /* 53 */
        II(d, a, b, c, x(3), S42, &H8F0CCC92)   '/* 54 */
        II(c, d, a, b, x(10), S43, &HFFEFF47D)  ' /* 55 */
        II(b, c, d, a, x(1), S44, &H85845DD1)   '/* 56 */
        II(a, b, c, d, x(8), S41, &H6FA87E4F)   '/* 57 */
        II(d, a, b, c, x(15), S42, &HFE2CE6E0)  ' /* 58 */
        II(c, d, a, b, x(6), S43, &HA3014314)   '/* 59 */
        II(b, c, d, a, x(13), S44, &H4E0811A1)  ' /* 60 */
        II(a, b, c, d, x(4), S41, &HF7537E82)   '/* 61 */
        II(d, a, b, c, x(11), S42, &HBD3AF235)  ' /* 62 */
        II(c, d, a, b, x(2), S43, &H2AD7D2BB)   '/* 63 */
        II(b, c, d, a, x(9), S44, &HEB86D391)   '/* 64 */

        ' Adds each working word back into its chaining word modulo 2^32, which carries state from
        ' block to block.
        State(1) = LongOverflowAdd(State(1), a)
        State(2) = LongOverflowAdd(State(2), b)
        State(3) = LongOverflowAdd(State(3), c)
        State(4) = LongOverflowAdd(State(4), d)
    End Sub
    ''' <summary>
    ''' Packs every four bytes least-significant first into one signed word via an unsigned Double.
    ''' For example, bytes 01 23 45 67 give &amp;H67452301.
    ''' </summary>
    Private Sub Decode(ByRef Length As Short, ByRef OutputBuffer() As Integer, ByRef InputBuffer() As Byte)
        Dim i As Short
        Dim j As Short

        j = 0
        For i = 0 To Length - 1 Step 4
            OutputBuffer(j) = UnsignedToLong(CDbl(InputBuffer(i)) + (CDbl(InputBuffer(i + 1)) * 256.0#) + (CDbl(InputBuffer(i + 2)) * 65536.0#) + (CDbl(InputBuffer(i + 3)) * 16777216.0#))
            j = j + 1
        Next
    End Sub
    ''' <summary>
    ''' One round-1 step, A = rotl(A + F + x + AC, s) + B with F = (B And C) Or (Not B And d). The
    ''' result goes back through ByRef A; the function's own return value is never assigned. Any
    ''' exception is swallowed, leaving A at its last completed assignment.
    ''' </summary>
    Private Function FF(ByRef A As Integer, ByRef B As Integer, ByRef C As Integer, ByRef d As Integer, ByRef x As Integer, ByRef s As Integer, ByRef AC As Integer) As Integer

        Try
            A = LongOverflowAdd4(A, (B And C) Or (Not B And d), x, AC)
            A = LongLeftRotate(A, s)
            A = LongOverflowAdd(A, B)
        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' Round-2 step with G = (B And d) Or (C And Not d); otherwise the same add, rotate and add
    ''' sequence as FF.
    ''' </summary>
    Private Function GG(ByRef A As Integer, ByRef B As Integer, ByRef C As Integer, ByRef d As Integer, ByRef x As Integer, ByRef s As Integer, ByRef AC As Integer) As Integer

        Try
            A = LongOverflowAdd4(A, (B And d) Or (C And Not d), x, AC)
            A = LongLeftRotate(A, s)
            A = LongOverflowAdd(A, B)
        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' Round-3 step using the parity B Xor C Xor d.
    ''' </summary>
    Private Function HH(ByRef A As Integer, ByRef B As Integer, ByRef C As Integer, ByRef d As Integer, ByRef x As Integer, ByRef s As Integer, ByRef AC As Integer) As Integer

        Try
            A = LongOverflowAdd4(A, B Xor C Xor d, x, AC)
            A = LongLeftRotate(A, s)
            A = LongOverflowAdd(A, B)
        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' Round-4 step using C Xor (B Or Not d).
    ''' </summary>
    Private Function II(ByRef A As Integer, ByRef B As Integer, ByRef C As Integer, ByRef d As Integer, ByRef x As Integer, ByRef s As Integer, ByRef AC As Integer) As Integer

        Try
            A = LongOverflowAdd4(A, C Xor (B Or Not d), x, AC)
            A = LongLeftRotate(A, s)
            A = LongOverflowAdd(A, B)
        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' Rotates left one bit per pass, BitS times after reducing it mod 32; a count of 0 returns
    ''' value unchanged. Both parameters are ByRef, so the caller's variables are rewritten as the
    ''' loop runs.
    ''' </summary>
    Private Function LongLeftRotate(ByRef value As Integer, ByRef BitS As Integer) As Integer
        Dim X As Integer
        Dim n As Integer

        ' Handle shifts greater than 32
        BitS = BitS Mod 32

        ' Shift the bits one at a time
        If BitS Then
            ' A True comparison converts to -1, so masking it with &H1 or &H80000000 yields
            ' exactly that single bit.
            For X = 1 To BitS
                ' Save bits 30 and 31
                n = value And &HC0000000
                ' Rotate bits 0 to 30 left one place
                value = CShort(value And &H3FFFFFFF) * 2
                ' Set bit 0 to bit 31 and bit 31 to bit 30
                value = value Or CInt((n < 0) And &H1) Or CInt((n And &H40000000) <> 0) And &H80000000
            Next X
        End If

        ' Return the value
        LongLeftRotate = value
    End Function
    ''' <summary>
    ''' Adds two words modulo 2^32 using 16-bit halves so no intermediate overflows. For example,
    ''' &amp;H7FFFFFFF + 1 gives a low sum of &amp;H10000 (carry 1) and a high sum of &amp;H8000, so
    ''' 2^31 is mapped to -2147483648.
    ''' </summary>
    Private Function LongOverflowAdd(ByRef Val1 As Long, ByRef Val2 As Long) As Long
        Dim RetVal As Long
        Dim Low As Long

        ' Perform an addition of two long values, ignoring the overflow
        Low = (Val1 And &HFFFFL) + (Val2 And &HFFFFL)
        RetVal = Low \ &H10000
        ' &HFFFF0000 is the Integer -65536; on a Long it sign-extends, so a negative input gives a
        ' negative high half, which the later And &HFFFF reduces modulo 2^16.
        RetVal = ((Val1 And &HFFFF0000) \ &H10000) + _
            ((Val2 And &HFFFF0000) \ &H10000) + _
            RetVal
        LongOverflowAdd = UnsignedToLong(CDbl((RetVal And &HFFFFL)) * &H10000 + (Low And &HFFFFL))
    End Function
    ''' <summary>
    ''' Same half-word method as LongOverflowAdd for four terms; the low sum can reach 4*65535, so
    ''' the carry into the high half ranges from 0 to 3.
    ''' </summary>
    Private Function LongOverflowAdd4(ByRef Val1 As Integer, ByRef Val2 As Integer, ByRef val3 As Integer, ByRef val4 As Integer) As Long
        Dim RetVal As Long
        Dim Low As Long
        Dim Val1A As Long
        Dim Val2A As Long
        Dim Val3A As Long
        Dim Val4A As Long

        ' Perform an addition of four integer values, ignoring overflow
        ' This is made possible by storing the value in four long declarations (unsigned)
        Val1A = Val1 And &HFFFF
        Val2A = Val2 And &HFFFF
        Val3A = val3 And &HFFFF
        Val4A = val4 And &HFFFF
        Low = Val1A + Val2A + Val3A + Val4A
        RetVal = Low \ &H10000
        RetVal = ((Val1 And &HFFFF0000) \ &H10000) + _
            ((Val2 And &HFFFF0000) \ &H10000) + _
            ((val3 And &HFFFF0000) \ &H10000) + _
            ((val4 And &HFFFF0000) \ &H10000) + _
            RetVal
        LongOverflowAdd4 = UnsignedToLong(CDbl((RetVal And &HFFFFL)) * &H10000 + (Low And &HFFFFL))
    End Function
    ''' <summary>
    ''' Maps an unsigned value in [0, 2^32) to its signed Integer bit pattern and raises error 6
    ''' outside that range. For example, 4294967295 becomes -1.
    ''' </summary>
    Private Function UnsignedToLong(ByRef value As Double) As Integer
        Dim RetVal As Integer

        ' Convert any unsigned integer into a long
        If value < 0.0# Or value >= OFFSET_4 Then Error 6 ' Overflow
        If value <= MAXINT_4 Then
            RetVal = CInt(value)
        Else
            RetVal = CInt(value - OFFSET_4)
        End If
        UnsignedToLong = RetVal
    End Function
    ''' <summary>
    ''' Inverse of UnsignedToLong: a negative Integer gains 2^32, so -1 becomes 4294967295.
    ''' </summary>
    Private Function LongToUnsigned(ByRef value As Integer) As Double
        Dim RetVal As Double

        ' Convert any long into an unsigned
        If value < 0 Then
            RetVal = value + OFFSET_4
        Else
            RetVal = value
        End If
        LongToUnsigned = RetVal
    End Function
    ''' <summary>
    ''' For each character (1-based), odd positions add number and even positions subtract it, then
    ''' the code is XORed with 10 - number. With number 2, "C" (67) at position 1 becomes 69 Xor 8 =
    ''' 77 ("M"). The Byte counter limits input to 255 characters.
    ''' </summary>
    Private Function Encrypt(ByRef number As Byte, ByRef DecryptedPassword As String) As String
        Dim i As Byte
        Dim EncryptedPassword As String
        Dim char_value As Short
        Dim encr_charvalue As String

        For i = 1 To Len(DecryptedPassword)
            char_value = Asc(Mid(DecryptedPassword, i, 1))

            If (i Mod 2 = 0) Then
                char_value = char_value - number
            Else
                char_value = char_value + number
            End If
            char_value = char_value Xor (10 - number)
            encr_charvalue = Chr(char_value)
            EncryptedPassword = EncryptedPassword & encr_charvalue
        Next


        Encrypt = EncryptedPassword
    End Function
    ''' <summary>
    ''' Reverses Encrypt by undoing the XOR first, then undoing the add or subtract; "M" at position
    ''' 1 with number 2 gives 77 Xor 8 = 69, minus 2 = 67 ("C").
    ''' </summary>
    Private Function Decrypt(ByRef number As Byte, ByRef EncryptedPassword As String) As String
        Dim i As Byte
        Dim DecryptedPassword, encr_charvalue As String

        For i = 1 To Len(EncryptedPassword)
            ' With Option Strict Off, the string holding this code is converted back to a number
            ' by the + and - below.
            encr_charvalue = Asc(Mid(EncryptedPassword, i, 1)) Xor (10 - number)

            If (i Mod 2 = 0) Then
                encr_charvalue = encr_charvalue + number
            Else
                encr_charvalue = encr_charvalue - number
            End If
            DecryptedPassword = DecryptedPassword & Chr(CInt(encr_charvalue))
        Next

        Decrypt = DecryptedPassword
    End Function

    ''' <summary>
    ''' Drive designation used by Crea_Identificador, AlmacenaClaveId and CompruebaEquipo; set it
    ''' before calling them.
    ''' </summary>
    Public Property Unidad() As String
        Get
            Return pcUnidad
        End Get
        Set(ByVal Value As String)
            pcUnidad = Value
        End Set
    End Property
    ''' <summary>
    ''' Joins the 8-digit volume serial, cadena and a 4-digit count of whole megabytes of physical
    ''' memory, then applies Traspor and RestaUnCadaDixito. Any failure along the way yields "-1".
    ''' </summary>
    Public Function Crea_Identificador(ByRef cadena As String) As String
        Dim suma As Integer
        Dim trasp As Object
        Dim suma1 As Object
        Dim NUMS As Double
        Dim nummemoria As Double
        Dim cadenasalida As String
        Dim num_serie As String
        Dim numbyte As String
        Dim cadenaantes As String
        Dim suma2 As Object

        Crea_Identificador = "-1"

        ' Passing pcUnidad ByRef lets GetSerialNumber normalise the stored drive text in place.
        num_serie = GetSerialNumber(pcUnidad)
        GlobalMemoryStatus(hMemoria)
        numbyte = hMemoria.dwTotalPhys
        ' numbyte is a String, so each division converts it to a number and back; Int leaves whole
        ' megabytes, e.g. 536870912 bytes gives "512".
        numbyte = numbyte / 1024
        numbyte = Int(numbyte / 1024)

        ' Left-pads to four digits, so "512" becomes "0512"; a value longer than four digits is
        ' cut to its first four by Left below.
        If (Len(numbyte) = 3) Then
            numbyte = "0" & numbyte
        End If
        If (Len(numbyte) = 2) Then
            numbyte = "00" & numbyte
        End If
        If (Len(numbyte) = 1) Then
            numbyte = "000" & numbyte
        End If
        If (Len(numbyte) = 0) Then
            numbyte = "0000" & numbyte
        End If

        ' Traspor only accepts 17 characters, so cadena must be five characters long. A rejected
        ' drive makes num_serie the long error text, and the length check then returns "-1", which
        ' RestaUnCadaDixito also turns into "-1".
        cadenasalida = num_serie & cadena & Left(numbyte, 4)
        cadenaantes = ""
        cadenaantes = Traspor(cadenasalida)

        cadenaantes = RestaUnCadaDixito(cadenaantes, 17)

        Crea_Identificador = cadenaantes
        Exit Function

    End Function
    ''' <summary>
    ''' Recomputes the key for identificador exactly as DameClave does and compares it with
    ''' ClaveExterna case-insensitively. It returns False when PreHash fails or the keys differ.
    ''' </summary>
    Public Function CompruebaClave(ByRef identificador As String, ByRef ClaveExterna As String) As Boolean
        On Error GoTo fallo
        Dim nuevoid As String
        Dim encrnuevoid As String
        CompruebaClave = False
        nuevoid = PreHash(Trim(identificador))
        If nuevoid = "-1" Then
            Exit Function
        End If
        ' The extra parentheses pass a copy, so DigestStrToHexStr cannot alter nuevoid.
        encrnuevoid = LCase(DigestStrToHexStr((nuevoid)))
        encrnuevoid = Left(encrnuevoid, 16)

        If UCase(ClaveExterna) = UCase(encrnuevoid) Then
            CompruebaClave = True
        End If
        Exit Function
' Any runtime error shows a critical message box and the check fails.
fallo:
        MsgBox("error " & Err.Description.ToString, MsgBoxStyle.Critical)
        Return False
    End Function
    Public Function AlmacenaClaveId(ByRef tipoencrypt As Byte, ByRef identificador As String) As Boolean
        'Almacena identificador
        On Error GoTo fallo
        Dim encr As String
        ' The identifier is stored as given; CompruebaEquipo later applies SumaUnCadaDixito and
        ' TrasporInversa to it, so it must be a Crea_Identificador result for the serial check to
        ' match.
        SaveSetting("MDA", "ADB", "IFD", identificador)

        'Almacena unidad
        encr = pcUnidad & CStr(Int(Rnd() * 90 + 10))
        ' Rnd()*90+10 is always a two-digit number from 10 to 99, which CompruebaEquipo strips
        ' after decrypting with the same number 2.
        SaveSetting("MDA", "ADB", "HFD", Encrypt(2, encr))

        'Almacena clave calculada del identificador
        SaveSetting("HMD", "BDA", "BBD", DigestStrToHexStr(identificador))
        ' Reached only when all three settings were written; any error jumps to fallo and returns
        ' False.
        AlmacenaClaveId = True
        Exit Function
fallo:
        AlmacenaClaveId = False

    End Function
    ''' <summary>
    ''' Succeeds only if all three stored values exist, the stored digest equals DigestStrToHexStr
    ''' of the stored identifier, and CompruebaEquipo accepts the drive and serial. Errors raised
    ''' inside CompruebaEquipo also end here as False.
    ''' </summary>
    Public Function LeeClaveId(ByRef tipoencrypt As Byte) As Boolean
        'lee identificador, unidad y clave calculada del identificador
        On Error GoTo fallo
        Dim identificadorleido As String
        Dim identificadorlei As Object
        Dim unidadcifrada As String
        LeeClaveId = False

        'obtiene identificador
        identificadorleido = GetSetting("MDA", "ADB", "IFD", "")

        'obtiene unidad
        unidadcifrada = GetSetting("MDA", "ADB", "HFD", "")

        'obtiene clave identificador
        identificadorlei = GetSetting("HMD", "BDA", "BBD", "")

        'comprueba que existen todos y cada uno de los componentes necesarios
        If (Not identificadorleido = "" And Not unidadcifrada = "") And (Not (identificadorlei = "")) Then
            'comprueba que la clave almacenada corresponde al identificador
            If Not (identificadorlei = DigestStrToHexStr(identificadorleido)) Then
                ' A digest mismatch means the identifier or its digest setting was changed after
                ' AlmacenaClaveId wrote them.
                Exit Function
            End If
        Else
            Exit Function
        End If

        'comprueba que los soportes son los del equipo en el que está instalado
        If CompruebaEquipo() = False Then
            Exit Function
        End If


        LeeClaveId = True

        Exit Function
fallo:

        LeeClaveId = False


    End Function
    ''' <summary>
    ''' Recovers the original serial, cadena and memory string from the stored identifier by running
    ''' the two encoding steps in reverse order, then checks the drive and its serial.
    ''' </summary>
    Private Function CompruebaEquipo() As Boolean
        'comprueba soportes de almacenamiento
        Dim clavealm As String
        Dim identificadorleido As String
        Dim seriealm As Object

        clavealm = GetSetting("MDA", "ADB", "HFD", "")
        identificadorleido = GetSetting("MDA", "ADB", "IFD", "")

        ' Undoes RestaUnCadaDixito first, then Traspor, mirroring Crea_Identificador backwards;
        ' the first eight characters are then the serial recorded at creation.
        identificadorleido = SumaUnCadaDixito(identificadorleido, 17)
        identificadorleido = TrasporInversa(identificadorleido)

        clavealm = Decrypt(2, clavealm)

        ' Drops the two random digits; a decrypted value shorter than two characters raises an
        ' error, which reaches LeeClaveId's handler.
        clavealm = Left(clavealm, Len(clavealm) - 2)

        ' Exact string comparison, so Unidad must hold the same text (for example "C:\" rather
        ' than "C") as when AlmacenaClaveId ran.
        If Not (clavealm = pcUnidad) Then
            CompruebaEquipo = False
            Exit Function
        End If

        seriealm = GetSerialNumber(clavealm)
        ' The live serial of the stored drive must equal the one embedded at creation.
        If Not (Mid(identificadorleido, 1, 8) = GetSerialNumber(clavealm)) Then
            CompruebaEquipo = False
            Exit Function
        End If
        CompruebaEquipo = True
    End Function
    ''' <summary>
    ''' Formats the stored 17-character identifier in groups of 4-4-4-5, e.g. "ABCDEFGHIJKLMNOPQ"
    ''' gives "ABCD-EFGH-IJKL-MNOPQ". A missing setting yields "---".
    ''' </summary>
    Public Function DameLicenciaId(ByRef tipoencrypt As Byte) As String
        'devuelve identificador
        On Error GoTo fallo
        DameLicenciaId = "-1"
        Dim identificadorleido As String
        identificadorleido = GetSetting("MDA", "ADB", "IFD", "")
        DameLicenciaId = Mid(identificadorleido, 1, 4) & "-" & Mid(identificadorleido, 5, 4) & "-" & Mid(identificadorleido, 9, 4) & "-" & Mid(identificadorleido, 13, 5)
        Exit Function
fallo:
        DameLicenciaId = "-1"
    End Function
    ''' <summary>
    ''' Returns the first 16 digest characters in upper case for identificador; this is the value
    ''' CompruebaClave accepts for the same identifier.
    ''' </summary>
    Public Function DameClave(ByVal identificador As Object) As String
        'devuelve clave
        Dim nuevoid As String
        Dim encrnuevoid As String

        nuevoid = PreHash(Trim(identificador))
        ' Exiting here leaves the String result unassigned, so the caller gets Nothing rather than
        ' "-1".
        If nuevoid = "-1" Then
            Exit Function
        End If

        encrnuevoid = LCase(DigestStrToHexStr(nuevoid))
        encrnuevoid = UCase(Left(encrnuevoid, 16))
        DameClave = encrnuevoid
        Exit Function


    End Function
    ''' <summary>
    ''' Adds 1 to each hex pair of numserie, then accepts it when the number in characters 6-10
    ''' equals the number in characters 1-5 with its leading decimal digit removed. It returns
    ''' characters 1-5 on success and "-1" otherwise. numserie is ByRef, so the caller's string is
    ''' replaced by the shifted form.
    ''' </summary>
    Public Function CompruebaNumserie(ByRef numserie As String) As String
        'comprueba número de serie

        On Error GoTo fallo
        CompruebaNumserie = "-1"
        Dim numserieleido As String
        Dim numserie2 As String

        ' Using the string's own length makes the length check in SumaUnCadaDixito pass for any
        ' string up to 255 characters.
        numserie = SumaUnCadaDixito(numserie, Len(numserie))
        numserieleido = Mid(numserie, 1, 5)
        numserie2 = Mid(numserie, 6, 5)

        If CDbl(HexADec("&H" & numserie2)) = CInt(Mid(HexADec("&H" & numserieleido), 2)) Then
            CompruebaNumserie = numserieleido
        Else
            CompruebaNumserie = "-1"
        End If

        Exit Function
fallo:
        CompruebaNumserie = "-1"
    End Function

    ''' <summary>
    ''' Keeps only the characters "0" to "9" in order; with no digits, the result is left unassigned
    ''' (Nothing).
    ''' </summary>
    Private Function sDejarSoloNumeros(ByVal s As String) As String
        Dim p As Short
        Dim l As Short
        Dim c As New VB6.FixedLengthString(1)

        l = Len(s)
        For p = 1 To l
            c.Value = Mid(s, p, 1)
            If (c.Value >= "0") And (c.Value <= "9") Then
                sDejarSoloNumeros = sDejarSoloNumeros & c.Value
            End If
        Next p
    End Function
    ''' <summary>
    ''' Subtracts 1 from each two-hex-digit pair and re-pads it to two digits, turning "00" into
    ''' "LK". For example, "1A" gives "19" and "0B" gives "0A". An odd final character is copied
    ''' unchanged, and a length other than loncadea gives "-1".
    ''' </summary>
    Private Function RestaUnCadaDixito(ByRef cadea As String, ByRef loncadea As Byte) As String
        'devuelve cada dos dígitos restados en 1

        Dim j As Object
        Dim rescad As String
        Dim copcad As String
        Dim mascad As Byte

        If Not (Len(cadea) = CInt(loncadea)) Then
            RestaUnCadaDixito = "-1"
            Exit Function
        End If

        If (CInt(loncadea) Mod 2) > 0 Then
            mascad = loncadea - 1
        Else
            mascad = loncadea
        End If
        On Error GoTo fallo

        ' The j = j + 1 inside the loop plus Step 1 advance j by two, so Mid reads the pairs at 1,
        ' 3, 5 and so on.
        For j = 1 To mascad Step 1
            rescad = Mid(cadea, j, 2)
            ' "LK" marks a "00" pair, since "00" minus 1 has no two-digit hex form;
            ' SumaUnCadaDixito maps it back to "00".
            If rescad = "00" Then
                rescad = "LK"
            Else
                rescad = CStr(Val("&H" & rescad) - 1)
                rescad = Hex(CShort(rescad))
            End If
            If Len(rescad) = 1 Then
                rescad = "0" & rescad
            End If
            copcad = copcad & rescad
            j = j + 1
        Next j

        ' With loncadea 17, mascad is 16 and the 17th character is appended as is.
        If (loncadea) = mascad + 1 Then
            RestaUnCadaDixito = (copcad) & Mid(cadea, loncadea, 1)
        Else
            RestaUnCadaDixito = (copcad)
        End If
        Exit Function
fallo:
        RestaUnCadaDixito = "-1"
    End Function

    ''' <summary>
    ''' Reorders a 17-character string into a fixed permutation; any other length gives "-1".
    ''' </summary>
    Private Function Traspor(ByRef identificador As String) As String
        'devuelve identificador transpuesto

        If (Len(identificador) <> 17) Then
            Traspor = "-1"
            Exit Function
        End If

        On Error GoTo fallo

        Dim cad1 As String
        Dim cad2 As String
        Dim cad3 As String

        ' cad2 starts at character 9 and cad3 at character 14; only their first five and four
        ' characters are used below.
        cad1 = Left(identificador, 8)
        cad2 = Mid(identificador, 9, 13)
        cad3 = Mid(identificador, 14, 17)

        ' The output takes, in order, original positions 9, 1, 14, 2, 10, 15, 3, 11, 16, 5, 7, 4,
        ' 17, 12, 8, 6, 13, using each position once.
        Traspor = Mid(cad2, 1, 1) & Left(cad1, 1) & Mid(cad3, 1, 1) _
            & Mid(cad1, 2, 1) & Mid(cad2, 2, 1) & Mid(cad3, 2, 1) _
            & Mid(cad1, 3, 1) & Mid(cad2, 3, 1) & Mid(cad3, 3, 1) _
            & Mid(cad1, 5, 1) & Mid(cad1, 7, 1) & Mid(cad1, 4, 1) _
            & Mid(cad3, 4, 1) & Mid(cad2, 4, 1) & Mid(cad1, 8, 1) _
            & Mid(cad1, 6, 1) & Mid(cad2, 5, 1)
        Exit Function
fallo:
        Traspor = "-1"
    End Function
    ''' <summary>
    ''' Exact inverse of Traspor, checked position by position: cad1, cad2 and cad3 here are output
    ''' positions 1-8, 9-13 and 14-17 of Traspor.
    ''' </summary>
    Private Function TrasporInversa(ByRef identificador As String) As Object
        'devuelve identificador transpuesto

        If (Len(identificador) <> 17) Then
            TrasporInversa = "-1"
            Exit Function
        End If

        On Error GoTo fallo

        Dim cad1 As String
        Dim cad2 As String
        Dim cad3 As String

        cad1 = Left(identificador, 8)
        cad2 = Mid(identificador, 9, 5)
        cad3 = Mid(identificador, 14, 4)

        TrasporInversa = Mid(cad1, 2, 1) & Mid(cad1, 4, 1) & Mid(cad1, 7, 1) & Mid(cad2, 4, 1) _
            & Mid(cad2, 2, 1) & Mid(cad3, 3, 1) & Mid(cad2, 3, 1) & Mid(cad3, 2, 1) _
            & Mid(cad1, 1, 1) & Mid(cad1, 5, 1) & Mid(cad1, 8, 1) & Mid(cad3, 1, 1) _
            & Mid(cad3, 4, 1) & Mid(cad1, 3, 1) & Mid(cad1, 6, 1) & Mid(cad2, 1, 1) _
            & Mid(cad2, 5, 1)
        Exit Function
fallo:
        TrasporInversa = "-1"


    End Function
    ''' <summary>
    ''' Inverse of RestaUnCadaDixito for pairs of hex digits: each pair gains 1 ("19" gives "1A")
    ''' and "LK" returns to "00". The same length and odd-tail rules apply.
    ''' </summary>
    Private Function SumaUnCadaDixito(ByRef cadea As String, ByRef loncadea As Byte) As Object
        'devuelve cada dos dígitos sumados a 1

        Dim i As Short
        Dim rescad As String
        Dim copcad As String
        Dim mascad As Byte

        If Not (Len(cadea) = CInt(loncadea)) Then
            SumaUnCadaDixito = "-1"
            Exit Function
        End If


        If (CInt(loncadea) Mod 2) > 0 Then
            mascad = loncadea - 1
        Else
            mascad = loncadea
        End If
        On Error GoTo fallo

        For i = 1 To mascad Step 1
            rescad = Mid(cadea, i, 2)
            If rescad = "LK" Then
                rescad = "00"
            Else
                rescad = CStr(Val("&H" & rescad) + 1)
                rescad = Hex(CInt(rescad))
            End If
            If Len(rescad) = 1 Then
                rescad = "0" & rescad
            End If
            copcad = copcad & rescad
            i = i + 1
        Next i
        If (loncadea) = mascad + 1 Then
            SumaUnCadaDixito = (copcad) & Mid(cadea, loncadea, 1)
        Else
            SumaUnCadaDixito = (copcad)
        End If
        Exit Function
fallo:
        SumaUnCadaDixito = "-1"

    End Function
    ''' <summary>
    ''' Derives a short code string from a dashed identifier through fixed arithmetic and digit
    ''' substitution; any conversion error, such as a segment with no digits or an Integer overflow,
    ''' returns "-1".
    ''' </summary>
    Private Function PreHash(ByRef identificador As String) As String
        'recibe un identificador completo y devuelve un número precalculado

        On Error GoTo fallo

        Dim p1 As Short
        Dim p2 As Short
        Dim p3 As Short
        Dim v1 As Object
        Dim v2 As String
        Dim v3 As Object
        p1 = InStr(1, identificador, "-")
        p2 = InStr(p1 + 1, identificador, "-")
        p3 = InStr(p2 + 1, identificador, "-")

        ' Sums the digits-only numbers read from the three overlapping substrings starting at
        ' characters 1, 9 and 14.
        v1 = CInt(sDejarSoloNumeros(Mid(identificador, 1, 8))) + CInt(sDejarSoloNumeros(Mid(identificador, 9, 13))) + CInt(sDejarSoloNumeros(Mid(identificador, 14, 17)))
        v3 = v1 Mod 9

        ' The code of the character after the first dash; with no dash, InStr returns 0 and the
        ' first character is used.
        v2 = Asc(Mid(identificador, InStr(1, identificador, "-") + 1, 1))
        v2 = v2 + (v3 * 12)

        v3 = v3 * 7

        ' v1 switches between number and string below; concatenations such as v2 & v1 & v3 build
        ' digit strings that CInt then reads back as numbers.
        v1 = CInt(Sqrt(CInt(Sqrt(v1 * 2)) + CInt(v3) + CInt(v2)))
        v1 = v2 & (v1) & (v3)
        v1 = v1 & CStr(CInt(v1) + CInt(v2) + CInt(v3))
        v1 = CInt(v3) + CInt(v2) + CInt(Sqrt(CInt(Sqrt(v1 * 2))))

        v1 = CInt(v1 * 7) & CInt(Log(v1)) & v2

        ' Order matters: the net effect on digits is 0 to W, 1 to Y, 2 to 3, 4 to 6, 5 to R, 7 to
        ' F and 8 to I, while 3, 6 and 9 stay as they are. For example, "1207" becomes "Y3WF".
        v1 = Replace(v1, "1", "Y")
        v1 = Replace(v1, "2", "3")
        v1 = Replace(v1, "7", "2")
        v1 = Replace(v1, "5", "R")
        v1 = Replace(v1, "0", "1")
        v1 = Replace(v1, "4", "6")

        v1 = Replace(v1, "1", "W")
        v1 = Replace(v1, "2", "F")
        v1 = Replace(v1, "7", "R")
        v1 = Replace(v1, "5", "9")
        v1 = Replace(v1, "0", "1")
        v1 = Replace(v1, "4", "6")
        v1 = Replace(v1, "8", "I")


        ' The plain decimal values of v2 and v3 are appended after the substituted part.
        v1 = v1 & CInt(v2) & CInt(v3)

        PreHash = v1

        Exit Function
fallo:
        PreHash = "-1"
    End Function
    ''' <summary>
    ''' Permutes a 5-character string to positions 2, 4, 5, 1, 3, so "ABCDE" becomes "BDEAC"; any
    ''' other length gives "-1".
    ''' </summary>
    Private Function TrasporNumSerie(ByRef numserie As String) As String
        'devuelve número de serie transpuesto

        If (Len(numserie) <> 5) Then
            TrasporNumSerie = "-1"
            Exit Function
        End If

        On Error GoTo fallo

        Dim cad1 As String

        cad1 = numserie
        TrasporNumSerie = Mid(cad1, 2, 1) & Mid(cad1, 4, 1) & Mid(cad1, 5, 1) & Mid(cad1, 1, 1) _
            & Mid(cad1, 3, 1)

        Exit Function
fallo:
        TrasporNumSerie = "-1"


    End Function
    ''' <summary>
    ''' Picks positions 9, 1, 5, 7, 3, 4, 6, 10, 2, 8 of a 10-character string, so "0123456789"
    ''' becomes "8046235917"; any other length gives "-1".
    ''' </summary>
    Private Function TrasporInversaNumSerie(ByRef numserie As String) As String
        'devuelve número de serie transpuesto

        If (Len(numserie) <> 10) Then
            TrasporInversaNumSerie = "-1"
            Exit Function
        End If

        On Error GoTo fallo

        Dim cad1 As String

        cad1 = numserie

        TrasporInversaNumSerie = Mid(cad1, 9, 1) & Mid(cad1, 1, 1) & Mid(cad1, 5, 1) _
            & Mid(cad1, 7, 1) & Mid(cad1, 3, 1) & "" & Mid(cad1, 4, 1) _
            & Mid(cad1, 6, 1) & Mid(cad1, 10, 1) & Mid(cad1, 2, 1) _
            & Mid(cad1, 8, 1)
        Exit Function
fallo:
        TrasporInversaNumSerie = "-1"


    End Function

    ''' <summary>
    ''' Maps "A" to "F" to 10 to 15 and passes a decimal digit through unchanged. With Option Strict
    ''' Off, Case 0 To 9 compares the string as a number.
    ''' </summary>
    Public Function BMeS(ByVal msb As String) As String
        Dim s As Object
        Select Case msb
            Case ("A")
                s = 10
            Case ("B")
                s = 11
            Case ("C")
                s = 12
            Case ("E")
                s = 14
            Case ("D")
                s = 13
            Case ("F")
                s = 15
            Case 0 To 9
                s = msb
            Case Else
                s = 0
        End Select
        BMeS = s

    End Function
    ''' <summary>
    ''' Converts the last hex digits of Vhex, read right to left through BMeS, to a decimal string.
    ''' For example, "1A" gives 10 + 1*16 = 26, returned as "26".
    ''' </summary>
    Public Function HexADec(ByVal Vhex As String) As String
        Dim v As String
        Dim s1 As String
        Dim s2 As String
        Dim s3 As String
        Dim s4 As String
        Dim s5 As String
        Dim s6 As String
        Dim s7 As String


        ' Assigning 0 to these Strings stores "0", so places not read below contribute nothing to
        ' the sum.
        v = 0 : s1 = 0 : s2 = 0 : s3 = 0
        s4 = 0 : s5 = 0 : s6 = 0 : s7 = 0
        Dim contador As Short
        contador = Len(Trim(UCase(Vhex)))
        v = Mid(Trim(UCase(Vhex)), contador, 1)
        contador = contador - 1
        ' Stops as soon as the leftmost character has been read; at most eight characters from the
        ' right are taken.
        If (contador = 0) Then GoTo salida
        s1 = Mid(Trim(UCase(Vhex)), contador, 1)
        contador = contador - 1
        If (contador = 0) Then GoTo salida
        s2 = Mid(Trim(UCase(Vhex)), contador, 1)
        contador = contador - 1
        If (contador = 0) Then GoTo salida
        s3 = Mid(Trim(UCase(Vhex)), contador, 1)
        contador = contador - 1
        If (contador = 0) Then GoTo salida
        s4 = Mid(Trim(UCase(Vhex)), contador, 1)
        contador = contador - 1
        If (contador = 0) Then GoTo salida
        s5 = Mid(Trim(UCase(Vhex)), contador, 1)
        contador = contador - 1
        If (contador = 0) Then GoTo salida
        s6 = Mid(Trim(UCase(Vhex)), contador, 1)
        contador = contador - 1
        If (contador = 0) Then GoTo salida
        s7 = Mid(Trim(UCase(Vhex)), contador, 1)
salida:
        v = BMeS(v) : s1 = BMeS(s1) : s2 = BMeS(s2) : s3 = BMeS(s3)
        s4 = BMeS(s4) : s5 = BMeS(s5) : s6 = BMeS(s6) : s7 = BMeS(s7)

        HexADec = CStr(CDbl(v) + CDbl(s1) * 2 ^ 4 + CDbl(s2) * 2 ^ 8 + CDbl(s3) * 2 ^ 12 + CDbl(s4) * 2 ^ 16 _
            + CDbl(s5) * 2 ^ 20 + CDbl(s6) * 2 ^ 24 + CDbl(s7) * 2 ^ 24)
    End Function

End Class

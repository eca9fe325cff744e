Imports System.Management

''' <summary>
''' Builds a machine code from disk serial numbers (or the computer name), maps it through one of
''' the character orderings in Alfabeti for display, and checks an activation key by mapping it
''' back. A successful check is recorded either in a license file under the user's Documents folder
''' or in the first row of the Act table. CheckActivation and DBCheckActivation later re-read that
''' record.
''' </summary>
Public Class AbLL32
    Dim Estratti(36) As Integer
    ''' <summary>
    ''' Entries 0 to 23 are comma-separated orderings of letters and digits, chosen by a two-digit
    ''' number. Entry 24 is the reference character set used by FixChars. All of them are filled in
    ''' New, which must run before any other member.
    ''' </summary>
    Dim Alfabeti(24) As String
    ''' <summary>
    ''' Set by FileLicReader from the license file and passed to CheckItOut by CheckActivation.
    ''' </summary>
    Dim ActivKey As String
    ''' <summary>
    ''' Written only by GetCode: the displayed code in five groups of five characters joined by " -
    ''' ".
    ''' </summary>
    Public SplitCode As String
    ''' <summary>
    ''' Key used by Encode and Decode for every field of the license file.
    ''' </summary>
    Const Chiave = "LTBLHIMRSSAT"
    Private Declare Function GetComputerName Lib "kernel32" Alias "GetComputerNameA" (ByVal lpBuffer As String, ByRef nSize As Integer) As Integer
    ''' <summary>
    ''' Passes a 256-character buffer and its size to the Win32 call. A nonzero return means
    ''' success, and the name is then cut at the first null character the API wrote. Returns False
    ''' with an empty name on failure.
    ''' </summary>
    Private Function GetThisComputerName(ByRef ComputerName As String) As Boolean
        Dim n As Long
        Dim sName As String
        ComputerName = ""
        GetThisComputerName = False
        sName = Space$(256)
        n = 256
        n = GetComputerName(sName, n)
        If n > 0 Then
            n = InStr(sName, Chr(0))
            ComputerName = Left$(sName, n - 1)
            GetThisComputerName = True
        End If
    End Function
    ''' <summary>
    ''' Asks WMI for every Win32_PhysicalMedia object and concatenates their trimmed SerialNumber
    ''' values in enumeration order. Returns an empty string when none are found.
    ''' </summary>
    Private Function GetHDSN() As String
        Dim moReturn As ManagementObject
        Dim mosSearcher As ManagementObjectSearcher
        Dim moQuery As SelectQuery
        moQuery = New SelectQuery("Win32_PhysicalMedia")
        mosSearcher = New ManagementObjectSearcher(moQuery)
        GetHDSN = ""
        For Each moReturn In mosSearcher.Get
            GetHDSN = GetHDSN & Trim(moReturn.Item("SerialNumber"))
        Next
    End Function
    ''' <summary>
    ''' Shifts each character by the code of the matching key character, cycling through the key,
    ''' over the range 0 to 255. Characters above 255 pass through unchanged. Action 0 adds the key
    ''' code and subtracts 256 on overflow; any other Action subtracts it and wraps back when the
    ''' result goes negative. For example, a character of code 250 under key character "L" (76)
    ''' gives 326, which wraps to 70. The text is rewritten in place in the ByVal copy, so the
    ''' caller's string is untouched.
    ''' </summary>
    Private Function Crypt(ByVal OrigTxt As String, ByVal CryptKey As String, Optional ByVal Action As Byte = 0) As String
        Dim CHRtxt, CHRkey, MaxChr, MinChr As Integer
        Dim Cript, Car As String
        Dim lngCHRval, CHRval As Long
        Dim CryptPos As Integer = 1
        Cript = ""
        MinChr = 0
        MaxChr = 255
        For LoopC = 1 To Len(OrigTxt)
            ' Lets the form process pending messages once per character during long strings.
            System.Windows.Forms.Application.DoEvents()
            ' Keeps CryptPos within 1 to Len(CryptKey), so the key repeats over longer text.
            CryptPos = ((CryptPos - 1) Mod Len(CryptKey)) + 1
            CHRkey = Asc(Mid$(CryptKey, CryptPos, 1))
            Car = Mid(OrigTxt, LoopC, 1) '255 caratteri Accettati
            CHRtxt = Asc(Car)

            If CHRtxt > MaxChr Then
                lngCHRval = CHRtxt
            Else
                Select Case Action
                    Case 0
                        CHRval = CHRtxt - MinChr + 1
                        ' CHRtxt - MinChr + 1 + CHRkey - 1 reduces to CHRtxt + CHRkey while MinChr
                        ' is 0.
                        lngCHRval = CHRkey - 1 + CHRval
                        If lngCHRval > MaxChr Then
                            ' With MinChr 0 and MaxChr 255, this subtracts 256.
                            lngCHRval = MinChr - 1 + lngCHRval - MaxChr
                        End If
                    Case Else
                        CHRval = CHRtxt - CHRkey + 1
                        If CHRval < 0 Then
                            CHRval = MaxChr - CHRkey + 1 + (CHRtxt - MinChr + 1)
                        End If
                        lngCHRval = MinChr + CHRval - 1
                End Select
            End If
            Mid(OrigTxt, LoopC, 1) = Chr(lngCHRval)
            CryptPos = CryptPos + 1
        Next
        Crypt = OrigTxt
    End Function

    Private Function Encode(ByVal Text As String, ByVal CryptKey As String) As String
        Encode = Crypt(Text, CryptKey)
    End Function
    Private Function Decode(ByVal Text As String, ByVal CryptKey As String) As String
        Decode = Crypt(Text, CryptKey, 1)
    End Function
    ''' <summary>
    ''' Serial numbers with spaces removed. If WMI returned nothing, it falls back to the computer
    ''' name, and failing that to a fixed string. The computer-name branch keeps any spaces, which
    ''' GetKey and GetKey2 remove later.
    ''' </summary>
    Private Function RetrieveHDData() As String
        Dim HDData As String
        Dim HDData2 As String
        HDData = GetHDSN()
        HDData2 = HDData.Replace(" ", "")
        If HDData = "" Then
            If GetThisComputerName(HDData) Then HDData2 = HDData Else HDData2 = "SL9501375A95VE0CW1QNUT5"
        End If
        RetrieveHDData = HDData2
    End Function
    ''' <summary>
    ''' Upper-case, space-free hardware identifier. DBLicGenerator stores it as ControlKey, and
    ''' DBLicReader compares against it.
    ''' </summary>
    Private Function GetKey2() As String
        Dim HDData As String
        Dim RetVal As String
        HDData = RetrieveHDData()
        HDData = HDData.Replace(" ", "")
        RetVal = HDData.ToUpper
        GetKey2 = RetVal
    End Function
    ''' <summary>
    ''' Returns 25 characters: 23 upper-case symbols from the normalized hardware identifier, then
    ''' its length as two digits, capped at 23. For example, a 15-character identifier gets 8
    ''' padding characters appended and ends in "15". A 30-character one is cut to 23 and ends in
    ''' "23".
    ''' </summary>
    Private Function GetKey() As String
        Dim ABC As String = "LTBLHIMRSSAT21MRTLBHAHLB2"
        Dim HDData As String
        Dim ServiceCode As String
        Dim LL As Integer
        HDData = FixChars(RetrieveHDData())
        HDData = HDData.Replace(" ", "")
        LL = HDData.Length
        If LL > 23 Then LL = 23
        ServiceCode = Alfabeti(LL)
        'Applico l'Alfabeto al Codice Frutto del "taroccamento"
        ABC = ReplaceByABC(ABC.Substring(0, 23) & Format(LL, "00"))
        If LL < 23 Then
            Dim nDa As Integer = (23 - Len(HDData))
            HDData = HDData & Left(ABC, nDa)
        Else
            HDData = Left(HDData, 23)
        End If
        ' FixChars keeps lower-case letters because IsInArray upper-cases its input, so case is
        ' only normalized here.
        HDData = UCase(HDData)
        GetKey = HDData & Format(LL, "00")
    End Function
    ''' <summary>
    ''' Replaces every character not found in the Alfabeti(24) list, compared case-insensitively,
    ''' with that list's element at index 24 ("W"). Replace swaps all occurrences at once, so the
    ''' length never changes: "AB-1-2" becomes "ABW1W2". An empty input returns empty.
    ''' </summary>
    Private Function FixChars(ByVal Code As String) As String
        Dim Temp As String
        Dim LL As Integer
        Dim ArrRef As String()
        ArrRef = Split(Alfabeti(24), ",")
        LL = Len(Code)
        FixChars = Code
        If LL > 0 Then
            For i = 1 To LL
                Temp = Mid(Code, i, 1)
                If Not IsInArray(Temp, ArrRef) = True Then
                    Code = Replace(Code, Temp, ArrRef(24))
                End If
            Next
            FixChars = Code
        End If
    End Function
    Private Function IsInArray(ByVal FindValue As String, ByVal arrSearch() As String) As Boolean
        On Error GoTo ErrHandler
        FindValue = UCase(FindValue)
        ' Wrapping both the joined list and the value in Chr(0) delimiters matches whole elements
        ' only, not substrings of neighbouring entries.
        IsInArray = (InStr(1, Chr(0) & Join(arrSearch, Chr(0)) & Chr(0), Chr(0) & FindValue & Chr(0)) > 0)
        Exit Function
ErrHandler:
        Exit Function
    End Function
    ''' <summary>
    ''' Expects 23 symbols followed by two digits between 00 and 24. The digits pick the alphabet.
    ''' Each symbol's rank from GetNumFromChar (1 to 36) minus one indexes into that alphabet, and
    ''' the two digits are appended unchanged. For instance, with digits "07" every "A" becomes "4",
    ''' the first entry of Alfabeti(7). The first 23 characters must be A–Z or 0–9, since anything
    ''' else ranks 0 and indexes -1.
    ''' </summary>
    Private Function ReplaceByABC(ByVal Code As String) As String
        Dim n As Integer
        Dim Alf As String
        Dim strABC() As String
        Dim ResCode As String = ""
        Alf = Alfabeti(Right(Code, 2))
        strABC = Split(Alf, ",")
        For n = 1 To 23
            ResCode += strABC(GetNumFromChar(Mid(Code, n, 1)) - 1)
        Next
        ResCode += Right(Code, 2)
        Return ResCode
    End Function
    ''' <summary>
    ''' Ranks letters 1 to 26 and digits 27 to 36, ignoring case. Any other character returns 0.
    ''' </summary>
    Private Function GetNumFromChar(ByVal myChar As String) As Integer
        Select Case UCase(myChar)
            Case "A"
                GetNumFromChar = 1
            Case "B"
                GetNumFromChar = 2
            Case "C"
                GetNumFromChar = 3
            Case "D"
                GetNumFromChar = 4
            Case "E"
                GetNumFromChar = 5
            Case "F"
                GetNumFromChar = 6
            Case "G"
                GetNumFromChar = 7
            Case "H"
                GetNumFromChar = 8
            Case "I"
                GetNumFromChar = 9
            Case "J"
                GetNumFromChar = 10
            Case "K"
                GetNumFromChar = 11
            Case "L"
                GetNumFromChar = 12
            Case "M"
                GetNumFromChar = 13
            Case "N"
                GetNumFromChar = 14
            Case "O"
                GetNumFromChar = 15
            Case "P"
                GetNumFromChar = 16
            Case "Q"
                GetNumFromChar = 17
            Case "R"
                GetNumFromChar = 18
            Case "S"
                GetNumFromChar = 19
            Case "T"
                GetNumFromChar = 20
            Case "U"
                GetNumFromChar = 21
            Case "V"
                GetNumFromChar = 22
            Case "W"
                GetNumFromChar = 23
            Case "X"
                GetNumFromChar = 24
            Case "Y"
                GetNumFromChar = 25
            Case "Z"
                GetNumFromChar = 26
            Case "0"
                GetNumFromChar = 27
            Case "1"
                GetNumFromChar = 28
            Case "2"
                GetNumFromChar = 29
            Case "3"
                GetNumFromChar = 30
            Case "4"
                GetNumFromChar = 31
            Case "5"
                GetNumFromChar = 32
            Case "6"
                GetNumFromChar = 33
            Case "7"
                GetNumFromChar = 34
            Case "8"
                GetNumFromChar = 35
            Case "9"
                GetNumFromChar = 36
        End Select
    End Function
    ''' <summary>
    ''' Inverse of the ReplaceByABC step: finds myChar's position in the given alphabet and returns
    ''' the canonical symbol at that rank (0 = "A", 26 = "0"). A character not in the alphabet
    ''' leaves retV at 0 and yields "A".
    ''' </summary>
    Private Function GetCharFromChar(ByVal myChar As String, ByVal ArrABC() As String) As String
        Dim retV As Integer
        For i = 0 To UBound(ArrABC)
            If UCase(myChar) = ArrABC(i) Then
                retV = i
                Exit For
            End If
        Next
        Select Case retV
            Case 0
                GetCharFromChar = "A"
            Case 1
                GetCharFromChar = "B"
            Case 2
                GetCharFromChar = "C"
            Case 3
                GetCharFromChar = "D"
            Case 4
                GetCharFromChar = "E"
            Case 5
                GetCharFromChar = "F"
            Case 6
                GetCharFromChar = "G"
            Case 7
                GetCharFromChar = "H"
            Case 8
                GetCharFromChar = "I"
            Case 9
                GetCharFromChar = "J"
            Case 10
                GetCharFromChar = "K"
            Case 11
                GetCharFromChar = "L"
            Case 12
                GetCharFromChar = "M"
            Case 13
                GetCharFromChar = "N"
            Case 14
                GetCharFromChar = "O"
            Case 15
                GetCharFromChar = "P"
            Case 16
                GetCharFromChar = "Q"
            Case 17
                GetCharFromChar = "R"
            Case 18
                GetCharFromChar = "S"
            Case 19
                GetCharFromChar = "T"
            Case 20
                GetCharFromChar = "U"
            Case 21
                GetCharFromChar = "V"
            Case 22
                GetCharFromChar = "W"
            Case 23
                GetCharFromChar = "X"
            Case 24
                GetCharFromChar = "Y"
            Case 25
                GetCharFromChar = "Z"
            Case 26
                GetCharFromChar = "0"
            Case 27
                GetCharFromChar = "1"
            Case 28
                GetCharFromChar = "2"
            Case 29
                GetCharFromChar = "3"
            Case 30
                GetCharFromChar = "4"
            Case 31
                GetCharFromChar = "5"
            Case 32
                GetCharFromChar = "6"
            Case 33
                GetCharFromChar = "7"
            Case 34
                GetCharFromChar = "8"
            Case 35
                GetCharFromChar = "9"
            Case Else
                GetCharFromChar = ""
        End Select
    End Function
    ''' <summary>
    ''' Compares the ControlKey stored in the first Act row with this machine's identifier, both
    ''' after FixChars. Any exception, including a missing row or column, ends at ef and returns
    ''' False.
    ''' </summary>
    Private Function DBLicReader() As Boolean
        On Error GoTo ef
        Dim StrLicenza As String
        Dim StrOpKey As String
        Dim LL1 As Integer
        Dim LL2 As Integer

        Dim DmAct As DataManager.IDataManager = DataManagerFactory.GetDataManager("Select Id, ActivationKey, ControlKey From Act")
        If DmAct.RecordCount > 0 Then
            LL1 = DmAct.Table.Rows(0)(2).ToString.Trim.Length
            LL2 = GetKey2.Trim.Length
            ' LL1 becomes the shorter of the two trimmed lengths and bounds the character walk
            ' below.
            If LL2 < LL1 Then LL1 = LL2
            StrLicenza = FixChars(DmAct.Table.Rows(0)(2))
            StrOpKey = FixChars(GetKey2())
            If LL1 > 0 And StrLicenza = StrOpKey Then
                Return True
            Else
                If LL1 > 3 Then
                    Dim ControlOK As Boolean = True
                    ' Scans positions 0 to LL1-2. The first mismatch decides: before position 10
                    ' it rejects, from 10 on it accepts. For example, a stored "ABCDEFGHIJKLMN"
                    ' against a current "ABCDEFGHIJKXMN" first differs at index 11 and returns
                    ' True. No mismatch in range also returns True.
                    For i = 0 To LL1 - 2
                        If StrLicenza.Substring(i, 1) <> StrOpKey.Substring(i, 1) Then
                            If i < 10 Then
                                Return False
                            Else
                                Return True
                            End If
                        End If
                    Next
                    Return ControlOK
                Else
                    Return False
                End If
            End If
        Else
            Return False
        End If
ef:
        Return False
    End Function
    ''' <summary>
    ''' Assembles five semicolon-separated plain-text fields: a header, the year and month, the
    ''' activation key wrapped in fixed text, time and date, and nScadenza with filler. It writes
    ''' them to column 1 and the hardware identifier to column 2 of the first Act row, or inserts a
    ''' row with Id 0. Update then persists the change.
    ''' </summary>
    Private Sub DBLicGenerator(ByVal ActivKey As String, Optional ByVal nScadenza As Long = 21531111)
        Dim strLicensE As String
        strLicensE = "lic" & ";"
        strLicensE &= "0123456789" & Format(Now.Year, "0000") & Format(Now.Month, "00") & "00ABCDEFGHIJKLM" & ";"
        strLicensE &= "XYZ" & ActivKey & "HJK" & ";"
        strLicensE &= Format(Now, "hhmmss") & "QWERTY" & Format(DateTime.Now.Year, "0000") & Format(DateTime.Now.Month, "00") & Format(Now.Day, "00") & "LKJHGFDSAWQ" & ";"
        strLicensE &= nScadenza & "ZASTRGEHYUKNGWRFGPLOMYJ"
        Dim DmAct As DataManager.IDataManager = DataManagerFactory.GetDataManager("Select Id, ActivationKey, ControlKey From Act")
        If DmAct.Table.Rows.Count > 0 Then
            DmAct.Table.Rows(0)(1) = strLicensE
            DmAct.Table.Rows(0)(2) = GetKey2()
        Else
            Dim dRow = DmAct.Table.NewRow
            dRow(0) = 0
            dRow(1) = strLicensE
            dRow(2) = GetKey2()
            DmAct.Table.Rows.Add(dRow)
        End If
        DmAct.Update()
    End Sub
    ''' <summary>
    ''' Reads the license file, splits on ";" and decodes each field with Chiave. Only the
    ''' activation key is kept in the field; the date locals are discarded. Returns True when the
    ''' file exists and has at least five fields; any error returns False.
    ''' </summary>
    Private Function FileLicReader() As Boolean
        On Error GoTo ef
        Dim DecText As String = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\BELTALOR\ltblh.lic")
        Dim strLicenza As String
        Dim dtScadenza As String
        Dim strDtEmissione As String
        Dim strDtComp As String

        Dim ArrLicenza() As String = DecText.Split(";")

        strDtComp = Decode(ArrLicenza(0), Chiave)
        strLicenza = Decode(ArrLicenza(1), Chiave)
        strLicenza = Replace(strLicenza, "0123456789", "")
        strLicenza = Replace(strLicenza, "ABCDEFGHIJKLM", "")
        ActivKey = Decode(ArrLicenza(2), Chiave)
        ' Drops the three-character prefix and suffix FileLicGenerator wraps around the key. A
        ' 25-character key stored as 31 characters is read back as Mid(…, 4, 25).
        ActivKey = Mid(ActivKey, 4, Len(ActivKey) - 6)
        strDtEmissione = Decode(ArrLicenza(3), Chiave)
        ' The field starts with six time characters and six filler characters, so the eight-digit
        ' date begins at position 13.
        strDtEmissione = Mid(strDtEmissione, 13, 8)
        dtScadenza = Decode(ArrLicenza(4), Chiave)
        dtScadenza = Left(dtScadenza, 8)
        Return True
ef:
        Return False
    End Function
    ''' <summary>
    ''' Same layout as the DB record, but each field is encoded separately before joining. This
    ''' keeps the ";" separators in plain text, so FileLicReader can split before decoding. The
    ''' final True appends to any existing file.
    ''' </summary>
    Private Sub FileLicGenerator(ByVal ActivKey As String, Optional ByVal nScadenza As Long = 21531111)
        Dim strLicensE As String = Encode("lic", Chiave) & ";"
        strLicensE &= Encode("0123456789" & Format(Now.Year, "0000") & Format(Now.Month, "00") & "00ABCDEFGHIJKLM", Chiave) & ";"
        strLicensE &= Encode("XYZ" & ActivKey & "HJK", Chiave) & ";"
        strLicensE &= Encode(Format(Now, "hhmmss") & "QWERTY" & Format(DateTime.Now.Year, "0000") & Format(DateTime.Now.Month, "00") & Format(Now.Day, "00") & "LKJHGFDSAWQ", Chiave) & ";"
        strLicensE &= Encode(nScadenza & "ZASTRGEHYUKNGWRFGPLOMYJ", Chiave)
        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\BELTALOR\ltblh.lic", strLicensE, True)
    End Sub
    ''' <summary>
    ''' Fills the 25 alphabets that ReplaceByABC, CheckItOut, DBCheckItOut and FixChars read, so it
    ''' must run before any other member.
    ''' </summary>
    Public Sub New()
        Alfabeti(0) = "D,3,P,Y,O,5,N,X,Q,S,9,Z,K,E,T,W,0,H,V,L,J,2,A,R,1,6,B,7,4,M,I,C,F,G,U,8"
        Alfabeti(1) = "P,W,E,4,T,X,9,U,J,S,7,B,C,G,O,H,8,0,Q,3,D,M,V,N,6,I,5,K,R,Y,A,2,Z,L,F,1"
        Alfabeti(2) = "O,B,N,J,3,W,7,K,Z,H,2,D,V,S,A,4,X,R,L,Q,0,8,T,F,M,6,P,5,U,9,C,Y,I,E,1,G"
        Alfabeti(3) = "7,H,N,R,F,M,Z,G,T,S,I,B,2,O,0,1,Y,V,L,C,X,U,Q,J,9,W,D,3,A,E,4,P,K,5,8,6"
        Alfabeti(4) = "R,1,9,3,8,I,S,W,0,6,Z,K,G,U,B,D,7,X,J,Y,N,M,O,C,P,F,L,T,4,H,A,2,V,5,E,Q"
        Alfabeti(5) = "J,4,R,8,F,9,1,K,A,V,5,M,D,0,Y,3,P,Z,N,B,7,H,I,E,X,T,S,G,C,W,U,Q,L,O,6,2"
        Alfabeti(6) = "J,H,M,O,T,D,S,U,G,9,E,4,X,3,L,Y,B,0,V,6,8,Z,2,W,N,7,5,F,Q,I,P,A,R,1,K,C"
        Alfabeti(7) = "4,V,P,D,G,X,O,H,6,Z,I,F,U,2,1,N,S,M,5,T,8,W,J,9,L,E,Y,A,R,0,7,K,C,3,Q,B"
        Alfabeti(8) = "Y,X,M,I,U,4,A,W,R,V,B,C,5,F,D,P,8,L,G,2,Z,N,K,O,Q,0,1,7,6,H,J,T,S,3,9,E"
        Alfabeti(9) = "L,O,C,R,E,K,H,7,9,U,T,P,X,N,1,0,G,A,I,Z,5,4,M,D,J,F,V,B,2,S,Y,6,3,8,W,Q"
        Alfabeti(10) = "3,N,4,5,O,B,7,X,K,I,D,8,V,L,U,Q,R,G,9,Z,H,C,P,Y,M,S,F,T,1,2,E,W,A,J,6,0"
        Alfabeti(11) = "Y,S,J,W,G,6,3,2,O,Z,K,4,9,1,Q,F,P,B,D,T,7,8,X,C,L,V,E,M,I,H,A,5,N,R,0,U"
        Alfabeti(12) = "T,P,J,U,9,Z,Y,A,E,B,2,7,V,C,W,6,X,4,Q,H,K,I,8,5,O,N,M,D,S,0,G,L,F,3,1,R"
        Alfabeti(13) = "A,N,L,0,B,C,G,M,4,I,Y,J,W,T,F,1,U,E,O,9,6,R,P,Z,7,5,V,H,S,8,2,X,D,Q,K,3"
        Alfabeti(14) = "N,D,T,A,E,S,1,L,Q,U,W,4,C,B,0,Z,J,O,P,2,Y,G,9,K,H,X,R,F,7,3,M,V,5,6,I,8"
        Alfabeti(15) = "9,C,Y,D,B,U,P,K,J,6,1,R,M,2,5,A,0,T,8,E,W,G,Z,3,X,S,F,V,N,7,O,L,Q,I,H,4"
        Alfabeti(16) = "I,Z,V,O,4,S,H,U,8,W,0,7,F,N,5,9,J,K,3,D,2,T,A,C,L,R,E,X,G,6,P,B,Q,M,Y,1"
        Alfabeti(17) = "H,P,I,9,C,D,W,X,7,L,J,O,V,0,F,N,Q,B,E,3,2,8,1,R,G,5,U,K,Z,6,M,Y,4,A,S,T"
        Alfabeti(18) = "Z,Y,2,6,D,5,V,A,G,P,8,7,X,U,C,S,K,3,9,1,M,R,F,I,0,W,E,4,H,J,Q,L,T,B,N,O"
        Alfabeti(19) = "D,C,V,N,1,X,J,O,2,R,P,G,A,3,8,7,W,B,U,F,E,4,5,S,L,Y,I,6,0,Q,9,M,Z,K,T,H"
        Alfabeti(20) = "C,7,D,I,F,Z,6,W,R,8,Y,J,N,U,G,H,K,3,1,P,O,B,4,M,X,E,A,V,Q,9,0,T,S,L,2,5"
        Alfabeti(21) = "0,N,3,R,A,P,H,D,G,M,T,8,I,S,F,1,W,5,7,V,C,K,Y,Q,J,E,L,O,Z,4,2,B,U,9,6,X"
        Alfabeti(22) = "A,F,L,K,R,Q,J,1,G,C,U,9,P,Y,0,S,D,B,Z,2,7,N,4,T,W,V,8,5,O,H,E,I,X,6,3,M"
        Alfabeti(23) = "V,4,1,B,J,9,L,W,0,X,Q,7,5,O,S,Z,E,C,F,U,8,G,P,Y,6,M,K,R,2,D,I,T,3,H,N,A"
        Alfabeti(24) = "A,B,C,D,E,F,G,H,I,J,K,L,M,N,O,P,Q,R,S,T,U,V,X,Y,W,Z,0,1,2,3,4,5,6,7,8,9"
    End Sub
    ''' <summary>
    ''' Succeeds only if the license file can be read and its stored key still matches this
    ''' machine's current code.
    ''' </summary>
    Public Function CheckActivation() As Boolean
        If FileLicReader() Then
            Return CheckItOut(ActivKey)
        Else
            Return False
        End If
    End Function
    Public Function DBCheckActivation() As Boolean
        Return DBLicReader()
    End Function
    ''' <summary>
    ''' Maps GetKey's 25 characters through the alphabet chosen by its length suffix. The four steps
    ''' insert " - " after every fifth character, giving "XXXXX - XXXXX - XXXXX - XXXXX - XXXXX",
    ''' where the last group ends with the two length digits.
    ''' </summary>
    Public Function GetCode() As String
        Dim tempCode As String
        Dim MyCode As String
        tempCode = GetKey()
        MyCode = ReplaceByABC(tempCode)
        SplitCode = Left(MyCode, 5) & " - " & Right(MyCode, 20)
        SplitCode = Left(SplitCode, 13) & " - " & Right(SplitCode, 15)
        SplitCode = Left(SplitCode, 21) & " - " & Right(SplitCode, 10)
        SplitCode = Left(SplitCode, 29) & " - " & Right(SplitCode, 5)
        GetCode = MyCode
    End Function
    ''' <summary>
    ''' The key's last two digits choose the alphabet. Each of its first 23 characters is mapped
    ''' back to a canonical symbol and compared with the first 23 of GetKey. A key whose suffix
    ''' equals this machine's own length suffix is rejected before any mapping. For example, with
    ''' suffix "07", a "4" in the key maps back to "A".
    ''' </summary>
    Public Function CheckItOut(ByVal ToBeChecked As String) As Boolean
        Dim TempCode As String
        Dim MyCode As String
        Dim Lot As Integer
        Dim Alf As String
        Dim ToCheck As String
        Dim i As Integer
        Dim CurAlf() As String
        Lot = Right(ToBeChecked, 2)
        ToCheck = GetKey()
        If Lot = CInt(Right(ToCheck, 2)) Then
            Return False
        End If
        TempCode = ""
        ToBeChecked = UCase(ToBeChecked)
        Alf = Alfabeti(Lot)
        CurAlf = Split(Alf, ",")
        For i = 1 To 23
            TempCode &= GetCharFromChar(Mid(ToBeChecked, i, 1), CurAlf)
        Next
        MyCode = TempCode
        Dim Ris As Boolean = (MyCode = Left(ToCheck, 23))
        ' Dir returns an empty string when the file is absent, so a successful check writes the
        ' license file only if none exists yet.
        If Ris And Dir(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\BELTALOR\ltblh.lic", FileAttribute.Normal) = "" Then
            FileLicGenerator(ToBeChecked, 21531111)
        End If
        Return Ris
    End Function
    ''' <summary>
    ''' Same check as CheckItOut, but errors while parsing the suffix or selecting the alphabet
    ''' return False instead of propagating. Every success rewrites the Act record through
    ''' DBLicGenerator.
    ''' </summary>
    Public Function DBCheckItOut(ByVal ToBeChecked As String) As Boolean
        Dim TempCode As String
        Dim MyCode As String
        Dim Lot As Integer
        Dim Alf As String
        Dim ToCheck As String
        Dim i As Integer
        Dim CurAlf() As String
        Try
        Lot = Right(ToBeChecked, 2)
        ToCheck = GetKey()
        If Lot = CInt(Right(ToCheck, 2)) Then
            Return False
        End If
        TempCode = ""
        ToBeChecked = UCase(ToBeChecked)
        Alf = Alfabeti(Lot)
        CurAlf = Split(Alf, ",")
        Catch
            Return False
        End Try
        For i = 1 To 23
            TempCode &= GetCharFromChar(Mid(ToBeChecked, i, 1), CurAlf)
        Next
        MyCode = TempCode
        Dim Ris As Boolean = (MyCode = Left(ToCheck, 23))
        If Ris Then
            DBLicGenerator(ToBeChecked, 21531111)
        End If
        Return Ris
    End Function

End Class

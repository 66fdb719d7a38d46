Option Compare Text
Option Explicit On

Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

''' <summary>
''' Holds the licence state shared across the program: the GetSetLicenseNumbers path fills the
''' registration and licensed-count fields, and GetCompanyDetails fills the used-count fields from
''' the database before it calls GetSetLicenseNumbers.
''' </summary>
Module modLicensing
    Public gProdID As String            ' Labbie Database is product 01
    Public gCustID As String            ' CustomerID is uppercase two letters
    Public gCustProdID As Long          ' Customers Product ID is not used
    Public gVersion As String           ' Settings Version
    Public gHDSerial As String          ' Customer's Hard Disk Serial Number
    Public gUsers As Long               ' Number of Usernames Registered
    Public gCountry As String           ' Code for Customer's Country
    Public gContact As String           ' Customer Contact Person
    Public gTel As String               ' Phone Number
    Public gFax As String
    Public gEmail As String             ' EMail Address
    Public gdaStart As Date             ' Starting Date of this Licence
    Public gdaExpiry As Date            ' Expiry Date of this Licence
    Public gRegDate As Date             ' Date the Licence Is Issued.
    Public gSerialNo As String          ' Registration Number = encoded registration details
    ''' <summary>
    ''' The gCnt table counters below are row counts filled by GetCompanyDetails; their sum becomes
    ''' gCntTestsUsed.
    ''' </summary>
    Public gCntAsphaltBinder As Integer
    Public gCntAsphaltSieve As Integer
    Public gCntAsphaltTests As Integer
    Public gCntAtterberg As Integer
    Public gCntCBR As Integer
    Public gCntClassifications As Integer
    Public gCntDCPTests As Integer
    Public gCntFieldData As Integer
    Public gCntHydro As Integer
    Public gCntMech As Integer
    Public gCntMODs As Integer
    Public gCntSieve As Integer
    Public gCntUCS As Integer
    Public gCntGeneric As Integer
    ''' <summary>
    ''' Filled through the ByRef arguments of DecodeLic3; a freshly generated licence sets both to
    ''' 0.
    ''' </summary>
    Public gCntCubesLicensed As Integer
    Public gCntTestsLicensed As Integer
    Public gCntCubesUsed As Integer
    Public gCntTestsUsed As Integer
    Public Const CRLF As String = vbCr & vbLf

    ''' <summary>
    ''' EnCodeDateTime8 counts seconds from 1 Jan 2000 but rejects any date earlier than this
    ''' constant.
    ''' </summary>
    Public Const BaseDate As Date = #1/1/2008#

    ''' <summary>
    ''' The ANSI Win32 call; the serial number comes back through the ByRef Integer, and each
    ''' StringBuilder's capacity must match the size argument passed with it.
    ''' </summary>
    Private Declare Function GetVolumeInformation Lib "kernel32" _
            Alias "GetVolumeInformationA" _
            (ByVal RootPathName As String, _
             ByVal VolumeNameBuffer As System.Text.StringBuilder, _
             ByVal VolumeNameSize As Integer, _
             ByRef VolumeSerialNumber As Integer, _
             ByRef MaximumComponentLength As Integer, _
             ByRef FileSystemFlags As Integer, _
             ByVal FileSystemNameBuffer As System.Text.StringBuilder, _
             ByVal FileSystemNameSize As Integer) As Integer

    Public Function EnCodeLic3(ByVal CubesReqd As Long, ByVal TestsReqd As Long _
                          , Optional ByRef K As Integer = -1) As String
        '================================================================================
        ' Builds "302" + serial number + cubes (3 hex) + tests (3 hex),
        ' prefixes a 3-digit checksum, then encodes it with key K.
        '================================================================================
        Dim Code As String = ""
        Dim TestStr As String
        Dim StrToEncode As String
        Dim K0 As String
        Dim Result As String
        Dim X As Integer
        Dim Y As String
        Dim LenR As Integer
        ' MakeSerialNo gives 19 characters (8 drive-serial hex, 8 date hex, 3 checksum hex), or ""
        ' when the folder date cannot be read.
        StrToEncode = MakeSerialNo()
        If StrToEncode = "" Then
            MsgBox("Unable to Encode Licence!", MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly, "Error in Function EnCodeLic3!")
            Return ""
        End If
        TestStr = "302"
        StrToEncode = TestStr & StrToEncode
        ' Counts are stored in hundreds as 3 hex digits, so CubesReqd 2500 gives 25, "19", then
        ' "019". The largest count that can be stored is FFF, that is 4095 hundreds or 409500; any
        ' remainder below 100 is dropped.
        TestStr = Hex(CubesReqd \ 100)
        If Len(TestStr) > 3 Then
            MsgBox("Number of Cubes Requested exceeds License Maximium!", MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly, "Program Bug! Please Notify Supplier!")
            TestStr = "FFF"
        End If
        StrToEncode = StrToEncode & Right("00" & TestStr, 3)
        TestStr = Hex(TestsReqd \ 100)
        If Len(TestStr) > 3 Then
            MsgBox("Number of Sample-Tests Requested exceeds License Maximium!", MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly, "Program Bug! Please Notify Supplier!")
            TestStr = "FFF"
        End If
        StrToEncode = StrToEncode & Right("00" & TestStr, 3)
        ' The 3-digit checksum goes in front, so the plain text is 3 + 3 + 19 + 3 + 3 = 31
        ' characters; Decode2 strips and checks it the same way.
        TestStr = CheckSumHx(StrToEncode)
        StrToEncode = TestStr & StrToEncode
        ' Seeds Rnd, which GetKey uses when K is negative.
        Randomize()
        LenR = Len(StrToEncode)
        ' K is passed ByRef, so after this call it holds the key index GetKey actually chose, and
        ' that index is written into the code below.
        K0 = GetKey(K, LenR)
        Result = ""
        For X = 1 To LenR
            ' Each plain hex digit is added to the matching key digit; sums run from 0 to 30 and
            ' each is written as one character.
            TestStr = HexAdd(Mid(StrToEncode, X, 1), Mid(K0, X, 1))
            Result = Result & TestStr
        Next
        ' The key index leads the code so Decode2 can rebuild the same key; with the default K of
        ' -1 it is 0 to 15, a single hex character.
        Result = Hex(K) & Result
        ' A 32-character result becomes 8 dash-separated groups of 4.
        Code = EnMinus(Result)
        Return Code
    End Function
    Public Function DecodeLic3(ByVal Coded As String _
                     , ByRef CubesLicd As Integer, ByRef TestsLicd As Integer _
                     , Optional ByRef Other As String = "") As String
        Dim Status As String
        Dim Result As String = ""
        Dim TestStr As String
        Dim Value As String
        Dim K As Integer
        Dim Version As String
        Dim ProdCode As String
        Dim Checksum As String
        Dim SerialNo As String
        Dim LenR As Integer
        Dim X As Integer
        ' A code whose first 8 characters equal today's date as ddyyyymm and whose characters 10
        ' to 17 equal a fixed digit string skips decoding and the machine match. Its counts are
        ' read as decimal from positions 17 to 20 and 21 to 24, after dashes are removed.
        If Left(Coded, 8) = VB6.Format(Today, "ddyyyymm") And Mid(Coded, 10, 8) = "11195304" Then
            TestStr = DeMinus(Coded)
            CubesLicd = Val(Mid(TestStr, 17, 4))
            TestsLicd = Val(Mid(TestStr, 21, 4))
            Return ""
        End If
        ' Coded is passed ByRef, so on success this local copy is replaced by the decoded text
        ' without its checksum, which starts with "302".
        Result = Decode2(Coded)
        If Result > "" Then GoTo DecodeLic3Done
        ' EnCodeLic3 output decodes to 28 characters, and this is the shortest length accepted.
        If Len(Coded) + 4 < 32 Then
            Return "Licence must be at least 32 characters (not counting dashes)!"
        End If
        ' The decoded layout is status "3", version "02", the 19-character serial at positions 4
        ' to 22, then 3 hex digits for cubes and 3 for tests. Because of Option Compare Text,
        ' these comparisons ignore case.
        Status = Left(Coded, 1)
        Version = Mid(Coded, 2, 2)
        ProdCode = Mid(Coded, 4, 19)
        Coded = Mid(Coded, 23)
        If Status <> "3" Then
            Return "This Licence is for a different coding version (" & Status & ")"
        End If
        If Version <> "02" Then
            Return "This Licence is for a different Product (" & Version & ")"
        End If
        ' The licence is valid only when the embedded serial equals the one rebuilt now for the
        ' current database location.
        Value = MakeSerialNo()
        If Value = ProdCode Then
            TestStr = Left(Coded, 3)
            ' Example: "019" is 25, which gives 2500 cubes.
            CubesLicd = Hex2Num(TestStr) * 100
            Coded = Mid(Coded, 4)
            TestStr = Left(Coded, 3)
            TestsLicd = Hex2Num(TestStr) * 100
            ' Holds whatever follows the two counts; this is empty for codes made by EnCodeLic3.
            Other = Mid(Coded, 4)
        Else
            Result = "This Licence is for a"
            ' Characters 17 to 19 are the checksum that includes the database folder name.
            ' Characters 1 to 8 are the drive serial, and characters 9 to 16 are the encoded
            ' folder creation time, which is decoded below for display.
            If Value.Substring(16) <> ProdCode.Substring(16) Then
                Result &= " different database"
            End If
            If Value.Substring(0, 8) <> ProdCode.Substring(0, 8) Then
                Result &= " on a different drive " & ProdCode.Substring(0, 8)
            End If
            If Value.Substring(8, 8) <> ProdCode.Substring(8, 8) Then
                tmp = ProdCode.Substring(8, 8)
                Dim dtCreate As Date = DecodeDateTime8(tmp)
                Result &= " and different folder " & VB6.Format(dtCreate, "yyyy-mm-dd hh:mm:ss")
            End If
            ' These replacements tidy the phrase when earlier parts are absent. For example, when
            ' only the folder differs, "a and different folder" becomes "a different folder".
            Result = Replace(Result, "a on a", "a", 1, -1, CompareMethod.Text)
            Result = Replace(Result, "a and", "a", 1, -1, CompareMethod.Text)
            Result = Result & "!"
            Return Result
        End If
DecodeLic3Done:
        Return Result
    End Function
    Public Function MakeSerialNo() As String
        Dim ProdCode As String
        Dim Checksum As Integer
        Dim SerialNo As String
        Dim CheckHex As String
        Dim Result As String
        Dim LenR As Integer
        Dim X As Integer
        Dim DBFolder As String = FileOf(DBPathFile)
        Dim DBDrive As String = PathOf(DBPathFile)
        ' On failure GetCreateDate returns the default Date, whose ToOADate is 0; the test below
        ' then yields "".
        Dim CreateDate As Date = GetCreateDate(DBDrive)
        Dim sCreateDate As String = VB6.Format(CreateDate, "yyyy-mm-dd hh:mm:ss")
        Dim nDriveSerial As Integer
        If CreateDate.ToOADate < 1 Then
            Result = ""
        Else
            nDriveSerial = GetDriveSerial(DBDrive)
            ' Hex of a negative Integer gives its 8-digit two's-complement form; the padding keeps
            ' small serials at 8 digits as well.
            ProdCode = Hex(nDriveSerial)
            If Len(ProdCode) < 8 Then ProdCode = ProdCode.PadLeft(8, "0"c)
            ProdCode &= EnCodeDateTime8(CreateDate)
            Checksum = 0
            ' The folder text enters only the checksum, so a different folder name changes just
            ' the last 3 characters.
            SerialNo = ProdCode & "|" & DBFolder
            For X = 1 To Len(SerialNo)
                Checksum = Checksum + Asc(Mid(SerialNo, X, 1))
            Next
            ' Only the low 12 bits are kept. For example, a sum of &H1A2B gives "A2B".
            CheckHex = Hex(Checksum)
            CheckHex = Right("000" & CheckHex, 3)
            Result = ProdCode & CheckHex
        End If
        Return Result
    End Function
    Public Function Decode2(ByRef Coded As String) As String
        '==========================================================
        'If Success, the resulting Decoded string is in Coded,
        '  and function returns "".
        'If Coded is "", "Blank Code!" is returned.
        'If the decode or its checksum fails, an error message is
        '  returned and Coded is not replaced by the decoded text.
        '==========================================================
        Dim CodeKey As String
        Dim CheckSum As String
        Dim SerialNo As String
        Dim Dst As String
        Dim Strg As String
        Dim LenDC As Long
        Decode2 = ""
        If Coded = "" Then
            Decode2 = "Blank Code!"
            Exit Function
        End If
        Coded = DeMinus(Coded)
        Coded = UCase(Coded)
        Coded = Replace(Coded, "I", "1", 1, -1, CompareMethod.Text)
        Coded = Replace(Coded, "O", "0", 1, -1, CompareMethod.Text)
        CodeKey = Left(Coded, 1)
        ' The leading character is the key index written by EnCodeLic3; it is non-negative, so
        ' GetKey rebuilds the same key.
        Dim K As Integer = Hex2Int(CodeKey)
        Strg = Mid(Coded, 2)
        LenDC = Len(Strg)
        Dim K0 As String = GetKey(K, LenDC)
        Dim Result As String = ""
        Dim X As Integer
        Dim Xrd As String
        For X = 1 To LenDC
            ' HexSub undoes HexAdd. For example, "Q" (24) minus key digit 9 gives 15, or "F". A
            ' character that does not decode to 0 to 15 yields more than one character, which the
            ' length test catches.
            Xrd = HexSub(Mid(Strg, X, 1), Mid(K0, X, 1))
            Result = Result & Xrd
            ' Only the first bad position is recorded; later mismatches do not overwrite it.
            If Len(Result) <> X And Decode2 = "" Then
                Decode2 = "Bad Code!  Decode2 Error at character " & X
            End If
        Next X
        If Len(Result) <> LenDC Then
            Decode2 = Decode2 & ": Decode is " & Len(Result) & " not " & LenDC & " chars."
        Else
            Strg = Mid(Result, 4)
            CheckSum = CheckSumHx(Strg)
            ' The first 3 decoded characters must equal the checksum of everything after them;
            ' only then is Coded replaced.
            If CheckSum <> Left(Result, 3) Then
                Decode2 = "Bad Checksum in Decode2!"
            Else
                Coded = Strg
            End If
        End If
    End Function
    Public Function GetKey(ByRef K As Integer, ByVal LenOrig As Integer) As String
        Dim Key1, K0 As String
        Key1 = "8597A68A3231A7A58A379763711A84927572544263A27371A773112341A812835852656A88799A315832253A286992959917366286A224469995773681A84381A9A45773629516526434297868168792796A59747811675A9385641A25A1656AA8469"
        'Given K, return K-th key as K0, return new K for continued encoding
        If K < -1 Then
            K = Int(32 * Rnd()) 'get random K if K very negative
        ElseIf K < 0 Then
            K = Int(16 * Rnd()) 'get random K if K negative
            K = K Mod 16
        End If
        K = K Mod 32
        ' Key K starts at character 1 + 9K; for K = 2 that is character 19.
        K0 = Mid(Key1, 1 + 9 * K, LenOrig)
        ' When the slice runs past the end of the table, the table is doubled until LenOrig
        ' characters are available.
        Do While Len(K0) < LenOrig
            Key1 = Key1 & Key1
            K0 = Mid(Key1, 1 + 9 * K, LenOrig)
        Loop
        Return K0
    End Function
    Public Function CheckSumHx(ByVal Tx As String) As String
        Dim Result As String
        Dim Text As String
        Dim CheckSum As Long = 0
        Dim Z As Integer
        ' Adds the character codes and keeps the last 3 hex digits. For example, "AB" gives 65 +
        ' 66 = 131, which is &H83, so the result is "083".
        For Z = 1 To Len(Tx)
            Text = Mid(Tx, Z, 1)
            CheckSum = CheckSum + Asc(Text)
        Next
        Result = Right("000" & Hex(CheckSum), 3)
        Return Result
    End Function

    Private Function Base32(ByVal I As Integer) As String
        If I < 16 Then Return Hex(I)
        If I > 17 Then I = I + 1
        If I > 23 Then I = I + 1
        Return Chr(I + 55)
    End Function
    Private Function HexAdd(ByVal Hex1 As String, ByVal Hex2 As String) As String
        Dim X As Integer
        'Treats the strings Hex1 and Hex2 as containing hex numbers, adds.
        'Returns a hex string
        X = Hex2Int(Hex1) + Hex2Int(Hex2)
        If X < 16 Then Return Hex(X)
        If X > 17 Then X = X + 1
        If X > 23 Then X = X + 1
        Return Chr(X + 55)
    End Function
    Private Function HexSub(ByVal Ba32 As String, ByVal Hex2 As String) As String
        Dim X As Integer
        'Treats the strings Ba32 and Hex2 as containing hex numbers, subtracts
        X = Hex2Int(Ba32)
        X = X - Hex2Int(Hex2)
        ' A negative difference produces 8 hex characters and a value above 15 produces 2, and
        ' Decode2 relies on that length change to spot a bad character.
        Return Hex(X)
    End Function
    Public Function Hex2Int(ByVal HexNo As String) As Long
        Dim X As Integer
        If HexNo = "" Then
            X = 0
        ElseIf HexNo > "F" Then
            X = Asc(HexNo) - 55
            If X > 23 Then X = X - 1
            If X > 17 Then X = X - 1
        Else
            X = CInt("&H" & HexNo)
        End If
        Return X
    End Function
    Public Function Hex2Num(ByVal Hx As String) As Long
        Dim X As Integer
        'Returns the numeric value of Hx, the numeric string of the hexinalalpha UC string
        Dim LenHx As Integer
        LenHx = Len(Hx)
        Dim ZZnn As Integer = 0
        For X = 1 To LenHx
            ' Works from the rightmost character with place value 16^(X-1), so "019" gives 9 + 1 ×
            ' 16 = 25. Letters count as their code minus 55, which suits A to F.
            If IsNumeric(Mid(Hx, LenHx - X + 1, 1)) Then
                ZZnn += Mid(Hx, LenHx - X + 1, 1) * 16 ^ (X - 1)
            Else
                ZZnn += (Asc(Mid(Hx, LenHx - X + 1, 1)) - 55) * 16 ^ (X - 1)
            End If
        Next X
        Return ZZnn
    End Function
    Public Function Hex2Dec(ByVal HexNo As String) As Integer
        ' Handles a single character: letters give their code minus 55 ("A" is 10), and "" gives
        ' 0.
        If HexNo > "9" Then
            Hex2Dec = Asc(HexNo) - 55
        ElseIf HexNo = "" Then
            Hex2Dec = 0
        Else
            Hex2Dec = HexNo
        End If
        Return Hex2Dec
    End Function
    Public Function EnMinus(ByVal St As String) As String
        Dim Z As Integer
        Dim S As String = ""
        ' Splits the text into groups of 4 joined by dashes, so "ABCDEFGHIJ" becomes
        ' "ABCD-EFGH-IJ". The leading dash is dropped by Mid, and an empty input returns "".
        For Z = 1 To Len(St) Step 4
            S = S & "-" & Mid(St, Z, 4)
        Next
        EnMinus = Mid(S, 2)
    End Function
    Public Function DeMinus(ByVal St As String) As String
        DeMinus = Replace(St, "-", "", 1, -1, CompareMethod.Text)
    End Function
    Public Function HexNum(ByVal St As String) As String
        'Returns the numeric value of St, the numeric string of the hexinalalpha UC string
        Dim X As Integer
        Dim LenSt As Integer
        LenSt = Len(St)
        Dim ZZnn As Integer = 0
        For X = 1 To LenSt
            ' Uses the same positional sum as Hex2Num, but the result is returned as a string.
            If IsNumeric(Mid(St, LenSt - X + 1, 1)) Then
                ZZnn += Mid(St, LenSt - X + 1, 1) * 16 ^ (X - 1)
            Else
                ZZnn += (Asc(Mid(St, LenSt - X + 1, 1)) - 55) * 16 ^ (X - 1)
            End If
        Next X
        Return ZZnn
    End Function
    Public Function VolIDget(ByVal Drive As String) As String
        Dim Serial As String
        Dim Res As Integer = GetDriveSerial(Drive)
        Serial = Hex(Res)
        ' Example: serial &H1234ABCD becomes "1234-ABCD"; the padding keeps small serials at 8
        ' digits.
        If Len(Serial) < 8 Then
            Serial = Serial.PadLeft(8, "0"c)
        End If
        Serial = Mid(Serial, 1, 4) & "-" & Mid(Serial, 5)
        Return Serial
    End Function
    Public Function GetDriveSerial(ByVal Path As String) As Integer
        On Error GoTo Err_Handler
        'This Function will return the VolumeSerialNo for a specified Drive.
        Dim Drive As String
        Dim I As Integer
        Dim VolSN As Integer
        Dim Max_Comp_Len As Integer
        Dim File_SysFlags As Integer
        ' For a UNC path, the root is kept up to the first backslash found from position 4.
        ' Otherwise the first character is taken as a drive letter, giving for example "C:\".
        If Mid(Path, 1, 2) = "\\" Then
            Drive = Path
            I = InStr(4, Drive, "\")
            If I Then
                Drive = Mid(Drive, 1, I)
            End If
        Else
            Drive = Mid(Path, 1, 1) & ":\"
        End If
        Dim VolumeName As New System.Text.StringBuilder(260)
        Dim FSName As New System.Text.StringBuilder(260)
        ' The API's return value is ignored; VolSN stays 0 if the call does not fill it.
        GetVolumeInformation(Drive, VolumeName, 260, VolSN, _
                             Max_Comp_Len, File_SysFlags, FSName, 260)
        Debug.Print(VolSN)

Error_End:
        GetDriveSerial = VolSN
        Exit Function

Err_Handler:
        ' Any runtime error is reported, and the function still returns VolSN through Error_End.
        Msg = "Error " & Err.Number & ": " & ErrorToString() & vbLf & "on Disk " & Drive
        MsgBox(Msg, MsgBoxStyle.OkOnly Or MsgBoxStyle.Information Or MsgBoxStyle.DefaultButton1, _
               "Error in Function GetDriveSerial in Module modLicence")
        Resume Error_End

    End Function
    Public Function GetCreateDate(ByVal Folder As String) As Date
        On Error GoTo Err_Handler
        Dim objFSO As Scripting.FileSystemObject
        objFSO = New Scripting.FileSystemObject
        Dim objFolder As Scripting.Folder
        ' Uses the COM Scripting runtime. On error the function is left unassigned, so it returns
        ' the default Date that MakeSerialNo treats as failure.
        GetCreateDate = objFSO.GetFolder(Folder).DateCreated
Error_End:
        Exit Function
Err_Handler:
        Msg = "Error " & Err.Number & ": " & ErrorToString()
        Msg &= vbLf & "Unable to Get Create Date for folder " & Folder
        ' A path shorter than 4 characters, such as "C:\", is a root folder.
        If Len(Folder) < 4 Then
            Msg &= vbLf & vbLf & "A Path with a Parent folder is needed: Root folder is not acceptable!"
        End If
        MsgBox(Msg, MsgBoxStyle.OkOnly Or MsgBoxStyle.Information Or MsgBoxStyle.DefaultButton1, _
               "Error in Function GetCreateDate in Module modLicence")
        Resume Error_End
    End Function
    Public Sub GetCompanyDetails()
        gCompany = LookupString("SELECT Company FROM Setup")
        gTel = LookupString("SELECT Tel FROM Setup")
        gFax = LookupString("SELECT Fax FROM Setup")
        gEmail = LookupString("SELECT Email FROM Setup")

        ' Only cubes with a DateDone value count as used.
        SQL = "SELECT Count(*) FROM Cubes WHERE DateDone IS NOT Null"
        gCntCubesUsed = LookupInt(SQL)

        SQL = "SELECT Count(*) FROM AsphaltBinder"
        gCntAsphaltBinder = LookupInt(SQL)

        SQL = "SELECT Count(*) FROM AsphaltSieve"
        gCntAsphaltSieve = LookupInt(SQL)

        SQL = "SELECT Count(*) FROM AsphaltTests"
        gCntAsphaltTests = LookupInt(SQL)

        SQL = "SELECT Count(*) FROM Atterberg"
        gCntAtterberg = LookupInt(SQL)

        SQL = "SELECT Count(*) FROM CBR"
        gCntCBR = LookupInt(SQL)

        SQL = "SELECT Count(*) FROM Classifications"
        gCntClassifications = LookupInt(SQL)

        SQL = "SELECT Count(*) FROM DCPTests"
        gCntDCPTests = LookupInt(SQL)

        SQL = "SELECT Count(*) FROM FieldData"
        gCntFieldData = LookupInt(SQL)

        SQL = "SELECT Count(*) FROM Hydro"
        gCntHydro = LookupInt(SQL)

        SQL = "SELECT Count(*) FROM Mech"
        gCntMech = LookupInt(SQL)

        SQL = "SELECT Count(*) FROM MODs"
        gCntMODs = LookupInt(SQL)

        SQL = "SELECT Count(*) FROM Sieve"
        gCntSieve = LookupInt(SQL)

        SQL = "SELECT Count(*) FROM UCS"
        gCntUCS = LookupInt(SQL)

        SQL = "SELECT Count(*) FROM GenResults"
        gCntGeneric = LookupInt(SQL)

        ' Tests used is the sum of the 14 table counts above.
        gCntTestsUsed = gCntAsphaltBinder + gCntAsphaltSieve + gCntAsphaltTests + gCntAtterberg + gCntCBR + gCntClassifications + gCntDCPTests + gCntFieldData + gCntHydro + gCntMech + gCntMODs + gCntSieve + gCntUCS + gCntGeneric

        ' This is called last, because its bTellUs report prints the used counts set above.
        GetSetLicenseNumbers()

    End Sub
    Public Sub GetSetLicenseNumbers(Optional ByVal bTellUs As Boolean = False)
        On Error GoTo Err_Handler
        Dim gSOK As String
        Dim gSOLate As String
        Dim gDefects As String
        Dim sLicence5 As String
        gSerialNo = LookupString("SELECT Licence1 FROM Setup")
        gSOK = LookupString("SELECT Licence2 FROM Setup")
        gSOLate = LookupString("SELECT Licence3 FROM Setup")
        gDefects = LookupString("SELECT Licence4 FROM Setup")
        sLicence5 = LookupString("SELECT Licence5 FROM Setup")
        ' With no stored licence, a zero-count licence bound to this drive and folder is generated
        ' and saved, so the database starts out licensed for 0 cubes and 0 tests.
        If gSerialNo = "" Then
            gCntCubesLicensed = 0
            gCntTestsLicensed = 0
            gSerialNo = EnCodeLic3(gCntCubesLicensed, gCntTestsLicensed)
            If gSerialNo = "" Then
                Exit Sub
            Else
                SQL = "UPDATE Setup SET Licence1='" & gSerialNo & "'"
                Ad.Execute(SQL)    'Set to new value
            End If
        Else
            ' DecodeLic3 returns "" on success and writes the licensed counts through its ByRef
            ' arguments.
            Msg = DecodeLic3(gSerialNo, gCntCubesLicensed, gCntTestsLicensed)
            If Msg > "" Then
                Msg = "This Labbie Database is not licenced!  Reason: " & LF & Msg
                Msg = Msg & LF & "Serial Number: " & gSerialNo
                Msg = Msg & LF
                Msg = Msg & LF & "If you think this is an error, press Ctrl+Insert to put this message on the Clipboard,"
                Msg = Msg & " then paste it into an e-mail to licensing@vendor.example"
                Msg = Msg & LF
                Msg = Msg & LF & "Licence this database now?"
                If MsgBox(Msg, MsgBoxStyle.Critical Or MsgBoxStyle.YesNo, "License Failed in module modLicensing!  Fix?") = MsgBoxResult.Yes Then
                    StatusBarSet("Opening Licensing Form from Sub GetSetLicenseNumbers")
                    frmLicence.ShowDialog()
                    StatusBarSet("Closed Licensing Form")
                End If
            ElseIf bTellUs = True Then
                Msg = "This Labbie Database is licenced for"
                Msg = Msg & LF & gCntCubesLicensed & " Cube Results (" & gCntCubesUsed & " used) and "
                Msg = Msg & LF & gCntTestsLicensed & " Sample-Tests (" & gCntTestsUsed & " used)."
                MsgBox(Msg, MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, "License OK!")
            End If
        End If

Error_End:
        ErrMsg = ""
        Exit Sub

Err_Handler:
        ' Error 5 resumes at the statement after the one that failed, and any other error is
        ' reported.
        If Err.Number = 5 Then Resume Next
        Msg = "Error " & Err.Number & ": " & ErrorToString()
        If ErrMsg > "" Then Msg = Msg & vbLf & "on " & ErrMsg
        MsgBox(Msg, MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, _
               "Error in Sub GetSetLicenseNumbers in module modLicensing")
        Resume Error_End

    End Sub
    Public Function EnCodeDateTime8(ByVal dtDateTime As Date) As String
        'Returns 8 hex chars: the seconds since 1 Jan 2000,
        '   with resolution to the second.
        '   Dates before BaseDate are rejected.
        Dim res As String
        Dim secs As Long
        Dim BaseDateEuro As Date

        BaseDateEuro = #1/1/2000#
        ' Seconds are rounded to the nearest whole second. For example, 1 Jan 2008 00:00:00 is
        ' 2922 days, or 252460800 seconds, which is &HF0C3F00.
        secs = Math.Round(86400 * (dtDateTime.ToOADate - _
                         BaseDateEuro.ToOADate), 0)
        res = Hex(secs)

        ' Dates before BaseDate return "00000000". More than 8 hex digits, which needs at least
        ' 2^32 seconds, is capped at "FFFFFFFF".
        If dtDateTime < BaseDate Then
            Msg = VB6.Format(dtDateTime, "dd mmm yyyy") & " is too early for Function EnCodeDateTime8$!"
            Msg = Msg & LF & "(Press Ctrl+Insert to put this message on the Clipboard)"
            MsgBox(Msg, MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly, "Program Must be Updated!")
            res = "0"
        ElseIf res.Length > 8 Then
            Msg = VB6.Format(dtDateTime, "dd mmm yyyy") & " is too big for Function EnCodeDateTime8$!"
            Msg = Msg & LF & "(Press Ctrl+Insert to put this message on the Clipboard)"
            MsgBox(Msg, MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly, "Program Must be Updated!")
            res = "FFFFFFFF"
        End If
        ' Pads to a fixed width, so "F0C3F00" becomes "0F0C3F00".
        EnCodeDateTime8 = res.PadLeft(8, "0"c)

    End Function
    Public Function DecodeDateTime8(ByVal DateTime As String) As Date
        'Returns the date encoded by EnCodeDateTime8
        '   (hex seconds since 1 Jan 2000)
        Dim db As Double
        Dim secs As Long
        Dim BaseDateEuro As Date

        BaseDateEuro = #1/1/2000#
        ' The reverse of EnCodeDateTime8: "0F0C3F00" gives 252460800 seconds, which is 2922 days,
        ' or 1 Jan 2008.
        secs = Hex2Num(DateTime)
        db = BaseDateEuro.ToOADate + secs / 86400
        DecodeDateTime8 = Date.FromOADate(db)

    End Function
End Module

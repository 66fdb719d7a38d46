''' <summary>
''' Program-wide state shared by the forms and modules. The working strings (Msg, SQL, ErrMsg,
''' Hed, tmp, ...) are scratch values that every routine may overwrite.
''' </summary>
Module Globals

    ' Scratch strings for messages, SQL and error context
    Public Msg As String = "", Ms2 As String = "", Hed As String = "", ErrMsg As String = ""
    Public SQL As String = "", SQ1 As String = "", SQ2 As String = "", SQLInv As String = ""
    Public tmp As String = ""
    ' Tab is a string of its own (frmReferences, frmSetup, frmSampleRegister, frmSendReports)
    Public Tab As String = ""
    Public I As Integer, I1 As Integer, J As Integer, ErrNo As Integer
    Public response As MsgBoxResult
    Public Const LF As String = vbLf
    Public Const TICK As String = "'"

    ' Search, report and form hand-over between MDImain, frmSearch and the child forms
    Public gWhere As String = "", gWherOld As String = "", gWheCR As String = ""
    Public gReportType As String = "", gSearchType As String = "", gSearch As String = ""
    Public gHeading As String = "", gAction As String = "", gTransfer As String = ""
    Public gGrouping As Integer, gInvTyp As Integer, PasExport As String = ""
    Public gbCrystalReport As Boolean, gbSearchBoolean As Boolean, blnErrContinue As Boolean
    Public ActiveReport As Form
    Public LastJobType As Integer = -1
    Public m_ChildFormNumber As Integer

    ' Logged-in user and company
    Public gUser As String = "", gUserID As Integer, gUsrLvl As Integer = -1, gSecurity As String = ""
    Public gCompany As String = ""

    ' Program, help, splash and logging
    Public gProgNam As String = "Labbie"
    Public HelpFile As String = ""
    Public SplashIsOnTop As Boolean, fCloseButton As Boolean
    Public gDebug As Integer
    Public gLogFile As String = "", gLogFil0 As String = "", gLogFileLimit As Integer
    Public UpdateInterval As String = ""
    Public Const LB_SETTABSTOPS As Integer = &H192

    ' Version and build date come from this program's own assembly: its version number and the
    ' time its file was written by the build. The version expires one year after that date.
    Public gProgVer As String = Reflection.Assembly.GetExecutingAssembly().GetName().Version.ToString(3)
    Public gProgDate As Date = IO.File.GetLastWriteTime(Reflection.Assembly.GetExecutingAssembly().Location).Date
    Public gExpiryDt As Date = DateAdd(DateInterval.Year, 1, gProgDate)
    ' Number of ordinary (non-administrator) users licensed; none without a licence.
    Public gLicencedUsers As Integer = 0

End Module

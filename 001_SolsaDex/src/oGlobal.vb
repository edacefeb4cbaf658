' Holds application-wide state shared by all code through this module: connection settings,
' display colors, the signed-in user's per-feature permission flags, the current account, student,
' class and transaction selections, and two inventory size tables. Nearly every member is a public
' field assigned elsewhere, so values persist between forms until they are overwritten. The one
' routine, SetDBLogonForReport, reads DBPath and DBName, so both must be set before any report is
' opened. The module constructor fills NumSize and ChrSize the first time any member of the module
' is used.
Imports System.ServiceModel.Channels
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine

Module oGlobal

    'URL Links
    Public Const ContactRalrevo As String = "<br/><a  href = 'www.support-desk.example/support/connect-to-a-technician'> Connect to Technician</a><br/>M-Th: 10:00 am to 5:00 pm ET<br/>F:&nbsp;&nbsp;&nbsp; 10:00 am to 2:00 pm ET"

    'Other Components
    Public Const ChilKatZipUnlock As String = "<CHILKAT_ZIP_UNLOCK_CODE>"
    Public Const ChilKatFTPUnlock As String = "<CHILKAT_FTP_UNLOCK_CODE>"
    Public Const ChilKatCryptUnlock As String = "<CHILKAT_CRYPT_UNLOCK_CODE>"
    Public Const MailBeeSMTPUnlock As String = "<MAILBEE_SMTP_LICENSE_KEY>"

    Public Const DBUsername As String = "DanceWorks"
    Public Const DBPassword As String = "<DB_PASSWORD>"

    Public ColorActive As Color = Color.Green
    Public ColorInactive As Color = Color.Red
    Public ColorProspect As Color = Color.Purple
    Public DisabledColor As Color = Color.GhostWhite
    Public BackColor As Color = Color.LightGoldenrodYellow
    Public ColorDialog As Color = SystemColors.Control
    Public ScreenSize As Single
    Public FontScale As Single = 1
    Public TLS_ver As Integer

    Public WindowsVer As Integer 'Windows Version #

    ''' <summary>
    ''' The trailing "; " lets this string be joined directly to the rest of a connection string.
    ''' </summary>
    Public Provider As String = "Provider=Microsoft.Jet.OLEDB.4.0; "
    Public ConnectionString As String
    Public InventoryConnectionString As String


    Public ExePath As String
    ''' <summary>
    ''' This is a variable, not a constant, so the default report folder can be replaced at run
    ''' time.
    ''' </summary>
    Public ReportPath As String = "C:\PelsaLor_60\SolsaDex\Reports\"
    Public INIPath As String
    ''' <summary>
    ''' The DBaseIN branch of SetDBLogonForReport adds its own backslash, but the other branch joins
    ''' DBPath and DBName directly. For both paths to be valid, DBName must begin with a separator
    ''' when DBPath lacks a trailing one. For example, "C:\Data" and "\School.mdb" give
    ''' "C:\Data\School.mdb".
    ''' </summary>
    Public DBPath As String
    Public DBName As String
    Public DBNumber As Integer

    Public DBVersion As String

    Public SchID As Integer = 1
    Public AcctID As Integer

    'Student ID's Must be less than StuMax
    Public StuID As Integer
    Public StuMax As Integer = 65000

    Public module_POS As Boolean
    Public module_OLReg As Boolean
    Public module_StuChk As Boolean
    Public demo_OLReg As Boolean

    ''' <summary>
    ''' Points every table of a report and of each of its subreports at the current database files.
    ''' The choice of file depends on the table's existing server name, so call this after DBPath
    ''' and DBName are set and before the report loads data.
    ''' </summary>
    Public Sub SetDBLogonForReport(ByVal myReport As ReportDocument)
        For Each tbl As Table In myReport.Database.Tables
            ' Set New Connection Info 
            If InStr(tbl.LogOnInfo.ConnectionInfo.ServerName, "DBaseIN") > 0 Then
                tbl.LogOnInfo.ConnectionInfo.ServerName = DBPath & "\DBaseIN.accdb"
            Else
                tbl.LogOnInfo.ConnectionInfo.ServerName = DBPath & DBName
            End If
            ' Set New Connection Info 
            tbl.ApplyLogOnInfo(tbl.LogOnInfo)
        Next
        ' For subreports
        For i As Integer = 0 To myReport.Subreports.Count - 1
            Dim subDocument As ReportDocument = _
                myReport.OpenSubreport(myReport.Subreports(i).Name)
            For Each tbl As Table In subDocument.Database.Tables
                ' Set New Connection Info
                If InStr(tbl.LogOnInfo.ConnectionInfo.ServerName, "DBaseIN") > 0 Then
                    tbl.LogOnInfo.ConnectionInfo.ServerName = DBPath & "\DBaseIN.accdb"
                Else
                    tbl.LogOnInfo.ConnectionInfo.ServerName = DBPath & DBName
                End If
                ' Set New Connection Info 
                tbl.ApplyLogOnInfo(tbl.LogOnInfo)
            Next
        Next
    End Sub

    'Global Variables
    Public Demo As Boolean
    Public UserID As Integer
    Public UserName As String
    Public UserEMail As String
    Public EMailAuth As Integer

    ''' <summary>
    ''' Admin starts False, and so does each AccF_ flag below, because that is the Boolean default.
    ''' A feature therefore stays denied until code sets its flag.
    ''' </summary>
    Public Admin As Boolean = False

    Public ModuleName As String
    Public AccessOK As Boolean

    Public AccF_Setup As Boolean
    Public AccF_AddDelete As Boolean
    Public AccF_EMail As Boolean
    Public AccF_QBLink As Boolean
    Public AccF_Statistics As Boolean
    Public AccF_Clear As Boolean
    Public Accf_Compact As Boolean
    Public AccF_Backup As Boolean
    Public AccF_Restore As Boolean
    Public AccF_Import As Boolean
    Public Accf_Export As Boolean
    Public AccF_Tuition As Boolean
    Public AccF_LateChg As Boolean
    Public AccF_AcctChg As Boolean
    Public AccF_CCard As Boolean
    Public AccF_Staff As Boolean
    Public AccF_Reports As Boolean
    Public Accf_RepAR As Boolean
    Public AccF_RepStmts As Boolean
    Public AccF_RepPayment As Boolean
    Public AccF_RepCharge As Boolean
    Public AccF_RepIncome As Boolean
    Public AccF_Recital As Boolean
    Public AccF_Costumes As Boolean
    Public AccF_Inventory As Boolean
    Public AccF_POS As Boolean
    Public AccF_ECharge As Boolean
    Public AccF_EPayment As Boolean
    Public AccF_VTrans As Boolean
    Public AccF_DTrans As Boolean

    ''' <summary>
    ''' Account and student source and order both start at 0, and the matching SQLWhere strings
    ''' start as Nothing.
    ''' </summary>
    Public AccountSource As Integer = 0
    Public AccountOrder As Integer = 0
    Public AccountSQLWhere As String

    Public StudentSource As Integer = 0
    Public StudentOrder As Integer = 0
    Public StudentSQLWhere As String

    Public ClassOrder As Integer
    Public ClassSQLWhere As String

    Public StaffOrder As Integer

    Public ClID As Integer
    Public WaitID As Integer
    Public StaffID As Integer

    Public VendorID As Integer

    Public isPelsaLorLoaded As Boolean = False
    Public ChangeSession As Boolean

    Public SysAdmin As Boolean


    Public Const STax0 As String = "Non Taxable"
    Public Const STax1 As String = "Sales Tax 1"
    Public Const STax2 As String = "Sales Tax 2"
    Public Const STax3 As String = "Sales Tax 1 & 2"
    Public Const STax4 As String = "Compound Sales Tax"

    Public ChgID As Integer
    Public ChgIndex As Integer
    Public ChgKind As Char
    Public ChgTax As Integer
    Public ChgGLNo As String

    Public PmtID As Integer
    Public PmtKind As Char

    Public RefKind As Char
    Public RefGLNo As String

    Public isEVO As Boolean
    Public isInProgress As Boolean
    Public isCreditCard As Boolean
    Public isSwipe As Boolean
    Public isPresent As Boolean

    Public Const EVOApplicationProfileID As String = "<EVO_APPLICATION_PROFILE_ID>"
    Public EVOSnapIdentityToken As String = "<EVO_SNAP_IDENTITY_TOKEN>"
    ''' <summary>
    ''' Until a session is obtained, the token is empty and its timestamp is a fixed early date.
    ''' </summary>
    Public EVOSessionTokenDT As Date = CDate("1/1/1900")
    Public EVOSessionToken As String = ""
    Public EVOIdentityToken As String = ""

    Public EVOServiceID As String = "0"
    Public EVOMerchantIDCardPresent As String = "NOT SET"
    Public EVOMerchantIDCardNotPresent As String = "NOT SET"
    Public EVOMerchantProfileIDCA As String = ""

    Public CCType As Integer

    Public TID As Integer
    Public TType As Char
    Public TDate As Date
    Public TChkNo As String
    Public TDesc As String
    ''' <summary>
    ''' The amount and balance are kept as text, so they must be converted before any arithmetic.
    ''' </summary>
    Public TAmount As String
    Public TBalance As String
    Public TStat As Char

    Public POSAcctID As Integer
    Public CurPmtNo As Integer
    Public CurChgNo As Integer

    ''' <summary>
    ''' VB array declarations give the upper index, so NumSize has 17 slots (0 to 16) and ChrSize
    ''' has 19 (0 to 18). Slot 0 in each holds "NoSiz".
    ''' </summary>
    Public NumSize(16) As String
    Public ChrSize(18) As String

    ''' <summary>
    ''' Both objects are created during module initialization, and one shared instance of each
    ''' serves the whole program.
    ''' </summary>
    Public School As New School
    Public Computer As New Computer

    ''' <summary>
    ''' As a module constructor, this runs once, after the field initializers and before the first
    ''' access to any module member. Any code reading NumSize or ChrSize therefore sees filled
    ''' tables.
    ''' </summary>
    Sub New()
        'Equipment Sizes for Inventory Controls
        NumSize(0) = "NoSiz"
        NumSize(1) = "2C"
        NumSize(2) = "4C"
        NumSize(3) = "6C"
        NumSize(4) = "6X-7C"
        NumSize(5) = "8C"
        NumSize(6) = "10C"
        NumSize(7) = "12C"
        NumSize(8) = "14C"
        NumSize(9) = "16C"
        NumSize(10) = "8A"
        NumSize(11) = "10A"
        NumSize(12) = "12A"
        NumSize(13) = "14A"
        NumSize(14) = "16A"
        NumSize(15) = "18A"
        NumSize(16) = "20A"

        ChrSize(0) = "NoSiz"
        ChrSize(1) = "C-XSM"
        ChrSize(2) = "C-SML"
        ChrSize(3) = "C-INT"
        ChrSize(4) = "C-INS"
        ChrSize(5) = "C-MED"
        ChrSize(6) = "C-INM"
        ChrSize(7) = "C-LRG"
        ChrSize(8) = "C-LGP"
        ChrSize(9) = "C-XLG"
        ChrSize(10) = "C-XLP"
        ChrSize(11) = "C-XXL"
        ChrSize(12) = "A-PET"
        ChrSize(13) = "A-SML"
        ChrSize(14) = "A-MED"
        ChrSize(15) = "A-LRG"
        ChrSize(16) = "A-XLG"
        ChrSize(17) = "A-XL2"
        ChrSize(18) = "A-XL3"
    End Sub

End Module

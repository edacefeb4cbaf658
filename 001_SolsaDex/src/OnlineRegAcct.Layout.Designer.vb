Partial Class OnlineRegAcct
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ClRoster", -1)
        Dim ClType As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClType")
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ClLevel As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClLevel")
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ClRoom As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClRoom")
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ClDay As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClDay")
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ClStart As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClStart")
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ClStop As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClStop")
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ClInstructor As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClInstructor")
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Tuition As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tuition")
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Recital As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recital")
        Dim Edit As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Edit")
        Dim ClID As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClID")
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ClRID As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClRID")
        Dim ClDescription As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClDescription")
        Dim Drop As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Drop", 0)
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Classes", -1)
        Dim ClID1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClID")
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ClType1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClType")
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ClLevel1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClLevel")
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ClLAge As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClLAge")
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ClUAge As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClUAge")
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ClRm As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClRoom")
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ClDay1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClDay")
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ClStart1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClStart")
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ClStop1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClStop")
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ClInstructor1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClInstructor")
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ClCur As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClCur")
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ClMax As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClMax")
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ClWait As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClWait")
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ClKey As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClKey")
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ClDescription1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClDescription")
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ClDayNo As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClDayNo")
        Dim ClTime As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClTime")
        Dim Enroll As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Enroll", 0)
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Classes", -1)
        Dim ClID2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClID")
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ClType2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClType")
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ClLevel2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClLevel")
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ClLAge1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClLAge")
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ClUAge1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClUAge")
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ClRm1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClRoom")
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ClDay2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClDay")
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ClStart2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClStart")
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ClStop2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClStop")
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ClInstructor2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClInstructor")
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ClCur1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClCur")
        Dim Appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ClMax1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClMax")
        Dim Appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ClWait1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClWait")
        Dim Appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ClKey1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClKey")
        Dim Appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance115 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ClDescription2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClDescription")
        Dim Appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ClDayNo1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClDayNo")
        Dim ClTime1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClTime")
        Dim Age As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Age", 0)
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance118 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance119 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance121 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Account", -1)
        Dim SchID As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SchID")
        Dim AcctID As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AcctID")
        Dim Appearance122 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance123 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim LName As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LName")
        Dim FName As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FName")
        Dim Address As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Address")
        Dim City As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("City")
        Dim State As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("State")
        Dim ZipCode As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ZipCode")
        Dim Phone As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Phone")
        Dim Appearance124 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance125 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim DateReg As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DateReg")
        Dim Appearance126 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Status As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Status")
        Dim Appearance127 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim InactiveDate As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("InactiveDate")
        Dim PrivateF As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PrivateF")
        Dim P1Name As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P1Name")
        Dim P1Phone As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P1Phone")
        Dim P1Work As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P1Work")
        Dim P2Name As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P2Name")
        Dim P2Phone As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P2Phone")
        Dim P2Work As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P2Work")
        Dim Balance As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Balance")
        Dim MTuition As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MTuition")
        Dim ClassTime As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClassTime")
        Dim LastPmtDate As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LastPmtDate")
        Dim LastPmtAmt As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LastPmtAmt")
        Dim BillingFreq As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("BillingFreq")
        Dim P1Cell As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P1Cell")
        Dim P2Cell As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P2Cell")
        Dim E1Name As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("E1Name")
        Dim E1Phone As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("E1Phone")
        Dim E2Name As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("E2Name")
        Dim E2Phone As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("E2Phone")
        Dim E3Name As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("E3Name")
        Dim E3Phone As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("E3Phone")
        Dim E4Name As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("E4Name")
        Dim E4Phone As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("E4Phone")
        Dim TuitionSel As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TuitionSel")
        Dim Notes As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notes")
        Dim EMail As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EMail")
        Dim Appearance128 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim AcctSSN As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AcctSSN")
        Dim CTuition As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CTuition")
        Dim CT01 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CT01")
        Dim CT02 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CT02")
        Dim CT03 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CT03")
        Dim CT04 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CT04")
        Dim CT05 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CT05")
        Dim CT06 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CT06")
        Dim CT07 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CT07")
        Dim CT08 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CT08")
        Dim CT09 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CT09")
        Dim CT10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CT10")
        Dim CT11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CT11")
        Dim CT12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CT12")
        Dim CCType As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CCType")
        Dim CCNumber As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CCNumber")
        Dim CCExpire As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CCExpire")
        Dim CCTrail As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CCTrail")
        Dim Alert As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Alert")
        Dim Source As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Source")
        Dim CCMonthly As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CCMonthly")
        Dim CCDate As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CCDate")
        Dim AccountFee As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AccountFee")
        Dim AccountFeeAmount As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AccountFeeAmount")
        Dim NoStudents As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NoStudents")
        Dim CCCVV As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CCCVV")
        Dim P1EMail As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P1EMail")
        Dim P2Email As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("P2EMail")
        Dim CCFName As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CCFName")
        Dim CCLName As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CCLName")
        Dim CCAddress As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CCAddress")
        Dim CCCity As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CCCity")
        Dim CCState As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CCState")
        Dim CCZip As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CCZip")
        Dim CCConsentID As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CCConsentID")
        Dim CCToken As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CCToken")
        Dim AcctName As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AcctName", 0, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim Appearance129 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance130 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance131 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance132 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance133 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance134 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance135 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance136 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance137 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance138 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance139 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OnlineRegAcct))
        Me.RegistrationTab = New System.Windows.Forms.TabControl()
        Me.Account = New System.Windows.Forms.TabPage()
        Me.RField21 = New System.Windows.Forms.MaskedTextBox()
        Me.RField19 = New System.Windows.Forms.MaskedTextBox()
        Me.RField17 = New System.Windows.Forms.MaskedTextBox()
        Me.RField15 = New System.Windows.Forms.MaskedTextBox()
        Me.RField13 = New System.Windows.Forms.MaskedTextBox()
        Me.RField12 = New System.Windows.Forms.MaskedTextBox()
        Me.RField10 = New System.Windows.Forms.MaskedTextBox()
        Me.RField9 = New System.Windows.Forms.MaskedTextBox()
        Me.RField6 = New System.Windows.Forms.MaskedTextBox()
        Me.SelectStudentFrame = New System.Windows.Forms.GroupBox()
        Me.StudentLink6 = New System.Windows.Forms.LinkLabel()
        Me.StudentLink5 = New System.Windows.Forms.LinkLabel()
        Me.StudentLink4 = New System.Windows.Forms.LinkLabel()
        Me.StudentLink3 = New System.Windows.Forms.LinkLabel()
        Me.StudentLink2 = New System.Windows.Forms.LinkLabel()
        Me.StudentLink1 = New System.Windows.Forms.LinkLabel()
        Me.btnCopy8 = New System.Windows.Forms.Button()
        Me.btnCopy9 = New System.Windows.Forms.Button()
        Me.btnCopy10 = New System.Windows.Forms.Button()
        Me.btnCopy11 = New System.Windows.Forms.Button()
        Me.btnCopyAll = New System.Windows.Forms.Button()
        Me.btnCopy00 = New System.Windows.Forms.Button()
        Me.btnCopy0 = New System.Windows.Forms.Button()
        Me.btnCopy1 = New System.Windows.Forms.Button()
        Me.btnCopy2 = New System.Windows.Forms.Button()
        Me.btnCopy3 = New System.Windows.Forms.Button()
        Me.btnCopy4 = New System.Windows.Forms.Button()
        Me.btnCopy5 = New System.Windows.Forms.Button()
        Me.btnCopy6 = New System.Windows.Forms.Button()
        Me.btnCopy7 = New System.Windows.Forms.Button()
        Me.AField1 = New System.Windows.Forms.Label()
        Me.AField0 = New System.Windows.Forms.Label()
        Me.btnEnterPayment = New System.Windows.Forms.Button()
        Me.chkUpperCase = New System.Windows.Forms.CheckBox()
        Me.btnAcctNote = New System.Windows.Forms.Button()
        Me.btnChooseAccount = New System.Windows.Forms.Button()
        Me.btnAcctUpdate = New System.Windows.Forms.Button()
        Me.AcctBilling = New System.Windows.Forms.ComboBox()
        Me.AcctBillingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB_OLReg = New SolsaDex.DB_OLReg()
        Me.TuitionCalc = New System.Windows.Forms.ComboBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.AField21 = New System.Windows.Forms.Label()
        Me.AField20 = New System.Windows.Forms.Label()
        Me.AField19 = New System.Windows.Forms.Label()
        Me.AField18 = New System.Windows.Forms.Label()
        Me.AField17 = New System.Windows.Forms.Label()
        Me.AField16 = New System.Windows.Forms.Label()
        Me.AField15 = New System.Windows.Forms.Label()
        Me.AField14 = New System.Windows.Forms.Label()
        Me.AField13 = New System.Windows.Forms.Label()
        Me.AField12 = New System.Windows.Forms.Label()
        Me.AField11 = New System.Windows.Forms.Label()
        Me.AField10 = New System.Windows.Forms.Label()
        Me.AField9 = New System.Windows.Forms.Label()
        Me.AField8 = New System.Windows.Forms.Label()
        Me.AField7 = New System.Windows.Forms.Label()
        Me.AField6 = New System.Windows.Forms.Label()
        Me.AField5 = New System.Windows.Forms.Label()
        Me.AField4 = New System.Windows.Forms.Label()
        Me.AField3 = New System.Windows.Forms.Label()
        Me.AField2 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.btnReg6 = New System.Windows.Forms.Button()
        Me.btnReg5 = New System.Windows.Forms.Button()
        Me.btnReg4 = New System.Windows.Forms.Button()
        Me.btnReg3 = New System.Windows.Forms.Button()
        Me.btnReg2 = New System.Windows.Forms.Button()
        Me.btnReg1 = New System.Windows.Forms.Button()
        Me.btnView6 = New System.Windows.Forms.Button()
        Me.btnView5 = New System.Windows.Forms.Button()
        Me.btnView4 = New System.Windows.Forms.Button()
        Me.btnView3 = New System.Windows.Forms.Button()
        Me.btnView2 = New System.Windows.Forms.Button()
        Me.btnView1 = New System.Windows.Forms.Button()
        Me.StuName6 = New System.Windows.Forms.TextBox()
        Me.StuName5 = New System.Windows.Forms.TextBox()
        Me.StuName4 = New System.Windows.Forms.TextBox()
        Me.StuName3 = New System.Windows.Forms.TextBox()
        Me.StuName2 = New System.Windows.Forms.TextBox()
        Me.StuName1 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.RField20 = New System.Windows.Forms.TextBox()
        Me.RField18 = New System.Windows.Forms.TextBox()
        Me.RField16 = New System.Windows.Forms.TextBox()
        Me.RField14 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.RField11 = New System.Windows.Forms.TextBox()
        Me.RField8 = New System.Windows.Forms.TextBox()
        Me.RField7 = New System.Windows.Forms.TextBox()
        Me.RField5 = New System.Windows.Forms.TextBox()
        Me.RField4 = New System.Windows.Forms.TextBox()
        Me.RField3 = New System.Windows.Forms.TextBox()
        Me.RField2 = New System.Windows.Forms.TextBox()
        Me.RField1 = New System.Windows.Forms.TextBox()
        Me.RField0 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnAcctNext = New System.Windows.Forms.Button()
        Me.btnRegCharge = New System.Windows.Forms.Button()
        Me.btnTuitCharge = New System.Windows.Forms.Button()
        Me.Student = New System.Windows.Forms.TabPage()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.chkDiscount = New System.Windows.Forms.CheckBox()
        Me.STuitionCalc = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.RowCount1 = New System.Windows.Forms.Label()
        Me.DiscountPanel = New System.Windows.Forms.Panel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.DiscountTextBox = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.DiscountList = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.SGrade = New System.Windows.Forms.MaskedTextBox()
        Me.btnAdditionalClasses = New System.Windows.Forms.Button()
        Me.ClRosterGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.ClRosterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB_Student = New SolsaDex.DB_Student()
        Me.SGender = New System.Windows.Forms.ComboBox()
        Me.StuID = New System.Windows.Forms.Label()
        Me.btnNextStudent = New System.Windows.Forms.Button()
        Me.SField10 = New System.Windows.Forms.TextBox()
        Me.SField9 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.SAge = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.SField8 = New System.Windows.Forms.TextBox()
        Me.SField7 = New System.Windows.Forms.TextBox()
        Me.SField6 = New System.Windows.Forms.TextBox()
        Me.SField5 = New System.Windows.Forms.TextBox()
        Me.SField3 = New System.Windows.Forms.TextBox()
        Me.SField2 = New System.Windows.Forms.TextBox()
        Me.SFIeld4 = New System.Windows.Forms.TextBox()
        Me.SField1 = New System.Windows.Forms.TextBox()
        Me.SField0 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ClassGrid1 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.ClassesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB_MainMenu = New SolsaDex.DB_MainMenu()
        Me.View = New System.Windows.Forms.TabPage()
        Me.btnReturntoAccount = New System.Windows.Forms.Button()
        Me.RowCount0 = New System.Windows.Forms.Label()
        Me.StuNo = New System.Windows.Forms.Label()
        Me.ClassGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ViewName = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.AcctBillingTableAdapter = New SolsaDex.DB_OLRegTableAdapters.AcctBillingTableAdapter()
        Me.OLRegistrationTableAdapter = New SolsaDex.DB_OLRegTableAdapters.OLRegistrationTableAdapter()
        Me.ClassesTableAdapter = New SolsaDex.DB_MainMenuTableAdapters.ClassesTableAdapter()
        Me.AcctFrame = New System.Windows.Forms.GroupBox()
        Me.lbldemo1 = New System.Windows.Forms.Label()
        Me.btnAcctSkip = New System.Windows.Forms.Button()
        Me.btnAcctNew = New System.Windows.Forms.Button()
        Me.btnAcctSelect = New System.Windows.Forms.Button()
        Me.lblAcctList = New System.Windows.Forms.Label()
        Me.AccountList = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.AccountBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB_Account = New SolsaDex.DB_Account()
        Me.OLRegistrationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClRosterTableAdapter = New SolsaDex.DB_StudentTableAdapters.ClRosterTableAdapter()
        Me.StudentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StudentTableAdapter = New SolsaDex.DB_StudentTableAdapters.StudentTableAdapter()
        Me.AccountTableAdapter = New SolsaDex.DB_AccountTableAdapters.AccountTableAdapter()
        Me.RegistrationTab.SuspendLayout()
        Me.Account.SuspendLayout()
        Me.SelectStudentFrame.SuspendLayout()
        CType(Me.AcctBillingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB_OLReg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.Student.SuspendLayout()
        Me.DiscountPanel.SuspendLayout()
        CType(Me.ClRosterGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClRosterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB_Student, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClassGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClassesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB_MainMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.View.SuspendLayout()
        CType(Me.ClassGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AcctFrame.SuspendLayout()
        CType(Me.AccountList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB_Account, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OLRegistrationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StudentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RegistrationTab
        '
        Me.RegistrationTab.Controls.Add(Me.Account)
        Me.RegistrationTab.Controls.Add(Me.Student)
        Me.RegistrationTab.Controls.Add(Me.View)
        Me.RegistrationTab.Location = New System.Drawing.Point(0, 8)
        Me.RegistrationTab.Margin = New System.Windows.Forms.Padding(4)
        Me.RegistrationTab.Name = "RegistrationTab"
        Me.RegistrationTab.SelectedIndex = 0
        Me.RegistrationTab.Size = New System.Drawing.Size(784, 552)
        Me.RegistrationTab.TabIndex = 0
        '
        'Account
        '
        Me.Account.Controls.Add(Me.RField21)
        Me.Account.Controls.Add(Me.RField19)
        Me.Account.Controls.Add(Me.RField17)
        Me.Account.Controls.Add(Me.RField15)
        Me.Account.Controls.Add(Me.RField13)
        Me.Account.Controls.Add(Me.RField12)
        Me.Account.Controls.Add(Me.RField10)
        Me.Account.Controls.Add(Me.RField9)
        Me.Account.Controls.Add(Me.RField6)
        Me.Account.Controls.Add(Me.SelectStudentFrame)
        Me.Account.Controls.Add(Me.btnCopy8)
        Me.Account.Controls.Add(Me.btnCopy9)
        Me.Account.Controls.Add(Me.btnCopy10)
        Me.Account.Controls.Add(Me.btnCopy11)
        Me.Account.Controls.Add(Me.btnCopyAll)
        Me.Account.Controls.Add(Me.btnCopy00)
        Me.Account.Controls.Add(Me.btnCopy0)
        Me.Account.Controls.Add(Me.btnCopy1)
        Me.Account.Controls.Add(Me.btnCopy2)
        Me.Account.Controls.Add(Me.btnCopy3)
        Me.Account.Controls.Add(Me.btnCopy4)
        Me.Account.Controls.Add(Me.btnCopy5)
        Me.Account.Controls.Add(Me.btnCopy6)
        Me.Account.Controls.Add(Me.btnCopy7)
        Me.Account.Controls.Add(Me.AField1)
        Me.Account.Controls.Add(Me.AField0)
        Me.Account.Controls.Add(Me.btnEnterPayment)
        Me.Account.Controls.Add(Me.chkUpperCase)
        Me.Account.Controls.Add(Me.btnAcctNote)
        Me.Account.Controls.Add(Me.btnChooseAccount)
        Me.Account.Controls.Add(Me.btnAcctUpdate)
        Me.Account.Controls.Add(Me.AcctBilling)
        Me.Account.Controls.Add(Me.TuitionCalc)
        Me.Account.Controls.Add(Me.Label44)
        Me.Account.Controls.Add(Me.Label43)
        Me.Account.Controls.Add(Me.Label42)
        Me.Account.Controls.Add(Me.Label41)
        Me.Account.Controls.Add(Me.Label40)
        Me.Account.Controls.Add(Me.Label39)
        Me.Account.Controls.Add(Me.Label37)
        Me.Account.Controls.Add(Me.Label38)
        Me.Account.Controls.Add(Me.Label36)
        Me.Account.Controls.Add(Me.Label35)
        Me.Account.Controls.Add(Me.Label34)
        Me.Account.Controls.Add(Me.Label33)
        Me.Account.Controls.Add(Me.Label32)
        Me.Account.Controls.Add(Me.Label31)
        Me.Account.Controls.Add(Me.Label30)
        Me.Account.Controls.Add(Me.Label29)
        Me.Account.Controls.Add(Me.Label28)
        Me.Account.Controls.Add(Me.AField21)
        Me.Account.Controls.Add(Me.AField20)
        Me.Account.Controls.Add(Me.AField19)
        Me.Account.Controls.Add(Me.AField18)
        Me.Account.Controls.Add(Me.AField17)
        Me.Account.Controls.Add(Me.AField16)
        Me.Account.Controls.Add(Me.AField15)
        Me.Account.Controls.Add(Me.AField14)
        Me.Account.Controls.Add(Me.AField13)
        Me.Account.Controls.Add(Me.AField12)
        Me.Account.Controls.Add(Me.AField11)
        Me.Account.Controls.Add(Me.AField10)
        Me.Account.Controls.Add(Me.AField9)
        Me.Account.Controls.Add(Me.AField8)
        Me.Account.Controls.Add(Me.AField7)
        Me.Account.Controls.Add(Me.AField6)
        Me.Account.Controls.Add(Me.AField5)
        Me.Account.Controls.Add(Me.AField4)
        Me.Account.Controls.Add(Me.AField3)
        Me.Account.Controls.Add(Me.AField2)
        Me.Account.Controls.Add(Me.GroupBox4)
        Me.Account.Controls.Add(Me.Label9)
        Me.Account.Controls.Add(Me.RField20)
        Me.Account.Controls.Add(Me.RField18)
        Me.Account.Controls.Add(Me.RField16)
        Me.Account.Controls.Add(Me.RField14)
        Me.Account.Controls.Add(Me.Label8)
        Me.Account.Controls.Add(Me.Label7)
        Me.Account.Controls.Add(Me.RField11)
        Me.Account.Controls.Add(Me.RField8)
        Me.Account.Controls.Add(Me.RField7)
        Me.Account.Controls.Add(Me.RField5)
        Me.Account.Controls.Add(Me.RField4)
        Me.Account.Controls.Add(Me.RField3)
        Me.Account.Controls.Add(Me.RField2)
        Me.Account.Controls.Add(Me.RField1)
        Me.Account.Controls.Add(Me.RField0)
        Me.Account.Controls.Add(Me.Label6)
        Me.Account.Controls.Add(Me.btnAcctNext)
        Me.Account.Controls.Add(Me.btnRegCharge)
        Me.Account.Controls.Add(Me.btnTuitCharge)
        Me.Account.Location = New System.Drawing.Point(4, 25)
        Me.Account.Name = "Account"
        Me.Account.Size = New System.Drawing.Size(776, 523)
        Me.Account.TabIndex = 3
        Me.Account.Text = "Account"
        Me.Account.UseVisualStyleBackColor = True
        '
        'RField21
        '
        Me.RField21.HidePromptOnLeave = True
        Me.RField21.Location = New System.Drawing.Point(256, 336)
        Me.RField21.Margin = New System.Windows.Forms.Padding(4)
        Me.RField21.Mask = "###-###-####"
        Me.RField21.Name = "RField21"
        Me.RField21.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.RField21.Size = New System.Drawing.Size(104, 23)
        Me.RField21.TabIndex = 25
        '
        'RField19
        '
        Me.RField19.HidePromptOnLeave = True
        Me.RField19.Location = New System.Drawing.Point(256, 312)
        Me.RField19.Margin = New System.Windows.Forms.Padding(4)
        Me.RField19.Mask = "###-###-####"
        Me.RField19.Name = "RField19"
        Me.RField19.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.RField19.Size = New System.Drawing.Size(104, 23)
        Me.RField19.TabIndex = 23
        '
        'RField17
        '
        Me.RField17.HidePromptOnLeave = True
        Me.RField17.Location = New System.Drawing.Point(256, 288)
        Me.RField17.Margin = New System.Windows.Forms.Padding(4)
        Me.RField17.Mask = "###-###-####"
        Me.RField17.Name = "RField17"
        Me.RField17.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.RField17.Size = New System.Drawing.Size(104, 23)
        Me.RField17.TabIndex = 21
        '
        'RField15
        '
        Me.RField15.HidePromptOnLeave = True
        Me.RField15.Location = New System.Drawing.Point(256, 264)
        Me.RField15.Margin = New System.Windows.Forms.Padding(4)
        Me.RField15.Mask = "###-###-####"
        Me.RField15.Name = "RField15"
        Me.RField15.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.RField15.Size = New System.Drawing.Size(104, 23)
        Me.RField15.TabIndex = 19
        '
        'RField13
        '
        Me.RField13.HidePromptOnLeave = True
        Me.RField13.Location = New System.Drawing.Point(256, 216)
        Me.RField13.Margin = New System.Windows.Forms.Padding(4)
        Me.RField13.Mask = "###-###-####"
        Me.RField13.Name = "RField13"
        Me.RField13.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.RField13.Size = New System.Drawing.Size(104, 23)
        Me.RField13.TabIndex = 15
        '
        'RField12
        '
        Me.RField12.HidePromptOnLeave = True
        Me.RField12.Location = New System.Drawing.Point(80, 216)
        Me.RField12.Margin = New System.Windows.Forms.Padding(4)
        Me.RField12.Mask = "###-###-####"
        Me.RField12.Name = "RField12"
        Me.RField12.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.RField12.Size = New System.Drawing.Size(104, 23)
        Me.RField12.TabIndex = 14
        '
        'RField10
        '
        Me.RField10.HidePromptOnLeave = True
        Me.RField10.Location = New System.Drawing.Point(256, 168)
        Me.RField10.Margin = New System.Windows.Forms.Padding(4)
        Me.RField10.Mask = "###-###-####"
        Me.RField10.Name = "RField10"
        Me.RField10.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.RField10.Size = New System.Drawing.Size(104, 23)
        Me.RField10.TabIndex = 12
        '
        'RField9
        '
        Me.RField9.HidePromptOnLeave = True
        Me.RField9.Location = New System.Drawing.Point(80, 168)
        Me.RField9.Margin = New System.Windows.Forms.Padding(4)
        Me.RField9.Mask = "###-###-####"
        Me.RField9.Name = "RField9"
        Me.RField9.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.RField9.Size = New System.Drawing.Size(104, 23)
        Me.RField9.TabIndex = 11
        '
        'RField6
        '
        Me.RField6.HidePromptOnLeave = True
        Me.RField6.Location = New System.Drawing.Point(80, 96)
        Me.RField6.Margin = New System.Windows.Forms.Padding(4)
        Me.RField6.Mask = "###-###-####"
        Me.RField6.Name = "RField6"
        Me.RField6.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.RField6.Size = New System.Drawing.Size(108, 23)
        Me.RField6.TabIndex = 8
        '
        'SelectStudentFrame
        '
        Me.SelectStudentFrame.Controls.Add(Me.StudentLink6)
        Me.SelectStudentFrame.Controls.Add(Me.StudentLink5)
        Me.SelectStudentFrame.Controls.Add(Me.StudentLink4)
        Me.SelectStudentFrame.Controls.Add(Me.StudentLink3)
        Me.SelectStudentFrame.Controls.Add(Me.StudentLink2)
        Me.SelectStudentFrame.Controls.Add(Me.StudentLink1)
        Me.SelectStudentFrame.Location = New System.Drawing.Point(480, 360)
        Me.SelectStudentFrame.Name = "SelectStudentFrame"
        Me.SelectStudentFrame.Size = New System.Drawing.Size(296, 160)
        Me.SelectStudentFrame.TabIndex = 85
        Me.SelectStudentFrame.TabStop = False
        Me.SelectStudentFrame.Text = "Select Student Name in Account"
        Me.SelectStudentFrame.Visible = False
        '
        'StudentLink6
        '
        Me.StudentLink6.AutoSize = True
        Me.StudentLink6.Location = New System.Drawing.Point(16, 144)
        Me.StudentLink6.Name = "StudentLink6"
        Me.StudentLink6.Size = New System.Drawing.Size(91, 17)
        Me.StudentLink6.TabIndex = 5
        Me.StudentLink6.TabStop = True
        Me.StudentLink6.Text = "StudentLink6"
        '
        'StudentLink5
        '
        Me.StudentLink5.AutoSize = True
        Me.StudentLink5.Location = New System.Drawing.Point(16, 120)
        Me.StudentLink5.Name = "StudentLink5"
        Me.StudentLink5.Size = New System.Drawing.Size(91, 17)
        Me.StudentLink5.TabIndex = 4
        Me.StudentLink5.TabStop = True
        Me.StudentLink5.Text = "StudentLink5"
        '
        'StudentLink4
        '
        Me.StudentLink4.AutoSize = True
        Me.StudentLink4.Location = New System.Drawing.Point(16, 96)
        Me.StudentLink4.Name = "StudentLink4"
        Me.StudentLink4.Size = New System.Drawing.Size(91, 17)
        Me.StudentLink4.TabIndex = 3
        Me.StudentLink4.TabStop = True
        Me.StudentLink4.Text = "StudentLink4"
        '
        'StudentLink3
        '
        Me.StudentLink3.AutoSize = True
        Me.StudentLink3.Location = New System.Drawing.Point(16, 72)
        Me.StudentLink3.Name = "StudentLink3"
        Me.StudentLink3.Size = New System.Drawing.Size(91, 17)
        Me.StudentLink3.TabIndex = 2
        Me.StudentLink3.TabStop = True
        Me.StudentLink3.Text = "StudentLink3"
        '
        'StudentLink2
        '
        Me.StudentLink2.AutoSize = True
        Me.StudentLink2.Location = New System.Drawing.Point(16, 48)
        Me.StudentLink2.Name = "StudentLink2"
        Me.StudentLink2.Size = New System.Drawing.Size(91, 17)
        Me.StudentLink2.TabIndex = 1
        Me.StudentLink2.TabStop = True
        Me.StudentLink2.Text = "StudentLink2"
        '
        'StudentLink1
        '
        Me.StudentLink1.AutoSize = True
        Me.StudentLink1.Location = New System.Drawing.Point(16, 24)
        Me.StudentLink1.Name = "StudentLink1"
        Me.StudentLink1.Size = New System.Drawing.Size(91, 17)
        Me.StudentLink1.TabIndex = 0
        Me.StudentLink1.TabStop = True
        Me.StudentLink1.Text = "StudentLink1"
        '
        'btnCopy8
        '
        Me.btnCopy8.AutoSize = True
        Me.btnCopy8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnCopy8.BackColor = System.Drawing.Color.LightGreen
        Me.btnCopy8.Location = New System.Drawing.Point(360, 264)
        Me.btnCopy8.Name = "btnCopy8"
        Me.btnCopy8.Size = New System.Drawing.Size(62, 27)
        Me.btnCopy8.TabIndex = 62
        Me.btnCopy8.Text = "Copy >"
        Me.btnCopy8.UseVisualStyleBackColor = False
        '
        'btnCopy9
        '
        Me.btnCopy9.AutoSize = True
        Me.btnCopy9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnCopy9.BackColor = System.Drawing.Color.LightGreen
        Me.btnCopy9.Location = New System.Drawing.Point(360, 288)
        Me.btnCopy9.Name = "btnCopy9"
        Me.btnCopy9.Size = New System.Drawing.Size(62, 27)
        Me.btnCopy9.TabIndex = 63
        Me.btnCopy9.Text = "Copy >"
        Me.btnCopy9.UseVisualStyleBackColor = False
        '
        'btnCopy10
        '
        Me.btnCopy10.AutoSize = True
        Me.btnCopy10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnCopy10.BackColor = System.Drawing.Color.LightGreen
        Me.btnCopy10.Location = New System.Drawing.Point(360, 312)
        Me.btnCopy10.Name = "btnCopy10"
        Me.btnCopy10.Size = New System.Drawing.Size(62, 27)
        Me.btnCopy10.TabIndex = 64
        Me.btnCopy10.Text = "Copy >"
        Me.btnCopy10.UseVisualStyleBackColor = False
        '
        'btnCopy11
        '
        Me.btnCopy11.AutoSize = True
        Me.btnCopy11.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnCopy11.BackColor = System.Drawing.Color.LightGreen
        Me.btnCopy11.Location = New System.Drawing.Point(360, 336)
        Me.btnCopy11.Name = "btnCopy11"
        Me.btnCopy11.Size = New System.Drawing.Size(62, 27)
        Me.btnCopy11.TabIndex = 65
        Me.btnCopy11.Text = "Copy >"
        Me.btnCopy11.UseVisualStyleBackColor = False
        '
        'btnCopyAll
        '
        Me.btnCopyAll.AutoSize = True
        Me.btnCopyAll.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnCopyAll.BackColor = System.Drawing.Color.LightGreen
        Me.btnCopyAll.Location = New System.Drawing.Point(352, 0)
        Me.btnCopyAll.Name = "btnCopyAll"
        Me.btnCopyAll.Size = New System.Drawing.Size(69, 27)
        Me.btnCopyAll.TabIndex = 0
        Me.btnCopyAll.Text = "Copy All"
        Me.btnCopyAll.UseVisualStyleBackColor = False
        '
        'btnCopy00
        '
        Me.btnCopy00.AutoSize = True
        Me.btnCopy00.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnCopy00.BackColor = System.Drawing.Color.LightGreen
        Me.btnCopy00.Location = New System.Drawing.Point(360, 24)
        Me.btnCopy00.Name = "btnCopy00"
        Me.btnCopy00.Size = New System.Drawing.Size(62, 27)
        Me.btnCopy00.TabIndex = 90
        Me.btnCopy00.Text = "Copy >"
        Me.btnCopy00.UseVisualStyleBackColor = False
        '
        'btnCopy0
        '
        Me.btnCopy0.AutoSize = True
        Me.btnCopy0.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnCopy0.BackColor = System.Drawing.Color.LightGreen
        Me.btnCopy0.Location = New System.Drawing.Point(360, 48)
        Me.btnCopy0.Name = "btnCopy0"
        Me.btnCopy0.Size = New System.Drawing.Size(62, 27)
        Me.btnCopy0.TabIndex = 54
        Me.btnCopy0.Text = "Copy >"
        Me.btnCopy0.UseVisualStyleBackColor = False
        '
        'btnCopy1
        '
        Me.btnCopy1.AutoSize = True
        Me.btnCopy1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnCopy1.BackColor = System.Drawing.Color.LightGreen
        Me.btnCopy1.Location = New System.Drawing.Point(360, 72)
        Me.btnCopy1.Name = "btnCopy1"
        Me.btnCopy1.Size = New System.Drawing.Size(62, 27)
        Me.btnCopy1.TabIndex = 55
        Me.btnCopy1.Text = "Copy >"
        Me.btnCopy1.UseVisualStyleBackColor = False
        '
        'btnCopy2
        '
        Me.btnCopy2.AutoSize = True
        Me.btnCopy2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnCopy2.BackColor = System.Drawing.Color.LightGreen
        Me.btnCopy2.Location = New System.Drawing.Point(360, 96)
        Me.btnCopy2.Name = "btnCopy2"
        Me.btnCopy2.Size = New System.Drawing.Size(62, 27)
        Me.btnCopy2.TabIndex = 56
        Me.btnCopy2.Text = "Copy >"
        Me.btnCopy2.UseVisualStyleBackColor = False
        '
        'btnCopy3
        '
        Me.btnCopy3.AutoSize = True
        Me.btnCopy3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnCopy3.BackColor = System.Drawing.Color.LightGreen
        Me.btnCopy3.Location = New System.Drawing.Point(360, 120)
        Me.btnCopy3.Name = "btnCopy3"
        Me.btnCopy3.Size = New System.Drawing.Size(62, 27)
        Me.btnCopy3.TabIndex = 57
        Me.btnCopy3.Text = "Copy >"
        Me.btnCopy3.UseVisualStyleBackColor = False
        '
        'btnCopy4
        '
        Me.btnCopy4.AutoSize = True
        Me.btnCopy4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnCopy4.BackColor = System.Drawing.Color.LightGreen
        Me.btnCopy4.Location = New System.Drawing.Point(360, 144)
        Me.btnCopy4.Name = "btnCopy4"
        Me.btnCopy4.Size = New System.Drawing.Size(62, 27)
        Me.btnCopy4.TabIndex = 58
        Me.btnCopy4.Text = "Copy >"
        Me.btnCopy4.UseVisualStyleBackColor = False
        '
        'btnCopy5
        '
        Me.btnCopy5.AutoSize = True
        Me.btnCopy5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnCopy5.BackColor = System.Drawing.Color.LightGreen
        Me.btnCopy5.Location = New System.Drawing.Point(360, 168)
        Me.btnCopy5.Name = "btnCopy5"
        Me.btnCopy5.Size = New System.Drawing.Size(62, 27)
        Me.btnCopy5.TabIndex = 59
        Me.btnCopy5.Text = "Copy >"
        Me.btnCopy5.UseVisualStyleBackColor = False
        '
        'btnCopy6
        '
        Me.btnCopy6.AutoSize = True
        Me.btnCopy6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnCopy6.BackColor = System.Drawing.Color.LightGreen
        Me.btnCopy6.Location = New System.Drawing.Point(360, 192)
        Me.btnCopy6.Name = "btnCopy6"
        Me.btnCopy6.Size = New System.Drawing.Size(62, 27)
        Me.btnCopy6.TabIndex = 60
        Me.btnCopy6.Text = "Copy >"
        Me.btnCopy6.UseVisualStyleBackColor = False
        '
        'btnCopy7
        '
        Me.btnCopy7.AutoSize = True
        Me.btnCopy7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnCopy7.BackColor = System.Drawing.Color.LightGreen
        Me.btnCopy7.Location = New System.Drawing.Point(360, 216)
        Me.btnCopy7.Name = "btnCopy7"
        Me.btnCopy7.Size = New System.Drawing.Size(62, 27)
        Me.btnCopy7.TabIndex = 61
        Me.btnCopy7.Text = "Copy >"
        Me.btnCopy7.UseVisualStyleBackColor = False
        '
        'AField1
        '
        Me.AField1.BackColor = System.Drawing.SystemColors.Window
        Me.AField1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AField1.Location = New System.Drawing.Point(592, 24)
        Me.AField1.Name = "AField1"
        Me.AField1.Size = New System.Drawing.Size(184, 22)
        Me.AField1.TabIndex = 31
        Me.AField1.Text = "AField"
        Me.AField1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AField0
        '
        Me.AField0.BackColor = System.Drawing.SystemColors.Window
        Me.AField0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AField0.Location = New System.Drawing.Point(424, 24)
        Me.AField0.Name = "AField0"
        Me.AField0.Size = New System.Drawing.Size(168, 22)
        Me.AField0.TabIndex = 30
        Me.AField0.Text = "AField"
        Me.AField0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnEnterPayment
        '
        Me.btnEnterPayment.AutoSize = True
        Me.btnEnterPayment.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnEnterPayment.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnEnterPayment.Location = New System.Drawing.Point(488, 496)
        Me.btnEnterPayment.Name = "btnEnterPayment"
        Me.btnEnterPayment.Size = New System.Drawing.Size(111, 27)
        Me.btnEnterPayment.TabIndex = 92
        Me.btnEnterPayment.Text = "Enter Payment"
        Me.btnEnterPayment.UseVisualStyleBackColor = False
        '
        'chkUpperCase
        '
        Me.chkUpperCase.Location = New System.Drawing.Point(588, 0)
        Me.chkUpperCase.Name = "chkUpperCase"
        Me.chkUpperCase.Size = New System.Drawing.Size(192, 26)
        Me.chkUpperCase.TabIndex = 91
        Me.chkUpperCase.Text = "Uppercase Address Fields"
        Me.chkUpperCase.UseVisualStyleBackColor = True
        '
        'btnAcctNote
        '
        Me.btnAcctNote.AutoSize = True
        Me.btnAcctNote.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnAcctNote.BackColor = System.Drawing.Color.LightPink
        Me.btnAcctNote.Location = New System.Drawing.Point(328, 240)
        Me.btnAcctNote.Name = "btnAcctNote"
        Me.btnAcctNote.Size = New System.Drawing.Size(136, 27)
        Me.btnAcctNote.TabIndex = 89
        Me.btnAcctNote.Text = "View Account Note"
        Me.btnAcctNote.UseVisualStyleBackColor = False
        '
        'btnChooseAccount
        '
        Me.btnChooseAccount.AutoSize = True
        Me.btnChooseAccount.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnChooseAccount.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnChooseAccount.Location = New System.Drawing.Point(432, 0)
        Me.btnChooseAccount.Name = "btnChooseAccount"
        Me.btnChooseAccount.Size = New System.Drawing.Size(152, 27)
        Me.btnChooseAccount.TabIndex = 88
        Me.btnChooseAccount.Text = "Choose New Account"
        Me.btnChooseAccount.UseVisualStyleBackColor = False
        '
        'btnAcctUpdate
        '
        Me.btnAcctUpdate.AutoSize = True
        Me.btnAcctUpdate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnAcctUpdate.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAcctUpdate.Enabled = False
        Me.btnAcctUpdate.Location = New System.Drawing.Point(656, 440)
        Me.btnAcctUpdate.Name = "btnAcctUpdate"
        Me.btnAcctUpdate.Size = New System.Drawing.Size(119, 27)
        Me.btnAcctUpdate.TabIndex = 83
        Me.btnAcctUpdate.Text = "Update Account"
        Me.btnAcctUpdate.UseVisualStyleBackColor = False
        '
        'AcctBilling
        '
        Me.AcctBilling.DataSource = Me.AcctBillingBindingSource
        Me.AcctBilling.DisplayMember = "CycleName"
        Me.AcctBilling.FormattingEnabled = True
        Me.AcctBilling.Location = New System.Drawing.Point(488, 384)
        Me.AcctBilling.Name = "AcctBilling"
        Me.AcctBilling.Size = New System.Drawing.Size(280, 24)
        Me.AcctBilling.TabIndex = 82
        Me.AcctBilling.TabStop = False
        '
        'AcctBillingBindingSource
        '
        Me.AcctBillingBindingSource.DataMember = "AcctBilling"
        Me.AcctBillingBindingSource.DataSource = Me.DB_OLReg
        '
        'DB_OLReg
        '
        Me.DB_OLReg.DataSetName = "DB_OLReg"
        Me.DB_OLReg.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TuitionCalc
        '
        Me.TuitionCalc.FormattingEnabled = True
        Me.TuitionCalc.Items.AddRange(New Object() {"Class", "Table (Student)", "Table (Account)", "Time (Student)", "Time (Account)", "Custom Tuition"})
        Me.TuitionCalc.Location = New System.Drawing.Point(616, 412)
        Me.TuitionCalc.Name = "TuitionCalc"
        Me.TuitionCalc.Size = New System.Drawing.Size(152, 24)
        Me.TuitionCalc.TabIndex = 81
        Me.TuitionCalc.TabStop = False
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(632, 216)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(32, 22)
        Me.Label44.TabIndex = 80
        Me.Label44.Text = "Cell"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(632, 168)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(32, 22)
        Me.Label43.TabIndex = 79
        Me.Label43.Text = "Cell"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(216, 216)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(32, 22)
        Me.Label42.TabIndex = 78
        Me.Label42.Text = "Cell"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(216, 168)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(32, 22)
        Me.Label41.TabIndex = 77
        Me.Label41.Text = "Cell"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(424, 192)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(74, 22)
        Me.Label40.TabIndex = 76
        Me.Label40.Text = "Parent 2"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(0, 192)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(74, 22)
        Me.Label39.TabIndex = 75
        Me.Label39.Text = "Parent 2"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(424, 144)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(74, 22)
        Me.Label37.TabIndex = 74
        Me.Label37.Text = "Parent 1"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(424, 120)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(74, 22)
        Me.Label38.TabIndex = 73
        Me.Label38.Text = "Email"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(0, 144)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(74, 22)
        Me.Label36.TabIndex = 72
        Me.Label36.Text = "Parent 1"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(0, 120)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(74, 22)
        Me.Label35.TabIndex = 71
        Me.Label35.Text = "Email"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(424, 216)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(74, 22)
        Me.Label34.TabIndex = 70
        Me.Label34.Text = "Telephone"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(424, 168)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(74, 22)
        Me.Label33.TabIndex = 69
        Me.Label33.Text = "Telephone"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(424, 96)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(74, 22)
        Me.Label32.TabIndex = 68
        Me.Label32.Text = "Telephone"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(0, 216)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(74, 22)
        Me.Label31.TabIndex = 67
        Me.Label31.Text = "Telephone"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(0, 168)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(74, 22)
        Me.Label30.TabIndex = 66
        Me.Label30.Text = "Telephone"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.LightYellow
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label29.Location = New System.Drawing.Point(424, 240)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(352, 24)
        Me.Label29.TabIndex = 53
        Me.Label29.Text = "Emergency Contacts"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(0, 96)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(74, 22)
        Me.Label28.TabIndex = 52
        Me.Label28.Text = "Telephone"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AField21
        '
        Me.AField21.BackColor = System.Drawing.SystemColors.Window
        Me.AField21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AField21.Location = New System.Drawing.Point(672, 336)
        Me.AField21.Name = "AField21"
        Me.AField21.Size = New System.Drawing.Size(104, 22)
        Me.AField21.TabIndex = 51
        Me.AField21.Text = "AField"
        Me.AField21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AField20
        '
        Me.AField20.BackColor = System.Drawing.SystemColors.Window
        Me.AField20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AField20.Location = New System.Drawing.Point(424, 336)
        Me.AField20.Name = "AField20"
        Me.AField20.Size = New System.Drawing.Size(248, 22)
        Me.AField20.TabIndex = 50
        Me.AField20.Text = "AField"
        Me.AField20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AField19
        '
        Me.AField19.BackColor = System.Drawing.SystemColors.Window
        Me.AField19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AField19.Location = New System.Drawing.Point(672, 312)
        Me.AField19.Name = "AField19"
        Me.AField19.Size = New System.Drawing.Size(104, 22)
        Me.AField19.TabIndex = 49
        Me.AField19.Text = "AField"
        Me.AField19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AField18
        '
        Me.AField18.BackColor = System.Drawing.SystemColors.Window
        Me.AField18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AField18.Location = New System.Drawing.Point(424, 312)
        Me.AField18.Name = "AField18"
        Me.AField18.Size = New System.Drawing.Size(248, 22)
        Me.AField18.TabIndex = 48
        Me.AField18.Text = "AField"
        Me.AField18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AField17
        '
        Me.AField17.BackColor = System.Drawing.SystemColors.Window
        Me.AField17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AField17.Location = New System.Drawing.Point(672, 288)
        Me.AField17.Name = "AField17"
        Me.AField17.Size = New System.Drawing.Size(104, 22)
        Me.AField17.TabIndex = 47
        Me.AField17.Text = "AField"
        Me.AField17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AField16
        '
        Me.AField16.BackColor = System.Drawing.SystemColors.Window
        Me.AField16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AField16.Location = New System.Drawing.Point(424, 288)
        Me.AField16.Name = "AField16"
        Me.AField16.Size = New System.Drawing.Size(248, 22)
        Me.AField16.TabIndex = 46
        Me.AField16.Text = "AField"
        Me.AField16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AField15
        '
        Me.AField15.BackColor = System.Drawing.SystemColors.Window
        Me.AField15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AField15.Location = New System.Drawing.Point(672, 264)
        Me.AField15.Name = "AField15"
        Me.AField15.Size = New System.Drawing.Size(104, 22)
        Me.AField15.TabIndex = 45
        Me.AField15.Text = "AField"
        Me.AField15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AField14
        '
        Me.AField14.BackColor = System.Drawing.SystemColors.Window
        Me.AField14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AField14.Location = New System.Drawing.Point(424, 264)
        Me.AField14.Name = "AField14"
        Me.AField14.Size = New System.Drawing.Size(248, 22)
        Me.AField14.TabIndex = 44
        Me.AField14.Text = "AField"
        Me.AField14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AField13
        '
        Me.AField13.BackColor = System.Drawing.SystemColors.Window
        Me.AField13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AField13.Location = New System.Drawing.Point(664, 216)
        Me.AField13.Name = "AField13"
        Me.AField13.Size = New System.Drawing.Size(112, 22)
        Me.AField13.TabIndex = 43
        Me.AField13.Text = "AField"
        Me.AField13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AField12
        '
        Me.AField12.BackColor = System.Drawing.SystemColors.Window
        Me.AField12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AField12.Location = New System.Drawing.Point(496, 216)
        Me.AField12.Name = "AField12"
        Me.AField12.Size = New System.Drawing.Size(112, 22)
        Me.AField12.TabIndex = 42
        Me.AField12.Text = "AField"
        Me.AField12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AField11
        '
        Me.AField11.BackColor = System.Drawing.SystemColors.Window
        Me.AField11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AField11.Location = New System.Drawing.Point(496, 192)
        Me.AField11.Name = "AField11"
        Me.AField11.Size = New System.Drawing.Size(280, 22)
        Me.AField11.TabIndex = 41
        Me.AField11.Text = "AField"
        Me.AField11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AField10
        '
        Me.AField10.BackColor = System.Drawing.SystemColors.Window
        Me.AField10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AField10.Location = New System.Drawing.Point(664, 168)
        Me.AField10.Name = "AField10"
        Me.AField10.Size = New System.Drawing.Size(112, 22)
        Me.AField10.TabIndex = 40
        Me.AField10.Text = "AField"
        Me.AField10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AField9
        '
        Me.AField9.BackColor = System.Drawing.SystemColors.Window
        Me.AField9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AField9.Location = New System.Drawing.Point(496, 168)
        Me.AField9.Name = "AField9"
        Me.AField9.Size = New System.Drawing.Size(112, 22)
        Me.AField9.TabIndex = 39
        Me.AField9.Text = "AField"
        Me.AField9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AField8
        '
        Me.AField8.BackColor = System.Drawing.SystemColors.Window
        Me.AField8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AField8.Location = New System.Drawing.Point(496, 144)
        Me.AField8.Name = "AField8"
        Me.AField8.Size = New System.Drawing.Size(280, 22)
        Me.AField8.TabIndex = 38
        Me.AField8.Text = "AField"
        Me.AField8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AField7
        '
        Me.AField7.BackColor = System.Drawing.SystemColors.Window
        Me.AField7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AField7.Location = New System.Drawing.Point(496, 120)
        Me.AField7.Name = "AField7"
        Me.AField7.Size = New System.Drawing.Size(280, 22)
        Me.AField7.TabIndex = 37
        Me.AField7.Text = "AField"
        Me.AField7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AField6
        '
        Me.AField6.BackColor = System.Drawing.SystemColors.Window
        Me.AField6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AField6.Location = New System.Drawing.Point(496, 96)
        Me.AField6.Name = "AField6"
        Me.AField6.Size = New System.Drawing.Size(112, 22)
        Me.AField6.TabIndex = 36
        Me.AField6.Text = "AField"
        Me.AField6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AField5
        '
        Me.AField5.BackColor = System.Drawing.SystemColors.Window
        Me.AField5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AField5.Location = New System.Drawing.Point(664, 72)
        Me.AField5.Name = "AField5"
        Me.AField5.Size = New System.Drawing.Size(112, 22)
        Me.AField5.TabIndex = 35
        Me.AField5.Text = "AField"
        Me.AField5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AField4
        '
        Me.AField4.BackColor = System.Drawing.SystemColors.Window
        Me.AField4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AField4.Location = New System.Drawing.Point(624, 72)
        Me.AField4.Name = "AField4"
        Me.AField4.Size = New System.Drawing.Size(40, 22)
        Me.AField4.TabIndex = 34
        Me.AField4.Text = "AF"
        Me.AField4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AField3
        '
        Me.AField3.BackColor = System.Drawing.SystemColors.Window
        Me.AField3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AField3.Location = New System.Drawing.Point(424, 72)
        Me.AField3.Name = "AField3"
        Me.AField3.Size = New System.Drawing.Size(200, 22)
        Me.AField3.TabIndex = 33
        Me.AField3.Text = "AField"
        Me.AField3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AField2
        '
        Me.AField2.BackColor = System.Drawing.SystemColors.Window
        Me.AField2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AField2.Location = New System.Drawing.Point(424, 48)
        Me.AField2.Name = "AField2"
        Me.AField2.Size = New System.Drawing.Size(352, 22)
        Me.AField2.TabIndex = 32
        Me.AField2.Text = "AField"
        Me.AField2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.btnReg6)
        Me.GroupBox4.Controls.Add(Me.btnReg5)
        Me.GroupBox4.Controls.Add(Me.btnReg4)
        Me.GroupBox4.Controls.Add(Me.btnReg3)
        Me.GroupBox4.Controls.Add(Me.btnReg2)
        Me.GroupBox4.Controls.Add(Me.btnReg1)
        Me.GroupBox4.Controls.Add(Me.btnView6)
        Me.GroupBox4.Controls.Add(Me.btnView5)
        Me.GroupBox4.Controls.Add(Me.btnView4)
        Me.GroupBox4.Controls.Add(Me.btnView3)
        Me.GroupBox4.Controls.Add(Me.btnView2)
        Me.GroupBox4.Controls.Add(Me.btnView1)
        Me.GroupBox4.Controls.Add(Me.StuName6)
        Me.GroupBox4.Controls.Add(Me.StuName5)
        Me.GroupBox4.Controls.Add(Me.StuName4)
        Me.GroupBox4.Controls.Add(Me.StuName3)
        Me.GroupBox4.Controls.Add(Me.StuName2)
        Me.GroupBox4.Controls.Add(Me.StuName1)
        Me.GroupBox4.Location = New System.Drawing.Point(0, 360)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(472, 160)
        Me.GroupBox4.TabIndex = 29
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Students Registered"
        '
        'btnReg6
        '
        Me.btnReg6.AutoSize = True
        Me.btnReg6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnReg6.BackColor = System.Drawing.SystemColors.Control
        Me.btnReg6.Enabled = False
        Me.btnReg6.Location = New System.Drawing.Point(384, 136)
        Me.btnReg6.Name = "btnReg6"
        Me.btnReg6.Size = New System.Drawing.Size(71, 27)
        Me.btnReg6.TabIndex = 36
        Me.btnReg6.Text = "Register"
        Me.btnReg6.UseVisualStyleBackColor = False
        '
        'btnReg5
        '
        Me.btnReg5.AutoSize = True
        Me.btnReg5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnReg5.BackColor = System.Drawing.SystemColors.Control
        Me.btnReg5.Enabled = False
        Me.btnReg5.Location = New System.Drawing.Point(384, 112)
        Me.btnReg5.Name = "btnReg5"
        Me.btnReg5.Size = New System.Drawing.Size(71, 27)
        Me.btnReg5.TabIndex = 35
        Me.btnReg5.Text = "Register"
        Me.btnReg5.UseVisualStyleBackColor = False
        '
        'btnReg4
        '
        Me.btnReg4.AutoSize = True
        Me.btnReg4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnReg4.BackColor = System.Drawing.SystemColors.Control
        Me.btnReg4.Enabled = False
        Me.btnReg4.Location = New System.Drawing.Point(384, 88)
        Me.btnReg4.Name = "btnReg4"
        Me.btnReg4.Size = New System.Drawing.Size(71, 27)
        Me.btnReg4.TabIndex = 34
        Me.btnReg4.Text = "Register"
        Me.btnReg4.UseVisualStyleBackColor = False
        '
        'btnReg3
        '
        Me.btnReg3.AutoSize = True
        Me.btnReg3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnReg3.BackColor = System.Drawing.SystemColors.Control
        Me.btnReg3.Enabled = False
        Me.btnReg3.Location = New System.Drawing.Point(384, 64)
        Me.btnReg3.Name = "btnReg3"
        Me.btnReg3.Size = New System.Drawing.Size(71, 27)
        Me.btnReg3.TabIndex = 33
        Me.btnReg3.Text = "Register"
        Me.btnReg3.UseVisualStyleBackColor = False
        '
        'btnReg2
        '
        Me.btnReg2.AutoSize = True
        Me.btnReg2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnReg2.BackColor = System.Drawing.SystemColors.Control
        Me.btnReg2.Enabled = False
        Me.btnReg2.Location = New System.Drawing.Point(384, 40)
        Me.btnReg2.Name = "btnReg2"
        Me.btnReg2.Size = New System.Drawing.Size(71, 27)
        Me.btnReg2.TabIndex = 32
        Me.btnReg2.Text = "Register"
        Me.btnReg2.UseVisualStyleBackColor = False
        '
        'btnReg1
        '
        Me.btnReg1.AutoSize = True
        Me.btnReg1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnReg1.BackColor = System.Drawing.SystemColors.Control
        Me.btnReg1.Enabled = False
        Me.btnReg1.Location = New System.Drawing.Point(384, 16)
        Me.btnReg1.Name = "btnReg1"
        Me.btnReg1.Size = New System.Drawing.Size(71, 27)
        Me.btnReg1.TabIndex = 31
        Me.btnReg1.Text = "Register"
        Me.btnReg1.UseVisualStyleBackColor = False
        '
        'btnView6
        '
        Me.btnView6.AutoSize = True
        Me.btnView6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnView6.BackColor = System.Drawing.SystemColors.Control
        Me.btnView6.Enabled = False
        Me.btnView6.Location = New System.Drawing.Point(256, 136)
        Me.btnView6.Name = "btnView6"
        Me.btnView6.Size = New System.Drawing.Size(100, 27)
        Me.btnView6.TabIndex = 30
        Me.btnView6.Text = "View Classes"
        Me.btnView6.UseVisualStyleBackColor = False
        '
        'btnView5
        '
        Me.btnView5.AutoSize = True
        Me.btnView5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnView5.BackColor = System.Drawing.SystemColors.Control
        Me.btnView5.Enabled = False
        Me.btnView5.Location = New System.Drawing.Point(256, 112)
        Me.btnView5.Name = "btnView5"
        Me.btnView5.Size = New System.Drawing.Size(100, 27)
        Me.btnView5.TabIndex = 29
        Me.btnView5.Text = "View Classes"
        Me.btnView5.UseVisualStyleBackColor = False
        '
        'btnView4
        '
        Me.btnView4.AutoSize = True
        Me.btnView4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnView4.BackColor = System.Drawing.SystemColors.Control
        Me.btnView4.Enabled = False
        Me.btnView4.Location = New System.Drawing.Point(256, 88)
        Me.btnView4.Name = "btnView4"
        Me.btnView4.Size = New System.Drawing.Size(100, 27)
        Me.btnView4.TabIndex = 28
        Me.btnView4.Text = "View Classes"
        Me.btnView4.UseVisualStyleBackColor = False
        '
        'btnView3
        '
        Me.btnView3.AutoSize = True
        Me.btnView3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnView3.BackColor = System.Drawing.SystemColors.Control
        Me.btnView3.Enabled = False
        Me.btnView3.Location = New System.Drawing.Point(256, 64)
        Me.btnView3.Name = "btnView3"
        Me.btnView3.Size = New System.Drawing.Size(100, 27)
        Me.btnView3.TabIndex = 27
        Me.btnView3.Text = "View Classes"
        Me.btnView3.UseVisualStyleBackColor = False
        '
        'btnView2
        '
        Me.btnView2.AutoSize = True
        Me.btnView2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnView2.BackColor = System.Drawing.SystemColors.Control
        Me.btnView2.Enabled = False
        Me.btnView2.Location = New System.Drawing.Point(256, 40)
        Me.btnView2.Name = "btnView2"
        Me.btnView2.Size = New System.Drawing.Size(100, 27)
        Me.btnView2.TabIndex = 26
        Me.btnView2.Text = "View Classes"
        Me.btnView2.UseVisualStyleBackColor = False
        '
        'btnView1
        '
        Me.btnView1.AutoSize = True
        Me.btnView1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnView1.BackColor = System.Drawing.SystemColors.Control
        Me.btnView1.Enabled = False
        Me.btnView1.Location = New System.Drawing.Point(256, 16)
        Me.btnView1.Name = "btnView1"
        Me.btnView1.Size = New System.Drawing.Size(100, 27)
        Me.btnView1.TabIndex = 25
        Me.btnView1.Text = "View Classes"
        Me.btnView1.UseVisualStyleBackColor = False
        '
        'StuName6
        '
        Me.StuName6.Location = New System.Drawing.Point(0, 136)
        Me.StuName6.MaxLength = 35
        Me.StuName6.Name = "StuName6"
        Me.StuName6.Size = New System.Drawing.Size(256, 23)
        Me.StuName6.TabIndex = 24
        '
        'StuName5
        '
        Me.StuName5.Location = New System.Drawing.Point(0, 112)
        Me.StuName5.MaxLength = 35
        Me.StuName5.Name = "StuName5"
        Me.StuName5.Size = New System.Drawing.Size(256, 23)
        Me.StuName5.TabIndex = 23
        '
        'StuName4
        '
        Me.StuName4.Location = New System.Drawing.Point(0, 88)
        Me.StuName4.MaxLength = 35
        Me.StuName4.Name = "StuName4"
        Me.StuName4.Size = New System.Drawing.Size(256, 23)
        Me.StuName4.TabIndex = 22
        '
        'StuName3
        '
        Me.StuName3.Location = New System.Drawing.Point(0, 64)
        Me.StuName3.MaxLength = 35
        Me.StuName3.Name = "StuName3"
        Me.StuName3.Size = New System.Drawing.Size(256, 23)
        Me.StuName3.TabIndex = 21
        '
        'StuName2
        '
        Me.StuName2.Location = New System.Drawing.Point(0, 40)
        Me.StuName2.MaxLength = 35
        Me.StuName2.Name = "StuName2"
        Me.StuName2.Size = New System.Drawing.Size(256, 23)
        Me.StuName2.TabIndex = 20
        '
        'StuName1
        '
        Me.StuName1.Location = New System.Drawing.Point(0, 16)
        Me.StuName1.MaxLength = 35
        Me.StuName1.Name = "StuName1"
        Me.StuName1.Size = New System.Drawing.Size(256, 23)
        Me.StuName1.TabIndex = 19
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.AntiqueWhite
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Location = New System.Drawing.Point(488, 360)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(280, 24)
        Me.Label9.TabIndex = 28
        Me.Label9.Text = "Account Billing Frequency"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RField20
        '
        Me.RField20.Location = New System.Drawing.Point(0, 336)
        Me.RField20.MaxLength = 35
        Me.RField20.Name = "RField20"
        Me.RField20.Size = New System.Drawing.Size(256, 23)
        Me.RField20.TabIndex = 24
        '
        'RField18
        '
        Me.RField18.Location = New System.Drawing.Point(0, 312)
        Me.RField18.MaxLength = 35
        Me.RField18.Name = "RField18"
        Me.RField18.Size = New System.Drawing.Size(256, 23)
        Me.RField18.TabIndex = 22
        '
        'RField16
        '
        Me.RField16.Location = New System.Drawing.Point(0, 288)
        Me.RField16.MaxLength = 35
        Me.RField16.Name = "RField16"
        Me.RField16.Size = New System.Drawing.Size(256, 23)
        Me.RField16.TabIndex = 20
        '
        'RField14
        '
        Me.RField14.Location = New System.Drawing.Point(0, 264)
        Me.RField14.MaxLength = 35
        Me.RField14.Name = "RField14"
        Me.RField14.Size = New System.Drawing.Size(256, 23)
        Me.RField14.TabIndex = 18
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.AntiqueWhite
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Location = New System.Drawing.Point(488, 412)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(128, 24)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "Calculate Tuition By"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.LightYellow
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Location = New System.Drawing.Point(0, 240)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(360, 24)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Emergency Contacts"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RField11
        '
        Me.RField11.Location = New System.Drawing.Point(80, 192)
        Me.RField11.MaxLength = 35
        Me.RField11.Name = "RField11"
        Me.RField11.Size = New System.Drawing.Size(280, 23)
        Me.RField11.TabIndex = 13
        '
        'RField8
        '
        Me.RField8.Location = New System.Drawing.Point(80, 144)
        Me.RField8.MaxLength = 35
        Me.RField8.Name = "RField8"
        Me.RField8.Size = New System.Drawing.Size(280, 23)
        Me.RField8.TabIndex = 10
        '
        'RField7
        '
        Me.RField7.Location = New System.Drawing.Point(80, 120)
        Me.RField7.MaxLength = 255
        Me.RField7.Name = "RField7"
        Me.RField7.Size = New System.Drawing.Size(280, 23)
        Me.RField7.TabIndex = 9
        '
        'RField5
        '
        Me.RField5.Location = New System.Drawing.Point(248, 72)
        Me.RField5.MaxLength = 10
        Me.RField5.Name = "RField5"
        Me.RField5.Size = New System.Drawing.Size(112, 23)
        Me.RField5.TabIndex = 7
        '
        'RField4
        '
        Me.RField4.Location = New System.Drawing.Point(200, 72)
        Me.RField4.MaxLength = 3
        Me.RField4.Name = "RField4"
        Me.RField4.Size = New System.Drawing.Size(48, 23)
        Me.RField4.TabIndex = 6
        '
        'RField3
        '
        Me.RField3.Location = New System.Drawing.Point(0, 72)
        Me.RField3.MaxLength = 20
        Me.RField3.Name = "RField3"
        Me.RField3.Size = New System.Drawing.Size(200, 23)
        Me.RField3.TabIndex = 5
        '
        'RField2
        '
        Me.RField2.Location = New System.Drawing.Point(0, 48)
        Me.RField2.MaxLength = 35
        Me.RField2.Name = "RField2"
        Me.RField2.Size = New System.Drawing.Size(360, 23)
        Me.RField2.TabIndex = 4
        '
        'RField1
        '
        Me.RField1.Location = New System.Drawing.Point(168, 24)
        Me.RField1.MaxLength = 35
        Me.RField1.Name = "RField1"
        Me.RField1.Size = New System.Drawing.Size(192, 23)
        Me.RField1.TabIndex = 3
        '
        'RField0
        '
        Me.RField0.Location = New System.Drawing.Point(0, 24)
        Me.RField0.MaxLength = 20
        Me.RField0.Name = "RField0"
        Me.RField0.Size = New System.Drawing.Size(168, 23)
        Me.RField0.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.LightYellow
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Location = New System.Drawing.Point(0, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(360, 24)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Registration Account Information Received"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnAcctNext
        '
        Me.btnAcctNext.AutoSize = True
        Me.btnAcctNext.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnAcctNext.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAcctNext.Location = New System.Drawing.Point(656, 468)
        Me.btnAcctNext.Name = "btnAcctNext"
        Me.btnAcctNext.Size = New System.Drawing.Size(121, 27)
        Me.btnAcctNext.TabIndex = 84
        Me.btnAcctNext.Text = "Next Account >>"
        Me.btnAcctNext.UseVisualStyleBackColor = False
        '
        'btnRegCharge
        '
        Me.btnRegCharge.AutoSize = True
        Me.btnRegCharge.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnRegCharge.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnRegCharge.Location = New System.Drawing.Point(488, 440)
        Me.btnRegCharge.Name = "btnRegCharge"
        Me.btnRegCharge.Size = New System.Drawing.Size(144, 27)
        Me.btnRegCharge.TabIndex = 86
        Me.btnRegCharge.Text = "Registration Charge"
        Me.btnRegCharge.UseVisualStyleBackColor = False
        '
        'btnTuitCharge
        '
        Me.btnTuitCharge.AutoSize = True
        Me.btnTuitCharge.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnTuitCharge.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTuitCharge.Location = New System.Drawing.Point(488, 468)
        Me.btnTuitCharge.Name = "btnTuitCharge"
        Me.btnTuitCharge.Size = New System.Drawing.Size(111, 27)
        Me.btnTuitCharge.TabIndex = 87
        Me.btnTuitCharge.Text = "Tuition Charge"
        Me.btnTuitCharge.UseVisualStyleBackColor = False
        '
        'Student
        '
        Me.Student.AutoScroll = True
        Me.Student.Controls.Add(Me.Label4)
        Me.Student.Controls.Add(Me.chkDiscount)
        Me.Student.Controls.Add(Me.STuitionCalc)
        Me.Student.Controls.Add(Me.Label23)
        Me.Student.Controls.Add(Me.RowCount1)
        Me.Student.Controls.Add(Me.DiscountPanel)
        Me.Student.Controls.Add(Me.Label16)
        Me.Student.Controls.Add(Me.SGrade)
        Me.Student.Controls.Add(Me.btnAdditionalClasses)
        Me.Student.Controls.Add(Me.ClRosterGrid)
        Me.Student.Controls.Add(Me.SGender)
        Me.Student.Controls.Add(Me.StuID)
        Me.Student.Controls.Add(Me.btnNextStudent)
        Me.Student.Controls.Add(Me.SField10)
        Me.Student.Controls.Add(Me.SField9)
        Me.Student.Controls.Add(Me.Label21)
        Me.Student.Controls.Add(Me.Label20)
        Me.Student.Controls.Add(Me.SAge)
        Me.Student.Controls.Add(Me.Label18)
        Me.Student.Controls.Add(Me.Label17)
        Me.Student.Controls.Add(Me.Label15)
        Me.Student.Controls.Add(Me.Label14)
        Me.Student.Controls.Add(Me.SField8)
        Me.Student.Controls.Add(Me.SField7)
        Me.Student.Controls.Add(Me.SField6)
        Me.Student.Controls.Add(Me.SField5)
        Me.Student.Controls.Add(Me.SField3)
        Me.Student.Controls.Add(Me.SField2)
        Me.Student.Controls.Add(Me.SFIeld4)
        Me.Student.Controls.Add(Me.SField1)
        Me.Student.Controls.Add(Me.SField0)
        Me.Student.Controls.Add(Me.Label5)
        Me.Student.Controls.Add(Me.Label10)
        Me.Student.Controls.Add(Me.Label11)
        Me.Student.Controls.Add(Me.Label12)
        Me.Student.Controls.Add(Me.Label13)
        Me.Student.Controls.Add(Me.Label3)
        Me.Student.Controls.Add(Me.ClassGrid1)
        Me.Student.Location = New System.Drawing.Point(4, 25)
        Me.Student.Name = "Student"
        Me.Student.Size = New System.Drawing.Size(776, 523)
        Me.Student.TabIndex = 4
        Me.Student.Text = "Student"
        Me.Student.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 144)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 22)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Doctor"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkDiscount
        '
        Me.chkDiscount.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkDiscount.Location = New System.Drawing.Point(8, 168)
        Me.chkDiscount.Name = "chkDiscount"
        Me.chkDiscount.Size = New System.Drawing.Size(88, 40)
        Me.chkDiscount.TabIndex = 183
        Me.chkDiscount.Text = "Student Discount"
        Me.chkDiscount.UseVisualStyleBackColor = True
        '
        'STuitionCalc
        '
        Me.STuitionCalc.FormattingEnabled = True
        Me.STuitionCalc.Items.AddRange(New Object() {"Class", "Table (Student)", "Table (Account)", "Time (Student)", "Time (Account)", "Custom Tuition"})
        Me.STuitionCalc.Location = New System.Drawing.Point(576, 176)
        Me.STuitionCalc.Name = "STuitionCalc"
        Me.STuitionCalc.Size = New System.Drawing.Size(168, 24)
        Me.STuitionCalc.TabIndex = 83
        Me.STuitionCalc.TabStop = False
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.AntiqueWhite
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label23.Location = New System.Drawing.Point(448, 176)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(128, 24)
        Me.Label23.TabIndex = 82
        Me.Label23.Text = "Calculate Tuition By"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RowCount1
        '
        Me.RowCount1.BackColor = System.Drawing.Color.White
        Me.RowCount1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RowCount1.Location = New System.Drawing.Point(288, 336)
        Me.RowCount1.Name = "RowCount1"
        Me.RowCount1.Size = New System.Drawing.Size(216, 24)
        Me.RowCount1.TabIndex = 22
        Me.RowCount1.Text = "RowCount1"
        Me.RowCount1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DiscountPanel
        '
        Me.DiscountPanel.BackColor = System.Drawing.Color.LightPink
        Me.DiscountPanel.Controls.Add(Me.Label22)
        Me.DiscountPanel.Controls.Add(Me.DiscountTextBox)
        Me.DiscountPanel.Controls.Add(Me.Label19)
        Me.DiscountPanel.Controls.Add(Me.DiscountList)
        Me.DiscountPanel.Location = New System.Drawing.Point(100, 168)
        Me.DiscountPanel.Name = "DiscountPanel"
        Me.DiscountPanel.Size = New System.Drawing.Size(344, 32)
        Me.DiscountPanel.TabIndex = 21
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(8, 4)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(112, 23)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "Tuition Discount"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DiscountTextBox
        '
        Me.DiscountTextBox.Location = New System.Drawing.Point(280, 4)
        Me.DiscountTextBox.Name = "DiscountTextBox"
        Me.DiscountTextBox.Size = New System.Drawing.Size(56, 23)
        Me.DiscountTextBox.TabIndex = 3
        Me.DiscountTextBox.Text = "0.00"
        Me.DiscountTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(224, 4)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(56, 23)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "Amount"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DiscountList
        '
        Me.DiscountList.FormattingEnabled = True
        Me.DiscountList.Items.AddRange(New Object() {"None", "Amount", "Percent"})
        Me.DiscountList.Location = New System.Drawing.Point(120, 4)
        Me.DiscountList.Name = "DiscountList"
        Me.DiscountList.Size = New System.Drawing.Size(96, 24)
        Me.DiscountList.TabIndex = 2
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(608, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(80, 22)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Student No."
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SGrade
        '
        Me.SGrade.HidePromptOnLeave = True
        Me.SGrade.Location = New System.Drawing.Point(368, 120)
        Me.SGrade.Margin = New System.Windows.Forms.Padding(4)
        Me.SGrade.Mask = ">AAA"
        Me.SGrade.Name = "SGrade"
        Me.SGrade.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.SGrade.Size = New System.Drawing.Size(40, 23)
        Me.SGrade.TabIndex = 10
        Me.SGrade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnAdditionalClasses
        '
        Me.btnAdditionalClasses.AutoSize = True
        Me.btnAdditionalClasses.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnAdditionalClasses.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAdditionalClasses.Location = New System.Drawing.Point(584, 336)
        Me.btnAdditionalClasses.Name = "btnAdditionalClasses"
        Me.btnAdditionalClasses.Size = New System.Drawing.Size(176, 27)
        Me.btnAdditionalClasses.TabIndex = 19
        Me.btnAdditionalClasses.Text = "Select Additional Classes"
        Me.btnAdditionalClasses.UseVisualStyleBackColor = False
        '
        'ClRosterGrid
        '
        Me.ClRosterGrid.DataSource = Me.ClRosterBindingSource
        Appearance82.BackColor = System.Drawing.SystemColors.Window
        Appearance82.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ClRosterGrid.DisplayLayout.Appearance = Appearance82
        Me.ClRosterGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        ClType.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        ClType.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance79.TextHAlignAsString = "Center"
        ClType.Header.Appearance = Appearance79
        ClType.Header.Caption = "Class"
        ClType.Header.VisiblePosition = 1
        ClType.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        ClType.Width = 80
        ClLevel.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance73.TextHAlignAsString = "Center"
        ClLevel.CellAppearance = Appearance73
        ClLevel.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance74.FontData.SizeInPoints = 9.0!
        Appearance74.TextHAlignAsString = "Center"
        ClLevel.Header.Appearance = Appearance74
        ClLevel.Header.Caption = "Level"
        ClLevel.Header.VisiblePosition = 2
        ClLevel.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        ClLevel.Width = 48
        ClRoom.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance75.TextHAlignAsString = "Center"
        ClRoom.CellAppearance = Appearance75
        ClRoom.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance70.FontData.SizeInPoints = 9.0!
        Appearance70.TextHAlignAsString = "Left"
        ClRoom.Header.Appearance = Appearance70
        ClRoom.Header.Caption = "Room"
        ClRoom.Header.VisiblePosition = 3
        ClRoom.Hidden = True
        ClRoom.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        ClRoom.Width = 48
        ClDay.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance67.TextHAlignAsString = "Center"
        ClDay.CellAppearance = Appearance67
        ClDay.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance64.TextHAlignAsString = "Center"
        ClDay.Header.Appearance = Appearance64
        ClDay.Header.Caption = "Day"
        ClDay.Header.VisiblePosition = 4
        ClDay.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        ClDay.Width = 40
        ClStart.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance65.TextHAlignAsString = "Right"
        ClStart.CellAppearance = Appearance65
        ClStart.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance62.TextHAlignAsString = "Center"
        ClStart.Header.Appearance = Appearance62
        ClStart.Header.Caption = "Start"
        ClStart.Header.VisiblePosition = 5
        ClStart.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        ClStart.Width = 64
        ClStop.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance63.TextHAlignAsString = "Right"
        ClStop.CellAppearance = Appearance63
        ClStop.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance56.TextHAlignAsString = "Center"
        ClStop.Header.Appearance = Appearance56
        ClStop.Header.Caption = "End"
        ClStop.Header.VisiblePosition = 6
        ClStop.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        ClStop.Width = 64
        ClInstructor.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        ClInstructor.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance57.TextHAlignAsString = "Center"
        ClInstructor.Header.Appearance = Appearance57
        ClInstructor.Header.Caption = "Teacher"
        ClInstructor.Header.VisiblePosition = 8
        ClInstructor.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        ClInstructor.Width = 183
        Appearance58.TextHAlignAsString = "Right"
        Tuition.CellAppearance = Appearance58
        Tuition.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Tuition.Format = "#,##0.00"
        Appearance59.TextHAlignAsString = "Center"
        Tuition.Header.Appearance = Appearance59
        Tuition.Header.VisiblePosition = 7
        Tuition.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        Tuition.Width = 78
        Recital.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Recital.Header.VisiblePosition = 9
        Recital.Hidden = True
        Recital.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        Recital.Width = 63
        Edit.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Edit.Header.VisiblePosition = 10
        Edit.Hidden = True
        Edit.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        Edit.Width = 46
        ClID.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        ClID.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance46.TextHAlignAsString = "Center"
        ClID.Header.Appearance = Appearance46
        ClID.Header.VisiblePosition = 0
        ClID.Hidden = True
        ClID.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        ClRID.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        ClRID.Header.VisiblePosition = 11
        ClRID.Hidden = True
        ClRID.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        ClRID.Width = 58
        ClDescription.Header.VisiblePosition = 12
        ClDescription.Hidden = True
        ClDescription.Width = 100
        Drop.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        Drop.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance47.TextHAlignAsString = "Center"
        Drop.CellAppearance = Appearance47
        Appearance48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance48.TextHAlignAsString = "Center"
        Drop.CellButtonAppearance = Appearance48
        Drop.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance49.TextHAlignAsString = "Center"
        Drop.Header.Appearance = Appearance49
        Drop.Header.Caption = ""
        Drop.Header.VisiblePosition = 13
        Drop.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        Drop.NullText = "Drop"
        Drop.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        Drop.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        Drop.Width = 64
        UltraGridBand1.Columns.AddRange(New Object() {ClType, ClLevel, ClRoom, ClDay, ClStart, ClStop, ClInstructor, Tuition, Recital, Edit, ClID, ClRID, ClDescription, Drop})
        Me.ClRosterGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.ClRosterGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ClRosterGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.ClRosterGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance50.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance50.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance50.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance50.BorderColor = System.Drawing.SystemColors.Window
        Me.ClRosterGrid.DisplayLayout.GroupByBox.Appearance = Appearance50
        Appearance51.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ClRosterGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance51
        Me.ClRosterGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ClRosterGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance52.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance52.BackColor2 = System.Drawing.SystemColors.Control
        Appearance52.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance52.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ClRosterGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance52
        Me.ClRosterGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ClRosterGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance53.BackColor = System.Drawing.SystemColors.Window
        Appearance53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ClRosterGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance53
        Appearance54.BackColor = System.Drawing.SystemColors.Highlight
        Appearance54.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ClRosterGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance54
        Me.ClRosterGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.WithinBand
        Me.ClRosterGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Me.ClRosterGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ClRosterGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance60.BackColor = System.Drawing.SystemColors.Window
        Me.ClRosterGrid.DisplayLayout.Override.CardAreaAppearance = Appearance60
        Appearance66.BorderColor = System.Drawing.Color.Silver
        Appearance66.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ClRosterGrid.DisplayLayout.Override.CellAppearance = Appearance66
        Me.ClRosterGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ClRosterGrid.DisplayLayout.Override.CellPadding = 0
        Appearance71.BackColor = System.Drawing.SystemColors.Control
        Appearance71.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance71.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance71.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance71.BorderColor = System.Drawing.SystemColors.Window
        Me.ClRosterGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance71
        Appearance76.TextHAlignAsString = "Left"
        Me.ClRosterGrid.DisplayLayout.Override.HeaderAppearance = Appearance76
        Me.ClRosterGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.ClRosterGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance80.BackColor = System.Drawing.SystemColors.Window
        Appearance80.BorderColor = System.Drawing.Color.Silver
        Me.ClRosterGrid.DisplayLayout.Override.RowAppearance = Appearance80
        Me.ClRosterGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance83.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClRosterGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance83
        Me.ClRosterGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.ClRosterGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ClRosterGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ClRosterGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ClRosterGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClRosterGrid.Location = New System.Drawing.Point(8, 368)
        Me.ClRosterGrid.Name = "ClRosterGrid"
        Me.ClRosterGrid.Size = New System.Drawing.Size(640, 148)
        Me.ClRosterGrid.TabIndex = 18
        Me.ClRosterGrid.Text = "Current Classes"
        '
        'ClRosterBindingSource
        '
        Me.ClRosterBindingSource.DataMember = "ClRoster"
        Me.ClRosterBindingSource.DataSource = Me.DB_Student
        '
        'DB_Student
        '
        Me.DB_Student.DataSetName = "DB_Student"
        Me.DB_Student.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SGender
        '
        Me.SGender.FormattingEnabled = True
        Me.SGender.Items.AddRange(New Object() {"Female", "Male"})
        Me.SGender.Location = New System.Drawing.Point(328, 96)
        Me.SGender.Name = "SGender"
        Me.SGender.Size = New System.Drawing.Size(80, 24)
        Me.SGender.TabIndex = 8
        '
        'StuID
        '
        Me.StuID.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StuID.Location = New System.Drawing.Point(696, 0)
        Me.StuID.Name = "StuID"
        Me.StuID.Size = New System.Drawing.Size(48, 24)
        Me.StuID.TabIndex = 17
        Me.StuID.Text = "StuID"
        Me.StuID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnNextStudent
        '
        Me.btnNextStudent.AutoSize = True
        Me.btnNextStudent.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnNextStudent.BackColor = System.Drawing.SystemColors.Control
        Me.btnNextStudent.Location = New System.Drawing.Point(656, 488)
        Me.btnNextStudent.Name = "btnNextStudent"
        Me.btnNextStudent.Size = New System.Drawing.Size(99, 27)
        Me.btnNextStudent.TabIndex = 15
        Me.btnNextStudent.Text = "Next Student"
        Me.btnNextStudent.UseVisualStyleBackColor = False
        '
        'SField10
        '
        Me.SField10.AcceptsReturn = True
        Me.SField10.Location = New System.Drawing.Point(448, 112)
        Me.SField10.MaxLength = 255
        Me.SField10.Multiline = True
        Me.SField10.Name = "SField10"
        Me.SField10.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SField10.Size = New System.Drawing.Size(296, 64)
        Me.SField10.TabIndex = 14
        '
        'SField9
        '
        Me.SField9.AcceptsReturn = True
        Me.SField9.Location = New System.Drawing.Point(448, 24)
        Me.SField9.MaxLength = 255
        Me.SField9.Multiline = True
        Me.SField9.Name = "SField9"
        Me.SField9.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SField9.Size = New System.Drawing.Size(296, 64)
        Me.SField9.TabIndex = 13
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(448, 88)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(72, 22)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "Medical"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(448, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(72, 22)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "Allergies"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SAge
        '
        Me.SAge.BackColor = System.Drawing.SystemColors.Window
        Me.SAge.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SAge.Location = New System.Drawing.Point(208, 96)
        Me.SAge.Name = "SAge"
        Me.SAge.Size = New System.Drawing.Size(112, 22)
        Me.SAge.TabIndex = 7
        Me.SAge.Text = "SAge"
        Me.SAge.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(176, 96)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(36, 22)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "Age"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(312, 120)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(57, 22)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Grade"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(248, 144)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(49, 22)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Phone"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(264, 48)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(32, 22)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Cell"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SField8
        '
        Me.SField8.Location = New System.Drawing.Point(296, 144)
        Me.SField8.Name = "SField8"
        Me.SField8.Size = New System.Drawing.Size(112, 23)
        Me.SField8.TabIndex = 12
        '
        'SField7
        '
        Me.SField7.Location = New System.Drawing.Point(72, 144)
        Me.SField7.Name = "SField7"
        Me.SField7.Size = New System.Drawing.Size(168, 23)
        Me.SField7.TabIndex = 11
        '
        'SField6
        '
        Me.SField6.Location = New System.Drawing.Point(72, 120)
        Me.SField6.Name = "SField6"
        Me.SField6.Size = New System.Drawing.Size(168, 23)
        Me.SField6.TabIndex = 9
        '
        'SField5
        '
        Me.SField5.Location = New System.Drawing.Point(72, 96)
        Me.SField5.Name = "SField5"
        Me.SField5.Size = New System.Drawing.Size(96, 23)
        Me.SField5.TabIndex = 6
        '
        'SField3
        '
        Me.SField3.Location = New System.Drawing.Point(296, 48)
        Me.SField3.Name = "SField3"
        Me.SField3.Size = New System.Drawing.Size(112, 23)
        Me.SField3.TabIndex = 4
        '
        'SField2
        '
        Me.SField2.Location = New System.Drawing.Point(72, 48)
        Me.SField2.Name = "SField2"
        Me.SField2.Size = New System.Drawing.Size(112, 23)
        Me.SField2.TabIndex = 3
        '
        'SFIeld4
        '
        Me.SFIeld4.Location = New System.Drawing.Point(72, 72)
        Me.SFIeld4.Name = "SFIeld4"
        Me.SFIeld4.Size = New System.Drawing.Size(336, 23)
        Me.SFIeld4.TabIndex = 5
        '
        'SField1
        '
        Me.SField1.Location = New System.Drawing.Point(224, 24)
        Me.SField1.Name = "SField1"
        Me.SField1.Size = New System.Drawing.Size(184, 23)
        Me.SField1.TabIndex = 2
        '
        'SField0
        '
        Me.SField0.Location = New System.Drawing.Point(72, 24)
        Me.SField0.Name = "SField0"
        Me.SField0.Size = New System.Drawing.Size(152, 23)
        Me.SField0.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 96)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 22)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Birthday"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(8, 72)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(64, 22)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Email"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(8, 24)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(64, 22)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Student"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(8, 120)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(64, 22)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "School"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(8, 48)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(64, 22)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Phone"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.LightYellow
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Location = New System.Drawing.Point(72, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(336, 24)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Registrating Student"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ClassGrid1
        '
        Me.ClassGrid1.DataSource = Me.ClassesBindingSource
        Appearance81.BackColor = System.Drawing.SystemColors.Window
        Appearance81.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ClassGrid1.DisplayLayout.Appearance = Appearance81
        Me.ClassGrid1.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        ClID1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        ClID1.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance29.TextHAlignAsString = "Center"
        ClID1.Header.Appearance = Appearance29
        ClID1.Header.VisiblePosition = 0
        ClID1.Hidden = True
        ClID1.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        ClType1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        ClType1.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance26.TextHAlignAsString = "Center"
        ClType1.Header.Appearance = Appearance26
        ClType1.Header.Caption = "Class"
        ClType1.Header.VisiblePosition = 1
        ClType1.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        ClType1.Width = 80
        ClLevel1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance17.TextHAlignAsString = "Center"
        ClLevel1.CellAppearance = Appearance17
        ClLevel1.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance18.FontData.SizeInPoints = 9.0!
        Appearance18.TextHAlignAsString = "Center"
        ClLevel1.Header.Appearance = Appearance18
        ClLevel1.Header.Caption = "Level"
        ClLevel1.Header.VisiblePosition = 3
        ClLevel1.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        ClLevel1.Width = 49
        ClLAge.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        ClLAge.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance28.TextHAlignAsString = "Center"
        ClLAge.Header.Appearance = Appearance28
        ClLAge.Header.VisiblePosition = 9
        ClLAge.Hidden = True
        ClLAge.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        ClUAge.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        ClUAge.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance27.TextHAlignAsString = "Center"
        ClUAge.Header.Appearance = Appearance27
        ClUAge.Header.VisiblePosition = 10
        ClUAge.Hidden = True
        ClUAge.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        ClRm.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance19.TextHAlignAsString = "Center"
        ClRm.CellAppearance = Appearance19
        ClRm.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance20.FontData.SizeInPoints = 9.0!
        Appearance20.TextHAlignAsString = "Left"
        ClRm.Header.Appearance = Appearance20
        ClRm.Header.Caption = "Room"
        ClRm.Header.VisiblePosition = 4
        ClRm.Hidden = True
        ClRm.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        ClRm.Width = 44
        ClDay1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance21.TextHAlignAsString = "Center"
        ClDay1.CellAppearance = Appearance21
        ClDay1.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance22.TextHAlignAsString = "Center"
        ClDay1.Header.Appearance = Appearance22
        ClDay1.Header.Caption = "Day"
        ClDay1.Header.VisiblePosition = 5
        ClDay1.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        ClDay1.Width = 40
        ClStart1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance25.TextHAlignAsString = "Right"
        ClStart1.CellAppearance = Appearance25
        ClStart1.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance31.TextHAlignAsString = "Center"
        ClStart1.Header.Appearance = Appearance31
        ClStart1.Header.Caption = "Start"
        ClStart1.Header.VisiblePosition = 6
        ClStart1.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        ClStart1.Width = 63
        ClStop1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance24.TextHAlignAsString = "Right"
        ClStop1.CellAppearance = Appearance24
        ClStop1.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance23.TextHAlignAsString = "Center"
        ClStop1.Header.Appearance = Appearance23
        ClStop1.Header.Caption = "End"
        ClStop1.Header.VisiblePosition = 7
        ClStop1.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        ClStop1.Width = 63
        ClInstructor1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        ClInstructor1.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance32.TextHAlignAsString = "Center"
        ClInstructor1.Header.Appearance = Appearance32
        ClInstructor1.Header.Caption = "Teacher"
        ClInstructor1.Header.VisiblePosition = 8
        ClInstructor1.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        ClInstructor1.Width = 182
        ClCur.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance39.TextHAlignAsString = "Right"
        ClCur.CellAppearance = Appearance39
        ClCur.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance30.TextHAlignAsString = "Center"
        ClCur.Header.Appearance = Appearance30
        ClCur.Header.Caption = "Cur"
        ClCur.Header.VisiblePosition = 12
        ClCur.Hidden = True
        ClCur.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        ClCur.Width = 40
        ClMax.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance41.TextHAlignAsString = "Right"
        ClMax.CellAppearance = Appearance41
        ClMax.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance40.TextHAlignAsString = "Center"
        ClMax.Header.Appearance = Appearance40
        ClMax.Header.Caption = "Max"
        ClMax.Header.VisiblePosition = 13
        ClMax.Hidden = True
        ClMax.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        ClMax.Width = 40
        ClWait.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance42.TextHAlignAsString = "Right"
        ClWait.CellAppearance = Appearance42
        ClWait.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance38.TextHAlignAsString = "Center"
        ClWait.Header.Appearance = Appearance38
        ClWait.Header.Caption = "W/L"
        ClWait.Header.VisiblePosition = 14
        ClWait.Hidden = True
        ClWait.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        ClWait.Width = 40
        ClKey.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance44.FontData.SizeInPoints = 9.0!
        ClKey.CellAppearance = Appearance44
        ClKey.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance43.TextHAlignAsString = "Center"
        ClKey.Header.Appearance = Appearance43
        ClKey.Header.Caption = "Key"
        ClKey.Header.VisiblePosition = 15
        ClKey.Hidden = True
        ClKey.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        ClKey.Width = 51
        ClDescription1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        ClDescription1.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance45.TextHAlignAsString = "Center"
        ClDescription1.Header.Appearance = Appearance45
        ClDescription1.Header.Caption = "Description"
        ClDescription1.Header.VisiblePosition = 2
        ClDescription1.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        ClDescription1.Width = 201
        ClDayNo.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        ClDayNo.Header.VisiblePosition = 16
        ClDayNo.Hidden = True
        ClDayNo.Width = 43
        ClTime.Header.VisiblePosition = 17
        ClTime.Hidden = True
        ClTime.Width = 102
        Enroll.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        Enroll.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance2.TextHAlignAsString = "Center"
        Enroll.CellAppearance = Appearance2
        Appearance3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance3.TextHAlignAsString = "Center"
        Enroll.CellButtonAppearance = Appearance3
        Enroll.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance4.TextHAlignAsString = "Center"
        Enroll.Header.Appearance = Appearance4
        Enroll.Header.Caption = ""
        Enroll.Header.VisiblePosition = 11
        Enroll.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        Enroll.NullText = "Enroll"
        Enroll.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        Enroll.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        Enroll.Width = 63
        UltraGridBand2.Columns.AddRange(New Object() {ClID1, ClType1, ClLevel1, ClLAge, ClUAge, ClRm, ClDay1, ClStart1, ClStop1, ClInstructor1, ClCur, ClMax, ClWait, ClKey, ClDescription1, ClDayNo, ClTime, Enroll})
        Me.ClassGrid1.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.ClassGrid1.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ClassGrid1.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.ClassGrid1.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance5.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance5.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance5.BorderColor = System.Drawing.SystemColors.Window
        Me.ClassGrid1.DisplayLayout.GroupByBox.Appearance = Appearance5
        Appearance6.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ClassGrid1.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance6
        Me.ClassGrid1.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ClassGrid1.DisplayLayout.GroupByBox.Hidden = True
        Appearance7.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance7.BackColor2 = System.Drawing.SystemColors.Control
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance7.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ClassGrid1.DisplayLayout.GroupByBox.PromptAppearance = Appearance7
        Me.ClassGrid1.DisplayLayout.MaxColScrollRegions = 1
        Me.ClassGrid1.DisplayLayout.MaxRowScrollRegions = 1
        Appearance8.BackColor = System.Drawing.SystemColors.Window
        Appearance8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ClassGrid1.DisplayLayout.Override.ActiveCellAppearance = Appearance8
        Appearance9.BackColor = System.Drawing.SystemColors.Highlight
        Appearance9.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ClassGrid1.DisplayLayout.Override.ActiveRowAppearance = Appearance9
        Me.ClassGrid1.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.WithinBand
        Me.ClassGrid1.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Me.ClassGrid1.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ClassGrid1.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance10.BackColor = System.Drawing.SystemColors.Window
        Me.ClassGrid1.DisplayLayout.Override.CardAreaAppearance = Appearance10
        Appearance11.BorderColor = System.Drawing.Color.Silver
        Appearance11.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ClassGrid1.DisplayLayout.Override.CellAppearance = Appearance11
        Me.ClassGrid1.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ClassGrid1.DisplayLayout.Override.CellPadding = 0
        Appearance12.BackColor = System.Drawing.SystemColors.Control
        Appearance12.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance12.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance12.BorderColor = System.Drawing.SystemColors.Window
        Me.ClassGrid1.DisplayLayout.Override.GroupByRowAppearance = Appearance12
        Appearance13.TextHAlignAsString = "Left"
        Me.ClassGrid1.DisplayLayout.Override.HeaderAppearance = Appearance13
        Me.ClassGrid1.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.ClassGrid1.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance14.BackColor = System.Drawing.SystemColors.Window
        Appearance14.BorderColor = System.Drawing.Color.Silver
        Me.ClassGrid1.DisplayLayout.Override.RowAppearance = Appearance14
        Me.ClassGrid1.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance15.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClassGrid1.DisplayLayout.Override.TemplateAddRowAppearance = Appearance15
        Me.ClassGrid1.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.ClassGrid1.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ClassGrid1.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ClassGrid1.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ClassGrid1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClassGrid1.Location = New System.Drawing.Point(8, 208)
        Me.ClassGrid1.Name = "ClassGrid1"
        Me.ClassGrid1.Size = New System.Drawing.Size(760, 128)
        Me.ClassGrid1.TabIndex = 16
        Me.ClassGrid1.Text = "Requested Classes"
        '
        'ClassesBindingSource
        '
        Me.ClassesBindingSource.DataMember = "Classes"
        Me.ClassesBindingSource.DataSource = Me.DB_MainMenu
        '
        'DB_MainMenu
        '
        Me.DB_MainMenu.DataSetName = "DB_MainMenu"
        Me.DB_MainMenu.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'View
        '
        Me.View.Controls.Add(Me.btnReturntoAccount)
        Me.View.Controls.Add(Me.RowCount0)
        Me.View.Controls.Add(Me.StuNo)
        Me.View.Controls.Add(Me.ClassGrid)
        Me.View.Controls.Add(Me.Label2)
        Me.View.Controls.Add(Me.ViewName)
        Me.View.Location = New System.Drawing.Point(4, 25)
        Me.View.Name = "View"
        Me.View.Size = New System.Drawing.Size(776, 523)
        Me.View.TabIndex = 5
        Me.View.Text = "View"
        Me.View.UseVisualStyleBackColor = True
        '
        'btnReturntoAccount
        '
        Me.btnReturntoAccount.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnReturntoAccount.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnReturntoAccount.Location = New System.Drawing.Point(568, 216)
        Me.btnReturntoAccount.Name = "btnReturntoAccount"
        Me.btnReturntoAccount.Size = New System.Drawing.Size(168, 24)
        Me.btnReturntoAccount.TabIndex = 5
        Me.btnReturntoAccount.Text = "Return to Account Screen"
        Me.btnReturntoAccount.UseVisualStyleBackColor = False
        '
        'RowCount0
        '
        Me.RowCount0.BackColor = System.Drawing.Color.White
        Me.RowCount0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RowCount0.Location = New System.Drawing.Point(288, 216)
        Me.RowCount0.Name = "RowCount0"
        Me.RowCount0.Size = New System.Drawing.Size(216, 24)
        Me.RowCount0.TabIndex = 4
        Me.RowCount0.Text = "RowCount0"
        Me.RowCount0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StuNo
        '
        Me.StuNo.Location = New System.Drawing.Point(496, 32)
        Me.StuNo.Name = "StuNo"
        Me.StuNo.Size = New System.Drawing.Size(45, 24)
        Me.StuNo.TabIndex = 2
        Me.StuNo.Text = "StuNo"
        Me.StuNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.StuNo.Visible = False
        '
        'ClassGrid
        '
        Me.ClassGrid.DataSource = Me.ClassesBindingSource
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ClassGrid.DisplayLayout.Appearance = Appearance1
        Me.ClassGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        ClID2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        ClID2.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance94.TextHAlignAsString = "Center"
        ClID2.Header.Appearance = Appearance94
        ClID2.Header.VisiblePosition = 0
        ClID2.Hidden = True
        ClID2.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        ClType2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        ClType2.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance91.TextHAlignAsString = "Center"
        ClType2.Header.Appearance = Appearance91
        ClType2.Header.Caption = "Class"
        ClType2.Header.VisiblePosition = 1
        ClType2.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        ClType2.Width = 87
        ClLevel2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance88.TextHAlignAsString = "Center"
        ClLevel2.CellAppearance = Appearance88
        ClLevel2.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance89.FontData.SizeInPoints = 9.0!
        Appearance89.TextHAlignAsString = "Center"
        ClLevel2.Header.Appearance = Appearance89
        ClLevel2.Header.Caption = "Level"
        ClLevel2.Header.VisiblePosition = 3
        ClLevel2.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        ClLevel2.Width = 49
        ClLAge1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        ClLAge1.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance95.TextHAlignAsString = "Center"
        ClLAge1.Header.Appearance = Appearance95
        ClLAge1.Header.VisiblePosition = 10
        ClLAge1.Hidden = True
        ClLAge1.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        ClUAge1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        ClUAge1.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance92.TextHAlignAsString = "Center"
        ClUAge1.Header.Appearance = Appearance92
        ClUAge1.Header.VisiblePosition = 11
        ClUAge1.Hidden = True
        ClUAge1.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        ClRm1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance90.TextHAlignAsString = "Center"
        ClRm1.CellAppearance = Appearance90
        ClRm1.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance93.FontData.SizeInPoints = 9.0!
        Appearance93.TextHAlignAsString = "Left"
        ClRm1.Header.Appearance = Appearance93
        ClRm1.Header.Caption = "Room"
        ClRm1.Header.VisiblePosition = 5
        ClRm1.Hidden = True
        ClRm1.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        ClRm1.Width = 44
        ClDay2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance85.TextHAlignAsString = "Center"
        ClDay2.CellAppearance = Appearance85
        ClDay2.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance86.TextHAlignAsString = "Center"
        ClDay2.Header.Appearance = Appearance86
        ClDay2.Header.Caption = "Day"
        ClDay2.Header.VisiblePosition = 6
        ClDay2.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        ClDay2.Width = 40
        ClStart2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance84.TextHAlignAsString = "Right"
        ClStart2.CellAppearance = Appearance84
        ClStart2.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance87.TextHAlignAsString = "Center"
        ClStart2.Header.Appearance = Appearance87
        ClStart2.Header.Caption = "Start"
        ClStart2.Header.VisiblePosition = 7
        ClStart2.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        ClStart2.Width = 64
        ClStop2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance96.TextHAlignAsString = "Right"
        ClStop2.CellAppearance = Appearance96
        ClStop2.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance97.TextHAlignAsString = "Center"
        ClStop2.Header.Appearance = Appearance97
        ClStop2.Header.Caption = "End"
        ClStop2.Header.VisiblePosition = 8
        ClStop2.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        ClStop2.Width = 64
        ClInstructor2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        ClInstructor2.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance98.TextHAlignAsString = "Center"
        ClInstructor2.Header.Appearance = Appearance98
        ClInstructor2.Header.Caption = "Teacher"
        ClInstructor2.Header.VisiblePosition = 9
        ClInstructor2.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        ClInstructor2.Width = 193
        ClCur1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance114.TextHAlignAsString = "Right"
        ClCur1.CellAppearance = Appearance114
        ClCur1.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance111.TextHAlignAsString = "Center"
        ClCur1.Header.Appearance = Appearance111
        ClCur1.Header.Caption = "Cur"
        ClCur1.Header.VisiblePosition = 12
        ClCur1.Hidden = True
        ClCur1.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        ClCur1.Width = 40
        ClMax1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance112.TextHAlignAsString = "Right"
        ClMax1.CellAppearance = Appearance112
        ClMax1.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance113.TextHAlignAsString = "Center"
        ClMax1.Header.Appearance = Appearance113
        ClMax1.Header.Caption = "Max"
        ClMax1.Header.VisiblePosition = 13
        ClMax1.Hidden = True
        ClMax1.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        ClMax1.Width = 40
        ClWait1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance108.TextHAlignAsString = "Right"
        ClWait1.CellAppearance = Appearance108
        ClWait1.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance109.TextHAlignAsString = "Center"
        ClWait1.Header.Appearance = Appearance109
        ClWait1.Header.Caption = "W/L"
        ClWait1.Header.VisiblePosition = 14
        ClWait1.Hidden = True
        ClWait1.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        ClWait1.Width = 40
        ClKey1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance110.FontData.SizeInPoints = 9.0!
        ClKey1.CellAppearance = Appearance110
        ClKey1.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance115.TextHAlignAsString = "Center"
        ClKey1.Header.Appearance = Appearance115
        ClKey1.Header.Caption = "Key"
        ClKey1.Header.VisiblePosition = 15
        ClKey1.Hidden = True
        ClKey1.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        ClKey1.Width = 51
        ClDescription2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        ClDescription2.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance116.TextHAlignAsString = "Center"
        ClDescription2.Header.Appearance = Appearance116
        ClDescription2.Header.Caption = "Description"
        ClDescription2.Header.VisiblePosition = 2
        ClDescription2.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        ClDescription2.Width = 193
        ClDayNo1.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        ClDayNo1.Header.VisiblePosition = 16
        ClDayNo1.Hidden = True
        ClDayNo1.Width = 43
        ClTime1.Header.VisiblePosition = 17
        ClTime1.Hidden = True
        ClTime1.Width = 102
        Age.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance99.TextHAlignAsString = "Center"
        Age.CellAppearance = Appearance99
        Age.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance100.TextHAlignAsString = "Center"
        Age.Header.Appearance = Appearance100
        Age.Header.VisiblePosition = 4
        Age.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        Age.Width = 51
        UltraGridBand3.Columns.AddRange(New Object() {ClID2, ClType2, ClLevel2, ClLAge1, ClUAge1, ClRm1, ClDay2, ClStart2, ClStop2, ClInstructor2, ClCur1, ClMax1, ClWait1, ClKey1, ClDescription2, ClDayNo1, ClTime1, Age})
        Me.ClassGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.ClassGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ClassGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.ClassGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance101.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance101.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance101.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance101.BorderColor = System.Drawing.SystemColors.Window
        Me.ClassGrid.DisplayLayout.GroupByBox.Appearance = Appearance101
        Appearance102.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ClassGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance102
        Me.ClassGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ClassGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance103.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance103.BackColor2 = System.Drawing.SystemColors.Control
        Appearance103.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance103.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ClassGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance103
        Me.ClassGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ClassGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance104.BackColor = System.Drawing.SystemColors.Window
        Appearance104.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ClassGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance104
        Appearance105.BackColor = System.Drawing.SystemColors.Highlight
        Appearance105.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ClassGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance105
        Me.ClassGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.WithinBand
        Me.ClassGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Me.ClassGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ClassGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance106.BackColor = System.Drawing.SystemColors.Window
        Me.ClassGrid.DisplayLayout.Override.CardAreaAppearance = Appearance106
        Appearance107.BorderColor = System.Drawing.Color.Silver
        Appearance107.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ClassGrid.DisplayLayout.Override.CellAppearance = Appearance107
        Me.ClassGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ClassGrid.DisplayLayout.Override.CellPadding = 0
        Appearance117.BackColor = System.Drawing.SystemColors.Control
        Appearance117.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance117.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance117.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance117.BorderColor = System.Drawing.SystemColors.Window
        Me.ClassGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance117
        Appearance118.TextHAlignAsString = "Left"
        Me.ClassGrid.DisplayLayout.Override.HeaderAppearance = Appearance118
        Me.ClassGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.ClassGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance119.BackColor = System.Drawing.SystemColors.Window
        Appearance119.BorderColor = System.Drawing.Color.Silver
        Me.ClassGrid.DisplayLayout.Override.RowAppearance = Appearance119
        Me.ClassGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance120.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClassGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance120
        Me.ClassGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.ClassGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ClassGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ClassGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ClassGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClassGrid.Location = New System.Drawing.Point(8, 56)
        Me.ClassGrid.Name = "ClassGrid"
        Me.ClassGrid.Size = New System.Drawing.Size(760, 160)
        Me.ClassGrid.TabIndex = 3
        Me.ClassGrid.Text = "Requested Classes"
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Location = New System.Drawing.Point(48, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(152, 24)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Requested Classes for:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ViewName
        '
        Me.ViewName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ViewName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ViewName.Location = New System.Drawing.Point(200, 32)
        Me.ViewName.Name = "ViewName"
        Me.ViewName.Size = New System.Drawing.Size(296, 24)
        Me.ViewName.TabIndex = 1
        Me.ViewName.Text = "Studentname"
        Me.ViewName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(784, 32)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "DanceWorks Online Registration"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ReSize1
        '
        Me.ReSize1.About = Nothing
        Me.ReSize1.AutoCenterFormOnLoad = False
        Me.ReSize1.Enabled = True
        Me.ReSize1.HostContainer = Me
        Me.ReSize1.InitialHostContainerHeight = 562.0R
        Me.ReSize1.InitialHostContainerWidth = 784.0R
        Me.ReSize1.Tag = Nothing
        '
        'AcctBillingTableAdapter
        '
        Me.AcctBillingTableAdapter.ClearBeforeFill = True
        '
        'OLRegistrationTableAdapter
        '
        Me.OLRegistrationTableAdapter.ClearBeforeFill = True
        '
        'ClassesTableAdapter
        '
        Me.ClassesTableAdapter.ClearBeforeFill = True
        '
        'AcctFrame
        '
        Me.AcctFrame.Controls.Add(Me.lbldemo1)
        Me.AcctFrame.Controls.Add(Me.btnAcctSkip)
        Me.AcctFrame.Controls.Add(Me.btnAcctNew)
        Me.AcctFrame.Controls.Add(Me.btnAcctSelect)
        Me.AcctFrame.Controls.Add(Me.lblAcctList)
        Me.AcctFrame.Controls.Add(Me.AccountList)
        Me.AcctFrame.Location = New System.Drawing.Point(408, 0)
        Me.AcctFrame.Name = "AcctFrame"
        Me.AcctFrame.Size = New System.Drawing.Size(376, 552)
        Me.AcctFrame.TabIndex = 1
        Me.AcctFrame.TabStop = False
        '
        'lbldemo1
        '
        Me.lbldemo1.BackColor = System.Drawing.SystemColors.Info
        Me.lbldemo1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbldemo1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldemo1.ForeColor = System.Drawing.Color.Blue
        Me.lbldemo1.Location = New System.Drawing.Point(248, 304)
        Me.lbldemo1.Name = "lbldemo1"
        Me.lbldemo1.Size = New System.Drawing.Size(120, 136)
        Me.lbldemo1.TabIndex = 5
        Me.lbldemo1.Text = "Highlight an existing account name and click 'Select Account' to see next step in" &
    " processing online registrations."
        Me.lbldemo1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbldemo1.Visible = False
        '
        'btnAcctSkip
        '
        Me.btnAcctSkip.AutoSize = True
        Me.btnAcctSkip.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnAcctSkip.Location = New System.Drawing.Point(248, 264)
        Me.btnAcctSkip.Name = "btnAcctSkip"
        Me.btnAcctSkip.Size = New System.Drawing.Size(125, 27)
        Me.btnAcctSkip.TabIndex = 4
        Me.btnAcctSkip.Text = "Skip Registration"
        Me.btnAcctSkip.UseVisualStyleBackColor = True
        '
        'btnAcctNew
        '
        Me.btnAcctNew.AutoSize = True
        Me.btnAcctNew.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnAcctNew.Location = New System.Drawing.Point(248, 216)
        Me.btnAcctNew.Name = "btnAcctNew"
        Me.btnAcctNew.Size = New System.Drawing.Size(100, 27)
        Me.btnAcctNew.TabIndex = 3
        Me.btnAcctNew.Text = "New Account"
        Me.btnAcctNew.UseVisualStyleBackColor = True
        '
        'btnAcctSelect
        '
        Me.btnAcctSelect.AutoSize = True
        Me.btnAcctSelect.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnAcctSelect.Location = New System.Drawing.Point(248, 168)
        Me.btnAcctSelect.Name = "btnAcctSelect"
        Me.btnAcctSelect.Size = New System.Drawing.Size(112, 27)
        Me.btnAcctSelect.TabIndex = 2
        Me.btnAcctSelect.Text = "Select Account"
        Me.btnAcctSelect.UseVisualStyleBackColor = True
        '
        'lblAcctList
        '
        Me.lblAcctList.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAcctList.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAcctList.Location = New System.Drawing.Point(16, 32)
        Me.lblAcctList.Name = "lblAcctList"
        Me.lblAcctList.Size = New System.Drawing.Size(352, 112)
        Me.lblAcctList.TabIndex = 0
        Me.lblAcctList.Text = "Account Record not found in Session Data Base" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Select Account from t" &
    "he list below or click on the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & """New Account"" button."
        Me.lblAcctList.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'AccountList
        '
        Me.AccountList.DataSource = Me.AccountBindingSource
        Appearance121.BackColor = System.Drawing.SystemColors.Window
        Appearance121.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.AccountList.DisplayLayout.Appearance = Appearance121
        Me.AccountList.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        SchID.Header.VisiblePosition = 0
        SchID.Hidden = True
        AcctID.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance122.TextHAlignAsString = "Center"
        AcctID.CellAppearance = Appearance122
        AcctID.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance123.TextHAlignAsString = "Center"
        AcctID.Header.Appearance = Appearance123
        AcctID.Header.VisiblePosition = 1
        AcctID.Hidden = True
        AcctID.Width = 107
        LName.Header.VisiblePosition = 11
        LName.Hidden = True
        LName.Width = 82
        FName.Header.VisiblePosition = 7
        FName.Hidden = True
        FName.Width = 82
        Address.Header.VisiblePosition = 3
        Address.Hidden = True
        City.Header.VisiblePosition = 5
        City.Hidden = True
        State.Header.VisiblePosition = 8
        State.Hidden = True
        ZipCode.Header.VisiblePosition = 9
        ZipCode.Hidden = True
        Phone.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance124.TextHAlignAsString = "Right"
        Phone.CellAppearance = Appearance124
        Phone.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance125.TextHAlignAsString = "Center"
        Phone.Header.Appearance = Appearance125
        Phone.Header.VisiblePosition = 2
        Phone.Hidden = True
        Phone.Width = 111
        DateReg.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        DateReg.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance126.TextHAlignAsString = "Center"
        DateReg.Header.Appearance = Appearance126
        DateReg.Header.VisiblePosition = 6
        DateReg.Hidden = True
        Status.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Status.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance127.TextHAlignAsString = "Center"
        Status.Header.Appearance = Appearance127
        Status.Header.VisiblePosition = 4
        Status.Hidden = True
        InactiveDate.Header.VisiblePosition = 12
        InactiveDate.Hidden = True
        PrivateF.Header.VisiblePosition = 13
        PrivateF.Hidden = True
        P1Name.Header.VisiblePosition = 14
        P1Name.Hidden = True
        P1Phone.Header.VisiblePosition = 15
        P1Phone.Hidden = True
        P1Work.Header.VisiblePosition = 16
        P1Work.Hidden = True
        P2Name.Header.VisiblePosition = 17
        P2Name.Hidden = True
        P2Phone.Header.VisiblePosition = 18
        P2Phone.Hidden = True
        P2Work.Header.VisiblePosition = 19
        P2Work.Hidden = True
        Balance.Header.VisiblePosition = 20
        Balance.Hidden = True
        MTuition.Header.VisiblePosition = 21
        MTuition.Hidden = True
        ClassTime.Header.VisiblePosition = 22
        ClassTime.Hidden = True
        LastPmtDate.Header.VisiblePosition = 23
        LastPmtDate.Hidden = True
        LastPmtAmt.Header.VisiblePosition = 24
        LastPmtAmt.Hidden = True
        BillingFreq.Header.VisiblePosition = 25
        BillingFreq.Hidden = True
        P1Cell.Header.VisiblePosition = 26
        P1Cell.Hidden = True
        P2Cell.Header.VisiblePosition = 27
        P2Cell.Hidden = True
        E1Name.Header.VisiblePosition = 28
        E1Name.Hidden = True
        E1Phone.Header.VisiblePosition = 29
        E1Phone.Hidden = True
        E2Name.Header.VisiblePosition = 30
        E2Name.Hidden = True
        E2Phone.Header.VisiblePosition = 31
        E2Phone.Hidden = True
        E3Name.Header.VisiblePosition = 32
        E3Name.Hidden = True
        E3Phone.Header.VisiblePosition = 33
        E3Phone.Hidden = True
        E4Name.Header.VisiblePosition = 34
        E4Name.Hidden = True
        E4Phone.Header.VisiblePosition = 35
        E4Phone.Hidden = True
        TuitionSel.Header.VisiblePosition = 36
        TuitionSel.Hidden = True
        Notes.Header.VisiblePosition = 37
        Notes.Hidden = True
        EMail.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        EMail.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance128.TextHAlignAsString = "Center"
        EMail.Header.Appearance = Appearance128
        EMail.Header.VisiblePosition = 10
        EMail.Hidden = True
        AcctSSN.Header.VisiblePosition = 38
        AcctSSN.Hidden = True
        CTuition.Header.VisiblePosition = 39
        CTuition.Hidden = True
        CT01.Header.VisiblePosition = 40
        CT01.Hidden = True
        CT02.Header.VisiblePosition = 41
        CT02.Hidden = True
        CT03.Header.VisiblePosition = 42
        CT03.Hidden = True
        CT04.Header.VisiblePosition = 43
        CT04.Hidden = True
        CT05.Header.VisiblePosition = 44
        CT05.Hidden = True
        CT06.Header.VisiblePosition = 45
        CT06.Hidden = True
        CT07.Header.VisiblePosition = 46
        CT07.Hidden = True
        CT08.Header.VisiblePosition = 47
        CT08.Hidden = True
        CT09.Header.VisiblePosition = 48
        CT09.Hidden = True
        CT10.Header.VisiblePosition = 49
        CT10.Hidden = True
        CT11.Header.VisiblePosition = 50
        CT11.Hidden = True
        CT12.Header.VisiblePosition = 51
        CT12.Hidden = True
        CCType.Header.VisiblePosition = 52
        CCType.Hidden = True
        CCNumber.Header.VisiblePosition = 53
        CCNumber.Hidden = True
        CCNumber.Width = 54
        CCExpire.Header.VisiblePosition = 54
        CCExpire.Hidden = True
        CCTrail.Header.VisiblePosition = 55
        CCTrail.Hidden = True
        Alert.Header.VisiblePosition = 56
        Alert.Hidden = True
        Source.Header.VisiblePosition = 57
        Source.Hidden = True
        CCMonthly.Header.VisiblePosition = 58
        CCMonthly.Hidden = True
        CCDate.Header.VisiblePosition = 59
        CCDate.Hidden = True
        AccountFee.Header.VisiblePosition = 60
        AccountFee.Hidden = True
        AccountFeeAmount.Header.VisiblePosition = 61
        AccountFeeAmount.Hidden = True
        NoStudents.Header.VisiblePosition = 62
        NoStudents.Hidden = True
        CCCVV.Header.VisiblePosition = 64
        CCCVV.Hidden = True
        CCCVV.Width = 75
        P1EMail.Header.VisiblePosition = 63
        P1EMail.Hidden = True
        P2Email.Header.VisiblePosition = 65
        P2Email.Hidden = True
        CCFName.Header.VisiblePosition = 66
        CCFName.Hidden = True
        CCLName.Header.VisiblePosition = 67
        CCLName.Hidden = True
        CCAddress.Header.VisiblePosition = 68
        CCAddress.Hidden = True
        CCCity.Header.VisiblePosition = 69
        CCCity.Hidden = True
        CCState.Header.VisiblePosition = 70
        CCState.Hidden = True
        CCZip.Header.VisiblePosition = 71
        CCZip.Hidden = True
        CCConsentID.Header.VisiblePosition = 72
        CCConsentID.Hidden = True
        CCToken.Header.VisiblePosition = 73
        CCToken.Hidden = True
        CCToken.Width = 74
        AcctName.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        AcctName.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        AcctName.Header.Caption = "Account Name"
        AcctName.Header.VisiblePosition = 74
        AcctName.Width = 205
        UltraGridBand4.Columns.AddRange(New Object() {SchID, AcctID, LName, FName, Address, City, State, ZipCode, Phone, DateReg, Status, InactiveDate, PrivateF, P1Name, P1Phone, P1Work, P2Name, P2Phone, P2Work, Balance, MTuition, ClassTime, LastPmtDate, LastPmtAmt, BillingFreq, P1Cell, P2Cell, E1Name, E1Phone, E2Name, E2Phone, E3Name, E3Phone, E4Name, E4Phone, TuitionSel, Notes, EMail, AcctSSN, CTuition, CT01, CT02, CT03, CT04, CT05, CT06, CT07, CT08, CT09, CT10, CT11, CT12, CCType, CCNumber, CCExpire, CCTrail, Alert, Source, CCMonthly, CCDate, AccountFee, AccountFeeAmount, NoStudents, CCCVV, P1EMail, P2Email, CCFName, CCLName, CCAddress, CCCity, CCState, CCZip, CCConsentID, CCToken, AcctName})
        Me.AccountList.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.AccountList.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.AccountList.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.AccountList.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance129.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance129.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance129.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance129.BorderColor = System.Drawing.SystemColors.Window
        Me.AccountList.DisplayLayout.GroupByBox.Appearance = Appearance129
        Appearance130.ForeColor = System.Drawing.SystemColors.GrayText
        Me.AccountList.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance130
        Me.AccountList.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.AccountList.DisplayLayout.GroupByBox.Hidden = True
        Appearance131.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance131.BackColor2 = System.Drawing.SystemColors.Control
        Appearance131.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance131.ForeColor = System.Drawing.SystemColors.GrayText
        Me.AccountList.DisplayLayout.GroupByBox.PromptAppearance = Appearance131
        Me.AccountList.DisplayLayout.MaxColScrollRegions = 1
        Me.AccountList.DisplayLayout.MaxRowScrollRegions = 1
        Appearance132.BackColor = System.Drawing.SystemColors.Window
        Appearance132.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AccountList.DisplayLayout.Override.ActiveCellAppearance = Appearance132
        Appearance133.BackColor = System.Drawing.SystemColors.Highlight
        Appearance133.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.AccountList.DisplayLayout.Override.ActiveRowAppearance = Appearance133
        Me.AccountList.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.WithinBand
        Me.AccountList.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Me.AccountList.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.AccountList.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance134.BackColor = System.Drawing.SystemColors.Window
        Me.AccountList.DisplayLayout.Override.CardAreaAppearance = Appearance134
        Appearance135.BorderColor = System.Drawing.Color.Silver
        Appearance135.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.AccountList.DisplayLayout.Override.CellAppearance = Appearance135
        Me.AccountList.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.AccountList.DisplayLayout.Override.CellPadding = 0
        Appearance136.BackColor = System.Drawing.SystemColors.Control
        Appearance136.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance136.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance136.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance136.BorderColor = System.Drawing.SystemColors.Window
        Me.AccountList.DisplayLayout.Override.GroupByRowAppearance = Appearance136
        Appearance137.TextHAlignAsString = "Left"
        Me.AccountList.DisplayLayout.Override.HeaderAppearance = Appearance137
        Me.AccountList.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.AccountList.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance138.BackColor = System.Drawing.SystemColors.Window
        Appearance138.BorderColor = System.Drawing.Color.Silver
        Me.AccountList.DisplayLayout.Override.RowAppearance = Appearance138
        Me.AccountList.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance139.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AccountList.DisplayLayout.Override.TemplateAddRowAppearance = Appearance139
        Me.AccountList.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.AccountList.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.AccountList.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.AccountList.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.AccountList.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccountList.Location = New System.Drawing.Point(16, 152)
        Me.AccountList.Name = "AccountList"
        Me.AccountList.Size = New System.Drawing.Size(224, 368)
        Me.AccountList.TabIndex = 1
        Me.AccountList.Text = "Account List"
        '
        'AccountBindingSource
        '
        Me.AccountBindingSource.DataMember = "Account"
        Me.AccountBindingSource.DataSource = Me.DB_Account
        '
        'DB_Account
        '
        Me.DB_Account.DataSetName = "DB_Account"
        Me.DB_Account.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OLRegistrationBindingSource
        '
        Me.OLRegistrationBindingSource.DataMember = "OLRegistration"
        Me.OLRegistrationBindingSource.DataSource = Me.DB_OLReg
        '
        'ClRosterTableAdapter
        '
        Me.ClRosterTableAdapter.ClearBeforeFill = True
        '
        'StudentBindingSource
        '
        Me.StudentBindingSource.DataMember = "Student"
        Me.StudentBindingSource.DataSource = Me.DB_Student
        '
        'StudentTableAdapter
        '
        Me.StudentTableAdapter.ClearBeforeFill = True
        '
        'AccountTableAdapter
        '
        Me.AccountTableAdapter.ClearBeforeFill = True
        '
        'OnlineRegAcct
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.AcctFrame)
        Me.Controls.Add(Me.RegistrationTab)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "OnlineRegAcct"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Online Registration"
        Me.RegistrationTab.ResumeLayout(False)
        Me.Account.ResumeLayout(False)
        Me.Account.PerformLayout()
        Me.SelectStudentFrame.ResumeLayout(False)
        Me.SelectStudentFrame.PerformLayout()
        CType(Me.AcctBillingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB_OLReg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.Student.ResumeLayout(False)
        Me.Student.PerformLayout()
        Me.DiscountPanel.ResumeLayout(False)
        Me.DiscountPanel.PerformLayout()
        CType(Me.ClRosterGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClRosterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB_Student, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClassGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClassesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB_MainMenu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.View.ResumeLayout(False)
        CType(Me.ClassGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AcctFrame.ResumeLayout(False)
        Me.AcctFrame.PerformLayout()
        CType(Me.AccountList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB_Account, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OLRegistrationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StudentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class

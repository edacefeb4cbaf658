' Lets the user pick a check-in date and print or preview the check-in grid that lives on the
' StudentCheckIn form. On load it rescales fonts and size, fills the list with the school's
' distinct log dates, and stores the current value of StudentCheckIn's date picker. Clicking a
' listed date sets that picker, and both the print and display buttons hand StudentCheckIn's grid
' to its print document. Closing the form puts the stored date back on the picker.
Imports System
Imports System.Windows.Forms
Imports SKCLNET
Imports System.Drawing.Printing
Public Class PrintCheckIn
    Private ChkInDate As DateTime

    Private Sub PrintCheckIn_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        StudentCheckIn.ChkInDate.Value = ChkInDate
    End Sub

    Private Sub PrintCheckIn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '-- Change the text according to the font scale if necessary
        If oGlobal.FontScale < 1 Then
            ' Only direct children of the form are rescaled, and Ctrl is late-bound; e.g. a 10pt
            ' font with FontScale 0.8 becomes 8pt.
            For Each Ctrl In Controls
                Ctrl.font = New Font(CStr(Ctrl.font.name), Ctrl.font.size * oGlobal.FontScale)
            Next
        End If
        '-- Resize form if necessary due to the screen size
        If oGlobal.ScreenSize <> 1 Then
            ' Both sides use one factor, e.g. 400x300 with ScreenSize 1.5 becomes 600x450, before
            ' centring on the parent.
            Me.Width = Me.Width * oGlobal.ScreenSize
            Me.Height = Me.Height * oGlobal.ScreenSize
        End If
        CenterToParent()

        Dim IGMgr As New _chkinManager
        Dim dr As Data.OleDb.OleDbDataReader
        ' DISTINCT lists each date once, newest first, and only rows for oGlobal.SchID.
        dr = __DataBaseCore.ExecQueryReturnDR("SELECT DISTINCT(CDate) FROM SChkInLog WHERE SchID=? ORDER BY CDate DESC", oGlobal.SchID)
        Do While dr.Read
            ChkInDateList.Items.Add(dr.Item("CDate"))
        Loop
        dr.Close()
        ' Read after the list is filled; dates clicked later change the picker, and FormClosing
        ' restores this value.
        ChkInDate = StudentCheckIn.ChkInDate.Value
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Me.UseWaitCursor = True
        lblLoading.Visible = True
        ' DoEvents lets the wait cursor and loading label paint before the blocking dialog and
        ' printing start.
        System.Windows.Forms.Application.DoEvents()

        Dim printDialog1 As New PrintDialog
        Try
            If printDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                '  set margins
                Dim pageSetup As PageSettings = printDialog1.PrinterSettings.DefaultPageSettings
                ' Margins are in hundredths of an inch, so 50 is half an inch and 75 three
                ' quarters; they edit the chosen printer's default page settings.
                pageSetup.Margins.Left = 50
                pageSetup.Margins.Right = 75
                pageSetup.Margins.Top = 50
                pageSetup.Margins.Bottom = 50
                '  print document
                StudentCheckIn.UltraGridPrintDocument1.DocumentName = "Student Check In Log"
                StudentCheckIn.UltraGridPrintDocument1.Grid = StudentCheckIn.ChkInGrid
                StudentCheckIn.UltraGridPrintDocument1.PrinterSettings = printDialog1.PrinterSettings
                StudentCheckIn.UltraGridPrintDocument1.DefaultPageSettings = pageSetup
                StudentCheckIn.UltraGridPrintDocument1.Print()
            End If
        Catch ex As Exception
            ' error print.document
            MessageBox.Show("Error printing Student Check In Log" & ControlChars.Cr & ex.Message)
        End Try
        ' Reached after success, cancel or a shown error, since the Catch swallows the exception.
        lblLoading.Visible = False
        Me.UseWaitCursor = False
    End Sub

    Private Sub btnDisplay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDisplay.Click
        Me.UseWaitCursor = True
        lblLoading.Visible = True
        System.Windows.Forms.Application.DoEvents()
        Try
            StudentCheckIn.UltraGridPrintDocument1.DocumentName = "Student Check In Log"
            StudentCheckIn.UltraGridPrintDocument1.Grid = StudentCheckIn.ChkInGrid
            ' Preview goes through the grid itself; no printer is chosen and no margins are set
            ' here.
            StudentCheckIn.ChkInGrid.PrintPreview()
        Catch ex As Exception
            MessageBox.Show("Error displaying Student Check In Log" & ControlChars.Cr & ex.Message)
        End Try
        lblLoading.Visible = False
        Me.UseWaitCursor = False
    End Sub

    Private Sub ChkInDateList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkInDateList.Click
        If ChkInDateList.SelectedItem IsNot Nothing Then
            ' Only the picker changes here; its earlier date returns when this form closes.
            StudentCheckIn.ChkInDate.Value = CDate(ChkInDateList.SelectedItem)
        End If
    End Sub

    Private Sub ChkInDateList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkInDateList.SelectedIndexChanged

    End Sub
End Class

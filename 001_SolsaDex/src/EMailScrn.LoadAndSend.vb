' Backs the email screen. On load it scales fonts and window size, points every table adapter at
' the shared connection string, fills the sender list and disables Send when no mail server is
' configured. On each activation it rewrites the separators in the recipient box. GetToList splits
' a recipient list into batches of at most Size addresses: it removes each batch from the caller's
' string through ByRef, so calling it repeatedly walks the whole list. The Send button hands off
' to SendMessage.
Imports system.io
Imports System.Data.OleDb
Imports System.Math
Imports LarcomAndYoung.Windows.Forms
Imports SolsaDex.DB_MainMenuTableAdapters
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinTabControl
Imports MailBee.Html
Imports MailBee.Mime
Imports MailBee.SmtpMail
Imports SKCLNET
Imports System.Object
Imports System.String
Imports ADODB

Partial Public Class EMailScrn
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes up to Size comma-separated addresses from the front of ToList and removes them from
    ''' it. For example, "a@x, b@y, c@z" with Size 2 returns "a@x, b@y" and leaves ToList as "c@z".
    ''' An empty list returns "" and leaves ToList unchanged.
    ''' </summary>
    Private Function GetToList(ByRef ToList As String, ByVal Size As Integer) As String
        Dim ToGrp As String = ""
        Dim I As Integer = 0
        If Not ToList.Length > 0 Then Return ""
        Do
            Dim J As Integer = InStr(1, ToList, ",")
            If J > 0 Then
                ' The comma is kept, and a space is added, so the batch stays comma-separated.
                ToGrp = ToGrp & Mid(ToList, 1, J) & " "
                ToList = Strings.Trim(Mid(ToList, J + 1))
            Else
                ToGrp = ToGrp & ToList
                ToList = ""
            End If
            I += 1
        Loop Until ToList.Length = 0 Or I >= Size
        ' Drops the separator that was left after the last address taken.
        If Mid(ToGrp, ToGrp.Length - 1) = ", " Then
            ToGrp = Mid(ToGrp, 1, ToGrp.Length - 2)
        ElseIf Mid(ToGrp, ToGrp.Length) = "," Then
            ToGrp = Mid(ToGrp, 1, ToGrp.Length - 1)
        End If
        Return ToGrp
    End Function

    Private Sub EMailScrn_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Each comma becomes a semicolon, then each semicolon becomes the school's separator plus
        ' a space, and double spaces are collapsed once. With a separator of ";", "a@x,b@y"
        ' becomes "a@x; b@y".
        Dim ec = oGlobal.School.EMailChr & " "
        Me.ToList.Text = (Me.ToList.Text.Replace(",", ";")).Replace(";", ec).Replace("  ", " ")
    End Sub

    Private Sub EMail_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Going to scale font if necessary
        If oGlobal.FontScale < 1.0 Then
            For Each c In Me.Controls
                c.font = New Font(CStr(c.font.name), CSng(c.font.size * oGlobal.FontScale))
            Next
            Me.AccountGrid.Font = New Font(Me.AccountGrid.Font.Name, Me.AccountGrid.Font.Size * oGlobal.FontScale)
            Me.StudentGrid.Font = New Font(Me.StudentGrid.Font.Name, Me.StudentGrid.Font.Size * oGlobal.FontScale)
            Me.ClassGrid.Font = New Font(Me.ClassGrid.Font.Name, Me.ClassGrid.Font.Size * oGlobal.FontScale)
            Me.StaffGrid.Font = New Font(Me.StaffGrid.Font.Name, Me.StaffGrid.Font.Size * oGlobal.FontScale)
            Me.AvailableGroupGrid.Font = New Font(Me.AvailableGroupGrid.Font.Name, Me.AvailableGroupGrid.Font.Size * oGlobal.FontScale)
        End If

        If oGlobal.ScreenSize <> 1 Then
            Me.Width = Me.Width * oGlobal.ScreenSize
            Me.Height = Me.Height * oGlobal.ScreenSize
        End If
        CenterToParent()
        Me.Text = Application.ProductName & " - EMail V" & Application.ProductVersion
        Me.BackColor = oGlobal.ColorDialog

        Me.AccountTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.StudentTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.ClassesTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.StaffTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.MailCodeTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString

        Dim oMailMgr As New _mailManager

        ' The school address is always the first sender. User addresses that are null or empty are
        ' skipped.
        Dim rUser As OleDbDataReader = oMailMgr.getUserEMailAddresses(oGlobal.SchID)
        Me.FromAddr.Items.Add(oGlobal.School.SEMail)
        Do While rUser.Read
            If Not IsDBNull(rUser("Email")) AndAlso rUser("Email") <> "" Then
                Me.FromAddr.Items.Add(rUser("EMail"))
            End If
        Loop
        rUser.Close()
        Try
            ' FindString returns -1 when the user's address is not listed, so Max falls back to
            ' the school address at index 0.
            Me.FromAddr.SelectedIndex = Math.Max(Me.FromAddr.FindString(oGlobal.UserEMail), 0)
        Catch ex As Exception
            Me.FromAddr.SelectedIndex = 0
        End Try
        ' The server name is compared case-insensitively, and either "notsetup" or "none" disables
        ' sending.
        If (oGlobal.School.EMailSrvr.ToLower = "notsetup") Or (oGlobal.School.EMailSrvr.ToLower = "none") Then
            MsgBox("Your Email is not setup in DanceWorks." & Chr(13) & _
                   "Go to Setup System and click on 'Setup Email'", MsgBoxStyle.Information, "Email Not Setup")
            Me.btnSend.Enabled = False
        End If
        ' This default batch size is presumably the Size that GetToList uses.
        Me.GroupSize.Value = oGlobal.School.EMailSize
        Me.Subject.Focus()
    End Sub

    Private Sub btnMainMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMainMenu.Click
        Me.Close()
    End Sub

#Region "Send Email"
    Private Sub btnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSend.Click
        SendMessage()
    End Sub
#End Region

End Class

' Holds the form's flag fields and constructor, and frees the designer's component container
' before the base form cleans up.
Imports System.Data.OleDb
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports Infragistics.Win
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared


Partial Public Class Classes
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim FormActivated As Boolean = False
    Dim FormClose As Boolean = True
    Dim UpdateOK As Boolean = False
    Dim RecitalUpdateOK As Boolean = False
    Dim StatusUpdateOK As Boolean = False
    Dim ClassSort As Integer = 2
    Dim AttendEditOK As Boolean = False
    Dim RecitalWasChecked As Boolean = True

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are freed only when disposing is True and the designer actually created a
            ' container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Running this in Finally lets the base form clean up even if freeing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class

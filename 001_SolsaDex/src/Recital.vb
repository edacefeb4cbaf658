' Holds the designer-side part of the Recital form: disposal of its component container, three
' WithEvents controls, and form-level state such as the recital ID and name, change flags, class
' and multi-part data tables, and small arrays for schedule analysis; the constructor only runs
' InitializeComponent.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports Infragistics.Win.UltraWinGrid
Imports SKCLNET

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Recital
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes base disposal run even if disposing the container throws.
        Try
            ' The container is disposed only on explicit disposal, not finalization, and is
            ' skipped when it is Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ClassSortOrder As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents btnClearRehearsal As Windows.Forms.Button
    Friend WithEvents btnClearPicture As Windows.Forms.Button

    Dim isLoaded As Boolean = False
    Dim pIntervaloldvalue As Integer = 10
    Dim rIntervaloldvalue As Integer = 10
    Dim LineNo As Integer = -1
    Dim RecitalID As Integer = 0
    Dim RecitalCmd As String
    Dim Changed As Boolean = False
    Dim Moved As Boolean = False
    Dim LoadedRecitalName As String = ""
    Public classtable As New DataTable
    Dim classdataset As New DataSet
    Public SongTitle As String
    Public SongLen As String
    ''''' Multi Part Variables
    Dim RecitalPTbl As New DataTable
    Dim RecitalPs As New DataSet
    Dim MultiPartDis As Integer
    ''''''' For Schedule Analysis
    Dim f(5) As String
    Dim StuID(5) As Integer
    ''' <summary>
    ''' A bound of 5 gives six slots per dimension, indices 0 through 5, matching f and StuID.
    ''' </summary>
    Dim StuRec(5, 5) As Boolean

    Public Sub New()
        InitializeComponent()
    End Sub
End Class

' Partial designer half of a Windows Forms staff screen: it declares the form's controls as
' WithEvents fields, so handlers elsewhere in the class can attach with Handles clauses. It also
' holds form-level state fields. The constructor builds the controls through InitializeComponent,
' and Dispose releases the designer's component container before handing off to the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Staff
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnQualAdd As System.Windows.Forms.Button
    Friend WithEvents HoursFrame As System.Windows.Forms.GroupBox
    Friend WithEvents HoursType As System.Windows.Forms.ComboBox
    Friend WithEvents StaffHoursTypeBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents EDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btnHoursCancel As System.Windows.Forms.Button
    Friend WithEvents btnHoursSave As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents HoursComment As System.Windows.Forms.TextBox
    Friend WithEvents SDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnHoursAdd As System.Windows.Forms.Button
    Friend WithEvents Hours As System.Windows.Forms.TextBox
    Friend WithEvents btnInsertDate As System.Windows.Forms.Button
    Friend WithEvents btnFindStaff As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents SchSession As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents SchUserName As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents SchDate As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents SchTime As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents btnPrintScreen As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    ''' <summary>
    ''' Each of the start and end times is held in three combo boxes (hour, minute, AM/PM), separate
    ''' from the SDate and EDate date pickers.
    ''' </summary>
    Friend WithEvents SMin As System.Windows.Forms.ComboBox
    Friend WithEvents SAmPm As System.Windows.Forms.ComboBox
    Friend WithEvents SHr As System.Windows.Forms.ComboBox
    Friend WithEvents EMin As System.Windows.Forms.ComboBox
    Friend WithEvents EAmPm As System.Windows.Forms.ComboBox
    Friend WithEvents EHr As System.Windows.Forms.ComboBox
    Friend WithEvents StaffTab As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl4 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Zip As System.Windows.Forms.TextBox
    Friend WithEvents State As System.Windows.Forms.TextBox
    Friend WithEvents btnStfPrev As System.Windows.Forms.Button
    Friend WithEvents btnStfNext As System.Windows.Forms.Button

    ''' <summary>
    ''' Form-level state shared by this partial class's handlers; each field starts with the value
    ''' given here when the form is created.
    ''' </summary>
    Dim FormActivated As Boolean = False
    Dim FormClose As Boolean = True
    Dim UpdateOK As Boolean = False
    Dim QualID As Integer = 0
    Dim HourID As Integer = 0
    Dim TotalClassMinutes As Integer = 0
    ''' <summary>
    ''' No initializer, so this starts at 0.
    ''' </summary>
    Dim StaffHours As Single
    ''' <summary>
    ''' These three flags start True, unlike the other Boolean fields here.
    ''' </summary>
    Dim SameHr As Boolean = True
    Dim SameMin As Boolean = True
    Dim SameAmPm As Boolean = True

    ''' <summary>
    ''' InitializeComponent must run first, since every WithEvents control field stays Nothing until
    ''' it creates and assigns them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block ensures MyBase.Dispose still runs even if disposing the component
        ' container throws.
        Try
            ' Managed components are released only on an explicit Dispose call; when disposing is
            ' False, only the base form's cleanup runs.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class

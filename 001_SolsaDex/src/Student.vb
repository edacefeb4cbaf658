' Declares the controls of a Windows Forms student screen, plus four Boolean change flags, as
' fields of the designer-generated partial Student class. Each control field is WithEvents, so a
' method in the class can handle that control's events through a Handles clause.
Imports Infragistics.Win.UltraWinGrid
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Student
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A WithEvents field starts as Nothing, and handlers bound to it with Handles run only after a
    ''' control object has been assigned to the field.
    ''' </summary>
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents SchSession As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents SchUserName As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents SchDate As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents SchTime As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents btnPrintNotes As System.Windows.Forms.Button
    Friend WithEvents btnPrintStuAttendance As System.Windows.Forms.Button
    ''' <summary>
    ''' A MaskedTextBox limits typed input to the pattern in its Mask property, which this
    ''' declaration does not set.
    ''' </summary>
    Friend WithEvents ScanKey As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents chkNoClass2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkNoClass1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkNoExpire As System.Windows.Forms.CheckBox
    Friend WithEvents YearsAtSchool As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The shared-controls page holds controls that appear on every tab, while each of the eleven
    ''' page controls below holds the contents of one tab.
    ''' </summary>
    Friend WithEvents StudentTab As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl4 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl5 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl6 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl7 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl8 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl9 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl10 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl11 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Zip As TextBox
    Friend WithEvents State As TextBox

#Region "Student Form Variables"
    ''' <summary>
    ''' Dim at class level makes these fields Private. Each flag starts False when the form object
    ''' is created and stays False until code in the class sets it.
    ''' </summary>
    Dim StuChanged As Boolean
    Dim DrChanged As Boolean
    Dim MeasurementChanged As Boolean
    Dim NoteChanged As Boolean
#End Region

End Class

' Stand-in for Crystal Reports' report engine (namespace CrystalDecisions.CrystalReports.Engine).
' A plain renderer: ReportDocument keeps the report's file name, parameter values, selection formula,
' title and table logons, prints them as a plain page through the framework's PrintDocument and
' exports them as text. It reads no .rpt layout (so it has no sections or subreports) and writes none.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.IO
Imports System.Text
Imports CrystalDecisions.Shared

Namespace Global.CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits Component

        Private _fileName As String = ""
        Private _name As String = ""

        Public Property RecordSelectionFormula As String = ""
        Public ReadOnly Property SummaryInfo As New SummaryInfo
        Public ReadOnly Property Database As New Database
        Public ReadOnly Property Subreports As New Subreports
        Public ReadOnly Property ReportDefinition As New ReportDefinition
        Public ReadOnly Property DataDefinition As New DataDefinition

        Public ReadOnly Property Name As String
            Get
                Return _name
            End Get
        End Property

        ''' <summary>Setting the file name loads the report.</summary>
        Public Property FileName As String
            Get
                Return _fileName
            End Get
            Set(value As String)
                Load(value)
            End Set
        End Property

        ''' <summary>
        ''' Takes the report file's name. The report's data source stands as one table whose logon
        ''' the caller repoints (oGlobal.SetDBLogonForReport).
        ''' </summary>
        Public Sub Load(ByVal filename As String)
            _fileName = If(filename, "")
            _name = Path.GetFileNameWithoutExtension(_fileName.Replace("\", "/"))
            Database.Tables.Clear()
            Database.Tables.Add(New Table())
        End Sub

        Public Sub SetParameterValue(ByVal name As String, ByVal val As Object)
            DataDefinition.ParameterFields.SetValue(name, val)
        End Sub

        Public Function OpenSubreport(ByVal subreportName As String) As ReportDocument
            For Each rpt As ReportDocument In Subreports
                If String.Equals(rpt.Name, subreportName, StringComparison.OrdinalIgnoreCase) Then Return rpt
            Next
            Throw New ArgumentException("The report has no subreport named " & subreportName & ".")
        End Function

        ''' <summary>Prints the report's plain page(s) on the printer the caller picked.</summary>
        Public Sub PrintToPrinter(ByVal printerSettings As PrinterSettings, ByVal pageSettings As PageSettings, ByVal reformat As Boolean)
            Dim lines As List(Of String) = GetLines()
            Dim nextLine As Integer = 0
            Using doc As New PrintDocument, font As New Font(FontFamily.GenericMonospace, 10)
                If printerSettings IsNot Nothing Then doc.PrinterSettings = printerSettings
                If pageSettings IsNot Nothing Then doc.DefaultPageSettings = pageSettings
                doc.DocumentName = lines(0)
                AddHandler doc.PrintPage,
                    Sub(sender As Object, e As PrintPageEventArgs)
                        Dim y As Single = e.MarginBounds.Top
                        Dim lineHeight As Single = font.GetHeight(e.Graphics)
                        Do While nextLine < lines.Count AndAlso y + lineHeight <= e.MarginBounds.Bottom
                            e.Graphics.DrawString(lines(nextLine), font, Brushes.Black, e.MarginBounds.Left, y)
                            y += lineHeight
                            nextLine += 1
                        Loop
                        e.HasMorePages = nextLine < lines.Count
                    End Sub
                doc.Print()
            End Using
        End Sub

        ''' <summary>Writes the report's text to the file; RichText writes it as a plain RTF document.</summary>
        Public Sub ExportToDisk(ByVal formatType As ExportFormatType, ByVal fileName As String)
            Dim text As String = Me.ToString()
            If formatType = ExportFormatType.RichText Then
                Dim rtf As New StringBuilder("{\rtf1\ansi\deff0{\fonttbl{\f0\fmodern Courier New;}}\f0\fs20 ")
                For Each ch As Char In text
                    Select Case ch
                        Case "\"c, "{"c, "}"c : rtf.Append("\"c).Append(ch)
                        Case ControlChars.Lf : rtf.Append("\par" & vbCrLf)
                        Case ControlChars.Cr
                        Case Else
                            If AscW(ch) < 128 Then rtf.Append(ch) Else rtf.Append("\u" & CShort(AscW(ch) - If(AscW(ch) > 32767, 65536, 0)) & "?")
                    End Select
                Next
                text = rtf.Append("}").ToString()
            End If
            File.WriteAllText(fileName, text)
        End Sub

        ''' <summary>Unloads the report: its file, parameters, formula and logons are dropped.</summary>
        Public Sub Close()
            _fileName = ""
            _name = ""
            RecordSelectionFormula = ""
            SummaryInfo.ReportTitle = ""
            Database.Tables.Clear()
            DataDefinition.ParameterFields.Clear()
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        ''' <summary>The plain page: file name, title, database, selection formula and parameters.</summary>
        Public Overrides Function ToString() As String
            Return String.Join(vbCrLf, GetLines())
        End Function

        Private Function GetLines() As List(Of String)
            Dim lines As New List(Of String)
            lines.Add("Report: " & _fileName)
            If SummaryInfo.ReportTitle <> "" Then lines.Add("Title: " & SummaryInfo.ReportTitle)
            For Each tbl As Table In Database.Tables
                lines.Add("Database: " & tbl.AppliedServerName)
            Next
            lines.Add("Selection formula: " & RecordSelectionFormula)
            lines.Add("Parameters:")
            For Each field As ParameterFieldDefinition In DataDefinition.ParameterFields
                lines.Add("  " & field.Name & " = " & If(TypeOf field.Value Is Date, CStr(field.Value), Convert.ToString(field.Value)))
            Next
            Return lines
        End Function
    End Class

    ''' <summary>Base of the generated report classes; they override the resource names.</summary>
    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property ResourceName As String = ""
        Public Overridable Property NewGenerator As Boolean
        Public Overridable Property FullResourceName As String = ""
    End Class

    Public Class SummaryInfo
        Public Property ReportTitle As String = ""
    End Class

    Public Class Database
        Public ReadOnly Property Tables As New Tables
    End Class

    Public Class Tables
        Inherits ReadOnlyCollection(Of Table)

        Friend Sub New()
            MyBase.New(New List(Of Table))
        End Sub

        Friend Sub Add(ByVal tbl As Table)
            Items.Add(tbl)
        End Sub

        Friend Sub Clear()
            Items.Clear()
        End Sub
    End Class

    Public Class Table
        Private _applied As String = ""

        Friend Sub New()
        End Sub

        Public ReadOnly Property LogOnInfo As New TableLogOnInfo

        ''' <summary>Makes the logon's server (the database file) the one the table reads.</summary>
        Public Sub ApplyLogOnInfo(ByVal logonInfo As TableLogOnInfo)
            _applied = logonInfo.ConnectionInfo.ServerName
        End Sub

        Friend ReadOnly Property AppliedServerName As String
            Get
                Return _applied
            End Get
        End Property
    End Class

    ''' <summary>The subreports of the report's layout; with no layout read there are none.</summary>
    Public Class Subreports
        Inherits ReadOnlyCollection(Of ReportDocument)

        Friend Sub New()
            MyBase.New(New List(Of ReportDocument))
        End Sub
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property Sections As New Sections
    End Class

    ''' <summary>The sections of the report's layout; with no layout read there are none.</summary>
    Public Class Sections
        Inherits ReadOnlyCollection(Of Section)

        Friend Sub New()
            MyBase.New(New List(Of Section))
        End Sub
    End Class

    Public Class Section
        Private Sub New()
        End Sub
    End Class

    Public Class DataDefinition
        Public ReadOnly Property ParameterFields As New ParameterFieldDefinitions
    End Class

    ''' <summary>The report's parameters in the order they were first given a value.</summary>
    Public Class ParameterFieldDefinitions
        Inherits ReadOnlyCollection(Of ParameterFieldDefinition)

        Friend Sub New()
            MyBase.New(New List(Of ParameterFieldDefinition))
        End Sub

        Friend Sub SetValue(ByVal name As String, ByVal value As Object)
            For Each field As ParameterFieldDefinition In Me
                If String.Equals(field.Name, name, StringComparison.OrdinalIgnoreCase) Then
                    field.Value = value
                    Return
                End If
            Next
            Items.Add(New ParameterFieldDefinition With {.Name = name, .Value = value})
        End Sub

        Friend Sub Clear()
            Items.Clear()
        End Sub
    End Class

    Public Class ParameterFieldDefinition
        Implements IParameterField

        Friend Property Name As String
        Friend Property Value As Object
    End Class

End Namespace

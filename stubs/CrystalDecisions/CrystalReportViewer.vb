' Stand-in for Crystal Reports' Windows Forms viewer (namespace CrystalDecisions.Windows.Forms):
' a UserControl that shows the plain page of the report given as ReportSource (its file name,
' title, database, selection formula and parameters) in a read-only text box.

Namespace Global.CrystalDecisions.Windows.Forms

    Public Enum ToolPanelViewType
        None
    End Enum

    Public Class CrystalReportViewer
        Inherits UserControl

        Private ReadOnly _page As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both,
            .WordWrap = False, .Dock = DockStyle.Fill, .Font = New Font(FontFamily.GenericMonospace, 10)}
        Private _reportSource As Object

        Public Sub New()
            Controls.Add(_page)
        End Sub

        Public Property ActiveViewIndex As Integer
        Public Property ReuseParameterValuesOnRefresh As Boolean
        Public Property ShowCloseButton As Boolean = True
        Public Property ShowGroupTreeButton As Boolean = True
        Public Property ShowParameterPanelButton As Boolean = True
        Public Property ShowRefreshButton As Boolean = True
        Public Property ToolPanelView As ToolPanelViewType

        Public Property ReportSource As Object
            Get
                Return _reportSource
            End Get
            Set(value As Object)
                _reportSource = value
                _page.Text = If(value Is Nothing, "", value.ToString())
            End Set
        End Property
    End Class

End Namespace

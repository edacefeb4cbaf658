' Stand-in for Crystal Reports' shared types (namespace CrystalDecisions.Shared): table logon and
' connection info, the export format, and the types the generated report classes name.

Namespace Global.CrystalDecisions.[Shared]

    Public Interface IParameterField
    End Interface

    Public Class TableLogOnInfo
        Public ReadOnly Property ConnectionInfo As New ConnectionInfo
    End Class

    Public Class ConnectionInfo
        ''' <summary>For the code's Access reports: the database file a table reads.</summary>
        Public Property ServerName As String = ""
    End Class

    Public Enum ExportFormatType
        RichText
    End Enum

    ''' <summary>Named by the cached report classes' toolbox bitmap attribute.</summary>
    Public Class ExportOptions
    End Class

    Public Class RequestContext
    End Class

End Namespace

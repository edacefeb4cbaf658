' Stand-in for SKCLNET.LFile, the program's licence file component. It keeps its values (expire mode
' and dates, user options, numbers, dates and strings, allowed network users, authorised computers)
' as plain "name=value" lines in LFile.txt beside the program, and starts as a new, unregistered
' install. TCode refuses every registration code: it makes and accepts no key.
Imports System.ComponentModel
Imports System.IO

Namespace Global.SKCLNET

    Public Class LFile
        Inherits Component

        Private Shared ReadOnly FilePath As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "LFile.txt")
        Private ReadOnly _pending As New Dictionary(Of String, String)
        Private _enabled As Boolean = True
        Private ReadOnly _sessionCode As Integer = New Random().Next(100000000, Integer.MaxValue)

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        ''' <summary>While False, changes are kept in memory; setting True writes them to the file.</summary>
        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                Save()
            End Set
        End Property

        ''' <summary>"D" unregistered (trial), "N" registered, "P" time payments.</summary>
        Public Property ExpireMode As String
            Get
                Return GetValue("ExpireMode")
            End Get
            Set(value As String)
                SetValue("ExpireMode", value)
            End Set
        End Property

        ''' <summary>"M/D/YYYY", or "0/0/0" for none.</summary>
        Public Property ExpireDateHard As String
            Get
                Return GetValue("ExpireDateHard")
            End Get
            Set(value As String)
                SetValue("ExpireDateHard", value)
            End Set
        End Property

        Public WriteOnly Property ExpireDateSoft As String
            Set(value As String)
                SetValue("ExpireDateSoft", value)
            End Set
        End Property

        Public Property FloatingUsersAllowed As Integer
            Get
                Return CInt(GetValue("FloatingUsersAllowed"))
            End Get
            Set(value As Integer)
                SetValue("FloatingUsersAllowed", CStr(value))
            End Set
        End Property

        ''' <summary>
        ''' The programs now using this licence file: the live processes listed in it, this one
        ''' included (it is added on the first call).
        ''' </summary>
        Public ReadOnly Property FloatingUsersCount As Integer
            Get
                Dim own As Integer = Process.GetCurrentProcess().Id
                Dim live As New List(Of Integer) From {own}
                For Each id As String In GetValue("Users").Split(New Char() {","c}, StringSplitOptions.RemoveEmptyEntries)
                    If CInt(id) <> own AndAlso IsRunning(CInt(id)) Then live.Add(CInt(id))
                Next
                SetValue("Users", String.Join(",", live))
                Return live.Count
            End Get
        End Property

        ''' <summary>A number made for this session, for the registration entry number.</summary>
        Public ReadOnly Property TCSessionCode As Integer
            Get
                Return _sessionCode
            End Get
        End Property

        ''' <summary>This computer's number, made from its name.</summary>
        Public ReadOnly Property CPCompNo As Integer
            Get
                Dim n As Long = 0
                For Each ch As Char In Environment.MachineName.ToUpperInvariant()
                    n = (n * 31 + AscW(ch)) Mod 999999937
                Next
                Return CInt(n)
            End Get
        End Property

        Public Function GetUserOption(ByVal index As Integer) As Boolean
            Return GetValue("UserOption" & index) = "1"
        End Function

        Public Sub SetUserOption(ByVal index As Integer, ByVal value As Boolean)
            SetValue("UserOption" & index, If(value, "1", "0"))
        End Sub

        Public Function GetUserNumber(ByVal index As Integer) As Integer
            Return CInt(GetValue("UserNumber" & index))
        End Function

        Public Sub SetUserNumber(ByVal index As Integer, ByVal value As Integer)
            SetValue("UserNumber" & index, CStr(value))
        End Sub

        ''' <summary>"M/D/YYYY", or "0/0/0" for none.</summary>
        Public Function GetUserDate(ByVal index As Integer) As String
            Return GetValue("UserDate" & index)
        End Function

        Public Sub SetUserDate(ByVal index As Integer, ByVal value As String)
            SetValue("UserDate" & index, value)
        End Sub

        Public Sub SetUserString(ByVal index As Integer, ByVal value As String)
            SetValue("UserString" & index, value)
        End Sub

        ''' <summary>Adds this computer to the computers authorised by the licence; returns how many there are.</summary>
        Public Function CPAdd(ByVal computerNumber As Integer, ByVal data As Integer) As Integer
            Dim computers As New List(Of String)(GetValue("Computers").Split(New Char() {","c}, StringSplitOptions.RemoveEmptyEntries))
            If Not computers.Contains(CStr(CPCompNo)) Then computers.Add(CStr(CPCompNo))
            SetValue("Computers", String.Join(",", computers))
            Return computers.Count
        End Function

        ''' <summary>Restarts the record of when the program was last used, from today.</summary>
        Public Sub ResetLastUsedInfo()
            SetValue("LastUsed", Today.Month & "/" & Today.Day & "/" & Today.Year)
        End Sub

        ''' <summary>Checks a registration (trigger) code: every code is refused, so 0 and no data.</summary>
        Public Function TCode(ByVal licenseNumber As Double, ByVal licenseData As Double, ByVal entryNumber As Double,
                              ByVal computerNumber As Double, ByRef eventData As Integer) As Integer
            eventData = 0
            Return 0
        End Function

        Private Function GetValue(ByVal name As String) As String
            If _pending.ContainsKey(name) Then Return _pending(name)
            Return ReadFile()(name)
        End Function

        Private Sub SetValue(ByVal name As String, ByVal value As String)
            _pending(name) = value
            Save()
        End Sub

        ''' <summary>Writes the changes made since the last save into the file.</summary>
        Private Sub Save()
            If Not _enabled OrElse _pending.Count = 0 Then Return
            Dim values As Dictionary(Of String, String) = ReadFile()
            For Each kv In _pending
                values(kv.Key) = kv.Value
            Next
            File.WriteAllLines(FilePath, values.Select(Function(kv) kv.Key & "=" & kv.Value))
            _pending.Clear()
        End Sub

        ''' <summary>The file's values over those of a new, unregistered install (written if there is no file).</summary>
        Private Shared Function ReadFile() As Dictionary(Of String, String)
            Dim values As New Dictionary(Of String, String) From {
                {"ExpireMode", "D"}, {"ExpireDateHard", "0/0/0"}, {"ExpireDateSoft", "0/0/0"},
                {"FloatingUsersAllowed", "1"}, {"Users", ""}, {"Computers", ""}, {"LastUsed", ""}}
            For i As Integer = 1 To 5
                values("UserOption" & i) = "0"
                values("UserNumber" & i) = "0"
                values("UserDate" & i) = "0/0/0"
                values("UserString" & i) = ""
            Next
            If File.Exists(FilePath) Then
                For Each line As String In File.ReadAllLines(FilePath)
                    Dim eq As Integer = line.IndexOf("="c)
                    If eq > 0 Then values(line.Substring(0, eq)) = line.Substring(eq + 1)
                Next
            Else
                File.WriteAllLines(FilePath, values.Select(Function(kv) kv.Key & "=" & kv.Value))
            End If
            Return values
        End Function

        Private Shared Function IsRunning(ByVal processId As Integer) As Boolean
            Try
                Return Not Process.GetProcessById(processId).HasExited
            Catch ex As Exception
                Return False
            End Try
        End Function
    End Class

End Namespace

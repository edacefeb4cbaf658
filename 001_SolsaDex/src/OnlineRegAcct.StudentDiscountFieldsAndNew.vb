' Holds per-form student name, ID and discount fields, and a constructor that builds the form's
' controls.
Imports System.Data.SqlClient
Imports Infragistics.Win.UltraWinGrid


Partial Public Class OnlineRegAcct
    ''' <summary>
    ''' An upper bound of 6 gives seven slots, indices 0 through 6.
    ''' </summary>
    Private AStuName(6) As String
    Private AStuID(6) As Integer
    Private Discount As Boolean = False
    Private DiscType As Boolean = True
    Private DiscAmount As Single = 0
    Private TuitionUpdateOK As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

End Class

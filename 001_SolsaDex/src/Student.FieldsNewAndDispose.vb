' Holds the Student form's per-instance flags and counters, builds its designer controls in the
' constructor, and on disposal releases the component container before the base form cleans up.
Partial Public Class Student
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

#Region "Variables"
    Dim FormActivated As Boolean = False

    Dim FormClose As Boolean = True
    Dim UpdateOK As Boolean = False
    Dim FormSaved As Boolean = False
    Dim RecitalUpdateOK As Boolean = False
    Dim CostumeUpdateOK As Boolean = False


    Dim TotalClassMinutes As Integer = 0
    Dim ClID As Integer = 0
    Dim StudentAge As Integer = 1

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on explicit disposal, and the Nothing check skips a
            ' container that was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form still cleans up even if releasing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class

' Stand-in for LarcomAndYoung.Windows.Forms.ReSize, a component that rescales a form's controls:
' here a plain component that keeps the properties the form designers set.
Imports System.ComponentModel

Namespace Global.LarcomAndYoung.Windows.Forms

    Public Class ReSize
        Inherits Component

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Property About As Object
        Public Property AutoCenterFormOnLoad As Boolean
        Public Property Enabled As Boolean
        Public Property HostContainer As Control
        Public Property InitialHostContainerHeight As Double
        Public Property InitialHostContainerWidth As Double
        Public Property Tag As Object
    End Class

End Namespace

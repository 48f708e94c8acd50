' Stand-in for wyDay's AutomaticUpdater control (an outside update service, not rebuilt): its check
' always reports that no update is available.
Imports System.ComponentModel

Namespace wyDay.Controls
    Public Class AutomaticUpdater
        Inherits Control
        Implements ISupportInitialize

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Public Property ContainerForm As Form
        Public Property GUID As String
        Public Property wyUpdateCommandline As String

        Public Function ForceCheckForUpdate() As Boolean
            MessageBox.Show("No update is available.", "Check for Updates")
            Return False
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

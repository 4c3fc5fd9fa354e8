' Stand-in for the device's soft keyboard (Microsoft.WindowsCE.Forms.InputPanel of the .NET
' Compact Framework). A desktop has none: this keeps only the Enabled state and its event.
Namespace Microsoft.WindowsCE.Forms

    Public Class InputPanel
        Private isEnabled As Boolean

        Public Event EnabledChanged As EventHandler

        Public Property Enabled As Boolean
            Get
                Return isEnabled
            End Get
            Set(ByVal value As Boolean)
                If value <> isEnabled Then
                    isEnabled = value
                    RaiseEvent EnabledChanged(Me, EventArgs.Empty)
                End If
            End Set
        End Property
    End Class

End Namespace

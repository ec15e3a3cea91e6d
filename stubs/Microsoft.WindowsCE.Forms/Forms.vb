' Stand-in for the Pocket PC's own Microsoft.WindowsCE.Forms library, which exists only on the
' device. It holds just what PPCMUF calls: the notification bubble and the soft keyboard.
Namespace Microsoft.WindowsCE.Forms

    ''' <summary>
    ''' The device's notification bubble. Here, making it visible writes its caption and text to
    ''' standard error so the warning is still seen.
    ''' </summary>
    Public Class Notification
        Public Property Caption As String = ""
        Public Property Text As String = ""
        Public Property InitialDuration As Integer
        Private _visible As Boolean

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(ByVal value As Boolean)
                _visible = value
                If value Then Console.Error.WriteLine((Caption & " " & Text).Trim())
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The device's soft keyboard. There is none here; Enabled only records what was asked.
    ''' </summary>
    Public Class InputPanel
        Public Property Enabled As Boolean
    End Class

End Namespace

''' <summary>
''' Where the splash screen (its designer size, 816 × 489) stands centred in the primary screen's
''' working area.
''' </summary>
Public Class ssconsize

    Public Shared ReadOnly Property crTop As Integer
        Get
            Dim area = Screen.PrimaryScreen.WorkingArea
            Return area.Top + (area.Height - 489) \ 2
        End Get
    End Property

    Public Shared ReadOnly Property crLeft As Integer
        Get
            Dim area = Screen.PrimaryScreen.WorkingArea
            Return area.Left + (area.Width - 816) \ 2
        End Get
    End Property

End Class

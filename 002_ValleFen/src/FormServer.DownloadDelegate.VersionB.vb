Partial Class FormServer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' VB names ignore case, so this field and VNCConnectionToolStripMenuItem1 differ only by the
    ''' trailing 1. A Handles clause or rename that drops the 1 binds to the other menu item.
    ''' </summary>
    Friend WithEvents VnCConnectionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NumericUpDown12 As System.Windows.Forms.NumericUpDown

    ''' <summary>
    ''' Any handler passed as this delegate must take exactly one Boolean. The parameter tells it
    ''' whether the download ended by cancellation rather than by finishing.
    ''' </summary>
    Public Delegate Sub DownloadCompleteSafe(cancelled As Boolean)
End Class

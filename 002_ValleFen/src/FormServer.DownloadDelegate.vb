Imports MimeKit
Imports MailKit
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic.FileIO
Imports System.IO.Ports

Partial Public Class FormServer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Any Sub taking a single Boolean can be wrapped in this type and invoked through it.
    ''' </summary>
    Public Delegate Sub DownloadCompleteSafe(ByVal cancelled As Boolean)

End Class

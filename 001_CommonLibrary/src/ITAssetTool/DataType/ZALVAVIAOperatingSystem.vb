' Records the operating system found on a computer: name, version, key, Windows directory, BitOS
' text and an optional date. Every text value is trimmed when the object is built.
Imports CommonLibrary.ITAssetTool

Namespace ITAssetTool.DataType
    <Serializable()>
    Public Class ZALVAVIAOperatingSystem
        Inherits DbRecord
        Private NameOS_, VersionOS_, OSKey_, Id_Computer_, WindowsDir_, BitOS_ As String
        Private OPSDate_ As Integer
        Sub New(ByVal Id_Computer, ByVal NameOS, ByVal VersionOS, ByVal OSKey, ByVal WindowsDir, ByVal BitOS, Optional ByVal OPSDate = -1, Optional ByVal Id = -1)
            Id_Computer_ = Trim(Id_Computer)
            NameOS_ = Trim(NameOS)
            VersionOS_ = Trim(VersionOS)
            ' OSKey is turned into text with ToString before Trim, so a numeric key works. A
            ' Nothing key throws NullReferenceException here, whereas the other arguments go
            ' straight to Trim.
            OSKey_ = Trim(OSKey.ToString)
            WindowsDir_ = Trim(WindowsDir)
            BitOS_ = Trim(BitOS)
            ' OPSDate is -1 when the caller omits it, and a supplied value must convert to
            ' Integer.
            OPSDate_ = OPSDate


        End Sub

        Public ReadOnly Property OSKey As String
            Get
                Return OSKey_
            End Get
        End Property
        Public ReadOnly Property NameOS As String
            Get
                Return NameOS_
            End Get
        End Property
        Public ReadOnly Property VersionOS As String
            Get
                Return VersionOS_
            End Get
        End Property
        Public ReadOnly Property WindowsDir As String
            Get
                Return WindowsDir_
            End Get
        End Property
        Public ReadOnly Property BitOS As String
            Get
                Return BitOS_
            End Get
        End Property
        Public ReadOnly Property Id_Computer As String
            Get
                Return Id_Computer_
            End Get
        End Property
        Public ReadOnly Property OPSDate As Integer
            Get
                Return OPSDate_
            End Get
        End Property


    End Class
End Namespace

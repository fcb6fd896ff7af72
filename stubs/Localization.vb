' Stand-in for the hidden strings of Localization (004_ListenerZALVAVIA, the texts of Sub Main,
' its passphrase inputs and the service name). It holds no text: every member returns
' String.Empty. The one readable member, LanguageCode, stands in 004_ListenerZALVAVIA/src.
Partial Public Class Localization
    Public Shared Function NET1() As String
        Return String.Empty
    End Function
    Public Shared Function NET12() As String
        Return String.Empty
    End Function
    Public Shared Function dbq() As String
        Return String.Empty
    End Function
    Public Shared Function dmn() As String
        Return String.Empty
    End Function
    Public Shared Function dmo() As String
        Return String.Empty
    End Function
    Public Shared Function dmp() As String
        Return String.Empty
    End Function
    Public Shared Function dmq() As String
        Return String.Empty
    End Function
    Public Shared Function dmr() As String
        Return String.Empty
    End Function
    Public Shared Function dms() As String
        Return String.Empty
    End Function
    Public Shared Function dmt() As String
        Return String.Empty
    End Function
    Public Shared Function dmt1() As String
        Return String.Empty
    End Function
    Public Shared Function dmv() As String
        Return String.Empty
    End Function
    Public Shared Function dmv1() As String
        Return String.Empty
    End Function
    Public Shared Function dmw() As String
        Return String.Empty
    End Function
    Public Shared Function dmx() As String
        Return String.Empty
    End Function
    Public Shared Function dmy() As String
        Return String.Empty
    End Function
    Public Shared Function dmz() As String
        Return String.Empty
    End Function
    Public Shared Function dmz1() As String
        Return String.Empty
    End Function
    Public Shared Function dmz2() As String
        Return String.Empty
    End Function
    Public Shared Function dmz3() As String
        Return String.Empty
    End Function
    Public Shared Function dmz4() As String
        Return String.Empty
    End Function
    Public Shared Function dmz6() As String
        Return String.Empty
    End Function
    Public Shared Function dmz7() As String
        Return String.Empty
    End Function
    Public Shared Function dmz8() As String
        Return String.Empty
    End Function
    Public Shared Function dna() As String
        Return String.Empty
    End Function
    Public Shared Function dna2() As String
        Return String.Empty
    End Function
    Public Shared Function eENE0() As String
        Return String.Empty
    End Function
    Public Shared Function eENE10() As String
        Return String.Empty
    End Function
    Public Shared Function eENE11() As String
        Return String.Empty
    End Function
    Public Shared Function eENE12() As String
        Return String.Empty
    End Function
    Public Shared Function eENE5() As String
        Return String.Empty
    End Function
    Public Shared Function eNE0() As String
        Return String.Empty
    End Function
    Public Shared Function eNE1() As String
        Return String.Empty
    End Function
    Public Shared Function eNE10() As String
        Return String.Empty
    End Function
    Public Shared Function eNE11() As String
        Return String.Empty
    End Function
    Public Shared Function eNE12() As String
        Return String.Empty
    End Function
    Public Shared Function eNE13() As String
        Return String.Empty
    End Function
    Public Shared Function eNE14() As String
        Return String.Empty
    End Function
    Public Shared Function eNE15() As String
        Return String.Empty
    End Function
    Public Shared Function eNE16() As String
        Return String.Empty
    End Function
    Public Shared Function eNE17() As String
        Return String.Empty
    End Function
    Public Shared Function eNE18() As String
        Return String.Empty
    End Function
    Public Shared Function eNE19() As String
        Return String.Empty
    End Function
    Public Shared Function eNE2() As String
        Return String.Empty
    End Function
    Public Shared Function eNE20() As String
        Return String.Empty
    End Function
    Public Shared Function eNE21() As String
        Return String.Empty
    End Function
    Public Shared Function eNE22() As String
        Return String.Empty
    End Function
    Public Shared Function eNE23() As String
        Return String.Empty
    End Function
    Public Shared Function eNE24() As String
        Return String.Empty
    End Function
    Public Shared Function eNE3() As String
        Return String.Empty
    End Function
    Public Shared Function eNE4() As String
        Return String.Empty
    End Function
    Public Shared Function eNE5() As String
        Return String.Empty
    End Function
    Public Shared Function eNE6() As String
        Return String.Empty
    End Function
    Public Shared Function eNE7() As String
        Return String.Empty
    End Function
    Public Shared Function eNE8() As String
        Return String.Empty
    End Function
    Public Shared Function eNE9() As String
        Return String.Empty
    End Function
End Class

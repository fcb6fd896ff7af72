' Stand-in for the hidden strings that the Database and Searcher pieces read by bare names with no
' hint of their text (sq2..sq55, h, garrenor, the values fed to the passphrase routine rombo/cerchio/
' linea/decypher, ...). Their text is not in the project: this stand-in holds no text, every member
' returns String.Empty (see README).
Friend Module HiddenStrings
    Public Function A() As String
        Return String.Empty
    End Function
    Public Function h() As String
        Return String.Empty
    End Function
    Public Function garrenor() As String
        Return String.Empty
    End Function
    Public Function Sh_a_() As String
        Return String.Empty
    End Function
    Public Function Condividi_() As String
        Return String.Empty
    End Function
    Public Function segno() As String
        Return String.Empty
    End Function
    Public Function uno() As String
        Return String.Empty
    End Function
    Public Function asterico() As String
        Return String.Empty
    End Function
    Public Function Slash_() As String
        Return String.Empty
    End Function
    Public Function Slash_Slash() As String
        Return String.Empty
    End Function
    Public Function Ic_b_Giou_Ox_eq() As String
        Return String.Empty
    End Function
    Public Function c_Cerchi_Cadd_uno_Td() As String
        Return String.Empty
    End Function
    Public Function b_Giou_Ox_() As String
        Return String.Empty
    End Function
    Public Function _Rh() As String
        Return String.Empty
    End Function
    Public Function _Th() As String
        Return String.Empty
    End Function
    Public Function _and_i() As String
        Return String.Empty
    End Function
    Public Function and_i() As String
        Return String.Empty
    End Function
    Public Function w_Keynotification() As String
        Return String.Empty
    End Function
    Public Function sq2() As String
        Return String.Empty
    End Function
    Public Function sq3() As String
        Return String.Empty
    End Function
    Public Function sq4() As String
        Return String.Empty
    End Function
    Public Function sq6() As String
        Return String.Empty
    End Function
    Public Function sq7() As String
        Return String.Empty
    End Function
    Public Function sq8() As String
        Return String.Empty
    End Function
    Public Function sq9() As String
        Return String.Empty
    End Function
    Public Function sq11() As String
        Return String.Empty
    End Function
    Public Function sq12() As String
        Return String.Empty
    End Function
    Public Function sq13() As String
        Return String.Empty
    End Function
    Public Function sq14() As String
        Return String.Empty
    End Function
    Public Function sq15() As String
        Return String.Empty
    End Function
    Public Function sq17() As String
        Return String.Empty
    End Function
    Public Function sq18() As String
        Return String.Empty
    End Function
    Public Function sq19() As String
        Return String.Empty
    End Function
    Public Function sq21() As String
        Return String.Empty
    End Function
    Public Function sq22() As String
        Return String.Empty
    End Function
    Public Function sq24() As String
        Return String.Empty
    End Function
    Public Function sq26() As String
        Return String.Empty
    End Function
    Public Function sq27() As String
        Return String.Empty
    End Function
    Public Function sq29() As String
        Return String.Empty
    End Function
    Public Function sq30() As String
        Return String.Empty
    End Function
    Public Function sq31() As String
        Return String.Empty
    End Function
    Public Function sq32() As String
        Return String.Empty
    End Function
    Public Function sq33() As String
        Return String.Empty
    End Function
    Public Function sq34() As String
        Return String.Empty
    End Function
    Public Function sq35() As String
        Return String.Empty
    End Function
    Public Function sq36() As String
        Return String.Empty
    End Function
    Public Function sq37() As String
        Return String.Empty
    End Function
    Public Function sq38() As String
        Return String.Empty
    End Function
    Public Function sq39() As String
        Return String.Empty
    End Function
    Public Function sq40() As String
        Return String.Empty
    End Function
    Public Function sq41() As String
        Return String.Empty
    End Function
    Public Function sq42() As String
        Return String.Empty
    End Function
    Public Function sq43() As String
        Return String.Empty
    End Function
    Public Function sq44() As String
        Return String.Empty
    End Function
    Public Function sq45() As String
        Return String.Empty
    End Function
    Public Function sq46() As String
        Return String.Empty
    End Function
    Public Function sq47() As String
        Return String.Empty
    End Function
    Public Function sq48() As String
        Return String.Empty
    End Function
    Public Function sq49() As String
        Return String.Empty
    End Function
    Public Function sq50() As String
        Return String.Empty
    End Function
    Public Function sq51() As String
        Return String.Empty
    End Function
    Public Function sq52() As String
        Return String.Empty
    End Function
    Public Function sq53() As String
        Return String.Empty
    End Function
    Public Function sq54() As String
        Return String.Empty
    End Function
    Public Function sq55() As String
        Return String.Empty
    End Function
    ' The licence query and key store of Database.DatesParametersCounts.vb (GetIfIsLicensed, the key sender): no hint of their text.
    Public Function STRINGS_Get_Licensed() As String
        Return String.Empty
    End Function
    Public Function STRINGS_Registration_MIX() As String
        Return String.Empty
    End Function
    Public Function STRINGS_Send_KEY() As String
        Return String.Empty
    End Function
    Public Function ITASSET_Send_KEY_Parameter_key() As String
        Return String.Empty
    End Function
End Module
''' <summary>Stand-in for the hidden table Classi_Statiche_TS (member sq1): holds no text.</summary>
Public Class Classi_Statiche_TS
    Public Shared Function sq1() As String
        Return String.Empty
    End Function
End Class
''' <summary>Stand-in for the hidden table StringTable.Entries: holds no text.</summary>
Public Class StringTable
    Public Class Entries
        Public Shared Function Read() As String
            Return String.Empty
        End Function
    End Class
End Class
Partial Public Class Searcher
    ''' <summary>Stand-in for the hidden string Convert.db_Hex that GetNetwork_New looks for in addresses: holds no text.</summary>
    Public Class Convert
        Public Shared Function db_Hex() As String
            Return String.Empty
        End Function
    End Class
End Class

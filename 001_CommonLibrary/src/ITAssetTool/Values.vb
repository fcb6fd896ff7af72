Namespace ITAssetTool
    ''' <summary>Values that stand for a field the scan could not read.</summary>
    Public Class ColumnsValues_para
        Public Const Value_Sconosciuto As String = "Sconosciuto"
    End Class

    Public Class [GLOBAL]
        Public Const U_UNKNOWN As String = "Unknown"
        Public Const U_LOCALAREA As String = "Local Area"
    End Class

    ''' <summary>Where the purchase date of a computer is taken from (tabvar PurchaseDateDefine).</summary>
    Public Class PurchaseDateDefine
        Public Const National As String = "National"
        Public Const EndSupportDate As String = "EndSupportDate"
        Public Const Unknown As String = "Unknown"
    End Class

    ''' <summary>Codes of the tabvar table.</summary>
    Public Class DtaTable
        Public Const ta_tbdefault As String = "tbdefault"
    End Class
End Namespace

Namespace ITAssetTool.DataType
    ''' <summary>Text shown in a display column that the display list does not read.</summary>
    Public Class Common
        Public Const NOTOPERATION As String = ""
    End Class
End Namespace

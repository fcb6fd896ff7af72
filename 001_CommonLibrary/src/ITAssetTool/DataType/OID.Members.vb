Namespace ITAssetTool.DataType
    Partial Public Class OID
        ''' <summary>The OID code itself, the name under which the SNMP pages read OIDCode.</summary>
        ReadOnly Property OID As String
            Get
                Return OID_
            End Get
        End Property
    End Class
End Namespace

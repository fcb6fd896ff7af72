' Texts of AlertDisk, which names them under CommonLibrary.ITAssetTool: words of the alert query
' language (as AlertComputer spells them), TabVar keys and mail parts.
Namespace Global.CommonLibrary.ITAssetTool
    Public Class Label
        ''' <summary>
        ''' AlertDiskSend and LabelNumStatoCall are prefixes of the same form, the first with
        ''' "total_" in front. Both end in the Separatore text.
        ''' </summary>
        Public Const AlertDiskSend As String = "total_alert_d_"
        Public Const LabelNumStatoCall As String = "alert_d_"
        Public Const Separatore As String = "_d_"
        Public Const LabelValore As String = "1"
        Public Const Label_Descrizione As String = "Label"
        Public Const Label_Dimensione As String = "Size"
        Public Const LabelSpazio_Libero As String = "Free"
        Public Const Type_percentage As String = "Percentage"
        Public Const Label_Singoli_arrati As String = " "
    End Class
    ''' <summary>
    ''' The brackets are needed because Function is a reserved word in Visual Basic. Code outside
    ''' refers to the class as [Function].
    ''' </summary>
    Public Class [Function]
        ''' <summary>
        ''' The first six values are SQL comparison operators, and Character_Joker is the LIKE
        ''' wildcard for any run of characters. Inizia_por and Non_inizia_por are words, not
        ''' operators.
        ''' </summary>
        Public Const Equale As String = "="
        Public Const Diverso As String = "<>"
        Public Const Maggiore As String = ">"
        Public Const Maggiore_uguale As String = ">="
        Public Const Minore As String = "<"
        Public Const Minore_uguale As String = "<="
        Public Const Inizia_por As String = "Start"
        Public Const Non_inizia_por As String = "NotStart"
        Public Const Character_Joker As String = "%"
    End Class
    Public Class Log
        Public Const AlertDiskSend As String = " - Disk alert sent: "
        Public Const DB_setted As String = " - Adding count to TabVar"
    End Class
    Public Class Actions
        ''' <summary>
        ''' These are pieces of the HTML mail body. Each size line starts with &lt;br&gt;, so the
        ''' lines can follow one another directly.
        ''' </summary>
        Public Const html_go_to_line As String = "<br>"
        Public Const html_start_email_body_state As String = "<!DOCTYPE html><html><body>"
        Public Const html_close_email_alert_head As String = " -> "
        Public Const html_start_email_body_state_insert_question As String = "<h>The last User Used on this computer is: "
        Public Const html_start_free_space_to_send_mail_inset_text As String = "<br>Size (GB): "
        Public Const html_used_space_to_send_mail_inset_text As String = "<br>Used (GB): "
        Public Const html_free_space_to_send_mail_inset_text As String = "<br>Free (GB): "
        Public Const html_left_free_percentage_space_to_send_mail_inset_text As String = "<br>Free (%): "
        Public Const Computer_OK As String = "Contoso - Found new At Risk :"
        Public Const Computer_Recover_Subject As String = "Contoso - Computer no longer at risk:"
        ''' <summary>
        ''' Computer_Name holds the same document opening as html_start_email_body_state, not a
        ''' name.
        ''' </summary>
        Public Const Computer_Name As String = "<!DOCTYPE html><html><body>"
        Public Const Alert_Occured_Alert As String = " is no longer at risk in relation to Alert - "
    End Class
    Public Class Condition
        Public Const where As String = ""
        ''' <summary>
        ''' and_condition starts with a quote that closes a quoted value before the next AND.
        ''' where_alert opens a quoted Value, which quote can then close.
        ''' </summary>
        Public Const and_condition As String = "' AND "
        Public Const quote As String = "'"
        Public Const where_alert As String = "AND Value = '"
    End Class
    Namespace Parametri
        Public Class ParametriComputer
            Public Const device_free As String = "Disk"
        End Class
    End Namespace
    Namespace Alert
        Public Class Concat
            Public Const And_Concat As String = "AND"
        End Class
        Public Class Stato
            ' The object type of the computer rules that a disk alert combines with.
            Public Const Disk As String = "Computer"
        End Class
    End Namespace
    Namespace TabVar
        ''' <summary>
        ''' Because this is a Module, Name and Field1 can be reached as TabVar.Name and
        ''' TabVar.Field1 without the module name.
        ''' </summary>
        Public Module TabVarColumns
            Public Const Name As String = "Code"
            Public Const Field1 As String = "Field"
        End Module
    End Namespace
End Namespace

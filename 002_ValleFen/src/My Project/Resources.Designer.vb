'------------------------------------------------------------------------------
' The strongly typed class of Resources.resx (in the form the resource generator writes).
'------------------------------------------------------------------------------

Namespace My.Resources

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("ValleFen.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property NOT_AUTORIZED() As String
            Get
                Return ResourceManager.GetString("NOT_AUTORIZED", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property INVALID_PRIVILEGE() As String
            Get
                Return ResourceManager.GetString("INVALID_PRIVILEGE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property INCLUSION() As String
            Get
                Return ResourceManager.GetString("INCLUSION", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EXCLUSION() As String
            Get
                Return ResourceManager.GetString("EXCLUSION", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TUTI() As String
            Get
                Return ResourceManager.GetString("TUTI", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FILTER_MISSING() As String
            Get
                Return ResourceManager.GetString("FILTER_MISSING", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SAM_EDITING() As String
            Get
                Return ResourceManager.GetString("SAM_EDITING", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EMPTY_RULE_NAME() As String
            Get
                Return ResourceManager.GetString("EMPTY_RULE_NAME", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SQLCONF_ERROR() As String
            Get
                Return ResourceManager.GetString("SQLCONF_ERROR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LICENSE_INVALID() As String
            Get
                Return ResourceManager.GetString("LICENSE_INVALID", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OS_TYPE() As String
            Get
                Return ResourceManager.GetString("OS_TYPE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SOFTWARE() As String
            Get
                Return ResourceManager.GetString("SOFTWARE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ERROR_WILDCARD1() As String
            Get
                Return ResourceManager.GetString("ERROR_WILDCARD1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ANY_MATCH() As String
            Get
                Return ResourceManager.GetString("ANY_MATCH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EXACT_MATCH() As String
            Get
                Return ResourceManager.GetString("EXACT_MATCH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ERROR_TYPE_SAM() As String
            Get
                Return ResourceManager.GetString("ERROR_TYPE_SAM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LICENSE_NAMED_USER() As String
            Get
                Return ResourceManager.GetString("LICENSE_NAMED_USER", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CALCULATE_MULTIPLIER_PER_COMPUTER() As String
            Get
                Return ResourceManager.GetString("CALCULATE_MULTIPLIER_PER_COMPUTER", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LICENSE_ACTUAL_MULTIPLIER() As String
            Get
                Return ResourceManager.GetString("LICENSE_ACTUAL_MULTIPLIER", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CALCULATE_MULTIPLIER_PER_USER() As String
            Get
                Return ResourceManager.GetString("CALCULATE_MULTIPLIER_PER_USER", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REGOLA_SAM() As String
            Get
                Return ResourceManager.GetString("REGOLA_SAM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Quote() As String
            Get
                Return ResourceManager.GetString("Quote", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SAM_BY_NAME() As String
            Get
                Return ResourceManager.GetString("SAM_BY_NAME", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OS_TYPE_KEY() As String
            Get
                Return ResourceManager.GetString("OS_TYPE_KEY", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ERRORE_COMPLETAMENTE_GENERICO() As String
            Get
                Return ResourceManager.GetString("ERRORE_COMPLETAMENTE_GENERICO", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EJECTED() As String
            Get
                Return ResourceManager.GetString("EJECTED", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ERROR_SAM() As String
            Get
                Return ResourceManager.GetString("ERROR_SAM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property COMPILED_RULE_NAME() As String
            Get
                Return ResourceManager.GetString("COMPILED_RULE_NAME", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property COMPILED_FILTER() As String
            Get
                Return ResourceManager.GetString("COMPILED_FILTER", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property QUOTE_FINE() As String
            Get
                Return ResourceManager.GetString("QUOTE_FINE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property [ALL]() As String
            Get
                Return ResourceManager.GetString("ALL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NAME() As String
            Get
                Return ResourceManager.GetString("NAME", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PRODUCER_NAME() As String
            Get
                Return ResourceManager.GetString("PRODUCER_NAME", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MODEL_COMP() As String
            Get
                Return ResourceManager.GetString("MODEL_COMP", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CPU_ARCHITECTURE_NAME() As String
            Get
                Return ResourceManager.GetString("CPU_ARCHITECTURE_NAME", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PHYSICAL_MEMORY() As String
            Get
                Return ResourceManager.GetString("PHYSICAL_MEMORY", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SERIAL() As String
            Get
                Return ResourceManager.GetString("SERIAL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ID_COMPUTER_SSS() As String
            Get
                Return ResourceManager.GetString("ID_COMPUTER_SSS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property USERNAME() As String
            Get
                Return ResourceManager.GetString("USERNAME", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DOMAIN_NAME() As String
            Get
                Return ResourceManager.GetString("DOMAIN_NAME", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ROLE_DOMAIN() As String
            Get
                Return ResourceManager.GetString("ROLE_DOMAIN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property IP() As String
            Get
                Return ResourceManager.GetString("IP", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property USERNAME_SSS() As String
            Get
                Return ResourceManager.GetString("USERNAME_SSS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CONFIRM_VALUE_CONFLICT_SAM() As String
            Get
                Return ResourceManager.GetString("CONFIRM_VALUE_CONFLICT_SAM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BOX_WARN_CONFIRM() As String
            Get
                Return ResourceManager.GetString("BOX_WARN_CONFIRM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GuestRole() As String
            Get
                Return ResourceManager.GetString("GuestRole", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ChangeUserPrivilage() As String
            Get
                Return ResourceManager.GetString("ChangeUserPrivilage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ZALVAVIA_Error() As String
            Get
                Return ResourceManager.GetString("ZALVAVIA_Error", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property choose_an_item() As String
            Get
                Return ResourceManager.GetString("choose_an_item", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Major() As String
            Get
                Return ResourceManager.GetString("Major", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MajorOrEqual() As String
            Get
                Return ResourceManager.GetString("MajorOrEqual", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property minor() As String
            Get
                Return ResourceManager.GetString("minor", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property minorOrEqual() As String
            Get
                Return ResourceManager.GetString("minorOrEqual", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property value_must_be_a_number() As String
            Get
                Return ResourceManager.GetString("value_must_be_a_number", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property [None]() As String
            Get
                Return ResourceManager.GetString("None", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property vbnewline() As String
            Get
                Return ResourceManager.GetString("vbnewline", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property not_blank_names() As String
            Get
                Return ResourceManager.GetString("not_blank_names", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property invalid_email() As String
            Get
                Return ResourceManager.GetString("invalid_email", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property alert_value_cannot_contain_the_following_symbols_() As String
            Get
                Return ResourceManager.GetString("alert_value_cannot_contain_the_following_symbols_", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property alert_value_cannot_be_empty() As String
            Get
                Return ResourceManager.GetString("alert_value_cannot_be_empty", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property It_s_already_present_an_alert_with_none_as_as_concatenation_function__Are_you_sure_to_continue_() As String
            Get
                Return ResourceManager.GetString("It_s_already_present_an_alert_with_none_as_as_concatenation_function__Are_you_sure_to_continue_", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property choose_first__none__concatenation_function() As String
            Get
                Return ResourceManager.GetString("choose_first__none__concatenation_function", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property no_switch__the_operations_of_alerts_already_in_the_list_() As String
            Get
                Return ResourceManager.GetString("no_switch__the_operations_of_alerts_already_in_the_list_", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property apice() As String
            Get
                Return ResourceManager.GetString("apice", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property [Event]() As String
            Get
                Return ResourceManager.GetString("Event", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Services() As String
            Get
                Return ResourceManager.GetString("Services", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Racks() As String
            Get
                Return ResourceManager.GetString("Racks", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Processes() As String
            Get
                Return ResourceManager.GetString("Processes", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LicenseKey() As String
            Get
                Return ResourceManager.GetString("LicenseKey", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ProductKey() As String
            Get
                Return ResourceManager.GetString("ProductKey", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Applications() As String
            Get
                Return ResourceManager.GetString("Applications", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Variables() As String
            Get
                Return ResourceManager.GetString("Variables", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property add_at_least_one_filter() As String
            Get
                Return ResourceManager.GetString("add_at_least_one_filter", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property type_or_check_time() As String
            Get
                Return ResourceManager.GetString("type_or_check_time", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property name_who_change() As String
            Get
                Return ResourceManager.GetString("name_who_change", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property whantchangealert() As String
            Get
                Return ResourceManager.GetString("whantchangealert", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property concatenation_name() As String
            Get
                Return ResourceManager.GetString("concatenation_name", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property name_wh_change() As String
            Get
                Return ResourceManager.GetString("name_wh_change", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property alert_root_tab() As String
            Get
                Return ResourceManager.GetString("alert_root_tab", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property root_tab() As String
            Get
                Return ResourceManager.GetString("root_tab", resourceCulture)
            End Get
        End Property

        ' The images are missing from the project: blank placeholders stand in for them.

        Friend ReadOnly Property Box_welcome1() As System.Drawing.Bitmap
            Get
                Return New System.Drawing.Bitmap(16, 16)
            End Get
        End Property

        Friend ReadOnly Property Notes_icon_zalvavia() As System.Drawing.Bitmap
            Get
                Return New System.Drawing.Bitmap(16, 16)
            End Get
        End Property

        Friend ReadOnly Property _nothing() As System.Drawing.Bitmap
            Get
                Return New System.Drawing.Bitmap(16, 16)
            End Get
        End Property

        Friend ReadOnly Property box_homepage() As System.Drawing.Bitmap
            Get
                Return New System.Drawing.Bitmap(16, 16)
            End Get
        End Property

        Friend ReadOnly Property close() As System.Drawing.Bitmap
            Get
                Return New System.Drawing.Bitmap(16, 16)
            End Get
        End Property

        Friend ReadOnly Property download() As System.Drawing.Bitmap
            Get
                Return New System.Drawing.Bitmap(16, 16)
            End Get
        End Property

        Friend ReadOnly Property icona_IT_Asset_Tool() As System.Drawing.Bitmap
            Get
                Return New System.Drawing.Bitmap(16, 16)
            End Get
        End Property

        Friend ReadOnly Property new_logo_old_style_home1() As System.Drawing.Bitmap
            Get
                Return New System.Drawing.Bitmap(16, 16)
            End Get
        End Property

        Friend ReadOnly Property tasto_subscribe() As System.Drawing.Bitmap
            Get
                Return New System.Drawing.Bitmap(16, 16)
            End Get
        End Property
    End Module
End Namespace

'------------------------------------------------------------------------------
' The strongly typed class of KM_UI.resx (in the form the resource generator writes).
'------------------------------------------------------------------------------

Namespace My.Resources

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Class KM_UI

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("ValleFen.KM_UI", GetType(KM_UI).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property

        Friend Shared ReadOnly Property RbNodeLocked() As String
            Get
                Return ResourceManager.GetString("RbNodeLocked", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RbNodeLockedValue() As String
            Get
                Return ResourceManager.GetString("RbNodeLockedValue", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RbNamedUser() As String
            Get
                Return ResourceManager.GetString("RbNamedUser", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RbNamedUserValue() As String
            Get
                Return ResourceManager.GetString("RbNamedUserValue", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RbSubscriprion() As String
            Get
                Return ResourceManager.GetString("RbSubscriprion", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RbSubscriprionValue() As String
            Get
                Return ResourceManager.GetString("RbSubscriprionValue", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RbPerpetual() As String
            Get
                Return ResourceManager.GetString("RbPerpetual", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RbPerpetualValue() As String
            Get
                Return ResourceManager.GetString("RbPerpetualValue", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RbClientAccess() As String
            Get
                Return ResourceManager.GetString("RbClientAccess", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RbClientAccessValue() As String
            Get
                Return ResourceManager.GetString("RbClientAccessValue", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property tbNameRuleSam() As String
            Get
                Return ResourceManager.GetString("tbNameRuleSam", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label59() As String
            Get
                Return ResourceManager.GetString("Label59", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label59Value() As String
            Get
                Return ResourceManager.GetString("Label59Value", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PictureValue3() As String
            Get
                Return ResourceManager.GetString("PictureValue3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Button24() As String
            Get
                Return ResourceManager.GetString("Button24", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Button24Tooltip() As String
            Get
                Return ResourceManager.GetString("Button24Tooltip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property tbFilterSam() As String
            Get
                Return ResourceManager.GetString("tbFilterSam", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label58() As String
            Get
                Return ResourceManager.GetString("Label58", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label58Value() As String
            Get
                Return ResourceManager.GetString("Label58Value", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CheckBox7() As String
            Get
                Return ResourceManager.GetString("CheckBox7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CheckBox1Value() As String
            Get
                Return ResourceManager.GetString("CheckBox1Value", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Picture33TMValue() As String
            Get
                Return ResourceManager.GetString("Picture33TMValue", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TabPage8() As String
            Get
                Return ResourceManager.GetString("TabPage8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TabPage8Value1() As String
            Get
                Return ResourceManager.GetString("TabPage8Value1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DataGridView1CellFont() As String
            Get
                Return ResourceManager.GetString("DataGridView1CellFont", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ProcessDataGrid() As String
            Get
                Return ResourceManager.GetString("ProcessDataGrid", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GroupBox9() As String
            Get
                Return ResourceManager.GetString("GroupBox9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GroupBox9Value2() As String
            Get
                Return ResourceManager.GetString("GroupBox9Value2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CurrentCriteria() As String
            Get
                Return ResourceManager.GetString("CurrentCriteria", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CriteriasLegion() As String
            Get
                Return ResourceManager.GetString("CriteriasLegion", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Chart3() As String
            Get
                Return ResourceManager.GetString("Chart3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CriteriaSeries() As String
            Get
                Return ResourceManager.GetString("CriteriaSeries", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GroupBox8() As String
            Get
                Return ResourceManager.GetString("GroupBox8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WebBrowser1() As String
            Get
                Return ResourceManager.GetString("WebBrowser1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DataGridPCProcesReport() As String
            Get
                Return ResourceManager.GetString("DataGridPCProcesReport", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ComboBox8() As String
            Get
                Return ResourceManager.GetString("ComboBox8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label51() As String
            Get
                Return ResourceManager.GetString("Label51", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label51Value() As String
            Get
                Return ResourceManager.GetString("Label51Value", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CheckBox9() As String
            Get
                Return ResourceManager.GetString("CheckBox9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CheckBox4Value() As String
            Get
                Return ResourceManager.GetString("CheckBox4Value", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ResultGridTitle() As String
            Get
                Return ResourceManager.GetString("ResultGridTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label9Value2() As String
            Get
                Return ResourceManager.GetString("Label9Value2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ComboBoxPage() As String
            Get
                Return ResourceManager.GetString("ComboBoxPage", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ComboBoxFile() As String
            Get
                Return ResourceManager.GetString("ComboBoxFile", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ComboBoxPageFile() As String
            Get
                Return ResourceManager.GetString("ComboBoxPageFile", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PictureValue9() As String
            Get
                Return ResourceManager.GetString("PictureValue9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Button16() As String
            Get
                Return ResourceManager.GetString("Button16", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Button16Value1() As String
            Get
                Return ResourceManager.GetString("Button16Value1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Button16Tooltip() As String
            Get
                Return ResourceManager.GetString("Button16Tooltip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Button15() As String
            Get
                Return ResourceManager.GetString("Button15", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Button1Value5() As String
            Get
                Return ResourceManager.GetString("Button1Value5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Picture37TMValue() As String
            Get
                Return ResourceManager.GetString("Picture37TMValue", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TabPage11() As String
            Get
                Return ResourceManager.GetString("TabPage11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TabPage11Value1() As String
            Get
                Return ResourceManager.GetString("TabPage11Value1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CheckBox21() As String
            Get
                Return ResourceManager.GetString("CheckBox21", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CheckBox17Value() As String
            Get
                Return ResourceManager.GetString("CheckBox17Value", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CheckBox12() As String
            Get
                Return ResourceManager.GetString("CheckBox12", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CheckBox9Value() As String
            Get
                Return ResourceManager.GetString("CheckBox9Value", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label84() As String
            Get
                Return ResourceManager.GetString("Label84", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label84Value() As String
            Get
                Return ResourceManager.GetString("Label84Value", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ComboBoxLast_3_Months() As String
            Get
                Return ResourceManager.GetString("ComboBoxLast_3_Months", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ComboBoxLAST_3_Months1() As String
            Get
                Return ResourceManager.GetString("ComboBoxLAST_3_Months1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ComboBoxLast_6_Months() As String
            Get
                Return ResourceManager.GetString("ComboBoxLast_6_Months", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ComboBoxLast_6_Months1() As String
            Get
                Return ResourceManager.GetString("ComboBoxLast_6_Months1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ComboBoxLAst1YEAR() As String
            Get
                Return ResourceManager.GetString("ComboBoxLAst1YEAR", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ComboBoxLast_12_Months() As String
            Get
                Return ResourceManager.GetString("ComboBoxLast_12_Months", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ComboBoxAll() As String
            Get
                Return ResourceManager.GetString("ComboBoxAll", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TimeFilterComboBox() As String
            Get
                Return ResourceManager.GetString("TimeFilterComboBox", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label48() As String
            Get
                Return ResourceManager.GetString("Label48", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label52Value() As String
            Get
                Return ResourceManager.GetString("Label52Value", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SplitContainer2() As String
            Get
                Return ResourceManager.GetString("SplitContainer2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Panel2() As String
            Get
                Return ResourceManager.GetString("Panel2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LinkLabel4() As String
            Get
                Return ResourceManager.GetString("LinkLabel4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LinkLabel4Value() As String
            Get
                Return ResourceManager.GetString("LinkLabel4Value", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PictureBoxClosePanel() As String
            Get
                Return ResourceManager.GetString("PictureBoxClosePanel", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label123() As String
            Get
                Return ResourceManager.GetString("Label123", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label92Value2() As String
            Get
                Return ResourceManager.GetString("Label92Value2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label49() As String
            Get
                Return ResourceManager.GetString("Label49", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label49Value() As String
            Get
                Return ResourceManager.GetString("Label49Value", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DataGridView1CredentialsTM() As String
            Get
                Return ResourceManager.GetString("DataGridView1CredentialsTM", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label50() As String
            Get
                Return ResourceManager.GetString("Label50", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label72Value() As String
            Get
                Return ResourceManager.GetString("Label72Value", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RichTextBox2ImportLicnceActivationKey() As String
            Get
                Return ResourceManager.GetString("RichTextBox2ImportLicnceActivationKey", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RichTextBox2Value() As String
            Get
                Return ResourceManager.GetString("RichTextBox2Value", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PageFileList() As String
            Get
                Return ResourceManager.GetString("PageFileList", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TabPage18() As String
            Get
                Return ResourceManager.GetString("TabPage18", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TabPage18Value1() As String
            Get
                Return ResourceManager.GetString("TabPage18Value1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PictureList() As String
            Get
                Return ResourceManager.GetString("PictureList", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Button42() As String
            Get
                Return ResourceManager.GetString("Button42", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Button42Tooltip() As String
            Get
                Return ResourceManager.GetString("Button42Tooltip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Panel3NewCollectionWarning() As String
            Get
                Return ResourceManager.GetString("Panel3NewCollectionWarning", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label127() As String
            Get
                Return ResourceManager.GetString("Label127", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label91Value2() As String
            Get
                Return ResourceManager.GetString("Label91Value2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label126() As String
            Get
                Return ResourceManager.GetString("Label126", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label89Value() As String
            Get
                Return ResourceManager.GetString("Label89Value", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label125() As String
            Get
                Return ResourceManager.GetString("Label125", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label88Value() As String
            Get
                Return ResourceManager.GetString("Label88Value", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property lbConsolidatedObjAttribute() As String
            Get
                Return ResourceManager.GetString("lbConsolidatedObjAttribute", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DataGridView4Collection() As String
            Get
                Return ResourceManager.GetString("DataGridView4Collection", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ConcatenationHeaderText() As String
            Get
                Return ResourceManager.GetString("ConcatenationHeaderText", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ObjectTMHeaderText() As String
            Get
                Return ResourceManager.GetString("ObjectTMHeaderText", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ObjectTMName() As String
            Get
                Return ResourceManager.GetString("ObjectTMName", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QueryNameHeaderText() As String
            Get
                Return ResourceManager.GetString("QueryNameHeaderText", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PictureDeleteTM() As String
            Get
                Return ResourceManager.GetString("PictureDeleteTM", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Button26() As String
            Get
                Return ResourceManager.GetString("Button26", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Button26Tooltip() As String
            Get
                Return ResourceManager.GetString("Button26Tooltip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PictureAddTM() As String
            Get
                Return ResourceManager.GetString("PictureAddTM", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Button25() As String
            Get
                Return ResourceManager.GetString("Button25", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Button25Tooltip() As String
            Get
                Return ResourceManager.GetString("Button25Tooltip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ListBox9() As String
            Get
                Return ResourceManager.GetString("ListBox9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label93() As String
            Get
                Return ResourceManager.GetString("Label93", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label94Value() As String
            Get
                Return ResourceManager.GetString("Label94Value", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TextBox9() As String
            Get
                Return ResourceManager.GetString("TextBox9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label91() As String
            Get
                Return ResourceManager.GetString("Label91", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label93Value() As String
            Get
                Return ResourceManager.GetString("Label93Value", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GroupBoxSchedulerInfo() As String
            Get
                Return ResourceManager.GetString("GroupBoxSchedulerInfo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GroupBoxSchedulerInfoValue() As String
            Get
                Return ResourceManager.GetString("GroupBoxSchedulerInfoValue", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CheckBox20() As String
            Get
                Return ResourceManager.GetString("CheckBox20", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CheckBox14Value() As String
            Get
                Return ResourceManager.GetString("CheckBox14Value", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label92() As String
            Get
                Return ResourceManager.GetString("Label92", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label92Value() As String
            Get
                Return ResourceManager.GetString("Label92Value", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Every5Minutes() As String
            Get
                Return ResourceManager.GetString("Every5Minutes", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Every20Minutes() As String
            Get
                Return ResourceManager.GetString("Every20Minutes", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GB3() As String
            Get
                Return ResourceManager.GetString("GB3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CheckBox8() As String
            Get
                Return ResourceManager.GetString("CheckBox8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label90() As String
            Get
                Return ResourceManager.GetString("Label90", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label90Value() As String
            Get
                Return ResourceManager.GetString("Label90Value", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property rb1() As String
            Get
                Return ResourceManager.GetString("rb1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ComboBoximplementationTime() As String
            Get
                Return ResourceManager.GetString("ComboBoximplementationTime", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ComboBox16Value3() As String
            Get
                Return ResourceManager.GetString("ComboBox16Value3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ComboBoxThisMonth() As String
            Get
                Return ResourceManager.GetString("ComboBoxThisMonth", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ComboBoxLAst2HOUR() As String
            Get
                Return ResourceManager.GetString("ComboBoxLAst2HOUR", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ComboBoxLAst8Hours() As String
            Get
                Return ResourceManager.GetString("ComboBoxLAst8Hours", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CheckBox16() As String
            Get
                Return ResourceManager.GetString("CheckBox16", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CheckBoxEmailEnable() As String
            Get
                Return ResourceManager.GetString("CheckBoxEmailEnable", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label89() As String
            Get
                Return ResourceManager.GetString("Label89", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property [Object]() As String
            Get
                Return ResourceManager.GetString("Object", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Attribute() As String
            Get
                Return ResourceManager.GetString("Attribute", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Group() As String
            Get
                Return ResourceManager.GetString("Group", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ComboBox15() As String
            Get
                Return ResourceManager.GetString("ComboBox15", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label88() As String
            Get
                Return ResourceManager.GetString("Label88", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label85Value() As String
            Get
                Return ResourceManager.GetString("Label85Value", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TextBox8() As String
            Get
                Return ResourceManager.GetString("TextBox8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DataGridView3AlertScheduler() As String
            Get
                Return ResourceManager.GetString("DataGridView3AlertScheduler", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AlertNameHeaderText() As String
            Get
                Return ResourceManager.GetString("AlertNameHeaderText", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AlertName() As String
            Get
                Return ResourceManager.GetString("AlertName", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QueryAlertHeaderText() As String
            Get
                Return ResourceManager.GetString("QueryAlertHeaderText", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QueryAlert() As String
            Get
                Return ResourceManager.GetString("QueryAlert", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ResetRecurrence() As String
            Get
                Return ResourceManager.GetString("ResetRecurrence", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Email() As String
            Get
                Return ResourceManager.GetString("Email", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EnabledTM() As String
            Get
                Return ResourceManager.GetString("EnabledTM", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Recover() As String
            Get
                Return ResourceManager.GetString("Recover", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TextBox7() As String
            Get
                Return ResourceManager.GetString("TextBox7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label87() As String
            Get
                Return ResourceManager.GetString("Label87", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label75Value() As String
            Get
                Return ResourceManager.GetString("Label75Value", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Button22() As String
            Get
                Return ResourceManager.GetString("Button22", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Button22Tooltip() As String
            Get
                Return ResourceManager.GetString("Button22Tooltip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ListBox8() As String
            Get
                Return ResourceManager.GetString("ListBox8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label86() As String
            Get
                Return ResourceManager.GetString("Label86", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label86Value() As String
            Get
                Return ResourceManager.GetString("Label86Value", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label85() As String
            Get
                Return ResourceManager.GetString("Label85", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property [Global]() As String
            Get
                Return ResourceManager.GetString("Global", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GB10() As String
            Get
                Return ResourceManager.GetString("GB10", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GB30() As String
            Get
                Return ResourceManager.GetString("GB30", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GB6() As String
            Get
                Return ResourceManager.GetString("GB6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GB20() As String
            Get
                Return ResourceManager.GetString("GB20", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GB40() As String
            Get
                Return ResourceManager.GetString("GB40", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ListBox7() As String
            Get
                Return ResourceManager.GetString("ListBox7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TabPage19() As String
            Get
                Return ResourceManager.GetString("TabPage19", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TabPage19Value1() As String
            Get
                Return ResourceManager.GetString("TabPage19Value1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TabControl3() As String
            Get
                Return ResourceManager.GetString("TabControl3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TabPage20() As String
            Get
                Return ResourceManager.GetString("TabPage20", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TabPage20Value1() As String
            Get
                Return ResourceManager.GetString("TabPage20Value1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LabelListQueryTM() As String
            Get
                Return ResourceManager.GetString("LabelListQueryTM", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label105Value() As String
            Get
                Return ResourceManager.GetString("Label105Value", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SplitContainer6() As String
            Get
                Return ResourceManager.GetString("SplitContainer6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Label105() As String
            Get
                Return ResourceManager.GetString("Label105", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DataGridView5() As String
            Get
                Return ResourceManager.GetString("DataGridView5", resourceCulture)
            End Get
        End Property
    End Class
End Namespace

' Stand-in for a table of hidden strings: TextResources.StringTable, read only by 005_ReportEngine's Report.
' Its text is not in the project. This file holds no text: every member returns String.Empty.
Namespace Global.TextResources
    Friend Class StringTable
        Public Shared Function GetText000() As String
            Return String.Empty
        End Function
        Public Shared Function GetText003() As String
            Return String.Empty
        End Function
        Public Shared Function GetText005() As String
            Return String.Empty
        End Function
        Public Shared Function GetText006() As String
            Return String.Empty
        End Function
        Public Shared Function GetText007() As String
            Return String.Empty
        End Function
        Public Shared Function GetText008() As String
            Return String.Empty
        End Function
        Public Shared Function GetText009() As String
            Return String.Empty
        End Function
        Public Shared Function GetText010() As String
            Return String.Empty
        End Function
        Public Shared Function GetText013() As String
            Return String.Empty
        End Function
        Public Shared Function GetText017() As String
            Return String.Empty
        End Function
        Public Shared Function GetText018() As String
            Return String.Empty
        End Function
        Public Shared Function GetText020() As String
            Return String.Empty
        End Function
        Public Shared Function GetText021() As String
            Return String.Empty
        End Function
        Public Shared Function GetText022() As String
            Return String.Empty
        End Function
        Public Shared Function GetText023() As String
            Return String.Empty
        End Function
        Public Shared Function GetText024() As String
            Return String.Empty
        End Function
        Public Shared Function GetText025() As String
            Return String.Empty
        End Function
        Public Shared Function GetText026() As String
            Return String.Empty
        End Function
        Public Shared Function GetText027() As String
            Return String.Empty
        End Function
        Public Shared Function GetText028() As String
            Return String.Empty
        End Function
        Public Shared Function GetText029() As String
            Return String.Empty
        End Function
        Public Shared Function GetText030() As String
            Return String.Empty
        End Function
        Public Shared Function GetText031() As String
            Return String.Empty
        End Function
        Public Shared Function GetText032() As String
            Return String.Empty
        End Function
        Public Shared Function GetText033() As String
            Return String.Empty
        End Function
        Public Shared Function GetText034() As String
            Return String.Empty
        End Function
        Public Shared Function GetText035() As String
            Return String.Empty
        End Function
        Public Shared Function GetText036() As String
            Return String.Empty
        End Function
        Public Shared Function GetText037() As String
            Return String.Empty
        End Function
        Public Shared Function GetText038() As String
            Return String.Empty
        End Function
        Public Shared Function GetText039() As String
            Return String.Empty
        End Function
        Public Shared Function GetText040() As String
            Return String.Empty
        End Function
        Public Shared Function GetText041() As String
            Return String.Empty
        End Function
        Public Shared Function GetText042() As String
            Return String.Empty
        End Function
        Public Shared Function GetText043() As String
            Return String.Empty
        End Function
        Public Shared Function GetText044() As String
            Return String.Empty
        End Function
        Public Shared Function GetText045() As String
            Return String.Empty
        End Function
        Public Shared Function GetText046() As String
            Return String.Empty
        End Function
        Public Shared Function GetText047() As String
            Return String.Empty
        End Function
        Public Shared Function GetText048() As String
            Return String.Empty
        End Function
        Public Shared Function GetText049() As String
            Return String.Empty
        End Function
        Public Shared Function GetText050() As String
            Return String.Empty
        End Function
        Public Shared Function GetText051() As String
            Return String.Empty
        End Function
        Public Shared Function GetText052() As String
            Return String.Empty
        End Function
        Public Shared Function GetText053() As String
            Return String.Empty
        End Function
        Public Shared Function GetText054() As String
            Return String.Empty
        End Function
        Public Shared Function GetText055() As String
            Return String.Empty
        End Function
        Public Shared Function GetText056() As String
            Return String.Empty
        End Function
        Public Shared Function GetText057() As String
            Return String.Empty
        End Function
        Public Shared Function GetText058() As String
            Return String.Empty
        End Function
        Public Shared Function GetText059() As String
            Return String.Empty
        End Function
        Public Shared Function GetText060() As String
            Return String.Empty
        End Function
        Public Shared Function GetText061() As String
            Return String.Empty
        End Function
        Public Shared Function GetText062() As String
            Return String.Empty
        End Function
        Public Shared Function GetText063() As String
            Return String.Empty
        End Function
        Public Shared Function GetText064() As String
            Return String.Empty
        End Function
        Public Shared Function GetText065() As String
            Return String.Empty
        End Function
        Public Shared Function GetText066() As String
            Return String.Empty
        End Function
        Public Shared Function GetText067() As String
            Return String.Empty
        End Function
        Public Shared Function GetText068() As String
            Return String.Empty
        End Function
        Public Shared Function GetText069() As String
            Return String.Empty
        End Function
        Public Shared Function GetText070() As String
            Return String.Empty
        End Function
        Public Shared Function GetText071() As String
            Return String.Empty
        End Function
        Public Shared Function GetText072() As String
            Return String.Empty
        End Function
        Public Shared Function GetText073() As String
            Return String.Empty
        End Function
        Public Shared Function GetText074() As String
            Return String.Empty
        End Function
        Public Shared Function GetText075() As String
            Return String.Empty
        End Function
        Public Shared Function GetText076() As String
            Return String.Empty
        End Function
        Public Shared Function GetText077() As String
            Return String.Empty
        End Function
        Public Shared Function GetText078() As String
            Return String.Empty
        End Function
        Public Shared Function GetText079() As String
            Return String.Empty
        End Function
        Public Shared Function GetText080() As String
            Return String.Empty
        End Function
        Public Shared Function GetText081() As String
            Return String.Empty
        End Function
        Public Shared Function GetText082() As String
            Return String.Empty
        End Function
        Public Shared Function GetText083() As String
            Return String.Empty
        End Function
        Public Shared Function GetText084() As String
            Return String.Empty
        End Function
        Public Shared Function GetText085() As String
            Return String.Empty
        End Function
        Public Shared Function GetText086() As String
            Return String.Empty
        End Function
        Public Shared Function GetText087() As String
            Return String.Empty
        End Function
        Public Shared Function GetText088() As String
            Return String.Empty
        End Function
        Public Shared Function GetText089() As String
            Return String.Empty
        End Function
        Public Shared Function GetText090() As String
            Return String.Empty
        End Function
        Public Shared Function GetText091() As String
            Return String.Empty
        End Function
        Public Shared Function GetText092() As String
            Return String.Empty
        End Function
        Public Shared Function GetText093() As String
            Return String.Empty
        End Function
        Public Shared Function GetText094() As String
            Return String.Empty
        End Function
        Public Shared Function GetText095() As String
            Return String.Empty
        End Function
        Public Shared Function GetText096() As String
            Return String.Empty
        End Function
        Public Shared Function GetText097() As String
            Return String.Empty
        End Function
        Public Shared Function GetText098() As String
            Return String.Empty
        End Function
        Public Shared Function GetText099() As String
            Return String.Empty
        End Function
        Public Shared Function GetText100() As String
            Return String.Empty
        End Function
        Public Shared Function GetText101() As String
            Return String.Empty
        End Function
        Public Shared Function GetText102() As String
            Return String.Empty
        End Function
        Public Shared Function GetText103() As String
            Return String.Empty
        End Function
        Public Shared Function GetText104() As String
            Return String.Empty
        End Function
        Public Shared Function GetText105() As String
            Return String.Empty
        End Function
        Public Shared Function GetText106() As String
            Return String.Empty
        End Function
        Public Shared Function GetText107() As String
            Return String.Empty
        End Function
        Public Shared Function GetText108() As String
            Return String.Empty
        End Function
        Public Shared Function GetText109() As String
            Return String.Empty
        End Function
        Public Shared Function GetText110() As String
            Return String.Empty
        End Function
        Public Shared Function GetText111() As String
            Return String.Empty
        End Function
        Public Shared Function GetText112() As String
            Return String.Empty
        End Function
        Public Shared Function GetText113() As String
            Return String.Empty
        End Function
        Public Shared Function GetText114() As String
            Return String.Empty
        End Function
        Public Shared Function GetText115() As String
            Return String.Empty
        End Function
        Public Shared Function GetText116() As String
            Return String.Empty
        End Function
        Public Shared Function GetText117() As String
            Return String.Empty
        End Function
        Public Shared Function GetText118() As String
            Return String.Empty
        End Function
        Public Shared Function GetText119() As String
            Return String.Empty
        End Function
        Public Shared Function GetText120() As String
            Return String.Empty
        End Function
        Public Shared Function GetText121() As String
            Return String.Empty
        End Function
        Public Shared Function GetText122() As String
            Return String.Empty
        End Function
        Public Shared Function GetText123() As String
            Return String.Empty
        End Function
        Public Shared Function GetText124() As String
            Return String.Empty
        End Function
        Public Shared Function GetText125() As String
            Return String.Empty
        End Function
        Public Shared Function GetText126() As String
            Return String.Empty
        End Function
        Public Shared Function GetText127() As String
            Return String.Empty
        End Function
        Public Shared Function GetText128() As String
            Return String.Empty
        End Function
        Public Shared Function GetText129() As String
            Return String.Empty
        End Function
        Public Shared Function GetText130() As String
            Return String.Empty
        End Function
        Public Shared Function GetText131() As String
            Return String.Empty
        End Function
        Public Shared Function GetText132() As String
            Return String.Empty
        End Function
        Public Shared Function GetText133() As String
            Return String.Empty
        End Function
        Public Shared Function GetText134() As String
            Return String.Empty
        End Function
        Public Shared Function GetText135() As String
            Return String.Empty
        End Function
        Public Shared Function GetText136() As String
            Return String.Empty
        End Function
        Public Shared Function GetText137() As String
            Return String.Empty
        End Function
        Public Shared Function GetText138() As String
            Return String.Empty
        End Function
        Public Shared Function GetText139() As String
            Return String.Empty
        End Function
        Public Shared Function GetText140() As String
            Return String.Empty
        End Function
        Public Shared Function GetText141() As String
            Return String.Empty
        End Function
        Public Shared Function GetText142() As String
            Return String.Empty
        End Function
        Public Shared Function GetText143() As String
            Return String.Empty
        End Function
        Public Shared Function GetText144() As String
            Return String.Empty
        End Function
        Public Shared Function GetText145() As String
            Return String.Empty
        End Function
        Public Shared Function GetText146() As String
            Return String.Empty
        End Function
        Public Shared Function GetText147() As String
            Return String.Empty
        End Function
        Public Shared Function GetText148() As String
            Return String.Empty
        End Function
        Public Shared Function GetText149() As String
            Return String.Empty
        End Function
        Public Shared Function GetText150() As String
            Return String.Empty
        End Function
        Public Shared Function GetText151() As String
            Return String.Empty
        End Function
        Public Shared Function GetText152() As String
            Return String.Empty
        End Function
        Public Shared Function GetText153() As String
            Return String.Empty
        End Function
        Public Shared Function GetText154() As String
            Return String.Empty
        End Function
        Public Shared Function GetText155() As String
            Return String.Empty
        End Function
        Public Shared Function GetText156() As String
            Return String.Empty
        End Function
        Public Shared Function GetText157() As String
            Return String.Empty
        End Function
        Public Shared Function GetText158() As String
            Return String.Empty
        End Function
        Public Shared Function GetText159() As String
            Return String.Empty
        End Function
        Public Shared Function GetText160() As String
            Return String.Empty
        End Function
        Public Shared Function GetText161() As String
            Return String.Empty
        End Function
        Public Shared Function GetText162() As String
            Return String.Empty
        End Function
        Public Shared Function GetText163() As String
            Return String.Empty
        End Function
        Public Shared Function GetText164() As String
            Return String.Empty
        End Function
        Public Shared Function GetText165() As String
            Return String.Empty
        End Function
        Public Shared Function GetText166() As String
            Return String.Empty
        End Function
        Public Shared Function GetText167() As String
            Return String.Empty
        End Function
        Public Shared Function GetText168() As String
            Return String.Empty
        End Function
    End Class
End Namespace

' Names and headers of the grid columns that FormServer's designer creates (StringStore). A name holds
' the column's own name; a header whose name gives only a number holds no text.
Public Class StringStore
    Public Class Texts
        Public Shared Function HeaderText01() As String
            Return ""
        End Function
        Public Shared Function DataGridViewTextBoxColumn511Name() As String
            Return "DataGridViewTextBoxColumn511"
        End Function
        Public Shared Function HeaderText02() As String
            Return ""
        End Function
        Public Shared Function DataGridViewTextBoxColumn512Name() As String
            Return "DataGridViewTextBoxColumn512"
        End Function
        Public Shared Function HeaderText03() As String
            Return ""
        End Function
        Public Shared Function DataGridViewTextBoxColumn513Name() As String
            Return "DataGridViewTextBoxColumn513"
        End Function
        Public Shared Function HeaderText04() As String
            Return ""
        End Function
        Public Shared Function DataGridViewTextBoxColumn514Name() As String
            Return "DataGridViewTextBoxColumn514"
        End Function
        Public Shared Function HeaderText05() As String
            Return ""
        End Function
        Public Shared Function DataGridViewTextBoxColumn515Name() As String
            Return "DataGridViewTextBoxColumn515"
        End Function
        Public Shared Function HeaderText06() As String
            Return ""
        End Function
        Public Shared Function DataGridViewTextBoxColumn516Name() As String
            Return "DataGridViewTextBoxColumn516"
        End Function
        Public Shared Function HeaderText07() As String
            Return ""
        End Function
        Public Shared Function DataGridViewTextBoxColumn517Name() As String
            Return "DataGridViewTextBoxColumn517"
        End Function
        Public Shared Function HeaderText08() As String
            Return ""
        End Function
        Public Shared Function DataGridViewTextBoxColumn518Name() As String
            Return "DataGridViewTextBoxColumn518"
        End Function
        Public Shared Function HeaderText09() As String
            Return ""
        End Function
        Public Shared Function DataGridViewCheckBoxColumn103Name() As String
            Return "DataGridViewCheckBoxColumn103"
        End Function
        Public Shared Function HeaderText10() As String
            Return ""
        End Function
        Public Shared Function DataGridViewTextBoxColumn519Name() As String
            Return "DataGridViewTextBoxColumn519"
        End Function
        Public Shared Function HeaderText11() As String
            Return ""
        End Function
        Public Shared Function DataGridViewTextBoxColumn520Name() As String
            Return "DataGridViewTextBoxColumn520"
        End Function
        Public Shared Function HeaderText12() As String
            Return ""
        End Function
        Public Shared Function DataGridViewCheckBoxColumn104Name() As String
            Return "DataGridViewCheckBoxColumn104"
        End Function
        Public Shared Function DataGridViewTextBoxColumn521Name() As String
            Return "DataGridViewTextBoxColumn521"
        End Function
        Public Shared Function DataGridViewTextBoxColumn522Name() As String
            Return "DataGridViewTextBoxColumn522"
        End Function
        Public Shared Function DataGridViewTextBoxColumn523Name() As String
            Return "DataGridViewTextBoxColumn523"
        End Function
        Public Shared Function DataGridViewTextBoxColumn524Name() As String
            Return "DataGridViewTextBoxColumn524"
        End Function
        Public Shared Function DataGridViewTextBoxColumn525Name() As String
            Return "DataGridViewTextBoxColumn525"
        End Function
        Public Shared Function DataGridViewTextBoxColumn526Name() As String
            Return "DataGridViewTextBoxColumn526"
        End Function
        Public Shared Function DataGridViewTextBoxColumn527Name() As String
            Return "DataGridViewTextBoxColumn527"
        End Function
        Public Shared Function DataGridViewTextBoxColumn528Name() As String
            Return "DataGridViewTextBoxColumn528"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn105Name() As String
            Return "DataGridViewCheckBoxColumn105"
        End Function
        Public Shared Function DataGridViewTextBoxColumn529Name() As String
            Return "DataGridViewTextBoxColumn529"
        End Function
        Public Shared Function DataGridViewTextBoxColumn530Name() As String
            Return "DataGridViewTextBoxColumn530"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn106Name() As String
            Return "DataGridViewCheckBoxColumn106"
        End Function
        Public Shared Function DataGridViewTextBoxColumn531Name() As String
            Return "DataGridViewTextBoxColumn531"
        End Function
        Public Shared Function DataGridViewTextBoxColumn532Name() As String
            Return "DataGridViewTextBoxColumn532"
        End Function
        Public Shared Function DataGridViewTextBoxColumn533Name() As String
            Return "DataGridViewTextBoxColumn533"
        End Function
        Public Shared Function DataGridViewTextBoxColumn534Name() As String
            Return "DataGridViewTextBoxColumn534"
        End Function
        Public Shared Function DataGridViewTextBoxColumn535Name() As String
            Return "DataGridViewTextBoxColumn535"
        End Function
        Public Shared Function DataGridViewTextBoxColumn536Name() As String
            Return "DataGridViewTextBoxColumn536"
        End Function
        Public Shared Function DataGridViewTextBoxColumn537Name() As String
            Return "DataGridViewTextBoxColumn537"
        End Function
        Public Shared Function DataGridViewTextBoxColumn538Name() As String
            Return "DataGridViewTextBoxColumn538"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn107Name() As String
            Return "DataGridViewCheckBoxColumn107"
        End Function
        Public Shared Function DataGridViewTextBoxColumn539Name() As String
            Return "DataGridViewTextBoxColumn539"
        End Function
        Public Shared Function DataGridViewTextBoxColumn540Name() As String
            Return "DataGridViewTextBoxColumn540"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn108Name() As String
            Return "DataGridViewCheckBoxColumn108"
        End Function
        Public Shared Function DataGridViewTextBoxColumn541Name() As String
            Return "DataGridViewTextBoxColumn541"
        End Function
        Public Shared Function DataGridViewTextBoxColumn542Name() As String
            Return "DataGridViewTextBoxColumn542"
        End Function
        Public Shared Function DataGridViewTextBoxColumn543Name() As String
            Return "DataGridViewTextBoxColumn543"
        End Function
        Public Shared Function DataGridViewTextBoxColumn544Name() As String
            Return "DataGridViewTextBoxColumn544"
        End Function
        Public Shared Function DataGridViewTextBoxColumn545Name() As String
            Return "DataGridViewTextBoxColumn545"
        End Function
        Public Shared Function DataGridViewTextBoxColumn546Name() As String
            Return "DataGridViewTextBoxColumn546"
        End Function
        Public Shared Function DataGridViewTextBoxColumn547Name() As String
            Return "DataGridViewTextBoxColumn547"
        End Function
        Public Shared Function DataGridViewTextBoxColumn548Name() As String
            Return "DataGridViewTextBoxColumn548"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn109Name() As String
            Return "DataGridViewCheckBoxColumn109"
        End Function
        Public Shared Function DataGridViewTextBoxColumn549Name() As String
            Return "DataGridViewTextBoxColumn549"
        End Function
        Public Shared Function DataGridViewTextBoxColumn550Name() As String
            Return "DataGridViewTextBoxColumn550"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn110Name() As String
            Return "DataGridViewCheckBoxColumn110"
        End Function
        Public Shared Function DataGridViewTextBoxColumn551Name() As String
            Return "DataGridViewTextBoxColumn551"
        End Function
        Public Shared Function DataGridViewTextBoxColumn552Name() As String
            Return "DataGridViewTextBoxColumn552"
        End Function
        Public Shared Function DataGridViewTextBoxColumn553Name() As String
            Return "DataGridViewTextBoxColumn553"
        End Function
        Public Shared Function DataGridViewTextBoxColumn554Name() As String
            Return "DataGridViewTextBoxColumn554"
        End Function
        Public Shared Function DataGridViewTextBoxColumn555Name() As String
            Return "DataGridViewTextBoxColumn555"
        End Function
        Public Shared Function DataGridViewTextBoxColumn556Name() As String
            Return "DataGridViewTextBoxColumn556"
        End Function
        Public Shared Function DataGridViewTextBoxColumn557Name() As String
            Return "DataGridViewTextBoxColumn557"
        End Function
        Public Shared Function DataGridViewTextBoxColumn558Name() As String
            Return "DataGridViewTextBoxColumn558"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn111Name() As String
            Return "DataGridViewCheckBoxColumn111"
        End Function
        Public Shared Function DataGridViewTextBoxColumn559Name() As String
            Return "DataGridViewTextBoxColumn559"
        End Function
        Public Shared Function DataGridViewTextBoxColumn560Name() As String
            Return "DataGridViewTextBoxColumn560"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn112Name() As String
            Return "DataGridViewCheckBoxColumn112"
        End Function
        Public Shared Function DataGridViewTextBoxColumn561Name() As String
            Return "DataGridViewTextBoxColumn561"
        End Function
        Public Shared Function DataGridViewTextBoxColumn562Name() As String
            Return "DataGridViewTextBoxColumn562"
        End Function
        Public Shared Function DataGridViewTextBoxColumn563Name() As String
            Return "DataGridViewTextBoxColumn563"
        End Function
        Public Shared Function DataGridViewTextBoxColumn564Name() As String
            Return "DataGridViewTextBoxColumn564"
        End Function
        Public Shared Function DataGridViewTextBoxColumn565Name() As String
            Return "DataGridViewTextBoxColumn565"
        End Function
        Public Shared Function DataGridViewTextBoxColumn566Name() As String
            Return "DataGridViewTextBoxColumn566"
        End Function
        Public Shared Function DataGridViewTextBoxColumn567Name() As String
            Return "DataGridViewTextBoxColumn567"
        End Function
        Public Shared Function DataGridViewTextBoxColumn568Name() As String
            Return "DataGridViewTextBoxColumn568"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn113Name() As String
            Return "DataGridViewCheckBoxColumn113"
        End Function
        Public Shared Function DataGridViewTextBoxColumn449Name() As String
            Return "DataGridViewTextBoxColumn449"
        End Function
        Public Shared Function DataGridViewTextBoxColumn450Name() As String
            Return "DataGridViewTextBoxColumn450"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn90Name() As String
            Return "DataGridViewCheckBoxColumn90"
        End Function
        Public Shared Function DataGridViewTextBoxColumn451Name() As String
            Return "DataGridViewTextBoxColumn451"
        End Function
        Public Shared Function DataGridViewTextBoxColumn452Name() As String
            Return "DataGridViewTextBoxColumn452"
        End Function
        Public Shared Function DataGridViewTextBoxColumn453Name() As String
            Return "DataGridViewTextBoxColumn453"
        End Function
        Public Shared Function DataGridViewTextBoxColumn454Name() As String
            Return "DataGridViewTextBoxColumn454"
        End Function
        Public Shared Function DataGridViewTextBoxColumn455Name() As String
            Return "DataGridViewTextBoxColumn455"
        End Function
        Public Shared Function DataGridViewTextBoxColumn456Name() As String
            Return "DataGridViewTextBoxColumn456"
        End Function
        Public Shared Function DataGridViewTextBoxColumn457Name() As String
            Return "DataGridViewTextBoxColumn457"
        End Function
        Public Shared Function DataGridViewTextBoxColumn458Name() As String
            Return "DataGridViewTextBoxColumn458"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn91Name() As String
            Return "DataGridViewCheckBoxColumn91"
        End Function
        Public Shared Function DataGridViewTextBoxColumn460Name() As String
            Return "DataGridViewTextBoxColumn460"
        End Function
        Public Shared Function DataGridViewTextBoxColumn461Name() As String
            Return "DataGridViewTextBoxColumn461"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn92Name() As String
            Return "DataGridViewCheckBoxColumn92"
        End Function
        Public Shared Function DataGridViewTextBoxColumn462Name() As String
            Return "DataGridViewTextBoxColumn462"
        End Function
        Public Shared Function DataGridViewTextBoxColumn463Name() As String
            Return "DataGridViewTextBoxColumn463"
        End Function
        Public Shared Function DataGridViewTextBoxColumn464Name() As String
            Return "DataGridViewTextBoxColumn464"
        End Function
        Public Shared Function DataGridViewTextBoxColumn465Name() As String
            Return "DataGridViewTextBoxColumn465"
        End Function
        Public Shared Function DataGridViewTextBoxColumn466Name() As String
            Return "DataGridViewTextBoxColumn466"
        End Function
        Public Shared Function DataGridViewTextBoxColumn467Name() As String
            Return "DataGridViewTextBoxColumn467"
        End Function
        Public Shared Function DataGridViewTextBoxColumn468Name() As String
            Return "DataGridViewTextBoxColumn468"
        End Function
        Public Shared Function DataGridViewTextBoxColumn469Name() As String
            Return "DataGridViewTextBoxColumn469"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn93Name() As String
            Return "DataGridViewCheckBoxColumn93"
        End Function
        Public Shared Function DataGridViewTextBoxColumn569Name() As String
            Return "DataGridViewTextBoxColumn569"
        End Function
        Public Shared Function DataGridViewTextBoxColumn570Name() As String
            Return "DataGridViewTextBoxColumn570"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn114Name() As String
            Return "DataGridViewCheckBoxColumn114"
        End Function
        Public Shared Function DataGridViewTextBoxColumn571Name() As String
            Return "DataGridViewTextBoxColumn571"
        End Function
        Public Shared Function DataGridViewTextBoxColumn572Name() As String
            Return "DataGridViewTextBoxColumn572"
        End Function
        Public Shared Function DataGridViewTextBoxColumn573Name() As String
            Return "DataGridViewTextBoxColumn573"
        End Function
        Public Shared Function DataGridViewTextBoxColumn574Name() As String
            Return "DataGridViewTextBoxColumn574"
        End Function
        Public Shared Function DataGridViewTextBoxColumn575Name() As String
            Return "DataGridViewTextBoxColumn575"
        End Function
        Public Shared Function DataGridViewTextBoxColumn576Name() As String
            Return "DataGridViewTextBoxColumn576"
        End Function
        Public Shared Function DataGridViewTextBoxColumn577Name() As String
            Return "DataGridViewTextBoxColumn577"
        End Function
        Public Shared Function DataGridViewTextBoxColumn578Name() As String
            Return "DataGridViewTextBoxColumn578"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn115Name() As String
            Return "DataGridViewCheckBoxColumn115"
        End Function
        Public Shared Function DataGridViewTextBoxColumn583Name() As String
            Return "DataGridViewTextBoxColumn583"
        End Function
        Public Shared Function DataGridViewTextBoxColumn584Name() As String
            Return "DataGridViewTextBoxColumn584"
        End Function
        Public Shared Function DataGridViewTextBoxColumn585Name() As String
            Return "DataGridViewTextBoxColumn585"
        End Function
        Public Shared Function DataGridViewTextBoxColumn586Name() As String
            Return "DataGridViewTextBoxColumn586"
        End Function
        Public Shared Function DataGridViewTextBoxColumn587Name() As String
            Return "DataGridViewTextBoxColumn587"
        End Function
        Public Shared Function DataGridViewTextBoxColumn588Name() As String
            Return "DataGridViewTextBoxColumn588"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn117Name() As String
            Return "DataGridViewCheckBoxColumn117"
        End Function
        Public Shared Function HeaderText13() As String
            Return ""
        End Function
        Public Shared Function DataGridViewTextBoxColumn589Name() As String
            Return "DataGridViewTextBoxColumn589"
        End Function
        Public Shared Function HeaderText14() As String
            Return ""
        End Function
        Public Shared Function DataGridViewTextBoxColumn590Name() As String
            Return "DataGridViewTextBoxColumn590"
        End Function
        Public Shared Function HeaderText15() As String
            Return ""
        End Function
        Public Shared Function DataGridViewTextBoxColumn591Name() As String
            Return "DataGridViewTextBoxColumn591"
        End Function
        Public Shared Function DataGridViewTextBoxColumn592Name() As String
            Return "DataGridViewTextBoxColumn592"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn118Name() As String
            Return "DataGridViewCheckBoxColumn118"
        End Function
        Public Shared Function DataGridViewTextBoxColumn593Name() As String
            Return "DataGridViewTextBoxColumn593"
        End Function
        Public Shared Function DataGridViewTextBoxColumn594Name() As String
            Return "DataGridViewTextBoxColumn594"
        End Function
        Public Shared Function DataGridViewTextBoxColumn595Name() As String
            Return "DataGridViewTextBoxColumn595"
        End Function
        Public Shared Function DataGridViewTextBoxColumn596Name() As String
            Return "DataGridViewTextBoxColumn596"
        End Function
        Public Shared Function DataGridViewTextBoxColumn597Name() As String
            Return "DataGridViewTextBoxColumn597"
        End Function
        Public Shared Function DataGridViewTextBoxColumn598Name() As String
            Return "DataGridViewTextBoxColumn598"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn119Name() As String
            Return "DataGridViewCheckBoxColumn119"
        End Function
        Public Shared Function DataGridViewTextBoxColumn599Name() As String
            Return "DataGridViewTextBoxColumn599"
        End Function
        Public Shared Function DataGridViewTextBoxColumn600Name() As String
            Return "DataGridViewTextBoxColumn600"
        End Function
        Public Shared Function DataGridViewTextBoxColumn601Name() As String
            Return "DataGridViewTextBoxColumn601"
        End Function
        Public Shared Function DataGridViewTextBoxColumn602Name() As String
            Return "DataGridViewTextBoxColumn602"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn120Name() As String
            Return "DataGridViewCheckBoxColumn120"
        End Function
        Public Shared Function DataGridViewTextBoxColumn603Name() As String
            Return "DataGridViewTextBoxColumn603"
        End Function
        Public Shared Function DataGridViewTextBoxColumn604Name() As String
            Return "DataGridViewTextBoxColumn604"
        End Function
        Public Shared Function DataGridViewTextBoxColumn605Name() As String
            Return "DataGridViewTextBoxColumn605"
        End Function
        Public Shared Function DataGridViewTextBoxColumn606Name() As String
            Return "DataGridViewTextBoxColumn606"
        End Function
        Public Shared Function DataGridViewTextBoxColumn607Name() As String
            Return "DataGridViewTextBoxColumn607"
        End Function
        Public Shared Function DataGridViewTextBoxColumn608Name() As String
            Return "DataGridViewTextBoxColumn608"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn121Name() As String
            Return "DataGridViewCheckBoxColumn121"
        End Function
        Public Shared Function DataGridViewTextBoxColumn609Name() As String
            Return "DataGridViewTextBoxColumn609"
        End Function
        Public Shared Function DataGridViewTextBoxColumn610Name() As String
            Return "DataGridViewTextBoxColumn610"
        End Function
        Public Shared Function DataGridViewTextBoxColumn611Name() As String
            Return "DataGridViewTextBoxColumn611"
        End Function
        Public Shared Function DataGridViewTextBoxColumn612Name() As String
            Return "DataGridViewTextBoxColumn612"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn122Name() As String
            Return "DataGridViewCheckBoxColumn122"
        End Function
        Public Shared Function DataGridViewTextBoxColumn613Name() As String
            Return "DataGridViewTextBoxColumn613"
        End Function
        Public Shared Function DataGridViewTextBoxColumn614Name() As String
            Return "DataGridViewTextBoxColumn614"
        End Function
        Public Shared Function DataGridViewTextBoxColumn615Name() As String
            Return "DataGridViewTextBoxColumn615"
        End Function
        Public Shared Function DataGridViewTextBoxColumn616Name() As String
            Return "DataGridViewTextBoxColumn616"
        End Function
        Public Shared Function DataGridViewTextBoxColumn617Name() As String
            Return "DataGridViewTextBoxColumn617"
        End Function
        Public Shared Function DataGridViewTextBoxColumn618Name() As String
            Return "DataGridViewTextBoxColumn618"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn123Name() As String
            Return "DataGridViewCheckBoxColumn123"
        End Function
        Public Shared Function DataGridViewTextBoxColumn619Name() As String
            Return "DataGridViewTextBoxColumn619"
        End Function
        Public Shared Function DataGridViewTextBoxColumn620Name() As String
            Return "DataGridViewTextBoxColumn620"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1Name() As String
            Return "DataGridViewTextBoxColumn1"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2Name() As String
            Return "DataGridViewTextBoxColumn2"
        End Function
        Public Shared Function DataGridViewTextBoxColumn3Name() As String
            Return "DataGridViewTextBoxColumn3"
        End Function
        Public Shared Function HeaderText16() As String
            Return ""
        End Function
        Public Shared Function DataGridViewCheckBoxColumn1Name() As String
            Return "DataGridViewCheckBoxColumn1"
        End Function
        Public Shared Function DataGridViewTextBoxColumn12Name() As String
            Return "DataGridViewTextBoxColumn12"
        End Function
        Public Shared Function DataGridViewTextBoxColumn13Name() As String
            Return "DataGridViewTextBoxColumn13"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn3Name() As String
            Return "DataGridViewCheckBoxColumn3"
        End Function
        Public Shared Function DataGridViewTextBoxColumn14Name() As String
            Return "DataGridViewTextBoxColumn14"
        End Function
        Public Shared Function DataGridViewTextBoxColumn15Name() As String
            Return "DataGridViewTextBoxColumn15"
        End Function
        Public Shared Function DataGridViewTextBoxColumn23Name() As String
            Return "DataGridViewTextBoxColumn23"
        End Function
        Public Shared Function DataGridViewTextBoxColumn24Name() As String
            Return "DataGridViewTextBoxColumn24"
        End Function
        Public Shared Function DataGridViewTextBoxColumn25Name() As String
            Return "DataGridViewTextBoxColumn25"
        End Function
        Public Shared Function DataGridViewTextBoxColumn26Name() As String
            Return "DataGridViewTextBoxColumn26"
        End Function
        Public Shared Function DataGridViewTextBoxColumn27Name() As String
            Return "DataGridViewTextBoxColumn27"
        End Function
        Public Shared Function DataGridViewTextBoxColumn28Name() As String
            Return "DataGridViewTextBoxColumn28"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn5Name() As String
            Return "DataGridViewCheckBoxColumn5"
        End Function
        Public Shared Function DataGridViewTextBoxColumn579Name() As String
            Return "DataGridViewTextBoxColumn579"
        End Function
        Public Shared Function DataGridViewTextBoxColumn580Name() As String
            Return "DataGridViewTextBoxColumn580"
        End Function
        Public Shared Function DataGridViewTextBoxColumn581Name() As String
            Return "DataGridViewTextBoxColumn581"
        End Function
        Public Shared Function DataGridViewTextBoxColumn582Name() As String
            Return "DataGridViewTextBoxColumn582"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn116Name() As String
            Return "DataGridViewCheckBoxColumn116"
        End Function
        Public Shared Function DataGridViewTextBoxColumn621Name() As String
            Return "DataGridViewTextBoxColumn621"
        End Function
        Public Shared Function DataGridViewTextBoxColumn622Name() As String
            Return "DataGridViewTextBoxColumn622"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn124Name() As String
            Return "DataGridViewCheckBoxColumn124"
        End Function
        Public Shared Function DataGridViewTextBoxColumn623Name() As String
            Return "DataGridViewTextBoxColumn623"
        End Function
        Public Shared Function DataGridViewTextBoxColumn632Name() As String
            Return "DataGridViewTextBoxColumn632"
        End Function
        Public Shared Function DataGridViewTextBoxColumn633Name() As String
            Return "DataGridViewTextBoxColumn633"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn126Name() As String
            Return "DataGridViewCheckBoxColumn126"
        End Function
        Public Shared Function DataGridViewTextBoxColumn634Name() As String
            Return "DataGridViewTextBoxColumn634"
        End Function
        Public Shared Function DataGridViewTextBoxColumn635Name() As String
            Return "DataGridViewTextBoxColumn635"
        End Function
        Public Shared Function DataGridViewTextBoxColumn636Name() As String
            Return "DataGridViewTextBoxColumn636"
        End Function
        Public Shared Function DataGridViewTextBoxColumn637Name() As String
            Return "DataGridViewTextBoxColumn637"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn127Name() As String
            Return "DataGridViewCheckBoxColumn127"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn128Name() As String
            Return "DataGridViewCheckBoxColumn128"
        End Function
        Public Shared Function DataGridViewTextBoxColumn638Name() As String
            Return "DataGridViewTextBoxColumn638"
        End Function
        Public Shared Function DataGridViewTextBoxColumn639Name() As String
            Return "DataGridViewTextBoxColumn639"
        End Function
        Public Shared Function DataGridViewTextBoxColumn640Name() As String
            Return "DataGridViewTextBoxColumn640"
        End Function
        Public Shared Function DataGridViewTextBoxColumn641Name() As String
            Return "DataGridViewTextBoxColumn641"
        End Function
        Public Shared Function DataGridViewTextBoxColumn642Name() As String
            Return "DataGridViewTextBoxColumn642"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn129Name() As String
            Return "DataGridViewCheckBoxColumn129"
        End Function
        Public Shared Function DataGridViewTextBoxColumn643Name() As String
            Return "DataGridViewTextBoxColumn643"
        End Function
        Public Shared Function DataGridViewTextBoxColumn644Name() As String
            Return "DataGridViewTextBoxColumn644"
        End Function
        Public Shared Function DataGridViewTextBoxColumn645Name() As String
            Return "DataGridViewTextBoxColumn645"
        End Function
        Public Shared Function DataGridViewTextBoxColumn646Name() As String
            Return "DataGridViewTextBoxColumn646"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn131Name() As String
            Return "DataGridViewCheckBoxColumn131"
        End Function
        Public Shared Function DataGridViewTextBoxColumn656Name() As String
            Return "DataGridViewTextBoxColumn656"
        End Function
        Public Shared Function DataGridViewTextBoxColumn657Name() As String
            Return "DataGridViewTextBoxColumn657"
        End Function
        Public Shared Function DataGridViewTextBoxColumn658Name() As String
            Return "DataGridViewTextBoxColumn658"
        End Function
        Public Shared Function DataGridViewTextBoxColumn659Name() As String
            Return "DataGridViewTextBoxColumn659"
        End Function
        Public Shared Function DataGridViewTextBoxColumn660Name() As String
            Return "DataGridViewTextBoxColumn660"
        End Function
        Public Shared Function DataGridViewTextBoxColumn661Name() As String
            Return "DataGridViewTextBoxColumn661"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn134Name() As String
            Return "DataGridViewCheckBoxColumn134"
        End Function
        Public Shared Function DataGridViewTextBoxColumn662Name() As String
            Return "DataGridViewTextBoxColumn662"
        End Function
        Public Shared Function DataGridViewTextBoxColumn663Name() As String
            Return "DataGridViewTextBoxColumn663"
        End Function
        Public Shared Function DataGridViewTextBoxColumn664Name() As String
            Return "DataGridViewTextBoxColumn664"
        End Function
        Public Shared Function DataGridViewTextBoxColumn665Name() As String
            Return "DataGridViewTextBoxColumn665"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn135Name() As String
            Return "DataGridViewCheckBoxColumn135"
        End Function
        Public Shared Function DataGridViewTextBoxColumn666Name() As String
            Return "DataGridViewTextBoxColumn666"
        End Function
        Public Shared Function DataGridViewTextBoxColumn667Name() As String
            Return "DataGridViewTextBoxColumn667"
        End Function
        Public Shared Function DataGridViewTextBoxColumn668Name() As String
            Return "DataGridViewTextBoxColumn668"
        End Function
        Public Shared Function DataGridViewTextBoxColumn669Name() As String
            Return "DataGridViewTextBoxColumn669"
        End Function
        Public Shared Function DataGridViewTextBoxColumn670Name() As String
            Return "DataGridViewTextBoxColumn670"
        End Function
        Public Shared Function DataGridViewTextBoxColumn671Name() As String
            Return "DataGridViewTextBoxColumn671"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn136Name() As String
            Return "DataGridViewCheckBoxColumn136"
        End Function
        Public Shared Function DataGridViewTextBoxColumn672Name() As String
            Return "DataGridViewTextBoxColumn672"
        End Function
        Public Shared Function DataGridViewTextBoxColumn673Name() As String
            Return "DataGridViewTextBoxColumn673"
        End Function
        Public Shared Function DataGridViewTextBoxColumn674Name() As String
            Return "DataGridViewTextBoxColumn674"
        End Function
        Public Shared Function DataGridViewTextBoxColumn675Name() As String
            Return "DataGridViewTextBoxColumn675"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn137Name() As String
            Return "DataGridViewCheckBoxColumn137"
        End Function
        Public Shared Function DataGridViewTextBoxColumn676Name() As String
            Return "DataGridViewTextBoxColumn676"
        End Function
        Public Shared Function DataGridViewTextBoxColumn677Name() As String
            Return "DataGridViewTextBoxColumn677"
        End Function
        Public Shared Function DataGridViewTextBoxColumn678Name() As String
            Return "DataGridViewTextBoxColumn678"
        End Function
        Public Shared Function DataGridViewTextBoxColumn679Name() As String
            Return "DataGridViewTextBoxColumn679"
        End Function
        Public Shared Function DataGridViewTextBoxColumn680Name() As String
            Return "DataGridViewTextBoxColumn680"
        End Function
        Public Shared Function DataGridViewTextBoxColumn681Name() As String
            Return "DataGridViewTextBoxColumn681"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn138Name() As String
            Return "DataGridViewCheckBoxColumn138"
        End Function
        Public Shared Function DataGridViewTextBoxColumn682Name() As String
            Return "DataGridViewTextBoxColumn682"
        End Function
        Public Shared Function DataGridViewTextBoxColumn683Name() As String
            Return "DataGridViewTextBoxColumn683"
        End Function
        Public Shared Function DataGridViewTextBoxColumn684Name() As String
            Return "DataGridViewTextBoxColumn684"
        End Function
        Public Shared Function DataGridViewTextBoxColumn685Name() As String
            Return "DataGridViewTextBoxColumn685"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn139Name() As String
            Return "DataGridViewCheckBoxColumn139"
        End Function
        Public Shared Function DataGridViewTextBoxColumn686Name() As String
            Return "DataGridViewTextBoxColumn686"
        End Function
        Public Shared Function DataGridViewTextBoxColumn687Name() As String
            Return "DataGridViewTextBoxColumn687"
        End Function
        Public Shared Function DataGridViewTextBoxColumn688Name() As String
            Return "DataGridViewTextBoxColumn688"
        End Function
        Public Shared Function DataGridViewTextBoxColumn689Name() As String
            Return "DataGridViewTextBoxColumn689"
        End Function
        Public Shared Function DataGridViewTextBoxColumn690Name() As String
            Return "DataGridViewTextBoxColumn690"
        End Function
        Public Shared Function DataGridViewTextBoxColumn691Name() As String
            Return "DataGridViewTextBoxColumn691"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn140Name() As String
            Return "DataGridViewCheckBoxColumn140"
        End Function
        Public Shared Function DataGridViewTextBoxColumn692Name() As String
            Return "DataGridViewTextBoxColumn692"
        End Function
        Public Shared Function DataGridViewTextBoxColumn693Name() As String
            Return "DataGridViewTextBoxColumn693"
        End Function
        Public Shared Function DataGridViewTextBoxColumn694Name() As String
            Return "DataGridViewTextBoxColumn694"
        End Function
        Public Shared Function DataGridViewTextBoxColumn695Name() As String
            Return "DataGridViewTextBoxColumn695"
        End Function
    End Class
End Class

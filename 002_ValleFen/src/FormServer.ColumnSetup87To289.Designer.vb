Partial Class FormServer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart15()
        '
        'DataGridViewTextBoxColumn87
        '
        Me.DataGridViewTextBoxColumn87.Name = Global.ValleFen.My.Resources.Resource.MAT_NAME_002
        Me.DataGridViewTextBoxColumn87.Width = 50
        '
        'DataGridViewTextBoxColumn88
        '
        Me.DataGridViewTextBoxColumn88.HeaderText = Global.ValleFen.My.Resources.Resource.MAT_NAME_004
        Me.DataGridViewTextBoxColumn88.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn88.Name = Global.ValleFen.My.Resources.Resource.MAT_NAME_004
        Me.DataGridViewTextBoxColumn88.Width = 150
        '
        'DataGridViewCheckBoxColumn17
        '
        Me.DataGridViewCheckBoxColumn17.HeaderText = Global.ValleFen.My.Resources.Resource.SELECT_YN
        Me.DataGridViewCheckBoxColumn17.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn17.Name = Global.ValleFen.My.Resources.Resource.MAT_NAME_048
        Me.DataGridViewCheckBoxColumn17.Width = 50
        '
        'DataGridViewTextBoxColumn89
        '
        Me.DataGridViewTextBoxColumn89.HeaderText = Global.ValleFen.My.Resources.Resource.CUSTOMER_TYPE
        Me.DataGridViewTextBoxColumn89.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn89.Name = Global.ValleFen.My.Resources.Resource.MAT_NAME_005
        Me.DataGridViewTextBoxColumn89.Width = 150
        '
        'DataGridViewTextBoxColumn90
        '
        Me.DataGridViewTextBoxColumn90.HeaderText = Global.ValleFen.My.Resources.Resource.OID_NAME
        Me.DataGridViewTextBoxColumn90.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn90.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_003
        Me.DataGridViewTextBoxColumn90.Width = 150
        '
        'DataGridViewCheckBoxColumn18
        '
        Me.DataGridViewCheckBoxColumn18.HeaderText = Global.ValleFen.My.Resources.Resource.USE_YN
        Me.DataGridViewCheckBoxColumn18.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn18.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_004
        Me.DataGridViewCheckBoxColumn18.Width = 150
        '
        'DataGridViewTextBoxColumn91
        '
        Me.DataGridViewTextBoxColumn91.HeaderText = Global.ValleFen.My.Resources.Resource.SY_COMMENT_003
        Me.DataGridViewTextBoxColumn91.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn91.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_017
        Me.DataGridViewTextBoxColumn91.Width = 250
        '
        'DataGridViewTextBoxColumn92
        '
        Me.DataGridViewTextBoxColumn92.HeaderText = Global.ValleFen.My.Resources.Resource.REGISTERER
        Me.DataGridViewTextBoxColumn92.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn92.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_018
        Me.DataGridViewTextBoxColumn92.Width = 150
        '
        'DataGridViewTextBoxColumn93
        '
        Me.DataGridViewTextBoxColumn93.HeaderText = Global.ValleFen.My.Resources.Resource.REGIST_DATE
        Me.DataGridViewTextBoxColumn93.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn93.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_019
        Me.DataGridViewTextBoxColumn93.Width = 150
        '
        'DataGridViewTextBoxColumn94
        '
        Me.DataGridViewTextBoxColumn94.HeaderText = Global.ValleFen.My.Resources.Resource.SORT_ORDER
        Me.DataGridViewTextBoxColumn94.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn94.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_001
        Me.DataGridViewTextBoxColumn94.Width = 50
        '
        'DataGridViewTextBoxColumn95
        '
        Me.DataGridViewTextBoxColumn95.HeaderText = Global.ValleFen.My.Resources.Resource.MODIFY_YN
        Me.DataGridViewTextBoxColumn95.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn95.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_006
        Me.DataGridViewTextBoxColumn95.Width = 50
        '
        'DataGridViewTextBoxColumn96
        '
        Me.DataGridViewTextBoxColumn96.HeaderText = Global.ValleFen.My.Resources.Resource.DELETE_YN
        Me.DataGridViewTextBoxColumn96.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn96.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_002
        Me.DataGridViewTextBoxColumn96.Width = 50
        '
        'DataGridViewTextBoxColumn97
        '
        Me.DataGridViewTextBoxColumn97.HeaderText = Global.ValleFen.My.Resources.Resource.CONNECT
        Me.DataGridViewTextBoxColumn97.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn97.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_007
        Me.DataGridViewTextBoxColumn97.Width = 50
        '
        'DataGridViewTextBoxColumn98
        '
        Me.DataGridViewTextBoxColumn98.HeaderText = Global.ValleFen.My.Resources.Resource.MAT_NAME_004
        Me.DataGridViewTextBoxColumn98.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn98.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_008
        Me.DataGridViewTextBoxColumn98.Width = 150
        '
        'DataGridViewCheckBoxColumn19
        '
        Me.DataGridViewCheckBoxColumn19.HeaderText = Global.ValleFen.My.Resources.Resource.SELECT_YN
        Me.DataGridViewCheckBoxColumn19.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn19.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_022
        Me.DataGridViewCheckBoxColumn19.Width = 50
        '
        'DataGridViewTextBoxColumn99
        '
        Me.DataGridViewTextBoxColumn99.HeaderText = Global.ValleFen.My.Resources.Resource.CUSTOMER_TYPE
        Me.DataGridViewTextBoxColumn99.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn99.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_009
        Me.DataGridViewTextBoxColumn99.Width = 150
        '
        'DataGridViewTextBoxColumn100
        '
        Me.DataGridViewTextBoxColumn100.HeaderText = Global.ValleFen.My.Resources.Resource.OID_NAME
        Me.DataGridViewTextBoxColumn100.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn100.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_010
        Me.DataGridViewTextBoxColumn100.Width = 150
        '
        'DataGridViewCheckBoxColumn20
        '
        Me.DataGridViewCheckBoxColumn20.HeaderText = Global.ValleFen.My.Resources.Resource.USE_YN
        Me.DataGridViewCheckBoxColumn20.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn20.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_026
        Me.DataGridViewCheckBoxColumn20.Width = 150
        '
        'DataGridViewTextBoxColumn101
        '
        Me.DataGridViewTextBoxColumn101.HeaderText = Global.ValleFen.My.Resources.Resource.SY_COMMENT_003
        Me.DataGridViewTextBoxColumn101.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn101.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_011
        Me.DataGridViewTextBoxColumn101.Width = 250
        '
        'DataGridViewTextBoxColumn102
        '
        Me.DataGridViewTextBoxColumn102.HeaderText = Global.ValleFen.My.Resources.Resource.REGISTERER
        Me.DataGridViewTextBoxColumn102.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn102.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_012
        Me.DataGridViewTextBoxColumn102.Width = 150
        '
        'DataGridViewTextBoxColumn103
        '
        Me.DataGridViewTextBoxColumn103.HeaderText = Global.ValleFen.My.Resources.Resource.REGIST_DATE
        Me.DataGridViewTextBoxColumn103.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn103.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_013
        Me.DataGridViewTextBoxColumn103.Width = 150
        '
        'DataGridViewTextBoxColumn104
        '
        Me.DataGridViewTextBoxColumn104.HeaderText = Global.ValleFen.My.Resources.Resource.SORT_ORDER
        Me.DataGridViewTextBoxColumn104.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn104.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_005
        Me.DataGridViewTextBoxColumn104.Width = 50
        '
        'DataGridViewTextBoxColumn105
        '
        Me.DataGridViewTextBoxColumn105.HeaderText = Global.ValleFen.My.Resources.Resource.MODIFY_YN
        Me.DataGridViewTextBoxColumn105.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn105.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_014
        Me.DataGridViewTextBoxColumn105.Width = 50
        '
        'DataGridViewTextBoxColumn106
        '
        Me.DataGridViewTextBoxColumn106.HeaderText = Global.ValleFen.My.Resources.Resource.DELETE_YN
        Me.DataGridViewTextBoxColumn106.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn106.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_015
        Me.DataGridViewTextBoxColumn106.Width = 50
        '
        'DataGridViewTextBoxColumn107
        '
        Me.DataGridViewTextBoxColumn107.HeaderText = Global.ValleFen.My.Resources.Resource.CONNECT
        Me.DataGridViewTextBoxColumn107.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn107.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_016
        Me.DataGridViewTextBoxColumn107.Width = 50
        '
        'DataGridViewTextBoxColumn108
        '
        Me.DataGridViewTextBoxColumn108.HeaderText = Global.ValleFen.My.Resources.Resource.MAT_NAME_004
        Me.DataGridViewTextBoxColumn108.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn108.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_017s
        Me.DataGridViewTextBoxColumn108.Width = 150
        '
        'DataGridViewCheckBoxColumn21
        '
        Me.DataGridViewCheckBoxColumn21.HeaderText = Global.ValleFen.My.Resources.Resource.SELECT_YN
        Me.DataGridViewCheckBoxColumn21.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn21.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_045
        Me.DataGridViewCheckBoxColumn21.Width = 50
        '
        'DataGridViewTextBoxColumn109
        '
        Me.DataGridViewTextBoxColumn109.HeaderText = Global.ValleFen.My.Resources.Resource.CUSTOMER_TYPE
        Me.DataGridViewTextBoxColumn109.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn109.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_018s
        Me.DataGridViewTextBoxColumn109.Width = 150
        '
        'DataGridViewTextBoxColumn110
        '
        Me.DataGridViewTextBoxColumn110.HeaderText = Global.ValleFen.My.Resources.Resource.OID_NAME
        Me.DataGridViewTextBoxColumn110.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn110.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_019s
        Me.DataGridViewTextBoxColumn110.Width = 150
        '
        'DataGridViewCheckBoxColumn22
        '
        Me.DataGridViewCheckBoxColumn22.HeaderText = Global.ValleFen.My.Resources.Resource.USE_YN
        Me.DataGridViewCheckBoxColumn22.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn22.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_029
        Me.DataGridViewCheckBoxColumn22.Width = 150
        '
        'DataGridViewTextBoxColumn111
        '
        Me.DataGridViewTextBoxColumn111.HeaderText = Global.ValleFen.My.Resources.Resource.SY_COMMENT_003
        Me.DataGridViewTextBoxColumn111.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn111.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_020
        Me.DataGridViewTextBoxColumn111.Width = 250
        '
        'DataGridViewTextBoxColumn112
        '
        Me.DataGridViewTextBoxColumn112.HeaderText = Global.ValleFen.My.Resources.Resource.REGISTERER
        Me.DataGridViewTextBoxColumn112.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn112.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_021
        Me.DataGridViewTextBoxColumn112.Width = 150
        '
        'DataGridViewTextBoxColumn113
        '
        Me.DataGridViewTextBoxColumn113.HeaderText = Global.ValleFen.My.Resources.Resource.REGIST_DATE
        Me.DataGridViewTextBoxColumn113.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn113.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_022s
        Me.DataGridViewTextBoxColumn113.Width = 150
        '
        'DataGridViewTextBoxColumn114
        '
        Me.DataGridViewTextBoxColumn114.HeaderText = Global.ValleFen.My.Resources.Resource.SORT_ORDER
        Me.DataGridViewTextBoxColumn114.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn114.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_009s
        Me.DataGridViewTextBoxColumn114.Width = 50
        '
        'DataGridViewTextBoxColumn115
        '
        Me.DataGridViewTextBoxColumn115.HeaderText = Global.ValleFen.My.Resources.Resource.MODIFY_YN
        Me.DataGridViewTextBoxColumn115.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn115.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_023s
        Me.DataGridViewTextBoxColumn115.Width = 50
        '
        'DataGridViewTextBoxColumn116
        '
        Me.DataGridViewTextBoxColumn116.HeaderText = Global.ValleFen.My.Resources.Resource.DELETE_YN
        Me.DataGridViewTextBoxColumn116.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn116.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_024s
        Me.DataGridViewTextBoxColumn116.Width = 50
        '
        'DataGridViewTextBoxColumn117
        '
        Me.DataGridViewTextBoxColumn117.HeaderText = Global.ValleFen.My.Resources.Resource.CONNECT
        Me.DataGridViewTextBoxColumn117.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn117.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_030
        Me.DataGridViewTextBoxColumn117.Width = 50
        '
        'DataGridViewTextBoxColumn118
        '
        Me.DataGridViewTextBoxColumn118.HeaderText = Global.ValleFen.My.Resources.Resource.MAT_NAME_004
        Me.DataGridViewTextBoxColumn118.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn118.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_031
        Me.DataGridViewTextBoxColumn118.Width = 150
        '
        'DataGridViewCheckBoxColumn23
        '
        Me.DataGridViewCheckBoxColumn23.HeaderText = Global.ValleFen.My.Resources.Resource.SELECT_YN
        Me.DataGridViewCheckBoxColumn23.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn23.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_032
        Me.DataGridViewCheckBoxColumn23.Width = 50
        '
        'DataGridViewTextBoxColumn119
        '
        Me.DataGridViewTextBoxColumn119.HeaderText = Global.ValleFen.My.Resources.Resource.CUSTOMER_TYPE
        Me.DataGridViewTextBoxColumn119.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn119.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_033
        Me.DataGridViewTextBoxColumn119.Width = 150
        '
        'DataGridViewTextBoxColumn120
        '
        Me.DataGridViewTextBoxColumn120.HeaderText = Global.ValleFen.My.Resources.Resource.OID_NAME
        Me.DataGridViewTextBoxColumn120.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn120.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_034
        Me.DataGridViewTextBoxColumn120.Width = 150
        '
        'DataGridViewCheckBoxColumn24
        '
        Me.DataGridViewCheckBoxColumn24.HeaderText = Global.ValleFen.My.Resources.Resource.USE_YN
        Me.DataGridViewCheckBoxColumn24.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn24.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_035
        Me.DataGridViewCheckBoxColumn24.Width = 150
        '
        'DataGridViewTextBoxColumn121
        '
        Me.DataGridViewTextBoxColumn121.HeaderText = Global.ValleFen.My.Resources.Resource.SY_COMMENT_003
        Me.DataGridViewTextBoxColumn121.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn121.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_036
        Me.DataGridViewTextBoxColumn121.Width = 250
        '
        'DataGridViewTextBoxColumn122
        '
        Me.DataGridViewTextBoxColumn122.HeaderText = Global.ValleFen.My.Resources.Resource.REGISTERER
        Me.DataGridViewTextBoxColumn122.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn122.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_037
        Me.DataGridViewTextBoxColumn122.Width = 150
        '
        'DataGridViewTextBoxColumn123
        '
        Me.DataGridViewTextBoxColumn123.HeaderText = Global.ValleFen.My.Resources.Resource.REGIST_DATE
        Me.DataGridViewTextBoxColumn123.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn123.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_038
        Me.DataGridViewTextBoxColumn123.Width = 150
        '
        'DataGridViewTextBoxColumn124
        '
        Me.DataGridViewTextBoxColumn124.HeaderText = Global.ValleFen.My.Resources.Resource.SORT_ORDER
        Me.DataGridViewTextBoxColumn124.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn124.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_039
        Me.DataGridViewTextBoxColumn124.Width = 50
        '
        'DataGridViewTextBoxColumn125
        '
        Me.DataGridViewTextBoxColumn125.HeaderText = Global.ValleFen.My.Resources.Resource.MODIFY_YN
        Me.DataGridViewTextBoxColumn125.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn125.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_040
        Me.DataGridViewTextBoxColumn125.Width = 50
        '
        'DataGridViewTextBoxColumn126
        '
        Me.DataGridViewTextBoxColumn126.HeaderText = Global.ValleFen.My.Resources.Resource.DELETE_YN
        Me.DataGridViewTextBoxColumn126.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn126.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_041
        Me.DataGridViewTextBoxColumn126.Width = 50
        '
        'DataGridViewTextBoxColumn127
        '
        Me.DataGridViewTextBoxColumn127.HeaderText = Global.ValleFen.My.Resources.Resource.CONNECT
        Me.DataGridViewTextBoxColumn127.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn127.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_042
        Me.DataGridViewTextBoxColumn127.Width = 50
        '
        'DataGridViewTextBoxColumn128
        '
        Me.DataGridViewTextBoxColumn128.HeaderText = Global.ValleFen.My.Resources.Resource.MAT_NAME_004
        Me.DataGridViewTextBoxColumn128.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn128.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_043
        Me.DataGridViewTextBoxColumn128.Width = 150
        '
        'DataGridViewCheckBoxColumn25
        '
        Me.DataGridViewCheckBoxColumn25.HeaderText = Global.ValleFen.My.Resources.Resource.SELECT_YN
        Me.DataGridViewCheckBoxColumn25.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn25.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_013s
        Me.DataGridViewCheckBoxColumn25.Width = 50
        '
        'DataGridViewTextBoxColumn129
        '
        Me.DataGridViewTextBoxColumn129.HeaderText = Global.ValleFen.My.Resources.Resource.CUSTOMER_TYPE
        Me.DataGridViewTextBoxColumn129.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn129.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_0131
        Me.DataGridViewTextBoxColumn129.Width = 150
        '
        'DataGridViewTextBoxColumn130
        '
        Me.DataGridViewTextBoxColumn130.HeaderText = Global.ValleFen.My.Resources.Resource.OID_NAME
        Me.DataGridViewTextBoxColumn130.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn130.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_046
        Me.DataGridViewTextBoxColumn130.Width = 150
        '
        'DataGridViewCheckBoxColumn26
        '
        Me.DataGridViewCheckBoxColumn26.HeaderText = Global.ValleFen.My.Resources.Resource.USE_YN
        Me.DataGridViewCheckBoxColumn26.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn26.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_044
        Me.DataGridViewCheckBoxColumn26.Width = 150
        '
        'DataGridViewTextBoxColumn131
        '
        Me.DataGridViewTextBoxColumn131.HeaderText = Global.ValleFen.My.Resources.Resource.SY_COMMENT_003
        Me.DataGridViewTextBoxColumn131.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn131.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_045s
        Me.DataGridViewTextBoxColumn131.Width = 250
        '
        'DataGridViewTextBoxColumn132
        '
        Me.DataGridViewTextBoxColumn132.HeaderText = Global.ValleFen.My.Resources.Resource.REGISTERER
        Me.DataGridViewTextBoxColumn132.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn132.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_046s
        Me.DataGridViewTextBoxColumn132.Width = 150
        '
        'DataGridViewTextBoxColumn133
        '
        Me.DataGridViewTextBoxColumn133.HeaderText = Global.ValleFen.My.Resources.Resource.REGIST_DATE
        Me.DataGridViewTextBoxColumn133.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn133.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_047
        Me.DataGridViewTextBoxColumn133.Width = 150
        '
        'DataGridViewTextBoxColumn134
        '
        Me.DataGridViewTextBoxColumn134.HeaderText = Global.ValleFen.My.Resources.Resource.SORT_ORDER
        Me.DataGridViewTextBoxColumn134.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn134.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_048
        Me.DataGridViewTextBoxColumn134.Width = 50
        '
        'DataGridViewTextBoxColumn135
        '
        Me.DataGridViewTextBoxColumn135.HeaderText = Global.ValleFen.My.Resources.Resource.MODIFY_YN
        Me.DataGridViewTextBoxColumn135.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn135.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_049
        Me.DataGridViewTextBoxColumn135.Width = 50
        '
        'DataGridViewTextBoxColumn136
        '
        Me.DataGridViewTextBoxColumn136.HeaderText = Global.ValleFen.My.Resources.Resource.DELETE_YN
        Me.DataGridViewTextBoxColumn136.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn136.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_050
        Me.DataGridViewTextBoxColumn136.Width = 50
        '
        'DataGridViewTextBoxColumn137
        '
        Me.DataGridViewTextBoxColumn137.HeaderText = Global.ValleFen.My.Resources.Resource.CONNECT
        Me.DataGridViewTextBoxColumn137.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn137.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_051
        Me.DataGridViewTextBoxColumn137.Width = 50
        '
        'DataGridViewTextBoxColumn138
        '
        Me.DataGridViewTextBoxColumn138.HeaderText = Global.ValleFen.My.Resources.Resource.MAT_NAME_004
        Me.DataGridViewTextBoxColumn138.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn138.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_052
        Me.DataGridViewTextBoxColumn138.Width = 150
        '
        'DataGridViewCheckBoxColumn27
        '
        Me.DataGridViewCheckBoxColumn27.HeaderText = Global.ValleFen.My.Resources.Resource.SELECT_YN
        Me.DataGridViewCheckBoxColumn27.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn27.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_053
        Me.DataGridViewCheckBoxColumn27.Width = 50
        '
        'DataGridViewTextBoxColumn139
        '
        Me.DataGridViewTextBoxColumn139.HeaderText = Global.ValleFen.My.Resources.Resource.CUSTOMER_TYPE
        Me.DataGridViewTextBoxColumn139.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn139.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_054
        Me.DataGridViewTextBoxColumn139.Width = 150
        '
        'DataGridViewTextBoxColumn140
        '
        Me.DataGridViewTextBoxColumn140.HeaderText = Global.ValleFen.My.Resources.Resource.OID_NAME
        Me.DataGridViewTextBoxColumn140.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn140.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_055
        Me.DataGridViewTextBoxColumn140.Width = 150
        '
        'DataGridViewCheckBoxColumn28
        '
        Me.DataGridViewCheckBoxColumn28.HeaderText = Global.ValleFen.My.Resources.Resource.USE_YN
        Me.DataGridViewCheckBoxColumn28.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn28.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_056
        Me.DataGridViewCheckBoxColumn28.Width = 150
        '
        'DataGridViewTextBoxColumn141
        '
        Me.DataGridViewTextBoxColumn141.HeaderText = Global.ValleFen.My.Resources.Resource.SY_COMMENT_003
        Me.DataGridViewTextBoxColumn141.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn141.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_057
        Me.DataGridViewTextBoxColumn141.Width = 250
        '
        'DataGridViewTextBoxColumn142
        '
        Me.DataGridViewTextBoxColumn142.HeaderText = Global.ValleFen.My.Resources.Resource.REGISTERER
        Me.DataGridViewTextBoxColumn142.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn142.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_058
        Me.DataGridViewTextBoxColumn142.Width = 150
        '
        'DataGridViewTextBoxColumn143
        '
        Me.DataGridViewTextBoxColumn143.HeaderText = Global.ValleFen.My.Resources.Resource.REGIST_DATE
        Me.DataGridViewTextBoxColumn143.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn143.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_059
        Me.DataGridViewTextBoxColumn143.Width = 150
        '
        'DataGridViewTextBoxColumn144
        '
        Me.DataGridViewTextBoxColumn144.HeaderText = Global.ValleFen.My.Resources.Resource.SORT_ORDER
        Me.DataGridViewTextBoxColumn144.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn144.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_040s
        Me.DataGridViewTextBoxColumn144.Width = 50
        '
        'DataGridViewTextBoxColumn145
        '
        Me.DataGridViewTextBoxColumn145.HeaderText = Global.ValleFen.My.Resources.Resource.MODIFY_YN
        Me.DataGridViewTextBoxColumn145.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn145.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_414
        Me.DataGridViewTextBoxColumn145.Width = 50
        '
        'DataGridViewTextBoxColumn146
        '
        Me.DataGridViewTextBoxColumn146.HeaderText = Global.ValleFen.My.Resources.Resource.DELETE_YN
        Me.DataGridViewTextBoxColumn146.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn146.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_415
        Me.DataGridViewTextBoxColumn146.Width = 50
        '
        'DataGridViewTextBoxColumn147
        '
        Me.DataGridViewTextBoxColumn147.HeaderText = Global.ValleFen.My.Resources.Resource.CONNECT
        Me.DataGridViewTextBoxColumn147.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn147.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_060
        Me.DataGridViewTextBoxColumn147.Width = 50
        '
        'DataGridViewTextBoxColumn148
        '
        Me.DataGridViewTextBoxColumn148.HeaderText = Global.ValleFen.My.Resources.Resource.MAT_NAME_004
        Me.DataGridViewTextBoxColumn148.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn148.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_061
        Me.DataGridViewTextBoxColumn148.Width = 150
        '
        'DataGridViewCheckBoxColumn29
        '
        Me.DataGridViewCheckBoxColumn29.HeaderText = Global.ValleFen.My.Resources.Resource.SELECT_YN
        Me.DataGridViewCheckBoxColumn29.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn29.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_062
        Me.DataGridViewCheckBoxColumn29.Width = 50
        '
        'DataGridViewTextBoxColumn149
        '
        Me.DataGridViewTextBoxColumn149.HeaderText = Global.ValleFen.My.Resources.Resource.CUSTOMER_TYPE
        Me.DataGridViewTextBoxColumn149.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn149.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_063
        Me.DataGridViewTextBoxColumn149.Width = 150
        '
        'DataGridViewTextBoxColumn150
        '
        Me.DataGridViewTextBoxColumn150.HeaderText = Global.ValleFen.My.Resources.Resource.OID_NAME
        Me.DataGridViewTextBoxColumn150.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn150.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_064
        Me.DataGridViewTextBoxColumn150.Width = 150
        '
        'DataGridViewCheckBoxColumn30
        '
        Me.DataGridViewCheckBoxColumn30.HeaderText = Global.ValleFen.My.Resources.Resource.USE_YN
        Me.DataGridViewCheckBoxColumn30.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn30.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_065
        Me.DataGridViewCheckBoxColumn30.Width = 150
        '
        'DataGridViewTextBoxColumn151
        '
        Me.DataGridViewTextBoxColumn151.HeaderText = Global.ValleFen.My.Resources.Resource.SY_COMMENT_003
        Me.DataGridViewTextBoxColumn151.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn151.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_066
        Me.DataGridViewTextBoxColumn151.Width = 250
        '
        'DataGridViewTextBoxColumn152
        '
        Me.DataGridViewTextBoxColumn152.HeaderText = Global.ValleFen.My.Resources.Resource.REGISTERER
        Me.DataGridViewTextBoxColumn152.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn152.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_067
        Me.DataGridViewTextBoxColumn152.Width = 150
        '
        'DataGridViewTextBoxColumn153
        '
        Me.DataGridViewTextBoxColumn153.HeaderText = Global.ValleFen.My.Resources.Resource.REGIST_DATE
        Me.DataGridViewTextBoxColumn153.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn153.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_068
        Me.DataGridViewTextBoxColumn153.Width = 150
        '
        'DataGridViewTextBoxColumn154
        '
        Me.DataGridViewTextBoxColumn154.HeaderText = Global.ValleFen.My.Resources.Resource.SORT_ORDER
        Me.DataGridViewTextBoxColumn154.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn154.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_053s
        Me.DataGridViewTextBoxColumn154.Width = 50
        '
        'DataGridViewTextBoxColumn155
        '
        Me.DataGridViewTextBoxColumn155.HeaderText = Global.ValleFen.My.Resources.Resource.MODIFY_YN
        Me.DataGridViewTextBoxColumn155.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn155.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_060s
        Me.DataGridViewTextBoxColumn155.Width = 50
        '
        'DataGridViewTextBoxColumn156
        '
        Me.DataGridViewTextBoxColumn156.HeaderText = Global.ValleFen.My.Resources.Resource.DELETE_YN
        Me.DataGridViewTextBoxColumn156.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn156.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_061s
        Me.DataGridViewTextBoxColumn156.Width = 50
        '
        'DataGridViewTextBoxColumn157
        '
        Me.DataGridViewTextBoxColumn157.HeaderText = Global.ValleFen.My.Resources.Resource.CONNECT
        Me.DataGridViewTextBoxColumn157.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn157.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_069
        Me.DataGridViewTextBoxColumn157.Width = 50
        '
        'DataGridViewTextBoxColumn158
        '
        Me.DataGridViewTextBoxColumn158.HeaderText = Global.ValleFen.My.Resources.Resource.MAT_NAME_004
        Me.DataGridViewTextBoxColumn158.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn158.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_070
        Me.DataGridViewTextBoxColumn158.Width = 150
        '
        'DataGridViewCheckBoxColumn31
        '
        Me.DataGridViewCheckBoxColumn31.HeaderText = Global.ValleFen.My.Resources.Resource.SELECT_YN
        Me.DataGridViewCheckBoxColumn31.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn31.Name = Global.ValleFen.My.Resources.Resource.MAT_CONTENT_071
        Me.DataGridViewCheckBoxColumn31.Width = 50
        '
        'DataGridViewTextBoxColumn159
        '
        Me.DataGridViewTextBoxColumn159.HeaderText = Global.ValleFen.My.Resources.Resource.CUSTOMER_TYPE
        Me.DataGridViewTextBoxColumn159.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn159.Name = ""
        Me.DataGridViewTextBoxColumn159.Width = 150
        '
        'DataGridViewTextBoxColumn160
        '
        Me.DataGridViewTextBoxColumn160.HeaderText = Global.ValleFen.My.Resources.Resource.OID_NAME
        Me.DataGridViewTextBoxColumn160.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn160.Name = ""
        Me.DataGridViewTextBoxColumn160.Width = 150
        '
        'DataGridViewCheckBoxColumn32
        '
        Me.DataGridViewCheckBoxColumn32.HeaderText = Global.ValleFen.My.Resources.Resource.USE_YN
        Me.DataGridViewCheckBoxColumn32.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn32.Name = ""
        Me.DataGridViewCheckBoxColumn32.Width = 150
        '
        'DataGridViewTextBoxColumn161
        '
        Me.DataGridViewTextBoxColumn161.HeaderText = Global.ValleFen.My.Resources.Resource.SY_COMMENT_003
        Me.DataGridViewTextBoxColumn161.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn161.Name = ""
        Me.DataGridViewTextBoxColumn161.Width = 250
        '
        'DataGridViewTextBoxColumn162
        '
        Me.DataGridViewTextBoxColumn162.HeaderText = Global.ValleFen.My.Resources.Resource.REGISTERER
        Me.DataGridViewTextBoxColumn162.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn162.Name = ""
        Me.DataGridViewTextBoxColumn162.Width = 150
        '
        'DataGridViewTextBoxColumn163
        '
        Me.DataGridViewTextBoxColumn163.HeaderText = Global.ValleFen.My.Resources.Resource.REGIST_DATE
        Me.DataGridViewTextBoxColumn163.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn163.Name = ""
        Me.DataGridViewTextBoxColumn163.Width = 150
        '
        'DataGridViewTextBoxColumn164
        '
        Me.DataGridViewTextBoxColumn164.HeaderText = Global.ValleFen.My.Resources.Resource.SORT_ORDER
        Me.DataGridViewTextBoxColumn164.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn164.Name = ""
        Me.DataGridViewTextBoxColumn164.Width = 50
        '
        'DataGridViewTextBoxColumn165
        '
        Me.DataGridViewTextBoxColumn165.HeaderText = Global.ValleFen.My.Resources.Resource.MODIFY_YN
        Me.DataGridViewTextBoxColumn165.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn165.Name = ""
        Me.DataGridViewTextBoxColumn165.Width = 50
        '
        'DataGridViewTextBoxColumn166
        '
        Me.DataGridViewTextBoxColumn166.HeaderText = Global.ValleFen.My.Resources.Resource.DELETE_YN
        Me.DataGridViewTextBoxColumn166.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn166.Name = ""
        Me.DataGridViewTextBoxColumn166.Width = 50
        '
        'DataGridViewTextBoxColumn167
        '
        Me.DataGridViewTextBoxColumn167.HeaderText = Global.ValleFen.My.Resources.Resource.CONNECT
        Me.DataGridViewTextBoxColumn167.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn167.Name = ""
        Me.DataGridViewTextBoxColumn167.Width = 50
        '
        'DataGridViewTextBoxColumn168
        '
        Me.DataGridViewTextBoxColumn168.HeaderText = Global.ValleFen.My.Resources.Resource.MAT_NAME_004
        Me.DataGridViewTextBoxColumn168.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn168.Name = ""
        Me.DataGridViewTextBoxColumn168.Width = 150
        '
        'DataGridViewCheckBoxColumn33
        '
        Me.DataGridViewCheckBoxColumn33.HeaderText = Global.ValleFen.My.Resources.Resource.SELECT_YN
        Me.DataGridViewCheckBoxColumn33.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn33.Name = ""
        Me.DataGridViewCheckBoxColumn33.Width = 50
        '
        'DataGridViewTextBoxColumn169
        '
        Me.DataGridViewTextBoxColumn169.HeaderText = Global.ValleFen.My.Resources.Resource.CUSTOMER_TYPE
        Me.DataGridViewTextBoxColumn169.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn169.Name = ""
        Me.DataGridViewTextBoxColumn169.Width = 150
        '
        'DataGridViewTextBoxColumn170
        '
        Me.DataGridViewTextBoxColumn170.HeaderText = Global.ValleFen.My.Resources.Resource.OID_NAME
        Me.DataGridViewTextBoxColumn170.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn170.Name = ""
        Me.DataGridViewTextBoxColumn170.Width = 150
        '
        'DataGridViewCheckBoxColumn34
        '
        Me.DataGridViewCheckBoxColumn34.HeaderText = Global.ValleFen.My.Resources.Resource.USE_YN
        Me.DataGridViewCheckBoxColumn34.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn34.Name = ""
        Me.DataGridViewCheckBoxColumn34.Width = 150
        '
        'DataGridViewTextBoxColumn171
        '
        Me.DataGridViewTextBoxColumn171.HeaderText = Global.ValleFen.My.Resources.Resource.SY_COMMENT_003
        Me.DataGridViewTextBoxColumn171.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn171.Name = ""
        Me.DataGridViewTextBoxColumn171.Width = 250
        '
        'DataGridViewTextBoxColumn172
        '
        Me.DataGridViewTextBoxColumn172.HeaderText = Global.ValleFen.My.Resources.Resource.REGISTERER
        Me.DataGridViewTextBoxColumn172.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn172.Name = ""
        Me.DataGridViewTextBoxColumn172.Width = 150
        '
        'DataGridViewTextBoxColumn173
        '
        Me.DataGridViewTextBoxColumn173.HeaderText = Global.ValleFen.My.Resources.Resource.REGIST_DATE
        Me.DataGridViewTextBoxColumn173.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn173.Name = ""
        Me.DataGridViewTextBoxColumn173.Width = 150
        '
        'DataGridViewTextBoxColumn174
        '
        Me.DataGridViewTextBoxColumn174.HeaderText = Global.ValleFen.My.Resources.Resource.SORT_ORDER
        Me.DataGridViewTextBoxColumn174.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn174.Name = ""
        Me.DataGridViewTextBoxColumn174.Width = 50
        '
        'DataGridViewTextBoxColumn175
        '
        Me.DataGridViewTextBoxColumn175.HeaderText = Global.ValleFen.My.Resources.Resource.MODIFY_YN
        Me.DataGridViewTextBoxColumn175.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn175.Name = ""
        Me.DataGridViewTextBoxColumn175.Width = 50
        '
        'DataGridViewTextBoxColumn176
        '
        Me.DataGridViewTextBoxColumn176.HeaderText = Global.ValleFen.My.Resources.Resource.DELETE_YN
        Me.DataGridViewTextBoxColumn176.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn176.Name = ""
        Me.DataGridViewTextBoxColumn176.Width = 50
        '
        'DataGridViewTextBoxColumn177
        '
        Me.DataGridViewTextBoxColumn177.HeaderText = Global.ValleFen.My.Resources.Resource.CONNECT
        Me.DataGridViewTextBoxColumn177.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn177.Name = ""
        Me.DataGridViewTextBoxColumn177.Width = 50
        '
        'DataGridViewTextBoxColumn178
        '
        Me.DataGridViewTextBoxColumn178.HeaderText = Global.ValleFen.My.Resources.Resource.MAT_NAME_004
        Me.DataGridViewTextBoxColumn178.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn178.Name = ""
        Me.DataGridViewTextBoxColumn178.Width = 150
        '
        'DataGridViewCheckBoxColumn35
        '
        Me.DataGridViewCheckBoxColumn35.HeaderText = Global.ValleFen.My.Resources.Resource.SELECT_YN
        Me.DataGridViewCheckBoxColumn35.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn35.Name = ""
        Me.DataGridViewCheckBoxColumn35.Width = 50
        '
        'DataGridViewTextBoxColumn179
        '
        Me.DataGridViewTextBoxColumn179.HeaderText = Global.ValleFen.My.Resources.Resource.CUSTOMER_TYPE
        Me.DataGridViewTextBoxColumn179.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn179.Name = ""
        Me.DataGridViewTextBoxColumn179.Width = 150
        '
        'DataGridViewTextBoxColumn180
        '
        Me.DataGridViewTextBoxColumn180.HeaderText = Global.ValleFen.My.Resources.Resource.OID_NAME
        Me.DataGridViewTextBoxColumn180.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn180.Name = ""
        Me.DataGridViewTextBoxColumn180.Width = 150
        '
        'DataGridViewCheckBoxColumn36
        '
        Me.DataGridViewCheckBoxColumn36.HeaderText = Global.ValleFen.My.Resources.Resource.USE_YN
        Me.DataGridViewCheckBoxColumn36.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn36.Name = ""
        Me.DataGridViewCheckBoxColumn36.Width = 150
        '
        'DataGridViewTextBoxColumn181
        '
        Me.DataGridViewTextBoxColumn181.HeaderText = Global.ValleFen.My.Resources.Resource.SY_COMMENT_003
        Me.DataGridViewTextBoxColumn181.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn181.Name = ""
        Me.DataGridViewTextBoxColumn181.Width = 250
        '
        'DataGridViewTextBoxColumn182
        '
        Me.DataGridViewTextBoxColumn182.HeaderText = Global.ValleFen.My.Resources.Resource.REGISTERER
        Me.DataGridViewTextBoxColumn182.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn182.Name = ""
        Me.DataGridViewTextBoxColumn182.Width = 150
        '
        'DataGridViewTextBoxColumn183
        '
        Me.DataGridViewTextBoxColumn183.HeaderText = Global.ValleFen.My.Resources.Resource.REGIST_DATE
        Me.DataGridViewTextBoxColumn183.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn183.Name = ""
        Me.DataGridViewTextBoxColumn183.Width = 150
        '
        'DataGridViewTextBoxColumn184
        '
        Me.DataGridViewTextBoxColumn184.HeaderText = Global.ValleFen.My.Resources.Resource.SORT_ORDER
        Me.DataGridViewTextBoxColumn184.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn184.Name = ""
        Me.DataGridViewTextBoxColumn184.Width = 50
        '
        'DataGridViewTextBoxColumn185
        '
        Me.DataGridViewTextBoxColumn185.HeaderText = Global.ValleFen.My.Resources.Resource.MODIFY_YN
        Me.DataGridViewTextBoxColumn185.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn185.Name = ""
        Me.DataGridViewTextBoxColumn185.Width = 50
        '
        'DataGridViewTextBoxColumn186
        '
        Me.DataGridViewTextBoxColumn186.HeaderText = Global.ValleFen.My.Resources.Resource.DELETE_YN
        Me.DataGridViewTextBoxColumn186.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn186.Name = ""
        Me.DataGridViewTextBoxColumn186.Width = 50
        '
        'DataGridViewTextBoxColumn187
        '
        Me.DataGridViewTextBoxColumn187.HeaderText = Global.ValleFen.My.Resources.Resource.CONNECT
        Me.DataGridViewTextBoxColumn187.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn187.Name = ""
        Me.DataGridViewTextBoxColumn187.Width = 50
        '
        'DataGridViewTextBoxColumn188
        '
        Me.DataGridViewTextBoxColumn188.HeaderText = Global.ValleFen.My.Resources.Resource.MAT_NAME_004
        Me.DataGridViewTextBoxColumn188.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn188.Name = ""
        Me.DataGridViewTextBoxColumn188.Width = 150
        '
        'DataGridViewCheckBoxColumn37
        '
        Me.DataGridViewCheckBoxColumn37.HeaderText = Global.ValleFen.My.Resources.Resource.SELECT_YN
        Me.DataGridViewCheckBoxColumn37.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn37.Name = ""
        Me.DataGridViewCheckBoxColumn37.Width = 50
        '
        'DataGridViewTextBoxColumn189
        '
        Me.DataGridViewTextBoxColumn189.HeaderText = Global.ValleFen.My.Resources.Resource.CUSTOMER_TYPE
        Me.DataGridViewTextBoxColumn189.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn189.Name = ""
        Me.DataGridViewTextBoxColumn189.Width = 150
        '
        'DataGridViewTextBoxColumn190
        '
        Me.DataGridViewTextBoxColumn190.HeaderText = Global.ValleFen.My.Resources.Resource.OID_NAME
        Me.DataGridViewTextBoxColumn190.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn190.Name = ""
        Me.DataGridViewTextBoxColumn190.Width = 150
        '
        'DataGridViewCheckBoxColumn38
        '
        Me.DataGridViewCheckBoxColumn38.HeaderText = Global.ValleFen.My.Resources.Resource.USE_YN
        Me.DataGridViewCheckBoxColumn38.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn38.Name = ""
        Me.DataGridViewCheckBoxColumn38.Width = 150
        '
        'DataGridViewTextBoxColumn191
        '
        Me.DataGridViewTextBoxColumn191.HeaderText = Global.ValleFen.My.Resources.Resource.SY_COMMENT_003
        Me.DataGridViewTextBoxColumn191.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn191.Name = ""
        Me.DataGridViewTextBoxColumn191.Width = 250
        '
        'DataGridViewTextBoxColumn192
        '
        Me.DataGridViewTextBoxColumn192.HeaderText = Global.ValleFen.My.Resources.Resource.REGISTERER
        Me.DataGridViewTextBoxColumn192.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn192.Name = ""
        Me.DataGridViewTextBoxColumn192.Width = 150
        '
        'DataGridViewTextBoxColumn193
        '
        Me.DataGridViewTextBoxColumn193.HeaderText = Global.ValleFen.My.Resources.Resource.REGIST_DATE
        Me.DataGridViewTextBoxColumn193.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn193.Name = ""
        Me.DataGridViewTextBoxColumn193.Width = 150
        '
        'DataGridViewTextBoxColumn194
        '
        Me.DataGridViewTextBoxColumn194.HeaderText = Global.ValleFen.My.Resources.Resource.SORT_ORDER
        Me.DataGridViewTextBoxColumn194.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn194.Name = ""
        Me.DataGridViewTextBoxColumn194.Width = 50
        '
        'DataGridViewTextBoxColumn195
        '
        Me.DataGridViewTextBoxColumn195.HeaderText = Global.ValleFen.My.Resources.Resource.MODIFY_YN
        Me.DataGridViewTextBoxColumn195.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn195.Name = ""
        Me.DataGridViewTextBoxColumn195.Width = 50
        '
        'DataGridViewTextBoxColumn196
        '
        Me.DataGridViewTextBoxColumn196.HeaderText = Global.ValleFen.My.Resources.Resource.DELETE_YN
        Me.DataGridViewTextBoxColumn196.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn196.Name = ""
        Me.DataGridViewTextBoxColumn196.Width = 50
        '
        'DataGridViewTextBoxColumn197
        '
        Me.DataGridViewTextBoxColumn197.HeaderText = Global.ValleFen.My.Resources.Resource.CONNECT
        Me.DataGridViewTextBoxColumn197.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn197.Name = ""
        Me.DataGridViewTextBoxColumn197.Width = 50
        '
        'DataGridViewTextBoxColumn198
        '
        Me.DataGridViewTextBoxColumn198.HeaderText = Global.ValleFen.My.Resources.Resource.MAT_NAME_004
        Me.DataGridViewTextBoxColumn198.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn198.Name = ""
        Me.DataGridViewTextBoxColumn198.Width = 150
        '
        'DataGridViewCheckBoxColumn39
        '
        Me.DataGridViewCheckBoxColumn39.HeaderText = Global.ValleFen.My.Resources.Resource.SELECT_YN
        Me.DataGridViewCheckBoxColumn39.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn39.Name = ""
        Me.DataGridViewCheckBoxColumn39.Width = 50
        '
        'DataGridViewTextBoxColumn199
        '
        Me.DataGridViewTextBoxColumn199.HeaderText = Global.ValleFen.My.Resources.Resource.CUSTOMER_TYPE
        Me.DataGridViewTextBoxColumn199.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn199.Name = ""
        Me.DataGridViewTextBoxColumn199.Width = 150
        '
        'DataGridViewTextBoxColumn200
        '
        Me.DataGridViewTextBoxColumn200.HeaderText = Global.ValleFen.My.Resources.Resource.OID_NAME
        Me.DataGridViewTextBoxColumn200.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn200.Name = ""
        Me.DataGridViewTextBoxColumn200.Width = 150
        '
        'DataGridViewCheckBoxColumn40
        '
        Me.DataGridViewCheckBoxColumn40.HeaderText = Global.ValleFen.My.Resources.Resource.USE_YN
        Me.DataGridViewCheckBoxColumn40.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn40.Name = ""
        Me.DataGridViewCheckBoxColumn40.Width = 150
        '
        'DataGridViewTextBoxColumn201
        '
        Me.DataGridViewTextBoxColumn201.HeaderText = Global.ValleFen.My.Resources.Resource.SY_COMMENT_003
        Me.DataGridViewTextBoxColumn201.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn201.Name = ""
        Me.DataGridViewTextBoxColumn201.Width = 250
        '
        'DataGridViewTextBoxColumn202
        '
        Me.DataGridViewTextBoxColumn202.HeaderText = Global.ValleFen.My.Resources.Resource.REGISTERER
        Me.DataGridViewTextBoxColumn202.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn202.Name = ""
        Me.DataGridViewTextBoxColumn202.Width = 150
        '
        'DataGridViewTextBoxColumn203
        '
        Me.DataGridViewTextBoxColumn203.HeaderText = Global.ValleFen.My.Resources.Resource.REGIST_DATE
        Me.DataGridViewTextBoxColumn203.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn203.Name = ""
        Me.DataGridViewTextBoxColumn203.Width = 150
        '
        'DataGridViewTextBoxColumn204
        '
        Me.DataGridViewTextBoxColumn204.HeaderText = Global.ValleFen.My.Resources.Resource.SORT_ORDER
        Me.DataGridViewTextBoxColumn204.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn204.Name = ""
        Me.DataGridViewTextBoxColumn204.Width = 50
        '
        'DataGridViewTextBoxColumn205
        '
        Me.DataGridViewTextBoxColumn205.HeaderText = Global.ValleFen.My.Resources.Resource.MODIFY_YN
        Me.DataGridViewTextBoxColumn205.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn205.Name = ""
        Me.DataGridViewTextBoxColumn205.Width = 50
        '
        'DataGridViewTextBoxColumn206
        '
        Me.DataGridViewTextBoxColumn206.HeaderText = Global.ValleFen.My.Resources.Resource.DELETE_YN
        Me.DataGridViewTextBoxColumn206.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn206.Name = ""
        Me.DataGridViewTextBoxColumn206.Width = 50
        '
        'DataGridViewTextBoxColumn207
        '
        Me.DataGridViewTextBoxColumn207.HeaderText = Global.ValleFen.My.Resources.Resource.CONNECT
        Me.DataGridViewTextBoxColumn207.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn207.Name = ""
        Me.DataGridViewTextBoxColumn207.Width = 50
        '
        'DataGridViewTextBoxColumn208
        '
        Me.DataGridViewTextBoxColumn208.HeaderText = Global.ValleFen.My.Resources.Resource.MAT_NAME_004
        Me.DataGridViewTextBoxColumn208.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn208.Name = ""
        Me.DataGridViewTextBoxColumn208.Width = 150
        '
        'DataGridViewCheckBoxColumn41
        '
        Me.DataGridViewCheckBoxColumn41.HeaderText = Global.ValleFen.My.Resources.Resource.SELECT_YN
        Me.DataGridViewCheckBoxColumn41.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn41.Name = ""
        Me.DataGridViewCheckBoxColumn41.Width = 50
        '
        'DataGridViewTextBoxColumn209
        '
        Me.DataGridViewTextBoxColumn209.HeaderText = Global.ValleFen.My.Resources.Resource.CUSTOMER_TYPE
        Me.DataGridViewTextBoxColumn209.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn209.Name = ""
        Me.DataGridViewTextBoxColumn209.Width = 150
        '
        'DataGridViewTextBoxColumn210
        '
        Me.DataGridViewTextBoxColumn210.HeaderText = Global.ValleFen.My.Resources.Resource.OID_NAME
        Me.DataGridViewTextBoxColumn210.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn210.Name = ""
        Me.DataGridViewTextBoxColumn210.Width = 150
        '
        'DataGridViewCheckBoxColumn42
        '
        Me.DataGridViewCheckBoxColumn42.HeaderText = Global.ValleFen.My.Resources.Resource.USE_YN
        Me.DataGridViewCheckBoxColumn42.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn42.Name = ""
        Me.DataGridViewCheckBoxColumn42.Width = 150
        '
        'DataGridViewTextBoxColumn211
        '
        Me.DataGridViewTextBoxColumn211.HeaderText = Global.ValleFen.My.Resources.Resource.SY_COMMENT_003
        Me.DataGridViewTextBoxColumn211.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn211.Name = ""
        Me.DataGridViewTextBoxColumn211.Width = 250
        '
        'DataGridViewTextBoxColumn212
        '
        Me.DataGridViewTextBoxColumn212.HeaderText = Global.ValleFen.My.Resources.Resource.REGISTERER
        Me.DataGridViewTextBoxColumn212.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn212.Name = ""
        Me.DataGridViewTextBoxColumn212.Width = 150
        '
        'DataGridViewTextBoxColumn213
        '
        Me.DataGridViewTextBoxColumn213.HeaderText = Global.ValleFen.My.Resources.Resource.REGIST_DATE
        Me.DataGridViewTextBoxColumn213.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn213.Name = ""
        Me.DataGridViewTextBoxColumn213.Width = 150
        '
        'DataGridViewTextBoxColumn214
        '
        Me.DataGridViewTextBoxColumn214.HeaderText = Global.ValleFen.My.Resources.Resource.SORT_ORDER
        Me.DataGridViewTextBoxColumn214.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn214.Name = ""
        Me.DataGridViewTextBoxColumn214.Width = 50
        '
        'DataGridViewTextBoxColumn215
        '
        Me.DataGridViewTextBoxColumn215.HeaderText = Global.ValleFen.My.Resources.Resource.MODIFY_YN
        Me.DataGridViewTextBoxColumn215.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn215.Name = ""
        Me.DataGridViewTextBoxColumn215.Width = 50
        '
        'DataGridViewTextBoxColumn216
        '
        Me.DataGridViewTextBoxColumn216.HeaderText = Global.ValleFen.My.Resources.Resource.DELETE_YN
        Me.DataGridViewTextBoxColumn216.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn216.Name = ""
        Me.DataGridViewTextBoxColumn216.Width = 50
        '
        'DataGridViewTextBoxColumn217
        '
        Me.DataGridViewTextBoxColumn217.HeaderText = Global.ValleFen.My.Resources.Resource.CONNECT
        Me.DataGridViewTextBoxColumn217.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn217.Name = ""
        Me.DataGridViewTextBoxColumn217.Width = 50
        '
        'DataGridViewTextBoxColumn218
        '
        Me.DataGridViewTextBoxColumn218.HeaderText = Global.ValleFen.My.Resources.Resource.MAT_NAME_004
        Me.DataGridViewTextBoxColumn218.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn218.Name = ""
        Me.DataGridViewTextBoxColumn218.Width = 150
        '
        'DataGridViewCheckBoxColumn43
        '
        Me.DataGridViewCheckBoxColumn43.HeaderText = Global.ValleFen.My.Resources.Resource.SELECT_YN
        Me.DataGridViewCheckBoxColumn43.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn43.Name = ""
        Me.DataGridViewCheckBoxColumn43.Width = 50
        '
        'DataGridViewTextBoxColumn219
        '
        Me.DataGridViewTextBoxColumn219.HeaderText = Global.ValleFen.My.Resources.Resource.CUSTOMER_TYPE
        Me.DataGridViewTextBoxColumn219.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn219.Name = ""
        Me.DataGridViewTextBoxColumn219.Width = 150
        '
        'DataGridViewTextBoxColumn220
        '
        Me.DataGridViewTextBoxColumn220.HeaderText = Global.ValleFen.My.Resources.Resource.OID_NAME
        Me.DataGridViewTextBoxColumn220.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn220.Name = ""
        Me.DataGridViewTextBoxColumn220.Width = 150
        '
        'DataGridViewCheckBoxColumn44
        '
        Me.DataGridViewCheckBoxColumn44.HeaderText = Global.ValleFen.My.Resources.Resource.USE_YN
        Me.DataGridViewCheckBoxColumn44.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn44.Name = ""
        Me.DataGridViewCheckBoxColumn44.Width = 150
        '
        'DataGridViewTextBoxColumn221
        '
        Me.DataGridViewTextBoxColumn221.HeaderText = Global.ValleFen.My.Resources.Resource.SY_COMMENT_003
        Me.DataGridViewTextBoxColumn221.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn221.Name = ""
        Me.DataGridViewTextBoxColumn221.Width = 250
        '
        'DataGridViewTextBoxColumn222
        '
        Me.DataGridViewTextBoxColumn222.HeaderText = Global.ValleFen.My.Resources.Resource.REGISTERER
        Me.DataGridViewTextBoxColumn222.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn222.Name = ""
        Me.DataGridViewTextBoxColumn222.Width = 150
        '
        'DataGridViewTextBoxColumn223
        '
        Me.DataGridViewTextBoxColumn223.HeaderText = Global.ValleFen.My.Resources.Resource.REGIST_DATE
        Me.DataGridViewTextBoxColumn223.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn223.Name = ""
        Me.DataGridViewTextBoxColumn223.Width = 150
        '
        'DataGridViewTextBoxColumn224
        '
        Me.DataGridViewTextBoxColumn224.HeaderText = Global.ValleFen.My.Resources.Resource.SORT_ORDER
        Me.DataGridViewTextBoxColumn224.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn224.Name = ""
        Me.DataGridViewTextBoxColumn224.Width = 50
        '
        'DataGridViewTextBoxColumn225
        '
        Me.DataGridViewTextBoxColumn225.HeaderText = Global.ValleFen.My.Resources.Resource.MODIFY_YN
        Me.DataGridViewTextBoxColumn225.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn225.Name = ""
        Me.DataGridViewTextBoxColumn225.Width = 50
        '
        'DataGridViewTextBoxColumn226
        '
        Me.DataGridViewTextBoxColumn226.HeaderText = Global.ValleFen.My.Resources.Resource.DELETE_YN
        Me.DataGridViewTextBoxColumn226.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn226.Name = ""
        Me.DataGridViewTextBoxColumn226.Width = 50
        '
        'DataGridViewTextBoxColumn227
        '
        Me.DataGridViewTextBoxColumn227.HeaderText = Global.ValleFen.My.Resources.Resource.CONNECT
        Me.DataGridViewTextBoxColumn227.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn227.Name = ""
        Me.DataGridViewTextBoxColumn227.Width = 50
        '
        'DataGridViewTextBoxColumn228
        '
        Me.DataGridViewTextBoxColumn228.HeaderText = Global.ValleFen.My.Resources.Resource.MAT_NAME_004
        Me.DataGridViewTextBoxColumn228.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn228.Name = ""
        Me.DataGridViewTextBoxColumn228.Width = 150
        '
        'DataGridViewCheckBoxColumn45
        '
        Me.DataGridViewCheckBoxColumn45.HeaderText = Global.ValleFen.My.Resources.Resource.SELECT_YN
        Me.DataGridViewCheckBoxColumn45.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn45.Name = ""
        Me.DataGridViewCheckBoxColumn45.Width = 50
        '
        'DataGridViewTextBoxColumn229
        '
        Me.DataGridViewTextBoxColumn229.HeaderText = Global.ValleFen.My.Resources.Resource.CUSTOMER_TYPE
        Me.DataGridViewTextBoxColumn229.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn229.Name = ""
        Me.DataGridViewTextBoxColumn229.Width = 150
        '
        'DataGridViewTextBoxColumn230
        '
        Me.DataGridViewTextBoxColumn230.HeaderText = Global.ValleFen.My.Resources.Resource.OID_NAME
        Me.DataGridViewTextBoxColumn230.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn230.Name = ""
        Me.DataGridViewTextBoxColumn230.Width = 150
        '
        'DataGridViewCheckBoxColumn46
        '
        Me.DataGridViewCheckBoxColumn46.HeaderText = Global.ValleFen.My.Resources.Resource.USE_YN
        Me.DataGridViewCheckBoxColumn46.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn46.Name = ""
        Me.DataGridViewCheckBoxColumn46.Width = 150
        '
        'DataGridViewTextBoxColumn231
        '
        Me.DataGridViewTextBoxColumn231.HeaderText = Global.ValleFen.My.Resources.Resource.SY_COMMENT_003
        Me.DataGridViewTextBoxColumn231.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn231.Name = ""
        Me.DataGridViewTextBoxColumn231.Width = 250
        '
        'DataGridViewTextBoxColumn232
        '
        Me.DataGridViewTextBoxColumn232.HeaderText = Global.ValleFen.My.Resources.Resource.REGISTERER
        Me.DataGridViewTextBoxColumn232.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn232.Name = ""
        Me.DataGridViewTextBoxColumn232.Width = 150
        '
        'DataGridViewTextBoxColumn233
        '
        Me.DataGridViewTextBoxColumn233.HeaderText = Global.ValleFen.My.Resources.Resource.REGIST_DATE
        Me.DataGridViewTextBoxColumn233.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn233.Name = ""
        Me.DataGridViewTextBoxColumn233.Width = 150
        '
        'DataGridViewTextBoxColumn234
        '
        Me.DataGridViewTextBoxColumn234.HeaderText = Global.ValleFen.My.Resources.Resource.SORT_ORDER
        Me.DataGridViewTextBoxColumn234.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn234.Name = ""
        Me.DataGridViewTextBoxColumn234.Width = 50
        '
        'DataGridViewTextBoxColumn235
        '
        Me.DataGridViewTextBoxColumn235.HeaderText = Global.ValleFen.My.Resources.Resource.MODIFY_YN
        Me.DataGridViewTextBoxColumn235.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn235.Name = ""
        Me.DataGridViewTextBoxColumn235.Width = 50
        '
        'DataGridViewTextBoxColumn236
        '
        Me.DataGridViewTextBoxColumn236.HeaderText = Global.ValleFen.My.Resources.Resource.DELETE_YN
        Me.DataGridViewTextBoxColumn236.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn236.Name = ""
        Me.DataGridViewTextBoxColumn236.Width = 50
        '
        'DataGridViewTextBoxColumn237
        '
        Me.DataGridViewTextBoxColumn237.HeaderText = Global.ValleFen.My.Resources.Resource.CONNECT
        Me.DataGridViewTextBoxColumn237.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn237.Name = ""
        Me.DataGridViewTextBoxColumn237.Width = 50
        '
        'DataGridViewTextBoxColumn238
        '
        Me.DataGridViewTextBoxColumn238.HeaderText = Global.ValleFen.My.Resources.Resource.MAT_NAME_004
        Me.DataGridViewTextBoxColumn238.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn238.Name = ""
        Me.DataGridViewTextBoxColumn238.Width = 150
        '
        'DataGridViewCheckBoxColumn47
        '
        Me.DataGridViewCheckBoxColumn47.HeaderText = Global.ValleFen.My.Resources.Resource.SELECT_YN
        Me.DataGridViewCheckBoxColumn47.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn47.Name = ""
        Me.DataGridViewCheckBoxColumn47.Width = 50
        '
        'DataGridViewTextBoxColumn239
        '
        Me.DataGridViewTextBoxColumn239.HeaderText = Global.ValleFen.My.Resources.Resource.CUSTOMER_TYPE
        Me.DataGridViewTextBoxColumn239.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn239.Name = ""
        Me.DataGridViewTextBoxColumn239.Width = 150
        '
        'DataGridViewTextBoxColumn240
        '
        Me.DataGridViewTextBoxColumn240.HeaderText = Global.ValleFen.My.Resources.Resource.OID_NAME
        Me.DataGridViewTextBoxColumn240.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn240.Name = ""
        Me.DataGridViewTextBoxColumn240.Width = 150
        '
        'DataGridViewCheckBoxColumn48
        '
        Me.DataGridViewCheckBoxColumn48.HeaderText = Global.ValleFen.My.Resources.Resource.USE_YN
        Me.DataGridViewCheckBoxColumn48.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn48.Name = ""
        Me.DataGridViewCheckBoxColumn48.Width = 150
        '
        'DataGridViewTextBoxColumn241
        '
        Me.DataGridViewTextBoxColumn241.HeaderText = Global.ValleFen.My.Resources.Resource.SY_COMMENT_003
        Me.DataGridViewTextBoxColumn241.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn241.Name = ""
        Me.DataGridViewTextBoxColumn241.Width = 250
        '
        'DataGridViewTextBoxColumn242
        '
        Me.DataGridViewTextBoxColumn242.HeaderText = Global.ValleFen.My.Resources.Resource.REGISTERER
        Me.DataGridViewTextBoxColumn242.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn242.Name = ""
        Me.DataGridViewTextBoxColumn242.Width = 150
        '
        'DataGridViewTextBoxColumn243
        '
        Me.DataGridViewTextBoxColumn243.HeaderText = Global.ValleFen.My.Resources.Resource.REGIST_DATE
        Me.DataGridViewTextBoxColumn243.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn243.Name = ""
        Me.DataGridViewTextBoxColumn243.Width = 150
        '
        'DataGridViewTextBoxColumn244
        '
        Me.DataGridViewTextBoxColumn244.HeaderText = Global.ValleFen.My.Resources.Resource.SORT_ORDER
        Me.DataGridViewTextBoxColumn244.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn244.Name = ""
        Me.DataGridViewTextBoxColumn244.Width = 50
        '
        'DataGridViewTextBoxColumn245
        '
        Me.DataGridViewTextBoxColumn245.HeaderText = Global.ValleFen.My.Resources.Resource.MODIFY_YN
        Me.DataGridViewTextBoxColumn245.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn245.Name = ""
        Me.DataGridViewTextBoxColumn245.Width = 50
        '
        'DataGridViewTextBoxColumn246
        '
        Me.DataGridViewTextBoxColumn246.HeaderText = Global.ValleFen.My.Resources.Resource.DELETE_YN
        Me.DataGridViewTextBoxColumn246.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn246.Name = ""
        Me.DataGridViewTextBoxColumn246.Width = 50
        '
        'DataGridViewTextBoxColumn247
        '
        Me.DataGridViewTextBoxColumn247.HeaderText = Global.ValleFen.My.Resources.Resource.CONNECT
        Me.DataGridViewTextBoxColumn247.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn247.Name = ""
        Me.DataGridViewTextBoxColumn247.Width = 50
        '
        'DataGridViewTextBoxColumn248
        '
        Me.DataGridViewTextBoxColumn248.HeaderText = Global.ValleFen.My.Resources.Resource.MAT_NAME_004
        Me.DataGridViewTextBoxColumn248.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn248.Name = ""
        Me.DataGridViewTextBoxColumn248.Width = 150
        '
        'DataGridViewCheckBoxColumn49
        '
        Me.DataGridViewCheckBoxColumn49.HeaderText = Global.ValleFen.My.Resources.Resource.SELECT_YN
        Me.DataGridViewCheckBoxColumn49.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn49.Name = ""
        Me.DataGridViewCheckBoxColumn49.Width = 50
        '
        'DataGridViewTextBoxColumn249
        '
        Me.DataGridViewTextBoxColumn249.HeaderText = Global.ValleFen.My.Resources.Resource.CUSTOMER_TYPE
        Me.DataGridViewTextBoxColumn249.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn249.Name = ""
        Me.DataGridViewTextBoxColumn249.Width = 150
        '
        'DataGridViewTextBoxColumn250
        '
        Me.DataGridViewTextBoxColumn250.HeaderText = Global.ValleFen.My.Resources.Resource.OID_NAME
        Me.DataGridViewTextBoxColumn250.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn250.Name = ""
        Me.DataGridViewTextBoxColumn250.Width = 150
        '
        'DataGridViewCheckBoxColumn50
        '
        Me.DataGridViewCheckBoxColumn50.HeaderText = Global.ValleFen.My.Resources.Resource.USE_YN
        Me.DataGridViewCheckBoxColumn50.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn50.Name = ""
        Me.DataGridViewCheckBoxColumn50.Width = 150
        '
        'DataGridViewTextBoxColumn251
        '
        Me.DataGridViewTextBoxColumn251.HeaderText = Global.ValleFen.My.Resources.Resource.SY_COMMENT_003
        Me.DataGridViewTextBoxColumn251.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn251.Name = ""
        Me.DataGridViewTextBoxColumn251.Width = 250
        '
        'DataGridViewTextBoxColumn252
        '
        Me.DataGridViewTextBoxColumn252.HeaderText = Global.ValleFen.My.Resources.Resource.REGISTERER
        Me.DataGridViewTextBoxColumn252.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn252.Name = ""
        Me.DataGridViewTextBoxColumn252.Width = 150
        '
        'DataGridViewTextBoxColumn253
        '
        Me.DataGridViewTextBoxColumn253.HeaderText = Global.ValleFen.My.Resources.Resource.REGIST_DATE
        Me.DataGridViewTextBoxColumn253.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn253.Name = ""
        Me.DataGridViewTextBoxColumn253.Width = 150
        '
        'DataGridViewTextBoxColumn254
        '
        Me.DataGridViewTextBoxColumn254.HeaderText = Global.ValleFen.My.Resources.Resource.SORT_ORDER
        Me.DataGridViewTextBoxColumn254.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn254.Name = ""
        Me.DataGridViewTextBoxColumn254.Width = 50
        '
        'DataGridViewTextBoxColumn255
        '
        Me.DataGridViewTextBoxColumn255.HeaderText = Global.ValleFen.My.Resources.Resource.MODIFY_YN
        Me.DataGridViewTextBoxColumn255.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn255.Name = ""
        Me.DataGridViewTextBoxColumn255.Width = 50
        '
        'DataGridViewTextBoxColumn256
        '
        Me.DataGridViewTextBoxColumn256.HeaderText = Global.ValleFen.My.Resources.Resource.DELETE_YN
        Me.DataGridViewTextBoxColumn256.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn256.Name = ""
        Me.DataGridViewTextBoxColumn256.Width = 50
        '
        'DataGridViewTextBoxColumn257
        '
        Me.DataGridViewTextBoxColumn257.HeaderText = Global.ValleFen.My.Resources.Resource.CONNECT
        Me.DataGridViewTextBoxColumn257.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn257.Name = ""
        Me.DataGridViewTextBoxColumn257.Width = 50
        '
        'DataGridViewTextBoxColumn258
        '
        Me.DataGridViewTextBoxColumn258.HeaderText = Global.ValleFen.My.Resources.Resource.MAT_NAME_004
        Me.DataGridViewTextBoxColumn258.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn258.Name = ""
        Me.DataGridViewTextBoxColumn258.Width = 150
        '
        'DataGridViewCheckBoxColumn51
        '
        Me.DataGridViewCheckBoxColumn51.HeaderText = Global.ValleFen.My.Resources.Resource.SELECT_YN
        Me.DataGridViewCheckBoxColumn51.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn51.Name = ""
        Me.DataGridViewCheckBoxColumn51.Width = 50
        '
        'DataGridViewTextBoxColumn259
        '
        Me.DataGridViewTextBoxColumn259.HeaderText = Global.ValleFen.My.Resources.Resource.CUSTOMER_TYPE
        Me.DataGridViewTextBoxColumn259.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn259.Name = ""
        Me.DataGridViewTextBoxColumn259.Width = 150
        '
        'DataGridViewTextBoxColumn260
        '
        Me.DataGridViewTextBoxColumn260.HeaderText = Global.ValleFen.My.Resources.Resource.OID_NAME
        Me.DataGridViewTextBoxColumn260.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn260.Name = ""
        Me.DataGridViewTextBoxColumn260.Width = 150
        '
        'DataGridViewCheckBoxColumn52
        '
        Me.DataGridViewCheckBoxColumn52.HeaderText = Global.ValleFen.My.Resources.Resource.USE_YN
        Me.DataGridViewCheckBoxColumn52.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn52.Name = ""
        Me.DataGridViewCheckBoxColumn52.Width = 150
        '
        'DataGridViewTextBoxColumn261
        '
        Me.DataGridViewTextBoxColumn261.HeaderText = Global.ValleFen.My.Resources.Resource.SY_COMMENT_003
        Me.DataGridViewTextBoxColumn261.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn261.Name = ""
        Me.DataGridViewTextBoxColumn261.Width = 250
        '
        'DataGridViewTextBoxColumn262
        '
        Me.DataGridViewTextBoxColumn262.HeaderText = Global.ValleFen.My.Resources.Resource.REGISTERER
        Me.DataGridViewTextBoxColumn262.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn262.Name = ""
        Me.DataGridViewTextBoxColumn262.Width = 150
        '
        'DataGridViewTextBoxColumn263
        '
        Me.DataGridViewTextBoxColumn263.HeaderText = Global.ValleFen.My.Resources.Resource.REGIST_DATE
        Me.DataGridViewTextBoxColumn263.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn263.Name = ""
        Me.DataGridViewTextBoxColumn263.Width = 150
        '
        'DataGridViewTextBoxColumn264
        '
        Me.DataGridViewTextBoxColumn264.HeaderText = Global.ValleFen.My.Resources.Resource.SORT_ORDER
        Me.DataGridViewTextBoxColumn264.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn264.Name = ""
        Me.DataGridViewTextBoxColumn264.Width = 50
        '
        'DataGridViewTextBoxColumn265
        '
        Me.DataGridViewTextBoxColumn265.HeaderText = Global.ValleFen.My.Resources.Resource.MODIFY_YN
        Me.DataGridViewTextBoxColumn265.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn265.Name = ""
        Me.DataGridViewTextBoxColumn265.Width = 50
        '
        'DataGridViewTextBoxColumn266
        '
        Me.DataGridViewTextBoxColumn266.HeaderText = Global.ValleFen.My.Resources.Resource.DELETE_YN
        Me.DataGridViewTextBoxColumn266.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn266.Name = ""
        Me.DataGridViewTextBoxColumn266.Width = 50
        '
        'DataGridViewTextBoxColumn267
        '
        Me.DataGridViewTextBoxColumn267.HeaderText = Global.ValleFen.My.Resources.Resource.CONNECT
        Me.DataGridViewTextBoxColumn267.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn267.Name = ""
        Me.DataGridViewTextBoxColumn267.Width = 50
        '
        'DataGridViewTextBoxColumn268
        '
        Me.DataGridViewTextBoxColumn268.HeaderText = Global.ValleFen.My.Resources.Resource.MAT_NAME_004
        Me.DataGridViewTextBoxColumn268.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn268.Name = ""
        Me.DataGridViewTextBoxColumn268.Width = 150
        '
        'DataGridViewCheckBoxColumn53
        '
        Me.DataGridViewCheckBoxColumn53.HeaderText = Global.ValleFen.My.Resources.Resource.SELECT_YN
        Me.DataGridViewCheckBoxColumn53.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn53.Name = ""
        Me.DataGridViewCheckBoxColumn53.Width = 50
        '
        'DataGridViewTextBoxColumn269
        '
        Me.DataGridViewTextBoxColumn269.HeaderText = Global.ValleFen.My.Resources.Resource.CUSTOMER_TYPE
        Me.DataGridViewTextBoxColumn269.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn269.Name = ""
        Me.DataGridViewTextBoxColumn269.Width = 150
        '
        'DataGridViewTextBoxColumn270
        '
        Me.DataGridViewTextBoxColumn270.HeaderText = Global.ValleFen.My.Resources.Resource.OID_NAME
        Me.DataGridViewTextBoxColumn270.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn270.Name = ""
        Me.DataGridViewTextBoxColumn270.Width = 150
        '
        'DataGridViewCheckBoxColumn54
        '
        Me.DataGridViewCheckBoxColumn54.HeaderText = Global.ValleFen.My.Resources.Resource.USE_YN
        Me.DataGridViewCheckBoxColumn54.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn54.Name = ""
        Me.DataGridViewCheckBoxColumn54.Width = 150
        '
        'DataGridViewTextBoxColumn271
        '
        Me.DataGridViewTextBoxColumn271.HeaderText = Global.ValleFen.My.Resources.Resource.SY_COMMENT_003
        Me.DataGridViewTextBoxColumn271.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn271.Name = ""
        Me.DataGridViewTextBoxColumn271.Width = 250
        '
        'DataGridViewTextBoxColumn272
        '
        Me.DataGridViewTextBoxColumn272.HeaderText = Global.ValleFen.My.Resources.Resource.REGISTERER
        Me.DataGridViewTextBoxColumn272.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn272.Name = ""
        Me.DataGridViewTextBoxColumn272.Width = 150
        '
        'DataGridViewTextBoxColumn273
        '
        Me.DataGridViewTextBoxColumn273.HeaderText = Global.ValleFen.My.Resources.Resource.REGIST_DATE
        Me.DataGridViewTextBoxColumn273.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn273.Name = ""
        Me.DataGridViewTextBoxColumn273.Width = 150
        '
        'DataGridViewTextBoxColumn274
        '
        Me.DataGridViewTextBoxColumn274.HeaderText = Global.ValleFen.My.Resources.Resource.SORT_ORDER
        Me.DataGridViewTextBoxColumn274.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn274.Name = ""
        Me.DataGridViewTextBoxColumn274.Width = 50
        '
        'DataGridViewTextBoxColumn275
        '
        Me.DataGridViewTextBoxColumn275.HeaderText = Global.ValleFen.My.Resources.Resource.MODIFY_YN
        Me.DataGridViewTextBoxColumn275.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn275.Name = ""
        Me.DataGridViewTextBoxColumn275.Width = 50
        '
        'DataGridViewTextBoxColumn276
        '
        Me.DataGridViewTextBoxColumn276.HeaderText = Global.ValleFen.My.Resources.Resource.DELETE_YN
        Me.DataGridViewTextBoxColumn276.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn276.Name = ""
        Me.DataGridViewTextBoxColumn276.Width = 50
        '
        'DataGridViewTextBoxColumn277
        '
        Me.DataGridViewTextBoxColumn277.HeaderText = Global.ValleFen.My.Resources.Resource.CONNECT
        Me.DataGridViewTextBoxColumn277.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn277.Name = ""
        Me.DataGridViewTextBoxColumn277.Width = 50
        '
        'DataGridViewTextBoxColumn278
        '
        Me.DataGridViewTextBoxColumn278.HeaderText = Global.ValleFen.My.Resources.Resource.MAT_NAME_004
        Me.DataGridViewTextBoxColumn278.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn278.Name = ""
        Me.DataGridViewTextBoxColumn278.Width = 150
        '
        'DataGridViewCheckBoxColumn55
        '
        Me.DataGridViewCheckBoxColumn55.HeaderText = Global.ValleFen.My.Resources.Resource.SELECT_YN
        Me.DataGridViewCheckBoxColumn55.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn55.Name = ""
        Me.DataGridViewCheckBoxColumn55.Width = 50
        '
        'DataGridViewTextBoxColumn279
        '
        Me.DataGridViewTextBoxColumn279.HeaderText = Global.ValleFen.My.Resources.Resource.CUSTOMER_TYPE
        Me.DataGridViewTextBoxColumn279.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn279.Name = ""
        Me.DataGridViewTextBoxColumn279.Width = 150
        '
        'DataGridViewTextBoxColumn280
        '
        Me.DataGridViewTextBoxColumn280.HeaderText = Global.ValleFen.My.Resources.Resource.OID_NAME
        Me.DataGridViewTextBoxColumn280.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn280.Name = ""
        Me.DataGridViewTextBoxColumn280.Width = 150
        '
        'DataGridViewCheckBoxColumn56
        '
        Me.DataGridViewCheckBoxColumn56.HeaderText = Global.ValleFen.My.Resources.Resource.USE_YN
        Me.DataGridViewCheckBoxColumn56.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn56.Name = ""
        Me.DataGridViewCheckBoxColumn56.Width = 150
        '
        'DataGridViewTextBoxColumn281
        '
        Me.DataGridViewTextBoxColumn281.HeaderText = Global.ValleFen.My.Resources.Resource.SY_COMMENT_003
        Me.DataGridViewTextBoxColumn281.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn281.Name = ""
        Me.DataGridViewTextBoxColumn281.Width = 250
        '
        'DataGridViewTextBoxColumn282
        '
        Me.DataGridViewTextBoxColumn282.HeaderText = Global.ValleFen.My.Resources.Resource.REGISTERER
        Me.DataGridViewTextBoxColumn282.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn282.Name = ""
        Me.DataGridViewTextBoxColumn282.Width = 150
        '
        'DataGridViewTextBoxColumn283
        '
        Me.DataGridViewTextBoxColumn283.HeaderText = Global.ValleFen.My.Resources.Resource.REGIST_DATE
        Me.DataGridViewTextBoxColumn283.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn283.Name = ""
        Me.DataGridViewTextBoxColumn283.Width = 150
        '
        'DataGridViewTextBoxColumn284
        '
        Me.DataGridViewTextBoxColumn284.HeaderText = Global.ValleFen.My.Resources.Resource.SORT_ORDER
        Me.DataGridViewTextBoxColumn284.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn284.Name = ""
        Me.DataGridViewTextBoxColumn284.Width = 50
        '
        'DataGridViewTextBoxColumn285
        '
        Me.DataGridViewTextBoxColumn285.HeaderText = Global.ValleFen.My.Resources.Resource.MODIFY_YN
        Me.DataGridViewTextBoxColumn285.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn285.Name = ""
        Me.DataGridViewTextBoxColumn285.Width = 50
        '
        'DataGridViewTextBoxColumn286
        '
        Me.DataGridViewTextBoxColumn286.HeaderText = Global.ValleFen.My.Resources.Resource.DELETE_YN
        Me.DataGridViewTextBoxColumn286.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn286.Name = ""
        Me.DataGridViewTextBoxColumn286.Width = 50
        '
        'DataGridViewTextBoxColumn287
        '
        Me.DataGridViewTextBoxColumn287.HeaderText = Global.ValleFen.My.Resources.Resource.CONNECT
        Me.DataGridViewTextBoxColumn287.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn287.Name = ""
        Me.DataGridViewTextBoxColumn287.Width = 50
        '
        'DataGridViewTextBoxColumn288
        '
        Me.DataGridViewTextBoxColumn288.HeaderText = Global.ValleFen.My.Resources.Resource.MAT_NAME_004
        Me.DataGridViewTextBoxColumn288.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn288.Name = ""
        Me.DataGridViewTextBoxColumn288.Width = 150
        '
        'DataGridViewCheckBoxColumn57
        '
        Me.DataGridViewCheckBoxColumn57.HeaderText = Global.ValleFen.My.Resources.Resource.SELECT_YN
        Me.DataGridViewCheckBoxColumn57.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn57.Name = ""
        Me.DataGridViewCheckBoxColumn57.Width = 50
        '
        'DataGridViewTextBoxColumn289
        '
        Me.DataGridViewTextBoxColumn289.HeaderText = Global.ValleFen.My.Resources.Resource.CUSTOMER_TYPE
    End Sub

End Class

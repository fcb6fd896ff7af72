Partial Class FormServer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart20()
        '
        'DataGridViewTextBoxColumn625
        '
        DataGridViewTextBoxColumn625.Name = UiStrings.Grid.TextColumn625Name
        DataGridViewTextBoxColumn625.Width = 150
        '
        'DataGridViewCheckBoxColumn125
        '
        DataGridViewCheckBoxColumn125.HeaderText = UiStrings.Grid.HeaderText01
        DataGridViewCheckBoxColumn125.MinimumWidth = 8
        DataGridViewCheckBoxColumn125.Name = UiStrings.Grid.CheckColumn125Name
        DataGridViewCheckBoxColumn125.Width = 150
        '
        'DataGridViewTextBoxColumn626
        '
        DataGridViewTextBoxColumn626.HeaderText = UiStrings.Grid.HeaderText02
        DataGridViewTextBoxColumn626.MinimumWidth = 8
        DataGridViewTextBoxColumn626.Name = UiStrings.Grid.TextColumn626Name
        DataGridViewTextBoxColumn626.Width = 150
        '
        'DataGridViewTextBoxColumn627
        '
        DataGridViewTextBoxColumn627.HeaderText = UiStrings.Grid.HeaderText03
        DataGridViewTextBoxColumn627.MinimumWidth = 8
        DataGridViewTextBoxColumn627.Name = UiStrings.Grid.TextColumn627Name
        DataGridViewTextBoxColumn627.Width = 150
        '
        'DataGridViewTextBoxColumn628
        '
        DataGridViewTextBoxColumn628.HeaderText = UiStrings.Grid.HeaderText04
        DataGridViewTextBoxColumn628.MinimumWidth = 8
        DataGridViewTextBoxColumn628.Name = UiStrings.Grid.TextColumn628Name
        DataGridViewTextBoxColumn628.Width = 150
        '
        'DataGridViewCheckBoxColumn130
        '
        DataGridViewCheckBoxColumn130.HeaderText = UiStrings.Grid.HeaderText05
        DataGridViewCheckBoxColumn130.MinimumWidth = 8
        DataGridViewCheckBoxColumn130.Name = UiStrings.Grid.CheckColumn130Name
        DataGridViewCheckBoxColumn130.Width = 150
        '
        'DataGridViewTextBoxColumn650
        '
        DataGridViewTextBoxColumn650.HeaderText = UiStrings.Grid.HeaderText06
        DataGridViewTextBoxColumn650.MinimumWidth = 8
        DataGridViewTextBoxColumn650.Name = UiStrings.Grid.TextColumn650Name
        DataGridViewTextBoxColumn650.Width = 250
        '
        'DataGridViewTextBoxColumn651
        '
        DataGridViewTextBoxColumn651.HeaderText = UiStrings.Grid.HeaderText07
        DataGridViewTextBoxColumn651.MinimumWidth = 8
        DataGridViewTextBoxColumn651.Name = UiStrings.Grid.TextColumn651Name
        DataGridViewTextBoxColumn651.Width = 150
        '
        'DataGridViewTextBoxColumn652
        '
        DataGridViewTextBoxColumn652.HeaderText = UiStrings.Grid.HeaderText08
        DataGridViewTextBoxColumn652.MinimumWidth = 8
        DataGridViewTextBoxColumn652.Name = UiStrings.Grid.TextColumn652Name
        DataGridViewTextBoxColumn652.Width = 150
        '
        'DataGridViewTextBoxColumn653
        '
        DataGridViewTextBoxColumn653.HeaderText = UiStrings.Grid.HeaderText09
        DataGridViewTextBoxColumn653.MinimumWidth = 8
        DataGridViewTextBoxColumn653.Name = UiStrings.Grid.TextColumn653Name
        DataGridViewTextBoxColumn653.Width = 50
        '
        'DataGridViewTextBoxColumn901
        '
        DataGridViewTextBoxColumn901.HeaderText = UiStrings.Grid.HeaderText10
        DataGridViewTextBoxColumn901.MinimumWidth = 8
        DataGridViewTextBoxColumn901.Name = UiStrings.Grid.TextColumn901Name
        DataGridViewTextBoxColumn901.Width = 50
        '
        'DataGridViewTextBoxColumn902
        '
        DataGridViewTextBoxColumn902.HeaderText = UiStrings.Grid.HeaderText11
        DataGridViewTextBoxColumn902.MinimumWidth = 8
        DataGridViewTextBoxColumn902.Name = UiStrings.Grid.TextColumn902Name
        DataGridViewTextBoxColumn902.Width = 50
        '
        'DataGridViewCheckBoxColumn133
        '
        DataGridViewCheckBoxColumn133.HeaderText = UiStrings.Grid.HeaderText01
        DataGridViewCheckBoxColumn133.MinimumWidth = 8
        DataGridViewCheckBoxColumn133.Name = UiStrings.Grid.CheckColumn133Name
        DataGridViewCheckBoxColumn133.Width = 50
        '
        'DataGridViewTextBoxColumn903
        '
        DataGridViewTextBoxColumn903.HeaderText = UiStrings.Grid.HeaderText02
        DataGridViewTextBoxColumn903.MinimumWidth = 8
        DataGridViewTextBoxColumn903.Name = UiStrings.Grid.TextColumn903Name
        DataGridViewTextBoxColumn903.Width = 150
        '
        'DataGridViewTextBoxColumn904
        '
        DataGridViewTextBoxColumn904.HeaderText = UiStrings.Grid.HeaderText12
        DataGridViewTextBoxColumn904.MinimumWidth = 8
        DataGridViewTextBoxColumn904.Name = UiStrings.Grid.TextColumn904Name
        DataGridViewTextBoxColumn904.Width = 150
        '
        'DataGridViewTextBoxColumn917
        '
        DataGridViewTextBoxColumn917.HeaderText = UiStrings.Grid.HeaderText13
        DataGridViewTextBoxColumn917.MinimumWidth = 8
        DataGridViewTextBoxColumn917.Name = UiStrings.Grid.TextColumn917Name
        DataGridViewTextBoxColumn917.Width = 150
        '
        'DataGridViewTextBoxColumn918
        '
        DataGridViewTextBoxColumn918.HeaderText = UiStrings.Grid.HeaderText14
        DataGridViewTextBoxColumn918.MinimumWidth = 8
        DataGridViewTextBoxColumn918.Name = UiStrings.Grid.TextColumn918Name
        DataGridViewTextBoxColumn918.Width = 150
        '
        'DataGridViewCheckBoxColumn188
        '
        DataGridViewCheckBoxColumn188.HeaderText = UiStrings.Grid.HeaderText05
        DataGridViewCheckBoxColumn188.MinimumWidth = 8
        DataGridViewCheckBoxColumn188.Name = UiStrings.Grid.CheckColumn188Name
        DataGridViewCheckBoxColumn188.Width = 150
        '
        'DataGridViewTextBoxColumn1106
        '
        DataGridViewTextBoxColumn1106.HeaderText = UiStrings.Grid.HeaderText07
        DataGridViewTextBoxColumn1106.MinimumWidth = 8
        DataGridViewTextBoxColumn1106.Name = UiStrings.Grid.TextColumn1106Name
        DataGridViewTextBoxColumn1106.Width = 150
        '
        'DataGridViewTextBoxColumn1107
        '
        DataGridViewTextBoxColumn1107.HeaderText = UiStrings.Grid.HeaderText08
        DataGridViewTextBoxColumn1107.MinimumWidth = 8
        DataGridViewTextBoxColumn1107.Name = UiStrings.Grid.TextColumn1107Name
        DataGridViewTextBoxColumn1107.Width = 150
        '
        'DataGridViewTextBoxColumn1108
        '
        DataGridViewTextBoxColumn1108.HeaderText = UiStrings.Grid.HeaderText09
        DataGridViewTextBoxColumn1108.MinimumWidth = 8
        DataGridViewTextBoxColumn1108.Name = UiStrings.Grid.TextColumn1108Name
        DataGridViewTextBoxColumn1108.Width = 50
        '
        'DataGridViewTextBoxColumn1109
        '
        DataGridViewTextBoxColumn1109.HeaderText = UiStrings.Grid.HeaderText10
        DataGridViewTextBoxColumn1109.MinimumWidth = 8
        DataGridViewTextBoxColumn1109.Name = UiStrings.Grid.TextColumn1109Name
        DataGridViewTextBoxColumn1109.Width = 50
        '
        'DataGridViewTextBoxColumn1110
        '
        DataGridViewTextBoxColumn1110.HeaderText = UiStrings.Grid.HeaderText11
        DataGridViewTextBoxColumn1110.MinimumWidth = 8
        DataGridViewTextBoxColumn1110.Name = UiStrings.Grid.TextColumn1110Name
        DataGridViewTextBoxColumn1110.Width = 50
        '
        'DataGridViewCheckBoxColumn227
        '
        DataGridViewCheckBoxColumn227.HeaderText = UiStrings.Grid.HeaderText01
        DataGridViewCheckBoxColumn227.MinimumWidth = 8
        DataGridViewCheckBoxColumn227.Name = UiStrings.Grid.CheckColumn227Name
        DataGridViewCheckBoxColumn227.Width = 50
        '
        'DataGridViewTextBoxColumn1111
        '
        DataGridViewTextBoxColumn1111.HeaderText = UiStrings.Grid.HeaderText02
        DataGridViewTextBoxColumn1111.MinimumWidth = 8
        DataGridViewTextBoxColumn1111.Name = UiStrings.Grid.TextColumn1111Name
        DataGridViewTextBoxColumn1111.Width = 150
        '
        'DataGridViewTextBoxColumn1112
        '
        DataGridViewTextBoxColumn1112.HeaderText = UiStrings.Grid.HeaderText12
        DataGridViewTextBoxColumn1112.MinimumWidth = 8
        DataGridViewTextBoxColumn1112.Name = UiStrings.Grid.TextColumn1112Name
        DataGridViewTextBoxColumn1112.Width = 150
        '
        'DataGridViewTextBoxColumn1113
        '
        DataGridViewTextBoxColumn1113.HeaderText = UiStrings.Grid.HeaderText13
        DataGridViewTextBoxColumn1113.MinimumWidth = 8
        DataGridViewTextBoxColumn1113.Name = UiStrings.Grid.TextColumn1113Name
        DataGridViewTextBoxColumn1113.Width = 150
        '
        'DataGridViewTextBoxColumn1114
        '
        DataGridViewTextBoxColumn1114.HeaderText = UiStrings.Grid.HeaderText14
        DataGridViewTextBoxColumn1114.MinimumWidth = 8
        DataGridViewTextBoxColumn1114.Name = UiStrings.Grid.TextColumn1114Name
        DataGridViewTextBoxColumn1114.Width = 150
        '
        'DataGridViewCheckBoxColumn228
        '
        DataGridViewCheckBoxColumn228.HeaderText = UiStrings.Grid.HeaderText05
        DataGridViewCheckBoxColumn228.MinimumWidth = 8
        DataGridViewCheckBoxColumn228.Name = UiStrings.Grid.CheckColumn228Name
        DataGridViewCheckBoxColumn228.Width = 150
        '
        'DataGridViewTextBoxColumn1115
        '
        DataGridViewTextBoxColumn1115.HeaderText = UiStrings.Grid.HeaderText07
        DataGridViewTextBoxColumn1115.MinimumWidth = 8
        DataGridViewTextBoxColumn1115.Name = UiStrings.Grid.TextColumn1115Name
        DataGridViewTextBoxColumn1115.Width = 150
        '
        'DataGridViewTextBoxColumn1116
        '
        DataGridViewTextBoxColumn1116.HeaderText = UiStrings.Grid.HeaderText08
        DataGridViewTextBoxColumn1116.MinimumWidth = 8
        DataGridViewTextBoxColumn1116.Name = UiStrings.Grid.TextColumn1116Name
        DataGridViewTextBoxColumn1116.Width = 150
        '
        'DataGridViewTextBoxColumn1117
        '
        DataGridViewTextBoxColumn1117.HeaderText = UiStrings.Grid.HeaderText09
        DataGridViewTextBoxColumn1117.MinimumWidth = 8
        DataGridViewTextBoxColumn1117.Name = UiStrings.Grid.TextColumn1117Name
        DataGridViewTextBoxColumn1117.Width = 50
        '
        'DataGridViewTextBoxColumn1118
        '
        DataGridViewTextBoxColumn1118.HeaderText = UiStrings.Grid.HeaderText10
        DataGridViewTextBoxColumn1118.MinimumWidth = 8
        DataGridViewTextBoxColumn1118.Name = UiStrings.Grid.TextColumn1118Name
        DataGridViewTextBoxColumn1118.Width = 50
        '
        'DataGridViewTextBoxColumn1119
        '
        DataGridViewTextBoxColumn1119.HeaderText = UiStrings.Grid.HeaderText11
        DataGridViewTextBoxColumn1119.MinimumWidth = 8
        DataGridViewTextBoxColumn1119.Name = UiStrings.Grid.TextColumn1119Name
        DataGridViewTextBoxColumn1119.Width = 50
        '
        'DataGridViewCheckBoxColumn229
        '
        DataGridViewCheckBoxColumn229.HeaderText = UiStrings.Grid.HeaderText01
        DataGridViewCheckBoxColumn229.MinimumWidth = 8
        DataGridViewCheckBoxColumn229.Name = UiStrings.Grid.CheckColumn229Name
        DataGridViewCheckBoxColumn229.Width = 50
        '
        'DataGridViewTextBoxColumn1120
        '
        DataGridViewTextBoxColumn1120.HeaderText = UiStrings.Grid.HeaderText02
        DataGridViewTextBoxColumn1120.MinimumWidth = 8
        DataGridViewTextBoxColumn1120.Name = UiStrings.Grid.TextColumn1120Name
        DataGridViewTextBoxColumn1120.Width = 150
        '
        'DataGridViewTextBoxColumn1121
        '
        DataGridViewTextBoxColumn1121.HeaderText = UiStrings.Grid.HeaderText12
        DataGridViewTextBoxColumn1121.MinimumWidth = 8
        DataGridViewTextBoxColumn1121.Name = UiStrings.Grid.TextColumn1121Name
        DataGridViewTextBoxColumn1121.Width = 150
        '
        'DataGridViewTextBoxColumn1122
        '
        DataGridViewTextBoxColumn1122.HeaderText = UiStrings.Grid.HeaderText13
        DataGridViewTextBoxColumn1122.MinimumWidth = 8
        DataGridViewTextBoxColumn1122.Name = UiStrings.Grid.TextColumn1122Name
        DataGridViewTextBoxColumn1122.Width = 150
        '
        'DataGridViewTextBoxColumn1123
        '
        DataGridViewTextBoxColumn1123.HeaderText = UiStrings.Grid.HeaderText14
        DataGridViewTextBoxColumn1123.MinimumWidth = 8
        DataGridViewTextBoxColumn1123.Name = UiStrings.Grid.TextColumn1123Name
        DataGridViewTextBoxColumn1123.Width = 150
        '
        'DataGridViewCheckBoxColumn230
        '
        DataGridViewCheckBoxColumn230.HeaderText = UiStrings.Grid.HeaderText05
        DataGridViewCheckBoxColumn230.MinimumWidth = 8
        DataGridViewCheckBoxColumn230.Name = UiStrings.Grid.CheckColumn230Name
        DataGridViewCheckBoxColumn230.Width = 150
        '
        'DataGridViewTextBoxColumn1124
        '
        DataGridViewTextBoxColumn1124.HeaderText = UiStrings.Grid.HeaderText07
        DataGridViewTextBoxColumn1124.MinimumWidth = 8
        DataGridViewTextBoxColumn1124.Name = UiStrings.Grid.TextColumn1124Name
        DataGridViewTextBoxColumn1124.Width = 150
        '
        'DataGridViewTextBoxColumn1125
        '
        DataGridViewTextBoxColumn1125.HeaderText = UiStrings.Grid.HeaderText08
        DataGridViewTextBoxColumn1125.MinimumWidth = 8
        DataGridViewTextBoxColumn1125.Name = UiStrings.Grid.TextColumn1125Name
        DataGridViewTextBoxColumn1125.Width = 150
        '
        'DataGridViewTextBoxColumn1126
        '
        DataGridViewTextBoxColumn1126.HeaderText = UiStrings.Grid.HeaderText09
        DataGridViewTextBoxColumn1126.MinimumWidth = 8
        DataGridViewTextBoxColumn1126.Name = UiStrings.Grid.TextColumn1126Name
        DataGridViewTextBoxColumn1126.Width = 50
        '
        'DataGridViewTextBoxColumn1127
        '
        DataGridViewTextBoxColumn1127.HeaderText = UiStrings.Grid.HeaderText10
        DataGridViewTextBoxColumn1127.MinimumWidth = 8
        DataGridViewTextBoxColumn1127.Name = UiStrings.Grid.TextColumn1127Name
        DataGridViewTextBoxColumn1127.Width = 50
        '
        'DataGridViewTextBoxColumn1128
        '
        DataGridViewTextBoxColumn1128.HeaderText = UiStrings.Grid.HeaderText11
        DataGridViewTextBoxColumn1128.MinimumWidth = 8
        DataGridViewTextBoxColumn1128.Name = UiStrings.Grid.TextColumn1128Name
        DataGridViewTextBoxColumn1128.Width = 50
        '
        'DataGridViewCheckBoxColumn231
        '
        DataGridViewCheckBoxColumn231.HeaderText = UiStrings.Grid.HeaderText01
        DataGridViewCheckBoxColumn231.MinimumWidth = 8
        DataGridViewCheckBoxColumn231.Name = UiStrings.Grid.CheckColumn231Name
        DataGridViewCheckBoxColumn231.Width = 50
        '
        'DataGridViewTextBoxColumn1129
        '
        DataGridViewTextBoxColumn1129.HeaderText = UiStrings.Grid.HeaderText02
        DataGridViewTextBoxColumn1129.MinimumWidth = 8
        DataGridViewTextBoxColumn1129.Name = UiStrings.Grid.TextColumn1129Name
        DataGridViewTextBoxColumn1129.Width = 150
        '
        'DataGridViewTextBoxColumn1130
        '
        DataGridViewTextBoxColumn1130.HeaderText = UiStrings.Grid.HeaderText12
        DataGridViewTextBoxColumn1130.MinimumWidth = 8
        DataGridViewTextBoxColumn1130.Name = UiStrings.Grid.TextColumn1130Name
        DataGridViewTextBoxColumn1130.Width = 150
        '
        'DataGridViewTextBoxColumn1131
        '
        DataGridViewTextBoxColumn1131.HeaderText = UiStrings.Grid.HeaderText13
        DataGridViewTextBoxColumn1131.MinimumWidth = 8
        DataGridViewTextBoxColumn1131.Name = UiStrings.Grid.TextColumn1131Name
        DataGridViewTextBoxColumn1131.Width = 150
        '
        'DataGridViewTextBoxColumn1132
        '
        DataGridViewTextBoxColumn1132.HeaderText = UiStrings.Grid.HeaderText14
        DataGridViewTextBoxColumn1132.MinimumWidth = 8
        DataGridViewTextBoxColumn1132.Name = UiStrings.Grid.TextColumn1132Name
        DataGridViewTextBoxColumn1132.Width = 150
        '
        'DataGridViewCheckBoxColumn232
        '
        DataGridViewCheckBoxColumn232.HeaderText = UiStrings.Grid.HeaderText05
        DataGridViewCheckBoxColumn232.MinimumWidth = 8
        DataGridViewCheckBoxColumn232.Name = UiStrings.Grid.CheckColumn232Name
        DataGridViewCheckBoxColumn232.Width = 150
        '
        'DataGridViewTextBoxColumn1133
        '
        DataGridViewTextBoxColumn1133.HeaderText = UiStrings.Grid.HeaderText07
        DataGridViewTextBoxColumn1133.MinimumWidth = 8
        DataGridViewTextBoxColumn1133.Name = UiStrings.Grid.TextColumn1133Name
        DataGridViewTextBoxColumn1133.Width = 150
        '
        'DataGridViewTextBoxColumn1134
        '
        DataGridViewTextBoxColumn1134.HeaderText = UiStrings.Grid.HeaderText08
        DataGridViewTextBoxColumn1134.MinimumWidth = 8
        DataGridViewTextBoxColumn1134.Name = UiStrings.Grid.TextColumn1134Name
        DataGridViewTextBoxColumn1134.Width = 150
        '
        'DataGridViewTextBoxColumn1135
        '
        DataGridViewTextBoxColumn1135.HeaderText = UiStrings.Grid.HeaderText09
        DataGridViewTextBoxColumn1135.MinimumWidth = 8
        DataGridViewTextBoxColumn1135.Name = UiStrings.Grid.TextColumn1135Name
        DataGridViewTextBoxColumn1135.Width = 50
        '
        'DataGridViewTextBoxColumn1136
        '
        DataGridViewTextBoxColumn1136.HeaderText = UiStrings.Grid.HeaderText10
        DataGridViewTextBoxColumn1136.MinimumWidth = 8
        DataGridViewTextBoxColumn1136.Name = UiStrings.Grid.TextColumn1136Name
        DataGridViewTextBoxColumn1136.Width = 50
        '
        'DataGridViewTextBoxColumn1137
        '
        DataGridViewTextBoxColumn1137.HeaderText = UiStrings.Grid.HeaderText11
        DataGridViewTextBoxColumn1137.MinimumWidth = 8
        DataGridViewTextBoxColumn1137.Name = UiStrings.Grid.TextColumn1137Name
        DataGridViewTextBoxColumn1137.Width = 50
        '
        'DataGridViewCheckBoxColumn233
        '
        DataGridViewCheckBoxColumn233.HeaderText = UiStrings.Grid.HeaderText01
        DataGridViewCheckBoxColumn233.MinimumWidth = 8
        DataGridViewCheckBoxColumn233.Name = UiStrings.Grid.CheckColumn233Name
        DataGridViewCheckBoxColumn233.Width = 50
        '
        'DataGridViewTextBoxColumn1138
        '
        DataGridViewTextBoxColumn1138.HeaderText = UiStrings.Grid.HeaderText02
        DataGridViewTextBoxColumn1138.MinimumWidth = 8
        DataGridViewTextBoxColumn1138.Name = UiStrings.Grid.TextColumn1138Name
        DataGridViewTextBoxColumn1138.Width = 150
        '
        'DataGridViewTextBoxColumn1139
        '
        DataGridViewTextBoxColumn1139.HeaderText = UiStrings.Grid.HeaderText12
        DataGridViewTextBoxColumn1139.MinimumWidth = 8
        DataGridViewTextBoxColumn1139.Name = UiStrings.Grid.TextColumn1139Name
        DataGridViewTextBoxColumn1139.Width = 150
        '
        'DataGridViewTextBoxColumn1140
        '
        DataGridViewTextBoxColumn1140.HeaderText = UiStrings.Grid.HeaderText13
        DataGridViewTextBoxColumn1140.MinimumWidth = 8
        DataGridViewTextBoxColumn1140.Name = UiStrings.Grid.TextColumn1140Name
        DataGridViewTextBoxColumn1140.Width = 150
        '
        'DataGridViewTextBoxColumn1141
        '
        DataGridViewTextBoxColumn1141.HeaderText = UiStrings.Grid.HeaderText14
        DataGridViewTextBoxColumn1141.MinimumWidth = 8
        DataGridViewTextBoxColumn1141.Name = UiStrings.Grid.TextColumn1141Name
        DataGridViewTextBoxColumn1141.Width = 150
        '
        'DataGridViewCheckBoxColumn234
        '
        DataGridViewCheckBoxColumn234.HeaderText = UiStrings.Grid.HeaderText05
        DataGridViewCheckBoxColumn234.MinimumWidth = 8
        DataGridViewCheckBoxColumn234.Name = UiStrings.Grid.CheckColumn234Name
        DataGridViewCheckBoxColumn234.Width = 150
        '
        'DataGridViewTextBoxColumn1142
        '
        DataGridViewTextBoxColumn1142.HeaderText = UiStrings.Grid.HeaderText07
        DataGridViewTextBoxColumn1142.MinimumWidth = 8
        DataGridViewTextBoxColumn1142.Name = UiStrings.Grid.TextColumn1142Name
        DataGridViewTextBoxColumn1142.Width = 150
        '
        'DataGridViewTextBoxColumn1143
        '
        DataGridViewTextBoxColumn1143.HeaderText = UiStrings.Grid.HeaderText08
        DataGridViewTextBoxColumn1143.MinimumWidth = 8
        DataGridViewTextBoxColumn1143.Name = UiStrings.Grid.TextColumn1143Name
        DataGridViewTextBoxColumn1143.Width = 150
        '
        'DataGridViewTextBoxColumn1144
        '
        DataGridViewTextBoxColumn1144.HeaderText = UiStrings.Grid.HeaderText09
        DataGridViewTextBoxColumn1144.MinimumWidth = 8
        DataGridViewTextBoxColumn1144.Name = UiStrings.Grid.TextColumn1144Name
        DataGridViewTextBoxColumn1144.Width = 50
        '
        'DataGridViewTextBoxColumn1145
        '
        DataGridViewTextBoxColumn1145.HeaderText = UiStrings.Grid.HeaderText10
        DataGridViewTextBoxColumn1145.MinimumWidth = 8
        DataGridViewTextBoxColumn1145.Name = UiStrings.Grid.TextColumn1145Name
        DataGridViewTextBoxColumn1145.Width = 50
        '
        'DataGridViewTextBoxColumn1146
        '
        DataGridViewTextBoxColumn1146.HeaderText = UiStrings.Grid.HeaderText11
        DataGridViewTextBoxColumn1146.MinimumWidth = 8
        DataGridViewTextBoxColumn1146.Name = UiStrings.Grid.TextColumn1146Name
        DataGridViewTextBoxColumn1146.Width = 50
        '
        'DataGridViewCheckBoxColumn235
        '
        DataGridViewCheckBoxColumn235.HeaderText = UiStrings.Grid.HeaderText01
        DataGridViewCheckBoxColumn235.MinimumWidth = 8
        DataGridViewCheckBoxColumn235.Name = UiStrings.Grid.CheckColumn235Name
        DataGridViewCheckBoxColumn235.Width = 50
        '
        'DataGridViewTextBoxColumn1147
        '
        DataGridViewTextBoxColumn1147.HeaderText = UiStrings.Grid.HeaderText02
        DataGridViewTextBoxColumn1147.MinimumWidth = 8
        DataGridViewTextBoxColumn1147.Name = UiStrings.Grid.TextColumn1147Name
        DataGridViewTextBoxColumn1147.Width = 150
        '
        'DataGridViewTextBoxColumn1148
        '
        DataGridViewTextBoxColumn1148.HeaderText = UiStrings.Grid.HeaderText12
        DataGridViewTextBoxColumn1148.MinimumWidth = 8
        DataGridViewTextBoxColumn1148.Name = UiStrings.Grid.TextColumn1148Name
        DataGridViewTextBoxColumn1148.Width = 150
        '
        'DataGridViewTextBoxColumn1149
        '
        DataGridViewTextBoxColumn1149.HeaderText = UiStrings.Grid.HeaderText13
        DataGridViewTextBoxColumn1149.MinimumWidth = 8
        DataGridViewTextBoxColumn1149.Name = UiStrings.Grid.TextColumn1149Name
        DataGridViewTextBoxColumn1149.Width = 150
        '
        'DataGridViewTextBoxColumn1150
        '
        DataGridViewTextBoxColumn1150.HeaderText = UiStrings.Grid.HeaderText14
        DataGridViewTextBoxColumn1150.MinimumWidth = 8
        DataGridViewTextBoxColumn1150.Name = UiStrings.Grid.TextColumn1150Name
        DataGridViewTextBoxColumn1150.Width = 150
        '
        'DataGridViewCheckBoxColumn236
        '
        DataGridViewCheckBoxColumn236.HeaderText = UiStrings.Grid.HeaderText05
        DataGridViewCheckBoxColumn236.MinimumWidth = 8
        DataGridViewCheckBoxColumn236.Name = UiStrings.Grid.CheckColumn236Name
        DataGridViewCheckBoxColumn236.Width = 150
        '
        'DataGridViewTextBoxColumn1151
        '
        DataGridViewTextBoxColumn1151.HeaderText = UiStrings.Grid.HeaderText07
        DataGridViewTextBoxColumn1151.MinimumWidth = 8
        DataGridViewTextBoxColumn1151.Name = UiStrings.Grid.TextColumn1151Name
        DataGridViewTextBoxColumn1151.Width = 150
        '
        'DataGridViewTextBoxColumn1152
        '
        DataGridViewTextBoxColumn1152.HeaderText = UiStrings.Grid.HeaderText08
        DataGridViewTextBoxColumn1152.MinimumWidth = 8
        DataGridViewTextBoxColumn1152.Name = UiStrings.Grid.TextColumn1152Name
        DataGridViewTextBoxColumn1152.Width = 150
        '
        'DataGridViewTextBoxColumn1153
        '
        DataGridViewTextBoxColumn1153.HeaderText = UiStrings.Grid.HeaderText09
        DataGridViewTextBoxColumn1153.MinimumWidth = 8
        DataGridViewTextBoxColumn1153.Name = UiStrings.Grid.TextColumn1153Name
        DataGridViewTextBoxColumn1153.Width = 50
        '
        'DataGridViewTextBoxColumn1154
        '
        DataGridViewTextBoxColumn1154.HeaderText = UiStrings.Grid.HeaderText10
        DataGridViewTextBoxColumn1154.MinimumWidth = 8
        DataGridViewTextBoxColumn1154.Name = UiStrings.Grid.TextColumn1154Name
        DataGridViewTextBoxColumn1154.Width = 50
        '
        'DataGridViewTextBoxColumn1155
        '
        DataGridViewTextBoxColumn1155.HeaderText = UiStrings.Grid.HeaderText11
        DataGridViewTextBoxColumn1155.MinimumWidth = 8
        DataGridViewTextBoxColumn1155.Name = UiStrings.Grid.TextColumn1155Name
        DataGridViewTextBoxColumn1155.Width = 50
        '
        'DataGridViewCheckBoxColumn237
        '
        DataGridViewCheckBoxColumn237.HeaderText = UiStrings.Grid.HeaderText01
        DataGridViewCheckBoxColumn237.MinimumWidth = 8
        DataGridViewCheckBoxColumn237.Name = UiStrings.Grid.CheckColumn237Name
        DataGridViewCheckBoxColumn237.Width = 50
        '
        'DataGridViewTextBoxColumn1156
        '
        DataGridViewTextBoxColumn1156.HeaderText = UiStrings.Grid.HeaderText02
        DataGridViewTextBoxColumn1156.MinimumWidth = 8
        DataGridViewTextBoxColumn1156.Name = UiStrings.Grid.TextColumn1156Name
        DataGridViewTextBoxColumn1156.Width = 150
        '
        'DataGridViewTextBoxColumn1157
        '
        DataGridViewTextBoxColumn1157.HeaderText = UiStrings.Grid.HeaderText12
        DataGridViewTextBoxColumn1157.MinimumWidth = 8
        DataGridViewTextBoxColumn1157.Name = UiStrings.Grid.TextColumn1157Name
        DataGridViewTextBoxColumn1157.Width = 150
        '
        'DataGridViewTextBoxColumn1158
        '
        DataGridViewTextBoxColumn1158.HeaderText = UiStrings.Grid.HeaderText13
        DataGridViewTextBoxColumn1158.MinimumWidth = 8
        DataGridViewTextBoxColumn1158.Name = UiStrings.Grid.TextColumn1158Name
        DataGridViewTextBoxColumn1158.Width = 150
        '
        'DataGridViewTextBoxColumn1159
        '
        DataGridViewTextBoxColumn1159.HeaderText = UiStrings.Grid.HeaderText14
        DataGridViewTextBoxColumn1159.MinimumWidth = 8
        DataGridViewTextBoxColumn1159.Name = UiStrings.Grid.TextColumn1159Name
        DataGridViewTextBoxColumn1159.Width = 150
        '
        'DataGridViewCheckBoxColumn238
        '
        DataGridViewCheckBoxColumn238.HeaderText = UiStrings.Grid.HeaderText05
        DataGridViewCheckBoxColumn238.MinimumWidth = 8
        DataGridViewCheckBoxColumn238.Name = UiStrings.Grid.CheckColumn238Name
        DataGridViewCheckBoxColumn238.Width = 150
        '
        'DataGridViewTextBoxColumn1160
        '
        DataGridViewTextBoxColumn1160.HeaderText = UiStrings.Grid.HeaderText07
        DataGridViewTextBoxColumn1160.MinimumWidth = 8
        DataGridViewTextBoxColumn1160.Name = UiStrings.Grid.TextColumn1160Name
        DataGridViewTextBoxColumn1160.Width = 150
        '
        'DataGridViewTextBoxColumn1161
        '
        DataGridViewTextBoxColumn1161.HeaderText = UiStrings.Grid.HeaderText08
        DataGridViewTextBoxColumn1161.MinimumWidth = 8
        DataGridViewTextBoxColumn1161.Name = UiStrings.Grid.TextColumn1161Name
        DataGridViewTextBoxColumn1161.Width = 150
        '
        'DataGridViewTextBoxColumn1162
        '
        DataGridViewTextBoxColumn1162.HeaderText = UiStrings.Grid.HeaderText09
        DataGridViewTextBoxColumn1162.MinimumWidth = 8
        DataGridViewTextBoxColumn1162.Name = UiStrings.Grid.TextColumn1162Name
        DataGridViewTextBoxColumn1162.Width = 50
        '
        'DataGridViewTextBoxColumn1163
        '
        DataGridViewTextBoxColumn1163.HeaderText = UiStrings.Grid.HeaderText10
        DataGridViewTextBoxColumn1163.MinimumWidth = 8
        DataGridViewTextBoxColumn1163.Name = UiStrings.Grid.TextColumn1163Name
        DataGridViewTextBoxColumn1163.Width = 50
        '
        'DataGridViewTextBoxColumn1164
        '
        DataGridViewTextBoxColumn1164.HeaderText = UiStrings.Grid.HeaderText11
        DataGridViewTextBoxColumn1164.MinimumWidth = 8
        DataGridViewTextBoxColumn1164.Name = UiStrings.Grid.TextColumn1164Name
        DataGridViewTextBoxColumn1164.Width = 50
        '
        'DataGridViewCheckBoxColumn239
        '
        DataGridViewCheckBoxColumn239.HeaderText = UiStrings.Grid.HeaderText01
        DataGridViewCheckBoxColumn239.MinimumWidth = 8
        DataGridViewCheckBoxColumn239.Name = UiStrings.Grid.CheckColumn239Name
        DataGridViewCheckBoxColumn239.Width = 50
        '
        'DataGridViewTextBoxColumn1165
        '
        DataGridViewTextBoxColumn1165.HeaderText = UiStrings.Grid.HeaderText02
        DataGridViewTextBoxColumn1165.MinimumWidth = 8
        DataGridViewTextBoxColumn1165.Name = UiStrings.Grid.TextColumn1165Name
        DataGridViewTextBoxColumn1165.Width = 150
        '
        'DataGridViewTextBoxColumn1166
        '
        DataGridViewTextBoxColumn1166.HeaderText = UiStrings.Grid.HeaderText12
        DataGridViewTextBoxColumn1166.MinimumWidth = 8
        DataGridViewTextBoxColumn1166.Name = UiStrings.Grid.TextColumn1166Name
        DataGridViewTextBoxColumn1166.Width = 150
        '
        'DataGridViewTextBoxColumn1167
        '
        DataGridViewTextBoxColumn1167.HeaderText = UiStrings.Grid.HeaderText13
        DataGridViewTextBoxColumn1167.MinimumWidth = 8
        DataGridViewTextBoxColumn1167.Name = UiStrings.Grid.TextColumn1167Name
        DataGridViewTextBoxColumn1167.Width = 150
        '
        'DataGridViewTextBoxColumn1168
        '
        DataGridViewTextBoxColumn1168.HeaderText = UiStrings.Grid.HeaderText14
        DataGridViewTextBoxColumn1168.MinimumWidth = 8
        DataGridViewTextBoxColumn1168.Name = UiStrings.Grid.TextColumn1168Name
        DataGridViewTextBoxColumn1168.Width = 150
        '
        'DataGridViewCheckBoxColumn240
        '
        DataGridViewCheckBoxColumn240.HeaderText = UiStrings.Grid.HeaderText05
        DataGridViewCheckBoxColumn240.MinimumWidth = 8
        DataGridViewCheckBoxColumn240.Name = UiStrings.Grid.CheckColumn240Name
        DataGridViewCheckBoxColumn240.Width = 150
        '
        'DataGridViewTextBoxColumn1169
        '
        DataGridViewTextBoxColumn1169.HeaderText = UiStrings.Grid.HeaderText07
        DataGridViewTextBoxColumn1169.MinimumWidth = 8
        DataGridViewTextBoxColumn1169.Name = UiStrings.Grid.TextColumn1169Name
        DataGridViewTextBoxColumn1169.Width = 150
        '
        'DataGridViewTextBoxColumn1170
        '
        DataGridViewTextBoxColumn1170.HeaderText = UiStrings.Grid.HeaderText08
        DataGridViewTextBoxColumn1170.MinimumWidth = 8
        DataGridViewTextBoxColumn1170.Name = UiStrings.Grid.TextColumn1170Name
        DataGridViewTextBoxColumn1170.Width = 150
        '
        'DataGridViewTextBoxColumn1171
        '
        DataGridViewTextBoxColumn1171.HeaderText = UiStrings.Grid.HeaderText09
        DataGridViewTextBoxColumn1171.MinimumWidth = 8
        DataGridViewTextBoxColumn1171.Name = UiStrings.Grid.TextColumn1171Name
        DataGridViewTextBoxColumn1171.Width = 50
        '
        'DataGridViewTextBoxColumn1172
        '
        DataGridViewTextBoxColumn1172.HeaderText = UiStrings.Grid.HeaderText10
        DataGridViewTextBoxColumn1172.MinimumWidth = 8
        DataGridViewTextBoxColumn1172.Name = UiStrings.Grid.TextColumn1172Name
        DataGridViewTextBoxColumn1172.Width = 50
        '
        'DataGridViewTextBoxColumn1173
        '
        DataGridViewTextBoxColumn1173.HeaderText = UiStrings.Grid.HeaderText11
        DataGridViewTextBoxColumn1173.MinimumWidth = 8
        DataGridViewTextBoxColumn1173.Name = UiStrings.Grid.TextColumn1173Name
        DataGridViewTextBoxColumn1173.Width = 50
        '
        'DataGridViewCheckBoxColumn241
        '
        DataGridViewCheckBoxColumn241.HeaderText = UiStrings.Grid.HeaderText01
        DataGridViewCheckBoxColumn241.MinimumWidth = 8
        DataGridViewCheckBoxColumn241.Name = UiStrings.Grid.CheckColumn241Name
        DataGridViewCheckBoxColumn241.Width = 50
        '
        'DataGridViewTextBoxColumn1174
        '
        DataGridViewTextBoxColumn1174.HeaderText = UiStrings.Grid.HeaderText02
        DataGridViewTextBoxColumn1174.MinimumWidth = 8
        DataGridViewTextBoxColumn1174.Name = UiStrings.Grid.TextColumn1174Name
        DataGridViewTextBoxColumn1174.Width = 150
        '
        'DataGridViewTextBoxColumn1175
        '
        DataGridViewTextBoxColumn1175.HeaderText = UiStrings.Grid.HeaderText12
        DataGridViewTextBoxColumn1175.MinimumWidth = 8
        DataGridViewTextBoxColumn1175.Name = UiStrings.Grid.TextColumn1175Name
        DataGridViewTextBoxColumn1175.Width = 150
        '
        'DataGridViewTextBoxColumn1176
        '
        DataGridViewTextBoxColumn1176.HeaderText = UiStrings.Grid.HeaderText13
        DataGridViewTextBoxColumn1176.MinimumWidth = 8
        DataGridViewTextBoxColumn1176.Name = UiStrings.Grid.TextColumn1176Name
        DataGridViewTextBoxColumn1176.Width = 150
        '
        'DataGridViewTextBoxColumn1177
        '
        DataGridViewTextBoxColumn1177.HeaderText = UiStrings.Grid.HeaderText14
        DataGridViewTextBoxColumn1177.MinimumWidth = 8
        DataGridViewTextBoxColumn1177.Name = UiStrings.Grid.TextColumn1177Name
        DataGridViewTextBoxColumn1177.Width = 150
        '
        'DataGridViewCheckBoxColumn242
        '
        DataGridViewCheckBoxColumn242.HeaderText = UiStrings.Grid.HeaderText05
        DataGridViewCheckBoxColumn242.MinimumWidth = 8
        DataGridViewCheckBoxColumn242.Name = UiStrings.Grid.CheckColumn242Name
        DataGridViewCheckBoxColumn242.Width = 150
        '
        'DataGridViewTextBoxColumn1178
        '
        DataGridViewTextBoxColumn1178.HeaderText = UiStrings.Grid.HeaderText07
        DataGridViewTextBoxColumn1178.MinimumWidth = 8
        DataGridViewTextBoxColumn1178.Name = UiStrings.Grid.TextColumn1178Name
        DataGridViewTextBoxColumn1178.Width = 150
        '
        'DataGridViewTextBoxColumn1179
        '
        DataGridViewTextBoxColumn1179.HeaderText = UiStrings.Grid.HeaderText08
        DataGridViewTextBoxColumn1179.MinimumWidth = 8
        DataGridViewTextBoxColumn1179.Name = UiStrings.Grid.TextColumn1179Name
        DataGridViewTextBoxColumn1179.Width = 150
        '
        'DataGridViewTextBoxColumn1180
        '
        DataGridViewTextBoxColumn1180.HeaderText = UiStrings.Grid.HeaderText09
        DataGridViewTextBoxColumn1180.MinimumWidth = 8
        DataGridViewTextBoxColumn1180.Name = UiStrings.Grid.TextColumn1180Name
        DataGridViewTextBoxColumn1180.Width = 50
        '
        'DataGridViewTextBoxColumn1181
        '
        DataGridViewTextBoxColumn1181.HeaderText = UiStrings.Grid.HeaderText10
        DataGridViewTextBoxColumn1181.MinimumWidth = 8
        DataGridViewTextBoxColumn1181.Name = UiStrings.Grid.TextColumn1181Name
        DataGridViewTextBoxColumn1181.Width = 50
        '
        'DataGridViewTextBoxColumn1182
        '
        DataGridViewTextBoxColumn1182.HeaderText = UiStrings.Grid.HeaderText11
        DataGridViewTextBoxColumn1182.MinimumWidth = 8
        DataGridViewTextBoxColumn1182.Name = UiStrings.Grid.TextColumn1182Name
        DataGridViewTextBoxColumn1182.Width = 50
        '
        'DataGridViewCheckBoxColumn243
        '
        DataGridViewCheckBoxColumn243.HeaderText = UiStrings.Grid.HeaderText01
        DataGridViewCheckBoxColumn243.MinimumWidth = 8
        DataGridViewCheckBoxColumn243.Name = UiStrings.Grid.CheckColumn243Name
        DataGridViewCheckBoxColumn243.Width = 50
        '
        'DataGridViewTextBoxColumn1183
        '
        DataGridViewTextBoxColumn1183.HeaderText = UiStrings.Grid.HeaderText02
        DataGridViewTextBoxColumn1183.MinimumWidth = 8
        DataGridViewTextBoxColumn1183.Name = UiStrings.Grid.TextColumn1183Name
        DataGridViewTextBoxColumn1183.Width = 150
        '
        'DataGridViewTextBoxColumn1184
        '
        DataGridViewTextBoxColumn1184.HeaderText = UiStrings.Grid.HeaderText12
        DataGridViewTextBoxColumn1184.MinimumWidth = 8
        DataGridViewTextBoxColumn1184.Name = UiStrings.Grid.TextColumn1184Name
        DataGridViewTextBoxColumn1184.Width = 150
        '
        'DataGridViewTextBoxColumn1185
        '
        DataGridViewTextBoxColumn1185.HeaderText = UiStrings.Grid.HeaderText13
        DataGridViewTextBoxColumn1185.MinimumWidth = 8
        DataGridViewTextBoxColumn1185.Name = UiStrings.Grid.TextColumn1185Name
        DataGridViewTextBoxColumn1185.Width = 150
        '
        'DataGridViewTextBoxColumn1186
        '
        DataGridViewTextBoxColumn1186.HeaderText = UiStrings.Grid.HeaderText14
        DataGridViewTextBoxColumn1186.MinimumWidth = 8
        DataGridViewTextBoxColumn1186.Name = UiStrings.Grid.TextColumn1186Name
        DataGridViewTextBoxColumn1186.Width = 150
        '
        'DataGridViewCheckBoxColumn244
        '
        DataGridViewCheckBoxColumn244.HeaderText = UiStrings.Grid.HeaderText05
        DataGridViewCheckBoxColumn244.MinimumWidth = 8
        DataGridViewCheckBoxColumn244.Name = UiStrings.Grid.CheckColumn244Name
        DataGridViewCheckBoxColumn244.Width = 150
        '
        'DataGridViewTextBoxColumn1187
        '
        DataGridViewTextBoxColumn1187.HeaderText = UiStrings.Grid.HeaderText07
        DataGridViewTextBoxColumn1187.MinimumWidth = 8
        DataGridViewTextBoxColumn1187.Name = UiStrings.Grid.TextColumn1187Name
        DataGridViewTextBoxColumn1187.Width = 150
        '
        'DataGridViewTextBoxColumn1188
        '
        DataGridViewTextBoxColumn1188.HeaderText = UiStrings.Grid.HeaderText08
        DataGridViewTextBoxColumn1188.MinimumWidth = 8
        DataGridViewTextBoxColumn1188.Name = UiStrings.Grid.TextColumn1188Name
        DataGridViewTextBoxColumn1188.Width = 150
        '
        'DataGridViewTextBoxColumn1189
        '
        DataGridViewTextBoxColumn1189.HeaderText = UiStrings.Grid.HeaderText09
        DataGridViewTextBoxColumn1189.MinimumWidth = 8
        DataGridViewTextBoxColumn1189.Name = UiStrings.Grid.TextColumn1189Name
        DataGridViewTextBoxColumn1189.Width = 50
        '
        'DataGridViewTextBoxColumn1190
        '
        DataGridViewTextBoxColumn1190.HeaderText = UiStrings.Grid.HeaderText10
        DataGridViewTextBoxColumn1190.MinimumWidth = 8
        DataGridViewTextBoxColumn1190.Name = UiStrings.Grid.TextColumn1190Name
        DataGridViewTextBoxColumn1190.Width = 50
        '
        'DataGridViewTextBoxColumn1191
        '
        DataGridViewTextBoxColumn1191.HeaderText = UiStrings.Grid.HeaderText11
        DataGridViewTextBoxColumn1191.MinimumWidth = 8
        DataGridViewTextBoxColumn1191.Name = UiStrings.Grid.TextColumn1191Name
        DataGridViewTextBoxColumn1191.Width = 50
        '
        'DataGridViewCheckBoxColumn245
        '
        DataGridViewCheckBoxColumn245.HeaderText = UiStrings.Grid.HeaderText01
        DataGridViewCheckBoxColumn245.MinimumWidth = 8
        DataGridViewCheckBoxColumn245.Name = UiStrings.Grid.CheckColumn245Name
        DataGridViewCheckBoxColumn245.Width = 50
        '
        'DataGridViewTextBoxColumn1192
        '
        DataGridViewTextBoxColumn1192.HeaderText = UiStrings.Grid.HeaderText02
        DataGridViewTextBoxColumn1192.MinimumWidth = 8
        DataGridViewTextBoxColumn1192.Name = UiStrings.Grid.TextColumn1192Name
        DataGridViewTextBoxColumn1192.Width = 150
        '
        'DataGridViewTextBoxColumn1193
        '
        DataGridViewTextBoxColumn1193.HeaderText = UiStrings.Grid.HeaderText12
        DataGridViewTextBoxColumn1193.MinimumWidth = 8
        DataGridViewTextBoxColumn1193.Name = UiStrings.Grid.TextColumn1193Name
        DataGridViewTextBoxColumn1193.Width = 150
        '
        'DataGridViewTextBoxColumn1194
        '
        DataGridViewTextBoxColumn1194.HeaderText = UiStrings.Grid.HeaderText13
        DataGridViewTextBoxColumn1194.MinimumWidth = 8
        DataGridViewTextBoxColumn1194.Name = UiStrings.Grid.TextColumn1194Name
        DataGridViewTextBoxColumn1194.Width = 150
        '
        'DataGridViewTextBoxColumn1195
        '
        DataGridViewTextBoxColumn1195.HeaderText = UiStrings.Grid.HeaderText14
        DataGridViewTextBoxColumn1195.MinimumWidth = 8
        DataGridViewTextBoxColumn1195.Name = UiStrings.Grid.TextColumn1195Name
        DataGridViewTextBoxColumn1195.Width = 150
        '
        'DataGridViewCheckBoxColumn246
        '
        DataGridViewCheckBoxColumn246.HeaderText = UiStrings.Grid.HeaderText05
        DataGridViewCheckBoxColumn246.MinimumWidth = 8
        DataGridViewCheckBoxColumn246.Name = UiStrings.Grid.CheckColumn246Name
        DataGridViewCheckBoxColumn246.Width = 150
        '
        'DataGridViewTextBoxColumn1196
        '
        DataGridViewTextBoxColumn1196.HeaderText = UiStrings.Grid.HeaderText07
        DataGridViewTextBoxColumn1196.MinimumWidth = 8
        DataGridViewTextBoxColumn1196.Name = UiStrings.Grid.TextColumn1196Name
        DataGridViewTextBoxColumn1196.Width = 150
        '
        'DataGridViewTextBoxColumn1197
        '
        DataGridViewTextBoxColumn1197.HeaderText = UiStrings.Grid.HeaderText08
        DataGridViewTextBoxColumn1197.MinimumWidth = 8
        DataGridViewTextBoxColumn1197.Name = UiStrings.Grid.TextColumn1197Name
        DataGridViewTextBoxColumn1197.Width = 150
        '
        'DataGridViewTextBoxColumn1198
        '
        DataGridViewTextBoxColumn1198.HeaderText = UiStrings.Grid.HeaderText09
        DataGridViewTextBoxColumn1198.MinimumWidth = 8
        DataGridViewTextBoxColumn1198.Name = UiStrings.Grid.TextColumn1198Name
        DataGridViewTextBoxColumn1198.Width = 50
        '
        'DataGridViewTextBoxColumn1199
        '
        DataGridViewTextBoxColumn1199.HeaderText = UiStrings.Grid.HeaderText10
        DataGridViewTextBoxColumn1199.MinimumWidth = 8
        DataGridViewTextBoxColumn1199.Name = UiStrings.Grid.TextColumn1199Name
        DataGridViewTextBoxColumn1199.Width = 50
        '
        'DataGridViewTextBoxColumn1200
        '
        DataGridViewTextBoxColumn1200.HeaderText = UiStrings.Grid.HeaderText11
        DataGridViewTextBoxColumn1200.MinimumWidth = 8
        DataGridViewTextBoxColumn1200.Name = UiStrings.Grid.TextColumn1200Name
        DataGridViewTextBoxColumn1200.Width = 50
        '
        'DataGridViewCheckBoxColumn247
        '
        DataGridViewCheckBoxColumn247.HeaderText = UiStrings.Grid.HeaderText01
        DataGridViewCheckBoxColumn247.MinimumWidth = 8
        DataGridViewCheckBoxColumn247.Name = UiStrings.Grid.CheckColumn247Name
        DataGridViewCheckBoxColumn247.Width = 50
        '
        'DataGridViewTextBoxColumn1201
        '
        DataGridViewTextBoxColumn1201.HeaderText = UiStrings.Grid.HeaderText02
        DataGridViewTextBoxColumn1201.MinimumWidth = 8
        DataGridViewTextBoxColumn1201.Name = UiStrings.Grid.TextColumn1201Name
        DataGridViewTextBoxColumn1201.Width = 150
        '
        'DataGridViewTextBoxColumn1202
        '
        DataGridViewTextBoxColumn1202.HeaderText = UiStrings.Grid.HeaderText12
        DataGridViewTextBoxColumn1202.MinimumWidth = 8
        DataGridViewTextBoxColumn1202.Name = UiStrings.Grid.TextColumn1202Name
        DataGridViewTextBoxColumn1202.Width = 150
        '
        'DataGridViewTextBoxColumn1203
        '
        DataGridViewTextBoxColumn1203.HeaderText = UiStrings.Grid.HeaderText13
        DataGridViewTextBoxColumn1203.MinimumWidth = 8
        DataGridViewTextBoxColumn1203.Name = UiStrings.Grid.TextColumn1203Name
        DataGridViewTextBoxColumn1203.Width = 150
        '
        'DataGridViewTextBoxColumn1204
        '
        DataGridViewTextBoxColumn1204.HeaderText = UiStrings.Grid.HeaderText14
        DataGridViewTextBoxColumn1204.MinimumWidth = 8
        DataGridViewTextBoxColumn1204.Name = UiStrings.Grid.TextColumn1204Name
        DataGridViewTextBoxColumn1204.Width = 150
        '
        'DataGridViewCheckBoxColumn248
        '
        DataGridViewCheckBoxColumn248.HeaderText = UiStrings.Grid.HeaderText05
        DataGridViewCheckBoxColumn248.MinimumWidth = 8
        DataGridViewCheckBoxColumn248.Name = UiStrings.Grid.CheckColumn248Name
        DataGridViewCheckBoxColumn248.Width = 150
        '
        'DataGridViewTextBoxColumn1205
        '
        DataGridViewTextBoxColumn1205.HeaderText = UiStrings.Grid.HeaderText07
        DataGridViewTextBoxColumn1205.MinimumWidth = 8
        DataGridViewTextBoxColumn1205.Name = UiStrings.Grid.TextColumn1205Name
        DataGridViewTextBoxColumn1205.Width = 150
        '
        'DataGridViewTextBoxColumn1206
        '
        DataGridViewTextBoxColumn1206.HeaderText = UiStrings.Grid.HeaderText08
        DataGridViewTextBoxColumn1206.MinimumWidth = 8
        DataGridViewTextBoxColumn1206.Name = UiStrings.Grid.TextColumn1206Name
        DataGridViewTextBoxColumn1206.Width = 150
        '
        'DataGridViewTextBoxColumn1207
        '
        DataGridViewTextBoxColumn1207.HeaderText = UiStrings.Grid.HeaderText09
        DataGridViewTextBoxColumn1207.MinimumWidth = 8
        DataGridViewTextBoxColumn1207.Name = UiStrings.Grid.TextColumn1207Name
        DataGridViewTextBoxColumn1207.Width = 50
        '
        'DataGridViewTextBoxColumn1208
        '
        DataGridViewTextBoxColumn1208.HeaderText = UiStrings.Grid.HeaderText10
        DataGridViewTextBoxColumn1208.MinimumWidth = 8
        DataGridViewTextBoxColumn1208.Name = UiStrings.Grid.TextColumn1208Name
        DataGridViewTextBoxColumn1208.Width = 50
        '
        'DataGridViewTextBoxColumn1209
        '
        DataGridViewTextBoxColumn1209.HeaderText = UiStrings.Grid.HeaderText11
        DataGridViewTextBoxColumn1209.MinimumWidth = 8
        DataGridViewTextBoxColumn1209.Name = UiStrings.Grid.TextColumn1209Name
        DataGridViewTextBoxColumn1209.Width = 50
        '
        'DataGridViewCheckBoxColumn249
        '
        DataGridViewCheckBoxColumn249.HeaderText = UiStrings.Grid.HeaderText01
        DataGridViewCheckBoxColumn249.MinimumWidth = 8
        DataGridViewCheckBoxColumn249.Name = UiStrings.Grid.CheckColumn249Name
        DataGridViewCheckBoxColumn249.Width = 50
        '
        'DataGridViewTextBoxColumn1210
        '
        DataGridViewTextBoxColumn1210.HeaderText = UiStrings.Grid.HeaderText02
        DataGridViewTextBoxColumn1210.MinimumWidth = 8
        DataGridViewTextBoxColumn1210.Name = UiStrings.Grid.TextColumn1210Name
        DataGridViewTextBoxColumn1210.Width = 150
        '
        'DataGridViewTextBoxColumn1211
        '
        DataGridViewTextBoxColumn1211.HeaderText = UiStrings.Grid.HeaderText12
        DataGridViewTextBoxColumn1211.MinimumWidth = 8
        DataGridViewTextBoxColumn1211.Name = UiStrings.Grid.TextColumn1211Name
        DataGridViewTextBoxColumn1211.Width = 150
        '
        'DataGridViewTextBoxColumn1212
        '
        DataGridViewTextBoxColumn1212.HeaderText = UiStrings.Grid.HeaderText13
        DataGridViewTextBoxColumn1212.MinimumWidth = 8
        DataGridViewTextBoxColumn1212.Name = UiStrings.Grid.TextColumn1212Name
        DataGridViewTextBoxColumn1212.Width = 150
        '
        'DataGridViewTextBoxColumn1213
        '
        DataGridViewTextBoxColumn1213.HeaderText = UiStrings.Grid.HeaderText14
        DataGridViewTextBoxColumn1213.MinimumWidth = 8
        DataGridViewTextBoxColumn1213.Name = UiStrings.Grid.TextColumn1213Name
        DataGridViewTextBoxColumn1213.Width = 150
        '
        'DataGridViewCheckBoxColumn250
        '
        DataGridViewCheckBoxColumn250.HeaderText = UiStrings.Grid.HeaderText05
        DataGridViewCheckBoxColumn250.MinimumWidth = 8
        DataGridViewCheckBoxColumn250.Name = UiStrings.Grid.CheckColumn250Name
        DataGridViewCheckBoxColumn250.Width = 150
        '
        'DataGridViewTextBoxColumn1214
        '
        DataGridViewTextBoxColumn1214.HeaderText = UiStrings.Grid.HeaderText07
        DataGridViewTextBoxColumn1214.MinimumWidth = 8
        DataGridViewTextBoxColumn1214.Name = UiStrings.Grid.TextColumn1214Name
        DataGridViewTextBoxColumn1214.Width = 150
        '
        'DataGridViewTextBoxColumn1215
        '
        DataGridViewTextBoxColumn1215.HeaderText = UiStrings.Grid.HeaderText08
        DataGridViewTextBoxColumn1215.MinimumWidth = 8
        DataGridViewTextBoxColumn1215.Name = UiStrings.Grid.TextColumn1215Name
        DataGridViewTextBoxColumn1215.Width = 150
        '
        'DataGridViewTextBoxColumn1216
        '
        DataGridViewTextBoxColumn1216.HeaderText = UiStrings.Grid.HeaderText09
        DataGridViewTextBoxColumn1216.MinimumWidth = 8
        DataGridViewTextBoxColumn1216.Name = UiStrings.Grid.TextColumn1216Name
        DataGridViewTextBoxColumn1216.Width = 50
        '
        'DataGridViewTextBoxColumn1217
        '
        DataGridViewTextBoxColumn1217.HeaderText = UiStrings.Grid.HeaderText10
        DataGridViewTextBoxColumn1217.MinimumWidth = 8
        DataGridViewTextBoxColumn1217.Name = UiStrings.Grid.TextColumn1217Name
        DataGridViewTextBoxColumn1217.Width = 50
        '
        'DataGridViewTextBoxColumn1218
        '
        DataGridViewTextBoxColumn1218.HeaderText = UiStrings.Grid.HeaderText11
        DataGridViewTextBoxColumn1218.MinimumWidth = 8
        DataGridViewTextBoxColumn1218.Name = UiStrings.Grid.TextColumn1218Name
        DataGridViewTextBoxColumn1218.Width = 50
        '
        'DataGridViewCheckBoxColumn251
        '
        DataGridViewCheckBoxColumn251.HeaderText = UiStrings.Grid.HeaderText01
        DataGridViewCheckBoxColumn251.MinimumWidth = 8
        DataGridViewCheckBoxColumn251.Name = UiStrings.Grid.CheckColumn251Name
        DataGridViewCheckBoxColumn251.Width = 50
        '
        'DataGridViewTextBoxColumn1219
        '
        DataGridViewTextBoxColumn1219.HeaderText = UiStrings.Grid.HeaderText02
        DataGridViewTextBoxColumn1219.MinimumWidth = 8
        DataGridViewTextBoxColumn1219.Name = UiStrings.Grid.TextColumn1219Name
        DataGridViewTextBoxColumn1219.Width = 150
        '
        'DataGridViewTextBoxColumn1220
        '
        DataGridViewTextBoxColumn1220.HeaderText = UiStrings.Grid.HeaderText12
        DataGridViewTextBoxColumn1220.MinimumWidth = 8
        DataGridViewTextBoxColumn1220.Name = UiStrings.Grid.TextColumn1220Name
        DataGridViewTextBoxColumn1220.Width = 150
        '
        'DataGridViewTextBoxColumn1221
        '
        DataGridViewTextBoxColumn1221.HeaderText = UiStrings.Grid.HeaderText13
        DataGridViewTextBoxColumn1221.MinimumWidth = 8
        DataGridViewTextBoxColumn1221.Name = UiStrings.Grid.TextColumn1221Name
        DataGridViewTextBoxColumn1221.Width = 150
        '
        'DataGridViewTextBoxColumn1222
        '
        DataGridViewTextBoxColumn1222.HeaderText = UiStrings.Grid.HeaderText14
        DataGridViewTextBoxColumn1222.MinimumWidth = 8
        DataGridViewTextBoxColumn1222.Name = UiStrings.Grid.TextColumn1222Name
        DataGridViewTextBoxColumn1222.Width = 150
        '
        'DataGridViewCheckBoxColumn252
        '
        DataGridViewCheckBoxColumn252.HeaderText = UiStrings.Grid.HeaderText05
        DataGridViewCheckBoxColumn252.MinimumWidth = 8
        DataGridViewCheckBoxColumn252.Name = UiStrings.Grid.CheckColumn252Name
        DataGridViewCheckBoxColumn252.Width = 150
        '
        'DataGridViewTextBoxColumn1223
        '
        DataGridViewTextBoxColumn1223.HeaderText = UiStrings.Grid.HeaderText07
        DataGridViewTextBoxColumn1223.MinimumWidth = 8
        DataGridViewTextBoxColumn1223.Name = UiStrings.Grid.TextColumn1223Name
        DataGridViewTextBoxColumn1223.Width = 150
        '
        'DataGridViewTextBoxColumn1224
        '
        DataGridViewTextBoxColumn1224.HeaderText = UiStrings.Grid.HeaderText08
        DataGridViewTextBoxColumn1224.MinimumWidth = 8
        DataGridViewTextBoxColumn1224.Name = UiStrings.Grid.TextColumn1224Name
        DataGridViewTextBoxColumn1224.Width = 150
        '
        'DataGridViewTextBoxColumn1225
        '
        DataGridViewTextBoxColumn1225.HeaderText = UiStrings.Grid.HeaderText09
        DataGridViewTextBoxColumn1225.MinimumWidth = 8
        DataGridViewTextBoxColumn1225.Name = UiStrings.Grid.TextColumn1225Name
        DataGridViewTextBoxColumn1225.Width = 50
        '
        'DataGridViewTextBoxColumn1226
        '
        DataGridViewTextBoxColumn1226.HeaderText = UiStrings.Grid.HeaderText10
        DataGridViewTextBoxColumn1226.MinimumWidth = 8
        DataGridViewTextBoxColumn1226.Name = UiStrings.Grid.TextColumn1226Name
        DataGridViewTextBoxColumn1226.Width = 50
        '
        'DataGridViewTextBoxColumn1227
        '
        DataGridViewTextBoxColumn1227.HeaderText = UiStrings.Grid.HeaderText11
        DataGridViewTextBoxColumn1227.MinimumWidth = 8
        DataGridViewTextBoxColumn1227.Name = UiStrings.Grid.TextColumn1227Name
        DataGridViewTextBoxColumn1227.Width = 50
        '
        'DataGridViewCheckBoxColumn253
        '
        DataGridViewCheckBoxColumn253.HeaderText = UiStrings.Grid.HeaderText01
        DataGridViewCheckBoxColumn253.MinimumWidth = 8
        DataGridViewCheckBoxColumn253.Name = UiStrings.Grid.CheckColumn253Name
        DataGridViewCheckBoxColumn253.Width = 50
        '
        'DataGridViewTextBoxColumn1228
        '
        DataGridViewTextBoxColumn1228.HeaderText = UiStrings.Grid.HeaderText02
        DataGridViewTextBoxColumn1228.MinimumWidth = 8
        DataGridViewTextBoxColumn1228.Name = UiStrings.Grid.TextColumn1228Name
        DataGridViewTextBoxColumn1228.Width = 150
        '
        'DataGridViewTextBoxColumn1229
        '
        DataGridViewTextBoxColumn1229.HeaderText = UiStrings.Grid.HeaderText12
        DataGridViewTextBoxColumn1229.MinimumWidth = 8
        DataGridViewTextBoxColumn1229.Name = UiStrings.Grid.TextColumn1229Name
        DataGridViewTextBoxColumn1229.Width = 150
        '
        'DataGridViewTextBoxColumn1230
        '
        DataGridViewTextBoxColumn1230.HeaderText = UiStrings.Grid.HeaderText13
        DataGridViewTextBoxColumn1230.MinimumWidth = 8
        DataGridViewTextBoxColumn1230.Name = UiStrings.Grid.TextColumn1230Name
        DataGridViewTextBoxColumn1230.Width = 150
        '
        'DataGridViewTextBoxColumn1231
        '
        DataGridViewTextBoxColumn1231.HeaderText = UiStrings.Grid.HeaderText14
        DataGridViewTextBoxColumn1231.MinimumWidth = 8
        DataGridViewTextBoxColumn1231.Name = UiStrings.Grid.TextColumn1231Name
        DataGridViewTextBoxColumn1231.Width = 150
        '
        'DataGridViewCheckBoxColumn254
        '
        DataGridViewCheckBoxColumn254.HeaderText = UiStrings.Grid.HeaderText05
        DataGridViewCheckBoxColumn254.MinimumWidth = 8
        DataGridViewCheckBoxColumn254.Name = UiStrings.Grid.CheckColumn254Name
        DataGridViewCheckBoxColumn254.Width = 150
        '
        'DataGridViewTextBoxColumn1232
        '
        DataGridViewTextBoxColumn1232.HeaderText = UiStrings.Grid.HeaderText07
        DataGridViewTextBoxColumn1232.MinimumWidth = 8
        DataGridViewTextBoxColumn1232.Name = UiStrings.Grid.TextColumn1232Name
        DataGridViewTextBoxColumn1232.Width = 150
        '
        'DataGridViewTextBoxColumn1233
        '
        DataGridViewTextBoxColumn1233.HeaderText = UiStrings.Grid.HeaderText08
        DataGridViewTextBoxColumn1233.MinimumWidth = 8
        DataGridViewTextBoxColumn1233.Name = UiStrings.Grid.TextColumn1233Name
        DataGridViewTextBoxColumn1233.Width = 150
        '
        'DataGridViewTextBoxColumn1234
        '
        DataGridViewTextBoxColumn1234.HeaderText = UiStrings.Grid.HeaderText09
        DataGridViewTextBoxColumn1234.MinimumWidth = 8
        DataGridViewTextBoxColumn1234.Name = UiStrings.Grid.TextColumn1234Name
        DataGridViewTextBoxColumn1234.Width = 50
        '
        'DataGridViewTextBoxColumn1235
        '
        DataGridViewTextBoxColumn1235.HeaderText = UiStrings.Grid.HeaderText10
        DataGridViewTextBoxColumn1235.MinimumWidth = 8
        DataGridViewTextBoxColumn1235.Name = UiStrings.Grid.TextColumn1235Name
        DataGridViewTextBoxColumn1235.Width = 50
        '
        'DataGridViewTextBoxColumn1236
        '
        DataGridViewTextBoxColumn1236.HeaderText = UiStrings.Grid.HeaderText11
        DataGridViewTextBoxColumn1236.MinimumWidth = 8
        DataGridViewTextBoxColumn1236.Name = UiStrings.Grid.TextColumn1236Name
        DataGridViewTextBoxColumn1236.Width = 50
        '
        'DataGridViewCheckBoxColumn255
        '
        DataGridViewCheckBoxColumn255.HeaderText = UiStrings.Grid.HeaderText01
        DataGridViewCheckBoxColumn255.MinimumWidth = 8
        DataGridViewCheckBoxColumn255.Name = UiStrings.Grid.CheckColumn255Name
        DataGridViewCheckBoxColumn255.Width = 50
        '
        'DataGridViewTextBoxColumn1237
        '
        DataGridViewTextBoxColumn1237.HeaderText = UiStrings.Grid.HeaderText02
        DataGridViewTextBoxColumn1237.MinimumWidth = 8
        DataGridViewTextBoxColumn1237.Name = UiStrings.Grid.TextColumn1237Name
        DataGridViewTextBoxColumn1237.Width = 150
        '
        'DataGridViewTextBoxColumn1238
        '
        DataGridViewTextBoxColumn1238.HeaderText = UiStrings.Grid.HeaderText12
        DataGridViewTextBoxColumn1238.MinimumWidth = 8
        DataGridViewTextBoxColumn1238.Name = UiStrings.Grid.TextColumn1238Name
        DataGridViewTextBoxColumn1238.Width = 150
        '
        'DataGridViewTextBoxColumn1239
        '
        DataGridViewTextBoxColumn1239.HeaderText = UiStrings.Grid.HeaderText13
        DataGridViewTextBoxColumn1239.MinimumWidth = 8
        DataGridViewTextBoxColumn1239.Name = UiStrings.Grid.TextColumn1239Name
        DataGridViewTextBoxColumn1239.Width = 150
        '
        'DataGridViewTextBoxColumn1240
        '
        DataGridViewTextBoxColumn1240.HeaderText = UiStrings.Grid.HeaderText14
        DataGridViewTextBoxColumn1240.MinimumWidth = 8
        DataGridViewTextBoxColumn1240.Name = UiStrings.Grid.TextColumn1240Name
        DataGridViewTextBoxColumn1240.Width = 150
        '
        'DataGridViewCheckBoxColumn256
        '
        DataGridViewCheckBoxColumn256.HeaderText = UiStrings.Grid.HeaderText05
        DataGridViewCheckBoxColumn256.MinimumWidth = 8
        DataGridViewCheckBoxColumn256.Name = UiStrings.Grid.CheckColumn256Name
        DataGridViewCheckBoxColumn256.Width = 150
        '
        'DataGridViewTextBoxColumn1241
        '
        DataGridViewTextBoxColumn1241.HeaderText = UiStrings.Grid.HeaderText07
        DataGridViewTextBoxColumn1241.MinimumWidth = 8
        DataGridViewTextBoxColumn1241.Name = UiStrings.Grid.TextColumn1241Name
        DataGridViewTextBoxColumn1241.Width = 150
        '
        'DataGridViewTextBoxColumn1242
        '
        DataGridViewTextBoxColumn1242.HeaderText = UiStrings.Grid.HeaderText08
        DataGridViewTextBoxColumn1242.MinimumWidth = 8
        DataGridViewTextBoxColumn1242.Name = UiStrings.Grid.TextColumn1242Name
        DataGridViewTextBoxColumn1242.Width = 150
        '
        'DataGridViewTextBoxColumn1243
        '
        DataGridViewTextBoxColumn1243.HeaderText = UiStrings.Grid.HeaderText09
        DataGridViewTextBoxColumn1243.MinimumWidth = 8
        DataGridViewTextBoxColumn1243.Name = UiStrings.Grid.TextColumn1243Name
        DataGridViewTextBoxColumn1243.Width = 50
        '
        'DataGridViewTextBoxColumn1244
        '
        DataGridViewTextBoxColumn1244.HeaderText = UiStrings.Grid.HeaderText10
        DataGridViewTextBoxColumn1244.MinimumWidth = 8
        DataGridViewTextBoxColumn1244.Name = UiStrings.Grid.TextColumn1244Name
        DataGridViewTextBoxColumn1244.Width = 50
        '
        'DataGridViewTextBoxColumn1245
        '
        DataGridViewTextBoxColumn1245.HeaderText = UiStrings.Grid.HeaderText11
        DataGridViewTextBoxColumn1245.MinimumWidth = 8
        DataGridViewTextBoxColumn1245.Name = UiStrings.Grid.TextColumn1245Name
        DataGridViewTextBoxColumn1245.Width = 50
        '
        'DataGridViewCheckBoxColumn257
        '
        DataGridViewCheckBoxColumn257.HeaderText = UiStrings.Grid.HeaderText01
        DataGridViewCheckBoxColumn257.MinimumWidth = 8
        DataGridViewCheckBoxColumn257.Name = UiStrings.Grid.CheckColumn257Name
        DataGridViewCheckBoxColumn257.Width = 50
        '
        'DataGridViewTextBoxColumn1246
        '
        DataGridViewTextBoxColumn1246.HeaderText = UiStrings.Grid.HeaderText02
        DataGridViewTextBoxColumn1246.MinimumWidth = 8
        DataGridViewTextBoxColumn1246.Name = UiStrings.Grid.TextColumn1246Name
        DataGridViewTextBoxColumn1246.Width = 150
        '
        'DataGridViewTextBoxColumn1247
        '
        DataGridViewTextBoxColumn1247.HeaderText = UiStrings.Grid.HeaderText12
        DataGridViewTextBoxColumn1247.MinimumWidth = 8
        DataGridViewTextBoxColumn1247.Name = UiStrings.Grid.TextColumn1247Name
        DataGridViewTextBoxColumn1247.Width = 150
        '
        'DataGridViewTextBoxColumn1248
        '
        DataGridViewTextBoxColumn1248.HeaderText = UiStrings.Grid.HeaderText13
        DataGridViewTextBoxColumn1248.MinimumWidth = 8
        DataGridViewTextBoxColumn1248.Name = UiStrings.Grid.TextColumn1248Name
        DataGridViewTextBoxColumn1248.Width = 150
        '
        'DataGridViewTextBoxColumn1249
        '
        DataGridViewTextBoxColumn1249.HeaderText = UiStrings.Grid.HeaderText14
        DataGridViewTextBoxColumn1249.MinimumWidth = 8
        DataGridViewTextBoxColumn1249.Name = UiStrings.Grid.TextColumn1249Name
        DataGridViewTextBoxColumn1249.Width = 150
        '
        'DataGridViewCheckBoxColumn258
        '
        DataGridViewCheckBoxColumn258.HeaderText = UiStrings.Grid.HeaderText05
        DataGridViewCheckBoxColumn258.MinimumWidth = 8
        DataGridViewCheckBoxColumn258.Name = UiStrings.Grid.CheckColumn258Name
        DataGridViewCheckBoxColumn258.Width = 150
        '
        'DataGridViewTextBoxColumn1250
        '
        DataGridViewTextBoxColumn1250.HeaderText = UiStrings.Grid.HeaderText07
        DataGridViewTextBoxColumn1250.MinimumWidth = 8
        DataGridViewTextBoxColumn1250.Name = UiStrings.Grid.TextColumn1250Name
        DataGridViewTextBoxColumn1250.Width = 150
        '
        'DataGridViewTextBoxColumn1251
        '
        DataGridViewTextBoxColumn1251.HeaderText = UiStrings.Grid.HeaderText08
        DataGridViewTextBoxColumn1251.MinimumWidth = 8
        DataGridViewTextBoxColumn1251.Name = UiStrings.Grid.TextColumn1251Name
        DataGridViewTextBoxColumn1251.Width = 150
        '
        'DataGridViewTextBoxColumn1252
        '
        DataGridViewTextBoxColumn1252.HeaderText = UiStrings.Grid.HeaderText09
        DataGridViewTextBoxColumn1252.MinimumWidth = 8
        DataGridViewTextBoxColumn1252.Name = UiStrings.Grid.TextColumn1252Name
        DataGridViewTextBoxColumn1252.Width = 50
        '
        'DataGridViewTextBoxColumn1253
        '
        DataGridViewTextBoxColumn1253.HeaderText = UiStrings.Grid.HeaderText10
        DataGridViewTextBoxColumn1253.MinimumWidth = 8
        DataGridViewTextBoxColumn1253.Name = UiStrings.Grid.TextColumn1253Name
        DataGridViewTextBoxColumn1253.Width = 50
        '
        'DataGridViewTextBoxColumn1254
        '
        DataGridViewTextBoxColumn1254.HeaderText = UiStrings.Grid.HeaderText11
        DataGridViewTextBoxColumn1254.MinimumWidth = 8
        DataGridViewTextBoxColumn1254.Name = UiStrings.Grid.TextColumn1254Name
        DataGridViewTextBoxColumn1254.Width = 50
        '
        'DataGridViewCheckBoxColumn259
        '
        DataGridViewCheckBoxColumn259.HeaderText = UiStrings.Grid.HeaderText01
        DataGridViewCheckBoxColumn259.MinimumWidth = 8
        DataGridViewCheckBoxColumn259.Name = UiStrings.Grid.CheckColumn259Name
        DataGridViewCheckBoxColumn259.Width = 50
        '
        'DataGridViewTextBoxColumn1255
        '
        DataGridViewTextBoxColumn1255.HeaderText = UiStrings.Grid.HeaderText02
        DataGridViewTextBoxColumn1255.MinimumWidth = 8
        DataGridViewTextBoxColumn1255.Name = UiStrings.Grid.TextColumn1255Name
        DataGridViewTextBoxColumn1255.Width = 150
        '
        'DataGridViewTextBoxColumn1256
        '
        DataGridViewTextBoxColumn1256.HeaderText = UiStrings.Grid.HeaderText12
        DataGridViewTextBoxColumn1256.MinimumWidth = 8
        DataGridViewTextBoxColumn1256.Name = UiStrings.Grid.TextColumn1256Name
        DataGridViewTextBoxColumn1256.Width = 150
        '
        'DataGridViewTextBoxColumn1257
        '
        DataGridViewTextBoxColumn1257.HeaderText = UiStrings.Grid.HeaderText13
        DataGridViewTextBoxColumn1257.MinimumWidth = 8
        DataGridViewTextBoxColumn1257.Name = UiStrings.Grid.TextColumn1257Name
        DataGridViewTextBoxColumn1257.Width = 150
        '
        'DataGridViewTextBoxColumn1258
        '
        DataGridViewTextBoxColumn1258.HeaderText = UiStrings.Grid.HeaderText14
        DataGridViewTextBoxColumn1258.MinimumWidth = 8
        DataGridViewTextBoxColumn1258.Name = UiStrings.Grid.TextColumn1258Name
        DataGridViewTextBoxColumn1258.Width = 150
        '
        'DataGridViewCheckBoxColumn260
        '
        DataGridViewCheckBoxColumn260.HeaderText = UiStrings.Grid.HeaderText05
        DataGridViewCheckBoxColumn260.MinimumWidth = 8
        DataGridViewCheckBoxColumn260.Name = UiStrings.Grid.CheckColumn260Name
        DataGridViewCheckBoxColumn260.Width = 150
        '
        'DataGridViewTextBoxColumn1083
        '
        DataGridViewTextBoxColumn1083.HeaderText = UiStrings.Grid.HeaderText02
        DataGridViewTextBoxColumn1083.MinimumWidth = 8
        DataGridViewTextBoxColumn1083.Name = UiStrings.Grid.TextColumn1083Name
        DataGridViewTextBoxColumn1083.Width = 150
        '
        'DataGridViewTextBoxColumn1084
        '
        DataGridViewTextBoxColumn1084.HeaderText = UiStrings.Grid.HeaderText03
        DataGridViewTextBoxColumn1084.MinimumWidth = 8
        DataGridViewTextBoxColumn1084.Name = UiStrings.Grid.TextColumn1084Name
        DataGridViewTextBoxColumn1084.Width = 150
        '
        'DataGridViewTextBoxColumn1085
        '
        DataGridViewTextBoxColumn1085.HeaderText = UiStrings.Grid.HeaderText04
        DataGridViewTextBoxColumn1085.MinimumWidth = 8
        DataGridViewTextBoxColumn1085.Name = UiStrings.Grid.TextColumn1085Name
        DataGridViewTextBoxColumn1085.Width = 150
        '
        'DataGridViewTextBoxColumn1086
        '
        DataGridViewTextBoxColumn1086.HeaderText = UiStrings.Grid.HeaderText15
        DataGridViewTextBoxColumn1086.MinimumWidth = 8
        DataGridViewTextBoxColumn1086.Name = UiStrings.Grid.TextColumn1086Name
        DataGridViewTextBoxColumn1086.Width = 150
        '
        'DataGridViewTextBoxColumn1087
        '
        DataGridViewTextBoxColumn1087.HeaderText = UiStrings.Grid.HeaderText16
        DataGridViewTextBoxColumn1087.MinimumWidth = 8
        DataGridViewTextBoxColumn1087.Name = UiStrings.Grid.TextColumn1087Name
        DataGridViewTextBoxColumn1087.Width = 150
        '
        'DataGridViewTextBoxColumn1088
        '
        DataGridViewTextBoxColumn1088.HeaderText = UiStrings.Grid.HeaderText14
        DataGridViewTextBoxColumn1088.MinimumWidth = 8
        DataGridViewTextBoxColumn1088.Name = UiStrings.Grid.TextColumn1088Name
        DataGridViewTextBoxColumn1088.Width = 150
        '
        'DataGridViewCheckBoxColumn222
        '
        DataGridViewCheckBoxColumn222.HeaderText = UiStrings.Grid.HeaderText17
        DataGridViewCheckBoxColumn222.MinimumWidth = 8
        DataGridViewCheckBoxColumn222.Name = UiStrings.Grid.CheckColumn222Name
        DataGridViewCheckBoxColumn222.Width = 150
        '
        'DataGridViewTextBoxColumn1089
        '
        DataGridViewTextBoxColumn1089.HeaderText = UiStrings.Grid.HeaderText06
        DataGridViewTextBoxColumn1089.MinimumWidth = 8
        DataGridViewTextBoxColumn1089.Name = UiStrings.Grid.TextColumn1089Name
        DataGridViewTextBoxColumn1089.Width = 150
        '
        'DataGridViewTextBoxColumn1090
        '
        DataGridViewTextBoxColumn1090.HeaderText = UiStrings.Grid.HeaderText07
        DataGridViewTextBoxColumn1090.MinimumWidth = 8
        DataGridViewTextBoxColumn1090.Name = UiStrings.Grid.TextColumn1090Name
        DataGridViewTextBoxColumn1090.Width = 150
        '
        'DataGridViewTextBoxColumn1091
        '
        DataGridViewTextBoxColumn1091.HeaderText = UiStrings.Grid.HeaderText08
        DataGridViewTextBoxColumn1091.MinimumWidth = 8
        DataGridViewTextBoxColumn1091.Name = UiStrings.Grid.TextColumn1091Name
        DataGridViewTextBoxColumn1091.Width = 150
        '
        'DataGridViewTextBoxColumn1092
        '
        DataGridViewTextBoxColumn1092.HeaderText = UiStrings.Grid.HeaderText14
        DataGridViewTextBoxColumn1092.MinimumWidth = 8
        DataGridViewTextBoxColumn1092.Name = UiStrings.Grid.TextColumn1092Name
        DataGridViewTextBoxColumn1092.Width = 150
        '
        'DataGridViewCheckBoxColumn223
        '
        DataGridViewCheckBoxColumn223.HeaderText = UiStrings.Grid.HeaderText01
        DataGridViewCheckBoxColumn223.MinimumWidth = 8
        DataGridViewCheckBoxColumn223.Name = UiStrings.Grid.CheckColumn223Name
        DataGridViewCheckBoxColumn223.Width = 150
        '
        'DataGridViewTextBoxColumn1093
        '
        DataGridViewTextBoxColumn1093.HeaderText = UiStrings.Grid.HeaderText02
        DataGridViewTextBoxColumn1093.MinimumWidth = 8
        DataGridViewTextBoxColumn1093.Name = UiStrings.Grid.TextColumn1093Name
        DataGridViewTextBoxColumn1093.Width = 150
        '
        'DataGridViewTextBoxColumn1094
        '
        DataGridViewTextBoxColumn1094.HeaderText = UiStrings.Grid.HeaderText03
        DataGridViewTextBoxColumn1094.MinimumWidth = 8
        DataGridViewTextBoxColumn1094.Name = UiStrings.Grid.TextColumn1094Name
        DataGridViewTextBoxColumn1094.Width = 150
        '
        'DataGridViewTextBoxColumn1095
        '
        DataGridViewTextBoxColumn1095.HeaderText = UiStrings.Grid.HeaderText04
        DataGridViewTextBoxColumn1095.MinimumWidth = 8
        DataGridViewTextBoxColumn1095.Name = UiStrings.Grid.TextColumn1095Name
        DataGridViewTextBoxColumn1095.Width = 150
        '
        'DataGridViewCheckBoxColumn224
        '
        DataGridViewCheckBoxColumn224.HeaderText = UiStrings.Grid.HeaderText05
        DataGridViewCheckBoxColumn224.MinimumWidth = 8
        DataGridViewCheckBoxColumn224.Name = UiStrings.Grid.CheckColumn224Name
        DataGridViewCheckBoxColumn224.Width = 150
        '
        'DataGridViewTextBoxColumn1096
        '
        DataGridViewTextBoxColumn1096.HeaderText = UiStrings.Grid.HeaderText06
        DataGridViewTextBoxColumn1096.MinimumWidth = 8
        DataGridViewTextBoxColumn1096.Name = UiStrings.Grid.TextColumn1096Name
        DataGridViewTextBoxColumn1096.Width = 250
        '
        'DataGridViewTextBoxColumn1097
        '
        DataGridViewTextBoxColumn1097.HeaderText = UiStrings.Grid.HeaderText07
        DataGridViewTextBoxColumn1097.MinimumWidth = 8
        DataGridViewTextBoxColumn1097.Name = UiStrings.Grid.TextColumn1097Name
        DataGridViewTextBoxColumn1097.Width = 150
        '
        'DataGridViewTextBoxColumn1098
        '
        DataGridViewTextBoxColumn1098.HeaderText = UiStrings.Grid.HeaderText08
        DataGridViewTextBoxColumn1098.MinimumWidth = 8
        DataGridViewTextBoxColumn1098.Name = UiStrings.Grid.TextColumn1098Name
        DataGridViewTextBoxColumn1098.Width = 150
        '
        'DataGridViewTextBoxColumn1099
        '
        DataGridViewTextBoxColumn1099.HeaderText = UiStrings.Grid.HeaderText09
        DataGridViewTextBoxColumn1099.MinimumWidth = 8
        DataGridViewTextBoxColumn1099.Name = UiStrings.Grid.TextColumn1099Name
        DataGridViewTextBoxColumn1099.Width = 50
        '
        'DataGridViewTextBoxColumn1100
        '
        DataGridViewTextBoxColumn1100.HeaderText = UiStrings.Grid.HeaderText10
        DataGridViewTextBoxColumn1100.MinimumWidth = 8
        DataGridViewTextBoxColumn1100.Name = UiStrings.Grid.TextColumn1100Name
        DataGridViewTextBoxColumn1100.Width = 50
        '
        'DataGridViewTextBoxColumn1101
        '
        DataGridViewTextBoxColumn1101.HeaderText = UiStrings.Grid.HeaderText11
        DataGridViewTextBoxColumn1101.MinimumWidth = 8
        DataGridViewTextBoxColumn1101.Name = UiStrings.Grid.TextColumn1101Name
        DataGridViewTextBoxColumn1101.Width = 50
        '
        'DataGridViewCheckBoxColumn225
        '
        DataGridViewCheckBoxColumn225.HeaderText = UiStrings.Grid.HeaderText01
        DataGridViewCheckBoxColumn225.MinimumWidth = 8
        DataGridViewCheckBoxColumn225.Name = UiStrings.Grid.CheckColumn225Name
        DataGridViewCheckBoxColumn225.Width = 50
        '
        'DataGridViewTextBoxColumn1102
        '
        DataGridViewTextBoxColumn1102.HeaderText = UiStrings.Grid.HeaderText02
        DataGridViewTextBoxColumn1102.MinimumWidth = 8
        DataGridViewTextBoxColumn1102.Name = UiStrings.Grid.TextColumn1102Name
        DataGridViewTextBoxColumn1102.Width = 150
        '
        'DataGridViewTextBoxColumn1103
        '
        DataGridViewTextBoxColumn1103.HeaderText = UiStrings.Grid.HeaderText12
        DataGridViewTextBoxColumn1103.MinimumWidth = 8
        DataGridViewTextBoxColumn1103.Name = UiStrings.Grid.TextColumn1103Name
        DataGridViewTextBoxColumn1103.Width = 150
        '
        'DataGridViewTextBoxColumn1104
        '
        DataGridViewTextBoxColumn1104.HeaderText = UiStrings.Grid.HeaderText13
        DataGridViewTextBoxColumn1104.MinimumWidth = 8
        DataGridViewTextBoxColumn1104.Name = UiStrings.Grid.TextColumn1104Name
        DataGridViewTextBoxColumn1104.Width = 150
        '
        'DataGridViewTextBoxColumn1105
        '
        DataGridViewTextBoxColumn1105.HeaderText = UiStrings.Grid.HeaderText14
        DataGridViewTextBoxColumn1105.MinimumWidth = 8
        DataGridViewTextBoxColumn1105.Name = UiStrings.Grid.TextColumn1105Name
        DataGridViewTextBoxColumn1105.Width = 150
        '
        'DataGridViewCheckBoxColumn226
        '
        DataGridViewCheckBoxColumn226.HeaderText = UiStrings.Grid.HeaderText05
        DataGridViewCheckBoxColumn226.MinimumWidth = 8
        DataGridViewCheckBoxColumn226.Name = UiStrings.Grid.CheckColumn226Name
        DataGridViewCheckBoxColumn226.Width = 150
        '
        'DataGridViewTextBoxColumn1296
        '
        DataGridViewTextBoxColumn1296.HeaderText = UiStrings.Grid.HeaderText11
        DataGridViewTextBoxColumn1296.MinimumWidth = 8
        DataGridViewTextBoxColumn1296.Name = UiStrings.Grid.TextColumn1296Name
        DataGridViewTextBoxColumn1296.Width = 50
        '
        'DataGridViewTextBoxColumn1297
        '
        DataGridViewTextBoxColumn1297.HeaderText = UiStrings.Grid.HeaderText02
        DataGridViewTextBoxColumn1297.MinimumWidth = 8
        DataGridViewTextBoxColumn1297.Name = UiStrings.Grid.TextColumn1297Name
        DataGridViewTextBoxColumn1297.Width = 150
        '
        'DataGridViewTextBoxColumn1298
        '
        DataGridViewTextBoxColumn1298.HeaderText = UiStrings.Grid.HeaderText12
        DataGridViewTextBoxColumn1298.MinimumWidth = 8
        DataGridViewTextBoxColumn1298.Name = UiStrings.Grid.TextColumn1298Name
        DataGridViewTextBoxColumn1298.Width = 150
        '
        'DataGridViewTextBoxColumn1299
        '
        DataGridViewTextBoxColumn1299.HeaderText = UiStrings.Grid.HeaderText13
        DataGridViewTextBoxColumn1299.MinimumWidth = 8
        DataGridViewTextBoxColumn1299.Name = UiStrings.Grid.TextColumn1299Name
        DataGridViewTextBoxColumn1299.Width = 150
        '
        'DataGridViewTextBoxColumn1300
        '
        DataGridViewTextBoxColumn1300.HeaderText = UiStrings.Grid.HeaderText14
        DataGridViewTextBoxColumn1300.MinimumWidth = 8
        DataGridViewTextBoxColumn1300.Name = UiStrings.Grid.TextColumn1300Name
        DataGridViewTextBoxColumn1300.Width = 150
        '
        'DataGridViewCheckBoxColumn269
        '
        DataGridViewCheckBoxColumn269.HeaderText = UiStrings.Grid.HeaderText05
        DataGridViewCheckBoxColumn269.MinimumWidth = 8
        DataGridViewCheckBoxColumn269.Name = UiStrings.Grid.CheckColumn269Name
        DataGridViewCheckBoxColumn269.Width = 150
        '
        'DataGridViewTextBoxColumn1301
        '
        DataGridViewTextBoxColumn1301.HeaderText = UiStrings.Grid.HeaderText11
    End Sub
End Class

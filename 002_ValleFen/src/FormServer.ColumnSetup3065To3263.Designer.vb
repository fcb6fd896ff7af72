Partial Class FormServer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart30()
        DataGridViewTextBoxColumn3065.MinimumWidth = 8
        DataGridViewTextBoxColumn3065.Name = "DatabaseId"
        DataGridViewTextBoxColumn3065.Width = 150
        '
        'DataGridViewTextBoxColumn3066
        '
        DataGridViewTextBoxColumn3066.HeaderText = "Isr31"
        DataGridViewTextBoxColumn3066.MinimumWidth = 8
        DataGridViewTextBoxColumn3066.Name = "Current"
        DataGridViewTextBoxColumn3066.Width = 50
        '
        'DataGridViewTextBoxColumn3067
        '
        DataGridViewTextBoxColumn3067.HeaderText = "Power"
        DataGridViewTextBoxColumn3067.MinimumWidth = 8
        DataGridViewTextBoxColumn3067.Name = "YearProduction"
        DataGridViewTextBoxColumn3067.Width = 50
        '
        'DataGridViewTextBoxColumn3068
        '
        DataGridViewTextBoxColumn3068.HeaderText = "Percent"
        DataGridViewTextBoxColumn3068.MinimumWidth = 8
        DataGridViewTextBoxColumn3068.Name = "Produced"
        DataGridViewTextBoxColumn3068.Width = 50
        '
        'DataGridViewCheckBoxColumn636
        '
        DataGridViewCheckBoxColumn636.HeaderText = "BatteryHealth"
        DataGridViewCheckBoxColumn636.MinimumWidth = 8
        DataGridViewCheckBoxColumn636.Name = "Nickname"
        DataGridViewCheckBoxColumn636.Width = 50
        '
        'DataGridViewTextBoxColumn3069
        '
        DataGridViewTextBoxColumn3069.HeaderText = "BatteryCurrent"
        DataGridViewTextBoxColumn3069.MinimumWidth = 8
        DataGridViewTextBoxColumn3069.Name = "BelbedexId"
        DataGridViewTextBoxColumn3069.Width = 150
        '
        'DataGridViewTextBoxColumn3070
        '
        DataGridViewTextBoxColumn3070.HeaderText = "Address"
        DataGridViewTextBoxColumn3070.MinimumWidth = 8
        DataGridViewTextBoxColumn3070.Name = "Latitude"
        DataGridViewTextBoxColumn3070.Width = 150
        '
        'DataGridViewTextBoxColumn3071
        '
        DataGridViewTextBoxColumn3071.HeaderText = "Condition"
        DataGridViewTextBoxColumn3071.MinimumWidth = 8
        DataGridViewTextBoxColumn3071.Name = "Longitude"
        DataGridViewTextBoxColumn3071.Width = 150
        '
        'DataGridViewTextBoxColumn3072
        '
        DataGridViewTextBoxColumn3072.HeaderText = "BatteryFault"
        DataGridViewTextBoxColumn3072.MinimumWidth = 8
        DataGridViewTextBoxColumn3072.Name = "BackupPower"
        DataGridViewTextBoxColumn3072.Width = 150
        '
        'DataGridViewCheckBoxColumn637
        '
        DataGridViewCheckBoxColumn637.HeaderText = "Validated"
        DataGridViewCheckBoxColumn637.MinimumWidth = 8
        DataGridViewCheckBoxColumn637.Name = "StsNe"
        DataGridViewCheckBoxColumn637.Width = 150
        '
        'DataGridViewTextBoxColumn3073
        '
        DataGridViewTextBoxColumn3073.HeaderText = "Uptime"
        DataGridViewTextBoxColumn3073.MinimumWidth = 8
        DataGridViewTextBoxColumn3073.Name = "UserId"
        DataGridViewTextBoxColumn3073.Width = 250
        '
        'DataGridViewTextBoxColumn3074
        '
        DataGridViewTextBoxColumn3074.HeaderText = "Start"
        DataGridViewTextBoxColumn3074.MinimumWidth = 8
        DataGridViewTextBoxColumn3074.Name = "Stop"
        DataGridViewTextBoxColumn3074.Width = 150
        '
        'DataGridViewTextBoxColumn3075
        '
        DataGridViewTextBoxColumn3075.HeaderText = "Duration"
        DataGridViewTextBoxColumn3075.MinimumWidth = 8
        DataGridViewTextBoxColumn3075.Name = "TimeEnd"
        DataGridViewTextBoxColumn3075.Width = 150
        '
        'DataGridViewTextBoxColumn3076
        '
        DataGridViewTextBoxColumn3076.HeaderText = "Isr31"
        DataGridViewTextBoxColumn3076.MinimumWidth = 8
        DataGridViewTextBoxColumn3076.Name = "Current3"
        DataGridViewTextBoxColumn3076.Width = 50
        '
        'DataGridViewTextBoxColumn3077
        '
        DataGridViewTextBoxColumn3077.HeaderText = "Power"
        DataGridViewTextBoxColumn3077.MinimumWidth = 8
        DataGridViewTextBoxColumn3077.Name = "YearProduction3"
        DataGridViewTextBoxColumn3077.Width = 50
        '
        'DataGridViewTextBoxColumn3078
        '
        DataGridViewTextBoxColumn3078.HeaderText = "Percent"
        DataGridViewTextBoxColumn3078.MinimumWidth = 8
        DataGridViewTextBoxColumn3078.Name = "Produced3"
        DataGridViewTextBoxColumn3078.Width = 50
        '
        'DataGridViewCheckBoxColumn638
        '
        DataGridViewCheckBoxColumn638.HeaderText = "BatteryHealth"
        DataGridViewCheckBoxColumn638.MinimumWidth = 8
        DataGridViewCheckBoxColumn638.Name = "Nickname3"
        DataGridViewCheckBoxColumn638.Width = 50
        '
        'DataGridViewTextBoxColumn3079
        '
        DataGridViewTextBoxColumn3079.HeaderText = "BatteryCurrent"
        DataGridViewTextBoxColumn3079.MinimumWidth = 8
        DataGridViewTextBoxColumn3079.Name = "BelbedexId3"
        DataGridViewTextBoxColumn3079.Width = 150
        '
        'DataGridViewTextBoxColumn3080
        '
        DataGridViewTextBoxColumn3080.HeaderText = "Address"
        DataGridViewTextBoxColumn3080.MinimumWidth = 8
        DataGridViewTextBoxColumn3080.Name = "Latitude3"
        DataGridViewTextBoxColumn3080.Width = 150
        '
        'DataGridViewTextBoxColumn3081
        '
        DataGridViewTextBoxColumn3081.HeaderText = "Condition"
        DataGridViewTextBoxColumn3081.MinimumWidth = 8
        DataGridViewTextBoxColumn3081.Name = "Longitude3"
        DataGridViewTextBoxColumn3081.Width = 150
        '
        'DataGridViewTextBoxColumn3082
        '
        DataGridViewTextBoxColumn3082.HeaderText = "BatteryFault"
        DataGridViewTextBoxColumn3082.MinimumWidth = 8
        DataGridViewTextBoxColumn3082.Name = "BackupPower3"
        DataGridViewTextBoxColumn3082.Width = 150
        '
        'DataGridViewCheckBoxColumn639
        '
        DataGridViewCheckBoxColumn639.HeaderText = "Validated"
        DataGridViewCheckBoxColumn639.MinimumWidth = 8
        DataGridViewCheckBoxColumn639.Name = "StsNe3"
        DataGridViewCheckBoxColumn639.Width = 150
        '
        'DataGridViewTextBoxColumn3083
        '
        DataGridViewTextBoxColumn3083.HeaderText = "Uptime"
        DataGridViewTextBoxColumn3083.MinimumWidth = 8
        DataGridViewTextBoxColumn3083.Name = "UserId3"
        DataGridViewTextBoxColumn3083.Width = 250
        '
        'DataGridViewTextBoxColumn3084
        '
        DataGridViewTextBoxColumn3084.HeaderText = "Start"
        DataGridViewTextBoxColumn3084.MinimumWidth = 8
        DataGridViewTextBoxColumn3084.Name = "Stop3"
        DataGridViewTextBoxColumn3084.Width = 150
        '
        'DataGridViewTextBoxColumn3085
        '
        DataGridViewTextBoxColumn3085.HeaderText = "Duration"
        DataGridViewTextBoxColumn3085.MinimumWidth = 8
        DataGridViewTextBoxColumn3085.Name = "TimeEnd3"
        DataGridViewTextBoxColumn3085.Width = 150
        '
        'DataGridViewTextBoxColumn3086
        '
        DataGridViewTextBoxColumn3086.HeaderText = "Isr31"
        DataGridViewTextBoxColumn3086.MinimumWidth = 8
        DataGridViewTextBoxColumn3086.Name = "Current4"
        DataGridViewTextBoxColumn3086.Width = 50
        '
        'DataGridViewTextBoxColumn3087
        '
        DataGridViewTextBoxColumn3087.HeaderText = "Power"
        DataGridViewTextBoxColumn3087.MinimumWidth = 8
        DataGridViewTextBoxColumn3087.Name = "YearProduction4"
        DataGridViewTextBoxColumn3087.Width = 50
        '
        'DataGridViewTextBoxColumn3088
        '
        DataGridViewTextBoxColumn3088.HeaderText = "Percent"
        DataGridViewTextBoxColumn3088.MinimumWidth = 8
        DataGridViewTextBoxColumn3088.Name = "Produced4"
        DataGridViewTextBoxColumn3088.Width = 50
        '
        'DataGridViewCheckBoxColumn640
        '
        DataGridViewCheckBoxColumn640.HeaderText = "BatteryHealth"
        DataGridViewCheckBoxColumn640.MinimumWidth = 8
        DataGridViewCheckBoxColumn640.Name = "Nickname4"
        DataGridViewCheckBoxColumn640.Width = 50
        '
        'DataGridViewTextBoxColumn3089
        '
        DataGridViewTextBoxColumn3089.HeaderText = "BatteryCurrent"
        DataGridViewTextBoxColumn3089.MinimumWidth = 8
        DataGridViewTextBoxColumn3089.Name = "BelbedexId4"
        DataGridViewTextBoxColumn3089.Width = 150
        '
        'DataGridViewTextBoxColumn3090
        '
        DataGridViewTextBoxColumn3090.HeaderText = "Address"
        DataGridViewTextBoxColumn3090.MinimumWidth = 8
        DataGridViewTextBoxColumn3090.Name = "Latitude4"
        DataGridViewTextBoxColumn3090.Width = 150
        '
        'DataGridViewTextBoxColumn3091
        '
        DataGridViewTextBoxColumn3091.HeaderText = "Condition"
        DataGridViewTextBoxColumn3091.MinimumWidth = 8
        DataGridViewTextBoxColumn3091.Name = "Longitude4"
        DataGridViewTextBoxColumn3091.Width = 150
        '
        'DataGridViewTextBoxColumn3092
        '
        DataGridViewTextBoxColumn3092.HeaderText = "BatteryFault"
        DataGridViewTextBoxColumn3092.MinimumWidth = 8
        DataGridViewTextBoxColumn3092.Name = "BackupPower4"
        DataGridViewTextBoxColumn3092.Width = 150
        '
        'DataGridViewCheckBoxColumn641
        '
        DataGridViewCheckBoxColumn641.HeaderText = "Validated"
        DataGridViewCheckBoxColumn641.MinimumWidth = 8
        DataGridViewCheckBoxColumn641.Name = "StsNe4"
        DataGridViewCheckBoxColumn641.Width = 150
        '
        'DataGridViewTextBoxColumn3093
        '
        DataGridViewTextBoxColumn3093.HeaderText = "Uptime"
        DataGridViewTextBoxColumn3093.MinimumWidth = 8
        DataGridViewTextBoxColumn3093.Name = "UserId4"
        DataGridViewTextBoxColumn3093.Width = 250
        '
        'DataGridViewTextBoxColumn3094
        '
        DataGridViewTextBoxColumn3094.HeaderText = "Start"
        DataGridViewTextBoxColumn3094.MinimumWidth = 8
        DataGridViewTextBoxColumn3094.Name = "Stop4"
        DataGridViewTextBoxColumn3094.Width = 150
        '
        'DataGridViewTextBoxColumn3095
        '
        DataGridViewTextBoxColumn3095.HeaderText = "Duration"
        DataGridViewTextBoxColumn3095.MinimumWidth = 8
        DataGridViewTextBoxColumn3095.Name = "TimeEnd4"
        DataGridViewTextBoxColumn3095.Width = 150
        '
        'DataGridViewTextBoxColumn3096
        '
        DataGridViewTextBoxColumn3096.HeaderText = "Isr31"
        DataGridViewTextBoxColumn3096.MinimumWidth = 8
        DataGridViewTextBoxColumn3096.Name = "Current5"
        DataGridViewTextBoxColumn3096.Width = 50
        '
        'DataGridViewTextBoxColumn3097
        '
        DataGridViewTextBoxColumn3097.HeaderText = "Power"
        DataGridViewTextBoxColumn3097.MinimumWidth = 8
        DataGridViewTextBoxColumn3097.Name = "YearProduction5"
        DataGridViewTextBoxColumn3097.Width = 50
        '
        'DataGridViewTextBoxColumn3098
        '
        DataGridViewTextBoxColumn3098.HeaderText = "Percent"
        DataGridViewTextBoxColumn3098.MinimumWidth = 8
        DataGridViewTextBoxColumn3098.Name = "Produced5"
        DataGridViewTextBoxColumn3098.Width = 50
        '
        'DataGridViewCheckBoxColumn642
        '
        DataGridViewCheckBoxColumn642.HeaderText = "BatteryHealth"
        DataGridViewCheckBoxColumn642.MinimumWidth = 8
        DataGridViewCheckBoxColumn642.Name = "Nickname5"
        DataGridViewCheckBoxColumn642.Width = 50
        '
        'DataGridViewTextBoxColumn3099
        '
        DataGridViewTextBoxColumn3099.HeaderText = "BatteryCurrent"
        DataGridViewTextBoxColumn3099.MinimumWidth = 8
        DataGridViewTextBoxColumn3099.Name = "BelbedexId5"
        DataGridViewTextBoxColumn3099.Width = 150
        '
        'DataGridViewTextBoxColumn3100
        '
        DataGridViewTextBoxColumn3100.HeaderText = "Address"
        DataGridViewTextBoxColumn3100.MinimumWidth = 8
        DataGridViewTextBoxColumn3100.Name = "Latitude5"
        DataGridViewTextBoxColumn3100.Width = 150
        '
        'DataGridViewTextBoxColumn3101
        '
        DataGridViewTextBoxColumn3101.HeaderText = "Condition"
        DataGridViewTextBoxColumn3101.MinimumWidth = 8
        DataGridViewTextBoxColumn3101.Name = "Longitude5"
        DataGridViewTextBoxColumn3101.Width = 150
        '
        'DataGridViewTextBoxColumn3102
        '
        DataGridViewTextBoxColumn3102.HeaderText = "BatteryFault"
        DataGridViewTextBoxColumn3102.MinimumWidth = 8
        DataGridViewTextBoxColumn3102.Name = "BackupPower5"
        DataGridViewTextBoxColumn3102.Width = 150
        '
        'DataGridViewCheckBoxColumn643
        '
        DataGridViewCheckBoxColumn643.HeaderText = "Validated"
        DataGridViewCheckBoxColumn643.MinimumWidth = 8
        DataGridViewCheckBoxColumn643.Name = "StsNe5"
        DataGridViewCheckBoxColumn643.Width = 150
        '
        'DataGridViewTextBoxColumn3103
        '
        DataGridViewTextBoxColumn3103.HeaderText = "Uptime"
        DataGridViewTextBoxColumn3103.MinimumWidth = 8
        DataGridViewTextBoxColumn3103.Name = "UserId5"
        DataGridViewTextBoxColumn3103.Width = 250
        '
        'DataGridViewTextBoxColumn3104
        '
        DataGridViewTextBoxColumn3104.HeaderText = "Start"
        DataGridViewTextBoxColumn3104.MinimumWidth = 8
        DataGridViewTextBoxColumn3104.Name = "Stop5"
        DataGridViewTextBoxColumn3104.Width = 150
        '
        'DataGridViewTextBoxColumn3105
        '
        DataGridViewTextBoxColumn3105.HeaderText = "Duration"
        DataGridViewTextBoxColumn3105.MinimumWidth = 8
        DataGridViewTextBoxColumn3105.Name = "TimeEnd5"
        DataGridViewTextBoxColumn3105.Width = 150
        '
        'DataGridViewTextBoxColumn3106
        '
        DataGridViewTextBoxColumn3106.HeaderText = "Isr31"
        DataGridViewTextBoxColumn3106.MinimumWidth = 8
        DataGridViewTextBoxColumn3106.Name = "Current6"
        DataGridViewTextBoxColumn3106.Width = 50
        '
        'DataGridViewTextBoxColumn3107
        '
        DataGridViewTextBoxColumn3107.HeaderText = "Power"
        DataGridViewTextBoxColumn3107.MinimumWidth = 8
        DataGridViewTextBoxColumn3107.Name = "YearProduction6"
        DataGridViewTextBoxColumn3107.Width = 50
        '
        'DataGridViewTextBoxColumn3108
        '
        DataGridViewTextBoxColumn3108.HeaderText = "Percent"
        DataGridViewTextBoxColumn3108.MinimumWidth = 8
        DataGridViewTextBoxColumn3108.Name = "Produced6"
        DataGridViewTextBoxColumn3108.Width = 50
        '
        'DataGridViewCheckBoxColumn644
        '
        DataGridViewCheckBoxColumn644.HeaderText = "BatteryHealth"
        DataGridViewCheckBoxColumn644.MinimumWidth = 8
        DataGridViewCheckBoxColumn644.Name = "Nickname6"
        DataGridViewCheckBoxColumn644.Width = 50
        '
        'DataGridViewTextBoxColumn3109
        '
        DataGridViewTextBoxColumn3109.HeaderText = "BatteryCurrent"
        DataGridViewTextBoxColumn3109.MinimumWidth = 8
        DataGridViewTextBoxColumn3109.Name = "BelbedexId6"
        DataGridViewTextBoxColumn3109.Width = 150
        '
        'DataGridViewTextBoxColumn3110
        '
        DataGridViewTextBoxColumn3110.HeaderText = "Address"
        DataGridViewTextBoxColumn3110.MinimumWidth = 8
        DataGridViewTextBoxColumn3110.Name = "Latitude6"
        DataGridViewTextBoxColumn3110.Width = 150
        '
        'DataGridViewTextBoxColumn3111
        '
        DataGridViewTextBoxColumn3111.HeaderText = "Condition"
        DataGridViewTextBoxColumn3111.MinimumWidth = 8
        DataGridViewTextBoxColumn3111.Name = "Longitude6"
        DataGridViewTextBoxColumn3111.Width = 150
        '
        'DataGridViewTextBoxColumn3112
        '
        DataGridViewTextBoxColumn3112.HeaderText = "BatteryFault"
        DataGridViewTextBoxColumn3112.MinimumWidth = 8
        DataGridViewTextBoxColumn3112.Name = "BackupPower6"
        DataGridViewTextBoxColumn3112.Width = 150
        '
        'DataGridViewCheckBoxColumn645
        '
        DataGridViewCheckBoxColumn645.HeaderText = "Validated"
        DataGridViewCheckBoxColumn645.MinimumWidth = 8
        DataGridViewCheckBoxColumn645.Name = "StsNe6"
        DataGridViewCheckBoxColumn645.Width = 150
        '
        'DataGridViewTextBoxColumn3113
        '
        DataGridViewTextBoxColumn3113.HeaderText = "Uptime"
        DataGridViewTextBoxColumn3113.MinimumWidth = 8
        DataGridViewTextBoxColumn3113.Name = "UserId6"
        DataGridViewTextBoxColumn3113.Width = 250
        '
        'DataGridViewTextBoxColumn3114
        '
        DataGridViewTextBoxColumn3114.HeaderText = "Start"
        DataGridViewTextBoxColumn3114.MinimumWidth = 8
        DataGridViewTextBoxColumn3114.Name = "Stop6"
        DataGridViewTextBoxColumn3114.Width = 150
        '
        'DataGridViewTextBoxColumn3115
        '
        DataGridViewTextBoxColumn3115.HeaderText = "Duration"
        DataGridViewTextBoxColumn3115.MinimumWidth = 8
        DataGridViewTextBoxColumn3115.Name = "TimeEnd6"
        DataGridViewTextBoxColumn3115.Width = 150
        '
        'DataGridViewTextBoxColumn3116
        '
        DataGridViewTextBoxColumn3116.HeaderText = "Isr31"
        DataGridViewTextBoxColumn3116.MinimumWidth = 8
        DataGridViewTextBoxColumn3116.Name = "Current7"
        DataGridViewTextBoxColumn3116.Width = 50
        '
        'DataGridViewTextBoxColumn3117
        '
        DataGridViewTextBoxColumn3117.HeaderText = "Power"
        DataGridViewTextBoxColumn3117.MinimumWidth = 8
        DataGridViewTextBoxColumn3117.Name = "YearProduction7"
        DataGridViewTextBoxColumn3117.Width = 50
        '
        'DataGridViewTextBoxColumn3118
        '
        DataGridViewTextBoxColumn3118.HeaderText = "Percent"
        DataGridViewTextBoxColumn3118.MinimumWidth = 8
        DataGridViewTextBoxColumn3118.Name = "Produced7"
        DataGridViewTextBoxColumn3118.Width = 50
        '
        'DataGridViewCheckBoxColumn646
        '
        DataGridViewCheckBoxColumn646.HeaderText = "BatteryHealth"
        DataGridViewCheckBoxColumn646.MinimumWidth = 8
        DataGridViewCheckBoxColumn646.Name = "Nickname7"
        DataGridViewCheckBoxColumn646.Width = 50
        '
        'DataGridViewTextBoxColumn3119
        '
        DataGridViewTextBoxColumn3119.HeaderText = "BatteryCurrent"
        DataGridViewTextBoxColumn3119.MinimumWidth = 8
        DataGridViewTextBoxColumn3119.Name = "BelbedexId7"
        DataGridViewTextBoxColumn3119.Width = 150
        '
        'DataGridViewTextBoxColumn3120
        '
        DataGridViewTextBoxColumn3120.HeaderText = "Address"
        DataGridViewTextBoxColumn3120.MinimumWidth = 8
        DataGridViewTextBoxColumn3120.Name = "Latitude7"
        DataGridViewTextBoxColumn3120.Width = 150
        '
        'DataGridViewTextBoxColumn3121
        '
        DataGridViewTextBoxColumn3121.HeaderText = "Condition"
        DataGridViewTextBoxColumn3121.MinimumWidth = 8
        DataGridViewTextBoxColumn3121.Name = "Longitude7"
        DataGridViewTextBoxColumn3121.Width = 150
        '
        'DataGridViewTextBoxColumn3122
        '
        DataGridViewTextBoxColumn3122.HeaderText = "BatteryFault"
        DataGridViewTextBoxColumn3122.MinimumWidth = 8
        DataGridViewTextBoxColumn3122.Name = "BackupPower7"
        DataGridViewTextBoxColumn3122.Width = 150
        '
        'DataGridViewCheckBoxColumn647
        '
        DataGridViewCheckBoxColumn647.HeaderText = "Validated"
        DataGridViewCheckBoxColumn647.MinimumWidth = 8
        DataGridViewCheckBoxColumn647.Name = "StsNe7"
        DataGridViewCheckBoxColumn647.Width = 150
        '
        'DataGridViewTextBoxColumn3123
        '
        DataGridViewTextBoxColumn3123.HeaderText = "Uptime"
        DataGridViewTextBoxColumn3123.MinimumWidth = 8
        DataGridViewTextBoxColumn3123.Name = "UserId7"
        DataGridViewTextBoxColumn3123.Width = 250
        '
        'DataGridViewTextBoxColumn3124
        '
        DataGridViewTextBoxColumn3124.HeaderText = "Start"
        DataGridViewTextBoxColumn3124.MinimumWidth = 8
        DataGridViewTextBoxColumn3124.Name = "Stop7"
        DataGridViewTextBoxColumn3124.Width = 150
        '
        'DataGridViewTextBoxColumn3125
        '
        DataGridViewTextBoxColumn3125.HeaderText = "Duration"
        DataGridViewTextBoxColumn3125.MinimumWidth = 8
        DataGridViewTextBoxColumn3125.Name = "TimeEnd7"
        DataGridViewTextBoxColumn3125.Width = 150
        '
        'DataGridViewTextBoxColumn3126
        '
        DataGridViewTextBoxColumn3126.HeaderText = "Isr31"
        DataGridViewTextBoxColumn3126.MinimumWidth = 8
        DataGridViewTextBoxColumn3126.Name = "Current8"
        DataGridViewTextBoxColumn3126.Width = 50
        '
        'DataGridViewTextBoxColumn3127
        '
        DataGridViewTextBoxColumn3127.HeaderText = "Power"
        DataGridViewTextBoxColumn3127.MinimumWidth = 8
        DataGridViewTextBoxColumn3127.Name = "YearProduction8"
        DataGridViewTextBoxColumn3127.Width = 50
        '
        'DataGridViewTextBoxColumn3128
        '
        DataGridViewTextBoxColumn3128.HeaderText = "Percent"
        DataGridViewTextBoxColumn3128.MinimumWidth = 8
        DataGridViewTextBoxColumn3128.Name = "Produced8"
        DataGridViewTextBoxColumn3128.Width = 50
        '
        'DataGridViewCheckBoxColumn648
        '
        DataGridViewCheckBoxColumn648.HeaderText = "BatteryHealth"
        DataGridViewCheckBoxColumn648.MinimumWidth = 8
        DataGridViewCheckBoxColumn648.Name = "Nickname8"
        DataGridViewCheckBoxColumn648.Width = 50
        '
        'DataGridViewTextBoxColumn3129
        '
        DataGridViewTextBoxColumn3129.HeaderText = "BatteryCurrent"
        DataGridViewTextBoxColumn3129.MinimumWidth = 8
        DataGridViewTextBoxColumn3129.Name = "BelbedexId8"
        DataGridViewTextBoxColumn3129.Width = 150
        '
        'DataGridViewTextBoxColumn3130
        '
        DataGridViewTextBoxColumn3130.HeaderText = "Address"
        DataGridViewTextBoxColumn3130.MinimumWidth = 8
        DataGridViewTextBoxColumn3130.Name = "Latitude8"
        DataGridViewTextBoxColumn3130.Width = 150
        '
        'DataGridViewTextBoxColumn3131
        '
        DataGridViewTextBoxColumn3131.HeaderText = "Condition"
        DataGridViewTextBoxColumn3131.MinimumWidth = 8
        DataGridViewTextBoxColumn3131.Name = "Longitude8"
        DataGridViewTextBoxColumn3131.Width = 150
        '
        'DataGridViewTextBoxColumn3132
        '
        DataGridViewTextBoxColumn3132.HeaderText = "BatteryFault"
        DataGridViewTextBoxColumn3132.MinimumWidth = 8
        DataGridViewTextBoxColumn3132.Name = "BackupPower8"
        DataGridViewTextBoxColumn3132.Width = 150
        '
        'DataGridViewCheckBoxColumn649
        '
        DataGridViewCheckBoxColumn649.HeaderText = "Validated"
        DataGridViewCheckBoxColumn649.MinimumWidth = 8
        DataGridViewCheckBoxColumn649.Name = "StsNe8"
        DataGridViewCheckBoxColumn649.Width = 150
        '
        'DataGridViewTextBoxColumn3133
        '
        DataGridViewTextBoxColumn3133.HeaderText = "Uptime"
        DataGridViewTextBoxColumn3133.MinimumWidth = 8
        DataGridViewTextBoxColumn3133.Name = "UserId8"
        DataGridViewTextBoxColumn3133.Width = 250
        '
        'DataGridViewTextBoxColumn3134
        '
        DataGridViewTextBoxColumn3134.HeaderText = "Start"
        DataGridViewTextBoxColumn3134.MinimumWidth = 8
        DataGridViewTextBoxColumn3134.Name = "Stop8"
        DataGridViewTextBoxColumn3134.Width = 150
        '
        'DataGridViewTextBoxColumn3135
        '
        DataGridViewTextBoxColumn3135.HeaderText = "Duration"
        DataGridViewTextBoxColumn3135.MinimumWidth = 8
        DataGridViewTextBoxColumn3135.Name = "TimeEnd8"
        DataGridViewTextBoxColumn3135.Width = 150
        '
        'DataGridViewTextBoxColumn3136
        '
        DataGridViewTextBoxColumn3136.HeaderText = "Isr31"
        DataGridViewTextBoxColumn3136.MinimumWidth = 8
        DataGridViewTextBoxColumn3136.Name = "Current9"
        DataGridViewTextBoxColumn3136.Width = 50
        '
        'DataGridViewTextBoxColumn3137
        '
        DataGridViewTextBoxColumn3137.HeaderText = "Power"
        DataGridViewTextBoxColumn3137.MinimumWidth = 8
        DataGridViewTextBoxColumn3137.Name = "YearProduction9"
        DataGridViewTextBoxColumn3137.Width = 50
        '
        'DataGridViewTextBoxColumn3138
        '
        DataGridViewTextBoxColumn3138.HeaderText = "Percent"
        DataGridViewTextBoxColumn3138.MinimumWidth = 8
        DataGridViewTextBoxColumn3138.Name = "Produced9"
        DataGridViewTextBoxColumn3138.Width = 50
        '
        'DataGridViewCheckBoxColumn650
        '
        DataGridViewCheckBoxColumn650.HeaderText = "BatteryHealth"
        DataGridViewCheckBoxColumn650.MinimumWidth = 8
        DataGridViewCheckBoxColumn650.Name = "Nickname9"
        DataGridViewCheckBoxColumn650.Width = 50
        '
        'DataGridViewTextBoxColumn3139
        '
        DataGridViewTextBoxColumn3139.HeaderText = "BatteryCurrent"
        DataGridViewTextBoxColumn3139.MinimumWidth = 8
        DataGridViewTextBoxColumn3139.Name = "BelbedexId9"
        DataGridViewTextBoxColumn3139.Width = 150
        '
        'DataGridViewTextBoxColumn3140
        '
        DataGridViewTextBoxColumn3140.HeaderText = "Address"
        DataGridViewTextBoxColumn3140.MinimumWidth = 8
        DataGridViewTextBoxColumn3140.Name = "Latitude9"
        DataGridViewTextBoxColumn3140.Width = 150
        '
        'DataGridViewTextBoxColumn3141
        '
        DataGridViewTextBoxColumn3141.HeaderText = "Condition"
        DataGridViewTextBoxColumn3141.MinimumWidth = 8
        DataGridViewTextBoxColumn3141.Name = "Longitude9"
        DataGridViewTextBoxColumn3141.Width = 150
        '
        'DataGridViewTextBoxColumn3142
        '
        DataGridViewTextBoxColumn3142.HeaderText = "BatteryFault"
        DataGridViewTextBoxColumn3142.MinimumWidth = 8
        DataGridViewTextBoxColumn3142.Name = "BackupPower9"
        DataGridViewTextBoxColumn3142.Width = 150
        '
        'DataGridViewCheckBoxColumn651
        '
        DataGridViewCheckBoxColumn651.HeaderText = "Validated"
        DataGridViewCheckBoxColumn651.MinimumWidth = 8
        DataGridViewCheckBoxColumn651.Name = "StsNe9"
        DataGridViewCheckBoxColumn651.Width = 150
        '
        'DataGridViewTextBoxColumn3143
        '
        DataGridViewTextBoxColumn3143.HeaderText = "Uptime"
        DataGridViewTextBoxColumn3143.MinimumWidth = 8
        DataGridViewTextBoxColumn3143.Name = "UserId9"
        DataGridViewTextBoxColumn3143.Width = 250
        '
        'DataGridViewTextBoxColumn3144
        '
        DataGridViewTextBoxColumn3144.HeaderText = "Start"
        DataGridViewTextBoxColumn3144.MinimumWidth = 8
        DataGridViewTextBoxColumn3144.Name = "Stop9"
        DataGridViewTextBoxColumn3144.Width = 150
        '
        'DataGridViewTextBoxColumn3145
        '
        DataGridViewTextBoxColumn3145.HeaderText = "Duration"
        DataGridViewTextBoxColumn3145.MinimumWidth = 8
        DataGridViewTextBoxColumn3145.Name = "TimeEnd9"
        DataGridViewTextBoxColumn3145.Width = 150
        '
        'DataGridViewTextBoxColumn3146
        '
        DataGridViewTextBoxColumn3146.HeaderText = "Isr31"
        DataGridViewTextBoxColumn3146.MinimumWidth = 8
        DataGridViewTextBoxColumn3146.Name = "Current10"
        DataGridViewTextBoxColumn3146.Width = 50
        '
        'DataGridViewTextBoxColumn3147
        '
        DataGridViewTextBoxColumn3147.HeaderText = "Power"
        DataGridViewTextBoxColumn3147.MinimumWidth = 8
        DataGridViewTextBoxColumn3147.Name = "YearProduction10"
        DataGridViewTextBoxColumn3147.Width = 50
        '
        'DataGridViewTextBoxColumn3148
        '
        DataGridViewTextBoxColumn3148.HeaderText = "Percent"
        DataGridViewTextBoxColumn3148.MinimumWidth = 8
        DataGridViewTextBoxColumn3148.Name = "Produced10"
        DataGridViewTextBoxColumn3148.Width = 50
        '
        'DataGridViewCheckBoxColumn652
        '
        DataGridViewCheckBoxColumn652.HeaderText = "BatteryHealth"
        DataGridViewCheckBoxColumn652.MinimumWidth = 8
        DataGridViewCheckBoxColumn652.Name = "Nickname10"
        DataGridViewCheckBoxColumn652.Width = 50
        '
        'DataGridViewTextBoxColumn3149
        '
        DataGridViewTextBoxColumn3149.HeaderText = "BatteryCurrent"
        DataGridViewTextBoxColumn3149.MinimumWidth = 8
        DataGridViewTextBoxColumn3149.Name = "BelbedexId10"
        DataGridViewTextBoxColumn3149.Width = 150
        '
        'DataGridViewTextBoxColumn3150
        '
        DataGridViewTextBoxColumn3150.HeaderText = "Address"
        DataGridViewTextBoxColumn3150.MinimumWidth = 8
        DataGridViewTextBoxColumn3150.Name = "Latitude10"
        DataGridViewTextBoxColumn3150.Width = 150
        '
        'DataGridViewTextBoxColumn3151
        '
        DataGridViewTextBoxColumn3151.HeaderText = "Condition"
        DataGridViewTextBoxColumn3151.MinimumWidth = 8
        DataGridViewTextBoxColumn3151.Name = "Longitude10"
        DataGridViewTextBoxColumn3151.Width = 150
        '
        'DataGridViewTextBoxColumn3152
        '
        DataGridViewTextBoxColumn3152.HeaderText = "BatteryFault"
        DataGridViewTextBoxColumn3152.MinimumWidth = 8
        DataGridViewTextBoxColumn3152.Name = "BackupPower10"
        DataGridViewTextBoxColumn3152.Width = 150
        '
        'DataGridViewCheckBoxColumn653
        '
        DataGridViewCheckBoxColumn653.HeaderText = "Validated"
        DataGridViewCheckBoxColumn653.MinimumWidth = 8
        DataGridViewCheckBoxColumn653.Name = "StsNe10"
        DataGridViewCheckBoxColumn653.Width = 150
        '
        'DataGridViewTextBoxColumn3153
        '
        DataGridViewTextBoxColumn3153.HeaderText = "Uptime"
        DataGridViewTextBoxColumn3153.MinimumWidth = 8
        DataGridViewTextBoxColumn3153.Name = "UserId10"
        DataGridViewTextBoxColumn3153.Width = 250
        '
        'DataGridViewTextBoxColumn3154
        '
        DataGridViewTextBoxColumn3154.HeaderText = "Start"
        DataGridViewTextBoxColumn3154.MinimumWidth = 8
        DataGridViewTextBoxColumn3154.Name = "Stop10"
        DataGridViewTextBoxColumn3154.Width = 150
        '
        'DataGridViewTextBoxColumn3155
        '
        DataGridViewTextBoxColumn3155.HeaderText = "Duration"
        DataGridViewTextBoxColumn3155.MinimumWidth = 8
        DataGridViewTextBoxColumn3155.Name = "TimeEnd10"
        DataGridViewTextBoxColumn3155.Width = 150
        '
        'DataGridViewTextBoxColumn3156
        '
        DataGridViewTextBoxColumn3156.HeaderText = "Isr31"
        DataGridViewTextBoxColumn3156.MinimumWidth = 8
        DataGridViewTextBoxColumn3156.Name = "Current11"
        DataGridViewTextBoxColumn3156.Width = 50
        '
        'DataGridViewTextBoxColumn3157
        '
        DataGridViewTextBoxColumn3157.HeaderText = "Power"
        DataGridViewTextBoxColumn3157.MinimumWidth = 8
        DataGridViewTextBoxColumn3157.Name = "YearProduction11"
        DataGridViewTextBoxColumn3157.Width = 50
        '
        'DataGridViewTextBoxColumn3158
        '
        DataGridViewTextBoxColumn3158.HeaderText = "Percent"
        DataGridViewTextBoxColumn3158.MinimumWidth = 8
        DataGridViewTextBoxColumn3158.Name = "Produced11"
        DataGridViewTextBoxColumn3158.Width = 50
        '
        'DataGridViewCheckBoxColumn654
        '
        DataGridViewCheckBoxColumn654.HeaderText = "BatteryHealth"
        DataGridViewCheckBoxColumn654.MinimumWidth = 8
        DataGridViewCheckBoxColumn654.Name = "Nickname11"
        DataGridViewCheckBoxColumn654.Width = 50
        '
        'DataGridViewTextBoxColumn3159
        '
        DataGridViewTextBoxColumn3159.HeaderText = "BatteryCurrent"
        DataGridViewTextBoxColumn3159.MinimumWidth = 8
        DataGridViewTextBoxColumn3159.Name = "BelbedexId11"
        DataGridViewTextBoxColumn3159.Width = 150
        '
        'DataGridViewTextBoxColumn3160
        '
        DataGridViewTextBoxColumn3160.HeaderText = "Address"
        DataGridViewTextBoxColumn3160.MinimumWidth = 8
        DataGridViewTextBoxColumn3160.Name = "Latitude11"
        DataGridViewTextBoxColumn3160.Width = 150
        '
        'DataGridViewTextBoxColumn3161
        '
        DataGridViewTextBoxColumn3161.HeaderText = "Condition"
        DataGridViewTextBoxColumn3161.MinimumWidth = 8
        DataGridViewTextBoxColumn3161.Name = "Longitude11"
        DataGridViewTextBoxColumn3161.Width = 150
        '
        'DataGridViewTextBoxColumn3162
        '
        DataGridViewTextBoxColumn3162.HeaderText = "BatteryFault"
        DataGridViewTextBoxColumn3162.MinimumWidth = 8
        DataGridViewTextBoxColumn3162.Name = "BackupPower11"
        DataGridViewTextBoxColumn3162.Width = 150
        '
        'DataGridViewCheckBoxColumn655
        '
        DataGridViewCheckBoxColumn655.HeaderText = "Validated"
        DataGridViewCheckBoxColumn655.MinimumWidth = 8
        DataGridViewCheckBoxColumn655.Name = "StsNe11"
        DataGridViewCheckBoxColumn655.Width = 150
        '
        'DataGridViewTextBoxColumn3163
        '
        DataGridViewTextBoxColumn3163.HeaderText = "Uptime"
        DataGridViewTextBoxColumn3163.MinimumWidth = 8
        DataGridViewTextBoxColumn3163.Name = "UserId11"
        DataGridViewTextBoxColumn3163.Width = 250
        '
        'DataGridViewTextBoxColumn3164
        '
        DataGridViewTextBoxColumn3164.HeaderText = "Start"
        DataGridViewTextBoxColumn3164.MinimumWidth = 8
        DataGridViewTextBoxColumn3164.Name = "Stop11"
        DataGridViewTextBoxColumn3164.Width = 150
        '
        'DataGridViewTextBoxColumn3165
        '
        DataGridViewTextBoxColumn3165.HeaderText = "Duration"
        DataGridViewTextBoxColumn3165.MinimumWidth = 8
        DataGridViewTextBoxColumn3165.Name = "TimeEnd11"
        DataGridViewTextBoxColumn3165.Width = 150
        '
        'DataGridViewTextBoxColumn3166
        '
        DataGridViewTextBoxColumn3166.HeaderText = "Isr31"
        DataGridViewTextBoxColumn3166.MinimumWidth = 8
        DataGridViewTextBoxColumn3166.Name = "Current12"
        DataGridViewTextBoxColumn3166.Width = 50
        '
        'DataGridViewTextBoxColumn3167
        '
        DataGridViewTextBoxColumn3167.HeaderText = "Power"
        DataGridViewTextBoxColumn3167.MinimumWidth = 8
        DataGridViewTextBoxColumn3167.Name = "YearProduction12"
        DataGridViewTextBoxColumn3167.Width = 50
        '
        'DataGridViewTextBoxColumn3168
        '
        DataGridViewTextBoxColumn3168.HeaderText = "Percent"
        DataGridViewTextBoxColumn3168.MinimumWidth = 8
        DataGridViewTextBoxColumn3168.Name = "Produced12"
        DataGridViewTextBoxColumn3168.Width = 50
        '
        'DataGridViewCheckBoxColumn656
        '
        DataGridViewCheckBoxColumn656.HeaderText = "BatteryHealth"
        DataGridViewCheckBoxColumn656.MinimumWidth = 8
        DataGridViewCheckBoxColumn656.Name = "Nickname12"
        DataGridViewCheckBoxColumn656.Width = 50
        '
        'DataGridViewTextBoxColumn3169
        '
        DataGridViewTextBoxColumn3169.HeaderText = "BatteryCurrent"
        DataGridViewTextBoxColumn3169.MinimumWidth = 8
        DataGridViewTextBoxColumn3169.Name = "BelbedexId12"
        DataGridViewTextBoxColumn3169.Width = 150
        '
        'DataGridViewTextBoxColumn3170
        '
        DataGridViewTextBoxColumn3170.HeaderText = "Address"
        DataGridViewTextBoxColumn3170.MinimumWidth = 8
        DataGridViewTextBoxColumn3170.Name = "Latitude12"
        DataGridViewTextBoxColumn3170.Width = 150
        '
        'DataGridViewTextBoxColumn3171
        '
        DataGridViewTextBoxColumn3171.HeaderText = "Condition"
        DataGridViewTextBoxColumn3171.MinimumWidth = 8
        DataGridViewTextBoxColumn3171.Name = "Longitude12"
        DataGridViewTextBoxColumn3171.Width = 150
        '
        'DataGridViewTextBoxColumn3172
        '
        DataGridViewTextBoxColumn3172.HeaderText = "BatteryFault"
        DataGridViewTextBoxColumn3172.MinimumWidth = 8
        DataGridViewTextBoxColumn3172.Name = "BackupPower12"
        DataGridViewTextBoxColumn3172.Width = 150
        '
        'DataGridViewCheckBoxColumn657
        '
        DataGridViewCheckBoxColumn657.HeaderText = "Validated"
        DataGridViewCheckBoxColumn657.MinimumWidth = 8
        DataGridViewCheckBoxColumn657.Name = "StsNe12"
        DataGridViewCheckBoxColumn657.Width = 150
        '
        'DataGridViewTextBoxColumn3173
        '
        DataGridViewTextBoxColumn3173.HeaderText = "Uptime"
        DataGridViewTextBoxColumn3173.MinimumWidth = 8
        DataGridViewTextBoxColumn3173.Name = "UserId12"
        DataGridViewTextBoxColumn3173.Width = 250
        '
        'DataGridViewTextBoxColumn3174
        '
        DataGridViewTextBoxColumn3174.HeaderText = "Start"
        DataGridViewTextBoxColumn3174.MinimumWidth = 8
        DataGridViewTextBoxColumn3174.Name = "Stop12"
        DataGridViewTextBoxColumn3174.Width = 150
        '
        'DataGridViewTextBoxColumn3175
        '
        DataGridViewTextBoxColumn3175.HeaderText = "Duration"
        DataGridViewTextBoxColumn3175.MinimumWidth = 8
        DataGridViewTextBoxColumn3175.Name = "TimeEnd12"
        DataGridViewTextBoxColumn3175.Width = 150
        '
        'DataGridViewTextBoxColumn3176
        '
        DataGridViewTextBoxColumn3176.HeaderText = "Isr31"
        DataGridViewTextBoxColumn3176.MinimumWidth = 8
        DataGridViewTextBoxColumn3176.Name = "Current13"
        DataGridViewTextBoxColumn3176.Width = 50
        '
        'DataGridViewTextBoxColumn3177
        '
        DataGridViewTextBoxColumn3177.HeaderText = "Power"
        DataGridViewTextBoxColumn3177.MinimumWidth = 8
        DataGridViewTextBoxColumn3177.Name = "YearProduction13"
        DataGridViewTextBoxColumn3177.Width = 50
        '
        'DataGridViewTextBoxColumn3178
        '
        DataGridViewTextBoxColumn3178.HeaderText = "Percent"
        DataGridViewTextBoxColumn3178.MinimumWidth = 8
        DataGridViewTextBoxColumn3178.Name = "Produced13"
        DataGridViewTextBoxColumn3178.Width = 50
        '
        'DataGridViewCheckBoxColumn658
        '
        DataGridViewCheckBoxColumn658.HeaderText = "BatteryHealth"
        DataGridViewCheckBoxColumn658.MinimumWidth = 8
        DataGridViewCheckBoxColumn658.Name = "Nickname13"
        DataGridViewCheckBoxColumn658.Width = 50
        '
        'DataGridViewTextBoxColumn3179
        '
        DataGridViewTextBoxColumn3179.HeaderText = "BatteryCurrent"
        DataGridViewTextBoxColumn3179.MinimumWidth = 8
        DataGridViewTextBoxColumn3179.Name = "BelbedexId13"
        DataGridViewTextBoxColumn3179.Width = 150
        '
        'DataGridViewTextBoxColumn3180
        '
        DataGridViewTextBoxColumn3180.HeaderText = "Address"
        DataGridViewTextBoxColumn3180.MinimumWidth = 8
        DataGridViewTextBoxColumn3180.Name = "Latitude13"
        DataGridViewTextBoxColumn3180.Width = 150
        '
        'DataGridViewTextBoxColumn3181
        '
        DataGridViewTextBoxColumn3181.HeaderText = "Condition"
        DataGridViewTextBoxColumn3181.MinimumWidth = 8
        DataGridViewTextBoxColumn3181.Name = "Longitude13"
        DataGridViewTextBoxColumn3181.Width = 150
        '
        'DataGridViewTextBoxColumn3182
        '
        DataGridViewTextBoxColumn3182.HeaderText = "BatteryFault"
        DataGridViewTextBoxColumn3182.MinimumWidth = 8
        DataGridViewTextBoxColumn3182.Name = "BackupPower13"
        DataGridViewTextBoxColumn3182.Width = 150
        '
        'DataGridViewCheckBoxColumn659
        '
        DataGridViewCheckBoxColumn659.HeaderText = "Validated"
        DataGridViewCheckBoxColumn659.MinimumWidth = 8
        DataGridViewCheckBoxColumn659.Name = "StsNe13"
        DataGridViewCheckBoxColumn659.Width = 150
        '
        'DataGridViewTextBoxColumn3183
        '
        DataGridViewTextBoxColumn3183.HeaderText = "Uptime"
        DataGridViewTextBoxColumn3183.MinimumWidth = 8
        DataGridViewTextBoxColumn3183.Name = "UserId13"
        DataGridViewTextBoxColumn3183.Width = 250
        '
        'DataGridViewTextBoxColumn3184
        '
        DataGridViewTextBoxColumn3184.HeaderText = "Start"
        DataGridViewTextBoxColumn3184.MinimumWidth = 8
        DataGridViewTextBoxColumn3184.Name = "Stop13"
        DataGridViewTextBoxColumn3184.Width = 150
        '
        'DataGridViewTextBoxColumn3185
        '
        DataGridViewTextBoxColumn3185.HeaderText = "Duration"
        DataGridViewTextBoxColumn3185.MinimumWidth = 8
        DataGridViewTextBoxColumn3185.Name = "TimeEnd13"
        DataGridViewTextBoxColumn3185.Width = 150
        '
        'DataGridViewTextBoxColumn3186
        '
        DataGridViewTextBoxColumn3186.HeaderText = "Isr31"
        DataGridViewTextBoxColumn3186.MinimumWidth = 8
        DataGridViewTextBoxColumn3186.Name = "Current14"
        DataGridViewTextBoxColumn3186.Width = 50
        '
        'DataGridViewTextBoxColumn3187
        '
        DataGridViewTextBoxColumn3187.HeaderText = "Power"
        DataGridViewTextBoxColumn3187.MinimumWidth = 8
        DataGridViewTextBoxColumn3187.Name = "YearProduction14"
        DataGridViewTextBoxColumn3187.Width = 50
        '
        'DataGridViewTextBoxColumn3188
        '
        DataGridViewTextBoxColumn3188.HeaderText = "Percent"
        DataGridViewTextBoxColumn3188.MinimumWidth = 8
        DataGridViewTextBoxColumn3188.Name = "Produced14"
        DataGridViewTextBoxColumn3188.Width = 50
        '
        'DataGridViewCheckBoxColumn660
        '
        DataGridViewCheckBoxColumn660.HeaderText = "BatteryHealth"
        DataGridViewCheckBoxColumn660.MinimumWidth = 8
        DataGridViewCheckBoxColumn660.Name = "Nickname14"
        DataGridViewCheckBoxColumn660.Width = 50
        '
        'DataGridViewTextBoxColumn3189
        '
        DataGridViewTextBoxColumn3189.HeaderText = "BatteryCurrent"
        DataGridViewTextBoxColumn3189.MinimumWidth = 8
        DataGridViewTextBoxColumn3189.Name = "BelbedexId14"
        DataGridViewTextBoxColumn3189.Width = 150
        '
        'DataGridViewTextBoxColumn3190
        '
        DataGridViewTextBoxColumn3190.HeaderText = "Address"
        DataGridViewTextBoxColumn3190.MinimumWidth = 8
        DataGridViewTextBoxColumn3190.Name = "Latitude14"
        DataGridViewTextBoxColumn3190.Width = 150
        '
        'DataGridViewTextBoxColumn3191
        '
        DataGridViewTextBoxColumn3191.HeaderText = "Condition"
        DataGridViewTextBoxColumn3191.MinimumWidth = 8
        DataGridViewTextBoxColumn3191.Name = "Longitude14"
        DataGridViewTextBoxColumn3191.Width = 150
        '
        'DataGridViewTextBoxColumn3192
        '
        DataGridViewTextBoxColumn3192.HeaderText = "BatteryFault"
        DataGridViewTextBoxColumn3192.MinimumWidth = 8
        DataGridViewTextBoxColumn3192.Name = "BackupPower14"
        DataGridViewTextBoxColumn3192.Width = 150
        '
        'DataGridViewCheckBoxColumn661
        '
        DataGridViewCheckBoxColumn661.HeaderText = "Validated"
        DataGridViewCheckBoxColumn661.MinimumWidth = 8
        DataGridViewCheckBoxColumn661.Name = "StsNe14"
        DataGridViewCheckBoxColumn661.Width = 150
        '
        'DataGridViewTextBoxColumn3193
        '
        DataGridViewTextBoxColumn3193.HeaderText = "Uptime"
        DataGridViewTextBoxColumn3193.MinimumWidth = 8
        DataGridViewTextBoxColumn3193.Name = "UserId14"
        DataGridViewTextBoxColumn3193.Width = 250
        '
        'DataGridViewTextBoxColumn3194
        '
        DataGridViewTextBoxColumn3194.HeaderText = "Start"
        DataGridViewTextBoxColumn3194.MinimumWidth = 8
        DataGridViewTextBoxColumn3194.Name = "Stop14"
        DataGridViewTextBoxColumn3194.Width = 150
        '
        'DataGridViewTextBoxColumn3195
        '
        DataGridViewTextBoxColumn3195.HeaderText = "Duration"
        DataGridViewTextBoxColumn3195.MinimumWidth = 8
        DataGridViewTextBoxColumn3195.Name = "TimeEnd14"
        DataGridViewTextBoxColumn3195.Width = 150
        '
        'DataGridViewTextBoxColumn3196
        '
        DataGridViewTextBoxColumn3196.HeaderText = "Isr31"
        DataGridViewTextBoxColumn3196.MinimumWidth = 8
        DataGridViewTextBoxColumn3196.Name = "Current15"
        DataGridViewTextBoxColumn3196.Width = 50
        '
        'DataGridViewTextBoxColumn3197
        '
        DataGridViewTextBoxColumn3197.HeaderText = "Power"
        DataGridViewTextBoxColumn3197.MinimumWidth = 8
        DataGridViewTextBoxColumn3197.Name = "YearProduction15"
        DataGridViewTextBoxColumn3197.Width = 50
        '
        'DataGridViewTextBoxColumn3198
        '
        DataGridViewTextBoxColumn3198.HeaderText = "Percent"
        DataGridViewTextBoxColumn3198.MinimumWidth = 8
        DataGridViewTextBoxColumn3198.Name = "Produced15"
        DataGridViewTextBoxColumn3198.Width = 50
        '
        'DataGridViewCheckBoxColumn662
        '
        DataGridViewCheckBoxColumn662.HeaderText = "BatteryHealth"
        DataGridViewCheckBoxColumn662.MinimumWidth = 8
        DataGridViewCheckBoxColumn662.Name = "Nickname15"
        DataGridViewCheckBoxColumn662.Width = 50
        '
        'DataGridViewTextBoxColumn3199
        '
        DataGridViewTextBoxColumn3199.HeaderText = "BatteryCurrent"
        DataGridViewTextBoxColumn3199.MinimumWidth = 8
        DataGridViewTextBoxColumn3199.Name = "BelbedexId15"
        DataGridViewTextBoxColumn3199.Width = 150
        '
        'DataGridViewTextBoxColumn3200
        '
        DataGridViewTextBoxColumn3200.HeaderText = "Address"
        DataGridViewTextBoxColumn3200.MinimumWidth = 8
        DataGridViewTextBoxColumn3200.Name = "Latitude15"
        DataGridViewTextBoxColumn3200.Width = 150
        '
        'DataGridViewTextBoxColumn3201
        '
        DataGridViewTextBoxColumn3201.HeaderText = "Condition"
        DataGridViewTextBoxColumn3201.MinimumWidth = 8
        DataGridViewTextBoxColumn3201.Name = "Longitude15"
        DataGridViewTextBoxColumn3201.Width = 150
        '
        'DataGridViewTextBoxColumn3202
        '
        DataGridViewTextBoxColumn3202.HeaderText = "BatteryFault"
        DataGridViewTextBoxColumn3202.MinimumWidth = 8
        DataGridViewTextBoxColumn3202.Name = "BackupPower15"
        DataGridViewTextBoxColumn3202.Width = 150
        '
        'DataGridViewCheckBoxColumn663
        '
        DataGridViewCheckBoxColumn663.HeaderText = "Validated"
        DataGridViewCheckBoxColumn663.MinimumWidth = 8
        DataGridViewCheckBoxColumn663.Name = "StsNe15"
        DataGridViewCheckBoxColumn663.Width = 150
        '
        'DataGridViewTextBoxColumn3203
        '
        DataGridViewTextBoxColumn3203.HeaderText = "Uptime"
        DataGridViewTextBoxColumn3203.MinimumWidth = 8
        DataGridViewTextBoxColumn3203.Name = "UserId15"
        DataGridViewTextBoxColumn3203.Width = 250
        '
        'DataGridViewTextBoxColumn3204
        '
        DataGridViewTextBoxColumn3204.HeaderText = "Start"
        DataGridViewTextBoxColumn3204.MinimumWidth = 8
        DataGridViewTextBoxColumn3204.Name = "Stop15"
        DataGridViewTextBoxColumn3204.Width = 150
        '
        'DataGridViewTextBoxColumn3205
        '
        DataGridViewTextBoxColumn3205.HeaderText = "Duration"
        DataGridViewTextBoxColumn3205.MinimumWidth = 8
        DataGridViewTextBoxColumn3205.Name = "TimeEnd15"
        DataGridViewTextBoxColumn3205.Width = 150
        '
        'DataGridViewTextBoxColumn3206
        '
        DataGridViewTextBoxColumn3206.HeaderText = "Isr31"
        DataGridViewTextBoxColumn3206.MinimumWidth = 8
        DataGridViewTextBoxColumn3206.Name = "Current16"
        DataGridViewTextBoxColumn3206.Width = 50
        '
        'DataGridViewTextBoxColumn3207
        '
        DataGridViewTextBoxColumn3207.HeaderText = "Power"
        DataGridViewTextBoxColumn3207.MinimumWidth = 8
        DataGridViewTextBoxColumn3207.Name = "YearProduction16"
        DataGridViewTextBoxColumn3207.Width = 50
        '
        'DataGridViewTextBoxColumn3208
        '
        DataGridViewTextBoxColumn3208.HeaderText = "Percent"
        DataGridViewTextBoxColumn3208.MinimumWidth = 8
        DataGridViewTextBoxColumn3208.Name = "Produced16"
        DataGridViewTextBoxColumn3208.Width = 50
        '
        'DataGridViewCheckBoxColumn664
        '
        DataGridViewCheckBoxColumn664.HeaderText = "BatteryHealth"
        DataGridViewCheckBoxColumn664.MinimumWidth = 8
        DataGridViewCheckBoxColumn664.Name = "Nickname16"
        DataGridViewCheckBoxColumn664.Width = 50
        '
        'DataGridViewTextBoxColumn3209
        '
        DataGridViewTextBoxColumn3209.HeaderText = "BatteryCurrent"
        DataGridViewTextBoxColumn3209.MinimumWidth = 8
        DataGridViewTextBoxColumn3209.Name = "BelbedexId16"
        DataGridViewTextBoxColumn3209.Width = 150
        '
        'DataGridViewTextBoxColumn3210
        '
        DataGridViewTextBoxColumn3210.HeaderText = "Address"
        DataGridViewTextBoxColumn3210.MinimumWidth = 8
        DataGridViewTextBoxColumn3210.Name = "Latitude16"
        DataGridViewTextBoxColumn3210.Width = 150
        '
        'DataGridViewTextBoxColumn3211
        '
        DataGridViewTextBoxColumn3211.HeaderText = "Condition"
        DataGridViewTextBoxColumn3211.MinimumWidth = 8
        DataGridViewTextBoxColumn3211.Name = "Longitude16"
        DataGridViewTextBoxColumn3211.Width = 150
        '
        'DataGridViewTextBoxColumn3212
        '
        DataGridViewTextBoxColumn3212.HeaderText = "BatteryFault"
        DataGridViewTextBoxColumn3212.MinimumWidth = 8
        DataGridViewTextBoxColumn3212.Name = "BackupPower16"
        DataGridViewTextBoxColumn3212.Width = 150
        '
        'DataGridViewCheckBoxColumn665
        '
        DataGridViewCheckBoxColumn665.HeaderText = "Validated"
        DataGridViewCheckBoxColumn665.MinimumWidth = 8
        DataGridViewCheckBoxColumn665.Name = "StsNe16"
        DataGridViewCheckBoxColumn665.Width = 150
        '
        'DataGridViewTextBoxColumn3213
        '
        DataGridViewTextBoxColumn3213.HeaderText = "Uptime"
        DataGridViewTextBoxColumn3213.MinimumWidth = 8
        DataGridViewTextBoxColumn3213.Name = "UserId16"
        DataGridViewTextBoxColumn3213.Width = 250
        '
        'DataGridViewTextBoxColumn3214
        '
        DataGridViewTextBoxColumn3214.HeaderText = "Start"
        DataGridViewTextBoxColumn3214.MinimumWidth = 8
        DataGridViewTextBoxColumn3214.Name = "Stop16"
        DataGridViewTextBoxColumn3214.Width = 150
        '
        'DataGridViewTextBoxColumn3215
        '
        DataGridViewTextBoxColumn3215.HeaderText = "Duration"
        DataGridViewTextBoxColumn3215.MinimumWidth = 8
        DataGridViewTextBoxColumn3215.Name = "TimeEnd16"
        DataGridViewTextBoxColumn3215.Width = 150
        '
        'DataGridViewTextBoxColumn3216
        '
        DataGridViewTextBoxColumn3216.HeaderText = "Isr31"
        DataGridViewTextBoxColumn3216.MinimumWidth = 8
        DataGridViewTextBoxColumn3216.Name = "Current17"
        DataGridViewTextBoxColumn3216.Width = 50
        '
        'DataGridViewTextBoxColumn3217
        '
        DataGridViewTextBoxColumn3217.HeaderText = "Power"
        DataGridViewTextBoxColumn3217.MinimumWidth = 8
        DataGridViewTextBoxColumn3217.Name = "YearProduction17"
        DataGridViewTextBoxColumn3217.Width = 50
        '
        'DataGridViewTextBoxColumn3218
        '
        DataGridViewTextBoxColumn3218.HeaderText = "Percent"
        DataGridViewTextBoxColumn3218.MinimumWidth = 8
        DataGridViewTextBoxColumn3218.Name = "Produced17"
        DataGridViewTextBoxColumn3218.Width = 50
        '
        'DataGridViewCheckBoxColumn666
        '
        DataGridViewCheckBoxColumn666.HeaderText = "BatteryHealth"
        DataGridViewCheckBoxColumn666.MinimumWidth = 8
        DataGridViewCheckBoxColumn666.Name = "Nickname17"
        DataGridViewCheckBoxColumn666.Width = 50
        '
        'DataGridViewTextBoxColumn3219
        '
        DataGridViewTextBoxColumn3219.HeaderText = "BatteryCurrent"
        DataGridViewTextBoxColumn3219.MinimumWidth = 8
        DataGridViewTextBoxColumn3219.Name = "BelbedexId17"
        DataGridViewTextBoxColumn3219.Width = 150
        '
        'DataGridViewTextBoxColumn3220
        '
        DataGridViewTextBoxColumn3220.HeaderText = "Address"
        DataGridViewTextBoxColumn3220.MinimumWidth = 8
        DataGridViewTextBoxColumn3220.Name = "Latitude17"
        DataGridViewTextBoxColumn3220.Width = 150
        '
        'DataGridViewTextBoxColumn3221
        '
        DataGridViewTextBoxColumn3221.HeaderText = "Condition"
        DataGridViewTextBoxColumn3221.MinimumWidth = 8
        DataGridViewTextBoxColumn3221.Name = "Longitude17"
        DataGridViewTextBoxColumn3221.Width = 150
        '
        'DataGridViewTextBoxColumn3222
        '
        DataGridViewTextBoxColumn3222.HeaderText = "BatteryFault"
        DataGridViewTextBoxColumn3222.MinimumWidth = 8
        DataGridViewTextBoxColumn3222.Name = "BackupPower17"
        DataGridViewTextBoxColumn3222.Width = 150
        '
        'DataGridViewCheckBoxColumn667
        '
        DataGridViewCheckBoxColumn667.HeaderText = "Validated"
        DataGridViewCheckBoxColumn667.MinimumWidth = 8
        DataGridViewCheckBoxColumn667.Name = "StsNe17"
        DataGridViewCheckBoxColumn667.Width = 150
        '
        'DataGridViewTextBoxColumn3223
        '
        DataGridViewTextBoxColumn3223.HeaderText = "Uptime"
        DataGridViewTextBoxColumn3223.MinimumWidth = 8
        DataGridViewTextBoxColumn3223.Name = "UserId17"
        DataGridViewTextBoxColumn3223.Width = 250
        '
        'DataGridViewTextBoxColumn3224
        '
        DataGridViewTextBoxColumn3224.HeaderText = "Start"
        DataGridViewTextBoxColumn3224.MinimumWidth = 8
        DataGridViewTextBoxColumn3224.Name = "Stop17"
        DataGridViewTextBoxColumn3224.Width = 150
        '
        'DataGridViewTextBoxColumn3225
        '
        DataGridViewTextBoxColumn3225.HeaderText = "Duration"
        DataGridViewTextBoxColumn3225.MinimumWidth = 8
        DataGridViewTextBoxColumn3225.Name = "TimeEnd17"
        DataGridViewTextBoxColumn3225.Width = 150
        '
        'DataGridViewTextBoxColumn3226
        '
        DataGridViewTextBoxColumn3226.HeaderText = "Isr31"
        DataGridViewTextBoxColumn3226.MinimumWidth = 8
        DataGridViewTextBoxColumn3226.Name = "Current18"
        DataGridViewTextBoxColumn3226.Width = 50
        '
        'DataGridViewTextBoxColumn3227
        '
        DataGridViewTextBoxColumn3227.HeaderText = "Power"
        DataGridViewTextBoxColumn3227.MinimumWidth = 8
        DataGridViewTextBoxColumn3227.Name = "YearProduction18"
        DataGridViewTextBoxColumn3227.Width = 50
        '
        'DataGridViewTextBoxColumn3228
        '
        DataGridViewTextBoxColumn3228.HeaderText = "Percent"
        DataGridViewTextBoxColumn3228.MinimumWidth = 8
        DataGridViewTextBoxColumn3228.Name = "Produced18"
        DataGridViewTextBoxColumn3228.Width = 50
        '
        'DataGridViewCheckBoxColumn668
        '
        DataGridViewCheckBoxColumn668.HeaderText = "BatteryHealth"
        DataGridViewCheckBoxColumn668.MinimumWidth = 8
        DataGridViewCheckBoxColumn668.Name = "Nickname18"
        DataGridViewCheckBoxColumn668.Width = 50
        '
        'DataGridViewTextBoxColumn3229
        '
        DataGridViewTextBoxColumn3229.HeaderText = "BatteryCurrent"
        DataGridViewTextBoxColumn3229.MinimumWidth = 8
        DataGridViewTextBoxColumn3229.Name = "BelbedexId18"
        DataGridViewTextBoxColumn3229.Width = 150
        '
        'DataGridViewTextBoxColumn3230
        '
        DataGridViewTextBoxColumn3230.HeaderText = "Address"
        DataGridViewTextBoxColumn3230.MinimumWidth = 8
        DataGridViewTextBoxColumn3230.Name = "Latitude18"
        DataGridViewTextBoxColumn3230.Width = 150
        '
        'DataGridViewTextBoxColumn3231
        '
        DataGridViewTextBoxColumn3231.HeaderText = "Condition"
        DataGridViewTextBoxColumn3231.MinimumWidth = 8
        DataGridViewTextBoxColumn3231.Name = "Longitude18"
        DataGridViewTextBoxColumn3231.Width = 150
        '
        'DataGridViewTextBoxColumn3232
        '
        DataGridViewTextBoxColumn3232.HeaderText = "BatteryFault"
        DataGridViewTextBoxColumn3232.MinimumWidth = 8
        DataGridViewTextBoxColumn3232.Name = "BackupPower18"
        DataGridViewTextBoxColumn3232.Width = 150
        '
        'DataGridViewCheckBoxColumn669
        '
        DataGridViewCheckBoxColumn669.HeaderText = "Validated"
        DataGridViewCheckBoxColumn669.MinimumWidth = 8
        DataGridViewCheckBoxColumn669.Name = "StsNe18"
        DataGridViewCheckBoxColumn669.Width = 150
        '
        'DataGridViewTextBoxColumn3233
        '
        DataGridViewTextBoxColumn3233.HeaderText = "Uptime"
        DataGridViewTextBoxColumn3233.MinimumWidth = 8
        DataGridViewTextBoxColumn3233.Name = "UserId18"
        DataGridViewTextBoxColumn3233.Width = 250
        '
        'DataGridViewTextBoxColumn3234
        '
        DataGridViewTextBoxColumn3234.HeaderText = "Start"
        DataGridViewTextBoxColumn3234.MinimumWidth = 8
        DataGridViewTextBoxColumn3234.Name = "Stop18"
        DataGridViewTextBoxColumn3234.Width = 150
        '
        'DataGridViewTextBoxColumn3235
        '
        DataGridViewTextBoxColumn3235.HeaderText = "Duration"
        DataGridViewTextBoxColumn3235.MinimumWidth = 8
        DataGridViewTextBoxColumn3235.Name = "TimeEnd18"
        DataGridViewTextBoxColumn3235.Width = 150
        '
        'DataGridViewTextBoxColumn3236
        '
        DataGridViewTextBoxColumn3236.HeaderText = "Isr31"
        DataGridViewTextBoxColumn3236.MinimumWidth = 8
        DataGridViewTextBoxColumn3236.Name = "Current19"
        DataGridViewTextBoxColumn3236.Width = 50
        '
        'DataGridViewTextBoxColumn3237
        '
        DataGridViewTextBoxColumn3237.HeaderText = "Power"
        DataGridViewTextBoxColumn3237.MinimumWidth = 8
        DataGridViewTextBoxColumn3237.Name = "YearProduction19"
        DataGridViewTextBoxColumn3237.Width = 50
        '
        'DataGridViewTextBoxColumn3238
        '
        DataGridViewTextBoxColumn3238.HeaderText = "Percent"
        DataGridViewTextBoxColumn3238.MinimumWidth = 8
        DataGridViewTextBoxColumn3238.Name = "Produced19"
        DataGridViewTextBoxColumn3238.Width = 50
        '
        'DataGridViewCheckBoxColumn670
        '
        DataGridViewCheckBoxColumn670.HeaderText = "BatteryHealth"
        DataGridViewCheckBoxColumn670.MinimumWidth = 8
        DataGridViewCheckBoxColumn670.Name = "Nickname19"
        DataGridViewCheckBoxColumn670.Width = 50
        '
        'DataGridViewTextBoxColumn3239
        '
        DataGridViewTextBoxColumn3239.HeaderText = "BatteryCurrent"
        DataGridViewTextBoxColumn3239.MinimumWidth = 8
        DataGridViewTextBoxColumn3239.Name = "BelbedexId19"
        DataGridViewTextBoxColumn3239.Width = 150
        '
        'DataGridViewTextBoxColumn3240
        '
        DataGridViewTextBoxColumn3240.HeaderText = "Address"
        DataGridViewTextBoxColumn3240.MinimumWidth = 8
        DataGridViewTextBoxColumn3240.Name = "Latitude19"
        DataGridViewTextBoxColumn3240.Width = 150
        '
        'DataGridViewTextBoxColumn3241
        '
        DataGridViewTextBoxColumn3241.HeaderText = "Condition"
        DataGridViewTextBoxColumn3241.MinimumWidth = 8
        DataGridViewTextBoxColumn3241.Name = "Longitude19"
        DataGridViewTextBoxColumn3241.Width = 150
        '
        'DataGridViewTextBoxColumn3242
        '
        DataGridViewTextBoxColumn3242.HeaderText = "BatteryFault"
        DataGridViewTextBoxColumn3242.MinimumWidth = 8
        DataGridViewTextBoxColumn3242.Name = "BackupPower19"
        DataGridViewTextBoxColumn3242.Width = 150
        '
        'DataGridViewCheckBoxColumn671
        '
        DataGridViewCheckBoxColumn671.HeaderText = "Validated"
        DataGridViewCheckBoxColumn671.MinimumWidth = 8
        DataGridViewCheckBoxColumn671.Name = "StsNe19"
        DataGridViewCheckBoxColumn671.Width = 150
        '
        'DataGridViewTextBoxColumn3243
        '
        DataGridViewTextBoxColumn3243.HeaderText = "Uptime"
        DataGridViewTextBoxColumn3243.MinimumWidth = 8
        DataGridViewTextBoxColumn3243.Name = "UserId19"
        DataGridViewTextBoxColumn3243.Width = 250
        '
        'DataGridViewTextBoxColumn3244
        '
        DataGridViewTextBoxColumn3244.HeaderText = "Start"
        DataGridViewTextBoxColumn3244.MinimumWidth = 8
        DataGridViewTextBoxColumn3244.Name = "Stop19"
        DataGridViewTextBoxColumn3244.Width = 150
        '
        'DataGridViewTextBoxColumn3245
        '
        DataGridViewTextBoxColumn3245.HeaderText = "Duration"
        DataGridViewTextBoxColumn3245.MinimumWidth = 8
        DataGridViewTextBoxColumn3245.Name = "TimeEnd19"
        DataGridViewTextBoxColumn3245.Width = 150
        '
        'DataGridViewTextBoxColumn3246
        '
        DataGridViewTextBoxColumn3246.HeaderText = "Isr31"
        DataGridViewTextBoxColumn3246.MinimumWidth = 8
        DataGridViewTextBoxColumn3246.Name = "Current20"
        DataGridViewTextBoxColumn3246.Width = 50
        '
        'DataGridViewTextBoxColumn3247
        '
        DataGridViewTextBoxColumn3247.HeaderText = "Power"
        DataGridViewTextBoxColumn3247.MinimumWidth = 8
        DataGridViewTextBoxColumn3247.Name = "YearProduction20"
        DataGridViewTextBoxColumn3247.Width = 50
        '
        'DataGridViewTextBoxColumn3248
        '
        DataGridViewTextBoxColumn3248.HeaderText = "Percent"
        DataGridViewTextBoxColumn3248.MinimumWidth = 8
        DataGridViewTextBoxColumn3248.Name = "Produced20"
        DataGridViewTextBoxColumn3248.Width = 50
        '
        'DataGridViewCheckBoxColumn672
        '
        DataGridViewCheckBoxColumn672.HeaderText = "BatteryHealth"
        DataGridViewCheckBoxColumn672.MinimumWidth = 8
        DataGridViewCheckBoxColumn672.Name = "Nickname20"
        DataGridViewCheckBoxColumn672.Width = 50
        '
        'DataGridViewTextBoxColumn3249
        '
        DataGridViewTextBoxColumn3249.HeaderText = "BatteryCurrent"
        DataGridViewTextBoxColumn3249.MinimumWidth = 8
        DataGridViewTextBoxColumn3249.Name = "BelbedexId20"
        DataGridViewTextBoxColumn3249.Width = 150
        '
        'DataGridViewTextBoxColumn3250
        '
        DataGridViewTextBoxColumn3250.HeaderText = "Address"
        DataGridViewTextBoxColumn3250.MinimumWidth = 8
        DataGridViewTextBoxColumn3250.Name = "Latitude20"
        DataGridViewTextBoxColumn3250.Width = 150
        '
        'DataGridViewTextBoxColumn3251
        '
        DataGridViewTextBoxColumn3251.HeaderText = "Condition"
        DataGridViewTextBoxColumn3251.MinimumWidth = 8
        DataGridViewTextBoxColumn3251.Name = "Longitude20"
        DataGridViewTextBoxColumn3251.Width = 150
        '
        'DataGridViewTextBoxColumn3252
        '
        DataGridViewTextBoxColumn3252.HeaderText = "BatteryFault"
        DataGridViewTextBoxColumn3252.MinimumWidth = 8
        DataGridViewTextBoxColumn3252.Name = "BackupPower20"
        DataGridViewTextBoxColumn3252.Width = 150
        '
        'DataGridViewCheckBoxColumn673
        '
        DataGridViewCheckBoxColumn673.HeaderText = "Validated"
        DataGridViewCheckBoxColumn673.MinimumWidth = 8
        DataGridViewCheckBoxColumn673.Name = "StsNe20"
        DataGridViewCheckBoxColumn673.Width = 150
        '
        'DataGridViewTextBoxColumn3253
        '
        DataGridViewTextBoxColumn3253.HeaderText = "Uptime"
        DataGridViewTextBoxColumn3253.MinimumWidth = 8
        DataGridViewTextBoxColumn3253.Name = "UserId20"
        DataGridViewTextBoxColumn3253.Width = 250
        '
        'DataGridViewTextBoxColumn3254
        '
        DataGridViewTextBoxColumn3254.HeaderText = "Start"
        DataGridViewTextBoxColumn3254.MinimumWidth = 8
        DataGridViewTextBoxColumn3254.Name = "Stop20"
        DataGridViewTextBoxColumn3254.Width = 150
        '
        'DataGridViewTextBoxColumn3255
        '
        DataGridViewTextBoxColumn3255.HeaderText = "Duration"
        DataGridViewTextBoxColumn3255.MinimumWidth = 8
        DataGridViewTextBoxColumn3255.Name = "TimeEnd20"
        DataGridViewTextBoxColumn3255.Width = 150
        '
        'DataGridViewTextBoxColumn3256
        '
        DataGridViewTextBoxColumn3256.HeaderText = "Isr31"
        DataGridViewTextBoxColumn3256.MinimumWidth = 8
        DataGridViewTextBoxColumn3256.Name = "Current21"
        DataGridViewTextBoxColumn3256.Width = 50
        '
        'DataGridViewTextBoxColumn3257
        '
        DataGridViewTextBoxColumn3257.HeaderText = "Power"
        DataGridViewTextBoxColumn3257.MinimumWidth = 8
        DataGridViewTextBoxColumn3257.Name = "YearProduction21"
        DataGridViewTextBoxColumn3257.Width = 50
        '
        'DataGridViewTextBoxColumn3258
        '
        DataGridViewTextBoxColumn3258.HeaderText = "Percent"
        DataGridViewTextBoxColumn3258.MinimumWidth = 8
        DataGridViewTextBoxColumn3258.Name = "Produced21"
        DataGridViewTextBoxColumn3258.Width = 50
        '
        'DataGridViewCheckBoxColumn674
        '
        DataGridViewCheckBoxColumn674.HeaderText = "BatteryHealth"
        DataGridViewCheckBoxColumn674.MinimumWidth = 8
        DataGridViewCheckBoxColumn674.Name = "Nickname21"
        DataGridViewCheckBoxColumn674.Width = 50
        '
        'DataGridViewTextBoxColumn3259
        '
        DataGridViewTextBoxColumn3259.HeaderText = "BatteryCurrent"
        DataGridViewTextBoxColumn3259.MinimumWidth = 8
        DataGridViewTextBoxColumn3259.Name = "BelbedexId21"
        DataGridViewTextBoxColumn3259.Width = 150
        '
        'DataGridViewTextBoxColumn3260
        '
        DataGridViewTextBoxColumn3260.HeaderText = "Address"
        DataGridViewTextBoxColumn3260.MinimumWidth = 8
        DataGridViewTextBoxColumn3260.Name = "Latitude21"
        DataGridViewTextBoxColumn3260.Width = 150
        '
        'DataGridViewTextBoxColumn3261
        '
        DataGridViewTextBoxColumn3261.HeaderText = "Condition"
        DataGridViewTextBoxColumn3261.MinimumWidth = 8
        DataGridViewTextBoxColumn3261.Name = "Longitude21"
        DataGridViewTextBoxColumn3261.Width = 150
        '
        'DataGridViewTextBoxColumn3262
        '
        DataGridViewTextBoxColumn3262.HeaderText = "BatteryFault"
        DataGridViewTextBoxColumn3262.MinimumWidth = 8
        DataGridViewTextBoxColumn3262.Name = "BackupPower21"
        DataGridViewTextBoxColumn3262.Width = 150
        '
        'DataGridViewCheckBoxColumn675
        '
        DataGridViewCheckBoxColumn675.HeaderText = "Validated"
        DataGridViewCheckBoxColumn675.MinimumWidth = 8
        DataGridViewCheckBoxColumn675.Name = "StsNe21"
        DataGridViewCheckBoxColumn675.Width = 150
        '
        'DataGridViewTextBoxColumn3263
        '
        DataGridViewTextBoxColumn3263.HeaderText = "Uptime"
        DataGridViewTextBoxColumn3263.MinimumWidth = 8
        DataGridViewTextBoxColumn3263.Name = "UserId21"
    End Sub
End Class

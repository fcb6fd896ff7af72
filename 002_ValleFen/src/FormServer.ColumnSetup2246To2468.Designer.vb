Partial Class FormServer
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart26()
        Me.DataGridViewTextBoxColumn2246.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2246.Name = Global.Texts.UiText.ColumnName2246
        Me.DataGridViewTextBoxColumn2246.Width = 150
        '
        'DataGridViewTextBoxColumn2247
        '
        Me.DataGridViewTextBoxColumn2247.HeaderText = Global.Texts.UiText.HeaderText01
        Me.DataGridViewTextBoxColumn2247.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2247.Name = Global.Texts.UiText.ColumnName2247
        Me.DataGridViewTextBoxColumn2247.Width = 150
        '
        'DataGridViewTextBoxColumn2248
        '
        Me.DataGridViewTextBoxColumn2248.HeaderText = Global.Texts.UiText.HeaderText02
        Me.DataGridViewTextBoxColumn2248.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2248.Name = Global.Texts.UiText.ColumnName2248
        Me.DataGridViewTextBoxColumn2248.Width = 50
        '
        'DataGridViewTextBoxColumn2249
        '
        Me.DataGridViewTextBoxColumn2249.HeaderText = Global.Texts.UiText.HeaderText03
        Me.DataGridViewTextBoxColumn2249.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2249.Name = Global.Texts.UiText.ColumnName2249
        Me.DataGridViewTextBoxColumn2249.Width = 50
        '
        'DataGridViewTextBoxColumn2250
        '
        Me.DataGridViewTextBoxColumn2250.HeaderText = Global.Texts.UiText.HeaderText04
        Me.DataGridViewTextBoxColumn2250.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2250.Name = Global.Texts.UiText.ColumnName2250
        Me.DataGridViewTextBoxColumn2250.Width = 50
        '
        'DataGridViewCheckBoxColumn472
        '
        Me.DataGridViewCheckBoxColumn472.HeaderText = Global.Texts.UiText.HeaderText05
        Me.DataGridViewCheckBoxColumn472.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn472.Name = Global.Texts.UiText.CheckBoxColumnName472
        Me.DataGridViewCheckBoxColumn472.Width = 50
        '
        'DataGridViewTextBoxColumn2251
        '
        Me.DataGridViewTextBoxColumn2251.HeaderText = Global.Texts.UiText.HeaderText06
        Me.DataGridViewTextBoxColumn2251.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2251.Name = Global.Texts.UiText.ColumnName2251
        Me.DataGridViewTextBoxColumn2251.Width = 150
        '
        'DataGridViewTextBoxColumn2252
        '
        Me.DataGridViewTextBoxColumn2252.HeaderText = Global.Texts.UiText.HeaderText07
        Me.DataGridViewTextBoxColumn2252.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2252.Name = Global.Texts.UiText.ColumnName2252
        Me.DataGridViewTextBoxColumn2252.Width = 150
        '
        'DataGridViewTextBoxColumn2253
        '
        Me.DataGridViewTextBoxColumn2253.HeaderText = Global.Texts.UiText.HeaderText08
        Me.DataGridViewTextBoxColumn2253.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2253.Name = Global.Texts.UiText.ColumnName2253
        Me.DataGridViewTextBoxColumn2253.Width = 150
        '
        'DataGridViewTextBoxColumn2254
        '
        Me.DataGridViewTextBoxColumn2254.HeaderText = Global.Texts.UiText.HeaderText09
        Me.DataGridViewTextBoxColumn2254.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2254.Name = Global.Texts.UiText.ColumnName2254
        Me.DataGridViewTextBoxColumn2254.Width = 150
        '
        'DataGridViewCheckBoxColumn473
        '
        Me.DataGridViewCheckBoxColumn473.HeaderText = Global.Texts.UiText.HeaderText10
        Me.DataGridViewCheckBoxColumn473.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn473.Name = Global.Texts.UiText.CheckBoxColumnName473
        Me.DataGridViewCheckBoxColumn473.Width = 150
        '
        'DataGridViewTextBoxColumn2279
        '
        Me.DataGridViewTextBoxColumn2279.HeaderText = Global.Texts.UiText.HeaderText11
        Me.DataGridViewTextBoxColumn2279.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2279.Name = Global.Texts.UiText.ColumnName2279
        Me.DataGridViewTextBoxColumn2279.Width = 250
        '
        'DataGridViewTextBoxColumn2280
        '
        Me.DataGridViewTextBoxColumn2280.HeaderText = Global.Texts.UiText.HeaderText12
        Me.DataGridViewTextBoxColumn2280.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2280.Name = Global.Texts.UiText.ColumnName2280
        Me.DataGridViewTextBoxColumn2280.Width = 150
        '
        'DataGridViewTextBoxColumn2281
        '
        Me.DataGridViewTextBoxColumn2281.HeaderText = Global.Texts.UiText.HeaderText13
        Me.DataGridViewTextBoxColumn2281.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2281.Name = Global.Texts.UiText.ColumnName2281
        Me.DataGridViewTextBoxColumn2281.Width = 150
        '
        'DataGridViewTextBoxColumn2282
        '
        Me.DataGridViewTextBoxColumn2282.HeaderText = Global.Texts.UiText.HeaderText02
        Me.DataGridViewTextBoxColumn2282.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2282.Name = Global.Texts.UiText.ColumnName2282
        Me.DataGridViewTextBoxColumn2282.Width = 50
        '
        'DataGridViewTextBoxColumn2283
        '
        Me.DataGridViewTextBoxColumn2283.HeaderText = Global.Texts.UiText.HeaderText03
        Me.DataGridViewTextBoxColumn2283.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2283.Name = Global.Texts.UiText.ColumnName2283
        Me.DataGridViewTextBoxColumn2283.Width = 50
        '
        'DataGridViewTextBoxColumn2284
        '
        Me.DataGridViewTextBoxColumn2284.HeaderText = Global.Texts.UiText.HeaderText04
        Me.DataGridViewTextBoxColumn2284.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2284.Name = Global.Texts.UiText.ColumnName2284
        Me.DataGridViewTextBoxColumn2284.Width = 50
        '
        'DataGridViewCheckBoxColumn479
        '
        Me.DataGridViewCheckBoxColumn479.HeaderText = Global.Texts.UiText.HeaderText05
        Me.DataGridViewCheckBoxColumn479.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn479.Name = Global.Texts.UiText.CheckBoxColumnName479
        Me.DataGridViewCheckBoxColumn479.Width = 50
        '
        'DataGridViewTextBoxColumn2285
        '
        Me.DataGridViewTextBoxColumn2285.HeaderText = Global.Texts.UiText.HeaderText06
        Me.DataGridViewTextBoxColumn2285.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2285.Name = Global.Texts.UiText.ColumnName2285
        Me.DataGridViewTextBoxColumn2285.Width = 150
        '
        'DataGridViewTextBoxColumn2286
        '
        Me.DataGridViewTextBoxColumn2286.HeaderText = Global.Texts.UiText.HeaderText07
        Me.DataGridViewTextBoxColumn2286.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2286.Name = Global.Texts.UiText.ColumnName2286
        Me.DataGridViewTextBoxColumn2286.Width = 150
        '
        'DataGridViewTextBoxColumn2287
        '
        Me.DataGridViewTextBoxColumn2287.HeaderText = Global.Texts.UiText.HeaderText08
        Me.DataGridViewTextBoxColumn2287.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2287.Name = Global.Texts.UiText.ColumnName2287
        Me.DataGridViewTextBoxColumn2287.Width = 150
        '
        'DataGridViewTextBoxColumn2288
        '
        Me.DataGridViewTextBoxColumn2288.HeaderText = Global.Texts.UiText.HeaderText09
        Me.DataGridViewTextBoxColumn2288.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2288.Name = Global.Texts.UiText.ColumnName2288
        Me.DataGridViewTextBoxColumn2288.Width = 150
        '
        'DataGridViewCheckBoxColumn480
        '
        Me.DataGridViewCheckBoxColumn480.HeaderText = Global.Texts.UiText.HeaderText10
        Me.DataGridViewCheckBoxColumn480.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn480.Name = Global.Texts.UiText.CheckBoxColumnName480
        Me.DataGridViewCheckBoxColumn480.Width = 150
        '
        'DataGridViewTextBoxColumn2289
        '
        Me.DataGridViewTextBoxColumn2289.HeaderText = Global.Texts.UiText.HeaderText11
        Me.DataGridViewTextBoxColumn2289.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2289.Name = Global.Texts.UiText.ColumnName2289
        Me.DataGridViewTextBoxColumn2289.Width = 250
        '
        'DataGridViewTextBoxColumn2290
        '
        Me.DataGridViewTextBoxColumn2290.HeaderText = Global.Texts.UiText.HeaderText12
        Me.DataGridViewTextBoxColumn2290.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2290.Name = Global.Texts.UiText.ColumnName2290
        Me.DataGridViewTextBoxColumn2290.Width = 150
        '
        'DataGridViewTextBoxColumn2291
        '
        Me.DataGridViewTextBoxColumn2291.HeaderText = Global.Texts.UiText.HeaderText13
        Me.DataGridViewTextBoxColumn2291.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2291.Name = Global.Texts.UiText.ColumnName2291
        Me.DataGridViewTextBoxColumn2291.Width = 150
        '
        'DataGridViewTextBoxColumn2292
        '
        Me.DataGridViewTextBoxColumn2292.HeaderText = Global.Texts.UiText.HeaderText02
        Me.DataGridViewTextBoxColumn2292.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2292.Name = Global.Texts.UiText.ColumnName2292
        Me.DataGridViewTextBoxColumn2292.Width = 50
        '
        'DataGridViewTextBoxColumn2293
        '
        Me.DataGridViewTextBoxColumn2293.HeaderText = Global.Texts.UiText.HeaderText03
        Me.DataGridViewTextBoxColumn2293.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2293.Name = Global.Texts.UiText.ColumnName2293
        Me.DataGridViewTextBoxColumn2293.Width = 50
        '
        'DataGridViewTextBoxColumn2294
        '
        Me.DataGridViewTextBoxColumn2294.HeaderText = Global.Texts.UiText.HeaderText04
        Me.DataGridViewTextBoxColumn2294.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2294.Name = Global.Texts.UiText.ColumnName2294
        Me.DataGridViewTextBoxColumn2294.Width = 50
        '
        'DataGridViewCheckBoxColumn481
        '
        Me.DataGridViewCheckBoxColumn481.HeaderText = Global.Texts.UiText.HeaderText05
        Me.DataGridViewCheckBoxColumn481.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn481.Name = Global.Texts.UiText.CheckBoxColumnName481
        Me.DataGridViewCheckBoxColumn481.Width = 50
        '
        'DataGridViewTextBoxColumn2295
        '
        Me.DataGridViewTextBoxColumn2295.HeaderText = Global.Texts.UiText.HeaderText06
        Me.DataGridViewTextBoxColumn2295.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2295.Name = Global.Texts.UiText.ColumnName2295
        Me.DataGridViewTextBoxColumn2295.Width = 150
        '
        'DataGridViewTextBoxColumn2296
        '
        Me.DataGridViewTextBoxColumn2296.HeaderText = Global.Texts.UiText.HeaderText07
        Me.DataGridViewTextBoxColumn2296.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2296.Name = Global.Texts.UiText.ColumnName2296
        Me.DataGridViewTextBoxColumn2296.Width = 150
        '
        'DataGridViewTextBoxColumn2297
        '
        Me.DataGridViewTextBoxColumn2297.HeaderText = Global.Texts.UiText.HeaderText08
        Me.DataGridViewTextBoxColumn2297.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2297.Name = Global.Texts.UiText.ColumnName2297
        Me.DataGridViewTextBoxColumn2297.Width = 150
        '
        'DataGridViewTextBoxColumn2298
        '
        Me.DataGridViewTextBoxColumn2298.HeaderText = Global.Texts.UiText.HeaderText09
        Me.DataGridViewTextBoxColumn2298.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2298.Name = Global.Texts.UiText.ColumnName2298
        Me.DataGridViewTextBoxColumn2298.Width = 150
        '
        'DataGridViewCheckBoxColumn482
        '
        Me.DataGridViewCheckBoxColumn482.HeaderText = Global.Texts.UiText.HeaderText10
        Me.DataGridViewCheckBoxColumn482.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn482.Name = Global.Texts.UiText.CheckBoxColumnName482
        Me.DataGridViewCheckBoxColumn482.Width = 150
        '
        'DataGridViewTextBoxColumn2299
        '
        Me.DataGridViewTextBoxColumn2299.HeaderText = Global.Texts.UiText.HeaderText11
        Me.DataGridViewTextBoxColumn2299.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2299.Name = Global.Texts.UiText.ColumnName2299
        Me.DataGridViewTextBoxColumn2299.Width = 250
        '
        'DataGridViewTextBoxColumn2300
        '
        Me.DataGridViewTextBoxColumn2300.HeaderText = Global.Texts.UiText.HeaderText12
        Me.DataGridViewTextBoxColumn2300.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2300.Name = Global.Texts.UiText.ColumnName2300
        Me.DataGridViewTextBoxColumn2300.Width = 150
        '
        'DataGridViewTextBoxColumn2301
        '
        Me.DataGridViewTextBoxColumn2301.HeaderText = Global.Texts.UiText.HeaderText13
        Me.DataGridViewTextBoxColumn2301.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2301.Name = Global.Texts.UiText.ColumnName2301
        Me.DataGridViewTextBoxColumn2301.Width = 150
        '
        'DataGridViewTextBoxColumn2302
        '
        Me.DataGridViewTextBoxColumn2302.HeaderText = Global.Texts.UiText.HeaderText02
        Me.DataGridViewTextBoxColumn2302.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2302.Name = Global.Texts.UiText.ColumnName2302
        Me.DataGridViewTextBoxColumn2302.Width = 50
        '
        'DataGridViewTextBoxColumn2303
        '
        Me.DataGridViewTextBoxColumn2303.HeaderText = Global.Texts.UiText.HeaderText03
        Me.DataGridViewTextBoxColumn2303.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2303.Name = Global.Texts.UiText.ColumnName2303
        Me.DataGridViewTextBoxColumn2303.Width = 50
        '
        'DataGridViewTextBoxColumn2304
        '
        Me.DataGridViewTextBoxColumn2304.HeaderText = Global.Texts.UiText.HeaderText04
        Me.DataGridViewTextBoxColumn2304.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2304.Name = Global.Texts.UiText.ColumnName2304
        Me.DataGridViewTextBoxColumn2304.Width = 50
        '
        'DataGridViewCheckBoxColumn483
        '
        Me.DataGridViewCheckBoxColumn483.HeaderText = Global.Texts.UiText.HeaderText05
        Me.DataGridViewCheckBoxColumn483.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn483.Name = Global.Texts.UiText.CheckBoxColumnName483
        Me.DataGridViewCheckBoxColumn483.Width = 50
        '
        'DataGridViewTextBoxColumn2305
        '
        Me.DataGridViewTextBoxColumn2305.HeaderText = Global.Texts.UiText.HeaderText06
        Me.DataGridViewTextBoxColumn2305.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2305.Name = Global.Texts.UiText.ColumnName2305
        Me.DataGridViewTextBoxColumn2305.Width = 150
        '
        'DataGridViewTextBoxColumn2306
        '
        Me.DataGridViewTextBoxColumn2306.HeaderText = Global.Texts.UiText.HeaderText07
        Me.DataGridViewTextBoxColumn2306.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2306.Name = Global.Texts.UiText.ColumnName2306
        Me.DataGridViewTextBoxColumn2306.Width = 150
        '
        'DataGridViewTextBoxColumn2307
        '
        Me.DataGridViewTextBoxColumn2307.HeaderText = Global.Texts.UiText.HeaderText08
        Me.DataGridViewTextBoxColumn2307.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2307.Name = Global.Texts.UiText.ColumnName2307
        Me.DataGridViewTextBoxColumn2307.Width = 150
        '
        'DataGridViewTextBoxColumn2308
        '
        Me.DataGridViewTextBoxColumn2308.HeaderText = Global.Texts.UiText.HeaderText09
        Me.DataGridViewTextBoxColumn2308.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2308.Name = Global.Texts.UiText.ColumnName2308
        Me.DataGridViewTextBoxColumn2308.Width = 150
        '
        'DataGridViewCheckBoxColumn484
        '
        Me.DataGridViewCheckBoxColumn484.HeaderText = Global.Texts.UiText.HeaderText10
        Me.DataGridViewCheckBoxColumn484.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn484.Name = Global.Texts.UiText.CheckBoxColumnName484
        Me.DataGridViewCheckBoxColumn484.Width = 150
        '
        'DataGridViewTextBoxColumn2309
        '
        Me.DataGridViewTextBoxColumn2309.HeaderText = Global.Texts.UiText.HeaderText11
        Me.DataGridViewTextBoxColumn2309.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2309.Name = Global.Texts.UiText.ColumnName2309
        Me.DataGridViewTextBoxColumn2309.Width = 250
        '
        'DataGridViewTextBoxColumn2310
        '
        Me.DataGridViewTextBoxColumn2310.HeaderText = Global.Texts.UiText.HeaderText12
        Me.DataGridViewTextBoxColumn2310.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2310.Name = Global.Texts.UiText.ColumnName2310
        Me.DataGridViewTextBoxColumn2310.Width = 150
        '
        'DataGridViewTextBoxColumn2311
        '
        Me.DataGridViewTextBoxColumn2311.HeaderText = Global.Texts.UiText.HeaderText13
        Me.DataGridViewTextBoxColumn2311.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2311.Name = Global.Texts.UiText.ColumnName2311
        Me.DataGridViewTextBoxColumn2311.Width = 150
        '
        'DataGridViewTextBoxColumn2312
        '
        Me.DataGridViewTextBoxColumn2312.HeaderText = Global.Texts.UiText.HeaderText02
        Me.DataGridViewTextBoxColumn2312.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2312.Name = Global.Texts.UiText.ColumnName2312
        Me.DataGridViewTextBoxColumn2312.Width = 50
        '
        'DataGridViewTextBoxColumn2313
        '
        Me.DataGridViewTextBoxColumn2313.HeaderText = Global.Texts.UiText.HeaderText03
        Me.DataGridViewTextBoxColumn2313.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2313.Name = Global.Texts.UiText.ColumnName2313
        Me.DataGridViewTextBoxColumn2313.Width = 50
        '
        'DataGridViewTextBoxColumn2314
        '
        Me.DataGridViewTextBoxColumn2314.HeaderText = Global.Texts.UiText.HeaderText04
        Me.DataGridViewTextBoxColumn2314.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2314.Name = Global.Texts.UiText.ColumnName2314
        Me.DataGridViewTextBoxColumn2314.Width = 50
        '
        'DataGridViewCheckBoxColumn485
        '
        Me.DataGridViewCheckBoxColumn485.HeaderText = Global.Texts.UiText.HeaderText05
        Me.DataGridViewCheckBoxColumn485.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn485.Name = Global.Texts.UiText.CheckBoxColumnName485
        Me.DataGridViewCheckBoxColumn485.Width = 50
        '
        'DataGridViewTextBoxColumn2315
        '
        Me.DataGridViewTextBoxColumn2315.HeaderText = Global.Texts.UiText.HeaderText06
        Me.DataGridViewTextBoxColumn2315.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2315.Name = Global.Texts.UiText.ColumnName2315
        Me.DataGridViewTextBoxColumn2315.Width = 150
        '
        'DataGridViewTextBoxColumn2316
        '
        Me.DataGridViewTextBoxColumn2316.HeaderText = Global.Texts.UiText.HeaderText07
        Me.DataGridViewTextBoxColumn2316.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2316.Name = Global.Texts.UiText.ColumnName2316
        Me.DataGridViewTextBoxColumn2316.Width = 150
        '
        'DataGridViewTextBoxColumn2317
        '
        Me.DataGridViewTextBoxColumn2317.HeaderText = Global.Texts.UiText.HeaderText08
        Me.DataGridViewTextBoxColumn2317.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2317.Name = Global.Texts.UiText.ColumnName2317
        Me.DataGridViewTextBoxColumn2317.Width = 150
        '
        'DataGridViewTextBoxColumn2318
        '
        Me.DataGridViewTextBoxColumn2318.HeaderText = Global.Texts.UiText.HeaderText09
        Me.DataGridViewTextBoxColumn2318.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2318.Name = Global.Texts.UiText.ColumnName2318
        Me.DataGridViewTextBoxColumn2318.Width = 150
        '
        'DataGridViewCheckBoxColumn486
        '
        Me.DataGridViewCheckBoxColumn486.HeaderText = Global.Texts.UiText.HeaderText10
        Me.DataGridViewCheckBoxColumn486.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn486.Name = Global.Texts.UiText.CheckBoxColumnName486
        Me.DataGridViewCheckBoxColumn486.Width = 150
        '
        'DataGridViewTextBoxColumn2319
        '
        Me.DataGridViewTextBoxColumn2319.HeaderText = Global.Texts.UiText.HeaderText11
        Me.DataGridViewTextBoxColumn2319.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2319.Name = Global.Texts.UiText.ColumnName2319
        Me.DataGridViewTextBoxColumn2319.Width = 250
        '
        'DataGridViewTextBoxColumn2320
        '
        Me.DataGridViewTextBoxColumn2320.HeaderText = Global.Texts.UiText.HeaderText12
        Me.DataGridViewTextBoxColumn2320.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2320.Name = Global.Texts.UiText.ColumnName2320
        Me.DataGridViewTextBoxColumn2320.Width = 150
        '
        'DataGridViewTextBoxColumn2321
        '
        Me.DataGridViewTextBoxColumn2321.HeaderText = Global.Texts.UiText.HeaderText13
        Me.DataGridViewTextBoxColumn2321.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2321.Name = Global.Texts.UiText.ColumnName2321
        Me.DataGridViewTextBoxColumn2321.Width = 150
        '
        'DataGridViewTextBoxColumn2322
        '
        Me.DataGridViewTextBoxColumn2322.HeaderText = Global.Texts.UiText.HeaderText02
        Me.DataGridViewTextBoxColumn2322.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2322.Name = Global.Texts.UiText.ColumnName2322
        Me.DataGridViewTextBoxColumn2322.Width = 50
        '
        'DataGridViewTextBoxColumn2323
        '
        Me.DataGridViewTextBoxColumn2323.HeaderText = Global.Texts.UiText.HeaderText03
        Me.DataGridViewTextBoxColumn2323.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2323.Name = Global.Texts.UiText.ColumnName2323
        Me.DataGridViewTextBoxColumn2323.Width = 50
        '
        'DataGridViewTextBoxColumn2324
        '
        Me.DataGridViewTextBoxColumn2324.HeaderText = Global.Texts.UiText.HeaderText04
        Me.DataGridViewTextBoxColumn2324.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2324.Name = Global.Texts.UiText.ColumnName2324
        Me.DataGridViewTextBoxColumn2324.Width = 50
        '
        'DataGridViewCheckBoxColumn487
        '
        Me.DataGridViewCheckBoxColumn487.HeaderText = Global.Texts.UiText.HeaderText05
        Me.DataGridViewCheckBoxColumn487.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn487.Name = Global.Texts.UiText.CheckBoxColumnName487
        Me.DataGridViewCheckBoxColumn487.Width = 50
        '
        'DataGridViewTextBoxColumn2325
        '
        Me.DataGridViewTextBoxColumn2325.HeaderText = Global.Texts.UiText.HeaderText06
        Me.DataGridViewTextBoxColumn2325.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2325.Name = Global.Texts.UiText.ColumnName2325
        Me.DataGridViewTextBoxColumn2325.Width = 150
        '
        'DataGridViewTextBoxColumn2326
        '
        Me.DataGridViewTextBoxColumn2326.HeaderText = Global.Texts.UiText.HeaderText07
        Me.DataGridViewTextBoxColumn2326.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2326.Name = Global.Texts.UiText.ColumnName2326
        Me.DataGridViewTextBoxColumn2326.Width = 150
        '
        'DataGridViewTextBoxColumn2327
        '
        Me.DataGridViewTextBoxColumn2327.HeaderText = Global.Texts.UiText.HeaderText08
        Me.DataGridViewTextBoxColumn2327.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2327.Name = Global.Texts.UiText.ColumnName2327
        Me.DataGridViewTextBoxColumn2327.Width = 150
        '
        'DataGridViewTextBoxColumn2328
        '
        Me.DataGridViewTextBoxColumn2328.HeaderText = Global.Texts.UiText.HeaderText09
        Me.DataGridViewTextBoxColumn2328.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2328.Name = Global.Texts.UiText.ColumnName2328
        Me.DataGridViewTextBoxColumn2328.Width = 150
        '
        'DataGridViewCheckBoxColumn488
        '
        Me.DataGridViewCheckBoxColumn488.HeaderText = Global.Texts.UiText.HeaderText10
        Me.DataGridViewCheckBoxColumn488.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn488.Name = Global.Texts.UiText.CheckBoxColumnName488
        Me.DataGridViewCheckBoxColumn488.Width = 150
        '
        'DataGridViewTextBoxColumn2329
        '
        Me.DataGridViewTextBoxColumn2329.HeaderText = Global.Texts.UiText.HeaderText11
        Me.DataGridViewTextBoxColumn2329.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2329.Name = Global.Texts.UiText.ColumnName2329
        Me.DataGridViewTextBoxColumn2329.Width = 250
        '
        'DataGridViewTextBoxColumn2330
        '
        Me.DataGridViewTextBoxColumn2330.HeaderText = Global.Texts.UiText.HeaderText12
        Me.DataGridViewTextBoxColumn2330.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2330.Name = Global.Texts.UiText.ColumnName2330
        Me.DataGridViewTextBoxColumn2330.Width = 150
        '
        'DataGridViewTextBoxColumn2331
        '
        Me.DataGridViewTextBoxColumn2331.HeaderText = Global.Texts.UiText.HeaderText13
        Me.DataGridViewTextBoxColumn2331.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2331.Name = Global.Texts.UiText.ColumnName2331
        Me.DataGridViewTextBoxColumn2331.Width = 150
        '
        'DataGridViewTextBoxColumn2332
        '
        Me.DataGridViewTextBoxColumn2332.HeaderText = Global.Texts.UiText.HeaderText02
        Me.DataGridViewTextBoxColumn2332.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2332.Name = Global.Texts.UiText.ColumnName2332
        Me.DataGridViewTextBoxColumn2332.Width = 50
        '
        'DataGridViewTextBoxColumn2333
        '
        Me.DataGridViewTextBoxColumn2333.HeaderText = Global.Texts.UiText.HeaderText03
        Me.DataGridViewTextBoxColumn2333.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2333.Name = Global.Texts.UiText.ColumnName2333
        Me.DataGridViewTextBoxColumn2333.Width = 50
        '
        'DataGridViewTextBoxColumn2334
        '
        Me.DataGridViewTextBoxColumn2334.HeaderText = Global.Texts.UiText.HeaderText04
        Me.DataGridViewTextBoxColumn2334.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2334.Name = Global.Texts.UiText.ColumnName2334
        Me.DataGridViewTextBoxColumn2334.Width = 50
        '
        'DataGridViewCheckBoxColumn489
        '
        Me.DataGridViewCheckBoxColumn489.HeaderText = Global.Texts.UiText.HeaderText05
        Me.DataGridViewCheckBoxColumn489.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn489.Name = Global.Texts.UiText.CheckBoxColumnName489
        Me.DataGridViewCheckBoxColumn489.Width = 50
        '
        'DataGridViewTextBoxColumn2335
        '
        Me.DataGridViewTextBoxColumn2335.HeaderText = Global.Texts.UiText.HeaderText06
        Me.DataGridViewTextBoxColumn2335.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2335.Name = Global.Texts.UiText.ColumnName2335
        Me.DataGridViewTextBoxColumn2335.Width = 150
        '
        'DataGridViewTextBoxColumn2336
        '
        Me.DataGridViewTextBoxColumn2336.HeaderText = Global.Texts.UiText.HeaderText07
        Me.DataGridViewTextBoxColumn2336.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2336.Name = Global.Texts.UiText.ColumnName2336
        Me.DataGridViewTextBoxColumn2336.Width = 150
        '
        'DataGridViewTextBoxColumn2337
        '
        Me.DataGridViewTextBoxColumn2337.HeaderText = Global.Texts.UiText.HeaderText08
        Me.DataGridViewTextBoxColumn2337.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2337.Name = Global.Texts.UiText.ColumnName2337
        Me.DataGridViewTextBoxColumn2337.Width = 150
        '
        'DataGridViewTextBoxColumn2338
        '
        Me.DataGridViewTextBoxColumn2338.HeaderText = Global.Texts.UiText.HeaderText09
        Me.DataGridViewTextBoxColumn2338.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2338.Name = Global.Texts.UiText.ColumnName2338
        Me.DataGridViewTextBoxColumn2338.Width = 150
        '
        'DataGridViewCheckBoxColumn490
        '
        Me.DataGridViewCheckBoxColumn490.HeaderText = Global.Texts.UiText.HeaderText10
        Me.DataGridViewCheckBoxColumn490.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn490.Name = Global.Texts.UiText.CheckBoxColumnName490
        Me.DataGridViewCheckBoxColumn490.Width = 150
        '
        'DataGridViewTextBoxColumn2339
        '
        Me.DataGridViewTextBoxColumn2339.HeaderText = Global.Texts.UiText.HeaderText11
        Me.DataGridViewTextBoxColumn2339.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2339.Name = Global.Texts.UiText.ColumnName2339
        Me.DataGridViewTextBoxColumn2339.Width = 250
        '
        'DataGridViewTextBoxColumn2340
        '
        Me.DataGridViewTextBoxColumn2340.HeaderText = Global.Texts.UiText.HeaderText12
        Me.DataGridViewTextBoxColumn2340.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2340.Name = Global.Texts.UiText.ColumnName2340
        Me.DataGridViewTextBoxColumn2340.Width = 150
        '
        'DataGridViewTextBoxColumn2341
        '
        Me.DataGridViewTextBoxColumn2341.HeaderText = Global.Texts.UiText.HeaderText13
        Me.DataGridViewTextBoxColumn2341.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2341.Name = Global.Texts.UiText.ColumnName2341
        Me.DataGridViewTextBoxColumn2341.Width = 150
        '
        'DataGridViewTextBoxColumn2342
        '
        Me.DataGridViewTextBoxColumn2342.HeaderText = Global.Texts.UiText.HeaderText02
        Me.DataGridViewTextBoxColumn2342.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2342.Name = Global.Texts.UiText.ColumnName2342
        Me.DataGridViewTextBoxColumn2342.Width = 50
        '
        'DataGridViewTextBoxColumn2343
        '
        Me.DataGridViewTextBoxColumn2343.HeaderText = Global.Texts.UiText.HeaderText03
        Me.DataGridViewTextBoxColumn2343.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2343.Name = Global.Texts.UiText.ColumnName2343
        Me.DataGridViewTextBoxColumn2343.Width = 50
        '
        'DataGridViewTextBoxColumn2344
        '
        Me.DataGridViewTextBoxColumn2344.HeaderText = Global.Texts.UiText.HeaderText04
        Me.DataGridViewTextBoxColumn2344.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2344.Name = Global.Texts.UiText.ColumnName2344
        Me.DataGridViewTextBoxColumn2344.Width = 50
        '
        'DataGridViewCheckBoxColumn491
        '
        Me.DataGridViewCheckBoxColumn491.HeaderText = Global.Texts.UiText.HeaderText05
        Me.DataGridViewCheckBoxColumn491.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn491.Name = Global.Texts.UiText.CheckBoxColumnName491
        Me.DataGridViewCheckBoxColumn491.Width = 50
        '
        'DataGridViewTextBoxColumn2345
        '
        Me.DataGridViewTextBoxColumn2345.HeaderText = Global.Texts.UiText.HeaderText06
        Me.DataGridViewTextBoxColumn2345.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2345.Name = Global.Texts.UiText.ColumnName2345
        Me.DataGridViewTextBoxColumn2345.Width = 150
        '
        'DataGridViewTextBoxColumn2346
        '
        Me.DataGridViewTextBoxColumn2346.HeaderText = Global.Texts.UiText.HeaderText07
        Me.DataGridViewTextBoxColumn2346.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2346.Name = Global.Texts.UiText.ColumnName2346
        Me.DataGridViewTextBoxColumn2346.Width = 150
        '
        'DataGridViewTextBoxColumn2347
        '
        Me.DataGridViewTextBoxColumn2347.HeaderText = Global.Texts.UiText.HeaderText08
        Me.DataGridViewTextBoxColumn2347.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2347.Name = Global.Texts.UiText.ColumnName2347
        Me.DataGridViewTextBoxColumn2347.Width = 150
        '
        'DataGridViewTextBoxColumn2348
        '
        Me.DataGridViewTextBoxColumn2348.HeaderText = Global.Texts.UiText.HeaderText09
        Me.DataGridViewTextBoxColumn2348.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2348.Name = Global.Texts.UiText.ColumnName2348
        Me.DataGridViewTextBoxColumn2348.Width = 150
        '
        'DataGridViewCheckBoxColumn492
        '
        Me.DataGridViewCheckBoxColumn492.HeaderText = Global.Texts.UiText.HeaderText10
        Me.DataGridViewCheckBoxColumn492.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn492.Name = Global.Texts.UiText.CheckBoxColumnName492
        Me.DataGridViewCheckBoxColumn492.Width = 150
        '
        'DataGridViewTextBoxColumn2349
        '
        Me.DataGridViewTextBoxColumn2349.HeaderText = Global.Texts.UiText.HeaderText11
        Me.DataGridViewTextBoxColumn2349.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2349.Name = Global.Texts.UiText.ColumnName2349
        Me.DataGridViewTextBoxColumn2349.Width = 250
        '
        'DataGridViewTextBoxColumn2350
        '
        Me.DataGridViewTextBoxColumn2350.HeaderText = Global.Texts.UiText.HeaderText12
        Me.DataGridViewTextBoxColumn2350.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2350.Name = Global.Texts.UiText.ColumnName2350
        Me.DataGridViewTextBoxColumn2350.Width = 150
        '
        'DataGridViewTextBoxColumn2351
        '
        Me.DataGridViewTextBoxColumn2351.HeaderText = Global.Texts.UiText.HeaderText13
        Me.DataGridViewTextBoxColumn2351.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2351.Name = Global.Texts.UiText.ColumnName2351
        Me.DataGridViewTextBoxColumn2351.Width = 150
        '
        'DataGridViewTextBoxColumn2352
        '
        Me.DataGridViewTextBoxColumn2352.HeaderText = Global.Texts.UiText.HeaderText02
        Me.DataGridViewTextBoxColumn2352.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2352.Name = Global.Texts.UiText.ColumnName2352
        Me.DataGridViewTextBoxColumn2352.Width = 50
        '
        'DataGridViewTextBoxColumn2353
        '
        Me.DataGridViewTextBoxColumn2353.HeaderText = Global.Texts.UiText.HeaderText03
        Me.DataGridViewTextBoxColumn2353.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2353.Name = Global.Texts.UiText.ColumnName2353
        Me.DataGridViewTextBoxColumn2353.Width = 50
        '
        'DataGridViewTextBoxColumn2354
        '
        Me.DataGridViewTextBoxColumn2354.HeaderText = Global.Texts.UiText.HeaderText04
        Me.DataGridViewTextBoxColumn2354.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2354.Name = Global.Texts.UiText.ColumnName2354
        Me.DataGridViewTextBoxColumn2354.Width = 50
        '
        'DataGridViewCheckBoxColumn493
        '
        Me.DataGridViewCheckBoxColumn493.HeaderText = Global.Texts.UiText.HeaderText05
        Me.DataGridViewCheckBoxColumn493.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn493.Name = Global.Texts.UiText.CheckBoxColumnName493
        Me.DataGridViewCheckBoxColumn493.Width = 50
        '
        'DataGridViewTextBoxColumn2355
        '
        Me.DataGridViewTextBoxColumn2355.HeaderText = Global.Texts.UiText.HeaderText06
        Me.DataGridViewTextBoxColumn2355.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2355.Name = Global.Texts.UiText.ColumnName2355
        Me.DataGridViewTextBoxColumn2355.Width = 150
        '
        'DataGridViewTextBoxColumn2356
        '
        Me.DataGridViewTextBoxColumn2356.HeaderText = Global.Texts.UiText.HeaderText07
        Me.DataGridViewTextBoxColumn2356.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2356.Name = Global.Texts.UiText.ColumnName2356
        Me.DataGridViewTextBoxColumn2356.Width = 150
        '
        'DataGridViewTextBoxColumn2357
        '
        Me.DataGridViewTextBoxColumn2357.HeaderText = Global.Texts.UiText.HeaderText08
        Me.DataGridViewTextBoxColumn2357.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2357.Name = Global.Texts.UiText.ColumnName2357
        Me.DataGridViewTextBoxColumn2357.Width = 150
        '
        'DataGridViewTextBoxColumn2358
        '
        Me.DataGridViewTextBoxColumn2358.HeaderText = Global.Texts.UiText.HeaderText09
        Me.DataGridViewTextBoxColumn2358.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2358.Name = Global.Texts.UiText.ColumnName2358
        Me.DataGridViewTextBoxColumn2358.Width = 150
        '
        'DataGridViewCheckBoxColumn494
        '
        Me.DataGridViewCheckBoxColumn494.HeaderText = Global.Texts.UiText.HeaderText10
        Me.DataGridViewCheckBoxColumn494.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn494.Name = Global.Texts.UiText.CheckBoxColumnName494
        Me.DataGridViewCheckBoxColumn494.Width = 150
        '
        'DataGridViewTextBoxColumn2359
        '
        Me.DataGridViewTextBoxColumn2359.HeaderText = Global.Texts.UiText.HeaderText11
        Me.DataGridViewTextBoxColumn2359.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2359.Name = Global.Texts.UiText.ColumnName2359
        Me.DataGridViewTextBoxColumn2359.Width = 250
        '
        'DataGridViewTextBoxColumn2360
        '
        Me.DataGridViewTextBoxColumn2360.HeaderText = Global.Texts.UiText.HeaderText12
        Me.DataGridViewTextBoxColumn2360.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2360.Name = Global.Texts.UiText.ColumnName2360
        Me.DataGridViewTextBoxColumn2360.Width = 150
        '
        'DataGridViewTextBoxColumn2361
        '
        Me.DataGridViewTextBoxColumn2361.HeaderText = Global.Texts.UiText.HeaderText13
        Me.DataGridViewTextBoxColumn2361.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2361.Name = Global.Texts.UiText.ColumnName2361
        Me.DataGridViewTextBoxColumn2361.Width = 150
        '
        'DataGridViewTextBoxColumn2362
        '
        Me.DataGridViewTextBoxColumn2362.HeaderText = Global.Texts.UiText.HeaderText02
        Me.DataGridViewTextBoxColumn2362.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2362.Name = Global.Texts.UiText.ColumnName2362
        Me.DataGridViewTextBoxColumn2362.Width = 50
        '
        'DataGridViewTextBoxColumn2363
        '
        Me.DataGridViewTextBoxColumn2363.HeaderText = Global.Texts.UiText.HeaderText03
        Me.DataGridViewTextBoxColumn2363.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2363.Name = Global.Texts.UiText.ColumnName2363
        Me.DataGridViewTextBoxColumn2363.Width = 50
        '
        'DataGridViewTextBoxColumn2364
        '
        Me.DataGridViewTextBoxColumn2364.HeaderText = Global.Texts.UiText.HeaderText04
        Me.DataGridViewTextBoxColumn2364.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2364.Name = Global.Texts.UiText.ColumnName2364
        Me.DataGridViewTextBoxColumn2364.Width = 50
        '
        'DataGridViewCheckBoxColumn495
        '
        Me.DataGridViewCheckBoxColumn495.HeaderText = Global.Texts.UiText.HeaderText05
        Me.DataGridViewCheckBoxColumn495.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn495.Name = Global.Texts.UiText.CheckBoxColumnName495
        Me.DataGridViewCheckBoxColumn495.Width = 50
        '
        'DataGridViewTextBoxColumn2365
        '
        Me.DataGridViewTextBoxColumn2365.HeaderText = Global.Texts.UiText.HeaderText06
        Me.DataGridViewTextBoxColumn2365.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2365.Name = Global.Texts.UiText.ColumnName2365
        Me.DataGridViewTextBoxColumn2365.Width = 150
        '
        'DataGridViewTextBoxColumn2366
        '
        Me.DataGridViewTextBoxColumn2366.HeaderText = Global.Texts.UiText.HeaderText07
        Me.DataGridViewTextBoxColumn2366.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2366.Name = Global.Texts.UiText.ColumnName2366
        Me.DataGridViewTextBoxColumn2366.Width = 150
        '
        'DataGridViewTextBoxColumn2367
        '
        Me.DataGridViewTextBoxColumn2367.HeaderText = Global.Texts.UiText.HeaderText08
        Me.DataGridViewTextBoxColumn2367.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2367.Name = Global.Texts.UiText.ColumnName2367
        Me.DataGridViewTextBoxColumn2367.Width = 150
        '
        'DataGridViewTextBoxColumn2368
        '
        Me.DataGridViewTextBoxColumn2368.HeaderText = Global.Texts.UiText.HeaderText09
        Me.DataGridViewTextBoxColumn2368.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2368.Name = Global.Texts.UiText.ColumnName2368
        Me.DataGridViewTextBoxColumn2368.Width = 150
        '
        'DataGridViewCheckBoxColumn496
        '
        Me.DataGridViewCheckBoxColumn496.HeaderText = Global.Texts.UiText.HeaderText10
        Me.DataGridViewCheckBoxColumn496.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn496.Name = Global.Texts.UiText.CheckBoxColumnName496
        Me.DataGridViewCheckBoxColumn496.Width = 150
        '
        'DataGridViewTextBoxColumn2369
        '
        Me.DataGridViewTextBoxColumn2369.HeaderText = Global.Texts.UiText.HeaderText11
        Me.DataGridViewTextBoxColumn2369.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2369.Name = Global.Texts.UiText.ColumnName2369
        Me.DataGridViewTextBoxColumn2369.Width = 250
        '
        'DataGridViewTextBoxColumn2370
        '
        Me.DataGridViewTextBoxColumn2370.HeaderText = Global.Texts.UiText.HeaderText12
        Me.DataGridViewTextBoxColumn2370.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2370.Name = Global.Texts.UiText.ColumnName2370
        Me.DataGridViewTextBoxColumn2370.Width = 150
        '
        'DataGridViewTextBoxColumn2371
        '
        Me.DataGridViewTextBoxColumn2371.HeaderText = Global.Texts.UiText.HeaderText13
        Me.DataGridViewTextBoxColumn2371.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2371.Name = Global.Texts.UiText.ColumnName2371
        Me.DataGridViewTextBoxColumn2371.Width = 150
        '
        'DataGridViewTextBoxColumn2372
        '
        Me.DataGridViewTextBoxColumn2372.HeaderText = Global.Texts.UiText.HeaderText02
        Me.DataGridViewTextBoxColumn2372.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2372.Name = Global.Texts.UiText.ColumnName2372
        Me.DataGridViewTextBoxColumn2372.Width = 50
        '
        'DataGridViewTextBoxColumn2373
        '
        Me.DataGridViewTextBoxColumn2373.HeaderText = Global.Texts.UiText.HeaderText03
        Me.DataGridViewTextBoxColumn2373.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2373.Name = Global.Texts.UiText.ColumnName2373
        Me.DataGridViewTextBoxColumn2373.Width = 50
        '
        'DataGridViewTextBoxColumn2374
        '
        Me.DataGridViewTextBoxColumn2374.HeaderText = Global.Texts.UiText.HeaderText04
        Me.DataGridViewTextBoxColumn2374.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2374.Name = Global.Texts.UiText.ColumnName2374
        Me.DataGridViewTextBoxColumn2374.Width = 50
        '
        'DataGridViewCheckBoxColumn497
        '
        Me.DataGridViewCheckBoxColumn497.HeaderText = Global.Texts.UiText.HeaderText05
        Me.DataGridViewCheckBoxColumn497.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn497.Name = Global.Texts.UiText.CheckBoxColumnName497
        Me.DataGridViewCheckBoxColumn497.Width = 50
        '
        'DataGridViewTextBoxColumn2375
        '
        Me.DataGridViewTextBoxColumn2375.HeaderText = Global.Texts.UiText.HeaderText06
        Me.DataGridViewTextBoxColumn2375.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2375.Name = Global.Texts.UiText.ColumnName2375
        Me.DataGridViewTextBoxColumn2375.Width = 150
        '
        'DataGridViewTextBoxColumn2376
        '
        Me.DataGridViewTextBoxColumn2376.HeaderText = Global.Texts.UiText.HeaderText07
        Me.DataGridViewTextBoxColumn2376.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2376.Name = Global.Texts.UiText.ColumnName2376
        Me.DataGridViewTextBoxColumn2376.Width = 150
        '
        'DataGridViewTextBoxColumn2377
        '
        Me.DataGridViewTextBoxColumn2377.HeaderText = Global.Texts.UiText.HeaderText08
        Me.DataGridViewTextBoxColumn2377.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2377.Name = Global.Texts.UiText.ColumnName2377
        Me.DataGridViewTextBoxColumn2377.Width = 150
        '
        'DataGridViewTextBoxColumn2378
        '
        Me.DataGridViewTextBoxColumn2378.HeaderText = Global.Texts.UiText.HeaderText09
        Me.DataGridViewTextBoxColumn2378.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2378.Name = Global.Texts.UiText.ColumnName2378
        Me.DataGridViewTextBoxColumn2378.Width = 150
        '
        'DataGridViewCheckBoxColumn498
        '
        Me.DataGridViewCheckBoxColumn498.HeaderText = Global.Texts.UiText.HeaderText10
        Me.DataGridViewCheckBoxColumn498.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn498.Name = Global.Texts.UiText.CheckBoxColumnName498
        Me.DataGridViewCheckBoxColumn498.Width = 150
        '
        'DataGridViewTextBoxColumn2379
        '
        Me.DataGridViewTextBoxColumn2379.HeaderText = Global.Texts.UiText.HeaderText11
        Me.DataGridViewTextBoxColumn2379.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2379.Name = Global.Texts.UiText.ColumnName2379
        Me.DataGridViewTextBoxColumn2379.Width = 250
        '
        'DataGridViewTextBoxColumn2380
        '
        Me.DataGridViewTextBoxColumn2380.HeaderText = Global.Texts.UiText.HeaderText12
        Me.DataGridViewTextBoxColumn2380.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2380.Name = Global.Texts.UiText.ColumnName2380
        Me.DataGridViewTextBoxColumn2380.Width = 150
        '
        'DataGridViewTextBoxColumn2381
        '
        Me.DataGridViewTextBoxColumn2381.HeaderText = Global.Texts.UiText.HeaderText13
        Me.DataGridViewTextBoxColumn2381.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2381.Name = Global.Texts.UiText.ColumnName2381
        Me.DataGridViewTextBoxColumn2381.Width = 150
        '
        'DataGridViewTextBoxColumn2382
        '
        Me.DataGridViewTextBoxColumn2382.HeaderText = Global.Texts.UiText.HeaderText02
        Me.DataGridViewTextBoxColumn2382.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2382.Name = Global.Texts.UiText.ColumnName2382
        Me.DataGridViewTextBoxColumn2382.Width = 50
        '
        'DataGridViewTextBoxColumn2383
        '
        Me.DataGridViewTextBoxColumn2383.HeaderText = Global.Texts.UiText.HeaderText03
        Me.DataGridViewTextBoxColumn2383.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2383.Name = Global.Texts.UiText.ColumnName2383
        Me.DataGridViewTextBoxColumn2383.Width = 50
        '
        'DataGridViewTextBoxColumn2384
        '
        Me.DataGridViewTextBoxColumn2384.HeaderText = Global.Texts.UiText.HeaderText04
        Me.DataGridViewTextBoxColumn2384.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2384.Name = Global.Texts.UiText.ColumnName2384
        Me.DataGridViewTextBoxColumn2384.Width = 50
        '
        'DataGridViewCheckBoxColumn499
        '
        Me.DataGridViewCheckBoxColumn499.HeaderText = Global.Texts.UiText.HeaderText05
        Me.DataGridViewCheckBoxColumn499.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn499.Name = Global.Texts.UiText.CheckBoxColumnName499
        Me.DataGridViewCheckBoxColumn499.Width = 50
        '
        'DataGridViewTextBoxColumn2385
        '
        Me.DataGridViewTextBoxColumn2385.HeaderText = Global.Texts.UiText.HeaderText06
        Me.DataGridViewTextBoxColumn2385.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2385.Name = Global.Texts.UiText.ColumnName2385
        Me.DataGridViewTextBoxColumn2385.Width = 150
        '
        'DataGridViewTextBoxColumn2386
        '
        Me.DataGridViewTextBoxColumn2386.HeaderText = Global.Texts.UiText.HeaderText07
        Me.DataGridViewTextBoxColumn2386.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2386.Name = Global.Texts.UiText.ColumnName2386
        Me.DataGridViewTextBoxColumn2386.Width = 150
        '
        'DataGridViewTextBoxColumn2387
        '
        Me.DataGridViewTextBoxColumn2387.HeaderText = Global.Texts.UiText.HeaderText08
        Me.DataGridViewTextBoxColumn2387.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2387.Name = Global.Texts.UiText.ColumnName2387
        Me.DataGridViewTextBoxColumn2387.Width = 150
        '
        'DataGridViewTextBoxColumn2388
        '
        Me.DataGridViewTextBoxColumn2388.HeaderText = Global.Texts.UiText.HeaderText09
        Me.DataGridViewTextBoxColumn2388.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2388.Name = Global.Texts.UiText.ColumnName2388
        Me.DataGridViewTextBoxColumn2388.Width = 150
        '
        'DataGridViewCheckBoxColumn500
        '
        Me.DataGridViewCheckBoxColumn500.HeaderText = Global.Texts.UiText.HeaderText10
        Me.DataGridViewCheckBoxColumn500.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn500.Name = Global.Texts.UiText.CheckBoxColumnName500
        Me.DataGridViewCheckBoxColumn500.Width = 150
        '
        'DataGridViewTextBoxColumn2389
        '
        Me.DataGridViewTextBoxColumn2389.HeaderText = Global.Texts.UiText.HeaderText11
        Me.DataGridViewTextBoxColumn2389.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2389.Name = Global.Texts.UiText.ColumnName2389
        Me.DataGridViewTextBoxColumn2389.Width = 250
        '
        'DataGridViewTextBoxColumn2390
        '
        Me.DataGridViewTextBoxColumn2390.HeaderText = Global.Texts.UiText.HeaderText12
        Me.DataGridViewTextBoxColumn2390.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2390.Name = Global.Texts.UiText.ColumnName2390
        Me.DataGridViewTextBoxColumn2390.Width = 150
        '
        'DataGridViewTextBoxColumn2391
        '
        Me.DataGridViewTextBoxColumn2391.HeaderText = Global.Texts.UiText.HeaderText13
        Me.DataGridViewTextBoxColumn2391.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2391.Name = Global.Texts.UiText.ColumnName2391
        Me.DataGridViewTextBoxColumn2391.Width = 150
        '
        'DataGridViewTextBoxColumn2392
        '
        Me.DataGridViewTextBoxColumn2392.HeaderText = Global.Texts.UiText.HeaderText02
        Me.DataGridViewTextBoxColumn2392.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2392.Name = Global.Texts.UiText.ColumnName2392
        Me.DataGridViewTextBoxColumn2392.Width = 50
        '
        'DataGridViewTextBoxColumn2393
        '
        Me.DataGridViewTextBoxColumn2393.HeaderText = Global.Texts.UiText.HeaderText03
        Me.DataGridViewTextBoxColumn2393.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2393.Name = Global.Texts.UiText.ColumnName2393
        Me.DataGridViewTextBoxColumn2393.Width = 50
        '
        'DataGridViewTextBoxColumn2394
        '
        Me.DataGridViewTextBoxColumn2394.HeaderText = Global.Texts.UiText.HeaderText04
        Me.DataGridViewTextBoxColumn2394.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2394.Name = Global.Texts.UiText.ColumnName2394
        Me.DataGridViewTextBoxColumn2394.Width = 50
        '
        'DataGridViewCheckBoxColumn501
        '
        Me.DataGridViewCheckBoxColumn501.HeaderText = Global.Texts.UiText.HeaderText05
        Me.DataGridViewCheckBoxColumn501.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn501.Name = Global.Texts.UiText.CheckBoxColumnName501
        Me.DataGridViewCheckBoxColumn501.Width = 50
        '
        'DataGridViewTextBoxColumn2395
        '
        Me.DataGridViewTextBoxColumn2395.HeaderText = Global.Texts.UiText.HeaderText06
        Me.DataGridViewTextBoxColumn2395.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2395.Name = Global.Texts.UiText.ColumnName2395
        Me.DataGridViewTextBoxColumn2395.Width = 150
        '
        'DataGridViewTextBoxColumn2396
        '
        Me.DataGridViewTextBoxColumn2396.HeaderText = Global.Texts.UiText.HeaderText07
        Me.DataGridViewTextBoxColumn2396.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2396.Name = Global.Texts.UiText.ColumnName2396
        Me.DataGridViewTextBoxColumn2396.Width = 150
        '
        'DataGridViewTextBoxColumn2397
        '
        Me.DataGridViewTextBoxColumn2397.HeaderText = Global.Texts.UiText.HeaderText08
        Me.DataGridViewTextBoxColumn2397.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2397.Name = Global.Texts.UiText.ColumnName2397
        Me.DataGridViewTextBoxColumn2397.Width = 150
        '
        'DataGridViewTextBoxColumn2398
        '
        Me.DataGridViewTextBoxColumn2398.HeaderText = Global.Texts.UiText.HeaderText09
        Me.DataGridViewTextBoxColumn2398.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2398.Name = Global.Texts.UiText.ColumnName2398
        Me.DataGridViewTextBoxColumn2398.Width = 150
        '
        'DataGridViewCheckBoxColumn502
        '
        Me.DataGridViewCheckBoxColumn502.HeaderText = Global.Texts.UiText.HeaderText10
        Me.DataGridViewCheckBoxColumn502.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn502.Name = Global.Texts.UiText.CheckBoxColumnName502
        Me.DataGridViewCheckBoxColumn502.Width = 150
        '
        'DataGridViewTextBoxColumn2399
        '
        Me.DataGridViewTextBoxColumn2399.HeaderText = Global.Texts.UiText.HeaderText11
        Me.DataGridViewTextBoxColumn2399.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2399.Name = Global.Texts.UiText.ColumnName2399
        Me.DataGridViewTextBoxColumn2399.Width = 250
        '
        'DataGridViewTextBoxColumn2400
        '
        Me.DataGridViewTextBoxColumn2400.HeaderText = Global.Texts.UiText.HeaderText12
        Me.DataGridViewTextBoxColumn2400.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2400.Name = Global.Texts.UiText.ColumnName2400
        Me.DataGridViewTextBoxColumn2400.Width = 150
        '
        'DataGridViewTextBoxColumn2401
        '
        Me.DataGridViewTextBoxColumn2401.HeaderText = Global.Texts.UiText.HeaderText13
        Me.DataGridViewTextBoxColumn2401.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2401.Name = Global.Texts.UiText.ColumnName2401
        Me.DataGridViewTextBoxColumn2401.Width = 150
        '
        'DataGridViewTextBoxColumn2402
        '
        Me.DataGridViewTextBoxColumn2402.HeaderText = Global.Texts.UiText.HeaderText02
        Me.DataGridViewTextBoxColumn2402.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2402.Name = Global.Texts.UiText.ColumnName2402
        Me.DataGridViewTextBoxColumn2402.Width = 50
        '
        'DataGridViewTextBoxColumn2403
        '
        Me.DataGridViewTextBoxColumn2403.HeaderText = Global.Texts.UiText.HeaderText03
        Me.DataGridViewTextBoxColumn2403.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2403.Name = Global.Texts.UiText.ColumnName2403
        Me.DataGridViewTextBoxColumn2403.Width = 50
        '
        'DataGridViewTextBoxColumn2404
        '
        Me.DataGridViewTextBoxColumn2404.HeaderText = Global.Texts.UiText.HeaderText04
        Me.DataGridViewTextBoxColumn2404.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2404.Name = Global.Texts.UiText.ColumnName2404
        Me.DataGridViewTextBoxColumn2404.Width = 50
        '
        'DataGridViewCheckBoxColumn503
        '
        Me.DataGridViewCheckBoxColumn503.HeaderText = Global.Texts.UiText.HeaderText05
        Me.DataGridViewCheckBoxColumn503.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn503.Name = Global.Texts.UiText.CheckBoxColumnName503
        Me.DataGridViewCheckBoxColumn503.Width = 50
        '
        'DataGridViewTextBoxColumn2405
        '
        Me.DataGridViewTextBoxColumn2405.HeaderText = Global.Texts.UiText.HeaderText06
        Me.DataGridViewTextBoxColumn2405.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2405.Name = Global.Texts.UiText.ColumnName2405
        Me.DataGridViewTextBoxColumn2405.Width = 150
        '
        'DataGridViewTextBoxColumn2406
        '
        Me.DataGridViewTextBoxColumn2406.HeaderText = Global.Texts.UiText.HeaderText07
        Me.DataGridViewTextBoxColumn2406.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2406.Name = Global.Texts.UiText.ColumnName2406
        Me.DataGridViewTextBoxColumn2406.Width = 150
        '
        'DataGridViewTextBoxColumn2407
        '
        Me.DataGridViewTextBoxColumn2407.HeaderText = Global.Texts.UiText.HeaderText08
        Me.DataGridViewTextBoxColumn2407.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2407.Name = Global.Texts.UiText.ColumnName2407
        Me.DataGridViewTextBoxColumn2407.Width = 150
        '
        'DataGridViewTextBoxColumn2408
        '
        Me.DataGridViewTextBoxColumn2408.HeaderText = Global.Texts.UiText.HeaderText09
        Me.DataGridViewTextBoxColumn2408.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2408.Name = Global.Texts.UiText.ColumnName2408
        Me.DataGridViewTextBoxColumn2408.Width = 150
        '
        'DataGridViewCheckBoxColumn504
        '
        Me.DataGridViewCheckBoxColumn504.HeaderText = Global.Texts.UiText.HeaderText10
        Me.DataGridViewCheckBoxColumn504.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn504.Name = Global.Texts.UiText.CheckBoxColumnName504
        Me.DataGridViewCheckBoxColumn504.Width = 150
        '
        'DataGridViewTextBoxColumn2409
        '
        Me.DataGridViewTextBoxColumn2409.HeaderText = Global.Texts.UiText.HeaderText11
        Me.DataGridViewTextBoxColumn2409.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2409.Name = Global.Texts.UiText.ColumnName2409
        Me.DataGridViewTextBoxColumn2409.Width = 250
        '
        'DataGridViewTextBoxColumn2410
        '
        Me.DataGridViewTextBoxColumn2410.HeaderText = Global.Texts.UiText.HeaderText12
        Me.DataGridViewTextBoxColumn2410.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2410.Name = Global.Texts.UiText.ColumnName2410
        Me.DataGridViewTextBoxColumn2410.Width = 150
        '
        'DataGridViewTextBoxColumn2411
        '
        Me.DataGridViewTextBoxColumn2411.HeaderText = Global.Texts.UiText.HeaderText13
        Me.DataGridViewTextBoxColumn2411.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2411.Name = Global.Texts.UiText.ColumnName2411
        Me.DataGridViewTextBoxColumn2411.Width = 150
        '
        'DataGridViewTextBoxColumn2412
        '
        Me.DataGridViewTextBoxColumn2412.HeaderText = Global.Texts.UiText.HeaderText02
        Me.DataGridViewTextBoxColumn2412.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2412.Name = Global.Texts.UiText.ColumnName2412
        Me.DataGridViewTextBoxColumn2412.Width = 50
        '
        'DataGridViewTextBoxColumn2413
        '
        Me.DataGridViewTextBoxColumn2413.HeaderText = Global.Texts.UiText.HeaderText03
        Me.DataGridViewTextBoxColumn2413.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2413.Name = Global.Texts.UiText.ColumnName2413
        Me.DataGridViewTextBoxColumn2413.Width = 50
        '
        'DataGridViewTextBoxColumn2414
        '
        Me.DataGridViewTextBoxColumn2414.HeaderText = Global.Texts.UiText.HeaderText04
        Me.DataGridViewTextBoxColumn2414.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2414.Name = Global.Texts.UiText.ColumnName2414
        Me.DataGridViewTextBoxColumn2414.Width = 50
        '
        'DataGridViewCheckBoxColumn505
        '
        Me.DataGridViewCheckBoxColumn505.HeaderText = Global.Texts.UiText.HeaderText05
        Me.DataGridViewCheckBoxColumn505.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn505.Name = Global.Texts.UiText.CheckBoxColumnName505
        Me.DataGridViewCheckBoxColumn505.Width = 50
        '
        'DataGridViewTextBoxColumn2415
        '
        Me.DataGridViewTextBoxColumn2415.HeaderText = Global.Texts.UiText.HeaderText06
        Me.DataGridViewTextBoxColumn2415.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2415.Name = Global.Texts.UiText.ColumnName2415
        Me.DataGridViewTextBoxColumn2415.Width = 150
        '
        'DataGridViewTextBoxColumn2416
        '
        Me.DataGridViewTextBoxColumn2416.HeaderText = Global.Texts.UiText.HeaderText07
        Me.DataGridViewTextBoxColumn2416.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2416.Name = Global.Texts.UiText.ColumnName2416
        Me.DataGridViewTextBoxColumn2416.Width = 150
        '
        'DataGridViewTextBoxColumn2417
        '
        Me.DataGridViewTextBoxColumn2417.HeaderText = Global.Texts.UiText.HeaderText08
        Me.DataGridViewTextBoxColumn2417.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2417.Name = Global.Texts.UiText.ColumnName2417
        Me.DataGridViewTextBoxColumn2417.Width = 150
        '
        'DataGridViewTextBoxColumn2418
        '
        Me.DataGridViewTextBoxColumn2418.HeaderText = Global.Texts.UiText.HeaderText09
        Me.DataGridViewTextBoxColumn2418.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2418.Name = Global.Texts.UiText.ColumnName2418
        Me.DataGridViewTextBoxColumn2418.Width = 150
        '
        'DataGridViewCheckBoxColumn506
        '
        Me.DataGridViewCheckBoxColumn506.HeaderText = Global.Texts.UiText.HeaderText10
        Me.DataGridViewCheckBoxColumn506.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn506.Name = Global.Texts.UiText.CheckBoxColumnName506
        Me.DataGridViewCheckBoxColumn506.Width = 150
        '
        'DataGridViewTextBoxColumn2419
        '
        Me.DataGridViewTextBoxColumn2419.HeaderText = Global.Texts.UiText.HeaderText11
        Me.DataGridViewTextBoxColumn2419.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2419.Name = Global.Texts.UiText.ColumnName2419
        Me.DataGridViewTextBoxColumn2419.Width = 250
        '
        'DataGridViewTextBoxColumn2420
        '
        Me.DataGridViewTextBoxColumn2420.HeaderText = Global.Texts.UiText.HeaderText12
        Me.DataGridViewTextBoxColumn2420.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2420.Name = Global.Texts.UiText.ColumnName2420
        Me.DataGridViewTextBoxColumn2420.Width = 150
        '
        'DataGridViewTextBoxColumn2421
        '
        Me.DataGridViewTextBoxColumn2421.HeaderText = Global.Texts.UiText.HeaderText13
        Me.DataGridViewTextBoxColumn2421.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2421.Name = Global.Texts.UiText.ColumnName2421
        Me.DataGridViewTextBoxColumn2421.Width = 150
        '
        'DataGridViewTextBoxColumn2422
        '
        Me.DataGridViewTextBoxColumn2422.HeaderText = Global.Texts.UiText.HeaderText02
        Me.DataGridViewTextBoxColumn2422.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2422.Name = Global.Texts.UiText.ColumnName2422
        Me.DataGridViewTextBoxColumn2422.Width = 50
        '
        'DataGridViewTextBoxColumn2423
        '
        Me.DataGridViewTextBoxColumn2423.HeaderText = Global.Texts.UiText.HeaderText03
        Me.DataGridViewTextBoxColumn2423.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2423.Name = Global.Texts.UiText.ColumnName2423
        Me.DataGridViewTextBoxColumn2423.Width = 50
        '
        'DataGridViewTextBoxColumn2424
        '
        Me.DataGridViewTextBoxColumn2424.HeaderText = Global.Texts.UiText.HeaderText04
        Me.DataGridViewTextBoxColumn2424.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2424.Name = Global.Texts.UiText.ColumnName2424
        Me.DataGridViewTextBoxColumn2424.Width = 50
        '
        'DataGridViewCheckBoxColumn507
        '
        Me.DataGridViewCheckBoxColumn507.HeaderText = Global.Texts.UiText.HeaderText05
        Me.DataGridViewCheckBoxColumn507.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn507.Name = Global.Texts.UiText.CheckBoxColumnName507
        Me.DataGridViewCheckBoxColumn507.Width = 50
        '
        'DataGridViewTextBoxColumn2425
        '
        Me.DataGridViewTextBoxColumn2425.HeaderText = Global.Texts.UiText.HeaderText06
        Me.DataGridViewTextBoxColumn2425.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2425.Name = Global.Texts.UiText.ColumnName2425
        Me.DataGridViewTextBoxColumn2425.Width = 150
        '
        'DataGridViewTextBoxColumn2426
        '
        Me.DataGridViewTextBoxColumn2426.HeaderText = Global.Texts.UiText.HeaderText07
        Me.DataGridViewTextBoxColumn2426.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2426.Name = Global.Texts.UiText.ColumnName2426
        Me.DataGridViewTextBoxColumn2426.Width = 150
        '
        'DataGridViewTextBoxColumn2427
        '
        Me.DataGridViewTextBoxColumn2427.HeaderText = Global.Texts.UiText.HeaderText08
        Me.DataGridViewTextBoxColumn2427.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2427.Name = Global.Texts.UiText.ColumnName2427
        Me.DataGridViewTextBoxColumn2427.Width = 150
        '
        'DataGridViewTextBoxColumn2428
        '
        Me.DataGridViewTextBoxColumn2428.HeaderText = Global.Texts.UiText.HeaderText09
        Me.DataGridViewTextBoxColumn2428.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2428.Name = Global.Texts.UiText.ColumnName2428
        Me.DataGridViewTextBoxColumn2428.Width = 150
        '
        'DataGridViewCheckBoxColumn508
        '
        Me.DataGridViewCheckBoxColumn508.HeaderText = Global.Texts.UiText.HeaderText10
        Me.DataGridViewCheckBoxColumn508.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn508.Name = Global.Texts.UiText.CheckBoxColumnName508
        Me.DataGridViewCheckBoxColumn508.Width = 150
        '
        'DataGridViewTextBoxColumn2429
        '
        Me.DataGridViewTextBoxColumn2429.HeaderText = Global.Texts.UiText.HeaderText11
        Me.DataGridViewTextBoxColumn2429.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2429.Name = Global.Texts.UiText.ColumnName2429
        Me.DataGridViewTextBoxColumn2429.Width = 250
        '
        'DataGridViewTextBoxColumn2430
        '
        Me.DataGridViewTextBoxColumn2430.HeaderText = Global.Texts.UiText.HeaderText12
        Me.DataGridViewTextBoxColumn2430.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2430.Name = Global.Texts.UiText.ColumnName2430
        Me.DataGridViewTextBoxColumn2430.Width = 150
        '
        'DataGridViewTextBoxColumn2431
        '
        Me.DataGridViewTextBoxColumn2431.HeaderText = Global.Texts.UiText.HeaderText13
        Me.DataGridViewTextBoxColumn2431.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2431.Name = Global.Texts.UiText.ColumnName2431
        Me.DataGridViewTextBoxColumn2431.Width = 150
        '
        'DataGridViewTextBoxColumn2432
        '
        Me.DataGridViewTextBoxColumn2432.HeaderText = Global.Texts.UiText.HeaderText02
        Me.DataGridViewTextBoxColumn2432.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2432.Name = Global.Texts.UiText.ColumnName2432
        Me.DataGridViewTextBoxColumn2432.Width = 50
        '
        'DataGridViewTextBoxColumn2433
        '
        Me.DataGridViewTextBoxColumn2433.HeaderText = Global.Texts.UiText.HeaderText03
        Me.DataGridViewTextBoxColumn2433.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2433.Name = Global.Texts.UiText.ColumnName2433
        Me.DataGridViewTextBoxColumn2433.Width = 50
        '
        'DataGridViewTextBoxColumn2434
        '
        Me.DataGridViewTextBoxColumn2434.HeaderText = Global.Texts.UiText.HeaderText04
        Me.DataGridViewTextBoxColumn2434.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2434.Name = Global.Texts.UiText.ColumnName2434
        Me.DataGridViewTextBoxColumn2434.Width = 50
        '
        'DataGridViewCheckBoxColumn509
        '
        Me.DataGridViewCheckBoxColumn509.HeaderText = Global.Texts.UiText.HeaderText05
        Me.DataGridViewCheckBoxColumn509.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn509.Name = Global.Texts.UiText.CheckBoxColumnName509
        Me.DataGridViewCheckBoxColumn509.Width = 50
        '
        'DataGridViewTextBoxColumn2435
        '
        Me.DataGridViewTextBoxColumn2435.HeaderText = Global.Texts.UiText.HeaderText06
        Me.DataGridViewTextBoxColumn2435.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2435.Name = Global.Texts.UiText.ColumnName2435
        Me.DataGridViewTextBoxColumn2435.Width = 150
        '
        'DataGridViewTextBoxColumn2436
        '
        Me.DataGridViewTextBoxColumn2436.HeaderText = Global.Texts.UiText.HeaderText07
        Me.DataGridViewTextBoxColumn2436.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2436.Name = Global.Texts.UiText.ColumnName2436
        Me.DataGridViewTextBoxColumn2436.Width = 150
        '
        'DataGridViewTextBoxColumn2437
        '
        Me.DataGridViewTextBoxColumn2437.HeaderText = Global.Texts.UiText.HeaderText08
        Me.DataGridViewTextBoxColumn2437.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2437.Name = Global.Texts.UiText.ColumnName2437
        Me.DataGridViewTextBoxColumn2437.Width = 150
        '
        'DataGridViewTextBoxColumn2438
        '
        Me.DataGridViewTextBoxColumn2438.HeaderText = Global.Texts.UiText.HeaderText09
        Me.DataGridViewTextBoxColumn2438.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2438.Name = Global.Texts.UiText.ColumnName2438
        Me.DataGridViewTextBoxColumn2438.Width = 150
        '
        'DataGridViewCheckBoxColumn510
        '
        Me.DataGridViewCheckBoxColumn510.HeaderText = Global.Texts.UiText.HeaderText10
        Me.DataGridViewCheckBoxColumn510.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn510.Name = Global.Texts.UiText.CheckBoxColumnName510
        Me.DataGridViewCheckBoxColumn510.Width = 150
        '
        'DataGridViewTextBoxColumn2439
        '
        Me.DataGridViewTextBoxColumn2439.HeaderText = Global.Texts.UiText.HeaderText11
        Me.DataGridViewTextBoxColumn2439.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2439.Name = Global.Texts.UiText.ColumnName2439
        Me.DataGridViewTextBoxColumn2439.Width = 250
        '
        'DataGridViewTextBoxColumn2440
        '
        Me.DataGridViewTextBoxColumn2440.HeaderText = Global.Texts.UiText.HeaderText12
        Me.DataGridViewTextBoxColumn2440.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2440.Name = Global.Texts.UiText.ColumnName2440
        Me.DataGridViewTextBoxColumn2440.Width = 150
        '
        'DataGridViewTextBoxColumn2441
        '
        Me.DataGridViewTextBoxColumn2441.HeaderText = Global.Texts.UiText.HeaderText13
        Me.DataGridViewTextBoxColumn2441.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2441.Name = Global.Texts.UiText.ColumnName2441
        Me.DataGridViewTextBoxColumn2441.Width = 150
        '
        'DataGridViewTextBoxColumn2442
        '
        Me.DataGridViewTextBoxColumn2442.HeaderText = Global.Texts.UiText.HeaderText02
        Me.DataGridViewTextBoxColumn2442.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2442.Name = Global.Texts.UiText.ColumnName2442
        Me.DataGridViewTextBoxColumn2442.Width = 50
        '
        'DataGridViewTextBoxColumn2443
        '
        Me.DataGridViewTextBoxColumn2443.HeaderText = Global.Texts.UiText.HeaderText03
        Me.DataGridViewTextBoxColumn2443.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2443.Name = Global.Texts.UiText.ColumnName2443
        Me.DataGridViewTextBoxColumn2443.Width = 50
        '
        'DataGridViewTextBoxColumn2444
        '
        Me.DataGridViewTextBoxColumn2444.HeaderText = Global.Texts.UiText.HeaderText04
        Me.DataGridViewTextBoxColumn2444.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2444.Name = Global.Texts.UiText.ColumnName2444
        Me.DataGridViewTextBoxColumn2444.Width = 50
        '
        'DataGridViewCheckBoxColumn511
        '
        Me.DataGridViewCheckBoxColumn511.HeaderText = Global.Texts.UiText.HeaderText05
        Me.DataGridViewCheckBoxColumn511.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn511.Name = Global.Texts.UiText.CheckBoxColumnName511
        Me.DataGridViewCheckBoxColumn511.Width = 50
        '
        'DataGridViewTextBoxColumn2445
        '
        Me.DataGridViewTextBoxColumn2445.HeaderText = Global.Texts.UiText.HeaderText06
        Me.DataGridViewTextBoxColumn2445.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2445.Name = Global.Texts.UiText.ColumnName2445
        Me.DataGridViewTextBoxColumn2445.Width = 150
        '
        'DataGridViewTextBoxColumn2446
        '
        Me.DataGridViewTextBoxColumn2446.HeaderText = Global.Texts.UiText.HeaderText07
        Me.DataGridViewTextBoxColumn2446.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2446.Name = Global.Texts.UiText.ColumnName2446
        Me.DataGridViewTextBoxColumn2446.Width = 150
        '
        'DataGridViewTextBoxColumn2447
        '
        Me.DataGridViewTextBoxColumn2447.HeaderText = Global.Texts.UiText.HeaderText08
        Me.DataGridViewTextBoxColumn2447.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2447.Name = Global.Texts.UiText.ColumnName2447
        Me.DataGridViewTextBoxColumn2447.Width = 150
        '
        'DataGridViewTextBoxColumn2448
        '
        Me.DataGridViewTextBoxColumn2448.HeaderText = Global.Texts.UiText.HeaderText09
        Me.DataGridViewTextBoxColumn2448.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2448.Name = Global.Texts.UiText.ColumnName2448
        Me.DataGridViewTextBoxColumn2448.Width = 150
        '
        'DataGridViewCheckBoxColumn512
        '
        Me.DataGridViewCheckBoxColumn512.HeaderText = Global.Texts.UiText.HeaderText10
        Me.DataGridViewCheckBoxColumn512.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn512.Name = Global.Texts.UiText.CheckBoxColumnName512
        Me.DataGridViewCheckBoxColumn512.Width = 150
        '
        'DataGridViewTextBoxColumn2449
        '
        Me.DataGridViewTextBoxColumn2449.HeaderText = Global.Texts.UiText.HeaderText11
        Me.DataGridViewTextBoxColumn2449.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2449.Name = Global.Texts.UiText.ColumnName2449
        Me.DataGridViewTextBoxColumn2449.Width = 250
        '
        'DataGridViewTextBoxColumn2450
        '
        Me.DataGridViewTextBoxColumn2450.HeaderText = Global.Texts.UiText.HeaderText12
        Me.DataGridViewTextBoxColumn2450.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2450.Name = Global.Texts.UiText.ColumnName2450
        Me.DataGridViewTextBoxColumn2450.Width = 150
        '
        'DataGridViewTextBoxColumn2451
        '
        Me.DataGridViewTextBoxColumn2451.HeaderText = Global.Texts.UiText.HeaderText13
        Me.DataGridViewTextBoxColumn2451.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2451.Name = Global.Texts.UiText.ColumnName2451
        Me.DataGridViewTextBoxColumn2451.Width = 150
        '
        'DataGridViewTextBoxColumn2452
        '
        Me.DataGridViewTextBoxColumn2452.HeaderText = Global.Texts.UiText.HeaderText02
        Me.DataGridViewTextBoxColumn2452.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2452.Name = Global.Texts.UiText.ColumnName2452
        Me.DataGridViewTextBoxColumn2452.Width = 50
        '
        'DataGridViewTextBoxColumn2453
        '
        Me.DataGridViewTextBoxColumn2453.HeaderText = Global.Texts.UiText.HeaderText03
        Me.DataGridViewTextBoxColumn2453.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2453.Name = Global.Texts.UiText.ColumnName2453
        Me.DataGridViewTextBoxColumn2453.Width = 50
        '
        'DataGridViewTextBoxColumn2454
        '
        Me.DataGridViewTextBoxColumn2454.HeaderText = Global.Texts.UiText.HeaderText04
        Me.DataGridViewTextBoxColumn2454.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2454.Name = Global.Texts.UiText.ColumnName2454
        Me.DataGridViewTextBoxColumn2454.Width = 50
        '
        'DataGridViewCheckBoxColumn513
        '
        Me.DataGridViewCheckBoxColumn513.HeaderText = Global.Texts.UiText.HeaderText05
        Me.DataGridViewCheckBoxColumn513.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn513.Name = Global.Texts.UiText.CheckBoxColumnName513
        Me.DataGridViewCheckBoxColumn513.Width = 50
        '
        'DataGridViewTextBoxColumn2455
        '
        Me.DataGridViewTextBoxColumn2455.HeaderText = Global.Texts.UiText.HeaderText06
        Me.DataGridViewTextBoxColumn2455.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2455.Name = Global.Texts.UiText.ColumnName2455
        Me.DataGridViewTextBoxColumn2455.Width = 150
        '
        'DataGridViewTextBoxColumn2456
        '
        Me.DataGridViewTextBoxColumn2456.HeaderText = Global.Texts.UiText.HeaderText07
        Me.DataGridViewTextBoxColumn2456.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2456.Name = Global.Texts.UiText.ColumnName2456
        Me.DataGridViewTextBoxColumn2456.Width = 150
        '
        'DataGridViewTextBoxColumn2457
        '
        Me.DataGridViewTextBoxColumn2457.HeaderText = Global.Texts.UiText.HeaderText08
        Me.DataGridViewTextBoxColumn2457.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2457.Name = Global.Texts.UiText.ColumnName2457
        Me.DataGridViewTextBoxColumn2457.Width = 150
        '
        'DataGridViewTextBoxColumn2458
        '
        Me.DataGridViewTextBoxColumn2458.HeaderText = Global.Texts.UiText.HeaderText09
        Me.DataGridViewTextBoxColumn2458.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2458.Name = Global.Texts.UiText.ColumnName2458
        Me.DataGridViewTextBoxColumn2458.Width = 150
        '
        'DataGridViewCheckBoxColumn514
        '
        Me.DataGridViewCheckBoxColumn514.HeaderText = Global.Texts.UiText.HeaderText10
        Me.DataGridViewCheckBoxColumn514.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn514.Name = Global.Texts.UiText.CheckBoxColumnName514
        Me.DataGridViewCheckBoxColumn514.Width = 150
        '
        'DataGridViewTextBoxColumn2459
        '
        Me.DataGridViewTextBoxColumn2459.HeaderText = Global.Texts.UiText.HeaderText11
        Me.DataGridViewTextBoxColumn2459.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2459.Name = Global.Texts.UiText.ColumnName2459
        Me.DataGridViewTextBoxColumn2459.Width = 250
        '
        'DataGridViewTextBoxColumn2460
        '
        Me.DataGridViewTextBoxColumn2460.HeaderText = Global.Texts.UiText.HeaderText12
        Me.DataGridViewTextBoxColumn2460.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2460.Name = Global.Texts.UiText.ColumnName2460
        Me.DataGridViewTextBoxColumn2460.Width = 150
        '
        'DataGridViewTextBoxColumn2461
        '
        Me.DataGridViewTextBoxColumn2461.HeaderText = Global.Texts.UiText.HeaderText13
        Me.DataGridViewTextBoxColumn2461.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2461.Name = Global.Texts.UiText.ColumnName2461
        Me.DataGridViewTextBoxColumn2461.Width = 150
        '
        'DataGridViewTextBoxColumn2462
        '
        Me.DataGridViewTextBoxColumn2462.HeaderText = Global.Texts.UiText.HeaderText02
        Me.DataGridViewTextBoxColumn2462.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2462.Name = Global.Texts.UiText.ColumnName2462
        Me.DataGridViewTextBoxColumn2462.Width = 50
        '
        'DataGridViewTextBoxColumn2463
        '
        Me.DataGridViewTextBoxColumn2463.HeaderText = Global.Texts.UiText.HeaderText03
        Me.DataGridViewTextBoxColumn2463.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2463.Name = Global.Texts.UiText.ColumnName2463
        Me.DataGridViewTextBoxColumn2463.Width = 50
        '
        'DataGridViewTextBoxColumn2464
        '
        Me.DataGridViewTextBoxColumn2464.HeaderText = Global.Texts.UiText.HeaderText04
        Me.DataGridViewTextBoxColumn2464.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2464.Name = Global.Texts.UiText.ColumnName2464
        Me.DataGridViewTextBoxColumn2464.Width = 50
        '
        'DataGridViewCheckBoxColumn515
        '
        Me.DataGridViewCheckBoxColumn515.HeaderText = Global.Texts.UiText.HeaderText05
        Me.DataGridViewCheckBoxColumn515.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn515.Name = Global.Texts.UiText.CheckBoxColumnName515
        Me.DataGridViewCheckBoxColumn515.Width = 50
        '
        'DataGridViewTextBoxColumn2465
        '
        Me.DataGridViewTextBoxColumn2465.HeaderText = Global.Texts.UiText.HeaderText06
        Me.DataGridViewTextBoxColumn2465.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2465.Name = Global.Texts.UiText.ColumnName2465
        Me.DataGridViewTextBoxColumn2465.Width = 150
        '
        'DataGridViewTextBoxColumn2466
        '
        Me.DataGridViewTextBoxColumn2466.HeaderText = Global.Texts.UiText.HeaderText07
        Me.DataGridViewTextBoxColumn2466.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2466.Name = Global.Texts.UiText.ColumnName2466
        Me.DataGridViewTextBoxColumn2466.Width = 150
        '
        'DataGridViewTextBoxColumn2467
        '
        Me.DataGridViewTextBoxColumn2467.HeaderText = Global.Texts.UiText.HeaderText08
        Me.DataGridViewTextBoxColumn2467.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2467.Name = Global.Texts.UiText.ColumnName2467
        Me.DataGridViewTextBoxColumn2467.Width = 150
        '
        'DataGridViewTextBoxColumn2468
        '
        Me.DataGridViewTextBoxColumn2468.HeaderText = Global.Texts.UiText.HeaderText09
        Me.DataGridViewTextBoxColumn2468.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2468.Name = Global.Texts.UiText.ColumnName2468
        Me.DataGridViewTextBoxColumn2468.Width = 150
        '
        'DataGridViewCheckBoxColumn516
        '
        Me.DataGridViewCheckBoxColumn516.HeaderText = Global.Texts.UiText.HeaderText10
        Me.DataGridViewCheckBoxColumn516.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn516.Name = Global.Texts.UiText.CheckBoxColumnName516
    End Sub

End Class

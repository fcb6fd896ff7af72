Partial Class FormServer
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart21()
        '
        'DataGridViewTextBoxColumn1301
        '
        DataGridViewTextBoxColumn1301.MinimumWidth = 8
        DataGridViewTextBoxColumn1301.Name = UiText.Strings.TextColumn1301Name
        DataGridViewTextBoxColumn1301.Width = 50
        '
        'DataGridViewTextBoxColumn1302
        '
        DataGridViewTextBoxColumn1302.HeaderText = UiText.Strings.Header1
        DataGridViewTextBoxColumn1302.MinimumWidth = 8
        DataGridViewTextBoxColumn1302.Name = UiText.Strings.TextColumn1302Name
        DataGridViewTextBoxColumn1302.Width = 150
        '
        'DataGridViewTextBoxColumn1303
        '
        DataGridViewTextBoxColumn1303.HeaderText = UiText.Strings.Header2
        DataGridViewTextBoxColumn1303.MinimumWidth = 8
        DataGridViewTextBoxColumn1303.Name = UiText.Strings.TextColumn1303Name
        DataGridViewTextBoxColumn1303.Width = 150
        '
        'DataGridViewTextBoxColumn1304
        '
        DataGridViewTextBoxColumn1304.HeaderText = UiText.Strings.Header3
        DataGridViewTextBoxColumn1304.MinimumWidth = 8
        DataGridViewTextBoxColumn1304.Name = UiText.Strings.TextColumn1304Name
        DataGridViewTextBoxColumn1304.Width = 150
        '
        'DataGridViewTextBoxColumn1305
        '
        DataGridViewTextBoxColumn1305.HeaderText = UiText.Strings.Header4
        DataGridViewTextBoxColumn1305.MinimumWidth = 8
        DataGridViewTextBoxColumn1305.Name = UiText.Strings.TextColumn1305Name
        DataGridViewTextBoxColumn1305.Width = 150
        '
        'DataGridViewCheckBoxColumn270
        '
        DataGridViewCheckBoxColumn270.HeaderText = UiText.Strings.Header5
        DataGridViewCheckBoxColumn270.MinimumWidth = 8
        DataGridViewCheckBoxColumn270.Name = UiText.Strings.CheckColumn270Name
        DataGridViewCheckBoxColumn270.Width = 150
        '
        'Timer2
        '
        Timer2.Enabled = True
        Timer2.Interval = 300000
        '
        'DataGridViewTextBoxColumn1259
        '
        DataGridViewTextBoxColumn1259.HeaderText = UiText.Strings.Header1
        DataGridViewTextBoxColumn1259.MinimumWidth = 8
        DataGridViewTextBoxColumn1259.Name = UiText.Strings.TextColumn1259Name
        DataGridViewTextBoxColumn1259.Width = 150
        '
        'DataGridViewTextBoxColumn1260
        '
        DataGridViewTextBoxColumn1260.HeaderText = UiText.Strings.Header6
        DataGridViewTextBoxColumn1260.MinimumWidth = 8
        DataGridViewTextBoxColumn1260.Name = UiText.Strings.TextColumn1260Name
        DataGridViewTextBoxColumn1260.Width = 150
        '
        'DataGridViewTextBoxColumn1261
        '
        DataGridViewTextBoxColumn1261.HeaderText = UiText.Strings.Header7
        DataGridViewTextBoxColumn1261.MinimumWidth = 8
        DataGridViewTextBoxColumn1261.Name = UiText.Strings.TextColumn1261Name
        DataGridViewTextBoxColumn1261.Width = 150
        '
        'DataGridViewTextBoxColumn1262
        '
        DataGridViewTextBoxColumn1262.HeaderText = UiText.Strings.Header8
        DataGridViewTextBoxColumn1262.MinimumWidth = 8
        DataGridViewTextBoxColumn1262.Name = UiText.Strings.TextColumn1262Name
        DataGridViewTextBoxColumn1262.Width = 150
        '
        'DataGridViewTextBoxColumn1263
        '
        DataGridViewTextBoxColumn1263.HeaderText = UiText.Strings.Header9
        DataGridViewTextBoxColumn1263.MinimumWidth = 8
        DataGridViewTextBoxColumn1263.Name = UiText.Strings.TextColumn1263Name
        DataGridViewTextBoxColumn1263.Width = 150
        '
        'DataGridViewTextBoxColumn1264
        '
        DataGridViewTextBoxColumn1264.HeaderText = UiText.Strings.Header4
        DataGridViewTextBoxColumn1264.MinimumWidth = 8
        DataGridViewTextBoxColumn1264.Name = UiText.Strings.TextColumn1264Name
        DataGridViewTextBoxColumn1264.Width = 150
        '
        'DataGridViewCheckBoxColumn261
        '
        DataGridViewCheckBoxColumn261.HeaderText = UiText.Strings.Header10
        DataGridViewCheckBoxColumn261.MinimumWidth = 8
        DataGridViewCheckBoxColumn261.Name = UiText.Strings.CheckColumn261Name
        DataGridViewCheckBoxColumn261.Width = 150
        '
        'DataGridViewTextBoxColumn1265
        '
        DataGridViewTextBoxColumn1265.HeaderText = UiText.Strings.Header11
        DataGridViewTextBoxColumn1265.MinimumWidth = 8
        DataGridViewTextBoxColumn1265.Name = UiText.Strings.TextColumn1265Name
        DataGridViewTextBoxColumn1265.Width = 150
        '
        'DataGridViewTextBoxColumn1266
        '
        DataGridViewTextBoxColumn1266.HeaderText = UiText.Strings.Header12
        DataGridViewTextBoxColumn1266.MinimumWidth = 8
        DataGridViewTextBoxColumn1266.Name = UiText.Strings.TextColumn1266Name
        DataGridViewTextBoxColumn1266.Width = 150
        '
        'DataGridViewTextBoxColumn1267
        '
        DataGridViewTextBoxColumn1267.HeaderText = UiText.Strings.Header13
        DataGridViewTextBoxColumn1267.MinimumWidth = 8
        DataGridViewTextBoxColumn1267.Name = UiText.Strings.TextColumn1267Name
        DataGridViewTextBoxColumn1267.Width = 150
        '
        'DataGridViewTextBoxColumn1268
        '
        DataGridViewTextBoxColumn1268.HeaderText = UiText.Strings.Header4
        DataGridViewTextBoxColumn1268.MinimumWidth = 8
        DataGridViewTextBoxColumn1268.Name = UiText.Strings.TextColumn1268Name
        DataGridViewTextBoxColumn1268.Width = 150
        '
        'DataGridViewCheckBoxColumn262
        '
        DataGridViewCheckBoxColumn262.HeaderText = UiText.Strings.Header14
        DataGridViewCheckBoxColumn262.MinimumWidth = 8
        DataGridViewCheckBoxColumn262.Name = UiText.Strings.CheckColumn262Name
        DataGridViewCheckBoxColumn262.Width = 150
        '
        'DataGridViewTextBoxColumn1269
        '
        DataGridViewTextBoxColumn1269.HeaderText = UiText.Strings.Header1
        DataGridViewTextBoxColumn1269.MinimumWidth = 8
        DataGridViewTextBoxColumn1269.Name = UiText.Strings.TextColumn1269Name
        DataGridViewTextBoxColumn1269.Width = 150
        '
        'DataGridViewTextBoxColumn1270
        '
        DataGridViewTextBoxColumn1270.HeaderText = UiText.Strings.Header6
        DataGridViewTextBoxColumn1270.MinimumWidth = 8
        DataGridViewTextBoxColumn1270.Name = UiText.Strings.TextColumn1270Name
        DataGridViewTextBoxColumn1270.Width = 150
        '
        'DataGridViewTextBoxColumn1271
        '
        DataGridViewTextBoxColumn1271.HeaderText = UiText.Strings.Header7
        DataGridViewTextBoxColumn1271.MinimumWidth = 8
        DataGridViewTextBoxColumn1271.Name = UiText.Strings.TextColumn1271Name
        DataGridViewTextBoxColumn1271.Width = 150
        '
        'DataGridViewCheckBoxColumn263
        '
        DataGridViewCheckBoxColumn263.HeaderText = UiText.Strings.Header5
        DataGridViewCheckBoxColumn263.MinimumWidth = 8
        DataGridViewCheckBoxColumn263.Name = UiText.Strings.CheckColumn263Name
        DataGridViewCheckBoxColumn263.Width = 150
        '
        'DataGridViewTextBoxColumn1272
        '
        DataGridViewTextBoxColumn1272.HeaderText = UiText.Strings.Header11
        DataGridViewTextBoxColumn1272.MinimumWidth = 8
        DataGridViewTextBoxColumn1272.Name = UiText.Strings.TextColumn1272Name
        DataGridViewTextBoxColumn1272.Width = 250
        '
        'DataGridViewTextBoxColumn1273
        '
        DataGridViewTextBoxColumn1273.HeaderText = UiText.Strings.Header12
        DataGridViewTextBoxColumn1273.MinimumWidth = 8
        DataGridViewTextBoxColumn1273.Name = UiText.Strings.TextColumn1273Name
        DataGridViewTextBoxColumn1273.Width = 150
        '
        'DataGridViewTextBoxColumn1274
        '
        DataGridViewTextBoxColumn1274.HeaderText = UiText.Strings.Header13
        DataGridViewTextBoxColumn1274.MinimumWidth = 8
        DataGridViewTextBoxColumn1274.Name = UiText.Strings.TextColumn1274Name
        DataGridViewTextBoxColumn1274.Width = 150
        '
        'DataGridViewTextBoxColumn1275
        '
        DataGridViewTextBoxColumn1275.HeaderText = UiText.Strings.Header15
        DataGridViewTextBoxColumn1275.MinimumWidth = 8
        DataGridViewTextBoxColumn1275.Name = UiText.Strings.TextColumn1275Name
        DataGridViewTextBoxColumn1275.Width = 50
        '
        'DataGridViewTextBoxColumn1276
        '
        DataGridViewTextBoxColumn1276.HeaderText = UiText.Strings.Header16
        DataGridViewTextBoxColumn1276.MinimumWidth = 8
        DataGridViewTextBoxColumn1276.Name = UiText.Strings.TextColumn1276Name
        DataGridViewTextBoxColumn1276.Width = 50
        '
        'DataGridViewTextBoxColumn1277
        '
        DataGridViewTextBoxColumn1277.HeaderText = UiText.Strings.Header17
        DataGridViewTextBoxColumn1277.MinimumWidth = 8
        DataGridViewTextBoxColumn1277.Name = UiText.Strings.TextColumn1277Name
        DataGridViewTextBoxColumn1277.Width = 50
        '
        'DataGridViewCheckBoxColumn264
        '
        DataGridViewCheckBoxColumn264.HeaderText = UiText.Strings.Header14
        DataGridViewCheckBoxColumn264.MinimumWidth = 8
        DataGridViewCheckBoxColumn264.Name = UiText.Strings.CheckColumn264Name
        DataGridViewCheckBoxColumn264.Width = 50
        '
        'DataGridViewTextBoxColumn1278
        '
        DataGridViewTextBoxColumn1278.HeaderText = UiText.Strings.Header1
        DataGridViewTextBoxColumn1278.MinimumWidth = 8
        DataGridViewTextBoxColumn1278.Name = UiText.Strings.TextColumn1278Name
        DataGridViewTextBoxColumn1278.Width = 150
        '
        'DataGridViewTextBoxColumn1279
        '
        DataGridViewTextBoxColumn1279.HeaderText = UiText.Strings.Header2
        DataGridViewTextBoxColumn1279.MinimumWidth = 8
        DataGridViewTextBoxColumn1279.Name = UiText.Strings.TextColumn1279Name
        DataGridViewTextBoxColumn1279.Width = 150
        '
        'DataGridViewTextBoxColumn1280
        '
        DataGridViewTextBoxColumn1280.HeaderText = UiText.Strings.Header3
        DataGridViewTextBoxColumn1280.MinimumWidth = 8
        DataGridViewTextBoxColumn1280.Name = UiText.Strings.TextColumn1280Name
        DataGridViewTextBoxColumn1280.Width = 150
        '
        'DataGridViewTextBoxColumn1281
        '
        DataGridViewTextBoxColumn1281.HeaderText = UiText.Strings.Header4
        DataGridViewTextBoxColumn1281.MinimumWidth = 8
        DataGridViewTextBoxColumn1281.Name = UiText.Strings.TextColumn1281Name
        DataGridViewTextBoxColumn1281.Width = 150
        '
        'DataGridViewCheckBoxColumn265
        '
        DataGridViewCheckBoxColumn265.HeaderText = UiText.Strings.Header5
        DataGridViewCheckBoxColumn265.MinimumWidth = 8
        DataGridViewCheckBoxColumn265.Name = UiText.Strings.CheckColumn265Name
        DataGridViewCheckBoxColumn265.Width = 150
        '
        'DataGridViewTextBoxColumn1315
        '
        DataGridViewTextBoxColumn1315.HeaderText = UiText.Strings.Header12
        DataGridViewTextBoxColumn1315.MinimumWidth = 8
        DataGridViewTextBoxColumn1315.Name = UiText.Strings.TextColumn1315Name
        DataGridViewTextBoxColumn1315.Width = 150
        '
        'DataGridViewTextBoxColumn1316
        '
        DataGridViewTextBoxColumn1316.HeaderText = UiText.Strings.Header13
        DataGridViewTextBoxColumn1316.MinimumWidth = 8
        DataGridViewTextBoxColumn1316.Name = UiText.Strings.TextColumn1316Name
        DataGridViewTextBoxColumn1316.Width = 150
        '
        'DataGridViewTextBoxColumn1317
        '
        DataGridViewTextBoxColumn1317.HeaderText = UiText.Strings.Header15
        DataGridViewTextBoxColumn1317.MinimumWidth = 8
        DataGridViewTextBoxColumn1317.Name = UiText.Strings.TextColumn1317Name
        DataGridViewTextBoxColumn1317.Width = 50
        '
        'DataGridViewTextBoxColumn1318
        '
        DataGridViewTextBoxColumn1318.HeaderText = UiText.Strings.Header16
        DataGridViewTextBoxColumn1318.MinimumWidth = 8
        DataGridViewTextBoxColumn1318.Name = UiText.Strings.TextColumn1318Name
        DataGridViewTextBoxColumn1318.Width = 50
        '
        'DataGridViewTextBoxColumn1319
        '
        DataGridViewTextBoxColumn1319.HeaderText = UiText.Strings.Header17
        DataGridViewTextBoxColumn1319.MinimumWidth = 8
        DataGridViewTextBoxColumn1319.Name = UiText.Strings.TextColumn1319Name
        DataGridViewTextBoxColumn1319.Width = 50
        '
        'DataGridViewCheckBoxColumn273
        '
        DataGridViewCheckBoxColumn273.HeaderText = UiText.Strings.Header14
        DataGridViewCheckBoxColumn273.MinimumWidth = 8
        DataGridViewCheckBoxColumn273.Name = UiText.Strings.CheckColumn273Name
        DataGridViewCheckBoxColumn273.Width = 50
        '
        'DataGridViewTextBoxColumn1320
        '
        DataGridViewTextBoxColumn1320.HeaderText = UiText.Strings.Header1
        DataGridViewTextBoxColumn1320.MinimumWidth = 8
        DataGridViewTextBoxColumn1320.Name = UiText.Strings.TextColumn1320Name
        DataGridViewTextBoxColumn1320.Width = 150
        '
        'DataGridViewTextBoxColumn1321
        '
        DataGridViewTextBoxColumn1321.HeaderText = UiText.Strings.Header2
        DataGridViewTextBoxColumn1321.MinimumWidth = 8
        DataGridViewTextBoxColumn1321.Name = UiText.Strings.TextColumn1321Name
        DataGridViewTextBoxColumn1321.Width = 150
        '
        'DataGridViewTextBoxColumn1322
        '
        DataGridViewTextBoxColumn1322.HeaderText = UiText.Strings.Header3
        DataGridViewTextBoxColumn1322.MinimumWidth = 8
        DataGridViewTextBoxColumn1322.Name = UiText.Strings.TextColumn1322Name
        DataGridViewTextBoxColumn1322.Width = 150
        '
        'DataGridViewTextBoxColumn1323
        '
        DataGridViewTextBoxColumn1323.HeaderText = UiText.Strings.Header4
        DataGridViewTextBoxColumn1323.MinimumWidth = 8
        DataGridViewTextBoxColumn1323.Name = UiText.Strings.TextColumn1323Name
        DataGridViewTextBoxColumn1323.Width = 150
        '
        'DataGridViewCheckBoxColumn274
        '
        DataGridViewCheckBoxColumn274.HeaderText = UiText.Strings.Header5
        DataGridViewCheckBoxColumn274.MinimumWidth = 8
        DataGridViewCheckBoxColumn274.Name = UiText.Strings.CheckColumn274Name
        DataGridViewCheckBoxColumn274.Width = 150
        '
        'DataGridViewTextBoxColumn1324
        '
        DataGridViewTextBoxColumn1324.HeaderText = UiText.Strings.Header12
        DataGridViewTextBoxColumn1324.MinimumWidth = 8
        DataGridViewTextBoxColumn1324.Name = UiText.Strings.TextColumn1324Name
        DataGridViewTextBoxColumn1324.Width = 150
        '
        'DataGridViewTextBoxColumn1325
        '
        DataGridViewTextBoxColumn1325.HeaderText = UiText.Strings.Header13
        DataGridViewTextBoxColumn1325.MinimumWidth = 8
        DataGridViewTextBoxColumn1325.Name = UiText.Strings.TextColumn1325Name
        DataGridViewTextBoxColumn1325.Width = 150
        '
        'DataGridViewTextBoxColumn1326
        '
        DataGridViewTextBoxColumn1326.HeaderText = UiText.Strings.Header15
        DataGridViewTextBoxColumn1326.MinimumWidth = 8
        DataGridViewTextBoxColumn1326.Name = UiText.Strings.TextColumn1326Name
        DataGridViewTextBoxColumn1326.Width = 50
        '
        'DataGridViewTextBoxColumn1327
        '
        DataGridViewTextBoxColumn1327.HeaderText = UiText.Strings.Header16
        DataGridViewTextBoxColumn1327.MinimumWidth = 8
        DataGridViewTextBoxColumn1327.Name = UiText.Strings.TextColumn1327Name
        DataGridViewTextBoxColumn1327.Width = 50
        '
        'DataGridViewTextBoxColumn1328
        '
        DataGridViewTextBoxColumn1328.HeaderText = UiText.Strings.Header17
        DataGridViewTextBoxColumn1328.MinimumWidth = 8
        DataGridViewTextBoxColumn1328.Name = UiText.Strings.TextColumn1328Name
        DataGridViewTextBoxColumn1328.Width = 50
        '
        'DataGridViewCheckBoxColumn275
        '
        DataGridViewCheckBoxColumn275.HeaderText = UiText.Strings.Header14
        DataGridViewCheckBoxColumn275.MinimumWidth = 8
        DataGridViewCheckBoxColumn275.Name = UiText.Strings.CheckColumn275Name
        DataGridViewCheckBoxColumn275.Width = 50
        '
        'DataGridViewTextBoxColumn1329
        '
        DataGridViewTextBoxColumn1329.HeaderText = UiText.Strings.Header1
        DataGridViewTextBoxColumn1329.MinimumWidth = 8
        DataGridViewTextBoxColumn1329.Name = UiText.Strings.TextColumn1329Name
        DataGridViewTextBoxColumn1329.Width = 150
        '
        'DataGridViewTextBoxColumn1330
        '
        DataGridViewTextBoxColumn1330.HeaderText = UiText.Strings.Header2
        DataGridViewTextBoxColumn1330.MinimumWidth = 8
        DataGridViewTextBoxColumn1330.Name = UiText.Strings.TextColumn1330Name
        DataGridViewTextBoxColumn1330.Width = 150
        '
        'DataGridViewTextBoxColumn1331
        '
        DataGridViewTextBoxColumn1331.HeaderText = UiText.Strings.Header3
        DataGridViewTextBoxColumn1331.MinimumWidth = 8
        DataGridViewTextBoxColumn1331.Name = UiText.Strings.TextColumn1331Name
        DataGridViewTextBoxColumn1331.Width = 150
        '
        'DataGridViewTextBoxColumn1332
        '
        DataGridViewTextBoxColumn1332.HeaderText = UiText.Strings.Header4
        DataGridViewTextBoxColumn1332.MinimumWidth = 8
        DataGridViewTextBoxColumn1332.Name = UiText.Strings.TextColumn1332Name
        DataGridViewTextBoxColumn1332.Width = 150
        '
        'DataGridViewCheckBoxColumn276
        '
        DataGridViewCheckBoxColumn276.HeaderText = UiText.Strings.Header5
        DataGridViewCheckBoxColumn276.MinimumWidth = 8
        DataGridViewCheckBoxColumn276.Name = UiText.Strings.CheckColumn276Name
        DataGridViewCheckBoxColumn276.Width = 150
        '
        'DataGridViewTextBoxColumn1333
        '
        DataGridViewTextBoxColumn1333.HeaderText = UiText.Strings.Header12
        DataGridViewTextBoxColumn1333.MinimumWidth = 8
        DataGridViewTextBoxColumn1333.Name = UiText.Strings.TextColumn1333Name
        DataGridViewTextBoxColumn1333.Width = 150
        '
        'DataGridViewTextBoxColumn1334
        '
        DataGridViewTextBoxColumn1334.HeaderText = UiText.Strings.Header13
        DataGridViewTextBoxColumn1334.MinimumWidth = 8
        DataGridViewTextBoxColumn1334.Name = UiText.Strings.TextColumn1334Name
        DataGridViewTextBoxColumn1334.Width = 150
        '
        'DataGridViewTextBoxColumn1335
        '
        DataGridViewTextBoxColumn1335.HeaderText = UiText.Strings.Header15
        DataGridViewTextBoxColumn1335.MinimumWidth = 8
        DataGridViewTextBoxColumn1335.Name = UiText.Strings.TextColumn1335Name
        DataGridViewTextBoxColumn1335.Width = 50
        '
        'DataGridViewTextBoxColumn1336
        '
        DataGridViewTextBoxColumn1336.HeaderText = UiText.Strings.Header16
        DataGridViewTextBoxColumn1336.MinimumWidth = 8
        DataGridViewTextBoxColumn1336.Name = UiText.Strings.TextColumn1336Name
        DataGridViewTextBoxColumn1336.Width = 50
        '
        'DataGridViewTextBoxColumn1337
        '
        DataGridViewTextBoxColumn1337.HeaderText = UiText.Strings.Header17
        DataGridViewTextBoxColumn1337.MinimumWidth = 8
        DataGridViewTextBoxColumn1337.Name = UiText.Strings.TextColumn1337Name
        DataGridViewTextBoxColumn1337.Width = 50
        '
        'DataGridViewCheckBoxColumn277
        '
        DataGridViewCheckBoxColumn277.HeaderText = UiText.Strings.Header14
        DataGridViewCheckBoxColumn277.MinimumWidth = 8
        DataGridViewCheckBoxColumn277.Name = UiText.Strings.CheckColumn277Name
        DataGridViewCheckBoxColumn277.Width = 50
        '
        'DataGridViewTextBoxColumn1338
        '
        DataGridViewTextBoxColumn1338.HeaderText = UiText.Strings.Header1
        DataGridViewTextBoxColumn1338.MinimumWidth = 8
        DataGridViewTextBoxColumn1338.Name = UiText.Strings.TextColumn1338Name
        DataGridViewTextBoxColumn1338.Width = 150
        '
        'DataGridViewTextBoxColumn1339
        '
        DataGridViewTextBoxColumn1339.HeaderText = UiText.Strings.Header2
        DataGridViewTextBoxColumn1339.MinimumWidth = 8
        DataGridViewTextBoxColumn1339.Name = UiText.Strings.TextColumn1339Name
        DataGridViewTextBoxColumn1339.Width = 150
        '
        'DataGridViewTextBoxColumn1340
        '
        DataGridViewTextBoxColumn1340.HeaderText = UiText.Strings.Header3
        DataGridViewTextBoxColumn1340.MinimumWidth = 8
        DataGridViewTextBoxColumn1340.Name = UiText.Strings.TextColumn1340Name
        DataGridViewTextBoxColumn1340.Width = 150
        '
        'DataGridViewTextBoxColumn1341
        '
        DataGridViewTextBoxColumn1341.HeaderText = UiText.Strings.Header4
        DataGridViewTextBoxColumn1341.MinimumWidth = 8
        DataGridViewTextBoxColumn1341.Name = UiText.Strings.TextColumn1341Name
        DataGridViewTextBoxColumn1341.Width = 150
        '
        'DataGridViewCheckBoxColumn278
        '
        DataGridViewCheckBoxColumn278.HeaderText = UiText.Strings.Header5
        DataGridViewCheckBoxColumn278.MinimumWidth = 8
        DataGridViewCheckBoxColumn278.Name = UiText.Strings.CheckColumn278Name
        DataGridViewCheckBoxColumn278.Width = 150
        '
        'DataGridViewTextBoxColumn1342
        '
        DataGridViewTextBoxColumn1342.HeaderText = UiText.Strings.Header12
        DataGridViewTextBoxColumn1342.MinimumWidth = 8
        DataGridViewTextBoxColumn1342.Name = UiText.Strings.TextColumn1342Name
        DataGridViewTextBoxColumn1342.Width = 150
        '
        'DataGridViewTextBoxColumn1343
        '
        DataGridViewTextBoxColumn1343.HeaderText = UiText.Strings.Header13
        DataGridViewTextBoxColumn1343.MinimumWidth = 8
        DataGridViewTextBoxColumn1343.Name = UiText.Strings.TextColumn1343Name
        DataGridViewTextBoxColumn1343.Width = 150
        '
        'DataGridViewTextBoxColumn1344
        '
        DataGridViewTextBoxColumn1344.HeaderText = UiText.Strings.Header15
        DataGridViewTextBoxColumn1344.MinimumWidth = 8
        DataGridViewTextBoxColumn1344.Name = UiText.Strings.TextColumn1344Name
        DataGridViewTextBoxColumn1344.Width = 50
        '
        'DataGridViewTextBoxColumn1345
        '
        DataGridViewTextBoxColumn1345.HeaderText = UiText.Strings.Header16
        DataGridViewTextBoxColumn1345.MinimumWidth = 8
        DataGridViewTextBoxColumn1345.Name = UiText.Strings.TextColumn1345Name
        DataGridViewTextBoxColumn1345.Width = 50
        '
        'DataGridViewTextBoxColumn1346
        '
        DataGridViewTextBoxColumn1346.HeaderText = UiText.Strings.Header17
        DataGridViewTextBoxColumn1346.MinimumWidth = 8
        DataGridViewTextBoxColumn1346.Name = UiText.Strings.TextColumn1346Name
        DataGridViewTextBoxColumn1346.Width = 50
        '
        'DataGridViewCheckBoxColumn279
        '
        DataGridViewCheckBoxColumn279.HeaderText = UiText.Strings.Header14
        DataGridViewCheckBoxColumn279.MinimumWidth = 8
        DataGridViewCheckBoxColumn279.Name = UiText.Strings.CheckColumn279Name
        DataGridViewCheckBoxColumn279.Width = 50
        '
        'DataGridViewTextBoxColumn1347
        '
        DataGridViewTextBoxColumn1347.HeaderText = UiText.Strings.Header1
        DataGridViewTextBoxColumn1347.MinimumWidth = 8
        DataGridViewTextBoxColumn1347.Name = UiText.Strings.TextColumn1347Name
        DataGridViewTextBoxColumn1347.Width = 150
        '
        'DataGridViewTextBoxColumn1348
        '
        DataGridViewTextBoxColumn1348.HeaderText = UiText.Strings.Header2
        DataGridViewTextBoxColumn1348.MinimumWidth = 8
        DataGridViewTextBoxColumn1348.Name = UiText.Strings.TextColumn1348Name
        DataGridViewTextBoxColumn1348.Width = 150
        '
        'DataGridViewTextBoxColumn1349
        '
        DataGridViewTextBoxColumn1349.HeaderText = UiText.Strings.Header3
        DataGridViewTextBoxColumn1349.MinimumWidth = 8
        DataGridViewTextBoxColumn1349.Name = UiText.Strings.TextColumn1349Name
        DataGridViewTextBoxColumn1349.Width = 150
        '
        'DataGridViewTextBoxColumn1350
        '
        DataGridViewTextBoxColumn1350.HeaderText = UiText.Strings.Header4
        DataGridViewTextBoxColumn1350.MinimumWidth = 8
        DataGridViewTextBoxColumn1350.Name = UiText.Strings.TextColumn1350Name
        DataGridViewTextBoxColumn1350.Width = 150
        '
        'DataGridViewCheckBoxColumn280
        '
        DataGridViewCheckBoxColumn280.HeaderText = UiText.Strings.Header5
        DataGridViewCheckBoxColumn280.MinimumWidth = 8
        DataGridViewCheckBoxColumn280.Name = UiText.Strings.CheckColumn280Name
        DataGridViewCheckBoxColumn280.Width = 150
        '
        'DataGridViewTextBoxColumn1351
        '
        DataGridViewTextBoxColumn1351.HeaderText = UiText.Strings.Header12
        DataGridViewTextBoxColumn1351.MinimumWidth = 8
        DataGridViewTextBoxColumn1351.Name = UiText.Strings.TextColumn1351Name
        DataGridViewTextBoxColumn1351.Width = 150
        '
        'DataGridViewTextBoxColumn1352
        '
        DataGridViewTextBoxColumn1352.HeaderText = UiText.Strings.Header13
        DataGridViewTextBoxColumn1352.MinimumWidth = 8
        DataGridViewTextBoxColumn1352.Name = UiText.Strings.TextColumn1352Name
        DataGridViewTextBoxColumn1352.Width = 150
        '
        'DataGridViewTextBoxColumn1353
        '
        DataGridViewTextBoxColumn1353.HeaderText = UiText.Strings.Header15
        DataGridViewTextBoxColumn1353.MinimumWidth = 8
        DataGridViewTextBoxColumn1353.Name = UiText.Strings.TextColumn1353Name
        DataGridViewTextBoxColumn1353.Width = 50
        '
        'DataGridViewTextBoxColumn1354
        '
        DataGridViewTextBoxColumn1354.HeaderText = UiText.Strings.Header16
        DataGridViewTextBoxColumn1354.MinimumWidth = 8
        DataGridViewTextBoxColumn1354.Name = UiText.Strings.TextColumn1354Name
        DataGridViewTextBoxColumn1354.Width = 50
        '
        'DataGridViewTextBoxColumn1355
        '
        DataGridViewTextBoxColumn1355.HeaderText = UiText.Strings.Header17
        DataGridViewTextBoxColumn1355.MinimumWidth = 8
        DataGridViewTextBoxColumn1355.Name = UiText.Strings.TextColumn1355Name
        DataGridViewTextBoxColumn1355.Width = 50
        '
        'DataGridViewCheckBoxColumn281
        '
        DataGridViewCheckBoxColumn281.HeaderText = UiText.Strings.Header14
        DataGridViewCheckBoxColumn281.MinimumWidth = 8
        DataGridViewCheckBoxColumn281.Name = UiText.Strings.CheckColumn281Name
        DataGridViewCheckBoxColumn281.Width = 50
        '
        'DataGridViewTextBoxColumn1356
        '
        DataGridViewTextBoxColumn1356.HeaderText = UiText.Strings.Header1
        DataGridViewTextBoxColumn1356.MinimumWidth = 8
        DataGridViewTextBoxColumn1356.Name = UiText.Strings.TextColumn1356Name
        DataGridViewTextBoxColumn1356.Width = 150
        '
        'DataGridViewTextBoxColumn1357
        '
        DataGridViewTextBoxColumn1357.HeaderText = UiText.Strings.Header2
        DataGridViewTextBoxColumn1357.MinimumWidth = 8
        DataGridViewTextBoxColumn1357.Name = UiText.Strings.TextColumn1357Name
        DataGridViewTextBoxColumn1357.Width = 150
        '
        'DataGridViewTextBoxColumn1358
        '
        DataGridViewTextBoxColumn1358.HeaderText = UiText.Strings.Header3
        DataGridViewTextBoxColumn1358.MinimumWidth = 8
        DataGridViewTextBoxColumn1358.Name = UiText.Strings.TextColumn1358Name
        DataGridViewTextBoxColumn1358.Width = 150
        '
        'DataGridViewTextBoxColumn1359
        '
        DataGridViewTextBoxColumn1359.HeaderText = UiText.Strings.Header4
        DataGridViewTextBoxColumn1359.MinimumWidth = 8
        DataGridViewTextBoxColumn1359.Name = UiText.Strings.TextColumn1359Name
        DataGridViewTextBoxColumn1359.Width = 150
        '
        'DataGridViewCheckBoxColumn282
        '
        DataGridViewCheckBoxColumn282.HeaderText = UiText.Strings.Header5
        DataGridViewCheckBoxColumn282.MinimumWidth = 8
        DataGridViewCheckBoxColumn282.Name = UiText.Strings.CheckColumn282Name
        DataGridViewCheckBoxColumn282.Width = 150
        '
        'DataGridViewTextBoxColumn1360
        '
        DataGridViewTextBoxColumn1360.HeaderText = UiText.Strings.Header12
        DataGridViewTextBoxColumn1360.MinimumWidth = 8
        DataGridViewTextBoxColumn1360.Name = UiText.Strings.TextColumn1360Name
        DataGridViewTextBoxColumn1360.Width = 150
        '
        'DataGridViewTextBoxColumn1361
        '
        DataGridViewTextBoxColumn1361.HeaderText = UiText.Strings.Header13
        DataGridViewTextBoxColumn1361.MinimumWidth = 8
        DataGridViewTextBoxColumn1361.Name = UiText.Strings.TextColumn1361Name
        DataGridViewTextBoxColumn1361.Width = 150
        '
        'DataGridViewTextBoxColumn1362
        '
        DataGridViewTextBoxColumn1362.HeaderText = UiText.Strings.Header15
        DataGridViewTextBoxColumn1362.MinimumWidth = 8
        DataGridViewTextBoxColumn1362.Name = UiText.Strings.TextColumn1362Name
        DataGridViewTextBoxColumn1362.Width = 50
        '
        'DataGridViewTextBoxColumn1363
        '
        DataGridViewTextBoxColumn1363.HeaderText = UiText.Strings.Header16
        DataGridViewTextBoxColumn1363.MinimumWidth = 8
        DataGridViewTextBoxColumn1363.Name = UiText.Strings.TextColumn1363Name
        DataGridViewTextBoxColumn1363.Width = 50
        '
        'DataGridViewTextBoxColumn1364
        '
        DataGridViewTextBoxColumn1364.HeaderText = UiText.Strings.Header17
        DataGridViewTextBoxColumn1364.MinimumWidth = 8
        DataGridViewTextBoxColumn1364.Name = UiText.Strings.TextColumn1364Name
        DataGridViewTextBoxColumn1364.Width = 50
        '
        'DataGridViewCheckBoxColumn283
        '
        DataGridViewCheckBoxColumn283.HeaderText = UiText.Strings.Header14
        DataGridViewCheckBoxColumn283.MinimumWidth = 8
        DataGridViewCheckBoxColumn283.Name = UiText.Strings.CheckColumn283Name
        DataGridViewCheckBoxColumn283.Width = 50
        '
        'DataGridViewTextBoxColumn1365
        '
        DataGridViewTextBoxColumn1365.HeaderText = UiText.Strings.Header1
        DataGridViewTextBoxColumn1365.MinimumWidth = 8
        DataGridViewTextBoxColumn1365.Name = UiText.Strings.TextColumn1365Name
        DataGridViewTextBoxColumn1365.Width = 150
        '
        'DataGridViewTextBoxColumn1366
        '
        DataGridViewTextBoxColumn1366.HeaderText = UiText.Strings.Header2
        DataGridViewTextBoxColumn1366.MinimumWidth = 8
        DataGridViewTextBoxColumn1366.Name = UiText.Strings.TextColumn1366Name
        DataGridViewTextBoxColumn1366.Width = 150
        '
        'DataGridViewTextBoxColumn1367
        '
        DataGridViewTextBoxColumn1367.HeaderText = UiText.Strings.Header3
        DataGridViewTextBoxColumn1367.MinimumWidth = 8
        DataGridViewTextBoxColumn1367.Name = UiText.Strings.TextColumn1367Name
        DataGridViewTextBoxColumn1367.Width = 150
        '
        'DataGridViewTextBoxColumn1368
        '
        DataGridViewTextBoxColumn1368.HeaderText = UiText.Strings.Header4
        DataGridViewTextBoxColumn1368.MinimumWidth = 8
        DataGridViewTextBoxColumn1368.Name = UiText.Strings.TextColumn1368Name
        DataGridViewTextBoxColumn1368.Width = 150
        '
        'DataGridViewCheckBoxColumn284
        '
        DataGridViewCheckBoxColumn284.HeaderText = UiText.Strings.Header5
        DataGridViewCheckBoxColumn284.MinimumWidth = 8
        DataGridViewCheckBoxColumn284.Name = UiText.Strings.CheckColumn284Name
        DataGridViewCheckBoxColumn284.Width = 150
        '
        'DataGridViewTextBoxColumn1369
        '
        DataGridViewTextBoxColumn1369.HeaderText = UiText.Strings.Header12
        DataGridViewTextBoxColumn1369.MinimumWidth = 8
        DataGridViewTextBoxColumn1369.Name = UiText.Strings.TextColumn1369Name
        DataGridViewTextBoxColumn1369.Width = 150
        '
        'DataGridViewTextBoxColumn1370
        '
        DataGridViewTextBoxColumn1370.HeaderText = UiText.Strings.Header13
        DataGridViewTextBoxColumn1370.MinimumWidth = 8
        DataGridViewTextBoxColumn1370.Name = UiText.Strings.TextColumn1370Name
        DataGridViewTextBoxColumn1370.Width = 150
        '
        'DataGridViewTextBoxColumn1371
        '
        DataGridViewTextBoxColumn1371.HeaderText = UiText.Strings.Header15
        DataGridViewTextBoxColumn1371.MinimumWidth = 8
        DataGridViewTextBoxColumn1371.Name = UiText.Strings.TextColumn1371Name
        DataGridViewTextBoxColumn1371.Width = 50
        '
        'DataGridViewTextBoxColumn1372
        '
        DataGridViewTextBoxColumn1372.HeaderText = UiText.Strings.Header16
        DataGridViewTextBoxColumn1372.MinimumWidth = 8
        DataGridViewTextBoxColumn1372.Name = UiText.Strings.TextColumn1372Name
        DataGridViewTextBoxColumn1372.Width = 50
        '
        'DataGridViewTextBoxColumn1373
        '
        DataGridViewTextBoxColumn1373.HeaderText = UiText.Strings.Header17
        DataGridViewTextBoxColumn1373.MinimumWidth = 8
        DataGridViewTextBoxColumn1373.Name = UiText.Strings.TextColumn1373Name
        DataGridViewTextBoxColumn1373.Width = 50
        '
        'DataGridViewCheckBoxColumn285
        '
        DataGridViewCheckBoxColumn285.HeaderText = UiText.Strings.Header14
        DataGridViewCheckBoxColumn285.MinimumWidth = 8
        DataGridViewCheckBoxColumn285.Name = UiText.Strings.CheckColumn285Name
        DataGridViewCheckBoxColumn285.Width = 50
        '
        'DataGridViewTextBoxColumn1374
        '
        DataGridViewTextBoxColumn1374.HeaderText = UiText.Strings.Header1
        DataGridViewTextBoxColumn1374.MinimumWidth = 8
        DataGridViewTextBoxColumn1374.Name = UiText.Strings.TextColumn1374Name
        DataGridViewTextBoxColumn1374.Width = 150
        '
        'DataGridViewTextBoxColumn1375
        '
        DataGridViewTextBoxColumn1375.HeaderText = UiText.Strings.Header2
        DataGridViewTextBoxColumn1375.MinimumWidth = 8
        DataGridViewTextBoxColumn1375.Name = UiText.Strings.TextColumn1375Name
        DataGridViewTextBoxColumn1375.Width = 150
        '
        'DataGridViewTextBoxColumn1376
        '
        DataGridViewTextBoxColumn1376.HeaderText = UiText.Strings.Header3
        DataGridViewTextBoxColumn1376.MinimumWidth = 8
        DataGridViewTextBoxColumn1376.Name = UiText.Strings.TextColumn1376Name
        DataGridViewTextBoxColumn1376.Width = 150
        '
        'DataGridViewTextBoxColumn1377
        '
        DataGridViewTextBoxColumn1377.HeaderText = UiText.Strings.Header4
        DataGridViewTextBoxColumn1377.MinimumWidth = 8
        DataGridViewTextBoxColumn1377.Name = UiText.Strings.TextColumn1377Name
        DataGridViewTextBoxColumn1377.Width = 150
        '
        'DataGridViewCheckBoxColumn286
        '
        DataGridViewCheckBoxColumn286.HeaderText = UiText.Strings.Header5
        DataGridViewCheckBoxColumn286.MinimumWidth = 8
        DataGridViewCheckBoxColumn286.Name = UiText.Strings.CheckColumn286Name
        DataGridViewCheckBoxColumn286.Width = 150
        '
        'DataGridViewTextBoxColumn1378
        '
        DataGridViewTextBoxColumn1378.HeaderText = UiText.Strings.Header12
        DataGridViewTextBoxColumn1378.MinimumWidth = 8
        DataGridViewTextBoxColumn1378.Name = UiText.Strings.TextColumn1378Name
        DataGridViewTextBoxColumn1378.Width = 150
        '
        'DataGridViewTextBoxColumn1379
        '
        DataGridViewTextBoxColumn1379.HeaderText = UiText.Strings.Header13
        DataGridViewTextBoxColumn1379.MinimumWidth = 8
        DataGridViewTextBoxColumn1379.Name = UiText.Strings.TextColumn1379Name
        DataGridViewTextBoxColumn1379.Width = 150
        '
        'DataGridViewTextBoxColumn1380
        '
        DataGridViewTextBoxColumn1380.HeaderText = UiText.Strings.Header15
        DataGridViewTextBoxColumn1380.MinimumWidth = 8
        DataGridViewTextBoxColumn1380.Name = UiText.Strings.TextColumn1380Name
        DataGridViewTextBoxColumn1380.Width = 50
        '
        'DataGridViewTextBoxColumn1381
        '
        DataGridViewTextBoxColumn1381.HeaderText = UiText.Strings.Header16
        DataGridViewTextBoxColumn1381.MinimumWidth = 8
        DataGridViewTextBoxColumn1381.Name = UiText.Strings.TextColumn1381Name
        DataGridViewTextBoxColumn1381.Width = 50
        '
        'DataGridViewTextBoxColumn1382
        '
        DataGridViewTextBoxColumn1382.HeaderText = UiText.Strings.Header17
        DataGridViewTextBoxColumn1382.MinimumWidth = 8
        DataGridViewTextBoxColumn1382.Name = UiText.Strings.TextColumn1382Name
        DataGridViewTextBoxColumn1382.Width = 50
        '
        'DataGridViewCheckBoxColumn287
        '
        DataGridViewCheckBoxColumn287.HeaderText = UiText.Strings.Header14
        DataGridViewCheckBoxColumn287.MinimumWidth = 8
        DataGridViewCheckBoxColumn287.Name = UiText.Strings.CheckColumn287Name
        DataGridViewCheckBoxColumn287.Width = 50
        '
        'DataGridViewTextBoxColumn1383
        '
        DataGridViewTextBoxColumn1383.HeaderText = UiText.Strings.Header1
        DataGridViewTextBoxColumn1383.MinimumWidth = 8
        DataGridViewTextBoxColumn1383.Name = UiText.Strings.TextColumn1383Name
        DataGridViewTextBoxColumn1383.Width = 150
        '
        'DataGridViewTextBoxColumn1384
        '
        DataGridViewTextBoxColumn1384.HeaderText = UiText.Strings.Header2
        DataGridViewTextBoxColumn1384.MinimumWidth = 8
        DataGridViewTextBoxColumn1384.Name = UiText.Strings.TextColumn1384Name
        DataGridViewTextBoxColumn1384.Width = 150
        '
        'DataGridViewTextBoxColumn1385
        '
        DataGridViewTextBoxColumn1385.HeaderText = UiText.Strings.Header3
        DataGridViewTextBoxColumn1385.MinimumWidth = 8
        DataGridViewTextBoxColumn1385.Name = UiText.Strings.TextColumn1385Name
        DataGridViewTextBoxColumn1385.Width = 150
        '
        'DataGridViewTextBoxColumn1386
        '
        DataGridViewTextBoxColumn1386.HeaderText = UiText.Strings.Header4
        DataGridViewTextBoxColumn1386.MinimumWidth = 8
        DataGridViewTextBoxColumn1386.Name = UiText.Strings.TextColumn1386Name
        DataGridViewTextBoxColumn1386.Width = 150
        '
        'DataGridViewCheckBoxColumn288
        '
        DataGridViewCheckBoxColumn288.HeaderText = UiText.Strings.Header5
        DataGridViewCheckBoxColumn288.MinimumWidth = 8
        DataGridViewCheckBoxColumn288.Name = UiText.Strings.CheckColumn288Name
        DataGridViewCheckBoxColumn288.Width = 150
        '
        'DataGridViewTextBoxColumn1387
        '
        DataGridViewTextBoxColumn1387.HeaderText = UiText.Strings.Header12
        DataGridViewTextBoxColumn1387.MinimumWidth = 8
        DataGridViewTextBoxColumn1387.Name = UiText.Strings.TextColumn1387Name
        DataGridViewTextBoxColumn1387.Width = 150
        '
        'DataGridViewTextBoxColumn1388
        '
        DataGridViewTextBoxColumn1388.HeaderText = UiText.Strings.Header13
        DataGridViewTextBoxColumn1388.MinimumWidth = 8
        DataGridViewTextBoxColumn1388.Name = UiText.Strings.TextColumn1388Name
        DataGridViewTextBoxColumn1388.Width = 150
        '
        'DataGridViewTextBoxColumn1389
        '
        DataGridViewTextBoxColumn1389.HeaderText = UiText.Strings.Header15
        DataGridViewTextBoxColumn1389.MinimumWidth = 8
        DataGridViewTextBoxColumn1389.Name = UiText.Strings.TextColumn1389Name
        DataGridViewTextBoxColumn1389.Width = 50
        '
        'DataGridViewTextBoxColumn1390
        '
        DataGridViewTextBoxColumn1390.HeaderText = UiText.Strings.Header16
        DataGridViewTextBoxColumn1390.MinimumWidth = 8
        DataGridViewTextBoxColumn1390.Name = UiText.Strings.TextColumn1390Name
        DataGridViewTextBoxColumn1390.Width = 50
        '
        'DataGridViewTextBoxColumn1391
        '
        DataGridViewTextBoxColumn1391.HeaderText = UiText.Strings.Header17
        DataGridViewTextBoxColumn1391.MinimumWidth = 8
        DataGridViewTextBoxColumn1391.Name = UiText.Strings.TextColumn1391Name
        DataGridViewTextBoxColumn1391.Width = 50
        '
        'DataGridViewCheckBoxColumn289
        '
        DataGridViewCheckBoxColumn289.HeaderText = UiText.Strings.Header14
        DataGridViewCheckBoxColumn289.MinimumWidth = 8
        DataGridViewCheckBoxColumn289.Name = UiText.Strings.CheckColumn289Name
        DataGridViewCheckBoxColumn289.Width = 50
        '
        'DataGridViewTextBoxColumn1392
        '
        DataGridViewTextBoxColumn1392.HeaderText = UiText.Strings.Header1
        DataGridViewTextBoxColumn1392.MinimumWidth = 8
        DataGridViewTextBoxColumn1392.Name = UiText.Strings.TextColumn1392Name
        DataGridViewTextBoxColumn1392.Width = 150
        '
        'DataGridViewTextBoxColumn1393
        '
        DataGridViewTextBoxColumn1393.HeaderText = UiText.Strings.Header2
        DataGridViewTextBoxColumn1393.MinimumWidth = 8
        DataGridViewTextBoxColumn1393.Name = UiText.Strings.TextColumn1393Name
        DataGridViewTextBoxColumn1393.Width = 150
        '
        'DataGridViewTextBoxColumn1394
        '
        DataGridViewTextBoxColumn1394.HeaderText = UiText.Strings.Header3
        DataGridViewTextBoxColumn1394.MinimumWidth = 8
        DataGridViewTextBoxColumn1394.Name = UiText.Strings.TextColumn1394Name
        DataGridViewTextBoxColumn1394.Width = 150
        '
        'DataGridViewTextBoxColumn1395
        '
        DataGridViewTextBoxColumn1395.HeaderText = UiText.Strings.Header4
        DataGridViewTextBoxColumn1395.MinimumWidth = 8
        DataGridViewTextBoxColumn1395.Name = UiText.Strings.TextColumn1395Name
        DataGridViewTextBoxColumn1395.Width = 150
        '
        'DataGridViewCheckBoxColumn290
        '
        DataGridViewCheckBoxColumn290.HeaderText = UiText.Strings.Header5
        DataGridViewCheckBoxColumn290.MinimumWidth = 8
        DataGridViewCheckBoxColumn290.Name = UiText.Strings.CheckColumn290Name
        DataGridViewCheckBoxColumn290.Width = 150
        '
        'DataGridViewTextBoxColumn1396
        '
        DataGridViewTextBoxColumn1396.HeaderText = UiText.Strings.Header12
        DataGridViewTextBoxColumn1396.MinimumWidth = 8
        DataGridViewTextBoxColumn1396.Name = UiText.Strings.TextColumn1396Name
        DataGridViewTextBoxColumn1396.Width = 150
        '
        'DataGridViewTextBoxColumn1397
        '
        DataGridViewTextBoxColumn1397.HeaderText = UiText.Strings.Header13
        DataGridViewTextBoxColumn1397.MinimumWidth = 8
        DataGridViewTextBoxColumn1397.Name = UiText.Strings.TextColumn1397Name
        DataGridViewTextBoxColumn1397.Width = 150
        '
        'DataGridViewTextBoxColumn1398
        '
        DataGridViewTextBoxColumn1398.HeaderText = UiText.Strings.Header15
        DataGridViewTextBoxColumn1398.MinimumWidth = 8
        DataGridViewTextBoxColumn1398.Name = UiText.Strings.TextColumn1398Name
        DataGridViewTextBoxColumn1398.Width = 50
        '
        'DataGridViewTextBoxColumn1399
        '
        DataGridViewTextBoxColumn1399.HeaderText = UiText.Strings.Header16
        DataGridViewTextBoxColumn1399.MinimumWidth = 8
        DataGridViewTextBoxColumn1399.Name = UiText.Strings.TextColumn1399Name
        DataGridViewTextBoxColumn1399.Width = 50
        '
        'DataGridViewTextBoxColumn1400
        '
        DataGridViewTextBoxColumn1400.HeaderText = UiText.Strings.Header17
        DataGridViewTextBoxColumn1400.MinimumWidth = 8
        DataGridViewTextBoxColumn1400.Name = UiText.Strings.TextColumn1400Name
        DataGridViewTextBoxColumn1400.Width = 50
        '
        'DataGridViewCheckBoxColumn291
        '
        DataGridViewCheckBoxColumn291.HeaderText = UiText.Strings.Header14
        DataGridViewCheckBoxColumn291.MinimumWidth = 8
        DataGridViewCheckBoxColumn291.Name = UiText.Strings.CheckColumn291Name
        DataGridViewCheckBoxColumn291.Width = 50
        '
        'DataGridViewTextBoxColumn1401
        '
        DataGridViewTextBoxColumn1401.HeaderText = UiText.Strings.Header1
        DataGridViewTextBoxColumn1401.MinimumWidth = 8
        DataGridViewTextBoxColumn1401.Name = UiText.Strings.TextColumn1401Name
        DataGridViewTextBoxColumn1401.Width = 150
        '
        'DataGridViewTextBoxColumn1402
        '
        DataGridViewTextBoxColumn1402.HeaderText = UiText.Strings.Header2
        DataGridViewTextBoxColumn1402.MinimumWidth = 8
        DataGridViewTextBoxColumn1402.Name = UiText.Strings.TextColumn1402Name
        DataGridViewTextBoxColumn1402.Width = 150
        '
        'DataGridViewTextBoxColumn1403
        '
        DataGridViewTextBoxColumn1403.HeaderText = UiText.Strings.Header3
        DataGridViewTextBoxColumn1403.MinimumWidth = 8
        DataGridViewTextBoxColumn1403.Name = UiText.Strings.TextColumn1403Name
        DataGridViewTextBoxColumn1403.Width = 150
        '
        'DataGridViewTextBoxColumn1404
        '
        DataGridViewTextBoxColumn1404.HeaderText = UiText.Strings.Header4
        DataGridViewTextBoxColumn1404.MinimumWidth = 8
        DataGridViewTextBoxColumn1404.Name = UiText.Strings.TextColumn1404Name
        DataGridViewTextBoxColumn1404.Width = 150
        '
        'DataGridViewCheckBoxColumn292
        '
        DataGridViewCheckBoxColumn292.HeaderText = UiText.Strings.Header5
        DataGridViewCheckBoxColumn292.MinimumWidth = 8
        DataGridViewCheckBoxColumn292.Name = UiText.Strings.CheckColumn292Name
        DataGridViewCheckBoxColumn292.Width = 150
        '
        'DataGridViewTextBoxColumn1405
        '
        DataGridViewTextBoxColumn1405.HeaderText = UiText.Strings.Header12
        DataGridViewTextBoxColumn1405.MinimumWidth = 8
        DataGridViewTextBoxColumn1405.Name = UiText.Strings.TextColumn1405Name
        DataGridViewTextBoxColumn1405.Width = 150
        '
        'DataGridViewTextBoxColumn1406
        '
        DataGridViewTextBoxColumn1406.HeaderText = UiText.Strings.Header13
        DataGridViewTextBoxColumn1406.MinimumWidth = 8
        DataGridViewTextBoxColumn1406.Name = UiText.Strings.TextColumn1406Name
        DataGridViewTextBoxColumn1406.Width = 150
        '
        'DataGridViewTextBoxColumn1407
        '
        DataGridViewTextBoxColumn1407.HeaderText = UiText.Strings.Header15
        DataGridViewTextBoxColumn1407.MinimumWidth = 8
        DataGridViewTextBoxColumn1407.Name = UiText.Strings.TextColumn1407Name
        DataGridViewTextBoxColumn1407.Width = 50
        '
        'DataGridViewTextBoxColumn1408
        '
        DataGridViewTextBoxColumn1408.HeaderText = UiText.Strings.Header16
        DataGridViewTextBoxColumn1408.MinimumWidth = 8
        DataGridViewTextBoxColumn1408.Name = UiText.Strings.TextColumn1408Name
        DataGridViewTextBoxColumn1408.Width = 50
        '
        'DataGridViewTextBoxColumn1409
        '
        DataGridViewTextBoxColumn1409.HeaderText = UiText.Strings.Header17
        DataGridViewTextBoxColumn1409.MinimumWidth = 8
        DataGridViewTextBoxColumn1409.Name = UiText.Strings.TextColumn1409Name
        DataGridViewTextBoxColumn1409.Width = 50
        '
        'DataGridViewCheckBoxColumn293
        '
        DataGridViewCheckBoxColumn293.HeaderText = UiText.Strings.Header14
        DataGridViewCheckBoxColumn293.MinimumWidth = 8
        DataGridViewCheckBoxColumn293.Name = UiText.Strings.CheckColumn293Name
        DataGridViewCheckBoxColumn293.Width = 50
        '
        'DataGridViewTextBoxColumn1410
        '
        DataGridViewTextBoxColumn1410.HeaderText = UiText.Strings.Header1
        DataGridViewTextBoxColumn1410.MinimumWidth = 8
        DataGridViewTextBoxColumn1410.Name = UiText.Strings.TextColumn1410Name
        DataGridViewTextBoxColumn1410.Width = 150
        '
        'DataGridViewTextBoxColumn1411
        '
        DataGridViewTextBoxColumn1411.HeaderText = UiText.Strings.Header2
        DataGridViewTextBoxColumn1411.MinimumWidth = 8
        DataGridViewTextBoxColumn1411.Name = UiText.Strings.TextColumn1411Name
        DataGridViewTextBoxColumn1411.Width = 150
        '
        'DataGridViewTextBoxColumn1412
        '
        DataGridViewTextBoxColumn1412.HeaderText = UiText.Strings.Header3
        DataGridViewTextBoxColumn1412.MinimumWidth = 8
        DataGridViewTextBoxColumn1412.Name = UiText.Strings.TextColumn1412Name
        DataGridViewTextBoxColumn1412.Width = 150
        '
        'DataGridViewTextBoxColumn1413
        '
        DataGridViewTextBoxColumn1413.HeaderText = UiText.Strings.Header4
        DataGridViewTextBoxColumn1413.MinimumWidth = 8
        DataGridViewTextBoxColumn1413.Name = UiText.Strings.TextColumn1413Name
        DataGridViewTextBoxColumn1413.Width = 150
        '
        'DataGridViewCheckBoxColumn294
        '
        DataGridViewCheckBoxColumn294.HeaderText = UiText.Strings.Header5
        DataGridViewCheckBoxColumn294.MinimumWidth = 8
        DataGridViewCheckBoxColumn294.Name = UiText.Strings.CheckColumn294Name
        DataGridViewCheckBoxColumn294.Width = 150
        '
        'DataGridViewTextBoxColumn1428
        '
        DataGridViewTextBoxColumn1428.HeaderText = UiText.Strings.Header17
        DataGridViewTextBoxColumn1428.MinimumWidth = 8
        DataGridViewTextBoxColumn1428.Name = UiText.Strings.TextColumn1428Name
        DataGridViewTextBoxColumn1428.Width = 50
        '
        'DataGridViewTextBoxColumn1429
        '
        DataGridViewTextBoxColumn1429.HeaderText = UiText.Strings.Header1
        DataGridViewTextBoxColumn1429.MinimumWidth = 8
        DataGridViewTextBoxColumn1429.Name = UiText.Strings.TextColumn1429Name
        DataGridViewTextBoxColumn1429.Width = 150
        '
        'DataGridViewTextBoxColumn1430
        '
        DataGridViewTextBoxColumn1430.HeaderText = UiText.Strings.Header2
        DataGridViewTextBoxColumn1430.MinimumWidth = 8
        DataGridViewTextBoxColumn1430.Name = UiText.Strings.TextColumn1430Name
        DataGridViewTextBoxColumn1430.Width = 150
        '
        'DataGridViewTextBoxColumn1431
        '
        DataGridViewTextBoxColumn1431.HeaderText = UiText.Strings.Header3
        DataGridViewTextBoxColumn1431.MinimumWidth = 8
        DataGridViewTextBoxColumn1431.Name = UiText.Strings.TextColumn1431Name
        DataGridViewTextBoxColumn1431.Width = 150
        '
        'DataGridViewTextBoxColumn1432
        '
        DataGridViewTextBoxColumn1432.HeaderText = UiText.Strings.Header4
        DataGridViewTextBoxColumn1432.MinimumWidth = 8
        DataGridViewTextBoxColumn1432.Name = UiText.Strings.TextColumn1432Name
        DataGridViewTextBoxColumn1432.Width = 150
        '
        'DataGridViewCheckBoxColumn298
        '
        DataGridViewCheckBoxColumn298.HeaderText = UiText.Strings.Header5
        DataGridViewCheckBoxColumn298.MinimumWidth = 8
        DataGridViewCheckBoxColumn298.Name = UiText.Strings.CheckColumn298Name
        DataGridViewCheckBoxColumn298.Width = 150
        '
        'DataGridViewTextBoxColumn1447
        '
        DataGridViewTextBoxColumn1447.HeaderText = UiText.Strings.Header4
        DataGridViewTextBoxColumn1447.MinimumWidth = 8
        DataGridViewTextBoxColumn1447.Name = UiText.Strings.TextColumn1447Name
        DataGridViewTextBoxColumn1447.Width = 150
        '
        'DataGridViewTextBoxColumn1414
        '
        DataGridViewTextBoxColumn1414.HeaderText = UiText.Strings.Header12
        DataGridViewTextBoxColumn1414.MinimumWidth = 8
        DataGridViewTextBoxColumn1414.Name = UiText.Strings.TextColumn1414Name
        DataGridViewTextBoxColumn1414.Width = 150
        '
        'DataGridViewTextBoxColumn1415
        '
        DataGridViewTextBoxColumn1415.HeaderText = UiText.Strings.Header13
        DataGridViewTextBoxColumn1415.MinimumWidth = 8
        DataGridViewTextBoxColumn1415.Name = UiText.Strings.TextColumn1415Name
        DataGridViewTextBoxColumn1415.Width = 150
        '
        'DataGridViewTextBoxColumn1416
        '
        DataGridViewTextBoxColumn1416.HeaderText = UiText.Strings.Header15
        DataGridViewTextBoxColumn1416.MinimumWidth = 8
        DataGridViewTextBoxColumn1416.Name = UiText.Strings.TextColumn1416Name
        DataGridViewTextBoxColumn1416.Width = 50
        '
        'DataGridViewTextBoxColumn1417
        '
        DataGridViewTextBoxColumn1417.HeaderText = UiText.Strings.Header16
        DataGridViewTextBoxColumn1417.MinimumWidth = 8
        DataGridViewTextBoxColumn1417.Name = UiText.Strings.TextColumn1417Name
        DataGridViewTextBoxColumn1417.Width = 50
        '
        'DataGridViewTextBoxColumn1418
        '
        DataGridViewTextBoxColumn1418.HeaderText = UiText.Strings.Header17
        DataGridViewTextBoxColumn1418.MinimumWidth = 8
        DataGridViewTextBoxColumn1418.Name = UiText.Strings.TextColumn1418Name
        DataGridViewTextBoxColumn1418.Width = 50
        '
        'DataGridViewCheckBoxColumn295
        '
        DataGridViewCheckBoxColumn295.HeaderText = UiText.Strings.Header14
        DataGridViewCheckBoxColumn295.MinimumWidth = 8
        DataGridViewCheckBoxColumn295.Name = UiText.Strings.CheckColumn295Name
        DataGridViewCheckBoxColumn295.Width = 50
        '
        'DataGridViewTextBoxColumn1419
        '
        DataGridViewTextBoxColumn1419.HeaderText = UiText.Strings.Header1
        DataGridViewTextBoxColumn1419.MinimumWidth = 8
        DataGridViewTextBoxColumn1419.Name = UiText.Strings.TextColumn1419Name
        DataGridViewTextBoxColumn1419.Width = 150
        '
        'DataGridViewTextBoxColumn1420
        '
        DataGridViewTextBoxColumn1420.HeaderText = UiText.Strings.Header2
        DataGridViewTextBoxColumn1420.MinimumWidth = 8
        DataGridViewTextBoxColumn1420.Name = UiText.Strings.TextColumn1420Name
        DataGridViewTextBoxColumn1420.Width = 150
        '
        'DataGridViewTextBoxColumn1421
        '
        DataGridViewTextBoxColumn1421.HeaderText = UiText.Strings.Header3
        DataGridViewTextBoxColumn1421.MinimumWidth = 8
        DataGridViewTextBoxColumn1421.Name = UiText.Strings.TextColumn1421Name
        DataGridViewTextBoxColumn1421.Width = 150
        '
        'DataGridViewTextBoxColumn1422
        '
        DataGridViewTextBoxColumn1422.HeaderText = UiText.Strings.Header4
        DataGridViewTextBoxColumn1422.MinimumWidth = 8
        DataGridViewTextBoxColumn1422.Name = UiText.Strings.TextColumn1422Name
        DataGridViewTextBoxColumn1422.Width = 150
        '
        'DataGridViewCheckBoxColumn296
        '
        DataGridViewCheckBoxColumn296.HeaderText = UiText.Strings.Header5
        DataGridViewCheckBoxColumn296.MinimumWidth = 8
        DataGridViewCheckBoxColumn296.Name = UiText.Strings.CheckColumn296Name
        DataGridViewCheckBoxColumn296.Width = 150
        '
        'DataGridViewTextBoxColumn1423
        '
        DataGridViewTextBoxColumn1423.HeaderText = UiText.Strings.Header12
        DataGridViewTextBoxColumn1423.MinimumWidth = 8
        DataGridViewTextBoxColumn1423.Name = UiText.Strings.TextColumn1423Name
        DataGridViewTextBoxColumn1423.Width = 150
        '
        'DataGridViewTextBoxColumn1424
        '
        DataGridViewTextBoxColumn1424.HeaderText = UiText.Strings.Header13
        DataGridViewTextBoxColumn1424.MinimumWidth = 8
        DataGridViewTextBoxColumn1424.Name = UiText.Strings.TextColumn1424Name
        DataGridViewTextBoxColumn1424.Width = 150
        '
        'DataGridViewTextBoxColumn1425
        '
        DataGridViewTextBoxColumn1425.HeaderText = UiText.Strings.Header15
        DataGridViewTextBoxColumn1425.MinimumWidth = 8
        DataGridViewTextBoxColumn1425.Name = UiText.Strings.TextColumn1425Name
        DataGridViewTextBoxColumn1425.Width = 50
        '
        'DataGridViewTextBoxColumn1426
        '
        DataGridViewTextBoxColumn1426.HeaderText = UiText.Strings.Header16
        DataGridViewTextBoxColumn1426.MinimumWidth = 8
        DataGridViewTextBoxColumn1426.Name = UiText.Strings.TextColumn1426Name
        DataGridViewTextBoxColumn1426.Width = 50
        '
        'DataGridViewTextBoxColumn1427
        '
        DataGridViewTextBoxColumn1427.HeaderText = UiText.Strings.Header17
        DataGridViewTextBoxColumn1427.MinimumWidth = 8
        DataGridViewTextBoxColumn1427.Name = UiText.Strings.TextColumn1427Name
        DataGridViewTextBoxColumn1427.Width = 50
        '
        'DataGridViewCheckBoxColumn297
        '
        DataGridViewCheckBoxColumn297.HeaderText = UiText.Strings.Header14
        DataGridViewCheckBoxColumn297.MinimumWidth = 8
        DataGridViewCheckBoxColumn297.Name = UiText.Strings.CheckColumn297Name
        DataGridViewCheckBoxColumn297.Width = 50
        '
        'DataGridViewTextBoxColumn1433
        '
        DataGridViewTextBoxColumn1433.HeaderText = UiText.Strings.Header1
        DataGridViewTextBoxColumn1433.MinimumWidth = 8
        DataGridViewTextBoxColumn1433.Name = UiText.Strings.TextColumn1433Name
        DataGridViewTextBoxColumn1433.Width = 150
        '
        'DataGridViewTextBoxColumn1434
        '
        DataGridViewTextBoxColumn1434.HeaderText = UiText.Strings.Header2
        DataGridViewTextBoxColumn1434.MinimumWidth = 8
        DataGridViewTextBoxColumn1434.Name = UiText.Strings.TextColumn1434Name
        DataGridViewTextBoxColumn1434.Width = 150
        '
        'DataGridViewTextBoxColumn1435
        '
        DataGridViewTextBoxColumn1435.HeaderText = UiText.Strings.Header3
        DataGridViewTextBoxColumn1435.MinimumWidth = 8
        DataGridViewTextBoxColumn1435.Name = UiText.Strings.TextColumn1435Name
        DataGridViewTextBoxColumn1435.Width = 150
        '
        'DataGridViewTextBoxColumn1436
        '
        DataGridViewTextBoxColumn1436.HeaderText = UiText.Strings.Header4
        DataGridViewTextBoxColumn1436.MinimumWidth = 8
        DataGridViewTextBoxColumn1436.Name = UiText.Strings.TextColumn1436Name
        DataGridViewTextBoxColumn1436.Width = 150
        '
        'DataGridViewCheckBoxColumn299
        '
        DataGridViewCheckBoxColumn299.HeaderText = UiText.Strings.Header5
        DataGridViewCheckBoxColumn299.MinimumWidth = 8
        DataGridViewCheckBoxColumn299.Name = UiText.Strings.CheckColumn299Name
        DataGridViewCheckBoxColumn299.Width = 150
        '
        'DataGridViewTextBoxColumn1437
        '
        DataGridViewTextBoxColumn1437.HeaderText = UiText.Strings.Header12
        DataGridViewTextBoxColumn1437.MinimumWidth = 8
        DataGridViewTextBoxColumn1437.Name = UiText.Strings.TextColumn1437Name
        DataGridViewTextBoxColumn1437.Width = 150
        '
        'DataGridViewTextBoxColumn1438
        '
        DataGridViewTextBoxColumn1438.HeaderText = UiText.Strings.Header13
        DataGridViewTextBoxColumn1438.MinimumWidth = 8
        DataGridViewTextBoxColumn1438.Name = UiText.Strings.TextColumn1438Name
        DataGridViewTextBoxColumn1438.Width = 150
        '
        'DataGridViewTextBoxColumn1439
        '
        DataGridViewTextBoxColumn1439.HeaderText = UiText.Strings.Header15
        DataGridViewTextBoxColumn1439.MinimumWidth = 8
        DataGridViewTextBoxColumn1439.Name = UiText.Strings.TextColumn1439Name
        DataGridViewTextBoxColumn1439.Width = 50
        '
        'DataGridViewTextBoxColumn1440
        '
        DataGridViewTextBoxColumn1440.HeaderText = UiText.Strings.Header16
        DataGridViewTextBoxColumn1440.MinimumWidth = 8
        DataGridViewTextBoxColumn1440.Name = UiText.Strings.TextColumn1440Name
        DataGridViewTextBoxColumn1440.Width = 50
        '
        'DataGridViewTextBoxColumn1441
        '
        DataGridViewTextBoxColumn1441.HeaderText = UiText.Strings.Header17
        DataGridViewTextBoxColumn1441.MinimumWidth = 8
        DataGridViewTextBoxColumn1441.Name = UiText.Strings.TextColumn1441Name
        DataGridViewTextBoxColumn1441.Width = 50
        '
        'DataGridViewCheckBoxColumn300
        '
        DataGridViewCheckBoxColumn300.HeaderText = UiText.Strings.Header14
        DataGridViewCheckBoxColumn300.MinimumWidth = 8
        DataGridViewCheckBoxColumn300.Name = UiText.Strings.CheckColumn300Name
        DataGridViewCheckBoxColumn300.Width = 50
        '
        'DataGridViewTextBoxColumn1442
        '
        DataGridViewTextBoxColumn1442.HeaderText = UiText.Strings.Header1
        DataGridViewTextBoxColumn1442.MinimumWidth = 8
        DataGridViewTextBoxColumn1442.Name = UiText.Strings.TextColumn1442Name
        DataGridViewTextBoxColumn1442.Width = 150
        '
        'DataGridViewTextBoxColumn1443
        '
        DataGridViewTextBoxColumn1443.HeaderText = UiText.Strings.Header2
        DataGridViewTextBoxColumn1443.MinimumWidth = 8
        DataGridViewTextBoxColumn1443.Name = UiText.Strings.TextColumn1443Name
        DataGridViewTextBoxColumn1443.Width = 150
        '
        'DataGridViewTextBoxColumn1444
        '
        DataGridViewTextBoxColumn1444.HeaderText = UiText.Strings.Header3
        DataGridViewTextBoxColumn1444.MinimumWidth = 8
        DataGridViewTextBoxColumn1444.Name = UiText.Strings.TextColumn1444Name
        DataGridViewTextBoxColumn1444.Width = 150
        '
        'DataGridViewTextBoxColumn1445
        '
        DataGridViewTextBoxColumn1445.HeaderText = UiText.Strings.Header4
        DataGridViewTextBoxColumn1445.MinimumWidth = 8
        DataGridViewTextBoxColumn1445.Name = UiText.Strings.TextColumn1445Name
        DataGridViewTextBoxColumn1445.Width = 150
        '
        'DataGridViewCheckBoxColumn301
        '
        DataGridViewCheckBoxColumn301.HeaderText = UiText.Strings.Header5
        DataGridViewCheckBoxColumn301.MinimumWidth = 8
        DataGridViewCheckBoxColumn301.Name = UiText.Strings.CheckColumn301Name
        DataGridViewCheckBoxColumn301.Width = 150
        '
        'DataGridViewTextBoxColumn1446
        '
        DataGridViewTextBoxColumn1446.HeaderText = UiText.Strings.Header12
        DataGridViewTextBoxColumn1446.MinimumWidth = 8
        DataGridViewTextBoxColumn1446.Name = UiText.Strings.TextColumn1446Name
        DataGridViewTextBoxColumn1446.Width = 150
        '
        'DataGridViewTextBoxColumn1448
        '
        DataGridViewTextBoxColumn1448.HeaderText = UiText.Strings.Header13
        DataGridViewTextBoxColumn1448.MinimumWidth = 8
        DataGridViewTextBoxColumn1448.Name = UiText.Strings.TextColumn1448Name
        DataGridViewTextBoxColumn1448.Width = 150
        '
        'DataGridViewTextBoxColumn1449
        '
        DataGridViewTextBoxColumn1449.HeaderText = UiText.Strings.Header15
        DataGridViewTextBoxColumn1449.MinimumWidth = 8
        DataGridViewTextBoxColumn1449.Name = UiText.Strings.TextColumn1449Name
        DataGridViewTextBoxColumn1449.Width = 50
        '
        'DataGridViewTextBoxColumn1450
        '
        DataGridViewTextBoxColumn1450.HeaderText = UiText.Strings.Header16
        DataGridViewTextBoxColumn1450.MinimumWidth = 8
        DataGridViewTextBoxColumn1450.Name = UiText.Strings.TextColumn1450Name
        DataGridViewTextBoxColumn1450.Width = 50
        '
        'DataGridViewTextBoxColumn1451
        '
        DataGridViewTextBoxColumn1451.HeaderText = UiText.Strings.Header17
        DataGridViewTextBoxColumn1451.MinimumWidth = 8
        DataGridViewTextBoxColumn1451.Name = UiText.Strings.TextColumn1451Name
        DataGridViewTextBoxColumn1451.Width = 50
        '
        'DataGridViewCheckBoxColumn302
        '
        DataGridViewCheckBoxColumn302.HeaderText = UiText.Strings.Header14
        DataGridViewCheckBoxColumn302.MinimumWidth = 8
        DataGridViewCheckBoxColumn302.Name = UiText.Strings.CheckColumn302Name
        DataGridViewCheckBoxColumn302.Width = 50
        '
        'DataGridViewTextBoxColumn1452
        '
        DataGridViewTextBoxColumn1452.HeaderText = UiText.Strings.Header1
        DataGridViewTextBoxColumn1452.MinimumWidth = 8
        DataGridViewTextBoxColumn1452.Name = UiText.Strings.TextColumn1452Name
        DataGridViewTextBoxColumn1452.Width = 150
        '
        'DataGridViewTextBoxColumn1453
        '
        DataGridViewTextBoxColumn1453.HeaderText = UiText.Strings.Header2
        DataGridViewTextBoxColumn1453.MinimumWidth = 8
        DataGridViewTextBoxColumn1453.Name = UiText.Strings.TextColumn1453Name
        DataGridViewTextBoxColumn1453.Width = 150
        '
        'DataGridViewTextBoxColumn1454
        '
        DataGridViewTextBoxColumn1454.HeaderText = UiText.Strings.Header3
        DataGridViewTextBoxColumn1454.MinimumWidth = 8
        DataGridViewTextBoxColumn1454.Name = UiText.Strings.TextColumn1454Name
        DataGridViewTextBoxColumn1454.Width = 150
        '
        'DataGridViewTextBoxColumn1455
        '
        DataGridViewTextBoxColumn1455.HeaderText = UiText.Strings.Header4
        DataGridViewTextBoxColumn1455.MinimumWidth = 8
        DataGridViewTextBoxColumn1455.Name = UiText.Strings.TextColumn1455Name
        DataGridViewTextBoxColumn1455.Width = 150
        '
        'DataGridViewCheckBoxColumn303
        '
        DataGridViewCheckBoxColumn303.HeaderText = UiText.Strings.Header5
        DataGridViewCheckBoxColumn303.MinimumWidth = 8
        DataGridViewCheckBoxColumn303.Name = UiText.Strings.CheckColumn303Name
        DataGridViewCheckBoxColumn303.Width = 150
        '
        'DataGridViewTextBoxColumn1456
        '
        DataGridViewTextBoxColumn1456.HeaderText = UiText.Strings.Header12
        DataGridViewTextBoxColumn1456.MinimumWidth = 8
        DataGridViewTextBoxColumn1456.Name = UiText.Strings.TextColumn1456Name
        DataGridViewTextBoxColumn1456.Width = 150
        '
        'DataGridViewTextBoxColumn1457
        '
        DataGridViewTextBoxColumn1457.HeaderText = UiText.Strings.Header13
        DataGridViewTextBoxColumn1457.MinimumWidth = 8
        DataGridViewTextBoxColumn1457.Name = UiText.Strings.TextColumn1457Name
        DataGridViewTextBoxColumn1457.Width = 150
        '
        'DataGridViewTextBoxColumn1458
        '
        DataGridViewTextBoxColumn1458.HeaderText = UiText.Strings.Header15
        DataGridViewTextBoxColumn1458.MinimumWidth = 8
        DataGridViewTextBoxColumn1458.Name = UiText.Strings.TextColumn1458Name
        DataGridViewTextBoxColumn1458.Width = 50
        '
        'DataGridViewTextBoxColumn1459
        '
        DataGridViewTextBoxColumn1459.HeaderText = UiText.Strings.Header16
        DataGridViewTextBoxColumn1459.MinimumWidth = 8
        DataGridViewTextBoxColumn1459.Name = UiText.Strings.TextColumn1459Name
        DataGridViewTextBoxColumn1459.Width = 50
        '
        'DataGridViewTextBoxColumn1460
        '
        DataGridViewTextBoxColumn1460.HeaderText = UiText.Strings.Header17
        DataGridViewTextBoxColumn1460.MinimumWidth = 8
        DataGridViewTextBoxColumn1460.Name = UiText.Strings.TextColumn1460Name
        DataGridViewTextBoxColumn1460.Width = 50
        '
        'DataGridViewCheckBoxColumn304
        '
        DataGridViewCheckBoxColumn304.HeaderText = UiText.Strings.Header14
        DataGridViewCheckBoxColumn304.MinimumWidth = 8
        DataGridViewCheckBoxColumn304.Name = UiText.Strings.CheckColumn304Name
        DataGridViewCheckBoxColumn304.Width = 50
        '
        'DataGridViewTextBoxColumn1461
        '
        DataGridViewTextBoxColumn1461.HeaderText = UiText.Strings.Header1
        DataGridViewTextBoxColumn1461.MinimumWidth = 8
        DataGridViewTextBoxColumn1461.Name = UiText.Strings.TextColumn1461Name
        DataGridViewTextBoxColumn1461.Width = 150
        '
        'DataGridViewTextBoxColumn1462
        '
        DataGridViewTextBoxColumn1462.HeaderText = UiText.Strings.Header2
        DataGridViewTextBoxColumn1462.MinimumWidth = 8
        DataGridViewTextBoxColumn1462.Name = UiText.Strings.TextColumn1462Name
        DataGridViewTextBoxColumn1462.Width = 150
        '
        'DataGridViewTextBoxColumn1463
        '
        DataGridViewTextBoxColumn1463.HeaderText = UiText.Strings.Header3
        DataGridViewTextBoxColumn1463.MinimumWidth = 8
        DataGridViewTextBoxColumn1463.Name = UiText.Strings.TextColumn1463Name
        DataGridViewTextBoxColumn1463.Width = 150
        '
        'DataGridViewTextBoxColumn1464
        '
        DataGridViewTextBoxColumn1464.HeaderText = UiText.Strings.Header4
        DataGridViewTextBoxColumn1464.MinimumWidth = 8
        DataGridViewTextBoxColumn1464.Name = UiText.Strings.TextColumn1464Name
        DataGridViewTextBoxColumn1464.Width = 150
        '
        'DataGridViewCheckBoxColumn305
        '
        DataGridViewCheckBoxColumn305.HeaderText = UiText.Strings.Header5
        DataGridViewCheckBoxColumn305.MinimumWidth = 8
        DataGridViewCheckBoxColumn305.Name = UiText.Strings.CheckColumn305Name
        DataGridViewCheckBoxColumn305.Width = 150
        '
        'DataGridViewTextBoxColumn1465
        '
        DataGridViewTextBoxColumn1465.HeaderText = UiText.Strings.Header12
        DataGridViewTextBoxColumn1465.MinimumWidth = 8
        DataGridViewTextBoxColumn1465.Name = UiText.Strings.TextColumn1465Name
        DataGridViewTextBoxColumn1465.Width = 150
        '
        'DataGridViewTextBoxColumn1466
        '
        DataGridViewTextBoxColumn1466.HeaderText = UiText.Strings.Header13
        DataGridViewTextBoxColumn1466.MinimumWidth = 8
        DataGridViewTextBoxColumn1466.Name = UiText.Strings.TextColumn1466Name
        DataGridViewTextBoxColumn1466.Width = 150
        '
        'DataGridViewTextBoxColumn1467
        '
        DataGridViewTextBoxColumn1467.HeaderText = UiText.Strings.Header15
        DataGridViewTextBoxColumn1467.MinimumWidth = 8
        DataGridViewTextBoxColumn1467.Name = UiText.Strings.TextColumn1467Name
        DataGridViewTextBoxColumn1467.Width = 50
        '
        'DataGridViewTextBoxColumn1468
        '
        DataGridViewTextBoxColumn1468.HeaderText = UiText.Strings.Header16
        DataGridViewTextBoxColumn1468.MinimumWidth = 8
        DataGridViewTextBoxColumn1468.Name = UiText.Strings.TextColumn1468Name
        DataGridViewTextBoxColumn1468.Width = 50
        '
        'DataGridViewTextBoxColumn1469
        '
        DataGridViewTextBoxColumn1469.HeaderText = UiText.Strings.Header17
        DataGridViewTextBoxColumn1469.MinimumWidth = 8
        DataGridViewTextBoxColumn1469.Name = UiText.Strings.TextColumn1469Name
        DataGridViewTextBoxColumn1469.Width = 50
        '
        'DataGridViewCheckBoxColumn306
        '
        DataGridViewCheckBoxColumn306.HeaderText = UiText.Strings.Header14
        DataGridViewCheckBoxColumn306.MinimumWidth = 8
        DataGridViewCheckBoxColumn306.Name = UiText.Strings.CheckColumn306Name
        DataGridViewCheckBoxColumn306.Width = 50
        '
        'DataGridViewTextBoxColumn1470
        '
        DataGridViewTextBoxColumn1470.HeaderText = UiText.Strings.Header1
        DataGridViewTextBoxColumn1470.MinimumWidth = 8
        DataGridViewTextBoxColumn1470.Name = UiText.Strings.TextColumn1470Name
        DataGridViewTextBoxColumn1470.Width = 150
        '
        'DataGridViewTextBoxColumn1471
        '
        DataGridViewTextBoxColumn1471.HeaderText = UiText.Strings.Header2
        DataGridViewTextBoxColumn1471.MinimumWidth = 8
        DataGridViewTextBoxColumn1471.Name = UiText.Strings.TextColumn1471Name
        DataGridViewTextBoxColumn1471.Width = 150
        '
        'DataGridViewTextBoxColumn1472
        '
        DataGridViewTextBoxColumn1472.HeaderText = UiText.Strings.Header3
        DataGridViewTextBoxColumn1472.MinimumWidth = 8
        DataGridViewTextBoxColumn1472.Name = UiText.Strings.TextColumn1472Name
        DataGridViewTextBoxColumn1472.Width = 150
        '
        'DataGridViewTextBoxColumn1473
        '
        DataGridViewTextBoxColumn1473.HeaderText = UiText.Strings.Header4
        DataGridViewTextBoxColumn1473.MinimumWidth = 8
        DataGridViewTextBoxColumn1473.Name = UiText.Strings.TextColumn1473Name
        DataGridViewTextBoxColumn1473.Width = 150
        '
        'DataGridViewCheckBoxColumn307
        '
        DataGridViewCheckBoxColumn307.HeaderText = UiText.Strings.Header5
        DataGridViewCheckBoxColumn307.MinimumWidth = 8
        DataGridViewCheckBoxColumn307.Name = UiText.Strings.CheckColumn307Name
        DataGridViewCheckBoxColumn307.Width = 150
        '
        'DataGridViewTextBoxColumn1474
        '
        DataGridViewTextBoxColumn1474.HeaderText = UiText.Strings.Header12
        DataGridViewTextBoxColumn1474.MinimumWidth = 8
        DataGridViewTextBoxColumn1474.Name = UiText.Strings.TextColumn1474Name
        DataGridViewTextBoxColumn1474.Width = 150
        '
        'DataGridViewTextBoxColumn1475
        '
        DataGridViewTextBoxColumn1475.HeaderText = UiText.Strings.Header13
        DataGridViewTextBoxColumn1475.MinimumWidth = 8
        DataGridViewTextBoxColumn1475.Name = UiText.Strings.TextColumn1475Name
        DataGridViewTextBoxColumn1475.Width = 150
        '
        'DataGridViewTextBoxColumn1476
        '
        DataGridViewTextBoxColumn1476.HeaderText = UiText.Strings.Header15
        DataGridViewTextBoxColumn1476.MinimumWidth = 8
        DataGridViewTextBoxColumn1476.Name = UiText.Strings.TextColumn1476Name
        DataGridViewTextBoxColumn1476.Width = 50
        '
        'DataGridViewTextBoxColumn1477
        '
        DataGridViewTextBoxColumn1477.HeaderText = UiText.Strings.Header16
        DataGridViewTextBoxColumn1477.MinimumWidth = 8
        DataGridViewTextBoxColumn1477.Name = UiText.Strings.TextColumn1477Name
        DataGridViewTextBoxColumn1477.Width = 50
        '
        'DataGridViewTextBoxColumn1478
        '
        DataGridViewTextBoxColumn1478.HeaderText = UiText.Strings.Header17
        DataGridViewTextBoxColumn1478.MinimumWidth = 8
        DataGridViewTextBoxColumn1478.Name = UiText.Strings.TextColumn1478Name
        DataGridViewTextBoxColumn1478.Width = 50
        '
        'DataGridViewCheckBoxColumn308
        '
        DataGridViewCheckBoxColumn308.HeaderText = UiText.Strings.Header14
        DataGridViewCheckBoxColumn308.MinimumWidth = 8
        DataGridViewCheckBoxColumn308.Name = UiText.Strings.CheckColumn308Name
        DataGridViewCheckBoxColumn308.Width = 50
        '
        'DataGridViewTextBoxColumn1479
        '
        DataGridViewTextBoxColumn1479.HeaderText = UiText.Strings.Header1
        DataGridViewTextBoxColumn1479.MinimumWidth = 8
        DataGridViewTextBoxColumn1479.Name = UiText.Strings.TextColumn1479Name
        DataGridViewTextBoxColumn1479.Width = 150
        '
        'DataGridViewTextBoxColumn1480
        '
        DataGridViewTextBoxColumn1480.HeaderText = UiText.Strings.Header2
        DataGridViewTextBoxColumn1480.MinimumWidth = 8
        DataGridViewTextBoxColumn1480.Name = UiText.Strings.TextColumn1480Name
        DataGridViewTextBoxColumn1480.Width = 150
        '
        'DataGridViewTextBoxColumn1481
        '
        DataGridViewTextBoxColumn1481.HeaderText = UiText.Strings.Header3
        DataGridViewTextBoxColumn1481.MinimumWidth = 8
        DataGridViewTextBoxColumn1481.Name = UiText.Strings.TextColumn1481Name
        DataGridViewTextBoxColumn1481.Width = 150
        '
        'DataGridViewTextBoxColumn1482
        '
        DataGridViewTextBoxColumn1482.HeaderText = UiText.Strings.Header4
        DataGridViewTextBoxColumn1482.MinimumWidth = 8
        DataGridViewTextBoxColumn1482.Name = UiText.Strings.TextColumn1482Name
        DataGridViewTextBoxColumn1482.Width = 150
        '
        'DataGridViewCheckBoxColumn309
        '
        DataGridViewCheckBoxColumn309.HeaderText = UiText.Strings.Header5
        DataGridViewCheckBoxColumn309.MinimumWidth = 8
    End Sub

End Class

Partial Class FormServer
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Per la modifica, utilizzare Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart22()
        '
        'DataGridViewCheckBoxColumn309
        '
        DataGridViewCheckBoxColumn309.Name = My.Resources.FormServer.DataGridViewTextBoxColumn417
        DataGridViewCheckBoxColumn309.Width = 150
        '
        'DataGridViewTextBoxColumn1483
        '
        DataGridViewTextBoxColumn1483.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn425
        DataGridViewTextBoxColumn1483.MinimumWidth = 8
        DataGridViewTextBoxColumn1483.Name = My.Resources.FormServer.DataGridViewTextBoxColumn418
        DataGridViewTextBoxColumn1483.Width = 150
        '
        'DataGridViewTextBoxColumn1484
        '
        DataGridViewTextBoxColumn1484.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn426
        DataGridViewTextBoxColumn1484.MinimumWidth = 8
        DataGridViewTextBoxColumn1484.Name = My.Resources.FormServer.DataGridViewTextBoxColumn419
        DataGridViewTextBoxColumn1484.Width = 150
        '
        'DataGridViewTextBoxColumn1485
        '
        DataGridViewTextBoxColumn1485.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn421
        DataGridViewTextBoxColumn1485.MinimumWidth = 8
        DataGridViewTextBoxColumn1485.Name = My.Resources.FormServer.DataGridViewTextBoxColumn427
        DataGridViewTextBoxColumn1485.Width = 50
        '
        'DataGridViewTextBoxColumn1486
        '
        DataGridViewTextBoxColumn1486.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn422
        DataGridViewTextBoxColumn1486.MinimumWidth = 8
        DataGridViewTextBoxColumn1486.Name = My.Resources.FormServer.DataGridViewTextBoxColumn428
        DataGridViewTextBoxColumn1486.Width = 50
        '
        'DataGridViewTextBoxColumn1487
        '
        DataGridViewTextBoxColumn1487.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn423
        DataGridViewTextBoxColumn1487.MinimumWidth = 8
        DataGridViewTextBoxColumn1487.Name = My.Resources.FormServer.DataGridViewTextBoxColumn429
        DataGridViewTextBoxColumn1487.Width = 50
        '
        'DataGridViewCheckBoxColumn310
        '
        DataGridViewCheckBoxColumn310.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn430
        DataGridViewCheckBoxColumn310.MinimumWidth = 8
        DataGridViewCheckBoxColumn310.Name = My.Resources.FormServer.DataGridViewTextBoxColumn424
        DataGridViewCheckBoxColumn310.Width = 50
        '
        'DataGridViewTextBoxColumn1488
        '
        DataGridViewTextBoxColumn1488.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn440
        DataGridViewTextBoxColumn1488.MinimumWidth = 8
        DataGridViewTextBoxColumn1488.Name = My.Resources.FormServer.DataGridViewTextBoxColumn431
        DataGridViewTextBoxColumn1488.Width = 150
        '
        'DataGridViewTextBoxColumn1489
        '
        DataGridViewTextBoxColumn1489.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn441
        DataGridViewTextBoxColumn1489.MinimumWidth = 8
        DataGridViewTextBoxColumn1489.Name = My.Resources.FormServer.DataGridViewTextBoxColumn432
        DataGridViewTextBoxColumn1489.Width = 150
        '
        'DataGridViewTextBoxColumn1490
        '
        DataGridViewTextBoxColumn1490.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn438
        DataGridViewTextBoxColumn1490.MinimumWidth = 8
        DataGridViewTextBoxColumn1490.Name = My.Resources.FormServer.DataGridViewTextBoxColumn433
        DataGridViewTextBoxColumn1490.Width = 150
        '
        'DataGridViewTextBoxColumn1491
        '
        DataGridViewTextBoxColumn1491.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn442
        DataGridViewTextBoxColumn1491.MinimumWidth = 8
        DataGridViewTextBoxColumn1491.Name = My.Resources.FormServer.DataGridViewTextBoxColumn434
        DataGridViewTextBoxColumn1491.Width = 150
        '
        'DataGridViewCheckBoxColumn311
        '
        DataGridViewCheckBoxColumn311.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn443
        DataGridViewCheckBoxColumn311.MinimumWidth = 8
        DataGridViewCheckBoxColumn311.Name = My.Resources.FormServer.DataGridViewTextBoxColumn435
        DataGridViewCheckBoxColumn311.Width = 150
        '
        'DataGridViewTextBoxColumn1492
        '
        DataGridViewTextBoxColumn1492.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn425
        DataGridViewTextBoxColumn1492.MinimumWidth = 8
        DataGridViewTextBoxColumn1492.Name = My.Resources.FormServer.DataGridViewTextBoxColumn418
        DataGridViewTextBoxColumn1492.Width = 150
        '
        'DataGridViewTextBoxColumn1493
        '
        DataGridViewTextBoxColumn1493.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn426
        DataGridViewTextBoxColumn1493.MinimumWidth = 8
        DataGridViewTextBoxColumn1493.Name = My.Resources.FormServer.DataGridViewTextBoxColumn419
        DataGridViewTextBoxColumn1493.Width = 150
        '
        'DataGridViewTextBoxColumn1494
        '
        DataGridViewTextBoxColumn1494.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn421
        DataGridViewTextBoxColumn1494.MinimumWidth = 8
        DataGridViewTextBoxColumn1494.Name = My.Resources.FormServer.DataGridViewTextBoxColumn427
        DataGridViewTextBoxColumn1494.Width = 50
        '
        'DataGridViewTextBoxColumn1495
        '
        DataGridViewTextBoxColumn1495.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn422
        DataGridViewTextBoxColumn1495.MinimumWidth = 8
        DataGridViewTextBoxColumn1495.Name = My.Resources.FormServer.DataGridViewTextBoxColumn428
        DataGridViewTextBoxColumn1495.Width = 50
        '
        'DataGridViewTextBoxColumn1496
        '
        DataGridViewTextBoxColumn1496.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn423
        DataGridViewTextBoxColumn1496.MinimumWidth = 8
        DataGridViewTextBoxColumn1496.Name = My.Resources.FormServer.DataGridViewTextBoxColumn429
        DataGridViewTextBoxColumn1496.Width = 50
        '
        'DataGridViewCheckBoxColumn312
        '
        DataGridViewCheckBoxColumn312.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn430
        DataGridViewCheckBoxColumn312.MinimumWidth = 8
        DataGridViewCheckBoxColumn312.Name = My.Resources.FormServer.DataGridViewTextBoxColumn424
        DataGridViewCheckBoxColumn312.Width = 50
        '
        'DataGridViewTextBoxColumn1497
        '
        DataGridViewTextBoxColumn1497.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn440
        DataGridViewTextBoxColumn1497.MinimumWidth = 8
        DataGridViewTextBoxColumn1497.Name = My.Resources.FormServer.DataGridViewTextBoxColumn431
        DataGridViewTextBoxColumn1497.Width = 150
        '
        'DataGridViewTextBoxColumn1498
        '
        DataGridViewTextBoxColumn1498.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn441
        DataGridViewTextBoxColumn1498.MinimumWidth = 8
        DataGridViewTextBoxColumn1498.Name = My.Resources.FormServer.DataGridViewTextBoxColumn432
        DataGridViewTextBoxColumn1498.Width = 150
        '
        'DataGridViewTextBoxColumn1499
        '
        DataGridViewTextBoxColumn1499.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn438
        DataGridViewTextBoxColumn1499.MinimumWidth = 8
        DataGridViewTextBoxColumn1499.Name = My.Resources.FormServer.DataGridViewTextBoxColumn433
        DataGridViewTextBoxColumn1499.Width = 150
        '
        'DataGridViewTextBoxColumn1500
        '
        DataGridViewTextBoxColumn1500.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn442
        DataGridViewTextBoxColumn1500.MinimumWidth = 8
        DataGridViewTextBoxColumn1500.Name = My.Resources.FormServer.DataGridViewTextBoxColumn434
        DataGridViewTextBoxColumn1500.Width = 150
        '
        'DataGridViewCheckBoxColumn313
        '
        DataGridViewCheckBoxColumn313.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn443
        DataGridViewCheckBoxColumn313.MinimumWidth = 8
        DataGridViewCheckBoxColumn313.Name = My.Resources.FormServer.DataGridViewTextBoxColumn435
        DataGridViewCheckBoxColumn313.Width = 150
        '
        'DataGridViewTextBoxColumn1501
        '
        DataGridViewTextBoxColumn1501.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn425
        DataGridViewTextBoxColumn1501.MinimumWidth = 8
        DataGridViewTextBoxColumn1501.Name = My.Resources.FormServer.DataGridViewTextBoxColumn418
        DataGridViewTextBoxColumn1501.Width = 150
        '
        'DataGridViewTextBoxColumn1502
        '
        DataGridViewTextBoxColumn1502.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn426
        DataGridViewTextBoxColumn1502.MinimumWidth = 8
        DataGridViewTextBoxColumn1502.Name = My.Resources.FormServer.DataGridViewTextBoxColumn419
        DataGridViewTextBoxColumn1502.Width = 150
        '
        'DataGridViewTextBoxColumn1503
        '
        DataGridViewTextBoxColumn1503.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn421
        DataGridViewTextBoxColumn1503.MinimumWidth = 8
        DataGridViewTextBoxColumn1503.Name = My.Resources.FormServer.DataGridViewTextBoxColumn427
        DataGridViewTextBoxColumn1503.Width = 50
        '
        'DataGridViewTextBoxColumn1504
        '
        DataGridViewTextBoxColumn1504.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn422
        DataGridViewTextBoxColumn1504.MinimumWidth = 8
        DataGridViewTextBoxColumn1504.Name = My.Resources.FormServer.DataGridViewTextBoxColumn428
        DataGridViewTextBoxColumn1504.Width = 50
        '
        'DataGridViewTextBoxColumn1505
        '
        DataGridViewTextBoxColumn1505.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn423
        DataGridViewTextBoxColumn1505.MinimumWidth = 8
        DataGridViewTextBoxColumn1505.Name = My.Resources.FormServer.DataGridViewTextBoxColumn429
        DataGridViewTextBoxColumn1505.Width = 50
        '
        'DataGridViewCheckBoxColumn314
        '
        DataGridViewCheckBoxColumn314.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn430
        DataGridViewCheckBoxColumn314.MinimumWidth = 8
        DataGridViewCheckBoxColumn314.Name = My.Resources.FormServer.DataGridViewTextBoxColumn424
        DataGridViewCheckBoxColumn314.Width = 50
        '
        'DataGridViewTextBoxColumn1506
        '
        DataGridViewTextBoxColumn1506.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn440
        DataGridViewTextBoxColumn1506.MinimumWidth = 8
        DataGridViewTextBoxColumn1506.Name = My.Resources.FormServer.DataGridViewTextBoxColumn431
        DataGridViewTextBoxColumn1506.Width = 150
        '
        'DataGridViewTextBoxColumn1507
        '
        DataGridViewTextBoxColumn1507.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn441
        DataGridViewTextBoxColumn1507.MinimumWidth = 8
        DataGridViewTextBoxColumn1507.Name = My.Resources.FormServer.DataGridViewTextBoxColumn432
        DataGridViewTextBoxColumn1507.Width = 150
        '
        'DataGridViewTextBoxColumn1508
        '
        DataGridViewTextBoxColumn1508.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn438
        DataGridViewTextBoxColumn1508.MinimumWidth = 8
        DataGridViewTextBoxColumn1508.Name = My.Resources.FormServer.DataGridViewTextBoxColumn433
        DataGridViewTextBoxColumn1508.Width = 150
        '
        'DataGridViewTextBoxColumn1509
        '
        DataGridViewTextBoxColumn1509.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn442
        DataGridViewTextBoxColumn1509.MinimumWidth = 8
        DataGridViewTextBoxColumn1509.Name = My.Resources.FormServer.DataGridViewTextBoxColumn434
        DataGridViewTextBoxColumn1509.Width = 150
        '
        'DataGridViewCheckBoxColumn315
        '
        DataGridViewCheckBoxColumn315.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn443
        DataGridViewCheckBoxColumn315.MinimumWidth = 8
        DataGridViewCheckBoxColumn315.Name = My.Resources.FormServer.DataGridViewTextBoxColumn435
        DataGridViewCheckBoxColumn315.Width = 150
        '
        'DataGridViewTextBoxColumn1510
        '
        DataGridViewTextBoxColumn1510.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn425
        DataGridViewTextBoxColumn1510.MinimumWidth = 8
        DataGridViewTextBoxColumn1510.Name = My.Resources.FormServer.DataGridViewTextBoxColumn418
        DataGridViewTextBoxColumn1510.Width = 150
        '
        'DataGridViewTextBoxColumn1511
        '
        DataGridViewTextBoxColumn1511.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn426
        DataGridViewTextBoxColumn1511.MinimumWidth = 8
        DataGridViewTextBoxColumn1511.Name = My.Resources.FormServer.DataGridViewTextBoxColumn419
        DataGridViewTextBoxColumn1511.Width = 150
        '
        'DataGridViewTextBoxColumn1512
        '
        DataGridViewTextBoxColumn1512.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn421
        DataGridViewTextBoxColumn1512.MinimumWidth = 8
        DataGridViewTextBoxColumn1512.Name = My.Resources.FormServer.DataGridViewTextBoxColumn427
        DataGridViewTextBoxColumn1512.Width = 50
        '
        'DataGridViewTextBoxColumn1513
        '
        DataGridViewTextBoxColumn1513.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn422
        DataGridViewTextBoxColumn1513.MinimumWidth = 8
        DataGridViewTextBoxColumn1513.Name = My.Resources.FormServer.DataGridViewTextBoxColumn428
        DataGridViewTextBoxColumn1513.Width = 50
        '
        'DataGridViewTextBoxColumn1514
        '
        DataGridViewTextBoxColumn1514.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn423
        DataGridViewTextBoxColumn1514.MinimumWidth = 8
        DataGridViewTextBoxColumn1514.Name = My.Resources.FormServer.DataGridViewTextBoxColumn429
        DataGridViewTextBoxColumn1514.Width = 50
        '
        'DataGridViewCheckBoxColumn316
        '
        DataGridViewCheckBoxColumn316.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn430
        DataGridViewCheckBoxColumn316.MinimumWidth = 8
        DataGridViewCheckBoxColumn316.Name = My.Resources.FormServer.DataGridViewTextBoxColumn424
        DataGridViewCheckBoxColumn316.Width = 50
        '
        'DataGridViewTextBoxColumn1515
        '
        DataGridViewTextBoxColumn1515.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn440
        DataGridViewTextBoxColumn1515.MinimumWidth = 8
        DataGridViewTextBoxColumn1515.Name = My.Resources.FormServer.DataGridViewTextBoxColumn431
        DataGridViewTextBoxColumn1515.Width = 150
        '
        'DataGridViewTextBoxColumn1516
        '
        DataGridViewTextBoxColumn1516.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn441
        DataGridViewTextBoxColumn1516.MinimumWidth = 8
        DataGridViewTextBoxColumn1516.Name = My.Resources.FormServer.DataGridViewTextBoxColumn432
        DataGridViewTextBoxColumn1516.Width = 150
        '
        'DataGridViewTextBoxColumn1517
        '
        DataGridViewTextBoxColumn1517.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn438
        DataGridViewTextBoxColumn1517.MinimumWidth = 8
        DataGridViewTextBoxColumn1517.Name = My.Resources.FormServer.DataGridViewTextBoxColumn433
        DataGridViewTextBoxColumn1517.Width = 150
        '
        'DataGridViewTextBoxColumn1518
        '
        DataGridViewTextBoxColumn1518.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn442
        DataGridViewTextBoxColumn1518.MinimumWidth = 8
        DataGridViewTextBoxColumn1518.Name = My.Resources.FormServer.DataGridViewTextBoxColumn434
        DataGridViewTextBoxColumn1518.Width = 150
        '
        'DataGridViewCheckBoxColumn317
        '
        DataGridViewCheckBoxColumn317.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn443
        DataGridViewCheckBoxColumn317.MinimumWidth = 8
        DataGridViewCheckBoxColumn317.Name = My.Resources.FormServer.DataGridViewTextBoxColumn435
        DataGridViewCheckBoxColumn317.Width = 150
        '
        'DataGridViewTextBoxColumn1519
        '
        DataGridViewTextBoxColumn1519.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn425
        DataGridViewTextBoxColumn1519.MinimumWidth = 8
        DataGridViewTextBoxColumn1519.Name = My.Resources.FormServer.DataGridViewTextBoxColumn418
        DataGridViewTextBoxColumn1519.Width = 150
        '
        'DataGridViewTextBoxColumn1520
        '
        DataGridViewTextBoxColumn1520.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn426
        DataGridViewTextBoxColumn1520.MinimumWidth = 8
        DataGridViewTextBoxColumn1520.Name = My.Resources.FormServer.DataGridViewTextBoxColumn419
        DataGridViewTextBoxColumn1520.Width = 150
        '
        'DataGridViewTextBoxColumn1521
        '
        DataGridViewTextBoxColumn1521.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn421
        DataGridViewTextBoxColumn1521.MinimumWidth = 8
        DataGridViewTextBoxColumn1521.Name = My.Resources.FormServer.DataGridViewTextBoxColumn427
        DataGridViewTextBoxColumn1521.Width = 50
        '
        'DataGridViewTextBoxColumn1522
        '
        DataGridViewTextBoxColumn1522.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn422
        DataGridViewTextBoxColumn1522.MinimumWidth = 8
        DataGridViewTextBoxColumn1522.Name = My.Resources.FormServer.DataGridViewTextBoxColumn428
        DataGridViewTextBoxColumn1522.Width = 50
        '
        'DataGridViewTextBoxColumn1523
        '
        DataGridViewTextBoxColumn1523.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn423
        DataGridViewTextBoxColumn1523.MinimumWidth = 8
        DataGridViewTextBoxColumn1523.Name = My.Resources.FormServer.DataGridViewTextBoxColumn429
        DataGridViewTextBoxColumn1523.Width = 50
        '
        'DataGridViewCheckBoxColumn318
        '
        DataGridViewCheckBoxColumn318.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn430
        DataGridViewCheckBoxColumn318.MinimumWidth = 8
        DataGridViewCheckBoxColumn318.Name = My.Resources.FormServer.DataGridViewTextBoxColumn424
        DataGridViewCheckBoxColumn318.Width = 50
        '
        'DataGridViewTextBoxColumn1524
        '
        DataGridViewTextBoxColumn1524.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn440
        DataGridViewTextBoxColumn1524.MinimumWidth = 8
        DataGridViewTextBoxColumn1524.Name = My.Resources.FormServer.DataGridViewTextBoxColumn431
        DataGridViewTextBoxColumn1524.Width = 150
        '
        'DataGridViewTextBoxColumn1525
        '
        DataGridViewTextBoxColumn1525.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn441
        DataGridViewTextBoxColumn1525.MinimumWidth = 8
        DataGridViewTextBoxColumn1525.Name = My.Resources.FormServer.DataGridViewTextBoxColumn432
        DataGridViewTextBoxColumn1525.Width = 150
        '
        'DataGridViewTextBoxColumn1526
        '
        DataGridViewTextBoxColumn1526.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn438
        DataGridViewTextBoxColumn1526.MinimumWidth = 8
        DataGridViewTextBoxColumn1526.Name = My.Resources.FormServer.DataGridViewTextBoxColumn433
        DataGridViewTextBoxColumn1526.Width = 150
        '
        'DataGridViewTextBoxColumn1527
        '
        DataGridViewTextBoxColumn1527.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn442
        DataGridViewTextBoxColumn1527.MinimumWidth = 8
        DataGridViewTextBoxColumn1527.Name = My.Resources.FormServer.DataGridViewTextBoxColumn434
        DataGridViewTextBoxColumn1527.Width = 150
        '
        'DataGridViewCheckBoxColumn319
        '
        DataGridViewCheckBoxColumn319.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn443
        DataGridViewCheckBoxColumn319.MinimumWidth = 8
        DataGridViewCheckBoxColumn319.Name = My.Resources.FormServer.DataGridViewTextBoxColumn435
        DataGridViewCheckBoxColumn319.Width = 150
        '
        'DataGridViewTextBoxColumn1528
        '
        DataGridViewTextBoxColumn1528.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn425
        DataGridViewTextBoxColumn1528.MinimumWidth = 8
        DataGridViewTextBoxColumn1528.Name = My.Resources.FormServer.DataGridViewTextBoxColumn418
        DataGridViewTextBoxColumn1528.Width = 150
        '
        'DataGridViewTextBoxColumn1529
        '
        DataGridViewTextBoxColumn1529.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn426
        DataGridViewTextBoxColumn1529.MinimumWidth = 8
        DataGridViewTextBoxColumn1529.Name = My.Resources.FormServer.DataGridViewTextBoxColumn419
        DataGridViewTextBoxColumn1529.Width = 150
        '
        'DataGridViewTextBoxColumn1530
        '
        DataGridViewTextBoxColumn1530.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn421
        DataGridViewTextBoxColumn1530.MinimumWidth = 8
        DataGridViewTextBoxColumn1530.Name = My.Resources.FormServer.DataGridViewTextBoxColumn427
        DataGridViewTextBoxColumn1530.Width = 50
        '
        'DataGridViewTextBoxColumn1531
        '
        DataGridViewTextBoxColumn1531.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn422
        DataGridViewTextBoxColumn1531.MinimumWidth = 8
        DataGridViewTextBoxColumn1531.Name = My.Resources.FormServer.DataGridViewTextBoxColumn428
        DataGridViewTextBoxColumn1531.Width = 50
        '
        'DataGridViewTextBoxColumn1532
        '
        DataGridViewTextBoxColumn1532.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn423
        DataGridViewTextBoxColumn1532.MinimumWidth = 8
        DataGridViewTextBoxColumn1532.Name = My.Resources.FormServer.DataGridViewTextBoxColumn429
        DataGridViewTextBoxColumn1532.Width = 50
        '
        'DataGridViewCheckBoxColumn320
        '
        DataGridViewCheckBoxColumn320.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn430
        DataGridViewCheckBoxColumn320.MinimumWidth = 8
        DataGridViewCheckBoxColumn320.Name = My.Resources.FormServer.DataGridViewTextBoxColumn424
        DataGridViewCheckBoxColumn320.Width = 50
        '
        'DataGridViewTextBoxColumn1533
        '
        DataGridViewTextBoxColumn1533.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn440
        DataGridViewTextBoxColumn1533.MinimumWidth = 8
        DataGridViewTextBoxColumn1533.Name = My.Resources.FormServer.DataGridViewTextBoxColumn431
        DataGridViewTextBoxColumn1533.Width = 150
        '
        'DataGridViewTextBoxColumn1534
        '
        DataGridViewTextBoxColumn1534.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn441
        DataGridViewTextBoxColumn1534.MinimumWidth = 8
        DataGridViewTextBoxColumn1534.Name = My.Resources.FormServer.DataGridViewTextBoxColumn432
        DataGridViewTextBoxColumn1534.Width = 150
        '
        'DataGridViewTextBoxColumn1535
        '
        DataGridViewTextBoxColumn1535.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn438
        DataGridViewTextBoxColumn1535.MinimumWidth = 8
        DataGridViewTextBoxColumn1535.Name = My.Resources.FormServer.DataGridViewTextBoxColumn433
        DataGridViewTextBoxColumn1535.Width = 150
        '
        'DataGridViewTextBoxColumn1536
        '
        DataGridViewTextBoxColumn1536.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn442
        DataGridViewTextBoxColumn1536.MinimumWidth = 8
        DataGridViewTextBoxColumn1536.Name = My.Resources.FormServer.DataGridViewTextBoxColumn434
        DataGridViewTextBoxColumn1536.Width = 150
        '
        'DataGridViewCheckBoxColumn321
        '
        DataGridViewCheckBoxColumn321.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn443
        DataGridViewCheckBoxColumn321.MinimumWidth = 8
        DataGridViewCheckBoxColumn321.Name = My.Resources.FormServer.DataGridViewTextBoxColumn435
        DataGridViewCheckBoxColumn321.Width = 150
        '
        'DataGridViewTextBoxColumn1537
        '
        DataGridViewTextBoxColumn1537.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn425
        DataGridViewTextBoxColumn1537.MinimumWidth = 8
        DataGridViewTextBoxColumn1537.Name = My.Resources.FormServer.DataGridViewTextBoxColumn418
        DataGridViewTextBoxColumn1537.Width = 150
        '
        'DataGridViewTextBoxColumn1538
        '
        DataGridViewTextBoxColumn1538.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn426
        DataGridViewTextBoxColumn1538.MinimumWidth = 8
        DataGridViewTextBoxColumn1538.Name = My.Resources.FormServer.DataGridViewTextBoxColumn419
        DataGridViewTextBoxColumn1538.Width = 150
        '
        'DataGridViewTextBoxColumn1539
        '
        DataGridViewTextBoxColumn1539.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn421
        DataGridViewTextBoxColumn1539.MinimumWidth = 8
        DataGridViewTextBoxColumn1539.Name = My.Resources.FormServer.DataGridViewTextBoxColumn427
        DataGridViewTextBoxColumn1539.Width = 50
        '
        'DataGridViewTextBoxColumn1540
        '
        DataGridViewTextBoxColumn1540.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn422
        DataGridViewTextBoxColumn1540.MinimumWidth = 8
        DataGridViewTextBoxColumn1540.Name = My.Resources.FormServer.DataGridViewTextBoxColumn428
        DataGridViewTextBoxColumn1540.Width = 50
        '
        'DataGridViewTextBoxColumn1541
        '
        DataGridViewTextBoxColumn1541.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn423
        DataGridViewTextBoxColumn1541.MinimumWidth = 8
        DataGridViewTextBoxColumn1541.Name = My.Resources.FormServer.DataGridViewTextBoxColumn429
        DataGridViewTextBoxColumn1541.Width = 50
        '
        'DataGridViewCheckBoxColumn322
        '
        DataGridViewCheckBoxColumn322.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn430
        DataGridViewCheckBoxColumn322.MinimumWidth = 8
        DataGridViewCheckBoxColumn322.Name = My.Resources.FormServer.DataGridViewTextBoxColumn424
        DataGridViewCheckBoxColumn322.Width = 50
        '
        'DataGridViewTextBoxColumn1542
        '
        DataGridViewTextBoxColumn1542.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn440
        DataGridViewTextBoxColumn1542.MinimumWidth = 8
        DataGridViewTextBoxColumn1542.Name = My.Resources.FormServer.DataGridViewTextBoxColumn431
        DataGridViewTextBoxColumn1542.Width = 150
        '
        'DataGridViewTextBoxColumn1543
        '
        DataGridViewTextBoxColumn1543.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn441
        DataGridViewTextBoxColumn1543.MinimumWidth = 8
        DataGridViewTextBoxColumn1543.Name = My.Resources.FormServer.DataGridViewTextBoxColumn432
        DataGridViewTextBoxColumn1543.Width = 150
        '
        'DataGridViewTextBoxColumn1544
        '
        DataGridViewTextBoxColumn1544.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn438
        DataGridViewTextBoxColumn1544.MinimumWidth = 8
        DataGridViewTextBoxColumn1544.Name = My.Resources.FormServer.DataGridViewTextBoxColumn433
        DataGridViewTextBoxColumn1544.Width = 150
        '
        'DataGridViewTextBoxColumn1545
        '
        DataGridViewTextBoxColumn1545.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn442
        DataGridViewTextBoxColumn1545.MinimumWidth = 8
        DataGridViewTextBoxColumn1545.Name = My.Resources.FormServer.DataGridViewTextBoxColumn434
        DataGridViewTextBoxColumn1545.Width = 150
        '
        'DataGridViewCheckBoxColumn323
        '
        DataGridViewCheckBoxColumn323.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn443
        DataGridViewCheckBoxColumn323.MinimumWidth = 8
        DataGridViewCheckBoxColumn323.Name = My.Resources.FormServer.DataGridViewTextBoxColumn435
        DataGridViewCheckBoxColumn323.Width = 150
        '
        'DataGridViewTextBoxColumn1546
        '
        DataGridViewTextBoxColumn1546.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn425
        DataGridViewTextBoxColumn1546.MinimumWidth = 8
        DataGridViewTextBoxColumn1546.Name = My.Resources.FormServer.DataGridViewTextBoxColumn418
        DataGridViewTextBoxColumn1546.Width = 150
        '
        'DataGridViewTextBoxColumn1547
        '
        DataGridViewTextBoxColumn1547.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn426
        DataGridViewTextBoxColumn1547.MinimumWidth = 8
        DataGridViewTextBoxColumn1547.Name = My.Resources.FormServer.DataGridViewTextBoxColumn419
        DataGridViewTextBoxColumn1547.Width = 150
        '
        'DataGridViewTextBoxColumn1548
        '
        DataGridViewTextBoxColumn1548.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn421
        DataGridViewTextBoxColumn1548.MinimumWidth = 8
        DataGridViewTextBoxColumn1548.Name = My.Resources.FormServer.DataGridViewTextBoxColumn427
        DataGridViewTextBoxColumn1548.Width = 50
        '
        'DataGridViewTextBoxColumn1549
        '
        DataGridViewTextBoxColumn1549.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn422
        DataGridViewTextBoxColumn1549.MinimumWidth = 8
        DataGridViewTextBoxColumn1549.Name = My.Resources.FormServer.DataGridViewTextBoxColumn428
        DataGridViewTextBoxColumn1549.Width = 50
        '
        'DataGridViewTextBoxColumn1550
        '
        DataGridViewTextBoxColumn1550.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn423
        DataGridViewTextBoxColumn1550.MinimumWidth = 8
        DataGridViewTextBoxColumn1550.Name = My.Resources.FormServer.DataGridViewTextBoxColumn429
        DataGridViewTextBoxColumn1550.Width = 50
        '
        'DataGridViewCheckBoxColumn324
        '
        DataGridViewCheckBoxColumn324.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn430
        DataGridViewCheckBoxColumn324.MinimumWidth = 8
        DataGridViewCheckBoxColumn324.Name = My.Resources.FormServer.DataGridViewTextBoxColumn424
        DataGridViewCheckBoxColumn324.Width = 50
        '
        'DataGridViewTextBoxColumn1551
        '
        DataGridViewTextBoxColumn1551.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn440
        DataGridViewTextBoxColumn1551.MinimumWidth = 8
        DataGridViewTextBoxColumn1551.Name = My.Resources.FormServer.DataGridViewTextBoxColumn431
        DataGridViewTextBoxColumn1551.Width = 150
        '
        'DataGridViewTextBoxColumn1552
        '
        DataGridViewTextBoxColumn1552.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn441
        DataGridViewTextBoxColumn1552.MinimumWidth = 8
        DataGridViewTextBoxColumn1552.Name = My.Resources.FormServer.DataGridViewTextBoxColumn432
        DataGridViewTextBoxColumn1552.Width = 150
        '
        'DataGridViewTextBoxColumn1553
        '
        DataGridViewTextBoxColumn1553.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn438
        DataGridViewTextBoxColumn1553.MinimumWidth = 8
        DataGridViewTextBoxColumn1553.Name = My.Resources.FormServer.DataGridViewTextBoxColumn433
        DataGridViewTextBoxColumn1553.Width = 150
        '
        'DataGridViewTextBoxColumn1554
        '
        DataGridViewTextBoxColumn1554.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn442
        DataGridViewTextBoxColumn1554.MinimumWidth = 8
        DataGridViewTextBoxColumn1554.Name = My.Resources.FormServer.DataGridViewTextBoxColumn434
        DataGridViewTextBoxColumn1554.Width = 150
        '
        'DataGridViewCheckBoxColumn325
        '
        DataGridViewCheckBoxColumn325.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn443
        DataGridViewCheckBoxColumn325.MinimumWidth = 8
        DataGridViewCheckBoxColumn325.Name = My.Resources.FormServer.DataGridViewTextBoxColumn435
        DataGridViewCheckBoxColumn325.Width = 150
        '
        'DataGridViewTextBoxColumn1555
        '
        DataGridViewTextBoxColumn1555.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn425
        DataGridViewTextBoxColumn1555.MinimumWidth = 8
        DataGridViewTextBoxColumn1555.Name = My.Resources.FormServer.DataGridViewTextBoxColumn418
        DataGridViewTextBoxColumn1555.Width = 150
        '
        'DataGridViewTextBoxColumn1556
        '
        DataGridViewTextBoxColumn1556.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn426
        DataGridViewTextBoxColumn1556.MinimumWidth = 8
        DataGridViewTextBoxColumn1556.Name = My.Resources.FormServer.DataGridViewTextBoxColumn419
        DataGridViewTextBoxColumn1556.Width = 150
        '
        'DataGridViewTextBoxColumn1557
        '
        DataGridViewTextBoxColumn1557.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn421
        DataGridViewTextBoxColumn1557.MinimumWidth = 8
        DataGridViewTextBoxColumn1557.Name = My.Resources.FormServer.DataGridViewTextBoxColumn427
        DataGridViewTextBoxColumn1557.Width = 50
        '
        'DataGridViewTextBoxColumn1558
        '
        DataGridViewTextBoxColumn1558.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn422
        DataGridViewTextBoxColumn1558.MinimumWidth = 8
        DataGridViewTextBoxColumn1558.Name = My.Resources.FormServer.DataGridViewTextBoxColumn428
        DataGridViewTextBoxColumn1558.Width = 50
        '
        'DataGridViewTextBoxColumn1559
        '
        DataGridViewTextBoxColumn1559.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn423
        DataGridViewTextBoxColumn1559.MinimumWidth = 8
        DataGridViewTextBoxColumn1559.Name = My.Resources.FormServer.DataGridViewTextBoxColumn429
        DataGridViewTextBoxColumn1559.Width = 50
        '
        'DataGridViewCheckBoxColumn326
        '
        DataGridViewCheckBoxColumn326.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn430
        DataGridViewCheckBoxColumn326.MinimumWidth = 8
        DataGridViewCheckBoxColumn326.Name = My.Resources.FormServer.DataGridViewTextBoxColumn424
        DataGridViewCheckBoxColumn326.Width = 50
        '
        'DataGridViewTextBoxColumn1560
        '
        DataGridViewTextBoxColumn1560.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn440
        DataGridViewTextBoxColumn1560.MinimumWidth = 8
        DataGridViewTextBoxColumn1560.Name = My.Resources.FormServer.DataGridViewTextBoxColumn431
        DataGridViewTextBoxColumn1560.Width = 150
        '
        'DataGridViewTextBoxColumn1561
        '
        DataGridViewTextBoxColumn1561.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn441
        DataGridViewTextBoxColumn1561.MinimumWidth = 8
        DataGridViewTextBoxColumn1561.Name = My.Resources.FormServer.DataGridViewTextBoxColumn432
        DataGridViewTextBoxColumn1561.Width = 150
        '
        'DataGridViewTextBoxColumn1562
        '
        DataGridViewTextBoxColumn1562.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn438
        DataGridViewTextBoxColumn1562.MinimumWidth = 8
        DataGridViewTextBoxColumn1562.Name = My.Resources.FormServer.DataGridViewTextBoxColumn433
        DataGridViewTextBoxColumn1562.Width = 150
        '
        'DataGridViewTextBoxColumn1563
        '
        DataGridViewTextBoxColumn1563.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn442
        DataGridViewTextBoxColumn1563.MinimumWidth = 8
        DataGridViewTextBoxColumn1563.Name = My.Resources.FormServer.DataGridViewTextBoxColumn434
        DataGridViewTextBoxColumn1563.Width = 150
        '
        'DataGridViewCheckBoxColumn327
        '
        DataGridViewCheckBoxColumn327.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn443
        DataGridViewCheckBoxColumn327.MinimumWidth = 8
        DataGridViewCheckBoxColumn327.Name = My.Resources.FormServer.DataGridViewTextBoxColumn435
        DataGridViewCheckBoxColumn327.Width = 150
        '
        'DataGridViewTextBoxColumn1564
        '
        DataGridViewTextBoxColumn1564.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn425
        DataGridViewTextBoxColumn1564.MinimumWidth = 8
        DataGridViewTextBoxColumn1564.Name = My.Resources.FormServer.DataGridViewTextBoxColumn418
        DataGridViewTextBoxColumn1564.Width = 150
        '
        'DataGridViewTextBoxColumn1565
        '
        DataGridViewTextBoxColumn1565.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn426
        DataGridViewTextBoxColumn1565.MinimumWidth = 8
        DataGridViewTextBoxColumn1565.Name = My.Resources.FormServer.DataGridViewTextBoxColumn419
        DataGridViewTextBoxColumn1565.Width = 150
        '
        'DataGridViewTextBoxColumn1566
        '
        DataGridViewTextBoxColumn1566.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn421
        DataGridViewTextBoxColumn1566.MinimumWidth = 8
        DataGridViewTextBoxColumn1566.Name = My.Resources.FormServer.DataGridViewTextBoxColumn427
        DataGridViewTextBoxColumn1566.Width = 50
        '
        'DataGridViewTextBoxColumn1567
        '
        DataGridViewTextBoxColumn1567.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn422
        DataGridViewTextBoxColumn1567.MinimumWidth = 8
        DataGridViewTextBoxColumn1567.Name = My.Resources.FormServer.DataGridViewTextBoxColumn428
        DataGridViewTextBoxColumn1567.Width = 50
        '
        'DataGridViewTextBoxColumn1568
        '
        DataGridViewTextBoxColumn1568.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn423
        DataGridViewTextBoxColumn1568.MinimumWidth = 8
        DataGridViewTextBoxColumn1568.Name = My.Resources.FormServer.DataGridViewTextBoxColumn429
        DataGridViewTextBoxColumn1568.Width = 50
        '
        'DataGridViewCheckBoxColumn328
        '
        DataGridViewCheckBoxColumn328.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn430
        DataGridViewCheckBoxColumn328.MinimumWidth = 8
        DataGridViewCheckBoxColumn328.Name = My.Resources.FormServer.DataGridViewTextBoxColumn424
        DataGridViewCheckBoxColumn328.Width = 50
        '
        'DataGridViewTextBoxColumn1569
        '
        DataGridViewTextBoxColumn1569.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn440
        DataGridViewTextBoxColumn1569.MinimumWidth = 8
        DataGridViewTextBoxColumn1569.Name = My.Resources.FormServer.DataGridViewTextBoxColumn431
        DataGridViewTextBoxColumn1569.Width = 150
        '
        'DataGridViewTextBoxColumn1570
        '
        DataGridViewTextBoxColumn1570.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn441
        DataGridViewTextBoxColumn1570.MinimumWidth = 8
        DataGridViewTextBoxColumn1570.Name = My.Resources.FormServer.DataGridViewTextBoxColumn432
        DataGridViewTextBoxColumn1570.Width = 150
        '
        'DataGridViewTextBoxColumn1571
        '
        DataGridViewTextBoxColumn1571.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn438
        DataGridViewTextBoxColumn1571.MinimumWidth = 8
        DataGridViewTextBoxColumn1571.Name = My.Resources.FormServer.DataGridViewTextBoxColumn433
        DataGridViewTextBoxColumn1571.Width = 150
        '
        'DataGridViewTextBoxColumn1572
        '
        DataGridViewTextBoxColumn1572.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn442
        DataGridViewTextBoxColumn1572.MinimumWidth = 8
        DataGridViewTextBoxColumn1572.Name = My.Resources.FormServer.DataGridViewTextBoxColumn434
        DataGridViewTextBoxColumn1572.Width = 150
        '
        'DataGridViewCheckBoxColumn329
        '
        DataGridViewCheckBoxColumn329.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn443
        DataGridViewCheckBoxColumn329.MinimumWidth = 8
        DataGridViewCheckBoxColumn329.Name = My.Resources.FormServer.DataGridViewTextBoxColumn435
        DataGridViewCheckBoxColumn329.Width = 150
        '
        'DataGridViewTextBoxColumn1573
        '
        DataGridViewTextBoxColumn1573.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn425
        DataGridViewTextBoxColumn1573.MinimumWidth = 8
        DataGridViewTextBoxColumn1573.Name = My.Resources.FormServer.DataGridViewTextBoxColumn418
        DataGridViewTextBoxColumn1573.Width = 150
        '
        'DataGridViewTextBoxColumn1574
        '
        DataGridViewTextBoxColumn1574.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn426
        DataGridViewTextBoxColumn1574.MinimumWidth = 8
        DataGridViewTextBoxColumn1574.Name = My.Resources.FormServer.DataGridViewTextBoxColumn419
        DataGridViewTextBoxColumn1574.Width = 150
        '
        'DataGridViewTextBoxColumn1575
        '
        DataGridViewTextBoxColumn1575.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn421
        DataGridViewTextBoxColumn1575.MinimumWidth = 8
        DataGridViewTextBoxColumn1575.Name = My.Resources.FormServer.DataGridViewTextBoxColumn427
        DataGridViewTextBoxColumn1575.Width = 50
        '
        'DataGridViewTextBoxColumn1576
        '
        DataGridViewTextBoxColumn1576.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn422
        DataGridViewTextBoxColumn1576.MinimumWidth = 8
        DataGridViewTextBoxColumn1576.Name = My.Resources.FormServer.DataGridViewTextBoxColumn428
        DataGridViewTextBoxColumn1576.Width = 50
        '
        'DataGridViewTextBoxColumn1577
        '
        DataGridViewTextBoxColumn1577.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn423
        DataGridViewTextBoxColumn1577.MinimumWidth = 8
        DataGridViewTextBoxColumn1577.Name = My.Resources.FormServer.DataGridViewTextBoxColumn429
        DataGridViewTextBoxColumn1577.Width = 50
        '
        'DataGridViewCheckBoxColumn330
        '
        DataGridViewCheckBoxColumn330.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn430
        DataGridViewCheckBoxColumn330.MinimumWidth = 8
        DataGridViewCheckBoxColumn330.Name = My.Resources.FormServer.DataGridViewTextBoxColumn424
        DataGridViewCheckBoxColumn330.Width = 50
        '
        'DataGridViewTextBoxColumn1578
        '
        DataGridViewTextBoxColumn1578.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn440
        DataGridViewTextBoxColumn1578.MinimumWidth = 8
        DataGridViewTextBoxColumn1578.Name = My.Resources.FormServer.DataGridViewTextBoxColumn431
        DataGridViewTextBoxColumn1578.Width = 150
        '
        'DataGridViewTextBoxColumn1579
        '
        DataGridViewTextBoxColumn1579.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn441
        DataGridViewTextBoxColumn1579.MinimumWidth = 8
        DataGridViewTextBoxColumn1579.Name = My.Resources.FormServer.DataGridViewTextBoxColumn432
        DataGridViewTextBoxColumn1579.Width = 150
        '
        'DataGridViewTextBoxColumn1580
        '
        DataGridViewTextBoxColumn1580.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn438
        DataGridViewTextBoxColumn1580.MinimumWidth = 8
        DataGridViewTextBoxColumn1580.Name = My.Resources.FormServer.DataGridViewTextBoxColumn433
        DataGridViewTextBoxColumn1580.Width = 150
        '
        'DataGridViewTextBoxColumn1581
        '
        DataGridViewTextBoxColumn1581.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn442
        DataGridViewTextBoxColumn1581.MinimumWidth = 8
        DataGridViewTextBoxColumn1581.Name = My.Resources.FormServer.DataGridViewTextBoxColumn434
        DataGridViewTextBoxColumn1581.Width = 150
        '
        'DataGridViewCheckBoxColumn331
        '
        DataGridViewCheckBoxColumn331.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn443
        DataGridViewCheckBoxColumn331.MinimumWidth = 8
        DataGridViewCheckBoxColumn331.Name = My.Resources.FormServer.DataGridViewTextBoxColumn435
        DataGridViewCheckBoxColumn331.Width = 150
        '
        'DataGridViewTextBoxColumn1582
        '
        DataGridViewTextBoxColumn1582.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn425
        DataGridViewTextBoxColumn1582.MinimumWidth = 8
        DataGridViewTextBoxColumn1582.Name = My.Resources.FormServer.DataGridViewTextBoxColumn418
        DataGridViewTextBoxColumn1582.Width = 150
        '
        'DataGridViewTextBoxColumn1583
        '
        DataGridViewTextBoxColumn1583.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn426
        DataGridViewTextBoxColumn1583.MinimumWidth = 8
        DataGridViewTextBoxColumn1583.Name = My.Resources.FormServer.DataGridViewTextBoxColumn419
        DataGridViewTextBoxColumn1583.Width = 150
        '
        'DataGridViewTextBoxColumn1584
        '
        DataGridViewTextBoxColumn1584.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn421
        DataGridViewTextBoxColumn1584.MinimumWidth = 8
        DataGridViewTextBoxColumn1584.Name = My.Resources.FormServer.DataGridViewTextBoxColumn427
        DataGridViewTextBoxColumn1584.Width = 50
        '
        'DataGridViewTextBoxColumn1585
        '
        DataGridViewTextBoxColumn1585.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn422
        DataGridViewTextBoxColumn1585.MinimumWidth = 8
        DataGridViewTextBoxColumn1585.Name = My.Resources.FormServer.DataGridViewTextBoxColumn428
        DataGridViewTextBoxColumn1585.Width = 50
        '
        'DataGridViewTextBoxColumn1586
        '
        DataGridViewTextBoxColumn1586.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn423
        DataGridViewTextBoxColumn1586.MinimumWidth = 8
        DataGridViewTextBoxColumn1586.Name = My.Resources.FormServer.DataGridViewTextBoxColumn429
        DataGridViewTextBoxColumn1586.Width = 50
        '
        'DataGridViewCheckBoxColumn332
        '
        DataGridViewCheckBoxColumn332.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn430
        DataGridViewCheckBoxColumn332.MinimumWidth = 8
        DataGridViewCheckBoxColumn332.Name = My.Resources.FormServer.DataGridViewTextBoxColumn424
        DataGridViewCheckBoxColumn332.Width = 50
        '
        'DataGridViewTextBoxColumn1587
        '
        DataGridViewTextBoxColumn1587.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn440
        DataGridViewTextBoxColumn1587.MinimumWidth = 8
        DataGridViewTextBoxColumn1587.Name = My.Resources.FormServer.DataGridViewTextBoxColumn431
        DataGridViewTextBoxColumn1587.Width = 150
        '
        'DataGridViewTextBoxColumn1588
        '
        DataGridViewTextBoxColumn1588.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn441
        DataGridViewTextBoxColumn1588.MinimumWidth = 8
        DataGridViewTextBoxColumn1588.Name = My.Resources.FormServer.DataGridViewTextBoxColumn432
        DataGridViewTextBoxColumn1588.Width = 150
        '
        'DataGridViewTextBoxColumn1589
        '
        DataGridViewTextBoxColumn1589.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn438
        DataGridViewTextBoxColumn1589.MinimumWidth = 8
        DataGridViewTextBoxColumn1589.Name = My.Resources.FormServer.DataGridViewTextBoxColumn433
        DataGridViewTextBoxColumn1589.Width = 150
        '
        'DataGridViewTextBoxColumn1590
        '
        DataGridViewTextBoxColumn1590.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn442
        DataGridViewTextBoxColumn1590.MinimumWidth = 8
        DataGridViewTextBoxColumn1590.Name = My.Resources.FormServer.DataGridViewTextBoxColumn434
        DataGridViewTextBoxColumn1590.Width = 150
        '
        'DataGridViewCheckBoxColumn333
        '
        DataGridViewCheckBoxColumn333.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn443
        DataGridViewCheckBoxColumn333.MinimumWidth = 8
        DataGridViewCheckBoxColumn333.Name = My.Resources.FormServer.DataGridViewTextBoxColumn435
        DataGridViewCheckBoxColumn333.Width = 150
        '
        'DataGridViewTextBoxColumn1591
        '
        DataGridViewTextBoxColumn1591.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn425
        DataGridViewTextBoxColumn1591.MinimumWidth = 8
        DataGridViewTextBoxColumn1591.Name = My.Resources.FormServer.DataGridViewTextBoxColumn418
        DataGridViewTextBoxColumn1591.Width = 150
        '
        'DataGridViewTextBoxColumn1592
        '
        DataGridViewTextBoxColumn1592.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn426
        DataGridViewTextBoxColumn1592.MinimumWidth = 8
        DataGridViewTextBoxColumn1592.Name = My.Resources.FormServer.DataGridViewTextBoxColumn419
        DataGridViewTextBoxColumn1592.Width = 150
        '
        'DataGridViewTextBoxColumn1593
        '
        DataGridViewTextBoxColumn1593.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn421
        DataGridViewTextBoxColumn1593.MinimumWidth = 8
        DataGridViewTextBoxColumn1593.Name = My.Resources.FormServer.DataGridViewTextBoxColumn427
        DataGridViewTextBoxColumn1593.Width = 50
        '
        'DataGridViewTextBoxColumn1594
        '
        DataGridViewTextBoxColumn1594.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn422
        DataGridViewTextBoxColumn1594.MinimumWidth = 8
        DataGridViewTextBoxColumn1594.Name = My.Resources.FormServer.DataGridViewTextBoxColumn428
        DataGridViewTextBoxColumn1594.Width = 50
        '
        'DataGridViewTextBoxColumn1595
        '
        DataGridViewTextBoxColumn1595.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn423
        DataGridViewTextBoxColumn1595.MinimumWidth = 8
        DataGridViewTextBoxColumn1595.Name = My.Resources.FormServer.DataGridViewTextBoxColumn429
        DataGridViewTextBoxColumn1595.Width = 50
        '
        'DataGridViewCheckBoxColumn334
        '
        DataGridViewCheckBoxColumn334.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn430
        DataGridViewCheckBoxColumn334.MinimumWidth = 8
        DataGridViewCheckBoxColumn334.Name = My.Resources.FormServer.DataGridViewTextBoxColumn424
        DataGridViewCheckBoxColumn334.Width = 50
        '
        'DataGridViewTextBoxColumn1596
        '
        DataGridViewTextBoxColumn1596.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn440
        DataGridViewTextBoxColumn1596.MinimumWidth = 8
        DataGridViewTextBoxColumn1596.Name = My.Resources.FormServer.DataGridViewTextBoxColumn431
        DataGridViewTextBoxColumn1596.Width = 150
        '
        'DataGridViewTextBoxColumn1597
        '
        DataGridViewTextBoxColumn1597.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn441
        DataGridViewTextBoxColumn1597.MinimumWidth = 8
        DataGridViewTextBoxColumn1597.Name = My.Resources.FormServer.DataGridViewTextBoxColumn432
        DataGridViewTextBoxColumn1597.Width = 150
        '
        'DataGridViewTextBoxColumn1598
        '
        DataGridViewTextBoxColumn1598.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn438
        DataGridViewTextBoxColumn1598.MinimumWidth = 8
        DataGridViewTextBoxColumn1598.Name = My.Resources.FormServer.DataGridViewTextBoxColumn433
        DataGridViewTextBoxColumn1598.Width = 150
        '
        'DataGridViewTextBoxColumn1599
        '
        DataGridViewTextBoxColumn1599.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn442
        DataGridViewTextBoxColumn1599.MinimumWidth = 8
        DataGridViewTextBoxColumn1599.Name = My.Resources.FormServer.DataGridViewTextBoxColumn434
        DataGridViewTextBoxColumn1599.Width = 150
        '
        'DataGridViewCheckBoxColumn335
        '
        DataGridViewCheckBoxColumn335.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn443
        DataGridViewCheckBoxColumn335.MinimumWidth = 8
        DataGridViewCheckBoxColumn335.Name = My.Resources.FormServer.DataGridViewTextBoxColumn435
        DataGridViewCheckBoxColumn335.Width = 150
        '
        'DataGridViewTextBoxColumn1600
        '
        DataGridViewTextBoxColumn1600.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn425
        DataGridViewTextBoxColumn1600.MinimumWidth = 8
        DataGridViewTextBoxColumn1600.Name = My.Resources.FormServer.DataGridViewTextBoxColumn418
        DataGridViewTextBoxColumn1600.Width = 150
        '
        'DataGridViewTextBoxColumn1601
        '
        DataGridViewTextBoxColumn1601.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn426
        DataGridViewTextBoxColumn1601.MinimumWidth = 8
        DataGridViewTextBoxColumn1601.Name = My.Resources.FormServer.DataGridViewTextBoxColumn419
        DataGridViewTextBoxColumn1601.Width = 150
        '
        'DataGridViewTextBoxColumn1602
        '
        DataGridViewTextBoxColumn1602.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn421
        DataGridViewTextBoxColumn1602.MinimumWidth = 8
        DataGridViewTextBoxColumn1602.Name = My.Resources.FormServer.DataGridViewTextBoxColumn427
        DataGridViewTextBoxColumn1602.Width = 50
        '
        'DataGridViewTextBoxColumn1603
        '
        DataGridViewTextBoxColumn1603.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn422
        DataGridViewTextBoxColumn1603.MinimumWidth = 8
        DataGridViewTextBoxColumn1603.Name = My.Resources.FormServer.DataGridViewTextBoxColumn428
        DataGridViewTextBoxColumn1603.Width = 50
        '
        'DataGridViewTextBoxColumn1604
        '
        DataGridViewTextBoxColumn1604.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn423
        DataGridViewTextBoxColumn1604.MinimumWidth = 8
        DataGridViewTextBoxColumn1604.Name = My.Resources.FormServer.DataGridViewTextBoxColumn429
        DataGridViewTextBoxColumn1604.Width = 50
        '
        'DataGridViewCheckBoxColumn336
        '
        DataGridViewCheckBoxColumn336.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn430
        DataGridViewCheckBoxColumn336.MinimumWidth = 8
        DataGridViewCheckBoxColumn336.Name = My.Resources.FormServer.DataGridViewTextBoxColumn424
        DataGridViewCheckBoxColumn336.Width = 50
        '
        'DataGridViewTextBoxColumn1605
        '
        DataGridViewTextBoxColumn1605.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn440
        DataGridViewTextBoxColumn1605.MinimumWidth = 8
        DataGridViewTextBoxColumn1605.Name = My.Resources.FormServer.DataGridViewTextBoxColumn431
        DataGridViewTextBoxColumn1605.Width = 150
        '
        'DataGridViewTextBoxColumn1606
        '
        DataGridViewTextBoxColumn1606.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn441
        DataGridViewTextBoxColumn1606.MinimumWidth = 8
        DataGridViewTextBoxColumn1606.Name = My.Resources.FormServer.DataGridViewTextBoxColumn432
        DataGridViewTextBoxColumn1606.Width = 150
        '
        'DataGridViewTextBoxColumn1607
        '
        DataGridViewTextBoxColumn1607.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn438
        DataGridViewTextBoxColumn1607.MinimumWidth = 8
        DataGridViewTextBoxColumn1607.Name = My.Resources.FormServer.DataGridViewTextBoxColumn433
        DataGridViewTextBoxColumn1607.Width = 150
        '
        'DataGridViewTextBoxColumn1608
        '
        DataGridViewTextBoxColumn1608.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn442
        DataGridViewTextBoxColumn1608.MinimumWidth = 8
        DataGridViewTextBoxColumn1608.Name = My.Resources.FormServer.DataGridViewTextBoxColumn434
        DataGridViewTextBoxColumn1608.Width = 150
        '
        'DataGridViewCheckBoxColumn337
        '
        DataGridViewCheckBoxColumn337.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn443
        DataGridViewCheckBoxColumn337.MinimumWidth = 8
        DataGridViewCheckBoxColumn337.Name = My.Resources.FormServer.DataGridViewTextBoxColumn435
        DataGridViewCheckBoxColumn337.Width = 150
        '
        'DataGridViewTextBoxColumn1609
        '
        DataGridViewTextBoxColumn1609.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn425
        DataGridViewTextBoxColumn1609.MinimumWidth = 8
        DataGridViewTextBoxColumn1609.Name = My.Resources.FormServer.DataGridViewTextBoxColumn418
        DataGridViewTextBoxColumn1609.Width = 150
        '
        'DataGridViewTextBoxColumn1610
        '
        DataGridViewTextBoxColumn1610.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn426
        DataGridViewTextBoxColumn1610.MinimumWidth = 8
        DataGridViewTextBoxColumn1610.Name = My.Resources.FormServer.DataGridViewTextBoxColumn419
        DataGridViewTextBoxColumn1610.Width = 150
        '
        'DataGridViewTextBoxColumn1611
        '
        DataGridViewTextBoxColumn1611.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn421
        DataGridViewTextBoxColumn1611.MinimumWidth = 8
        DataGridViewTextBoxColumn1611.Name = My.Resources.FormServer.DataGridViewTextBoxColumn427
        DataGridViewTextBoxColumn1611.Width = 50
        '
        'DataGridViewTextBoxColumn1612
        '
        DataGridViewTextBoxColumn1612.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn422
        DataGridViewTextBoxColumn1612.MinimumWidth = 8
        DataGridViewTextBoxColumn1612.Name = My.Resources.FormServer.DataGridViewTextBoxColumn428
        DataGridViewTextBoxColumn1612.Width = 50
        '
        'DataGridViewTextBoxColumn1613
        '
        DataGridViewTextBoxColumn1613.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn423
        DataGridViewTextBoxColumn1613.MinimumWidth = 8
        DataGridViewTextBoxColumn1613.Name = My.Resources.FormServer.DataGridViewTextBoxColumn429
        DataGridViewTextBoxColumn1613.Width = 50
        '
        'DataGridViewCheckBoxColumn338
        '
        DataGridViewCheckBoxColumn338.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn430
        DataGridViewCheckBoxColumn338.MinimumWidth = 8
        DataGridViewCheckBoxColumn338.Name = My.Resources.FormServer.DataGridViewTextBoxColumn424
        DataGridViewCheckBoxColumn338.Width = 50
        '
        'DataGridViewTextBoxColumn1614
        '
        DataGridViewTextBoxColumn1614.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn440
        DataGridViewTextBoxColumn1614.MinimumWidth = 8
        DataGridViewTextBoxColumn1614.Name = My.Resources.FormServer.DataGridViewTextBoxColumn431
        DataGridViewTextBoxColumn1614.Width = 150
        '
        'DataGridViewTextBoxColumn1615
        '
        DataGridViewTextBoxColumn1615.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn441
        DataGridViewTextBoxColumn1615.MinimumWidth = 8
        DataGridViewTextBoxColumn1615.Name = My.Resources.FormServer.DataGridViewTextBoxColumn432
        DataGridViewTextBoxColumn1615.Width = 150
        '
        'DataGridViewTextBoxColumn1616
        '
        DataGridViewTextBoxColumn1616.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn438
        DataGridViewTextBoxColumn1616.MinimumWidth = 8
        DataGridViewTextBoxColumn1616.Name = My.Resources.FormServer.DataGridViewTextBoxColumn433
        DataGridViewTextBoxColumn1616.Width = 150
        '
        'DataGridViewTextBoxColumn1617
        '
        DataGridViewTextBoxColumn1617.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn442
        DataGridViewTextBoxColumn1617.MinimumWidth = 8
        DataGridViewTextBoxColumn1617.Name = My.Resources.FormServer.DataGridViewTextBoxColumn434
        DataGridViewTextBoxColumn1617.Width = 150
        '
        'DataGridViewCheckBoxColumn339
        '
        DataGridViewCheckBoxColumn339.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn443
        DataGridViewCheckBoxColumn339.MinimumWidth = 8
        DataGridViewCheckBoxColumn339.Name = My.Resources.FormServer.DataGridViewTextBoxColumn435
        DataGridViewCheckBoxColumn339.Width = 150
        '
        'DataGridViewTextBoxColumn1618
        '
        DataGridViewTextBoxColumn1618.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn425
        DataGridViewTextBoxColumn1618.MinimumWidth = 8
        DataGridViewTextBoxColumn1618.Name = My.Resources.FormServer.DataGridViewTextBoxColumn418
        DataGridViewTextBoxColumn1618.Width = 150
        '
        'DataGridViewTextBoxColumn1619
        '
        DataGridViewTextBoxColumn1619.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn426
        DataGridViewTextBoxColumn1619.MinimumWidth = 8
        DataGridViewTextBoxColumn1619.Name = My.Resources.FormServer.DataGridViewTextBoxColumn419
        DataGridViewTextBoxColumn1619.Width = 150
        '
        'DataGridViewTextBoxColumn1620
        '
        DataGridViewTextBoxColumn1620.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn421
        DataGridViewTextBoxColumn1620.MinimumWidth = 8
        DataGridViewTextBoxColumn1620.Name = My.Resources.FormServer.DataGridViewTextBoxColumn427
        DataGridViewTextBoxColumn1620.Width = 50
        '
        'DataGridViewTextBoxColumn1621
        '
        DataGridViewTextBoxColumn1621.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn422
        DataGridViewTextBoxColumn1621.MinimumWidth = 8
        DataGridViewTextBoxColumn1621.Name = My.Resources.FormServer.DataGridViewTextBoxColumn428
        DataGridViewTextBoxColumn1621.Width = 50
        '
        'DataGridViewTextBoxColumn1622
        '
        DataGridViewTextBoxColumn1622.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn423
        DataGridViewTextBoxColumn1622.MinimumWidth = 8
        DataGridViewTextBoxColumn1622.Name = My.Resources.FormServer.DataGridViewTextBoxColumn429
        DataGridViewTextBoxColumn1622.Width = 50
        '
        'DataGridViewCheckBoxColumn340
        '
        DataGridViewCheckBoxColumn340.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn430
        DataGridViewCheckBoxColumn340.MinimumWidth = 8
        DataGridViewCheckBoxColumn340.Name = My.Resources.FormServer.DataGridViewTextBoxColumn424
        DataGridViewCheckBoxColumn340.Width = 50
        '
        'DataGridViewTextBoxColumn1623
        '
        DataGridViewTextBoxColumn1623.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn440
        DataGridViewTextBoxColumn1623.MinimumWidth = 8
        DataGridViewTextBoxColumn1623.Name = My.Resources.FormServer.DataGridViewTextBoxColumn431
        DataGridViewTextBoxColumn1623.Width = 150
        '
        'DataGridViewTextBoxColumn1624
        '
        DataGridViewTextBoxColumn1624.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn441
        DataGridViewTextBoxColumn1624.MinimumWidth = 8
        DataGridViewTextBoxColumn1624.Name = My.Resources.FormServer.DataGridViewTextBoxColumn432
        DataGridViewTextBoxColumn1624.Width = 150
        '
        'DataGridViewTextBoxColumn1625
        '
        DataGridViewTextBoxColumn1625.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn438
        DataGridViewTextBoxColumn1625.MinimumWidth = 8
        DataGridViewTextBoxColumn1625.Name = My.Resources.FormServer.DataGridViewTextBoxColumn433
        DataGridViewTextBoxColumn1625.Width = 150
        '
        'DataGridViewTextBoxColumn1626
        '
        DataGridViewTextBoxColumn1626.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn442
        DataGridViewTextBoxColumn1626.MinimumWidth = 8
        DataGridViewTextBoxColumn1626.Name = My.Resources.FormServer.DataGridViewTextBoxColumn434
        DataGridViewTextBoxColumn1626.Width = 150
        '
        'DataGridViewCheckBoxColumn341
        '
        DataGridViewCheckBoxColumn341.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn443
        DataGridViewCheckBoxColumn341.MinimumWidth = 8
        DataGridViewCheckBoxColumn341.Name = My.Resources.FormServer.DataGridViewTextBoxColumn435
        DataGridViewCheckBoxColumn341.Width = 150
        '
        'DataGridViewTextBoxColumn1627
        '
        DataGridViewTextBoxColumn1627.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn425
        DataGridViewTextBoxColumn1627.MinimumWidth = 8
        DataGridViewTextBoxColumn1627.Name = My.Resources.FormServer.DataGridViewTextBoxColumn418
        DataGridViewTextBoxColumn1627.Width = 150
        '
        'DataGridViewTextBoxColumn1628
        '
        DataGridViewTextBoxColumn1628.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn426
        DataGridViewTextBoxColumn1628.MinimumWidth = 8
        DataGridViewTextBoxColumn1628.Name = My.Resources.FormServer.DataGridViewTextBoxColumn419
        DataGridViewTextBoxColumn1628.Width = 150
        '
        'DataGridViewTextBoxColumn1629
        '
        DataGridViewTextBoxColumn1629.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn421
        DataGridViewTextBoxColumn1629.MinimumWidth = 8
        DataGridViewTextBoxColumn1629.Name = My.Resources.FormServer.DataGridViewTextBoxColumn427
        DataGridViewTextBoxColumn1629.Width = 50
        '
        'DataGridViewTextBoxColumn1630
        '
        DataGridViewTextBoxColumn1630.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn422
        DataGridViewTextBoxColumn1630.MinimumWidth = 8
        DataGridViewTextBoxColumn1630.Name = My.Resources.FormServer.DataGridViewTextBoxColumn428
        DataGridViewTextBoxColumn1630.Width = 50
        '
        'DataGridViewTextBoxColumn1631
        '
        DataGridViewTextBoxColumn1631.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn423
        DataGridViewTextBoxColumn1631.MinimumWidth = 8
        DataGridViewTextBoxColumn1631.Name = My.Resources.FormServer.DataGridViewTextBoxColumn429
        DataGridViewTextBoxColumn1631.Width = 50
        '
        'DataGridViewCheckBoxColumn342
        '
        DataGridViewCheckBoxColumn342.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn430
        DataGridViewCheckBoxColumn342.MinimumWidth = 8
        DataGridViewCheckBoxColumn342.Name = My.Resources.FormServer.DataGridViewTextBoxColumn424
        DataGridViewCheckBoxColumn342.Width = 50
        '
        'DataGridViewTextBoxColumn1632
        '
        DataGridViewTextBoxColumn1632.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn440
        DataGridViewTextBoxColumn1632.MinimumWidth = 8
        DataGridViewTextBoxColumn1632.Name = My.Resources.FormServer.DataGridViewTextBoxColumn431
        DataGridViewTextBoxColumn1632.Width = 150
        '
        'DataGridViewTextBoxColumn1633
        '
        DataGridViewTextBoxColumn1633.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn441
        DataGridViewTextBoxColumn1633.MinimumWidth = 8
        DataGridViewTextBoxColumn1633.Name = My.Resources.FormServer.DataGridViewTextBoxColumn432
        DataGridViewTextBoxColumn1633.Width = 150
        '
        'DataGridViewTextBoxColumn1634
        '
        DataGridViewTextBoxColumn1634.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn438
        DataGridViewTextBoxColumn1634.MinimumWidth = 8
        DataGridViewTextBoxColumn1634.Name = My.Resources.FormServer.DataGridViewTextBoxColumn433
        DataGridViewTextBoxColumn1634.Width = 150
        '
        'DataGridViewTextBoxColumn1635
        '
        DataGridViewTextBoxColumn1635.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn442
        DataGridViewTextBoxColumn1635.MinimumWidth = 8
        DataGridViewTextBoxColumn1635.Name = My.Resources.FormServer.DataGridViewTextBoxColumn434
        DataGridViewTextBoxColumn1635.Width = 150
        '
        'DataGridViewCheckBoxColumn343
        '
        DataGridViewCheckBoxColumn343.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn443
        DataGridViewCheckBoxColumn343.MinimumWidth = 8
        DataGridViewCheckBoxColumn343.Name = My.Resources.FormServer.DataGridViewTextBoxColumn435
        DataGridViewCheckBoxColumn343.Width = 150
        '
        'DataGridViewTextBoxColumn1636
        '
        DataGridViewTextBoxColumn1636.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn425
        DataGridViewTextBoxColumn1636.MinimumWidth = 8
        DataGridViewTextBoxColumn1636.Name = My.Resources.FormServer.DataGridViewTextBoxColumn418
        DataGridViewTextBoxColumn1636.Width = 150
        '
        'DataGridViewTextBoxColumn1637
        '
        DataGridViewTextBoxColumn1637.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn426
        DataGridViewTextBoxColumn1637.MinimumWidth = 8
        DataGridViewTextBoxColumn1637.Name = My.Resources.FormServer.DataGridViewTextBoxColumn419
        DataGridViewTextBoxColumn1637.Width = 150
        '
        'DataGridViewTextBoxColumn1638
        '
        DataGridViewTextBoxColumn1638.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn421
        DataGridViewTextBoxColumn1638.MinimumWidth = 8
        DataGridViewTextBoxColumn1638.Name = My.Resources.FormServer.DataGridViewTextBoxColumn427
        DataGridViewTextBoxColumn1638.Width = 50
        '
        'DataGridViewTextBoxColumn1639
        '
        DataGridViewTextBoxColumn1639.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn422
        DataGridViewTextBoxColumn1639.MinimumWidth = 8
        DataGridViewTextBoxColumn1639.Name = My.Resources.FormServer.DataGridViewTextBoxColumn428
        DataGridViewTextBoxColumn1639.Width = 50
        '
        'DataGridViewTextBoxColumn1640
        '
        DataGridViewTextBoxColumn1640.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn423
        DataGridViewTextBoxColumn1640.MinimumWidth = 8
        DataGridViewTextBoxColumn1640.Name = My.Resources.FormServer.DataGridViewTextBoxColumn429
        DataGridViewTextBoxColumn1640.Width = 50
        '
        'DataGridViewCheckBoxColumn344
        '
        DataGridViewCheckBoxColumn344.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn430
        DataGridViewCheckBoxColumn344.MinimumWidth = 8
        DataGridViewCheckBoxColumn344.Name = My.Resources.FormServer.DataGridViewTextBoxColumn424
        DataGridViewCheckBoxColumn344.Width = 50
        '
        'DataGridViewTextBoxColumn1641
        '
        DataGridViewTextBoxColumn1641.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn440
        DataGridViewTextBoxColumn1641.MinimumWidth = 8
        DataGridViewTextBoxColumn1641.Name = My.Resources.FormServer.DataGridViewTextBoxColumn431
        DataGridViewTextBoxColumn1641.Width = 150
        '
        'DataGridViewTextBoxColumn1642
        '
        DataGridViewTextBoxColumn1642.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn441
        DataGridViewTextBoxColumn1642.MinimumWidth = 8
        DataGridViewTextBoxColumn1642.Name = My.Resources.FormServer.DataGridViewTextBoxColumn432
        DataGridViewTextBoxColumn1642.Width = 150
        '
        'DataGridViewTextBoxColumn1643
        '
        DataGridViewTextBoxColumn1643.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn438
        DataGridViewTextBoxColumn1643.MinimumWidth = 8
        DataGridViewTextBoxColumn1643.Name = My.Resources.FormServer.DataGridViewTextBoxColumn433
        DataGridViewTextBoxColumn1643.Width = 150
        '
        'DataGridViewTextBoxColumn1644
        '
        DataGridViewTextBoxColumn1644.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn442
        DataGridViewTextBoxColumn1644.MinimumWidth = 8
        DataGridViewTextBoxColumn1644.Name = My.Resources.FormServer.DataGridViewTextBoxColumn434
        DataGridViewTextBoxColumn1644.Width = 150
        '
        'DataGridViewCheckBoxColumn345
        '
        DataGridViewCheckBoxColumn345.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn443
        DataGridViewCheckBoxColumn345.MinimumWidth = 8
        DataGridViewCheckBoxColumn345.Name = My.Resources.FormServer.DataGridViewTextBoxColumn435
        DataGridViewCheckBoxColumn345.Width = 150
        '
        'DataGridViewTextBoxColumn1645
        '
        DataGridViewTextBoxColumn1645.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn425
        DataGridViewTextBoxColumn1645.MinimumWidth = 8
        DataGridViewTextBoxColumn1645.Name = My.Resources.FormServer.DataGridViewTextBoxColumn418
        DataGridViewTextBoxColumn1645.Width = 150
        '
        'DataGridViewTextBoxColumn1646
        '
        DataGridViewTextBoxColumn1646.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn426
        DataGridViewTextBoxColumn1646.MinimumWidth = 8
        DataGridViewTextBoxColumn1646.Name = My.Resources.FormServer.DataGridViewTextBoxColumn419
        DataGridViewTextBoxColumn1646.Width = 150
        '
        'DataGridViewTextBoxColumn1647
        '
        DataGridViewTextBoxColumn1647.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn421
        DataGridViewTextBoxColumn1647.MinimumWidth = 8
        DataGridViewTextBoxColumn1647.Name = My.Resources.FormServer.DataGridViewTextBoxColumn427
        DataGridViewTextBoxColumn1647.Width = 50
        '
        'DataGridViewTextBoxColumn1648
        '
        DataGridViewTextBoxColumn1648.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn422
        DataGridViewTextBoxColumn1648.MinimumWidth = 8
        DataGridViewTextBoxColumn1648.Name = My.Resources.FormServer.DataGridViewTextBoxColumn428
        DataGridViewTextBoxColumn1648.Width = 50
        '
        'DataGridViewTextBoxColumn1649
        '
        DataGridViewTextBoxColumn1649.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn423
        DataGridViewTextBoxColumn1649.MinimumWidth = 8
        DataGridViewTextBoxColumn1649.Name = My.Resources.FormServer.DataGridViewTextBoxColumn429
        DataGridViewTextBoxColumn1649.Width = 50
        '
        'DataGridViewCheckBoxColumn346
        '
        DataGridViewCheckBoxColumn346.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn430
        DataGridViewCheckBoxColumn346.MinimumWidth = 8
        DataGridViewCheckBoxColumn346.Name = My.Resources.FormServer.DataGridViewTextBoxColumn424
        DataGridViewCheckBoxColumn346.Width = 50
        '
        'DataGridViewTextBoxColumn1650
        '
        DataGridViewTextBoxColumn1650.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn440
        DataGridViewTextBoxColumn1650.MinimumWidth = 8
        DataGridViewTextBoxColumn1650.Name = My.Resources.FormServer.DataGridViewTextBoxColumn431
        DataGridViewTextBoxColumn1650.Width = 150
        '
        'DataGridViewTextBoxColumn1651
        '
        DataGridViewTextBoxColumn1651.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn441
        DataGridViewTextBoxColumn1651.MinimumWidth = 8
        DataGridViewTextBoxColumn1651.Name = My.Resources.FormServer.DataGridViewTextBoxColumn432
        DataGridViewTextBoxColumn1651.Width = 150
        '
        'DataGridViewTextBoxColumn1652
        '
        DataGridViewTextBoxColumn1652.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn438
        DataGridViewTextBoxColumn1652.MinimumWidth = 8
        DataGridViewTextBoxColumn1652.Name = My.Resources.FormServer.DataGridViewTextBoxColumn433
        DataGridViewTextBoxColumn1652.Width = 150
        '
        'DataGridViewTextBoxColumn1653
        '
        DataGridViewTextBoxColumn1653.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn442
        DataGridViewTextBoxColumn1653.MinimumWidth = 8
        DataGridViewTextBoxColumn1653.Name = My.Resources.FormServer.DataGridViewTextBoxColumn434
        DataGridViewTextBoxColumn1653.Width = 150
        '
        'DataGridViewCheckBoxColumn347
        '
        DataGridViewCheckBoxColumn347.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn443
        DataGridViewCheckBoxColumn347.MinimumWidth = 8
        DataGridViewCheckBoxColumn347.Name = My.Resources.FormServer.DataGridViewTextBoxColumn435
        DataGridViewCheckBoxColumn347.Width = 150
        '
        'DataGridViewTextBoxColumn1654
        '
        DataGridViewTextBoxColumn1654.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn425
        DataGridViewTextBoxColumn1654.MinimumWidth = 8
        DataGridViewTextBoxColumn1654.Name = My.Resources.FormServer.DataGridViewTextBoxColumn418
        DataGridViewTextBoxColumn1654.Width = 150
        '
        'DataGridViewTextBoxColumn1655
        '
        DataGridViewTextBoxColumn1655.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn426
        DataGridViewTextBoxColumn1655.MinimumWidth = 8
        DataGridViewTextBoxColumn1655.Name = My.Resources.FormServer.DataGridViewTextBoxColumn419
        DataGridViewTextBoxColumn1655.Width = 150
        '
        'DataGridViewTextBoxColumn1656
        '
        DataGridViewTextBoxColumn1656.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn421
        DataGridViewTextBoxColumn1656.MinimumWidth = 8
        DataGridViewTextBoxColumn1656.Name = My.Resources.FormServer.DataGridViewTextBoxColumn427
        DataGridViewTextBoxColumn1656.Width = 50
        '
        'DataGridViewTextBoxColumn1657
        '
        DataGridViewTextBoxColumn1657.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn422
        DataGridViewTextBoxColumn1657.MinimumWidth = 8
        DataGridViewTextBoxColumn1657.Name = My.Resources.FormServer.DataGridViewTextBoxColumn428
        DataGridViewTextBoxColumn1657.Width = 50
        '
        'DataGridViewTextBoxColumn1658
        '
        DataGridViewTextBoxColumn1658.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn423
        DataGridViewTextBoxColumn1658.MinimumWidth = 8
        DataGridViewTextBoxColumn1658.Name = My.Resources.FormServer.DataGridViewTextBoxColumn429
        DataGridViewTextBoxColumn1658.Width = 50
        '
        'DataGridViewCheckBoxColumn348
        '
        DataGridViewCheckBoxColumn348.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn430
        DataGridViewCheckBoxColumn348.MinimumWidth = 8
        DataGridViewCheckBoxColumn348.Name = My.Resources.FormServer.DataGridViewTextBoxColumn424
        DataGridViewCheckBoxColumn348.Width = 50
        '
        'DataGridViewTextBoxColumn1659
        '
        DataGridViewTextBoxColumn1659.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn440
        DataGridViewTextBoxColumn1659.MinimumWidth = 8
        DataGridViewTextBoxColumn1659.Name = My.Resources.FormServer.DataGridViewTextBoxColumn431
        DataGridViewTextBoxColumn1659.Width = 150
        '
        'DataGridViewTextBoxColumn1660
        '
        DataGridViewTextBoxColumn1660.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn441
        DataGridViewTextBoxColumn1660.MinimumWidth = 8
        DataGridViewTextBoxColumn1660.Name = My.Resources.FormServer.DataGridViewTextBoxColumn432
        DataGridViewTextBoxColumn1660.Width = 150
        '
        'DataGridViewTextBoxColumn1661
        '
        DataGridViewTextBoxColumn1661.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn438
        DataGridViewTextBoxColumn1661.MinimumWidth = 8
        DataGridViewTextBoxColumn1661.Name = My.Resources.FormServer.DataGridViewTextBoxColumn433
        DataGridViewTextBoxColumn1661.Width = 150
        '
        'DataGridViewTextBoxColumn1662
        '
        DataGridViewTextBoxColumn1662.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn442
        DataGridViewTextBoxColumn1662.MinimumWidth = 8
        DataGridViewTextBoxColumn1662.Name = My.Resources.FormServer.DataGridViewTextBoxColumn434
        DataGridViewTextBoxColumn1662.Width = 150
        '
        'DataGridViewCheckBoxColumn349
        '
        DataGridViewCheckBoxColumn349.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn443
        DataGridViewCheckBoxColumn349.MinimumWidth = 8
        DataGridViewCheckBoxColumn349.Name = My.Resources.FormServer.DataGridViewTextBoxColumn435
        DataGridViewCheckBoxColumn349.Width = 150
        '
        'DataGridViewTextBoxColumn1663
        '
        DataGridViewTextBoxColumn1663.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn425
        DataGridViewTextBoxColumn1663.MinimumWidth = 8
        DataGridViewTextBoxColumn1663.Name = My.Resources.FormServer.DataGridViewTextBoxColumn418
        DataGridViewTextBoxColumn1663.Width = 150
        '
        'DataGridViewTextBoxColumn1664
        '
        DataGridViewTextBoxColumn1664.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn426
        DataGridViewTextBoxColumn1664.MinimumWidth = 8
        DataGridViewTextBoxColumn1664.Name = My.Resources.FormServer.DataGridViewTextBoxColumn419
        DataGridViewTextBoxColumn1664.Width = 150
        '
        'DataGridViewTextBoxColumn1665
        '
        DataGridViewTextBoxColumn1665.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn421
        DataGridViewTextBoxColumn1665.MinimumWidth = 8
        DataGridViewTextBoxColumn1665.Name = My.Resources.FormServer.DataGridViewTextBoxColumn427
        DataGridViewTextBoxColumn1665.Width = 50
        '
        'DataGridViewTextBoxColumn1666
        '
        DataGridViewTextBoxColumn1666.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn422
        DataGridViewTextBoxColumn1666.MinimumWidth = 8
        DataGridViewTextBoxColumn1666.Name = My.Resources.FormServer.DataGridViewTextBoxColumn428
        DataGridViewTextBoxColumn1666.Width = 50
        '
        'DataGridViewTextBoxColumn1667
        '
        DataGridViewTextBoxColumn1667.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn423
        DataGridViewTextBoxColumn1667.MinimumWidth = 8
        DataGridViewTextBoxColumn1667.Name = My.Resources.FormServer.DataGridViewTextBoxColumn429
        DataGridViewTextBoxColumn1667.Width = 50
        '
        'DataGridViewCheckBoxColumn350
        '
        DataGridViewCheckBoxColumn350.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn430
        DataGridViewCheckBoxColumn350.MinimumWidth = 8
        DataGridViewCheckBoxColumn350.Name = My.Resources.FormServer.DataGridViewTextBoxColumn424
        DataGridViewCheckBoxColumn350.Width = 50
        '
        'DataGridViewTextBoxColumn1668
        '
        DataGridViewTextBoxColumn1668.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn440
        DataGridViewTextBoxColumn1668.MinimumWidth = 8
        DataGridViewTextBoxColumn1668.Name = My.Resources.FormServer.DataGridViewTextBoxColumn431
        DataGridViewTextBoxColumn1668.Width = 150
        '
        'DataGridViewTextBoxColumn1669
        '
        DataGridViewTextBoxColumn1669.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn441
        DataGridViewTextBoxColumn1669.MinimumWidth = 8
        DataGridViewTextBoxColumn1669.Name = My.Resources.FormServer.DataGridViewTextBoxColumn432
        DataGridViewTextBoxColumn1669.Width = 150
        '
        'DataGridViewTextBoxColumn1670
        '
        DataGridViewTextBoxColumn1670.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn438
        DataGridViewTextBoxColumn1670.MinimumWidth = 8
        DataGridViewTextBoxColumn1670.Name = My.Resources.FormServer.DataGridViewTextBoxColumn433
        DataGridViewTextBoxColumn1670.Width = 150
        '
        'DataGridViewTextBoxColumn1671
        '
        DataGridViewTextBoxColumn1671.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn442
        DataGridViewTextBoxColumn1671.MinimumWidth = 8
        DataGridViewTextBoxColumn1671.Name = My.Resources.FormServer.DataGridViewTextBoxColumn434
        DataGridViewTextBoxColumn1671.Width = 150
        '
        'DataGridViewCheckBoxColumn351
        '
        DataGridViewCheckBoxColumn351.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn443
        DataGridViewCheckBoxColumn351.MinimumWidth = 8
        DataGridViewCheckBoxColumn351.Name = My.Resources.FormServer.DataGridViewTextBoxColumn435
        DataGridViewCheckBoxColumn351.Width = 150
        '
        'DataGridViewTextBoxColumn1672
        '
        DataGridViewTextBoxColumn1672.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn425
        DataGridViewTextBoxColumn1672.MinimumWidth = 8
        DataGridViewTextBoxColumn1672.Name = My.Resources.FormServer.DataGridViewTextBoxColumn418
        DataGridViewTextBoxColumn1672.Width = 150
        '
        'DataGridViewTextBoxColumn1673
        '
        DataGridViewTextBoxColumn1673.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn426
        DataGridViewTextBoxColumn1673.MinimumWidth = 8
        DataGridViewTextBoxColumn1673.Name = My.Resources.FormServer.DataGridViewTextBoxColumn419
        DataGridViewTextBoxColumn1673.Width = 150
        '
        'DataGridViewTextBoxColumn1674
        '
        DataGridViewTextBoxColumn1674.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn421
        DataGridViewTextBoxColumn1674.MinimumWidth = 8
        DataGridViewTextBoxColumn1674.Name = My.Resources.FormServer.DataGridViewTextBoxColumn427
        DataGridViewTextBoxColumn1674.Width = 50
        '
        'DataGridViewTextBoxColumn1675
        '
        DataGridViewTextBoxColumn1675.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn422
        DataGridViewTextBoxColumn1675.MinimumWidth = 8
        DataGridViewTextBoxColumn1675.Name = My.Resources.FormServer.DataGridViewTextBoxColumn428
        DataGridViewTextBoxColumn1675.Width = 50
        '
        'DataGridViewTextBoxColumn1676
        '
        DataGridViewTextBoxColumn1676.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn423
        DataGridViewTextBoxColumn1676.MinimumWidth = 8
        DataGridViewTextBoxColumn1676.Name = My.Resources.FormServer.DataGridViewTextBoxColumn429
        DataGridViewTextBoxColumn1676.Width = 50
        '
        'DataGridViewCheckBoxColumn352
        '
        DataGridViewCheckBoxColumn352.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn430
        DataGridViewCheckBoxColumn352.MinimumWidth = 8
        DataGridViewCheckBoxColumn352.Name = My.Resources.FormServer.DataGridViewTextBoxColumn424
        DataGridViewCheckBoxColumn352.Width = 50
        '
        'DataGridViewTextBoxColumn1677
        '
        DataGridViewTextBoxColumn1677.HeaderText = My.Resources.FormServer.DataGridViewTextBoxColumn440
        DataGridViewTextBoxColumn1677.MinimumWidth = 8
        DataGridViewTextBoxColumn1677.Name = My.Resources.FormServer.DataGridViewTextBoxColumn431
        DataGridViewTextBoxColumn1677.Width = 150
        '
    End Sub
End Class

Partial Class FormServer
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()

        '
        'DataGridViewCheckBoxColumn102
        '
        Me.DataGridViewCheckBoxColumn102.Width = 150
        '
        'DataGridViewTextBoxColumn511
        '
        Me.DataGridViewTextBoxColumn511.HeaderText = StringStore.Texts.HeaderText01()
        Me.DataGridViewTextBoxColumn511.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn511.Name = StringStore.Texts.DataGridViewTextBoxColumn511Name()
        Me.DataGridViewTextBoxColumn511.Width = 250
        '
        'DataGridViewTextBoxColumn512
        '
        Me.DataGridViewTextBoxColumn512.HeaderText = StringStore.Texts.HeaderText02()
        Me.DataGridViewTextBoxColumn512.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn512.Name = StringStore.Texts.DataGridViewTextBoxColumn512Name()
        Me.DataGridViewTextBoxColumn512.Width = 150
        '
        'DataGridViewTextBoxColumn513
        '
        Me.DataGridViewTextBoxColumn513.HeaderText = StringStore.Texts.HeaderText03()
        Me.DataGridViewTextBoxColumn513.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn513.Name = StringStore.Texts.DataGridViewTextBoxColumn513Name()
        Me.DataGridViewTextBoxColumn513.Width = 150
        '
        'DataGridViewTextBoxColumn514
        '
        Me.DataGridViewTextBoxColumn514.HeaderText = StringStore.Texts.HeaderText04()
        Me.DataGridViewTextBoxColumn514.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn514.Name = StringStore.Texts.DataGridViewTextBoxColumn514Name()
        Me.DataGridViewTextBoxColumn514.Width = 50
        '
        'DataGridViewTextBoxColumn515
        '
        Me.DataGridViewTextBoxColumn515.HeaderText = StringStore.Texts.HeaderText05()
        Me.DataGridViewTextBoxColumn515.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn515.Name = StringStore.Texts.DataGridViewTextBoxColumn515Name()
        Me.DataGridViewTextBoxColumn515.Width = 50
        '
        'DataGridViewTextBoxColumn516
        '
        Me.DataGridViewTextBoxColumn516.HeaderText = StringStore.Texts.HeaderText06()
        Me.DataGridViewTextBoxColumn516.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn516.Name = StringStore.Texts.DataGridViewTextBoxColumn516Name()
        Me.DataGridViewTextBoxColumn516.Width = 50
        '
        'DataGridViewTextBoxColumn517
        '
        Me.DataGridViewTextBoxColumn517.HeaderText = StringStore.Texts.HeaderText07()
        Me.DataGridViewTextBoxColumn517.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn517.Name = StringStore.Texts.DataGridViewTextBoxColumn517Name()
        Me.DataGridViewTextBoxColumn517.Width = 50
        '
        'DataGridViewTextBoxColumn518
        '
        Me.DataGridViewTextBoxColumn518.HeaderText = StringStore.Texts.HeaderText08()
        Me.DataGridViewTextBoxColumn518.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn518.Name = StringStore.Texts.DataGridViewTextBoxColumn518Name()
        Me.DataGridViewTextBoxColumn518.Width = 150
        '
        'DataGridViewCheckBoxColumn103
        '
        Me.DataGridViewCheckBoxColumn103.HeaderText = StringStore.Texts.HeaderText09()
        Me.DataGridViewCheckBoxColumn103.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn103.Name = StringStore.Texts.DataGridViewCheckBoxColumn103Name()
        Me.DataGridViewCheckBoxColumn103.Width = 50
        '
        'DataGridViewTextBoxColumn519
        '
        Me.DataGridViewTextBoxColumn519.HeaderText = StringStore.Texts.HeaderText10()
        Me.DataGridViewTextBoxColumn519.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn519.Name = StringStore.Texts.DataGridViewTextBoxColumn519Name()
        Me.DataGridViewTextBoxColumn519.Width = 150
        '
        'DataGridViewTextBoxColumn520
        '
        Me.DataGridViewTextBoxColumn520.HeaderText = StringStore.Texts.HeaderText11()
        Me.DataGridViewTextBoxColumn520.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn520.Name = StringStore.Texts.DataGridViewTextBoxColumn520Name()
        Me.DataGridViewTextBoxColumn520.Width = 150
        '
        'DataGridViewCheckBoxColumn104
        '
        Me.DataGridViewCheckBoxColumn104.HeaderText = StringStore.Texts.HeaderText12()
        Me.DataGridViewCheckBoxColumn104.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn104.Name = StringStore.Texts.DataGridViewCheckBoxColumn104Name()
        Me.DataGridViewCheckBoxColumn104.Width = 150
        '
        'DataGridViewTextBoxColumn521
        '
        Me.DataGridViewTextBoxColumn521.HeaderText = StringStore.Texts.HeaderText01()
        Me.DataGridViewTextBoxColumn521.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn521.Name = StringStore.Texts.DataGridViewTextBoxColumn521Name()
        Me.DataGridViewTextBoxColumn521.Width = 250
        '
        'DataGridViewTextBoxColumn522
        '
        Me.DataGridViewTextBoxColumn522.HeaderText = StringStore.Texts.HeaderText02()
        Me.DataGridViewTextBoxColumn522.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn522.Name = StringStore.Texts.DataGridViewTextBoxColumn522Name()
        Me.DataGridViewTextBoxColumn522.Width = 150
        '
        'DataGridViewTextBoxColumn523
        '
        Me.DataGridViewTextBoxColumn523.HeaderText = StringStore.Texts.HeaderText03()
        Me.DataGridViewTextBoxColumn523.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn523.Name = StringStore.Texts.DataGridViewTextBoxColumn523Name()
        Me.DataGridViewTextBoxColumn523.Width = 150
        '
        'DataGridViewTextBoxColumn524
        '
        Me.DataGridViewTextBoxColumn524.HeaderText = StringStore.Texts.HeaderText04()
        Me.DataGridViewTextBoxColumn524.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn524.Name = StringStore.Texts.DataGridViewTextBoxColumn524Name()
        Me.DataGridViewTextBoxColumn524.Width = 50
        '
        'DataGridViewTextBoxColumn525
        '
        Me.DataGridViewTextBoxColumn525.HeaderText = StringStore.Texts.HeaderText05()
        Me.DataGridViewTextBoxColumn525.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn525.Name = StringStore.Texts.DataGridViewTextBoxColumn525Name()
        Me.DataGridViewTextBoxColumn525.Width = 50
        '
        'DataGridViewTextBoxColumn526
        '
        Me.DataGridViewTextBoxColumn526.HeaderText = StringStore.Texts.HeaderText06()
        Me.DataGridViewTextBoxColumn526.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn526.Name = StringStore.Texts.DataGridViewTextBoxColumn526Name()
        Me.DataGridViewTextBoxColumn526.Width = 50
        '
        'DataGridViewTextBoxColumn527
        '
        Me.DataGridViewTextBoxColumn527.HeaderText = StringStore.Texts.HeaderText07()
        Me.DataGridViewTextBoxColumn527.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn527.Name = StringStore.Texts.DataGridViewTextBoxColumn527Name()
        Me.DataGridViewTextBoxColumn527.Width = 50
        '
        'DataGridViewTextBoxColumn528
        '
        Me.DataGridViewTextBoxColumn528.HeaderText = StringStore.Texts.HeaderText08()
        Me.DataGridViewTextBoxColumn528.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn528.Name = StringStore.Texts.DataGridViewTextBoxColumn528Name()
        Me.DataGridViewTextBoxColumn528.Width = 150
        '
        'DataGridViewCheckBoxColumn105
        '
        Me.DataGridViewCheckBoxColumn105.HeaderText = StringStore.Texts.HeaderText09()
        Me.DataGridViewCheckBoxColumn105.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn105.Name = StringStore.Texts.DataGridViewCheckBoxColumn105Name()
        Me.DataGridViewCheckBoxColumn105.Width = 50
        '
        'DataGridViewTextBoxColumn529
        '
        Me.DataGridViewTextBoxColumn529.HeaderText = StringStore.Texts.HeaderText10()
        Me.DataGridViewTextBoxColumn529.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn529.Name = StringStore.Texts.DataGridViewTextBoxColumn529Name()
        Me.DataGridViewTextBoxColumn529.Width = 150
        '
        'DataGridViewTextBoxColumn530
        '
        Me.DataGridViewTextBoxColumn530.HeaderText = StringStore.Texts.HeaderText11()
        Me.DataGridViewTextBoxColumn530.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn530.Name = StringStore.Texts.DataGridViewTextBoxColumn530Name()
        Me.DataGridViewTextBoxColumn530.Width = 150
        '
        'DataGridViewCheckBoxColumn106
        '
        Me.DataGridViewCheckBoxColumn106.HeaderText = StringStore.Texts.HeaderText12()
        Me.DataGridViewCheckBoxColumn106.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn106.Name = StringStore.Texts.DataGridViewCheckBoxColumn106Name()
        Me.DataGridViewCheckBoxColumn106.Width = 150
        '
        'DataGridViewTextBoxColumn531
        '
        Me.DataGridViewTextBoxColumn531.HeaderText = StringStore.Texts.HeaderText01()
        Me.DataGridViewTextBoxColumn531.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn531.Name = StringStore.Texts.DataGridViewTextBoxColumn531Name()
        Me.DataGridViewTextBoxColumn531.Width = 250
        '
        'DataGridViewTextBoxColumn532
        '
        Me.DataGridViewTextBoxColumn532.HeaderText = StringStore.Texts.HeaderText02()
        Me.DataGridViewTextBoxColumn532.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn532.Name = StringStore.Texts.DataGridViewTextBoxColumn532Name()
        Me.DataGridViewTextBoxColumn532.Width = 150
        '
        'DataGridViewTextBoxColumn533
        '
        Me.DataGridViewTextBoxColumn533.HeaderText = StringStore.Texts.HeaderText03()
        Me.DataGridViewTextBoxColumn533.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn533.Name = StringStore.Texts.DataGridViewTextBoxColumn533Name()
        Me.DataGridViewTextBoxColumn533.Width = 150
        '
        'DataGridViewTextBoxColumn534
        '
        Me.DataGridViewTextBoxColumn534.HeaderText = StringStore.Texts.HeaderText04()
        Me.DataGridViewTextBoxColumn534.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn534.Name = StringStore.Texts.DataGridViewTextBoxColumn534Name()
        Me.DataGridViewTextBoxColumn534.Width = 50
        '
        'DataGridViewTextBoxColumn535
        '
        Me.DataGridViewTextBoxColumn535.HeaderText = StringStore.Texts.HeaderText05()
        Me.DataGridViewTextBoxColumn535.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn535.Name = StringStore.Texts.DataGridViewTextBoxColumn535Name()
        Me.DataGridViewTextBoxColumn535.Width = 50
        '
        'DataGridViewTextBoxColumn536
        '
        Me.DataGridViewTextBoxColumn536.HeaderText = StringStore.Texts.HeaderText06()
        Me.DataGridViewTextBoxColumn536.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn536.Name = StringStore.Texts.DataGridViewTextBoxColumn536Name()
        Me.DataGridViewTextBoxColumn536.Width = 50
        '
        'DataGridViewTextBoxColumn537
        '
        Me.DataGridViewTextBoxColumn537.HeaderText = StringStore.Texts.HeaderText07()
        Me.DataGridViewTextBoxColumn537.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn537.Name = StringStore.Texts.DataGridViewTextBoxColumn537Name()
        Me.DataGridViewTextBoxColumn537.Width = 50
        '
        'DataGridViewTextBoxColumn538
        '
        Me.DataGridViewTextBoxColumn538.HeaderText = StringStore.Texts.HeaderText08()
        Me.DataGridViewTextBoxColumn538.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn538.Name = StringStore.Texts.DataGridViewTextBoxColumn538Name()
        Me.DataGridViewTextBoxColumn538.Width = 150
        '
        'DataGridViewCheckBoxColumn107
        '
        Me.DataGridViewCheckBoxColumn107.HeaderText = StringStore.Texts.HeaderText09()
        Me.DataGridViewCheckBoxColumn107.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn107.Name = StringStore.Texts.DataGridViewCheckBoxColumn107Name()
        Me.DataGridViewCheckBoxColumn107.Width = 50
        '
        'DataGridViewTextBoxColumn539
        '
        Me.DataGridViewTextBoxColumn539.HeaderText = StringStore.Texts.HeaderText10()
        Me.DataGridViewTextBoxColumn539.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn539.Name = StringStore.Texts.DataGridViewTextBoxColumn539Name()
        Me.DataGridViewTextBoxColumn539.Width = 150
        '
        'DataGridViewTextBoxColumn540
        '
        Me.DataGridViewTextBoxColumn540.HeaderText = StringStore.Texts.HeaderText11()
        Me.DataGridViewTextBoxColumn540.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn540.Name = StringStore.Texts.DataGridViewTextBoxColumn540Name()
        Me.DataGridViewTextBoxColumn540.Width = 150
        '
        'DataGridViewCheckBoxColumn108
        '
        Me.DataGridViewCheckBoxColumn108.HeaderText = StringStore.Texts.HeaderText12()
        Me.DataGridViewCheckBoxColumn108.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn108.Name = StringStore.Texts.DataGridViewCheckBoxColumn108Name()
        Me.DataGridViewCheckBoxColumn108.Width = 150
        '
        'DataGridViewTextBoxColumn541
        '
        Me.DataGridViewTextBoxColumn541.HeaderText = StringStore.Texts.HeaderText01()
        Me.DataGridViewTextBoxColumn541.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn541.Name = StringStore.Texts.DataGridViewTextBoxColumn541Name()
        Me.DataGridViewTextBoxColumn541.Width = 250
        '
        'DataGridViewTextBoxColumn542
        '
        Me.DataGridViewTextBoxColumn542.HeaderText = StringStore.Texts.HeaderText02()
        Me.DataGridViewTextBoxColumn542.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn542.Name = StringStore.Texts.DataGridViewTextBoxColumn542Name()
        Me.DataGridViewTextBoxColumn542.Width = 150
        '
        'DataGridViewTextBoxColumn543
        '
        Me.DataGridViewTextBoxColumn543.HeaderText = StringStore.Texts.HeaderText03()
        Me.DataGridViewTextBoxColumn543.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn543.Name = StringStore.Texts.DataGridViewTextBoxColumn543Name()
        Me.DataGridViewTextBoxColumn543.Width = 150
        '
        'DataGridViewTextBoxColumn544
        '
        Me.DataGridViewTextBoxColumn544.HeaderText = StringStore.Texts.HeaderText04()
        Me.DataGridViewTextBoxColumn544.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn544.Name = StringStore.Texts.DataGridViewTextBoxColumn544Name()
        Me.DataGridViewTextBoxColumn544.Width = 50
        '
        'DataGridViewTextBoxColumn545
        '
        Me.DataGridViewTextBoxColumn545.HeaderText = StringStore.Texts.HeaderText05()
        Me.DataGridViewTextBoxColumn545.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn545.Name = StringStore.Texts.DataGridViewTextBoxColumn545Name()
        Me.DataGridViewTextBoxColumn545.Width = 50
        '
        'DataGridViewTextBoxColumn546
        '
        Me.DataGridViewTextBoxColumn546.HeaderText = StringStore.Texts.HeaderText06()
        Me.DataGridViewTextBoxColumn546.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn546.Name = StringStore.Texts.DataGridViewTextBoxColumn546Name()
        Me.DataGridViewTextBoxColumn546.Width = 50
        '
        'DataGridViewTextBoxColumn547
        '
        Me.DataGridViewTextBoxColumn547.HeaderText = StringStore.Texts.HeaderText07()
        Me.DataGridViewTextBoxColumn547.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn547.Name = StringStore.Texts.DataGridViewTextBoxColumn547Name()
        Me.DataGridViewTextBoxColumn547.Width = 50
        '
        'DataGridViewTextBoxColumn548
        '
        Me.DataGridViewTextBoxColumn548.HeaderText = StringStore.Texts.HeaderText08()
        Me.DataGridViewTextBoxColumn548.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn548.Name = StringStore.Texts.DataGridViewTextBoxColumn548Name()
        Me.DataGridViewTextBoxColumn548.Width = 150
        '
        'DataGridViewCheckBoxColumn109
        '
        Me.DataGridViewCheckBoxColumn109.HeaderText = StringStore.Texts.HeaderText09()
        Me.DataGridViewCheckBoxColumn109.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn109.Name = StringStore.Texts.DataGridViewCheckBoxColumn109Name()
        Me.DataGridViewCheckBoxColumn109.Width = 50
        '
        'DataGridViewTextBoxColumn549
        '
        Me.DataGridViewTextBoxColumn549.HeaderText = StringStore.Texts.HeaderText10()
        Me.DataGridViewTextBoxColumn549.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn549.Name = StringStore.Texts.DataGridViewTextBoxColumn549Name()
        Me.DataGridViewTextBoxColumn549.Width = 150
        '
        'DataGridViewTextBoxColumn550
        '
        Me.DataGridViewTextBoxColumn550.HeaderText = StringStore.Texts.HeaderText11()
        Me.DataGridViewTextBoxColumn550.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn550.Name = StringStore.Texts.DataGridViewTextBoxColumn550Name()
        Me.DataGridViewTextBoxColumn550.Width = 150
        '
        'DataGridViewCheckBoxColumn110
        '
        Me.DataGridViewCheckBoxColumn110.HeaderText = StringStore.Texts.HeaderText12()
        Me.DataGridViewCheckBoxColumn110.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn110.Name = StringStore.Texts.DataGridViewCheckBoxColumn110Name()
        Me.DataGridViewCheckBoxColumn110.Width = 150
        '
        'DataGridViewTextBoxColumn551
        '
        Me.DataGridViewTextBoxColumn551.HeaderText = StringStore.Texts.HeaderText01()
        Me.DataGridViewTextBoxColumn551.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn551.Name = StringStore.Texts.DataGridViewTextBoxColumn551Name()
        Me.DataGridViewTextBoxColumn551.Width = 250
        '
        'DataGridViewTextBoxColumn552
        '
        Me.DataGridViewTextBoxColumn552.HeaderText = StringStore.Texts.HeaderText02()
        Me.DataGridViewTextBoxColumn552.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn552.Name = StringStore.Texts.DataGridViewTextBoxColumn552Name()
        Me.DataGridViewTextBoxColumn552.Width = 150
        '
        'DataGridViewTextBoxColumn553
        '
        Me.DataGridViewTextBoxColumn553.HeaderText = StringStore.Texts.HeaderText03()
        Me.DataGridViewTextBoxColumn553.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn553.Name = StringStore.Texts.DataGridViewTextBoxColumn553Name()
        Me.DataGridViewTextBoxColumn553.Width = 150
        '
        'DataGridViewTextBoxColumn554
        '
        Me.DataGridViewTextBoxColumn554.HeaderText = StringStore.Texts.HeaderText04()
        Me.DataGridViewTextBoxColumn554.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn554.Name = StringStore.Texts.DataGridViewTextBoxColumn554Name()
        Me.DataGridViewTextBoxColumn554.Width = 50
        '
        'DataGridViewTextBoxColumn555
        '
        Me.DataGridViewTextBoxColumn555.HeaderText = StringStore.Texts.HeaderText05()
        Me.DataGridViewTextBoxColumn555.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn555.Name = StringStore.Texts.DataGridViewTextBoxColumn555Name()
        Me.DataGridViewTextBoxColumn555.Width = 50
        '
        'DataGridViewTextBoxColumn556
        '
        Me.DataGridViewTextBoxColumn556.HeaderText = StringStore.Texts.HeaderText06()
        Me.DataGridViewTextBoxColumn556.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn556.Name = StringStore.Texts.DataGridViewTextBoxColumn556Name()
        Me.DataGridViewTextBoxColumn556.Width = 50
        '
        'DataGridViewTextBoxColumn557
        '
        Me.DataGridViewTextBoxColumn557.HeaderText = StringStore.Texts.HeaderText07()
        Me.DataGridViewTextBoxColumn557.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn557.Name = StringStore.Texts.DataGridViewTextBoxColumn557Name()
        Me.DataGridViewTextBoxColumn557.Width = 50
        '
        'DataGridViewTextBoxColumn558
        '
        Me.DataGridViewTextBoxColumn558.HeaderText = StringStore.Texts.HeaderText08()
        Me.DataGridViewTextBoxColumn558.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn558.Name = StringStore.Texts.DataGridViewTextBoxColumn558Name()
        Me.DataGridViewTextBoxColumn558.Width = 150
        '
        'DataGridViewCheckBoxColumn111
        '
        Me.DataGridViewCheckBoxColumn111.HeaderText = StringStore.Texts.HeaderText09()
        Me.DataGridViewCheckBoxColumn111.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn111.Name = StringStore.Texts.DataGridViewCheckBoxColumn111Name()
        Me.DataGridViewCheckBoxColumn111.Width = 50
        '
        'DataGridViewTextBoxColumn559
        '
        Me.DataGridViewTextBoxColumn559.HeaderText = StringStore.Texts.HeaderText10()
        Me.DataGridViewTextBoxColumn559.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn559.Name = StringStore.Texts.DataGridViewTextBoxColumn559Name()
        Me.DataGridViewTextBoxColumn559.Width = 150
        '
        'DataGridViewTextBoxColumn560
        '
        Me.DataGridViewTextBoxColumn560.HeaderText = StringStore.Texts.HeaderText11()
        Me.DataGridViewTextBoxColumn560.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn560.Name = StringStore.Texts.DataGridViewTextBoxColumn560Name()
        Me.DataGridViewTextBoxColumn560.Width = 150
        '
        'DataGridViewCheckBoxColumn112
        '
        Me.DataGridViewCheckBoxColumn112.HeaderText = StringStore.Texts.HeaderText12()
        Me.DataGridViewCheckBoxColumn112.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn112.Name = StringStore.Texts.DataGridViewCheckBoxColumn112Name()
        Me.DataGridViewCheckBoxColumn112.Width = 150
        '
        'DataGridViewTextBoxColumn561
        '
        Me.DataGridViewTextBoxColumn561.HeaderText = StringStore.Texts.HeaderText01()
        Me.DataGridViewTextBoxColumn561.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn561.Name = StringStore.Texts.DataGridViewTextBoxColumn561Name()
        Me.DataGridViewTextBoxColumn561.Width = 250
        '
        'DataGridViewTextBoxColumn562
        '
        Me.DataGridViewTextBoxColumn562.HeaderText = StringStore.Texts.HeaderText02()
        Me.DataGridViewTextBoxColumn562.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn562.Name = StringStore.Texts.DataGridViewTextBoxColumn562Name()
        Me.DataGridViewTextBoxColumn562.Width = 150
        '
        'DataGridViewTextBoxColumn563
        '
        Me.DataGridViewTextBoxColumn563.HeaderText = StringStore.Texts.HeaderText03()
        Me.DataGridViewTextBoxColumn563.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn563.Name = StringStore.Texts.DataGridViewTextBoxColumn563Name()
        Me.DataGridViewTextBoxColumn563.Width = 150
        '
        'DataGridViewTextBoxColumn564
        '
        Me.DataGridViewTextBoxColumn564.HeaderText = StringStore.Texts.HeaderText04()
        Me.DataGridViewTextBoxColumn564.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn564.Name = StringStore.Texts.DataGridViewTextBoxColumn564Name()
        Me.DataGridViewTextBoxColumn564.Width = 50
        '
        'DataGridViewTextBoxColumn565
        '
        Me.DataGridViewTextBoxColumn565.HeaderText = StringStore.Texts.HeaderText05()
        Me.DataGridViewTextBoxColumn565.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn565.Name = StringStore.Texts.DataGridViewTextBoxColumn565Name()
        Me.DataGridViewTextBoxColumn565.Width = 50
        '
        'DataGridViewTextBoxColumn566
        '
        Me.DataGridViewTextBoxColumn566.HeaderText = StringStore.Texts.HeaderText06()
        Me.DataGridViewTextBoxColumn566.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn566.Name = StringStore.Texts.DataGridViewTextBoxColumn566Name()
        Me.DataGridViewTextBoxColumn566.Width = 50
        '
        'DataGridViewTextBoxColumn567
        '
        Me.DataGridViewTextBoxColumn567.HeaderText = StringStore.Texts.HeaderText07()
        Me.DataGridViewTextBoxColumn567.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn567.Name = StringStore.Texts.DataGridViewTextBoxColumn567Name()
        Me.DataGridViewTextBoxColumn567.Width = 50
        '
        'DataGridViewTextBoxColumn568
        '
        Me.DataGridViewTextBoxColumn568.HeaderText = StringStore.Texts.HeaderText08()
        Me.DataGridViewTextBoxColumn568.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn568.Name = StringStore.Texts.DataGridViewTextBoxColumn568Name()
        Me.DataGridViewTextBoxColumn568.Width = 150
        '
        'DataGridViewCheckBoxColumn113
        '
        Me.DataGridViewCheckBoxColumn113.HeaderText = StringStore.Texts.HeaderText09()
        Me.DataGridViewCheckBoxColumn113.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn113.Name = StringStore.Texts.DataGridViewCheckBoxColumn113Name()
        Me.DataGridViewCheckBoxColumn113.Width = 50
        '
        'DataGridViewTextBoxColumn449
        '
        Me.DataGridViewTextBoxColumn449.HeaderText = StringStore.Texts.HeaderText10()
        Me.DataGridViewTextBoxColumn449.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn449.Name = StringStore.Texts.DataGridViewTextBoxColumn449Name()
        Me.DataGridViewTextBoxColumn449.Width = 150
        '
        'DataGridViewTextBoxColumn450
        '
        Me.DataGridViewTextBoxColumn450.HeaderText = StringStore.Texts.HeaderText11()
        Me.DataGridViewTextBoxColumn450.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn450.Name = StringStore.Texts.DataGridViewTextBoxColumn450Name()
        Me.DataGridViewTextBoxColumn450.Width = 150
        '
        'DataGridViewCheckBoxColumn90
        '
        Me.DataGridViewCheckBoxColumn90.HeaderText = StringStore.Texts.HeaderText12()
        Me.DataGridViewCheckBoxColumn90.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn90.Name = StringStore.Texts.DataGridViewCheckBoxColumn90Name()
        Me.DataGridViewCheckBoxColumn90.Width = 150
        '
        'DataGridViewTextBoxColumn451
        '
        Me.DataGridViewTextBoxColumn451.HeaderText = StringStore.Texts.HeaderText01()
        Me.DataGridViewTextBoxColumn451.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn451.Name = StringStore.Texts.DataGridViewTextBoxColumn451Name()
        Me.DataGridViewTextBoxColumn451.Width = 250
        '
        'DataGridViewTextBoxColumn452
        '
        Me.DataGridViewTextBoxColumn452.HeaderText = StringStore.Texts.HeaderText02()
        Me.DataGridViewTextBoxColumn452.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn452.Name = StringStore.Texts.DataGridViewTextBoxColumn452Name()
        Me.DataGridViewTextBoxColumn452.Width = 150
        '
        'DataGridViewTextBoxColumn453
        '
        Me.DataGridViewTextBoxColumn453.HeaderText = StringStore.Texts.HeaderText03()
        Me.DataGridViewTextBoxColumn453.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn453.Name = StringStore.Texts.DataGridViewTextBoxColumn453Name()
        Me.DataGridViewTextBoxColumn453.Width = 150
        '
        'DataGridViewTextBoxColumn454
        '
        Me.DataGridViewTextBoxColumn454.HeaderText = StringStore.Texts.HeaderText04()
        Me.DataGridViewTextBoxColumn454.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn454.Name = StringStore.Texts.DataGridViewTextBoxColumn454Name()
        Me.DataGridViewTextBoxColumn454.Width = 50
        '
        'DataGridViewTextBoxColumn455
        '
        Me.DataGridViewTextBoxColumn455.HeaderText = StringStore.Texts.HeaderText05()
        Me.DataGridViewTextBoxColumn455.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn455.Name = StringStore.Texts.DataGridViewTextBoxColumn455Name()
        Me.DataGridViewTextBoxColumn455.Width = 50
        '
        'DataGridViewTextBoxColumn456
        '
        Me.DataGridViewTextBoxColumn456.HeaderText = StringStore.Texts.HeaderText06()
        Me.DataGridViewTextBoxColumn456.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn456.Name = StringStore.Texts.DataGridViewTextBoxColumn456Name()
        Me.DataGridViewTextBoxColumn456.Width = 50
        '
        'DataGridViewTextBoxColumn457
        '
        Me.DataGridViewTextBoxColumn457.HeaderText = StringStore.Texts.HeaderText07()
        Me.DataGridViewTextBoxColumn457.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn457.Name = StringStore.Texts.DataGridViewTextBoxColumn457Name()
        Me.DataGridViewTextBoxColumn457.Width = 50
        '
        'DataGridViewTextBoxColumn458
        '
        Me.DataGridViewTextBoxColumn458.HeaderText = StringStore.Texts.HeaderText08()
        Me.DataGridViewTextBoxColumn458.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn458.Name = StringStore.Texts.DataGridViewTextBoxColumn458Name()
        Me.DataGridViewTextBoxColumn458.Width = 150
        '
        'DataGridViewCheckBoxColumn91
        '
        Me.DataGridViewCheckBoxColumn91.HeaderText = StringStore.Texts.HeaderText09()
        Me.DataGridViewCheckBoxColumn91.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn91.Name = StringStore.Texts.DataGridViewCheckBoxColumn91Name()
        Me.DataGridViewCheckBoxColumn91.Width = 50
        '
        'DataGridViewTextBoxColumn460
        '
        Me.DataGridViewTextBoxColumn460.HeaderText = StringStore.Texts.HeaderText10()
        Me.DataGridViewTextBoxColumn460.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn460.Name = StringStore.Texts.DataGridViewTextBoxColumn460Name()
        Me.DataGridViewTextBoxColumn460.Width = 150
        '
        'DataGridViewTextBoxColumn461
        '
        Me.DataGridViewTextBoxColumn461.HeaderText = StringStore.Texts.HeaderText11()
        Me.DataGridViewTextBoxColumn461.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn461.Name = StringStore.Texts.DataGridViewTextBoxColumn461Name()
        Me.DataGridViewTextBoxColumn461.Width = 150
        '
        'DataGridViewCheckBoxColumn92
        '
        Me.DataGridViewCheckBoxColumn92.HeaderText = StringStore.Texts.HeaderText12()
        Me.DataGridViewCheckBoxColumn92.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn92.Name = StringStore.Texts.DataGridViewCheckBoxColumn92Name()
        Me.DataGridViewCheckBoxColumn92.Width = 150
        '
        'DataGridViewTextBoxColumn462
        '
        Me.DataGridViewTextBoxColumn462.HeaderText = StringStore.Texts.HeaderText01()
        Me.DataGridViewTextBoxColumn462.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn462.Name = StringStore.Texts.DataGridViewTextBoxColumn462Name()
        Me.DataGridViewTextBoxColumn462.Width = 250
        '
        'DataGridViewTextBoxColumn463
        '
        Me.DataGridViewTextBoxColumn463.HeaderText = StringStore.Texts.HeaderText02()
        Me.DataGridViewTextBoxColumn463.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn463.Name = StringStore.Texts.DataGridViewTextBoxColumn463Name()
        Me.DataGridViewTextBoxColumn463.Width = 150
        '
        'DataGridViewTextBoxColumn464
        '
        Me.DataGridViewTextBoxColumn464.HeaderText = StringStore.Texts.HeaderText03()
        Me.DataGridViewTextBoxColumn464.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn464.Name = StringStore.Texts.DataGridViewTextBoxColumn464Name()
        Me.DataGridViewTextBoxColumn464.Width = 150
        '
        'DataGridViewTextBoxColumn465
        '
        Me.DataGridViewTextBoxColumn465.HeaderText = StringStore.Texts.HeaderText04()
        Me.DataGridViewTextBoxColumn465.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn465.Name = StringStore.Texts.DataGridViewTextBoxColumn465Name()
        Me.DataGridViewTextBoxColumn465.Width = 50
        '
        'DataGridViewTextBoxColumn466
        '
        Me.DataGridViewTextBoxColumn466.HeaderText = StringStore.Texts.HeaderText05()
        Me.DataGridViewTextBoxColumn466.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn466.Name = StringStore.Texts.DataGridViewTextBoxColumn466Name()
        Me.DataGridViewTextBoxColumn466.Width = 50
        '
        'DataGridViewTextBoxColumn467
        '
        Me.DataGridViewTextBoxColumn467.HeaderText = StringStore.Texts.HeaderText06()
        Me.DataGridViewTextBoxColumn467.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn467.Name = StringStore.Texts.DataGridViewTextBoxColumn467Name()
        Me.DataGridViewTextBoxColumn467.Width = 50
        '
        'DataGridViewTextBoxColumn468
        '
        Me.DataGridViewTextBoxColumn468.HeaderText = StringStore.Texts.HeaderText07()
        Me.DataGridViewTextBoxColumn468.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn468.Name = StringStore.Texts.DataGridViewTextBoxColumn468Name()
        Me.DataGridViewTextBoxColumn468.Width = 50
        '
        'DataGridViewTextBoxColumn469
        '
        Me.DataGridViewTextBoxColumn469.HeaderText = StringStore.Texts.HeaderText08()
        Me.DataGridViewTextBoxColumn469.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn469.Name = StringStore.Texts.DataGridViewTextBoxColumn469Name()
        Me.DataGridViewTextBoxColumn469.Width = 150
        '
        'DataGridViewCheckBoxColumn93
        '
        Me.DataGridViewCheckBoxColumn93.HeaderText = StringStore.Texts.HeaderText09()
        Me.DataGridViewCheckBoxColumn93.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn93.Name = StringStore.Texts.DataGridViewCheckBoxColumn93Name()
        Me.DataGridViewCheckBoxColumn93.Width = 50
        '
        'DataGridViewTextBoxColumn569
        '
        Me.DataGridViewTextBoxColumn569.HeaderText = StringStore.Texts.HeaderText10()
        Me.DataGridViewTextBoxColumn569.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn569.Name = StringStore.Texts.DataGridViewTextBoxColumn569Name()
        Me.DataGridViewTextBoxColumn569.Width = 150
        '
        'DataGridViewTextBoxColumn570
        '
        Me.DataGridViewTextBoxColumn570.HeaderText = StringStore.Texts.HeaderText11()
        Me.DataGridViewTextBoxColumn570.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn570.Name = StringStore.Texts.DataGridViewTextBoxColumn570Name()
        Me.DataGridViewTextBoxColumn570.Width = 150
        '
        'DataGridViewCheckBoxColumn114
        '
        Me.DataGridViewCheckBoxColumn114.HeaderText = StringStore.Texts.HeaderText12()
        Me.DataGridViewCheckBoxColumn114.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn114.Name = StringStore.Texts.DataGridViewCheckBoxColumn114Name()
        Me.DataGridViewCheckBoxColumn114.Width = 150
        '
        'DataGridViewTextBoxColumn571
        '
        Me.DataGridViewTextBoxColumn571.HeaderText = StringStore.Texts.HeaderText01()
        Me.DataGridViewTextBoxColumn571.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn571.Name = StringStore.Texts.DataGridViewTextBoxColumn571Name()
        Me.DataGridViewTextBoxColumn571.Width = 250
        '
        'DataGridViewTextBoxColumn572
        '
        Me.DataGridViewTextBoxColumn572.HeaderText = StringStore.Texts.HeaderText02()
        Me.DataGridViewTextBoxColumn572.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn572.Name = StringStore.Texts.DataGridViewTextBoxColumn572Name()
        Me.DataGridViewTextBoxColumn572.Width = 150
        '
        'DataGridViewTextBoxColumn573
        '
        Me.DataGridViewTextBoxColumn573.HeaderText = StringStore.Texts.HeaderText03()
        Me.DataGridViewTextBoxColumn573.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn573.Name = StringStore.Texts.DataGridViewTextBoxColumn573Name()
        Me.DataGridViewTextBoxColumn573.Width = 150
        '
        'DataGridViewTextBoxColumn574
        '
        Me.DataGridViewTextBoxColumn574.HeaderText = StringStore.Texts.HeaderText04()
        Me.DataGridViewTextBoxColumn574.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn574.Name = StringStore.Texts.DataGridViewTextBoxColumn574Name()
        Me.DataGridViewTextBoxColumn574.Width = 50
        '
        'DataGridViewTextBoxColumn575
        '
        Me.DataGridViewTextBoxColumn575.HeaderText = StringStore.Texts.HeaderText05()
        Me.DataGridViewTextBoxColumn575.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn575.Name = StringStore.Texts.DataGridViewTextBoxColumn575Name()
        Me.DataGridViewTextBoxColumn575.Width = 50
        '
        'DataGridViewTextBoxColumn576
        '
        Me.DataGridViewTextBoxColumn576.HeaderText = StringStore.Texts.HeaderText06()
        Me.DataGridViewTextBoxColumn576.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn576.Name = StringStore.Texts.DataGridViewTextBoxColumn576Name()
        Me.DataGridViewTextBoxColumn576.Width = 50
        '
        'DataGridViewTextBoxColumn577
        '
        Me.DataGridViewTextBoxColumn577.HeaderText = StringStore.Texts.HeaderText07()
        Me.DataGridViewTextBoxColumn577.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn577.Name = StringStore.Texts.DataGridViewTextBoxColumn577Name()
        Me.DataGridViewTextBoxColumn577.Width = 50
        '
        'DataGridViewTextBoxColumn578
        '
        Me.DataGridViewTextBoxColumn578.HeaderText = StringStore.Texts.HeaderText08()
        Me.DataGridViewTextBoxColumn578.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn578.Name = StringStore.Texts.DataGridViewTextBoxColumn578Name()
        Me.DataGridViewTextBoxColumn578.Width = 150
        '
        'DataGridViewCheckBoxColumn115
        '
        Me.DataGridViewCheckBoxColumn115.HeaderText = StringStore.Texts.HeaderText09()
        Me.DataGridViewCheckBoxColumn115.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn115.Name = StringStore.Texts.DataGridViewCheckBoxColumn115Name()
        Me.DataGridViewCheckBoxColumn115.Width = 50
        '
        'DataGridViewTextBoxColumn583
        '
        Me.DataGridViewTextBoxColumn583.HeaderText = StringStore.Texts.HeaderText03()
        Me.DataGridViewTextBoxColumn583.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn583.Name = StringStore.Texts.DataGridViewTextBoxColumn583Name()
        Me.DataGridViewTextBoxColumn583.Width = 150
        '
        'DataGridViewTextBoxColumn584
        '
        Me.DataGridViewTextBoxColumn584.HeaderText = StringStore.Texts.HeaderText04()
        Me.DataGridViewTextBoxColumn584.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn584.Name = StringStore.Texts.DataGridViewTextBoxColumn584Name()
        Me.DataGridViewTextBoxColumn584.Width = 50
        '
        'DataGridViewTextBoxColumn585
        '
        Me.DataGridViewTextBoxColumn585.HeaderText = StringStore.Texts.HeaderText05()
        Me.DataGridViewTextBoxColumn585.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn585.Name = StringStore.Texts.DataGridViewTextBoxColumn585Name()
        Me.DataGridViewTextBoxColumn585.Width = 50
        '
        'DataGridViewTextBoxColumn586
        '
        Me.DataGridViewTextBoxColumn586.HeaderText = StringStore.Texts.HeaderText06()
        Me.DataGridViewTextBoxColumn586.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn586.Name = StringStore.Texts.DataGridViewTextBoxColumn586Name()
        Me.DataGridViewTextBoxColumn586.Width = 50
        '
        'DataGridViewTextBoxColumn587
        '
        Me.DataGridViewTextBoxColumn587.HeaderText = StringStore.Texts.HeaderText07()
        Me.DataGridViewTextBoxColumn587.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn587.Name = StringStore.Texts.DataGridViewTextBoxColumn587Name()
        Me.DataGridViewTextBoxColumn587.Width = 50
        '
        'DataGridViewTextBoxColumn588
        '
        Me.DataGridViewTextBoxColumn588.HeaderText = StringStore.Texts.HeaderText08()
        Me.DataGridViewTextBoxColumn588.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn588.Name = StringStore.Texts.DataGridViewTextBoxColumn588Name()
        Me.DataGridViewTextBoxColumn588.Width = 150
        '
        'DataGridViewCheckBoxColumn117
        '
        Me.DataGridViewCheckBoxColumn117.HeaderText = StringStore.Texts.HeaderText09()
        Me.DataGridViewCheckBoxColumn117.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn117.Name = StringStore.Texts.DataGridViewCheckBoxColumn117Name()
        Me.DataGridViewCheckBoxColumn117.Width = 50
        '
        'DataGridViewTextBoxColumn589
        '
        Me.DataGridViewTextBoxColumn589.HeaderText = StringStore.Texts.HeaderText13()
        Me.DataGridViewTextBoxColumn589.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn589.Name = StringStore.Texts.DataGridViewTextBoxColumn589Name()
        Me.DataGridViewTextBoxColumn589.Width = 150
        '
        'DataGridViewTextBoxColumn590
        '
        Me.DataGridViewTextBoxColumn590.HeaderText = StringStore.Texts.HeaderText14()
        Me.DataGridViewTextBoxColumn590.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn590.Name = StringStore.Texts.DataGridViewTextBoxColumn590Name()
        Me.DataGridViewTextBoxColumn590.Width = 150
        '
        'DataGridViewTextBoxColumn591
        '
        Me.DataGridViewTextBoxColumn591.HeaderText = StringStore.Texts.HeaderText15()
        Me.DataGridViewTextBoxColumn591.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn591.Name = StringStore.Texts.DataGridViewTextBoxColumn591Name()
        Me.DataGridViewTextBoxColumn591.Width = 150
        '
        'DataGridViewTextBoxColumn592
        '
        Me.DataGridViewTextBoxColumn592.HeaderText = StringStore.Texts.HeaderText08()
        Me.DataGridViewTextBoxColumn592.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn592.Name = StringStore.Texts.DataGridViewTextBoxColumn592Name()
        Me.DataGridViewTextBoxColumn592.Width = 150
        '
        'DataGridViewCheckBoxColumn118
        '
        Me.DataGridViewCheckBoxColumn118.HeaderText = StringStore.Texts.HeaderText12()
        Me.DataGridViewCheckBoxColumn118.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn118.Name = StringStore.Texts.DataGridViewCheckBoxColumn118Name()
        Me.DataGridViewCheckBoxColumn118.Width = 150
        '
        'DataGridViewTextBoxColumn593
        '
        Me.DataGridViewTextBoxColumn593.HeaderText = StringStore.Texts.HeaderText03()
        Me.DataGridViewTextBoxColumn593.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn593.Name = StringStore.Texts.DataGridViewTextBoxColumn593Name()
        Me.DataGridViewTextBoxColumn593.Width = 150
        '
        'DataGridViewTextBoxColumn594
        '
        Me.DataGridViewTextBoxColumn594.HeaderText = StringStore.Texts.HeaderText04()
        Me.DataGridViewTextBoxColumn594.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn594.Name = StringStore.Texts.DataGridViewTextBoxColumn594Name()
        Me.DataGridViewTextBoxColumn594.Width = 50
        '
        'DataGridViewTextBoxColumn595
        '
        Me.DataGridViewTextBoxColumn595.HeaderText = StringStore.Texts.HeaderText05()
        Me.DataGridViewTextBoxColumn595.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn595.Name = StringStore.Texts.DataGridViewTextBoxColumn595Name()
        Me.DataGridViewTextBoxColumn595.Width = 50
        '
        'DataGridViewTextBoxColumn596
        '
        Me.DataGridViewTextBoxColumn596.HeaderText = StringStore.Texts.HeaderText06()
        Me.DataGridViewTextBoxColumn596.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn596.Name = StringStore.Texts.DataGridViewTextBoxColumn596Name()
        Me.DataGridViewTextBoxColumn596.Width = 50
        '
        'DataGridViewTextBoxColumn597
        '
        Me.DataGridViewTextBoxColumn597.HeaderText = StringStore.Texts.HeaderText07()
        Me.DataGridViewTextBoxColumn597.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn597.Name = StringStore.Texts.DataGridViewTextBoxColumn597Name()
        Me.DataGridViewTextBoxColumn597.Width = 50
        '
        'DataGridViewTextBoxColumn598
        '
        Me.DataGridViewTextBoxColumn598.HeaderText = StringStore.Texts.HeaderText08()
        Me.DataGridViewTextBoxColumn598.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn598.Name = StringStore.Texts.DataGridViewTextBoxColumn598Name()
        Me.DataGridViewTextBoxColumn598.Width = 150
        '
        'DataGridViewCheckBoxColumn119
        '
        Me.DataGridViewCheckBoxColumn119.HeaderText = StringStore.Texts.HeaderText09()
        Me.DataGridViewCheckBoxColumn119.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn119.Name = StringStore.Texts.DataGridViewCheckBoxColumn119Name()
        Me.DataGridViewCheckBoxColumn119.Width = 50
        '
        'DataGridViewTextBoxColumn599
        '
        Me.DataGridViewTextBoxColumn599.HeaderText = StringStore.Texts.HeaderText13()
        Me.DataGridViewTextBoxColumn599.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn599.Name = StringStore.Texts.DataGridViewTextBoxColumn599Name()
        Me.DataGridViewTextBoxColumn599.Width = 150
        '
        'DataGridViewTextBoxColumn600
        '
        Me.DataGridViewTextBoxColumn600.HeaderText = StringStore.Texts.HeaderText14()
        Me.DataGridViewTextBoxColumn600.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn600.Name = StringStore.Texts.DataGridViewTextBoxColumn600Name()
        Me.DataGridViewTextBoxColumn600.Width = 150
        '
        'DataGridViewTextBoxColumn601
        '
        Me.DataGridViewTextBoxColumn601.HeaderText = StringStore.Texts.HeaderText15()
        Me.DataGridViewTextBoxColumn601.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn601.Name = StringStore.Texts.DataGridViewTextBoxColumn601Name()
        Me.DataGridViewTextBoxColumn601.Width = 150
        '
        'DataGridViewTextBoxColumn602
        '
        Me.DataGridViewTextBoxColumn602.HeaderText = StringStore.Texts.HeaderText08()
        Me.DataGridViewTextBoxColumn602.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn602.Name = StringStore.Texts.DataGridViewTextBoxColumn602Name()
        Me.DataGridViewTextBoxColumn602.Width = 150
        '
        'DataGridViewCheckBoxColumn120
        '
        Me.DataGridViewCheckBoxColumn120.HeaderText = StringStore.Texts.HeaderText12()
        Me.DataGridViewCheckBoxColumn120.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn120.Name = StringStore.Texts.DataGridViewCheckBoxColumn120Name()
        Me.DataGridViewCheckBoxColumn120.Width = 150
        '
        'DataGridViewTextBoxColumn603
        '
        Me.DataGridViewTextBoxColumn603.HeaderText = StringStore.Texts.HeaderText03()
        Me.DataGridViewTextBoxColumn603.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn603.Name = StringStore.Texts.DataGridViewTextBoxColumn603Name()
        Me.DataGridViewTextBoxColumn603.Width = 150
        '
        'DataGridViewTextBoxColumn604
        '
        Me.DataGridViewTextBoxColumn604.HeaderText = StringStore.Texts.HeaderText04()
        Me.DataGridViewTextBoxColumn604.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn604.Name = StringStore.Texts.DataGridViewTextBoxColumn604Name()
        Me.DataGridViewTextBoxColumn604.Width = 50
        '
        'DataGridViewTextBoxColumn605
        '
        Me.DataGridViewTextBoxColumn605.HeaderText = StringStore.Texts.HeaderText05()
        Me.DataGridViewTextBoxColumn605.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn605.Name = StringStore.Texts.DataGridViewTextBoxColumn605Name()
        Me.DataGridViewTextBoxColumn605.Width = 50
        '
        'DataGridViewTextBoxColumn606
        '
        Me.DataGridViewTextBoxColumn606.HeaderText = StringStore.Texts.HeaderText06()
        Me.DataGridViewTextBoxColumn606.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn606.Name = StringStore.Texts.DataGridViewTextBoxColumn606Name()
        Me.DataGridViewTextBoxColumn606.Width = 50
        '
        'DataGridViewTextBoxColumn607
        '
        Me.DataGridViewTextBoxColumn607.HeaderText = StringStore.Texts.HeaderText07()
        Me.DataGridViewTextBoxColumn607.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn607.Name = StringStore.Texts.DataGridViewTextBoxColumn607Name()
        Me.DataGridViewTextBoxColumn607.Width = 50
        '
        'DataGridViewTextBoxColumn608
        '
        Me.DataGridViewTextBoxColumn608.HeaderText = StringStore.Texts.HeaderText08()
        Me.DataGridViewTextBoxColumn608.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn608.Name = StringStore.Texts.DataGridViewTextBoxColumn608Name()
        Me.DataGridViewTextBoxColumn608.Width = 150
        '
        'DataGridViewCheckBoxColumn121
        '
        Me.DataGridViewCheckBoxColumn121.HeaderText = StringStore.Texts.HeaderText09()
        Me.DataGridViewCheckBoxColumn121.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn121.Name = StringStore.Texts.DataGridViewCheckBoxColumn121Name()
        Me.DataGridViewCheckBoxColumn121.Width = 50
        '
        'DataGridViewTextBoxColumn609
        '
        Me.DataGridViewTextBoxColumn609.HeaderText = StringStore.Texts.HeaderText13()
        Me.DataGridViewTextBoxColumn609.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn609.Name = StringStore.Texts.DataGridViewTextBoxColumn609Name()
        Me.DataGridViewTextBoxColumn609.Width = 150
        '
        'DataGridViewTextBoxColumn610
        '
        Me.DataGridViewTextBoxColumn610.HeaderText = StringStore.Texts.HeaderText14()
        Me.DataGridViewTextBoxColumn610.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn610.Name = StringStore.Texts.DataGridViewTextBoxColumn610Name()
        Me.DataGridViewTextBoxColumn610.Width = 150
        '
        'DataGridViewTextBoxColumn611
        '
        Me.DataGridViewTextBoxColumn611.HeaderText = StringStore.Texts.HeaderText15()
        Me.DataGridViewTextBoxColumn611.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn611.Name = StringStore.Texts.DataGridViewTextBoxColumn611Name()
        Me.DataGridViewTextBoxColumn611.Width = 150
        '
        'DataGridViewTextBoxColumn612
        '
        Me.DataGridViewTextBoxColumn612.HeaderText = StringStore.Texts.HeaderText08()
        Me.DataGridViewTextBoxColumn612.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn612.Name = StringStore.Texts.DataGridViewTextBoxColumn612Name()
        Me.DataGridViewTextBoxColumn612.Width = 150
        '
        'DataGridViewCheckBoxColumn122
        '
        Me.DataGridViewCheckBoxColumn122.HeaderText = StringStore.Texts.HeaderText12()
        Me.DataGridViewCheckBoxColumn122.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn122.Name = StringStore.Texts.DataGridViewCheckBoxColumn122Name()
        Me.DataGridViewCheckBoxColumn122.Width = 150
        '
        'DataGridViewTextBoxColumn613
        '
        Me.DataGridViewTextBoxColumn613.HeaderText = StringStore.Texts.HeaderText03()
        Me.DataGridViewTextBoxColumn613.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn613.Name = StringStore.Texts.DataGridViewTextBoxColumn613Name()
        Me.DataGridViewTextBoxColumn613.Width = 150
        '
        'DataGridViewTextBoxColumn614
        '
        Me.DataGridViewTextBoxColumn614.HeaderText = StringStore.Texts.HeaderText04()
        Me.DataGridViewTextBoxColumn614.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn614.Name = StringStore.Texts.DataGridViewTextBoxColumn614Name()
        Me.DataGridViewTextBoxColumn614.Width = 50
        '
        'DataGridViewTextBoxColumn615
        '
        Me.DataGridViewTextBoxColumn615.HeaderText = StringStore.Texts.HeaderText05()
        Me.DataGridViewTextBoxColumn615.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn615.Name = StringStore.Texts.DataGridViewTextBoxColumn615Name()
        Me.DataGridViewTextBoxColumn615.Width = 50
        '
        'DataGridViewTextBoxColumn616
        '
        Me.DataGridViewTextBoxColumn616.HeaderText = StringStore.Texts.HeaderText06()
        Me.DataGridViewTextBoxColumn616.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn616.Name = StringStore.Texts.DataGridViewTextBoxColumn616Name()
        Me.DataGridViewTextBoxColumn616.Width = 50
        '
        'DataGridViewTextBoxColumn617
        '
        Me.DataGridViewTextBoxColumn617.HeaderText = StringStore.Texts.HeaderText07()
        Me.DataGridViewTextBoxColumn617.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn617.Name = StringStore.Texts.DataGridViewTextBoxColumn617Name()
        Me.DataGridViewTextBoxColumn617.Width = 50
        '
        'DataGridViewTextBoxColumn618
        '
        Me.DataGridViewTextBoxColumn618.HeaderText = StringStore.Texts.HeaderText08()
        Me.DataGridViewTextBoxColumn618.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn618.Name = StringStore.Texts.DataGridViewTextBoxColumn618Name()
        Me.DataGridViewTextBoxColumn618.Width = 150
        '
        'DataGridViewCheckBoxColumn123
        '
        Me.DataGridViewCheckBoxColumn123.HeaderText = StringStore.Texts.HeaderText09()
        Me.DataGridViewCheckBoxColumn123.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn123.Name = StringStore.Texts.DataGridViewCheckBoxColumn123Name()
        Me.DataGridViewCheckBoxColumn123.Width = 50
        '
        'DataGridViewTextBoxColumn619
        '
        Me.DataGridViewTextBoxColumn619.HeaderText = StringStore.Texts.HeaderText13()
        Me.DataGridViewTextBoxColumn619.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn619.Name = StringStore.Texts.DataGridViewTextBoxColumn619Name()
        Me.DataGridViewTextBoxColumn619.Width = 150
        '
        'DataGridViewTextBoxColumn620
        '
        Me.DataGridViewTextBoxColumn620.HeaderText = StringStore.Texts.HeaderText14()
        Me.DataGridViewTextBoxColumn620.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn620.Name = StringStore.Texts.DataGridViewTextBoxColumn620Name()
        Me.DataGridViewTextBoxColumn620.Width = 150
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = StringStore.Texts.HeaderText13()
        Me.DataGridViewTextBoxColumn1.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn1.Name = StringStore.Texts.DataGridViewTextBoxColumn1Name()
        Me.DataGridViewTextBoxColumn1.Width = 150
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = StringStore.Texts.HeaderText10()
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2.Name = StringStore.Texts.DataGridViewTextBoxColumn2Name()
        Me.DataGridViewTextBoxColumn2.Width = 150
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = StringStore.Texts.HeaderText11()
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn3.Name = StringStore.Texts.DataGridViewTextBoxColumn3Name()
        Me.DataGridViewTextBoxColumn3.Width = 150
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.HeaderText = StringStore.Texts.HeaderText16()
        Me.DataGridViewCheckBoxColumn1.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn1.Name = StringStore.Texts.DataGridViewCheckBoxColumn1Name()
        Me.DataGridViewCheckBoxColumn1.Width = 150
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.HeaderText = StringStore.Texts.HeaderText10()
        Me.DataGridViewTextBoxColumn12.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn12.Name = StringStore.Texts.DataGridViewTextBoxColumn12Name()
        Me.DataGridViewTextBoxColumn12.Width = 150
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.HeaderText = StringStore.Texts.HeaderText11()
        Me.DataGridViewTextBoxColumn13.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn13.Name = StringStore.Texts.DataGridViewTextBoxColumn13Name()
        Me.DataGridViewTextBoxColumn13.Width = 150
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.HeaderText = StringStore.Texts.HeaderText12()
        Me.DataGridViewCheckBoxColumn3.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn3.Name = StringStore.Texts.DataGridViewCheckBoxColumn3Name()
        Me.DataGridViewCheckBoxColumn3.Width = 150
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.HeaderText = StringStore.Texts.HeaderText01()
        Me.DataGridViewTextBoxColumn14.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn14.Name = StringStore.Texts.DataGridViewTextBoxColumn14Name()
        Me.DataGridViewTextBoxColumn14.Width = 250
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.HeaderText = StringStore.Texts.HeaderText02()
        Me.DataGridViewTextBoxColumn15.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn15.Name = StringStore.Texts.DataGridViewTextBoxColumn15Name()
        Me.DataGridViewTextBoxColumn15.Width = 150
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.HeaderText = StringStore.Texts.HeaderText03()
        Me.DataGridViewTextBoxColumn23.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn23.Name = StringStore.Texts.DataGridViewTextBoxColumn23Name()
        Me.DataGridViewTextBoxColumn23.Width = 150
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.HeaderText = StringStore.Texts.HeaderText04()
        Me.DataGridViewTextBoxColumn24.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn24.Name = StringStore.Texts.DataGridViewTextBoxColumn24Name()
        Me.DataGridViewTextBoxColumn24.Width = 50
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.HeaderText = StringStore.Texts.HeaderText05()
        Me.DataGridViewTextBoxColumn25.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn25.Name = StringStore.Texts.DataGridViewTextBoxColumn25Name()
        Me.DataGridViewTextBoxColumn25.Width = 50
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.HeaderText = StringStore.Texts.HeaderText06()
        Me.DataGridViewTextBoxColumn26.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn26.Name = StringStore.Texts.DataGridViewTextBoxColumn26Name()
        Me.DataGridViewTextBoxColumn26.Width = 50
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.HeaderText = StringStore.Texts.HeaderText07()
        Me.DataGridViewTextBoxColumn27.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn27.Name = StringStore.Texts.DataGridViewTextBoxColumn27Name()
        Me.DataGridViewTextBoxColumn27.Width = 50
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.HeaderText = StringStore.Texts.HeaderText08()
        Me.DataGridViewTextBoxColumn28.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn28.Name = StringStore.Texts.DataGridViewTextBoxColumn28Name()
        Me.DataGridViewTextBoxColumn28.Width = 150
        '
        'DataGridViewCheckBoxColumn5
        '
        Me.DataGridViewCheckBoxColumn5.HeaderText = StringStore.Texts.HeaderText09()
        Me.DataGridViewCheckBoxColumn5.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn5.Name = StringStore.Texts.DataGridViewCheckBoxColumn5Name()
        Me.DataGridViewCheckBoxColumn5.Width = 50
        '
        'DataGridViewTextBoxColumn579
        '
        Me.DataGridViewTextBoxColumn579.HeaderText = StringStore.Texts.HeaderText13()
        Me.DataGridViewTextBoxColumn579.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn579.Name = StringStore.Texts.DataGridViewTextBoxColumn579Name()
        Me.DataGridViewTextBoxColumn579.Width = 150
        '
        'DataGridViewTextBoxColumn580
        '
        Me.DataGridViewTextBoxColumn580.HeaderText = StringStore.Texts.HeaderText14()
        Me.DataGridViewTextBoxColumn580.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn580.Name = StringStore.Texts.DataGridViewTextBoxColumn580Name()
        Me.DataGridViewTextBoxColumn580.Width = 150
        '
        'DataGridViewTextBoxColumn581
        '
        Me.DataGridViewTextBoxColumn581.HeaderText = StringStore.Texts.HeaderText15()
        Me.DataGridViewTextBoxColumn581.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn581.Name = StringStore.Texts.DataGridViewTextBoxColumn581Name()
        Me.DataGridViewTextBoxColumn581.Width = 150
        '
        'DataGridViewTextBoxColumn582
        '
        Me.DataGridViewTextBoxColumn582.HeaderText = StringStore.Texts.HeaderText08()
        Me.DataGridViewTextBoxColumn582.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn582.Name = StringStore.Texts.DataGridViewTextBoxColumn582Name()
        Me.DataGridViewTextBoxColumn582.Width = 150
        '
        'DataGridViewCheckBoxColumn116
        '
        Me.DataGridViewCheckBoxColumn116.HeaderText = StringStore.Texts.HeaderText12()
        Me.DataGridViewCheckBoxColumn116.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn116.Name = StringStore.Texts.DataGridViewCheckBoxColumn116Name()
        Me.DataGridViewCheckBoxColumn116.Width = 150
        '
        'DataGridViewTextBoxColumn621
        '
        Me.DataGridViewTextBoxColumn621.HeaderText = StringStore.Texts.HeaderText03()
        Me.DataGridViewTextBoxColumn621.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn621.Name = StringStore.Texts.DataGridViewTextBoxColumn621Name()
        Me.DataGridViewTextBoxColumn621.Width = 150
        '
        'DataGridViewTextBoxColumn622
        '
        Me.DataGridViewTextBoxColumn622.HeaderText = StringStore.Texts.HeaderText08()
        Me.DataGridViewTextBoxColumn622.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn622.Name = StringStore.Texts.DataGridViewTextBoxColumn622Name()
        Me.DataGridViewTextBoxColumn622.Width = 150
        '
        'DataGridViewCheckBoxColumn124
        '
        Me.DataGridViewCheckBoxColumn124.HeaderText = StringStore.Texts.HeaderText09()
        Me.DataGridViewCheckBoxColumn124.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn124.Name = StringStore.Texts.DataGridViewCheckBoxColumn124Name()
        Me.DataGridViewCheckBoxColumn124.Width = 150
        '
        'DataGridViewTextBoxColumn623
        '
        Me.DataGridViewTextBoxColumn623.HeaderText = StringStore.Texts.HeaderText13()
        Me.DataGridViewTextBoxColumn623.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn623.Name = StringStore.Texts.DataGridViewTextBoxColumn623Name()
        Me.DataGridViewTextBoxColumn623.Width = 150
        '
        'DataGridViewTextBoxColumn632
        '
        Me.DataGridViewTextBoxColumn632.HeaderText = StringStore.Texts.HeaderText07()
        Me.DataGridViewTextBoxColumn632.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn632.Name = StringStore.Texts.DataGridViewTextBoxColumn632Name()
        Me.DataGridViewTextBoxColumn632.Width = 50
        '
        'DataGridViewTextBoxColumn633
        '
        Me.DataGridViewTextBoxColumn633.HeaderText = StringStore.Texts.HeaderText08()
        Me.DataGridViewTextBoxColumn633.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn633.Name = StringStore.Texts.DataGridViewTextBoxColumn633Name()
        Me.DataGridViewTextBoxColumn633.Width = 150
        '
        'DataGridViewCheckBoxColumn126
        '
        Me.DataGridViewCheckBoxColumn126.HeaderText = StringStore.Texts.HeaderText09()
        Me.DataGridViewCheckBoxColumn126.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn126.Name = StringStore.Texts.DataGridViewCheckBoxColumn126Name()
        Me.DataGridViewCheckBoxColumn126.Width = 50
        '
        'DataGridViewTextBoxColumn634
        '
        Me.DataGridViewTextBoxColumn634.HeaderText = StringStore.Texts.HeaderText13()
        Me.DataGridViewTextBoxColumn634.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn634.Name = StringStore.Texts.DataGridViewTextBoxColumn634Name()
        Me.DataGridViewTextBoxColumn634.Width = 150
        '
        'DataGridViewTextBoxColumn635
        '
        Me.DataGridViewTextBoxColumn635.HeaderText = StringStore.Texts.HeaderText14()
        Me.DataGridViewTextBoxColumn635.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn635.Name = StringStore.Texts.DataGridViewTextBoxColumn635Name()
        Me.DataGridViewTextBoxColumn635.Width = 150
        '
        'DataGridViewTextBoxColumn636
        '
        Me.DataGridViewTextBoxColumn636.HeaderText = StringStore.Texts.HeaderText15()
        Me.DataGridViewTextBoxColumn636.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn636.Name = StringStore.Texts.DataGridViewTextBoxColumn636Name()
        Me.DataGridViewTextBoxColumn636.Width = 150
        '
        'DataGridViewTextBoxColumn637
        '
        Me.DataGridViewTextBoxColumn637.HeaderText = StringStore.Texts.HeaderText08()
        Me.DataGridViewTextBoxColumn637.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn637.Name = StringStore.Texts.DataGridViewTextBoxColumn637Name()
        Me.DataGridViewTextBoxColumn637.Width = 150
        '
        'DataGridViewCheckBoxColumn127
        '
        Me.DataGridViewCheckBoxColumn127.HeaderText = StringStore.Texts.HeaderText12()
        Me.DataGridViewCheckBoxColumn127.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn127.Name = StringStore.Texts.DataGridViewCheckBoxColumn127Name()
        Me.DataGridViewCheckBoxColumn127.Width = 150
        '
        'DataGridViewCheckBoxColumn128
        '
        Me.DataGridViewCheckBoxColumn128.HeaderText = StringStore.Texts.HeaderText12()
        Me.DataGridViewCheckBoxColumn128.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn128.Name = StringStore.Texts.DataGridViewCheckBoxColumn128Name()
        Me.DataGridViewCheckBoxColumn128.Width = 150
        '
        'DataGridViewTextBoxColumn638
        '
        Me.DataGridViewTextBoxColumn638.HeaderText = StringStore.Texts.HeaderText04()
        Me.DataGridViewTextBoxColumn638.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn638.Name = StringStore.Texts.DataGridViewTextBoxColumn638Name()
        Me.DataGridViewTextBoxColumn638.Width = 50
        '
        'DataGridViewTextBoxColumn639
        '
        Me.DataGridViewTextBoxColumn639.HeaderText = StringStore.Texts.HeaderText05()
        Me.DataGridViewTextBoxColumn639.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn639.Name = StringStore.Texts.DataGridViewTextBoxColumn639Name()
        Me.DataGridViewTextBoxColumn639.Width = 50
        '
        'DataGridViewTextBoxColumn640
        '
        Me.DataGridViewTextBoxColumn640.HeaderText = StringStore.Texts.HeaderText06()
        Me.DataGridViewTextBoxColumn640.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn640.Name = StringStore.Texts.DataGridViewTextBoxColumn640Name()
        Me.DataGridViewTextBoxColumn640.Width = 50
        '
        'DataGridViewTextBoxColumn641
        '
        Me.DataGridViewTextBoxColumn641.HeaderText = StringStore.Texts.HeaderText07()
        Me.DataGridViewTextBoxColumn641.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn641.Name = StringStore.Texts.DataGridViewTextBoxColumn641Name()
        Me.DataGridViewTextBoxColumn641.Width = 50
        '
        'DataGridViewTextBoxColumn642
        '
        Me.DataGridViewTextBoxColumn642.HeaderText = StringStore.Texts.HeaderText08()
        Me.DataGridViewTextBoxColumn642.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn642.Name = StringStore.Texts.DataGridViewTextBoxColumn642Name()
        Me.DataGridViewTextBoxColumn642.Width = 150
        '
        'DataGridViewCheckBoxColumn129
        '
        Me.DataGridViewCheckBoxColumn129.HeaderText = StringStore.Texts.HeaderText09()
        Me.DataGridViewCheckBoxColumn129.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn129.Name = StringStore.Texts.DataGridViewCheckBoxColumn129Name()
        Me.DataGridViewCheckBoxColumn129.Width = 50
        '
        'DataGridViewTextBoxColumn643
        '
        Me.DataGridViewTextBoxColumn643.HeaderText = StringStore.Texts.HeaderText13()
        Me.DataGridViewTextBoxColumn643.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn643.Name = StringStore.Texts.DataGridViewTextBoxColumn643Name()
        Me.DataGridViewTextBoxColumn643.Width = 150
        '
        'DataGridViewTextBoxColumn644
        '
        Me.DataGridViewTextBoxColumn644.HeaderText = StringStore.Texts.HeaderText14()
        Me.DataGridViewTextBoxColumn644.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn644.Name = StringStore.Texts.DataGridViewTextBoxColumn644Name()
        Me.DataGridViewTextBoxColumn644.Width = 150
        '
        'DataGridViewTextBoxColumn645
        '
        Me.DataGridViewTextBoxColumn645.HeaderText = StringStore.Texts.HeaderText15()
        Me.DataGridViewTextBoxColumn645.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn645.Name = StringStore.Texts.DataGridViewTextBoxColumn645Name()
        Me.DataGridViewTextBoxColumn645.Width = 150
        '
        'DataGridViewTextBoxColumn646
        '
        Me.DataGridViewTextBoxColumn646.HeaderText = StringStore.Texts.HeaderText08()
        Me.DataGridViewTextBoxColumn646.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn646.Name = StringStore.Texts.DataGridViewTextBoxColumn646Name()
        Me.DataGridViewTextBoxColumn646.Width = 150
        '
        'DataGridViewCheckBoxColumn131
        '
        Me.DataGridViewCheckBoxColumn131.HeaderText = StringStore.Texts.HeaderText12()
        Me.DataGridViewCheckBoxColumn131.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn131.Name = StringStore.Texts.DataGridViewCheckBoxColumn131Name()
        Me.DataGridViewCheckBoxColumn131.Width = 150
        '
        'ProggressBar
        '
        Me.ProggressBar.Enabled = True
        Me.ProggressBar.Interval = 10000
        '
        'DataGridViewTextBoxColumn656
        '
        Me.DataGridViewTextBoxColumn656.HeaderText = StringStore.Texts.HeaderText03()
        Me.DataGridViewTextBoxColumn656.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn656.Name = StringStore.Texts.DataGridViewTextBoxColumn656Name()
        Me.DataGridViewTextBoxColumn656.Width = 150
        '
        'DataGridViewTextBoxColumn657
        '
        Me.DataGridViewTextBoxColumn657.HeaderText = StringStore.Texts.HeaderText04()
        Me.DataGridViewTextBoxColumn657.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn657.Name = StringStore.Texts.DataGridViewTextBoxColumn657Name()
        Me.DataGridViewTextBoxColumn657.Width = 50
        '
        'DataGridViewTextBoxColumn658
        '
        Me.DataGridViewTextBoxColumn658.HeaderText = StringStore.Texts.HeaderText05()
        Me.DataGridViewTextBoxColumn658.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn658.Name = StringStore.Texts.DataGridViewTextBoxColumn658Name()
        Me.DataGridViewTextBoxColumn658.Width = 50
        '
        'DataGridViewTextBoxColumn659
        '
        Me.DataGridViewTextBoxColumn659.HeaderText = StringStore.Texts.HeaderText06()
        Me.DataGridViewTextBoxColumn659.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn659.Name = StringStore.Texts.DataGridViewTextBoxColumn659Name()
        Me.DataGridViewTextBoxColumn659.Width = 50
        '
        'DataGridViewTextBoxColumn660
        '
        Me.DataGridViewTextBoxColumn660.HeaderText = StringStore.Texts.HeaderText07()
        Me.DataGridViewTextBoxColumn660.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn660.Name = StringStore.Texts.DataGridViewTextBoxColumn660Name()
        Me.DataGridViewTextBoxColumn660.Width = 50
        '
        'DataGridViewTextBoxColumn661
        '
        Me.DataGridViewTextBoxColumn661.HeaderText = StringStore.Texts.HeaderText08()
        Me.DataGridViewTextBoxColumn661.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn661.Name = StringStore.Texts.DataGridViewTextBoxColumn661Name()
        Me.DataGridViewTextBoxColumn661.Width = 150
        '
        'DataGridViewCheckBoxColumn134
        '
        Me.DataGridViewCheckBoxColumn134.HeaderText = StringStore.Texts.HeaderText09()
        Me.DataGridViewCheckBoxColumn134.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn134.Name = StringStore.Texts.DataGridViewCheckBoxColumn134Name()
        Me.DataGridViewCheckBoxColumn134.Width = 50
        '
        'DataGridViewTextBoxColumn662
        '
        Me.DataGridViewTextBoxColumn662.HeaderText = StringStore.Texts.HeaderText13()
        Me.DataGridViewTextBoxColumn662.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn662.Name = StringStore.Texts.DataGridViewTextBoxColumn662Name()
        Me.DataGridViewTextBoxColumn662.Width = 150
        '
        'DataGridViewTextBoxColumn663
        '
        Me.DataGridViewTextBoxColumn663.HeaderText = StringStore.Texts.HeaderText14()
        Me.DataGridViewTextBoxColumn663.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn663.Name = StringStore.Texts.DataGridViewTextBoxColumn663Name()
        Me.DataGridViewTextBoxColumn663.Width = 150
        '
        'DataGridViewTextBoxColumn664
        '
        Me.DataGridViewTextBoxColumn664.HeaderText = StringStore.Texts.HeaderText15()
        Me.DataGridViewTextBoxColumn664.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn664.Name = StringStore.Texts.DataGridViewTextBoxColumn664Name()
        Me.DataGridViewTextBoxColumn664.Width = 150
        '
        'DataGridViewTextBoxColumn665
        '
        Me.DataGridViewTextBoxColumn665.HeaderText = StringStore.Texts.HeaderText08()
        Me.DataGridViewTextBoxColumn665.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn665.Name = StringStore.Texts.DataGridViewTextBoxColumn665Name()
        Me.DataGridViewTextBoxColumn665.Width = 150
        '
        'DataGridViewCheckBoxColumn135
        '
        Me.DataGridViewCheckBoxColumn135.HeaderText = StringStore.Texts.HeaderText12()
        Me.DataGridViewCheckBoxColumn135.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn135.Name = StringStore.Texts.DataGridViewCheckBoxColumn135Name()
        Me.DataGridViewCheckBoxColumn135.Width = 150
        '
        'DataGridViewTextBoxColumn666
        '
        Me.DataGridViewTextBoxColumn666.HeaderText = StringStore.Texts.HeaderText03()
        Me.DataGridViewTextBoxColumn666.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn666.Name = StringStore.Texts.DataGridViewTextBoxColumn666Name()
        Me.DataGridViewTextBoxColumn666.Width = 150
        '
        'DataGridViewTextBoxColumn667
        '
        Me.DataGridViewTextBoxColumn667.HeaderText = StringStore.Texts.HeaderText04()
        Me.DataGridViewTextBoxColumn667.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn667.Name = StringStore.Texts.DataGridViewTextBoxColumn667Name()
        Me.DataGridViewTextBoxColumn667.Width = 50
        '
        'DataGridViewTextBoxColumn668
        '
        Me.DataGridViewTextBoxColumn668.HeaderText = StringStore.Texts.HeaderText05()
        Me.DataGridViewTextBoxColumn668.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn668.Name = StringStore.Texts.DataGridViewTextBoxColumn668Name()
        Me.DataGridViewTextBoxColumn668.Width = 50
        '
        'DataGridViewTextBoxColumn669
        '
        Me.DataGridViewTextBoxColumn669.HeaderText = StringStore.Texts.HeaderText06()
        Me.DataGridViewTextBoxColumn669.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn669.Name = StringStore.Texts.DataGridViewTextBoxColumn669Name()
        Me.DataGridViewTextBoxColumn669.Width = 50
        '
        'DataGridViewTextBoxColumn670
        '
        Me.DataGridViewTextBoxColumn670.HeaderText = StringStore.Texts.HeaderText07()
        Me.DataGridViewTextBoxColumn670.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn670.Name = StringStore.Texts.DataGridViewTextBoxColumn670Name()
        Me.DataGridViewTextBoxColumn670.Width = 50
        '
        'DataGridViewTextBoxColumn671
        '
        Me.DataGridViewTextBoxColumn671.HeaderText = StringStore.Texts.HeaderText08()
        Me.DataGridViewTextBoxColumn671.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn671.Name = StringStore.Texts.DataGridViewTextBoxColumn671Name()
        Me.DataGridViewTextBoxColumn671.Width = 150
        '
        'DataGridViewCheckBoxColumn136
        '
        Me.DataGridViewCheckBoxColumn136.HeaderText = StringStore.Texts.HeaderText09()
        Me.DataGridViewCheckBoxColumn136.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn136.Name = StringStore.Texts.DataGridViewCheckBoxColumn136Name()
        Me.DataGridViewCheckBoxColumn136.Width = 50
        '
        'DataGridViewTextBoxColumn672
        '
        Me.DataGridViewTextBoxColumn672.HeaderText = StringStore.Texts.HeaderText13()
        Me.DataGridViewTextBoxColumn672.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn672.Name = StringStore.Texts.DataGridViewTextBoxColumn672Name()
        Me.DataGridViewTextBoxColumn672.Width = 150
        '
        'DataGridViewTextBoxColumn673
        '
        Me.DataGridViewTextBoxColumn673.HeaderText = StringStore.Texts.HeaderText14()
        Me.DataGridViewTextBoxColumn673.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn673.Name = StringStore.Texts.DataGridViewTextBoxColumn673Name()
        Me.DataGridViewTextBoxColumn673.Width = 150
        '
        'DataGridViewTextBoxColumn674
        '
        Me.DataGridViewTextBoxColumn674.HeaderText = StringStore.Texts.HeaderText15()
        Me.DataGridViewTextBoxColumn674.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn674.Name = StringStore.Texts.DataGridViewTextBoxColumn674Name()
        Me.DataGridViewTextBoxColumn674.Width = 150
        '
        'DataGridViewTextBoxColumn675
        '
        Me.DataGridViewTextBoxColumn675.HeaderText = StringStore.Texts.HeaderText08()
        Me.DataGridViewTextBoxColumn675.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn675.Name = StringStore.Texts.DataGridViewTextBoxColumn675Name()
        Me.DataGridViewTextBoxColumn675.Width = 150
        '
        'DataGridViewCheckBoxColumn137
        '
        Me.DataGridViewCheckBoxColumn137.HeaderText = StringStore.Texts.HeaderText12()
        Me.DataGridViewCheckBoxColumn137.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn137.Name = StringStore.Texts.DataGridViewCheckBoxColumn137Name()
        Me.DataGridViewCheckBoxColumn137.Width = 150
        '
        'DataGridViewTextBoxColumn676
        '
        Me.DataGridViewTextBoxColumn676.HeaderText = StringStore.Texts.HeaderText03()
        Me.DataGridViewTextBoxColumn676.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn676.Name = StringStore.Texts.DataGridViewTextBoxColumn676Name()
        Me.DataGridViewTextBoxColumn676.Width = 150
        '
        'DataGridViewTextBoxColumn677
        '
        Me.DataGridViewTextBoxColumn677.HeaderText = StringStore.Texts.HeaderText04()
        Me.DataGridViewTextBoxColumn677.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn677.Name = StringStore.Texts.DataGridViewTextBoxColumn677Name()
        Me.DataGridViewTextBoxColumn677.Width = 50
        '
        'DataGridViewTextBoxColumn678
        '
        Me.DataGridViewTextBoxColumn678.HeaderText = StringStore.Texts.HeaderText05()
        Me.DataGridViewTextBoxColumn678.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn678.Name = StringStore.Texts.DataGridViewTextBoxColumn678Name()
        Me.DataGridViewTextBoxColumn678.Width = 50
        '
        'DataGridViewTextBoxColumn679
        '
        Me.DataGridViewTextBoxColumn679.HeaderText = StringStore.Texts.HeaderText06()
        Me.DataGridViewTextBoxColumn679.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn679.Name = StringStore.Texts.DataGridViewTextBoxColumn679Name()
        Me.DataGridViewTextBoxColumn679.Width = 50
        '
        'DataGridViewTextBoxColumn680
        '
        Me.DataGridViewTextBoxColumn680.HeaderText = StringStore.Texts.HeaderText07()
        Me.DataGridViewTextBoxColumn680.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn680.Name = StringStore.Texts.DataGridViewTextBoxColumn680Name()
        Me.DataGridViewTextBoxColumn680.Width = 50
        '
        'DataGridViewTextBoxColumn681
        '
        Me.DataGridViewTextBoxColumn681.HeaderText = StringStore.Texts.HeaderText08()
        Me.DataGridViewTextBoxColumn681.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn681.Name = StringStore.Texts.DataGridViewTextBoxColumn681Name()
        Me.DataGridViewTextBoxColumn681.Width = 150
        '
        'DataGridViewCheckBoxColumn138
        '
        Me.DataGridViewCheckBoxColumn138.HeaderText = StringStore.Texts.HeaderText09()
        Me.DataGridViewCheckBoxColumn138.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn138.Name = StringStore.Texts.DataGridViewCheckBoxColumn138Name()
        Me.DataGridViewCheckBoxColumn138.Width = 50
        '
        'DataGridViewTextBoxColumn682
        '
        Me.DataGridViewTextBoxColumn682.HeaderText = StringStore.Texts.HeaderText13()
        Me.DataGridViewTextBoxColumn682.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn682.Name = StringStore.Texts.DataGridViewTextBoxColumn682Name()
        Me.DataGridViewTextBoxColumn682.Width = 150
        '
        'DataGridViewTextBoxColumn683
        '
        Me.DataGridViewTextBoxColumn683.HeaderText = StringStore.Texts.HeaderText14()
        Me.DataGridViewTextBoxColumn683.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn683.Name = StringStore.Texts.DataGridViewTextBoxColumn683Name()
        Me.DataGridViewTextBoxColumn683.Width = 150
        '
        'DataGridViewTextBoxColumn684
        '
        Me.DataGridViewTextBoxColumn684.HeaderText = StringStore.Texts.HeaderText15()
        Me.DataGridViewTextBoxColumn684.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn684.Name = StringStore.Texts.DataGridViewTextBoxColumn684Name()
        Me.DataGridViewTextBoxColumn684.Width = 150
        '
        'DataGridViewTextBoxColumn685
        '
        Me.DataGridViewTextBoxColumn685.HeaderText = StringStore.Texts.HeaderText08()
        Me.DataGridViewTextBoxColumn685.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn685.Name = StringStore.Texts.DataGridViewTextBoxColumn685Name()
        Me.DataGridViewTextBoxColumn685.Width = 150
        '
        'DataGridViewCheckBoxColumn139
        '
        Me.DataGridViewCheckBoxColumn139.HeaderText = StringStore.Texts.HeaderText12()
        Me.DataGridViewCheckBoxColumn139.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn139.Name = StringStore.Texts.DataGridViewCheckBoxColumn139Name()
        Me.DataGridViewCheckBoxColumn139.Width = 150
        '
        'DataGridViewTextBoxColumn686
        '
        Me.DataGridViewTextBoxColumn686.HeaderText = StringStore.Texts.HeaderText03()
        Me.DataGridViewTextBoxColumn686.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn686.Name = StringStore.Texts.DataGridViewTextBoxColumn686Name()
        Me.DataGridViewTextBoxColumn686.Width = 150
        '
        'DataGridViewTextBoxColumn687
        '
        Me.DataGridViewTextBoxColumn687.HeaderText = StringStore.Texts.HeaderText04()
        Me.DataGridViewTextBoxColumn687.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn687.Name = StringStore.Texts.DataGridViewTextBoxColumn687Name()
        Me.DataGridViewTextBoxColumn687.Width = 50
        '
        'DataGridViewTextBoxColumn688
        '
        Me.DataGridViewTextBoxColumn688.HeaderText = StringStore.Texts.HeaderText05()
        Me.DataGridViewTextBoxColumn688.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn688.Name = StringStore.Texts.DataGridViewTextBoxColumn688Name()
        Me.DataGridViewTextBoxColumn688.Width = 50
        '
        'DataGridViewTextBoxColumn689
        '
        Me.DataGridViewTextBoxColumn689.HeaderText = StringStore.Texts.HeaderText06()
        Me.DataGridViewTextBoxColumn689.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn689.Name = StringStore.Texts.DataGridViewTextBoxColumn689Name()
        Me.DataGridViewTextBoxColumn689.Width = 50
        '
        'DataGridViewTextBoxColumn690
        '
        Me.DataGridViewTextBoxColumn690.HeaderText = StringStore.Texts.HeaderText07()
        Me.DataGridViewTextBoxColumn690.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn690.Name = StringStore.Texts.DataGridViewTextBoxColumn690Name()
        Me.DataGridViewTextBoxColumn690.Width = 50
        '
        'DataGridViewTextBoxColumn691
        '
        Me.DataGridViewTextBoxColumn691.HeaderText = StringStore.Texts.HeaderText08()
        Me.DataGridViewTextBoxColumn691.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn691.Name = StringStore.Texts.DataGridViewTextBoxColumn691Name()
        Me.DataGridViewTextBoxColumn691.Width = 150
        '
        'DataGridViewCheckBoxColumn140
        '
        Me.DataGridViewCheckBoxColumn140.HeaderText = StringStore.Texts.HeaderText09()
        Me.DataGridViewCheckBoxColumn140.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn140.Name = StringStore.Texts.DataGridViewCheckBoxColumn140Name()
        Me.DataGridViewCheckBoxColumn140.Width = 50
        '
        'DataGridViewTextBoxColumn692
        '
        Me.DataGridViewTextBoxColumn692.HeaderText = StringStore.Texts.HeaderText13()
        Me.DataGridViewTextBoxColumn692.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn692.Name = StringStore.Texts.DataGridViewTextBoxColumn692Name()
        Me.DataGridViewTextBoxColumn692.Width = 150
        '
        'DataGridViewTextBoxColumn693
        '
        Me.DataGridViewTextBoxColumn693.HeaderText = StringStore.Texts.HeaderText14()
        Me.DataGridViewTextBoxColumn693.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn693.Name = StringStore.Texts.DataGridViewTextBoxColumn693Name()
        Me.DataGridViewTextBoxColumn693.Width = 150
        '
        'DataGridViewTextBoxColumn694
        '
        Me.DataGridViewTextBoxColumn694.HeaderText = StringStore.Texts.HeaderText15()
        Me.DataGridViewTextBoxColumn694.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn694.Name = StringStore.Texts.DataGridViewTextBoxColumn694Name()
        Me.DataGridViewTextBoxColumn694.Width = 150
        '
        'DataGridViewTextBoxColumn695
        '
        Me.DataGridViewTextBoxColumn695.HeaderText = StringStore.Texts.HeaderText08()
        Me.DataGridViewTextBoxColumn695.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn695.Name = StringStore.Texts.DataGridViewTextBoxColumn695Name()
    End Sub

End Class

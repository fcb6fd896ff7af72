Partial Class FormServer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart27()
        '
        'DataGridViewCheckBoxColumn516
        '
        Me.DataGridViewCheckBoxColumn516.Width = 150
        '
        'DataGridViewTextBoxColumn2469
        '
        Me.DataGridViewTextBoxColumn2469.HeaderText = baa.bai.CC
        Me.DataGridViewTextBoxColumn2469.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2469.Name = baa.bai.BCb
        Me.DataGridViewTextBoxColumn2469.Width = 250
        '
        'DataGridViewTextBoxColumn2470
        '
        Me.DataGridViewTextBoxColumn2470.HeaderText = baa.bai.Cc
        Me.DataGridViewTextBoxColumn2470.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2470.Name = baa.bai.BCC
        Me.DataGridViewTextBoxColumn2470.Width = 150
        '
        'DataGridViewTextBoxColumn2471
        '
        Me.DataGridViewTextBoxColumn2471.HeaderText = baa.bai.CD
        Me.DataGridViewTextBoxColumn2471.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2471.Name = baa.bai.BCc
        Me.DataGridViewTextBoxColumn2471.Width = 150
        '
        'DataGridViewTextBoxColumn2472
        '
        Me.DataGridViewTextBoxColumn2472.HeaderText = baa.bai.zL
        Me.DataGridViewTextBoxColumn2472.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2472.Name = baa.bai.BCD
        Me.DataGridViewTextBoxColumn2472.Width = 50
        '
        'DataGridViewTextBoxColumn2473
        '
        Me.DataGridViewTextBoxColumn2473.HeaderText = baa.bai.HU
        Me.DataGridViewTextBoxColumn2473.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2473.Name = baa.bai.BCd
        Me.DataGridViewTextBoxColumn2473.Width = 50
        '
        'DataGridViewTextBoxColumn2474
        '
        Me.DataGridViewTextBoxColumn2474.HeaderText = baa.bai.fy
        Me.DataGridViewTextBoxColumn2474.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2474.Name = baa.bai.BCE
        Me.DataGridViewTextBoxColumn2474.Width = 50
        '
        'DataGridViewCheckBoxColumn517
        '
        Me.DataGridViewCheckBoxColumn517.HeaderText = baa.bai.Gn
        Me.DataGridViewCheckBoxColumn517.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn517.Name = baa.bai.BCe
        Me.DataGridViewCheckBoxColumn517.Width = 50
        '
        'DataGridViewTextBoxColumn2475
        '
        Me.DataGridViewTextBoxColumn2475.HeaderText = baa.bai.eE
        Me.DataGridViewTextBoxColumn2475.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2475.Name = baa.bai.BCF
        Me.DataGridViewTextBoxColumn2475.Width = 150
        '
        'DataGridViewTextBoxColumn2476
        '
        Me.DataGridViewTextBoxColumn2476.HeaderText = baa.bai.BR
        Me.DataGridViewTextBoxColumn2476.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2476.Name = baa.bai.BCf
        Me.DataGridViewTextBoxColumn2476.Width = 150
        '
        'DataGridViewTextBoxColumn2477
        '
        Me.DataGridViewTextBoxColumn2477.HeaderText = baa.bai.ce
        Me.DataGridViewTextBoxColumn2477.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2477.Name = baa.bai.BCG
        Me.DataGridViewTextBoxColumn2477.Width = 150
        '
        'DataGridViewTextBoxColumn2478
        '
        Me.DataGridViewTextBoxColumn2478.HeaderText = baa.bai.eH
        Me.DataGridViewTextBoxColumn2478.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2478.Name = baa.bai.BCg
        Me.DataGridViewTextBoxColumn2478.Width = 150
        '
        'DataGridViewCheckBoxColumn518
        '
        Me.DataGridViewCheckBoxColumn518.HeaderText = baa.bai.Fc
        Me.DataGridViewCheckBoxColumn518.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn518.Name = baa.bai.BCH
        Me.DataGridViewCheckBoxColumn518.Width = 150
        '
        'DataGridViewTextBoxColumn2479
        '
        Me.DataGridViewTextBoxColumn2479.HeaderText = baa.bai.CC
        Me.DataGridViewTextBoxColumn2479.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2479.Name = baa.bai.BCh
        Me.DataGridViewTextBoxColumn2479.Width = 250
        '
        'DataGridViewTextBoxColumn2480
        '
        Me.DataGridViewTextBoxColumn2480.HeaderText = baa.bai.Cc
        Me.DataGridViewTextBoxColumn2480.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2480.Name = baa.bai.BCI
        Me.DataGridViewTextBoxColumn2480.Width = 150
        '
        'DataGridViewTextBoxColumn2481
        '
        Me.DataGridViewTextBoxColumn2481.HeaderText = baa.bai.CD
        Me.DataGridViewTextBoxColumn2481.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2481.Name = baa.bai.BCi
        Me.DataGridViewTextBoxColumn2481.Width = 150
        '
        'DataGridViewTextBoxColumn2482
        '
        Me.DataGridViewTextBoxColumn2482.HeaderText = baa.bai.zL
        Me.DataGridViewTextBoxColumn2482.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2482.Name = baa.bai.BCJ
        Me.DataGridViewTextBoxColumn2482.Width = 50
        '
        'DataGridViewTextBoxColumn2483
        '
        Me.DataGridViewTextBoxColumn2483.HeaderText = baa.bai.HU
        Me.DataGridViewTextBoxColumn2483.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2483.Name = baa.bai.BCj
        Me.DataGridViewTextBoxColumn2483.Width = 50
        '
        'DataGridViewTextBoxColumn2484
        '
        Me.DataGridViewTextBoxColumn2484.HeaderText = baa.bai.fy
        Me.DataGridViewTextBoxColumn2484.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2484.Name = baa.bai.BCK
        Me.DataGridViewTextBoxColumn2484.Width = 50
        '
        'DataGridViewCheckBoxColumn519
        '
        Me.DataGridViewCheckBoxColumn519.HeaderText = baa.bai.Gn
        Me.DataGridViewCheckBoxColumn519.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn519.Name = baa.bai.BCk
        Me.DataGridViewCheckBoxColumn519.Width = 50
        '
        'DataGridViewTextBoxColumn2485
        '
        Me.DataGridViewTextBoxColumn2485.HeaderText = baa.bai.eE
        Me.DataGridViewTextBoxColumn2485.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2485.Name = baa.bai.BCL
        Me.DataGridViewTextBoxColumn2485.Width = 150
        '
        'DataGridViewTextBoxColumn2486
        '
        Me.DataGridViewTextBoxColumn2486.HeaderText = baa.bai.BR
        Me.DataGridViewTextBoxColumn2486.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2486.Name = baa.bai.BCl
        Me.DataGridViewTextBoxColumn2486.Width = 150
        '
        'DataGridViewTextBoxColumn2487
        '
        Me.DataGridViewTextBoxColumn2487.HeaderText = baa.bai.ce
        Me.DataGridViewTextBoxColumn2487.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2487.Name = baa.bai.BCM
        Me.DataGridViewTextBoxColumn2487.Width = 150
        '
        'DataGridViewTextBoxColumn2488
        '
        Me.DataGridViewTextBoxColumn2488.HeaderText = baa.bai.eH
        Me.DataGridViewTextBoxColumn2488.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2488.Name = baa.bai.BCm
        Me.DataGridViewTextBoxColumn2488.Width = 150
        '
        'DataGridViewCheckBoxColumn520
        '
        Me.DataGridViewCheckBoxColumn520.HeaderText = baa.bai.Fc
        Me.DataGridViewCheckBoxColumn520.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn520.Name = baa.bai.BCN
        Me.DataGridViewCheckBoxColumn520.Width = 150
        '
        'DataGridViewTextBoxColumn2489
        '
        Me.DataGridViewTextBoxColumn2489.HeaderText = baa.bai.CC
        Me.DataGridViewTextBoxColumn2489.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2489.Name = baa.bai.BCn
        Me.DataGridViewTextBoxColumn2489.Width = 250
        '
        'DataGridViewTextBoxColumn2490
        '
        Me.DataGridViewTextBoxColumn2490.HeaderText = baa.bai.Cc
        Me.DataGridViewTextBoxColumn2490.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2490.Name = baa.bai.BCO
        Me.DataGridViewTextBoxColumn2490.Width = 150
        '
        'DataGridViewTextBoxColumn2491
        '
        Me.DataGridViewTextBoxColumn2491.HeaderText = baa.bai.CD
        Me.DataGridViewTextBoxColumn2491.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2491.Name = baa.bai.BCo
        Me.DataGridViewTextBoxColumn2491.Width = 150
        '
        'DataGridViewTextBoxColumn2492
        '
        Me.DataGridViewTextBoxColumn2492.HeaderText = baa.bai.zL
        Me.DataGridViewTextBoxColumn2492.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2492.Name = baa.bai.BCP
        Me.DataGridViewTextBoxColumn2492.Width = 50
        '
        'DataGridViewTextBoxColumn2493
        '
        Me.DataGridViewTextBoxColumn2493.HeaderText = baa.bai.HU
        Me.DataGridViewTextBoxColumn2493.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2493.Name = baa.bai.BCp
        Me.DataGridViewTextBoxColumn2493.Width = 50
        '
        'DataGridViewTextBoxColumn2494
        '
        Me.DataGridViewTextBoxColumn2494.HeaderText = baa.bai.fy
        Me.DataGridViewTextBoxColumn2494.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2494.Name = baa.bai.BCQ
        Me.DataGridViewTextBoxColumn2494.Width = 50
        '
        'DataGridViewCheckBoxColumn521
        '
        Me.DataGridViewCheckBoxColumn521.HeaderText = baa.bai.Gn
        Me.DataGridViewCheckBoxColumn521.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn521.Name = baa.bai.BCq
        Me.DataGridViewCheckBoxColumn521.Width = 50
        '
        'DataGridViewTextBoxColumn2495
        '
        Me.DataGridViewTextBoxColumn2495.HeaderText = baa.bai.eE
        Me.DataGridViewTextBoxColumn2495.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2495.Name = baa.bai.BCR
        Me.DataGridViewTextBoxColumn2495.Width = 150
        '
        'DataGridViewTextBoxColumn2496
        '
        Me.DataGridViewTextBoxColumn2496.HeaderText = baa.bai.BR
        Me.DataGridViewTextBoxColumn2496.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2496.Name = baa.bai.BCr
        Me.DataGridViewTextBoxColumn2496.Width = 150
        '
        'DataGridViewTextBoxColumn2497
        '
        Me.DataGridViewTextBoxColumn2497.HeaderText = baa.bai.ce
        Me.DataGridViewTextBoxColumn2497.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2497.Name = baa.bai.BCS
        Me.DataGridViewTextBoxColumn2497.Width = 150
        '
        'DataGridViewTextBoxColumn2498
        '
        Me.DataGridViewTextBoxColumn2498.HeaderText = baa.bai.eH
        Me.DataGridViewTextBoxColumn2498.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2498.Name = baa.bai.BCs
        Me.DataGridViewTextBoxColumn2498.Width = 150
        '
        'DataGridViewCheckBoxColumn522
        '
        Me.DataGridViewCheckBoxColumn522.HeaderText = baa.bai.Fc
        Me.DataGridViewCheckBoxColumn522.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn522.Name = baa.bai.BCT
        Me.DataGridViewCheckBoxColumn522.Width = 150
        '
        'DataGridViewTextBoxColumn2499
        '
        Me.DataGridViewTextBoxColumn2499.HeaderText = baa.bai.CC
        Me.DataGridViewTextBoxColumn2499.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2499.Name = baa.bai.BCt
        Me.DataGridViewTextBoxColumn2499.Width = 250
        '
        'DataGridViewTextBoxColumn2500
        '
        Me.DataGridViewTextBoxColumn2500.HeaderText = baa.bai.Cc
        Me.DataGridViewTextBoxColumn2500.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2500.Name = baa.bai.BCU
        Me.DataGridViewTextBoxColumn2500.Width = 150
        '
        'DataGridViewTextBoxColumn2501
        '
        Me.DataGridViewTextBoxColumn2501.HeaderText = baa.bai.CD
        Me.DataGridViewTextBoxColumn2501.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2501.Name = baa.bai.BCu
        Me.DataGridViewTextBoxColumn2501.Width = 150
        '
        'DataGridViewTextBoxColumn2502
        '
        Me.DataGridViewTextBoxColumn2502.HeaderText = baa.bai.zL
        Me.DataGridViewTextBoxColumn2502.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2502.Name = baa.bai.BCV
        Me.DataGridViewTextBoxColumn2502.Width = 50
        '
        'DataGridViewTextBoxColumn2503
        '
        Me.DataGridViewTextBoxColumn2503.HeaderText = baa.bai.HU
        Me.DataGridViewTextBoxColumn2503.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2503.Name = baa.bai.BCv
        Me.DataGridViewTextBoxColumn2503.Width = 50
        '
        'DataGridViewTextBoxColumn2504
        '
        Me.DataGridViewTextBoxColumn2504.HeaderText = baa.bai.fy
        Me.DataGridViewTextBoxColumn2504.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2504.Name = baa.bai.BCW
        Me.DataGridViewTextBoxColumn2504.Width = 50
        '
        'DataGridViewCheckBoxColumn523
        '
        Me.DataGridViewCheckBoxColumn523.HeaderText = baa.bai.Gn
        Me.DataGridViewCheckBoxColumn523.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn523.Name = baa.bai.BCw
        Me.DataGridViewCheckBoxColumn523.Width = 50
        '
        'DataGridViewTextBoxColumn2505
        '
        Me.DataGridViewTextBoxColumn2505.HeaderText = baa.bai.eE
        Me.DataGridViewTextBoxColumn2505.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2505.Name = baa.bai.BCX
        Me.DataGridViewTextBoxColumn2505.Width = 150
        '
        'DataGridViewTextBoxColumn2506
        '
        Me.DataGridViewTextBoxColumn2506.HeaderText = baa.bai.BR
        Me.DataGridViewTextBoxColumn2506.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2506.Name = baa.bai.BCx
        Me.DataGridViewTextBoxColumn2506.Width = 150
        '
        'DataGridViewTextBoxColumn2507
        '
        Me.DataGridViewTextBoxColumn2507.HeaderText = baa.bai.ce
        Me.DataGridViewTextBoxColumn2507.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2507.Name = baa.bai.BCY
        Me.DataGridViewTextBoxColumn2507.Width = 150
        '
        'DataGridViewTextBoxColumn2508
        '
        Me.DataGridViewTextBoxColumn2508.HeaderText = baa.bai.eH
        Me.DataGridViewTextBoxColumn2508.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2508.Name = baa.bai.BCy
        Me.DataGridViewTextBoxColumn2508.Width = 150
        '
        'DataGridViewCheckBoxColumn524
        '
        Me.DataGridViewCheckBoxColumn524.HeaderText = baa.bai.Fc
        Me.DataGridViewCheckBoxColumn524.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn524.Name = baa.bai.BCZ
        Me.DataGridViewCheckBoxColumn524.Width = 150
        '
        'DataGridViewTextBoxColumn2537
        '
        Me.DataGridViewTextBoxColumn2537.HeaderText = baa.bai.ce
        Me.DataGridViewTextBoxColumn2537.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2537.Name = baa.bai.BCz
        Me.DataGridViewTextBoxColumn2537.Width = 150
        '
        'DataGridViewTextBoxColumn2538
        '
        Me.DataGridViewTextBoxColumn2538.HeaderText = baa.bai.eH
        Me.DataGridViewTextBoxColumn2538.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2538.Name = baa.bai.BcA
        Me.DataGridViewTextBoxColumn2538.Width = 150
        '
        'DataGridViewTextBoxColumn2509
        '
        Me.DataGridViewTextBoxColumn2509.HeaderText = baa.bai.CC
        Me.DataGridViewTextBoxColumn2509.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2509.Name = baa.bai.Bca
        Me.DataGridViewTextBoxColumn2509.Width = 250
        '
        'DataGridViewTextBoxColumn2510
        '
        Me.DataGridViewTextBoxColumn2510.HeaderText = baa.bai.Cc
        Me.DataGridViewTextBoxColumn2510.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2510.Name = baa.bai.BcB
        Me.DataGridViewTextBoxColumn2510.Width = 150
        '
        'DataGridViewTextBoxColumn2511
        '
        Me.DataGridViewTextBoxColumn2511.HeaderText = baa.bai.CD
        Me.DataGridViewTextBoxColumn2511.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2511.Name = baa.bai.Bcb
        Me.DataGridViewTextBoxColumn2511.Width = 150
        '
        'DataGridViewTextBoxColumn2512
        '
        Me.DataGridViewTextBoxColumn2512.HeaderText = baa.bai.zL
        Me.DataGridViewTextBoxColumn2512.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2512.Name = baa.bai.BcC
        Me.DataGridViewTextBoxColumn2512.Width = 50
        '
        'DataGridViewTextBoxColumn2513
        '
        Me.DataGridViewTextBoxColumn2513.HeaderText = baa.bai.HU
        Me.DataGridViewTextBoxColumn2513.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2513.Name = baa.bai.Bcc
        Me.DataGridViewTextBoxColumn2513.Width = 50
        '
        'DataGridViewTextBoxColumn2514
        '
        Me.DataGridViewTextBoxColumn2514.HeaderText = baa.bai.fy
        Me.DataGridViewTextBoxColumn2514.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2514.Name = baa.bai.BcD
        Me.DataGridViewTextBoxColumn2514.Width = 50
        '
        'DataGridViewCheckBoxColumn525
        '
        Me.DataGridViewCheckBoxColumn525.HeaderText = baa.bai.Gn
        Me.DataGridViewCheckBoxColumn525.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn525.Name = baa.bai.Bcd
        Me.DataGridViewCheckBoxColumn525.Width = 50
        '
        'DataGridViewTextBoxColumn2515
        '
        Me.DataGridViewTextBoxColumn2515.HeaderText = baa.bai.eE
        Me.DataGridViewTextBoxColumn2515.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2515.Name = baa.bai.BcE
        Me.DataGridViewTextBoxColumn2515.Width = 150
        '
        'DataGridViewTextBoxColumn2516
        '
        Me.DataGridViewTextBoxColumn2516.HeaderText = baa.bai.BR
        Me.DataGridViewTextBoxColumn2516.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2516.Name = baa.bai.Bce
        Me.DataGridViewTextBoxColumn2516.Width = 150
        '
        'DataGridViewTextBoxColumn2517
        '
        Me.DataGridViewTextBoxColumn2517.HeaderText = baa.bai.ce
        Me.DataGridViewTextBoxColumn2517.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2517.Name = baa.bai.BcF
        Me.DataGridViewTextBoxColumn2517.Width = 150
        '
        'DataGridViewTextBoxColumn2518
        '
        Me.DataGridViewTextBoxColumn2518.HeaderText = baa.bai.eH
        Me.DataGridViewTextBoxColumn2518.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2518.Name = baa.bai.Bcf
        Me.DataGridViewTextBoxColumn2518.Width = 150
        '
        'DataGridViewCheckBoxColumn526
        '
        Me.DataGridViewCheckBoxColumn526.HeaderText = baa.bai.Fc
        Me.DataGridViewCheckBoxColumn526.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn526.Name = baa.bai.BcG
        Me.DataGridViewCheckBoxColumn526.Width = 150
        '
        'DataGridViewTextBoxColumn2519
        '
        Me.DataGridViewTextBoxColumn2519.HeaderText = baa.bai.CC
        Me.DataGridViewTextBoxColumn2519.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2519.Name = baa.bai.Bcg
        Me.DataGridViewTextBoxColumn2519.Width = 250
        '
        'DataGridViewTextBoxColumn2520
        '
        Me.DataGridViewTextBoxColumn2520.HeaderText = baa.bai.Cc
        Me.DataGridViewTextBoxColumn2520.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2520.Name = baa.bai.BcH
        Me.DataGridViewTextBoxColumn2520.Width = 150
        '
        'DataGridViewTextBoxColumn2521
        '
        Me.DataGridViewTextBoxColumn2521.HeaderText = baa.bai.CD
        Me.DataGridViewTextBoxColumn2521.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2521.Name = baa.bai.Bch
        Me.DataGridViewTextBoxColumn2521.Width = 150
        '
        'DataGridViewTextBoxColumn2522
        '
        Me.DataGridViewTextBoxColumn2522.HeaderText = baa.bai.zL
        Me.DataGridViewTextBoxColumn2522.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2522.Name = baa.bai.BcI
        Me.DataGridViewTextBoxColumn2522.Width = 50
        '
        'DataGridViewTextBoxColumn2523
        '
        Me.DataGridViewTextBoxColumn2523.HeaderText = baa.bai.HU
        Me.DataGridViewTextBoxColumn2523.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2523.Name = baa.bai.Bci
        Me.DataGridViewTextBoxColumn2523.Width = 50
        '
        'DataGridViewTextBoxColumn2524
        '
        Me.DataGridViewTextBoxColumn2524.HeaderText = baa.bai.fy
        Me.DataGridViewTextBoxColumn2524.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2524.Name = baa.bai.BcJ
        Me.DataGridViewTextBoxColumn2524.Width = 50
        '
        'DataGridViewCheckBoxColumn527
        '
        Me.DataGridViewCheckBoxColumn527.HeaderText = baa.bai.Gn
        Me.DataGridViewCheckBoxColumn527.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn527.Name = baa.bai.Bcj
        Me.DataGridViewCheckBoxColumn527.Width = 50
        '
        'DataGridViewTextBoxColumn2525
        '
        Me.DataGridViewTextBoxColumn2525.HeaderText = baa.bai.eE
        Me.DataGridViewTextBoxColumn2525.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2525.Name = baa.bai.BcK
        Me.DataGridViewTextBoxColumn2525.Width = 150
        '
        'DataGridViewTextBoxColumn2526
        '
        Me.DataGridViewTextBoxColumn2526.HeaderText = baa.bai.BR
        Me.DataGridViewTextBoxColumn2526.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2526.Name = baa.bai.Bck
        Me.DataGridViewTextBoxColumn2526.Width = 150
        '
        'DataGridViewTextBoxColumn2527
        '
        Me.DataGridViewTextBoxColumn2527.HeaderText = baa.bai.ce
        Me.DataGridViewTextBoxColumn2527.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2527.Name = baa.bai.BcL
        Me.DataGridViewTextBoxColumn2527.Width = 150
        '
        'DataGridViewTextBoxColumn2528
        '
        Me.DataGridViewTextBoxColumn2528.HeaderText = baa.bai.eH
        Me.DataGridViewTextBoxColumn2528.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2528.Name = baa.bai.Bcl
        Me.DataGridViewTextBoxColumn2528.Width = 150
        '
        'DataGridViewCheckBoxColumn528
        '
        Me.DataGridViewCheckBoxColumn528.HeaderText = baa.bai.Fc
        Me.DataGridViewCheckBoxColumn528.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn528.Name = baa.bai.BcM
        Me.DataGridViewCheckBoxColumn528.Width = 150
        '
        'DataGridViewTextBoxColumn2529
        '
        Me.DataGridViewTextBoxColumn2529.HeaderText = baa.bai.CC
        Me.DataGridViewTextBoxColumn2529.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2529.Name = baa.bai.Bcm
        Me.DataGridViewTextBoxColumn2529.Width = 250
        '
        'DataGridViewTextBoxColumn2530
        '
        Me.DataGridViewTextBoxColumn2530.HeaderText = baa.bai.Cc
        Me.DataGridViewTextBoxColumn2530.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2530.Name = baa.bai.BcN
        Me.DataGridViewTextBoxColumn2530.Width = 150
        '
        'DataGridViewTextBoxColumn2531
        '
        Me.DataGridViewTextBoxColumn2531.HeaderText = baa.bai.CD
        Me.DataGridViewTextBoxColumn2531.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2531.Name = baa.bai.Bcn
        Me.DataGridViewTextBoxColumn2531.Width = 150
        '
        'DataGridViewTextBoxColumn2532
        '
        Me.DataGridViewTextBoxColumn2532.HeaderText = baa.bai.zL
        Me.DataGridViewTextBoxColumn2532.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2532.Name = baa.bai.BcO
        Me.DataGridViewTextBoxColumn2532.Width = 50
        '
        'DataGridViewTextBoxColumn2533
        '
        Me.DataGridViewTextBoxColumn2533.HeaderText = baa.bai.HU
        Me.DataGridViewTextBoxColumn2533.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2533.Name = baa.bai.Bco
        Me.DataGridViewTextBoxColumn2533.Width = 50
        '
        'DataGridViewTextBoxColumn2534
        '
        Me.DataGridViewTextBoxColumn2534.HeaderText = baa.bai.fy
        Me.DataGridViewTextBoxColumn2534.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2534.Name = baa.bai.BcP
        Me.DataGridViewTextBoxColumn2534.Width = 50
        '
        'DataGridViewCheckBoxColumn529
        '
        Me.DataGridViewCheckBoxColumn529.HeaderText = baa.bai.Gn
        Me.DataGridViewCheckBoxColumn529.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn529.Name = baa.bai.Bcp
        Me.DataGridViewCheckBoxColumn529.Width = 50
        '
        'DataGridViewTextBoxColumn2535
        '
        Me.DataGridViewTextBoxColumn2535.HeaderText = baa.bai.eE
        Me.DataGridViewTextBoxColumn2535.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2535.Name = baa.bai.BcQ
        Me.DataGridViewTextBoxColumn2535.Width = 150
        '
        'DataGridViewTextBoxColumn2536
        '
        Me.DataGridViewTextBoxColumn2536.HeaderText = baa.bai.BR
        Me.DataGridViewTextBoxColumn2536.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2536.Name = baa.bai.Bcq
        Me.DataGridViewTextBoxColumn2536.Width = 150
        '
        'DataGridViewTextBoxColumn2539
        '
        Me.DataGridViewTextBoxColumn2539.HeaderText = baa.bai.ce
        Me.DataGridViewTextBoxColumn2539.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2539.Name = baa.bai.BcR
        Me.DataGridViewTextBoxColumn2539.Width = 150
        '
        'DataGridViewTextBoxColumn2540
        '
        Me.DataGridViewTextBoxColumn2540.HeaderText = baa.bai.eH
        Me.DataGridViewTextBoxColumn2540.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2540.Name = baa.bai.Bcr
        Me.DataGridViewTextBoxColumn2540.Width = 150
        '
        'DataGridViewCheckBoxColumn530
        '
        Me.DataGridViewCheckBoxColumn530.HeaderText = baa.bai.Fc
        Me.DataGridViewCheckBoxColumn530.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn530.Name = baa.bai.BcS
        Me.DataGridViewCheckBoxColumn530.Width = 150
        '
        'DataGridViewTextBoxColumn2541
        '
        Me.DataGridViewTextBoxColumn2541.HeaderText = baa.bai.CC
        Me.DataGridViewTextBoxColumn2541.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2541.Name = baa.bai.Bcs
        Me.DataGridViewTextBoxColumn2541.Width = 250
        '
        'DataGridViewTextBoxColumn2542
        '
        Me.DataGridViewTextBoxColumn2542.HeaderText = baa.bai.Cc
        Me.DataGridViewTextBoxColumn2542.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2542.Name = baa.bai.BcT
        Me.DataGridViewTextBoxColumn2542.Width = 150
        '
        'DataGridViewTextBoxColumn2543
        '
        Me.DataGridViewTextBoxColumn2543.HeaderText = baa.bai.CD
        Me.DataGridViewTextBoxColumn2543.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2543.Name = baa.bai.Bct
        Me.DataGridViewTextBoxColumn2543.Width = 150
        '
        'DataGridViewTextBoxColumn2544
        '
        Me.DataGridViewTextBoxColumn2544.HeaderText = baa.bai.zL
        Me.DataGridViewTextBoxColumn2544.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2544.Name = baa.bai.BcU
        Me.DataGridViewTextBoxColumn2544.Width = 50
        '
        'DataGridViewTextBoxColumn2545
        '
        Me.DataGridViewTextBoxColumn2545.HeaderText = baa.bai.HU
        Me.DataGridViewTextBoxColumn2545.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2545.Name = baa.bai.Bcu
        Me.DataGridViewTextBoxColumn2545.Width = 50
        '
        'DataGridViewTextBoxColumn2546
        '
        Me.DataGridViewTextBoxColumn2546.HeaderText = baa.bai.fy
        Me.DataGridViewTextBoxColumn2546.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2546.Name = baa.bai.BcV
        Me.DataGridViewTextBoxColumn2546.Width = 50
        '
        'DataGridViewCheckBoxColumn531
        '
        Me.DataGridViewCheckBoxColumn531.HeaderText = baa.bai.Gn
        Me.DataGridViewCheckBoxColumn531.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn531.Name = baa.bai.Bcv
        Me.DataGridViewCheckBoxColumn531.Width = 50
        '
        'DataGridViewTextBoxColumn2547
        '
        Me.DataGridViewTextBoxColumn2547.HeaderText = baa.bai.eE
        Me.DataGridViewTextBoxColumn2547.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2547.Name = baa.bai.BcW
        Me.DataGridViewTextBoxColumn2547.Width = 150
        '
        'DataGridViewTextBoxColumn2548
        '
        Me.DataGridViewTextBoxColumn2548.HeaderText = baa.bai.BR
        Me.DataGridViewTextBoxColumn2548.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2548.Name = baa.bai.Bcw
        Me.DataGridViewTextBoxColumn2548.Width = 150
        '
        'DataGridViewTextBoxColumn2549
        '
        Me.DataGridViewTextBoxColumn2549.HeaderText = baa.bai.ce
        Me.DataGridViewTextBoxColumn2549.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2549.Name = baa.bai.BcX
        Me.DataGridViewTextBoxColumn2549.Width = 150
        '
        'DataGridViewTextBoxColumn2550
        '
        Me.DataGridViewTextBoxColumn2550.HeaderText = baa.bai.eH
        Me.DataGridViewTextBoxColumn2550.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2550.Name = baa.bai.Bcx
        Me.DataGridViewTextBoxColumn2550.Width = 150
        '
        'DataGridViewCheckBoxColumn532
        '
        Me.DataGridViewCheckBoxColumn532.HeaderText = baa.bai.Fc
        Me.DataGridViewCheckBoxColumn532.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn532.Name = baa.bai.BcY
        Me.DataGridViewCheckBoxColumn532.Width = 150
        '
        'DataGridViewTextBoxColumn2551
        '
        Me.DataGridViewTextBoxColumn2551.HeaderText = baa.bai.CC
        Me.DataGridViewTextBoxColumn2551.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2551.Name = baa.bai.Bcy
        Me.DataGridViewTextBoxColumn2551.Width = 250
        '
        'DataGridViewTextBoxColumn2552
        '
        Me.DataGridViewTextBoxColumn2552.HeaderText = baa.bai.Cc
        Me.DataGridViewTextBoxColumn2552.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2552.Name = baa.bai.BcZ
        Me.DataGridViewTextBoxColumn2552.Width = 150
        '
        'DataGridViewTextBoxColumn2553
        '
        Me.DataGridViewTextBoxColumn2553.HeaderText = baa.bai.CD
        Me.DataGridViewTextBoxColumn2553.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2553.Name = baa.bai.Bcz
        Me.DataGridViewTextBoxColumn2553.Width = 150
        '
        'DataGridViewTextBoxColumn2554
        '
        Me.DataGridViewTextBoxColumn2554.HeaderText = baa.bai.zL
        Me.DataGridViewTextBoxColumn2554.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2554.Name = baa.bai.BDA
        Me.DataGridViewTextBoxColumn2554.Width = 50
        '
        'DataGridViewTextBoxColumn2555
        '
        Me.DataGridViewTextBoxColumn2555.HeaderText = baa.bai.HU
        Me.DataGridViewTextBoxColumn2555.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2555.Name = baa.bai.BDa
        Me.DataGridViewTextBoxColumn2555.Width = 50
        '
        'DataGridViewTextBoxColumn2556
        '
        Me.DataGridViewTextBoxColumn2556.HeaderText = baa.bai.fy
        Me.DataGridViewTextBoxColumn2556.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2556.Name = baa.bai.BDB
        Me.DataGridViewTextBoxColumn2556.Width = 50
        '
        'DataGridViewCheckBoxColumn533
        '
        Me.DataGridViewCheckBoxColumn533.HeaderText = baa.bai.Gn
        Me.DataGridViewCheckBoxColumn533.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn533.Name = baa.bai.BDb
        Me.DataGridViewCheckBoxColumn533.Width = 50
        '
        'DataGridViewTextBoxColumn2557
        '
        Me.DataGridViewTextBoxColumn2557.HeaderText = baa.bai.eE
        Me.DataGridViewTextBoxColumn2557.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2557.Name = baa.bai.BDC
        Me.DataGridViewTextBoxColumn2557.Width = 150
        '
        'DataGridViewTextBoxColumn2558
        '
        Me.DataGridViewTextBoxColumn2558.HeaderText = baa.bai.BR
        Me.DataGridViewTextBoxColumn2558.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2558.Name = baa.bai.BDc
        Me.DataGridViewTextBoxColumn2558.Width = 150
        '
        'DataGridViewTextBoxColumn2559
        '
        Me.DataGridViewTextBoxColumn2559.HeaderText = baa.bai.ce
        Me.DataGridViewTextBoxColumn2559.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2559.Name = baa.bai.BDD
        Me.DataGridViewTextBoxColumn2559.Width = 150
        '
        'DataGridViewTextBoxColumn2560
        '
        Me.DataGridViewTextBoxColumn2560.HeaderText = baa.bai.eH
        Me.DataGridViewTextBoxColumn2560.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2560.Name = baa.bai.BDd
        Me.DataGridViewTextBoxColumn2560.Width = 150
        '
        'DataGridViewCheckBoxColumn534
        '
        Me.DataGridViewCheckBoxColumn534.HeaderText = baa.bai.Fc
        Me.DataGridViewCheckBoxColumn534.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn534.Name = baa.bai.BDE
        Me.DataGridViewCheckBoxColumn534.Width = 150
        '
        'DataGridViewTextBoxColumn2561
        '
        Me.DataGridViewTextBoxColumn2561.HeaderText = baa.bai.CC
        Me.DataGridViewTextBoxColumn2561.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2561.Name = baa.bai.BDe
        Me.DataGridViewTextBoxColumn2561.Width = 250
        '
        'DataGridViewTextBoxColumn2562
        '
        Me.DataGridViewTextBoxColumn2562.HeaderText = baa.bai.Cc
        Me.DataGridViewTextBoxColumn2562.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2562.Name = baa.bai.BDF
        Me.DataGridViewTextBoxColumn2562.Width = 150
        '
        'DataGridViewTextBoxColumn2563
        '
        Me.DataGridViewTextBoxColumn2563.HeaderText = baa.bai.CD
        Me.DataGridViewTextBoxColumn2563.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2563.Name = baa.bai.BDf
        Me.DataGridViewTextBoxColumn2563.Width = 150
        '
        'DataGridViewTextBoxColumn2564
        '
        Me.DataGridViewTextBoxColumn2564.HeaderText = baa.bai.zL
        Me.DataGridViewTextBoxColumn2564.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2564.Name = baa.bai.BDG
        Me.DataGridViewTextBoxColumn2564.Width = 50
        '
        'DataGridViewTextBoxColumn2565
        '
        Me.DataGridViewTextBoxColumn2565.HeaderText = baa.bai.HU
        Me.DataGridViewTextBoxColumn2565.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2565.Name = baa.bai.BDg
        Me.DataGridViewTextBoxColumn2565.Width = 50
        '
        'DataGridViewTextBoxColumn2566
        '
        Me.DataGridViewTextBoxColumn2566.HeaderText = baa.bai.fy
        Me.DataGridViewTextBoxColumn2566.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2566.Name = baa.bai.BDH
        Me.DataGridViewTextBoxColumn2566.Width = 50
        '
        'DataGridViewCheckBoxColumn535
        '
        Me.DataGridViewCheckBoxColumn535.HeaderText = baa.bai.Gn
        Me.DataGridViewCheckBoxColumn535.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn535.Name = baa.bai.BDh
        Me.DataGridViewCheckBoxColumn535.Width = 50
        '
        'DataGridViewTextBoxColumn2567
        '
        Me.DataGridViewTextBoxColumn2567.HeaderText = baa.bai.eE
        Me.DataGridViewTextBoxColumn2567.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2567.Name = baa.bai.BDI
        Me.DataGridViewTextBoxColumn2567.Width = 150
        '
        'DataGridViewTextBoxColumn2568
        '
        Me.DataGridViewTextBoxColumn2568.HeaderText = baa.bai.BR
        Me.DataGridViewTextBoxColumn2568.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2568.Name = baa.bai.BDi
        Me.DataGridViewTextBoxColumn2568.Width = 150
        '
        'DataGridViewTextBoxColumn2569
        '
        Me.DataGridViewTextBoxColumn2569.HeaderText = baa.bai.ce
        Me.DataGridViewTextBoxColumn2569.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2569.Name = baa.bai.BDJ
        Me.DataGridViewTextBoxColumn2569.Width = 150
        '
        'DataGridViewTextBoxColumn2570
        '
        Me.DataGridViewTextBoxColumn2570.HeaderText = baa.bai.eH
        Me.DataGridViewTextBoxColumn2570.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2570.Name = baa.bai.BDj
        Me.DataGridViewTextBoxColumn2570.Width = 150
        '
        'DataGridViewCheckBoxColumn536
        '
        Me.DataGridViewCheckBoxColumn536.HeaderText = baa.bai.Fc
        Me.DataGridViewCheckBoxColumn536.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn536.Name = baa.bai.BDK
        Me.DataGridViewCheckBoxColumn536.Width = 150
        '
        'DataGridViewTextBoxColumn2571
        '
        Me.DataGridViewTextBoxColumn2571.HeaderText = baa.bai.CC
        Me.DataGridViewTextBoxColumn2571.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2571.Name = baa.bai.BDk
        Me.DataGridViewTextBoxColumn2571.Width = 250
        '
        'DataGridViewTextBoxColumn2572
        '
        Me.DataGridViewTextBoxColumn2572.HeaderText = baa.bai.Cc
        Me.DataGridViewTextBoxColumn2572.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2572.Name = baa.bai.BDL
        Me.DataGridViewTextBoxColumn2572.Width = 150
        '
        'DataGridViewTextBoxColumn2573
        '
        Me.DataGridViewTextBoxColumn2573.HeaderText = baa.bai.CD
        Me.DataGridViewTextBoxColumn2573.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2573.Name = baa.bai.BDl
        Me.DataGridViewTextBoxColumn2573.Width = 150
        '
        'DataGridViewTextBoxColumn2574
        '
        Me.DataGridViewTextBoxColumn2574.HeaderText = baa.bai.zL
        Me.DataGridViewTextBoxColumn2574.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2574.Name = baa.bai.BDM
        Me.DataGridViewTextBoxColumn2574.Width = 50
        '
        'DataGridViewTextBoxColumn2575
        '
        Me.DataGridViewTextBoxColumn2575.HeaderText = baa.bai.HU
        Me.DataGridViewTextBoxColumn2575.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2575.Name = baa.bai.BDm
        Me.DataGridViewTextBoxColumn2575.Width = 50
        '
        'DataGridViewTextBoxColumn2576
        '
        Me.DataGridViewTextBoxColumn2576.HeaderText = baa.bai.fy
        Me.DataGridViewTextBoxColumn2576.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2576.Name = baa.bai.BDN
        Me.DataGridViewTextBoxColumn2576.Width = 50
        '
        'DataGridViewCheckBoxColumn537
        '
        Me.DataGridViewCheckBoxColumn537.HeaderText = baa.bai.Gn
        Me.DataGridViewCheckBoxColumn537.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn537.Name = baa.bai.BDn
        Me.DataGridViewCheckBoxColumn537.Width = 50
        '
        'DataGridViewTextBoxColumn2577
        '
        Me.DataGridViewTextBoxColumn2577.HeaderText = baa.bai.eE
        Me.DataGridViewTextBoxColumn2577.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2577.Name = baa.bai.BDO
        Me.DataGridViewTextBoxColumn2577.Width = 150
        '
        'DataGridViewTextBoxColumn2578
        '
        Me.DataGridViewTextBoxColumn2578.HeaderText = baa.bai.BR
        Me.DataGridViewTextBoxColumn2578.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2578.Name = baa.bai.BDo
        Me.DataGridViewTextBoxColumn2578.Width = 150
        '
        'DataGridViewTextBoxColumn2579
        '
        Me.DataGridViewTextBoxColumn2579.HeaderText = baa.bai.ce
        Me.DataGridViewTextBoxColumn2579.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2579.Name = baa.bai.BDP
        Me.DataGridViewTextBoxColumn2579.Width = 150
        '
        'DataGridViewTextBoxColumn2580
        '
        Me.DataGridViewTextBoxColumn2580.HeaderText = baa.bai.eH
        Me.DataGridViewTextBoxColumn2580.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2580.Name = baa.bai.BDp
        Me.DataGridViewTextBoxColumn2580.Width = 150
        '
        'DataGridViewCheckBoxColumn538
        '
        Me.DataGridViewCheckBoxColumn538.HeaderText = baa.bai.Fc
        Me.DataGridViewCheckBoxColumn538.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn538.Name = baa.bai.BDQ
        Me.DataGridViewCheckBoxColumn538.Width = 150
        '
        'DataGridViewTextBoxColumn2581
        '
        Me.DataGridViewTextBoxColumn2581.HeaderText = baa.bai.CC
        Me.DataGridViewTextBoxColumn2581.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2581.Name = baa.bai.BDq
        Me.DataGridViewTextBoxColumn2581.Width = 250
        '
        'DataGridViewTextBoxColumn2582
        '
        Me.DataGridViewTextBoxColumn2582.HeaderText = baa.bai.Cc
        Me.DataGridViewTextBoxColumn2582.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2582.Name = baa.bai.BDR
        Me.DataGridViewTextBoxColumn2582.Width = 150
        '
        'DataGridViewTextBoxColumn2583
        '
        Me.DataGridViewTextBoxColumn2583.HeaderText = baa.bai.CD
        Me.DataGridViewTextBoxColumn2583.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2583.Name = baa.bai.BDr
        Me.DataGridViewTextBoxColumn2583.Width = 150
        '
        'DataGridViewTextBoxColumn2584
        '
        Me.DataGridViewTextBoxColumn2584.HeaderText = baa.bai.zL
        Me.DataGridViewTextBoxColumn2584.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2584.Name = baa.bai.BDS
        Me.DataGridViewTextBoxColumn2584.Width = 50
        '
        'DataGridViewTextBoxColumn2585
        '
        Me.DataGridViewTextBoxColumn2585.HeaderText = baa.bai.HU
        Me.DataGridViewTextBoxColumn2585.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2585.Name = baa.bai.BDs
        Me.DataGridViewTextBoxColumn2585.Width = 50
        '
        'DataGridViewTextBoxColumn2586
        '
        Me.DataGridViewTextBoxColumn2586.HeaderText = baa.bai.fy
        Me.DataGridViewTextBoxColumn2586.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2586.Name = baa.bai.BDT
        Me.DataGridViewTextBoxColumn2586.Width = 50
        '
        'DataGridViewCheckBoxColumn539
        '
        Me.DataGridViewCheckBoxColumn539.HeaderText = baa.bai.Gn
        Me.DataGridViewCheckBoxColumn539.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn539.Name = baa.bai.BDt
        Me.DataGridViewCheckBoxColumn539.Width = 50
        '
        'DataGridViewTextBoxColumn2587
        '
        Me.DataGridViewTextBoxColumn2587.HeaderText = baa.bai.eE
        Me.DataGridViewTextBoxColumn2587.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2587.Name = baa.bai.BDU
        Me.DataGridViewTextBoxColumn2587.Width = 150
        '
        'DataGridViewTextBoxColumn2588
        '
        Me.DataGridViewTextBoxColumn2588.HeaderText = baa.bai.BR
        Me.DataGridViewTextBoxColumn2588.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2588.Name = baa.bai.BDu
        Me.DataGridViewTextBoxColumn2588.Width = 150
        '
        'DataGridViewTextBoxColumn2589
        '
        Me.DataGridViewTextBoxColumn2589.HeaderText = baa.bai.ce
        Me.DataGridViewTextBoxColumn2589.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2589.Name = baa.bai.BDV
        Me.DataGridViewTextBoxColumn2589.Width = 150
        '
        'DataGridViewTextBoxColumn2590
        '
        Me.DataGridViewTextBoxColumn2590.HeaderText = baa.bai.eH
        Me.DataGridViewTextBoxColumn2590.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2590.Name = baa.bai.BDv
        Me.DataGridViewTextBoxColumn2590.Width = 150
        '
        'DataGridViewCheckBoxColumn540
        '
        Me.DataGridViewCheckBoxColumn540.HeaderText = baa.bai.Fc
        Me.DataGridViewCheckBoxColumn540.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn540.Name = baa.bai.BDW
        Me.DataGridViewCheckBoxColumn540.Width = 150
        '
        'DataGridViewTextBoxColumn2591
        '
        Me.DataGridViewTextBoxColumn2591.HeaderText = baa.bai.CC
        Me.DataGridViewTextBoxColumn2591.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2591.Name = baa.bai.BDw
        Me.DataGridViewTextBoxColumn2591.Width = 250
        '
        'DataGridViewTextBoxColumn2592
        '
        Me.DataGridViewTextBoxColumn2592.HeaderText = baa.bai.Cc
        Me.DataGridViewTextBoxColumn2592.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2592.Name = baa.bai.BDX
        Me.DataGridViewTextBoxColumn2592.Width = 150
        '
        'DataGridViewTextBoxColumn2593
        '
        Me.DataGridViewTextBoxColumn2593.HeaderText = baa.bai.CD
        Me.DataGridViewTextBoxColumn2593.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2593.Name = baa.bai.BDx
        Me.DataGridViewTextBoxColumn2593.Width = 150
        '
        'DataGridViewTextBoxColumn2594
        '
        Me.DataGridViewTextBoxColumn2594.HeaderText = baa.bai.zL
        Me.DataGridViewTextBoxColumn2594.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2594.Name = baa.bai.BDY
        Me.DataGridViewTextBoxColumn2594.Width = 50
        '
        'DataGridViewTextBoxColumn2595
        '
        Me.DataGridViewTextBoxColumn2595.HeaderText = baa.bai.HU
        Me.DataGridViewTextBoxColumn2595.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2595.Name = baa.bai.BDy
        Me.DataGridViewTextBoxColumn2595.Width = 50
        '
        'DataGridViewTextBoxColumn2596
        '
        Me.DataGridViewTextBoxColumn2596.HeaderText = baa.bai.fy
        Me.DataGridViewTextBoxColumn2596.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2596.Name = baa.bai.BDZ
        Me.DataGridViewTextBoxColumn2596.Width = 50
        '
        'DataGridViewCheckBoxColumn541
        '
        Me.DataGridViewCheckBoxColumn541.HeaderText = baa.bai.Gn
        Me.DataGridViewCheckBoxColumn541.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn541.Name = baa.bai.BDz
        Me.DataGridViewCheckBoxColumn541.Width = 50
        '
        'DataGridViewTextBoxColumn2597
        '
        Me.DataGridViewTextBoxColumn2597.HeaderText = baa.bai.eE
        Me.DataGridViewTextBoxColumn2597.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2597.Name = baa.bai.BdA
        Me.DataGridViewTextBoxColumn2597.Width = 150
        '
        'DataGridViewTextBoxColumn2598
        '
        Me.DataGridViewTextBoxColumn2598.HeaderText = baa.bai.BR
        Me.DataGridViewTextBoxColumn2598.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2598.Name = baa.bai.Bda
        Me.DataGridViewTextBoxColumn2598.Width = 150
        '
        'DataGridViewTextBoxColumn2599
        '
        Me.DataGridViewTextBoxColumn2599.HeaderText = baa.bai.ce
        Me.DataGridViewTextBoxColumn2599.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2599.Name = baa.bai.BdB
        Me.DataGridViewTextBoxColumn2599.Width = 150
        '
        'DataGridViewTextBoxColumn2600
        '
        Me.DataGridViewTextBoxColumn2600.HeaderText = baa.bai.eH
        Me.DataGridViewTextBoxColumn2600.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2600.Name = baa.bai.Bdb
        Me.DataGridViewTextBoxColumn2600.Width = 150
        '
        'DataGridViewCheckBoxColumn542
        '
        Me.DataGridViewCheckBoxColumn542.HeaderText = baa.bai.Fc
        Me.DataGridViewCheckBoxColumn542.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn542.Name = baa.bai.BdC
        Me.DataGridViewCheckBoxColumn542.Width = 150
        '
        'DataGridViewTextBoxColumn2601
        '
        Me.DataGridViewTextBoxColumn2601.HeaderText = baa.bai.CC
        Me.DataGridViewTextBoxColumn2601.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2601.Name = baa.bai.Bdc
        Me.DataGridViewTextBoxColumn2601.Width = 250
        '
        'DataGridViewTextBoxColumn2602
        '
        Me.DataGridViewTextBoxColumn2602.HeaderText = baa.bai.Cc
        Me.DataGridViewTextBoxColumn2602.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2602.Name = baa.bai.BdD
        Me.DataGridViewTextBoxColumn2602.Width = 150
        '
        'DataGridViewTextBoxColumn2603
        '
        Me.DataGridViewTextBoxColumn2603.HeaderText = baa.bai.CD
        Me.DataGridViewTextBoxColumn2603.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2603.Name = baa.bai.Bdd
        Me.DataGridViewTextBoxColumn2603.Width = 150
        '
        'DataGridViewTextBoxColumn2604
        '
        Me.DataGridViewTextBoxColumn2604.HeaderText = baa.bai.zL
        Me.DataGridViewTextBoxColumn2604.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2604.Name = baa.bai.BdE
        Me.DataGridViewTextBoxColumn2604.Width = 50
        '
        'DataGridViewTextBoxColumn2605
        '
        Me.DataGridViewTextBoxColumn2605.HeaderText = baa.bai.HU
        Me.DataGridViewTextBoxColumn2605.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2605.Name = baa.bai.Bde
        Me.DataGridViewTextBoxColumn2605.Width = 50
        '
        'DataGridViewTextBoxColumn2606
        '
        Me.DataGridViewTextBoxColumn2606.HeaderText = baa.bai.fy
        Me.DataGridViewTextBoxColumn2606.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2606.Name = baa.bai.BdF
        Me.DataGridViewTextBoxColumn2606.Width = 50
        '
        'DataGridViewCheckBoxColumn543
        '
        Me.DataGridViewCheckBoxColumn543.HeaderText = baa.bai.Gn
        Me.DataGridViewCheckBoxColumn543.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn543.Name = baa.bai.Bdf
        Me.DataGridViewCheckBoxColumn543.Width = 50
        '
        'DataGridViewTextBoxColumn2607
        '
        Me.DataGridViewTextBoxColumn2607.HeaderText = baa.bai.eE
        Me.DataGridViewTextBoxColumn2607.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2607.Name = baa.bai.BdG
        Me.DataGridViewTextBoxColumn2607.Width = 150
        '
        'DataGridViewTextBoxColumn2608
        '
        Me.DataGridViewTextBoxColumn2608.HeaderText = baa.bai.BR
        Me.DataGridViewTextBoxColumn2608.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2608.Name = baa.bai.Bdg
        Me.DataGridViewTextBoxColumn2608.Width = 150
        '
        'DataGridViewTextBoxColumn2609
        '
        Me.DataGridViewTextBoxColumn2609.HeaderText = baa.bai.ce
        Me.DataGridViewTextBoxColumn2609.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2609.Name = baa.bai.BdH
        Me.DataGridViewTextBoxColumn2609.Width = 150
        '
        'DataGridViewTextBoxColumn2610
        '
        Me.DataGridViewTextBoxColumn2610.HeaderText = baa.bai.eH
        Me.DataGridViewTextBoxColumn2610.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2610.Name = baa.bai.Bdh
        Me.DataGridViewTextBoxColumn2610.Width = 150
        '
        'DataGridViewCheckBoxColumn544
        '
        Me.DataGridViewCheckBoxColumn544.HeaderText = baa.bai.Fc
        Me.DataGridViewCheckBoxColumn544.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn544.Name = baa.bai.BdI
        Me.DataGridViewCheckBoxColumn544.Width = 150
        '
        'DataGridViewTextBoxColumn2611
        '
        Me.DataGridViewTextBoxColumn2611.HeaderText = baa.bai.CC
        Me.DataGridViewTextBoxColumn2611.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2611.Name = baa.bai.Bdi
        Me.DataGridViewTextBoxColumn2611.Width = 250
        '
        'DataGridViewTextBoxColumn2612
        '
        Me.DataGridViewTextBoxColumn2612.HeaderText = baa.bai.Cc
        Me.DataGridViewTextBoxColumn2612.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2612.Name = baa.bai.BdJ
        Me.DataGridViewTextBoxColumn2612.Width = 150
        '
        'DataGridViewTextBoxColumn2613
        '
        Me.DataGridViewTextBoxColumn2613.HeaderText = baa.bai.CD
        Me.DataGridViewTextBoxColumn2613.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2613.Name = baa.bai.Bdj
        Me.DataGridViewTextBoxColumn2613.Width = 150
        '
        'DataGridViewTextBoxColumn2614
        '
        Me.DataGridViewTextBoxColumn2614.HeaderText = baa.bai.zL
        Me.DataGridViewTextBoxColumn2614.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2614.Name = baa.bai.BdK
        Me.DataGridViewTextBoxColumn2614.Width = 50
        '
        'DataGridViewTextBoxColumn2615
        '
        Me.DataGridViewTextBoxColumn2615.HeaderText = baa.bai.HU
        Me.DataGridViewTextBoxColumn2615.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2615.Name = baa.bai.Bdk
        Me.DataGridViewTextBoxColumn2615.Width = 50
        '
        'DataGridViewTextBoxColumn2616
        '
        Me.DataGridViewTextBoxColumn2616.HeaderText = baa.bai.fy
        Me.DataGridViewTextBoxColumn2616.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2616.Name = baa.bai.BdL
        Me.DataGridViewTextBoxColumn2616.Width = 50
        '
        'DataGridViewCheckBoxColumn545
        '
        Me.DataGridViewCheckBoxColumn545.HeaderText = baa.bai.Gn
        Me.DataGridViewCheckBoxColumn545.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn545.Name = baa.bai.Bdl
        Me.DataGridViewCheckBoxColumn545.Width = 50
        '
        'DataGridViewTextBoxColumn2617
        '
        Me.DataGridViewTextBoxColumn2617.HeaderText = baa.bai.eE
        Me.DataGridViewTextBoxColumn2617.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2617.Name = baa.bai.BdM
        Me.DataGridViewTextBoxColumn2617.Width = 150
        '
        'DataGridViewTextBoxColumn2618
        '
        Me.DataGridViewTextBoxColumn2618.HeaderText = baa.bai.BR
        Me.DataGridViewTextBoxColumn2618.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2618.Name = baa.bai.Bdm
        Me.DataGridViewTextBoxColumn2618.Width = 150
        '
        'DataGridViewTextBoxColumn2619
        '
        Me.DataGridViewTextBoxColumn2619.HeaderText = baa.bai.ce
        Me.DataGridViewTextBoxColumn2619.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2619.Name = baa.bai.BdN
        Me.DataGridViewTextBoxColumn2619.Width = 150
        '
        'DataGridViewTextBoxColumn2620
        '
        Me.DataGridViewTextBoxColumn2620.HeaderText = baa.bai.eH
        Me.DataGridViewTextBoxColumn2620.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2620.Name = baa.bai.Bdn
        Me.DataGridViewTextBoxColumn2620.Width = 150
        '
        'DataGridViewCheckBoxColumn546
        '
        Me.DataGridViewCheckBoxColumn546.HeaderText = baa.bai.Fc
        Me.DataGridViewCheckBoxColumn546.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn546.Name = baa.bai.BdO
        Me.DataGridViewCheckBoxColumn546.Width = 150
        '
        'DataGridViewTextBoxColumn2621
        '
        Me.DataGridViewTextBoxColumn2621.HeaderText = baa.bai.CC
        Me.DataGridViewTextBoxColumn2621.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2621.Name = baa.bai.Bdo
        Me.DataGridViewTextBoxColumn2621.Width = 250
        '
        'DataGridViewTextBoxColumn2622
        '
        Me.DataGridViewTextBoxColumn2622.HeaderText = baa.bai.Cc
        Me.DataGridViewTextBoxColumn2622.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2622.Name = baa.bai.BdP
        Me.DataGridViewTextBoxColumn2622.Width = 150
        '
        'DataGridViewTextBoxColumn2623
        '
        Me.DataGridViewTextBoxColumn2623.HeaderText = baa.bai.CD
        Me.DataGridViewTextBoxColumn2623.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2623.Name = baa.bai.Bdp
        Me.DataGridViewTextBoxColumn2623.Width = 150
        '
        'DataGridViewTextBoxColumn2624
        '
        Me.DataGridViewTextBoxColumn2624.HeaderText = baa.bai.zL
        Me.DataGridViewTextBoxColumn2624.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2624.Name = baa.bai.BdQ
        Me.DataGridViewTextBoxColumn2624.Width = 50
        '
        'DataGridViewTextBoxColumn2625
        '
        Me.DataGridViewTextBoxColumn2625.HeaderText = baa.bai.HU
        Me.DataGridViewTextBoxColumn2625.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2625.Name = baa.bai.Bdq
        Me.DataGridViewTextBoxColumn2625.Width = 50
        '
        'DataGridViewTextBoxColumn2626
        '
        Me.DataGridViewTextBoxColumn2626.HeaderText = baa.bai.fy
        Me.DataGridViewTextBoxColumn2626.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2626.Name = baa.bai.BdR
        Me.DataGridViewTextBoxColumn2626.Width = 50
        '
        'DataGridViewCheckBoxColumn547
        '
        Me.DataGridViewCheckBoxColumn547.HeaderText = baa.bai.Gn
        Me.DataGridViewCheckBoxColumn547.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn547.Name = baa.bai.Bdr
        Me.DataGridViewCheckBoxColumn547.Width = 50
        '
        'DataGridViewTextBoxColumn2627
        '
        Me.DataGridViewTextBoxColumn2627.HeaderText = baa.bai.eE
        Me.DataGridViewTextBoxColumn2627.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2627.Name = baa.bai.BdS
        Me.DataGridViewTextBoxColumn2627.Width = 150
        '
        'DataGridViewTextBoxColumn2628
        '
        Me.DataGridViewTextBoxColumn2628.HeaderText = baa.bai.BR
        Me.DataGridViewTextBoxColumn2628.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2628.Name = baa.bai.Bds
        Me.DataGridViewTextBoxColumn2628.Width = 150
        '
        'DataGridViewTextBoxColumn2629
        '
        Me.DataGridViewTextBoxColumn2629.HeaderText = baa.bai.ce
        Me.DataGridViewTextBoxColumn2629.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2629.Name = baa.bai.BdT
        Me.DataGridViewTextBoxColumn2629.Width = 150
        '
        'DataGridViewTextBoxColumn2630
        '
        Me.DataGridViewTextBoxColumn2630.HeaderText = baa.bai.eH
        Me.DataGridViewTextBoxColumn2630.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2630.Name = baa.bai.Bdt
        Me.DataGridViewTextBoxColumn2630.Width = 150
        '
        'DataGridViewCheckBoxColumn548
        '
        Me.DataGridViewCheckBoxColumn548.HeaderText = baa.bai.Fc
        Me.DataGridViewCheckBoxColumn548.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn548.Name = baa.bai.BdU
        Me.DataGridViewCheckBoxColumn548.Width = 150
        '
        'DataGridViewTextBoxColumn2631
        '
        Me.DataGridViewTextBoxColumn2631.HeaderText = baa.bai.CC
        Me.DataGridViewTextBoxColumn2631.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2631.Name = baa.bai.Bdu
        Me.DataGridViewTextBoxColumn2631.Width = 250
        '
        'DataGridViewTextBoxColumn2632
        '
        Me.DataGridViewTextBoxColumn2632.HeaderText = baa.bai.Cc
        Me.DataGridViewTextBoxColumn2632.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2632.Name = baa.bai.BdV
        Me.DataGridViewTextBoxColumn2632.Width = 150
        '
        'DataGridViewTextBoxColumn2633
        '
        Me.DataGridViewTextBoxColumn2633.HeaderText = baa.bai.CD
        Me.DataGridViewTextBoxColumn2633.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2633.Name = baa.bai.Bdv
        Me.DataGridViewTextBoxColumn2633.Width = 150
        '
        'DataGridViewTextBoxColumn2634
        '
        Me.DataGridViewTextBoxColumn2634.HeaderText = baa.bai.zL
        Me.DataGridViewTextBoxColumn2634.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2634.Name = baa.bai.BdW
        Me.DataGridViewTextBoxColumn2634.Width = 50
        '
        'DataGridViewTextBoxColumn2635
        '
        Me.DataGridViewTextBoxColumn2635.HeaderText = baa.bai.HU
        Me.DataGridViewTextBoxColumn2635.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2635.Name = baa.bai.Bdw
        Me.DataGridViewTextBoxColumn2635.Width = 50
        '
        'DataGridViewTextBoxColumn2636
        '
        Me.DataGridViewTextBoxColumn2636.HeaderText = baa.bai.fy
        Me.DataGridViewTextBoxColumn2636.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2636.Name = baa.bai.BdX
        Me.DataGridViewTextBoxColumn2636.Width = 50
        '
        'DataGridViewCheckBoxColumn549
        '
        Me.DataGridViewCheckBoxColumn549.HeaderText = baa.bai.Gn
        Me.DataGridViewCheckBoxColumn549.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn549.Name = baa.bai.Bdx
        Me.DataGridViewCheckBoxColumn549.Width = 50
        '
        'DataGridViewTextBoxColumn2637
        '
        Me.DataGridViewTextBoxColumn2637.HeaderText = baa.bai.eE
        Me.DataGridViewTextBoxColumn2637.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2637.Name = baa.bai.BdY
        Me.DataGridViewTextBoxColumn2637.Width = 150
        '
        'DataGridViewTextBoxColumn2638
        '
        Me.DataGridViewTextBoxColumn2638.HeaderText = baa.bai.BR
        Me.DataGridViewTextBoxColumn2638.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2638.Name = baa.bai.Bdy
        Me.DataGridViewTextBoxColumn2638.Width = 150
        '
        'DataGridViewTextBoxColumn2639
        '
        Me.DataGridViewTextBoxColumn2639.HeaderText = baa.bai.ce
        Me.DataGridViewTextBoxColumn2639.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2639.Name = baa.bai.BdZ
        Me.DataGridViewTextBoxColumn2639.Width = 150
        '
        'DataGridViewTextBoxColumn2640
        '
        Me.DataGridViewTextBoxColumn2640.HeaderText = baa.bai.eH
        Me.DataGridViewTextBoxColumn2640.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2640.Name = baa.bai.Bdz
        Me.DataGridViewTextBoxColumn2640.Width = 150
        '
        'DataGridViewCheckBoxColumn550
        '
        Me.DataGridViewCheckBoxColumn550.HeaderText = baa.bai.Fc
        Me.DataGridViewCheckBoxColumn550.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn550.Name = baa.bai.BEA
        Me.DataGridViewCheckBoxColumn550.Width = 150
        '
        'DataGridViewTextBoxColumn2641
        '
        Me.DataGridViewTextBoxColumn2641.HeaderText = baa.bai.CC
        Me.DataGridViewTextBoxColumn2641.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2641.Name = baa.bai.BEa
        Me.DataGridViewTextBoxColumn2641.Width = 250
        '
        'DataGridViewTextBoxColumn2642
        '
        Me.DataGridViewTextBoxColumn2642.HeaderText = baa.bai.Cc
        Me.DataGridViewTextBoxColumn2642.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2642.Name = baa.bai.BEB
        Me.DataGridViewTextBoxColumn2642.Width = 150
        '
        'DataGridViewTextBoxColumn2643
        '
        Me.DataGridViewTextBoxColumn2643.HeaderText = baa.bai.CD
        Me.DataGridViewTextBoxColumn2643.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2643.Name = baa.bai.BEb
        Me.DataGridViewTextBoxColumn2643.Width = 150
        '
        'DataGridViewTextBoxColumn2644
        '
        Me.DataGridViewTextBoxColumn2644.HeaderText = baa.bai.zL
        Me.DataGridViewTextBoxColumn2644.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2644.Name = baa.bai.BEC
        Me.DataGridViewTextBoxColumn2644.Width = 50
        '
        'DataGridViewTextBoxColumn2645
        '
        Me.DataGridViewTextBoxColumn2645.HeaderText = baa.bai.HU
        Me.DataGridViewTextBoxColumn2645.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2645.Name = baa.bai.BEc
        Me.DataGridViewTextBoxColumn2645.Width = 50
        '
        'DataGridViewTextBoxColumn2646
        '
        Me.DataGridViewTextBoxColumn2646.HeaderText = baa.bai.fy
        Me.DataGridViewTextBoxColumn2646.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2646.Name = baa.bai.BED
        Me.DataGridViewTextBoxColumn2646.Width = 50
        '
        'DataGridViewCheckBoxColumn551
        '
        Me.DataGridViewCheckBoxColumn551.HeaderText = baa.bai.Gn
        Me.DataGridViewCheckBoxColumn551.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn551.Name = baa.bai.BEd
        Me.DataGridViewCheckBoxColumn551.Width = 50
        '
        'DataGridViewTextBoxColumn2647
        '
        Me.DataGridViewTextBoxColumn2647.HeaderText = baa.bai.eE
        Me.DataGridViewTextBoxColumn2647.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2647.Name = baa.bai.BEE
        Me.DataGridViewTextBoxColumn2647.Width = 150
        '
        'DataGridViewTextBoxColumn2648
        '
        Me.DataGridViewTextBoxColumn2648.HeaderText = baa.bai.BR
        Me.DataGridViewTextBoxColumn2648.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2648.Name = baa.bai.BEe
        Me.DataGridViewTextBoxColumn2648.Width = 150
        '
        'DataGridViewTextBoxColumn2649
        '
        Me.DataGridViewTextBoxColumn2649.HeaderText = baa.bai.ce
        Me.DataGridViewTextBoxColumn2649.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2649.Name = baa.bai.BEF
        Me.DataGridViewTextBoxColumn2649.Width = 150
        '
        'DataGridViewTextBoxColumn2650
        '
        Me.DataGridViewTextBoxColumn2650.HeaderText = baa.bai.eH
        Me.DataGridViewTextBoxColumn2650.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2650.Name = baa.bai.BEf
        Me.DataGridViewTextBoxColumn2650.Width = 150
        '
        'DataGridViewCheckBoxColumn552
        '
        Me.DataGridViewCheckBoxColumn552.HeaderText = baa.bai.Fc
        Me.DataGridViewCheckBoxColumn552.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn552.Name = baa.bai.BEG
        Me.DataGridViewCheckBoxColumn552.Width = 150
        '
        'DataGridViewTextBoxColumn2651
        '
        Me.DataGridViewTextBoxColumn2651.HeaderText = baa.bai.CC
        Me.DataGridViewTextBoxColumn2651.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2651.Name = baa.bai.BEg
        Me.DataGridViewTextBoxColumn2651.Width = 250
        '
        'DataGridViewTextBoxColumn2652
        '
        Me.DataGridViewTextBoxColumn2652.HeaderText = baa.bai.Cc
        Me.DataGridViewTextBoxColumn2652.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2652.Name = baa.bai.BEH
        Me.DataGridViewTextBoxColumn2652.Width = 150
        '
        'DataGridViewTextBoxColumn2653
        '
        Me.DataGridViewTextBoxColumn2653.HeaderText = baa.bai.CD
        Me.DataGridViewTextBoxColumn2653.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2653.Name = baa.bai.BEh
        Me.DataGridViewTextBoxColumn2653.Width = 150
        '
        'DataGridViewTextBoxColumn2654
        '
        Me.DataGridViewTextBoxColumn2654.HeaderText = baa.bai.zL
        Me.DataGridViewTextBoxColumn2654.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2654.Name = baa.bai.BEI
        Me.DataGridViewTextBoxColumn2654.Width = 50
        '
        'DataGridViewTextBoxColumn2655
        '
        Me.DataGridViewTextBoxColumn2655.HeaderText = baa.bai.HU
        Me.DataGridViewTextBoxColumn2655.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2655.Name = baa.bai.BEi
        Me.DataGridViewTextBoxColumn2655.Width = 50
        '
        'DataGridViewTextBoxColumn2656
        '
        Me.DataGridViewTextBoxColumn2656.HeaderText = baa.bai.fy
        Me.DataGridViewTextBoxColumn2656.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2656.Name = baa.bai.BEJ
        Me.DataGridViewTextBoxColumn2656.Width = 50
        '
        'DataGridViewCheckBoxColumn553
        '
        Me.DataGridViewCheckBoxColumn553.HeaderText = baa.bai.Gn
        Me.DataGridViewCheckBoxColumn553.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn553.Name = baa.bai.BEj
        Me.DataGridViewCheckBoxColumn553.Width = 50
        '
        'DataGridViewTextBoxColumn2657
        '
        Me.DataGridViewTextBoxColumn2657.HeaderText = baa.bai.eE
        Me.DataGridViewTextBoxColumn2657.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2657.Name = baa.bai.BEK
        Me.DataGridViewTextBoxColumn2657.Width = 150
        '
        'DataGridViewTextBoxColumn2658
        '
        Me.DataGridViewTextBoxColumn2658.HeaderText = baa.bai.BR
        Me.DataGridViewTextBoxColumn2658.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2658.Name = baa.bai.BEk
        Me.DataGridViewTextBoxColumn2658.Width = 150
        '
        'DataGridViewTextBoxColumn2659
        '
        Me.DataGridViewTextBoxColumn2659.HeaderText = baa.bai.ce
        Me.DataGridViewTextBoxColumn2659.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2659.Name = baa.bai.BEL
        Me.DataGridViewTextBoxColumn2659.Width = 150
        '
        'DataGridViewTextBoxColumn2660
        '
        Me.DataGridViewTextBoxColumn2660.HeaderText = baa.bai.eH
        Me.DataGridViewTextBoxColumn2660.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2660.Name = baa.bai.BEl
        Me.DataGridViewTextBoxColumn2660.Width = 150
        '
        'DataGridViewCheckBoxColumn554
        '
        Me.DataGridViewCheckBoxColumn554.HeaderText = baa.bai.Fc
        Me.DataGridViewCheckBoxColumn554.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn554.Name = baa.bai.BEM
        Me.DataGridViewCheckBoxColumn554.Width = 150
        '
        'DataGridViewTextBoxColumn2661
        '
        Me.DataGridViewTextBoxColumn2661.HeaderText = baa.bai.CC
        Me.DataGridViewTextBoxColumn2661.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2661.Name = baa.bai.BEm
        Me.DataGridViewTextBoxColumn2661.Width = 250
        '
        'DataGridViewTextBoxColumn2662
        '
        Me.DataGridViewTextBoxColumn2662.HeaderText = baa.bai.Cc
        Me.DataGridViewTextBoxColumn2662.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2662.Name = baa.bai.BEN
        Me.DataGridViewTextBoxColumn2662.Width = 150
        '
        'DataGridViewTextBoxColumn2663
        '
        Me.DataGridViewTextBoxColumn2663.HeaderText = baa.bai.CD
        Me.DataGridViewTextBoxColumn2663.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2663.Name = baa.bai.BEn
        Me.DataGridViewTextBoxColumn2663.Width = 150
        '
        'DataGridViewTextBoxColumn2664
        '
        Me.DataGridViewTextBoxColumn2664.HeaderText = baa.bai.zL
        Me.DataGridViewTextBoxColumn2664.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2664.Name = baa.bai.BEO
        Me.DataGridViewTextBoxColumn2664.Width = 50
        '
        'DataGridViewTextBoxColumn2665
        '
        Me.DataGridViewTextBoxColumn2665.HeaderText = baa.bai.HU
        Me.DataGridViewTextBoxColumn2665.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2665.Name = baa.bai.BEo
        Me.DataGridViewTextBoxColumn2665.Width = 50
        '
        'DataGridViewTextBoxColumn2666
        '
        Me.DataGridViewTextBoxColumn2666.HeaderText = baa.bai.fy
        Me.DataGridViewTextBoxColumn2666.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2666.Name = baa.bai.BEP
        Me.DataGridViewTextBoxColumn2666.Width = 50
        '
        'DataGridViewCheckBoxColumn555
        '
        Me.DataGridViewCheckBoxColumn555.HeaderText = baa.bai.Gn
        Me.DataGridViewCheckBoxColumn555.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn555.Name = baa.bai.BEp
        Me.DataGridViewCheckBoxColumn555.Width = 50
        '
        'DataGridViewTextBoxColumn2667
        '
        Me.DataGridViewTextBoxColumn2667.HeaderText = baa.bai.eE
        Me.DataGridViewTextBoxColumn2667.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2667.Name = baa.bai.BEQ
        Me.DataGridViewTextBoxColumn2667.Width = 150
        '
        'DataGridViewTextBoxColumn2668
        '
        Me.DataGridViewTextBoxColumn2668.HeaderText = baa.bai.BR
    End Sub

End Class

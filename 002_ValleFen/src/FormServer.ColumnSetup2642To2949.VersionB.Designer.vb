Partial Class FormServer
    Inherits System.Windows.Forms.Form

    'NOTA: La procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart23()
        DataGridViewTextBoxColumn2642.HeaderText = baa.bae.bw()
        DataGridViewTextBoxColumn2642.Name = baa.bae.Bcf
        DataGridViewTextBoxColumn2642.Width = 150
        '
        'DataGridViewTextBoxColumn2643
        '
        DataGridViewTextBoxColumn2643.HeaderText = baa.bae.bX()
        DataGridViewTextBoxColumn2643.Name = baa.bae.BcG
        DataGridViewTextBoxColumn2643.Width = 150
        '
        'DataGridViewTextBoxColumn2644
        '
        DataGridViewTextBoxColumn2644.HeaderText = baa.bae.Yp()
        DataGridViewTextBoxColumn2644.Name = baa.bae.Bcg
        DataGridViewTextBoxColumn2644.Width = 50
        '
        'DataGridViewTextBoxColumn2645
        '
        DataGridViewTextBoxColumn2645.HeaderText = baa.bae.Gx()
        DataGridViewTextBoxColumn2645.Name = baa.bae.BcH
        DataGridViewTextBoxColumn2645.Width = 50
        '
        'DataGridViewTextBoxColumn2646
        '
        DataGridViewTextBoxColumn2646.HeaderText = baa.bae.FG()
        DataGridViewTextBoxColumn2646.Name = baa.bae.Bch
        DataGridViewTextBoxColumn2646.Width = 50
        '
        'DataGridViewCheckBoxColumn551
        '
        DataGridViewCheckBoxColumn551.HeaderText = baa.bae.Fu()
        DataGridViewCheckBoxColumn551.Name = baa.bae.BcI
        DataGridViewCheckBoxColumn551.Width = 50
        '
        'DataGridViewTextBoxColumn2647
        '
        DataGridViewTextBoxColumn2647.HeaderText = baa.bae.dV()
        DataGridViewTextBoxColumn2647.Name = baa.bae.Bci
        '
        'DataGridViewTextBoxColumn2648
        '
        DataGridViewTextBoxColumn2648.HeaderText = baa.bae.BN()
        DataGridViewTextBoxColumn2648.Name = baa.bae.BcJ
        '
        'DataGridViewTextBoxColumn2649
        '
        DataGridViewTextBoxColumn2649.HeaderText = baa.bae.CY()
        DataGridViewTextBoxColumn2649.Name = baa.bae.Bcj
        '
        'DataGridViewTextBoxColumn2650
        '
        DataGridViewTextBoxColumn2650.HeaderText = baa.bae.dY()
        DataGridViewTextBoxColumn2650.Name = baa.bae.BcK
        '
        'DataGridViewCheckBoxColumn552
        '
        DataGridViewCheckBoxColumn552.HeaderText = baa.bae.EW()
        DataGridViewCheckBoxColumn552.Name = baa.bae.Bck
        '
        'DataGridViewTextBoxColumn2651
        '
        DataGridViewTextBoxColumn2651.HeaderText = baa.bae.bW()
        DataGridViewTextBoxColumn2651.Name = baa.bae.BcL
        DataGridViewTextBoxColumn2651.Width = 250
        '
        'DataGridViewTextBoxColumn2652
        '
        DataGridViewTextBoxColumn2652.HeaderText = baa.bae.bw()
        DataGridViewTextBoxColumn2652.Name = baa.bae.Bcl
        DataGridViewTextBoxColumn2652.Width = 150
        '
        'DataGridViewTextBoxColumn2653
        '
        DataGridViewTextBoxColumn2653.HeaderText = baa.bae.bX()
        DataGridViewTextBoxColumn2653.Name = baa.bae.BcM
        DataGridViewTextBoxColumn2653.Width = 150
        '
        'DataGridViewTextBoxColumn2654
        '
        DataGridViewTextBoxColumn2654.HeaderText = baa.bae.Yp()
        DataGridViewTextBoxColumn2654.Name = baa.bae.Bcm
        DataGridViewTextBoxColumn2654.Width = 50
        '
        'DataGridViewTextBoxColumn2655
        '
        DataGridViewTextBoxColumn2655.HeaderText = baa.bae.Gx()
        DataGridViewTextBoxColumn2655.Name = baa.bae.BcN
        DataGridViewTextBoxColumn2655.Width = 50
        '
        'DataGridViewTextBoxColumn2656
        '
        DataGridViewTextBoxColumn2656.HeaderText = baa.bae.FG()
        DataGridViewTextBoxColumn2656.Name = baa.bae.Bcn
        DataGridViewTextBoxColumn2656.Width = 50
        '
        'DataGridViewCheckBoxColumn553
        '
        DataGridViewCheckBoxColumn553.HeaderText = baa.bae.Fu()
        DataGridViewCheckBoxColumn553.Name = baa.bae.BcO
        DataGridViewCheckBoxColumn553.Width = 50
        '
        'DataGridViewTextBoxColumn2657
        '
        DataGridViewTextBoxColumn2657.HeaderText = baa.bae.dV()
        DataGridViewTextBoxColumn2657.Name = baa.bae.Bco
        '
        'DataGridViewTextBoxColumn2658
        '
        DataGridViewTextBoxColumn2658.HeaderText = baa.bae.BN()
        DataGridViewTextBoxColumn2658.Name = baa.bae.BcP
        '
        'DataGridViewTextBoxColumn2659
        '
        DataGridViewTextBoxColumn2659.HeaderText = baa.bae.CY()
        DataGridViewTextBoxColumn2659.Name = baa.bae.Bcp
        '
        'DataGridViewTextBoxColumn2660
        '
        DataGridViewTextBoxColumn2660.HeaderText = baa.bae.dY()
        DataGridViewTextBoxColumn2660.Name = baa.bae.BcQ
        '
        'DataGridViewCheckBoxColumn554
        '
        DataGridViewCheckBoxColumn554.HeaderText = baa.bae.EW()
        DataGridViewCheckBoxColumn554.Name = baa.bae.Bcq
        '
        'DataGridViewTextBoxColumn2661
        '
        DataGridViewTextBoxColumn2661.HeaderText = baa.bae.bW()
        DataGridViewTextBoxColumn2661.Name = baa.bae.BcR
        DataGridViewTextBoxColumn2661.Width = 250
        '
        'DataGridViewTextBoxColumn2662
        '
        DataGridViewTextBoxColumn2662.HeaderText = baa.bae.bw()
        DataGridViewTextBoxColumn2662.Name = baa.bae.Bcr
        DataGridViewTextBoxColumn2662.Width = 150
        '
        'DataGridViewTextBoxColumn2663
        '
        DataGridViewTextBoxColumn2663.HeaderText = baa.bae.bX()
        DataGridViewTextBoxColumn2663.Name = baa.bae.BcS
        DataGridViewTextBoxColumn2663.Width = 150
        '
        'DataGridViewTextBoxColumn2664
        '
        DataGridViewTextBoxColumn2664.HeaderText = baa.bae.Yp()
        DataGridViewTextBoxColumn2664.Name = baa.bae.Bcs
        DataGridViewTextBoxColumn2664.Width = 50
        '
        'DataGridViewTextBoxColumn2665
        '
        DataGridViewTextBoxColumn2665.HeaderText = baa.bae.Gx()
        DataGridViewTextBoxColumn2665.Name = baa.bae.BcT
        DataGridViewTextBoxColumn2665.Width = 50
        '
        'DataGridViewTextBoxColumn2666
        '
        DataGridViewTextBoxColumn2666.HeaderText = baa.bae.FG()
        DataGridViewTextBoxColumn2666.Name = baa.bae.Bct
        DataGridViewTextBoxColumn2666.Width = 50
        '
        'DataGridViewCheckBoxColumn555
        '
        DataGridViewCheckBoxColumn555.HeaderText = baa.bae.Fu()
        DataGridViewCheckBoxColumn555.Name = baa.bae.BcU
        DataGridViewCheckBoxColumn555.Width = 50
        '
        'DataGridViewTextBoxColumn2667
        '
        DataGridViewTextBoxColumn2667.HeaderText = baa.bae.dV()
        DataGridViewTextBoxColumn2667.Name = baa.bae.Bcu
        '
        'DataGridViewTextBoxColumn2668
        '
        DataGridViewTextBoxColumn2668.HeaderText = baa.bae.BN()
        DataGridViewTextBoxColumn2668.Name = baa.bae.BcV
        '
        'DataGridViewTextBoxColumn2669
        '
        DataGridViewTextBoxColumn2669.HeaderText = baa.bae.CY()
        DataGridViewTextBoxColumn2669.Name = baa.bae.Bcv
        '
        'DataGridViewTextBoxColumn2670
        '
        DataGridViewTextBoxColumn2670.HeaderText = baa.bae.dY()
        DataGridViewTextBoxColumn2670.Name = baa.bae.BcW
        '
        'DataGridViewCheckBoxColumn556
        '
        DataGridViewCheckBoxColumn556.HeaderText = baa.bae.EW()
        DataGridViewCheckBoxColumn556.Name = baa.bae.Bcw
        '
        'DataGridViewTextBoxColumn2671
        '
        DataGridViewTextBoxColumn2671.HeaderText = baa.bae.bW()
        DataGridViewTextBoxColumn2671.Name = baa.bae.BcX
        DataGridViewTextBoxColumn2671.Width = 250
        '
        'DataGridViewTextBoxColumn2672
        '
        DataGridViewTextBoxColumn2672.HeaderText = baa.bae.bw()
        DataGridViewTextBoxColumn2672.Name = baa.bae.Bcx
        DataGridViewTextBoxColumn2672.Width = 150
        '
        'DataGridViewTextBoxColumn2673
        '
        DataGridViewTextBoxColumn2673.HeaderText = baa.bae.bX()
        DataGridViewTextBoxColumn2673.Name = baa.bae.BcY
        DataGridViewTextBoxColumn2673.Width = 150
        '
        'DataGridViewTextBoxColumn2674
        '
        DataGridViewTextBoxColumn2674.HeaderText = baa.bae.Yp()
        DataGridViewTextBoxColumn2674.Name = baa.bae.Bcy
        DataGridViewTextBoxColumn2674.Width = 50
        '
        'DataGridViewTextBoxColumn2675
        '
        DataGridViewTextBoxColumn2675.HeaderText = baa.bae.Gx()
        DataGridViewTextBoxColumn2675.Name = baa.bae.BcZ
        DataGridViewTextBoxColumn2675.Width = 50
        '
        'DataGridViewTextBoxColumn2676
        '
        DataGridViewTextBoxColumn2676.HeaderText = baa.bae.FG()
        DataGridViewTextBoxColumn2676.Name = baa.bae.Bcz
        DataGridViewTextBoxColumn2676.Width = 50
        '
        'DataGridViewCheckBoxColumn557
        '
        DataGridViewCheckBoxColumn557.HeaderText = baa.bae.Fu()
        DataGridViewCheckBoxColumn557.Name = baa.bae.BDA
        DataGridViewCheckBoxColumn557.Width = 50
        '
        'DataGridViewTextBoxColumn2677
        '
        DataGridViewTextBoxColumn2677.HeaderText = baa.bae.dV()
        DataGridViewTextBoxColumn2677.Name = baa.bae.BDa
        '
        'DataGridViewTextBoxColumn2678
        '
        DataGridViewTextBoxColumn2678.HeaderText = baa.bae.BN()
        DataGridViewTextBoxColumn2678.Name = baa.bae.BDB
        '
        'DataGridViewTextBoxColumn2679
        '
        DataGridViewTextBoxColumn2679.HeaderText = baa.bae.CY()
        DataGridViewTextBoxColumn2679.Name = baa.bae.BDb
        '
        'DataGridViewTextBoxColumn2680
        '
        DataGridViewTextBoxColumn2680.HeaderText = baa.bae.dY()
        DataGridViewTextBoxColumn2680.Name = baa.bae.BDC
        '
        'DataGridViewCheckBoxColumn558
        '
        DataGridViewCheckBoxColumn558.HeaderText = baa.bae.EW()
        DataGridViewCheckBoxColumn558.Name = baa.bae.BDc
        '
        'DataGridViewTextBoxColumn2681
        '
        DataGridViewTextBoxColumn2681.HeaderText = baa.bae.bW()
        DataGridViewTextBoxColumn2681.Name = baa.bae.BDD
        DataGridViewTextBoxColumn2681.Width = 250
        '
        'DataGridViewTextBoxColumn2682
        '
        DataGridViewTextBoxColumn2682.HeaderText = baa.bae.bw()
        DataGridViewTextBoxColumn2682.Name = baa.bae.BDd
        DataGridViewTextBoxColumn2682.Width = 150
        '
        'DataGridViewTextBoxColumn2683
        '
        DataGridViewTextBoxColumn2683.HeaderText = baa.bae.bX()
        DataGridViewTextBoxColumn2683.Name = baa.bae.BDE
        DataGridViewTextBoxColumn2683.Width = 150
        '
        'DataGridViewTextBoxColumn2684
        '
        DataGridViewTextBoxColumn2684.HeaderText = baa.bae.Yp()
        DataGridViewTextBoxColumn2684.Name = baa.bae.BDe
        DataGridViewTextBoxColumn2684.Width = 50
        '
        'DataGridViewTextBoxColumn2685
        '
        DataGridViewTextBoxColumn2685.HeaderText = baa.bae.Gx()
        DataGridViewTextBoxColumn2685.Name = baa.bae.BDF
        DataGridViewTextBoxColumn2685.Width = 50
        '
        'DataGridViewTextBoxColumn2686
        '
        DataGridViewTextBoxColumn2686.HeaderText = baa.bae.FG()
        DataGridViewTextBoxColumn2686.Name = baa.bae.BDf
        DataGridViewTextBoxColumn2686.Width = 50
        '
        'DataGridViewCheckBoxColumn559
        '
        DataGridViewCheckBoxColumn559.HeaderText = baa.bae.Fu()
        DataGridViewCheckBoxColumn559.Name = baa.bae.BDG
        DataGridViewCheckBoxColumn559.Width = 50
        '
        'DataGridViewTextBoxColumn2687
        '
        DataGridViewTextBoxColumn2687.HeaderText = baa.bae.dV()
        DataGridViewTextBoxColumn2687.Name = baa.bae.BDg
        '
        'DataGridViewTextBoxColumn2688
        '
        DataGridViewTextBoxColumn2688.HeaderText = baa.bae.BN()
        DataGridViewTextBoxColumn2688.Name = baa.bae.BDH
        '
        'DataGridViewTextBoxColumn2689
        '
        DataGridViewTextBoxColumn2689.HeaderText = baa.bae.CY()
        DataGridViewTextBoxColumn2689.Name = baa.bae.BDh
        '
        'DataGridViewTextBoxColumn2690
        '
        DataGridViewTextBoxColumn2690.HeaderText = baa.bae.dY()
        DataGridViewTextBoxColumn2690.Name = baa.bae.BDI
        '
        'DataGridViewCheckBoxColumn560
        '
        DataGridViewCheckBoxColumn560.HeaderText = baa.bae.EW()
        DataGridViewCheckBoxColumn560.Name = baa.bae.BDi
        '
        'DataGridViewTextBoxColumn2691
        '
        DataGridViewTextBoxColumn2691.HeaderText = baa.bae.bW()
        DataGridViewTextBoxColumn2691.Name = baa.bae.BDJ
        DataGridViewTextBoxColumn2691.Width = 250
        '
        'DataGridViewTextBoxColumn2692
        '
        DataGridViewTextBoxColumn2692.HeaderText = baa.bae.bw()
        DataGridViewTextBoxColumn2692.Name = baa.bae.BDj
        DataGridViewTextBoxColumn2692.Width = 150
        '
        'DataGridViewTextBoxColumn2693
        '
        DataGridViewTextBoxColumn2693.HeaderText = baa.bae.bX()
        DataGridViewTextBoxColumn2693.Name = baa.bae.BDK
        DataGridViewTextBoxColumn2693.Width = 150
        '
        'DataGridViewTextBoxColumn2694
        '
        DataGridViewTextBoxColumn2694.HeaderText = baa.bae.Yp()
        DataGridViewTextBoxColumn2694.Name = baa.bae.BDk
        DataGridViewTextBoxColumn2694.Width = 50
        '
        'DataGridViewTextBoxColumn2695
        '
        DataGridViewTextBoxColumn2695.HeaderText = baa.bae.Gx()
        DataGridViewTextBoxColumn2695.Name = baa.bae.BDL
        DataGridViewTextBoxColumn2695.Width = 50
        '
        'DataGridViewTextBoxColumn2696
        '
        DataGridViewTextBoxColumn2696.HeaderText = baa.bae.FG()
        DataGridViewTextBoxColumn2696.Name = baa.bae.BDl
        DataGridViewTextBoxColumn2696.Width = 50
        '
        'DataGridViewCheckBoxColumn561
        '
        DataGridViewCheckBoxColumn561.HeaderText = baa.bae.Fu()
        DataGridViewCheckBoxColumn561.Name = baa.bae.BDM
        DataGridViewCheckBoxColumn561.Width = 50
        '
        'DataGridViewTextBoxColumn2697
        '
        DataGridViewTextBoxColumn2697.HeaderText = baa.bae.dV()
        DataGridViewTextBoxColumn2697.Name = baa.bae.BDm
        '
        'DataGridViewTextBoxColumn2698
        '
        DataGridViewTextBoxColumn2698.HeaderText = baa.bae.BN()
        DataGridViewTextBoxColumn2698.Name = baa.bae.BDN
        '
        'DataGridViewTextBoxColumn2699
        '
        DataGridViewTextBoxColumn2699.HeaderText = baa.bae.CY()
        DataGridViewTextBoxColumn2699.Name = baa.bae.BDn
        '
        'DataGridViewTextBoxColumn2700
        '
        DataGridViewTextBoxColumn2700.HeaderText = baa.bae.dY()
        DataGridViewTextBoxColumn2700.Name = baa.bae.BDO
        '
        'DataGridViewCheckBoxColumn562
        '
        DataGridViewCheckBoxColumn562.HeaderText = baa.bae.EW()
        DataGridViewCheckBoxColumn562.Name = baa.bae.BDo
        '
        'DataGridViewTextBoxColumn2701
        '
        DataGridViewTextBoxColumn2701.HeaderText = baa.bae.bW()
        DataGridViewTextBoxColumn2701.Name = baa.bae.BDP
        DataGridViewTextBoxColumn2701.Width = 250
        '
        'DataGridViewTextBoxColumn2702
        '
        DataGridViewTextBoxColumn2702.HeaderText = baa.bae.bw()
        DataGridViewTextBoxColumn2702.Name = baa.bae.BDp
        DataGridViewTextBoxColumn2702.Width = 150
        '
        'DataGridViewTextBoxColumn2703
        '
        DataGridViewTextBoxColumn2703.HeaderText = baa.bae.bX()
        DataGridViewTextBoxColumn2703.Name = baa.bae.BDQ
        DataGridViewTextBoxColumn2703.Width = 150
        '
        'DataGridViewTextBoxColumn2704
        '
        DataGridViewTextBoxColumn2704.HeaderText = baa.bae.Yp()
        DataGridViewTextBoxColumn2704.Name = baa.bae.BDq
        DataGridViewTextBoxColumn2704.Width = 50
        '
        'DataGridViewTextBoxColumn2705
        '
        DataGridViewTextBoxColumn2705.HeaderText = baa.bae.Gx()
        DataGridViewTextBoxColumn2705.Name = baa.bae.BDR
        DataGridViewTextBoxColumn2705.Width = 50
        '
        'DataGridViewTextBoxColumn2706
        '
        DataGridViewTextBoxColumn2706.HeaderText = baa.bae.FG()
        DataGridViewTextBoxColumn2706.Name = baa.bae.BDr
        DataGridViewTextBoxColumn2706.Width = 50
        '
        'DataGridViewCheckBoxColumn563
        '
        DataGridViewCheckBoxColumn563.HeaderText = baa.bae.Fu()
        DataGridViewCheckBoxColumn563.Name = baa.bae.BDS
        DataGridViewCheckBoxColumn563.Width = 50
        '
        'DataGridViewTextBoxColumn2707
        '
        DataGridViewTextBoxColumn2707.HeaderText = baa.bae.dV()
        DataGridViewTextBoxColumn2707.Name = baa.bae.BDs
        '
        'DataGridViewTextBoxColumn2708
        '
        DataGridViewTextBoxColumn2708.HeaderText = baa.bae.BN()
        DataGridViewTextBoxColumn2708.Name = baa.bae.BDT
        '
        'DataGridViewTextBoxColumn2709
        '
        DataGridViewTextBoxColumn2709.HeaderText = baa.bae.CY()
        DataGridViewTextBoxColumn2709.Name = baa.bae.BDt
        '
        'DataGridViewTextBoxColumn2710
        '
        DataGridViewTextBoxColumn2710.HeaderText = baa.bae.dY()
        DataGridViewTextBoxColumn2710.Name = baa.bae.BDU
        '
        'DataGridViewCheckBoxColumn564
        '
        DataGridViewCheckBoxColumn564.HeaderText = baa.bae.EW()
        DataGridViewCheckBoxColumn564.Name = baa.bae.BDu
        '
        'DataGridViewTextBoxColumn2711
        '
        DataGridViewTextBoxColumn2711.HeaderText = baa.bae.bW()
        DataGridViewTextBoxColumn2711.Name = baa.bae.BDV
        DataGridViewTextBoxColumn2711.Width = 250
        '
        'DataGridViewTextBoxColumn2712
        '
        DataGridViewTextBoxColumn2712.HeaderText = baa.bae.bw()
        DataGridViewTextBoxColumn2712.Name = baa.bae.BDv
        DataGridViewTextBoxColumn2712.Width = 150
        '
        'DataGridViewTextBoxColumn2713
        '
        DataGridViewTextBoxColumn2713.HeaderText = baa.bae.bX()
        DataGridViewTextBoxColumn2713.Name = baa.bae.BDW
        DataGridViewTextBoxColumn2713.Width = 150
        '
        'DataGridViewTextBoxColumn2714
        '
        DataGridViewTextBoxColumn2714.HeaderText = baa.bae.Yp()
        DataGridViewTextBoxColumn2714.Name = baa.bae.BDw
        DataGridViewTextBoxColumn2714.Width = 50
        '
        'DataGridViewTextBoxColumn2715
        '
        DataGridViewTextBoxColumn2715.HeaderText = baa.bae.Gx()
        DataGridViewTextBoxColumn2715.Name = baa.bae.BDX
        DataGridViewTextBoxColumn2715.Width = 50
        '
        'DataGridViewTextBoxColumn2716
        '
        DataGridViewTextBoxColumn2716.HeaderText = baa.bae.FG()
        DataGridViewTextBoxColumn2716.Name = baa.bae.BDx
        DataGridViewTextBoxColumn2716.Width = 50
        '
        'DataGridViewCheckBoxColumn565
        '
        DataGridViewCheckBoxColumn565.HeaderText = baa.bae.Fu()
        DataGridViewCheckBoxColumn565.Name = baa.bae.BDY
        DataGridViewCheckBoxColumn565.Width = 50
        '
        'DataGridViewTextBoxColumn2717
        '
        DataGridViewTextBoxColumn2717.HeaderText = baa.bae.dV()
        DataGridViewTextBoxColumn2717.Name = baa.bae.BDy
        '
        'DataGridViewTextBoxColumn2718
        '
        DataGridViewTextBoxColumn2718.HeaderText = baa.bae.BN()
        DataGridViewTextBoxColumn2718.Name = baa.bae.BDZ
        '
        'DataGridViewTextBoxColumn2719
        '
        DataGridViewTextBoxColumn2719.HeaderText = baa.bae.CY()
        DataGridViewTextBoxColumn2719.Name = baa.bae.BDz
        '
        'DataGridViewTextBoxColumn2720
        '
        DataGridViewTextBoxColumn2720.HeaderText = baa.bae.dY()
        DataGridViewTextBoxColumn2720.Name = baa.bae.BdA
        '
        'DataGridViewCheckBoxColumn566
        '
        DataGridViewCheckBoxColumn566.HeaderText = baa.bae.EW()
        DataGridViewCheckBoxColumn566.Name = baa.bae.Bda
        '
        'DataGridViewTextBoxColumn2721
        '
        DataGridViewTextBoxColumn2721.HeaderText = baa.bae.bW()
        DataGridViewTextBoxColumn2721.Name = baa.bae.BdB
        DataGridViewTextBoxColumn2721.Width = 250
        '
        'DataGridViewTextBoxColumn2722
        '
        DataGridViewTextBoxColumn2722.HeaderText = baa.bae.bw()
        DataGridViewTextBoxColumn2722.Name = baa.bae.Bdb
        DataGridViewTextBoxColumn2722.Width = 150
        '
        'DataGridViewTextBoxColumn2723
        '
        DataGridViewTextBoxColumn2723.HeaderText = baa.bae.bX()
        DataGridViewTextBoxColumn2723.Name = baa.bae.BdC
        DataGridViewTextBoxColumn2723.Width = 150
        '
        'DataGridViewTextBoxColumn2724
        '
        DataGridViewTextBoxColumn2724.HeaderText = baa.bae.Yp()
        DataGridViewTextBoxColumn2724.Name = baa.bae.Bdc
        DataGridViewTextBoxColumn2724.Width = 50
        '
        'DataGridViewTextBoxColumn2725
        '
        DataGridViewTextBoxColumn2725.HeaderText = baa.bae.Gx()
        DataGridViewTextBoxColumn2725.Name = baa.bae.BdD
        DataGridViewTextBoxColumn2725.Width = 50
        '
        'DataGridViewTextBoxColumn2726
        '
        DataGridViewTextBoxColumn2726.HeaderText = baa.bae.FG()
        DataGridViewTextBoxColumn2726.Name = baa.bae.Bdd
        DataGridViewTextBoxColumn2726.Width = 50
        '
        'DataGridViewCheckBoxColumn567
        '
        DataGridViewCheckBoxColumn567.HeaderText = baa.bae.Fu()
        DataGridViewCheckBoxColumn567.Name = baa.bae.BdE
        DataGridViewCheckBoxColumn567.Width = 50
        '
        'DataGridViewTextBoxColumn2727
        '
        DataGridViewTextBoxColumn2727.HeaderText = baa.bae.dV()
        DataGridViewTextBoxColumn2727.Name = baa.bae.Bde
        '
        'DataGridViewTextBoxColumn2728
        '
        DataGridViewTextBoxColumn2728.HeaderText = baa.bae.BN()
        DataGridViewTextBoxColumn2728.Name = baa.bae.BdF
        '
        'DataGridViewTextBoxColumn2729
        '
        DataGridViewTextBoxColumn2729.HeaderText = baa.bae.CY()
        DataGridViewTextBoxColumn2729.Name = baa.bae.Bdf
        '
        'DataGridViewTextBoxColumn2730
        '
        DataGridViewTextBoxColumn2730.HeaderText = baa.bae.dY()
        DataGridViewTextBoxColumn2730.Name = baa.bae.BdG
        '
        'DataGridViewCheckBoxColumn568
        '
        DataGridViewCheckBoxColumn568.HeaderText = baa.bae.EW()
        DataGridViewCheckBoxColumn568.Name = baa.bae.Bdg
        '
        'DataGridViewTextBoxColumn2255
        '
        DataGridViewTextBoxColumn2255.HeaderText = baa.bae.dV()
        DataGridViewTextBoxColumn2255.Name = baa.bae.BdH
        '
        'DataGridViewTextBoxColumn2256
        '
        DataGridViewTextBoxColumn2256.HeaderText = baa.bae.Bv()
        DataGridViewTextBoxColumn2256.Name = baa.bae.Bdh
        '
        'DataGridViewTextBoxColumn2257
        '
        DataGridViewTextBoxColumn2257.HeaderText = baa.bae.Ec()
        DataGridViewTextBoxColumn2257.Name = baa.bae.BdI
        '
        'DataGridViewTextBoxColumn2258
        '
        DataGridViewTextBoxColumn2258.HeaderText = baa.bae.ED()
        DataGridViewTextBoxColumn2258.Name = baa.bae.Bdi
        '
        'DataGridViewTextBoxColumn2259
        '
        DataGridViewTextBoxColumn2259.HeaderText = baa.bae.Ed()
        DataGridViewTextBoxColumn2259.Name = baa.bae.BdJ
        '
        'DataGridViewTextBoxColumn2260
        '
        DataGridViewTextBoxColumn2260.HeaderText = baa.bae.dY()
        DataGridViewTextBoxColumn2260.Name = baa.bae.Bdj
        '
        'DataGridViewCheckBoxColumn474
        '
        DataGridViewCheckBoxColumn474.HeaderText = baa.bae.EJ()
        DataGridViewCheckBoxColumn474.Name = baa.bae.BdK
        '
        'DataGridViewTextBoxColumn2261
        '
        DataGridViewTextBoxColumn2261.HeaderText = baa.bae.bW()
        DataGridViewTextBoxColumn2261.Name = baa.bae.Bdk
        '
        'DataGridViewTextBoxColumn2262
        '
        DataGridViewTextBoxColumn2262.HeaderText = baa.bae.bw()
        DataGridViewTextBoxColumn2262.Name = baa.bae.BdL
        '
        'DataGridViewTextBoxColumn2263
        '
        DataGridViewTextBoxColumn2263.HeaderText = baa.bae.bX()
        DataGridViewTextBoxColumn2263.Name = baa.bae.Bdl
        '
        'DataGridViewTextBoxColumn2264
        '
        DataGridViewTextBoxColumn2264.HeaderText = baa.bae.dY()
        DataGridViewTextBoxColumn2264.Name = baa.bae.BdM
        '
        'DataGridViewCheckBoxColumn475
        '
        DataGridViewCheckBoxColumn475.HeaderText = baa.bae.Fu()
        DataGridViewCheckBoxColumn475.Name = baa.bae.Bdm
        '
        'DataGridViewTextBoxColumn2265
        '
        DataGridViewTextBoxColumn2265.HeaderText = baa.bae.dV()
        DataGridViewTextBoxColumn2265.Name = baa.bae.BdN
        '
        'DataGridViewTextBoxColumn2266
        '
        DataGridViewTextBoxColumn2266.HeaderText = baa.bae.cG()
        DataGridViewTextBoxColumn2266.Name = baa.bae.Bdn
        '
        'DataGridViewTextBoxColumn2267
        '
        DataGridViewTextBoxColumn2267.HeaderText = baa.bae.Bv()
        DataGridViewTextBoxColumn2267.Name = baa.bae.BdO
        '
        'DataGridViewTextBoxColumn2268
        '
        DataGridViewTextBoxColumn2268.HeaderText = baa.bae.Ec()
        DataGridViewTextBoxColumn2268.Name = baa.bae.Bdo
        '
        'DataGridViewCheckBoxColumn476
        '
        DataGridViewCheckBoxColumn476.HeaderText = baa.bae.EW()
        DataGridViewCheckBoxColumn476.Name = baa.bae.BdP
        '
        'DataGridViewTextBoxColumn2269
        '
        DataGridViewTextBoxColumn2269.HeaderText = baa.bae.bW()
        DataGridViewTextBoxColumn2269.Name = baa.bae.Bdp
        DataGridViewTextBoxColumn2269.Width = 250
        '
        'DataGridViewTextBoxColumn2270
        '
        DataGridViewTextBoxColumn2270.HeaderText = baa.bae.bw()
        DataGridViewTextBoxColumn2270.Name = baa.bae.BdQ
        DataGridViewTextBoxColumn2270.Width = 150
        '
        'DataGridViewTextBoxColumn2271
        '
        DataGridViewTextBoxColumn2271.HeaderText = baa.bae.bX()
        DataGridViewTextBoxColumn2271.Name = baa.bae.Bdq
        DataGridViewTextBoxColumn2271.Width = 150
        '
        'DataGridViewTextBoxColumn2272
        '
        DataGridViewTextBoxColumn2272.HeaderText = baa.bae.Yp()
        DataGridViewTextBoxColumn2272.Name = baa.bae.BdR
        DataGridViewTextBoxColumn2272.Width = 50
        '
        'DataGridViewTextBoxColumn2273
        '
        DataGridViewTextBoxColumn2273.HeaderText = baa.bae.Gx()
        DataGridViewTextBoxColumn2273.Name = baa.bae.Bdr
        DataGridViewTextBoxColumn2273.Width = 50
        '
        'DataGridViewTextBoxColumn2274
        '
        DataGridViewTextBoxColumn2274.HeaderText = baa.bae.FG()
        DataGridViewTextBoxColumn2274.Name = baa.bae.BdS
        DataGridViewTextBoxColumn2274.Width = 50
        '
        'DataGridViewCheckBoxColumn477
        '
        DataGridViewCheckBoxColumn477.HeaderText = baa.bae.Fu()
        DataGridViewCheckBoxColumn477.Name = baa.bae.Bds
        DataGridViewCheckBoxColumn477.Width = 50
        '
        'DataGridViewTextBoxColumn2275
        '
        DataGridViewTextBoxColumn2275.HeaderText = baa.bae.dV()
        DataGridViewTextBoxColumn2275.Name = baa.bae.BdT
        '
        'DataGridViewTextBoxColumn2276
        '
        DataGridViewTextBoxColumn2276.HeaderText = baa.bae.BN()
        DataGridViewTextBoxColumn2276.Name = baa.bae.Bdt
        '
        'DataGridViewTextBoxColumn2277
        '
        DataGridViewTextBoxColumn2277.HeaderText = baa.bae.CY()
        DataGridViewTextBoxColumn2277.Name = baa.bae.BdU
        '
        'DataGridViewTextBoxColumn2278
        '
        DataGridViewTextBoxColumn2278.HeaderText = baa.bae.dY()
        DataGridViewTextBoxColumn2278.Name = baa.bae.Bdu
        '
        'DataGridViewCheckBoxColumn478
        '
        DataGridViewCheckBoxColumn478.HeaderText = baa.bae.EW()
        DataGridViewCheckBoxColumn478.Name = baa.bae.BdV
        '
        'DataGridViewTextBoxColumn2731
        '
        DataGridViewTextBoxColumn2731.HeaderText = baa.bae.dV()
        DataGridViewTextBoxColumn2731.Name = baa.bae.Bdv
        '
        'DataGridViewTextBoxColumn2732
        '
        DataGridViewTextBoxColumn2732.HeaderText = baa.bae.Bv()
        DataGridViewTextBoxColumn2732.Name = baa.bae.BdW
        '
        'DataGridViewTextBoxColumn2733
        '
        DataGridViewTextBoxColumn2733.HeaderText = baa.bae.Ec()
        DataGridViewTextBoxColumn2733.Name = baa.bae.Bdw
        '
        'DataGridViewTextBoxColumn2734
        '
        DataGridViewTextBoxColumn2734.HeaderText = baa.bae.ED()
        DataGridViewTextBoxColumn2734.Name = baa.bae.BdX
        '
        'DataGridViewTextBoxColumn2735
        '
        DataGridViewTextBoxColumn2735.HeaderText = baa.bae.Ed()
        DataGridViewTextBoxColumn2735.Name = baa.bae.Bdx
        '
        'DataGridViewTextBoxColumn2736
        '
        DataGridViewTextBoxColumn2736.HeaderText = baa.bae.dY()
        DataGridViewTextBoxColumn2736.Name = baa.bae.BdY
        '
        'DataGridViewCheckBoxColumn569
        '
        DataGridViewCheckBoxColumn569.HeaderText = baa.bae.EJ()
        DataGridViewCheckBoxColumn569.Name = baa.bae.Bdy
        '
        'DataGridViewTextBoxColumn2737
        '
        DataGridViewTextBoxColumn2737.HeaderText = baa.bae.bW()
        DataGridViewTextBoxColumn2737.Name = baa.bae.BdZ
        '
        'DataGridViewTextBoxColumn2738
        '
        DataGridViewTextBoxColumn2738.HeaderText = baa.bae.bw()
        DataGridViewTextBoxColumn2738.Name = baa.bae.Bdz
        '
        'DataGridViewTextBoxColumn2739
        '
        DataGridViewTextBoxColumn2739.HeaderText = baa.bae.bX()
        DataGridViewTextBoxColumn2739.Name = baa.bae.BEA
        '
        'DataGridViewTextBoxColumn2740
        '
        DataGridViewTextBoxColumn2740.HeaderText = baa.bae.dY()
        DataGridViewTextBoxColumn2740.Name = baa.bae.BEa
        '
        'DataGridViewCheckBoxColumn570
        '
        DataGridViewCheckBoxColumn570.HeaderText = baa.bae.Fu()
        DataGridViewCheckBoxColumn570.Name = baa.bae.BEB
        '
        'DataGridViewTextBoxColumn2741
        '
        DataGridViewTextBoxColumn2741.HeaderText = baa.bae.dV()
        DataGridViewTextBoxColumn2741.Name = baa.bae.BEb
        '
        'DataGridViewTextBoxColumn2742
        '
        DataGridViewTextBoxColumn2742.HeaderText = baa.bae.cG()
        DataGridViewTextBoxColumn2742.Name = baa.bae.BEC
        '
        'DataGridViewTextBoxColumn2743
        '
        DataGridViewTextBoxColumn2743.HeaderText = baa.bae.Bv()
        DataGridViewTextBoxColumn2743.Name = baa.bae.BEc
        '
        'DataGridViewTextBoxColumn2744
        '
        DataGridViewTextBoxColumn2744.HeaderText = baa.bae.Ec()
        DataGridViewTextBoxColumn2744.Name = baa.bae.BED
        '
        'DataGridViewCheckBoxColumn571
        '
        DataGridViewCheckBoxColumn571.HeaderText = baa.bae.EW()
        DataGridViewCheckBoxColumn571.Name = baa.bae.BEd
        '
        'DataGridViewTextBoxColumn2745
        '
        DataGridViewTextBoxColumn2745.HeaderText = baa.bae.bW()
        DataGridViewTextBoxColumn2745.Name = baa.bae.BEE
        DataGridViewTextBoxColumn2745.Width = 250
        '
        'DataGridViewTextBoxColumn2746
        '
        DataGridViewTextBoxColumn2746.HeaderText = baa.bae.bw()
        DataGridViewTextBoxColumn2746.Name = baa.bae.BEe
        DataGridViewTextBoxColumn2746.Width = 150
        '
        'DataGridViewTextBoxColumn2747
        '
        DataGridViewTextBoxColumn2747.HeaderText = baa.bae.bX()
        DataGridViewTextBoxColumn2747.Name = baa.bae.BEF
        DataGridViewTextBoxColumn2747.Width = 150
        '
        'DataGridViewTextBoxColumn2748
        '
        DataGridViewTextBoxColumn2748.HeaderText = baa.bae.Yp()
        DataGridViewTextBoxColumn2748.Name = baa.bae.BEf
        DataGridViewTextBoxColumn2748.Width = 50
        '
        'DataGridViewTextBoxColumn2749
        '
        DataGridViewTextBoxColumn2749.HeaderText = baa.bae.Gx()
        DataGridViewTextBoxColumn2749.Name = baa.bae.BEG
        DataGridViewTextBoxColumn2749.Width = 50
        '
        'DataGridViewTextBoxColumn2750
        '
        DataGridViewTextBoxColumn2750.HeaderText = baa.bae.FG()
        DataGridViewTextBoxColumn2750.Name = baa.bae.BEg
        DataGridViewTextBoxColumn2750.Width = 50
        '
        'DataGridViewCheckBoxColumn572
        '
        DataGridViewCheckBoxColumn572.HeaderText = baa.bae.Fu()
        DataGridViewCheckBoxColumn572.Name = baa.bae.BEH
        DataGridViewCheckBoxColumn572.Width = 50
        '
        'DataGridViewTextBoxColumn2751
        '
        DataGridViewTextBoxColumn2751.HeaderText = baa.bae.dV()
        DataGridViewTextBoxColumn2751.Name = baa.bae.BEh
        '
        'DataGridViewTextBoxColumn2752
        '
        DataGridViewTextBoxColumn2752.HeaderText = baa.bae.BN()
        DataGridViewTextBoxColumn2752.Name = baa.bae.BEI
        '
        'DataGridViewTextBoxColumn2753
        '
        DataGridViewTextBoxColumn2753.HeaderText = baa.bae.CY()
        DataGridViewTextBoxColumn2753.Name = baa.bae.BEi
        '
        'DataGridViewTextBoxColumn2754
        '
        DataGridViewTextBoxColumn2754.HeaderText = baa.bae.dY()
        DataGridViewTextBoxColumn2754.Name = baa.bae.BEJ
        '
        'DataGridViewCheckBoxColumn573
        '
        DataGridViewCheckBoxColumn573.HeaderText = baa.bae.EW()
        DataGridViewCheckBoxColumn573.Name = baa.bae.BEj
        '
        'DataGridViewTextBoxColumn2755
        '
        DataGridViewTextBoxColumn2755.HeaderText = baa.bae.dV()
        DataGridViewTextBoxColumn2755.Name = baa.bae.BEK
        '
        'DataGridViewTextBoxColumn2756
        '
        DataGridViewTextBoxColumn2756.HeaderText = baa.bae.Bv()
        DataGridViewTextBoxColumn2756.Name = baa.bae.BEk
        '
        'DataGridViewTextBoxColumn2757
        '
        DataGridViewTextBoxColumn2757.HeaderText = baa.bae.Ec()
        DataGridViewTextBoxColumn2757.Name = baa.bae.BEL
        '
        'DataGridViewTextBoxColumn2758
        '
        DataGridViewTextBoxColumn2758.HeaderText = baa.bae.ED()
        DataGridViewTextBoxColumn2758.Name = baa.bae.BEl
        '
        'DataGridViewTextBoxColumn2759
        '
        DataGridViewTextBoxColumn2759.HeaderText = baa.bae.Ed()
        DataGridViewTextBoxColumn2759.Name = baa.bae.BEM
        '
        'DataGridViewTextBoxColumn2760
        '
        DataGridViewTextBoxColumn2760.HeaderText = baa.bae.dY()
        DataGridViewTextBoxColumn2760.Name = baa.bae.BEm
        '
        'DataGridViewCheckBoxColumn574
        '
        DataGridViewCheckBoxColumn574.HeaderText = baa.bae.EJ()
        DataGridViewCheckBoxColumn574.Name = baa.bae.BEN
        '
        'DataGridViewTextBoxColumn2761
        '
        DataGridViewTextBoxColumn2761.HeaderText = baa.bae.bW()
        DataGridViewTextBoxColumn2761.Name = baa.bae.BEn
        '
        'DataGridViewTextBoxColumn2762
        '
        DataGridViewTextBoxColumn2762.HeaderText = baa.bae.bw()
        DataGridViewTextBoxColumn2762.Name = baa.bae.BEO
        '
        'DataGridViewTextBoxColumn2763
        '
        DataGridViewTextBoxColumn2763.HeaderText = baa.bae.bX()
        DataGridViewTextBoxColumn2763.Name = baa.bae.BEo
        '
        'DataGridViewTextBoxColumn2764
        '
        DataGridViewTextBoxColumn2764.HeaderText = baa.bae.dY()
        DataGridViewTextBoxColumn2764.Name = baa.bae.BEP
        '
        'DataGridViewCheckBoxColumn575
        '
        DataGridViewCheckBoxColumn575.HeaderText = baa.bae.Fu()
        DataGridViewCheckBoxColumn575.Name = baa.bae.BEp
        '
        'DataGridViewTextBoxColumn2765
        '
        DataGridViewTextBoxColumn2765.HeaderText = baa.bae.dV()
        DataGridViewTextBoxColumn2765.Name = baa.bae.BEQ
        '
        'DataGridViewTextBoxColumn2766
        '
        DataGridViewTextBoxColumn2766.HeaderText = baa.bae.cG()
        DataGridViewTextBoxColumn2766.Name = baa.bae.BEq
        '
        'DataGridViewTextBoxColumn2767
        '
        DataGridViewTextBoxColumn2767.HeaderText = baa.bae.Bv()
        DataGridViewTextBoxColumn2767.Name = baa.bae.BER
        '
        'DataGridViewTextBoxColumn2768
        '
        DataGridViewTextBoxColumn2768.HeaderText = baa.bae.Ec()
        DataGridViewTextBoxColumn2768.Name = baa.bae.BEr
        '
        'DataGridViewCheckBoxColumn576
        '
        DataGridViewCheckBoxColumn576.HeaderText = baa.bae.EW()
        DataGridViewCheckBoxColumn576.Name = baa.bae.BES
        '
        'DataGridViewTextBoxColumn2769
        '
        DataGridViewTextBoxColumn2769.HeaderText = baa.bae.bW()
        DataGridViewTextBoxColumn2769.Name = baa.bae.BEs
        DataGridViewTextBoxColumn2769.Width = 250
        '
        'DataGridViewTextBoxColumn2770
        '
        DataGridViewTextBoxColumn2770.HeaderText = baa.bae.bw()
        DataGridViewTextBoxColumn2770.Name = baa.bae.BET
        DataGridViewTextBoxColumn2770.Width = 150
        '
        'DataGridViewTextBoxColumn2771
        '
        DataGridViewTextBoxColumn2771.HeaderText = baa.bae.bX()
        DataGridViewTextBoxColumn2771.Name = baa.bae.BEt
        DataGridViewTextBoxColumn2771.Width = 150
        '
        'DataGridViewTextBoxColumn2772
        '
        DataGridViewTextBoxColumn2772.HeaderText = baa.bae.Yp()
        DataGridViewTextBoxColumn2772.Name = baa.bae.BEU
        DataGridViewTextBoxColumn2772.Width = 50
        '
        'DataGridViewTextBoxColumn2773
        '
        DataGridViewTextBoxColumn2773.HeaderText = baa.bae.Gx()
        DataGridViewTextBoxColumn2773.Name = baa.bae.BEu
        DataGridViewTextBoxColumn2773.Width = 50
        '
        'DataGridViewTextBoxColumn2774
        '
        DataGridViewTextBoxColumn2774.HeaderText = baa.bae.FG()
        DataGridViewTextBoxColumn2774.Name = baa.bae.BEV
        DataGridViewTextBoxColumn2774.Width = 50
        '
        'DataGridViewCheckBoxColumn577
        '
        DataGridViewCheckBoxColumn577.HeaderText = baa.bae.Fu()
        DataGridViewCheckBoxColumn577.Name = baa.bae.BEv
        DataGridViewCheckBoxColumn577.Width = 50
        '
        'DataGridViewTextBoxColumn2775
        '
        DataGridViewTextBoxColumn2775.HeaderText = baa.bae.dV()
        DataGridViewTextBoxColumn2775.Name = baa.bae.BEW
        '
        'DataGridViewTextBoxColumn2776
        '
        DataGridViewTextBoxColumn2776.HeaderText = baa.bae.BN()
        DataGridViewTextBoxColumn2776.Name = baa.bae.BEw
        '
        'DataGridViewTextBoxColumn2777
        '
        DataGridViewTextBoxColumn2777.HeaderText = baa.bae.CY()
        DataGridViewTextBoxColumn2777.Name = baa.bae.BEX
        '
        'DataGridViewTextBoxColumn2778
        '
        DataGridViewTextBoxColumn2778.HeaderText = baa.bae.dY()
        DataGridViewTextBoxColumn2778.Name = baa.bae.BEx
        '
        'DataGridViewCheckBoxColumn578
        '
        DataGridViewCheckBoxColumn578.HeaderText = baa.bae.EW()
        DataGridViewCheckBoxColumn578.Name = baa.bae.BEY
        '
        'DataGridViewTextBoxColumn2803
        '
        DataGridViewTextBoxColumn2803.HeaderText = baa.bae.bW()
        DataGridViewTextBoxColumn2803.Name = baa.bae.BEy
        DataGridViewTextBoxColumn2803.Width = 250
        '
        'DataGridViewTextBoxColumn2804
        '
        DataGridViewTextBoxColumn2804.HeaderText = baa.bae.bw()
        DataGridViewTextBoxColumn2804.Name = baa.bae.BEZ
        DataGridViewTextBoxColumn2804.Width = 150
        '
        'DataGridViewTextBoxColumn2805
        '
        DataGridViewTextBoxColumn2805.HeaderText = baa.bae.bX()
        DataGridViewTextBoxColumn2805.Name = baa.bae.BEz
        DataGridViewTextBoxColumn2805.Width = 150
        '
        'DataGridViewTextBoxColumn2806
        '
        DataGridViewTextBoxColumn2806.HeaderText = baa.bae.Yp()
        DataGridViewTextBoxColumn2806.Name = baa.bae.BeA
        DataGridViewTextBoxColumn2806.Width = 50
        '
        'DataGridViewTextBoxColumn2807
        '
        DataGridViewTextBoxColumn2807.HeaderText = baa.bae.Gx()
        DataGridViewTextBoxColumn2807.Name = baa.bae.Bea
        DataGridViewTextBoxColumn2807.Width = 50
        '
        'DataGridViewTextBoxColumn2808
        '
        DataGridViewTextBoxColumn2808.HeaderText = baa.bae.FG()
        DataGridViewTextBoxColumn2808.Name = baa.bae.BeB
        DataGridViewTextBoxColumn2808.Width = 50
        '
        'DataGridViewCheckBoxColumn584
        '
        DataGridViewCheckBoxColumn584.HeaderText = baa.bae.Fu()
        DataGridViewCheckBoxColumn584.Name = baa.bae.Beb
        DataGridViewCheckBoxColumn584.Width = 50
        '
        'DataGridViewTextBoxColumn2809
        '
        DataGridViewTextBoxColumn2809.HeaderText = baa.bae.dV()
        DataGridViewTextBoxColumn2809.Name = baa.bae.BeC
        '
        'DataGridViewTextBoxColumn2810
        '
        DataGridViewTextBoxColumn2810.HeaderText = baa.bae.BN()
        DataGridViewTextBoxColumn2810.Name = baa.bae.Bec
        '
        'DataGridViewTextBoxColumn2811
        '
        DataGridViewTextBoxColumn2811.HeaderText = baa.bae.CY()
        DataGridViewTextBoxColumn2811.Name = baa.bae.BeD
        '
        'DataGridViewTextBoxColumn2812
        '
        DataGridViewTextBoxColumn2812.HeaderText = baa.bae.dY()
        DataGridViewTextBoxColumn2812.Name = baa.bae.Bed
        '
        'DataGridViewCheckBoxColumn585
        '
        DataGridViewCheckBoxColumn585.HeaderText = baa.bae.EW()
        DataGridViewCheckBoxColumn585.Name = baa.bae.BeE
        '
        'DataGridViewTextBoxColumn2813
        '
        DataGridViewTextBoxColumn2813.HeaderText = baa.bae.bW()
        DataGridViewTextBoxColumn2813.Name = baa.bae.Bee
        DataGridViewTextBoxColumn2813.Width = 250
        '
        'DataGridViewTextBoxColumn2814
        '
        DataGridViewTextBoxColumn2814.HeaderText = baa.bae.bw()
        DataGridViewTextBoxColumn2814.Name = baa.bae.BeF
        DataGridViewTextBoxColumn2814.Width = 150
        '
        'DataGridViewTextBoxColumn2815
        '
        DataGridViewTextBoxColumn2815.HeaderText = baa.bae.bX()
        DataGridViewTextBoxColumn2815.Name = baa.bae.Bef
        DataGridViewTextBoxColumn2815.Width = 150
        '
        'DataGridViewTextBoxColumn2816
        '
        DataGridViewTextBoxColumn2816.HeaderText = baa.bae.Yp()
        DataGridViewTextBoxColumn2816.Name = baa.bae.BeG
        DataGridViewTextBoxColumn2816.Width = 50
        '
        'DataGridViewTextBoxColumn2817
        '
        DataGridViewTextBoxColumn2817.HeaderText = baa.bae.Gx()
        DataGridViewTextBoxColumn2817.Name = baa.bae.Beg
        DataGridViewTextBoxColumn2817.Width = 50
        '
        'DataGridViewTextBoxColumn2818
        '
        DataGridViewTextBoxColumn2818.HeaderText = baa.bae.FG()
        DataGridViewTextBoxColumn2818.Name = baa.bae.BeH
        DataGridViewTextBoxColumn2818.Width = 50
        '
        'DataGridViewCheckBoxColumn586
        '
        DataGridViewCheckBoxColumn586.HeaderText = baa.bae.Fu()
        DataGridViewCheckBoxColumn586.Name = baa.bae.Beh
        DataGridViewCheckBoxColumn586.Width = 50
        '
        'DataGridViewTextBoxColumn2819
        '
        DataGridViewTextBoxColumn2819.HeaderText = baa.bae.dV()
        DataGridViewTextBoxColumn2819.Name = baa.bae.BeI
        '
        'DataGridViewTextBoxColumn2820
        '
        DataGridViewTextBoxColumn2820.HeaderText = baa.bae.BN()
        DataGridViewTextBoxColumn2820.Name = baa.bae.Bei
        '
        'DataGridViewTextBoxColumn2821
        '
        DataGridViewTextBoxColumn2821.HeaderText = baa.bae.CY()
        DataGridViewTextBoxColumn2821.Name = baa.bae.BeJ
        '
        'DataGridViewTextBoxColumn2822
        '
        DataGridViewTextBoxColumn2822.HeaderText = baa.bae.dY()
        DataGridViewTextBoxColumn2822.Name = baa.bae.Bej
        '
        'DataGridViewCheckBoxColumn587
        '
        DataGridViewCheckBoxColumn587.HeaderText = baa.bae.EW()
        DataGridViewCheckBoxColumn587.Name = baa.bae.BeK
        '
        'DataGridViewTextBoxColumn2823
        '
        DataGridViewTextBoxColumn2823.HeaderText = baa.bae.bW()
        DataGridViewTextBoxColumn2823.Name = baa.bae.Bek
        DataGridViewTextBoxColumn2823.Width = 250
        '
        'DataGridViewTextBoxColumn2824
        '
        DataGridViewTextBoxColumn2824.HeaderText = baa.bae.bw()
        DataGridViewTextBoxColumn2824.Name = baa.bae.BeL
        DataGridViewTextBoxColumn2824.Width = 150
        '
        'DataGridViewTextBoxColumn2825
        '
        DataGridViewTextBoxColumn2825.HeaderText = baa.bae.bX()
        DataGridViewTextBoxColumn2825.Name = baa.bae.Bel
        DataGridViewTextBoxColumn2825.Width = 150
        '
        'DataGridViewTextBoxColumn2826
        '
        DataGridViewTextBoxColumn2826.HeaderText = baa.bae.Yp()
        DataGridViewTextBoxColumn2826.Name = baa.bae.BeM
        DataGridViewTextBoxColumn2826.Width = 50
        '
        'DataGridViewTextBoxColumn2827
        '
        DataGridViewTextBoxColumn2827.HeaderText = baa.bae.Gx()
        DataGridViewTextBoxColumn2827.Name = baa.bae.Bem
        DataGridViewTextBoxColumn2827.Width = 50
        '
        'DataGridViewTextBoxColumn2828
        '
        DataGridViewTextBoxColumn2828.HeaderText = baa.bae.FG()
        DataGridViewTextBoxColumn2828.Name = baa.bae.BeN
        DataGridViewTextBoxColumn2828.Width = 50
        '
        'DataGridViewCheckBoxColumn588
        '
        DataGridViewCheckBoxColumn588.HeaderText = baa.bae.Fu()
        DataGridViewCheckBoxColumn588.Name = baa.bae.Ben
        DataGridViewCheckBoxColumn588.Width = 50
        '
        'DataGridViewTextBoxColumn2829
        '
        DataGridViewTextBoxColumn2829.HeaderText = baa.bae.dV()
        DataGridViewTextBoxColumn2829.Name = baa.bae.BeO
        '
        'DataGridViewTextBoxColumn2830
        '
        DataGridViewTextBoxColumn2830.HeaderText = baa.bae.BN()
        DataGridViewTextBoxColumn2830.Name = baa.bae.Beo
        '
        'DataGridViewTextBoxColumn2831
        '
        DataGridViewTextBoxColumn2831.HeaderText = baa.bae.CY()
        DataGridViewTextBoxColumn2831.Name = baa.bae.BeP
        '
        'DataGridViewTextBoxColumn2832
        '
        DataGridViewTextBoxColumn2832.HeaderText = baa.bae.dY()
        DataGridViewTextBoxColumn2832.Name = baa.bae.Bep
        '
        'DataGridViewCheckBoxColumn589
        '
        DataGridViewCheckBoxColumn589.HeaderText = baa.bae.EW()
        DataGridViewCheckBoxColumn589.Name = baa.bae.BeQ
        '
        'DataGridViewTextBoxColumn2833
        '
        DataGridViewTextBoxColumn2833.HeaderText = baa.bae.bW()
        DataGridViewTextBoxColumn2833.Name = baa.bae.Beq
        DataGridViewTextBoxColumn2833.Width = 250
        '
        'DataGridViewTextBoxColumn2834
        '
        DataGridViewTextBoxColumn2834.HeaderText = baa.bae.bw()
        DataGridViewTextBoxColumn2834.Name = baa.bae.BeR
        DataGridViewTextBoxColumn2834.Width = 150
        '
        'DataGridViewTextBoxColumn2835
        '
        DataGridViewTextBoxColumn2835.HeaderText = baa.bae.bX()
        DataGridViewTextBoxColumn2835.Name = baa.bae.Ber
        DataGridViewTextBoxColumn2835.Width = 150
        '
        'DataGridViewTextBoxColumn2836
        '
        DataGridViewTextBoxColumn2836.HeaderText = baa.bae.Yp()
        DataGridViewTextBoxColumn2836.Name = baa.bae.BeS
        DataGridViewTextBoxColumn2836.Width = 50
        '
        'DataGridViewTextBoxColumn2837
        '
        DataGridViewTextBoxColumn2837.HeaderText = baa.bae.Gx()
        DataGridViewTextBoxColumn2837.Name = baa.bae.Bes
        DataGridViewTextBoxColumn2837.Width = 50
        '
        'DataGridViewTextBoxColumn2838
        '
        DataGridViewTextBoxColumn2838.HeaderText = baa.bae.FG()
        DataGridViewTextBoxColumn2838.Name = baa.bae.BeT
        DataGridViewTextBoxColumn2838.Width = 50
        '
        'DataGridViewCheckBoxColumn590
        '
        DataGridViewCheckBoxColumn590.HeaderText = baa.bae.Fu()
        DataGridViewCheckBoxColumn590.Name = baa.bae.Bet
        DataGridViewCheckBoxColumn590.Width = 50
        '
        'DataGridViewTextBoxColumn2839
        '
        DataGridViewTextBoxColumn2839.HeaderText = baa.bae.dV()
        DataGridViewTextBoxColumn2839.Name = baa.bae.BeU
        '
        'DataGridViewTextBoxColumn2840
        '
        DataGridViewTextBoxColumn2840.HeaderText = baa.bae.BN()
        DataGridViewTextBoxColumn2840.Name = baa.bae.Beu
        '
        'DataGridViewTextBoxColumn2841
        '
        DataGridViewTextBoxColumn2841.HeaderText = baa.bae.CY()
        DataGridViewTextBoxColumn2841.Name = baa.bae.BeV
        '
        'DataGridViewTextBoxColumn2842
        '
        DataGridViewTextBoxColumn2842.HeaderText = baa.bae.dY()
        DataGridViewTextBoxColumn2842.Name = baa.bae.Bev
        '
        'DataGridViewCheckBoxColumn591
        '
        DataGridViewCheckBoxColumn591.HeaderText = baa.bae.EW()
        DataGridViewCheckBoxColumn591.Name = baa.bae.BeW
        '
        'DataGridViewTextBoxColumn2843
        '
        DataGridViewTextBoxColumn2843.HeaderText = baa.bae.bW()
        DataGridViewTextBoxColumn2843.Name = baa.bae.Bew
        DataGridViewTextBoxColumn2843.Width = 250
        '
        'DataGridViewTextBoxColumn2844
        '
        DataGridViewTextBoxColumn2844.HeaderText = baa.bae.bw()
        DataGridViewTextBoxColumn2844.Name = baa.bae.BeX
        DataGridViewTextBoxColumn2844.Width = 150
        '
        'DataGridViewTextBoxColumn2845
        '
        DataGridViewTextBoxColumn2845.HeaderText = baa.bae.bX()
        DataGridViewTextBoxColumn2845.Name = baa.bae.Bex
        DataGridViewTextBoxColumn2845.Width = 150
        '
        'DataGridViewTextBoxColumn2846
        '
        DataGridViewTextBoxColumn2846.HeaderText = baa.bae.Yp()
        DataGridViewTextBoxColumn2846.Name = baa.bae.BeY
        DataGridViewTextBoxColumn2846.Width = 50
        '
        'DataGridViewTextBoxColumn2847
        '
        DataGridViewTextBoxColumn2847.HeaderText = baa.bae.Gx()
        DataGridViewTextBoxColumn2847.Name = baa.bae.Bey
        DataGridViewTextBoxColumn2847.Width = 50
        '
        'DataGridViewTextBoxColumn2848
        '
        DataGridViewTextBoxColumn2848.HeaderText = baa.bae.FG()
        DataGridViewTextBoxColumn2848.Name = baa.bae.BeZ
        DataGridViewTextBoxColumn2848.Width = 50
        '
        'DataGridViewCheckBoxColumn592
        '
        DataGridViewCheckBoxColumn592.HeaderText = baa.bae.Fu()
        DataGridViewCheckBoxColumn592.Name = baa.bae.Bez
        DataGridViewCheckBoxColumn592.Width = 50
        '
        'DataGridViewTextBoxColumn2849
        '
        DataGridViewTextBoxColumn2849.HeaderText = baa.bae.dV()
        DataGridViewTextBoxColumn2849.Name = baa.bae.BFA
        '
        'DataGridViewTextBoxColumn2850
        '
        DataGridViewTextBoxColumn2850.HeaderText = baa.bae.BN()
        DataGridViewTextBoxColumn2850.Name = baa.bae.BFa
        '
        'DataGridViewTextBoxColumn2851
        '
        DataGridViewTextBoxColumn2851.HeaderText = baa.bae.CY()
        DataGridViewTextBoxColumn2851.Name = baa.bae.BFB
        '
        'DataGridViewTextBoxColumn2852
        '
        DataGridViewTextBoxColumn2852.HeaderText = baa.bae.dY()
        DataGridViewTextBoxColumn2852.Name = baa.bae.BFb
        '
        'DataGridViewCheckBoxColumn593
        '
        DataGridViewCheckBoxColumn593.HeaderText = baa.bae.EW()
        DataGridViewCheckBoxColumn593.Name = baa.bae.BFC
        '
        'DataGridViewTextBoxColumn2853
        '
        DataGridViewTextBoxColumn2853.HeaderText = baa.bae.bW()
        DataGridViewTextBoxColumn2853.Name = baa.bae.BFc
        DataGridViewTextBoxColumn2853.Width = 250
        '
        'DataGridViewTextBoxColumn2854
        '
        DataGridViewTextBoxColumn2854.HeaderText = baa.bae.bw()
        DataGridViewTextBoxColumn2854.Name = baa.bae.BFD
        DataGridViewTextBoxColumn2854.Width = 150
        '
        'DataGridViewTextBoxColumn2855
        '
        DataGridViewTextBoxColumn2855.HeaderText = baa.bae.bX()
        DataGridViewTextBoxColumn2855.Name = baa.bae.BFd
        DataGridViewTextBoxColumn2855.Width = 150
        '
        'DataGridViewTextBoxColumn2856
        '
        DataGridViewTextBoxColumn2856.HeaderText = baa.bae.Yp()
        DataGridViewTextBoxColumn2856.Name = baa.bae.BFE
        DataGridViewTextBoxColumn2856.Width = 50
        '
        'DataGridViewTextBoxColumn2857
        '
        DataGridViewTextBoxColumn2857.HeaderText = baa.bae.Gx()
        DataGridViewTextBoxColumn2857.Name = baa.bae.BFe
        DataGridViewTextBoxColumn2857.Width = 50
        '
        'DataGridViewTextBoxColumn2858
        '
        DataGridViewTextBoxColumn2858.HeaderText = baa.bae.FG()
        DataGridViewTextBoxColumn2858.Name = baa.bae.BFF
        DataGridViewTextBoxColumn2858.Width = 50
        '
        'DataGridViewCheckBoxColumn594
        '
        DataGridViewCheckBoxColumn594.HeaderText = baa.bae.Fu()
        DataGridViewCheckBoxColumn594.Name = baa.bae.BFf
        DataGridViewCheckBoxColumn594.Width = 50
        '
        'DataGridViewTextBoxColumn2859
        '
        DataGridViewTextBoxColumn2859.HeaderText = baa.bae.dV()
        DataGridViewTextBoxColumn2859.Name = baa.bae.BFG
        '
        'DataGridViewTextBoxColumn2860
        '
        DataGridViewTextBoxColumn2860.HeaderText = baa.bae.BN()
        DataGridViewTextBoxColumn2860.Name = baa.bae.BFg
        '
        'DataGridViewTextBoxColumn2861
        '
        DataGridViewTextBoxColumn2861.HeaderText = baa.bae.CY()
        DataGridViewTextBoxColumn2861.Name = baa.bae.BFH
        '
        'DataGridViewTextBoxColumn2862
        '
        DataGridViewTextBoxColumn2862.HeaderText = baa.bae.dY()
        DataGridViewTextBoxColumn2862.Name = baa.bae.BFh
        '
        'DataGridViewCheckBoxColumn595
        '
        DataGridViewCheckBoxColumn595.HeaderText = baa.bae.EW()
        DataGridViewCheckBoxColumn595.Name = baa.bae.BFI
        '
        'DataGridViewTextBoxColumn2863
        '
        DataGridViewTextBoxColumn2863.HeaderText = baa.bae.bW()
        DataGridViewTextBoxColumn2863.Name = baa.bae.BFi
        DataGridViewTextBoxColumn2863.Width = 250
        '
        'DataGridViewTextBoxColumn2864
        '
        DataGridViewTextBoxColumn2864.HeaderText = baa.bae.bw()
        DataGridViewTextBoxColumn2864.Name = baa.bae.BFJ
        DataGridViewTextBoxColumn2864.Width = 150
        '
        'DataGridViewTextBoxColumn2865
        '
        DataGridViewTextBoxColumn2865.HeaderText = baa.bae.bX()
        DataGridViewTextBoxColumn2865.Name = baa.bae.BFj
        DataGridViewTextBoxColumn2865.Width = 150
        '
        'DataGridViewTextBoxColumn2866
        '
        DataGridViewTextBoxColumn2866.HeaderText = baa.bae.Yp()
        DataGridViewTextBoxColumn2866.Name = baa.bae.BFK
        DataGridViewTextBoxColumn2866.Width = 50
        '
        'DataGridViewTextBoxColumn2867
        '
        DataGridViewTextBoxColumn2867.HeaderText = baa.bae.Gx()
        DataGridViewTextBoxColumn2867.Name = baa.bae.BFk
        DataGridViewTextBoxColumn2867.Width = 50
        '
        'DataGridViewTextBoxColumn2868
        '
        DataGridViewTextBoxColumn2868.HeaderText = baa.bae.FG()
        DataGridViewTextBoxColumn2868.Name = baa.bae.BFL
        DataGridViewTextBoxColumn2868.Width = 50
        '
        'DataGridViewCheckBoxColumn596
        '
        DataGridViewCheckBoxColumn596.HeaderText = baa.bae.Fu()
        DataGridViewCheckBoxColumn596.Name = baa.bae.BFl
        DataGridViewCheckBoxColumn596.Width = 50
        '
        'DataGridViewTextBoxColumn2869
        '
        DataGridViewTextBoxColumn2869.HeaderText = baa.bae.dV()
        DataGridViewTextBoxColumn2869.Name = baa.bae.BFM
        '
        'DataGridViewTextBoxColumn2870
        '
        DataGridViewTextBoxColumn2870.HeaderText = baa.bae.BN()
        DataGridViewTextBoxColumn2870.Name = baa.bae.BFm
        '
        'DataGridViewTextBoxColumn2871
        '
        DataGridViewTextBoxColumn2871.HeaderText = baa.bae.CY()
        DataGridViewTextBoxColumn2871.Name = baa.bae.BFN
        '
        'DataGridViewTextBoxColumn2872
        '
        DataGridViewTextBoxColumn2872.HeaderText = baa.bae.dY()
        DataGridViewTextBoxColumn2872.Name = baa.bae.BFn
        '
        'DataGridViewCheckBoxColumn597
        '
        DataGridViewCheckBoxColumn597.HeaderText = baa.bae.EW()
        DataGridViewCheckBoxColumn597.Name = baa.bae.BFO
        '
        'DataGridViewTextBoxColumn2873
        '
        DataGridViewTextBoxColumn2873.HeaderText = baa.bae.bW()
        DataGridViewTextBoxColumn2873.Name = baa.bae.BFo
        DataGridViewTextBoxColumn2873.Width = 250
        '
        'DataGridViewTextBoxColumn2874
        '
        DataGridViewTextBoxColumn2874.HeaderText = baa.bae.bw()
        DataGridViewTextBoxColumn2874.Name = baa.bae.BFP
        DataGridViewTextBoxColumn2874.Width = 150
        '
        'DataGridViewTextBoxColumn2875
        '
        DataGridViewTextBoxColumn2875.HeaderText = baa.bae.bX()
        DataGridViewTextBoxColumn2875.Name = baa.bae.BFp
        DataGridViewTextBoxColumn2875.Width = 150
        '
        'DataGridViewTextBoxColumn2876
        '
        DataGridViewTextBoxColumn2876.HeaderText = baa.bae.Yp()
        DataGridViewTextBoxColumn2876.Name = baa.bae.BFQ
        DataGridViewTextBoxColumn2876.Width = 50
        '
        'DataGridViewTextBoxColumn2877
        '
        DataGridViewTextBoxColumn2877.HeaderText = baa.bae.Gx()
        DataGridViewTextBoxColumn2877.Name = baa.bae.BFq
        DataGridViewTextBoxColumn2877.Width = 50
        '
        'DataGridViewTextBoxColumn2878
        '
        DataGridViewTextBoxColumn2878.HeaderText = baa.bae.FG()
        DataGridViewTextBoxColumn2878.Name = baa.bae.BFR
        DataGridViewTextBoxColumn2878.Width = 50
        '
        'DataGridViewCheckBoxColumn598
        '
        DataGridViewCheckBoxColumn598.HeaderText = baa.bae.Fu()
        DataGridViewCheckBoxColumn598.Name = baa.bae.BFr
        DataGridViewCheckBoxColumn598.Width = 50
        '
        'DataGridViewTextBoxColumn2879
        '
        DataGridViewTextBoxColumn2879.HeaderText = baa.bae.dV()
        DataGridViewTextBoxColumn2879.Name = baa.bae.BFS
        '
        'DataGridViewTextBoxColumn2880
        '
        DataGridViewTextBoxColumn2880.HeaderText = baa.bae.BN()
        DataGridViewTextBoxColumn2880.Name = baa.bae.BFs
        '
        'DataGridViewTextBoxColumn2881
        '
        DataGridViewTextBoxColumn2881.HeaderText = baa.bae.CY()
        DataGridViewTextBoxColumn2881.Name = baa.bae.BFT
        '
        'DataGridViewTextBoxColumn2882
        '
        DataGridViewTextBoxColumn2882.HeaderText = baa.bae.dY()
        DataGridViewTextBoxColumn2882.Name = baa.bae.BFt
        '
        'DataGridViewCheckBoxColumn599
        '
        DataGridViewCheckBoxColumn599.HeaderText = baa.bae.EW()
        DataGridViewCheckBoxColumn599.Name = baa.bae.BFU
        '
        'DataGridViewTextBoxColumn2883
        '
        DataGridViewTextBoxColumn2883.HeaderText = baa.bae.bW()
        DataGridViewTextBoxColumn2883.Name = baa.bae.BFu
        DataGridViewTextBoxColumn2883.Width = 250
        '
        'DataGridViewTextBoxColumn2884
        '
        DataGridViewTextBoxColumn2884.HeaderText = baa.bae.bw()
        DataGridViewTextBoxColumn2884.Name = baa.bae.BFV
        DataGridViewTextBoxColumn2884.Width = 150
        '
        'DataGridViewTextBoxColumn2885
        '
        DataGridViewTextBoxColumn2885.HeaderText = baa.bae.bX()
        DataGridViewTextBoxColumn2885.Name = baa.bae.BFv
        DataGridViewTextBoxColumn2885.Width = 150
        '
        'DataGridViewTextBoxColumn2886
        '
        DataGridViewTextBoxColumn2886.HeaderText = baa.bae.Yp()
        DataGridViewTextBoxColumn2886.Name = baa.bae.BFW
        DataGridViewTextBoxColumn2886.Width = 50
        '
        'DataGridViewTextBoxColumn2887
        '
        DataGridViewTextBoxColumn2887.HeaderText = baa.bae.Gx()
        DataGridViewTextBoxColumn2887.Name = baa.bae.BFw
        DataGridViewTextBoxColumn2887.Width = 50
        '
        'DataGridViewTextBoxColumn2888
        '
        DataGridViewTextBoxColumn2888.HeaderText = baa.bae.FG()
        DataGridViewTextBoxColumn2888.Name = baa.bae.BFX
        DataGridViewTextBoxColumn2888.Width = 50
        '
        'DataGridViewCheckBoxColumn600
        '
        DataGridViewCheckBoxColumn600.HeaderText = baa.bae.Fu()
        DataGridViewCheckBoxColumn600.Name = baa.bae.BFx
        DataGridViewCheckBoxColumn600.Width = 50
        '
        'DataGridViewTextBoxColumn2889
        '
        DataGridViewTextBoxColumn2889.HeaderText = baa.bae.dV()
        DataGridViewTextBoxColumn2889.Name = baa.bae.BFY
        '
        'DataGridViewTextBoxColumn2890
        '
        DataGridViewTextBoxColumn2890.HeaderText = baa.bae.BN()
        DataGridViewTextBoxColumn2890.Name = baa.bae.BFy
        '
        'DataGridViewTextBoxColumn2891
        '
        DataGridViewTextBoxColumn2891.HeaderText = baa.bae.CY()
        DataGridViewTextBoxColumn2891.Name = baa.bae.BFZ
        '
        'DataGridViewTextBoxColumn2892
        '
        DataGridViewTextBoxColumn2892.HeaderText = baa.bae.dY()
        DataGridViewTextBoxColumn2892.Name = baa.bae.BFz
        '
        'DataGridViewCheckBoxColumn601
        '
        DataGridViewCheckBoxColumn601.HeaderText = baa.bae.EW()
        DataGridViewCheckBoxColumn601.Name = baa.bae.BfA
        '
        'DataGridViewTextBoxColumn2893
        '
        DataGridViewTextBoxColumn2893.HeaderText = baa.bae.bW()
        DataGridViewTextBoxColumn2893.Name = baa.bae.Bfa
        DataGridViewTextBoxColumn2893.Width = 250
        '
        'DataGridViewTextBoxColumn2894
        '
        DataGridViewTextBoxColumn2894.HeaderText = baa.bae.bw()
        DataGridViewTextBoxColumn2894.Name = baa.bae.BfB
        DataGridViewTextBoxColumn2894.Width = 150
        '
        'DataGridViewTextBoxColumn2895
        '
        DataGridViewTextBoxColumn2895.HeaderText = baa.bae.bX()
        DataGridViewTextBoxColumn2895.Name = baa.bae.Bfb
        DataGridViewTextBoxColumn2895.Width = 150
        '
        'DataGridViewTextBoxColumn2896
        '
        DataGridViewTextBoxColumn2896.HeaderText = baa.bae.Yp()
        DataGridViewTextBoxColumn2896.Name = baa.bae.BfC
        DataGridViewTextBoxColumn2896.Width = 50
        '
        'DataGridViewTextBoxColumn2897
        '
        DataGridViewTextBoxColumn2897.HeaderText = baa.bae.Gx()
        DataGridViewTextBoxColumn2897.Name = baa.bae.Bfc
        DataGridViewTextBoxColumn2897.Width = 50
        '
        'DataGridViewTextBoxColumn2898
        '
        DataGridViewTextBoxColumn2898.HeaderText = baa.bae.FG()
        DataGridViewTextBoxColumn2898.Name = baa.bae.BfD
        DataGridViewTextBoxColumn2898.Width = 50
        '
        'DataGridViewCheckBoxColumn602
        '
        DataGridViewCheckBoxColumn602.HeaderText = baa.bae.Fu()
        DataGridViewCheckBoxColumn602.Name = baa.bae.Bfd
        DataGridViewCheckBoxColumn602.Width = 50
        '
        'DataGridViewTextBoxColumn2899
        '
        DataGridViewTextBoxColumn2899.HeaderText = baa.bae.dV()
        DataGridViewTextBoxColumn2899.Name = baa.bae.BfE
        '
        'DataGridViewTextBoxColumn2900
        '
        DataGridViewTextBoxColumn2900.HeaderText = baa.bae.BN()
        DataGridViewTextBoxColumn2900.Name = baa.bae.Bfe
        '
        'DataGridViewTextBoxColumn2901
        '
        DataGridViewTextBoxColumn2901.HeaderText = baa.bae.CY()
        DataGridViewTextBoxColumn2901.Name = baa.bae.BfF
        '
        'DataGridViewTextBoxColumn2902
        '
        DataGridViewTextBoxColumn2902.HeaderText = baa.bae.dY()
        DataGridViewTextBoxColumn2902.Name = baa.bae.Bff
        '
        'DataGridViewCheckBoxColumn603
        '
        DataGridViewCheckBoxColumn603.HeaderText = baa.bae.EW()
        DataGridViewCheckBoxColumn603.Name = baa.bae.BfG
        '
        'DataGridViewTextBoxColumn2903
        '
        DataGridViewTextBoxColumn2903.HeaderText = baa.bae.bW()
        DataGridViewTextBoxColumn2903.Name = baa.bae.Bfg
        DataGridViewTextBoxColumn2903.Width = 250
        '
        'DataGridViewTextBoxColumn2904
        '
        DataGridViewTextBoxColumn2904.HeaderText = baa.bae.bw()
        DataGridViewTextBoxColumn2904.Name = baa.bae.BfH
        DataGridViewTextBoxColumn2904.Width = 150
        '
        'DataGridViewTextBoxColumn2905
        '
        DataGridViewTextBoxColumn2905.HeaderText = baa.bae.bX()
        DataGridViewTextBoxColumn2905.Name = baa.bae.Bfh
        DataGridViewTextBoxColumn2905.Width = 150
        '
        'DataGridViewTextBoxColumn2906
        '
        DataGridViewTextBoxColumn2906.HeaderText = baa.bae.Yp()
        DataGridViewTextBoxColumn2906.Name = baa.bae.BfI
        DataGridViewTextBoxColumn2906.Width = 50
        '
        'DataGridViewTextBoxColumn2907
        '
        DataGridViewTextBoxColumn2907.HeaderText = baa.bae.Gx()
        DataGridViewTextBoxColumn2907.Name = baa.bae.Bfi
        DataGridViewTextBoxColumn2907.Width = 50
        '
        'DataGridViewTextBoxColumn2908
        '
        DataGridViewTextBoxColumn2908.HeaderText = baa.bae.FG()
        DataGridViewTextBoxColumn2908.Name = baa.bae.BfJ
        DataGridViewTextBoxColumn2908.Width = 50
        '
        'DataGridViewCheckBoxColumn604
        '
        DataGridViewCheckBoxColumn604.HeaderText = baa.bae.Fu()
        DataGridViewCheckBoxColumn604.Name = baa.bae.Bfj
        DataGridViewCheckBoxColumn604.Width = 50
        '
        'DataGridViewTextBoxColumn2909
        '
        DataGridViewTextBoxColumn2909.HeaderText = baa.bae.dV()
        DataGridViewTextBoxColumn2909.Name = baa.bae.BfK
        '
        'DataGridViewTextBoxColumn2910
        '
        DataGridViewTextBoxColumn2910.HeaderText = baa.bae.BN()
        DataGridViewTextBoxColumn2910.Name = baa.bae.Bfk
        '
        'DataGridViewTextBoxColumn2911
        '
        DataGridViewTextBoxColumn2911.HeaderText = baa.bae.CY()
        DataGridViewTextBoxColumn2911.Name = baa.bae.BfL
        '
        'DataGridViewTextBoxColumn2912
        '
        DataGridViewTextBoxColumn2912.HeaderText = baa.bae.dY()
        DataGridViewTextBoxColumn2912.Name = baa.bae.Bfl
        '
        'DataGridViewCheckBoxColumn605
        '
        DataGridViewCheckBoxColumn605.HeaderText = baa.bae.EW()
        DataGridViewCheckBoxColumn605.Name = baa.bae.BfM
        '
        'DataGridViewTextBoxColumn2913
        '
        DataGridViewTextBoxColumn2913.HeaderText = baa.bae.bW()
        DataGridViewTextBoxColumn2913.Name = baa.bae.Bfm
        DataGridViewTextBoxColumn2913.Width = 250
        '
        'DataGridViewTextBoxColumn2914
        '
        DataGridViewTextBoxColumn2914.HeaderText = baa.bae.bw()
        DataGridViewTextBoxColumn2914.Name = baa.bae.BfN
        DataGridViewTextBoxColumn2914.Width = 150
        '
        'DataGridViewTextBoxColumn2915
        '
        DataGridViewTextBoxColumn2915.HeaderText = baa.bae.bX()
        DataGridViewTextBoxColumn2915.Name = baa.bae.Bfn
        DataGridViewTextBoxColumn2915.Width = 150
        '
        'DataGridViewTextBoxColumn2916
        '
        DataGridViewTextBoxColumn2916.HeaderText = baa.bae.Yp()
        DataGridViewTextBoxColumn2916.Name = baa.bae.BfO
        DataGridViewTextBoxColumn2916.Width = 50
        '
        'DataGridViewTextBoxColumn2917
        '
        DataGridViewTextBoxColumn2917.HeaderText = baa.bae.Gx()
        DataGridViewTextBoxColumn2917.Name = baa.bae.Bfo
        DataGridViewTextBoxColumn2917.Width = 50
        '
        'DataGridViewTextBoxColumn2918
        '
        DataGridViewTextBoxColumn2918.HeaderText = baa.bae.FG()
        DataGridViewTextBoxColumn2918.Name = baa.bae.BfP
        DataGridViewTextBoxColumn2918.Width = 50
        '
        'DataGridViewCheckBoxColumn606
        '
        DataGridViewCheckBoxColumn606.HeaderText = baa.bae.Fu()
        DataGridViewCheckBoxColumn606.Name = baa.bae.Bfp
        DataGridViewCheckBoxColumn606.Width = 50
        '
        'DataGridViewTextBoxColumn2919
        '
        DataGridViewTextBoxColumn2919.HeaderText = baa.bae.dV()
        DataGridViewTextBoxColumn2919.Name = baa.bae.BfQ
        '
        'DataGridViewTextBoxColumn2920
        '
        DataGridViewTextBoxColumn2920.HeaderText = baa.bae.BN()
        DataGridViewTextBoxColumn2920.Name = baa.bae.Bfq
        '
        'DataGridViewTextBoxColumn2921
        '
        DataGridViewTextBoxColumn2921.HeaderText = baa.bae.CY()
        DataGridViewTextBoxColumn2921.Name = baa.bae.BfR
        '
        'DataGridViewTextBoxColumn2922
        '
        DataGridViewTextBoxColumn2922.HeaderText = baa.bae.dY()
        DataGridViewTextBoxColumn2922.Name = baa.bae.Bfr
        '
        'DataGridViewCheckBoxColumn607
        '
        DataGridViewCheckBoxColumn607.HeaderText = baa.bae.EW()
        DataGridViewCheckBoxColumn607.Name = baa.bae.BfS
        '
        'DataGridViewTextBoxColumn2923
        '
        DataGridViewTextBoxColumn2923.HeaderText = baa.bae.bW()
        DataGridViewTextBoxColumn2923.Name = baa.bae.Bfs
        DataGridViewTextBoxColumn2923.Width = 250
        '
        'DataGridViewTextBoxColumn2924
        '
        DataGridViewTextBoxColumn2924.HeaderText = baa.bae.bw()
        DataGridViewTextBoxColumn2924.Name = baa.bae.BfT
        DataGridViewTextBoxColumn2924.Width = 150
        '
        'DataGridViewTextBoxColumn2925
        '
        DataGridViewTextBoxColumn2925.HeaderText = baa.bae.bX()
        DataGridViewTextBoxColumn2925.Name = baa.bae.Bft
        DataGridViewTextBoxColumn2925.Width = 150
        '
        'DataGridViewTextBoxColumn2926
        '
        DataGridViewTextBoxColumn2926.HeaderText = baa.bae.Yp()
        DataGridViewTextBoxColumn2926.Name = baa.bae.BfU
        DataGridViewTextBoxColumn2926.Width = 50
        '
        'DataGridViewTextBoxColumn2927
        '
        DataGridViewTextBoxColumn2927.HeaderText = baa.bae.Gx()
        DataGridViewTextBoxColumn2927.Name = baa.bae.Bfu
        DataGridViewTextBoxColumn2927.Width = 50
        '
        'DataGridViewTextBoxColumn2928
        '
        DataGridViewTextBoxColumn2928.HeaderText = baa.bae.FG()
        DataGridViewTextBoxColumn2928.Name = baa.bae.BfV
        DataGridViewTextBoxColumn2928.Width = 50
        '
        'DataGridViewCheckBoxColumn608
        '
        DataGridViewCheckBoxColumn608.HeaderText = baa.bae.Fu()
        DataGridViewCheckBoxColumn608.Name = baa.bae.Bfv
        DataGridViewCheckBoxColumn608.Width = 50
        '
        'DataGridViewTextBoxColumn2929
        '
        DataGridViewTextBoxColumn2929.HeaderText = baa.bae.dV()
        DataGridViewTextBoxColumn2929.Name = baa.bae.BfW
        '
        'DataGridViewTextBoxColumn2930
        '
        DataGridViewTextBoxColumn2930.HeaderText = baa.bae.BN()
        DataGridViewTextBoxColumn2930.Name = baa.bae.Bfw
        '
        'DataGridViewTextBoxColumn2931
        '
        DataGridViewTextBoxColumn2931.HeaderText = baa.bae.CY()
        DataGridViewTextBoxColumn2931.Name = baa.bae.BfX
        '
        'DataGridViewTextBoxColumn2932
        '
        DataGridViewTextBoxColumn2932.HeaderText = baa.bae.dY()
        DataGridViewTextBoxColumn2932.Name = baa.bae.Bfx
        '
        'DataGridViewCheckBoxColumn609
        '
        DataGridViewCheckBoxColumn609.HeaderText = baa.bae.EW()
        DataGridViewCheckBoxColumn609.Name = baa.bae.BfY
        '
        'DataGridViewTextBoxColumn2933
        '
        DataGridViewTextBoxColumn2933.HeaderText = baa.bae.bW()
        DataGridViewTextBoxColumn2933.Name = baa.bae.Bfy
        DataGridViewTextBoxColumn2933.Width = 250
        '
        'DataGridViewTextBoxColumn2934
        '
        DataGridViewTextBoxColumn2934.HeaderText = baa.bae.bw()
        DataGridViewTextBoxColumn2934.Name = baa.bae.BfZ
        DataGridViewTextBoxColumn2934.Width = 150
        '
        'DataGridViewTextBoxColumn2935
        '
        DataGridViewTextBoxColumn2935.HeaderText = baa.bae.bX()
        DataGridViewTextBoxColumn2935.Name = baa.bae.Bfz
        DataGridViewTextBoxColumn2935.Width = 150
        '
        'DataGridViewTextBoxColumn2936
        '
        DataGridViewTextBoxColumn2936.HeaderText = baa.bae.Yp()
        DataGridViewTextBoxColumn2936.Name = baa.bae.BGA
        DataGridViewTextBoxColumn2936.Width = 50
        '
        'DataGridViewTextBoxColumn2937
        '
        DataGridViewTextBoxColumn2937.HeaderText = baa.bae.Gx()
        DataGridViewTextBoxColumn2937.Name = baa.bae.BGa
        DataGridViewTextBoxColumn2937.Width = 50
        '
        'DataGridViewTextBoxColumn2938
        '
        DataGridViewTextBoxColumn2938.HeaderText = baa.bae.FG()
        DataGridViewTextBoxColumn2938.Name = baa.bae.BGB
        DataGridViewTextBoxColumn2938.Width = 50
        '
        'DataGridViewCheckBoxColumn610
        '
        DataGridViewCheckBoxColumn610.HeaderText = baa.bae.Fu()
        DataGridViewCheckBoxColumn610.Name = baa.bae.BGb
        DataGridViewCheckBoxColumn610.Width = 50
        '
        'DataGridViewTextBoxColumn2939
        '
        DataGridViewTextBoxColumn2939.HeaderText = baa.bae.dV()
        DataGridViewTextBoxColumn2939.Name = baa.bae.BGC
        '
        'DataGridViewTextBoxColumn2940
        '
        DataGridViewTextBoxColumn2940.HeaderText = baa.bae.BN()
        DataGridViewTextBoxColumn2940.Name = baa.bae.BGc
        '
        'DataGridViewTextBoxColumn2941
        '
        DataGridViewTextBoxColumn2941.HeaderText = baa.bae.CY()
        DataGridViewTextBoxColumn2941.Name = baa.bae.BGD
        '
        'DataGridViewTextBoxColumn2942
        '
        DataGridViewTextBoxColumn2942.HeaderText = baa.bae.dY()
        DataGridViewTextBoxColumn2942.Name = baa.bae.BGd
        '
        'DataGridViewCheckBoxColumn611
        '
        DataGridViewCheckBoxColumn611.HeaderText = baa.bae.EW()
        DataGridViewCheckBoxColumn611.Name = baa.bae.BGE
        '
        'DataGridViewTextBoxColumn2943
        '
        DataGridViewTextBoxColumn2943.HeaderText = baa.bae.bW()
        DataGridViewTextBoxColumn2943.Name = baa.bae.BGe
        DataGridViewTextBoxColumn2943.Width = 250
        '
        'DataGridViewTextBoxColumn2944
        '
        DataGridViewTextBoxColumn2944.HeaderText = baa.bae.bw()
        DataGridViewTextBoxColumn2944.Name = baa.bae.BGF
        DataGridViewTextBoxColumn2944.Width = 150
        '
        'DataGridViewTextBoxColumn2945
        '
        DataGridViewTextBoxColumn2945.HeaderText = baa.bae.bX()
        DataGridViewTextBoxColumn2945.Name = baa.bae.BGf
        DataGridViewTextBoxColumn2945.Width = 150
        '
        'DataGridViewTextBoxColumn2946
        '
        DataGridViewTextBoxColumn2946.HeaderText = baa.bae.Yp()
        DataGridViewTextBoxColumn2946.Name = baa.bae.BGG
        DataGridViewTextBoxColumn2946.Width = 50
        '
        'DataGridViewTextBoxColumn2947
        '
        DataGridViewTextBoxColumn2947.HeaderText = baa.bae.Gx()
        DataGridViewTextBoxColumn2947.Name = baa.bae.BGg
        DataGridViewTextBoxColumn2947.Width = 50
        '
        'DataGridViewTextBoxColumn2948
        '
        DataGridViewTextBoxColumn2948.HeaderText = baa.bae.FG()
        DataGridViewTextBoxColumn2948.Name = baa.bae.BGH
        DataGridViewTextBoxColumn2948.Width = 50
        '
        'DataGridViewCheckBoxColumn612
        '
        DataGridViewCheckBoxColumn612.HeaderText = baa.bae.Fu()
        DataGridViewCheckBoxColumn612.Name = baa.bae.BGh
        DataGridViewCheckBoxColumn612.Width = 50
        '
        'DataGridViewTextBoxColumn2949
        '
        DataGridViewTextBoxColumn2949.HeaderText = baa.bae.dV()
    End Sub

End Class

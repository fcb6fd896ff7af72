Partial Class FormServer
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart28()
        Me.DataGridViewTextBoxColumn2668.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2668.Name = baa.bai.BEq
        Me.DataGridViewTextBoxColumn2668.Width = 150
        '
        'DataGridViewTextBoxColumn2669
        '
        Me.DataGridViewTextBoxColumn2669.HeaderText = baa.bai.ce
        Me.DataGridViewTextBoxColumn2669.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2669.Name = baa.bai.BER
        Me.DataGridViewTextBoxColumn2669.Width = 150
        '
        'DataGridViewTextBoxColumn2670
        '
        Me.DataGridViewTextBoxColumn2670.HeaderText = baa.bai.eH
        Me.DataGridViewTextBoxColumn2670.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2670.Name = baa.bai.BEr
        Me.DataGridViewTextBoxColumn2670.Width = 150
        '
        'DataGridViewCheckBoxColumn556
        '
        Me.DataGridViewCheckBoxColumn556.HeaderText = baa.bai.Fc
        Me.DataGridViewCheckBoxColumn556.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn556.Name = baa.bai.BES
        Me.DataGridViewCheckBoxColumn556.Width = 150
        '
        'DataGridViewTextBoxColumn2671
        '
        Me.DataGridViewTextBoxColumn2671.HeaderText = baa.bai.CC
        Me.DataGridViewTextBoxColumn2671.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2671.Name = baa.bai.BEs
        Me.DataGridViewTextBoxColumn2671.Width = 250
        '
        'DataGridViewTextBoxColumn2672
        '
        Me.DataGridViewTextBoxColumn2672.HeaderText = baa.bai.Cc
        Me.DataGridViewTextBoxColumn2672.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2672.Name = baa.bai.BET
        Me.DataGridViewTextBoxColumn2672.Width = 150
        '
        'DataGridViewTextBoxColumn2673
        '
        Me.DataGridViewTextBoxColumn2673.HeaderText = baa.bai.CD
        Me.DataGridViewTextBoxColumn2673.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2673.Name = baa.bai.BEt
        Me.DataGridViewTextBoxColumn2673.Width = 150
        '
        'DataGridViewTextBoxColumn2674
        '
        Me.DataGridViewTextBoxColumn2674.HeaderText = baa.bai.zL
        Me.DataGridViewTextBoxColumn2674.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2674.Name = baa.bai.BEU
        Me.DataGridViewTextBoxColumn2674.Width = 50
        '
        'DataGridViewTextBoxColumn2675
        '
        Me.DataGridViewTextBoxColumn2675.HeaderText = baa.bai.HU
        Me.DataGridViewTextBoxColumn2675.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2675.Name = baa.bai.BEu
        Me.DataGridViewTextBoxColumn2675.Width = 50
        '
        'DataGridViewTextBoxColumn2676
        '
        Me.DataGridViewTextBoxColumn2676.HeaderText = baa.bai.fy
        Me.DataGridViewTextBoxColumn2676.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2676.Name = baa.bai.BEV
        Me.DataGridViewTextBoxColumn2676.Width = 50
        '
        'DataGridViewCheckBoxColumn557
        '
        Me.DataGridViewCheckBoxColumn557.HeaderText = baa.bai.Gn
        Me.DataGridViewCheckBoxColumn557.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn557.Name = baa.bai.BEv
        Me.DataGridViewCheckBoxColumn557.Width = 50
        '
        'DataGridViewTextBoxColumn2677
        '
        Me.DataGridViewTextBoxColumn2677.HeaderText = baa.bai.eE
        Me.DataGridViewTextBoxColumn2677.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2677.Name = baa.bai.BEW
        Me.DataGridViewTextBoxColumn2677.Width = 150
        '
        'DataGridViewTextBoxColumn2678
        '
        Me.DataGridViewTextBoxColumn2678.HeaderText = baa.bai.BR
        Me.DataGridViewTextBoxColumn2678.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2678.Name = baa.bai.BEw
        Me.DataGridViewTextBoxColumn2678.Width = 150
        '
        'DataGridViewTextBoxColumn2679
        '
        Me.DataGridViewTextBoxColumn2679.HeaderText = baa.bai.ce
        Me.DataGridViewTextBoxColumn2679.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2679.Name = baa.bai.BEX
        Me.DataGridViewTextBoxColumn2679.Width = 150
        '
        'DataGridViewTextBoxColumn2680
        '
        Me.DataGridViewTextBoxColumn2680.HeaderText = baa.bai.eH
        Me.DataGridViewTextBoxColumn2680.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2680.Name = baa.bai.BEx
        Me.DataGridViewTextBoxColumn2680.Width = 150
        '
        'DataGridViewCheckBoxColumn558
        '
        Me.DataGridViewCheckBoxColumn558.HeaderText = baa.bai.Fc
        Me.DataGridViewCheckBoxColumn558.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn558.Name = baa.bai.BEY
        Me.DataGridViewCheckBoxColumn558.Width = 150
        '
        'DataGridViewTextBoxColumn2681
        '
        Me.DataGridViewTextBoxColumn2681.HeaderText = baa.bai.CC
        Me.DataGridViewTextBoxColumn2681.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2681.Name = baa.bai.BEy
        Me.DataGridViewTextBoxColumn2681.Width = 250
        '
        'DataGridViewTextBoxColumn2682
        '
        Me.DataGridViewTextBoxColumn2682.HeaderText = baa.bai.Cc
        Me.DataGridViewTextBoxColumn2682.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2682.Name = baa.bai.BEZ
        Me.DataGridViewTextBoxColumn2682.Width = 150
        '
        'DataGridViewTextBoxColumn2683
        '
        Me.DataGridViewTextBoxColumn2683.HeaderText = baa.bai.CD
        Me.DataGridViewTextBoxColumn2683.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2683.Name = baa.bai.BEz
        Me.DataGridViewTextBoxColumn2683.Width = 150
        '
        'DataGridViewTextBoxColumn2684
        '
        Me.DataGridViewTextBoxColumn2684.HeaderText = baa.bai.zL
        Me.DataGridViewTextBoxColumn2684.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2684.Name = baa.bai.BeA
        Me.DataGridViewTextBoxColumn2684.Width = 50
        '
        'DataGridViewTextBoxColumn2685
        '
        Me.DataGridViewTextBoxColumn2685.HeaderText = baa.bai.HU
        Me.DataGridViewTextBoxColumn2685.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2685.Name = baa.bai.Bea
        Me.DataGridViewTextBoxColumn2685.Width = 50
        '
        'DataGridViewTextBoxColumn2686
        '
        Me.DataGridViewTextBoxColumn2686.HeaderText = baa.bai.fy
        Me.DataGridViewTextBoxColumn2686.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2686.Name = baa.bai.BeB
        Me.DataGridViewTextBoxColumn2686.Width = 50
        '
        'DataGridViewCheckBoxColumn559
        '
        Me.DataGridViewCheckBoxColumn559.HeaderText = baa.bai.Gn
        Me.DataGridViewCheckBoxColumn559.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn559.Name = baa.bai.Beb
        Me.DataGridViewCheckBoxColumn559.Width = 50
        '
        'DataGridViewTextBoxColumn2687
        '
        Me.DataGridViewTextBoxColumn2687.HeaderText = baa.bai.eE
        Me.DataGridViewTextBoxColumn2687.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2687.Name = baa.bai.BeC
        Me.DataGridViewTextBoxColumn2687.Width = 150
        '
        'DataGridViewTextBoxColumn2688
        '
        Me.DataGridViewTextBoxColumn2688.HeaderText = baa.bai.BR
        Me.DataGridViewTextBoxColumn2688.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2688.Name = baa.bai.Bec
        Me.DataGridViewTextBoxColumn2688.Width = 150
        '
        'DataGridViewTextBoxColumn2689
        '
        Me.DataGridViewTextBoxColumn2689.HeaderText = baa.bai.ce
        Me.DataGridViewTextBoxColumn2689.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2689.Name = baa.bai.BeD
        Me.DataGridViewTextBoxColumn2689.Width = 150
        '
        'DataGridViewTextBoxColumn2690
        '
        Me.DataGridViewTextBoxColumn2690.HeaderText = baa.bai.eH
        Me.DataGridViewTextBoxColumn2690.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2690.Name = baa.bai.Bed
        Me.DataGridViewTextBoxColumn2690.Width = 150
        '
        'DataGridViewCheckBoxColumn560
        '
        Me.DataGridViewCheckBoxColumn560.HeaderText = baa.bai.Fc
        Me.DataGridViewCheckBoxColumn560.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn560.Name = baa.bai.BeE
        Me.DataGridViewCheckBoxColumn560.Width = 150
        '
        'DataGridViewTextBoxColumn2691
        '
        Me.DataGridViewTextBoxColumn2691.HeaderText = baa.bai.CC
        Me.DataGridViewTextBoxColumn2691.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2691.Name = baa.bai.Bee
        Me.DataGridViewTextBoxColumn2691.Width = 250
        '
        'DataGridViewTextBoxColumn2692
        '
        Me.DataGridViewTextBoxColumn2692.HeaderText = baa.bai.Cc
        Me.DataGridViewTextBoxColumn2692.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2692.Name = baa.bai.BeF
        Me.DataGridViewTextBoxColumn2692.Width = 150
        '
        'DataGridViewTextBoxColumn2693
        '
        Me.DataGridViewTextBoxColumn2693.HeaderText = baa.bai.CD
        Me.DataGridViewTextBoxColumn2693.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2693.Name = baa.bai.Bef
        Me.DataGridViewTextBoxColumn2693.Width = 150
        '
        'DataGridViewTextBoxColumn2694
        '
        Me.DataGridViewTextBoxColumn2694.HeaderText = baa.bai.zL
        Me.DataGridViewTextBoxColumn2694.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2694.Name = baa.bai.BeG
        Me.DataGridViewTextBoxColumn2694.Width = 50
        '
        'DataGridViewTextBoxColumn2695
        '
        Me.DataGridViewTextBoxColumn2695.HeaderText = baa.bai.HU
        Me.DataGridViewTextBoxColumn2695.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2695.Name = baa.bai.Beg
        Me.DataGridViewTextBoxColumn2695.Width = 50
        '
        'DataGridViewTextBoxColumn2696
        '
        Me.DataGridViewTextBoxColumn2696.HeaderText = baa.bai.fy
        Me.DataGridViewTextBoxColumn2696.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2696.Name = baa.bai.BeH
        Me.DataGridViewTextBoxColumn2696.Width = 50
        '
        'DataGridViewCheckBoxColumn561
        '
        Me.DataGridViewCheckBoxColumn561.HeaderText = baa.bai.Gn
        Me.DataGridViewCheckBoxColumn561.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn561.Name = baa.bai.Beh
        Me.DataGridViewCheckBoxColumn561.Width = 50
        '
        'DataGridViewTextBoxColumn2697
        '
        Me.DataGridViewTextBoxColumn2697.HeaderText = baa.bai.eE
        Me.DataGridViewTextBoxColumn2697.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2697.Name = baa.bai.BeI
        Me.DataGridViewTextBoxColumn2697.Width = 150
        '
        'DataGridViewTextBoxColumn2698
        '
        Me.DataGridViewTextBoxColumn2698.HeaderText = baa.bai.BR
        Me.DataGridViewTextBoxColumn2698.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2698.Name = baa.bai.Bei
        Me.DataGridViewTextBoxColumn2698.Width = 150
        '
        'DataGridViewTextBoxColumn2699
        '
        Me.DataGridViewTextBoxColumn2699.HeaderText = baa.bai.ce
        Me.DataGridViewTextBoxColumn2699.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2699.Name = baa.bai.BeJ
        Me.DataGridViewTextBoxColumn2699.Width = 150
        '
        'DataGridViewTextBoxColumn2700
        '
        Me.DataGridViewTextBoxColumn2700.HeaderText = baa.bai.eH
        Me.DataGridViewTextBoxColumn2700.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2700.Name = baa.bai.Bej
        Me.DataGridViewTextBoxColumn2700.Width = 150
        '
        'DataGridViewCheckBoxColumn562
        '
        Me.DataGridViewCheckBoxColumn562.HeaderText = baa.bai.Fc
        Me.DataGridViewCheckBoxColumn562.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn562.Name = baa.bai.BeK
        Me.DataGridViewCheckBoxColumn562.Width = 150
        '
        'DataGridViewTextBoxColumn2701
        '
        Me.DataGridViewTextBoxColumn2701.HeaderText = baa.bai.CC
        Me.DataGridViewTextBoxColumn2701.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2701.Name = baa.bai.Bek
        Me.DataGridViewTextBoxColumn2701.Width = 250
        '
        'DataGridViewTextBoxColumn2702
        '
        Me.DataGridViewTextBoxColumn2702.HeaderText = baa.bai.Cc
        Me.DataGridViewTextBoxColumn2702.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2702.Name = baa.bai.BeL
        Me.DataGridViewTextBoxColumn2702.Width = 150
        '
        'DataGridViewTextBoxColumn2703
        '
        Me.DataGridViewTextBoxColumn2703.HeaderText = baa.bai.CD
        Me.DataGridViewTextBoxColumn2703.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2703.Name = baa.bai.Bel
        Me.DataGridViewTextBoxColumn2703.Width = 150
        '
        'DataGridViewTextBoxColumn2704
        '
        Me.DataGridViewTextBoxColumn2704.HeaderText = baa.bai.zL
        Me.DataGridViewTextBoxColumn2704.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2704.Name = baa.bai.BeM
        Me.DataGridViewTextBoxColumn2704.Width = 50
        '
        'DataGridViewTextBoxColumn2705
        '
        Me.DataGridViewTextBoxColumn2705.HeaderText = baa.bai.HU
        Me.DataGridViewTextBoxColumn2705.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2705.Name = baa.bai.Bem
        Me.DataGridViewTextBoxColumn2705.Width = 50
        '
        'DataGridViewTextBoxColumn2706
        '
        Me.DataGridViewTextBoxColumn2706.HeaderText = baa.bai.fy
        Me.DataGridViewTextBoxColumn2706.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2706.Name = baa.bai.BeN
        Me.DataGridViewTextBoxColumn2706.Width = 50
        '
        'DataGridViewCheckBoxColumn563
        '
        Me.DataGridViewCheckBoxColumn563.HeaderText = baa.bai.Gn
        Me.DataGridViewCheckBoxColumn563.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn563.Name = baa.bai.Ben
        Me.DataGridViewCheckBoxColumn563.Width = 50
        '
        'DataGridViewTextBoxColumn2707
        '
        Me.DataGridViewTextBoxColumn2707.HeaderText = baa.bai.eE
        Me.DataGridViewTextBoxColumn2707.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2707.Name = baa.bai.BeO
        Me.DataGridViewTextBoxColumn2707.Width = 150
        '
        'DataGridViewTextBoxColumn2708
        '
        Me.DataGridViewTextBoxColumn2708.HeaderText = baa.bai.BR
        Me.DataGridViewTextBoxColumn2708.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2708.Name = baa.bai.Beo
        Me.DataGridViewTextBoxColumn2708.Width = 150
        '
        'DataGridViewTextBoxColumn2709
        '
        Me.DataGridViewTextBoxColumn2709.HeaderText = baa.bai.ce
        Me.DataGridViewTextBoxColumn2709.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2709.Name = baa.bai.BeP
        Me.DataGridViewTextBoxColumn2709.Width = 150
        '
        'DataGridViewTextBoxColumn2710
        '
        Me.DataGridViewTextBoxColumn2710.HeaderText = baa.bai.eH
        Me.DataGridViewTextBoxColumn2710.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2710.Name = baa.bai.Bep
        Me.DataGridViewTextBoxColumn2710.Width = 150
        '
        'DataGridViewCheckBoxColumn564
        '
        Me.DataGridViewCheckBoxColumn564.HeaderText = baa.bai.Fc
        Me.DataGridViewCheckBoxColumn564.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn564.Name = baa.bai.BeQ
        Me.DataGridViewCheckBoxColumn564.Width = 150
        '
        'DataGridViewTextBoxColumn2711
        '
        Me.DataGridViewTextBoxColumn2711.HeaderText = baa.bai.CC
        Me.DataGridViewTextBoxColumn2711.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2711.Name = baa.bai.Beq
        Me.DataGridViewTextBoxColumn2711.Width = 250
        '
        'DataGridViewTextBoxColumn2712
        '
        Me.DataGridViewTextBoxColumn2712.HeaderText = baa.bai.Cc
        Me.DataGridViewTextBoxColumn2712.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2712.Name = baa.bai.BeR
        Me.DataGridViewTextBoxColumn2712.Width = 150
        '
        'DataGridViewTextBoxColumn2713
        '
        Me.DataGridViewTextBoxColumn2713.HeaderText = baa.bai.CD
        Me.DataGridViewTextBoxColumn2713.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2713.Name = baa.bai.Ber
        Me.DataGridViewTextBoxColumn2713.Width = 150
        '
        'DataGridViewTextBoxColumn2714
        '
        Me.DataGridViewTextBoxColumn2714.HeaderText = baa.bai.zL
        Me.DataGridViewTextBoxColumn2714.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2714.Name = baa.bai.BeS
        Me.DataGridViewTextBoxColumn2714.Width = 50
        '
        'DataGridViewTextBoxColumn2715
        '
        Me.DataGridViewTextBoxColumn2715.HeaderText = baa.bai.HU
        Me.DataGridViewTextBoxColumn2715.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2715.Name = baa.bai.Bes
        Me.DataGridViewTextBoxColumn2715.Width = 50
        '
        'DataGridViewTextBoxColumn2716
        '
        Me.DataGridViewTextBoxColumn2716.HeaderText = baa.bai.fy
        Me.DataGridViewTextBoxColumn2716.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2716.Name = baa.bai.BeT
        Me.DataGridViewTextBoxColumn2716.Width = 50
        '
        'DataGridViewCheckBoxColumn565
        '
        Me.DataGridViewCheckBoxColumn565.HeaderText = baa.bai.Gn
        Me.DataGridViewCheckBoxColumn565.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn565.Name = baa.bai.Bet
        Me.DataGridViewCheckBoxColumn565.Width = 50
        '
        'DataGridViewTextBoxColumn2717
        '
        Me.DataGridViewTextBoxColumn2717.HeaderText = baa.bai.eE
        Me.DataGridViewTextBoxColumn2717.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2717.Name = baa.bai.BeU
        Me.DataGridViewTextBoxColumn2717.Width = 150
        '
        'DataGridViewTextBoxColumn2718
        '
        Me.DataGridViewTextBoxColumn2718.HeaderText = baa.bai.BR
        Me.DataGridViewTextBoxColumn2718.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2718.Name = baa.bai.Beu
        Me.DataGridViewTextBoxColumn2718.Width = 150
        '
        'DataGridViewTextBoxColumn2719
        '
        Me.DataGridViewTextBoxColumn2719.HeaderText = baa.bai.ce
        Me.DataGridViewTextBoxColumn2719.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2719.Name = baa.bai.BeV
        Me.DataGridViewTextBoxColumn2719.Width = 150
        '
        'DataGridViewTextBoxColumn2720
        '
        Me.DataGridViewTextBoxColumn2720.HeaderText = baa.bai.eH
        Me.DataGridViewTextBoxColumn2720.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2720.Name = baa.bai.Bev
        Me.DataGridViewTextBoxColumn2720.Width = 150
        '
        'DataGridViewCheckBoxColumn566
        '
        Me.DataGridViewCheckBoxColumn566.HeaderText = baa.bai.Fc
        Me.DataGridViewCheckBoxColumn566.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn566.Name = baa.bai.BeW
        Me.DataGridViewCheckBoxColumn566.Width = 150
        '
        'DataGridViewTextBoxColumn2721
        '
        Me.DataGridViewTextBoxColumn2721.HeaderText = baa.bai.CC
        Me.DataGridViewTextBoxColumn2721.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2721.Name = baa.bai.Bew
        Me.DataGridViewTextBoxColumn2721.Width = 250
        '
        'DataGridViewTextBoxColumn2722
        '
        Me.DataGridViewTextBoxColumn2722.HeaderText = baa.bai.Cc
        Me.DataGridViewTextBoxColumn2722.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2722.Name = baa.bai.BeX
        Me.DataGridViewTextBoxColumn2722.Width = 150
        '
        'DataGridViewTextBoxColumn2723
        '
        Me.DataGridViewTextBoxColumn2723.HeaderText = baa.bai.CD
        Me.DataGridViewTextBoxColumn2723.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2723.Name = baa.bai.Bex
        Me.DataGridViewTextBoxColumn2723.Width = 150
        '
        'DataGridViewTextBoxColumn2724
        '
        Me.DataGridViewTextBoxColumn2724.HeaderText = baa.bai.zL
        Me.DataGridViewTextBoxColumn2724.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2724.Name = baa.bai.BeY
        Me.DataGridViewTextBoxColumn2724.Width = 50
        '
        'DataGridViewTextBoxColumn2725
        '
        Me.DataGridViewTextBoxColumn2725.HeaderText = baa.bai.HU
        Me.DataGridViewTextBoxColumn2725.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2725.Name = baa.bai.Bey
        Me.DataGridViewTextBoxColumn2725.Width = 50
        '
        'DataGridViewTextBoxColumn2726
        '
        Me.DataGridViewTextBoxColumn2726.HeaderText = baa.bai.fy
        Me.DataGridViewTextBoxColumn2726.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2726.Name = baa.bai.BeZ
        Me.DataGridViewTextBoxColumn2726.Width = 50
        '
        'DataGridViewCheckBoxColumn567
        '
        Me.DataGridViewCheckBoxColumn567.HeaderText = baa.bai.Gn
        Me.DataGridViewCheckBoxColumn567.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn567.Name = baa.bai.Bez
        Me.DataGridViewCheckBoxColumn567.Width = 50
        '
        'DataGridViewTextBoxColumn2727
        '
        Me.DataGridViewTextBoxColumn2727.HeaderText = baa.bai.eE
        Me.DataGridViewTextBoxColumn2727.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2727.Name = baa.bai.BFA
        Me.DataGridViewTextBoxColumn2727.Width = 150
        '
        'DataGridViewTextBoxColumn2728
        '
        Me.DataGridViewTextBoxColumn2728.HeaderText = baa.bai.BR
        Me.DataGridViewTextBoxColumn2728.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2728.Name = baa.bai.BFa
        Me.DataGridViewTextBoxColumn2728.Width = 150
        '
        'DataGridViewTextBoxColumn2729
        '
        Me.DataGridViewTextBoxColumn2729.HeaderText = baa.bai.ce
        Me.DataGridViewTextBoxColumn2729.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2729.Name = baa.bai.BFB
        Me.DataGridViewTextBoxColumn2729.Width = 150
        '
        'DataGridViewTextBoxColumn2730
        '
        Me.DataGridViewTextBoxColumn2730.HeaderText = baa.bai.eH
        Me.DataGridViewTextBoxColumn2730.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2730.Name = baa.bai.BFb
        Me.DataGridViewTextBoxColumn2730.Width = 150
        '
        'DataGridViewCheckBoxColumn568
        '
        Me.DataGridViewCheckBoxColumn568.HeaderText = baa.bai.Fc
        Me.DataGridViewCheckBoxColumn568.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn568.Name = baa.bai.BFC
        Me.DataGridViewCheckBoxColumn568.Width = 150
        '
        'DataGridViewTextBoxColumn2255
        '
        Me.DataGridViewTextBoxColumn2255.HeaderText = baa.bai.eE
        Me.DataGridViewTextBoxColumn2255.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2255.Name = baa.bai.BFc
        Me.DataGridViewTextBoxColumn2255.Width = 150
        '
        'DataGridViewTextBoxColumn2256
        '
        Me.DataGridViewTextBoxColumn2256.HeaderText = baa.bai.Bz
        Me.DataGridViewTextBoxColumn2256.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2256.Name = baa.bai.BFD
        Me.DataGridViewTextBoxColumn2256.Width = 150
        '
        'DataGridViewTextBoxColumn2257
        '
        Me.DataGridViewTextBoxColumn2257.HeaderText = baa.bai.ek
        Me.DataGridViewTextBoxColumn2257.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2257.Name = baa.bai.BFd
        Me.DataGridViewTextBoxColumn2257.Width = 150
        '
        'DataGridViewTextBoxColumn2258
        '
        Me.DataGridViewTextBoxColumn2258.HeaderText = baa.bai.eL
        Me.DataGridViewTextBoxColumn2258.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2258.Name = baa.bai.BFE
        Me.DataGridViewTextBoxColumn2258.Width = 150
        '
        'DataGridViewTextBoxColumn2259
        '
        Me.DataGridViewTextBoxColumn2259.HeaderText = baa.bai.el
        Me.DataGridViewTextBoxColumn2259.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2259.Name = baa.bai.BFe
        Me.DataGridViewTextBoxColumn2259.Width = 150
        '
        'DataGridViewTextBoxColumn2260
        '
        Me.DataGridViewTextBoxColumn2260.HeaderText = baa.bai.eH
        Me.DataGridViewTextBoxColumn2260.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2260.Name = baa.bai.BFF
        Me.DataGridViewTextBoxColumn2260.Width = 150
        '
        'DataGridViewCheckBoxColumn474
        '
        Me.DataGridViewCheckBoxColumn474.HeaderText = baa.bai.BFf
        Me.DataGridViewCheckBoxColumn474.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn474.Name = baa.bai.BFG
        Me.DataGridViewCheckBoxColumn474.Width = 150
        '
        'DataGridViewTextBoxColumn2261
        '
        Me.DataGridViewTextBoxColumn2261.HeaderText = baa.bai.CC
        Me.DataGridViewTextBoxColumn2261.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2261.Name = baa.bai.BFg
        Me.DataGridViewTextBoxColumn2261.Width = 150
        '
        'DataGridViewTextBoxColumn2262
        '
        Me.DataGridViewTextBoxColumn2262.HeaderText = baa.bai.Cc
        Me.DataGridViewTextBoxColumn2262.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2262.Name = baa.bai.BFH
        Me.DataGridViewTextBoxColumn2262.Width = 150
        '
        'DataGridViewTextBoxColumn2263
        '
        Me.DataGridViewTextBoxColumn2263.HeaderText = baa.bai.CD
        Me.DataGridViewTextBoxColumn2263.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2263.Name = baa.bai.BFh
        Me.DataGridViewTextBoxColumn2263.Width = 150
        '
        'DataGridViewTextBoxColumn2264
        '
        Me.DataGridViewTextBoxColumn2264.HeaderText = baa.bai.eH
        Me.DataGridViewTextBoxColumn2264.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2264.Name = baa.bai.BFI
        Me.DataGridViewTextBoxColumn2264.Width = 150
        '
        'DataGridViewCheckBoxColumn475
        '
        Me.DataGridViewCheckBoxColumn475.HeaderText = baa.bai.Gn
        Me.DataGridViewCheckBoxColumn475.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn475.Name = baa.bai.BFi
        Me.DataGridViewCheckBoxColumn475.Width = 150
        '
        'DataGridViewTextBoxColumn2265
        '
        Me.DataGridViewTextBoxColumn2265.HeaderText = baa.bai.eE
        Me.DataGridViewTextBoxColumn2265.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2265.Name = baa.bai.BFJ
        Me.DataGridViewTextBoxColumn2265.Width = 150
        '
        'DataGridViewTextBoxColumn2266
        '
        Me.DataGridViewTextBoxColumn2266.HeaderText = baa.bai.cm
        Me.DataGridViewTextBoxColumn2266.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2266.Name = baa.bai.BFj
        Me.DataGridViewTextBoxColumn2266.Width = 150
        '
        'DataGridViewTextBoxColumn2267
        '
        Me.DataGridViewTextBoxColumn2267.HeaderText = baa.bai.Bz
        Me.DataGridViewTextBoxColumn2267.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2267.Name = baa.bai.BFK
        Me.DataGridViewTextBoxColumn2267.Width = 150
        '
        'DataGridViewTextBoxColumn2268
        '
        Me.DataGridViewTextBoxColumn2268.HeaderText = baa.bai.ek
        Me.DataGridViewTextBoxColumn2268.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2268.Name = baa.bai.BFk
        Me.DataGridViewTextBoxColumn2268.Width = 150
        '
        'DataGridViewCheckBoxColumn476
        '
        Me.DataGridViewCheckBoxColumn476.HeaderText = baa.bai.Fc
        Me.DataGridViewCheckBoxColumn476.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn476.Name = baa.bai.BFL
        Me.DataGridViewCheckBoxColumn476.Width = 150
        '
        'DataGridViewTextBoxColumn2269
        '
        Me.DataGridViewTextBoxColumn2269.HeaderText = baa.bai.CC
        Me.DataGridViewTextBoxColumn2269.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2269.Name = baa.bai.BFl
        Me.DataGridViewTextBoxColumn2269.Width = 250
        '
        'DataGridViewTextBoxColumn2270
        '
        Me.DataGridViewTextBoxColumn2270.HeaderText = baa.bai.Cc
        Me.DataGridViewTextBoxColumn2270.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2270.Name = baa.bai.BFM
        Me.DataGridViewTextBoxColumn2270.Width = 150
        '
        'DataGridViewTextBoxColumn2271
        '
        Me.DataGridViewTextBoxColumn2271.HeaderText = baa.bai.CD
        Me.DataGridViewTextBoxColumn2271.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2271.Name = baa.bai.BFm
        Me.DataGridViewTextBoxColumn2271.Width = 150
        '
        'DataGridViewTextBoxColumn2272
        '
        Me.DataGridViewTextBoxColumn2272.HeaderText = baa.bai.zL
        Me.DataGridViewTextBoxColumn2272.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2272.Name = baa.bai.BFN
        Me.DataGridViewTextBoxColumn2272.Width = 50
        '
        'DataGridViewTextBoxColumn2273
        '
        Me.DataGridViewTextBoxColumn2273.HeaderText = baa.bai.HU
        Me.DataGridViewTextBoxColumn2273.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2273.Name = baa.bai.BFn
        Me.DataGridViewTextBoxColumn2273.Width = 50
        '
        'DataGridViewTextBoxColumn2274
        '
        Me.DataGridViewTextBoxColumn2274.HeaderText = baa.bai.fy
        Me.DataGridViewTextBoxColumn2274.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2274.Name = baa.bai.BFO
        Me.DataGridViewTextBoxColumn2274.Width = 50
        '
        'DataGridViewCheckBoxColumn477
        '
        Me.DataGridViewCheckBoxColumn477.HeaderText = baa.bai.Gn
        Me.DataGridViewCheckBoxColumn477.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn477.Name = baa.bai.BFo
        Me.DataGridViewCheckBoxColumn477.Width = 50
        '
        'DataGridViewTextBoxColumn2275
        '
        Me.DataGridViewTextBoxColumn2275.HeaderText = baa.bai.eE
        Me.DataGridViewTextBoxColumn2275.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2275.Name = baa.bai.BFP
        Me.DataGridViewTextBoxColumn2275.Width = 150
        '
        'DataGridViewTextBoxColumn2276
        '
        Me.DataGridViewTextBoxColumn2276.HeaderText = baa.bai.BR
        Me.DataGridViewTextBoxColumn2276.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2276.Name = baa.bai.BFp
        Me.DataGridViewTextBoxColumn2276.Width = 150
        '
        'DataGridViewTextBoxColumn2277
        '
        Me.DataGridViewTextBoxColumn2277.HeaderText = baa.bai.ce
        Me.DataGridViewTextBoxColumn2277.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2277.Name = baa.bai.BFQ
        Me.DataGridViewTextBoxColumn2277.Width = 150
        '
        'DataGridViewTextBoxColumn2278
        '
        Me.DataGridViewTextBoxColumn2278.HeaderText = baa.bai.eH
        Me.DataGridViewTextBoxColumn2278.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2278.Name = baa.bai.BFq
        Me.DataGridViewTextBoxColumn2278.Width = 150
        '
        'DataGridViewCheckBoxColumn478
        '
        Me.DataGridViewCheckBoxColumn478.HeaderText = baa.bai.Fc
        Me.DataGridViewCheckBoxColumn478.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn478.Name = baa.bai.BFR
        Me.DataGridViewCheckBoxColumn478.Width = 150
        '
        'DataGridViewTextBoxColumn2731
        '
        Me.DataGridViewTextBoxColumn2731.HeaderText = baa.bai.eE
        Me.DataGridViewTextBoxColumn2731.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2731.Name = baa.bai.BFr
        Me.DataGridViewTextBoxColumn2731.Width = 150
        '
        'DataGridViewTextBoxColumn2732
        '
        Me.DataGridViewTextBoxColumn2732.HeaderText = baa.bai.Bz
        Me.DataGridViewTextBoxColumn2732.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2732.Name = baa.bai.BFS
        Me.DataGridViewTextBoxColumn2732.Width = 150
        '
        'DataGridViewTextBoxColumn2733
        '
        Me.DataGridViewTextBoxColumn2733.HeaderText = baa.bai.ek
        Me.DataGridViewTextBoxColumn2733.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2733.Name = baa.bai.BFs
        Me.DataGridViewTextBoxColumn2733.Width = 150
        '
        'DataGridViewTextBoxColumn2734
        '
        Me.DataGridViewTextBoxColumn2734.HeaderText = baa.bai.eL
        Me.DataGridViewTextBoxColumn2734.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2734.Name = baa.bai.BFT
        Me.DataGridViewTextBoxColumn2734.Width = 150
        '
        'DataGridViewTextBoxColumn2735
        '
        Me.DataGridViewTextBoxColumn2735.HeaderText = baa.bai.el
        Me.DataGridViewTextBoxColumn2735.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2735.Name = baa.bai.BFt
        Me.DataGridViewTextBoxColumn2735.Width = 150
        '
        'DataGridViewTextBoxColumn2736
        '
        Me.DataGridViewTextBoxColumn2736.HeaderText = baa.bai.eH
        Me.DataGridViewTextBoxColumn2736.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2736.Name = baa.bai.BFU
        Me.DataGridViewTextBoxColumn2736.Width = 150
        '
        'DataGridViewCheckBoxColumn569
        '
        Me.DataGridViewCheckBoxColumn569.HeaderText = baa.bai.BFf
        Me.DataGridViewCheckBoxColumn569.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn569.Name = baa.bai.BFu
        Me.DataGridViewCheckBoxColumn569.Width = 150
        '
        'DataGridViewTextBoxColumn2737
        '
        Me.DataGridViewTextBoxColumn2737.HeaderText = baa.bai.CC
        Me.DataGridViewTextBoxColumn2737.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2737.Name = baa.bai.BFV
        Me.DataGridViewTextBoxColumn2737.Width = 150
        '
        'DataGridViewTextBoxColumn2738
        '
        Me.DataGridViewTextBoxColumn2738.HeaderText = baa.bai.Cc
        Me.DataGridViewTextBoxColumn2738.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2738.Name = baa.bai.BFv
        Me.DataGridViewTextBoxColumn2738.Width = 150
        '
        'DataGridViewTextBoxColumn2739
        '
        Me.DataGridViewTextBoxColumn2739.HeaderText = baa.bai.CD
        Me.DataGridViewTextBoxColumn2739.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2739.Name = baa.bai.BFW
        Me.DataGridViewTextBoxColumn2739.Width = 150
        '
        'DataGridViewTextBoxColumn2740
        '
        Me.DataGridViewTextBoxColumn2740.HeaderText = baa.bai.eH
        Me.DataGridViewTextBoxColumn2740.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2740.Name = baa.bai.BFw
        Me.DataGridViewTextBoxColumn2740.Width = 150
        '
        'DataGridViewCheckBoxColumn570
        '
        Me.DataGridViewCheckBoxColumn570.HeaderText = baa.bai.Gn
        Me.DataGridViewCheckBoxColumn570.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn570.Name = baa.bai.BFX
        Me.DataGridViewCheckBoxColumn570.Width = 150
        '
        'DataGridViewTextBoxColumn2741
        '
        Me.DataGridViewTextBoxColumn2741.HeaderText = baa.bai.eE
        Me.DataGridViewTextBoxColumn2741.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2741.Name = baa.bai.BFx
        Me.DataGridViewTextBoxColumn2741.Width = 150
        '
        'DataGridViewTextBoxColumn2742
        '
        Me.DataGridViewTextBoxColumn2742.HeaderText = baa.bai.cm
        Me.DataGridViewTextBoxColumn2742.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2742.Name = baa.bai.BFY
        Me.DataGridViewTextBoxColumn2742.Width = 150
        '
        'DataGridViewTextBoxColumn2743
        '
        Me.DataGridViewTextBoxColumn2743.HeaderText = baa.bai.Bz
        Me.DataGridViewTextBoxColumn2743.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2743.Name = baa.bai.BFy
        Me.DataGridViewTextBoxColumn2743.Width = 150
        '
        'DataGridViewTextBoxColumn2744
        '
        Me.DataGridViewTextBoxColumn2744.HeaderText = baa.bai.ek
        Me.DataGridViewTextBoxColumn2744.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2744.Name = baa.bai.BFZ
        Me.DataGridViewTextBoxColumn2744.Width = 150
        '
        'DataGridViewCheckBoxColumn571
        '
        Me.DataGridViewCheckBoxColumn571.HeaderText = baa.bai.Fc
        Me.DataGridViewCheckBoxColumn571.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn571.Name = baa.bai.BFz
        Me.DataGridViewCheckBoxColumn571.Width = 150
        '
        'DataGridViewTextBoxColumn2745
        '
        Me.DataGridViewTextBoxColumn2745.HeaderText = baa.bai.CC
        Me.DataGridViewTextBoxColumn2745.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2745.Name = baa.bai.BfA
        Me.DataGridViewTextBoxColumn2745.Width = 250
        '
        'DataGridViewTextBoxColumn2746
        '
        Me.DataGridViewTextBoxColumn2746.HeaderText = baa.bai.Cc
        Me.DataGridViewTextBoxColumn2746.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2746.Name = baa.bai.Bfa
        Me.DataGridViewTextBoxColumn2746.Width = 150
        '
        'DataGridViewTextBoxColumn2747
        '
        Me.DataGridViewTextBoxColumn2747.HeaderText = baa.bai.CD
        Me.DataGridViewTextBoxColumn2747.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2747.Name = baa.bai.BfB
        Me.DataGridViewTextBoxColumn2747.Width = 150
        '
        'DataGridViewTextBoxColumn2748
        '
        Me.DataGridViewTextBoxColumn2748.HeaderText = baa.bai.zL
        Me.DataGridViewTextBoxColumn2748.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2748.Name = baa.bai.Bfb
        Me.DataGridViewTextBoxColumn2748.Width = 50
        '
        'DataGridViewTextBoxColumn2749
        '
        Me.DataGridViewTextBoxColumn2749.HeaderText = baa.bai.HU
        Me.DataGridViewTextBoxColumn2749.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2749.Name = baa.bai.BfC
        Me.DataGridViewTextBoxColumn2749.Width = 50
        '
        'DataGridViewTextBoxColumn2750
        '
        Me.DataGridViewTextBoxColumn2750.HeaderText = baa.bai.fy
        Me.DataGridViewTextBoxColumn2750.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2750.Name = baa.bai.Bfc
        Me.DataGridViewTextBoxColumn2750.Width = 50
        '
        'DataGridViewCheckBoxColumn572
        '
        Me.DataGridViewCheckBoxColumn572.HeaderText = baa.bai.Gn
        Me.DataGridViewCheckBoxColumn572.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn572.Name = baa.bai.BfD
        Me.DataGridViewCheckBoxColumn572.Width = 50
        '
        'DataGridViewTextBoxColumn2751
        '
        Me.DataGridViewTextBoxColumn2751.HeaderText = baa.bai.eE
        Me.DataGridViewTextBoxColumn2751.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2751.Name = baa.bai.Bfd
        Me.DataGridViewTextBoxColumn2751.Width = 150
        '
        'DataGridViewTextBoxColumn2752
        '
        Me.DataGridViewTextBoxColumn2752.HeaderText = baa.bai.BR
        Me.DataGridViewTextBoxColumn2752.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2752.Name = baa.bai.BfE
        Me.DataGridViewTextBoxColumn2752.Width = 150
        '
        'DataGridViewTextBoxColumn2753
        '
        Me.DataGridViewTextBoxColumn2753.HeaderText = baa.bai.ce
        Me.DataGridViewTextBoxColumn2753.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2753.Name = baa.bai.Bfe
        Me.DataGridViewTextBoxColumn2753.Width = 150
        '
        'DataGridViewTextBoxColumn2754
        '
        Me.DataGridViewTextBoxColumn2754.HeaderText = baa.bai.eH
        Me.DataGridViewTextBoxColumn2754.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2754.Name = baa.bai.BfF
        Me.DataGridViewTextBoxColumn2754.Width = 150
        '
        'DataGridViewCheckBoxColumn573
        '
        Me.DataGridViewCheckBoxColumn573.HeaderText = baa.bai.Fc
        Me.DataGridViewCheckBoxColumn573.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn573.Name = baa.bai.Bff
        Me.DataGridViewCheckBoxColumn573.Width = 150
        '
        'DataGridViewTextBoxColumn2755
        '
        Me.DataGridViewTextBoxColumn2755.HeaderText = baa.bai.eE
        Me.DataGridViewTextBoxColumn2755.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2755.Name = baa.bai.BfG
        Me.DataGridViewTextBoxColumn2755.Width = 150
        '
        'DataGridViewTextBoxColumn2756
        '
        Me.DataGridViewTextBoxColumn2756.HeaderText = baa.bai.Bz
        Me.DataGridViewTextBoxColumn2756.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2756.Name = baa.bai.Bfg
        Me.DataGridViewTextBoxColumn2756.Width = 150
        '
        'DataGridViewTextBoxColumn2757
        '
        Me.DataGridViewTextBoxColumn2757.HeaderText = baa.bai.ek
        Me.DataGridViewTextBoxColumn2757.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2757.Name = baa.bai.BfH
        Me.DataGridViewTextBoxColumn2757.Width = 150
        '
        'DataGridViewTextBoxColumn2758
        '
        Me.DataGridViewTextBoxColumn2758.HeaderText = baa.bai.eL
        Me.DataGridViewTextBoxColumn2758.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2758.Name = baa.bai.Bfh
        Me.DataGridViewTextBoxColumn2758.Width = 150
        '
        'DataGridViewTextBoxColumn2759
        '
        Me.DataGridViewTextBoxColumn2759.HeaderText = baa.bai.el
        Me.DataGridViewTextBoxColumn2759.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2759.Name = baa.bai.BfI
        Me.DataGridViewTextBoxColumn2759.Width = 150
        '
        'DataGridViewTextBoxColumn2760
        '
        Me.DataGridViewTextBoxColumn2760.HeaderText = baa.bai.eH
        Me.DataGridViewTextBoxColumn2760.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2760.Name = baa.bai.Bfi
        Me.DataGridViewTextBoxColumn2760.Width = 150
        '
        'DataGridViewCheckBoxColumn574
        '
        Me.DataGridViewCheckBoxColumn574.HeaderText = baa.bai.BFf
        Me.DataGridViewCheckBoxColumn574.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn574.Name = baa.bai.BfJ
        Me.DataGridViewCheckBoxColumn574.Width = 150
        '
        'DataGridViewTextBoxColumn2761
        '
        Me.DataGridViewTextBoxColumn2761.HeaderText = baa.bai.CC
        Me.DataGridViewTextBoxColumn2761.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2761.Name = baa.bai.Bfj
        Me.DataGridViewTextBoxColumn2761.Width = 150
        '
        'DataGridViewTextBoxColumn2762
        '
        Me.DataGridViewTextBoxColumn2762.HeaderText = baa.bai.Cc
        Me.DataGridViewTextBoxColumn2762.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2762.Name = baa.bai.BfK
        Me.DataGridViewTextBoxColumn2762.Width = 150
        '
        'DataGridViewTextBoxColumn2763
        '
        Me.DataGridViewTextBoxColumn2763.HeaderText = baa.bai.CD
        Me.DataGridViewTextBoxColumn2763.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2763.Name = baa.bai.Bfk
        Me.DataGridViewTextBoxColumn2763.Width = 150
        '
        'DataGridViewTextBoxColumn2764
        '
        Me.DataGridViewTextBoxColumn2764.HeaderText = baa.bai.eH
        Me.DataGridViewTextBoxColumn2764.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2764.Name = baa.bai.BfL
        Me.DataGridViewTextBoxColumn2764.Width = 150
        '
        'DataGridViewCheckBoxColumn575
        '
        Me.DataGridViewCheckBoxColumn575.HeaderText = baa.bai.Gn
        Me.DataGridViewCheckBoxColumn575.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn575.Name = baa.bai.Bfl
        Me.DataGridViewCheckBoxColumn575.Width = 150
        '
        'DataGridViewTextBoxColumn2765
        '
        Me.DataGridViewTextBoxColumn2765.HeaderText = baa.bai.eE
        Me.DataGridViewTextBoxColumn2765.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2765.Name = baa.bai.BfM
        Me.DataGridViewTextBoxColumn2765.Width = 150
        '
        'DataGridViewTextBoxColumn2766
        '
        Me.DataGridViewTextBoxColumn2766.HeaderText = baa.bai.cm
        Me.DataGridViewTextBoxColumn2766.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2766.Name = baa.bai.Bfm
        Me.DataGridViewTextBoxColumn2766.Width = 150
        '
        'DataGridViewTextBoxColumn2767
        '
        Me.DataGridViewTextBoxColumn2767.HeaderText = baa.bai.Bz
        Me.DataGridViewTextBoxColumn2767.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2767.Name = baa.bai.BfN
        Me.DataGridViewTextBoxColumn2767.Width = 150
        '
        'DataGridViewTextBoxColumn2768
        '
        Me.DataGridViewTextBoxColumn2768.HeaderText = baa.bai.ek
        Me.DataGridViewTextBoxColumn2768.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2768.Name = baa.bai.Bfn
        Me.DataGridViewTextBoxColumn2768.Width = 150
        '
        'DataGridViewCheckBoxColumn576
        '
        Me.DataGridViewCheckBoxColumn576.HeaderText = baa.bai.Fc
        Me.DataGridViewCheckBoxColumn576.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn576.Name = baa.bai.BfO
        Me.DataGridViewCheckBoxColumn576.Width = 150
        '
        'DataGridViewTextBoxColumn2769
        '
        Me.DataGridViewTextBoxColumn2769.HeaderText = baa.bai.CC
        Me.DataGridViewTextBoxColumn2769.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2769.Name = baa.bai.Bfo
        Me.DataGridViewTextBoxColumn2769.Width = 250
        '
        'DataGridViewTextBoxColumn2770
        '
        Me.DataGridViewTextBoxColumn2770.HeaderText = baa.bai.Cc
        Me.DataGridViewTextBoxColumn2770.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2770.Name = baa.bai.BfP
        Me.DataGridViewTextBoxColumn2770.Width = 150
        '
        'DataGridViewTextBoxColumn2771
        '
        Me.DataGridViewTextBoxColumn2771.HeaderText = baa.bai.CD
        Me.DataGridViewTextBoxColumn2771.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2771.Name = baa.bai.Bfp
        Me.DataGridViewTextBoxColumn2771.Width = 150
        '
        'DataGridViewTextBoxColumn2772
        '
        Me.DataGridViewTextBoxColumn2772.HeaderText = baa.bai.zL
        Me.DataGridViewTextBoxColumn2772.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2772.Name = baa.bai.BfQ
        Me.DataGridViewTextBoxColumn2772.Width = 50
        '
        'DataGridViewTextBoxColumn2773
        '
        Me.DataGridViewTextBoxColumn2773.HeaderText = baa.bai.HU
        Me.DataGridViewTextBoxColumn2773.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2773.Name = baa.bai.Bfq
        Me.DataGridViewTextBoxColumn2773.Width = 50
        '
        'DataGridViewTextBoxColumn2774
        '
        Me.DataGridViewTextBoxColumn2774.HeaderText = baa.bai.fy
        Me.DataGridViewTextBoxColumn2774.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2774.Name = baa.bai.BfR
        Me.DataGridViewTextBoxColumn2774.Width = 50
        '
        'DataGridViewCheckBoxColumn577
        '
        Me.DataGridViewCheckBoxColumn577.HeaderText = baa.bai.Gn
        Me.DataGridViewCheckBoxColumn577.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn577.Name = baa.bai.Bfr
        Me.DataGridViewCheckBoxColumn577.Width = 50
        '
        'DataGridViewTextBoxColumn2775
        '
        Me.DataGridViewTextBoxColumn2775.HeaderText = baa.bai.eE
        Me.DataGridViewTextBoxColumn2775.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2775.Name = baa.bai.BfS
        Me.DataGridViewTextBoxColumn2775.Width = 150
        '
        'DataGridViewTextBoxColumn2776
        '
        Me.DataGridViewTextBoxColumn2776.HeaderText = baa.bai.BR
        Me.DataGridViewTextBoxColumn2776.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2776.Name = baa.bai.Bfs
        Me.DataGridViewTextBoxColumn2776.Width = 150
        '
        'DataGridViewTextBoxColumn2777
        '
        Me.DataGridViewTextBoxColumn2777.HeaderText = baa.bai.ce
        Me.DataGridViewTextBoxColumn2777.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2777.Name = baa.bai.BfT
        Me.DataGridViewTextBoxColumn2777.Width = 150
        '
        'DataGridViewTextBoxColumn2778
        '
        Me.DataGridViewTextBoxColumn2778.HeaderText = baa.bai.eH
        Me.DataGridViewTextBoxColumn2778.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2778.Name = baa.bai.Bft
        Me.DataGridViewTextBoxColumn2778.Width = 150
        '
        'DataGridViewCheckBoxColumn578
        '
        Me.DataGridViewCheckBoxColumn578.HeaderText = baa.bai.Fc
        Me.DataGridViewCheckBoxColumn578.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn578.Name = baa.bai.BfU
        Me.DataGridViewCheckBoxColumn578.Width = 150
        '
        'DataGridViewTextBoxColumn2803
        '
        Me.DataGridViewTextBoxColumn2803.HeaderText = baa.bai.CC
        Me.DataGridViewTextBoxColumn2803.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2803.Name = baa.bai.Bfu
        Me.DataGridViewTextBoxColumn2803.Width = 250
        '
        'DataGridViewTextBoxColumn2804
        '
        Me.DataGridViewTextBoxColumn2804.HeaderText = baa.bai.Cc
        Me.DataGridViewTextBoxColumn2804.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2804.Name = baa.bai.BfV
        Me.DataGridViewTextBoxColumn2804.Width = 150
        '
        'DataGridViewTextBoxColumn2805
        '
        Me.DataGridViewTextBoxColumn2805.HeaderText = baa.bai.CD
        Me.DataGridViewTextBoxColumn2805.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2805.Name = baa.bai.Bfv
        Me.DataGridViewTextBoxColumn2805.Width = 150
        '
        'DataGridViewTextBoxColumn2806
        '
        Me.DataGridViewTextBoxColumn2806.HeaderText = baa.bai.zL
        Me.DataGridViewTextBoxColumn2806.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2806.Name = baa.bai.BfW
        Me.DataGridViewTextBoxColumn2806.Width = 50
        '
        'DataGridViewTextBoxColumn2807
        '
        Me.DataGridViewTextBoxColumn2807.HeaderText = baa.bai.HU
        Me.DataGridViewTextBoxColumn2807.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2807.Name = baa.bai.Bfw
        Me.DataGridViewTextBoxColumn2807.Width = 50
        '
        'DataGridViewTextBoxColumn2808
        '
        Me.DataGridViewTextBoxColumn2808.HeaderText = baa.bai.fy
        Me.DataGridViewTextBoxColumn2808.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2808.Name = baa.bai.BfX
        Me.DataGridViewTextBoxColumn2808.Width = 50
        '
        'DataGridViewCheckBoxColumn584
        '
        Me.DataGridViewCheckBoxColumn584.HeaderText = baa.bai.Gn
        Me.DataGridViewCheckBoxColumn584.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn584.Name = baa.bai.Bfx
        Me.DataGridViewCheckBoxColumn584.Width = 50
        '
        'DataGridViewTextBoxColumn2809
        '
        Me.DataGridViewTextBoxColumn2809.HeaderText = baa.bai.eE
        Me.DataGridViewTextBoxColumn2809.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2809.Name = baa.bai.BfY
        Me.DataGridViewTextBoxColumn2809.Width = 150
        '
        'DataGridViewTextBoxColumn2810
        '
        Me.DataGridViewTextBoxColumn2810.HeaderText = baa.bai.BR
        Me.DataGridViewTextBoxColumn2810.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2810.Name = baa.bai.Bfy
        Me.DataGridViewTextBoxColumn2810.Width = 150
        '
        'DataGridViewTextBoxColumn2811
        '
        Me.DataGridViewTextBoxColumn2811.HeaderText = baa.bai.ce
        Me.DataGridViewTextBoxColumn2811.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2811.Name = baa.bai.BfZ
        Me.DataGridViewTextBoxColumn2811.Width = 150
        '
        'DataGridViewTextBoxColumn2812
        '
        Me.DataGridViewTextBoxColumn2812.HeaderText = baa.bai.eH
        Me.DataGridViewTextBoxColumn2812.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2812.Name = baa.bai.Bfz
        Me.DataGridViewTextBoxColumn2812.Width = 150
        '
        'DataGridViewCheckBoxColumn585
        '
        Me.DataGridViewCheckBoxColumn585.HeaderText = baa.bai.Fc
        Me.DataGridViewCheckBoxColumn585.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn585.Name = baa.bai.BGA
        Me.DataGridViewCheckBoxColumn585.Width = 150
        '
        'DataGridViewTextBoxColumn2813
        '
        Me.DataGridViewTextBoxColumn2813.HeaderText = baa.bai.CC
        Me.DataGridViewTextBoxColumn2813.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2813.Name = baa.bai.BGa
        Me.DataGridViewTextBoxColumn2813.Width = 250
        '
        'DataGridViewTextBoxColumn2814
        '
        Me.DataGridViewTextBoxColumn2814.HeaderText = baa.bai.Cc
        Me.DataGridViewTextBoxColumn2814.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2814.Name = baa.bai.BGB
        Me.DataGridViewTextBoxColumn2814.Width = 150
        '
        'DataGridViewTextBoxColumn2815
        '
        Me.DataGridViewTextBoxColumn2815.HeaderText = baa.bai.CD
        Me.DataGridViewTextBoxColumn2815.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2815.Name = baa.bai.BGb
        Me.DataGridViewTextBoxColumn2815.Width = 150
        '
        'DataGridViewTextBoxColumn2816
        '
        Me.DataGridViewTextBoxColumn2816.HeaderText = baa.bai.zL
        Me.DataGridViewTextBoxColumn2816.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2816.Name = baa.bai.BGC
        Me.DataGridViewTextBoxColumn2816.Width = 50
        '
        'DataGridViewTextBoxColumn2817
        '
        Me.DataGridViewTextBoxColumn2817.HeaderText = baa.bai.HU
        Me.DataGridViewTextBoxColumn2817.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2817.Name = baa.bai.BGc
        Me.DataGridViewTextBoxColumn2817.Width = 50
        '
        'DataGridViewTextBoxColumn2818
        '
        Me.DataGridViewTextBoxColumn2818.HeaderText = baa.bai.fy
        Me.DataGridViewTextBoxColumn2818.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2818.Name = baa.bai.BGD
        Me.DataGridViewTextBoxColumn2818.Width = 50
        '
        'DataGridViewCheckBoxColumn586
        '
        Me.DataGridViewCheckBoxColumn586.HeaderText = baa.bai.Gn
        Me.DataGridViewCheckBoxColumn586.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn586.Name = baa.bai.BGd
        Me.DataGridViewCheckBoxColumn586.Width = 50
        '
        'DataGridViewTextBoxColumn2819
        '
        Me.DataGridViewTextBoxColumn2819.HeaderText = baa.bai.eE
        Me.DataGridViewTextBoxColumn2819.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2819.Name = baa.bai.BGE
        Me.DataGridViewTextBoxColumn2819.Width = 150
        '
        'DataGridViewTextBoxColumn2820
        '
        Me.DataGridViewTextBoxColumn2820.HeaderText = baa.bai.BR
        Me.DataGridViewTextBoxColumn2820.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2820.Name = baa.bai.BGe
        Me.DataGridViewTextBoxColumn2820.Width = 150
        '
        'DataGridViewTextBoxColumn2821
        '
        Me.DataGridViewTextBoxColumn2821.HeaderText = baa.bai.ce
        Me.DataGridViewTextBoxColumn2821.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2821.Name = baa.bai.BGF
        Me.DataGridViewTextBoxColumn2821.Width = 150
        '
        'DataGridViewTextBoxColumn2822
        '
        Me.DataGridViewTextBoxColumn2822.HeaderText = baa.bai.eH
        Me.DataGridViewTextBoxColumn2822.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2822.Name = baa.bai.BGf
        Me.DataGridViewTextBoxColumn2822.Width = 150
        '
        'DataGridViewCheckBoxColumn587
        '
        Me.DataGridViewCheckBoxColumn587.HeaderText = baa.bai.Fc
        Me.DataGridViewCheckBoxColumn587.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn587.Name = baa.bai.BGG
        Me.DataGridViewCheckBoxColumn587.Width = 150
        '
        'DataGridViewTextBoxColumn2823
        '
        Me.DataGridViewTextBoxColumn2823.HeaderText = baa.bai.CC
        Me.DataGridViewTextBoxColumn2823.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2823.Name = baa.bai.BGg
        Me.DataGridViewTextBoxColumn2823.Width = 250
        '
        'DataGridViewTextBoxColumn2824
        '
        Me.DataGridViewTextBoxColumn2824.HeaderText = baa.bai.Cc
        Me.DataGridViewTextBoxColumn2824.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2824.Name = baa.bai.BGH
        Me.DataGridViewTextBoxColumn2824.Width = 150
        '
        'DataGridViewTextBoxColumn2825
        '
        Me.DataGridViewTextBoxColumn2825.HeaderText = baa.bai.CD
        Me.DataGridViewTextBoxColumn2825.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2825.Name = baa.bai.BGh
        Me.DataGridViewTextBoxColumn2825.Width = 150
        '
        'DataGridViewTextBoxColumn2826
        '
        Me.DataGridViewTextBoxColumn2826.HeaderText = baa.bai.zL
        Me.DataGridViewTextBoxColumn2826.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2826.Name = baa.bai.BGI
        Me.DataGridViewTextBoxColumn2826.Width = 50
        '
        'DataGridViewTextBoxColumn2827
        '
        Me.DataGridViewTextBoxColumn2827.HeaderText = baa.bai.HU
        Me.DataGridViewTextBoxColumn2827.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2827.Name = baa.bai.BGi
        Me.DataGridViewTextBoxColumn2827.Width = 50
        '
        'DataGridViewTextBoxColumn2828
        '
        Me.DataGridViewTextBoxColumn2828.HeaderText = baa.bai.fy
        Me.DataGridViewTextBoxColumn2828.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2828.Name = baa.bai.BGJ
        Me.DataGridViewTextBoxColumn2828.Width = 50
        '
        'DataGridViewCheckBoxColumn588
        '
        Me.DataGridViewCheckBoxColumn588.HeaderText = baa.bai.Gn
        Me.DataGridViewCheckBoxColumn588.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn588.Name = baa.bai.BGj
        Me.DataGridViewCheckBoxColumn588.Width = 50
        '
        'DataGridViewTextBoxColumn2829
        '
        Me.DataGridViewTextBoxColumn2829.HeaderText = baa.bai.eE
        Me.DataGridViewTextBoxColumn2829.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2829.Name = baa.bai.BGK
        Me.DataGridViewTextBoxColumn2829.Width = 150
        '
        'DataGridViewTextBoxColumn2830
        '
        Me.DataGridViewTextBoxColumn2830.HeaderText = baa.bai.BR
        Me.DataGridViewTextBoxColumn2830.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2830.Name = baa.bai.BGk
        Me.DataGridViewTextBoxColumn2830.Width = 150
        '
        'DataGridViewTextBoxColumn2831
        '
        Me.DataGridViewTextBoxColumn2831.HeaderText = baa.bai.ce
        Me.DataGridViewTextBoxColumn2831.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2831.Name = baa.bai.BGL
        Me.DataGridViewTextBoxColumn2831.Width = 150
        '
        'DataGridViewTextBoxColumn2832
        '
        Me.DataGridViewTextBoxColumn2832.HeaderText = baa.bai.eH
        Me.DataGridViewTextBoxColumn2832.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2832.Name = baa.bai.BGl
        Me.DataGridViewTextBoxColumn2832.Width = 150
        '
        'DataGridViewCheckBoxColumn589
        '
        Me.DataGridViewCheckBoxColumn589.HeaderText = baa.bai.Fc
        Me.DataGridViewCheckBoxColumn589.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn589.Name = baa.bai.BGM
        Me.DataGridViewCheckBoxColumn589.Width = 150
        '
        'DataGridViewTextBoxColumn2833
        '
        Me.DataGridViewTextBoxColumn2833.HeaderText = baa.bai.CC
        Me.DataGridViewTextBoxColumn2833.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2833.Name = baa.bai.BGm
        Me.DataGridViewTextBoxColumn2833.Width = 250
        '
        'DataGridViewTextBoxColumn2834
        '
        Me.DataGridViewTextBoxColumn2834.HeaderText = baa.bai.Cc
        Me.DataGridViewTextBoxColumn2834.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2834.Name = baa.bai.BGN
        Me.DataGridViewTextBoxColumn2834.Width = 150
        '
        'DataGridViewTextBoxColumn2835
        '
        Me.DataGridViewTextBoxColumn2835.HeaderText = baa.bai.CD
        Me.DataGridViewTextBoxColumn2835.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2835.Name = baa.bai.BGn
        Me.DataGridViewTextBoxColumn2835.Width = 150
        '
        'DataGridViewTextBoxColumn2836
        '
        Me.DataGridViewTextBoxColumn2836.HeaderText = baa.bai.zL
        Me.DataGridViewTextBoxColumn2836.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2836.Name = baa.bai.BGO
        Me.DataGridViewTextBoxColumn2836.Width = 50
        '
        'DataGridViewTextBoxColumn2837
        '
        Me.DataGridViewTextBoxColumn2837.HeaderText = baa.bai.HU
        Me.DataGridViewTextBoxColumn2837.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2837.Name = baa.bai.BGo
        Me.DataGridViewTextBoxColumn2837.Width = 50
        '
        'DataGridViewTextBoxColumn2838
        '
        Me.DataGridViewTextBoxColumn2838.HeaderText = baa.bai.fy
        Me.DataGridViewTextBoxColumn2838.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2838.Name = baa.bai.BGP
        Me.DataGridViewTextBoxColumn2838.Width = 50
        '
        'DataGridViewCheckBoxColumn590
        '
        Me.DataGridViewCheckBoxColumn590.HeaderText = baa.bai.Gn
        Me.DataGridViewCheckBoxColumn590.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn590.Name = baa.bai.BGp
        Me.DataGridViewCheckBoxColumn590.Width = 50
        '
        'DataGridViewTextBoxColumn2839
        '
        Me.DataGridViewTextBoxColumn2839.HeaderText = baa.bai.eE
        Me.DataGridViewTextBoxColumn2839.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2839.Name = baa.bai.BGQ
        Me.DataGridViewTextBoxColumn2839.Width = 150
        '
        'DataGridViewTextBoxColumn2840
        '
        Me.DataGridViewTextBoxColumn2840.HeaderText = baa.bai.BR
        Me.DataGridViewTextBoxColumn2840.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2840.Name = baa.bai.BGq
        Me.DataGridViewTextBoxColumn2840.Width = 150
        '
        'DataGridViewTextBoxColumn2841
        '
        Me.DataGridViewTextBoxColumn2841.HeaderText = baa.bai.ce
        Me.DataGridViewTextBoxColumn2841.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2841.Name = baa.bai.BGR
        Me.DataGridViewTextBoxColumn2841.Width = 150
        '
        'DataGridViewTextBoxColumn2842
        '
        Me.DataGridViewTextBoxColumn2842.HeaderText = baa.bai.eH
        Me.DataGridViewTextBoxColumn2842.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2842.Name = baa.bai.BGr
        Me.DataGridViewTextBoxColumn2842.Width = 150
        '
        'DataGridViewCheckBoxColumn591
        '
        Me.DataGridViewCheckBoxColumn591.HeaderText = baa.bai.Fc
        Me.DataGridViewCheckBoxColumn591.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn591.Name = baa.bai.BGS
        Me.DataGridViewCheckBoxColumn591.Width = 150
        '
        'DataGridViewTextBoxColumn2843
        '
        Me.DataGridViewTextBoxColumn2843.HeaderText = baa.bai.CC
        Me.DataGridViewTextBoxColumn2843.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2843.Name = baa.bai.BGs
        Me.DataGridViewTextBoxColumn2843.Width = 250
        '
        'DataGridViewTextBoxColumn2844
        '
        Me.DataGridViewTextBoxColumn2844.HeaderText = baa.bai.Cc
        Me.DataGridViewTextBoxColumn2844.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2844.Name = baa.bai.BGT
        Me.DataGridViewTextBoxColumn2844.Width = 150
        '
        'DataGridViewTextBoxColumn2845
        '
        Me.DataGridViewTextBoxColumn2845.HeaderText = baa.bai.CD
        Me.DataGridViewTextBoxColumn2845.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2845.Name = baa.bai.BGt
        Me.DataGridViewTextBoxColumn2845.Width = 150
        '
        'DataGridViewTextBoxColumn2846
        '
        Me.DataGridViewTextBoxColumn2846.HeaderText = baa.bai.zL
        Me.DataGridViewTextBoxColumn2846.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2846.Name = baa.bai.BGU
        Me.DataGridViewTextBoxColumn2846.Width = 50
        '
        'DataGridViewTextBoxColumn2847
        '
        Me.DataGridViewTextBoxColumn2847.HeaderText = baa.bai.HU
        Me.DataGridViewTextBoxColumn2847.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2847.Name = baa.bai.BGu
        Me.DataGridViewTextBoxColumn2847.Width = 50
        '
        'DataGridViewTextBoxColumn2848
        '
        Me.DataGridViewTextBoxColumn2848.HeaderText = baa.bai.fy
        Me.DataGridViewTextBoxColumn2848.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2848.Name = baa.bai.BGV
        Me.DataGridViewTextBoxColumn2848.Width = 50
        '
        'DataGridViewCheckBoxColumn592
        '
        Me.DataGridViewCheckBoxColumn592.HeaderText = baa.bai.Gn
        Me.DataGridViewCheckBoxColumn592.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn592.Name = baa.bai.BGv
        Me.DataGridViewCheckBoxColumn592.Width = 50
        '
        'DataGridViewTextBoxColumn2849
        '
        Me.DataGridViewTextBoxColumn2849.HeaderText = baa.bai.eE
        Me.DataGridViewTextBoxColumn2849.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2849.Name = baa.bai.BGW
        Me.DataGridViewTextBoxColumn2849.Width = 150
        '
        'DataGridViewTextBoxColumn2850
        '
        Me.DataGridViewTextBoxColumn2850.HeaderText = baa.bai.BR
        Me.DataGridViewTextBoxColumn2850.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2850.Name = baa.bai.BGw
        Me.DataGridViewTextBoxColumn2850.Width = 150
        '
        'DataGridViewTextBoxColumn2851
        '
        Me.DataGridViewTextBoxColumn2851.HeaderText = baa.bai.ce
        Me.DataGridViewTextBoxColumn2851.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2851.Name = baa.bai.BGX
        Me.DataGridViewTextBoxColumn2851.Width = 150
        '
        'DataGridViewTextBoxColumn2852
        '
        Me.DataGridViewTextBoxColumn2852.HeaderText = baa.bai.eH
        Me.DataGridViewTextBoxColumn2852.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2852.Name = baa.bai.BGx
        Me.DataGridViewTextBoxColumn2852.Width = 150
        '
        'DataGridViewCheckBoxColumn593
        '
        Me.DataGridViewCheckBoxColumn593.HeaderText = baa.bai.Fc
        Me.DataGridViewCheckBoxColumn593.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn593.Name = baa.bai.BGY
        Me.DataGridViewCheckBoxColumn593.Width = 150
        '
        'DataGridViewTextBoxColumn2853
        '
        Me.DataGridViewTextBoxColumn2853.HeaderText = baa.bai.CC
        Me.DataGridViewTextBoxColumn2853.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2853.Name = baa.bai.BGy
        Me.DataGridViewTextBoxColumn2853.Width = 250
        '
        'DataGridViewTextBoxColumn2854
        '
        Me.DataGridViewTextBoxColumn2854.HeaderText = baa.bai.Cc
        Me.DataGridViewTextBoxColumn2854.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2854.Name = baa.bai.BGZ
        Me.DataGridViewTextBoxColumn2854.Width = 150
        '
        'DataGridViewTextBoxColumn2855
        '
        Me.DataGridViewTextBoxColumn2855.HeaderText = baa.bai.CD
        Me.DataGridViewTextBoxColumn2855.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2855.Name = baa.bai.BGz
        Me.DataGridViewTextBoxColumn2855.Width = 150
        '
        'DataGridViewTextBoxColumn2856
        '
        Me.DataGridViewTextBoxColumn2856.HeaderText = baa.bai.zL
        Me.DataGridViewTextBoxColumn2856.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2856.Name = baa.bai.BgA
        Me.DataGridViewTextBoxColumn2856.Width = 50
        '
        'DataGridViewTextBoxColumn2857
        '
        Me.DataGridViewTextBoxColumn2857.HeaderText = baa.bai.HU
        Me.DataGridViewTextBoxColumn2857.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2857.Name = baa.bai.Bga
        Me.DataGridViewTextBoxColumn2857.Width = 50
        '
        'DataGridViewTextBoxColumn2858
        '
        Me.DataGridViewTextBoxColumn2858.HeaderText = baa.bai.fy
        Me.DataGridViewTextBoxColumn2858.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2858.Name = baa.bai.BgB
        Me.DataGridViewTextBoxColumn2858.Width = 50
        '
        'DataGridViewCheckBoxColumn594
        '
        Me.DataGridViewCheckBoxColumn594.HeaderText = baa.bai.Gn
        Me.DataGridViewCheckBoxColumn594.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn594.Name = baa.bai.Bgb
        Me.DataGridViewCheckBoxColumn594.Width = 50
        '
        'DataGridViewTextBoxColumn2859
        '
        Me.DataGridViewTextBoxColumn2859.HeaderText = baa.bai.eE
        Me.DataGridViewTextBoxColumn2859.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2859.Name = baa.bai.BgC
        Me.DataGridViewTextBoxColumn2859.Width = 150
        '
        'DataGridViewTextBoxColumn2860
        '
        Me.DataGridViewTextBoxColumn2860.HeaderText = baa.bai.BR
        Me.DataGridViewTextBoxColumn2860.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2860.Name = baa.bai.Bgc
        Me.DataGridViewTextBoxColumn2860.Width = 150
        '
        'DataGridViewTextBoxColumn2861
        '
        Me.DataGridViewTextBoxColumn2861.HeaderText = baa.bai.ce
        Me.DataGridViewTextBoxColumn2861.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2861.Name = baa.bai.BgD
        Me.DataGridViewTextBoxColumn2861.Width = 150
        '
        'DataGridViewTextBoxColumn2862
        '
        Me.DataGridViewTextBoxColumn2862.HeaderText = baa.bai.eH
        Me.DataGridViewTextBoxColumn2862.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2862.Name = baa.bai.Bgd
        Me.DataGridViewTextBoxColumn2862.Width = 150
        '
        'DataGridViewCheckBoxColumn595
        '
        Me.DataGridViewCheckBoxColumn595.HeaderText = baa.bai.Fc
        Me.DataGridViewCheckBoxColumn595.MinimumWidth = 8
        Me.DataGridViewCheckBoxColumn595.Name = baa.bai.BgE
        Me.DataGridViewCheckBoxColumn595.Width = 150
        '
        'DataGridViewTextBoxColumn2863
        '
        Me.DataGridViewTextBoxColumn2863.HeaderText = baa.bai.CC
        Me.DataGridViewTextBoxColumn2863.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2863.Name = baa.bai.Bge
        Me.DataGridViewTextBoxColumn2863.Width = 250
        '
        'DataGridViewTextBoxColumn2864
        '
        Me.DataGridViewTextBoxColumn2864.HeaderText = baa.bai.Cc
        Me.DataGridViewTextBoxColumn2864.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2864.Name = baa.bai.BgF
        Me.DataGridViewTextBoxColumn2864.Width = 150
        '
        'DataGridViewTextBoxColumn2865
        '
        Me.DataGridViewTextBoxColumn2865.HeaderText = baa.bai.CD
        Me.DataGridViewTextBoxColumn2865.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2865.Name = baa.bai.Bgf
        Me.DataGridViewTextBoxColumn2865.Width = 150
        '
        'DataGridViewTextBoxColumn2866
        '
        Me.DataGridViewTextBoxColumn2866.HeaderText = baa.bai.zL
        Me.DataGridViewTextBoxColumn2866.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2866.Name = baa.bai.BgG

    End Sub

End Class

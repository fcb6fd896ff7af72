Partial Class FormServer
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart17()
        '
        'DataGridViewCheckBoxColumn167
        '
        DataGridViewCheckBoxColumn167.HeaderText = baa.bae.EW
        DataGridViewCheckBoxColumn167.Name = baa.bae.aHQ
        '
        'DataGridViewTextBoxColumn811
        '
        DataGridViewTextBoxColumn811.HeaderText = baa.bae.bw
        DataGridViewTextBoxColumn811.Name = baa.bae.aHq
        DataGridViewTextBoxColumn811.Width = 150
        '
        'DataGridViewTextBoxColumn812
        '
        DataGridViewTextBoxColumn812.HeaderText = baa.bae.Ri
        DataGridViewTextBoxColumn812.Name = baa.bae.aHR
        DataGridViewTextBoxColumn812.Width = 150
        '
        'DataGridViewTextBoxColumn813
        '
        DataGridViewTextBoxColumn813.HeaderText = baa.bae.Yp
        DataGridViewTextBoxColumn813.Name = baa.bae.aHr
        DataGridViewTextBoxColumn813.Width = 50
        '
        'DataGridViewTextBoxColumn814
        '
        DataGridViewTextBoxColumn814.HeaderText = baa.bae.Gx
        DataGridViewTextBoxColumn814.Name = baa.bae.aHS
        DataGridViewTextBoxColumn814.Width = 50
        '
        'DataGridViewTextBoxColumn815
        '
        DataGridViewTextBoxColumn815.HeaderText = baa.bae.FG
        DataGridViewTextBoxColumn815.Name = baa.bae.aHs
        DataGridViewTextBoxColumn815.Width = 50
        '
        'DataGridViewCheckBoxColumn168
        '
        DataGridViewCheckBoxColumn168.HeaderText = baa.bae.Fu
        DataGridViewCheckBoxColumn168.Name = baa.bae.aHT
        DataGridViewCheckBoxColumn168.Width = 50
        '
        'DataGridViewTextBoxColumn816
        '
        DataGridViewTextBoxColumn816.HeaderText = baa.bae.dV
        DataGridViewTextBoxColumn816.Name = baa.bae.aHt
        '
        'DataGridViewTextBoxColumn817
        '
        DataGridViewTextBoxColumn817.HeaderText = baa.bae.aeJ
        DataGridViewTextBoxColumn817.Name = baa.bae.aHU
        '
        'DataGridViewTextBoxColumn818
        '
        DataGridViewTextBoxColumn818.HeaderText = baa.bae.CY
        DataGridViewTextBoxColumn818.Name = baa.bae.aHu
        '
        'DataGridViewTextBoxColumn819
        '
        DataGridViewTextBoxColumn819.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn819.Name = baa.bae.aHV
        '
        'DataGridViewCheckBoxColumn169
        '
        DataGridViewCheckBoxColumn169.HeaderText = baa.bae.EW
        DataGridViewCheckBoxColumn169.Name = baa.bae.aHv
        '
        'DataGridViewTextBoxColumn820
        '
        DataGridViewTextBoxColumn820.HeaderText = baa.bae.bw
        DataGridViewTextBoxColumn820.Name = baa.bae.aHW
        DataGridViewTextBoxColumn820.Width = 150
        '
        'DataGridViewTextBoxColumn821
        '
        DataGridViewTextBoxColumn821.HeaderText = baa.bae.Ri
        DataGridViewTextBoxColumn821.Name = baa.bae.aHw
        DataGridViewTextBoxColumn821.Width = 150
        '
        'DataGridViewTextBoxColumn822
        '
        DataGridViewTextBoxColumn822.HeaderText = baa.bae.Yp
        DataGridViewTextBoxColumn822.Name = baa.bae.aHX
        DataGridViewTextBoxColumn822.Width = 50
        '
        'DataGridViewTextBoxColumn823
        '
        DataGridViewTextBoxColumn823.HeaderText = baa.bae.Gx
        DataGridViewTextBoxColumn823.Name = baa.bae.aHx
        DataGridViewTextBoxColumn823.Width = 50
        '
        'DataGridViewTextBoxColumn824
        '
        DataGridViewTextBoxColumn824.HeaderText = baa.bae.FG
        DataGridViewTextBoxColumn824.Name = baa.bae.aHY
        DataGridViewTextBoxColumn824.Width = 50
        '
        'DataGridViewCheckBoxColumn170
        '
        DataGridViewCheckBoxColumn170.HeaderText = baa.bae.Fu
        DataGridViewCheckBoxColumn170.Name = baa.bae.aHy
        DataGridViewCheckBoxColumn170.Width = 50
        '
        'DataGridViewTextBoxColumn825
        '
        DataGridViewTextBoxColumn825.HeaderText = baa.bae.dV
        DataGridViewTextBoxColumn825.Name = baa.bae.aHZ
        '
        'DataGridViewTextBoxColumn826
        '
        DataGridViewTextBoxColumn826.HeaderText = baa.bae.aeJ
        DataGridViewTextBoxColumn826.Name = baa.bae.aHz
        '
        'DataGridViewTextBoxColumn827
        '
        DataGridViewTextBoxColumn827.HeaderText = baa.bae.CY
        DataGridViewTextBoxColumn827.Name = baa.bae.ahA
        '
        'DataGridViewTextBoxColumn828
        '
        DataGridViewTextBoxColumn828.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn828.Name = baa.bae.aha
        '
        'DataGridViewCheckBoxColumn171
        '
        DataGridViewCheckBoxColumn171.HeaderText = baa.bae.EW
        DataGridViewCheckBoxColumn171.Name = baa.bae.ahB
        '
        'DataGridViewTextBoxColumn829
        '
        DataGridViewTextBoxColumn829.HeaderText = baa.bae.bw
        DataGridViewTextBoxColumn829.Name = baa.bae.ahb
        DataGridViewTextBoxColumn829.Width = 150
        '
        'DataGridViewTextBoxColumn830
        '
        DataGridViewTextBoxColumn830.HeaderText = baa.bae.Ri
        DataGridViewTextBoxColumn830.Name = baa.bae.ahC
        DataGridViewTextBoxColumn830.Width = 150
        '
        'DataGridViewTextBoxColumn831
        '
        DataGridViewTextBoxColumn831.HeaderText = baa.bae.Yp
        DataGridViewTextBoxColumn831.Name = baa.bae.ahc
        DataGridViewTextBoxColumn831.Width = 50
        '
        'DataGridViewTextBoxColumn832
        '
        DataGridViewTextBoxColumn832.HeaderText = baa.bae.Gx
        DataGridViewTextBoxColumn832.Name = baa.bae.ahD
        DataGridViewTextBoxColumn832.Width = 50
        '
        'DataGridViewTextBoxColumn833
        '
        DataGridViewTextBoxColumn833.HeaderText = baa.bae.FG
        DataGridViewTextBoxColumn833.Name = baa.bae.ahd
        DataGridViewTextBoxColumn833.Width = 50
        '
        'DataGridViewCheckBoxColumn172
        '
        DataGridViewCheckBoxColumn172.HeaderText = baa.bae.Fu
        DataGridViewCheckBoxColumn172.Name = baa.bae.ahE
        DataGridViewCheckBoxColumn172.Width = 50
        '
        'DataGridViewTextBoxColumn834
        '
        DataGridViewTextBoxColumn834.HeaderText = baa.bae.dV
        DataGridViewTextBoxColumn834.Name = baa.bae.ahe
        '
        'DataGridViewTextBoxColumn835
        '
        DataGridViewTextBoxColumn835.HeaderText = baa.bae.aeJ
        DataGridViewTextBoxColumn835.Name = baa.bae.ahF
        '
        'DataGridViewTextBoxColumn836
        '
        DataGridViewTextBoxColumn836.HeaderText = baa.bae.CY
        DataGridViewTextBoxColumn836.Name = baa.bae.ahf
        '
        'DataGridViewTextBoxColumn837
        '
        DataGridViewTextBoxColumn837.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn837.Name = baa.bae.ahG
        '
        'DataGridViewCheckBoxColumn173
        '
        DataGridViewCheckBoxColumn173.HeaderText = baa.bae.EW
        DataGridViewCheckBoxColumn173.Name = baa.bae.ahg
        '
        'DataGridViewTextBoxColumn838
        '
        DataGridViewTextBoxColumn838.HeaderText = baa.bae.bw
        DataGridViewTextBoxColumn838.Name = baa.bae.ahH
        DataGridViewTextBoxColumn838.Width = 150
        '
        'DataGridViewTextBoxColumn839
        '
        DataGridViewTextBoxColumn839.HeaderText = baa.bae.Ri
        DataGridViewTextBoxColumn839.Name = baa.bae.ahh
        DataGridViewTextBoxColumn839.Width = 150
        '
        'DataGridViewTextBoxColumn840
        '
        DataGridViewTextBoxColumn840.HeaderText = baa.bae.Yp
        DataGridViewTextBoxColumn840.Name = baa.bae.ahI
        DataGridViewTextBoxColumn840.Width = 50
        '
        'DataGridViewTextBoxColumn841
        '
        DataGridViewTextBoxColumn841.HeaderText = baa.bae.Gx
        DataGridViewTextBoxColumn841.Name = baa.bae.ahi
        DataGridViewTextBoxColumn841.Width = 50
        '
        'DataGridViewTextBoxColumn842
        '
        DataGridViewTextBoxColumn842.HeaderText = baa.bae.FG
        DataGridViewTextBoxColumn842.Name = baa.bae.ahJ
        DataGridViewTextBoxColumn842.Width = 50
        '
        'DataGridViewCheckBoxColumn174
        '
        DataGridViewCheckBoxColumn174.HeaderText = baa.bae.Fu
        DataGridViewCheckBoxColumn174.Name = baa.bae.ahj
        DataGridViewCheckBoxColumn174.Width = 50
        '
        'DataGridViewTextBoxColumn843
        '
        DataGridViewTextBoxColumn843.HeaderText = baa.bae.dV
        DataGridViewTextBoxColumn843.Name = baa.bae.ahK
        '
        'DataGridViewTextBoxColumn844
        '
        DataGridViewTextBoxColumn844.HeaderText = baa.bae.aeJ
        DataGridViewTextBoxColumn844.Name = baa.bae.ahk
        '
        'DataGridViewTextBoxColumn845
        '
        DataGridViewTextBoxColumn845.HeaderText = baa.bae.CY
        DataGridViewTextBoxColumn845.Name = baa.bae.ahL
        '
        'DataGridViewTextBoxColumn846
        '
        DataGridViewTextBoxColumn846.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn846.Name = baa.bae.ahl
        '
        'DataGridViewCheckBoxColumn175
        '
        DataGridViewCheckBoxColumn175.HeaderText = baa.bae.EW
        DataGridViewCheckBoxColumn175.Name = baa.bae.ahM
        '
        'DataGridViewTextBoxColumn847
        '
        DataGridViewTextBoxColumn847.HeaderText = baa.bae.bw
        DataGridViewTextBoxColumn847.Name = baa.bae.ahm
        DataGridViewTextBoxColumn847.Width = 150
        '
        'DataGridViewTextBoxColumn848
        '
        DataGridViewTextBoxColumn848.HeaderText = baa.bae.Ri
        DataGridViewTextBoxColumn848.Name = baa.bae.ahN
        DataGridViewTextBoxColumn848.Width = 150
        '
        'DataGridViewTextBoxColumn849
        '
        DataGridViewTextBoxColumn849.HeaderText = baa.bae.Yp
        DataGridViewTextBoxColumn849.Name = baa.bae.ahn
        DataGridViewTextBoxColumn849.Width = 50
        '
        'DataGridViewTextBoxColumn850
        '
        DataGridViewTextBoxColumn850.HeaderText = baa.bae.Gx
        DataGridViewTextBoxColumn850.Name = baa.bae.ahO
        DataGridViewTextBoxColumn850.Width = 50
        '
        'DataGridViewTextBoxColumn851
        '
        DataGridViewTextBoxColumn851.HeaderText = baa.bae.FG
        DataGridViewTextBoxColumn851.Name = baa.bae.aho
        DataGridViewTextBoxColumn851.Width = 50
        '
        'DataGridViewCheckBoxColumn176
        '
        DataGridViewCheckBoxColumn176.HeaderText = baa.bae.Fu
        DataGridViewCheckBoxColumn176.Name = baa.bae.ahP
        DataGridViewCheckBoxColumn176.Width = 50
        '
        'DataGridViewTextBoxColumn852
        '
        DataGridViewTextBoxColumn852.HeaderText = baa.bae.dV
        DataGridViewTextBoxColumn852.Name = baa.bae.ahp
        '
        'DataGridViewTextBoxColumn853
        '
        DataGridViewTextBoxColumn853.HeaderText = baa.bae.aeJ
        DataGridViewTextBoxColumn853.Name = baa.bae.ahQ
        '
        'DataGridViewTextBoxColumn854
        '
        DataGridViewTextBoxColumn854.HeaderText = baa.bae.CY
        DataGridViewTextBoxColumn854.Name = baa.bae.ahq
        '
        'DataGridViewTextBoxColumn855
        '
        DataGridViewTextBoxColumn855.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn855.Name = baa.bae.ahR
        '
        'DataGridViewCheckBoxColumn177
        '
        DataGridViewCheckBoxColumn177.HeaderText = baa.bae.EW
        DataGridViewCheckBoxColumn177.Name = baa.bae.ahr
        '
        'DataGridViewTextBoxColumn856
        '
        DataGridViewTextBoxColumn856.HeaderText = baa.bae.bw
        DataGridViewTextBoxColumn856.Name = baa.bae.ahS
        DataGridViewTextBoxColumn856.Width = 150
        '
        'DataGridViewTextBoxColumn857
        '
        DataGridViewTextBoxColumn857.HeaderText = baa.bae.Ri
        DataGridViewTextBoxColumn857.Name = baa.bae.ahs
        DataGridViewTextBoxColumn857.Width = 150
        '
        'DataGridViewTextBoxColumn858
        '
        DataGridViewTextBoxColumn858.HeaderText = baa.bae.Yp
        DataGridViewTextBoxColumn858.Name = baa.bae.ahT
        DataGridViewTextBoxColumn858.Width = 50
        '
        'DataGridViewTextBoxColumn859
        '
        DataGridViewTextBoxColumn859.HeaderText = baa.bae.Gx
        DataGridViewTextBoxColumn859.Name = baa.bae.aht
        DataGridViewTextBoxColumn859.Width = 50
        '
        'DataGridViewTextBoxColumn860
        '
        DataGridViewTextBoxColumn860.HeaderText = baa.bae.FG
        DataGridViewTextBoxColumn860.Name = baa.bae.ahU
        DataGridViewTextBoxColumn860.Width = 50
        '
        'DataGridViewCheckBoxColumn178
        '
        DataGridViewCheckBoxColumn178.HeaderText = baa.bae.Fu
        DataGridViewCheckBoxColumn178.Name = baa.bae.ahu
        DataGridViewCheckBoxColumn178.Width = 50
        '
        'DataGridViewTextBoxColumn861
        '
        DataGridViewTextBoxColumn861.HeaderText = baa.bae.dV
        DataGridViewTextBoxColumn861.Name = baa.bae.ahV
        '
        'DataGridViewTextBoxColumn862
        '
        DataGridViewTextBoxColumn862.HeaderText = baa.bae.aeJ
        DataGridViewTextBoxColumn862.Name = baa.bae.ahv
        '
        'DataGridViewTextBoxColumn863
        '
        DataGridViewTextBoxColumn863.HeaderText = baa.bae.CY
        DataGridViewTextBoxColumn863.Name = baa.bae.ahW
        '
        'DataGridViewTextBoxColumn864
        '
        DataGridViewTextBoxColumn864.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn864.Name = baa.bae.ahw
        '
        'DataGridViewCheckBoxColumn179
        '
        DataGridViewCheckBoxColumn179.HeaderText = baa.bae.EW
        DataGridViewCheckBoxColumn179.Name = baa.bae.ahX
        '
        'DataGridViewTextBoxColumn865
        '
        DataGridViewTextBoxColumn865.HeaderText = baa.bae.bw
        DataGridViewTextBoxColumn865.Name = baa.bae.ahx
        DataGridViewTextBoxColumn865.Width = 150
        '
        'DataGridViewTextBoxColumn866
        '
        DataGridViewTextBoxColumn866.HeaderText = baa.bae.Ri
        DataGridViewTextBoxColumn866.Name = baa.bae.ahY
        DataGridViewTextBoxColumn866.Width = 150
        '
        'DataGridViewTextBoxColumn867
        '
        DataGridViewTextBoxColumn867.HeaderText = baa.bae.Yp
        DataGridViewTextBoxColumn867.Name = baa.bae.ahy
        DataGridViewTextBoxColumn867.Width = 50
        '
        'DataGridViewTextBoxColumn868
        '
        DataGridViewTextBoxColumn868.HeaderText = baa.bae.Gx
        DataGridViewTextBoxColumn868.Name = baa.bae.ahZ
        DataGridViewTextBoxColumn868.Width = 50
        '
        'DataGridViewTextBoxColumn869
        '
        DataGridViewTextBoxColumn869.HeaderText = baa.bae.FG
        DataGridViewTextBoxColumn869.Name = baa.bae.ahz
        DataGridViewTextBoxColumn869.Width = 50
        '
        'DataGridViewCheckBoxColumn180
        '
        DataGridViewCheckBoxColumn180.HeaderText = baa.bae.Fu
        DataGridViewCheckBoxColumn180.Name = baa.bae.aIA
        DataGridViewCheckBoxColumn180.Width = 50
        '
        'DataGridViewTextBoxColumn870
        '
        DataGridViewTextBoxColumn870.HeaderText = baa.bae.dV
        DataGridViewTextBoxColumn870.Name = baa.bae.aIa
        '
        'DataGridViewTextBoxColumn871
        '
        DataGridViewTextBoxColumn871.HeaderText = baa.bae.aeJ
        DataGridViewTextBoxColumn871.Name = baa.bae.aIB
        '
        'DataGridViewTextBoxColumn872
        '
        DataGridViewTextBoxColumn872.HeaderText = baa.bae.CY
        DataGridViewTextBoxColumn872.Name = baa.bae.aIb
        '
        'DataGridViewTextBoxColumn873
        '
        DataGridViewTextBoxColumn873.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn873.Name = baa.bae.aIC
        '
        'DataGridViewCheckBoxColumn181
        '
        DataGridViewCheckBoxColumn181.HeaderText = baa.bae.EW
        DataGridViewCheckBoxColumn181.Name = baa.bae.aIc
        '
        'DataGridViewTextBoxColumn874
        '
        DataGridViewTextBoxColumn874.HeaderText = baa.bae.bw
        DataGridViewTextBoxColumn874.Name = baa.bae.aID
        DataGridViewTextBoxColumn874.Width = 150
        '
        'DataGridViewTextBoxColumn875
        '
        DataGridViewTextBoxColumn875.HeaderText = baa.bae.Ri
        DataGridViewTextBoxColumn875.Name = baa.bae.aId
        DataGridViewTextBoxColumn875.Width = 150
        '
        'DataGridViewTextBoxColumn876
        '
        DataGridViewTextBoxColumn876.HeaderText = baa.bae.Yp
        DataGridViewTextBoxColumn876.Name = baa.bae.aIE
        DataGridViewTextBoxColumn876.Width = 50
        '
        'DataGridViewTextBoxColumn877
        '
        DataGridViewTextBoxColumn877.HeaderText = baa.bae.Gx
        DataGridViewTextBoxColumn877.Name = baa.bae.aIe
        DataGridViewTextBoxColumn877.Width = 50
        '
        'DataGridViewTextBoxColumn878
        '
        DataGridViewTextBoxColumn878.HeaderText = baa.bae.FG
        DataGridViewTextBoxColumn878.Name = baa.bae.aIF
        DataGridViewTextBoxColumn878.Width = 50
        '
        'DataGridViewCheckBoxColumn182
        '
        DataGridViewCheckBoxColumn182.HeaderText = baa.bae.Fu
        DataGridViewCheckBoxColumn182.Name = baa.bae.aIf
        DataGridViewCheckBoxColumn182.Width = 50
        '
        'DataGridViewTextBoxColumn879
        '
        DataGridViewTextBoxColumn879.HeaderText = baa.bae.dV
        DataGridViewTextBoxColumn879.Name = baa.bae.aIG
        '
        'DataGridViewTextBoxColumn880
        '
        DataGridViewTextBoxColumn880.HeaderText = baa.bae.aeJ
        DataGridViewTextBoxColumn880.Name = baa.bae.aIg
        '
        'DataGridViewTextBoxColumn881
        '
        DataGridViewTextBoxColumn881.HeaderText = baa.bae.CY
        DataGridViewTextBoxColumn881.Name = baa.bae.aIH
        '
        'DataGridViewTextBoxColumn882
        '
        DataGridViewTextBoxColumn882.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn882.Name = baa.bae.aIh
        '
        'DataGridViewCheckBoxColumn183
        '
        DataGridViewCheckBoxColumn183.HeaderText = baa.bae.EW
        DataGridViewCheckBoxColumn183.Name = baa.bae.aII
        '
        'DataGridViewTextBoxColumn883
        '
        DataGridViewTextBoxColumn883.HeaderText = baa.bae.bw
        DataGridViewTextBoxColumn883.Name = baa.bae.aIi
        DataGridViewTextBoxColumn883.Width = 150
        '
        'DataGridViewTextBoxColumn884
        '
        DataGridViewTextBoxColumn884.HeaderText = baa.bae.Ri
        DataGridViewTextBoxColumn884.Name = baa.bae.aIJ
        DataGridViewTextBoxColumn884.Width = 150
        '
        'DataGridViewTextBoxColumn885
        '
        DataGridViewTextBoxColumn885.HeaderText = baa.bae.Yp
        DataGridViewTextBoxColumn885.Name = baa.bae.aIj
        DataGridViewTextBoxColumn885.Width = 50
        '
        'DataGridViewTextBoxColumn886
        '
        DataGridViewTextBoxColumn886.HeaderText = baa.bae.Gx
        DataGridViewTextBoxColumn886.Name = baa.bae.aIK
        DataGridViewTextBoxColumn886.Width = 50
        '
        'DataGridViewTextBoxColumn887
        '
        DataGridViewTextBoxColumn887.HeaderText = baa.bae.FG
        DataGridViewTextBoxColumn887.Name = baa.bae.aIk
        DataGridViewTextBoxColumn887.Width = 50
        '
        'DataGridViewCheckBoxColumn184
        '
        DataGridViewCheckBoxColumn184.HeaderText = baa.bae.Fu
        DataGridViewCheckBoxColumn184.Name = baa.bae.aIL
        DataGridViewCheckBoxColumn184.Width = 50
        '
        'DataGridViewTextBoxColumn888
        '
        DataGridViewTextBoxColumn888.HeaderText = baa.bae.dV
        DataGridViewTextBoxColumn888.Name = baa.bae.aIl
        '
        'DataGridViewTextBoxColumn889
        '
        DataGridViewTextBoxColumn889.HeaderText = baa.bae.aeJ
        DataGridViewTextBoxColumn889.Name = baa.bae.aIM
        '
        'DataGridViewTextBoxColumn890
        '
        DataGridViewTextBoxColumn890.HeaderText = baa.bae.CY
        DataGridViewTextBoxColumn890.Name = baa.bae.aIm
        '
        'DataGridViewTextBoxColumn891
        '
        DataGridViewTextBoxColumn891.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn891.Name = baa.bae.aIN
        '
        'DataGridViewCheckBoxColumn185
        '
        DataGridViewCheckBoxColumn185.HeaderText = baa.bae.EW
        DataGridViewCheckBoxColumn185.Name = baa.bae.aIn
        '
        'DataGridViewTextBoxColumn892
        '
        DataGridViewTextBoxColumn892.HeaderText = baa.bae.bw
        DataGridViewTextBoxColumn892.Name = baa.bae.aIO
        DataGridViewTextBoxColumn892.Width = 150
        '
        'DataGridViewTextBoxColumn893
        '
        DataGridViewTextBoxColumn893.HeaderText = baa.bae.Ri
        DataGridViewTextBoxColumn893.Name = baa.bae.aIo
        DataGridViewTextBoxColumn893.Width = 150
        '
        'DataGridViewTextBoxColumn894
        '
        DataGridViewTextBoxColumn894.HeaderText = baa.bae.Yp
        DataGridViewTextBoxColumn894.Name = baa.bae.aIP
        DataGridViewTextBoxColumn894.Width = 50
        '
        'DataGridViewTextBoxColumn895
        '
        DataGridViewTextBoxColumn895.HeaderText = baa.bae.Gx
        DataGridViewTextBoxColumn895.Name = baa.bae.aIp
        DataGridViewTextBoxColumn895.Width = 50
        '
        'DataGridViewTextBoxColumn896
        '
        DataGridViewTextBoxColumn896.HeaderText = baa.bae.FG
        DataGridViewTextBoxColumn896.Name = baa.bae.aIQ
        DataGridViewTextBoxColumn896.Width = 50
        '
        'DataGridViewCheckBoxColumn186
        '
        DataGridViewCheckBoxColumn186.HeaderText = baa.bae.Fu
        DataGridViewCheckBoxColumn186.Name = baa.bae.aIq
        DataGridViewCheckBoxColumn186.Width = 50
        '
        'DataGridViewTextBoxColumn897
        '
        DataGridViewTextBoxColumn897.HeaderText = baa.bae.dV
        DataGridViewTextBoxColumn897.Name = baa.bae.aIR
        '
        'DataGridViewTextBoxColumn898
        '
        DataGridViewTextBoxColumn898.HeaderText = baa.bae.aeJ
        DataGridViewTextBoxColumn898.Name = baa.bae.aIr
        '
        'DataGridViewTextBoxColumn899
        '
        DataGridViewTextBoxColumn899.HeaderText = baa.bae.CY
        DataGridViewTextBoxColumn899.Name = baa.bae.aIS
        '
        'DataGridViewTextBoxColumn900
        '
        DataGridViewTextBoxColumn900.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn900.Name = baa.bae.aIs
        '
        'DataGridViewCheckBoxColumn187
        '
        DataGridViewCheckBoxColumn187.HeaderText = baa.bae.EW
        DataGridViewCheckBoxColumn187.Name = baa.bae.aIT
        '
        'DataGridViewTextBoxColumn929
        '
        DataGridViewTextBoxColumn929.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn929.Name = baa.bae.aIt
        '
        'DataGridViewTextBoxColumn930
        '
        DataGridViewTextBoxColumn930.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn930.Name = baa.bae.aIU
        '
        'DataGridViewTextBoxColumn931
        '
        DataGridViewTextBoxColumn931.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn931.Name = baa.bae.aIu
        '
        'DataGridViewTextBoxColumn932
        '
        DataGridViewTextBoxColumn932.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn932.Name = baa.bae.aIV
        '
        'DataGridViewTextBoxColumn933
        '
        DataGridViewTextBoxColumn933.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn933.Name = baa.bae.aIv
        '
        'DataGridViewTextBoxColumn934
        '
        DataGridViewTextBoxColumn934.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn934.Name = baa.bae.aIW
        '
        'DataGridViewTextBoxColumn935
        '
        DataGridViewTextBoxColumn935.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn935.Name = baa.bae.aIw
        '
        'DataGridViewTextBoxColumn936
        '
        DataGridViewTextBoxColumn936.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn936.Name = baa.bae.aIX
        '
        'DataGridViewTextBoxColumn937
        '
        DataGridViewTextBoxColumn937.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn937.Name = baa.bae.aIx
        '
        'DataGridViewTextBoxColumn938
        '
        DataGridViewTextBoxColumn938.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn938.Name = baa.bae.aIY
        '
        'DataGridViewTextBoxColumn939
        '
        DataGridViewTextBoxColumn939.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn939.Name = baa.bae.aIy
        '
        'DataGridViewTextBoxColumn940
        '
        DataGridViewTextBoxColumn940.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn940.Name = baa.bae.aIZ
        '
        'DataGridViewTextBoxColumn941
        '
        DataGridViewTextBoxColumn941.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn941.Name = baa.bae.aIz
        '
        'DataGridViewTextBoxColumn942
        '
        DataGridViewTextBoxColumn942.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn942.Name = baa.bae.aiA
        '
        'DataGridViewTextBoxColumn943
        '
        DataGridViewTextBoxColumn943.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn943.Name = baa.bae.aia
        '
        'DataGridViewTextBoxColumn944
        '
        DataGridViewTextBoxColumn944.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn944.Name = baa.bae.aiB
        '
        'DataGridViewTextBoxColumn945
        '
        DataGridViewTextBoxColumn945.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn945.Name = baa.bae.aib
        '
        'DataGridViewTextBoxColumn946
        '
        DataGridViewTextBoxColumn946.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn946.Name = baa.bae.aiC
        '
        'DataGridViewTextBoxColumn947
        '
        DataGridViewTextBoxColumn947.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn947.Name = baa.bae.aic
        '
        'DataGridViewTextBoxColumn948
        '
        DataGridViewTextBoxColumn948.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn948.Name = baa.bae.aiD
        '
        'DataGridViewTextBoxColumn949
        '
        DataGridViewTextBoxColumn949.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn949.Name = baa.bae.aid
        '
        'DataGridViewTextBoxColumn950
        '
        DataGridViewTextBoxColumn950.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn950.Name = baa.bae.aiE
        '
        'DataGridViewTextBoxColumn951
        '
        DataGridViewTextBoxColumn951.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn951.Name = baa.bae.aie
        '
        'DataGridViewTextBoxColumn952
        '
        DataGridViewTextBoxColumn952.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn952.Name = baa.bae.aiF
        '
        'DataGridViewTextBoxColumn953
        '
        DataGridViewTextBoxColumn953.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn953.Name = baa.bae.aif
        '
        'TextBox2
        '
        TextBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TextBox2.Font = New System.Drawing.Font(baa.bae.S, 11.25!)
        TextBox2.Location = New System.Drawing.Point(872, 14)
        TextBox2.Name = baa.bae.cd
        TextBox2.Size = New System.Drawing.Size(306, 24)
        TextBox2.TabIndex = 11
        TextBox2.Visible = False
        '
        'DataGridViewTextBoxColumn907
        '
        DataGridViewTextBoxColumn907.HeaderText = baa.bae.Yp
        DataGridViewTextBoxColumn907.Name = baa.bae.aiG
        DataGridViewTextBoxColumn907.Width = 50
        '
        'DataGridViewTextBoxColumn908
        '
        DataGridViewTextBoxColumn908.HeaderText = baa.bae.Gx
        DataGridViewTextBoxColumn908.Name = baa.bae.aig
        DataGridViewTextBoxColumn908.Width = 50
        '
        'DataGridViewTextBoxColumn909
        '
        DataGridViewTextBoxColumn909.HeaderText = baa.bae.FG
        DataGridViewTextBoxColumn909.Name = baa.bae.aiH
        DataGridViewTextBoxColumn909.Width = 50
        '
        'DataGridViewTextBoxColumn910
        '
        DataGridViewTextBoxColumn910.HeaderText = baa.bae.dV
        DataGridViewTextBoxColumn910.Name = baa.bae.aih
        '
        'DataGridViewTextBoxColumn911
        '
        DataGridViewTextBoxColumn911.HeaderText = baa.bae.aeJ
        DataGridViewTextBoxColumn911.Name = baa.bae.aiI
        '
        'DataGridViewTextBoxColumn912
        '
        DataGridViewTextBoxColumn912.HeaderText = baa.bae.CY
        DataGridViewTextBoxColumn912.Name = baa.bae.aii
        '
        'DataGridViewTextBoxColumn913
        '
        DataGridViewTextBoxColumn913.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn913.Name = baa.bae.aiJ
        '
        'DataGridViewCheckBoxColumn190
        '
        DataGridViewCheckBoxColumn190.HeaderText = baa.bae.EW
        DataGridViewCheckBoxColumn190.Name = baa.bae.aij
        '
        'DataGridViewTextBoxColumn905
        '
        DataGridViewTextBoxColumn905.HeaderText = baa.bae.FG
        DataGridViewTextBoxColumn905.Name = baa.bae.aiK
        DataGridViewTextBoxColumn905.Width = 50
        '
        'DataGridViewTextBoxColumn906
        '
        DataGridViewTextBoxColumn906.HeaderText = baa.bae.dV
        DataGridViewTextBoxColumn906.Name = baa.bae.aik
        '
        'DataGridViewTextBoxColumn914
        '
        DataGridViewTextBoxColumn914.HeaderText = baa.bae.BN
        DataGridViewTextBoxColumn914.Name = baa.bae.aiL
        '
        'DataGridViewTextBoxColumn915
        '
        DataGridViewTextBoxColumn915.HeaderText = baa.bae.CY
        DataGridViewTextBoxColumn915.Name = baa.bae.ail
        '
        'DataGridViewTextBoxColumn916
        '
        DataGridViewTextBoxColumn916.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn916.Name = baa.bae.aiM
        '
        'DataGridViewCheckBoxColumn189
        '
        DataGridViewCheckBoxColumn189.HeaderText = baa.bae.EW
        DataGridViewCheckBoxColumn189.Name = baa.bae.aim
        '
        'DataGridViewTextBoxColumn629
        '
        DataGridViewTextBoxColumn629.HeaderText = baa.bae.dV
        DataGridViewTextBoxColumn629.Name = baa.bae.aiN
        '
        'DataGridViewTextBoxColumn630
        '
        DataGridViewTextBoxColumn630.HeaderText = baa.bae.Bv
        DataGridViewTextBoxColumn630.Name = baa.bae.ain
        '
        'DataGridViewTextBoxColumn631
        '
        DataGridViewTextBoxColumn631.HeaderText = baa.bae.Ec
        DataGridViewTextBoxColumn631.Name = baa.bae.aiO
        '
        'DataGridViewCheckBoxColumn132
        '
        DataGridViewCheckBoxColumn132.HeaderText = baa.bae.EW
        DataGridViewCheckBoxColumn132.Name = baa.bae.aio
        '
        'DataGridViewTextBoxColumn647
        '
        DataGridViewTextBoxColumn647.HeaderText = baa.bae.RH
        DataGridViewTextBoxColumn647.Name = baa.bae.aiP
        DataGridViewTextBoxColumn647.Width = 250
        '
        'DataGridViewTextBoxColumn648
        '
        DataGridViewTextBoxColumn648.HeaderText = baa.bae.bw
        DataGridViewTextBoxColumn648.Name = baa.bae.aip
        DataGridViewTextBoxColumn648.Width = 150
        '
        'DataGridViewTextBoxColumn649
        '
        DataGridViewTextBoxColumn649.HeaderText = baa.bae.Ri
        DataGridViewTextBoxColumn649.Name = baa.bae.aiQ
        DataGridViewTextBoxColumn649.Width = 150
        '
        'DataGridViewTextBoxColumn922
        '
        DataGridViewTextBoxColumn922.HeaderText = baa.bae.dV
        DataGridViewTextBoxColumn922.Name = baa.bae.aiq
        '
        'DataGridViewTextBoxColumn923
        '
        DataGridViewTextBoxColumn923.HeaderText = baa.bae.BN
        DataGridViewTextBoxColumn923.Name = baa.bae.aiR
        '
        'DataGridViewTextBoxColumn924
        '
        DataGridViewTextBoxColumn924.HeaderText = baa.bae.CY
        DataGridViewTextBoxColumn924.Name = baa.bae.air
        '
        'DataGridViewTextBoxColumn925
        '
        DataGridViewTextBoxColumn925.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn925.Name = baa.bae.aiS
        '
        'DataGridViewCheckBoxColumn192
        '
        DataGridViewCheckBoxColumn192.HeaderText = baa.bae.EW
        DataGridViewCheckBoxColumn192.Name = baa.bae.ais
        '
        'DataGridViewTextBoxColumn919
        '
        DataGridViewTextBoxColumn919.HeaderText = baa.bae.bw
        DataGridViewTextBoxColumn919.Name = baa.bae.aiT
        DataGridViewTextBoxColumn919.Width = 150
        '
        'DataGridViewTextBoxColumn920
        '
        DataGridViewTextBoxColumn920.HeaderText = baa.bae.Ri
        DataGridViewTextBoxColumn920.Name = baa.bae.ait
        DataGridViewTextBoxColumn920.Width = 150
        '
        'DataGridViewTextBoxColumn921
        '
        DataGridViewTextBoxColumn921.HeaderText = baa.bae.Yp
        DataGridViewTextBoxColumn921.Name = baa.bae.aiU
        DataGridViewTextBoxColumn921.Width = 50
        '
        'DataGridViewTextBoxColumn926
        '
        DataGridViewTextBoxColumn926.HeaderText = baa.bae.Gx
        DataGridViewTextBoxColumn926.Name = baa.bae.aiu
        DataGridViewTextBoxColumn926.Width = 50
        '
        'DataGridViewTextBoxColumn927
        '
        DataGridViewTextBoxColumn927.HeaderText = baa.bae.FG
        DataGridViewTextBoxColumn927.Name = baa.bae.aiV
        DataGridViewTextBoxColumn927.Width = 50
        '
        'DataGridViewCheckBoxColumn191
        '
        DataGridViewCheckBoxColumn191.HeaderText = baa.bae.Fu
        DataGridViewCheckBoxColumn191.Name = baa.bae.aiv
        DataGridViewCheckBoxColumn191.Width = 50
        '
        'DataGridViewTextBoxColumn928
        '
        DataGridViewTextBoxColumn928.HeaderText = baa.bae.dV
        DataGridViewTextBoxColumn928.Name = baa.bae.aiW
        '
        'DataGridViewTextBoxColumn954
        '
        DataGridViewTextBoxColumn954.HeaderText = baa.bae.BN
        DataGridViewTextBoxColumn954.Name = baa.bae.aiw
        '
        'DataGridViewTextBoxColumn955
        '
        DataGridViewTextBoxColumn955.HeaderText = baa.bae.CY
        DataGridViewTextBoxColumn955.Name = baa.bae.aiX
        '
        'DataGridViewTextBoxColumn956
        '
        DataGridViewTextBoxColumn956.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn956.Name = baa.bae.aix
        '
        'DataGridViewCheckBoxColumn193
        '
        DataGridViewCheckBoxColumn193.HeaderText = baa.bae.EW
        DataGridViewCheckBoxColumn193.Name = baa.bae.aiY
        '
        'DataGridViewTextBoxColumn957
        '
        DataGridViewTextBoxColumn957.HeaderText = baa.bae.bw
        DataGridViewTextBoxColumn957.Name = baa.bae.aiy
        DataGridViewTextBoxColumn957.Width = 150
        '
        'DataGridViewTextBoxColumn958
        '
        DataGridViewTextBoxColumn958.HeaderText = baa.bae.Ri
        DataGridViewTextBoxColumn958.Name = baa.bae.aiZ
        DataGridViewTextBoxColumn958.Width = 150
        '
        'DataGridViewTextBoxColumn959
        '
        DataGridViewTextBoxColumn959.HeaderText = baa.bae.Yp
        DataGridViewTextBoxColumn959.Name = baa.bae.aiz
        DataGridViewTextBoxColumn959.Width = 50
        '
        'DataGridViewTextBoxColumn960
        '
        DataGridViewTextBoxColumn960.HeaderText = baa.bae.Gx
        DataGridViewTextBoxColumn960.Name = baa.bae.aJA
        DataGridViewTextBoxColumn960.Width = 50
        '
        'DataGridViewTextBoxColumn961
        '
        DataGridViewTextBoxColumn961.HeaderText = baa.bae.FG
        DataGridViewTextBoxColumn961.Name = baa.bae.aJa
        DataGridViewTextBoxColumn961.Width = 50
        '
        'DataGridViewCheckBoxColumn194
        '
        DataGridViewCheckBoxColumn194.HeaderText = baa.bae.Fu
        DataGridViewCheckBoxColumn194.Name = baa.bae.aJB
        DataGridViewCheckBoxColumn194.Width = 50
        '
        'DataGridViewTextBoxColumn962
        '
        DataGridViewTextBoxColumn962.HeaderText = baa.bae.dV
        DataGridViewTextBoxColumn962.Name = baa.bae.aJb
        '
        'DataGridViewTextBoxColumn963
        '
        DataGridViewTextBoxColumn963.HeaderText = baa.bae.BN
        DataGridViewTextBoxColumn963.Name = baa.bae.aJC
        '
        'DataGridViewTextBoxColumn964
        '
        DataGridViewTextBoxColumn964.HeaderText = baa.bae.CY
        DataGridViewTextBoxColumn964.Name = baa.bae.aJc
        '
        'DataGridViewTextBoxColumn965
        '
        DataGridViewTextBoxColumn965.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn965.Name = baa.bae.aJD
        '
        'DataGridViewCheckBoxColumn195
        '
        DataGridViewCheckBoxColumn195.HeaderText = baa.bae.EW
        DataGridViewCheckBoxColumn195.Name = baa.bae.aJd
        '
        'DataGridViewTextBoxColumn966
        '
        DataGridViewTextBoxColumn966.HeaderText = baa.bae.bw
        DataGridViewTextBoxColumn966.Name = baa.bae.aJE
        DataGridViewTextBoxColumn966.Width = 150
        '
        'DataGridViewTextBoxColumn967
        '
        DataGridViewTextBoxColumn967.HeaderText = baa.bae.Ri
        DataGridViewTextBoxColumn967.Name = baa.bae.aJe
        DataGridViewTextBoxColumn967.Width = 150
        '
        'DataGridViewTextBoxColumn968
        '
        DataGridViewTextBoxColumn968.HeaderText = baa.bae.Yp
        DataGridViewTextBoxColumn968.Name = baa.bae.aJF
        DataGridViewTextBoxColumn968.Width = 50
        '
        'DataGridViewTextBoxColumn969
        '
        DataGridViewTextBoxColumn969.HeaderText = baa.bae.Gx
        DataGridViewTextBoxColumn969.Name = baa.bae.aJf
        DataGridViewTextBoxColumn969.Width = 50
        '
        'DataGridViewTextBoxColumn970
        '
        DataGridViewTextBoxColumn970.HeaderText = baa.bae.FG
        DataGridViewTextBoxColumn970.Name = baa.bae.aJG
        DataGridViewTextBoxColumn970.Width = 50
        '
        'DataGridViewCheckBoxColumn196
        '
        DataGridViewCheckBoxColumn196.HeaderText = baa.bae.Fu
        DataGridViewCheckBoxColumn196.Name = baa.bae.aJg
        DataGridViewCheckBoxColumn196.Width = 50
        '
        'DataGridViewTextBoxColumn971
        '
        DataGridViewTextBoxColumn971.HeaderText = baa.bae.dV
        DataGridViewTextBoxColumn971.Name = baa.bae.aJH
        '
        'DataGridViewTextBoxColumn972
        '
        DataGridViewTextBoxColumn972.HeaderText = baa.bae.BN
        DataGridViewTextBoxColumn972.Name = baa.bae.aJh
        '
        'DataGridViewTextBoxColumn973
        '
        DataGridViewTextBoxColumn973.HeaderText = baa.bae.CY
        DataGridViewTextBoxColumn973.Name = baa.bae.aJI
        '
        'DataGridViewTextBoxColumn974
        '
        DataGridViewTextBoxColumn974.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn974.Name = baa.bae.aJi
        '
        'DataGridViewCheckBoxColumn197
        '
        DataGridViewCheckBoxColumn197.HeaderText = baa.bae.EW
        DataGridViewCheckBoxColumn197.Name = baa.bae.aJJ
        '
        'DataGridViewTextBoxColumn975
        '
        DataGridViewTextBoxColumn975.HeaderText = baa.bae.bw
        DataGridViewTextBoxColumn975.Name = baa.bae.aJj
        DataGridViewTextBoxColumn975.Width = 150
        '
        'DataGridViewTextBoxColumn976
        '
        DataGridViewTextBoxColumn976.HeaderText = baa.bae.Ri
        DataGridViewTextBoxColumn976.Name = baa.bae.aJK
        DataGridViewTextBoxColumn976.Width = 150
        '
        'DataGridViewTextBoxColumn977
        '
        DataGridViewTextBoxColumn977.HeaderText = baa.bae.Yp
        DataGridViewTextBoxColumn977.Name = baa.bae.aJk
        DataGridViewTextBoxColumn977.Width = 50
        '
        'DataGridViewTextBoxColumn978
        '
        DataGridViewTextBoxColumn978.HeaderText = baa.bae.Gx
        DataGridViewTextBoxColumn978.Name = baa.bae.aJL
        DataGridViewTextBoxColumn978.Width = 50
        '
        'DataGridViewTextBoxColumn979
        '
        DataGridViewTextBoxColumn979.HeaderText = baa.bae.FG
        DataGridViewTextBoxColumn979.Name = baa.bae.aJl
        DataGridViewTextBoxColumn979.Width = 50
        '
        'DataGridViewCheckBoxColumn198
        '
        DataGridViewCheckBoxColumn198.HeaderText = baa.bae.Fu
        DataGridViewCheckBoxColumn198.Name = baa.bae.aJM
        DataGridViewCheckBoxColumn198.Width = 50
        '
        'DataGridViewTextBoxColumn980
        '
        DataGridViewTextBoxColumn980.HeaderText = baa.bae.dV
        DataGridViewTextBoxColumn980.Name = baa.bae.aJm
        '
        'DataGridViewTextBoxColumn981
        '
        DataGridViewTextBoxColumn981.HeaderText = baa.bae.BN
        DataGridViewTextBoxColumn981.Name = baa.bae.aJN
        '
        'DataGridViewTextBoxColumn982
        '
        DataGridViewTextBoxColumn982.HeaderText = baa.bae.CY
        DataGridViewTextBoxColumn982.Name = baa.bae.aJn
        '
        'DataGridViewTextBoxColumn983
        '
        DataGridViewTextBoxColumn983.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn983.Name = baa.bae.aJO
        '
        'DataGridViewCheckBoxColumn199
        '
        DataGridViewCheckBoxColumn199.HeaderText = baa.bae.EW
        DataGridViewCheckBoxColumn199.Name = baa.bae.aJo
        '
        'DataGridViewTextBoxColumn984
        '
        DataGridViewTextBoxColumn984.HeaderText = baa.bae.bw
        DataGridViewTextBoxColumn984.Name = baa.bae.aJP
        DataGridViewTextBoxColumn984.Width = 150
        '
        'DataGridViewTextBoxColumn985
        '
        DataGridViewTextBoxColumn985.HeaderText = baa.bae.Ri
        DataGridViewTextBoxColumn985.Name = baa.bae.aJp
        DataGridViewTextBoxColumn985.Width = 150
        '
        'DataGridViewTextBoxColumn986
        '
        DataGridViewTextBoxColumn986.HeaderText = baa.bae.Yp
        DataGridViewTextBoxColumn986.Name = baa.bae.aJQ
        DataGridViewTextBoxColumn986.Width = 50
        '
        'DataGridViewTextBoxColumn987
        '
        DataGridViewTextBoxColumn987.HeaderText = baa.bae.Gx
        DataGridViewTextBoxColumn987.Name = baa.bae.aJq
        DataGridViewTextBoxColumn987.Width = 50
        '
        'DataGridViewTextBoxColumn988
        '
        DataGridViewTextBoxColumn988.HeaderText = baa.bae.FG
        DataGridViewTextBoxColumn988.Name = baa.bae.aJR
        DataGridViewTextBoxColumn988.Width = 50
        '
        'DataGridViewCheckBoxColumn200
        '
        DataGridViewCheckBoxColumn200.HeaderText = baa.bae.Fu
        DataGridViewCheckBoxColumn200.Name = baa.bae.aJr
        DataGridViewCheckBoxColumn200.Width = 50
        '
        'DataGridViewTextBoxColumn989
        '
        DataGridViewTextBoxColumn989.HeaderText = baa.bae.dV
        DataGridViewTextBoxColumn989.Name = baa.bae.aJS
        '
        'DataGridViewTextBoxColumn990
        '
        DataGridViewTextBoxColumn990.HeaderText = baa.bae.BN
        DataGridViewTextBoxColumn990.Name = baa.bae.aJs
        '
        'DataGridViewTextBoxColumn991
        '
        DataGridViewTextBoxColumn991.HeaderText = baa.bae.CY
        DataGridViewTextBoxColumn991.Name = baa.bae.aJT
        '
        'DataGridViewTextBoxColumn992
        '
        DataGridViewTextBoxColumn992.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn992.Name = baa.bae.aJt
        '
        'DataGridViewCheckBoxColumn201
        '
        DataGridViewCheckBoxColumn201.HeaderText = baa.bae.EW
        DataGridViewCheckBoxColumn201.Name = baa.bae.aJU
        '
        'DataGridViewTextBoxColumn993
        '
        DataGridViewTextBoxColumn993.HeaderText = baa.bae.bw
        DataGridViewTextBoxColumn993.Name = baa.bae.aJu
        DataGridViewTextBoxColumn993.Width = 150
        '
        'DataGridViewTextBoxColumn994
        '
        DataGridViewTextBoxColumn994.HeaderText = baa.bae.Ri
        DataGridViewTextBoxColumn994.Name = baa.bae.aJV
        DataGridViewTextBoxColumn994.Width = 150
        '
        'DataGridViewTextBoxColumn995
        '
        DataGridViewTextBoxColumn995.HeaderText = baa.bae.Yp
        DataGridViewTextBoxColumn995.Name = baa.bae.aJv
        DataGridViewTextBoxColumn995.Width = 50
        '
        'DataGridViewTextBoxColumn996
        '
        DataGridViewTextBoxColumn996.HeaderText = baa.bae.Gx
        DataGridViewTextBoxColumn996.Name = baa.bae.aJW
        DataGridViewTextBoxColumn996.Width = 50
        '
        'DataGridViewTextBoxColumn997
        '
        DataGridViewTextBoxColumn997.HeaderText = baa.bae.FG
        DataGridViewTextBoxColumn997.Name = baa.bae.aJw
        DataGridViewTextBoxColumn997.Width = 50
        '
        'DataGridViewCheckBoxColumn202
        '
        DataGridViewCheckBoxColumn202.HeaderText = baa.bae.Fu
        DataGridViewCheckBoxColumn202.Name = baa.bae.aJX
        DataGridViewCheckBoxColumn202.Width = 50
        '
        'DataGridViewTextBoxColumn998
        '
        DataGridViewTextBoxColumn998.HeaderText = baa.bae.dV
        DataGridViewTextBoxColumn998.Name = baa.bae.aJx
        '
        'DataGridViewTextBoxColumn999
        '
        DataGridViewTextBoxColumn999.HeaderText = baa.bae.BN
        DataGridViewTextBoxColumn999.Name = baa.bae.aJY
        '
        'DataGridViewTextBoxColumn1000
        '
        DataGridViewTextBoxColumn1000.HeaderText = baa.bae.CY
        DataGridViewTextBoxColumn1000.Name = baa.bae.aJy
        '
        'DataGridViewTextBoxColumn1001
        '
        DataGridViewTextBoxColumn1001.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn1001.Name = baa.bae.aJZ
        '
        'DataGridViewCheckBoxColumn203
        '
        DataGridViewCheckBoxColumn203.HeaderText = baa.bae.EW
        DataGridViewCheckBoxColumn203.Name = baa.bae.aJz
        '
        'DataGridViewTextBoxColumn1002
        '
        DataGridViewTextBoxColumn1002.HeaderText = baa.bae.bw
        DataGridViewTextBoxColumn1002.Name = baa.bae.ajA
        DataGridViewTextBoxColumn1002.Width = 150
        '
        'DataGridViewTextBoxColumn1003
        '
        DataGridViewTextBoxColumn1003.HeaderText = baa.bae.Ri
        DataGridViewTextBoxColumn1003.Name = baa.bae.aja
        DataGridViewTextBoxColumn1003.Width = 150
        '
        'DataGridViewTextBoxColumn1004
        '
        DataGridViewTextBoxColumn1004.HeaderText = baa.bae.Yp
        DataGridViewTextBoxColumn1004.Name = baa.bae.ajB
        DataGridViewTextBoxColumn1004.Width = 50
        '
        'DataGridViewTextBoxColumn1005
        '
        DataGridViewTextBoxColumn1005.HeaderText = baa.bae.Gx
        DataGridViewTextBoxColumn1005.Name = baa.bae.ajb
        DataGridViewTextBoxColumn1005.Width = 50
        '
        'DataGridViewTextBoxColumn1006
        '
        DataGridViewTextBoxColumn1006.HeaderText = baa.bae.FG
        DataGridViewTextBoxColumn1006.Name = baa.bae.ajC
        DataGridViewTextBoxColumn1006.Width = 50
        '
        'DataGridViewCheckBoxColumn204
        '
        DataGridViewCheckBoxColumn204.HeaderText = baa.bae.Fu
        DataGridViewCheckBoxColumn204.Name = baa.bae.ajc
        DataGridViewCheckBoxColumn204.Width = 50
        '
        'DataGridViewTextBoxColumn1007
        '
        DataGridViewTextBoxColumn1007.HeaderText = baa.bae.dV
        DataGridViewTextBoxColumn1007.Name = baa.bae.ajD
        '
        'DataGridViewTextBoxColumn1008
        '
        DataGridViewTextBoxColumn1008.HeaderText = baa.bae.BN
        DataGridViewTextBoxColumn1008.Name = baa.bae.ajd
        '
        'DataGridViewTextBoxColumn1009
        '
        DataGridViewTextBoxColumn1009.HeaderText = baa.bae.CY
        DataGridViewTextBoxColumn1009.Name = baa.bae.ajE
        '
        'DataGridViewTextBoxColumn1010
        '
        DataGridViewTextBoxColumn1010.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn1010.Name = baa.bae.aje
        '
        'DataGridViewCheckBoxColumn205
        '
        DataGridViewCheckBoxColumn205.HeaderText = baa.bae.EW
        DataGridViewCheckBoxColumn205.Name = baa.bae.ajF
        '
        'DataGridViewTextBoxColumn1011
        '
        DataGridViewTextBoxColumn1011.HeaderText = baa.bae.bw
        DataGridViewTextBoxColumn1011.Name = baa.bae.ajf
        DataGridViewTextBoxColumn1011.Width = 150
        '
        'DataGridViewTextBoxColumn1012
        '
        DataGridViewTextBoxColumn1012.HeaderText = baa.bae.Ri
        DataGridViewTextBoxColumn1012.Name = baa.bae.ajG
        DataGridViewTextBoxColumn1012.Width = 150
        '
        'DataGridViewTextBoxColumn1013
        '
        DataGridViewTextBoxColumn1013.HeaderText = baa.bae.Yp
        DataGridViewTextBoxColumn1013.Name = baa.bae.ajg
        DataGridViewTextBoxColumn1013.Width = 50
        '
        'DataGridViewTextBoxColumn1014
        '
        DataGridViewTextBoxColumn1014.HeaderText = baa.bae.Gx
        DataGridViewTextBoxColumn1014.Name = baa.bae.ajH
        DataGridViewTextBoxColumn1014.Width = 50
        '
        'DataGridViewTextBoxColumn1015
        '
        DataGridViewTextBoxColumn1015.HeaderText = baa.bae.FG
        DataGridViewTextBoxColumn1015.Name = baa.bae.ajh
        DataGridViewTextBoxColumn1015.Width = 50
        '
        'DataGridViewCheckBoxColumn206
        '
        DataGridViewCheckBoxColumn206.HeaderText = baa.bae.Fu
        DataGridViewCheckBoxColumn206.Name = baa.bae.ajI
        DataGridViewCheckBoxColumn206.Width = 50
        '
        'DataGridViewTextBoxColumn1016
        '
        DataGridViewTextBoxColumn1016.HeaderText = baa.bae.dV
        DataGridViewTextBoxColumn1016.Name = baa.bae.aji
        '
        'DataGridViewTextBoxColumn1017
        '
        DataGridViewTextBoxColumn1017.HeaderText = baa.bae.BN
        DataGridViewTextBoxColumn1017.Name = baa.bae.ajJ
        '
        'DataGridViewTextBoxColumn1018
        '
        DataGridViewTextBoxColumn1018.HeaderText = baa.bae.CY
        DataGridViewTextBoxColumn1018.Name = baa.bae.ajj
        '
        'DataGridViewTextBoxColumn1019
        '
        DataGridViewTextBoxColumn1019.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn1019.Name = baa.bae.ajK
        '
        'DataGridViewCheckBoxColumn207
        '
        DataGridViewCheckBoxColumn207.HeaderText = baa.bae.EW
        DataGridViewCheckBoxColumn207.Name = baa.bae.ajk
        '
        'DataGridViewTextBoxColumn1020
        '
        DataGridViewTextBoxColumn1020.HeaderText = baa.bae.bw
        DataGridViewTextBoxColumn1020.Name = baa.bae.ajL
        DataGridViewTextBoxColumn1020.Width = 150
        '
        'DataGridViewTextBoxColumn1021
        '
        DataGridViewTextBoxColumn1021.HeaderText = baa.bae.Ri
        DataGridViewTextBoxColumn1021.Name = baa.bae.ajl
        DataGridViewTextBoxColumn1021.Width = 150
        '
        'DataGridViewTextBoxColumn1022
        '
        DataGridViewTextBoxColumn1022.HeaderText = baa.bae.Yp
        DataGridViewTextBoxColumn1022.Name = baa.bae.ajM
        DataGridViewTextBoxColumn1022.Width = 50
        '
        'DataGridViewTextBoxColumn1023
        '
        DataGridViewTextBoxColumn1023.HeaderText = baa.bae.Gx
        DataGridViewTextBoxColumn1023.Name = baa.bae.ajm
        DataGridViewTextBoxColumn1023.Width = 50
        '
        'DataGridViewTextBoxColumn1024
        '
        DataGridViewTextBoxColumn1024.HeaderText = baa.bae.FG
        DataGridViewTextBoxColumn1024.Name = baa.bae.ajN
        DataGridViewTextBoxColumn1024.Width = 50
        '
        'DataGridViewCheckBoxColumn208
        '
        DataGridViewCheckBoxColumn208.HeaderText = baa.bae.Fu
        DataGridViewCheckBoxColumn208.Name = baa.bae.ajn
        DataGridViewCheckBoxColumn208.Width = 50
        '
        'DataGridViewTextBoxColumn1025
        '
        DataGridViewTextBoxColumn1025.HeaderText = baa.bae.dV
        DataGridViewTextBoxColumn1025.Name = baa.bae.ajO
        '
        'DataGridViewTextBoxColumn1026
        '
        DataGridViewTextBoxColumn1026.HeaderText = baa.bae.BN
        DataGridViewTextBoxColumn1026.Name = baa.bae.ajo
        '
        'DataGridViewTextBoxColumn1027
        '
        DataGridViewTextBoxColumn1027.HeaderText = baa.bae.CY
        DataGridViewTextBoxColumn1027.Name = baa.bae.ajP
        '
        'DataGridViewTextBoxColumn1028
        '
        DataGridViewTextBoxColumn1028.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn1028.Name = baa.bae.ajp
        '
        'DataGridViewCheckBoxColumn209
        '
        DataGridViewCheckBoxColumn209.HeaderText = baa.bae.EW
        DataGridViewCheckBoxColumn209.Name = baa.bae.ajQ
        '
        'DataGridViewTextBoxColumn1029
        '
        DataGridViewTextBoxColumn1029.HeaderText = baa.bae.bw
        DataGridViewTextBoxColumn1029.Name = baa.bae.ajq
        DataGridViewTextBoxColumn1029.Width = 150
        '
        'DataGridViewTextBoxColumn1030
        '
        DataGridViewTextBoxColumn1030.HeaderText = baa.bae.Ri
        DataGridViewTextBoxColumn1030.Name = baa.bae.ajR
        DataGridViewTextBoxColumn1030.Width = 150
        '
        'DataGridViewTextBoxColumn1031
        '
        DataGridViewTextBoxColumn1031.HeaderText = baa.bae.Yp
        DataGridViewTextBoxColumn1031.Name = baa.bae.ajr
        DataGridViewTextBoxColumn1031.Width = 50
        '
        'DataGridViewTextBoxColumn1032
        '
        DataGridViewTextBoxColumn1032.HeaderText = baa.bae.Gx
        DataGridViewTextBoxColumn1032.Name = baa.bae.ajS
        DataGridViewTextBoxColumn1032.Width = 50
        '
        'DataGridViewTextBoxColumn1033
        '
        DataGridViewTextBoxColumn1033.HeaderText = baa.bae.FG
        DataGridViewTextBoxColumn1033.Name = baa.bae.ajs
        DataGridViewTextBoxColumn1033.Width = 50
        '
        'DataGridViewCheckBoxColumn210
        '
        DataGridViewCheckBoxColumn210.HeaderText = baa.bae.Fu
        DataGridViewCheckBoxColumn210.Name = baa.bae.ajT
        DataGridViewCheckBoxColumn210.Width = 50
        '
        'DataGridViewTextBoxColumn1034
        '
        DataGridViewTextBoxColumn1034.HeaderText = baa.bae.dV
        DataGridViewTextBoxColumn1034.Name = baa.bae.ajt
        '
        'DataGridViewTextBoxColumn1035
        '
        DataGridViewTextBoxColumn1035.HeaderText = baa.bae.BN
        DataGridViewTextBoxColumn1035.Name = baa.bae.ajU
        '
        'DataGridViewTextBoxColumn1036
        '
        DataGridViewTextBoxColumn1036.HeaderText = baa.bae.CY
        DataGridViewTextBoxColumn1036.Name = baa.bae.aju
        '
        'DataGridViewTextBoxColumn1037
        '
        DataGridViewTextBoxColumn1037.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn1037.Name = baa.bae.ajV
        '
        'DataGridViewCheckBoxColumn211
        '
        DataGridViewCheckBoxColumn211.HeaderText = baa.bae.EW
        DataGridViewCheckBoxColumn211.Name = baa.bae.ajv
        '
        'DataGridViewTextBoxColumn1038
        '
        DataGridViewTextBoxColumn1038.HeaderText = baa.bae.bw
        DataGridViewTextBoxColumn1038.Name = baa.bae.ajW
        DataGridViewTextBoxColumn1038.Width = 150
        '
        'DataGridViewTextBoxColumn1039
        '
        DataGridViewTextBoxColumn1039.HeaderText = baa.bae.Ri
        DataGridViewTextBoxColumn1039.Name = baa.bae.ajw
        DataGridViewTextBoxColumn1039.Width = 150
        '
        'DataGridViewTextBoxColumn1040
        '
        DataGridViewTextBoxColumn1040.HeaderText = baa.bae.Yp
        DataGridViewTextBoxColumn1040.Name = baa.bae.ajX
        DataGridViewTextBoxColumn1040.Width = 50
        '
        'DataGridViewTextBoxColumn1041
        '
        DataGridViewTextBoxColumn1041.HeaderText = baa.bae.Gx
        DataGridViewTextBoxColumn1041.Name = baa.bae.ajx
        DataGridViewTextBoxColumn1041.Width = 50
        '
        'DataGridViewTextBoxColumn1042
        '
        DataGridViewTextBoxColumn1042.HeaderText = baa.bae.FG
        DataGridViewTextBoxColumn1042.Name = baa.bae.ajY
        DataGridViewTextBoxColumn1042.Width = 50
        '
        'DataGridViewCheckBoxColumn212
        '
        DataGridViewCheckBoxColumn212.HeaderText = baa.bae.Fu
        DataGridViewCheckBoxColumn212.Name = baa.bae.ajy
        DataGridViewCheckBoxColumn212.Width = 50
        '
        'DataGridViewTextBoxColumn1043
        '
        DataGridViewTextBoxColumn1043.HeaderText = baa.bae.dV
        DataGridViewTextBoxColumn1043.Name = baa.bae.ajZ
        '
        'DataGridViewTextBoxColumn1044
        '
        DataGridViewTextBoxColumn1044.HeaderText = baa.bae.BN
        DataGridViewTextBoxColumn1044.Name = baa.bae.ajz
        '
        'DataGridViewTextBoxColumn1045
        '
        DataGridViewTextBoxColumn1045.HeaderText = baa.bae.CY
        DataGridViewTextBoxColumn1045.Name = baa.bae.aKA
        '
        'DataGridViewTextBoxColumn1046
        '
        DataGridViewTextBoxColumn1046.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn1046.Name = baa.bae.aKa
        '
        'DataGridViewCheckBoxColumn213
        '
        DataGridViewCheckBoxColumn213.HeaderText = baa.bae.EW
        DataGridViewCheckBoxColumn213.Name = baa.bae.aKB
        '
        'DataGridViewTextBoxColumn1047
        '
        DataGridViewTextBoxColumn1047.HeaderText = baa.bae.bw
        DataGridViewTextBoxColumn1047.Name = baa.bae.aKb
        DataGridViewTextBoxColumn1047.Width = 150
        '
        'DataGridViewTextBoxColumn1048
        '
        DataGridViewTextBoxColumn1048.HeaderText = baa.bae.Ri
        DataGridViewTextBoxColumn1048.Name = baa.bae.aKC
        DataGridViewTextBoxColumn1048.Width = 150
        '
        'DataGridViewTextBoxColumn1049
        '
        DataGridViewTextBoxColumn1049.HeaderText = baa.bae.Yp
        DataGridViewTextBoxColumn1049.Name = baa.bae.aKc
        DataGridViewTextBoxColumn1049.Width = 50
        '
        'DataGridViewTextBoxColumn1050
        '
        DataGridViewTextBoxColumn1050.HeaderText = baa.bae.Gx
        DataGridViewTextBoxColumn1050.Name = baa.bae.aKD
        DataGridViewTextBoxColumn1050.Width = 50
        '
        'DataGridViewTextBoxColumn1051
        '
        DataGridViewTextBoxColumn1051.HeaderText = baa.bae.FG
        DataGridViewTextBoxColumn1051.Name = baa.bae.aKd
        DataGridViewTextBoxColumn1051.Width = 50
        '
        'DataGridViewCheckBoxColumn214
        '
        DataGridViewCheckBoxColumn214.HeaderText = baa.bae.Fu
        DataGridViewCheckBoxColumn214.Name = baa.bae.aKE
        DataGridViewCheckBoxColumn214.Width = 50
        '
        'DataGridViewTextBoxColumn1052
        '
        DataGridViewTextBoxColumn1052.HeaderText = baa.bae.dV
        DataGridViewTextBoxColumn1052.Name = baa.bae.aKe
        '
        'DataGridViewTextBoxColumn1053
        '
        DataGridViewTextBoxColumn1053.HeaderText = baa.bae.BN
        DataGridViewTextBoxColumn1053.Name = baa.bae.aKF
        '
        'DataGridViewTextBoxColumn1054
        '
        DataGridViewTextBoxColumn1054.HeaderText = baa.bae.CY
        DataGridViewTextBoxColumn1054.Name = baa.bae.aKf
        '
        'DataGridViewTextBoxColumn1055
        '
        DataGridViewTextBoxColumn1055.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn1055.Name = baa.bae.aKG
        '
        'DataGridViewCheckBoxColumn215
        '
        DataGridViewCheckBoxColumn215.HeaderText = baa.bae.EW
        DataGridViewCheckBoxColumn215.Name = baa.bae.aKg
        '
        'DataGridViewTextBoxColumn1056
        '
        DataGridViewTextBoxColumn1056.HeaderText = baa.bae.bw
        DataGridViewTextBoxColumn1056.Name = baa.bae.aKH
        DataGridViewTextBoxColumn1056.Width = 150
        '
        'DataGridViewTextBoxColumn1057
        '
        DataGridViewTextBoxColumn1057.HeaderText = baa.bae.Ri
        DataGridViewTextBoxColumn1057.Name = baa.bae.aKh
        DataGridViewTextBoxColumn1057.Width = 150
        '
        'DataGridViewTextBoxColumn1058
        '
        DataGridViewTextBoxColumn1058.HeaderText = baa.bae.Yp
        DataGridViewTextBoxColumn1058.Name = baa.bae.aKI
        DataGridViewTextBoxColumn1058.Width = 50
        '
        'DataGridViewTextBoxColumn1059
        '
        DataGridViewTextBoxColumn1059.HeaderText = baa.bae.Gx
        DataGridViewTextBoxColumn1059.Name = baa.bae.aKi
        DataGridViewTextBoxColumn1059.Width = 50
        '
        'DataGridViewTextBoxColumn1060
        '
        DataGridViewTextBoxColumn1060.HeaderText = baa.bae.FG
        DataGridViewTextBoxColumn1060.Name = baa.bae.aKJ
        DataGridViewTextBoxColumn1060.Width = 50
        '
        'DataGridViewCheckBoxColumn216
        '
        DataGridViewCheckBoxColumn216.HeaderText = baa.bae.Fu
        DataGridViewCheckBoxColumn216.Name = baa.bae.aKj
        DataGridViewCheckBoxColumn216.Width = 50
        '
        'DataGridViewTextBoxColumn1061
        '
        DataGridViewTextBoxColumn1061.HeaderText = baa.bae.dV
        DataGridViewTextBoxColumn1061.Name = baa.bae.aKK
        '
        'DataGridViewTextBoxColumn1062
        '
        DataGridViewTextBoxColumn1062.HeaderText = baa.bae.BN
        DataGridViewTextBoxColumn1062.Name = baa.bae.aKk
        '
        'DataGridViewTextBoxColumn1063
        '
        DataGridViewTextBoxColumn1063.HeaderText = baa.bae.CY
        DataGridViewTextBoxColumn1063.Name = baa.bae.aKL
        '
        'DataGridViewTextBoxColumn1064
        '
        DataGridViewTextBoxColumn1064.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn1064.Name = baa.bae.aKl
        '
        'DataGridViewCheckBoxColumn217
        '
        DataGridViewCheckBoxColumn217.HeaderText = baa.bae.EW
        DataGridViewCheckBoxColumn217.Name = baa.bae.aKM
        '
        'DataGridViewTextBoxColumn1065
        '
        DataGridViewTextBoxColumn1065.HeaderText = baa.bae.bw
        DataGridViewTextBoxColumn1065.Name = baa.bae.aKm
        DataGridViewTextBoxColumn1065.Width = 150
        '
        'DataGridViewTextBoxColumn1066
        '
        DataGridViewTextBoxColumn1066.HeaderText = baa.bae.Ri
        DataGridViewTextBoxColumn1066.Name = baa.bae.aKN
        DataGridViewTextBoxColumn1066.Width = 150
        '
        'DataGridViewTextBoxColumn1067
        '
        DataGridViewTextBoxColumn1067.HeaderText = baa.bae.Yp
        DataGridViewTextBoxColumn1067.Name = baa.bae.aKn
        DataGridViewTextBoxColumn1067.Width = 50
        '
        'DataGridViewTextBoxColumn1068
        '
        DataGridViewTextBoxColumn1068.HeaderText = baa.bae.Gx
        DataGridViewTextBoxColumn1068.Name = baa.bae.aKO
        DataGridViewTextBoxColumn1068.Width = 50
        '
        'DataGridViewTextBoxColumn1069
        '
        DataGridViewTextBoxColumn1069.HeaderText = baa.bae.FG
        DataGridViewTextBoxColumn1069.Name = baa.bae.aKo
        DataGridViewTextBoxColumn1069.Width = 50
        '
        'DataGridViewCheckBoxColumn218
        '
        DataGridViewCheckBoxColumn218.HeaderText = baa.bae.Fu
        DataGridViewCheckBoxColumn218.Name = baa.bae.aKP
        DataGridViewCheckBoxColumn218.Width = 50
        '
        'DataGridViewTextBoxColumn1070
        '
        DataGridViewTextBoxColumn1070.HeaderText = baa.bae.dV
        DataGridViewTextBoxColumn1070.Name = baa.bae.aKp
        '
        'DataGridViewTextBoxColumn1071
        '
        DataGridViewTextBoxColumn1071.HeaderText = baa.bae.BN
        DataGridViewTextBoxColumn1071.Name = baa.bae.aKQ
        '
        'DataGridViewTextBoxColumn1072
        '
        DataGridViewTextBoxColumn1072.HeaderText = baa.bae.CY
        DataGridViewTextBoxColumn1072.Name = baa.bae.aKq
        '
        'DataGridViewTextBoxColumn1073
        '
        DataGridViewTextBoxColumn1073.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn1073.Name = baa.bae.aKR
        '
        'DataGridViewCheckBoxColumn219
        '
        DataGridViewCheckBoxColumn219.HeaderText = baa.bae.EW
        DataGridViewCheckBoxColumn219.Name = baa.bae.aKr
        '
        'DataGridViewTextBoxColumn1074
        '
        DataGridViewTextBoxColumn1074.HeaderText = baa.bae.bw
        DataGridViewTextBoxColumn1074.Name = baa.bae.aKS
        DataGridViewTextBoxColumn1074.Width = 150
        '
        'DataGridViewTextBoxColumn1075
        '
        DataGridViewTextBoxColumn1075.HeaderText = baa.bae.Ri
        DataGridViewTextBoxColumn1075.Name = baa.bae.aKs
        DataGridViewTextBoxColumn1075.Width = 150
        '
        'DataGridViewTextBoxColumn1076
        '
        DataGridViewTextBoxColumn1076.HeaderText = baa.bae.Yp
        DataGridViewTextBoxColumn1076.Name = baa.bae.aKT
        DataGridViewTextBoxColumn1076.Width = 50
        '
        'DataGridViewTextBoxColumn1077
        '
        DataGridViewTextBoxColumn1077.HeaderText = baa.bae.Gx
        DataGridViewTextBoxColumn1077.Name = baa.bae.aKt
        DataGridViewTextBoxColumn1077.Width = 50
        '
        'DataGridViewTextBoxColumn1078
        '
        DataGridViewTextBoxColumn1078.HeaderText = baa.bae.FG
        DataGridViewTextBoxColumn1078.Name = baa.bae.aKU
        DataGridViewTextBoxColumn1078.Width = 50
        '
        'DataGridViewCheckBoxColumn220
        '
        DataGridViewCheckBoxColumn220.HeaderText = baa.bae.Fu
        DataGridViewCheckBoxColumn220.Name = baa.bae.aKu
        DataGridViewCheckBoxColumn220.Width = 50
        '
        'DataGridViewTextBoxColumn1079
        '
        DataGridViewTextBoxColumn1079.HeaderText = baa.bae.dV
        DataGridViewTextBoxColumn1079.Name = baa.bae.aKV
        '
        'DataGridViewTextBoxColumn1080
        '
        DataGridViewTextBoxColumn1080.HeaderText = baa.bae.BN
        DataGridViewTextBoxColumn1080.Name = baa.bae.aKv
        '
        'DataGridViewTextBoxColumn1081
        '
        DataGridViewTextBoxColumn1081.HeaderText = baa.bae.CY
        DataGridViewTextBoxColumn1081.Name = baa.bae.aKW
        '
        'DataGridViewTextBoxColumn1082
        '
        DataGridViewTextBoxColumn1082.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn1082.Name = baa.bae.aKw
        '
        'DataGridViewCheckBoxColumn221
        '
        DataGridViewCheckBoxColumn221.HeaderText = baa.bae.EW
        DataGridViewCheckBoxColumn221.Name = baa.bae.aKX
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewTextBoxColumn4.HeaderText = baa.bae.dV
        DataGridViewTextBoxColumn4.Name = baa.bae.aKx
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewTextBoxColumn5.HeaderText = baa.bae.Bv
        DataGridViewTextBoxColumn5.Name = baa.bae.aKY
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewTextBoxColumn6.HeaderText = baa.bae.Ec
        DataGridViewTextBoxColumn6.Name = baa.bae.aKy
        '
        'DataGridViewTextBoxColumn7
        '
        DataGridViewTextBoxColumn7.HeaderText = baa.bae.ED
        DataGridViewTextBoxColumn7.Name = baa.bae.aKZ
        '
        'DataGridViewTextBoxColumn8
        '
        DataGridViewTextBoxColumn8.HeaderText = baa.bae.Ed
        DataGridViewTextBoxColumn8.Name = baa.bae.aKz
        '
        'DataGridViewTextBoxColumn9
        '
        DataGridViewTextBoxColumn9.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn9.Name = baa.bae.akA
        '
        'DataGridViewCheckBoxColumn2
        '
        DataGridViewCheckBoxColumn2.HeaderText = baa.bae.aFd
        DataGridViewCheckBoxColumn2.Name = baa.bae.aka
        '
        'DataGridViewTextBoxColumn10
        '
        DataGridViewTextBoxColumn10.HeaderText = baa.bae.RH
        DataGridViewTextBoxColumn10.Name = baa.bae.akB
        '
        'DataGridViewTextBoxColumn11
        '
        DataGridViewTextBoxColumn11.HeaderText = baa.bae.bw
        DataGridViewTextBoxColumn11.Name = baa.bae.akb
        '
        'DataGridViewTextBoxColumn624
        '
        DataGridViewTextBoxColumn624.HeaderText = baa.bae.Ri
        DataGridViewTextBoxColumn624.Name = baa.bae.akC
        '
        'DataGridViewTextBoxColumn625
        '
        DataGridViewTextBoxColumn625.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn625.Name = baa.bae.akc
        '
        'DataGridViewCheckBoxColumn125
        '
        DataGridViewCheckBoxColumn125.HeaderText = baa.bae.Fu
        DataGridViewCheckBoxColumn125.Name = baa.bae.akD
        '
        'DataGridViewTextBoxColumn626
        '
        DataGridViewTextBoxColumn626.HeaderText = baa.bae.dV
        DataGridViewTextBoxColumn626.Name = baa.bae.akd
        '
        'DataGridViewTextBoxColumn627
        '
        DataGridViewTextBoxColumn627.HeaderText = baa.bae.Bv
        DataGridViewTextBoxColumn627.Name = baa.bae.akE
        '
        'DataGridViewTextBoxColumn628
        '
        DataGridViewTextBoxColumn628.HeaderText = baa.bae.Ec
        DataGridViewTextBoxColumn628.Name = baa.bae.ake
        '
        'DataGridViewCheckBoxColumn130
        '
        DataGridViewCheckBoxColumn130.HeaderText = baa.bae.EW
        DataGridViewCheckBoxColumn130.Name = baa.bae.akF
        '
        'DataGridViewTextBoxColumn650
        '
        DataGridViewTextBoxColumn650.HeaderText = baa.bae.RH
        DataGridViewTextBoxColumn650.Name = baa.bae.akf
        DataGridViewTextBoxColumn650.Width = 250
        '
        'DataGridViewTextBoxColumn651
        '
        DataGridViewTextBoxColumn651.HeaderText = baa.bae.bw
        DataGridViewTextBoxColumn651.Name = baa.bae.akG
        DataGridViewTextBoxColumn651.Width = 150
        '
        'DataGridViewTextBoxColumn652
        '
        DataGridViewTextBoxColumn652.HeaderText = baa.bae.Ri
        DataGridViewTextBoxColumn652.Name = baa.bae.akg
        DataGridViewTextBoxColumn652.Width = 150
        '
        'DataGridViewTextBoxColumn653
        '
        DataGridViewTextBoxColumn653.HeaderText = baa.bae.Yp
        DataGridViewTextBoxColumn653.Name = baa.bae.akH
        DataGridViewTextBoxColumn653.Width = 50
        '
        'DataGridViewTextBoxColumn901
        '
        DataGridViewTextBoxColumn901.HeaderText = baa.bae.Gx
        DataGridViewTextBoxColumn901.Name = baa.bae.akh
        DataGridViewTextBoxColumn901.Width = 50
        '
        'DataGridViewTextBoxColumn902
        '
        DataGridViewTextBoxColumn902.HeaderText = baa.bae.FG
        DataGridViewTextBoxColumn902.Name = baa.bae.akI
        DataGridViewTextBoxColumn902.Width = 50
        '
        'DataGridViewCheckBoxColumn133
        '
        DataGridViewCheckBoxColumn133.HeaderText = baa.bae.Fu
        DataGridViewCheckBoxColumn133.Name = baa.bae.aki
        DataGridViewCheckBoxColumn133.Width = 50
        '
        'DataGridViewTextBoxColumn903
        '
        DataGridViewTextBoxColumn903.HeaderText = baa.bae.dV
        DataGridViewTextBoxColumn903.Name = baa.bae.akJ
        '
        'DataGridViewTextBoxColumn904
        '
        DataGridViewTextBoxColumn904.HeaderText = baa.bae.BN
        DataGridViewTextBoxColumn904.Name = baa.bae.akj
        '
        'DataGridViewTextBoxColumn917
        '
        DataGridViewTextBoxColumn917.HeaderText = baa.bae.CY
        DataGridViewTextBoxColumn917.Name = baa.bae.akK
        '
        'DataGridViewTextBoxColumn918
        '
        DataGridViewTextBoxColumn918.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn918.Name = baa.bae.akk
        '
        'DataGridViewCheckBoxColumn188
        '
        DataGridViewCheckBoxColumn188.HeaderText = baa.bae.EW
        DataGridViewCheckBoxColumn188.Name = baa.bae.akL
        '
        'DataGridViewTextBoxColumn1106
        '
        DataGridViewTextBoxColumn1106.HeaderText = baa.bae.bw
        DataGridViewTextBoxColumn1106.Name = baa.bae.akl
        DataGridViewTextBoxColumn1106.Width = 150
        '
        'DataGridViewTextBoxColumn1107
        '
        DataGridViewTextBoxColumn1107.HeaderText = baa.bae.Ri
        DataGridViewTextBoxColumn1107.Name = baa.bae.akM
        DataGridViewTextBoxColumn1107.Width = 150
        '
        'DataGridViewTextBoxColumn1108
        '
        DataGridViewTextBoxColumn1108.HeaderText = baa.bae.Yp
        DataGridViewTextBoxColumn1108.Name = baa.bae.akm
        DataGridViewTextBoxColumn1108.Width = 50
        '
        'DataGridViewTextBoxColumn1109
        '
        DataGridViewTextBoxColumn1109.HeaderText = baa.bae.Gx
        DataGridViewTextBoxColumn1109.Name = baa.bae.akN
        DataGridViewTextBoxColumn1109.Width = 50
        '
        'DataGridViewTextBoxColumn1110
        '
        DataGridViewTextBoxColumn1110.HeaderText = baa.bae.FG
        DataGridViewTextBoxColumn1110.Name = baa.bae.akn
        DataGridViewTextBoxColumn1110.Width = 50
        '
        'DataGridViewCheckBoxColumn227
        '
        DataGridViewCheckBoxColumn227.HeaderText = baa.bae.Fu
        DataGridViewCheckBoxColumn227.Name = baa.bae.akO
        DataGridViewCheckBoxColumn227.Width = 50
        '
        'DataGridViewTextBoxColumn1111
        '
        DataGridViewTextBoxColumn1111.HeaderText = baa.bae.dV
        DataGridViewTextBoxColumn1111.Name = baa.bae.ako
        '
        'DataGridViewTextBoxColumn1112
        '
        DataGridViewTextBoxColumn1112.HeaderText = baa.bae.BN
        DataGridViewTextBoxColumn1112.Name = baa.bae.akP
        '
        'DataGridViewTextBoxColumn1113
        '
        DataGridViewTextBoxColumn1113.HeaderText = baa.bae.CY
        DataGridViewTextBoxColumn1113.Name = baa.bae.akp
        '
        'DataGridViewTextBoxColumn1114
        '
        DataGridViewTextBoxColumn1114.HeaderText = baa.bae.dY
        DataGridViewTextBoxColumn1114.Name = baa.bae.akQ
        '
        'DataGridViewCheckBoxColumn228
        '
        DataGridViewCheckBoxColumn228.HeaderText = baa.bae.EW
        DataGridViewCheckBoxColumn228.Name = baa.bae.akq
        '
        'DataGridViewTextBoxColumn1115
        '
        DataGridViewTextBoxColumn1115.HeaderText = baa.bae.bw
        DataGridViewTextBoxColumn1115.Name = baa.bae.akR
        DataGridViewTextBoxColumn1115.Width = 150
        '
        'DataGridViewTextBoxColumn1116
        '
        DataGridViewTextBoxColumn1116.HeaderText = baa.bae.Ri
        DataGridViewTextBoxColumn1116.Name = baa.bae.akr
        DataGridViewTextBoxColumn1116.Width = 150
        '
        'DataGridViewTextBoxColumn1117
        '
        DataGridViewTextBoxColumn1117.HeaderText = baa.bae.Yp
        DataGridViewTextBoxColumn1117.Name = baa.bae.akS
        DataGridViewTextBoxColumn1117.Width = 50
        '
        'DataGridViewTextBoxColumn1118
        '
        DataGridViewTextBoxColumn1118.HeaderText = baa.bae.Gx
        DataGridViewTextBoxColumn1118.Name = baa.bae.aks
        DataGridViewTextBoxColumn1118.Width = 50
        '
        'DataGridViewTextBoxColumn1119
        '
        DataGridViewTextBoxColumn1119.HeaderText = baa.bae.FG
        DataGridViewTextBoxColumn1119.Name = baa.bae.akT
        DataGridViewTextBoxColumn1119.Width = 50
        '
        'DataGridViewCheckBoxColumn229
        '
        DataGridViewCheckBoxColumn229.HeaderText = baa.bae.Fu
        DataGridViewCheckBoxColumn229.Name = baa.bae.akt
        DataGridViewCheckBoxColumn229.Width = 50
        '
        'DataGridViewTextBoxColumn1120
        '
        DataGridViewTextBoxColumn1120.HeaderText = baa.bae.dV
        DataGridViewTextBoxColumn1120.Name = baa.bae.akU
        '
        'DataGridViewTextBoxColumn1121
        '
        DataGridViewTextBoxColumn1121.HeaderText = baa.bae.BN
        DataGridViewTextBoxColumn1121.Name = baa.bae.aku
        '
        'DataGridViewTextBoxColumn1122
        '
        DataGridViewTextBoxColumn1122.HeaderText = baa.bae.CY
        DataGridViewTextBoxColumn1122.Name = baa.bae.akV
        '
        'DataGridViewTextBoxColumn1123
        '
        DataGridViewTextBoxColumn1123.HeaderText = baa.bae.dY

    End Sub

End Class

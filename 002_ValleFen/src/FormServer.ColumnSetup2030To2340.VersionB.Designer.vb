Partial Class FormServer
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nella finestra di modifica del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart21()
        Me.DataGridViewTextBoxColumn2030.Name = baa.bae.avb
        Me.DataGridViewTextBoxColumn2031.HeaderText = baa.bae.CY
        Me.DataGridViewTextBoxColumn2031.Name = baa.bae.avC
        Me.DataGridViewTextBoxColumn2032.HeaderText = baa.bae.dY
        Me.DataGridViewTextBoxColumn2032.Name = baa.bae.avc
        Me.DataGridViewCheckBoxColumn428.HeaderText = baa.bae.EW
        Me.DataGridViewCheckBoxColumn428.Name = baa.bae.avD
        Me.DataGridViewTextBoxColumn2033.HeaderText = baa.bae.RH
        Me.DataGridViewTextBoxColumn2033.Name = baa.bae.avd
        Me.DataGridViewTextBoxColumn2033.Width = 250
        Me.DataGridViewTextBoxColumn2034.HeaderText = baa.bae.bw
        Me.DataGridViewTextBoxColumn2034.Name = baa.bae.avE
        Me.DataGridViewTextBoxColumn2034.Width = 150
        Me.DataGridViewTextBoxColumn2035.HeaderText = baa.bae.Ri
        Me.DataGridViewTextBoxColumn2035.Name = baa.bae.ave
        Me.DataGridViewTextBoxColumn2035.Width = 150
        Me.DataGridViewTextBoxColumn2036.HeaderText = baa.bae.Yp
        Me.DataGridViewTextBoxColumn2036.Name = baa.bae.avF
        Me.DataGridViewTextBoxColumn2036.Width = 50
        Me.DataGridViewTextBoxColumn2037.HeaderText = baa.bae.Gx
        Me.DataGridViewTextBoxColumn2037.Name = baa.bae.avf
        Me.DataGridViewTextBoxColumn2037.Width = 50
        Me.DataGridViewTextBoxColumn2038.HeaderText = baa.bae.FG
        Me.DataGridViewTextBoxColumn2038.Name = baa.bae.avG
        Me.DataGridViewTextBoxColumn2038.Width = 50
        Me.DataGridViewCheckBoxColumn429.HeaderText = baa.bae.Fu
        Me.DataGridViewCheckBoxColumn429.Name = baa.bae.avg
        Me.DataGridViewCheckBoxColumn429.Width = 50
        Me.DataGridViewTextBoxColumn2039.HeaderText = baa.bae.dV
        Me.DataGridViewTextBoxColumn2039.Name = baa.bae.avH
        Me.DataGridViewTextBoxColumn2040.HeaderText = baa.bae.BN
        Me.DataGridViewTextBoxColumn2040.Name = baa.bae.avh
        Me.DataGridViewTextBoxColumn2041.HeaderText = baa.bae.CY
        Me.DataGridViewTextBoxColumn2041.Name = baa.bae.avI
        Me.DataGridViewTextBoxColumn2042.HeaderText = baa.bae.dY
        Me.DataGridViewTextBoxColumn2042.Name = baa.bae.avi
        Me.DataGridViewCheckBoxColumn430.HeaderText = baa.bae.EW
        Me.DataGridViewCheckBoxColumn430.Name = baa.bae.avJ
        Me.DataGridViewTextBoxColumn2043.HeaderText = baa.bae.RH
        Me.DataGridViewTextBoxColumn2043.Name = baa.bae.avj
        Me.DataGridViewTextBoxColumn2043.Width = 250
        Me.DataGridViewTextBoxColumn2044.HeaderText = baa.bae.bw
        Me.DataGridViewTextBoxColumn2044.Name = baa.bae.avK
        Me.DataGridViewTextBoxColumn2044.Width = 150
        Me.DataGridViewTextBoxColumn2045.HeaderText = baa.bae.Ri
        Me.DataGridViewTextBoxColumn2045.Name = baa.bae.avk
        Me.DataGridViewTextBoxColumn2045.Width = 150
        Me.DataGridViewTextBoxColumn2046.HeaderText = baa.bae.Yp
        Me.DataGridViewTextBoxColumn2046.Name = baa.bae.avL
        Me.DataGridViewTextBoxColumn2046.Width = 50
        Me.DataGridViewTextBoxColumn2047.HeaderText = baa.bae.Gx
        Me.DataGridViewTextBoxColumn2047.Name = baa.bae.avl
        Me.DataGridViewTextBoxColumn2047.Width = 50
        Me.DataGridViewTextBoxColumn2048.HeaderText = baa.bae.FG
        Me.DataGridViewTextBoxColumn2048.Name = baa.bae.avM
        Me.DataGridViewTextBoxColumn2048.Width = 50
        Me.DataGridViewCheckBoxColumn431.HeaderText = baa.bae.Fu
        Me.DataGridViewCheckBoxColumn431.Name = baa.bae.avm
        Me.DataGridViewCheckBoxColumn431.Width = 50
        Me.DataGridViewTextBoxColumn2049.HeaderText = baa.bae.dV
        Me.DataGridViewTextBoxColumn2049.Name = baa.bae.avN
        Me.DataGridViewTextBoxColumn2050.HeaderText = baa.bae.BN
        Me.DataGridViewTextBoxColumn2050.Name = baa.bae.avn
        Me.DataGridViewTextBoxColumn2051.HeaderText = baa.bae.CY
        Me.DataGridViewTextBoxColumn2051.Name = baa.bae.avO
        Me.DataGridViewTextBoxColumn2052.HeaderText = baa.bae.dY
        Me.DataGridViewTextBoxColumn2052.Name = baa.bae.avo
        Me.DataGridViewCheckBoxColumn432.HeaderText = baa.bae.EW
        Me.DataGridViewCheckBoxColumn432.Name = baa.bae.avP
        Me.DataGridViewTextBoxColumn2053.HeaderText = baa.bae.RH
        Me.DataGridViewTextBoxColumn2053.Name = baa.bae.avp
        Me.DataGridViewTextBoxColumn2053.Width = 250
        Me.DataGridViewTextBoxColumn2054.HeaderText = baa.bae.bw
        Me.DataGridViewTextBoxColumn2054.Name = baa.bae.avQ
        Me.DataGridViewTextBoxColumn2054.Width = 150
        Me.DataGridViewTextBoxColumn2055.HeaderText = baa.bae.Ri
        Me.DataGridViewTextBoxColumn2055.Name = baa.bae.avq
        Me.DataGridViewTextBoxColumn2055.Width = 150
        Me.DataGridViewTextBoxColumn2056.HeaderText = baa.bae.Yp
        Me.DataGridViewTextBoxColumn2056.Name = baa.bae.avR
        Me.DataGridViewTextBoxColumn2056.Width = 50
        Me.DataGridViewTextBoxColumn2057.HeaderText = baa.bae.Gx
        Me.DataGridViewTextBoxColumn2057.Name = baa.bae.avr
        Me.DataGridViewTextBoxColumn2057.Width = 50
        Me.DataGridViewTextBoxColumn2058.HeaderText = baa.bae.FG
        Me.DataGridViewTextBoxColumn2058.Name = baa.bae.avS
        Me.DataGridViewTextBoxColumn2058.Width = 50
        Me.DataGridViewCheckBoxColumn433.HeaderText = baa.bae.Fu
        Me.DataGridViewCheckBoxColumn433.Name = baa.bae.avs
        Me.DataGridViewCheckBoxColumn433.Width = 50
        Me.DataGridViewTextBoxColumn2059.HeaderText = baa.bae.dV
        Me.DataGridViewTextBoxColumn2059.Name = baa.bae.avT
        Me.DataGridViewTextBoxColumn2060.HeaderText = baa.bae.BN
        Me.DataGridViewTextBoxColumn2060.Name = baa.bae.avt
        Me.DataGridViewTextBoxColumn2061.HeaderText = baa.bae.CY
        Me.DataGridViewTextBoxColumn2061.Name = baa.bae.avU
        Me.DataGridViewTextBoxColumn2062.HeaderText = baa.bae.dY
        Me.DataGridViewTextBoxColumn2062.Name = baa.bae.avu
        Me.DataGridViewCheckBoxColumn434.HeaderText = baa.bae.EW
        Me.DataGridViewCheckBoxColumn434.Name = baa.bae.avV
        Me.DataGridViewTextBoxColumn2063.HeaderText = baa.bae.RH
        Me.DataGridViewTextBoxColumn2063.Name = baa.bae.avv
        Me.DataGridViewTextBoxColumn2063.Width = 250
        Me.DataGridViewTextBoxColumn2064.HeaderText = baa.bae.bw
        Me.DataGridViewTextBoxColumn2064.Name = baa.bae.avW
        Me.DataGridViewTextBoxColumn2064.Width = 150
        Me.DataGridViewTextBoxColumn2065.HeaderText = baa.bae.Ri
        Me.DataGridViewTextBoxColumn2065.Name = baa.bae.avw
        Me.DataGridViewTextBoxColumn2065.Width = 150
        Me.DataGridViewTextBoxColumn2066.HeaderText = baa.bae.Yp
        Me.DataGridViewTextBoxColumn2066.Name = baa.bae.avX
        Me.DataGridViewTextBoxColumn2066.Width = 50
        Me.DataGridViewTextBoxColumn2067.HeaderText = baa.bae.Gx
        Me.DataGridViewTextBoxColumn2067.Name = baa.bae.avx
        Me.DataGridViewTextBoxColumn2067.Width = 50
        Me.DataGridViewTextBoxColumn2068.HeaderText = baa.bae.FG
        Me.DataGridViewTextBoxColumn2068.Name = baa.bae.avY
        Me.DataGridViewTextBoxColumn2068.Width = 50
        Me.DataGridViewCheckBoxColumn435.HeaderText = baa.bae.Fu
        Me.DataGridViewCheckBoxColumn435.Name = baa.bae.avy
        Me.DataGridViewCheckBoxColumn435.Width = 50
        Me.DataGridViewTextBoxColumn2069.HeaderText = baa.bae.dV
        Me.DataGridViewTextBoxColumn2069.Name = baa.bae.avZ
        Me.DataGridViewTextBoxColumn2070.HeaderText = baa.bae.BN
        Me.DataGridViewTextBoxColumn2070.Name = baa.bae.avz
        Me.DataGridViewTextBoxColumn2071.HeaderText = baa.bae.CY
        Me.DataGridViewTextBoxColumn2071.Name = baa.bae.aWA
        Me.DataGridViewTextBoxColumn2072.HeaderText = baa.bae.dY
        Me.DataGridViewTextBoxColumn2072.Name = baa.bae.aWa
        Me.DataGridViewCheckBoxColumn436.HeaderText = baa.bae.EW
        Me.DataGridViewCheckBoxColumn436.Name = baa.bae.aWB
        Me.DataGridViewTextBoxColumn2073.HeaderText = baa.bae.RH
        Me.DataGridViewTextBoxColumn2073.Name = baa.bae.aWb
        Me.DataGridViewTextBoxColumn2073.Width = 250
        Me.DataGridViewTextBoxColumn2074.HeaderText = baa.bae.bw
        Me.DataGridViewTextBoxColumn2074.Name = baa.bae.aWC
        Me.DataGridViewTextBoxColumn2074.Width = 150
        Me.DataGridViewTextBoxColumn2075.HeaderText = baa.bae.Ri
        Me.DataGridViewTextBoxColumn2075.Name = baa.bae.aWc
        Me.DataGridViewTextBoxColumn2075.Width = 150
        Me.DataGridViewTextBoxColumn2076.HeaderText = baa.bae.Yp
        Me.DataGridViewTextBoxColumn2076.Name = baa.bae.aWD
        Me.DataGridViewTextBoxColumn2076.Width = 50
        Me.DataGridViewTextBoxColumn2077.HeaderText = baa.bae.Gx
        Me.DataGridViewTextBoxColumn2077.Name = baa.bae.aWd
        Me.DataGridViewTextBoxColumn2077.Width = 50
        Me.DataGridViewTextBoxColumn2078.HeaderText = baa.bae.FG
        Me.DataGridViewTextBoxColumn2078.Name = baa.bae.aWE
        Me.DataGridViewTextBoxColumn2078.Width = 50
        Me.DataGridViewCheckBoxColumn437.HeaderText = baa.bae.Fu
        Me.DataGridViewCheckBoxColumn437.Name = baa.bae.aWe
        Me.DataGridViewCheckBoxColumn437.Width = 50
        Me.DataGridViewTextBoxColumn2079.HeaderText = baa.bae.dV
        Me.DataGridViewTextBoxColumn2079.Name = baa.bae.aWF
        Me.DataGridViewTextBoxColumn2080.HeaderText = baa.bae.BN
        Me.DataGridViewTextBoxColumn2080.Name = baa.bae.aWf
        Me.DataGridViewTextBoxColumn2081.HeaderText = baa.bae.CY
        Me.DataGridViewTextBoxColumn2081.Name = baa.bae.aWG
        Me.DataGridViewTextBoxColumn2082.HeaderText = baa.bae.dY
        Me.DataGridViewTextBoxColumn2082.Name = baa.bae.aWg
        Me.DataGridViewCheckBoxColumn438.HeaderText = baa.bae.EW
        Me.DataGridViewCheckBoxColumn438.Name = baa.bae.aWH
        Me.DataGridViewTextBoxColumn2083.HeaderText = baa.bae.RH
        Me.DataGridViewTextBoxColumn2083.Name = baa.bae.aWh
        Me.DataGridViewTextBoxColumn2083.Width = 250
        Me.DataGridViewTextBoxColumn2084.HeaderText = baa.bae.bw
        Me.DataGridViewTextBoxColumn2084.Name = baa.bae.aWI
        Me.DataGridViewTextBoxColumn2084.Width = 150
        Me.DataGridViewTextBoxColumn2085.HeaderText = baa.bae.Ri
        Me.DataGridViewTextBoxColumn2085.Name = baa.bae.aWi
        Me.DataGridViewTextBoxColumn2085.Width = 150
        Me.DataGridViewTextBoxColumn2086.HeaderText = baa.bae.Yp
        Me.DataGridViewTextBoxColumn2086.Name = baa.bae.aWJ
        Me.DataGridViewTextBoxColumn2086.Width = 50
        Me.DataGridViewTextBoxColumn2087.HeaderText = baa.bae.Gx
        Me.DataGridViewTextBoxColumn2087.Name = baa.bae.aWj
        Me.DataGridViewTextBoxColumn2087.Width = 50
        Me.DataGridViewTextBoxColumn2088.HeaderText = baa.bae.FG
        Me.DataGridViewTextBoxColumn2088.Name = baa.bae.aWK
        Me.DataGridViewTextBoxColumn2088.Width = 50
        Me.DataGridViewCheckBoxColumn439.HeaderText = baa.bae.Fu
        Me.DataGridViewCheckBoxColumn439.Name = baa.bae.aWk
        Me.DataGridViewCheckBoxColumn439.Width = 50
        Me.DataGridViewTextBoxColumn2089.HeaderText = baa.bae.dV
        Me.DataGridViewTextBoxColumn2089.Name = baa.bae.aWL
        Me.DataGridViewTextBoxColumn2090.HeaderText = baa.bae.BN
        Me.DataGridViewTextBoxColumn2090.Name = baa.bae.aWl
        Me.DataGridViewTextBoxColumn2091.HeaderText = baa.bae.CY
        Me.DataGridViewTextBoxColumn2091.Name = baa.bae.aWM
        Me.DataGridViewTextBoxColumn2092.HeaderText = baa.bae.dY
        Me.DataGridViewTextBoxColumn2092.Name = baa.bae.aWm
        Me.DataGridViewCheckBoxColumn440.HeaderText = baa.bae.EW
        Me.DataGridViewCheckBoxColumn440.Name = baa.bae.aWN
        Me.DataGridViewTextBoxColumn2093.HeaderText = baa.bae.RH
        Me.DataGridViewTextBoxColumn2093.Name = baa.bae.aWn
        Me.DataGridViewTextBoxColumn2093.Width = 250
        Me.DataGridViewTextBoxColumn2094.HeaderText = baa.bae.bw
        Me.DataGridViewTextBoxColumn2094.Name = baa.bae.aWO
        Me.DataGridViewTextBoxColumn2094.Width = 150
        Me.DataGridViewTextBoxColumn2095.HeaderText = baa.bae.Ri
        Me.DataGridViewTextBoxColumn2095.Name = baa.bae.aWo
        Me.DataGridViewTextBoxColumn2095.Width = 150
        Me.DataGridViewTextBoxColumn2096.HeaderText = baa.bae.Yp
        Me.DataGridViewTextBoxColumn2096.Name = baa.bae.aWP
        Me.DataGridViewTextBoxColumn2096.Width = 50
        Me.DataGridViewTextBoxColumn2097.HeaderText = baa.bae.Gx
        Me.DataGridViewTextBoxColumn2097.Name = baa.bae.aWp
        Me.DataGridViewTextBoxColumn2097.Width = 50
        Me.DataGridViewTextBoxColumn2098.HeaderText = baa.bae.FG
        Me.DataGridViewTextBoxColumn2098.Name = baa.bae.aWQ
        Me.DataGridViewTextBoxColumn2098.Width = 50
        Me.DataGridViewCheckBoxColumn441.HeaderText = baa.bae.Fu
        Me.DataGridViewCheckBoxColumn441.Name = baa.bae.aWq
        Me.DataGridViewCheckBoxColumn441.Width = 50
        Me.DataGridViewTextBoxColumn2099.HeaderText = baa.bae.dV
        Me.DataGridViewTextBoxColumn2099.Name = baa.bae.aWR
        Me.DataGridViewTextBoxColumn2100.HeaderText = baa.bae.BN
        Me.DataGridViewTextBoxColumn2100.Name = baa.bae.aWr
        Me.DataGridViewTextBoxColumn2101.HeaderText = baa.bae.CY
        Me.DataGridViewTextBoxColumn2101.Name = baa.bae.aWS
        Me.DataGridViewTextBoxColumn2102.HeaderText = baa.bae.dY
        Me.DataGridViewTextBoxColumn2102.Name = baa.bae.aWs
        Me.DataGridViewCheckBoxColumn442.HeaderText = baa.bae.EW
        Me.DataGridViewCheckBoxColumn442.Name = baa.bae.aWT
        Me.DataGridViewTextBoxColumn2103.HeaderText = baa.bae.RH
        Me.DataGridViewTextBoxColumn2103.Name = baa.bae.aWt
        Me.DataGridViewTextBoxColumn2103.Width = 250
        Me.DataGridViewTextBoxColumn2104.HeaderText = baa.bae.bw
        Me.DataGridViewTextBoxColumn2104.Name = baa.bae.aWU
        Me.DataGridViewTextBoxColumn2104.Width = 150
        Me.DataGridViewTextBoxColumn2105.HeaderText = baa.bae.Ri
        Me.DataGridViewTextBoxColumn2105.Name = baa.bae.aWu
        Me.DataGridViewTextBoxColumn2105.Width = 150
        Me.DataGridViewTextBoxColumn2106.HeaderText = baa.bae.Yp
        Me.DataGridViewTextBoxColumn2106.Name = baa.bae.aWV
        Me.DataGridViewTextBoxColumn2106.Width = 50
        Me.DataGridViewTextBoxColumn2107.HeaderText = baa.bae.Gx
        Me.DataGridViewTextBoxColumn2107.Name = baa.bae.aWv
        Me.DataGridViewTextBoxColumn2107.Width = 50
        Me.DataGridViewTextBoxColumn2108.HeaderText = baa.bae.FG
        Me.DataGridViewTextBoxColumn2108.Name = baa.bae.aWW
        Me.DataGridViewTextBoxColumn2108.Width = 50
        Me.DataGridViewCheckBoxColumn443.HeaderText = baa.bae.Fu
        Me.DataGridViewCheckBoxColumn443.Name = baa.bae.aWw
        Me.DataGridViewCheckBoxColumn443.Width = 50
        Me.DataGridViewTextBoxColumn2109.HeaderText = baa.bae.dV
        Me.DataGridViewTextBoxColumn2109.Name = baa.bae.aWX
        Me.DataGridViewTextBoxColumn2110.HeaderText = baa.bae.BN
        Me.DataGridViewTextBoxColumn2110.Name = baa.bae.aWx
        Me.DataGridViewTextBoxColumn2111.HeaderText = baa.bae.CY
        Me.DataGridViewTextBoxColumn2111.Name = baa.bae.aWY
        Me.DataGridViewTextBoxColumn2112.HeaderText = baa.bae.dY
        Me.DataGridViewTextBoxColumn2112.Name = baa.bae.aWy
        Me.DataGridViewCheckBoxColumn444.HeaderText = baa.bae.EW
        Me.DataGridViewCheckBoxColumn444.Name = baa.bae.aWZ
        Me.DataGridViewTextBoxColumn2113.HeaderText = baa.bae.RH
        Me.DataGridViewTextBoxColumn2113.Name = baa.bae.aWz
        Me.DataGridViewTextBoxColumn2113.Width = 250
        Me.DataGridViewTextBoxColumn2114.HeaderText = baa.bae.bw
        Me.DataGridViewTextBoxColumn2114.Name = baa.bae.awA
        Me.DataGridViewTextBoxColumn2114.Width = 150
        Me.DataGridViewTextBoxColumn2115.HeaderText = baa.bae.Ri
        Me.DataGridViewTextBoxColumn2115.Name = baa.bae.awa
        Me.DataGridViewTextBoxColumn2115.Width = 150
        Me.DataGridViewTextBoxColumn2116.HeaderText = baa.bae.Yp
        Me.DataGridViewTextBoxColumn2116.Name = baa.bae.awB
        Me.DataGridViewTextBoxColumn2116.Width = 50
        Me.DataGridViewTextBoxColumn2117.HeaderText = baa.bae.Gx
        Me.DataGridViewTextBoxColumn2117.Name = baa.bae.awb
        Me.DataGridViewTextBoxColumn2117.Width = 50
        Me.DataGridViewTextBoxColumn2118.HeaderText = baa.bae.FG
        Me.DataGridViewTextBoxColumn2118.Name = baa.bae.awC
        Me.DataGridViewTextBoxColumn2118.Width = 50
        Me.DataGridViewCheckBoxColumn445.HeaderText = baa.bae.Fu
        Me.DataGridViewCheckBoxColumn445.Name = baa.bae.awc
        Me.DataGridViewCheckBoxColumn445.Width = 50
        Me.DataGridViewTextBoxColumn2119.HeaderText = baa.bae.dV
        Me.DataGridViewTextBoxColumn2119.Name = baa.bae.awD
        Me.DataGridViewTextBoxColumn2120.HeaderText = baa.bae.BN
        Me.DataGridViewTextBoxColumn2120.Name = baa.bae.awd
        Me.DataGridViewTextBoxColumn2121.HeaderText = baa.bae.CY
        Me.DataGridViewTextBoxColumn2121.Name = baa.bae.awE
        Me.DataGridViewTextBoxColumn2122.HeaderText = baa.bae.dY
        Me.DataGridViewTextBoxColumn2122.Name = baa.bae.awe
        Me.DataGridViewCheckBoxColumn446.HeaderText = baa.bae.EW
        Me.DataGridViewCheckBoxColumn446.Name = baa.bae.awF
        Me.DataGridViewTextBoxColumn2123.HeaderText = baa.bae.RH
        Me.DataGridViewTextBoxColumn2123.Name = baa.bae.awf
        Me.DataGridViewTextBoxColumn2123.Width = 250
        Me.DataGridViewTextBoxColumn2124.HeaderText = baa.bae.bw
        Me.DataGridViewTextBoxColumn2124.Name = baa.bae.awG
        Me.DataGridViewTextBoxColumn2124.Width = 150
        Me.DataGridViewTextBoxColumn2125.HeaderText = baa.bae.Ri
        Me.DataGridViewTextBoxColumn2125.Name = baa.bae.awg
        Me.DataGridViewTextBoxColumn2125.Width = 150
        Me.DataGridViewTextBoxColumn2126.HeaderText = baa.bae.Yp
        Me.DataGridViewTextBoxColumn2126.Name = baa.bae.awH
        Me.DataGridViewTextBoxColumn2126.Width = 50
        Me.DataGridViewTextBoxColumn2127.HeaderText = baa.bae.Gx
        Me.DataGridViewTextBoxColumn2127.Name = baa.bae.awh
        Me.DataGridViewTextBoxColumn2127.Width = 50
        Me.DataGridViewTextBoxColumn2128.HeaderText = baa.bae.FG
        Me.DataGridViewTextBoxColumn2128.Name = baa.bae.awI
        Me.DataGridViewTextBoxColumn2128.Width = 50
        Me.DataGridViewCheckBoxColumn447.HeaderText = baa.bae.Fu
        Me.DataGridViewCheckBoxColumn447.Name = baa.bae.awi
        Me.DataGridViewCheckBoxColumn447.Width = 50
        Me.DataGridViewTextBoxColumn2129.HeaderText = baa.bae.dV
        Me.DataGridViewTextBoxColumn2129.Name = baa.bae.awJ
        Me.DataGridViewTextBoxColumn2130.HeaderText = baa.bae.BN
        Me.DataGridViewTextBoxColumn2130.Name = baa.bae.awj
        Me.DataGridViewTextBoxColumn2131.HeaderText = baa.bae.CY
        Me.DataGridViewTextBoxColumn2131.Name = baa.bae.awK
        Me.DataGridViewTextBoxColumn2132.HeaderText = baa.bae.dY
        Me.DataGridViewTextBoxColumn2132.Name = baa.bae.awk
        Me.DataGridViewCheckBoxColumn448.HeaderText = baa.bae.EW
        Me.DataGridViewCheckBoxColumn448.Name = baa.bae.awL
        Me.DataGridViewTextBoxColumn2133.HeaderText = baa.bae.RH
        Me.DataGridViewTextBoxColumn2133.Name = baa.bae.awl
        Me.DataGridViewTextBoxColumn2133.Width = 250
        Me.DataGridViewTextBoxColumn2134.HeaderText = baa.bae.bw
        Me.DataGridViewTextBoxColumn2134.Name = baa.bae.awM
        Me.DataGridViewTextBoxColumn2134.Width = 150
        Me.DataGridViewTextBoxColumn2135.HeaderText = baa.bae.Ri
        Me.DataGridViewTextBoxColumn2135.Name = baa.bae.awm
        Me.DataGridViewTextBoxColumn2135.Width = 150
        Me.DataGridViewTextBoxColumn2136.HeaderText = baa.bae.Yp
        Me.DataGridViewTextBoxColumn2136.Name = baa.bae.awN
        Me.DataGridViewTextBoxColumn2136.Width = 50
        Me.DataGridViewTextBoxColumn2137.HeaderText = baa.bae.Gx
        Me.DataGridViewTextBoxColumn2137.Name = baa.bae.awn
        Me.DataGridViewTextBoxColumn2137.Width = 50
        Me.DataGridViewTextBoxColumn2138.HeaderText = baa.bae.FG
        Me.DataGridViewTextBoxColumn2138.Name = baa.bae.awO
        Me.DataGridViewTextBoxColumn2138.Width = 50
        Me.DataGridViewCheckBoxColumn449.HeaderText = baa.bae.Fu
        Me.DataGridViewCheckBoxColumn449.Name = baa.bae.awo
        Me.DataGridViewCheckBoxColumn449.Width = 50
        Me.DataGridViewTextBoxColumn2139.HeaderText = baa.bae.dV
        Me.DataGridViewTextBoxColumn2139.Name = baa.bae.awP
        Me.DataGridViewTextBoxColumn2140.HeaderText = baa.bae.BN
        Me.DataGridViewTextBoxColumn2140.Name = baa.bae.awp
        Me.DataGridViewTextBoxColumn2141.HeaderText = baa.bae.CY
        Me.DataGridViewTextBoxColumn2141.Name = baa.bae.awQ
        Me.DataGridViewTextBoxColumn2142.HeaderText = baa.bae.dY
        Me.DataGridViewTextBoxColumn2142.Name = baa.bae.awq
        Me.DataGridViewCheckBoxColumn450.HeaderText = baa.bae.EW
        Me.DataGridViewCheckBoxColumn450.Name = baa.bae.awR
        Me.DataGridViewTextBoxColumn2143.HeaderText = baa.bae.RH
        Me.DataGridViewTextBoxColumn2143.Name = baa.bae.awr
        Me.DataGridViewTextBoxColumn2143.Width = 250
        Me.DataGridViewTextBoxColumn2144.HeaderText = baa.bae.bw
        Me.DataGridViewTextBoxColumn2144.Name = baa.bae.awS
        Me.DataGridViewTextBoxColumn2144.Width = 150
        Me.DataGridViewTextBoxColumn2145.HeaderText = baa.bae.Ri
        Me.DataGridViewTextBoxColumn2145.Name = baa.bae.aws
        Me.DataGridViewTextBoxColumn2145.Width = 150
        Me.DataGridViewTextBoxColumn2146.HeaderText = baa.bae.Yp
        Me.DataGridViewTextBoxColumn2146.Name = baa.bae.awT
        Me.DataGridViewTextBoxColumn2146.Width = 50
        Me.DataGridViewTextBoxColumn2147.HeaderText = baa.bae.Gx
        Me.DataGridViewTextBoxColumn2147.Name = baa.bae.awt
        Me.DataGridViewTextBoxColumn2147.Width = 50
        Me.DataGridViewTextBoxColumn2148.HeaderText = baa.bae.FG
        Me.DataGridViewTextBoxColumn2148.Name = baa.bae.awU
        Me.DataGridViewTextBoxColumn2148.Width = 50
        Me.DataGridViewCheckBoxColumn451.HeaderText = baa.bae.Fu
        Me.DataGridViewCheckBoxColumn451.Name = baa.bae.awu
        Me.DataGridViewCheckBoxColumn451.Width = 50
        Me.DataGridViewTextBoxColumn2149.HeaderText = baa.bae.dV
        Me.DataGridViewTextBoxColumn2149.Name = baa.bae.awV
        Me.DataGridViewTextBoxColumn2150.HeaderText = baa.bae.BN
        Me.DataGridViewTextBoxColumn2150.Name = baa.bae.awv
        Me.DataGridViewTextBoxColumn2151.HeaderText = baa.bae.CY
        Me.DataGridViewTextBoxColumn2151.Name = baa.bae.awW
        Me.DataGridViewTextBoxColumn2152.HeaderText = baa.bae.dY
        Me.DataGridViewTextBoxColumn2152.Name = baa.bae.aww
        Me.DataGridViewCheckBoxColumn452.HeaderText = baa.bae.EW
        Me.DataGridViewCheckBoxColumn452.Name = baa.bae.awX
        Me.DataGridViewTextBoxColumn2153.HeaderText = baa.bae.RH
        Me.DataGridViewTextBoxColumn2153.Name = baa.bae.awx
        Me.DataGridViewTextBoxColumn2153.Width = 250
        Me.DataGridViewTextBoxColumn2154.HeaderText = baa.bae.bw
        Me.DataGridViewTextBoxColumn2154.Name = baa.bae.awY
        Me.DataGridViewTextBoxColumn2154.Width = 150
        Me.DataGridViewTextBoxColumn2155.HeaderText = baa.bae.Ri
        Me.DataGridViewTextBoxColumn2155.Name = baa.bae.awy
        Me.DataGridViewTextBoxColumn2155.Width = 150
        Me.DataGridViewTextBoxColumn2156.HeaderText = baa.bae.Yp
        Me.DataGridViewTextBoxColumn2156.Name = baa.bae.awZ
        Me.DataGridViewTextBoxColumn2156.Width = 50
        Me.DataGridViewTextBoxColumn2157.HeaderText = baa.bae.Gx
        Me.DataGridViewTextBoxColumn2157.Name = baa.bae.awz
        Me.DataGridViewTextBoxColumn2157.Width = 50
        Me.DataGridViewTextBoxColumn2158.HeaderText = baa.bae.FG
        Me.DataGridViewTextBoxColumn2158.Name = baa.bae.aXA
        Me.DataGridViewTextBoxColumn2158.Width = 50
        Me.DataGridViewCheckBoxColumn453.HeaderText = baa.bae.Fu
        Me.DataGridViewCheckBoxColumn453.Name = baa.bae.aXa
        Me.DataGridViewCheckBoxColumn453.Width = 50
        Me.DataGridViewTextBoxColumn2159.HeaderText = baa.bae.dV
        Me.DataGridViewTextBoxColumn2159.Name = baa.bae.aXB
        Me.DataGridViewTextBoxColumn2160.HeaderText = baa.bae.BN
        Me.DataGridViewTextBoxColumn2160.Name = baa.bae.aXb
        Me.DataGridViewTextBoxColumn2161.HeaderText = baa.bae.CY
        Me.DataGridViewTextBoxColumn2161.Name = baa.bae.aXC
        Me.DataGridViewTextBoxColumn2162.HeaderText = baa.bae.dY
        Me.DataGridViewTextBoxColumn2162.Name = baa.bae.aXc
        Me.DataGridViewCheckBoxColumn454.HeaderText = baa.bae.EW
        Me.DataGridViewCheckBoxColumn454.Name = baa.bae.aXD
        Me.DataGridViewTextBoxColumn2163.HeaderText = baa.bae.RH
        Me.DataGridViewTextBoxColumn2163.Name = baa.bae.aXd
        Me.DataGridViewTextBoxColumn2163.Width = 250
        Me.DataGridViewTextBoxColumn2164.HeaderText = baa.bae.bw
        Me.DataGridViewTextBoxColumn2164.Name = baa.bae.aXE
        Me.DataGridViewTextBoxColumn2164.Width = 150
        Me.DataGridViewTextBoxColumn2165.HeaderText = baa.bae.Ri
        Me.DataGridViewTextBoxColumn2165.Name = baa.bae.aXe
        Me.DataGridViewTextBoxColumn2165.Width = 150
        Me.DataGridViewTextBoxColumn2166.HeaderText = baa.bae.Yp
        Me.DataGridViewTextBoxColumn2166.Name = baa.bae.aXF
        Me.DataGridViewTextBoxColumn2166.Width = 50
        Me.DataGridViewTextBoxColumn2167.HeaderText = baa.bae.Gx
        Me.DataGridViewTextBoxColumn2167.Name = baa.bae.aXf
        Me.DataGridViewTextBoxColumn2167.Width = 50
        Me.DataGridViewTextBoxColumn2168.HeaderText = baa.bae.FG
        Me.DataGridViewTextBoxColumn2168.Name = baa.bae.aXG
        Me.DataGridViewTextBoxColumn2168.Width = 50
        Me.DataGridViewCheckBoxColumn455.HeaderText = baa.bae.Fu
        Me.DataGridViewCheckBoxColumn455.Name = baa.bae.aXg
        Me.DataGridViewCheckBoxColumn455.Width = 50
        Me.DataGridViewTextBoxColumn2169.HeaderText = baa.bae.dV
        Me.DataGridViewTextBoxColumn2169.Name = baa.bae.aXH
        Me.DataGridViewTextBoxColumn2170.HeaderText = baa.bae.BN
        Me.DataGridViewTextBoxColumn2170.Name = baa.bae.aXh
        Me.DataGridViewTextBoxColumn2171.HeaderText = baa.bae.CY
        Me.DataGridViewTextBoxColumn2171.Name = baa.bae.aXI
        Me.DataGridViewTextBoxColumn2172.HeaderText = baa.bae.dY
        Me.DataGridViewTextBoxColumn2172.Name = baa.bae.aXi
        Me.DataGridViewCheckBoxColumn456.HeaderText = baa.bae.EW
        Me.DataGridViewCheckBoxColumn456.Name = baa.bae.aXJ
        Me.DataGridViewTextBoxColumn2173.HeaderText = baa.bae.RH
        Me.DataGridViewTextBoxColumn2173.Name = baa.bae.aXj
        Me.DataGridViewTextBoxColumn2173.Width = 250
        Me.DataGridViewTextBoxColumn2174.HeaderText = baa.bae.bw
        Me.DataGridViewTextBoxColumn2174.Name = baa.bae.aXK
        Me.DataGridViewTextBoxColumn2174.Width = 150
        Me.DataGridViewTextBoxColumn2175.HeaderText = baa.bae.Ri
        Me.DataGridViewTextBoxColumn2175.Name = baa.bae.aXk
        Me.DataGridViewTextBoxColumn2175.Width = 150
        Me.DataGridViewTextBoxColumn2176.HeaderText = baa.bae.Yp
        Me.DataGridViewTextBoxColumn2176.Name = baa.bae.aXL
        Me.DataGridViewTextBoxColumn2176.Width = 50
        Me.DataGridViewTextBoxColumn2177.HeaderText = baa.bae.Gx
        Me.DataGridViewTextBoxColumn2177.Name = baa.bae.aXl
        Me.DataGridViewTextBoxColumn2177.Width = 50
        Me.DataGridViewTextBoxColumn2178.HeaderText = baa.bae.FG
        Me.DataGridViewTextBoxColumn2178.Name = baa.bae.aXM
        Me.DataGridViewTextBoxColumn2178.Width = 50
        Me.DataGridViewCheckBoxColumn457.HeaderText = baa.bae.Fu
        Me.DataGridViewCheckBoxColumn457.Name = baa.bae.aXm
        Me.DataGridViewCheckBoxColumn457.Width = 50
        Me.DataGridViewTextBoxColumn2179.HeaderText = baa.bae.dV
        Me.DataGridViewTextBoxColumn2179.Name = baa.bae.aXN
        Me.DataGridViewTextBoxColumn2180.HeaderText = baa.bae.BN
        Me.DataGridViewTextBoxColumn2180.Name = baa.bae.aXn
        Me.DataGridViewTextBoxColumn2181.HeaderText = baa.bae.CY
        Me.DataGridViewTextBoxColumn2181.Name = baa.bae.aXO
        Me.DataGridViewTextBoxColumn2182.HeaderText = baa.bae.dY
        Me.DataGridViewTextBoxColumn2182.Name = baa.bae.aXo
        Me.DataGridViewCheckBoxColumn458.HeaderText = baa.bae.EW
        Me.DataGridViewCheckBoxColumn458.Name = baa.bae.aXP
        '
        'TimerClose
        '
        Me.TimerClose.Interval = 1200000
        '
        'DataGridViewTextBoxColumn1889
        '
        Me.DataGridViewTextBoxColumn1889.HeaderText = baa.bae.dV
        Me.DataGridViewTextBoxColumn1889.Name = baa.bae.aXp
        '
        'DataGridViewTextBoxColumn1890
        '
        Me.DataGridViewTextBoxColumn1890.HeaderText = baa.bae.Bv
        Me.DataGridViewTextBoxColumn1890.Name = baa.bae.aXQ
        '
        'DataGridViewTextBoxColumn1891
        '
        Me.DataGridViewTextBoxColumn1891.HeaderText = baa.bae.Ec
        Me.DataGridViewTextBoxColumn1891.Name = baa.bae.aXq
        '
        'DataGridViewTextBoxColumn1892
        '
        Me.DataGridViewTextBoxColumn1892.HeaderText = baa.bae.ED
        Me.DataGridViewTextBoxColumn1892.Name = baa.bae.aXR
        '
        'DataGridViewTextBoxColumn1893
        '
        Me.DataGridViewTextBoxColumn1893.HeaderText = baa.bae.Ed
        Me.DataGridViewTextBoxColumn1893.Name = baa.bae.aXr
        '
        'DataGridViewTextBoxColumn1894
        '
        Me.DataGridViewTextBoxColumn1894.HeaderText = baa.bae.dY
        Me.DataGridViewTextBoxColumn1894.Name = baa.bae.aXS
        '
        'DataGridViewCheckBoxColumn400
        '
        Me.DataGridViewCheckBoxColumn400.HeaderText = baa.bae.aXs
        Me.DataGridViewCheckBoxColumn400.Name = baa.bae.aXT
        '
        'DataGridViewTextBoxColumn1895
        '
        Me.DataGridViewTextBoxColumn1895.HeaderText = baa.bae.RH
        Me.DataGridViewTextBoxColumn1895.Name = baa.bae.aXt
        '
        'DataGridViewTextBoxColumn1896
        '
        Me.DataGridViewTextBoxColumn1896.HeaderText = baa.bae.bw
        Me.DataGridViewTextBoxColumn1896.Name = baa.bae.aXU
        '
        'DataGridViewTextBoxColumn1897
        '
        Me.DataGridViewTextBoxColumn1897.HeaderText = baa.bae.Ri
        Me.DataGridViewTextBoxColumn1897.Name = baa.bae.aXu
        '
        'DataGridViewTextBoxColumn1898
        '
        Me.DataGridViewTextBoxColumn1898.HeaderText = baa.bae.dY
        Me.DataGridViewTextBoxColumn1898.Name = baa.bae.aXV
        '
        'DataGridViewCheckBoxColumn401
        '
        Me.DataGridViewCheckBoxColumn401.HeaderText = baa.bae.Fu
        Me.DataGridViewCheckBoxColumn401.Name = baa.bae.aXv
        '
        'DataGridViewTextBoxColumn1899
        '
        Me.DataGridViewTextBoxColumn1899.HeaderText = baa.bae.dV
        Me.DataGridViewTextBoxColumn1899.Name = baa.bae.aXW
        '
        'DataGridViewTextBoxColumn1900
        '
        Me.DataGridViewTextBoxColumn1900.HeaderText = baa.bae.cG
        Me.DataGridViewTextBoxColumn1900.Name = baa.bae.aXw
        '
        'DataGridViewTextBoxColumn1901
        '
        Me.DataGridViewTextBoxColumn1901.HeaderText = baa.bae.Bv
        Me.DataGridViewTextBoxColumn1901.Name = baa.bae.aXX
        '
        'DataGridViewTextBoxColumn1902
        '
        Me.DataGridViewTextBoxColumn1902.HeaderText = baa.bae.Ec
        Me.DataGridViewTextBoxColumn1902.Name = baa.bae.aXx
        '
        'DataGridViewCheckBoxColumn402
        '
        Me.DataGridViewCheckBoxColumn402.HeaderText = baa.bae.EW
        Me.DataGridViewCheckBoxColumn402.Name = baa.bae.aXY
        '
        'DataGridViewTextBoxColumn1903
        '
        Me.DataGridViewTextBoxColumn1903.HeaderText = baa.bae.RH
        Me.DataGridViewTextBoxColumn1903.Name = baa.bae.aXy
        Me.DataGridViewTextBoxColumn1903.Width = 250
        '
        'DataGridViewTextBoxColumn1904
        '
        Me.DataGridViewTextBoxColumn1904.HeaderText = baa.bae.bw
        Me.DataGridViewTextBoxColumn1904.Name = baa.bae.aXZ
        Me.DataGridViewTextBoxColumn1904.Width = 150
        '
        'DataGridViewTextBoxColumn1905
        '
        Me.DataGridViewTextBoxColumn1905.HeaderText = baa.bae.Ri
        Me.DataGridViewTextBoxColumn1905.Name = baa.bae.aXz
        Me.DataGridViewTextBoxColumn1905.Width = 150
        '
        'DataGridViewTextBoxColumn1906
        '
        Me.DataGridViewTextBoxColumn1906.HeaderText = baa.bae.Yp
        Me.DataGridViewTextBoxColumn1906.Name = baa.bae.axA
        Me.DataGridViewTextBoxColumn1906.Width = 50
        '
        'DataGridViewTextBoxColumn1907
        '
        Me.DataGridViewTextBoxColumn1907.HeaderText = baa.bae.Gx
        Me.DataGridViewTextBoxColumn1907.Name = baa.bae.axa
        Me.DataGridViewTextBoxColumn1907.Width = 50
        '
        'DataGridViewTextBoxColumn1908
        '
        Me.DataGridViewTextBoxColumn1908.HeaderText = baa.bae.FG
        Me.DataGridViewTextBoxColumn1908.Name = baa.bae.axB
        Me.DataGridViewTextBoxColumn1908.Width = 50
        '
        'DataGridViewCheckBoxColumn403
        '
        Me.DataGridViewCheckBoxColumn403.HeaderText = baa.bae.Fu
        Me.DataGridViewCheckBoxColumn403.Name = baa.bae.axb
        Me.DataGridViewCheckBoxColumn403.Width = 50
        '
        'DataGridViewTextBoxColumn1909
        '
        Me.DataGridViewTextBoxColumn1909.HeaderText = baa.bae.dV
        Me.DataGridViewTextBoxColumn1909.Name = baa.bae.axC
        '
        'DataGridViewTextBoxColumn1910
        '
        Me.DataGridViewTextBoxColumn1910.HeaderText = baa.bae.BN
        Me.DataGridViewTextBoxColumn1910.Name = baa.bae.axc
        '
        'DataGridViewTextBoxColumn1911
        '
        Me.DataGridViewTextBoxColumn1911.HeaderText = baa.bae.CY
        Me.DataGridViewTextBoxColumn1911.Name = baa.bae.axD
        '
        'DataGridViewTextBoxColumn1912
        '
        Me.DataGridViewTextBoxColumn1912.HeaderText = baa.bae.dY
        Me.DataGridViewTextBoxColumn1912.Name = baa.bae.axd
        '
        'DataGridViewCheckBoxColumn404
        '
        Me.DataGridViewCheckBoxColumn404.HeaderText = baa.bae.EW
        Me.DataGridViewCheckBoxColumn404.Name = baa.bae.axE
        '
        'DataGridViewTextBoxColumn2183
        '
        Me.DataGridViewTextBoxColumn2183.HeaderText = baa.bae.dV
        Me.DataGridViewTextBoxColumn2183.Name = baa.bae.axe
        '
        'DataGridViewTextBoxColumn2184
        '
        Me.DataGridViewTextBoxColumn2184.HeaderText = baa.bae.Bv
        Me.DataGridViewTextBoxColumn2184.Name = baa.bae.axF
        '
        'DataGridViewTextBoxColumn2185
        '
        Me.DataGridViewTextBoxColumn2185.HeaderText = baa.bae.Ec
        Me.DataGridViewTextBoxColumn2185.Name = baa.bae.axf
        '
        'DataGridViewTextBoxColumn2186
        '
        Me.DataGridViewTextBoxColumn2186.HeaderText = baa.bae.ED
        Me.DataGridViewTextBoxColumn2186.Name = baa.bae.axG
        '
        'DataGridViewTextBoxColumn2187
        '
        Me.DataGridViewTextBoxColumn2187.HeaderText = baa.bae.Ed
        Me.DataGridViewTextBoxColumn2187.Name = baa.bae.axg
        '
        'DataGridViewTextBoxColumn2188
        '
        Me.DataGridViewTextBoxColumn2188.HeaderText = baa.bae.dY
        Me.DataGridViewTextBoxColumn2188.Name = baa.bae.axH
        '
        'DataGridViewCheckBoxColumn459
        '
        Me.DataGridViewCheckBoxColumn459.HeaderText = baa.bae.aXs
        Me.DataGridViewCheckBoxColumn459.Name = baa.bae.axh
        '
        'DataGridViewTextBoxColumn2189
        '
        Me.DataGridViewTextBoxColumn2189.HeaderText = baa.bae.RH
        Me.DataGridViewTextBoxColumn2189.Name = baa.bae.axI
        '
        'DataGridViewTextBoxColumn2190
        '
        Me.DataGridViewTextBoxColumn2190.HeaderText = baa.bae.bw
        Me.DataGridViewTextBoxColumn2190.Name = baa.bae.axi
        '
        'DataGridViewTextBoxColumn2191
        '
        Me.DataGridViewTextBoxColumn2191.HeaderText = baa.bae.Ri
        Me.DataGridViewTextBoxColumn2191.Name = baa.bae.axJ
        '
        'DataGridViewTextBoxColumn2192
        '
        Me.DataGridViewTextBoxColumn2192.HeaderText = baa.bae.dY
        Me.DataGridViewTextBoxColumn2192.Name = baa.bae.axj
        '
        'DataGridViewCheckBoxColumn460
        '
        Me.DataGridViewCheckBoxColumn460.HeaderText = baa.bae.Fu
        Me.DataGridViewCheckBoxColumn460.Name = baa.bae.axK
        '
        'DataGridViewTextBoxColumn2193
        '
        Me.DataGridViewTextBoxColumn2193.HeaderText = baa.bae.dV
        Me.DataGridViewTextBoxColumn2193.Name = baa.bae.axk
        '
        'DataGridViewTextBoxColumn2194
        '
        Me.DataGridViewTextBoxColumn2194.HeaderText = baa.bae.cG
        Me.DataGridViewTextBoxColumn2194.Name = baa.bae.axL
        '
        'DataGridViewTextBoxColumn2195
        '
        Me.DataGridViewTextBoxColumn2195.HeaderText = baa.bae.Bv
        Me.DataGridViewTextBoxColumn2195.Name = baa.bae.axl
        '
        'DataGridViewTextBoxColumn2196
        '
        Me.DataGridViewTextBoxColumn2196.HeaderText = baa.bae.Ec
        Me.DataGridViewTextBoxColumn2196.Name = baa.bae.axM
        '
        'DataGridViewCheckBoxColumn461
        '
        Me.DataGridViewCheckBoxColumn461.HeaderText = baa.bae.EW
        Me.DataGridViewCheckBoxColumn461.Name = baa.bae.axm
        '
        'DataGridViewTextBoxColumn2197
        '
        Me.DataGridViewTextBoxColumn2197.HeaderText = baa.bae.RH
        Me.DataGridViewTextBoxColumn2197.Name = baa.bae.axN
        Me.DataGridViewTextBoxColumn2197.Width = 250
        '
        'DataGridViewTextBoxColumn2198
        '
        Me.DataGridViewTextBoxColumn2198.HeaderText = baa.bae.bw
        Me.DataGridViewTextBoxColumn2198.Name = baa.bae.axn
        Me.DataGridViewTextBoxColumn2198.Width = 150
        '
        'DataGridViewTextBoxColumn2199
        '
        Me.DataGridViewTextBoxColumn2199.HeaderText = baa.bae.Ri
        Me.DataGridViewTextBoxColumn2199.Name = baa.bae.axO
        Me.DataGridViewTextBoxColumn2199.Width = 150
        '
        'DataGridViewTextBoxColumn2200
        '
        Me.DataGridViewTextBoxColumn2200.HeaderText = baa.bae.Yp
        Me.DataGridViewTextBoxColumn2200.Name = baa.bae.axo
        Me.DataGridViewTextBoxColumn2200.Width = 50
        '
        'DataGridViewTextBoxColumn2201
        '
        Me.DataGridViewTextBoxColumn2201.HeaderText = baa.bae.Gx
        Me.DataGridViewTextBoxColumn2201.Name = baa.bae.axP
        Me.DataGridViewTextBoxColumn2201.Width = 50
        '
        'DataGridViewTextBoxColumn2202
        '
        Me.DataGridViewTextBoxColumn2202.HeaderText = baa.bae.FG
        Me.DataGridViewTextBoxColumn2202.Name = baa.bae.axp
        Me.DataGridViewTextBoxColumn2202.Width = 50
        '
        'DataGridViewCheckBoxColumn462
        '
        Me.DataGridViewCheckBoxColumn462.HeaderText = baa.bae.Fu
        Me.DataGridViewCheckBoxColumn462.Name = baa.bae.axQ
        Me.DataGridViewCheckBoxColumn462.Width = 50
        '
        'DataGridViewTextBoxColumn2203
        '
        Me.DataGridViewTextBoxColumn2203.HeaderText = baa.bae.dV
        Me.DataGridViewTextBoxColumn2203.Name = baa.bae.axq
        '
        'DataGridViewTextBoxColumn2204
        '
        Me.DataGridViewTextBoxColumn2204.HeaderText = baa.bae.BN
        Me.DataGridViewTextBoxColumn2204.Name = baa.bae.axR
        '
        'DataGridViewTextBoxColumn2205
        '
        Me.DataGridViewTextBoxColumn2205.HeaderText = baa.bae.CY
        Me.DataGridViewTextBoxColumn2205.Name = baa.bae.axr
        '
        'DataGridViewTextBoxColumn2206
        '
        Me.DataGridViewTextBoxColumn2206.HeaderText = baa.bae.dY
        Me.DataGridViewTextBoxColumn2206.Name = baa.bae.axS
        '
        'DataGridViewCheckBoxColumn463
        '
        Me.DataGridViewCheckBoxColumn463.HeaderText = baa.bae.EW
        Me.DataGridViewCheckBoxColumn463.Name = baa.bae.axs
        '
        'DataGridViewTextBoxColumn2207
        '
        Me.DataGridViewTextBoxColumn2207.HeaderText = baa.bae.dV
        Me.DataGridViewTextBoxColumn2207.Name = baa.bae.axT
        '
        'DataGridViewTextBoxColumn2208
        '
        Me.DataGridViewTextBoxColumn2208.HeaderText = baa.bae.Bv
        Me.DataGridViewTextBoxColumn2208.Name = baa.bae.axt
        '
        'DataGridViewTextBoxColumn2209
        '
        Me.DataGridViewTextBoxColumn2209.HeaderText = baa.bae.Ec
        Me.DataGridViewTextBoxColumn2209.Name = baa.bae.axU
        '
        'DataGridViewTextBoxColumn2210
        '
        Me.DataGridViewTextBoxColumn2210.HeaderText = baa.bae.ED
        Me.DataGridViewTextBoxColumn2210.Name = baa.bae.axu
        '
        'DataGridViewTextBoxColumn2211
        '
        Me.DataGridViewTextBoxColumn2211.HeaderText = baa.bae.Ed
        Me.DataGridViewTextBoxColumn2211.Name = baa.bae.axV
        '
        'DataGridViewTextBoxColumn2212
        '
        Me.DataGridViewTextBoxColumn2212.HeaderText = baa.bae.dY
        Me.DataGridViewTextBoxColumn2212.Name = baa.bae.axv
        '
        'DataGridViewCheckBoxColumn464
        '
        Me.DataGridViewCheckBoxColumn464.HeaderText = baa.bae.aXs
        Me.DataGridViewCheckBoxColumn464.Name = baa.bae.axW
        '
        'DataGridViewTextBoxColumn2213
        '
        Me.DataGridViewTextBoxColumn2213.HeaderText = baa.bae.RH
        Me.DataGridViewTextBoxColumn2213.Name = baa.bae.axw
        '
        'DataGridViewTextBoxColumn2214
        '
        Me.DataGridViewTextBoxColumn2214.HeaderText = baa.bae.bw
        Me.DataGridViewTextBoxColumn2214.Name = baa.bae.axX
        '
        'DataGridViewTextBoxColumn2215
        '
        Me.DataGridViewTextBoxColumn2215.HeaderText = baa.bae.Ri
        Me.DataGridViewTextBoxColumn2215.Name = baa.bae.axx
        '
        'DataGridViewTextBoxColumn2216
        '
        Me.DataGridViewTextBoxColumn2216.HeaderText = baa.bae.dY
        Me.DataGridViewTextBoxColumn2216.Name = baa.bae.axY
        '
        'DataGridViewCheckBoxColumn465
        '
        Me.DataGridViewCheckBoxColumn465.HeaderText = baa.bae.Fu
        Me.DataGridViewCheckBoxColumn465.Name = baa.bae.axy
        '
        'DataGridViewTextBoxColumn2217
        '
        Me.DataGridViewTextBoxColumn2217.HeaderText = baa.bae.dV
        Me.DataGridViewTextBoxColumn2217.Name = baa.bae.axZ
        '
        'DataGridViewTextBoxColumn2218
        '
        Me.DataGridViewTextBoxColumn2218.HeaderText = baa.bae.cG
        Me.DataGridViewTextBoxColumn2218.Name = baa.bae.axz
        '
        'DataGridViewTextBoxColumn2219
        '
        Me.DataGridViewTextBoxColumn2219.HeaderText = baa.bae.Bv
        Me.DataGridViewTextBoxColumn2219.Name = baa.bae.aYA
        '
        'DataGridViewTextBoxColumn2220
        '
        Me.DataGridViewTextBoxColumn2220.HeaderText = baa.bae.Ec
        Me.DataGridViewTextBoxColumn2220.Name = baa.bae.aYa
        '
        'DataGridViewCheckBoxColumn466
        '
        Me.DataGridViewCheckBoxColumn466.HeaderText = baa.bae.EW
        Me.DataGridViewCheckBoxColumn466.Name = baa.bae.aYB
        '
        'DataGridViewTextBoxColumn2221
        '
        Me.DataGridViewTextBoxColumn2221.HeaderText = baa.bae.RH
        Me.DataGridViewTextBoxColumn2221.Name = baa.bae.aYb
        Me.DataGridViewTextBoxColumn2221.Width = 250
        '
        'DataGridViewTextBoxColumn2222
        '
        Me.DataGridViewTextBoxColumn2222.HeaderText = baa.bae.bw
        Me.DataGridViewTextBoxColumn2222.Name = baa.bae.aYC
        Me.DataGridViewTextBoxColumn2222.Width = 150
        '
        'DataGridViewTextBoxColumn2223
        '
        Me.DataGridViewTextBoxColumn2223.HeaderText = baa.bae.Ri
        Me.DataGridViewTextBoxColumn2223.Name = baa.bae.aYc
        Me.DataGridViewTextBoxColumn2223.Width = 150
        '
        'DataGridViewTextBoxColumn2224
        '
        Me.DataGridViewTextBoxColumn2224.HeaderText = baa.bae.Yp
        Me.DataGridViewTextBoxColumn2224.Name = baa.bae.aYD
        Me.DataGridViewTextBoxColumn2224.Width = 50
        '
        'DataGridViewTextBoxColumn2225
        '
        Me.DataGridViewTextBoxColumn2225.HeaderText = baa.bae.Gx
        Me.DataGridViewTextBoxColumn2225.Name = baa.bae.aYd
        Me.DataGridViewTextBoxColumn2225.Width = 50
        '
        'DataGridViewTextBoxColumn2226
        '
        Me.DataGridViewTextBoxColumn2226.HeaderText = baa.bae.FG
        Me.DataGridViewTextBoxColumn2226.Name = baa.bae.aYE
        Me.DataGridViewTextBoxColumn2226.Width = 50
        '
        'DataGridViewCheckBoxColumn467
        '
        Me.DataGridViewCheckBoxColumn467.HeaderText = baa.bae.Fu
        Me.DataGridViewCheckBoxColumn467.Name = baa.bae.aYe
        Me.DataGridViewCheckBoxColumn467.Width = 50
        '
        'DataGridViewTextBoxColumn2227
        '
        Me.DataGridViewTextBoxColumn2227.HeaderText = baa.bae.dV
        Me.DataGridViewTextBoxColumn2227.Name = baa.bae.aYF
        '
        'DataGridViewTextBoxColumn2228
        '
        Me.DataGridViewTextBoxColumn2228.HeaderText = baa.bae.BN
        Me.DataGridViewTextBoxColumn2228.Name = baa.bae.aYf
        '
        'DataGridViewTextBoxColumn2229
        '
        Me.DataGridViewTextBoxColumn2229.HeaderText = baa.bae.CY
        Me.DataGridViewTextBoxColumn2229.Name = baa.bae.aYG
        '
        'DataGridViewTextBoxColumn2230
        '
        Me.DataGridViewTextBoxColumn2230.HeaderText = baa.bae.dY
        Me.DataGridViewTextBoxColumn2230.Name = baa.bae.aYg
        '
        'DataGridViewCheckBoxColumn468
        '
        Me.DataGridViewCheckBoxColumn468.HeaderText = baa.bae.EW
        Me.DataGridViewCheckBoxColumn468.Name = baa.bae.aYH
        '
        'DataGridViewTextBoxColumn2231
        '
        Me.DataGridViewTextBoxColumn2231.HeaderText = baa.bae.dV
        Me.DataGridViewTextBoxColumn2231.Name = baa.bae.aYh
        '
        'DataGridViewTextBoxColumn2232
        '
        Me.DataGridViewTextBoxColumn2232.HeaderText = baa.bae.Bv
        Me.DataGridViewTextBoxColumn2232.Name = baa.bae.aYI
        '
        'DataGridViewTextBoxColumn2233
        '
        Me.DataGridViewTextBoxColumn2233.HeaderText = baa.bae.Ec
        Me.DataGridViewTextBoxColumn2233.Name = baa.bae.aYi
        '
        'DataGridViewTextBoxColumn2234
        '
        Me.DataGridViewTextBoxColumn2234.HeaderText = baa.bae.ED
        Me.DataGridViewTextBoxColumn2234.Name = baa.bae.aYJ
        '
        'DataGridViewTextBoxColumn2235
        '
        Me.DataGridViewTextBoxColumn2235.HeaderText = baa.bae.Ed
        Me.DataGridViewTextBoxColumn2235.Name = baa.bae.aYj
        '
        'DataGridViewTextBoxColumn2236
        '
        Me.DataGridViewTextBoxColumn2236.HeaderText = baa.bae.dY
        Me.DataGridViewTextBoxColumn2236.Name = baa.bae.aYK
        '
        'DataGridViewCheckBoxColumn469
        '
        Me.DataGridViewCheckBoxColumn469.HeaderText = baa.bae.aXs
        Me.DataGridViewCheckBoxColumn469.Name = baa.bae.aYk
        '
        'DataGridViewTextBoxColumn2237
        '
        Me.DataGridViewTextBoxColumn2237.HeaderText = baa.bae.RH
        Me.DataGridViewTextBoxColumn2237.Name = baa.bae.aYL
        '
        'DataGridViewTextBoxColumn2238
        '
        Me.DataGridViewTextBoxColumn2238.HeaderText = baa.bae.bw
        Me.DataGridViewTextBoxColumn2238.Name = baa.bae.aYl
        '
        'DataGridViewTextBoxColumn2239
        '
        Me.DataGridViewTextBoxColumn2239.HeaderText = baa.bae.Ri
        Me.DataGridViewTextBoxColumn2239.Name = baa.bae.aYM
        '
        'DataGridViewTextBoxColumn2240
        '
        Me.DataGridViewTextBoxColumn2240.HeaderText = baa.bae.dY
        Me.DataGridViewTextBoxColumn2240.Name = baa.bae.aYm
        '
        'DataGridViewCheckBoxColumn470
        '
        Me.DataGridViewCheckBoxColumn470.HeaderText = baa.bae.Fu
        Me.DataGridViewCheckBoxColumn470.Name = baa.bae.aYN
        '
        'DataGridViewTextBoxColumn2241
        '
        Me.DataGridViewTextBoxColumn2241.HeaderText = baa.bae.dV
        Me.DataGridViewTextBoxColumn2241.Name = baa.bae.aYn
        '
        'DataGridViewTextBoxColumn2242
        '
        Me.DataGridViewTextBoxColumn2242.HeaderText = baa.bae.cG
        Me.DataGridViewTextBoxColumn2242.Name = baa.bae.aYO
        '
        'DataGridViewTextBoxColumn2243
        '
        Me.DataGridViewTextBoxColumn2243.HeaderText = baa.bae.Bv
        Me.DataGridViewTextBoxColumn2243.Name = baa.bae.aYo
        '
        'DataGridViewTextBoxColumn2244
        '
        Me.DataGridViewTextBoxColumn2244.HeaderText = baa.bae.Ec
        Me.DataGridViewTextBoxColumn2244.Name = baa.bae.aYP
        '
        'DataGridViewCheckBoxColumn471
        '
        Me.DataGridViewCheckBoxColumn471.HeaderText = baa.bae.EW
        Me.DataGridViewCheckBoxColumn471.Name = baa.bae.aYp
        '
        'DataGridViewTextBoxColumn2245
        '
        Me.DataGridViewTextBoxColumn2245.HeaderText = baa.bae.RH
        Me.DataGridViewTextBoxColumn2245.Name = baa.bae.aYQ
        Me.DataGridViewTextBoxColumn2245.Width = 250
        '
        'DataGridViewTextBoxColumn2246
        '
        Me.DataGridViewTextBoxColumn2246.HeaderText = baa.bae.bw
        Me.DataGridViewTextBoxColumn2246.Name = baa.bae.aYq
        Me.DataGridViewTextBoxColumn2246.Width = 150
        '
        'DataGridViewTextBoxColumn2247
        '
        Me.DataGridViewTextBoxColumn2247.HeaderText = baa.bae.Ri
        Me.DataGridViewTextBoxColumn2247.Name = baa.bae.aYR
        Me.DataGridViewTextBoxColumn2247.Width = 150
        '
        'DataGridViewTextBoxColumn2248
        '
        Me.DataGridViewTextBoxColumn2248.HeaderText = baa.bae.Yp
        Me.DataGridViewTextBoxColumn2248.Name = baa.bae.aYr
        Me.DataGridViewTextBoxColumn2248.Width = 50
        '
        'DataGridViewTextBoxColumn2249
        '
        Me.DataGridViewTextBoxColumn2249.HeaderText = baa.bae.Gx
        Me.DataGridViewTextBoxColumn2249.Name = baa.bae.aYS
        Me.DataGridViewTextBoxColumn2249.Width = 50
        '
        'DataGridViewTextBoxColumn2250
        '
        Me.DataGridViewTextBoxColumn2250.HeaderText = baa.bae.FG
        Me.DataGridViewTextBoxColumn2250.Name = baa.bae.aYs
        Me.DataGridViewTextBoxColumn2250.Width = 50
        '
        'DataGridViewCheckBoxColumn472
        '
        Me.DataGridViewCheckBoxColumn472.HeaderText = baa.bae.Fu
        Me.DataGridViewCheckBoxColumn472.Name = baa.bae.aYT
        Me.DataGridViewCheckBoxColumn472.Width = 50
        '
        'DataGridViewTextBoxColumn2251
        '
        Me.DataGridViewTextBoxColumn2251.HeaderText = baa.bae.dV
        Me.DataGridViewTextBoxColumn2251.Name = baa.bae.aYt
        '
        'DataGridViewTextBoxColumn2252
        '
        Me.DataGridViewTextBoxColumn2252.HeaderText = baa.bae.BN
        Me.DataGridViewTextBoxColumn2252.Name = baa.bae.aYU
        '
        'DataGridViewTextBoxColumn2253
        '
        Me.DataGridViewTextBoxColumn2253.HeaderText = baa.bae.CY
        Me.DataGridViewTextBoxColumn2253.Name = baa.bae.aYu
        '
        'DataGridViewTextBoxColumn2254
        '
        Me.DataGridViewTextBoxColumn2254.HeaderText = baa.bae.dY
        Me.DataGridViewTextBoxColumn2254.Name = baa.bae.aYV
        '
        'DataGridViewCheckBoxColumn473
        '
        Me.DataGridViewCheckBoxColumn473.HeaderText = baa.bae.EW
        Me.DataGridViewCheckBoxColumn473.Name = baa.bae.aYv
        '
        'DataGridViewTextBoxColumn2279
        '
        Me.DataGridViewTextBoxColumn2279.HeaderText = baa.bae.bW
        Me.DataGridViewTextBoxColumn2279.Name = baa.bae.aYW
        Me.DataGridViewTextBoxColumn2279.Width = 250
        '
        'DataGridViewTextBoxColumn2280
        '
        Me.DataGridViewTextBoxColumn2280.HeaderText = baa.bae.bw
        Me.DataGridViewTextBoxColumn2280.Name = baa.bae.aYw
        Me.DataGridViewTextBoxColumn2280.Width = 150
        '
        'DataGridViewTextBoxColumn2281
        '
        Me.DataGridViewTextBoxColumn2281.HeaderText = baa.bae.bX
        Me.DataGridViewTextBoxColumn2281.Name = baa.bae.aYX
        Me.DataGridViewTextBoxColumn2281.Width = 150
        '
        'DataGridViewTextBoxColumn2282
        '
        Me.DataGridViewTextBoxColumn2282.HeaderText = baa.bae.Yp
        Me.DataGridViewTextBoxColumn2282.Name = baa.bae.aYx
        Me.DataGridViewTextBoxColumn2282.Width = 50
        '
        'DataGridViewTextBoxColumn2283
        '
        Me.DataGridViewTextBoxColumn2283.HeaderText = baa.bae.Gx
        Me.DataGridViewTextBoxColumn2283.Name = baa.bae.aYY
        Me.DataGridViewTextBoxColumn2283.Width = 50
        '
        'DataGridViewTextBoxColumn2284
        '
        Me.DataGridViewTextBoxColumn2284.HeaderText = baa.bae.FG
        Me.DataGridViewTextBoxColumn2284.Name = baa.bae.aYy
        Me.DataGridViewTextBoxColumn2284.Width = 50
        '
        'DataGridViewCheckBoxColumn479
        '
        Me.DataGridViewCheckBoxColumn479.HeaderText = baa.bae.Fu
        Me.DataGridViewCheckBoxColumn479.Name = baa.bae.aYZ
        Me.DataGridViewCheckBoxColumn479.Width = 50
        '
        'DataGridViewTextBoxColumn2285
        '
        Me.DataGridViewTextBoxColumn2285.HeaderText = baa.bae.dV
        Me.DataGridViewTextBoxColumn2285.Name = baa.bae.aYz
        '
        'DataGridViewTextBoxColumn2286
        '
        Me.DataGridViewTextBoxColumn2286.HeaderText = baa.bae.BN
        Me.DataGridViewTextBoxColumn2286.Name = baa.bae.ayA
        '
        'DataGridViewTextBoxColumn2287
        '
        Me.DataGridViewTextBoxColumn2287.HeaderText = baa.bae.CY
        Me.DataGridViewTextBoxColumn2287.Name = baa.bae.aya
        '
        'DataGridViewTextBoxColumn2288
        '
        Me.DataGridViewTextBoxColumn2288.HeaderText = baa.bae.dY
        Me.DataGridViewTextBoxColumn2288.Name = baa.bae.ayB
        '
        'DataGridViewCheckBoxColumn480
        '
        Me.DataGridViewCheckBoxColumn480.HeaderText = baa.bae.EW
        Me.DataGridViewCheckBoxColumn480.Name = baa.bae.ayb
        '
        'DataGridViewTextBoxColumn2289
        '
        Me.DataGridViewTextBoxColumn2289.HeaderText = baa.bae.bW
        Me.DataGridViewTextBoxColumn2289.Name = baa.bae.ayC
        Me.DataGridViewTextBoxColumn2289.Width = 250
        '
        'DataGridViewTextBoxColumn2290
        '
        Me.DataGridViewTextBoxColumn2290.HeaderText = baa.bae.bw
        Me.DataGridViewTextBoxColumn2290.Name = baa.bae.ayc
        Me.DataGridViewTextBoxColumn2290.Width = 150
        '
        'DataGridViewTextBoxColumn2291
        '
        Me.DataGridViewTextBoxColumn2291.HeaderText = baa.bae.bX
        Me.DataGridViewTextBoxColumn2291.Name = baa.bae.ayD
        Me.DataGridViewTextBoxColumn2291.Width = 150
        '
        'DataGridViewTextBoxColumn2292
        '
        Me.DataGridViewTextBoxColumn2292.HeaderText = baa.bae.Yp
        Me.DataGridViewTextBoxColumn2292.Name = baa.bae.ayd
        Me.DataGridViewTextBoxColumn2292.Width = 50
        '
        'DataGridViewTextBoxColumn2293
        '
        Me.DataGridViewTextBoxColumn2293.HeaderText = baa.bae.Gx
        Me.DataGridViewTextBoxColumn2293.Name = baa.bae.ayE
        Me.DataGridViewTextBoxColumn2293.Width = 50
        '
        'DataGridViewTextBoxColumn2294
        '
        Me.DataGridViewTextBoxColumn2294.HeaderText = baa.bae.FG
        Me.DataGridViewTextBoxColumn2294.Name = baa.bae.aye
        Me.DataGridViewTextBoxColumn2294.Width = 50
        '
        'DataGridViewCheckBoxColumn481
        '
        Me.DataGridViewCheckBoxColumn481.HeaderText = baa.bae.Fu
        Me.DataGridViewCheckBoxColumn481.Name = baa.bae.ayF
        Me.DataGridViewCheckBoxColumn481.Width = 50
        '
        'DataGridViewTextBoxColumn2295
        '
        Me.DataGridViewTextBoxColumn2295.HeaderText = baa.bae.dV
        Me.DataGridViewTextBoxColumn2295.Name = baa.bae.ayf
        '
        'DataGridViewTextBoxColumn2296
        '
        Me.DataGridViewTextBoxColumn2296.HeaderText = baa.bae.BN
        Me.DataGridViewTextBoxColumn2296.Name = baa.bae.ayG
        '
        'DataGridViewTextBoxColumn2297
        '
        Me.DataGridViewTextBoxColumn2297.HeaderText = baa.bae.CY
        Me.DataGridViewTextBoxColumn2297.Name = baa.bae.ayg
        '
        'DataGridViewTextBoxColumn2298
        '
        Me.DataGridViewTextBoxColumn2298.HeaderText = baa.bae.dY
        Me.DataGridViewTextBoxColumn2298.Name = baa.bae.ayH
        '
        'DataGridViewCheckBoxColumn482
        '
        Me.DataGridViewCheckBoxColumn482.HeaderText = baa.bae.EW
        Me.DataGridViewCheckBoxColumn482.Name = baa.bae.ayh
        '
        'DataGridViewTextBoxColumn2299
        '
        Me.DataGridViewTextBoxColumn2299.HeaderText = baa.bae.bW
        Me.DataGridViewTextBoxColumn2299.Name = baa.bae.ayI
        Me.DataGridViewTextBoxColumn2299.Width = 250
        '
        'DataGridViewTextBoxColumn2300
        '
        Me.DataGridViewTextBoxColumn2300.HeaderText = baa.bae.bw
        Me.DataGridViewTextBoxColumn2300.Name = baa.bae.ayi
        Me.DataGridViewTextBoxColumn2300.Width = 150
        '
        'DataGridViewTextBoxColumn2301
        '
        Me.DataGridViewTextBoxColumn2301.HeaderText = baa.bae.bX
        Me.DataGridViewTextBoxColumn2301.Name = baa.bae.ayJ
        Me.DataGridViewTextBoxColumn2301.Width = 150
        '
        'DataGridViewTextBoxColumn2302
        '
        Me.DataGridViewTextBoxColumn2302.HeaderText = baa.bae.Yp
        Me.DataGridViewTextBoxColumn2302.Name = baa.bae.ayj
        Me.DataGridViewTextBoxColumn2302.Width = 50
        '
        'DataGridViewTextBoxColumn2303
        '
        Me.DataGridViewTextBoxColumn2303.HeaderText = baa.bae.Gx
        Me.DataGridViewTextBoxColumn2303.Name = baa.bae.ayK
        Me.DataGridViewTextBoxColumn2303.Width = 50
        '
        'DataGridViewTextBoxColumn2304
        '
        Me.DataGridViewTextBoxColumn2304.HeaderText = baa.bae.FG
        Me.DataGridViewTextBoxColumn2304.Name = baa.bae.ayk
        Me.DataGridViewTextBoxColumn2304.Width = 50
        '
        'DataGridViewCheckBoxColumn483
        '
        Me.DataGridViewCheckBoxColumn483.HeaderText = baa.bae.Fu
        Me.DataGridViewCheckBoxColumn483.Name = baa.bae.ayL
        Me.DataGridViewCheckBoxColumn483.Width = 50
        '
        'DataGridViewTextBoxColumn2305
        '
        Me.DataGridViewTextBoxColumn2305.HeaderText = baa.bae.dV
        Me.DataGridViewTextBoxColumn2305.Name = baa.bae.ayl
        '
        'DataGridViewTextBoxColumn2306
        '
        Me.DataGridViewTextBoxColumn2306.HeaderText = baa.bae.BN
        Me.DataGridViewTextBoxColumn2306.Name = baa.bae.ayM
        '
        'DataGridViewTextBoxColumn2307
        '
        Me.DataGridViewTextBoxColumn2307.HeaderText = baa.bae.CY
        Me.DataGridViewTextBoxColumn2307.Name = baa.bae.aym
        '
        'DataGridViewTextBoxColumn2308
        '
        Me.DataGridViewTextBoxColumn2308.HeaderText = baa.bae.dY
        Me.DataGridViewTextBoxColumn2308.Name = baa.bae.ayN
        '
        'DataGridViewCheckBoxColumn484
        '
        Me.DataGridViewCheckBoxColumn484.HeaderText = baa.bae.EW
        Me.DataGridViewCheckBoxColumn484.Name = baa.bae.ayn
        '
        'DataGridViewTextBoxColumn2309
        '
        Me.DataGridViewTextBoxColumn2309.HeaderText = baa.bae.bW
        Me.DataGridViewTextBoxColumn2309.Name = baa.bae.ayO
        Me.DataGridViewTextBoxColumn2309.Width = 250
        '
        'DataGridViewTextBoxColumn2310
        '
        Me.DataGridViewTextBoxColumn2310.HeaderText = baa.bae.bw
        Me.DataGridViewTextBoxColumn2310.Name = baa.bae.ayo
        Me.DataGridViewTextBoxColumn2310.Width = 150
        '
        'DataGridViewTextBoxColumn2311
        '
        Me.DataGridViewTextBoxColumn2311.HeaderText = baa.bae.bX
        Me.DataGridViewTextBoxColumn2311.Name = baa.bae.ayP
        Me.DataGridViewTextBoxColumn2311.Width = 150
        '
        'DataGridViewTextBoxColumn2312
        '
        Me.DataGridViewTextBoxColumn2312.HeaderText = baa.bae.Yp
        Me.DataGridViewTextBoxColumn2312.Name = baa.bae.ayp
        Me.DataGridViewTextBoxColumn2312.Width = 50
        '
        'DataGridViewTextBoxColumn2313
        '
        Me.DataGridViewTextBoxColumn2313.HeaderText = baa.bae.Gx
        Me.DataGridViewTextBoxColumn2313.Name = baa.bae.ayQ
        Me.DataGridViewTextBoxColumn2313.Width = 50
        '
        'DataGridViewTextBoxColumn2314
        '
        Me.DataGridViewTextBoxColumn2314.HeaderText = baa.bae.FG
        Me.DataGridViewTextBoxColumn2314.Name = baa.bae.ayq
        Me.DataGridViewTextBoxColumn2314.Width = 50
        '
        'DataGridViewCheckBoxColumn485
        '
        Me.DataGridViewCheckBoxColumn485.HeaderText = baa.bae.Fu
        Me.DataGridViewCheckBoxColumn485.Name = baa.bae.ayR
        Me.DataGridViewCheckBoxColumn485.Width = 50
        '
        'DataGridViewTextBoxColumn2315
        '
        Me.DataGridViewTextBoxColumn2315.HeaderText = baa.bae.dV
        Me.DataGridViewTextBoxColumn2315.Name = baa.bae.ayr
        '
        'DataGridViewTextBoxColumn2316
        '
        Me.DataGridViewTextBoxColumn2316.HeaderText = baa.bae.BN
        Me.DataGridViewTextBoxColumn2316.Name = baa.bae.ayS
        '
        'DataGridViewTextBoxColumn2317
        '
        Me.DataGridViewTextBoxColumn2317.HeaderText = baa.bae.CY
        Me.DataGridViewTextBoxColumn2317.Name = baa.bae.ays
        '
        'DataGridViewTextBoxColumn2318
        '
        Me.DataGridViewTextBoxColumn2318.HeaderText = baa.bae.dY
        Me.DataGridViewTextBoxColumn2318.Name = baa.bae.ayT
        '
        'DataGridViewCheckBoxColumn486
        '
        Me.DataGridViewCheckBoxColumn486.HeaderText = baa.bae.EW
        Me.DataGridViewCheckBoxColumn486.Name = baa.bae.ayt
        '
        'DataGridViewTextBoxColumn2319
        '
        Me.DataGridViewTextBoxColumn2319.HeaderText = baa.bae.bW
        Me.DataGridViewTextBoxColumn2319.Name = baa.bae.ayU
        Me.DataGridViewTextBoxColumn2319.Width = 250
        '
        'DataGridViewTextBoxColumn2320
        '
        Me.DataGridViewTextBoxColumn2320.HeaderText = baa.bae.bw
        Me.DataGridViewTextBoxColumn2320.Name = baa.bae.ayu
        Me.DataGridViewTextBoxColumn2320.Width = 150
        '
        'DataGridViewTextBoxColumn2321
        '
        Me.DataGridViewTextBoxColumn2321.HeaderText = baa.bae.bX
        Me.DataGridViewTextBoxColumn2321.Name = baa.bae.ayV
        Me.DataGridViewTextBoxColumn2321.Width = 150
        '
        'DataGridViewTextBoxColumn2322
        '
        Me.DataGridViewTextBoxColumn2322.HeaderText = baa.bae.Yp
        Me.DataGridViewTextBoxColumn2322.Name = baa.bae.ayv
        Me.DataGridViewTextBoxColumn2322.Width = 50
        '
        'DataGridViewTextBoxColumn2323
        '
        Me.DataGridViewTextBoxColumn2323.HeaderText = baa.bae.Gx
        Me.DataGridViewTextBoxColumn2323.Name = baa.bae.ayW
        Me.DataGridViewTextBoxColumn2323.Width = 50
        '
        'DataGridViewTextBoxColumn2324
        '
        Me.DataGridViewTextBoxColumn2324.HeaderText = baa.bae.FG
        Me.DataGridViewTextBoxColumn2324.Name = baa.bae.ayw
        Me.DataGridViewTextBoxColumn2324.Width = 50
        '
        'DataGridViewCheckBoxColumn487
        '
        Me.DataGridViewCheckBoxColumn487.HeaderText = baa.bae.Fu
        Me.DataGridViewCheckBoxColumn487.Name = baa.bae.ayX
        Me.DataGridViewCheckBoxColumn487.Width = 50
        '
        'DataGridViewTextBoxColumn2325
        '
        Me.DataGridViewTextBoxColumn2325.HeaderText = baa.bae.dV
        Me.DataGridViewTextBoxColumn2325.Name = baa.bae.ayx
        '
        'DataGridViewTextBoxColumn2326
        '
        Me.DataGridViewTextBoxColumn2326.HeaderText = baa.bae.BN
        Me.DataGridViewTextBoxColumn2326.Name = baa.bae.ayY
        '
        'DataGridViewTextBoxColumn2327
        '
        Me.DataGridViewTextBoxColumn2327.HeaderText = baa.bae.CY
        Me.DataGridViewTextBoxColumn2327.Name = baa.bae.ayy
        '
        'DataGridViewTextBoxColumn2328
        '
        Me.DataGridViewTextBoxColumn2328.HeaderText = baa.bae.dY
        Me.DataGridViewTextBoxColumn2328.Name = baa.bae.ayZ
        '
        'DataGridViewCheckBoxColumn488
        '
        Me.DataGridViewCheckBoxColumn488.HeaderText = baa.bae.EW
        Me.DataGridViewCheckBoxColumn488.Name = baa.bae.ayz
        '
        'DataGridViewTextBoxColumn2329
        '
        Me.DataGridViewTextBoxColumn2329.HeaderText = baa.bae.bW
        Me.DataGridViewTextBoxColumn2329.Name = baa.bae.aZA
        Me.DataGridViewTextBoxColumn2329.Width = 250
        '
        'DataGridViewTextBoxColumn2330
        '
        Me.DataGridViewTextBoxColumn2330.HeaderText = baa.bae.bw
        Me.DataGridViewTextBoxColumn2330.Name = baa.bae.aZa
        Me.DataGridViewTextBoxColumn2330.Width = 150
        '
        'DataGridViewTextBoxColumn2331
        '
        Me.DataGridViewTextBoxColumn2331.HeaderText = baa.bae.bX
        Me.DataGridViewTextBoxColumn2331.Name = baa.bae.aZB
        Me.DataGridViewTextBoxColumn2331.Width = 150
        '
        'DataGridViewTextBoxColumn2332
        '
        Me.DataGridViewTextBoxColumn2332.HeaderText = baa.bae.Yp
        Me.DataGridViewTextBoxColumn2332.Name = baa.bae.aZb
        Me.DataGridViewTextBoxColumn2332.Width = 50
        '
        'DataGridViewTextBoxColumn2333
        '
        Me.DataGridViewTextBoxColumn2333.HeaderText = baa.bae.Gx
        Me.DataGridViewTextBoxColumn2333.Name = baa.bae.aZC
        Me.DataGridViewTextBoxColumn2333.Width = 50
        '
        'DataGridViewTextBoxColumn2334
        '
        Me.DataGridViewTextBoxColumn2334.HeaderText = baa.bae.FG
        Me.DataGridViewTextBoxColumn2334.Name = baa.bae.aZc
        Me.DataGridViewTextBoxColumn2334.Width = 50
        '
        'DataGridViewCheckBoxColumn489
        '
        Me.DataGridViewCheckBoxColumn489.HeaderText = baa.bae.Fu
        Me.DataGridViewCheckBoxColumn489.Name = baa.bae.aZD
        Me.DataGridViewCheckBoxColumn489.Width = 50
        '
        'DataGridViewTextBoxColumn2335
        '
        Me.DataGridViewTextBoxColumn2335.HeaderText = baa.bae.dV
        Me.DataGridViewTextBoxColumn2335.Name = baa.bae.aZd
        '
        'DataGridViewTextBoxColumn2336
        '
        Me.DataGridViewTextBoxColumn2336.HeaderText = baa.bae.BN
        Me.DataGridViewTextBoxColumn2336.Name = baa.bae.aZE
        '
        'DataGridViewTextBoxColumn2337
        '
        Me.DataGridViewTextBoxColumn2337.HeaderText = baa.bae.CY
        Me.DataGridViewTextBoxColumn2337.Name = baa.bae.aZe
        '
        'DataGridViewTextBoxColumn2338
        '
        Me.DataGridViewTextBoxColumn2338.HeaderText = baa.bae.dY
        Me.DataGridViewTextBoxColumn2338.Name = baa.bae.aZF
        '
        'DataGridViewCheckBoxColumn490
        '
        Me.DataGridViewCheckBoxColumn490.HeaderText = baa.bae.EW
        Me.DataGridViewCheckBoxColumn490.Name = baa.bae.aZf
        '
        'DataGridViewTextBoxColumn2339
        '
        Me.DataGridViewTextBoxColumn2339.HeaderText = baa.bae.bW
        Me.DataGridViewTextBoxColumn2339.Name = baa.bae.aZG
        Me.DataGridViewTextBoxColumn2339.Width = 250
        '
        'DataGridViewTextBoxColumn2340
        '
        Me.DataGridViewTextBoxColumn2340.HeaderText = baa.bae.bw
        Me.DataGridViewTextBoxColumn2340.Name = baa.bae.aZg
        Me.DataGridViewTextBoxColumn2340.Width = 150
    End Sub

End Class

' Stand-in for the table of hidden strings baa.bai (002_ValleFen). It holds no text: the real
' strings are not in the project, so every member returns String.Empty.
Namespace Global.baa
    Public Class bai
        Public Shared Function aa() As String
            Return String.Empty
        End Function
        Public Shared Function aB() As String
            Return String.Empty
        End Function
        Public Shared Function aE() As String
            Return String.Empty
        End Function
        Public Shared Function aF() As String
            Return String.Empty
        End Function
        Public Shared Function aG() As String
            Return String.Empty
        End Function
        Public Shared Function aGe() As String
            Return String.Empty
        End Function
        Public Shared Function aH() As String
            Return String.Empty
        End Function
        Public Shared Function ahA() As String
            Return String.Empty
        End Function
        Public Shared Function ahB() As String
            Return String.Empty
        End Function
        Public Shared Function ahC() As String
            Return String.Empty
        End Function
        Public Shared Function ahD() As String
            Return String.Empty
        End Function
        Public Shared Function ahE() As String
            Return String.Empty
        End Function
        Public Shared Function ahF() As String
            Return String.Empty
        End Function
        Public Shared Function ahG() As String
            Return String.Empty
        End Function
        Public Shared Function ahH() As String
            Return String.Empty
        End Function
        Public Shared Function ahI() As String
            Return String.Empty
        End Function
        Public Shared Function ahJ() As String
            Return String.Empty
        End Function
        Public Shared Function ahK() As String
            Return String.Empty
        End Function
        Public Shared Function ahL() As String
            Return String.Empty
        End Function
        Public Shared Function ahM() As String
            Return String.Empty
        End Function
        Public Shared Function ahN() As String
            Return String.Empty
        End Function
        Public Shared Function ahO() As String
            Return String.Empty
        End Function
        Public Shared Function ahP() As String
            Return String.Empty
        End Function
        Public Shared Function ahQ() As String
            Return String.Empty
        End Function
        Public Shared Function ahR() As String
            Return String.Empty
        End Function
        Public Shared Function aHS() As String
            Return String.Empty
        End Function
        Public Shared Function aHT() As String
            Return String.Empty
        End Function
        Public Shared Function aHU() As String
            Return String.Empty
        End Function
        Public Shared Function aHV() As String
            Return String.Empty
        End Function
        Public Shared Function aHW() As String
            Return String.Empty
        End Function
        Public Shared Function aHX() As String
            Return String.Empty
        End Function
        Public Shared Function aHY() As String
            Return String.Empty
        End Function
        Public Shared Function aHZ() As String
            Return String.Empty
        End Function
        Public Shared Function aIA() As String
            Return String.Empty
        End Function
        Public Shared Function aIB() As String
            Return String.Empty
        End Function
        Public Shared Function aIC() As String
            Return String.Empty
        End Function
        Public Shared Function aID() As String
            Return String.Empty
        End Function
        Public Shared Function aIE() As String
            Return String.Empty
        End Function
        Public Shared Function aIF() As String
            Return String.Empty
        End Function
        Public Shared Function aIG() As String
            Return String.Empty
        End Function
        Public Shared Function aIH() As String
            Return String.Empty
        End Function
        Public Shared Function aII() As String
            Return String.Empty
        End Function
        Public Shared Function aIJ() As String
            Return String.Empty
        End Function
        Public Shared Function aIK() As String
            Return String.Empty
        End Function
        Public Shared Function aIL() As String
            Return String.Empty
        End Function
        Public Shared Function aIM() As String
            Return String.Empty
        End Function
        Public Shared Function aIN() As String
            Return String.Empty
        End Function
        Public Shared Function aIO() As String
            Return String.Empty
        End Function
        Public Shared Function aIP() As String
            Return String.Empty
        End Function
        Public Shared Function aIQ() As String
            Return String.Empty
        End Function
        Public Shared Function aIR() As String
            Return String.Empty
        End Function
        Public Shared Function aIS() As String
            Return String.Empty
        End Function
        Public Shared Function aIT() As String
            Return String.Empty
        End Function
        Public Shared Function aIU() As String
            Return String.Empty
        End Function
        Public Shared Function aIV() As String
            Return String.Empty
        End Function
        Public Shared Function aIW() As String
            Return String.Empty
        End Function
        Public Shared Function aIX() As String
            Return String.Empty
        End Function
        Public Shared Function aIY() As String
            Return String.Empty
        End Function
        Public Shared Function aIZ() As String
            Return String.Empty
        End Function
        Public Shared Function aJA() As String
            Return String.Empty
        End Function
        Public Shared Function aJB() As String
            Return String.Empty
        End Function
        Public Shared Function aJC() As String
            Return String.Empty
        End Function
        Public Shared Function aJD() As String
            Return String.Empty
        End Function
        Public Shared Function aJE() As String
            Return String.Empty
        End Function
        Public Shared Function aJF() As String
            Return String.Empty
        End Function
        Public Shared Function aJG() As String
            Return String.Empty
        End Function
        Public Shared Function aJH() As String
            Return String.Empty
        End Function
        Public Shared Function aJI() As String
            Return String.Empty
        End Function
        Public Shared Function aJJ() As String
            Return String.Empty
        End Function
        Public Shared Function aJK() As String
            Return String.Empty
        End Function
        Public Shared Function aJL() As String
            Return String.Empty
        End Function
        Public Shared Function aJM() As String
            Return String.Empty
        End Function
        Public Shared Function aJN() As String
            Return String.Empty
        End Function
        Public Shared Function aJO() As String
            Return String.Empty
        End Function
        Public Shared Function aJP() As String
            Return String.Empty
        End Function
        Public Shared Function aJQ() As String
            Return String.Empty
        End Function
        Public Shared Function aJR() As String
            Return String.Empty
        End Function
        Public Shared Function aJS() As String
            Return String.Empty
        End Function
        Public Shared Function aJT() As String
            Return String.Empty
        End Function
        Public Shared Function aJU() As String
            Return String.Empty
        End Function
        Public Shared Function aJV() As String
            Return String.Empty
        End Function
        Public Shared Function aJW() As String
            Return String.Empty
        End Function
        Public Shared Function aJX() As String
            Return String.Empty
        End Function
        Public Shared Function aJY() As String
            Return String.Empty
        End Function
        Public Shared Function aJZ() As String
            Return String.Empty
        End Function
        Public Shared Function aL() As String
            Return String.Empty
        End Function
        Public Shared Function aM() As String
            Return String.Empty
        End Function
        Public Shared Function aN() As String
            Return String.Empty
        End Function
        Public Shared Function ao() As String
            Return String.Empty
        End Function
        Public Shared Function ap() As String
            Return String.Empty
        End Function
        Public Shared Function aQ() As String
            Return String.Empty
        End Function
        Public Shared Function ar() As String
            Return String.Empty
        End Function
        Public Shared Function [as]() As String
            Return String.Empty
        End Function
        Public Shared Function at() As String
            Return String.Empty
        End Function
        Public Shared Function au() As String
            Return String.Empty
        End Function
        Public Shared Function aW() As String
            Return String.Empty
        End Function
        Public Shared Function aX() As String
            Return String.Empty
        End Function
        Public Shared Function ay() As String
            Return String.Empty
        End Function
        Public Shared Function az() As String
            Return String.Empty
        End Function
        Public Shared Function BA() As String
            Return String.Empty
        End Function
        Public Shared Function bb() As String
            Return String.Empty
        End Function
        Public Shared Function Bc() As String
            Return String.Empty
        End Function
        Public Shared Function BcA() As String
            Return String.Empty
        End Function
        Public Shared Function BCb() As String
            Return String.Empty
        End Function
        Public Shared Function BCC() As String
            Return String.Empty
        End Function
        Public Shared Function BCD() As String
            Return String.Empty
        End Function
        Public Shared Function BCE() As String
            Return String.Empty
        End Function
        Public Shared Function BCF() As String
            Return String.Empty
        End Function
        Public Shared Function BCG() As String
            Return String.Empty
        End Function
        Public Shared Function BCH() As String
            Return String.Empty
        End Function
        Public Shared Function BCI() As String
            Return String.Empty
        End Function
        Public Shared Function BCJ() As String
            Return String.Empty
        End Function
        Public Shared Function BCK() As String
            Return String.Empty
        End Function
        Public Shared Function BCL() As String
            Return String.Empty
        End Function
        Public Shared Function BCM() As String
            Return String.Empty
        End Function
        Public Shared Function BCN() As String
            Return String.Empty
        End Function
        Public Shared Function BCO() As String
            Return String.Empty
        End Function
        Public Shared Function BCP() As String
            Return String.Empty
        End Function
        Public Shared Function BCQ() As String
            Return String.Empty
        End Function
        Public Shared Function BCR() As String
            Return String.Empty
        End Function
        Public Shared Function BCS() As String
            Return String.Empty
        End Function
        Public Shared Function BCT() As String
            Return String.Empty
        End Function
        Public Shared Function BCU() As String
            Return String.Empty
        End Function
        Public Shared Function BCV() As String
            Return String.Empty
        End Function
        Public Shared Function BCW() As String
            Return String.Empty
        End Function
        Public Shared Function BCX() As String
            Return String.Empty
        End Function
        Public Shared Function BCY() As String
            Return String.Empty
        End Function
        Public Shared Function BCZ() As String
            Return String.Empty
        End Function
        Public Shared Function BD() As String
            Return String.Empty
        End Function
        Public Shared Function BDA() As String
            Return String.Empty
        End Function
        Public Shared Function BDB() As String
            Return String.Empty
        End Function
        Public Shared Function BDC() As String
            Return String.Empty
        End Function
        Public Shared Function BDD() As String
            Return String.Empty
        End Function
        Public Shared Function BDE() As String
            Return String.Empty
        End Function
        Public Shared Function BDF() As String
            Return String.Empty
        End Function
        Public Shared Function BDG() As String
            Return String.Empty
        End Function
        Public Shared Function BDH() As String
            Return String.Empty
        End Function
        Public Shared Function BDI() As String
            Return String.Empty
        End Function
        Public Shared Function BDJ() As String
            Return String.Empty
        End Function
        Public Shared Function BDK() As String
            Return String.Empty
        End Function
        Public Shared Function BDL() As String
            Return String.Empty
        End Function
        Public Shared Function BDM() As String
            Return String.Empty
        End Function
        Public Shared Function BDN() As String
            Return String.Empty
        End Function
        Public Shared Function BDO() As String
            Return String.Empty
        End Function
        Public Shared Function BDP() As String
            Return String.Empty
        End Function
        Public Shared Function BDQ() As String
            Return String.Empty
        End Function
        Public Shared Function BDR() As String
            Return String.Empty
        End Function
        Public Shared Function BDS() As String
            Return String.Empty
        End Function
        Public Shared Function BDT() As String
            Return String.Empty
        End Function
        Public Shared Function BDU() As String
            Return String.Empty
        End Function
        Public Shared Function BDV() As String
            Return String.Empty
        End Function
        Public Shared Function BDW() As String
            Return String.Empty
        End Function
        Public Shared Function BDX() As String
            Return String.Empty
        End Function
        Public Shared Function BDY() As String
            Return String.Empty
        End Function
        Public Shared Function BDZ() As String
            Return String.Empty
        End Function
        Public Shared Function bE() As String
            Return String.Empty
        End Function
        Public Shared Function BeA() As String
            Return String.Empty
        End Function
        Public Shared Function BeB() As String
            Return String.Empty
        End Function
        Public Shared Function BeC() As String
            Return String.Empty
        End Function
        Public Shared Function BeD() As String
            Return String.Empty
        End Function
        Public Shared Function BeE() As String
            Return String.Empty
        End Function
        Public Shared Function BeF() As String
            Return String.Empty
        End Function
        Public Shared Function BeG() As String
            Return String.Empty
        End Function
        Public Shared Function BeH() As String
            Return String.Empty
        End Function
        Public Shared Function BeI() As String
            Return String.Empty
        End Function
        Public Shared Function BeJ() As String
            Return String.Empty
        End Function
        Public Shared Function BeK() As String
            Return String.Empty
        End Function
        Public Shared Function BeL() As String
            Return String.Empty
        End Function
        Public Shared Function BeM() As String
            Return String.Empty
        End Function
        Public Shared Function BeN() As String
            Return String.Empty
        End Function
        Public Shared Function BeO() As String
            Return String.Empty
        End Function
        Public Shared Function BeP() As String
            Return String.Empty
        End Function
        Public Shared Function BEq() As String
            Return String.Empty
        End Function
        Public Shared Function BER() As String
            Return String.Empty
        End Function
        Public Shared Function BES() As String
            Return String.Empty
        End Function
        Public Shared Function BET() As String
            Return String.Empty
        End Function
        Public Shared Function BEU() As String
            Return String.Empty
        End Function
        Public Shared Function BEV() As String
            Return String.Empty
        End Function
        Public Shared Function BEW() As String
            Return String.Empty
        End Function
        Public Shared Function BEX() As String
            Return String.Empty
        End Function
        Public Shared Function BEY() As String
            Return String.Empty
        End Function
        Public Shared Function BEZ() As String
            Return String.Empty
        End Function
        Public Shared Function BF() As String
            Return String.Empty
        End Function
        Public Shared Function BFA() As String
            Return String.Empty
        End Function
        Public Shared Function BFB() As String
            Return String.Empty
        End Function
        Public Shared Function BFC() As String
            Return String.Empty
        End Function
        Public Shared Function BFD() As String
            Return String.Empty
        End Function
        Public Shared Function BFE() As String
            Return String.Empty
        End Function
        Public Shared Function BFF() As String
            Return String.Empty
        End Function
        Public Shared Function BFG() As String
            Return String.Empty
        End Function
        Public Shared Function BFH() As String
            Return String.Empty
        End Function
        Public Shared Function BFI() As String
            Return String.Empty
        End Function
        Public Shared Function BFJ() As String
            Return String.Empty
        End Function
        Public Shared Function BFK() As String
            Return String.Empty
        End Function
        Public Shared Function BFL() As String
            Return String.Empty
        End Function
        Public Shared Function BFM() As String
            Return String.Empty
        End Function
        Public Shared Function BFN() As String
            Return String.Empty
        End Function
        Public Shared Function BFO() As String
            Return String.Empty
        End Function
        Public Shared Function BFP() As String
            Return String.Empty
        End Function
        Public Shared Function BFQ() As String
            Return String.Empty
        End Function
        Public Shared Function BFR() As String
            Return String.Empty
        End Function
        Public Shared Function BFS() As String
            Return String.Empty
        End Function
        Public Shared Function BFT() As String
            Return String.Empty
        End Function
        Public Shared Function BFU() As String
            Return String.Empty
        End Function
        Public Shared Function BFV() As String
            Return String.Empty
        End Function
        Public Shared Function BFW() As String
            Return String.Empty
        End Function
        Public Shared Function BFX() As String
            Return String.Empty
        End Function
        Public Shared Function BFY() As String
            Return String.Empty
        End Function
        Public Shared Function BFZ() As String
            Return String.Empty
        End Function
        Public Shared Function bG() As String
            Return String.Empty
        End Function
        Public Shared Function BGA() As String
            Return String.Empty
        End Function
        Public Shared Function BGB() As String
            Return String.Empty
        End Function
        Public Shared Function BGC() As String
            Return String.Empty
        End Function
        Public Shared Function BGD() As String
            Return String.Empty
        End Function
        Public Shared Function BGE() As String
            Return String.Empty
        End Function
        Public Shared Function BGF() As String
            Return String.Empty
        End Function
        Public Shared Function BGG() As String
            Return String.Empty
        End Function
        Public Shared Function BGH() As String
            Return String.Empty
        End Function
        Public Shared Function BGI() As String
            Return String.Empty
        End Function
        Public Shared Function BGJ() As String
            Return String.Empty
        End Function
        Public Shared Function BGK() As String
            Return String.Empty
        End Function
        Public Shared Function BGL() As String
            Return String.Empty
        End Function
        Public Shared Function BGM() As String
            Return String.Empty
        End Function
        Public Shared Function BGN() As String
            Return String.Empty
        End Function
        Public Shared Function BGO() As String
            Return String.Empty
        End Function
        Public Shared Function BGP() As String
            Return String.Empty
        End Function
        Public Shared Function BGQ() As String
            Return String.Empty
        End Function
        Public Shared Function BGR() As String
            Return String.Empty
        End Function
        Public Shared Function BGS() As String
            Return String.Empty
        End Function
        Public Shared Function BGT() As String
            Return String.Empty
        End Function
        Public Shared Function BGU() As String
            Return String.Empty
        End Function
        Public Shared Function BGV() As String
            Return String.Empty
        End Function
        Public Shared Function BGW() As String
            Return String.Empty
        End Function
        Public Shared Function BGX() As String
            Return String.Empty
        End Function
        Public Shared Function BGY() As String
            Return String.Empty
        End Function
        Public Shared Function BGZ() As String
            Return String.Empty
        End Function
        Public Shared Function bH() As String
            Return String.Empty
        End Function
        Public Shared Function Bi() As String
            Return String.Empty
        End Function
        Public Shared Function bJ() As String
            Return String.Empty
        End Function
        Public Shared Function Bk() As String
            Return String.Empty
        End Function
        Public Shared Function Bl() As String
            Return String.Empty
        End Function
        Public Shared Function Bm() As String
            Return String.Empty
        End Function
        Public Shared Function BN() As String
            Return String.Empty
        End Function
        Public Shared Function BO() As String
            Return String.Empty
        End Function
        Public Shared Function bp() As String
            Return String.Empty
        End Function
        Public Shared Function bQ() As String
            Return String.Empty
        End Function
        Public Shared Function BR() As String
            Return String.Empty
        End Function
        Public Shared Function bt() As String
            Return String.Empty
        End Function
        Public Shared Function bu() As String
            Return String.Empty
        End Function
        Public Shared Function BV() As String
            Return String.Empty
        End Function
        Public Shared Function Bw() As String
            Return String.Empty
        End Function
        Public Shared Function BX() As String
            Return String.Empty
        End Function
        Public Shared Function BY() As String
            Return String.Empty
        End Function
        Public Shared Function Bz() As String
            Return String.Empty
        End Function
        Public Shared Function Cb() As String
            Return String.Empty
        End Function
        Public Shared Function Cc() As String
            Return String.Empty
        End Function
        Public Shared Function CD() As String
            Return String.Empty
        End Function
        Public Shared Function ce() As String
            Return String.Empty
        End Function
        Public Shared Function CF() As String
            Return String.Empty
        End Function
        Public Shared Function CG() As String
            Return String.Empty
        End Function
        Public Shared Function CH() As String
            Return String.Empty
        End Function
        Public Shared Function CI() As String
            Return String.Empty
        End Function
        Public Shared Function ck() As String
            Return String.Empty
        End Function
        Public Shared Function cm() As String
            Return String.Empty
        End Function
        Public Shared Function cN() As String
            Return String.Empty
        End Function
        Public Shared Function cp() As String
            Return String.Empty
        End Function
        Public Shared Function cQ() As String
            Return String.Empty
        End Function
        Public Shared Function CR() As String
            Return String.Empty
        End Function
        Public Shared Function cW() As String
            Return String.Empty
        End Function
        Public Shared Function cy() As String
            Return String.Empty
        End Function
        Public Shared Function dA() As String
            Return String.Empty
        End Function
        Public Shared Function dB() As String
            Return String.Empty
        End Function
        Public Shared Function dE() As String
            Return String.Empty
        End Function
        Public Shared Function dF() As String
            Return String.Empty
        End Function
        Public Shared Function dG() As String
            Return String.Empty
        End Function
        Public Shared Function dH() As String
            Return String.Empty
        End Function
        Public Shared Function dI() As String
            Return String.Empty
        End Function
        Public Shared Function dJ() As String
            Return String.Empty
        End Function
        Public Shared Function DP() As String
            Return String.Empty
        End Function
        Public Shared Function Du() As String
            Return String.Empty
        End Function
        Public Shared Function dy() As String
            Return String.Empty
        End Function
        Public Shared Function Eb() As String
            Return String.Empty
        End Function
        Public Shared Function Ec() As String
            Return String.Empty
        End Function
        Public Shared Function ED() As String
            Return String.Empty
        End Function
        Public Shared Function eE() As String
            Return String.Empty
        End Function
        Public Shared Function eF() As String
            Return String.Empty
        End Function
        Public Shared Function eG() As String
            Return String.Empty
        End Function
        Public Shared Function eH() As String
            Return String.Empty
        End Function
        Public Shared Function EI() As String
            Return String.Empty
        End Function
        Public Shared Function EJ() As String
            Return String.Empty
        End Function
        Public Shared Function ek() As String
            Return String.Empty
        End Function
        Public Shared Function eL() As String
            Return String.Empty
        End Function
        Public Shared Function Em() As String
            Return String.Empty
        End Function
        Public Shared Function En() As String
            Return String.Empty
        End Function
        Public Shared Function eO() As String
            Return String.Empty
        End Function
        Public Shared Function Ep() As String
            Return String.Empty
        End Function
        Public Shared Function eq() As String
            Return String.Empty
        End Function
        Public Shared Function ER() As String
            Return String.Empty
        End Function
        Public Shared Function ES() As String
            Return String.Empty
        End Function
        Public Shared Function eT() As String
            Return String.Empty
        End Function
        Public Shared Function eu() As String
            Return String.Empty
        End Function
        Public Shared Function Ew() As String
            Return String.Empty
        End Function
        Public Shared Function EX() As String
            Return String.Empty
        End Function
        Public Shared Function fC() As String
            Return String.Empty
        End Function
        Public Shared Function Fe() As String
            Return String.Empty
        End Function
        Public Shared Function Ff() As String
            Return String.Empty
        End Function
        Public Shared Function fk() As String
            Return String.Empty
        End Function
        Public Shared Function fL() As String
            Return String.Empty
        End Function
        Public Shared Function fM() As String
            Return String.Empty
        End Function
        Public Shared Function fN() As String
            Return String.Empty
        End Function
        Public Shared Function fO() As String
            Return String.Empty
        End Function
        Public Shared Function fP() As String
            Return String.Empty
        End Function
        Public Shared Function fQ() As String
            Return String.Empty
        End Function
        Public Shared Function fR() As String
            Return String.Empty
        End Function
        Public Shared Function fS() As String
            Return String.Empty
        End Function
        Public Shared Function fT() As String
            Return String.Empty
        End Function
        Public Shared Function fU() As String
            Return String.Empty
        End Function
        Public Shared Function fV() As String
            Return String.Empty
        End Function
        Public Shared Function fW() As String
            Return String.Empty
        End Function
        Public Shared Function fX() As String
            Return String.Empty
        End Function
        Public Shared Function fY() As String
            Return String.Empty
        End Function
        Public Shared Function fz() As String
            Return String.Empty
        End Function
        Public Shared Function GA() As String
            Return String.Empty
        End Function
        Public Shared Function gB() As String
            Return String.Empty
        End Function
        Public Shared Function GC() As String
            Return String.Empty
        End Function
        Public Shared Function GD() As String
            Return String.Empty
        End Function
        Public Shared Function GE() As String
            Return String.Empty
        End Function
        Public Shared Function GF() As String
            Return String.Empty
        End Function
        Public Shared Function GG() As String
            Return String.Empty
        End Function
        Public Shared Function GH() As String
            Return String.Empty
        End Function
        Public Shared Function GI() As String
            Return String.Empty
        End Function
        Public Shared Function GJ() As String
            Return String.Empty
        End Function
        Public Shared Function GK() As String
            Return String.Empty
        End Function
        Public Shared Function GL() As String
            Return String.Empty
        End Function
        Public Shared Function GM() As String
            Return String.Empty
        End Function
        Public Shared Function Gn() As String
            Return String.Empty
        End Function
        Public Shared Function [GO]() As String
            Return String.Empty
        End Function
        Public Shared Function GP() As String
            Return String.Empty
        End Function
        Public Shared Function GQ() As String
            Return String.Empty
        End Function
        Public Shared Function GR() As String
            Return String.Empty
        End Function
        Public Shared Function GS() As String
            Return String.Empty
        End Function
        Public Shared Function GT() As String
            Return String.Empty
        End Function
        Public Shared Function GU() As String
            Return String.Empty
        End Function
        Public Shared Function GV() As String
            Return String.Empty
        End Function
        Public Shared Function GW() As String
            Return String.Empty
        End Function
        Public Shared Function GX() As String
            Return String.Empty
        End Function
        Public Shared Function GY() As String
            Return String.Empty
        End Function
        Public Shared Function GZ() As String
            Return String.Empty
        End Function
        Public Shared Function HC() As String
            Return String.Empty
        End Function
        Public Shared Function HF() As String
            Return String.Empty
        End Function
        Public Shared Function HG() As String
            Return String.Empty
        End Function
        Public Shared Function Hh() As String
            Return String.Empty
        End Function
        Public Shared Function HI() As String
            Return String.Empty
        End Function
        Public Shared Function HJ() As String
            Return String.Empty
        End Function
        Public Shared Function HK() As String
            Return String.Empty
        End Function
        Public Shared Function HL() As String
            Return String.Empty
        End Function
        Public Shared Function HM() As String
            Return String.Empty
        End Function
        Public Shared Function HN() As String
            Return String.Empty
        End Function
        Public Shared Function HO() As String
            Return String.Empty
        End Function
        Public Shared Function HP() As String
            Return String.Empty
        End Function
        Public Shared Function HQ() As String
            Return String.Empty
        End Function
        Public Shared Function HR() As String
            Return String.Empty
        End Function
        Public Shared Function HS() As String
            Return String.Empty
        End Function
        Public Shared Function HU() As String
            Return String.Empty
        End Function
        Public Shared Function hv() As String
            Return String.Empty
        End Function
        Public Shared Function IA() As String
            Return String.Empty
        End Function
        Public Shared Function iB() As String
            Return String.Empty
        End Function
        Public Shared Function IC() As String
            Return String.Empty
        End Function
        Public Shared Function iD() As String
            Return String.Empty
        End Function
        Public Shared Function iE() As String
            Return String.Empty
        End Function
        Public Shared Function [If]() As String
            Return String.Empty
        End Function
        Public Shared Function iG() As String
            Return String.Empty
        End Function
        Public Shared Function iH() As String
            Return String.Empty
        End Function
        Public Shared Function iK() As String
            Return String.Empty
        End Function
        Public Shared Function iO() As String
            Return String.Empty
        End Function
        Public Shared Function iP() As String
            Return String.Empty
        End Function
        Public Shared Function iQ() As String
            Return String.Empty
        End Function
        Public Shared Function iR() As String
            Return String.Empty
        End Function
        Public Shared Function [iS]() As String
            Return String.Empty
        End Function
        Public Shared Function it() As String
            Return String.Empty
        End Function
        Public Shared Function iU() As String
            Return String.Empty
        End Function
        Public Shared Function iV() As String
            Return String.Empty
        End Function
        Public Shared Function Iw() As String
            Return String.Empty
        End Function
        Public Shared Function Iz() As String
            Return String.Empty
        End Function
        Public Shared Function jA() As String
            Return String.Empty
        End Function
        Public Shared Function jb() As String
            Return String.Empty
        End Function
        Public Shared Function JC() As String
            Return String.Empty
        End Function
        Public Shared Function Jj() As String
            Return String.Empty
        End Function
        Public Shared Function JK() As String
            Return String.Empty
        End Function
        Public Shared Function JL() As String
            Return String.Empty
        End Function
        Public Shared Function Js() As String
            Return String.Empty
        End Function
        Public Shared Function JT() As String
            Return String.Empty
        End Function
        Public Shared Function JU() As String
            Return String.Empty
        End Function
        Public Shared Function Jv() As String
            Return String.Empty
        End Function
        Public Shared Function JW() As String
            Return String.Empty
        End Function
        Public Shared Function JX() As String
            Return String.Empty
        End Function
        Public Shared Function jy() As String
            Return String.Empty
        End Function
        Public Shared Function kb() As String
            Return String.Empty
        End Function
        Public Shared Function kC() As String
            Return String.Empty
        End Function
        Public Shared Function Kh() As String
            Return String.Empty
        End Function
        Public Shared Function KI() As String
            Return String.Empty
        End Function
        Public Shared Function kl() As String
            Return String.Empty
        End Function
        Public Shared Function kM() As String
            Return String.Empty
        End Function
        Public Shared Function kN() As String
            Return String.Empty
        End Function
        Public Shared Function kO() As String
            Return String.Empty
        End Function
        Public Shared Function kP() As String
            Return String.Empty
        End Function
        Public Shared Function kQ() As String
            Return String.Empty
        End Function
        Public Shared Function kR() As String
            Return String.Empty
        End Function
        Public Shared Function kS() As String
            Return String.Empty
        End Function
        Public Shared Function kW() As String
            Return String.Empty
        End Function
        Public Shared Function kx() As String
            Return String.Empty
        End Function
        Public Shared Function kY() As String
            Return String.Empty
        End Function
        Public Shared Function lB() As String
            Return String.Empty
        End Function
        Public Shared Function ld() As String
            Return String.Empty
        End Function
        Public Shared Function lE() As String
            Return String.Empty
        End Function
        Public Shared Function Lf() As String
            Return String.Empty
        End Function
        Public Shared Function LG() As String
            Return String.Empty
        End Function
        Public Shared Function LH() As String
            Return String.Empty
        End Function
        Public Shared Function LI() As String
            Return String.Empty
        End Function
        Public Shared Function LJ() As String
            Return String.Empty
        End Function
        Public Shared Function lK() As String
            Return String.Empty
        End Function
        Public Shared Function lL() As String
            Return String.Empty
        End Function
        Public Shared Function lM() As String
            Return String.Empty
        End Function
        Public Shared Function lN() As String
            Return String.Empty
        End Function
        Public Shared Function LW() As String
            Return String.Empty
        End Function
        Public Shared Function lZ() As String
            Return String.Empty
        End Function
        Public Shared Function mA() As String
            Return String.Empty
        End Function
        Public Shared Function mm() As String
            Return String.Empty
        End Function
        Public Shared Function MO() As String
            Return String.Empty
        End Function
        Public Shared Function Mt() As String
            Return String.Empty
        End Function
        Public Shared Function mU() As String
            Return String.Empty
        End Function
        Public Shared Function mV() As String
            Return String.Empty
        End Function
        Public Shared Function MW() As String
            Return String.Empty
        End Function
        Public Shared Function mX() As String
            Return String.Empty
        End Function
        Public Shared Function [mY]() As String
            Return String.Empty
        End Function
        Public Shared Function mZ() As String
            Return String.Empty
        End Function
        Public Shared Function NA() As String
            Return String.Empty
        End Function
        Public Shared Function NB() As String
            Return String.Empty
        End Function
        Public Shared Function NC() As String
            Return String.Empty
        End Function
        Public Shared Function nD() As String
            Return String.Empty
        End Function
        Public Shared Function nE() As String
            Return String.Empty
        End Function
        Public Shared Function nF() As String
            Return String.Empty
        End Function
        Public Shared Function NG() As String
            Return String.Empty
        End Function
        Public Shared Function nH() As String
            Return String.Empty
        End Function
        Public Shared Function Nk() As String
            Return String.Empty
        End Function
        Public Shared Function NS() As String
            Return String.Empty
        End Function
        Public Shared Function Nt() As String
            Return String.Empty
        End Function
        Public Shared Function NU() As String
            Return String.Empty
        End Function
        Public Shared Function NV() As String
            Return String.Empty
        End Function
        Public Shared Function NW() As String
            Return String.Empty
        End Function
        Public Shared Function NX() As String
            Return String.Empty
        End Function
        Public Shared Function NY() As String
            Return String.Empty
        End Function
        Public Shared Function NZ() As String
            Return String.Empty
        End Function
        Public Shared Function qu() As String
            Return String.Empty
        End Function
        Public Shared Function qV() As String
            Return String.Empty
        End Function
        Public Shared Function rl() As String
            Return String.Empty
        End Function
        Public Shared Function rt() As String
            Return String.Empty
        End Function
        Public Shared Function rx() As String
            Return String.Empty
        End Function
        Public Shared Function SC() As String
            Return String.Empty
        End Function
        Public Shared Function sd() As String
            Return String.Empty
        End Function
        Public Shared Function sE() As String
            Return String.Empty
        End Function
        Public Shared Function sF() As String
            Return String.Empty
        End Function
        Public Shared Function sG() As String
            Return String.Empty
        End Function
        Public Shared Function sH() As String
            Return String.Empty
        End Function
        Public Shared Function sI() As String
            Return String.Empty
        End Function
        Public Shared Function sJ() As String
            Return String.Empty
        End Function
        Public Shared Function sK() As String
            Return String.Empty
        End Function
        Public Shared Function sL() As String
            Return String.Empty
        End Function
        Public Shared Function sM() As String
            Return String.Empty
        End Function
        Public Shared Function sN() As String
            Return String.Empty
        End Function
        Public Shared Function So() As String
            Return String.Empty
        End Function
        Public Shared Function Sp() As String
            Return String.Empty
        End Function
        Public Shared Function SQ() As String
            Return String.Empty
        End Function
        Public Shared Function SR() As String
            Return String.Empty
        End Function
        Public Shared Function Ss() As String
            Return String.Empty
        End Function
        Public Shared Function ST() As String
            Return String.Empty
        End Function
        Public Shared Function sU() As String
            Return String.Empty
        End Function
        Public Shared Function SV() As String
            Return String.Empty
        End Function
        Public Shared Function sW() As String
            Return String.Empty
        End Function
        Public Shared Function sX() As String
            Return String.Empty
        End Function
        Public Shared Function sY() As String
            Return String.Empty
        End Function
        Public Shared Function sZ() As String
            Return String.Empty
        End Function
        Public Shared Function tA() As String
            Return String.Empty
        End Function
        Public Shared Function tB() As String
            Return String.Empty
        End Function
        Public Shared Function tC() As String
            Return String.Empty
        End Function
        Public Shared Function tD() As String
            Return String.Empty
        End Function
        Public Shared Function tE() As String
            Return String.Empty
        End Function
        Public Shared Function tF() As String
            Return String.Empty
        End Function
        Public Shared Function tG() As String
            Return String.Empty
        End Function
        Public Shared Function tH() As String
            Return String.Empty
        End Function
        Public Shared Function tI() As String
            Return String.Empty
        End Function
        Public Shared Function tJ() As String
            Return String.Empty
        End Function
        Public Shared Function tK() As String
            Return String.Empty
        End Function
        Public Shared Function tL() As String
            Return String.Empty
        End Function
        Public Shared Function tM() As String
            Return String.Empty
        End Function
        Public Shared Function Tn() As String
            Return String.Empty
        End Function
        Public Shared Function [tO]() As String
            Return String.Empty
        End Function
        Public Shared Function tP() As String
            Return String.Empty
        End Function
        Public Shared Function tQ() As String
            Return String.Empty
        End Function
        Public Shared Function tR() As String
            Return String.Empty
        End Function
        Public Shared Function tS() As String
            Return String.Empty
        End Function
        Public Shared Function tT() As String
            Return String.Empty
        End Function
        Public Shared Function tU() As String
            Return String.Empty
        End Function
        Public Shared Function TV() As String
            Return String.Empty
        End Function
        Public Shared Function TW() As String
            Return String.Empty
        End Function
        Public Shared Function TX() As String
            Return String.Empty
        End Function
        Public Shared Function TY() As String
            Return String.Empty
        End Function
        Public Shared Function TZ() As String
            Return String.Empty
        End Function
        Public Shared Function UA() As String
            Return String.Empty
        End Function
        Public Shared Function UB() As String
            Return String.Empty
        End Function
        Public Shared Function UC() As String
            Return String.Empty
        End Function
        Public Shared Function UD() As String
            Return String.Empty
        End Function
        Public Shared Function UE() As String
            Return String.Empty
        End Function
        Public Shared Function UF() As String
            Return String.Empty
        End Function
        Public Shared Function UG() As String
            Return String.Empty
        End Function
        Public Shared Function UH() As String
            Return String.Empty
        End Function
        Public Shared Function UI() As String
            Return String.Empty
        End Function
        Public Shared Function UJ() As String
            Return String.Empty
        End Function
        Public Shared Function UK() As String
            Return String.Empty
        End Function
        Public Shared Function UL() As String
            Return String.Empty
        End Function
        Public Shared Function UM() As String
            Return String.Empty
        End Function
        Public Shared Function UN() As String
            Return String.Empty
        End Function
        Public Shared Function UO() As String
            Return String.Empty
        End Function
        Public Shared Function UP() As String
            Return String.Empty
        End Function
        Public Shared Function UQ() As String
            Return String.Empty
        End Function
        Public Shared Function UR() As String
            Return String.Empty
        End Function
        Public Shared Function US() As String
            Return String.Empty
        End Function
        Public Shared Function UT() As String
            Return String.Empty
        End Function
        Public Shared Function UU() As String
            Return String.Empty
        End Function
        Public Shared Function UV() As String
            Return String.Empty
        End Function
        Public Shared Function UW() As String
            Return String.Empty
        End Function
        Public Shared Function UX() As String
            Return String.Empty
        End Function
        Public Shared Function UY() As String
            Return String.Empty
        End Function
        Public Shared Function UZ() As String
            Return String.Empty
        End Function
        Public Shared Function VU() As String
            Return String.Empty
        End Function
        Public Shared Function vy() As String
            Return String.Empty
        End Function
        Public Shared Function W() As String
            Return String.Empty
        End Function
        Public Shared Function WQ() As String
            Return String.Empty
        End Function
        Public Shared Function x() As String
            Return String.Empty
        End Function
        Public Shared Function xA() As String
            Return String.Empty
        End Function
        Public Shared Function xB() As String
            Return String.Empty
        End Function
        Public Shared Function Xc() As String
            Return String.Empty
        End Function
        Public Shared Function XD() As String
            Return String.Empty
        End Function
        Public Shared Function XE() As String
            Return String.Empty
        End Function
        Public Shared Function XF() As String
            Return String.Empty
        End Function
        Public Shared Function XG() As String
            Return String.Empty
        End Function
        Public Shared Function XH() As String
            Return String.Empty
        End Function
        Public Shared Function XI() As String
            Return String.Empty
        End Function
        Public Shared Function XJ() As String
            Return String.Empty
        End Function
        Public Shared Function XK() As String
            Return String.Empty
        End Function
        Public Shared Function XL() As String
            Return String.Empty
        End Function
        Public Shared Function XM() As String
            Return String.Empty
        End Function
        Public Shared Function XN() As String
            Return String.Empty
        End Function
        Public Shared Function XO() As String
            Return String.Empty
        End Function
        Public Shared Function XP() As String
            Return String.Empty
        End Function
        Public Shared Function XQ() As String
            Return String.Empty
        End Function
        Public Shared Function XR() As String
            Return String.Empty
        End Function
        Public Shared Function XS() As String
            Return String.Empty
        End Function
        Public Shared Function XT() As String
            Return String.Empty
        End Function
        Public Shared Function XU() As String
            Return String.Empty
        End Function
        Public Shared Function XV() As String
            Return String.Empty
        End Function
        Public Shared Function XW() As String
            Return String.Empty
        End Function
        Public Shared Function XX() As String
            Return String.Empty
        End Function
        Public Shared Function XY() As String
            Return String.Empty
        End Function
        Public Shared Function XZ() As String
            Return String.Empty
        End Function
        Public Shared Function YA() As String
            Return String.Empty
        End Function
        Public Shared Function YB() As String
            Return String.Empty
        End Function
        Public Shared Function YC() As String
            Return String.Empty
        End Function
        Public Shared Function YD() As String
            Return String.Empty
        End Function
        Public Shared Function YE() As String
            Return String.Empty
        End Function
        Public Shared Function YF() As String
            Return String.Empty
        End Function
        Public Shared Function YG() As String
            Return String.Empty
        End Function
        Public Shared Function YH() As String
            Return String.Empty
        End Function
        Public Shared Function YI() As String
            Return String.Empty
        End Function
        Public Shared Function YJ() As String
            Return String.Empty
        End Function
        Public Shared Function YK() As String
            Return String.Empty
        End Function
        Public Shared Function YL() As String
            Return String.Empty
        End Function
        Public Shared Function YM() As String
            Return String.Empty
        End Function
        Public Shared Function z() As String
            Return String.Empty
        End Function
        Public Shared Function zL() As String
            Return String.Empty
        End Function
    End Class
End Namespace

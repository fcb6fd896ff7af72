' Stand-in for a table of hidden strings (ta.tf, also read as tf under Imports ta): the code reads its text from this table, which no
' file of the project holds. This stand-in holds no text: every member returns String.Empty
' (see README). A job that needs one of these strings stops there.
Namespace Global.ta
    Public Class tf
        Public Shared Function A() As String
            Return String.Empty
        End Function
        Public Shared Function aA() As String
            Return String.Empty
        End Function
        Public Shared Function aB() As String
            Return String.Empty
        End Function
        Public Shared Function aC() As String
            Return String.Empty
        End Function
        Public Shared Function aD() As String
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
        Public Shared Function aH() As String
            Return String.Empty
        End Function
        Public Shared Function aI() As String
            Return String.Empty
        End Function
        Public Shared Function aJ() As String
            Return String.Empty
        End Function
        Public Shared Function aP() As String
            Return String.Empty
        End Function
        Public Shared Function [as]() As String
            Return String.Empty
        End Function
        Public Shared Function aw() As String
            Return String.Empty
        End Function
        Public Shared Function ax() As String
            Return String.Empty
        End Function
        Public Shared Function Ba() As String
            Return String.Empty
        End Function
        Public Shared Function Bd() As String
            Return String.Empty
        End Function
        Public Shared Function bE() As String
            Return String.Empty
        End Function
        Public Shared Function BH() As String
            Return String.Empty
        End Function
        Public Shared Function BS() As String
            Return String.Empty
        End Function
        Public Shared Function c() As String
            Return String.Empty
        End Function
        Public Shared Function cC() As String
            Return String.Empty
        End Function
        Public Shared Function Ce() As String
            Return String.Empty
        End Function
        Public Shared Function cf() As String
            Return String.Empty
        End Function
        Public Shared Function Cg() As String
            Return String.Empty
        End Function
        Public Shared Function CK() As String
            Return String.Empty
        End Function
        Public Shared Function Cl() As String
            Return String.Empty
        End Function
        Public Shared Function CT() As String
            Return String.Empty
        End Function
        Public Shared Function cz() As String
            Return String.Empty
        End Function
        Public Shared Function D() As String
            Return String.Empty
        End Function
        Public Shared Function dB() As String
            Return String.Empty
        End Function
        Public Shared Function dC() As String
            Return String.Empty
        End Function
        Public Shared Function DE() As String
            Return String.Empty
        End Function
        Public Shared Function Df() As String
            Return String.Empty
        End Function
        Public Shared Function Dg() As String
            Return String.Empty
        End Function
        Public Shared Function DH() As String
            Return String.Empty
        End Function
        Public Shared Function DI() As String
            Return String.Empty
        End Function
        Public Shared Function DJ() As String
            Return String.Empty
        End Function
        Public Shared Function DK() As String
            Return String.Empty
        End Function
        Public Shared Function DL() As String
            Return String.Empty
        End Function
        Public Shared Function dM() As String
            Return String.Empty
        End Function
        Public Shared Function Dn() As String
            Return String.Empty
        End Function
        Public Shared Function [dO]() As String
            Return String.Empty
        End Function
        Public Shared Function Dp() As String
            Return String.Empty
        End Function
        Public Shared Function DQ() As String
            Return String.Empty
        End Function
        Public Shared Function DR() As String
            Return String.Empty
        End Function
        Public Shared Function Ds() As String
            Return String.Empty
        End Function
        Public Shared Function dT() As String
            Return String.Empty
        End Function
        Public Shared Function dU() As String
            Return String.Empty
        End Function
        Public Shared Function dV() As String
            Return String.Empty
        End Function
        Public Shared Function dW() As String
            Return String.Empty
        End Function
        Public Shared Function dX() As String
            Return String.Empty
        End Function
        Public Shared Function dY() As String
            Return String.Empty
        End Function
        Public Shared Function dZ() As String
            Return String.Empty
        End Function
        Public Shared Function E() As String
            Return String.Empty
        End Function
        Public Shared Function EA() As String
            Return String.Empty
        End Function
        Public Shared Function EB() As String
            Return String.Empty
        End Function
        Public Shared Function EC() As String
            Return String.Empty
        End Function
        Public Shared Function ED() As String
            Return String.Empty
        End Function
        Public Shared Function EE() As String
            Return String.Empty
        End Function
        Public Shared Function EF() As String
            Return String.Empty
        End Function
        Public Shared Function EG() As String
            Return String.Empty
        End Function
        Public Shared Function EH() As String
            Return String.Empty
        End Function
        Public Shared Function EI() As String
            Return String.Empty
        End Function
        Public Shared Function EJ() As String
            Return String.Empty
        End Function
        Public Shared Function EK() As String
            Return String.Empty
        End Function
        Public Shared Function EL() As String
            Return String.Empty
        End Function
        Public Shared Function EM() As String
            Return String.Empty
        End Function
        Public Shared Function EN() As String
            Return String.Empty
        End Function
        Public Shared Function eR() As String
            Return String.Empty
        End Function
        Public Shared Function eT() As String
            Return String.Empty
        End Function
        Public Shared Function F() As String
            Return String.Empty
        End Function
        Public Shared Function Fa() As String
            Return String.Empty
        End Function
        Public Shared Function FB() As String
            Return String.Empty
        End Function
        Public Shared Function FC() As String
            Return String.Empty
        End Function
        Public Shared Function fD() As String
            Return String.Empty
        End Function
        Public Shared Function fE() As String
            Return String.Empty
        End Function
        Public Shared Function fi() As String
            Return String.Empty
        End Function
        Public Shared Function FJ() As String
            Return String.Empty
        End Function
        Public Shared Function Fs() As String
            Return String.Empty
        End Function
        Public Shared Function g() As String
            Return String.Empty
        End Function
        Public Shared Function GI() As String
            Return String.Empty
        End Function
        Public Shared Function Gl() As String
            Return String.Empty
        End Function
        Public Shared Function GQ() As String
            Return String.Empty
        End Function
        Public Shared Function GU() As String
            Return String.Empty
        End Function
        Public Shared Function h() As String
            Return String.Empty
        End Function
        Public Shared Function hB() As String
            Return String.Empty
        End Function
        Public Shared Function hC() As String
            Return String.Empty
        End Function
        Public Shared Function Hm() As String
            Return String.Empty
        End Function
        Public Shared Function hS() As String
            Return String.Empty
        End Function
        Public Shared Function hU() As String
            Return String.Empty
        End Function
        Public Shared Function hX() As String
            Return String.Empty
        End Function
        Public Shared Function I() As String
            Return String.Empty
        End Function
        Public Shared Function iH() As String
            Return String.Empty
        End Function
        Public Shared Function Io() As String
            Return String.Empty
        End Function
        Public Shared Function iP() As String
            Return String.Empty
        End Function
        Public Shared Function ix() As String
            Return String.Empty
        End Function
        Public Shared Function J() As String
            Return String.Empty
        End Function
        Public Shared Function jA() As String
            Return String.Empty
        End Function
        Public Shared Function jE() As String
            Return String.Empty
        End Function
        Public Shared Function Jk() As String
            Return String.Empty
        End Function
        Public Shared Function JS() As String
            Return String.Empty
        End Function
        Public Shared Function jV() As String
            Return String.Empty
        End Function
        Public Shared Function jW() As String
            Return String.Empty
        End Function
        Public Shared Function jX() As String
            Return String.Empty
        End Function
        Public Shared Function Jy() As String
            Return String.Empty
        End Function
        Public Shared Function jZ() As String
            Return String.Empty
        End Function
        Public Shared Function K() As String
            Return String.Empty
        End Function
        Public Shared Function KA() As String
            Return String.Empty
        End Function
        Public Shared Function KB() As String
            Return String.Empty
        End Function
        Public Shared Function KC() As String
            Return String.Empty
        End Function
        Public Shared Function KD() As String
            Return String.Empty
        End Function
        Public Shared Function KE() As String
            Return String.Empty
        End Function
        Public Shared Function KF() As String
            Return String.Empty
        End Function
        Public Shared Function KG() As String
            Return String.Empty
        End Function
        Public Shared Function KH() As String
            Return String.Empty
        End Function
        Public Shared Function KI() As String
            Return String.Empty
        End Function
        Public Shared Function KJ() As String
            Return String.Empty
        End Function
        Public Shared Function KK() As String
            Return String.Empty
        End Function
        Public Shared Function KL() As String
            Return String.Empty
        End Function
        Public Shared Function KM() As String
            Return String.Empty
        End Function
        Public Shared Function KN() As String
            Return String.Empty
        End Function
        Public Shared Function KO() As String
            Return String.Empty
        End Function
        Public Shared Function KP() As String
            Return String.Empty
        End Function
        Public Shared Function KQ() As String
            Return String.Empty
        End Function
        Public Shared Function KR() As String
            Return String.Empty
        End Function
        Public Shared Function KS() As String
            Return String.Empty
        End Function
        Public Shared Function KT() As String
            Return String.Empty
        End Function
        Public Shared Function KU() As String
            Return String.Empty
        End Function
        Public Shared Function KV() As String
            Return String.Empty
        End Function
        Public Shared Function KW() As String
            Return String.Empty
        End Function
        Public Shared Function KX() As String
            Return String.Empty
        End Function
        Public Shared Function KY() As String
            Return String.Empty
        End Function
        Public Shared Function KZ() As String
            Return String.Empty
        End Function
        Public Shared Function L() As String
            Return String.Empty
        End Function
        Public Shared Function LA() As String
            Return String.Empty
        End Function
        Public Shared Function LB() As String
            Return String.Empty
        End Function
        Public Shared Function LC() As String
            Return String.Empty
        End Function
        Public Shared Function LD() As String
            Return String.Empty
        End Function
        Public Shared Function LE() As String
            Return String.Empty
        End Function
        Public Shared Function LF() As String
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
        Public Shared Function LK() As String
            Return String.Empty
        End Function
        Public Shared Function LL() As String
            Return String.Empty
        End Function
        Public Shared Function LM() As String
            Return String.Empty
        End Function
        Public Shared Function LN() As String
            Return String.Empty
        End Function
        Public Shared Function LO() As String
            Return String.Empty
        End Function
        Public Shared Function LP() As String
            Return String.Empty
        End Function
        Public Shared Function LQ() As String
            Return String.Empty
        End Function
        Public Shared Function LR() As String
            Return String.Empty
        End Function
        Public Shared Function LS() As String
            Return String.Empty
        End Function
        Public Shared Function LT() As String
            Return String.Empty
        End Function
        Public Shared Function LU() As String
            Return String.Empty
        End Function
        Public Shared Function LV() As String
            Return String.Empty
        End Function
        Public Shared Function LW() As String
            Return String.Empty
        End Function
        Public Shared Function LX() As String
            Return String.Empty
        End Function
        Public Shared Function LY() As String
            Return String.Empty
        End Function
        Public Shared Function LZ() As String
            Return String.Empty
        End Function
        Public Shared Function M() As String
            Return String.Empty
        End Function
        Public Shared Function mA() As String
            Return String.Empty
        End Function
        Public Shared Function mB() As String
            Return String.Empty
        End Function
        Public Shared Function mC() As String
            Return String.Empty
        End Function
        Public Shared Function mD() As String
            Return String.Empty
        End Function
        Public Shared Function [mE]() As String
            Return String.Empty
        End Function
        Public Shared Function Mf() As String
            Return String.Empty
        End Function
        Public Shared Function mG() As String
            Return String.Empty
        End Function
        Public Shared Function MH() As String
            Return String.Empty
        End Function
        Public Shared Function mI() As String
            Return String.Empty
        End Function
        Public Shared Function mJ() As String
            Return String.Empty
        End Function
        Public Shared Function mK() As String
            Return String.Empty
        End Function
        Public Shared Function mL() As String
            Return String.Empty
        End Function
        Public Shared Function Mm() As String
            Return String.Empty
        End Function
        Public Shared Function MN() As String
            Return String.Empty
        End Function
        Public Shared Function MO() As String
            Return String.Empty
        End Function
        Public Shared Function MP() As String
            Return String.Empty
        End Function
        Public Shared Function MQ() As String
            Return String.Empty
        End Function
        Public Shared Function MR() As String
            Return String.Empty
        End Function
        Public Shared Function MS() As String
            Return String.Empty
        End Function
        Public Shared Function MT() As String
            Return String.Empty
        End Function
        Public Shared Function MU() As String
            Return String.Empty
        End Function
        Public Shared Function MV() As String
            Return String.Empty
        End Function
        Public Shared Function MW() As String
            Return String.Empty
        End Function
        Public Shared Function MX() As String
            Return String.Empty
        End Function
        Public Shared Function MY() As String
            Return String.Empty
        End Function
        Public Shared Function MZ() As String
            Return String.Empty
        End Function
        Public Shared Function N() As String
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
        Public Shared Function ND() As String
            Return String.Empty
        End Function
        Public Shared Function NE() As String
            Return String.Empty
        End Function
        Public Shared Function NF() As String
            Return String.Empty
        End Function
        Public Shared Function NG() As String
            Return String.Empty
        End Function
        Public Shared Function NH() As String
            Return String.Empty
        End Function
        Public Shared Function NI() As String
            Return String.Empty
        End Function
        Public Shared Function NJ() As String
            Return String.Empty
        End Function
        Public Shared Function NK() As String
            Return String.Empty
        End Function
        Public Shared Function NL() As String
            Return String.Empty
        End Function
        Public Shared Function NM() As String
            Return String.Empty
        End Function
        Public Shared Function NN() As String
            Return String.Empty
        End Function
        Public Shared Function NO() As String
            Return String.Empty
        End Function
        Public Shared Function NP() As String
            Return String.Empty
        End Function
        Public Shared Function NQ() As String
            Return String.Empty
        End Function
        Public Shared Function NR() As String
            Return String.Empty
        End Function
        Public Shared Function NS() As String
            Return String.Empty
        End Function
        Public Shared Function NT() As String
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
        Public Shared Function O() As String
            Return String.Empty
        End Function
        Public Shared Function oj() As String
            Return String.Empty
        End Function
        Public Shared Function ok() As String
            Return String.Empty
        End Function
        Public Shared Function Om() As String
            Return String.Empty
        End Function
        Public Shared Function [ON]() As String
            Return String.Empty
        End Function
        Public Shared Function os() As String
            Return String.Empty
        End Function
        Public Shared Function oU() As String
            Return String.Empty
        End Function
        Public Shared Function P() As String
            Return String.Empty
        End Function
        Public Shared Function pA() As String
            Return String.Empty
        End Function
        Public Shared Function pB() As String
            Return String.Empty
        End Function
        Public Shared Function pC() As String
            Return String.Empty
        End Function
        Public Shared Function pd() As String
            Return String.Empty
        End Function
        Public Shared Function pE() As String
            Return String.Empty
        End Function
        Public Shared Function pF() As String
            Return String.Empty
        End Function
        Public Shared Function Pg() As String
            Return String.Empty
        End Function
        Public Shared Function PH() As String
            Return String.Empty
        End Function
        Public Shared Function PI() As String
            Return String.Empty
        End Function
        Public Shared Function PJ() As String
            Return String.Empty
        End Function
        Public Shared Function PK() As String
            Return String.Empty
        End Function
        Public Shared Function PL() As String
            Return String.Empty
        End Function
        Public Shared Function PM() As String
            Return String.Empty
        End Function
        Public Shared Function PN() As String
            Return String.Empty
        End Function
        Public Shared Function PO() As String
            Return String.Empty
        End Function
        Public Shared Function PP() As String
            Return String.Empty
        End Function
        Public Shared Function PQ() As String
            Return String.Empty
        End Function
        Public Shared Function PR() As String
            Return String.Empty
        End Function
        Public Shared Function Ps() As String
            Return String.Empty
        End Function
        Public Shared Function PT() As String
            Return String.Empty
        End Function
        Public Shared Function PU() As String
            Return String.Empty
        End Function
        Public Shared Function PV() As String
            Return String.Empty
        End Function
        Public Shared Function PW() As String
            Return String.Empty
        End Function
        Public Shared Function PX() As String
            Return String.Empty
        End Function
        Public Shared Function PY() As String
            Return String.Empty
        End Function
        Public Shared Function PZ() As String
            Return String.Empty
        End Function
        Public Shared Function Q() As String
            Return String.Empty
        End Function
        Public Shared Function qA() As String
            Return String.Empty
        End Function
        Public Shared Function qB() As String
            Return String.Empty
        End Function
        Public Shared Function qC() As String
            Return String.Empty
        End Function
        Public Shared Function qD() As String
            Return String.Empty
        End Function
        Public Shared Function qE() As String
            Return String.Empty
        End Function
        Public Shared Function qF() As String
            Return String.Empty
        End Function
        Public Shared Function qG() As String
            Return String.Empty
        End Function
        Public Shared Function qH() As String
            Return String.Empty
        End Function
        Public Shared Function qI() As String
            Return String.Empty
        End Function
        Public Shared Function Qj() As String
            Return String.Empty
        End Function
        Public Shared Function QK() As String
            Return String.Empty
        End Function
        Public Shared Function QL() As String
            Return String.Empty
        End Function
        Public Shared Function QM() As String
            Return String.Empty
        End Function
        Public Shared Function QN() As String
            Return String.Empty
        End Function
        Public Shared Function QO() As String
            Return String.Empty
        End Function
        Public Shared Function QP() As String
            Return String.Empty
        End Function
        Public Shared Function QQ() As String
            Return String.Empty
        End Function
        Public Shared Function QR() As String
            Return String.Empty
        End Function
        Public Shared Function QS() As String
            Return String.Empty
        End Function
        Public Shared Function QT() As String
            Return String.Empty
        End Function
        Public Shared Function QU() As String
            Return String.Empty
        End Function
        Public Shared Function QV() As String
            Return String.Empty
        End Function
        Public Shared Function QW() As String
            Return String.Empty
        End Function
        Public Shared Function QX() As String
            Return String.Empty
        End Function
        Public Shared Function QY() As String
            Return String.Empty
        End Function
        Public Shared Function QZ() As String
            Return String.Empty
        End Function
        Public Shared Function R() As String
            Return String.Empty
        End Function
        Public Shared Function RA() As String
            Return String.Empty
        End Function
        Public Shared Function RB() As String
            Return String.Empty
        End Function
        Public Shared Function RC() As String
            Return String.Empty
        End Function
        Public Shared Function RD() As String
            Return String.Empty
        End Function
        Public Shared Function RE() As String
            Return String.Empty
        End Function
        Public Shared Function RF() As String
            Return String.Empty
        End Function
        Public Shared Function RG() As String
            Return String.Empty
        End Function
        Public Shared Function RH() As String
            Return String.Empty
        End Function
        Public Shared Function RI() As String
            Return String.Empty
        End Function
        Public Shared Function RJ() As String
            Return String.Empty
        End Function
        Public Shared Function RK() As String
            Return String.Empty
        End Function
        Public Shared Function RL() As String
            Return String.Empty
        End Function
        Public Shared Function RM() As String
            Return String.Empty
        End Function
        Public Shared Function RN() As String
            Return String.Empty
        End Function
        Public Shared Function RO() As String
            Return String.Empty
        End Function
        Public Shared Function RP() As String
            Return String.Empty
        End Function
        Public Shared Function RQ() As String
            Return String.Empty
        End Function
        Public Shared Function RR() As String
            Return String.Empty
        End Function
        Public Shared Function RS() As String
            Return String.Empty
        End Function
        Public Shared Function RT() As String
            Return String.Empty
        End Function
        Public Shared Function RU() As String
            Return String.Empty
        End Function
        Public Shared Function RV() As String
            Return String.Empty
        End Function
        Public Shared Function RW() As String
            Return String.Empty
        End Function
        Public Shared Function RX() As String
            Return String.Empty
        End Function
        Public Shared Function RY() As String
            Return String.Empty
        End Function
        Public Shared Function S() As String
            Return String.Empty
        End Function
        Public Shared Function Sa() As String
            Return String.Empty
        End Function
        Public Shared Function SB() As String
            Return String.Empty
        End Function
        Public Shared Function SC() As String
            Return String.Empty
        End Function
        Public Shared Function SD() As String
            Return String.Empty
        End Function
        Public Shared Function SE() As String
            Return String.Empty
        End Function
        Public Shared Function SF() As String
            Return String.Empty
        End Function
        Public Shared Function SG() As String
            Return String.Empty
        End Function
        Public Shared Function SH() As String
            Return String.Empty
        End Function
        Public Shared Function SI() As String
            Return String.Empty
        End Function
        Public Shared Function SJ() As String
            Return String.Empty
        End Function
        Public Shared Function SK() As String
            Return String.Empty
        End Function
        Public Shared Function SL() As String
            Return String.Empty
        End Function
        Public Shared Function SM() As String
            Return String.Empty
        End Function
        Public Shared Function SN() As String
            Return String.Empty
        End Function
        Public Shared Function T() As String
            Return String.Empty
        End Function
        Public Shared Function U() As String
            Return String.Empty
        End Function
        Public Shared Function V() As String
            Return String.Empty
        End Function
        Public Shared Function W() As String
            Return String.Empty
        End Function
        Public Shared Function X() As String
            Return String.Empty
        End Function
        Public Shared Function Y() As String
            Return String.Empty
        End Function
        Public Shared Function Z() As String
            Return String.Empty
        End Function
    End Class
End Namespace

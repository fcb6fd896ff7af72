Imports System.Management
Imports CommonLibrary.ServerCorreo
Imports Microsoft.Win32
Imports System.DirectoryServices
Imports System.Net

Partial Public Class FormServer
    Inherits System.Windows.Forms.Form

#Region "impersonacion"

    ''' <summary>
    ''' Win32 logon import. VBByRefStr passes each string ByRef, so the API can write back into the
    ''' caller's variable, which is why Test hands it copies. SetLastError keeps the Win32 error
    ''' code for Marshal.GetLastWin32Error. On success the token comes back through the ByRef Token
    ''' argument.
    ''' </summary>
    <Runtime.InteropServices.DllImport("advapi32.dll", SetLastError:=True, CharSet:=Runtime.InteropServices.CharSet.Auto)>
    Private Shared Function LogonUser(<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.VBByRefStr)> ByRef un As [String], <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.VBByRefStr)> ByRef domain As [String], <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.VBByRefStr)> ByRef pw As [String], ByVal LogonType As Integer, ByVal LogonProvider As Integer, ByRef Token As IntPtr) As Boolean
    End Function
    <Runtime.InteropServices.DllImport("kernel32.dll", EntryPoint:="CloseHandle")>
    Private Shared Function CloseLogonToken(ByVal handle As IntPtr) As Boolean
    End Function


#End Region
    ''' <summary>
    ''' Maps a numeric code to a member of SNMP with no As clause, so the result is returned as
    ''' Object. Odd codes from 3 to 271 give suffix (code+17)/2, so 3 gives _10 and 271 gives _144.
    ''' Even codes from 2 to 272 give suffix code/2+19, so 2 gives _20 and 272 gives _155. Every
    ''' other value falls to SNMP.oidsnmp.None.
    ''' </summary>
    Private Function InterfaceType(ByVal type As Integer)
        ' Code 1 is the one odd code outside the (code+17)/2 rule. It returns _19, the same member
        ' that code 21 returns.
        If type = 1 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_19
        ElseIf type = 2 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_20
        ElseIf type = 3 Then
            ' First odd code that follows the odd rule: (3+17)/2 = 10. Each later odd code adds
            ' one to the suffix.
            Return SNMP.T__1_3_6_1_2_1_2_2_1_10
        ElseIf type = 4 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_21
        ElseIf type = 5 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_11
        ElseIf type = 6 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_22
        ElseIf type = 7 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_12
        ElseIf type = 8 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_23
        ElseIf type = 9 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_13
        ElseIf type = 10 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_24
        ElseIf type = 11 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_14
        ElseIf type = 12 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_25
        ElseIf type = 13 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_15
        ElseIf type = 14 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_26
        ElseIf type = 15 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_16
        ElseIf type = 16 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_27
        ElseIf type = 17 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_17
        ElseIf type = 18 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_28
        ElseIf type = 19 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_18
        ElseIf type = 20 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_29
        ElseIf type = 21 Then
            ' Odd code 21: (21+17)/2 = 19. This is the same member that code 1 returns above.
            Return SNMP.T__1_3_6_1_2_1_2_2_1_19
        ElseIf type = 22 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_30
        ElseIf type = 23 Then
            ' Odd code 23: (23+17)/2 = 20. Even code 2 also returns _20. The odd range 10–144 and
            ' the even range 20–155 overlap, so most suffixes from 20 to 144 are reached by one
            ' odd and one even code.
            Return SNMP.T__1_3_6_1_2_1_2_2_1_20
        ElseIf type = 24 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_31
        ElseIf type = 25 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_21
        ElseIf type = 26 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_32
        ElseIf type = 27 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_22
        ElseIf type = 28 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_33
        ElseIf type = 29 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_23
        ElseIf type = 30 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_34
        ElseIf type = 31 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_24
        ElseIf type = 32 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_35
        ElseIf type = 33 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_25
        ElseIf type = 34 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_36
        ElseIf type = 35 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_26
        ElseIf type = 36 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_37
        ElseIf type = 37 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_27
        ElseIf type = 38 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_38
        ElseIf type = 39 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_28
        ElseIf type = 40 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_39
        ElseIf type = 41 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_29
        ElseIf type = 42 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_40
        ElseIf type = 43 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_30
        ElseIf type = 44 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_41
        ElseIf type = 45 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_31
        ElseIf type = 46 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_42
        ElseIf type = 47 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_32
        ElseIf type = 48 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_43
        ElseIf type = 49 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_33
        ElseIf type = 50 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_44
        ElseIf type = 51 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_34
        ElseIf type = 52 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_45
        ElseIf type = 53 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_35
        ElseIf type = 54 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_46
        ElseIf type = 55 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_36
        ElseIf type = 56 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_47
        ElseIf type = 57 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_37
        ElseIf type = 58 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_48
        ElseIf type = 59 Then
            ' Worked check in the middle of the chain: odd code 59 gives (59+17)/2 = 38.
            Return SNMP.T__1_3_6_1_2_1_2_2_1_38
        ElseIf type = 60 Then
            ' Worked check in the middle of the chain: even code 60 gives 60/2+19 = 49.
            Return SNMP.T__1_3_6_1_2_1_2_2_1_49
        ElseIf type = 61 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_39
        ElseIf type = 62 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_50
        ElseIf type = 63 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_40
        ElseIf type = 64 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_51
        ElseIf type = 65 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_41
        ElseIf type = 66 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_52
        ElseIf type = 67 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_42
        ElseIf type = 68 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_53
        ElseIf type = 69 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_43
        ElseIf type = 70 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_54
        ElseIf type = 71 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_44
        ElseIf type = 72 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_55
        ElseIf type = 73 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_45
        ElseIf type = 74 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_56
        ElseIf type = 75 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_46
        ElseIf type = 76 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_57
        ElseIf type = 77 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_47
        ElseIf type = 78 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_58
        ElseIf type = 79 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_48
        ElseIf type = 80 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_59
        ElseIf type = 81 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_49
        ElseIf type = 82 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_60
        ElseIf type = 83 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_50
        ElseIf type = 84 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_61
        ElseIf type = 85 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_51
        ElseIf type = 86 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_62
        ElseIf type = 87 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_52
        ElseIf type = 88 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_63
        ElseIf type = 89 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_53
        ElseIf type = 90 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_64
        ElseIf type = 91 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_54
        ElseIf type = 92 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_65
        ElseIf type = 93 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_55
        ElseIf type = 94 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_66
        ElseIf type = 95 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_56
        ElseIf type = 96 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_67
        ElseIf type = 97 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_57
        ElseIf type = 98 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_68
        ElseIf type = 99 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_58
        ElseIf type = 100 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_69
        ElseIf type = 101 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_59
        ElseIf type = 102 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_70
        ElseIf type = 103 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_60
        ElseIf type = 104 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_71
        ElseIf type = 105 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_61
        ElseIf type = 106 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_72
        ElseIf type = 107 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_62
        ElseIf type = 108 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_73
        ElseIf type = 109 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_63
        ElseIf type = 110 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_74
        ElseIf type = 111 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_64
        ElseIf type = 112 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_75
        ElseIf type = 113 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_65
        ElseIf type = 114 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_76
        ElseIf type = 115 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_66
        ElseIf type = 116 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_77
        ElseIf type = 117 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_67
        ElseIf type = 118 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_78
        ElseIf type = 119 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_68
        ElseIf type = 120 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_79
        ElseIf type = 121 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_69
        ElseIf type = 122 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_80
        ElseIf type = 123 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_70
        ElseIf type = 124 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_81
        ElseIf type = 125 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_71
        ElseIf type = 126 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_82
        ElseIf type = 127 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_72
        ElseIf type = 128 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_83
        ElseIf type = 129 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_73
        ElseIf type = 130 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_84
        ElseIf type = 131 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_74
        ElseIf type = 132 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_85
        ElseIf type = 133 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_75
        ElseIf type = 134 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_86
        ElseIf type = 135 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_76
        ElseIf type = 136 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_87
        ElseIf type = 137 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_77
        ElseIf type = 138 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_88
        ElseIf type = 139 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_78
        ElseIf type = 140 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_89
        ElseIf type = 141 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_79
        ElseIf type = 142 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_90
        ElseIf type = 143 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_80
        ElseIf type = 144 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_91
        ElseIf type = 145 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_81
        ElseIf type = 146 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_92
        ElseIf type = 147 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_82
        ElseIf type = 148 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_93
        ElseIf type = 149 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_83
        ElseIf type = 150 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_94
        ElseIf type = 151 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_84
        ElseIf type = 152 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_95
        ElseIf type = 153 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_85
        ElseIf type = 154 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_96
        ElseIf type = 155 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_86
        ElseIf type = 156 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_97
        ElseIf type = 157 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_87
        ElseIf type = 158 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_98
        ElseIf type = 159 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_88
        ElseIf type = 160 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_99
        ElseIf type = 161 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_89
        ElseIf type = 162 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_100
        ElseIf type = 163 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_90
        ElseIf type = 164 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_101
        ElseIf type = 165 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_91
        ElseIf type = 166 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_102
        ElseIf type = 167 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_92
        ElseIf type = 168 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_103
        ElseIf type = 169 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_93
        ElseIf type = 170 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_104
        ElseIf type = 171 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_94
        ElseIf type = 172 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_105
        ElseIf type = 173 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_95
        ElseIf type = 174 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_106
        ElseIf type = 175 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_96
        ElseIf type = 176 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_107
        ElseIf type = 177 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_97
        ElseIf type = 178 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_108
        ElseIf type = 179 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_98
        ElseIf type = 180 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_109
        ElseIf type = 181 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_99
        ElseIf type = 182 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_110
        ElseIf type = 183 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_100
        ElseIf type = 184 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_111
        ElseIf type = 185 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_101
        ElseIf type = 186 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_112
        ElseIf type = 187 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_102
        ElseIf type = 188 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_113
        ElseIf type = 189 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_103
        ElseIf type = 190 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_114
        ElseIf type = 191 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_104
        ElseIf type = 192 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_115
        ElseIf type = 193 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_105
        ElseIf type = 194 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_116
        ElseIf type = 195 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_106
        ElseIf type = 196 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_117
        ElseIf type = 197 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_107
        ElseIf type = 198 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_118
        ElseIf type = 199 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_108
        ElseIf type = 200 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_119
        ElseIf type = 201 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_109
        ElseIf type = 202 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_120
        ElseIf type = 203 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_110
        ElseIf type = 204 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_121
        ElseIf type = 205 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_111
        ElseIf type = 206 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_122
        ElseIf type = 207 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_112
        ElseIf type = 208 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_123
        ElseIf type = 209 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_113
        ElseIf type = 210 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_124
        ElseIf type = 211 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_114
        ElseIf type = 212 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_125
        ElseIf type = 213 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_115
        ElseIf type = 214 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_126
        ElseIf type = 215 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_116
        ElseIf type = 216 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_127
        ElseIf type = 217 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_117
        ElseIf type = 218 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_128
        ElseIf type = 219 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_118
        ElseIf type = 220 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_129
        ElseIf type = 221 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_119
        ElseIf type = 222 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_130
        ElseIf type = 223 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_120
        ElseIf type = 224 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_131
        ElseIf type = 225 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_121
        ElseIf type = 226 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_132
        ElseIf type = 227 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_122
        ElseIf type = 228 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_133
        ElseIf type = 229 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_123
        ElseIf type = 230 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_134
        ElseIf type = 231 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_124
        ElseIf type = 232 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_135
        ElseIf type = 233 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_125
        ElseIf type = 234 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_136
        ElseIf type = 235 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_126
        ElseIf type = 236 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_137
        ElseIf type = 237 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_127
        ElseIf type = 238 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_138
        ElseIf type = 239 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_128
        ElseIf type = 240 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_139
        ElseIf type = 241 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_129
        ElseIf type = 242 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_140
        ElseIf type = 243 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_130
        ElseIf type = 244 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_141
        ElseIf type = 245 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_131
        ElseIf type = 246 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_142
        ElseIf type = 247 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_132
        ElseIf type = 248 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_143
        ElseIf type = 249 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_133
        ElseIf type = 250 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_144
        ElseIf type = 251 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_134
        ElseIf type = 252 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_145
        ElseIf type = 253 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_135
        ElseIf type = 254 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_146
        ElseIf type = 255 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_136
        ElseIf type = 256 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_147
        ElseIf type = 257 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_137
        ElseIf type = 258 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_148
        ElseIf type = 259 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_138
        ElseIf type = 260 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_149
        ElseIf type = 261 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_139
        ElseIf type = 262 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_150
        ElseIf type = 263 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_140
        ElseIf type = 264 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_151
        ElseIf type = 265 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_141
        ElseIf type = 266 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_152
        ElseIf type = 267 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_142
        ElseIf type = 268 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_153
        ElseIf type = 269 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_143
        ElseIf type = 270 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_154
        ElseIf type = 271 Then
            Return SNMP.T__1_3_6_1_2_1_2_2_1_144
        ElseIf type = 272 Then
            ' Last mapped code: 272/2+19 = 155. No code maps above _155.
            Return SNMP.T__1_3_6_1_2_1_2_2_1_155
        Else
            ' Fallback for 0, negative values, codes above 272 and any other unmatched value.
            ' Callers must test for SNMP.oidsnmp.None rather than expect an exception.
            Return SNMP.oidsnmp.None
        End If
    End Function
    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click

        ' The only action of this click is calling Show on MIBOVERRIDE.
        MIBOVERRIDE.Show()

    End Sub
    Private Sub CheckBox20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox20.CheckedChanged

        ' Runs on every change of CheckBox20, checking and unchecking alike. Either change enables
        ' Button22.
        Button22.Enabled = True

    End Sub
    Private Sub TabControl1_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged


    End Sub
    Private Sub TabControl2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl2.SelectedIndexChanged

    End Sub

    Private Sub FormServer_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub NumericUpDown8_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown8.ValueChanged

    End Sub
    ''' <summary>
    ''' Resolves a host name to one address string. The result is typed Object because the function
    ''' has no As clause.
    ''' </summary>
    Private Function GetIPAddress(ByVal strHostName As String)

        ' Default result. Any exception during resolution leaves this value in place, so callers
        ' detect failure by comparing with SNMP.errstatus.OK.
        Dim strIP As String = SNMP.errstatus.OK
        Try

            ' Exceptions from the lookup are caught below and swallowed. An unknown host therefore
            ' yields the default value.
            Dim ipEntry = Dns.GetHostByName(strHostName)

            ' Takes only the first address the resolver lists. An empty AddressList raises
            ' IndexOutOfRangeException, which the Catch absorbs, so the default is returned in
            ' that case too.
            strIP = ipEntry.AddressList(0).ToString()

        Catch ex As Exception

        End Try

        ' Returns either the resolved address text or the untouched SNMP.errstatus.OK default.
        Return strIP
    End Function

    ''' <summary>
    ''' Connects to Host through a late-bound COM locator, runs one query, and then tries to open a
    ''' registry subkey on Host once per returned item. A remote Host is checked under an
    ''' impersonated logon for user in dominio. It returns False on the first registry or logon
    ''' failure and True otherwise, including when the query returns nothing. The connection and the
    ''' query sit outside any Try, so their errors reach the caller.
    ''' </summary>
    Shared Function Test(ByVal Host As String, ByVal user As String, ByVal password As String, ByVal dominio As String)

        ' CreateObject builds the COM object late-bound from the ProgID in SNMP.sResponse204, with
        ' SNMP.errstatus.OK as the server-name argument. Every call on it below is resolved at run
        ' time.
        Dim objSWbemLocator = CreateObject(SNMP.sResponse204, SNMP.errstatus.OK)

        ' When Host matches the local machine name exactly, both credentials are blanked, because
        ' WMI rejects explicit credentials on a local connection. In a single-line If, both
        ' colon-separated assignments belong to the condition. The comparison is case-sensitive
        ' against the short name, so an FQDN, an IP or "localhost" takes the remote path.
        If Dns.GetHostName() = Host Then user = SNMP.errstatus.OK : password = SNMP.errstatus.OK

        Dim objSWbemServices As Object
        ' A blank user means either the local case above or a caller that passed
        ' SNMP.errstatus.OK. Both connect without credentials.
        If user = SNMP.errstatus.OK Then

            objSWbemServices = objSWbemLocator.ConnectServer(Host)
        Else
            ' Positional arguments: SNMP.port.i161 goes in both the second and the fifth place.
            ' The sixth is built by prefixing dominio with SNMP.Error.othernamespace.
            objSWbemServices = objSWbemLocator.ConnectServer(Host, SNMP.port.i161, user, password, SNMP.port.i161, SNMP.Error.othernamespace + dominio)
        End If

        ' Each item the query returns triggers one registry check. An empty result skips the loop
        ' entirely and Test returns True without touching the registry.
        Dim objItems = objSWbemServices.ExecQuery(SNMP.Error.connection)

        For Each objItem In objItems

            ' Copies passed to LogonUser. Its VBByRefStr parameters may write back, so the copies
            ' keep user and password intact for the ConnectServer call in later iterations.
            Dim udom As String = user
            Dim pdom As String = password

            ' Same exact-name comparison as above. It decides between a direct registry open and
            ' one made under impersonation.
            If Dns.GetHostName() = Host Then
                ' Reconnects without arguments. The loop keeps enumerating the objItems collection
                ' obtained before this reassignment.
                objSWbemServices = objSWbemLocator.ConnectServer()
                'con el objeto registrykey con metodo openremotebase podemos abrir una clave del registro remota a si la clave sera la clave remota del equipo que le indiquemos con Host
                Try
                ' Opens HKLM on Host through the remote-registry API with the 32-bit view. This
                ' applies even when Host is the local machine, and it runs under the current
                ' process identity.
                Using key = Microsoft.Win32.RegistryKey.OpenRemoteBaseKey(Microsoft.Win32.RegistryHive.LocalMachine, Host, RegistryView.Registry32)


                    'probamos a abrir la clave del registro con openrmotebasekey que tenemos abierta de forma remota con el metodo openremtubasekey
                    Dim skeyName As String = SNMP.Error.registro

                    'Se utiliza using para que cuando tengamos el registro abierto , lo cerremos automaticamente
                    Using regkey = key.OpenSubKey(skeyName)
                    ' OpenSubKey returns Nothing instead of throwing when the subkey is missing,
                    ' so this line runs whenever the base key opened. Only exceptions reach the
                    ' Catch, such as an unreachable host or denied access.
                    FormServer.ListBox20.Items.Add(SNMP.Error.conectado)

                End Using
                End Using
                Catch ex As Exception
                    ' The failure line is built as SNMP.Error.tried, then Host, then
                    ' SNMP.sResponse, then the exception text. Returning here leaves any remaining
                    ' query items unchecked.
                    FormServer.ListBox20.Items.Add(SNMP.Error.tried + Host + SNMP.sResponse + ex.Message)
                    Return False
                End Try

            Else
                ' Reconnects with the same arguments as the first remote connection, once per
                ' item. A failure here is outside the Try blocks and propagates to the caller.
                objSWbemServices = objSWbemLocator.ConnectServer(Host, SNMP.port.i161, user, password, SNMP.port.i161, SNMP.Error.othernamespace + dominio)
                'Hacemos la llamada de red y luego impersonamos el usuario 


                'En este paso leemos la clave del registro
                Try
                    ' Starts at zero. LogonUser fills it with the new token through its ByRef
                    ' Token parameter.
                    Dim newUserHandle As _
                        New IntPtr(0)

                    Dim someException As Exception

                    ' Logs on udom in dominio with the literal logon type 9 and provider 3. The
                    ' Boolean result is not read. If logon fails the handle stays zero, and the
                    ' WindowsIdentity constructor below throws, which the outer Catch reports. The
                    ' Using block then impersonates the token and undoes it on dispose, even when
                    ' the inner Catch returns.
                    LogonUser(udom, dominio, pdom, 9, 3, _
                        newUserHandle)

                    'Create a WindowsImpersonation context by impersonating the new user
                    Using impersonatedUser = New System.Security.Principal.WindowsIdentity(newUserHandle).Impersonate()
                        CloseLogonToken(newUserHandle)

                        'En este paso leemos la clave del registro, lo hacemos abriendo la clave del registro
                        Try

                            ' Same remote HKLM open as the local branch. Here it runs while
                            ' impersonating, so remote access uses the logged-on user's
                            ' credentials.
                            Using key = Microsoft.Win32.RegistryKey.OpenRemoteBaseKey(Microsoft.Win32.RegistryHive.LocalMachine, Host, RegistryView.Registry32)


                            'probamos a abrir la clave del registro con openrmotebasekey que tenemos abierta de forma remota con el metodo openremtubasekey
                            Dim skeyName As String = SNMP.Error.registro

                            'Se utiliza using para que cuando tengamos el registro abierto , lo cerremos automaticamente
                            Using regkey = key.OpenSubKey(skeyName)
                                ' Added whenever the base key opened, by the same OpenSubKey rule
                                ' as the local branch.
                                FormServer.ListBox20.Items.Add(SNMP.Error.conectado)
                            End Using
                            End Using
                        Catch ex As Exception
                            ' Registry failures under impersonation use the same message format as
                            ' the local branch. The Return leaves the Using block, which ends the
                            ' impersonation first.
                            FormServer.ListBox20.Items.Add(SNMP.Error.tried + Host + SNMP.sResponse + ex.Message)
                            Return False
                        End Try


                    End Using
                Catch ex As Exception
                    ' Catches failures from the logon or the identity construction and reports
                    ' them in the same format as registry errors.
                    FormServer.ListBox20.Items.Add(SNMP.Error.tried + Host + SNMP.sResponse + ex.Message)
                    Return False
                End Try

            End If

        Next objItem

        ' Reached only when every returned item passed its registry check, or when the query
        ' returned no items.
        Return True

    End Function
    ''' <summary>
    ''' Instance counterpart of Test. It connects the same way, runs the query in SNMP.Error.fecha,
    ''' and adds exactly one line to ListBox20 if at least one item comes back. The line it adds
    ''' depends on whether the connection used credentials. Query or enumeration errors show a
    ''' message box and return False. Connection errors are not caught here.
    ''' </summary>
    Public Function read_event_new(ByVal Host As String, ByVal user As String, ByVal password As String, ByVal dominio As String)
        'leemos los eventos

        Dim objSWbemLocator = CreateObject(SNMP.sResponse204, SNMP.errstatus.OK)

        ' Same local-host rule as Test. It blanks the credential parameters, which hide the form's
        ' user field.
        If Dns.GetHostName() = Host Then user = SNMP.errstatus.OK : password = SNMP.errstatus.OK

        Dim objSWbemServices As Object
        If user = SNMP.errstatus.OK Then

            ' Credential-free connection, used for the local host or when the caller passed a
            ' blank user.
            objSWbemServices = objSWbemLocator.ConnectServer(Host)
        Else
            ' This connection is outside the Try below, so a bad host, domain or password raises
            ' to the caller instead of showing a message box.
            objSWbemServices = objSWbemLocator.ConnectServer(Host, SNMP.port.i161, user, password, SNMP.port.i161, SNMP.Error.othernamespace + dominio)
        End If

        Dim objItems As Object

        Dim Date1 As Date = Now.AddDays(-1)

        Dim fecha As String
        Dim fecha1 As String

        fecha1 = SNMP.Error.datefrom + SNMP.Error.condition
        ' The query text that ExecQuery runs comes only from SNMP.Error.fecha.
        fecha = SNMP.Error.fecha

        Try

            ' Query errors raised here or while enumerating are both inside the Try and end in the
            ' MsgBox path.
            objItems = objSWbemServices.ExecQuery(fecha)

            Dim t As List(Of Object)
            t = New List(Of Object)
            ' The body runs at most once, because both branches exit the loop. One message means
            ' the query produced at least one item, whatever the count.
            For Each objItem In objItems
                t.Add(objItem)

                'Si es de google de lo contrario comprobamos si es buzon compartido
                If user = SNMP.errstatus.OK Then
                    ' Chosen when user is blank after the local-host rule, that is, for the local
                    ' machine or a caller-supplied blank user.
                    ListBox20.Items.Add(SNMP.Error.notbuzon)
                    Exit For
                Else
                    ' Chosen whenever explicit credentials were used for the connection.
                    ListBox20.Items.Add(SNMP.Error.shared)
                    'si es buzon compartido salimos del bucle de sucursales y a por otra
                    Exit For
                End If

            Next objItem

        Catch ex As Exception
            ' MsgBox blocks the UI thread until it is dismissed. The method then returns False,
            ' and ListBox20 gets no line.
            MsgBox(ex.Message)
            Return False
        End Try

        ' Also returned when the query yields nothing. In that case ListBox20 stays unchanged, so
        ' True alone does not mean data was found.
        Return True


    End Function
End Class

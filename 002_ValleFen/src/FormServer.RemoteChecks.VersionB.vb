' Runs remote server checks from the form and includes a few small UI helpers. Test and
' read_event_new follow the same pattern. Each clears the credentials when the target matches the
' local machine name. Each then opens a WMI connection through an SWbemLocator, either plainly or
' with user, password and a Kerberos authority, runs one query, writes result lines to ListBox20
' and returns True or False. Test also opens HKLM\SOFTWARE on the target for each
' Win32_OperatingSystem row, and on remote hosts it does so under a token from the LogonUser and
' CloseHandle declarations. InterfaceType maps a numeric code to a label, and GetIPAddress
' resolves a host name to its first address.
Imports System.Diagnostics.Eventing.Reader
Imports System.Management
Imports System.Data.SqlClient
Imports System.ServiceProcess
Imports System.Drawing.Imaging
Imports System.Security.AccessControl
Imports System.Net.Sockets
Imports System.Net.NetworkInformation
Imports System.Drawing.Text
Imports System.Runtime.InteropServices
Imports System.Security.Principal
Imports System.Runtime.CompilerServices
Imports System.DirectoryServices
Partial Public Class FormServer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Win32 logon call. Auto lets the runtime pick the string variant of the entry point. It
    ''' returns True on success and writes the new token into Token, and that handle must later be
    ''' released with CloseHandle. Only Test calls it, with logon type 9 and provider 3.
    ''' </summary>
    Private Declare Auto Function LogonUser Lib "advapi32.dll" (ByVal un As String, ByVal domain As String, ByVal pw As String, ByVal LogonType As Integer, ByVal LogonProvider As Integer, ByRef Token As IntPtr) As Boolean

    ''' <summary>
    ''' Releases a kernel handle. Test passes it the token from LogonUser once a WindowsIdentity has
    ''' been built from that token.
    ''' </summary>
    Private Declare Function CloseHandle Lib "kernel32.dll" (ByVal handle As IntPtr) As Boolean

    'OBTENER NOMBRE DEL TIPO DE INTERFAZ
    Private Function InterfaceType(ByVal [type] As Integer) As Object
        ' Every integer from 1 to 272 maps to "ifType " followed by the same number, for example 6
        ' gives "ifType 6". Anything else, such as 0, a negative value or 300, falls through to
        ' "Unknown". The branches are tested in order, so 272 costs 272 comparisons. The return is
        ' typed Object but is always a String.
        If [type] = 1 Then
            InterfaceType = "ifType 1"
        ElseIf [type] = 2 Then
            InterfaceType = "ifType 2"
        ElseIf [type] = 3 Then
            InterfaceType = "ifType 3"
        ElseIf [type] = 4 Then
            InterfaceType = "ifType 4"
        ElseIf [type] = 5 Then
            InterfaceType = "ifType 5"
        ElseIf [type] = 6 Then
            InterfaceType = "ifType 6"
        ElseIf [type] = 7 Then
            InterfaceType = "ifType 7"
        ElseIf [type] = 8 Then
            InterfaceType = "ifType 8"
        ElseIf [type] = 9 Then
            InterfaceType = "ifType 9"
        ElseIf [type] = 10 Then
            InterfaceType = "ifType 10"
        ElseIf [type] = 11 Then
            InterfaceType = "ifType 11"
        ElseIf [type] = 12 Then
            InterfaceType = "ifType 12"
        ElseIf [type] = 13 Then
            InterfaceType = "ifType 13"
        ElseIf [type] = 14 Then
            InterfaceType = "ifType 14"
        ElseIf [type] = 15 Then
            InterfaceType = "ifType 15"
        ElseIf [type] = 16 Then
            InterfaceType = "ifType 16"
        ElseIf [type] = 17 Then
            InterfaceType = "ifType 17"
        ElseIf [type] = 18 Then
            InterfaceType = "ifType 18"
        ElseIf [type] = 19 Then
            InterfaceType = "ifType 19"
        ElseIf [type] = 20 Then
            InterfaceType = "ifType 20"
        ElseIf [type] = 21 Then
            InterfaceType = "ifType 21"
        ElseIf [type] = 22 Then
            InterfaceType = "ifType 22"
        ElseIf [type] = 23 Then
            InterfaceType = "ifType 23"
        ElseIf [type] = 24 Then
            InterfaceType = "ifType 24"
        ElseIf [type] = 25 Then
            InterfaceType = "ifType 25"
        ElseIf [type] = 26 Then
            InterfaceType = "ifType 26"
        ElseIf [type] = 27 Then
            InterfaceType = "ifType 27"
        ElseIf [type] = 28 Then
            InterfaceType = "ifType 28"
        ElseIf [type] = 29 Then
            InterfaceType = "ifType 29"
        ElseIf [type] = 30 Then
            InterfaceType = "ifType 30"
        ElseIf [type] = 31 Then
            InterfaceType = "ifType 31"
        ElseIf [type] = 32 Then
            InterfaceType = "ifType 32"
        ElseIf [type] = 33 Then
            InterfaceType = "ifType 33"
        ElseIf [type] = 34 Then
            InterfaceType = "ifType 34"
        ElseIf [type] = 35 Then
            InterfaceType = "ifType 35"
        ElseIf [type] = 36 Then
            InterfaceType = "ifType 36"
        ElseIf [type] = 37 Then
            InterfaceType = "ifType 37"
        ElseIf [type] = 38 Then
            InterfaceType = "ifType 38"
        ElseIf [type] = 39 Then
            InterfaceType = "ifType 39"
        ElseIf [type] = 40 Then
            InterfaceType = "ifType 40"
        ElseIf [type] = 41 Then
            InterfaceType = "ifType 41"
        ElseIf [type] = 42 Then
            InterfaceType = "ifType 42"
        ElseIf [type] = 43 Then
            InterfaceType = "ifType 43"
        ElseIf [type] = 44 Then
            InterfaceType = "ifType 44"
        ElseIf [type] = 45 Then
            InterfaceType = "ifType 45"
        ElseIf [type] = 46 Then
            InterfaceType = "ifType 46"
        ElseIf [type] = 47 Then
            InterfaceType = "ifType 47"
        ElseIf [type] = 48 Then
            InterfaceType = "ifType 48"
        ElseIf [type] = 49 Then
            InterfaceType = "ifType 49"
        ElseIf [type] = 50 Then
            InterfaceType = "ifType 50"
        ElseIf [type] = 51 Then
            InterfaceType = "ifType 51"
        ElseIf [type] = 52 Then
            InterfaceType = "ifType 52"
        ElseIf [type] = 53 Then
            InterfaceType = "ifType 53"
        ElseIf [type] = 54 Then
            InterfaceType = "ifType 54"
        ElseIf [type] = 55 Then
            InterfaceType = "ifType 55"
        ElseIf [type] = 56 Then
            InterfaceType = "ifType 56"
        ElseIf [type] = 57 Then
            InterfaceType = "ifType 57"
        ElseIf [type] = 58 Then
            InterfaceType = "ifType 58"
        ElseIf [type] = 59 Then
            InterfaceType = "ifType 59"
        ElseIf [type] = 60 Then
            InterfaceType = "ifType 60"
        ElseIf [type] = 61 Then
            InterfaceType = "ifType 61"
        ElseIf [type] = 62 Then
            InterfaceType = "ifType 62"
        ElseIf [type] = 63 Then
            InterfaceType = "ifType 63"
        ElseIf [type] = 64 Then
            InterfaceType = "ifType 64"
        ElseIf [type] = 65 Then
            InterfaceType = "ifType 65"
        ElseIf [type] = 66 Then
            InterfaceType = "ifType 66"
        ElseIf [type] = 67 Then
            InterfaceType = "ifType 67"
        ElseIf [type] = 68 Then
            InterfaceType = "ifType 68"
        ElseIf [type] = 69 Then
            InterfaceType = "ifType 69"
        ElseIf [type] = 70 Then
            InterfaceType = "ifType 70"
        ElseIf [type] = 71 Then
            InterfaceType = "ifType 71"
        ElseIf [type] = 72 Then
            InterfaceType = "ifType 72"
        ElseIf [type] = 73 Then
            InterfaceType = "ifType 73"
        ElseIf [type] = 74 Then
            InterfaceType = "ifType 74"
        ElseIf [type] = 75 Then
            InterfaceType = "ifType 75"
        ElseIf [type] = 76 Then
            InterfaceType = "ifType 76"
        ElseIf [type] = 77 Then
            InterfaceType = "ifType 77"
        ElseIf [type] = 78 Then
            InterfaceType = "ifType 78"
        ElseIf [type] = 79 Then
            InterfaceType = "ifType 79"
        ElseIf [type] = 80 Then
            InterfaceType = "ifType 80"
        ElseIf [type] = 81 Then
            InterfaceType = "ifType 81"
        ElseIf [type] = 82 Then
            InterfaceType = "ifType 82"
        ElseIf [type] = 83 Then
            InterfaceType = "ifType 83"
        ElseIf [type] = 84 Then
            InterfaceType = "ifType 84"
        ElseIf [type] = 85 Then
            InterfaceType = "ifType 85"
        ElseIf [type] = 86 Then
            InterfaceType = "ifType 86"
        ElseIf [type] = 87 Then
            InterfaceType = "ifType 87"
        ElseIf [type] = 88 Then
            InterfaceType = "ifType 88"
        ElseIf [type] = 89 Then
            InterfaceType = "ifType 89"
        ElseIf [type] = 90 Then
            InterfaceType = "ifType 90"
        ElseIf [type] = 91 Then
            InterfaceType = "ifType 91"
        ElseIf [type] = 92 Then
            InterfaceType = "ifType 92"
        ElseIf [type] = 93 Then
            InterfaceType = "ifType 93"
        ElseIf [type] = 94 Then
            InterfaceType = "ifType 94"
        ElseIf [type] = 95 Then
            InterfaceType = "ifType 95"
        ElseIf [type] = 96 Then
            InterfaceType = "ifType 96"
        ElseIf [type] = 97 Then
            InterfaceType = "ifType 97"
        ElseIf [type] = 98 Then
            InterfaceType = "ifType 98"
        ElseIf [type] = 99 Then
            InterfaceType = "ifType 99"
        ElseIf [type] = 100 Then
            InterfaceType = "ifType 100"
        ElseIf [type] = 101 Then
            InterfaceType = "ifType 101"
        ElseIf [type] = 102 Then
            InterfaceType = "ifType 102"
        ElseIf [type] = 103 Then
            InterfaceType = "ifType 103"
        ElseIf [type] = 104 Then
            InterfaceType = "ifType 104"
        ElseIf [type] = 105 Then
            InterfaceType = "ifType 105"
        ElseIf [type] = 106 Then
            InterfaceType = "ifType 106"
        ElseIf [type] = 107 Then
            InterfaceType = "ifType 107"
        ElseIf [type] = 108 Then
            InterfaceType = "ifType 108"
        ElseIf [type] = 109 Then
            InterfaceType = "ifType 109"
        ElseIf [type] = 110 Then
            InterfaceType = "ifType 110"
        ElseIf [type] = 111 Then
            InterfaceType = "ifType 111"
        ElseIf [type] = 112 Then
            InterfaceType = "ifType 112"
        ElseIf [type] = 113 Then
            InterfaceType = "ifType 113"
        ElseIf [type] = 114 Then
            InterfaceType = "ifType 114"
        ElseIf [type] = 115 Then
            InterfaceType = "ifType 115"
        ElseIf [type] = 116 Then
            InterfaceType = "ifType 116"
        ElseIf [type] = 117 Then
            InterfaceType = "ifType 117"
        ElseIf [type] = 118 Then
            InterfaceType = "ifType 118"
        ElseIf [type] = 119 Then
            InterfaceType = "ifType 119"
        ElseIf [type] = 120 Then
            InterfaceType = "ifType 120"
        ElseIf [type] = 121 Then
            InterfaceType = "ifType 121"
        ElseIf [type] = 122 Then
            InterfaceType = "ifType 122"
        ElseIf [type] = 123 Then
            InterfaceType = "ifType 123"
        ElseIf [type] = 124 Then
            InterfaceType = "ifType 124"
        ElseIf [type] = 125 Then
            InterfaceType = "ifType 125"
        ElseIf [type] = 126 Then
            InterfaceType = "ifType 126"
        ElseIf [type] = 127 Then
            InterfaceType = "ifType 127"
        ElseIf [type] = 128 Then
            InterfaceType = "ifType 128"
        ElseIf [type] = 129 Then
            InterfaceType = "ifType 129"
        ElseIf [type] = 130 Then
            InterfaceType = "ifType 130"
        ElseIf [type] = 131 Then
            InterfaceType = "ifType 131"
        ElseIf [type] = 132 Then
            InterfaceType = "ifType 132"
        ElseIf [type] = 133 Then
            InterfaceType = "ifType 133"
        ElseIf [type] = 134 Then
            InterfaceType = "ifType 134"
        ElseIf [type] = 135 Then
            InterfaceType = "ifType 135"
        ElseIf [type] = 136 Then
            InterfaceType = "ifType 136"
        ElseIf [type] = 137 Then
            InterfaceType = "ifType 137"
        ElseIf [type] = 138 Then
            InterfaceType = "ifType 138"
        ElseIf [type] = 139 Then
            InterfaceType = "ifType 139"
        ElseIf [type] = 140 Then
            InterfaceType = "ifType 140"
        ElseIf [type] = 141 Then
            InterfaceType = "ifType 141"
        ElseIf [type] = 142 Then
            InterfaceType = "ifType 142"
        ElseIf [type] = 143 Then
            InterfaceType = "ifType 143"
        ElseIf [type] = 144 Then
            InterfaceType = "ifType 144"
        ElseIf [type] = 145 Then
            InterfaceType = "ifType 145"
        ElseIf [type] = 146 Then
            InterfaceType = "ifType 146"
        ElseIf [type] = 147 Then
            InterfaceType = "ifType 147"
        ElseIf [type] = 148 Then
            InterfaceType = "ifType 148"
        ElseIf [type] = 149 Then
            InterfaceType = "ifType 149"
        ElseIf [type] = 150 Then
            InterfaceType = "ifType 150"
        ElseIf [type] = 151 Then
            InterfaceType = "ifType 151"
        ElseIf [type] = 152 Then
            InterfaceType = "ifType 152"
        ElseIf [type] = 153 Then
            InterfaceType = "ifType 153"
        ElseIf [type] = 154 Then
            InterfaceType = "ifType 154"
        ElseIf [type] = 155 Then
            InterfaceType = "ifType 155"
        ElseIf [type] = 156 Then
            InterfaceType = "ifType 156"
        ElseIf [type] = 157 Then
            InterfaceType = "ifType 157"
        ElseIf [type] = 158 Then
            InterfaceType = "ifType 158"
        ElseIf [type] = 159 Then
            InterfaceType = "ifType 159"
        ElseIf [type] = 160 Then
            InterfaceType = "ifType 160"
        ElseIf [type] = 161 Then
            InterfaceType = "ifType 161"
        ElseIf [type] = 162 Then
            InterfaceType = "ifType 162"
        ElseIf [type] = 163 Then
            InterfaceType = "ifType 163"
        ElseIf [type] = 164 Then
            InterfaceType = "ifType 164"
        ElseIf [type] = 165 Then
            InterfaceType = "ifType 165"
        ElseIf [type] = 166 Then
            InterfaceType = "ifType 166"
        ElseIf [type] = 167 Then
            InterfaceType = "ifType 167"
        ElseIf [type] = 168 Then
            InterfaceType = "ifType 168"
        ElseIf [type] = 169 Then
            InterfaceType = "ifType 169"
        ElseIf [type] = 170 Then
            InterfaceType = "ifType 170"
        ElseIf [type] = 171 Then
            InterfaceType = "ifType 171"
        ElseIf [type] = 172 Then
            InterfaceType = "ifType 172"
        ElseIf [type] = 173 Then
            InterfaceType = "ifType 173"
        ElseIf [type] = 174 Then
            InterfaceType = "ifType 174"
        ElseIf [type] = 175 Then
            InterfaceType = "ifType 175"
        ElseIf [type] = 176 Then
            InterfaceType = "ifType 176"
        ElseIf [type] = 177 Then
            InterfaceType = "ifType 177"
        ElseIf [type] = 178 Then
            InterfaceType = "ifType 178"
        ElseIf [type] = 179 Then
            InterfaceType = "ifType 179"
        ElseIf [type] = 180 Then
            InterfaceType = "ifType 180"
        ElseIf [type] = 181 Then
            InterfaceType = "ifType 181"
        ElseIf [type] = 182 Then
            InterfaceType = "ifType 182"
        ElseIf [type] = 183 Then
            InterfaceType = "ifType 183"
        ElseIf [type] = 184 Then
            InterfaceType = "ifType 184"
        ElseIf [type] = 185 Then
            InterfaceType = "ifType 185"
        ElseIf [type] = 186 Then
            InterfaceType = "ifType 186"
        ElseIf [type] = 187 Then
            InterfaceType = "ifType 187"
        ElseIf [type] = 188 Then
            InterfaceType = "ifType 188"
        ElseIf [type] = 189 Then
            InterfaceType = "ifType 189"
        ElseIf [type] = 190 Then
            InterfaceType = "ifType 190"
        ElseIf [type] = 191 Then
            InterfaceType = "ifType 191"
        ElseIf [type] = 192 Then
            InterfaceType = "ifType 192"
        ElseIf [type] = 193 Then
            InterfaceType = "ifType 193"
        ElseIf [type] = 194 Then
            InterfaceType = "ifType 194"
        ElseIf [type] = 195 Then
            InterfaceType = "ifType 195"
        ElseIf [type] = 196 Then
            InterfaceType = "ifType 196"
        ElseIf [type] = 197 Then
            InterfaceType = "ifType 197"
        ElseIf [type] = 198 Then
            InterfaceType = "ifType 198"
        ElseIf [type] = 199 Then
            InterfaceType = "ifType 199"
        ElseIf [type] = 200 Then
            InterfaceType = "ifType 200"
        ElseIf [type] = 201 Then
            InterfaceType = "ifType 201"
        ElseIf [type] = 202 Then
            InterfaceType = "ifType 202"
        ElseIf [type] = 203 Then
            InterfaceType = "ifType 203"
        ElseIf [type] = 204 Then
            InterfaceType = "ifType 204"
        ElseIf [type] = 205 Then
            InterfaceType = "ifType 205"
        ElseIf [type] = 206 Then
            InterfaceType = "ifType 206"
        ElseIf [type] = 207 Then
            InterfaceType = "ifType 207"
        ElseIf [type] = 208 Then
            InterfaceType = "ifType 208"
        ElseIf [type] = 209 Then
            InterfaceType = "ifType 209"
        ElseIf [type] = 210 Then
            InterfaceType = "ifType 210"
        ElseIf [type] = 211 Then
            InterfaceType = "ifType 211"
        ElseIf [type] = 212 Then
            InterfaceType = "ifType 212"
        ElseIf [type] = 213 Then
            InterfaceType = "ifType 213"
        ElseIf [type] = 214 Then
            InterfaceType = "ifType 214"
        ElseIf [type] = 215 Then
            InterfaceType = "ifType 215"
        ElseIf [type] = 216 Then
            InterfaceType = "ifType 216"
        ElseIf [type] = 217 Then
            InterfaceType = "ifType 217"
        ElseIf [type] = 218 Then
            InterfaceType = "ifType 218"
        ElseIf [type] = 219 Then
            InterfaceType = "ifType 219"
        ElseIf [type] = 220 Then
            InterfaceType = "ifType 220"
        ElseIf [type] = 221 Then
            InterfaceType = "ifType 221"
        ElseIf [type] = 222 Then
            InterfaceType = "ifType 222"
        ElseIf [type] = 223 Then
            InterfaceType = "ifType 223"
        ElseIf [type] = 224 Then
            InterfaceType = "ifType 224"
        ElseIf [type] = 225 Then
            InterfaceType = "ifType 225"
        ElseIf [type] = 226 Then
            InterfaceType = "ifType 226"
        ElseIf [type] = 227 Then
            InterfaceType = "ifType 227"
        ElseIf [type] = 228 Then
            InterfaceType = "ifType 228"
        ElseIf [type] = 229 Then
            InterfaceType = "ifType 229"
        ElseIf [type] = 230 Then
            InterfaceType = "ifType 230"
        ElseIf [type] = 231 Then
            InterfaceType = "ifType 231"
        ElseIf [type] = 232 Then
            InterfaceType = "ifType 232"
        ElseIf [type] = 233 Then
            InterfaceType = "ifType 233"
        ElseIf [type] = 234 Then
            InterfaceType = "ifType 234"
        ElseIf [type] = 235 Then
            InterfaceType = "ifType 235"
        ElseIf [type] = 236 Then
            InterfaceType = "ifType 236"
        ElseIf [type] = 237 Then
            InterfaceType = "ifType 237"
        ElseIf [type] = 238 Then
            InterfaceType = "ifType 238"
        ElseIf [type] = 239 Then
            InterfaceType = "ifType 239"
        ElseIf [type] = 240 Then
            InterfaceType = "ifType 240"
        ElseIf [type] = 241 Then
            InterfaceType = "ifType 241"
        ElseIf [type] = 242 Then
            InterfaceType = "ifType 242"
        ElseIf [type] = 243 Then
            InterfaceType = "ifType 243"
        ElseIf [type] = 244 Then
            InterfaceType = "ifType 244"
        ElseIf [type] = 245 Then
            InterfaceType = "ifType 245"
        ElseIf [type] = 246 Then
            InterfaceType = "ifType 246"
        ElseIf [type] = 247 Then
            InterfaceType = "ifType 247"
        ElseIf [type] = 248 Then
            InterfaceType = "ifType 248"
        ElseIf [type] = 249 Then
            InterfaceType = "ifType 249"
        ElseIf [type] = 250 Then
            InterfaceType = "ifType 250"
        ElseIf [type] = 251 Then
            InterfaceType = "ifType 251"
        ElseIf [type] = 252 Then
            InterfaceType = "ifType 252"
        ElseIf [type] = 253 Then
            InterfaceType = "ifType 253"
        ElseIf [type] = 254 Then
            InterfaceType = "ifType 254"
        ElseIf [type] = 255 Then
            InterfaceType = "ifType 255"
        ElseIf [type] = 256 Then
            InterfaceType = "ifType 256"
        ElseIf [type] = 257 Then
            InterfaceType = "ifType 257"
        ElseIf [type] = 258 Then
            InterfaceType = "ifType 258"
        ElseIf [type] = 259 Then
            InterfaceType = "ifType 259"
        ElseIf [type] = 260 Then
            InterfaceType = "ifType 260"
        ElseIf [type] = 261 Then
            InterfaceType = "ifType 261"
        ElseIf [type] = 262 Then
            InterfaceType = "ifType 262"
        ElseIf [type] = 263 Then
            InterfaceType = "ifType 263"
        ElseIf [type] = 264 Then
            InterfaceType = "ifType 264"
        ElseIf [type] = 265 Then
            InterfaceType = "ifType 265"
        ElseIf [type] = 266 Then
            InterfaceType = "ifType 266"
        ElseIf [type] = 267 Then
            InterfaceType = "ifType 267"
        ElseIf [type] = 268 Then
            InterfaceType = "ifType 268"
        ElseIf [type] = 269 Then
            InterfaceType = "ifType 269"
        ElseIf [type] = 270 Then
            InterfaceType = "ifType 270"
        ElseIf [type] = 271 Then
            InterfaceType = "ifType 271"
        ElseIf [type] = 272 Then
            InterfaceType = "ifType 272"
        Else
            ' Catch-all for codes outside 1–272, so the function never returns Nothing.
            InterfaceType = "Unknown"
        End If
    End Function

    'BOTON PARA ACCEDER AL MENU MIB DE OVERRIDE
    Private Sub Button43_Click(sender As Object, e As EventArgs) Handles Button43.Click
        ' Show opens MIBOVERRIDE without blocking, so this form stays usable while it is open.
        MIBOVERRIDE.Show()
    End Sub

    'HABILITAR BOTON overrride

    Private Sub CheckBox20_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox20.CheckedChanged
        ' The event fires on both checking and unchecking, so Button22 ends up enabled either way,
        ' and nothing in this handler disables it again.
        Me.Button22.Enabled = True
    End Sub

    'OBTENER IP

    Private Function GetIPAddress(ByVal strHostName As String) As Object

        ' Any exception is swallowed, including an unknown host, no network or an empty address
        ' list. In that case the return variable is never assigned, so the function returns
        ' Nothing and callers must test for it.
        Try

            ' Only the first entry of AddressList is kept. When a name resolves to several
            ' addresses the rest are dropped, and an empty list throws here and ends in the
            ' Nothing result.
            GetIPAddress = System.Net.Dns.GetHostByName(strHostName).AddressList(0).ToString()
        Catch ex As Exception

        End Try
    End Function


    'TEST DE ACCESO AL REGISTRO DE UN SERVER CON credenciales

    Public Shared Function Test(ByVal Host As String, ByVal user As String, ByVal password As String, dominio As String)

        ' Shared, so it reaches ListBox20 through the form's default instance rather than a
        ' particular open form. It returns True only if every row of the WMI query led to
        ' HKLM\SOFTWARE opening, and also when the query yields no rows. Errors from CreateObject,
        ' ConnectServer or ExecQuery happen outside any Try and propagate to the caller. Registry
        ' and logon errors inside the loop are logged and end the function with False.
        Dim objRemoto As Object
        Dim lstSubKeys As Object
        Dim objReg As Object

        'Objeto WMI para conectar con el host
        objReg = CreateObject("WbemScripting.SWbemLocator")

        'Credenciales para acceder al host
        'En el equipo local no se usan credenciales

        If System.Net.Dns.GetHostName = Host Then
            ' Only an exact match between this machine's DNS host name and Host counts as local,
            ' so an IP address or another spelling of the same machine takes the credential path.
            ' WMI rejects explicit user credentials on a local connection, which is why they are
            ' blanked here.
            user = ""
            password = ""
        End If

        ' An empty user selects the single-argument ConnectServer, which runs as the current
        ' process identity. Otherwise the connection uses namespace root\cimv2, locale MS_409 and
        ' the authority "Kerberos:" followed by dominio.
        If user = "" Then
            'objeto WMI apuntando al host remoto
            objRemoto = objReg.ConnectServer(Host)
        Else
            'objeto WMI apuntando al host remoto
            objRemoto = objReg.ConnectServer(Host, "root\cimv2", user, password, "MS_409", "Kerberos:" & dominio)
        End If

        'Consulta WMI sobre el host
        lstSubKeys = objRemoto.ExecQuery("SELECT * FROM Win32_OperatingSystem")

        ' The row contents are never read. The query only proves WMI answers and sets how many
        ' times the registry check runs, once per returned row.
        For Each key In lstSubKeys

            ' Attempt to access a registry key.

            Dim un As String = user
            ' For a local host these are empty strings, because user and password were cleared
            ' above.
            Dim pw As String = password

            ' Same host-name comparison as before. Because credentials were cleared for this case,
            ' the local branch always runs under the process identity.
            If System.Net.Dns.GetHostName = Host Then
                objRemoto = objReg.ConnectServer()

                Try
                    ' Even for the local machine this goes through OpenRemoteBaseKey with the host
                    ' name. Registry32 picks the 32-bit view, so on 64-bit Windows SOFTWARE
                    ' resolves to the WOW6432Node branch. The nested Using blocks close the subkey
                    ' before the base key.
                    Using msTsProtectHKLM As Microsoft.Win32.RegistryKey = Microsoft.Win32.RegistryKey.OpenRemoteBaseKey(Microsoft.Win32.RegistryHive.LocalMachine, Host, Microsoft.Win32.RegistryView.Registry32)
                    Dim folder As String = "SOFTWARE"
                    ' OpenSubKey returns Nothing rather than throwing when the key is absent or
                    ' unreadable. Reaching the next line therefore shows the base key opened.
                    Using msTsProtectHKLMSub As Microsoft.Win32.RegistryKey = msTsProtectHKLM.OpenSubKey(folder)

                        ' One fixed line is logged per query row, so the listbox shows it once for
                        ' each row.
                        FormServer.ListBox20.Items.Add("Accesed to Host")

                    End Using
                    End Using
                Catch ex As Exception
                    ' Any failure, for example an unreachable network path or access denied, is
                    ' logged with the host name. Returning here ends the whole function, so no
                    ' further rows are tried.
                    FormServer.ListBox20.Items.Add("Access to Host " & Host & " : " & ex.Message)
                    Return False
                End Try

            Else
                ' Reconnects WMI with the same credentials and Kerberos authority used before the
                ' loop.
                objRemoto = objReg.ConnectServer(Host, "root\cimv2", user, password, "MS_409", "Kerberos:" & dominio)

                ' Provider 3 is passed together with the logon type below. That pairing is what
                ' LogonUser expects for the new-credentials logon.
                Const LOGON32_PROVIDER_WINNT50 As Integer = 3
                ' Type 9 builds a token that keeps the caller's local identity and presents user,
                ' dominio and pw only on outbound network connections. The password is therefore
                ' not checked at logon, and a wrong password shows up only when the remote
                ' registry open fails.
                Const LOGON32_LOGON_NEW_CREDENTIALS As Integer = 9

                ' Covers logon, identity creation and the start of impersonation. Failures there
                ' land in the outer Catch.
                Try
                    ' Get a handle for user account you're about to impersonate.
                    Dim hToken As IntPtr = New IntPtr(0)
                    ' Call LogonUser() to authenticate the user.

                    Dim loggedOn As Boolean = LogonUser(un, dominio, pw, LOGON32_LOGON_NEW_CREDENTIALS, LOGON32_PROVIDER_WINNT50, hToken)

                    ' Use the token to create a new WindowsIdentity object.
                    Using newId As New WindowsIdentity(hToken)
                    ' The WindowsIdentity is constructed from hToken before the handle is closed.
                    ' Swapping these two steps would pass the constructor a closed handle.
                    CloseHandle(hToken)
                    'Impersonate user
                    Using impersonatedUser As WindowsImpersonationContext = newId.Impersonate()


                        ' This runs inside the impersonation Using, so network access here uses
                        ' the LogonUser credentials. Leaving the Using by any path, including a
                        ' Return False, disposes the context and reverts to the original identity.
                        Try
                            ' Same 32-bit HKLM open as the local branch, but now the remote
                            ' connection authenticates as the impersonated account.
                            Using msTsProtectHKLM As Microsoft.Win32.RegistryKey = Microsoft.Win32.RegistryKey.OpenRemoteBaseKey(Microsoft.Win32.RegistryHive.LocalMachine, Host, Microsoft.Win32.RegistryView.Registry32)
                            Dim folder As String = "SOFTWARE"
                            Using msTsProtectHKLMSub As Microsoft.Win32.RegistryKey = msTsProtectHKLM.OpenSubKey(folder)

                                ' The same fixed success line as the local branch, again logged
                                ' once per query row.
                                FormServer.ListBox20.Items.Add("Accesed to Host")

                            End Using
                            End Using
                        Catch ex As Exception
                            ' Registry failures under impersonation are logged here. The Return
                            ' still passes through both End Using blocks, so impersonation is
                            ' undone and the identity disposed.
                            FormServer.ListBox20.Items.Add("Access to Host " & Host & " : " & ex.Message)
                            Return False
                        End Try
                    End Using
                    End Using
                Catch ex As Exception
                    ' If LogonUser fails, hToken keeps its zero value and the WindowsIdentity
                    ' constructor throws for it, so that failure is logged here along with any
                    ' other impersonation setup error.
                    FormServer.ListBox20.Items.Add("Access to Host " & Host & " : " & ex.Message)
                    Return False
                End Try


            End If


        Next
        ' Reached when every row passed the registry check, or when the WMI query returned no rows
        ' at all.
        Return True
    End Function

    'RECUPERAR EVENTOS DE UN SERVER CON CREDENCIALES

    Public Function read_event_new(ByVal Host As String, ByVal user As String, ByVal password As String, dominio As String)

        ' Instance method, so it writes to this form's ListBox20. It connects the same way as Test
        ' but has no impersonation, because WMI itself authenticates with the credentials. It
        ' returns True whenever the query runs, even if no event matches, in which case nothing is
        ' logged. It returns False only when executing or enumerating the query throws, and
        ' connection errors before the Try propagate to the caller.
        Dim wrapper As Object
        Dim Query_event As Object
        Dim list_server_name As List(Of String) = New List(Of String)
        Dim list_server_interface As List(Of String) = New List(Of String)

        'Objeto para recuperar informacion WMI
        wrapper = CreateObject("WbemScripting.SWbemLocator")

        'En el equipo local no se usan credenciales
        If System.Net.Dns.GetHostName = Host Then
            ' Same rule as in Test: an exact local host-name match drops the credentials, which
            ' WMI would refuse on a local connection.
            user = ""
            password = ""
        End If

        ' An empty user selects the plain connection under the process identity. Otherwise
        ' root\cimv2, MS_409 and the Kerberos authority built from dominio are used, matching
        ' Test.
        If user = "" Then
            'objeto WMI apuntando al host
            Query_event = wrapper.ConnectServer(Host)
        Else
            'objeto WMI apuntando al host
            Query_event = wrapper.ConnectServer(Host, "root\cimv2", user, password, "MS_409", "Kerberos:" & dominio)
        End If
        ' The cutoff starts one day before the current moment, and only its calendar date is used
        ' below.
        Dim last_month As Date = Now.AddDays(-1)

        ' Keeps the date part of that day and appends midnight, a zero fraction and the offset
        ' field as written, in the yyyyMMddHHmmss.ffffff layout of WMI datetime strings. The
        ' window therefore starts at midnight of the previous calendar day. A run at 23:00 covers
        ' about 47 hours, and a run at 00:30 about 24.5 hours.
        Dim last_month_full As String = last_month.ToString("yyyyMMdd") & "000000.000000-***"

        ' The filter matches only error events from that source with code 4011 in the Application
        ' log, generated since the computed date.
        Dim stringo As String = "SELECT *  FROM Win32_NTLogEvent  where Logfile='Application' and Type='Error' and SourceName='MSExchangeMailboxAssistants'  and EventCode=4011 and TimeGenerated >= '" & last_month_full & "'"


        ' WMI can raise errors either when ExecQuery is called or while its results are
        ' enumerated, and this Try covers both.
        Try
            'sentencia para realizar la consulta
            Dim EventoMult As Object = Query_event.ExecQuery(stringo)
            Dim events As List(Of Object) = New List(Of Object)
            ' Only the first matching event is stored and logged before Exit For, so at most one
            ' line appears however many events match. When none match, nothing is logged and the
            ' function still returns True.
            For Each xevent In EventoMult
                events.Add(xevent)

                ' The credential case and the local case log the same text and stop at the first
                ' event, so which path ran cannot be told from the output.
                If user = "" Then

                    ListBox20.Items.Add("EVENT LAST 24 HOURS RECOVER OK")
                    Exit For
                Else

                    ListBox20.Items.Add("EVENT LAST 24 HOURS RECOVER OK")
                    Exit For
                End If

            Next
        Catch ex As Exception
            ' Unlike Test, errors go to a modal message box instead of ListBox20, so the UI blocks
            ' until it is dismissed before False is returned.
            MsgBox(ex.Message)
            Return False
        End Try


        ' Callers learn whether an event was found only from the listbox line, not from this
        ' return value.
        Return True

    End Function


    ''' <summary>
    ''' Bound through Handles but empty, so tab selection changes trigger nothing from this code.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged


    End Sub

    ''' <summary>
    ''' Bound through Handles with an empty body, so changing the selected tab here has no effect.
    ''' </summary>
    Private Sub TabControl2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl2.SelectedIndexChanged
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only if attached with AddHandler elsewhere, and its body
    ''' is empty anyway.
    ''' </summary>
    Private Sub FormServer_ResizeEnd(sender As Object, e As EventArgs)


    End Sub

    ''' <summary>
    ''' Bound through Handles with an empty body, so value changes on this control are not acted on
    ''' here.
    ''' </summary>
    Private Sub NumericUpDown8_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown8.ValueChanged

    End Sub
End Class

Option Strict Off
Option Explicit On

Imports System.IO
Imports System.IO.Ports

Module ACx_INT

    '--►常数宣逍----------------------------------------------------------------------

    Public Const REGNAME1 As String = "CYVORIO"
    ''' <summary>
    ''' REGNAME1 above and REGNAME2 are the application and section names for every GetSetting call
    ''' in Main and StartCheck. REGNAME2 is also the name of the mutex that Main uses to refuse a
    ''' second running copy, so changing it also changes which instances see each other.
    ''' </summary>
    Public Const REGNAME2 As String = "VELDEVEX-AC001M"
    ''' <summary>
    ''' Each file name below is opened by bare name, so it resolves against the current directory;
    ''' Main changes that to the program folder before any Dir or FileOpen call. DataFile holds 95
    ''' Devicechk values, read when the user picks the saved device list.
    ''' </summary>
    Public Const DataFile As String = "Devicechk.dat"
    ''' <summary>
    ''' DataFile2 is read in both modes into inifile_data(1..AdrNo); in demo mode communicate copies
    ''' it into every device's SetData row.
    ''' </summary>
    Public Const DataFile2 As String = "inifile.tdf"
    Public Const DataFile1 As String = "ACDRChart.txt"
    ''' <summary>
    ''' ComFile holds AdrNo + 1 = 360 pairs of command text and numeric register address, read in
    ''' communicate's DOPORT state into CommandNo and CommandAdr by item position.
    ''' </summary>
    Public Const ComFile As String = "DadrACx.dat"
    ''' <summary>
    ''' NameOpenFile gives 95 channel names and TemperatureFile 95 unit strings; when either file is
    ''' missing Main fills defaults ("%" for units) and does not write the file.
    ''' </summary>
    Public Const NameOpenFile As String = "ACName.dat"
    Public Const TemperatureFile As String = "Temperature.dat"
    ''' <summary>
    ''' MailUserFile is read as six strings into MailUser(0..5) and MailSelectFile as twelve values
    ''' into MailSelect(0..11); when missing, neither is defaulted.
    ''' </summary>
    Public Const MailUserFile As String = "MailUser.dat"
    Public Const MailSelectFile As String = "MailSelect.dat"
    ''' <summary>
    ''' EVTColorFile holds sixteen Win32 color integers in the order of the EVTColor_ fields; Main
    ''' writes the defaults and marks the file read-only when it is missing.
    ''' </summary>
    Public Const EVTColorFile As String = "ACDRColor.txt"
    ''' <summary>
    ''' Each Chart file holds 95 pairs of a Check value and a Win32 color, interleaved channel by
    ''' channel, read into the PV, SV, MV and MV2 Check and Color arrays.
    ''' </summary>
    Public Const ChartPVFile As String = "ChartPV.dat"
    Public Const ChartSVFile As String = "ChartSV.dat"
    Public Const ChartMVFile As String = "ChartMV.dat"
    Public Const ChartMV2File As String = "ChartMV2.dat"

    ''' <summary>
    ''' Single-bit masks for 16-bit words; B15, written as &amp;H8000S, is the Short value -32768,
    ''' the sign bit, so a test on it must compare the masked result and not the sign.
    ''' </summary>
    Public Const B0 As Short = &H1S
    Public Const B1 As Short = &H2S
    Public Const B2 As Short = &H4S
    Public Const B3 As Short = &H8S
    Public Const B4 As Short = &H10S
    Public Const B5 As Short = &H20S
    Public Const B6 As Short = &H40S
    Public Const B7 As Short = &H80S
    Public Const B8 As Short = &H100S
    Public Const B9 As Short = &H200S
    Public Const B10 As Short = &H400S
    Public Const B11 As Short = &H800S
    Public Const B12 As Short = &H1000S
    Public Const B13 As Short = &H2000S
    Public Const B14 As Short = &H4000S
    Public Const B15 As Short = &H8000S
    '-----CommandType-----------------
    Public Const COMMTYPE_R As Short = &H20S  ' R : Read
    ''' <summary>
    ''' Command-type codes for the frame builder; the procedures in this module pass " " for a read
    ''' and "P" for a write in Sendcomm's Commod argument.
    ''' </summary>
    Public Const COMMTYPE_W As Short = &H50S  ' W,Q,P : Write

    '-----ram_write/ram_read CommandType--------------------------
    Public Const Ram_1b_rd As Short = &H60S
    ''' <summary>
    ''' RAM and EEPROM read and write command codes, kept beside the COMMTYPE pair.
    ''' </summary>
    Public Const Ram_2b_rd As Short = &H61S
    Public Const Ram_4b_rd As Short = &H22S
    Public Const Ram_1b_wr As Short = &H70S
    Public Const Ram_2b_wr As Short = &H71S
    Public Const Ram_4b_wr As Short = &H52S
    Public Const Eep_2b_rd As Short = &H62S
    Public Const Eep_2b_wr As Short = &H72S

    '-----ASCII - Code--------------------------------------------
    Public Const STX As Short = &H2S
    ''' <summary>
    ''' Frame control bytes; replies are classified by their first character against Chr(ACK) and
    ''' Chr(NAK).
    ''' </summary>
    Public Const ETX As Short = &H3S
    Public Const ACK As Short = &H6S
    Public Const NAK As Short = &H15S
    Public Const ESC As Short = &H1BS
    ''' <summary>
    ''' One-character strings of ACK and NAK, built at compile time from the Short codes above.
    ''' </summary>
    Public Const ACKN As String = Chr(ACK)
    Public Const NACKN As String = Chr(NAK)

    ''' <summary>
    ''' The same ACK and NAK codes as an enum, for code that wants a typed value.
    ''' </summary>
    Public Enum CharASCII As Short
        ACK = &H6S
        NAK = &H15S
    End Enum

    ''' <summary>
    ''' Item numbers that MakeTextdata shows for the chart's lines: SV, PV, MV1, MV2, running SV.
    ''' </summary>
    Public Enum DataKind
        ''' <summary>
        ''' SV is item position 1 in SetData; EU_V1 to LAST_SV are 109 to 112, the same values as
        ''' Com_0A00 to Com_0A03, so MakeTextdata routes them to MonPV, MonMV1, MonMV2 and MonSV.
        ''' </summary>
        SV = 1
        EU_V1 = 109
        EU_V2 = 110
        EU_V3 = 111
        LAST_SV = 112
    End Enum
    '-----ErroCode-----------------------------------------------
    Public Const ErrCode1 As Short = &H31S
    Public Const ErrCode2 As Short = &H32S
    Public Const ErrCode3 As Short = &H33S
    Public Const ErrCode4 As Short = &H34S
    Public Const ErrCode5 As Short = &H35S

    '-----------------------------------------------------------------------------------
    Public Const addres As Short = &H20S
    Public Const subaddres As Short = &H20S
    ''' <summary>
    ''' communicate accepts a device only when the hex value read from register "0000" equals
    ''' PRS_number_1; a zero value and any other value are handled as separate cases.
    ''' </summary>
    Public Const PRS_number_1 As Short = &H5B5S
    '--------------------------------------------------------------------------------

    '-----#Commad address---------------------------------------------------------------
    Public Declare Function timeGetTime Lib "winmm.dll" () As Integer

    ''' <summary>
    ''' ReadTime1 and ReadTime2 are declared for timing and are not read by the procedures in this
    ''' module.
    ''' </summary>
    Public ReadTime1 As Short
    Public ReadTime2 As Short
    ''' <summary>
    ''' monitorEnd ends Main's display loop; Monitor_end_err sets it before closing the port.
    ''' </summary>
    Public monitorEnd As Boolean
    ''' <summary>
    ''' Main, SetSpeed and communicate wait in DoEvents loops until StepEnd is True and then set it
    ''' back to False, so each wait needs a fresh True.
    ''' </summary>
    Public StepEnd As Boolean
    ''' <summary>
    ''' CommState holds one of the DO constants; communicate moves DOPORT to DOSPEED to DOPRS to
    ''' DOCHEK, and Setdata_read sets DOMONITOR while it reads.
    ''' </summary>
    Public CommState As Short
    ''' <summary>
    ''' State codes for CommState; communicate handles DOPORT, DOSPEED and DOPRS and leaves its loop
    ''' when the state becomes DOCHEK.
    ''' </summary>
    Public Const DOPORT As Short = 0
    Public Const DOSPEED As Short = 1
    Public Const DOPRS As Short = 2
    Public Const DOREAD As Short = 3
    Public Const DOCHEK As Short = 4
    Public Const DOSET As Short = 5
    Public Const DOPID As Short = 6
    Public Const DOMONITOR As Short = 7
    Public Const DOCONF As Short = 8
    Public Const DOKIKISET As Short = 9

    ''' <summary>
    ''' The serial object is created here and again in Main; Monitor_end_err closes its port and
    ''' sets it to Nothing just before ending the program.
    ''' </summary>
    Public ACxCom As ShinkoComm_V100.STDComm = New ShinkoComm_V100.STDComm()

    ''' <summary>
    ''' Per-device arrays are sized 0 to 95 while the device loops run 0 to 94. ACx15A(DevNo) is 1
    ''' when bit &amp;H4000 of MonOPUSE is set and 0 otherwise; MakeAlarmACT reads it for alarm type
    ''' 15.
    ''' </summary>
    Public ACx15A(95) As Short '2010/05/11 
    ''' <summary>
    ''' Set to 1 by Setdata_read after a device's full item read.
    ''' </summary>
    Public SetDataRead(95) As Short
    ''' <summary>
    ''' Devicechk codes in this module: 0 skips the device, 1 marks it in use, -1 keeps it listed
    ''' but makes Setdata_read stop at its first failed read, and 2 marks demo devices; DevCnt
    ''' counts every nonzero entry.
    ''' </summary>
    Public Devicechk(95) As Short
    Public Chname(95) As String
    Public ChTemp(95) As String
    ''' <summary>
    ''' Only entries 0 to 5 are loaded by Main; the rest stay Nothing.
    ''' </summary>
    Public MailUser(10) As String
    Public MailSelect(11) As Short
    Public EVTColorSet(15) As Integer
    ''' <summary>
    ''' Alarm history table of text, 5 rows by 301 columns.
    ''' </summary>
    Public AlarmHistory(4, 300) As String

    Public ALMCnt As Integer
    Public Xcount As Single
    Public Xcount_X As Single
    Public Xcount_old As Single
    Public Ydot1 As Single
    Public Ydot2 As Single
    Public Ydot3 As Single
    Public Ydot4 As Single
    Public Dt_old_PV As Single
    Public Ydot_old_PV As Single
    Public Dt_old_SV As Single
    Public Ydot_old_SV As Single
    Public Dt_old_MV1 As Single
    Public Ydot_old_MV1 As Single
    Public Dt_old_MV2 As Single
    Public Ydot_old_MV2 As Single
    Public Programflg As Boolean
    Public Programflg2 As Boolean
    Public EIMemory As Integer
    Public EIMemory2 As Integer
    Public SetRead As Short

    Public SetReadFlg As Boolean
    ''' <summary>
    ''' Serial settings come from the registry as strings and SetSpeed assigns them to the ACxCom
    ''' properties; Parity_I is derived as 0 for "NONE", 1 for "ODD" and 2 for any other text.
    ''' </summary>
    Public CommPort As String
    Public Speed As String
    Public Databit As String
    Public Parity As String
    Public Parity_I As Short
    Public Stopbit As String
    ''' <summary>
    ''' Send goes to ACxCom.Sendwait and Timeout to ACxCom.TimeOut; Main sets Timeout to 150, and
    ''' SetPara puts it back after using 2500 for Com_0030.
    ''' </summary>
    Public Send As String
    Public Timeout As String
    ''' <summary>
    ''' Both passwords are read from the registry with an empty default.
    ''' </summary>
    Public ACxPass As String
    Public MailPass As String
    ''' <summary>
    ''' Results of the last device probed in communicate's scan; they are overwritten for each
    ''' address.
    ''' </summary>
    Public RD_PRS_number As Short
    Public RD_VER_number As Short
    Public RD_TYPE As Short
    Public Flg_2CH As Short
    ''' <summary>
    ''' -1 when the UI culture name starts with "ja", 0 otherwise.
    ''' </summary>
    Public Flg_Language As Short
    Public Flg_Transmit As Short
    Public Flg_Outside As Short
    Public TransmitNo As Integer
    Public Flg_Secret As Short
    Public INPUT_number As Short

    ''' <summary>
    ''' Input type codes 0 to 15 kept as named constants.
    ''' </summary>
    Public Const K1370input As Short = 0
    Public Const K400input As Short = 1
    Public Const T400input As Short = 2
    Public Const Pt850input As Short = 3
    Public Const Pt100input As Short = 4
    Public Const JPt500input As Short = 5
    Public Const DC20mAinput As Short = 6
    Public Const DC10mVinput As Short = 7
    Public Const DC50mVinput As Short = 8
    Public Const DC100mVinput As Short = 9
    Public Const DC1Vinput As Short = 10
    Public Const DC5Vinput As Short = 11
    Public Const DC10Vinput As Short = 12
    Public Const SPt850input As Short = 13
    Public Const SPt100input As Short = 14
    Public Const SJPt500input As Short = 15

    ''' <summary>
    ''' Each Com_ constant is a position from 0 to 359 in the item table, not a register address:
    ''' SetData, SetData2, inifile_data, CommandNo and CommandAdr are indexed by it, and the address
    ''' sent is Hex(CommandAdr(position)). Positions follow name order except the last two, Com_00E5
    ''' = 358 and Com_0A0A = 359, added after Com_2057, which is why AdrNo is 359.
    ''' </summary>
    Public Const Com_0000 As Short = 0
    Public Const Com_0001 As Short = 1
    Public Const Com_0002 As Short = 2
    Public Const Com_0003 As Short = 3
    Public Const Com_0004 As Short = 4
    Public Const Com_0005 As Short = 5
    Public Const Com_0006 As Short = 6
    Public Const Com_0007 As Short = 7
    Public Const Com_0008 As Short = 8
    Public Const Com_0009 As Short = 9
    Public Const Com_000A As Short = 10
    Public Const Com_000B As Short = 11
    Public Const Com_0010 As Short = 12
    Public Const Com_0011 As Short = 13
    Public Const Com_0020 As Short = 14
    Public Const Com_0021 As Short = 15
    Public Const Com_0022 As Short = 16
    Public Const Com_0023 As Short = 17
    Public Const Com_0024 As Short = 18
    Public Const Com_0025 As Short = 19
    Public Const Com_0026 As Short = 20
    Public Const Com_0030 As Short = 21
    Public Const Com_0031 As Short = 22
    Public Const Com_0032 As Short = 23
    Public Const Com_0033 As Short = 24
    Public Const Com_0034 As Short = 25
    Public Const Com_0035 As Short = 26
    Public Const Com_0040 As Short = 27
    Public Const Com_0041 As Short = 28
    Public Const Com_0042 As Short = 29
    Public Const Com_0043 As Short = 30
    Public Const Com_0044 As Short = 31
    Public Const Com_0045 As Short = 32
    Public Const Com_0046 As Short = 33
    Public Const Com_0047 As Short = 34
    Public Const Com_0048 As Short = 35
    Public Const Com_0049 As Short = 36
    Public Const Com_004A As Short = 37
    Public Const Com_004B As Short = 38
    Public Const Com_004C As Short = 39
    Public Const Com_0050 As Short = 40
    Public Const Com_0051 As Short = 41
    Public Const Com_0052 As Short = 42
    Public Const Com_0053 As Short = 43
    Public Const Com_0060 As Short = 44
    Public Const Com_0061 As Short = 45
    Public Const Com_0062 As Short = 46
    Public Const Com_0063 As Short = 47
    Public Const Com_0064 As Short = 48
    Public Const Com_0065 As Short = 49
    Public Const Com_0066 As Short = 50
    Public Const Com_0067 As Short = 51
    Public Const Com_0068 As Short = 52
    Public Const Com_0069 As Short = 53
    Public Const Com_006A As Short = 54
    Public Const Com_006B As Short = 55
    Public Const Com_006C As Short = 56
    Public Const Com_006D As Short = 57
    Public Const Com_006E As Short = 58
    Public Const Com_006F As Short = 59
    Public Const Com_0070 As Short = 60
    Public Const Com_0071 As Short = 61
    Public Const Com_0072 As Short = 62
    Public Const Com_0073 As Short = 63
    Public Const Com_0074 As Short = 64
    Public Const Com_0075 As Short = 65
    Public Const Com_0076 As Short = 66
    Public Const Com_0077 As Short = 67
    Public Const Com_0078 As Short = 68
    Public Const Com_0079 As Short = 69
    Public Const Com_007A As Short = 70
    Public Const Com_007B As Short = 71
    Public Const Com_007C As Short = 72
    Public Const Com_007D As Short = 73
    Public Const Com_007E As Short = 74
    Public Const Com_007F As Short = 75
    Public Const Com_0090 As Short = 76
    Public Const Com_0091 As Short = 77
    Public Const Com_0092 As Short = 78
    Public Const Com_0093 As Short = 79
    Public Const Com_00A0 As Short = 80
    Public Const Com_00A1 As Short = 81
    Public Const Com_00A2 As Short = 82
    Public Const Com_00A3 As Short = 83
    Public Const Com_00B0 As Short = 84
    Public Const Com_00B1 As Short = 85
    Public Const Com_00B2 As Short = 86
    Public Const Com_00C0 As Short = 87
    Public Const Com_00C1 As Short = 88
    Public Const Com_00C2 As Short = 89
    Public Const Com_00C3 As Short = 90
    Public Const Com_00C4 As Short = 91
    Public Const Com_00C5 As Short = 92
    Public Const Com_00C6 As Short = 93
    Public Const Com_00C7 As Short = 94
    Public Const Com_00C8 As Short = 95
    Public Const Com_00C9 As Short = 96
    Public Const Com_00CA As Short = 97
    Public Const Com_00D0 As Short = 98
    Public Const Com_00D1 As Short = 99
    Public Const Com_00D2 As Short = 100
    Public Const Com_00D3 As Short = 101
    Public Const Com_00D4 As Short = 102
    Public Const Com_00E0 As Short = 103
    Public Const Com_00E1 As Short = 104
    Public Const Com_00E2 As Short = 105
    Public Const Com_00E3 As Short = 106
    Public Const Com_00E4 As Short = 107
    Public Const Com_00F0 As Short = 108
    ''' <summary>
    ''' Positions 109 to 118 (Com_0A00 to Com_0A09) are kept in the Mon arrays by ReadDataSet and
    ''' MakeTextdata instead of SetData; Com_0A10 at 119 is not in those lists and lands in SetData.
    ''' </summary>
    Public Const Com_0A00 As Short = 109
    Public Const Com_0A01 As Short = 110
    Public Const Com_0A02 As Short = 111
    Public Const Com_0A03 As Short = 112
    Public Const Com_0A04 As Short = 113
    Public Const Com_0A05 As Short = 114
    Public Const Com_0A06 As Short = 115
    Public Const Com_0A07 As Short = 116
    Public Const Com_0A08 As Short = 117
    Public Const Com_0A09 As Short = 118
    Public Const Com_0A10 As Short = 119
    ''' <summary>
    ''' Positions 120 to 122 are read by StartdataRead and stored in MonVERSION, MonOPUSE and
    ''' MonSETTYPE.
    ''' </summary>
    Public Const Com_0C00 As Short = 120
    Public Const Com_0C01 As Short = 121
    Public Const Com_0C02 As Short = 122
    ''' <summary>
    ''' Positions 123 to 317 form fifteen blocks of thirteen items, Com_1110 to Com_111C up to
    ''' Com_11F0 to Com_11FC. Offsets 3 and 4 of each block (126/127, 139/140 and so on) belong to
    ''' the first alarm in Limitchk_alarm and Change_EVT1, offsets 5 and 6 to the second, up to 11
    ''' and 12 for the fifth.
    ''' </summary>
    Public Const Com_1110 As Short = 123
    Public Const Com_1111 As Short = 124
    Public Const Com_1112 As Short = 125
    Public Const Com_1113 As Short = 126
    Public Const Com_1114 As Short = 127
    Public Const Com_1115 As Short = 128
    Public Const Com_1116 As Short = 129
    Public Const Com_1117 As Short = 130
    Public Const Com_1118 As Short = 131
    Public Const Com_1119 As Short = 132
    Public Const Com_111A As Short = 133
    Public Const Com_111B As Short = 134
    Public Const Com_111C As Short = 135
    Public Const Com_1120 As Short = 136
    Public Const Com_1121 As Short = 137
    Public Const Com_1122 As Short = 138
    Public Const Com_1123 As Short = 139
    Public Const Com_1124 As Short = 140
    Public Const Com_1125 As Short = 141
    Public Const Com_1126 As Short = 142
    Public Const Com_1127 As Short = 143
    Public Const Com_1128 As Short = 144
    Public Const Com_1129 As Short = 145
    Public Const Com_112A As Short = 146
    Public Const Com_112B As Short = 147
    Public Const Com_112C As Short = 148
    Public Const Com_1130 As Short = 149
    Public Const Com_1131 As Short = 150
    Public Const Com_1132 As Short = 151
    Public Const Com_1133 As Short = 152
    Public Const Com_1134 As Short = 153
    Public Const Com_1135 As Short = 154
    Public Const Com_1136 As Short = 155
    Public Const Com_1137 As Short = 156
    Public Const Com_1138 As Short = 157
    Public Const Com_1139 As Short = 158
    Public Const Com_113A As Short = 159
    Public Const Com_113B As Short = 160
    Public Const Com_113C As Short = 161
    Public Const Com_1140 As Short = 162
    Public Const Com_1141 As Short = 163
    Public Const Com_1142 As Short = 164
    Public Const Com_1143 As Short = 165
    Public Const Com_1144 As Short = 166
    Public Const Com_1145 As Short = 167
    Public Const Com_1146 As Short = 168
    Public Const Com_1147 As Short = 169
    Public Const Com_1148 As Short = 170
    Public Const Com_1149 As Short = 171
    Public Const Com_114A As Short = 172
    Public Const Com_114B As Short = 173
    Public Const Com_114C As Short = 174
    Public Const Com_1150 As Short = 175
    Public Const Com_1151 As Short = 176
    Public Const Com_1152 As Short = 177
    Public Const Com_1153 As Short = 178
    Public Const Com_1154 As Short = 179
    Public Const Com_1155 As Short = 180
    Public Const Com_1156 As Short = 181
    Public Const Com_1157 As Short = 182
    Public Const Com_1158 As Short = 183
    Public Const Com_1159 As Short = 184
    Public Const Com_115A As Short = 185
    Public Const Com_115B As Short = 186
    Public Const Com_115C As Short = 187
    Public Const Com_1160 As Short = 188
    Public Const Com_1161 As Short = 189
    Public Const Com_1162 As Short = 190
    Public Const Com_1163 As Short = 191
    Public Const Com_1164 As Short = 192
    Public Const Com_1165 As Short = 193
    Public Const Com_1166 As Short = 194
    Public Const Com_1167 As Short = 195
    Public Const Com_1168 As Short = 196
    Public Const Com_1169 As Short = 197
    Public Const Com_116A As Short = 198
    Public Const Com_116B As Short = 199
    Public Const Com_116C As Short = 200
    Public Const Com_1170 As Short = 201
    Public Const Com_1171 As Short = 202
    Public Const Com_1172 As Short = 203
    Public Const Com_1173 As Short = 204
    Public Const Com_1174 As Short = 205
    Public Const Com_1175 As Short = 206
    Public Const Com_1176 As Short = 207
    Public Const Com_1177 As Short = 208
    Public Const Com_1178 As Short = 209
    Public Const Com_1179 As Short = 210
    Public Const Com_117A As Short = 211
    Public Const Com_117B As Short = 212
    Public Const Com_117C As Short = 213
    Public Const Com_1180 As Short = 214
    Public Const Com_1181 As Short = 215
    Public Const Com_1182 As Short = 216
    Public Const Com_1183 As Short = 217
    Public Const Com_1184 As Short = 218
    Public Const Com_1185 As Short = 219
    Public Const Com_1186 As Short = 220
    Public Const Com_1187 As Short = 221
    Public Const Com_1188 As Short = 222
    Public Const Com_1189 As Short = 223
    Public Const Com_118A As Short = 224
    Public Const Com_118B As Short = 225
    Public Const Com_118C As Short = 226
    Public Const Com_1190 As Short = 227
    Public Const Com_1191 As Short = 228
    Public Const Com_1192 As Short = 229
    Public Const Com_1193 As Short = 230
    Public Const Com_1194 As Short = 231
    Public Const Com_1195 As Short = 232
    Public Const Com_1196 As Short = 233
    Public Const Com_1197 As Short = 234
    Public Const Com_1198 As Short = 235
    Public Const Com_1199 As Short = 236
    Public Const Com_119A As Short = 237
    Public Const Com_119B As Short = 238
    Public Const Com_119C As Short = 239
    Public Const Com_11A0 As Short = 240
    Public Const Com_11A1 As Short = 241
    Public Const Com_11A2 As Short = 242
    Public Const Com_11A3 As Short = 243
    Public Const Com_11A4 As Short = 244
    Public Const Com_11A5 As Short = 245
    Public Const Com_11A6 As Short = 246
    Public Const Com_11A7 As Short = 247
    Public Const Com_11A8 As Short = 248
    Public Const Com_11A9 As Short = 249
    Public Const Com_11AA As Short = 250
    Public Const Com_11AB As Short = 251
    Public Const Com_11AC As Short = 252
    Public Const Com_11B0 As Short = 253
    Public Const Com_11B1 As Short = 254
    Public Const Com_11B2 As Short = 255
    Public Const Com_11B3 As Short = 256
    Public Const Com_11B4 As Short = 257
    Public Const Com_11B5 As Short = 258
    Public Const Com_11B6 As Short = 259
    Public Const Com_11B7 As Short = 260
    Public Const Com_11B8 As Short = 261
    Public Const Com_11B9 As Short = 262
    Public Const Com_11BA As Short = 263
    Public Const Com_11BB As Short = 264
    Public Const Com_11BC As Short = 265
    Public Const Com_11C0 As Short = 266
    Public Const Com_11C1 As Short = 267
    Public Const Com_11C2 As Short = 268
    Public Const Com_11C3 As Short = 269
    Public Const Com_11C4 As Short = 270
    Public Const Com_11C5 As Short = 271
    Public Const Com_11C6 As Short = 272
    Public Const Com_11C7 As Short = 273
    Public Const Com_11C8 As Short = 274
    Public Const Com_11C9 As Short = 275
    Public Const Com_11CA As Short = 276
    Public Const Com_11CB As Short = 277
    Public Const Com_11CC As Short = 278
    Public Const Com_11D0 As Short = 279
    Public Const Com_11D1 As Short = 280
    Public Const Com_11D2 As Short = 281
    Public Const Com_11D3 As Short = 282
    Public Const Com_11D4 As Short = 283
    Public Const Com_11D5 As Short = 284
    Public Const Com_11D6 As Short = 285
    Public Const Com_11D7 As Short = 286
    Public Const Com_11D8 As Short = 287
    Public Const Com_11D9 As Short = 288
    Public Const Com_11DA As Short = 289
    Public Const Com_11DB As Short = 290
    Public Const Com_11DC As Short = 291
    Public Const Com_11E0 As Short = 292
    Public Const Com_11E1 As Short = 293
    Public Const Com_11E2 As Short = 294
    Public Const Com_11E3 As Short = 295
    Public Const Com_11E4 As Short = 296
    Public Const Com_11E5 As Short = 297
    Public Const Com_11E6 As Short = 298
    Public Const Com_11E7 As Short = 299
    Public Const Com_11E8 As Short = 300
    Public Const Com_11E9 As Short = 301
    Public Const Com_11EA As Short = 302
    Public Const Com_11EB As Short = 303
    Public Const Com_11EC As Short = 304
    Public Const Com_11F0 As Short = 305
    Public Const Com_11F1 As Short = 306
    Public Const Com_11F2 As Short = 307
    Public Const Com_11F3 As Short = 308
    Public Const Com_11F4 As Short = 309
    Public Const Com_11F5 As Short = 310
    Public Const Com_11F6 As Short = 311
    Public Const Com_11F7 As Short = 312
    Public Const Com_11F8 As Short = 313
    Public Const Com_11F9 As Short = 314
    Public Const Com_11FA As Short = 315
    Public Const Com_11FB As Short = 316
    Public Const Com_11FC As Short = 317
    ''' <summary>
    ''' Positions 318 to 357 form five blocks of eight; MakeTextdata's Paraset tables take offsets
    ''' 0, 1, 3 and 4 of each block, which are 318, 319, 321 and 322 in the first.
    ''' </summary>
    Public Const Com_2010 As Short = 318
    Public Const Com_2011 As Short = 319
    Public Const Com_2012 As Short = 320
    Public Const Com_2013 As Short = 321
    Public Const Com_2014 As Short = 322
    Public Const Com_2015 As Short = 323
    Public Const Com_2016 As Short = 324
    Public Const Com_2017 As Short = 325
    Public Const Com_2020 As Short = 326
    Public Const Com_2021 As Short = 327
    Public Const Com_2022 As Short = 328
    Public Const Com_2023 As Short = 329
    Public Const Com_2024 As Short = 330
    Public Const Com_2025 As Short = 331
    Public Const Com_2026 As Short = 332
    Public Const Com_2027 As Short = 333
    Public Const Com_2030 As Short = 334
    Public Const Com_2031 As Short = 335
    Public Const Com_2032 As Short = 336
    Public Const Com_2033 As Short = 337
    Public Const Com_2034 As Short = 338
    Public Const Com_2035 As Short = 339
    Public Const Com_2036 As Short = 340
    Public Const Com_2037 As Short = 341
    Public Const Com_2040 As Short = 342
    Public Const Com_2041 As Short = 343
    Public Const Com_2042 As Short = 344
    Public Const Com_2043 As Short = 345
    Public Const Com_2044 As Short = 346
    Public Const Com_2045 As Short = 347
    Public Const Com_2046 As Short = 348
    Public Const Com_2047 As Short = 349
    Public Const Com_2050 As Short = 350
    Public Const Com_2051 As Short = 351
    Public Const Com_2052 As Short = 352
    Public Const Com_2053 As Short = 353
    Public Const Com_2054 As Short = 354
    Public Const Com_2055 As Short = 355
    Public Const Com_2056 As Short = 356
    Public Const Com_2057 As Short = 357
    ''' <summary>
    ''' Appended positions; ReadDataSet and MakeTextdata give Com_0A0A the bar-graph value in
    ''' Monbar_graph.
    ''' </summary>
    Public Const Com_00E5 As Short = 358
    Public Const Com_0A0A As Short = 359

    ''' <summary>
    ''' Position of the item being edited; SetPara writes it, and Limitchk_sensor and Limitchk_alarm
    ''' choose limits from it.
    ''' </summary>
    Public SetNo As Short

    'グラフの線色
    Public EVTColor_UP As Integer
    ''' <summary>
    ''' Event colors as Win32 RGB integers, in the order they are stored in EVTColorFile and
    ''' converted to co1 to co16.
    ''' </summary>
    Public EVTColor_DOWN As Integer
    Public EVTColor_EI1 As Integer
    Public EVTColor_EI2 As Integer
    Public EVTColor_EI3 As Integer
    Public EVTColor_EI4 As Integer
    Public EVTColor_EVT1 As Integer
    Public EVTColor_EVT2 As Integer
    Public EVTColor_EVT3 As Integer
    Public EVTColor_EVT4 As Integer
    Public EVTColor_EVT5 As Integer
    Public EVTColor_AT As Integer
    Public EVTColor_OUT1 As Integer
    Public EVTColor_OUT2 As Integer
    Public EVTColor_ComErr As Integer
    Public EVTColor_WAIT As Integer

    Public ChartSelect As Integer
    ''' <summary>
    ''' co1 to co16 are EVTColor_UP to EVTColor_WAIT converted by ColorTranslator.FromWin32 in Main,
    ''' in that order.
    ''' </summary>
    Public co1 As Color
    Public co2 As Color
    Public co3 As Color
    Public co4 As Color
    Public co5 As Color
    Public co6 As Color
    Public co7 As Color
    Public co8 As Color
    Public co9 As Color
    Public co10 As Color
    Public co11 As Color
    Public co12 As Color
    Public co13 As Color
    Public co14 As Color
    Public co15 As Color
    Public co16 As Color

    ''' <summary>
    ''' Set to 1 after the first acknowledged read from a device in StartdataRead or Setdata_read.
    ''' </summary>
    Public FirstData(95) As Short

    Public ErrSW(95, 20) As Integer

    ''' <summary>
    ''' PVCheck and PVColor come from ChartPVFile and likewise for SV, MV and MV2; the co arrays
    ''' below are the same colors converted to Color.
    ''' </summary>
    Public PVCheck(95) As Short
    Public SVCheck(95) As Short
    Public MVCheck(95) As Short
    Public MV2Check(95) As Short
    Public PVErr(95) As Integer
    Public SVErr(95) As Integer
    Public MVErr(95) As Integer
    Public MV2Err(95) As Integer
    Public MV2OPUSE(95) As Short
    Public Dt1(95) As Single
    Public Dt2(95) As Single
    Public Dt3(95) As Single
    Public Dt4(95) As Single
    Public Power_flg(95) As Boolean
    Public Dummy_flg(95) As Boolean

    ''' <summary>
    ''' AdrNo is the highest item position and the upper bound of the item arrays, 360 slots from 0
    ''' to 359. Module fields are initialized in textual order, so it must stay declared above the
    ''' arrays it sizes.
    ''' </summary>
    Public AdrNo As Long = 359L

    Public setflgSH As Short '2010/06/01

    ''' <summary>
    ''' SetData is the working copy of every item for each device, written by ReadDataSet and by the
    ''' edit forms.
    ''' </summary>
    Public SetData(95, AdrNo) As Short
    ''' <summary>
    ''' SetPara copies SetData2(DevNo, SetNo) back into SetData whenever a write is skipped or
    ''' refused, so it must hold the last accepted value.
    ''' </summary>
    Public SetData2(95, AdrNo) As Short

    '計測値格納用
    Public MonPV(95) As Short
    Public MonSV(95) As Short
    Public MonMV1(95) As Short
    Public MonMV2(95) As Short
    Public MonTIME(95) As Short
    Public MonTIME2(95) As Short
    Public MonSTEP(95) As Short
    Public MonSTATUS1(95) As Short
    Public MonSTATUS2(95) As Short
    Public MonCT1(95) As Short
    Public MonCT2(95) As Short
    Public MonVERSION(95) As Short
    Public MonOPUSE(95) As Short
    Public MonSETTYPE(95) As Short

    ''' <summary>
    ''' Filled from Com_0A0A; MakeTextdata shows it with one decimal.
    ''' </summary>
    Public Monbar_graph(95) As Short
    Public PVColor(95) As Integer
    Public SVColor(95) As Integer
    Public MVColor(95) As Integer
    Public MV2Color(95) As Integer
    Public PVco(95) As Color
    Public SVco(95) As Color
    Public MVco(95) As Color
    Public MV2co(95) As Color
    '2X16 = 32bit

    Public inifile_data(AdrNo) As Integer
    Public Chart_Item(6) As Integer

    ''' <summary>
    ''' CommandNo keeps each item's command text from ComFile; SetSpeed probes with four characters
    ''' from position 5 of CommandNo(1). Elsewhere an item's address is four hex digits of
    ''' CommandAdr: a value of 10 gives Hex "A", then "0000A", then Right 4 gives "000A".
    ''' </summary>
    Public CommandNo(AdrNo) As String
    Public CommandAdr(AdrNo) As Long

    Public LoadResString(500) As Object

    Public OnOffFlg(95) As Boolean
    Public tabNo2Flg(95) As Boolean
    ''' <summary>
    ''' 0 to 3 from the version check in communicate's scan; demo mode sets 3 for every device.
    ''' </summary>
    Public ACx_Version(95) As Short
    Public Nextadd As Integer
    '-----Automatic time Setting-----------------------------------
    Public nowtim_H As Integer
    Public nowtim_M As Integer
    Public nowtim_S As Integer
    Public nowtime As Integer
    Public addtim As Integer
    Public timeflg1 As Boolean
    Public timeflg2 As Boolean

    Public TraceStartflg As Boolean
    Public LogStartflg As Boolean
    Public LogErrflg As Boolean
    Public LogFileflg As Boolean
    '----- Chart Parameter----------------------------------------
    Public High_lim As Short
    Public Low_lim As Short
    ''' <summary>
    ''' Chart settings read from DataFile1 in the order ChartSave writes them.
    ''' </summary>
    Public Chart_Xmode As Short
    Public Chart_Xtime As Short
    Public Chart_YSH As Short
    Public Chart_YSL As Short
    Public Chart_Y As Short
    Public Chart_Synchro As Integer
    Public Chart_Synchro2 As Integer
    Public Chart_Old_PV As Single
    Public Chart_Old_SV As Single
    Public Chart_Old_MV1 As Single
    Public Chart_Old_MV2 As Single

    Public restartflg1 As Boolean
    Public restartflg2 As Boolean
    Public restartflg3 As Boolean
    Public restartflg4 As Boolean

    Public Dotcount As Integer
    ''' <summary>
    ''' Each of these Single arrays is 96 × 27001 × 4 bytes, about 10.4 MB, so the sixteen take
    ''' roughly 166 MB once the module is initialized.
    ''' </summary>
    Public PVX1(95, 27000) As Single
    Public PVY1(95, 27000) As Single
    Public PVX2(95, 27000) As Single
    Public PVY2(95, 27000) As Single
    Public SVX1(95, 27000) As Single
    Public SVY1(95, 27000) As Single
    Public SVX2(95, 27000) As Single
    Public SVY2(95, 27000) As Single
    Public MVX1(95, 27000) As Single
    Public MVY1(95, 27000) As Single
    Public MVX2(95, 27000) As Single
    Public MVY2(95, 27000) As Single
    Public MVX3(95, 27000) As Single
    Public MVY3(95, 27000) As Single
    Public MVX4(95, 27000) As Single
    Public MVY4(95, 27000) As Single
    ''' <summary>
    ''' Per-device dot flags for the chart, one per line kind, with the same 96 × 27001 shape as the
    ''' coordinate arrays.
    ''' </summary>
    Public Dotcount_flg1(95, 27000) As Boolean
    Public Dotcount_flg2(95, 27000) As Boolean
    Public Dotcount_flg3(95, 27000) As Boolean
    Public Dotcount_flg4(95, 27000) As Boolean
    Public prg_pidno(94, 9, 9) As Integer

    Public Mainasu As Boolean
    Public MAXscal As Single
    Public MINscal As Single
    Public Fullscal As Single
    Public Scaldot_Y As Single
    Public Scaldot_X As Single

    ''' <summary>
    ''' communicate sets SelCh to the first listed device, the one whose full item list it reads.
    ''' </summary>
    Public SelCh As Integer
    ''' <summary>
    ''' SetPara picks the label set from SelCh2's Com_0090 value.
    ''' </summary>
    Public SelCh2 As Integer
    ''' <summary>
    ''' SelCh3 is the device that Limitchk_sensor, Limitchk_alarm, the Change_EVT procedures and
    ''' MakeAlarmACT read or query.
    ''' </summary>
    Public SelCh3 As Integer
    Public SetChanel As Integer
    ''' <summary>
    ''' Full path of the history text file, built once by Main from the start time.
    ''' </summary>
    Public historyname As String

    Public ATflg(95) As Boolean
    Public datachangeflg As Boolean          '変化スイッチに関連するフラグ
    Public DevFlg As Boolean                 'デバイス設定の開始設定のときTrue

    ''' <summary>
    ''' Set True when a device passes the version check in communicate's scan.
    ''' </summary>
    Private Dev1Flg As Boolean

    Public DP As Boolean
    Public DecimalPoint As Short
    Public ReadState As Integer
    Public Setdecmflg As Boolean
    Public Nowsetdata As Short
    Public ItemNo As Short
    Public ReadNo As Short
    Public ReDevNo As Integer
    Public SetDevNo As Integer
    Public EndDevNo As Integer
    Public EndCheck As Integer
    Public StartSelectflg As Boolean
    Public MVScrollFlg As Boolean
    ''' <summary>
    ''' Progress counter for ReadDisp.WaitBar, advanced by communicate, StartdataRead and
    ''' Setdata_read.
    ''' </summary>
    Public WaitData As Integer
    ''' <summary>
    ''' Number of nonzero Devicechk entries after the scan.
    ''' </summary>
    Public DevCnt As Integer
    Public HelpPath As String
    Public Setdatareadflg As Boolean
    Public Kiki_CopyNo As Short

    ''' <summary>
    ''' In demo mode no port is opened and communicate fills simulated values.
    ''' </summary>
    Public Demoflg As Boolean
    ''' <summary>
    ''' True when the user declined the device dialog, so every address is probed and silent ones
    ''' are cleared.
    ''' </summary>
    Public AutoFlg As Boolean
    ''' <summary>
    ''' Held in a module field so the mutex stays referenced, and the single-instance lock held, for
    ''' the life of the program.
    ''' </summary>
    Public objMutex As System.Threading.Mutex

    ''' <summary>
    ''' Monitor_end_err waits until this is False before closing the port.
    ''' </summary>
    Public TxRx_flg As Boolean

    '------------------------------------------------------------------

    Public Sub Main()

        Dim Message As String
        Dim MessageG As String
        Dim MessageTemp As String '地方設定Message

        Dim i As Integer
        Dim FileID As Integer

        Dim FilePath As String


        ' DevFlg turns True only once a device list is chosen by dialog or loaded from DataFile;
        ' it makes the scan skip unchecked devices.
        DevFlg = False

        ' Takes the first two letters of the UI culture name, so "ja-JP" gives "ja" and
        ' Flg_Language becomes -1.
        MessageTemp = Left(System.Threading.Thread.CurrentThread.CurrentUICulture.Name, 2)
        '2010/04/02
        If MessageTemp = "ja" Then
            Flg_Language = -1
        Else
            Flg_Language = 0
        End If


        ' From here any runtime error jumps to ErrHandler, whose Resume Next continues at the
        ' statement after the failing one; a missing DataFile2, for example, makes the open and
        ' each Input fail in turn, leaving inifile_data at zero instead of stopping start-up.
        On Error GoTo ErrHandler
        ' The mutex is created without ownership; WaitOne(0, False) returns at once, and False
        ' means another process already holds it.
        objMutex = New System.Threading.Mutex(False, REGNAME2)
        '起動中であればタスクを終了
        If Not objMutex.WaitOne(0, False) Then
            ' A second copy shows msg011, releases its handle and ends.
            MessageBox.Show(My.Resources.msg011)
            objMutex.Close()
            End
        End If

        ' Replaces the instance made by the field initializer.
        ACxCom = New ShinkoComm_V100.STDComm()

        '2015/01/20 Ver001.0.0.1
        'デフォルトの動作カレントパス取得
        FilePath = System.Windows.Forms.Application.StartupPath
        '2015/01/20 Ver001.0.0.1
        'デフォルトの動作カレントパスをアプリケーションのパスに変更
        '.vshost.exe対応
        ChDrive(My.Application.Info.DirectoryPath)
        ' Makes the program folder the current directory, so the bare file names in the constants
        ' and the Dir calls below resolve there whatever folder the program was started from.
        ChDir(My.Application.Info.DirectoryPath)


        ' Dir with the Directory attribute returns "" when the folder is absent, and only then is
        ' it created under the program folder.
        If Dir("Logging", FileAttribute.Directory) = "" Then
            MkDir(My.Application.Info.DirectoryPath & "\Logging")
        End If

        If Dir("Setdata", FileAttribute.Directory) = "" Then
            MkDir(My.Application.Info.DirectoryPath & "\Setdata")
        End If

        If Dir("History", FileAttribute.Directory) = "" Then
            MkDir(My.Application.Info.DirectoryPath & "\History")
        End If

        ' The file name carries no zero padding: a start at 9:05:07 ends the name with
        ' "_9_5_7.txt".
        historyname = My.Application.Info.DirectoryPath & "\History\"

        historyname = historyname & Now.Year & "_" & Now.Month & "_" & Now.Day
        historyname = historyname & "_" & Now.Hour & "_" & Now.Minute & "_" & Now.Second & ".txt"

        ' StartCheck returns 0 when the registry already holds a port, so a returning user gets
        ' the StartSelect dialog and a first run goes straight to the settings dialog.
        If StartCheck() = 0 Then     'Regstry > REGNAME1 > REGNAME2
            StartSelect.Show()

            ' Show is modeless, so this loop keeps messages flowing until StepEnd turns True;
            ' StepEnd is then reset so the next wait does not pass at once.
            Do
                Application.DoEvents()
            Loop Until StepEnd = True

            StepEnd = False
            ' StartSelectflg False means new settings are chosen through the dialogs; True means
            ' the saved device list in DataFile is used.
            If StartSelectflg = False Then

                SubDisp_Com.Show()          'USER通信条件設定

                Do
                    Application.DoEvents()
                Loop Until StepEnd = True

                StepEnd = False

                ' msg017 is a Yes/No question; Yes opens the device dialog and sets DevFlg, No
                ' sets AutoFlg and marks all 95 devices as 1, or 2 in demo mode.
                MessageG = My.Resources.msg017

                Message = MsgBox(MessageG, MsgBoxStyle.Question Or MsgBoxStyle.YesNo)

                ' MsgBox returns a MsgBoxResult that Option Strict Off lets pass through the
                ' String Message, so this compares with vbYes.
                If Message = vbYes Then
                    SubDisp_Device.Show()
                    Do
                        Application.DoEvents()
                    Loop Until StepEnd = True
                    StepEnd = False
                    DevFlg = True
                Else
                    ' With AutoFlg every address is probed, and the scan clears those that do not
                    ' answer.
                    AutoFlg = True
                    For i = 0 To 94
                        If Demoflg = True Then
                            Devicechk(i) = 2
                        Else
                            Devicechk(i) = 1
                        End If
                    Next
                End If

            ElseIf StartSelectflg = True Then
                ' Without DataFile the saved-list choice cannot continue, so the program shows
                ' msg012 and msg006 and ends.
                Message = Dir(DataFile)
                If Not Message = "" Then
                    FileID = FreeFile()
                    FileOpen(FileID, DataFile, OpenMode.Input)
                    For i = 0 To 94
                        ' Input reads the comma or line separated values that Write produced, one
                        ' per device.
                        Input(FileID, Devicechk(i))
                    Next
                    FileClose(FileID)
                Else
                    MsgBox(My.Resources.msg012 & My.Resources.msg006)
                    End
                End If
                ' A loaded list counts as chosen, so the scan skips entries that are 0.
                DevFlg = True
            End If
        Else

            ' First-run path: the same settings and device questions as above, without the
            ' StartSelect step.
            SubDisp_Com.Show()          'USER通信条件設定

            Do
                Application.DoEvents()
            Loop Until StepEnd = True

            StepEnd = False

            MessageG = My.Resources.msg017

            Message = MsgBox(MessageG, MsgBoxStyle.Question Or MsgBoxStyle.YesNo)

            If Message = vbYes Then
                SubDisp_Device.Show()
                Do
                    Application.DoEvents()
                Loop Until StepEnd = True
                StepEnd = False
                DevFlg = True
            Else
                AutoFlg = True
                For i = 0 To 94
                    If Demoflg = True Then
                        Devicechk(i) = 2
                    Else
                        Devicechk(i) = 1
                    End If
                Next
            End If
        End If

        i = 0

        ' Demo mode sets names, colors and chart settings in code and reads neither files nor the
        ' registry.
        If Demoflg = True Then
            For i = 0 To 94
                ' Format(i, "00") pads the channel number, so channel 7 becomes "07" after msg044.
                Chname(i) = My.Resources.msg044 & Format(i, "00")
                ChTemp(i) = "%"
                PVCheck(i) = 0
                ' RGB packs red in the low byte: RGB(199, 21, 133) = 199 + 21×256 + 133×65536 =
                ' 8721863, the layout FromWin32 unpacks later.
                PVColor(i) = RGB(199, 21, 133)
                SVCheck(i) = 0
                SVColor(i) = RGB(0, 128, 0)
                MVCheck(i) = 0
                MVColor(i) = RGB(135, 206, 235)
                MV2Check(i) = 0
                MV2Color(i) = RGB(255, 215, 0)
            Next

            ' Default event colors, the same values the non-demo path writes to EVTColorFile when
            ' that file is absent.
            EVTColor_UP = RGB(255, 0, 0)
            EVTColor_DOWN = RGB(255, 0, 0)
            EVTColor_EI1 = RGB(0, 255, 255)
            EVTColor_EI2 = RGB(0, 255, 255)
            EVTColor_EI3 = RGB(0, 255, 255)
            EVTColor_EI4 = RGB(0, 255, 255)
            EVTColor_EVT1 = RGB(255, 0, 0)
            EVTColor_EVT2 = RGB(255, 0, 0)
            EVTColor_EVT3 = RGB(255, 0, 0)
            EVTColor_EVT4 = RGB(255, 0, 0)
            EVTColor_EVT5 = RGB(255, 0, 0)
            EVTColor_AT = RGB(255, 255, 0)
            EVTColor_OUT1 = RGB(0, 255, 0)
            EVTColor_OUT2 = RGB(0, 255, 0)
            EVTColor_ComErr = RGB(255, 0, 0)
            EVTColor_WAIT = RGB(255, 255, 0)

            ' Default chart settings: mode 1, time 5, Y span 0 to 400 with 4 divisions, no
            ' synchronization.
            Chart_Xmode = 1
            Chart_Xtime = 5
            Chart_YSH = 400
            Chart_YSL = 0
            Chart_Y = 4
            Chart_Synchro = 0
            Chart_Synchro2 = 0
        Else
            ' Without NameOpenFile each channel is named msg044 plus its two-digit number.
            Message = Dir(NameOpenFile)         'ACx001.name ファイル読み込み
            If Not Message = "" Then
                FileID = FreeFile()
                FileOpen(FileID, NameOpenFile, OpenMode.Input)
                For i = 0 To 94
                    Input(FileID, Chname(i))
                Next
                FileClose(FileID)
            Else
                For i = 0 To 94
                    Chname(i) = My.Resources.msg044 & Format(i, "00")
                Next
            End If
            i = 0

            ' Without TemperatureFile every channel's unit text is "%".
            Message = Dir(TemperatureFile)
            If Not Message = "" Then
                FileID = FreeFile()
                FileOpen(FileID, TemperatureFile, OpenMode.Input)
                For i = 0 To 94
                    Input(FileID, ChTemp(i))
                Next
                FileClose(FileID)
            Else
                For i = 0 To 94
                    ChTemp(i) = "%"
                Next
            End If
            i = 0
            ' Only six mail users are read; nothing is filled when the file is absent.
            Message = Dir(MailUserFile)
            If Not Message = "" Then
                FileID = FreeFile()
                FileOpen(FileID, MailUserFile, OpenMode.Input)
                For i = 0 To 5
                    Input(FileID, MailUser(i))
                Next
                FileClose(FileID)
            End If
            i = 0
            ' Twelve selection values; nothing is filled when the file is absent.
            Message = Dir(MailSelectFile)
            If Not Message = "" Then
                FileID = FreeFile()
                FileOpen(FileID, MailSelectFile, OpenMode.Input)
                For i = 0 To 11
                    Input(FileID, MailSelect(i))
                Next
                FileClose(FileID)
            End If
            i = 0

            ' File order 0 to 15 maps to UP, DOWN, EI1 to EI4, EVT1 to EVT5, AT, OUT1, OUT2,
            ' ComErr and WAIT, the same order used when writing it below.
            Message = Dir(EVTColorFile)
            If Not Message = "" Then
                FileID = FreeFile()
                FileOpen(FileID, EVTColorFile, OpenMode.Input)
                For i = 0 To 15
                    Input(FileID, EVTColorSet(i))
                Next
                FileClose(FileID)

                ' Copies the sixteen loaded values into the named color fields that co1 to co16
                ' are built from.
                EVTColor_UP = EVTColorSet(0)
                EVTColor_DOWN = EVTColorSet(1)
                EVTColor_EI1 = EVTColorSet(2)
                EVTColor_EI2 = EVTColorSet(3)
                EVTColor_EI3 = EVTColorSet(4)
                EVTColor_EI4 = EVTColorSet(5)
                EVTColor_EVT1 = EVTColorSet(6)
                EVTColor_EVT2 = EVTColorSet(7)
                EVTColor_EVT3 = EVTColorSet(8)
                EVTColor_EVT4 = EVTColorSet(9)
                EVTColor_EVT5 = EVTColorSet(10)
                EVTColor_AT = EVTColorSet(11)
                EVTColor_OUT1 = EVTColorSet(12)
                EVTColor_OUT2 = EVTColorSet(13)
                EVTColor_ComErr = EVTColorSet(14)
                EVTColor_WAIT = EVTColorSet(15)

            Else
                ' Defaults, then the file is written so later starts read these values.
                EVTColor_UP = RGB(255, 0, 0)
                EVTColor_DOWN = RGB(255, 0, 0)
                EVTColor_EI1 = RGB(0, 255, 255)
                EVTColor_EI2 = RGB(0, 255, 255)
                EVTColor_EI3 = RGB(0, 255, 255)
                EVTColor_EI4 = RGB(0, 255, 255)
                EVTColor_EVT1 = RGB(255, 0, 0)
                EVTColor_EVT2 = RGB(255, 0, 0)
                EVTColor_EVT3 = RGB(255, 0, 0)
                EVTColor_EVT4 = RGB(255, 0, 0)
                EVTColor_EVT5 = RGB(255, 0, 0)
                EVTColor_AT = RGB(255, 255, 0)
                EVTColor_OUT1 = RGB(0, 255, 0)
                EVTColor_OUT2 = RGB(0, 255, 0)
                EVTColor_ComErr = RGB(255, 0, 0)
                EVTColor_WAIT = RGB(255, 255, 0)


                ' Attributes are reset before opening for Output, which cannot overwrite a
                ' read-only file.
                If File.Exists(EVTColorFile) Then
                    Dim FAtr As FileAttribute
                    Dim FAtrCur As FileAttribute
                    FAtr = (FAtrCur And Not FileAttribute.ReadOnly)
                    File.SetAttributes(EVTColorFile, CType(FAtr, FileAttributes))
                End If

                ' FreeFile returns an unused file number for each open, so the numbers never
                ' collide across these sequential reads and writes.
                FileID = FreeFile()
                FileOpen(FileID, EVTColorFile, OpenMode.Output)

                ' Write emits values separated by commas in the same order the reader at the top
                ' of this branch expects.
                Write(FileID, EVTColor_UP)
                Write(FileID, EVTColor_DOWN)
                Write(FileID, EVTColor_EI1)
                Write(FileID, EVTColor_EI2)
                Write(FileID, EVTColor_EI3)
                Write(FileID, EVTColor_EI4)
                Write(FileID, EVTColor_EVT1)
                Write(FileID, EVTColor_EVT2)
                Write(FileID, EVTColor_EVT3)
                Write(FileID, EVTColor_EVT4)
                Write(FileID, EVTColor_EVT5)
                Write(FileID, EVTColor_AT)
                Write(FileID, EVTColor_OUT1)
                Write(FileID, EVTColor_OUT2)
                Write(FileID, EVTColor_ComErr)
                Write(FileID, EVTColor_WAIT)

                FileClose(FileID)
                ' After writing, the file is marked read-only.
                File.SetAttributes(EVTColorFile, FileAttributes.ReadOnly)
            End If

            i = 0

            ' Each channel has a Check value followed by a color in the file, so reading 95 pairs
            ' consumes 190 values.
            Message = Dir(ChartPVFile)
            If Not Message = "" Then
                FileID = FreeFile()
                FileOpen(FileID, ChartPVFile, OpenMode.Input)
                For i = 0 To 94
                    ' The Check value precedes the color for each channel, so the two Inputs must
                    ' stay in this order.
                    Input(FileID, PVCheck(i))
                    Input(FileID, PVColor(i))
                Next
                FileClose(FileID)


            Else
                For i = 0 To 94
                    PVCheck(i) = 0
                    PVColor(i) = RGB(199, 21, 133)
                Next
            End If

            ' Converts each stored Win32 integer to a Color for drawing.
            For i = 0 To 94
                PVco(i) = System.Drawing.ColorTranslator.FromWin32(PVColor(i))
            Next

            i = 0

            Message = Dir(ChartSVFile)
            If Not Message = "" Then
                FileID = FreeFile()
                FileOpen(FileID, ChartSVFile, OpenMode.Input)
                For i = 0 To 94
                    Input(FileID, SVCheck(i))
                    Input(FileID, SVColor(i))
                Next
                FileClose(FileID)
            Else
                For i = 0 To 94
                    SVCheck(i) = 0
                    SVColor(i) = RGB(0, 128, 0)
                Next
            End If
            For i = 0 To 94
                SVco(i) = System.Drawing.ColorTranslator.FromWin32(SVColor(i))
            Next
            i = 0

            Message = Dir(ChartMVFile)
            If Not Message = "" Then
                FileID = FreeFile()
                FileOpen(FileID, ChartMVFile, OpenMode.Input)
                For i = 0 To 94
                    Input(FileID, MVCheck(i))
                    Input(FileID, MVColor(i))
                Next
                FileClose(FileID)
            Else
                For i = 0 To 94
                    MVCheck(i) = 0
                    MVColor(i) = RGB(135, 206, 235)
                Next
            End If

            For i = 0 To 94
                MVco(i) = System.Drawing.ColorTranslator.FromWin32(MVColor(i))
            Next

            i = 0
            Message = Dir(ChartMV2File)
            If Not Message = "" Then
                FileID = FreeFile()
                FileOpen(FileID, ChartMV2File, OpenMode.Input)
                For i = 0 To 94
                    Input(FileID, MV2Check(i))
                    Input(FileID, MV2Color(i))
                Next
                FileClose(FileID)
            Else
                For i = 0 To 94
                    MV2Check(i) = 0
                    MV2Color(i) = RGB(255, 215, 0)
                Next
            End If
            For i = 0 To 94
                MV2co(i) = System.Drawing.ColorTranslator.FromWin32(MV2Color(i))
            Next

            i = 0

            ' DataFile1 has seven values, mapped to the chart fields by index 0 to 6.
            Message = Dir(DataFile1)
            If Not Message = "" Then
                FileID = FreeFile()
                FileOpen(FileID, DataFile1, OpenMode.Input)
                For i = 0 To 6
                    Input(FileID, Chart_Item(i))
                Next
                FileClose(FileID)
                ' Chart_Item is Integer while the chart fields are Short; Option Strict Off
                ' narrows each value on assignment.
                Chart_Xmode = Chart_Item(0)
                Chart_Xtime = Chart_Item(1)
                Chart_YSH = Chart_Item(2)
                Chart_YSL = Chart_Item(3)
                Chart_Y = Chart_Item(4)
                Chart_Synchro = Chart_Item(5)
                Chart_Synchro2 = Chart_Item(6)
            Else
                ' Same defaults as demo mode; ChartSave then writes them so the file exists next
                ' time.
                Chart_Xmode = 1
                Chart_Xtime = 5
                Chart_YSH = 400
                Chart_YSL = 0
                Chart_Y = 4
                Chart_Synchro = 0
                Chart_Synchro2 = 0

                ' ChartSave writes the seven values in the same order this branch reads them.
                ChartSave()
            End If

            i = 0

            ' GetSetting returns the given default when the value is absent: COM1, 9600, 7 data
            ' bits, EVEN parity, 1 stop bit.
            CommPort = GetSetting(REGNAME1, REGNAME2, "Port", "COM1")
            Speed = GetSetting(REGNAME1, REGNAME2, "Speed", "9600")
            Databit = GetSetting(REGNAME1, REGNAME2, "Databit", "7")
            Parity = GetSetting(REGNAME1, REGNAME2, "Parity", "EVEN")
            ' Any parity text other than "NONE" or "ODD" maps to 2; SetSpeed repeats this mapping
            ' before opening the port.
            Select Case Parity
                Case "NONE"
                    Parity_I = 0
                Case "ODD"
                    Parity_I = 1
                Case Else   'EVEN
                    Parity_I = 2
            End Select
            Stopbit = GetSetting(REGNAME1, REGNAME2, "Stopbit", "1")
            ' Option Strict Off stores the number as the string "150", which SetSpeed assigns to
            ' ACxCom.TimeOut.
            Timeout = 150
            ' Send defaults to "0" and is passed to ACxCom.Sendwait in SetSpeed.
            Send = GetSetting(REGNAME1, REGNAME2, "Send", "0")
            ACxPass = GetSetting(REGNAME1, REGNAME2, "Password", "")
            MailPass = GetSetting(REGNAME1, REGNAME2, "MailPass", "")
        End If

        i = 0

        ' DataFile2 is read in both modes, with no existence check before the open.
        FileID = FreeFile()
        FileOpen(FileID, DataFile2, OpenMode.Input)
        ' Reading starts at position 1, so inifile_data(0) stays 0.
        For i = 1 To AdrNo
            Input(FileID, inifile_data(i))
        Next
        FileClose(FileID)

        ' Converts all four line colors per channel again, which also covers the demo path that
        ' skipped the per-file conversions.
        For i = 0 To 94

            PVco(i) = System.Drawing.ColorTranslator.FromWin32(PVColor(i))
            SVco(i) = System.Drawing.ColorTranslator.FromWin32(SVColor(i))
            MVco(i) = System.Drawing.ColorTranslator.FromWin32(MVColor(i))
            MV2co(i) = System.Drawing.ColorTranslator.FromWin32(MV2Color(i))
        Next

        ' co1 to co16 follow the EVTColor_ order from UP to WAIT.
        co1 = System.Drawing.ColorTranslator.FromWin32(EVTColor_UP)
        co2 = System.Drawing.ColorTranslator.FromWin32(EVTColor_DOWN)
        co3 = System.Drawing.ColorTranslator.FromWin32(EVTColor_EI1)
        co4 = System.Drawing.ColorTranslator.FromWin32(EVTColor_EI2)
        co5 = System.Drawing.ColorTranslator.FromWin32(EVTColor_EI3)
        co6 = System.Drawing.ColorTranslator.FromWin32(EVTColor_EI4)
        co7 = System.Drawing.ColorTranslator.FromWin32(EVTColor_EVT1)
        co8 = System.Drawing.ColorTranslator.FromWin32(EVTColor_EVT2)
        co9 = System.Drawing.ColorTranslator.FromWin32(EVTColor_EVT3)
        co10 = System.Drawing.ColorTranslator.FromWin32(EVTColor_EVT4)
        co11 = System.Drawing.ColorTranslator.FromWin32(EVTColor_EVT5)
        co12 = System.Drawing.ColorTranslator.FromWin32(EVTColor_AT)
        co13 = System.Drawing.ColorTranslator.FromWin32(EVTColor_OUT1)
        co14 = System.Drawing.ColorTranslator.FromWin32(EVTColor_OUT2)
        co15 = System.Drawing.ColorTranslator.FromWin32(EVTColor_ComErr)
        co16 = System.Drawing.ColorTranslator.FromWin32(EVTColor_WAIT)

        ' Opning is shown and refreshed before the port work so it is painted during the blocking
        ' scan.
        Opning.Show()
        Opning.Refresh()

        ACxCom.ComMsgCheck = True

        ' In demo mode the port stays closed; communicate then fills simulated values.
        If Demoflg = False Then
            ACxCom.PortOpen()
        End If

        ' Both flags start False; communicate sets datachangeflg True when it reads or simulates
        ' data.
        monitorEnd = False
        datachangeflg = False

        ' communicate begins in DOPORT, which waits for StepEnd before loading ComFile.
        CommState = DOPORT
        communicate()

        ' MainDisp is modeless, so this loop keeps calling MainDisplay and MailHistory and pumping
        ' messages until monitorEnd turns True.
        MainDisp.Show()
        Do                              'モニタスタート　syuusei***
            MainDisp.MainDisplay()
            MainDisp.MailHistory()

            Application.DoEvents()
            '#####Monitor end????#####################################################
        Loop Until monitorEnd = True

' Target of On Error; Resume Next continues after the failing statement.
ErrHandler: 'USER-DEFINED ERROR HANDLER
        Resume Next
    End Sub


    ''' <summary>
    ''' Finds the devices on the line and loads their data. Demo mode skips all serial work and sets
    ''' version 3 for every device; otherwise a state loop loads ComFile, opens the port through
    ''' SetSpeed and scans addresses 0 to 94. After the scan it counts listed devices, reads the
    ''' full item list of the first listed device through Setdata_read and then reads each listed
    ''' device's startup items through StartdataRead, updating the ReadDisp progress bar throughout.
    ''' </summary>
    Public Sub communicate()

        Dim FileID As Integer

        Dim wait As Integer
        Dim WaitCnt As Integer

        Dim scnt As Integer
        Dim DevNo As Integer

        Dim res As String
        Dim res2 As String
        Dim ver As String
        Dim Key As String
        Dim Message As String

        ' Demo mode marks data as changed and gives every device version 3, so MakeTextdata and
        ' the forms treat it as the newest type.
        If Demoflg = True Then
            datachangeflg = True
            For DevNo = 0 To 94
                ACx_Version(DevNo) = 3
            Next
        Else
            ' Reset before the scan; a device that passes the version check sets it True.
            Dev1Flg = False

            ' Each pass handles the current CommState and the loop ends once the scan sets DOCHEK.
            Do
                Select Case CommState
                    Case DOPORT
                        ' DOPORT waits for StepEnd, then loads the item table; DOSPEED resets
                        ' StepEnd on its first pass.
                        Do
                            Application.DoEvents()
                        Loop Until StepEnd = True
                        CommState = DOSPEED

                        ' The file must hold AdrNo + 1 = 360 pairs of command text and register
                        ' address, read into positions 0 to 359.
                        FileID = FreeFile()
                        FileOpen(FileID, ComFile, OpenMode.Input)
                        For scnt = 0 To AdrNo
                            Input(FileID, CommandNo(scnt))
                            Input(FileID, CommandAdr(scnt))
                        Next
                        DevNo = 0
                        FileClose(FileID)


                    ' DOSPEED sets the port parameters and probes for any answering device through
                    ' SetSpeed.
                    Case DOSPEED
                        StepEnd = False
                        ACxCom.EventsCheck = True
                        ' "OK" moves to the scan; "OpenNG" and "ElseNG" show an error and end the
                        ' program; "" means no device answered and SetSpeed has already shown the
                        ' settings dialog, so the state stays DOSPEED and the next pass retries
                        ' with the new settings.
                        Key = SetSpeed()
                        If Key = "OK" Then
                            CommState = DOPRS
                        ElseIf Key = "OpenNG" Then
                            MsgBox(My.Resources.msg046 & My.Resources.msg041, MsgBoxStyle.Critical, My.Resources.msg007)
                            End
                        ElseIf Key = "ElseNG" Then
                            MsgBox(My.Resources.msg045 & My.Resources.msg041, MsgBoxStyle.Exclamation, My.Resources.msg007)
                            End
                        Else
                            ' Retries in DOSPEED with whatever settings the user just entered.
                            CommState = DOSPEED
                        End If

                    ' DOPRS scans all 95 addresses and sorts each device by its replies.
                    Case DOPRS
                        ReadState = 0
                        '===If Timer1 = False ?? MonitorStart 後はfalpが戻るのでflgとしては利用できない
                        ReadDisp.Show()
                        ReadDisp.Refresh()

                        ' The main and settings forms are disabled so nothing is edited while the
                        ' scan and the reads run; they are enabled again at the end of
                        ' communicate.
                        MainDisp.Enabled = False
                        SubDisp_Set.Enabled = False

                        ' Marks the data as changed so the display refreshes after the scan.
                        datachangeflg = True

                        ' wait and WaitCnt are passed to Setdata_read as its DevMax and DevCount,
                        ' so its progress maximum becomes 1 × AdrNo when MainDisp.Timer1 is
                        ' enabled.
                        wait = 1
                        WaitCnt = 0
                        DevCnt = 0
                        DevNo = 0
                        ReadDisp.Cursor = Cursors.WaitCursor
                        ReadDisp.WaitBar.Minimum = 0
                        ' The maximum is 95 + 1 × 359 + 95 = 549: one step per scanned address,
                        ' one per item of the first device's full read and one per device in the
                        ' startup-item pass.
                        ReadDisp.WaitBar.Maximum = CInt(95 + (wait * AdrNo) + 95)
                        Do
                            ' With a chosen list, unchecked entries are skipped and still counted
                            ' on the bar; reaching index 95 ends the scan.
                            If DevFlg = True Then
                                While Devicechk(DevNo) = 0
                                    If DevNo = 95 Then Exit Do
                                    DevNo = DevNo + 1
                                    WaitData = WaitData + 1
                                    ReadDisp.WaitBar.Value = WaitData
                                End While
                            End If
                            ' Reads register "0000" from device DevNo directly through RWcomm;
                            ' device 3 is addressed as Chr(&H23).
                            res = ACxCom.RWcomm(Chr(addres + DevNo), " ", " ", "0000", "", 3, "", "")

                            ' Only the first character decides the outcome: ACK means the device
                            ' answered.
                            res2 = Mid(res, 1, 1)
                            If res2 = Chr(ACK) Then

                                'PRS_Number
                                RD_PRS_number = Val("&H" & ACxCom.GetNData(res, 1))  '実際は外部文字から数値に変換しているだけ

                                ' The reply data is hex text converted by Val("&H" & ...), so
                                ' "0010" gives 16; only a value equal to PRS_number_1 leads to the
                                ' version query on register "0C00".
                                If RD_PRS_number = PRS_number_1 Then
                                    'ParameterVersionNo
                                    res = ACxCom.RWcomm(Chr(addres + DevNo), " ", " ", "0C00", "", 3, "", "")
                                    ' Takes the first two hex digits of the version reply; only 01
                                    ' and 02 are accepted.
                                    ver = Mid(ACxCom.GetNData(res, 1), 1, 2)
                                    RD_VER_number = Val("&h" & ver)
                                    ' A device whose leading version digits are neither 01 nor 02
                                    ' falls to the Else branch, gets a warning and is dropped.
                                    If RD_VER_number = 1 OrElse RD_VER_number = 2 Then

                                        ' Rereads all four hex digits for the threshold test.
                                        ver = Mid(ACxCom.GetNData(res, 1), 1, 4)
                                        RD_VER_number = Val("&h" & ver)
                                        ' Worked values: "010C" is &H10C = 268, which fails the
                                        ' 10E test and passes 10C, so version 2; "010A" and "010B"
                                        ' give 1, "0109" and below give 0, and any "02xx" value is
                                        ' at least &H200 and gives 3.
                                        If RD_VER_number >= Val("&h10E") Then
                                            ACx_Version(DevNo) = 3
                                        ElseIf RD_VER_number >= Val("&h10C") Then
                                            ACx_Version(DevNo) = 2
                                        ElseIf RD_VER_number >= Val("&h10A") Then
                                            ACx_Version(DevNo) = 1
                                        ElseIf RD_VER_number <= Val("&h109") Then
                                            ACx_Version(DevNo) = 0
                                        End If

                                        ' An accepted device is marked 1 and the scan moves to the
                                        ' next address.
                                        Message = Dir(DataFile)
                                        Devicechk(DevNo) = 1
                                        DevNo = DevNo + 1
                                        Dev1Flg = True
                                    Else
                                        ' Wrong version digits: two beeps, msg016 with the device
                                        ' number and msg013, and the device is marked 0.
                                        Beep()
                                        Beep()
                                        Message = MsgBox(My.Resources.msg016 & Str(DevNo) & My.Resources.msg013, , My.Resources.msg007)
                                        Devicechk(DevNo) = 0
                                        DevNo = DevNo + 1

                                    End If
                                Else
                                    ' A zero value keeps the device listed as -1 only when the
                                    ' user chose the list (DevFlg True, AutoFlg False); in every
                                    ' other case it is marked 0.
                                    If RD_PRS_number = 0 Then
                                        If DevFlg = True Then
                                            If AutoFlg = True Then
                                                Devicechk(DevNo) = 0
                                            Else
                                                Devicechk(DevNo) = -1
                                            End If
                                        Else
                                            Devicechk(DevNo) = 0
                                        End If
                                        DevNo = DevNo + 1
                                    Else
                                        ' Any other value is reported with msg014 and the device
                                        ' is marked 0.
                                        Beep()
                                        Beep()
                                        Message = MsgBox(My.Resources.msg016 & Str(DevNo) & My.Resources.msg014, , My.Resources.msg007)
                                        Devicechk(DevNo) = 0
                                        DevNo = DevNo + 1
                                    End If
                                End If
                            Else            '---==test==ERROR EIに変更
                                ' No ACK: the entry is cleared only in automatic mode; in a
                                ' user-chosen list it keeps its value.
                                If AutoFlg = True Then
                                    Devicechk(DevNo) = 0
                                End If
                                DevNo = DevNo + 1
                            End If
                            ' One bar step per address handled in this pass.
                            WaitData = WaitData + 1
                            ReadDisp.WaitBar.Value = WaitData
                            Application.DoEvents()
                        Loop Until DevNo > 94
                        ' DOCHEK ends the state loop.
                        CommState = DOCHEK
                    Case Else
                        Application.DoEvents()
                End Select

            Loop Until CommState = DOCHEK
        End If

        ' DevCnt counts every nonzero entry, including -1 and the demo value 2.
        DevNo = 0
        Do
            If Devicechk(DevNo) <> 0 Then
                DevCnt = DevCnt + 1
            End If
            DevNo = DevNo + 1
        Loop Until DevNo > 94

        ' Only the first listed device gets the full item read here; the loop exits after it.
        DevNo = 0
        Do
            If Devicechk(DevNo) <> 0 Then
                ' Setdata_read sets CommState to DOMONITOR while it reads, which the next line
                ' puts back.
                Setdata_read(DevNo, wait, WaitCnt)
                ' Back to the scan's end state, so that Timer1 writes Devicechk.dat first.
                If CommState = DOMONITOR Then CommState = DOCHEK
                ' SelCh starts on the device whose items were just read.
                SelCh = DevNo
                Exit Do
            End If
            DevNo = DevNo + 1
        Loop Until DevNo > 94

        ' Second pass over all 95 devices: demo values in demo mode, otherwise startup items for
        ' listed devices and a bar step for each skipped one.
        DevNo = 0
        Do
            ' Demo devices copy inifile_data into their items, so every demo device starts with
            ' the same item values.
            If Demoflg = True Then
                For SetRead = 1 To AdrNo
                    SetData(DevNo, SetRead) = inifile_data(SetRead)
                Next
                ' Simulated readings differ per device: device 5 gets PV 35 and SV 105.
                MonPV(DevNo) = 30 + DevNo
                MonMV1(DevNo) = 1000
                MonMV2(DevNo) = 1000
                MonSV(DevNo) = 100 + DevNo
                ' The SV value is also placed in item positions 1 and 123 (Com_1110), which
                ' MakeTextdata uses in its Com_0010 block selection.
                SetData(DevNo, 1) = MonSV(DevNo)
                SetData(DevNo, 123) = MonSV(DevNo)
                ' MonOPUSE = 3 leaves bit &H4000 clear, consistent with ACx15A = 0 on the next
                ' line.
                MonOPUSE(DevNo) = &H3S
                ACx15A(DevNo) = 0 '2010/05/11 
            Else
                If Devicechk(DevNo) <> 0 Then
                    StartdataRead(DevNo)
                Else
                    WaitData = WaitData + 1
                    ReadDisp.WaitBar.Value = WaitData
                End If
            End If
            DevNo = DevNo + 1

        Loop Until DevNo > 94


        ReadDisp.Cursor = Cursors.Default

        ' Waits 100 ms before enabling the forms and closing the progress and opening windows.
        System.Threading.Thread.Sleep(100)
        MainDisp.Enabled = True
        SubDisp_Set.Enabled = True
        ReadDisp.Close()
        Opning.Close()
    End Sub

    ''' <summary>
    ''' Applies the serial settings, opens the port and probes addresses 0 to 94 with one read until
    ''' a device acknowledges. Returns "OK" on the first ACK, "OpenNG" when the port does not open
    ''' and "ElseNG" on any runtime error. When no device answers it shows the settings dialog and,
    ''' on request, the device dialog, then returns "" so communicate retries with the new values.
    ''' </summary>
    Private Function SetSpeed() As String

        Dim port As Integer
        Dim Message As String
        Dim ver As String
        Dim Key As String
        Dim READADR As String

        On Error GoTo ErrHandler

        ' The "" default is what communicate reads as no device found, leading to a retry.
        SetSpeed = ""
        '======COMPORT PARAMETOR SET=======
        ACxCom.PortClose()
        ' The port is closed just above, so these properties are set while it is closed and take
        ' effect when it is reopened below.
        ACxCom.Sendwait = Send
        ACxCom.TimeOut = Timeout
        ACxCom.Port = CommPort
        ACxCom.BaudRate = Speed
        ACxCom.SelectProtocol = 0
        ' Recomputes Parity_I from the parity text in case the settings dialog changed it.
        Select Case Parity
            Case "NONE"
                Parity_I = 0
            Case "ODD"
                Parity_I = 1
            Case Else   'EVEN
                Parity_I = 2
        End Select
        ' DataBit and StopBit receive the registry strings unchanged.
        ACxCom.Parity = Parity_I
        ACxCom.DataBit = Databit        'byte 5,6,7,8 only
        ACxCom.StopBit = Stopbit        'vb1.0,1.5,2.0 only
        '=================================
        READADR = Mid(CommandNo(1), 5, 4)
        ' Opening the port here; a False result stops with "OpenNG", which communicate reports
        ' before ending.
        If ACxCom.PortOpen = False Then
            SetSpeed = "OpenNG"
            Exit Function
        End If

        ' port is the device number being probed, not the COM port.
        port = 0

        ' Probes each address with the same read; if only device 7 answers, devices 0 to 6 are
        ' updated below and the function returns "OK" at 7, leaving later entries untouched.
        Do
            ' The probe address is four characters from position 5 of CommandNo(1).
            ver = Sendcomm(Chr(addres + port), " ", " ", READADR, "", 3)
            Key = Mid(ver, 1, 1)
            ' The first character ACK means this device answered and the settings work.
            If Key = Chr(ACK) Then
                SetSpeed = "OK"
                Exit Function
            Else
                If Devicechk(port) = 1 Then     '通信データが1の場合二度と検索させない
                    ' A listed device that failed becomes -1; any other failed entry becomes 0.
                    Devicechk(port) = -1
                Else
                    Devicechk(port) = 0
                End If
                Application.DoEvents()
            End If
            port = port + 1
        Loop Until port > 94

        ' No device answered on any address, so the user is asked for new settings and,
        ' optionally, a new device list.
        SubDisp_Com.Show()

        Do
            Application.DoEvents()
        Loop Until StepEnd = True
        StepEnd = False

        Message = My.Resources.msg017

        Key = MsgBox(Message, MsgBoxStyle.Question Or MsgBoxStyle.YesNo)

        ' Yes opens the device dialog and sets DevFlg; either way the function returns "".
        If Key = vbYes Then
            SubDisp_Device.Show()
            Do
                Application.DoEvents()
            Loop Until StepEnd = True
            StepEnd = False
            DevFlg = True
        End If
        ' Keeps the normal path from running into the error handler.
        Exit Function
' Any runtime error after On Error returns "ElseNG", which communicate treats as fatal.
ErrHandler: 'User-defined error handler
        SetSpeed = "ElseNG"
    End Function

    ''' <summary>
    ''' Returns 1 when the registry has no Port value under REGNAME1 and REGNAME2, because
    ''' GetSetting then returns the "" default; returns 0 when a port has been saved.
    ''' </summary>
    Private Function StartCheck() As Integer
        Dim RegStr As String

        StartCheck = 0

        ' Reads with an empty default, so an absent value comes back as "".
        RegStr = GetSetting(REGNAME1, REGNAME2, "Port", "")
        Try
            ' vbNullString compares equal to "" here, so an absent Port value counts as a first
            ' run.
            If RegStr = vbNullString Then
                StartCheck = 1
            End If
        Catch ex As Exception
            StartCheck = 1
        End Try
    End Function

    ''' <summary>
    ''' Performs one request and reply on the line and returns the raw reply text, whose first
    ''' character callers compare with ACK or NAK. It clears both buffers, selects protocol 0 and
    ''' passes its arguments to RWcomm with the last two empty. Commod is " " for a read and "P" for
    ''' a write, and retn is forwarded unchanged.
    ''' </summary>
    Public Function Sendcomm(ByVal stAdr As String, _
                            ByVal Subadr As String, _
                            ByVal Commod As String, _
                            ByVal CommNo As String, _
                            ByVal Commdata As String, _
                            ByVal retn As Integer) As String


        Dim RtnCode As String

        ' On Error makes any failure in the calls below resume at the next statement instead of
        ' propagating to the caller.
        On Error GoTo ErrHandler

        ' Clearing both buffers before each exchange keeps a stale or late reply from an earlier
        ' request from being read as this one's.
        ACxCom.RecvBufClear()
        ACxCom.SendBufClear()
        ACxCom.EventsCheck = True
        RtnCode = Nothing
        ' Protocol 0 is set on every call, so the exchange does not depend on an earlier setting.
        ACxCom.SelectProtocol = 0
        RtnCode = ACxCom.RWcomm(stAdr, Subadr, Commod, CommNo, Commdata, retn, "", "")

        ' When RWcomm raised an error, RtnCode is still Nothing here; Mid and Left of Nothing give
        ' "", which callers treat as the no-reply case, showing msg492 on red.
        Sendcomm = RtnCode
        Exit Function

' Resume Next continues after the failing statement, so the function still returns.
ErrHandler: 'User-defined error handler
        Resume Next

    End Function

    ''' <summary>
    ''' Reads seven startup items from one device: the four items at positions 21 to 24 (Com_0030 to
    ''' Com_0033) into SetData and positions 120 to 122 into MonVERSION, MonOPUSE and MonSETTYPE.
    ''' Each acknowledged reply goes through ReadDataSet; failed reads leave old values. It then
    ''' sets ACx15A from bit &amp;H4000 of MonOPUSE and counts one progress step for the device.
    ''' </summary>
    Public Sub StartdataRead(ByVal DevNo As Integer)

        Dim Comm_adr As String
        Dim res As String
        Dim ch As String
        Dim LOOP_1 As Short

        ' Comm(0..6) holds the item positions 21, 22, 23, 24, 120, 121 and 122 in the order they
        ' are read.
        Dim Comm(6) As Short

        Comm(0) = Com_0030
        Comm(1) = Com_0031
        Comm(2) = Com_0032
        Comm(3) = Com_0033
        Comm(4) = Com_0C00
        Comm(5) = Com_0C01
        Comm(6) = Com_0C02

        LOOP_1 = 0

        Do
            ' Converts the item's register address to four hex digits, padding with zeros.
            Comm_adr = Right("0000" & Hex(CommandAdr(Comm(LOOP_1))), 4)

            ' Retn 3 is passed for every startup read.
            res = Sendcomm(Chr(addres + DevNo), " ", " ", Comm_adr, "", 3)
            ch = Left(res, 1)
            ' Only acknowledged replies are stored, and FirstData is set on the first one.
            If ch = Chr(ACK) Then
                Call ReadDataSet(DevNo, res, Comm(LOOP_1))
                FirstData(DevNo) = 1
            End If

            LOOP_1 = LOOP_1 + 1
        Loop Until LOOP_1 > 6
        ' One bar step per device, whatever the number of successful reads.
        WaitData = WaitData + 1
        ReadDisp.WaitBar.Value = WaitData

        ' MonOPUSE was read at Comm(5) earlier in this procedure, so the bit test uses this
        ' device's current value; bit &H4000 set gives ACx15A 1.
        If ((MonOPUSE(DevNo) And &H4000S) = &H4000S) Then
            ACx15A(DevNo) = 1 '2010/05/11
        Else
            ACx15A(DevNo) = 0 '2010/05/11
        End If
        tabNo2Flg(DevNo) = True

    End Sub

    ''' <summary>
    ''' Reads every item position from 1 to AdrNo except 108 from one device into SetData through
    ''' ReadDataSet, pausing 10 ms after each. DevMax and DevCount only size and place the progress
    ''' bar when MainDisp.Timer1 is enabled. Afterwards it sets ACx15A from MonOPUSE and marks
    ''' SetDataRead for the device.
    ''' </summary>
    Public Sub Setdata_read(ByVal DevNo As Integer, ByVal DevMax As Integer, ByVal DevCount As Integer)

        Dim res As String
        Dim I As Short
        Dim Comm_adr As String
        Dim Key As String
        Dim Retn As Short

        ' Demo mode reads nothing; communicate fills demo items from inifile_data instead.
        If Demoflg = True Then
        Else

            ' Setdatareadflg and SetReadFlg stay True for the whole read and are cleared at the
            ' end.
            Setdatareadflg = True

            ' With MainDisp.Timer1 enabled the bar maximum is DevMax × AdrNo; communicate passes
            ' 1, giving 359.
            If MainDisp.Timer1.Enabled = True Then
                ReadDisp.WaitBar.Maximum = CInt(DevMax * AdrNo)
            End If

            ' Retn starts at 3 and drops to 1 for the rest of the read after the first failed
            ' reply.
            Retn = 3

            SetReadFlg = True
            ' CommState is DOMONITOR during the read; communicate puts DOCHEK back after calling
            ' this.
            CommState = DOMONITOR
            ' SetRead is a module-level Short, so it is also the loop variable communicate's demo
            ' pass uses.
            For SetRead = 1 To AdrNo
                ACxCom.EventsCheck = True
                ' Position 108 (Com_00F0) is skipped: raising the loop variable reads 109 now and
                ' Next continues at 110.
                If SetRead = 108 Then
                    SetRead = SetRead + 1
                End If
                ' Builds the four-hex-digit address from CommandAdr for this position.
                Comm_adr = Right("0000" & Hex(CommandAdr(SetRead)), 4)
                res = Sendcomm(Chr(addres + DevNo), " ", " ", Comm_adr, "", Retn)
                Key = Left(res, 1)
                ' Only acknowledged replies are stored; FirstData turns 1 on the first.
                If Key = Chr(ACK) Then
                    Call ReadDataSet(DevNo, res, SetRead)
                    If FirstData(DevNo) = 0 Then
                        FirstData(DevNo) = 1
                    End If
                Else

                    ' A device marked -1 stops at its first failed read, and WaitData advances by
                    ' AdrNo to keep the bar moving.
                    If Devicechk(DevNo) = -1 Then
                        For I = 1 To AdrNo
                            WaitData = WaitData + 1
                        Next I
                        Exit For
                    Else
                        ' Any other device keeps reading, with later requests passing retn 1.
                        Retn = 1
                    End If
                End If

                ' With Timer1 enabled the bar value is DevCount × AdrNo + SetRead, so DevCount 0
                ' and SetRead 50 show 50; otherwise it advances by one.
                If MainDisp.Timer1.Enabled = True Then
                    WaitData = (DevCount * AdrNo) + SetRead
                Else
                    WaitData = WaitData + 1
                End If
                ReadDisp.WaitBar.Value = WaitData
                ' The 10 ms pause per item makes a full read of 358 items take at least about 3.6
                ' seconds per device.
                System.Threading.Thread.Sleep(10)
            Next SetRead

            SetReadFlg = False

            ' Same bit test as StartdataRead, using MonOPUSE as stored now.
            If ((MonOPUSE(DevNo) And &H4000S) = &H4000S) Then
                ACx15A(DevNo) = 1 '2010/05/11
            Else
                ACx15A(DevNo) = 0 '2010/05/11
            End If

            ' Marks that this device's full item list has been read.
            SetDataRead(DevNo) = 1


            Setdatareadflg = False
        End If

    End Sub

    ''' <summary>
    ''' Stores one acknowledged reply under item position com for device DevNo. The hex data field
    ''' that GetNData(res, 1) returns is converted with Val("&amp;H" &amp; ...), so "01F4" gives
    ''' 500. Monitor positions go to the Mon arrays and every other position to SetData(DevNo, com),
    ''' so com must be a position from 0 to AdrNo, not a register address.
    ''' </summary>
    Public Sub ReadDataSet(ByVal DevNo As Integer, ByVal res As String, ByVal com As Short)

        ' The case list is mirrored in the first Select of MakeTextdata; a position added here
        ' must also be added there to display.
        Select Case com
            Case Com_0091
                ' Position 77 (Com_0091) is kept in MonTIME2 rather than in SetData.
                MonTIME2(DevNo) = Val("&H" & ACxCom.GetNData(res, 1))
            Case Com_0A00
                MonPV(DevNo) = Val("&H" & ACxCom.GetNData(res, 1))
            Case Com_0A01
                MonMV1(DevNo) = Val("&H" & ACxCom.GetNData(res, 1))
            Case Com_0A02
                MonMV2(DevNo) = Val("&H" & ACxCom.GetNData(res, 1))
            Case Com_0A03
                MonSV(DevNo) = Val("&H" & ACxCom.GetNData(res, 1))
            Case Com_0A04
                MonTIME(DevNo) = Val("&H" & ACxCom.GetNData(res, 1))
            Case Com_0A05
                MonSTEP(DevNo) = Val("&H" & ACxCom.GetNData(res, 1))
            Case Com_0A06
                MonSTATUS1(DevNo) = Val("&H" & ACxCom.GetNData(res, 1))
            Case Com_0A07
                MonSTATUS2(DevNo) = Val("&H" & ACxCom.GetNData(res, 1))
            Case Com_0A08
                MonCT1(DevNo) = Val("&H" & ACxCom.GetNData(res, 1))
            Case Com_0A09
                MonCT2(DevNo) = Val("&H" & ACxCom.GetNData(res, 1))

            ' The bar-graph value is kept in Monbar_graph.
            Case Com_0A0A
                Monbar_graph(DevNo) = Val("&H" & ACxCom.GetNData(res, 1))

            ' Version, option and set-type words come from positions 120 to 122.
            Case Com_0C00
                MonVERSION(DevNo) = Val("&H" & ACxCom.GetNData(res, 1))
            Case Com_0C01
                MonOPUSE(DevNo) = Val("&H" & ACxCom.GetNData(res, 1))
            Case Com_0C02
                MonSETTYPE(DevNo) = Val("&H" & ACxCom.GetNData(res, 1))
            ' Every other position, including 119 (Com_0A10) and the ordinary items, goes into
            ' SetData.
            Case Else
                SetData(DevNo, com) = Val("&H" & ACxCom.GetNData(res, 1))
        End Select

    End Sub

    ''' <summary>
    ''' ChartSave writes the seven chart settings to DataFile1 (ACDRChart.txt) in the order Main
    ''' reads them; demo mode writes nothing.
    ''' </summary>
    Public Sub ChartSave()
        If Demoflg = True Then Exit Sub
        Dim FileID As Integer = FreeFile()
        FileOpen(FileID, DataFile1, OpenMode.Output)
        Write(FileID, Chart_Xmode)
        Write(FileID, Chart_Xtime)
        Write(FileID, Chart_YSH)
        Write(FileID, Chart_YSL)
        Write(FileID, Chart_Y)
        Write(FileID, Chart_Synchro)
        Write(FileID, Chart_Synchro2)
        FileClose(FileID)
    End Sub

    ''' <summary>
    ''' Waits until TxRx_flg is False, sets monitorEnd, closes the port, drops the serial object and
    ''' ends the program.
    ''' </summary>
    Public Sub Monitor_end_err()

        ' DoEvents lets a pending request or reply finish before the port is closed.
        Do
            Application.DoEvents()
        Loop While TxRx_flg = True

        ' Setting monitorEnd lets Main's display loop condition see the end.
        monitorEnd = True
        ACxCom.PortClose()
        ' ACxCom is Nothing after this, so nothing may use it before End runs.
        ACxCom = Nothing

        End
    End Sub

    ''' <summary>
    ''' Returns the display text for item position n of device DevNo. The first Select fetches the
    ''' raw value from the Mon arrays or SetData, and the second formats it: as an integer, scaled
    ''' by a decimal count, as an on/off or choice text from resources, as hh:mm, or through
    ''' MakeRange, MakeInputACT and MakeAlarmACT. Decimal places for many items depend on the
    ''' device's range item (position 21) and decimal item (position 24). Values without a matching
    ''' case return Nothing or "".
    ''' </summary>
    Public Function MakeTextdata(ByVal DevNo As Integer, ByVal n As Integer) As String

        Dim i As Integer
        Dim Sensor_H As Integer
        Dim Sensor_M As Integer
        Dim Sensor_D As Integer
        Dim Sensor_I As Integer
        Dim Paraset As Integer

        ' sen_h and sen_m hold the hour and minute parts for the hh:mm items.
        Dim sen_h As Short
        Dim sen_m As Short

        Dim TIMhour As String
        Dim TIMmin As String

        ' Four five-entry tables of item positions, one entry per eight-item block.
        Dim Paraset_PV(4) As Short
        Dim Paraset_MV(4) As Short
        Dim Paraset_SV(4) As Short
        Dim Paraset_MV2(4) As Short

        ' Each table steps by 8 across the five blocks: PV uses 318, 326, 334, 342, 350 (offset
        ' 0), MV offset 1, SV offset 3 and MV2 offset 4.
        Paraset_PV(0) = 318
        Paraset_PV(1) = 326
        Paraset_PV(2) = 334
        Paraset_PV(3) = 342
        Paraset_PV(4) = 350
        Paraset_MV(0) = 319
        Paraset_MV(1) = 327
        Paraset_MV(2) = 335
        Paraset_MV(3) = 343
        Paraset_MV(4) = 351
        Paraset_SV(0) = 321
        Paraset_SV(1) = 329
        Paraset_SV(2) = 337
        Paraset_SV(3) = 345
        Paraset_SV(4) = 353
        Paraset_MV2(0) = 322
        Paraset_MV2(1) = 330
        Paraset_MV2(2) = 338
        Paraset_MV2(3) = 346
        Paraset_MV2(4) = 354

        ' Nothing stays the result when a nested Select finds no case for the value.
        MakeTextdata = Nothing

        ' Picks the raw value from the same positions ReadDataSet stores them in.
        Select Case n
            Case Com_0091
                Paraset = MonTIME2(DevNo)
            Case Com_0A00
                Paraset = MonPV(DevNo)
            Case Com_0A01
                Paraset = MonMV1(DevNo)
            Case Com_0A02
                Paraset = MonMV2(DevNo)
            Case Com_0A03
                Paraset = MonSV(DevNo)
            Case Com_0A04
                Paraset = MonTIME(DevNo)
            Case Com_0A05
                Paraset = MonSTEP(DevNo)
                ' A step of 0 is shown as 1.
                If Paraset = 0 Then Paraset = 1
            Case Com_0A06
                Paraset = MonSTATUS1(DevNo)
            Case Com_0A07
                Paraset = MonSTATUS2(DevNo)
            Case Com_0A08
                Paraset = MonCT1(DevNo)
            Case Com_0A09
                Paraset = MonCT2(DevNo)

            Case Com_0A0A
                Paraset = Monbar_graph(DevNo)

            Case Com_0C00
                Paraset = MonVERSION(DevNo)
            Case Com_0C01
                Paraset = MonOPUSE(DevNo)
            Case Com_0C02
                Paraset = MonSETTYPE(DevNo)
            ' All other positions come from SetData.
            Case Else
                Paraset = SetData(DevNo, n)
        End Select
        ' Formatting by item position.
        Select Case n
            Case Com_0000, Com_0022, Com_0023, Com_0024, Com_0026, _
            Com_0040, Com_0041, Com_0042, Com_0043, Com_0046, Com_0047, _
            Com_0066, Com_0069, Com_006C, Com_006F, Com_0072, Com_0076, _
            Com_0077, Com_007B, Com_007D, Com_00C8, Com_0A05, Com_2013, _
            Com_2014, Com_2015, Com_2017, Com_2023, Com_2024, Com_2025, _
            Com_2027, Com_2033, Com_2034, Com_2035, Com_2037, Com_2043, _
            Com_2044, Com_2045, Com_2047, Com_2053, Com_2054, Com_2055, _
            Com_2057

                ' Plain integers: 25 gives "25".
                MakeTextdata = Format(Paraset, "0")
            Case Com_0021, Com_0034, Com_004B, Com_004C, Com_0079, _
            Com_007A, Com_00D3, Com_00E3, Com_00E4, Com_0A01, Com_0A02, _
            Com_0A08, Com_0A09, Com_2012, Com_2022, Com_2032, Com_2042, _
            Com_2052, Com_0A0A

                ' Fixed one decimal: Paraset / 10 is floating-point division, so 253 gives "25.3".
                MakeTextdata = Format(Paraset / 10, "0.0")

            Case Com_0035, Com_0044, Com_0048, Com_0049, Com_0065, _
            Com_0068, Com_006B, Com_006E, Com_0071, Com_00C7

                ' Position 21 (the Com_0030 range item) from 0 to 33 gives one decimal. Otherwise
                ' position 24 (Com_0033) sets the decimals: 2 turns 1234 into "12.34"; values
                ' outside 0 to 4 leave Nothing.
                Select Case SetData(DevNo, 21)
                    Case 0 To 33
                        MakeTextdata = Format(Paraset / 10, "0.0")
                    Case Else
                        ' Decimal count 0 to 4 from the Com_0033 item.
                        Select Case SetData(DevNo, 24)
                            Case 0
                                MakeTextdata = Format(Paraset, "0")
                            Case 1
                                MakeTextdata = Format(Paraset / 10, "0.0")
                            Case 2
                                MakeTextdata = Format(Paraset / 100, "0.00")
                            Case 3
                                MakeTextdata = Format(Paraset / 1000, "0.000")
                            Case 4
                                MakeTextdata = Format(Paraset / 10000, "0.0000")
                        End Select
                End Select

            ' Com_0010 text depends on position 88 (Com_00C1) and on which parameter block is
            ' active; Paraset 0 picks the first text of each pair.
            Case Com_0010
                ' When position 88 is 0, only the first block's positions 319, 321 and 322 (&H13F,
                ' &H141, &H142) are tested: all nonzero gives msg242 or msg243, 319 nonzero with
                ' 321 zero gives msg244 or msg245 whatever 322 holds, and anything else gives "".
                If SetData(DevNo, 88) = 0 Then
                    If SetData(DevNo, &H13F) <> 0 And _
                        SetData(DevNo, &H141) <> 0 And _
                        SetData(DevNo, &H142) <> 0 Then
                        If Paraset = 0 Then
                            MakeTextdata = My.Resources.msg242
                        Else
                            MakeTextdata = My.Resources.msg243
                        End If
                    ElseIf SetData(DevNo, &H13F) <> 0 And _
                        SetData(DevNo, &H141) = 0 And _
                        SetData(DevNo, &H142) <> 0 Then
                        If Paraset = 0 Then
                            MakeTextdata = My.Resources.msg244
                        Else
                            MakeTextdata = My.Resources.msg245
                        End If
                    ElseIf SetData(DevNo, &H13F) <> 0 And _
                        SetData(DevNo, &H141) = 0 And _
                        SetData(DevNo, &H142) = 0 Then
                        If Paraset = 0 Then
                            MakeTextdata = My.Resources.msg244
                        Else
                            MakeTextdata = My.Resources.msg245
                        End If
                    Else
                        MakeTextdata = ""
                    End If
                Else
                    ' Otherwise starts from the first block (positions 318, 319, 321, 322) and may
                    ' move to a later one by comparing position 123 (Com_1110) with each block's
                    ' first value.
                    Sensor_H = SetData(DevNo, Paraset_PV(0))
                    Sensor_M = SetData(DevNo, Paraset_MV(0))
                    Sensor_D = SetData(DevNo, Paraset_SV(0))
                    Sensor_I = SetData(DevNo, Paraset_MV2(0))
                    ' Trace: position 123 = 500 and block first values 100, 300, 600. At i = 1,
                    ' 500 > 300 and 100 < 300, so block 1 is adopted; at i = 2, 500 is not above
                    ' 600, but 500 > 300 and 300 < 600, so block 2 is adopted and the loop stops.
                    For i = 1 To 4
                        If Sensor_H = 0 Then Exit For
                        ' The loop also stops when the current first value is 0 or a later block's
                        ' first value is not above the current one.
                        If SetData(DevNo, 123) > SetData(DevNo, Paraset_PV(i)) Then
                            If Sensor_H >= SetData(DevNo, Paraset_PV(i)) Then Exit For
                            Sensor_H = SetData(DevNo, Paraset_PV(i))
                            Sensor_M = SetData(DevNo, Paraset_MV(i))
                            Sensor_D = SetData(DevNo, Paraset_SV(i))
                            Sensor_I = SetData(DevNo, Paraset_MV2(i))
                        Else
                            ' When position 123 does not exceed this block's first value, the
                            ' block is adopted only if position 123 exceeds the current first
                            ' value and this block's first value is higher; the loop then stops
                            ' either way.
                            If SetData(DevNo, 123) > Sensor_H And Sensor_H < SetData(DevNo, Paraset_PV(i)) Then
                                Sensor_H = SetData(DevNo, Paraset_PV(i))
                                Sensor_M = SetData(DevNo, Paraset_MV(i))
                                Sensor_D = SetData(DevNo, Paraset_SV(i))
                                Sensor_I = SetData(DevNo, Paraset_MV2(i))
                            End If
                            Exit For
                        End If

                    Next
                    ' The chosen block's offsets 1, 3 and 4 decide the text with the same pattern
                    ' as the first branch; a zero offset-1 value gives "".
                    If Sensor_M <> 0 Then
                        If Sensor_M <> 0 And Sensor_D <> 0 And Sensor_I <> 0 Then
                            If Paraset = 0 Then
                                MakeTextdata = My.Resources.msg242
                            Else
                                MakeTextdata = My.Resources.msg243
                            End If
                        ElseIf Sensor_M <> 0 And Sensor_D = 0 And Sensor_I <> 0 Then
                            If Paraset = 0 Then
                                MakeTextdata = My.Resources.msg244
                            Else
                                MakeTextdata = My.Resources.msg245
                            End If

                        ElseIf Sensor_M <> 0 And Sensor_D = 0 And Sensor_I = 0 Then
                            If Paraset = 0 Then
                                MakeTextdata = My.Resources.msg244
                            Else
                                MakeTextdata = My.Resources.msg245
                            End If

                        Else
                            MakeTextdata = ""
                        End If
                    Else
                        MakeTextdata = ""
                    End If
                End If

            ' The range item shows the range name from MakeRange.
            Case Com_0030
                MakeTextdata = MakeRange(DevNo)

            ' Decimal pattern text: 0 gives "XXXXX", 1 "XXXX. X", 2 "XXX. XX", 3 "XX. XXX", and 4
            ' or more "X. XXXX"; the same item sets the decimals in the scaling branches.
            Case Com_0033
                Select Case Paraset
                    Case 0
                        MakeTextdata = "XXXXX"
                    Case 1
                        MakeTextdata = "XXXX. X"
                    Case 2
                        MakeTextdata = "XXX. XX"
                    Case 3
                        MakeTextdata = "XX. XXX"
                    Case Else
                        MakeTextdata = "X. XXXX"
                End Select

            Case Com_0045
                Select Case Paraset
                    Case 0
                        MakeTextdata = My.Resources.msg246
                    Case 1
                        MakeTextdata = My.Resources.msg247
                    Case Else
                        MakeTextdata = My.Resources.msg248
                End Select

            Case Com_004A
                If Paraset = 0 Then
                    MakeTextdata = My.Resources.msg220
                Else
                    MakeTextdata = My.Resources.msg221
                End If

            ' These four pass the item's own stored value to MakeInputACT.
            Case Com_0050, Com_0051, Com_0052, Com_0053
                MakeTextdata = MakeInputACT(SetData(DevNo, n))

            ' These five pass the item's stored value to MakeAlarmACT, whose type 15 text depends
            ' on SelCh3's ACx15A.
            Case Com_0060, Com_0061, Com_0062, Com_0063, Com_0064
                MakeTextdata = MakeAlarmACT(SetData(DevNo, n))

            ' Paraset 0 shows msg222 and any nonzero value msg223.
            Case Com_0067, Com_006A, Com_006D, Com_0070, Com_0073
                If Paraset = 0 Then
                    MakeTextdata = My.Resources.msg222
                Else
                    MakeTextdata = My.Resources.msg223
                End If

            Case Com_0074
                Select Case Paraset
                    Case 0
                        MakeTextdata = My.Resources.msg270
                    Case 1
                        MakeTextdata = My.Resources.msg271
                    Case Else
                        MakeTextdata = My.Resources.msg272
                End Select
            Case Com_0075
                If Paraset = 0 Then
                    MakeTextdata = My.Resources.msg273
                Else
                    MakeTextdata = My.Resources.msg274
                End If
            Case Com_0078
                If Paraset = 0 Then
                    MakeTextdata = My.Resources.msg275
                Else
                    MakeTextdata = My.Resources.msg276
                End If
            ' Minute counts shown as hours and minutes.
            Case Com_007E, Com_007F, Com_1111, Com_1121, Com_1131, Com_1141, _
            Com_1151, Com_1161, Com_1171, Com_1181, Com_1191, Com_11A1, _
            Com_11B1, Com_11C1, Com_11D1, Com_11E1, Com_11F1
                ' Integer division: 125 minutes gives 2 hours, shown "02"; hours of 10 or more
                ' print all digits, so 6000 gives "100".
                sen_h = Paraset \ 60
                Select Case sen_h
                    Case 0
                        TIMhour = "00"
                    Case 1, 2, 3, 4, 5, 6, 7, 8, 9
                        TIMhour = "0" & Format(sen_h, "")
                    Case Else
                        TIMhour = Format(sen_h, "")
                End Select
                ' 125 Mod 60 = 5, shown "05", so the result is "02:05".
                sen_m = Paraset Mod 60
                Select Case sen_m
                    Case 0
                        TIMmin = "00"
                    Case 1, 2, 3, 4, 5, 6, 7, 8, 9
                        TIMmin = "0" & Format(sen_m, "")
                    Case Else
                        TIMmin = Format(sen_m, "")
                End Select
                ' Hours and minutes joined with a colon.
                MakeTextdata = TIMhour & ":" & TIMmin
            Case Com_0090
                If Paraset = 0 Then
                    MakeTextdata = My.Resources.msg277
                Else
                    MakeTextdata = My.Resources.msg278
                End If
            Case Com_0091
                If Paraset = 0 Then
                    MakeTextdata = My.Resources.msg279
                Else
                    MakeTextdata = My.Resources.msg280
                End If

            Case Com_0092
                Select Case Paraset
                    Case 0
                        MakeTextdata = My.Resources.msg281
                    Case 1
                        MakeTextdata = My.Resources.msg282
                    Case Else
                        MakeTextdata = My.Resources.msg283
                End Select

            Case Com_00A0
                If Paraset = 0 Then
                    MakeTextdata = My.Resources.msg284
                Else
                    MakeTextdata = My.Resources.msg285
                End If

            Case Com_00B0
                Select Case Paraset
                    Case 0
                        MakeTextdata = My.Resources.msg286
                    Case 1
                        MakeTextdata = My.Resources.msg287
                    Case 2
                        MakeTextdata = My.Resources.msg288
                    Case Else
                        MakeTextdata = My.Resources.msg289
                End Select

            ' With Com_00B0 at 2 these show one decimal whatever the range.
            Case Com_00B1, Com_00B2

                ' SetData(DevNo, Com_00B0) reads the position-85 item for this device.
                If SetData(DevNo, Com_00B0) = 2 Then
                    MakeTextdata = Format(Paraset / 10, "0.0")

                Else
                    ' Range codes 1, 7, 11, 12, 15, 16, 18, 24, 28, 29, 32 and 33 give one
                    ' decimal; 0011 and 0012 are decimal 11 and 12, not hex. Codes 34 to 43 take
                    ' the Com_0033 decimal count, and any other code shows an integer.
                    Select Case SetData(DevNo, 21)
                        Case 0001, 0007, 0011, 0012, &H0F, &H10, &H12, &H18, _
                        &H1C, &H1D, &H20, &H21
                            MakeTextdata = Format(Paraset / 10, "0.0")

                        Case &H22, &H23, &H24, &H25, &H26, &H27, &H28, &H29, _
                        &H2A, &H2B
                            ' Decimal count 0 to 4 from position 24; other values leave Nothing.
                            Select Case SetData(DevNo, 24)
                                Case 0
                                    MakeTextdata = Format(Paraset, "0")
                                Case 1
                                    MakeTextdata = Format(Paraset / 10, "0.0")
                                Case 2
                                    MakeTextdata = Format(Paraset / 100, "0.00")
                                Case 3
                                    MakeTextdata = Format(Paraset / 1000, "0.000")
                                Case 4
                                    MakeTextdata = Format(Paraset / 10000, "0.0000")
                            End Select
                        ' Range codes outside both lists show an integer.
                        Case Else
                            MakeTextdata = Format(Paraset, "0")
                    End Select

                End If
            ' Values above 3 show msg253.
            Case Com_00C0
                Select Case Paraset
                    Case 0
                        MakeTextdata = My.Resources.msg249
                    Case 1
                        MakeTextdata = My.Resources.msg250
                    Case 2
                        MakeTextdata = My.Resources.msg251
                    Case 3
                        MakeTextdata = My.Resources.msg252
                    Case Else
                        MakeTextdata = My.Resources.msg253 '未定義
                End Select
            Case Com_00C1
                If Paraset = 0 Then
                    MakeTextdata = My.Resources.msg290
                Else
                    MakeTextdata = My.Resources.msg291
                End If
            Case Com_00C4
                Select Case Paraset
                    Case 0
                        MakeTextdata = My.Resources.msg292
                    Case 1
                        MakeTextdata = My.Resources.msg293
                    Case 2
                        MakeTextdata = My.Resources.msg294
                    Case Else
                        MakeTextdata = My.Resources.msg295
                End Select
            ' Only 0 to 6 have texts; any other value leaves Nothing.
            Case Com_00C5
                Select Case Paraset
                    Case 0
                        MakeTextdata = My.Resources.msg228
                    Case 1
                        MakeTextdata = My.Resources.msg229
                    Case 2
                        MakeTextdata = My.Resources.msg230
                    Case 3
                        MakeTextdata = My.Resources.msg231
                    Case 4
                        MakeTextdata = My.Resources.msg232
                    Case 5
                        MakeTextdata = My.Resources.msg233
                    Case 6
                        MakeTextdata = My.Resources.msg234
                End Select
            ' Only 0 to 6 have texts; any other value leaves Nothing.
            Case Com_00C6
                Select Case Paraset
                    Case 0
                        MakeTextdata = My.Resources.msg235
                    Case 1
                        MakeTextdata = My.Resources.msg236
                    Case 2
                        MakeTextdata = My.Resources.msg237
                    Case 3
                        MakeTextdata = My.Resources.msg238
                    Case 4
                        MakeTextdata = My.Resources.msg239
                    Case 5
                        MakeTextdata = My.Resources.msg240
                    Case 6
                        MakeTextdata = My.Resources.msg241
                End Select
            ' Only 0 to 3 have texts; any other value leaves Nothing.
            Case Com_00C9
                If Paraset = 0 Then
                    MakeTextdata = My.Resources.msg296
                ElseIf Paraset = 1 Then
                    MakeTextdata = My.Resources.msg297
                ElseIf Paraset = 2 Then
                    MakeTextdata = My.Resources.msg298
                ElseIf Paraset = 3 Then
                    MakeTextdata = My.Resources.msg299
                End If
            ' The text pair depends on position 76 (Com_0090): 1 picks msg224 and msg225, anything
            ' else msg226 and msg227.
            Case Com_00D1
                If SetData(DevNo, 76) = 1 Then
                    If Paraset = 0 Then
                        MakeTextdata = My.Resources.msg224
                    Else
                        MakeTextdata = My.Resources.msg225
                    End If
                Else
                    If Paraset = 0 Then
                        MakeTextdata = My.Resources.msg226
                    Else
                        MakeTextdata = My.Resources.msg227
                    End If
                End If
            Case Com_00D2
                If Paraset = 0 Then
                    MakeTextdata = My.Resources.msg254
                Else
                    MakeTextdata = My.Resources.msg255
                End If
            Case Com_00D4
                If Paraset = 0 Then
                    MakeTextdata = My.Resources.msg290
                Else
                    MakeTextdata = My.Resources.msg291
                End If
            Case Com_00E0
                If Paraset = 0 Then
                    MakeTextdata = My.Resources.msg130
                Else
                    MakeTextdata = My.Resources.msg131
                End If
            ' Same texts as Com_00E0.
            Case Com_00E5
                If Paraset = 0 Then
                    MakeTextdata = My.Resources.msg130
                Else
                    MakeTextdata = My.Resources.msg131
                End If
            ' Both range lists give one decimal here, without the Com_0033 count; other range
            ' codes show an integer.
            Case Com_2011, Com_2021, Com_2031, Com_2041, Com_2051

                Select Case SetData(DevNo, 21)
                    Case 0001, 0007, 0011, 0012, &H0F, &H10, &H12, &H18, _
                    &H1C, &H1D, &H20, &H21
                        MakeTextdata = Format(Paraset / 10, "0.0")
                    Case &H22, &H23, &H24, &H25, &H26, &H27, &H28, &H29, _
                    &H2A, &H2B
                        MakeTextdata = Format(Paraset / 10, "0.0")
                    Case Else
                        MakeTextdata = Format(Paraset, "0")
                End Select

            ' Every position not listed above uses the range code: the first list gives one
            ' decimal, 34 to 43 take the Com_0033 count, and other codes show an integer.
            Case Else
                Select Case SetData(DevNo, 21)
                    Case 0001, 0007, 0011, 0012, &H0F, &H10, &H12, &H18, _
                        &H1C, &H1D, &H20, &H21
                        MakeTextdata = Format(Paraset / 10, "0.0")

                    Case &H22, &H23, &H24, &H25, &H26, &H27, &H28, &H29, _
                        &H2A, &H2B
                            ' Values of position 24 outside 0 to 4 leave Nothing.
                            Select Case SetData(DevNo, 24)
                                Case 0
                                    MakeTextdata = Format(Paraset, "0")
                                Case 1
                                    MakeTextdata = Format(Paraset / 10, "0.0")
                                Case 2
                                    MakeTextdata = Format(Paraset / 100, "0.00")
                                Case 3
                                    MakeTextdata = Format(Paraset / 1000, "0.000")
                                Case 4
                                    MakeTextdata = Format(Paraset / 10000, "0.0000")
                            End Select
                    Case Else
                        MakeTextdata = Format(Paraset, "0")
                End Select
        End Select
    End Function

    ''' <summary>
    ''' Sets High_lim and Low_lim from SelCh3's range item: range codes 0 to 33 use a fixed table,
    ''' and any other code takes the two scaling items at positions 22 and 23. When the item being
    ''' edited is 22 or 23 itself, a fixed -2000 to 10000 applies instead.
    ''' </summary>
    Public Sub Limitchk_sensor()

        ' Low_lim is reset first, so cases that set only High_lim (3, 4, 5, 9, 10) keep a low
        ' limit of 0.
        Low_lim = 0

        ' &H15 is 21, the Com_0030 range item that MakeRange and MakeTextdata also read.
        Select Case SetData(SelCh3, &H15)                    '入力レンジを読み込み

            Case 0
                High_lim = 1370
                Low_lim = -200

            Case 1
                High_lim = 4000
                Low_lim = -2000

            Case 2
                High_lim = 1000
                Low_lim = -200

            ' Codes 3 and 4 share a high limit of 1760 with low 0.
            Case 3, 4
                High_lim = 1760

            Case 5
                High_lim = 1820

            Case 6
                High_lim = 800
                Low_lim = -200

            Case 7
                High_lim = 4000
                Low_lim = -2000

            Case 8
                High_lim = 1300
                Low_lim = -200

            Case 9
                High_lim = 1390

            Case 10
                High_lim = 2315

            Case 11
                High_lim = 8500
                Low_lim = -2000

            Case 12
                High_lim = 5000
                Low_lim = -2000

            Case 13
                High_lim = 850
                Low_lim = -200

            Case 14
                High_lim = 500
                Low_lim = -200

            Case 15
                High_lim = 1000
                Low_lim = -1000

            Case 16
                High_lim = 5000
                Low_lim = -1000

            Case 17
                High_lim = 2498
                Low_lim = -328

            Case 18
                High_lim = 7520
                Low_lim = -3280

            Case 19
                High_lim = 1832
                Low_lim = -328

            Case 20, 21
                High_lim = 3200
                Low_lim = 32

            Case 22
                High_lim = 3308
                Low_lim = 32

            Case 23
                High_lim = 1472
                Low_lim = -328

            Case 24
                High_lim = 7520
                Low_lim = -3280

            Case 25
                High_lim = 2372
                Low_lim = -328

            Case 26
                High_lim = 2534
                Low_lim = 32

            Case 27
                High_lim = 4199
                Low_lim = 32

            Case 28
                High_lim = 15620
                Low_lim = -3280

            Case 29
                High_lim = 9320
                Low_lim = -3280

            Case 30
                High_lim = 1562
                Low_lim = -328

            Case 31
                High_lim = 932
                Low_lim = -328

            Case 32
                High_lim = 2120
                Low_lim = -1480

            Case 33
                High_lim = 9320
                Low_lim = -1480

            ' Range codes 34 and above, or any code not listed.
            Case Else
                ' SetNo 22 and 23 are Com_0031 and Com_0032, the scaling items themselves, so
                ' editing them uses the fixed -2000 to 10000.
                Select Case SetNo
                    Case 22, 23
                        High_lim = 10000
                        Low_lim = -2000
                    Case Else
                        ' The two scaling items are ordered so Low_lim is the smaller: items 1000
                        ' and -500 give High 1000 and Low -500.
                        If SetData(SelCh3, 22) < SetData(SelCh3, 23) Then
                            Low_lim = SetData(SelCh3, 22)
                            High_lim = SetData(SelCh3, 23)
                        Else
                            High_lim = SetData(SelCh3, 22)
                            Low_lim = SetData(SelCh3, 23)
                        End If
                End Select

        End Select
    End Sub

    ''' <summary>
    ''' Limits for alarm setting items: each case covers the thirty positions of one alarm, takes
    ''' the sensor limits and reshapes them by that alarm's type item at positions 44 to 48 on
    ''' SelCh3. Types 1, 2, 9 and 10 give a symmetric ±span, types 3, 4, 5, 6, 11 and 12 give 0 to
    ''' span, and other types keep the sensor limits.
    ''' </summary>
    Public Sub Limitchk_alarm()

        Dim AT As Integer

        ' SetNo outside all five lists leaves the limits unchanged.
        Select Case SetNo
            Case 126, 127, 139, 140, 152, 153, 165, 166, _
                178, 179, 191, 192, 204, 205, 217, 218, _
                230, 231, 243, 244, 256, 257, 269, 270, _
                282, 283, 295, 296, 308, 309
                ' Limitchk_sensor must run first, since the span is computed from its result.
                Call Limitchk_sensor()
                ' Span worked example: range 0 gives 1370 - (-200) = 1570, so types 1, 2, 9 and 10
                ' allow -1570 to 1570 and types 3, 4, 5, 6, 11 and 12 allow 0 to 1570.
                AT = High_lim - Low_lim

                ' Position 44 (Com_0060) holds the first alarm's type.
                Select Case SetData(SelCh3, 44)

                    Case 1, 2, 9, 10
                        High_lim = AT
                        Low_lim = AT * -1

                    ' These types run from zero to the span.
                    Case 3, 4, 5, 6, 11, 12
                        High_lim = AT
                        Low_lim = 0

                End Select

            ' Second alarm: offsets 5 and 6 of each block, type item at position 45.
            Case 128, 129, 141, 142, 154, 155, 167, 168, _
                180, 181, 193, 194, 206, 207, 219, 220, _
                232, 233, 245, 246, 258, 259, 271, 272, _
                284, 285, 297, 298, 310, 311
                Call Limitchk_sensor()
                AT = High_lim - Low_lim

                ' Position 45 (Com_0061) holds the second alarm's type.
                Select Case SetData(SelCh3, 45)


                    Case 1, 2, 9, 10
                        High_lim = AT
                        Low_lim = AT * -1

                    Case 3, 4, 5, 6, 11, 12
                        High_lim = AT
                        Low_lim = 0

                End Select
            ' Third alarm: offsets 7 and 8, type item at position 46.
            Case 130, 131, 143, 144, 156, 157, 169, 170, _
                182, 183, 195, 196, 208, 209, 221, 222, _
                234, 235, 247, 248, 260, 261, 273, 274, _
                286, 287, 299, 300, 312, 313
                Call Limitchk_sensor()
                AT = High_lim - Low_lim

                Select Case SetData(SelCh3, 46)

                    Case 1, 2, 9, 10
                        High_lim = AT
                        Low_lim = AT * -1

                    Case 3, 4, 5, 6, 11, 12
                        High_lim = AT
                        Low_lim = 0

                End Select

            ' Fourth alarm: offsets 9 and 10, type item at position 47.
            Case 132, 133, 145, 146, 158, 159, 171, 172, _
                184, 185, 197, 198, 210, 211, 223, 224, _
                236, 237, 249, 250, 262, 263, 275, 276, _
                288, 289, 301, 302, 314, 315
                Call Limitchk_sensor()
                AT = High_lim - Low_lim

                Select Case SetData(SelCh3, 47)


                    Case 1, 2, 9, 10
                        High_lim = AT
                        Low_lim = AT * -1

                    Case 3, 4, 5, 6, 11, 12
                        High_lim = AT
                        Low_lim = 0

                End Select
            ' Fifth alarm: offsets 11 and 12, type item at position 48.
            Case 134, 135, 147, 148, 160, 161, 173, 174, _
                186, 187, 199, 200, 212, 213, 225, 226, _
                238, 239, 251, 252, 264, 265, 277, 278, _
                290, 291, 303, 304, 316, 317
                Call Limitchk_sensor()
                AT = High_lim - Low_lim

                Select Case SetData(SelCh3, 48)

                    Case 1, 2, 9, 10
                        High_lim = AT
                        Low_lim = AT * -1

                    Case 3, 4, 5, 6, 11, 12
                        High_lim = AT
                        Low_lim = 0

                End Select

        End Select
    End Sub

    ''' <summary>
    ''' Writes the edited item SetData(DevNo, SetNo) to the device, reads it back and re-reads items
    ''' that depend on it, showing OK or NG in the main status bar. A refused or unanswered write
    ''' restores SetData from SetData2. Alarm type changes call the matching Change_EVT procedure,
    ''' and the label set is refreshed at the end.
    ''' </summary>
    Public Sub SetPara(ByVal DevNo As Integer)

        Dim RegAdr As String
        Dim SendData As String
        Dim res As String
        Dim Comms As Integer
        Dim Retn As Short

        ' retn 3 is passed for every request in this procedure.
        Retn = 3
        ' With bit &H2000 of MonSTATUS1 set, only Com_0010 is sent; any other edit is undone from
        ' SetData2 and nothing is written. In that case the timeout is not touched.
        If (MonSTATUS1(DevNo) And &H2000S) = &H2000S Then
            ' Com_0010 continues past this check even with the bit set.
            If SetNo <> Com_0010 Then
                SetData(DevNo, SetNo) = SetData2(DevNo, SetNo)
                Exit Sub
            End If
        Else
            ' Writing the range item uses a 2500 timeout, restored to Timeout near the end of this
            ' procedure.
            If SetNo = Com_0030 Then
                ACxCom.TimeOut = 2500
            Else
                ACxCom.TimeOut = Timeout
            End If
        End If
        ' Converts the item's register address to four hex digits for the write and the read-back.
        RegAdr = Right("0000" & Hex(CommandAdr(SetNo)), 4)

        ' Hex of a Short gives its 16-bit form, so -200 becomes "FF38" and 10 becomes "000A".
        SendData = Right("0000" & Hex(SetData(DevNo, SetNo)), 4)
        ' "P" in the Commod field with SendData makes this a write of the item.
        res = Sendcomm(Chr(addres + DevNo), " ", "P", RegAdr, SendData, Retn)

        ' The first reply character decides the outcome.
        Select Case Mid(res, 1, 1)
            Case Chr(ACK)
                MainDisp.ToolStripStatusLabel1.Text = "OK"
                datachangeflg = True
            Case Chr(NAK)
                MainDisp.ToolStripStatusLabel2.Text = ""
                MainDisp.ToolStripStatusLabel2.BackColor = Color.White
                MainDisp.ToolStripStatusLabel1.Text = "NG"
                ' A NAK whose third character is "5" shows the error group, starts
                ' SubDisp_Set.Timer1, restores the old value, beeps and returns before the
                ' read-back.
                If Mid(res, 3, 1) = "5" Then
                    SubDisp_Set.GrbErr.Visible = True

                    SubDisp_Set.Label2.BackColor = Color.Khaki

                    SubDisp_Set.Label2.Text = My.Resources.msg077

                    SubDisp_Set.Timer1.Enabled = True
                    SetData(DevNo, SetNo) = SetData2(DevNo, SetNo)
                    Beep()
                    Exit Sub
                End If
                ' Other NAK replies restore the old value but still reach the read-back.
                SetData(DevNo, SetNo) = SetData2(DevNo, SetNo)
            ' "" means no reply, including a Sendcomm error; the status shows msg492 on red.
            Case ""
                MainDisp.ToolStripStatusLabel1.Text = "NG"
                MainDisp.ToolStripStatusLabel2.BackColor = Color.Red
                MainDisp.ToolStripStatusLabel2.Text = My.Resources.msg492
                SetData(DevNo, SetNo) = SetData2(DevNo, SetNo)
            ' Any other first character restores the old value and shows NG.
            Case Else
                MainDisp.ToolStripStatusLabel2.Text = ""
                MainDisp.ToolStripStatusLabel2.BackColor = Color.White
                MainDisp.ToolStripStatusLabel1.Text = "NG"
                SetData(DevNo, SetNo) = SetData2(DevNo, SetNo)
        End Select

        '-----------------------------------------------------------------------------------UPDATE DATA
        res = Sendcomm(Chr(addres + DevNo), " ", " ", RegAdr, "", Retn)

        ' The read-back runs after every write outcome except the "5" NAK; an ACK stores the
        ' device's current value through ReadDataSet, so the display ends on what the device
        ' holds.
        Select Case Mid(res, 1, 1)
            ' ACK stores the value through ReadDataSet under the edited position.
            Case Chr(ACK)
                MainDisp.ToolStripStatusLabel2.Text = ""
                MainDisp.ToolStripStatusLabel2.BackColor = Color.White
                MainDisp.ToolStripStatusLabel1.Text = "OK"
                ReadDataSet(DevNo, res, SetNo)
            Case Chr(NAK)
                MainDisp.ToolStripStatusLabel2.Text = ""
                MainDisp.ToolStripStatusLabel2.BackColor = Color.White
                MainDisp.ToolStripStatusLabel1.Text = "NG"
            Case ""
                MainDisp.ToolStripStatusLabel1.Text = "NG"
                MainDisp.ToolStripStatusLabel2.BackColor = Color.Red
                MainDisp.ToolStripStatusLabel2.Text = My.Resources.msg492

            Case Else
                MainDisp.ToolStripStatusLabel2.Text = ""
                MainDisp.ToolStripStatusLabel2.BackColor = Color.White
                MainDisp.ToolStripStatusLabel1.Text = "NG"
        End Select

        '-----------------------------------------------------------------------------------
        If SetNo = Com_0090 Then '防止
            ' After Com_0090 the status word at register "0A07" is read again.
            res = Sendcomm(Chr(addres + DevNo), " ", " ", "0A07", "", Retn)
            ' Comms holds 76, and 76 + &H28 = 116, the Com_0A07 position, so ReadDataSet stores it
            ' in MonSTATUS2.
            Comms = SetNo '2010.06.02
            Select Case Mid(res, 1, 1)
                Case Chr(ACK)
                    MainDisp.ToolStripStatusLabel2.Text = ""
                    MainDisp.ToolStripStatusLabel2.BackColor = Color.White
                    MainDisp.ToolStripStatusLabel1.Text = "OK"
                    ' Stores the status word under position 116.
                    Call ReadDataSet(DevNo, res, ((Comms + &H28S)))

                Case Chr(NAK)
                    MainDisp.ToolStripStatusLabel2.Text = ""
                    MainDisp.ToolStripStatusLabel2.BackColor = Color.White
                    MainDisp.ToolStripStatusLabel1.Text = "NG"
                Case ""
                    MainDisp.ToolStripStatusLabel1.Text = "NG"
                    MainDisp.ToolStripStatusLabel2.BackColor = Color.Red
                    MainDisp.ToolStripStatusLabel2.Text = My.Resources.msg492

                Case Else
                    MainDisp.ToolStripStatusLabel2.Text = ""
                    MainDisp.ToolStripStatusLabel2.BackColor = Color.White
                    MainDisp.ToolStripStatusLabel1.Text = "NG"
            End Select
        End If
        '-----------------------------------------------------------------------------------

        If SetNo = Com_00D1 Then
            ' After Com_00D1 the status word at register "0A07" is read again.
            res = Sendcomm(Chr(addres + DevNo), " ", " ", "0A07", "", Retn)
            Comms = SetNo '2010.06.02
            Select Case Mid(res, 1, 1)
                Case Chr(ACK)
                    MainDisp.ToolStripStatusLabel2.Text = ""
                    MainDisp.ToolStripStatusLabel2.BackColor = Color.White
                    MainDisp.ToolStripStatusLabel1.Text = "OK"
                    ' 99 + &H11 = 116 gives the Com_0A07 position again, so MonSTATUS2 is
                    ' refreshed.
                    Call ReadDataSet(DevNo, res, (Comms + &H11S))

                Case Chr(NAK)
                    MainDisp.ToolStripStatusLabel2.Text = ""
                    MainDisp.ToolStripStatusLabel2.BackColor = Color.White
                    MainDisp.ToolStripStatusLabel1.Text = "NG"
                Case ""
                    MainDisp.ToolStripStatusLabel1.Text = "NG"
                    MainDisp.ToolStripStatusLabel2.BackColor = Color.Red
                    MainDisp.ToolStripStatusLabel2.Text = My.Resources.msg492

                Case Else
                    MainDisp.ToolStripStatusLabel2.Text = ""
                    MainDisp.ToolStripStatusLabel2.BackColor = Color.White
                    MainDisp.ToolStripStatusLabel1.Text = "NG"
            End Select

        End If

        ' -------------------------------------------------------------------現在値のみを更新
        If SetNo = Com_00B0 Then

            ' After Com_00B0 the two dependent items at positions 85 and 86 are read back.
            For Comms = Com_00B1 To Com_00B2
                ' Each dependent item uses its own CommandAdr address.
                RegAdr = Right("0000" & Hex(CommandAdr(Comms)), 4)

                res = Sendcomm(Chr(addres + DevNo), " ", " ", RegAdr, "", Retn)

                Select Case Mid(res, 1, 1)
                    Case Chr(ACK)
                        MainDisp.ToolStripStatusLabel2.Text = ""
                        MainDisp.ToolStripStatusLabel2.BackColor = Color.White
                        MainDisp.ToolStripStatusLabel1.Text = "OK"
                        Call ReadDataSet(DevNo, res, (Comms))

                    Case Chr(NAK)
                        MainDisp.ToolStripStatusLabel2.Text = ""
                        MainDisp.ToolStripStatusLabel2.BackColor = Color.White
                        MainDisp.ToolStripStatusLabel1.Text = "NG"
                    Case ""
                        MainDisp.ToolStripStatusLabel1.Text = "NG"
                        MainDisp.ToolStripStatusLabel2.BackColor = Color.Red
                        MainDisp.ToolStripStatusLabel2.Text = My.Resources.msg492

                    Case Else
                        MainDisp.ToolStripStatusLabel2.Text = ""
                        MainDisp.ToolStripStatusLabel2.BackColor = Color.White
                        MainDisp.ToolStripStatusLabel1.Text = "NG"
                End Select
            Next Comms

        End If

        If SetNo = Com_0078 Then

            ' After Com_0078 the items at positions 69 and 70 are read back.
            For Comms = Com_0079 To Com_007A
                RegAdr = Right("0000" & Hex(CommandAdr(Comms)), 4)

                res = Sendcomm(Chr(addres + DevNo), " ", " ", RegAdr, "", Retn)

                Select Case Mid(res, 1, 1)
                    Case Chr(ACK)
                        MainDisp.ToolStripStatusLabel2.Text = ""
                        MainDisp.ToolStripStatusLabel2.BackColor = Color.White
                        MainDisp.ToolStripStatusLabel1.Text = "OK"
                        Call ReadDataSet(DevNo, res, (Comms))

                    Case Chr(NAK)
                        MainDisp.ToolStripStatusLabel2.Text = ""
                        MainDisp.ToolStripStatusLabel2.BackColor = Color.White
                        MainDisp.ToolStripStatusLabel1.Text = "NG"
                    Case ""
                        MainDisp.ToolStripStatusLabel1.Text = "NG"
                        MainDisp.ToolStripStatusLabel2.BackColor = Color.Red
                        MainDisp.ToolStripStatusLabel2.Text = My.Resources.msg492

                    Case Else
                        MainDisp.ToolStripStatusLabel2.Text = ""
                        MainDisp.ToolStripStatusLabel2.BackColor = Color.White
                        MainDisp.ToolStripStatusLabel1.Text = "NG"
                End Select
            Next Comms

        End If

        '------------------------------------------------------------------------------------ win7,vistaのバグ？

        If SetNo = Com_00E0 And SendData = "0001" Then
            ' Runs only when Com_00E0 was written as exactly "0001", that is value 1.
            Dim EVTadr(4) As Short
            Dim TermNo As Integer

            EVTadr(0) = Com_2013
            EVTadr(1) = Com_2023
            EVTadr(2) = Com_2033
            EVTadr(3) = Com_2043
            EVTadr(4) = Com_2053

            ' Checks Com_2013, Com_2023, Com_2033, Com_2043 and Com_2053 (positions 321, 329, 337,
            ' 345, 353).
            For TermNo = 0 To 4
                ' An item still at 0 is written as 1 and read back; nonzero items are left alone.
                If SetData(DevNo, EVTadr(TermNo)) = 0 Then
                    RegAdr = Right("0000" & Hex(CommandAdr(EVTadr(TermNo))), 4)

                    ' Writes "0001" with the "P" command.
                    res = Sendcomm(Chr(addres + DevNo), " ", "P", RegAdr, "0001", Retn)

                    Select Case Mid(res, 1, 1)
                        Case Chr(ACK)
                            MainDisp.ToolStripStatusLabel2.Text = ""
                            MainDisp.ToolStripStatusLabel2.BackColor = Color.White
                            MainDisp.ToolStripStatusLabel1.Text = "OK"
                        Case Chr(NAK)
                            MainDisp.ToolStripStatusLabel2.Text = ""
                            MainDisp.ToolStripStatusLabel2.BackColor = Color.White
                            MainDisp.ToolStripStatusLabel1.Text = "NG"
                        Case ""
                            MainDisp.ToolStripStatusLabel1.Text = "NG"
                            MainDisp.ToolStripStatusLabel2.BackColor = Color.Red
                            MainDisp.ToolStripStatusLabel2.Text = My.Resources.msg492

                        Case Else
                            MainDisp.ToolStripStatusLabel2.Text = ""
                            MainDisp.ToolStripStatusLabel2.BackColor = Color.White
                            MainDisp.ToolStripStatusLabel1.Text = "NG"
                    End Select

                    ' Reads the item back and stores it under its position.
                    res = Sendcomm(Chr(addres + DevNo), " ", " ", RegAdr, "", Retn)

                    Select Case Mid(res, 1, 1)
                        Case Chr(ACK)
                            MainDisp.ToolStripStatusLabel2.Text = ""
                            MainDisp.ToolStripStatusLabel2.BackColor = Color.White
                            MainDisp.ToolStripStatusLabel1.Text = "OK"
                            Call ReadDataSet(DevNo, res, EVTadr(TermNo))

                        Case Chr(NAK)
                            MainDisp.ToolStripStatusLabel2.Text = ""
                            MainDisp.ToolStripStatusLabel2.BackColor = Color.White
                            MainDisp.ToolStripStatusLabel1.Text = "NG"
                        Case ""
                            MainDisp.ToolStripStatusLabel1.Text = "NG"
                            MainDisp.ToolStripStatusLabel2.BackColor = Color.Red
                            MainDisp.ToolStripStatusLabel2.Text = My.Resources.msg492

                        Case Else
                            MainDisp.ToolStripStatusLabel2.Text = ""
                            MainDisp.ToolStripStatusLabel2.BackColor = Color.White
                            MainDisp.ToolStripStatusLabel1.Text = "NG"
                    End Select
                End If
            Next TermNo

        End If
        '------------------------------------------------------------------------------------------

        If SetNo = Com_0060 Then
            ' Position 44 is the first alarm's type, so its thirty setting items are read again
            ' from SelCh3's device.
            Change_EVT1()
        End If

        '-----       2015/02/03       -----ADD
        If SetNo = &H2D Then
            ' &H2D is 45, Com_0061, the second alarm's type.
            Change_EVT2()
        End If
        '-----       2015/02/03       -----ADD
        If SetNo = &H2E Then
            Change_EVT3()
        End If
        '-----       2015/02/03       -----ADD
        If SetNo = &H2F Then
            Change_EVT4()
        End If
        '-----       2015/02/03       -----ADD
        If SetNo = &H30 Then
            Change_EVT5()
        End If
        '-----------------------------------------

        If SetNo = Com_0030 Then '2010/06/04
            ' Puts back the normal timeout after a range write.
            ACxCom.TimeOut = Timeout
        End If

        ' The label set follows SelCh2's Com_0090 value: 1 picks the second set.
        If SetData(SelCh2, Com_0090) = 1 Then
            MainDisp.Display2LabelSet()
        Else
            MainDisp.Display1LabelSet()
        End If
    End Sub

    ''' <summary>
    ''' After the first alarm's type changes, re-reads its thirty setting positions (offsets 3 and 4
    ''' of each block) from SelCh3's device and stores each acknowledged reply through ReadDataSet.
    ''' The loop covers 126 to 309, 184 values, and sends only for the thirty listed.
    ''' </summary>
    Public Sub Change_EVT1()
        Dim adr As Short

        ' The Select below filters the range to the listed positions.
        For adr = 126 To 309
            Select Case adr
                Case 126, 127, 139, 140, 152, 153, 165, 166, _
                    178, 179, 191, 192, 204, 205, 217, 218, _
                    230, 231, 243, 244, 256, 257, 269, 270, _
                    282, 283, 295, 296, 308, 309

                    Dim Regs1 As String
                    Dim res1 As String
                    Dim Key1 As String

                    ' Each position's address comes from CommandAdr.
                    Regs1 = Right("0000" & Hex(CommandAdr(adr)), 4)

                    ' Device SelCh3 is queried, not a device passed in.
                    res1 = Sendcomm(Chr(addres + SelCh3), " ", " ", Regs1, "", 3)

                    Key1 = Mid(res1, 1, 1)

                    Select Case Key1
                        Case Chr(ACK)
                            MainDisp.ToolStripStatusLabel2.Text = ""
                            MainDisp.ToolStripStatusLabel2.BackColor = Color.White
                            MainDisp.ToolStripStatusLabel1.Text = "OK"
                            ' Stores the reply under its position in SelCh3's SetData row.
                            Call ReadDataSet(SelCh3, res1, adr)
                        Case Chr(NAK)
                            MainDisp.ToolStripStatusLabel2.Text = ""
                            MainDisp.ToolStripStatusLabel2.BackColor = Color.White
                            MainDisp.ToolStripStatusLabel1.Text = "NG"

                        Case ""
                            MainDisp.ToolStripStatusLabel1.Text = "NG"
                            MainDisp.ToolStripStatusLabel2.BackColor = Color.Red
                            MainDisp.ToolStripStatusLabel2.Text = My.Resources.msg492
                        Case Else
                            MainDisp.ToolStripStatusLabel2.Text = ""
                            MainDisp.ToolStripStatusLabel2.BackColor = Color.White
                            MainDisp.ToolStripStatusLabel1.Text = "NG"
                    End Select
            End Select
        Next adr
    End Sub

    '-----       2015/02/03       -----ADD
    '重複跳躍変更
    Public Sub Change_EVT2()
        ' Second alarm: re-reads offsets 5 and 6 of each block, positions 128 to 311, from
        ' SelCh3's device.
        Dim adr As Short

        ' Sends only for the thirty listed positions.
        For adr = 128 To 311
            Select Case adr
                Case 128, 129, 141, 142, 154, 155, 167, 168, _
                    180, 181, 193, 194, 206, 207, 219, 220, _
                    232, 233, 245, 246, 258, 259, 271, 272, _
                    284, 285, 297, 298, 310, 311

                    Dim Regs1 As String
                    Dim res1 As String
                    Dim Key1 As String

                    Regs1 = Right("0000" & Hex(CommandAdr(adr)), 4)

                    res1 = Sendcomm(Chr(addres + SelCh3), " ", " ", Regs1, "", 3)

                    Key1 = Mid(res1, 1, 1)

                    Select Case Key1
                        Case Chr(ACK)
                            MainDisp.ToolStripStatusLabel2.Text = ""
                            MainDisp.ToolStripStatusLabel2.BackColor = Color.White
                            MainDisp.ToolStripStatusLabel1.Text = "OK"
                            Call ReadDataSet(SelCh3, res1, adr)
                        Case Chr(NAK)
                            MainDisp.ToolStripStatusLabel2.Text = ""
                            MainDisp.ToolStripStatusLabel2.BackColor = Color.White
                            MainDisp.ToolStripStatusLabel1.Text = "NG"

                        Case ""
                            MainDisp.ToolStripStatusLabel1.Text = "NG"
                            MainDisp.ToolStripStatusLabel2.BackColor = Color.Red
                            MainDisp.ToolStripStatusLabel2.Text = My.Resources.msg492
                        Case Else
                            MainDisp.ToolStripStatusLabel2.Text = ""
                            MainDisp.ToolStripStatusLabel2.BackColor = Color.White
                            MainDisp.ToolStripStatusLabel1.Text = "NG"
                    End Select
            End Select
        Next adr
    End Sub
    '-----       2015/02/03       -----ADD
    '重複変更
    Public Sub Change_EVT3()
        ' Third alarm: re-reads offsets 7 and 8, positions 130 to 313, from SelCh3's device.
        Dim adr As Short

        ' Sends only for the thirty listed positions.
        For adr = 130 To 313
            Select Case adr
                Case 130, 131, 143, 144, 156, 157, 169, 170, _
                    182, 183, 195, 196, 208, 209, 221, 222, _
                    234, 235, 247, 248, 260, 261, 273, 274, _
                    286, 287, 299, 300, 312, 313

                    Dim Regs1 As String
                    Dim res1 As String
                    Dim Key1 As String

                    Regs1 = Right("0000" & Hex(CommandAdr(adr)), 4)

                    res1 = Sendcomm(Chr(addres + SelCh3), " ", " ", Regs1, "", 3)

                    Key1 = Mid(res1, 1, 1)

                    Select Case Key1
                        Case Chr(ACK)
                            MainDisp.ToolStripStatusLabel2.Text = ""
                            MainDisp.ToolStripStatusLabel2.BackColor = Color.White
                            MainDisp.ToolStripStatusLabel1.Text = "OK"
                            Call ReadDataSet(SelCh3, res1, adr)
                        Case Chr(NAK)
                            MainDisp.ToolStripStatusLabel2.Text = ""
                            MainDisp.ToolStripStatusLabel2.BackColor = Color.White
                            MainDisp.ToolStripStatusLabel1.Text = "NG"

                        Case ""
                            MainDisp.ToolStripStatusLabel1.Text = "NG"
                            MainDisp.ToolStripStatusLabel2.BackColor = Color.Red
                            MainDisp.ToolStripStatusLabel2.Text = My.Resources.msg492
                        Case Else
                            MainDisp.ToolStripStatusLabel2.Text = ""
                            MainDisp.ToolStripStatusLabel2.BackColor = Color.White
                            MainDisp.ToolStripStatusLabel1.Text = "NG"
                    End Select
            End Select
        Next adr
    End Sub
    '-----       2015/02/03       -----ADD
    '重複変更
    Public Sub Change_EVT4()
        ' Fourth alarm: re-reads offsets 9 and 10, positions 132 to 315, from SelCh3's device.
        Dim adr As Short

        ' Sends only for the thirty listed positions.
        For adr = 132 To 315
            Select Case adr
                Case 132, 133, 145, 146, 158, 159, 171, 172, _
                    184, 185, 197, 198, 210, 211, 223, 224, _
                    236, 237, 249, 250, 262, 263, 275, 276, _
                    288, 289, 301, 302, 314, 315

                    Dim Regs1 As String
                    Dim res1 As String
                    Dim Key1 As String

                    Regs1 = Right("0000" & Hex(CommandAdr(adr)), 4)

                    res1 = Sendcomm(Chr(addres + SelCh3), " ", " ", Regs1, "", 3)

                    Key1 = Mid(res1, 1, 1)

                    Select Case Key1
                        Case Chr(ACK)
                            MainDisp.ToolStripStatusLabel2.Text = ""
                            MainDisp.ToolStripStatusLabel2.BackColor = Color.White
                            MainDisp.ToolStripStatusLabel1.Text = "OK"
                            Call ReadDataSet(SelCh3, res1, adr)
                        Case Chr(NAK)
                            MainDisp.ToolStripStatusLabel2.Text = ""
                            MainDisp.ToolStripStatusLabel2.BackColor = Color.White
                            MainDisp.ToolStripStatusLabel1.Text = "NG"

                        Case ""
                            MainDisp.ToolStripStatusLabel1.Text = "NG"
                            MainDisp.ToolStripStatusLabel2.BackColor = Color.Red
                            MainDisp.ToolStripStatusLabel2.Text = My.Resources.msg492
                        Case Else
                            MainDisp.ToolStripStatusLabel2.Text = ""
                            MainDisp.ToolStripStatusLabel2.BackColor = Color.White
                            MainDisp.ToolStripStatusLabel1.Text = "NG"
                    End Select
            End Select
        Next adr
    End Sub
    '-----       2015/02/03       -----ADD
    '重複変更
    Public Sub Change_EVT5()
        ' Fifth alarm: re-reads offsets 11 and 12, positions 134 to 317, from SelCh3's device.
        Dim adr As Short

        ' Sends only for the thirty listed positions.
        For adr = 134 To 317
            Select Case adr
                Case 134, 135, 147, 148, 160, 161, 173, 174, _
                    186, 187, 199, 200, 212, 213, 225, 226, _
                    238, 239, 251, 252, 264, 265, 277, 278, _
                    290, 291, 303, 304, 316, 317


                    Dim Regs1 As String
                    Dim res1 As String
                    Dim Key1 As String

                    Regs1 = Right("0000" & Hex(CommandAdr(adr)), 4)

                    res1 = Sendcomm(Chr(addres + SelCh3), " ", " ", Regs1, "", 3)

                    Key1 = Mid(res1, 1, 1)

                    Select Case Key1
                        Case Chr(ACK)
                            MainDisp.ToolStripStatusLabel2.Text = ""
                            MainDisp.ToolStripStatusLabel2.BackColor = Color.White
                            MainDisp.ToolStripStatusLabel1.Text = "OK"
                            Call ReadDataSet(SelCh3, res1, adr)
                        Case Chr(NAK)
                            MainDisp.ToolStripStatusLabel2.Text = ""
                            MainDisp.ToolStripStatusLabel2.BackColor = Color.White
                            MainDisp.ToolStripStatusLabel1.Text = "NG"

                        Case ""
                            MainDisp.ToolStripStatusLabel1.Text = "NG"
                            MainDisp.ToolStripStatusLabel2.BackColor = Color.Red
                            MainDisp.ToolStripStatusLabel2.Text = My.Resources.msg492
                        Case Else
                            MainDisp.ToolStripStatusLabel2.Text = ""
                            MainDisp.ToolStripStatusLabel2.BackColor = Color.White
                            MainDisp.ToolStripStatusLabel1.Text = "NG"
                    End Select
            End Select
        Next adr

    End Sub

    ''' <summary>
    ''' Returns the range name for the device's position-21 value: codes 0 to 43 map to msg300 to
    ''' msg343 in order.
    ''' </summary>
    Public Function MakeRange(ByVal DevNo As Integer) As String
        Dim strX As String

        ' The Nothing default is what any code outside 0 to 43 returns.
        MakeRange = Nothing

        ' Position 21 is the Com_0030 range item.
        Select Case SetData(DevNo, 21)
            Case 0
                strX = My.Resources.msg300
            Case 1
                strX = My.Resources.msg301
            Case 2
                strX = My.Resources.msg302
            Case 3
                strX = My.Resources.msg303
            Case 4
                strX = My.Resources.msg304
            Case 5
                strX = My.Resources.msg305
            Case 6
                strX = My.Resources.msg306
            Case 7
                strX = My.Resources.msg307
            Case 8
                strX = My.Resources.msg308
            Case 9
                strX = My.Resources.msg309
            Case 10
                strX = My.Resources.msg310
            Case 11
                strX = My.Resources.msg311
            Case 12
                strX = My.Resources.msg312
            Case 13
                strX = My.Resources.msg313
            Case 14
                strX = My.Resources.msg314
            Case 15
                strX = My.Resources.msg315
            Case 16
                strX = My.Resources.msg316
            Case 17
                strX = My.Resources.msg317
            Case 18
                strX = My.Resources.msg318
            Case 19
                strX = My.Resources.msg319
            Case 20
                strX = My.Resources.msg320
            Case 21
                strX = My.Resources.msg321
            Case 22
                strX = My.Resources.msg322
            Case 23
                strX = My.Resources.msg323
            Case 24
                strX = My.Resources.msg324
            Case 25
                strX = My.Resources.msg325
            Case 26
                strX = My.Resources.msg326
            Case 27
                strX = My.Resources.msg327

            Case 28
                strX = My.Resources.msg328
            Case 29
                strX = My.Resources.msg329

            Case 30
                strX = My.Resources.msg330
            Case 31
                strX = My.Resources.msg331

            Case 32
                strX = My.Resources.msg332
            Case 33
                strX = My.Resources.msg333

            Case 34
                strX = My.Resources.msg334
            Case 35
                strX = My.Resources.msg335
            Case 36
                strX = My.Resources.msg336
            Case 37
                strX = My.Resources.msg337
            Case 38
                strX = My.Resources.msg338
            Case 39
                strX = My.Resources.msg339
            Case 40
                strX = My.Resources.msg340
            Case 41
                strX = My.Resources.msg341
            Case 42
                strX = My.Resources.msg342
            Case 43
                strX = My.Resources.msg343

        End Select

        ' strX is still unassigned, and so Nothing, when no case matched.
        MakeRange = strX


    End Function
    ''' <summary>
    ''' Returns the text for an input action code: 0 to 13 map to msg256 to msg269 and 14 to msg401.
    ''' </summary>
    Public Function MakeInputACT(ByVal n As Integer) As String
        Dim strX As String

        MakeInputACT = Nothing
        ' MakeTextdata passes the stored item value as n.
        Select Case n
            Case 0
                strX = My.Resources.msg256
            Case 1
                strX = My.Resources.msg257
            Case 2
                strX = My.Resources.msg258
            Case 3
                strX = My.Resources.msg259
            Case 4
                strX = My.Resources.msg260
            Case 5
                strX = My.Resources.msg261
            Case 6
                strX = My.Resources.msg262
            Case 7
                strX = My.Resources.msg263
            Case 8
                strX = My.Resources.msg264
            Case 9
                strX = My.Resources.msg265
            Case 10
                strX = My.Resources.msg266
            Case 11
                strX = My.Resources.msg267
            Case 12
                strX = My.Resources.msg268
            Case 13
                strX = My.Resources.msg269
            ' Code 14 uses msg401, out of sequence with the others.
            Case 14
                strX = My.Resources.msg401

        End Select

        ' Codes outside 0 to 14 leave strX unassigned, so the result is Nothing.
        MakeInputACT = strX

    End Function

    ''' <summary>
    ''' Returns the text for an alarm type code: 0 to 19 map to msg200 to msg219, except that 15
    ''' shows msg520 when SelCh3's ACx15A is 1.
    ''' </summary>
    Public Function MakeAlarmACT(ByVal n As Integer) As String

        Dim strX As String

        MakeAlarmACT = Nothing
        ' Codes outside 0 to 19 leave the result Nothing.
        Select Case n
            Case 0
                strX = My.Resources.msg200
            Case 1
                strX = My.Resources.msg201
            Case 2
                strX = My.Resources.msg202
            Case 3
                strX = My.Resources.msg203
            Case 4
                strX = My.Resources.msg204
            Case 5
                strX = My.Resources.msg205
            Case 6
                strX = My.Resources.msg206
            Case 7
                strX = My.Resources.msg207
            Case 8
                strX = My.Resources.msg208
            Case 9
                strX = My.Resources.msg209
            Case 10
                strX = My.Resources.msg210
            Case 11
                strX = My.Resources.msg211
            Case 12
                strX = My.Resources.msg212
            Case 13
                strX = My.Resources.msg213
            Case 14
                strX = My.Resources.msg214
            Case 15
                ' Uses the device in SelCh3, whatever device the caller is formatting.
                If (ACx15A(SelCh3) = 1) Then
                    strX = My.Resources.msg520 '2010/05/11
                Else
                    strX = My.Resources.msg215
                End If
            Case 16
                strX = My.Resources.msg216
            Case 17
                strX = My.Resources.msg217
            Case 18
                strX = My.Resources.msg218
            Case 19
                strX = My.Resources.msg219

        End Select

        ' Returns the chosen text, or Nothing when no case matched.
        MakeAlarmACT = strX

    End Function

End Module

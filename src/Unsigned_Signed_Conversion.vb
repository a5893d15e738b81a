' Converts between the unsigned byte range 0 to 255 and the signed byte range -128 to 127 by
' reading the same eight bits as two's complement, using two public fields for input and output. A
' caller stores a value in Number_Byte, calls Unsigned_to_Signed and reads the result from
' Number_SByte, or stores a value in Number_SByte, calls Signed_to_Unsigned and reads Number_Byte.
' Each method reads only its input field and writes only its output field, so the input is still
' there after the call. The two methods are exact inverses: converting 200 gives -56, and
' converting -56 back gives 200.
Option Infer Off
Module Unsigned_Signed_Conversion
    ''' <summary>
    ''' Unsigned side of the conversion, used as the input of Unsigned_to_Signed and the output of
    ''' Signed_to_Unsigned; it keeps its last value between calls and starts at 0.
    ''' </summary>
    Public Number_Byte As Byte
    ''' <summary>
    ''' Signed side of the conversion, used as the output of Unsigned_to_Signed and the input of
    ''' Signed_to_Unsigned; like Number_Byte it is shared module state, so whichever method ran last
    ''' sets its value.
    ''' </summary>
    Public Number_SByte As SByte
    ''' <summary>
    ''' Maps Number_Byte to the SByte with the same bit pattern: 128 through 255 become the value
    ''' minus 256, and 0 through 127 pass through unchanged. The result goes into Number_SByte
    ''' instead of being returned, so the caller must set Number_Byte first and read Number_SByte
    ''' afterwards.
    ''' </summary>
    Public Sub Unsigned_to_Signed()

        ' There is one explicit Case for each byte from 255 down to 128, which covers every value
        ' with its top bit set; a Byte cannot hold anything outside 0 to 255, so no input is left
        ' unhandled.
        Select Case Number_Byte

            ' 255 has all eight bits set, which is -1 in two's complement; each later case lowers
            ' both the input and the output by one.
            Case 255
                Number_SByte = -1
            Case 254
                Number_SByte = -2
            Case 253
                Number_SByte = -3
            Case 252
                Number_SByte = -4
            Case 251
                Number_SByte = -5
            Case 250
                Number_SByte = -6
            Case 249
                Number_SByte = -7
            Case 248
                Number_SByte = -8
            Case 247
                Number_SByte = -9
            Case 246
                Number_SByte = -10
            Case 245
                Number_SByte = -11
            Case 244
                Number_SByte = -12
            Case 243
                Number_SByte = -13
            Case 242
                Number_SByte = -14
            Case 241
                Number_SByte = -15
            Case 240
                Number_SByte = -16
            Case 239
                Number_SByte = -17
            Case 238
                Number_SByte = -18
            Case 237
                Number_SByte = -19
            Case 236
                Number_SByte = -20
            Case 235
                Number_SByte = -21
            Case 234
                Number_SByte = -22
            Case 233
                Number_SByte = -23
            Case 232
                Number_SByte = -24
            Case 231
                Number_SByte = -25
            Case 230
                Number_SByte = -26
            Case 229
                Number_SByte = -27
            Case 228
                Number_SByte = -28
            Case 227
                Number_SByte = -29
            Case 226
                Number_SByte = -30
            Case 225
                Number_SByte = -31
            ' 224 minus 256 gives -32; every case in this block follows the same rule, so changing
            ' one entry without changing its mirror in Signed_to_Unsigned would break the round
            ' trip.
            Case 224
                Number_SByte = -32
            Case 223
                Number_SByte = -33
            Case 222
                Number_SByte = -34
            Case 221
                Number_SByte = -35
            Case 220
                Number_SByte = -36
            Case 219
                Number_SByte = -37
            Case 218
                Number_SByte = -38
            Case 217
                Number_SByte = -39
            Case 216
                Number_SByte = -40
            Case 215
                Number_SByte = -41
            Case 214
                Number_SByte = -42
            Case 213
                Number_SByte = -43
            Case 212
                Number_SByte = -44
            Case 211
                Number_SByte = -45
            Case 210
                Number_SByte = -46
            Case 209
                Number_SByte = -47
            Case 208
                Number_SByte = -48
            Case 207
                Number_SByte = -49
            ' Only Number_SByte is assigned, so Number_Byte still holds 206 after the call and the
            ' caller can reuse it.
            Case 206
                Number_SByte = -50
            Case 205
                Number_SByte = -51
            Case 204
                Number_SByte = -52
            Case 203
                Number_SByte = -53
            Case 202
                Number_SByte = -54
            Case 201
                Number_SByte = -55
            Case 200
                Number_SByte = -56
            Case 199
                Number_SByte = -57
            Case 198
                Number_SByte = -58
            Case 197
                Number_SByte = -59
            Case 196
                Number_SByte = -60
            Case 195
                Number_SByte = -61
            Case 194
                Number_SByte = -62
            Case 193
                Number_SByte = -63
            ' 192 is binary 11000000, the same bits as -64 in an SByte, which matches 192 minus
            ' 256.
            Case 192
                Number_SByte = -64
            Case 191
                Number_SByte = -65
            Case 190
                Number_SByte = -66
            Case 189
                Number_SByte = -67
            Case 188
                Number_SByte = -68
            Case 187
                Number_SByte = -69
            Case 186
                Number_SByte = -70
            Case 185
                Number_SByte = -71
            Case 184
                Number_SByte = -72
            Case 183
                Number_SByte = -73
            Case 182
                Number_SByte = -74
            Case 181
                Number_SByte = -75
            Case 180
                Number_SByte = -76
            Case 179
                Number_SByte = -77
            Case 178
                Number_SByte = -78
            Case 177
                Number_SByte = -79
            Case 176
                Number_SByte = -80
            Case 175
                Number_SByte = -81
            Case 174
                Number_SByte = -82
            Case 173
                Number_SByte = -83
            Case 172
                Number_SByte = -84
            Case 171
                Number_SByte = -85
            Case 170
                Number_SByte = -86
            Case 169
                Number_SByte = -87
            Case 168
                Number_SByte = -88
            Case 167
                Number_SByte = -89
            Case 166
                Number_SByte = -90
            Case 165
                Number_SByte = -91
            Case 164
                Number_SByte = -92
            Case 163
                Number_SByte = -93
            Case 162
                Number_SByte = -94
            Case 161
                Number_SByte = -95
            ' 160 minus 256 gives -96; here, as in every case, the output comes from the case
            ' label and is never computed, so a wrong entry affects only that one input.
            Case 160
                Number_SByte = -96
            Case 159
                Number_SByte = -97
            Case 158
                Number_SByte = -98
            Case 157
                Number_SByte = -99
            Case 156
                Number_SByte = -100
            Case 155
                Number_SByte = -101
            Case 154
                Number_SByte = -102
            Case 153
                Number_SByte = -103
            Case 152
                Number_SByte = -104
            Case 151
                Number_SByte = -105
            Case 150
                Number_SByte = -106
            Case 149
                Number_SByte = -107
            Case 148
                Number_SByte = -108
            Case 147
                Number_SByte = -109
            Case 146
                Number_SByte = -110
            Case 145
                Number_SByte = -111
            Case 144
                Number_SByte = -112
            Case 143
                Number_SByte = -113
            Case 142
                Number_SByte = -114
            Case 141
                Number_SByte = -115
            Case 140
                Number_SByte = -116
            Case 139
                Number_SByte = -117
            Case 138
                Number_SByte = -118
            Case 137
                Number_SByte = -119
            Case 136
                Number_SByte = -120
            Case 135
                Number_SByte = -121
            Case 134
                Number_SByte = -122
            Case 133
                Number_SByte = -123
            Case 132
                Number_SByte = -124
            Case 131
                Number_SByte = -125
            Case 130
                Number_SByte = -126
            Case 129
                Number_SByte = -127
            ' 128 is the lowest byte with its top bit set and maps to -128, the smallest SByte; it
            ' is the last case that changes the number.
            Case 128
                Number_SByte = -128
            ' Only 0 through 127 reach this branch, and these values mean the same in both types,
            ' so the number is copied as it is; it is within SByte range, so the narrowing
            ' assignment cannot overflow.
            Case Else
                Number_SByte = Number_Byte

        End Select

    End Sub
    ''' <summary>
    ''' Does the reverse of Unsigned_to_Signed: -1 through -128 become the value plus 256, and 0
    ''' through 127 pass through, giving the Byte with the same bit pattern. It reads Number_SByte
    ''' and writes Number_Byte, so the caller must set the signed field first.
    ''' </summary>
    Public Sub Signed_to_Unsigned()

        ' The cases run from -1 down to -128, which covers every negative SByte and leaves only
        ' non-negative values for Case Else.
        Select Case Number_SByte

            ' -1 plus 256 is 255, with all bits set; each entry here must stay the exact inverse
            ' of its matching entry in Unsigned_to_Signed.
            Case -1
                Number_Byte = 255
            Case -2
                Number_Byte = 254
            Case -3
                Number_Byte = 253
            Case -4
                Number_Byte = 252
            Case -5
                Number_Byte = 251
            Case -6
                Number_Byte = 250
            Case -7
                Number_Byte = 249
            Case -8
                Number_Byte = 248
            Case -9
                Number_Byte = 247
            Case -10
                Number_Byte = 246
            Case -11
                Number_Byte = 245
            Case -12
                Number_Byte = 244
            Case -13
                Number_Byte = 243
            Case -14
                Number_Byte = 242
            Case -15
                Number_Byte = 241
            Case -16
                Number_Byte = 240
            Case -17
                Number_Byte = 239
            Case -18
                Number_Byte = 238
            Case -19
                Number_Byte = 237
            Case -20
                Number_Byte = 236
            Case -21
                Number_Byte = 235
            Case -22
                Number_Byte = 234
            Case -23
                Number_Byte = 233
            Case -24
                Number_Byte = 232
            Case -25
                Number_Byte = 231
            Case -26
                Number_Byte = 230
            Case -27
                Number_Byte = 229
            Case -28
                Number_Byte = 228
            Case -29
                Number_Byte = 227
            Case -30
                Number_Byte = 226
            Case -31
                Number_Byte = 225
            ' -32 plus 256 gives 224, which undoes the 224 to -32 entry in Unsigned_to_Signed.
            Case -32
                Number_Byte = 224
            Case -33
                Number_Byte = 223
            Case -34
                Number_Byte = 222
            Case -35
                Number_Byte = 221
            Case -36
                Number_Byte = 220
            Case -37
                Number_Byte = 219
            Case -38
                Number_Byte = 218
            Case -39
                Number_Byte = 217
            Case -40
                Number_Byte = 216
            Case -41
                Number_Byte = 215
            Case -42
                Number_Byte = 214
            Case -43
                Number_Byte = 213
            Case -44
                Number_Byte = 212
            Case -45
                Number_Byte = 211
            Case -46
                Number_Byte = 210
            Case -47
                Number_Byte = 209
            Case -48
                Number_Byte = 208
            Case -49
                Number_Byte = 207
            Case -50
                Number_Byte = 206
            Case -51
                Number_Byte = 205
            Case -52
                Number_Byte = 204
            Case -53
                Number_Byte = 203
            Case -54
                Number_Byte = 202
            Case -55
                Number_Byte = 201
            Case -56
                Number_Byte = 200
            Case -57
                Number_Byte = 199
            Case -58
                Number_Byte = 198
            Case -59
                Number_Byte = 197
            Case -60
                Number_Byte = 196
            Case -61
                Number_Byte = 195
            Case -62
                Number_Byte = 194
            Case -63
                Number_Byte = 193
            ' -64 is binary 11000000 in two's complement, which reads as 192 when unsigned.
            Case -64
                Number_Byte = 192
            Case -65
                Number_Byte = 191
            Case -66
                Number_Byte = 190
            Case -67
                Number_Byte = 189
            Case -68
                Number_Byte = 188
            Case -69
                Number_Byte = 187
            Case -70
                Number_Byte = 186
            Case -71
                Number_Byte = 185
            Case -72
                Number_Byte = 184
            Case -73
                Number_Byte = 183
            Case -74
                Number_Byte = 182
            Case -75
                Number_Byte = 181
            Case -76
                Number_Byte = 180
            Case -77
                Number_Byte = 179
            Case -78
                Number_Byte = 178
            Case -79
                Number_Byte = 177
            Case -80
                Number_Byte = 176
            Case -81
                Number_Byte = 175
            Case -82
                Number_Byte = 174
            Case -83
                Number_Byte = 173
            Case -84
                Number_Byte = 172
            Case -85
                Number_Byte = 171
            Case -86
                Number_Byte = 170
            Case -87
                Number_Byte = 169
            Case -88
                Number_Byte = 168
            Case -89
                Number_Byte = 167
            Case -90
                Number_Byte = 166
            Case -91
                Number_Byte = 165
            Case -92
                Number_Byte = 164
            Case -93
                Number_Byte = 163
            Case -94
                Number_Byte = 162
            Case -95
                Number_Byte = 161
            ' -96 plus 256 gives 160, mirroring the 160 case; pairs like this let a Byte pass
            ' through both methods and come back unchanged.
            Case -96
                Number_Byte = 160
            Case -97
                Number_Byte = 159
            Case -98
                Number_Byte = 158
            Case -99
                Number_Byte = 157
            ' -100 plus 256 is 156, and the same rule holds for each case down to -128.
            Case -100
                Number_Byte = 156
            Case -101
                Number_Byte = 155
            Case -102
                Number_Byte = 154
            Case -103
                Number_Byte = 153
            Case -104
                Number_Byte = 152
            Case -105
                Number_Byte = 151
            Case -106
                Number_Byte = 150
            Case -107
                Number_Byte = 149
            Case -108
                Number_Byte = 148
            Case -109
                Number_Byte = 147
            Case -110
                Number_Byte = 146
            Case -111
                Number_Byte = 145
            Case -112
                Number_Byte = 144
            Case -113
                Number_Byte = 143
            Case -114
                Number_Byte = 142
            Case -115
                Number_Byte = 141
            Case -116
                Number_Byte = 140
            Case -117
                Number_Byte = 139
            Case -118
                Number_Byte = 138
            Case -119
                Number_Byte = 137
            Case -120
                Number_Byte = 136
            Case -121
                Number_Byte = 135
            Case -122
                Number_Byte = 134
            Case -123
                Number_Byte = 133
            Case -124
                Number_Byte = 132
            Case -125
                Number_Byte = 131
            Case -126
                Number_Byte = 130
            Case -127
                Number_Byte = 129
            ' -128 is the smallest SByte and becomes 128, the lowest byte with its top bit set.
            Case -128
                Number_Byte = 128
            ' Only 0 through 127 remain here; they are non-negative and below 256, so assigning
            ' them to the Byte field keeps the number unchanged and cannot overflow.
            Case Else
                Number_Byte = Number_SByte

        End Select

    End Sub
End Module

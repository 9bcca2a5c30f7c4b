Imports System.CodeDom.Compiler
Imports System.Xml.Serialization

Namespace Version2_0
    ''' <remarks/>
    <Serializable()>
    <GeneratedCode("xsd", "4.8.3928.0")>
    <XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Enum DocumentCodeContentType As Integer
        ''' <remarks/>
        <XmlEnum("1")> Item1 = 1
        ''' <remarks/>
        <XmlEnum("2")> Item2 = 2
        ''' <remarks/>
        <XmlEnum("3")> Item3 = 3
        ''' <remarks/>
        <XmlEnum("4")> Item4 = 4
        ''' <remarks/>
        <XmlEnum("5")> Item5 = 5
        ''' <remarks/>
        <XmlEnum("6")> Item6 = 6
        ''' <remarks/>
        <XmlEnum("7")> Item7 = 7
        ''' <remarks/>
        <XmlEnum("8")> Item8 = 8
        ''' <remarks/>
        <XmlEnum("9")> Item9 = 9
        ''' <remarks/>
        <XmlEnum("10")> Item10 = 10
        ''' <remarks/>
        <XmlEnum("11")> Item11 = 11
        ''' <remarks/>
        <XmlEnum("12")> Item12 = 12
        ''' <remarks/>
        <XmlEnum("13")> Item13 = 13
        ''' <remarks/>
        <XmlEnum("14")> Item14 = 14
        ''' <remarks/>
        <XmlEnum("15")> Item15 = 15
        ''' <remarks/>
        <XmlEnum("16")> Item16 = 16
        ''' <remarks/>
        <XmlEnum("17")> Item17 = 17
        ''' <remarks/>
        <XmlEnum("18")> Item18 = 18
        ''' <remarks/>
        <XmlEnum("19")> Item19 = 19
        ''' <remarks/>
        <XmlEnum("20")> Item20 = 20
        ''' <remarks/>
        <XmlEnum("21")> Item21 = 21
        ''' <remarks/>
        <XmlEnum("22")> Item22 = 22
        ''' <remarks/>
        <XmlEnum("23")> Item23 = 23
        ''' <remarks/>
        <XmlEnum("24")> Item24 = 24
        ''' <remarks/>
        <XmlEnum("25")> Item25 = 25
        ''' <remarks/>
        <XmlEnum("26")> Item26 = 26
        ''' <remarks/>
        <XmlEnum("27")> Item27 = 27
        ''' <remarks/>
        <XmlEnum("28")> Item28 = 28
        ''' <remarks/>
        <XmlEnum("29")> Item29 = 29
        ''' <remarks/>
        <XmlEnum("30")> Item30 = 30
        ''' <remarks/>
        <XmlEnum("31")> Item31 = 31
        ''' <remarks/>
        <XmlEnum("32")> Item32 = 32
        ''' <remarks/>
        <XmlEnum("33")> Item33 = 33
        ''' <remarks/>
        <XmlEnum("34")> Item34 = 34
        ''' <remarks/>
        <XmlEnum("35")> Item35 = 35
        ''' <remarks/>
        <XmlEnum("36")> Item36 = 36
        ''' <remarks/>
        <XmlEnum("37")> Item37 = 37
        ''' <remarks/>
        <XmlEnum("38")> Item38 = 38
        ''' <remarks/>
        <XmlEnum("39")> Item39 = 39
        ''' <remarks/>
        <XmlEnum("40")> Item40 = 40
        ''' <remarks/>
        <XmlEnum("41")> Item41 = 41
        ''' <remarks/>
        <XmlEnum("42")> Item42 = 42
        ''' <remarks/>
        <XmlEnum("43")> Item43 = 43
        ''' <remarks/>
        <XmlEnum("44")> Item44 = 44
        ''' <remarks/>
        <XmlEnum("45")> Item45 = 45
        ''' <remarks/>
        <XmlEnum("46")> Item46 = 46
        ''' <remarks/>
        <XmlEnum("47")> Item47 = 47
        ''' <remarks/>
        <XmlEnum("48")> Item48 = 48
        ''' <remarks/>
        <XmlEnum("49")> Item49 = 49
        ''' <remarks/>
        <XmlEnum("50")> Item50 = 50
        ''' <remarks/>
        <XmlEnum("51")> Item51 = 51
        ''' <remarks/>
        <XmlEnum("52")> Item52 = 52
        ''' <remarks/>
        <XmlEnum("53")> Item53 = 53
        ''' <remarks/>
        <XmlEnum("54")> Item54 = 54
        ''' <remarks/>
        <XmlEnum("55")> Item55 = 55
        ''' <remarks/>
        <XmlEnum("56")> Item56 = 56
        ''' <remarks/>
        <XmlEnum("57")> Item57 = 57
        ''' <remarks/>
        <XmlEnum("58")> Item58 = 58
        ''' <remarks/>
        <XmlEnum("59")> Item59 = 59
        ''' <remarks/>
        <XmlEnum("60")> Item60 = 60
        ''' <remarks/>
        <XmlEnum("61")> Item61 = 61
        ''' <remarks/>
        <XmlEnum("62")> Item62 = 62
        ''' <remarks/>
        <XmlEnum("63")> Item63 = 63
        ''' <remarks/>
        <XmlEnum("64")> Item64 = 64
        ''' <remarks/>
        <XmlEnum("65")> Item65 = 65
        ''' <remarks/>
        <XmlEnum("66")> Item66 = 66
        ''' <remarks/>
        <XmlEnum("67")> Item67 = 67
        ''' <remarks/>
        <XmlEnum("68")> Item68 = 68
        ''' <remarks/>
        <XmlEnum("69")> Item69 = 69
        ''' <remarks/>
        <XmlEnum("70")> Item70 = 70
        ''' <remarks/>
        <XmlEnum("71")> Item71 = 71
        ''' <remarks/>
        <XmlEnum("72")> Item72 = 72
        ''' <remarks/>
        <XmlEnum("73")> Item73 = 73
        ''' <remarks/>
        <XmlEnum("74")> Item74 = 74
        ''' <remarks/>
        <XmlEnum("75")> Item75 = 75
        ''' <remarks/>
        <XmlEnum("76")> Item76 = 76
        ''' <remarks/>
        <XmlEnum("77")> Item77 = 77
        ''' <remarks/>
        <XmlEnum("78")> Item78 = 78
        ''' <remarks/>
        <XmlEnum("79")> Item79 = 79
        ''' <remarks/>
        <XmlEnum("80")> Item80 = 80
        ''' <remarks/>
        <XmlEnum("81")> Item81 = 81
        ''' <remarks/>
        <XmlEnum("82")> Item82 = 82
        ''' <remarks/>
        <XmlEnum("83")> Item83 = 83
        ''' <remarks/>
        <XmlEnum("84")> Item84 = 84
        ''' <remarks/>
        <XmlEnum("85")> Item85 = 85
        ''' <remarks/>
        <XmlEnum("86")> Item86 = 86
        ''' <remarks/>
        <XmlEnum("87")> Item87 = 87
        ''' <remarks/>
        <XmlEnum("88")> Item88 = 88
        ''' <remarks/>
        <XmlEnum("89")> Item89 = 89
        ''' <remarks/>
        <XmlEnum("90")> Item90 = 90
        ''' <remarks/>
        <XmlEnum("91")> Item91 = 91
        ''' <remarks/>
        <XmlEnum("92")> Item92 = 92
        ''' <remarks/>
        <XmlEnum("93")> Item93 = 93
        ''' <remarks/>
        <XmlEnum("94")> Item94 = 94
        ''' <remarks/>
        <XmlEnum("95")> Item95 = 95
        ''' <remarks/>
        <XmlEnum("96")> Item96 = 96
        ''' <remarks/>
        <XmlEnum("97")> Item97 = 97
        ''' <remarks/>
        <XmlEnum("98")> Item98 = 98
        ''' <remarks/>
        <XmlEnum("99")> Item99 = 99
        ''' <remarks/>
        <XmlEnum("100")> Item100 = 100
        ''' <remarks/>
        <XmlEnum("101")> Item101 = 101
        ''' <remarks/>
        <XmlEnum("102")> Item102 = 102
        ''' <remarks/>
        <XmlEnum("103")> Item103 = 103
        ''' <remarks/>
        <XmlEnum("104")> Item104 = 104
        ''' <remarks/>
        <XmlEnum("105")> Item105 = 105
        ''' <remarks/>
        <XmlEnum("106")> Item106 = 106
        ''' <remarks/>
        <XmlEnum("107")> Item107 = 107
        ''' <remarks/>
        <XmlEnum("108")> Item108 = 108
        ''' <remarks/>
        <XmlEnum("109")> Item109 = 109
        ''' <remarks/>
        <XmlEnum("110")> Item110 = 110
        ''' <remarks/>
        <XmlEnum("111")> Item111 = 111
        ''' <remarks/>
        <XmlEnum("112")> Item112 = 112
        ''' <remarks/>
        <XmlEnum("113")> Item113 = 113
        ''' <remarks/>
        <XmlEnum("114")> Item114 = 114
        ''' <remarks/>
        <XmlEnum("115")> Item115 = 115
        ''' <remarks/>
        <XmlEnum("116")> Item116 = 116
        ''' <remarks/>
        <XmlEnum("117")> Item117 = 117
        ''' <remarks/>
        <XmlEnum("118")> Item118 = 118
        ''' <remarks/>
        <XmlEnum("119")> Item119 = 119
        ''' <remarks/>
        <XmlEnum("120")> Item120 = 120
        ''' <remarks/>
        <XmlEnum("121")> Item121 = 121
        ''' <remarks/>
        <XmlEnum("122")> Item122 = 122
        ''' <remarks/>
        <XmlEnum("123")> Item123 = 123
        ''' <remarks/>
        <XmlEnum("124")> Item124 = 124
        ''' <remarks/>
        <XmlEnum("125")> Item125 = 125
        ''' <remarks/>
        <XmlEnum("126")> Item126 = 126
        ''' <remarks/>
        <XmlEnum("127")> Item127 = 127
        ''' <remarks/>
        <XmlEnum("128")> Item128 = 128
        ''' <remarks/>
        <XmlEnum("129")> Item129 = 129
        ''' <remarks/>
        <XmlEnum("130")> Item130 = 130
        ''' <remarks/>
        <XmlEnum("131")> Item131 = 131
        ''' <remarks/>
        <XmlEnum("132")> Item132 = 132
        ''' <remarks/>
        <XmlEnum("133")> Item133 = 133
        ''' <remarks/>
        <XmlEnum("134")> Item134 = 134
        ''' <remarks/>
        <XmlEnum("135")> Item135 = 135
        ''' <remarks/>
        <XmlEnum("136")> Item136 = 136
        ''' <remarks/>
        <XmlEnum("137")> Item137 = 137
        ''' <remarks/>
        <XmlEnum("138")> Item138 = 138
        ''' <remarks/>
        <XmlEnum("139")> Item139 = 139
        ''' <remarks/>
        <XmlEnum("140")> Item140 = 140
        ''' <remarks/>
        <XmlEnum("141")> Item141 = 141
        ''' <remarks/>
        <XmlEnum("142")> Item142 = 142
        ''' <remarks/>
        <XmlEnum("143")> Item143 = 143
        ''' <remarks/>
        <XmlEnum("144")> Item144 = 144
        ''' <remarks/>
        <XmlEnum("145")> Item145 = 145
        ''' <remarks/>
        <XmlEnum("146")> Item146 = 146
        ''' <remarks/>
        <XmlEnum("147")> Item147 = 147
        ''' <remarks/>
        <XmlEnum("148")> Item148 = 148
        ''' <remarks/>
        <XmlEnum("149")> Item149 = 149
        ''' <remarks/>
        <XmlEnum("150")> Item150 = 150
        ''' <remarks/>
        <XmlEnum("151")> Item151 = 151
        ''' <remarks/>
        <XmlEnum("152")> Item152 = 152
        ''' <remarks/>
        <XmlEnum("153")> Item153 = 153
        ''' <remarks/>
        <XmlEnum("154")> Item154 = 154
        ''' <remarks/>
        <XmlEnum("155")> Item155 = 155
        ''' <remarks/>
        <XmlEnum("156")> Item156 = 156
        ''' <remarks/>
        <XmlEnum("157")> Item157 = 157
        ''' <remarks/>
        <XmlEnum("158")> Item158 = 158
        ''' <remarks/>
        <XmlEnum("159")> Item159 = 159
        ''' <remarks/>
        <XmlEnum("160")> Item160 = 160
        ''' <remarks/>
        <XmlEnum("161")> Item161 = 161
        ''' <remarks/>
        <XmlEnum("162")> Item162 = 162
        ''' <remarks/>
        <XmlEnum("163")> Item163 = 163
        ''' <remarks/>
        <XmlEnum("164")> Item164 = 164
        ''' <remarks/>
        <XmlEnum("165")> Item165 = 165
        ''' <remarks/>
        <XmlEnum("166")> Item166 = 166
        ''' <remarks/>
        <XmlEnum("167")> Item167 = 167
        ''' <remarks/>
        <XmlEnum("168")> Item168 = 168
        ''' <remarks/>
        <XmlEnum("169")> Item169 = 169
        ''' <remarks/>
        <XmlEnum("170")> Item170 = 170
        ''' <remarks/>
        <XmlEnum("171")> Item171 = 171
        ''' <remarks/>
        <XmlEnum("172")> Item172 = 172
        ''' <remarks/>
        <XmlEnum("173")> Item173 = 173
        ''' <remarks/>
        <XmlEnum("174")> Item174 = 174
        ''' <remarks/>
        <XmlEnum("175")> Item175 = 175
        ''' <remarks/>
        <XmlEnum("176")> Item176 = 176
        ''' <remarks/>
        <XmlEnum("177")> Item177 = 177
        ''' <remarks/>
        <XmlEnum("178")> Item178 = 178
        ''' <remarks/>
        <XmlEnum("179")> Item179 = 179
        ''' <remarks/>
        <XmlEnum("180")> Item180 = 180
        ''' <remarks/>
        <XmlEnum("181")> Item181 = 181
        ''' <remarks/>
        <XmlEnum("182")> Item182 = 182
        ''' <remarks/>
        <XmlEnum("183")> Item183 = 183
        ''' <remarks/>
        <XmlEnum("184")> Item184 = 184
        ''' <remarks/>
        <XmlEnum("185")> Item185 = 185
        ''' <remarks/>
        <XmlEnum("186")> Item186 = 186
        ''' <remarks/>
        <XmlEnum("187")> Item187 = 187
        ''' <remarks/>
        <XmlEnum("188")> Item188 = 188
        ''' <remarks/>
        <XmlEnum("189")> Item189 = 189
        ''' <remarks/>
        <XmlEnum("190")> Item190 = 190
        ''' <remarks/>
        <XmlEnum("191")> Item191 = 191
        ''' <remarks/>
        <XmlEnum("192")> Item192 = 192
        ''' <remarks/>
        <XmlEnum("193")> Item193 = 193
        ''' <remarks/>
        <XmlEnum("194")> Item194 = 194
        ''' <remarks/>
        <XmlEnum("195")> Item195 = 195
        ''' <remarks/>
        <XmlEnum("196")> Item196 = 196
        ''' <remarks/>
        <XmlEnum("197")> Item197 = 197
        ''' <remarks/>
        <XmlEnum("198")> Item198 = 198
        ''' <remarks/>
        <XmlEnum("199")> Item199 = 199
        ''' <remarks/>
        <XmlEnum("200")> Item200 = 200
        ''' <remarks/>
        <XmlEnum("201")> Item201 = 201
        ''' <remarks/>
        <XmlEnum("202")> Item202 = 202
        ''' <remarks/>
        <XmlEnum("203")> Item203 = 203
        ''' <remarks/>
        <XmlEnum("204")> Item204 = 204
        ''' <remarks/>
        <XmlEnum("205")> Item205 = 205
        ''' <remarks/>
        <XmlEnum("206")> Item206 = 206
        ''' <remarks/>
        <XmlEnum("207")> Item207 = 207
        ''' <remarks/>
        <XmlEnum("208")> Item208 = 208
        ''' <remarks/>
        <XmlEnum("209")> Item209 = 209
        ''' <remarks/>
        <XmlEnum("210")> Item210 = 210
        ''' <remarks/>
        <XmlEnum("211")> Item211 = 211
        ''' <remarks/>
        <XmlEnum("212")> Item212 = 212
        ''' <remarks/>
        <XmlEnum("213")> Item213 = 213
        ''' <remarks/>
        <XmlEnum("214")> Item214 = 214
        ''' <remarks/>
        <XmlEnum("215")> Item215 = 215
        ''' <remarks/>
        <XmlEnum("216")> Item216 = 216
        ''' <remarks/>
        <XmlEnum("217")> Item217 = 217
        ''' <remarks/>
        <XmlEnum("218")> Item218 = 218
        ''' <remarks/>
        <XmlEnum("219")> Item219 = 219
        ''' <remarks/>
        <XmlEnum("220")> Item220 = 220
        ''' <remarks/>
        <XmlEnum("221")> Item221 = 221
        ''' <remarks/>
        <XmlEnum("222")> Item222 = 222
        ''' <remarks/>
        <XmlEnum("223")> Item223 = 223
        ''' <remarks/>
        <XmlEnum("224")> Item224 = 224
        ''' <remarks/>
        <XmlEnum("225")> Item225 = 225
        ''' <remarks/>
        <XmlEnum("226")> Item226 = 226
        ''' <remarks/>
        <XmlEnum("227")> Item227 = 227
        ''' <remarks/>
        <XmlEnum("228")> Item228 = 228
        ''' <remarks/>
        <XmlEnum("229")> Item229 = 229
        ''' <remarks/>
        <XmlEnum("230")> Item230 = 230
        ''' <remarks/>
        <XmlEnum("231")> Item231 = 231
        ''' <remarks/>
        <XmlEnum("232")> Item232 = 232
        ''' <remarks/>
        <XmlEnum("233")> Item233 = 233
        ''' <remarks/>
        <XmlEnum("234")> Item234 = 234
        ''' <remarks/>
        <XmlEnum("235")> Item235 = 235
        ''' <remarks/>
        <XmlEnum("236")> Item236 = 236
        ''' <remarks/>
        <XmlEnum("237")> Item237 = 237
        ''' <remarks/>
        <XmlEnum("238")> Item238 = 238
        ''' <remarks/>
        <XmlEnum("239")> Item239 = 239
        ''' <remarks/>
        <XmlEnum("240")> Item240 = 240
        ''' <remarks/>
        <XmlEnum("241")> Item241 = 241
        ''' <remarks/>
        <XmlEnum("242")> Item242 = 242
        ''' <remarks/>
        <XmlEnum("243")> Item243 = 243
        ''' <remarks/>
        <XmlEnum("244")> Item244 = 244
        ''' <remarks/>
        <XmlEnum("245")> Item245 = 245
        ''' <remarks/>
        <XmlEnum("246")> Item246 = 246
        ''' <remarks/>
        <XmlEnum("247")> Item247 = 247
        ''' <remarks/>
        <XmlEnum("248")> Item248 = 248
        ''' <remarks/>
        <XmlEnum("249")> Item249 = 249
        ''' <remarks/>
        <XmlEnum("250")> Item250 = 250
        ''' <remarks/>
        <XmlEnum("251")> Item251 = 251
        ''' <remarks/>
        <XmlEnum("252")> Item252 = 252
        ''' <remarks/>
        <XmlEnum("253")> Item253 = 253
        ''' <remarks/>
        <XmlEnum("254")> Item254 = 254
        ''' <remarks/>
        <XmlEnum("255")> Item255 = 255
        ''' <remarks/>
        <XmlEnum("256")> Item256 = 256
        ''' <remarks/>
        <XmlEnum("257")> Item257 = 257
        ''' <remarks/>
        <XmlEnum("258")> Item258 = 258
        ''' <remarks/>
        <XmlEnum("259")> Item259 = 259
        ''' <remarks/>
        <XmlEnum("260")> Item260 = 260
        ''' <remarks/>
        <XmlEnum("261")> Item261 = 261
        ''' <remarks/>
        <XmlEnum("262")> Item262 = 262
        ''' <remarks/>
        <XmlEnum("263")> Item263 = 263
        ''' <remarks/>
        <XmlEnum("264")> Item264 = 264
        ''' <remarks/>
        <XmlEnum("265")> Item265 = 265
        ''' <remarks/>
        <XmlEnum("266")> Item266 = 266
        ''' <remarks/>
        <XmlEnum("267")> Item267 = 267
        ''' <remarks/>
        <XmlEnum("268")> Item268 = 268
        ''' <remarks/>
        <XmlEnum("269")> Item269 = 269
        ''' <remarks/>
        <XmlEnum("270")> Item270 = 270
        ''' <remarks/>
        <XmlEnum("271")> Item271 = 271
        ''' <remarks/>
        <XmlEnum("272")> Item272 = 272
        ''' <remarks/>
        <XmlEnum("273")> Item273 = 273
        ''' <remarks/>
        <XmlEnum("274")> Item274 = 274
        ''' <remarks/>
        <XmlEnum("275")> Item275 = 275
        ''' <remarks/>
        <XmlEnum("276")> Item276 = 276
        ''' <remarks/>
        <XmlEnum("277")> Item277 = 277
        ''' <remarks/>
        <XmlEnum("278")> Item278 = 278
        ''' <remarks/>
        <XmlEnum("279")> Item279 = 279
        ''' <remarks/>
        <XmlEnum("280")> Item280 = 280
        ''' <remarks/>
        <XmlEnum("281")> Item281 = 281
        ''' <remarks/>
        <XmlEnum("282")> Item282 = 282
        ''' <remarks/>
        <XmlEnum("283")> Item283 = 283
        ''' <remarks/>
        <XmlEnum("284")> Item284 = 284
        ''' <remarks/>
        <XmlEnum("285")> Item285 = 285
        ''' <remarks/>
        <XmlEnum("286")> Item286 = 286
        ''' <remarks/>
        <XmlEnum("287")> Item287 = 287
        ''' <remarks/>
        <XmlEnum("288")> Item288 = 288
        ''' <remarks/>
        <XmlEnum("289")> Item289 = 289
        ''' <remarks/>
        <XmlEnum("290")> Item290 = 290
        ''' <remarks/>
        <XmlEnum("291")> Item291 = 291
        ''' <remarks/>
        <XmlEnum("292")> Item292 = 292
        ''' <remarks/>
        <XmlEnum("293")> Item293 = 293
        ''' <remarks/>
        <XmlEnum("294")> Item294 = 294
        ''' <remarks/>
        <XmlEnum("295")> Item295 = 295
        ''' <remarks/>
        <XmlEnum("296")> Item296 = 296
        ''' <remarks/>
        <XmlEnum("297")> Item297 = 297
        ''' <remarks/>
        <XmlEnum("298")> Item298 = 298
        ''' <remarks/>
        <XmlEnum("299")> Item299 = 299
        ''' <remarks/>
        <XmlEnum("300")> Item300 = 300
        ''' <remarks/>
        <XmlEnum("301")> Item301 = 301
        ''' <remarks/>
        <XmlEnum("302")> Item302 = 302
        ''' <remarks/>
        <XmlEnum("303")> Item303 = 303
        ''' <remarks/>
        <XmlEnum("304")> Item304 = 304
        ''' <remarks/>
        <XmlEnum("305")> Item305 = 305
        ''' <remarks/>
        <XmlEnum("306")> Item306 = 306
        ''' <remarks/>
        <XmlEnum("307")> Item307 = 307
        ''' <remarks/>
        <XmlEnum("308")> Item308 = 308
        ''' <remarks/>
        <XmlEnum("309")> Item309 = 309
        ''' <remarks/>
        <XmlEnum("310")> Item310 = 310
        ''' <remarks/>
        <XmlEnum("311")> Item311 = 311
        ''' <remarks/>
        <XmlEnum("312")> Item312 = 312
        ''' <remarks/>
        <XmlEnum("313")> Item313 = 313
        ''' <remarks/>
        <XmlEnum("314")> Item314 = 314
        ''' <remarks/>
        <XmlEnum("315")> Item315 = 315
        ''' <remarks/>
        <XmlEnum("316")> Item316 = 316
        ''' <remarks/>
        <XmlEnum("317")> Item317 = 317
        ''' <remarks/>
        <XmlEnum("318")> Item318 = 318
        ''' <remarks/>
        <XmlEnum("319")> Item319 = 319
        ''' <remarks/>
        <XmlEnum("320")> Item320 = 320
        ''' <remarks/>
        <XmlEnum("321")> Item321 = 321
        ''' <remarks/>
        <XmlEnum("322")> Item322 = 322
        ''' <remarks/>
        <XmlEnum("323")> Item323 = 323
        ''' <remarks/>
        <XmlEnum("324")> Item324 = 324
        ''' <remarks/>
        <XmlEnum("325")> Item325 = 325
        ''' <remarks/>
        <XmlEnum("326")> Item326 = 326
        ''' <remarks/>
        <XmlEnum("327")> Item327 = 327
        ''' <remarks/>
        <XmlEnum("328")> Item328 = 328
        ''' <remarks/>
        <XmlEnum("329")> Item329 = 329
        ''' <remarks/>
        <XmlEnum("330")> Item330 = 330
        ''' <remarks/>
        <XmlEnum("331")> Item331 = 331
        ''' <remarks/>
        <XmlEnum("332")> Item332 = 332
        ''' <remarks/>
        <XmlEnum("333")> Item333 = 333
        ''' <remarks/>
        <XmlEnum("334")> Item334 = 334
        ''' <remarks/>
        <XmlEnum("335")> Item335 = 335
        ''' <remarks/>
        <XmlEnum("336")> Item336 = 336
        ''' <remarks/>
        <XmlEnum("337")> Item337 = 337
        ''' <remarks/>
        <XmlEnum("338")> Item338 = 338
        ''' <remarks/>
        <XmlEnum("339")> Item339 = 339
        ''' <remarks/>
        <XmlEnum("340")> Item340 = 340
        ''' <remarks/>
        <XmlEnum("341")> Item341 = 341
        ''' <remarks/>
        <XmlEnum("342")> Item342 = 342
        ''' <remarks/>
        <XmlEnum("343")> Item343 = 343
        ''' <remarks/>
        <XmlEnum("344")> Item344 = 344
        ''' <remarks/>
        <XmlEnum("345")> Item345 = 345
        ''' <remarks/>
        <XmlEnum("346")> Item346 = 346
        ''' <remarks/>
        <XmlEnum("347")> Item347 = 347
        ''' <remarks/>
        <XmlEnum("348")> Item348 = 348
        ''' <remarks/>
        <XmlEnum("349")> Item349 = 349
        ''' <remarks/>
        <XmlEnum("350")> Item350 = 350
        ''' <remarks/>
        <XmlEnum("351")> Item351 = 351
        ''' <remarks/>
        <XmlEnum("352")> Item352 = 352
        ''' <remarks/>
        <XmlEnum("353")> Item353 = 353
        ''' <remarks/>
        <XmlEnum("354")> Item354 = 354
        ''' <remarks/>
        <XmlEnum("355")> Item355 = 355
        ''' <remarks/>
        <XmlEnum("356")> Item356 = 356
        ''' <remarks/>
        <XmlEnum("357")> Item357 = 357
        ''' <remarks/>
        <XmlEnum("358")> Item358 = 358
        ''' <remarks/>
        <XmlEnum("359")> Item359 = 359
        ''' <remarks/>
        <XmlEnum("360")> Item360 = 360
        ''' <remarks/>
        <XmlEnum("361")> Item361 = 361
        ''' <remarks/>
        <XmlEnum("362")> Item362 = 362
        ''' <remarks/>
        <XmlEnum("363")> Item363 = 363
        ''' <remarks/>
        <XmlEnum("364")> Item364 = 364
        ''' <remarks/>
        <XmlEnum("365")> Item365 = 365
        ''' <remarks/>
        <XmlEnum("366")> Item366 = 366
        ''' <remarks/>
        <XmlEnum("367")> Item367 = 367
        ''' <remarks/>
        <XmlEnum("368")> Item368 = 368
        ''' <remarks/>
        <XmlEnum("369")> Item369 = 369
        ''' <remarks/>
        <XmlEnum("370")> Item370 = 370
        ''' <remarks/>
        <XmlEnum("371")> Item371 = 371
        ''' <remarks/>
        <XmlEnum("372")> Item372 = 372
        ''' <remarks/>
        <XmlEnum("373")> Item373 = 373
        ''' <remarks/>
        <XmlEnum("374")> Item374 = 374
        ''' <remarks/>
        <XmlEnum("375")> Item375 = 375
        ''' <remarks/>
        <XmlEnum("376")> Item376 = 376
        ''' <remarks/>
        <XmlEnum("377")> Item377 = 377
        ''' <remarks/>
        <XmlEnum("378")> Item378 = 378
        ''' <remarks/>
        <XmlEnum("379")> Item379 = 379
        ''' <remarks/>
        <XmlEnum("380")> Item380 = 380
        ''' <remarks/>
        <XmlEnum("381")> Item381 = 381
        ''' <remarks/>
        <XmlEnum("382")> Item382 = 382
        ''' <remarks/>
        <XmlEnum("383")> Item383 = 383
        ''' <remarks/>
        <XmlEnum("384")> Item384 = 384
        ''' <remarks/>
        <XmlEnum("385")> Item385 = 385
        ''' <remarks/>
        <XmlEnum("386")> Item386 = 386
        ''' <remarks/>
        <XmlEnum("387")> Item387 = 387
        ''' <remarks/>
        <XmlEnum("388")> Item388 = 388
        ''' <remarks/>
        <XmlEnum("389")> Item389 = 389
        ''' <remarks/>
        <XmlEnum("390")> Item390 = 390
        ''' <remarks/>
        <XmlEnum("391")> Item391 = 391
        ''' <remarks/>
        <XmlEnum("392")> Item392 = 392
        ''' <remarks/>
        <XmlEnum("393")> Item393 = 393
        ''' <remarks/>
        <XmlEnum("394")> Item394 = 394
        ''' <remarks/>
        <XmlEnum("395")> Item395 = 395
        ''' <remarks/>
        <XmlEnum("396")> Item396 = 396
        ''' <remarks/>
        <XmlEnum("397")> Item397 = 397
        ''' <remarks/>
        <XmlEnum("398")> Item398 = 398
        ''' <remarks/>
        <XmlEnum("399")> Item399 = 399
        ''' <remarks/>
        <XmlEnum("400")> Item400 = 400
        ''' <remarks/>
        <XmlEnum("401")> Item401 = 401
        ''' <remarks/>
        <XmlEnum("402")> Item402 = 402
        ''' <remarks/>
        <XmlEnum("403")> Item403 = 403
        ''' <remarks/>
        <XmlEnum("404")> Item404 = 404
        ''' <remarks/>
        <XmlEnum("405")> Item405 = 405
        ''' <remarks/>
        <XmlEnum("406")> Item406 = 406
        ''' <remarks/>
        <XmlEnum("407")> Item407 = 407
        ''' <remarks/>
        <XmlEnum("408")> Item408 = 408
        ''' <remarks/>
        <XmlEnum("409")> Item409 = 409
        ''' <remarks/>
        <XmlEnum("410")> Item410 = 410
        ''' <remarks/>
        <XmlEnum("411")> Item411 = 411
        ''' <remarks/>
        <XmlEnum("412")> Item412 = 412
        ''' <remarks/>
        <XmlEnum("413")> Item413 = 413
        ''' <remarks/>
        <XmlEnum("414")> Item414 = 414
        ''' <remarks/>
        <XmlEnum("415")> Item415 = 415
        ''' <remarks/>
        <XmlEnum("416")> Item416 = 416
        ''' <remarks/>
        <XmlEnum("417")> Item417 = 417
        ''' <remarks/>
        <XmlEnum("418")> Item418 = 418
        ''' <remarks/>
        <XmlEnum("419")> Item419 = 419
        ''' <remarks/>
        <XmlEnum("420")> Item420 = 420
        ''' <remarks/>
        <XmlEnum("421")> Item421 = 421
        ''' <remarks/>
        <XmlEnum("422")> Item422 = 422
        ''' <remarks/>
        <XmlEnum("423")> Item423 = 423
        ''' <remarks/>
        <XmlEnum("424")> Item424 = 424
        ''' <remarks/>
        <XmlEnum("425")> Item425 = 425
        ''' <remarks/>
        <XmlEnum("426")> Item426 = 426
        ''' <remarks/>
        <XmlEnum("427")> Item427 = 427
        ''' <remarks/>
        <XmlEnum("428")> Item428 = 428
        ''' <remarks/>
        <XmlEnum("429")> Item429 = 429
        ''' <remarks/>
        <XmlEnum("430")> Item430 = 430
        ''' <remarks/>
        <XmlEnum("431")> Item431 = 431
        ''' <remarks/>
        <XmlEnum("432")> Item432 = 432
        ''' <remarks/>
        <XmlEnum("433")> Item433 = 433
        ''' <remarks/>
        <XmlEnum("434")> Item434 = 434
        ''' <remarks/>
        <XmlEnum("435")> Item435 = 435
        ''' <remarks/>
        <XmlEnum("436")> Item436 = 436
        ''' <remarks/>
        <XmlEnum("437")> Item437 = 437
        ''' <remarks/>
        <XmlEnum("438")> Item438 = 438
        ''' <remarks/>
        <XmlEnum("439")> Item439 = 439
        ''' <remarks/>
        <XmlEnum("440")> Item440 = 440
        ''' <remarks/>
        <XmlEnum("441")> Item441 = 441
        ''' <remarks/>
        <XmlEnum("442")> Item442 = 442
        ''' <remarks/>
        <XmlEnum("443")> Item443 = 443
        ''' <remarks/>
        <XmlEnum("444")> Item444 = 444
        ''' <remarks/>
        <XmlEnum("445")> Item445 = 445
        ''' <remarks/>
        <XmlEnum("446")> Item446 = 446
        ''' <remarks/>
        <XmlEnum("447")> Item447 = 447
        ''' <remarks/>
        <XmlEnum("448")> Item448 = 448
        ''' <remarks/>
        <XmlEnum("449")> Item449 = 449
        ''' <remarks/>
        <XmlEnum("450")> Item450 = 450
        ''' <remarks/>
        <XmlEnum("451")> Item451 = 451
        ''' <remarks/>
        <XmlEnum("452")> Item452 = 452
        ''' <remarks/>
        <XmlEnum("453")> Item453 = 453
        ''' <remarks/>
        <XmlEnum("454")> Item454 = 454
        ''' <remarks/>
        <XmlEnum("455")> Item455 = 455
        ''' <remarks/>
        <XmlEnum("456")> Item456 = 456
        ''' <remarks/>
        <XmlEnum("457")> Item457 = 457
        ''' <remarks/>
        <XmlEnum("458")> Item458 = 458
        ''' <remarks/>
        <XmlEnum("459")> Item459 = 459
        ''' <remarks/>
        <XmlEnum("460")> Item460 = 460
        ''' <remarks/>
        <XmlEnum("461")> Item461 = 461
        ''' <remarks/>
        <XmlEnum("462")> Item462 = 462
        ''' <remarks/>
        <XmlEnum("463")> Item463 = 463
        ''' <remarks/>
        <XmlEnum("464")> Item464 = 464
        ''' <remarks/>
        <XmlEnum("465")> Item465 = 465
        ''' <remarks/>
        <XmlEnum("466")> Item466 = 466
        ''' <remarks/>
        <XmlEnum("467")> Item467 = 467
        ''' <remarks/>
        <XmlEnum("468")> Item468 = 468
        ''' <remarks/>
        <XmlEnum("469")> Item469 = 469
        ''' <remarks/>
        <XmlEnum("470")> Item470 = 470
        ''' <remarks/>
        <XmlEnum("481")> Item481 = 481
        ''' <remarks/>
        <XmlEnum("482")> Item482 = 482
        ''' <remarks/>
        <XmlEnum("483")> Item483 = 483
        ''' <remarks/>
        <XmlEnum("484")> Item484 = 484
        ''' <remarks/>
        <XmlEnum("485")> Item485 = 485
        ''' <remarks/>
        <XmlEnum("486")> Item486 = 486
        ''' <remarks/>
        <XmlEnum("487")> Item487 = 487
        ''' <remarks/>
        <XmlEnum("488")> Item488 = 488
        ''' <remarks/>
        <XmlEnum("489")> Item489 = 489
        ''' <remarks/>
        <XmlEnum("490")> Item490 = 490
        ''' <remarks/>
        <XmlEnum("491")> Item491 = 491
        ''' <remarks/>
        <XmlEnum("493")> Item493 = 493
        ''' <remarks/>
        <XmlEnum("494")> Item494 = 494
        ''' <remarks/>
        <XmlEnum("495")> Item495 = 495
        ''' <remarks/>
        <XmlEnum("496")> Item496 = 496
        ''' <remarks/>
        <XmlEnum("497")> Item497 = 497
        ''' <remarks/>
        <XmlEnum("498")> Item498 = 498
        ''' <remarks/>
        <XmlEnum("499")> Item499 = 499
        ''' <remarks/>
        <XmlEnum("520")> Item520 = 520
        ''' <remarks/>
        <XmlEnum("521")> Item521 = 521
        ''' <remarks/>
        <XmlEnum("522")> Item522 = 522
        ''' <remarks/>
        <XmlEnum("523")> Item523 = 523
        ''' <remarks/>
        <XmlEnum("524")> Item524 = 524
        ''' <remarks/>
        <XmlEnum("525")> Item525 = 525
        ''' <remarks/>
        <XmlEnum("526")> Item526 = 526
        ''' <remarks/>
        <XmlEnum("527")> Item527 = 527
        ''' <remarks/>
        <XmlEnum("528")> Item528 = 528
        ''' <remarks/>
        <XmlEnum("529")> Item529 = 529
        ''' <remarks/>
        <XmlEnum("530")> Item530 = 530
        ''' <remarks/>
        <XmlEnum("531")> Item531 = 531
        ''' <remarks/>
        <XmlEnum("532")> Item532 = 532
        ''' <remarks/>
        <XmlEnum("533")> Item533 = 533
        ''' <remarks/>
        <XmlEnum("534")> Item534 = 534
        ''' <remarks/>
        <XmlEnum("535")> Item535 = 535
        ''' <remarks/>
        <XmlEnum("536")> Item536 = 536
        ''' <remarks/>
        <XmlEnum("537")> Item537 = 537
        ''' <remarks/>
        <XmlEnum("538")> Item538 = 538
        ''' <remarks/>
        <XmlEnum("539")> Item539 = 539
        ''' <remarks/>
        <XmlEnum("550")> Item550 = 550
        ''' <remarks/>
        <XmlEnum("551")> Item551 = 551
        ''' <remarks/>
        <XmlEnum("552")> Item552 = 552
        ''' <remarks/>
        <XmlEnum("553")> Item553 = 553
        ''' <remarks/>
        <XmlEnum("554")> Item554 = 554
        ''' <remarks/>
        <XmlEnum("575")> Item575 = 575
        ''' <remarks/>
        <XmlEnum("576")> Item576 = 576
        ''' <remarks/>
        <XmlEnum("577")> Item577 = 577
        ''' <remarks/>
        <XmlEnum("578")> Item578 = 578
        ''' <remarks/>
        <XmlEnum("579")> Item579 = 579
        ''' <remarks/>
        <XmlEnum("580")> Item580 = 580
        ''' <remarks/>
        <XmlEnum("581")> Item581 = 581
        ''' <remarks/>
        <XmlEnum("582")> Item582 = 582
        ''' <remarks/>
        <XmlEnum("583")> Item583 = 583
        ''' <remarks/>
        <XmlEnum("584")> Item584 = 584
        ''' <remarks/>
        <XmlEnum("585")> Item585 = 585
        ''' <remarks/>
        <XmlEnum("586")> Item586 = 586
        ''' <remarks/>
        <XmlEnum("587")> Item587 = 587
        ''' <remarks/>
        <XmlEnum("588")> Item588 = 588
        ''' <remarks/>
        <XmlEnum("589")> Item589 = 589
        ''' <remarks/>
        <XmlEnum("610")> Item610 = 610
        ''' <remarks/>
        <XmlEnum("621")> Item621 = 621
        ''' <remarks/>
        <XmlEnum("622")> Item622 = 622
        ''' <remarks/>
        <XmlEnum("623")> Item623 = 623
        ''' <remarks/>
        <XmlEnum("624")> Item624 = 624
        ''' <remarks/>
        <XmlEnum("625")> Item625 = 625
        ''' <remarks/>
        <XmlEnum("626")> Item626 = 626
        ''' <remarks/>
        <XmlEnum("627")> Item627 = 627
        ''' <remarks/>
        <XmlEnum("628")> Item628 = 628
        ''' <remarks/>
        <XmlEnum("629")> Item629 = 629
        ''' <remarks/>
        <XmlEnum("630")> Item630 = 630
        ''' <remarks/>
        <XmlEnum("631")> Item631 = 631
        ''' <remarks/>
        <XmlEnum("632")> Item632 = 632
        ''' <remarks/>
        <XmlEnum("633")> Item633 = 633
        ''' <remarks/>
        <XmlEnum("634")> Item634 = 634
        ''' <remarks/>
        <XmlEnum("635")> Item635 = 635
        ''' <remarks/>
        <XmlEnum("636")> Item636 = 636
        ''' <remarks/>
        <XmlEnum("637")> Item637 = 637
        ''' <remarks/>
        <XmlEnum("638")> Item638 = 638
        ''' <remarks/>
        <XmlEnum("639")> Item639 = 639
        ''' <remarks/>
        <XmlEnum("640")> Item640 = 640
        ''' <remarks/>
        <XmlEnum("641")> Item641 = 641
        ''' <remarks/>
        <XmlEnum("642")> Item642 = 642
        ''' <remarks/>
        <XmlEnum("643")> Item643 = 643
        ''' <remarks/>
        <XmlEnum("644")> Item644 = 644
        ''' <remarks/>
        <XmlEnum("645")> Item645 = 645
        ''' <remarks/>
        <XmlEnum("646")> Item646 = 646
        ''' <remarks/>
        <XmlEnum("647")> Item647 = 647
        ''' <remarks/>
        <XmlEnum("648")> Item648 = 648
        ''' <remarks/>
        <XmlEnum("649")> Item649 = 649
        ''' <remarks/>
        <XmlEnum("650")> Item650 = 650
        ''' <remarks/>
        <XmlEnum("651")> Item651 = 651
        ''' <remarks/>
        <XmlEnum("652")> Item652 = 652
        ''' <remarks/>
        <XmlEnum("653")> Item653 = 653
        ''' <remarks/>
        <XmlEnum("654")> Item654 = 654
        ''' <remarks/>
        <XmlEnum("655")> Item655 = 655
        ''' <remarks/>
        <XmlEnum("656")> Item656 = 656
        ''' <remarks/>
        <XmlEnum("657")> Item657 = 657
        ''' <remarks/>
        <XmlEnum("658")> Item658 = 658
        ''' <remarks/>
        <XmlEnum("659")> Item659 = 659
        ''' <remarks/>
        <XmlEnum("700")> Item700 = 700
        ''' <remarks/>
        <XmlEnum("701")> Item701 = 701
        ''' <remarks/>
        <XmlEnum("702")> Item702 = 702
        ''' <remarks/>
        <XmlEnum("703")> Item703 = 703
        ''' <remarks/>
        <XmlEnum("704")> Item704 = 704
        ''' <remarks/>
        <XmlEnum("705")> Item705 = 705
        ''' <remarks/>
        <XmlEnum("706")> Item706 = 706
        ''' <remarks/>
        <XmlEnum("707")> Item707 = 707
        ''' <remarks/>
        <XmlEnum("708")> Item708 = 708
        ''' <remarks/>
        <XmlEnum("709")> Item709 = 709
        ''' <remarks/>
        <XmlEnum("710")> Item710 = 710
        ''' <remarks/>
        <XmlEnum("711")> Item711 = 711
        ''' <remarks/>
        <XmlEnum("712")> Item712 = 712
        ''' <remarks/>
        <XmlEnum("713")> Item713 = 713
        ''' <remarks/>
        <XmlEnum("714")> Item714 = 714
        ''' <remarks/>
        <XmlEnum("715")> Item715 = 715
        ''' <remarks/>
        <XmlEnum("716")> Item716 = 716
        ''' <remarks/>
        <XmlEnum("717")> Item717 = 717
        ''' <remarks/>
        <XmlEnum("718")> Item718 = 718
        ''' <remarks/>
        <XmlEnum("719")> Item719 = 719
        ''' <remarks/>
        <XmlEnum("720")> Item720 = 720
        ''' <remarks/>
        <XmlEnum("721")> Item721 = 721
        ''' <remarks/>
        <XmlEnum("722")> Item722 = 722
        ''' <remarks/>
        <XmlEnum("723")> Item723 = 723
        ''' <remarks/>
        <XmlEnum("724")> Item724 = 724
        ''' <remarks/>
        <XmlEnum("725")> Item725 = 725
        ''' <remarks/>
        <XmlEnum("726")> Item726 = 726
        ''' <remarks/>
        <XmlEnum("727")> Item727 = 727
        ''' <remarks/>
        <XmlEnum("728")> Item728 = 728
        ''' <remarks/>
        <XmlEnum("729")> Item729 = 729
        ''' <remarks/>
        <XmlEnum("730")> Item730 = 730
        ''' <remarks/>
        <XmlEnum("731")> Item731 = 731
        ''' <remarks/>
        <XmlEnum("732")> Item732 = 732
        ''' <remarks/>
        <XmlEnum("733")> Item733 = 733
        ''' <remarks/>
        <XmlEnum("734")> Item734 = 734
        ''' <remarks/>
        <XmlEnum("735")> Item735 = 735
        ''' <remarks/>
        <XmlEnum("736")> Item736 = 736
        ''' <remarks/>
        <XmlEnum("737")> Item737 = 737
        ''' <remarks/>
        <XmlEnum("738")> Item738 = 738
        ''' <remarks/>
        <XmlEnum("739")> Item739 = 739
        ''' <remarks/>
        <XmlEnum("740")> Item740 = 740
        ''' <remarks/>
        <XmlEnum("741")> Item741 = 741
        ''' <remarks/>
        <XmlEnum("742")> Item742 = 742
        ''' <remarks/>
        <XmlEnum("743")> Item743 = 743
        ''' <remarks/>
        <XmlEnum("744")> Item744 = 744
        ''' <remarks/>
        <XmlEnum("745")> Item745 = 745
        ''' <remarks/>
        <XmlEnum("746")> Item746 = 746
        ''' <remarks/>
        <XmlEnum("747")> Item747 = 747
        ''' <remarks/>
        <XmlEnum("748")> Item748 = 748
        ''' <remarks/>
        <XmlEnum("749")> Item749 = 749
        ''' <remarks/>
        <XmlEnum("750")> Item750 = 750
        ''' <remarks/>
        <XmlEnum("751")> Item751 = 751
        ''' <remarks/>
        <XmlEnum("760")> Item760 = 760
        ''' <remarks/>
        <XmlEnum("761")> Item761 = 761
        ''' <remarks/>
        <XmlEnum("763")> Item763 = 763
        ''' <remarks/>
        <XmlEnum("764")> Item764 = 764
        ''' <remarks/>
        <XmlEnum("765")> Item765 = 765
        ''' <remarks/>
        <XmlEnum("766")> Item766 = 766
        ''' <remarks/>
        <XmlEnum("770")> Item770 = 770
        ''' <remarks/>
        <XmlEnum("775")> Item775 = 775
        ''' <remarks/>
        <XmlEnum("780")> Item780 = 780
        ''' <remarks/>
        <XmlEnum("781")> Item781 = 781
        ''' <remarks/>
        <XmlEnum("782")> Item782 = 782
        ''' <remarks/>
        <XmlEnum("783")> Item783 = 783
        ''' <remarks/>
        <XmlEnum("784")> Item784 = 784
        ''' <remarks/>
        <XmlEnum("785")> Item785 = 785
        ''' <remarks/>
        <XmlEnum("786")> Item786 = 786
        ''' <remarks/>
        <XmlEnum("787")> Item787 = 787
        ''' <remarks/>
        <XmlEnum("788")> Item788 = 788
        ''' <remarks/>
        <XmlEnum("789")> Item789 = 789
        ''' <remarks/>
        <XmlEnum("790")> Item790 = 790
        ''' <remarks/>
        <XmlEnum("791")> Item791 = 791
        ''' <remarks/>
        <XmlEnum("792")> Item792 = 792
        ''' <remarks/>
        <XmlEnum("793")> Item793 = 793
        ''' <remarks/>
        <XmlEnum("794")> Item794 = 794
        ''' <remarks/>
        <XmlEnum("795")> Item795 = 795
        ''' <remarks/>
        <XmlEnum("796")> Item796 = 796
        ''' <remarks/>
        <XmlEnum("797")> Item797 = 797
        ''' <remarks/>
        <XmlEnum("798")> Item798 = 798
        ''' <remarks/>
        <XmlEnum("799")> Item799 = 799
        ''' <remarks/>
        <XmlEnum("810")> Item810 = 810
        ''' <remarks/>
        <XmlEnum("811")> Item811 = 811
        ''' <remarks/>
        <XmlEnum("812")> Item812 = 812
        ''' <remarks/>
        <XmlEnum("820")> Item820 = 820
        ''' <remarks/>
        <XmlEnum("821")> Item821 = 821
        ''' <remarks/>
        <XmlEnum("822")> Item822 = 822
        ''' <remarks/>
        <XmlEnum("823")> Item823 = 823
        ''' <remarks/>
        <XmlEnum("824")> Item824 = 824
        ''' <remarks/>
        <XmlEnum("825")> Item825 = 825
        ''' <remarks/>
        <XmlEnum("830")> Item830 = 830
        ''' <remarks/>
        <XmlEnum("833")> Item833 = 833
        ''' <remarks/>
        <XmlEnum("840")> Item840 = 840
        ''' <remarks/>
        <XmlEnum("841")> Item841 = 841
        ''' <remarks/>
        <XmlEnum("850")> Item850 = 850
        ''' <remarks/>
        <XmlEnum("851")> Item851 = 851
        ''' <remarks/>
        <XmlEnum("852")> Item852 = 852
        ''' <remarks/>
        <XmlEnum("853")> Item853 = 853
        ''' <remarks/>
        <XmlEnum("855")> Item855 = 855
        ''' <remarks/>
        <XmlEnum("856")> Item856 = 856
        ''' <remarks/>
        <XmlEnum("860")> Item860 = 860
        ''' <remarks/>
        <XmlEnum("861")> Item861 = 861
        ''' <remarks/>
        <XmlEnum("862")> Item862 = 862
        ''' <remarks/>
        <XmlEnum("863")> Item863 = 863
        ''' <remarks/>
        <XmlEnum("864")> Item864 = 864
        ''' <remarks/>
        <XmlEnum("865")> Item865 = 865
        ''' <remarks/>
        <XmlEnum("870")> Item870 = 870
        ''' <remarks/>
        <XmlEnum("890")> Item890 = 890
        ''' <remarks/>
        <XmlEnum("895")> Item895 = 895
        ''' <remarks/>
        <XmlEnum("896")> Item896 = 896
        ''' <remarks/>
        <XmlEnum("901")> Item901 = 901
        ''' <remarks/>
        <XmlEnum("910")> Item910 = 910
        ''' <remarks/>
        <XmlEnum("911")> Item911 = 911
        ''' <remarks/>
        <XmlEnum("913")> Item913 = 913
        ''' <remarks/>
        <XmlEnum("914")> Item914 = 914
        ''' <remarks/>
        <XmlEnum("915")> Item915 = 915
        ''' <remarks/>
        <XmlEnum("916")> Item916 = 916
        ''' <remarks/>
        <XmlEnum("917")> Item917 = 917
        ''' <remarks/>
        <XmlEnum("925")> Item925 = 925
        ''' <remarks/>
        <XmlEnum("926")> Item926 = 926
        ''' <remarks/>
        <XmlEnum("927")> Item927 = 927
        ''' <remarks/>
        <XmlEnum("929")> Item929 = 929
        ''' <remarks/>
        <XmlEnum("930")> Item930 = 930
        ''' <remarks/>
        <XmlEnum("931")> Item931 = 931
        ''' <remarks/>
        <XmlEnum("932")> Item932 = 932
        ''' <remarks/>
        <XmlEnum("933")> Item933 = 933
        ''' <remarks/>
        <XmlEnum("934")> Item934 = 934
        ''' <remarks/>
        <XmlEnum("935")> Item935 = 935
        ''' <remarks/>
        <XmlEnum("936")> Item936 = 936
        ''' <remarks/>
        <XmlEnum("937")> Item937 = 937
        ''' <remarks/>
        <XmlEnum("938")> Item938 = 938
        ''' <remarks/>
        <XmlEnum("940")> Item940 = 940
        ''' <remarks/>
        <XmlEnum("941")> Item941 = 941
        ''' <remarks/>
        <XmlEnum("950")> Item950 = 950
        ''' <remarks/>
        <XmlEnum("951")> Item951 = 951
        ''' <remarks/>
        <XmlEnum("952")> Item952 = 952
        ''' <remarks/>
        <XmlEnum("953")> Item953 = 953
        ''' <remarks/>
        <XmlEnum("954")> Item954 = 954
        ''' <remarks/>
        <XmlEnum("955")> Item955 = 955
        ''' <remarks/>
        <XmlEnum("960")> Item960 = 960
        ''' <remarks/>
        <XmlEnum("961")> Item961 = 961
        ''' <remarks/>
        <XmlEnum("962")> Item962 = 962
        ''' <remarks/>
        <XmlEnum("963")> Item963 = 963
        ''' <remarks/>
        <XmlEnum("964")> Item964 = 964
        ''' <remarks/>
        <XmlEnum("965")> Item965 = 965
        ''' <remarks/>
        <XmlEnum("966")> Item966 = 966
        ''' <remarks/>
        <XmlEnum("970")> Item970 = 970
        ''' <remarks/>
        <XmlEnum("971")> Item971 = 971
        ''' <remarks/>
        <XmlEnum("972")> Item972 = 972
        ''' <remarks/>
        <XmlEnum("974")> Item974 = 974
        ''' <remarks/>
        <XmlEnum("975")> Item975 = 975
        ''' <remarks/>
        <XmlEnum("976")> Item976 = 976
        ''' <remarks/>
        <XmlEnum("977")> Item977 = 977
        ''' <remarks/>
        <XmlEnum("978")> Item978 = 978
        ''' <remarks/>
        <XmlEnum("979")> Item979 = 979
        ''' <remarks/>
        <XmlEnum("990")> Item990 = 990
        ''' <remarks/>
        <XmlEnum("991")> Item991 = 991
        ''' <remarks/>
        <XmlEnum("995")> Item995 = 995
        ''' <remarks/>
        <XmlEnum("996")> Item996 = 996
        ''' <remarks/>
        <XmlEnum("998")> Item998 = 998
    End Enum
End Namespace

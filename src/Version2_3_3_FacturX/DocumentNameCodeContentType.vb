Namespace Version2_3_3_FacturX
''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")> _
<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:DocumentNameCode:D22A")> _
Public Enum DocumentNameCodeContentType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("1")> _
    Item1 = 1
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("2")> _
    Item2 = 2
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("3")> _
    Item3 = 3
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("4")> _
    Item4 = 4
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("5")> _
    Item5 = 5
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("6")> _
    Item6 = 6
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("7")> _
    Item7 = 7
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("8")> _
    Item8 = 8
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("9")> _
    Item9 = 9
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("10")> _
    Item10 = 10
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("11")> _
    Item11 = 11
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("12")> _
    Item12 = 12
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("13")> _
    Item13 = 13
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("14")> _
    Item14 = 14
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("15")> _
    Item15 = 15
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("16")> _
    Item16 = 16
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("17")> _
    Item17 = 17
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("18")> _
    Item18 = 18
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("19")> _
    Item19 = 19
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("20")> _
    Item20 = 20
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("21")> _
    Item21 = 21
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("22")> _
    Item22 = 22
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("23")> _
    Item23 = 23
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("24")> _
    Item24 = 24
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("25")> _
    Item25 = 25
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("26")> _
    Item26 = 26
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("27")> _
    Item27 = 27
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("28")> _
    Item28 = 28
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("29")> _
    Item29 = 29
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("30")> _
    Item30 = 30
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("31")> _
    Item31 = 31
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("32")> _
    Item32 = 32
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("33")> _
    Item33 = 33
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("34")> _
    Item34 = 34
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("35")> _
    Item35 = 35
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("36")> _
    Item36 = 36
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("37")> _
    Item37 = 37
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("38")> _
    Item38 = 38
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("39")> _
    Item39 = 39
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("40")> _
    Item40 = 40
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("41")> _
    Item41 = 41
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("42")> _
    Item42 = 42
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("43")> _
    Item43 = 43
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("44")> _
    Item44 = 44
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("45")> _
    Item45 = 45
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("46")> _
    Item46 = 46
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("47")> _
    Item47 = 47
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("48")> _
    Item48 = 48
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("49")> _
    Item49 = 49
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("50")> _
    Item50 = 50
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("51")> _
    Item51 = 51
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("52")> _
    Item52 = 52
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("53")> _
    Item53 = 53
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("54")> _
    Item54 = 54
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("55")> _
    Item55 = 55
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("56")> _
    Item56 = 56
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("57")> _
    Item57 = 57
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("58")> _
    Item58 = 58
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("59")> _
    Item59 = 59
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("60")> _
    Item60 = 60
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("61")> _
    Item61 = 61
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("62")> _
    Item62 = 62
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("63")> _
    Item63 = 63
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("64")> _
    Item64 = 64
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("65")> _
    Item65 = 65
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("66")> _
    Item66 = 66
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("67")> _
    Item67 = 67
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("68")> _
    Item68 = 68
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("69")> _
    Item69 = 69
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("70")> _
    Item70 = 70
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("71")> _
    Item71 = 71
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("72")> _
    Item72 = 72
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("73")> _
    Item73 = 73
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("74")> _
    Item74 = 74
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("75")> _
    Item75 = 75
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("76")> _
    Item76 = 76
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("77")> _
    Item77 = 77
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("78")> _
    Item78 = 78
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("79")> _
    Item79 = 79
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("80")> _
    Item80 = 80
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("81")> _
    Item81 = 81
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("82")> _
    Item82 = 82
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("83")> _
    Item83 = 83
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("84")> _
    Item84 = 84
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("85")> _
    Item85 = 85
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("86")> _
    Item86 = 86
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("87")> _
    Item87 = 87
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("88")> _
    Item88 = 88
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("89")> _
    Item89 = 89
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("90")> _
    Item90 = 90
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("91")> _
    Item91 = 91
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("92")> _
    Item92 = 92
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("93")> _
    Item93 = 93
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("94")> _
    Item94 = 94
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("95")> _
    Item95 = 95
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("96")> _
    Item96 = 96
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("97")> _
    Item97 = 97
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("98")> _
    Item98 = 98
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("99")> _
    Item99 = 99
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("100")> _
    Item100 = 100
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("101")> _
    Item101 = 101
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("102")> _
    Item102 = 102
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("103")> _
    Item103 = 103
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("104")> _
    Item104 = 104
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("105")> _
    Item105 = 105
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("106")> _
    Item106 = 106
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("107")> _
    Item107 = 107
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("108")> _
    Item108 = 108
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("109")> _
    Item109 = 109
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("110")> _
    Item110 = 110
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("111")> _
    Item111 = 111
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("112")> _
    Item112 = 112
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("113")> _
    Item113 = 113
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("114")> _
    Item114 = 114
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("115")> _
    Item115 = 115
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("116")> _
    Item116 = 116
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("117")> _
    Item117 = 117
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("118")> _
    Item118 = 118
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("119")> _
    Item119 = 119
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("120")> _
    Item120 = 120
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("121")> _
    Item121 = 121
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("122")> _
    Item122 = 122
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("123")> _
    Item123 = 123
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("124")> _
    Item124 = 124
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("125")> _
    Item125 = 125
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("126")> _
    Item126 = 126
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("127")> _
    Item127 = 127
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("128")> _
    Item128 = 128
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("129")> _
    Item129 = 129
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("130")> _
    Item130 = 130
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("131")> _
    Item131 = 131
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("132")> _
    Item132 = 132
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("133")> _
    Item133 = 133
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("134")> _
    Item134 = 134
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("135")> _
    Item135 = 135
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("136")> _
    Item136 = 136
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("137")> _
    Item137 = 137
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("138")> _
    Item138 = 138
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("139")> _
    Item139 = 139
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("140")> _
    Item140 = 140
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("141")> _
    Item141 = 141
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("142")> _
    Item142 = 142
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("143")> _
    Item143 = 143
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("144")> _
    Item144 = 144
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("145")> _
    Item145 = 145
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("146")> _
    Item146 = 146
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("147")> _
    Item147 = 147
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("148")> _
    Item148 = 148
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("149")> _
    Item149 = 149
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("150")> _
    Item150 = 150
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("151")> _
    Item151 = 151
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("152")> _
    Item152 = 152
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("153")> _
    Item153 = 153
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("154")> _
    Item154 = 154
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("155")> _
    Item155 = 155
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("156")> _
    Item156 = 156
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("157")> _
    Item157 = 157
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("158")> _
    Item158 = 158
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("159")> _
    Item159 = 159
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("160")> _
    Item160 = 160
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("161")> _
    Item161 = 161
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("162")> _
    Item162 = 162
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("163")> _
    Item163 = 163
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("164")> _
    Item164 = 164
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("165")> _
    Item165 = 165
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("166")> _
    Item166 = 166
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("167")> _
    Item167 = 167
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("168")> _
    Item168 = 168
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("169")> _
    Item169 = 169
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("170")> _
    Item170 = 170
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("171")> _
    Item171 = 171
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("172")> _
    Item172 = 172
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("173")> _
    Item173 = 173
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("174")> _
    Item174 = 174
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("175")> _
    Item175 = 175
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("176")> _
    Item176 = 176
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("177")> _
    Item177 = 177
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("178")> _
    Item178 = 178
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("179")> _
    Item179 = 179
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("180")> _
    Item180 = 180
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("181")> _
    Item181 = 181
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("182")> _
    Item182 = 182
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("183")> _
    Item183 = 183
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("184")> _
    Item184 = 184
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("185")> _
    Item185 = 185
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("186")> _
    Item186 = 186
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("187")> _
    Item187 = 187
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("188")> _
    Item188 = 188
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("189")> _
    Item189 = 189
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("190")> _
    Item190 = 190
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("191")> _
    Item191 = 191
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("192")> _
    Item192 = 192
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("193")> _
    Item193 = 193
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("194")> _
    Item194 = 194
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("195")> _
    Item195 = 195
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("196")> _
    Item196 = 196
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("197")> _
    Item197 = 197
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("198")> _
    Item198 = 198
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("199")> _
    Item199 = 199
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("200")> _
    Item200 = 200
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("201")> _
    Item201 = 201
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("202")> _
    Item202 = 202
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("203")> _
    Item203 = 203
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("204")> _
    Item204 = 204
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("205")> _
    Item205 = 205
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("206")> _
    Item206 = 206
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("207")> _
    Item207 = 207
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("208")> _
    Item208 = 208
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("209")> _
    Item209 = 209
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("210")> _
    Item210 = 210
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("211")> _
    Item211 = 211
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("212")> _
    Item212 = 212
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("213")> _
    Item213 = 213
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("214")> _
    Item214 = 214
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("215")> _
    Item215 = 215
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("216")> _
    Item216 = 216
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("217")> _
    Item217 = 217
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("218")> _
    Item218 = 218
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("219")> _
    Item219 = 219
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("220")> _
    Item220 = 220
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("221")> _
    Item221 = 221
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("222")> _
    Item222 = 222
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("223")> _
    Item223 = 223
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("224")> _
    Item224 = 224
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("225")> _
    Item225 = 225
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("226")> _
    Item226 = 226
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("227")> _
    Item227 = 227
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("228")> _
    Item228 = 228
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("229")> _
    Item229 = 229
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("230")> _
    Item230 = 230
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("231")> _
    Item231 = 231
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("232")> _
    Item232 = 232
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("233")> _
    Item233 = 233
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("234")> _
    Item234 = 234
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("235")> _
    Item235 = 235
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("236")> _
    Item236 = 236
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("237")> _
    Item237 = 237
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("238")> _
    Item238 = 238
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("239")> _
    Item239 = 239
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("240")> _
    Item240 = 240
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("241")> _
    Item241 = 241
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("242")> _
    Item242 = 242
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("243")> _
    Item243 = 243
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("244")> _
    Item244 = 244
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("245")> _
    Item245 = 245
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("246")> _
    Item246 = 246
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("247")> _
    Item247 = 247
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("248")> _
    Item248 = 248
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("249")> _
    Item249 = 249
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("250")> _
    Item250 = 250
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("251")> _
    Item251 = 251
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("252")> _
    Item252 = 252
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("253")> _
    Item253 = 253
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("254")> _
    Item254 = 254
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("255")> _
    Item255 = 255
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("256")> _
    Item256 = 256
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("257")> _
    Item257 = 257
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("258")> _
    Item258 = 258
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("259")> _
    Item259 = 259
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("260")> _
    Item260 = 260
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("261")> _
    Item261 = 261
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("262")> _
    Item262 = 262
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("263")> _
    Item263 = 263
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("264")> _
    Item264 = 264
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("265")> _
    Item265 = 265
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("266")> _
    Item266 = 266
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("267")> _
    Item267 = 267
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("268")> _
    Item268 = 268
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("269")> _
    Item269 = 269
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("270")> _
    Item270 = 270
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("271")> _
    Item271 = 271
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("272")> _
    Item272 = 272
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("273")> _
    Item273 = 273
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("274")> _
    Item274 = 274
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("275")> _
    Item275 = 275
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("276")> _
    Item276 = 276
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("277")> _
    Item277 = 277
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("278")> _
    Item278 = 278
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("279")> _
    Item279 = 279
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("280")> _
    Item280 = 280
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("281")> _
    Item281 = 281
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("282")> _
    Item282 = 282
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("283")> _
    Item283 = 283
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("284")> _
    Item284 = 284
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("285")> _
    Item285 = 285
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("286")> _
    Item286 = 286
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("287")> _
    Item287 = 287
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("288")> _
    Item288 = 288
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("289")> _
    Item289 = 289
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("290")> _
    Item290 = 290
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("291")> _
    Item291 = 291
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("292")> _
    Item292 = 292
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("293")> _
    Item293 = 293
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("294")> _
    Item294 = 294
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("295")> _
    Item295 = 295
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("296")> _
    Item296 = 296
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("297")> _
    Item297 = 297
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("298")> _
    Item298 = 298
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("299")> _
    Item299 = 299
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("300")> _
    Item300 = 300
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("301")> _
    Item301 = 301
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("302")> _
    Item302 = 302
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("303")> _
    Item303 = 303
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("304")> _
    Item304 = 304
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("305")> _
    Item305 = 305
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("306")> _
    Item306 = 306
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("307")> _
    Item307 = 307
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("308")> _
    Item308 = 308
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("309")> _
    Item309 = 309
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("310")> _
    Item310 = 310
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("311")> _
    Item311 = 311
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("312")> _
    Item312 = 312
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("313")> _
    Item313 = 313
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("314")> _
    Item314 = 314
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("315")> _
    Item315 = 315
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("316")> _
    Item316 = 316
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("317")> _
    Item317 = 317
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("318")> _
    Item318 = 318
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("319")> _
    Item319 = 319
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("320")> _
    Item320 = 320
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("321")> _
    Item321 = 321
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("322")> _
    Item322 = 322
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("323")> _
    Item323 = 323
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("324")> _
    Item324 = 324
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("325")> _
    Item325 = 325
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("326")> _
    Item326 = 326
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("327")> _
    Item327 = 327
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("328")> _
    Item328 = 328
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("329")> _
    Item329 = 329
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("330")> _
    Item330 = 330
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("331")> _
    Item331 = 331
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("332")> _
    Item332 = 332
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("333")> _
    Item333 = 333
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("334")> _
    Item334 = 334
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("335")> _
    Item335 = 335
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("336")> _
    Item336 = 336
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("337")> _
    Item337 = 337
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("338")> _
    Item338 = 338
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("339")> _
    Item339 = 339
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("340")> _
    Item340 = 340
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("341")> _
    Item341 = 341
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("342")> _
    Item342 = 342
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("343")> _
    Item343 = 343
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("344")> _
    Item344 = 344
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("345")> _
    Item345 = 345
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("346")> _
    Item346 = 346
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("347")> _
    Item347 = 347
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("348")> _
    Item348 = 348
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("349")> _
    Item349 = 349
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("350")> _
    Item350 = 350
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("351")> _
    Item351 = 351
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("352")> _
    Item352 = 352
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("353")> _
    Item353 = 353
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("354")> _
    Item354 = 354
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("355")> _
    Item355 = 355
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("356")> _
    Item356 = 356
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("357")> _
    Item357 = 357
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("358")> _
    Item358 = 358
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("359")> _
    Item359 = 359
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("360")> _
    Item360 = 360
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("361")> _
    Item361 = 361
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("362")> _
    Item362 = 362
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("363")> _
    Item363 = 363
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("364")> _
    Item364 = 364
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("365")> _
    Item365 = 365
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("366")> _
    Item366 = 366
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("367")> _
    Item367 = 367
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("368")> _
    Item368 = 368
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("369")> _
    Item369 = 369
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("370")> _
    Item370 = 370
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("371")> _
    Item371 = 371
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("372")> _
    Item372 = 372
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("373")> _
    Item373 = 373
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("374")> _
    Item374 = 374
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("375")> _
    Item375 = 375
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("376")> _
    Item376 = 376
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("377")> _
    Item377 = 377
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("378")> _
    Item378 = 378
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("379")> _
    Item379 = 379
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("380")> _
    Item380 = 380
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("381")> _
    Item381 = 381
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("382")> _
    Item382 = 382
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("383")> _
    Item383 = 383
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("384")> _
    Item384 = 384
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("385")> _
    Item385 = 385
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("386")> _
    Item386 = 386
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("387")> _
    Item387 = 387
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("388")> _
    Item388 = 388
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("389")> _
    Item389 = 389
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("390")> _
    Item390 = 390
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("391")> _
    Item391 = 391
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("392")> _
    Item392 = 392
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("393")> _
    Item393 = 393
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("394")> _
    Item394 = 394
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("395")> _
    Item395 = 395
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("396")> _
    Item396 = 396
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("397")> _
    Item397 = 397
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("398")> _
    Item398 = 398
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("399")> _
    Item399 = 399
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("400")> _
    Item400 = 400
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("401")> _
    Item401 = 401
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("402")> _
    Item402 = 402
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("403")> _
    Item403 = 403
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("404")> _
    Item404 = 404
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("405")> _
    Item405 = 405
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("406")> _
    Item406 = 406
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("407")> _
    Item407 = 407
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("408")> _
    Item408 = 408
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("409")> _
    Item409 = 409
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("410")> _
    Item410 = 410
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("411")> _
    Item411 = 411
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("412")> _
    Item412 = 412
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("413")> _
    Item413 = 413
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("414")> _
    Item414 = 414
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("415")> _
    Item415 = 415
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("416")> _
    Item416 = 416
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("417")> _
    Item417 = 417
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("418")> _
    Item418 = 418
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("419")> _
    Item419 = 419
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("420")> _
    Item420 = 420
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("421")> _
    Item421 = 421
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("422")> _
    Item422 = 422
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("423")> _
    Item423 = 423
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("424")> _
    Item424 = 424
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("425")> _
    Item425 = 425
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("426")> _
    Item426 = 426
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("427")> _
    Item427 = 427
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("428")> _
    Item428 = 428
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("429")> _
    Item429 = 429
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("430")> _
    Item430 = 430
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("431")> _
    Item431 = 431
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("432")> _
    Item432 = 432
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("433")> _
    Item433 = 433
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("434")> _
    Item434 = 434
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("435")> _
    Item435 = 435
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("436")> _
    Item436 = 436
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("437")> _
    Item437 = 437
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("438")> _
    Item438 = 438
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("439")> _
    Item439 = 439
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("440")> _
    Item440 = 440
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("441")> _
    Item441 = 441
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("442")> _
    Item442 = 442
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("443")> _
    Item443 = 443
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("444")> _
    Item444 = 444
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("445")> _
    Item445 = 445
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("446")> _
    Item446 = 446
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("447")> _
    Item447 = 447
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("448")> _
    Item448 = 448
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("449")> _
    Item449 = 449
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("450")> _
    Item450 = 450
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("451")> _
    Item451 = 451
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("452")> _
    Item452 = 452
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("453")> _
    Item453 = 453
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("454")> _
    Item454 = 454
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("455")> _
    Item455 = 455
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("456")> _
    Item456 = 456
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("457")> _
    Item457 = 457
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("458")> _
    Item458 = 458
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("459")> _
    Item459 = 459
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("460")> _
    Item460 = 460
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("461")> _
    Item461 = 461
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("462")> _
    Item462 = 462
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("463")> _
    Item463 = 463
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("464")> _
    Item464 = 464
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("465")> _
    Item465 = 465
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("466")> _
    Item466 = 466
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("467")> _
    Item467 = 467
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("468")> _
    Item468 = 468
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("469")> _
    Item469 = 469
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("470")> _
    Item470 = 470
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("481")> _
    Item481 = 481
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("482")> _
    Item482 = 482
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("483")> _
    Item483 = 483
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("484")> _
    Item484 = 484
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("485")> _
    Item485 = 485
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("486")> _
    Item486 = 486
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("487")> _
    Item487 = 487
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("488")> _
    Item488 = 488
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("489")> _
    Item489 = 489
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("490")> _
    Item490 = 490
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("491")> _
    Item491 = 491
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("493")> _
    Item493 = 493
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("494")> _
    Item494 = 494
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("495")> _
    Item495 = 495
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("496")> _
    Item496 = 496
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("497")> _
    Item497 = 497
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("498")> _
    Item498 = 498
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("499")> _
    Item499 = 499
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("520")> _
    Item520 = 520
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("521")> _
    Item521 = 521
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("522")> _
    Item522 = 522
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("523")> _
    Item523 = 523
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("524")> _
    Item524 = 524
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("525")> _
    Item525 = 525
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("526")> _
    Item526 = 526
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("527")> _
    Item527 = 527
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("528")> _
    Item528 = 528
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("529")> _
    Item529 = 529
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("530")> _
    Item530 = 530
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("531")> _
    Item531 = 531
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("532")> _
    Item532 = 532
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("533")> _
    Item533 = 533
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("534")> _
    Item534 = 534
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("535")> _
    Item535 = 535
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("536")> _
    Item536 = 536
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("537")> _
    Item537 = 537
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("538")> _
    Item538 = 538
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("539")> _
    Item539 = 539
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("550")> _
    Item550 = 550
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("551")> _
    Item551 = 551
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("552")> _
    Item552 = 552
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("553")> _
    Item553 = 553
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("554")> _
    Item554 = 554
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("575")> _
    Item575 = 575
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("576")> _
    Item576 = 576
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("577")> _
    Item577 = 577
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("578")> _
    Item578 = 578
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("579")> _
    Item579 = 579
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("580")> _
    Item580 = 580
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("581")> _
    Item581 = 581
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("582")> _
    Item582 = 582
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("583")> _
    Item583 = 583
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("584")> _
    Item584 = 584
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("585")> _
    Item585 = 585
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("586")> _
    Item586 = 586
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("587")> _
    Item587 = 587
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("588")> _
    Item588 = 588
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("589")> _
    Item589 = 589
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("610")> _
    Item610 = 610
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("621")> _
    Item621 = 621
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("622")> _
    Item622 = 622
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("623")> _
    Item623 = 623
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("624")> _
    Item624 = 624
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("625")> _
    Item625 = 625
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("626")> _
    Item626 = 626
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("627")> _
    Item627 = 627
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("628")> _
    Item628 = 628
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("629")> _
    Item629 = 629
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("630")> _
    Item630 = 630
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("631")> _
    Item631 = 631
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("632")> _
    Item632 = 632
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("633")> _
    Item633 = 633
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("634")> _
    Item634 = 634
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("635")> _
    Item635 = 635
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("636")> _
    Item636 = 636
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("637")> _
    Item637 = 637
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("638")> _
    Item638 = 638
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("639")> _
    Item639 = 639
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("640")> _
    Item640 = 640
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("641")> _
    Item641 = 641
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("642")> _
    Item642 = 642
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("643")> _
    Item643 = 643
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("644")> _
    Item644 = 644
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("645")> _
    Item645 = 645
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("646")> _
    Item646 = 646
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("647")> _
    Item647 = 647
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("648")> _
    Item648 = 648
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("649")> _
    Item649 = 649
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("650")> _
    Item650 = 650
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("651")> _
    Item651 = 651
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("652")> _
    Item652 = 652
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("653")> _
    Item653 = 653
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("654")> _
    Item654 = 654
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("655")> _
    Item655 = 655
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("656")> _
    Item656 = 656
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("657")> _
    Item657 = 657
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("658")> _
    Item658 = 658
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("659")> _
    Item659 = 659
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("700")> _
    Item700 = 700
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("701")> _
    Item701 = 701
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("702")> _
    Item702 = 702
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("703")> _
    Item703 = 703
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("704")> _
    Item704 = 704
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("705")> _
    Item705 = 705
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("706")> _
    Item706 = 706
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("707")> _
    Item707 = 707
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("708")> _
    Item708 = 708
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("709")> _
    Item709 = 709
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("710")> _
    Item710 = 710
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("711")> _
    Item711 = 711
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("712")> _
    Item712 = 712
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("713")> _
    Item713 = 713
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("714")> _
    Item714 = 714
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("715")> _
    Item715 = 715
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("716")> _
    Item716 = 716
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("717")> _
    Item717 = 717
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("718")> _
    Item718 = 718
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("719")> _
    Item719 = 719
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("720")> _
    Item720 = 720
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("721")> _
    Item721 = 721
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("722")> _
    Item722 = 722
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("723")> _
    Item723 = 723
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("724")> _
    Item724 = 724
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("725")> _
    Item725 = 725
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("726")> _
    Item726 = 726
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("727")> _
    Item727 = 727
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("728")> _
    Item728 = 728
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("729")> _
    Item729 = 729
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("730")> _
    Item730 = 730
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("731")> _
    Item731 = 731
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("732")> _
    Item732 = 732
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("733")> _
    Item733 = 733
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("734")> _
    Item734 = 734
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("735")> _
    Item735 = 735
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("736")> _
    Item736 = 736
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("737")> _
    Item737 = 737
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("738")> _
    Item738 = 738
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("739")> _
    Item739 = 739
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("740")> _
    Item740 = 740
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("741")> _
    Item741 = 741
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("742")> _
    Item742 = 742
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("743")> _
    Item743 = 743
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("744")> _
    Item744 = 744
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("745")> _
    Item745 = 745
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("746")> _
    Item746 = 746
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("747")> _
    Item747 = 747
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("748")> _
    Item748 = 748
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("749")> _
    Item749 = 749
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("750")> _
    Item750 = 750
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("751")> _
    Item751 = 751
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("752")> _
    Item752 = 752
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("753")> _
    Item753 = 753
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("754")> _
    Item754 = 754
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("755")> _
    Item755 = 755
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("756")> _
    Item756 = 756
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("757")> _
    Item757 = 757
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("758")> _
    Item758 = 758
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("759")> _
    Item759 = 759
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("760")> _
    Item760 = 760
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("761")> _
    Item761 = 761
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("762")> _
    Item762 = 762
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("763")> _
    Item763 = 763
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("764")> _
    Item764 = 764
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("765")> _
    Item765 = 765
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("766")> _
    Item766 = 766
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("767")> _
    Item767 = 767
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("768")> _
    Item768 = 768
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("769")> _
    Item769 = 769
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("770")> _
    Item770 = 770
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("771")> _
    Item771 = 771
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("772")> _
    Item772 = 772
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("773")> _
    Item773 = 773
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("774")> _
    Item774 = 774
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("775")> _
    Item775 = 775
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("776")> _
    Item776 = 776
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("777")> _
    Item777 = 777
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("778")> _
    Item778 = 778
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("779")> _
    Item779 = 779
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("780")> _
    Item780 = 780
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("781")> _
    Item781 = 781
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("782")> _
    Item782 = 782
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("783")> _
    Item783 = 783
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("784")> _
    Item784 = 784
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("785")> _
    Item785 = 785
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("786")> _
    Item786 = 786
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("787")> _
    Item787 = 787
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("788")> _
    Item788 = 788
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("789")> _
    Item789 = 789
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("790")> _
    Item790 = 790
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("791")> _
    Item791 = 791
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("792")> _
    Item792 = 792
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("793")> _
    Item793 = 793
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("794")> _
    Item794 = 794
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("795")> _
    Item795 = 795
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("796")> _
    Item796 = 796
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("797")> _
    Item797 = 797
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("798")> _
    Item798 = 798
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("799")> _
    Item799 = 799
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("810")> _
    Item810 = 810
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("811")> _
    Item811 = 811
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("812")> _
    Item812 = 812
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("813")> _
    Item813 = 813
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("814")> _
    Item814 = 814
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("815")> _
    Item815 = 815
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("816")> _
    Item816 = 816
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("817")> _
    Item817 = 817
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("818")> _
    Item818 = 818
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("819")> _
    Item819 = 819
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("820")> _
    Item820 = 820
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("821")> _
    Item821 = 821
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("822")> _
    Item822 = 822
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("823")> _
    Item823 = 823
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("824")> _
    Item824 = 824
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("825")> _
    Item825 = 825
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("826")> _
    Item826 = 826
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("827")> _
    Item827 = 827
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("828")> _
    Item828 = 828
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("829")> _
    Item829 = 829
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("830")> _
    Item830 = 830
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("833")> _
    Item833 = 833
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("840")> _
    Item840 = 840
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("841")> _
    Item841 = 841
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("850")> _
    Item850 = 850
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("851")> _
    Item851 = 851
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("852")> _
    Item852 = 852
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("853")> _
    Item853 = 853
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("855")> _
    Item855 = 855
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("856")> _
    Item856 = 856
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("860")> _
    Item860 = 860
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("861")> _
    Item861 = 861
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("862")> _
    Item862 = 862
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("863")> _
    Item863 = 863
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("864")> _
    Item864 = 864
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("865")> _
    Item865 = 865
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("870")> _
    Item870 = 870
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("875")> _
    Item875 = 875
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("876")> _
    Item876 = 876
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("877")> _
    Item877 = 877
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("890")> _
    Item890 = 890
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("895")> _
    Item895 = 895
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("896")> _
    Item896 = 896
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("901")> _
    Item901 = 901
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("910")> _
    Item910 = 910
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("911")> _
    Item911 = 911
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("913")> _
    Item913 = 913
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("914")> _
    Item914 = 914
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("915")> _
    Item915 = 915
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("916")> _
    Item916 = 916
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("917")> _
    Item917 = 917
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("925")> _
    Item925 = 925
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("926")> _
    Item926 = 926
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("927")> _
    Item927 = 927
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("929")> _
    Item929 = 929
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("930")> _
    Item930 = 930
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("931")> _
    Item931 = 931
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("932")> _
    Item932 = 932
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("933")> _
    Item933 = 933
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("934")> _
    Item934 = 934
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("935")> _
    Item935 = 935
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("936")> _
    Item936 = 936
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("937")> _
    Item937 = 937
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("938")> _
    Item938 = 938
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("940")> _
    Item940 = 940
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("941")> _
    Item941 = 941
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("950")> _
    Item950 = 950
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("951")> _
    Item951 = 951
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("952")> _
    Item952 = 952
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("953")> _
    Item953 = 953
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("954")> _
    Item954 = 954
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("955")> _
    Item955 = 955
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("960")> _
    Item960 = 960
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("961")> _
    Item961 = 961
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("962")> _
    Item962 = 962
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("963")> _
    Item963 = 963
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("964")> _
    Item964 = 964
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("965")> _
    Item965 = 965
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("966")> _
    Item966 = 966
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("970")> _
    Item970 = 970
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("971")> _
    Item971 = 971
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("972")> _
    Item972 = 972
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("974")> _
    Item974 = 974
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("975")> _
    Item975 = 975
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("976")> _
    Item976 = 976
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("977")> _
    Item977 = 977
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("978")> _
    Item978 = 978
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("979")> _
    Item979 = 979
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("990")> _
    Item990 = 990
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("991")> _
    Item991 = 991
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("995")> _
    Item995 = 995
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("996")> _
    Item996 = 996
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("998")> _
    Item998 = 998
End Enum
End Namespace

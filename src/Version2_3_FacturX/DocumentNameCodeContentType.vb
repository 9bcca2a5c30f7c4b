Option Strict On
Option Explicit On


Namespace Version2_3_FacturX

    ''' <summary>
    '''Document name code
    '''Type of sender's document name code
    '''Dokumentenart
    '''Code zur Bezeichnung der Art des Advice </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:codelist:standard:UNECE:DocumentNameCode:D22A")>
    Public Enum DocumentNameCodeContentType

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("1")>
        Item1 = 1

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("2")>
        Item2 = 2

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("3")>
        Item3 = 3

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("4")>
        Item4 = 4

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("5")>
        Item5 = 5

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("6")>
        Item6 = 6

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("7")>
        Item7 = 7

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("8")>
        Item8 = 8

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("9")>
        Item9 = 9

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("10")>
        Item10 = 10

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("11")>
        Item11 = 11

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("12")>
        Item12 = 12

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("13")>
        Item13 = 13

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("14")>
        Item14 = 14

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("15")>
        Item15 = 15

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("16")>
        Item16 = 16

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("17")>
        Item17 = 17

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("18")>
        Item18 = 18

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("19")>
        Item19 = 19

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("20")>
        Item20 = 20

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("21")>
        Item21 = 21

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("22")>
        Item22 = 22

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("23")>
        Item23 = 23

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("24")>
        Item24 = 24

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("25")>
        Item25 = 25

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("26")>
        Item26 = 26

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("27")>
        Item27 = 27

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("28")>
        Item28 = 28

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("29")>
        Item29 = 29

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("30")>
        Item30 = 30

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("31")>
        Item31 = 31

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("32")>
        Item32 = 32

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("33")>
        Item33 = 33

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("34")>
        Item34 = 34

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("35")>
        Item35 = 35

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("36")>
        Item36 = 36

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("37")>
        Item37 = 37

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("38")>
        Item38 = 38

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("39")>
        Item39 = 39

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("40")>
        Item40 = 40

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("41")>
        Item41 = 41

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("42")>
        Item42 = 42

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("43")>
        Item43 = 43

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("44")>
        Item44 = 44

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("45")>
        Item45 = 45

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("46")>
        Item46 = 46

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("47")>
        Item47 = 47

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("48")>
        Item48 = 48

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("49")>
        Item49 = 49

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("50")>
        Item50 = 50

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("51")>
        Item51 = 51

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("52")>
        Item52 = 52

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("53")>
        Item53 = 53

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("54")>
        Item54 = 54

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("55")>
        Item55 = 55

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("56")>
        Item56 = 56

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("57")>
        Item57 = 57

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("58")>
        Item58 = 58

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("59")>
        Item59 = 59

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("60")>
        Item60 = 60

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("61")>
        Item61 = 61

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("62")>
        Item62 = 62

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("63")>
        Item63 = 63

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("64")>
        Item64 = 64

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("65")>
        Item65 = 65

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("66")>
        Item66 = 66

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("67")>
        Item67 = 67

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("68")>
        Item68 = 68

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("69")>
        Item69 = 69

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("70")>
        Item70 = 70

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("71")>
        Item71 = 71

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("72")>
        Item72 = 72

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("73")>
        Item73 = 73

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("74")>
        Item74 = 74

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("75")>
        Item75 = 75

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("76")>
        Item76 = 76

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("77")>
        Item77 = 77

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("78")>
        Item78 = 78

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("79")>
        Item79 = 79

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("80")>
        Item80 = 80

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("81")>
        Item81 = 81

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("82")>
        Item82 = 82

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("83")>
        Item83 = 83

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("84")>
        Item84 = 84

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("85")>
        Item85 = 85

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("86")>
        Item86 = 86

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("87")>
        Item87 = 87

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("88")>
        Item88 = 88

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("89")>
        Item89 = 89

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("90")>
        Item90 = 90

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("91")>
        Item91 = 91

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("92")>
        Item92 = 92

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("93")>
        Item93 = 93

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("94")>
        Item94 = 94

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("95")>
        Item95 = 95

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("96")>
        Item96 = 96

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("97")>
        Item97 = 97

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("98")>
        Item98 = 98

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("99")>
        Item99 = 99

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("100")>
        Item100 = 100

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("101")>
        Item101 = 101

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("102")>
        Item102 = 102

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("103")>
        Item103 = 103

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("104")>
        Item104 = 104

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("105")>
        Item105 = 105

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("106")>
        Item106 = 106

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("107")>
        Item107 = 107

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("108")>
        Item108 = 108

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("109")>
        Item109 = 109

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("110")>
        Item110 = 110

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("111")>
        Item111 = 111

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("112")>
        Item112 = 112

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("113")>
        Item113 = 113

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("114")>
        Item114 = 114

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("115")>
        Item115 = 115

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("116")>
        Item116 = 116

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("117")>
        Item117 = 117

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("118")>
        Item118 = 118

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("119")>
        Item119 = 119

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("120")>
        Item120 = 120

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("121")>
        Item121 = 121

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("122")>
        Item122 = 122

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("123")>
        Item123 = 123

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("124")>
        Item124 = 124

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("125")>
        Item125 = 125

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("126")>
        Item126 = 126

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("127")>
        Item127 = 127

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("128")>
        Item128 = 128

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("129")>
        Item129 = 129

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("130")>
        Item130 = 130

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("131")>
        Item131 = 131

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("132")>
        Item132 = 132

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("133")>
        Item133 = 133

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("134")>
        Item134 = 134

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("135")>
        Item135 = 135

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("136")>
        Item136 = 136

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("137")>
        Item137 = 137

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("138")>
        Item138 = 138

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("139")>
        Item139 = 139

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("140")>
        Item140 = 140

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("141")>
        Item141 = 141

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("142")>
        Item142 = 142

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("143")>
        Item143 = 143

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("144")>
        Item144 = 144

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("145")>
        Item145 = 145

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("146")>
        Item146 = 146

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("147")>
        Item147 = 147

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("148")>
        Item148 = 148

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("149")>
        Item149 = 149

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("150")>
        Item150 = 150

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("151")>
        Item151 = 151

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("152")>
        Item152 = 152

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("153")>
        Item153 = 153

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("154")>
        Item154 = 154

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("155")>
        Item155 = 155

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("156")>
        Item156 = 156

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("157")>
        Item157 = 157

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("158")>
        Item158 = 158

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("159")>
        Item159 = 159

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("160")>
        Item160 = 160

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("161")>
        Item161 = 161

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("162")>
        Item162 = 162

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("163")>
        Item163 = 163

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("164")>
        Item164 = 164

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("165")>
        Item165 = 165

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("166")>
        Item166 = 166

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("167")>
        Item167 = 167

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("168")>
        Item168 = 168

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("169")>
        Item169 = 169

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("170")>
        Item170 = 170

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("171")>
        Item171 = 171

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("172")>
        Item172 = 172

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("173")>
        Item173 = 173

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("174")>
        Item174 = 174

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("175")>
        Item175 = 175

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("176")>
        Item176 = 176

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("177")>
        Item177 = 177

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("178")>
        Item178 = 178

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("179")>
        Item179 = 179

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("180")>
        Item180 = 180

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("181")>
        Item181 = 181

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("182")>
        Item182 = 182

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("183")>
        Item183 = 183

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("184")>
        Item184 = 184

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("185")>
        Item185 = 185

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("186")>
        Item186 = 186

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("187")>
        Item187 = 187

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("188")>
        Item188 = 188

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("189")>
        Item189 = 189

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("190")>
        Item190 = 190

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("191")>
        Item191 = 191

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("192")>
        Item192 = 192

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("193")>
        Item193 = 193

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("194")>
        Item194 = 194

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("195")>
        Item195 = 195

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("196")>
        Item196 = 196

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("197")>
        Item197 = 197

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("198")>
        Item198 = 198

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("199")>
        Item199 = 199

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("200")>
        Item200 = 200

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("201")>
        Item201 = 201

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("202")>
        Item202 = 202

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("203")>
        Item203 = 203

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("204")>
        Item204 = 204

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("205")>
        Item205 = 205

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("206")>
        Item206 = 206

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("207")>
        Item207 = 207

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("208")>
        Item208 = 208

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("209")>
        Item209 = 209

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("210")>
        Item210 = 210

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("211")>
        Item211 = 211

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("212")>
        Item212 = 212

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("213")>
        Item213 = 213

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("214")>
        Item214 = 214

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("215")>
        Item215 = 215

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("216")>
        Item216 = 216

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("217")>
        Item217 = 217

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("218")>
        Item218 = 218

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("219")>
        Item219 = 219

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("220")>
        Item220 = 220

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("221")>
        Item221 = 221

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("222")>
        Item222 = 222

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("223")>
        Item223 = 223

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("224")>
        Item224 = 224

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("225")>
        Item225 = 225

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("226")>
        Item226 = 226

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("227")>
        Item227 = 227

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("228")>
        Item228 = 228

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("229")>
        Item229 = 229

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("230")>
        Item230 = 230

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("231")>
        Item231 = 231

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("232")>
        Item232 = 232

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("233")>
        Item233 = 233

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("234")>
        Item234 = 234

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("235")>
        Item235 = 235

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("236")>
        Item236 = 236

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("237")>
        Item237 = 237

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("238")>
        Item238 = 238

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("239")>
        Item239 = 239

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("240")>
        Item240 = 240

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("241")>
        Item241 = 241

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("242")>
        Item242 = 242

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("243")>
        Item243 = 243

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("244")>
        Item244 = 244

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("245")>
        Item245 = 245

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("246")>
        Item246 = 246

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("247")>
        Item247 = 247

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("248")>
        Item248 = 248

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("249")>
        Item249 = 249

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("250")>
        Item250 = 250

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("251")>
        Item251 = 251

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("252")>
        Item252 = 252

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("253")>
        Item253 = 253

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("254")>
        Item254 = 254

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("255")>
        Item255 = 255

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("256")>
        Item256 = 256

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("257")>
        Item257 = 257

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("258")>
        Item258 = 258

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("259")>
        Item259 = 259

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("260")>
        Item260 = 260

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("261")>
        Item261 = 261

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("262")>
        Item262 = 262

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("263")>
        Item263 = 263

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("264")>
        Item264 = 264

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("265")>
        Item265 = 265

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("266")>
        Item266 = 266

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("267")>
        Item267 = 267

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("268")>
        Item268 = 268

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("269")>
        Item269 = 269

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("270")>
        Item270 = 270

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("271")>
        Item271 = 271

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("272")>
        Item272 = 272

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("273")>
        Item273 = 273

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("274")>
        Item274 = 274

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("275")>
        Item275 = 275

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("276")>
        Item276 = 276

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("277")>
        Item277 = 277

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("278")>
        Item278 = 278

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("279")>
        Item279 = 279

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("280")>
        Item280 = 280

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("281")>
        Item281 = 281

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("282")>
        Item282 = 282

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("283")>
        Item283 = 283

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("284")>
        Item284 = 284

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("285")>
        Item285 = 285

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("286")>
        Item286 = 286

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("287")>
        Item287 = 287

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("288")>
        Item288 = 288

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("289")>
        Item289 = 289

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("290")>
        Item290 = 290

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("291")>
        Item291 = 291

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("292")>
        Item292 = 292

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("293")>
        Item293 = 293

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("294")>
        Item294 = 294

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("295")>
        Item295 = 295

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("296")>
        Item296 = 296

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("297")>
        Item297 = 297

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("298")>
        Item298 = 298

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("299")>
        Item299 = 299

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("300")>
        Item300 = 300

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("301")>
        Item301 = 301

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("302")>
        Item302 = 302

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("303")>
        Item303 = 303

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("304")>
        Item304 = 304

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("305")>
        Item305 = 305

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("306")>
        Item306 = 306

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("307")>
        Item307 = 307

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("308")>
        Item308 = 308

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("309")>
        Item309 = 309

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("310")>
        Item310 = 310

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("311")>
        Item311 = 311

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("312")>
        Item312 = 312

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("313")>
        Item313 = 313

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("314")>
        Item314 = 314

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("315")>
        Item315 = 315

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("316")>
        Item316 = 316

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("317")>
        Item317 = 317

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("318")>
        Item318 = 318

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("319")>
        Item319 = 319

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("320")>
        Item320 = 320

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("321")>
        Item321 = 321

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("322")>
        Item322 = 322

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("323")>
        Item323 = 323

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("324")>
        Item324 = 324

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("325")>
        Item325 = 325

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("326")>
        Item326 = 326

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("327")>
        Item327 = 327

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("328")>
        Item328 = 328

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("329")>
        Item329 = 329

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("330")>
        Item330 = 330

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("331")>
        Item331 = 331

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("332")>
        Item332 = 332

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("333")>
        Item333 = 333

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("334")>
        Item334 = 334

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("335")>
        Item335 = 335

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("336")>
        Item336 = 336

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("337")>
        Item337 = 337

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("338")>
        Item338 = 338

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("339")>
        Item339 = 339

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("340")>
        Item340 = 340

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("341")>
        Item341 = 341

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("342")>
        Item342 = 342

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("343")>
        Item343 = 343

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("344")>
        Item344 = 344

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("345")>
        Item345 = 345

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("346")>
        Item346 = 346

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("347")>
        Item347 = 347

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("348")>
        Item348 = 348

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("349")>
        Item349 = 349

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("350")>
        Item350 = 350

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("351")>
        Item351 = 351

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("352")>
        Item352 = 352

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("353")>
        Item353 = 353

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("354")>
        Item354 = 354

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("355")>
        Item355 = 355

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("356")>
        Item356 = 356

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("357")>
        Item357 = 357

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("358")>
        Item358 = 358

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("359")>
        Item359 = 359

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("360")>
        Item360 = 360

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("361")>
        Item361 = 361

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("362")>
        Item362 = 362

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("363")>
        Item363 = 363

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("364")>
        Item364 = 364

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("365")>
        Item365 = 365

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("366")>
        Item366 = 366

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("367")>
        Item367 = 367

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("368")>
        Item368 = 368

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("369")>
        Item369 = 369

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("370")>
        Item370 = 370

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("371")>
        Item371 = 371

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("372")>
        Item372 = 372

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("373")>
        Item373 = 373

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("374")>
        Item374 = 374

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("375")>
        Item375 = 375

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("376")>
        Item376 = 376

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("377")>
        Item377 = 377

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("378")>
        Item378 = 378

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("379")>
        Item379 = 379

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("380")>
        Item380 = 380

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("381")>
        Item381 = 381

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("382")>
        Item382 = 382

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("383")>
        Item383 = 383

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("384")>
        Item384 = 384

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("385")>
        Item385 = 385

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("386")>
        Item386 = 386

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("387")>
        Item387 = 387

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("388")>
        Item388 = 388

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("389")>
        Item389 = 389

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("390")>
        Item390 = 390

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("391")>
        Item391 = 391

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("392")>
        Item392 = 392

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("393")>
        Item393 = 393

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("394")>
        Item394 = 394

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("395")>
        Item395 = 395

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("396")>
        Item396 = 396

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("397")>
        Item397 = 397

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("398")>
        Item398 = 398

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("399")>
        Item399 = 399

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("400")>
        Item400 = 400

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("401")>
        Item401 = 401

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("402")>
        Item402 = 402

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("403")>
        Item403 = 403

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("404")>
        Item404 = 404

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("405")>
        Item405 = 405

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("406")>
        Item406 = 406

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("407")>
        Item407 = 407

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("408")>
        Item408 = 408

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("409")>
        Item409 = 409

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("410")>
        Item410 = 410

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("411")>
        Item411 = 411

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("412")>
        Item412 = 412

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("413")>
        Item413 = 413

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("414")>
        Item414 = 414

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("415")>
        Item415 = 415

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("416")>
        Item416 = 416

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("417")>
        Item417 = 417

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("418")>
        Item418 = 418

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("419")>
        Item419 = 419

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("420")>
        Item420 = 420

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("421")>
        Item421 = 421

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("422")>
        Item422 = 422

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("423")>
        Item423 = 423

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("424")>
        Item424 = 424

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("425")>
        Item425 = 425

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("426")>
        Item426 = 426

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("427")>
        Item427 = 427

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("428")>
        Item428 = 428

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("429")>
        Item429 = 429

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("430")>
        Item430 = 430

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("431")>
        Item431 = 431

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("432")>
        Item432 = 432

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("433")>
        Item433 = 433

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("434")>
        Item434 = 434

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("435")>
        Item435 = 435

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("436")>
        Item436 = 436

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("437")>
        Item437 = 437

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("438")>
        Item438 = 438

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("439")>
        Item439 = 439

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("440")>
        Item440 = 440

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("441")>
        Item441 = 441

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("442")>
        Item442 = 442

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("443")>
        Item443 = 443

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("444")>
        Item444 = 444

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("445")>
        Item445 = 445

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("446")>
        Item446 = 446

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("447")>
        Item447 = 447

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("448")>
        Item448 = 448

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("449")>
        Item449 = 449

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("450")>
        Item450 = 450

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("451")>
        Item451 = 451

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("452")>
        Item452 = 452

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("453")>
        Item453 = 453

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("454")>
        Item454 = 454

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("455")>
        Item455 = 455

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("456")>
        Item456 = 456

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("457")>
        Item457 = 457

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("458")>
        Item458 = 458

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("459")>
        Item459 = 459

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("460")>
        Item460 = 460

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("461")>
        Item461 = 461

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("462")>
        Item462 = 462

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("463")>
        Item463 = 463

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("464")>
        Item464 = 464

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("465")>
        Item465 = 465

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("466")>
        Item466 = 466

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("467")>
        Item467 = 467

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("468")>
        Item468 = 468

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("469")>
        Item469 = 469

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("470")>
        Item470 = 470

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("481")>
        Item481 = 481

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("482")>
        Item482 = 482

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("483")>
        Item483 = 483

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("484")>
        Item484 = 484

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("485")>
        Item485 = 485

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("486")>
        Item486 = 486

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("487")>
        Item487 = 487

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("488")>
        Item488 = 488

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("489")>
        Item489 = 489

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("490")>
        Item490 = 490

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("491")>
        Item491 = 491

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("493")>
        Item493 = 493

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("494")>
        Item494 = 494

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("495")>
        Item495 = 495

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("496")>
        Item496 = 496

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("497")>
        Item497 = 497

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("498")>
        Item498 = 498

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("499")>
        Item499 = 499

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("520")>
        Item520 = 520

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("521")>
        Item521 = 521

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("522")>
        Item522 = 522

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("523")>
        Item523 = 523

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("524")>
        Item524 = 524

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("525")>
        Item525 = 525

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("526")>
        Item526 = 526

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("527")>
        Item527 = 527

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("528")>
        Item528 = 528

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("529")>
        Item529 = 529

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("530")>
        Item530 = 530

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("531")>
        Item531 = 531

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("532")>
        Item532 = 532

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("533")>
        Item533 = 533

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("534")>
        Item534 = 534

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("535")>
        Item535 = 535

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("536")>
        Item536 = 536

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("537")>
        Item537 = 537

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("538")>
        Item538 = 538

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("539")>
        Item539 = 539

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("550")>
        Item550 = 550

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("551")>
        Item551 = 551

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("552")>
        Item552 = 552

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("553")>
        Item553 = 553

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("554")>
        Item554 = 554

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("575")>
        Item575 = 575

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("576")>
        Item576 = 576

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("577")>
        Item577 = 577

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("578")>
        Item578 = 578

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("579")>
        Item579 = 579

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("580")>
        Item580 = 580

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("581")>
        Item581 = 581

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("582")>
        Item582 = 582

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("583")>
        Item583 = 583

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("584")>
        Item584 = 584

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("585")>
        Item585 = 585

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("586")>
        Item586 = 586

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("587")>
        Item587 = 587

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("588")>
        Item588 = 588

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("589")>
        Item589 = 589

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("610")>
        Item610 = 610

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("621")>
        Item621 = 621

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("622")>
        Item622 = 622

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("623")>
        Item623 = 623

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("624")>
        Item624 = 624

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("625")>
        Item625 = 625

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("626")>
        Item626 = 626

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("627")>
        Item627 = 627

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("628")>
        Item628 = 628

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("629")>
        Item629 = 629

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("630")>
        Item630 = 630

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("631")>
        Item631 = 631

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("632")>
        Item632 = 632

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("633")>
        Item633 = 633

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("634")>
        Item634 = 634

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("635")>
        Item635 = 635

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("636")>
        Item636 = 636

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("637")>
        Item637 = 637

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("638")>
        Item638 = 638

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("639")>
        Item639 = 639

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("640")>
        Item640 = 640

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("641")>
        Item641 = 641

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("642")>
        Item642 = 642

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("643")>
        Item643 = 643

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("644")>
        Item644 = 644

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("645")>
        Item645 = 645

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("646")>
        Item646 = 646

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("647")>
        Item647 = 647

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("648")>
        Item648 = 648

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("649")>
        Item649 = 649

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("650")>
        Item650 = 650

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("651")>
        Item651 = 651

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("652")>
        Item652 = 652

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("653")>
        Item653 = 653

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("654")>
        Item654 = 654

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("655")>
        Item655 = 655

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("656")>
        Item656 = 656

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("657")>
        Item657 = 657

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("658")>
        Item658 = 658

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("659")>
        Item659 = 659

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("700")>
        Item700 = 700

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("701")>
        Item701 = 701

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("702")>
        Item702 = 702

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("703")>
        Item703 = 703

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("704")>
        Item704 = 704

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("705")>
        Item705 = 705

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("706")>
        Item706 = 706

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("707")>
        Item707 = 707

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("708")>
        Item708 = 708

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("709")>
        Item709 = 709

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("710")>
        Item710 = 710

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("711")>
        Item711 = 711

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("712")>
        Item712 = 712

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("713")>
        Item713 = 713

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("714")>
        Item714 = 714

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("715")>
        Item715 = 715

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("716")>
        Item716 = 716

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("717")>
        Item717 = 717

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("718")>
        Item718 = 718

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("719")>
        Item719 = 719

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("720")>
        Item720 = 720

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("721")>
        Item721 = 721

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("722")>
        Item722 = 722

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("723")>
        Item723 = 723

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("724")>
        Item724 = 724

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("725")>
        Item725 = 725

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("726")>
        Item726 = 726

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("727")>
        Item727 = 727

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("728")>
        Item728 = 728

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("729")>
        Item729 = 729

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("730")>
        Item730 = 730

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("731")>
        Item731 = 731

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("732")>
        Item732 = 732

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("733")>
        Item733 = 733

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("734")>
        Item734 = 734

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("735")>
        Item735 = 735

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("736")>
        Item736 = 736

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("737")>
        Item737 = 737

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("738")>
        Item738 = 738

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("739")>
        Item739 = 739

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("740")>
        Item740 = 740

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("741")>
        Item741 = 741

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("742")>
        Item742 = 742

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("743")>
        Item743 = 743

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("744")>
        Item744 = 744

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("745")>
        Item745 = 745

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("746")>
        Item746 = 746

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("747")>
        Item747 = 747

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("748")>
        Item748 = 748

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("749")>
        Item749 = 749

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("750")>
        Item750 = 750

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("751")>
        Item751 = 751

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("760")>
        Item760 = 760

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("761")>
        Item761 = 761

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("763")>
        Item763 = 763

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("764")>
        Item764 = 764

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("765")>
        Item765 = 765

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("766")>
        Item766 = 766

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("770")>
        Item770 = 770

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("775")>
        Item775 = 775

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("780")>
        Item780 = 780

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("781")>
        Item781 = 781

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("782")>
        Item782 = 782

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("783")>
        Item783 = 783

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("784")>
        Item784 = 784

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("785")>
        Item785 = 785

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("786")>
        Item786 = 786

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("787")>
        Item787 = 787

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("788")>
        Item788 = 788

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("789")>
        Item789 = 789

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("790")>
        Item790 = 790

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("791")>
        Item791 = 791

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("792")>
        Item792 = 792

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("793")>
        Item793 = 793

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("794")>
        Item794 = 794

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("795")>
        Item795 = 795

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("796")>
        Item796 = 796

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("797")>
        Item797 = 797

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("798")>
        Item798 = 798

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("799")>
        Item799 = 799

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("810")>
        Item810 = 810

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("811")>
        Item811 = 811

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("812")>
        Item812 = 812

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("820")>
        Item820 = 820

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("821")>
        Item821 = 821

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("822")>
        Item822 = 822

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("823")>
        Item823 = 823

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("824")>
        Item824 = 824

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("825")>
        Item825 = 825

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("830")>
        Item830 = 830

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("833")>
        Item833 = 833

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("840")>
        Item840 = 840

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("841")>
        Item841 = 841

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("850")>
        Item850 = 850

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("851")>
        Item851 = 851

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("852")>
        Item852 = 852

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("853")>
        Item853 = 853

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("855")>
        Item855 = 855

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("856")>
        Item856 = 856

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("860")>
        Item860 = 860

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("861")>
        Item861 = 861

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("862")>
        Item862 = 862

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("863")>
        Item863 = 863

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("864")>
        Item864 = 864

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("865")>
        Item865 = 865

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("870")>
        Item870 = 870

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("875")>
        Item875 = 875

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("876")>
        Item876 = 876

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("877")>
        Item877 = 877

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("890")>
        Item890 = 890

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("895")>
        Item895 = 895

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("896")>
        Item896 = 896

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("901")>
        Item901 = 901

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("910")>
        Item910 = 910

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("911")>
        Item911 = 911

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("913")>
        Item913 = 913

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("914")>
        Item914 = 914

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("915")>
        Item915 = 915

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("916")>
        Item916 = 916

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("917")>
        Item917 = 917

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("925")>
        Item925 = 925

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("926")>
        Item926 = 926

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("927")>
        Item927 = 927

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("929")>
        Item929 = 929

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("930")>
        Item930 = 930

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("931")>
        Item931 = 931

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("932")>
        Item932 = 932

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("933")>
        Item933 = 933

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("934")>
        Item934 = 934

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("935")>
        Item935 = 935

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("936")>
        Item936 = 936

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("937")>
        Item937 = 937

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("938")>
        Item938 = 938

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("940")>
        Item940 = 940

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("941")>
        Item941 = 941

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("950")>
        Item950 = 950

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("951")>
        Item951 = 951

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("952")>
        Item952 = 952

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("953")>
        Item953 = 953

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("954")>
        Item954 = 954

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("955")>
        Item955 = 955

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("960")>
        Item960 = 960

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("961")>
        Item961 = 961

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("962")>
        Item962 = 962

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("963")>
        Item963 = 963

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("964")>
        Item964 = 964

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("965")>
        Item965 = 965

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("966")>
        Item966 = 966

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("970")>
        Item970 = 970

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("971")>
        Item971 = 971

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("972")>
        Item972 = 972

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("974")>
        Item974 = 974

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("975")>
        Item975 = 975

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("976")>
        Item976 = 976

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("977")>
        Item977 = 977

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("978")>
        Item978 = 978

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("979")>
        Item979 = 979

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("990")>
        Item990 = 990

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("991")>
        Item991 = 991

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("995")>
        Item995 = 995

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("996")>
        Item996 = 996

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("998")>
        Item998 = 998
    End Enum

End Namespace

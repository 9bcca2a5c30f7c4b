Namespace Version2_2_FacturX

    ''' <summary>
    ''' Each member is written to and read from XML only as the text in its XmlEnum attribute. The
    ''' member name and its order in this list play no part in the XML. The text must match the
    ''' incoming value exactly: "380" matches but "0380" does not. When XmlSerializer reads a text
    ''' with no matching attribute, it throws during deserialization, so the whole document fails to
    ''' load rather than just that one field. The integer values only have to match the text for
    ''' code that casts to or from Integer. Keep that true so CInt on a member still gives the same
    ''' number that appears in the XML.
    ''' </summary>
    <Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100"),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute()>
    Public Enum DocumentCodeContentType As Integer

        ''' <summary>
        ''' The XML text is the plain decimal number with no padding. A code written as "01" in an
        ''' incoming document does not match this member and is rejected.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("1")>
        Item1 = 1

        <Xml.Serialization.XmlEnumAttribute("2")>
        Item2 = 2

        <Xml.Serialization.XmlEnumAttribute("3")>
        Item3 = 3

        <Xml.Serialization.XmlEnumAttribute("4")>
        Item4 = 4

        <Xml.Serialization.XmlEnumAttribute("5")>
        Item5 = 5

        ''' <summary>
        ''' Casts between Integer and this type never check membership. CType(6,
        ''' DocumentCodeContentType) lands on Item6 only because every number from 1 to 470 has a
        ''' member. The same cast with a number from one of the gaps further down still compiles and
        ''' runs, but it gives a value that has no XML text.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("6")>
        Item6 = 6

        ''' <summary>
        ''' There is no Flags attribute, yet Or still works on the Integer values. Item1 Or Item2
        ''' gives 3, which is Item3, a different code that is defined. A mistaken combination
        ''' therefore turns into another valid member without any error.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("7")>
        Item7 = 7

        ''' <summary>
        ''' Numbers parsed by hand are looser than XmlSerializer. Integer.Parse("008") gives 8, and
        ''' a cast turns that into Item8. The XML text "008" for the same code does not match "8"
        ''' and is rejected on load.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("8")>
        Item8 = 8

        ''' <summary>
        ''' Item9 is the last member whose text has one character. The text "09" does not match it,
        ''' and neither does "9.0", because the whole string is compared rather than its numeric
        ''' value.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("9")>
        Item9 = 9

        ''' <summary>
        ''' From here on the XML text has two digits. Matching is still whole-string: "10" matches
        ''' this member, and "1" followed by "0" elsewhere plays no part.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("10")>
        Item10 = 10

        ''' <summary>
        ''' Two-digit codes follow the same whole-string rule: "11" matches, while "011" and "11.0"
        ''' count as unknown text and stop the load.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("11")>
        Item11 = 11

        <Xml.Serialization.XmlEnumAttribute("12")>
        Item12 = 12

        <Xml.Serialization.XmlEnumAttribute("13")>
        Item13 = 13

        <Xml.Serialization.XmlEnumAttribute("14")>
        Item14 = 14

        <Xml.Serialization.XmlEnumAttribute("15")>
        Item15 = 15

        <Xml.Serialization.XmlEnumAttribute("16")>
        Item16 = 16

        <Xml.Serialization.XmlEnumAttribute("17")>
        Item17 = 17

        <Xml.Serialization.XmlEnumAttribute("18")>
        Item18 = 18

        <Xml.Serialization.XmlEnumAttribute("19")>
        Item19 = 19

        ''' <summary>
        ''' Numeric order and text order differ. As strings, "100" sorts before "20", but as values
        ''' Item20 is the smaller one. The comparison operators on members use the Integer values,
        ''' so sort by value, not by the XML text, wherever order matters.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("20")>
        Item20 = 20

        <Xml.Serialization.XmlEnumAttribute("21")>
        Item21 = 21

        <Xml.Serialization.XmlEnumAttribute("22")>
        Item22 = 22

        <Xml.Serialization.XmlEnumAttribute("23")>
        Item23 = 23

        <Xml.Serialization.XmlEnumAttribute("24")>
        Item24 = 24

        <Xml.Serialization.XmlEnumAttribute("25")>
        Item25 = 25

        <Xml.Serialization.XmlEnumAttribute("26")>
        Item26 = 26

        <Xml.Serialization.XmlEnumAttribute("27")>
        Item27 = 27

        <Xml.Serialization.XmlEnumAttribute("28")>
        Item28 = 28

        <Xml.Serialization.XmlEnumAttribute("29")>
        Item29 = 29

        <Xml.Serialization.XmlEnumAttribute("30")>
        Item30 = 30

        <Xml.Serialization.XmlEnumAttribute("31")>
        Item31 = 31

        <Xml.Serialization.XmlEnumAttribute("32")>
        Item32 = 32

        <Xml.Serialization.XmlEnumAttribute("33")>
        Item33 = 33

        <Xml.Serialization.XmlEnumAttribute("34")>
        Item34 = 34

        <Xml.Serialization.XmlEnumAttribute("35")>
        Item35 = 35

        <Xml.Serialization.XmlEnumAttribute("36")>
        Item36 = 36

        <Xml.Serialization.XmlEnumAttribute("37")>
        Item37 = 37

        <Xml.Serialization.XmlEnumAttribute("38")>
        Item38 = 38

        <Xml.Serialization.XmlEnumAttribute("39")>
        Item39 = 39

        <Xml.Serialization.XmlEnumAttribute("40")>
        Item40 = 40

        <Xml.Serialization.XmlEnumAttribute("41")>
        Item41 = 41

        <Xml.Serialization.XmlEnumAttribute("42")>
        Item42 = 42

        <Xml.Serialization.XmlEnumAttribute("43")>
        Item43 = 43

        <Xml.Serialization.XmlEnumAttribute("44")>
        Item44 = 44

        <Xml.Serialization.XmlEnumAttribute("45")>
        Item45 = 45

        <Xml.Serialization.XmlEnumAttribute("46")>
        Item46 = 46

        <Xml.Serialization.XmlEnumAttribute("47")>
        Item47 = 47

        <Xml.Serialization.XmlEnumAttribute("48")>
        Item48 = 48

        <Xml.Serialization.XmlEnumAttribute("49")>
        Item49 = 49

        ''' <summary>
        ''' ToString on a member returns its name, so Item50.ToString() is "Item50", not "50". Code
        ''' that needs the XML text can use CInt(value).ToString() instead. That gives the same
        ''' digits as the XmlEnum text only because each value is kept equal to its text.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("50")>
        Item50 = 50

        <Xml.Serialization.XmlEnumAttribute("51")>
        Item51 = 51

        <Xml.Serialization.XmlEnumAttribute("52")>
        Item52 = 52

        <Xml.Serialization.XmlEnumAttribute("53")>
        Item53 = 53

        <Xml.Serialization.XmlEnumAttribute("54")>
        Item54 = 54

        <Xml.Serialization.XmlEnumAttribute("55")>
        Item55 = 55

        <Xml.Serialization.XmlEnumAttribute("56")>
        Item56 = 56

        <Xml.Serialization.XmlEnumAttribute("57")>
        Item57 = 57

        <Xml.Serialization.XmlEnumAttribute("58")>
        Item58 = 58

        <Xml.Serialization.XmlEnumAttribute("59")>
        Item59 = 59

        <Xml.Serialization.XmlEnumAttribute("60")>
        Item60 = 60

        <Xml.Serialization.XmlEnumAttribute("61")>
        Item61 = 61

        <Xml.Serialization.XmlEnumAttribute("62")>
        Item62 = 62

        <Xml.Serialization.XmlEnumAttribute("63")>
        Item63 = 63

        <Xml.Serialization.XmlEnumAttribute("64")>
        Item64 = 64

        <Xml.Serialization.XmlEnumAttribute("65")>
        Item65 = 65

        <Xml.Serialization.XmlEnumAttribute("66")>
        Item66 = 66

        <Xml.Serialization.XmlEnumAttribute("67")>
        Item67 = 67

        <Xml.Serialization.XmlEnumAttribute("68")>
        Item68 = 68

        <Xml.Serialization.XmlEnumAttribute("69")>
        Item69 = 69

        <Xml.Serialization.XmlEnumAttribute("70")>
        Item70 = 70

        <Xml.Serialization.XmlEnumAttribute("71")>
        Item71 = 71

        <Xml.Serialization.XmlEnumAttribute("72")>
        Item72 = 72

        <Xml.Serialization.XmlEnumAttribute("73")>
        Item73 = 73

        <Xml.Serialization.XmlEnumAttribute("74")>
        Item74 = 74

        ''' <summary>
        ''' [Enum].TryParse and [Enum].Parse accept member names such as "Item75" as well as digits.
        ''' Names of that form never appear in the XML, so input matched by name is a different path
        ''' from the one XmlSerializer takes.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("75")>
        Item75 = 75

        <Xml.Serialization.XmlEnumAttribute("76")>
        Item76 = 76

        <Xml.Serialization.XmlEnumAttribute("77")>
        Item77 = 77

        <Xml.Serialization.XmlEnumAttribute("78")>
        Item78 = 78

        <Xml.Serialization.XmlEnumAttribute("79")>
        Item79 = 79

        <Xml.Serialization.XmlEnumAttribute("80")>
        Item80 = 80

        <Xml.Serialization.XmlEnumAttribute("81")>
        Item81 = 81

        <Xml.Serialization.XmlEnumAttribute("82")>
        Item82 = 82

        <Xml.Serialization.XmlEnumAttribute("83")>
        Item83 = 83

        <Xml.Serialization.XmlEnumAttribute("84")>
        Item84 = 84

        <Xml.Serialization.XmlEnumAttribute("85")>
        Item85 = 85

        <Xml.Serialization.XmlEnumAttribute("86")>
        Item86 = 86

        <Xml.Serialization.XmlEnumAttribute("87")>
        Item87 = 87

        <Xml.Serialization.XmlEnumAttribute("88")>
        Item88 = 88

        <Xml.Serialization.XmlEnumAttribute("89")>
        Item89 = 89

        <Xml.Serialization.XmlEnumAttribute("90")>
        Item90 = 90

        <Xml.Serialization.XmlEnumAttribute("91")>
        Item91 = 91

        <Xml.Serialization.XmlEnumAttribute("92")>
        Item92 = 92

        <Xml.Serialization.XmlEnumAttribute("93")>
        Item93 = 93

        <Xml.Serialization.XmlEnumAttribute("94")>
        Item94 = 94

        <Xml.Serialization.XmlEnumAttribute("95")>
        Item95 = 95

        <Xml.Serialization.XmlEnumAttribute("96")>
        Item96 = 96

        <Xml.Serialization.XmlEnumAttribute("97")>
        Item97 = 97

        <Xml.Serialization.XmlEnumAttribute("98")>
        Item98 = 98

        ''' <summary>
        ''' Item99 is the last member whose text has two characters; the text of the next member
        ''' grows to "100". The codes 1 to 99 make 99 members with no gap, so a loop that casts each
        ''' number from 1 to 99 always lands on a defined member.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("99")>
        Item99 = 99

        ''' <summary>
        ''' From here on the XML text has three digits, which is the form used by every remaining
        ''' member up to 998.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("100")>
        Item100 = 100

        ''' <summary>
        ''' From 100 up, every text has exactly three characters. A length check on incoming text
        ''' therefore cannot tell a defined code such as "101" from an undefined one such as "492";
        ''' only the list of members decides.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("101")>
        Item101 = 101

        <Xml.Serialization.XmlEnumAttribute("102")>
        Item102 = 102

        <Xml.Serialization.XmlEnumAttribute("103")>
        Item103 = 103

        <Xml.Serialization.XmlEnumAttribute("104")>
        Item104 = 104

        <Xml.Serialization.XmlEnumAttribute("105")>
        Item105 = 105

        <Xml.Serialization.XmlEnumAttribute("106")>
        Item106 = 106

        <Xml.Serialization.XmlEnumAttribute("107")>
        Item107 = 107

        <Xml.Serialization.XmlEnumAttribute("108")>
        Item108 = 108

        <Xml.Serialization.XmlEnumAttribute("109")>
        Item109 = 109

        <Xml.Serialization.XmlEnumAttribute("110")>
        Item110 = 110

        <Xml.Serialization.XmlEnumAttribute("111")>
        Item111 = 111

        <Xml.Serialization.XmlEnumAttribute("112")>
        Item112 = 112

        <Xml.Serialization.XmlEnumAttribute("113")>
        Item113 = 113

        <Xml.Serialization.XmlEnumAttribute("114")>
        Item114 = 114

        <Xml.Serialization.XmlEnumAttribute("115")>
        Item115 = 115

        <Xml.Serialization.XmlEnumAttribute("116")>
        Item116 = 116

        <Xml.Serialization.XmlEnumAttribute("117")>
        Item117 = 117

        <Xml.Serialization.XmlEnumAttribute("118")>
        Item118 = 118

        <Xml.Serialization.XmlEnumAttribute("119")>
        Item119 = 119

        <Xml.Serialization.XmlEnumAttribute("120")>
        Item120 = 120

        <Xml.Serialization.XmlEnumAttribute("121")>
        Item121 = 121

        <Xml.Serialization.XmlEnumAttribute("122")>
        Item122 = 122

        <Xml.Serialization.XmlEnumAttribute("123")>
        Item123 = 123

        <Xml.Serialization.XmlEnumAttribute("124")>
        Item124 = 124

        <Xml.Serialization.XmlEnumAttribute("125")>
        Item125 = 125

        <Xml.Serialization.XmlEnumAttribute("126")>
        Item126 = 126

        <Xml.Serialization.XmlEnumAttribute("127")>
        Item127 = 127

        ''' <summary>
        ''' Item127 is the largest value that fits in an SByte. With Visual Basic's default integer
        ''' overflow checks, CSByte(Item128) raises an OverflowException.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("128")>
        Item128 = 128

        <Xml.Serialization.XmlEnumAttribute("129")>
        Item129 = 129

        <Xml.Serialization.XmlEnumAttribute("130")>
        Item130 = 130

        <Xml.Serialization.XmlEnumAttribute("131")>
        Item131 = 131

        <Xml.Serialization.XmlEnumAttribute("132")>
        Item132 = 132

        <Xml.Serialization.XmlEnumAttribute("133")>
        Item133 = 133

        <Xml.Serialization.XmlEnumAttribute("134")>
        Item134 = 134

        <Xml.Serialization.XmlEnumAttribute("135")>
        Item135 = 135

        <Xml.Serialization.XmlEnumAttribute("136")>
        Item136 = 136

        <Xml.Serialization.XmlEnumAttribute("137")>
        Item137 = 137

        <Xml.Serialization.XmlEnumAttribute("138")>
        Item138 = 138

        <Xml.Serialization.XmlEnumAttribute("139")>
        Item139 = 139

        <Xml.Serialization.XmlEnumAttribute("140")>
        Item140 = 140

        <Xml.Serialization.XmlEnumAttribute("141")>
        Item141 = 141

        <Xml.Serialization.XmlEnumAttribute("142")>
        Item142 = 142

        <Xml.Serialization.XmlEnumAttribute("143")>
        Item143 = 143

        <Xml.Serialization.XmlEnumAttribute("144")>
        Item144 = 144

        <Xml.Serialization.XmlEnumAttribute("145")>
        Item145 = 145

        <Xml.Serialization.XmlEnumAttribute("146")>
        Item146 = 146

        <Xml.Serialization.XmlEnumAttribute("147")>
        Item147 = 147

        <Xml.Serialization.XmlEnumAttribute("148")>
        Item148 = 148

        <Xml.Serialization.XmlEnumAttribute("149")>
        Item149 = 149

        ''' <summary>
        ''' [Enum].IsDefined(GetType(DocumentCodeContentType), 150) returns True. It is the check
        ''' that matches what XmlSerializer accepts, because each member's text equals its value.
        ''' For a number inside a gap, such as 492, it returns False.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("150")>
        Item150 = 150

        <Xml.Serialization.XmlEnumAttribute("151")>
        Item151 = 151

        <Xml.Serialization.XmlEnumAttribute("152")>
        Item152 = 152

        <Xml.Serialization.XmlEnumAttribute("153")>
        Item153 = 153

        <Xml.Serialization.XmlEnumAttribute("154")>
        Item154 = 154

        <Xml.Serialization.XmlEnumAttribute("155")>
        Item155 = 155

        <Xml.Serialization.XmlEnumAttribute("156")>
        Item156 = 156

        <Xml.Serialization.XmlEnumAttribute("157")>
        Item157 = 157

        <Xml.Serialization.XmlEnumAttribute("158")>
        Item158 = 158

        <Xml.Serialization.XmlEnumAttribute("159")>
        Item159 = 159

        <Xml.Serialization.XmlEnumAttribute("160")>
        Item160 = 160

        <Xml.Serialization.XmlEnumAttribute("161")>
        Item161 = 161

        <Xml.Serialization.XmlEnumAttribute("162")>
        Item162 = 162

        <Xml.Serialization.XmlEnumAttribute("163")>
        Item163 = 163

        <Xml.Serialization.XmlEnumAttribute("164")>
        Item164 = 164

        <Xml.Serialization.XmlEnumAttribute("165")>
        Item165 = 165

        <Xml.Serialization.XmlEnumAttribute("166")>
        Item166 = 166

        <Xml.Serialization.XmlEnumAttribute("167")>
        Item167 = 167

        <Xml.Serialization.XmlEnumAttribute("168")>
        Item168 = 168

        <Xml.Serialization.XmlEnumAttribute("169")>
        Item169 = 169

        <Xml.Serialization.XmlEnumAttribute("170")>
        Item170 = 170

        <Xml.Serialization.XmlEnumAttribute("171")>
        Item171 = 171

        <Xml.Serialization.XmlEnumAttribute("172")>
        Item172 = 172

        <Xml.Serialization.XmlEnumAttribute("173")>
        Item173 = 173

        <Xml.Serialization.XmlEnumAttribute("174")>
        Item174 = 174

        <Xml.Serialization.XmlEnumAttribute("175")>
        Item175 = 175

        <Xml.Serialization.XmlEnumAttribute("176")>
        Item176 = 176

        <Xml.Serialization.XmlEnumAttribute("177")>
        Item177 = 177

        <Xml.Serialization.XmlEnumAttribute("178")>
        Item178 = 178

        <Xml.Serialization.XmlEnumAttribute("179")>
        Item179 = 179

        <Xml.Serialization.XmlEnumAttribute("180")>
        Item180 = 180

        <Xml.Serialization.XmlEnumAttribute("181")>
        Item181 = 181

        <Xml.Serialization.XmlEnumAttribute("182")>
        Item182 = 182

        <Xml.Serialization.XmlEnumAttribute("183")>
        Item183 = 183

        <Xml.Serialization.XmlEnumAttribute("184")>
        Item184 = 184

        <Xml.Serialization.XmlEnumAttribute("185")>
        Item185 = 185

        <Xml.Serialization.XmlEnumAttribute("186")>
        Item186 = 186

        <Xml.Serialization.XmlEnumAttribute("187")>
        Item187 = 187

        <Xml.Serialization.XmlEnumAttribute("188")>
        Item188 = 188

        <Xml.Serialization.XmlEnumAttribute("189")>
        Item189 = 189

        <Xml.Serialization.XmlEnumAttribute("190")>
        Item190 = 190

        <Xml.Serialization.XmlEnumAttribute("191")>
        Item191 = 191

        <Xml.Serialization.XmlEnumAttribute("192")>
        Item192 = 192

        <Xml.Serialization.XmlEnumAttribute("193")>
        Item193 = 193

        <Xml.Serialization.XmlEnumAttribute("194")>
        Item194 = 194

        <Xml.Serialization.XmlEnumAttribute("195")>
        Item195 = 195

        <Xml.Serialization.XmlEnumAttribute("196")>
        Item196 = 196

        <Xml.Serialization.XmlEnumAttribute("197")>
        Item197 = 197

        <Xml.Serialization.XmlEnumAttribute("198")>
        Item198 = 198

        <Xml.Serialization.XmlEnumAttribute("199")>
        Item199 = 199

        ''' <summary>
        ''' Adding or removing a member changes which codes will load. A new member needs an XmlEnum
        ''' text and an Integer value with the same digits, for example text "200" with value 200.
        ''' That keeps the text-equals-value rule true for the whole type.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("200")>
        Item200 = 200

        <Xml.Serialization.XmlEnumAttribute("201")>
        Item201 = 201

        <Xml.Serialization.XmlEnumAttribute("202")>
        Item202 = 202

        <Xml.Serialization.XmlEnumAttribute("203")>
        Item203 = 203

        <Xml.Serialization.XmlEnumAttribute("204")>
        Item204 = 204

        <Xml.Serialization.XmlEnumAttribute("205")>
        Item205 = 205

        <Xml.Serialization.XmlEnumAttribute("206")>
        Item206 = 206

        <Xml.Serialization.XmlEnumAttribute("207")>
        Item207 = 207

        <Xml.Serialization.XmlEnumAttribute("208")>
        Item208 = 208

        <Xml.Serialization.XmlEnumAttribute("209")>
        Item209 = 209

        <Xml.Serialization.XmlEnumAttribute("210")>
        Item210 = 210

        <Xml.Serialization.XmlEnumAttribute("211")>
        Item211 = 211

        <Xml.Serialization.XmlEnumAttribute("212")>
        Item212 = 212

        <Xml.Serialization.XmlEnumAttribute("213")>
        Item213 = 213

        <Xml.Serialization.XmlEnumAttribute("214")>
        Item214 = 214

        <Xml.Serialization.XmlEnumAttribute("215")>
        Item215 = 215

        <Xml.Serialization.XmlEnumAttribute("216")>
        Item216 = 216

        <Xml.Serialization.XmlEnumAttribute("217")>
        Item217 = 217

        <Xml.Serialization.XmlEnumAttribute("218")>
        Item218 = 218

        <Xml.Serialization.XmlEnumAttribute("219")>
        Item219 = 219

        <Xml.Serialization.XmlEnumAttribute("220")>
        Item220 = 220

        <Xml.Serialization.XmlEnumAttribute("221")>
        Item221 = 221

        <Xml.Serialization.XmlEnumAttribute("222")>
        Item222 = 222

        <Xml.Serialization.XmlEnumAttribute("223")>
        Item223 = 223

        <Xml.Serialization.XmlEnumAttribute("224")>
        Item224 = 224

        <Xml.Serialization.XmlEnumAttribute("225")>
        Item225 = 225

        <Xml.Serialization.XmlEnumAttribute("226")>
        Item226 = 226

        <Xml.Serialization.XmlEnumAttribute("227")>
        Item227 = 227

        <Xml.Serialization.XmlEnumAttribute("228")>
        Item228 = 228

        <Xml.Serialization.XmlEnumAttribute("229")>
        Item229 = 229

        <Xml.Serialization.XmlEnumAttribute("230")>
        Item230 = 230

        <Xml.Serialization.XmlEnumAttribute("231")>
        Item231 = 231

        <Xml.Serialization.XmlEnumAttribute("232")>
        Item232 = 232

        <Xml.Serialization.XmlEnumAttribute("233")>
        Item233 = 233

        <Xml.Serialization.XmlEnumAttribute("234")>
        Item234 = 234

        <Xml.Serialization.XmlEnumAttribute("235")>
        Item235 = 235

        <Xml.Serialization.XmlEnumAttribute("236")>
        Item236 = 236

        <Xml.Serialization.XmlEnumAttribute("237")>
        Item237 = 237

        <Xml.Serialization.XmlEnumAttribute("238")>
        Item238 = 238

        <Xml.Serialization.XmlEnumAttribute("239")>
        Item239 = 239

        <Xml.Serialization.XmlEnumAttribute("240")>
        Item240 = 240

        <Xml.Serialization.XmlEnumAttribute("241")>
        Item241 = 241

        <Xml.Serialization.XmlEnumAttribute("242")>
        Item242 = 242

        <Xml.Serialization.XmlEnumAttribute("243")>
        Item243 = 243

        <Xml.Serialization.XmlEnumAttribute("244")>
        Item244 = 244

        <Xml.Serialization.XmlEnumAttribute("245")>
        Item245 = 245

        <Xml.Serialization.XmlEnumAttribute("246")>
        Item246 = 246

        <Xml.Serialization.XmlEnumAttribute("247")>
        Item247 = 247

        <Xml.Serialization.XmlEnumAttribute("248")>
        Item248 = 248

        <Xml.Serialization.XmlEnumAttribute("249")>
        Item249 = 249

        <Xml.Serialization.XmlEnumAttribute("250")>
        Item250 = 250

        <Xml.Serialization.XmlEnumAttribute("251")>
        Item251 = 251

        <Xml.Serialization.XmlEnumAttribute("252")>
        Item252 = 252

        <Xml.Serialization.XmlEnumAttribute("253")>
        Item253 = 253

        <Xml.Serialization.XmlEnumAttribute("254")>
        Item254 = 254

        <Xml.Serialization.XmlEnumAttribute("255")>
        Item255 = 255

        ''' <summary>
        ''' From here on the values no longer fit in a Byte. With the default overflow checks,
        ''' CByte(Item256) raises an OverflowException. The top member is 998, so narrowing these
        ''' values needs at least a 16-bit type.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("256")>
        Item256 = 256

        <Xml.Serialization.XmlEnumAttribute("257")>
        Item257 = 257

        <Xml.Serialization.XmlEnumAttribute("258")>
        Item258 = 258

        <Xml.Serialization.XmlEnumAttribute("259")>
        Item259 = 259

        <Xml.Serialization.XmlEnumAttribute("260")>
        Item260 = 260

        <Xml.Serialization.XmlEnumAttribute("261")>
        Item261 = 261

        <Xml.Serialization.XmlEnumAttribute("262")>
        Item262 = 262

        <Xml.Serialization.XmlEnumAttribute("263")>
        Item263 = 263

        <Xml.Serialization.XmlEnumAttribute("264")>
        Item264 = 264

        <Xml.Serialization.XmlEnumAttribute("265")>
        Item265 = 265

        <Xml.Serialization.XmlEnumAttribute("266")>
        Item266 = 266

        <Xml.Serialization.XmlEnumAttribute("267")>
        Item267 = 267

        <Xml.Serialization.XmlEnumAttribute("268")>
        Item268 = 268

        <Xml.Serialization.XmlEnumAttribute("269")>
        Item269 = 269

        <Xml.Serialization.XmlEnumAttribute("270")>
        Item270 = 270

        <Xml.Serialization.XmlEnumAttribute("271")>
        Item271 = 271

        <Xml.Serialization.XmlEnumAttribute("272")>
        Item272 = 272

        <Xml.Serialization.XmlEnumAttribute("273")>
        Item273 = 273

        <Xml.Serialization.XmlEnumAttribute("274")>
        Item274 = 274

        <Xml.Serialization.XmlEnumAttribute("275")>
        Item275 = 275

        <Xml.Serialization.XmlEnumAttribute("276")>
        Item276 = 276

        <Xml.Serialization.XmlEnumAttribute("277")>
        Item277 = 277

        <Xml.Serialization.XmlEnumAttribute("278")>
        Item278 = 278

        <Xml.Serialization.XmlEnumAttribute("279")>
        Item279 = 279

        <Xml.Serialization.XmlEnumAttribute("280")>
        Item280 = 280

        <Xml.Serialization.XmlEnumAttribute("281")>
        Item281 = 281

        <Xml.Serialization.XmlEnumAttribute("282")>
        Item282 = 282

        <Xml.Serialization.XmlEnumAttribute("283")>
        Item283 = 283

        <Xml.Serialization.XmlEnumAttribute("284")>
        Item284 = 284

        <Xml.Serialization.XmlEnumAttribute("285")>
        Item285 = 285

        <Xml.Serialization.XmlEnumAttribute("286")>
        Item286 = 286

        <Xml.Serialization.XmlEnumAttribute("287")>
        Item287 = 287

        <Xml.Serialization.XmlEnumAttribute("288")>
        Item288 = 288

        <Xml.Serialization.XmlEnumAttribute("289")>
        Item289 = 289

        <Xml.Serialization.XmlEnumAttribute("290")>
        Item290 = 290

        <Xml.Serialization.XmlEnumAttribute("291")>
        Item291 = 291

        <Xml.Serialization.XmlEnumAttribute("292")>
        Item292 = 292

        <Xml.Serialization.XmlEnumAttribute("293")>
        Item293 = 293

        <Xml.Serialization.XmlEnumAttribute("294")>
        Item294 = 294

        <Xml.Serialization.XmlEnumAttribute("295")>
        Item295 = 295

        <Xml.Serialization.XmlEnumAttribute("296")>
        Item296 = 296

        <Xml.Serialization.XmlEnumAttribute("297")>
        Item297 = 297

        <Xml.Serialization.XmlEnumAttribute("298")>
        Item298 = 298

        <Xml.Serialization.XmlEnumAttribute("299")>
        Item299 = 299

        ''' <summary>
        ''' [Enum].Parse on the numeric string "300" returns Item300. The same call with "492" also
        ''' succeeds and returns a value with no member. Unlike XmlSerializer, it does not reject
        ''' numbers in the gaps, so follow it with an IsDefined check.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("300")>
        Item300 = 300

        <Xml.Serialization.XmlEnumAttribute("301")>
        Item301 = 301

        <Xml.Serialization.XmlEnumAttribute("302")>
        Item302 = 302

        <Xml.Serialization.XmlEnumAttribute("303")>
        Item303 = 303

        <Xml.Serialization.XmlEnumAttribute("304")>
        Item304 = 304

        <Xml.Serialization.XmlEnumAttribute("305")>
        Item305 = 305

        <Xml.Serialization.XmlEnumAttribute("306")>
        Item306 = 306

        <Xml.Serialization.XmlEnumAttribute("307")>
        Item307 = 307

        <Xml.Serialization.XmlEnumAttribute("308")>
        Item308 = 308

        <Xml.Serialization.XmlEnumAttribute("309")>
        Item309 = 309

        <Xml.Serialization.XmlEnumAttribute("310")>
        Item310 = 310

        <Xml.Serialization.XmlEnumAttribute("311")>
        Item311 = 311

        <Xml.Serialization.XmlEnumAttribute("312")>
        Item312 = 312

        <Xml.Serialization.XmlEnumAttribute("313")>
        Item313 = 313

        <Xml.Serialization.XmlEnumAttribute("314")>
        Item314 = 314

        <Xml.Serialization.XmlEnumAttribute("315")>
        Item315 = 315

        <Xml.Serialization.XmlEnumAttribute("316")>
        Item316 = 316

        <Xml.Serialization.XmlEnumAttribute("317")>
        Item317 = 317

        <Xml.Serialization.XmlEnumAttribute("318")>
        Item318 = 318

        <Xml.Serialization.XmlEnumAttribute("319")>
        Item319 = 319

        <Xml.Serialization.XmlEnumAttribute("320")>
        Item320 = 320

        <Xml.Serialization.XmlEnumAttribute("321")>
        Item321 = 321

        <Xml.Serialization.XmlEnumAttribute("322")>
        Item322 = 322

        <Xml.Serialization.XmlEnumAttribute("323")>
        Item323 = 323

        <Xml.Serialization.XmlEnumAttribute("324")>
        Item324 = 324

        <Xml.Serialization.XmlEnumAttribute("325")>
        Item325 = 325

        <Xml.Serialization.XmlEnumAttribute("326")>
        Item326 = 326

        <Xml.Serialization.XmlEnumAttribute("327")>
        Item327 = 327

        <Xml.Serialization.XmlEnumAttribute("328")>
        Item328 = 328

        <Xml.Serialization.XmlEnumAttribute("329")>
        Item329 = 329

        <Xml.Serialization.XmlEnumAttribute("330")>
        Item330 = 330

        <Xml.Serialization.XmlEnumAttribute("331")>
        Item331 = 331

        <Xml.Serialization.XmlEnumAttribute("332")>
        Item332 = 332

        <Xml.Serialization.XmlEnumAttribute("333")>
        Item333 = 333

        <Xml.Serialization.XmlEnumAttribute("334")>
        Item334 = 334

        <Xml.Serialization.XmlEnumAttribute("335")>
        Item335 = 335

        <Xml.Serialization.XmlEnumAttribute("336")>
        Item336 = 336

        <Xml.Serialization.XmlEnumAttribute("337")>
        Item337 = 337

        <Xml.Serialization.XmlEnumAttribute("338")>
        Item338 = 338

        <Xml.Serialization.XmlEnumAttribute("339")>
        Item339 = 339

        ''' <summary>
        ''' [Enum].GetName(GetType(DocumentCodeContentType), 340) returns "Item340". For a number in
        ''' a gap, such as 492, it returns Nothing, which gives another way to spot an undefined
        ''' value.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("340")>
        Item340 = 340

        <Xml.Serialization.XmlEnumAttribute("341")>
        Item341 = 341

        <Xml.Serialization.XmlEnumAttribute("342")>
        Item342 = 342

        <Xml.Serialization.XmlEnumAttribute("343")>
        Item343 = 343

        <Xml.Serialization.XmlEnumAttribute("344")>
        Item344 = 344

        <Xml.Serialization.XmlEnumAttribute("345")>
        Item345 = 345

        <Xml.Serialization.XmlEnumAttribute("346")>
        Item346 = 346

        <Xml.Serialization.XmlEnumAttribute("347")>
        Item347 = 347

        <Xml.Serialization.XmlEnumAttribute("348")>
        Item348 = 348

        <Xml.Serialization.XmlEnumAttribute("349")>
        Item349 = 349

        <Xml.Serialization.XmlEnumAttribute("350")>
        Item350 = 350

        <Xml.Serialization.XmlEnumAttribute("351")>
        Item351 = 351

        <Xml.Serialization.XmlEnumAttribute("352")>
        Item352 = 352

        <Xml.Serialization.XmlEnumAttribute("353")>
        Item353 = 353

        <Xml.Serialization.XmlEnumAttribute("354")>
        Item354 = 354

        <Xml.Serialization.XmlEnumAttribute("355")>
        Item355 = 355

        <Xml.Serialization.XmlEnumAttribute("356")>
        Item356 = 356

        <Xml.Serialization.XmlEnumAttribute("357")>
        Item357 = 357

        <Xml.Serialization.XmlEnumAttribute("358")>
        Item358 = 358

        <Xml.Serialization.XmlEnumAttribute("359")>
        Item359 = 359

        <Xml.Serialization.XmlEnumAttribute("360")>
        Item360 = 360

        <Xml.Serialization.XmlEnumAttribute("361")>
        Item361 = 361

        <Xml.Serialization.XmlEnumAttribute("362")>
        Item362 = 362

        <Xml.Serialization.XmlEnumAttribute("363")>
        Item363 = 363

        <Xml.Serialization.XmlEnumAttribute("364")>
        Item364 = 364

        <Xml.Serialization.XmlEnumAttribute("365")>
        Item365 = 365

        <Xml.Serialization.XmlEnumAttribute("366")>
        Item366 = 366

        <Xml.Serialization.XmlEnumAttribute("367")>
        Item367 = 367

        <Xml.Serialization.XmlEnumAttribute("368")>
        Item368 = 368

        <Xml.Serialization.XmlEnumAttribute("369")>
        Item369 = 369

        <Xml.Serialization.XmlEnumAttribute("370")>
        Item370 = 370

        <Xml.Serialization.XmlEnumAttribute("371")>
        Item371 = 371

        <Xml.Serialization.XmlEnumAttribute("372")>
        Item372 = 372

        <Xml.Serialization.XmlEnumAttribute("373")>
        Item373 = 373

        <Xml.Serialization.XmlEnumAttribute("374")>
        Item374 = 374

        <Xml.Serialization.XmlEnumAttribute("375")>
        Item375 = 375

        <Xml.Serialization.XmlEnumAttribute("376")>
        Item376 = 376

        <Xml.Serialization.XmlEnumAttribute("377")>
        Item377 = 377

        <Xml.Serialization.XmlEnumAttribute("378")>
        Item378 = 378

        <Xml.Serialization.XmlEnumAttribute("379")>
        Item379 = 379

        ''' <summary>
        ''' Reading the XML text "380" gives Item380, and CInt(Item380) is 380. Writing the member
        ''' back produces "380" again, so a round trip leaves the text unchanged as long as the
        ''' value is one of the members.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("380")>
        Item380 = 380

        <Xml.Serialization.XmlEnumAttribute("381")>
        Item381 = 381

        <Xml.Serialization.XmlEnumAttribute("382")>
        Item382 = 382

        <Xml.Serialization.XmlEnumAttribute("383")>
        Item383 = 383

        <Xml.Serialization.XmlEnumAttribute("384")>
        Item384 = 384

        <Xml.Serialization.XmlEnumAttribute("385")>
        Item385 = 385

        <Xml.Serialization.XmlEnumAttribute("386")>
        Item386 = 386

        <Xml.Serialization.XmlEnumAttribute("387")>
        Item387 = 387

        <Xml.Serialization.XmlEnumAttribute("388")>
        Item388 = 388

        <Xml.Serialization.XmlEnumAttribute("389")>
        Item389 = 389

        <Xml.Serialization.XmlEnumAttribute("390")>
        Item390 = 390

        <Xml.Serialization.XmlEnumAttribute("391")>
        Item391 = 391

        <Xml.Serialization.XmlEnumAttribute("392")>
        Item392 = 392

        <Xml.Serialization.XmlEnumAttribute("393")>
        Item393 = 393

        <Xml.Serialization.XmlEnumAttribute("394")>
        Item394 = 394

        <Xml.Serialization.XmlEnumAttribute("395")>
        Item395 = 395

        <Xml.Serialization.XmlEnumAttribute("396")>
        Item396 = 396

        <Xml.Serialization.XmlEnumAttribute("397")>
        Item397 = 397

        <Xml.Serialization.XmlEnumAttribute("398")>
        Item398 = 398

        <Xml.Serialization.XmlEnumAttribute("399")>
        Item399 = 399

        ''' <summary>
        ''' A Select Case over this type gets no compiler warning for members it leaves out, and
        ''' this low range alone holds 470 of them. A Case Else branch is the only place that
        ''' catches both unlisted members and cast values that have no member.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("400")>
        Item400 = 400

        <Xml.Serialization.XmlEnumAttribute("401")>
        Item401 = 401

        <Xml.Serialization.XmlEnumAttribute("402")>
        Item402 = 402

        <Xml.Serialization.XmlEnumAttribute("403")>
        Item403 = 403

        <Xml.Serialization.XmlEnumAttribute("404")>
        Item404 = 404

        <Xml.Serialization.XmlEnumAttribute("405")>
        Item405 = 405

        <Xml.Serialization.XmlEnumAttribute("406")>
        Item406 = 406

        <Xml.Serialization.XmlEnumAttribute("407")>
        Item407 = 407

        <Xml.Serialization.XmlEnumAttribute("408")>
        Item408 = 408

        <Xml.Serialization.XmlEnumAttribute("409")>
        Item409 = 409

        <Xml.Serialization.XmlEnumAttribute("410")>
        Item410 = 410

        <Xml.Serialization.XmlEnumAttribute("411")>
        Item411 = 411

        <Xml.Serialization.XmlEnumAttribute("412")>
        Item412 = 412

        <Xml.Serialization.XmlEnumAttribute("413")>
        Item413 = 413

        <Xml.Serialization.XmlEnumAttribute("414")>
        Item414 = 414

        <Xml.Serialization.XmlEnumAttribute("415")>
        Item415 = 415

        <Xml.Serialization.XmlEnumAttribute("416")>
        Item416 = 416

        <Xml.Serialization.XmlEnumAttribute("417")>
        Item417 = 417

        <Xml.Serialization.XmlEnumAttribute("418")>
        Item418 = 418

        <Xml.Serialization.XmlEnumAttribute("419")>
        Item419 = 419

        ''' <summary>
        ''' ToString on a value with no member returns its digits rather than a name. CType(492,
        ''' DocumentCodeContentType).ToString() gives "492", so a text that looks numeric is no
        ''' proof that the value is defined.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("420")>
        Item420 = 420

        <Xml.Serialization.XmlEnumAttribute("421")>
        Item421 = 421

        <Xml.Serialization.XmlEnumAttribute("422")>
        Item422 = 422

        <Xml.Serialization.XmlEnumAttribute("423")>
        Item423 = 423

        <Xml.Serialization.XmlEnumAttribute("424")>
        Item424 = 424

        <Xml.Serialization.XmlEnumAttribute("425")>
        Item425 = 425

        <Xml.Serialization.XmlEnumAttribute("426")>
        Item426 = 426

        <Xml.Serialization.XmlEnumAttribute("427")>
        Item427 = 427

        <Xml.Serialization.XmlEnumAttribute("428")>
        Item428 = 428

        <Xml.Serialization.XmlEnumAttribute("429")>
        Item429 = 429

        <Xml.Serialization.XmlEnumAttribute("430")>
        Item430 = 430

        <Xml.Serialization.XmlEnumAttribute("431")>
        Item431 = 431

        <Xml.Serialization.XmlEnumAttribute("432")>
        Item432 = 432

        <Xml.Serialization.XmlEnumAttribute("433")>
        Item433 = 433

        <Xml.Serialization.XmlEnumAttribute("434")>
        Item434 = 434

        <Xml.Serialization.XmlEnumAttribute("435")>
        Item435 = 435

        <Xml.Serialization.XmlEnumAttribute("436")>
        Item436 = 436

        <Xml.Serialization.XmlEnumAttribute("437")>
        Item437 = 437

        <Xml.Serialization.XmlEnumAttribute("438")>
        Item438 = 438

        <Xml.Serialization.XmlEnumAttribute("439")>
        Item439 = 439

        <Xml.Serialization.XmlEnumAttribute("440")>
        Item440 = 440

        <Xml.Serialization.XmlEnumAttribute("441")>
        Item441 = 441

        <Xml.Serialization.XmlEnumAttribute("442")>
        Item442 = 442

        <Xml.Serialization.XmlEnumAttribute("443")>
        Item443 = 443

        <Xml.Serialization.XmlEnumAttribute("444")>
        Item444 = 444

        <Xml.Serialization.XmlEnumAttribute("445")>
        Item445 = 445

        <Xml.Serialization.XmlEnumAttribute("446")>
        Item446 = 446

        <Xml.Serialization.XmlEnumAttribute("447")>
        Item447 = 447

        <Xml.Serialization.XmlEnumAttribute("448")>
        Item448 = 448

        <Xml.Serialization.XmlEnumAttribute("449")>
        Item449 = 449

        <Xml.Serialization.XmlEnumAttribute("450")>
        Item450 = 450

        <Xml.Serialization.XmlEnumAttribute("451")>
        Item451 = 451

        <Xml.Serialization.XmlEnumAttribute("452")>
        Item452 = 452

        <Xml.Serialization.XmlEnumAttribute("453")>
        Item453 = 453

        <Xml.Serialization.XmlEnumAttribute("454")>
        Item454 = 454

        <Xml.Serialization.XmlEnumAttribute("455")>
        Item455 = 455

        <Xml.Serialization.XmlEnumAttribute("456")>
        Item456 = 456

        <Xml.Serialization.XmlEnumAttribute("457")>
        Item457 = 457

        <Xml.Serialization.XmlEnumAttribute("458")>
        Item458 = 458

        <Xml.Serialization.XmlEnumAttribute("459")>
        Item459 = 459

        <Xml.Serialization.XmlEnumAttribute("460")>
        Item460 = 460

        <Xml.Serialization.XmlEnumAttribute("461")>
        Item461 = 461

        <Xml.Serialization.XmlEnumAttribute("462")>
        Item462 = 462

        <Xml.Serialization.XmlEnumAttribute("463")>
        Item463 = 463

        <Xml.Serialization.XmlEnumAttribute("464")>
        Item464 = 464

        <Xml.Serialization.XmlEnumAttribute("465")>
        Item465 = 465

        <Xml.Serialization.XmlEnumAttribute("466")>
        Item466 = 466

        <Xml.Serialization.XmlEnumAttribute("467")>
        Item467 = 467

        <Xml.Serialization.XmlEnumAttribute("468")>
        Item468 = 468

        ''' <summary>
        ''' Item469 and the member after it close the run that starts at 1. Item470 + 1 gives 471,
        ''' which has no member; the next defined value is 481.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("469")>
        Item469 = 469

        ''' <summary>
        ''' This member ends the one contiguous stretch, 1 to 470, that takes every number in its
        ''' range. Above this point, treat each number as defined only if it appears in this list.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("470")>
        Item470 = 470

        ''' <summary>
        ''' Codes 471 through 480 are not defined. They come right after the contiguous run from 1
        ''' to 470. A document carrying any of them fails on load.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("481")>
        Item481 = 481

        ''' <summary>
        ''' The run from 481 to 491 holds 11 members, Item481 to Item491. A range test such as value
        ''' &gt;= Item481 AndAlso value &lt;= Item491 is exact here. Widening it to Item499 would
        ''' also admit the undefined value 492.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("482")>
        Item482 = 482

        <Xml.Serialization.XmlEnumAttribute("483")>
        Item483 = 483

        <Xml.Serialization.XmlEnumAttribute("484")>
        Item484 = 484

        <Xml.Serialization.XmlEnumAttribute("485")>
        Item485 = 485

        <Xml.Serialization.XmlEnumAttribute("486")>
        Item486 = 486

        <Xml.Serialization.XmlEnumAttribute("487")>
        Item487 = 487

        <Xml.Serialization.XmlEnumAttribute("488")>
        Item488 = 488

        <Xml.Serialization.XmlEnumAttribute("489")>
        Item489 = 489

        <Xml.Serialization.XmlEnumAttribute("490")>
        Item490 = 490

        ''' <summary>
        ''' Item491 is followed by a gap of one number. Item491 + 1 is 492, which has no member, so
        ''' stepping up by one from here does not reach Item493.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("491")>
        Item491 = 491

        ''' <summary>
        ''' Only the single code 492 is skipped between 491 and 493. It is easy to overlook, and a
        ''' document that uses it fails on load.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("493")>
        Item493 = 493

        ''' <summary>
        ''' The block after that one-number gap runs from 493 to 499, seven members in all.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("494")>
        Item494 = 494

        <Xml.Serialization.XmlEnumAttribute("495")>
        Item495 = 495

        <Xml.Serialization.XmlEnumAttribute("496")>
        Item496 = 496

        <Xml.Serialization.XmlEnumAttribute("497")>
        Item497 = 497

        <Xml.Serialization.XmlEnumAttribute("498")>
        Item498 = 498

        ''' <summary>
        ''' Item499 is the last member before a gap of 20 numbers; the member after it is Item520.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("499")>
        Item499 = 499

        ''' <summary>
        ''' Codes 500 through 519 are not defined, so the run that started at 481 ends at 499.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("520")>
        Item520 = 520

        ''' <summary>
        ''' The run from 520 to 539 holds 20 members without a break, as long as the gap in front of
        ''' it.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("521")>
        Item521 = 521

        <Xml.Serialization.XmlEnumAttribute("522")>
        Item522 = 522

        <Xml.Serialization.XmlEnumAttribute("523")>
        Item523 = 523

        <Xml.Serialization.XmlEnumAttribute("524")>
        Item524 = 524

        <Xml.Serialization.XmlEnumAttribute("525")>
        Item525 = 525

        <Xml.Serialization.XmlEnumAttribute("526")>
        Item526 = 526

        <Xml.Serialization.XmlEnumAttribute("527")>
        Item527 = 527

        <Xml.Serialization.XmlEnumAttribute("528")>
        Item528 = 528

        <Xml.Serialization.XmlEnumAttribute("529")>
        Item529 = 529

        <Xml.Serialization.XmlEnumAttribute("530")>
        Item530 = 530

        <Xml.Serialization.XmlEnumAttribute("531")>
        Item531 = 531

        <Xml.Serialization.XmlEnumAttribute("532")>
        Item532 = 532

        <Xml.Serialization.XmlEnumAttribute("533")>
        Item533 = 533

        <Xml.Serialization.XmlEnumAttribute("534")>
        Item534 = 534

        <Xml.Serialization.XmlEnumAttribute("535")>
        Item535 = 535

        <Xml.Serialization.XmlEnumAttribute("536")>
        Item536 = 536

        <Xml.Serialization.XmlEnumAttribute("537")>
        Item537 = 537

        <Xml.Serialization.XmlEnumAttribute("538")>
        Item538 = 538

        ''' <summary>
        ''' Item539 ends that run. The ten numbers after it, 540 to 549, have no member, and the
        ''' next member is Item550.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("539")>
        Item539 = 539

        ''' <summary>
        ''' Codes 540 through 549 are not defined.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("550")>
        Item550 = 550

        ''' <summary>
        ''' Item550 through Item554 form a block of five members.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("551")>
        Item551 = 551

        <Xml.Serialization.XmlEnumAttribute("552")>
        Item552 = 552

        <Xml.Serialization.XmlEnumAttribute("553")>
        Item553 = 553

        ''' <summary>
        ''' Item554 is the last of those five. The gap after it, 555 to 574, is 20 numbers wide, so
        ''' the next member is Item575.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("554")>
        Item554 = 554

        ''' <summary>
        ''' Codes 555 through 574 are not defined, so this block is only 550 to 554.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("575")>
        Item575 = 575

        ''' <summary>
        ''' The run from 575 to 589 holds 15 members.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("576")>
        Item576 = 576

        <Xml.Serialization.XmlEnumAttribute("577")>
        Item577 = 577

        <Xml.Serialization.XmlEnumAttribute("578")>
        Item578 = 578

        <Xml.Serialization.XmlEnumAttribute("579")>
        Item579 = 579

        <Xml.Serialization.XmlEnumAttribute("580")>
        Item580 = 580

        <Xml.Serialization.XmlEnumAttribute("581")>
        Item581 = 581

        <Xml.Serialization.XmlEnumAttribute("582")>
        Item582 = 582

        <Xml.Serialization.XmlEnumAttribute("583")>
        Item583 = 583

        <Xml.Serialization.XmlEnumAttribute("584")>
        Item584 = 584

        <Xml.Serialization.XmlEnumAttribute("585")>
        Item585 = 585

        <Xml.Serialization.XmlEnumAttribute("586")>
        Item586 = 586

        <Xml.Serialization.XmlEnumAttribute("587")>
        Item587 = 587

        <Xml.Serialization.XmlEnumAttribute("588")>
        Item588 = 588

        ''' <summary>
        ''' Item589 ends that run. Between 590 and 620, 610 is the only code that can be read or
        ''' written.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("589")>
        Item589 = 589

        ''' <summary>
        ''' Codes 590 through 609 are not defined. Code 610 stands alone, and 611 through 620 are
        ''' also absent.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("610")>
        Item610 = 610

        ''' <summary>
        ''' The next run resumes here at 621. With 611 through 620 undefined, a value of 615 is
        ''' rejected even though 610 and 621 are both accepted.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("621")>
        Item621 = 621

        ''' <summary>
        ''' The run from 621 to 659 holds 39 members, the longest unbroken stretch between 481 and
        ''' 699.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("622")>
        Item622 = 622

        <Xml.Serialization.XmlEnumAttribute("623")>
        Item623 = 623

        <Xml.Serialization.XmlEnumAttribute("624")>
        Item624 = 624

        <Xml.Serialization.XmlEnumAttribute("625")>
        Item625 = 625

        <Xml.Serialization.XmlEnumAttribute("626")>
        Item626 = 626

        <Xml.Serialization.XmlEnumAttribute("627")>
        Item627 = 627

        <Xml.Serialization.XmlEnumAttribute("628")>
        Item628 = 628

        <Xml.Serialization.XmlEnumAttribute("629")>
        Item629 = 629

        <Xml.Serialization.XmlEnumAttribute("630")>
        Item630 = 630

        <Xml.Serialization.XmlEnumAttribute("631")>
        Item631 = 631

        <Xml.Serialization.XmlEnumAttribute("632")>
        Item632 = 632

        <Xml.Serialization.XmlEnumAttribute("633")>
        Item633 = 633

        <Xml.Serialization.XmlEnumAttribute("634")>
        Item634 = 634

        <Xml.Serialization.XmlEnumAttribute("635")>
        Item635 = 635

        <Xml.Serialization.XmlEnumAttribute("636")>
        Item636 = 636

        <Xml.Serialization.XmlEnumAttribute("637")>
        Item637 = 637

        <Xml.Serialization.XmlEnumAttribute("638")>
        Item638 = 638

        <Xml.Serialization.XmlEnumAttribute("639")>
        Item639 = 639

        <Xml.Serialization.XmlEnumAttribute("640")>
        Item640 = 640

        <Xml.Serialization.XmlEnumAttribute("641")>
        Item641 = 641

        <Xml.Serialization.XmlEnumAttribute("642")>
        Item642 = 642

        <Xml.Serialization.XmlEnumAttribute("643")>
        Item643 = 643

        <Xml.Serialization.XmlEnumAttribute("644")>
        Item644 = 644

        <Xml.Serialization.XmlEnumAttribute("645")>
        Item645 = 645

        <Xml.Serialization.XmlEnumAttribute("646")>
        Item646 = 646

        <Xml.Serialization.XmlEnumAttribute("647")>
        Item647 = 647

        <Xml.Serialization.XmlEnumAttribute("648")>
        Item648 = 648

        <Xml.Serialization.XmlEnumAttribute("649")>
        Item649 = 649

        <Xml.Serialization.XmlEnumAttribute("650")>
        Item650 = 650

        <Xml.Serialization.XmlEnumAttribute("651")>
        Item651 = 651

        <Xml.Serialization.XmlEnumAttribute("652")>
        Item652 = 652

        <Xml.Serialization.XmlEnumAttribute("653")>
        Item653 = 653

        <Xml.Serialization.XmlEnumAttribute("654")>
        Item654 = 654

        <Xml.Serialization.XmlEnumAttribute("655")>
        Item655 = 655

        <Xml.Serialization.XmlEnumAttribute("656")>
        Item656 = 656

        <Xml.Serialization.XmlEnumAttribute("657")>
        Item657 = 657

        <Xml.Serialization.XmlEnumAttribute("658")>
        Item658 = 658

        ''' <summary>
        ''' Item659 is the last member below 700. Item659 + 1 gives 660, which is undefined, and the
        ''' next member, Item700, is 41 numbers further on.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("659")>
        Item659 = 659

        ''' <summary>
        ''' Codes 660 through 699 are not defined. This is the widest stretch without a member, so
        ''' nothing between 659 and 700 can be read or written.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("700")>
        Item700 = 700

        ''' <summary>
        ''' The run from 700 to 751 holds 52 members, the longest run above 470. Range tests and
        ''' stepping by one are exact inside it.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("701")>
        Item701 = 701

        <Xml.Serialization.XmlEnumAttribute("702")>
        Item702 = 702

        <Xml.Serialization.XmlEnumAttribute("703")>
        Item703 = 703

        <Xml.Serialization.XmlEnumAttribute("704")>
        Item704 = 704

        <Xml.Serialization.XmlEnumAttribute("705")>
        Item705 = 705

        <Xml.Serialization.XmlEnumAttribute("706")>
        Item706 = 706

        <Xml.Serialization.XmlEnumAttribute("707")>
        Item707 = 707

        <Xml.Serialization.XmlEnumAttribute("708")>
        Item708 = 708

        <Xml.Serialization.XmlEnumAttribute("709")>
        Item709 = 709

        <Xml.Serialization.XmlEnumAttribute("710")>
        Item710 = 710

        <Xml.Serialization.XmlEnumAttribute("711")>
        Item711 = 711

        <Xml.Serialization.XmlEnumAttribute("712")>
        Item712 = 712

        <Xml.Serialization.XmlEnumAttribute("713")>
        Item713 = 713

        <Xml.Serialization.XmlEnumAttribute("714")>
        Item714 = 714

        <Xml.Serialization.XmlEnumAttribute("715")>
        Item715 = 715

        <Xml.Serialization.XmlEnumAttribute("716")>
        Item716 = 716

        <Xml.Serialization.XmlEnumAttribute("717")>
        Item717 = 717

        <Xml.Serialization.XmlEnumAttribute("718")>
        Item718 = 718

        <Xml.Serialization.XmlEnumAttribute("719")>
        Item719 = 719

        <Xml.Serialization.XmlEnumAttribute("720")>
        Item720 = 720

        <Xml.Serialization.XmlEnumAttribute("721")>
        Item721 = 721

        <Xml.Serialization.XmlEnumAttribute("722")>
        Item722 = 722

        <Xml.Serialization.XmlEnumAttribute("723")>
        Item723 = 723

        <Xml.Serialization.XmlEnumAttribute("724")>
        Item724 = 724

        <Xml.Serialization.XmlEnumAttribute("725")>
        Item725 = 725

        <Xml.Serialization.XmlEnumAttribute("726")>
        Item726 = 726

        <Xml.Serialization.XmlEnumAttribute("727")>
        Item727 = 727

        <Xml.Serialization.XmlEnumAttribute("728")>
        Item728 = 728

        <Xml.Serialization.XmlEnumAttribute("729")>
        Item729 = 729

        <Xml.Serialization.XmlEnumAttribute("730")>
        Item730 = 730

        <Xml.Serialization.XmlEnumAttribute("731")>
        Item731 = 731

        <Xml.Serialization.XmlEnumAttribute("732")>
        Item732 = 732

        <Xml.Serialization.XmlEnumAttribute("733")>
        Item733 = 733

        <Xml.Serialization.XmlEnumAttribute("734")>
        Item734 = 734

        <Xml.Serialization.XmlEnumAttribute("735")>
        Item735 = 735

        <Xml.Serialization.XmlEnumAttribute("736")>
        Item736 = 736

        <Xml.Serialization.XmlEnumAttribute("737")>
        Item737 = 737

        <Xml.Serialization.XmlEnumAttribute("738")>
        Item738 = 738

        <Xml.Serialization.XmlEnumAttribute("739")>
        Item739 = 739

        <Xml.Serialization.XmlEnumAttribute("740")>
        Item740 = 740

        <Xml.Serialization.XmlEnumAttribute("741")>
        Item741 = 741

        <Xml.Serialization.XmlEnumAttribute("742")>
        Item742 = 742

        <Xml.Serialization.XmlEnumAttribute("743")>
        Item743 = 743

        <Xml.Serialization.XmlEnumAttribute("744")>
        Item744 = 744

        <Xml.Serialization.XmlEnumAttribute("745")>
        Item745 = 745

        <Xml.Serialization.XmlEnumAttribute("746")>
        Item746 = 746

        <Xml.Serialization.XmlEnumAttribute("747")>
        Item747 = 747

        <Xml.Serialization.XmlEnumAttribute("748")>
        Item748 = 748

        <Xml.Serialization.XmlEnumAttribute("749")>
        Item749 = 749

        <Xml.Serialization.XmlEnumAttribute("750")>
        Item750 = 750

        ''' <summary>
        ''' Item751 ends the 52-member run. Only the next eight numbers, 752 to 759, are missing,
        ''' and Item760 follows.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("751")>
        Item751 = 751

        ''' <summary>
        ''' Codes 752 through 759 are not defined.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("760")>
        Item760 = 760

        ''' <summary>
        ''' Item760 and Item761 form a pair, and the single number 762 after them is missing.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("761")>
        Item761 = 761

        ''' <summary>
        ''' Code 762 is not defined, even though 760, 761 and 763 are.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("763")>
        Item763 = 763

        ''' <summary>
        ''' Item763 through Item766 are four consecutive members.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("764")>
        Item764 = 764

        <Xml.Serialization.XmlEnumAttribute("765")>
        Item765 = 765

        ''' <summary>
        ''' Item766 is the last of those four. The numbers 767 to 769 have no member, and the next
        ''' member is Item770.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("766")>
        Item766 = 766

        ''' <summary>
        ''' Codes 767 through 769 are not defined. From here to 780 only 770 and 775 exist, so
        ''' values such as 771 or 778 fail.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("770")>
        Item770 = 770

        ''' <summary>
        ''' Codes 771 through 774 are not defined.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("775")>
        Item775 = 775

        ''' <summary>
        ''' Codes 776 through 779 are not defined, and the contiguous run from 780 to 799 starts
        ''' here.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("780")>
        Item780 = 780

        ''' <summary>
        ''' The run from 780 to 799 holds 20 members. It is the last long run: above 799, no run is
        ''' longer than ten.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("781")>
        Item781 = 781

        <Xml.Serialization.XmlEnumAttribute("782")>
        Item782 = 782

        <Xml.Serialization.XmlEnumAttribute("783")>
        Item783 = 783

        <Xml.Serialization.XmlEnumAttribute("784")>
        Item784 = 784

        <Xml.Serialization.XmlEnumAttribute("785")>
        Item785 = 785

        <Xml.Serialization.XmlEnumAttribute("786")>
        Item786 = 786

        <Xml.Serialization.XmlEnumAttribute("787")>
        Item787 = 787

        <Xml.Serialization.XmlEnumAttribute("788")>
        Item788 = 788

        <Xml.Serialization.XmlEnumAttribute("789")>
        Item789 = 789

        <Xml.Serialization.XmlEnumAttribute("790")>
        Item790 = 790

        <Xml.Serialization.XmlEnumAttribute("791")>
        Item791 = 791

        <Xml.Serialization.XmlEnumAttribute("792")>
        Item792 = 792

        <Xml.Serialization.XmlEnumAttribute("793")>
        Item793 = 793

        <Xml.Serialization.XmlEnumAttribute("794")>
        Item794 = 794

        <Xml.Serialization.XmlEnumAttribute("795")>
        Item795 = 795

        <Xml.Serialization.XmlEnumAttribute("796")>
        Item796 = 796

        <Xml.Serialization.XmlEnumAttribute("797")>
        Item797 = 797

        <Xml.Serialization.XmlEnumAttribute("798")>
        Item798 = 798

        ''' <summary>
        ''' Item799 is the highest member below 800, and the 800s begin at Item810.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("799")>
        Item799 = 799

        ''' <summary>
        ''' Codes 800 through 809 are not defined.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("810")>
        Item810 = 810

        ''' <summary>
        ''' Item810 through Item812 are three consecutive members.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("811")>
        Item811 = 811

        ''' <summary>
        ''' After Item812, the next member is Item820, eight numbers further on.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("812")>
        Item812 = 812

        ''' <summary>
        ''' Codes 813 through 819 are not defined.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("820")>
        Item820 = 820

        ''' <summary>
        ''' Item820 through Item825 are six consecutive members.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("821")>
        Item821 = 821

        <Xml.Serialization.XmlEnumAttribute("822")>
        Item822 = 822

        <Xml.Serialization.XmlEnumAttribute("823")>
        Item823 = 823

        <Xml.Serialization.XmlEnumAttribute("824")>
        Item824 = 824

        ''' <summary>
        ''' Item825 ends that block. Between 826 and 849 only four numbers are defined: 830, 833,
        ''' 840 and 841.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("825")>
        Item825 = 825

        ''' <summary>
        ''' Codes 826 through 829 are not defined. The next few members are sparse, so check each
        ''' neighbouring number before relying on it.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("830")>
        Item830 = 830

        ''' <summary>
        ''' Codes 831 and 832 are not defined.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("833")>
        Item833 = 833

        ''' <summary>
        ''' Codes 834 through 839 are not defined.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("840")>
        Item840 = 840

        ''' <summary>
        ''' Item840 and Item841 form a pair, and the next member is Item850.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("841")>
        Item841 = 841

        ''' <summary>
        ''' Codes 842 through 849 are not defined.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("850")>
        Item850 = 850

        ''' <summary>
        ''' Item850 through Item853 are four consecutive members.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("851")>
        Item851 = 851

        <Xml.Serialization.XmlEnumAttribute("852")>
        Item852 = 852

        ''' <summary>
        ''' After Item853, only 855 and 856 are defined before 860.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("853")>
        Item853 = 853

        ''' <summary>
        ''' Code 854 is not defined, even though 853 and 855 are.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("855")>
        Item855 = 855

        ''' <summary>
        ''' Item856 closes the pair 855 and 856. A range test from Item850 to Item856 would also
        ''' admit the undefined 854.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("856")>
        Item856 = 856

        ''' <summary>
        ''' Codes 857 through 859 are not defined.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("860")>
        Item860 = 860

        ''' <summary>
        ''' Item860 through Item865 are six consecutive members.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("861")>
        Item861 = 861

        <Xml.Serialization.XmlEnumAttribute("862")>
        Item862 = 862

        <Xml.Serialization.XmlEnumAttribute("863")>
        Item863 = 863

        <Xml.Serialization.XmlEnumAttribute("864")>
        Item864 = 864

        ''' <summary>
        ''' After Item865, only 870 has a member before 890, so the numbers 866 to 889 hold a single
        ''' defined code.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("865")>
        Item865 = 865

        ''' <summary>
        ''' Codes 866 through 869 are not defined.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("870")>
        Item870 = 870

        ''' <summary>
        ''' Codes 871 through 889 are not defined. This is the widest stretch without a member in
        ''' the 800s.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("890")>
        Item890 = 890

        ''' <summary>
        ''' Codes 891 through 894 are not defined.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("895")>
        Item895 = 895

        ''' <summary>
        ''' Item895 and Item896 are the last pair in the 800s. The next member is Item901, and 900
        ''' has no member.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("896")>
        Item896 = 896

        ''' <summary>
        ''' Codes 897 through 900 are not defined, so 900 fails even though 901 is accepted.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("901")>
        Item901 = 901

        ''' <summary>
        ''' Codes 902 through 909 are not defined.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("910")>
        Item910 = 910

        ''' <summary>
        ''' Item910 and Item911 form a pair, and 912 after them is skipped.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("911")>
        Item911 = 911

        ''' <summary>
        ''' Code 912 is not defined, even though 911 and 913 are.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("913")>
        Item913 = 913

        ''' <summary>
        ''' Item913 through Item917 are five consecutive members.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("914")>
        Item914 = 914

        <Xml.Serialization.XmlEnumAttribute("915")>
        Item915 = 915

        <Xml.Serialization.XmlEnumAttribute("916")>
        Item916 = 916

        ''' <summary>
        ''' Item917 ends that run. Seven numbers, 918 to 924, have no member before Item925.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("917")>
        Item917 = 917

        ''' <summary>
        ''' Codes 918 through 924 are not defined.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("925")>
        Item925 = 925

        ''' <summary>
        ''' Item925 through Item927 are three consecutive members.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("926")>
        Item926 = 926

        ''' <summary>
        ''' After this member, 928 is the only missing number before the run from 929 to 938.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("927")>
        Item927 = 927

        ''' <summary>
        ''' Code 928 is not defined, even though 927 and 929 are.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("929")>
        Item929 = 929

        ''' <summary>
        ''' The run from 929 to 938 holds ten members, the longest above 799.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("930")>
        Item930 = 930

        <Xml.Serialization.XmlEnumAttribute("931")>
        Item931 = 931

        <Xml.Serialization.XmlEnumAttribute("932")>
        Item932 = 932

        <Xml.Serialization.XmlEnumAttribute("933")>
        Item933 = 933

        <Xml.Serialization.XmlEnumAttribute("934")>
        Item934 = 934

        <Xml.Serialization.XmlEnumAttribute("935")>
        Item935 = 935

        <Xml.Serialization.XmlEnumAttribute("936")>
        Item936 = 936

        <Xml.Serialization.XmlEnumAttribute("937")>
        Item937 = 937

        ''' <summary>
        ''' Item938 ends the ten-member run.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("938")>
        Item938 = 938

        ''' <summary>
        ''' Code 939 is not defined, even though 938 and 940 are.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("940")>
        Item940 = 940

        ''' <summary>
        ''' Item940 and Item941 form a pair, and the next member is Item950.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("941")>
        Item941 = 941

        ''' <summary>
        ''' Codes 942 through 949 are not defined.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("950")>
        Item950 = 950

        ''' <summary>
        ''' Item950 through Item955 are six consecutive members.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("951")>
        Item951 = 951

        <Xml.Serialization.XmlEnumAttribute("952")>
        Item952 = 952

        <Xml.Serialization.XmlEnumAttribute("953")>
        Item953 = 953

        <Xml.Serialization.XmlEnumAttribute("954")>
        Item954 = 954

        ''' <summary>
        ''' That block ends here, and Item960 is the next member.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("955")>
        Item955 = 955

        ''' <summary>
        ''' Codes 956 through 959 are not defined.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("960")>
        Item960 = 960

        ''' <summary>
        ''' Item960 through Item966 are seven consecutive members.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("961")>
        Item961 = 961

        <Xml.Serialization.XmlEnumAttribute("962")>
        Item962 = 962

        <Xml.Serialization.XmlEnumAttribute("963")>
        Item963 = 963

        <Xml.Serialization.XmlEnumAttribute("964")>
        Item964 = 964

        <Xml.Serialization.XmlEnumAttribute("965")>
        Item965 = 965

        ''' <summary>
        ''' Item966 closes the seven-member run, and 967 to 969 have no member.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("966")>
        Item966 = 966

        ''' <summary>
        ''' Codes 967 through 969 are not defined.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("970")>
        Item970 = 970

        <Xml.Serialization.XmlEnumAttribute("971")>
        Item971 = 971

        ''' <summary>
        ''' Item970 through Item972 are three consecutive members, followed by the one-number gap at
        ''' 973.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("972")>
        Item972 = 972

        ''' <summary>
        ''' Code 973 is not defined, even though 972 and 974 are.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("974")>
        Item974 = 974

        ''' <summary>
        ''' Item974 through Item979 are six consecutive members.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("975")>
        Item975 = 975

        <Xml.Serialization.XmlEnumAttribute("976")>
        Item976 = 976

        <Xml.Serialization.XmlEnumAttribute("977")>
        Item977 = 977

        <Xml.Serialization.XmlEnumAttribute("978")>
        Item978 = 978

        ''' <summary>
        ''' After Item979, ten numbers have no member; the next member is Item990.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("979")>
        Item979 = 979

        ''' <summary>
        ''' Codes 980 through 989 are not defined.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("990")>
        Item990 = 990

        ''' <summary>
        ''' Item990 and Item991 form a pair, and 992 to 994 after them are undefined.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("991")>
        Item991 = 991

        ''' <summary>
        ''' Codes 992 through 994 are not defined.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("995")>
        Item995 = 995

        ''' <summary>
        ''' Item995 and Item996 form the last pair. Adding up every run from 1 to 998 gives 727
        ''' members, so [Enum].GetValues on this type returns 727 entries. The remaining 271 numbers
        ''' in that span are rejected on load.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("996")>
        Item996 = 996

        ''' <summary>
        ''' This is the last member. Code 997 is not defined, and neither is 999 or any higher
        ''' number, so 998 is the upper bound for both reading and writing.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("998")>
        Item998 = 998
    End Enum

End Namespace

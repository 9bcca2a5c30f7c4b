Imports System.CodeDom.Compiler
Imports System.Xml.Serialization

Namespace Version2_3_3_FacturX
    ''' <summary>
    ''' The enum is marked as tool output. If the file is generated again, edits made here by hand
    ''' are replaced.
    ''' </summary>
    <GeneratedCodeAttribute("xsd", "4.8.3928.0")>
    <SerializableAttribute()>
    <XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:identifierlist:standard:UNECE:FreightCostCode:4")>
    Public Enum FreightCostCodeContentType

        ''' <summary>
        ''' A field of this type defaults to 0, which is this member. A value that was never set
        ''' therefore writes as "100000", and the XML cannot tell it apart from a deliberate choice
        ''' of that code.
        ''' </summary>
        <XmlEnumAttribute("100000")>
        Item100000

        ''' <summary>
        ''' ToString and Enum.Parse work with member names, not with the XML text. ToString gives
        ''' "Item100999". Enum.Parse("100999") reads the digits as the Integer 100999, which no
        ''' member has, because the values end at 1710. Converting between code text and a member
        ''' has to go through the XmlEnum attribute or through XmlSerializer.
        ''' </summary>
        <XmlEnumAttribute("100999")>
        Item100999

        ''' <summary>
        ''' Only the texts listed here are accepted on read. A code with no member, such as 101001
        ''' between this one and 101002, makes XmlSerializer throw InvalidOperationException, and
        ''' the whole document fails, not just this value.
        ''' </summary>
        <XmlEnumAttribute("101000")>
        Item101000

        ''' <summary>
        ''' Item101002 has the Integer value 3. No member is given an explicit value, so the first
        ''' is 0 and each later one adds 1 in declaration order. The digits in the name and in the
        ''' XML text play no part in that number, so the code 101002 and the value 3 are unrelated.
        ''' Putting a new member anywhere above this line would shift this value and every value
        ''' after it.
        ''' </summary>
        <XmlEnumAttribute("101002")>
        Item101002

        ''' <summary>
        ''' Item101003 is 4. Any place that keeps the Integer value of a member instead of its XML
        ''' text depends on the declaration order staying exactly as it is. Reordering members
        ''' leaves the XML unchanged but gives those stored numbers a different meaning.
        ''' </summary>
        <XmlEnumAttribute("101003")>
        Item101003

        ''' <summary>
        ''' Item101004 is 5. The name cannot be the bare code, because a Visual Basic identifier
        ''' must not begin with a digit. Renaming a member changes what ToString returns and what
        ''' Enum.Parse accepts by name, but as long as the XmlEnum attribute is left alone the XML
        ''' text stays the same.
        ''' </summary>
        <XmlEnumAttribute("101004")>
        Item101004

        <XmlEnumAttribute("101005")>
        Item101005

        ''' <summary>
        ''' Item101006 is 7. Every XML text in this list has six digits and the list runs in
        ''' ascending order. As a result, values rise with the text, and comparing two members with
        ''' &lt; or &gt; orders them as their codes would sort. Members that share one text are the
        ''' exception: they still compare as unequal.
        ''' </summary>
        <XmlEnumAttribute("101006")>
        Item101006

        <XmlEnumAttribute("101007")>
        Item101007

        ''' <summary>
        ''' Item101008 is 9. Enum.GetValues returns members sorted by value. Here every value is
        ''' non-negative and follows declaration order, so the array comes back in the same order as
        ''' this list, with one entry per member, including each member that repeats a text.
        ''' </summary>
        <XmlEnumAttribute("101008")>
        Item101008

        <XmlEnumAttribute("101009")>
        Item101009

        ''' <summary>
        ''' Item101010 is 11. A range test by value such as x &gt;= Item101000 AndAlso x &lt;=
        ''' Item101061 picks out exactly the members whose text lies between 101000 and 101061. That
        ''' range is values 2 to 63, and it includes all eight members that write 101021, because
        ''' they sit inside it.
        ''' </summary>
        <XmlEnumAttribute("101010")>
        Item101010

        <XmlEnumAttribute("101011")>
        Item101011

        <XmlEnumAttribute("101012")>
        Item101012

        <XmlEnumAttribute("101013")>
        Item101013

        <XmlEnumAttribute("101014")>
        Item101014

        ''' <summary>
        ''' Item101015 is 16. Enum.IsDefined on this type checks the Integer value, not the code
        ''' text. IsDefined(GetType(FreightCostCodeContentType), 16) is True, while IsDefined with
        ''' 101015 is False, because no member has that value.
        ''' </summary>
        <XmlEnumAttribute("101015")>
        Item101015

        <XmlEnumAttribute("101016")>
        Item101016

        <XmlEnumAttribute("101017")>
        Item101017

        <XmlEnumAttribute("101018")>
        Item101018

        <XmlEnumAttribute("101019")>
        Item101019

        ''' <summary>
        ''' Item101020 has value 21 and is the last member before the eight that share 101021. Up to
        ''' here the value equals the number of members above it, and all of those members have
        ''' different texts. From the next member on, the repeated texts make the value run ahead of
        ''' the count of distinct codes.
        ''' </summary>
        <XmlEnumAttribute("101020")>
        Item101020

        ''' <summary>
        ''' This member and the seven after it, Item1010211 to Item1010217, all carry the XML text
        ''' 101021. They are distinct members with values 22 to 29, so code can keep them apart in
        ''' memory, but every one of them writes the same "101021". The written XML holds no trace
        ''' of which of the eight was chosen, so nothing that must survive a write and a later read
        ''' may depend on that choice. The trailing digit in a name such as Item1010211 is not part
        ''' of the code: that member writes 101021, not 1010211.
        ''' </summary>
        <XmlEnumAttribute("101021")>
        Item101021

        ''' <summary>
        ''' Item1010211 has value 23. Enum.GetName on 23 returns "Item1010211", not the first
        ''' member's name. Logs or keys built from member names therefore differ between members
        ''' that produce identical XML.
        ''' </summary>
        <XmlEnumAttribute("101021")>
        Item1010211

        ''' <summary>
        ''' Item1010212 is 24. A Select Case that should handle the code 101021 as one case has to
        ''' list all eight members from Item101021 to Item1010217. Otherwise a caller who set one of
        ''' the unlisted members falls through to another branch.
        ''' </summary>
        <XmlEnumAttribute("101021")>
        Item1010212

        <XmlEnumAttribute("101021")>
        Item1010213

        <XmlEnumAttribute("101021")>
        Item1010214

        <XmlEnumAttribute("101021")>
        Item1010215

        <XmlEnumAttribute("101021")>
        Item1010216

        ''' <summary>
        ''' Item1010217 is 29, the last of the eight values for 101021. To get a member's XML text
        ''' outside the serializer, read the Name of the XmlEnumAttribute on the field whose name
        ''' matches ToString. For this member that gives 101021, not the 1010217 in the name.
        ''' </summary>
        <XmlEnumAttribute("101021")>
        Item1010217

        ''' <summary>
        ''' Item101022 has value 30, not 23, because the eight members for 101021 used 22 to 29.
        ''' Each extra member that repeats a text pushes every later value up by one. By the end of
        ''' the list the values run well ahead of the number of distinct codes.
        ''' </summary>
        <XmlEnumAttribute("101022")>
        Item101022

        ''' <summary>
        ''' No member carries 101023, so that text cannot be read into this type. Item101024 takes
        ''' the next value, 31: gaps in the code text leave no gaps in the values.
        ''' </summary>
        <XmlEnumAttribute("101024")>
        Item101024

        ''' <summary>
        ''' 101025 and 101026 have no member. Item101027 is 32, directly after Item101024 at 31,
        ''' even though the texts skip two codes.
        ''' </summary>
        <XmlEnumAttribute("101027")>
        Item101027

        <XmlEnumAttribute("101028")>
        Item101028

        <XmlEnumAttribute("101029")>
        Item101029

        ''' <summary>
        ''' 101030 has no member. Item101031 is 35. A loop that counts upward through code texts and
        ''' turns each into a member has to allow for such holes, since a text with no member
        ''' matches no field.
        ''' </summary>
        <XmlEnumAttribute("101031")>
        Item101031

        ''' <summary>
        ''' 101032 has no member. Item101033 is 36, and from here the codes run without a gap up to
        ''' 101054 at value 57.
        ''' </summary>
        <XmlEnumAttribute("101033")>
        Item101033

        <XmlEnumAttribute("101034")>
        Item101034

        <XmlEnumAttribute("101035")>
        Item101035

        <XmlEnumAttribute("101036")>
        Item101036

        <XmlEnumAttribute("101037")>
        Item101037

        <XmlEnumAttribute("101038")>
        Item101038

        <XmlEnumAttribute("101039")>
        Item101039

        <XmlEnumAttribute("101040")>
        Item101040

        <XmlEnumAttribute("101041")>
        Item101041

        <XmlEnumAttribute("101042")>
        Item101042

        <XmlEnumAttribute("101043")>
        Item101043

        <XmlEnumAttribute("101044")>
        Item101044

        <XmlEnumAttribute("101045")>
        Item101045

        <XmlEnumAttribute("101046")>
        Item101046

        <XmlEnumAttribute("101047")>
        Item101047

        <XmlEnumAttribute("101048")>
        Item101048

        <XmlEnumAttribute("101049")>
        Item101049

        <XmlEnumAttribute("101050")>
        Item101050

        <XmlEnumAttribute("101051")>
        Item101051

        <XmlEnumAttribute("101052")>
        Item101052

        <XmlEnumAttribute("101053")>
        Item101053

        <XmlEnumAttribute("101054")>
        Item101054

        ''' <summary>
        ''' 101055 has no member. Item101056 is 58. The 101 series ends five members later, at
        ''' Item101061 with value 63.
        ''' </summary>
        <XmlEnumAttribute("101056")>
        Item101056

        <XmlEnumAttribute("101057")>
        Item101057

        <XmlEnumAttribute("101058")>
        Item101058

        <XmlEnumAttribute("101059")>
        Item101059

        <XmlEnumAttribute("101060")>
        Item101060

        <XmlEnumAttribute("101061")>
        Item101061

        ''' <summary>
        ''' Item102000 opens the 102 series at value 64. 102001 has no member, so the next code
        ''' accepted after this one is 102002.
        ''' </summary>
        <XmlEnumAttribute("102000")>
        Item102000

        <XmlEnumAttribute("102002")>
        Item102002

        <XmlEnumAttribute("102003")>
        Item102003

        <XmlEnumAttribute("102004")>
        Item102004

        <XmlEnumAttribute("102005")>
        Item102005

        <XmlEnumAttribute("102006")>
        Item102006

        ''' <summary>
        ''' 102007 to 102010 have no member. Item102011 is 70 and begins an unbroken run of codes up
        ''' to 102030 at value 89.
        ''' </summary>
        <XmlEnumAttribute("102011")>
        Item102011

        <XmlEnumAttribute("102012")>
        Item102012

        <XmlEnumAttribute("102013")>
        Item102013

        <XmlEnumAttribute("102014")>
        Item102014

        <XmlEnumAttribute("102015")>
        Item102015

        <XmlEnumAttribute("102016")>
        Item102016

        <XmlEnumAttribute("102017")>
        Item102017

        <XmlEnumAttribute("102018")>
        Item102018

        <XmlEnumAttribute("102019")>
        Item102019

        <XmlEnumAttribute("102020")>
        Item102020

        <XmlEnumAttribute("102021")>
        Item102021

        <XmlEnumAttribute("102022")>
        Item102022

        <XmlEnumAttribute("102023")>
        Item102023

        <XmlEnumAttribute("102024")>
        Item102024

        <XmlEnumAttribute("102025")>
        Item102025

        <XmlEnumAttribute("102026")>
        Item102026

        <XmlEnumAttribute("102027")>
        Item102027

        <XmlEnumAttribute("102028")>
        Item102028

        <XmlEnumAttribute("102029")>
        Item102029

        <XmlEnumAttribute("102030")>
        Item102030

        ''' <summary>
        ''' The ten codes from 102031 to 102040 have no member. Item102041 is 90, exactly 20 above
        ''' Item102011, because the twenty codes between them are all present.
        ''' </summary>
        <XmlEnumAttribute("102041")>
        Item102041

        <XmlEnumAttribute("102042")>
        Item102042

        ''' <summary>
        ''' Item102043 (value 92) and Item1020431 (value 93) both write 102043. Which of the two was
        ''' set is not visible in the XML.
        ''' </summary>
        <XmlEnumAttribute("102043")>
        Item102043

        ''' <summary>
        ''' Item1020431 is 93. Scanning the fields for an XmlEnumAttribute whose Name is 102043
        ''' finds two fields, this one and Item102043. A lookup from text to member that stops at
        ''' the first match always returns Item102043.
        ''' </summary>
        <XmlEnumAttribute("102043")>
        Item1020431

        ''' <summary>
        ''' Item102044 is 94, one past Item1020431 at 93. It is the only member for its text, so the
        ''' text 102044 and this member correspond one to one.
        ''' </summary>
        <XmlEnumAttribute("102044")>
        Item102044

        <XmlEnumAttribute("102045")>
        Item102045

        <XmlEnumAttribute("102046")>
        Item102046

        <XmlEnumAttribute("102047")>
        Item102047

        ''' <summary>
        ''' 102048 has no member. Item102049 is 98.
        ''' </summary>
        <XmlEnumAttribute("102049")>
        Item102049

        <XmlEnumAttribute("102050")>
        Item102050

        <XmlEnumAttribute("102051")>
        Item102051

        <XmlEnumAttribute("102052")>
        Item102052

        ''' <summary>
        ''' The codes from 102053 through 102069 have no member. Item102070 is 102, and the codes
        ''' then run unbroken to 102088.
        ''' </summary>
        <XmlEnumAttribute("102070")>
        Item102070

        <XmlEnumAttribute("102071")>
        Item102071

        <XmlEnumAttribute("102072")>
        Item102072

        <XmlEnumAttribute("102073")>
        Item102073

        <XmlEnumAttribute("102074")>
        Item102074

        <XmlEnumAttribute("102075")>
        Item102075

        <XmlEnumAttribute("102076")>
        Item102076

        <XmlEnumAttribute("102077")>
        Item102077

        <XmlEnumAttribute("102078")>
        Item102078

        <XmlEnumAttribute("102079")>
        Item102079

        <XmlEnumAttribute("102080")>
        Item102080

        <XmlEnumAttribute("102081")>
        Item102081

        <XmlEnumAttribute("102082")>
        Item102082

        <XmlEnumAttribute("102083")>
        Item102083

        <XmlEnumAttribute("102084")>
        Item102084

        <XmlEnumAttribute("102085")>
        Item102085

        <XmlEnumAttribute("102086")>
        Item102086

        <XmlEnumAttribute("102087")>
        Item102087

        ''' <summary>
        ''' Item102088, with value 120, is the last 102 code. No text from 102089 up to 102999 has a
        ''' member.
        ''' </summary>
        <XmlEnumAttribute("102088")>
        Item102088

        ''' <summary>
        ''' Item103000 opens the 103 series at value 121. The codes from 103000 to 103013 follow
        ''' without a break, with values 121 to 134.
        ''' </summary>
        <XmlEnumAttribute("103000")>
        Item103000

        <XmlEnumAttribute("103001")>
        Item103001

        <XmlEnumAttribute("103002")>
        Item103002

        <XmlEnumAttribute("103003")>
        Item103003

        <XmlEnumAttribute("103004")>
        Item103004

        <XmlEnumAttribute("103005")>
        Item103005

        <XmlEnumAttribute("103006")>
        Item103006

        <XmlEnumAttribute("103007")>
        Item103007

        <XmlEnumAttribute("103008")>
        Item103008

        <XmlEnumAttribute("103009")>
        Item103009

        <XmlEnumAttribute("103010")>
        Item103010

        <XmlEnumAttribute("103011")>
        Item103011

        <XmlEnumAttribute("103012")>
        Item103012

        <XmlEnumAttribute("103013")>
        Item103013

        ''' <summary>
        ''' 103014 has no member. Item103015 is 135.
        ''' </summary>
        <XmlEnumAttribute("103015")>
        Item103015

        <XmlEnumAttribute("103016")>
        Item103016

        <XmlEnumAttribute("103017")>
        Item103017

        <XmlEnumAttribute("103018")>
        Item103018

        ''' <summary>
        ''' Item103019, with value 139, ends the 103 series. The next member is Item104000 at 140.
        ''' </summary>
        <XmlEnumAttribute("103019")>
        Item103019

        ''' <summary>
        ''' Item104000 starts the 104 series at value 140. 104001 has no member, so the next
        ''' accepted text is 104002 at 141.
        ''' </summary>
        <XmlEnumAttribute("104000")>
        Item104000

        <XmlEnumAttribute("104002")>
        Item104002

        <XmlEnumAttribute("104003")>
        Item104003

        ''' <summary>
        ''' Item104004 and Item1040041 share the text 104004, with values 143 and 144. Both produce
        ''' identical XML.
        ''' </summary>
        <XmlEnumAttribute("104004")>
        Item104004

        <XmlEnumAttribute("104004")>
        Item1040041

        ''' <summary>
        ''' Item104005 is 145. It follows the pair for 104004 at 143 and 144, so it is two above
        ''' Item104003 at 142 although its code is only two above too; the match holds here only by
        ''' chance of one extra member.
        ''' </summary>
        <XmlEnumAttribute("104005")>
        Item104005

        <XmlEnumAttribute("104006")>
        Item104006

        <XmlEnumAttribute("104007")>
        Item104007

        <XmlEnumAttribute("104008")>
        Item104008

        <XmlEnumAttribute("104009")>
        Item104009

        <XmlEnumAttribute("104010")>
        Item104010

        <XmlEnumAttribute("104011")>
        Item104011

        <XmlEnumAttribute("104012")>
        Item104012

        <XmlEnumAttribute("104013")>
        Item104013

        <XmlEnumAttribute("104014")>
        Item104014

        <XmlEnumAttribute("104015")>
        Item104015

        ''' <summary>
        ''' Item104016 is 156. The seven codes from 104017 to 104023 have no member, so the next
        ''' accepted text is the shared 104024.
        ''' </summary>
        <XmlEnumAttribute("104016")>
        Item104016

        ''' <summary>
        ''' Three members, Item104024 through Item1040242 (values 157 to 159), all write 104024.
        ''' Only the in-memory value tells them apart.
        ''' </summary>
        <XmlEnumAttribute("104024")>
        Item104024

        ''' <summary>
        ''' Item1040241 is 158. Building a Dictionary(Of String, FreightCostCodeContentType) from
        ''' the XmlEnum texts with Add throws ArgumentException at the second member of any group
        ''' like this one, because the key repeats. A map from text to member has to keep one member
        ''' per text or hold a list.
        ''' </summary>
        <XmlEnumAttribute("104024")>
        Item1040241

        ''' <summary>
        ''' Item1040242 is 159, the third of the 104024 values.
        ''' </summary>
        <XmlEnumAttribute("104024")>
        Item1040242

        ''' <summary>
        ''' Item104025 is 160. 104026 has no member, so the next accepted code is 104027.
        ''' </summary>
        <XmlEnumAttribute("104025")>
        Item104025

        <XmlEnumAttribute("104027")>
        Item104027

        <XmlEnumAttribute("104028")>
        Item104028

        ''' <summary>
        ''' Item104029 is 163. Values from 161 to 166 cover 104027 to 104032 with no repeated text,
        ''' so in this stretch value and code rise together one for one.
        ''' </summary>
        <XmlEnumAttribute("104029")>
        Item104029

        <XmlEnumAttribute("104030")>
        Item104030

        <XmlEnumAttribute("104031")>
        Item104031

        <XmlEnumAttribute("104032")>
        Item104032

        ''' <summary>
        ''' 104033 to 104035 have no member. Item104036 is 167.
        ''' </summary>
        <XmlEnumAttribute("104036")>
        Item104036

        <XmlEnumAttribute("104037")>
        Item104037

        <XmlEnumAttribute("104038")>
        Item104038

        <XmlEnumAttribute("104039")>
        Item104039

        ''' <summary>
        ''' 104040 has no member. Item104041 is 171, and codes then run unbroken to 104046.
        ''' </summary>
        <XmlEnumAttribute("104041")>
        Item104041

        <XmlEnumAttribute("104042")>
        Item104042

        <XmlEnumAttribute("104043")>
        Item104043

        <XmlEnumAttribute("104044")>
        Item104044

        <XmlEnumAttribute("104045")>
        Item104045

        ''' <summary>
        ''' Item104046 is 176. 104047 to 104051 have no member, so the next accepted code is the
        ''' shared 104052.
        ''' </summary>
        <XmlEnumAttribute("104046")>
        Item104046

        ''' <summary>
        ''' Four members, Item104052 and Item1040521 to Item1040523, with values 177 to 180, share
        ''' the text 104052. Any of them writes the same XML.
        ''' </summary>
        <XmlEnumAttribute("104052")>
        Item104052

        ''' <summary>
        ''' Item1040521 is 178. Two variables holding Item104052 and Item1040521 are not equal with
        ''' =, yet they produce the same XML. A test for the code 104052 has to accept all four
        ''' values from 177 to 180.
        ''' </summary>
        <XmlEnumAttribute("104052")>
        Item1040521

        <XmlEnumAttribute("104052")>
        Item1040522

        <XmlEnumAttribute("104052")>
        Item1040523

        ''' <summary>
        ''' 104053 and 104054 have no member. Item104055 is 181, one past the last 104052 member at
        ''' 180.
        ''' </summary>
        <XmlEnumAttribute("104055")>
        Item104055

        <XmlEnumAttribute("104056")>
        Item104056

        ''' <summary>
        ''' 104057 and 104058 have no member. Item104059 is 183.
        ''' </summary>
        <XmlEnumAttribute("104059")>
        Item104059

        <XmlEnumAttribute("104060")>
        Item104060

        ''' <summary>
        ''' 104061 and 104062 have no member. Item104063 is 185.
        ''' </summary>
        <XmlEnumAttribute("104063")>
        Item104063

        <XmlEnumAttribute("104064")>
        Item104064

        ''' <summary>
        ''' 104065 to 104067 have no member. Item104068 is 187 and starts a run without gaps up to
        ''' 104085 at 204.
        ''' </summary>
        <XmlEnumAttribute("104068")>
        Item104068

        <XmlEnumAttribute("104069")>
        Item104069

        <XmlEnumAttribute("104070")>
        Item104070

        <XmlEnumAttribute("104071")>
        Item104071

        <XmlEnumAttribute("104072")>
        Item104072

        <XmlEnumAttribute("104073")>
        Item104073

        <XmlEnumAttribute("104074")>
        Item104074

        <XmlEnumAttribute("104075")>
        Item104075

        <XmlEnumAttribute("104076")>
        Item104076

        <XmlEnumAttribute("104077")>
        Item104077

        <XmlEnumAttribute("104078")>
        Item104078

        <XmlEnumAttribute("104079")>
        Item104079

        <XmlEnumAttribute("104080")>
        Item104080

        <XmlEnumAttribute("104081")>
        Item104081

        <XmlEnumAttribute("104082")>
        Item104082

        <XmlEnumAttribute("104083")>
        Item104083

        <XmlEnumAttribute("104084")>
        Item104084

        ''' <summary>
        ''' Item104085 is 204. The sixteen codes from 104086 to 104101 have no member, so the next
        ''' accepted text is the shared 104102.
        ''' </summary>
        <XmlEnumAttribute("104085")>
        Item104085

        ''' <summary>
        ''' Item104102 (205) and Item1041021 (206) both write 104102. The choice between them is not
        ''' kept in the XML.
        ''' </summary>
        <XmlEnumAttribute("104102")>
        Item104102

        <XmlEnumAttribute("104102")>
        Item1041021

        ''' <summary>
        ''' 104103 has no member. Item104104 is 207, two above Item104102 at 205, because
        ''' Item1041021 takes 206.
        ''' </summary>
        <XmlEnumAttribute("104104")>
        Item104104

        ''' <summary>
        ''' 104105 has no member. Item104106 is 208, and codes run unbroken to 104116 at 218.
        ''' </summary>
        <XmlEnumAttribute("104106")>
        Item104106

        <XmlEnumAttribute("104107")>
        Item104107

        <XmlEnumAttribute("104108")>
        Item104108

        <XmlEnumAttribute("104109")>
        Item104109

        <XmlEnumAttribute("104110")>
        Item104110

        <XmlEnumAttribute("104111")>
        Item104111

        <XmlEnumAttribute("104112")>
        Item104112

        <XmlEnumAttribute("104113")>
        Item104113

        <XmlEnumAttribute("104114")>
        Item104114

        <XmlEnumAttribute("104115")>
        Item104115

        <XmlEnumAttribute("104116")>
        Item104116

        ''' <summary>
        ''' 104117 has no member. Item104118 is 219.
        ''' </summary>
        <XmlEnumAttribute("104118")>
        Item104118

        <XmlEnumAttribute("104119")>
        Item104119

        <XmlEnumAttribute("104120")>
        Item104120

        <XmlEnumAttribute("104121")>
        Item104121

        ''' <summary>
        ''' 104122 and 104123 have no member. Item104124 is 223.
        ''' </summary>
        <XmlEnumAttribute("104124")>
        Item104124

        ''' <summary>
        ''' Item104125 and Item1041251 to Item1041253, values 224 to 227, all write 104125.
        ''' </summary>
        <XmlEnumAttribute("104125")>
        Item104125

        <XmlEnumAttribute("104125")>
        Item1041251

        <XmlEnumAttribute("104125")>
        Item1041252

        <XmlEnumAttribute("104125")>
        Item1041253

        ''' <summary>
        ''' Item104127 is 228. It follows the four members for 104125, and 104126 has no member.
        ''' </summary>
        <XmlEnumAttribute("104127")>
        Item104127

        ''' <summary>
        ''' 104128 has no member. Item104129 is 229, and codes run to 104132 at 232.
        ''' </summary>
        <XmlEnumAttribute("104129")>
        Item104129

        <XmlEnumAttribute("104130")>
        Item104130

        <XmlEnumAttribute("104131")>
        Item104131

        <XmlEnumAttribute("104132")>
        Item104132

        ''' <summary>
        ''' 104133 has no member. Item104134 is 233.
        ''' </summary>
        <XmlEnumAttribute("104134")>
        Item104134

        ''' <summary>
        ''' Item104135 and its three suffixed companions, values 234 to 237, share the text 104135.
        ''' The XML is the same for all four.
        ''' </summary>
        <XmlEnumAttribute("104135")>
        Item104135

        <XmlEnumAttribute("104135")>
        Item1041351

        <XmlEnumAttribute("104135")>
        Item1041352

        <XmlEnumAttribute("104135")>
        Item1041353

        ''' <summary>
        ''' Item104136 is 238. It sits between two shared groups, 104135 at 234 to 237 and 104137 at
        ''' 239 to 241. It is the only member for its code, so reading 104136 gives this member and
        ''' no other.
        ''' </summary>
        <XmlEnumAttribute("104136")>
        Item104136

        ''' <summary>
        ''' Item104137, Item1041371 and Item1041372, values 239 to 241, all write 104137.
        ''' </summary>
        <XmlEnumAttribute("104137")>
        Item104137

        <XmlEnumAttribute("104137")>
        Item1041371

        <XmlEnumAttribute("104137")>
        Item1041372

        ''' <summary>
        ''' Item104138 (242) and Item1041381 (243) share the text 104138.
        ''' </summary>
        <XmlEnumAttribute("104138")>
        Item104138

        <XmlEnumAttribute("104138")>
        Item1041381

        ''' <summary>
        ''' Four members, values 244 to 247, write 104139. Item1041393 writes 104139, not 1041393.
        ''' </summary>
        <XmlEnumAttribute("104139")>
        Item104139

        <XmlEnumAttribute("104139")>
        Item1041391

        <XmlEnumAttribute("104139")>
        Item1041392

        <XmlEnumAttribute("104139")>
        Item1041393

        ''' <summary>
        ''' Item104140 is 248, following the four members for 104139 at 244 to 247.
        ''' </summary>
        <XmlEnumAttribute("104140")>
        Item104140

        <XmlEnumAttribute("104141")>
        Item104141

        ''' <summary>
        ''' Item104142 is 250. 104143 has no member, so the next accepted text is the shared 104144.
        ''' </summary>
        <XmlEnumAttribute("104142")>
        Item104142

        ''' <summary>
        ''' Item104144, Item1041441 and Item1041442, values 251 to 253, share the text 104144.
        ''' </summary>
        <XmlEnumAttribute("104144")>
        Item104144

        <XmlEnumAttribute("104144")>
        Item1041441

        <XmlEnumAttribute("104144")>
        Item1041442

        ''' <summary>
        ''' Item104145 is 254, after the three members for 104144.
        ''' </summary>
        <XmlEnumAttribute("104145")>
        Item104145

        <XmlEnumAttribute("104146")>
        Item104146

        ''' <summary>
        ''' 104147 has no member. Item104148 is 256, and codes run unbroken to 104158 at 266.
        ''' </summary>
        <XmlEnumAttribute("104148")>
        Item104148

        <XmlEnumAttribute("104149")>
        Item104149

        <XmlEnumAttribute("104150")>
        Item104150

        <XmlEnumAttribute("104151")>
        Item104151

        <XmlEnumAttribute("104152")>
        Item104152

        <XmlEnumAttribute("104153")>
        Item104153

        <XmlEnumAttribute("104154")>
        Item104154

        <XmlEnumAttribute("104155")>
        Item104155

        <XmlEnumAttribute("104156")>
        Item104156

        <XmlEnumAttribute("104157")>
        Item104157

        <XmlEnumAttribute("104158")>
        Item104158

        ''' <summary>
        ''' Item104159 (267) and Item1041591 (268) both write 104159.
        ''' </summary>
        <XmlEnumAttribute("104159")>
        Item104159

        <XmlEnumAttribute("104159")>
        Item1041591

        ''' <summary>
        ''' Item104160 is 269, after the pair for 104159. Codes run unbroken from here to 104170 at
        ''' 279.
        ''' </summary>
        <XmlEnumAttribute("104160")>
        Item104160

        <XmlEnumAttribute("104161")>
        Item104161

        <XmlEnumAttribute("104162")>
        Item104162

        <XmlEnumAttribute("104163")>
        Item104163

        <XmlEnumAttribute("104164")>
        Item104164

        <XmlEnumAttribute("104165")>
        Item104165

        <XmlEnumAttribute("104166")>
        Item104166

        <XmlEnumAttribute("104167")>
        Item104167

        <XmlEnumAttribute("104168")>
        Item104168

        <XmlEnumAttribute("104169")>
        Item104169

        <XmlEnumAttribute("104170")>
        Item104170

        ''' <summary>
        ''' 104171 has no member. Item104172 is 280.
        ''' </summary>
        <XmlEnumAttribute("104172")>
        Item104172

        <XmlEnumAttribute("104173")>
        Item104173

        ''' <summary>
        ''' 104174 has no member. Item104175 is 282.
        ''' </summary>
        <XmlEnumAttribute("104175")>
        Item104175

        <XmlEnumAttribute("104176")>
        Item104176

        <XmlEnumAttribute("104177")>
        Item104177

        <XmlEnumAttribute("104178")>
        Item104178

        <XmlEnumAttribute("104179")>
        Item104179

        <XmlEnumAttribute("104180")>
        Item104180

        <XmlEnumAttribute("104181")>
        Item104181

        <XmlEnumAttribute("104182")>
        Item104182

        <XmlEnumAttribute("104183")>
        Item104183

        ''' <summary>
        ''' 104184 has no member. Item104185 is 291.
        ''' </summary>
        <XmlEnumAttribute("104185")>
        Item104185

        <XmlEnumAttribute("104186")>
        Item104186

        ''' <summary>
        ''' 104187 has no member. Item104188 is 293, and from here the codes run without a break to
        ''' 104213 at 318.
        ''' </summary>
        <XmlEnumAttribute("104188")>
        Item104188

        <XmlEnumAttribute("104189")>
        Item104189

        <XmlEnumAttribute("104190")>
        Item104190

        <XmlEnumAttribute("104191")>
        Item104191

        <XmlEnumAttribute("104192")>
        Item104192

        <XmlEnumAttribute("104193")>
        Item104193

        <XmlEnumAttribute("104194")>
        Item104194

        <XmlEnumAttribute("104195")>
        Item104195

        <XmlEnumAttribute("104196")>
        Item104196

        <XmlEnumAttribute("104197")>
        Item104197

        <XmlEnumAttribute("104198")>
        Item104198

        <XmlEnumAttribute("104199")>
        Item104199

        <XmlEnumAttribute("104200")>
        Item104200

        <XmlEnumAttribute("104201")>
        Item104201

        <XmlEnumAttribute("104202")>
        Item104202

        <XmlEnumAttribute("104203")>
        Item104203

        <XmlEnumAttribute("104204")>
        Item104204

        <XmlEnumAttribute("104205")>
        Item104205

        <XmlEnumAttribute("104206")>
        Item104206

        <XmlEnumAttribute("104207")>
        Item104207

        <XmlEnumAttribute("104208")>
        Item104208

        <XmlEnumAttribute("104209")>
        Item104209

        <XmlEnumAttribute("104210")>
        Item104210

        <XmlEnumAttribute("104211")>
        Item104211

        <XmlEnumAttribute("104212")>
        Item104212

        <XmlEnumAttribute("104213")>
        Item104213

        ''' <summary>
        ''' From here the codes start with 105. The gap after 104213 means any 104214 or higher text
        ''' with this prefix fails on read.
        ''' </summary>
        <XmlEnumAttribute("105000")>
        Item105000

        ''' <summary>
        ''' Item105001 is 320. The 105 series begins at 319 with Item105000. Its values follow
        ''' straight on from Item104213 at 318, so nothing in the values marks where one series ends
        ''' and the next begins.
        ''' </summary>
        <XmlEnumAttribute("105001")>
        Item105001

        <XmlEnumAttribute("105002")>
        Item105002

        <XmlEnumAttribute("105003")>
        Item105003

        <XmlEnumAttribute("105004")>
        Item105004

        <XmlEnumAttribute("105005")>
        Item105005

        <XmlEnumAttribute("105006")>
        Item105006

        <XmlEnumAttribute("105007")>
        Item105007

        ''' <summary>
        ''' 105008 has no member. Item105009 is 327.
        ''' </summary>
        <XmlEnumAttribute("105009")>
        Item105009

        <XmlEnumAttribute("105010")>
        Item105010

        ''' <summary>
        ''' 105011 has no member. Item105012 is 329.
        ''' </summary>
        <XmlEnumAttribute("105012")>
        Item105012

        <XmlEnumAttribute("105013")>
        Item105013

        <XmlEnumAttribute("105014")>
        Item105014

        <XmlEnumAttribute("105015")>
        Item105015

        <XmlEnumAttribute("105016")>
        Item105016

        <XmlEnumAttribute("105017")>
        Item105017

        <XmlEnumAttribute("105018")>
        Item105018

        ''' <summary>
        ''' 105019 has no member. Item105020, with value 336, closes the 105 series.
        ''' </summary>
        <XmlEnumAttribute("105020")>
        Item105020

        ''' <summary>
        ''' Item106000 opens the 106 series at value 337, running unbroken to 106016 at 353.
        ''' </summary>
        <XmlEnumAttribute("106000")>
        Item106000

        <XmlEnumAttribute("106001")>
        Item106001

        <XmlEnumAttribute("106002")>
        Item106002

        <XmlEnumAttribute("106003")>
        Item106003

        <XmlEnumAttribute("106004")>
        Item106004

        <XmlEnumAttribute("106005")>
        Item106005

        <XmlEnumAttribute("106006")>
        Item106006

        <XmlEnumAttribute("106007")>
        Item106007

        <XmlEnumAttribute("106008")>
        Item106008

        <XmlEnumAttribute("106009")>
        Item106009

        <XmlEnumAttribute("106010")>
        Item106010

        <XmlEnumAttribute("106011")>
        Item106011

        <XmlEnumAttribute("106012")>
        Item106012

        <XmlEnumAttribute("106013")>
        Item106013

        <XmlEnumAttribute("106014")>
        Item106014

        <XmlEnumAttribute("106015")>
        Item106015

        <XmlEnumAttribute("106016")>
        Item106016

        ''' <summary>
        ''' 106017 has no member. Item106018, with value 354, is the last 106 code.
        ''' </summary>
        <XmlEnumAttribute("106018")>
        Item106018

        ''' <summary>
        ''' Item107000 is 355. It is the only single member before the 107001 pair at 356 and 357.
        ''' </summary>
        <XmlEnumAttribute("107000")>
        Item107000

        ''' <summary>
        ''' Item107001 (356) and Item1070011 (357) share the text 107001. The XML keeps only the
        ''' code, not which member carried it.
        ''' </summary>
        <XmlEnumAttribute("107001")>
        Item107001

        <XmlEnumAttribute("107001")>
        Item1070011

        ''' <summary>
        ''' Item107002 is 358, after the pair for 107001.
        ''' </summary>
        <XmlEnumAttribute("107002")>
        Item107002

        ''' <summary>
        ''' Item108000 opens the 108 series at 359. It runs without gaps to 108006 at 365.
        ''' </summary>
        <XmlEnumAttribute("108000")>
        Item108000

        <XmlEnumAttribute("108001")>
        Item108001

        <XmlEnumAttribute("108002")>
        Item108002

        <XmlEnumAttribute("108003")>
        Item108003

        <XmlEnumAttribute("108004")>
        Item108004

        <XmlEnumAttribute("108005")>
        Item108005

        <XmlEnumAttribute("108006")>
        Item108006

        ''' <summary>
        ''' Item109000 is 366 and Item109001 is 367. These two are the whole 109 series.
        ''' </summary>
        <XmlEnumAttribute("109000")>
        Item109000

        <XmlEnumAttribute("109001")>
        Item109001

        ''' <summary>
        ''' Item110000 opens the 110 series at 368, running unbroken to 110011.
        ''' </summary>
        <XmlEnumAttribute("110000")>
        Item110000

        <XmlEnumAttribute("110001")>
        Item110001

        <XmlEnumAttribute("110002")>
        Item110002

        <XmlEnumAttribute("110003")>
        Item110003

        <XmlEnumAttribute("110004")>
        Item110004

        <XmlEnumAttribute("110005")>
        Item110005

        <XmlEnumAttribute("110006")>
        Item110006

        <XmlEnumAttribute("110007")>
        Item110007

        <XmlEnumAttribute("110008")>
        Item110008

        <XmlEnumAttribute("110009")>
        Item110009

        <XmlEnumAttribute("110010")>
        Item110010

        ''' <summary>
        ''' Item110011, with value 379, is the last code starting with 1. No text from 110012 up to
        ''' 199999 has a member.
        ''' </summary>
        <XmlEnumAttribute("110011")>
        Item110011

        ''' <summary>
        ''' From here the codes start with 2. This member has value 380. No member starts with 201,
        ''' so any 201xxx text fails on read.
        ''' </summary>
        <XmlEnumAttribute("200000")>
        Item200000

        ''' <summary>
        ''' Item200999 is 381. Each leading digit from 1 to 6 has a member ending in 000 and one
        ''' ending in 999, placed ahead of the rest of that series because the list is sorted by
        ''' text.
        ''' </summary>
        <XmlEnumAttribute("200999")>
        Item200999

        ''' <summary>
        ''' Item202000 is 382 and begins an unbroken run to 202013 at 395.
        ''' </summary>
        <XmlEnumAttribute("202000")>
        Item202000

        <XmlEnumAttribute("202001")>
        Item202001

        <XmlEnumAttribute("202002")>
        Item202002

        <XmlEnumAttribute("202003")>
        Item202003

        <XmlEnumAttribute("202004")>
        Item202004

        <XmlEnumAttribute("202005")>
        Item202005

        <XmlEnumAttribute("202006")>
        Item202006

        <XmlEnumAttribute("202007")>
        Item202007

        <XmlEnumAttribute("202008")>
        Item202008

        <XmlEnumAttribute("202009")>
        Item202009

        <XmlEnumAttribute("202010")>
        Item202010

        <XmlEnumAttribute("202011")>
        Item202011

        <XmlEnumAttribute("202012")>
        Item202012

        <XmlEnumAttribute("202013")>
        Item202013

        ''' <summary>
        ''' Item203000 opens the 203 series at 396. The codes run unbroken through 203100: 101
        ''' members with values 396 to 496.
        ''' </summary>
        <XmlEnumAttribute("203000")>
        Item203000

        <XmlEnumAttribute("203001")>
        Item203001

        <XmlEnumAttribute("203002")>
        Item203002

        <XmlEnumAttribute("203003")>
        Item203003

        <XmlEnumAttribute("203004")>
        Item203004

        <XmlEnumAttribute("203005")>
        Item203005

        <XmlEnumAttribute("203006")>
        Item203006

        <XmlEnumAttribute("203007")>
        Item203007

        <XmlEnumAttribute("203008")>
        Item203008

        <XmlEnumAttribute("203009")>
        Item203009

        <XmlEnumAttribute("203010")>
        Item203010

        <XmlEnumAttribute("203011")>
        Item203011

        <XmlEnumAttribute("203012")>
        Item203012

        <XmlEnumAttribute("203013")>
        Item203013

        <XmlEnumAttribute("203014")>
        Item203014

        <XmlEnumAttribute("203015")>
        Item203015

        <XmlEnumAttribute("203016")>
        Item203016

        <XmlEnumAttribute("203017")>
        Item203017

        <XmlEnumAttribute("203018")>
        Item203018

        <XmlEnumAttribute("203019")>
        Item203019

        <XmlEnumAttribute("203020")>
        Item203020

        <XmlEnumAttribute("203021")>
        Item203021

        <XmlEnumAttribute("203022")>
        Item203022

        <XmlEnumAttribute("203023")>
        Item203023

        <XmlEnumAttribute("203024")>
        Item203024

        <XmlEnumAttribute("203025")>
        Item203025

        <XmlEnumAttribute("203026")>
        Item203026

        <XmlEnumAttribute("203027")>
        Item203027

        <XmlEnumAttribute("203028")>
        Item203028

        <XmlEnumAttribute("203029")>
        Item203029

        <XmlEnumAttribute("203030")>
        Item203030

        <XmlEnumAttribute("203031")>
        Item203031

        <XmlEnumAttribute("203032")>
        Item203032

        <XmlEnumAttribute("203033")>
        Item203033

        <XmlEnumAttribute("203034")>
        Item203034

        <XmlEnumAttribute("203035")>
        Item203035

        <XmlEnumAttribute("203036")>
        Item203036

        <XmlEnumAttribute("203037")>
        Item203037

        <XmlEnumAttribute("203038")>
        Item203038

        <XmlEnumAttribute("203039")>
        Item203039

        <XmlEnumAttribute("203040")>
        Item203040

        <XmlEnumAttribute("203041")>
        Item203041

        <XmlEnumAttribute("203042")>
        Item203042

        <XmlEnumAttribute("203043")>
        Item203043

        <XmlEnumAttribute("203044")>
        Item203044

        <XmlEnumAttribute("203045")>
        Item203045

        <XmlEnumAttribute("203046")>
        Item203046

        <XmlEnumAttribute("203047")>
        Item203047

        <XmlEnumAttribute("203048")>
        Item203048

        <XmlEnumAttribute("203049")>
        Item203049

        <XmlEnumAttribute("203050")>
        Item203050

        <XmlEnumAttribute("203051")>
        Item203051

        <XmlEnumAttribute("203052")>
        Item203052

        <XmlEnumAttribute("203053")>
        Item203053

        <XmlEnumAttribute("203054")>
        Item203054

        <XmlEnumAttribute("203055")>
        Item203055

        <XmlEnumAttribute("203056")>
        Item203056

        <XmlEnumAttribute("203057")>
        Item203057

        <XmlEnumAttribute("203058")>
        Item203058

        <XmlEnumAttribute("203059")>
        Item203059

        <XmlEnumAttribute("203060")>
        Item203060

        <XmlEnumAttribute("203061")>
        Item203061

        <XmlEnumAttribute("203062")>
        Item203062

        <XmlEnumAttribute("203063")>
        Item203063

        <XmlEnumAttribute("203064")>
        Item203064

        <XmlEnumAttribute("203065")>
        Item203065

        <XmlEnumAttribute("203066")>
        Item203066

        <XmlEnumAttribute("203067")>
        Item203067

        <XmlEnumAttribute("203068")>
        Item203068

        <XmlEnumAttribute("203069")>
        Item203069

        <XmlEnumAttribute("203070")>
        Item203070

        <XmlEnumAttribute("203071")>
        Item203071

        <XmlEnumAttribute("203072")>
        Item203072

        <XmlEnumAttribute("203073")>
        Item203073

        <XmlEnumAttribute("203074")>
        Item203074

        <XmlEnumAttribute("203075")>
        Item203075

        <XmlEnumAttribute("203076")>
        Item203076

        <XmlEnumAttribute("203077")>
        Item203077

        <XmlEnumAttribute("203078")>
        Item203078

        <XmlEnumAttribute("203079")>
        Item203079

        <XmlEnumAttribute("203080")>
        Item203080

        <XmlEnumAttribute("203081")>
        Item203081

        <XmlEnumAttribute("203082")>
        Item203082

        <XmlEnumAttribute("203083")>
        Item203083

        <XmlEnumAttribute("203084")>
        Item203084

        <XmlEnumAttribute("203085")>
        Item203085

        <XmlEnumAttribute("203086")>
        Item203086

        <XmlEnumAttribute("203087")>
        Item203087

        <XmlEnumAttribute("203088")>
        Item203088

        <XmlEnumAttribute("203089")>
        Item203089

        <XmlEnumAttribute("203090")>
        Item203090

        <XmlEnumAttribute("203091")>
        Item203091

        <XmlEnumAttribute("203092")>
        Item203092

        <XmlEnumAttribute("203093")>
        Item203093

        <XmlEnumAttribute("203094")>
        Item203094

        <XmlEnumAttribute("203095")>
        Item203095

        <XmlEnumAttribute("203096")>
        Item203096

        <XmlEnumAttribute("203097")>
        Item203097

        <XmlEnumAttribute("203098")>
        Item203098

        <XmlEnumAttribute("203099")>
        Item203099

        <XmlEnumAttribute("203100")>
        Item203100

        ''' <summary>
        ''' 203101 has no member. Item203102 is 497.
        ''' </summary>
        <XmlEnumAttribute("203102")>
        Item203102

        ''' <summary>
        ''' 203103 has no member. Item203104 is 498, and codes run unbroken to 203127 at 521.
        ''' </summary>
        <XmlEnumAttribute("203104")>
        Item203104

        <XmlEnumAttribute("203105")>
        Item203105

        <XmlEnumAttribute("203106")>
        Item203106

        <XmlEnumAttribute("203107")>
        Item203107

        <XmlEnumAttribute("203108")>
        Item203108

        <XmlEnumAttribute("203109")>
        Item203109

        <XmlEnumAttribute("203110")>
        Item203110

        <XmlEnumAttribute("203111")>
        Item203111

        <XmlEnumAttribute("203112")>
        Item203112

        <XmlEnumAttribute("203113")>
        Item203113

        <XmlEnumAttribute("203114")>
        Item203114

        <XmlEnumAttribute("203115")>
        Item203115

        <XmlEnumAttribute("203116")>
        Item203116

        <XmlEnumAttribute("203117")>
        Item203117

        <XmlEnumAttribute("203118")>
        Item203118

        <XmlEnumAttribute("203119")>
        Item203119

        <XmlEnumAttribute("203120")>
        Item203120

        <XmlEnumAttribute("203121")>
        Item203121

        <XmlEnumAttribute("203122")>
        Item203122

        <XmlEnumAttribute("203123")>
        Item203123

        <XmlEnumAttribute("203124")>
        Item203124

        <XmlEnumAttribute("203125")>
        Item203125

        <XmlEnumAttribute("203126")>
        Item203126

        ''' <summary>
        ''' Item203127 is 521. The next member is the shared 203130, so a value test such as x &gt;
        ''' Item203127 AndAlso x &lt; Item203131 matches both members that write 203130.
        ''' </summary>
        <XmlEnumAttribute("203127")>
        Item203127

        ''' <summary>
        ''' Item203130 (522) and Item2031301 (523) both write 203130. 203128 and 203129 have no
        ''' member.
        ''' </summary>
        <XmlEnumAttribute("203130")>
        Item203130

        <XmlEnumAttribute("203130")>
        Item2031301

        ''' <summary>
        ''' Item203131 is 524, after the pair for 203130 at 522 and 523.
        ''' </summary>
        <XmlEnumAttribute("203131")>
        Item203131

        ''' <summary>
        ''' 203132 has no member. Item203133 is 525.
        ''' </summary>
        <XmlEnumAttribute("203133")>
        Item203133

        ''' <summary>
        ''' Item203134, Item2031341 and Item2031342, values 526 to 528, all write 203134.
        ''' </summary>
        <XmlEnumAttribute("203134")>
        Item203134

        <XmlEnumAttribute("203134")>
        Item2031341

        <XmlEnumAttribute("203134")>
        Item2031342

        ''' <summary>
        ''' Item203135 is 529, after the three members for 203134. It starts a run without gaps to
        ''' 203205.
        ''' </summary>
        <XmlEnumAttribute("203135")>
        Item203135

        <XmlEnumAttribute("203136")>
        Item203136

        <XmlEnumAttribute("203137")>
        Item203137

        <XmlEnumAttribute("203138")>
        Item203138

        <XmlEnumAttribute("203139")>
        Item203139

        <XmlEnumAttribute("203140")>
        Item203140

        <XmlEnumAttribute("203141")>
        Item203141

        <XmlEnumAttribute("203142")>
        Item203142

        <XmlEnumAttribute("203143")>
        Item203143

        <XmlEnumAttribute("203144")>
        Item203144

        <XmlEnumAttribute("203145")>
        Item203145

        <XmlEnumAttribute("203146")>
        Item203146

        <XmlEnumAttribute("203147")>
        Item203147

        <XmlEnumAttribute("203148")>
        Item203148

        <XmlEnumAttribute("203149")>
        Item203149

        <XmlEnumAttribute("203150")>
        Item203150

        <XmlEnumAttribute("203151")>
        Item203151

        <XmlEnumAttribute("203152")>
        Item203152

        <XmlEnumAttribute("203153")>
        Item203153

        <XmlEnumAttribute("203154")>
        Item203154

        <XmlEnumAttribute("203155")>
        Item203155

        <XmlEnumAttribute("203156")>
        Item203156

        <XmlEnumAttribute("203157")>
        Item203157

        <XmlEnumAttribute("203158")>
        Item203158

        <XmlEnumAttribute("203159")>
        Item203159

        <XmlEnumAttribute("203160")>
        Item203160

        <XmlEnumAttribute("203161")>
        Item203161

        <XmlEnumAttribute("203162")>
        Item203162

        <XmlEnumAttribute("203163")>
        Item203163

        <XmlEnumAttribute("203164")>
        Item203164

        <XmlEnumAttribute("203165")>
        Item203165

        <XmlEnumAttribute("203166")>
        Item203166

        <XmlEnumAttribute("203167")>
        Item203167

        <XmlEnumAttribute("203168")>
        Item203168

        <XmlEnumAttribute("203169")>
        Item203169

        <XmlEnumAttribute("203170")>
        Item203170

        <XmlEnumAttribute("203171")>
        Item203171

        <XmlEnumAttribute("203172")>
        Item203172

        <XmlEnumAttribute("203173")>
        Item203173

        <XmlEnumAttribute("203174")>
        Item203174

        <XmlEnumAttribute("203175")>
        Item203175

        <XmlEnumAttribute("203176")>
        Item203176

        <XmlEnumAttribute("203177")>
        Item203177

        <XmlEnumAttribute("203178")>
        Item203178

        <XmlEnumAttribute("203179")>
        Item203179

        <XmlEnumAttribute("203180")>
        Item203180

        <XmlEnumAttribute("203181")>
        Item203181

        <XmlEnumAttribute("203182")>
        Item203182

        <XmlEnumAttribute("203183")>
        Item203183

        <XmlEnumAttribute("203184")>
        Item203184

        <XmlEnumAttribute("203185")>
        Item203185

        <XmlEnumAttribute("203186")>
        Item203186

        <XmlEnumAttribute("203187")>
        Item203187

        <XmlEnumAttribute("203188")>
        Item203188

        <XmlEnumAttribute("203189")>
        Item203189

        <XmlEnumAttribute("203190")>
        Item203190

        <XmlEnumAttribute("203191")>
        Item203191

        <XmlEnumAttribute("203192")>
        Item203192

        <XmlEnumAttribute("203193")>
        Item203193

        <XmlEnumAttribute("203194")>
        Item203194

        <XmlEnumAttribute("203195")>
        Item203195

        <XmlEnumAttribute("203196")>
        Item203196

        <XmlEnumAttribute("203197")>
        Item203197

        <XmlEnumAttribute("203198")>
        Item203198

        <XmlEnumAttribute("203199")>
        Item203199

        <XmlEnumAttribute("203200")>
        Item203200

        <XmlEnumAttribute("203201")>
        Item203201

        <XmlEnumAttribute("203202")>
        Item203202

        <XmlEnumAttribute("203203")>
        Item203203

        <XmlEnumAttribute("203204")>
        Item203204

        ''' <summary>
        ''' Item203205, with value 599, closes the 203 series.
        ''' </summary>
        <XmlEnumAttribute("203205")>
        Item203205

        ''' <summary>
        ''' Item204000 opens the 204 series at value 600. Its code is not derived from its value and
        ''' its value is not derived from its code: the value comes only from counting members above
        ''' it.
        ''' </summary>
        <XmlEnumAttribute("204000")>
        Item204000

        <XmlEnumAttribute("204001")>
        Item204001

        <XmlEnumAttribute("204002")>
        Item204002

        <XmlEnumAttribute("204003")>
        Item204003

        <XmlEnumAttribute("204004")>
        Item204004

        <XmlEnumAttribute("204005")>
        Item204005

        <XmlEnumAttribute("204006")>
        Item204006

        <XmlEnumAttribute("204007")>
        Item204007

        <XmlEnumAttribute("204008")>
        Item204008

        <XmlEnumAttribute("204009")>
        Item204009

        <XmlEnumAttribute("204010")>
        Item204010

        <XmlEnumAttribute("204011")>
        Item204011

        <XmlEnumAttribute("204012")>
        Item204012

        <XmlEnumAttribute("204013")>
        Item204013

        <XmlEnumAttribute("204014")>
        Item204014

        <XmlEnumAttribute("204015")>
        Item204015

        <XmlEnumAttribute("204016")>
        Item204016

        <XmlEnumAttribute("204017")>
        Item204017

        <XmlEnumAttribute("204018")>
        Item204018

        <XmlEnumAttribute("204019")>
        Item204019

        <XmlEnumAttribute("204020")>
        Item204020

        <XmlEnumAttribute("204021")>
        Item204021

        <XmlEnumAttribute("204022")>
        Item204022

        <XmlEnumAttribute("204023")>
        Item204023

        <XmlEnumAttribute("204024")>
        Item204024

        <XmlEnumAttribute("204025")>
        Item204025

        <XmlEnumAttribute("204026")>
        Item204026

        <XmlEnumAttribute("204027")>
        Item204027

        <XmlEnumAttribute("204028")>
        Item204028

        <XmlEnumAttribute("204029")>
        Item204029

        <XmlEnumAttribute("204030")>
        Item204030

        <XmlEnumAttribute("204031")>
        Item204031

        <XmlEnumAttribute("204032")>
        Item204032

        <XmlEnumAttribute("204033")>
        Item204033

        <XmlEnumAttribute("204034")>
        Item204034

        <XmlEnumAttribute("204035")>
        Item204035

        <XmlEnumAttribute("204036")>
        Item204036

        <XmlEnumAttribute("204037")>
        Item204037

        <XmlEnumAttribute("204038")>
        Item204038

        <XmlEnumAttribute("204039")>
        Item204039

        <XmlEnumAttribute("204040")>
        Item204040

        <XmlEnumAttribute("204041")>
        Item204041

        <XmlEnumAttribute("204042")>
        Item204042

        <XmlEnumAttribute("204043")>
        Item204043

        <XmlEnumAttribute("204044")>
        Item204044

        <XmlEnumAttribute("204045")>
        Item204045

        <XmlEnumAttribute("204046")>
        Item204046

        <XmlEnumAttribute("204047")>
        Item204047

        <XmlEnumAttribute("204048")>
        Item204048

        <XmlEnumAttribute("204049")>
        Item204049

        <XmlEnumAttribute("204050")>
        Item204050

        <XmlEnumAttribute("204051")>
        Item204051

        <XmlEnumAttribute("204052")>
        Item204052

        <XmlEnumAttribute("204053")>
        Item204053

        <XmlEnumAttribute("204054")>
        Item204054

        <XmlEnumAttribute("204055")>
        Item204055

        <XmlEnumAttribute("204056")>
        Item204056

        <XmlEnumAttribute("204057")>
        Item204057

        <XmlEnumAttribute("204058")>
        Item204058

        <XmlEnumAttribute("204059")>
        Item204059

        <XmlEnumAttribute("204060")>
        Item204060

        <XmlEnumAttribute("204061")>
        Item204061

        <XmlEnumAttribute("204062")>
        Item204062

        <XmlEnumAttribute("204063")>
        Item204063

        <XmlEnumAttribute("204064")>
        Item204064

        <XmlEnumAttribute("204065")>
        Item204065

        <XmlEnumAttribute("204066")>
        Item204066

        <XmlEnumAttribute("204067")>
        Item204067

        <XmlEnumAttribute("204068")>
        Item204068

        <XmlEnumAttribute("204069")>
        Item204069

        <XmlEnumAttribute("204070")>
        Item204070

        <XmlEnumAttribute("204071")>
        Item204071

        <XmlEnumAttribute("204072")>
        Item204072

        <XmlEnumAttribute("204073")>
        Item204073

        <XmlEnumAttribute("204074")>
        Item204074

        <XmlEnumAttribute("204075")>
        Item204075

        <XmlEnumAttribute("204076")>
        Item204076

        <XmlEnumAttribute("204077")>
        Item204077

        <XmlEnumAttribute("204078")>
        Item204078

        <XmlEnumAttribute("204079")>
        Item204079

        <XmlEnumAttribute("204080")>
        Item204080

        <XmlEnumAttribute("204081")>
        Item204081

        <XmlEnumAttribute("204082")>
        Item204082

        <XmlEnumAttribute("204083")>
        Item204083

        <XmlEnumAttribute("204084")>
        Item204084

        <XmlEnumAttribute("204085")>
        Item204085

        <XmlEnumAttribute("204086")>
        Item204086

        <XmlEnumAttribute("204087")>
        Item204087

        <XmlEnumAttribute("204088")>
        Item204088

        <XmlEnumAttribute("204089")>
        Item204089

        <XmlEnumAttribute("204090")>
        Item204090

        <XmlEnumAttribute("204091")>
        Item204091

        <XmlEnumAttribute("204092")>
        Item204092

        <XmlEnumAttribute("204093")>
        Item204093

        <XmlEnumAttribute("204094")>
        Item204094

        <XmlEnumAttribute("204095")>
        Item204095

        <XmlEnumAttribute("204096")>
        Item204096

        <XmlEnumAttribute("204097")>
        Item204097

        <XmlEnumAttribute("204098")>
        Item204098

        <XmlEnumAttribute("204099")>
        Item204099

        <XmlEnumAttribute("204100")>
        Item204100

        <XmlEnumAttribute("204101")>
        Item204101

        <XmlEnumAttribute("204102")>
        Item204102

        <XmlEnumAttribute("204103")>
        Item204103

        <XmlEnumAttribute("204104")>
        Item204104

        <XmlEnumAttribute("204105")>
        Item204105

        <XmlEnumAttribute("204106")>
        Item204106

        <XmlEnumAttribute("204107")>
        Item204107

        <XmlEnumAttribute("204108")>
        Item204108

        <XmlEnumAttribute("204109")>
        Item204109

        <XmlEnumAttribute("204110")>
        Item204110

        <XmlEnumAttribute("204111")>
        Item204111

        <XmlEnumAttribute("204112")>
        Item204112

        <XmlEnumAttribute("204113")>
        Item204113

        <XmlEnumAttribute("204114")>
        Item204114

        <XmlEnumAttribute("204115")>
        Item204115

        <XmlEnumAttribute("204116")>
        Item204116

        <XmlEnumAttribute("204117")>
        Item204117

        <XmlEnumAttribute("204118")>
        Item204118

        <XmlEnumAttribute("204119")>
        Item204119

        <XmlEnumAttribute("204120")>
        Item204120

        <XmlEnumAttribute("204121")>
        Item204121

        <XmlEnumAttribute("204122")>
        Item204122

        <XmlEnumAttribute("204123")>
        Item204123

        <XmlEnumAttribute("204124")>
        Item204124

        <XmlEnumAttribute("204125")>
        Item204125

        <XmlEnumAttribute("204126")>
        Item204126

        <XmlEnumAttribute("204127")>
        Item204127

        <XmlEnumAttribute("204128")>
        Item204128

        <XmlEnumAttribute("204129")>
        Item204129

        <XmlEnumAttribute("204130")>
        Item204130

        <XmlEnumAttribute("204131")>
        Item204131

        <XmlEnumAttribute("204132")>
        Item204132

        <XmlEnumAttribute("204133")>
        Item204133

        <XmlEnumAttribute("204134")>
        Item204134

        <XmlEnumAttribute("204135")>
        Item204135

        <XmlEnumAttribute("204136")>
        Item204136

        <XmlEnumAttribute("204137")>
        Item204137

        <XmlEnumAttribute("204138")>
        Item204138

        <XmlEnumAttribute("204139")>
        Item204139

        <XmlEnumAttribute("204140")>
        Item204140

        <XmlEnumAttribute("204141")>
        Item204141

        <XmlEnumAttribute("204142")>
        Item204142

        <XmlEnumAttribute("204143")>
        Item204143

        <XmlEnumAttribute("204144")>
        Item204144

        <XmlEnumAttribute("204145")>
        Item204145

        <XmlEnumAttribute("204146")>
        Item204146

        ''' <summary>
        ''' 204147 has no member. Item204148 is 747, right after Item204146 at 746.
        ''' </summary>
        <XmlEnumAttribute("204148")>
        Item204148

        ''' <summary>
        ''' 204149 has no member. Item204150 is 748.
        ''' </summary>
        <XmlEnumAttribute("204150")>
        Item204150

        <XmlEnumAttribute("204151")>
        Item204151

        <XmlEnumAttribute("204152")>
        Item204152

        <XmlEnumAttribute("204153")>
        Item204153

        <XmlEnumAttribute("204154")>
        Item204154

        <XmlEnumAttribute("204155")>
        Item204155

        <XmlEnumAttribute("204156")>
        Item204156

        <XmlEnumAttribute("204157")>
        Item204157

        <XmlEnumAttribute("204158")>
        Item204158

        <XmlEnumAttribute("204159")>
        Item204159

        <XmlEnumAttribute("204160")>
        Item204160

        <XmlEnumAttribute("204161")>
        Item204161

        <XmlEnumAttribute("204162")>
        Item204162

        <XmlEnumAttribute("204163")>
        Item204163

        <XmlEnumAttribute("204164")>
        Item204164

        <XmlEnumAttribute("204165")>
        Item204165

        <XmlEnumAttribute("204166")>
        Item204166

        <XmlEnumAttribute("204167")>
        Item204167

        <XmlEnumAttribute("204168")>
        Item204168

        <XmlEnumAttribute("204169")>
        Item204169

        <XmlEnumAttribute("204170")>
        Item204170

        <XmlEnumAttribute("204171")>
        Item204171

        <XmlEnumAttribute("204172")>
        Item204172

        <XmlEnumAttribute("204173")>
        Item204173

        ''' <summary>
        ''' 204174 has no member. Item204175 is 772, and codes run unbroken to 204219.
        ''' </summary>
        <XmlEnumAttribute("204175")>
        Item204175

        <XmlEnumAttribute("204176")>
        Item204176

        <XmlEnumAttribute("204177")>
        Item204177

        <XmlEnumAttribute("204178")>
        Item204178

        <XmlEnumAttribute("204179")>
        Item204179

        <XmlEnumAttribute("204180")>
        Item204180

        <XmlEnumAttribute("204181")>
        Item204181

        <XmlEnumAttribute("204182")>
        Item204182

        <XmlEnumAttribute("204183")>
        Item204183

        <XmlEnumAttribute("204184")>
        Item204184

        <XmlEnumAttribute("204185")>
        Item204185

        <XmlEnumAttribute("204186")>
        Item204186

        <XmlEnumAttribute("204187")>
        Item204187

        <XmlEnumAttribute("204188")>
        Item204188

        <XmlEnumAttribute("204189")>
        Item204189

        <XmlEnumAttribute("204190")>
        Item204190

        <XmlEnumAttribute("204191")>
        Item204191

        <XmlEnumAttribute("204192")>
        Item204192

        <XmlEnumAttribute("204193")>
        Item204193

        <XmlEnumAttribute("204194")>
        Item204194

        <XmlEnumAttribute("204195")>
        Item204195

        <XmlEnumAttribute("204196")>
        Item204196

        <XmlEnumAttribute("204197")>
        Item204197

        <XmlEnumAttribute("204198")>
        Item204198

        <XmlEnumAttribute("204199")>
        Item204199

        <XmlEnumAttribute("204200")>
        Item204200

        <XmlEnumAttribute("204201")>
        Item204201

        <XmlEnumAttribute("204202")>
        Item204202

        <XmlEnumAttribute("204203")>
        Item204203

        <XmlEnumAttribute("204204")>
        Item204204

        <XmlEnumAttribute("204205")>
        Item204205

        <XmlEnumAttribute("204206")>
        Item204206

        <XmlEnumAttribute("204207")>
        Item204207

        <XmlEnumAttribute("204208")>
        Item204208

        <XmlEnumAttribute("204209")>
        Item204209

        <XmlEnumAttribute("204210")>
        Item204210

        <XmlEnumAttribute("204211")>
        Item204211

        <XmlEnumAttribute("204212")>
        Item204212

        <XmlEnumAttribute("204213")>
        Item204213

        <XmlEnumAttribute("204214")>
        Item204214

        <XmlEnumAttribute("204215")>
        Item204215

        <XmlEnumAttribute("204216")>
        Item204216

        <XmlEnumAttribute("204217")>
        Item204217

        <XmlEnumAttribute("204218")>
        Item204218

        ''' <summary>
        ''' Item204219, with value 816, is the last 204 code.
        ''' </summary>
        <XmlEnumAttribute("204219")>
        Item204219

        ''' <summary>
        ''' Item205000 opens the 205 series at 817.
        ''' </summary>
        <XmlEnumAttribute("205000")>
        Item205000

        <XmlEnumAttribute("205001")>
        Item205001

        <XmlEnumAttribute("205002")>
        Item205002

        <XmlEnumAttribute("205003")>
        Item205003

        <XmlEnumAttribute("205004")>
        Item205004

        <XmlEnumAttribute("205005")>
        Item205005

        <XmlEnumAttribute("205006")>
        Item205006

        <XmlEnumAttribute("205007")>
        Item205007

        <XmlEnumAttribute("205008")>
        Item205008

        <XmlEnumAttribute("205009")>
        Item205009

        <XmlEnumAttribute("205010")>
        Item205010

        <XmlEnumAttribute("205011")>
        Item205011

        <XmlEnumAttribute("205012")>
        Item205012

        <XmlEnumAttribute("205013")>
        Item205013

        <XmlEnumAttribute("205014")>
        Item205014

        <XmlEnumAttribute("205015")>
        Item205015

        <XmlEnumAttribute("205016")>
        Item205016

        <XmlEnumAttribute("205017")>
        Item205017

        <XmlEnumAttribute("205018")>
        Item205018

        <XmlEnumAttribute("205019")>
        Item205019

        <XmlEnumAttribute("205020")>
        Item205020

        <XmlEnumAttribute("205021")>
        Item205021

        <XmlEnumAttribute("205022")>
        Item205022

        <XmlEnumAttribute("205023")>
        Item205023

        ''' <summary>
        ''' 205024 has no member. Item205025 is 841.
        ''' </summary>
        <XmlEnumAttribute("205025")>
        Item205025

        ''' <summary>
        ''' 205026 has no member. Item205027 is 842 and starts a run without gaps to 205062 at 877.
        ''' </summary>
        <XmlEnumAttribute("205027")>
        Item205027

        <XmlEnumAttribute("205028")>
        Item205028

        <XmlEnumAttribute("205029")>
        Item205029

        <XmlEnumAttribute("205030")>
        Item205030

        <XmlEnumAttribute("205031")>
        Item205031

        <XmlEnumAttribute("205032")>
        Item205032

        <XmlEnumAttribute("205033")>
        Item205033

        <XmlEnumAttribute("205034")>
        Item205034

        <XmlEnumAttribute("205035")>
        Item205035

        <XmlEnumAttribute("205036")>
        Item205036

        <XmlEnumAttribute("205037")>
        Item205037

        <XmlEnumAttribute("205038")>
        Item205038

        <XmlEnumAttribute("205039")>
        Item205039

        <XmlEnumAttribute("205040")>
        Item205040

        <XmlEnumAttribute("205041")>
        Item205041

        <XmlEnumAttribute("205042")>
        Item205042

        <XmlEnumAttribute("205043")>
        Item205043

        <XmlEnumAttribute("205044")>
        Item205044

        <XmlEnumAttribute("205045")>
        Item205045

        <XmlEnumAttribute("205046")>
        Item205046

        <XmlEnumAttribute("205047")>
        Item205047

        <XmlEnumAttribute("205048")>
        Item205048

        <XmlEnumAttribute("205049")>
        Item205049

        <XmlEnumAttribute("205050")>
        Item205050

        <XmlEnumAttribute("205051")>
        Item205051

        <XmlEnumAttribute("205052")>
        Item205052

        <XmlEnumAttribute("205053")>
        Item205053

        <XmlEnumAttribute("205054")>
        Item205054

        <XmlEnumAttribute("205055")>
        Item205055

        <XmlEnumAttribute("205056")>
        Item205056

        <XmlEnumAttribute("205057")>
        Item205057

        <XmlEnumAttribute("205058")>
        Item205058

        <XmlEnumAttribute("205059")>
        Item205059

        <XmlEnumAttribute("205060")>
        Item205060

        <XmlEnumAttribute("205061")>
        Item205061

        <XmlEnumAttribute("205062")>
        Item205062

        ''' <summary>
        ''' Item206000 opens the 206 series at 878.
        ''' </summary>
        <XmlEnumAttribute("206000")>
        Item206000

        <XmlEnumAttribute("206001")>
        Item206001

        <XmlEnumAttribute("206002")>
        Item206002

        <XmlEnumAttribute("206003")>
        Item206003

        <XmlEnumAttribute("206004")>
        Item206004

        <XmlEnumAttribute("206005")>
        Item206005

        <XmlEnumAttribute("206006")>
        Item206006

        <XmlEnumAttribute("206007")>
        Item206007

        <XmlEnumAttribute("206008")>
        Item206008

        <XmlEnumAttribute("206009")>
        Item206009

        <XmlEnumAttribute("206010")>
        Item206010

        <XmlEnumAttribute("206011")>
        Item206011

        <XmlEnumAttribute("206012")>
        Item206012

        <XmlEnumAttribute("206013")>
        Item206013

        <XmlEnumAttribute("206014")>
        Item206014

        <XmlEnumAttribute("206015")>
        Item206015

        <XmlEnumAttribute("206016")>
        Item206016

        <XmlEnumAttribute("206017")>
        Item206017

        <XmlEnumAttribute("206018")>
        Item206018

        <XmlEnumAttribute("206019")>
        Item206019

        <XmlEnumAttribute("206020")>
        Item206020

        <XmlEnumAttribute("206021")>
        Item206021

        ''' <summary>
        ''' 206022 has no member. Item206023 is 900.
        ''' </summary>
        <XmlEnumAttribute("206023")>
        Item206023

        ''' <summary>
        ''' 206024 has no member. Item206025 is 901, and codes run to 206066 at 942.
        ''' </summary>
        <XmlEnumAttribute("206025")>
        Item206025

        <XmlEnumAttribute("206026")>
        Item206026

        <XmlEnumAttribute("206027")>
        Item206027

        <XmlEnumAttribute("206028")>
        Item206028

        <XmlEnumAttribute("206029")>
        Item206029

        <XmlEnumAttribute("206030")>
        Item206030

        <XmlEnumAttribute("206031")>
        Item206031

        <XmlEnumAttribute("206032")>
        Item206032

        <XmlEnumAttribute("206033")>
        Item206033

        <XmlEnumAttribute("206034")>
        Item206034

        <XmlEnumAttribute("206035")>
        Item206035

        <XmlEnumAttribute("206036")>
        Item206036

        <XmlEnumAttribute("206037")>
        Item206037

        <XmlEnumAttribute("206038")>
        Item206038

        <XmlEnumAttribute("206039")>
        Item206039

        <XmlEnumAttribute("206040")>
        Item206040

        <XmlEnumAttribute("206041")>
        Item206041

        <XmlEnumAttribute("206042")>
        Item206042

        <XmlEnumAttribute("206043")>
        Item206043

        <XmlEnumAttribute("206044")>
        Item206044

        <XmlEnumAttribute("206045")>
        Item206045

        <XmlEnumAttribute("206046")>
        Item206046

        <XmlEnumAttribute("206047")>
        Item206047

        <XmlEnumAttribute("206048")>
        Item206048

        <XmlEnumAttribute("206049")>
        Item206049

        <XmlEnumAttribute("206050")>
        Item206050

        <XmlEnumAttribute("206051")>
        Item206051

        <XmlEnumAttribute("206052")>
        Item206052

        <XmlEnumAttribute("206053")>
        Item206053

        <XmlEnumAttribute("206054")>
        Item206054

        <XmlEnumAttribute("206055")>
        Item206055

        <XmlEnumAttribute("206056")>
        Item206056

        <XmlEnumAttribute("206057")>
        Item206057

        <XmlEnumAttribute("206058")>
        Item206058

        <XmlEnumAttribute("206059")>
        Item206059

        <XmlEnumAttribute("206060")>
        Item206060

        <XmlEnumAttribute("206061")>
        Item206061

        <XmlEnumAttribute("206062")>
        Item206062

        <XmlEnumAttribute("206063")>
        Item206063

        <XmlEnumAttribute("206064")>
        Item206064

        <XmlEnumAttribute("206065")>
        Item206065

        <XmlEnumAttribute("206066")>
        Item206066

        ''' <summary>
        ''' Item207000 opens the 207 series at 943.
        ''' </summary>
        <XmlEnumAttribute("207000")>
        Item207000

        <XmlEnumAttribute("207001")>
        Item207001

        <XmlEnumAttribute("207002")>
        Item207002

        <XmlEnumAttribute("207003")>
        Item207003

        <XmlEnumAttribute("207004")>
        Item207004

        <XmlEnumAttribute("207005")>
        Item207005

        <XmlEnumAttribute("207006")>
        Item207006

        <XmlEnumAttribute("207007")>
        Item207007

        <XmlEnumAttribute("207008")>
        Item207008

        <XmlEnumAttribute("207009")>
        Item207009

        <XmlEnumAttribute("207010")>
        Item207010

        <XmlEnumAttribute("207011")>
        Item207011

        <XmlEnumAttribute("207012")>
        Item207012

        <XmlEnumAttribute("207013")>
        Item207013

        <XmlEnumAttribute("207014")>
        Item207014

        <XmlEnumAttribute("207015")>
        Item207015

        <XmlEnumAttribute("207016")>
        Item207016

        <XmlEnumAttribute("207017")>
        Item207017

        <XmlEnumAttribute("207018")>
        Item207018

        <XmlEnumAttribute("207019")>
        Item207019

        <XmlEnumAttribute("207020")>
        Item207020

        ''' <summary>
        ''' 207021 has no member. Item207022 is 964.
        ''' </summary>
        <XmlEnumAttribute("207022")>
        Item207022

        <XmlEnumAttribute("207023")>
        Item207023

        <XmlEnumAttribute("207024")>
        Item207024

        <XmlEnumAttribute("207025")>
        Item207025

        <XmlEnumAttribute("207026")>
        Item207026

        <XmlEnumAttribute("207027")>
        Item207027

        <XmlEnumAttribute("207028")>
        Item207028

        <XmlEnumAttribute("207029")>
        Item207029

        <XmlEnumAttribute("207030")>
        Item207030

        ''' <summary>
        ''' 207031 has no member. Item207032 is 973, and codes run to 207062 at 1003.
        ''' </summary>
        <XmlEnumAttribute("207032")>
        Item207032

        <XmlEnumAttribute("207033")>
        Item207033

        <XmlEnumAttribute("207034")>
        Item207034

        <XmlEnumAttribute("207035")>
        Item207035

        <XmlEnumAttribute("207036")>
        Item207036

        <XmlEnumAttribute("207037")>
        Item207037

        <XmlEnumAttribute("207038")>
        Item207038

        <XmlEnumAttribute("207039")>
        Item207039

        <XmlEnumAttribute("207040")>
        Item207040

        <XmlEnumAttribute("207041")>
        Item207041

        <XmlEnumAttribute("207042")>
        Item207042

        <XmlEnumAttribute("207043")>
        Item207043

        <XmlEnumAttribute("207044")>
        Item207044

        <XmlEnumAttribute("207045")>
        Item207045

        <XmlEnumAttribute("207046")>
        Item207046

        <XmlEnumAttribute("207047")>
        Item207047

        <XmlEnumAttribute("207048")>
        Item207048

        <XmlEnumAttribute("207049")>
        Item207049

        <XmlEnumAttribute("207050")>
        Item207050

        <XmlEnumAttribute("207051")>
        Item207051

        <XmlEnumAttribute("207052")>
        Item207052

        <XmlEnumAttribute("207053")>
        Item207053

        <XmlEnumAttribute("207054")>
        Item207054

        <XmlEnumAttribute("207055")>
        Item207055

        <XmlEnumAttribute("207056")>
        Item207056

        <XmlEnumAttribute("207057")>
        Item207057

        <XmlEnumAttribute("207058")>
        Item207058

        <XmlEnumAttribute("207059")>
        Item207059

        <XmlEnumAttribute("207060")>
        Item207060

        <XmlEnumAttribute("207061")>
        Item207061

        <XmlEnumAttribute("207062")>
        Item207062

        ''' <summary>
        ''' Item208000 opens the 208 series at 1004.
        ''' </summary>
        <XmlEnumAttribute("208000")>
        Item208000

        <XmlEnumAttribute("208001")>
        Item208001

        <XmlEnumAttribute("208002")>
        Item208002

        <XmlEnumAttribute("208003")>
        Item208003

        <XmlEnumAttribute("208004")>
        Item208004

        <XmlEnumAttribute("208005")>
        Item208005

        <XmlEnumAttribute("208006")>
        Item208006

        <XmlEnumAttribute("208007")>
        Item208007

        <XmlEnumAttribute("208008")>
        Item208008

        <XmlEnumAttribute("208009")>
        Item208009

        <XmlEnumAttribute("208010")>
        Item208010

        <XmlEnumAttribute("208011")>
        Item208011

        <XmlEnumAttribute("208012")>
        Item208012

        <XmlEnumAttribute("208013")>
        Item208013

        <XmlEnumAttribute("208014")>
        Item208014

        <XmlEnumAttribute("208015")>
        Item208015

        <XmlEnumAttribute("208016")>
        Item208016

        <XmlEnumAttribute("208017")>
        Item208017

        <XmlEnumAttribute("208018")>
        Item208018

        <XmlEnumAttribute("208019")>
        Item208019

        <XmlEnumAttribute("208020")>
        Item208020

        <XmlEnumAttribute("208021")>
        Item208021

        <XmlEnumAttribute("208022")>
        Item208022

        <XmlEnumAttribute("208023")>
        Item208023

        <XmlEnumAttribute("208024")>
        Item208024

        <XmlEnumAttribute("208025")>
        Item208025

        <XmlEnumAttribute("208026")>
        Item208026

        <XmlEnumAttribute("208027")>
        Item208027

        <XmlEnumAttribute("208028")>
        Item208028

        ''' <summary>
        ''' Four members, values 1033 to 1036, share the text 208030. 208029 has no member and fails
        ''' on read.
        ''' </summary>
        <XmlEnumAttribute("208030")>
        Item208030

        ''' <summary>
        ''' Item2080301 is 1034. Enum.Parse accepts the name "Item2080301" and returns this member.
        ''' It does not accept "208030" as a way to reach it, and the name alone does not show that
        ''' its XML text is 208030.
        ''' </summary>
        <XmlEnumAttribute("208030")>
        Item2080301

        <XmlEnumAttribute("208030")>
        Item2080302

        <XmlEnumAttribute("208030")>
        Item2080303

        ''' <summary>
        ''' Item208031 is 1037, after the four members for 208030 at 1033 to 1036.
        ''' </summary>
        <XmlEnumAttribute("208031")>
        Item208031

        <XmlEnumAttribute("208032")>
        Item208032

        ''' <summary>
        ''' 208033 has no member. Item208034 is 1039.
        ''' </summary>
        <XmlEnumAttribute("208034")>
        Item208034

        <XmlEnumAttribute("208035")>
        Item208035

        <XmlEnumAttribute("208036")>
        Item208036

        <XmlEnumAttribute("208037")>
        Item208037

        <XmlEnumAttribute("208038")>
        Item208038

        <XmlEnumAttribute("208039")>
        Item208039

        <XmlEnumAttribute("208040")>
        Item208040

        <XmlEnumAttribute("208041")>
        Item208041

        <XmlEnumAttribute("208042")>
        Item208042

        <XmlEnumAttribute("208043")>
        Item208043

        <XmlEnumAttribute("208044")>
        Item208044

        <XmlEnumAttribute("208045")>
        Item208045

        <XmlEnumAttribute("208046")>
        Item208046

        <XmlEnumAttribute("208047")>
        Item208047

        <XmlEnumAttribute("208048")>
        Item208048

        <XmlEnumAttribute("208049")>
        Item208049

        <XmlEnumAttribute("208050")>
        Item208050

        <XmlEnumAttribute("208051")>
        Item208051

        ''' <summary>
        ''' Item209000 opens the 209 series at 1057 and runs unbroken to 209015 at 1072.
        ''' </summary>
        <XmlEnumAttribute("209000")>
        Item209000

        <XmlEnumAttribute("209001")>
        Item209001

        <XmlEnumAttribute("209002")>
        Item209002

        <XmlEnumAttribute("209003")>
        Item209003

        <XmlEnumAttribute("209004")>
        Item209004

        <XmlEnumAttribute("209005")>
        Item209005

        <XmlEnumAttribute("209006")>
        Item209006

        <XmlEnumAttribute("209007")>
        Item209007

        <XmlEnumAttribute("209008")>
        Item209008

        <XmlEnumAttribute("209009")>
        Item209009

        <XmlEnumAttribute("209010")>
        Item209010

        <XmlEnumAttribute("209011")>
        Item209011

        <XmlEnumAttribute("209012")>
        Item209012

        <XmlEnumAttribute("209013")>
        Item209013

        <XmlEnumAttribute("209014")>
        Item209014

        <XmlEnumAttribute("209015")>
        Item209015

        ''' <summary>
        ''' The sixteen codes from 209016 to 209031 have no member. Item209032 is 1073.
        ''' </summary>
        <XmlEnumAttribute("209032")>
        Item209032

        <XmlEnumAttribute("209033")>
        Item209033

        <XmlEnumAttribute("209034")>
        Item209034

        ''' <summary>
        ''' The codes from 209035 to 209057 have no member. Item209058 is 1076.
        ''' </summary>
        <XmlEnumAttribute("209058")>
        Item209058

        ''' <summary>
        ''' 209059 has no member. Item209060 is 1077, and codes run to 209074 at 1091.
        ''' </summary>
        <XmlEnumAttribute("209060")>
        Item209060

        <XmlEnumAttribute("209061")>
        Item209061

        <XmlEnumAttribute("209062")>
        Item209062

        <XmlEnumAttribute("209063")>
        Item209063

        <XmlEnumAttribute("209064")>
        Item209064

        <XmlEnumAttribute("209065")>
        Item209065

        <XmlEnumAttribute("209066")>
        Item209066

        <XmlEnumAttribute("209067")>
        Item209067

        <XmlEnumAttribute("209068")>
        Item209068

        <XmlEnumAttribute("209069")>
        Item209069

        <XmlEnumAttribute("209070")>
        Item209070

        <XmlEnumAttribute("209071")>
        Item209071

        <XmlEnumAttribute("209072")>
        Item209072

        <XmlEnumAttribute("209073")>
        Item209073

        <XmlEnumAttribute("209074")>
        Item209074

        ''' <summary>
        ''' Item210000 opens the 210 series at 1092.
        ''' </summary>
        <XmlEnumAttribute("210000")>
        Item210000

        <XmlEnumAttribute("210001")>
        Item210001

        <XmlEnumAttribute("210002")>
        Item210002

        <XmlEnumAttribute("210003")>
        Item210003

        <XmlEnumAttribute("210004")>
        Item210004

        <XmlEnumAttribute("210005")>
        Item210005

        <XmlEnumAttribute("210006")>
        Item210006

        <XmlEnumAttribute("210007")>
        Item210007

        <XmlEnumAttribute("210008")>
        Item210008

        <XmlEnumAttribute("210009")>
        Item210009

        <XmlEnumAttribute("210010")>
        Item210010

        <XmlEnumAttribute("210011")>
        Item210011

        <XmlEnumAttribute("210012")>
        Item210012

        <XmlEnumAttribute("210013")>
        Item210013

        <XmlEnumAttribute("210014")>
        Item210014

        <XmlEnumAttribute("210015")>
        Item210015

        <XmlEnumAttribute("210016")>
        Item210016

        <XmlEnumAttribute("210017")>
        Item210017

        <XmlEnumAttribute("210018")>
        Item210018

        <XmlEnumAttribute("210019")>
        Item210019

        <XmlEnumAttribute("210020")>
        Item210020

        <XmlEnumAttribute("210021")>
        Item210021

        <XmlEnumAttribute("210022")>
        Item210022

        <XmlEnumAttribute("210023")>
        Item210023

        <XmlEnumAttribute("210024")>
        Item210024

        <XmlEnumAttribute("210025")>
        Item210025

        <XmlEnumAttribute("210026")>
        Item210026

        <XmlEnumAttribute("210027")>
        Item210027

        <XmlEnumAttribute("210028")>
        Item210028

        <XmlEnumAttribute("210029")>
        Item210029

        <XmlEnumAttribute("210030")>
        Item210030

        <XmlEnumAttribute("210031")>
        Item210031

        <XmlEnumAttribute("210032")>
        Item210032

        <XmlEnumAttribute("210033")>
        Item210033

        <XmlEnumAttribute("210034")>
        Item210034

        <XmlEnumAttribute("210035")>
        Item210035

        <XmlEnumAttribute("210036")>
        Item210036

        <XmlEnumAttribute("210037")>
        Item210037

        <XmlEnumAttribute("210038")>
        Item210038

        <XmlEnumAttribute("210039")>
        Item210039

        <XmlEnumAttribute("210040")>
        Item210040

        ''' <summary>
        ''' Five members, Item210041 and Item2100411 to Item2100414, values 1133 to 1137, all write
        ''' 210041. The XML cannot tell them apart.
        ''' </summary>
        <XmlEnumAttribute("210041")>
        Item210041

        <XmlEnumAttribute("210041")>
        Item2100411

        <XmlEnumAttribute("210041")>
        Item2100412

        <XmlEnumAttribute("210041")>
        Item2100413

        <XmlEnumAttribute("210041")>
        Item2100414

        ''' <summary>
        ''' Item210042 is 1138, after the five members for 210041 at 1133 to 1137.
        ''' </summary>
        <XmlEnumAttribute("210042")>
        Item210042

        <XmlEnumAttribute("210043")>
        Item210043

        <XmlEnumAttribute("210044")>
        Item210044

        <XmlEnumAttribute("210045")>
        Item210045

        <XmlEnumAttribute("210046")>
        Item210046

        <XmlEnumAttribute("210047")>
        Item210047

        <XmlEnumAttribute("210048")>
        Item210048

        <XmlEnumAttribute("210049")>
        Item210049

        <XmlEnumAttribute("210050")>
        Item210050

        <XmlEnumAttribute("210051")>
        Item210051

        <XmlEnumAttribute("210052")>
        Item210052

        <XmlEnumAttribute("210053")>
        Item210053

        <XmlEnumAttribute("210054")>
        Item210054

        <XmlEnumAttribute("210055")>
        Item210055

        <XmlEnumAttribute("210056")>
        Item210056

        <XmlEnumAttribute("210057")>
        Item210057

        <XmlEnumAttribute("210058")>
        Item210058

        <XmlEnumAttribute("210059")>
        Item210059

        <XmlEnumAttribute("210060")>
        Item210060

        <XmlEnumAttribute("210061")>
        Item210061

        <XmlEnumAttribute("210062")>
        Item210062

        ''' <summary>
        ''' Item211000 opens the 211 series at 1159 and runs unbroken to 211044 at 1203.
        ''' </summary>
        <XmlEnumAttribute("211000")>
        Item211000

        <XmlEnumAttribute("211001")>
        Item211001

        <XmlEnumAttribute("211002")>
        Item211002

        <XmlEnumAttribute("211003")>
        Item211003

        <XmlEnumAttribute("211004")>
        Item211004

        <XmlEnumAttribute("211005")>
        Item211005

        <XmlEnumAttribute("211006")>
        Item211006

        <XmlEnumAttribute("211007")>
        Item211007

        <XmlEnumAttribute("211008")>
        Item211008

        <XmlEnumAttribute("211009")>
        Item211009

        <XmlEnumAttribute("211010")>
        Item211010

        <XmlEnumAttribute("211011")>
        Item211011

        <XmlEnumAttribute("211012")>
        Item211012

        <XmlEnumAttribute("211013")>
        Item211013

        <XmlEnumAttribute("211014")>
        Item211014

        <XmlEnumAttribute("211015")>
        Item211015

        <XmlEnumAttribute("211016")>
        Item211016

        <XmlEnumAttribute("211017")>
        Item211017

        <XmlEnumAttribute("211018")>
        Item211018

        <XmlEnumAttribute("211019")>
        Item211019

        <XmlEnumAttribute("211020")>
        Item211020

        <XmlEnumAttribute("211021")>
        Item211021

        <XmlEnumAttribute("211022")>
        Item211022

        <XmlEnumAttribute("211023")>
        Item211023

        <XmlEnumAttribute("211024")>
        Item211024

        <XmlEnumAttribute("211025")>
        Item211025

        <XmlEnumAttribute("211026")>
        Item211026

        <XmlEnumAttribute("211027")>
        Item211027

        <XmlEnumAttribute("211028")>
        Item211028

        <XmlEnumAttribute("211029")>
        Item211029

        <XmlEnumAttribute("211030")>
        Item211030

        <XmlEnumAttribute("211031")>
        Item211031

        <XmlEnumAttribute("211032")>
        Item211032

        <XmlEnumAttribute("211033")>
        Item211033

        <XmlEnumAttribute("211034")>
        Item211034

        <XmlEnumAttribute("211035")>
        Item211035

        <XmlEnumAttribute("211036")>
        Item211036

        <XmlEnumAttribute("211037")>
        Item211037

        <XmlEnumAttribute("211038")>
        Item211038

        <XmlEnumAttribute("211039")>
        Item211039

        <XmlEnumAttribute("211040")>
        Item211040

        <XmlEnumAttribute("211041")>
        Item211041

        <XmlEnumAttribute("211042")>
        Item211042

        <XmlEnumAttribute("211043")>
        Item211043

        <XmlEnumAttribute("211044")>
        Item211044

        ''' <summary>
        ''' Item212000 opens the 212 series at 1204. It holds five codes, 212000 to 212004.
        ''' </summary>
        <XmlEnumAttribute("212000")>
        Item212000

        <XmlEnumAttribute("212001")>
        Item212001

        <XmlEnumAttribute("212002")>
        Item212002

        <XmlEnumAttribute("212003")>
        Item212003

        <XmlEnumAttribute("212004")>
        Item212004

        ''' <summary>
        ''' Item213000 is 1209. The 213 series holds six codes, ending at 213005 with 1214.
        ''' </summary>
        <XmlEnumAttribute("213000")>
        Item213000

        <XmlEnumAttribute("213001")>
        Item213001

        <XmlEnumAttribute("213002")>
        Item213002

        <XmlEnumAttribute("213003")>
        Item213003

        <XmlEnumAttribute("213004")>
        Item213004

        <XmlEnumAttribute("213005")>
        Item213005

        ''' <summary>
        ''' Item214000 is 1215.
        ''' </summary>
        <XmlEnumAttribute("214000")>
        Item214000

        <XmlEnumAttribute("214001")>
        Item214001

        <XmlEnumAttribute("214002")>
        Item214002

        <XmlEnumAttribute("214003")>
        Item214003

        ''' <summary>
        ''' Item214004, Item2140041 and Item2140042, values 1219 to 1221, all write 214004.
        ''' </summary>
        <XmlEnumAttribute("214004")>
        Item214004

        <XmlEnumAttribute("214004")>
        Item2140041

        <XmlEnumAttribute("214004")>
        Item2140042

        ''' <summary>
        ''' Item215000 is 1222. CType(1222, FreightCostCodeContentType) gives this member, which
        ''' writes 215000. CType(1225, FreightCostCodeContentType) gives Item2150021, which writes
        ''' 215002, the same text as 1224. CType(215000, FreightCostCodeContentType) compiles too,
        ''' but it gives a value with no member.
        ''' </summary>
        <XmlEnumAttribute("215000")>
        Item215000

        <XmlEnumAttribute("215001")>
        Item215001

        ''' <summary>
        ''' Item215002 (1224) and Item2150021 (1225) share the text 215002. 215003 has no member.
        ''' </summary>
        <XmlEnumAttribute("215002")>
        Item215002

        <XmlEnumAttribute("215002")>
        Item2150021

        ''' <summary>
        ''' Item215004 is 1226, between the 215002 pair and the 215005 group.
        ''' </summary>
        <XmlEnumAttribute("215004")>
        Item215004

        ''' <summary>
        ''' Four members, values 1227 to 1230, all write 215005.
        ''' </summary>
        <XmlEnumAttribute("215005")>
        Item215005

        <XmlEnumAttribute("215005")>
        Item2150051

        <XmlEnumAttribute("215005")>
        Item2150052

        <XmlEnumAttribute("215005")>
        Item2150053

        ''' <summary>
        ''' Item215006 is 1231, after the four members for 215005. The 215 series ends at 215011
        ''' with 1236.
        ''' </summary>
        <XmlEnumAttribute("215006")>
        Item215006

        <XmlEnumAttribute("215007")>
        Item215007

        <XmlEnumAttribute("215008")>
        Item215008

        <XmlEnumAttribute("215009")>
        Item215009

        <XmlEnumAttribute("215010")>
        Item215010

        <XmlEnumAttribute("215011")>
        Item215011

        ''' <summary>
        ''' Item216000 opens the 216 series at 1237.
        ''' </summary>
        <XmlEnumAttribute("216000")>
        Item216000

        <XmlEnumAttribute("216001")>
        Item216001

        <XmlEnumAttribute("216002")>
        Item216002

        <XmlEnumAttribute("216003")>
        Item216003

        <XmlEnumAttribute("216004")>
        Item216004

        <XmlEnumAttribute("216005")>
        Item216005

        <XmlEnumAttribute("216006")>
        Item216006

        <XmlEnumAttribute("216007")>
        Item216007

        <XmlEnumAttribute("216008")>
        Item216008

        <XmlEnumAttribute("216009")>
        Item216009

        <XmlEnumAttribute("216010")>
        Item216010

        <XmlEnumAttribute("216011")>
        Item216011

        <XmlEnumAttribute("216012")>
        Item216012

        <XmlEnumAttribute("216013")>
        Item216013

        <XmlEnumAttribute("216014")>
        Item216014

        <XmlEnumAttribute("216015")>
        Item216015

        ''' <summary>
        ''' Item216016 and Item2160161 to Item2160163, values 1253 to 1256, all write 216016.
        ''' </summary>
        <XmlEnumAttribute("216016")>
        Item216016

        <XmlEnumAttribute("216016")>
        Item2160161

        <XmlEnumAttribute("216016")>
        Item2160162

        <XmlEnumAttribute("216016")>
        Item2160163

        ''' <summary>
        ''' Item216017 is 1257, after the four members for 216016.
        ''' </summary>
        <XmlEnumAttribute("216017")>
        Item216017

        ''' <summary>
        ''' 216018 has no member. Item216019 is 1258.
        ''' </summary>
        <XmlEnumAttribute("216019")>
        Item216019

        <XmlEnumAttribute("216020")>
        Item216020

        <XmlEnumAttribute("216021")>
        Item216021

        <XmlEnumAttribute("216022")>
        Item216022

        <XmlEnumAttribute("216023")>
        Item216023

        <XmlEnumAttribute("216024")>
        Item216024

        <XmlEnumAttribute("216025")>
        Item216025

        <XmlEnumAttribute("216026")>
        Item216026

        <XmlEnumAttribute("216027")>
        Item216027

        <XmlEnumAttribute("216028")>
        Item216028

        <XmlEnumAttribute("216029")>
        Item216029

        <XmlEnumAttribute("216030")>
        Item216030

        ''' <summary>
        ''' Item216031, Item2160311 and Item2160312, values 1270 to 1272, share the text 216031.
        ''' </summary>
        <XmlEnumAttribute("216031")>
        Item216031

        <XmlEnumAttribute("216031")>
        Item2160311

        <XmlEnumAttribute("216031")>
        Item2160312

        ''' <summary>
        ''' Item216032 is 1273, after the three members for 216031.
        ''' </summary>
        <XmlEnumAttribute("216032")>
        Item216032

        <XmlEnumAttribute("216033")>
        Item216033

        <XmlEnumAttribute("216034")>
        Item216034

        <XmlEnumAttribute("216035")>
        Item216035

        <XmlEnumAttribute("216036")>
        Item216036

        <XmlEnumAttribute("216037")>
        Item216037

        <XmlEnumAttribute("216038")>
        Item216038

        <XmlEnumAttribute("216039")>
        Item216039

        <XmlEnumAttribute("216040")>
        Item216040

        <XmlEnumAttribute("216041")>
        Item216041

        <XmlEnumAttribute("216042")>
        Item216042

        ''' <summary>
        ''' 216043 has no member. Item216044 is 1284, and codes run unbroken to 216094.
        ''' </summary>
        <XmlEnumAttribute("216044")>
        Item216044

        <XmlEnumAttribute("216045")>
        Item216045

        <XmlEnumAttribute("216046")>
        Item216046

        <XmlEnumAttribute("216047")>
        Item216047

        <XmlEnumAttribute("216048")>
        Item216048

        <XmlEnumAttribute("216049")>
        Item216049

        <XmlEnumAttribute("216050")>
        Item216050

        <XmlEnumAttribute("216051")>
        Item216051

        <XmlEnumAttribute("216052")>
        Item216052

        <XmlEnumAttribute("216053")>
        Item216053

        <XmlEnumAttribute("216054")>
        Item216054

        <XmlEnumAttribute("216055")>
        Item216055

        <XmlEnumAttribute("216056")>
        Item216056

        <XmlEnumAttribute("216057")>
        Item216057

        <XmlEnumAttribute("216058")>
        Item216058

        <XmlEnumAttribute("216059")>
        Item216059

        <XmlEnumAttribute("216060")>
        Item216060

        <XmlEnumAttribute("216061")>
        Item216061

        <XmlEnumAttribute("216062")>
        Item216062

        <XmlEnumAttribute("216063")>
        Item216063

        <XmlEnumAttribute("216064")>
        Item216064

        <XmlEnumAttribute("216065")>
        Item216065

        <XmlEnumAttribute("216066")>
        Item216066

        <XmlEnumAttribute("216067")>
        Item216067

        <XmlEnumAttribute("216068")>
        Item216068

        <XmlEnumAttribute("216069")>
        Item216069

        <XmlEnumAttribute("216070")>
        Item216070

        <XmlEnumAttribute("216071")>
        Item216071

        <XmlEnumAttribute("216072")>
        Item216072

        <XmlEnumAttribute("216073")>
        Item216073

        <XmlEnumAttribute("216074")>
        Item216074

        <XmlEnumAttribute("216075")>
        Item216075

        <XmlEnumAttribute("216076")>
        Item216076

        <XmlEnumAttribute("216077")>
        Item216077

        <XmlEnumAttribute("216078")>
        Item216078

        <XmlEnumAttribute("216079")>
        Item216079

        <XmlEnumAttribute("216080")>
        Item216080

        <XmlEnumAttribute("216081")>
        Item216081

        <XmlEnumAttribute("216082")>
        Item216082

        <XmlEnumAttribute("216083")>
        Item216083

        <XmlEnumAttribute("216084")>
        Item216084

        <XmlEnumAttribute("216085")>
        Item216085

        <XmlEnumAttribute("216086")>
        Item216086

        <XmlEnumAttribute("216087")>
        Item216087

        <XmlEnumAttribute("216088")>
        Item216088

        <XmlEnumAttribute("216089")>
        Item216089

        <XmlEnumAttribute("216090")>
        Item216090

        <XmlEnumAttribute("216091")>
        Item216091

        <XmlEnumAttribute("216092")>
        Item216092

        <XmlEnumAttribute("216093")>
        Item216093

        ''' <summary>
        ''' Item216094, with value 1334, is the last code starting with 2. No text from 216095 up to
        ''' 299999 has a member.
        ''' </summary>
        <XmlEnumAttribute("216094")>
        Item216094

        ''' <summary>
        ''' From here the codes start with 3, beginning at value 1335.
        ''' </summary>
        <XmlEnumAttribute("300000")>
        Item300000

        ''' <summary>
        ''' Item300999 is 1336.
        ''' </summary>
        <XmlEnumAttribute("300999")>
        Item300999

        <XmlEnumAttribute("301000")>
        Item301000

        ''' <summary>
        ''' Item301001, Item3010011 and Item3010012, values 1338 to 1340, all write 301001.
        ''' </summary>
        <XmlEnumAttribute("301001")>
        Item301001

        <XmlEnumAttribute("301001")>
        Item3010011

        <XmlEnumAttribute("301001")>
        Item3010012

        ''' <summary>
        ''' Four members, values 1341 to 1344, all write 301002. They directly follow a separate
        ''' group for 301001, so a value moving between the two groups changes the written code.
        ''' </summary>
        <XmlEnumAttribute("301002")>
        Item301002

        <XmlEnumAttribute("301002")>
        Item3010021

        <XmlEnumAttribute("301002")>
        Item3010022

        <XmlEnumAttribute("301002")>
        Item3010023

        ''' <summary>
        ''' Item301003 is 1345, following the four members for 301002.
        ''' </summary>
        <XmlEnumAttribute("301003")>
        Item301003

        <XmlEnumAttribute("301004")>
        Item301004

        <XmlEnumAttribute("301005")>
        Item301005

        <XmlEnumAttribute("301006")>
        Item301006

        <XmlEnumAttribute("301007")>
        Item301007

        <XmlEnumAttribute("301008")>
        Item301008

        <XmlEnumAttribute("301009")>
        Item301009

        <XmlEnumAttribute("301010")>
        Item301010

        ''' <summary>
        ''' Item301011 and Item3010111 to Item3010113, values 1353 to 1356, share the text 301011.
        ''' </summary>
        <XmlEnumAttribute("301011")>
        Item301011

        <XmlEnumAttribute("301011")>
        Item3010111

        <XmlEnumAttribute("301011")>
        Item3010112

        <XmlEnumAttribute("301011")>
        Item3010113

        ''' <summary>
        ''' Item301012 is 1357, between the 301011 and 301013 groups. It is the only single member
        ''' there, so a value test for exactly 1357 means exactly 301012.
        ''' </summary>
        <XmlEnumAttribute("301012")>
        Item301012

        ''' <summary>
        ''' Item301013 (1358) and Item3010131 (1359) both write 301013.
        ''' </summary>
        <XmlEnumAttribute("301013")>
        Item301013

        <XmlEnumAttribute("301013")>
        Item3010131

        ''' <summary>
        ''' Item301014 is 1360, and codes run unbroken to 301030 at 1376.
        ''' </summary>
        <XmlEnumAttribute("301014")>
        Item301014

        <XmlEnumAttribute("301015")>
        Item301015

        <XmlEnumAttribute("301016")>
        Item301016

        <XmlEnumAttribute("301017")>
        Item301017

        <XmlEnumAttribute("301018")>
        Item301018

        <XmlEnumAttribute("301019")>
        Item301019

        <XmlEnumAttribute("301020")>
        Item301020

        <XmlEnumAttribute("301021")>
        Item301021

        <XmlEnumAttribute("301022")>
        Item301022

        <XmlEnumAttribute("301023")>
        Item301023

        <XmlEnumAttribute("301024")>
        Item301024

        <XmlEnumAttribute("301025")>
        Item301025

        <XmlEnumAttribute("301026")>
        Item301026

        <XmlEnumAttribute("301027")>
        Item301027

        <XmlEnumAttribute("301028")>
        Item301028

        <XmlEnumAttribute("301029")>
        Item301029

        <XmlEnumAttribute("301030")>
        Item301030

        ''' <summary>
        ''' Item301031 (1377) and Item3010311 (1378) both write 301031.
        ''' </summary>
        <XmlEnumAttribute("301031")>
        Item301031

        <XmlEnumAttribute("301031")>
        Item3010311

        ''' <summary>
        ''' Item301032 is 1379.
        ''' </summary>
        <XmlEnumAttribute("301032")>
        Item301032

        <XmlEnumAttribute("301033")>
        Item301033

        <XmlEnumAttribute("301034")>
        Item301034

        <XmlEnumAttribute("301035")>
        Item301035

        <XmlEnumAttribute("301036")>
        Item301036

        <XmlEnumAttribute("301037")>
        Item301037

        <XmlEnumAttribute("301038")>
        Item301038

        <XmlEnumAttribute("301039")>
        Item301039

        <XmlEnumAttribute("301040")>
        Item301040

        <XmlEnumAttribute("301041")>
        Item301041

        <XmlEnumAttribute("301042")>
        Item301042

        <XmlEnumAttribute("301043")>
        Item301043

        <XmlEnumAttribute("301044")>
        Item301044

        <XmlEnumAttribute("301045")>
        Item301045

        <XmlEnumAttribute("301046")>
        Item301046

        <XmlEnumAttribute("301047")>
        Item301047

        ''' <summary>
        ''' Seven members, Item301048 and Item3010481 to Item3010486, values 1395 to 1401, all write
        ''' 301048. This is the largest group of shared text after the one for 101021.
        ''' </summary>
        <XmlEnumAttribute("301048")>
        Item301048

        <XmlEnumAttribute("301048")>
        Item3010481

        <XmlEnumAttribute("301048")>
        Item3010482

        <XmlEnumAttribute("301048")>
        Item3010483

        <XmlEnumAttribute("301048")>
        Item3010484

        <XmlEnumAttribute("301048")>
        Item3010485

        <XmlEnumAttribute("301048")>
        Item3010486

        ''' <summary>
        ''' Item301049 is 1402, after the seven members for 301048.
        ''' </summary>
        <XmlEnumAttribute("301049")>
        Item301049

        <XmlEnumAttribute("301050")>
        Item301050

        <XmlEnumAttribute("301051")>
        Item301051

        <XmlEnumAttribute("301052")>
        Item301052

        <XmlEnumAttribute("301053")>
        Item301053

        <XmlEnumAttribute("301054")>
        Item301054

        <XmlEnumAttribute("301055")>
        Item301055

        <XmlEnumAttribute("301056")>
        Item301056

        <XmlEnumAttribute("301057")>
        Item301057

        <XmlEnumAttribute("301058")>
        Item301058

        <XmlEnumAttribute("301059")>
        Item301059

        <XmlEnumAttribute("301060")>
        Item301060

        <XmlEnumAttribute("301061")>
        Item301061

        <XmlEnumAttribute("301062")>
        Item301062

        <XmlEnumAttribute("301063")>
        Item301063

        <XmlEnumAttribute("301064")>
        Item301064

        <XmlEnumAttribute("301065")>
        Item301065

        <XmlEnumAttribute("301066")>
        Item301066

        <XmlEnumAttribute("301067")>
        Item301067

        <XmlEnumAttribute("301068")>
        Item301068

        <XmlEnumAttribute("301069")>
        Item301069

        <XmlEnumAttribute("301070")>
        Item301070

        ''' <summary>
        ''' 301071 has no member. Item301072 is 1424.
        ''' </summary>
        <XmlEnumAttribute("301072")>
        Item301072

        <XmlEnumAttribute("301073")>
        Item301073

        <XmlEnumAttribute("301074")>
        Item301074

        <XmlEnumAttribute("301075")>
        Item301075

        <XmlEnumAttribute("301076")>
        Item301076

        <XmlEnumAttribute("301077")>
        Item301077

        <XmlEnumAttribute("301078")>
        Item301078

        ''' <summary>
        ''' Item302000 opens the 302 series at 1431.
        ''' </summary>
        <XmlEnumAttribute("302000")>
        Item302000

        <XmlEnumAttribute("302001")>
        Item302001

        <XmlEnumAttribute("302002")>
        Item302002

        <XmlEnumAttribute("302003")>
        Item302003

        ''' <summary>
        ''' Five members, values 1435 to 1439, all write 302004.
        ''' </summary>
        <XmlEnumAttribute("302004")>
        Item302004

        <XmlEnumAttribute("302004")>
        Item3020041

        <XmlEnumAttribute("302004")>
        Item3020042

        <XmlEnumAttribute("302004")>
        Item3020043

        <XmlEnumAttribute("302004")>
        Item3020044

        ''' <summary>
        ''' Item302005 is 1440, after the five members for 302004.
        ''' </summary>
        <XmlEnumAttribute("302005")>
        Item302005

        <XmlEnumAttribute("302006")>
        Item302006

        <XmlEnumAttribute("302007")>
        Item302007

        <XmlEnumAttribute("302008")>
        Item302008

        <XmlEnumAttribute("302009")>
        Item302009

        <XmlEnumAttribute("302010")>
        Item302010

        <XmlEnumAttribute("302011")>
        Item302011

        <XmlEnumAttribute("302012")>
        Item302012

        <XmlEnumAttribute("302013")>
        Item302013

        <XmlEnumAttribute("302014")>
        Item302014

        ''' <summary>
        ''' 302015 has no member. Item302016 is 1450. The codes starting with 3 end two members
        ''' later, at 302018 with 1452.
        ''' </summary>
        <XmlEnumAttribute("302016")>
        Item302016

        <XmlEnumAttribute("302017")>
        Item302017

        <XmlEnumAttribute("302018")>
        Item302018

        ''' <summary>
        ''' From here the codes start with 4, beginning at value 1453. 401002 has no member and
        ''' fails on read.
        ''' </summary>
        <XmlEnumAttribute("400000")>
        Item400000

        ''' <summary>
        ''' Item400999 is 1454.
        ''' </summary>
        <XmlEnumAttribute("400999")>
        Item400999

        <XmlEnumAttribute("401000")>
        Item401000

        <XmlEnumAttribute("401001")>
        Item401001

        ''' <summary>
        ''' Item401003 is 1457.
        ''' </summary>
        <XmlEnumAttribute("401003")>
        Item401003

        <XmlEnumAttribute("401004")>
        Item401004

        <XmlEnumAttribute("401005")>
        Item401005

        <XmlEnumAttribute("401006")>
        Item401006

        ''' <summary>
        ''' 401007 and 401008 have no member. Item401009 is 1461. 401010 to 401014 have no member
        ''' either, so the next accepted text is the shared 401015.
        ''' </summary>
        <XmlEnumAttribute("401009")>
        Item401009

        ''' <summary>
        ''' Item401015 (1462) and Item4010151 (1463) both write 401015.
        ''' </summary>
        <XmlEnumAttribute("401015")>
        Item401015

        <XmlEnumAttribute("401015")>
        Item4010151

        ''' <summary>
        ''' Item401016 is 1464, after the pair for 401015.
        ''' </summary>
        <XmlEnumAttribute("401016")>
        Item401016

        <XmlEnumAttribute("401017")>
        Item401017

        <XmlEnumAttribute("401018")>
        Item401018

        ''' <summary>
        ''' Item402000 opens the 402 series at 1467, running to 402007 at 1474.
        ''' </summary>
        <XmlEnumAttribute("402000")>
        Item402000

        <XmlEnumAttribute("402001")>
        Item402001

        <XmlEnumAttribute("402002")>
        Item402002

        <XmlEnumAttribute("402003")>
        Item402003

        <XmlEnumAttribute("402004")>
        Item402004

        <XmlEnumAttribute("402005")>
        Item402005

        <XmlEnumAttribute("402006")>
        Item402006

        <XmlEnumAttribute("402007")>
        Item402007

        ''' <summary>
        ''' From here the codes start with 5, beginning at value 1475.
        ''' </summary>
        <XmlEnumAttribute("500000")>
        Item500000

        ''' <summary>
        ''' Item500999 is 1476.
        ''' </summary>
        <XmlEnumAttribute("500999")>
        Item500999

        <XmlEnumAttribute("501000")>
        Item501000

        <XmlEnumAttribute("501001")>
        Item501001

        <XmlEnumAttribute("501002")>
        Item501002

        <XmlEnumAttribute("501003")>
        Item501003

        <XmlEnumAttribute("501004")>
        Item501004

        ''' <summary>
        ''' Item501005 and Item5010051 to Item5010053, values 1482 to 1485, all write 501005.
        ''' </summary>
        <XmlEnumAttribute("501005")>
        Item501005

        <XmlEnumAttribute("501005")>
        Item5010051

        <XmlEnumAttribute("501005")>
        Item5010052

        <XmlEnumAttribute("501005")>
        Item5010053

        ''' <summary>
        ''' Item501006 and its three suffixed companions, values 1486 to 1489, all write 501006.
        ''' </summary>
        <XmlEnumAttribute("501006")>
        Item501006

        <XmlEnumAttribute("501006")>
        Item5010061

        <XmlEnumAttribute("501006")>
        Item5010062

        <XmlEnumAttribute("501006")>
        Item5010063

        ''' <summary>
        ''' Item501007 (1490) and Item5010071 (1491) share the text 501007.
        ''' </summary>
        <XmlEnumAttribute("501007")>
        Item501007

        <XmlEnumAttribute("501007")>
        Item5010071

        ''' <summary>
        ''' Item501008 is 1492. It is the only single member between the 501007 pair and the 501009
        ''' group.
        ''' </summary>
        <XmlEnumAttribute("501008")>
        Item501008

        ''' <summary>
        ''' Four members, values 1493 to 1496, all write 501009.
        ''' </summary>
        <XmlEnumAttribute("501009")>
        Item501009

        <XmlEnumAttribute("501009")>
        Item5010091

        <XmlEnumAttribute("501009")>
        Item5010092

        <XmlEnumAttribute("501009")>
        Item5010093

        ''' <summary>
        ''' Item502000 is 1497.
        ''' </summary>
        <XmlEnumAttribute("502000")>
        Item502000

        <XmlEnumAttribute("502001")>
        Item502001

        ''' <summary>
        ''' Item502002, Item5020021 and Item5020022, values 1499 to 1501, share the text 502002.
        ''' </summary>
        <XmlEnumAttribute("502002")>
        Item502002

        <XmlEnumAttribute("502002")>
        Item5020021

        <XmlEnumAttribute("502002")>
        Item5020022

        ''' <summary>
        ''' Item502003 is 1502, after the three members for 502002. The 5 codes end at 502006 with
        ''' 1505.
        ''' </summary>
        <XmlEnumAttribute("502003")>
        Item502003

        <XmlEnumAttribute("502004")>
        Item502004

        <XmlEnumAttribute("502005")>
        Item502005

        <XmlEnumAttribute("502006")>
        Item502006

        ''' <summary>
        ''' From here the codes start with 6, beginning at value 1506. The list runs in ascending
        ''' order of the code text, so 600018 and 600926 sit before 600999.
        ''' </summary>
        <XmlEnumAttribute("600000")>
        Item600000

        ''' <summary>
        ''' Item600018 is 1507. 600001 to 600017 have no member.
        ''' </summary>
        <XmlEnumAttribute("600018")>
        Item600018

        ''' <summary>
        ''' Item600926 is 1508. Codes 600019 to 600925 have no member.
        ''' </summary>
        <XmlEnumAttribute("600926")>
        Item600926

        <XmlEnumAttribute("600999")>
        Item600999

        ''' <summary>
        ''' Item601000 is 1510.
        ''' </summary>
        <XmlEnumAttribute("601000")>
        Item601000

        <XmlEnumAttribute("601001")>
        Item601001

        <XmlEnumAttribute("601002")>
        Item601002

        ''' <summary>
        ''' Four members, values 1513 to 1516, all write 601003.
        ''' </summary>
        <XmlEnumAttribute("601003")>
        Item601003

        <XmlEnumAttribute("601003")>
        Item6010031

        <XmlEnumAttribute("601003")>
        Item6010032

        <XmlEnumAttribute("601003")>
        Item6010033

        ''' <summary>
        ''' Item601004 is 1517, after the four members for 601003.
        ''' </summary>
        <XmlEnumAttribute("601004")>
        Item601004

        <XmlEnumAttribute("601005")>
        Item601005

        <XmlEnumAttribute("601006")>
        Item601006

        <XmlEnumAttribute("601007")>
        Item601007

        <XmlEnumAttribute("601008")>
        Item601008

        ''' <summary>
        ''' Item602000 is 1522. The 602 series holds four codes, ending at 602003 with 1525.
        ''' </summary>
        <XmlEnumAttribute("602000")>
        Item602000

        <XmlEnumAttribute("602001")>
        Item602001

        <XmlEnumAttribute("602002")>
        Item602002

        <XmlEnumAttribute("602003")>
        Item602003

        ''' <summary>
        ''' Item603000 is 1526, running unbroken to 603010 at 1536.
        ''' </summary>
        <XmlEnumAttribute("603000")>
        Item603000

        <XmlEnumAttribute("603001")>
        Item603001

        <XmlEnumAttribute("603002")>
        Item603002

        <XmlEnumAttribute("603003")>
        Item603003

        <XmlEnumAttribute("603004")>
        Item603004

        <XmlEnumAttribute("603005")>
        Item603005

        <XmlEnumAttribute("603006")>
        Item603006

        <XmlEnumAttribute("603007")>
        Item603007

        <XmlEnumAttribute("603008")>
        Item603008

        <XmlEnumAttribute("603009")>
        Item603009

        <XmlEnumAttribute("603010")>
        Item603010

        ''' <summary>
        ''' Item604000 is 1537.
        ''' </summary>
        <XmlEnumAttribute("604000")>
        Item604000

        ''' <summary>
        ''' Item604001, Item6040011 and Item6040012, values 1538 to 1540, share the text 604001.
        ''' </summary>
        <XmlEnumAttribute("604001")>
        Item604001

        <XmlEnumAttribute("604001")>
        Item6040011

        <XmlEnumAttribute("604001")>
        Item6040012

        ''' <summary>
        ''' Item604002 is 1541, after the three members for 604001.
        ''' </summary>
        <XmlEnumAttribute("604002")>
        Item604002

        ''' <summary>
        ''' Item605000, at 1542, is the only member whose code starts with 605.
        ''' </summary>
        <XmlEnumAttribute("605000")>
        Item605000

        ''' <summary>
        ''' Item606000 is 1543.
        ''' </summary>
        <XmlEnumAttribute("606000")>
        Item606000

        ''' <summary>
        ''' Item606003 (1544) and Item6060031 (1545) both write 606003. 606001 and 606002 have no
        ''' member.
        ''' </summary>
        <XmlEnumAttribute("606003")>
        Item606003

        <XmlEnumAttribute("606003")>
        Item6060031

        ''' <summary>
        ''' Item606004 is 1546, after the pair for 606003. Codes run to 606009 at 1551.
        ''' </summary>
        <XmlEnumAttribute("606004")>
        Item606004

        <XmlEnumAttribute("606005")>
        Item606005

        <XmlEnumAttribute("606006")>
        Item606006

        <XmlEnumAttribute("606007")>
        Item606007

        <XmlEnumAttribute("606008")>
        Item606008

        <XmlEnumAttribute("606009")>
        Item606009

        ''' <summary>
        ''' Item607000 is 1552.
        ''' </summary>
        <XmlEnumAttribute("607000")>
        Item607000

        ''' <summary>
        ''' Item607001, Item6070011 and Item6070012, values 1553 to 1555, all write 607001.
        ''' </summary>
        <XmlEnumAttribute("607001")>
        Item607001

        <XmlEnumAttribute("607001")>
        Item6070011

        <XmlEnumAttribute("607001")>
        Item6070012

        ''' <summary>
        ''' Item608000 is 1556.
        ''' </summary>
        <XmlEnumAttribute("608000")>
        Item608000

        ''' <summary>
        ''' Four members, values 1557 to 1560, all write 608001.
        ''' </summary>
        <XmlEnumAttribute("608001")>
        Item608001

        <XmlEnumAttribute("608001")>
        Item6080011

        <XmlEnumAttribute("608001")>
        Item6080012

        <XmlEnumAttribute("608001")>
        Item6080013

        ''' <summary>
        ''' Item608002 is 1561, between the 608001 and 608003 groups.
        ''' </summary>
        <XmlEnumAttribute("608002")>
        Item608002

        ''' <summary>
        ''' Five members, Item608003 and Item6080031 to Item6080034, values 1562 to 1566, share the
        ''' text 608003.
        ''' </summary>
        <XmlEnumAttribute("608003")>
        Item608003

        <XmlEnumAttribute("608003")>
        Item6080031

        <XmlEnumAttribute("608003")>
        Item6080032

        <XmlEnumAttribute("608003")>
        Item6080033

        <XmlEnumAttribute("608003")>
        Item6080034

        ''' <summary>
        ''' Item609000 opens the 609 series at 1567. The series holds every remaining member up to
        ''' the last one at 1710.
        ''' </summary>
        <XmlEnumAttribute("609000")>
        Item609000

        <XmlEnumAttribute("609001")>
        Item609001

        <XmlEnumAttribute("609002")>
        Item609002

        <XmlEnumAttribute("609003")>
        Item609003

        <XmlEnumAttribute("609004")>
        Item609004

        <XmlEnumAttribute("609005")>
        Item609005

        <XmlEnumAttribute("609006")>
        Item609006

        <XmlEnumAttribute("609007")>
        Item609007

        ''' <summary>
        ''' Five members, values 1575 to 1579, all write 609008.
        ''' </summary>
        <XmlEnumAttribute("609008")>
        Item609008

        <XmlEnumAttribute("609008")>
        Item6090081

        <XmlEnumAttribute("609008")>
        Item6090082

        <XmlEnumAttribute("609008")>
        Item6090083

        <XmlEnumAttribute("609008")>
        Item6090084

        ''' <summary>
        ''' Item609009 is 1580, after the five members for 609008.
        ''' </summary>
        <XmlEnumAttribute("609009")>
        Item609009

        <XmlEnumAttribute("609010")>
        Item609010

        <XmlEnumAttribute("609011")>
        Item609011

        <XmlEnumAttribute("609012")>
        Item609012

        <XmlEnumAttribute("609013")>
        Item609013

        ''' <summary>
        ''' 609014 has no member. Item609015 is 1585.
        ''' </summary>
        <XmlEnumAttribute("609015")>
        Item609015

        <XmlEnumAttribute("609016")>
        Item609016

        <XmlEnumAttribute("609017")>
        Item609017

        <XmlEnumAttribute("609018")>
        Item609018

        <XmlEnumAttribute("609019")>
        Item609019

        <XmlEnumAttribute("609020")>
        Item609020

        ''' <summary>
        ''' 609021 has no member. Item609022 is 1591.
        ''' </summary>
        <XmlEnumAttribute("609022")>
        Item609022

        <XmlEnumAttribute("609023")>
        Item609023

        <XmlEnumAttribute("609024")>
        Item609024

        <XmlEnumAttribute("609025")>
        Item609025

        <XmlEnumAttribute("609026")>
        Item609026

        <XmlEnumAttribute("609027")>
        Item609027

        <XmlEnumAttribute("609028")>
        Item609028

        <XmlEnumAttribute("609029")>
        Item609029

        <XmlEnumAttribute("609030")>
        Item609030

        ''' <summary>
        ''' Item609031 (1600) and Item6090311 (1601) both write 609031.
        ''' </summary>
        <XmlEnumAttribute("609031")>
        Item609031

        <XmlEnumAttribute("609031")>
        Item6090311

        ''' <summary>
        ''' Item609032 (1602) and Item6090321 (1603) both write 609032.
        ''' </summary>
        <XmlEnumAttribute("609032")>
        Item609032

        <XmlEnumAttribute("609032")>
        Item6090321

        ''' <summary>
        ''' Item609033 is 1604, after the two pairs for 609031 and 609032.
        ''' </summary>
        <XmlEnumAttribute("609033")>
        Item609033

        <XmlEnumAttribute("609034")>
        Item609034

        <XmlEnumAttribute("609035")>
        Item609035

        <XmlEnumAttribute("609036")>
        Item609036

        <XmlEnumAttribute("609037")>
        Item609037

        <XmlEnumAttribute("609038")>
        Item609038

        <XmlEnumAttribute("609039")>
        Item609039

        <XmlEnumAttribute("609040")>
        Item609040

        ''' <summary>
        ''' Item609041 (1612) and Item6090411 (1613) share the text 609041.
        ''' </summary>
        <XmlEnumAttribute("609041")>
        Item609041

        <XmlEnumAttribute("609041")>
        Item6090411

        ''' <summary>
        ''' Item609042 is 1614, between the pairs for 609041 and 609043.
        ''' </summary>
        <XmlEnumAttribute("609042")>
        Item609042

        ''' <summary>
        ''' Item609043 (1615) and Item6090431 (1616) both write 609043.
        ''' </summary>
        <XmlEnumAttribute("609043")>
        Item609043

        <XmlEnumAttribute("609043")>
        Item6090431

        ''' <summary>
        ''' Item609044 is 1617.
        ''' </summary>
        <XmlEnumAttribute("609044")>
        Item609044

        <XmlEnumAttribute("609045")>
        Item609045

        <XmlEnumAttribute("609046")>
        Item609046

        <XmlEnumAttribute("609047")>
        Item609047

        ''' <summary>
        ''' 609048 has no member. Item609049 is 1621.
        ''' </summary>
        <XmlEnumAttribute("609049")>
        Item609049

        <XmlEnumAttribute("609050")>
        Item609050

        <XmlEnumAttribute("609051")>
        Item609051

        <XmlEnumAttribute("609052")>
        Item609052

        <XmlEnumAttribute("609053")>
        Item609053

        <XmlEnumAttribute("609054")>
        Item609054

        <XmlEnumAttribute("609055")>
        Item609055

        ''' <summary>
        ''' Item609056, Item6090561 and Item6090562, values 1628 to 1630, all write 609056.
        ''' </summary>
        <XmlEnumAttribute("609056")>
        Item609056

        <XmlEnumAttribute("609056")>
        Item6090561

        <XmlEnumAttribute("609056")>
        Item6090562

        ''' <summary>
        ''' Item609057 is 1631, after the three members for 609056.
        ''' </summary>
        <XmlEnumAttribute("609057")>
        Item609057

        <XmlEnumAttribute("609058")>
        Item609058

        <XmlEnumAttribute("609059")>
        Item609059

        <XmlEnumAttribute("609060")>
        Item609060

        <XmlEnumAttribute("609061")>
        Item609061

        <XmlEnumAttribute("609062")>
        Item609062

        <XmlEnumAttribute("609063")>
        Item609063

        <XmlEnumAttribute("609064")>
        Item609064

        <XmlEnumAttribute("609065")>
        Item609065

        ''' <summary>
        ''' 609066 has no member. Item609067 is 1640.
        ''' </summary>
        <XmlEnumAttribute("609067")>
        Item609067

        <XmlEnumAttribute("609068")>
        Item609068

        <XmlEnumAttribute("609069")>
        Item609069

        <XmlEnumAttribute("609070")>
        Item609070

        <XmlEnumAttribute("609071")>
        Item609071

        <XmlEnumAttribute("609072")>
        Item609072

        <XmlEnumAttribute("609073")>
        Item609073

        <XmlEnumAttribute("609074")>
        Item609074

        <XmlEnumAttribute("609075")>
        Item609075

        ''' <summary>
        ''' 609076 has no member. Item609077 is 1649.
        ''' </summary>
        <XmlEnumAttribute("609077")>
        Item609077

        <XmlEnumAttribute("609078")>
        Item609078

        <XmlEnumAttribute("609079")>
        Item609079

        <XmlEnumAttribute("609080")>
        Item609080

        <XmlEnumAttribute("609081")>
        Item609081

        <XmlEnumAttribute("609082")>
        Item609082

        <XmlEnumAttribute("609083")>
        Item609083

        <XmlEnumAttribute("609084")>
        Item609084

        <XmlEnumAttribute("609085")>
        Item609085

        ''' <summary>
        ''' 609086 has no member. Item609087 is 1658, and codes run unbroken to 609107 at 1678.
        ''' </summary>
        <XmlEnumAttribute("609087")>
        Item609087

        <XmlEnumAttribute("609088")>
        Item609088

        <XmlEnumAttribute("609089")>
        Item609089

        <XmlEnumAttribute("609090")>
        Item609090

        <XmlEnumAttribute("609091")>
        Item609091

        <XmlEnumAttribute("609092")>
        Item609092

        <XmlEnumAttribute("609093")>
        Item609093

        <XmlEnumAttribute("609094")>
        Item609094

        <XmlEnumAttribute("609095")>
        Item609095

        <XmlEnumAttribute("609096")>
        Item609096

        <XmlEnumAttribute("609097")>
        Item609097

        <XmlEnumAttribute("609098")>
        Item609098

        <XmlEnumAttribute("609099")>
        Item609099

        <XmlEnumAttribute("609100")>
        Item609100

        <XmlEnumAttribute("609101")>
        Item609101

        <XmlEnumAttribute("609102")>
        Item609102

        <XmlEnumAttribute("609103")>
        Item609103

        <XmlEnumAttribute("609104")>
        Item609104

        <XmlEnumAttribute("609105")>
        Item609105

        <XmlEnumAttribute("609106")>
        Item609106

        <XmlEnumAttribute("609107")>
        Item609107

        ''' <summary>
        ''' 609108 to 609110 have no member. Item609111 is 1679.
        ''' </summary>
        <XmlEnumAttribute("609111")>
        Item609111

        <XmlEnumAttribute("609112")>
        Item609112

        <XmlEnumAttribute("609113")>
        Item609113

        ''' <summary>
        ''' 609114 has no member. Item609115 is 1682.
        ''' </summary>
        <XmlEnumAttribute("609115")>
        Item609115

        <XmlEnumAttribute("609116")>
        Item609116

        <XmlEnumAttribute("609117")>
        Item609117

        <XmlEnumAttribute("609118")>
        Item609118

        <XmlEnumAttribute("609119")>
        Item609119

        <XmlEnumAttribute("609120")>
        Item609120

        ''' <summary>
        ''' 609121 has no member. Item609122 is 1688.
        ''' </summary>
        <XmlEnumAttribute("609122")>
        Item609122

        <XmlEnumAttribute("609123")>
        Item609123

        <XmlEnumAttribute("609124")>
        Item609124

        <XmlEnumAttribute("609125")>
        Item609125

        <XmlEnumAttribute("609126")>
        Item609126

        ''' <summary>
        ''' 609127 has no member. Item609128 is 1693, and codes then run unbroken to the end of the
        ''' list.
        ''' </summary>
        <XmlEnumAttribute("609128")>
        Item609128

        <XmlEnumAttribute("609129")>
        Item609129

        <XmlEnumAttribute("609130")>
        Item609130

        <XmlEnumAttribute("609131")>
        Item609131

        <XmlEnumAttribute("609132")>
        Item609132

        <XmlEnumAttribute("609133")>
        Item609133

        <XmlEnumAttribute("609134")>
        Item609134

        <XmlEnumAttribute("609135")>
        Item609135

        <XmlEnumAttribute("609136")>
        Item609136

        <XmlEnumAttribute("609137")>
        Item609137

        <XmlEnumAttribute("609138")>
        Item609138

        <XmlEnumAttribute("609139")>
        Item609139

        <XmlEnumAttribute("609140")>
        Item609140

        <XmlEnumAttribute("609141")>
        Item609141

        <XmlEnumAttribute("609142")>
        Item609142

        <XmlEnumAttribute("609143")>
        Item609143

        ''' <summary>
        ''' Item609144 is 1709. Adding a member after the last one is the only change to this list
        ''' that leaves every existing value as it is. A member added anywhere earlier renumbers all
        ''' members below it.
        ''' </summary>
        <XmlEnumAttribute("609144")>
        Item609144

        ''' <summary>
        ''' This is the last member, with value 1710. An Integer cast to this type that is below 0
        ''' or above 1710 has no XML text, and XmlSerializer throws InvalidOperationException when
        ''' asked to write it. The enum has no Flags attribute, so combining members with Or does
        ''' not give a code list value. The result either fails to write or writes as whichever
        ''' single member happens to have that number.
        ''' </summary>
        <XmlEnumAttribute("609145")>
        Item609145
    End Enum

End Namespace

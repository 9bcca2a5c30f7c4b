Namespace Version2_3_FacturX
    ''' <summary>
    ''' Maps 1711 enum members to six-digit code texts, which XmlSerializer writes in place of the
    ''' member names, under the XML type namespace given in the XmlType attribute. No member sets a
    ''' value, so each member's Integer value is its position: 0 for Item100000 up to 1710 for
    ''' Item609145. Because every code is at least 100000, no value equals its own code. Members are
    ''' listed in ascending code order, so comparing two values with &lt; or &gt; orders their codes
    ''' the same way. In some places two to eight neighbouring members carry the same code, so for
    ''' those members the step from value to text is many-to-one. The code text exists only in the
    ''' XmlEnum attributes; ToString, CInt and Enum.Parse work on names or positions instead.
    ''' </summary>
    <Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:identifierlist:standard:UNECE:FreightCostCode:4")> _
    Public Enum FreightCostCodeContentType

        ''' <summary>
        ''' Item100000 has value 0 because it comes first. That also makes it the default of every
        ''' field, array slot or variable of this type that is never assigned: a New array of ten
        ''' elements holds ten copies of Item100000. Writing such an unset field produces "100000",
        ''' exactly as if that code had been chosen. The value alone therefore cannot show whether a
        ''' cost code was really supplied, because 0 is a real, writable member here and not an
        ''' empty marker.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("100000")> _
        Item100000

        ''' <summary>
        ''' Item100999 is 1, one step after Item100000, even though its code is 999 higher. Values
        ''' never skip: every gap in the codes, however wide, costs exactly one step in the values.
        ''' The difference between two values therefore counts how many members lie between them,
        ''' not how far apart their codes are. Item100999 minus Item100000 is 1, while the codes
        ''' differ by 999.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("100999")> _
        Item100999

        ''' <summary>
        ''' Item101000 is 2. No member carries the code 101001, so Item101002 follows directly at 3.
        ''' Converting the number 101001, or any other code number, to this type with CType does not
        ''' fail, because Visual Basic lets any Integer become an enum value. The result simply
        ''' matches no member: Enum.IsDefined reports False for it, and it has no XmlEnum text to
        ''' write. Only the numbers 0 through 1710 name a member.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("101000")> _
        Item101000

        ''' <summary>
        ''' Item101002 shows the three faces each member has. ToString and Enum.GetName give the
        ''' name "Item101002", CInt gives the position 3, and only the XmlEnum attribute on this
        ''' line gives the code "101002". Stripping the four-letter prefix from the name recovers
        ''' the code here. That trick fails for the names with an extra digit further down:
        ''' Item1010211 ends in seven digits, while the code it writes has six.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("101002")> _
        Item101002

        ''' <summary>
        ''' Item101003 is 4. The enum carries no Flags attribute and each value writes exactly one
        ''' code, yet Visual Basic still allows Or on enum values. Item101002 Or Item101003 is 3 Or
        ''' 4, which is 7, and 7 is Item101006. Combining two members bitwise therefore silently
        ''' produces a third, unrelated member, which is then written as "101006" with nothing to
        ''' show it came from two other codes.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("101003")> _
        Item101003

        <System.Xml.Serialization.XmlEnumAttribute("101004")> _
        Item101004

        <System.Xml.Serialization.XmlEnumAttribute("101005")> _
        Item101005

        <System.Xml.Serialization.XmlEnumAttribute("101006")> _
        Item101006

        ''' <summary>
        ''' Item101007 is 8. Any form that keeps the Integer rather than the XmlEnum text, such as
        ''' CInt written to a file or a database column, stores 8 for this member. That stored
        ''' number turns back into Item101007 only while this member remains at position 8. The XML
        ''' text does not depend on position, so data written through XmlSerializer is unaffected by
        ''' a reordering that would corrupt stored Integers.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("101007")> _
        Item101007

        <System.Xml.Serialization.XmlEnumAttribute("101008")> _
        Item101008

        ''' <summary>
        ''' Item101009 is 10. Enum.Parse with the text "101009" does not find this member: a string
        ''' made only of digits is read as a number, so the call returns the value 101009, which is
        ''' outside 0 through 1710 and names nothing. Parsing the name "Item101009" returns 10 as
        ''' expected. A code read from elsewhere therefore has to be matched against the XmlEnum
        ''' texts, not passed as bare digits to Enum.Parse.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("101009")> _
        Item101009

        <System.Xml.Serialization.XmlEnumAttribute("101010")> _
        Item101010

        <System.Xml.Serialization.XmlEnumAttribute("101011")> _
        Item101011

        <System.Xml.Serialization.XmlEnumAttribute("101012")> _
        Item101012

        ''' <summary>
        ''' Item101013 is 14. An If that compares a variable of this type with the literal 101013
        ''' compiles, because the enum widens to Integer, but it is False for every member: no value
        ''' here exceeds 1710. A comparison has to name the member itself, Item101013, for the test
        ''' to match what this line writes as "101013".
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("101013")> _
        Item101013

        <System.Xml.Serialization.XmlEnumAttribute("101014")> _
        Item101014

        <System.Xml.Serialization.XmlEnumAttribute("101015")> _
        Item101015

        ''' <summary>
        ''' Item101016 is 17. From Item101002 at 3 through Item101021 at 22 the codes run without a
        ''' gap, so inside that stretch each value is the code's last two digits plus one: 16 + 1 =
        ''' 17 here. The relation is purely positional. It fails right after the stretch, where
        ''' Item101022 is 30 rather than 23, because the extra members sharing "101021" sit in
        ''' between. No single formula links value and code across the whole list.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("101016")> _
        Item101016

        ''' <summary>
        ''' Item101017 is 18. Enum.GetNames and Enum.GetValues return their arrays sorted by value,
        ''' and since values equal positions with no gaps, index 18 in either array is this member.
        ''' The same holds for every member: array index, Integer value and position in this listing
        ''' coincide. A table of 1711 entries indexed by CInt of the value therefore lines up with
        ''' the enum with no lookup step.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("101017")> _
        Item101017

        <System.Xml.Serialization.XmlEnumAttribute("101018")> _
        Item101018

        <System.Xml.Serialization.XmlEnumAttribute("101019")> _
        Item101019

        <System.Xml.Serialization.XmlEnumAttribute("101020")> _
        Item101020

        ''' <summary>
        ''' Item101021 is 22 and heads the eight-member group described below. It is the only member
        ''' of that group whose name, without the prefix, equals the code it writes. A Select Case
        ''' or If that lists only Item101021 matches 22 but not 23 through 29, although all eight
        ''' write the same text. Code that branches on this cost code in memory must list every
        ''' member of the group, or it treats seven equal codes differently from the first.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("101021")> _
        Item101021

        ''' <summary>
        ''' Item1010211 through Item1010217 write the same text, "101021", as Item101021 above them.
        ''' In memory these eight members stay distinct, with values 22 through 29, and Item101022
        ''' follows at 30. Once written to XML, the document cannot show which of the eight was set.
        ''' Code that reads a value back should compare on the code text, not on one member of this
        ''' group.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("101021")> _
        Item1010211

        <System.Xml.Serialization.XmlEnumAttribute("101021")> _
        Item1010212

        <System.Xml.Serialization.XmlEnumAttribute("101021")> _
        Item1010213

        <System.Xml.Serialization.XmlEnumAttribute("101021")> _
        Item1010214

        <System.Xml.Serialization.XmlEnumAttribute("101021")> _
        Item1010215

        <System.Xml.Serialization.XmlEnumAttribute("101021")> _
        Item1010216

        <System.Xml.Serialization.XmlEnumAttribute("101021")> _
        Item1010217

        ''' <summary>
        ''' Item101022 is 30, although only 23 distinct codes come before it: 100000, 100999, and
        ''' 101000 through 101021 without 101001. The difference of seven is the seven extra members
        ''' of the group above. From here on, each shared code widens the distance between a
        ''' member's value and the number of distinct codes ahead of it by the group size minus one.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("101022")> _
        Item101022

        ''' <summary>
        ''' Item101024 is 31. Code 101023 is absent, so the value steps by one across the missing
        ''' code. An XML field of this type holding the text "101023" has no member that
        ''' XmlSerializer can map it to. Only the texts written in these attributes are known to the
        ''' enum; nearby codes are not filled in.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("101024")> _
        Item101024

        <System.Xml.Serialization.XmlEnumAttribute("101027")> _
        Item101027

        <System.Xml.Serialization.XmlEnumAttribute("101028")> _
        Item101028

        <System.Xml.Serialization.XmlEnumAttribute("101029")> _
        Item101029

        ''' <summary>
        ''' Item101031 is 35, one after Item101029 at 34. Code 101030 is not listed, and neither is
        ''' 101032, so Item101033 is 36. From Item101022 at 30 onward, the missing codes 101023,
        ''' 101025, 101026, 101030 and 101032 each push the codes further ahead of the values, while
        ''' the values themselves keep stepping by one.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("101031")> _
        Item101031

        <System.Xml.Serialization.XmlEnumAttribute("101033")> _
        Item101033

        <System.Xml.Serialization.XmlEnumAttribute("101034")> _
        Item101034

        <System.Xml.Serialization.XmlEnumAttribute("101035")> _
        Item101035

        <System.Xml.Serialization.XmlEnumAttribute("101036")> _
        Item101036

        <System.Xml.Serialization.XmlEnumAttribute("101037")> _
        Item101037

        <System.Xml.Serialization.XmlEnumAttribute("101038")> _
        Item101038

        <System.Xml.Serialization.XmlEnumAttribute("101039")> _
        Item101039

        <System.Xml.Serialization.XmlEnumAttribute("101040")> _
        Item101040

        <System.Xml.Serialization.XmlEnumAttribute("101041")> _
        Item101041

        <System.Xml.Serialization.XmlEnumAttribute("101042")> _
        Item101042

        <System.Xml.Serialization.XmlEnumAttribute("101043")> _
        Item101043

        <System.Xml.Serialization.XmlEnumAttribute("101044")> _
        Item101044

        <System.Xml.Serialization.XmlEnumAttribute("101045")> _
        Item101045

        <System.Xml.Serialization.XmlEnumAttribute("101046")> _
        Item101046

        <System.Xml.Serialization.XmlEnumAttribute("101047")> _
        Item101047

        <System.Xml.Serialization.XmlEnumAttribute("101048")> _
        Item101048

        <System.Xml.Serialization.XmlEnumAttribute("101049")> _
        Item101049

        <System.Xml.Serialization.XmlEnumAttribute("101050")> _
        Item101050

        <System.Xml.Serialization.XmlEnumAttribute("101051")> _
        Item101051

        <System.Xml.Serialization.XmlEnumAttribute("101052")> _
        Item101052

        <System.Xml.Serialization.XmlEnumAttribute("101053")> _
        Item101053

        <System.Xml.Serialization.XmlEnumAttribute("101054")> _
        Item101054

        ''' <summary>
        ''' Item101056 is 58, directly after Item101054 at 57; code 101055 is not listed. Writing 57
        ''' gives "101054" and writing 58 gives "101056", so output produced from consecutive values
        ''' can jump over codes. No value here can produce "101055".
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("101056")> _
        Item101056

        <System.Xml.Serialization.XmlEnumAttribute("101057")> _
        Item101057

        <System.Xml.Serialization.XmlEnumAttribute("101058")> _
        Item101058

        <System.Xml.Serialization.XmlEnumAttribute("101059")> _
        Item101059

        <System.Xml.Serialization.XmlEnumAttribute("101060")> _
        Item101060

        ''' <summary>
        ''' Item101061 is 63, the last code starting with 101. That family spans values 2 through
        ''' 63, sixty-two members in all, including the eight that share "101021". Adding one to
        ''' this value gives 64, which is Item102000. Stepping by one always moves to the next
        ''' listed member, and here it crosses from one three-digit family into the next with no gap
        ''' in the values.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("101061")> _
        Item101061

        ''' <summary>
        ''' Item102000 is 64. Because codes are listed in ascending order and values follow
        ''' positions, a range test on values selects a range of codes. The test value &gt;=
        ''' Item102000 And value &lt;= Item102088 picks exactly the 102-prefixed codes, which here
        ''' are the fifty-seven values 64 through 120. Such a test stays correct only while no
        ''' member out of code order is placed between those bounds.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("102000")> _
        Item102000

        <System.Xml.Serialization.XmlEnumAttribute("102002")> _
        Item102002

        <System.Xml.Serialization.XmlEnumAttribute("102003")> _
        Item102003

        <System.Xml.Serialization.XmlEnumAttribute("102004")> _
        Item102004

        <System.Xml.Serialization.XmlEnumAttribute("102005")> _
        Item102005

        <System.Xml.Serialization.XmlEnumAttribute("102006")> _
        Item102006

        ''' <summary>
        ''' Item102011 is 70, directly after Item102006 at 69. The four codes 102007 through 102010
        ''' have no members, so a value range from 69 to 70 spans five codes' worth of distance
        ''' without containing any of the three in the middle.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("102011")> _
        Item102011

        <System.Xml.Serialization.XmlEnumAttribute("102012")> _
        Item102012

        <System.Xml.Serialization.XmlEnumAttribute("102013")> _
        Item102013

        <System.Xml.Serialization.XmlEnumAttribute("102014")> _
        Item102014

        <System.Xml.Serialization.XmlEnumAttribute("102015")> _
        Item102015

        <System.Xml.Serialization.XmlEnumAttribute("102016")> _
        Item102016

        <System.Xml.Serialization.XmlEnumAttribute("102017")> _
        Item102017

        <System.Xml.Serialization.XmlEnumAttribute("102018")> _
        Item102018

        <System.Xml.Serialization.XmlEnumAttribute("102019")> _
        Item102019

        <System.Xml.Serialization.XmlEnumAttribute("102020")> _
        Item102020

        <System.Xml.Serialization.XmlEnumAttribute("102021")> _
        Item102021

        <System.Xml.Serialization.XmlEnumAttribute("102022")> _
        Item102022

        <System.Xml.Serialization.XmlEnumAttribute("102023")> _
        Item102023

        <System.Xml.Serialization.XmlEnumAttribute("102024")> _
        Item102024

        <System.Xml.Serialization.XmlEnumAttribute("102025")> _
        Item102025

        <System.Xml.Serialization.XmlEnumAttribute("102026")> _
        Item102026

        <System.Xml.Serialization.XmlEnumAttribute("102027")> _
        Item102027

        <System.Xml.Serialization.XmlEnumAttribute("102028")> _
        Item102028

        <System.Xml.Serialization.XmlEnumAttribute("102029")> _
        Item102029

        ''' <summary>
        ''' Item102030 is 89, and Item102041 right after it is 90. The ten codes 102031 through
        ''' 102040 are absent, yet the values stay consecutive. A loop over the values 64 through
        ''' 120 meets each 102-prefixed member exactly once and none of the missing codes, because a
        ''' missing code has no value at all.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("102030")> _
        Item102030

        <System.Xml.Serialization.XmlEnumAttribute("102041")> _
        Item102041

        <System.Xml.Serialization.XmlEnumAttribute("102042")> _
        Item102042

        <System.Xml.Serialization.XmlEnumAttribute("102043")> _
        Item102043

        ''' <summary>
        ''' Item1020431 writes "102043", the same text as Item102043 above it. The two differ only
        ''' in memory (values 92 and 93), never in the XML they produce.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("102043")> _
        Item1020431

        ''' <summary>
        ''' Item102044 is 94, two past Item102043 at 92, because Item1020431 takes 93. Any table
        ''' kept in step with this enum, such as an array of 1711 entries indexed by CInt of the
        ''' value, must also keep a slot for 93. That slot is separate from the one for 92, even
        ''' though both members write the same text.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("102044")> _
        Item102044

        <System.Xml.Serialization.XmlEnumAttribute("102045")> _
        Item102045

        <System.Xml.Serialization.XmlEnumAttribute("102046")> _
        Item102046

        <System.Xml.Serialization.XmlEnumAttribute("102047")> _
        Item102047

        <System.Xml.Serialization.XmlEnumAttribute("102049")> _
        Item102049

        <System.Xml.Serialization.XmlEnumAttribute("102050")> _
        Item102050

        <System.Xml.Serialization.XmlEnumAttribute("102051")> _
        Item102051

        <System.Xml.Serialization.XmlEnumAttribute("102052")> _
        Item102052

        ''' <summary>
        ''' Item102070 is 102, directly after Item102052 at 101, although the seventeen codes 102053
        ''' through 102069 lie between them and are not listed. A member's Integer value says
        ''' nothing about its code. To get "102070" from 102, the program has to read the XmlEnum
        ''' attribute, for instance by taking the field named by Enum.GetName through reflection and
        ''' reading the Name of its XmlEnumAttribute.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("102070")> _
        Item102070

        <System.Xml.Serialization.XmlEnumAttribute("102071")> _
        Item102071

        <System.Xml.Serialization.XmlEnumAttribute("102072")> _
        Item102072

        <System.Xml.Serialization.XmlEnumAttribute("102073")> _
        Item102073

        <System.Xml.Serialization.XmlEnumAttribute("102074")> _
        Item102074

        <System.Xml.Serialization.XmlEnumAttribute("102075")> _
        Item102075

        <System.Xml.Serialization.XmlEnumAttribute("102076")> _
        Item102076

        <System.Xml.Serialization.XmlEnumAttribute("102077")> _
        Item102077

        <System.Xml.Serialization.XmlEnumAttribute("102078")> _
        Item102078

        <System.Xml.Serialization.XmlEnumAttribute("102079")> _
        Item102079

        <System.Xml.Serialization.XmlEnumAttribute("102080")> _
        Item102080

        <System.Xml.Serialization.XmlEnumAttribute("102081")> _
        Item102081

        <System.Xml.Serialization.XmlEnumAttribute("102082")> _
        Item102082

        <System.Xml.Serialization.XmlEnumAttribute("102083")> _
        Item102083

        <System.Xml.Serialization.XmlEnumAttribute("102084")> _
        Item102084

        <System.Xml.Serialization.XmlEnumAttribute("102085")> _
        Item102085

        <System.Xml.Serialization.XmlEnumAttribute("102086")> _
        Item102086

        <System.Xml.Serialization.XmlEnumAttribute("102087")> _
        Item102087

        <System.Xml.Serialization.XmlEnumAttribute("102088")> _
        Item102088

        ''' <summary>
        ''' Item103000 is 121 and opens the 103-prefixed codes, which run to Item103019 at 139:
        ''' nineteen members with no shared texts. Code 103014 is not listed, so Item103013 is 134
        ''' and Item103015 is 135. Within this family the code's last two digits equal the value
        ''' minus 121 up to 103013, and the value minus 120 after the missing code, another sign
        ''' that no fixed offset holds.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("103000")> _
        Item103000

        <System.Xml.Serialization.XmlEnumAttribute("103001")> _
        Item103001

        <System.Xml.Serialization.XmlEnumAttribute("103002")> _
        Item103002

        <System.Xml.Serialization.XmlEnumAttribute("103003")> _
        Item103003

        <System.Xml.Serialization.XmlEnumAttribute("103004")> _
        Item103004

        <System.Xml.Serialization.XmlEnumAttribute("103005")> _
        Item103005

        <System.Xml.Serialization.XmlEnumAttribute("103006")> _
        Item103006

        <System.Xml.Serialization.XmlEnumAttribute("103007")> _
        Item103007

        <System.Xml.Serialization.XmlEnumAttribute("103008")> _
        Item103008

        <System.Xml.Serialization.XmlEnumAttribute("103009")> _
        Item103009

        <System.Xml.Serialization.XmlEnumAttribute("103010")> _
        Item103010

        <System.Xml.Serialization.XmlEnumAttribute("103011")> _
        Item103011

        <System.Xml.Serialization.XmlEnumAttribute("103012")> _
        Item103012

        <System.Xml.Serialization.XmlEnumAttribute("103013")> _
        Item103013

        <System.Xml.Serialization.XmlEnumAttribute("103015")> _
        Item103015

        <System.Xml.Serialization.XmlEnumAttribute("103016")> _
        Item103016

        <System.Xml.Serialization.XmlEnumAttribute("103017")> _
        Item103017

        <System.Xml.Serialization.XmlEnumAttribute("103018")> _
        Item103018

        <System.Xml.Serialization.XmlEnumAttribute("103019")> _
        Item103019

        ''' <summary>
        ''' Item104000 is 140. The 104-prefixed family is the largest among the codes starting with
        ''' 1: it runs from here to Item104213 at 318, which makes 179 values. Eleven groups of
        ''' shared texts inside it add twenty-two extra members, so those 179 values write only 157
        ''' distinct codes.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("104000")> _
        Item104000

        <System.Xml.Serialization.XmlEnumAttribute("104002")> _
        Item104002

        <System.Xml.Serialization.XmlEnumAttribute("104003")> _
        Item104003

        <System.Xml.Serialization.XmlEnumAttribute("104004")> _
        Item104004

        ''' <summary>
        ''' Item1040041 shares the text "104004" with Item104004. Their values are 143 and 144, but
        ''' both are written identically, so XML alone cannot tell them apart.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("104004")> _
        Item1040041

        <System.Xml.Serialization.XmlEnumAttribute("104005")> _
        Item104005

        <System.Xml.Serialization.XmlEnumAttribute("104006")> _
        Item104006

        <System.Xml.Serialization.XmlEnumAttribute("104007")> _
        Item104007

        <System.Xml.Serialization.XmlEnumAttribute("104008")> _
        Item104008

        <System.Xml.Serialization.XmlEnumAttribute("104009")> _
        Item104009

        <System.Xml.Serialization.XmlEnumAttribute("104010")> _
        Item104010

        <System.Xml.Serialization.XmlEnumAttribute("104011")> _
        Item104011

        <System.Xml.Serialization.XmlEnumAttribute("104012")> _
        Item104012

        <System.Xml.Serialization.XmlEnumAttribute("104013")> _
        Item104013

        <System.Xml.Serialization.XmlEnumAttribute("104014")> _
        Item104014

        <System.Xml.Serialization.XmlEnumAttribute("104015")> _
        Item104015

        ''' <summary>
        ''' Item104016 is 156, and the next member, Item104024, is 157. The seven codes 104017
        ''' through 104023 are not listed. Item104016 + 1 therefore lands on Item104024, not on a
        ''' member for 104017, because value arithmetic walks the list and not the code space.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("104016")> _
        Item104016

        <System.Xml.Serialization.XmlEnumAttribute("104024")> _
        Item104024

        ''' <summary>
        ''' Item1040241 and Item1040242 write "104024", as Item104024 does. Three members (values
        ''' 157 to 159) collapse to one code in the written XML.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("104024")> _
        Item1040241

        <System.Xml.Serialization.XmlEnumAttribute("104024")> _
        Item1040242

        ''' <summary>
        ''' Item104025 is 160, three past Item104024 at 157, because that code's group takes 157,
        ''' 158 and 159. Since group members are adjacent, the test value &gt;= Item104024 And value
        ''' &lt;= Item1040242 covers exactly the three members that write "104024". A test naming
        ''' only the head would miss the other two.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("104025")> _
        Item104025

        <System.Xml.Serialization.XmlEnumAttribute("104027")> _
        Item104027

        <System.Xml.Serialization.XmlEnumAttribute("104028")> _
        Item104028

        <System.Xml.Serialization.XmlEnumAttribute("104029")> _
        Item104029

        <System.Xml.Serialization.XmlEnumAttribute("104030")> _
        Item104030

        <System.Xml.Serialization.XmlEnumAttribute("104031")> _
        Item104031

        <System.Xml.Serialization.XmlEnumAttribute("104032")> _
        Item104032

        <System.Xml.Serialization.XmlEnumAttribute("104036")> _
        Item104036

        <System.Xml.Serialization.XmlEnumAttribute("104037")> _
        Item104037

        <System.Xml.Serialization.XmlEnumAttribute("104038")> _
        Item104038

        <System.Xml.Serialization.XmlEnumAttribute("104039")> _
        Item104039

        <System.Xml.Serialization.XmlEnumAttribute("104041")> _
        Item104041

        <System.Xml.Serialization.XmlEnumAttribute("104042")> _
        Item104042

        <System.Xml.Serialization.XmlEnumAttribute("104043")> _
        Item104043

        <System.Xml.Serialization.XmlEnumAttribute("104044")> _
        Item104044

        <System.Xml.Serialization.XmlEnumAttribute("104045")> _
        Item104045

        <System.Xml.Serialization.XmlEnumAttribute("104046")> _
        Item104046

        <System.Xml.Serialization.XmlEnumAttribute("104052")> _
        Item104052

        ''' <summary>
        ''' Item1040521 to Item1040523 all write "104052", like Item104052. These four members hold
        ''' values 177 to 180 but produce the same XML text.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("104052")> _
        Item1040521

        <System.Xml.Serialization.XmlEnumAttribute("104052")> _
        Item1040522

        <System.Xml.Serialization.XmlEnumAttribute("104052")> _
        Item1040523

        ''' <summary>
        ''' Item104055 is 181. The four members sharing "104052" end at 180 just above it, and codes
        ''' 104053 and 104054 are absent, so the step from Item1040523 to here is one.
        ''' Enum.GetValues returns members ordered by value, so a list built from it reads 177, 178,
        ''' 179, 180, 181: four entries with the same written text come before this one.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("104055")> _
        Item104055

        <System.Xml.Serialization.XmlEnumAttribute("104056")> _
        Item104056

        <System.Xml.Serialization.XmlEnumAttribute("104059")> _
        Item104059

        <System.Xml.Serialization.XmlEnumAttribute("104060")> _
        Item104060

        <System.Xml.Serialization.XmlEnumAttribute("104063")> _
        Item104063

        <System.Xml.Serialization.XmlEnumAttribute("104064")> _
        Item104064

        <System.Xml.Serialization.XmlEnumAttribute("104068")> _
        Item104068

        <System.Xml.Serialization.XmlEnumAttribute("104069")> _
        Item104069

        <System.Xml.Serialization.XmlEnumAttribute("104070")> _
        Item104070

        <System.Xml.Serialization.XmlEnumAttribute("104071")> _
        Item104071

        <System.Xml.Serialization.XmlEnumAttribute("104072")> _
        Item104072

        <System.Xml.Serialization.XmlEnumAttribute("104073")> _
        Item104073

        <System.Xml.Serialization.XmlEnumAttribute("104074")> _
        Item104074

        <System.Xml.Serialization.XmlEnumAttribute("104075")> _
        Item104075

        <System.Xml.Serialization.XmlEnumAttribute("104076")> _
        Item104076

        <System.Xml.Serialization.XmlEnumAttribute("104077")> _
        Item104077

        <System.Xml.Serialization.XmlEnumAttribute("104078")> _
        Item104078

        <System.Xml.Serialization.XmlEnumAttribute("104079")> _
        Item104079

        <System.Xml.Serialization.XmlEnumAttribute("104080")> _
        Item104080

        <System.Xml.Serialization.XmlEnumAttribute("104081")> _
        Item104081

        <System.Xml.Serialization.XmlEnumAttribute("104082")> _
        Item104082

        <System.Xml.Serialization.XmlEnumAttribute("104083")> _
        Item104083

        <System.Xml.Serialization.XmlEnumAttribute("104084")> _
        Item104084

        ''' <summary>
        ''' Item104085 is 204, and Item104102 follows at 205; the sixteen codes 104086 through
        ''' 104101 are missing between them. Enum.IsDefined is True for 205 but False for the number
        ''' 104086, as for every number above 1710. A check on an incoming Integer therefore has to
        ''' test positions, either by IsDefined or by the range 0 to 1710, never code numbers.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("104085")> _
        Item104085

        <System.Xml.Serialization.XmlEnumAttribute("104102")> _
        Item104102

        ''' <summary>
        ''' Item1041021 repeats the code "104102" of Item104102. Values 205 and 206 give one XML
        ''' text, so the choice between them is lost when written.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("104102")> _
        Item1041021

        ''' <summary>
        ''' Item104104 is 207, because Item104102 and Item1041021 hold 205 and 206, and 104103 is
        ''' not listed. Converting 206 back with ToString gives "Item1041021", which is not any
        ''' code. Only a step that maps names to texts through the XmlEnum attributes yields
        ''' "104102" for that value.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("104104")> _
        Item104104

        <System.Xml.Serialization.XmlEnumAttribute("104106")> _
        Item104106

        <System.Xml.Serialization.XmlEnumAttribute("104107")> _
        Item104107

        <System.Xml.Serialization.XmlEnumAttribute("104108")> _
        Item104108

        <System.Xml.Serialization.XmlEnumAttribute("104109")> _
        Item104109

        <System.Xml.Serialization.XmlEnumAttribute("104110")> _
        Item104110

        <System.Xml.Serialization.XmlEnumAttribute("104111")> _
        Item104111

        <System.Xml.Serialization.XmlEnumAttribute("104112")> _
        Item104112

        <System.Xml.Serialization.XmlEnumAttribute("104113")> _
        Item104113

        <System.Xml.Serialization.XmlEnumAttribute("104114")> _
        Item104114

        <System.Xml.Serialization.XmlEnumAttribute("104115")> _
        Item104115

        <System.Xml.Serialization.XmlEnumAttribute("104116")> _
        Item104116

        <System.Xml.Serialization.XmlEnumAttribute("104118")> _
        Item104118

        <System.Xml.Serialization.XmlEnumAttribute("104119")> _
        Item104119

        <System.Xml.Serialization.XmlEnumAttribute("104120")> _
        Item104120

        <System.Xml.Serialization.XmlEnumAttribute("104121")> _
        Item104121

        <System.Xml.Serialization.XmlEnumAttribute("104124")> _
        Item104124

        <System.Xml.Serialization.XmlEnumAttribute("104125")> _
        Item104125

        ''' <summary>
        ''' Item1041251 to Item1041253 write "104125", the same as Item104125. The four members
        ''' carry values 224 to 227 and one shared code.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("104125")> _
        Item1041251

        <System.Xml.Serialization.XmlEnumAttribute("104125")> _
        Item1041252

        <System.Xml.Serialization.XmlEnumAttribute("104125")> _
        Item1041253

        ''' <summary>
        ''' Item104127 is 228. The group sharing "104125" ends at 227, and 104126 is absent. In
        ''' memory the four 104125 members compare unequal to one another, so a Dictionary keyed by
        ''' this enum keeps four separate entries for them, while a dictionary keyed by the written
        ''' text would merge them into one.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("104127")> _
        Item104127

        <System.Xml.Serialization.XmlEnumAttribute("104129")> _
        Item104129

        <System.Xml.Serialization.XmlEnumAttribute("104130")> _
        Item104130

        <System.Xml.Serialization.XmlEnumAttribute("104131")> _
        Item104131

        <System.Xml.Serialization.XmlEnumAttribute("104132")> _
        Item104132

        <System.Xml.Serialization.XmlEnumAttribute("104134")> _
        Item104134

        <System.Xml.Serialization.XmlEnumAttribute("104135")> _
        Item104135

        ''' <summary>
        ''' Item1041351 to Item1041353 share "104135" with Item104135 (values 234 to 237). A written
        ''' document holds only the code, not which of the four was used.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("104135")> _
        Item1041351

        <System.Xml.Serialization.XmlEnumAttribute("104135")> _
        Item1041352

        <System.Xml.Serialization.XmlEnumAttribute("104135")> _
        Item1041353

        ''' <summary>
        ''' Item104136 is 238, a single member between two groups: the 104135 group ends at 237 and
        ''' the 104137 group starts at 239. Values 234 through 243 hold three groups and this one
        ''' single member. In this stretch, counting lines by hand is an easy way to get a position
        ''' wrong; CInt of the member gives it directly.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("104136")> _
        Item104136

        <System.Xml.Serialization.XmlEnumAttribute("104137")> _
        Item104137

        ''' <summary>
        ''' Item1041371 and Item1041372 repeat "104137" from Item104137. Values 239 to 241 all map
        ''' to that one XML text.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("104137")> _
        Item1041371

        <System.Xml.Serialization.XmlEnumAttribute("104137")> _
        Item1041372

        <System.Xml.Serialization.XmlEnumAttribute("104138")> _
        Item104138

        ''' <summary>
        ''' Item1041381 writes "104138", as Item104138 does. Values 242 and 243 are
        ''' indistinguishable in XML.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("104138")> _
        Item1041381

        <System.Xml.Serialization.XmlEnumAttribute("104139")> _
        Item104139

        ''' <summary>
        ''' Item1041391 to Item1041393 write "104139", like Item104139. Four members, values 244 to
        ''' 247, share this code.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("104139")> _
        Item1041391

        <System.Xml.Serialization.XmlEnumAttribute("104139")> _
        Item1041392

        <System.Xml.Serialization.XmlEnumAttribute("104139")> _
        Item1041393

        ''' <summary>
        ''' Item104140 is 248, after the 104139 group at 244 through 247. The fourteen values from
        ''' 234 to 247 carry only five distinct codes, 104135 to 104139. This member is the first in
        ''' that area written by one member alone.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("104140")> _
        Item104140

        <System.Xml.Serialization.XmlEnumAttribute("104141")> _
        Item104141

        <System.Xml.Serialization.XmlEnumAttribute("104142")> _
        Item104142

        <System.Xml.Serialization.XmlEnumAttribute("104144")> _
        Item104144

        ''' <summary>
        ''' Item1041441 and Item1041442 share "104144" with Item104144 (values 251 to 253). Only the
        ''' code survives a write.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("104144")> _
        Item1041441

        <System.Xml.Serialization.XmlEnumAttribute("104144")> _
        Item1041442

        ''' <summary>
        ''' Item104145 is 254, past the 104144 group at 251 to 253. The test value &gt; Item104144
        ''' is True for Item1041441 and Item1041442, even though they write the same code as
        ''' Item104144. Ordering by value separates members that the XML output does not, so a sort
        ''' on values puts equal codes in a fixed sub-order.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("104145")> _
        Item104145

        <System.Xml.Serialization.XmlEnumAttribute("104146")> _
        Item104146

        <System.Xml.Serialization.XmlEnumAttribute("104148")> _
        Item104148

        <System.Xml.Serialization.XmlEnumAttribute("104149")> _
        Item104149

        <System.Xml.Serialization.XmlEnumAttribute("104150")> _
        Item104150

        <System.Xml.Serialization.XmlEnumAttribute("104151")> _
        Item104151

        <System.Xml.Serialization.XmlEnumAttribute("104152")> _
        Item104152

        <System.Xml.Serialization.XmlEnumAttribute("104153")> _
        Item104153

        <System.Xml.Serialization.XmlEnumAttribute("104154")> _
        Item104154

        <System.Xml.Serialization.XmlEnumAttribute("104155")> _
        Item104155

        <System.Xml.Serialization.XmlEnumAttribute("104156")> _
        Item104156

        <System.Xml.Serialization.XmlEnumAttribute("104157")> _
        Item104157

        <System.Xml.Serialization.XmlEnumAttribute("104158")> _
        Item104158

        <System.Xml.Serialization.XmlEnumAttribute("104159")> _
        Item104159

        ''' <summary>
        ''' Item1041591 repeats the code "104159" of Item104159. Values 267 and 268 give the same
        ''' XML text.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("104159")> _
        Item1041591

        ''' <summary>
        ''' Item104160 is 269, after the 104159 pair at 267 and 268. From here to Item104213 at 318
        ''' the 104 family has no more shared texts. The codes missing in that stretch are 104171,
        ''' 104174, 104184 and 104187; each of them costs no value, so fifty members cover the
        ''' fifty-four codes from 104160 to 104213 less those four.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("104160")> _
        Item104160

        <System.Xml.Serialization.XmlEnumAttribute("104161")> _
        Item104161

        <System.Xml.Serialization.XmlEnumAttribute("104162")> _
        Item104162

        <System.Xml.Serialization.XmlEnumAttribute("104163")> _
        Item104163

        <System.Xml.Serialization.XmlEnumAttribute("104164")> _
        Item104164

        <System.Xml.Serialization.XmlEnumAttribute("104165")> _
        Item104165

        <System.Xml.Serialization.XmlEnumAttribute("104166")> _
        Item104166

        <System.Xml.Serialization.XmlEnumAttribute("104167")> _
        Item104167

        <System.Xml.Serialization.XmlEnumAttribute("104168")> _
        Item104168

        <System.Xml.Serialization.XmlEnumAttribute("104169")> _
        Item104169

        <System.Xml.Serialization.XmlEnumAttribute("104170")> _
        Item104170

        <System.Xml.Serialization.XmlEnumAttribute("104172")> _
        Item104172

        <System.Xml.Serialization.XmlEnumAttribute("104173")> _
        Item104173

        <System.Xml.Serialization.XmlEnumAttribute("104175")> _
        Item104175

        <System.Xml.Serialization.XmlEnumAttribute("104176")> _
        Item104176

        <System.Xml.Serialization.XmlEnumAttribute("104177")> _
        Item104177

        <System.Xml.Serialization.XmlEnumAttribute("104178")> _
        Item104178

        <System.Xml.Serialization.XmlEnumAttribute("104179")> _
        Item104179

        <System.Xml.Serialization.XmlEnumAttribute("104180")> _
        Item104180

        <System.Xml.Serialization.XmlEnumAttribute("104181")> _
        Item104181

        <System.Xml.Serialization.XmlEnumAttribute("104182")> _
        Item104182

        <System.Xml.Serialization.XmlEnumAttribute("104183")> _
        Item104183

        <System.Xml.Serialization.XmlEnumAttribute("104185")> _
        Item104185

        <System.Xml.Serialization.XmlEnumAttribute("104186")> _
        Item104186

        <System.Xml.Serialization.XmlEnumAttribute("104188")> _
        Item104188

        <System.Xml.Serialization.XmlEnumAttribute("104189")> _
        Item104189

        <System.Xml.Serialization.XmlEnumAttribute("104190")> _
        Item104190

        <System.Xml.Serialization.XmlEnumAttribute("104191")> _
        Item104191

        <System.Xml.Serialization.XmlEnumAttribute("104192")> _
        Item104192

        <System.Xml.Serialization.XmlEnumAttribute("104193")> _
        Item104193

        <System.Xml.Serialization.XmlEnumAttribute("104194")> _
        Item104194

        <System.Xml.Serialization.XmlEnumAttribute("104195")> _
        Item104195

        <System.Xml.Serialization.XmlEnumAttribute("104196")> _
        Item104196

        <System.Xml.Serialization.XmlEnumAttribute("104197")> _
        Item104197

        <System.Xml.Serialization.XmlEnumAttribute("104198")> _
        Item104198

        <System.Xml.Serialization.XmlEnumAttribute("104199")> _
        Item104199

        <System.Xml.Serialization.XmlEnumAttribute("104200")> _
        Item104200

        <System.Xml.Serialization.XmlEnumAttribute("104201")> _
        Item104201

        <System.Xml.Serialization.XmlEnumAttribute("104202")> _
        Item104202

        <System.Xml.Serialization.XmlEnumAttribute("104203")> _
        Item104203

        <System.Xml.Serialization.XmlEnumAttribute("104204")> _
        Item104204

        <System.Xml.Serialization.XmlEnumAttribute("104205")> _
        Item104205

        <System.Xml.Serialization.XmlEnumAttribute("104206")> _
        Item104206

        <System.Xml.Serialization.XmlEnumAttribute("104207")> _
        Item104207

        <System.Xml.Serialization.XmlEnumAttribute("104208")> _
        Item104208

        <System.Xml.Serialization.XmlEnumAttribute("104209")> _
        Item104209

        <System.Xml.Serialization.XmlEnumAttribute("104210")> _
        Item104210

        <System.Xml.Serialization.XmlEnumAttribute("104211")> _
        Item104211

        <System.Xml.Serialization.XmlEnumAttribute("104212")> _
        Item104212

        <System.Xml.Serialization.XmlEnumAttribute("104213")> _
        Item104213

        ''' <summary>
        ''' Item105000 is 319 and opens eighteen 105-prefixed members, up to Item105020 at 336.
        ''' Codes 105008, 105011 and 105019 are missing. Neither this family nor the 106 family that
        ''' follows has shared texts, so in each one the number of members equals the number of
        ''' distinct codes written.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("105000")> _
        Item105000

        <System.Xml.Serialization.XmlEnumAttribute("105001")> _
        Item105001

        <System.Xml.Serialization.XmlEnumAttribute("105002")> _
        Item105002

        <System.Xml.Serialization.XmlEnumAttribute("105003")> _
        Item105003

        <System.Xml.Serialization.XmlEnumAttribute("105004")> _
        Item105004

        <System.Xml.Serialization.XmlEnumAttribute("105005")> _
        Item105005

        <System.Xml.Serialization.XmlEnumAttribute("105006")> _
        Item105006

        <System.Xml.Serialization.XmlEnumAttribute("105007")> _
        Item105007

        <System.Xml.Serialization.XmlEnumAttribute("105009")> _
        Item105009

        <System.Xml.Serialization.XmlEnumAttribute("105010")> _
        Item105010

        <System.Xml.Serialization.XmlEnumAttribute("105012")> _
        Item105012

        <System.Xml.Serialization.XmlEnumAttribute("105013")> _
        Item105013

        <System.Xml.Serialization.XmlEnumAttribute("105014")> _
        Item105014

        <System.Xml.Serialization.XmlEnumAttribute("105015")> _
        Item105015

        <System.Xml.Serialization.XmlEnumAttribute("105016")> _
        Item105016

        <System.Xml.Serialization.XmlEnumAttribute("105017")> _
        Item105017

        <System.Xml.Serialization.XmlEnumAttribute("105018")> _
        Item105018

        <System.Xml.Serialization.XmlEnumAttribute("105020")> _
        Item105020

        ''' <summary>
        ''' Item106000 is 337. The 106 family runs to Item106018 at 354, eighteen members, with only
        ''' 106017 missing. Item106016 at 353 and Item106018 at 354 are therefore adjacent in value,
        ''' though their codes differ by two.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("106000")> _
        Item106000

        <System.Xml.Serialization.XmlEnumAttribute("106001")> _
        Item106001

        <System.Xml.Serialization.XmlEnumAttribute("106002")> _
        Item106002

        <System.Xml.Serialization.XmlEnumAttribute("106003")> _
        Item106003

        <System.Xml.Serialization.XmlEnumAttribute("106004")> _
        Item106004

        <System.Xml.Serialization.XmlEnumAttribute("106005")> _
        Item106005

        <System.Xml.Serialization.XmlEnumAttribute("106006")> _
        Item106006

        <System.Xml.Serialization.XmlEnumAttribute("106007")> _
        Item106007

        <System.Xml.Serialization.XmlEnumAttribute("106008")> _
        Item106008

        <System.Xml.Serialization.XmlEnumAttribute("106009")> _
        Item106009

        <System.Xml.Serialization.XmlEnumAttribute("106010")> _
        Item106010

        <System.Xml.Serialization.XmlEnumAttribute("106011")> _
        Item106011

        <System.Xml.Serialization.XmlEnumAttribute("106012")> _
        Item106012

        <System.Xml.Serialization.XmlEnumAttribute("106013")> _
        Item106013

        <System.Xml.Serialization.XmlEnumAttribute("106014")> _
        Item106014

        <System.Xml.Serialization.XmlEnumAttribute("106015")> _
        Item106015

        <System.Xml.Serialization.XmlEnumAttribute("106016")> _
        Item106016

        <System.Xml.Serialization.XmlEnumAttribute("106018")> _
        Item106018

        ''' <summary>
        ''' Item107000 is 355. The 107 family has only four members, 355 to 358. Two of them,
        ''' Item107001 and Item1070011, write the same text, so the family covers three distinct
        ''' codes. Item107002 at 358 is followed directly by Item108000 at 359.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("107000")> _
        Item107000

        <System.Xml.Serialization.XmlEnumAttribute("107001")> _
        Item107001

        ''' <summary>
        ''' Item1070011 writes "107001", the same as Item107001. Values 356 and 357 cannot be told
        ''' apart once serialized.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("107001")> _
        Item1070011

        <System.Xml.Serialization.XmlEnumAttribute("107002")> _
        Item107002

        ''' <summary>
        ''' Item108000 is 359, and the seven 108 members end at Item108006 at 365. Item109000 and
        ''' Item109001 follow at 366 and 367, two members only, like the pair of 100-prefixed codes
        ''' at 0 and 1.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("108000")> _
        Item108000

        <System.Xml.Serialization.XmlEnumAttribute("108001")> _
        Item108001

        <System.Xml.Serialization.XmlEnumAttribute("108002")> _
        Item108002

        <System.Xml.Serialization.XmlEnumAttribute("108003")> _
        Item108003

        <System.Xml.Serialization.XmlEnumAttribute("108004")> _
        Item108004

        <System.Xml.Serialization.XmlEnumAttribute("108005")> _
        Item108005

        <System.Xml.Serialization.XmlEnumAttribute("108006")> _
        Item108006

        <System.Xml.Serialization.XmlEnumAttribute("109000")> _
        Item109000

        <System.Xml.Serialization.XmlEnumAttribute("109001")> _
        Item109001

        ''' <summary>
        ''' Item110000 is 368, and Item110011 at 379 closes the codes starting with 1. Those codes
        ''' fill values 0 through 379, 380 members in all, so value &lt; Item200000 selects exactly
        ''' them. The first digit of a member's code can likewise be found from its value by range
        ''' checks at 380, 1335, 1453, 1475 and 1506, where the blocks for 2, 3, 4, 5 and 6 begin.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("110000")> _
        Item110000

        <System.Xml.Serialization.XmlEnumAttribute("110001")> _
        Item110001

        <System.Xml.Serialization.XmlEnumAttribute("110002")> _
        Item110002

        <System.Xml.Serialization.XmlEnumAttribute("110003")> _
        Item110003

        <System.Xml.Serialization.XmlEnumAttribute("110004")> _
        Item110004

        <System.Xml.Serialization.XmlEnumAttribute("110005")> _
        Item110005

        <System.Xml.Serialization.XmlEnumAttribute("110006")> _
        Item110006

        <System.Xml.Serialization.XmlEnumAttribute("110007")> _
        Item110007

        <System.Xml.Serialization.XmlEnumAttribute("110008")> _
        Item110008

        <System.Xml.Serialization.XmlEnumAttribute("110009")> _
        Item110009

        <System.Xml.Serialization.XmlEnumAttribute("110010")> _
        Item110010

        <System.Xml.Serialization.XmlEnumAttribute("110011")> _
        Item110011

        ''' <summary>
        ''' The list is kept in ascending code order. Item200000 sits at position 380, so its
        ''' Integer value is 380, not 200000. A member added anywhere before the end moves this and
        ''' every later value.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("200000")> _
        Item200000

        ''' <summary>
        ''' Item200999 is 381, right after Item200000, mirroring the 100000 and 100999 pair at 0 and
        ''' 1. The same pairing of an x00000 code followed by x00999 recurs at 1335 and 1336, at
        ''' 1453 and 1454, and at 1475 and 1476. The block starting with 6 differs: 600018 and
        ''' 600926 sit between 600000 and 600999.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("200999")> _
        Item200999

        ''' <summary>
        ''' Item202000 is 382. No code begins with 201, so the 200 pair is followed directly by the
        ''' 202 family, fourteen members from 382 to Item202013 at 395. A whole missing family costs
        ''' no values, just as a single missing code does.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("202000")> _
        Item202000

        <System.Xml.Serialization.XmlEnumAttribute("202001")> _
        Item202001

        <System.Xml.Serialization.XmlEnumAttribute("202002")> _
        Item202002

        <System.Xml.Serialization.XmlEnumAttribute("202003")> _
        Item202003

        <System.Xml.Serialization.XmlEnumAttribute("202004")> _
        Item202004

        <System.Xml.Serialization.XmlEnumAttribute("202005")> _
        Item202005

        <System.Xml.Serialization.XmlEnumAttribute("202006")> _
        Item202006

        <System.Xml.Serialization.XmlEnumAttribute("202007")> _
        Item202007

        <System.Xml.Serialization.XmlEnumAttribute("202008")> _
        Item202008

        <System.Xml.Serialization.XmlEnumAttribute("202009")> _
        Item202009

        <System.Xml.Serialization.XmlEnumAttribute("202010")> _
        Item202010

        <System.Xml.Serialization.XmlEnumAttribute("202011")> _
        Item202011

        <System.Xml.Serialization.XmlEnumAttribute("202012")> _
        Item202012

        <System.Xml.Serialization.XmlEnumAttribute("202013")> _
        Item202013

        ''' <summary>
        ''' Item203000 is 396 and opens the 203 family, which runs to Item203205 at 599. Those 204
        ''' values cover 201 distinct codes, because the 203130 pair and the 203134 group add three
        ''' extra members. The codes in that span with no member are 203101, 203103, 203128, 203129
        ''' and 203132.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("203000")> _
        Item203000

        <System.Xml.Serialization.XmlEnumAttribute("203001")> _
        Item203001

        <System.Xml.Serialization.XmlEnumAttribute("203002")> _
        Item203002

        <System.Xml.Serialization.XmlEnumAttribute("203003")> _
        Item203003

        <System.Xml.Serialization.XmlEnumAttribute("203004")> _
        Item203004

        <System.Xml.Serialization.XmlEnumAttribute("203005")> _
        Item203005

        <System.Xml.Serialization.XmlEnumAttribute("203006")> _
        Item203006

        <System.Xml.Serialization.XmlEnumAttribute("203007")> _
        Item203007

        <System.Xml.Serialization.XmlEnumAttribute("203008")> _
        Item203008

        <System.Xml.Serialization.XmlEnumAttribute("203009")> _
        Item203009

        <System.Xml.Serialization.XmlEnumAttribute("203010")> _
        Item203010

        <System.Xml.Serialization.XmlEnumAttribute("203011")> _
        Item203011

        <System.Xml.Serialization.XmlEnumAttribute("203012")> _
        Item203012

        <System.Xml.Serialization.XmlEnumAttribute("203013")> _
        Item203013

        <System.Xml.Serialization.XmlEnumAttribute("203014")> _
        Item203014

        <System.Xml.Serialization.XmlEnumAttribute("203015")> _
        Item203015

        <System.Xml.Serialization.XmlEnumAttribute("203016")> _
        Item203016

        <System.Xml.Serialization.XmlEnumAttribute("203017")> _
        Item203017

        <System.Xml.Serialization.XmlEnumAttribute("203018")> _
        Item203018

        <System.Xml.Serialization.XmlEnumAttribute("203019")> _
        Item203019

        <System.Xml.Serialization.XmlEnumAttribute("203020")> _
        Item203020

        <System.Xml.Serialization.XmlEnumAttribute("203021")> _
        Item203021

        <System.Xml.Serialization.XmlEnumAttribute("203022")> _
        Item203022

        <System.Xml.Serialization.XmlEnumAttribute("203023")> _
        Item203023

        <System.Xml.Serialization.XmlEnumAttribute("203024")> _
        Item203024

        <System.Xml.Serialization.XmlEnumAttribute("203025")> _
        Item203025

        <System.Xml.Serialization.XmlEnumAttribute("203026")> _
        Item203026

        <System.Xml.Serialization.XmlEnumAttribute("203027")> _
        Item203027

        <System.Xml.Serialization.XmlEnumAttribute("203028")> _
        Item203028

        <System.Xml.Serialization.XmlEnumAttribute("203029")> _
        Item203029

        <System.Xml.Serialization.XmlEnumAttribute("203030")> _
        Item203030

        <System.Xml.Serialization.XmlEnumAttribute("203031")> _
        Item203031

        <System.Xml.Serialization.XmlEnumAttribute("203032")> _
        Item203032

        <System.Xml.Serialization.XmlEnumAttribute("203033")> _
        Item203033

        <System.Xml.Serialization.XmlEnumAttribute("203034")> _
        Item203034

        <System.Xml.Serialization.XmlEnumAttribute("203035")> _
        Item203035

        <System.Xml.Serialization.XmlEnumAttribute("203036")> _
        Item203036

        <System.Xml.Serialization.XmlEnumAttribute("203037")> _
        Item203037

        <System.Xml.Serialization.XmlEnumAttribute("203038")> _
        Item203038

        <System.Xml.Serialization.XmlEnumAttribute("203039")> _
        Item203039

        <System.Xml.Serialization.XmlEnumAttribute("203040")> _
        Item203040

        <System.Xml.Serialization.XmlEnumAttribute("203041")> _
        Item203041

        <System.Xml.Serialization.XmlEnumAttribute("203042")> _
        Item203042

        <System.Xml.Serialization.XmlEnumAttribute("203043")> _
        Item203043

        <System.Xml.Serialization.XmlEnumAttribute("203044")> _
        Item203044

        <System.Xml.Serialization.XmlEnumAttribute("203045")> _
        Item203045

        <System.Xml.Serialization.XmlEnumAttribute("203046")> _
        Item203046

        <System.Xml.Serialization.XmlEnumAttribute("203047")> _
        Item203047

        <System.Xml.Serialization.XmlEnumAttribute("203048")> _
        Item203048

        <System.Xml.Serialization.XmlEnumAttribute("203049")> _
        Item203049

        <System.Xml.Serialization.XmlEnumAttribute("203050")> _
        Item203050

        <System.Xml.Serialization.XmlEnumAttribute("203051")> _
        Item203051

        <System.Xml.Serialization.XmlEnumAttribute("203052")> _
        Item203052

        <System.Xml.Serialization.XmlEnumAttribute("203053")> _
        Item203053

        <System.Xml.Serialization.XmlEnumAttribute("203054")> _
        Item203054

        <System.Xml.Serialization.XmlEnumAttribute("203055")> _
        Item203055

        <System.Xml.Serialization.XmlEnumAttribute("203056")> _
        Item203056

        <System.Xml.Serialization.XmlEnumAttribute("203057")> _
        Item203057

        <System.Xml.Serialization.XmlEnumAttribute("203058")> _
        Item203058

        <System.Xml.Serialization.XmlEnumAttribute("203059")> _
        Item203059

        <System.Xml.Serialization.XmlEnumAttribute("203060")> _
        Item203060

        <System.Xml.Serialization.XmlEnumAttribute("203061")> _
        Item203061

        <System.Xml.Serialization.XmlEnumAttribute("203062")> _
        Item203062

        <System.Xml.Serialization.XmlEnumAttribute("203063")> _
        Item203063

        <System.Xml.Serialization.XmlEnumAttribute("203064")> _
        Item203064

        <System.Xml.Serialization.XmlEnumAttribute("203065")> _
        Item203065

        <System.Xml.Serialization.XmlEnumAttribute("203066")> _
        Item203066

        <System.Xml.Serialization.XmlEnumAttribute("203067")> _
        Item203067

        <System.Xml.Serialization.XmlEnumAttribute("203068")> _
        Item203068

        <System.Xml.Serialization.XmlEnumAttribute("203069")> _
        Item203069

        <System.Xml.Serialization.XmlEnumAttribute("203070")> _
        Item203070

        <System.Xml.Serialization.XmlEnumAttribute("203071")> _
        Item203071

        <System.Xml.Serialization.XmlEnumAttribute("203072")> _
        Item203072

        <System.Xml.Serialization.XmlEnumAttribute("203073")> _
        Item203073

        <System.Xml.Serialization.XmlEnumAttribute("203074")> _
        Item203074

        <System.Xml.Serialization.XmlEnumAttribute("203075")> _
        Item203075

        <System.Xml.Serialization.XmlEnumAttribute("203076")> _
        Item203076

        <System.Xml.Serialization.XmlEnumAttribute("203077")> _
        Item203077

        <System.Xml.Serialization.XmlEnumAttribute("203078")> _
        Item203078

        <System.Xml.Serialization.XmlEnumAttribute("203079")> _
        Item203079

        <System.Xml.Serialization.XmlEnumAttribute("203080")> _
        Item203080

        <System.Xml.Serialization.XmlEnumAttribute("203081")> _
        Item203081

        <System.Xml.Serialization.XmlEnumAttribute("203082")> _
        Item203082

        <System.Xml.Serialization.XmlEnumAttribute("203083")> _
        Item203083

        <System.Xml.Serialization.XmlEnumAttribute("203084")> _
        Item203084

        <System.Xml.Serialization.XmlEnumAttribute("203085")> _
        Item203085

        <System.Xml.Serialization.XmlEnumAttribute("203086")> _
        Item203086

        <System.Xml.Serialization.XmlEnumAttribute("203087")> _
        Item203087

        <System.Xml.Serialization.XmlEnumAttribute("203088")> _
        Item203088

        <System.Xml.Serialization.XmlEnumAttribute("203089")> _
        Item203089

        <System.Xml.Serialization.XmlEnumAttribute("203090")> _
        Item203090

        <System.Xml.Serialization.XmlEnumAttribute("203091")> _
        Item203091

        <System.Xml.Serialization.XmlEnumAttribute("203092")> _
        Item203092

        <System.Xml.Serialization.XmlEnumAttribute("203093")> _
        Item203093

        <System.Xml.Serialization.XmlEnumAttribute("203094")> _
        Item203094

        <System.Xml.Serialization.XmlEnumAttribute("203095")> _
        Item203095

        <System.Xml.Serialization.XmlEnumAttribute("203096")> _
        Item203096

        <System.Xml.Serialization.XmlEnumAttribute("203097")> _
        Item203097

        <System.Xml.Serialization.XmlEnumAttribute("203098")> _
        Item203098

        <System.Xml.Serialization.XmlEnumAttribute("203099")> _
        Item203099

        ''' <summary>
        ''' Item203100 is 496, exactly one hundred past Item203000 at 396, because codes 203000
        ''' through 203100 are all listed once each. Up to here the code's last three digits equal
        ''' the value minus 396. Item203102 follows at 497, where the difference becomes 395, so the
        ''' relation breaks from that point on.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("203100")> _
        Item203100

        <System.Xml.Serialization.XmlEnumAttribute("203102")> _
        Item203102

        <System.Xml.Serialization.XmlEnumAttribute("203104")> _
        Item203104

        <System.Xml.Serialization.XmlEnumAttribute("203105")> _
        Item203105

        <System.Xml.Serialization.XmlEnumAttribute("203106")> _
        Item203106

        <System.Xml.Serialization.XmlEnumAttribute("203107")> _
        Item203107

        <System.Xml.Serialization.XmlEnumAttribute("203108")> _
        Item203108

        <System.Xml.Serialization.XmlEnumAttribute("203109")> _
        Item203109

        <System.Xml.Serialization.XmlEnumAttribute("203110")> _
        Item203110

        <System.Xml.Serialization.XmlEnumAttribute("203111")> _
        Item203111

        <System.Xml.Serialization.XmlEnumAttribute("203112")> _
        Item203112

        <System.Xml.Serialization.XmlEnumAttribute("203113")> _
        Item203113

        <System.Xml.Serialization.XmlEnumAttribute("203114")> _
        Item203114

        <System.Xml.Serialization.XmlEnumAttribute("203115")> _
        Item203115

        <System.Xml.Serialization.XmlEnumAttribute("203116")> _
        Item203116

        <System.Xml.Serialization.XmlEnumAttribute("203117")> _
        Item203117

        <System.Xml.Serialization.XmlEnumAttribute("203118")> _
        Item203118

        <System.Xml.Serialization.XmlEnumAttribute("203119")> _
        Item203119

        <System.Xml.Serialization.XmlEnumAttribute("203120")> _
        Item203120

        <System.Xml.Serialization.XmlEnumAttribute("203121")> _
        Item203121

        <System.Xml.Serialization.XmlEnumAttribute("203122")> _
        Item203122

        <System.Xml.Serialization.XmlEnumAttribute("203123")> _
        Item203123

        <System.Xml.Serialization.XmlEnumAttribute("203124")> _
        Item203124

        <System.Xml.Serialization.XmlEnumAttribute("203125")> _
        Item203125

        <System.Xml.Serialization.XmlEnumAttribute("203126")> _
        Item203126

        <System.Xml.Serialization.XmlEnumAttribute("203127")> _
        Item203127

        <System.Xml.Serialization.XmlEnumAttribute("203130")> _
        Item203130

        ''' <summary>
        ''' Item2031301 shares "203130" with Item203130. Values 522 and 523 write the same XML text.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("203130")> _
        Item2031301

        <System.Xml.Serialization.XmlEnumAttribute("203131")> _
        Item203131

        ''' <summary>
        ''' Item203133 is 525, after Item203131 at 524; 203132 is missing. The next member,
        ''' Item203134 at 526, heads a group of three, so the next distinct code after it, 203135,
        ''' does not arrive until 529.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("203133")> _
        Item203133

        <System.Xml.Serialization.XmlEnumAttribute("203134")> _
        Item203134

        ''' <summary>
        ''' Item2031341 and Item2031342 write "203134", as Item203134 does. Values 526 to 528
        ''' collapse to one code.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("203134")> _
        Item2031341

        <System.Xml.Serialization.XmlEnumAttribute("203134")> _
        Item2031342

        <System.Xml.Serialization.XmlEnumAttribute("203135")> _
        Item203135

        <System.Xml.Serialization.XmlEnumAttribute("203136")> _
        Item203136

        <System.Xml.Serialization.XmlEnumAttribute("203137")> _
        Item203137

        <System.Xml.Serialization.XmlEnumAttribute("203138")> _
        Item203138

        <System.Xml.Serialization.XmlEnumAttribute("203139")> _
        Item203139

        <System.Xml.Serialization.XmlEnumAttribute("203140")> _
        Item203140

        <System.Xml.Serialization.XmlEnumAttribute("203141")> _
        Item203141

        <System.Xml.Serialization.XmlEnumAttribute("203142")> _
        Item203142

        <System.Xml.Serialization.XmlEnumAttribute("203143")> _
        Item203143

        <System.Xml.Serialization.XmlEnumAttribute("203144")> _
        Item203144

        <System.Xml.Serialization.XmlEnumAttribute("203145")> _
        Item203145

        <System.Xml.Serialization.XmlEnumAttribute("203146")> _
        Item203146

        <System.Xml.Serialization.XmlEnumAttribute("203147")> _
        Item203147

        <System.Xml.Serialization.XmlEnumAttribute("203148")> _
        Item203148

        <System.Xml.Serialization.XmlEnumAttribute("203149")> _
        Item203149

        <System.Xml.Serialization.XmlEnumAttribute("203150")> _
        Item203150

        <System.Xml.Serialization.XmlEnumAttribute("203151")> _
        Item203151

        <System.Xml.Serialization.XmlEnumAttribute("203152")> _
        Item203152

        <System.Xml.Serialization.XmlEnumAttribute("203153")> _
        Item203153

        <System.Xml.Serialization.XmlEnumAttribute("203154")> _
        Item203154

        <System.Xml.Serialization.XmlEnumAttribute("203155")> _
        Item203155

        <System.Xml.Serialization.XmlEnumAttribute("203156")> _
        Item203156

        <System.Xml.Serialization.XmlEnumAttribute("203157")> _
        Item203157

        <System.Xml.Serialization.XmlEnumAttribute("203158")> _
        Item203158

        <System.Xml.Serialization.XmlEnumAttribute("203159")> _
        Item203159

        <System.Xml.Serialization.XmlEnumAttribute("203160")> _
        Item203160

        <System.Xml.Serialization.XmlEnumAttribute("203161")> _
        Item203161

        <System.Xml.Serialization.XmlEnumAttribute("203162")> _
        Item203162

        <System.Xml.Serialization.XmlEnumAttribute("203163")> _
        Item203163

        <System.Xml.Serialization.XmlEnumAttribute("203164")> _
        Item203164

        <System.Xml.Serialization.XmlEnumAttribute("203165")> _
        Item203165

        <System.Xml.Serialization.XmlEnumAttribute("203166")> _
        Item203166

        <System.Xml.Serialization.XmlEnumAttribute("203167")> _
        Item203167

        <System.Xml.Serialization.XmlEnumAttribute("203168")> _
        Item203168

        <System.Xml.Serialization.XmlEnumAttribute("203169")> _
        Item203169

        <System.Xml.Serialization.XmlEnumAttribute("203170")> _
        Item203170

        <System.Xml.Serialization.XmlEnumAttribute("203171")> _
        Item203171

        <System.Xml.Serialization.XmlEnumAttribute("203172")> _
        Item203172

        <System.Xml.Serialization.XmlEnumAttribute("203173")> _
        Item203173

        <System.Xml.Serialization.XmlEnumAttribute("203174")> _
        Item203174

        <System.Xml.Serialization.XmlEnumAttribute("203175")> _
        Item203175

        <System.Xml.Serialization.XmlEnumAttribute("203176")> _
        Item203176

        <System.Xml.Serialization.XmlEnumAttribute("203177")> _
        Item203177

        <System.Xml.Serialization.XmlEnumAttribute("203178")> _
        Item203178

        <System.Xml.Serialization.XmlEnumAttribute("203179")> _
        Item203179

        <System.Xml.Serialization.XmlEnumAttribute("203180")> _
        Item203180

        <System.Xml.Serialization.XmlEnumAttribute("203181")> _
        Item203181

        <System.Xml.Serialization.XmlEnumAttribute("203182")> _
        Item203182

        <System.Xml.Serialization.XmlEnumAttribute("203183")> _
        Item203183

        <System.Xml.Serialization.XmlEnumAttribute("203184")> _
        Item203184

        <System.Xml.Serialization.XmlEnumAttribute("203185")> _
        Item203185

        <System.Xml.Serialization.XmlEnumAttribute("203186")> _
        Item203186

        <System.Xml.Serialization.XmlEnumAttribute("203187")> _
        Item203187

        <System.Xml.Serialization.XmlEnumAttribute("203188")> _
        Item203188

        <System.Xml.Serialization.XmlEnumAttribute("203189")> _
        Item203189

        <System.Xml.Serialization.XmlEnumAttribute("203190")> _
        Item203190

        <System.Xml.Serialization.XmlEnumAttribute("203191")> _
        Item203191

        <System.Xml.Serialization.XmlEnumAttribute("203192")> _
        Item203192

        <System.Xml.Serialization.XmlEnumAttribute("203193")> _
        Item203193

        <System.Xml.Serialization.XmlEnumAttribute("203194")> _
        Item203194

        <System.Xml.Serialization.XmlEnumAttribute("203195")> _
        Item203195

        <System.Xml.Serialization.XmlEnumAttribute("203196")> _
        Item203196

        <System.Xml.Serialization.XmlEnumAttribute("203197")> _
        Item203197

        <System.Xml.Serialization.XmlEnumAttribute("203198")> _
        Item203198

        <System.Xml.Serialization.XmlEnumAttribute("203199")> _
        Item203199

        <System.Xml.Serialization.XmlEnumAttribute("203200")> _
        Item203200

        <System.Xml.Serialization.XmlEnumAttribute("203201")> _
        Item203201

        <System.Xml.Serialization.XmlEnumAttribute("203202")> _
        Item203202

        <System.Xml.Serialization.XmlEnumAttribute("203203")> _
        Item203203

        <System.Xml.Serialization.XmlEnumAttribute("203204")> _
        Item203204

        <System.Xml.Serialization.XmlEnumAttribute("203205")> _
        Item203205

        ''' <summary>
        ''' Item204000 is 600 and opens the 204 family, the largest three-digit family here. It runs
        ''' to Item204219 at 816: 217 members, none of them sharing a text. 204147, 204149 and
        ''' 204174 are the only codes between 204000 and 204219 that are not listed.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("204000")> _
        Item204000

        <System.Xml.Serialization.XmlEnumAttribute("204001")> _
        Item204001

        <System.Xml.Serialization.XmlEnumAttribute("204002")> _
        Item204002

        <System.Xml.Serialization.XmlEnumAttribute("204003")> _
        Item204003

        <System.Xml.Serialization.XmlEnumAttribute("204004")> _
        Item204004

        <System.Xml.Serialization.XmlEnumAttribute("204005")> _
        Item204005

        <System.Xml.Serialization.XmlEnumAttribute("204006")> _
        Item204006

        <System.Xml.Serialization.XmlEnumAttribute("204007")> _
        Item204007

        <System.Xml.Serialization.XmlEnumAttribute("204008")> _
        Item204008

        <System.Xml.Serialization.XmlEnumAttribute("204009")> _
        Item204009

        <System.Xml.Serialization.XmlEnumAttribute("204010")> _
        Item204010

        <System.Xml.Serialization.XmlEnumAttribute("204011")> _
        Item204011

        <System.Xml.Serialization.XmlEnumAttribute("204012")> _
        Item204012

        <System.Xml.Serialization.XmlEnumAttribute("204013")> _
        Item204013

        <System.Xml.Serialization.XmlEnumAttribute("204014")> _
        Item204014

        <System.Xml.Serialization.XmlEnumAttribute("204015")> _
        Item204015

        <System.Xml.Serialization.XmlEnumAttribute("204016")> _
        Item204016

        <System.Xml.Serialization.XmlEnumAttribute("204017")> _
        Item204017

        <System.Xml.Serialization.XmlEnumAttribute("204018")> _
        Item204018

        <System.Xml.Serialization.XmlEnumAttribute("204019")> _
        Item204019

        <System.Xml.Serialization.XmlEnumAttribute("204020")> _
        Item204020

        <System.Xml.Serialization.XmlEnumAttribute("204021")> _
        Item204021

        <System.Xml.Serialization.XmlEnumAttribute("204022")> _
        Item204022

        <System.Xml.Serialization.XmlEnumAttribute("204023")> _
        Item204023

        <System.Xml.Serialization.XmlEnumAttribute("204024")> _
        Item204024

        <System.Xml.Serialization.XmlEnumAttribute("204025")> _
        Item204025

        <System.Xml.Serialization.XmlEnumAttribute("204026")> _
        Item204026

        <System.Xml.Serialization.XmlEnumAttribute("204027")> _
        Item204027

        <System.Xml.Serialization.XmlEnumAttribute("204028")> _
        Item204028

        <System.Xml.Serialization.XmlEnumAttribute("204029")> _
        Item204029

        <System.Xml.Serialization.XmlEnumAttribute("204030")> _
        Item204030

        <System.Xml.Serialization.XmlEnumAttribute("204031")> _
        Item204031

        <System.Xml.Serialization.XmlEnumAttribute("204032")> _
        Item204032

        <System.Xml.Serialization.XmlEnumAttribute("204033")> _
        Item204033

        <System.Xml.Serialization.XmlEnumAttribute("204034")> _
        Item204034

        <System.Xml.Serialization.XmlEnumAttribute("204035")> _
        Item204035

        <System.Xml.Serialization.XmlEnumAttribute("204036")> _
        Item204036

        <System.Xml.Serialization.XmlEnumAttribute("204037")> _
        Item204037

        <System.Xml.Serialization.XmlEnumAttribute("204038")> _
        Item204038

        <System.Xml.Serialization.XmlEnumAttribute("204039")> _
        Item204039

        <System.Xml.Serialization.XmlEnumAttribute("204040")> _
        Item204040

        <System.Xml.Serialization.XmlEnumAttribute("204041")> _
        Item204041

        <System.Xml.Serialization.XmlEnumAttribute("204042")> _
        Item204042

        <System.Xml.Serialization.XmlEnumAttribute("204043")> _
        Item204043

        <System.Xml.Serialization.XmlEnumAttribute("204044")> _
        Item204044

        <System.Xml.Serialization.XmlEnumAttribute("204045")> _
        Item204045

        <System.Xml.Serialization.XmlEnumAttribute("204046")> _
        Item204046

        <System.Xml.Serialization.XmlEnumAttribute("204047")> _
        Item204047

        <System.Xml.Serialization.XmlEnumAttribute("204048")> _
        Item204048

        <System.Xml.Serialization.XmlEnumAttribute("204049")> _
        Item204049

        <System.Xml.Serialization.XmlEnumAttribute("204050")> _
        Item204050

        <System.Xml.Serialization.XmlEnumAttribute("204051")> _
        Item204051

        <System.Xml.Serialization.XmlEnumAttribute("204052")> _
        Item204052

        <System.Xml.Serialization.XmlEnumAttribute("204053")> _
        Item204053

        <System.Xml.Serialization.XmlEnumAttribute("204054")> _
        Item204054

        <System.Xml.Serialization.XmlEnumAttribute("204055")> _
        Item204055

        <System.Xml.Serialization.XmlEnumAttribute("204056")> _
        Item204056

        <System.Xml.Serialization.XmlEnumAttribute("204057")> _
        Item204057

        <System.Xml.Serialization.XmlEnumAttribute("204058")> _
        Item204058

        <System.Xml.Serialization.XmlEnumAttribute("204059")> _
        Item204059

        <System.Xml.Serialization.XmlEnumAttribute("204060")> _
        Item204060

        <System.Xml.Serialization.XmlEnumAttribute("204061")> _
        Item204061

        <System.Xml.Serialization.XmlEnumAttribute("204062")> _
        Item204062

        <System.Xml.Serialization.XmlEnumAttribute("204063")> _
        Item204063

        <System.Xml.Serialization.XmlEnumAttribute("204064")> _
        Item204064

        <System.Xml.Serialization.XmlEnumAttribute("204065")> _
        Item204065

        <System.Xml.Serialization.XmlEnumAttribute("204066")> _
        Item204066

        <System.Xml.Serialization.XmlEnumAttribute("204067")> _
        Item204067

        <System.Xml.Serialization.XmlEnumAttribute("204068")> _
        Item204068

        <System.Xml.Serialization.XmlEnumAttribute("204069")> _
        Item204069

        <System.Xml.Serialization.XmlEnumAttribute("204070")> _
        Item204070

        <System.Xml.Serialization.XmlEnumAttribute("204071")> _
        Item204071

        <System.Xml.Serialization.XmlEnumAttribute("204072")> _
        Item204072

        <System.Xml.Serialization.XmlEnumAttribute("204073")> _
        Item204073

        <System.Xml.Serialization.XmlEnumAttribute("204074")> _
        Item204074

        <System.Xml.Serialization.XmlEnumAttribute("204075")> _
        Item204075

        <System.Xml.Serialization.XmlEnumAttribute("204076")> _
        Item204076

        <System.Xml.Serialization.XmlEnumAttribute("204077")> _
        Item204077

        <System.Xml.Serialization.XmlEnumAttribute("204078")> _
        Item204078

        <System.Xml.Serialization.XmlEnumAttribute("204079")> _
        Item204079

        <System.Xml.Serialization.XmlEnumAttribute("204080")> _
        Item204080

        <System.Xml.Serialization.XmlEnumAttribute("204081")> _
        Item204081

        <System.Xml.Serialization.XmlEnumAttribute("204082")> _
        Item204082

        <System.Xml.Serialization.XmlEnumAttribute("204083")> _
        Item204083

        <System.Xml.Serialization.XmlEnumAttribute("204084")> _
        Item204084

        <System.Xml.Serialization.XmlEnumAttribute("204085")> _
        Item204085

        <System.Xml.Serialization.XmlEnumAttribute("204086")> _
        Item204086

        <System.Xml.Serialization.XmlEnumAttribute("204087")> _
        Item204087

        <System.Xml.Serialization.XmlEnumAttribute("204088")> _
        Item204088

        <System.Xml.Serialization.XmlEnumAttribute("204089")> _
        Item204089

        <System.Xml.Serialization.XmlEnumAttribute("204090")> _
        Item204090

        <System.Xml.Serialization.XmlEnumAttribute("204091")> _
        Item204091

        <System.Xml.Serialization.XmlEnumAttribute("204092")> _
        Item204092

        <System.Xml.Serialization.XmlEnumAttribute("204093")> _
        Item204093

        <System.Xml.Serialization.XmlEnumAttribute("204094")> _
        Item204094

        <System.Xml.Serialization.XmlEnumAttribute("204095")> _
        Item204095

        <System.Xml.Serialization.XmlEnumAttribute("204096")> _
        Item204096

        <System.Xml.Serialization.XmlEnumAttribute("204097")> _
        Item204097

        <System.Xml.Serialization.XmlEnumAttribute("204098")> _
        Item204098

        <System.Xml.Serialization.XmlEnumAttribute("204099")> _
        Item204099

        <System.Xml.Serialization.XmlEnumAttribute("204100")> _
        Item204100

        <System.Xml.Serialization.XmlEnumAttribute("204101")> _
        Item204101

        <System.Xml.Serialization.XmlEnumAttribute("204102")> _
        Item204102

        <System.Xml.Serialization.XmlEnumAttribute("204103")> _
        Item204103

        <System.Xml.Serialization.XmlEnumAttribute("204104")> _
        Item204104

        <System.Xml.Serialization.XmlEnumAttribute("204105")> _
        Item204105

        <System.Xml.Serialization.XmlEnumAttribute("204106")> _
        Item204106

        <System.Xml.Serialization.XmlEnumAttribute("204107")> _
        Item204107

        <System.Xml.Serialization.XmlEnumAttribute("204108")> _
        Item204108

        <System.Xml.Serialization.XmlEnumAttribute("204109")> _
        Item204109

        <System.Xml.Serialization.XmlEnumAttribute("204110")> _
        Item204110

        <System.Xml.Serialization.XmlEnumAttribute("204111")> _
        Item204111

        <System.Xml.Serialization.XmlEnumAttribute("204112")> _
        Item204112

        <System.Xml.Serialization.XmlEnumAttribute("204113")> _
        Item204113

        <System.Xml.Serialization.XmlEnumAttribute("204114")> _
        Item204114

        <System.Xml.Serialization.XmlEnumAttribute("204115")> _
        Item204115

        <System.Xml.Serialization.XmlEnumAttribute("204116")> _
        Item204116

        <System.Xml.Serialization.XmlEnumAttribute("204117")> _
        Item204117

        <System.Xml.Serialization.XmlEnumAttribute("204118")> _
        Item204118

        <System.Xml.Serialization.XmlEnumAttribute("204119")> _
        Item204119

        <System.Xml.Serialization.XmlEnumAttribute("204120")> _
        Item204120

        <System.Xml.Serialization.XmlEnumAttribute("204121")> _
        Item204121

        <System.Xml.Serialization.XmlEnumAttribute("204122")> _
        Item204122

        <System.Xml.Serialization.XmlEnumAttribute("204123")> _
        Item204123

        <System.Xml.Serialization.XmlEnumAttribute("204124")> _
        Item204124

        <System.Xml.Serialization.XmlEnumAttribute("204125")> _
        Item204125

        <System.Xml.Serialization.XmlEnumAttribute("204126")> _
        Item204126

        <System.Xml.Serialization.XmlEnumAttribute("204127")> _
        Item204127

        <System.Xml.Serialization.XmlEnumAttribute("204128")> _
        Item204128

        <System.Xml.Serialization.XmlEnumAttribute("204129")> _
        Item204129

        <System.Xml.Serialization.XmlEnumAttribute("204130")> _
        Item204130

        <System.Xml.Serialization.XmlEnumAttribute("204131")> _
        Item204131

        <System.Xml.Serialization.XmlEnumAttribute("204132")> _
        Item204132

        <System.Xml.Serialization.XmlEnumAttribute("204133")> _
        Item204133

        <System.Xml.Serialization.XmlEnumAttribute("204134")> _
        Item204134

        <System.Xml.Serialization.XmlEnumAttribute("204135")> _
        Item204135

        <System.Xml.Serialization.XmlEnumAttribute("204136")> _
        Item204136

        <System.Xml.Serialization.XmlEnumAttribute("204137")> _
        Item204137

        <System.Xml.Serialization.XmlEnumAttribute("204138")> _
        Item204138

        <System.Xml.Serialization.XmlEnumAttribute("204139")> _
        Item204139

        <System.Xml.Serialization.XmlEnumAttribute("204140")> _
        Item204140

        <System.Xml.Serialization.XmlEnumAttribute("204141")> _
        Item204141

        <System.Xml.Serialization.XmlEnumAttribute("204142")> _
        Item204142

        <System.Xml.Serialization.XmlEnumAttribute("204143")> _
        Item204143

        <System.Xml.Serialization.XmlEnumAttribute("204144")> _
        Item204144

        <System.Xml.Serialization.XmlEnumAttribute("204145")> _
        Item204145

        ''' <summary>
        ''' Item204146 is 746, Item204148 is 747 and Item204150 is 748. Two missing codes in quick
        ''' succession still leave three consecutive values. Code that steps through values by
        ''' adding one goes straight from 204146 to 204148 and never meets 204147.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("204146")> _
        Item204146

        <System.Xml.Serialization.XmlEnumAttribute("204148")> _
        Item204148

        <System.Xml.Serialization.XmlEnumAttribute("204150")> _
        Item204150

        <System.Xml.Serialization.XmlEnumAttribute("204151")> _
        Item204151

        <System.Xml.Serialization.XmlEnumAttribute("204152")> _
        Item204152

        <System.Xml.Serialization.XmlEnumAttribute("204153")> _
        Item204153

        <System.Xml.Serialization.XmlEnumAttribute("204154")> _
        Item204154

        <System.Xml.Serialization.XmlEnumAttribute("204155")> _
        Item204155

        <System.Xml.Serialization.XmlEnumAttribute("204156")> _
        Item204156

        <System.Xml.Serialization.XmlEnumAttribute("204157")> _
        Item204157

        <System.Xml.Serialization.XmlEnumAttribute("204158")> _
        Item204158

        <System.Xml.Serialization.XmlEnumAttribute("204159")> _
        Item204159

        <System.Xml.Serialization.XmlEnumAttribute("204160")> _
        Item204160

        <System.Xml.Serialization.XmlEnumAttribute("204161")> _
        Item204161

        <System.Xml.Serialization.XmlEnumAttribute("204162")> _
        Item204162

        <System.Xml.Serialization.XmlEnumAttribute("204163")> _
        Item204163

        <System.Xml.Serialization.XmlEnumAttribute("204164")> _
        Item204164

        <System.Xml.Serialization.XmlEnumAttribute("204165")> _
        Item204165

        <System.Xml.Serialization.XmlEnumAttribute("204166")> _
        Item204166

        <System.Xml.Serialization.XmlEnumAttribute("204167")> _
        Item204167

        <System.Xml.Serialization.XmlEnumAttribute("204168")> _
        Item204168

        <System.Xml.Serialization.XmlEnumAttribute("204169")> _
        Item204169

        <System.Xml.Serialization.XmlEnumAttribute("204170")> _
        Item204170

        <System.Xml.Serialization.XmlEnumAttribute("204171")> _
        Item204171

        <System.Xml.Serialization.XmlEnumAttribute("204172")> _
        Item204172

        ''' <summary>
        ''' Item204173 is 771, and Item204175 follows at 772 because 204174 is absent. In this
        ''' family the value minus the code's last three digits is 600 up to 204146, 599 at 204148,
        ''' 598 from 204150 to this member, and 597 from 204175 on. For example 771 − 173 = 598 and
        ''' 772 − 175 = 597.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("204173")> _
        Item204173

        <System.Xml.Serialization.XmlEnumAttribute("204175")> _
        Item204175

        <System.Xml.Serialization.XmlEnumAttribute("204176")> _
        Item204176

        <System.Xml.Serialization.XmlEnumAttribute("204177")> _
        Item204177

        <System.Xml.Serialization.XmlEnumAttribute("204178")> _
        Item204178

        <System.Xml.Serialization.XmlEnumAttribute("204179")> _
        Item204179

        <System.Xml.Serialization.XmlEnumAttribute("204180")> _
        Item204180

        <System.Xml.Serialization.XmlEnumAttribute("204181")> _
        Item204181

        <System.Xml.Serialization.XmlEnumAttribute("204182")> _
        Item204182

        <System.Xml.Serialization.XmlEnumAttribute("204183")> _
        Item204183

        <System.Xml.Serialization.XmlEnumAttribute("204184")> _
        Item204184

        <System.Xml.Serialization.XmlEnumAttribute("204185")> _
        Item204185

        <System.Xml.Serialization.XmlEnumAttribute("204186")> _
        Item204186

        <System.Xml.Serialization.XmlEnumAttribute("204187")> _
        Item204187

        <System.Xml.Serialization.XmlEnumAttribute("204188")> _
        Item204188

        <System.Xml.Serialization.XmlEnumAttribute("204189")> _
        Item204189

        <System.Xml.Serialization.XmlEnumAttribute("204190")> _
        Item204190

        <System.Xml.Serialization.XmlEnumAttribute("204191")> _
        Item204191

        <System.Xml.Serialization.XmlEnumAttribute("204192")> _
        Item204192

        <System.Xml.Serialization.XmlEnumAttribute("204193")> _
        Item204193

        <System.Xml.Serialization.XmlEnumAttribute("204194")> _
        Item204194

        <System.Xml.Serialization.XmlEnumAttribute("204195")> _
        Item204195

        <System.Xml.Serialization.XmlEnumAttribute("204196")> _
        Item204196

        <System.Xml.Serialization.XmlEnumAttribute("204197")> _
        Item204197

        <System.Xml.Serialization.XmlEnumAttribute("204198")> _
        Item204198

        <System.Xml.Serialization.XmlEnumAttribute("204199")> _
        Item204199

        <System.Xml.Serialization.XmlEnumAttribute("204200")> _
        Item204200

        <System.Xml.Serialization.XmlEnumAttribute("204201")> _
        Item204201

        <System.Xml.Serialization.XmlEnumAttribute("204202")> _
        Item204202

        <System.Xml.Serialization.XmlEnumAttribute("204203")> _
        Item204203

        <System.Xml.Serialization.XmlEnumAttribute("204204")> _
        Item204204

        <System.Xml.Serialization.XmlEnumAttribute("204205")> _
        Item204205

        <System.Xml.Serialization.XmlEnumAttribute("204206")> _
        Item204206

        <System.Xml.Serialization.XmlEnumAttribute("204207")> _
        Item204207

        <System.Xml.Serialization.XmlEnumAttribute("204208")> _
        Item204208

        <System.Xml.Serialization.XmlEnumAttribute("204209")> _
        Item204209

        <System.Xml.Serialization.XmlEnumAttribute("204210")> _
        Item204210

        <System.Xml.Serialization.XmlEnumAttribute("204211")> _
        Item204211

        <System.Xml.Serialization.XmlEnumAttribute("204212")> _
        Item204212

        <System.Xml.Serialization.XmlEnumAttribute("204213")> _
        Item204213

        <System.Xml.Serialization.XmlEnumAttribute("204214")> _
        Item204214

        <System.Xml.Serialization.XmlEnumAttribute("204215")> _
        Item204215

        <System.Xml.Serialization.XmlEnumAttribute("204216")> _
        Item204216

        <System.Xml.Serialization.XmlEnumAttribute("204217")> _
        Item204217

        <System.Xml.Serialization.XmlEnumAttribute("204218")> _
        Item204218

        <System.Xml.Serialization.XmlEnumAttribute("204219")> _
        Item204219

        ''' <summary>
        ''' Item205000 is 817; the 204 family ended one value earlier with Item204219. The 205
        ''' family runs to Item205062 at 877, sixty-one members, and 205024 and 205026 are the two
        ''' codes not listed. Values 817 to 877 therefore match their written codes one to one.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("205000")> _
        Item205000

        <System.Xml.Serialization.XmlEnumAttribute("205001")> _
        Item205001

        <System.Xml.Serialization.XmlEnumAttribute("205002")> _
        Item205002

        <System.Xml.Serialization.XmlEnumAttribute("205003")> _
        Item205003

        <System.Xml.Serialization.XmlEnumAttribute("205004")> _
        Item205004

        <System.Xml.Serialization.XmlEnumAttribute("205005")> _
        Item205005

        <System.Xml.Serialization.XmlEnumAttribute("205006")> _
        Item205006

        <System.Xml.Serialization.XmlEnumAttribute("205007")> _
        Item205007

        <System.Xml.Serialization.XmlEnumAttribute("205008")> _
        Item205008

        <System.Xml.Serialization.XmlEnumAttribute("205009")> _
        Item205009

        <System.Xml.Serialization.XmlEnumAttribute("205010")> _
        Item205010

        <System.Xml.Serialization.XmlEnumAttribute("205011")> _
        Item205011

        <System.Xml.Serialization.XmlEnumAttribute("205012")> _
        Item205012

        <System.Xml.Serialization.XmlEnumAttribute("205013")> _
        Item205013

        <System.Xml.Serialization.XmlEnumAttribute("205014")> _
        Item205014

        <System.Xml.Serialization.XmlEnumAttribute("205015")> _
        Item205015

        <System.Xml.Serialization.XmlEnumAttribute("205016")> _
        Item205016

        <System.Xml.Serialization.XmlEnumAttribute("205017")> _
        Item205017

        <System.Xml.Serialization.XmlEnumAttribute("205018")> _
        Item205018

        <System.Xml.Serialization.XmlEnumAttribute("205019")> _
        Item205019

        <System.Xml.Serialization.XmlEnumAttribute("205020")> _
        Item205020

        <System.Xml.Serialization.XmlEnumAttribute("205021")> _
        Item205021

        <System.Xml.Serialization.XmlEnumAttribute("205022")> _
        Item205022

        <System.Xml.Serialization.XmlEnumAttribute("205023")> _
        Item205023

        <System.Xml.Serialization.XmlEnumAttribute("205025")> _
        Item205025

        <System.Xml.Serialization.XmlEnumAttribute("205027")> _
        Item205027

        <System.Xml.Serialization.XmlEnumAttribute("205028")> _
        Item205028

        <System.Xml.Serialization.XmlEnumAttribute("205029")> _
        Item205029

        <System.Xml.Serialization.XmlEnumAttribute("205030")> _
        Item205030

        <System.Xml.Serialization.XmlEnumAttribute("205031")> _
        Item205031

        <System.Xml.Serialization.XmlEnumAttribute("205032")> _
        Item205032

        <System.Xml.Serialization.XmlEnumAttribute("205033")> _
        Item205033

        <System.Xml.Serialization.XmlEnumAttribute("205034")> _
        Item205034

        <System.Xml.Serialization.XmlEnumAttribute("205035")> _
        Item205035

        <System.Xml.Serialization.XmlEnumAttribute("205036")> _
        Item205036

        <System.Xml.Serialization.XmlEnumAttribute("205037")> _
        Item205037

        <System.Xml.Serialization.XmlEnumAttribute("205038")> _
        Item205038

        <System.Xml.Serialization.XmlEnumAttribute("205039")> _
        Item205039

        <System.Xml.Serialization.XmlEnumAttribute("205040")> _
        Item205040

        <System.Xml.Serialization.XmlEnumAttribute("205041")> _
        Item205041

        <System.Xml.Serialization.XmlEnumAttribute("205042")> _
        Item205042

        <System.Xml.Serialization.XmlEnumAttribute("205043")> _
        Item205043

        <System.Xml.Serialization.XmlEnumAttribute("205044")> _
        Item205044

        <System.Xml.Serialization.XmlEnumAttribute("205045")> _
        Item205045

        <System.Xml.Serialization.XmlEnumAttribute("205046")> _
        Item205046

        <System.Xml.Serialization.XmlEnumAttribute("205047")> _
        Item205047

        <System.Xml.Serialization.XmlEnumAttribute("205048")> _
        Item205048

        <System.Xml.Serialization.XmlEnumAttribute("205049")> _
        Item205049

        <System.Xml.Serialization.XmlEnumAttribute("205050")> _
        Item205050

        <System.Xml.Serialization.XmlEnumAttribute("205051")> _
        Item205051

        <System.Xml.Serialization.XmlEnumAttribute("205052")> _
        Item205052

        <System.Xml.Serialization.XmlEnumAttribute("205053")> _
        Item205053

        <System.Xml.Serialization.XmlEnumAttribute("205054")> _
        Item205054

        <System.Xml.Serialization.XmlEnumAttribute("205055")> _
        Item205055

        <System.Xml.Serialization.XmlEnumAttribute("205056")> _
        Item205056

        <System.Xml.Serialization.XmlEnumAttribute("205057")> _
        Item205057

        <System.Xml.Serialization.XmlEnumAttribute("205058")> _
        Item205058

        <System.Xml.Serialization.XmlEnumAttribute("205059")> _
        Item205059

        <System.Xml.Serialization.XmlEnumAttribute("205060")> _
        Item205060

        <System.Xml.Serialization.XmlEnumAttribute("205061")> _
        Item205061

        <System.Xml.Serialization.XmlEnumAttribute("205062")> _
        Item205062

        ''' <summary>
        ''' Item206000 is 878. The 206 family ends with Item206066 at 942: sixty-five members, with
        ''' 206022 and 206024 absent. Like the 204 and 205 families it holds no shared texts, so for
        ''' any value from 600 through 942 the written code identifies the member uniquely.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("206000")> _
        Item206000

        <System.Xml.Serialization.XmlEnumAttribute("206001")> _
        Item206001

        <System.Xml.Serialization.XmlEnumAttribute("206002")> _
        Item206002

        <System.Xml.Serialization.XmlEnumAttribute("206003")> _
        Item206003

        <System.Xml.Serialization.XmlEnumAttribute("206004")> _
        Item206004

        <System.Xml.Serialization.XmlEnumAttribute("206005")> _
        Item206005

        <System.Xml.Serialization.XmlEnumAttribute("206006")> _
        Item206006

        <System.Xml.Serialization.XmlEnumAttribute("206007")> _
        Item206007

        <System.Xml.Serialization.XmlEnumAttribute("206008")> _
        Item206008

        <System.Xml.Serialization.XmlEnumAttribute("206009")> _
        Item206009

        <System.Xml.Serialization.XmlEnumAttribute("206010")> _
        Item206010

        <System.Xml.Serialization.XmlEnumAttribute("206011")> _
        Item206011

        <System.Xml.Serialization.XmlEnumAttribute("206012")> _
        Item206012

        <System.Xml.Serialization.XmlEnumAttribute("206013")> _
        Item206013

        <System.Xml.Serialization.XmlEnumAttribute("206014")> _
        Item206014

        <System.Xml.Serialization.XmlEnumAttribute("206015")> _
        Item206015

        <System.Xml.Serialization.XmlEnumAttribute("206016")> _
        Item206016

        <System.Xml.Serialization.XmlEnumAttribute("206017")> _
        Item206017

        <System.Xml.Serialization.XmlEnumAttribute("206018")> _
        Item206018

        <System.Xml.Serialization.XmlEnumAttribute("206019")> _
        Item206019

        <System.Xml.Serialization.XmlEnumAttribute("206020")> _
        Item206020

        <System.Xml.Serialization.XmlEnumAttribute("206021")> _
        Item206021

        <System.Xml.Serialization.XmlEnumAttribute("206023")> _
        Item206023

        <System.Xml.Serialization.XmlEnumAttribute("206025")> _
        Item206025

        <System.Xml.Serialization.XmlEnumAttribute("206026")> _
        Item206026

        <System.Xml.Serialization.XmlEnumAttribute("206027")> _
        Item206027

        <System.Xml.Serialization.XmlEnumAttribute("206028")> _
        Item206028

        <System.Xml.Serialization.XmlEnumAttribute("206029")> _
        Item206029

        <System.Xml.Serialization.XmlEnumAttribute("206030")> _
        Item206030

        <System.Xml.Serialization.XmlEnumAttribute("206031")> _
        Item206031

        <System.Xml.Serialization.XmlEnumAttribute("206032")> _
        Item206032

        <System.Xml.Serialization.XmlEnumAttribute("206033")> _
        Item206033

        <System.Xml.Serialization.XmlEnumAttribute("206034")> _
        Item206034

        <System.Xml.Serialization.XmlEnumAttribute("206035")> _
        Item206035

        <System.Xml.Serialization.XmlEnumAttribute("206036")> _
        Item206036

        <System.Xml.Serialization.XmlEnumAttribute("206037")> _
        Item206037

        <System.Xml.Serialization.XmlEnumAttribute("206038")> _
        Item206038

        <System.Xml.Serialization.XmlEnumAttribute("206039")> _
        Item206039

        <System.Xml.Serialization.XmlEnumAttribute("206040")> _
        Item206040

        <System.Xml.Serialization.XmlEnumAttribute("206041")> _
        Item206041

        <System.Xml.Serialization.XmlEnumAttribute("206042")> _
        Item206042

        <System.Xml.Serialization.XmlEnumAttribute("206043")> _
        Item206043

        <System.Xml.Serialization.XmlEnumAttribute("206044")> _
        Item206044

        <System.Xml.Serialization.XmlEnumAttribute("206045")> _
        Item206045

        <System.Xml.Serialization.XmlEnumAttribute("206046")> _
        Item206046

        <System.Xml.Serialization.XmlEnumAttribute("206047")> _
        Item206047

        <System.Xml.Serialization.XmlEnumAttribute("206048")> _
        Item206048

        <System.Xml.Serialization.XmlEnumAttribute("206049")> _
        Item206049

        <System.Xml.Serialization.XmlEnumAttribute("206050")> _
        Item206050

        <System.Xml.Serialization.XmlEnumAttribute("206051")> _
        Item206051

        <System.Xml.Serialization.XmlEnumAttribute("206052")> _
        Item206052

        <System.Xml.Serialization.XmlEnumAttribute("206053")> _
        Item206053

        <System.Xml.Serialization.XmlEnumAttribute("206054")> _
        Item206054

        <System.Xml.Serialization.XmlEnumAttribute("206055")> _
        Item206055

        <System.Xml.Serialization.XmlEnumAttribute("206056")> _
        Item206056

        <System.Xml.Serialization.XmlEnumAttribute("206057")> _
        Item206057

        <System.Xml.Serialization.XmlEnumAttribute("206058")> _
        Item206058

        <System.Xml.Serialization.XmlEnumAttribute("206059")> _
        Item206059

        <System.Xml.Serialization.XmlEnumAttribute("206060")> _
        Item206060

        <System.Xml.Serialization.XmlEnumAttribute("206061")> _
        Item206061

        <System.Xml.Serialization.XmlEnumAttribute("206062")> _
        Item206062

        <System.Xml.Serialization.XmlEnumAttribute("206063")> _
        Item206063

        <System.Xml.Serialization.XmlEnumAttribute("206064")> _
        Item206064

        <System.Xml.Serialization.XmlEnumAttribute("206065")> _
        Item206065

        <System.Xml.Serialization.XmlEnumAttribute("206066")> _
        Item206066

        ''' <summary>
        ''' Item207000 is 943, and the 207 family runs to Item207062 at 1003: sixty-one members,
        ''' since 207021 and 207031 are not listed. A value from this range written to XML and read
        ''' back returns the same member, because none of these codes is shared with another member.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("207000")> _
        Item207000

        <System.Xml.Serialization.XmlEnumAttribute("207001")> _
        Item207001

        <System.Xml.Serialization.XmlEnumAttribute("207002")> _
        Item207002

        <System.Xml.Serialization.XmlEnumAttribute("207003")> _
        Item207003

        <System.Xml.Serialization.XmlEnumAttribute("207004")> _
        Item207004

        <System.Xml.Serialization.XmlEnumAttribute("207005")> _
        Item207005

        <System.Xml.Serialization.XmlEnumAttribute("207006")> _
        Item207006

        <System.Xml.Serialization.XmlEnumAttribute("207007")> _
        Item207007

        <System.Xml.Serialization.XmlEnumAttribute("207008")> _
        Item207008

        <System.Xml.Serialization.XmlEnumAttribute("207009")> _
        Item207009

        <System.Xml.Serialization.XmlEnumAttribute("207010")> _
        Item207010

        <System.Xml.Serialization.XmlEnumAttribute("207011")> _
        Item207011

        <System.Xml.Serialization.XmlEnumAttribute("207012")> _
        Item207012

        <System.Xml.Serialization.XmlEnumAttribute("207013")> _
        Item207013

        <System.Xml.Serialization.XmlEnumAttribute("207014")> _
        Item207014

        <System.Xml.Serialization.XmlEnumAttribute("207015")> _
        Item207015

        <System.Xml.Serialization.XmlEnumAttribute("207016")> _
        Item207016

        <System.Xml.Serialization.XmlEnumAttribute("207017")> _
        Item207017

        <System.Xml.Serialization.XmlEnumAttribute("207018")> _
        Item207018

        <System.Xml.Serialization.XmlEnumAttribute("207019")> _
        Item207019

        <System.Xml.Serialization.XmlEnumAttribute("207020")> _
        Item207020

        <System.Xml.Serialization.XmlEnumAttribute("207022")> _
        Item207022

        <System.Xml.Serialization.XmlEnumAttribute("207023")> _
        Item207023

        <System.Xml.Serialization.XmlEnumAttribute("207024")> _
        Item207024

        <System.Xml.Serialization.XmlEnumAttribute("207025")> _
        Item207025

        <System.Xml.Serialization.XmlEnumAttribute("207026")> _
        Item207026

        <System.Xml.Serialization.XmlEnumAttribute("207027")> _
        Item207027

        <System.Xml.Serialization.XmlEnumAttribute("207028")> _
        Item207028

        <System.Xml.Serialization.XmlEnumAttribute("207029")> _
        Item207029

        <System.Xml.Serialization.XmlEnumAttribute("207030")> _
        Item207030

        <System.Xml.Serialization.XmlEnumAttribute("207032")> _
        Item207032

        <System.Xml.Serialization.XmlEnumAttribute("207033")> _
        Item207033

        <System.Xml.Serialization.XmlEnumAttribute("207034")> _
        Item207034

        <System.Xml.Serialization.XmlEnumAttribute("207035")> _
        Item207035

        <System.Xml.Serialization.XmlEnumAttribute("207036")> _
        Item207036

        <System.Xml.Serialization.XmlEnumAttribute("207037")> _
        Item207037

        <System.Xml.Serialization.XmlEnumAttribute("207038")> _
        Item207038

        <System.Xml.Serialization.XmlEnumAttribute("207039")> _
        Item207039

        <System.Xml.Serialization.XmlEnumAttribute("207040")> _
        Item207040

        <System.Xml.Serialization.XmlEnumAttribute("207041")> _
        Item207041

        <System.Xml.Serialization.XmlEnumAttribute("207042")> _
        Item207042

        <System.Xml.Serialization.XmlEnumAttribute("207043")> _
        Item207043

        <System.Xml.Serialization.XmlEnumAttribute("207044")> _
        Item207044

        <System.Xml.Serialization.XmlEnumAttribute("207045")> _
        Item207045

        <System.Xml.Serialization.XmlEnumAttribute("207046")> _
        Item207046

        <System.Xml.Serialization.XmlEnumAttribute("207047")> _
        Item207047

        <System.Xml.Serialization.XmlEnumAttribute("207048")> _
        Item207048

        <System.Xml.Serialization.XmlEnumAttribute("207049")> _
        Item207049

        <System.Xml.Serialization.XmlEnumAttribute("207050")> _
        Item207050

        <System.Xml.Serialization.XmlEnumAttribute("207051")> _
        Item207051

        <System.Xml.Serialization.XmlEnumAttribute("207052")> _
        Item207052

        <System.Xml.Serialization.XmlEnumAttribute("207053")> _
        Item207053

        <System.Xml.Serialization.XmlEnumAttribute("207054")> _
        Item207054

        <System.Xml.Serialization.XmlEnumAttribute("207055")> _
        Item207055

        <System.Xml.Serialization.XmlEnumAttribute("207056")> _
        Item207056

        <System.Xml.Serialization.XmlEnumAttribute("207057")> _
        Item207057

        <System.Xml.Serialization.XmlEnumAttribute("207058")> _
        Item207058

        <System.Xml.Serialization.XmlEnumAttribute("207059")> _
        Item207059

        <System.Xml.Serialization.XmlEnumAttribute("207060")> _
        Item207060

        <System.Xml.Serialization.XmlEnumAttribute("207061")> _
        Item207061

        <System.Xml.Serialization.XmlEnumAttribute("207062")> _
        Item207062

        ''' <summary>
        ''' Item208000 is 1004. The 208 family spans 1004 to Item208051 at 1056, fifty-three
        ''' members. Codes 208029 and 208033 are missing, and the 208030 group adds three extra
        ''' members, so fifty distinct codes are written.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("208000")> _
        Item208000

        <System.Xml.Serialization.XmlEnumAttribute("208001")> _
        Item208001

        <System.Xml.Serialization.XmlEnumAttribute("208002")> _
        Item208002

        <System.Xml.Serialization.XmlEnumAttribute("208003")> _
        Item208003

        <System.Xml.Serialization.XmlEnumAttribute("208004")> _
        Item208004

        <System.Xml.Serialization.XmlEnumAttribute("208005")> _
        Item208005

        <System.Xml.Serialization.XmlEnumAttribute("208006")> _
        Item208006

        <System.Xml.Serialization.XmlEnumAttribute("208007")> _
        Item208007

        <System.Xml.Serialization.XmlEnumAttribute("208008")> _
        Item208008

        <System.Xml.Serialization.XmlEnumAttribute("208009")> _
        Item208009

        <System.Xml.Serialization.XmlEnumAttribute("208010")> _
        Item208010

        <System.Xml.Serialization.XmlEnumAttribute("208011")> _
        Item208011

        <System.Xml.Serialization.XmlEnumAttribute("208012")> _
        Item208012

        <System.Xml.Serialization.XmlEnumAttribute("208013")> _
        Item208013

        <System.Xml.Serialization.XmlEnumAttribute("208014")> _
        Item208014

        <System.Xml.Serialization.XmlEnumAttribute("208015")> _
        Item208015

        <System.Xml.Serialization.XmlEnumAttribute("208016")> _
        Item208016

        <System.Xml.Serialization.XmlEnumAttribute("208017")> _
        Item208017

        <System.Xml.Serialization.XmlEnumAttribute("208018")> _
        Item208018

        <System.Xml.Serialization.XmlEnumAttribute("208019")> _
        Item208019

        <System.Xml.Serialization.XmlEnumAttribute("208020")> _
        Item208020

        <System.Xml.Serialization.XmlEnumAttribute("208021")> _
        Item208021

        <System.Xml.Serialization.XmlEnumAttribute("208022")> _
        Item208022

        <System.Xml.Serialization.XmlEnumAttribute("208023")> _
        Item208023

        <System.Xml.Serialization.XmlEnumAttribute("208024")> _
        Item208024

        <System.Xml.Serialization.XmlEnumAttribute("208025")> _
        Item208025

        <System.Xml.Serialization.XmlEnumAttribute("208026")> _
        Item208026

        <System.Xml.Serialization.XmlEnumAttribute("208027")> _
        Item208027

        ''' <summary>
        ''' Item208028 is 1032, and Item208030 follows at 1033 because 208029 is absent. The next
        ''' distinct code after that, Item208031, comes at 1037, four values later, because the
        ''' three members Item2080301 to Item2080303 sit in between.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("208028")> _
        Item208028

        <System.Xml.Serialization.XmlEnumAttribute("208030")> _
        Item208030

        ''' <summary>
        ''' Item2080301 to Item2080303 repeat "208030" from Item208030. Four members, values 1033 to
        ''' 1036, produce identical XML.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("208030")> _
        Item2080301

        <System.Xml.Serialization.XmlEnumAttribute("208030")> _
        Item2080302

        <System.Xml.Serialization.XmlEnumAttribute("208030")> _
        Item2080303

        <System.Xml.Serialization.XmlEnumAttribute("208031")> _
        Item208031

        <System.Xml.Serialization.XmlEnumAttribute("208032")> _
        Item208032

        <System.Xml.Serialization.XmlEnumAttribute("208034")> _
        Item208034

        <System.Xml.Serialization.XmlEnumAttribute("208035")> _
        Item208035

        <System.Xml.Serialization.XmlEnumAttribute("208036")> _
        Item208036

        <System.Xml.Serialization.XmlEnumAttribute("208037")> _
        Item208037

        <System.Xml.Serialization.XmlEnumAttribute("208038")> _
        Item208038

        <System.Xml.Serialization.XmlEnumAttribute("208039")> _
        Item208039

        <System.Xml.Serialization.XmlEnumAttribute("208040")> _
        Item208040

        <System.Xml.Serialization.XmlEnumAttribute("208041")> _
        Item208041

        <System.Xml.Serialization.XmlEnumAttribute("208042")> _
        Item208042

        <System.Xml.Serialization.XmlEnumAttribute("208043")> _
        Item208043

        <System.Xml.Serialization.XmlEnumAttribute("208044")> _
        Item208044

        <System.Xml.Serialization.XmlEnumAttribute("208045")> _
        Item208045

        <System.Xml.Serialization.XmlEnumAttribute("208046")> _
        Item208046

        <System.Xml.Serialization.XmlEnumAttribute("208047")> _
        Item208047

        <System.Xml.Serialization.XmlEnumAttribute("208048")> _
        Item208048

        <System.Xml.Serialization.XmlEnumAttribute("208049")> _
        Item208049

        <System.Xml.Serialization.XmlEnumAttribute("208050")> _
        Item208050

        <System.Xml.Serialization.XmlEnumAttribute("208051")> _
        Item208051

        ''' <summary>
        ''' Item209000 is 1057. The 209 family, up to Item209074 at 1091, has thirty-five members
        ''' and wide gaps in its codes: 209016 to 209031, 209035 to 209057, and the single code
        ''' 209059. Item209015 at 1072 and Item209032 at 1073 are neighbours in value, though
        ''' seventeen codes apart.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("209000")> _
        Item209000

        <System.Xml.Serialization.XmlEnumAttribute("209001")> _
        Item209001

        <System.Xml.Serialization.XmlEnumAttribute("209002")> _
        Item209002

        <System.Xml.Serialization.XmlEnumAttribute("209003")> _
        Item209003

        <System.Xml.Serialization.XmlEnumAttribute("209004")> _
        Item209004

        <System.Xml.Serialization.XmlEnumAttribute("209005")> _
        Item209005

        <System.Xml.Serialization.XmlEnumAttribute("209006")> _
        Item209006

        <System.Xml.Serialization.XmlEnumAttribute("209007")> _
        Item209007

        <System.Xml.Serialization.XmlEnumAttribute("209008")> _
        Item209008

        <System.Xml.Serialization.XmlEnumAttribute("209009")> _
        Item209009

        <System.Xml.Serialization.XmlEnumAttribute("209010")> _
        Item209010

        <System.Xml.Serialization.XmlEnumAttribute("209011")> _
        Item209011

        <System.Xml.Serialization.XmlEnumAttribute("209012")> _
        Item209012

        <System.Xml.Serialization.XmlEnumAttribute("209013")> _
        Item209013

        <System.Xml.Serialization.XmlEnumAttribute("209014")> _
        Item209014

        <System.Xml.Serialization.XmlEnumAttribute("209015")> _
        Item209015

        <System.Xml.Serialization.XmlEnumAttribute("209032")> _
        Item209032

        <System.Xml.Serialization.XmlEnumAttribute("209033")> _
        Item209033

        <System.Xml.Serialization.XmlEnumAttribute("209034")> _
        Item209034

        ''' <summary>
        ''' Item209058 is 1076, directly after Item209034 at 1075, across twenty-three missing
        ''' codes. Item209060 follows at 1077 because 209059 is not listed. From Item209060 to
        ''' Item209074 at 1091 the codes run without gaps.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("209058")> _
        Item209058

        <System.Xml.Serialization.XmlEnumAttribute("209060")> _
        Item209060

        <System.Xml.Serialization.XmlEnumAttribute("209061")> _
        Item209061

        <System.Xml.Serialization.XmlEnumAttribute("209062")> _
        Item209062

        <System.Xml.Serialization.XmlEnumAttribute("209063")> _
        Item209063

        <System.Xml.Serialization.XmlEnumAttribute("209064")> _
        Item209064

        <System.Xml.Serialization.XmlEnumAttribute("209065")> _
        Item209065

        <System.Xml.Serialization.XmlEnumAttribute("209066")> _
        Item209066

        <System.Xml.Serialization.XmlEnumAttribute("209067")> _
        Item209067

        <System.Xml.Serialization.XmlEnumAttribute("209068")> _
        Item209068

        <System.Xml.Serialization.XmlEnumAttribute("209069")> _
        Item209069

        <System.Xml.Serialization.XmlEnumAttribute("209070")> _
        Item209070

        <System.Xml.Serialization.XmlEnumAttribute("209071")> _
        Item209071

        <System.Xml.Serialization.XmlEnumAttribute("209072")> _
        Item209072

        <System.Xml.Serialization.XmlEnumAttribute("209073")> _
        Item209073

        <System.Xml.Serialization.XmlEnumAttribute("209074")> _
        Item209074

        ''' <summary>
        ''' Item210000 is 1092. The 210 family covers 1092 to Item210062 at 1158: sixty-seven
        ''' members for sixty-three codes, with no code missing. The four extra members are the ones
        ''' sharing "210041" with Item210041 at 1133.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("210000")> _
        Item210000

        <System.Xml.Serialization.XmlEnumAttribute("210001")> _
        Item210001

        <System.Xml.Serialization.XmlEnumAttribute("210002")> _
        Item210002

        <System.Xml.Serialization.XmlEnumAttribute("210003")> _
        Item210003

        <System.Xml.Serialization.XmlEnumAttribute("210004")> _
        Item210004

        <System.Xml.Serialization.XmlEnumAttribute("210005")> _
        Item210005

        <System.Xml.Serialization.XmlEnumAttribute("210006")> _
        Item210006

        <System.Xml.Serialization.XmlEnumAttribute("210007")> _
        Item210007

        <System.Xml.Serialization.XmlEnumAttribute("210008")> _
        Item210008

        <System.Xml.Serialization.XmlEnumAttribute("210009")> _
        Item210009

        <System.Xml.Serialization.XmlEnumAttribute("210010")> _
        Item210010

        <System.Xml.Serialization.XmlEnumAttribute("210011")> _
        Item210011

        <System.Xml.Serialization.XmlEnumAttribute("210012")> _
        Item210012

        <System.Xml.Serialization.XmlEnumAttribute("210013")> _
        Item210013

        <System.Xml.Serialization.XmlEnumAttribute("210014")> _
        Item210014

        <System.Xml.Serialization.XmlEnumAttribute("210015")> _
        Item210015

        <System.Xml.Serialization.XmlEnumAttribute("210016")> _
        Item210016

        <System.Xml.Serialization.XmlEnumAttribute("210017")> _
        Item210017

        <System.Xml.Serialization.XmlEnumAttribute("210018")> _
        Item210018

        <System.Xml.Serialization.XmlEnumAttribute("210019")> _
        Item210019

        <System.Xml.Serialization.XmlEnumAttribute("210020")> _
        Item210020

        <System.Xml.Serialization.XmlEnumAttribute("210021")> _
        Item210021

        <System.Xml.Serialization.XmlEnumAttribute("210022")> _
        Item210022

        <System.Xml.Serialization.XmlEnumAttribute("210023")> _
        Item210023

        <System.Xml.Serialization.XmlEnumAttribute("210024")> _
        Item210024

        <System.Xml.Serialization.XmlEnumAttribute("210025")> _
        Item210025

        <System.Xml.Serialization.XmlEnumAttribute("210026")> _
        Item210026

        <System.Xml.Serialization.XmlEnumAttribute("210027")> _
        Item210027

        <System.Xml.Serialization.XmlEnumAttribute("210028")> _
        Item210028

        <System.Xml.Serialization.XmlEnumAttribute("210029")> _
        Item210029

        <System.Xml.Serialization.XmlEnumAttribute("210030")> _
        Item210030

        <System.Xml.Serialization.XmlEnumAttribute("210031")> _
        Item210031

        <System.Xml.Serialization.XmlEnumAttribute("210032")> _
        Item210032

        <System.Xml.Serialization.XmlEnumAttribute("210033")> _
        Item210033

        <System.Xml.Serialization.XmlEnumAttribute("210034")> _
        Item210034

        <System.Xml.Serialization.XmlEnumAttribute("210035")> _
        Item210035

        <System.Xml.Serialization.XmlEnumAttribute("210036")> _
        Item210036

        <System.Xml.Serialization.XmlEnumAttribute("210037")> _
        Item210037

        <System.Xml.Serialization.XmlEnumAttribute("210038")> _
        Item210038

        <System.Xml.Serialization.XmlEnumAttribute("210039")> _
        Item210039

        <System.Xml.Serialization.XmlEnumAttribute("210040")> _
        Item210040

        <System.Xml.Serialization.XmlEnumAttribute("210041")> _
        Item210041

        ''' <summary>
        ''' Item2100411 to Item2100414 write "210041", like Item210041. Five members (values 1133 to
        ''' 1137) share this one code.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("210041")> _
        Item2100411

        <System.Xml.Serialization.XmlEnumAttribute("210041")> _
        Item2100412

        <System.Xml.Serialization.XmlEnumAttribute("210041")> _
        Item2100413

        <System.Xml.Serialization.XmlEnumAttribute("210041")> _
        Item2100414

        ''' <summary>
        ''' Item210042 is 1138, five past Item210041 at 1133. Before the group, the value minus the
        ''' code's last two digits is 1092; from here on it is 1096. Converting codes to values by
        ''' arithmetic from Item210000 would therefore land four values too low for every code from
        ''' 210042 on.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("210042")> _
        Item210042

        <System.Xml.Serialization.XmlEnumAttribute("210043")> _
        Item210043

        <System.Xml.Serialization.XmlEnumAttribute("210044")> _
        Item210044

        <System.Xml.Serialization.XmlEnumAttribute("210045")> _
        Item210045

        <System.Xml.Serialization.XmlEnumAttribute("210046")> _
        Item210046

        <System.Xml.Serialization.XmlEnumAttribute("210047")> _
        Item210047

        <System.Xml.Serialization.XmlEnumAttribute("210048")> _
        Item210048

        <System.Xml.Serialization.XmlEnumAttribute("210049")> _
        Item210049

        <System.Xml.Serialization.XmlEnumAttribute("210050")> _
        Item210050

        <System.Xml.Serialization.XmlEnumAttribute("210051")> _
        Item210051

        <System.Xml.Serialization.XmlEnumAttribute("210052")> _
        Item210052

        <System.Xml.Serialization.XmlEnumAttribute("210053")> _
        Item210053

        <System.Xml.Serialization.XmlEnumAttribute("210054")> _
        Item210054

        <System.Xml.Serialization.XmlEnumAttribute("210055")> _
        Item210055

        <System.Xml.Serialization.XmlEnumAttribute("210056")> _
        Item210056

        <System.Xml.Serialization.XmlEnumAttribute("210057")> _
        Item210057

        <System.Xml.Serialization.XmlEnumAttribute("210058")> _
        Item210058

        <System.Xml.Serialization.XmlEnumAttribute("210059")> _
        Item210059

        <System.Xml.Serialization.XmlEnumAttribute("210060")> _
        Item210060

        <System.Xml.Serialization.XmlEnumAttribute("210061")> _
        Item210061

        <System.Xml.Serialization.XmlEnumAttribute("210062")> _
        Item210062

        ''' <summary>
        ''' Item211000 is 1159. The 211 family has forty-five members, up to Item211044 at 1203.
        ''' Every code from 211000 to 211044 is present and none is shared, so here the value minus
        ''' 1159 equals the code's last digits throughout: 1203 − 1159 = 44.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("211000")> _
        Item211000

        <System.Xml.Serialization.XmlEnumAttribute("211001")> _
        Item211001

        <System.Xml.Serialization.XmlEnumAttribute("211002")> _
        Item211002

        <System.Xml.Serialization.XmlEnumAttribute("211003")> _
        Item211003

        <System.Xml.Serialization.XmlEnumAttribute("211004")> _
        Item211004

        <System.Xml.Serialization.XmlEnumAttribute("211005")> _
        Item211005

        <System.Xml.Serialization.XmlEnumAttribute("211006")> _
        Item211006

        <System.Xml.Serialization.XmlEnumAttribute("211007")> _
        Item211007

        <System.Xml.Serialization.XmlEnumAttribute("211008")> _
        Item211008

        <System.Xml.Serialization.XmlEnumAttribute("211009")> _
        Item211009

        <System.Xml.Serialization.XmlEnumAttribute("211010")> _
        Item211010

        <System.Xml.Serialization.XmlEnumAttribute("211011")> _
        Item211011

        <System.Xml.Serialization.XmlEnumAttribute("211012")> _
        Item211012

        <System.Xml.Serialization.XmlEnumAttribute("211013")> _
        Item211013

        <System.Xml.Serialization.XmlEnumAttribute("211014")> _
        Item211014

        <System.Xml.Serialization.XmlEnumAttribute("211015")> _
        Item211015

        <System.Xml.Serialization.XmlEnumAttribute("211016")> _
        Item211016

        <System.Xml.Serialization.XmlEnumAttribute("211017")> _
        Item211017

        <System.Xml.Serialization.XmlEnumAttribute("211018")> _
        Item211018

        <System.Xml.Serialization.XmlEnumAttribute("211019")> _
        Item211019

        <System.Xml.Serialization.XmlEnumAttribute("211020")> _
        Item211020

        <System.Xml.Serialization.XmlEnumAttribute("211021")> _
        Item211021

        <System.Xml.Serialization.XmlEnumAttribute("211022")> _
        Item211022

        <System.Xml.Serialization.XmlEnumAttribute("211023")> _
        Item211023

        <System.Xml.Serialization.XmlEnumAttribute("211024")> _
        Item211024

        <System.Xml.Serialization.XmlEnumAttribute("211025")> _
        Item211025

        <System.Xml.Serialization.XmlEnumAttribute("211026")> _
        Item211026

        <System.Xml.Serialization.XmlEnumAttribute("211027")> _
        Item211027

        <System.Xml.Serialization.XmlEnumAttribute("211028")> _
        Item211028

        <System.Xml.Serialization.XmlEnumAttribute("211029")> _
        Item211029

        <System.Xml.Serialization.XmlEnumAttribute("211030")> _
        Item211030

        <System.Xml.Serialization.XmlEnumAttribute("211031")> _
        Item211031

        <System.Xml.Serialization.XmlEnumAttribute("211032")> _
        Item211032

        <System.Xml.Serialization.XmlEnumAttribute("211033")> _
        Item211033

        <System.Xml.Serialization.XmlEnumAttribute("211034")> _
        Item211034

        <System.Xml.Serialization.XmlEnumAttribute("211035")> _
        Item211035

        <System.Xml.Serialization.XmlEnumAttribute("211036")> _
        Item211036

        <System.Xml.Serialization.XmlEnumAttribute("211037")> _
        Item211037

        <System.Xml.Serialization.XmlEnumAttribute("211038")> _
        Item211038

        <System.Xml.Serialization.XmlEnumAttribute("211039")> _
        Item211039

        <System.Xml.Serialization.XmlEnumAttribute("211040")> _
        Item211040

        <System.Xml.Serialization.XmlEnumAttribute("211041")> _
        Item211041

        <System.Xml.Serialization.XmlEnumAttribute("211042")> _
        Item211042

        <System.Xml.Serialization.XmlEnumAttribute("211043")> _
        Item211043

        <System.Xml.Serialization.XmlEnumAttribute("211044")> _
        Item211044

        ''' <summary>
        ''' Item212000 is 1204. Three small families follow one another: 212 from 1204 to 1208, 213
        ''' from 1209 to 1214, and 214 from 1215 to 1221. The last of these includes the three
        ''' members that write "214004".
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("212000")> _
        Item212000

        <System.Xml.Serialization.XmlEnumAttribute("212001")> _
        Item212001

        <System.Xml.Serialization.XmlEnumAttribute("212002")> _
        Item212002

        <System.Xml.Serialization.XmlEnumAttribute("212003")> _
        Item212003

        <System.Xml.Serialization.XmlEnumAttribute("212004")> _
        Item212004

        <System.Xml.Serialization.XmlEnumAttribute("213000")> _
        Item213000

        <System.Xml.Serialization.XmlEnumAttribute("213001")> _
        Item213001

        <System.Xml.Serialization.XmlEnumAttribute("213002")> _
        Item213002

        <System.Xml.Serialization.XmlEnumAttribute("213003")> _
        Item213003

        <System.Xml.Serialization.XmlEnumAttribute("213004")> _
        Item213004

        <System.Xml.Serialization.XmlEnumAttribute("213005")> _
        Item213005

        <System.Xml.Serialization.XmlEnumAttribute("214000")> _
        Item214000

        <System.Xml.Serialization.XmlEnumAttribute("214001")> _
        Item214001

        <System.Xml.Serialization.XmlEnumAttribute("214002")> _
        Item214002

        <System.Xml.Serialization.XmlEnumAttribute("214003")> _
        Item214003

        <System.Xml.Serialization.XmlEnumAttribute("214004")> _
        Item214004

        ''' <summary>
        ''' Item2140041 and Item2140042 share "214004" with Item214004. Values 1219 to 1221 all
        ''' write the same text.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("214004")> _
        Item2140041

        <System.Xml.Serialization.XmlEnumAttribute("214004")> _
        Item2140042

        ''' <summary>
        ''' Item215000 is 1222. The 215 family runs to Item215011 at 1236: fifteen members. Code
        ''' 215003 is absent, and the 215002 pair and the 215005 group add four extra members, so
        ''' eleven distinct codes are written.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("215000")> _
        Item215000

        <System.Xml.Serialization.XmlEnumAttribute("215001")> _
        Item215001

        <System.Xml.Serialization.XmlEnumAttribute("215002")> _
        Item215002

        ''' <summary>
        ''' Item2150021 writes "215002", the same as Item215002. Values 1224 and 1225 are
        ''' indistinguishable in XML.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("215002")> _
        Item2150021

        ''' <summary>
        ''' Item215004 is 1226, directly after Item2150021 at 1225; code 215003 has no member.
        ''' Enum.GetName for 1225 returns "Item2150021", so output that prints member names instead
        ''' of the XmlEnum texts shows a name that does not match the code written to the document.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("215004")> _
        Item215004

        <System.Xml.Serialization.XmlEnumAttribute("215005")> _
        Item215005

        ''' <summary>
        ''' Item2150051 to Item2150053 repeat "215005" from Item215005. Values 1227 to 1230 map to
        ''' that single code.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("215005")> _
        Item2150051

        <System.Xml.Serialization.XmlEnumAttribute("215005")> _
        Item2150052

        <System.Xml.Serialization.XmlEnumAttribute("215005")> _
        Item2150053

        <System.Xml.Serialization.XmlEnumAttribute("215006")> _
        Item215006

        <System.Xml.Serialization.XmlEnumAttribute("215007")> _
        Item215007

        <System.Xml.Serialization.XmlEnumAttribute("215008")> _
        Item215008

        <System.Xml.Serialization.XmlEnumAttribute("215009")> _
        Item215009

        <System.Xml.Serialization.XmlEnumAttribute("215010")> _
        Item215010

        <System.Xml.Serialization.XmlEnumAttribute("215011")> _
        Item215011

        ''' <summary>
        ''' Item216000 is 1237 and opens the 216 family, which ends with Item216094 at 1334:
        ''' ninety-eight members. 216018 and 216043 are the missing codes, and the 216016 and 216031
        ''' groups add five extra members, so the family writes ninety-three distinct texts.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("216000")> _
        Item216000

        <System.Xml.Serialization.XmlEnumAttribute("216001")> _
        Item216001

        <System.Xml.Serialization.XmlEnumAttribute("216002")> _
        Item216002

        <System.Xml.Serialization.XmlEnumAttribute("216003")> _
        Item216003

        <System.Xml.Serialization.XmlEnumAttribute("216004")> _
        Item216004

        <System.Xml.Serialization.XmlEnumAttribute("216005")> _
        Item216005

        <System.Xml.Serialization.XmlEnumAttribute("216006")> _
        Item216006

        <System.Xml.Serialization.XmlEnumAttribute("216007")> _
        Item216007

        <System.Xml.Serialization.XmlEnumAttribute("216008")> _
        Item216008

        <System.Xml.Serialization.XmlEnumAttribute("216009")> _
        Item216009

        <System.Xml.Serialization.XmlEnumAttribute("216010")> _
        Item216010

        <System.Xml.Serialization.XmlEnumAttribute("216011")> _
        Item216011

        <System.Xml.Serialization.XmlEnumAttribute("216012")> _
        Item216012

        <System.Xml.Serialization.XmlEnumAttribute("216013")> _
        Item216013

        <System.Xml.Serialization.XmlEnumAttribute("216014")> _
        Item216014

        <System.Xml.Serialization.XmlEnumAttribute("216015")> _
        Item216015

        <System.Xml.Serialization.XmlEnumAttribute("216016")> _
        Item216016

        ''' <summary>
        ''' Item2160161 to Item2160163 write "216016", as Item216016 does. Four members, values 1253
        ''' to 1256, share one XML text.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("216016")> _
        Item2160161

        <System.Xml.Serialization.XmlEnumAttribute("216016")> _
        Item2160162

        <System.Xml.Serialization.XmlEnumAttribute("216016")> _
        Item2160163

        <System.Xml.Serialization.XmlEnumAttribute("216017")> _
        Item216017

        ''' <summary>
        ''' Item216019 is 1258, directly after Item216017 at 1257. Code 216018 between them has no
        ''' member, so no value of this enum writes "216018".
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("216019")> _
        Item216019

        <System.Xml.Serialization.XmlEnumAttribute("216020")> _
        Item216020

        <System.Xml.Serialization.XmlEnumAttribute("216021")> _
        Item216021

        <System.Xml.Serialization.XmlEnumAttribute("216022")> _
        Item216022

        <System.Xml.Serialization.XmlEnumAttribute("216023")> _
        Item216023

        <System.Xml.Serialization.XmlEnumAttribute("216024")> _
        Item216024

        <System.Xml.Serialization.XmlEnumAttribute("216025")> _
        Item216025

        <System.Xml.Serialization.XmlEnumAttribute("216026")> _
        Item216026

        <System.Xml.Serialization.XmlEnumAttribute("216027")> _
        Item216027

        <System.Xml.Serialization.XmlEnumAttribute("216028")> _
        Item216028

        <System.Xml.Serialization.XmlEnumAttribute("216029")> _
        Item216029

        <System.Xml.Serialization.XmlEnumAttribute("216030")> _
        Item216030

        <System.Xml.Serialization.XmlEnumAttribute("216031")> _
        Item216031

        ''' <summary>
        ''' Item2160311 and Item2160312 share "216031" with Item216031. Values 1270 to 1272 cannot
        ''' be told apart once written.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("216031")> _
        Item2160311

        <System.Xml.Serialization.XmlEnumAttribute("216031")> _
        Item2160312

        <System.Xml.Serialization.XmlEnumAttribute("216032")> _
        Item216032

        <System.Xml.Serialization.XmlEnumAttribute("216033")> _
        Item216033

        <System.Xml.Serialization.XmlEnumAttribute("216034")> _
        Item216034

        <System.Xml.Serialization.XmlEnumAttribute("216035")> _
        Item216035

        <System.Xml.Serialization.XmlEnumAttribute("216036")> _
        Item216036

        <System.Xml.Serialization.XmlEnumAttribute("216037")> _
        Item216037

        <System.Xml.Serialization.XmlEnumAttribute("216038")> _
        Item216038

        <System.Xml.Serialization.XmlEnumAttribute("216039")> _
        Item216039

        <System.Xml.Serialization.XmlEnumAttribute("216040")> _
        Item216040

        <System.Xml.Serialization.XmlEnumAttribute("216041")> _
        Item216041

        <System.Xml.Serialization.XmlEnumAttribute("216042")> _
        Item216042

        ''' <summary>
        ''' Item216044 is 1284, right after Item216042 at 1283, code 216043 being absent. From here
        ''' to Item216094 at 1334 all fifty-one codes are listed once each, so in that stretch the
        ''' value minus 1240 equals the code's last two digits: 1284 − 1240 = 44.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("216044")> _
        Item216044

        <System.Xml.Serialization.XmlEnumAttribute("216045")> _
        Item216045

        <System.Xml.Serialization.XmlEnumAttribute("216046")> _
        Item216046

        <System.Xml.Serialization.XmlEnumAttribute("216047")> _
        Item216047

        <System.Xml.Serialization.XmlEnumAttribute("216048")> _
        Item216048

        <System.Xml.Serialization.XmlEnumAttribute("216049")> _
        Item216049

        <System.Xml.Serialization.XmlEnumAttribute("216050")> _
        Item216050

        <System.Xml.Serialization.XmlEnumAttribute("216051")> _
        Item216051

        <System.Xml.Serialization.XmlEnumAttribute("216052")> _
        Item216052

        <System.Xml.Serialization.XmlEnumAttribute("216053")> _
        Item216053

        <System.Xml.Serialization.XmlEnumAttribute("216054")> _
        Item216054

        <System.Xml.Serialization.XmlEnumAttribute("216055")> _
        Item216055

        <System.Xml.Serialization.XmlEnumAttribute("216056")> _
        Item216056

        <System.Xml.Serialization.XmlEnumAttribute("216057")> _
        Item216057

        <System.Xml.Serialization.XmlEnumAttribute("216058")> _
        Item216058

        <System.Xml.Serialization.XmlEnumAttribute("216059")> _
        Item216059

        <System.Xml.Serialization.XmlEnumAttribute("216060")> _
        Item216060

        <System.Xml.Serialization.XmlEnumAttribute("216061")> _
        Item216061

        <System.Xml.Serialization.XmlEnumAttribute("216062")> _
        Item216062

        <System.Xml.Serialization.XmlEnumAttribute("216063")> _
        Item216063

        <System.Xml.Serialization.XmlEnumAttribute("216064")> _
        Item216064

        <System.Xml.Serialization.XmlEnumAttribute("216065")> _
        Item216065

        <System.Xml.Serialization.XmlEnumAttribute("216066")> _
        Item216066

        <System.Xml.Serialization.XmlEnumAttribute("216067")> _
        Item216067

        <System.Xml.Serialization.XmlEnumAttribute("216068")> _
        Item216068

        <System.Xml.Serialization.XmlEnumAttribute("216069")> _
        Item216069

        <System.Xml.Serialization.XmlEnumAttribute("216070")> _
        Item216070

        <System.Xml.Serialization.XmlEnumAttribute("216071")> _
        Item216071

        <System.Xml.Serialization.XmlEnumAttribute("216072")> _
        Item216072

        <System.Xml.Serialization.XmlEnumAttribute("216073")> _
        Item216073

        <System.Xml.Serialization.XmlEnumAttribute("216074")> _
        Item216074

        <System.Xml.Serialization.XmlEnumAttribute("216075")> _
        Item216075

        <System.Xml.Serialization.XmlEnumAttribute("216076")> _
        Item216076

        <System.Xml.Serialization.XmlEnumAttribute("216077")> _
        Item216077

        <System.Xml.Serialization.XmlEnumAttribute("216078")> _
        Item216078

        <System.Xml.Serialization.XmlEnumAttribute("216079")> _
        Item216079

        <System.Xml.Serialization.XmlEnumAttribute("216080")> _
        Item216080

        <System.Xml.Serialization.XmlEnumAttribute("216081")> _
        Item216081

        <System.Xml.Serialization.XmlEnumAttribute("216082")> _
        Item216082

        <System.Xml.Serialization.XmlEnumAttribute("216083")> _
        Item216083

        <System.Xml.Serialization.XmlEnumAttribute("216084")> _
        Item216084

        <System.Xml.Serialization.XmlEnumAttribute("216085")> _
        Item216085

        <System.Xml.Serialization.XmlEnumAttribute("216086")> _
        Item216086

        <System.Xml.Serialization.XmlEnumAttribute("216087")> _
        Item216087

        <System.Xml.Serialization.XmlEnumAttribute("216088")> _
        Item216088

        <System.Xml.Serialization.XmlEnumAttribute("216089")> _
        Item216089

        <System.Xml.Serialization.XmlEnumAttribute("216090")> _
        Item216090

        <System.Xml.Serialization.XmlEnumAttribute("216091")> _
        Item216091

        <System.Xml.Serialization.XmlEnumAttribute("216092")> _
        Item216092

        <System.Xml.Serialization.XmlEnumAttribute("216093")> _
        Item216093

        ''' <summary>
        ''' Item216094 is 1334, the last code starting with 2. Codes starting with 2 therefore take
        ''' values 380 through 1334: 955 of the 1711 members, more than half of the enum.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("216094")> _
        Item216094

        ''' <summary>
        ''' Item300000 is at position 1335, so its Integer value is 1335. The XML text "300000"
        ''' comes only from the attribute.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("300000")> _
        Item300000

        ''' <summary>
        ''' Item300999 is 1336. Codes starting with 3 fill 1335 through 1452, which makes 118
        ''' members. Shared texts are common here: the groups for 301001, 301002, 301011, 301013,
        ''' 301031, 301048 and 302004 together add twenty extra members, so the block writes
        ''' ninety-eight distinct codes.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("300999")> _
        Item300999

        <System.Xml.Serialization.XmlEnumAttribute("301000")> _
        Item301000

        <System.Xml.Serialization.XmlEnumAttribute("301001")> _
        Item301001

        ''' <summary>
        ''' Item3010011 and Item3010012 write "301001", like Item301001. Values 1338 to 1340 share
        ''' this code.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("301001")> _
        Item3010011

        <System.Xml.Serialization.XmlEnumAttribute("301001")> _
        Item3010012

        <System.Xml.Serialization.XmlEnumAttribute("301002")> _
        Item301002

        ''' <summary>
        ''' Item3010021 to Item3010023 repeat "301002" from Item301002. Four members, values 1341 to
        ''' 1344, give one XML text.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("301002")> _
        Item3010021

        <System.Xml.Serialization.XmlEnumAttribute("301002")> _
        Item3010022

        <System.Xml.Serialization.XmlEnumAttribute("301002")> _
        Item3010023

        ''' <summary>
        ''' Item301003 is 1345. Only the codes 301000, 301001 and 301002 come before it in this
        ''' family, yet eight values, 1337 to 1344, precede it, because the last two of those codes
        ''' are carried by three and four members. By Item301049 at 1402, sixty-six values have
        ''' carried only fifty distinct codes.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("301003")> _
        Item301003

        <System.Xml.Serialization.XmlEnumAttribute("301004")> _
        Item301004

        <System.Xml.Serialization.XmlEnumAttribute("301005")> _
        Item301005

        <System.Xml.Serialization.XmlEnumAttribute("301006")> _
        Item301006

        <System.Xml.Serialization.XmlEnumAttribute("301007")> _
        Item301007

        <System.Xml.Serialization.XmlEnumAttribute("301008")> _
        Item301008

        <System.Xml.Serialization.XmlEnumAttribute("301009")> _
        Item301009

        <System.Xml.Serialization.XmlEnumAttribute("301010")> _
        Item301010

        <System.Xml.Serialization.XmlEnumAttribute("301011")> _
        Item301011

        ''' <summary>
        ''' Item3010111 to Item3010113 share "301011" with Item301011. Values 1353 to 1356 collapse
        ''' when written.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("301011")> _
        Item3010111

        <System.Xml.Serialization.XmlEnumAttribute("301011")> _
        Item3010112

        <System.Xml.Serialization.XmlEnumAttribute("301011")> _
        Item3010113

        <System.Xml.Serialization.XmlEnumAttribute("301012")> _
        Item301012

        <System.Xml.Serialization.XmlEnumAttribute("301013")> _
        Item301013

        ''' <summary>
        ''' Item3010131 writes "301013", the same as Item301013. Values 1358 and 1359 give identical
        ''' XML.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("301013")> _
        Item3010131

        <System.Xml.Serialization.XmlEnumAttribute("301014")> _
        Item301014

        <System.Xml.Serialization.XmlEnumAttribute("301015")> _
        Item301015

        <System.Xml.Serialization.XmlEnumAttribute("301016")> _
        Item301016

        <System.Xml.Serialization.XmlEnumAttribute("301017")> _
        Item301017

        <System.Xml.Serialization.XmlEnumAttribute("301018")> _
        Item301018

        <System.Xml.Serialization.XmlEnumAttribute("301019")> _
        Item301019

        <System.Xml.Serialization.XmlEnumAttribute("301020")> _
        Item301020

        <System.Xml.Serialization.XmlEnumAttribute("301021")> _
        Item301021

        <System.Xml.Serialization.XmlEnumAttribute("301022")> _
        Item301022

        <System.Xml.Serialization.XmlEnumAttribute("301023")> _
        Item301023

        <System.Xml.Serialization.XmlEnumAttribute("301024")> _
        Item301024

        <System.Xml.Serialization.XmlEnumAttribute("301025")> _
        Item301025

        <System.Xml.Serialization.XmlEnumAttribute("301026")> _
        Item301026

        <System.Xml.Serialization.XmlEnumAttribute("301027")> _
        Item301027

        <System.Xml.Serialization.XmlEnumAttribute("301028")> _
        Item301028

        <System.Xml.Serialization.XmlEnumAttribute("301029")> _
        Item301029

        <System.Xml.Serialization.XmlEnumAttribute("301030")> _
        Item301030

        <System.Xml.Serialization.XmlEnumAttribute("301031")> _
        Item301031

        ''' <summary>
        ''' Item3010311 repeats "301031" from Item301031. Values 1377 and 1378 cannot be told apart
        ''' in XML.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("301031")> _
        Item3010311

        <System.Xml.Serialization.XmlEnumAttribute("301032")> _
        Item301032

        <System.Xml.Serialization.XmlEnumAttribute("301033")> _
        Item301033

        <System.Xml.Serialization.XmlEnumAttribute("301034")> _
        Item301034

        <System.Xml.Serialization.XmlEnumAttribute("301035")> _
        Item301035

        <System.Xml.Serialization.XmlEnumAttribute("301036")> _
        Item301036

        <System.Xml.Serialization.XmlEnumAttribute("301037")> _
        Item301037

        <System.Xml.Serialization.XmlEnumAttribute("301038")> _
        Item301038

        <System.Xml.Serialization.XmlEnumAttribute("301039")> _
        Item301039

        <System.Xml.Serialization.XmlEnumAttribute("301040")> _
        Item301040

        <System.Xml.Serialization.XmlEnumAttribute("301041")> _
        Item301041

        <System.Xml.Serialization.XmlEnumAttribute("301042")> _
        Item301042

        <System.Xml.Serialization.XmlEnumAttribute("301043")> _
        Item301043

        <System.Xml.Serialization.XmlEnumAttribute("301044")> _
        Item301044

        <System.Xml.Serialization.XmlEnumAttribute("301045")> _
        Item301045

        <System.Xml.Serialization.XmlEnumAttribute("301046")> _
        Item301046

        <System.Xml.Serialization.XmlEnumAttribute("301047")> _
        Item301047

        <System.Xml.Serialization.XmlEnumAttribute("301048")> _
        Item301048

        ''' <summary>
        ''' Item3010481 to Item3010486 all write "301048", as Item301048 does. This is the largest
        ''' group after "101021": seven members, values 1395 to 1401, with one code between them.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("301048")> _
        Item3010481

        <System.Xml.Serialization.XmlEnumAttribute("301048")> _
        Item3010482

        <System.Xml.Serialization.XmlEnumAttribute("301048")> _
        Item3010483

        <System.Xml.Serialization.XmlEnumAttribute("301048")> _
        Item3010484

        <System.Xml.Serialization.XmlEnumAttribute("301048")> _
        Item3010485

        <System.Xml.Serialization.XmlEnumAttribute("301048")> _
        Item3010486

        <System.Xml.Serialization.XmlEnumAttribute("301049")> _
        Item301049

        <System.Xml.Serialization.XmlEnumAttribute("301050")> _
        Item301050

        <System.Xml.Serialization.XmlEnumAttribute("301051")> _
        Item301051

        <System.Xml.Serialization.XmlEnumAttribute("301052")> _
        Item301052

        <System.Xml.Serialization.XmlEnumAttribute("301053")> _
        Item301053

        <System.Xml.Serialization.XmlEnumAttribute("301054")> _
        Item301054

        <System.Xml.Serialization.XmlEnumAttribute("301055")> _
        Item301055

        <System.Xml.Serialization.XmlEnumAttribute("301056")> _
        Item301056

        <System.Xml.Serialization.XmlEnumAttribute("301057")> _
        Item301057

        <System.Xml.Serialization.XmlEnumAttribute("301058")> _
        Item301058

        <System.Xml.Serialization.XmlEnumAttribute("301059")> _
        Item301059

        <System.Xml.Serialization.XmlEnumAttribute("301060")> _
        Item301060

        <System.Xml.Serialization.XmlEnumAttribute("301061")> _
        Item301061

        <System.Xml.Serialization.XmlEnumAttribute("301062")> _
        Item301062

        <System.Xml.Serialization.XmlEnumAttribute("301063")> _
        Item301063

        <System.Xml.Serialization.XmlEnumAttribute("301064")> _
        Item301064

        <System.Xml.Serialization.XmlEnumAttribute("301065")> _
        Item301065

        <System.Xml.Serialization.XmlEnumAttribute("301066")> _
        Item301066

        <System.Xml.Serialization.XmlEnumAttribute("301067")> _
        Item301067

        <System.Xml.Serialization.XmlEnumAttribute("301068")> _
        Item301068

        <System.Xml.Serialization.XmlEnumAttribute("301069")> _
        Item301069

        <System.Xml.Serialization.XmlEnumAttribute("301070")> _
        Item301070

        ''' <summary>
        ''' Item301072 is 1424, directly after Item301070 at 1423. Code 301071 is not listed; it is
        ''' the only code missing between 301000 and 301078.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("301072")> _
        Item301072

        <System.Xml.Serialization.XmlEnumAttribute("301073")> _
        Item301073

        <System.Xml.Serialization.XmlEnumAttribute("301074")> _
        Item301074

        <System.Xml.Serialization.XmlEnumAttribute("301075")> _
        Item301075

        <System.Xml.Serialization.XmlEnumAttribute("301076")> _
        Item301076

        <System.Xml.Serialization.XmlEnumAttribute("301077")> _
        Item301077

        <System.Xml.Serialization.XmlEnumAttribute("301078")> _
        Item301078

        ''' <summary>
        ''' Item302000 is 1431 and opens the 302 family, up to Item302018 at 1452: twenty-two
        ''' members. Code 302015 is missing, and five members write "302004". The family's last
        ''' value, 1452, is one below Item400000, so value &gt;= Item300000 And value &lt;
        ''' Item400000 selects exactly the codes starting with 3.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("302000")> _
        Item302000

        <System.Xml.Serialization.XmlEnumAttribute("302001")> _
        Item302001

        <System.Xml.Serialization.XmlEnumAttribute("302002")> _
        Item302002

        <System.Xml.Serialization.XmlEnumAttribute("302003")> _
        Item302003

        <System.Xml.Serialization.XmlEnumAttribute("302004")> _
        Item302004

        ''' <summary>
        ''' Item3020041 to Item3020044 share "302004" with Item302004. Five members (values 1435 to
        ''' 1439) produce the same text.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("302004")> _
        Item3020041

        <System.Xml.Serialization.XmlEnumAttribute("302004")> _
        Item3020042

        <System.Xml.Serialization.XmlEnumAttribute("302004")> _
        Item3020043

        <System.Xml.Serialization.XmlEnumAttribute("302004")> _
        Item3020044

        <System.Xml.Serialization.XmlEnumAttribute("302005")> _
        Item302005

        <System.Xml.Serialization.XmlEnumAttribute("302006")> _
        Item302006

        <System.Xml.Serialization.XmlEnumAttribute("302007")> _
        Item302007

        <System.Xml.Serialization.XmlEnumAttribute("302008")> _
        Item302008

        <System.Xml.Serialization.XmlEnumAttribute("302009")> _
        Item302009

        <System.Xml.Serialization.XmlEnumAttribute("302010")> _
        Item302010

        <System.Xml.Serialization.XmlEnumAttribute("302011")> _
        Item302011

        <System.Xml.Serialization.XmlEnumAttribute("302012")> _
        Item302012

        <System.Xml.Serialization.XmlEnumAttribute("302013")> _
        Item302013

        <System.Xml.Serialization.XmlEnumAttribute("302014")> _
        Item302014

        <System.Xml.Serialization.XmlEnumAttribute("302016")> _
        Item302016

        <System.Xml.Serialization.XmlEnumAttribute("302017")> _
        Item302017

        <System.Xml.Serialization.XmlEnumAttribute("302018")> _
        Item302018

        ''' <summary>
        ''' Item400000 is at position 1453, which is its Integer value.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("400000")> _
        Item400000

        ''' <summary>
        ''' Item400999 is 1454. Codes starting with 4 form the smallest first-digit block:
        ''' twenty-two members from 1453 to 1474, with only the 401015 pair sharing a text. Codes
        ''' 401002, 401007, 401008 and 401010 through 401014 are not listed, so Item401001 at 1456
        ''' is followed by Item401003 at 1457.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("400999")> _
        Item400999

        <System.Xml.Serialization.XmlEnumAttribute("401000")> _
        Item401000

        <System.Xml.Serialization.XmlEnumAttribute("401001")> _
        Item401001

        <System.Xml.Serialization.XmlEnumAttribute("401003")> _
        Item401003

        <System.Xml.Serialization.XmlEnumAttribute("401004")> _
        Item401004

        <System.Xml.Serialization.XmlEnumAttribute("401005")> _
        Item401005

        <System.Xml.Serialization.XmlEnumAttribute("401006")> _
        Item401006

        ''' <summary>
        ''' Item401009 is 1461, and Item401015 follows at 1462. The five codes 401010 through 401014
        ''' are absent between them, yet the values step by one.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("401009")> _
        Item401009

        <System.Xml.Serialization.XmlEnumAttribute("401015")> _
        Item401015

        ''' <summary>
        ''' Item4010151 writes "401015", like Item401015. Values 1462 and 1463 share one XML text.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("401015")> _
        Item4010151

        <System.Xml.Serialization.XmlEnumAttribute("401016")> _
        Item401016

        <System.Xml.Serialization.XmlEnumAttribute("401017")> _
        Item401017

        <System.Xml.Serialization.XmlEnumAttribute("401018")> _
        Item401018

        ''' <summary>
        ''' Item402000 is 1467. The 402 family holds the eight codes 402000 to 402007 at values 1467
        ''' to 1474, each written by exactly one member. Here the value minus 1467 equals the code's
        ''' last digit.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("402000")> _
        Item402000

        <System.Xml.Serialization.XmlEnumAttribute("402001")> _
        Item402001

        <System.Xml.Serialization.XmlEnumAttribute("402002")> _
        Item402002

        <System.Xml.Serialization.XmlEnumAttribute("402003")> _
        Item402003

        <System.Xml.Serialization.XmlEnumAttribute("402004")> _
        Item402004

        <System.Xml.Serialization.XmlEnumAttribute("402005")> _
        Item402005

        <System.Xml.Serialization.XmlEnumAttribute("402006")> _
        Item402006

        <System.Xml.Serialization.XmlEnumAttribute("402007")> _
        Item402007

        ''' <summary>
        ''' Item500000 is at position 1475, which is its Integer value.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("500000")> _
        Item500000

        ''' <summary>
        ''' Item500999 is 1476. Codes starting with 5 fill 1475 through 1505, which makes thirty-one
        ''' members. Twelve of them are extra members sharing 501005, 501006, 501007, 501009 or
        ''' 502002, so only nineteen distinct codes are written from this block.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("500999")> _
        Item500999

        <System.Xml.Serialization.XmlEnumAttribute("501000")> _
        Item501000

        <System.Xml.Serialization.XmlEnumAttribute("501001")> _
        Item501001

        <System.Xml.Serialization.XmlEnumAttribute("501002")> _
        Item501002

        <System.Xml.Serialization.XmlEnumAttribute("501003")> _
        Item501003

        <System.Xml.Serialization.XmlEnumAttribute("501004")> _
        Item501004

        <System.Xml.Serialization.XmlEnumAttribute("501005")> _
        Item501005

        ''' <summary>
        ''' Item5010051 to Item5010053 repeat "501005" from Item501005. Values 1482 to 1485 collapse
        ''' to one code.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("501005")> _
        Item5010051

        <System.Xml.Serialization.XmlEnumAttribute("501005")> _
        Item5010052

        <System.Xml.Serialization.XmlEnumAttribute("501005")> _
        Item5010053

        <System.Xml.Serialization.XmlEnumAttribute("501006")> _
        Item501006

        ''' <summary>
        ''' Item5010061 to Item5010063 share "501006" with Item501006. Values 1486 to 1489 are
        ''' written identically.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("501006")> _
        Item5010061

        <System.Xml.Serialization.XmlEnumAttribute("501006")> _
        Item5010062

        <System.Xml.Serialization.XmlEnumAttribute("501006")> _
        Item5010063

        <System.Xml.Serialization.XmlEnumAttribute("501007")> _
        Item501007

        ''' <summary>
        ''' Item5010071 writes "501007", the same as Item501007. Values 1490 and 1491 give one XML
        ''' text.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("501007")> _
        Item5010071

        ''' <summary>
        ''' Item501008 is 1492, a single member between the 501007 pair ending at 1491 and the
        ''' 501009 group starting at 1493. From Item501005 at 1482 through Item5010093 at 1496,
        ''' fifteen values write only five codes.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("501008")> _
        Item501008

        <System.Xml.Serialization.XmlEnumAttribute("501009")> _
        Item501009

        ''' <summary>
        ''' Item5010091 to Item5010093 repeat "501009" from Item501009. Values 1493 to 1496 share
        ''' this code.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("501009")> _
        Item5010091

        <System.Xml.Serialization.XmlEnumAttribute("501009")> _
        Item5010092

        <System.Xml.Serialization.XmlEnumAttribute("501009")> _
        Item5010093

        ''' <summary>
        ''' Item502000 is 1497. The 502 family ends with Item502006 at 1505: nine members for seven
        ''' codes, with two extra members writing "502002". Item600000 takes 1506 immediately after,
        ''' so the block of codes starting with 5 ends with that family.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("502000")> _
        Item502000

        <System.Xml.Serialization.XmlEnumAttribute("502001")> _
        Item502001

        <System.Xml.Serialization.XmlEnumAttribute("502002")> _
        Item502002

        ''' <summary>
        ''' Item5020021 and Item5020022 write "502002", like Item502002. Values 1499 to 1501 cannot
        ''' be told apart once serialized.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("502002")> _
        Item5020021

        <System.Xml.Serialization.XmlEnumAttribute("502002")> _
        Item5020022

        <System.Xml.Serialization.XmlEnumAttribute("502003")> _
        Item502003

        <System.Xml.Serialization.XmlEnumAttribute("502004")> _
        Item502004

        <System.Xml.Serialization.XmlEnumAttribute("502005")> _
        Item502005

        <System.Xml.Serialization.XmlEnumAttribute("502006")> _
        Item502006

        ''' <summary>
        ''' Item600000 is at position 1506, which is its Integer value. The members from here to the
        ''' end run up to value 1710.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("600000")> _
        Item600000

        ''' <summary>
        ''' Item600018 is 1507, between Item600000 at 1506 and Item600926 at 1508; Item600999 is
        ''' 1509. In the blocks for 1 through 5 the x00999 code directly follows x00000, but this
        ''' block places two more codes between them. That pattern therefore cannot be used to find
        ''' a block's second member.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("600018")> _
        Item600018

        <System.Xml.Serialization.XmlEnumAttribute("600926")> _
        Item600926

        <System.Xml.Serialization.XmlEnumAttribute("600999")> _
        Item600999

        ''' <summary>
        ''' Item601000 is 1510. The 601 family reaches Item601008 at 1521: nine codes plus three
        ''' extra members for "601003", which makes twelve values. Codes starting with 6 fill 1506
        ''' through 1710, which makes 205 members.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("601000")> _
        Item601000

        <System.Xml.Serialization.XmlEnumAttribute("601001")> _
        Item601001

        <System.Xml.Serialization.XmlEnumAttribute("601002")> _
        Item601002

        <System.Xml.Serialization.XmlEnumAttribute("601003")> _
        Item601003

        ''' <summary>
        ''' Item6010031 to Item6010033 share "601003" with Item601003. Values 1513 to 1516 produce
        ''' identical XML.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("601003")> _
        Item6010031

        <System.Xml.Serialization.XmlEnumAttribute("601003")> _
        Item6010032

        <System.Xml.Serialization.XmlEnumAttribute("601003")> _
        Item6010033

        <System.Xml.Serialization.XmlEnumAttribute("601004")> _
        Item601004

        <System.Xml.Serialization.XmlEnumAttribute("601005")> _
        Item601005

        <System.Xml.Serialization.XmlEnumAttribute("601006")> _
        Item601006

        <System.Xml.Serialization.XmlEnumAttribute("601007")> _
        Item601007

        <System.Xml.Serialization.XmlEnumAttribute("601008")> _
        Item601008

        ''' <summary>
        ''' Item602000 is 1522. The 602 family has four members up to 1525, and the 603 family that
        ''' follows has eleven, from Item603000 at 1526 to Item603010 at 1536. Neither family has
        ''' shared texts.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("602000")> _
        Item602000

        <System.Xml.Serialization.XmlEnumAttribute("602001")> _
        Item602001

        <System.Xml.Serialization.XmlEnumAttribute("602002")> _
        Item602002

        <System.Xml.Serialization.XmlEnumAttribute("602003")> _
        Item602003

        <System.Xml.Serialization.XmlEnumAttribute("603000")> _
        Item603000

        <System.Xml.Serialization.XmlEnumAttribute("603001")> _
        Item603001

        <System.Xml.Serialization.XmlEnumAttribute("603002")> _
        Item603002

        <System.Xml.Serialization.XmlEnumAttribute("603003")> _
        Item603003

        <System.Xml.Serialization.XmlEnumAttribute("603004")> _
        Item603004

        <System.Xml.Serialization.XmlEnumAttribute("603005")> _
        Item603005

        <System.Xml.Serialization.XmlEnumAttribute("603006")> _
        Item603006

        <System.Xml.Serialization.XmlEnumAttribute("603007")> _
        Item603007

        <System.Xml.Serialization.XmlEnumAttribute("603008")> _
        Item603008

        <System.Xml.Serialization.XmlEnumAttribute("603009")> _
        Item603009

        <System.Xml.Serialization.XmlEnumAttribute("603010")> _
        Item603010

        ''' <summary>
        ''' Item604000 is 1537. The 604 family runs to Item604002 at 1541: five members for three
        ''' codes. Item605000 at 1542 is the only member with a 605 code, and Item606000 follows it
        ''' at 1543.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("604000")> _
        Item604000

        <System.Xml.Serialization.XmlEnumAttribute("604001")> _
        Item604001

        ''' <summary>
        ''' Item6040011 and Item6040012 repeat "604001" from Item604001. Values 1538 to 1540 map to
        ''' one text.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("604001")> _
        Item6040011

        <System.Xml.Serialization.XmlEnumAttribute("604001")> _
        Item6040012

        <System.Xml.Serialization.XmlEnumAttribute("604002")> _
        Item604002

        <System.Xml.Serialization.XmlEnumAttribute("605000")> _
        Item605000

        ''' <summary>
        ''' Item606000 is 1543, and Item606003 is 1544; codes 606001 and 606002 are not listed. The
        ''' 606 family ends with Item606009 at 1551: nine members for eight codes.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("606000")> _
        Item606000

        <System.Xml.Serialization.XmlEnumAttribute("606003")> _
        Item606003

        ''' <summary>
        ''' Item6060031 writes "606003", as Item606003 does. Values 1544 and 1545 are
        ''' indistinguishable in XML.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("606003")> _
        Item6060031

        <System.Xml.Serialization.XmlEnumAttribute("606004")> _
        Item606004

        <System.Xml.Serialization.XmlEnumAttribute("606005")> _
        Item606005

        <System.Xml.Serialization.XmlEnumAttribute("606006")> _
        Item606006

        <System.Xml.Serialization.XmlEnumAttribute("606007")> _
        Item606007

        <System.Xml.Serialization.XmlEnumAttribute("606008")> _
        Item606008

        <System.Xml.Serialization.XmlEnumAttribute("606009")> _
        Item606009

        ''' <summary>
        ''' Item607000 is 1552. The 607 family has only two codes but four members, 1552 to 1555,
        ''' because three members write "607001". Item608000 follows at 1556.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("607000")> _
        Item607000

        <System.Xml.Serialization.XmlEnumAttribute("607001")> _
        Item607001

        ''' <summary>
        ''' Item6070011 and Item6070012 share "607001" with Item607001. Values 1553 to 1555 write
        ''' the same code.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("607001")> _
        Item6070011

        <System.Xml.Serialization.XmlEnumAttribute("607001")> _
        Item6070012

        ''' <summary>
        ''' Item608000 is 1556. The 608 family spans 1556 to 1566: the four codes 608000 to 608003
        ''' are carried by eleven members, since 608001 is written by four members and 608003 by
        ''' five. Seven of the family's eleven values are extra members.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("608000")> _
        Item608000

        <System.Xml.Serialization.XmlEnumAttribute("608001")> _
        Item608001

        ''' <summary>
        ''' Item6080011 to Item6080013 write "608001", like Item608001. Values 1557 to 1560 collapse
        ''' to one text.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("608001")> _
        Item6080011

        <System.Xml.Serialization.XmlEnumAttribute("608001")> _
        Item6080012

        <System.Xml.Serialization.XmlEnumAttribute("608001")> _
        Item6080013

        <System.Xml.Serialization.XmlEnumAttribute("608002")> _
        Item608002

        <System.Xml.Serialization.XmlEnumAttribute("608003")> _
        Item608003

        ''' <summary>
        ''' Item6080031 to Item6080034 repeat "608003" from Item608003. Five members, values 1562 to
        ''' 1566, share this code.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("608003")> _
        Item6080031

        <System.Xml.Serialization.XmlEnumAttribute("608003")> _
        Item6080032

        <System.Xml.Serialization.XmlEnumAttribute("608003")> _
        Item6080033

        <System.Xml.Serialization.XmlEnumAttribute("608003")> _
        Item6080034

        ''' <summary>
        ''' Item609000 is 1567 and opens the last family, which runs to Item609145 at 1710: 144
        ''' members. Six groups add ten extra members, and twelve codes between 609000 and 609145
        ''' are absent, so the family writes 134 distinct texts.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("609000")> _
        Item609000

        <System.Xml.Serialization.XmlEnumAttribute("609001")> _
        Item609001

        <System.Xml.Serialization.XmlEnumAttribute("609002")> _
        Item609002

        <System.Xml.Serialization.XmlEnumAttribute("609003")> _
        Item609003

        <System.Xml.Serialization.XmlEnumAttribute("609004")> _
        Item609004

        <System.Xml.Serialization.XmlEnumAttribute("609005")> _
        Item609005

        <System.Xml.Serialization.XmlEnumAttribute("609006")> _
        Item609006

        <System.Xml.Serialization.XmlEnumAttribute("609007")> _
        Item609007

        <System.Xml.Serialization.XmlEnumAttribute("609008")> _
        Item609008

        ''' <summary>
        ''' Item6090081 to Item6090084 share "609008" with Item609008. Five members (values 1575 to
        ''' 1579) give identical XML.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("609008")> _
        Item6090081

        <System.Xml.Serialization.XmlEnumAttribute("609008")> _
        Item6090082

        <System.Xml.Serialization.XmlEnumAttribute("609008")> _
        Item6090083

        <System.Xml.Serialization.XmlEnumAttribute("609008")> _
        Item6090084

        <System.Xml.Serialization.XmlEnumAttribute("609009")> _
        Item609009

        <System.Xml.Serialization.XmlEnumAttribute("609010")> _
        Item609010

        <System.Xml.Serialization.XmlEnumAttribute("609011")> _
        Item609011

        <System.Xml.Serialization.XmlEnumAttribute("609012")> _
        Item609012

        <System.Xml.Serialization.XmlEnumAttribute("609013")> _
        Item609013

        ''' <summary>
        ''' Item609015 is 1585, straight after Item609013 at 1584; 609014 has no member. In this
        ''' family the value minus the code's last digits is 1567 up to 609008. It becomes 1571 from
        ''' Item609009 at 1580 because of the four extra 609008 members, and 1570 from here.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("609015")> _
        Item609015

        <System.Xml.Serialization.XmlEnumAttribute("609016")> _
        Item609016

        <System.Xml.Serialization.XmlEnumAttribute("609017")> _
        Item609017

        <System.Xml.Serialization.XmlEnumAttribute("609018")> _
        Item609018

        <System.Xml.Serialization.XmlEnumAttribute("609019")> _
        Item609019

        <System.Xml.Serialization.XmlEnumAttribute("609020")> _
        Item609020

        ''' <summary>
        ''' Item609022 is 1591, directly after Item609020 at 1590. Code 609021 is absent, so the
        ''' offset between values and codes shifts down by one more from this member on.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("609022")> _
        Item609022

        <System.Xml.Serialization.XmlEnumAttribute("609023")> _
        Item609023

        <System.Xml.Serialization.XmlEnumAttribute("609024")> _
        Item609024

        <System.Xml.Serialization.XmlEnumAttribute("609025")> _
        Item609025

        <System.Xml.Serialization.XmlEnumAttribute("609026")> _
        Item609026

        <System.Xml.Serialization.XmlEnumAttribute("609027")> _
        Item609027

        <System.Xml.Serialization.XmlEnumAttribute("609028")> _
        Item609028

        <System.Xml.Serialization.XmlEnumAttribute("609029")> _
        Item609029

        <System.Xml.Serialization.XmlEnumAttribute("609030")> _
        Item609030

        <System.Xml.Serialization.XmlEnumAttribute("609031")> _
        Item609031

        ''' <summary>
        ''' Item6090311 writes "609031", the same as Item609031. Values 1600 and 1601 cannot be told
        ''' apart once written.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("609031")> _
        Item6090311

        <System.Xml.Serialization.XmlEnumAttribute("609032")> _
        Item609032

        ''' <summary>
        ''' Item6090321 repeats "609032" from Item609032. Values 1602 and 1603 share one XML text.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("609032")> _
        Item6090321

        ''' <summary>
        ''' Item609033 is 1604, after two adjacent pairs: Item609031 with Item6090311 at 1600 and
        ''' 1601, and Item609032 with Item6090321 at 1602 and 1603. Those four consecutive values
        ''' write only two codes.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("609033")> _
        Item609033

        <System.Xml.Serialization.XmlEnumAttribute("609034")> _
        Item609034

        <System.Xml.Serialization.XmlEnumAttribute("609035")> _
        Item609035

        <System.Xml.Serialization.XmlEnumAttribute("609036")> _
        Item609036

        <System.Xml.Serialization.XmlEnumAttribute("609037")> _
        Item609037

        <System.Xml.Serialization.XmlEnumAttribute("609038")> _
        Item609038

        <System.Xml.Serialization.XmlEnumAttribute("609039")> _
        Item609039

        <System.Xml.Serialization.XmlEnumAttribute("609040")> _
        Item609040

        <System.Xml.Serialization.XmlEnumAttribute("609041")> _
        Item609041

        ''' <summary>
        ''' Item6090411 writes "609041", like Item609041. Values 1612 and 1613 give the same code.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("609041")> _
        Item6090411

        <System.Xml.Serialization.XmlEnumAttribute("609042")> _
        Item609042

        <System.Xml.Serialization.XmlEnumAttribute("609043")> _
        Item609043

        ''' <summary>
        ''' Item6090431 shares "609043" with Item609043. Values 1615 and 1616 are written
        ''' identically.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("609043")> _
        Item6090431

        ''' <summary>
        ''' Item609044 is 1617. Just before it, two pairs are separated by a single member: 609041
        ''' at 1612 and 1613, Item609042 alone at 1614, and 609043 at 1615 and 1616.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("609044")> _
        Item609044

        <System.Xml.Serialization.XmlEnumAttribute("609045")> _
        Item609045

        <System.Xml.Serialization.XmlEnumAttribute("609046")> _
        Item609046

        <System.Xml.Serialization.XmlEnumAttribute("609047")> _
        Item609047

        ''' <summary>
        ''' Item609049 is 1621, directly after Item609047 at 1620. Code 609048 is not listed, so no
        ''' value writes it.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("609049")> _
        Item609049

        <System.Xml.Serialization.XmlEnumAttribute("609050")> _
        Item609050

        <System.Xml.Serialization.XmlEnumAttribute("609051")> _
        Item609051

        <System.Xml.Serialization.XmlEnumAttribute("609052")> _
        Item609052

        <System.Xml.Serialization.XmlEnumAttribute("609053")> _
        Item609053

        <System.Xml.Serialization.XmlEnumAttribute("609054")> _
        Item609054

        <System.Xml.Serialization.XmlEnumAttribute("609055")> _
        Item609055

        <System.Xml.Serialization.XmlEnumAttribute("609056")> _
        Item609056

        ''' <summary>
        ''' Item6090561 and Item6090562 repeat "609056" from Item609056. This is the last such
        ''' group: values 1628 to 1630 with one shared code.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("609056")> _
        Item6090561

        <System.Xml.Serialization.XmlEnumAttribute("609056")> _
        Item6090562

        ''' <summary>
        ''' Item609057 is 1631, three past Item609056 at 1628. After this point no two members share
        ''' a code. Every value from 1631 to 1710 writes a distinct text and reads back through
        ''' XmlSerializer as the same member.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("609057")> _
        Item609057

        <System.Xml.Serialization.XmlEnumAttribute("609058")> _
        Item609058

        <System.Xml.Serialization.XmlEnumAttribute("609059")> _
        Item609059

        <System.Xml.Serialization.XmlEnumAttribute("609060")> _
        Item609060

        <System.Xml.Serialization.XmlEnumAttribute("609061")> _
        Item609061

        <System.Xml.Serialization.XmlEnumAttribute("609062")> _
        Item609062

        <System.Xml.Serialization.XmlEnumAttribute("609063")> _
        Item609063

        <System.Xml.Serialization.XmlEnumAttribute("609064")> _
        Item609064

        <System.Xml.Serialization.XmlEnumAttribute("609065")> _
        Item609065

        ''' <summary>
        ''' Item609067 is 1640, directly after Item609065 at 1639. Code 609066 is missing, so the
        ''' value steps by one across it.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("609067")> _
        Item609067

        <System.Xml.Serialization.XmlEnumAttribute("609068")> _
        Item609068

        <System.Xml.Serialization.XmlEnumAttribute("609069")> _
        Item609069

        <System.Xml.Serialization.XmlEnumAttribute("609070")> _
        Item609070

        <System.Xml.Serialization.XmlEnumAttribute("609071")> _
        Item609071

        <System.Xml.Serialization.XmlEnumAttribute("609072")> _
        Item609072

        <System.Xml.Serialization.XmlEnumAttribute("609073")> _
        Item609073

        <System.Xml.Serialization.XmlEnumAttribute("609074")> _
        Item609074

        <System.Xml.Serialization.XmlEnumAttribute("609075")> _
        Item609075

        <System.Xml.Serialization.XmlEnumAttribute("609077")> _
        Item609077

        <System.Xml.Serialization.XmlEnumAttribute("609078")> _
        Item609078

        <System.Xml.Serialization.XmlEnumAttribute("609079")> _
        Item609079

        <System.Xml.Serialization.XmlEnumAttribute("609080")> _
        Item609080

        <System.Xml.Serialization.XmlEnumAttribute("609081")> _
        Item609081

        <System.Xml.Serialization.XmlEnumAttribute("609082")> _
        Item609082

        <System.Xml.Serialization.XmlEnumAttribute("609083")> _
        Item609083

        <System.Xml.Serialization.XmlEnumAttribute("609084")> _
        Item609084

        <System.Xml.Serialization.XmlEnumAttribute("609085")> _
        Item609085

        ''' <summary>
        ''' Item609087 is 1658. Codes 609076 and 609086 are both absent, so Item609075 at 1648 and
        ''' Item609077 at 1649, and likewise Item609085 at 1657 and this member, are adjacent in
        ''' value across a missing code.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("609087")> _
        Item609087

        <System.Xml.Serialization.XmlEnumAttribute("609088")> _
        Item609088

        <System.Xml.Serialization.XmlEnumAttribute("609089")> _
        Item609089

        <System.Xml.Serialization.XmlEnumAttribute("609090")> _
        Item609090

        <System.Xml.Serialization.XmlEnumAttribute("609091")> _
        Item609091

        <System.Xml.Serialization.XmlEnumAttribute("609092")> _
        Item609092

        <System.Xml.Serialization.XmlEnumAttribute("609093")> _
        Item609093

        <System.Xml.Serialization.XmlEnumAttribute("609094")> _
        Item609094

        <System.Xml.Serialization.XmlEnumAttribute("609095")> _
        Item609095

        <System.Xml.Serialization.XmlEnumAttribute("609096")> _
        Item609096

        <System.Xml.Serialization.XmlEnumAttribute("609097")> _
        Item609097

        <System.Xml.Serialization.XmlEnumAttribute("609098")> _
        Item609098

        <System.Xml.Serialization.XmlEnumAttribute("609099")> _
        Item609099

        <System.Xml.Serialization.XmlEnumAttribute("609100")> _
        Item609100

        <System.Xml.Serialization.XmlEnumAttribute("609101")> _
        Item609101

        <System.Xml.Serialization.XmlEnumAttribute("609102")> _
        Item609102

        <System.Xml.Serialization.XmlEnumAttribute("609103")> _
        Item609103

        <System.Xml.Serialization.XmlEnumAttribute("609104")> _
        Item609104

        <System.Xml.Serialization.XmlEnumAttribute("609105")> _
        Item609105

        <System.Xml.Serialization.XmlEnumAttribute("609106")> _
        Item609106

        <System.Xml.Serialization.XmlEnumAttribute("609107")> _
        Item609107

        ''' <summary>
        ''' Item609111 is 1679, right after Item609107 at 1678. The three codes 609108 to 609110 are
        ''' not listed, the widest gap in the 609 family.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("609111")> _
        Item609111

        <System.Xml.Serialization.XmlEnumAttribute("609112")> _
        Item609112

        <System.Xml.Serialization.XmlEnumAttribute("609113")> _
        Item609113

        ''' <summary>
        ''' Item609115 is 1682, one past Item609113 at 1681 across the missing 609114. Codes 609121
        ''' and 609127 are the two gaps that remain between here and the last member.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("609115")> _
        Item609115

        <System.Xml.Serialization.XmlEnumAttribute("609116")> _
        Item609116

        <System.Xml.Serialization.XmlEnumAttribute("609117")> _
        Item609117

        <System.Xml.Serialization.XmlEnumAttribute("609118")> _
        Item609118

        <System.Xml.Serialization.XmlEnumAttribute("609119")> _
        Item609119

        <System.Xml.Serialization.XmlEnumAttribute("609120")> _
        Item609120

        <System.Xml.Serialization.XmlEnumAttribute("609122")> _
        Item609122

        <System.Xml.Serialization.XmlEnumAttribute("609123")> _
        Item609123

        <System.Xml.Serialization.XmlEnumAttribute("609124")> _
        Item609124

        <System.Xml.Serialization.XmlEnumAttribute("609125")> _
        Item609125

        <System.Xml.Serialization.XmlEnumAttribute("609126")> _
        Item609126

        ''' <summary>
        ''' Item609128 is 1693. From here to Item609145 all eighteen codes are listed once each, so
        ''' the value minus 1565 equals the code's last three digits: 1693 − 1565 = 128, and for the
        ''' last member 1710 − 1565 = 145.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("609128")> _
        Item609128

        <System.Xml.Serialization.XmlEnumAttribute("609129")> _
        Item609129

        <System.Xml.Serialization.XmlEnumAttribute("609130")> _
        Item609130

        <System.Xml.Serialization.XmlEnumAttribute("609131")> _
        Item609131

        <System.Xml.Serialization.XmlEnumAttribute("609132")> _
        Item609132

        <System.Xml.Serialization.XmlEnumAttribute("609133")> _
        Item609133

        <System.Xml.Serialization.XmlEnumAttribute("609134")> _
        Item609134

        <System.Xml.Serialization.XmlEnumAttribute("609135")> _
        Item609135

        <System.Xml.Serialization.XmlEnumAttribute("609136")> _
        Item609136

        <System.Xml.Serialization.XmlEnumAttribute("609137")> _
        Item609137

        <System.Xml.Serialization.XmlEnumAttribute("609138")> _
        Item609138

        <System.Xml.Serialization.XmlEnumAttribute("609139")> _
        Item609139

        <System.Xml.Serialization.XmlEnumAttribute("609140")> _
        Item609140

        <System.Xml.Serialization.XmlEnumAttribute("609141")> _
        Item609141

        <System.Xml.Serialization.XmlEnumAttribute("609142")> _
        Item609142

        <System.Xml.Serialization.XmlEnumAttribute("609143")> _
        Item609143

        ''' <summary>
        ''' Item609144 is 1709, the second-to-last member. Enum.GetValues lists 1711 values, and the
        ''' highest, 1710, belongs to Item609145. Any Integer above 1710 or below 0 that is
        ''' converted to this type names no member and has no XmlEnum text.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("609144")> _
        Item609144

        ''' <summary>
        ''' Item609145 is the last member, at position 1710. A new member appended after it takes
        ''' 1711 and leaves every existing value unchanged. A member inserted anywhere else moves
        ''' all values after the insertion point.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("609145")> _
        Item609145
    End Enum

End Namespace

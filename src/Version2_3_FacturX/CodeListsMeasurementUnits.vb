Namespace Version2_3_FacturX

    ''' <summary>
    ''' Unit codes are written by name except the first member. VB identifiers cannot start with a
    ''' digit, so Item4H carries XmlEnumAttribute and is written as "4H". It is also member 0, so an
    ''' unassigned field of this type writes "4H".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:MeasurementUnitCommonCode_Linear:4")>
    Public Enum MeasurementUnitCommonCodeLinearContentType
        <System.Xml.Serialization.XmlEnumAttribute("4H")>
        Item4H

        A11

        A71

        C45

        CMT

        DMT

        FOT

        HMT

        INH

        KMT

        MMT

        MTR

        NMI

        SMI

        YRD
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:MeasurementUnitCommonCode_Volume:4")>
    Public Enum MeasurementUnitCommonCodeVolumeContentType
        ''' <summary>
        ''' Same shape as the linear list: Item4G is written as "4G" and is the zero default, and
        ''' the other 24 members are written by name.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("4G")>
        Item4G

        A44

        BLD

        BLL

        CLT

        CMQ

        DLT

        DMQ

        FTQ

        GLI

        GLL

        HLT

        INQ

        K6

        LTR

        MLT

        MMQ

        MTQ

        OZA

        OZI

        PTI

        PTL

        QTI

        QTL

        YDQ
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:codelist:standard:UNECE:MeasurementUnitCommonCode_Weight:4")>
    Public Enum MeasurementUnitCommonCodeWeightContentType
        ''' <summary>
        ''' Item2U is written as "2U" and, being first, is the default for an unset weight unit; the
        ''' remaining 16 codes are written by name.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("2U")>
        Item2U

        APZ

        CWA

        CWI

        DJ

        DTN

        GRM

        HGM

        KGM

        KTN

        LBR

        LTN

        MC

        MGM

        ONZ

        STN

        TNE
    End Enum

End Namespace

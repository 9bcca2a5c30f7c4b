Imports System.CodeDom.Compiler
Imports System.Xml.Serialization

Namespace Version2_3_FacturX
    
    '''<summary>
    '''DimensionTypeCode. Die Qualifikatoren sind aus dem Code List Issue 2009, Release 1, 20090406. Agency Name ist:  United Nations Economic Commission for Europe (UN/ECE). Der Qualifikator 1 kann nicht verwendet werden. Seine Verwendung würde den CII-Content dazu machen, dass er nicht mit der Norm kompatibel ist ZUGFeRD EN 16931 http://ec.europa.eu/growth/single-market/european-standards/harmonised-standards/e-invoicing
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:codelist:standard:UNECE:DimensionTypeCode:D22A")>  _
    Public Enum DimensionTypeCodeContentType
        
        '''<summary>
        '''Die Dimension lautet Länge. Verwende UOM==MTR
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("1")>  _
        Item1
        
        '''<summary>
        '''Die Dimension lautet Breite. Verwende UOM==MTR
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("2")>  _
        Item2
        
        '''<summary>
        '''Die Dimension lautet Höhe. Verwende UOM==MTR
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("3")>  _
        Item3
        
        '''<summary>
        '''Die Dimension lautet Radius. Verwende UOM==MTR
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("4")>  _
        Item4
        
        '''<summary>
        '''Die Dimension lautet Umfang. Verwende UOM==MTR.
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("5")>  _
        Item5
        
        '''<summary>
        '''Die Dimension lautet Volumen. Verwende UOM==MTQ.
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("6")>  _
        Item6
        
        '''<summary>
        '''Die Dimension lautet Gewicht. Verwende UOM==KGM.
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("7")>  _
        Item7
        
        '''<summary>
        '''Die Dimension lautet Durchmesser. Verwende UOM==MTR.
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("8")>  _
        Item8
        
        '''<summary>
        '''Die Dimension lautet Schnitthoehe. Verwende UOM==MTR.
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("9")>  _
        Item9
        
        '''<summary>
        '''Die Dimension lautet Scanhöhe. Verwende UOM==MTR.
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("10")>  _
        Item10
        
        '''<summary>
        '''Die Dimension lautet Scanbreite. Verwende UOM==MTR.
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("11")>  _
        Item11
        
        '''<summary>
        '''Die Dimension lautet Tiefe. Verwende UOM==MTR.
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("12")>  _
        Item12
        
        '''<summary>
        '''Die Dimension lautet Buchrücken. Verwende UOM==MTR.
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("13")>  _
        Item13
        
        '''<summary>
        '''Die Dimension lautet Kabeldurchmesser. Verwende UOM==MTR.
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("14")>  _
        Item14
        
        '''<summary>
        '''Die Dimension lautet Schnittdurchmesser. Verwende UOM==MTR.
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("15")>  _
        Item15
        
        '''<summary>
        '''Die Dimension lautet Kabelquerschnitt. Verwende UOM==MMK.
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("16")>  _
        Item16
        
        '''<summary>
        '''Die Dimension lautet Querschnitt. Verwende UOM==MMK.
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("17")>  _
        Item17
        
        '''<summary>
        '''Die Dimension lautet Kabelgqeschwindigkeit. Verwende UOM==MMK.
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("18")>  _
        Item18
        
        '''<summary>
        '''Die Dimension lautet Geschwindigkeit. Verwende UOM==MRE.
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("19")>  _
        Item19
        
        '''<summary>
        '''Die Dimension lautet Netto-Gewicht. Verwende UOM==KGM.
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("20")>  _
        Item20
        
        '''<summary>
        '''Die Dimension lautet Netto-Volumen. Verwende UOM==MTQ.
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("21")>  _
        Item21
        
        '''<summary>
        '''Die Dimension lautet Brutto-Gewicht. Verwende UOM==KGM.
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("22")>  _
        Item22
        
        '''<summary>
        '''Die Dimension lautet Brutto-Volumen. Verwende UOM==MTQ.
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("23")>  _
        Item23
        
        '''<summary>
        '''Die Dimension lautet Bruttotiefe. Verwende UOM==MTR.
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("24")>  _
        Item24
    End Enum
    
    '''<summary>
    '''Kohärent mit DimensionTypeCode. Verwendet als agencyIdentifier um die zuständige Agency zu bestimmen: Value = 6 identifiziert UN/ECE. Die Zuständige Agency ist UNITED NATIONS / Economic Commission for Europe (UN/ECE)
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
    Public Enum DimensionTypeCodeListAgencyIDContentType
        
        '''<summary>
        '''UNO/ECE
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("6")>  _
        Item6
    End Enum
    
    '''<summary>
    '''Kohärent mit der DocumentCode. Verwendet als agencyIdentifier um die zuständige Agency zu bestimmen: Value = 6 steht für UN/ECE. Beachte, dass die zuständige Agency ist UNITED NATIONS / Economic Commission for Europe (UN/ECE)
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
    Public Enum DocumentCodeListAgencyIDContentType
        
        '''<summary>
        '''UNO/ECE
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("6")>  _
        Item6
    End Enum
    
    '''<summary>
    '''Beachte: Die Agency ist United Nations Economic Commission for Europe (UN/ECE). Einzig die Codierungen mit den Nummern 80, 82, 83, 84, 85, 132, 380, 381, 383, 384, 386, 389, 393, 394, 395, 575, 623, 633, 751, 935 aus dem Issue 2007 (Version D07B) von UN/ECE/TRADE/332 (13 June 2007) repräsentieren Dokumente, die nicht als Steuer- oder Buchhaltungsbelege verwendet werden, in denen diese Codierungen jedoch als Referenzen in Element DocumentCode benötigt werden.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:codelist:standard:UNECE:DocumentNameCode_Accounting:D22A")>  _
    Public Enum DocumentNameCodeAccountingContentType
        
        '''<summary>
        '''Steuerbehörde/Steuerberater
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("105")>  _
        Item105
        
        '''<summary>
        '''Gutschriftsinstruktion
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("220")>  _
        Item220
        
        '''<summary>
        '''Debetnote
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("223")>  _
        Item223
        
        '''<summary>
        '''Kreditnote
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("224")>  _
        Item224
        
        '''<summary>
        '''Gutschrifts- Anerkennung
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("245")>  _
        Item245
        
        '''<summary>
        '''Änderungsmitteilung
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("315")>  _
        Item315
        
        '''<summary>
        '''Sammelrechning
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("320")>  _
        Item320
        
        '''<summary>
        '''Gemeinsame Fakturierung
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("325")>  _
        Item325
        
        '''<summary>
        '''Sekundäre Rechnungaggregation
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("326")>  _
        Item326
        
        '''<summary>
        '''Handelsrechnung
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("380")>  _
        Item380
        
        '''<summary>
        '''Proforma-Rechnung
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("389")>  _
        Item389
        
        '''<summary>
        '''Factoring (Forderungsabtretung) Rechnung
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("393")>  _
        Item393
        
        '''<summary>
        '''Lease-Rechnung
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("394")>  _
        Item394
        
        '''<summary>
        '''Eigentumswechselrechnung
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("395")>  _
        Item395
        
        '''<summary>
        '''Anzahlungsrechnung
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("398")>  _
        Item398
        
        '''<summary>
        '''Rechnung
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("399")>  _
        Item399
        
        '''<summary>
        '''Selbstfaktuierung
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("455")>  _
        Item455
        
        '''<summary>
        '''Ausgehender Zahlungsbeleg
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("481")>  _
        Item481
        
        '''<summary>
        '''Debitoren-Rechnung
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("533")>  _
        Item533
        
        '''<summary>
        '''Kreditoren-Gutschrift
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("534")>  _
        Item534
        
        '''<summary>
        '''Bestätigung
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("640")>  _
        Item640
        
        '''<summary>
        '''Konsignationsverkaufs- und Nutzungsberichte
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("719")>  _
        Item719
        
        '''<summary>
        '''Zahlungsaviso
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("731")>  _
        Item731
        
        '''<summary>
        '''Factoring-Gutschrift
        '''</summary>
        <System.Xml.Serialization.XmlEnumAttribute("747")>  _
        Item747
    End Enum
End Namespace

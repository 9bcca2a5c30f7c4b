Public Class PropertyValuesTests
    Public Class Amount
        Public Property Value As Decimal
    End Class

    Public Class IssueDate
        Public Property Value As DateTime
    End Class

    Public Class Position
        Public Property Name As String
        Public Property Net As Amount
        Public Property LineTotal As Amount()
    End Class

    Public Class Invoice
        Public Property Number As String
        Public Property Issued As IssueDate
        Public Property Total As Amount
        Public Property Currency As String
        Public Property Positions As Position()
        Public Property Charges As Position()
    End Class

    Private ReadOnly _values As New PropertyValues(TestLog.Config)

    Private Function Sample() As Invoice
        Return New Invoice With {
            .Number = "R-1",
            .Issued = New IssueDate With {.Value = New DateTime(2024, 3, 5)},
            .Total = New Amount With {.Value = 1234.5D},
            .Currency = "ItemEUR",
            .Positions = {New Position With {.Name = "Pen", .Net = New Amount With {.Value = 2D}, .LineTotal = {New Amount With {.Value = 2.5D}}},
                          New Position With {.Name = "Ink"},
                          New Position With {.Name = "Pad", .Net = New Amount With {.Value = 3.5D}}},
            .Charges = {New Position With {.Name = "Freight"}}}
    End Function

    Private Shared Function Prop(Path As String, Column As String, Optional Grouped As Boolean = False, Optional Required As Boolean = False, Optional Scope As String = Nothing) As XmlItemProperty
        Return New XmlItemProperty With {.XMLPath = Path, .TableColumn = Column, .TableName = "T", .IsGrouped = Grouped, .IsRequired = Required, .GroupScope = Scope}
    End Function

    <Fact>
    Public Sub GetPropValue_FormatsDatesAndDecimalsAndFollowsIndexesAndArrays()
        Dim oInvoice = Sample()
        Assert.Equal("20240305", _values.GetPropValue(oInvoice, "Issued.Value").Single())
        Assert.Equal("1234.5", _values.GetPropValue(oInvoice, "Total.Value").Single())
        Assert.Equal("Ink", _values.GetPropValue(oInvoice, "Positions(1).Name").Single())
        Dim oFanOut = _values.GetPropValue(oInvoice, "Positions.Name")
        Assert.Equal({"Pen", "Ink", "Pad"}, oFanOut.Select(Function(l) CType(l, List(Of Object)).Single()).ToArray())
        Assert.Empty(_values.GetPropValue(oInvoice, "Missing.Value"))
    End Sub

    <Fact>
    Public Sub CheckPropertyValues_NumbersGroupedRowsAcrossGroupsAndReportsMissingRequired()
        Dim oMap As New Dictionary(Of String, XmlItemProperty) From {
            {"Number", Prop("Number", "INVOICE_NUMBER")},
            {"Currency", Prop("Currency", "INVOICE_CURRENCY")},
            {"Issued.Value", Prop("Issued.Value", "INVOICE_DATE")},
            {"Buyer.Name", Prop("Buyer.Name", "INVOICE_BUYER", Required:=True)},
            {"Positions.Name", Prop("Positions.Name", "POSITION_NAME", True, Scope:="POS")},
            {"Positions.Net.Value", Prop("Positions.Net.Value", "POSITION_NET", True, True, "POS")},
            {"Positions.LineTotal.Value", Prop("Positions.LineTotal.Value", "POSITION_TOTAL", True, Scope:="POS")},
            {"Charges.Name", Prop("Charges.Name", "CHARGE_NAME", True, Scope:="CHG")}}

        ' The suite's users run under a German culture; grouped decimals keep the invariant point.
        Dim oCulture = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Dim oResult As PropertyValues.CheckPropertyValuesResult
        Try
            oResult = _values.CheckPropertyValues(Sample(), oMap, "M1")
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = oCulture
        End Try

        Dim oValues = oResult.ValidProperties.ToDictionary(Function(p) $"{p.TableColumn}#{p.GroupCounter}", Function(p) p.Value)
        Assert.Equal("R-1", oValues("INVOICE_NUMBER#-1"))
        Assert.Equal("EUR", oValues("INVOICE_CURRENCY#-1"))
        Assert.Equal("20240305", oValues("INVOICE_DATE#-1"))
        Assert.Equal("Pen", oValues("POSITION_NAME#1"))
        Assert.Equal("2", oValues("POSITION_NET#1"))
        Assert.Equal("Ink", oValues("POSITION_NAME#2"))
        Assert.Equal("", oValues("POSITION_NET#2"))
        Assert.Equal("3.5", oValues("POSITION_NET#3"))
        Assert.Equal("2.5", oValues("POSITION_TOTAL#1"))
        Assert.Equal("", oValues("POSITION_TOTAL#2"))
        Assert.Equal("Freight", oValues("CHARGE_NAME#4"))
        Assert.Equal(13, oResult.ValidProperties.Count)
        Assert.Equal({"Positions.Net.Value", "Buyer.Name"}, oResult.MissingProperties.Select(Function(m) m.XMLPath).ToArray())
    End Sub
End Class

''' <summary>
''' Reads the e-invoice PDF or XML file named on the command line and prints what it holds.
''' </summary>
Module Program
    ''' <summary>
    ''' Returns the process exit code: 2 when not exactly one argument is given, 1 when reading or
    ''' validation fails, and 0 after the values have been printed.
    ''' </summary>
    Function Main(Args As String()) As Integer
        If Args.Length <> 1 Then
            Console.WriteLine("usage: mono Example.exe INVOICE.pdf|INVOICE.xml")
            Return 2
        End If

        ' The log goes to the temp directory. LogConfig creates that directory when it is built,
        ' and every logger made from it appends to the same file.
        Dim oLogConfig As New LogConfig(Path.Combine(Path.GetTempPath(), "selvirex-example.log"))
        Dim oInterface As New ZUGFeRDInterface(oLogConfig, "GDPICTURE-KEY")
        Dim oFile As New FileInfo(Args(0))

        Try
            ' Only the lowercased extension picks the reader: .PDF and .pdf both take the PDF
            ' path, and anything else, including a file with no extension, is read as XML.
            Dim oResult = If(oFile.Extension.ToLower = ".pdf",
                oInterface.ExtractZUGFeRDFileWithGDPicture(oFile.FullName),
                oInterface.GetSerializedXMLContentFromFile(oFile))
            Console.WriteLine($"Specification: {oResult.Specification}")
            Console.WriteLine($"Schema:        {oResult.UsedXMLSchema}")

            ' Each entry maps a dotted path into the deserialized invoice to a table column, and
            ' the specification read from the file is passed in alongside the entries.
            Dim oPropertyMap = oInterface.FilterPropertyMap(New List(Of XmlItemProperty) From {
                New XmlItemProperty With {.Specification = ZUGFeRDInterface.ZUGFERD_SPEC_2x, .TableName = "INVOICE", .TableColumn = "INVOICE_NUMBER",
                    .XMLPath = "ExchangedDocument.ID.Value", .IsRequired = True},
                New XmlItemProperty With {.Specification = ZUGFeRDInterface.ZUGFERD_SPEC_2x, .TableName = "INVOICE", .TableColumn = "INVOICE_SELLER_NAME",
                    .XMLPath = "SupplyChainTradeTransaction.ApplicableHeaderTradeAgreement.SellerTradeParty.Name.Value"},
                New XmlItemProperty With {.Specification = ZUGFeRDInterface.ZUGFERD_SPEC_2x, .TableName = "POSITION", .TableColumn = "POSITION_NAME",
                    .XMLPath = "SupplyChainTradeTransaction.IncludedSupplyChainTradeLineItem.SpecifiedTradeProduct.Name.Value", .IsGrouped = True, .GroupScope = "POSITIONS"}
            }, oResult.Specification)

            Dim oValues = oInterface.PropertyValues.CheckPropertyValues(oResult.SchemaObject, oPropertyMap, oFile.Name)
            For Each oValue In oValues.ValidProperties
                ' A GroupCounter above zero is printed in parentheses, for example
                ' POSITION.POSITION_NAME(2), while a counter of 0 prints the bare column name.
                Console.WriteLine($"{oValue.TableName}.{oValue.TableColumn}{If(oValue.GroupCounter > 0, $"({oValue.GroupCounter})", "")} = {oValue.Value}")
            Next
            For Each oMissing In oValues.MissingProperties
                Console.WriteLine($"missing: {oMissing}")
            Next
            Return 0
        Catch ex As Exceptions.ValidationException
            Console.WriteLine($"Error {ex.ErrorCode}: {ex.Message}")
            For Each oError In ex.ValidationErrors
                Console.WriteLine($"  {oError.ElementName} [{oError.ElementValue}]: {oError.ErrorMessage}")
            Next
            Return 1
        Catch ex As Exceptions.ZUGFeRDExecption
            Console.WriteLine($"Error {ex.ErrorCode}: {ex.Message} {ex.FileName}")
            Return 1
        End Try
    End Function
End Module

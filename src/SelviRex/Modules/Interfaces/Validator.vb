Imports SelviRex.Modules.Interfaces.ZUGFeRD
Imports System.Globalization
Imports SelviRex.Modules.Logging

Namespace Global.SelviRex.Modules.Interfaces
    ''' <summary>
    ''' Checks the values of a loaded e-invoice that deserialization later parses: dates of format
    ''' 102 and decimal numbers.
    ''' </summary>
    Public Class Validator
        Private ReadOnly _logger As Logger

        ''' <summary>
        ''' Elements whose local name ends in one of these hold a decimal number.
        ''' </summary>
        Private ReadOnly _decimalSuffixes As String() = {"Amount", "Quantity", "Percent", "Rate"}

        Public Sub New(LogConfig As LogConfig)
            _logger = LogConfig.GetLogger()
        End Sub

        ''' <summary>
        ''' Adds a ZugferdValidationError to the result for each bad element and returns the result.
        ''' </summary>
        Public Function ValidateZUGFeRDDocument(pResult As ZUGFeRDInterface.ZugferdResult) As ZUGFeRDInterface.ZugferdResult
            ' Only leaf elements, those without child elements, are checked. Each bad leaf adds
            ' one error and nothing is thrown here, so the caller decides what to do with the
            ' list.
            For Each oElement In pResult.XElementObject.DescendantsAndSelf().Where(Function(e) Not e.HasElements)
                Dim oName = oElement.Name.LocalName
                ' The trimmed text is what gets parsed, while AddError reports the untrimmed
                ' value.
                Dim oValue = oElement.Value.Trim()

                ' CStr of a missing attribute gives Nothing, so a DateTimeString without format
                ' 102 is never checked. With format 102, an eight-digit value whose month is 13
                ' fails.
                If oName = "DateTimeString" AndAlso CStr(oElement.Attribute("format")) = "102" Then
                    If Not DateTime.TryParseExact(oValue, "yyyyMMdd", CultureInfo.InvariantCulture, DateTimeStyles.None, Nothing) Then
                        AddError(pResult, oElement, "is not a valid date of the form yyyyMMdd", "ist kein gültiges Datum der Form JJJJMMTT")
                    End If
                ElseIf _decimalSuffixes.Any(Function(s) oName.EndsWith(s, StringComparison.Ordinal)) Then
                    ' Only a leading sign and a decimal point are allowed: -12.50 passes, while
                    ' 1,234.50, 1e3 and an empty value each fail.
                    If Not Decimal.TryParse(oValue, NumberStyles.AllowLeadingSign Or NumberStyles.AllowDecimalPoint, CultureInfo.InvariantCulture, Nothing) Then
                        AddError(pResult, oElement, "is not a decimal number with a point", "ist keine Dezimalzahl mit Punkt")
                    End If
                End If
            Next

            ' The same object comes back, now with any new errors added to its list.
            Return pResult
        End Function

        Private Sub AddError(pResult As ZUGFeRDInterface.ZugferdResult, pElement As XElement, pMessage As String, pMessageDE As String)
            Dim oName = pElement.Name.LocalName
            _logger.Warn("Element [{0}] with value [{1}] {2}", oName, pElement.Value, pMessage)
            pResult.ValidationErrors.Add(New ZUGFeRDInterface.ZugferdValidationError With {
                .ElementName = oName,
                .ElementValue = pElement.Value,
                .ErrorMessage = $"The value [{pElement.Value}] of [{oName}] {pMessage}.",
                .ErrorMessageDE = $"Der Wert [{pElement.Value}] von [{oName}] {pMessageDE}."
            })
        End Sub
    End Class
End Namespace

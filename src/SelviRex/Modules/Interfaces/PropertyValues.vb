' Reads invoice values from an object graph by reflection and sorts them into values that were
' found and required values that are missing. The input is a map from dot-separated property paths
' to XmlItemProperty descriptions. CheckPropertyValues splits that map into ungrouped entries,
' which yield at most one value each, and grouped entries. Grouped entries are read column by
' column and then emitted row by row, with a running counter shared across groups. Each path is
' resolved by GetPropValue, which walks it segment by segment, expands unindexed arrays into
' per-element results and formats dates and decimals; GetFinalPropValue then flattens those
' results into one string per element.
Imports SelviRex.Modules.Interfaces.ZUGFeRD
Imports SelviRex.Modules.Logging
Imports System.Text.RegularExpressions

Namespace Global.SelviRex.Modules.Interfaces

    Public Class PropertyValues

        Private _logger As Logger
        Private _logConfig As LogConfig

        ''' <summary>
        ''' Matches a numeric index in parentheses within a path segment, e.g. "(2)" in
        ''' "INVOICE_ITEMS(2)"; group 1 captures the digits.
        ''' </summary>
        Private _indexPattern = "\((\d+)\)"
        Private _indexRegex As New Regex(_indexPattern)

        ''' <summary>
        ''' The logger is taken once from the given configuration, and every method here logs
        ''' through it.
        ''' </summary>
        Public Sub New(LogConfig As LogConfig)
            _logConfig = LogConfig
            _logger = LogConfig.GetLogger
        End Sub

        ''' <summary>
        ''' Returned by CheckPropertyValues; both lists start empty, so callers can read Count
        ''' without checking for Nothing.
        ''' </summary>
        Public Class CheckPropertyValuesResult
            Public MissingProperties As List(Of MissingProperty)
            Public ValidProperties As List(Of ValidProperty)
            Public Sub New()
                MissingProperties = New List(Of MissingProperty)
                ValidProperties = New List(Of ValidProperty)
            End Sub
        End Class

        Public Class ValidProperty
            Public MessageId As String
            Public TableName As String
            Public TableColumn As String
            Public IsRequired As Boolean
            ''' <summary>
            ''' Stays -1 for values from ungrouped properties; grouped rows get a 1-based counter
            ''' that continues across groups.
            ''' </summary>
            Public GroupCounter As Integer = -1
            Public EN16931_ID As String
            Public Description As String
            Public Value As String
            Public XMLPath As String
            ''' <summary>
            ''' Compared against Item_Types.ListType to decide whether the text "Item" is stripped
            ''' from the value.
            ''' </summary>
            Public ItemType As Integer = 0
        End Class

        Public Class MissingProperty
            Public EN16931_ID As String
            Public Description As String
            Public XMLPath As String

            ''' <summary>
            ''' Returning the path lets a missing property be shown directly by its XML path when it
            ''' is converted to text.
            ''' </summary>
            Public Overrides Function ToString() As String
                Return XMLPath
            End Function

        End Class

        ''' <summary>
        ''' Groups are processed before ungrouped properties, so grouped entries come first in both
        ''' result lists. A failure while reading a single path is logged and treated as no value,
        ''' so one bad map entry does not abort the whole check.
        ''' </summary>
        Public Function CheckPropertyValues(pDocument As Object, PropertyMap As Dictionary(Of String, XmlItemProperty), MessageId As String) As CheckPropertyValuesResult

            Dim PropertiesWithXMLPathWithoutGroup = (From Item In PropertyMap
                                                     Where Item.Value.IsGrouped = False).ToDictionary(Function(Item) Item.Key, Function(Item) Item.Value)

            _logger.Debug("Found {0} ungrouped properties.", PropertiesWithXMLPathWithoutGroup.Count)

            ' The lookup is keyed by GroupScope; each entry keeps its map key, which is the path
            ' passed to GetPropValue.
            Dim PropertiesWithGroup = (From Item In PropertyMap
                                       Where Item.Value.IsGrouped = True).ToLookup(Function(Item) Item.Value.GroupScope, Function(Item) Item)

            _logger.Debug($"Found [{PropertyMap.Count - PropertiesWithXMLPathWithoutGroup.Count}] " &
                          $"properties grouped in [{PropertiesWithGroup.Count}] group(s)")

            ' Holds the sum of the row counts of the groups processed so far and offsets the row
            ' numbers of the next group.
            Dim ItemCounter As Integer = 0
            Dim GroupItemsCounter As New List(Of String)
            Dim Result = New CheckPropertyValuesResult

            For Each Group In PropertiesWithGroup

                Dim GroupName As String = Group.Key

                Dim GroupItems As New Dictionary(Of XmlItemProperty, List(Of Object))()
                Dim xGroupCount As Integer = 0

                _logger.Debug($"Fetching Property values for group [{GroupName}].")

                For Each GroupItem In Group
                    _logger.Debug($"Fetching value for itemSpecification [{GroupItem.Value.TableColumn}].")
                    Dim oPropertyValue As List(Of Object)
                    Try
                        oPropertyValue = GetPropValue(pDocument, GroupItem.Key)
                    Catch ex As Exception
                        _logger.Warn($"{MessageId} - Unknown error occurred while fetching property/TColumn [{0}] in group [{1}]:", GroupItem.Value.TableColumn, GroupName)
                        _logger.Error(ex)
                        oPropertyValue = New List(Of Object)()
                    End Try

                    ' The row count comes from the first item in the group that returns any
                    ' values. GetFinalPropValue keeps one entry per element, so rows stay aligned.
                    If xGroupCount = 0 Then xGroupCount = oPropertyValue.Count

                    ' Each raw entry, which may be a nested list from an array expansion, becomes
                    ' one string, so index i points at the same element in every column.
                    oPropertyValue = GetFinalPropValue(oPropertyValue)

                    GroupItems.Add(GroupItem.Value, oPropertyValue)
                Next

                ' Rows run up to the count taken from one column. A column with fewer values
                ' yields Nothing for the extra rows through ElementAtOrDefault, and values beyond
                ' the count are ignored.
                For i As Integer = 0 To xGroupCount - 1
                    _logger.Debug("Processing row {0}", i)
                    For Each GroupItem In GroupItems

                        Dim oItemTableName = GroupItem.Key.TableName
                        Dim oItemColumnName As String = GroupItem.Key.TableColumn
                        Dim oIsRequired As Boolean = GroupItem.Key.IsRequired
                        Dim oDescription As String = GroupItem.Key.Description
                        Dim oXMLPath As String = GroupItem.Key.XMLPath
                        Dim oItemType As Integer = GroupItem.Key.ItemType
                        Dim oEN16931_ID As String = GroupItem.Key.EN16931_ID

                        ' Example: if an earlier group had 3 rows, ItemCounter is 3, so row 0 of
                        ' this group gets counter 4.
                        Dim oItemCounter As Integer = i + ItemCounter + 1

                        Dim oPropertyValue As Object = GroupItem.Value.ElementAtOrDefault(i)

                        _logger.Debug("Processing itemColumn *TableColumn* [{0}].", oItemColumnName)

                        If oItemColumnName = "INVOICE_SELLER_EMAIL" Then
                            Console.WriteLine("INVOICE_SELLER_EMAIL")
                        ElseIf oItemColumnName = "INVOICE_POSITION_ARTICLE" Then
                            Console.WriteLine("INVOICE_POSITION_ARTICLE")
                        End If

                        ' Unlike ungrouped properties, an empty grouped value is still emitted as
                        ' a ValidProperty with an empty string, so every row keeps all its
                        ' columns; required ones are also listed as missing.
                        If IsNothing(oPropertyValue) OrElse String.IsNullOrEmpty(oPropertyValue) Then
                            If GroupItem.Key.IsRequired Then
                                _logger.Warn($"{MessageId} - oPropertyValue for column [{oItemColumnName}] is empty or not found but is required. Continuing with Empty String.")
                                Dim CheckPropertyValuesResultMissingProperty = New MissingProperty
                                CheckPropertyValuesResultMissingProperty.EN16931_ID = oEN16931_ID
                                CheckPropertyValuesResultMissingProperty.Description = oDescription
                                CheckPropertyValuesResultMissingProperty.XMLPath = oXMLPath
                                Result.MissingProperties.Add(CheckPropertyValuesResultMissingProperty)
                            Else
                                _logger.Debug($"{MessageId} - oPropertyValue for column [{oItemColumnName}] is empty or not found. Continuing with Empty String.")
                            End If
                            oPropertyValue = String.Empty
                        End If

                        If oPropertyValue IsNot Nothing Then
                            Dim oPropertyAsString As String = oPropertyValue.ToString
                            If oPropertyAsString.Length > 50 Then
                                _logger.Debug("Item [{0}] has value '{1}...'", oItemColumnName, oPropertyAsString.Substring(0, 50))
                            Else
                                _logger.Debug("Item [{0}] has value '{1}'", oItemColumnName, oPropertyValue)
                            End If
                        End If

                        ' Removes every occurrence of "Item" from the text, e.g. "Item380" becomes
                        ' "380".
                        If oItemColumnName = "INVOICE_CURRENCY" Or oItemType = Item_Types.ListType Then
                            Dim str As String = oPropertyValue.ToString
                            If str.Contains("Item") Then str = str.Replace("Item", "")
                            oPropertyValue = str
                        End If

                        Dim oValidProperty = New ValidProperty
                        oValidProperty.MessageId = MessageId
                        oValidProperty.Description = oDescription
                        oValidProperty.Value = oPropertyValue
                        oValidProperty.GroupCounter = oItemCounter
                        oValidProperty.TableName = oItemTableName
                        oValidProperty.TableColumn = oItemColumnName
                        oValidProperty.IsRequired = oIsRequired
                        oValidProperty.XMLPath = oXMLPath
                        oValidProperty.ItemType = oItemType
                        oValidProperty.EN16931_ID = oEN16931_ID

                        Result.ValidProperties.Add(oValidProperty)
                    Next
                Next

                ' Advances the shared counter, so the next group's row numbers start after this
                ' group's last row.
                ItemCounter += xGroupCount

            Next

            ' Ungrouped properties use only the first value found. An empty or missing value is
            ' never added to ValidProperties; if it is required, it is listed as missing.
            For Each PropertyWithXMLPath In PropertiesWithXMLPathWithoutGroup

                Dim oPropertyValue As List(Of Object)
                Dim oItemColumnName As String = PropertyWithXMLPath.Value.TableColumn
                Dim oDescription As String = PropertyWithXMLPath.Value.Description
                Dim oXMLPath As String = PropertyWithXMLPath.Value.XMLPath

                Dim oValueString As Object = Nothing

                Dim oItemTableName = PropertyWithXMLPath.Value.TableName
                Dim oIsRequired As Boolean = PropertyWithXMLPath.Value.IsRequired
                Dim oItemType As Integer = PropertyWithXMLPath.Value.ItemType
                Dim oEN16931_ID As String = PropertyWithXMLPath.Value.EN16931_ID

                Try
                    oPropertyValue = GetPropValue(pDocument, PropertyWithXMLPath.Key)
                Catch ex As Exception
                    _logger.Warn("{2} - Unknown error occurred while fetching specification [{0}] in group [{1}]:", oItemColumnName, PropertyWithXMLPath.Value.GroupScope, MessageId)
                    _logger.Warn("ERROR-MESSAGE [{0}]", ex.Message)
                    _logger.Error(ex)
                    oPropertyValue = New List(Of Object)()
                End Try

                Try
                    If IsNothing(oPropertyValue) Then
                        oValueString = Nothing
                    ElseIf TypeOf oPropertyValue Is List(Of Object) Then
                        Select Case oPropertyValue.Count
                            Case 0
                                oValueString = Nothing
                            Case Else
                                oValueString = oPropertyValue.Item(0)
                                ' A nested list means the path passed through an unindexed array
                                ' and produced one result per element, which cannot be reduced to
                                ' a single value here.
                                If TypeOf oValueString Is List(Of Object) Then
                                    _logger.Warn("Item with specification [{0}] may be configured incorrectly", oItemColumnName)
                                    oValueString = Nothing
                                End If
                        End Select
                    End If
                Catch ex As Exception
                    _logger.Warn("Unknown error occurred while processing specification [{0}]:", oItemColumnName)
                    _logger.Error(ex)
                    oValueString = Nothing
                End Try

                ' String.IsNullOrEmpty is given an Object here and relies on late-bound conversion
                ' to String.
                If IsNothing(oValueString) OrElse String.IsNullOrEmpty(oValueString) Then
                    If PropertyWithXMLPath.Value.IsRequired Then
                        _logger.Warn("Specification [{0}] is empty, but marked as required! Skipping.", oItemColumnName)
                        Dim CheckPropertyValuesResultMissingProperty = New MissingProperty
                        CheckPropertyValuesResultMissingProperty.Description = oDescription
                        CheckPropertyValuesResultMissingProperty.XMLPath = oXMLPath
                        Result.MissingProperties.Add(CheckPropertyValuesResultMissingProperty)
                    Else
                        _logger.Debug("oPropertyValue for specification [{0}] is empty or not found. Skipping.", oItemColumnName)
                    End If
                Else

                    If oItemColumnName = "INVOICE_CURRENCY" Or oItemType = Item_Types.ListType Then
                        Dim str As String = oValueString.ToString
                        If str.Contains("Item") Then str = str.Replace("Item", "")
                        oValueString = str
                    End If

                    Dim oValidProperty = New ValidProperty
                    oValidProperty.MessageId = MessageId
                    oValidProperty.Description = oDescription
                    oValidProperty.Value = oValueString
                    oValidProperty.TableName = oItemTableName
                    oValidProperty.TableColumn = oItemColumnName
                    oValidProperty.IsRequired = oIsRequired
                    oValidProperty.XMLPath = oXMLPath
                    oValidProperty.ItemType = oItemType
                    oValidProperty.EN16931_ID = oEN16931_ID


                    Result.ValidProperties.Add(oValidProperty)

                End If

            Next

            Return Result

        End Function

        ''' <summary>
        ''' Recursive function to get the value of a property from an object
        ''' Supports:
        '''     - Numerical indexing of collections
        '''     - Access to subproperties on collections with a explicit index, e.g. ("INVOICE_ITEMS(0).INVOICE_ITEM_ARTICLE.0.Value")
        '''     - Access to subproperties on collections without a explicit index: e.g. ("INVOICE_ITEMS.INVOICE_ITEM_ARTICLE.0.Value")
        ''' </summary>
        ''' <param name="Obj">The object to be processed (could be a regular object, a collection or an array)</param>
        ''' <param name="PropertyName">The dot-separated path to the property or subproperty to be discovered</param>
        ''' <returns>A list containing the specified value(s). Will be empty if no value could be determined.</returns>
        Public Function GetPropValue(Obj As Object, PropertyName As String) As List(Of Object)

            ' Splits on every dot; index markers stay attached to their segment until the loop
            ' parses them.
            Dim arrPropName() As String = PropertyName.Split("."c)

            If IsNothing(Obj) Then
                _logger.Debug("`Obj` is Nothing. Exiting.")
                Return New List(Of Object)()
            End If

            ' Ends recursion and returns the value of the property
            If arrPropName.Length = 1 Then
                ' A one-segment path is looked up as it stands, without stripping an index. The
                ' value is wrapped even when it is Nothing, so callers get one entry rather than
                ' an empty list.
                Dim oProp As Reflection.PropertyInfo = Obj.GetType().GetProperty(PropertyName)
                If IsNothing(oProp) Then
                    _logger.Debug("Property [{0}] does not exist(1).", PropertyName)
                    Return New List(Of Object)()
                End If
                Dim oResultObj As Object = oProp.GetValue(Obj, Nothing)
                Dim oResultList As New List(Of Object)
                oResultList.Add(oResultObj)
                Return oResultList
            End If

            ' Obj is replaced by each segment's value, so the loop descends one level per segment.
            ' A Nothing value at any step returns an empty list rather than a list holding
            ' Nothing.
            For Each Item In arrPropName

                Dim oType As Type = Obj.GetType
                Dim oPropName As String = Item
                Dim oPropIndex As Integer = 0
                Dim oHasIndex As Boolean = HasIndex(oPropName)

                ' If we encounter an indexer, take note of it
                If oHasIndex Then
                    oPropName = StripIndex(Item)
                    oPropIndex = GetIndex(Item)
                End If

                Dim oProp As Reflection.PropertyInfo = oType.GetProperty(oPropName)

                ' If the property doesn't exist, return an empty list.
                If IsNothing(oProp) OrElse IsNothing(oProp.GetValue(Obj, Nothing)) Then
                    _logger.Debug("Property [{0}] does not exist(2).", oPropName)
                    Return New List(Of Object)()
                End If

                ' Get the value of the next element we need to process
                Obj = oProp.GetValue(Obj, Nothing)

                ' If we had indexer, get the value of the item at the index
                If oHasIndex Then
                    ' Late-bound default-member access, so this works for arrays and for
                    ' collections with an indexer. An index beyond the collection throws, and both
                    ' calls in CheckPropertyValues catch and log that.
                    Obj = Obj(oPropIndex)
                End If

                ' If we have a collection, but the current item has no assigned index,
                ' call ourself recursively for each item in the collection and add them to the result.
                ' This only happens, if the current iteration's Item name is not "Value"
                If IsArray(Obj) And oHasIndex = False And Item <> "Value" Then

                    Dim oStrLength As String = Item
                    ' The rest of the path after this segment is found by splitting the full path
                    ' on "segment.". For example, "A.B.C" with A an array splits into "" and
                    ' "B.C", and each element is then resolved with "B.C".
                    Dim oExtendedPropName() As String = PropertyName.Split(New String() {$"{oStrLength}."}, StringSplitOptions.None)
                    Dim oResultsAccumulated As New List(Of Object)
                    ' If the segment is the last one, nothing follows its dot, the split yields
                    ' one part and an empty list is returned.
                    If oExtendedPropName.Length = 1 Then
                        Return oResultsAccumulated
                    End If

                    For Each FoundItem In CType(Obj, IEnumerable)
                        Dim oTempResult As List(Of Object) = GetPropValue(FoundItem, oExtendedPropName(1))
                        If Not IsNothing(oTempResult) Then
                            ' Each element's result list is added as a single entry, so the return
                            ' value is a list of lists that DoGetFinalPropValue later reduces.
                            oResultsAccumulated.Add(oTempResult)
                        End If
                    Next

                    Return oResultsAccumulated
                End If

                ' If any date fields are encountered; parse the date and format it properly
                If Item = "Value" AndAlso Obj IsNot Nothing Then
                    ' The check uses the declared type of the property read for the "Value"
                    ' segment, not the runtime type of Obj.
                    Dim oFullName As String = oProp.PropertyType.FullName
                    If oFullName.Equals("System.DateTime", StringComparison.OrdinalIgnoreCase) Then
                        Dim str As String = Convert.ToString(Obj)
                        If IsDate(str) = True Then
                            ' A clone of the invariant date format with ShortDatePattern yyyyMMdd
                            ' and no separator makes the "d" format produce an eight-digit
                            ' year-month-day string on any machine culture.
                            Dim dateinfo As Globalization.DateTimeFormatInfo = Globalization.CultureInfo.CreateSpecificCulture(Globalization.CultureInfo.InvariantCulture.Name).DateTimeFormat.Clone()
                            dateinfo.DateSeparator = ""
                            dateinfo.ShortDatePattern = "yyyyMMdd"
                            Dim str2 As String = CType(str, DateTime).ToString("d", dateinfo)
                            Dim oTemp As New List(Of Object)
                            oTemp.Add(str2)
                            ' Returning here ends the walk, so any segments after "Value" are not
                            ' processed.
                            Return oTemp
                        End If
                    ElseIf oFullName.Equals("System.Decimal", StringComparison.OrdinalIgnoreCase) Then
                        If IsNumeric(Obj) Then
                            ' Invariant formatting uses a dot as decimal separator and no
                            ' grouping, e.g. 1234.5 gives "1234.5"; this return also ends the
                            ' walk.
                            Dim str2 As String = CType(Obj, Decimal).ToString(System.Globalization.CultureInfo.InvariantCulture)
                            Dim oTemp As New List(Of Object)
                            oTemp.Add(str2)
                            Return oTemp
                        End If
                    End If
                End If

            Next

            ' Reached when no array expansion or formatting applied; the last segment's value is
            ' returned as the single entry.
            Dim oReturnVal As New List(Of Object)
            oReturnVal.Add(Obj)
            Return oReturnVal

        End Function

        ''' <summary>
        ''' Returns the FinalValue of a given List
        ''' </summary>
        Function GetFinalPropValue(List As List(Of Object)) As List(Of Object)
            ' Produces one output per input entry, so the list length and element order are
            ' preserved for row alignment.
            Dim oResult As New List(Of Object)
            For Each Entry In List
                oResult.Add(DoGetFinalPropValue(Entry))
            Next
            Return oResult
        End Function

        ''' <summary>
        ''' Reduces a value from GetPropValue to one string. Lists collapse recursively to their
        ''' first entry, an empty list gives Nothing, a lone array becomes Base64, Nothing becomes
        ''' an empty string, and anything else is formatted with the invariant culture.
        ''' </summary>
        Private Function DoGetFinalPropValue(Value As Object) As String

            If TypeOf Value Is List(Of Object) Then
                Dim objList = DirectCast(Value, List(Of Object))

                Select Case objList.Count
                    Case 0
                        Return Nothing
                    Case 1
                        Dim singleValue = objList.FirstOrDefault
                        ' A single array value, such as a byte array, is returned as Base64 text
                        ' rather than being converted element by element.
                        If singleValue IsNot Nothing AndAlso IsArray(singleValue) Then
                            Return Convert.ToBase64String(singleValue)
                        End If

                        Return DoGetFinalPropValue(objList.First)
                    Case Else
                        ' Only the first entry is kept; further values, e.g. from an expanded
                        ' array, are dropped.
                        Return DoGetFinalPropValue(objList.First)
                End Select
            Else
                If IsNothing(Value) Then
                    Return String.Empty
                End If
                Return Convert.ToString(Value, Globalization.CultureInfo.InvariantCulture)
            End If
        End Function

        ''' <summary>
        ''' Returns the number in the first "(n)" of the segment, e.g. 2 for "INVOICE_ITEMS(2)", or
        ''' 0 when there is none.
        ''' </summary>
        Private Function GetIndex(Prop As String) As Integer
            If Regex.IsMatch(Prop, _indexPattern) Then
                Dim oMatch = _indexRegex.Match(Prop)
                Dim oGroup = oMatch.Groups(1)
                Dim oString = oGroup.Value
                Return Integer.Parse(oString)
            Else
                Return 0
            End If
        End Function

        ''' <summary>
        ''' Removes every "(n)" occurrence, so "INVOICE_ITEMS(2)" becomes "INVOICE_ITEMS".
        ''' </summary>
        Private Function StripIndex(Prop As String) As String
            Return Regex.Replace(Prop, _indexPattern, "")
        End Function

        Private Function HasIndex(Prop As String) As Boolean
            Return Regex.IsMatch(Prop, _indexPattern)
        End Function

    End Class

End Namespace

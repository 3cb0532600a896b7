' Stand-in for the Magento 2 shop's SOAP services (part of the shop stand-in, see Program.vb).
' The data file keeps each entity in the XML shape of its SOAP answer.
Imports System.Globalization
Imports System.Net
Imports System.Xml.Linq

Module Magento2Soap

    ''' <summary>
    ''' The answer to one call: the bearer token is checked, then the operation named by the
    ''' request element runs on the data.
    ''' </summary>
    Public Function Answer(ByVal request As HttpListenerRequest, ByVal env As XNamespace, ByVal call_ As XElement) As XDocument
        If request.Headers("Authorization") <> "Bearer " & Data.Root.Element("bearer").Value Then
            Throw New ShopFault("The consumer isn't authorized to access the resource.")
        End If
        Dim operation = call_.Name.LocalName.Substring(0, call_.Name.LocalName.Length - "Request".Length)
        Dim result As XElement
        Select Case operation
            Case "salesOrderRepositoryV1GetList"
                result = SearchResult(Data.Root.Element("orders"), call_.Element("searchCriteria"))
            Case "salesOrderRepositoryV1Get"
                result = New XElement("result", Entity("orders", "entityId", call_.Element("id").Value).Nodes())
            Case "storeStoreRepositoryV1GetList"
                result = New XElement("result", Data.Root.Element("stores").Elements())
            Case "directoryCountryInformationAcquirerV1GetCountriesInfo"
                result = New XElement("result", Data.Root.Element("countries").Elements())
            Case Else
                Throw New ShopFault("Operation " & operation & " is not served.")
        End Select
        ' Like the shop, the answer names the service as it was called, store view included.
        Dim service = "https://" & request.Url.Authority & request.Url.AbsolutePath & "?services=" & request.QueryString("services")
        Return New XDocument(New XElement(env + "Envelope",
            New XAttribute(XNamespace.Xmlns + "env", env.NamespaceName),
            New XElement(env + "Body", New XElement(call_.Name.Namespace + (operation & "Response"), New XAttribute(XNamespace.Xmlns + "ns1", service), result))))
    End Function

    ''' <summary>
    ''' The entity of a list in the data file whose key element holds the value; a fault when none.
    ''' </summary>
    Public Function Entity(ByVal list As String, ByVal key As String, ByVal value As String) As XElement
        Dim found = Data.Root.Element(list).Elements().FirstOrDefault(Function(x) x.Element(key)?.Value = value)
        If found Is Nothing Then Throw New ShopFault("The entity that was requested doesn't exist. Verify the entity and try again.")
        Return found
    End Function

    ''' <summary>
    ''' The entities that pass every filter group (the filters of one group are ORed), paged only
    ''' when the criteria send a page size.
    ''' </summary>
    Private Function SearchResult(ByVal list As XElement, ByVal criteria As XElement) As XElement
        Dim groups = criteria.Element("filterGroups")?.Elements()
        Dim found = list.Elements().Where(
            Function(entity) groups Is Nothing OrElse groups.All(
                Function(group) group.Element("filters").Elements().Any(
                    Function(filter) Matches(entity, ElementName(filter.Element("field").Value), filter.Element("value").Value,
                                             If(filter.Element("conditionType")?.Value, "eq"))))).ToList()
        Dim page = found
        If criteria.Element("pageSize") IsNot Nothing Then
            Dim size = CInt(criteria.Element("pageSize").Value)
            Dim current = Math.Max(1, If(criteria.Element("currentPage") Is Nothing, 1, CInt(criteria.Element("currentPage").Value)))
            page = found.Skip((current - 1) * size).Take(size).ToList()
        End If
        Return New XElement("result", New XElement("items", page), New XElement(criteria), New XElement("totalCount", found.Count))
    End Function

    ''' <summary>
    ''' A filter field such as created_at names the element createdAt.
    ''' </summary>
    Private Function ElementName(ByVal field As String) As String
        Dim parts = field.Split("_"c)
        Return parts(0) & String.Concat(parts.Skip(1).Select(Function(p) Char.ToUpper(p(0)) & p.Substring(1)))
    End Function

    ''' <summary>
    ''' Compares the entity's value with the wanted one: as numbers when both are numbers, else as
    ''' text (dates in the shop's format sort as text).
    ''' </summary>
    Public Function Matches(ByVal entity As XElement, ByVal key As String, ByVal wanted As String, ByVal condition As String) As Boolean
        Dim actual = entity.Element(key)?.Value
        If actual Is Nothing Then Return False
        Dim x, y As Decimal
        Dim order As Integer
        If Decimal.TryParse(actual, NumberStyles.Number, CultureInfo.InvariantCulture, x) AndAlso
           Decimal.TryParse(wanted, NumberStyles.Number, CultureInfo.InvariantCulture, y) Then
            order = x.CompareTo(y)
        Else
            order = String.CompareOrdinal(actual, wanted)
        End If
        Select Case condition
            Case "eq" : Return order = 0
            Case "gteq" : Return order >= 0
            Case "lteq" : Return order <= 0
        End Select
        Throw New ShopFault("Condition " & condition & " is not served.")
    End Function

End Module

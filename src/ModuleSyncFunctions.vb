Imports System.Globalization
Imports System.Text.RegularExpressions
Imports IntraSell_DLL

''' <summary>
''' Helpers of the order import.
''' </summary>
Module ModuleSyncFunctions

    ''' <summary>
    ''' The shop's amounts come as text in invariant format, such as "12.5000"; Nothing, NULL and
    ''' empty text count as 0.
    ''' </summary>
    Public Function toDecimal(ByVal value As Object) As Decimal
        If FunctionsDB.IsNull(value) OrElse value.Equals("") Then Return 0
        If TypeOf value Is String Then Return Decimal.Parse(CStr(value), NumberStyles.Float, CultureInfo.InvariantCulture)
        Return CDec(value)
    End Function

    ''' <summary>
    ''' The options of the shop's serialized product_options as "label: value" pairs, for example
    ''' "Farbe: rot, Größe: L".
    ''' </summary>
    Public Function parseOptions(ByVal options As String) As String
        Dim pairs = Regex.Matches(options, "s:\d+:""label"";s:\d+:""([^""]*)"";s:\d+:""value"";s:\d+:""([^""]*)""")
        Return String.Join(", ", pairs.Cast(Of Match)().Select(Function(m) m.Groups(1).Value & ": " & m.Groups(2).Value))
    End Function

    ''' <summary>
    ''' The ERP name stored for a shop code, such as a payment method; Nothing when none is stored.
    ''' </summary>
    Public Function getMappingIS(ByVal code As String) As String
        Dim mapping = New ClassSettings().Read("Magento2Sync.Mapping." & code)
        If mapping = "" Then Return Nothing
        Return mapping
    End Function

    ''' <summary>
    ''' The ERP Mandant stored for a shop's store name, else the configured MandantNr.
    ''' </summary>
    Public Function getIntraSellMandantForStoreName(ByVal storeName As String) As Integer
        Dim mandant = New ClassSettings().Read("Magento2Sync.Mandant." & storeName)
        If mandant = "" Then Return My.Settings.MandantNr
        Return CInt(mandant)
    End Function

End Module

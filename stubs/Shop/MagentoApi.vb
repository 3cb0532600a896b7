' Stand-in for the shop's older SOAP API (part of the shop stand-in, see Program.vb).
Imports System.Xml.Linq

Module MagentoApi

    Public Function Answer(ByVal env As XNamespace, ByVal call_ As XElement) As XDocument
        Throw New ShopFault("The older API is not served yet.")
    End Function

End Module

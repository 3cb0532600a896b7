''' <summary>
''' Contract for order importers, exposing a date-windowed ImportNewOrders.
''' </summary>
Interface OrderSyncInterface

    Sub ImportNewOrders(Optional ByVal since As Date = Nothing, Optional ByVal until As Date = Nothing)

End Interface

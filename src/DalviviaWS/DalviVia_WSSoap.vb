' Declares the client side of a SOAP order service as a WCF service contract. Each remote
' operation appears twice: once as a blocking method, and once as a Task-returning Async twin with
' the same Action, so both map to one wire operation. At run time WCF, through a ChannelFactory or
' a ClientBase proxy, supplies the implementation and turns each call into a SOAP message for the
' configured endpoint. Every operation takes index as its first argument. Later V1, V2 and V3
' operations are separate wire operations that extend earlier ones with t_zone, isElrodex, a
' String store ID or a delivery fee, so the server must expose each Action a caller uses.
Namespace DalviviaWS
    
    ''' <summary>
    ''' GeneratedCodeAttribute marks this contract as tool-produced, so hand edits are lost if it is
    ''' regenerated from the service description. ConfigurationName must equal the contract
    ''' attribute of the client endpoint in the application configuration, or the channel cannot be
    ''' built. Namespace sets the XML namespace of every request element, so it must match the
    ''' server's, or the server will not recognise the messages.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="https://orders.example/OrdersWS/DalviVia/", ConfigurationName:="DalviviaWS.DalviVia_WSSoap")>  _
    Public Interface DalviVia_WSSoap
        
        ''' <summary>
        ''' The Action URI is what the server dispatches on; it is the contract namespace plus the
        ''' operation name. ReplyAction "*" accepts a reply carrying any action header.
        ''' XmlSerializerFormat sends the parameters and the bump array through XmlSerializer, and
        ''' SupportFaults makes SOAP fault details deserialize with it as well.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/getBumpV1", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getBumpV1(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_zone As String) As bump()
        
        ''' <summary>
        ''' Its Action is identical to getBumpV1's, so WCF merges the pair into one operation
        ''' description and sends the same request; only the calling style differs, with the caller
        ''' awaiting the Task instead of blocking a thread.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/getBumpV1", ReplyAction:="*")>  _
        Function getBumpV1Async(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_zone As String) As System.Threading.Tasks.Task(Of bump())
        
        ''' <summary>
        ''' Unlike getBumpV1, getBumpV2 and getBumpV3, this one takes no zone. All four return bump
        ''' arrays but have distinct Actions, so moving a caller from one to another changes which
        ''' server operation runs, not just the arguments.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/getBump", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getBump(ByVal index As Integer, ByVal t_storeID As Integer) As bump()
        
        ''' <summary>
        ''' Async twin of getBump. A fault or transport error that the blocking form would throw
        ''' surfaces as a faulted Task instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/getBump", ReplyAction:="*")>  _
        Function getBumpAsync(ByVal index As Integer, ByVal t_storeID As Integer) As System.Threading.Tasks.Task(Of bump())
        
        ''' <summary>
        ''' t_orderID is an Integer array, so one request applies t_status to many orders of the
        ''' store. The Integer reply is whatever the server sends; nothing on this side gives it a
        ''' meaning.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doStoreStatusBulk", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function doStoreStatusBulk(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_orderID() As Integer, ByVal t_status As Integer) As Integer
        
        ''' <summary>
        ''' Same Action as doStoreStatusBulk, so the array is serialized exactly as in the blocking
        ''' call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doStoreStatusBulk", ReplyAction:="*")>  _
        Function doStoreStatusBulkAsync(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_orderID() As Integer, ByVal t_status As Integer) As System.Threading.Tasks.Task(Of Integer)
        
        ''' <summary>
        ''' Returns a single String. doStoreTillV1 adds t_zone, and doStoreTillV2 also changes
        ''' t_storeID to String, so a caller holding a textual store ID can use only V2.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doStoreTill", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function doStoreTill(ByVal index As Integer, ByVal t_storeID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doStoreTill", ReplyAction:="*")>  _
        Function doStoreTillAsync(ByVal index As Integer, ByVal t_storeID As Integer) As System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' Returns a bare Integer rather than order records. The V1 and V2 forms follow the same
        ''' steps as the till and chart operations: first t_zone is added, then t_storeID becomes a
        ''' String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doGetNewOrders", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function doGetNewOrders(ByVal index As Integer, ByVal t_storeID As Integer) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doGetNewOrders", ReplyAction:="*")>  _
        Function doGetNewOrdersAsync(ByVal index As Integer, ByVal t_storeID As Integer) As System.Threading.Tasks.Task(Of Integer)
        
        ''' <summary>
        ''' Returns an array of chartDTO. If the reply omits the array element, XmlSerializer leaves
        ''' the result as Nothing rather than an empty array, so callers should test for both.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doGetChart", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function doGetChart(ByVal index As Integer, ByVal t_storeID As Integer) As chartDTO()
        
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doGetChart", ReplyAction:="*")>  _
        Function doGetChartAsync(ByVal index As Integer, ByVal t_storeID As Integer) As System.Threading.Tasks.Task(Of chartDTO())
        
        ''' <summary>
        ''' Single-order counterpart of doStoreStatusBulk, with the same store, status and reply
        ''' types. Updating N orders here takes N round trips, against one for the bulk call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doStoreStatus", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function doStoreStatus(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_orderID As Integer, ByVal t_status As Integer) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doStoreStatus", ReplyAction:="*")>  _
        Function doStoreStatusAsync(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_orderID As Integer, ByVal t_status As Integer) As System.Threading.Tasks.Task(Of Integer)
        
        ''' <summary>
        ''' Returns one storeDetails object rather than an array, unlike the other store queries.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doStoreGet", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function doStoreGet(ByVal index As Integer, ByVal t_storeID As Integer) As storeDetails
        
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doStoreGet", ReplyAction:="*")>  _
        Function doStoreGetAsync(ByVal index As Integer, ByVal t_storeID As Integer) As System.Threading.Tasks.Task(Of storeDetails)
        
        ''' <summary>
        ''' With XmlSerializer the four settings are identified on the wire by element names taken
        ''' from the parameter names. Renaming a parameter here therefore changes the message even
        ''' if its position stays, and swapping two same-typed Integers compiles but sends values to
        ''' the wrong setting.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doStoreUpdate", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function doStoreUpdate(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_delivery As Integer, ByVal t_pickup As Integer, ByVal t_deliveryStatus As Integer, ByVal t_pickStatus As Integer) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doStoreUpdate", ReplyAction:="*")>  _
        Function doStoreUpdateAsync(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_delivery As Integer, ByVal t_pickup As Integer, ByVal t_deliveryStatus As Integer, ByVal t_pickStatus As Integer) As System.Threading.Tasks.Task(Of Integer)
        
        ''' <summary>
        ''' Store-scoped list query. It takes only index and t_storeID and returns one productsStore
        ''' per element.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/getStoreProducts", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getStoreProducts(ByVal index As Integer, ByVal t_storeID As Integer) As productsStore()
        
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/getStoreProducts", ReplyAction:="*")>  _
        Function getStoreProductsAsync(ByVal index As Integer, ByVal t_storeID As Integer) As System.Threading.Tasks.Task(Of productsStore())
        
        ''' <summary>
        ''' Companion to getStoreProducts with the same parameters, returning ingredientsStore
        ''' elements.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/getStoreIngredients", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getStoreIngredients(ByVal index As Integer, ByVal t_storeID As Integer) As ingredientsStore()
        
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/getStoreIngredients", ReplyAction:="*")>  _
        Function getStoreIngredientsAsync(ByVal index As Integer, ByVal t_storeID As Integer) As System.Threading.Tasks.Task(Of ingredientsStore())
        
        ''' <summary>
        ''' Names the ingredient by a String rather than a numeric ID, so the text must match what
        ''' the server holds. t_show is an Integer, not a Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doStoreUpdateIngredient", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function doStoreUpdateIngredient(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_ingredient As String, ByVal t_show As Integer) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doStoreUpdateIngredient", ReplyAction:="*")>  _
        Function doStoreUpdateIngredientAsync(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_ingredient As String, ByVal t_show As Integer) As System.Threading.Tasks.Task(Of Integer)
        
        ''' <summary>
        ''' t_phone travels as free text; no format is checked before the request is sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doStoreInvite", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function doStoreInvite(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_phone As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doStoreInvite", ReplyAction:="*")>  _
        Function doStoreInviteAsync(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_phone As String) As System.Threading.Tasks.Task(Of Integer)
        
        ''' <summary>
        ''' The only operation in this contract without a t_storeID; the product is picked by
        ''' t_productID alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doProductUpdate", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function doProductUpdate(ByVal index As Integer, ByVal t_productID As Integer, ByVal t_status As Integer) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doProductUpdate", ReplyAction:="*")>  _
        Function doProductUpdateAsync(ByVal index As Integer, ByVal t_productID As Integer, ByVal t_status As Integer) As System.Threading.Tasks.Task(Of Integer)
        
        ''' <summary>
        ''' Returns the store's customers as an array; the customer IDs it yields are what doPush
        ''' expects in t_customerID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doGetCustomers", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function doGetCustomers(ByVal index As Integer, ByVal t_storeID As Integer) As customers()
        
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doGetCustomers", ReplyAction:="*")>  _
        Function doGetCustomersAsync(ByVal index As Integer, ByVal t_storeID As Integer) As System.Threading.Tasks.Task(Of customers())
        
        ''' <summary>
        ''' Sends t_message to one customer of the store; the Integer reply is the server's result
        ''' code.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doPush", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function doPush(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_customerID As Integer, ByVal t_message As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doPush", ReplyAction:="*")>  _
        Function doPushAsync(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_customerID As Integer, ByVal t_message As String) As System.Threading.Tasks.Task(Of Integer)
        
        ''' <summary>
        ''' Returns a String array for the order rather than a single String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doPrintOrder", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function doPrintOrder(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_orderID As Integer) As String()
        
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doPrintOrder", ReplyAction:="*")>  _
        Function doPrintOrderAsync(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_orderID As Integer) As System.Threading.Tasks.Task(Of String())
        
        ''' <summary>
        ''' isElrodex is typed Integer, not Boolean, on the wire. Callers pass a number.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/getBumpV2", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getBumpV2(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_zone As String, ByVal isElrodex As Integer) As bump()
        
        ''' <summary>
        ''' Same Action as getBumpV2, so isElrodex is sent as the same Integer element described for
        ''' the blocking call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/getBumpV2", ReplyAction:="*")>  _
        Function getBumpV2Async(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_zone As String, ByVal isElrodex As Integer) As System.Threading.Tasks.Task(Of bump())
        
        ''' <summary>
        ''' Adds t_zone to doStoreTill while keeping t_storeID an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doStoreTillV1", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function doStoreTillV1(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_zone As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doStoreTillV1", ReplyAction:="*")>  _
        Function doStoreTillV1Async(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_zone As String) As System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' Zone-aware doGetChart; the chartDTO elements are the same type as in the earlier
        ''' version.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doGetChartV1", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function doGetChartV1(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_zone As String) As chartDTO()
        
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doGetChartV1", ReplyAction:="*")>  _
        Function doGetChartV1Async(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_zone As String) As System.Threading.Tasks.Task(Of chartDTO())
        
        ''' <summary>
        ''' Zone-aware doGetNewOrders; the reply is still a single Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doGetNewOrdersV1", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function doGetNewOrdersV1(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_zone As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doGetNewOrdersV1", ReplyAction:="*")>  _
        Function doGetNewOrdersV1Async(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_zone As String) As System.Threading.Tasks.Task(Of Integer)
        
        ''' <summary>
        ''' t_pass is sent as a plain String parameter in the SOAP body, so its protection in
        ''' transit depends entirely on the configured binding. A single miniStore is returned,
        ''' while doStoreLoginV1 returns an array.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doStoreLogin", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function doStoreLogin(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_pass As String) As miniStore
        
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doStoreLogin", ReplyAction:="*")>  _
        Function doStoreLoginAsync(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_pass As String) As System.Threading.Tasks.Task(Of miniStore)
        
        ''' <summary>
        ''' Same parameters as getBumpV2 except that t_storeID is a String, so it and getBumpV2
        ''' cannot be swapped without converting the store ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/getBumpV3", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getBumpV3(ByVal index As Integer, ByVal t_storeID As String, ByVal t_zone As String, ByVal isElrodex As Integer) As bump()
        
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/getBumpV3", ReplyAction:="*")>  _
        Function getBumpV3Async(ByVal index As Integer, ByVal t_storeID As String, ByVal t_zone As String, ByVal isElrodex As Integer) As System.Threading.Tasks.Task(Of bump())
        
        ''' <summary>
        ''' Only the t_storeID type differs from doStoreTillV1.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doStoreTillV2", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function doStoreTillV2(ByVal index As Integer, ByVal t_storeID As String, ByVal t_zone As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doStoreTillV2", ReplyAction:="*")>  _
        Function doStoreTillV2Async(ByVal index As Integer, ByVal t_storeID As String, ByVal t_zone As String) As System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' String-keyed counterpart of doGetChartV1.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doGetChartV2", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function doGetChartV2(ByVal index As Integer, ByVal t_storeID As String, ByVal t_zone As String) As chartDTO()
        
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doGetChartV2", ReplyAction:="*")>  _
        Function doGetChartV2Async(ByVal index As Integer, ByVal t_storeID As String, ByVal t_zone As String) As System.Threading.Tasks.Task(Of chartDTO())
        
        ''' <summary>
        ''' String-keyed counterpart of doGetNewOrdersV1, with the same Integer reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doGetNewOrdersV2", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function doGetNewOrdersV2(ByVal index As Integer, ByVal t_storeID As String, ByVal t_zone As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doGetNewOrdersV2", ReplyAction:="*")>  _
        Function doGetNewOrdersV2Async(ByVal index As Integer, ByVal t_storeID As String, ByVal t_zone As String) As System.Threading.Tasks.Task(Of Integer)
        
        ''' <summary>
        ''' Takes the same inputs as doStoreLogin but returns an array of miniStore, so one login
        ''' can yield several entries, or none.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doStoreLoginV1", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function doStoreLoginV1(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_pass As String) As miniStore()
        
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doStoreLoginV1", ReplyAction:="*")>  _
        Function doStoreLoginV1Async(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_pass As String) As System.Threading.Tasks.Task(Of miniStore())
        
        ''' <summary>
        ''' Links an order, a store and a zone in one call, returning an Integer result code.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doPublishDriver", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function doPublishDriver(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_orderID As Integer, ByVal t_zone As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doPublishDriver", ReplyAction:="*")>  _
        Function doPublishDriverAsync(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_orderID As Integer, ByVal t_zone As String) As System.Threading.Tasks.Task(Of Integer)
        
        ''' <summary>
        ''' Extends doPublishDriver with deliveryfee as a Double. Binary floating point may not hold
        ''' a decimal amount exactly, so the value can differ slightly from the one the caller
        ''' meant.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doPublishDriverV1", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function doPublishDriverV1(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_orderID As Integer, ByVal t_zone As String, ByVal deliveryfee As Double) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doPublishDriverV1", ReplyAction:="*")>  _
        Function doPublishDriverV1Async(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_orderID As Integer, ByVal t_zone As String, ByVal deliveryfee As Double) As System.Threading.Tasks.Task(Of Integer)
        
        ''' <summary>
        ''' Returns ordersAccepted elements for the store within t_zone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doGetAllAccepted", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function doGetAllAccepted(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_zone As String) As ordersAccepted()
        
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doGetAllAccepted", ReplyAction:="*")>  _
        Function doGetAllAcceptedAsync(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_zone As String) As System.Threading.Tasks.Task(Of ordersAccepted())
        
        ''' <summary>
        ''' Zone-scoped like doGetAllAccepted, returning nearbyDrivers elements.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doGetNearbyDrivers", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function doGetNearbyDrivers(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_zone As String) As nearbyDrivers()
        
        <System.ServiceModel.OperationContractAttribute(Action:="https://orders.example/OrdersWS/DalviVia/doGetNearbyDrivers", ReplyAction:="*")>  _
        Function doGetNearbyDriversAsync(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_zone As String) As System.Threading.Tasks.Task(Of nearbyDrivers())
        
    End Interface
    
End Namespace

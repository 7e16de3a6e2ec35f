' Defines three XML-serializable data classes that carry store products, store settings and chart
' points, plus a SOAP client that exposes the remote store service as ordinary methods. Each
' client method passes its arguments unchanged to the channel supplied by the ClientBase base
' class and returns whatever that channel returns. All request and reply shaping therefore happens
' in the serializer, using the element order declared on the data classes. Every operation comes
' as a blocking method and a Task-returning twin with the same arguments. The data classes raise
' PropertyChanged from each setter, so the serializer triggers notifications as it fills them.
Namespace DalviviaWS

    ''' <summary>
    ''' Holds one product row returned by getStoreProducts. The XmlType namespace has to match the
    ''' namespace of the reply elements, or the serializer skips them and the properties stay at
    ''' their defaults.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://elrodex.example/ElrodexAWS/DalviVia/")>  _
    Public Class productsStore
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Defaults to 0 when the reply omits this element, because the serializer only assigns
        ''' properties whose elements it finds, so 0 cannot be told apart from a missing ID.
        ''' </summary>
        Private t_productIDPropertyField As Integer

        Private t_categoryPropertyField As String

        Private t_productPropertyField As String

        Private t_descPropertyField As String

        ''' <summary>
        ''' The price travels as text, unlike t_priceExPropertyField which is a Double, so any
        ''' arithmetic needs a parse first; a missing element leaves this Nothing rather than an
        ''' empty string.
        ''' </summary>
        Private t_pricePropertyField As String

        Private t_imagePropertyField As String

        Private t_imageBigPropertyField As String

        ''' <summary>
        ''' Read as a Double in the culture-invariant XML number format, so a reply value of 12.5
        ''' arrives as 12.5 whatever the client machine's regional settings are.
        ''' </summary>
        Private t_priceExPropertyField As Double

        ''' <summary>
        ''' An Integer flag rather than a Boolean; this class gives its values no meaning and stores
        ''' whatever the reply contains.
        ''' </summary>
        Private t_showPropertyField As Integer

        ''' <summary>
        ''' The Order values 0 to 8 fix the sequence in which the serializer writes and expects
        ''' these elements, so renumbering or inserting a property changes the wire format. Once any
        ''' member uses Order, XmlSerializer requires it on every serialized member, so a new
        ''' property needs one too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property t_productIDProperty() As Integer
            Get
                Return Me.t_productIDPropertyField
            End Get
            Set
                ' The field is assigned before the event fires so that handlers reading the
                ' property see the new value. The event fires on every set, even when the value is
                ' unchanged, which includes once per element during deserialization.
                Me.t_productIDPropertyField = value
                Me.RaisePropertyChanged("t_productIDProperty")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property t_categoryProperty() As String
            Get
                Return Me.t_categoryPropertyField
            End Get
            Set
                Me.t_categoryPropertyField = value
                Me.RaisePropertyChanged("t_categoryProperty")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property t_productProperty() As String
            Get
                Return Me.t_productPropertyField
            End Get
            Set
                Me.t_productPropertyField = value
                Me.RaisePropertyChanged("t_productProperty")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property t_descProperty() As String
            Get
                Return Me.t_descPropertyField
            End Get
            Set
                Me.t_descPropertyField = value
                Me.RaisePropertyChanged("t_descProperty")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property t_priceProperty() As String
            Get
                Return Me.t_pricePropertyField
            End Get
            Set
                Me.t_pricePropertyField = value
                Me.RaisePropertyChanged("t_priceProperty")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property t_imageProperty() As String
            Get
                Return Me.t_imagePropertyField
            End Get
            Set
                Me.t_imagePropertyField = value
                Me.RaisePropertyChanged("t_imageProperty")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property t_imageBigProperty() As String
            Get
                Return Me.t_imageBigPropertyField
            End Get
            Set
                Me.t_imageBigPropertyField = value
                Me.RaisePropertyChanged("t_imageBigProperty")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property t_priceExProperty() As Double
            Get
                Return Me.t_priceExPropertyField
            End Get
            Set
                Me.t_priceExPropertyField = value
                Me.RaisePropertyChanged("t_priceExProperty")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property t_showProperty() As Integer
            Get
                Return Me.t_showPropertyField
            End Get
            Set
                Me.t_showPropertyField = value
                Me.RaisePropertyChanged("t_showProperty")
            End Set
        End Property

        ''' <summary>
        ''' Implements the notification interface used by data binding; nothing in this class
        ''' subscribes to it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters also work on
            ' instances that nothing is bound to. The name passed must match the property name
            ' exactly, or bound controls will not refresh.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Carries the five Integer settings returned by doStoreGet. doStoreUpdate does not accept this
    ''' class: it takes four separate Integer arguments, so updating from a storeDetails instance
    ''' means copying values out by hand.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://elrodex.example/ElrodexAWS/DalviVia/")>  _
    Public Class storeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' All five fields are Integers that default to 0 when their element is absent from the
        ''' reply.
        ''' </summary>
        Private t_deliveryPropertyField As Integer

        Private t_pickupPropertyField As Integer

        Private t_pickupOfflinePropertyField As Integer

        Private t_deliveryOfflinePropertyField As Integer

        Private t_pickOrDelPropertyField As Integer

        ''' <summary>
        ''' Element order 0 to 4 must follow the sequence the service uses. As in productsStore,
        ''' once one property has an Order, every serialized property needs one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property t_deliveryProperty() As Integer
            Get
                Return Me.t_deliveryPropertyField
            End Get
            Set
                ' Same pattern as the other setters, which store first and then notify. A handler
                ' that writes this property back would re-enter the setter.
                Me.t_deliveryPropertyField = value
                Me.RaisePropertyChanged("t_deliveryProperty")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property t_pickupProperty() As Integer
            Get
                Return Me.t_pickupPropertyField
            End Get
            Set
                Me.t_pickupPropertyField = value
                Me.RaisePropertyChanged("t_pickupProperty")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property t_pickupOfflineProperty() As Integer
            Get
                Return Me.t_pickupOfflinePropertyField
            End Get
            Set
                Me.t_pickupOfflinePropertyField = value
                Me.RaisePropertyChanged("t_pickupOfflineProperty")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property t_deliveryOfflineProperty() As Integer
            Get
                Return Me.t_deliveryOfflinePropertyField
            End Get
            Set
                Me.t_deliveryOfflinePropertyField = value
                Me.RaisePropertyChanged("t_deliveryOfflineProperty")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property t_pickOrDelProperty() As Integer
            Get
                Return Me.t_pickOrDelPropertyField
            End Get
            Set
                Me.t_pickOrDelPropertyField = value
                Me.RaisePropertyChanged("t_pickOrDelProperty")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each of the three data classes declares its own event and raiser rather than sharing
            ' a base class, so a change to notification behaviour has to be made in all three.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' One point of a chart series returned by the doGetChart family: an Integer count paired with
    ''' a time held as text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://elrodex.example/ElrodexAWS/DalviVia/")>  _
    Public Class chartDTO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private t_countPropertyField As Integer

        ''' <summary>
        ''' The time is a String, so sorting or comparing points by time needs parsing first; the
        ''' serializer keeps the array in the order the service sent.
        ''' </summary>
        Private t_timePropertyField As String

        ''' <summary>
        ''' Order 0 and 1 put count before time in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property t_countProperty() As Integer
            Get
                Return Me.t_countPropertyField
            End Get
            Set
                Me.t_countPropertyField = value
                Me.RaisePropertyChanged("t_countProperty")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property t_timeProperty() As String
            Get
                Return Me.t_timePropertyField
            End Get
            Set
                Me.t_timePropertyField = value
                Me.RaisePropertyChanged("t_timeProperty")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Client proxy for the store service. It keeps no state of its own: the channel, endpoint and
    ''' binding live in ClientBase, which also makes the instance disposable. A client whose channel
    ''' has faulted cannot be used again, so callers need a new instance after a communication
    ''' error.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class DalviVia_WSSoapClient
        Inherits System.ServiceModel.ClientBase(Of PrinoRa.DalviviaWS.DalviVia_WSSoap)
        Implements PrinoRa.DalviviaWS.DalviVia_WSSoap

        ''' <summary>
        ''' Reads the default endpoint for this contract from the application configuration. It
        ''' throws if the configuration has no endpoint for the contract, or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Selects a named endpoint element from configuration, which is needed when several
        ''' endpoints exist for the same contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Uses the named configuration but overrides its address with the given string, which must
        ''' be a valid absolute URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Same as the string form, but takes an EndpointAddress, which can carry identity and
        ''' headers as well as the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Builds the client entirely in code without reading configuration. Timeouts, message size
        ''' limits and security then come only from the Binding passed in.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Like every operation here, this passes its arguments straight to the channel with no
        ''' checks. A Nothing t_zone is sent as is, and any fault or communication error reaches the
        ''' caller uncaught. On a UI thread the call blocks until the reply arrives.
        ''' </summary>
        Public Function getBumpV1(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_zone As String) As bump() Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.getBumpV1
            Return MyBase.Channel.getBumpV1(index, t_storeID, t_zone)
        End Function

        ''' <summary>
        ''' The channel's Task is returned without being awaited here, so its completion and any
        ''' failure are seen only by whoever awaits it.
        ''' </summary>
        Public Function getBumpV1Async(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_zone As String) As System.Threading.Tasks.Task(Of bump()) Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.getBumpV1Async
            Return MyBase.Channel.getBumpV1Async(index, t_storeID, t_zone)
        End Function

        ''' <summary>
        ''' The unversioned, V1, V2 and V3 bump calls are separate service operations. V1 adds
        ''' t_zone, V2 adds isElrodex, and V3 sends t_storeID as a String.
        ''' </summary>
        Public Function getBump(ByVal index As Integer, ByVal t_storeID As Integer) As bump() Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.getBump
            Return MyBase.Channel.getBump(index, t_storeID)
        End Function

        ''' <summary>
        ''' Async twin of the two-argument getBump; it calls the unversioned operation, not
        ''' getBumpV1.
        ''' </summary>
        Public Function getBumpAsync(ByVal index As Integer, ByVal t_storeID As Integer) As System.Threading.Tasks.Task(Of bump()) Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.getBumpAsync
            Return MyBase.Channel.getBumpAsync(index, t_storeID)
        End Function

        ''' <summary>
        ''' Sends one status for a whole array of order IDs in a single call. For example, three IDs
        ''' with status 2 become one request, whereas doStoreStatus would need three.
        ''' </summary>
        Public Function doStoreStatusBulk(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_orderID() As Integer, ByVal t_status As Integer) As Integer Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doStoreStatusBulk
            Return MyBase.Channel.doStoreStatusBulk(index, t_storeID, t_orderID, t_status)
        End Function

        Public Function doStoreStatusBulkAsync(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_orderID() As Integer, ByVal t_status As Integer) As System.Threading.Tasks.Task(Of Integer) Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doStoreStatusBulkAsync
            Return MyBase.Channel.doStoreStatusBulkAsync(index, t_storeID, t_orderID, t_status)
        End Function

        ''' <summary>
        ''' Returns the reply as a single String; this class does no parsing of it.
        ''' </summary>
        Public Function doStoreTill(ByVal index As Integer, ByVal t_storeID As Integer) As String Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doStoreTill
            Return MyBase.Channel.doStoreTill(index, t_storeID)
        End Function

        Public Function doStoreTillAsync(ByVal index As Integer, ByVal t_storeID As Integer) As System.Threading.Tasks.Task(Of String) Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doStoreTillAsync
            Return MyBase.Channel.doStoreTillAsync(index, t_storeID)
        End Function

        ''' <summary>
        ''' Returns a bare Integer, so the caller gets only the number the service sends back, with
        ''' no order details.
        ''' </summary>
        Public Function doGetNewOrders(ByVal index As Integer, ByVal t_storeID As Integer) As Integer Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doGetNewOrders
            Return MyBase.Channel.doGetNewOrders(index, t_storeID)
        End Function

        Public Function doGetNewOrdersAsync(ByVal index As Integer, ByVal t_storeID As Integer) As System.Threading.Tasks.Task(Of Integer) Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doGetNewOrdersAsync
            Return MyBase.Channel.doGetNewOrdersAsync(index, t_storeID)
        End Function

        ''' <summary>
        ''' Returns chartDTO points in the order the service sent them. Callers should be ready for
        ''' an empty array as well as Nothing when there are no points.
        ''' </summary>
        Public Function doGetChart(ByVal index As Integer, ByVal t_storeID As Integer) As chartDTO() Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doGetChart
            Return MyBase.Channel.doGetChart(index, t_storeID)
        End Function

        Public Function doGetChartAsync(ByVal index As Integer, ByVal t_storeID As Integer) As System.Threading.Tasks.Task(Of chartDTO()) Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doGetChartAsync
            Return MyBase.Channel.doGetChartAsync(index, t_storeID)
        End Function

        ''' <summary>
        ''' Single-order counterpart of doStoreStatusBulk. Each call is its own round trip, so
        ''' updating many orders this way costs one request per order.
        ''' </summary>
        Public Function doStoreStatus(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_orderID As Integer, ByVal t_status As Integer) As Integer Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doStoreStatus
            Return MyBase.Channel.doStoreStatus(index, t_storeID, t_orderID, t_status)
        End Function

        Public Function doStoreStatusAsync(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_orderID As Integer, ByVal t_status As Integer) As System.Threading.Tasks.Task(Of Integer) Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doStoreStatusAsync
            Return MyBase.Channel.doStoreStatusAsync(index, t_storeID, t_orderID, t_status)
        End Function

        ''' <summary>
        ''' The reply is read into storeDetails, whose setters raise PropertyChanged as each element
        ''' is read.
        ''' </summary>
        Public Function doStoreGet(ByVal index As Integer, ByVal t_storeID As Integer) As storeDetails Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doStoreGet
            Return MyBase.Channel.doStoreGet(index, t_storeID)
        End Function

        Public Function doStoreGetAsync(ByVal index As Integer, ByVal t_storeID As Integer) As System.Threading.Tasks.Task(Of storeDetails) Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doStoreGetAsync
            Return MyBase.Channel.doStoreGetAsync(index, t_storeID)
        End Function

        ''' <summary>
        ''' Takes four Integer values as separate parameters, in the order delivery, pickup,
        ''' delivery status, pick status. Swapping two of them still compiles because they share one
        ''' type, so argument order needs checking at call sites.
        ''' </summary>
        Public Function doStoreUpdate(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_delivery As Integer, ByVal t_pickup As Integer, ByVal t_deliveryStatus As Integer, ByVal t_pickStatus As Integer) As Integer Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doStoreUpdate
            Return MyBase.Channel.doStoreUpdate(index, t_storeID, t_delivery, t_pickup, t_deliveryStatus, t_pickStatus)
        End Function

        Public Function doStoreUpdateAsync(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_delivery As Integer, ByVal t_pickup As Integer, ByVal t_deliveryStatus As Integer, ByVal t_pickStatus As Integer) As System.Threading.Tasks.Task(Of Integer) Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doStoreUpdateAsync
            Return MyBase.Channel.doStoreUpdateAsync(index, t_storeID, t_delivery, t_pickup, t_deliveryStatus, t_pickStatus)
        End Function

        ''' <summary>
        ''' Each productsStore in the reply is filled element by element, in the Order sequence
        ''' declared on that class.
        ''' </summary>
        Public Function getStoreProducts(ByVal index As Integer, ByVal t_storeID As Integer) As productsStore() Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.getStoreProducts
            Return MyBase.Channel.getStoreProducts(index, t_storeID)
        End Function

        Public Function getStoreProductsAsync(ByVal index As Integer, ByVal t_storeID As Integer) As System.Threading.Tasks.Task(Of productsStore()) Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.getStoreProductsAsync
            Return MyBase.Channel.getStoreProductsAsync(index, t_storeID)
        End Function

        ''' <summary>
        ''' Pairs with doStoreUpdateIngredient, which changes one ingredient by a String name rather
        ''' than by a numeric ID.
        ''' </summary>
        Public Function getStoreIngredients(ByVal index As Integer, ByVal t_storeID As Integer) As ingredientsStore() Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.getStoreIngredients
            Return MyBase.Channel.getStoreIngredients(index, t_storeID)
        End Function

        Public Function getStoreIngredientsAsync(ByVal index As Integer, ByVal t_storeID As Integer) As System.Threading.Tasks.Task(Of ingredientsStore()) Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.getStoreIngredientsAsync
            Return MyBase.Channel.getStoreIngredientsAsync(index, t_storeID)
        End Function

        ''' <summary>
        ''' Identifies the ingredient by name and passes t_show as an Integer, matching the Integer
        ''' show field on productsStore.
        ''' </summary>
        Public Function doStoreUpdateIngredient(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_ingredient As String, ByVal t_show As Integer) As Integer Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doStoreUpdateIngredient
            Return MyBase.Channel.doStoreUpdateIngredient(index, t_storeID, t_ingredient, t_show)
        End Function

        Public Function doStoreUpdateIngredientAsync(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_ingredient As String, ByVal t_show As Integer) As System.Threading.Tasks.Task(Of Integer) Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doStoreUpdateIngredientAsync
            Return MyBase.Channel.doStoreUpdateIngredientAsync(index, t_storeID, t_ingredient, t_show)
        End Function

        ''' <summary>
        ''' The phone number is sent exactly as given, with no formatting or checking on the client
        ''' side.
        ''' </summary>
        Public Function doStoreInvite(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_phone As String) As Integer Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doStoreInvite
            Return MyBase.Channel.doStoreInvite(index, t_storeID, t_phone)
        End Function

        Public Function doStoreInviteAsync(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_phone As String) As System.Threading.Tasks.Task(Of Integer) Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doStoreInviteAsync
            Return MyBase.Channel.doStoreInviteAsync(index, t_storeID, t_phone)
        End Function

        ''' <summary>
        ''' The only operation here without a t_storeID argument; the product is identified by its
        ''' own ID alone.
        ''' </summary>
        Public Function doProductUpdate(ByVal index As Integer, ByVal t_productID As Integer, ByVal t_status As Integer) As Integer Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doProductUpdate
            Return MyBase.Channel.doProductUpdate(index, t_productID, t_status)
        End Function

        Public Function doProductUpdateAsync(ByVal index As Integer, ByVal t_productID As Integer, ByVal t_status As Integer) As System.Threading.Tasks.Task(Of Integer) Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doProductUpdateAsync
            Return MyBase.Channel.doProductUpdateAsync(index, t_productID, t_status)
        End Function

        ''' <summary>
        ''' Returns an array of customers records for the store; doPush then targets one customer by
        ''' ID.
        ''' </summary>
        Public Function doGetCustomers(ByVal index As Integer, ByVal t_storeID As Integer) As customers() Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doGetCustomers
            Return MyBase.Channel.doGetCustomers(index, t_storeID)
        End Function

        Public Function doGetCustomersAsync(ByVal index As Integer, ByVal t_storeID As Integer) As System.Threading.Tasks.Task(Of customers()) Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doGetCustomersAsync
            Return MyBase.Channel.doGetCustomersAsync(index, t_storeID)
        End Function

        ''' <summary>
        ''' Sends one message to one customer, so reaching several customers takes one call each.
        ''' </summary>
        Public Function doPush(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_customerID As Integer, ByVal t_message As String) As Integer Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doPush
            Return MyBase.Channel.doPush(index, t_storeID, t_customerID, t_message)
        End Function

        Public Function doPushAsync(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_customerID As Integer, ByVal t_message As String) As System.Threading.Tasks.Task(Of Integer) Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doPushAsync
            Return MyBase.Channel.doPushAsync(index, t_storeID, t_customerID, t_message)
        End Function

        ''' <summary>
        ''' Returns an array of Strings rather than one block of text, in the order the service sent
        ''' them.
        ''' </summary>
        Public Function doPrintOrder(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_orderID As Integer) As String() Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doPrintOrder
            Return MyBase.Channel.doPrintOrder(index, t_storeID, t_orderID)
        End Function

        Public Function doPrintOrderAsync(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_orderID As Integer) As System.Threading.Tasks.Task(Of String()) Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doPrintOrderAsync
            Return MyBase.Channel.doPrintOrderAsync(index, t_storeID, t_orderID)
        End Function

        ''' <summary>
        ''' isElrodex travels as an Integer, not a Boolean.
        ''' </summary>
        Public Function getBumpV2(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_zone As String, ByVal isElrodex As Integer) As bump() Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.getBumpV2
            Return MyBase.Channel.getBumpV2(index, t_storeID, t_zone, isElrodex)
        End Function

        Public Function getBumpV2Async(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_zone As String, ByVal isElrodex As Integer) As System.Threading.Tasks.Task(Of bump()) Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.getBumpV2Async
            Return MyBase.Channel.getBumpV2Async(index, t_storeID, t_zone, isElrodex)
        End Function

        ''' <summary>
        ''' Zone-aware form of doStoreTill. The unversioned doStoreTill is a separate operation and
        ''' takes no zone.
        ''' </summary>
        Public Function doStoreTillV1(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_zone As String) As String Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doStoreTillV1
            Return MyBase.Channel.doStoreTillV1(index, t_storeID, t_zone)
        End Function

        Public Function doStoreTillV1Async(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_zone As String) As System.Threading.Tasks.Task(Of String) Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doStoreTillV1Async
            Return MyBase.Channel.doStoreTillV1Async(index, t_storeID, t_zone)
        End Function

        ''' <summary>
        ''' Chart request narrowed by zone; both doGetChart and this form return chartDTO arrays.
        ''' </summary>
        Public Function doGetChartV1(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_zone As String) As chartDTO() Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doGetChartV1
            Return MyBase.Channel.doGetChartV1(index, t_storeID, t_zone)
        End Function

        Public Function doGetChartV1Async(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_zone As String) As System.Threading.Tasks.Task(Of chartDTO()) Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doGetChartV1Async
            Return MyBase.Channel.doGetChartV1Async(index, t_storeID, t_zone)
        End Function

        ''' <summary>
        ''' Adds t_zone to doGetNewOrders but still returns only a count.
        ''' </summary>
        Public Function doGetNewOrdersV1(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_zone As String) As Integer Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doGetNewOrdersV1
            Return MyBase.Channel.doGetNewOrdersV1(index, t_storeID, t_zone)
        End Function

        Public Function doGetNewOrdersV1Async(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_zone As String) As System.Threading.Tasks.Task(Of Integer) Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doGetNewOrdersV1Async
            Return MyBase.Channel.doGetNewOrdersV1Async(index, t_storeID, t_zone)
        End Function

        ''' <summary>
        ''' Returns a single miniStore, whereas doStoreLoginV1 takes the same arguments and returns
        ''' an array.
        ''' </summary>
        Public Function doStoreLogin(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_pass As String) As miniStore Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doStoreLogin
            Return MyBase.Channel.doStoreLogin(index, t_storeID, t_pass)
        End Function

        Public Function doStoreLoginAsync(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_pass As String) As System.Threading.Tasks.Task(Of miniStore) Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doStoreLoginAsync
            Return MyBase.Channel.doStoreLoginAsync(index, t_storeID, t_pass)
        End Function

        ''' <summary>
        ''' t_storeID is a String in this operation, so an Integer ID must be converted first. For
        ''' example, 42 becomes "42" with ToString, and the service receives the text exactly as
        ''' passed.
        ''' </summary>
        Public Function getBumpV3(ByVal index As Integer, ByVal t_storeID As String, ByVal t_zone As String, ByVal isElrodex As Integer) As bump() Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.getBumpV3
            Return MyBase.Channel.getBumpV3(index, t_storeID, t_zone, isElrodex)
        End Function

        Public Function getBumpV3Async(ByVal index As Integer, ByVal t_storeID As String, ByVal t_zone As String, ByVal isElrodex As Integer) As System.Threading.Tasks.Task(Of bump()) Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.getBumpV3Async
            Return MyBase.Channel.getBumpV3Async(index, t_storeID, t_zone, isElrodex)
        End Function

        ''' <summary>
        ''' Uses the same String store ID as getBumpV3, while doStoreTillV1 keeps the Integer form,
        ''' so the two cannot be swapped without converting the ID.
        ''' </summary>
        Public Function doStoreTillV2(ByVal index As Integer, ByVal t_storeID As String, ByVal t_zone As String) As String Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doStoreTillV2
            Return MyBase.Channel.doStoreTillV2(index, t_storeID, t_zone)
        End Function

        Public Function doStoreTillV2Async(ByVal index As Integer, ByVal t_storeID As String, ByVal t_zone As String) As System.Threading.Tasks.Task(Of String) Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doStoreTillV2Async
            Return MyBase.Channel.doStoreTillV2Async(index, t_storeID, t_zone)
        End Function

        ''' <summary>
        ''' String store ID form of doGetChartV1, returning the same chartDTO array shape.
        ''' </summary>
        Public Function doGetChartV2(ByVal index As Integer, ByVal t_storeID As String, ByVal t_zone As String) As chartDTO() Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doGetChartV2
            Return MyBase.Channel.doGetChartV2(index, t_storeID, t_zone)
        End Function

        Public Function doGetChartV2Async(ByVal index As Integer, ByVal t_storeID As String, ByVal t_zone As String) As System.Threading.Tasks.Task(Of chartDTO()) Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doGetChartV2Async
            Return MyBase.Channel.doGetChartV2Async(index, t_storeID, t_zone)
        End Function

        ''' <summary>
        ''' String store ID form of doGetNewOrdersV1; the reply is still a single Integer.
        ''' </summary>
        Public Function doGetNewOrdersV2(ByVal index As Integer, ByVal t_storeID As String, ByVal t_zone As String) As Integer Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doGetNewOrdersV2
            Return MyBase.Channel.doGetNewOrdersV2(index, t_storeID, t_zone)
        End Function

        Public Function doGetNewOrdersV2Async(ByVal index As Integer, ByVal t_storeID As String, ByVal t_zone As String) As System.Threading.Tasks.Task(Of Integer) Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doGetNewOrdersV2Async
            Return MyBase.Channel.doGetNewOrdersV2Async(index, t_storeID, t_zone)
        End Function

        ''' <summary>
        ''' Same arguments as doStoreLogin, but the reply is an array of miniStore, so callers must
        ''' handle zero, one or several entries.
        ''' </summary>
        Public Function doStoreLoginV1(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_pass As String) As miniStore() Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doStoreLoginV1
            Return MyBase.Channel.doStoreLoginV1(index, t_storeID, t_pass)
        End Function

        Public Function doStoreLoginV1Async(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_pass As String) As System.Threading.Tasks.Task(Of miniStore()) Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doStoreLoginV1Async
            Return MyBase.Channel.doStoreLoginV1Async(index, t_storeID, t_pass)
        End Function

        ''' <summary>
        ''' Takes one order ID and a zone; doPublishDriverV1 adds a delivery fee.
        ''' </summary>
        Public Function doPublishDriver(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_orderID As Integer, ByVal t_zone As String) As Integer Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doPublishDriver
            Return MyBase.Channel.doPublishDriver(index, t_storeID, t_orderID, t_zone)
        End Function

        Public Function doPublishDriverAsync(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_orderID As Integer, ByVal t_zone As String) As System.Threading.Tasks.Task(Of Integer) Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doPublishDriverAsync
            Return MyBase.Channel.doPublishDriverAsync(index, t_storeID, t_orderID, t_zone)
        End Function

        ''' <summary>
        ''' deliveryfee travels as a Double written in round-trip form. Callers should round to the
        ''' intended precision first, since 0.1 + 0.2 as a Double is sent as 0.30000000000000004.
        ''' </summary>
        Public Function doPublishDriverV1(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_orderID As Integer, ByVal t_zone As String, ByVal deliveryfee As Double) As Integer Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doPublishDriverV1
            Return MyBase.Channel.doPublishDriverV1(index, t_storeID, t_orderID, t_zone, deliveryfee)
        End Function

        Public Function doPublishDriverV1Async(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_orderID As Integer, ByVal t_zone As String, ByVal deliveryfee As Double) As System.Threading.Tasks.Task(Of Integer) Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doPublishDriverV1Async
            Return MyBase.Channel.doPublishDriverV1Async(index, t_storeID, t_orderID, t_zone, deliveryfee)
        End Function

        ''' <summary>
        ''' Returns ordersAccepted records for the store and zone in one call.
        ''' </summary>
        Public Function doGetAllAccepted(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_zone As String) As ordersAccepted() Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doGetAllAccepted
            Return MyBase.Channel.doGetAllAccepted(index, t_storeID, t_zone)
        End Function

        Public Function doGetAllAcceptedAsync(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_zone As String) As System.Threading.Tasks.Task(Of ordersAccepted()) Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doGetAllAcceptedAsync
            Return MyBase.Channel.doGetAllAcceptedAsync(index, t_storeID, t_zone)
        End Function

        ''' <summary>
        ''' Returns nearbyDrivers records for the store and zone; this method adds no filtering of
        ''' its own.
        ''' </summary>
        Public Function doGetNearbyDrivers(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_zone As String) As nearbyDrivers() Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doGetNearbyDrivers
            Return MyBase.Channel.doGetNearbyDrivers(index, t_storeID, t_zone)
        End Function

        Public Function doGetNearbyDriversAsync(ByVal index As Integer, ByVal t_storeID As Integer, ByVal t_zone As String) As System.Threading.Tasks.Task(Of nearbyDrivers()) Implements PrinoRa.DalviviaWS.DalviVia_WSSoap.doGetNearbyDriversAsync
            Return MyBase.Channel.doGetNearbyDriversAsync(index, t_storeID, t_zone)
        End Function
    End Class
End Namespace

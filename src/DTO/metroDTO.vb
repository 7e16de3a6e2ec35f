Namespace DTO
''' <summary>
''' Pairs an index with an hour string. The string is kept exactly as given and is never parsed
''' here.
''' </summary>
Public Class hours
    ''' <summary>
    ''' A class-level Dim is Private, so code outside this class can reach this only through
    ''' indexProperty. It starts at 0 when no setter has run.
    ''' </summary>
    Dim index As Integer
    ''' <summary>
    ''' This starts as Nothing, so calling string methods on t_hourProperty before it is set throws
    ''' a NullReferenceException.
    ''' </summary>
    Dim t_hour As String


    ''' <summary>
    ''' The getter returns the field and the setter overwrites it. There is no check and no change
    ''' notification, so negative or repeated indexes are accepted as they come.
    ''' </summary>
    Public Property indexProperty() As Integer
        Get
            Return index
        End Get
        Set(ByVal Value As Integer)
            index = Value
        End Set
    End Property
    Public Property t_hourProperty() As String
        Get
            Return t_hour
        End Get
        Set(ByVal Value As String)
            t_hour = Value
        End Set
    End Property

    ''' <summary>
    ''' This leaves every field at its default, so a new instance reports index 0 and t_hour Nothing
    ''' until the setters are called.
    ''' </summary>
    Public Sub New()

    End Sub

    Public Sub New(ByVal ID As Integer)

    End Sub
End Class
''' <summary>
''' Pairs a product ID with its name, both stored as given.
''' </summary>
Public Class popups
    ''' <summary>
    ''' This starts as Nothing until t_productProperty is set.
    ''' </summary>
    Dim t_product As String
    ''' <summary>
    ''' This starts at 0, so a product ID of 0 cannot be told apart from an ID that was never
    ''' assigned.
    ''' </summary>
    Dim t_productID As Integer

    ''' <summary>
    ''' Setting the ID neither looks up nor changes t_product, so any ID and name pairing is stored
    ''' as the caller supplies it.
    ''' </summary>
    Public Property t_productIDProperty() As Integer
        Get
            Return t_productID
        End Get
        Set(ByVal Value As Integer)
            t_productID = Value
        End Set
    End Property

    Public Property t_productProperty() As String
        Get
            Return t_product
        End Get
        Set(ByVal Value As String)
            t_product = Value
        End Set
    End Property

    ''' <summary>
    ''' This sets no field, so t_productID reads 0 and t_product reads Nothing.
    ''' </summary>
    Public Sub New()

    End Sub

    Public Sub New(ByVal ID As Integer)

    End Sub
End Class
''' <summary>
''' One menu product. No property validates or derives another. t_price and t_priceEx are set
''' separately, so keeping them consistent is up to the caller.
''' </summary>
Public Class product
    ''' <summary>
    ''' This is a plain Integer. Nothing in this class ties it to a popups instance or checks that a
    ''' matching one exists.
    ''' </summary>
    Dim popupID As Integer
    Dim productID As Integer
    Dim category As String
    Dim t_product As String
    Dim t_longDescription As String
    ''' <summary>
    ''' Both prices are Doubles, so they carry binary rounding. For example, 0.1 + 0.2 gives
    ''' 0.30000000000000004, so totals built from these may need rounding before display or equality
    ''' checks.
    ''' </summary>
    Dim t_priceEx As Double
    Dim t_price As Double
    ''' <summary>
    ''' Starts as Nothing. Readers must check for Nothing before iterating, or assign a list first.
    ''' </summary>
    Dim allTypes As List(Of productOptions)
    ''' <summary>
    ''' These Integer values are stored as given; no range is enforced.
    ''' </summary>
    Dim t_veg As Integer
    Dim t_chilli As Integer
    ''' <summary>
    ''' Like t_veg and t_chilli, this is an Integer rather than a Boolean, so any value is stored,
    ''' and code reading it decides how values other than the ones it expects are treated.
    ''' </summary>
    Dim t_show As Integer
    Public Property popupIDProperty() As Integer
        Get
            Return popupID
        End Get
        Set(ByVal Value As Integer)
            popupID = Value
        End Set
    End Property
    ''' <summary>
    ''' The getter and setter pass values straight through, and productIDProperty, popupIDProperty
    ''' and the other properties are independent of one another.
    ''' </summary>
    Public Property productIDProperty() As Integer
        Get
            Return productID
        End Get
        Set(ByVal Value As Integer)
            productID = Value
        End Set
    End Property
    Public Property t_showProperty() As Integer
        Get
            Return t_show
        End Get
        Set(ByVal Value As Integer)
            t_show = Value
        End Set
    End Property
    Public Property t_vegProperty() As Integer
        Get
            Return t_veg
        End Get
        Set(ByVal Value As Integer)
            t_veg = Value
        End Set
    End Property
    Public Property t_chilliProperty() As Integer
        Get
            ' The getter returns whatever Integer was last set, or 0 if none was.
            Return t_chilli
        End Get
        Set(ByVal Value As Integer)
            t_chilli = Value
        End Set
    End Property
    ''' <summary>
    ''' This is stored as free text with no lookup, so a category differing only in case or spacing
    ''' counts as a different value to any caller comparing strings.
    ''' </summary>
    Public Property categoryProperty() As String
        Get
            Return category
        End Get
        Set(ByVal Value As String)
            category = Value
        End Set
    End Property

    Public Property t_productProperty() As String
        Get
            Return t_product
        End Get
        Set(ByVal Value As String)
            t_product = Value
        End Set
    End Property

    Public Property t_longDescriptionProperty() As String
        Get
            Return t_longDescription
        End Get
        Set(ByVal Value As String)
            t_longDescription = Value
        End Set
    End Property
    Public Property t_priceProperty() As Double
        Get
            Return t_price
        End Get
        Set(ByVal Value As Double)
            t_price = Value
        End Set
    End Property
    Public Property t_priceExProperty() As Double
        Get
            Return t_priceEx
        End Get
        Set(ByVal Value As Double)
            t_priceEx = Value
        End Set
    End Property

    ''' <summary>
    ''' Returns and stores the list instance itself. Changes made to the list obtained from the
    ''' getter therefore show up in this product.
    ''' </summary>
    Public Property allTypesProperty() As List(Of productOptions)
        Get
            ' This returns Nothing until the setter has run, because neither constructor creates a
            ' list.
            Return allTypes
        End Get
        Set(ByVal Value As List(Of productOptions))
            ' This keeps the caller's reference rather than a copy. Items the caller later adds to
            ' or removes from that list show up here, and assigning Nothing returns the product to
            ' its starting state.
            allTypes = Value
        End Set
    End Property

    ''' <summary>
    ''' This sets nothing, so allTypes stays Nothing, the string fields stay Nothing and the numeric
    ''' fields stay 0.
    ''' </summary>
    Public Sub New()

    End Sub

    Public Sub New(ByVal ID As Integer)

    End Sub
End Class
''' <summary>
''' One option group for a product. t_min and t_max are stored independently, and nothing here keeps
''' t_min at or below t_max.
''' </summary>
Public Class productOptions
    ''' <summary>
    ''' This starts at 0 and has no link to product.productID. The two are matched only by whatever
    ''' code fills them.
    ''' </summary>
    Dim t_typeID As Integer
    Dim t_type As String
    Dim t_typeDescription As String
    ''' <summary>
    ''' Both bounds start at 0, so an instance whose setters were never called reports t_min 0 and
    ''' t_max 0.
    ''' </summary>
    Dim t_min As Integer
    Dim t_max As Integer

    Public Property t_typeIDProperty() As Integer
        Get
            Return t_typeID
        End Get
        Set(ByVal Value As Integer)
            t_typeID = Value
        End Set
    End Property

    Public Property t_typeProperty() As String
        Get
            Return t_type
        End Get
        Set(ByVal Value As String)
            t_type = Value
        End Set
    End Property

    Public Property t_typeDescriptionProperty() As String
        Get
            Return t_typeDescription
        End Get
        Set(ByVal Value As String)
            t_typeDescription = Value
        End Set
    End Property
    ''' <summary>
    ''' A t_min of 3 with a t_max of 1 is stored unchanged, so code reading the pair must handle a
    ''' minimum above the maximum itself.
    ''' </summary>
    Public Property t_minProperty() As Integer
        Get
            Return t_min
        End Get
        Set(ByVal Value As Integer)
            t_min = Value
        End Set
    End Property
    Public Property t_maxProperty() As Integer
        Get
            Return t_max
        End Get
        Set(ByVal Value As Integer)
            t_max = Value
        End Set
    End Property

    Public Sub New()

    End Sub

    Public Sub New(ByVal ID As Integer)

    End Sub
End Class
''' <summary>
''' A single choice with its own price. Nothing in this class links it to a productOptions instance.
''' </summary>
Public Class productSubOptions
    ''' <summary>
    ''' This starts as Nothing until t_itemProperty is set.
    ''' </summary>
    Dim t_item As String
    Dim t_ID As Integer
    ''' <summary>
    ''' This is a Double like the product prices, so adding several sub-option prices is subject to
    ''' the same binary rounding.
    ''' </summary>
    Dim t_price As Double
    Public Property t_itemProperty() As String
        Get
            Return t_item
        End Get
        Set(ByVal Value As String)
            t_item = Value
        End Set
    End Property
    ''' <summary>
    ''' Any Integer is accepted, including 0 or a value that duplicates another instance's ID.
    ''' Nothing here enforces uniqueness.
    ''' </summary>
    Public Property t_IDProperty() As Integer
        Get
            Return t_ID
        End Get
        Set(ByVal Value As Integer)
            t_ID = Value
        End Set
    End Property
    Public Property t_priceProperty() As Double
        Get
            Return t_price
        End Get
        Set(ByVal Value As Double)
            t_price = Value
        End Set
    End Property
    ''' <summary>
    ''' This sets no field, so t_ID reads 0, t_price reads 0.0 and t_item reads Nothing.
    ''' </summary>
    Public Sub New()

    End Sub

    Public Sub New(ByVal ID As Integer)

    End Sub
End Class
''' <summary>
''' Opening times for one day, with pickup and delivery held separately and hour and minute in
''' separate fields. No range is checked, so values like hour 25 or minute 60 are stored as given. A
''' "to" time earlier than its "from" time is not rejected.
''' </summary>
Public Class storeHoursDB
    ''' <summary>
    ''' The code gives no mapping from this number to a weekday, and any Integer is stored.
    ''' </summary>
    Dim t_day As Integer
    ''' <summary>
    ''' Because hour and minute are split, 9:30 is held as 9 here and 30 in t_pickupFromMinute. To
    ''' compare times, combine both fields, for example 9*60+30 = 570 minutes against 17*60+0 = 1020
    ''' for a 17:00 close.
    ''' </summary>
    Dim t_pickupFromHour As Integer
    Dim t_pickupFromMinute As Integer
    Dim t_pickupToHour As Integer
    Dim t_pickupToMinute As Integer
    ''' <summary>
    ''' The delivery fields are independent of the pickup fields. The two windows may differ,
    ''' overlap or be disjoint, and nothing here compares them.
    ''' </summary>
    Dim t_deliveryFromHour As Integer
    Dim t_deliveryFromMinute As Integer
    Dim t_deliveryToHour As Integer
    Dim t_deliveryToMinute As Integer

    Public Property t_dayProperty() As Integer
        Get
            Return t_day
        End Get
        Set(ByVal Value As Integer)
            t_day = Value
        End Set
    End Property

    ''' <summary>
    ''' This property, like every other hour and minute property, writes only its own field, so
    ''' setting an hour never touches the matching minute.
    ''' </summary>
    Public Property t_pickupFromHourProperty() As Integer
        Get
            Return t_pickupFromHour
        End Get
        Set(ByVal Value As Integer)
            t_pickupFromHour = Value
        End Set
    End Property
    Public Property t_pickupFromMinuteProperty() As Integer
        Get
            Return t_pickupFromMinute
        End Get
        Set(ByVal Value As Integer)
            t_pickupFromMinute = Value
        End Set
    End Property
    Public Property t_pickupToHourProperty() As Integer
        Get
            Return t_pickupToHour
        End Get
        Set(ByVal Value As Integer)
            t_pickupToHour = Value
        End Set
    End Property
    Public Property t_pickupToMinuteProperty() As Integer
        Get
            Return t_pickupToMinute
        End Get
        Set(ByVal Value As Integer)
            t_pickupToMinute = Value
        End Set
    End Property
    Public Property t_deliveryFromHourProperty() As Integer
        Get
            Return t_deliveryFromHour
        End Get
        Set(ByVal Value As Integer)
            t_deliveryFromHour = Value
        End Set
    End Property
    Public Property t_deliveryFromMinuteProperty() As Integer
        Get
            Return t_deliveryFromMinute
        End Get
        Set(ByVal Value As Integer)
            t_deliveryFromMinute = Value
        End Set
    End Property
    Public Property t_deliveryToHourProperty() As Integer
        Get
            Return t_deliveryToHour
        End Get
        Set(ByVal Value As Integer)
            t_deliveryToHour = Value
        End Set
    End Property
    Public Property t_deliveryToMinuteProperty() As Integer
        Get
            Return t_deliveryToMinute
        End Get
        Set(ByVal Value As Integer)
            t_deliveryToMinute = Value
        End Set
    End Property

    ''' <summary>
    ''' All nine fields start at 0, so an unfilled instance reads as day 0 with both windows running
    ''' from 0:00 to 0:00.
    ''' </summary>
    Public Sub New()

    End Sub

    Public Sub New(ByVal ID As Integer)

    End Sub
End Class
''' <summary>
''' Name and ID pair for one store.
''' </summary>
Public Class cboStores
    ''' <summary>
    ''' This starts as Nothing until t_storeProperty is set.
    ''' </summary>
    Dim t_store As String
    ''' <summary>
    ''' This starts at 0, so an unset store ID reads the same as a store whose ID really is 0.
    ''' </summary>
    Dim t_storeID As Integer

    Public Property t_storeProperty() As String
        Get
            Return t_store
        End Get
        Set(ByVal Value As String)
            t_store = Value
        End Set
    End Property

    Public Property t_storeIDProperty() As Integer
        Get
            Return t_storeID
        End Get
        Set(ByVal Value As Integer)
            t_storeID = Value
        End Set
    End Property

    Public Sub New()

    End Sub

    Public Sub New(ByVal ID As Integer)

    End Sub
End Class
''' <summary>
''' Store details. Longitude and latitude are kept as strings, so callers must parse them.
''' t_deliveryfee and t_minimum are Doubles with no rounding.
''' </summary>
Public Class stores
    ''' <summary>
    ''' This is separate from the same-named field in cboStores. Nothing copies values between the
    ''' two classes.
    ''' </summary>
    Dim t_store As String
    Dim t_storeSlogan As String
    Dim t_location As String
    ''' <summary>
    ''' This is an Integer stored as given. What each value means is decided by the code that reads
    ''' it, not here.
    ''' </summary>
    Dim t_pickUpDeliveryStore As Integer
    Dim t_type As String
    Dim t_address As String
    Dim t_deliveryfee As Double
    ''' <summary>
    ''' t_maxReady and t_maxReadyPickup are separate Integers. Setting one never changes the other,
    ''' and no range check applies to either.
    ''' </summary>
    Dim t_maxReady As Integer
    Dim t_maxReadyPickup As Integer
    ''' <summary>
    ''' Like t_deliveryfee, this is a Double, so comparing an order total against it with = or &gt;=
    ''' can be affected by binary rounding.
    ''' </summary>
    Dim t_minimum As Double
    Dim t_offer As Integer
    ''' <summary>
    ''' Parsing a text value such as 151.2 with Double.Parse uses the current culture's decimal
    ''' separator. Under a culture that uses commas it can fail or misread the value, and
    ''' CultureInfo.InvariantCulture avoids that.
    ''' </summary>
    Dim t_long As String
    Dim t_lat As String
    ''' <summary>
    ''' t_email and t_abn are stored as given, with no format check.
    ''' </summary>
    Dim t_email As String
    Dim t_abn As String

    Public Property t_storeProperty() As String
        Get
            Return t_store
        End Get
        Set(ByVal Value As String)
            t_store = Value
        End Set
    End Property

    Public Property t_storeSloganProperty() As String
        Get
            Return t_storeSlogan
        End Get
        Set(ByVal Value As String)
            t_storeSlogan = Value
        End Set
    End Property

    Public Property t_locationProperty() As String
        Get
            Return t_location
        End Get
        Set(ByVal Value As String)
            t_location = Value
        End Set
    End Property
    Public Property t_pickUpDeliveryStoreProperty() As Integer
        Get
            Return t_pickUpDeliveryStore
        End Get
        Set(ByVal Value As Integer)
            t_pickUpDeliveryStore = Value
        End Set
    End Property

    Public Property t_typeProperty() As String
        Get
            Return t_type
        End Get
        Set(ByVal Value As String)
            t_type = Value
        End Set
    End Property
    Public Property t_addressProperty() As String
        Get
            Return t_address
        End Get
        Set(ByVal Value As String)
            t_address = Value
        End Set
    End Property
    Public Property t_deliveryfeeProperty() As Double
        Get
            Return t_deliveryfee
        End Get
        Set(ByVal Value As Double)
            t_deliveryfee = Value
        End Set
    End Property

    Public Property t_maxReadyProperty() As Integer
        Get
            Return t_maxReady
        End Get
        Set(ByVal Value As Integer)
            t_maxReady = Value
        End Set
    End Property
    Public Property t_maxReadyPickupProperty() As Integer
        Get
            Return t_maxReadyPickup
        End Get
        Set(ByVal Value As Integer)
            t_maxReadyPickup = Value
        End Set
    End Property

    Public Property t_minimumProperty() As Double
        Get
            Return t_minimum
        End Get
        Set(ByVal Value As Double)
            t_minimum = Value
        End Set
    End Property
    Public Property t_offerProperty() As Integer
        Get
            Return t_offer
        End Get
        Set(ByVal Value As Integer)
            t_offer = Value
        End Set
    End Property

    ''' <summary>
    ''' Setting longitude does not touch t_lat, so a half-updated coordinate pair is possible if
    ''' only one setter is called.
    ''' </summary>
    Public Property t_longProperty() As String
        Get
            Return t_long
        End Get
        Set(ByVal Value As String)
            t_long = Value
        End Set
    End Property
    Public Property t_latProperty() As String
        Get
            Return t_lat
        End Get
        Set(ByVal Value As String)
            t_lat = Value
        End Set
    End Property
    Public Property t_emailProperty() As String
        Get
            Return t_email
        End Get
        Set(ByVal Value As String)
            t_email = Value
        End Set
    End Property
    Public Property t_abnProperty() As String
        Get
            Return t_abn
        End Get
        Set(ByVal Value As String)
            t_abn = Value
        End Set
    End Property
    ''' <summary>
    ''' This sets no field, so every string property reads Nothing and every numeric property reads
    ''' 0 until its setter is called.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' Like the parameterless constructor, this sets no field.
    ''' </summary>
    Public Sub New(ByVal ID As Integer)

    End Sub
End Class
End Namespace

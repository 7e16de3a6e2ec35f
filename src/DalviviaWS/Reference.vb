' Declares seven XML-serializable data classes that XmlSerializer maps to and from elements in one
' shared XML namespace, so XML documents in that namespace can be read into and written from these
' objects. Each class keeps its values in private fields and exposes each one through a property
' whose setter stores the value and then raises PropertyChanged, so instances can be bound to a UI
' that reacts to edits. Only bump refers to another type here, holding an array of orderItem; the
' other classes stand alone. No state is shared between instances and no call order is required,
' but the Order numbers on the properties fix the sequence of elements in the XML.
Option Strict On
Option Explicit On

Imports System
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace DalviviaWS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://elrodex.com.au/ElrodexAWS/DalviVia/")>  _
    Public Class bump
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' bump carries nineteen values, each held in one private field and reached only through
        ''' the property with the same stem, for example noField behind no. Order values run 0 to 18
        ''' without gaps. XmlSerializer writes child elements in that sequence and, once any member
        ''' carries Order, requires it on every serialized member, so a new property needs the next
        ''' free number and renumbering changes the XML layout. String fields stay Nothing until
        ''' they are assigned or read from XML.
        ''' </summary>
        Private noField As String
        
        Private cuField As String
        
        Private suField As String
        
        Private deField As String
        
        Private diField As String
        
        ''' <summary>
        ''' Element type of the nested list; the array stays Nothing until something assigns it.
        ''' </summary>
        Private tt_oiField() As orderItem
        
        ''' <summary>
        ''' Integer fields start at 0 and stay 0 when their element is missing from the XML, so a
        ''' value of 0 after reading cannot show whether the element was present.
        ''' </summary>
        Private oxField As Integer
        
        Private seField As String
        
        Private adField As String
        
        Private arField As String
        
        Private ttField As String
        
        Private tyField As Integer
        
        Private scField As Integer
        
        Private reField As String
        
        Private hoField As Integer
        
        Private wdField As Integer
        
        ''' <summary>
        ''' The only Double in bump. XmlSerializer writes it culture-invariantly, so 2.5 appears as
        ''' 2.5 even where the local decimal separator is a comma, and non-numeric text in its
        ''' element makes deserialization fail.
        ''' </summary>
        Private avField As Double
        
        Private ctField As Integer
        
        Private paField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property no() As String
            Get
                ' Returns the field as stored, with no default substituted, so a bump built with
                ' New reports Nothing here until something sets it.
                Return Me.noField
            End Get
            Set
                ' The value is stored before the event is raised, so a handler that reads no back
                ' already sees the new value.
                Me.noField = value
                ' The event fires on every assignment, even when the new value equals the old one.
                ' The string passed must match the property name exactly, or bound listeners
                ' watching no will not refresh.
                Me.RaisePropertyChanged("no")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property cu() As String
            Get
                Return Me.cuField
            End Get
            Set
                Me.cuField = value
                Me.RaisePropertyChanged("cu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property su() As String
            Get
                Return Me.suField
            End Get
            Set
                Me.suField = value
                Me.RaisePropertyChanged("su")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property de() As String
            Get
                Return Me.deField
            End Get
            Set
                Me.deField = value
                Me.RaisePropertyChanged("de")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property di() As String
            Get
                Return Me.diField
            End Get
            Set
                Me.diField = value
                Me.RaisePropertyChanged("di")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=5)>  _
        Public Property tt_oi() As orderItem()
            Get
                ' Returns the stored array itself rather than a copy, so writing into its slots
                ' changes this instance without any PropertyChanged; only assigning a whole new
                ' array notifies. XmlArrayAttribute makes tt_oi one wrapper element with one child
                ' per orderItem, named after that type because no item name is given.
                Return Me.tt_oiField
            End Get
            Set
                ' Assigning Nothing clears the list, and XmlSerializer then leaves the wrapper
                ' element out. A zero-length array is written as an empty wrapper and read back as
                ' a zero-length array.
                Me.tt_oiField = value
                Me.RaisePropertyChanged("tt_oi")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property ox() As Integer
            Get
                Return Me.oxField
            End Get
            Set
                ' No setter in these classes checks ranges, so negative or zero values are stored
                ' and serialized exactly as given.
                Me.oxField = value
                Me.RaisePropertyChanged("ox")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property se() As String
            Get
                Return Me.seField
            End Get
            Set
                Me.seField = value
                Me.RaisePropertyChanged("se")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property ad() As String
            Get
                Return Me.adField
            End Get
            Set
                Me.adField = value
                Me.RaisePropertyChanged("ad")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property ar() As String
            Get
                Return Me.arField
            End Get
            Set
                Me.arField = value
                Me.RaisePropertyChanged("ar")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property tt() As String
            Get
                Return Me.ttField
            End Get
            Set
                Me.ttField = value
                Me.RaisePropertyChanged("tt")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property ty() As Integer
            Get
                Return Me.tyField
            End Get
            Set
                Me.tyField = value
                Me.RaisePropertyChanged("ty")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property sc() As Integer
            Get
                Return Me.scField
            End Get
            Set
                Me.scField = value
                Me.RaisePropertyChanged("sc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property re() As String
            Get
                Return Me.reField
            End Get
            Set
                Me.reField = value
                Me.RaisePropertyChanged("re")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
        Public Property ho() As Integer
            Get
                Return Me.hoField
            End Get
            Set
                Me.hoField = value
                Me.RaisePropertyChanged("ho")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
        Public Property wd() As Integer
            Get
                Return Me.wdField
            End Get
            Set
                Me.wdField = value
                Me.RaisePropertyChanged("wd")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
        Public Property av() As Double
            Get
                Return Me.avField
            End Get
            Set
                ' av notifies the same way as the Integer and String properties. A NaN assigned
                ' here still raises the event and is written as NaN in the XML.
                Me.avField = value
                Me.RaisePropertyChanged("av")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
        Public Property ct() As Integer
            Get
                Return Me.ctField
            End Get
            Set
                Me.ctField = value
                Me.RaisePropertyChanged("ct")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
        Public Property pa() As String
            Get
                Return Me.paField
            End Get
            Set
                Me.paField = value
                Me.RaisePropertyChanged("pa")
            End Set
        End Property
        
        ''' <summary>
        ''' Declaring this event makes VB keep a hidden delegate field, PropertyChangedEvent.
        ''' AddHandler and data-binding subscriptions combine their handlers into that field, and
        ''' RaisePropertyChanged reads it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every property setter in bump ends here. The method is Protected, so a subclass can
        ''' raise notifications for members it adds through the same path.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Reading the delegate into a local once means that a handler removed on another
            ' thread between the test and the call cannot leave a Nothing reference to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers nothing happens. That is the usual case while XmlSerializer
            ' fills a freshly created object through these setters.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the setter's thread, in subscription order, before
                ' the assignment returns. An exception from one handler stops the later ones and
                ' propagates out of the setter, and the new value is already stored by then.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://elrodex.com.au/ElrodexAWS/DalviVia/")>  _
    Public Class orderItem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' orderItem holds five values in element order 0 to 4, from t_orderIDProperty through
        ''' t_priceProperty, and is the element type of bump.tt_oi. It repeats bump's layout of
        ''' field, property and notification, with its own PropertyChanged event.
        ''' </summary>
        Private t_orderIDPropertyField As Integer
        
        Private t_productIDPropertyField As Integer
        
        ''' <summary>
        ''' A plain Integer, so text such as 2.5 in the t_qtyProperty element cannot be read into it
        ''' and fails deserialization.
        ''' </summary>
        Private t_qtyPropertyField As Integer
        
        Private t_itemPropertyField As String
        
        ''' <summary>
        ''' Kept as a String, so the text is carried through exactly as written: 12.50 stays 12.50,
        ''' whereas a Double property would serialize the same number as 12.5. Under Option Strict
        ''' any arithmetic on it needs an explicit parse.
        ''' </summary>
        Private t_pricePropertyField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property t_orderIDProperty() As Integer
            Get
                Return Me.t_orderIDPropertyField
            End Get
            Set
                Me.t_orderIDPropertyField = value
                ' Notifies under the name t_orderIDProperty. Renaming the property without
                ' updating this string leaves listeners waiting on the old name.
                Me.RaisePropertyChanged("t_orderIDProperty")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property t_productIDProperty() As Integer
            Get
                Return Me.t_productIDPropertyField
            End Get
            Set
                Me.t_productIDPropertyField = value
                Me.RaisePropertyChanged("t_productIDProperty")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property t_qtyProperty() As Integer
            Get
                Return Me.t_qtyPropertyField
            End Get
            Set
                Me.t_qtyPropertyField = value
                Me.RaisePropertyChanged("t_qtyProperty")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property t_itemProperty() As String
            Get
                Return Me.t_itemPropertyField
            End Get
            Set
                Me.t_itemPropertyField = value
                Me.RaisePropertyChanged("t_itemProperty")
            End Set
        End Property
        
        '''<remarks/>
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
        
        ''' <summary>
        ''' Each of the seven classes declares its own event and raiser rather than sharing a base
        ''' class. A change to notification behaviour therefore has to be repeated in every one of
        ''' them.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same local copy as in bump, for the same reason: the handler list can change between
            ' the check and the invocation.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' The sender is this orderItem, not the bump that contains it, so a listener on
                ' bump hears nothing when an item's fields change.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://elrodex.com.au/ElrodexAWS/DalviVia/")>  _
    Public Class nearbyDrivers
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' nearbyDrivers holds text and an Integer ID followed by t_latProperty and t_longProperty
        ''' text, in element order t_driverProperty, t_driverIDProperty, t_latProperty,
        ''' t_longProperty.
        ''' </summary>
        Private t_driverPropertyField As String
        
        Private t_driverIDPropertyField As Integer
        
        ''' <summary>
        ''' t_latProperty and t_longProperty are Strings, so their text is neither parsed nor
        ''' validated. Here t_lat is written before t_long, which is the reverse of miniStore.
        ''' </summary>
        Private t_latPropertyField As String
        
        Private t_longPropertyField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property t_driverProperty() As String
            Get
                Return Me.t_driverPropertyField
            End Get
            Set
                Me.t_driverPropertyField = value
                Me.RaisePropertyChanged("t_driverProperty")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property t_driverIDProperty() As Integer
            Get
                Return Me.t_driverIDPropertyField
            End Get
            Set
                Me.t_driverIDPropertyField = value
                Me.RaisePropertyChanged("t_driverIDProperty")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property t_latProperty() As String
            Get
                Return Me.t_latPropertyField
            End Get
            Set
                ' A zero-length string is written as an empty element, while Nothing leaves the
                ' element out. The two therefore read back differently.
                Me.t_latPropertyField = value
                Me.RaisePropertyChanged("t_latProperty")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property t_longProperty() As String
            Get
                Return Me.t_longPropertyField
            End Get
            Set
                Me.t_longPropertyField = value
                Me.RaisePropertyChanged("t_longProperty")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Raised once per assignment, so assigning all four properties in turn produces
                ' four separate notifications.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://elrodex.com.au/ElrodexAWS/DalviVia/")>  _
    Public Class ordersAccepted
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' ordersAccepted holds t_driverProperty as text and three Integers, t_orderIDProperty,
        ''' t_pushProperty and t_acceptedProperty, in that element order.
        ''' </summary>
        Private t_driverPropertyField As String
        
        Private t_orderIDPropertyField As Integer
        
        ''' <summary>
        ''' t_pushProperty and t_acceptedProperty are Integers, not Booleans, so any whole number
        ''' round-trips. Nothing in this class limits them to particular values.
        ''' </summary>
        Private t_pushPropertyField As Integer
        
        Private t_acceptedPropertyField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property t_driverProperty() As String
            Get
                Return Me.t_driverPropertyField
            End Get
            Set
                Me.t_driverPropertyField = value
                Me.RaisePropertyChanged("t_driverProperty")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property t_orderIDProperty() As Integer
            Get
                Return Me.t_orderIDPropertyField
            End Get
            Set
                Me.t_orderIDPropertyField = value
                Me.RaisePropertyChanged("t_orderIDProperty")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property t_pushProperty() As Integer
            Get
                Return Me.t_pushPropertyField
            End Get
            Set
                Me.t_pushPropertyField = value
                Me.RaisePropertyChanged("t_pushProperty")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property t_acceptedProperty() As Integer
            Get
                Return Me.t_acceptedPropertyField
            End Get
            Set
                Me.t_acceptedPropertyField = value
                Me.RaisePropertyChanged("t_acceptedProperty")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers receive the sender as Object and must cast it back to ordersAccepted to
                ' read the other values.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://elrodex.com.au/ElrodexAWS/DalviVia/")>  _
    Public Class miniStore
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' miniStore lists t_longProperty before t_latProperty, with Order 0 and 1. Swapping the
        ''' two Order numbers would change which element XmlSerializer writes first.
        ''' </summary>
        Private t_longPropertyField As String
        
        Private t_latPropertyField As String
        
        ''' <summary>
        ''' Integer store ID, written as the third element. It reads as 0 when its element is
        ''' absent.
        ''' </summary>
        Private t_storeIDPropertyField As Integer
        
        Private t_storePropertyField As String
        
        ''' <summary>
        ''' t_imageProperty is plain text, and no conversion or loading of it happens in this class.
        ''' </summary>
        Private t_imagePropertyField As String
        
        Private t_zonePropertyField As String
        
        ''' <summary>
        ''' versionField is the only field here without the t_ prefix. It is an Integer serialized
        ''' as the version element with Order 6, the last element in miniStore.
        ''' </summary>
        Private versionField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property t_longProperty() As String
            Get
                Return Me.t_longPropertyField
            End Get
            Set
                Me.t_longPropertyField = value
                Me.RaisePropertyChanged("t_longProperty")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property t_latProperty() As String
            Get
                Return Me.t_latPropertyField
            End Get
            Set
                Me.t_latPropertyField = value
                Me.RaisePropertyChanged("t_latProperty")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property t_storeIDProperty() As Integer
            Get
                Return Me.t_storeIDPropertyField
            End Get
            Set
                Me.t_storeIDPropertyField = value
                Me.RaisePropertyChanged("t_storeIDProperty")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property t_storeProperty() As String
            Get
                Return Me.t_storePropertyField
            End Get
            Set
                Me.t_storePropertyField = value
                Me.RaisePropertyChanged("t_storeProperty")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property t_imageProperty() As String
            Get
                Return Me.t_imagePropertyField
            End Get
            Set
                Me.t_imagePropertyField = value
                Me.RaisePropertyChanged("t_imageProperty")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property t_zoneProperty() As String
            Get
                Return Me.t_zonePropertyField
            End Get
            Set
                Me.t_zonePropertyField = value
                Me.RaisePropertyChanged("t_zoneProperty")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property version() As Integer
            Get
                Return Me.versionField
            End Get
            Set
                Me.versionField = value
                Me.RaisePropertyChanged("version")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Only the property name travels in the event arguments, so handlers read the new
                ' value back from the sender.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://elrodex.com.au/ElrodexAWS/DalviVia/")>  _
    Public Class customers
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' customers holds one Integer and two Strings, t_customerIDProperty, t_customerProperty
        ''' and t_emailProperty, in element order 0 to 2. The text of t_emailProperty is stored
        ''' without any format check.
        ''' </summary>
        Private t_customerIDPropertyField As Integer
        
        Private t_customerPropertyField As String
        
        Private t_emailPropertyField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property t_customerIDProperty() As Integer
            Get
                Return Me.t_customerIDPropertyField
            End Get
            Set
                Me.t_customerIDPropertyField = value
                Me.RaisePropertyChanged("t_customerIDProperty")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property t_customerProperty() As String
            Get
                Return Me.t_customerPropertyField
            End Get
            Set
                Me.t_customerPropertyField = value
                Me.RaisePropertyChanged("t_customerProperty")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property t_emailProperty() As String
            Get
                Return Me.t_emailPropertyField
            End Get
            Set
                Me.t_emailPropertyField = value
                Me.RaisePropertyChanged("t_emailProperty")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://elrodex.com.au/ElrodexAWS/DalviVia/")>  _
    Public Class ingredientsStore
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' ingredientsStore holds t_ingredientIDProperty, t_ingredientProperty and t_showProperty
        ''' in element order 0 to 2, with the same notification pattern as the other classes.
        ''' </summary>
        Private t_ingredientIDPropertyField As Integer
        
        Private t_ingredientPropertyField As String
        
        ''' <summary>
        ''' An Integer rather than a Boolean, so XML text like true cannot be read into it, while 0,
        ''' 1 or any other whole number round-trips unchanged.
        ''' </summary>
        Private t_showPropertyField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property t_ingredientIDProperty() As Integer
            Get
                Return Me.t_ingredientIDPropertyField
            End Get
            Set
                Me.t_ingredientIDPropertyField = value
                Me.RaisePropertyChanged("t_ingredientIDProperty")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property t_ingredientProperty() As String
            Get
                Return Me.t_ingredientPropertyField
            End Get
            Set
                Me.t_ingredientPropertyField = value
                Me.RaisePropertyChanged("t_ingredientProperty")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property t_showProperty() As Integer
            Get
                Return Me.t_showPropertyField
            End Get
            Set
                Me.t_showPropertyField = value
                ' The event follows the store and carries no old value, so a listener that needs
                ' to compare old and new values must keep the old one itself.
                Me.RaisePropertyChanged("t_showProperty")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Like the other six raisers, this passes only the property name, and the handler
                ' reads the current value from the sender.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace

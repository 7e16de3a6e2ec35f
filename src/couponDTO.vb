' Carries one coupon's data: a code string, an integer ID and type, and a Double value and minimum
' value. Each is a read-write property over its own private field. Nothing is computed or checked,
' so callers fill the object through the setters after using either constructor.
Imports System.Data.SqlClient

Public Class couponDTO
    ''' <summary>
    ''' The fields have no initializers, so t_coupon starts as Nothing and the numeric fields start
    ''' at zero until they are set.
    ''' </summary>
    Dim t_coupon As String

    Dim IDProperty As Integer
    Dim t_couponType As Integer
    Dim t_couponValue As Double
    Dim t_minValue As Double
    Public Property MinValue() As Double
        Get
            Return t_minValue
        End Get
        Set(ByVal Value As Double)
            t_minValue = Value
        End Set
    End Property
    Public Property coupon() As String
        Get
            Return t_coupon
        End Get
        Set(ByVal Value As String)
            t_coupon = Value
        End Set
    End Property

    Public Property ID() As Integer
        Get
            Return IDProperty
        End Get
        Set(ByVal Value As Integer)
            IDProperty = Value
        End Set
    End Property
    Public Property c_type() As Integer
        Get
            Return t_couponType
        End Get
        Set(ByVal Value As Integer)
            t_couponType = Value
        End Set
    End Property
    Public Property c_value() As Double
        Get
            Return t_couponValue
        End Get
        Set(ByVal Value As Double)
            t_couponValue = Value
        End Set
    End Property
    Public Sub New()

    End Sub

    Public Sub New(ByVal ID As Integer)

    End Sub
End Class

Imports System.Configuration

Namespace Common

    ''' <summary>
    ''' The addresses the program uses, read from the application config (PrinoRa.exe.config).
    ''' </summary>
    Public Class Constants

        ''' <summary>
        ''' Each property below reads the config on every access and caches nothing. If there is no
        ''' "DBConnection" entry, the indexer returns Nothing, so this getter throws a
        ''' NullReferenceException.
        ''' </summary>
        Public ReadOnly Property DBConnection As String
            Get
                Return ConfigurationManager.ConnectionStrings("DBConnection").ConnectionString
            End Get
        End Property

        Public ReadOnly Property PushUrl As String
            Get
                ' AppSettings gives Nothing when a key is absent, so this property and the three
                ' URL properties below return Nothing rather than throwing.
                Return ConfigurationManager.AppSettings("PushUrl")
            End Get
        End Property

        Public ReadOnly Property WholesaleSmsUrl As String
            Get
                Return ConfigurationManager.AppSettings("WholesaleSmsUrl")
            End Get
        End Property

        Public ReadOnly Property SmsBroadcastUrl As String
            Get
                Return ConfigurationManager.AppSettings("SmsBroadcastUrl")
            End Get
        End Property

        Public ReadOnly Property GatewayUrl As String
            Get
                Return ConfigurationManager.AppSettings("GatewayUrl")
            End Get
        End Property

    End Class

End Namespace

Imports System.Configuration

Namespace Common

    ''' <summary>
    ''' The addresses the program uses, read from the application config (PrinoRa.exe.config).
    ''' </summary>
    Public Class Constants

        Public ReadOnly Property DBConnection As String
            Get
                Return ConfigurationManager.ConnectionStrings("DBConnection").ConnectionString
            End Get
        End Property

    End Class

End Namespace

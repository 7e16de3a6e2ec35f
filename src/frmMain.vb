Imports System.Data.SqlClient
Imports PrinoRa.DTO

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits MetroFramework.Forms.MetroForm

    ''' <summary>
    ''' Form-level SQL Server connection, which every part of this partial class can reach.
    ''' </summary>
    Dim DBConnection As SqlConnection
    Dim startPopulating As Integer
    Dim loadForSeconds As Integer

    ''' <summary>
    ''' Container the Windows Forms designer uses to hold this form's non-visual components.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

End Class

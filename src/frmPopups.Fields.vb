Imports PrinoRa.DTO

Partial Public Class frmPopups
    Inherits MetroFramework.Forms.MetroForm

    'Required by the Windows Form Designer

    ''' <summary>
    ''' Start empty rather than Nothing so callers can read these before they are set.
    ''' </summary>
    Public productIDHere As String = String.Empty
    Public productNameHere As String = String.Empty
    Public productTypes As New List(Of productOptions)
    Public productTypeOptions As New List(Of productSubOptions)
    Public allProductsWithPopup As New List(Of popups)

    ''<summary>
    ''This integer holds a value to check if smth is selected on bot back or next. so as to refresh the checkboxes.
    ''</summary>
    Dim startPops As Integer = 0

    ''<summary>
    ''Represents the list of options
    ''</summary>
    Dim list1 As New List(Of productSubOptions)
    ''<summary>
    ''Represents the list of options
    ''</summary>
    Dim list2 As New List(Of productSubOptions)
    ''<summary>
    ''Represents the list of options
    ''</summary>
    Dim list3 As New List(Of productSubOptions)
    ''<summary>
    ''Represents the list of options
    ''</summary>
    Dim list4 As New List(Of productSubOptions)

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components is Nothing when the designer added none; it is released only on explicit
            ' dispose, not finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally so the base form is disposed even if releasing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class

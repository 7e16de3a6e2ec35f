' Stands in for the MetroFramework UI library, with only the members PrinoRa uses.
' Each control derives from the matching Windows Forms control; purely visual
' settings are plain properties. RootNamespace is MetroFramework.
Imports System.Drawing
Imports System.Windows.Forms

Public Enum MetroColorStyle
    Blue
End Enum

Public Enum MetroThemeStyle
    Light
    Dark
End Enum

Public Enum MetroLabelSize
    Small
    Medium
    Tall
End Enum

Public Enum MetroLabelWeight
    Regular
    Bold
End Enum

Public NotInheritable Class MetroMessageBox
    Private Sub New()
    End Sub

    Public Shared Function Show(owner As IWin32Window, text As String, caption As String,
                                buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
        Using box As New MetroMessageBoxForm(text, caption, buttons)
            Return box.ShowDialog(owner)
        End Using
    End Function
End Class

' The modal box behind MetroMessageBox.Show: caption as Text, label "lblMessage", one Button per answer.
Public Class MetroMessageBoxForm
    Inherits Form

    Public Sub New(text As String, caption As String, buttons As MessageBoxButtons)
        Me.Text = caption
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterParent
        MinimizeBox = False
        MaximizeBox = False
        ShowInTaskbar = False
        ClientSize = New Size(420, 160)
        Controls.Add(New Label With {.Name = "lblMessage", .Text = text, .Location = New Point(12, 12), .Size = New Size(396, 100)})
        Dim answers() As DialogResult
        Select Case buttons
            Case MessageBoxButtons.OKCancel : answers = {DialogResult.OK, DialogResult.Cancel}
            Case MessageBoxButtons.YesNo : answers = {DialogResult.Yes, DialogResult.No}
            Case MessageBoxButtons.YesNoCancel : answers = {DialogResult.Yes, DialogResult.No, DialogResult.Cancel}
            Case MessageBoxButtons.RetryCancel : answers = {DialogResult.Retry, DialogResult.Cancel}
            Case MessageBoxButtons.AbortRetryIgnore : answers = {DialogResult.Abort, DialogResult.Retry, DialogResult.Ignore}
            Case Else : answers = {DialogResult.OK}
        End Select
        Dim x = ClientSize.Width - 87 * answers.Length
        For Each answer In answers
            Dim b As New Button With {.Name = "btn" & answer.ToString(), .Text = answer.ToString(), .DialogResult = answer,
                                      .Location = New Point(x, 122), .Size = New Size(75, 26)}
            Controls.Add(b)
            If AcceptButton Is Nothing Then AcceptButton = b
            If answer = DialogResult.Cancel OrElse answer = DialogResult.No Then CancelButton = b
            x += 87
        Next
    End Sub
End Class

Namespace Forms
    Public Class MetroForm
        Inherits Form
        ' The form keeps a 60-pixel header above what docks in it: the designers place controls
        ' there (the store list and Logout at y = 28) beside a tab control docked to fill.
        Public Sub New()
            Padding = New Padding(20, 60, 20, 20)
        End Sub
    End Class
End Namespace

Namespace Controls
    Public Class MetroTextBox
        Inherits TextBox
        Public Property PromptText As String = ""
        Public Property WaterMark As String = ""
        Public Property WaterMarkColor As Color = Color.Gray
        Public Property WaterMarkFont As Font
        Public Property UseSelectable As Boolean
        Public ReadOnly Property CustomButton As New MetroTextButton()

        Public Class MetroTextButton
            Inherits Button
            Public Property Style As MetroColorStyle
            Public Property Theme As MetroThemeStyle
            Public Property UseSelectable As Boolean
        End Class
    End Class

    Public Class MetroLabel
        Inherits Label
        Public Property FontSize As MetroLabelSize = MetroLabelSize.Medium
        Public Property FontWeight As MetroLabelWeight
    End Class

    Public Class MetroComboBox
        Inherits ComboBox
        Public Property PromptText As String = ""
        Public Property UseSelectable As Boolean
        ' A pick list only: the forms read SelectedIndex, which typed text would leave at -1.
        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
        End Sub
    End Class

    Public Class MetroButton
        Inherits Button
        Public Property Highlight As Boolean
        Public Property Theme As MetroThemeStyle
        Public Property UseSelectable As Boolean
    End Class

    Public Class MetroTile
        Inherits Button
        Public Property ActiveControl As Control
        Public Property UseSelectable As Boolean
    End Class

    Public Class MetroLink
        Inherits Button
        Public Property UseStyleColors As Boolean
        Public Property UseSelectable As Boolean
    End Class

    Public Class MetroToggle
        Inherits CheckBox
        Public Property UseSelectable As Boolean
    End Class

    Public Class MetroPanel
        Inherits Panel
        Public Property HorizontalScrollbarBarColor As Boolean
        Public Property HorizontalScrollbarHighlightOnWheel As Boolean
        Public Property HorizontalScrollbarSize As Integer
        Public Property VerticalScrollbarBarColor As Boolean
        Public Property VerticalScrollbarHighlightOnWheel As Boolean
        Public Property VerticalScrollbarSize As Integer
    End Class

    Public Class MetroTabControl
        Inherits TabControl
        Public Property UseSelectable As Boolean

        ' Mono's TabControl keeps SelectedIndex when the selected page is removed and leaves the
        ' page that moves into that index hidden; selecting it afresh shows it.
        Protected Overrides Sub OnControlRemoved(e As ControlEventArgs)
            MyBase.OnControlRemoved(e)
            Dim index As Integer = SelectedIndex
            If index >= 0 AndAlso index < TabCount AndAlso Not TabPages(index).Visible Then
                SelectedIndex = -1
                SelectedIndex = index
            End If
        End Sub
    End Class

    Public Class MetroTabPage
        Inherits TabPage
        Public Property HorizontalScrollbar As Boolean
        Public Property HorizontalScrollbarBarColor As Boolean
        Public Property HorizontalScrollbarHighlightOnWheel As Boolean
        Public Property HorizontalScrollbarSize As Integer
        Public Property VerticalScrollbar As Boolean
        Public Property VerticalScrollbarBarColor As Boolean
        Public Property VerticalScrollbarHighlightOnWheel As Boolean
        Public Property VerticalScrollbarSize As Integer
    End Class

    Public Class MetroProgressBar
        Inherits ProgressBar
        Public Property ProgressBarStyle As ProgressBarStyle
            Get
                Return Style
            End Get
            Set(value As ProgressBarStyle)
                Style = value
            End Set
        End Property
    End Class
End Namespace

' Test helpers: one UI thread with a message loop that runs each test's body, as the program's
' forms expect, and answers the program's modal boxes (MetroMessageBox and MsgBox), recording
' their text.
Imports System.Threading

Public Module Ui
    Private marshal As Control
    Private ReadOnly answers As New Queue(Of DialogResult)
    Private ReadOnly files As New Queue(Of String)
    ''' <summary>The text of every box shown during the current Run, caption first.</summary>
    Public ReadOnly Boxes As New List(Of String)

    ''' <summary>Runs body on the UI thread and rethrows what it throws.</summary>
    Public Sub Run(body As Action)
        If marshal Is Nothing Then StartThread()
        Boxes.Clear()
        answers.Clear()
        files.Clear()
        marshal.Invoke(body)
    End Sub

    ''' <summary>The next box is answered with this button; unqueued boxes get OK or Yes.</summary>
    Public Sub Answer(result As DialogResult)
        answers.Enqueue(result)
    End Sub

    ''' <summary>The next file dialog gets this path and Open; with none queued it is cancelled.</summary>
    Public Sub ChooseFile(path As String)
        files.Enqueue(path)
    End Sub

    ''' <summary>A form's control (or component) by its name, Friend or Private.</summary>
    Public Function Ctl(Of T)(form As Object, name As String) As T
        Return CType(form.GetType().GetProperty(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic).GetValue(form), T)
    End Function

    Private Sub StartThread()
        Dim ready As New ManualResetEvent(False)
        Dim t As New Thread(
            Sub()
                marshal = New Control()
                marshal.CreateControl()
                Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
                AddHandler timer.Tick, AddressOf AnswerBoxes
                timer.Start()
                ready.Set()
                Application.Run()
            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        ready.WaitOne()
    End Sub

    Private Sub AnswerBoxes(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "DialogForm" AndAlso f.Visible Then AnswerFileDialog(f) : Continue For
            If Not f.GetType().Name.EndsWith("MessageBoxForm") OrElse Not f.Visible Then Continue For
            Boxes.Add(f.Text & ": " & BoxText(f))
            Dim result = If(answers.Count > 0, answers.Dequeue(), DialogResult.None)
            If result = DialogResult.None Then
                result = If(f.Controls.Cast(Of Control).OfType(Of Button).Any(Function(b) b.DialogResult = DialogResult.Yes), DialogResult.Yes, DialogResult.OK)
            End If
            f.DialogResult = result
        Next
    End Sub

    ' Mono's file dialog is a modal form owned by the FileDialog: the path goes in its file-name
    ' box and its Open button is clicked.
    Private Sub AnswerFileDialog(f As Form)
        Const flags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
        Dim dialog = f.GetType().GetField("owner", flags).GetValue(f)
        If files.Count = 0 OrElse Not TypeOf dialog Is FileDialog Then f.DialogResult = DialogResult.Cancel : Return
        CType(GetType(FileDialog).GetField("fileNameComboBox", flags).GetValue(dialog), ComboBox).Text = files.Dequeue()
        CType(GetType(FileDialog).GetField("openSaveButton", flags).GetValue(dialog), Button).PerformClick()
    End Sub

    Private Function BoxText(f As Form) As String
        Dim label = f.Controls.Cast(Of Control).OfType(Of Label).FirstOrDefault()
        If label IsNot Nothing Then Return label.Text
        ' Mono's own MessageBox (behind MsgBox) keeps its text in a field.
        For Each field In f.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            If field.FieldType Is GetType(String) AndAlso field.Name.ToLower().Contains("text") Then Return CStr(field.GetValue(f))
        Next
        Return ""
    End Function
End Module

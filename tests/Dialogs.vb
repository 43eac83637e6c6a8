Imports System.Reflection

''' <summary>
''' Answers the modal dialogs that a program opens on this thread, as a user would: a file dialog
''' gets the next of the given paths typed in and its Open or Save button (Cancel when none is
''' left), a message box its first button, a print preview is closed. Messages keeps what each message box said (Mono's
''' file dialog adds its own, such as a missing Desktop folder).
''' </summary>
Friend Class Dialogs
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly paths As Queue(Of String)
    Private WithEvents ticker As New Timer With {.Interval = 100}

    Public Sub New(ParamArray files() As String)
        paths = New Queue(Of String)(files)
        ' Mono's file dialog opens on the Desktop folder and, without one, loses the typed name.
        IO.Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory))
        ticker.Start()
    End Sub

    Private Sub Answer(sender As Object, e As EventArgs) Handles ticker.Tick
        ' Only the newest dialog: an older one waits for it.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().Reverse().ToArray()
            If Not f.Modal OrElse Not f.Visible Then Continue For
            Dim buttons = f.Controls.OfType(Of Button)().ToList()
            If f.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                Click(buttons(0))
            ElseIf TypeOf f Is PrintPreviewDialog Then
                f.BeginInvoke(New Action(AddressOf f.Close))
            ElseIf paths.Count = 0 Then
                Click(buttons.First(Function(b) b.Text = "Cancel"))
            Else
                f.Controls.OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = paths.Dequeue()
                Click(buttons.First(Function(b) b.Text = "Open" OrElse b.Text = "Save"))
            End If
            Exit For
        Next
    End Sub

    ' After this tick returns, so that the timer goes on answering what the click opens.
    Private Sub Click(button As Button)
        button.BeginInvoke(New Action(AddressOf button.PerformClick))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ticker.Dispose()
    End Sub
End Class

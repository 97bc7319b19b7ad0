Imports System.Collections.Concurrent
Imports System.Threading

''' <summary>
''' Runs test code on one thread that owns every form, as the program's own UI thread does, and
''' closes the modal message boxes that the code opens, keeping their text in Messages. A file
''' dialog gets FileName (then cleared) and its Save or Open button is clicked, or is cancelled
''' when FileName is not set.
''' </summary>
Friend Module Ui

    Public ReadOnly Messages As New List(Of String)
    Public FileName As String
    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private ReadOnly UiThread As Thread = StartThread()
    Private Closer As System.Windows.Forms.Timer

    Private Function StartThread() As Thread
        Dim t As New Thread(Sub()
                                For Each item In Work.GetConsumingEnumerable()
                                    item()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    ''' <summary>Runs body on the UI thread and rethrows what it throws.</summary>
    Public Sub Run(body As Action)
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim
            Work.Add(Sub()
                         Try
                             If Closer Is Nothing Then
                                 Closer = New System.Windows.Forms.Timer With {.Interval = 50}
                                 AddHandler Closer.Tick, AddressOf CloseDialogs
                                 Closer.Start()
                             End If
                             body()
                             Application.DoEvents()
                         Catch ex As Exception
                             failure = ex
                         Finally
                             done.Set()
                         End Try
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then Throw New Exception(failure.ToString(), failure)
    End Sub

    ''' <summary>Closes each open message box and keeps its text; answers a file dialog.</summary>
    Private Sub CloseDialogs(sender As Object, e As EventArgs)
        For Each box In Application.OpenForms.Cast(Of Form)().ToList()
            If box.GetType().Name = "MessageBoxForm" Then
                Dim text = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Messages.Add(If(text Is Nothing, box.Text, CStr(text.GetValue(box))))
                box.Close()
            ElseIf box.GetType().Name = "DialogForm" AndAlso FileName IsNot Nothing Then
                box.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = FileName
                FileName = Nothing
                box.Controls.OfType(Of Button)().First(Function(b) b.Text = "Save" OrElse b.Text = "Open").PerformClick()
            ElseIf box.GetType().Name = "DialogForm" Then
                box.Close()
            End If
        Next
    End Sub

End Module

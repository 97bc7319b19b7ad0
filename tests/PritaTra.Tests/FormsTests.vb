''' <summary>
''' Shows and closes every concrete Form type in the application's assembly, collecting each failure
''' so one run reports all forms that throw.
''' </summary>
Public Class FormsTests

    <Fact>
    Public Sub EveryFormOpens()
        Dim failures As New List(Of String)
        Ui.Run(Sub()
                   ' Abstract types are skipped because Activator cannot construct them.
                   For Each t In GetType(MainForm).Assembly.GetTypes().Where(Function(x) GetType(Form).IsAssignableFrom(x) AndAlso Not x.IsAbstract)
                       Try
                           Dim f = DirectCast(Activator.CreateInstance(t), Form)
                           f.Show()
                           Application.DoEvents()
                           f.Close()
                       Catch ex As Exception
                           ' GetBaseException unwraps the TargetInvocationException from Activator
                           ' down to the form's own error.
                           failures.Add(t.Name & ": " & ex.GetBaseException().Message)
                       End Try
                   Next
               End Sub)
        Assert.Empty(failures)
    End Sub

End Class
